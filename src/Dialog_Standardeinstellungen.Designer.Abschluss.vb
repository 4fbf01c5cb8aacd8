Partial Class Dialog_Standardeinstellungen
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'NUD_A_b1
        '
        Me.NUD_A_b1.Value = New Decimal(New Integer() {1230, 0, 0, 0})
        '
        'ChB_A_RV_unten
        '
        Me.ChB_A_RV_unten.AutoSize = True
        Me.ChB_A_RV_unten.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.ChB_A_RV_unten.Location = New System.Drawing.Point(473, 170)
        Me.ChB_A_RV_unten.Name = "ChB_A_RV_unten"
        Me.ChB_A_RV_unten.Size = New System.Drawing.Size(73, 20)
        Me.ChB_A_RV_unten.TabIndex = 15
        Me.ChB_A_RV_unten.Text = "unter h1"
        Me.ChB_A_RV_unten.UseVisualStyleBackColor = True
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.BackColor = System.Drawing.Color.Transparent
        Me.Label86.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label86.ForeColor = System.Drawing.Color.DimGray
        Me.Label86.Location = New System.Drawing.Point(21, 148)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(23, 16)
        Me.Label86.TabIndex = 298
        Me.Label86.Text = "b1"
        '
        'NUD_A_RV_unten
        '
        Me.NUD_A_RV_unten.Enabled = False
        Me.NUD_A_RV_unten.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.NUD_A_RV_unten.Location = New System.Drawing.Point(548, 169)
        Me.NUD_A_RV_unten.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NUD_A_RV_unten.Name = "NUD_A_RV_unten"
        Me.NUD_A_RV_unten.Size = New System.Drawing.Size(69, 22)
        Me.NUD_A_RV_unten.TabIndex = 16
        Me.NUD_A_RV_unten.Tag = "Ansichtsbreite aus Flügel- und Blendrahmen"
        Me.NUD_A_RV_unten.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NUD_A_RV_unten.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.BackColor = System.Drawing.Color.Transparent
        Me.Label87.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label87.ForeColor = System.Drawing.Color.DimGray
        Me.Label87.Location = New System.Drawing.Point(132, 148)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(22, 16)
        Me.Label87.TabIndex = 299
        Me.Label87.Text = "h1"
        '
        'ChB_A_RV_h2
        '
        Me.ChB_A_RV_h2.AutoSize = True
        Me.ChB_A_RV_h2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.ChB_A_RV_h2.Location = New System.Drawing.Point(473, 147)
        Me.ChB_A_RV_h2.Name = "ChB_A_RV_h2"
        Me.ChB_A_RV_h2.Size = New System.Drawing.Size(75, 20)
        Me.ChB_A_RV_h2.TabIndex = 13
        Me.ChB_A_RV_h2.Tag = "durch Umgebung"
        Me.ChB_A_RV_h2.Text = "Seite h2"
        Me.ChB_A_RV_h2.UseVisualStyleBackColor = True
        '
        'NUD_A_Fenstertyp
        '
        Me.NUD_A_Fenstertyp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.NUD_A_Fenstertyp.Location = New System.Drawing.Point(109, 5)
        Me.NUD_A_Fenstertyp.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.NUD_A_Fenstertyp.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUD_A_Fenstertyp.Name = "NUD_A_Fenstertyp"
        Me.NUD_A_Fenstertyp.Size = New System.Drawing.Size(48, 22)
        Me.NUD_A_Fenstertyp.TabIndex = 3
        Me.NUD_A_Fenstertyp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NUD_A_Fenstertyp.Value = New Decimal(New Integer() {13, 0, 0, 0})
        '
        'NUD_A_RV_oben
        '
        Me.NUD_A_RV_oben.Enabled = False
        Me.NUD_A_RV_oben.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.NUD_A_RV_oben.Location = New System.Drawing.Point(548, 123)
        Me.NUD_A_RV_oben.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NUD_A_RV_oben.Name = "NUD_A_RV_oben"
        Me.NUD_A_RV_oben.Size = New System.Drawing.Size(69, 22)
        Me.NUD_A_RV_oben.TabIndex = 12
        Me.NUD_A_RV_oben.Tag = "Ansichtsbreite aus Flügel- und Blendrahmen"
        Me.NUD_A_RV_oben.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NUD_A_RV_oben.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.BackColor = System.Drawing.Color.Transparent
        Me.Label88.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label88.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label88.Location = New System.Drawing.Point(3, 7)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(81, 16)
        Me.Label88.TabIndex = 296
        Me.Label88.Text = "Fenstertyp"
        '
        'GB_Rahmen
        '
        Me.GB_Rahmen.Controls.Add(Me.ChB_A_Sprossen)
        Me.GB_Rahmen.Controls.Add(Me.Panel_Sprossen)
        Me.GB_Rahmen.Location = New System.Drawing.Point(8, 244)
        Me.GB_Rahmen.Name = "GB_Rahmen"
        Me.GB_Rahmen.Size = New System.Drawing.Size(623, 47)
        Me.GB_Rahmen.TabIndex = 1
        Me.GB_Rahmen.TabStop = False
        Me.GB_Rahmen.Text = "Verglasung"
        '
        'ChB_A_Sprossen
        '
        Me.ChB_A_Sprossen.AutoSize = True
        Me.ChB_A_Sprossen.Checked = True
        Me.ChB_A_Sprossen.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChB_A_Sprossen.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.ChB_A_Sprossen.Location = New System.Drawing.Point(0, 19)
        Me.ChB_A_Sprossen.Name = "ChB_A_Sprossen"
        Me.ChB_A_Sprossen.Size = New System.Drawing.Size(288, 20)
        Me.ChB_A_Sprossen.TabIndex = 19
        Me.ChB_A_Sprossen.Text = "Sprossen von Bestandsfenster übernehmen"
        Me.ChB_A_Sprossen.UseVisualStyleBackColor = True
        '
        'Panel_Sprossen
        '
        Me.Panel_Sprossen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_Sprossen.Controls.Add(Me.CB_A_SprossenKreuz)
        Me.Panel_Sprossen.Controls.Add(Me.CB_A_Sprossen)
        Me.Panel_Sprossen.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Panel_Sprossen.Location = New System.Drawing.Point(290, 16)
        Me.Panel_Sprossen.Name = "Panel_Sprossen"
        Me.Panel_Sprossen.Size = New System.Drawing.Size(332, 27)
        Me.Panel_Sprossen.TabIndex = 150
        '
        'CB_A_SprossenKreuz
        '
        Me.CB_A_SprossenKreuz.BackColor = System.Drawing.Color.LightYellow
        Me.CB_A_SprossenKreuz.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_A_SprossenKreuz.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.CB_A_SprossenKreuz.FormattingEnabled = True
        Me.CB_A_SprossenKreuz.Items.AddRange(New Object() {"1 Kreuz", "mehrfach"})
        Me.CB_A_SprossenKreuz.Location = New System.Drawing.Point(191, 0)
        Me.CB_A_SprossenKreuz.Name = "CB_A_SprossenKreuz"
        Me.CB_A_SprossenKreuz.Size = New System.Drawing.Size(137, 24)
        Me.CB_A_SprossenKreuz.TabIndex = 21
        '
        'CB_A_Sprossen
        '
        Me.CB_A_Sprossen.BackColor = System.Drawing.Color.LightYellow
        Me.CB_A_Sprossen.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_A_Sprossen.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.CB_A_Sprossen.FormattingEnabled = True
        Me.CB_A_Sprossen.Items.AddRange(New Object() {"keine", "glasteilend", "im Scheibenzwischenraum", "aufgesetzt", "Wiener-Sprosse"})
        Me.CB_A_Sprossen.Location = New System.Drawing.Point(3, 0)
        Me.CB_A_Sprossen.Name = "CB_A_Sprossen"
        Me.CB_A_Sprossen.Size = New System.Drawing.Size(185, 24)
        Me.CB_A_Sprossen.TabIndex = 20
        '
        'ChB_Typ
        '
        Me.ChB_Typ.BackColor = System.Drawing.Color.CornflowerBlue
        Me.ChB_Typ.Checked = True
        Me.ChB_Typ.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChB_Typ.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChB_Typ.Location = New System.Drawing.Point(195, 129)
        Me.ChB_Typ.Name = "ChB_Typ"
        Me.ChB_Typ.Size = New System.Drawing.Size(333, 26)
        Me.ChB_Typ.TabIndex = 157
        Me.ChB_Typ.Text = "Referenzfenster"
        Me.ChB_Typ.UseVisualStyleBackColor = False
        '
        'Button_Standard
        '
        Me.Button_Standard.BackColor = System.Drawing.Color.GreenYellow
        Me.Button_Standard.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Standard.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Button_Standard.Location = New System.Drawing.Point(7, 503)
        Me.Button_Standard.Name = "Button_Standard"
        Me.Button_Standard.Size = New System.Drawing.Size(304, 33)
        Me.Button_Standard.TabIndex = 65
        Me.Button_Standard.Text = "Auf Grundeinstellung zurücksetzen"
        Me.Button_Standard.UseVisualStyleBackColor = False
        '
        'Dialog_Standardeinstellungen
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(641, 535)
        Me.Controls.Add(Me.Button_Standard)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Dialog_Standardeinstellungen"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Standardeinstellungen"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.NUD_Saniert, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_SollTemperaturen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Gebaeude_Baujahr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Restnutzung, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.NUD_Beurteilungspegel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_Abschaetzung.ResumeLayout(False)
        Me.Panel_Abschaetzung.PerformLayout()
        CType(Me.NUD_Schalldaemmung, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.Panel_Hoehe_AufbauRK.ResumeLayout(False)
        Me.Panel_Hoehe_AufbauRK.PerformLayout()
        CType(Me.NUD_Hoehe_RK, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.NUD_Verglasung_Ug, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.PB_Bemassung, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_h2.ResumeLayout(False)
        Me.Panel_h2.PerformLayout()
        CType(Me.NUD_h2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_b2.ResumeLayout(False)
        Me.Panel_b2.PerformLayout()
        CType(Me.NUD_b2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_RV_unter_h2.ResumeLayout(False)
        Me.Panel_RV_unter_h2.PerformLayout()
        CType(Me.NUD_RV_unter_h2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_RV_Seite_h2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_RV_Seite_h1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_RV_unten, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_RV_oben, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_h1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_b1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Fenstertyp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Fluegelrahmen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_Blendrahmen, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage7.ResumeLayout(False)
        Me.GB_Rollladen.ResumeLayout(False)
        Me.GB_Rollladen.PerformLayout()
        Me.Panel_Rolladen.ResumeLayout(False)
        Me.Panel_Rolladen.PerformLayout()
        Me.Panel_Aufsatzrollladenkasten.ResumeLayout(False)
        Me.Panel_Aufsatzrollladenkasten.PerformLayout()
        CType(Me.NUD_A_RL_Durchgangskoeff, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_A_RL_Hoehe, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox9.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.Panel_Fenstertyp.ResumeLayout(False)
        Me.Panel_Fenstertyp.PerformLayout()
        CType(Me.PB_A_Bemassung, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_A_h2.ResumeLayout(False)
        Me.Panel_A_h2.PerformLayout()
        CType(Me.NUD_A_h2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_A_b2.ResumeLayout(False)
        Me.Panel_A_b2.PerformLayout()
        CType(Me.NUD_A_b2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_A_RV_unter_h2.ResumeLayout(False)
        Me.Panel_A_RV_unter_h2.PerformLayout()
        CType(Me.NUD_A_RV_unter_h2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_A_RV_h2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_A_a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_A_h1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_A_RV_h1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_A_b1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_A_RV_unten, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_A_Fenstertyp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_A_RV_oben, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GB_Rahmen.ResumeLayout(False)
        Me.GB_Rahmen.PerformLayout()
        Me.Panel_Sprossen.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
