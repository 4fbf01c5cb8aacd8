<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UserControl_03_Standort
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UserControl_03_Standort))
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Button_GK = New System.Windows.Forms.Button
        Me.Label6 = New System.Windows.Forms.Label
        Me.TB_Laengengrad = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.TB_Breitengrad = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.NUD_Rechtswert = New System.Windows.Forms.NumericUpDown
        Me.NUD_Hochwert = New System.Windows.Forms.NumericUpDown
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Button_INET = New System.Windows.Forms.Button
        Me.Label_INET_Strasse = New System.Windows.Forms.Label
        Me.Label_INET_Ort = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.CB_Radon = New System.Windows.Forms.ComboBox
        Me.CB_Menge_Schlagregen = New System.Windows.Forms.ComboBox
        Me.CB_Schlagregen = New System.Windows.Forms.ComboBox
        Me.TB_Windgeschwindigkeit = New System.Windows.Forms.TextBox
        Me.CB_Windlastzone = New System.Windows.Forms.ComboBox
        Me.CB_Testreferenzjahr = New System.Windows.Forms.ComboBox
        Me.CB_Klima = New System.Windows.Forms.ComboBox
        Me.CB_Bundesland = New System.Windows.Forms.ComboBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.TB_Hoehe = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.ChB_Fluglaerm = New System.Windows.Forms.CheckBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.TB_Jahressonnenstunden = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.TB_mtlTiefsttemperatur = New System.Windows.Forms.TextBox
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser
        Me.Button_Down = New System.Windows.Forms.Button
        Me.Button_Up = New System.Windows.Forms.Button
        Me.Button_right = New System.Windows.Forms.Button
        Me.Button_left = New System.Windows.Forms.Button
        Me.Button_Uebersicht = New System.Windows.Forms.Button
        Me.Panel_Karte = New System.Windows.Forms.Panel
        Me.PB_Karte_Teil = New System.Windows.Forms.PictureBox
        Me.PB_Karte = New System.Windows.Forms.PictureBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Panel_Ausstehend = New System.Windows.Forms.Panel
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Panel_GK = New System.Windows.Forms.Panel
        Me.Panel_Radon = New System.Windows.Forms.Panel
        Me.Panel3.SuspendLayout()
        CType(Me.NUD_Rechtswert, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_Hochwert, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel_Karte.SuspendLayout()
        CType(Me.PB_Karte_Teil, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_Karte, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_Ausstehend.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel_GK.SuspendLayout()
        Me.Panel_Radon.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Transparent
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.Button_GK)
        Me.Panel3.Controls.Add(Me.Label6)
        Me.Panel3.Controls.Add(Me.TB_Laengengrad)
        Me.Panel3.Controls.Add(Me.Label7)
        Me.Panel3.Controls.Add(Me.TB_Breitengrad)
        Me.Panel3.Location = New System.Drawing.Point(655, 61)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(166, 104)
        Me.Panel3.TabIndex = 164
        '
        'Button_GK
        '
        Me.Button_GK.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Button_GK.Dock = System.Windows.Forms.DockStyle.Top
        Me.Button_GK.Enabled = False
        Me.Button_GK.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.Button_GK.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Button_GK.Location = New System.Drawing.Point(0, 0)
        Me.Button_GK.Name = "Button_GK"
        Me.Button_GK.Size = New System.Drawing.Size(164, 31)
        Me.Button_GK.TabIndex = 153
        Me.Button_GK.Text = "GPS-Koordinaten"
        Me.Button_GK.UseVisualStyleBackColor = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.DimGray
        Me.Label6.Location = New System.Drawing.Point(1, 74)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(81, 16)
        Me.Label6.TabIndex = 166
        Me.Label6.Text = "Längengrad"
        '
        'TB_Laengengrad
        '
        Me.TB_Laengengrad.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_Laengengrad.Location = New System.Drawing.Point(82, 68)
        Me.TB_Laengengrad.Name = "TB_Laengengrad"
        Me.TB_Laengengrad.Size = New System.Drawing.Size(78, 26)
        Me.TB_Laengengrad.TabIndex = 165
        Me.ToolTip1.SetToolTip(Me.TB_Laengengrad, "Längen- und Breitengrad als Dezimale angeben (##,#####)")
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.DimGray
        Me.Label7.Location = New System.Drawing.Point(1, 42)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(78, 16)
        Me.Label7.TabIndex = 168
        Me.Label7.Text = "Breitengrad"
        '
        'TB_Breitengrad
        '
        Me.TB_Breitengrad.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_Breitengrad.Location = New System.Drawing.Point(82, 36)
        Me.TB_Breitengrad.Name = "TB_Breitengrad"
        Me.TB_Breitengrad.Size = New System.Drawing.Size(78, 26)
        Me.TB_Breitengrad.TabIndex = 167
        Me.ToolTip1.SetToolTip(Me.TB_Breitengrad, "Längen- und Breitengrad als Dezimale angeben (##,#####)")
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.Location = New System.Drawing.Point(3, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(64, 16)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Hochwert"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.DimGray
        Me.Label2.Location = New System.Drawing.Point(3, 32)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(74, 16)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Rechtswert"
        '
        'NUD_Rechtswert
        '
        Me.NUD_Rechtswert.BackColor = System.Drawing.Color.LightYellow
        Me.NUD_Rechtswert.Enabled = False
        Me.NUD_Rechtswert.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD_Rechtswert.Location = New System.Drawing.Point(82, 29)
        Me.NUD_Rechtswert.Maximum = New Decimal(New Integer() {10000000, 0, 0, 0})
        Me.NUD_Rechtswert.Name = "NUD_Rechtswert"
        Me.NUD_Rechtswert.Size = New System.Drawing.Size(124, 26)
        Me.NUD_Rechtswert.TabIndex = 3
        Me.NUD_Rechtswert.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NUD_Hochwert
        '
        Me.NUD_Hochwert.BackColor = System.Drawing.Color.LightYellow
        Me.NUD_Hochwert.Enabled = False
        Me.NUD_Hochwert.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD_Hochwert.Location = New System.Drawing.Point(82, 3)
        Me.NUD_Hochwert.Maximum = New Decimal(New Integer() {10000000, 0, 0, 0})
        Me.NUD_Hochwert.Name = "NUD_Hochwert"
        Me.NUD_Hochwert.Size = New System.Drawing.Size(123, 26)
        Me.NUD_Hochwert.TabIndex = 4
        Me.NUD_Hochwert.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Button_INET)
        Me.Panel2.Controls.Add(Me.Label_INET_Strasse)
        Me.Panel2.Controls.Add(Me.Label_INET_Ort)
        Me.Panel2.Location = New System.Drawing.Point(460, 61)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(194, 104)
        Me.Panel2.TabIndex = 163
        '
        'Button_INET
        '
        Me.Button_INET.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Button_INET.Dock = System.Windows.Forms.DockStyle.Top
        Me.Button_INET.Enabled = False
        Me.Button_INET.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.Button_INET.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Button_INET.Location = New System.Drawing.Point(0, 0)
        Me.Button_INET.Name = "Button_INET"
        Me.Button_INET.Size = New System.Drawing.Size(192, 31)
        Me.Button_INET.TabIndex = 116
        Me.Button_INET.Text = "Daten über WWW"
        Me.ToolTip1.SetToolTip(Me.Button_INET, "Standortdaten über Internet laden")
        Me.Button_INET.UseVisualStyleBackColor = False
        '
        'Label_INET_Strasse
        '
        Me.Label_INET_Strasse.AutoSize = True
        Me.Label_INET_Strasse.BackColor = System.Drawing.Color.AliceBlue
        Me.Label_INET_Strasse.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_INET_Strasse.ForeColor = System.Drawing.Color.DimGray
        Me.Label_INET_Strasse.Location = New System.Drawing.Point(5, 41)
        Me.Label_INET_Strasse.Name = "Label_INET_Strasse"
        Me.Label_INET_Strasse.Size = New System.Drawing.Size(156, 18)
        Me.Label_INET_Strasse.TabIndex = 146
        Me.Label_INET_Strasse.Text = "                                     "
        '
        'Label_INET_Ort
        '
        Me.Label_INET_Ort.AutoSize = True
        Me.Label_INET_Ort.BackColor = System.Drawing.Color.AliceBlue
        Me.Label_INET_Ort.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_INET_Ort.ForeColor = System.Drawing.Color.DimGray
        Me.Label_INET_Ort.Location = New System.Drawing.Point(5, 72)
        Me.Label_INET_Ort.Name = "Label_INET_Ort"
        Me.Label_INET_Ort.Size = New System.Drawing.Size(156, 18)
        Me.Label_INET_Ort.TabIndex = 147
        Me.Label_INET_Ort.Text = "                                     "
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.AliceBlue
        Me.Panel1.Controls.Add(Me.Panel_Radon)
        Me.Panel1.Controls.Add(Me.CB_Menge_Schlagregen)
        Me.Panel1.Controls.Add(Me.CB_Schlagregen)
        Me.Panel1.Controls.Add(Me.TB_Windgeschwindigkeit)
        Me.Panel1.Controls.Add(Me.CB_Windlastzone)
        Me.Panel1.Controls.Add(Me.CB_Testreferenzjahr)
        Me.Panel1.Controls.Add(Me.CB_Klima)
        Me.Panel1.Controls.Add(Me.CB_Bundesland)
        Me.Panel1.Controls.Add(Me.Label18)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.Label21)
        Me.Panel1.Controls.Add(Me.Label14)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.Label16)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.Label19)
        Me.Panel1.Controls.Add(Me.TB_Hoehe)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Location = New System.Drawing.Point(460, 251)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(360, 286)
        Me.Panel1.TabIndex = 162
        '
        'CB_Radon
        '
        Me.CB_Radon.BackColor = System.Drawing.Color.LightYellow
        Me.CB_Radon.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_Radon.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Radon.FormattingEnabled = True
        Me.CB_Radon.Items.AddRange(New Object() {"", "> 100", "40 - 100", "20 - 40", "< 20"})
        Me.CB_Radon.Location = New System.Drawing.Point(204, 2)
        Me.CB_Radon.Name = "CB_Radon"
        Me.CB_Radon.Size = New System.Drawing.Size(101, 24)
        Me.CB_Radon.TabIndex = 168
        '
        'CB_Menge_Schlagregen
        '
        Me.CB_Menge_Schlagregen.BackColor = System.Drawing.Color.LightYellow
        Me.CB_Menge_Schlagregen.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_Menge_Schlagregen.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Menge_Schlagregen.FormattingEnabled = True
        Me.CB_Menge_Schlagregen.Items.AddRange(New Object() {"", "< 600", "600 bis 800", "> 800"})
        Me.CB_Menge_Schlagregen.Location = New System.Drawing.Point(206, 223)
        Me.CB_Menge_Schlagregen.Name = "CB_Menge_Schlagregen"
        Me.CB_Menge_Schlagregen.Size = New System.Drawing.Size(101, 24)
        Me.CB_Menge_Schlagregen.TabIndex = 167
        '
        'CB_Schlagregen
        '
        Me.CB_Schlagregen.BackColor = System.Drawing.Color.LightYellow
        Me.CB_Schlagregen.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_Schlagregen.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Schlagregen.FormattingEnabled = True
        Me.CB_Schlagregen.Items.AddRange(New Object() {"", "I", "II", "III"})
        Me.CB_Schlagregen.Location = New System.Drawing.Point(258, 194)
        Me.CB_Schlagregen.Name = "CB_Schlagregen"
        Me.CB_Schlagregen.Size = New System.Drawing.Size(51, 24)
        Me.CB_Schlagregen.TabIndex = 166
        '
        'TB_Windgeschwindigkeit
        '
        Me.TB_Windgeschwindigkeit.BackColor = System.Drawing.Color.LightYellow
        Me.TB_Windgeschwindigkeit.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_Windgeschwindigkeit.Location = New System.Drawing.Point(206, 157)
        Me.TB_Windgeschwindigkeit.Name = "TB_Windgeschwindigkeit"
        Me.TB_Windgeschwindigkeit.Size = New System.Drawing.Size(101, 24)
        Me.TB_Windgeschwindigkeit.TabIndex = 165
        '
        'CB_Windlastzone
        '
        Me.CB_Windlastzone.BackColor = System.Drawing.Color.LightYellow
        Me.CB_Windlastzone.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_Windlastzone.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Windlastzone.FormattingEnabled = True
        Me.CB_Windlastzone.Items.AddRange(New Object() {"", "1", "2", "3", "4"})
        Me.CB_Windlastzone.Location = New System.Drawing.Point(206, 127)
        Me.CB_Windlastzone.Name = "CB_Windlastzone"
        Me.CB_Windlastzone.Size = New System.Drawing.Size(101, 24)
        Me.CB_Windlastzone.TabIndex = 164
        '
        'CB_Testreferenzjahr
        '
        Me.CB_Testreferenzjahr.BackColor = System.Drawing.Color.LightYellow
        Me.CB_Testreferenzjahr.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_Testreferenzjahr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Testreferenzjahr.FormattingEnabled = True
        Me.CB_Testreferenzjahr.Items.AddRange(New Object() {"", "1 - Bremerhaven", "2 - Rostock", "3 - Hamburg", "4 - Potsdam", "5 - Essen", "6 - Bad Marienberg", "7 - Kassel", "8 - Braunlage", "9 - Chemnitz", "10 - Hof", "11 - Fichtelberg", "12 - Mannheim", "13 - Passau", "14 - Stötten", "15 - Garmisch-Partenkirchen"})
        Me.CB_Testreferenzjahr.Location = New System.Drawing.Point(160, 67)
        Me.CB_Testreferenzjahr.Name = "CB_Testreferenzjahr"
        Me.CB_Testreferenzjahr.Size = New System.Drawing.Size(198, 24)
        Me.CB_Testreferenzjahr.TabIndex = 162
        '
        'CB_Klima
        '
        Me.CB_Klima.BackColor = System.Drawing.Color.LightYellow
        Me.CB_Klima.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_Klima.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Klima.FormattingEnabled = True
        Me.CB_Klima.Items.AddRange(New Object() {"", "A - sommerkühl", "B - gemäßigt", "C - sommerheiß"})
        Me.CB_Klima.Location = New System.Drawing.Point(160, 37)
        Me.CB_Klima.Name = "CB_Klima"
        Me.CB_Klima.Size = New System.Drawing.Size(198, 24)
        Me.CB_Klima.TabIndex = 161
        '
        'CB_Bundesland
        '
        Me.CB_Bundesland.BackColor = System.Drawing.Color.LightYellow
        Me.CB_Bundesland.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_Bundesland.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Bundesland.FormattingEnabled = True
        Me.CB_Bundesland.Items.AddRange(New Object() {"", "Schleswig-Holstein", "Hamburg", "Mecklenburg-Vorpommern", "Brandenburg", "Niedersachsen", "Sachsen-Anhalt", "Sachsen", "Thueringen", "Hessen", "Nordrhein-Westfalen", "Rheinland-Pfalz", "Saarland", "Baden-Württemberg", "Bayern", "Bremen", "Berlin"})
        Me.CB_Bundesland.Location = New System.Drawing.Point(160, 5)
        Me.CB_Bundesland.Name = "CB_Bundesland"
        Me.CB_Bundesland.Size = New System.Drawing.Size(198, 24)
        Me.CB_Bundesland.TabIndex = 160
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.SlateGray
        Me.Label18.Location = New System.Drawing.Point(309, 226)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(42, 16)
        Me.Label18.TabIndex = 157
        Me.Label18.Text = "mm/a"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.SlateGray
        Me.Label13.Location = New System.Drawing.Point(307, 162)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(30, 16)
        Me.Label13.TabIndex = 156
        Me.Label13.Text = "m/s"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label21.Location = New System.Drawing.Point(1, 226)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(176, 16)
        Me.Label21.TabIndex = 153
        Me.Label21.Text = "Jahresniederschlagsmenge"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.SlateGray
        Me.Label15.Location = New System.Drawing.Point(305, 5)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(51, 16)
        Me.Label15.TabIndex = 145
        Me.Label15.Text = "kBq/m³"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label14.Location = New System.Drawing.Point(1, 162)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(135, 16)
        Me.Label14.TabIndex = 150
        Me.Label14.Text = "Windgeschwindigkeit"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label5.Location = New System.Drawing.Point(1, 10)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(80, 16)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "Bundesland"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label9.Location = New System.Drawing.Point(1, 130)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(68, 16)
        Me.Label9.TabIndex = 1
        Me.Label9.Text = "Windzone"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label16.Location = New System.Drawing.Point(1, 70)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(162, 16)
        Me.Label16.TabIndex = 148
        Me.Label16.Text = "Test-Referenzjahr Region"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label11.Location = New System.Drawing.Point(1, 40)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(134, 16)
        Me.Label11.TabIndex = 1
        Me.Label11.Text = "Sommer-Klimaregion"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label12.Location = New System.Drawing.Point(1, 100)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(94, 16)
        Me.Label12.TabIndex = 1
        Me.Label12.Text = "Höhe über NN"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label19.Location = New System.Drawing.Point(1, 197)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(228, 16)
        Me.Label19.TabIndex = 16
        Me.Label19.Text = "Schlagregenbeanspruchungsgruppe"
        '
        'TB_Hoehe
        '
        Me.TB_Hoehe.BackColor = System.Drawing.Color.LightYellow
        Me.TB_Hoehe.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_Hoehe.Location = New System.Drawing.Point(206, 95)
        Me.TB_Hoehe.Name = "TB_Hoehe"
        Me.TB_Hoehe.Size = New System.Drawing.Size(101, 24)
        Me.TB_Hoehe.TabIndex = 22
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.SlateGray
        Me.Label10.Location = New System.Drawing.Point(307, 100)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(19, 16)
        Me.Label10.TabIndex = 23
        Me.Label10.Text = "m"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label20.Location = New System.Drawing.Point(2, 8)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(121, 16)
        Me.Label20.TabIndex = 17
        Me.Label20.Text = "Radon - Exposition"
        '
        'ChB_Fluglaerm
        '
        Me.ChB_Fluglaerm.AutoSize = True
        Me.ChB_Fluglaerm.BackColor = System.Drawing.Color.Transparent
        Me.ChB_Fluglaerm.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChB_Fluglaerm.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ChB_Fluglaerm.Location = New System.Drawing.Point(467, 556)
        Me.ChB_Fluglaerm.Name = "ChB_Fluglaerm"
        Me.ChB_Fluglaerm.Size = New System.Drawing.Size(180, 20)
        Me.ChB_Fluglaerm.TabIndex = 33
        Me.ChB_Fluglaerm.Text = "Fluglärmzone in der Nähe"
        Me.ChB_Fluglaerm.UseVisualStyleBackColor = False
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.SlateGray
        Me.Label23.Location = New System.Drawing.Point(301, 33)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(15, 16)
        Me.Label23.TabIndex = 27
        Me.Label23.Text = "h"
        '
        'TB_Jahressonnenstunden
        '
        Me.TB_Jahressonnenstunden.BackColor = System.Drawing.Color.LightYellow
        Me.TB_Jahressonnenstunden.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_Jahressonnenstunden.Location = New System.Drawing.Point(157, 28)
        Me.TB_Jahressonnenstunden.Name = "TB_Jahressonnenstunden"
        Me.TB_Jahressonnenstunden.Size = New System.Drawing.Size(118, 24)
        Me.TB_Jahressonnenstunden.TabIndex = 26
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label17.Location = New System.Drawing.Point(2, 33)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(145, 16)
        Me.Label17.TabIndex = 14
        Me.Label17.Text = "Jahres Sonnenstunden"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label8.Location = New System.Drawing.Point(3, 5)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(148, 16)
        Me.Label8.TabIndex = 1
        Me.Label8.Text = "Norm-Außentemperatur"
        '
        'TB_mtlTiefsttemperatur
        '
        Me.TB_mtlTiefsttemperatur.BackColor = System.Drawing.Color.LightYellow
        Me.TB_mtlTiefsttemperatur.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_mtlTiefsttemperatur.Location = New System.Drawing.Point(157, 5)
        Me.TB_mtlTiefsttemperatur.Name = "TB_mtlTiefsttemperatur"
        Me.TB_mtlTiefsttemperatur.Size = New System.Drawing.Size(198, 24)
        Me.TB_mtlTiefsttemperatur.TabIndex = 25
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Location = New System.Drawing.Point(470, 260)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Size = New System.Drawing.Size(332, 266)
        Me.WebBrowser1.TabIndex = 161
        Me.WebBrowser1.Url = New System.Uri("http://www.gpsies.com/coordinate.do", System.UriKind.Absolute)
        Me.WebBrowser1.Visible = False
        '
        'Button_Down
        '
        Me.Button_Down.BackColor = System.Drawing.Color.Transparent
        Me.Button_Down.BackgroundImage = CType(resources.GetObject("Button_Down.BackgroundImage"), System.Drawing.Image)
        Me.Button_Down.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button_Down.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Down.ImageKey = "DownArrow2.bmp"
        Me.Button_Down.Location = New System.Drawing.Point(230, 631)
        Me.Button_Down.Name = "Button_Down"
        Me.Button_Down.Size = New System.Drawing.Size(35, 35)
        Me.Button_Down.TabIndex = 160
        Me.Button_Down.UseVisualStyleBackColor = False
        '
        'Button_Up
        '
        Me.Button_Up.BackColor = System.Drawing.Color.Transparent
        Me.Button_Up.BackgroundImage = CType(resources.GetObject("Button_Up.BackgroundImage"), System.Drawing.Image)
        Me.Button_Up.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button_Up.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Up.ImageKey = "(Keine)"
        Me.Button_Up.Location = New System.Drawing.Point(227, 57)
        Me.Button_Up.Name = "Button_Up"
        Me.Button_Up.Size = New System.Drawing.Size(35, 35)
        Me.Button_Up.TabIndex = 159
        Me.Button_Up.UseVisualStyleBackColor = False
        '
        'Button_right
        '
        Me.Button_right.BackColor = System.Drawing.Color.Transparent
        Me.Button_right.BackgroundImage = CType(resources.GetObject("Button_right.BackgroundImage"), System.Drawing.Image)
        Me.Button_right.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button_right.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_right.ImageIndex = 2
        Me.Button_right.Location = New System.Drawing.Point(456, 212)
        Me.Button_right.Name = "Button_right"
        Me.Button_right.Size = New System.Drawing.Size(35, 35)
        Me.Button_right.TabIndex = 158
        Me.Button_right.UseVisualStyleBackColor = False
        '
        'Button_left
        '
        Me.Button_left.BackColor = System.Drawing.Color.Transparent
        Me.Button_left.BackgroundImage = CType(resources.GetObject("Button_left.BackgroundImage"), System.Drawing.Image)
        Me.Button_left.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button_left.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_left.ImageKey = "LeftArrow2.bmp"
        Me.Button_left.Location = New System.Drawing.Point(3, 212)
        Me.Button_left.Name = "Button_left"
        Me.Button_left.Size = New System.Drawing.Size(35, 35)
        Me.Button_left.TabIndex = 157
        Me.Button_left.UseVisualStyleBackColor = False
        '
        'Button_Uebersicht
        '
        Me.Button_Uebersicht.BackgroundImage = CType(resources.GetObject("Button_Uebersicht.BackgroundImage"), System.Drawing.Image)
        Me.Button_Uebersicht.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button_Uebersicht.Location = New System.Drawing.Point(1, 92)
        Me.Button_Uebersicht.Name = "Button_Uebersicht"
        Me.Button_Uebersicht.Size = New System.Drawing.Size(37, 49)
        Me.Button_Uebersicht.TabIndex = 155
        Me.Button_Uebersicht.UseVisualStyleBackColor = True
        '
        'Panel_Karte
        '
        Me.Panel_Karte.BackColor = System.Drawing.Color.Transparent
        Me.Panel_Karte.Controls.Add(Me.PB_Karte_Teil)
        Me.Panel_Karte.Controls.Add(Me.PB_Karte)
        Me.Panel_Karte.Location = New System.Drawing.Point(38, 92)
        Me.Panel_Karte.Name = "Panel_Karte"
        Me.Panel_Karte.Size = New System.Drawing.Size(418, 539)
        Me.Panel_Karte.TabIndex = 156
        '
        'PB_Karte_Teil
        '
        Me.PB_Karte_Teil.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB_Karte_Teil.Image = My.Resources.Resources._00_referenzkarte_deutschland_12_5proz_lin
        Me.PB_Karte_Teil.Location = New System.Drawing.Point(20, 20)
        Me.PB_Karte_Teil.Name = "PB_Karte_Teil"
        Me.PB_Karte_Teil.Size = New System.Drawing.Size(378, 499)
        Me.PB_Karte_Teil.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PB_Karte_Teil.TabIndex = 10
        Me.PB_Karte_Teil.TabStop = False
        '
        'PB_Karte
        '
        Me.PB_Karte.BackColor = System.Drawing.Color.Transparent
        Me.PB_Karte.Location = New System.Drawing.Point(0, 0)
        Me.PB_Karte.Name = "PB_Karte"
        Me.PB_Karte.Size = New System.Drawing.Size(418, 539)
        Me.PB_Karte.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PB_Karte.TabIndex = 11
        Me.PB_Karte.TabStop = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.Label4.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label4.Location = New System.Drawing.Point(17, 66)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(158, 20)
        Me.Label4.TabIndex = 154
        Me.Label4.Text = "Grafische Eingabe"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(16, 13)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(379, 29)
        Me.Label3.TabIndex = 153
        Me.Label3.Text = "STANDORT EIGENSCHAFTEN"
        '
        'Panel_Ausstehend
        '
        Me.Panel_Ausstehend.Controls.Add(Me.Label8)
        Me.Panel_Ausstehend.Controls.Add(Me.TB_mtlTiefsttemperatur)
        Me.Panel_Ausstehend.Controls.Add(Me.Label17)
        Me.Panel_Ausstehend.Controls.Add(Me.TB_Jahressonnenstunden)
        Me.Panel_Ausstehend.Controls.Add(Me.Label23)
        Me.Panel_Ausstehend.Location = New System.Drawing.Point(460, 591)
        Me.Panel_Ausstehend.Name = "Panel_Ausstehend"
        Me.Panel_Ausstehend.Size = New System.Drawing.Size(360, 60)
        Me.Panel_Ausstehend.TabIndex = 156
        '
        'Panel4
        '
        Me.Panel4.BackgroundImage = CType(resources.GetObject("Panel4.BackgroundImage"), System.Drawing.Image)
        Me.Panel4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel4.Controls.Add(Me.Panel_GK)
        Me.Panel4.Controls.Add(Me.Label3)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel4.Location = New System.Drawing.Point(0, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(822, 58)
        Me.Panel4.TabIndex = 344
        '
        'Panel_GK
        '
        Me.Panel_GK.Controls.Add(Me.Label1)
        Me.Panel_GK.Controls.Add(Me.NUD_Rechtswert)
        Me.Panel_GK.Controls.Add(Me.Label2)
        Me.Panel_GK.Controls.Add(Me.NUD_Hochwert)
        Me.Panel_GK.Location = New System.Drawing.Point(587, 0)
        Me.Panel_GK.Name = "Panel_GK"
        Me.Panel_GK.Size = New System.Drawing.Size(211, 56)
        Me.Panel_GK.TabIndex = 162
        '
        'Panel_Radon
        '
        Me.Panel_Radon.Controls.Add(Me.Label20)
        Me.Panel_Radon.Controls.Add(Me.CB_Radon)
        Me.Panel_Radon.Controls.Add(Me.Label15)
        Me.Panel_Radon.Location = New System.Drawing.Point(1, 251)
        Me.Panel_Radon.Name = "Panel_Radon"
        Me.Panel_Radon.Size = New System.Drawing.Size(356, 27)
        Me.Panel_Radon.TabIndex = 169
        Me.Panel_Radon.Visible = False
        '
        'UserControl_03_Standort
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Window
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel_Ausstehend)
        Me.Controls.Add(Me.WebBrowser1)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.ChB_Fluglaerm)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Button_Down)
        Me.Controls.Add(Me.Button_Up)
        Me.Controls.Add(Me.Button_right)
        Me.Controls.Add(Me.Button_left)
        Me.Controls.Add(Me.Button_Uebersicht)
        Me.Controls.Add(Me.Panel_Karte)
        Me.Controls.Add(Me.Label4)
        Me.Name = "UserControl_03_Standort"
        Me.Size = New System.Drawing.Size(822, 666)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.NUD_Rechtswert, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Hochwert, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel_Karte.ResumeLayout(False)
        CType(Me.PB_Karte_Teil, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_Karte, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_Ausstehend.ResumeLayout(False)
        Me.Panel_Ausstehend.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel_GK.ResumeLayout(False)
        Me.Panel_GK.PerformLayout()
        Me.Panel_Radon.ResumeLayout(False)
        Me.Panel_Radon.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Button_GK As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents NUD_Rechtswert As System.Windows.Forms.NumericUpDown
    Friend WithEvents NUD_Hochwert As System.Windows.Forms.NumericUpDown
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Button_INET As System.Windows.Forms.Button
    Friend WithEvents Label_INET_Strasse As System.Windows.Forms.Label
    Friend WithEvents Label_INET_Ort As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents TB_Jahressonnenstunden As System.Windows.Forms.TextBox
    Friend WithEvents ChB_Fluglaerm As System.Windows.Forms.CheckBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents TB_Hoehe As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents TB_mtlTiefsttemperatur As System.Windows.Forms.TextBox
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents Button_Down As System.Windows.Forms.Button
    Friend WithEvents Button_Up As System.Windows.Forms.Button
    Friend WithEvents Button_right As System.Windows.Forms.Button
    Friend WithEvents Button_left As System.Windows.Forms.Button
    Friend WithEvents Button_Uebersicht As System.Windows.Forms.Button
    Friend WithEvents Panel_Karte As System.Windows.Forms.Panel
    Friend WithEvents PB_Karte_Teil As System.Windows.Forms.PictureBox
    Friend WithEvents PB_Karte As System.Windows.Forms.PictureBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TB_Laengengrad As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TB_Breitengrad As System.Windows.Forms.TextBox
    Friend WithEvents Panel_Ausstehend As System.Windows.Forms.Panel
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel_GK As System.Windows.Forms.Panel
    Friend WithEvents CB_Bundesland As System.Windows.Forms.ComboBox
    Friend WithEvents CB_Klima As System.Windows.Forms.ComboBox
    Friend WithEvents CB_Testreferenzjahr As System.Windows.Forms.ComboBox
    Friend WithEvents CB_Windlastzone As System.Windows.Forms.ComboBox
    Friend WithEvents TB_Windgeschwindigkeit As System.Windows.Forms.TextBox
    Friend WithEvents CB_Schlagregen As System.Windows.Forms.ComboBox
    Friend WithEvents CB_Menge_Schlagregen As System.Windows.Forms.ComboBox
    Friend WithEvents CB_Radon As System.Windows.Forms.ComboBox
    Friend WithEvents Panel_Radon As System.Windows.Forms.Panel

End Class
