<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UserControl_04_Gebaeudeinfo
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
        Me.Button_Standard = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.CB_Gebaeudenutzung = New System.Windows.Forms.ComboBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.NUD_Gebaeude_Baujahr = New System.Windows.Forms.NumericUpDown
        Me.ChB_Saniert = New System.Windows.Forms.CheckBox
        Me.NUD_Saniert = New System.Windows.Forms.NumericUpDown
        Me.Label4 = New System.Windows.Forms.Label
        Me.CB_Heizsystem = New System.Windows.Forms.ComboBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.CB_Lueftung = New System.Windows.Forms.ComboBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.NUD_SollTemperaturen = New System.Windows.Forms.NumericUpDown
        Me.Label7 = New System.Windows.Forms.Label
        Me.NUD_Restnutzung = New System.Windows.Forms.NumericUpDown
        Me.Label8 = New System.Windows.Forms.Label
        Me.CB_Gebaeudehoehe = New System.Windows.Forms.ComboBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.CB_Geschosszahl = New System.Windows.Forms.ComboBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.CB_Gebaeudetyp = New System.Windows.Forms.ComboBox
        CType(Me.NUD_Gebaeude_Baujahr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_Saniert, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_SollTemperaturen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_Restnutzung, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel8.SuspendLayout()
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
        Me.Label1.Size = New System.Drawing.Size(368, 29)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "GEBÄUDEINFORMATIONEN"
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
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(14, 83)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(133, 20)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Gebäudenutzung"
        '
        'CB_Gebaeudenutzung
        '
        Me.CB_Gebaeudenutzung.BackColor = System.Drawing.Color.LightYellow
        Me.CB_Gebaeudenutzung.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_Gebaeudenutzung.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Gebaeudenutzung.FormattingEnabled = True
        Me.CB_Gebaeudenutzung.Items.AddRange(New Object() {"Wohngebäude", "Bürogebäude", "Schule / Kindergarten", "Einzelhandel / Kaufhaus / Gaststätte", "Sportzweckgebäude", "Werkstatt (niedrig beheizt)", "Hotel", "Krankenhaus"})
        Me.CB_Gebaeudenutzung.Location = New System.Drawing.Point(330, 80)
        Me.CB_Gebaeudenutzung.Name = "CB_Gebaeudenutzung"
        Me.CB_Gebaeudenutzung.Size = New System.Drawing.Size(360, 28)
        Me.CB_Gebaeudenutzung.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(14, 119)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(66, 20)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Baujahr"
        '
        'NUD_Gebaeude_Baujahr
        '
        Me.NUD_Gebaeude_Baujahr.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD_Gebaeude_Baujahr.Location = New System.Drawing.Point(330, 116)
        Me.NUD_Gebaeude_Baujahr.Maximum = New Decimal(New Integer() {4000, 0, 0, 0})
        Me.NUD_Gebaeude_Baujahr.Minimum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NUD_Gebaeude_Baujahr.Name = "NUD_Gebaeude_Baujahr"
        Me.NUD_Gebaeude_Baujahr.Size = New System.Drawing.Size(90, 26)
        Me.NUD_Gebaeude_Baujahr.TabIndex = 4
        Me.NUD_Gebaeude_Baujahr.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NUD_Gebaeude_Baujahr.Value = New Decimal(New Integer() {1979, 0, 0, 0})
        '
        'ChB_Saniert
        '
        Me.ChB_Saniert.AutoSize = True
        Me.ChB_Saniert.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChB_Saniert.Location = New System.Drawing.Point(14, 153)
        Me.ChB_Saniert.Name = "ChB_Saniert"
        Me.ChB_Saniert.Size = New System.Drawing.Size(160, 24)
        Me.ChB_Saniert.TabIndex = 5
        Me.ChB_Saniert.Text = "energetisch saniert"
        Me.ChB_Saniert.UseVisualStyleBackColor = True
        '
        'NUD_Saniert
        '
        Me.NUD_Saniert.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD_Saniert.Location = New System.Drawing.Point(330, 152)
        Me.NUD_Saniert.Maximum = New Decimal(New Integer() {4000, 0, 0, 0})
        Me.NUD_Saniert.Minimum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NUD_Saniert.Name = "NUD_Saniert"
        Me.NUD_Saniert.Size = New System.Drawing.Size(90, 26)
        Me.NUD_Saniert.TabIndex = 6
        Me.NUD_Saniert.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NUD_Saniert.Value = New Decimal(New Integer() {1975, 0, 0, 0})
        Me.NUD_Saniert.Enabled = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(14, 191)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(95, 20)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Heizsystem"
        '
        'CB_Heizsystem
        '
        Me.CB_Heizsystem.BackColor = System.Drawing.Color.LightYellow
        Me.CB_Heizsystem.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_Heizsystem.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Heizsystem.FormattingEnabled = True
        Me.CB_Heizsystem.Items.AddRange(New Object() {"Erdgas-Zentralheizung", "Gas-Etagenheizung", "Heizöl-Zentralheizung", "Biomasse-Zentralheizung", "Kohle-Zentralheizung", "Nachtspeicher elektrisch", "Wärmepumpe elektrisch", "Fernwärme", "Einzelfeuerstätten"})
        Me.CB_Heizsystem.Location = New System.Drawing.Point(330, 188)
        Me.CB_Heizsystem.Name = "CB_Heizsystem"
        Me.CB_Heizsystem.Size = New System.Drawing.Size(360, 28)
        Me.CB_Heizsystem.TabIndex = 8
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(14, 227)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(66, 20)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Lüftung"
        '
        'CB_Lueftung
        '
        Me.CB_Lueftung.BackColor = System.Drawing.Color.LightYellow
        Me.CB_Lueftung.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_Lueftung.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Lueftung.FormattingEnabled = True
        Me.CB_Lueftung.Items.AddRange(New Object() {"Lüftungsanlage", "überwiegend Fensterlüftung"})
        Me.CB_Lueftung.Location = New System.Drawing.Point(330, 224)
        Me.CB_Lueftung.Name = "CB_Lueftung"
        Me.CB_Lueftung.Size = New System.Drawing.Size(360, 28)
        Me.CB_Lueftung.TabIndex = 10
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(14, 263)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(199, 20)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "Raumtemperaturen [°C]"
        '
        'NUD_SollTemperaturen
        '
        Me.NUD_SollTemperaturen.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD_SollTemperaturen.Location = New System.Drawing.Point(330, 260)
        Me.NUD_SollTemperaturen.Name = "NUD_SollTemperaturen"
        Me.NUD_SollTemperaturen.Size = New System.Drawing.Size(90, 26)
        Me.NUD_SollTemperaturen.TabIndex = 12
        Me.NUD_SollTemperaturen.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NUD_SollTemperaturen.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(14, 299)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(323, 20)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "Restnutzungsdauer des Gebäudes [a]"
        '
        'NUD_Restnutzung
        '
        Me.NUD_Restnutzung.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD_Restnutzung.Location = New System.Drawing.Point(330, 296)
        Me.NUD_Restnutzung.Name = "NUD_Restnutzung"
        Me.NUD_Restnutzung.Size = New System.Drawing.Size(90, 26)
        Me.NUD_Restnutzung.TabIndex = 14
        Me.NUD_Restnutzung.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NUD_Restnutzung.Value = New Decimal(New Integer() {30, 0, 0, 0})
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(14, 335)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(104, 20)
        Me.Label8.TabIndex = 15
        Me.Label8.Text = "Gebäudehöhe"
        '
        'CB_Gebaeudehoehe
        '
        Me.CB_Gebaeudehoehe.BackColor = System.Drawing.Color.LightYellow
        Me.CB_Gebaeudehoehe.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_Gebaeudehoehe.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Gebaeudehoehe.FormattingEnabled = True
        Me.CB_Gebaeudehoehe.Items.AddRange(New Object() {"unter 8 m", "8 m bis 20 m", "20 m bis 100 m", "über 100 m"})
        Me.CB_Gebaeudehoehe.Location = New System.Drawing.Point(330, 332)
        Me.CB_Gebaeudehoehe.Name = "CB_Gebaeudehoehe"
        Me.CB_Gebaeudehoehe.Size = New System.Drawing.Size(360, 28)
        Me.CB_Gebaeudehoehe.TabIndex = 16
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(14, 371)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(114, 20)
        Me.Label9.TabIndex = 17
        Me.Label9.Text = "Geschosszahl"
        '
        'CB_Geschosszahl
        '
        Me.CB_Geschosszahl.BackColor = System.Drawing.Color.LightYellow
        Me.CB_Geschosszahl.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_Geschosszahl.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Geschosszahl.FormattingEnabled = True
        Me.CB_Geschosszahl.Items.AddRange(New Object() {"bis zu 2 Vollgeschossen", "über 2 Vollgeschosse"})
        Me.CB_Geschosszahl.Location = New System.Drawing.Point(330, 368)
        Me.CB_Geschosszahl.Name = "CB_Geschosszahl"
        Me.CB_Geschosszahl.Size = New System.Drawing.Size(360, 28)
        Me.CB_Geschosszahl.TabIndex = 18
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(14, 407)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(95, 20)
        Me.Label10.TabIndex = 19
        Me.Label10.Text = "Gebäudetyp"
        '
        'CB_Gebaeudetyp
        '
        Me.CB_Gebaeudetyp.BackColor = System.Drawing.Color.LightYellow
        Me.CB_Gebaeudetyp.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_Gebaeudetyp.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Gebaeudetyp.FormattingEnabled = True
        Me.CB_Gebaeudetyp.Items.AddRange(New Object() {"Einfamilienhaus freistehend", "Doppelhaushälfte / Reihenendhaus", "Reihenmittelhaus", "Mehrfamilienhaus"})
        Me.CB_Gebaeudetyp.Location = New System.Drawing.Point(330, 404)
        Me.CB_Gebaeudetyp.Name = "CB_Gebaeudetyp"
        Me.CB_Gebaeudetyp.Size = New System.Drawing.Size(360, 28)
        Me.CB_Gebaeudetyp.TabIndex = 20
        '
        'UserControl_04_Gebaeudeinfo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Window
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.CB_Gebaeudetyp)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.CB_Geschosszahl)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.CB_Gebaeudehoehe)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.NUD_Restnutzung)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.NUD_SollTemperaturen)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.CB_Lueftung)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.CB_Heizsystem)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.NUD_Saniert)
        Me.Controls.Add(Me.ChB_Saniert)
        Me.Controls.Add(Me.NUD_Gebaeude_Baujahr)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.CB_Gebaeudenutzung)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Panel8)
        Me.Name = "UserControl_04_Gebaeudeinfo"
        Me.Size = New System.Drawing.Size(839, 586)
        CType(Me.NUD_Gebaeude_Baujahr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Saniert, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_SollTemperaturen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Restnutzung, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button_Standard As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents CB_Gebaeudenutzung As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents NUD_Gebaeude_Baujahr As System.Windows.Forms.NumericUpDown
    Friend WithEvents ChB_Saniert As System.Windows.Forms.CheckBox
    Friend WithEvents NUD_Saniert As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents CB_Heizsystem As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents CB_Lueftung As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents NUD_SollTemperaturen As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents NUD_Restnutzung As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents CB_Gebaeudehoehe As System.Windows.Forms.ComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents CB_Geschosszahl As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents CB_Gebaeudetyp As System.Windows.Forms.ComboBox

End Class
