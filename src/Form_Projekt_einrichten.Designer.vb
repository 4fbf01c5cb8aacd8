<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_Projekt_einrichten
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
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.Label_Projektname = New System.Windows.Forms.Label()
        Me.TB_Projektname = New System.Windows.Forms.TextBox()
        Me.Label_Projektverzeichnis = New System.Windows.Forms.Label()
        Me.TB_Projektverzeichnis = New System.Windows.Forms.TextBox()
        Me.Button_Projektverzeichnis = New System.Windows.Forms.Button()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.TableLayoutPanel1.SuspendLayout()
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
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(304, 118)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(146, 29)
        Me.TableLayoutPanel1.TabIndex = 5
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
        'Label_Projektname
        '
        Me.Label_Projektname.AutoSize = True
        Me.Label_Projektname.Location = New System.Drawing.Point(12, 15)
        Me.Label_Projektname.Name = "Label_Projektname"
        Me.Label_Projektname.Size = New System.Drawing.Size(68, 13)
        Me.Label_Projektname.TabIndex = 0
        Me.Label_Projektname.Text = "Projektname:"
        '
        'TB_Projektname
        '
        Me.TB_Projektname.Location = New System.Drawing.Point(15, 31)
        Me.TB_Projektname.Name = "TB_Projektname"
        Me.TB_Projektname.Size = New System.Drawing.Size(400, 20)
        Me.TB_Projektname.TabIndex = 1
        '
        'Label_Projektverzeichnis
        '
        Me.Label_Projektverzeichnis.AutoSize = True
        Me.Label_Projektverzeichnis.Location = New System.Drawing.Point(12, 64)
        Me.Label_Projektverzeichnis.Name = "Label_Projektverzeichnis"
        Me.Label_Projektverzeichnis.Size = New System.Drawing.Size(95, 13)
        Me.Label_Projektverzeichnis.TabIndex = 2
        Me.Label_Projektverzeichnis.Text = "Projektverzeichnis:"
        '
        'TB_Projektverzeichnis
        '
        Me.TB_Projektverzeichnis.Location = New System.Drawing.Point(15, 80)
        Me.TB_Projektverzeichnis.Name = "TB_Projektverzeichnis"
        Me.TB_Projektverzeichnis.Size = New System.Drawing.Size(400, 20)
        Me.TB_Projektverzeichnis.TabIndex = 3
        '
        'Button_Projektverzeichnis
        '
        Me.Button_Projektverzeichnis.Location = New System.Drawing.Point(421, 78)
        Me.Button_Projektverzeichnis.Name = "Button_Projektverzeichnis"
        Me.Button_Projektverzeichnis.Size = New System.Drawing.Size(29, 23)
        Me.Button_Projektverzeichnis.TabIndex = 4
        Me.Button_Projektverzeichnis.Text = "..."
        Me.Button_Projektverzeichnis.UseVisualStyleBackColor = True
        '
        'FolderBrowserDialog1
        '
        Me.FolderBrowserDialog1.Description = "Projektverzeichnis wählen"
        '
        'Form_Projekt_einrichten
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(462, 159)
        Me.Controls.Add(Me.Button_Projektverzeichnis)
        Me.Controls.Add(Me.TB_Projektverzeichnis)
        Me.Controls.Add(Me.Label_Projektverzeichnis)
        Me.Controls.Add(Me.TB_Projektname)
        Me.Controls.Add(Me.Label_Projektname)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form_Projekt_einrichten"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Projekt einrichten"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents Label_Projektname As System.Windows.Forms.Label
    Friend WithEvents TB_Projektname As System.Windows.Forms.TextBox
    Friend WithEvents Label_Projektverzeichnis As System.Windows.Forms.Label
    Friend WithEvents TB_Projektverzeichnis As System.Windows.Forms.TextBox
    Friend WithEvents Button_Projektverzeichnis As System.Windows.Forms.Button
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog

End Class
