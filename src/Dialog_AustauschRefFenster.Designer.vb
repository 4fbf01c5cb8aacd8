<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Dialog_AustauschRefFenster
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
        Me.RB_RefFenster = New System.Windows.Forms.RadioButton()
        Me.RB_Werte = New System.Windows.Forms.RadioButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CB_ReferenzTyp = New System.Windows.Forms.ComboBox()
        Me.GB_Paneel = New System.Windows.Forms.GroupBox()
        Me.ChB_P_Durchlasswiderstand = New System.Windows.Forms.CheckBox()
        Me.NUD_P_Durchlasswiderstand = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.ChB_R_Uf = New System.Windows.Forms.CheckBox()
        Me.ChB_R_Rahmenwerkstoff = New System.Windows.Forms.CheckBox()
        Me.CB_R_Rahmenwerkstoff = New System.Windows.Forms.ComboBox()
        Me.NUD_R_Uf = New System.Windows.Forms.NumericUpDown()
        Me.GB_Verglasung = New System.Windows.Forms.GroupBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.ChB_V_Psi = New System.Windows.Forms.CheckBox()
        Me.ChB_V_g = New System.Windows.Forms.CheckBox()
        Me.ChB_V_Ug = New System.Windows.Forms.CheckBox()
        Me.NUD_V_Psi = New System.Windows.Forms.NumericUpDown()
        Me.NUD_V_g = New System.Windows.Forms.NumericUpDown()
        Me.NUD_V_Ug = New System.Windows.Forms.NumericUpDown()
        Me.Panel_RefFenster = New System.Windows.Forms.Panel()
        Me.Panel_Werte = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.GB_Paneel.SuspendLayout()
        CType(Me.NUD_P_Durchlasswiderstand, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.NUD_R_Uf, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GB_Verglasung.SuspendLayout()
        CType(Me.NUD_V_Psi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_V_g, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_V_Ug, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_RefFenster.SuspendLayout()
        Me.Panel_Werte.SuspendLayout()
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
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(503, 328)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(146, 29)
        Me.TableLayoutPanel1.TabIndex = 0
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
        'RB_RefFenster
        '
        Me.RB_RefFenster.AutoSize = True
        Me.RB_RefFenster.Location = New System.Drawing.Point(12, 23)
        Me.RB_RefFenster.Name = "RB_RefFenster"
        Me.RB_RefFenster.Size = New System.Drawing.Size(164, 17)
        Me.RB_RefFenster.TabIndex = 2
        Me.RB_RefFenster.TabStop = True
        Me.RB_RefFenster.Text = "Referenzfenster-Typ ersetzen"
        Me.RB_RefFenster.UseVisualStyleBackColor = True
        '
        'RB_Werte
        '
        Me.RB_Werte.AutoSize = True
        Me.RB_Werte.Location = New System.Drawing.Point(12, 106)
        Me.RB_Werte.Name = "RB_Werte"
        Me.RB_Werte.Size = New System.Drawing.Size(258, 17)
        Me.RB_Werte.TabIndex = 3
        Me.RB_Werte.TabStop = True
        Me.RB_Werte.Text = "einzelne Werte für alle Austauschfenster ersetzen"
        Me.RB_Werte.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(7, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(246, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Alle Referenzfenster durch folgenden Typ ersetzen"
        '
        'CB_ReferenzTyp
        '
        Me.CB_ReferenzTyp.BackColor = System.Drawing.Color.CornflowerBlue
        Me.CB_ReferenzTyp.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_ReferenzTyp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_ReferenzTyp.FormattingEnabled = True
        Me.CB_ReferenzTyp.Location = New System.Drawing.Point(160, 22)
        Me.CB_ReferenzTyp.Name = "CB_ReferenzTyp"
        Me.CB_ReferenzTyp.Size = New System.Drawing.Size(202, 24)
        Me.CB_ReferenzTyp.TabIndex = 71
        '
        'GB_Paneel
        '
        Me.GB_Paneel.Controls.Add(Me.ChB_P_Durchlasswiderstand)
        Me.GB_Paneel.Controls.Add(Me.NUD_P_Durchlasswiderstand)
        Me.GB_Paneel.Location = New System.Drawing.Point(3, 151)
        Me.GB_Paneel.Name = "GB_Paneel"
        Me.GB_Paneel.Size = New System.Drawing.Size(543, 36)
        Me.GB_Paneel.TabIndex = 167
        Me.GB_Paneel.TabStop = False
        Me.GB_Paneel.Text = "Paneel"
        '
        'ChB_P_Durchlasswiderstand
        '
        Me.ChB_P_Durchlasswiderstand.AutoSize = True
        Me.ChB_P_Durchlasswiderstand.Location = New System.Drawing.Point(8, 15)
        Me.ChB_P_Durchlasswiderstand.Name = "ChB_P_Durchlasswiderstand"
        Me.ChB_P_Durchlasswiderstand.Size = New System.Drawing.Size(307, 17)
        Me.ChB_P_Durchlasswiderstand.TabIndex = 157
        Me.ChB_P_Durchlasswiderstand.Text = "Wärmedurchlasswiderstand der opaken Füllung in [m² K/W]"
        Me.ChB_P_Durchlasswiderstand.UseVisualStyleBackColor = True
        '
        'NUD_P_Durchlasswiderstand
        '
        Me.NUD_P_Durchlasswiderstand.DecimalPlaces = 2
        Me.NUD_P_Durchlasswiderstand.Enabled = False
        Me.NUD_P_Durchlasswiderstand.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NUD_P_Durchlasswiderstand.Location = New System.Drawing.Point(473, 13)
        Me.NUD_P_Durchlasswiderstand.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NUD_P_Durchlasswiderstand.Minimum = New Decimal(New Integer() {125, 0, 0, 131072})
        Me.NUD_P_Durchlasswiderstand.Name = "NUD_P_Durchlasswiderstand"
        Me.NUD_P_Durchlasswiderstand.Size = New System.Drawing.Size(58, 20)
        Me.NUD_P_Durchlasswiderstand.TabIndex = 136
        Me.NUD_P_Durchlasswiderstand.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NUD_P_Durchlasswiderstand.Value = New Decimal(New Integer() {167, 0, 0, 131072})
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.ChB_R_Uf)
        Me.GroupBox2.Controls.Add(Me.ChB_R_Rahmenwerkstoff)
        Me.GroupBox2.Controls.Add(Me.CB_R_Rahmenwerkstoff)
        Me.GroupBox2.Controls.Add(Me.NUD_R_Uf)
        Me.GroupBox2.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(543, 60)
        Me.GroupBox2.TabIndex = 168
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Rahmen"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(241, 45)
        Me.Label12.Margin = New System.Windows.Forms.Padding(0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(10, 13)
        Me.Label12.TabIndex = 151
        Me.Label12.Text = "f"
        '
        'ChB_R_Uf
        '
        Me.ChB_R_Uf.AutoSize = True
        Me.ChB_R_Uf.Location = New System.Drawing.Point(8, 37)
        Me.ChB_R_Uf.Name = "ChB_R_Uf"
        Me.ChB_R_Uf.Size = New System.Drawing.Size(298, 17)
        Me.ChB_R_Uf.TabIndex = 153
        Me.ChB_R_Uf.Text = "Rahmenprofil Wärmedurchgangskoeffizient U   [W/(m² K)]"
        Me.ChB_R_Uf.UseVisualStyleBackColor = True
        '
        'ChB_R_Rahmenwerkstoff
        '
        Me.ChB_R_Rahmenwerkstoff.AutoSize = True
        Me.ChB_R_Rahmenwerkstoff.Location = New System.Drawing.Point(8, 18)
        Me.ChB_R_Rahmenwerkstoff.Name = "ChB_R_Rahmenwerkstoff"
        Me.ChB_R_Rahmenwerkstoff.Size = New System.Drawing.Size(109, 17)
        Me.ChB_R_Rahmenwerkstoff.TabIndex = 152
        Me.ChB_R_Rahmenwerkstoff.Text = "Rahmenwerkstoff"
        Me.ChB_R_Rahmenwerkstoff.UseVisualStyleBackColor = True
        '
        'CB_R_Rahmenwerkstoff
        '
        Me.CB_R_Rahmenwerkstoff.BackColor = System.Drawing.Color.LightYellow
        Me.CB_R_Rahmenwerkstoff.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_R_Rahmenwerkstoff.Enabled = False
        Me.CB_R_Rahmenwerkstoff.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_R_Rahmenwerkstoff.FormattingEnabled = True
        Me.CB_R_Rahmenwerkstoff.Items.AddRange(New Object() {"Weichholz", "Hartholz", "Kunststoff", "Aluminium", "Holz-Aluminium", "Verbundrahmen"})
        Me.CB_R_Rahmenwerkstoff.Location = New System.Drawing.Point(395, 14)
        Me.CB_R_Rahmenwerkstoff.Name = "CB_R_Rahmenwerkstoff"
        Me.CB_R_Rahmenwerkstoff.Size = New System.Drawing.Size(136, 21)
        Me.CB_R_Rahmenwerkstoff.TabIndex = 124
        '
        'NUD_R_Uf
        '
        Me.NUD_R_Uf.DecimalPlaces = 2
        Me.NUD_R_Uf.Enabled = False
        Me.NUD_R_Uf.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NUD_R_Uf.Location = New System.Drawing.Point(473, 36)
        Me.NUD_R_Uf.Maximum = New Decimal(New Integer() {59, 0, 0, 65536})
        Me.NUD_R_Uf.Minimum = New Decimal(New Integer() {3, 0, 0, 65536})
        Me.NUD_R_Uf.Name = "NUD_R_Uf"
        Me.NUD_R_Uf.Size = New System.Drawing.Size(58, 20)
        Me.NUD_R_Uf.TabIndex = 125
        Me.NUD_R_Uf.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NUD_R_Uf.Value = New Decimal(New Integer() {12, 0, 0, 65536})
        '
        'GB_Verglasung
        '
        Me.GB_Verglasung.Controls.Add(Me.Label19)
        Me.GB_Verglasung.Controls.Add(Me.ChB_V_Psi)
        Me.GB_Verglasung.Controls.Add(Me.ChB_V_g)
        Me.GB_Verglasung.Controls.Add(Me.ChB_V_Ug)
        Me.GB_Verglasung.Controls.Add(Me.NUD_V_Psi)
        Me.GB_Verglasung.Controls.Add(Me.NUD_V_g)
        Me.GB_Verglasung.Controls.Add(Me.NUD_V_Ug)
        Me.GB_Verglasung.Location = New System.Drawing.Point(3, 65)
        Me.GB_Verglasung.Name = "GB_Verglasung"
        Me.GB_Verglasung.Size = New System.Drawing.Size(543, 82)
        Me.GB_Verglasung.TabIndex = 166
        Me.GB_Verglasung.TabStop = False
        Me.GB_Verglasung.Text = "Verglasung"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(250, 20)
        Me.Label19.Margin = New System.Windows.Forms.Padding(0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(13, 13)
        Me.Label19.TabIndex = 152
        Me.Label19.Text = "g"
        '
        'ChB_V_Psi
        '
        Me.ChB_V_Psi.AutoSize = True
        Me.ChB_V_Psi.Location = New System.Drawing.Point(8, 57)
        Me.ChB_V_Psi.Name = "ChB_V_Psi"
        Me.ChB_V_Psi.Size = New System.Drawing.Size(464, 17)
        Me.ChB_V_Psi.TabIndex = 156
        Me.ChB_V_Psi.Text = "linearer Wärmedurchgangskoeffizient des Abstandhalters nach DIN EN ISO 10077 [W/(m" & _
            " K)]"
        Me.ChB_V_Psi.UseVisualStyleBackColor = True
        '
        'ChB_V_g
        '
        Me.ChB_V_g.AutoSize = True
        Me.ChB_V_g.Location = New System.Drawing.Point(8, 36)
        Me.ChB_V_g.Name = "ChB_V_g"
        Me.ChB_V_g.Size = New System.Drawing.Size(184, 17)
        Me.ChB_V_g.TabIndex = 155
        Me.ChB_V_g.Text = "Gesamtenergiedurchlassgrad g [-]"
        Me.ChB_V_g.UseVisualStyleBackColor = True
        '
        'ChB_V_Ug
        '
        Me.ChB_V_Ug.AutoSize = True
        Me.ChB_V_Ug.Location = New System.Drawing.Point(8, 15)
        Me.ChB_V_Ug.Name = "ChB_V_Ug"
        Me.ChB_V_Ug.Size = New System.Drawing.Size(310, 17)
        Me.ChB_V_Ug.TabIndex = 154
        Me.ChB_V_Ug.Text = "Wärmedurchgangskoeffizient der Verglasung U    [W/(m² K)]"
        Me.ChB_V_Ug.UseVisualStyleBackColor = True
        '
        'NUD_V_Psi
        '
        Me.NUD_V_Psi.DecimalPlaces = 3
        Me.NUD_V_Psi.Enabled = False
        Me.NUD_V_Psi.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NUD_V_Psi.Location = New System.Drawing.Point(473, 55)
        Me.NUD_V_Psi.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUD_V_Psi.Name = "NUD_V_Psi"
        Me.NUD_V_Psi.Size = New System.Drawing.Size(59, 20)
        Me.NUD_V_Psi.TabIndex = 6
        Me.NUD_V_Psi.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NUD_V_Psi.Value = New Decimal(New Integer() {55, 0, 0, 196608})
        '
        'NUD_V_g
        '
        Me.NUD_V_g.DecimalPlaces = 2
        Me.NUD_V_g.Enabled = False
        Me.NUD_V_g.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NUD_V_g.Location = New System.Drawing.Point(473, 34)
        Me.NUD_V_g.Maximum = New Decimal(New Integer() {90, 0, 0, 131072})
        Me.NUD_V_g.Minimum = New Decimal(New Integer() {15, 0, 0, 131072})
        Me.NUD_V_g.Name = "NUD_V_g"
        Me.NUD_V_g.Size = New System.Drawing.Size(59, 20)
        Me.NUD_V_g.TabIndex = 4
        Me.NUD_V_g.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NUD_V_g.Value = New Decimal(New Integer() {62, 0, 0, 131072})
        '
        'NUD_V_Ug
        '
        Me.NUD_V_Ug.DecimalPlaces = 2
        Me.NUD_V_Ug.Enabled = False
        Me.NUD_V_Ug.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NUD_V_Ug.Location = New System.Drawing.Point(473, 13)
        Me.NUD_V_Ug.Maximum = New Decimal(New Integer() {59, 0, 0, 65536})
        Me.NUD_V_Ug.Minimum = New Decimal(New Integer() {3, 0, 0, 65536})
        Me.NUD_V_Ug.Name = "NUD_V_Ug"
        Me.NUD_V_Ug.Size = New System.Drawing.Size(59, 20)
        Me.NUD_V_Ug.TabIndex = 3
        Me.NUD_V_Ug.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NUD_V_Ug.Value = New Decimal(New Integer() {11, 0, 0, 65536})
        '
        'Panel_RefFenster
        '
        Me.Panel_RefFenster.Controls.Add(Me.Label1)
        Me.Panel_RefFenster.Controls.Add(Me.CB_ReferenzTyp)
        Me.Panel_RefFenster.Enabled = False
        Me.Panel_RefFenster.Location = New System.Drawing.Point(24, 42)
        Me.Panel_RefFenster.Name = "Panel_RefFenster"
        Me.Panel_RefFenster.Size = New System.Drawing.Size(393, 54)
        Me.Panel_RefFenster.TabIndex = 169
        '
        'Panel_Werte
        '
        Me.Panel_Werte.Controls.Add(Me.GroupBox2)
        Me.Panel_Werte.Controls.Add(Me.GB_Verglasung)
        Me.Panel_Werte.Controls.Add(Me.GB_Paneel)
        Me.Panel_Werte.Enabled = False
        Me.Panel_Werte.Location = New System.Drawing.Point(24, 125)
        Me.Panel_Werte.Name = "Panel_Werte"
        Me.Panel_Werte.Size = New System.Drawing.Size(583, 189)
        Me.Panel_Werte.TabIndex = 170
        '
        'Dialog_AustauschRefFenster
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(661, 369)
        Me.Controls.Add(Me.Panel_Werte)
        Me.Controls.Add(Me.Panel_RefFenster)
        Me.Controls.Add(Me.RB_Werte)
        Me.Controls.Add(Me.RB_RefFenster)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Dialog_AustauschRefFenster"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Austausch Referenzfenster"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.GB_Paneel.ResumeLayout(False)
        Me.GB_Paneel.PerformLayout()
        CType(Me.NUD_P_Durchlasswiderstand, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.NUD_R_Uf, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GB_Verglasung.ResumeLayout(False)
        Me.GB_Verglasung.PerformLayout()
        CType(Me.NUD_V_Psi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_V_g, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_V_Ug, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_RefFenster.ResumeLayout(False)
        Me.Panel_RefFenster.PerformLayout()
        Me.Panel_Werte.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents RB_RefFenster As System.Windows.Forms.RadioButton
    Friend WithEvents RB_Werte As System.Windows.Forms.RadioButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CB_ReferenzTyp As System.Windows.Forms.ComboBox
    Friend WithEvents GB_Paneel As System.Windows.Forms.GroupBox
    Friend WithEvents NUD_P_Durchlasswiderstand As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents CB_R_Rahmenwerkstoff As System.Windows.Forms.ComboBox
    Friend WithEvents NUD_R_Uf As System.Windows.Forms.NumericUpDown
    Friend WithEvents GB_Verglasung As System.Windows.Forms.GroupBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents NUD_V_Psi As System.Windows.Forms.NumericUpDown
    Friend WithEvents NUD_V_g As System.Windows.Forms.NumericUpDown
    Friend WithEvents NUD_V_Ug As System.Windows.Forms.NumericUpDown
    Friend WithEvents ChB_P_Durchlasswiderstand As System.Windows.Forms.CheckBox
    Friend WithEvents ChB_R_Uf As System.Windows.Forms.CheckBox
    Friend WithEvents ChB_R_Rahmenwerkstoff As System.Windows.Forms.CheckBox
    Friend WithEvents ChB_V_Psi As System.Windows.Forms.CheckBox
    Friend WithEvents ChB_V_g As System.Windows.Forms.CheckBox
    Friend WithEvents ChB_V_Ug As System.Windows.Forms.CheckBox
    Friend WithEvents Panel_RefFenster As System.Windows.Forms.Panel
    Friend WithEvents Panel_Werte As System.Windows.Forms.Panel
End Class
