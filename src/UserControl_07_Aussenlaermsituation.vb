''' <summary>
''' Edits the outside-noise data of one facade: which of four assessment cases applies, the two
''' levels, and the road and rail inputs of the estimate. Load shows the stored case as a checked
''' radio button together with all values while bLoad is True, then hooks every input to Save_calc.
''' Save_Var turns the checked button back into the case code, writes every value whatever the case,
''' and calls Form_Haupt.Update_Calc. RB_Aussenlaerm_CheckedChanged only enables the inputs that
''' belong to the chosen case.
''' </summary>
Public Class UserControl_07_Aussenlaermsituation

    Private iFassade As Integer
    ' Starts True so a VisibleChanged before Load writes nothing.
    Private bLoad As Boolean = True

    Private Sub UserControl_07_Aussenlaermsituation_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Taken from the tree selection at Load and kept for the life of this control.
        iFassade = Form_Haupt.Get_IX_Fassade(Form_Haupt.TreeView_Navi.SelectedNode)

        bLoad = True
        Update_Anzeige()
        bLoad = False

        ' Handlers are attached only after the first fill, so loading saves nothing.
        For Each ctrl As Control In Me.Controls
            AddHandlerEvents(ctrl)
        Next
    End Sub

    Private Sub Save_calc(ByVal sender As Object, ByVal e As System.EventArgs)
        If bLoad Then Exit Sub
        Save_Var()
    End Sub

    Private Sub AddHandlerEvents(ByVal ctrl As Control)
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
        With Projekt.Fassade(iFassade)
            ' nicht_bestimmt checks no button; Save_Var then keeps the stored code.
            Select Case .Aussenlaermsituation
                Case enuAussenlaermsituation.kein
                    RB_keinAussenlaerm.Checked = True
                Case enuAussenlaermsituation.Schalldaemmung_erechnet
                    RB_Schalldaemmung.Checked = True
                Case enuAussenlaermsituation.Beurteilungspegel_berechnet
                    RB_Beurteilungspegel.Checked = True
                Case enuAussenlaermsituation.Grobabschaetzung_Laerm_aus_StrausSchienenverkehr
                    RB_Abschaetzung.Checked = True
            End Select
            ' All values are shown, because Save_Var writes all of them back.
            NUD_Schalldaemmung.Value = .Schalldaemmung
            NUD_Beurteilungspegel.Value = .Beurteilungspegel
            ChB_Strassenverkehr.Checked = .Strassenverkehr
            CB_Strassensituation.Text = Get_Str_Strassenverkehrssituation(.Strassenverkehrssituation)
            CB_StrassenVerkehrtsaufkommen.Text = Get_Str_StrassenVerkehrtsaufkommen(.StrassenVerkehrtsaufkommen)
            ChB_Schienenverkehr.Checked = .Schienenverkehr
            CB_Schienenverkehr.Text = Get_Str_Schienenverkehrssituation(.Schienenverkehrssituation)
        End With
    End Sub

    Public Sub Save_Var()
        If bLoad Then Exit Sub

        With Projekt.Fassade(iFassade)
            If RB_keinAussenlaerm.Checked Then
                .Aussenlaermsituation = enuAussenlaermsituation.kein
            ElseIf RB_Schalldaemmung.Checked Then
                .Aussenlaermsituation = enuAussenlaermsituation.Schalldaemmung_erechnet
            ElseIf RB_Beurteilungspegel.Checked Then
                .Aussenlaermsituation = enuAussenlaermsituation.Beurteilungspegel_berechnet
            ElseIf RB_Abschaetzung.Checked Then
                .Aussenlaermsituation = enuAussenlaermsituation.Grobabschaetzung_Laerm_aus_StrausSchienenverkehr
            End If
            ' Both levels are saved whatever is chosen, as in Dialog_Standardeinstellungen.
            .Schalldaemmung = NUD_Schalldaemmung.Value          'dB
            .Beurteilungspegel = NUD_Beurteilungspegel.Value    'dB(A)
            .Strassenverkehr = ChB_Strassenverkehr.Checked
            ' Road and rail choices go from combo text to codes through the Get_Const_ functions
            ' paired with the Get_Str_ ones above, and are stored even while Panel_Abschaetzung is
            ' disabled.
            .Strassenverkehrssituation = Get_Const_Strassenverkehrssituation(CB_Strassensituation.Text)
            .StrassenVerkehrtsaufkommen = Get_Const_StrassenVerkehrtsaufkommen(CB_StrassenVerkehrtsaufkommen.Text)
            .Schienenverkehr = ChB_Schienenverkehr.Checked
            .Schienenverkehrssituation = Get_Const_Schienenverkehrssituation(CB_Schienenverkehr.Text)
        End With

        Form_Haupt.Update_Calc()
    End Sub

    Private Sub UserControl_07_Aussenlaermsituation_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        ' Saves on both showing and hiding; before Load, bLoad is True and nothing is written.
        Save_Var()
    End Sub

    Private Sub Button_Standard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Standard.Click
        ' bLoad stays True while Set_DEFAULT_Aussenlaermsituation rewrites the facade and
        ' Update_Anzeige shows it, so the radio buttons' and inputs' change events save nothing
        ' half-way; the final Save_Var stores the shown state once and recalculates.
        bLoad = True
        Set_DEFAULT_Aussenlaermsituation(iFassade)
        Update_Anzeige()
        bLoad = False
        Save_Var()
    End Sub

    ' Only the inputs of the chosen case are enabled (as Dialog_Standardeinstellungen).
    Private Sub RB_Aussenlaerm_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB_Schalldaemmung.CheckedChanged, RB_Beurteilungspegel.CheckedChanged, RB_Abschaetzung.CheckedChanged
        ' RB_keinAussenlaerm is not in the Handles list, yet checking it unchecks the previously
        ' checked button in the same group, whose CheckedChanged runs this; e.g. switching from
        ' RB_Beurteilungspegel to RB_keinAussenlaerm leaves both levels and the estimate panel
        ' disabled.
        NUD_Schalldaemmung.Enabled = RB_Schalldaemmung.Checked
        NUD_Beurteilungspegel.Enabled = RB_Beurteilungspegel.Checked
        Panel_Abschaetzung.Enabled = RB_Abschaetzung.Checked
    End Sub

End Class
