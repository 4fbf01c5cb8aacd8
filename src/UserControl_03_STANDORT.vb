' Lets the user fix a building site's location and reads the site's climate, wind, rain, radon and
' region values back into the shared project. The location can come from the project address, from
' typed latitude and longitude, or from a click on a Germany map split into 8×8 tiles. Address and
' coordinate lookups go through a web page in WebBrowser1: the control writes the inputs and a
' "UWin" marker into the page's fields, clicks its search button, and reads the answer back in
' StatusTextChanged. Map values come from the interpretation module by tile row, tile column and
' pixel offset. The bLoad flag stops these programmatic updates from being saved; edits reach
' Projekt.Standort through Save_Var.
Imports UWin_20130304_DEMO.Modul_Variablen
Imports UWin_20130304_DEMO.Modul_Karteninterpretation
Imports UWin_20130304_DEMO.Modul_Koordinaten
Imports System.IO
Imports System.Reflection
Public Class UserControl_03_Standort
    ''' <summary>
    ''' Row of the map tile shown in detail, kept in 0..7 by the arrow buttons; iC is the matching
    ''' column.
    ''' </summary>
    Private iR As Int32
    Private iC As Int32
    Private exeDir As String = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetEntryAssembly.Location)
    ''' <summary>
    ''' While True, Save_calc and Save_Var do nothing, so values written by code are not stored in
    ''' the project as if the user had entered them.
    ''' </summary>
    Private bLoad As Boolean
    ''' <summary>
    ''' Set when the user starts an address lookup, so Update_Ergebnisse_INET also runs the map
    ''' evaluation and Update_Ergebnisse_ohneINET keeps the address labels and coordinates.
    ''' </summary>
    Private bINET As Boolean

    ''' <summary>
    ''' Fills the controls from the project, hooks change events and starts loading the lookup page;
    ''' the buttons are only enabled in DocumentCompleted once the page is there.
    ''' </summary>
    Private Sub UserControl_03_Standort_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim Nud As Control
        bLoad = True
        bINET = False

        Me.Cursor = Cursors.WaitCursor
        ' Tiles are 378x499 and the click code assumes that box size; font autoscaling (Mono) enlarges it.
        PB_Karte_Teil.Size = New Size(378, 499)
        Panel_GK.Visible = False
        Panel_Ausstehend.Visible = False
        Button_left.Visible = False
        Button_right.Visible = False
        Button_Up.Visible = False
        Button_Down.Visible = False
        Button_Uebersicht.Visible = False

        For Each Nud In Me.Controls
            If TypeOf (Nud) Is NumericUpDown Then AddHandler CType(Nud, NumericUpDown).Validating, AddressOf Event_NUD_val
        Next

        Call Update_Anzeige()

        WebBrowser1.Navigate("http://www.gpsies.com/coordinate.do")

        For Each ctrl As Control In Me.Controls
            AddHandlerEvents(ctrl)
        Next

        Me.Cursor = Cursors.WaitCursor
        bLoad = False
    End Sub

    ''' <summary>
    ''' Shared handler for every hooked control change; skipped while the code itself is filling
    ''' controls.
    ''' </summary>
    Private Sub Save_calc(ByVal sender As Object, ByVal e As EventArgs)
        If Not bLoad Then Save_Var()
    End Sub

    ''' <summary>
    ''' Walks the control tree recursively, hooking each input type and descending only into
    ''' controls that are none of these types. TextBox edits are not hooked, so they reach the
    ''' project only on a later save triggered elsewhere.
    ''' </summary>
    Private Sub AddHandlerEvents(ByVal ctrl As Control)
        If TypeOf ctrl Is NumericUpDown Then
            AddHandler CType(ctrl, NumericUpDown).Validating, AddressOf Event_NUD_val
            AddHandler CType(ctrl, NumericUpDown).ValueChanged, AddressOf Save_calc
        ElseIf TypeOf ctrl Is ComboBox Then
            AddHandler CType(ctrl, ComboBox).TextChanged, AddressOf Save_calc
        ElseIf TypeOf ctrl Is RadioButton Then
            AddHandler CType(ctrl, RadioButton).CheckedChanged, AddressOf Save_calc
        ElseIf TypeOf ctrl Is CheckBox Then
            AddHandler CType(ctrl, CheckBox).CheckedChanged, AddressOf Save_calc
        ElseIf ctrl.Controls.Count > 0 Then
            For i As Integer = 0 To ctrl.Controls.Count - 1
                AddHandlerEvents(ctrl.Controls.Item(i))
            Next
        End If
    End Sub

    ''' <summary>
    ''' Copies the stored site values into the controls; the address labels show the project address
    ''' rather than a lookup result.
    ''' </summary>
    Private Sub Update_Anzeige()
        Label_INET_Strasse.Text = Projekt.Objekt.Strasse + " " + Projekt.Objekt.Nr
        Label_INET_Ort.Text = Projekt.Objekt.PLZ + " " + Projekt.Objekt.Ort

        NUD_Hochwert.Value = Projekt.Standort.Hoch
        NUD_Rechtswert.Value = Projekt.Standort.Rechts
        TB_Laengengrad.Text = Projekt.Standort.Laengengrad
        TB_Breitengrad.Text = Projekt.Standort.Breitengrad
        CB_Bundesland.Text = Projekt.Standort.Bundesland
        ChB_Fluglaerm.Checked = Projekt.Standort.Fluglaerm
        TB_Hoehe.Text = Projekt.Standort.HoeheNN
        CB_Menge_Schlagregen.Text = Projekt.Standort.Jahresniederschlag
        CB_Radon.Text = Projekt.Standort.Radon
        CB_Schlagregen.Text = Projekt.Standort.Schlagregen_Gruppe
        CB_Klima.Text = Projekt.Standort.SommerKlimaregion
        CB_Testreferenzjahr.Text = Projekt.Standort.strTRY
        TB_Windgeschwindigkeit.Text = Projekt.Standort.Windgeschwindigkeit
        CB_Windlastzone.Text = Projekt.Standort.Windzone

    End Sub

    ''' <summary>
    ''' Acts only once both buttons are enabled. The "UWin" marker in a field means its lookup has
    ''' not answered yet. If latitude and elevation both hold real values and the page's address
    ''' equals the project address, the results are taken over. A pending elevation triggers the
    ''' elevation search, and a pending latitude triggers the address search. Anything else, such as
    ''' an empty field, marks the internet lookup as unavailable.
    ''' </summary>
    Private Sub WebBrowser1_StatusTextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles WebBrowser1.StatusTextChanged
        If Me.Button_GK.Enabled And Me.Button_INET.Enabled = True Then

            If Not WebBrowser1.Document.GetElementById("coordinateLat").GetAttribute("value") = "UWin" And Not WebBrowser1.Document.GetElementById("ele").GetAttribute("value") = "UWin" And Not WebBrowser1.Document.GetElementById("coordinateLat").GetAttribute("value") = "" And Not WebBrowser1.Document.GetElementById("ele").GetAttribute("value") = "" Then
                If WebBrowser1.Document.GetElementById("address").GetAttribute("value") = Projekt.Objekt.Strasse + " " + Projekt.Objekt.Nr Then
                    Call Update_Ergebnisse_INET()
                    Me.Button_INET.BackColor = Color.CornflowerBlue

                    ToolTip1.SetToolTip(Button_INET, "Standortdaten über Internet laden")
                End If
            ElseIf WebBrowser1.Document.GetElementById("ele").GetAttribute("value") = "UWin" Then
                Me.TB_Hoehe.Text = "Höhe!"
                TB_Hoehe.BackColor = Color.Red
                WebBrowser1.Document.GetElementById("searchButton3").RaiseEvent("onclick")

            ElseIf WebBrowser1.Document.GetElementById("coordinateLat").GetAttribute("value") = "UWin" Then
                WebBrowser1.Document.GetElementById("searchButton").RaiseEvent("onclick")

            Else
                Button_INET.BackColor = Color.Red


                ToolTip1.SetToolTip(Button_INET, "Standortdaten über Internet derzeit nicht verfügbar.")
                Me.Cursor = Cursors.Default
            End If
        End If
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' On the first load both buttons are still disabled, so they are enabled and shown red (no
    ''' result yet). Any later page load marks only the internet lookup as unavailable.
    ''' </summary>
    Private Sub WebBrowser1_DocumentCompleted(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted
        If Not Button_INET.Enabled And Not Button_GK.Enabled Then
            Button_GK.BackColor = Color.Red
            Button_INET.BackColor = Color.Red

            Button_GK.Enabled = True
            Button_INET.Enabled = True
        Else
            Button_INET.BackColor = Color.Red
            ToolTip1.SetToolTip(Button_INET, "Standortdaten über Internet derzeit nicht verfügbar.")
        End If
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Geo.X is latitude and Geo.Y is longitude. The commas are replaced because converting a
    ''' Single to String follows the current culture, and a comma-decimal culture would write "50,1"
    ''' where the page needs "50.1". The marker in the elevation field lets StatusTextChanged see
    ''' that an elevation answer is still pending.
    ''' </summary>
    Sub procGeoKoordEingeben(ByVal Geo As PointF)
        Me.Cursor = Cursors.WaitCursor
        Try
            WebBrowser1.Document.GetElementById("ele").SetAttribute("value", "UWin")
            WebBrowser1.Document.GetElementById("coordinateLat").SetAttribute("value", CType(Geo.X, String).Replace(",", "."))

            WebBrowser1.Document.GetElementById("coordinateLon").SetAttribute("value", CType(Geo.Y, String).Replace(",", "."))

            WebBrowser1.Document.GetElementById("searchButton3").RaiseEvent("onclick")

        Catch ex As Exception
            MsgBox("Die Daten können momentan nicht aus dem Internet abgerufen werden.", MsgBoxStyle.OkOnly, "Verbindung")
        End Try

    End Sub

    ''' <summary>
    ''' Puts the marker into the latitude field so the next status change sees the address lookup as
    ''' pending, then submits the project street and city.
    ''' </summary>
    Public Sub procAdresseEingeben()
        Me.Cursor = Cursors.WaitCursor
        Try
            WebBrowser1.Document.GetElementById("coordinateLat").SetAttribute("value", "UWin")

            WebBrowser1.Document.GetElementById("address").SetAttribute("value", Projekt.Objekt.Strasse + " " + Projekt.Objekt.Nr)
            WebBrowser1.Document.GetElementById("city").SetAttribute("value", Projekt.Objekt.PLZ + " " + Projekt.Objekt.Ort)
            WebBrowser1.Document.GetElementById("searchButton").RaiseEvent("onclick")

        Catch ex As Exception
            MsgBox("Die Daten können momentan nicht aus dem Internet abgerufen werden.", MsgBoxStyle.OkOnly, "Verbindung")

        End Try
    End Sub

    ''' <summary>
    ''' Sets bINET before submitting, so the answer also drives the map evaluation.
    ''' </summary>
    Private Sub Button_INET_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_INET.Click
        Label_INET_Strasse.Text = Projekt.Objekt.Strasse + " " + Projekt.Objekt.Nr
        Label_INET_Ort.Text = Projekt.Objekt.PLZ + " " + Projekt.Objekt.Ort

        Try
            bINET = True
            Call procAdresseEingeben()

        Catch ex As Exception
            MsgBox("Die Daten können momentan nicht aus dem Internet abgerufen werden.", MsgBoxStyle.OkOnly, "Verbindung")

        End Try
    End Sub

    ''' <summary>
    ''' The latitude and longitude text is parsed with the current culture; a parse failure lands in
    ''' the Catch. The map evaluation runs right away, while the elevation arrives later through the
    ''' web page.
    ''' </summary>
    Private Sub Button_GK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_GK.Click
        Try
            TB_Hoehe.Text = ""
            Dim Geo As PointF = New PointF(CType(TB_Breitengrad.Text, Single), CType(TB_Laengengrad.Text, Single))
            procGeoKoordEingeben(Geo)

            Update_Ergebnisse_ohneINET(Geo, KoordGeo)

        Catch ex As Exception
            MsgBox("Die Daten können momentan nicht aus dem Internet abgerufen werden.", MsgBoxStyle.OkOnly, "Verbindung")
        End Try
    End Sub

    ''' <summary>
    ''' In overview mode (navigation buttons hidden) a click picks the tile: with height 499, e.Y =
    ''' 250 gives 250·8/499 ≈ 4.01, so row 4. In tile mode the click is turned into a full-map
    ''' pixel, for example iC = 2 and e.X = 100 give X = 856. That pixel is then converted to
    ''' Gauss-Krüger and geographic coordinates, and the geographic pair is sent for elevation.
    ''' Exceptions are ignored.
    ''' </summary>
    Private Sub PB_Karte_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PB_Karte_Teil.MouseClick
        Dim bild_pos As Point
        Dim Geo As PointF
        Try
            If Button_Uebersicht.Visible = False Then
                iR = Math.Truncate((e.Y * 8) / PB_Karte_Teil.Height)
                iC = Math.Truncate((e.X * 8) / PB_Karte_Teil.Width)
                Call Show_Deutschland_Teil()
                Button_left.Visible = True
                Button_right.Visible = True
                Button_Up.Visible = True
                Button_Down.Visible = True
                Button_Uebersicht.Visible = True

            Else
                Me.Button_INET.BackColor = Color.Red
                Me.Button_GK.BackColor = Color.Red

                bild_pos = New Point(iC * 378 + e.X, iR * 499 + e.Y)
                Geo = GK2Geo((Pixel2GK(bild_pos)))
                procGeoKoordEingeben(Geo)
                Update_Ergebnisse_ohneINET(New System.Drawing.PointF(iC * 378 + e.X, iR * 499 + e.Y), KoordPX)

            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Reads the page's answer. Dots become commas before converting to Single because the
    ''' conversion follows the current culture, which the swap assumes to use a comma separator.
    ''' </summary>
    Private Sub Update_Ergebnisse_INET()
        Dim dLaengengrad, dBreitengrad As Single
        Dim Geo As PointF
        Dim strHöhe As String

        Label_INET_Strasse.Text = WebBrowser1.Document.GetElementById("address").GetAttribute("value")
        Label_INET_Ort.Text = WebBrowser1.Document.GetElementById("city").GetAttribute("value")
        dBreitengrad = CType(WebBrowser1.Document.GetElementById("coordinateLat").GetAttribute("value").Replace(".", ","), Single)
        dLaengengrad = CType(WebBrowser1.Document.GetElementById("coordinateLon").GetAttribute("value").Replace(".", ","), Single)

        Geo = New PointF(dBreitengrad, dLaengengrad)


        TB_Breitengrad.Text = dBreitengrad
        TB_Laengengrad.Text = dLaengengrad
        strHöhe = WebBrowser1.Document.GetElementById("ele").GetAttribute("value")

        ' A remaining marker means no elevation was delivered. A value equal to the one already
        ' shown is flagged red like a missing one, and only a changed value turns the box white.
        If strHöhe = "UWin" Then
            TB_Hoehe.Text = "Höhe!"
            TB_Hoehe.BackColor = Color.Red


        ElseIf TB_Hoehe.Text = strHöhe Then
            TB_Hoehe.BackColor = Color.Red
            TB_Hoehe.Text = strHöhe
        Else
            TB_Hoehe.BackColor = Color.White()
            TB_Hoehe.Text = strHöhe
        End If

        If bINET = True Then
            Update_Ergebnisse_ohneINET(Geo, KoordGeo)
            bINET = False
        End If

    End Sub

    ''' <summary>
    ''' Evaluates the map layers for one location, given as Gauss-Krüger, geographic or full-map
    ''' pixel coordinates according to btKoordType; the other two forms are derived. An unknown type
    ''' leaves after the fields are cleared.
    ''' </summary>
    Private Sub Update_Ergebnisse_ohneINET(ByVal Koord As PointF, ByVal btKoordType As Byte)
        Dim rowZwischen, colZwischen As Integer
        Dim Geo, GK As PointF
        Dim bildpos As Point = Nothing

        Try
            Dim TRY_row, TRY_col As Integer
            If Not bINET Then
                Label_INET_Strasse.Text = ""
                Label_INET_Ort.Text = ""
                TB_Laengengrad.Text = ""
                TB_Breitengrad.Text = ""
                TB_Hoehe.Text = ""
            End If

            Me.Button_GK.BackColor = Color.CornflowerBlue

            Select Case btKoordType
                Case KoordGK
                    GK = Koord
                    Geo = GK2Geo(GK)
                    bildpos = GK2Pixel(GK)
                Case KoordGeo
                    Geo = Koord
                    GK = Geo2GK(Geo)
                    bildpos = GK2Pixel(GK)
                Case KoordPX
                    bildpos.X = CType(Koord.X, Int32)
                    bildpos.Y = CType(Koord.Y, Int32)
                    GK = Pixel2GK(bildpos)
                    Geo = GK2Geo(GK)
                Case Else
                    Exit Sub
            End Select
            Me.Cursor = Cursors.WaitCursor

            ' Dividing by the tile box size only gives the tile when the box is 378×499 as set in
            ' Load. For example, Y = 1300 gives row 2 and a row offset of 1300 − 998 = 302.
            TRY_row = Math.Truncate(bildpos.Y / PB_Karte_Teil.Height)
            TRY_col = Math.Truncate(bildpos.X / PB_Karte_Teil.Width)
            'Berechnung Pixel unter der Annahme, dass Kartausschnitt maximal vergrößert angezeigt wird
            rowZwischen = bildpos.Y - TRY_row * 499
            colZwischen = bildpos.X - TRY_col * 378

            ' Suppresses saving while the combo boxes and NumericUpDowns are set. Nothing is saved
            ' at the end; the values reach the project on the next user change or visibility
            ' change.
            bLoad = True
            CB_Bundesland.Text = GetBundesland(TRY_row, rowZwischen, TRY_col, colZwischen)
            CB_Klima.Text = GetKlima(TRY_row, rowZwischen, TRY_col, colZwischen)
            CB_Windlastzone.Text = GetWindlastzone(TRY_row, rowZwischen, TRY_col, colZwischen)
            CB_Schlagregen.Text = GetTBSchlagregen(TRY_row, rowZwischen, TRY_col, colZwischen)
            CB_Menge_Schlagregen.Text = GetCBSchlagregen(TRY_row, rowZwischen, TRY_col, colZwischen)
            CB_Radon.Text = GetRadon(TRY_row, rowZwischen, TRY_col, colZwischen)
            CB_Testreferenzjahr.Text = GetTRY(TRY_row, rowZwischen, TRY_col, colZwischen)
            'Windgeschwindigkeit direkt berechnen
            TB_Windgeschwindigkeit.Text = CStr(Get_Windlast(CB_Testreferenzjahr.Text))

            ' NumericUpDown.Value throws when the value is outside Minimum..Maximum; the Catch
            ' then skips the coordinate text boxes.
            NUD_Rechtswert.Value = GK.X
            NUD_Hochwert.Value = GK.Y

            TB_Breitengrad.Text = Geo.X
            TB_Laengengrad.Text = Geo.Y

            Me.Cursor = Cursors.Default
            bLoad = False

        Catch ex As Exception
            Me.Cursor = Cursors.Default
            bLoad = False
        End Try

    End Sub

    ''' <summary>
    ''' In overview mode draws the 8×8 grid that the click handler uses. The cell sizes are rounded
    ''' to integers, for example 378/8 = 47.25 → 47.
    ''' </summary>
    Private Sub PB_Karte_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PB_Karte_Teil.Paint
        Dim g As Graphics = e.Graphics
        If Button_Uebersicht.Visible = False Then
            Dim spaltenbreite As Integer
            Dim zeilenhoehe As Integer

            spaltenbreite = PB_Karte_Teil.Width / 8
            zeilenhoehe = PB_Karte_Teil.Height / 8

            For imapcols As Integer = 1 To 8
                For imaprows As Integer = 1 To 8
                    g.DrawLine(Pens.Black, imapcols * spaltenbreite, 0, imapcols * spaltenbreite, PB_Karte_Teil.Height)
                    g.DrawLine(Pens.Black, 0, imaprows * zeilenhoehe, PB_Karte_Teil.Width, imaprows * zeilenhoehe)
                Next
            Next
        End If
    End Sub

    ''' <summary>
    ''' Returns to the overview: the detail map is cleared and the tile box shows the whole
    ''' reference map again.
    ''' </summary>
    Private Sub Button_Uebersicht_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_Uebersicht.Click
        Me.Button_left.Visible = False
        Me.Button_right.Visible = False
        Me.Button_Up.Visible = False
        Me.Button_Down.Visible = False
        Me.Button_Uebersicht.Visible = False
        Me.PB_Karte.Image = Nothing
        Me.PB_Karte_Teil.Image = My.Resources._00_referenzkarte_deutschland_12_5proz_lin

    End Sub

    ''' <summary>
    ''' Row and column stay within 0..7 so a tile file for that position exists among the 64 tiles.
    ''' </summary>
    Private Sub Button_Up_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Up.Click
        If iR > 0 Then iR -= 1
        Call Show_Deutschland_Teil()
    End Sub

    Private Sub Button_Down_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Down.Click
        If iR < 7 Then iR += 1
        Call Show_Deutschland_Teil()
    End Sub

    Private Sub Button_right_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_right.Click
        If iC < 7 Then iC += 1
        Call Show_Deutschland_Teil()
    End Sub

    Private Sub Button_left_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_left.Click
        If iC > 0 Then iC -= 1
        Call Show_Deutschland_Teil()
    End Sub

    ''' <summary>
    ''' Loads tile file "00_" followed by row and column digits from the program folder, for example
    ''' iR = 3, iC = 5 gives "00_35.UW". The full reference map is stretched to 3024×3992 (8×378 by
    ''' 8×499). It is shifted by the tile's offset so the current tile's corner sits at (20, 20);
    ''' for example, iC = 2 gives X = −736.
    ''' </summary>
    Private Sub Show_Deutschland_Teil()
        Dim exeDir As String = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetEntryAssembly.Location)

        Me.PB_Karte_Teil.Image = New Bitmap(System.IO.Path.Combine(exeDir, "00_" & iR & iC & ".UW"))

        Me.PB_Karte.Image = My.Resources._00_referenzkarte_deutschland_12_5proz_lin
        Me.PB_Karte.Location = New Point(-iC * 378 + 20, -iR * 499 + 20)
        Me.PB_Karte.Size = New Size(3024, 3992)

    End Sub

    ''' <summary>
    ''' Copies every control into Projekt.Standort and then asks the main form to recalculate; does
    ''' nothing while bLoad is set.
    ''' </summary>
    Sub Save_Var()

        If Not bLoad Then

            Projekt.Standort.Rechts = CType(NUD_Rechtswert.Value, Single)
            Projekt.Standort.Hoch = CType(NUD_Hochwert.Value, Single)
            Projekt.Standort.Breitengrad = TB_Breitengrad.Text
            Projekt.Standort.Laengengrad = TB_Laengengrad.Text
            Projekt.Standort.Bundesland = CB_Bundesland.Text
            Projekt.Standort.Fluglaerm = ChB_Fluglaerm.Checked
            Projekt.Standort.HoeheNN = TB_Hoehe.Text
            Projekt.Standort.Jahresniederschlag = CB_Menge_Schlagregen.Text
            Projekt.Standort.Radon = CB_Radon.Text
            Projekt.Standort.Schlagregen_Gruppe = CB_Schlagregen.Text
            Projekt.Standort.SommerKlimaregion = CB_Klima.Text
            Projekt.Standort.strTRY = CB_Testreferenzjahr.Text
            Projekt.Standort.Windgeschwindigkeit = TB_Windgeschwindigkeit.Text
            Projekt.Standort.Windzone = CB_Windlastzone.Text

            Form_Haupt.Update_Calc()
        End If
    End Sub

    ''' <summary>
    ''' Saves whenever the control is shown or hidden, which also stores text box edits that no
    ''' change event caught.
    ''' </summary>
    Private Sub UserControl_03_Standort_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        Save_Var()

    End Sub

    ''' <summary>
    ''' After a manual coordinate edit the address labels no longer match, and the red button shows
    ''' the map values need a new evaluation.
    ''' </summary>
    Private Sub TB_Laengengrad_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TB_Laengengrad.Leave
        Label_INET_Strasse.Text = ""
        Label_INET_Ort.Text = ""
        Button_GK.BackColor = Color.Red

    End Sub

    Private Sub TB_Breitengrad_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TB_Breitengrad.Leave
        Label_INET_Strasse.Text = ""
        Label_INET_Ort.Text = ""
        Button_GK.BackColor = Color.Red
    End Sub

End Class
