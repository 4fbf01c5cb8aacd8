<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UserControl_07_Aussenlaermsituation
    Inherits System.Windows.Forms.UserControl

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.RB_keinAussenlaerm = New System.Windows.Forms.RadioButton
        Me.RB_Schalldaemmung = New System.Windows.Forms.RadioButton
        Me.NUD_Schalldaemmung = New System.Windows.Forms.NumericUpDown
        Me.Label7 = New System.Windows.Forms.Label
        Me.RB_Beurteilungspegel = New System.Windows.Forms.RadioButton
        Me.NUD_Beurteilungspegel = New System.Windows.Forms.NumericUpDown
        Me.Label8 = New System.Windows.Forms.Label
        Me.RB_Abschaetzung = New System.Windows.Forms.RadioButton
        Me.Panel_Abschaetzung = New System.Windows.Forms.Panel
        Me.ChB_Strassenverkehr = New System.Windows.Forms.CheckBox
        Me.CB_Strassensituation = New System.Windows.Forms.ComboBox
        Me.CB_StrassenVerkehrtsaufkommen = New System.Windows.Forms.ComboBox
        Me.ChB_Schienenverkehr = New System.Windows.Forms.CheckBox
        Me.CB_Schienenverkehr = New System.Windows.Forms.ComboBox
        Me.Panel8.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.NUD_Schalldaemmung, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_Beurteilungspegel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_Abschaetzung.SuspendLayout()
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
        Me.Label1.Size = New System.Drawing.Size(330, 29)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "AUSSENLÄRMSITUATION"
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
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.RB_keinAussenlaerm)
        Me.Panel2.Controls.Add(Me.RB_Schalldaemmung)
        Me.Panel2.Controls.Add(Me.NUD_Schalldaemmung)
        Me.Panel2.Controls.Add(Me.Label7)
        Me.Panel2.Controls.Add(Me.RB_Beurteilungspegel)
        Me.Panel2.Controls.Add(Me.NUD_Beurteilungspegel)
        Me.Panel2.Controls.Add(Me.Label8)
        Me.Panel2.Controls.Add(Me.RB_Abschaetzung)
        Me.Panel2.Controls.Add(Me.Panel_Abschaetzung)
        Me.Panel2.Location = New System.Drawing.Point(10, 70)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(815, 240)
        Me.Panel2.TabIndex = 1
        '
        'RB_keinAussenlaerm
        '
        Me.RB_keinAussenlaerm.AutoSize = True
        Me.RB_keinAussenlaerm.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RB_keinAussenlaerm.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB_keinAussenlaerm.ForeColor = System.Drawing.Color.Black
        Me.RB_keinAussenlaerm.Location = New System.Drawing.Point(3, 7)
        Me.RB_keinAussenlaerm.Name = "RB_keinAussenlaerm"
        Me.RB_keinAussenlaerm.Size = New System.Drawing.Size(137, 24)
        Me.RB_keinAussenlaerm.TabIndex = 0
        Me.RB_keinAussenlaerm.TabStop = True
        Me.RB_keinAussenlaerm.Text = "kein Außenlärm"
        Me.RB_keinAussenlaerm.UseVisualStyleBackColor = True
        '
        'RB_Schalldaemmung
        '
        Me.RB_Schalldaemmung.AutoSize = True
        Me.RB_Schalldaemmung.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RB_Schalldaemmung.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB_Schalldaemmung.ForeColor = System.Drawing.Color.Black
        Me.RB_Schalldaemmung.Location = New System.Drawing.Point(3, 40)
        Me.RB_Schalldaemmung.Name = "RB_Schalldaemmung"
        Me.RB_Schalldaemmung.Size = New System.Drawing.Size(282, 24)
        Me.RB_Schalldaemmung.TabIndex = 1
        Me.RB_Schalldaemmung.TabStop = True
        Me.RB_Schalldaemmung.Text = "Anforderung an die Schalldämmung"
        Me.RB_Schalldaemmung.UseVisualStyleBackColor = True
        '
        'NUD_Schalldaemmung
        '
        Me.NUD_Schalldaemmung.Enabled = False
        Me.NUD_Schalldaemmung.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD_Schalldaemmung.Location = New System.Drawing.Point(420, 39)
        Me.NUD_Schalldaemmung.Maximum = New Decimal(New Integer() {55, 0, 0, 0})
        Me.NUD_Schalldaemmung.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NUD_Schalldaemmung.Name = "NUD_Schalldaemmung"
        Me.NUD_Schalldaemmung.Size = New System.Drawing.Size(60, 26)
        Me.NUD_Schalldaemmung.TabIndex = 2
        Me.NUD_Schalldaemmung.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NUD_Schalldaemmung.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(486, 42)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(28, 20)
        Me.Label7.TabIndex = 3
        Me.Label7.Text = "dB"
        '
        'RB_Beurteilungspegel
        '
        Me.RB_Beurteilungspegel.AutoSize = True
        Me.RB_Beurteilungspegel.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RB_Beurteilungspegel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB_Beurteilungspegel.ForeColor = System.Drawing.Color.Black
        Me.RB_Beurteilungspegel.Location = New System.Drawing.Point(3, 73)
        Me.RB_Beurteilungspegel.Name = "RB_Beurteilungspegel"
        Me.RB_Beurteilungspegel.Size = New System.Drawing.Size(264, 24)
        Me.RB_Beurteilungspegel.TabIndex = 4
        Me.RB_Beurteilungspegel.TabStop = True
        Me.RB_Beurteilungspegel.Text = "Beurteilungspegel aus Lärmkarte"
        Me.RB_Beurteilungspegel.UseVisualStyleBackColor = True
        '
        'NUD_Beurteilungspegel
        '
        Me.NUD_Beurteilungspegel.Enabled = False
        Me.NUD_Beurteilungspegel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD_Beurteilungspegel.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NUD_Beurteilungspegel.Location = New System.Drawing.Point(420, 72)
        Me.NUD_Beurteilungspegel.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.NUD_Beurteilungspegel.Minimum = New Decimal(New Integer() {45, 0, 0, 0})
        Me.NUD_Beurteilungspegel.Name = "NUD_Beurteilungspegel"
        Me.NUD_Beurteilungspegel.Size = New System.Drawing.Size(60, 26)
        Me.NUD_Beurteilungspegel.TabIndex = 5
        Me.NUD_Beurteilungspegel.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NUD_Beurteilungspegel.Value = New Decimal(New Integer() {45, 0, 0, 0})
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(486, 75)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(47, 20)
        Me.Label8.TabIndex = 6
        Me.Label8.Text = "dB(A)"
        '
        'RB_Abschaetzung
        '
        Me.RB_Abschaetzung.AutoSize = True
        Me.RB_Abschaetzung.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RB_Abschaetzung.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB_Abschaetzung.ForeColor = System.Drawing.Color.Black
        Me.RB_Abschaetzung.Location = New System.Drawing.Point(3, 106)
        Me.RB_Abschaetzung.Name = "RB_Abschaetzung"
        Me.RB_Abschaetzung.Size = New System.Drawing.Size(115, 24)
        Me.RB_Abschaetzung.TabIndex = 7
        Me.RB_Abschaetzung.TabStop = True
        Me.RB_Abschaetzung.Text = "Abschätzung"
        Me.RB_Abschaetzung.UseVisualStyleBackColor = True
        '
        'Panel_Abschaetzung
        '
        Me.Panel_Abschaetzung.Controls.Add(Me.ChB_Strassenverkehr)
        Me.Panel_Abschaetzung.Controls.Add(Me.CB_Strassensituation)
        Me.Panel_Abschaetzung.Controls.Add(Me.CB_StrassenVerkehrtsaufkommen)
        Me.Panel_Abschaetzung.Controls.Add(Me.ChB_Schienenverkehr)
        Me.Panel_Abschaetzung.Controls.Add(Me.CB_Schienenverkehr)
        Me.Panel_Abschaetzung.Enabled = False
        Me.Panel_Abschaetzung.Location = New System.Drawing.Point(2, 138)
        Me.Panel_Abschaetzung.Name = "Panel_Abschaetzung"
        Me.Panel_Abschaetzung.Size = New System.Drawing.Size(800, 90)
        Me.Panel_Abschaetzung.TabIndex = 8
        '
        'ChB_Strassenverkehr
        '
        Me.ChB_Strassenverkehr.AutoSize = True
        Me.ChB_Strassenverkehr.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChB_Strassenverkehr.ForeColor = System.Drawing.Color.Black
        Me.ChB_Strassenverkehr.Location = New System.Drawing.Point(6, 9)
        Me.ChB_Strassenverkehr.Name = "ChB_Strassenverkehr"
        Me.ChB_Strassenverkehr.Size = New System.Drawing.Size(137, 24)
        Me.ChB_Strassenverkehr.TabIndex = 0
        Me.ChB_Strassenverkehr.Text = "Straßenverkehr"
        Me.ChB_Strassenverkehr.UseVisualStyleBackColor = True
        '
        'CB_Strassensituation
        '
        Me.CB_Strassensituation.BackColor = System.Drawing.Color.LightYellow
        Me.CB_Strassensituation.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_Strassensituation.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Strassensituation.FormattingEnabled = True
        Me.CB_Strassensituation.Items.AddRange(New Object() {"", "Wohn- oder Wohnsammelstraße", "Gemeindestraße (2 Streifen)", "Landstraße (2-6 Streifen)", "Autobahn (6 Streifen)"})
        Me.CB_Strassensituation.Location = New System.Drawing.Point(180, 6)
        Me.CB_Strassensituation.Name = "CB_Strassensituation"
        Me.CB_Strassensituation.Size = New System.Drawing.Size(300, 28)
        Me.CB_Strassensituation.TabIndex = 1
        '
        'CB_StrassenVerkehrtsaufkommen
        '
        Me.CB_StrassenVerkehrtsaufkommen.BackColor = System.Drawing.Color.LightYellow
        Me.CB_StrassenVerkehrtsaufkommen.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_StrassenVerkehrtsaufkommen.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_StrassenVerkehrtsaufkommen.FormattingEnabled = True
        Me.CB_StrassenVerkehrtsaufkommen.Items.AddRange(New Object() {"", "gering", "mittel", "stark"})
        Me.CB_StrassenVerkehrtsaufkommen.Location = New System.Drawing.Point(500, 6)
        Me.CB_StrassenVerkehrtsaufkommen.Name = "CB_StrassenVerkehrtsaufkommen"
        Me.CB_StrassenVerkehrtsaufkommen.Size = New System.Drawing.Size(150, 28)
        Me.CB_StrassenVerkehrtsaufkommen.TabIndex = 2
        '
        'ChB_Schienenverkehr
        '
        Me.ChB_Schienenverkehr.AutoSize = True
        Me.ChB_Schienenverkehr.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChB_Schienenverkehr.ForeColor = System.Drawing.Color.Black
        Me.ChB_Schienenverkehr.Location = New System.Drawing.Point(6, 49)
        Me.ChB_Schienenverkehr.Name = "ChB_Schienenverkehr"
        Me.ChB_Schienenverkehr.Size = New System.Drawing.Size(148, 24)
        Me.ChB_Schienenverkehr.TabIndex = 3
        Me.ChB_Schienenverkehr.Text = "Schienenverkehr"
        Me.ChB_Schienenverkehr.UseVisualStyleBackColor = True
        '
        'CB_Schienenverkehr
        '
        Me.CB_Schienenverkehr.BackColor = System.Drawing.Color.LightYellow
        Me.CB_Schienenverkehr.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_Schienenverkehr.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Schienenverkehr.FormattingEnabled = True
        Me.CB_Schienenverkehr.Items.AddRange(New Object() {"", "Straßenbahn Innenstadt", "S-Bahn", "mehrgleisiger Regionalverkehr", "mehrgleisiger Fernverkehr"})
        Me.CB_Schienenverkehr.Location = New System.Drawing.Point(180, 46)
        Me.CB_Schienenverkehr.Name = "CB_Schienenverkehr"
        Me.CB_Schienenverkehr.Size = New System.Drawing.Size(300, 28)
        Me.CB_Schienenverkehr.TabIndex = 4
        '
        'UserControl_07_Aussenlaermsituation
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Window
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel8)
        Me.Name = "UserControl_07_Aussenlaermsituation"
        Me.Size = New System.Drawing.Size(839, 586)
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.NUD_Schalldaemmung, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Beurteilungspegel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_Abschaetzung.ResumeLayout(False)
        Me.Panel_Abschaetzung.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button_Standard As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents RB_keinAussenlaerm As System.Windows.Forms.RadioButton
    Friend WithEvents RB_Schalldaemmung As System.Windows.Forms.RadioButton
    Friend WithEvents NUD_Schalldaemmung As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents RB_Beurteilungspegel As System.Windows.Forms.RadioButton
    Friend WithEvents NUD_Beurteilungspegel As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents RB_Abschaetzung As System.Windows.Forms.RadioButton
    Friend WithEvents Panel_Abschaetzung As System.Windows.Forms.Panel
    Friend WithEvents ChB_Strassenverkehr As System.Windows.Forms.CheckBox
    Friend WithEvents CB_Strassensituation As System.Windows.Forms.ComboBox
    Friend WithEvents CB_StrassenVerkehrtsaufkommen As System.Windows.Forms.ComboBox
    Friend WithEvents ChB_Schienenverkehr As System.Windows.Forms.CheckBox
    Friend WithEvents CB_Schienenverkehr As System.Windows.Forms.ComboBox

End Class
