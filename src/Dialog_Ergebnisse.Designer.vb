<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Dialog_Ergebnisse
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
        Me.LV_Ergebnisse = New System.Windows.Forms.ListView()
        Me.CH_Fassade = New System.Windows.Forms.ColumnHeader()
        Me.CH_Fenster = New System.Windows.Forms.ColumnHeader()
        Me.CH_Uw_Bestand = New System.Windows.Forms.ColumnHeader()
        Me.CH_Uw_Austausch = New System.Windows.Forms.ColumnHeader()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(447, 318)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(73, 29)
        Me.TableLayoutPanel1.TabIndex = 1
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
        'LV_Ergebnisse
        '
        Me.LV_Ergebnisse.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.CH_Fassade, Me.CH_Fenster, Me.CH_Uw_Bestand, Me.CH_Uw_Austausch})
        Me.LV_Ergebnisse.FullRowSelect = True
        Me.LV_Ergebnisse.GridLines = True
        Me.LV_Ergebnisse.HideSelection = False
        Me.LV_Ergebnisse.Location = New System.Drawing.Point(12, 12)
        Me.LV_Ergebnisse.MultiSelect = False
        Me.LV_Ergebnisse.Name = "LV_Ergebnisse"
        Me.LV_Ergebnisse.Size = New System.Drawing.Size(508, 296)
        Me.LV_Ergebnisse.TabIndex = 0
        Me.LV_Ergebnisse.UseCompatibleStateImageBehavior = False
        Me.LV_Ergebnisse.View = System.Windows.Forms.View.Details
        '
        'CH_Fassade
        '
        Me.CH_Fassade.Text = "Fassade"
        Me.CH_Fassade.Width = 130
        '
        'CH_Fenster
        '
        Me.CH_Fenster.Text = "Fenster"
        Me.CH_Fenster.Width = 70
        '
        'CH_Uw_Bestand
        '
        Me.CH_Uw_Bestand.Text = "U-Wert, Bestand [W/(m²K)]"
        Me.CH_Uw_Bestand.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.CH_Uw_Bestand.Width = 150
        '
        'CH_Uw_Austausch
        '
        Me.CH_Uw_Austausch.Text = "U-Wert, Austausch [W/(m²K)]"
        Me.CH_Uw_Austausch.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.CH_Uw_Austausch.Width = 150
        '
        'Dialog_Ergebnisse
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.OK_Button
        Me.ClientSize = New System.Drawing.Size(532, 359)
        Me.Controls.Add(Me.LV_Ergebnisse)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Dialog_Ergebnisse"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Ergebnisse"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents LV_Ergebnisse As System.Windows.Forms.ListView
    Friend WithEvents CH_Fassade As System.Windows.Forms.ColumnHeader
    Friend WithEvents CH_Fenster As System.Windows.Forms.ColumnHeader
    Friend WithEvents CH_Uw_Bestand As System.Windows.Forms.ColumnHeader
    Friend WithEvents CH_Uw_Austausch As System.Windows.Forms.ColumnHeader

End Class
