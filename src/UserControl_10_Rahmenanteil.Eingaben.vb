' Handles the input side of a control that edits a window's frame share. The window type is chosen
' by radio buttons, with picture boxes as extra click targets, and transom dimensions and optional
' frame widenings are entered in numeric fields that check boxes switch on and off. Save_Var is
' the one path from these controls into the project data: it writes everything into
' Projekt.Fassade(iFassade).Fenster(iFenster).Rahmenanteil and then triggers the main form's
' recalculation. It runs when the control's visibility changes and after the defaults button. The
' check box handlers only adjust their paired numeric fields and never save, so edits reach the
' project data on the next visibility change or defaults reset. The radio button handlers refresh
' the dimension picture, and type 13 also exposes an extra widening option.
Partial Public Class UserControl_10_Rahmenanteil
    Inherits System.Windows.Forms.UserControl

    '---------------------------------------------------------------------------------------------------------------------
    '   Klick auf Bild = Setze RadioButton
    '---------------------------------------------------------------------------------------------------------------------
    Private Sub PB_10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PB_10.Click
        ' Checking the radio button raises its CheckedChanged, so a click on the picture also
        ' updates the dimension picture further down.
        Me.RB_10.Checked = True
    End Sub
    Private Sub PB_11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PB_11.Click
        Me.RB_11.Checked = True
    End Sub
    Private Sub PB_12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PB_12.Click
        Me.RB_12.Checked = True
    End Sub
    Private Sub PB_13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PB_13.Click
        Me.RB_13.Checked = True
    End Sub
    Private Sub PB_14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PB_14.Click
        Me.RB_14.Checked = True
    End Sub
    Private Sub PB_15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PB_15.Click
        Me.RB_15.Checked = True
    End Sub

    ''' <summary>
    ''' Returns the type number encoded at the end of the checked radio button's name in
    ''' Panel_Fenstertyp; for example "RB_13" splits at "_" into "RB" and "13" and yields 13. If no
    ''' radio button there is checked, the loop ends without an assignment and the function returns
    ''' 0, the Integer default.
    ''' </summary>
    Private Function Get_Sel_Fenstertyp() As Integer
        For Each Ctrl As Control In Panel_Fenstertyp.Controls
            If TypeOf (Ctrl) Is RadioButton Then
                Dim RB As RadioButton = DirectCast(Ctrl, RadioButton)
                If RB.Checked Then
                    ' Names shorter than four characters are skipped; "RB_1", the shortest
                    ' numbered name handled in this class, still passes.
                    If RB.Name.Length >= 4 Then
                        ' Only the text after the last underscore is converted, so any prefix
                        ' before it is ignored.
                        Get_Sel_Fenstertyp = CInt(RB.Name.Split("_"c)(RB.Name.Split("_"c).Length - 1))
                        Exit Function
                    End If
                End If
            End If
        Next
    End Function

    ''' <summary>
    ''' Copies every input of this control into the frame-share record of the facade and window
    ''' chosen by iFassade and iFenster, then asks the main form to recalculate. The indices are
    ''' read once into locals so every assignment targets the same window.
    ''' </summary>
    Sub Save_Var()
        Dim [iF], iFen As Integer
        [iF] = Me.iFassade
        iFen = Me.iFenster

        '----------------------------------------------------------------------------------------------
        '   Fenstertyp
        '----------------------------------------------------------------------------------------------
        Projekt.Fassade([iF]).Fenster(iFen).Rahmenanteil.Fenstertyp = CByte(Me.Get_Sel_Fenstertyp())

        '----------------------------------------------------------------------------------------------
        '   Uebergabekersteg
        '----------------------------------------------------------------------------------------------
        Projekt.Fassade([iF]).Fenster(iFen).Rahmenanteil.h1 = CSng(Me.NUD_h1.Value)
        ' Like h1, each NumericUpDown value is a Decimal and is narrowed to Single for storage.
        Projekt.Fassade([iF]).Fenster(iFen).Rahmenanteil.h2 = CSng(Me.NUD_h2.Value)
        Projekt.Fassade([iF]).Fenster(iFen).Rahmenanteil.b1 = CSng(Me.NUD_b1.Value)
        Projekt.Fassade([iF]).Fenster(iFen).Rahmenanteil.b2 = CSng(Me.NUD_b2.Value)
        Projekt.Fassade([iF]).Fenster(iFen).Rahmenanteil.a = CSng(Me.NUD_a.Value)

        '----------------------------------------------------------------------------------------------
        '   Rahmenverbreiterung
        '----------------------------------------------------------------------------------------------
        Projekt.Fassade([iF]).Fenster(iFen).Rahmenanteil.RV_oben = CSng(Me.NUD_RV_oben.Value)
        ' Widths are stored even when their check box is off; in that case the check box handler
        ' has already set the field to 0.
        Projekt.Fassade([iF]).Fenster(iFen).Rahmenanteil.RV_Seite_h1 = CSng(Me.NUD_RV_h1.Value)
        Projekt.Fassade([iF]).Fenster(iFen).Rahmenanteil.RV_Seite_h2 = CSng(Me.NUD_RV_h2.Value)
        Projekt.Fassade([iF]).Fenster(iFen).Rahmenanteil.RV_unten = CSng(Me.NUD_RV_unten.Value)
        Projekt.Fassade([iF]).Fenster(iFen).Rahmenanteil.RV_unter_h2 = CSng(Me.NUD_RV_unter_h2.Value)

        ' The on/off state of each widening is saved alongside its width.
        Projekt.Fassade([iF]).Fenster(iFen).Rahmenanteil.bRV_oben = Me.ChB_RV_Oben.Checked
        Projekt.Fassade([iF]).Fenster(iFen).Rahmenanteil.bRV_Seite_h1 = Me.ChB_RV_h1.Checked
        Projekt.Fassade([iF]).Fenster(iFen).Rahmenanteil.bRV_Seite_h2 = Me.ChB_RV_h2.Checked
        Projekt.Fassade([iF]).Fenster(iFen).Rahmenanteil.bRV_unten = Me.ChB_RV_unten.Checked
        Projekt.Fassade([iF]).Fenster(iFen).Rahmenanteil.bRV_unter_h2 = Me.ChB_RV_unter_h2.Checked

        ' Recalculation follows every save, so results are based on the values just written.
        Form_Haupt.Update_Calc()
    End Sub
    '----------------------------------------------------------------------------------------------
    '   Wenn das UserControl sichtbar wird, speichere die Variablen für jeweils angezeigte Fassade
    '----------------------------------------------------------------------------------------------
    Private Sub UserControl_10_Rahmenanteil_VisibleChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.VisibleChanged
        ' VisibleChanged fires both when the control is shown and when it is hidden, so the
        ' current inputs are saved in both cases; hiding the control is how edits made here reach
        ' the project data.
        Save_Var()
    End Sub
    '----------------------------------------------------------------------------------------------
    '   Button für Standardwerte
    '----------------------------------------------------------------------------------------------
    Private Sub Button_Standard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Standard.Click
        ' bLoad is raised only while the defaults are written and the display is refreshed from
        ' them, and it is lowered again before the window size update and the save.
        bLoad = True
        ' Defaults go into the project data first, Update_Anzeige then copies them into the
        ' controls, and Save_Var writes the controls back, so the stored values end up matching
        ' what is displayed.
        Modul_DEFAULT.Set_DEFAULT_Rahmenanteil(iFassade, iFenster)
        Update_Anzeige()
        bLoad = False

        Update_Fenstergroesse()
        Save_Var()
    End Sub


#Region "Verbreiterungen"
    '----------------------------------------------------------------------------------------------
    '   Verbreiterung von Rahmenanteilen
    '----------------------------------------------------------------------------------------------

    '----------------------------------------------------------------------------------------------
    '   Rahmenverbreiterung oben
    '----------------------------------------------------------------------------------------------
    Private Sub ChB_RV_Oben_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChB_RV_Oben.CheckedChanged
        ' With a front-mounted roller shutter box (RLKVorbau) the top widening cannot be switched
        ' off: the box is re-checked, the field stays enabled and a message explains the rule.
        ' Re-checking raises this handler again, which then takes the ElseIf branch and exits.
        If Projekt.Fassade(iFassade).Fenster(iFenster).Rollladen.Rollladenkasten = RLKVorbau And Not ChB_RV_Oben.Checked Then
            ChB_RV_Oben.Checked = True
            Me.NUD_RV_oben.Enabled = True
            MsgBox("Die Rahmenverbreiterung oben muss mindestens die Höhe des Vorbau-Rollladenkastens enthalten!", MsgBoxStyle.OkOnly, "Eingabefehler")
            Exit Sub
        ElseIf Projekt.Fassade(iFassade).Fenster(iFenster).Rollladen.Rollladenkasten = RLKVorbau Then
            Me.NUD_RV_oben.Enabled = True
            Exit Sub
        End If

        ' Otherwise checking proposes a width of 100, and unchecking locks the field and sets it
        ' to 0, so a switched-off widening always holds width 0.
        If Me.ChB_RV_Oben.Checked Then
            Me.NUD_RV_oben.Enabled = True
            Me.NUD_RV_oben.Value = 100
        Else
            Me.NUD_RV_oben.Enabled = False
            Me.NUD_RV_oben.Value = 0
        End If
    End Sub
    '----------------------------------------------------------------------------------------------
    '   Rahmenverbreiterung oben bei h1
    '----------------------------------------------------------------------------------------------
    Private Sub ChB_RV_h1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChB_RV_h1.CheckedChanged
        ' Same pattern as the top widening but without the shutter box rule: on gives 100 and an
        ' editable field, off gives 0 and a locked field.
        If Me.ChB_RV_h1.Checked Then
            Me.NUD_RV_h1.Enabled = True
            Me.NUD_RV_h1.Value = 100
        Else
            Me.NUD_RV_h1.Enabled = False
            Me.NUD_RV_h1.Value = 0
        End If
    End Sub
    '----------------------------------------------------------------------------------------------
    '   Rahmenverbreiterung unten bei h1
    '----------------------------------------------------------------------------------------------
    Private Sub ChB_RV_unten_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChB_RV_unten.CheckedChanged
        ' Under type 13 this check box is relabelled "unter h1" but still drives NUD_RV_unten.
        If Me.ChB_RV_unten.Checked Then
            Me.NUD_RV_unten.Enabled = True
            Me.NUD_RV_unten.Value = 100
        Else
            Me.NUD_RV_unten.Enabled = False
            Me.NUD_RV_unten.Value = 0
        End If
    End Sub
    '----------------------------------------------------------------------------------------------
    '   Rahmenverbreiterung oben bei h2
    '----------------------------------------------------------------------------------------------
    Private Sub ChB_RV_h2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChB_RV_h2.CheckedChanged
        ' Mirrors the h1 widening for the h2 side, again with 100 on and 0 off.
        If Me.ChB_RV_h2.Checked Then
            Me.NUD_RV_h2.Enabled = True
            Me.NUD_RV_h2.Value = 100
        Else
            Me.NUD_RV_h2.Enabled = False
            Me.NUD_RV_h2.Value = 0
        End If
    End Sub
    '----------------------------------------------------------------------------------------------
    '   Rahmenverbreiterung unten bei h2
    '----------------------------------------------------------------------------------------------
    Private Sub ChB_RV_unter_h2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChB_RV_unter_h2.CheckedChanged
        ' This widening is only visible while type 13 is selected; hiding its panel changes
        ' neither the check box nor the value, so Save_Var still stores them for other types.
        If Me.ChB_RV_unter_h2.Checked Then
            Me.NUD_RV_unter_h2.Enabled = True
            Me.NUD_RV_unter_h2.Value = 100
        Else
            Me.NUD_RV_unter_h2.Enabled = False
            Me.NUD_RV_unter_h2.Value = 0
        End If
    End Sub
#End Region

    '---------------------------------------------------------------------------------------------------------------------
    '   Checked geändert - Aendere das Bild entsprechend
    '---------------------------------------------------------------------------------------------------------------------
    Private Sub RB_1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB_1.CheckedChanged
        ' Each RB_n handler passes n to Update_PBBemassung for PB_Bemassung. It does not test
        ' Checked, so it also runs for the button being cleared, and one switch of type calls it
        ' twice.
        Update_PBBemassung(1, PB_Bemassung)
    End Sub
    Private Sub RB_2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB_2.CheckedChanged
        Update_PBBemassung(2, PB_Bemassung)
    End Sub
    Private Sub RB_3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB_3.CheckedChanged
        Update_PBBemassung(3, PB_Bemassung)
    End Sub
    Private Sub RB_4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB_4.CheckedChanged
        Update_PBBemassung(4, PB_Bemassung)
    End Sub
    Private Sub RB_5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB_5.CheckedChanged
        Update_PBBemassung(5, PB_Bemassung)
    End Sub
    Private Sub RB_6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB_6.CheckedChanged
        Update_PBBemassung(6, PB_Bemassung)
    End Sub
    Private Sub RB_7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB_7.CheckedChanged
        Update_PBBemassung(7, PB_Bemassung)
    End Sub
    Private Sub RB_8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB_8.CheckedChanged
        Update_PBBemassung(8, PB_Bemassung)
    End Sub
    Private Sub RB_9_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB_9.CheckedChanged
        Update_PBBemassung(9, PB_Bemassung)
    End Sub
    Private Sub RB_10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB_10.CheckedChanged
        Update_PBBemassung(10, PB_Bemassung)
    End Sub
    Private Sub RB_11_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB_11.CheckedChanged
        Update_PBBemassung(11, PB_Bemassung)
    End Sub
    Private Sub RB_12_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB_12.CheckedChanged
        Update_PBBemassung(12, PB_Bemassung)
    End Sub
    Private Sub RB_13_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB_13.CheckedChanged
        Update_PBBemassung(13, PB_Bemassung)
        '----------------------------------------------------------------------------------------------
        '   Zeige weitere Optionen für 13 an
        '----------------------------------------------------------------------------------------------
        If Me.RB_13.Checked Then
            Me.Panel_RV_unter_h2.Visible = True
            Me.ChB_RV_unten.Text = "unter h1"
        Else
            Me.Panel_RV_unter_h2.Visible = False
            Me.ChB_RV_unten.Text = "unten"
        End If
    End Sub
    Private Sub RB_14_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB_14.CheckedChanged
        Update_PBBemassung(14, PB_Bemassung)
    End Sub
    Private Sub RB_15_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB_15.CheckedChanged
        ' As with the other types, only the picture changes here; the chosen type is read from the
        ' button names when Save_Var runs.
        Update_PBBemassung(15, PB_Bemassung)
    End Sub
End Class
