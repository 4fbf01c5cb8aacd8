''' <summary>
''' Checks that the project data and building screens write their fields into Projekt once another
''' node is selected, and that building changes reach the result labels and the construction year of
''' the windows.
''' </summary>
Public Class ProjektSchirmeTests

    <Fact>
    Public Sub Projektdaten_stehen_im_Projekt_wenn_der_Standort_oeffnet()
        Dim F As Form_Haupt = Demo()
        Dim UC As UserControl_02_Projektdaten = Zeige(F.TreeView_Navi.Nodes(0).Nodes(0))
        UC.CB_Obj_Anrede.Text = Get_Str_Anrede(Frau)
        UC.CB_AG_Titel.Text = Get_Str_Titel(ProfDr)
        UC.TB_Obj_Strasse.Text = "Lindenallee"
        UC.TB_AG_Auftraggeber.Text = "Muster GmbH"
        UC.TB_FeC_Email.Text = "berater@example.org"
        ' Opening the site screen saves the project data screen; the asserts read Projekt, not the
        ' controls.
        Zeige(F.TreeView_Navi.Nodes(0).Nodes(1))
        Assert.Equal(Frau, Projekt.Objekt.Anrede)
        Assert.Equal(ProfDr, Projekt.Auftraggeber.Titel)
        Assert.Equal("Lindenallee", Projekt.Objekt.Strasse)
        Assert.Equal("Muster GmbH", Projekt.Auftraggeber.Auftraggeber)
        Assert.Equal("berater@example.org", Projekt.FensterChecker.EMail)
    End Sub

    <Fact>
    Public Sub Gebaeudeinfo_aendert_CO2_und_qe_und_das_Baujahr_der_Fenster()
        Dim F As Form_Haupt = Demo()
        Fenster_Neu(0, "Bad")
        ' This window has its own year, so the building change below must leave it at vor1978.
        Projekt.Fassade(0).Fenster(1).Fensterinfo.BaujahrAbweichend = True
        Projekt.Fassade(0).Fenster(1).Fensterinfo.Baujahr = vor1978
        Dim UC As UserControl_04_Gebaeudeinfo = Zeige(F.TreeView_Navi.Nodes(0).Nodes(2))
        Assert.Equal(Get_Str_Heizsystem(DEFAULT_Projekt.GebaeudeInfo.Heizsystem), UC.CB_Heizsystem.Text)
        ' Both labels are captured before the edits so that the inequalities below prove a
        ' recalculation.
        Dim CO2 As String = F.Label_Erg_CO2.Text, qe As String = F.Label_Erg_Qe.Text
        UC.CB_Heizsystem.Text = Get_Str_Heizsystem(2)
        UC.CB_Gebaeudenutzung.Text = Get_Str_GebNutzung(5)
        ' 1995 falls into class j1989bis1998, which the first window, having no year of its own,
        ' takes over on save.
        UC.NUD_Gebaeude_Baujahr.Value = 1995
        Zeige(F.TreeView_Navi.Nodes(0).Nodes(0))
        Assert.Equal(CByte(2), Projekt.GebaeudeInfo.Heizsystem)
        Assert.NotEqual(CO2, F.Label_Erg_CO2.Text)
        Assert.NotEqual(qe, F.Label_Erg_Qe.Text)
        Assert.Equal(CByte(j1989bis1998), Projekt.Fassade(0).Fenster(0).Fensterinfo.Baujahr)
        Assert.Equal(vor1978, Projekt.Fassade(0).Fenster(1).Fensterinfo.Baujahr)
        ' Single stoves give no CO2 value, so there is no difference either.
        UC = Zeige(F.TreeView_Navi.Nodes(0).Nodes(2))
        ' The screen is fetched again because selecting node 0 replaced it.
        UC.CB_Heizsystem.Text = Get_Str_Heizsystem(Einzelfeuerstaetten)
        Zeige(F.TreeView_Navi.Nodes(0).Nodes(0))
        Assert.Equal("-", F.Label_Erg_CO2.Text)
        Assert.Equal("-", F.Label_Erg_CO2_Dif.Text)
    End Sub

End Class
