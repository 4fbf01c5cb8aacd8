''' <summary>
''' Drives the site screen and the default-settings dialog: entered coordinates and map clicks fill
''' region and test reference year, and the chosen year reaches Projekt and changes the qe result.
''' </summary>
Public Class StandortTests

    ' Mono's WebBrowser has no page: each site click first reports that the internet lookup fails.
    Private Sub Klick(ByVal UC As UserControl_03_Standort, ByVal X As Integer, ByVal Y As Integer, ByVal Meldung As Boolean)
        ' The handler is armed before the call, which returns only once the message is closed;
        ' with Meldung False no message is expected.
        If Meldung Then BeiDialog(Of Form)(Sub(M) M.Close(), "Verbindung")
        ' The private click handler is invoked by reflection, with the map picture as sender and a
        ' left click at X, Y.
        Rufe(UC, "PB_Karte_MouseClick", UC.PB_Karte_Teil, New MouseEventArgs(MouseButtons.Left, 1, X, Y, 0))
    End Sub

    <Fact>
    Public Sub Klick_in_die_Karte_fuellt_den_Standort_und_die_Ergebnisse_folgen()
        Dim F As Form_Haupt = Demo()
        Dim UC As UserControl_03_Standort = Zeige(F.TreeView_Navi.Nodes(0).Nodes(1))
        ' A site south of the map finds no region; the screen still saves and the cursor is back.
        UC.TB_Breitengrad.Text = "-10"
        BeiDialog(Of Form)(Sub(M) M.Close(), "Verbindung")
        Rufe(UC, "Button_GK_Click", UC.Button_GK, EventArgs.Empty)
        ' Even when no region is found, the wait cursor must be reset.
        Assert.Equal(Cursors.Default, UC.Cursor)
        UC.ChB_Fluglaerm.Checked = True
        Zeige(F.TreeView_Navi.Nodes(0).Nodes(0))
        Assert.True(Projekt.Standort.Fluglaerm)
        UC = Zeige(F.TreeView_Navi.Nodes(0).Nodes(1))
        Klick(UC, 190, 250, False)
        Assert.True(UC.Button_Uebersicht.Visible)
        Klick(UC, 100, 250, True)
        Dim TRY1 As String = UC.CB_Testreferenzjahr.Text
        Assert.NotEqual("", UC.CB_Bundesland.Text)
        ' The height stays empty since the internet lookup reported failure.
        Assert.Equal("", UC.TB_Hoehe.Text)
        ' After Button_right the same point on the picture must yield another test reference year.
        UC.Button_right.PerformClick()
        Klick(UC, 100, 250, True)
        Dim TRY2 As String = UC.CB_Testreferenzjahr.Text
        Assert.NotEqual(TRY1, TRY2)
        ' Captured before leaving the screen, so the change is compared only after the save.
        Dim qe As String = F.Label_Erg_Qe.Text
        Zeige(F.TreeView_Navi.Nodes(0).Nodes(0))
        Assert.Equal(TRY2, Projekt.Standort.strTRY)
        Assert.NotEqual(qe, F.Label_Erg_Qe.Text)
    End Sub

    <Fact>
    Public Sub Koordinaten_im_Standarddialog_finden_ihre_Region()
        Haupt()
        Dim D As New Dialog_Standardeinstellungen
        D.TB_Breitengrad.Text = "52,37181"
        D.TB_Laengengrad.Text = "13,02456"
        ' The two coordinate pairs must land in different regions, showing the dialog looks up the
        ' values entered.
        Rufe(D, "Button_GK_Click", D.Button_GK, EventArgs.Empty)
        Assert.Equal("8 - Braunlage", D.TB_Testreferenzjahr.Text)
        D.TB_Breitengrad.Text = "48,137"
        D.TB_Laengengrad.Text = "11,575"
        Rufe(D, "Button_GK_Click", D.Button_GK, EventArgs.Empty)
        Assert.Equal("1 - Bremerhaven", D.TB_Testreferenzjahr.Text)
    End Sub

End Class
