''' <summary>Facade screens, shown on the second facade: what is changed is in Projekt.Fassade(1) after leaving the node.</summary>
Public Class FassadenSchirmeTests

    ''' <summary>
    ''' Adds a second facade named Nord Fassade, facing 0 with its first window also at 0 and wind
    ''' exposure 1, so that each test can check that edits reach Fassade(1) and leave Fassade(0)
    ''' alone.
    ''' </summary>
    Private Function Zweite_Fassade() As Form_Haupt
        Dim F As Form_Haupt = Demo()
        Fassade_Neu("Nord Fassade")
        Projekt.Fassade(1).Himmelsrichtung = 0
        Projekt.Fassade(1).Fenster(0).Fensterinfo.Himmelsrichtung = 0
        Projekt.Fassade(1).Windexposition = 1
        Return F
    End Function

    <Fact>
    Public Sub Fassade_benennt_den_Knoten_und_dreht_ihre_Fenster()
        Dim F As Form_Haupt = Zweite_Fassade()
        ' Solar gains are switched on so that turning the facade can change qe; the NotEqual check
        ' on Label_Erg_Qe relies on it.
        F.RB_mitSolargewinne.Checked = True
        ' When the orientation does not deviate, the window follows its facade, which is what the
        ' later check for 180 needs.
        Projekt.Fassade(1).Fenster(0).Fensterinfo.OrientierungAbweichend = False
        ' Root children 0 to 2 are the project screens and facade i sits at child i + 3, so node 4
        ' is the second facade.
        Dim UC As UserControl_05_Fassade = Zeige(F.TreeView_Navi.Nodes(0).Nodes(4))
        Assert.Equal("Nord Fassade", UC.TB_Bezeichnung.Text)
        Assert.Equal("Nord", UC.CB_Himmelsrichtung.Text)
        Dim qe As String = F.Label_Erg_Qe.Text
        UC.TB_Bezeichnung.Text = "Süd Fassade"
        ' Süd is stored as 180, just as Nord is stored as 0 in the helper.
        UC.CB_Himmelsrichtung.Text = "Süd"
        ' Showing the first project node leaves the facade screen; the edits are expected in
        ' Projekt and in the node text only after this.
        Zeige(F.TreeView_Navi.Nodes(0).Nodes(0))
        Assert.Equal("Süd Fassade", F.TreeView_Navi.Nodes(0).Nodes(4).Text)
        Assert.Equal(180.0F, Projekt.Fassade(1).Fenster(0).Fensterinfo.Himmelsrichtung)
        Assert.Equal("West Fassade", Projekt.Fassade(0).Bezeichnung)
        Assert.NotEqual(qe, F.Label_Erg_Qe.Text)
    End Sub

    <Fact>
    Public Sub Mikroklima_zeigt_und_speichert_die_Fassade_und_Standardwerte_setzen_zurueck()
        Dim F As Form_Haupt = Zweite_Fassade()
        ' Child 0 of the facade node is its microclimate screen, and its combo must show the
        ' exposure set in the helper.
        Dim UC As UserControl_06_Mikroklima = Zeige(F.TreeView_Navi.Nodes(0).Nodes(4).Nodes(0))
        Assert.Equal(Get_str_Windexposition(1), UC.CB_Windexposition.Text)
        UC.CB_Strahlungsaustausch.Text = Get_str_Strahlungsaustausch(3)
        Zeige(F.TreeView_Navi.Nodes(0).Nodes(0))
        Assert.Equal(CByte(3), Projekt.Fassade(1).Strahlungsaustausch)
        ' The first facade keeps the default radiation exchange, so the edit reached only
        ' Fassade(1).
        Assert.Equal(DEFAULT_Projekt.Fassade.Strahlungsaustausch, Projekt.Fassade(0).Strahlungsaustausch)
        ' The screen is shown again so Button_Standard acts on the second facade; the click alone
        ' must reset Windexposition, without leaving the node.
        UC = Zeige(F.TreeView_Navi.Nodes(0).Nodes(4).Nodes(0))
        UC.Button_Standard.PerformClick()
        Assert.Equal(DEFAULT_Projekt.Fassade.Windexposition, Projekt.Fassade(1).Windexposition)
    End Sub

    <Fact>
    Public Sub Aussenlaerm_schaltet_die_Eingaben_der_gewaehlten_Art_frei()
        Dim F As Form_Haupt = Zweite_Fassade()
        Dim UC As UserControl_07_Aussenlaermsituation = Zeige(F.TreeView_Navi.Nodes(0).Nodes(4).Nodes(1))
        ' The starting choice is no noise, with the insulation input disabled.
        Assert.True(UC.RB_keinAussenlaerm.Checked)
        Assert.False(UC.NUD_Schalldaemmung.Enabled)
        ' Choosing the insulation kind enables only its own input; the level input stays off.
        UC.RB_Schalldaemmung.Checked = True
        Assert.True(UC.NUD_Schalldaemmung.Enabled)
        Assert.False(UC.NUD_Beurteilungspegel.Enabled)
        UC.NUD_Schalldaemmung.Value = 35
        Zeige(F.TreeView_Navi.Nodes(0).Nodes(0))
        ' The stored byte is cast to the enum for the comparison; the first facade must still hold
        ' keinAussenlaerm.
        Assert.Equal(enuAussenlaermsituation.Schalldaemmung_erechnet, CType(Projekt.Fassade(1).Aussenlaermsituation, enuAussenlaermsituation))
        Assert.Equal(35, Projekt.Fassade(1).Schalldaemmung)
        Assert.Equal(CByte(keinAussenlaerm), Projekt.Fassade(0).Aussenlaermsituation)
    End Sub

End Class
