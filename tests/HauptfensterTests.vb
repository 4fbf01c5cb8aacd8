''' <summary>
''' Tests the main form's navigation tree and its edit commands: every node shows its screen, Back
''' and Forward walk the tree, and facade and window commands from menu, toolbar and context menu
''' change Projekt. After each change ImSchritt checks that the tree still mirrors Projekt node for
''' node, with fixed offsets for facades and windows. The window test reuses facade nodes captured
''' at its start, so those nodes must stay valid across the window commands.
''' </summary>
Public Class HauptfensterTests

    ''' <summary>Tree and Projekt in step: facade i at root child i + 3, window j at facade child j + 2.</summary>
    Private Sub ImSchritt(ByVal F As Form_Haupt)
        Dim Wurzel As TreeNode = F.TreeView_Navi.Nodes(0)
        ' The root holds three project nodes ahead of the facades, so two facades give 5 root
        ' children.
        Assert.Equal(Projekt.Fassade.Length + 3, Wurzel.Nodes.Count)
        For i As Integer = 0 To Projekt.Fassade.Length - 1
            Assert.Equal(Projekt.Fassade(i).Bezeichnung, Wurzel.Nodes(i + 3).Text)
            ' Two nodes come ahead of a facade's windows, and every window node has seven screen
            ' children.
            Assert.Equal(Projekt.Fassade(i).Fenster.Length + 2, Wurzel.Nodes(i + 3).Nodes.Count)
            For j As Integer = 0 To Projekt.Fassade(i).Fenster.Length - 1
                Assert.Equal(Projekt.Fassade(i).Fenster(j).Fensterinfo.lfdNr, Wurzel.Nodes(i + 3).Nodes(j + 2).Text)
                Assert.Equal(7, Wurzel.Nodes(i + 3).Nodes(j + 2).Nodes.Count)
            Next
        Next
    End Sub

    <Fact>
    Public Sub Jeder_Knoten_zeigt_seinen_Schirm_und_Zurueck_Vor_gehen_durch_den_Baum()
        Dim F As Form_Haupt = Demo()
        ImSchritt(F)
        ' The array is indexed by each node's Tag; an empty string marks a node for which Zeige is
        ' expected to return Nothing.
        Dim Schirm() As String = {"", "", "UserControl_02_Projektdaten", "UserControl_03_Standort", "UserControl_04_Gebaeudeinfo", "",
                                  "UserControl_05_Fassade", "UserControl_06_Mikroklima", "UserControl_07_Aussenlaermsituation", "",
                                  "UserControl_08_Fensterinfo1", "UserControl_09_Rahmeninfo1", "UserControl_10_Rahmenanteil",
                                  "UserControl_11_Verglasungsinfo1", "", "UserControl_13_Einbauinfo1", "UserControl_14_Rollladenkasten",
                                  "UserControl_15_Austauschfenster"}
        ' Expanding first makes NextVisibleNode visit every node in depth-first order instead of
        ' skipping collapsed children.
        F.TreeView_Navi.ExpandAll()
        Dim TN As TreeNode = F.TreeView_Navi.Nodes(0)
        Dim Anzahl As Integer = 0
        Do Until TN Is Nothing
            Dim UC As Control = Zeige(TN)
            Assert.Equal(Schirm(CInt(TN.Tag)), If(UC Is Nothing, "", UC.GetType().Name))
            Anzahl += 1
            TN = TN.NextVisibleNode
        Loop
        ' Root, three project nodes, the facade with its two children, one window and its seven
        ' screens: 1 + 3 + 3 + 1 + 7 = 15.
        Assert.Equal(1 + 3 + 3 + 1 + 7, Anzahl)

        F.TreeView_Navi.SelectedNode = F.TreeView_Navi.Nodes(0).Nodes(0)
        F.Button_Forward.PerformClick()
        Assert.Same(F.TreeView_Navi.Nodes(0).Nodes(1), F.TreeView_Navi.SelectedNode)
        ' From node 1, two Back clicks reach node 0 and then the root; a third Back on the root
        ' stays there.
        F.Button_Back.PerformClick()
        F.Button_Back.PerformClick()
        Assert.Same(F.TreeView_Navi.Nodes(0), F.TreeView_Navi.SelectedNode)
        F.Button_Back.PerformClick()
        Assert.Same(F.TreeView_Navi.Nodes(0), F.TreeView_Navi.SelectedNode)
    End Sub

    <Fact>
    Public Sub Fassade_neu_duplizieren_loeschen_aus_Menue_Toolbar_und_Kontextmenue()
        Dim F As Form_Haupt = Demo()
        Fenster_Neu(0, "Bad")
        ' The first window is renamed and the tree rebuilt so that the node texts match Projekt
        ' before anything is copied.
        Projekt.Fassade(0).Fenster(0).Fensterinfo.lfdNr = "Wohnzimmer"
        F.Create_TreeView()
        Zeige(F.TreeView_Navi.Nodes(0).Nodes(3))
        ' The new facade is appended as Fassade(1) with the name neue Fassade.
        F.Untermenue_Bearbeiten_NeueFassade.PerformClick()
        Assert.Equal("neue Fassade", Projekt.Fassade(1).Bezeichnung)
        ImSchritt(F)

        ' The copied facade is not the last one.
        Zeige(F.TreeView_Navi.Nodes(0).Nodes(3))
        ' The copy gets Kopie - before its name, lands at index 2 and carries both windows, which
        ' is checked through the second one.
        F.TSB_Fassade_duplizieren.PerformClick()
        Assert.Equal("Kopie - West Fassade", Projekt.Fassade(2).Bezeichnung)
        Assert.Equal("Bad", Projekt.Fassade(2).Fenster(1).Fensterinfo.lfdNr)
        ImSchritt(F)

        ' Showing a child screen of node 4 makes the context-menu delete act on the new facade,
        ' which leaves the copy at index 1.
        Zeige(F.TreeView_Navi.Nodes(0).Nodes(4).Nodes(0))
        F.TSMI_Fassade_Loeschen.PerformClick()
        Assert.Equal(2, Projekt.Fassade.Length)
        Assert.Equal("Kopie - West Fassade", Projekt.Fassade(1).Bezeichnung)
        ImSchritt(F)
    End Sub

    <Fact>
    Public Sub Fenster_neu_kopieren_ausschneiden_einfuegen_duplizieren_loeschen()
        Dim F As Form_Haupt = Demo()
        Fassade_Neu("Nord Fassade")
        Dim Fassade0 As TreeNode = F.TreeView_Navi.Nodes(0).Nodes(3)
        Dim Fassade1 As TreeNode = F.TreeView_Navi.Nodes(0).Nodes(4)

        Zeige(F.TreeView_Navi.Nodes(0))
        ' At the root no facade is selected, so adding a window is disabled.
        Assert.False(F.TSB_Fenster_neu.Enabled)
        Zeige(Fassade0.Nodes(2).Nodes(0))
        Assert.True(F.TSB_Fenster_loeschen.Enabled And F.TSMI_Fenster_Kopieren.Enabled)
        ' Window commands act on the facade of the selected node, which here is a window screen of
        ' facade 0.
        F.Untermenue_Bearbeiten_NeuesFenster.PerformClick()
        Assert.Equal(2, Projekt.Fassade(0).Fenster.Length)

        Zeige(Fassade0.Nodes(3).Nodes(0))
        ' Copy leaves the source in place, and pasting on the second facade node adds the window
        ' to Fassade(1).
        F.TSB_Fenster_kopieren.PerformClick()
        Zeige(Fassade1)
        F.TSMI_Fenster_Einfügen.PerformClick()
        Assert.Equal(2, Projekt.Fassade(1).Fenster.Length)
        Assert.Equal(2, Projekt.Fassade(0).Fenster.Length)
        ImSchritt(F)

        Zeige(Fassade0.Nodes(2))
        ' Cut from facade 0's first window node and paste onto facade 1's first window node; the
        ' pasted window is appended at index 2.
        F.Untermenue_Bearbeiten_FensterAusschneiden.PerformClick()
        Zeige(Fassade1.Nodes(2))
        F.TSB_Fenster_einfuegen.PerformClick()
        Assert.Equal(1, Projekt.Fassade(0).Fenster.Length)
        Assert.Equal(3, Projekt.Fassade(1).Fenster.Length)
        Assert.Equal("X. Bestandsfenster", Projekt.Fassade(1).Fenster(2).Fensterinfo.lfdNr)
        ImSchritt(F)

        Zeige(Fassade1.Nodes(2))
        ' Duplicate appends a Kopie - copy at index 3; deleting the node at child 3, which is
        ' window index 1, brings the count back to three.
        F.TSMI_Fenster_Duplizieren.PerformClick()
        Assert.Equal("Kopie - X. Bestandsfenster", Projekt.Fassade(1).Fenster(3).Fensterinfo.lfdNr)
        Zeige(Fassade1.Nodes(3))
        F.FensterLöschenToolStripMenuItem.PerformClick()
        Assert.Equal(3, Projekt.Fassade(1).Fenster.Length)
        ImSchritt(F)
    End Sub

End Class
