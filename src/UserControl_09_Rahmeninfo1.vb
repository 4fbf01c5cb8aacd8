''' <summary>
''' Edits the frame data of one window: frame type, the material and its material-specific kind,
''' frame widths, functional joints and frame ventilation. Four sub-list combos hold the kinds, and
''' CB_Rahmenmaterial_SelectedIndexChanged shows only the one for the chosen material.
''' Update_Anzeige and Save_Var read or write RahmenmaterialArt through the sub-list that matches
''' Rahmenmaterial. bLoad is True during bulk fills, the NumericUpDown and ComboBox inputs are
''' hooked to Save_calc after Load's fill, and every save ends with Form_Haupt.Update_Calc.
''' </summary>
Public Class UserControl_09_Rahmeninfo1

    Private iFassade, iFenster As Integer
    ' Starts True like UC15: a VisibleChanged before Load must not write the empty controls.
    Private bLoad As Boolean = True

    Private Sub UserControl_09_Rahmeninfo1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        iFassade = Form_Haupt.Get_IX_Fassade(Form_Haupt.TreeView_Navi.SelectedNode)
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

    ''' <summary>
    ''' Only NumericUpDowns and ComboBoxes are hooked, the four sub-lists included; this page has no
    ''' check boxes or radio buttons to save.
    ''' </summary>
    Private Sub AddHandlerEvents(ByVal ctrl As Control)
        If TypeOf ctrl Is NumericUpDown Then
            AddHandler DirectCast(ctrl, NumericUpDown).Validating, AddressOf Event_NUD_val
            AddHandler DirectCast(ctrl, NumericUpDown).ValueChanged, AddressOf Save_calc
        ElseIf TypeOf ctrl Is ComboBox Then
            AddHandler DirectCast(ctrl, ComboBox).TextChanged, AddressOf Save_calc
        ElseIf ctrl.Controls.Count > 0 Then
            For i As Integer = 0 To ctrl.Controls.Count - 1
                AddHandlerEvents(ctrl.Controls(i))
            Next
        End If
    End Sub

    Public Sub Update_Anzeige()
        With Projekt.Fassade(iFassade).Fenster(iFenster).Rahmeninfo
            CB_Rahmenart.Text = Get_Str_Rahmenart(.Rahmenart)
            ' The material goes first: its SelectedIndexChanged shows the matching sub-list.
            CB_Rahmenmaterial.Text = Get_Str_Rahmenmaterial(.Rahmenmaterial)
            ' Only the sub-list of the stored material gets the stored kind, and a material
            ' outside these four cases leaves every sub-list as it is; any first entry picked by
            ' the material's SelectedIndexChanged is replaced here.
            Select Case .Rahmenmaterial
                Case Holz : CB_Holz.Text = Get_Str_RahmenHolz(.RahmenmaterialArt)
                Case AluStahlEdel : CB_AluStahl.Text = Get_Str_RahmenAluStahl(.RahmenmaterialArt)
                Case Kunststoff : CB_Kunststoff.Text = Get_Str_RahmenKunststoff(.RahmenmaterialArt)
                Case HolzAlu : CB_HolzAlu.Text = Get_Str_RahmenHolzAlu(.RahmenmaterialArt)
            End Select
            NUD_Blendrahmen.Value = .Blendrahmen
            NUD_Fluegelrahmen.Value = .Fluegelrahmen
            CB_Funktionsfuge.Text = Get_Str_Funktionsfugen(.Funktionsfugen)
            CB_Rahmenluefter.Text = Get_Str_Rahmenluefter(.Rahmenluefter)
        End With
    End Sub

    Public Sub Save_Var()
        If bLoad Then Exit Sub
        With Projekt.Fassade(iFassade).Fenster(iFenster).Rahmeninfo
            .Rahmenart = Get_Const_Rahmenart(CB_Rahmenart.Text)
            .Rahmenmaterial = Get_Const_Rahmenmaterial(CB_Rahmenmaterial.Text)
            ' The kind is read from the sub-list of the material just stored; for any other
            ' material RahmenmaterialArt keeps its old value.
            Select Case .Rahmenmaterial
                Case Holz : .RahmenmaterialArt = Get_Const_RahmenHolz(CB_Holz.Text)
                Case AluStahlEdel : .RahmenmaterialArt = Get_Const_RahmenAluStahl(CB_AluStahl.Text)
                Case Kunststoff : .RahmenmaterialArt = Get_Const_RahmenKunststoff(CB_Kunststoff.Text)
                Case HolzAlu : .RahmenmaterialArt = Get_Const_RahmenHolzAlu(CB_HolzAlu.Text)
            End Select
            .Blendrahmen = NUD_Blendrahmen.Value
            .Fluegelrahmen = NUD_Fluegelrahmen.Value
            .Funktionsfugen = Get_Const_Funktionsfugen(CB_Funktionsfuge.Text)
            .Rahmenluefter = Get_Const_Rahmenluefter(CB_Rahmenluefter.Text)
        End With

        Form_Haupt.Update_Calc()
    End Sub

    Private Sub UserControl_09_Rahmeninfo1_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        ' Saves on both showing and hiding; before Load, bLoad is True and nothing is written.
        Save_Var()
    End Sub

    Private Sub Button_Standard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Standard.Click
        ' bLoad stays True while Set_DEFAULT_Rahmeninfo and Update_Anzeige run, so the material
        ' and sub-list changes they cause save nothing half-filled; the final Save_Var stores the
        ' result once.
        bLoad = True
        Set_DEFAULT_Rahmeninfo(iFassade, iFenster)
        Update_Anzeige()
        bLoad = False
        Save_Var()
    End Sub

    ' As Dialog_Standardeinstellungen: only the sub-list of the chosen material is visible. An
    ' empty sub-list gets its first entry, so a material change never stores RahmenmaterialArt 0
    ' (Uf = 0). SelectedIndexChanged, since Mono raises no TextChanged for a DropDownList.
    Private Sub CB_Rahmenmaterial_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CB_Rahmenmaterial.SelectedIndexChanged
        Dim CB As ComboBox = Nothing
        CB_Holz.Visible = False
        CB_AluStahl.Visible = False
        CB_Kunststoff.Visible = False
        CB_HolzAlu.Visible = False
        ' Codes 1 to 4 pick a sub-list and any other code leaves all four hidden, e.g. code 3
        ' shows only CB_Kunststoff.
        Select Case Get_Const_Rahmenmaterial(CB_Rahmenmaterial.Text)
            Case 1 : CB = CB_Holz
            Case 2 : CB = CB_AluStahl
            Case 3 : CB = CB_Kunststoff
            Case 4 : CB = CB_HolzAlu
        End Select
        If Not IsNothing(CB) Then
            CB.Visible = True
            ' Setting SelectedIndex 0 requires at least one item, or it throws
            ' ArgumentOutOfRangeException; a list that already has a selection keeps it.
            If CB.SelectedIndex < 0 Then CB.SelectedIndex = 0
        End If
    End Sub

End Class
