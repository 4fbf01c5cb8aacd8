''' <summary>Datei menu (disabled in the DEMO build): the code behind it, run through its handlers.</summary>
Public Class ProjektdateienTests

    ''' <summary>
    ''' Scratch folder under the temp path, shared by all tests in this class.
    ''' </summary>
    Private ReadOnly Ordner As String = IO.Path.Combine(IO.Path.GetTempPath(), "UWinTests")

    ''' <summary>
    ''' Joins all six result labels with | so that a whole result state compares as one string.
    ''' </summary>
    Private Function Ergebnisse(ByVal F As Form_Haupt) As String
        Return F.Label_Erg_Uw.Text & "|" & F.Label_Erg_Aw.Text & "|" & F.Label_Erg_Qe.Text & "|" & F.Label_Erg_CO2.Text & "|" & F.Label_Erg_Uw_Aus.Text & "|" & F.Label_Erg_CO2_Aus.Text
    End Function

    ''' <summary>
    ''' Writes a node collection recursively as Text(children); two leaves A and B give A()B(), so
    ''' the tree's shape and names compare as one string.
    ''' </summary>
    Private Function Baum(ByVal TN As TreeNodeCollection) As String
        Dim s As String = ""
        For Each N As TreeNode In TN
            s &= N.Text & "(" & Baum(N.Nodes) & ")"
        Next
        Return s
    End Function

    <Fact>
    Public Sub Gespeichertes_Projekt_kommt_ueber_den_Oeffnen_Dialog_gleich_zurueck()
        Dim F As Form_Haupt = Zwei_Fassaden_drei_Fenster()
        IO.Directory.CreateDirectory(Ordner)
        Projekt.Auftraggeber.Auftraggeber = "Muster GmbH"
        Projekt.Standort.strTRY = "7 - Kassel"
        Projekt.GebaeudeInfo.Heizsystem = 8
        Projekt.Fassade(1).Himmelsrichtung = 0
        Projekt.Fassade(0).Fenster(1).Rahmeninfo.Rahmenmaterial = 2
        Projekt.Fassade(0).Fenster(1).Fensterinfo.Anzahl = 4
        ' The solar-gain option is set before saving, and the load must restore it after it has
        ' been switched off.
        F.RB_mitSolargewinne.Checked = True
        stProjekt_Pfad = Ordner
        stProjekt_Name = "Haus"
        ' With False, the name and folder set above are used, and Haus.UWin is written there.
        Projekt_speichern(False, "")
        ' Results and tree are captured after a recalculation so they reflect the saved state.
        F.Update_Calc()
        Dim Vorher As String = Ergebnisse(F), BaumVorher As String = Baum(F.TreeView_Navi.Nodes(0).Nodes)
        ' The raw file text is kept to compare with a second save made after loading.
        Dim Datei1 As String = IO.File.ReadAllText(IO.Path.Combine(Ordner, "Haus.UWin"))

        ' The project is cleared and solar gains are turned off so the load has to restore
        ' everything.
        LoescheDatenProjekt()
        F.RB_ohneSolargewinne.Checked = True
        ' Mono's file dialog hands over a '/'-separated path.
        F.OFD_Projekt.FileName = Ordner & "/Haus.UWin"
        ' The FileOk handler is invoked by name with a fresh CancelEventArgs, so the dialog itself
        ' is never shown.
        Rufe(F, "OFD_Projekt_FileOk", F.OFD_Projekt, New ComponentModel.CancelEventArgs())
        F.Update_Calc()

        Assert.Equal("Haus", stProjekt_Name)
        Assert.Equal("Uwin - Haus", F.Text)
        Assert.True(F.RB_mitSolargewinne.Checked)
        Assert.Equal(BaumVorher, Baum(F.TreeView_Navi.Nodes(0).Nodes))
        Assert.Equal(Vorher, Ergebnisse(F))
        ' Saving with True to an explicit path; identical text means nothing was lost or changed
        ' in the round trip.
        Projekt_speichern(True, IO.Path.Combine(Ordner, "Haus2.xml"))
        Assert.Equal(Datei1, IO.File.ReadAllText(IO.Path.Combine(Ordner, "Haus2.xml")))
    End Sub

    <Fact>
    Public Sub Neues_Projekt_und_Speichern_unter_nehmen_Name_und_Ordner_aus_dem_Dialog()
        Dim F As Form_Haupt = Demo()
        bStatus_Projekt = False
        BeiDialog(Of Form_Projekt_einrichten)(Sub(D)
                                                   ' As the asserts show, the .UWin extension typed in
                                                   ' the name is stripped and the folder's trailing
                                                   ' backslash is dropped.
                                                   D.TB_Projektname.Text = "Neubau.UWin"
                                                   D.TB_Projektverzeichnis.Text = Ordner & "\neu\"
                                                   D.OK_Button.PerformClick()
                                               End Sub)
        Projekt_neu()
        Assert.Equal("Neubau", stProjekt_Name)
        Assert.Equal(Ordner & "\neu", stProjekt_Pfad)
        Assert.True(IO.File.Exists(IO.Path.Combine(Ordner, "neu", "Neubau.UWin")))
        Assert.Equal("Neubau", F.TreeView_Navi.Nodes(0).Text)

        BeiDialog(Of Form_Projekt_einrichten)(Sub(D)
                                                   ' The dialog opens with the folder from the previous
                                                   ' step, with the trailing backslash back in place.
                                                   Assert.Equal(Ordner & "\neu\", D.TB_Projektverzeichnis.Text)
                                                   D.TB_Projektname.Text = "Kopie"
                                                   D.OK_Button.PerformClick()
                                               End Sub)
        ' Called by name with no sender; Kopie is saved in the same folder and shown in the title.
        Rufe(F, "Untermenue_Projekt_speichern_unter_Click", Nothing, EventArgs.Empty)
        Assert.True(IO.File.Exists(IO.Path.Combine(Ordner, "neu", "Kopie.UWin")))
        Assert.Equal("Uwin - Kopie", F.Text)
    End Sub

    <Fact>
    Public Sub Abbrechen_laesst_Name_und_Ordner_stehen()
        stProjekt_Name = "Alt"
        stProjekt_Pfad = Ordner
        BeiDialog(Of Form_Projekt_einrichten)(Sub(D)
                                                   D.TB_Projektname.Text = "Neu"
                                                   D.Cancel_Button.PerformClick()
                                               End Sub)
        ' A fresh dialog is shown directly: Cancel must return Cancel and leave the stored name
        ' and folder as they were.
        Assert.Equal(DialogResult.Cancel, New Form_Projekt_einrichten().ShowDialog())
        Assert.Equal("Alt", stProjekt_Name)
        Assert.Equal(Ordner, stProjekt_Pfad)
    End Sub

    <Fact>
    Public Sub Schliessen_leert_Baum_und_Ergebnisse_und_Datei_bleibt_gesperrt()
        Dim F As Form_Haupt = Demo()
        ' Closing the project empties the tree and the result labels, and the loop checks that
        ' none of the file commands is enabled.
        LoescheDatenProjekt()
        F.Update_Calc()
        Assert.Equal(0, F.TreeView_Navi.Nodes.Count)
        Assert.Equal("", F.Label_Erg_Uw.Text)
        For Each Item As ToolStripItem In {F.Untermenue_Projekt_Neu, F.Untermenue_Projekt_Laden, F.Untermenue_Projekt_Projekt_schliessen,
                                           F.Untermenue_Projekt_Speichern, F.Untermenue_Projekt_speichern_unter, F.Untermenue_Projekt_XmlDateiErzeugen,
                                           F.TSB_Projekt_neu, F.TSB_Projekt_laden, F.TSB_Projekt_speichern}
            Assert.False(Item.Enabled, Item.Name)
        Next
    End Sub

End Class
