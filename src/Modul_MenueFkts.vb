' Menu actions for the project file, facades and windows, plus printing, all working on shared
' module state. That state is the open-project flag, name and path, the Projekt.Fassade array with
' its Fenster arrays, and a one-window clipboard (Copy_Fenster with iCut_Fassade / iCut_Fenster).
' Each structural change grows or shrinks an array by one and then updates
' form_Haupt.TreeView_Navi. Facade nodes sit at child index iFas + 3 under the root, and window
' nodes at child index iFen + 2 under their facade node. Actions that read the selected item call
' form_Haupt.Save_Var first so pending form edits reach Projekt.
Imports System.IO
Module Modul_MenueFkts

    '**************************************************
    ' Nutzen im Dateimenue
    '**************************************************

    Public Sub Projekt_neu()

        ' Yes saves then clears, No clears without saving, and Cancel leaves the open project
        ' untouched and skips the new-project dialog.
        Dim Abbrechen As Boolean = False

        If bStatus_Projekt = True Then
            ' aktuelles projekt soll gespeichert werden
            Dim select_Info As Microsoft.VisualBasic.MsgBoxResult
            select_Info = MsgBox("Das Projekt " & stProjekt_Name & " ist noch geöffnet. Soll das Projekt gespeichert werden?", MsgBoxStyle.YesNoCancel, "Projekt")
            If select_Info = MsgBoxResult.Yes Then
                Projekt_speichern(False, "")
            End If
            If select_Info = MsgBoxResult.Cancel Then
                Abbrechen = True
            Else
                LoescheDatenProjekt()
                form_Haupt.Text = "Uwin "
            End If
        End If

        If Abbrechen = False Then
            ' Eingabe neuer Projektdaten
            Dim Form_Proj_neu As New Form_Projekt_einrichten
            Dim DR As DialogResult = Form_Proj_neu.ShowDialog()
            ' Ausgabe ausgefuellt wurden
            If DR = DialogResult.OK And
               stProjekt_Name <> "" And
               stProjekt_Pfad <> "" Then

                ' The project is accepted only when the dialog returned OK and both name and path
                ' are non-empty. Defaults are set before saving so the first saved file already
                ' holds them, and the tree is built before node 0 can be selected.
                bStatus_Projekt = True
                form_Haupt.Text = "Uwin - " & stProjekt_Name

                DEFAULT_Var_Projekt()

                ' Speichern der Projektdaten
                Projekt_speichern(False, "")
                ' TreeView einrichten
                form_Haupt.Create_TreeView()

                form_Haupt.TreeView_Navi.SelectedNode = form_Haupt.TreeView_Navi.Nodes(0)
                form_Haupt.Update_Calc()

            End If
        End If
    End Sub

    Public Sub Projekt_laden()

        ' Same Yes/No/Cancel handling as Projekt_neu, except the window title is not reset here.
        Dim Abbrechen As Boolean = False

        If bStatus_Projekt = True Then
            ' aktuelles projekt soll gespeichert werden
            Dim select_Info As Microsoft.VisualBasic.MsgBoxResult
            select_Info = MsgBox("Das Projekt " & stProjekt_Name & " ist noch geöffnet. Soll das Projekt gespeichert werden?", MsgBoxStyle.YesNoCancel, "Projekt")
            If select_Info = MsgBoxResult.Yes Then Projekt_speichern(False, "")
            If select_Info = MsgBoxResult.Cancel Then
                Abbrechen = True
            Else
                LoescheDatenProjekt()
            End If
        End If

        If Abbrechen = False Then
            ' Öffnen der zuletzt geöffneten oder gespeicherten Projektes
            ' und alles wird eingerichtet 
            '--------------------------------------------------------------------------
            Dim DIR_LastProject As New DirectoryInfo(stProjekt_Pfad)
            If DIR_LastProject.Exists = True Then
                form_Haupt.OFD_Projekt.InitialDirectory = stProjekt_Pfad
                form_Haupt.OFD_Projekt.FileName = stProjekt_Name
            Else
                form_Haupt.OFD_Projekt.InitialDirectory = Directory.GetCurrentDirectory
                form_Haupt.OFD_Projekt.FileName = ""
            End If
            Dim DR As DialogResult = form_Haupt.OFD_Projekt.ShowDialog()
            If DR = DialogResult.OK Then
                ' Title and open flag are set from stProjekt_Name as it stands after the dialog
                ' closes.
                form_Haupt.Text = "Uwin - " & stProjekt_Name
                bStatus_Projekt = True
                form_Haupt.Update_Calc()
            End If
        End If


    End Sub

    Public Sub Projekt_schliessen()

        ' Unlike the other project actions this does not check bStatus_Projekt; Cancel keeps all
        ' data, Yes saves then clears, No clears.
        Dim select_Info As Microsoft.VisualBasic.MsgBoxResult
        select_Info = MsgBox("Soll das Projekt " & stProjekt_Name & " vor dem Schließen gespeichert werden?", MsgBoxStyle.YesNoCancel, "Projekt")
        If select_Info = MsgBoxResult.Yes Then Projekt_speichern(False, "")

        ' beabsichtigtes Schließen des Projektes Löschen aller Variablen
        If select_Info <> MsgBoxResult.Cancel Then LoescheDatenProjekt()

    End Sub

    '**************************************************
    ' Nutzen im Zeichnungsmenue
    '**************************************************

    Public Sub Fassade_Neu(ByVal Bez As String)

        ' A Nothing array counts as length 0, so the first facade gets index 0. Example: with two
        ' facades, iFas = 2, the array is redimensioned to 0..2 and the tree node is
        ' Nodes(0).Nodes(5).
        Dim iFas As Integer = 0
        If Not IsNothing(Projekt.Fassade) Then iFas = Projekt.Fassade.Length
        ReDim Preserve Projekt.Fassade(iFas)
        DEFAULT_Var_Fassade(iFas)
        Projekt.Fassade(iFas).Bezeichnung = Bez
        form_Haupt.Add_NewFassadeInTreeView(iFas)
        form_Haupt.TreeView_Navi.Nodes(0).Expand()
        form_Haupt.TreeView_Navi.Nodes(0).Nodes(iFas + 3).Expand()

    End Sub

    Public Sub Fassade_Duplizieren()
        ' Store the current form edits before reading the selected facade, since its values are
        ' copied below.
        form_Haupt.Save_Var()
        Dim iFas As Integer = form_Haupt.Get_IX_Fassade(form_Haupt.TreeView_Navi.SelectedNode)
        Fassade_Neu("Kopie - " & Projekt.Fassade(iFas).Bezeichnung)
        ' Fassade_Neu appended the copy, so it is the last element.
        Dim iFases As Integer = Projekt.Fassade.Length - 1
        With Projekt.Fassade(iFases)
            .Aussenlaermsituation = Projekt.Fassade(iFas).Aussenlaermsituation
            .Beurteilungspegel = Projekt.Fassade(iFas).Beurteilungspegel
            .Himmelsrichtung = Projekt.Fassade(iFas).Himmelsrichtung
            .Schalldaemmung = Projekt.Fassade(iFas).Schalldaemmung
            .Schienenverkehr = Projekt.Fassade(iFas).Schienenverkehr
            .Schienenverkehrssituation = Projekt.Fassade(iFas).Schienenverkehrssituation
            .Strahlungsaustausch = Projekt.Fassade(iFas).Strahlungsaustausch
            .Strassenverkehr = Projekt.Fassade(iFas).Strassenverkehr
            .Strassenverkehrssituation = Projekt.Fassade(iFas).Strassenverkehrssituation
            .StrassenVerkehrtsaufkommen = Projekt.Fassade(iFas).StrassenVerkehrtsaufkommen
            .Windexposition = Projekt.Fassade(iFas).Windexposition
            If Not IsNothing(Projekt.Fassade(iFas).Fenster) Then
                For ch As Integer = 0 To Projekt.Fassade(iFas).Fenster.Length - 1
                    ' The freshly created facade must already hold a window at index 0 with a tree
                    ' node at child 2. That window is only renamed, and each further window is
                    ' appended through Fenster_Neu before its data is copied in.
                    If ch <> 0 Then
                        Fenster_Neu(iFases, Projekt.Fassade(iFas).Fenster(ch).Fensterinfo.lfdNr)
                    Else
                        form_Haupt.TreeView_Navi.Nodes(0).Nodes(iFases + 3).Nodes(2).Text = Projekt.Fassade(iFas).Fenster(ch).Fensterinfo.lfdNr
                    End If
                    .Fenster(ch) = Projekt.Fassade(iFas).Fenster(ch)
                Next
            End If
        End With
    End Sub

    Public Sub Fassade_Loeschen()

        ' Deleting shifts facade indices, so any copied or cut window reference is discarded
        ' first.
        Copy_Fenster = Nothing
        iCut_Fassade = -1
        iCut_Fenster = -1

        ' At least one facade is kept.
        If Projekt.Fassade.Length > 1 Then
            If form_Haupt.Panel_Anzeige.Controls.Count > 0 Then
                form_Haupt.Panel_Anzeige.Controls.Remove(form_Haupt.Panel_Anzeige.Controls(0))
            End If

            Dim ch As Integer
            Dim iFas As Integer = form_Haupt.Get_IX_Fassade(form_Haupt.TreeView_Navi.SelectedNode)
            ' Shift the following facades down by one. The loop leaves ch = Length - 1, so the
            ' ReDim drops exactly the last slot. Example: three facades, delete index 2; the loop
            ' does not run, ch = 2 and the new upper bound is 1.
            For ch = iFas To Projekt.Fassade.Length - 2
                Projekt.Fassade(ch) = Projekt.Fassade(ch + 1)
            Next
            ReDim Preserve Projekt.Fassade(ch - 1)

            form_Haupt.Delete_FassadeInTreeView(iFas)

        Else
            MsgBox("Die einzige Fassade kann nicht gelöscht werden.", MsgBoxStyle.OkOnly, "Abbruch")
        End If

    End Sub

    Public Sub Fenster_Neu(ByVal iFas As Integer, ByVal Bez As String)

        Dim iFenster As Integer = 0
        ' Same append pattern as Fassade_Neu; the new window's tree node ends up at child index
        ' iFenster + 2 of the facade node.
        If Not IsNothing(Projekt.Fassade(iFas).Fenster) Then iFenster = Projekt.Fassade(iFas).Fenster.Length
        ReDim Preserve Projekt.Fassade(iFas).Fenster(iFenster)
        DEFAULT_Var_Fenster(iFas, iFenster)
        Projekt.Fassade(iFas).Fenster(iFenster).Fensterinfo.lfdNr = Bez
        form_Haupt.Add_NewFensterInTreeView(iFas, iFenster)
        form_Haupt.TreeView_Navi.Nodes(0).Expand()
        form_Haupt.TreeView_Navi.Nodes(0).Nodes(iFas + 3).Expand()
        form_Haupt.TreeView_Navi.Nodes(0).Nodes(iFas + 3).Nodes(iFenster + 2).Expand()

    End Sub

    ''' <summary>
    ''' Cutting only records the source position and a copy; the original is removed later by
    ''' Fenster_Einfuegen.
    ''' </summary>
    Public Sub Fenster_Ausschneiden(ByVal iFas As Integer)
        form_Haupt.Save_Var()
        Dim iFen As Integer = form_Haupt.Get_IX_Fenster(iFas, form_Haupt.TreeView_Navi.SelectedNode)
        With Projekt.Fassade(iFas)
            iCut_Fassade = iFas
            iCut_Fenster = iFen
            Copy_Fenster = .Fenster(iFen)
        End With
    End Sub

    Public Sub Fenster_Duplizieren(ByVal iFas As Integer)

        ' Clearing the cut marker keeps a later paste from deleting the cut source.
        iCut_Fassade = -1
        iCut_Fenster = -1

        form_Haupt.Save_Var()
        Dim iFen As Integer = form_Haupt.Get_IX_Fenster(iFas, form_Haupt.TreeView_Navi.SelectedNode)
        With Projekt.Fassade(iFas)
            Fenster_Neu(iFas, "Kopie - " & .Fenster(iFen).Fensterinfo.lfdNr)
            ' The appended default window is overwritten with the source, then renamed, because
            ' the assignment also copied the source's lfdNr.
            .Fenster(.Fenster.Length - 1) = .Fenster(iFen)
            .Fenster(.Fenster.Length - 1).Fensterinfo.lfdNr = "Kopie - " & .Fenster(iFen).Fensterinfo.lfdNr
        End With
    End Sub

    Public Sub Fenster_Kopieren(ByVal iFas As Integer)

        iCut_Fassade = -1
        iCut_Fenster = -1

        form_Haupt.Save_Var()
        Dim iFen As Integer = form_Haupt.Get_IX_Fenster(iFas, form_Haupt.TreeView_Navi.SelectedNode)
        With Projekt.Fassade(iFas)
            Copy_Fenster = .Fenster(iFen)
        End With
    End Sub

    Public Sub Fenster_Einfuegen(ByVal iFas As Integer)
        ' A cleared clipboard (Copy_Fenster = Nothing) has no lfdNr, so nothing is pasted.
        If Not IsNothing(Copy_Fenster.Fensterinfo.lfdNr) Then
            Dim iFen As Integer = form_Haupt.Get_IX_Fenster(iFas, form_Haupt.TreeView_Navi.SelectedNode)
            With Projekt.Fassade(iFas)
                ' The window is appended to the end of the target facade before the cut source is
                ' removed, so removing the source cannot shift the new window's index.
                Fenster_Neu(iFas, Copy_Fenster.Fensterinfo.lfdNr)
                .Fenster(.Fenster.Length - 1) = Copy_Fenster
                Copy_Fenster = Nothing
                If iCut_Fenster > -1 Then
                    ' Fenster_Loeschen resets the clipboard and cut markers itself; if the source
                    ' is the only window of its facade it refuses the deletion and the original
                    ' stays.
                    Fenster_Loeschen(iCut_Fassade, iCut_Fenster)
                    iCut_Fassade = -1
                    iCut_Fenster = -1
                End If
            End With
        End If
    End Sub

    Public Sub Fenster_Loeschen(ByVal iFas As Integer, ByVal iFen As Integer)

        ' Deleting shifts window indices, so the clipboard and cut markers are discarded first.
        Copy_Fenster = Nothing
        iCut_Fassade = -1
        iCut_Fenster = -1

        ' The displayed editor control is removed before the data it shows is shifted.
        If form_Haupt.Panel_Anzeige.Controls.Count > 0 Then form_Haupt.Panel_Anzeige.Controls.Remove(form_Haupt.Panel_Anzeige.Controls(0))

        With Projekt.Fassade(iFas)
            If .Fenster.Length > 1 Then
                Dim ch As Integer
                ' Same shift-and-shrink as in Fassade_Loeschen, keeping at least one window per
                ' facade.
                For ch = iFen To .Fenster.Length - 2
                    .Fenster(ch) = .Fenster(ch + 1)
                Next
                ReDim Preserve .Fenster(ch - 1)
                form_Haupt.Delete_FensterInTreeView(iFas, iFen)
            Else
                MsgBox("Das einzige Fenster einer Fassade kann nicht gelöscht werden", MsgBoxStyle.OkOnly, "Abbruch")
            End If
        End With
    End Sub

    ' Drucken Informationen
    '----------------------------------------------------------
    ' Prozedur zum Drucken der Informationen zum Projekt
    '----------------------------------------------------------
    Public Sub Drucken_1()

        With form_Haupt.PrintDialog1
            .Document = form_Haupt.PrintDocument1
            .AllowSomePages = True
            ' Printing defaults to all pages; if the user leaves it at all pages a confirmation
            ' follows, and No cancels the print.
            .PrinterSettings.PrintRange = Printing.PrintRange.AllPages
            If .ShowDialog = Windows.Forms.DialogResult.OK Then
                If .PrinterSettings.PrintRange = Printing.PrintRange.AllPages Then
                    Select Case MsgBox("Möchten Sie wirklich alle Seiten drucken?", MsgBoxStyle.YesNo, "Drucken")
                        Case MsgBoxResult.No
                            Exit Sub
                    End Select
                End If
                form_Haupt.PrintDocument1.Print()
            End If
        End With

    End Sub


    ' Drucken Bewertung
    '----------------------------------------------------------
    ' Prozedur zum Drucken der Informationen zum Projekt
    '----------------------------------------------------------
    Public Sub Drucken_2()

        ' Unlike Drucken_1, this prints directly after the dialog with no page-range confirmation.
        With form_Haupt.PrintDialog2
            .Document = form_Haupt.PrintDocument2
            If .ShowDialog = Windows.Forms.DialogResult.OK Then
                form_Haupt.PrintDocument2.Print()
            End If
        End With

    End Sub

End Module
