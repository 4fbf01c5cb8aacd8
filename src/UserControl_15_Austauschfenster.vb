''' <summary>
''' Edits the replacement-window data of one window on one facade of the global Projekt and shows
''' the resulting Uw and temperature figures for that window and for a reference window. On Load the
''' facade and window indices are taken from the main form's selected tree node and the model is
''' copied into the controls while bLoad is True. Only after that are change handlers attached to
''' every input control, nested ones included. From then on each value change runs Save_calc, which
''' writes the whole form back through Save_Var, has the main form recalculate and refreshes the
''' result labels. Checkboxes and radio buttons for taking over the existing state copy the window's
''' existing frame, glazing-bar or shutter data into the replacement record and redisplay it; any
''' code that fills controls from the model must hold bLoad True, or each assignment would save a
''' half-filled form.
''' </summary>
Public Class UserControl_15_Austauschfenster
    ''' <summary>
    ''' Index into Projekt.Fassade, fixed in Load and used by every read and write of this control.
    ''' </summary>
    Private iFassade As Integer
    ''' <summary>
    ''' Index of the window within the facade iFassade, also fixed in Load.
    ''' </summary>
    Private iFenster As Integer
    ''' <summary>
    ''' Starts True so that nothing is saved before Load has filled the controls; Save_calc,
    ''' Save_Var and ChB_Typ_CheckedChanged return at once while it is True.
    ''' </summary>
    Public bLoad As Boolean = True

    ''' <summary>
    ''' Initialisierung des Steuerelementes: Befüllen der Listview und Textboxen
    ''' </summary>
    Private Sub UserControl_15_Austauschfenster_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Both lookups use the same selected node; the facade index is needed to resolve the
        ' window index inside that facade.
        iFassade = Form_Haupt.Get_IX_Fassade(Form_Haupt.TreeView_Navi.SelectedNode)
        iFenster = Form_Haupt.Get_IX_Fenster(iFassade, Form_Haupt.TreeView_Navi.SelectedNode)
        bLoad = True
        ' The reference list is filled before the display so that Update_Anzeige_Referenzfenster
        ' can match the stored name against the combo's items.
        Update_Referenzliste()
        Update_Anzeige_Austauschfenster()
        bLoad = False

        ' Eventhandler der Nud_selftriggered
        For Each ctrl As Control In Me.Controls
            ' Handlers are attached only after the fill, so the initial assignments never reach
            ' Save_calc; the recursion reaches controls placed inside panels.
            AddHandlerEvents(ctrl)
        Next
    End Sub

    ''' <summary>
    ''' Teil der rekurisiven Funktion zum Hinzufügen des Events ValueChanged für jedes NUD
    ''' </summary>
    Private Sub Save_calc(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Every input change funnels here; while the display is being filled the change is
        ' ignored.
        If bLoad Then Exit Sub
        ' Save_Var stores the whole form, not only the changed control, and ends by calling
        ' Form_Haupt.Update_Calc.
        Call Save_Var()
        ' Rounds to two decimals: CInt rounds to the nearest whole number with ties to the even
        ' one, so 1.2367 becomes 123.67, then 124, then 1.24. The third argument selects the
        ' reference window (True) or the replacement window (False).
        Label_Erg_Uw.Text = CInt(Modul_Calc.Get_Uw(iFassade, iFenster, False) * 100) / 100
        Label_Erg_Uw_Ref.Text = CInt(Modul_Calc.Get_Uw(iFassade, iFenster, True) * 100) / 100
        Dim fUgWert, fUgWert_Ref As Single
        ' The replacement side uses the window's calculated Ug from Verglasungsinfo1, the
        ' reference side the reference window's own V_Ug.
        fUgWert = Projekt.Fassade(iFassade).Fenster(iFenster).Verglasungsinfo1.UgWert_Berechnet
        fUgWert_Ref = Projekt.Fassade(iFassade).Fenster(iFenster).Austauschfenster.Referenzfenster.V_Ug
        ' Target temperature minus 3.25 times Ug, rounded to a whole number; with 20 and Ug 1.1
        ' this gives 20 - 3.575 = 16.425, shown as 16.
        Label_Erg_Teta.Text = CInt(Projekt.GebaeudeInfo.SollTemperaturen - 3.25 * fUgWert)
        Label_Erg_Teta_Ref.Text = CInt(Projekt.GebaeudeInfo.SollTemperaturen - 3.25 * fUgWert_Ref)
    End Sub

    ''' <summary>
    ''' Sorgt dafür, dass für jedes enthaltene NUD das Event ValueChanged ausgelößt wird
    ''' </summary>
    Private Sub AddHandlerEvents(ByVal ctrl As Control)
        ' Each input type is hooked to the event that marks a value change; NumericUpDowns also
        ' get Event_NUD_val on Validating.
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

#Region "Updates"
    ''' <summary>
    ''' Anzeigeschicht
    ''' Füllen der Anteile aus der Datenschicht im Bereich: Rollladen
    ''' </summary>
    Private Sub Update_Anzeige_Rollladen()

        Dim i, ii As Integer
        i = iFassade : ii = iFenster

        ' If this changes the box to checked, ChB_RL_VonBestand_CheckedChanged runs without a
        ' bLoad guard and copies the existing shutter data into the record and redisplays it
        ' before the lines below run.
        ChB_RL_VonBestand.Checked = Projekt.Fassade(i).Fenster(ii).Austauschfenster.RL_VonBestand
        ' Only these two shutter types have a radio button; any other stored type leaves both
        ' buttons as they were.
        Select Case Projekt.Fassade(i).Fenster(ii).Austauschfenster.RL_Typ
            Case RL_neuAufsatz : RB_RL_Aufsatz.Checked = True
            Case RL_entfaellt : RB_RL_entfaellt.Checked = True
        End Select
        NUD_RL_Hoehe.Value = Projekt.Fassade(i).Fenster(ii).Austauschfenster.RL_Hoehe
        NUD_RL_Durchgangskoeff.Value = Projekt.Fassade(i).Fenster(ii).Austauschfenster.RL_Durchgangskoeff

    End Sub

    ''' <summary>
    ''' Anzeigeschicht
    ''' Füllen der Anteile aus der Datenschicht im Bereich: Sprossen
    ''' </summary>
    Private Sub Update_Anzeige_Sprossen()

        Dim i, ii As Integer
        i = iFassade : ii = iFenster

        ' As with the shutter box, a change to checked raises ChB_Sprossen_CheckedChanged, which
        ' overwrites the glazing-bar record with the existing window's bars before the combo boxes
        ' are filled.
        ChB_Sprossen.Checked = Projekt.Fassade(i).Fenster(ii).Austauschfenster.R_Sprossen_VonBestand
        ' The stored constants become display texts here; Save_Var maps them back with
        ' Get_Const_SprossenArt and Get_Const_SprossenKreuz.
        CB_Verglasung_Sprossen.Text = Get_Str_SprossenArt(Projekt.Fassade(i).Fenster(ii).Austauschfenster.R_Sprossen.SprossenArt)
        CB_Verglasung_SprossenKreuz.Text = Get_Str_SprossenKreuz(Projekt.Fassade(i).Fenster(ii).Austauschfenster.R_Sprossen.SprossenKreuz)

    End Sub

    ''' <summary>
    ''' Anzeigeschicht
    ''' Füllen der Anteile aus der Datenschicht im Bereich: Fenstertyp und Fenstervergrößerung
    ''' </summary>
    Private Sub Update_Anzeige_Fenstertyp()

        Dim i, ii As Integer
        i = iFassade : ii = iFenster

        ' Any geometry value other than F_neuerFenstertyp is shown as taken from the existing
        ' window.
        If Projekt.Fassade(i).Fenster(ii).Austauschfenster.F_Geometrie = F_neuerFenstertyp Then
            RB_neuerFenstertyp.Checked = True
        Else
            RB_FenstertypVonBestand.Checked = True
        End If
        NUD_Fenstertyp.Value = Projekt.Fassade(i).Fenster(ii).Austauschfenster.F_Rahmenanteil.Fenstertyp
        'Rechteckfenster
        NUD_b1.Value = Projekt.Fassade(i).Fenster(ii).Austauschfenster.F_Rahmenanteil.b1
        NUD_b2.Value = Projekt.Fassade(i).Fenster(ii).Austauschfenster.F_Rahmenanteil.b2
        NUD_h1.Value = Projekt.Fassade(i).Fenster(ii).Austauschfenster.F_Rahmenanteil.h1
        NUD_h2.Value = Projekt.Fassade(i).Fenster(ii).Austauschfenster.F_Rahmenanteil.h2
        NUD_a.Value = Projekt.Fassade(i).Fenster(ii).Austauschfenster.F_Rahmenanteil.a
        'Ansichtbreite
        ChB_RV_oben.Checked = Projekt.Fassade(i).Fenster(ii).Austauschfenster.F_Rahmenanteil.bRV_oben
        ChB_RV_unten.Checked = Projekt.Fassade(i).Fenster(ii).Austauschfenster.F_Rahmenanteil.bRV_unten
        ChB_RV_unter_h2.Checked = Projekt.Fassade(i).Fenster(ii).Austauschfenster.F_Rahmenanteil.bRV_unter_h2
        ChB_RV_h1.Checked = Projekt.Fassade(i).Fenster(ii).Austauschfenster.F_Rahmenanteil.bRV_Seite_h1
        ChB_RV_h2.Checked = Projekt.Fassade(i).Fenster(ii).Austauschfenster.F_Rahmenanteil.bRV_Seite_h2
        NUD_RV_oben.Value = Projekt.Fassade(i).Fenster(ii).Austauschfenster.F_Rahmenanteil.RV_oben
        NUD_RV_h1.Value = Projekt.Fassade(i).Fenster(ii).Austauschfenster.F_Rahmenanteil.RV_Seite_h1
        NUD_RV_h2.Value = Projekt.Fassade(i).Fenster(ii).Austauschfenster.F_Rahmenanteil.RV_Seite_h2
        NUD_RV_unten.Value = Projekt.Fassade(i).Fenster(ii).Austauschfenster.F_Rahmenanteil.RV_unten
        NUD_RV_unter_h2.Value = Projekt.Fassade(i).Fenster(ii).Austauschfenster.F_Rahmenanteil.RV_unter_h2

    End Sub

    ''' <summary>
    ''' Anzeigeschicht
    ''' Zusammenführung der Anzeige-Updates
    ''' </summary>
    Private Sub Update_Anzeige_Austauschfenster()

        ' bLoad is raised here but not cleared; Load clears it after this returns, so during the
        ' initial fill the Save_Var call at the end returns without writing.
        bLoad = True
        Dim i, ii As Integer
        i = iFassade : ii = iFenster

        ' Geometry, bars, shutter, then reference values, so all inputs hold the model's values
        ' before the result labels are computed.
        Call Update_Anzeige_Fenstertyp()
        Call Update_Anzeige_Sprossen()
        Call Update_Anzeige_Rollladen()
        Call Update_Anzeige_Referenzfenster()
        ' Same result computation as in Save_calc, done here once after the fill.
        Label_Erg_Uw.Text = CInt(Modul_Calc.Get_Uw(iFassade, iFenster, False) * 100) / 100
        Label_Erg_Uw_Ref.Text = CInt(Modul_Calc.Get_Uw(iFassade, iFenster, True) * 100) / 100
        Dim fUgWert, fUgWert_Ref As Single
        fUgWert = Projekt.Fassade(iFassade).Fenster(iFenster).Verglasungsinfo1.UgWert_Berechnet
        fUgWert_Ref = Projekt.Fassade(iFassade).Fenster(iFenster).Austauschfenster.Referenzfenster.V_Ug
        Label_Erg_Teta.Text = CInt(Projekt.GebaeudeInfo.SollTemperaturen - 3.25 * fUgWert)
        Label_Erg_Teta_Ref.Text = CInt(Projekt.GebaeudeInfo.SollTemperaturen - 3.25 * fUgWert_Ref)
        Call Save_Var()

    End Sub

    ''' <summary>
    ''' Anzeigeschicht
    ''' Auswahl des Referenzfensters
    ''' </summary>
    Public Sub Update_Anzeige_Referenzfenster()

        Dim i, j As Integer
        Dim ii As Integer

        i = iFassade : j = iFenster
        Dim bTyp As Boolean = False

        ' Linear search for the stored reference name among the catalog names; a name not in the
        ' list leaves the combo empty.
        For ii = 0 To CB_ReferenzTyp.Items.Count - 1
            If CB_ReferenzTyp.Items(ii).ToString = Projekt.Fassade(i).Fenster(j).Austauschfenster.Referenzfenster.Bezeichnung Then
                bTyp = True
                Exit For
            End If
        Next
        If bTyp Then
            CB_ReferenzTyp.Text = Projekt.Fassade(i).Fenster(j).Austauschfenster.Referenzfenster.Bezeichnung
        Else
            CB_ReferenzTyp.Text = ""
        End If

        ' The catalog checkbox mirrors the combo: an empty name means the reference values were
        ' entered by hand.
        If CB_ReferenzTyp.Text = "" Then
            ChB_Typ.Checked = False
        Else
            ChB_Typ.Checked = True
        End If

        ' All reference values are shown, whether they came from the catalog or were typed in.
        CB_R_Rahmenwerkstoff.Text = Get_Str_R_Rahmenwerkstoff(Projekt.Fassade(i).Fenster(j).Austauschfenster.Referenzfenster.R_Werkstoff)
        NUD_R_Uf.Value = Projekt.Fassade(i).Fenster(j).Austauschfenster.Referenzfenster.R_Uf
        NUD_V_Ug.Value = Projekt.Fassade(i).Fenster(j).Austauschfenster.Referenzfenster.V_Ug
        NUD_V_g.Value = Projekt.Fassade(i).Fenster(j).Austauschfenster.Referenzfenster.V_g
        NUD_V_Psi.Value = Projekt.Fassade(i).Fenster(j).Austauschfenster.Referenzfenster.V_Psi
        NUD_P_Durchlasswiderstand.Value = Projekt.Fassade(i).Fenster(j).Austauschfenster.Referenzfenster.P_Durchlasswiderstand

    End Sub
#End Region

#Region "Referenzfenster"
    ''' <summary>
    ''' Rebuilds the combo from the REFERENZ_Fenster catalog in order, so item positions equal
    ''' catalog indices, which Set_Referenzfenster relies on; when the catalog is Nothing the combo
    ''' stays empty.
    ''' </summary>
    Private Sub Update_Referenzliste()
        Dim i As Integer

        CB_ReferenzTyp.Items.Clear()
        If Not IsNothing(REFERENZ_Fenster) Then
            For i = 0 To REFERENZ_Fenster.Length - 1
                CB_ReferenzTyp.Items.Add(REFERENZ_Fenster(i).Bezeichnung)
            Next
        End If


    End Sub

    Private Sub CB_ReferenzTyp_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CB_ReferenzTyp.SelectedIndexChanged
        ' SelectedIndex is -1 when no item is selected; Set_Referenzfenster ignores that case.
        Set_Referenzfenster(CB_ReferenzTyp.SelectedIndex)
    End Sub

    ''' <summary>
    ''' Copies the technical values of catalog entry iRef into the window's reference record; the
    ''' name is not copied here but written by Save_Var from the combo text.
    ''' </summary>
    Private Sub Set_Referenzfenster(ByVal iRef As Integer)
        Dim i As Integer
        Dim j As Integer
        If iRef > -1 Then
            ' A catalog choice locks the manual entry panel.
            Panel_Referenzfenster.Enabled = False
            i = iFassade : j = iFenster
            Projekt.Fassade(i).Fenster(j).Austauschfenster.Referenzfenster.R_Werkstoff = REFERENZ_Fenster(iRef).R_Werkstoff
            Projekt.Fassade(i).Fenster(j).Austauschfenster.Referenzfenster.R_Uf = REFERENZ_Fenster(iRef).R_Uf
            Projekt.Fassade(i).Fenster(j).Austauschfenster.Referenzfenster.V_Ug = REFERENZ_Fenster(iRef).V_Ug
            Projekt.Fassade(i).Fenster(j).Austauschfenster.Referenzfenster.V_g = REFERENZ_Fenster(iRef).V_g
            Projekt.Fassade(i).Fenster(j).Austauschfenster.Referenzfenster.V_Psi = REFERENZ_Fenster(iRef).V_Psi
            Projekt.Fassade(i).Fenster(j).Austauschfenster.Referenzfenster.P_Durchlasswiderstand = REFERENZ_Fenster(iRef).P_Durchlasswiderstand
            ' The redisplay runs under bLoad so its NUD changes do not each trigger a save; the
            ' single Save_calc afterwards stores everything and refreshes the results.
            bLoad = True
            Call Update_Anzeige_Referenzfenster()
            bLoad = False
            Call Save_calc(Nothing, Nothing)
        End If
    End Sub

    Private Sub ChB_Typ_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChB_Typ.CheckedChanged
        ' Ignored during the fill, where Update_Anzeige_Referenzfenster sets this box only to
        ' mirror the stored state.
        If bLoad Then Exit Sub
        If ChB_Typ.Checked Then
            Panel_Referenzfenster.Enabled = False
            CB_ReferenzTyp.Enabled = True
            ' With a non-empty catalog the first catalog name is put into the combo.
            If CB_ReferenzTyp.Items.Count > 0 Then
                CB_ReferenzTyp.SelectedValue = "Werkseinstellung"
                CB_ReferenzTyp.Text = REFERENZ_Fenster(0).Bezeichnung
            End If
        Else
            ' Manual mode: the values become editable, and the empty combo text is stored as the
            ' reference name by the next Save_Var, so the box shows unchecked on the next display.
            Panel_Referenzfenster.Enabled = True
            CB_ReferenzTyp.Enabled = False
            CB_ReferenzTyp.Text = Nothing
        End If

    End Sub
#End Region

#Region "Rolladen"
    ''' <summary>
    ''' No bLoad guard, so this also runs when the display fill changes the box.
    ''' </summary>
    Private Sub ChB_RL_VonBestand_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChB_RL_VonBestand.CheckedChanged
        ' Checking copies the existing shutter data and hides the editing panel; unchecking only
        ' shows the panel and keeps the copied values as a starting point.
        If ChB_RL_VonBestand.Checked Then
            Call Set_Bestand_Rollladen()
            Panel_Rolladen.Visible = False
        Else
            Panel_Rolladen.Visible = True
        End If
    End Sub

    Private Sub Set_Bestand_Rollladen()
        Dim i, ii As Integer
        i = iFassade : ii = iFenster
        Projekt.Fassade(i).Fenster(ii).Austauschfenster.RL_VonBestand = True
        ' The existing box type is stored as the replacement shutter type, so it may be a value
        ' for which Update_Anzeige_Rollladen has no radio button.
        Projekt.Fassade(i).Fenster(ii).Austauschfenster.RL_Typ = Projekt.Fassade(i).Fenster(ii).Rollladen.Rollladenkasten
        Projekt.Fassade(i).Fenster(ii).Austauschfenster.RL_Hoehe = Projekt.Fassade(i).Fenster(ii).Rollladen.Hohe_AufsatzRK
        ' The existing shutter's U value goes through Get_UWert_AufsatzRK before being stored as
        ' the coefficient.
        Projekt.Fassade(i).Fenster(ii).Austauschfenster.RL_Durchgangskoeff = Get_UWert_AufsatzRK(Projekt.Fassade(i).Fenster(ii).Rollladen.UWert_AufsatzRK)
        Call Update_Anzeige_Rollladen()
    End Sub
#End Region

#Region "Austauschfenster"
    Public Sub Save_Var()
        ' iF is written in brackets because, ignoring case, it is the keyword If.
        Dim [iF], iW As Integer
        ' Returns while the display is filled, so partially assigned controls are never written
        ' back.
        If bLoad Then Exit Sub
        [iF] = iFassade : iW = iFenster

        ' When neither radio button is checked, the stored geometry and, further down, the shutter
        ' type keep their previous values.
        If RB_neuerFenstertyp.Checked Then
            Projekt.Fassade([iF]).Fenster(iW).Austauschfenster.F_Geometrie = F_neuerFenstertyp
        ElseIf RB_FenstertypVonBestand.Checked Then
            Projekt.Fassade([iF]).Fenster(iW).Austauschfenster.F_Geometrie = F_VonBestand
        End If

        With Projekt.Fassade([iF]).Fenster(iW)
            .Austauschfenster.F_Rahmenanteil.Fenstertyp = NUD_Fenstertyp.Value
            .Austauschfenster.F_Rahmenanteil.a = NUD_a.Value
            .Austauschfenster.F_Rahmenanteil.b1 = NUD_b1.Value
            .Austauschfenster.F_Rahmenanteil.b2 = NUD_b2.Value
            .Austauschfenster.F_Rahmenanteil.h1 = NUD_h1.Value
            .Austauschfenster.F_Rahmenanteil.h2 = NUD_h2.Value
            .Austauschfenster.F_Rahmenanteil.RV_oben = NUD_RV_oben.Value
            .Austauschfenster.F_Rahmenanteil.RV_Seite_h1 = NUD_RV_h1.Value
            .Austauschfenster.F_Rahmenanteil.RV_Seite_h2 = NUD_RV_h2.Value
            .Austauschfenster.F_Rahmenanteil.RV_unten = NUD_RV_unten.Value
            .Austauschfenster.F_Rahmenanteil.RV_unter_h2 = NUD_RV_unter_h2.Value

            .Austauschfenster.F_Rahmenanteil.bRV_oben = ChB_RV_oben.Checked
            .Austauschfenster.F_Rahmenanteil.bRV_Seite_h1 = ChB_RV_h1.Checked
            .Austauschfenster.F_Rahmenanteil.bRV_Seite_h2 = ChB_RV_h2.Checked
            .Austauschfenster.F_Rahmenanteil.bRV_unten = ChB_RV_unten.Checked
            .Austauschfenster.F_Rahmenanteil.bRV_unter_h2 = ChB_RV_unter_h2.Checked

            .Austauschfenster.R_Sprossen_VonBestand = ChB_Sprossen.Checked
            ' Combo texts are mapped back to constants with the Get_Const functions, the reverse
            ' of the Get_Str functions used for display.
            .Austauschfenster.R_Sprossen.SprossenArt = Get_Const_SprossenArt(CB_Verglasung_Sprossen.Text)
            .Austauschfenster.R_Sprossen.SprossenKreuz = Get_Const_SprossenKreuz(CB_Verglasung_SprossenKreuz.Text)

            .Austauschfenster.RL_VonBestand = ChB_RL_VonBestand.Checked
            If RB_RL_Aufsatz.Checked Then
                .Austauschfenster.RL_Typ = RL_neuAufsatz
            ElseIf RB_RL_entfaellt.Checked Then
                .Austauschfenster.RL_Typ = RL_entfaellt
            End If
            .Austauschfenster.RL_Hoehe = NUD_RL_Hoehe.Value
            .Austauschfenster.RL_Durchgangskoeff = NUD_RL_Durchgangskoeff.Value

            ' The reference name comes from the combo text, which is empty in manual mode.
            .Austauschfenster.Referenzfenster.Bezeichnung = CB_ReferenzTyp.Text
            .Austauschfenster.Referenzfenster.R_Werkstoff = Get_Const_R_Rahmenwerkstoff(CB_R_Rahmenwerkstoff.Text)
            .Austauschfenster.Referenzfenster.R_Uf = NUD_R_Uf.Value
            .Austauschfenster.Referenzfenster.V_Ug = NUD_V_Ug.Value
            .Austauschfenster.Referenzfenster.V_g = NUD_V_g.Value
            .Austauschfenster.Referenzfenster.V_Psi = NUD_V_Psi.Value
            .Austauschfenster.Referenzfenster.P_Durchlasswiderstand = NUD_P_Durchlasswiderstand.Value

        End With

        Form_Haupt.Update_Calc()
    End Sub

    Private Sub UserControl_15_Austauschfenster_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.VisibleChanged
        ' Saving on both showing and hiding keeps the model current when the user leaves the page;
        ' while bLoad is True this returns at once.
        Call Save_Var()
    End Sub

    Private Sub ChB_Sprossen_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChB_Sprossen.CheckedChanged
        ' Mirrors the shutter box: checking copies the existing window's glazing bars and hides
        ' the panel, unchecking only shows it.
        If ChB_Sprossen.Checked Then
            Call Set_Bestand_Sprossen()
            Panel_Sprossen.Visible = False
        Else
            Panel_Sprossen.Visible = True
        End If
    End Sub

    Private Sub Set_Bestand_Sprossen()
        Dim i, ii As Integer
        i = iFassade : ii = iFenster
        Projekt.Fassade(i).Fenster(ii).Austauschfenster.R_Sprossen_VonBestand = True
        ' The whole bar setting of the existing glazing is assigned in one step.
        Projekt.Fassade(i).Fenster(ii).Austauschfenster.R_Sprossen = Projekt.Fassade(i).Fenster(ii).Verglasungsinfo1.Sprossen
        Call Update_Anzeige_Sprossen()
    End Sub

    Private Sub CB_Verglasung_Sprossen_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CB_Verglasung_Sprossen.SelectedIndexChanged
        ' With no glazing bars the cross-setting combo is hidden; its text stays and is still
        ' saved by Save_Var.
        If CB_Verglasung_Sprossen.Text = "keine" Then
            CB_Verglasung_SprossenKreuz.Visible = False
        Else
            CB_Verglasung_SprossenKreuz.Visible = True
        End If

    End Sub

    Private Sub Button_Fenstertyp_Auswahl_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_Fenstertyp_Auswahl.Click
        ' The dialog's selection panel and dimension picture are prepared with the current type
        ' before it is shown.
        Call Update_Panel(Dialog_Fenstertyp_Auswahl.Panel_alles, NUD_Fenstertyp.Value)
        Call Update_PBBemassung(NUD_Fenstertyp.Value, Dialog_Fenstertyp_Auswahl.PB_Bemassung)
        If Dialog_Fenstertyp_Auswahl.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' Setting Value does not raise Validating, so the handler is called directly to refresh
            ' the size fields and the picture.
            NUD_Fenstertyp.Value = Get_Panel_Selected(Dialog_Fenstertyp_Auswahl.Panel_alles)
            Call NUD_Fenstertyp_Validating(NUD_Fenstertyp, New System.ComponentModel.CancelEventArgs())
        End If

    End Sub

    Private Sub NUD_Fenstertyp_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles NUD_Fenstertyp.Validating
        ' Panel_RV_unter_h2 is shown only for type 13, and for it the bottom checkbox is labelled
        ' relative to h1.
        If NUD_Fenstertyp.Value = 13 Then
            Panel_RV_unter_h2.Visible = True
            ChB_RV_unten.Text = "unter h1"
        Else
            Panel_RV_unter_h2.Visible = False
            ChB_RV_unten.Text = "unten"
        End If
        ' Field visibility is set first, then the dimension picture for the selected type.
        Call Update_Fenstergroesse()
        Call Update_PBBemassung(NUD_Fenstertyp.Value, PB_Bemassung)
    End Sub

    Private Sub ChB_RV_oben_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChB_RV_oben.CheckedChanged
        ' With an existing box of type RLKVorbau the upper widening cannot be switched off: the
        ' box is checked again, which reenters this handler and takes the Else branch, and a
        ' message is shown.
        If Projekt.Fassade(iFassade).Fenster(iFenster).Rollladen.Rollladenkasten = RLKVorbau And ChB_RV_oben.Checked = False Then
            ChB_RV_oben.Checked = True
            NUD_RV_oben.Enabled = True
            MsgBox("Die Rahmenverbreiterung oben muss mindestens die Höhe des Vorbau-Rollladenkastens enthalten!", MsgBoxStyle.OkOnly, "Eingabefehler")
        Else
            ' For RLKVorbau the current width is kept; otherwise checking sets a start value of
            ' 100 and unchecking sets 0 and locks the field.
            If Projekt.Fassade(iFassade).Fenster(iFenster).Rollladen.Rollladenkasten = RLKVorbau Then
                NUD_RV_oben.Enabled = True
            ElseIf ChB_RV_oben.Checked Then
                NUD_RV_oben.Enabled = True
                NUD_RV_oben.Value = 100
            Else
                NUD_RV_oben.Enabled = False
                NUD_RV_oben.Value = 0
            End If
        End If
    End Sub

    Private Sub ChB_RV_h1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChB_RV_h1.CheckedChanged
        ' Checked gives an editable field starting at 100, unchecked a locked field at 0; outside
        ' the fill, the value change reaches Save_calc through ValueChanged.
        If ChB_RV_h1.Checked Then
            NUD_RV_h1.Enabled = True
            NUD_RV_h1.Value = 100
        Else
            NUD_RV_h1.Enabled = False
            NUD_RV_h1.Value = 0
        End If
    End Sub

    Private Sub ChB_RV_unten_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChB_RV_unten.CheckedChanged
        If ChB_RV_unten.Checked Then
            NUD_RV_unten.Enabled = True
            NUD_RV_unten.Value = 100
        Else
            NUD_RV_unten.Enabled = False
            NUD_RV_unten.Value = 0
        End If
    End Sub

    Private Sub ChB_RV_h2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChB_RV_h2.CheckedChanged
        If ChB_RV_h2.Checked Then
            NUD_RV_h2.Enabled = True
            NUD_RV_h2.Value = 100
        Else
            NUD_RV_h2.Enabled = False
            NUD_RV_h2.Value = 0
        End If
    End Sub

    Private Sub ChB_RV_unter_h2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChB_RV_unter_h2.CheckedChanged
        If ChB_RV_unter_h2.Checked Then
            NUD_RV_unter_h2.Enabled = True
            NUD_RV_unter_h2.Value = 100
        Else
            NUD_RV_unter_h2.Enabled = False
            NUD_RV_unter_h2.Value = 0
        End If
    End Sub

    Private Sub Update_Fenstergroesse()
        ' CInt of the decimal NUD value picks the case: types 1 to 7, 9 and 10 use neither b2 nor
        ' h2, types 8, 11 and 12 use b2 only, types 13 to 15 use both; other values change
        ' nothing.
        Select Case CInt(NUD_Fenstertyp.Value)
            Case 1 To 7, 9, 10
                Panel_b2.Visible = False
                ' Unused sizes are zeroed, so a later switch back to a type that needs them starts
                ' from the default, not from the earlier value.
                NUD_b2.Value = 0
                Panel_h2.Visible = False
                NUD_h2.Value = 0
            Case 8, 11, 12
                Panel_b2.Visible = True
                ' A zero width is replaced by the project default, so switching from type 3 to
                ' type 8 shows the default b2 rather than 0; a non-zero width is kept.
                If NUD_b2.Value = 0 Then
                    NUD_b2.Value = DEFAULT_Projekt.Fenster.Rahmenanteil.b2
                End If
                Panel_h2.Visible = False
                NUD_h2.Value = 0
            Case 13 To 15
                Panel_b2.Visible = True
                If NUD_b2.Value = 0 Then
                    NUD_b2.Value = DEFAULT_Projekt.Fenster.Rahmenanteil.b2
                End If
                Panel_h2.Visible = True
                If NUD_h2.Value = 0 Then
                    NUD_h2.Value = DEFAULT_Projekt.Fenster.Rahmenanteil.h2
                End If
                If CInt(NUD_Fenstertyp.Value) = 15 Then
                ElseIf CInt(NUD_Fenstertyp.Value) = 13 Then
                    Panel_RV_unter_h2.Visible = True
                End If
        End Select
    End Sub

    Private Sub RB_FenstertypVonBestand_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RB_FenstertypVonBestand.CheckedChanged
        ' Choosing the existing type copies the existing frame geometry into the replacement
        ' record, redisplays it and locks the geometry panel.
        If RB_FenstertypVonBestand.Checked Then
            Call Set_Bestand_Fenstertyp()
            Panel_Fenstertyp.Enabled = False
        Else
            Panel_Fenstertyp.Enabled = True
        End If
    End Sub

    Private Sub Set_Bestand_Fenstertyp()
        Dim i, ii As Integer
        i = iFassade : ii = iFenster
        ' Each frame-share field is copied one by one from the existing window's Rahmenanteil into
        ' the replacement record.
        Projekt.Fassade(i).Fenster(ii).Austauschfenster.F_Rahmenanteil.Fenstertyp = Projekt.Fassade(i).Fenster(ii).Rahmenanteil.Fenstertyp
        Projekt.Fassade(i).Fenster(ii).Austauschfenster.F_Rahmenanteil.a = Projekt.Fassade(i).Fenster(ii).Rahmenanteil.a
        Projekt.Fassade(i).Fenster(ii).Austauschfenster.F_Rahmenanteil.b1 = Projekt.Fassade(i).Fenster(ii).Rahmenanteil.b1
        Projekt.Fassade(i).Fenster(ii).Austauschfenster.F_Rahmenanteil.b2 = Projekt.Fassade(i).Fenster(ii).Rahmenanteil.b2
        Projekt.Fassade(i).Fenster(ii).Austauschfenster.F_Rahmenanteil.bRV_oben = Projekt.Fassade(i).Fenster(ii).Rahmenanteil.bRV_oben
        Projekt.Fassade(i).Fenster(ii).Austauschfenster.F_Rahmenanteil.bRV_Seite_h1 = Projekt.Fassade(i).Fenster(ii).Rahmenanteil.bRV_Seite_h1
        Projekt.Fassade(i).Fenster(ii).Austauschfenster.F_Rahmenanteil.bRV_Seite_h2 = Projekt.Fassade(i).Fenster(ii).Rahmenanteil.bRV_Seite_h2
        Projekt.Fassade(i).Fenster(ii).Austauschfenster.F_Rahmenanteil.bRV_unten = Projekt.Fassade(i).Fenster(ii).Rahmenanteil.bRV_unten
        Projekt.Fassade(i).Fenster(ii).Austauschfenster.F_Rahmenanteil.bRV_unter_h2 = Projekt.Fassade(i).Fenster(ii).Rahmenanteil.bRV_unter_h2
        Projekt.Fassade(i).Fenster(ii).Austauschfenster.F_Rahmenanteil.h1 = Projekt.Fassade(i).Fenster(ii).Rahmenanteil.h1
        Projekt.Fassade(i).Fenster(ii).Austauschfenster.F_Rahmenanteil.h2 = Projekt.Fassade(i).Fenster(ii).Rahmenanteil.h2
        Projekt.Fassade(i).Fenster(ii).Austauschfenster.F_Rahmenanteil.RV_oben = Projekt.Fassade(i).Fenster(ii).Rahmenanteil.RV_oben
        Projekt.Fassade(i).Fenster(ii).Austauschfenster.F_Rahmenanteil.RV_Seite_h1 = Projekt.Fassade(i).Fenster(ii).Rahmenanteil.RV_Seite_h1
        Projekt.Fassade(i).Fenster(ii).Austauschfenster.F_Rahmenanteil.RV_Seite_h2 = Projekt.Fassade(i).Fenster(ii).Rahmenanteil.RV_Seite_h2
        Projekt.Fassade(i).Fenster(ii).Austauschfenster.F_Rahmenanteil.RV_unten = Projekt.Fassade(i).Fenster(ii).Rahmenanteil.RV_unten
        Projekt.Fassade(i).Fenster(ii).Austauschfenster.F_Rahmenanteil.RV_unter_h2 = Projekt.Fassade(i).Fenster(ii).Rahmenanteil.RV_unter_h2
        Projekt.Fassade(i).Fenster(ii).Austauschfenster.F_Rahmenanteil.RV_unter_h2 = Projekt.Fassade(i).Fenster(ii).Rahmenanteil.RV_unter_h2
        ' The redisplay sets checkboxes before widths, so the copied widths survive the checkbox
        ' handlers.
        Call Update_Anzeige_Fenstertyp()
    End Sub

    Private Sub RB_neuerFenstertyp_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RB_neuerFenstertyp.CheckedChanged
        ' Only enables or disables the geometry panel; the choice itself is stored by Save_calc,
        ' which AddHandlerEvents also attached to this button.
        If RB_neuerFenstertyp.Checked Then
            Panel_Fenstertyp.Enabled = True
        Else
            Panel_Fenstertyp.Enabled = False
        End If
    End Sub
#End Region
End Class
