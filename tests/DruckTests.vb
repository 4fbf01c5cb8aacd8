''' <summary>Drucken menu (disabled in the DEMO build): both reports rendered page by page.</summary>
Public Class DruckTests

    <Fact>
    Public Sub Umfassender_Bericht_und_Kurzbericht_haben_alle_Seiten()
        Dim F As Form_Haupt = Zwei_Fassaden_drei_Fenster()
        F.PrintDocument1.PrinterSettings.PrintRange = Printing.PrintRange.AllPages
        ' Title, facade page, two pages per window, summary.
        Assert.Equal(1 + 1 + 2 * 3 + 1, Rufe(F, "Max_Page"))
        Assert.Equal(Rufe(F, "Max_Page"), Drucke(F.PrintDocument1).Count)
        Assert.Equal(Rufe(F, "Max_Page_2"), Drucke(F.PrintDocument2).Count)
        Assert.False(F.ProjektAusdruckToolStripMenuItem.Enabled)
        Assert.False(F.ZusammenfassungToolStripMenuItem.Enabled)
        ' Page 1 answers "ohne Solargewinne" from the solar setting, ventilation losses staying off.
        F.RB_mitSolargewinne.Checked = True
        Dim Mit As String = Bild(Drucke(F.PrintDocument2)(0))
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
            .FromPage = 3
            .ToPage = 3
        End With
        Dim Seiten As List(Of Bitmap) = Drucke(F.PrintDocument1)
        F.PrintDocument1.PrinterSettings.PrintRange = Printing.PrintRange.AllPages
        Dim Ganz As List(Of Bitmap) = Drucke(F.PrintDocument1)
        Seiten(0).Save(IO.Path.Combine(IO.Path.GetTempPath(), "UWin_Fensterseite.png"))
        Assert.Equal(Bild(Ganz(2)), Bild(Seiten(0)))
        F.PrintDocument1.PrinterSettings.PrintRange = Printing.PrintRange.SomePages
        F.PrintDocument1.PrinterSettings.FromPage = 2
        Assert.Equal(Bild(Ganz(1)), Bild(Drucke(F.PrintDocument1)(0)))
    End Sub

    <Fact>
    Public Sub Seitenzahlen_und_Kurzbericht_ab_Seite_drei_folgen_den_Fassaden_und_Fenstern()
        Dim F As Form_Haupt = Demo()
        For i As Integer = 2 To 6
            Fassade_Neu("Fassade " & i)
        Next
        ' Six facades fill one facade page: the first window is on page 3, the overview is the last.
        F.Print_Fassade = 0
        F.Print_Fenster = 0
        iSeiteAbschluss = 0
        Assert.Equal(3, Seitenzahl("Get_Seitenzahl_Fenster"))
        Assert.Equal(Rufe(F, "Max_Page"), Seitenzahl("Get_Seitenzahl_Abschlussseiten", False))
        ' Nine facades take two facade pages, 30 windows one overview page.
        For i As Integer = 7 To 9
            Fassade_Neu("Fassade " & i)
        Next
        Assert.Equal(1 + 2 + 2 * 9 + 1, Rufe(F, "Max_Page"))
        For i As Integer = 1 To 21
            Fenster_Neu(0, "F" & i)
        Next
        Assert.Equal(1 + 2 + 2 * 30 + 1, Rufe(F, "Max_Page"))
        Assert.Equal(2, Rufe(F, "Max_Page_2"))
        ' With 47 windows the short summary's page 3 lists the 47th; printed alone it is the same page.
        For i As Integer = 22 To 38
            Fenster_Neu(0, "F" & i)
        Next
        F.PrintDocument2.PrinterSettings.FromPage = 0
        Dim Ganz As List(Of Bitmap) = Drucke(F.PrintDocument2)
        Assert.Equal(3, Ganz.Count)
        F.PrintDocument2.PrinterSettings.FromPage = 3
        F.PrintDocument2.PrinterSettings.ToPage = 3
        Assert.Equal(Bild(Ganz(2)), Bild(Drucke(F.PrintDocument2)(0)))
        F.PrintDocument2.PrinterSettings.FromPage = 0
    End Sub

    Private Function Seitenzahl(ByVal Name As String, ByVal ParamArray Args() As Object) As Integer
        Return GetType(Modul_Print).GetMethod(Name, Reflection.BindingFlags.Static Or Reflection.BindingFlags.NonPublic).Invoke(Nothing, Args)
    End Function

    Private Function Bild(ByVal B As Bitmap) As String
        Using ms As New IO.MemoryStream
            B.Save(ms, Imaging.ImageFormat.Png)
            Return Convert.ToBase64String(ms.ToArray())
        End Using
    End Function

End Class
