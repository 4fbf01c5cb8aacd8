''' <summary>
''' Shows and edits the address data of the object, the client and the FensterChecker held in
''' Projekt. Load fills the controls from Projekt while bLoad blocks writing, then clears bLoad and
''' attaches change handlers to the numeric, combo, radio and check controls, including those inside
''' containers. Any such change, and each show or hide of the page, runs Save_Var, which copies all
''' fields back into Projekt and then calls Form_Haupt.Update_Calc. Text box edits reach Projekt
''' only when one of those saves runs.
''' </summary>
Public Class UserControl_02_Projektdaten

    ' True until Load has filled the controls, so a VisibleChanged before Load writes nothing.
    Private bLoad As Boolean = True

    Private Sub UserControl_02_Projektdaten_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        bLoad = True
        Update_Anzeige()
        bLoad = False

        ' Handlers are attached only after the fill, so setting the controls in Update_Anzeige
        ' never reaches Save_calc; a second Load would attach them again and save twice per
        ' change.
        For Each ctrl As Control In Me.Controls
            AddHandlerEvents(ctrl)
        Next
    End Sub

    Private Sub Save_calc(ByVal sender As Object, ByVal e As System.EventArgs)
        ' The sender is ignored: any change writes the whole page.
        If Not bLoad Then Save_Var()
    End Sub

    ' Text boxes get no handler; their text is saved by VisibleChanged and Save_Current_UC.
    Private Sub AddHandlerEvents(ByVal ctrl As Control)
        ' Only controls that are none of these four input types are searched further, such as a
        ' panel or group holding fields.
        If TypeOf ctrl Is NumericUpDown Then
            AddHandler DirectCast(ctrl, NumericUpDown).Validating, AddressOf Event_NUD_val
            AddHandler DirectCast(ctrl, NumericUpDown).ValueChanged, AddressOf Save_calc
        ElseIf TypeOf ctrl Is ComboBox Then
            AddHandler DirectCast(ctrl, ComboBox).TextChanged, AddressOf Save_calc
        ElseIf TypeOf ctrl Is RadioButton Then
            AddHandler DirectCast(ctrl, RadioButton).CheckedChanged, AddressOf Save_calc
        ElseIf TypeOf ctrl Is CheckBox Then
            AddHandler DirectCast(ctrl, CheckBox).CheckedChanged, AddressOf Save_calc
        ElseIf ctrl.Controls.Count > 0 Then
            For i As Integer = 0 To ctrl.Controls.Count - 1
                AddHandlerEvents(ctrl.Controls(i))
            Next
        End If
    End Sub

    Private Sub Update_Anzeige()
        'Objekt / Nutzer
        CB_Obj_Anrede.Text = Get_Str_Anrede(Projekt.Objekt.Anrede)
        CB_Obj_Titel.Text = Get_Str_Titel(Projekt.Objekt.Titel)
        TB_Obj_Nutzer.Text = Projekt.Objekt.Nutzer
        TB_Obj_Strasse.Text = Projekt.Objekt.Strasse
        TB_Obj_Nr.Text = Projekt.Objekt.Nr
        TB_Obj_PLZ.Text = Projekt.Objekt.PLZ
        TB_Obj_Ort.Text = Projekt.Objekt.Ort
        TB_Obj_Wohneinheit.Text = Projekt.Objekt.Wohneinheit
        TB_Obj_Email.Text = Projekt.Objekt.EMail
        TB_Obj_Telefon.Text = Projekt.Objekt.Telefon

        'Auftraggeber
        CB_AG_Anrede.Text = Get_Str_Anrede(Projekt.Auftraggeber.Anrede)
        CB_AG_Titel.Text = Get_Str_Titel(Projekt.Auftraggeber.Titel)
        TB_AG_Auftraggeber.Text = Projekt.Auftraggeber.Auftraggeber
        TB_AG_Strasse.Text = Projekt.Auftraggeber.Strasse
        TB_AG_Nr.Text = Projekt.Auftraggeber.Nr
        TB_AG_PLZ.Text = Projekt.Auftraggeber.PLZ
        TB_AG_Ort.Text = Projekt.Auftraggeber.Ort
        TB_AG_Land.Text = Projekt.Auftraggeber.Land
        TB_AG_Email.Text = Projekt.Auftraggeber.EMail
        TB_AG_Telefon.Text = Projekt.Auftraggeber.Telefon

        'Objektberater (FensterChecker)
        TB_FeC_Firma.Text = Projekt.FensterChecker.Firma
        TB_FeC_Name.Text = Projekt.FensterChecker.Name
        TB_FeC_Strasse.Text = Projekt.FensterChecker.Strasse
        TB_FeC_Nr.Text = Projekt.FensterChecker.Nr
        TB_FeC_PLZ.Text = Projekt.FensterChecker.PLZ
        TB_FeC_Ort.Text = Projekt.FensterChecker.Ort
        TB_FeC_Land.Text = Projekt.FensterChecker.Land
        TB_FeC_Email.Text = Projekt.FensterChecker.EMail
        TB_FeC_Telefon.Text = Projekt.FensterChecker.Telefon
    End Sub

    Public Sub Save_Var()
        ' Before Load has filled the controls, writing them would overwrite the project with
        ' whatever the controls hold before the fill.
        If bLoad Then Exit Sub

        ' Every field is written on each call, whichever control changed, so all three blocks in
        ' Projekt match the page afterwards.
        Projekt.Objekt.Anrede = Get_Const_Anrede(CB_Obj_Anrede.Text)
        Projekt.Objekt.Titel = Get_Const_Titel(CB_Obj_Titel.Text)
        Projekt.Objekt.Nutzer = TB_Obj_Nutzer.Text
        Projekt.Objekt.Strasse = TB_Obj_Strasse.Text
        Projekt.Objekt.Nr = TB_Obj_Nr.Text
        Projekt.Objekt.PLZ = TB_Obj_PLZ.Text
        Projekt.Objekt.Ort = TB_Obj_Ort.Text
        Projekt.Objekt.Wohneinheit = TB_Obj_Wohneinheit.Text
        Projekt.Objekt.EMail = TB_Obj_Email.Text
        Projekt.Objekt.Telefon = TB_Obj_Telefon.Text

        Projekt.Auftraggeber.Anrede = Get_Const_Anrede(CB_AG_Anrede.Text)
        Projekt.Auftraggeber.Titel = Get_Const_Titel(CB_AG_Titel.Text)
        Projekt.Auftraggeber.Auftraggeber = TB_AG_Auftraggeber.Text
        Projekt.Auftraggeber.Strasse = TB_AG_Strasse.Text
        Projekt.Auftraggeber.Nr = TB_AG_Nr.Text
        Projekt.Auftraggeber.PLZ = TB_AG_PLZ.Text
        Projekt.Auftraggeber.Ort = TB_AG_Ort.Text
        Projekt.Auftraggeber.Land = TB_AG_Land.Text
        Projekt.Auftraggeber.EMail = TB_AG_Email.Text
        Projekt.Auftraggeber.Telefon = TB_AG_Telefon.Text

        Projekt.FensterChecker.Firma = TB_FeC_Firma.Text
        Projekt.FensterChecker.Name = TB_FeC_Name.Text
        Projekt.FensterChecker.Strasse = TB_FeC_Strasse.Text
        Projekt.FensterChecker.Nr = TB_FeC_Nr.Text
        Projekt.FensterChecker.PLZ = TB_FeC_PLZ.Text
        Projekt.FensterChecker.Ort = TB_FeC_Ort.Text
        Projekt.FensterChecker.Land = TB_FeC_Land.Text
        Projekt.FensterChecker.EMail = TB_FeC_Email.Text
        Projekt.FensterChecker.Telefon = TB_FeC_Telefon.Text

        ' Recalculates after each write, so every handled change and every show or hide of the
        ' page after Load triggers a calculation.
        Form_Haupt.Update_Calc()
    End Sub

    Private Sub UserControl_02_Projektdaten_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        ' Runs on show and hide, so text box edits reach Projekt when the page is left.
        Save_Var()
    End Sub

End Class
