''' <summary>
''' Applies one reference-window setting to every window of every facade in the project, after the
''' user confirms. The Load handler fills the combo box from the global REFERENZ_Fenster list. The
''' radio-button and checkbox handlers enable only the inputs that apply. The OK handler then reads
''' those same radio and checkbox states to decide which fields to copy. The dialog therefore relies
''' on the enabled controls and the written fields staying in step.
''' </summary>
Public Class Dialog_AustauschRefFenster

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click

        If MsgBox("Vorherige Einstellungen werden unwiderruflich überschrieben. Sollen " & _
                  "die Angaben für alle Referenzfenster des Projekts übernommen werden?", MsgBoxStyle.YesNo, "Meldung") = MsgBoxResult.Yes Then
            ' A missing facade array, or a facade without windows, is skipped rather than treated
            ' as an error. Empty arrays give an upper bound of -1, so their loops do not run.
            If Not IsNothing(Projekt.Fassade) Then
                For i As Integer = 0 To Projekt.Fassade.Length - 1
                    If Not IsNothing(Projekt.Fassade(i).Fenster) Then
                        For k As Integer = 0 To Projekt.Fassade(i).Fenster.Length - 1
                            ' The reference-window mode only assigns the name from the combo box.
                            ' The other reference values of each window are left as they were.
                            If RB_RefFenster.Checked Then
                                Projekt.Fassade(i).Fenster(k).Austauschfenster.Referenzfenster.Bezeichnung = CB_ReferenzTyp.Text
                            Else
                                ' In value mode the name is cleared. Only fields whose checkbox is
                                ' ticked are overwritten, so unticked fields keep each window's
                                ' previous value.
                                Projekt.Fassade(i).Fenster(k).Austauschfenster.Referenzfenster.Bezeichnung = ""
                                If ChB_R_Rahmenwerkstoff.Checked Then Projekt.Fassade(i).Fenster(k).Austauschfenster.Referenzfenster.R_Werkstoff = Get_Const_R_Rahmenwerkstoff( _
                                                                                                        CB_R_Rahmenwerkstoff.Text)
                                ' NumericUpDown.Value is a Decimal, so each value is narrowed to
                                ' Single for storage.
                                If ChB_R_Uf.Checked Then Projekt.Fassade(i).Fenster(k).Austauschfenster.Referenzfenster.R_Uf = Convert.ToSingle(NUD_R_Uf.Value)
                                If ChB_V_Ug.Checked Then Projekt.Fassade(i).Fenster(k).Austauschfenster.Referenzfenster.V_Ug = Convert.ToSingle(NUD_V_Ug.Value)
                                If ChB_V_g.Checked Then Projekt.Fassade(i).Fenster(k).Austauschfenster.Referenzfenster.V_g = Convert.ToSingle(NUD_V_g.Value)
                                If ChB_V_Psi.Checked Then Projekt.Fassade(i).Fenster(k).Austauschfenster.Referenzfenster.V_Psi = Convert.ToSingle(NUD_V_Psi.Value)
                                If ChB_P_Durchlasswiderstand.Checked Then Projekt.Fassade(i).Fenster(k).Austauschfenster.Referenzfenster.P_Durchlasswiderstand = Convert.ToSingle(NUD_P_Durchlasswiderstand.Value)
                            End If
                        Next
                    End If
                Next
            End If
        End If

        ' Whatever the answer to the message box, the dialog ends with OK. Answering No leaves the
        ' project data untouched.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()

    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub Dialog_AustauschRefFenster_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The list is rebuilt on each load, so it reflects the reference windows that exist when
        ' the dialog opens.
        Update_Referenzliste()
    End Sub

#Region "  ComboBox mit Bezeichnungsliste der Referenzfenster füllen "

    ''' <summary>
    ''' Clears the combo box first so that entries do not pile up across calls. It then adds one
    ''' Bezeichnung per reference window, in array order. If there are no reference windows, the
    ''' list stays empty.
    ''' </summary>
    Private Sub Update_Referenzliste()

        ' loeschen der zuvor registrierten Items in der Combobox
        CB_ReferenzTyp.Items.Clear()

        ' gibt es überhaupt REFERENZ_Fenster
        If Not IsNothing(REFERENZ_Fenster) Then
            ' Combobox anfüllen
            For i As Integer = 0 To REFERENZ_Fenster.Length - 1
                ' Eintrag in Combobox
                CB_ReferenzTyp.Items.Add(REFERENZ_Fenster(i).Bezeichnung)
            Next
        End If

    End Sub

#End Region

    ''' <summary>
    ''' This handler and the RB_Werte handler set both panels from RB_RefFenster.Checked alone. So
    ''' whichever event fires, exactly one panel is enabled.
    ''' </summary>
    Private Sub RB_RefFenster_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB_RefFenster.CheckedChanged
        Panel_RefFenster.Enabled = RB_RefFenster.Checked
        Panel_Werte.Enabled = Not (RB_RefFenster.Checked)
    End Sub

    Private Sub RB_Werte_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB_Werte.CheckedChanged
        Panel_RefFenster.Enabled = RB_RefFenster.Checked
        Panel_Werte.Enabled = Not (RB_RefFenster.Checked)
    End Sub

    ''' <summary>
    ''' Each checkbox enables its input control only while checked. This matches the OK handler,
    ''' which copies a value only when its checkbox is ticked.
    ''' </summary>
    Private Sub ChB_R_Rahmenwerkstoff_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChB_R_Rahmenwerkstoff.CheckedChanged
        CB_R_Rahmenwerkstoff.Enabled = DirectCast(sender, System.Windows.Forms.CheckBox).Checked
    End Sub

    Private Sub ChB_R_Uf_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChB_R_Uf.CheckedChanged
        NUD_R_Uf.Enabled = DirectCast(sender, System.Windows.Forms.CheckBox).Checked
    End Sub

    Private Sub ChB_V_Ug_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChB_V_Ug.CheckedChanged
        NUD_V_Ug.Enabled = DirectCast(sender, System.Windows.Forms.CheckBox).Checked
    End Sub

    Private Sub ChB_V_g_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChB_V_g.CheckedChanged
        NUD_V_g.Enabled = DirectCast(sender, System.Windows.Forms.CheckBox).Checked
    End Sub

    Private Sub ChB_V_Psi_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChB_V_Psi.CheckedChanged
        NUD_V_Psi.Enabled = DirectCast(sender, System.Windows.Forms.CheckBox).Checked
    End Sub

    Private Sub ChB_P_Durchlasswiderstand_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChB_P_Durchlasswiderstand.CheckedChanged
        NUD_P_Durchlasswiderstand.Enabled = DirectCast(sender, System.Windows.Forms.CheckBox).Checked
    End Sub

End Class
