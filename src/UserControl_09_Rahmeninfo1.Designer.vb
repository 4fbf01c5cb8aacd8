<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UserControl_09_Rahmeninfo1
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
        Me.CB_Rahmenart = New System.Windows.Forms.ComboBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.CB_Rahmenmaterial = New System.Windows.Forms.ComboBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.CB_Holz = New System.Windows.Forms.ComboBox
        Me.CB_AluStahl = New System.Windows.Forms.ComboBox
        Me.CB_Kunststoff = New System.Windows.Forms.ComboBox
        Me.CB_HolzAlu = New System.Windows.Forms.ComboBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.NUD_Blendrahmen = New System.Windows.Forms.NumericUpDown
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.NUD_Fluegelrahmen = New System.Windows.Forms.NumericUpDown
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.CB_Funktionsfuge = New System.Windows.Forms.ComboBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.CB_Rahmenluefter = New System.Windows.Forms.ComboBox
        Me.Panel8.SuspendLayout()
        CType(Me.NUD_Blendrahmen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_Fluegelrahmen, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Label1.Size = New System.Drawing.Size(172, 29)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "RAHMENINFO"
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
        Me.Label2.Location = New System.Drawing.Point(14, 79)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(84, 20)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Rahmenart"
        '
        'CB_Rahmenart
        '
        Me.CB_Rahmenart.BackColor = System.Drawing.Color.LightYellow
        Me.CB_Rahmenart.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_Rahmenart.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Rahmenart.FormattingEnabled = True
        Me.CB_Rahmenart.Items.AddRange(New Object() {"Einfachfenster", "Verbundfenster", "Kastenfenster"})
        Me.CB_Rahmenart.Location = New System.Drawing.Point(200, 76)
        Me.CB_Rahmenart.Name = "CB_Rahmenart"
        Me.CB_Rahmenart.Size = New System.Drawing.Size(220, 28)
        Me.CB_Rahmenart.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(14, 121)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(119, 20)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Rahmenmaterial"
        '
        'CB_Rahmenmaterial
        '
        Me.CB_Rahmenmaterial.BackColor = System.Drawing.Color.LightYellow
        Me.CB_Rahmenmaterial.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_Rahmenmaterial.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Rahmenmaterial.FormattingEnabled = True
        Me.CB_Rahmenmaterial.Items.AddRange(New Object() {"Holz", "Kunststoff", "Aluminium oder Stahl", "Holz-Aluminium"})
        Me.CB_Rahmenmaterial.Location = New System.Drawing.Point(200, 118)
        Me.CB_Rahmenmaterial.Name = "CB_Rahmenmaterial"
        Me.CB_Rahmenmaterial.Size = New System.Drawing.Size(220, 28)
        Me.CB_Rahmenmaterial.TabIndex = 4
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(14, 163)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(90, 20)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "Ausführung"
        '
        'CB_Holz
        '
        Me.CB_Holz.BackColor = System.Drawing.Color.LightYellow
        Me.CB_Holz.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_Holz.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Holz.FormattingEnabled = True
        Me.CB_Holz.Items.AddRange(New Object() {"Hartholz", "Weichholz"})
        Me.CB_Holz.Location = New System.Drawing.Point(200, 160)
        Me.CB_Holz.Name = "CB_Holz"
        Me.CB_Holz.Size = New System.Drawing.Size(440, 28)
        Me.CB_Holz.TabIndex = 6
        Me.CB_Holz.Visible = False
        '
        'CB_AluStahl
        '
        Me.CB_AluStahl.BackColor = System.Drawing.Color.LightYellow
        Me.CB_AluStahl.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_AluStahl.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_AluStahl.FormattingEnabled = True
        Me.CB_AluStahl.Items.AddRange(New Object() {"mit thermischer Trennung", "ohne thermische Trennung"})
        Me.CB_AluStahl.Location = New System.Drawing.Point(200, 160)
        Me.CB_AluStahl.Name = "CB_AluStahl"
        Me.CB_AluStahl.Size = New System.Drawing.Size(440, 28)
        Me.CB_AluStahl.TabIndex = 7
        Me.CB_AluStahl.Visible = False
        '
        'CB_Kunststoff
        '
        Me.CB_Kunststoff.BackColor = System.Drawing.Color.LightYellow
        Me.CB_Kunststoff.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_Kunststoff.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Kunststoff.FormattingEnabled = True
        Me.CB_Kunststoff.Items.AddRange(New Object() {"PVC-Hohlprofil: 2 Hohlkammern (bis etwa 1983)", "PVC-Hohlprofil: >= 3 Hohlkammern (d > 60 mm)", "PVC-Hohlprofil: >= 5 Hohlkammern (ab etwa 1995)"})
        Me.CB_Kunststoff.Location = New System.Drawing.Point(200, 160)
        Me.CB_Kunststoff.Name = "CB_Kunststoff"
        Me.CB_Kunststoff.Size = New System.Drawing.Size(440, 28)
        Me.CB_Kunststoff.TabIndex = 8
        Me.CB_Kunststoff.Visible = False
        '
        'CB_HolzAlu
        '
        Me.CB_HolzAlu.BackColor = System.Drawing.Color.LightYellow
        Me.CB_HolzAlu.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_HolzAlu.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_HolzAlu.FormattingEnabled = True
        Me.CB_HolzAlu.Items.AddRange(New Object() {"Aluminium außen ungedämmt", "Holzrahmen glasumgreifend, mit Metallabdeckung", "Aluminium-Blende gedämmt"})
        Me.CB_HolzAlu.Location = New System.Drawing.Point(200, 160)
        Me.CB_HolzAlu.Name = "CB_HolzAlu"
        Me.CB_HolzAlu.Size = New System.Drawing.Size(440, 28)
        Me.CB_HolzAlu.TabIndex = 9
        Me.CB_HolzAlu.Visible = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(14, 210)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(108, 20)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "Rahmentiefe"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(14, 243)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(98, 20)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "Blendrahmen"
        '
        'NUD_Blendrahmen
        '
        Me.NUD_Blendrahmen.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD_Blendrahmen.Location = New System.Drawing.Point(200, 240)
        Me.NUD_Blendrahmen.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NUD_Blendrahmen.Name = "NUD_Blendrahmen"
        Me.NUD_Blendrahmen.Size = New System.Drawing.Size(70, 26)
        Me.NUD_Blendrahmen.TabIndex = 12
        Me.NUD_Blendrahmen.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NUD_Blendrahmen.Value = New Decimal(New Integer() {68, 0, 0, 0})
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(276, 243)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(35, 20)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "mm"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(14, 279)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(104, 20)
        Me.Label8.TabIndex = 14
        Me.Label8.Text = "Flügelrahmen"
        '
        'NUD_Fluegelrahmen
        '
        Me.NUD_Fluegelrahmen.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD_Fluegelrahmen.Location = New System.Drawing.Point(200, 276)
        Me.NUD_Fluegelrahmen.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NUD_Fluegelrahmen.Name = "NUD_Fluegelrahmen"
        Me.NUD_Fluegelrahmen.Size = New System.Drawing.Size(70, 26)
        Me.NUD_Fluegelrahmen.TabIndex = 15
        Me.NUD_Fluegelrahmen.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NUD_Fluegelrahmen.Value = New Decimal(New Integer() {68, 0, 0, 0})
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(276, 279)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(35, 20)
        Me.Label9.TabIndex = 16
        Me.Label9.Text = "mm"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(14, 331)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(119, 20)
        Me.Label10.TabIndex = 17
        Me.Label10.Text = "Funktionsfugen"
        '
        'CB_Funktionsfuge
        '
        Me.CB_Funktionsfuge.BackColor = System.Drawing.Color.LightYellow
        Me.CB_Funktionsfuge.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_Funktionsfuge.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Funktionsfuge.FormattingEnabled = True
        Me.CB_Funktionsfuge.Items.AddRange(New Object() {"ohne oder mit beschädigten Falzdichtungen", "verzogener, nicht dicht schließender Flügelrahmen", "mit einer umlaufenden Falzdichtung", "mit mehreren umlaufenden Falzdichtungen"})
        Me.CB_Funktionsfuge.Location = New System.Drawing.Point(200, 328)
        Me.CB_Funktionsfuge.Name = "CB_Funktionsfuge"
        Me.CB_Funktionsfuge.Size = New System.Drawing.Size(440, 28)
        Me.CB_Funktionsfuge.TabIndex = 18
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(14, 373)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(101, 20)
        Me.Label11.TabIndex = 19
        Me.Label11.Text = "Rahmenlüfter"
        '
        'CB_Rahmenluefter
        '
        Me.CB_Rahmenluefter.BackColor = System.Drawing.Color.LightYellow
        Me.CB_Rahmenluefter.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_Rahmenluefter.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Rahmenluefter.FormattingEnabled = True
        Me.CB_Rahmenluefter.Items.AddRange(New Object() {"ohne", "im Blendrahmen", "aufgesetzt"})
        Me.CB_Rahmenluefter.Location = New System.Drawing.Point(200, 370)
        Me.CB_Rahmenluefter.Name = "CB_Rahmenluefter"
        Me.CB_Rahmenluefter.Size = New System.Drawing.Size(220, 28)
        Me.CB_Rahmenluefter.TabIndex = 20
        '
        'UserControl_09_Rahmeninfo1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Window
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.CB_Rahmenluefter)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.CB_Funktionsfuge)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.NUD_Fluegelrahmen)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.NUD_Blendrahmen)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.CB_HolzAlu)
        Me.Controls.Add(Me.CB_Kunststoff)
        Me.Controls.Add(Me.CB_AluStahl)
        Me.Controls.Add(Me.CB_Holz)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.CB_Rahmenmaterial)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.CB_Rahmenart)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Panel8)
        Me.Name = "UserControl_09_Rahmeninfo1"
        Me.Size = New System.Drawing.Size(839, 586)
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        CType(Me.NUD_Blendrahmen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Fluegelrahmen, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button_Standard As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents CB_Rahmenart As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents CB_Rahmenmaterial As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents CB_Holz As System.Windows.Forms.ComboBox
    Friend WithEvents CB_AluStahl As System.Windows.Forms.ComboBox
    Friend WithEvents CB_Kunststoff As System.Windows.Forms.ComboBox
    Friend WithEvents CB_HolzAlu As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents NUD_Blendrahmen As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents NUD_Fluegelrahmen As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents CB_Funktionsfuge As System.Windows.Forms.ComboBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents CB_Rahmenluefter As System.Windows.Forms.ComboBox

End Class
