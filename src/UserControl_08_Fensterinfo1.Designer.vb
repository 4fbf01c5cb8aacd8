<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UserControl_08_Fensterinfo1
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
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.Button_Standard = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.TB_lfdNr = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.NUD_Anzahl = New System.Windows.Forms.NumericUpDown
        Me.Label4 = New System.Windows.Forms.Label
        Me.CB_Neigung = New System.Windows.Forms.ComboBox
        Me.ChB_Orientierung = New System.Windows.Forms.CheckBox
        Me.CB_Orientierung = New System.Windows.Forms.ComboBox
        Me.ChB_Baujahr = New System.Windows.Forms.CheckBox
        Me.CB_Baujahr = New System.Windows.Forms.ComboBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.CB_Brandschutz = New System.Windows.Forms.ComboBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.CB_Sicherheit = New System.Windows.Forms.ComboBox
        Me.ChB_Schallschutzfenster = New System.Windows.Forms.CheckBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.TB_Kommentar = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.PB_Verschattung = New System.Windows.Forms.PictureBox
        Me.ChB_oben = New System.Windows.Forms.CheckBox
        Me.ChB_vorne = New System.Windows.Forms.CheckBox
        Me.ChB_links = New System.Windows.Forms.CheckBox
        Me.ChB_rechts = New System.Windows.Forms.CheckBox
        Me.Panel8.SuspendLayout()
        CType(Me.NUD_Anzahl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_Verschattung, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel8
        '
        Me.Panel8.Controls.Add(Me.Label1)
        Me.Panel8.Controls.Add(Me.Button_Standard)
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
        Me.Label1.Size = New System.Drawing.Size(185, 29)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "FENSTERINFO"
        '
        'Button_Standard
        '
        Me.Button_Standard.AutoSize = True
        Me.Button_Standard.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Button_Standard.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Standard.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Button_Standard.Location = New System.Drawing.Point(694, 13)
        Me.Button_Standard.Name = "Button_Standard"
        Me.Button_Standard.Size = New System.Drawing.Size(124, 33)
        Me.Button_Standard.TabIndex = 1
        Me.Button_Standard.Text = "Standardwerte"
        Me.Button_Standard.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(14, 75)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(94, 20)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Bezeichnung"
        '
        'TB_lfdNr
        '
        Me.TB_lfdNr.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_lfdNr.Location = New System.Drawing.Point(200, 72)
        Me.TB_lfdNr.Name = "TB_lfdNr"
        Me.TB_lfdNr.Size = New System.Drawing.Size(340, 26)
        Me.TB_lfdNr.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(14, 111)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(58, 20)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Anzahl"
        '
        'NUD_Anzahl
        '
        Me.NUD_Anzahl.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD_Anzahl.Location = New System.Drawing.Point(200, 108)
        Me.NUD_Anzahl.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NUD_Anzahl.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUD_Anzahl.Name = "NUD_Anzahl"
        Me.NUD_Anzahl.Size = New System.Drawing.Size(70, 26)
        Me.NUD_Anzahl.TabIndex = 4
        Me.NUD_Anzahl.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NUD_Anzahl.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(14, 147)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(65, 20)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "Neigung"
        '
        'CB_Neigung
        '
        Me.CB_Neigung.BackColor = System.Drawing.Color.LightYellow
        Me.CB_Neigung.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_Neigung.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Neigung.FormattingEnabled = True
        Me.CB_Neigung.Items.AddRange(New Object() {"90° senkrecht", "60°", "45°", "30°", "0° horizontal"})
        Me.CB_Neigung.Location = New System.Drawing.Point(200, 144)
        Me.CB_Neigung.Name = "CB_Neigung"
        Me.CB_Neigung.Size = New System.Drawing.Size(200, 28)
        Me.CB_Neigung.TabIndex = 6
        '
        'ChB_Orientierung
        '
        Me.ChB_Orientierung.AutoSize = True
        Me.ChB_Orientierung.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChB_Orientierung.Location = New System.Drawing.Point(16, 184)
        Me.ChB_Orientierung.Name = "ChB_Orientierung"
        Me.ChB_Orientierung.Size = New System.Drawing.Size(283, 24)
        Me.ChB_Orientierung.TabIndex = 7
        Me.ChB_Orientierung.Text = "Orientierung abweichend von Fassade"
        Me.ChB_Orientierung.UseVisualStyleBackColor = True
        '
        'CB_Orientierung
        '
        Me.CB_Orientierung.BackColor = System.Drawing.Color.LightYellow
        Me.CB_Orientierung.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_Orientierung.Enabled = False
        Me.CB_Orientierung.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Orientierung.FormattingEnabled = True
        Me.CB_Orientierung.Items.AddRange(New Object() {"Nord", "Nord-Ost", "Ost", "Süd-Ost", "Süd", "Süd-West", "West", "Nord-West"})
        Me.CB_Orientierung.Location = New System.Drawing.Point(340, 182)
        Me.CB_Orientierung.Name = "CB_Orientierung"
        Me.CB_Orientierung.Size = New System.Drawing.Size(200, 28)
        Me.CB_Orientierung.TabIndex = 8
        '
        'ChB_Baujahr
        '
        Me.ChB_Baujahr.AutoSize = True
        Me.ChB_Baujahr.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChB_Baujahr.Location = New System.Drawing.Point(16, 222)
        Me.ChB_Baujahr.Name = "ChB_Baujahr"
        Me.ChB_Baujahr.Size = New System.Drawing.Size(306, 24)
        Me.ChB_Baujahr.TabIndex = 9
        Me.ChB_Baujahr.Text = "Baualtersklasse abweichend vom Gebäude"
        Me.ChB_Baujahr.UseVisualStyleBackColor = True
        '
        'CB_Baujahr
        '
        Me.CB_Baujahr.BackColor = System.Drawing.Color.LightYellow
        Me.CB_Baujahr.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_Baujahr.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Baujahr.FormattingEnabled = True
        Me.CB_Baujahr.Items.AddRange(New Object() {"vor 1978", "1978 bis 1989", "1989 bis 1998", "1998 bis 2005", "nach 2005", "unbekannt"})
        Me.CB_Baujahr.Location = New System.Drawing.Point(340, 220)
        Me.CB_Baujahr.Name = "CB_Baujahr"
        Me.CB_Baujahr.Size = New System.Drawing.Size(200, 28)
        Me.CB_Baujahr.TabIndex = 10
        Me.CB_Baujahr.Visible = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(14, 261)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(93, 20)
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "Brandschutz"
        '
        'CB_Brandschutz
        '
        Me.CB_Brandschutz.BackColor = System.Drawing.Color.LightYellow
        Me.CB_Brandschutz.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_Brandschutz.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Brandschutz.FormattingEnabled = True
        Me.CB_Brandschutz.Items.AddRange(New Object() {"keine Anforderungen", "G-Verglasung (ohne Strahlungsschutz)", "F-Verglasung (mit Strahlungsschutz)"})
        Me.CB_Brandschutz.Location = New System.Drawing.Point(200, 258)
        Me.CB_Brandschutz.Name = "CB_Brandschutz"
        Me.CB_Brandschutz.Size = New System.Drawing.Size(340, 28)
        Me.CB_Brandschutz.TabIndex = 12
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(14, 299)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(78, 20)
        Me.Label6.TabIndex = 13
        Me.Label6.Text = "Sicherheit"
        '
        'CB_Sicherheit
        '
        Me.CB_Sicherheit.BackColor = System.Drawing.Color.LightYellow
        Me.CB_Sicherheit.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_Sicherheit.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Sicherheit.FormattingEnabled = True
        Me.CB_Sicherheit.Items.AddRange(New Object() {"ohne weitere Schutzfunktion", "einbruchhemmendes Fenster", "durchwurfhemmende Verglasung", "durchbruchhemmende Verglasung", "absturzsichere Verglasung (TRAV)"})
        Me.CB_Sicherheit.Location = New System.Drawing.Point(200, 296)
        Me.CB_Sicherheit.Name = "CB_Sicherheit"
        Me.CB_Sicherheit.Size = New System.Drawing.Size(340, 28)
        Me.CB_Sicherheit.TabIndex = 14
        '
        'ChB_Schallschutzfenster
        '
        Me.ChB_Schallschutzfenster.AutoSize = True
        Me.ChB_Schallschutzfenster.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChB_Schallschutzfenster.Location = New System.Drawing.Point(16, 336)
        Me.ChB_Schallschutzfenster.Name = "ChB_Schallschutzfenster"
        Me.ChB_Schallschutzfenster.Size = New System.Drawing.Size(167, 24)
        Me.ChB_Schallschutzfenster.TabIndex = 15
        Me.ChB_Schallschutzfenster.Text = "Schallschutzfenster"
        Me.ChB_Schallschutzfenster.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(14, 376)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(83, 20)
        Me.Label7.TabIndex = 16
        Me.Label7.Text = "Kommentar"
        '
        'TB_Kommentar
        '
        Me.TB_Kommentar.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_Kommentar.Location = New System.Drawing.Point(16, 402)
        Me.TB_Kommentar.Multiline = True
        Me.TB_Kommentar.Name = "TB_Kommentar"
        Me.TB_Kommentar.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TB_Kommentar.Size = New System.Drawing.Size(524, 160)
        Me.TB_Kommentar.TabIndex = 17
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(580, 75)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(226, 20)
        Me.Label8.TabIndex = 18
        Me.Label8.Text = "Verschattung des Fensters"
        '
        'PB_Verschattung
        '
        Me.PB_Verschattung.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB_Verschattung.Location = New System.Drawing.Point(580, 104)
        Me.PB_Verschattung.Name = "PB_Verschattung"
        Me.PB_Verschattung.Size = New System.Drawing.Size(240, 200)
        Me.PB_Verschattung.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PB_Verschattung.TabIndex = 19
        Me.PB_Verschattung.TabStop = False
        '
        'ChB_oben
        '
        Me.ChB_oben.AutoSize = True
        Me.ChB_oben.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChB_oben.Location = New System.Drawing.Point(580, 316)
        Me.ChB_oben.Name = "ChB_oben"
        Me.ChB_oben.Size = New System.Drawing.Size(62, 24)
        Me.ChB_oben.TabIndex = 20
        Me.ChB_oben.Text = "oben"
        Me.ChB_oben.UseVisualStyleBackColor = True
        '
        'ChB_vorne
        '
        Me.ChB_vorne.AutoSize = True
        Me.ChB_vorne.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChB_vorne.Location = New System.Drawing.Point(700, 316)
        Me.ChB_vorne.Name = "ChB_vorne"
        Me.ChB_vorne.Size = New System.Drawing.Size(68, 24)
        Me.ChB_vorne.TabIndex = 21
        Me.ChB_vorne.Text = "vorne"
        Me.ChB_vorne.UseVisualStyleBackColor = True
        '
        'ChB_links
        '
        Me.ChB_links.AutoSize = True
        Me.ChB_links.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChB_links.Location = New System.Drawing.Point(580, 346)
        Me.ChB_links.Name = "ChB_links"
        Me.ChB_links.Size = New System.Drawing.Size(115, 24)
        Me.ChB_links.TabIndex = 22
        Me.ChB_links.Text = "seitlich links"
        Me.ChB_links.UseVisualStyleBackColor = True
        '
        'ChB_rechts
        '
        Me.ChB_rechts.AutoSize = True
        Me.ChB_rechts.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChB_rechts.Location = New System.Drawing.Point(700, 346)
        Me.ChB_rechts.Name = "ChB_rechts"
        Me.ChB_rechts.Size = New System.Drawing.Size(125, 24)
        Me.ChB_rechts.TabIndex = 23
        Me.ChB_rechts.Text = "seitlich rechts"
        Me.ChB_rechts.UseVisualStyleBackColor = True
        '
        'UserControl_08_Fensterinfo1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Window
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.ChB_rechts)
        Me.Controls.Add(Me.ChB_links)
        Me.Controls.Add(Me.ChB_vorne)
        Me.Controls.Add(Me.ChB_oben)
        Me.Controls.Add(Me.PB_Verschattung)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.TB_Kommentar)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.ChB_Schallschutzfenster)
        Me.Controls.Add(Me.CB_Sicherheit)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.CB_Brandschutz)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.CB_Baujahr)
        Me.Controls.Add(Me.ChB_Baujahr)
        Me.Controls.Add(Me.CB_Orientierung)
        Me.Controls.Add(Me.ChB_Orientierung)
        Me.Controls.Add(Me.CB_Neigung)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.NUD_Anzahl)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TB_lfdNr)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Panel8)
        Me.Name = "UserControl_08_Fensterinfo1"
        Me.Size = New System.Drawing.Size(839, 586)
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        CType(Me.NUD_Anzahl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_Verschattung, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button_Standard As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TB_lfdNr As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents NUD_Anzahl As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents CB_Neigung As System.Windows.Forms.ComboBox
    Friend WithEvents ChB_Orientierung As System.Windows.Forms.CheckBox
    Friend WithEvents CB_Orientierung As System.Windows.Forms.ComboBox
    Friend WithEvents ChB_Baujahr As System.Windows.Forms.CheckBox
    Friend WithEvents CB_Baujahr As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents CB_Brandschutz As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents CB_Sicherheit As System.Windows.Forms.ComboBox
    Friend WithEvents ChB_Schallschutzfenster As System.Windows.Forms.CheckBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TB_Kommentar As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents PB_Verschattung As System.Windows.Forms.PictureBox
    Friend WithEvents ChB_oben As System.Windows.Forms.CheckBox
    Friend WithEvents ChB_vorne As System.Windows.Forms.CheckBox
    Friend WithEvents ChB_links As System.Windows.Forms.CheckBox
    Friend WithEvents ChB_rechts As System.Windows.Forms.CheckBox

End Class
