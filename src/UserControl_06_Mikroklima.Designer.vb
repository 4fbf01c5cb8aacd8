<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UserControl_06_Mikroklima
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
        Me.Label2 = New System.Windows.Forms.Label
        Me.CB_Windexposition = New System.Windows.Forms.ComboBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.CB_Strahlungsaustausch = New System.Windows.Forms.ComboBox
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
        Me.Label1.Size = New System.Drawing.Size(174, 29)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "MIKROKLIMA"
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
        Me.Label2.Size = New System.Drawing.Size(118, 20)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Windexposition"
        '
        'CB_Windexposition
        '
        Me.CB_Windexposition.BackColor = System.Drawing.Color.LightYellow
        Me.CB_Windexposition.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_Windexposition.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Windexposition.FormattingEnabled = True
        Me.CB_Windexposition.Items.AddRange(New Object() {"keine Abschirmung", "durchschnittlich", "deutliche Abschirmung"})
        Me.CB_Windexposition.Location = New System.Drawing.Point(220, 80)
        Me.CB_Windexposition.Name = "CB_Windexposition"
        Me.CB_Windexposition.Size = New System.Drawing.Size(250, 28)
        Me.CB_Windexposition.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(14, 123)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(155, 20)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Strahlungsaustausch"
        '
        'CB_Strahlungsaustausch
        '
        Me.CB_Strahlungsaustausch.BackColor = System.Drawing.Color.LightYellow
        Me.CB_Strahlungsaustausch.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_Strahlungsaustausch.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Strahlungsaustausch.FormattingEnabled = True
        Me.CB_Strahlungsaustausch.Items.AddRange(New Object() {"unverbaut", "durchschnittlich", "eingebettete Lage"})
        Me.CB_Strahlungsaustausch.Location = New System.Drawing.Point(220, 120)
        Me.CB_Strahlungsaustausch.Name = "CB_Strahlungsaustausch"
        Me.CB_Strahlungsaustausch.Size = New System.Drawing.Size(250, 28)
        Me.CB_Strahlungsaustausch.TabIndex = 4
        '
        'UserControl_06_Mikroklima
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Window
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.CB_Strahlungsaustausch)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.CB_Windexposition)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Panel8)
        Me.Name = "UserControl_06_Mikroklima"
        Me.Size = New System.Drawing.Size(839, 586)
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button_Standard As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents CB_Windexposition As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents CB_Strahlungsaustausch As System.Windows.Forms.ComboBox

End Class
