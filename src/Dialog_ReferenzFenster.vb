''' <summary>
''' Dialog for viewing, adding, editing and deleting the reference windows held in the shared
''' REFERENZ_Fenster array, listed by Bezeichnung in ListView_Fenstertyp. Each list item's Tag holds
''' its array index, and iCurRef holds the index being edited, or -1 when nothing is being edited.
''' Panel_Eingabe is enabled only while iCurRef points at an entry. Save_Var copies the panel fields
''' straight into the shared array, so entries saved, added or deleted earlier stay changed even
''' when the dialog is cancelled. Deleting or adding an entry rebuilds the list so that the Tags
''' match the array indices again.
''' </summary>
Public Class Dialog_ReferenzFenster
    Dim iCurRef As Integer

    Private Sub OK_Button_Click(sender As System.Object, e As System.EventArgs) Handles OK_Button.Click
        ' Writes a pending edit back before closing. Cancel skips this, but it does not undo
        ' earlier saves.
        If iCurRef > -1 Then Save_Var(iCurRef)
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(sender As System.Object, e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub Dialog_ReferenzFenster_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Set before the first item is selected, so that the selection event only loads the item
        ' into the panel and does not ask whether to save.
        iCurRef = -1
        Call Update_Anzeige()
        If Me.ListView_Fenstertyp.Items.Count > 0 Then _
            Me.ListView_Fenstertyp.Items(0).Selected = True
    End Sub

    Private Sub Update_Anzeige()
        Dim LI As ListViewItem
        Me.ListView_Fenstertyp.Items.Clear()

        If Not IsNothing(REFERENZ_Fenster) Then
            For i = 0 To REFERENZ_Fenster.Length - 1
                LI = Me.ListView_Fenstertyp.Items.Add(REFERENZ_Fenster(i).Bezeichnung)
                ' The Tag links the list row to the array entry. Every other handler looks up
                ' entries through it, so the list must be rebuilt whenever array positions shift.
                LI.Tag = i

            Next


        End If

    End Sub

    ''' <summary>
    ''' Loads one entry into the panel as read-only. Each stored number must lie within its
    ''' NumericUpDown's Minimum and Maximum, or setting Value throws.
    ''' </summary>
    Private Sub Update_Anzeige_Referenzfenster(ByVal iRef As Integer)
        Me.Panel_Eingabe.Enabled = False
        Me.TB_Bezeichnung.Text = REFERENZ_Fenster(iRef).Bezeichnung
        Me.CB_R_Rahmenwerkstoff.Text = Get_Str_R_Rahmenwerkstoff(REFERENZ_Fenster(iRef).R_Werkstoff)
        Me.NUD_R_Uf.Value = REFERENZ_Fenster(iRef).R_Uf
        Me.NUD_V_Ug.Value = REFERENZ_Fenster(iRef).V_Ug
        Me.NUD_V_g.Value = REFERENZ_Fenster(iRef).V_g
        Me.NUD_V_Psi.Value = REFERENZ_Fenster(iRef).V_Psi
        Me.NUD_P_Durchlasswiderstand.Value = REFERENZ_Fenster(iRef).P_Durchlasswiderstand
    End Sub

    Private Sub Save_Var(ByVal iRef As Integer)
        REFERENZ_Fenster(iRef).Bezeichnung = Me.TB_Bezeichnung.Text
        ' Turns the combo text back into the stored material value, the reverse of
        ' Get_Str_R_Rahmenwerkstoff in the display method.
        REFERENZ_Fenster(iRef).R_Werkstoff = Get_Const_R_Rahmenwerkstoff(Me.CB_R_Rahmenwerkstoff.Text)
        REFERENZ_Fenster(iRef).R_Uf = Me.NUD_R_Uf.Value
        REFERENZ_Fenster(iRef).V_Ug = Me.NUD_V_Ug.Value
        REFERENZ_Fenster(iRef).V_g = Me.NUD_V_g.Value
        REFERENZ_Fenster(iRef).V_Psi = Me.NUD_V_Psi.Value
        REFERENZ_Fenster(iRef).P_Durchlasswiderstand = Me.NUD_P_Durchlasswiderstand.Value

    End Sub

    Private Sub ListView_Fenstertyp_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ListView_Fenstertyp.SelectedIndexChanged
        Dim i As Integer
        Dim Speichern As Boolean

        ' While editing, a new selection only ends the edit, and the newly selected entry is not
        ' loaded in this call. On "No", the row label, which TB_Bezeichnung_TextChanged changed as
        ' the user typed, is reset to the stored name.
        If iCurRef > -1 Then
            Speichern = MsgBox("Soll die Eingabe gespeichert werden?", MsgBoxStyle.YesNo, "Speichern") = MsgBoxResult.Yes
            If Speichern Then
                Call Save_Var(iCurRef)
                Me.Panel_Eingabe.Enabled = False
                iCurRef = -1
            Else
                For Each LI As ListViewItem In Me.ListView_Fenstertyp.Items
                    If LI.Tag = iCurRef Then LI.Text = REFERENZ_Fenster(iCurRef).Bezeichnung
                Next
                iCurRef = -1
                Me.Panel_Eingabe.Enabled = False
            End If
        Else
            If Me.ListView_Fenstertyp.SelectedItems.Count > 0 Then
                i = Me.ListView_Fenstertyp.SelectedItems(0).Tag
                Call Update_Anzeige_Referenzfenster(i)
            End If
        End If

    End Sub

    Private Sub Button_Neu_Click(sender As System.Object, e As System.EventArgs) Handles Button_Neu.Click
        Dim A As Integer
        Dim refFreigabe As Integer = 1

        ' Picks the lowest free "Ref n" name. For example, with "Ref 1" and "Ref 2" present, the
        ' loop stops at 3. The comparison is exact and case-sensitive.
        Do While refExist("Ref " & refFreigabe)
            refFreigabe += 1
        Loop

        A = 0
        If Not IsNothing(REFERENZ_Fenster) Then A = REFERENZ_Fenster.Length
        ReDim Preserve REFERENZ_Fenster(A)

        REFERENZ_Fenster(A).Bezeichnung = "Ref " & refFreigabe
        ' Set while iCurRef is still the previous value. Save_Var then copies whatever values the
        ' panel currently shows into the new entry.
        Me.TB_Bezeichnung.Text = "Ref " & refFreigabe

        Call Save_Var(A)

        Call Update_Anzeige()
        iCurRef = A
        Me.Panel_Eingabe.Enabled = True

    End Sub

    Private Function refExist(Name As String) As Boolean

        refExist = False
        If Not IsNothing(REFERENZ_Fenster) Then
            For i = 0 To REFERENZ_Fenster.Length - 1
                If REFERENZ_Fenster(i).Bezeichnung = Name Then
                    refExist = True
                    Exit Function
                End If
            Next
        End If

    End Function

    Private Sub Button_Bearbeiten_Click(sender As System.Object, e As System.EventArgs) Handles Button_Bearbeiten.Click
        Dim i As Integer
        If Me.ListView_Fenstertyp.SelectedItems.Count > 0 Then
            i = Me.ListView_Fenstertyp.SelectedItems(0).Tag
            ' Entry 0 named "Grundeinstellung" is protected. The same name at another index can
            ' still be edited.
            If REFERENZ_Fenster(i).Bezeichnung = "Grundeinstellung" And i = 0 Then
                MsgBox("Die Grundeinstellung kann nicht bearbeitet werden!", MsgBoxStyle.OkOnly, "Bearbeiten")
            Else
                iCurRef = Me.ListView_Fenstertyp.SelectedItems(0).Tag

                Me.Panel_Eingabe.Enabled = True
            End If
        End If
    End Sub

    Private Sub Button_Speichern_Click(sender As System.Object, e As System.EventArgs) Handles Button_Speichern.Click
        If iCurRef > -1 Then
            Call Save_Var(iCurRef)
            Me.Panel_Eingabe.Enabled = False
            iCurRef = -1
        End If

    End Sub

    Private Sub TB_Bezeichnung_TextChanged(sender As System.Object, e As System.EventArgs) Handles TB_Bezeichnung.TextChanged
        Dim i As Integer
        If iCurRef > -1 Then
            ' Finds the row whose Tag is the edited index, so the list label follows the typed
            ' name live.
            For i = 0 To Me.ListView_Fenstertyp.Items.Count - 1
                If Me.ListView_Fenstertyp.Items(i).Tag = iCurRef Then Exit For
            Next
            Me.ListView_Fenstertyp.Items(i).Text = Me.TB_Bezeichnung.Text
        End If
    End Sub

    Private Sub Button_Loeschen_Click(sender As System.Object, e As System.EventArgs) Handles Button_Loeschen.Click
        Dim i As Integer
        Dim iSel As Integer
        Dim j As Integer

        If Me.ListView_Fenstertyp.SelectedItems.Count > 0 Then

            i = Me.ListView_Fenstertyp.SelectedItems(0).Tag
            iSel = Me.ListView_Fenstertyp.SelectedItems(0).Index

            If REFERENZ_Fenster(i).Bezeichnung = "Grundeinstellung" And i = 0 Then
                MsgBox("Die Grundeinstellung kann nicht gelöscht werden!", MsgBoxStyle.OkOnly, "Löschen")
            Else
                iCurRef = -1
                Me.Panel_Eingabe.Enabled = False
                ' Shifts later entries down by one and then drops the last slot. For example, with
                ' 4 entries and i = 1, entries 2 and 3 move to 1 and 2, and the upper bound
                ' becomes 2.
                For j = i To REFERENZ_Fenster.Length - 2
                    REFERENZ_Fenster(j) = REFERENZ_Fenster(j + 1)
                Next

                ReDim Preserve Modul_Variablen.REFERENZ_Fenster(REFERENZ_Fenster.Length - 2)
                Call Update_Anzeige()

                ' Reselects the same list position when it still exists. Because iCurRef is -1,
                ' the selection event then loads that entry into the panel.
                If Me.ListView_Fenstertyp.Items.Count - 1 >= iSel Then
                    Me.ListView_Fenstertyp.Items(iSel).Selected = True
                Else

                End If
            End If

        End If
    End Sub

End Class
