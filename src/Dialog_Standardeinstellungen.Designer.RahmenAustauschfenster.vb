Partial Class Dialog_Standardeinstellungen
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Dialog_Standardeinstellungen))
        '
        'NUD_RV_unten
        '
        Me.NUD_RV_unten.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD_RV_unten.Location = New System.Drawing.Point(557, 199)
        Me.NUD_RV_unten.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NUD_RV_unten.Name = "NUD_RV_unten"
        Me.NUD_RV_unten.Size = New System.Drawing.Size(69, 22)
        Me.NUD_RV_unten.TabIndex = 24
        Me.NUD_RV_unten.Tag = "Ansichtsbreite aus Flügel- und Blendrahmen"
        Me.NUD_RV_unten.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NUD_RV_unten.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'NUD_RV_oben
        '
        Me.NUD_RV_oben.Enabled = False
        Me.NUD_RV_oben.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD_RV_oben.Location = New System.Drawing.Point(557, 147)
        Me.NUD_RV_oben.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NUD_RV_oben.Name = "NUD_RV_oben"
        Me.NUD_RV_oben.Size = New System.Drawing.Size(69, 22)
        Me.NUD_RV_oben.TabIndex = 20
        Me.NUD_RV_oben.Tag = "Ansichtsbreite aus Flügel- und Blendrahmen"
        Me.NUD_RV_oben.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NUD_RV_oben.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'ChB_RV_h2
        '
        Me.ChB_RV_h2.AutoSize = True
        Me.ChB_RV_h2.Location = New System.Drawing.Point(495, 176)
        Me.ChB_RV_h2.Name = "ChB_RV_h2"
        Me.ChB_RV_h2.Size = New System.Drawing.Size(65, 17)
        Me.ChB_RV_h2.TabIndex = 21
        Me.ChB_RV_h2.Tag = "durch Umgebung"
        Me.ChB_RV_h2.Text = "Seite h2"
        Me.ChB_RV_h2.UseVisualStyleBackColor = True
        '
        'ChB_RV_unten
        '
        Me.ChB_RV_unten.AutoSize = True
        Me.ChB_RV_unten.Location = New System.Drawing.Point(495, 202)
        Me.ChB_RV_unten.Name = "ChB_RV_unten"
        Me.ChB_RV_unten.Size = New System.Drawing.Size(65, 17)
        Me.ChB_RV_unten.TabIndex = 23
        Me.ChB_RV_unten.Text = "unter h1"
        Me.ChB_RV_unten.UseVisualStyleBackColor = True
        '
        'ChB_RV_h1
        '
        Me.ChB_RV_h1.AutoSize = True
        Me.ChB_RV_h1.Location = New System.Drawing.Point(496, 123)
        Me.ChB_RV_h1.Name = "ChB_RV_h1"
        Me.ChB_RV_h1.Size = New System.Drawing.Size(65, 17)
        Me.ChB_RV_h1.TabIndex = 17
        Me.ChB_RV_h1.Tag = "durch Umgebung"
        Me.ChB_RV_h1.Text = "Seite h1"
        Me.ChB_RV_h1.UseVisualStyleBackColor = True
        '
        'ChB_RV_oben
        '
        Me.ChB_RV_oben.AutoSize = True
        Me.ChB_RV_oben.Location = New System.Drawing.Point(496, 150)
        Me.ChB_RV_oben.Name = "ChB_RV_oben"
        Me.ChB_RV_oben.Size = New System.Drawing.Size(50, 17)
        Me.ChB_RV_oben.TabIndex = 19
        Me.ChB_RV_oben.Text = "oben"
        Me.ChB_RV_oben.UseVisualStyleBackColor = True
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.BackColor = System.Drawing.Color.Transparent
        Me.Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label64.Location = New System.Drawing.Point(354, 122)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(138, 32)
        Me.Label64.TabIndex = 197
        Me.Label64.Text = "Rahmenverbreiterung" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[mm]"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.BackColor = System.Drawing.Color.Transparent
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.ForeColor = System.Drawing.Color.DimGray
        Me.Label60.Location = New System.Drawing.Point(251, 144)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(16, 16)
        Me.Label60.TabIndex = 196
        Me.Label60.Text = "a"
        '
        'NUD_a
        '
        Me.NUD_a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD_a.Location = New System.Drawing.Point(269, 142)
        Me.NUD_a.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NUD_a.Name = "NUD_a"
        Me.NUD_a.Size = New System.Drawing.Size(69, 22)
        Me.NUD_a.TabIndex = 16
        Me.NUD_a.Tag = "Ansichtsbreite aus Flügel- und Blendrahmen"
        Me.NUD_a.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NUD_a.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'CB_Holz
        '
        Me.CB_Holz.BackColor = System.Drawing.Color.LightYellow
        Me.CB_Holz.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_Holz.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Holz.FormattingEnabled = True
        Me.CB_Holz.Items.AddRange(New Object() {"Hartholz", "Weichholz"})
        Me.CB_Holz.Location = New System.Drawing.Point(274, 40)
        Me.CB_Holz.Name = "CB_Holz"
        Me.CB_Holz.Size = New System.Drawing.Size(179, 24)
        Me.CB_Holz.TabIndex = 2
        Me.CB_Holz.Visible = False
        '
        'CB_AluStahl
        '
        Me.CB_AluStahl.BackColor = System.Drawing.Color.LightYellow
        Me.CB_AluStahl.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_AluStahl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_AluStahl.FormattingEnabled = True
        Me.CB_AluStahl.Items.AddRange(New Object() {"mit thermischer Trennung", "ohne thermische Trennung"})
        Me.CB_AluStahl.Location = New System.Drawing.Point(274, 40)
        Me.CB_AluStahl.Name = "CB_AluStahl"
        Me.CB_AluStahl.Size = New System.Drawing.Size(230, 24)
        Me.CB_AluStahl.TabIndex = 3
        Me.CB_AluStahl.Visible = False
        '
        'CB_Rahmenluefter
        '
        Me.CB_Rahmenluefter.BackColor = System.Drawing.Color.LightYellow
        Me.CB_Rahmenluefter.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_Rahmenluefter.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Rahmenluefter.FormattingEnabled = True
        Me.CB_Rahmenluefter.Items.AddRange(New Object() {"ohne", "im Blendrahmen", "aufgesetzt"})
        Me.CB_Rahmenluefter.Location = New System.Drawing.Point(503, 94)
        Me.CB_Rahmenluefter.Name = "CB_Rahmenluefter"
        Me.CB_Rahmenluefter.Size = New System.Drawing.Size(120, 24)
        Me.CB_Rahmenluefter.TabIndex = 9
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.BackColor = System.Drawing.Color.Transparent
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label48.Location = New System.Drawing.Point(413, 97)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(87, 16)
        Me.Label48.TabIndex = 165
        Me.Label48.Text = "Rahmenlüfter"
        '
        'NUD_h1
        '
        Me.NUD_h1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD_h1.Location = New System.Drawing.Point(269, 173)
        Me.NUD_h1.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.NUD_h1.Name = "NUD_h1"
        Me.NUD_h1.Size = New System.Drawing.Size(69, 22)
        Me.NUD_h1.TabIndex = 14
        Me.NUD_h1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NUD_h1.Value = New Decimal(New Integer() {1480, 0, 0, 0})
        '
        'NUD_b1
        '
        Me.NUD_b1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD_b1.Location = New System.Drawing.Point(176, 173)
        Me.NUD_b1.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.NUD_b1.Name = "NUD_b1"
        Me.NUD_b1.Size = New System.Drawing.Size(69, 22)
        Me.NUD_b1.TabIndex = 12
        Me.NUD_b1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NUD_b1.Value = New Decimal(New Integer() {1230, 0, 0, 0})
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.BackColor = System.Drawing.Color.Transparent
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.DimGray
        Me.Label43.Location = New System.Drawing.Point(157, 175)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(23, 16)
        Me.Label43.TabIndex = 153
        Me.Label43.Text = "b1"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.BackColor = System.Drawing.Color.Transparent
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.DimGray
        Me.Label38.Location = New System.Drawing.Point(250, 175)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(22, 16)
        Me.Label38.TabIndex = 154
        Me.Label38.Text = "h1"
        '
        'NUD_Fenstertyp
        '
        Me.NUD_Fenstertyp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD_Fenstertyp.Location = New System.Drawing.Point(93, 123)
        Me.NUD_Fenstertyp.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.NUD_Fenstertyp.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUD_Fenstertyp.Name = "NUD_Fenstertyp"
        Me.NUD_Fenstertyp.Size = New System.Drawing.Size(48, 22)
        Me.NUD_Fenstertyp.TabIndex = 11
        Me.NUD_Fenstertyp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NUD_Fenstertyp.Value = New Decimal(New Integer() {13, 0, 0, 0})
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label31.Location = New System.Drawing.Point(3, 125)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(71, 16)
        Me.Label31.TabIndex = 135
        Me.Label31.Text = "Fenstertyp"
        '
        'CB_Funktionsfuge
        '
        Me.CB_Funktionsfuge.BackColor = System.Drawing.Color.LightYellow
        Me.CB_Funktionsfuge.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_Funktionsfuge.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Funktionsfuge.FormattingEnabled = True
        Me.CB_Funktionsfuge.Items.AddRange(New Object() {"ohne oder mit beschädigten Falzdichtungen", "verzogener, nicht dicht schließender Flügelrahmen", "mit einer umlaufenden Falzdichtung", "mit mehreren umlaufenden Falzdichtungen"})
        Me.CB_Funktionsfuge.Location = New System.Drawing.Point(97, 91)
        Me.CB_Funktionsfuge.Name = "CB_Funktionsfuge"
        Me.CB_Funktionsfuge.Size = New System.Drawing.Size(311, 24)
        Me.CB_Funktionsfuge.TabIndex = 8
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label30.Location = New System.Drawing.Point(3, 94)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(98, 16)
        Me.Label30.TabIndex = 133
        Me.Label30.Text = "Funktionsfugen"
        '
        'NUD_Fluegelrahmen
        '
        Me.NUD_Fluegelrahmen.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD_Fluegelrahmen.Location = New System.Drawing.Point(394, 67)
        Me.NUD_Fluegelrahmen.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NUD_Fluegelrahmen.Name = "NUD_Fluegelrahmen"
        Me.NUD_Fluegelrahmen.Size = New System.Drawing.Size(70, 22)
        Me.NUD_Fluegelrahmen.TabIndex = 7
        Me.NUD_Fluegelrahmen.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NUD_Blendrahmen
        '
        Me.NUD_Blendrahmen.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD_Blendrahmen.Location = New System.Drawing.Point(197, 67)
        Me.NUD_Blendrahmen.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NUD_Blendrahmen.Name = "NUD_Blendrahmen"
        Me.NUD_Blendrahmen.Size = New System.Drawing.Size(69, 22)
        Me.NUD_Blendrahmen.TabIndex = 6
        Me.NUD_Blendrahmen.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label29.Location = New System.Drawing.Point(302, 69)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(90, 16)
        Me.Label29.TabIndex = 130
        Me.Label29.Text = "Flügelrahmen"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label28.Location = New System.Drawing.Point(107, 69)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(88, 16)
        Me.Label28.TabIndex = 129
        Me.Label28.Text = "Blendrahmen"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label27.Location = New System.Drawing.Point(3, 69)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(84, 16)
        Me.Label27.TabIndex = 128
        Me.Label27.Text = "Rahmentiefe"
        '
        'CB_HolzAlu
        '
        Me.CB_HolzAlu.BackColor = System.Drawing.Color.LightYellow
        Me.CB_HolzAlu.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_HolzAlu.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_HolzAlu.FormattingEnabled = True
        Me.CB_HolzAlu.Items.AddRange(New Object() {"Aluminium außen ungedämmt", "Holzrahmen glasumgreifend, mit Metallabdeckung", "Aluminium-Blende gedämmt"})
        Me.CB_HolzAlu.Location = New System.Drawing.Point(274, 40)
        Me.CB_HolzAlu.Name = "CB_HolzAlu"
        Me.CB_HolzAlu.Size = New System.Drawing.Size(303, 24)
        Me.CB_HolzAlu.TabIndex = 4
        Me.CB_HolzAlu.Visible = False
        '
        'CB_Kunststoff
        '
        Me.CB_Kunststoff.BackColor = System.Drawing.Color.LightYellow
        Me.CB_Kunststoff.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_Kunststoff.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Kunststoff.FormattingEnabled = True
        Me.CB_Kunststoff.Items.AddRange(New Object() {"PVC-Hohlprofil: 2 Hohlkammern (bis etwa 1983)", "PVC-Hohlprofil: >= 3 Hohlkammern (d > 60 mm)", "PVC-Hohlprofil: >= 5 Hohlkammern (ab etwa 1995)"})
        Me.CB_Kunststoff.Location = New System.Drawing.Point(274, 39)
        Me.CB_Kunststoff.Name = "CB_Kunststoff"
        Me.CB_Kunststoff.Size = New System.Drawing.Size(322, 24)
        Me.CB_Kunststoff.TabIndex = 5
        Me.CB_Kunststoff.Visible = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label12.Location = New System.Drawing.Point(3, 15)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(74, 16)
        Me.Label12.TabIndex = 116
        Me.Label12.Text = "Rahmenart"
        '
        'CB_Rahmenmaterial
        '
        Me.CB_Rahmenmaterial.BackColor = System.Drawing.Color.LightYellow
        Me.CB_Rahmenmaterial.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_Rahmenmaterial.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Rahmenmaterial.FormattingEnabled = True
        Me.CB_Rahmenmaterial.Items.AddRange(New Object() {"Holz", "Kunststoff", "Aluminium oder Stahl", "Holz-Aluminium"})
        Me.CB_Rahmenmaterial.Location = New System.Drawing.Point(110, 39)
        Me.CB_Rahmenmaterial.Name = "CB_Rahmenmaterial"
        Me.CB_Rahmenmaterial.Size = New System.Drawing.Size(158, 24)
        Me.CB_Rahmenmaterial.TabIndex = 1
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label13.Location = New System.Drawing.Point(3, 42)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(107, 16)
        Me.Label13.TabIndex = 115
        Me.Label13.Text = "Rahmenmaterial"
        '
        'CB_Rahmenart
        '
        Me.CB_Rahmenart.BackColor = System.Drawing.Color.LightYellow
        Me.CB_Rahmenart.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_Rahmenart.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Rahmenart.FormattingEnabled = True
        Me.CB_Rahmenart.Items.AddRange(New Object() {"Einfachfenster", "Verbundfenster", "Kastenfenster"})
        Me.CB_Rahmenart.Location = New System.Drawing.Point(110, 12)
        Me.CB_Rahmenart.Name = "CB_Rahmenart"
        Me.CB_Rahmenart.Size = New System.Drawing.Size(158, 24)
        Me.CB_Rahmenart.TabIndex = 0
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.CB_ReferenzTyp)
        Me.TabPage7.Controls.Add(Me.Label91)
        Me.TabPage7.Controls.Add(Me.GB_Rollladen)
        Me.TabPage7.Controls.Add(Me.GroupBox9)
        Me.TabPage7.Controls.Add(Me.GB_Rahmen)
        Me.TabPage7.Controls.Add(Me.ChB_Typ)
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(634, 474)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "Austauschfenster"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'CB_ReferenzTyp
        '
        Me.CB_ReferenzTyp.BackColor = System.Drawing.Color.CornflowerBlue
        Me.CB_ReferenzTyp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.CB_ReferenzTyp.FormattingEnabled = True
        Me.CB_ReferenzTyp.Location = New System.Drawing.Point(268, 420)
        Me.CB_ReferenzTyp.Name = "CB_ReferenzTyp"
        Me.CB_ReferenzTyp.Size = New System.Drawing.Size(258, 24)
        Me.CB_ReferenzTyp.TabIndex = 3
        '
        'Label91
        '
        Me.Label91.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Label91.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label91.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label91.Location = New System.Drawing.Point(117, 418)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(413, 28)
        Me.Label91.TabIndex = 299
        Me.Label91.Text = "Referenzfenster-Typ"
        Me.Label91.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GB_Rollladen
        '
        Me.GB_Rollladen.Controls.Add(Me.Panel_Rolladen)
        Me.GB_Rollladen.Controls.Add(Me.ChB_A_RL_VonBestand)
        Me.GB_Rollladen.Location = New System.Drawing.Point(8, 291)
        Me.GB_Rollladen.Name = "GB_Rollladen"
        Me.GB_Rollladen.Size = New System.Drawing.Size(623, 107)
        Me.GB_Rollladen.TabIndex = 2
        Me.GB_Rollladen.TabStop = False
        Me.GB_Rollladen.Text = "Rollladen"
        '
        'Panel_Rolladen
        '
        Me.Panel_Rolladen.Controls.Add(Me.RB_A_RL_Aufsatz)
        Me.Panel_Rolladen.Controls.Add(Me.RB_A_RL_entfaellt)
        Me.Panel_Rolladen.Controls.Add(Me.Panel_Aufsatzrollladenkasten)
        Me.Panel_Rolladen.Location = New System.Drawing.Point(118, 34)
        Me.Panel_Rolladen.Name = "Panel_Rolladen"
        Me.Panel_Rolladen.Size = New System.Drawing.Size(504, 70)
        Me.Panel_Rolladen.TabIndex = 152
        '
        'RB_A_RL_Aufsatz
        '
        Me.RB_A_RL_Aufsatz.AutoSize = True
        Me.RB_A_RL_Aufsatz.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.RB_A_RL_Aufsatz.Location = New System.Drawing.Point(4, 3)
        Me.RB_A_RL_Aufsatz.Name = "RB_A_RL_Aufsatz"
        Me.RB_A_RL_Aufsatz.Size = New System.Drawing.Size(168, 20)
        Me.RB_A_RL_Aufsatz.TabIndex = 23
        Me.RB_A_RL_Aufsatz.TabStop = True
        Me.RB_A_RL_Aufsatz.Text = "neuer Aufsatz-Rollladen"
        Me.RB_A_RL_Aufsatz.UseVisualStyleBackColor = True
        '
        'RB_A_RL_entfaellt
        '
        Me.RB_A_RL_entfaellt.AutoSize = True
        Me.RB_A_RL_entfaellt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.RB_A_RL_entfaellt.Location = New System.Drawing.Point(4, 49)
        Me.RB_A_RL_entfaellt.Name = "RB_A_RL_entfaellt"
        Me.RB_A_RL_entfaellt.Size = New System.Drawing.Size(246, 20)
        Me.RB_A_RL_entfaellt.TabIndex = 26
        Me.RB_A_RL_entfaellt.TabStop = True
        Me.RB_A_RL_entfaellt.Text = "Rollladen entfällt, Fenster wird größer"
        Me.RB_A_RL_entfaellt.UseVisualStyleBackColor = True
        '
        'Panel_Aufsatzrollladenkasten
        '
        Me.Panel_Aufsatzrollladenkasten.Controls.Add(Me.NUD_A_RL_Durchgangskoeff)
        Me.Panel_Aufsatzrollladenkasten.Controls.Add(Me.NUD_A_RL_Hoehe)
        Me.Panel_Aufsatzrollladenkasten.Controls.Add(Me.Label34)
        Me.Panel_Aufsatzrollladenkasten.Controls.Add(Me.Label44)
        Me.Panel_Aufsatzrollladenkasten.Location = New System.Drawing.Point(179, 2)
        Me.Panel_Aufsatzrollladenkasten.Name = "Panel_Aufsatzrollladenkasten"
        Me.Panel_Aufsatzrollladenkasten.Size = New System.Drawing.Size(322, 48)
        Me.Panel_Aufsatzrollladenkasten.TabIndex = 148
        '
        'NUD_A_RL_Durchgangskoeff
        '
        Me.NUD_A_RL_Durchgangskoeff.DecimalPlaces = 2
        Me.NUD_A_RL_Durchgangskoeff.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.NUD_A_RL_Durchgangskoeff.Location = New System.Drawing.Point(251, 0)
        Me.NUD_A_RL_Durchgangskoeff.Maximum = New Decimal(New Integer() {59, 0, 0, 65536})
        Me.NUD_A_RL_Durchgangskoeff.Minimum = New Decimal(New Integer() {3, 0, 0, 65536})
        Me.NUD_A_RL_Durchgangskoeff.Name = "NUD_A_RL_Durchgangskoeff"
        Me.NUD_A_RL_Durchgangskoeff.Size = New System.Drawing.Size(69, 22)
        Me.NUD_A_RL_Durchgangskoeff.TabIndex = 24
        Me.NUD_A_RL_Durchgangskoeff.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NUD_A_RL_Durchgangskoeff.Value = New Decimal(New Integer() {8, 0, 0, 65536})
        '
        'NUD_A_RL_Hoehe
        '
        Me.NUD_A_RL_Hoehe.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.NUD_A_RL_Hoehe.Location = New System.Drawing.Point(251, 24)
        Me.NUD_A_RL_Hoehe.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.NUD_A_RL_Hoehe.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NUD_A_RL_Hoehe.Name = "NUD_A_RL_Hoehe"
        Me.NUD_A_RL_Hoehe.Size = New System.Drawing.Size(69, 22)
        Me.NUD_A_RL_Hoehe.TabIndex = 25
        Me.NUD_A_RL_Hoehe.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NUD_A_RL_Hoehe.Value = New Decimal(New Integer() {200, 0, 0, 0})
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label34.Location = New System.Drawing.Point(1, 3)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(244, 16)
        Me.Label34.TabIndex = 298
        Me.Label34.Text = "Wärmedurchgangskoeffizient [W/(m² K)]"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label44.Location = New System.Drawing.Point(2, 30)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(248, 16)
        Me.Label44.TabIndex = 147
        Me.Label44.Text = "Höhe des neuen Rollladenkastens [mm]"
        '
        'ChB_A_RL_VonBestand
        '
        Me.ChB_A_RL_VonBestand.AutoSize = True
        Me.ChB_A_RL_VonBestand.Checked = True
        Me.ChB_A_RL_VonBestand.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChB_A_RL_VonBestand.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.ChB_A_RL_VonBestand.Location = New System.Drawing.Point(1, 15)
        Me.ChB_A_RL_VonBestand.Name = "ChB_A_RL_VonBestand"
        Me.ChB_A_RL_VonBestand.Size = New System.Drawing.Size(255, 20)
        Me.ChB_A_RL_VonBestand.TabIndex = 22
        Me.ChB_A_RL_VonBestand.Text = "Konstruktion von Bestand übernehmen"
        Me.ChB_A_RL_VonBestand.UseVisualStyleBackColor = True
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.Panel9)
        Me.GroupBox9.Controls.Add(Me.Panel_Fenstertyp)
        Me.GroupBox9.Location = New System.Drawing.Point(8, 3)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(630, 241)
        Me.GroupBox9.TabIndex = 0
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Fenstertyp"
        '
        'Panel9
        '
        Me.Panel9.Controls.Add(Me.RB_FenstertypVonBestand)
        Me.Panel9.Controls.Add(Me.Label89)
        Me.Panel9.Controls.Add(Me.RB_neuerFenstertyp)
        Me.Panel9.Location = New System.Drawing.Point(2, 13)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(624, 21)
        Me.Panel9.TabIndex = 149
        '
        'RB_FenstertypVonBestand
        '
        Me.RB_FenstertypVonBestand.AutoSize = True
        Me.RB_FenstertypVonBestand.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.RB_FenstertypVonBestand.Location = New System.Drawing.Point(150, 0)
        Me.RB_FenstertypVonBestand.Name = "RB_FenstertypVonBestand"
        Me.RB_FenstertypVonBestand.Size = New System.Drawing.Size(226, 20)
        Me.RB_FenstertypVonBestand.TabIndex = 0
        Me.RB_FenstertypVonBestand.TabStop = True
        Me.RB_FenstertypVonBestand.Text = "von Bestandsfenster übernehmen"
        Me.RB_FenstertypVonBestand.UseVisualStyleBackColor = True
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label89.Location = New System.Drawing.Point(3, 4)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(71, 16)
        Me.Label89.TabIndex = 131
        Me.Label89.Text = "Geometrie"
        '
        'RB_neuerFenstertyp
        '
        Me.RB_neuerFenstertyp.AutoSize = True
        Me.RB_neuerFenstertyp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.RB_neuerFenstertyp.Location = New System.Drawing.Point(421, 0)
        Me.RB_neuerFenstertyp.Name = "RB_neuerFenstertyp"
        Me.RB_neuerFenstertyp.Size = New System.Drawing.Size(203, 20)
        Me.RB_neuerFenstertyp.TabIndex = 1
        Me.RB_neuerFenstertyp.TabStop = True
        Me.RB_neuerFenstertyp.Text = "geänderte Rahmengeometrie"
        Me.RB_neuerFenstertyp.UseVisualStyleBackColor = True
        '
        'Panel_Fenstertyp
        '
        Me.Panel_Fenstertyp.Controls.Add(Me.PB_A_Bemassung)
        Me.Panel_Fenstertyp.Controls.Add(Me.Panel_A_h2)
        Me.Panel_Fenstertyp.Controls.Add(Me.Panel_A_b2)
        Me.Panel_Fenstertyp.Controls.Add(Me.Panel_A_RV_unter_h2)
        Me.Panel_Fenstertyp.Controls.Add(Me.Label82)
        Me.Panel_Fenstertyp.Controls.Add(Me.Label83)
        Me.Panel_Fenstertyp.Controls.Add(Me.Button_A_Fenstertyp)
        Me.Panel_Fenstertyp.Controls.Add(Me.Label84)
        Me.Panel_Fenstertyp.Controls.Add(Me.ChB_A_RV_oben)
        Me.Panel_Fenstertyp.Controls.Add(Me.Label85)
        Me.Panel_Fenstertyp.Controls.Add(Me.NUD_A_RV_h2)
        Me.Panel_Fenstertyp.Controls.Add(Me.NUD_A_a)
        Me.Panel_Fenstertyp.Controls.Add(Me.ChB_A_RV_h1)
        Me.Panel_Fenstertyp.Controls.Add(Me.NUD_A_h1)
        Me.Panel_Fenstertyp.Controls.Add(Me.NUD_A_RV_h1)
        Me.Panel_Fenstertyp.Controls.Add(Me.NUD_A_b1)
        Me.Panel_Fenstertyp.Controls.Add(Me.ChB_A_RV_unten)
        Me.Panel_Fenstertyp.Controls.Add(Me.Label86)
        Me.Panel_Fenstertyp.Controls.Add(Me.NUD_A_RV_unten)
        Me.Panel_Fenstertyp.Controls.Add(Me.Label87)
        Me.Panel_Fenstertyp.Controls.Add(Me.ChB_A_RV_h2)
        Me.Panel_Fenstertyp.Controls.Add(Me.NUD_A_Fenstertyp)
        Me.Panel_Fenstertyp.Controls.Add(Me.NUD_A_RV_oben)
        Me.Panel_Fenstertyp.Controls.Add(Me.Label88)
        Me.Panel_Fenstertyp.Enabled = False
        Me.Panel_Fenstertyp.Location = New System.Drawing.Point(1, 37)
        Me.Panel_Fenstertyp.Name = "Panel_Fenstertyp"
        Me.Panel_Fenstertyp.Size = New System.Drawing.Size(624, 198)
        Me.Panel_Fenstertyp.TabIndex = 150
        '
        'PB_A_Bemassung
        '
        Me.PB_A_Bemassung.BackColor = System.Drawing.Color.Transparent
        Me.PB_A_Bemassung.Image = CType(resources.GetObject("PB_A_Bemassung.Image"), System.Drawing.Image)
        Me.PB_A_Bemassung.Location = New System.Drawing.Point(165, 4)
        Me.PB_A_Bemassung.Name = "PB_A_Bemassung"
        Me.PB_A_Bemassung.Size = New System.Drawing.Size(137, 85)
        Me.PB_A_Bemassung.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PB_A_Bemassung.TabIndex = 355
        Me.PB_A_Bemassung.TabStop = False
        '
        'Panel_A_h2
        '
        Me.Panel_A_h2.Controls.Add(Me.NUD_A_h2)
        Me.Panel_A_h2.Controls.Add(Me.Label45)
        Me.Panel_A_h2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Panel_A_h2.Location = New System.Drawing.Point(121, 169)
        Me.Panel_A_h2.Name = "Panel_A_h2"
        Me.Panel_A_h2.Size = New System.Drawing.Size(102, 25)
        Me.Panel_A_h2.TabIndex = 322
        '
        'NUD_A_h2
        '
        Me.NUD_A_h2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.NUD_A_h2.Location = New System.Drawing.Point(30, 1)
        Me.NUD_A_h2.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.NUD_A_h2.Name = "NUD_A_h2"
        Me.NUD_A_h2.Size = New System.Drawing.Size(69, 22)
        Me.NUD_A_h2.TabIndex = 8
        Me.NUD_A_h2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NUD_A_h2.Value = New Decimal(New Integer() {2000, 0, 0, 0})
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.BackColor = System.Drawing.Color.Transparent
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label45.ForeColor = System.Drawing.Color.DimGray
        Me.Label45.Location = New System.Drawing.Point(11, 3)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(22, 16)
        Me.Label45.TabIndex = 303
        Me.Label45.Text = "h2"
        '
        'Panel_A_b2
        '
        Me.Panel_A_b2.Controls.Add(Me.NUD_A_b2)
        Me.Panel_A_b2.Controls.Add(Me.Label61)
        Me.Panel_A_b2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Panel_A_b2.Location = New System.Drawing.Point(12, 169)
        Me.Panel_A_b2.Name = "Panel_A_b2"
        Me.Panel_A_b2.Size = New System.Drawing.Size(102, 25)
        Me.Panel_A_b2.TabIndex = 321
        '
        'NUD_A_b2
        '
        Me.NUD_A_b2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.NUD_A_b2.Location = New System.Drawing.Point(28, 0)
        Me.NUD_A_b2.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.NUD_A_b2.Name = "NUD_A_b2"
        Me.NUD_A_b2.Size = New System.Drawing.Size(69, 22)
        Me.NUD_A_b2.TabIndex = 7
        Me.NUD_A_b2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NUD_A_b2.Value = New Decimal(New Integer() {860, 0, 0, 0})
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.BackColor = System.Drawing.Color.Transparent
        Me.Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label61.ForeColor = System.Drawing.Color.DimGray
        Me.Label61.Location = New System.Drawing.Point(9, 2)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(23, 16)
        Me.Label61.TabIndex = 302
        Me.Label61.Text = "b2"
        '
        'Panel_A_RV_unter_h2
        '
        Me.Panel_A_RV_unter_h2.Controls.Add(Me.ChB_A_RV_unter_h2)
        Me.Panel_A_RV_unter_h2.Controls.Add(Me.NUD_A_RV_unter_h2)
        Me.Panel_A_RV_unter_h2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Panel_A_RV_unter_h2.Location = New System.Drawing.Point(322, 168)
        Me.Panel_A_RV_unter_h2.Name = "Panel_A_RV_unter_h2"
        Me.Panel_A_RV_unter_h2.Size = New System.Drawing.Size(145, 24)
        Me.Panel_A_RV_unter_h2.TabIndex = 320
        '
        'ChB_A_RV_unter_h2
        '
        Me.ChB_A_RV_unter_h2.AutoSize = True
        Me.ChB_A_RV_unter_h2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.ChB_A_RV_unter_h2.Location = New System.Drawing.Point(1, 4)
        Me.ChB_A_RV_unter_h2.Name = "ChB_A_RV_unter_h2"
        Me.ChB_A_RV_unter_h2.Size = New System.Drawing.Size(73, 20)
        Me.ChB_A_RV_unter_h2.TabIndex = 17
        Me.ChB_A_RV_unter_h2.Text = "unter h2"
        Me.ChB_A_RV_unter_h2.UseVisualStyleBackColor = True
        '
        'NUD_A_RV_unter_h2
        '
        Me.NUD_A_RV_unter_h2.Enabled = False
        Me.NUD_A_RV_unter_h2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.NUD_A_RV_unter_h2.Location = New System.Drawing.Point(74, 1)
        Me.NUD_A_RV_unter_h2.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NUD_A_RV_unter_h2.Name = "NUD_A_RV_unter_h2"
        Me.NUD_A_RV_unter_h2.Size = New System.Drawing.Size(69, 22)
        Me.NUD_A_RV_unter_h2.TabIndex = 18
        Me.NUD_A_RV_unter_h2.Tag = "Ansichtsbreite aus Flügel- und Blendrahmen"
        Me.NUD_A_RV_unter_h2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NUD_A_RV_unter_h2.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.BackColor = System.Drawing.Color.Transparent
        Me.Label82.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label82.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label82.Location = New System.Drawing.Point(8, 102)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(101, 32)
        Me.Label82.TabIndex = 319
        Me.Label82.Text = "Fenstergröße" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[mm]"
        Me.Label82.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.BackColor = System.Drawing.Color.Transparent
        Me.Label83.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label83.ForeColor = System.Drawing.Color.DimGray
        Me.Label83.Location = New System.Drawing.Point(134, 102)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(93, 16)
        Me.Label83.TabIndex = 318
        Me.Label83.Text = "Rahmenbreite"
        '
        'Button_A_Fenstertyp
        '
        Me.Button_A_Fenstertyp.BackColor = System.Drawing.Color.Transparent
        Me.Button_A_Fenstertyp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Button_A_Fenstertyp.Image = CType(resources.GetObject("Button_A_Fenstertyp.Image"), System.Drawing.Image)
        Me.Button_A_Fenstertyp.Location = New System.Drawing.Point(86, 4)
        Me.Button_A_Fenstertyp.Margin = New System.Windows.Forms.Padding(0)
        Me.Button_A_Fenstertyp.Name = "Button_A_Fenstertyp"
        Me.Button_A_Fenstertyp.Size = New System.Drawing.Size(21, 20)
        Me.Button_A_Fenstertyp.TabIndex = 2
        Me.Button_A_Fenstertyp.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Button_A_Fenstertyp.UseVisualStyleBackColor = False
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.BackColor = System.Drawing.Color.Transparent
        Me.Label84.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label84.Location = New System.Drawing.Point(311, 102)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(157, 32)
        Me.Label84.TabIndex = 308
        Me.Label84.Text = "Rahmenverbreiterung" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[mm]"
        Me.Label84.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ChB_A_RV_oben
        '
        Me.ChB_A_RV_oben.AutoSize = True
        Me.ChB_A_RV_oben.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.ChB_A_RV_oben.Location = New System.Drawing.Point(473, 124)
        Me.ChB_A_RV_oben.Name = "ChB_A_RV_oben"
        Me.ChB_A_RV_oben.Size = New System.Drawing.Size(58, 20)
        Me.ChB_A_RV_oben.TabIndex = 11
        Me.ChB_A_RV_oben.Text = "oben"
        Me.ChB_A_RV_oben.UseVisualStyleBackColor = True
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.BackColor = System.Drawing.Color.Transparent
        Me.Label85.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label85.ForeColor = System.Drawing.Color.DimGray
        Me.Label85.Location = New System.Drawing.Point(134, 121)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(16, 16)
        Me.Label85.TabIndex = 307
        Me.Label85.Text = "a"
        '
        'NUD_A_RV_h2
        '
        Me.NUD_A_RV_h2.Enabled = False
        Me.NUD_A_RV_h2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.NUD_A_RV_h2.Location = New System.Drawing.Point(548, 146)
        Me.NUD_A_RV_h2.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NUD_A_RV_h2.Name = "NUD_A_RV_h2"
        Me.NUD_A_RV_h2.Size = New System.Drawing.Size(69, 22)
        Me.NUD_A_RV_h2.TabIndex = 14
        Me.NUD_A_RV_h2.Tag = "Ansichtsbreite aus Flügel- und Blendrahmen"
        Me.NUD_A_RV_h2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NUD_A_RV_h2.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'NUD_A_a
        '
        Me.NUD_A_a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.NUD_A_a.Location = New System.Drawing.Point(151, 119)
        Me.NUD_A_a.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NUD_A_a.Name = "NUD_A_a"
        Me.NUD_A_a.Size = New System.Drawing.Size(69, 22)
        Me.NUD_A_a.TabIndex = 4
        Me.NUD_A_a.Tag = "Ansichtsbreite aus Flügel- und Blendrahmen"
        Me.NUD_A_a.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NUD_A_a.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'ChB_A_RV_h1
        '
        Me.ChB_A_RV_h1.AutoSize = True
        Me.ChB_A_RV_h1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.ChB_A_RV_h1.Location = New System.Drawing.Point(473, 101)
        Me.ChB_A_RV_h1.Name = "ChB_A_RV_h1"
        Me.ChB_A_RV_h1.Size = New System.Drawing.Size(75, 20)
        Me.ChB_A_RV_h1.TabIndex = 9
        Me.ChB_A_RV_h1.Tag = "durch Umgebung"
        Me.ChB_A_RV_h1.Text = "Seite h1"
        Me.ChB_A_RV_h1.UseVisualStyleBackColor = True
        '
        'NUD_A_h1
        '
        Me.NUD_A_h1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.NUD_A_h1.Location = New System.Drawing.Point(151, 146)
        Me.NUD_A_h1.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.NUD_A_h1.Name = "NUD_A_h1"
        Me.NUD_A_h1.Size = New System.Drawing.Size(69, 22)
        Me.NUD_A_h1.TabIndex = 6
        Me.NUD_A_h1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NUD_A_h1.Value = New Decimal(New Integer() {1480, 0, 0, 0})
        '
        'NUD_A_RV_h1
        '
        Me.NUD_A_RV_h1.Enabled = False
        Me.NUD_A_RV_h1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.NUD_A_RV_h1.Location = New System.Drawing.Point(548, 100)
        Me.NUD_A_RV_h1.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NUD_A_RV_h1.Name = "NUD_A_RV_h1"
        Me.NUD_A_RV_h1.Size = New System.Drawing.Size(69, 22)
        Me.NUD_A_RV_h1.TabIndex = 10
        Me.NUD_A_RV_h1.Tag = "Ansichtsbreite aus Flügel- und Blendrahmen"
        Me.NUD_A_RV_h1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NUD_A_RV_h1.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'NUD_A_b1
        '
        Me.NUD_A_b1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.NUD_A_b1.Location = New System.Drawing.Point(40, 146)
        Me.NUD_A_b1.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.NUD_A_b1.Name = "NUD_A_b1"
        Me.NUD_A_b1.Size = New System.Drawing.Size(69, 22)
        Me.NUD_A_b1.TabIndex = 5
        Me.NUD_A_b1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    End Sub

End Class
