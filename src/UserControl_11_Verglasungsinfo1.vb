''' <summary>
''' Edits the glazing data of one window, the one selected in the main form's navigation tree, by
''' copying values from the project model into the controls and back again. Update_Anzeige fills the
''' controls from the model, and Save_Var writes them back and asks the main form to recalculate.
''' Save_calc is the shared change handler that links the two. While code is filling the controls,
''' the bLoad flag is set, so change events raised by that filling only recompute the calculated Ug
''' value and do not save a half-filled form. The radio-button handlers for the glazing build-up
''' also write the build-up straight into the model and show or hide the panels that depend on it.
''' </summary>
Public Class UserControl_11_Verglasungsinfo1
    ''' <summary>
    ''' True while code is filling the controls, and Save_calc then skips Save_Var. Every place that
    ''' sets it to True sets it back to False afterwards.
    ''' </summary>
    Dim bLoad As Boolean
    ''' <summary>
    ''' Indices of the facade and window being edited. They are set only in Load, so the control
    ''' stays bound to the node that was selected when it loaded.
    ''' </summary>
    Dim iFassade As Integer
    Dim iFenster As Integer

    Private Sub UserControl_11_Verglasungsinfo1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        iFassade = Form_Haupt.Get_IX_Fassade(Form_Haupt.TreeView_Navi.SelectedNode)
        iFenster = Form_Haupt.Get_IX_Fenster(iFassade, Form_Haupt.TreeView_Navi.SelectedNode)

        ' Handlers declared with Handles still fire during this fill. For example, the build-up
        ' radio buttons write the build-up into the model whatever bLoad says.
        bLoad = True

        Update_Anzeige()

        bLoad = False


        ' jetzt das Auslösen von zuweisen von Ereignissen an die Controls
        Dim ctrl As Control

        ' The handlers are attached only after the first fill, so the initial display triggers no
        ' Save_calc through them. From here on, any edit in a wired control saves and recomputes.
        For Each ctrl In Controls
            AddHandlerEvents(ctrl)
        Next

    End Sub

    ''' <summary>
    ''' Shared handler for every wired control. Outside a fill done by code it saves the whole form
    ''' first, and in both cases it then recomputes Ug from the model. Save_Var reads
    ''' TB_UgWert_Berechnet before the next line refreshes it, so the calculated value it stores is
    ''' the one shown before this recomputation.
    ''' </summary>
    Private Sub Save_calc(ByVal sender As Object, ByVal e As EventArgs)
        If Not bLoad Then Save_Var()

        TB_UgWert_Berechnet.Text = Get_Ug_Berechnet(iFassade, iFenster)
    End Sub

    ''' <summary>
    ''' Walks the control tree recursively and wires the value-change events of four input types to
    ''' Save_calc. A control of one of those types is not searched for children; any other control
    ''' that has children is. Text boxes are not wired, so a typed measured Ug value is stored only
    ''' by a later save, such as the one on VisibleChanged.
    ''' </summary>
    Private Sub AddHandlerEvents(ByVal ctrl As Control)
        If TypeOf (ctrl) Is NumericUpDown Then
            AddHandler (CType(ctrl, NumericUpDown).Validating), AddressOf Event_NUD_val
            AddHandler (CType(ctrl, NumericUpDown).ValueChanged), AddressOf Save_calc
        ElseIf TypeOf (ctrl) Is ComboBox Then
            AddHandler (CType(ctrl, ComboBox).TextChanged), AddressOf Save_calc
        ElseIf TypeOf (ctrl) Is RadioButton Then
            ' Switching radio buttons raises CheckedChanged on both the old and the new button, so
            ' Save_calc runs twice for each switch.
            AddHandler (CType(ctrl, RadioButton).CheckedChanged), AddressOf Save_calc
        ElseIf TypeOf (ctrl) Is CheckBox Then
            AddHandler (CType(ctrl, CheckBox).CheckedChanged), AddressOf Save_calc
        ElseIf (ctrl.Controls.Count > 0) Then
            For i = 0 To ctrl.Controls.Count - 1
                AddHandlerEvents(ctrl.Controls(i))
            Next
        End If
    End Sub


    ''' <summary>
    ''' Copies the stored glazing data of the current window into the controls. The Select Case
    ''' blocks have no Case Else, so a stored value that matches no case leaves whichever radio
    ''' button was checked before.
    ''' </summary>
    Public Sub Update_Anzeige()
        Dim iFa As Integer = iFassade
        Dim iFe As Integer = iFenster

        CB_Baujahr.Text = Get_Str_Baujahr(Projekt.Fassade(iFa).Fenster(iFe).Verglasungsinfo1.Baujahr)
        ' Checking this box fires its handler, which replaces the year set just above with the
        ' window's own year from Fensterinfo and locks the combo box.
        ChB_gleichFenster.Checked = Projekt.Fassade(iFa).Fenster(iFe).Verglasungsinfo1.gleichFenster

        If Projekt.Fassade(iFa).Fenster(iFe).Verglasungsinfo1.gleichFenster = True Then
            CB_Baujahr.Enabled = False
        Else
            CB_Baujahr.Enabled = True
        End If

        Select Case Projekt.Fassade(iFa).Fenster(iFe).Verglasungsinfo1.Verglasungsaufbau
            Case einfach
                RB_einfach.Checked = True
            Case zweifach
                RB_zweifach.Checked = True
            Case dreifach
                RB_dreifach.Checked = True
            Case V2mal1
                RB_2mal1.Checked = True
            Case V2plus1
                RB_2plus1.Checked = True
        End Select

        ' SprossenArt 0 means no bars. Checking ChB_Sprossen fires its handler, which preselects
        ' the default bar buttons. The two Select Case blocks below then overwrite them with the
        ' stored values, so this order must be kept.
        If (Projekt.Fassade(iFa).Fenster(iFe).Verglasungsinfo1.Sprossen.SprossenArt = 0) Then
            'keine Sprossen
            ChB_Sprossen.Checked = False
            Panel_Sprossen.Visible = False
        Else
            ChB_Sprossen.Checked = True
            Panel_Sprossen.Visible = True
        End If

        Select Case Projekt.Fassade(iFa).Fenster(iFe).Verglasungsinfo1.Sprossen.SprossenArt
            Case 1 : RB_Glasteilend.Checked = True
            Case 2 : RB_Scheibenzwischenraum.Checked = True
            Case 3 : RB_Aufgesetzt.Checked = True
            Case 4 : RB_WienerSprosse.Checked = True
        End Select

        Select Case Projekt.Fassade(iFa).Fenster(iFe).Verglasungsinfo1.Sprossen.SprossenKreuz
            Case 1 : RB_KreuzEinfach.Checked = True
            Case 2 : RB_KreuzMehrfach.Checked = True
        End Select

        Select Case Projekt.Fassade(iFa).Fenster(iFe).Verglasungsinfo1.RandverbundAbstand
            Case RV_Abstand_AluStahl : RB_RV_Abstand_AluStahl.Checked = True          'altmodisch
            Case RV_Abstand_KunstEdel : RB_RV_Abstand_KunstEdel.Checked = True         'modern
        End Select
        CB_Verglasung_Scheibenzwischenraeume.Text = Get_Str_Scheibenzwischenraeume(Projekt.Fassade(iFa).Fenster(iFe).Verglasungsinfo1.Scheibenzwischenraeume)

        Select Case Projekt.Fassade(iFa).Fenster(iFe).Verglasungsinfo1.Beschichtung
            Case ohne : RB_ohne.Checked = True
            Case LowE : RB_LowE.Checked = True
            Case LowE_Sonnenschutz : RB_LowE_Sonnenschutz.Checked = True
            Case Sonnenschutz : RB_Sonnenschutz.Checked = True
        End Select

        If (Projekt.Fassade(iFa).Fenster(iFe).Verglasungsinfo1.Zustand_Beschlag = True) Then
            ChB_Beschlag.Checked = True
        Else : ChB_Beschlag.Checked = False
        End If

        If (Projekt.Fassade(iFa).Fenster(iFe).Verglasungsinfo1.Zustand_Schaeden = True) Then
            ChB_Schaeden.Checked = True
        Else : ChB_Schaeden.Checked = False
        End If

        If (Projekt.Fassade(iFa).Fenster(iFe).Verglasungsinfo1.Zustand_Gasfuellung = True) Then
            ChB_Gasfuellung.Checked = True
        Else : ChB_Gasfuellung.Checked = False
        End If

        If (Projekt.Fassade(iFa).Fenster(iFe).Verglasungsinfo1.Messwert = True) Then
            ChB_Messwert_Ug.Checked = True
        Else : ChB_Messwert_Ug.Checked = False
        End If

        ' Refreshing the display also writes the newly computed Ug value back into the model.
        Projekt.Fassade(iFa).Fenster(iFe).Verglasungsinfo1.UgWert_Berechnet = Get_Ug_Berechnet(iFassade, iFenster)
        TB_UgWert_Berechnet.Text = Projekt.Fassade(iFa).Fenster(iFe).Verglasungsinfo1.UgWert_Berechnet
        TB_UgWert_Messwert.Text = Projekt.Fassade(iFa).Fenster(iFe).Verglasungsinfo1.UgWert_Messwert

        ' The displayed gFs is the effective g value times F, rounded with Round2Dez, e.g. 0.6
        ' times 0.7 gives 0.42.
        TB_gFs.Text = Round2Dez(Get_GEffektiv(iFassade, iFenster) * Get_F(iFassade, iFenster))


    End Sub

    ''' <summary>
    ''' When bars are switched on, the bar type and cross are preselected from DEFAULT_Projekt. A
    ''' default type outside 1 to 3, including 4, falls back to glass-dividing, and a cross other
    ''' than 1 or 2 falls back to single. Switching bars off only hides the panel, and Save_Var then
    ''' stores SprossenArt 0.
    ''' </summary>
    Private Sub ChB_Sprossen_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChB_Sprossen.CheckedChanged
        If (ChB_Sprossen.Checked = True) Then
            Panel_Sprossen.Visible = True

            If (DEFAULT_Projekt.Fenster.Verglasungsinfo1.Sprossen.SprossenArt = 1) Then RB_Glasteilend.Checked = True _
            Else If ((DEFAULT_Projekt.Fenster.Verglasungsinfo1.Sprossen.SprossenArt = 2)) Then RB_Scheibenzwischenraum.Checked = True _
            Else If ((DEFAULT_Projekt.Fenster.Verglasungsinfo1.Sprossen.SprossenArt = 3)) Then RB_Aufgesetzt.Checked = True _
            Else RB_Glasteilend.Checked = True

            If (DEFAULT_Projekt.Fenster.Verglasungsinfo1.Sprossen.SprossenKreuz = 1) Then RB_KreuzEinfach.Checked = True _
            Else If ((DEFAULT_Projekt.Fenster.Verglasungsinfo1.Sprossen.SprossenKreuz = 2)) Then RB_KreuzMehrfach.Checked = True _
            Else RB_KreuzEinfach.Checked = True

        Else : Panel_Sprossen.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Single glazing hides the edge-seal and cavity options and forces the condensation box off
    ''' and disabled. The Else branch runs when another build-up is chosen and this button becomes
    ''' unchecked, which enables the box again.
    ''' </summary>
    Private Sub RB_einfach_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RB_einfach.CheckedChanged
        Dim iFa As Integer = iFassade
        Dim iFe As Integer = iFenster

        If (RB_einfach.Checked = True) Then
            Panel_Randverbund.Visible = False
            Label_Randverbund.Visible = False
            Panel_Zwischenraeume.Visible = False
            Label_Zwischenraeume.Visible = False
            Projekt.Fassade(iFa).Fenster(iFe).Verglasungsinfo1.Verglasungsaufbau = einfach
            If ChB_Beschlag.Checked = True Then ChB_Beschlag.Checked = False
            ChB_Beschlag.Enabled = False
        Else
            ChB_Beschlag.Enabled = True

        End If

    End Sub
    ''' <summary>
    ''' Like the other build-up handlers, this writes the build-up straight into the model whatever
    ''' bLoad says. Double, triple and 2plus1 show the edge-seal and cavity options, while single
    ''' and 2mal1 hide them.
    ''' </summary>
    Private Sub RB_zweifach_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB_zweifach.CheckedChanged
        Dim iFa As Integer = iFassade
        Dim iFe As Integer = iFenster

        If (RB_zweifach.Checked = True) Then
            Panel_Randverbund.Visible = True
            Label_Randverbund.Visible = True
            Panel_Zwischenraeume.Visible = True
            Label_Zwischenraeume.Visible = True
            Projekt.Fassade(iFa).Fenster(iFe).Verglasungsinfo1.Verglasungsaufbau = zweifach
        End If

    End Sub
    Private Sub RB_dreifach_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB_dreifach.CheckedChanged
        Dim iFa As Integer = iFassade
        Dim iFe As Integer = iFenster

        If (RB_dreifach.Checked) Then
            Panel_Randverbund.Visible = True
            Label_Randverbund.Visible = True
            Panel_Zwischenraeume.Visible = True
            Label_Zwischenraeume.Visible = True
            Projekt.Fassade(iFa).Fenster(iFe).Verglasungsinfo1.Verglasungsaufbau = dreifach
        End If
    End Sub
    Private Sub RB_2mal1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB_2mal1.CheckedChanged
        Dim iFa As Integer = iFassade
        Dim iFe As Integer = iFenster

        If (RB_2mal1.Checked = True) Then
            Panel_Randverbund.Visible = False
            Label_Randverbund.Visible = False
            Panel_Zwischenraeume.Visible = False
            Label_Zwischenraeume.Visible = False
            Projekt.Fassade(iFa).Fenster(iFe).Verglasungsinfo1.Verglasungsaufbau = V2mal1
        End If

    End Sub
    Private Sub RB_2plus1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB_2plus1.CheckedChanged
        Dim iFa As Integer = iFassade
        Dim iFe As Integer = iFenster

        If (RB_2plus1.Checked = True) Then
            Panel_Randverbund.Visible = True
            Label_Randverbund.Visible = True
            Panel_Zwischenraeume.Visible = True
            Label_Zwischenraeume.Visible = True
            Projekt.Fassade(iFa).Fenster(iFe).Verglasungsinfo1.Verglasungsaufbau = V2plus1
        End If

    End Sub

    ''' <summary>
    ''' Writes every control back into the model, then has the main form recalculate. In each radio
    ''' group, if no button is checked the stored value stays as it was.
    ''' </summary>
    Public Sub Save_Var()
        Dim iFa As Integer = iFassade
        Dim iFe As Integer = iFenster


        Projekt.Fassade(iFa).Fenster(iFe).Verglasungsinfo1.Baujahr = Get_Const_Baujahr(CB_Baujahr.Text)
        Projekt.Fassade(iFa).Fenster(iFe).Verglasungsinfo1.gleichFenster = ChB_gleichFenster.Checked

        If (RB_einfach.Checked = True) Then
            Projekt.Fassade(iFa).Fenster(iFe).Verglasungsinfo1.Verglasungsaufbau = einfach
        ElseIf (RB_zweifach.Checked = True) Then
            Projekt.Fassade(iFa).Fenster(iFe).Verglasungsinfo1.Verglasungsaufbau = zweifach
        ElseIf (RB_dreifach.Checked = True) Then
            Projekt.Fassade(iFa).Fenster(iFe).Verglasungsinfo1.Verglasungsaufbau = dreifach
        ElseIf (RB_2mal1.Checked = True) Then
            Projekt.Fassade(iFa).Fenster(iFe).Verglasungsinfo1.Verglasungsaufbau = V2mal1
        ElseIf (RB_2plus1.Checked = True) Then
            Projekt.Fassade(iFa).Fenster(iFe).Verglasungsinfo1.Verglasungsaufbau = V2plus1
        End If

        ' Unchecked bars are stored as SprossenArt 0, which Update_Anzeige reads back as no bars.
        ' SprossenKreuz keeps its old value in that case.
        If (ChB_Sprossen.Checked = False) Then
            Projekt.Fassade(iFa).Fenster(iFe).Verglasungsinfo1.Sprossen.SprossenArt = 0
        Else
            If (RB_Glasteilend.Checked = True) Then
                Projekt.Fassade(iFa).Fenster(iFe).Verglasungsinfo1.Sprossen.SprossenArt = 1
            ElseIf (RB_Scheibenzwischenraum.Checked = True) Then
                Projekt.Fassade(iFa).Fenster(iFe).Verglasungsinfo1.Sprossen.SprossenArt = 2
            ElseIf (RB_Aufgesetzt.Checked = True) Then
                Projekt.Fassade(iFa).Fenster(iFe).Verglasungsinfo1.Sprossen.SprossenArt = 3
            ElseIf (RB_WienerSprosse.Checked = True) Then
                Projekt.Fassade(iFa).Fenster(iFe).Verglasungsinfo1.Sprossen.SprossenArt = 4
            End If

            If (RB_KreuzEinfach.Checked = True) Then
                Projekt.Fassade(iFa).Fenster(iFe).Verglasungsinfo1.Sprossen.SprossenKreuz = 1
            ElseIf (RB_KreuzMehrfach.Checked = True) Then
                Projekt.Fassade(iFa).Fenster(iFe).Verglasungsinfo1.Sprossen.SprossenKreuz = 2
            End If
        End If

        If (RB_RV_Abstand_AluStahl.Checked = True) Then
            Projekt.Fassade(iFa).Fenster(iFe).Verglasungsinfo1.RandverbundAbstand = RV_Abstand_AluStahl
        ElseIf (RB_RV_Abstand_KunstEdel.Checked = True) Then
            Projekt.Fassade(iFa).Fenster(iFe).Verglasungsinfo1.RandverbundAbstand = RV_Abstand_KunstEdel
        End If

        Projekt.Fassade(iFa).Fenster(iFe).Verglasungsinfo1.Scheibenzwischenraeume = Get_Const_Scheibenzwischenraeume(CB_Verglasung_Scheibenzwischenraeume.Text)

        If (RB_ohne.Checked = True) Then
            Projekt.Fassade(iFa).Fenster(iFe).Verglasungsinfo1.Beschichtung = ohne
        ElseIf (RB_LowE.Checked = True) Then
            Projekt.Fassade(iFa).Fenster(iFe).Verglasungsinfo1.Beschichtung = LowE
        ElseIf (RB_Sonnenschutz.Checked = True) Then
            Projekt.Fassade(iFa).Fenster(iFe).Verglasungsinfo1.Beschichtung = Sonnenschutz
        ElseIf (RB_LowE_Sonnenschutz.Checked = True) Then
            Projekt.Fassade(iFa).Fenster(iFe).Verglasungsinfo1.Beschichtung = LowE_Sonnenschutz
        End If

        If (ChB_Beschlag.Checked = True) Then
            Projekt.Fassade(iFa).Fenster(iFe).Verglasungsinfo1.Zustand_Beschlag = True
        Else : Projekt.Fassade(iFa).Fenster(iFe).Verglasungsinfo1.Zustand_Beschlag = False
        End If

        If (ChB_Schaeden.Checked = True) Then
            Projekt.Fassade(iFa).Fenster(iFe).Verglasungsinfo1.Zustand_Schaeden = True
        Else : Projekt.Fassade(iFa).Fenster(iFe).Verglasungsinfo1.Zustand_Schaeden = False
        End If

        If (ChB_Gasfuellung.Checked = True) Then
            Projekt.Fassade(iFa).Fenster(iFe).Verglasungsinfo1.Zustand_Gasfuellung = True
        Else : Projekt.Fassade(iFa).Fenster(iFe).Verglasungsinfo1.Zustand_Gasfuellung = False
        End If

        If (ChB_Messwert_Ug.Checked = True) Then
            Projekt.Fassade(iFa).Fenster(iFe).Verglasungsinfo1.Messwert = True
        Else : Projekt.Fassade(iFa).Fenster(iFe).Verglasungsinfo1.Messwert = False
        End If

        ' CSng throws if the calculated Ug box does not hold a number.
        Projekt.Fassade(iFa).Fenster(iFe).Verglasungsinfo1.UgWert_Berechnet = CSng(TB_UgWert_Berechnet.Text)
        ' A measured-value box left empty or holding no number keeps the stored value.
        If IsNumeric(TB_UgWert_Messwert.Text) Then Projekt.Fassade(iFa).Fenster(iFe).Verglasungsinfo1.UgWert_Messwert = CSng(TB_UgWert_Messwert.Text)

        ' The recalculation runs only after every value of this form is in the model.
        Form_Haupt.Update_Calc()

    End Sub


    ''' <summary>
    ''' Fires both when the control is hidden and when it is shown, so moving to another page saves
    ''' this one.
    ''' </summary>
    Private Sub UserControl_11_Verglasungsinfo1_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        Save_Var()
    End Sub

    ''' <summary>
    ''' While checked, the construction year is locked to the window's year from Fensterinfo.
    ''' Unchecking only unlocks the combo box and keeps the copied year.
    ''' </summary>
    Private Sub ChB_gleichFenster_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChB_gleichFenster.CheckedChanged
        If ChB_gleichFenster.Checked = True Then
            CB_Baujahr.Text = Get_Str_Baujahr(Projekt.Fassade(iFassade).Fenster(iFenster).Fensterinfo.Baujahr)
            CB_Baujahr.Enabled = False
        Else
            CB_Baujahr.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Calls Set_DEFAULT_Verglasungsinfo1 for this window and redisplays the data under bLoad, so
    ''' the fill events do not save a mix of old and new values. The final Save_calc then saves once
    ''' and recomputes.
    ''' </summary>
    Private Sub Button_Standard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Standard.Click
        bLoad = True
        Set_DEFAULT_Verglasungsinfo1(iFassade, iFenster)
        Update_Anzeige()
        bLoad = False
        Save_calc(Nothing, Nothing)
    End Sub

    Private Sub ChB_Messwert_Ug_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChB_Messwert_Ug.CheckedChanged
        Check_Warnhinweis()
    End Sub

    Private Sub TB_UgWert_Messwert_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TB_UgWert_Messwert.TextChanged
        Check_Warnhinweis()
    End Sub

    ''' <summary>
    ''' Shows a warning when the measured Ug differs from the calculated one by more than 0.5 in
    ''' either direction. For example, with a calculated value of 2.8, a measured 3.4 warns because
    ''' 2.8 + 0.5 = 3.3 &lt; 3.4, while a measured 3.2 does not. If either box is not numeric, the
    ''' label and the box keep their current state.
    ''' </summary>
    Private Sub Check_Warnhinweis()
        If ChB_Messwert_Ug.Checked = True Then
            If IsNumeric(TB_UgWert_Messwert.Text) And IsNumeric(TB_UgWert_Berechnet.Text) Then
                TB_UgWert_Messwert.Enabled = True

                If (CSng(TB_UgWert_Berechnet.Text) + 0.5 < CSng(TB_UgWert_Messwert.Text) Or _
                    CSng(TB_UgWert_Berechnet.Text) - 0.5 > CSng(TB_UgWert_Messwert.Text)) Then
                    Label_Warnhinweis.Visible = True
                Else : Label_Warnhinweis.Visible = False
                End If
            End If
        Else
            ' Turning the measurement off hides the warning, locks the box and sets its text to
            ' "0". That text change raises TextChanged and calls this method again, which takes
            ' this same branch.
            Label_Warnhinweis.Visible = False
            TB_UgWert_Messwert.Enabled = False
            TB_UgWert_Messwert.Text = "0"
        End If

    End Sub

    ''' <summary>
    ''' Shows the typical glazing for the chosen age class. Indexes 3 and 4 show the same text, and
    ''' no selection (-1) or any other index clears the label.
    ''' </summary>
    Private Sub CB_Baujahr_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB_Baujahr.SelectedIndexChanged
        Select Case CB_Baujahr.SelectedIndex
            Case 0
                Label_Vergl_Baualter.Text = "Zwei Einfachscheiben"

            Case 1
                Label_Vergl_Baualter.Text = "Zweifach-Isolierglas (meist 12 mm)"

            Case 2
                Label_Vergl_Baualter.Text = "Zweifach-Wärmeschutz-Isolierglas (meist 12 mm)"

            Case 3
                Label_Vergl_Baualter.Text = "Zweifach-Wärmeschutz-Isolierglas (meist 16 mm)"

            Case 4
                Label_Vergl_Baualter.Text = "Zweifach-Wärmeschutz-Isolierglas (meist 16 mm)"

            Case Else
                Label_Vergl_Baualter.Text = ""
        End Select

        ' Outside a fill done by code, the form is redisplayed under bLoad, then saved and
        ' recomputed once. The flag also stops this handler from saving again if Update_Anzeige's
        ' write to CB_Baujahr.Text changes the selection.
        If bLoad = False Then
            bLoad = True
            Update_Anzeige()
            bLoad = False
            Save_calc(Nothing, Nothing)
        End If


    End Sub
End Class
