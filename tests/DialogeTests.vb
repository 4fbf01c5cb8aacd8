''' <summary>
''' Drives three dialogs from the main form's menus and from a screen button, then checks what each
''' dialog showed or handed back. Each modal dialog is answered by a handler passed to BeiDialog,
''' and that handler is always arranged before the click that opens the dialog. The results test
''' reads the dialog's list only after the menu click and closes the dialog itself at the end.
''' </summary>
Public Class DialogeTests

    <Fact>
    Public Sub Info_zeigt_Programm_und_DEMO_und_hat_sein_Logo_fuer_den_Druck()
        Dim F As Form_Haupt = Demo()
        Assert.NotNull(UWin_20130304_DEMO.My.MyProject.Forms.Dialog_Info.Panel_Logo.BackgroundImage)
        Dim Gezeigt As String = ""
        ' The handler records the program and version labels joined by a space, then presses OK so
        ' the modal call can return.
        BeiDialog(Of Dialog_Info)(Sub(D)
                                      Gezeigt = D.Label_Programm.Text & " " & D.Label_Version.Text
                                      D.OK_Button.PerformClick()
                                  End Sub)
        F.InfoToolStripMenuItem.PerformClick()
        Assert.Equal("UWin DEMO-Version", Gezeigt)
    End Sub

    <Fact>
    Public Sub Ergebnisse_zeigen_jedes_Fenster_des_Projekts_wie_es_gerade_ist()
        Dim F As Form_Haupt = Demo()
        Fenster_Neu(0, "Bad")
        ' The second window gets a different frame material so its Uw differs from the first
        ' window's; the NotEqual check on the two rows depends on this.
        Projekt.Fassade(0).Fenster(1).Rahmeninfo.Rahmenmaterial = 2
        ' Taken from My.Forms before the click; its list is read after the menu opens it, and it
        ' is closed explicitly at the end.
        Dim D As Dialog_Ergebnisse = UWin_20130304_DEMO.My.MyProject.Forms.Dialog_Ergebnisse
        F.ErgebnisseToolStripMenuItem.PerformClick()
        Assert.Equal(2, D.LV_Ergebnisse.Items.Count)
        ' Columns 2 and 3 hold Get_Uw with False and True, each formatted to two decimals, so a
        ' value of 1.4 shows as 1.40.
        With D.LV_Ergebnisse.Items(1).SubItems
            Assert.Equal("Bad", .Item(1).Text)
            Assert.Equal(Format(Get_Uw(0, 1, False), "0.00"), .Item(2).Text)
            Assert.Equal(Format(Get_Uw(0, 1, True), "0.00"), .Item(3).Text)
        End With
        Assert.NotEqual(D.LV_Ergebnisse.Items(0).SubItems(2).Text, D.LV_Ergebnisse.Items(1).SubItems(2).Text)
        D.Close()
    End Sub

    <Fact>
    Public Sub Fenstertyp_aus_dem_Auswahldialog_kommt_ins_Austauschfenster()
        Dim F As Form_Haupt = Demo()
        Dim UC As UserControl_15_Austauschfenster = Zeige(F.TreeView_Navi.Nodes(0).Nodes(3).Nodes(2).Nodes(6))
        ' The type chooser is opened with the new-type option selected.
        UC.RB_neuerFenstertyp.Checked = True
        BeiDialog(Of Dialog_Fenstertyp_Auswahl)(Sub(D)
                                                    ' PB_Click is invoked by name through Rufe with PB_7
                                                    ' as sender, which is where the expected value 7
                                                    ' comes from.
                                                    Rufe(D, "PB_Click", D.PB_7, EventArgs.Empty)
                                                    D.OK_Button.PerformClick()
                                                End Sub)
        UC.Button_Fenstertyp_Auswahl.PerformClick()
        Assert.Equal(7D, UC.NUD_Fenstertyp.Value)
    End Sub

End Class
