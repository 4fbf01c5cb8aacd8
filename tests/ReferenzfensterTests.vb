''' <summary>
''' Tests the reference window list: importing rows from a workbook, reporting a workbook without
''' the expected sheet, editing in the reference dialog, saving at program close, and applying an
''' imported entry to all replacement windows. The tests read the list with Referenz_einlesen before
''' changing it, and several of them expect the stored list to be the single entry Grundeinstellung.
''' The close test trims the list back to that entry and saves it, so later tests find it again.
''' </summary>
Public Class ReferenzfensterTests

    Private Function Datei(ByVal Name As String) As String
        ' The test workbooks sit in a data folder beside the executable.
        Return IO.Path.Combine(exeDir, "data", Name)
    End Function

    <Fact>
    Public Sub Import_haengt_gueltige_Zeilen_an_und_meldet_die_anderen()
        Haupt()
        Referenz_einlesen()
        Dim n As Integer = REFERENZ_Fenster.Length
        ' The import returns a message text that reports the rows it rejected or adjusted.
        Dim Meldung As String = Referenzfenster_XLS_einlesen(Datei("Referenzfenster_Import.xlsx"))
        ' Three rows are appended after the existing n entries, so the checks read the imported
        ' rows at n + 1 and n + 2.
        Assert.Equal(n + 3, REFERENZ_Fenster.Length)
        Assert.Equal("Kunststofffenster 2005", REFERENZ_Fenster(n + 1).Bezeichnung)
        Assert.Equal(1.1F, REFERENZ_Fenster(n + 1).V_Ug)
        Assert.Equal(5.9F, REFERENZ_Fenster(n + 2).R_Uf)
        ' Each reported row starts with its name, followed by the reason.
        Assert.Contains("Stahlfenster: Der Rahmenwerkstoff konnte keiner Vorgabe zugeordnet werden.", Meldung)
        Assert.Contains("Alufenster Uf zu hoch: Der U-Wert des Rahmenprofils wurde auf den maximalen Wert", Meldung)
    End Sub

    <Fact>
    Public Sub Mappe_ohne_Blatt_Referenzfenster_wird_gemeldet()
        Haupt()
        Referenz_einlesen()
        Dim Gemeldet As Boolean = False
        ' The handler closes the box titled Fehlermeldung and records that it appeared; a workbook
        ' lacking the sheet must raise it.
        BeiDialog(Of Form)(Sub(M)
                               Gemeldet = True
                               M.Close()
                           End Sub, "Fehlermeldung")
        ' A missing sheet and an empty sheet both return an empty message and add nothing, so the
        ' list keeps its one stored entry.
        Assert.Equal("", Referenzfenster_XLS_einlesen(Datei("Ohne_Referenzfenster.xlsx")))
        Assert.True(Gemeldet)
        Assert.Equal(1, REFERENZ_Fenster.Length)
        Assert.Equal("", Referenzfenster_XLS_einlesen(Datei("Leeres_Blatt_Referenzfenster.xlsx")))
        Assert.Equal(1, REFERENZ_Fenster.Length)
    End Sub

    <Fact>
    Public Sub Loeschen_des_bearbeiteten_Eintrags_beendet_die_Bearbeitung()
        Haupt()
        Referenz_einlesen()
        Using D As New Dialog_ReferenzFenster
            D.Show()
            ' Neu followed by Speichern adds Ref 1, which is then selected, opened for editing and
            ' deleted; OK must still work and leave only the original entry.
            D.Button_Neu.PerformClick()
            D.Button_Speichern.PerformClick()
            D.ListView_Fenstertyp.FindItemWithText("Ref 1").Selected = True
            D.Button_Bearbeiten.PerformClick()
            D.Button_Loeschen.PerformClick()
            D.OK_Button.PerformClick()
        End Using
        Assert.Equal(1, REFERENZ_Fenster.Length)
        Assert.Equal("Grundeinstellung", REFERENZ_Fenster(0).Bezeichnung)
    End Sub

    <Fact>
    Public Sub Neues_Referenzfenster_steht_nach_Programmende_in_Ref_DEF()
        Dim F As Form_Haupt = Haupt()
        Referenz_einlesen()
        BeiDialog(Of Dialog_ReferenzFenster)(Sub(D)
                                                 D.Button_Neu.PerformClick()
                                                 D.OK_Button.PerformClick()
                                             End Sub)
        F.ReferenzwerteToolStripMenuItem.PerformClick()
        Assert.Equal("Ref 1", REFERENZ_Fenster(1).Bezeichnung)
        ' The close handler is invoked directly; it writes the reference list, which
        ' Referenz_einlesen then reads back.
        Rufe(F, "Form_Haupt_FormClosed", F, New FormClosedEventArgs(CloseReason.UserClosing))
        Referenz_einlesen()
        Assert.Equal(2, REFERENZ_Fenster.Length)
        Assert.Equal("Ref 1", REFERENZ_Fenster(1).Bezeichnung)
        ' The list is trimmed back to its first entry and saved, so the stored list again holds
        ' only Grundeinstellung.
        ReDim Preserve REFERENZ_Fenster(0)
        Referenz_speichern()
    End Sub

    <Fact>
    Public Sub Importiertes_Referenzfenster_fuer_alle_ersetzt_die_Austauschergebnisse()
        Dim F As Form_Haupt = Demo()
        Referenz_einlesen()
        Referenzfenster_XLS_einlesen(Datei("Referenzfenster_Import.xlsx"))
        Zeige(F.TreeView_Navi.Nodes(0).Nodes(3).Nodes(2).Nodes(6))
        Dim Uw_Aus As String = F.Label_Erg_Uw_Aus.Text
        BeiDialog(Of Dialog_AustauschRefFenster)(Sub(D)
                                                     D.RB_RefFenster.Checked = True
                                                     D.CB_ReferenzTyp.Text = "Holzfenster 1995"
                                                     ' OK raises a box titled Meldung, which Ja answers;
                                                     ' it is arranged inside the outer handler, just
                                                     ' before the click that raises it.
                                                     BeiDialog(Of Form)(AddressOf Ja, "Meldung")
                                                     D.OK_Button.PerformClick()
                                                 End Sub)
        F.ReferenzfensterWählenToolStripMenuItem.PerformClick()
        ' The chosen entry is copied into the first window's replacement with its imported Ug of
        ' 1.3, and the shown replacement Uw must change.
        Assert.Equal("Holzfenster 1995", Projekt.Fassade(0).Fenster(0).Austauschfenster.Referenzfenster.Bezeichnung)
        Assert.Equal(1.3F, Projekt.Fassade(0).Fenster(0).Austauschfenster.Referenzfenster.V_Ug)
        Assert.NotEqual(Uw_Aus, F.Label_Erg_Uw_Aus.Text)
    End Sub

End Class
