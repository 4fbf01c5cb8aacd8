Partial Class Dialog_Standardeinstellungen
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Dialog_Standardeinstellungen))
        '
        'RB_Luftdicht_Ja
        '
        Me.RB_Luftdicht_Ja.AutoSize = True
        Me.RB_Luftdicht_Ja.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RB_Luftdicht_Ja.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.RB_Luftdicht_Ja.ForeColor = System.Drawing.Color.Black
        Me.RB_Luftdicht_Ja.Location = New System.Drawing.Point(3, 2)
        Me.RB_Luftdicht_Ja.Name = "RB_Luftdicht_Ja"
        Me.RB_Luftdicht_Ja.Size = New System.Drawing.Size(36, 20)
        Me.RB_Luftdicht_Ja.TabIndex = 0
        Me.RB_Luftdicht_Ja.TabStop = True
        Me.RB_Luftdicht_Ja.Text = "ja"
        Me.RB_Luftdicht_Ja.UseVisualStyleBackColor = True
        '
        'RB_Luftdicht_Nein
        '
        Me.RB_Luftdicht_Nein.AutoSize = True
        Me.RB_Luftdicht_Nein.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RB_Luftdicht_Nein.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.RB_Luftdicht_Nein.ForeColor = System.Drawing.Color.Black
        Me.RB_Luftdicht_Nein.Location = New System.Drawing.Point(57, 2)
        Me.RB_Luftdicht_Nein.Name = "RB_Luftdicht_Nein"
        Me.RB_Luftdicht_Nein.Size = New System.Drawing.Size(50, 20)
        Me.RB_Luftdicht_Nein.TabIndex = 1
        Me.RB_Luftdicht_Nein.TabStop = True
        Me.RB_Luftdicht_Nein.Text = "nein"
        Me.RB_Luftdicht_Nein.UseVisualStyleBackColor = True
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.RB_Schlagregen_Ja)
        Me.Panel5.Controls.Add(Me.RB_Schlagregen_Nein)
        Me.Panel5.Location = New System.Drawing.Point(500, 32)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(117, 22)
        Me.Panel5.TabIndex = 368
        '
        'RB_Schlagregen_Ja
        '
        Me.RB_Schlagregen_Ja.AutoSize = True
        Me.RB_Schlagregen_Ja.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RB_Schlagregen_Ja.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.RB_Schlagregen_Ja.ForeColor = System.Drawing.Color.Black
        Me.RB_Schlagregen_Ja.Location = New System.Drawing.Point(3, 1)
        Me.RB_Schlagregen_Ja.Name = "RB_Schlagregen_Ja"
        Me.RB_Schlagregen_Ja.Size = New System.Drawing.Size(36, 20)
        Me.RB_Schlagregen_Ja.TabIndex = 0
        Me.RB_Schlagregen_Ja.TabStop = True
        Me.RB_Schlagregen_Ja.Text = "ja"
        Me.RB_Schlagregen_Ja.UseVisualStyleBackColor = True
        '
        'RB_Schlagregen_Nein
        '
        Me.RB_Schlagregen_Nein.AutoSize = True
        Me.RB_Schlagregen_Nein.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RB_Schlagregen_Nein.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.RB_Schlagregen_Nein.ForeColor = System.Drawing.Color.Black
        Me.RB_Schlagregen_Nein.Location = New System.Drawing.Point(57, 1)
        Me.RB_Schlagregen_Nein.Name = "RB_Schlagregen_Nein"
        Me.RB_Schlagregen_Nein.Size = New System.Drawing.Size(50, 20)
        Me.RB_Schlagregen_Nein.TabIndex = 1
        Me.RB_Schlagregen_Nein.TabStop = True
        Me.RB_Schlagregen_Nein.Text = "nein"
        Me.RB_Schlagregen_Nein.UseVisualStyleBackColor = True
        '
        'ChB_erschwerterAusbau
        '
        Me.ChB_erschwerterAusbau.AutoSize = True
        Me.ChB_erschwerterAusbau.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChB_erschwerterAusbau.Location = New System.Drawing.Point(209, 85)
        Me.ChB_erschwerterAusbau.Name = "ChB_erschwerterAusbau"
        Me.ChB_erschwerterAusbau.Size = New System.Drawing.Size(145, 20)
        Me.ChB_erschwerterAusbau.TabIndex = 1
        Me.ChB_erschwerterAusbau.Text = "erschwerter Ausbau"
        Me.ChB_erschwerterAusbau.UseVisualStyleBackColor = True
        '
        'CB_Einbausituation
        '
        Me.CB_Einbausituation.BackColor = System.Drawing.Color.LightYellow
        Me.CB_Einbausituation.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_Einbausituation.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Einbausituation.FormattingEnabled = True
        Me.CB_Einbausituation.Items.AddRange(New Object() {"Stumpfer Anschlag", "Innenanschlag", "Außenanschlag"})
        Me.CB_Einbausituation.Location = New System.Drawing.Point(209, 61)
        Me.CB_Einbausituation.Name = "CB_Einbausituation"
        Me.CB_Einbausituation.Size = New System.Drawing.Size(137, 24)
        Me.CB_Einbausituation.TabIndex = 0
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.BackColor = System.Drawing.Color.Transparent
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label56.Location = New System.Drawing.Point(6, 64)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(99, 16)
        Me.Label56.TabIndex = 137
        Me.Label56.Text = "Einbausituation"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.BackColor = System.Drawing.Color.Transparent
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label55.Location = New System.Drawing.Point(6, 16)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(157, 16)
        Me.Label55.TabIndex = 130
        Me.Label55.Text = "Baukörperanschlussfuge"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.CB_Sicherheit)
        Me.GroupBox3.Controls.Add(Me.CB_Brandschutz)
        Me.GroupBox3.Controls.Add(Me.Label22)
        Me.GroupBox3.Controls.Add(Me.Label21)
        Me.GroupBox3.Controls.Add(Me.ChB_Schallschutzfenster)
        Me.GroupBox3.Controls.Add(Me.ChB_Fenster_Baujahr)
        Me.GroupBox3.Controls.Add(Me.ChB_links)
        Me.GroupBox3.Controls.Add(Me.ChB_rechts)
        Me.GroupBox3.Controls.Add(Me.ChB_oben)
        Me.GroupBox3.Controls.Add(Me.ChB_vorne)
        Me.GroupBox3.Controls.Add(Me.CB_Neigung)
        Me.GroupBox3.Controls.Add(Me.Label11)
        Me.GroupBox3.Controls.Add(Me.ChB_Fenster_Orientierung)
        Me.GroupBox3.Controls.Add(Me.CB_Baujahr)
        Me.GroupBox3.Controls.Add(Me.Label18)
        Me.GroupBox3.Controls.Add(Me.CB_Fenster_Orientierung)
        Me.GroupBox3.Location = New System.Drawing.Point(8, 3)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(623, 227)
        Me.GroupBox3.TabIndex = 0
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Fensterinformationen"
        '
        'CB_Sicherheit
        '
        Me.CB_Sicherheit.BackColor = System.Drawing.Color.LightYellow
        Me.CB_Sicherheit.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_Sicherheit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.CB_Sicherheit.FormattingEnabled = True
        Me.CB_Sicherheit.Items.AddRange(New Object() {"ohne weitere Schutzfunktion", "einbruchhemmendes Fenster", "durchwurfhemmende Verglasung", "durchbruchhemmende Verglasung", "absturzsichere Verglasung (TRAV)"})
        Me.CB_Sicherheit.Location = New System.Drawing.Point(93, 94)
        Me.CB_Sicherheit.Name = "CB_Sicherheit"
        Me.CB_Sicherheit.Size = New System.Drawing.Size(304, 24)
        Me.CB_Sicherheit.TabIndex = 2
        '
        'CB_Brandschutz
        '
        Me.CB_Brandschutz.BackColor = System.Drawing.Color.LightYellow
        Me.CB_Brandschutz.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_Brandschutz.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.CB_Brandschutz.FormattingEnabled = True
        Me.CB_Brandschutz.Items.AddRange(New Object() {"keine Anforderungen", "G-Verglasung (ohne Strahlungsschutz)", "F-Verglasung (mit Strahlungsschutz)"})
        Me.CB_Brandschutz.Location = New System.Drawing.Point(93, 68)
        Me.CB_Brandschutz.Name = "CB_Brandschutz"
        Me.CB_Brandschutz.Size = New System.Drawing.Size(304, 24)
        Me.CB_Brandschutz.TabIndex = 1
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label22.Location = New System.Drawing.Point(6, 97)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(67, 16)
        Me.Label22.TabIndex = 139
        Me.Label22.Text = "Sicherheit"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label21.Location = New System.Drawing.Point(6, 71)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(81, 16)
        Me.Label21.TabIndex = 137
        Me.Label21.Text = "Brandschutz"
        '
        'ChB_Schallschutzfenster
        '
        Me.ChB_Schallschutzfenster.AutoSize = True
        Me.ChB_Schallschutzfenster.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChB_Schallschutzfenster.Location = New System.Drawing.Point(9, 172)
        Me.ChB_Schallschutzfenster.Name = "ChB_Schallschutzfenster"
        Me.ChB_Schallschutzfenster.Size = New System.Drawing.Size(141, 20)
        Me.ChB_Schallschutzfenster.TabIndex = 7
        Me.ChB_Schallschutzfenster.Text = "Schallschutzfenster"
        Me.ChB_Schallschutzfenster.UseVisualStyleBackColor = True
        '
        'ChB_Fenster_Baujahr
        '
        Me.ChB_Fenster_Baujahr.AutoSize = True
        Me.ChB_Fenster_Baujahr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChB_Fenster_Baujahr.Location = New System.Drawing.Point(9, 150)
        Me.ChB_Fenster_Baujahr.Name = "ChB_Fenster_Baujahr"
        Me.ChB_Fenster_Baujahr.Size = New System.Drawing.Size(289, 20)
        Me.ChB_Fenster_Baujahr.TabIndex = 5
        Me.ChB_Fenster_Baujahr.Text = "Baualtersklasse abweichend vom Gebäude"
        Me.ChB_Fenster_Baujahr.UseVisualStyleBackColor = True
        '
        'ChB_links
        '
        Me.ChB_links.AutoSize = True
        Me.ChB_links.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChB_links.Location = New System.Drawing.Point(209, 200)
        Me.ChB_links.Name = "ChB_links"
        Me.ChB_links.Size = New System.Drawing.Size(98, 20)
        Me.ChB_links.TabIndex = 8
        Me.ChB_links.Text = "seitlich links"
        Me.ChB_links.UseVisualStyleBackColor = True
        '
        'ChB_rechts
        '
        Me.ChB_rechts.AutoSize = True
        Me.ChB_rechts.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChB_rechts.Location = New System.Drawing.Point(313, 200)
        Me.ChB_rechts.Name = "ChB_rechts"
        Me.ChB_rechts.Size = New System.Drawing.Size(107, 20)
        Me.ChB_rechts.TabIndex = 9
        Me.ChB_rechts.Text = "seitlich rechts"
        Me.ChB_rechts.UseVisualStyleBackColor = True
        '
        'ChB_oben
        '
        Me.ChB_oben.AutoSize = True
        Me.ChB_oben.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChB_oben.Location = New System.Drawing.Point(426, 200)
        Me.ChB_oben.Name = "ChB_oben"
        Me.ChB_oben.Size = New System.Drawing.Size(58, 20)
        Me.ChB_oben.TabIndex = 10
        Me.ChB_oben.Text = "oben"
        Me.ChB_oben.UseVisualStyleBackColor = True
        '
        'ChB_vorne
        '
        Me.ChB_vorne.AutoSize = True
        Me.ChB_vorne.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChB_vorne.Location = New System.Drawing.Point(490, 200)
        Me.ChB_vorne.Name = "ChB_vorne"
        Me.ChB_vorne.Size = New System.Drawing.Size(61, 20)
        Me.ChB_vorne.TabIndex = 11
        Me.ChB_vorne.Text = "vorne"
        Me.ChB_vorne.UseVisualStyleBackColor = True
        '
        'CB_Neigung
        '
        Me.CB_Neigung.BackColor = System.Drawing.Color.LightYellow
        Me.CB_Neigung.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_Neigung.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Neigung.FormattingEnabled = True
        Me.CB_Neigung.Items.AddRange(New Object() {"90° senkrecht", "60°", "45°", "30°", "0° horizontal"})
        Me.CB_Neigung.Location = New System.Drawing.Point(93, 42)
        Me.CB_Neigung.Name = "CB_Neigung"
        Me.CB_Neigung.Size = New System.Drawing.Size(137, 24)
        Me.CB_Neigung.TabIndex = 0
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label11.Location = New System.Drawing.Point(6, 45)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(59, 16)
        Me.Label11.TabIndex = 129
        Me.Label11.Text = "Neigung"
        '
        'ChB_Fenster_Orientierung
        '
        Me.ChB_Fenster_Orientierung.AutoSize = True
        Me.ChB_Fenster_Orientierung.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChB_Fenster_Orientierung.Location = New System.Drawing.Point(9, 125)
        Me.ChB_Fenster_Orientierung.Name = "ChB_Fenster_Orientierung"
        Me.ChB_Fenster_Orientierung.Size = New System.Drawing.Size(257, 20)
        Me.ChB_Fenster_Orientierung.TabIndex = 3
        Me.ChB_Fenster_Orientierung.Text = "Orientierung abweichend von Fassade"
        Me.ChB_Fenster_Orientierung.UseVisualStyleBackColor = True
        '
        'CB_Baujahr
        '
        Me.CB_Baujahr.BackColor = System.Drawing.Color.LightYellow
        Me.CB_Baujahr.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_Baujahr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Baujahr.FormattingEnabled = True
        Me.CB_Baujahr.Items.AddRange(New Object() {"vor 1978", "1978 bis 1989", "1989 bis 1998", "1998 bis 2005", "nach 2005", "unbekannt"})
        Me.CB_Baujahr.Location = New System.Drawing.Point(299, 148)
        Me.CB_Baujahr.Name = "CB_Baujahr"
        Me.CB_Baujahr.Size = New System.Drawing.Size(137, 24)
        Me.CB_Baujahr.TabIndex = 6
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label18.Location = New System.Drawing.Point(6, 201)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(167, 16)
        Me.Label18.TabIndex = 113
        Me.Label18.Text = "Verschattung des Fensters"
        '
        'CB_Fenster_Orientierung
        '
        Me.CB_Fenster_Orientierung.BackColor = System.Drawing.Color.LightYellow
        Me.CB_Fenster_Orientierung.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_Fenster_Orientierung.Enabled = False
        Me.CB_Fenster_Orientierung.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Fenster_Orientierung.FormattingEnabled = True
        Me.CB_Fenster_Orientierung.Items.AddRange(New Object() {"Nord", "Nord-Ost", "Ost", "Süd-Ost", "Süd", "Süd-West", "West", "Nord-West"})
        Me.CB_Fenster_Orientierung.Location = New System.Drawing.Point(299, 123)
        Me.CB_Fenster_Orientierung.Name = "CB_Fenster_Orientierung"
        Me.CB_Fenster_Orientierung.Size = New System.Drawing.Size(137, 24)
        Me.CB_Fenster_Orientierung.TabIndex = 4
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.GroupBox6)
        Me.TabPage5.Controls.Add(Me.GroupBox4)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(634, 474)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Rahmen und Verglasung"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.NUD_Verglasung_Ug)
        Me.GroupBox6.Controls.Add(Me.Label54)
        Me.GroupBox6.Controls.Add(Me.ChB_Verglasung_MesswertEingabe)
        Me.GroupBox6.Controls.Add(Me.ChB_Verglasung_Gasfuellung)
        Me.GroupBox6.Controls.Add(Me.ChB_Verglasung_Schaeden)
        Me.GroupBox6.Controls.Add(Me.ChB_Verglasung_Beschlag)
        Me.GroupBox6.Controls.Add(Me.Label53)
        Me.GroupBox6.Controls.Add(Me.CB_Verglasung_Beschichtung)
        Me.GroupBox6.Controls.Add(Me.Label52)
        Me.GroupBox6.Controls.Add(Me.CB_Verglasung_Scheibenzwischenraeume)
        Me.GroupBox6.Controls.Add(Me.Label51)
        Me.GroupBox6.Controls.Add(Me.CB_Verglasung_Randverbund)
        Me.GroupBox6.Controls.Add(Me.Label50)
        Me.GroupBox6.Controls.Add(Me.CB_Verglasung_SprossenKreuz)
        Me.GroupBox6.Controls.Add(Me.CB_Verglasung_Sprossen)
        Me.GroupBox6.Controls.Add(Me.ChB_Verglasung_Sprossen)
        Me.GroupBox6.Controls.Add(Me.CB_Verglasungsaufbau)
        Me.GroupBox6.Controls.Add(Me.Label49)
        Me.GroupBox6.Controls.Add(Me.CB_Verglasung_BaujahrgleichFenster)
        Me.GroupBox6.Controls.Add(Me.ChB_Verglasung_BaujahrgleichFenster)
        Me.GroupBox6.Location = New System.Drawing.Point(3, 244)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(623, 225)
        Me.GroupBox6.TabIndex = 126
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Verglasung"
        '
        'NUD_Verglasung_Ug
        '
        Me.NUD_Verglasung_Ug.DecimalPlaces = 2
        Me.NUD_Verglasung_Ug.Enabled = False
        Me.NUD_Verglasung_Ug.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD_Verglasung_Ug.Location = New System.Drawing.Point(218, 199)
        Me.NUD_Verglasung_Ug.Name = "NUD_Verglasung_Ug"
        Me.NUD_Verglasung_Ug.Size = New System.Drawing.Size(48, 22)
        Me.NUD_Verglasung_Ug.TabIndex = 40
        Me.NUD_Verglasung_Ug.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.BackColor = System.Drawing.Color.Transparent
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label54.Location = New System.Drawing.Point(146, 201)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(58, 16)
        Me.Label54.TabIndex = 149
        Me.Label54.Text = "Ug-Wert"
        '
        'ChB_Verglasung_MesswertEingabe
        '
        Me.ChB_Verglasung_MesswertEingabe.AutoSize = True
        Me.ChB_Verglasung_MesswertEingabe.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChB_Verglasung_MesswertEingabe.Location = New System.Drawing.Point(6, 200)
        Me.ChB_Verglasung_MesswertEingabe.Name = "ChB_Verglasung_MesswertEingabe"
        Me.ChB_Verglasung_MesswertEingabe.Size = New System.Drawing.Size(139, 20)
        Me.ChB_Verglasung_MesswertEingabe.TabIndex = 39
        Me.ChB_Verglasung_MesswertEingabe.Text = "Messwert-Eingabe"
        Me.ChB_Verglasung_MesswertEingabe.UseVisualStyleBackColor = True
        '
        'ChB_Verglasung_Gasfuellung
        '
        Me.ChB_Verglasung_Gasfuellung.AutoSize = True
        Me.ChB_Verglasung_Gasfuellung.Checked = True
        Me.ChB_Verglasung_Gasfuellung.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChB_Verglasung_Gasfuellung.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.ChB_Verglasung_Gasfuellung.Location = New System.Drawing.Point(313, 178)
        Me.ChB_Verglasung_Gasfuellung.Name = "ChB_Verglasung_Gasfuellung"
        Me.ChB_Verglasung_Gasfuellung.Size = New System.Drawing.Size(300, 20)
        Me.ChB_Verglasung_Gasfuellung.TabIndex = 38
        Me.ChB_Verglasung_Gasfuellung.Text = "Gasfüllung SF6-Verdacht (Schallschutzfenster)"
        Me.ChB_Verglasung_Gasfuellung.UseVisualStyleBackColor = True
        '
        'ChB_Verglasung_Schaeden
        '
        Me.ChB_Verglasung_Schaeden.AutoSize = True
        Me.ChB_Verglasung_Schaeden.Checked = True
        Me.ChB_Verglasung_Schaeden.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChB_Verglasung_Schaeden.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.ChB_Verglasung_Schaeden.Location = New System.Drawing.Point(210, 157)
        Me.ChB_Verglasung_Schaeden.Name = "ChB_Verglasung_Schaeden"
        Me.ChB_Verglasung_Schaeden.Size = New System.Drawing.Size(81, 20)
        Me.ChB_Verglasung_Schaeden.TabIndex = 36
        Me.ChB_Verglasung_Schaeden.Text = "Schäden"
        Me.ChB_Verglasung_Schaeden.UseVisualStyleBackColor = True
        '
        'ChB_Verglasung_Beschlag
        '
        Me.ChB_Verglasung_Beschlag.AutoSize = True
        Me.ChB_Verglasung_Beschlag.Checked = True
        Me.ChB_Verglasung_Beschlag.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChB_Verglasung_Beschlag.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.ChB_Verglasung_Beschlag.Location = New System.Drawing.Point(313, 157)
        Me.ChB_Verglasung_Beschlag.Name = "ChB_Verglasung_Beschlag"
        Me.ChB_Verglasung_Beschlag.Size = New System.Drawing.Size(301, 20)
        Me.ChB_Verglasung_Beschlag.TabIndex = 37
        Me.ChB_Verglasung_Beschlag.Text = "Scheibenbeschlag im Scheibenzwischenraum"
        Me.ChB_Verglasung_Beschlag.UseVisualStyleBackColor = True
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.BackColor = System.Drawing.Color.Transparent
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label53.Location = New System.Drawing.Point(6, 156)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(128, 16)
        Me.Label53.TabIndex = 141
        Me.Label53.Text = "Zustandsinformation"
        '
        'CB_Verglasung_Beschichtung
        '
        Me.CB_Verglasung_Beschichtung.BackColor = System.Drawing.Color.LightYellow
        Me.CB_Verglasung_Beschichtung.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_Verglasung_Beschichtung.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Verglasung_Beschichtung.FormattingEnabled = True
        Me.CB_Verglasung_Beschichtung.Items.AddRange(New Object() {"ohne", "Low-E", "Sonnenschutz", "Low-E + Sonnenschutz"})
        Me.CB_Verglasung_Beschichtung.Location = New System.Drawing.Point(461, 125)
        Me.CB_Verglasung_Beschichtung.Name = "CB_Verglasung_Beschichtung"
        Me.CB_Verglasung_Beschichtung.Size = New System.Drawing.Size(158, 24)
        Me.CB_Verglasung_Beschichtung.TabIndex = 35
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.BackColor = System.Drawing.Color.Transparent
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label52.Location = New System.Drawing.Point(369, 128)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(88, 16)
        Me.Label52.TabIndex = 139
        Me.Label52.Text = "Beschichtung"
        '
        'CB_Verglasung_Scheibenzwischenraeume
        '
        Me.CB_Verglasung_Scheibenzwischenraeume.BackColor = System.Drawing.Color.LightYellow
        Me.CB_Verglasung_Scheibenzwischenraeume.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_Verglasung_Scheibenzwischenraeume.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Verglasung_Scheibenzwischenraeume.FormattingEnabled = True
        Me.CB_Verglasung_Scheibenzwischenraeume.Items.AddRange(New Object() {"6 mm", "8 mm", "10 mm", "12 mm", "14 mm", "16 mm", "18 mm", "20 mm", "22 mm", "24 mm", "über 24 mm"})
        Me.CB_Verglasung_Scheibenzwischenraeume.Location = New System.Drawing.Point(210, 125)
        Me.CB_Verglasung_Scheibenzwischenraeume.Name = "CB_Verglasung_Scheibenzwischenraeume"
        Me.CB_Verglasung_Scheibenzwischenraeume.Size = New System.Drawing.Size(137, 24)
        Me.CB_Verglasung_Scheibenzwischenraeume.TabIndex = 34
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.BackColor = System.Drawing.Color.Transparent
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label51.Location = New System.Drawing.Point(3, 128)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(157, 16)
        Me.Label51.TabIndex = 137
        Me.Label51.Text = "Scheibenzwischenräume"
        '
        'CB_Verglasung_Randverbund
        '
        Me.CB_Verglasung_Randverbund.BackColor = System.Drawing.Color.LightYellow
        Me.CB_Verglasung_Randverbund.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_Verglasung_Randverbund.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Verglasung_Randverbund.FormattingEnabled = True
        Me.CB_Verglasung_Randverbund.Items.AddRange(New Object() {"Alu / Stahl", "Kunststoff / Edelstahl"})
        Me.CB_Verglasung_Randverbund.Location = New System.Drawing.Point(210, 96)
        Me.CB_Verglasung_Randverbund.Name = "CB_Verglasung_Randverbund"
        Me.CB_Verglasung_Randverbund.Size = New System.Drawing.Size(246, 24)
        Me.CB_Verglasung_Randverbund.TabIndex = 33
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.BackColor = System.Drawing.Color.Transparent
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label50.Location = New System.Drawing.Point(3, 99)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(176, 16)
        Me.Label50.TabIndex = 134
        Me.Label50.Text = "Randverbund Abstandhalter"
        '
        'CB_Verglasung_SprossenKreuz
        '
        Me.CB_Verglasung_SprossenKreuz.BackColor = System.Drawing.Color.LightYellow
        Me.CB_Verglasung_SprossenKreuz.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_Verglasung_SprossenKreuz.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Verglasung_SprossenKreuz.FormattingEnabled = True
        Me.CB_Verglasung_SprossenKreuz.Items.AddRange(New Object() {"1 Kreuz", "mehrfach"})
        Me.CB_Verglasung_SprossenKreuz.Location = New System.Drawing.Point(394, 69)
        Me.CB_Verglasung_SprossenKreuz.Name = "CB_Verglasung_SprossenKreuz"
        Me.CB_Verglasung_SprossenKreuz.Size = New System.Drawing.Size(137, 24)
        Me.CB_Verglasung_SprossenKreuz.TabIndex = 32
        '
        'CB_Verglasung_Sprossen
        '
        Me.CB_Verglasung_Sprossen.BackColor = System.Drawing.Color.LightYellow
        Me.CB_Verglasung_Sprossen.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_Verglasung_Sprossen.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Verglasung_Sprossen.FormattingEnabled = True
        Me.CB_Verglasung_Sprossen.Items.AddRange(New Object() {"glasteilend", "im Scheibenzwischenraum", "aufgesetzt", "Wiener-Sprosse"})
        Me.CB_Verglasung_Sprossen.Location = New System.Drawing.Point(210, 69)
        Me.CB_Verglasung_Sprossen.Name = "CB_Verglasung_Sprossen"
        Me.CB_Verglasung_Sprossen.Size = New System.Drawing.Size(182, 24)
        Me.CB_Verglasung_Sprossen.TabIndex = 31
        '
        'ChB_Verglasung_Sprossen
        '
        Me.ChB_Verglasung_Sprossen.AutoSize = True
        Me.ChB_Verglasung_Sprossen.Checked = True
        Me.ChB_Verglasung_Sprossen.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChB_Verglasung_Sprossen.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChB_Verglasung_Sprossen.Location = New System.Drawing.Point(6, 73)
        Me.ChB_Verglasung_Sprossen.Name = "ChB_Verglasung_Sprossen"
        Me.ChB_Verglasung_Sprossen.Size = New System.Drawing.Size(85, 20)
        Me.ChB_Verglasung_Sprossen.TabIndex = 30
        Me.ChB_Verglasung_Sprossen.Text = "Sprossen"
        Me.ChB_Verglasung_Sprossen.UseVisualStyleBackColor = True
        '
        'CB_Verglasungsaufbau
        '
        Me.CB_Verglasungsaufbau.BackColor = System.Drawing.Color.LightYellow
        Me.CB_Verglasungsaufbau.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_Verglasungsaufbau.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Verglasungsaufbau.FormattingEnabled = True
        Me.CB_Verglasungsaufbau.Items.AddRange(New Object() {"einfach", "zweifach", "dreifach", "2 mal 1", "2 plus 1"})
        Me.CB_Verglasungsaufbau.Location = New System.Drawing.Point(210, 42)
        Me.CB_Verglasungsaufbau.Name = "CB_Verglasungsaufbau"
        Me.CB_Verglasungsaufbau.Size = New System.Drawing.Size(137, 24)
        Me.CB_Verglasungsaufbau.TabIndex = 29
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.BackColor = System.Drawing.Color.Transparent
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label49.Location = New System.Drawing.Point(8, 45)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(125, 16)
        Me.Label49.TabIndex = 129
        Me.Label49.Text = "Verglasungsaufbau"
        '
        'CB_Verglasung_BaujahrgleichFenster
        '
        Me.CB_Verglasung_BaujahrgleichFenster.BackColor = System.Drawing.Color.LightYellow
        Me.CB_Verglasung_BaujahrgleichFenster.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_Verglasung_BaujahrgleichFenster.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Verglasung_BaujahrgleichFenster.FormattingEnabled = True
        Me.CB_Verglasung_BaujahrgleichFenster.Items.AddRange(New Object() {"vor 1978", "1978 bis 1989", "1989 bis 1998", "1998 bis 2005", "nach 2005", "unbekannt"})
        Me.CB_Verglasung_BaujahrgleichFenster.Location = New System.Drawing.Point(210, 15)
        Me.CB_Verglasung_BaujahrgleichFenster.Name = "CB_Verglasung_BaujahrgleichFenster"
        Me.CB_Verglasung_BaujahrgleichFenster.Size = New System.Drawing.Size(137, 24)
        Me.CB_Verglasung_BaujahrgleichFenster.TabIndex = 28
        '
        'ChB_Verglasung_BaujahrgleichFenster
        '
        Me.ChB_Verglasung_BaujahrgleichFenster.AutoSize = True
        Me.ChB_Verglasung_BaujahrgleichFenster.Checked = True
        Me.ChB_Verglasung_BaujahrgleichFenster.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChB_Verglasung_BaujahrgleichFenster.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChB_Verglasung_BaujahrgleichFenster.Location = New System.Drawing.Point(6, 19)
        Me.ChB_Verglasung_BaujahrgleichFenster.Name = "ChB_Verglasung_BaujahrgleichFenster"
        Me.ChB_Verglasung_BaujahrgleichFenster.Size = New System.Drawing.Size(183, 20)
        Me.ChB_Verglasung_BaujahrgleichFenster.TabIndex = 27
        Me.ChB_Verglasung_BaujahrgleichFenster.Text = "Baujahr gleich wie Fenster"
        Me.ChB_Verglasung_BaujahrgleichFenster.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.PB_Bemassung)
        Me.GroupBox4.Controls.Add(Me.Button_Fenstertyp_Auswahl)
        Me.GroupBox4.Controls.Add(Me.Panel_h2)
        Me.GroupBox4.Controls.Add(Me.Panel_b2)
        Me.GroupBox4.Controls.Add(Me.Panel_RV_unter_h2)
        Me.GroupBox4.Controls.Add(Me.Label10)
        Me.GroupBox4.Controls.Add(Me.Label81)
        Me.GroupBox4.Controls.Add(Me.Label78)
        Me.GroupBox4.Controls.Add(Me.Label25)
        Me.GroupBox4.Controls.Add(Me.NUD_RV_Seite_h2)
        Me.GroupBox4.Controls.Add(Me.NUD_RV_Seite_h1)
        Me.GroupBox4.Controls.Add(Me.NUD_RV_unten)
        Me.GroupBox4.Controls.Add(Me.NUD_RV_oben)
        Me.GroupBox4.Controls.Add(Me.ChB_RV_h2)
        Me.GroupBox4.Controls.Add(Me.ChB_RV_unten)
        Me.GroupBox4.Controls.Add(Me.ChB_RV_h1)
        Me.GroupBox4.Controls.Add(Me.ChB_RV_oben)
        Me.GroupBox4.Controls.Add(Me.Label64)
        Me.GroupBox4.Controls.Add(Me.Label60)
        Me.GroupBox4.Controls.Add(Me.NUD_a)
        Me.GroupBox4.Controls.Add(Me.CB_Holz)
        Me.GroupBox4.Controls.Add(Me.CB_AluStahl)
        Me.GroupBox4.Controls.Add(Me.CB_Rahmenluefter)
        Me.GroupBox4.Controls.Add(Me.Label48)
        Me.GroupBox4.Controls.Add(Me.NUD_h1)
        Me.GroupBox4.Controls.Add(Me.NUD_b1)
        Me.GroupBox4.Controls.Add(Me.Label43)
        Me.GroupBox4.Controls.Add(Me.Label38)
        Me.GroupBox4.Controls.Add(Me.NUD_Fenstertyp)
        Me.GroupBox4.Controls.Add(Me.Label31)
        Me.GroupBox4.Controls.Add(Me.CB_Funktionsfuge)
        Me.GroupBox4.Controls.Add(Me.Label30)
        Me.GroupBox4.Controls.Add(Me.NUD_Fluegelrahmen)
        Me.GroupBox4.Controls.Add(Me.NUD_Blendrahmen)
        Me.GroupBox4.Controls.Add(Me.Label29)
        Me.GroupBox4.Controls.Add(Me.Label28)
        Me.GroupBox4.Controls.Add(Me.Label27)
        Me.GroupBox4.Controls.Add(Me.CB_HolzAlu)
        Me.GroupBox4.Controls.Add(Me.CB_Kunststoff)
        Me.GroupBox4.Controls.Add(Me.Label12)
        Me.GroupBox4.Controls.Add(Me.CB_Rahmenmaterial)
        Me.GroupBox4.Controls.Add(Me.Label13)
        Me.GroupBox4.Controls.Add(Me.CB_Rahmenart)
        Me.GroupBox4.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(628, 235)
        Me.GroupBox4.TabIndex = 125
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Rahmen"
        '
        'PB_Bemassung
        '
        Me.PB_Bemassung.BackColor = System.Drawing.Color.Transparent
        Me.PB_Bemassung.Image = CType(resources.GetObject("PB_Bemassung.Image"), System.Drawing.Image)
        Me.PB_Bemassung.Location = New System.Drawing.Point(13, 147)
        Me.PB_Bemassung.Name = "PB_Bemassung"
        Me.PB_Bemassung.Size = New System.Drawing.Size(137, 85)
        Me.PB_Bemassung.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PB_Bemassung.TabIndex = 356
        Me.PB_Bemassung.TabStop = False
        '
        'Button_Fenstertyp_Auswahl
        '
        Me.Button_Fenstertyp_Auswahl.BackColor = System.Drawing.Color.Transparent
        Me.Button_Fenstertyp_Auswahl.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Fenstertyp_Auswahl.Image = CType(resources.GetObject("Button_Fenstertyp_Auswahl.Image"), System.Drawing.Image)
        Me.Button_Fenstertyp_Auswahl.Location = New System.Drawing.Point(70, 124)
        Me.Button_Fenstertyp_Auswahl.Margin = New System.Windows.Forms.Padding(0)
        Me.Button_Fenstertyp_Auswahl.Name = "Button_Fenstertyp_Auswahl"
        Me.Button_Fenstertyp_Auswahl.Size = New System.Drawing.Size(21, 20)
        Me.Button_Fenstertyp_Auswahl.TabIndex = 10
        Me.Button_Fenstertyp_Auswahl.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Button_Fenstertyp_Auswahl.UseVisualStyleBackColor = False
        '
        'Panel_h2
        '
        Me.Panel_h2.Controls.Add(Me.NUD_h2)
        Me.Panel_h2.Controls.Add(Me.Label46)
        Me.Panel_h2.Location = New System.Drawing.Point(247, 199)
        Me.Panel_h2.Name = "Panel_h2"
        Me.Panel_h2.Size = New System.Drawing.Size(91, 22)
        Me.Panel_h2.TabIndex = 272
        '
        'NUD_h2
        '
        Me.NUD_h2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD_h2.Location = New System.Drawing.Point(22, 0)
        Me.NUD_h2.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.NUD_h2.Name = "NUD_h2"
        Me.NUD_h2.Size = New System.Drawing.Size(69, 22)
        Me.NUD_h2.TabIndex = 15
        Me.NUD_h2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NUD_h2.Value = New Decimal(New Integer() {2000, 0, 0, 0})
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.BackColor = System.Drawing.Color.Transparent
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.DimGray
        Me.Label46.Location = New System.Drawing.Point(3, 2)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(22, 16)
        Me.Label46.TabIndex = 160
        Me.Label46.Text = "h2"
        '
        'Panel_b2
        '
        Me.Panel_b2.Controls.Add(Me.NUD_b2)
        Me.Panel_b2.Controls.Add(Me.Label47)
        Me.Panel_b2.Location = New System.Drawing.Point(154, 197)
        Me.Panel_b2.Name = "Panel_b2"
        Me.Panel_b2.Size = New System.Drawing.Size(91, 22)
        Me.Panel_b2.TabIndex = 271
        '
        'NUD_b2
        '
        Me.NUD_b2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD_b2.Location = New System.Drawing.Point(22, 0)
        Me.NUD_b2.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.NUD_b2.Name = "NUD_b2"
        Me.NUD_b2.Size = New System.Drawing.Size(69, 22)
        Me.NUD_b2.TabIndex = 13
        Me.NUD_b2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NUD_b2.Value = New Decimal(New Integer() {860, 0, 0, 0})
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.BackColor = System.Drawing.Color.Transparent
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.DimGray
        Me.Label47.Location = New System.Drawing.Point(3, 2)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(23, 16)
        Me.Label47.TabIndex = 159
        Me.Label47.Text = "b2"
        '
        'Panel_RV_unter_h2
        '
        Me.Panel_RV_unter_h2.Controls.Add(Me.ChB_RV_unter_h2)
        Me.Panel_RV_unter_h2.Controls.Add(Me.NUD_RV_unter_h2)
        Me.Panel_RV_unter_h2.Location = New System.Drawing.Point(352, 198)
        Me.Panel_RV_unter_h2.Name = "Panel_RV_unter_h2"
        Me.Panel_RV_unter_h2.Size = New System.Drawing.Size(140, 23)
        Me.Panel_RV_unter_h2.TabIndex = 270
        '
        'ChB_RV_unter_h2
        '
        Me.ChB_RV_unter_h2.AutoSize = True
        Me.ChB_RV_unter_h2.Location = New System.Drawing.Point(1, 4)
        Me.ChB_RV_unter_h2.Name = "ChB_RV_unter_h2"
        Me.ChB_RV_unter_h2.Size = New System.Drawing.Size(65, 17)
        Me.ChB_RV_unter_h2.TabIndex = 25
        Me.ChB_RV_unter_h2.Text = "unter h2"
        Me.ChB_RV_unter_h2.UseVisualStyleBackColor = True
        '
        'NUD_RV_unter_h2
        '
        Me.NUD_RV_unter_h2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD_RV_unter_h2.Location = New System.Drawing.Point(66, 1)
        Me.NUD_RV_unter_h2.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NUD_RV_unter_h2.Name = "NUD_RV_unter_h2"
        Me.NUD_RV_unter_h2.Size = New System.Drawing.Size(69, 22)
        Me.NUD_RV_unter_h2.TabIndex = 26
        Me.NUD_RV_unter_h2.Tag = "Ansichtsbreite aus Flügel- und Blendrahmen"
        Me.NUD_RV_unter_h2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NUD_RV_unter_h2.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label10.Location = New System.Drawing.Point(156, 125)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(89, 32)
        Me.Label10.TabIndex = 269
        Me.Label10.Text = "Fenstergröße" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[mm]"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.BackColor = System.Drawing.Color.Transparent
        Me.Label81.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.ForeColor = System.Drawing.Color.DimGray
        Me.Label81.Location = New System.Drawing.Point(266, 127)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(73, 13)
        Me.Label81.TabIndex = 266
        Me.Label81.Text = "Rahmenbreite"
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.BackColor = System.Drawing.Color.Transparent
        Me.Label78.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.ForeColor = System.Drawing.Color.DimGray
        Me.Label78.Location = New System.Drawing.Point(466, 69)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(30, 16)
        Me.Label78.TabIndex = 264
        Me.Label78.Text = "mm"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.DimGray
        Me.Label25.Location = New System.Drawing.Point(268, 69)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(30, 16)
        Me.Label25.TabIndex = 263
        Me.Label25.Text = "mm"
        '
        'NUD_RV_Seite_h2
        '
        Me.NUD_RV_Seite_h2.Enabled = False
        Me.NUD_RV_Seite_h2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD_RV_Seite_h2.Location = New System.Drawing.Point(557, 173)
        Me.NUD_RV_Seite_h2.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NUD_RV_Seite_h2.Name = "NUD_RV_Seite_h2"
        Me.NUD_RV_Seite_h2.Size = New System.Drawing.Size(69, 22)
        Me.NUD_RV_Seite_h2.TabIndex = 22
        Me.NUD_RV_Seite_h2.Tag = "Ansichtsbreite aus Flügel- und Blendrahmen"
        Me.NUD_RV_Seite_h2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NUD_RV_Seite_h2.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'NUD_RV_Seite_h1
        '
        Me.NUD_RV_Seite_h1.Enabled = False
        Me.NUD_RV_Seite_h1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD_RV_Seite_h1.Location = New System.Drawing.Point(557, 120)
        Me.NUD_RV_Seite_h1.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NUD_RV_Seite_h1.Name = "NUD_RV_Seite_h1"
        Me.NUD_RV_Seite_h1.Size = New System.Drawing.Size(69, 22)
        Me.NUD_RV_Seite_h1.TabIndex = 18
        Me.NUD_RV_Seite_h1.Tag = "Ansichtsbreite aus Flügel- und Blendrahmen"
        Me.NUD_RV_Seite_h1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NUD_RV_Seite_h1.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'NUD_RV_unten
        '
        Me.NUD_RV_unten.Enabled = False
    End Sub

End Class
