''' <summary>Drucken menu (disabled in the DEMO build): both reports rendered page by page.</summary>
Public Class DruckTests

    <Fact>
    Public Sub Umfassender_Bericht_und_Kurzbericht_haben_alle_Seiten()
        Dim F As Form_Haupt = Zwei_Fassaden_drei_Fenster()
        ' AllPages makes both the page count and the rendered list cover the whole report.
        F.PrintDocument1.PrinterSettings.PrintRange = Printing.PrintRange.AllPages
        ' Title, facade page, two pages per window, summary.
        Assert.Equal(1 + 1 + 2 * 3 + 1, Rufe(F, "Max_Page"))
        ' Two facades and three windows give 9 pages here; the rendered list must have exactly
        ' Max_Page bitmaps, and the short report exactly Max_Page_2.
        Assert.Equal(Rufe(F, "Max_Page"), Drucke(F.PrintDocument1).Count)
        Assert.Equal(Rufe(F, "Max_Page_2"), Drucke(F.PrintDocument2).Count)
        ' Both print menu items are disabled, so the test drives PrintDocument1 and PrintDocument2
        ' directly.
        Assert.False(F.ProjektAusdruckToolStripMenuItem.Enabled)
        Assert.False(F.ZusammenfassungToolStripMenuItem.Enabled)
        ' Page 1 answers "ohne Solargewinne" from the solar setting, ventilation losses staying off.
        F.RB_mitSolargewinne.Checked = True
        ' Pages are compared as base64 PNG strings, so any pixel difference on the first summary
        ' page shows up.
        Dim Mit As String = Bild(Drucke(F.PrintDocument2)(0))
        ' The flag is changed on Projekt rather than through the radio button, so the page must
        ' take it from Projekt at print time.
        Projekt.bMitSolargewinne = False
        Assert.NotEqual(Mit, Bild(Drucke(F.PrintDocument2)(0)))
    End Sub

    <Fact>
    Public Sub Seitenbereich_ab_einer_Fensterseite_beginnt_dort()
        Dim F As Form_Haupt = Zwei_Fassaden_drei_Fenster()
        Projekt.Fassade(0).Fenster(0).Rahmeninfo.Rahmenmaterial = 1
        Projekt.Fassade(0).Fenster(0).Rahmeninfo.RahmenmaterialArt = 2
        With F.PrintDocument1.PrinterSettings
            .PrintRange = Printing.PrintRange.SomePages
            ' Page 3 is the first window page: the full print's bitmap at index 2 must equal the
            ' only page of the ranged print.
            .FromPage = 3
            .ToPage = 3
        End With
        Dim Seiten As List(Of Bitmap) = Drucke(F.PrintDocument1)
        F.PrintDocument1.PrinterSettings.PrintRange = Printing.PrintRange.AllPages
        Dim Ganz As List(Of Bitmap) = Drucke(F.PrintDocument1)
        ' The page is written to the temp folder for inspection; no assertion reads this file.
        Seiten(0).Save(IO.Path.Combine(IO.Path.GetTempPath(), "UWin_Fensterseite.png"))
        Assert.Equal(Bild(Ganz(2)), Bild(Seiten(0)))
        ' FromPage becomes 2 while ToPage stays 3, so the first rendered page must equal the full
        ' print's page at index 1.
        F.PrintDocument1.PrinterSettings.PrintRange = Printing.PrintRange.SomePages
        F.PrintDocument1.PrinterSettings.FromPage = 2
        Assert.Equal(Bild(Ganz(1)), Bild(Drucke(F.PrintDocument1)(0)))
    End Sub

    ''' <summary>
    ''' Encodes a bitmap as a base64 PNG string so that two images can be compared with
    ''' Assert.Equal.
    ''' </summary>
    Private Function Bild(ByVal B As Bitmap) As String
        Using ms As New IO.MemoryStream
            B.Save(ms, Imaging.ImageFormat.Png)
            Return Convert.ToBase64String(ms.ToArray())
        End Using
    End Function

End Class
