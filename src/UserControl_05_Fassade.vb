Public Class UserControl_05_Fassade

    Private iFassade As Integer
    ' Starts True so a VisibleChanged before Load writes nothing.
    Private bLoad As Boolean = True

    Private Sub UserControl_05_Fassade_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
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
        ' The TextBox gets no handler; its text is saved by VisibleChanged and Save_Current_UC.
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
        TB_Bezeichnung.Text = Projekt.Fassade(iFassade).Bezeichnung
        CB_Himmelsrichtung.Text = Get_Orientierung(Projekt.Fassade(iFassade).Himmelsrichtung)
    End Sub

    Public Sub Save_Var()
        If bLoad Then Exit Sub

        With Projekt.Fassade(iFassade)
            .Bezeichnung = TB_Bezeichnung.Text
            .Himmelsrichtung = Get_HimmelsrichtungsWinkel(CB_Himmelsrichtung.Text)
            ' The calculation reads only the windows' orientation, so windows without their own
            ' orientation follow the facade (as Dialog_Standardeinstellungen does for its template).
            If Not IsNothing(.Fenster) Then
                For i As Integer = 0 To .Fenster.Length - 1
                    If .Fenster(i).Fensterinfo.OrientierungAbweichend = False Then
                        .Fenster(i).Fensterinfo.Himmelsrichtung = .Himmelsrichtung
                    End If
                Next
            End If
        End With

        ' The facade node shows the name (facade nodes follow the three project nodes).
        Form_Haupt.TreeView_Navi.Nodes(0).Nodes(iFassade + 3).Text = Projekt.Fassade(iFassade).Bezeichnung

        Form_Haupt.Update_Calc()
    End Sub

    Private Sub UserControl_05_Fassade_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        ' Also stores the TextBox, which has no change handler.
        Save_Var()
    End Sub

End Class
