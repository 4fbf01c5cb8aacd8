Public Class Dialog_Fenstertyp_Auswahl

    ' Shared default instance: the caller sets the selection (Update_Panel) and PB_Bemassung before
    ' ShowDialog and reads Get_Panel_Selected(Panel_alles) after OK, so Load resets nothing.

    Private Sub PB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PB_1.Click, PB_2.Click, PB_3.Click, PB_4.Click, PB_5.Click, PB_6.Click, PB_7.Click, PB_8.Click, PB_9.Click, PB_10.Click, PB_11.Click, PB_12.Click, PB_13.Click, PB_14.Click, PB_15.Click
        Call PBAuswahl_ColBorder(sender, e)
        Dim TagX() As String = Split(CType(sender, PictureBox).Name, "_")
        Call Update_PBBemassung(CInt(TagX(TagX.Length - 1)), PB_Bemassung)
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

End Class
