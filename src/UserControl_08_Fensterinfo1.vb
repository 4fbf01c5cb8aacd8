''' <summary>
''' Edits the general data of one window, including its orientation, age class and shaded sides.
''' Load resolves the facade and window indices from the selected tree node, fills the controls
''' while bLoad is True, then hooks the NumericUpDown, ComboBox and CheckBox inputs to Save_calc.
''' Save_Var writes all controls back and calls Form_Haupt.Update_Calc. Orientation and age class
''' follow the facade and the building unless their check boxes are set, and typing in the lfdNr box
''' renames the window's tree node.
''' </summary>
Public Class UserControl_08_Fensterinfo1

    Private iFassade, iFenster As Integer
    ' Starts True like UC15: a VisibleChanged before Load must not write the empty controls.
    Private bLoad As Boolean = True

    Private Sub UserControl_08_Fensterinfo1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        iFassade = Form_Haupt.Get_IX_Fassade(Form_Haupt.TreeView_Navi.SelectedNode)
        ' iFenster indexes Projekt.Fassade(iFassade).Fenster and stays fixed after Load.
        iFenster = Form_Haupt.Get_IX_Fenster(iFassade, Form_Haupt.TreeView_Navi.SelectedNode)

        bLoad = True
        Update_Anzeige()
        bLoad = False

        ' Handlers are attached after the first fill, so loading saves nothing.
        For Each ctrl As Control In Me.Controls
            AddHandlerEvents(ctrl)
        Next
    End Sub

    Private Sub Save_calc(ByVal sender As Object, ByVal e As System.EventArgs)
        If Not bLoad Then Save_Var()
    End Sub

    ' TextBoxes get no handler; their text is stored by Save_Var on VisibleChanged.
    Private Sub AddHandlerEvents(ByVal ctrl As Control)
        If TypeOf ctrl Is NumericUpDown Then
            AddHandler DirectCast(ctrl, NumericUpDown).Validating, AddressOf Event_NUD_val
            AddHandler DirectCast(ctrl, NumericUpDown).ValueChanged, AddressOf Save_calc
        ElseIf TypeOf ctrl Is ComboBox Then
            AddHandler DirectCast(ctrl, ComboBox).TextChanged, AddressOf Save_calc
        ElseIf TypeOf ctrl Is CheckBox Then
            AddHandler DirectCast(ctrl, CheckBox).CheckedChanged, AddressOf Save_calc
        ElseIf ctrl.Controls.Count > 0 Then
            For i As Integer = 0 To ctrl.Controls.Count - 1
                AddHandlerEvents(ctrl.Controls(i))
            Next
        End If
    End Sub

    Public Sub Update_Anzeige()
        With Projekt.Fassade(iFassade).Fenster(iFenster).Fensterinfo
            ' This raises TB_lfdNr_TextChanged, which is not gated by bLoad, so the tree node is
            ' renamed during the fill as well.
            TB_lfdNr.Text = .lfdNr
            NUD_Anzahl.Value = .Anzahl
            TB_Kommentar.Text = .Kommentar
            CB_Neigung.Text = Get_Str_Neigung(.Neigung)
            ' The stored orientation and age class show only while their check boxes are set;
            ' otherwise the direct handler calls below replace them with the facade orientation or
            ' the building's age class.
            CB_Orientierung.Text = Get_Orientierung(.Himmelsrichtung)
            ChB_Orientierung.Checked = .OrientierungAbweichend
            CB_Baujahr.Text = Get_Str_Baujahr(.Baujahr)
            ChB_Baujahr.Checked = .BaujahrAbweichend
            CB_Brandschutz.Text = Get_Str_Brandschutz(.Brandschutz)
            CB_Sicherheit.Text = Get_Str_Sicherheit(.Sicherheit)
            ChB_Schallschutzfenster.Checked = .Schallschutzfenster
            ChB_oben.Checked = .Verschattung_Oben
            ChB_links.Checked = .Verschattung_Links
            ChB_rechts.Checked = .Verschattung_Rechts
            ChB_vorne.Checked = .Verschattung_Vorne
        End With
        ' Called directly, since CheckedChanged does not fire when the state is unchanged.
        ChB_Orientierung_CheckedChanged(Nothing, Nothing)
        ChB_Baujahr_CheckedChanged(Nothing, Nothing)
        ' Sets the picture for the loaded shading flags, since their CheckedChanged handler also
        ' runs only on a real change.
        Update_Verschattung()
    End Sub

    Public Sub Save_Var()
        If bLoad Then Exit Sub
        With Projekt.Fassade(iFassade).Fenster(iFenster).Fensterinfo
            .lfdNr = TB_lfdNr.Text
            .Anzahl = NUD_Anzahl.Value
            .Kommentar = TB_Kommentar.Text
            .Neigung = Get_Const_Neigung(CB_Neigung.Text)
            ' Unchecked, the combos hold the facade orientation and the building's age class.
            .OrientierungAbweichend = ChB_Orientierung.Checked
            .Himmelsrichtung = Get_HimmelsrichtungsWinkel(CB_Orientierung.Text)
            .BaujahrAbweichend = ChB_Baujahr.Checked
            ' With ChB_Baujahr unchecked the combo holds the building's age class, matching what
            ' UserControl_04's Save_Var gives windows without their own year.
            .Baujahr = Get_Const_Baujahr(CB_Baujahr.Text)
            .Brandschutz = Get_Const_Brandschutz(CB_Brandschutz.Text)
            .Sicherheit = Get_Const_Sicherheit(CB_Sicherheit.Text)
            .Schallschutzfenster = ChB_Schallschutzfenster.Checked
            .Verschattung_Oben = ChB_oben.Checked
            .Verschattung_Links = ChB_links.Checked
            .Verschattung_Rechts = ChB_rechts.Checked
            .Verschattung_Vorne = ChB_vorne.Checked
        End With

        Form_Haupt.Update_Calc()
    End Sub

    Private Sub UserControl_08_Fensterinfo1_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        Save_Var()
    End Sub

    Private Sub Button_Standard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Standard.Click
        ' Set_DEFAULT_Fensterinfo also resets lfdNr, so the node text follows via TB_lfdNr.
        bLoad = True
        Set_DEFAULT_Fensterinfo(iFassade, iFenster)
        Update_Anzeige()
        bLoad = False
        ' Stores the defaults once and recalculates; the node text was already updated when
        ' Update_Anzeige filled TB_lfdNr.
        Save_Var()
    End Sub

    ' The window's name is its node text; it follows every edit at once.
    Private Sub TB_lfdNr_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TB_lfdNr.TextChanged
        ' Facade nodes start at index 3 under the project node and window nodes at index 2 under
        ' their facade, e.g. facade 1, window 0 is Nodes(0).Nodes(4).Nodes(2); lfdNr itself is
        ' stored only by Save_Var.
        Form_Haupt.TreeView_Navi.Nodes(0).Nodes(iFassade + 3).Nodes(iFenster + 2).Text = TB_lfdNr.Text
    End Sub

    ' As Dialog_Standardeinstellungen: unchecked, the age class follows the building year and the combo is hidden.
    Private Sub ChB_Baujahr_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChB_Baujahr.CheckedChanged
        ' The Handles subscription is made before Load adds Save_calc, so this runs first and a
        ' save triggered by the check box sees the updated combo.
        If ChB_Baujahr.Checked Then
            CB_Baujahr.Visible = True
        Else
            CB_Baujahr.Visible = False
            ' Refilled on every uncheck, so the next save stores the building's age class, not the
            ' last one chosen by hand.
            CB_Baujahr.Text = Get_Str_Baujahr(Get_Baualtersklasse(Projekt.GebaeudeInfo.Baujahr))
        End If
    End Sub

    ' Unchecked, the orientation is the facade's and the combo is disabled.
    Private Sub ChB_Orientierung_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChB_Orientierung.CheckedChanged
        If ChB_Orientierung.Checked Then
            CB_Orientierung.Enabled = True
        Else
            ' UserControl_05's Save_Var keeps windows without their own orientation in step with
            ' later facade changes.
            CB_Orientierung.Text = Get_Orientierung(Projekt.Fassade(iFassade).Himmelsrichtung)
            CB_Orientierung.Enabled = False
        End If
    End Sub

    Private Sub ChB_Verschattung_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChB_oben.CheckedChanged, ChB_links.CheckedChanged, ChB_rechts.CheckedChanged, ChB_vorne.CheckedChanged
        ' Only the picture changes here; the flags are stored by the Save_calc handler hooked to
        ' the same check boxes.
        Update_Verschattung()
    End Sub

    ' Picture for the checked sides; "überall" is oben, links and rechts without vorne.
    Private Sub Update_Verschattung()
        ' Suffixes are added in the fixed order vorne, rechts, links, oben, so each of the 16
        ' check combinations gives exactly one key and every key has a case below; e.g. links and
        ' vorne checked give "_vorne_links".
        Dim s As String = ""
        If ChB_vorne.Checked Then s &= "_vorne"
        If ChB_rechts.Checked Then s &= "_rechts"
        If ChB_links.Checked Then s &= "_links"
        If ChB_oben.Checked Then s &= "_oben"
        Select Case s
            Case "" : PB_Verschattung.Image = My.Resources.keine_verschattung
            Case "_links" : PB_Verschattung.Image = My.Resources.verschattung_links
            Case "_links_oben" : PB_Verschattung.Image = My.Resources.verschattung_links_oben
            Case "_oben" : PB_Verschattung.Image = My.Resources.verschattung_oben
            Case "_rechts" : PB_Verschattung.Image = My.Resources.verschattung_rechts
            Case "_rechts_links" : PB_Verschattung.Image = My.Resources.verschattung_rechts_links
            Case "_rechts_oben" : PB_Verschattung.Image = My.Resources.verschattung_rechts_oben
            Case "_rechts_links_oben" : PB_Verschattung.Image = My.Resources.verschattung_überall
            Case "_vorne" : PB_Verschattung.Image = My.Resources.verschattung_vorne
            Case "_vorne_links" : PB_Verschattung.Image = My.Resources.verschattung_vorne_links
            Case "_vorne_links_oben" : PB_Verschattung.Image = My.Resources.verschattung_vorne_links_oben
            Case "_vorne_oben" : PB_Verschattung.Image = My.Resources.verschattung_vorne_oben
            Case "_vorne_rechts" : PB_Verschattung.Image = My.Resources.verschattung_vorne_rechts
            Case "_vorne_rechts_links" : PB_Verschattung.Image = My.Resources.verschattung_vorne_rechts_links
            Case "_vorne_rechts_links_oben" : PB_Verschattung.Image = My.Resources.verschattung_vorne_rechts_links_oben
            Case "_vorne_rechts_oben" : PB_Verschattung.Image = My.Resources.verschattung_vorne_rechts_oben
        End Select
    End Sub

End Class
