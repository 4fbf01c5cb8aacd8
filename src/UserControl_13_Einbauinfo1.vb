''' <summary>
''' Edits the installation details of one window. On load it finds the facade and window indexes
''' from the main form's selected tree node and copies that window's Einbauinfo record into radio
''' buttons, check boxes and text boxes. It then wires change events so that each edit writes the
''' whole form back. Save_Var copies the controls into Projekt and asks the main form to
''' recalculate, while Update_Anzeige goes the other way. The bLoad flag lets a bulk refresh of the
''' controls run without each change triggering a save.
''' </summary>
Public Class UserControl_13_Einbauinfo1

    ''' <summary>
    ''' Indexes into Projekt.Fassade and its Fenster list, fixed once in Load; every read and write
    ''' in this control targets that one window, even if the tree selection changes later.
    ''' </summary>
    Private iFassade, iFenster As Integer
    ''' <summary>
    ''' Set only while the default button refreshes the controls, so Save_calc skips the saves those
    ''' programmatic changes fire.
    ''' </summary>
    Dim bLoad As Boolean

    Private Sub UserControl_13_Einbauinfo1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        iFassade = Form_Haupt.Get_IX_Fassade(Form_Haupt.TreeView_Navi.SelectedNode)
        iFenster = Form_Haupt.Get_IX_Fenster(iFassade, Form_Haupt.TreeView_Navi.SelectedNode)

        ' Controls are filled before the handlers are attached, so this first fill does not call
        ' Save_Var.
        Update_Anzeige()

        'Für Eingabe-Events die Handler festlegen
        For Each bsteuer As Windows.Forms.Control In Me.Controls
            AddHandlerEvents(bsteuer)
        Next
    End Sub

    ''' <summary>
    ''' Shared handler for every hooked control; any change rewrites the full record rather than
    ''' just the changed field.
    ''' </summary>
    Private Sub Save_calc(ByVal sender As Object, ByVal e As System.EventArgs)   'alle
        If bLoad = True Then Exit Sub             'beim Laden nichts machen
        Save_Var()
    End Sub

    Private Sub AddHandlerEvents(ByVal ctrl As Windows.Forms.Control)
        If TypeOf ctrl Is Windows.Forms.NumericUpDown Then
            AddHandler DirectCast(ctrl, Windows.Forms.NumericUpDown).Validating, AddressOf Event_NUD_val
            AddHandler DirectCast(ctrl, Windows.Forms.NumericUpDown).ValueChanged, AddressOf Save_calc

        ElseIf TypeOf ctrl Is Windows.Forms.ComboBox Then
            AddHandler DirectCast(ctrl, Windows.Forms.ComboBox).TextChanged, AddressOf Save_calc

        ElseIf TypeOf ctrl Is Windows.Forms.RadioButton Then
            AddHandler DirectCast(ctrl, Windows.Forms.RadioButton).CheckedChanged, AddressOf Save_calc

        ElseIf TypeOf ctrl Is Windows.Forms.CheckBox Then
            AddHandler DirectCast(ctrl, Windows.Forms.CheckBox).CheckedChanged, AddressOf Save_calc
        ElseIf ctrl.Controls.Count > 0 Then
            For i As Integer = 0 To ctrl.Controls.Count - 1
                AddHandlerEvents(ctrl.Controls(i))
            Next
        End If
    End Sub

    Public Sub Update_Anzeige()
        Dim [iF], iFe As Integer
        [iF] = iFassade
        iFe = iFenster

        If Projekt.Fassade([iF]).Fenster(iFe).Einbauinfo.FugeInnen = True Then            'Fuge innen luft- und winddicht
            RB_Luftdicht_Ja.Checked = True
        Else
            RB_Luftdicht_Nein.Checked = True
        End If
        If Projekt.Fassade([iF]).Fenster(iFe).Einbauinfo.FugeAussen = True Then           'Schalgregendicht
            RB_Schlagregen_Ja.Checked = True
        Else
            RB_Schlagregen_Nein.Checked = True
        End If

        ' A value matching none of the three constants leaves the radio buttons as they were.
        Select Case Projekt.Fassade([iF]).Fenster(iFe).Einbauinfo.Einbausituation
            Case anschlagStumpf
                RB_Anschlag_Stumpf.Checked = True
            Case anschlagInnen
                RB_Anschlag_Innen.Checked = True
            Case anschlagAussen
                RB_Anschlag_Aussen.Checked = True
        End Select

        If Projekt.Fassade([iF]).Fenster(iFe).Einbauinfo.erschwerterAusbau = True Then
            ChB_Ausbau_erschwert.Checked = True
        Else
            ChB_Ausbau_erschwert.Checked = False
        End If

        TB_Fenstertuer_Sonstiges.Text = Projekt.Fassade([iF]).Fenster(iFe).Einbauinfo.Fenstertuer_Sonstiges
        TB_Ausbau_erschwert.Text = Projekt.Fassade([iF]).Fenster(iFe).Einbauinfo.Ausbau_erschwert
        ChB_Ausbau_Schadstoffe.Checked = Projekt.Fassade([iF]).Fenster(iFe).Einbauinfo.Ausbau_Schadstoffe
        ChB_BodengleicheSchwelle.Checked = Projekt.Fassade([iF]).Fenster(iFe).Einbauinfo.BodengleicheSchwelle
        ChB_Sonstiges.Checked = Projekt.Fassade([iF]).Fenster(iFe).Einbauinfo.Sonstiges

    End Sub

    Public Sub Save_Var()
        Dim [iF], iFe As Integer
        [iF] = iFassade
        iFe = iFenster

        If RB_Luftdicht_Ja.Checked = True Then            'Fuge innen luft- und winddicht
            Projekt.Fassade([iF]).Fenster(iFe).Einbauinfo.FugeInnen = True
        Else
            Projekt.Fassade([iF]).Fenster(iFe).Einbauinfo.FugeInnen = False
        End If
        If RB_Schlagregen_Ja.Checked = True Then        'Schalgregendicht
            Projekt.Fassade([iF]).Fenster(iFe).Einbauinfo.FugeAussen = True
        Else
            Projekt.Fassade([iF]).Fenster(iFe).Einbauinfo.FugeAussen = False
        End If
        ' If none of the three is checked, Einbausituation keeps its previous value.
        If RB_Anschlag_Stumpf.Checked = True Then
            Projekt.Fassade([iF]).Fenster(iFe).Einbauinfo.Einbausituation = anschlagStumpf
        ElseIf RB_Anschlag_Innen.Checked = True Then
            Projekt.Fassade([iF]).Fenster(iFe).Einbauinfo.Einbausituation = anschlagInnen
        ElseIf RB_Anschlag_Aussen.Checked = True Then
            Projekt.Fassade([iF]).Fenster(iFe).Einbauinfo.Einbausituation = anschlagAussen
        End If

        If ChB_Ausbau_erschwert.Checked = True Then
            Projekt.Fassade([iF]).Fenster(iFe).Einbauinfo.erschwerterAusbau = True
        Else
            Projekt.Fassade([iF]).Fenster(iFe).Einbauinfo.erschwerterAusbau = False
        End If

        Projekt.Fassade([iF]).Fenster(iFe).Einbauinfo.Fenstertuer_Sonstiges = TB_Fenstertuer_Sonstiges.Text
        Projekt.Fassade([iF]).Fenster(iFe).Einbauinfo.Ausbau_erschwert = TB_Ausbau_erschwert.Text
        Projekt.Fassade([iF]).Fenster(iFe).Einbauinfo.Ausbau_Schadstoffe = ChB_Ausbau_Schadstoffe.Checked
        Projekt.Fassade([iF]).Fenster(iFe).Einbauinfo.BodengleicheSchwelle = ChB_BodengleicheSchwelle.Checked
        Projekt.Fassade([iF]).Fenster(iFe).Einbauinfo.Sonstiges = ChB_Sonstiges.Checked


        ' The main form recalculates after every save, so each hooked control change also triggers
        ' a recalculation.
        Form_Haupt.Update_Calc()
    End Sub

    Private Sub UserControl_13_Einbauinfo1_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        ' Runs on both showing and hiding, so pending text box edits are stored when the control
        ' is hidden.
        Save_Var()
    End Sub

    Private Sub Button_Standard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Standard.Click
        ' Without the flag, each control that Update_Anzeige changes would call Save_Var
        ' mid-refresh and write controls not yet updated back over the fresh defaults. One save
        ' afterwards stores the complete default set and recalculates.
        bLoad = True
        Call Set_DEFAULT_Einbauinfo(iFassade, iFenster)
        Call Update_Anzeige()
        bLoad = False
        Save_Var()
    End Sub


End Class
