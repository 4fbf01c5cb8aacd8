Public Class Dialog_Ergebnisse

    ''' <summary>
    ''' Refilled whenever the form becomes visible or active, so it shows the project as it is
    ''' then. One row per window entry, as on the overview page (Print_Abschluss_Seite).
    ''' </summary>
    Private Sub Dialog_Ergebnisse_Aktualisieren(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged, Me.Activated
        If Not Me.Visible Then Exit Sub

        LV_Ergebnisse.BeginUpdate()
        LV_Ergebnisse.Items.Clear()
        If Not IsNothing(Projekt.Fassade) Then
            For iFas As Integer = 0 To Projekt.Fassade.Length - 1
                If Not IsNothing(Projekt.Fassade(iFas).Fenster) Then
                    For iFen As Integer = 0 To Projekt.Fassade(iFas).Fenster.Length - 1
                        LV_Ergebnisse.Items.Add(New ListViewItem(New String() {
                            Projekt.Fassade(iFas).Bezeichnung,
                            Projekt.Fassade(iFas).Fenster(iFen).Fensterinfo.lfdNr,
                            Format(Get_Uw(iFas, iFen, False), "0.00"),
                            Format(Get_Uw(iFas, iFen, True), "0.00")}))
                    Next
                End If
            Next
        End If
        LV_Ergebnisse.EndUpdate()
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.Close()
    End Sub

End Class
