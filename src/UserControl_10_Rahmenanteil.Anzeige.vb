' Edits the frame share of the window picked in the main form's navigation tree. On load it fixes
' the facade and window indices, copies the stored values from Projekt into the controls and
' attaches handlers. From then on, every input change runs Calc and Save_calc: Calc adjusts
' visible fields, saves through Save_Var and refreshes the area, share and length boxes. The
' shared flag bLoad must stay True while the controls are being filled, so that those fills only
' recalculate and never write half-loaded values back.
Partial Public Class UserControl_10_Rahmenanteil
    Inherits System.Windows.Forms.UserControl


    Private Sub UserControl_10_Rahmenanteil_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' While bLoad is True, Calc and Save_calc skip Update_Fenstergroesse and Save_Var, so
        ' setting each control from project data cannot save a mix of old and new values.
        bLoad = True


        '########################################################################################################
        '    Deklaration Variable                                                                                      '
        '########################################################################################################
        iFassade = Form_Haupt.Get_IX_Fassade(Form_Haupt.TreeView_Navi.SelectedNode)
        ' The window index is looked up relative to the facade, so the facade index must be read
        ' first; both stay fixed for the life of this control.
        iFenster = Form_Haupt.Get_IX_Fenster(iFassade, Form_Haupt.TreeView_Navi.SelectedNode)


        ' Calc is attached before Update_Anzeige so that filling the controls already refreshes
        ' the result boxes. A type change raises CheckedChanged on both the old and the new radio
        ' button, so Calc runs twice for it.
        AddHandler RB_1.CheckedChanged, AddressOf Calc
        AddHandler RB_2.CheckedChanged, AddressOf Calc
        AddHandler RB_3.CheckedChanged, AddressOf Calc
        AddHandler RB_4.CheckedChanged, AddressOf Calc
        AddHandler RB_5.CheckedChanged, AddressOf Calc
        AddHandler RB_6.CheckedChanged, AddressOf Calc
        AddHandler RB_7.CheckedChanged, AddressOf Calc
        AddHandler RB_8.CheckedChanged, AddressOf Calc
        AddHandler RB_9.CheckedChanged, AddressOf Calc
        AddHandler RB_10.CheckedChanged, AddressOf Calc
        AddHandler RB_11.CheckedChanged, AddressOf Calc
        AddHandler RB_12.CheckedChanged, AddressOf Calc
        AddHandler RB_13.CheckedChanged, AddressOf Calc
        AddHandler RB_14.CheckedChanged, AddressOf Calc
        AddHandler RB_15.CheckedChanged, AddressOf Calc
        AddHandler NUD_a.ValueChanged, AddressOf Calc
        AddHandler NUD_b1.ValueChanged, AddressOf Calc
        AddHandler NUD_b2.ValueChanged, AddressOf Calc
        AddHandler NUD_h1.ValueChanged, AddressOf Calc
        AddHandler NUD_h2.ValueChanged, AddressOf Calc

        AddHandler NUD_RV_unten.ValueChanged, AddressOf Calc
        AddHandler NUD_RV_unter_h2.ValueChanged, AddressOf Calc
        AddHandler NUD_RV_oben.ValueChanged, AddressOf Calc
        AddHandler NUD_RV_h1.ValueChanged, AddressOf Calc
        AddHandler NUD_RV_h2.ValueChanged, AddressOf Calc

        AddHandler ChB_RV_h1.CheckedChanged, AddressOf Calc
        AddHandler ChB_RV_h2.CheckedChanged, AddressOf Calc
        AddHandler ChB_RV_Oben.CheckedChanged, AddressOf Calc
        AddHandler ChB_RV_unten.CheckedChanged, AddressOf Calc
        AddHandler ChB_RV_unter_h2.CheckedChanged, AddressOf Calc

        Update_Anzeige()


        ' The generic Save_calc handlers are attached only after the controls hold their stored
        ' values, so they never see the initial fill.
        Dim ctrl As Control
        For Each ctrl In Me.Controls
            AddHandlerEvents(ctrl)
        Next


        ' bLoad is cleared before Update_Fenstergroesse, because defaults it puts into NUD_b2 or
        ' NUD_h2 fire Calc, and Calc must then be free to save them.
        bLoad = False

        '########################################################################################################
        '   Aktualisiert abhängige Controls
        Update_Fenstergroesse()

    End Sub

    ''' <summary>
    ''' This is the save handler shared by every input control; during loading it does nothing.
    ''' </summary>
    Private Sub Save_calc(sender As System.Object, e As System.EventArgs)

        If bLoad Then Exit Sub

        Save_Var()

    End Sub

    ''' <summary>
    ''' Walks the control tree recursively. Input controls get handlers and are not searched
    ''' further; any other control with children is treated as a container and descended into.
    ''' Numeric fields also get the shared Validating check.
    ''' </summary>
    Private Sub AddHandlerEvents(ByVal ctrl As Control)
        If TypeOf (ctrl) Is NumericUpDown Then
            AddHandler DirectCast(ctrl, NumericUpDown).Validating, AddressOf Modul_Hilfsfunktionen.Event_NUD_val
            AddHandler DirectCast(ctrl, NumericUpDown).ValueChanged, AddressOf Save_calc
        ElseIf TypeOf (ctrl) Is ComboBox Then
            AddHandler DirectCast(ctrl, ComboBox).TextChanged, AddressOf Save_calc
        ElseIf TypeOf (ctrl) Is RadioButton Then
            AddHandler DirectCast(ctrl, RadioButton).CheckedChanged, AddressOf Save_calc
        ElseIf TypeOf (ctrl) Is CheckBox Then
            AddHandler DirectCast(ctrl, CheckBox).CheckedChanged, AddressOf Save_calc
        Else
            If ctrl.Controls.Count > 0 Then
                Dim i As Integer
                For i = 0 To ctrl.Controls.Count - 1
                    AddHandlerEvents(ctrl.Controls(i))
                Next
            End If
        End If
    End Sub

    ''' <summary>
    ''' Shows or hides the second width and height fields by window type. Types 1 to 7 and 9 to 11
    ''' zero b2 and h2, while 8 and 12 show b2 only. Types 13 to 15 show both, filling a zero value
    ''' with the project default. Example: switching from type 13 to 3 sets NUD_b2 and NUD_h2 to 0,
    ''' which fires Calc again. The recursion ends because the values no longer change.
    ''' </summary>
    Private Sub Update_Fenstergroesse()

        Dim iTyp As Integer
        iTyp = Get_Sel_Fenstertyp()

        ' This panel is hidden first and shown again only for type 13. A type outside 1 to 15
        ' changes nothing else.
        Panel_RV_unter_h2.Visible = False
        Select Case iTyp
            Case 1, 2, 3, 4, 5, 6, 7, 9, 10, 11
                Panel_b2.Visible = False
                NUD_b2.Value = 0
                Panel_h2.Visible = False
                NUD_h2.Value = 0
            Case 8, 12
                Panel_b2.Visible = True
                If NUD_b2.Value = 0 Then
                    NUD_b2.Value = DEFAULT_Projekt.Fenster.Rahmenanteil.b2
                End If
                Panel_h2.Visible = False
                NUD_h2.Value = 0

            Case 13, 14, 15
                Panel_b2.Visible = True
                If NUD_b2.Value = 0 Then
                    NUD_b2.Value = DEFAULT_Projekt.Fenster.Rahmenanteil.b2
                End If
                Panel_h2.Visible = True
                If NUD_h2.Value = 0 Then
                    NUD_h2.Value = DEFAULT_Projekt.Fenster.Rahmenanteil.h2
                End If

                ' The type 15 branch is empty, so only type 13 gets the extra panel.
                If iTyp = 15 Then
                ElseIf iTyp = 13 Then
                    Panel_RV_unter_h2.Visible = True
                End If

        End Select


    End Sub


    ''' <summary>
    ''' Guarded by bLoad, this updates field visibility and saves first, so the area functions below
    ''' read the just-saved project data. It then fills the result boxes.
    ''' </summary>
    Private Sub Calc(ByVal sender As Object, ByVal e As System.EventArgs)

        If bLoad = False Then
            Update_Fenstergroesse()
            Save_Var()
        End If


        ' These locals shadow the fields of the same name and hold the indices fixed at load.
        Dim iFassade, iFenster As Integer
        iFassade = Me.iFassade
        iFenster = Me.iFenster


        '########################################################################################################
        ' Flächen und Längen ermitteln
        TB_Fl_Element.Text = CInt(Get_Flaeche_Element(iFassade, iFenster, False) * 100) / 100
        ' As with the element area above, multiplying by 100, converting with CInt and dividing by
        ' 100 rounds to two decimals. Example: 12.3456 becomes 1234.56, then 1235, then 12.35;
        ' exact halves round to even.
        TB_Fl_Verglasung.Text = CInt(Get_Flaeche_Glas(iFassade, iFenster, False) * 100) / 100
        TB_Fl_Rahmen.Text = CInt(Get_Flaeche_Rahmen(iFassade, iFenster, False) * 100) / 100
        TB_Fl_Paneel.Text = CInt(Get_Flaeche_Paneel(iFassade, iFenster, False) * 100) / 100

        ' Shares are percent of the element area and are taken from the already rounded text.
        ' Example: glass 1.5 and element 2 give 75. An element area of 0 makes the quotient
        ' non-finite, which CInt cannot convert.
        TB_FA_Verglasung.Text = CInt(CSng(TB_Fl_Verglasung.Text) * 100 / CSng(TB_Fl_Element.Text))
        TB_FA_Rahmen.Text = CInt(CSng(TB_Fl_Rahmen.Text) * 100 / CSng(TB_Fl_Element.Text))
        TB_FA_Paneel.Text = CInt(CSng(TB_Fl_Paneel.Text) * 100 / CSng(TB_Fl_Element.Text))


        ' Lengths are rounded to two decimals the same way as the areas.
        TB_Ll_Anschlussfuge.Text = CInt(Get_Laenge_BaukoerperAnschlussFuge(iFassade, iFenster, False) * 100) / 100
        TB_Ll_Dichtungen.Text = CInt(Get_Laenge_Dichtung(iFassade, iFenster, False) * 100) / 100
        TB_Ll_RVGlas.Text = CInt(Get_Randverbund_Glas(iFassade, iFenster, False) * 100) / 100
        TB_Ll_RVPaneel.Text = CInt(Get_Randverbund_Paneel(iFassade, iFenster, False) * 100) / 100

    End Sub

    ''' <summary>
    ''' Copies the stored frame-share values of the current window into the controls. Assigning a
    ''' NumericUpDown value outside its Minimum and Maximum throws, so stored values must fit the
    ''' control ranges.
    ''' </summary>
    Sub Update_Anzeige()
        Dim iFassaden_Index, iFenster_Index As Integer
        iFassaden_Index = Me.iFassade
        iFenster_Index = Me.iFenster


        With Projekt.Fassade(iFassaden_Index).Fenster(iFenster_Index).Rahmenanteil
            NUD_h1.Value = .h1
            NUD_h2.Value = .h2
            NUD_b1.Value = .b1
            NUD_b2.Value = .b2
            NUD_a.Value = .a

        End With


        '#########################################################################################
        'Fenstertypen
        For Each ctrl As Control In Panel_Fenstertyp.Controls
            If TypeOf (ctrl) Is RadioButton Then
                ' The radio button is found by name: a stored Fenstertyp of 8 checks RB_8. Only
                ' direct children of Panel_Fenstertyp are searched, and if no name matches, no
                ' button is checked by this loop.
                If ctrl.Name = "RB_" & Projekt.Fassade(iFassaden_Index).Fenster(iFenster_Index).Rahmenanteil.Fenstertyp Then
                    DirectCast(ctrl, RadioButton).Checked = True
                End If
            End If
        Next

        'Einleseverzug
        ChB_RV_Oben.Checked = Projekt.Fassade(iFassaden_Index).Fenster(iFenster_Index).Rahmenanteil.bRV_oben
        ' The check boxes and their distance values are loaded field by field from the same
        ' Rahmenanteil record.
        ChB_RV_h1.Checked = Projekt.Fassade(iFassaden_Index).Fenster(iFenster_Index).Rahmenanteil.bRV_Seite_h1
        ChB_RV_h2.Checked = Projekt.Fassade(iFassaden_Index).Fenster(iFenster_Index).Rahmenanteil.bRV_Seite_h2
        ChB_RV_unten.Checked = Projekt.Fassade(iFassaden_Index).Fenster(iFenster_Index).Rahmenanteil.bRV_unten
        ChB_RV_unter_h2.Checked = Projekt.Fassade(iFassaden_Index).Fenster(iFenster_Index).Rahmenanteil.bRV_unter_h2

        NUD_RV_oben.Value = Projekt.Fassade(iFassaden_Index).Fenster(iFenster_Index).Rahmenanteil.RV_oben
        NUD_RV_h1.Value = Projekt.Fassade(iFassaden_Index).Fenster(iFenster_Index).Rahmenanteil.RV_Seite_h1
        NUD_RV_h2.Value = Projekt.Fassade(iFassaden_Index).Fenster(iFenster_Index).Rahmenanteil.RV_Seite_h2
        NUD_RV_unten.Value = Projekt.Fassade(iFassaden_Index).Fenster(iFenster_Index).Rahmenanteil.RV_unten
        NUD_RV_unter_h2.Value = Projekt.Fassade(iFassaden_Index).Fenster(iFenster_Index).Rahmenanteil.RV_unter_h2
    End Sub

    ' ##############################################################################################
    ' Picturboxen
    Private Sub PB_1_Click(sender As System.Object, e As System.EventArgs) Handles PB_1.Click
        ' Clicking a picture selects its radio button, whose CheckedChanged then runs Calc and
        ' Save_calc as if the button itself had been clicked.
        RB_1.Checked = True
    End Sub

    Private Sub PB_2_Click(sender As System.Object, e As System.EventArgs) Handles PB_2.Click
        RB_2.Checked = True
    End Sub

    Private Sub PB_3_Click(sender As System.Object, e As System.EventArgs) Handles PB_3.Click
        RB_3.Checked = True
    End Sub

    Private Sub PB_4_Click(sender As System.Object, e As System.EventArgs) Handles PB_4.Click
        RB_4.Checked = True
    End Sub

    Private Sub PB_5_Click(sender As System.Object, e As System.EventArgs) Handles PB_5.Click
        RB_5.Checked = True
    End Sub

    Private Sub PB_6_Click(sender As System.Object, e As System.EventArgs) Handles PB_6.Click
        RB_6.Checked = True
    End Sub

    Private Sub PB_7_Click(sender As System.Object, e As System.EventArgs) Handles PB_7.Click
        RB_7.Checked = True
    End Sub

    Private Sub PB_8_Click(sender As System.Object, e As System.EventArgs) Handles PB_8.Click
        RB_8.Checked = True
    End Sub

    Private Sub PB_9_Click(sender As System.Object, e As System.EventArgs) Handles PB_9.Click
        RB_9.Checked = True
    End Sub

End Class
