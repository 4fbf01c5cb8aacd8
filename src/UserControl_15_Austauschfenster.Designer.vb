<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UserControl_15_Austauschfenster
    Inherits System.Windows.Forms.UserControl

    'UserControl überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UserControl_15_Austauschfenster))
        Me.Panel_Eingabe = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel_Referenzfenster = New System.Windows.Forms.Panel()
        Me.GB_R_Paneel = New System.Windows.Forms.GroupBox()
        Me.NUD_P_Durchlasswiderstand = New System.Windows.Forms.NumericUpDown()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.GB_R_Rahmen = New System.Windows.Forms.GroupBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.CB_R_Rahmenwerkstoff = New System.Windows.Forms.ComboBox()
        Me.NUD_R_Uf = New System.Windows.Forms.NumericUpDown()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.GB_R_Verglasung = New System.Windows.Forms.GroupBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.NUD_V_Psi = New System.Windows.Forms.NumericUpDown()
        Me.NUD_V_g = New System.Windows.Forms.NumericUpDown()
        Me.NUD_V_Ug = New System.Windows.Forms.NumericUpDown()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.CB_ReferenzTyp = New System.Windows.Forms.ComboBox()
        Me.ChB_Typ = New System.Windows.Forms.CheckBox()
        Me.GB_Rollladen = New System.Windows.Forms.GroupBox()
        Me.Panel_Rolladen = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.NUD_RL_Durchgangskoeff = New System.Windows.Forms.NumericUpDown()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.NUD_RL_Hoehe = New System.Windows.Forms.NumericUpDown()
        Me.RB_RL_entfaellt = New System.Windows.Forms.RadioButton()
        Me.RB_RL_Aufsatz = New System.Windows.Forms.RadioButton()
        Me.ChB_RL_VonBestand = New System.Windows.Forms.CheckBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Panel_Fenstertyp = New System.Windows.Forms.Panel()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Panel_h2 = New System.Windows.Forms.Panel()
        Me.NUD_h2 = New System.Windows.Forms.NumericUpDown()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Panel_b2 = New System.Windows.Forms.Panel()
        Me.NUD_b2 = New System.Windows.Forms.NumericUpDown()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.NUD_b1 = New System.Windows.Forms.NumericUpDown()
        Me.NUD_h1 = New System.Windows.Forms.NumericUpDown()
        Me.NUD_a = New System.Windows.Forms.NumericUpDown()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.PB_Bemassung = New System.Windows.Forms.PictureBox()
        Me.Panel_RV_unter_h2 = New System.Windows.Forms.Panel()
        Me.ChB_RV_unter_h2 = New System.Windows.Forms.CheckBox()
        Me.NUD_RV_unter_h2 = New System.Windows.Forms.NumericUpDown()
        Me.Button_Fenstertyp_Auswahl = New System.Windows.Forms.Button()
        Me.NUD_RV_h2 = New System.Windows.Forms.NumericUpDown()
        Me.NUD_RV_h1 = New System.Windows.Forms.NumericUpDown()
        Me.NUD_RV_unten = New System.Windows.Forms.NumericUpDown()
        Me.NUD_RV_oben = New System.Windows.Forms.NumericUpDown()
        Me.ChB_RV_h2 = New System.Windows.Forms.CheckBox()
        Me.ChB_RV_unten = New System.Windows.Forms.CheckBox()
        Me.ChB_RV_h1 = New System.Windows.Forms.CheckBox()
        Me.ChB_RV_oben = New System.Windows.Forms.CheckBox()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.NUD_Fenstertyp = New System.Windows.Forms.NumericUpDown()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.RB_FenstertypVonBestand = New System.Windows.Forms.RadioButton()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.RB_neuerFenstertyp = New System.Windows.Forms.RadioButton()
        Me.GB_Verglasung = New System.Windows.Forms.GroupBox()
        Me.Panel_Sprossen = New System.Windows.Forms.Panel()
        Me.CB_Verglasung_SprossenKreuz = New System.Windows.Forms.ComboBox()
        Me.CB_Verglasung_Sprossen = New System.Windows.Forms.ComboBox()
        Me.ChB_Sprossen = New System.Windows.Forms.CheckBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label_Erg_Uw_Ref = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label_Erg_Uw = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Label_Erg_Teta_Ref = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label_Erg_Teta = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Panel_Eingabe.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel_Referenzfenster.SuspendLayout()
        Me.GB_R_Paneel.SuspendLayout()
        CType(Me.NUD_P_Durchlasswiderstand, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GB_R_Rahmen.SuspendLayout()
        CType(Me.NUD_R_Uf, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GB_R_Verglasung.SuspendLayout()
        CType(Me.NUD_V_Psi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_V_g, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_V_Ug, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GB_Rollladen.SuspendLayout()
        Me.Panel_Rolladen.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.NUD_RL_Durchgangskoeff, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_RL_Hoehe, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.Panel_Fenstertyp.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel_h2.SuspendLayout()
        CType(Me.NUD_h2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_b2.SuspendLayout()
        CType(Me.NUD_b2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_b1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_h1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_Bemassung, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_RV_unter_h2.SuspendLayout()
        CType(Me.NUD_RV_unter_h2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_RV_h2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_RV_h1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_RV_unten, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_RV_oben, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_Fenstertyp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.GB_Verglasung.SuspendLayout()
        Me.Panel_Sprossen.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel_Eingabe
        '
        Me.Panel_Eingabe.BackColor = System.Drawing.Color.Transparent
        Me.Panel_Eingabe.Controls.Add(Me.Panel3)
        Me.Panel_Eingabe.Controls.Add(Me.GB_Rollladen)
        Me.Panel_Eingabe.Controls.Add(Me.GroupBox1)
        Me.Panel_Eingabe.Controls.Add(Me.GB_Verglasung)
        Me.Panel_Eingabe.Location = New System.Drawing.Point(2, 59)
        Me.Panel_Eingabe.Name = "Panel_Eingabe"
        Me.Panel_Eingabe.Size = New System.Drawing.Size(838, 489)
        Me.Panel_Eingabe.TabIndex = 72
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.Panel_Referenzfenster)
        Me.Panel3.Controls.Add(Me.CB_ReferenzTyp)
        Me.Panel3.Controls.Add(Me.ChB_Typ)
        Me.Panel3.Location = New System.Drawing.Point(1, 241)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(833, 245)
        Me.Panel3.TabIndex = 157
        '
        'Panel_Referenzfenster
        '
        Me.Panel_Referenzfenster.Controls.Add(Me.GB_R_Paneel)
        Me.Panel_Referenzfenster.Controls.Add(Me.GB_R_Rahmen)
        Me.Panel_Referenzfenster.Controls.Add(Me.GB_R_Verglasung)
        Me.Panel_Referenzfenster.Location = New System.Drawing.Point(3, 42)
        Me.Panel_Referenzfenster.Name = "Panel_Referenzfenster"
        Me.Panel_Referenzfenster.Size = New System.Drawing.Size(823, 198)
        Me.Panel_Referenzfenster.TabIndex = 72
        '
        'GB_R_Paneel
        '
        Me.GB_R_Paneel.Controls.Add(Me.NUD_P_Durchlasswiderstand)
        Me.GB_R_Paneel.Controls.Add(Me.Label11)
        Me.GB_R_Paneel.Location = New System.Drawing.Point(149, 156)
        Me.GB_R_Paneel.Name = "GB_R_Paneel"
        Me.GB_R_Paneel.Size = New System.Drawing.Size(525, 36)
        Me.GB_R_Paneel.TabIndex = 164
        Me.GB_R_Paneel.TabStop = False
        Me.GB_R_Paneel.Text = "Paneel"
        '
        'NUD_P_Durchlasswiderstand
        '
        Me.NUD_P_Durchlasswiderstand.DecimalPlaces = 2
        Me.NUD_P_Durchlasswiderstand.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NUD_P_Durchlasswiderstand.Location = New System.Drawing.Point(451, 13)
        Me.NUD_P_Durchlasswiderstand.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NUD_P_Durchlasswiderstand.Minimum = New Decimal(New Integer() {125, 0, 0, 131072})
        Me.NUD_P_Durchlasswiderstand.Name = "NUD_P_Durchlasswiderstand"
        Me.NUD_P_Durchlasswiderstand.Size = New System.Drawing.Size(69, 20)
        Me.NUD_P_Durchlasswiderstand.TabIndex = 136
        Me.NUD_P_Durchlasswiderstand.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NUD_P_Durchlasswiderstand.Value = New Decimal(New Integer() {167, 0, 0, 131072})
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(6, 15)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(288, 13)
        Me.Label11.TabIndex = 0
        Me.Label11.Text = "Wärmedurchlasswiderstand der opaken Füllung in [m² K/W]"
        '
        'GB_R_Rahmen
        '
        Me.GB_R_Rahmen.Controls.Add(Me.Label12)
        Me.GB_R_Rahmen.Controls.Add(Me.Label8)
        Me.GB_R_Rahmen.Controls.Add(Me.CB_R_Rahmenwerkstoff)
        Me.GB_R_Rahmen.Controls.Add(Me.NUD_R_Uf)
        Me.GB_R_Rahmen.Controls.Add(Me.Label5)
        Me.GB_R_Rahmen.Location = New System.Drawing.Point(149, 6)
        Me.GB_R_Rahmen.Name = "GB_R_Rahmen"
        Me.GB_R_Rahmen.Size = New System.Drawing.Size(525, 60)
        Me.GB_R_Rahmen.TabIndex = 165
        Me.GB_R_Rahmen.TabStop = False
        Me.GB_R_Rahmen.Text = "Rahmen"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(221, 44)
        Me.Label12.Margin = New System.Windows.Forms.Padding(0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(10, 13)
        Me.Label12.TabIndex = 151
        Me.Label12.Text = "f"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(5, 17)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(162, 13)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "Rahmenwerkstoff (nur informativ)"
        '
        'CB_R_Rahmenwerkstoff
        '
        Me.CB_R_Rahmenwerkstoff.BackColor = System.Drawing.Color.LightYellow
        Me.CB_R_Rahmenwerkstoff.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_R_Rahmenwerkstoff.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_R_Rahmenwerkstoff.FormattingEnabled = True
        Me.CB_R_Rahmenwerkstoff.Items.AddRange(New Object() {"Weichholz", "Hartholz", "Kunststoff", "Aluminium", "Holz-Aluminium", "Verbundrahmen"})
        Me.CB_R_Rahmenwerkstoff.Location = New System.Drawing.Point(384, 14)
        Me.CB_R_Rahmenwerkstoff.Name = "CB_R_Rahmenwerkstoff"
        Me.CB_R_Rahmenwerkstoff.Size = New System.Drawing.Size(136, 21)
        Me.CB_R_Rahmenwerkstoff.TabIndex = 124
        '
        'NUD_R_Uf
        '
        Me.NUD_R_Uf.DecimalPlaces = 2
        Me.NUD_R_Uf.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NUD_R_Uf.Location = New System.Drawing.Point(451, 36)
        Me.NUD_R_Uf.Maximum = New Decimal(New Integer() {59, 0, 0, 65536})
        Me.NUD_R_Uf.Minimum = New Decimal(New Integer() {3, 0, 0, 65536})
        Me.NUD_R_Uf.Name = "NUD_R_Uf"
        Me.NUD_R_Uf.Size = New System.Drawing.Size(69, 20)
        Me.NUD_R_Uf.TabIndex = 125
        Me.NUD_R_Uf.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NUD_R_Uf.Value = New Decimal(New Integer() {12, 0, 0, 65536})
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(5, 38)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(279, 13)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = "Rahmenprofil Wärmedurchgangskoeffizient U   [W/(m² K)]"
        '
        'GB_R_Verglasung
        '
        Me.GB_R_Verglasung.Controls.Add(Me.Label19)
        Me.GB_R_Verglasung.Controls.Add(Me.Label10)
        Me.GB_R_Verglasung.Controls.Add(Me.NUD_V_Psi)
        Me.GB_R_Verglasung.Controls.Add(Me.NUD_V_g)
        Me.GB_R_Verglasung.Controls.Add(Me.NUD_V_Ug)
        Me.GB_R_Verglasung.Controls.Add(Me.Label2)
        Me.GB_R_Verglasung.Controls.Add(Me.Label4)
        Me.GB_R_Verglasung.Location = New System.Drawing.Point(149, 68)
        Me.GB_R_Verglasung.Name = "GB_R_Verglasung"
        Me.GB_R_Verglasung.Size = New System.Drawing.Size(525, 82)
        Me.GB_R_Verglasung.TabIndex = 163
        Me.GB_R_Verglasung.TabStop = False
        Me.GB_R_Verglasung.Text = "Verglasung"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(231, 20)
        Me.Label19.Margin = New System.Windows.Forms.Padding(0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(13, 13)
        Me.Label19.TabIndex = 152
        Me.Label19.Text = "g"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(6, 57)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(445, 13)
        Me.Label10.TabIndex = 4
        Me.Label10.Text = "linearer Wärmedurchgangskoeffizient des Abstandhalters nach DIN EN ISO 10077 [W/(m" & _
            " K)]"
        '
        'NUD_V_Psi
        '
        Me.NUD_V_Psi.DecimalPlaces = 3
        Me.NUD_V_Psi.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NUD_V_Psi.Location = New System.Drawing.Point(451, 55)
        Me.NUD_V_Psi.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUD_V_Psi.Name = "NUD_V_Psi"
        Me.NUD_V_Psi.Size = New System.Drawing.Size(69, 20)
        Me.NUD_V_Psi.TabIndex = 6
        Me.NUD_V_Psi.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NUD_V_Psi.Value = New Decimal(New Integer() {55, 0, 0, 196608})
        '
        'NUD_V_g
        '
        Me.NUD_V_g.DecimalPlaces = 2
        Me.NUD_V_g.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NUD_V_g.Location = New System.Drawing.Point(451, 34)
        Me.NUD_V_g.Maximum = New Decimal(New Integer() {90, 0, 0, 131072})
        Me.NUD_V_g.Minimum = New Decimal(New Integer() {15, 0, 0, 131072})
        Me.NUD_V_g.Name = "NUD_V_g"
        Me.NUD_V_g.Size = New System.Drawing.Size(69, 20)
        Me.NUD_V_g.TabIndex = 4
        Me.NUD_V_g.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NUD_V_g.Value = New Decimal(New Integer() {62, 0, 0, 131072})
        '
        'NUD_V_Ug
        '
        Me.NUD_V_Ug.DecimalPlaces = 2
        Me.NUD_V_Ug.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NUD_V_Ug.Location = New System.Drawing.Point(451, 13)
        Me.NUD_V_Ug.Maximum = New Decimal(New Integer() {59, 0, 0, 65536})
        Me.NUD_V_Ug.Minimum = New Decimal(New Integer() {3, 0, 0, 65536})
        Me.NUD_V_Ug.Name = "NUD_V_Ug"
        Me.NUD_V_Ug.Size = New System.Drawing.Size(69, 20)
        Me.NUD_V_Ug.TabIndex = 3
        Me.NUD_V_Ug.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NUD_V_Ug.Value = New Decimal(New Integer() {11, 0, 0, 65536})
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 36)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(165, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Gesamtenergiedurchlassgrad g [-]"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(6, 15)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(291, 13)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "Wärmedurchgangskoeffizient der Verglasung U    [W/(m² K)]"
        '
        'CB_ReferenzTyp
        '
        Me.CB_ReferenzTyp.BackColor = System.Drawing.Color.CornflowerBlue
        Me.CB_ReferenzTyp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_ReferenzTyp.FormattingEnabled = True
        Me.CB_ReferenzTyp.Location = New System.Drawing.Point(401, 12)
        Me.CB_ReferenzTyp.Name = "CB_ReferenzTyp"
        Me.CB_ReferenzTyp.Size = New System.Drawing.Size(202, 24)
        Me.CB_ReferenzTyp.TabIndex = 70
        '
        'ChB_Typ
        '
        Me.ChB_Typ.BackColor = System.Drawing.Color.CornflowerBlue
        Me.ChB_Typ.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChB_Typ.Location = New System.Drawing.Point(255, 11)
        Me.ChB_Typ.Name = "ChB_Typ"
        Me.ChB_Typ.Size = New System.Drawing.Size(352, 26)
        Me.ChB_Typ.TabIndex = 71
        Me.ChB_Typ.Text = "Referenzfenster-Typ"
        Me.ChB_Typ.UseVisualStyleBackColor = False
        '
        'GB_Rollladen
        '
        Me.GB_Rollladen.Controls.Add(Me.Panel_Rolladen)
        Me.GB_Rollladen.Controls.Add(Me.ChB_RL_VonBestand)
        Me.GB_Rollladen.Location = New System.Drawing.Point(399, 141)
        Me.GB_Rollladen.Name = "GB_Rollladen"
        Me.GB_Rollladen.Size = New System.Drawing.Size(436, 100)
        Me.GB_Rollladen.TabIndex = 155
        Me.GB_Rollladen.TabStop = False
        Me.GB_Rollladen.Text = "Rollladen"
        '
        'Panel_Rolladen
        '
        Me.Panel_Rolladen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_Rolladen.Controls.Add(Me.Panel4)
        Me.Panel_Rolladen.Controls.Add(Me.RB_RL_entfaellt)
        Me.Panel_Rolladen.Controls.Add(Me.RB_RL_Aufsatz)
        Me.Panel_Rolladen.Location = New System.Drawing.Point(3, 32)
        Me.Panel_Rolladen.Name = "Panel_Rolladen"
        Me.Panel_Rolladen.Size = New System.Drawing.Size(430, 65)
        Me.Panel_Rolladen.TabIndex = 152
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.Label16)
        Me.Panel4.Controls.Add(Me.NUD_RL_Durchgangskoeff)
        Me.Panel4.Controls.Add(Me.Label15)
        Me.Panel4.Controls.Add(Me.NUD_RL_Hoehe)
        Me.Panel4.Location = New System.Drawing.Point(147, 2)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(280, 42)
        Me.Panel4.TabIndex = 148
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(3, 4)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(197, 13)
        Me.Label16.TabIndex = 147
        Me.Label16.Text = "Wärmedurchgangskoeffizient [W/(m² K)]"
        '
        'NUD_RL_Durchgangskoeff
        '
        Me.NUD_RL_Durchgangskoeff.DecimalPlaces = 2
        Me.NUD_RL_Durchgangskoeff.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.NUD_RL_Durchgangskoeff.Location = New System.Drawing.Point(203, 2)
        Me.NUD_RL_Durchgangskoeff.Maximum = New Decimal(New Integer() {59, 0, 0, 65536})
        Me.NUD_RL_Durchgangskoeff.Minimum = New Decimal(New Integer() {3, 0, 0, 65536})
        Me.NUD_RL_Durchgangskoeff.Name = "NUD_RL_Durchgangskoeff"
        Me.NUD_RL_Durchgangskoeff.Size = New System.Drawing.Size(69, 20)
        Me.NUD_RL_Durchgangskoeff.TabIndex = 135
        Me.NUD_RL_Durchgangskoeff.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NUD_RL_Durchgangskoeff.Value = New Decimal(New Integer() {85, 0, 0, 131072})
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(1, 23)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(195, 13)
        Me.Label15.TabIndex = 145
        Me.Label15.Text = "Höhe des neuen Rollladenkastens [mm]"
        '
        'NUD_RL_Hoehe
        '
        Me.NUD_RL_Hoehe.Location = New System.Drawing.Point(203, 21)
        Me.NUD_RL_Hoehe.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.NUD_RL_Hoehe.Name = "NUD_RL_Hoehe"
        Me.NUD_RL_Hoehe.Size = New System.Drawing.Size(69, 20)
        Me.NUD_RL_Hoehe.TabIndex = 146
        Me.NUD_RL_Hoehe.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NUD_RL_Hoehe.Value = New Decimal(New Integer() {200, 0, 0, 0})
        '
        'RB_RL_entfaellt
        '
        Me.RB_RL_entfaellt.AutoSize = True
        Me.RB_RL_entfaellt.Location = New System.Drawing.Point(6, 45)
        Me.RB_RL_entfaellt.Name = "RB_RL_entfaellt"
        Me.RB_RL_entfaellt.Size = New System.Drawing.Size(199, 17)
        Me.RB_RL_entfaellt.TabIndex = 142
        Me.RB_RL_entfaellt.TabStop = True
        Me.RB_RL_entfaellt.Text = "Rollladen entfällt, Fenster wird größer"
        Me.RB_RL_entfaellt.UseVisualStyleBackColor = True
        '
        'RB_RL_Aufsatz
        '
        Me.RB_RL_Aufsatz.AutoSize = True
        Me.RB_RL_Aufsatz.Location = New System.Drawing.Point(6, 2)
        Me.RB_RL_Aufsatz.Name = "RB_RL_Aufsatz"
        Me.RB_RL_Aufsatz.Size = New System.Drawing.Size(137, 17)
        Me.RB_RL_Aufsatz.TabIndex = 143
        Me.RB_RL_Aufsatz.TabStop = True
        Me.RB_RL_Aufsatz.Text = "neuer Aufsatz-Rollladen"
        Me.RB_RL_Aufsatz.UseVisualStyleBackColor = True
        '
        'ChB_RL_VonBestand
        '
        Me.ChB_RL_VonBestand.AutoSize = True
        Me.ChB_RL_VonBestand.Location = New System.Drawing.Point(9, 15)
        Me.ChB_RL_VonBestand.Name = "ChB_RL_VonBestand"
        Me.ChB_RL_VonBestand.Size = New System.Drawing.Size(210, 17)
        Me.ChB_RL_VonBestand.TabIndex = 140
        Me.ChB_RL_VonBestand.Text = "Konstruktion von Bestand übernehmen"
        Me.ChB_RL_VonBestand.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Panel_Fenstertyp)
        Me.GroupBox1.Controls.Add(Me.Panel2)
        Me.GroupBox1.Location = New System.Drawing.Point(4, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(831, 134)
        Me.GroupBox1.TabIndex = 156
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Fenstertyp"
        '
        'Panel_Fenstertyp
        '
        Me.Panel_Fenstertyp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_Fenstertyp.Controls.Add(Me.Panel5)
        Me.Panel_Fenstertyp.Controls.Add(Me.PB_Bemassung)
        Me.Panel_Fenstertyp.Controls.Add(Me.Panel_RV_unter_h2)
        Me.Panel_Fenstertyp.Controls.Add(Me.Button_Fenstertyp_Auswahl)
        Me.Panel_Fenstertyp.Controls.Add(Me.NUD_RV_h2)
        Me.Panel_Fenstertyp.Controls.Add(Me.NUD_RV_h1)
        Me.Panel_Fenstertyp.Controls.Add(Me.NUD_RV_unten)
        Me.Panel_Fenstertyp.Controls.Add(Me.NUD_RV_oben)
        Me.Panel_Fenstertyp.Controls.Add(Me.ChB_RV_h2)
        Me.Panel_Fenstertyp.Controls.Add(Me.ChB_RV_unten)
        Me.Panel_Fenstertyp.Controls.Add(Me.ChB_RV_h1)
        Me.Panel_Fenstertyp.Controls.Add(Me.ChB_RV_oben)
        Me.Panel_Fenstertyp.Controls.Add(Me.Label64)
        Me.Panel_Fenstertyp.Controls.Add(Me.NUD_Fenstertyp)
        Me.Panel_Fenstertyp.Controls.Add(Me.Label31)
        Me.Panel_Fenstertyp.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel_Fenstertyp.Location = New System.Drawing.Point(3, 33)
        Me.Panel_Fenstertyp.Name = "Panel_Fenstertyp"
        Me.Panel_Fenstertyp.Size = New System.Drawing.Size(825, 98)
        Me.Panel_Fenstertyp.TabIndex = 149
        '
        'Panel5
        '
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.Label3)
        Me.Panel5.Controls.Add(Me.Label38)
        Me.Panel5.Controls.Add(Me.Panel_h2)
        Me.Panel5.Controls.Add(Me.Label43)
        Me.Panel5.Controls.Add(Me.Panel_b2)
        Me.Panel5.Controls.Add(Me.NUD_b1)
        Me.Panel5.Controls.Add(Me.NUD_h1)
        Me.Panel5.Controls.Add(Me.NUD_a)
        Me.Panel5.Controls.Add(Me.Label81)
        Me.Panel5.Controls.Add(Me.Label60)
        Me.Panel5.Location = New System.Drawing.Point(320, 2)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(200, 92)
        Me.Panel5.TabIndex = 166
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label3.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label3.Location = New System.Drawing.Point(15, 4)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(69, 26)
        Me.Label3.TabIndex = 319
        Me.Label3.Text = "Fenstergröße" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[mm]"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.BackColor = System.Drawing.Color.Transparent
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label38.ForeColor = System.Drawing.Color.DimGray
        Me.Label38.Location = New System.Drawing.Point(105, 48)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(19, 13)
        Me.Label38.TabIndex = 299
        Me.Label38.Text = "h1"
        '
        'Panel_h2
        '
        Me.Panel_h2.Controls.Add(Me.NUD_h2)
        Me.Panel_h2.Controls.Add(Me.Label46)
        Me.Panel_h2.Location = New System.Drawing.Point(94, 67)
        Me.Panel_h2.Name = "Panel_h2"
        Me.Panel_h2.Size = New System.Drawing.Size(102, 20)
        Me.Panel_h2.TabIndex = 322
        '
        'NUD_h2
        '
        Me.NUD_h2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.NUD_h2.Location = New System.Drawing.Point(30, 0)
        Me.NUD_h2.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.NUD_h2.Name = "NUD_h2"
        Me.NUD_h2.Size = New System.Drawing.Size(69, 20)
        Me.NUD_h2.TabIndex = 304
        Me.NUD_h2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NUD_h2.Value = New Decimal(New Integer() {2000, 0, 0, 0})
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.BackColor = System.Drawing.Color.Transparent
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label46.ForeColor = System.Drawing.Color.DimGray
        Me.Label46.Location = New System.Drawing.Point(11, 2)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(19, 13)
        Me.Label46.TabIndex = 303
        Me.Label46.Text = "h2"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.BackColor = System.Drawing.Color.Transparent
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label43.ForeColor = System.Drawing.Color.DimGray
        Me.Label43.Location = New System.Drawing.Point(105, 2)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(19, 13)
        Me.Label43.TabIndex = 298
        Me.Label43.Text = "b1"
        '
        'Panel_b2
        '
        Me.Panel_b2.Controls.Add(Me.NUD_b2)
        Me.Panel_b2.Controls.Add(Me.Label47)
        Me.Panel_b2.Location = New System.Drawing.Point(96, 21)
        Me.Panel_b2.Name = "Panel_b2"
        Me.Panel_b2.Size = New System.Drawing.Size(102, 20)
        Me.Panel_b2.TabIndex = 321
        '
        'NUD_b2
        '
        Me.NUD_b2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.NUD_b2.Location = New System.Drawing.Point(28, 0)
        Me.NUD_b2.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.NUD_b2.Name = "NUD_b2"
        Me.NUD_b2.Size = New System.Drawing.Size(69, 20)
        Me.NUD_b2.TabIndex = 305
        Me.NUD_b2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NUD_b2.Value = New Decimal(New Integer() {860, 0, 0, 0})
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.BackColor = System.Drawing.Color.Transparent
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label47.ForeColor = System.Drawing.Color.DimGray
        Me.Label47.Location = New System.Drawing.Point(9, 2)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(19, 13)
        Me.Label47.TabIndex = 302
        Me.Label47.Text = "b2"
        '
        'NUD_b1
        '
        Me.NUD_b1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.NUD_b1.Location = New System.Drawing.Point(124, 0)
        Me.NUD_b1.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.NUD_b1.Name = "NUD_b1"
        Me.NUD_b1.Size = New System.Drawing.Size(69, 20)
        Me.NUD_b1.TabIndex = 301
        Me.NUD_b1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NUD_b1.Value = New Decimal(New Integer() {1230, 0, 0, 0})
        '
        'NUD_h1
        '
        Me.NUD_h1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.NUD_h1.Location = New System.Drawing.Point(124, 46)
        Me.NUD_h1.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.NUD_h1.Name = "NUD_h1"
        Me.NUD_h1.Size = New System.Drawing.Size(69, 20)
        Me.NUD_h1.TabIndex = 300
        Me.NUD_h1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NUD_h1.Value = New Decimal(New Integer() {1480, 0, 0, 0})
        '
        'NUD_a
        '
        Me.NUD_a.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.NUD_a.Location = New System.Drawing.Point(18, 67)
        Me.NUD_a.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NUD_a.Name = "NUD_a"
        Me.NUD_a.Size = New System.Drawing.Size(69, 20)
        Me.NUD_a.TabIndex = 306
        Me.NUD_a.Tag = "Ansichtsbreite aus Flügel- und Blendrahmen"
        Me.NUD_a.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NUD_a.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.BackColor = System.Drawing.Color.Transparent
        Me.Label81.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label81.ForeColor = System.Drawing.Color.DimGray
        Me.Label81.Location = New System.Drawing.Point(15, 48)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(73, 13)
        Me.Label81.TabIndex = 318
        Me.Label81.Text = "Rahmenbreite"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.BackColor = System.Drawing.Color.Transparent
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label60.ForeColor = System.Drawing.Color.DimGray
        Me.Label60.Location = New System.Drawing.Point(2, 69)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(13, 13)
        Me.Label60.TabIndex = 307
        Me.Label60.Text = "a"
        '
        'PB_Bemassung
        '
        Me.PB_Bemassung.BackColor = System.Drawing.Color.Transparent
        Me.PB_Bemassung.Image = CType(resources.GetObject("PB_Bemassung.Image"), System.Drawing.Image)
        Me.PB_Bemassung.Location = New System.Drawing.Point(141, 3)
        Me.PB_Bemassung.Name = "PB_Bemassung"
        Me.PB_Bemassung.Size = New System.Drawing.Size(137, 85)
        Me.PB_Bemassung.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PB_Bemassung.TabIndex = 355
        Me.PB_Bemassung.TabStop = False
        '
        'Panel_RV_unter_h2
        '
        Me.Panel_RV_unter_h2.Controls.Add(Me.ChB_RV_unter_h2)
        Me.Panel_RV_unter_h2.Controls.Add(Me.NUD_RV_unter_h2)
        Me.Panel_RV_unter_h2.Location = New System.Drawing.Point(545, 69)
        Me.Panel_RV_unter_h2.Name = "Panel_RV_unter_h2"
        Me.Panel_RV_unter_h2.Size = New System.Drawing.Size(140, 20)
        Me.Panel_RV_unter_h2.TabIndex = 320
        '
        'ChB_RV_unter_h2
        '
        Me.ChB_RV_unter_h2.AutoSize = True
        Me.ChB_RV_unter_h2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.ChB_RV_unter_h2.Location = New System.Drawing.Point(1, 3)
        Me.ChB_RV_unter_h2.Name = "ChB_RV_unter_h2"
        Me.ChB_RV_unter_h2.Size = New System.Drawing.Size(65, 17)
        Me.ChB_RV_unter_h2.TabIndex = 267
        Me.ChB_RV_unter_h2.Text = "unter h2"
        Me.ChB_RV_unter_h2.UseVisualStyleBackColor = True
        '
        'NUD_RV_unter_h2
        '
        Me.NUD_RV_unter_h2.Enabled = False
        Me.NUD_RV_unter_h2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.NUD_RV_unter_h2.Location = New System.Drawing.Point(66, 0)
        Me.NUD_RV_unter_h2.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NUD_RV_unter_h2.Name = "NUD_RV_unter_h2"
        Me.NUD_RV_unter_h2.Size = New System.Drawing.Size(69, 20)
        Me.NUD_RV_unter_h2.TabIndex = 268
        Me.NUD_RV_unter_h2.Tag = "Ansichtsbreite aus Flügel- und Blendrahmen"
        Me.NUD_RV_unter_h2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NUD_RV_unter_h2.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Button_Fenstertyp_Auswahl
        '
        Me.Button_Fenstertyp_Auswahl.BackColor = System.Drawing.Color.Transparent
        Me.Button_Fenstertyp_Auswahl.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Fenstertyp_Auswahl.Image = CType(resources.GetObject("Button_Fenstertyp_Auswahl.Image"), System.Drawing.Image)
        Me.Button_Fenstertyp_Auswahl.Location = New System.Drawing.Point(62, 3)
        Me.Button_Fenstertyp_Auswahl.Margin = New System.Windows.Forms.Padding(0)
        Me.Button_Fenstertyp_Auswahl.Name = "Button_Fenstertyp_Auswahl"
        Me.Button_Fenstertyp_Auswahl.Size = New System.Drawing.Size(21, 20)
        Me.Button_Fenstertyp_Auswahl.TabIndex = 317
        Me.Button_Fenstertyp_Auswahl.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Button_Fenstertyp_Auswahl.UseVisualStyleBackColor = False
        '
        'NUD_RV_h2
        '
        Me.NUD_RV_h2.Enabled = False
        Me.NUD_RV_h2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.NUD_RV_h2.Location = New System.Drawing.Point(752, 48)
        Me.NUD_RV_h2.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NUD_RV_h2.Name = "NUD_RV_h2"
        Me.NUD_RV_h2.Size = New System.Drawing.Size(69, 20)
        Me.NUD_RV_h2.TabIndex = 316
        Me.NUD_RV_h2.Tag = "Ansichtsbreite aus Flügel- und Blendrahmen"
        Me.NUD_RV_h2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NUD_RV_h2.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'NUD_RV_h1
        '
        Me.NUD_RV_h1.Enabled = False
        Me.NUD_RV_h1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.NUD_RV_h1.Location = New System.Drawing.Point(752, 2)
        Me.NUD_RV_h1.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NUD_RV_h1.Name = "NUD_RV_h1"
        Me.NUD_RV_h1.Size = New System.Drawing.Size(69, 20)
        Me.NUD_RV_h1.TabIndex = 315
        Me.NUD_RV_h1.Tag = "Ansichtsbreite aus Flügel- und Blendrahmen"
        Me.NUD_RV_h1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NUD_RV_h1.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'NUD_RV_unten
        '
        Me.NUD_RV_unten.Enabled = False
        Me.NUD_RV_unten.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.NUD_RV_unten.Location = New System.Drawing.Point(752, 69)
        Me.NUD_RV_unten.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NUD_RV_unten.Name = "NUD_RV_unten"
        Me.NUD_RV_unten.Size = New System.Drawing.Size(69, 20)
        Me.NUD_RV_unten.TabIndex = 314
        Me.NUD_RV_unten.Tag = "Ansichtsbreite aus Flügel- und Blendrahmen"
        Me.NUD_RV_unten.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NUD_RV_unten.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'NUD_RV_oben
        '
        Me.NUD_RV_oben.Enabled = False
        Me.NUD_RV_oben.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.NUD_RV_oben.Location = New System.Drawing.Point(752, 23)
        Me.NUD_RV_oben.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NUD_RV_oben.Name = "NUD_RV_oben"
        Me.NUD_RV_oben.Size = New System.Drawing.Size(69, 20)
        Me.NUD_RV_oben.TabIndex = 313
        Me.NUD_RV_oben.Tag = "Ansichtsbreite aus Flügel- und Blendrahmen"
        Me.NUD_RV_oben.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NUD_RV_oben.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'ChB_RV_h2
        '
        Me.ChB_RV_h2.AutoSize = True
        Me.ChB_RV_h2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.ChB_RV_h2.Location = New System.Drawing.Point(691, 49)
        Me.ChB_RV_h2.Name = "ChB_RV_h2"
        Me.ChB_RV_h2.Size = New System.Drawing.Size(65, 17)
        Me.ChB_RV_h2.TabIndex = 312
        Me.ChB_RV_h2.Tag = "durch Umgebung"
        Me.ChB_RV_h2.Text = "Seite h2"
        Me.ChB_RV_h2.UseVisualStyleBackColor = True
        '
        'ChB_RV_unten
        '
        Me.ChB_RV_unten.AutoSize = True
        Me.ChB_RV_unten.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.ChB_RV_unten.Location = New System.Drawing.Point(691, 72)
        Me.ChB_RV_unten.Name = "ChB_RV_unten"
        Me.ChB_RV_unten.Size = New System.Drawing.Size(65, 17)
        Me.ChB_RV_unten.TabIndex = 311
        Me.ChB_RV_unten.Text = "unter h1"
        Me.ChB_RV_unten.UseVisualStyleBackColor = True
        '
        'ChB_RV_h1
        '
        Me.ChB_RV_h1.AutoSize = True
        Me.ChB_RV_h1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.ChB_RV_h1.Location = New System.Drawing.Point(691, 5)
        Me.ChB_RV_h1.Name = "ChB_RV_h1"
        Me.ChB_RV_h1.Size = New System.Drawing.Size(65, 17)
        Me.ChB_RV_h1.TabIndex = 310
        Me.ChB_RV_h1.Tag = "durch Umgebung"
        Me.ChB_RV_h1.Text = "Seite h1"
        Me.ChB_RV_h1.UseVisualStyleBackColor = True
        '
        'ChB_RV_oben
        '
        Me.ChB_RV_oben.AutoSize = True
        Me.ChB_RV_oben.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.ChB_RV_oben.Location = New System.Drawing.Point(691, 26)
        Me.ChB_RV_oben.Name = "ChB_RV_oben"
        Me.ChB_RV_oben.Size = New System.Drawing.Size(50, 17)
        Me.ChB_RV_oben.TabIndex = 309
        Me.ChB_RV_oben.Text = "oben"
        Me.ChB_RV_oben.UseVisualStyleBackColor = True
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.BackColor = System.Drawing.Color.Transparent
        Me.Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label64.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label64.Location = New System.Drawing.Point(545, 6)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(134, 13)
        Me.Label64.TabIndex = 308
        Me.Label64.Text = "Rahmenverbreiterung [mm]"
        '
        'NUD_Fenstertyp
        '
        Me.NUD_Fenstertyp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.NUD_Fenstertyp.Location = New System.Drawing.Point(85, 4)
        Me.NUD_Fenstertyp.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.NUD_Fenstertyp.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUD_Fenstertyp.Name = "NUD_Fenstertyp"
        Me.NUD_Fenstertyp.Size = New System.Drawing.Size(48, 20)
        Me.NUD_Fenstertyp.TabIndex = 297
        Me.NUD_Fenstertyp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NUD_Fenstertyp.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label31.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label31.Location = New System.Drawing.Point(5, 6)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(56, 13)
        Me.Label31.TabIndex = 296
        Me.Label31.Text = "Fenstertyp"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.RB_FenstertypVonBestand)
        Me.Panel2.Controls.Add(Me.Label13)
        Me.Panel2.Controls.Add(Me.RB_neuerFenstertyp)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(3, 16)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(825, 17)
        Me.Panel2.TabIndex = 148
        '
        'RB_FenstertypVonBestand
        '
        Me.RB_FenstertypVonBestand.AutoSize = True
        Me.RB_FenstertypVonBestand.Location = New System.Drawing.Point(150, 0)
        Me.RB_FenstertypVonBestand.Name = "RB_FenstertypVonBestand"
        Me.RB_FenstertypVonBestand.Size = New System.Drawing.Size(184, 17)
        Me.RB_FenstertypVonBestand.TabIndex = 147
        Me.RB_FenstertypVonBestand.TabStop = True
        Me.RB_FenstertypVonBestand.Text = "von Bestandsfenster übernehmen"
        Me.RB_FenstertypVonBestand.UseVisualStyleBackColor = True
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(3, 4)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(55, 13)
        Me.Label13.TabIndex = 131
        Me.Label13.Text = "Geometrie"
        '
        'RB_neuerFenstertyp
        '
        Me.RB_neuerFenstertyp.AutoSize = True
        Me.RB_neuerFenstertyp.Location = New System.Drawing.Point(455, 0)
        Me.RB_neuerFenstertyp.Name = "RB_neuerFenstertyp"
        Me.RB_neuerFenstertyp.Size = New System.Drawing.Size(104, 17)
        Me.RB_neuerFenstertyp.TabIndex = 146
        Me.RB_neuerFenstertyp.TabStop = True
        Me.RB_neuerFenstertyp.Text = "neuer Fenstertyp"
        Me.RB_neuerFenstertyp.UseVisualStyleBackColor = True
        '
        'GB_Verglasung
        '
        Me.GB_Verglasung.Controls.Add(Me.Panel_Sprossen)
        Me.GB_Verglasung.Controls.Add(Me.ChB_Sprossen)
        Me.GB_Verglasung.Location = New System.Drawing.Point(4, 141)
        Me.GB_Verglasung.Name = "GB_Verglasung"
        Me.GB_Verglasung.Size = New System.Drawing.Size(391, 100)
        Me.GB_Verglasung.TabIndex = 153
        Me.GB_Verglasung.TabStop = False
        Me.GB_Verglasung.Text = "Verglasung"
        '
        'Panel_Sprossen
        '
        Me.Panel_Sprossen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_Sprossen.Controls.Add(Me.CB_Verglasung_SprossenKreuz)
        Me.Panel_Sprossen.Controls.Add(Me.CB_Verglasung_Sprossen)
        Me.Panel_Sprossen.Location = New System.Drawing.Point(1, 32)
        Me.Panel_Sprossen.Name = "Panel_Sprossen"
        Me.Panel_Sprossen.Size = New System.Drawing.Size(382, 65)
        Me.Panel_Sprossen.TabIndex = 150
        '
        'CB_Verglasung_SprossenKreuz
        '
        Me.CB_Verglasung_SprossenKreuz.BackColor = System.Drawing.Color.LightYellow
        Me.CB_Verglasung_SprossenKreuz.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_Verglasung_SprossenKreuz.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.CB_Verglasung_SprossenKreuz.FormattingEnabled = True
        Me.CB_Verglasung_SprossenKreuz.Items.AddRange(New Object() {"1 Kreuz", "mehrfach"})
        Me.CB_Verglasung_SprossenKreuz.Location = New System.Drawing.Point(187, 22)
        Me.CB_Verglasung_SprossenKreuz.Name = "CB_Verglasung_SprossenKreuz"
        Me.CB_Verglasung_SprossenKreuz.Size = New System.Drawing.Size(137, 21)
        Me.CB_Verglasung_SprossenKreuz.TabIndex = 153
        '
        'CB_Verglasung_Sprossen
        '
        Me.CB_Verglasung_Sprossen.BackColor = System.Drawing.Color.LightYellow
        Me.CB_Verglasung_Sprossen.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_Verglasung_Sprossen.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.CB_Verglasung_Sprossen.FormattingEnabled = True
        Me.CB_Verglasung_Sprossen.Items.AddRange(New Object() {"keine", "glasteilend", "im Scheibenzwischenraum", "aufgesetzt", "Wiener-Sprosse"})
        Me.CB_Verglasung_Sprossen.Location = New System.Drawing.Point(45, 22)
        Me.CB_Verglasung_Sprossen.Name = "CB_Verglasung_Sprossen"
        Me.CB_Verglasung_Sprossen.Size = New System.Drawing.Size(137, 21)
        Me.CB_Verglasung_Sprossen.TabIndex = 152
        '
        'ChB_Sprossen
        '
        Me.ChB_Sprossen.AutoSize = True
        Me.ChB_Sprossen.Location = New System.Drawing.Point(9, 15)
        Me.ChB_Sprossen.Name = "ChB_Sprossen"
        Me.ChB_Sprossen.Size = New System.Drawing.Size(232, 17)
        Me.ChB_Sprossen.TabIndex = 149
        Me.ChB_Sprossen.Text = "Sprossen von Bestandsfenster übernehmen"
        Me.ChB_Sprossen.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label21)
        Me.Panel1.Controls.Add(Me.Label20)
        Me.Panel1.Controls.Add(Me.Label_Erg_Uw_Ref)
        Me.Panel1.Controls.Add(Me.Label18)
        Me.Panel1.Controls.Add(Me.Label_Erg_Uw)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Location = New System.Drawing.Point(3, 547)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(426, 38)
        Me.Panel1.TabIndex = 354
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(163, 24)
        Me.Label21.Margin = New System.Windows.Forms.Padding(0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(15, 13)
        Me.Label21.TabIndex = 153
        Me.Label21.Text = "w"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(163, 7)
        Me.Label20.Margin = New System.Windows.Forms.Padding(0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(15, 13)
        Me.Label20.TabIndex = 152
        Me.Label20.Text = "w"
        '
        'Label_Erg_Uw_Ref
        '
        Me.Label_Erg_Uw_Ref.AutoSize = True
        Me.Label_Erg_Uw_Ref.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Erg_Uw_Ref.Location = New System.Drawing.Point(363, 21)
        Me.Label_Erg_Uw_Ref.Name = "Label_Erg_Uw_Ref"
        Me.Label_Erg_Uw_Ref.Size = New System.Drawing.Size(22, 13)
        Me.Label_Erg_Uw_Ref.TabIndex = 12
        Me.Label_Erg_Uw_Ref.Text = "     "
        Me.Label_Erg_Uw_Ref.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(11, 21)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(330, 13)
        Me.Label18.TabIndex = 11
        Me.Label18.Text = "Wärmedurchgangskoeffizient U     [W/(m² K)] des Austauschfensters"
        '
        'Label_Erg_Uw
        '
        Me.Label_Erg_Uw.AutoSize = True
        Me.Label_Erg_Uw.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Erg_Uw.Location = New System.Drawing.Point(363, 6)
        Me.Label_Erg_Uw.Name = "Label_Erg_Uw"
        Me.Label_Erg_Uw.Size = New System.Drawing.Size(22, 13)
        Me.Label_Erg_Uw.TabIndex = 10
        Me.Label_Erg_Uw.Text = "     "
        Me.Label_Erg_Uw.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(12, 4)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(324, 13)
        Me.Label9.TabIndex = 2
        Me.Label9.Text = "Wärmedurchgangskoeffizient U     [W/(m² K)] des Bestandsfensters"
        '
        'Panel8
        '
        Me.Panel8.BackgroundImage = CType(resources.GetObject("Panel8.BackgroundImage"), System.Drawing.Image)
        Me.Panel8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel8.Controls.Add(Me.Label1)
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel8.Location = New System.Drawing.Point(0, 0)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(839, 58)
        Me.Panel8.TabIndex = 353
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(16, 13)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(289, 29)
        Me.Label1.TabIndex = 65
        Me.Label1.Text = "AUSTAUSCHFENSTER"
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.Label_Erg_Teta_Ref)
        Me.Panel6.Controls.Add(Me.Label17)
        Me.Panel6.Controls.Add(Me.Label_Erg_Teta)
        Me.Panel6.Controls.Add(Me.Label23)
        Me.Panel6.Location = New System.Drawing.Point(435, 547)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(399, 38)
        Me.Panel6.TabIndex = 355
        '
        'Label_Erg_Teta_Ref
        '
        Me.Label_Erg_Teta_Ref.AutoSize = True
        Me.Label_Erg_Teta_Ref.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Erg_Teta_Ref.Location = New System.Drawing.Point(349, 21)
        Me.Label_Erg_Teta_Ref.Name = "Label_Erg_Teta_Ref"
        Me.Label_Erg_Teta_Ref.Size = New System.Drawing.Size(22, 13)
        Me.Label_Erg_Teta_Ref.TabIndex = 12
        Me.Label_Erg_Teta_Ref.Text = "     "
        Me.Label_Erg_Teta_Ref.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(11, 21)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(320, 13)
        Me.Label17.TabIndex = 11
        Me.Label17.Text = "Scheibenoberflächentemperatur (Mitte) [°C] des Austauschfensters"
        '
        'Label_Erg_Teta
        '
        Me.Label_Erg_Teta.AutoSize = True
        Me.Label_Erg_Teta.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Erg_Teta.Location = New System.Drawing.Point(349, 6)
        Me.Label_Erg_Teta.Name = "Label_Erg_Teta"
        Me.Label_Erg_Teta.Size = New System.Drawing.Size(22, 13)
        Me.Label_Erg_Teta.TabIndex = 10
        Me.Label_Erg_Teta.Text = "     "
        Me.Label_Erg_Teta.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(12, 4)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(314, 13)
        Me.Label23.TabIndex = 2
        Me.Label23.Text = "Scheibenoberflächentemperatur (Mitte) [°C] des Bestandsfensters"
        '
        'UserControl_15_Austauschfenster
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Window
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel8)
        Me.Controls.Add(Me.Panel_Eingabe)
        Me.Name = "UserControl_15_Austauschfenster"
        Me.Size = New System.Drawing.Size(839, 586)
        Me.Panel_Eingabe.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel_Referenzfenster.ResumeLayout(False)
        Me.GB_R_Paneel.ResumeLayout(False)
        Me.GB_R_Paneel.PerformLayout()
        CType(Me.NUD_P_Durchlasswiderstand, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GB_R_Rahmen.ResumeLayout(False)
        Me.GB_R_Rahmen.PerformLayout()
        CType(Me.NUD_R_Uf, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GB_R_Verglasung.ResumeLayout(False)
        Me.GB_R_Verglasung.PerformLayout()
        CType(Me.NUD_V_Psi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_V_g, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_V_Ug, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GB_Rollladen.ResumeLayout(False)
        Me.GB_Rollladen.PerformLayout()
        Me.Panel_Rolladen.ResumeLayout(False)
        Me.Panel_Rolladen.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.NUD_RL_Durchgangskoeff, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_RL_Hoehe, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.Panel_Fenstertyp.ResumeLayout(False)
        Me.Panel_Fenstertyp.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel_h2.ResumeLayout(False)
        Me.Panel_h2.PerformLayout()
        CType(Me.NUD_h2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_b2.ResumeLayout(False)
        Me.Panel_b2.PerformLayout()
        CType(Me.NUD_b2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_b1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_h1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_Bemassung, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_RV_unter_h2.ResumeLayout(False)
        Me.Panel_RV_unter_h2.PerformLayout()
        CType(Me.NUD_RV_unter_h2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_RV_h2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_RV_h1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_RV_unten, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_RV_oben, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Fenstertyp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.GB_Verglasung.ResumeLayout(False)
        Me.GB_Verglasung.PerformLayout()
        Me.Panel_Sprossen.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CB_ReferenzTyp As System.Windows.Forms.ComboBox
    Friend WithEvents ChB_Typ As System.Windows.Forms.CheckBox
    Friend WithEvents Panel_Eingabe As System.Windows.Forms.Panel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents GB_Verglasung As System.Windows.Forms.GroupBox
    Friend WithEvents Panel_Sprossen As System.Windows.Forms.Panel
    Friend WithEvents ChB_Sprossen As System.Windows.Forms.CheckBox
    Friend WithEvents GB_Rollladen As System.Windows.Forms.GroupBox
    Friend WithEvents Panel_Rolladen As System.Windows.Forms.Panel
    Friend WithEvents NUD_RL_Durchgangskoeff As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents RB_RL_entfaellt As System.Windows.Forms.RadioButton
    Friend WithEvents NUD_RL_Hoehe As System.Windows.Forms.NumericUpDown
    Friend WithEvents RB_RL_Aufsatz As System.Windows.Forms.RadioButton
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents ChB_RL_VonBestand As System.Windows.Forms.CheckBox
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label_Erg_Uw As System.Windows.Forms.Label
    Friend WithEvents Label_Erg_Uw_Ref As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents RB_FenstertypVonBestand As System.Windows.Forms.RadioButton
    Friend WithEvents RB_neuerFenstertyp As System.Windows.Forms.RadioButton
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents CB_Verglasung_SprossenKreuz As System.Windows.Forms.ComboBox
    Friend WithEvents CB_Verglasung_Sprossen As System.Windows.Forms.ComboBox
    Friend WithEvents Panel_Fenstertyp As System.Windows.Forms.Panel
    Friend WithEvents Panel_RV_unter_h2 As System.Windows.Forms.Panel
    Friend WithEvents ChB_RV_unter_h2 As System.Windows.Forms.CheckBox
    Friend WithEvents NUD_RV_unter_h2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents Button_Fenstertyp_Auswahl As System.Windows.Forms.Button
    Friend WithEvents NUD_RV_h2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NUD_RV_h1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NUD_RV_unten As System.Windows.Forms.NumericUpDown
    Friend WithEvents NUD_RV_oben As System.Windows.Forms.NumericUpDown
    Friend WithEvents ChB_RV_h2 As System.Windows.Forms.CheckBox
    Friend WithEvents ChB_RV_unten As System.Windows.Forms.CheckBox
    Friend WithEvents ChB_RV_h1 As System.Windows.Forms.CheckBox
    Friend WithEvents ChB_RV_oben As System.Windows.Forms.CheckBox
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents NUD_a As System.Windows.Forms.NumericUpDown
    Friend WithEvents NUD_b2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NUD_h2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents NUD_h1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NUD_b1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents NUD_Fenstertyp As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Panel_h2 As System.Windows.Forms.Panel
    Friend WithEvents Panel_b2 As System.Windows.Forms.Panel
    Friend WithEvents PB_Bemassung As System.Windows.Forms.PictureBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel_Referenzfenster As System.Windows.Forms.Panel
    Friend WithEvents GB_R_Paneel As System.Windows.Forms.GroupBox
    Friend WithEvents NUD_P_Durchlasswiderstand As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents GB_R_Rahmen As System.Windows.Forms.GroupBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents CB_R_Rahmenwerkstoff As System.Windows.Forms.ComboBox
    Friend WithEvents NUD_R_Uf As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents GB_R_Verglasung As System.Windows.Forms.GroupBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents NUD_V_Psi As System.Windows.Forms.NumericUpDown
    Friend WithEvents NUD_V_g As System.Windows.Forms.NumericUpDown
    Friend WithEvents NUD_V_Ug As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Label_Erg_Teta_Ref As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label_Erg_Teta As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
End Class
