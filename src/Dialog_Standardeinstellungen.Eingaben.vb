' Collects the input events of the default-settings form and keeps dependent fields in step. A
' coordinate pair is converted to a pixel on a tiled grid, and that pixel fills the result text
' boxes from lookups. The existing-window and replacement-window (A_) type pickers both reuse
' Dialog_Fenstertyp_Auswahl and then call their own Validating handler, which shows or hides the
' b2/h2 panels and loads defaults from DEFAULT_Projekt. While RB_FenstertypVonBestand is checked,
' edits to the existing window's frame fields are copied into
' DEFAULT_Projekt.Fenster.Austauschfenster.F_Rahmenanteil. Other handlers copy year, orientation
' and muntin choices between fields while a linking checkbox is set.
Partial Public Class Dialog_Standardeinstellungen
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' After a successful parse, this runs the full lookup and then colours the button
    ''' CornflowerBlue. On a parse failure, neither the results nor the colour change.
    ''' </summary>
    Private Sub Button_GK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_GK.Click
        ' The textbox strings are parsed as Single, so text that is not a number ends the
        ' handler before any lookup runs. X takes TB_Breitengrad and Y takes TB_Laengengrad, the
        ' same order they are written back in Update_Ergebnisse.
        Dim X, Y As Single
        If Not Single.TryParse(TB_Breitengrad.Text, X) OrElse Not Single.TryParse(TB_Laengengrad.Text, Y) Then Exit Sub
        Update_Ergebnisse(New PointF(X, Y))
        Button_GK.BackColor = Color.CornflowerBlue
    End Sub

    ''' <summary>
    ''' Converts the input with Geo2GK and then GK2Pixel to a single pixel position. It splits that
    ''' pixel into a tile index (p_) and an offset inside the tile (i_) and passes both pairs to
    ''' every lookup. Tiles are 378 pixels wide and 499 high.
    ''' </summary>
    Private Sub Update_Ergebnisse(ByVal Koord As PointF)
        Dim p_Zeile, p_Spalte As Integer
        Dim i_Zeile, i_Spalte, ixp_Zeile, ixp_Spalte As Integer
        Dim KoordInput As PointF = Koord
        Dim KoordZwischenspeicher As PointF = Geo2GK(KoordInput)
        Dim Pixel As Point = GK2Pixel(KoordZwischenspeicher)

        Me.Cursor = Cursors.WaitCursor

        ' Example: Pixel (1000, 1200) gives p_Zeile = Truncate(1200 / 499) = 2 and ixp_Zeile =
        ' 1200 - 998 = 202. It also gives p_Spalte = Truncate(1000 / 378) = 2 and ixp_Spalte =
        ' 1000 - 756 = 244. "/" is floating division here, so Truncate is needed: a plain Integer
        ' assignment would round 2.65 up to 3.
        p_Zeile = Math.Truncate(Pixel.Y / 499)
        p_Spalte = Math.Truncate(Pixel.X / 378)
        ixp_Zeile = Pixel.Y - p_Zeile * 499
        ixp_Spalte = Pixel.X - p_Spalte * 378
        ' The offsets are passed on unchanged, so i_ and ixp_ hold the same values.
        i_Zeile = ixp_Zeile
        i_Spalte = ixp_Spalte

        ' Each lookup takes row tile, row offset, column tile and column offset, in that order.
        TB_Bundesland.Text = GetBundesland(p_Zeile, i_Zeile, p_Spalte, i_Spalte)
        TB_Klima.Text = GetKlima(p_Zeile, i_Zeile, p_Spalte, i_Spalte)
        TB_Windlastzone.Text = GetWindlastzone(p_Zeile, i_Zeile, p_Spalte, i_Spalte)
        TB_Schlagregen.Text = GetTBSchlagregen(p_Zeile, i_Zeile, p_Spalte, i_Spalte)
        TB_Menge_Schlagregen.Text = GetCBSchlagregen(p_Zeile, i_Zeile, p_Spalte, i_Spalte)
        TB_Radon.Text = GetRadon(p_Zeile, i_Zeile, p_Spalte, i_Spalte)
        TB_Testreferenzjahr.Text = GetTRY(p_Zeile, i_Zeile, p_Spalte, i_Spalte)
        ' Reads the text just written by GetTRY, so this line must stay after that assignment.
        TB_Windgeschwindigkeit.Text = Get_Windlast(TB_Testreferenzjahr.Text)

        ' The parsed Singles are written back, so the boxes show their formatted values rather
        ' than the raw typed text.
        TB_Breitengrad.Text = KoordInput.X
        TB_Laengengrad.Text = KoordInput.Y

        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Preselects the current type in the shared picker and shows its dimension drawing before
    ''' opening it. On Cancel, NUD_Fenstertyp keeps its value.
    ''' </summary>
    Private Sub Button_Fenstertyp_Auswahl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Fenstertyp_Auswahl.Click
        Call Update_Panel(Dialog_Fenstertyp_Auswahl.Panel_alles, NUD_Fenstertyp.Value)   'setzt Auswahl des entsprechenden Fenstertyps (vor Oeffnen von Auswahl-Dialog)
        Call Update_PBBemassung(NUD_Fenstertyp.Value, Dialog_Fenstertyp_Auswahl.PB_Bemassung)  'zeigt entsprechende Bemassung im Auswahl-Dialog an
        If Dialog_Fenstertyp_Auswahl.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            ' Setting Value does not raise Validating, so the handler is called directly to refresh
            ' panels and dimensions.
            NUD_Fenstertyp.Value = Get_Panel_Selected(Dialog_Fenstertyp_Auswahl.Panel_alles)                                                    'aktualisiert NUD_Fenstertyp
            Call NUD_Fenstertyp_Validating(NUD_Fenstertyp, New System.ComponentModel.CancelEventArgs())
        End If
    End Sub

    ''' <summary>
    ''' Type 13 is the only type that shows Panel_RV_unter_h2 and relabels ChB_RV_unten as "unter
    ''' h1". Every other value hides the panel and restores "unten".
    ''' </summary>
    Private Sub NUD_Fenstertyp_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles NUD_Fenstertyp.Validating
        If NUD_Fenstertyp.Value = 13 Then
            Me.Panel_RV_unter_h2.Visible = True
            Me.ChB_RV_unten.Text = "unter h1"
        Else
            Me.Panel_RV_unter_h2.Visible = False
            Me.ChB_RV_unten.Text = "unten"
        End If

        ' The b2/h2 panels and defaults are settled first and the drawing follows the type. The
        ' copy to the replacement window runs last, after b2 and h2 have been zeroed or defaulted.
        Call Update_Fenstergroesse()

        Call Update_PBBemassung(NUD_Fenstertyp.Value, PB_Bemassung)
        Call Update_VonBestand_Rahmenanteil()
    End Sub

    ''' <summary>
    ''' Copies the existing window's frame data to the replacement only while
    ''' RB_FenstertypVonBestand is checked. Otherwise it does nothing, and the replacement keeps its
    ''' own values.
    ''' </summary>
    Private Sub Update_VonBestand_Rahmenanteil()
        If RB_FenstertypVonBestand.Checked Then
            Call Set_Bestand_Rahmenanteil()
        End If
    End Sub

    ''' <summary>
    ''' Checking an RV box enables its field and sets 100; unchecking disables it and forces 0, so a
    ''' cleared box never keeps an old width. The replacement copy is then refreshed.
    ''' </summary>
    Private Sub ChB_RV_h1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChB_RV_h1.CheckedChanged
        If ChB_RV_h1.Checked Then
            NUD_RV_Seite_h1.Enabled = True
            NUD_RV_Seite_h1.Value = 100
        Else
            NUD_RV_Seite_h1.Enabled = False
            NUD_RV_Seite_h1.Value = 0
        End If
        Update_VonBestand_Rahmenanteil()
    End Sub

    Private Sub ChB_RV_h2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChB_RV_h2.CheckedChanged
        If ChB_RV_h2.Checked Then
            NUD_RV_Seite_h2.Enabled = True
            NUD_RV_Seite_h2.Value = 100
        Else
            NUD_RV_Seite_h2.Enabled = False
            NUD_RV_Seite_h2.Value = 0
        End If
        Update_VonBestand_Rahmenanteil()
    End Sub

    Private Sub ChB_RV_oben_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChB_RV_oben.CheckedChanged
        If ChB_RV_oben.Checked Then
            NUD_RV_oben.Enabled = True
            NUD_RV_oben.Value = 100
        Else
            NUD_RV_oben.Enabled = False
            NUD_RV_oben.Value = 0
        End If
        Update_VonBestand_Rahmenanteil()
    End Sub

    ''' <summary>
    ''' For type 13 this box carries the label "unter h1", but it still drives NUD_RV_unten.
    ''' </summary>
    Private Sub ChB_RV_unten_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChB_RV_unten.CheckedChanged
        If ChB_RV_unten.Checked Then
            NUD_RV_unten.Enabled = True
            NUD_RV_unten.Value = 100
        Else
            NUD_RV_unten.Enabled = False
            NUD_RV_unten.Value = 0
        End If
        Update_VonBestand_Rahmenanteil()
    End Sub

    ''' <summary>
    ''' Follows the same enable-and-100 / disable-and-0 rule as the other RV boxes, then refreshes
    ''' the replacement copy.
    ''' </summary>
    Private Sub ChB_RV_unter_h2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChB_RV_unter_h2.CheckedChanged
        If ChB_RV_unter_h2.Checked Then
            NUD_RV_unter_h2.Enabled = True
            NUD_RV_unter_h2.Value = 100
        Else
            NUD_RV_unter_h2.Enabled = False
            NUD_RV_unter_h2.Value = 0
        End If
        Update_VonBestand_Rahmenanteil()
    End Sub


    ' Zwischenansicht
    Private Sub Update_Fenstergroesse()
        ' Types 1–7 and 9–10 use neither b2 nor h2, types 8, 11 and 12 use b2 only, and types
        ' 13–15 use both. Hidden dimensions are set to 0. A shown dimension that is 0 takes its
        ' default from DEFAULT_Projekt.Fenster.Rahmenanteil, and a nonzero entry is kept. A value
        ' outside 1–15 matches no case and leaves the panels unchanged.
        Dim i_Fenstertyp As Integer = NUD_Fenstertyp.Value

        Select Case i_Fenstertyp
            Case 1 To 7, 9 To 10
                Panel_b2.Visible = False
                NUD_b2.Value = 0
                Panel_h2.Visible = False
                NUD_h2.Value = 0
            Case 8, 11, 12
                Panel_b2.Visible = True
                ' Example: switching from type 3 to type 11 finds NUD_b2 at 0, because type 3
                ' zeroed it, so the default b2 is loaded. Switching between 11 and 12 keeps
                ' whatever b2 the user entered.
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

                ' Type 15 needs no extra step, and type 13 shows Panel_RV_unter_h2 here as well.
                ' Hiding that panel for other types is left to NUD_Fenstertyp_Validating, which
                ' runs before this method.
                Select Case i_Fenstertyp
                    Case 15
                    Case 13
                        Panel_RV_unter_h2.Visible = True
                End Select
        End Select
    End Sub

    Private Sub Update_A_Fenstergroesse()
        ' Applies the same type rules as Update_Fenstergroesse to the A_ controls, with defaults
        ' taken from Austauschfenster.F_Rahmenanteil.
        Dim i_Fenstertyp As Integer = NUD_A_Fenstertyp.Value

        Select Case i_Fenstertyp
            Case 1 To 7, 9 To 10
                Panel_A_b2.Visible = False
                NUD_A_b2.Value = 0
                Panel_A_h2.Visible = False
                NUD_A_h2.Value = 0
            Case 8, 11, 12
                Panel_A_b2.Visible = True
                If NUD_A_b2.Value = 0 Then
                    NUD_A_b2.Value = DEFAULT_Projekt.Fenster.Austauschfenster.F_Rahmenanteil.b2
                End If
                Panel_A_h2.Visible = False
                NUD_A_h2.Value = 0
            Case 13 To 15
                Panel_A_b2.Visible = True
                If NUD_A_b2.Value = 0 Then
                    NUD_A_b2.Value = DEFAULT_Projekt.Fenster.Austauschfenster.F_Rahmenanteil.b2
                End If
                Panel_A_h2.Visible = True
                If NUD_A_h2.Value = 0 Then
                    NUD_A_h2.Value = DEFAULT_Projekt.Fenster.Austauschfenster.F_Rahmenanteil.h2
                End If

                Select Case i_Fenstertyp
                    Case 15
                    Case 13
                        Panel_A_RV_unter_h2.Visible = True
                End Select
        End Select
    End Sub


    '-------------------------------------------------------------------------------------------------------------------------------------------
    '-------------------------------------------------------- Ai- Bereich ------------------------------------------------------------------
    '-------------------------------------------------------------------------------------------------------------------------------------------

    Private Sub NUD_A_Fenstertyp_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles NUD_A_Fenstertyp.Validating
        ' Mirrors NUD_Fenstertyp_Validating for the replacement window but does not call
        ' Update_VonBestand_Rahmenanteil.
        If NUD_A_Fenstertyp.Value = 13 Then
            Me.Panel_A_RV_unter_h2.Visible = True
            Me.ChB_A_RV_unten.Text = "unter h1"
        Else
            Me.Panel_A_RV_unter_h2.Visible = False
            Me.ChB_A_RV_unten.Text = "unten"
        End If

        Call Update_A_Fenstergroesse()
        Call Update_PBBemassung(NUD_A_Fenstertyp.Value, PB_A_Bemassung)
    End Sub

    ''' <summary>
    ''' Uses the same Dialog_Fenstertyp_Auswahl instance as the existing-window picker, so the
    ''' selection is set again from NUD_A_Fenstertyp before each showing.
    ''' </summary>
    Private Sub Button_A_Fenstertyp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_A_Fenstertyp.Click
        Call Update_Panel(Dialog_Fenstertyp_Auswahl.Panel_alles, NUD_A_Fenstertyp.Value)    'setzt Auswahl des entsprechenden Fenstertyps (vor Oeffnen von Auswahl-Dialog)
        Call Update_PBBemassung(NUD_A_Fenstertyp.Value, Dialog_Fenstertyp_Auswahl.PB_Bemassung)  'zeigt entsprechende Bemassung im Auswahl-Dialog an
        If Dialog_Fenstertyp_Auswahl.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            NUD_A_Fenstertyp.Value = Get_Panel_Selected(Dialog_Fenstertyp_Auswahl.Panel_alles)                                                    'aktualisiert NUD_A_Fenstertyp
            ' This call refreshes the A_ panels and the A_ drawing for the picked type.
            Call NUD_A_Fenstertyp_Validating(NUD_A_Fenstertyp, New System.ComponentModel.CancelEventArgs())
        End If
    End Sub

    ''' <summary>
    ''' Uses the same 100/0 toggle as the existing-window RV boxes, but with no copy to the
    ''' replacement afterwards.
    ''' </summary>
    Private Sub ChB_A_RV_h1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChB_A_RV_h1.CheckedChanged
        If ChB_A_RV_h1.Checked Then
            NUD_A_RV_h1.Enabled = True
            NUD_A_RV_h1.Value = 100
        Else
            NUD_A_RV_h1.Enabled = False
            NUD_A_RV_h1.Value = 0
        End If

    End Sub

    Private Sub ChB_A_RV_oben_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChB_A_RV_oben.CheckedChanged
        If ChB_A_RV_oben.Checked Then
            NUD_A_RV_oben.Enabled = True
            NUD_A_RV_oben.Value = 100
        Else
            NUD_A_RV_oben.Enabled = False
            NUD_A_RV_oben.Value = 0
        End If
    End Sub

    Private Sub ChB_A_RV_h2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChB_A_RV_h2.CheckedChanged
        If ChB_A_RV_h2.Checked Then
            NUD_A_RV_h2.Enabled = True
            NUD_A_RV_h2.Value = 100
        Else
            NUD_A_RV_h2.Enabled = False
            NUD_A_RV_h2.Value = 0
        End If

    End Sub

    Private Sub ChB_A_RV_unten_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChB_A_RV_unten.CheckedChanged
        If ChB_A_RV_unten.Checked Then
            NUD_A_RV_unten.Enabled = True
            NUD_A_RV_unten.Value = 100
        Else
            NUD_A_RV_unten.Enabled = False
            NUD_A_RV_unten.Value = 0
        End If

    End Sub

    Private Sub ChB_A_RV_unter_h2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChB_A_RV_unter_h2.CheckedChanged
        If ChB_A_RV_unter_h2.Checked Then
            NUD_A_RV_unter_h2.Enabled = True
            NUD_A_RV_unter_h2.Value = 100
        Else
            NUD_A_RV_unter_h2.Enabled = False
            NUD_A_RV_unter_h2.Value = 0
        End If

    End Sub


    ''' <summary>
    ''' If the building year now exceeds the renovation year, the renovation year is raised to
    ''' match; for example, Baujahr 1975 with Saniert 1960 sets Saniert to 1975. The value is raised
    ''' either way, but the message appears only when ChB_Saniert is checked.
    ''' </summary>
    Private Sub NUD_Gebaeude_Baujahr_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles NUD_Gebaeude_Baujahr.Validating
        If NUD_Gebaeude_Baujahr.Value > NUD_Saniert.Value Then
            NUD_Saniert.Value = NUD_Gebaeude_Baujahr.Value
            If ChB_Saniert.Checked Then
                MsgBox("Das Jahr der Sanierung muss angepasst werden!")
            End If
        End If

        ' While ChB_Fenster_Baujahr is unchecked, the window year follows the building year.
        ' Get_Baualtersklasse maps the year to a class, and Get_Str_Baujahr turns that class into
        ' the combo text.
        If ChB_Fenster_Baujahr.Checked = False Then

            'Aktualisiere Baujahr 
            CB_Baujahr.Text = Modul_Konstanten.Get_Str_Baujahr(Get_Baualtersklasse(NUD_Gebaeude_Baujahr.Value))

        End If


    End Sub

    ''' <summary>
    ''' NUD_Saniert can be edited only while the box is checked, and unchecking keeps its value.
    ''' </summary>
    Private Sub ChB_Saniert_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChB_Saniert.CheckedChanged
        If ChB_Saniert.Checked Then
            NUD_Saniert.Enabled = True
        Else
            NUD_Saniert.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Sets F_Geometrie. In the VonBestand case it also copies the frame data at once and disables
    ''' Panel_Fenstertyp, so the replacement type cannot be edited separately.
    ''' </summary>
    Private Sub RB_FenstertypVonBestand_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB_FenstertypVonBestand.CheckedChanged
        If RB_FenstertypVonBestand.Checked Then
            DEFAULT_Projekt.Fenster.Austauschfenster.F_Geometrie = F_VonBestand
            Call Set_Bestand_Rahmenanteil()
            Panel_Fenstertyp.Enabled = False
        Else
            DEFAULT_Projekt.Fenster.Austauschfenster.F_Geometrie = F_neuerFenstertyp
            Panel_Fenstertyp.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' The body matches RB_FenstertypVonBestand_CheckedChanged and tests RB_FenstertypVonBestand
    ''' rather than its own radio, so either event gives the same result.
    ''' </summary>
    Private Sub RB_neuerFenstertyp_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB_neuerFenstertyp.CheckedChanged
        If RB_FenstertypVonBestand.Checked Then
            DEFAULT_Projekt.Fenster.Austauschfenster.F_Geometrie = F_VonBestand
            Call Set_Bestand_Rahmenanteil()
            Panel_Fenstertyp.Enabled = False
        Else
            DEFAULT_Projekt.Fenster.Austauschfenster.F_Geometrie = F_neuerFenstertyp
            Panel_Fenstertyp.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Calls Save_Var_Sprossen, then copies the muntin type and cross from Verglasungsinfo1 into
    ''' R_Sprossen, and finally refreshes the A_ muntin display.
    ''' </summary>
    Private Sub Set_Bestand_Sprossen()
        Call Save_Var_Sprossen()
        DEFAULT_Projekt.Fenster.Austauschfenster.R_Sprossen.SprossenArt = DEFAULT_Projekt.Fenster.Verglasungsinfo1.Sprossen.SprossenArt
        DEFAULT_Projekt.Fenster.Austauschfenster.R_Sprossen.SprossenKreuz = DEFAULT_Projekt.Fenster.Verglasungsinfo1.Sprossen.SprossenKreuz
        ' Update_Anzeige_A_Sprossen also sets ChB_A_Sprossen from this flag, so the flag must
        ' hold the box's current state.
        DEFAULT_Projekt.Fenster.Austauschfenster.R_Sprossen_VonBestand = ChB_A_Sprossen.Checked
        Call Update_Anzeige_A_Sprossen()
    End Sub

    ''' <summary>
    ''' Save_Var_Rahmenanteil runs first because the copy that follows reads only
    ''' DEFAULT_Projekt.Fenster.Rahmenanteil and never the controls. After the copy,
    ''' Update_Anzeige_A_Fenstertyp refreshes the replacement display.
    ''' </summary>
    Private Sub Set_Bestand_Rahmenanteil()
        Call Save_Var_Rahmenanteil()
        DEFAULT_Projekt.Fenster.Austauschfenster.F_Rahmenanteil.Fenstertyp = DEFAULT_Projekt.Fenster.Rahmenanteil.Fenstertyp
        DEFAULT_Projekt.Fenster.Austauschfenster.F_Rahmenanteil.a = DEFAULT_Projekt.Fenster.Rahmenanteil.a
        DEFAULT_Projekt.Fenster.Austauschfenster.F_Rahmenanteil.b1 = DEFAULT_Projekt.Fenster.Rahmenanteil.b1
        DEFAULT_Projekt.Fenster.Austauschfenster.F_Rahmenanteil.b2 = DEFAULT_Projekt.Fenster.Rahmenanteil.b2
        DEFAULT_Projekt.Fenster.Austauschfenster.F_Rahmenanteil.bRV_oben = DEFAULT_Projekt.Fenster.Rahmenanteil.bRV_oben
        DEFAULT_Projekt.Fenster.Austauschfenster.F_Rahmenanteil.bRV_Seite_h1 = DEFAULT_Projekt.Fenster.Rahmenanteil.bRV_Seite_h1
        DEFAULT_Projekt.Fenster.Austauschfenster.F_Rahmenanteil.bRV_Seite_h2 = DEFAULT_Projekt.Fenster.Rahmenanteil.bRV_Seite_h2
        DEFAULT_Projekt.Fenster.Austauschfenster.F_Rahmenanteil.bRV_unten = DEFAULT_Projekt.Fenster.Rahmenanteil.bRV_unten
        DEFAULT_Projekt.Fenster.Austauschfenster.F_Rahmenanteil.bRV_unter_h2 = DEFAULT_Projekt.Fenster.Rahmenanteil.bRV_unter_h2
        DEFAULT_Projekt.Fenster.Austauschfenster.F_Rahmenanteil.h1 = DEFAULT_Projekt.Fenster.Rahmenanteil.h1
        DEFAULT_Projekt.Fenster.Austauschfenster.F_Rahmenanteil.h2 = DEFAULT_Projekt.Fenster.Rahmenanteil.h2
        DEFAULT_Projekt.Fenster.Austauschfenster.F_Rahmenanteil.RV_oben = DEFAULT_Projekt.Fenster.Rahmenanteil.RV_oben
        DEFAULT_Projekt.Fenster.Austauschfenster.F_Rahmenanteil.RV_Seite_h1 = DEFAULT_Projekt.Fenster.Rahmenanteil.RV_Seite_h1
        DEFAULT_Projekt.Fenster.Austauschfenster.F_Rahmenanteil.RV_Seite_h2 = DEFAULT_Projekt.Fenster.Rahmenanteil.RV_Seite_h2
        DEFAULT_Projekt.Fenster.Austauschfenster.F_Rahmenanteil.RV_unten = DEFAULT_Projekt.Fenster.Rahmenanteil.RV_unten
        DEFAULT_Projekt.Fenster.Austauschfenster.F_Rahmenanteil.RV_unter_h2 = DEFAULT_Projekt.Fenster.Rahmenanteil.RV_unter_h2
        DEFAULT_Projekt.Fenster.Austauschfenster.F_Rahmenanteil.RV_unter_h2 = DEFAULT_Projekt.Fenster.Rahmenanteil.RV_unter_h2
        Call Update_Anzeige_A_Fenstertyp()
    End Sub

    ''' <summary>
    ''' Leaving any existing-window dimension field refreshes the replacement copy while VonBestand
    ''' is selected.
    ''' </summary>
    Private Sub NUD_b1_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles NUD_b1.Validating
        Update_VonBestand_Rahmenanteil()
    End Sub

    Private Sub NUD_b2_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles NUD_b2.Validating
        Update_VonBestand_Rahmenanteil()
    End Sub

    Private Sub NUD_h1_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles NUD_h1.Validating
        Update_VonBestand_Rahmenanteil()
    End Sub

    Private Sub NUD_h2_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles NUD_h2.Validating
        Update_VonBestand_Rahmenanteil()
    End Sub

    Private Sub NUD_a_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles NUD_a.Validating
        Update_VonBestand_Rahmenanteil()
    End Sub

    Private Sub NUD_RV_Seite_h1_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles NUD_RV_Seite_h1.Validating
        Update_VonBestand_Rahmenanteil()
    End Sub

    Private Sub NUD_RV_oben_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles NUD_RV_oben.Validating
        Update_VonBestand_Rahmenanteil()
    End Sub

    Private Sub NUD_RV_Seite_h2_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles NUD_RV_Seite_h2.Validating
        Update_VonBestand_Rahmenanteil()
    End Sub

    Private Sub NUD_RV_unten_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles NUD_RV_unten.Validating
        Update_VonBestand_Rahmenanteil()
    End Sub

    Private Sub NUD_RV_unter_h2_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles NUD_RV_unter_h2.Validating
        Update_VonBestand_Rahmenanteil()
    End Sub


    ''' <summary>
    ''' Panel_Rolladen is hidden while ChB_A_RL_VonBestand is checked and shown otherwise.
    ''' </summary>
    Private Sub ChB_A_RL_VonBestand_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChB_A_RL_VonBestand.CheckedChanged
        If ChB_A_RL_VonBestand.Checked = True Then
            Panel_Rolladen.Visible = False
        Else
            Panel_Rolladen.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' While checked, Panel_Sprossen is disabled and the A_ combos copy the glazing choice. They
    ''' show "keine" with an empty cross when ChB_Verglasung_Sprossen is unchecked, and otherwise
    ''' take its two combo texts. Unchecking only enables the panel and leaves the copied texts in
    ''' place.
    ''' </summary>
    Private Sub ChB_A_Sprossen_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChB_A_Sprossen.CheckedChanged
        If ChB_A_Sprossen.Checked Then
            Panel_Sprossen.Enabled = False
            If Not ChB_Verglasung_Sprossen.Checked Then
                CB_A_Sprossen.Text = "keine"
                CB_A_SprossenKreuz.Text = Nothing
            Else
                CB_A_Sprossen.Text = CB_Verglasung_Sprossen.Text
                CB_A_SprossenKreuz.Text = CB_Verglasung_SprossenKreuz.Text
            End If
        Else
            Panel_Sprossen.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Changes to the glazing muntins are passed on only while ChB_Verglasung_Sprossen is checked.
    ''' </summary>
    Private Sub CB_Verglasung_Sprossen_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB_Verglasung_Sprossen.SelectedIndexChanged
        If ChB_Verglasung_Sprossen.Checked Then
            Update_VonBestand_Sprossen()
        End If
    End Sub

    Private Sub CB_Verglasung_SprossenKreuz_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB_Verglasung_SprossenKreuz.SelectedIndexChanged
        If ChB_Verglasung_Sprossen.Checked Then
            Update_VonBestand_Sprossen()
        End If
    End Sub

    ''' <summary>
    ''' "keine" clears and disables the cross combo. Any other text enables it but does not restore
    ''' an earlier cross.
    ''' </summary>
    Private Sub CB_A_Sprossen_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB_A_Sprossen.SelectedIndexChanged
        If CB_A_Sprossen.Text = "keine" Then
            CB_A_SprossenKreuz.Text = Nothing
            CB_A_SprossenKreuz.Enabled = False
        Else
            CB_A_SprossenKreuz.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Panel_Aufsatzrollladenkasten is shown unless RB_A_RL_entfaellt is checked.
    ''' </summary>
    Private Sub RB_A_RL_entfaellt_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB_A_RL_entfaellt.CheckedChanged
        If RB_A_RL_entfaellt.Checked Then
            Panel_Aufsatzrollladenkasten.Visible = False
        Else
            Panel_Aufsatzrollladenkasten.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' The window orientation follows the facade only while ChB_Fenster_Orientierung is unchecked.
    ''' Once it is checked, facade changes leave it alone.
    ''' </summary>
    Private Sub CB_Fassade_Orientierung_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB_Fassade_Orientierung.SelectedIndexChanged
        If ChB_Fenster_Orientierung.Checked = False Then
            CB_Fenster_Orientierung.Text = CB_Fassade_Orientierung.Text
        End If
    End Sub


    ''' <summary>
    ''' The glazing year follows CB_Baujahr only while ChB_Verglasung_BaujahrgleichFenster is
    ''' checked.
    ''' </summary>
    Private Sub CB_Baujahr_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB_Baujahr.SelectedIndexChanged
        If ChB_Verglasung_BaujahrgleichFenster.Checked = True Then
            CB_Verglasung_BaujahrgleichFenster.Text = CB_Baujahr.Text
        End If
    End Sub


End Class
