''' <summary>
''' Edits the wind exposure and radiation exchange of one facade, the one selected in the tree when
''' Load runs. Load fills both combos while bLoad is True and then hooks every input to Save_calc,
''' so each later change writes both values to Projekt.Fassade(iFassade) and calls
''' Form_Haupt.Update_Calc.
''' </summary>
Public Class UserControl_06_Mikroklima

    Private iFassade As Integer
    ' Starts True so a VisibleChanged before Load writes nothing.
    Private bLoad As Boolean = True

    Private Sub UserControl_06_Mikroklima_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Fixed at Load, so a later change of the tree selection does not retarget this control.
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
        CB_Windexposition.Text = Get_str_Windexposition(Projekt.Fassade(iFassade).Windexposition)
        CB_Strahlungsaustausch.Text = Get_str_Strahlungsaustausch(Projekt.Fassade(iFassade).Strahlungsaustausch)
    End Sub

    Public Sub Save_Var()
        If bLoad Then Exit Sub

        ' Each combo's text is turned back into a code by the Get_Const_ function paired with the
        ' Get_str_ function used in Update_Anzeige.
        Projekt.Fassade(iFassade).Windexposition = Get_Const_Windexposition(CB_Windexposition.Text)
        Projekt.Fassade(iFassade).Strahlungsaustausch = Get_Const_Strahlungsaustausch(CB_Strahlungsaustausch.Text)

        Form_Haupt.Update_Calc()
    End Sub

    Private Sub UserControl_06_Mikroklima_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        ' Saves on both showing and hiding; before Load, bLoad is True and nothing is written.
        Save_Var()
    End Sub

    Private Sub Button_Standard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Standard.Click
        ' Set_DEFAULT_Mikroklima rewrites the facade's data while bLoad is True, Update_Anzeige
        ' shows it without saving, and the one Save_Var afterwards stores the shown values and
        ' recalculates.
        bLoad = True
        Set_DEFAULT_Mikroklima(iFassade)
        Update_Anzeige()
        bLoad = False
        Save_Var()
    End Sub

End Class
