Partial Class Dialog_Standardeinstellungen
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.   
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()

        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.BackColor = System.Drawing.Color.Transparent
        Me.Label77.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label77.Location = New System.Drawing.Point(3, 264)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(121, 16)
        Me.Label77.TabIndex = 17
        Me.Label77.Text = "Radon - Exposition"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.CB_Gebaeudetyp)
        Me.TabPage2.Controls.Add(Me.Label26)
        Me.TabPage2.Controls.Add(Me.CB_Heizsystem)
        Me.TabPage2.Controls.Add(Me.Label65)
        Me.TabPage2.Controls.Add(Me.NUD_Saniert)
        Me.TabPage2.Controls.Add(Me.ChB_Saniert)
        Me.TabPage2.Controls.Add(Me.CB_Gebaeudenutzung)
        Me.TabPage2.Controls.Add(Me.NUD_SollTemperaturen)
        Me.TabPage2.Controls.Add(Me.NUD_Gebaeude_Baujahr)
        Me.TabPage2.Controls.Add(Me.NUD_Restnutzung)
        Me.TabPage2.Controls.Add(Me.CB_Lueftung)
        Me.TabPage2.Controls.Add(Me.Label15)
        Me.TabPage2.Controls.Add(Me.Label16)
        Me.TabPage2.Controls.Add(Me.Label17)
        Me.TabPage2.Controls.Add(Me.Label19)
        Me.TabPage2.Controls.Add(Me.CB_Geschosszahl)
        Me.TabPage2.Controls.Add(Me.CB_Gebaeudehoehe)
        Me.TabPage2.Controls.Add(Me.Label5)
        Me.TabPage2.Controls.Add(Me.Label_Geschosszahl)
        Me.TabPage2.Controls.Add(Me.Label2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(634, 474)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Gebäudeinformationen"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'CB_Gebaeudetyp
        '
        Me.CB_Gebaeudetyp.BackColor = System.Drawing.Color.FloralWhite
        Me.CB_Gebaeudetyp.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_Gebaeudetyp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Gebaeudetyp.FormattingEnabled = True
        Me.CB_Gebaeudetyp.Items.AddRange(New Object() {"Einfamilienhaus freistehend", "Doppelhaushälfte / Reihenendhaus", "Reihenmittelhaus", "Mehrfamilienhaus"})
        Me.CB_Gebaeudetyp.Location = New System.Drawing.Point(173, 278)
        Me.CB_Gebaeudetyp.Name = "CB_Gebaeudetyp"
        Me.CB_Gebaeudetyp.Size = New System.Drawing.Size(236, 24)
        Me.CB_Gebaeudetyp.TabIndex = 10
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(27, 281)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(83, 16)
        Me.Label26.TabIndex = 373
        Me.Label26.Text = "Gebäudetyp"
        '
        'CB_Heizsystem
        '
        Me.CB_Heizsystem.BackColor = System.Drawing.Color.LightYellow
        Me.CB_Heizsystem.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_Heizsystem.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.CB_Heizsystem.FormattingEnabled = True
        Me.CB_Heizsystem.Items.AddRange(New Object() {"Erdgas-Zentralheizung", "Heizöl-Zentralheizung", "Biomasse-Zentralheizung", "Kohle-Zentralheizung", "Nachtspeicher elektrisch", "Wärmepumpe elektrisch", "Fernwärme", "Einzelfeuerstätten"})
        Me.CB_Heizsystem.Location = New System.Drawing.Point(173, 69)
        Me.CB_Heizsystem.Name = "CB_Heizsystem"
        Me.CB_Heizsystem.Size = New System.Drawing.Size(236, 24)
        Me.CB_Heizsystem.TabIndex = 2
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.BackColor = System.Drawing.Color.Transparent
        Me.Label65.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label65.Location = New System.Drawing.Point(27, 72)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(78, 16)
        Me.Label65.TabIndex = 371
        Me.Label65.Text = "Heizsystem"
        '
        'NUD_Saniert
        '
        Me.NUD_Saniert.Enabled = False
        Me.NUD_Saniert.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD_Saniert.Location = New System.Drawing.Point(355, 161)
        Me.NUD_Saniert.Maximum = New Decimal(New Integer() {4000, 0, 0, 0})
        Me.NUD_Saniert.Minimum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NUD_Saniert.Name = "NUD_Saniert"
        Me.NUD_Saniert.Size = New System.Drawing.Size(54, 22)
        Me.NUD_Saniert.TabIndex = 6
        Me.NUD_Saniert.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NUD_Saniert.Value = New Decimal(New Integer() {1975, 0, 0, 0})
        '
        'ChB_Saniert
        '
        Me.ChB_Saniert.AutoSize = True
        Me.ChB_Saniert.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ChB_Saniert.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChB_Saniert.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ChB_Saniert.Location = New System.Drawing.Point(27, 162)
        Me.ChB_Saniert.Name = "ChB_Saniert"
        Me.ChB_Saniert.Size = New System.Drawing.Size(140, 20)
        Me.ChB_Saniert.TabIndex = 5
        Me.ChB_Saniert.Text = "energetisch saniert"
        Me.ChB_Saniert.UseVisualStyleBackColor = True
        '
        'CB_Gebaeudenutzung
        '
        Me.CB_Gebaeudenutzung.BackColor = System.Drawing.Color.LightYellow
        Me.CB_Gebaeudenutzung.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_Gebaeudenutzung.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Gebaeudenutzung.FormattingEnabled = True
        Me.CB_Gebaeudenutzung.Items.AddRange(New Object() {"Wohngebäude", "Bürogebäude", "Schule / Kindergarten", "Einzelhandel / Kaufhaus / Gaststätte", "Sportzweckgebäude", "Werkstatt (niedrig beheizt)", "Hotel", "Krankenhaus"})
        Me.CB_Gebaeudenutzung.Location = New System.Drawing.Point(173, 12)
        Me.CB_Gebaeudenutzung.Name = "CB_Gebaeudenutzung"
        Me.CB_Gebaeudenutzung.Size = New System.Drawing.Size(236, 24)
        Me.CB_Gebaeudenutzung.TabIndex = 0
        '
        'NUD_SollTemperaturen
        '
        Me.NUD_SollTemperaturen.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD_SollTemperaturen.Location = New System.Drawing.Point(355, 133)
        Me.NUD_SollTemperaturen.Name = "NUD_SollTemperaturen"
        Me.NUD_SollTemperaturen.Size = New System.Drawing.Size(54, 22)
        Me.NUD_SollTemperaturen.TabIndex = 4
        Me.NUD_SollTemperaturen.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NUD_SollTemperaturen.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'NUD_Gebaeude_Baujahr
        '
        Me.NUD_Gebaeude_Baujahr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD_Gebaeude_Baujahr.Location = New System.Drawing.Point(357, 37)
        Me.NUD_Gebaeude_Baujahr.Maximum = New Decimal(New Integer() {4000, 0, 0, 0})
        Me.NUD_Gebaeude_Baujahr.Minimum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NUD_Gebaeude_Baujahr.Name = "NUD_Gebaeude_Baujahr"
        Me.NUD_Gebaeude_Baujahr.Size = New System.Drawing.Size(52, 22)
        Me.NUD_Gebaeude_Baujahr.TabIndex = 1
        Me.NUD_Gebaeude_Baujahr.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NUD_Gebaeude_Baujahr.Value = New Decimal(New Integer() {1975, 0, 0, 0})
        '
        'NUD_Restnutzung
        '
        Me.NUD_Restnutzung.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD_Restnutzung.Location = New System.Drawing.Point(355, 188)
        Me.NUD_Restnutzung.Name = "NUD_Restnutzung"
        Me.NUD_Restnutzung.Size = New System.Drawing.Size(54, 22)
        Me.NUD_Restnutzung.TabIndex = 7
        Me.NUD_Restnutzung.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NUD_Restnutzung.Value = New Decimal(New Integer() {30, 0, 0, 0})
        '
        'CB_Lueftung
        '
        Me.CB_Lueftung.BackColor = System.Drawing.Color.FloralWhite
        Me.CB_Lueftung.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_Lueftung.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Lueftung.FormattingEnabled = True
        Me.CB_Lueftung.Items.AddRange(New Object() {"Lüftungsanlage", "überwiegend Fensterlüftung"})
        Me.CB_Lueftung.Location = New System.Drawing.Point(215, 99)
        Me.CB_Lueftung.Name = "CB_Lueftung"
        Me.CB_Lueftung.Size = New System.Drawing.Size(194, 24)
        Me.CB_Lueftung.TabIndex = 3
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(27, 102)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(50, 16)
        Me.Label15.TabIndex = 360
        Me.Label15.Text = "Lüftung"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label16.Location = New System.Drawing.Point(27, 190)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(235, 16)
        Me.Label16.TabIndex = 357
        Me.Label16.Text = "Restnutzungsdauer des Gebäudes [a]"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label17.Location = New System.Drawing.Point(27, 43)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(54, 16)
        Me.Label17.TabIndex = 356
        Me.Label17.Text = "Baujahr"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label19.Location = New System.Drawing.Point(27, 15)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(110, 16)
        Me.Label19.TabIndex = 354
        Me.Label19.Text = "Gebäudenutzung"
        '
        'CB_Geschosszahl
        '
        Me.CB_Geschosszahl.BackColor = System.Drawing.Color.FloralWhite
        Me.CB_Geschosszahl.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_Geschosszahl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Geschosszahl.FormattingEnabled = True
        Me.CB_Geschosszahl.Items.AddRange(New Object() {"bis zu 2 Vollgeschossen", "über 2 Vollgeschosse"})
        Me.CB_Geschosszahl.Location = New System.Drawing.Point(239, 248)
        Me.CB_Geschosszahl.Name = "CB_Geschosszahl"
        Me.CB_Geschosszahl.Size = New System.Drawing.Size(170, 24)
        Me.CB_Geschosszahl.TabIndex = 9
        '
        'CB_Gebaeudehoehe
        '
        Me.CB_Gebaeudehoehe.BackColor = System.Drawing.Color.FloralWhite
        Me.CB_Gebaeudehoehe.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_Gebaeudehoehe.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Gebaeudehoehe.FormattingEnabled = True
        Me.CB_Gebaeudehoehe.Items.AddRange(New Object() {"unter 8 m", "8 m bis 20 m", "20 m bis 100 m", "über 100 m"})
        Me.CB_Gebaeudehoehe.Location = New System.Drawing.Point(266, 218)
        Me.CB_Gebaeudehoehe.Name = "CB_Gebaeudehoehe"
        Me.CB_Gebaeudehoehe.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CB_Gebaeudehoehe.Size = New System.Drawing.Size(143, 24)
        Me.CB_Gebaeudehoehe.TabIndex = 8
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(27, 135)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(147, 16)
        Me.Label5.TabIndex = 119
        Me.Label5.Text = "Raumtemperaturen [°C]"
        '
        'Label_Geschosszahl
        '
        Me.Label_Geschosszahl.AutoSize = True
        Me.Label_Geschosszahl.BackColor = System.Drawing.Color.Transparent
        Me.Label_Geschosszahl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Geschosszahl.Location = New System.Drawing.Point(27, 251)
        Me.Label_Geschosszahl.Name = "Label_Geschosszahl"
        Me.Label_Geschosszahl.Size = New System.Drawing.Size(93, 16)
        Me.Label_Geschosszahl.TabIndex = 122
        Me.Label_Geschosszahl.Text = "Geschosszahl"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(27, 221)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(95, 16)
        Me.Label2.TabIndex = 121
        Me.Label2.Text = "Gebäudehöhe"
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.GroupBox5)
        Me.TabPage3.Controls.Add(Me.GroupBox2)
        Me.TabPage3.Controls.Add(Me.GroupBox1)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(634, 474)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Fassade"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.CB_Fassade_Orientierung)
        Me.GroupBox5.Controls.Add(Me.Label20)
        Me.GroupBox5.Location = New System.Drawing.Point(8, 3)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(541, 41)
        Me.GroupBox5.TabIndex = 0
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Allgemein"
        '
        'CB_Fassade_Orientierung
        '
        Me.CB_Fassade_Orientierung.BackColor = System.Drawing.Color.LightYellow
        Me.CB_Fassade_Orientierung.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_Fassade_Orientierung.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Fassade_Orientierung.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CB_Fassade_Orientierung.FormattingEnabled = True
        Me.CB_Fassade_Orientierung.Items.AddRange(New Object() {"", "Nord", "Nord-Ost", "Ost", "Süd-Ost", "Süd", "Süd-West", "West", "Nord-West"})
        Me.CB_Fassade_Orientierung.Location = New System.Drawing.Point(208, 13)
        Me.CB_Fassade_Orientierung.Name = "CB_Fassade_Orientierung"
        Me.CB_Fassade_Orientierung.Size = New System.Drawing.Size(171, 24)
        Me.CB_Fassade_Orientierung.TabIndex = 0
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label20.Location = New System.Drawing.Point(6, 16)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(80, 16)
        Me.Label20.TabIndex = 74
        Me.Label20.Text = "Orientierung"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Panel2)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 130)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(541, 238)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Außenlärmsituation"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.RB_keinAussenlaerm)
        Me.Panel2.Controls.Add(Me.RB_Schalldaemmung)
        Me.Panel2.Controls.Add(Me.NUD_Beurteilungspegel)
        Me.Panel2.Controls.Add(Me.Panel_Abschaetzung)
        Me.Panel2.Controls.Add(Me.NUD_Schalldaemmung)
        Me.Panel2.Controls.Add(Me.Label8)
        Me.Panel2.Controls.Add(Me.RB_Beurteilungspegel)
        Me.Panel2.Controls.Add(Me.Label7)
        Me.Panel2.Controls.Add(Me.RB_Abschaetzung)
        Me.Panel2.Location = New System.Drawing.Point(6, 19)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(535, 214)
        Me.Panel2.TabIndex = 0
        '
        'RB_keinAussenlaerm
        '
        Me.RB_keinAussenlaerm.AutoSize = True
        Me.RB_keinAussenlaerm.BackColor = System.Drawing.Color.Transparent
        Me.RB_keinAussenlaerm.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RB_keinAussenlaerm.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB_keinAussenlaerm.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RB_keinAussenlaerm.Location = New System.Drawing.Point(3, 7)
        Me.RB_keinAussenlaerm.Name = "RB_keinAussenlaerm"
        Me.RB_keinAussenlaerm.Size = New System.Drawing.Size(118, 20)
        Me.RB_keinAussenlaerm.TabIndex = 0
        Me.RB_keinAussenlaerm.TabStop = True
        Me.RB_keinAussenlaerm.Tag = "Die Festlegung des Schallschutzes des Fensters erfordert Einfachplanung."
        Me.RB_keinAussenlaerm.Text = "kein Außenlärm"
        Me.RB_keinAussenlaerm.UseVisualStyleBackColor = False
        '
        'RB_Schalldaemmung
        '
        Me.RB_Schalldaemmung.AutoSize = True
        Me.RB_Schalldaemmung.BackColor = System.Drawing.Color.Transparent
        Me.RB_Schalldaemmung.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RB_Schalldaemmung.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB_Schalldaemmung.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RB_Schalldaemmung.Location = New System.Drawing.Point(3, 33)
        Me.RB_Schalldaemmung.Name = "RB_Schalldaemmung"
        Me.RB_Schalldaemmung.Size = New System.Drawing.Size(238, 20)
        Me.RB_Schalldaemmung.TabIndex = 1
        Me.RB_Schalldaemmung.TabStop = True
        Me.RB_Schalldaemmung.Text = "Anforderung an die Schalldämmung"
        Me.RB_Schalldaemmung.UseVisualStyleBackColor = False
        '
        'NUD_Beurteilungspegel
        '
        Me.NUD_Beurteilungspegel.Enabled = False
        Me.NUD_Beurteilungspegel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD_Beurteilungspegel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NUD_Beurteilungspegel.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NUD_Beurteilungspegel.Location = New System.Drawing.Point(317, 63)
        Me.NUD_Beurteilungspegel.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.NUD_Beurteilungspegel.Minimum = New Decimal(New Integer() {45, 0, 0, 0})
        Me.NUD_Beurteilungspegel.Name = "NUD_Beurteilungspegel"
        Me.NUD_Beurteilungspegel.Size = New System.Drawing.Size(49, 22)
        Me.NUD_Beurteilungspegel.TabIndex = 4
        Me.NUD_Beurteilungspegel.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NUD_Beurteilungspegel.Value = New Decimal(New Integer() {45, 0, 0, 0})
        '
        'Panel_Abschaetzung
        '
        Me.Panel_Abschaetzung.Controls.Add(Me.CB_StrassenVerkehrtsaufkommen)
        Me.Panel_Abschaetzung.Controls.Add(Me.ChB_Strassenverkehr)
        Me.Panel_Abschaetzung.Controls.Add(Me.CB_Schienenverkehr)
        Me.Panel_Abschaetzung.Controls.Add(Me.CB_Strassensituation)
        Me.Panel_Abschaetzung.Controls.Add(Me.ChB_Schienenverkehr)
        Me.Panel_Abschaetzung.Enabled = False
        Me.Panel_Abschaetzung.Location = New System.Drawing.Point(2, 127)
        Me.Panel_Abschaetzung.Name = "Panel_Abschaetzung"
        Me.Panel_Abschaetzung.Size = New System.Drawing.Size(529, 79)
        Me.Panel_Abschaetzung.TabIndex = 6
        '
        'CB_StrassenVerkehrtsaufkommen
        '
        Me.CB_StrassenVerkehrtsaufkommen.BackColor = System.Drawing.Color.LightYellow
        Me.CB_StrassenVerkehrtsaufkommen.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_StrassenVerkehrtsaufkommen.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_StrassenVerkehrtsaufkommen.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CB_StrassenVerkehrtsaufkommen.FormattingEnabled = True
        Me.CB_StrassenVerkehrtsaufkommen.Items.AddRange(New Object() {"", "gering", "mittel", "stark"})
        Me.CB_StrassenVerkehrtsaufkommen.Location = New System.Drawing.Point(372, 6)
        Me.CB_StrassenVerkehrtsaufkommen.Name = "CB_StrassenVerkehrtsaufkommen"
        Me.CB_StrassenVerkehrtsaufkommen.Size = New System.Drawing.Size(131, 24)
        Me.CB_StrassenVerkehrtsaufkommen.TabIndex = 4
        '
        'ChB_Strassenverkehr
        '
        Me.ChB_Strassenverkehr.AutoSize = True
        Me.ChB_Strassenverkehr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChB_Strassenverkehr.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ChB_Strassenverkehr.Location = New System.Drawing.Point(6, 8)
        Me.ChB_Strassenverkehr.Name = "ChB_Strassenverkehr"
        Me.ChB_Strassenverkehr.Size = New System.Drawing.Size(119, 20)
        Me.ChB_Strassenverkehr.TabIndex = 0
        Me.ChB_Strassenverkehr.Text = "Straßenverkehr"
        Me.ChB_Strassenverkehr.UseVisualStyleBackColor = True
        '
        'CB_Schienenverkehr
        '
        Me.CB_Schienenverkehr.BackColor = System.Drawing.Color.LightYellow
        Me.CB_Schienenverkehr.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_Schienenverkehr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Schienenverkehr.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CB_Schienenverkehr.FormattingEnabled = True
        Me.CB_Schienenverkehr.Items.AddRange(New Object() {"", "Straßenbahn Innenstadt", "S-Bahn", "mehrgleisiger Regionalverkehr", "mehrgleisiger Fernverkehr"})
        Me.CB_Schienenverkehr.Location = New System.Drawing.Point(143, 42)
        Me.CB_Schienenverkehr.Name = "CB_Schienenverkehr"
        Me.CB_Schienenverkehr.Size = New System.Drawing.Size(224, 24)
        Me.CB_Schienenverkehr.TabIndex = 3
        '
        'CB_Strassensituation
        '
        Me.CB_Strassensituation.BackColor = System.Drawing.Color.LightYellow
        Me.CB_Strassensituation.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_Strassensituation.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Strassensituation.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CB_Strassensituation.FormattingEnabled = True
        Me.CB_Strassensituation.Items.AddRange(New Object() {"", "Wohn- oder Wohnsammelstraße", "Gemeindestraße (2 Streifen)", "Landstraße (2-6 Streifen)", "Autobahn (6 Streifen)"})
        Me.CB_Strassensituation.Location = New System.Drawing.Point(143, 6)
        Me.CB_Strassensituation.Name = "CB_Strassensituation"
        Me.CB_Strassensituation.Size = New System.Drawing.Size(223, 24)
        Me.CB_Strassensituation.TabIndex = 1
        '
        'ChB_Schienenverkehr
        '
        Me.ChB_Schienenverkehr.AutoSize = True
        Me.ChB_Schienenverkehr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChB_Schienenverkehr.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ChB_Schienenverkehr.Location = New System.Drawing.Point(6, 44)
        Me.ChB_Schienenverkehr.Name = "ChB_Schienenverkehr"
        Me.ChB_Schienenverkehr.Size = New System.Drawing.Size(128, 20)
        Me.ChB_Schienenverkehr.TabIndex = 2
        Me.ChB_Schienenverkehr.Text = "Schienenverkehr"
        Me.ChB_Schienenverkehr.UseVisualStyleBackColor = True
        '
        'NUD_Schalldaemmung
        '
        Me.NUD_Schalldaemmung.Enabled = False
        Me.NUD_Schalldaemmung.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD_Schalldaemmung.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NUD_Schalldaemmung.Location = New System.Drawing.Point(317, 33)
        Me.NUD_Schalldaemmung.Maximum = New Decimal(New Integer() {55, 0, 0, 0})
        Me.NUD_Schalldaemmung.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NUD_Schalldaemmung.Name = "NUD_Schalldaemmung"
        Me.NUD_Schalldaemmung.Size = New System.Drawing.Size(49, 22)
        Me.NUD_Schalldaemmung.TabIndex = 2
        Me.NUD_Schalldaemmung.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NUD_Schalldaemmung.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(376, 65)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(42, 16)
        Me.Label8.TabIndex = 145
        Me.Label8.Text = "dB(A)"
        '
        'RB_Beurteilungspegel
        '
        Me.RB_Beurteilungspegel.AutoSize = True
        Me.RB_Beurteilungspegel.BackColor = System.Drawing.Color.Transparent
        Me.RB_Beurteilungspegel.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RB_Beurteilungspegel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB_Beurteilungspegel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RB_Beurteilungspegel.Location = New System.Drawing.Point(3, 63)
        Me.RB_Beurteilungspegel.Name = "RB_Beurteilungspegel"
        Me.RB_Beurteilungspegel.Size = New System.Drawing.Size(222, 20)
        Me.RB_Beurteilungspegel.TabIndex = 3
        Me.RB_Beurteilungspegel.TabStop = True
        Me.RB_Beurteilungspegel.Tag = "Die Festlegung des erforderlichen Schallschutzes erfordert einen Fachplaner. "
        Me.RB_Beurteilungspegel.Text = "Beurteilungspegel aus Lärmkarte"
        Me.RB_Beurteilungspegel.UseVisualStyleBackColor = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(376, 35)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(25, 16)
        Me.Label7.TabIndex = 1
        Me.Label7.Text = "dB"
        '
        'RB_Abschaetzung
        '
        Me.RB_Abschaetzung.AutoSize = True
        Me.RB_Abschaetzung.BackColor = System.Drawing.Color.Transparent
        Me.RB_Abschaetzung.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RB_Abschaetzung.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB_Abschaetzung.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RB_Abschaetzung.Location = New System.Drawing.Point(3, 95)
        Me.RB_Abschaetzung.Name = "RB_Abschaetzung"
        Me.RB_Abschaetzung.Size = New System.Drawing.Size(102, 20)
        Me.RB_Abschaetzung.TabIndex = 5
        Me.RB_Abschaetzung.TabStop = True
        Me.RB_Abschaetzung.Tag = "Die Festlegung des Schallschutzes des Fensters erfordert Einfachplanung."
        Me.RB_Abschaetzung.Text = "Abschätzung"
        Me.RB_Abschaetzung.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.CB_Strahlungsaustausch)
        Me.GroupBox1.Controls.Add(Me.CB_Windexposition)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 50)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(541, 74)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Mikroklima"
        '
        'CB_Strahlungsaustausch
        '
        Me.CB_Strahlungsaustausch.BackColor = System.Drawing.Color.LightYellow
        Me.CB_Strahlungsaustausch.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_Strahlungsaustausch.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Strahlungsaustausch.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CB_Strahlungsaustausch.FormattingEnabled = True
        Me.CB_Strahlungsaustausch.Items.AddRange(New Object() {"unverbaut", "durchschnittlich", "eingebettete Lage"})
        Me.CB_Strahlungsaustausch.Location = New System.Drawing.Point(208, 43)
        Me.CB_Strahlungsaustausch.Name = "CB_Strahlungsaustausch"
        Me.CB_Strahlungsaustausch.Size = New System.Drawing.Size(171, 24)
        Me.CB_Strahlungsaustausch.TabIndex = 1
        '
        'CB_Windexposition
        '
        Me.CB_Windexposition.BackColor = System.Drawing.Color.LightYellow
        Me.CB_Windexposition.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_Windexposition.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Windexposition.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CB_Windexposition.FormattingEnabled = True
        Me.CB_Windexposition.Items.AddRange(New Object() {"keine Abschirmung", "durchschnittlich", "deutliche Abschirmung"})
        Me.CB_Windexposition.Location = New System.Drawing.Point(208, 13)
        Me.CB_Windexposition.Name = "CB_Windexposition"
        Me.CB_Windexposition.Size = New System.Drawing.Size(171, 24)
        Me.CB_Windexposition.TabIndex = 0
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(6, 46)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(132, 16)
        Me.Label9.TabIndex = 34
        Me.Label9.Text = "Strahlungsaustausch"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(6, 16)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(100, 16)
        Me.Label6.TabIndex = 35
        Me.Label6.Text = "Windexposition"
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.GroupBox8)
        Me.TabPage4.Controls.Add(Me.GroupBox7)
        Me.TabPage4.Controls.Add(Me.GroupBox3)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(634, 474)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Fenster"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.CB_Rollladenkasten)
        Me.GroupBox8.Controls.Add(Me.Label57)
        Me.GroupBox8.Controls.Add(Me.CB_Vorbau_Behang)
        Me.GroupBox8.Controls.Add(Me.Panel_Hoehe_AufbauRK)
        Me.GroupBox8.Controls.Add(Me.CB_Bedienung)
        Me.GroupBox8.Controls.Add(Me.Label58)
        Me.GroupBox8.Location = New System.Drawing.Point(8, 345)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(623, 121)
        Me.GroupBox8.TabIndex = 2
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Rollladen"
        '
        'CB_Rollladenkasten
        '
        Me.CB_Rollladenkasten.BackColor = System.Drawing.Color.LightYellow
        Me.CB_Rollladenkasten.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_Rollladenkasten.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Rollladenkasten.FormattingEnabled = True
        Me.CB_Rollladenkasten.Items.AddRange(New Object() {"ohne", "Einbau-Rollladenkasten", "Vorbau-Rollladenkasten", "Aufsatz-Rollladenkasten"})
        Me.CB_Rollladenkasten.Location = New System.Drawing.Point(123, 18)
        Me.CB_Rollladenkasten.Name = "CB_Rollladenkasten"
        Me.CB_Rollladenkasten.Size = New System.Drawing.Size(186, 24)
        Me.CB_Rollladenkasten.TabIndex = 0
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.BackColor = System.Drawing.Color.Transparent
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label57.Location = New System.Drawing.Point(3, 23)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(106, 16)
        Me.Label57.TabIndex = 140
        Me.Label57.Text = "Rollladenkasten"
        '
        'CB_Vorbau_Behang
        '
        Me.CB_Vorbau_Behang.BackColor = System.Drawing.Color.LightYellow
        Me.CB_Vorbau_Behang.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_Vorbau_Behang.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Vorbau_Behang.FormattingEnabled = True
        Me.CB_Vorbau_Behang.Items.AddRange(New Object() {"Behang innenliegend", "Behang außenliegend"})
        Me.CB_Vorbau_Behang.Location = New System.Drawing.Point(321, 17)
        Me.CB_Vorbau_Behang.Name = "CB_Vorbau_Behang"
        Me.CB_Vorbau_Behang.Size = New System.Drawing.Size(162, 24)
        Me.CB_Vorbau_Behang.TabIndex = 1
        Me.CB_Vorbau_Behang.Visible = False
        '
        'Panel_Hoehe_AufbauRK
        '
        Me.Panel_Hoehe_AufbauRK.Controls.Add(Me.CB_Aufsatz_UWert)
        Me.Panel_Hoehe_AufbauRK.Controls.Add(Me.Label59)
        Me.Panel_Hoehe_AufbauRK.Controls.Add(Me.NUD_Hoehe_RK)
        Me.Panel_Hoehe_AufbauRK.Controls.Add(Me.Label92)
        Me.Panel_Hoehe_AufbauRK.Controls.Add(Me.Label62)
        Me.Panel_Hoehe_AufbauRK.Controls.Add(Me.Label63)
        Me.Panel_Hoehe_AufbauRK.Location = New System.Drawing.Point(57, 14)
        Me.Panel_Hoehe_AufbauRK.Name = "Panel_Hoehe_AufbauRK"
        Me.Panel_Hoehe_AufbauRK.Size = New System.Drawing.Size(553, 63)
        Me.Panel_Hoehe_AufbauRK.TabIndex = 0
        Me.Panel_Hoehe_AufbauRK.Visible = False
        '
        'CB_Aufsatz_UWert
        '
        Me.CB_Aufsatz_UWert.BackColor = System.Drawing.Color.LightYellow
        Me.CB_Aufsatz_UWert.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_Aufsatz_UWert.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.CB_Aufsatz_UWert.FormattingEnabled = True
        Me.CB_Aufsatz_UWert.Items.AddRange(New Object() {"ungedämmt, 2.0 W/(m²K)", "nachträglich gedämmt, 1.5 W/(m²K)", "überdurchschnittlich gedämmt, 0.5 W/(m²K)"})
        Me.CB_Aufsatz_UWert.Location = New System.Drawing.Point(263, 35)
        Me.CB_Aufsatz_UWert.Name = "CB_Aufsatz_UWert"
        Me.CB_Aufsatz_UWert.Size = New System.Drawing.Size(278, 24)
        Me.CB_Aufsatz_UWert.TabIndex = 1
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.BackColor = System.Drawing.Color.Transparent
        Me.Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.ForeColor = System.Drawing.Color.DimGray
        Me.Label59.Location = New System.Drawing.Point(1, 38)
        Me.Label59.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(244, 16)
        Me.Label59.TabIndex = 356
        Me.Label59.Text = "U-Wert des Aufsatz-Rollladenkastens U"
        '
        'NUD_Hoehe_RK
        '
        Me.NUD_Hoehe_RK.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD_Hoehe_RK.Location = New System.Drawing.Point(304, 6)
        Me.NUD_Hoehe_RK.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NUD_Hoehe_RK.Name = "NUD_Hoehe_RK"
        Me.NUD_Hoehe_RK.Size = New System.Drawing.Size(69, 22)
        Me.NUD_Hoehe_RK.TabIndex = 0
        Me.NUD_Hoehe_RK.Tag = "Ansichtsbreite aus Flügel- und Blendrahmen"
        Me.NUD_Hoehe_RK.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NUD_Hoehe_RK.Value = New Decimal(New Integer() {200, 0, 0, 0})
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.BackColor = System.Drawing.Color.Transparent
        Me.Label92.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label92.ForeColor = System.Drawing.Color.DimGray
        Me.Label92.Location = New System.Drawing.Point(241, 47)
        Me.Label92.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(15, 13)
        Me.Label92.TabIndex = 357
        Me.Label92.Text = "R"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.BackColor = System.Drawing.Color.Transparent
        Me.Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label62.Location = New System.Drawing.Point(264, 8)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(41, 16)
        Me.Label62.TabIndex = 143
        Me.Label62.Text = "Höhe"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.BackColor = System.Drawing.Color.Transparent
        Me.Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.ForeColor = System.Drawing.Color.DimGray
        Me.Label63.Location = New System.Drawing.Point(379, 8)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(30, 16)
        Me.Label63.TabIndex = 1
        Me.Label63.Text = "mm"
        '
        'CB_Bedienung
        '
        Me.CB_Bedienung.BackColor = System.Drawing.Color.LightYellow
        Me.CB_Bedienung.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_Bedienung.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Bedienung.FormattingEnabled = True
        Me.CB_Bedienung.Items.AddRange(New Object() {"Gurt", "Kurbel", "Elektrischer Motor"})
        Me.CB_Bedienung.Location = New System.Drawing.Point(111, 87)
        Me.CB_Bedienung.Name = "CB_Bedienung"
        Me.CB_Bedienung.Size = New System.Drawing.Size(137, 24)
        Me.CB_Bedienung.TabIndex = 2
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.BackColor = System.Drawing.Color.Transparent
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label58.Location = New System.Drawing.Point(4, 90)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(73, 16)
        Me.Label58.TabIndex = 141
        Me.Label58.Text = "Bedienung"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Label23)
        Me.GroupBox7.Controls.Add(Me.Label33)
        Me.GroupBox7.Controls.Add(Me.Panel4)
        Me.GroupBox7.Controls.Add(Me.Panel5)
        Me.GroupBox7.Controls.Add(Me.ChB_erschwerterAusbau)
        Me.GroupBox7.Controls.Add(Me.CB_Einbausituation)
        Me.GroupBox7.Controls.Add(Me.Label56)
        Me.GroupBox7.Controls.Add(Me.Label55)
        Me.GroupBox7.Location = New System.Drawing.Point(8, 236)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(623, 106)
        Me.GroupBox7.TabIndex = 1
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Einbauinformationen"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label23.Location = New System.Drawing.Point(165, 36)
        Me.Label23.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(336, 16)
        Me.Label23.TabIndex = 1
        Me.Label23.Text = "Einbaufuge außen schlagregendicht und diffusionsoffen"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label33.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label33.Location = New System.Drawing.Point(165, 16)
        Me.Label33.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(246, 16)
        Me.Label33.TabIndex = 0
        Me.Label33.Text = "Einbaufuge innen luft- und diffusionsdicht"
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.RB_Luftdicht_Ja)
        Me.Panel4.Controls.Add(Me.RB_Luftdicht_Nein)
        Me.Panel4.Location = New System.Drawing.Point(500, 9)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(117, 23)
        Me.Panel4.TabIndex = 369
    End Sub

End Class
