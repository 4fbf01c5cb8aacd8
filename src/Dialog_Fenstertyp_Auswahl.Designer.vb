<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Dialog_Fenstertyp_Auswahl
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
        Me.components = New System.ComponentModel.Container()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.Panel_alles = New System.Windows.Forms.Panel()
        Me.Panel_1 = New System.Windows.Forms.Panel()
        Me.Panel_2 = New System.Windows.Forms.Panel()
        Me.Panel_3 = New System.Windows.Forms.Panel()
        Me.Panel_4 = New System.Windows.Forms.Panel()
        Me.Panel_5 = New System.Windows.Forms.Panel()
        Me.Panel_6 = New System.Windows.Forms.Panel()
        Me.Panel_7 = New System.Windows.Forms.Panel()
        Me.Panel_8 = New System.Windows.Forms.Panel()
        Me.Panel_9 = New System.Windows.Forms.Panel()
        Me.Panel_10 = New System.Windows.Forms.Panel()
        Me.Panel_11 = New System.Windows.Forms.Panel()
        Me.Panel_12 = New System.Windows.Forms.Panel()
        Me.Panel_13 = New System.Windows.Forms.Panel()
        Me.Panel_14 = New System.Windows.Forms.Panel()
        Me.Panel_15 = New System.Windows.Forms.Panel()
        Me.PB_1 = New System.Windows.Forms.PictureBox()
        Me.PB_2 = New System.Windows.Forms.PictureBox()
        Me.PB_3 = New System.Windows.Forms.PictureBox()
        Me.PB_4 = New System.Windows.Forms.PictureBox()
        Me.PB_5 = New System.Windows.Forms.PictureBox()
        Me.PB_6 = New System.Windows.Forms.PictureBox()
        Me.PB_7 = New System.Windows.Forms.PictureBox()
        Me.PB_8 = New System.Windows.Forms.PictureBox()
        Me.PB_9 = New System.Windows.Forms.PictureBox()
        Me.PB_10 = New System.Windows.Forms.PictureBox()
        Me.PB_11 = New System.Windows.Forms.PictureBox()
        Me.PB_12 = New System.Windows.Forms.PictureBox()
        Me.PB_13 = New System.Windows.Forms.PictureBox()
        Me.PB_14 = New System.Windows.Forms.PictureBox()
        Me.PB_15 = New System.Windows.Forms.PictureBox()
        Me.PB_Bemassung = New System.Windows.Forms.PictureBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel_alles.SuspendLayout()
        CType(Me.PB_Bemassung, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(440, 223)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(146, 29)
        Me.TableLayoutPanel1.TabIndex = 2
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
        'Panel_alles
        '
        ' Update_Panel/Get_Panel_Selected lesen den Fenstertyp aus dem Namen der Unter-Panels (Panel_<n>).
        ' PB_<n>.Image sind Platzhalter (keine .resx); Modul_Print druckt sie auch ungezeigt.
        Me.Panel_alles.Controls.Add(Me.Panel_1)
        Me.Panel_alles.Controls.Add(Me.Panel_2)
        Me.Panel_alles.Controls.Add(Me.Panel_3)
        Me.Panel_alles.Controls.Add(Me.Panel_4)
        Me.Panel_alles.Controls.Add(Me.Panel_5)
        Me.Panel_alles.Controls.Add(Me.Panel_6)
        Me.Panel_alles.Controls.Add(Me.Panel_7)
        Me.Panel_alles.Controls.Add(Me.Panel_8)
        Me.Panel_alles.Controls.Add(Me.Panel_9)
        Me.Panel_alles.Controls.Add(Me.Panel_10)
        Me.Panel_alles.Controls.Add(Me.Panel_11)
        Me.Panel_alles.Controls.Add(Me.Panel_12)
        Me.Panel_alles.Controls.Add(Me.Panel_13)
        Me.Panel_alles.Controls.Add(Me.Panel_14)
        Me.Panel_alles.Controls.Add(Me.Panel_15)
        Me.Panel_alles.Location = New System.Drawing.Point(12, 12)
        Me.Panel_alles.Name = "Panel_alles"
        Me.Panel_alles.Size = New System.Drawing.Size(370, 238)
        Me.Panel_alles.TabIndex = 0
        '
        'Panel_1
        '
        Me.Panel_1.Controls.Add(Me.PB_1)
        Me.Panel_1.Location = New System.Drawing.Point(5, 5)
        Me.Panel_1.Name = "Panel_1"
        Me.Panel_1.Size = New System.Drawing.Size(66, 70)
        Me.Panel_1.TabIndex = 0
        '
        'Panel_2
        '
        Me.Panel_2.Controls.Add(Me.PB_2)
        Me.Panel_2.Location = New System.Drawing.Point(77, 5)
        Me.Panel_2.Name = "Panel_2"
        Me.Panel_2.Size = New System.Drawing.Size(66, 70)
        Me.Panel_2.TabIndex = 1
        '
        'Panel_3
        '
        Me.Panel_3.Controls.Add(Me.PB_3)
        Me.Panel_3.Location = New System.Drawing.Point(149, 5)
        Me.Panel_3.Name = "Panel_3"
        Me.Panel_3.Size = New System.Drawing.Size(66, 70)
        Me.Panel_3.TabIndex = 2
        '
        'Panel_4
        '
        Me.Panel_4.Controls.Add(Me.PB_4)
        Me.Panel_4.Location = New System.Drawing.Point(221, 5)
        Me.Panel_4.Name = "Panel_4"
        Me.Panel_4.Size = New System.Drawing.Size(66, 70)
        Me.Panel_4.TabIndex = 3
        '
        'Panel_5
        '
        Me.Panel_5.Controls.Add(Me.PB_5)
        Me.Panel_5.Location = New System.Drawing.Point(293, 5)
        Me.Panel_5.Name = "Panel_5"
        Me.Panel_5.Size = New System.Drawing.Size(66, 70)
        Me.Panel_5.TabIndex = 4
        '
        'Panel_6
        '
        Me.Panel_6.Controls.Add(Me.PB_6)
        Me.Panel_6.Location = New System.Drawing.Point(5, 81)
        Me.Panel_6.Name = "Panel_6"
        Me.Panel_6.Size = New System.Drawing.Size(66, 70)
        Me.Panel_6.TabIndex = 5
        '
        'Panel_7
        '
        Me.Panel_7.Controls.Add(Me.PB_7)
        Me.Panel_7.Location = New System.Drawing.Point(77, 81)
        Me.Panel_7.Name = "Panel_7"
        Me.Panel_7.Size = New System.Drawing.Size(66, 70)
        Me.Panel_7.TabIndex = 6
        '
        'Panel_8
        '
        Me.Panel_8.Controls.Add(Me.PB_8)
        Me.Panel_8.Location = New System.Drawing.Point(149, 81)
        Me.Panel_8.Name = "Panel_8"
        Me.Panel_8.Size = New System.Drawing.Size(66, 70)
        Me.Panel_8.TabIndex = 7
        '
        'Panel_9
        '
        Me.Panel_9.Controls.Add(Me.PB_9)
        Me.Panel_9.Location = New System.Drawing.Point(221, 81)
        Me.Panel_9.Name = "Panel_9"
        Me.Panel_9.Size = New System.Drawing.Size(66, 70)
        Me.Panel_9.TabIndex = 8
        '
        'Panel_10
        '
        Me.Panel_10.Controls.Add(Me.PB_10)
        Me.Panel_10.Location = New System.Drawing.Point(293, 81)
        Me.Panel_10.Name = "Panel_10"
        Me.Panel_10.Size = New System.Drawing.Size(66, 70)
        Me.Panel_10.TabIndex = 9
        '
        'Panel_11
        '
        Me.Panel_11.Controls.Add(Me.PB_11)
        Me.Panel_11.Location = New System.Drawing.Point(5, 157)
        Me.Panel_11.Name = "Panel_11"
        Me.Panel_11.Size = New System.Drawing.Size(66, 70)
        Me.Panel_11.TabIndex = 10
        '
        'Panel_12
        '
        Me.Panel_12.Controls.Add(Me.PB_12)
        Me.Panel_12.Location = New System.Drawing.Point(77, 157)
        Me.Panel_12.Name = "Panel_12"
        Me.Panel_12.Size = New System.Drawing.Size(66, 70)
        Me.Panel_12.TabIndex = 11
        '
        'Panel_13
        '
        Me.Panel_13.Controls.Add(Me.PB_13)
        Me.Panel_13.Location = New System.Drawing.Point(149, 157)
        Me.Panel_13.Name = "Panel_13"
        Me.Panel_13.Size = New System.Drawing.Size(66, 70)
        Me.Panel_13.TabIndex = 12
        '
        'Panel_14
        '
        Me.Panel_14.Controls.Add(Me.PB_14)
        Me.Panel_14.Location = New System.Drawing.Point(221, 157)
        Me.Panel_14.Name = "Panel_14"
        Me.Panel_14.Size = New System.Drawing.Size(66, 70)
        Me.Panel_14.TabIndex = 13
        '
        'Panel_15
        '
        Me.Panel_15.Controls.Add(Me.PB_15)
        Me.Panel_15.Location = New System.Drawing.Point(293, 157)
        Me.Panel_15.Name = "Panel_15"
        Me.Panel_15.Size = New System.Drawing.Size(66, 70)
        Me.Panel_15.TabIndex = 14
        '
        'PB_1
        '
        Me.PB_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB_1.Image = New System.Drawing.Bitmap(56, 60)
        Me.PB_1.Location = New System.Drawing.Point(5, 5)
        Me.PB_1.Name = "PB_1"
        Me.PB_1.Size = New System.Drawing.Size(56, 60)
        Me.PB_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ToolTip1.SetToolTip(Me.PB_1, "Dreh- / Kippfenster")
        '
        'PB_2
        '
        Me.PB_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB_2.Image = New System.Drawing.Bitmap(56, 60)
        Me.PB_2.Location = New System.Drawing.Point(5, 5)
        Me.PB_2.Name = "PB_2"
        Me.PB_2.Size = New System.Drawing.Size(56, 60)
        Me.PB_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ToolTip1.SetToolTip(Me.PB_2, "Festverglastes Fenster, Rahmenbreite beachten!")
        '
        'PB_3
        '
        Me.PB_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB_3.Image = New System.Drawing.Bitmap(56, 60)
        Me.PB_3.Location = New System.Drawing.Point(5, 5)
        Me.PB_3.Name = "PB_3"
        Me.PB_3.Size = New System.Drawing.Size(56, 60)
        Me.PB_3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ToolTip1.SetToolTip(Me.PB_3, "Zweiflügliges Fenster mit Stulp oder Pfosten und mit öffenbarem Oberlicht. Kämpfe" &
        "rhöhe ist circa 2/3 der Fensterhöhe.")
        '
        'PB_4
        '
        Me.PB_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB_4.Image = New System.Drawing.Bitmap(56, 60)
        Me.PB_4.Location = New System.Drawing.Point(5, 5)
        Me.PB_4.Name = "PB_4"
        Me.PB_4.Size = New System.Drawing.Size(56, 60)
        Me.PB_4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ToolTip1.SetToolTip(Me.PB_4, "Zweiflügliges Fenster mit Stulp oder Pfosten und festverglastem Oberlicht. Kämpfe" &
        "rhöhe ist circa 2/3 der Fensterhöhe. Für das neue Fenster wird der U-Wert ohne g" &
        "lasteilende Sprossen gerechnet.")
        '
        'PB_5
        '
        Me.PB_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB_5.Image = New System.Drawing.Bitmap(56, 60)
        Me.PB_5.Location = New System.Drawing.Point(5, 5)
        Me.PB_5.Name = "PB_5"
        Me.PB_5.Size = New System.Drawing.Size(56, 60)
        Me.PB_5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ToolTip1.SetToolTip(Me.PB_5, "Schwingflügel-, Wendeflügel- oder Dachflächenfenster")
        '
        'PB_6
        '
        Me.PB_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB_6.Image = New System.Drawing.Bitmap(56, 60)
        Me.PB_6.Location = New System.Drawing.Point(5, 5)
        Me.PB_6.Name = "PB_6"
        Me.PB_6.Size = New System.Drawing.Size(56, 60)
        Me.PB_6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ToolTip1.SetToolTip(Me.PB_6, "Zweiflügliges Fenster mit Stulp")
        '
        'PB_7
        '
        Me.PB_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB_7.Image = New System.Drawing.Bitmap(56, 60)
        Me.PB_7.Location = New System.Drawing.Point(5, 5)
        Me.PB_7.Name = "PB_7"
        Me.PB_7.Size = New System.Drawing.Size(56, 60)
        Me.PB_7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ToolTip1.SetToolTip(Me.PB_7, "zweiflügliges Fenster mit Pfosten")
        '
        'PB_8
        '
        Me.PB_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB_8.Image = New System.Drawing.Bitmap(56, 60)
        Me.PB_8.Location = New System.Drawing.Point(5, 5)
        Me.PB_8.Name = "PB_8"
        Me.PB_8.Size = New System.Drawing.Size(56, 60)
        Me.PB_8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ToolTip1.SetToolTip(Me.PB_8, "Fenster mit Pfosten, eine Seite festverglast.")
        '
        'PB_9
        '
        Me.PB_9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB_9.Image = New System.Drawing.Bitmap(56, 60)
        Me.PB_9.Location = New System.Drawing.Point(5, 5)
        Me.PB_9.Name = "PB_9"
        Me.PB_9.Size = New System.Drawing.Size(56, 60)
        Me.PB_9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ToolTip1.SetToolTip(Me.PB_9, "Fensterelement, festverglast")
        '
        'PB_10
        '
        Me.PB_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB_10.Image = New System.Drawing.Bitmap(56, 60)
        Me.PB_10.Location = New System.Drawing.Point(5, 5)
        Me.PB_10.Name = "PB_10"
        Me.PB_10.Size = New System.Drawing.Size(56, 60)
        Me.PB_10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ToolTip1.SetToolTip(Me.PB_10, "Fenstertür, einflüglig")
        '
        'PB_11
        '
        Me.PB_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB_11.Image = New System.Drawing.Bitmap(56, 60)
        Me.PB_11.Location = New System.Drawing.Point(5, 5)
        Me.PB_11.Name = "PB_11"
        Me.PB_11.Size = New System.Drawing.Size(56, 60)
        Me.PB_11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ToolTip1.SetToolTip(Me.PB_11, "zweiflüglige Fenstertür mit Stulp")
        '
        'PB_12
        '
        Me.PB_12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB_12.Image = New System.Drawing.Bitmap(56, 60)
        Me.PB_12.Location = New System.Drawing.Point(5, 5)
        Me.PB_12.Name = "PB_12"
        Me.PB_12.Size = New System.Drawing.Size(56, 60)
        Me.PB_12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ToolTip1.SetToolTip(Me.PB_12, "Fensterelement mit Schiebetür")
        '
        'PB_13
        '
        Me.PB_13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB_13.Image = New System.Drawing.Bitmap(56, 60)
        Me.PB_13.Location = New System.Drawing.Point(5, 5)
        Me.PB_13.Name = "PB_13"
        Me.PB_13.Size = New System.Drawing.Size(56, 60)
        Me.PB_13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ToolTip1.SetToolTip(Me.PB_13, "Bockfenster, Fenster-Tür-Kombination, Fenster auf Brüstung")
        '
        'PB_14
        '
        Me.PB_14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB_14.Image = New System.Drawing.Bitmap(56, 60)
        Me.PB_14.Location = New System.Drawing.Point(5, 5)
        Me.PB_14.Name = "PB_14"
        Me.PB_14.Size = New System.Drawing.Size(56, 60)
        Me.PB_14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ToolTip1.SetToolTip(Me.PB_14, "Fenster-Tür-Kombination, Brüstungselement festverglast")
        '
        'PB_15
        '
        Me.PB_15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB_15.Image = New System.Drawing.Bitmap(56, 60)
        Me.PB_15.Location = New System.Drawing.Point(5, 5)
        Me.PB_15.Name = "PB_15"
        Me.PB_15.Size = New System.Drawing.Size(56, 60)
        Me.PB_15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ToolTip1.SetToolTip(Me.PB_15, "Fenster-Tür-Kombination, opakes Brüstungselement")
        '
        'PB_Bemassung
        '
        Me.PB_Bemassung.Location = New System.Drawing.Point(400, 17)
        Me.PB_Bemassung.Name = "PB_Bemassung"
        Me.PB_Bemassung.Size = New System.Drawing.Size(184, 127)
        Me.PB_Bemassung.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PB_Bemassung.TabIndex = 1
        Me.PB_Bemassung.TabStop = False
        '
        'Dialog_Fenstertyp_Auswahl
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(598, 264)
        Me.Controls.Add(Me.PB_Bemassung)
        Me.Controls.Add(Me.Panel_alles)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Dialog_Fenstertyp_Auswahl"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Fenstertyp auswählen"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.Panel_alles.ResumeLayout(False)
        CType(Me.PB_Bemassung, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents Panel_alles As System.Windows.Forms.Panel
    Friend WithEvents Panel_1 As System.Windows.Forms.Panel
    Friend WithEvents Panel_2 As System.Windows.Forms.Panel
    Friend WithEvents Panel_3 As System.Windows.Forms.Panel
    Friend WithEvents Panel_4 As System.Windows.Forms.Panel
    Friend WithEvents Panel_5 As System.Windows.Forms.Panel
    Friend WithEvents Panel_6 As System.Windows.Forms.Panel
    Friend WithEvents Panel_7 As System.Windows.Forms.Panel
    Friend WithEvents Panel_8 As System.Windows.Forms.Panel
    Friend WithEvents Panel_9 As System.Windows.Forms.Panel
    Friend WithEvents Panel_10 As System.Windows.Forms.Panel
    Friend WithEvents Panel_11 As System.Windows.Forms.Panel
    Friend WithEvents Panel_12 As System.Windows.Forms.Panel
    Friend WithEvents Panel_13 As System.Windows.Forms.Panel
    Friend WithEvents Panel_14 As System.Windows.Forms.Panel
    Friend WithEvents Panel_15 As System.Windows.Forms.Panel
    Friend WithEvents PB_1 As System.Windows.Forms.PictureBox
    Friend WithEvents PB_2 As System.Windows.Forms.PictureBox
    Friend WithEvents PB_3 As System.Windows.Forms.PictureBox
    Friend WithEvents PB_4 As System.Windows.Forms.PictureBox
    Friend WithEvents PB_5 As System.Windows.Forms.PictureBox
    Friend WithEvents PB_6 As System.Windows.Forms.PictureBox
    Friend WithEvents PB_7 As System.Windows.Forms.PictureBox
    Friend WithEvents PB_8 As System.Windows.Forms.PictureBox
    Friend WithEvents PB_9 As System.Windows.Forms.PictureBox
    Friend WithEvents PB_10 As System.Windows.Forms.PictureBox
    Friend WithEvents PB_11 As System.Windows.Forms.PictureBox
    Friend WithEvents PB_12 As System.Windows.Forms.PictureBox
    Friend WithEvents PB_13 As System.Windows.Forms.PictureBox
    Friend WithEvents PB_14 As System.Windows.Forms.PictureBox
    Friend WithEvents PB_15 As System.Windows.Forms.PictureBox
    Friend WithEvents PB_Bemassung As System.Windows.Forms.PictureBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip

End Class
