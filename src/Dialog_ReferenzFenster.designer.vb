<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Dialog_ReferenzFenster
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Dialog_ReferenzFenster))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.OK_Button = New System.Windows.Forms.Button
        Me.Cancel_Button = New System.Windows.Forms.Button
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label9 = New System.Windows.Forms.Label
        Me.Button_Speichern = New System.Windows.Forms.Button
        Me.ImageList_Buttons = New System.Windows.Forms.ImageList(Me.components)
        Me.Button_Loeschen = New System.Windows.Forms.Button
        Me.Button_Bearbeiten = New System.Windows.Forms.Button
        Me.Button_Neu = New System.Windows.Forms.Button
        Me.ListView_Fenstertyp = New System.Windows.Forms.ListView
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.TB_Bezeichnung = New System.Windows.Forms.TextBox
        Me.Panel_Eingabe = New System.Windows.Forms.Panel
        Me.Panel_Referenzfenster = New System.Windows.Forms.Panel
        Me.GB_Paneel = New System.Windows.Forms.GroupBox
        Me.NUD_P_Durchlasswiderstand = New System.Windows.Forms.NumericUpDown
        Me.Label11 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.CB_R_Rahmenwerkstoff = New System.Windows.Forms.ComboBox
        Me.NUD_R_Uf = New System.Windows.Forms.NumericUpDown
        Me.Label5 = New System.Windows.Forms.Label
        Me.GB_Verglasung = New System.Windows.Forms.GroupBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.NUD_V_Psi = New System.Windows.Forms.NumericUpDown
        Me.NUD_V_g = New System.Windows.Forms.NumericUpDown
        Me.NUD_V_Ug = New System.Windows.Forms.NumericUpDown
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel_Eingabe.SuspendLayout()
        Me.Panel_Referenzfenster.SuspendLayout()
        Me.GB_Paneel.SuspendLayout()
        CType(Me.NUD_P_Durchlasswiderstand, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.NUD_R_Uf, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GB_Verglasung.SuspendLayout()
        CType(Me.NUD_V_Psi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_V_g, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_V_Ug, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(676, 401)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(146, 29)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.Location = New System.Drawing.Point(3, 3)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(67, 23)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "OK"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(76, 3)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(67, 23)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "Abbrechen"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(125, 17)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(188, 18)
        Me.Label9.TabIndex = 10
        Me.Label9.Text = "Bezeichnung Fenstertyp"
        Me.ToolTip1.SetToolTip(Me.Label9, "nur informativ")
        '
        'Button_Speichern
        '
        Me.Button_Speichern.ImageKey = "Save.bmp"
        Me.Button_Speichern.ImageList = Me.ImageList_Buttons
        Me.Button_Speichern.Location = New System.Drawing.Point(75, 0)
        Me.Button_Speichern.Name = "Button_Speichern"
        Me.Button_Speichern.Size = New System.Drawing.Size(40, 42)
        Me.Button_Speichern.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.Button_Speichern, "Speichern")
        Me.Button_Speichern.UseVisualStyleBackColor = True
        '
        'ImageList_Buttons
        '
        Me.ImageList_Buttons.ImageStream = CType(resources.GetObject("ImageList_Buttons.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList_Buttons.TransparentColor = System.Drawing.Color.Magenta
        Me.ImageList_Buttons.Images.SetKeyName(0, "Eingabe.bmp")
        Me.ImageList_Buttons.Images.SetKeyName(1, "Auswertung.bmp")
        Me.ImageList_Buttons.Images.SetKeyName(2, "Export.bmp")
        Me.ImageList_Buttons.Images.SetKeyName(3, "Drucker_neu.bmp")
        Me.ImageList_Buttons.Images.SetKeyName(4, "Save.bmp")
        Me.ImageList_Buttons.Images.SetKeyName(5, "Edit.bmp")
        Me.ImageList_Buttons.Images.SetKeyName(6, "Delete.bmp")
        Me.ImageList_Buttons.Images.SetKeyName(7, "New.bmp")
        Me.ImageList_Buttons.Images.SetKeyName(8, "Trash.bmp")
        Me.ImageList_Buttons.Images.SetKeyName(9, "Filter_3.bmp")
        Me.ImageList_Buttons.Images.SetKeyName(10, "Lupe.bmp")
        '
        'Button_Loeschen
        '
        Me.Button_Loeschen.ImageKey = "Delete.bmp"
        Me.Button_Loeschen.ImageList = Me.ImageList_Buttons
        Me.Button_Loeschen.Location = New System.Drawing.Point(115, 0)
        Me.Button_Loeschen.Name = "Button_Loeschen"
        Me.Button_Loeschen.Size = New System.Drawing.Size(40, 42)
        Me.Button_Loeschen.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.Button_Loeschen, "Löschen")
        Me.Button_Loeschen.UseVisualStyleBackColor = True
        '
        'Button_Bearbeiten
        '
        Me.Button_Bearbeiten.ImageKey = "Edit.bmp"
        Me.Button_Bearbeiten.ImageList = Me.ImageList_Buttons
        Me.Button_Bearbeiten.Location = New System.Drawing.Point(37, 0)
        Me.Button_Bearbeiten.Name = "Button_Bearbeiten"
        Me.Button_Bearbeiten.Size = New System.Drawing.Size(38, 42)
        Me.Button_Bearbeiten.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.Button_Bearbeiten, "Bearbeiten")
        Me.Button_Bearbeiten.UseVisualStyleBackColor = True
        '
        'Button_Neu
        '
        Me.Button_Neu.ImageKey = "New.bmp"
        Me.Button_Neu.ImageList = Me.ImageList_Buttons
        Me.Button_Neu.Location = New System.Drawing.Point(0, 0)
        Me.Button_Neu.Name = "Button_Neu"
        Me.Button_Neu.Size = New System.Drawing.Size(37, 42)
        Me.Button_Neu.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.Button_Neu, "Neu")
        Me.Button_Neu.UseVisualStyleBackColor = True
        '
        'ListView_Fenstertyp
        '
        Me.ListView_Fenstertyp.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1})
        Me.ListView_Fenstertyp.FullRowSelect = True
        Me.ListView_Fenstertyp.GridLines = True
        Me.ListView_Fenstertyp.Location = New System.Drawing.Point(0, 46)
        Me.ListView_Fenstertyp.MultiSelect = False
        Me.ListView_Fenstertyp.Name = "ListView_Fenstertyp"
        Me.ListView_Fenstertyp.Size = New System.Drawing.Size(158, 343)
        Me.ListView_Fenstertyp.Sorting = System.Windows.Forms.SortOrder.Ascending
        Me.ListView_Fenstertyp.TabIndex = 7
        Me.ListView_Fenstertyp.UseCompatibleStateImageBehavior = False
        Me.ListView_Fenstertyp.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Referenzfenster-Typ"
        Me.ColumnHeader1.Width = 150
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Button_Speichern)
        Me.Panel1.Controls.Add(Me.Button_Loeschen)
        Me.Panel1.Controls.Add(Me.Button_Bearbeiten)
        Me.Panel1.Controls.Add(Me.Button_Neu)
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(155, 42)
        Me.Panel1.TabIndex = 8
        '
        'TB_Bezeichnung
        '
        Me.TB_Bezeichnung.Location = New System.Drawing.Point(319, 18)
        Me.TB_Bezeichnung.Name = "TB_Bezeichnung"
        Me.TB_Bezeichnung.Size = New System.Drawing.Size(147, 20)
        Me.TB_Bezeichnung.TabIndex = 9
        '
        'Panel_Eingabe
        '
        Me.Panel_Eingabe.Controls.Add(Me.Panel_Referenzfenster)
        Me.Panel_Eingabe.Location = New System.Drawing.Point(155, 0)
        Me.Panel_Eingabe.Name = "Panel_Eingabe"
        Me.Panel_Eingabe.Size = New System.Drawing.Size(655, 389)
        Me.Panel_Eingabe.TabIndex = 11
        '
        'Panel_Referenzfenster
        '
        Me.Panel_Referenzfenster.Controls.Add(Me.GB_Paneel)
        Me.Panel_Referenzfenster.Controls.Add(Me.Label9)
        Me.Panel_Referenzfenster.Controls.Add(Me.TB_Bezeichnung)
        Me.Panel_Referenzfenster.Controls.Add(Me.GroupBox2)
        Me.Panel_Referenzfenster.Controls.Add(Me.GB_Verglasung)
        Me.Panel_Referenzfenster.Location = New System.Drawing.Point(23, 49)
        Me.Panel_Referenzfenster.Name = "Panel_Referenzfenster"
        Me.Panel_Referenzfenster.Size = New System.Drawing.Size(609, 328)
        Me.Panel_Referenzfenster.TabIndex = 73
        '
        'GB_Paneel
        '
        Me.GB_Paneel.Controls.Add(Me.NUD_P_Durchlasswiderstand)
        Me.GB_Paneel.Controls.Add(Me.Label11)
        Me.GB_Paneel.Location = New System.Drawing.Point(42, 219)
        Me.GB_Paneel.Name = "GB_Paneel"
        Me.GB_Paneel.Size = New System.Drawing.Size(531, 36)
        Me.GB_Paneel.TabIndex = 164
        Me.GB_Paneel.TabStop = False
        Me.GB_Paneel.Text = "Paneel"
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
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.CB_R_Rahmenwerkstoff)
        Me.GroupBox2.Controls.Add(Me.NUD_R_Uf)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Location = New System.Drawing.Point(42, 69)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(531, 60)
        Me.GroupBox2.TabIndex = 165
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Rahmen"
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
        Me.Label8.Size = New System.Drawing.Size(90, 13)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "Rahmenwerkstoff"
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
        'GB_Verglasung
        '
        Me.GB_Verglasung.Controls.Add(Me.Label19)
        Me.GB_Verglasung.Controls.Add(Me.Label10)
        Me.GB_Verglasung.Controls.Add(Me.NUD_V_Psi)
        Me.GB_Verglasung.Controls.Add(Me.NUD_V_g)
        Me.GB_Verglasung.Controls.Add(Me.NUD_V_Ug)
        Me.GB_Verglasung.Controls.Add(Me.Label2)
        Me.GB_Verglasung.Controls.Add(Me.Label4)
        Me.GB_Verglasung.Location = New System.Drawing.Point(42, 131)
        Me.GB_Verglasung.Name = "GB_Verglasung"
        Me.GB_Verglasung.Size = New System.Drawing.Size(531, 82)
        Me.GB_Verglasung.TabIndex = 163
        Me.GB_Verglasung.TabStop = False
        Me.GB_Verglasung.Text = "Verglasung"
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
        Me.Label10.Text = "linearer Wärmedurchgangskoeffizient des Abstandhalters nach DIN EN ISO 10077 [W/(" & _
            "m K)]"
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
        'Dialog_ReferenzFenster
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(826, 432)
        Me.Controls.Add(Me.Panel_Eingabe)
        Me.Controls.Add(Me.ListView_Fenstertyp)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Dialog_ReferenzFenster"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Referenzfenster-Typen"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel_Eingabe.ResumeLayout(False)
        Me.Panel_Referenzfenster.ResumeLayout(False)
        Me.Panel_Referenzfenster.PerformLayout()
        Me.GB_Paneel.ResumeLayout(False)
        Me.GB_Paneel.PerformLayout()
        CType(Me.NUD_P_Durchlasswiderstand, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.NUD_R_Uf, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GB_Verglasung.ResumeLayout(False)
        Me.GB_Verglasung.PerformLayout()
        CType(Me.NUD_V_Psi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_V_g, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_V_Ug, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents ListView_Fenstertyp As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Button_Loeschen As System.Windows.Forms.Button
    Friend WithEvents Button_Bearbeiten As System.Windows.Forms.Button
    Friend WithEvents Button_Neu As System.Windows.Forms.Button
    Friend WithEvents TB_Bezeichnung As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Panel_Eingabe As System.Windows.Forms.Panel
    Friend WithEvents Button_Speichern As System.Windows.Forms.Button
    Friend WithEvents ImageList_Buttons As System.Windows.Forms.ImageList
    Friend WithEvents Panel_Referenzfenster As System.Windows.Forms.Panel
    Friend WithEvents GB_Paneel As System.Windows.Forms.GroupBox
    Friend WithEvents NUD_P_Durchlasswiderstand As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents CB_R_Rahmenwerkstoff As System.Windows.Forms.ComboBox
    Friend WithEvents NUD_R_Uf As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents GB_Verglasung As System.Windows.Forms.GroupBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents NUD_V_Psi As System.Windows.Forms.NumericUpDown
    Friend WithEvents NUD_V_g As System.Windows.Forms.NumericUpDown
    Friend WithEvents NUD_V_Ug As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
End Class
