''' <summary>
''' Shows the building data held in Projekt.GebaeudeInfo and writes every edit back to it. Load
''' fills the controls while bLoad is True, then hooks every input, nested ones included, to
''' Save_calc, so each later change runs Save_Var. Save_Var copies all controls into the project,
''' gives windows without their own year the building's age class, and calls Form_Haupt.Update_Calc.
''' Any bulk fill of the controls must run with bLoad True, as in Load and Button_Standard_Click, or
''' each assignment would save half-filled controls.
''' </summary>
Public Class UserControl_04_Gebaeudeinfo

    ' True until Load has filled the controls, so a VisibleChanged before Load writes nothing.
    Private bLoad As Boolean = True

    Private Sub UserControl_04_Gebaeudeinfo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        bLoad = True
        Update_Anzeige()
        bLoad = False

        ' Hooking after the first fill keeps Update_Anzeige's assignments from saving; controls
        ' added after Load are not hooked.
        For Each ctrl As Control In Me.Controls
            AddHandlerEvents(ctrl)
        Next
    End Sub

    Private Sub Save_calc(ByVal sender As Object, ByVal e As System.EventArgs)
        If Not bLoad Then Save_Var()
    End Sub

    ''' <summary>
    ''' The four input types are hooked and not descended into, so a NumericUpDown's inner parts are
    ''' skipped; any other control with children, such as a panel or group box, is searched
    ''' recursively.
    ''' </summary>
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
        ' Save_Var maps each combo text back with the matching Get_Const_ function, so both
        ' directions must use the same strings; a stored number outside a NumericUpDown's
        ' Minimum/Maximum makes the Value assignment throw ArgumentOutOfRangeException.
        CB_Gebaeudenutzung.Text = Get_Str_GebNutzung(Projekt.GebaeudeInfo.GebNutzung)
        NUD_Gebaeude_Baujahr.Value = Projekt.GebaeudeInfo.Baujahr
        ChB_Saniert.Checked = Projekt.GebaeudeInfo.istSaniert
        NUD_Saniert.Value = Projekt.GebaeudeInfo.JahrSaniert
        CB_Heizsystem.Text = Get_Str_Heizsystem(Projekt.GebaeudeInfo.Heizsystem)
        CB_Lueftung.Text = Get_Str_Lueftung(Projekt.GebaeudeInfo.Lueftung)
        NUD_SollTemperaturen.Value = Projekt.GebaeudeInfo.SollTemperaturen
        NUD_Restnutzung.Value = Projekt.GebaeudeInfo.Restnutzung
        CB_Gebaeudehoehe.Text = Get_Str_Gebaeudehoehe(Projekt.GebaeudeInfo.Gebaeudehoehe)
        CB_Geschosszahl.Text = Get_Str_Geschosszahl(Projekt.GebaeudeInfo.Geschosszahl)
        CB_Gebaeudetyp.Text = Get_Str_Gebaeudetyp(Projekt.GebaeudeInfo.Gebaeudetyp)
    End Sub

    Public Sub Save_Var()
        Dim i, j As Integer
        If bLoad Then Exit Sub

        Projekt.GebaeudeInfo.GebNutzung = Get_Const_GebNutzung(CB_Gebaeudenutzung.Text)
        Projekt.GebaeudeInfo.Baujahr = NUD_Gebaeude_Baujahr.Value
        Projekt.GebaeudeInfo.istSaniert = ChB_Saniert.Checked
        Projekt.GebaeudeInfo.JahrSaniert = NUD_Saniert.Value
        Projekt.GebaeudeInfo.Heizsystem = Get_Const_Heizsystem(CB_Heizsystem.Text)
        Projekt.GebaeudeInfo.Lueftung = Get_Const_Lueftung(CB_Lueftung.Text)
        Projekt.GebaeudeInfo.SollTemperaturen = NUD_SollTemperaturen.Value
        Projekt.GebaeudeInfo.Restnutzung = NUD_Restnutzung.Value
        Projekt.GebaeudeInfo.Gebaeudehoehe = Get_Const_Gebaeudehoehe(CB_Gebaeudehoehe.Text)
        Projekt.GebaeudeInfo.Geschosszahl = Get_Const_Geschosszahl(CB_Geschosszahl.Text)
        Projekt.GebaeudeInfo.Gebaeudetyp = Get_Const_Gebaeudetyp(CB_Gebaeudetyp.Text)

        ' Windows without their own year follow the building year (age class).
        For i = 0 To Projekt.Fassade.Length - 1
            ' Every facade's Fenster array is walked without a Nothing check, so all must exist;
            ' an empty array gives an upper bound of -1 and is skipped, e.g. facades with 3 and 0
            ' windows give three updates, then none.
            For j = 0 To Projekt.Fassade(i).Fenster.Length - 1
                If Projekt.Fassade(i).Fenster(j).Fensterinfo.BaujahrAbweichend = False Then
                    Projekt.Fassade(i).Fenster(j).Fensterinfo.Baujahr = Get_Baualtersklasse(Projekt.GebaeudeInfo.Baujahr)
                End If
            Next
        Next

        ' Runs after the windows are updated, so the calculation already sees their new age class.
        Form_Haupt.Update_Calc()
    End Sub

    Private Sub UserControl_04_Gebaeudeinfo_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        Save_Var()
    End Sub

    Private Sub Button_Standard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Standard.Click
        ' With bLoad True the defaults reach the controls without per-control saves; the single
        ' Save_Var below stores them, updates the windows and recalculates once.
        bLoad = True
        Projekt.GebaeudeInfo = DEFAULT_Projekt.GebaeudeInfo
        Update_Anzeige()
        bLoad = False
        Save_Var()
    End Sub

    Private Sub NUD_Gebaeude_Baujahr_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles NUD_Gebaeude_Baujahr.Validating
        ' Sanierung nicht vor dem Baujahr (wie Dialog_Standardeinstellungen)
        If NUD_Gebaeude_Baujahr.Value > NUD_Saniert.Value Then
            ' Example: Baujahr 1990 and Saniert 1985 give Saniert 1990; this raises NUD_Saniert's
            ' ValueChanged, which saves through Save_calc once Load has run, and the message
            ' appears only when the renovation is checked.
            NUD_Saniert.Value = NUD_Gebaeude_Baujahr.Value
            If ChB_Saniert.Checked Then
                MsgBox("Das Jahr der Sanierung muss angepasst werden!")
            End If
        End If
    End Sub

    Private Sub ChB_Saniert_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChB_Saniert.CheckedChanged
        ' The year is still stored while disabled, because Save_Var writes NUD_Saniert regardless
        ' of the check box.
        NUD_Saniert.Enabled = ChB_Saniert.Checked
    End Sub

End Class
