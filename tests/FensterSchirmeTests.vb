''' <summary>Window screens, shown for the second window: changes reach Projekt and the results.</summary>
Public Class FensterSchirmeTests

    <Fact>
    Public Sub Fensterinfo_benennt_den_Knoten_und_Anzahl_aendert_Uw()
        Dim F As Form_Haupt = Demo()
        Fenster_Neu(0, "Bad")
        Projekt.Fassade(0).Fenster(1).Rahmeninfo.Rahmenmaterial = 2
        Projekt.Fassade(0).Fenster(1).Rahmeninfo.RahmenmaterialArt = 1
        ' Under the first facade node (index 3, after the three project nodes) the first window is
        ' child 2 and the second is child 3; a window's child 0 is its Fensterinfo screen and
        ' child 1 its Rahmeninfo screen.
        Dim UC As UserControl_08_Fensterinfo1 = Zeige(F.TreeView_Navi.Nodes(0).Nodes(3).Nodes(3).Nodes(0))
        Assert.Equal("Bad", UC.TB_lfdNr.Text)
        Assert.False(UC.ChB_Baujahr.Checked)
        ' With ChB_Baujahr unchecked the window shows the year class of the building, not a year
        ' of its own.
        Assert.Equal(Get_Str_Baujahr(Get_Baualtersklasse(Projekt.GebaeudeInfo.Baujahr)), UC.CB_Baujahr.Text)
        ' Captured before any edit, so the later inequality shows that the edits led to a
        ' recalculation.
        Dim Uw As String = F.Label_Erg_Uw.Text
        UC.TB_lfdNr.Text = "Küche"
        UC.NUD_Anzahl.Value = 5
        UC.ChB_oben.Checked = True
        ' Selecting another node saves the screen, so Projekt and the node text are checked only
        ' after this.
        Zeige(F.TreeView_Navi.Nodes(0).Nodes(0))
        Assert.Equal("Küche", F.TreeView_Navi.Nodes(0).Nodes(3).Nodes(3).Text)
        Assert.Equal(5, Projekt.Fassade(0).Fenster(1).Fensterinfo.Anzahl)
        Assert.True(Projekt.Fassade(0).Fenster(1).Fensterinfo.Verschattung_Oben)
        ' The first window keeps its count, so the edits went only to the window whose screen was
        ' shown.
        Assert.Equal(1, Projekt.Fassade(0).Fenster(0).Fensterinfo.Anzahl)
        Assert.NotEqual(Uw, F.Label_Erg_Uw.Text)
    End Sub

    <Fact>
    Public Sub Rahmeninfo_zeigt_nur_die_Liste_des_Materials_und_aendert_Uw()
        Dim F As Form_Haupt = Demo()
        Fenster_Neu(0, "Bad")
        Dim UC As UserControl_09_Rahmeninfo1 = Zeige(F.TreeView_Navi.Nodes(0).Nodes(3).Nodes(3).Nodes(1))
        Assert.True(UC.CB_Holz.Visible)
        Assert.False(UC.CB_AluStahl.Visible)
        Dim Uw As String = F.Label_Erg_Uw.Text
        ' The visible list changes as soon as the material text changes, before any save.
        UC.CB_Rahmenmaterial.Text = Get_Str_Rahmenmaterial(2)
        Assert.True(UC.CB_AluStahl.Visible)
        Assert.False(UC.CB_Holz.Visible)
        Zeige(F.TreeView_Navi.Nodes(0).Nodes(0))
        Assert.Equal(CByte(2), Projekt.Fassade(0).Fenster(1).Rahmeninfo.Rahmenmaterial)
        Assert.NotEqual(0.0F, Get_Uf(0, 1, False))
        ' The first window keeps material 1 while the shown window takes material 2.
        Assert.Equal(CByte(1), Projekt.Fassade(0).Fenster(0).Rahmeninfo.Rahmenmaterial)
        Assert.NotEqual(Uw, F.Label_Erg_Uw.Text)
    End Sub

    <Fact>
    Public Sub Verglasung_speichert_auch_bei_leerem_Messwert()
        Dim F As Form_Haupt = Demo()
        Dim UC As UserControl_11_Verglasungsinfo1 = Zeige(F.TreeView_Navi.Nodes(0).Nodes(3).Nodes(2).Nodes(3))
        UC.ChB_Messwert_Ug.Checked = True
        ' An empty measured value must not block the save: the coating chosen afterwards and the
        ' Messwert flag still reach Projekt without a node change.
        UC.TB_UgWert_Messwert.Text = ""
        UC.RB_LowE.Checked = True
        Assert.Equal(LowE, Projekt.Fassade(0).Fenster(0).Verglasungsinfo1.Beschichtung)
        Assert.True(Projekt.Fassade(0).Fenster(0).Verglasungsinfo1.Messwert)
    End Sub

    <Fact>
    Public Sub Ungedaemmter_Aufsatzkasten_hebt_qe()
        Demo()
        ' With box type 4, only the box's U-value differs between the two qe calls, so an
        ' uninsulated box must give the higher value.
        Projekt.Fassade(0).Fenster(0).Rollladen.Rollladenkasten = 4
        Projekt.Fassade(0).Fenster(0).Rollladen.UWert_AufsatzRK = superGedaemmt
        Dim qe As Single = Get_qe(False)
        Projekt.Fassade(0).Fenster(0).Rollladen.UWert_AufsatzRK = unGedaemmt
        Assert.True(Get_qe(False) > qe)
    End Sub

End Class
