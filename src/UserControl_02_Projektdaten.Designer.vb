<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UserControl_02_Projektdaten
    Inherits System.Windows.Forms.UserControl

    'UserControl überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.CB_Obj_Anrede = New System.Windows.Forms.ComboBox
        Me.CB_Obj_Titel = New System.Windows.Forms.ComboBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.TB_Obj_Nutzer = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.TB_Obj_Strasse = New System.Windows.Forms.TextBox
        Me.TB_Obj_Nr = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.TB_Obj_PLZ = New System.Windows.Forms.TextBox
        Me.TB_Obj_Ort = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.TB_Obj_Wohneinheit = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.TB_Obj_Email = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.TB_Obj_Telefon = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.CB_AG_Anrede = New System.Windows.Forms.ComboBox
        Me.CB_AG_Titel = New System.Windows.Forms.ComboBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.TB_AG_Auftraggeber = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.TB_AG_Strasse = New System.Windows.Forms.TextBox
        Me.TB_AG_Nr = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.TB_AG_PLZ = New System.Windows.Forms.TextBox
        Me.TB_AG_Ort = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.TB_AG_Land = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.TB_AG_Email = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.TB_AG_Telefon = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.TB_FeC_Firma = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.TB_FeC_Name = New System.Windows.Forms.TextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.TB_FeC_Strasse = New System.Windows.Forms.TextBox
        Me.TB_FeC_Nr = New System.Windows.Forms.TextBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.TB_FeC_PLZ = New System.Windows.Forms.TextBox
        Me.TB_FeC_Ort = New System.Windows.Forms.TextBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.TB_FeC_Land = New System.Windows.Forms.TextBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.TB_FeC_Email = New System.Windows.Forms.TextBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.TB_FeC_Telefon = New System.Windows.Forms.TextBox
        Me.Panel8.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel8
        '
        Me.Panel8.Controls.Add(Me.Label1)
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel8.Location = New System.Drawing.Point(0, 0)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(839, 58)
        Me.Panel8.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(16, 13)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(224, 29)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "PROJEKTDATEN"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(14, 70)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(142, 20)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Objekt / Nutzer"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(14, 103)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(133, 20)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Anrede / Titel"
        '
        'CB_Obj_Anrede
        '
        Me.CB_Obj_Anrede.BackColor = System.Drawing.Color.LightYellow
        Me.CB_Obj_Anrede.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_Obj_Anrede.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Obj_Anrede.FormattingEnabled = True
        Me.CB_Obj_Anrede.Items.AddRange(New Object() {"", "Herr", "Frau", "Firma"})
        Me.CB_Obj_Anrede.Location = New System.Drawing.Point(134, 100)
        Me.CB_Obj_Anrede.Name = "CB_Obj_Anrede"
        Me.CB_Obj_Anrede.Size = New System.Drawing.Size(135, 28)
        Me.CB_Obj_Anrede.TabIndex = 3
        '
        'CB_Obj_Titel
        '
        Me.CB_Obj_Titel.BackColor = System.Drawing.Color.LightYellow
        Me.CB_Obj_Titel.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_Obj_Titel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Obj_Titel.FormattingEnabled = True
        Me.CB_Obj_Titel.Items.AddRange(New Object() {"", "Dr.", "Prof.", "Prof. Dr."})
        Me.CB_Obj_Titel.Location = New System.Drawing.Point(279, 100)
        Me.CB_Obj_Titel.Name = "CB_Obj_Titel"
        Me.CB_Obj_Titel.Size = New System.Drawing.Size(135, 28)
        Me.CB_Obj_Titel.TabIndex = 4
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(14, 135)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(38, 20)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "Name"
        '
        'TB_Obj_Nutzer
        '
        Me.TB_Obj_Nutzer.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_Obj_Nutzer.Location = New System.Drawing.Point(134, 132)
        Me.TB_Obj_Nutzer.Name = "TB_Obj_Nutzer"
        Me.TB_Obj_Nutzer.Size = New System.Drawing.Size(280, 26)
        Me.TB_Obj_Nutzer.TabIndex = 6
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(14, 167)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(114, 20)
        Me.Label5.TabIndex = 7
        Me.Label5.Text = "Straße / Nr."
        '
        'TB_Obj_Strasse
        '
        Me.TB_Obj_Strasse.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_Obj_Strasse.Location = New System.Drawing.Point(134, 164)
        Me.TB_Obj_Strasse.Name = "TB_Obj_Strasse"
        Me.TB_Obj_Strasse.Size = New System.Drawing.Size(210, 26)
        Me.TB_Obj_Strasse.TabIndex = 8
        '
        'TB_Obj_Nr
        '
        Me.TB_Obj_Nr.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_Obj_Nr.Location = New System.Drawing.Point(354, 164)
        Me.TB_Obj_Nr.Name = "TB_Obj_Nr"
        Me.TB_Obj_Nr.Size = New System.Drawing.Size(60, 26)
        Me.TB_Obj_Nr.TabIndex = 9
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(14, 199)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(85, 20)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "PLZ / Ort"
        '
        'TB_Obj_PLZ
        '
        Me.TB_Obj_PLZ.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_Obj_PLZ.Location = New System.Drawing.Point(134, 196)
        Me.TB_Obj_PLZ.Name = "TB_Obj_PLZ"
        Me.TB_Obj_PLZ.Size = New System.Drawing.Size(70, 26)
        Me.TB_Obj_PLZ.TabIndex = 11
        '
        'TB_Obj_Ort
        '
        Me.TB_Obj_Ort.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_Obj_Ort.Location = New System.Drawing.Point(214, 196)
        Me.TB_Obj_Ort.Name = "TB_Obj_Ort"
        Me.TB_Obj_Ort.Size = New System.Drawing.Size(200, 26)
        Me.TB_Obj_Ort.TabIndex = 12
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(14, 231)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(104, 20)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "Wohneinheit"
        '
        'TB_Obj_Wohneinheit
        '
        Me.TB_Obj_Wohneinheit.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_Obj_Wohneinheit.Location = New System.Drawing.Point(134, 228)
        Me.TB_Obj_Wohneinheit.Name = "TB_Obj_Wohneinheit"
        Me.TB_Obj_Wohneinheit.Size = New System.Drawing.Size(280, 26)
        Me.TB_Obj_Wohneinheit.TabIndex = 14
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(14, 263)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(57, 20)
        Me.Label8.TabIndex = 15
        Me.Label8.Text = "E-Mail"
        '
        'TB_Obj_Email
        '
        Me.TB_Obj_Email.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_Obj_Email.Location = New System.Drawing.Point(134, 260)
        Me.TB_Obj_Email.Name = "TB_Obj_Email"
        Me.TB_Obj_Email.Size = New System.Drawing.Size(280, 26)
        Me.TB_Obj_Email.TabIndex = 16
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(14, 295)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(66, 20)
        Me.Label9.TabIndex = 17
        Me.Label9.Text = "Telefon"
        '
        'TB_Obj_Telefon
        '
        Me.TB_Obj_Telefon.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_Obj_Telefon.Location = New System.Drawing.Point(134, 292)
        Me.TB_Obj_Telefon.Name = "TB_Obj_Telefon"
        Me.TB_Obj_Telefon.Size = New System.Drawing.Size(280, 26)
        Me.TB_Obj_Telefon.TabIndex = 18
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(424, 70)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(114, 20)
        Me.Label10.TabIndex = 19
        Me.Label10.Text = "Auftraggeber"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(424, 103)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(133, 20)
        Me.Label11.TabIndex = 20
        Me.Label11.Text = "Anrede / Titel"
        '
        'CB_AG_Anrede
        '
        Me.CB_AG_Anrede.BackColor = System.Drawing.Color.LightYellow
        Me.CB_AG_Anrede.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_AG_Anrede.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_AG_Anrede.FormattingEnabled = True
        Me.CB_AG_Anrede.Items.AddRange(New Object() {"", "Herr", "Frau", "Firma"})
        Me.CB_AG_Anrede.Location = New System.Drawing.Point(544, 100)
        Me.CB_AG_Anrede.Name = "CB_AG_Anrede"
        Me.CB_AG_Anrede.Size = New System.Drawing.Size(135, 28)
        Me.CB_AG_Anrede.TabIndex = 21
        '
        'CB_AG_Titel
        '
        Me.CB_AG_Titel.BackColor = System.Drawing.Color.LightYellow
        Me.CB_AG_Titel.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_AG_Titel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_AG_Titel.FormattingEnabled = True
        Me.CB_AG_Titel.Items.AddRange(New Object() {"", "Dr.", "Prof.", "Prof. Dr."})
        Me.CB_AG_Titel.Location = New System.Drawing.Point(689, 100)
        Me.CB_AG_Titel.Name = "CB_AG_Titel"
        Me.CB_AG_Titel.Size = New System.Drawing.Size(135, 28)
        Me.CB_AG_Titel.TabIndex = 22
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Location = New System.Drawing.Point(424, 135)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(114, 20)
        Me.Label12.TabIndex = 23
        Me.Label12.Text = "Name / Firma"
        '
        'TB_AG_Auftraggeber
        '
        Me.TB_AG_Auftraggeber.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_AG_Auftraggeber.Location = New System.Drawing.Point(544, 132)
        Me.TB_AG_Auftraggeber.Name = "TB_AG_Auftraggeber"
        Me.TB_AG_Auftraggeber.Size = New System.Drawing.Size(280, 26)
        Me.TB_AG_Auftraggeber.TabIndex = 24
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.Location = New System.Drawing.Point(424, 167)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(114, 20)
        Me.Label13.TabIndex = 25
        Me.Label13.Text = "Straße / Nr."
        '
        'TB_AG_Strasse
        '
        Me.TB_AG_Strasse.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_AG_Strasse.Location = New System.Drawing.Point(544, 164)
        Me.TB_AG_Strasse.Name = "TB_AG_Strasse"
        Me.TB_AG_Strasse.Size = New System.Drawing.Size(210, 26)
        Me.TB_AG_Strasse.TabIndex = 26
        '
        'TB_AG_Nr
        '
        Me.TB_AG_Nr.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_AG_Nr.Location = New System.Drawing.Point(764, 164)
        Me.TB_AG_Nr.Name = "TB_AG_Nr"
        Me.TB_AG_Nr.Size = New System.Drawing.Size(60, 26)
        Me.TB_AG_Nr.TabIndex = 27
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.Location = New System.Drawing.Point(424, 199)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(85, 20)
        Me.Label14.TabIndex = 28
        Me.Label14.Text = "PLZ / Ort"
        '
        'TB_AG_PLZ
        '
        Me.TB_AG_PLZ.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_AG_PLZ.Location = New System.Drawing.Point(544, 196)
        Me.TB_AG_PLZ.Name = "TB_AG_PLZ"
        Me.TB_AG_PLZ.Size = New System.Drawing.Size(70, 26)
        Me.TB_AG_PLZ.TabIndex = 29
        '
        'TB_AG_Ort
        '
        Me.TB_AG_Ort.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_AG_Ort.Location = New System.Drawing.Point(624, 196)
        Me.TB_AG_Ort.Name = "TB_AG_Ort"
        Me.TB_AG_Ort.Size = New System.Drawing.Size(200, 26)
        Me.TB_AG_Ort.TabIndex = 30
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.Location = New System.Drawing.Point(424, 231)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(38, 20)
        Me.Label15.TabIndex = 31
        Me.Label15.Text = "Land"
        '
        'TB_AG_Land
        '
        Me.TB_AG_Land.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_AG_Land.Location = New System.Drawing.Point(544, 228)
        Me.TB_AG_Land.Name = "TB_AG_Land"
        Me.TB_AG_Land.Size = New System.Drawing.Size(280, 26)
        Me.TB_AG_Land.TabIndex = 32
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label16.Location = New System.Drawing.Point(424, 263)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(57, 20)
        Me.Label16.TabIndex = 33
        Me.Label16.Text = "E-Mail"
        '
        'TB_AG_Email
        '
        Me.TB_AG_Email.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_AG_Email.Location = New System.Drawing.Point(544, 260)
        Me.TB_AG_Email.Name = "TB_AG_Email"
        Me.TB_AG_Email.Size = New System.Drawing.Size(280, 26)
        Me.TB_AG_Email.TabIndex = 34
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label17.Location = New System.Drawing.Point(424, 295)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(66, 20)
        Me.Label17.TabIndex = 35
        Me.Label17.Text = "Telefon"
        '
        'TB_AG_Telefon
        '
        Me.TB_AG_Telefon.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_AG_Telefon.Location = New System.Drawing.Point(544, 292)
        Me.TB_AG_Telefon.Name = "TB_AG_Telefon"
        Me.TB_AG_Telefon.Size = New System.Drawing.Size(280, 26)
        Me.TB_AG_Telefon.TabIndex = 36
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label18.Location = New System.Drawing.Point(14, 345)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(123, 20)
        Me.Label18.TabIndex = 37
        Me.Label18.Text = "Objektberater"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label19.Location = New System.Drawing.Point(14, 378)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(47, 20)
        Me.Label19.TabIndex = 38
        Me.Label19.Text = "Firma"
        '
        'TB_FeC_Firma
        '
        Me.TB_FeC_Firma.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_FeC_Firma.Location = New System.Drawing.Point(134, 375)
        Me.TB_FeC_Firma.Name = "TB_FeC_Firma"
        Me.TB_FeC_Firma.Size = New System.Drawing.Size(280, 26)
        Me.TB_FeC_Firma.TabIndex = 39
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label20.Location = New System.Drawing.Point(14, 410)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(38, 20)
        Me.Label20.TabIndex = 40
        Me.Label20.Text = "Name"
        '
        'TB_FeC_Name
        '
        Me.TB_FeC_Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_FeC_Name.Location = New System.Drawing.Point(134, 407)
        Me.TB_FeC_Name.Name = "TB_FeC_Name"
        Me.TB_FeC_Name.Size = New System.Drawing.Size(280, 26)
        Me.TB_FeC_Name.TabIndex = 41
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label21.Location = New System.Drawing.Point(14, 442)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(114, 20)
        Me.Label21.TabIndex = 42
        Me.Label21.Text = "Straße / Nr."
        '
        'TB_FeC_Strasse
        '
        Me.TB_FeC_Strasse.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_FeC_Strasse.Location = New System.Drawing.Point(134, 439)
        Me.TB_FeC_Strasse.Name = "TB_FeC_Strasse"
        Me.TB_FeC_Strasse.Size = New System.Drawing.Size(210, 26)
        Me.TB_FeC_Strasse.TabIndex = 43
        '
        'TB_FeC_Nr
        '
        Me.TB_FeC_Nr.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_FeC_Nr.Location = New System.Drawing.Point(354, 439)
        Me.TB_FeC_Nr.Name = "TB_FeC_Nr"
        Me.TB_FeC_Nr.Size = New System.Drawing.Size(60, 26)
        Me.TB_FeC_Nr.TabIndex = 44
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label22.Location = New System.Drawing.Point(14, 474)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(85, 20)
        Me.Label22.TabIndex = 45
        Me.Label22.Text = "PLZ / Ort"
        '
        'TB_FeC_PLZ
        '
        Me.TB_FeC_PLZ.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_FeC_PLZ.Location = New System.Drawing.Point(134, 471)
        Me.TB_FeC_PLZ.Name = "TB_FeC_PLZ"
        Me.TB_FeC_PLZ.Size = New System.Drawing.Size(70, 26)
        Me.TB_FeC_PLZ.TabIndex = 46
        '
        'TB_FeC_Ort
        '
        Me.TB_FeC_Ort.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_FeC_Ort.Location = New System.Drawing.Point(214, 471)
        Me.TB_FeC_Ort.Name = "TB_FeC_Ort"
        Me.TB_FeC_Ort.Size = New System.Drawing.Size(200, 26)
        Me.TB_FeC_Ort.TabIndex = 47
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label23.Location = New System.Drawing.Point(14, 506)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(38, 20)
        Me.Label23.TabIndex = 48
        Me.Label23.Text = "Land"
        '
        'TB_FeC_Land
        '
        Me.TB_FeC_Land.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_FeC_Land.Location = New System.Drawing.Point(134, 503)
        Me.TB_FeC_Land.Name = "TB_FeC_Land"
        Me.TB_FeC_Land.Size = New System.Drawing.Size(280, 26)
        Me.TB_FeC_Land.TabIndex = 49
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label24.Location = New System.Drawing.Point(424, 378)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(57, 20)
        Me.Label24.TabIndex = 50
        Me.Label24.Text = "E-Mail"
        '
        'TB_FeC_Email
        '
        Me.TB_FeC_Email.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_FeC_Email.Location = New System.Drawing.Point(544, 375)
        Me.TB_FeC_Email.Name = "TB_FeC_Email"
        Me.TB_FeC_Email.Size = New System.Drawing.Size(280, 26)
        Me.TB_FeC_Email.TabIndex = 51
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label25.Location = New System.Drawing.Point(424, 410)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(66, 20)
        Me.Label25.TabIndex = 52
        Me.Label25.Text = "Telefon"
        '
        'TB_FeC_Telefon
        '
        Me.TB_FeC_Telefon.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_FeC_Telefon.Location = New System.Drawing.Point(544, 407)
        Me.TB_FeC_Telefon.Name = "TB_FeC_Telefon"
        Me.TB_FeC_Telefon.Size = New System.Drawing.Size(280, 26)
        Me.TB_FeC_Telefon.TabIndex = 53
        '
        'UserControl_02_Projektdaten
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Window
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.TB_FeC_Telefon)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.TB_FeC_Email)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.TB_FeC_Land)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.TB_FeC_Ort)
        Me.Controls.Add(Me.TB_FeC_PLZ)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.TB_FeC_Nr)
        Me.Controls.Add(Me.TB_FeC_Strasse)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.TB_FeC_Name)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.TB_FeC_Firma)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.TB_AG_Telefon)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.TB_AG_Email)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.TB_AG_Land)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.TB_AG_Ort)
        Me.Controls.Add(Me.TB_AG_PLZ)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.TB_AG_Nr)
        Me.Controls.Add(Me.TB_AG_Strasse)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.TB_AG_Auftraggeber)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.CB_AG_Titel)
        Me.Controls.Add(Me.CB_AG_Anrede)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.TB_Obj_Telefon)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.TB_Obj_Email)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.TB_Obj_Wohneinheit)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.TB_Obj_Ort)
        Me.Controls.Add(Me.TB_Obj_PLZ)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.TB_Obj_Nr)
        Me.Controls.Add(Me.TB_Obj_Strasse)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TB_Obj_Nutzer)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.CB_Obj_Titel)
        Me.Controls.Add(Me.CB_Obj_Anrede)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Panel8)
        Me.Name = "UserControl_02_Projektdaten"
        Me.Size = New System.Drawing.Size(839, 586)
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents CB_Obj_Anrede As System.Windows.Forms.ComboBox
    Friend WithEvents CB_Obj_Titel As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TB_Obj_Nutzer As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TB_Obj_Strasse As System.Windows.Forms.TextBox
    Friend WithEvents TB_Obj_Nr As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TB_Obj_PLZ As System.Windows.Forms.TextBox
    Friend WithEvents TB_Obj_Ort As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TB_Obj_Wohneinheit As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TB_Obj_Email As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TB_Obj_Telefon As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents CB_AG_Anrede As System.Windows.Forms.ComboBox
    Friend WithEvents CB_AG_Titel As System.Windows.Forms.ComboBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TB_AG_Auftraggeber As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents TB_AG_Strasse As System.Windows.Forms.TextBox
    Friend WithEvents TB_AG_Nr As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents TB_AG_PLZ As System.Windows.Forms.TextBox
    Friend WithEvents TB_AG_Ort As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents TB_AG_Land As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents TB_AG_Email As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents TB_AG_Telefon As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents TB_FeC_Firma As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents TB_FeC_Name As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents TB_FeC_Strasse As System.Windows.Forms.TextBox
    Friend WithEvents TB_FeC_Nr As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents TB_FeC_PLZ As System.Windows.Forms.TextBox
    Friend WithEvents TB_FeC_Ort As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents TB_FeC_Land As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents TB_FeC_Email As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents TB_FeC_Telefon As System.Windows.Forms.TextBox

End Class
