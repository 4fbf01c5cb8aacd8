' Edits the roller-shutter box settings of one window, chosen by the facade and window indices
' taken from the main form's selected tree node. On load, Update_Anzeige copies the stored values
' into the controls. Change handlers are attached only afterwards, so filling the controls does
' not write anything back. After that, each control change, visibility change or reset runs
' Save_Var. Save_Var writes the control state into Projekt and triggers the main form's
' recalculation. The bLoad flag marks programmatic updates so that they skip saving and the
' frame-widening prompt.
Imports System.Windows.Forms

Public Class UserControl_14_Rollladenkasten


    ''' <summary>
    ''' Facade and window indices, fixed at load time and used for every Projekt access in this
    ''' control.
    ''' </summary>
    Private iFassade As Integer
    Private iFenster As Integer

    ''' <summary>
    ''' True while the code fills the controls itself; Save_calc and the Vorbau handler then do
    ''' nothing.
    ''' </summary>
    Private bLoad As Boolean


    Private Sub UserControl_14_Rollladenkasten_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        iFassade = Form_Haupt.Get_IX_Fassade(Form_Haupt.TreeView_Navi.SelectedNode)
        iFenster = Form_Haupt.Get_IX_Fenster(iFassade, Form_Haupt.TreeView_Navi.SelectedNode)


        ' The designer-wired CheckedChanged handlers still fire during Update_Anzeige, so bLoad
        ' must be set before it runs.
        bLoad = True
        Update_Anzeige()
        bLoad = False

        ' Handlers are attached only after the controls have been filled, so loading cannot
        ' trigger Save_Var.
        Dim c As Control

        For Each c In Me.Controls
            AddHandlerEvents(c)
        Next
    End Sub


    Private Sub Save_calc(ByVal sender As Object, ByVal e As System.EventArgs)
        If bLoad = False Then
            Save_Var()
        End If
    End Sub

    ''' <summary>
    ''' Walks the control tree recursively, attaching Save_calc to input controls and recursing into
    ''' any other control that has children, such as panels and group boxes. A NumericUpDown also
    ''' gets Event_NUD_val on Validating.
    ''' </summary>
    Private Sub AddHandlerEvents(ByVal ctrl As Control)

        If TypeOf (ctrl) Is NumericUpDown Then
            AddHandler CType(ctrl, NumericUpDown).Validating, AddressOf Event_NUD_val
            AddHandler CType(ctrl, NumericUpDown).ValueChanged, AddressOf Save_calc
        ElseIf TypeOf (ctrl) Is ComboBox Then
            AddHandler CType(ctrl, ComboBox).TextChanged, AddressOf Save_calc
        ElseIf TypeOf (ctrl) Is RadioButton Then
            AddHandler CType(ctrl, RadioButton).CheckedChanged, AddressOf Save_calc
        ElseIf TypeOf (ctrl) Is CheckBox Then
            AddHandler CType(ctrl, CheckBox).CheckedChanged, AddressOf Save_calc

        Else
            If ctrl.Controls.Count > 0 Then
                Dim i As Integer
                For i = 0 To ctrl.Controls.Count - 1
                    AddHandlerEvents(ctrl.Controls(i))
                Next
            End If
        End If

    End Sub


    Public Sub Update_Anzeige()
        Dim I As Integer
        Dim K As Integer

        I = iFassade
        K = iFenster


        ' An unrecognised stored value matches no case and leaves every box-type radio button
        ' unchanged.
        Select Case Projekt.Fassade(I).Fenster(K).Rollladen.Rollladenkasten
            Case RLKohne
                RB_ohne.Checked = True
            Case RLKEinbau
                RB_Einbau.Checked = True
            Case RLKVorbau
                RB_Vorbau.Checked = True
            Case RLKAufsatz
                RB_Aufsatz.Checked = True
        End Select

        If Projekt.Fassade(I).Fenster(K).Rollladen.Vorbau_Behang = Vorbau_Behanginnen Then
            RB_Vorbau_BehangInnen.Checked = True
        ElseIf Projekt.Fassade(I).Fenster(K).Rollladen.Vorbau_Behang = Vorbau_BehangAussen Then
            RB_Vorbau_BehangAussen.Checked = True
        End If


        CB_Aufsatz_UWert.Text = Get_Str_RK_Aufsatz_UWert(Projekt.Fassade(I).Fenster(K).Rollladen.UWert_AufsatzRK)

        ' A stored height of 0 or less is not shown, so the spin box keeps its current value.
        If Projekt.Fassade(I).Fenster(K).Rollladen.Hohe_AufsatzRK > 0 Then
            NUD_Hoehe_RK.Value = CDec(Projekt.Fassade(I).Fenster(K).Rollladen.Hohe_AufsatzRK)
        End If


        Select Case Projekt.Fassade(I).Fenster(K).Rollladen.Bedienung
            Case Gurt
                RB_Gurt.Checked = True
            Case Kurbel
                RB_Kurbel.Checked = True
            Case Motor
                RB_Motor.Checked = True
        End Select


    End Sub


    ''' <summary>
    ''' Only the settings of the checked box type are written; the other fields keep their old
    ''' values. For example, choosing Vorbau leaves UWert_AufsatzRK untouched, and choosing ohne or
    ''' Einbau forces the height to 0. If no type is checked, Rollladenkasten is not changed.
    ''' </summary>
    Public Sub Save_Var()
        Dim I As Integer
        Dim K As Integer

        I = iFassade
        K = iFenster


        If RB_ohne.Checked = True Then
            Projekt.Fassade(I).Fenster(K).Rollladen.Rollladenkasten = RLKohne
            Projekt.Fassade(I).Fenster(K).Rollladen.Hohe_AufsatzRK = 0
        ElseIf RB_Einbau.Checked = True Then
            Projekt.Fassade(I).Fenster(K).Rollladen.Rollladenkasten = RLKEinbau
            Projekt.Fassade(I).Fenster(K).Rollladen.Hohe_AufsatzRK = 0
        ElseIf RB_Vorbau.Checked = True Then
            Projekt.Fassade(I).Fenster(K).Rollladen.Rollladenkasten = RLKVorbau
            If RB_Vorbau_BehangAussen.Checked = True Then
                Projekt.Fassade(I).Fenster(K).Rollladen.Vorbau_Behang = Vorbau_BehangAussen
            Else
                Projekt.Fassade(I).Fenster(K).Rollladen.Vorbau_Behang = Vorbau_Behanginnen
            End If
            Projekt.Fassade(I).Fenster(K).Rollladen.Hohe_AufsatzRK = CSng(NUD_Hoehe_RK.Value)
        ElseIf RB_Aufsatz.Checked = True Then
            Projekt.Fassade(I).Fenster(K).Rollladen.Rollladenkasten = RLKAufsatz
            Projekt.Fassade(I).Fenster(K).Rollladen.UWert_AufsatzRK = Get_Const_RK_Aufsatz_UWert(CB_Aufsatz_UWert.Text)
            Projekt.Fassade(I).Fenster(K).Rollladen.Hohe_AufsatzRK = CSng(NUD_Hoehe_RK.Value)
        End If


        If RB_Gurt.Checked = True Then
            Projekt.Fassade(I).Fenster(K).Rollladen.Bedienung = Gurt
        ElseIf RB_Kurbel.Checked = True Then
            Projekt.Fassade(I).Fenster(K).Rollladen.Bedienung = Kurbel
        ElseIf RB_Motor.Checked = True Then
            Projekt.Fassade(I).Fenster(K).Rollladen.Bedienung = Motor
        End If


        ' Every save ends with a full recalculation on the main form.
        Form_Haupt.Update_Calc()
    End Sub


    ''' <summary>
    ''' Saves on both showing and hiding, so the model is up to date when the user moves to another
    ''' page.
    ''' </summary>
    Private Sub UserControl_14_Rollladenkasten_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        Save_Var()
    End Sub

    Private Sub Button_Standard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Standard.Click
        ' Suppresses the per-control saves while the defaults are applied and displayed, then
        ' saves once at the end.
        bLoad = True
        Set_DEFAULT_Rollladenkasten(iFassade, iFenster)
        Update_Anzeige()
        bLoad = False
        Save_Var()
    End Sub


    Private Sub RB_Vorbau_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RB_Vorbau.CheckedChanged
        If RB_Vorbau.Checked = True Then
            Panel_AufsatzRK.Visible = False

            ' Runs only for a user's choice. If the window has no top frame widening yet, it is
            ' switched on at 200 mm, and the user is told about it. If one already exists, it is
            ' kept as it is.
            If bLoad = False Then
                Dim I As Integer
                Dim K As Integer
                I = iFassade
                K = iFenster
                If Projekt.Fassade(I).Fenster(K).Rahmenanteil.bRV_oben = True Then

                Else
                    Projekt.Fassade(I).Fenster(K).Rahmenanteil.bRV_oben = True
                    Projekt.Fassade(I).Fenster(K).Rahmenanteil.RV_oben = 200
                    MsgBox("Es wurde eine Rahmenverbreiterung oben von 200 mm für den Vorbau-Rollladenkasten unter 'Rahmenanteil' voreingestellt!", MsgBoxStyle.OkOnly, "Änderung der Rahmenverbreiterung oben")
                End If
            End If
        End If

    End Sub

    Private Sub RB_Aufsatz_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RB_Aufsatz.CheckedChanged
        ' The panel with the height and U-value inputs is shown only for the Aufsatz type.
        Panel_AufsatzRK.Visible = RB_Aufsatz.Checked
    End Sub

    Private Sub RB_ohne_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RB_ohne.CheckedChanged
        If RB_ohne.Checked = True Then
            Panel_AufsatzRK.Visible = False
        End If
    End Sub

    Private Sub RB_Einbau_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RB_Einbau.CheckedChanged
        If RB_Einbau.Checked = True Then
            Panel_AufsatzRK.Visible = False
        End If
        
    End Sub
 
End Class
