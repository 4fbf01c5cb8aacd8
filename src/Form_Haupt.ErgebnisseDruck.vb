' Shows the calculated results on the main form, handles the menu commands and prints the project
' in two layouts. Update_Calc copies the two radio-button choices into Projekt, computes U, g, qe
' and CO2 values once with the flag False and once with True, and shows each pair, their
' difference and the collected error text. Both print paths share one form-wide cursor: iPage,
' PrintNr, Print_Fassade, Print_Fenster and iSeiteAbschluss. Each BeginPrint handler first saves
' the visible user control through Save_Current_UC and then places the cursor from the chosen page
' range. The matching PrintPage handler then draws one page per call and moves the cursor on until
' ToPage or bPrint_Ende is reached.
Partial Public Class Form_Haupt
    Inherits System.Windows.Forms.Form

    '############################################################### Modul-Variablen


    '############################################################### öffentliche Subs

    Public Sub Update_Calc()
        Dim CO2 As Single
        Dim CO2_Aus As Single
        Dim Uw As Single
        Dim Uw_Aus As Single
        Dim Aw As Single
        Dim Aw_Aus As Single
        Dim qe As Integer
        Dim qe_Aus As Integer
        ' Without an open project, every result label and the error box are cleared in the Else
        ' branch instead.
        If bStatus_Projekt = True Then
            ' txtFehler is emptied at the start of each refresh so that text from an earlier run
            ' is not carried over; Baujahr_Check's text is later put in front of whatever it
            ' holds.
            txtFehler = ""
            ' The radio states are copied into Projekt on every refresh. The four CheckedChanged
            ' handlers below call this method, so the stored flags follow the buttons.
            Projekt.bMitLueftungswaermeverluste = RB_mitLueftungswaermeverluste.Checked
            Projekt.bMitSolargewinne = RB_mitSolargewinne.Checked
            'U-Wert
            Uw = CInt(Get_Ges_Uw(False) * 10) / 10
            ' CInt(x * 10) / 10 keeps one decimal, and CInt rounds .5 to even: 1.25 gives 12.5,
            ' then 12, then 1.2, while 1.35 gives 13.5, then 14, then 1.4.
            Uw_Aus = CInt(Get_Ges_Uw(True) * 10) / 10
            ' The Single values become label text through implicit conversion, formatted with the
            ' current culture.
            Label_Erg_Uw.Text = Uw
            Label_Erg_Uw_Aus.Text = Uw_Aus
            ' The difference uses the already rounded values, for example 1.4 - 1.1, so it matches
            ' the two numbers on screen.
            Label_Erg_Uw_Dif.Text = Uw - Uw_Aus

            'g-Wert
            Aw = CInt(Get_Ges_Aw(False) * 10) / 10
            Aw_Aus = CInt(Get_Ges_Aw(True) * 10) / 10
            Label_Erg_Aw.Text = Aw
            Label_Erg_Aw_Aus.Text = Aw_Aus
            Label_Erg_Aw_Dif.Text = Aw - Aw_Aus

            ' Baujahr_Check's text goes at the front, so its messages appear above any text
            ' collected earlier in this refresh.
            txtFehler = Baujahr_Check() + txtFehler

            'qe
            qe = Get_qe(False)
            ' qe is declared Integer, so no one-decimal rounding is applied; the result is held as
            ' a whole number.
            qe_Aus = Get_qe(True)
            Label_Erg_Qe.Text = qe
            Label_Erg_Qe_Aus.Text = qe_Aus
            Label_Erg_Qe_Dif.Text = qe - qe_Aus

            'CO2
            CO2 = CInt(Get_CO2(False) * 10) / 10
            ' -1 marks a CO2 value that could not be computed. It survives the rounding (-1 * 10 =
            ' -10, back to -1) and is shown as a dash, and so is the difference.
            CO2_Aus = CInt(Get_CO2(True) * 10) / 10
            If CO2 = -1 Or CO2_Aus = -1 Then
                If CO2 = -1 Then
                    Label_Erg_CO2.Text = "-"
                Else
                    Label_Erg_CO2.Text = CO2
                End If
                If CO2_Aus = -1 Then
                    Label_Erg_CO2_Aus.Text = "-"
                Else
                    Label_Erg_CO2_Aus.Text = CO2_Aus
                End If
                ' A difference needs both sides, so it shows a dash as soon as either value is -1.
                Label_Erg_CO2_Dif.Text = "-"
            Else
                Label_Erg_CO2.Text = CO2
                Label_Erg_CO2_Aus.Text = CO2_Aus
                Label_Erg_CO2_Dif.Text = CO2 - CO2_Aus
            End If

            ' If the collected text starts with a line break, those two characters are removed so
            ' the box doesn't open on an empty line. Only one leading vbCrLf is stripped.
            If Strings.Left(txtFehler, 2) = vbCrLf Then
                txtFehler = Strings.Right(txtFehler, txtFehler.Length - 2)
            End If
            TB_txtFehler.Text = txtFehler
        Else
            ' Label_Erg_FasFen is cleared here although the project branch above never sets it.
            Label_Erg_FasFen.Text = ""
            Label_Erg_Uw.Text = ""
            Label_Erg_Uw_Aus.Text = ""
            Label_Erg_Uw_Dif.Text = ""
            Label_Erg_Aw.Text = ""
            Label_Erg_Aw_Aus.Text = ""
            Label_Erg_Aw_Dif.Text = ""
            Label_Erg_Qe.Text = ""
            Label_Erg_Qe_Aus.Text = ""
            Label_Erg_Qe_Dif.Text = ""
            Label_Erg_CO2.Text = ""
            Label_Erg_CO2_Aus.Text = ""
            Label_Erg_CO2_Dif.Text = ""
            TB_txtFehler.Text = ""
        End If
    End Sub


    '############################################################### Events - Menü




    Private Sub ReferenzfensterImportierenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReferenzfensterImportierenToolStripMenuItem.Click
        ' A new dialog instance is created on each click and shown modally.
        Dim Dialog_ReferenzfensterImp As New Dialog_ReferenzfensterImportieren
        Dialog_ReferenzfensterImp.ShowDialog()
    End Sub

    Private Sub InfoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InfoToolStripMenuItem.Click
        ' Dialog_Info is used through its default instance and is shown modally.
        Dialog_Info.ShowDialog()
    End Sub

    Private Sub ErgebnisseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ErgebnisseToolStripMenuItem.Click
        ' Show is modeless, so the results window can stay open beside the main form; repeated
        ' clicks reuse the same default instance.
        Dialog_Ergebnisse.Show()
    End Sub

    Private Sub ProjektAusdruckToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProjektAusdruckToolStripMenuItem.Click

    End Sub

    Private Sub TSMI_SeiteEinrichten_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSMI_SeiteEinrichten.Click
        ' Binding the document first lets the dialog read and store PrintDocument1's page
        ' settings, which PrintPage then gets as MarginBounds.
        PageSetupDialog1.Document = PrintDocument1
        PageSetupDialog1.ShowDialog()
    End Sub

    Private Sub TSMI_Druckvorschau_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSMI_Druckvorschau.Click
        If bStatus_Projekt = True Then
            PrintPreviewDialog1.Document = PrintDocument1
            ' Building the preview already runs BeginPrint and every PrintPage once. Print runs
            ' them again, which is why BeginPrint rebuilds the whole cursor each time.
            If PrintPreviewDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
                PrintDocument1.Print()
            End If
        Else
            MsgBox("Es ist kein Projekt geöffnet.", vbOKOnly, "Druckfehler")
        End If
    End Sub

    Private Sub TSMI_ProjektAusdruck_Drucken_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSMI_ProjektAusdruck_Drucken.Click
        If bStatus_Projekt = True Then
            Drucken_1()
        Else
            MsgBox("Es ist kein Projekt geöffnet.", vbOKOnly, "Druckfehler")
        End If
    End Sub

    ''' <summary>
    ''' Stores the inputs of the view on screen before printing. The selected node's Tag picks the
    ''' user-control type, and the first control in Panel_Anzeige is cast to it. That control must
    ''' therefore be the one belonging to the selected node, or the cast fails at run time.
    ''' </summary>
    Private Sub Save_Current_UC()
        Dim i As Byte
        If IsNothing(TreeView_Navi.SelectedNode) = False Then
            If IsNothing(Panel_Anzeige.Controls) = False Then
                ' CByte needs a Tag that converts to a number from 0 to 255. A tag that matches no
                ' Case below saves nothing.
                i = CByte(TreeView_Navi.SelectedNode.Tag)
                Select Case i
                    Case TAG_Projektdaten 'Projektdaten
                        Dim CTRL As UserControl_02_Projektdaten
                        CTRL = Panel_Anzeige.Controls(0)
                        CTRL.Save_Var()
                    Case TAG_StandortEigenschaften 'Standort
                        Dim CTRL As UserControl_03_Standort
                        CTRL = Panel_Anzeige.Controls(0)
                        CTRL.Save_Var()
                    Case TAG_Gebaeudeinfo 'GebäudeInfo
                        Dim CTRL As UserControl_04_Gebaeudeinfo
                        CTRL = Panel_Anzeige.Controls(0)
                        CTRL.Save_Var()
                    Case TAG_Fassade 'Fassade
                        Dim CTRL As UserControl_05_Fassade
                        CTRL = Panel_Anzeige.Controls(0)
                        CTRL.Save_Var()
                    Case TAG_Mikroklima 'Mikroklima
                        Dim CTRL As UserControl_06_Mikroklima
                        CTRL = Panel_Anzeige.Controls(0)
                        CTRL.Save_Var()
                    Case TAG_Aussenlaermsituation 'Aussenlärmsituation
                        Dim CTRL As UserControl_07_Aussenlaermsituation
                        CTRL = Panel_Anzeige.Controls(0)
                        CTRL.Save_Var()
                    Case TAG_Fensterinfo1 'Fensterinfo1
                        Dim CTRL As UserControl_08_Fensterinfo1
                        CTRL = Panel_Anzeige.Controls(0)
                        CTRL.Save_Var()
                    Case TAG_Rahmeninfo1 'Rahmeninfo1
                        Dim CTRL As UserControl_09_Rahmeninfo1
                        CTRL = Panel_Anzeige.Controls(0)
                        CTRL.Save_Var()
                    Case TAG_Rahmeninfo2 'Rahmenanteil
                        Dim CTRL As UserControl_10_Rahmenanteil
                        CTRL = Panel_Anzeige.Controls(0)
                        CTRL.Save_Var()
                    Case TAG_Verglasungsinfo1 'Verglasungsinfo1
                        Dim CTRL As UserControl_11_Verglasungsinfo1
                        CTRL = Panel_Anzeige.Controls(0)
                        CTRL.Save_Var()
                    Case TAG_Einbauinfo1 'Einbauinfo1
                        Dim CTRL As UserControl_13_Einbauinfo1
                        CTRL = Panel_Anzeige.Controls(0)
                        CTRL.Save_Var()
                    Case TAG_Rollladenkasten 'Rollladenkasten
                        Dim CTRL As UserControl_14_Rollladenkasten
                        CTRL = Panel_Anzeige.Controls(0)
                        CTRL.Save_Var()
                    Case TAG_Referenzfenster 'Austauschfenster
                        Dim CTRL As UserControl_15_Austauschfenster
                        CTRL = Panel_Anzeige.Controls(0)
                        CTRL.Save_Var()
                End Select
            End If
        End If
    End Sub

    ''' <summary>
    ''' Places the shared cursor so that PrintDocument1_PrintPage starts at FromPage. Page 1 is the
    ''' title, the next ceil(facades / 6) pages list six facades each, then each window takes two
    ''' pages, and the summary pages follow.
    ''' </summary>
    Private Sub PrintDocument1_BeginPrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles PrintDocument1.BeginPrint
        Dim a As Integer
        Dim i1 As Integer
        Dim i2 As Integer
        If bStatus_Projekt = True Then
            Save_Current_UC()
            iPage = 1 'Variable festlegen
            ' Max_Page gives the last page of this layout. For all pages, the range is forced to
            ' 1..iMaxPage below.
            iMaxPage = Max_Page() 'Titelseite - Anzhal der Fassaden und Fenster + 1
            If PrintDocument1.PrinterSettings.PrintRange = Printing.PrintRange.AllPages Then
                PrintDocument1.PrinterSettings.FromPage = 1
                PrintDocument1.PrinterSettings.ToPage = iMaxPage
                Print_Fassade = -1
                Print_Fenster = -1
                PrintNr = 0
                iSeiteAbschluss = 0
            Else
                ' Starting at page 1 uses the same initial cursor as printing all pages.
                If PrintDocument1.PrinterSettings.FromPage = 1 Then
                    Print_Fassade = -1
                    Print_Fenster = -1
                    PrintNr = 0
                    iSeiteAbschluss = 0
                Else
                    ' DivRem puts the remainder in a, and the two branches turn it into the number
                    ' of facade pages, ceil(n / 6). With 8 facades the remainder is 2, so (6 + 8 -
                    ' 2) / 6 = 2. With 6 facades the result is 6 / 6 = 1.
                    Math.DivRem(Projekt.Fassade.Length, 6, a)
                    If a = 0 Then
                        a = Projekt.Fassade.Length / 6
                    Else
                        a = (6 + Projekt.Fassade.Length - a) / 6
                    End If
                    ' Facade pages are 2 to a + 1. FromPage 3 gives Print_Fassade = 5, so after
                    ' the step the facade with index 6 is first, matching six facades per page.
                    If PrintDocument1.PrinterSettings.FromPage <= a + 1 Then 'Fassaden Drucken
                        iPage = PrintDocument1.PrinterSettings.FromPage
                        ' bPrint_Fassade steps to the next facade before it prints.
                        Print_Fassade = (PrintDocument1.PrinterSettings.FromPage - 2) * 6 - 1
                        Print_Fenster = -1
                        PrintNr = bPrint_Fassade
                        iSeiteAbschluss = 0
                    Else
                        ' The first window page is the title page plus a facade pages plus one, so
                        ' it is a + 2. With 8 facades that is page 4. The loop gives each window
                        ' two pages, a and a + 1, and stops at the window whose first or second
                        ' page is FromPage.
                        a = a + 2
                        For i1 = 0 To Projekt.Fassade.Length - 1
                            For i2 = 0 To Projekt.Fassade(i1).Fenster.Length - 1
                                If a = PrintDocument1.PrinterSettings.FromPage Then '1. Seite drucken
                                    iPage = PrintDocument1.PrinterSettings.FromPage
                                    Print_Fassade = i1
                                    ' bPrint_Fenster_Seite1 steps to the next window before it prints.
                                    Print_Fenster = i2 - 1
                                    PrintNr = bPrint_Fenster_Seite1
                                    iSeiteAbschluss = 0
                                    Exit Sub
                                ElseIf a + 1 = PrintDocument1.PrinterSettings.FromPage Then '2. Seite Drucken
                                    iPage = PrintDocument1.PrinterSettings.FromPage
                                    Print_Fassade = i1
                                    Print_Fenster = i2
                                    PrintNr = bPrint_Fenster_Seite2
                                    iSeiteAbschluss = 0
                                    Exit Sub
                                End If
                                a = a + 2
                            Next i2
                        Next i1
                        ' A FromPage beyond every window page starts directly in the summary
                        ' pages, with the window cursor at 0, 0.
                        iPage = PrintDocument1.PrinterSettings.FromPage
                        Print_Fassade = 0
                        Print_Fenster = 0
                        PrintNr = bPrint_Abschluss
                        iSeiteAbschluss = 0
                    End If
                End If
            End If
        Else
            MsgBox("Es ist kein Projekt geöffnet.", vbOKOnly, "Druckfehler")
        End If
    End Sub

    ''' <summary>
    ''' Total page count for PrintDocument1: 1 title page, ceil(facades / 6), 2 per window and
    ''' ceil(windows / 46) summary pages. Eight facades with three windows each give 1 + 2 + 48 + 1
    ''' = 52. With no facades the result is 1.
    ''' </summary>
    Private Function Max_Page() As Integer
        Dim AnzFasPage As Integer = 1
        Dim AnzFen As Integer = 0
        Dim i As Integer
        Dim j As Integer

        If (Projekt.Fassade.Length Mod 6) > 0 Then 'Anzahl der Fassadendaten
            ' (n - n Mod 6) / 6 + 1 is ceil(n / 6) when n is not a multiple of 6; 13 facades give
            ' 12 / 6 + 1 = 3 pages.
            AnzFasPage = AnzFasPage + (Projekt.Fassade.Length - (Projekt.Fassade.Length Mod 6)) / 6 + 1
        Else
            AnzFasPage = AnzFasPage + Projekt.Fassade.Length / 6
        End If

        For i = 0 To Projekt.Fassade.Length - 1
            For j = 0 To Projekt.Fassade(i).Fenster.Length - 1
                AnzFasPage = AnzFasPage + 2
                AnzFen = AnzFen + 1
            Next j
        Next i
        ' 46 windows fit on one summary page, and no windows add no summary page because 0 Mod 46
        ' is 0.
        If (AnzFen Mod 46) = 0 Then  'Anzahl seiten für Fenster1+Fenster2
            AnzFasPage = AnzFasPage + AnzFen / 46
        Else
            AnzFasPage = AnzFasPage + (AnzFen - (AnzFen Mod 46)) / 46 + 1
        End If
        Max_Page = AnzFasPage
    End Function

    ''' <summary>
    ''' Page count for PrintDocument2: one title page plus ceil(windows / 46). 100 windows give 1 +
    ''' 3 = 4.
    ''' </summary>
    Private Function Max_Page_2() As Integer
        Dim AnzSeiten As Integer = 1
        Dim AnzFenster As Integer
        Dim i As Integer
        Dim k As Integer

        AnzFenster = 0
        For i = 0 To Projekt.Fassade.Length - 1
            For k = 0 To Projekt.Fassade(i).Fenster.Length - 1
                AnzFenster = AnzFenster + 1
            Next k
        Next i
        If (AnzFenster Mod 46) = 0 Then  'Anzahl seiten für Fenster1+Fenster2
            AnzSeiten = AnzSeiten + AnzFenster / 46
        Else
            AnzSeiten = AnzSeiten + (AnzFenster - (AnzFenster Mod 46)) / 46 + 1
        End If
        Max_Page_2 = AnzSeiten
    End Function

    ''' <summary>
    ''' Draws one page per call and moves the cursor on. The blocks follow a fixed order: summary,
    ''' window and facade pages, then the title page. A state that a later block sets is only acted
    ''' on in the next call, so each call produces one page. Pages outside FromPage..ToPage are not
    ''' drawn, but the cursor still moves through them.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Dim g As Graphics = e.Graphics 'Set Graphics to work with
        Dim area As Rectangle = e.MarginBounds
        pageRect = e.PageBounds
        Modul_Print.xPage = area.X
        Modul_Print.yPage = area.Y
        Modul_Print.wPage = area.Width
        Modul_Print.hPage = area.Height

        If iPage >= 2 Then
            If PrintNr = bPrint_Abschluss Then
                If PrintDocument1.PrinterSettings.ToPage >= iPage And PrintDocument1.PrinterSettings.FromPage <= iPage Then
                    Print_Abschluss_Seite(g, False)
                End If
                ' The run ends once Print_Fassade and Print_Fenster point past the last window of
                ' the last facade. Both operands of And are always evaluated, so at least one
                ' facade is expected.
                If Projekt.Fassade.Length - 1 <= Print_Fassade And Projekt.Fassade(Projekt.Fassade.Length - 1).Fenster.Length - 1 < Print_Fenster Then
                    PrintNr = bPrint_Ende
                End If
                iPage = iPage + 1
            End If

            If PrintNr = bPrint_Fenster_Seite2 Or PrintNr = bPrint_Fenster_Seite1 Then 'Fenster drucken
                If PrintNr = bPrint_Fenster_Seite2 Then 'zweite seite Fenster aus der Fehlerliste
                    If PrintDocument1.PrinterSettings.ToPage >= iPage And PrintDocument1.PrinterSettings.FromPage <= iPage Then
                        Print_Fenster_Seite2(g, Print_Fassade, Print_Fenster)
                    End If
                    ' After a window's second page, the cursor moves to the next window of the
                    ' same facade, to the first window of the next facade (Print_Fenster -1,
                    ' stepped up on its first page), or, after the last window, to the summary
                    ' pages at 0, 0.
                    If Print_Fenster + 1 > Projekt.Fassade(Print_Fassade).Fenster.Length - 1 Then 'neues Fenster bzw. neue Fassade
                        If Print_Fassade + 1 > Projekt.Fassade.Length - 1 Then
                            PrintNr = bPrint_Abschluss
                            Print_Fassade = 0
                            Print_Fenster = 0
                        Else
                            Print_Fassade = Print_Fassade + 1
                            Print_Fenster = -1
                            PrintNr = bPrint_Fenster_Seite1
                        End If
                    Else
                        PrintNr = bPrint_Fenster_Seite1
                    End If
                    iPage = iPage + 1
                ElseIf PrintNr = bPrint_Fenster_Seite1 Then 'erste seite Fenster aus der Fehlerliste
                    ' The window index is stepped up before its first page is drawn, which is why
                    ' BeginPrint and the facade block leave it one below the window to print.
                    If Print_Fenster + 1 <= Projekt.Fassade(Print_Fassade).Fenster.Length - 1 Then
                        Print_Fenster = Print_Fenster + 1
                        If PrintDocument1.PrinterSettings.ToPage >= iPage And PrintDocument1.PrinterSettings.FromPage <= iPage Then
                            Print_Fenster_Seite1(g, Print_Fassade, Print_Fenster)
                        End If
                        PrintNr = bPrint_Fenster_Seite2
                    End If
                    iPage = iPage + 1
                End If
            End If

            ' The facade block sees the state it was given by BeginPrint or by the title page of
            ' the previous call. On a page outside the range, Print_Fassade moves on by six
            ' without drawing.
            If PrintNr = bPrint_Fassade Then 'Fassade drucken
                If Print_Fassade + 1 <= Projekt.Fassade.Length - 1 Then
                    Print_Fassade = Print_Fassade + 1
                    Print_Fenster = -1
                    If PrintDocument1.PrinterSettings.ToPage >= iPage And PrintDocument1.PrinterSettings.FromPage <= iPage Then
                        Print_Fassade_Seite(g)
                    Else
                        Print_Fassade = Print_Fassade + 6
                    End If
                    ' After the last facade page, window printing starts at facade 0 with
                    ' Print_Fenster still -1, so window 0 comes first.
                    If Print_Fassade + 1 > Projekt.Fassade.Length - 1 Then
                        PrintNr = bPrint_Fenster_Seite1
                        Print_Fassade = 0
                    End If
                End If
                iPage = iPage + 1
            End If
        End If

        ' The title page is drawn only when the range starts at 1. The second argument is 1 here
        ' and 2 in PrintDocument2.
        If iPage = 1 Then
            If PrintDocument1.PrinterSettings.ToPage >= 1 And PrintDocument1.PrinterSettings.FromPage <= iPage Then
                Print_Seite1(g, 1)
            End If
            PrintNr = bPrint_Fassade
            iPage = iPage + 1
        End If

        ' With 52 pages and a range of 1..52, the call for page 52 leaves iPage at 53, so
        ' HasMorePages becomes False.
        If iPage <= PrintDocument1.PrinterSettings.ToPage And PrintNr <> bPrint_Ende Then
            e.HasMorePages = True
        Else
            e.HasMorePages = False
        End If
    End Sub

    ''' <summary>
    ''' The manual is looked for next to the running executable. Process.Start opens it with the
    ''' program registered for PDF files.
    ''' </summary>
    Private Sub HandbuchToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HandbuchToolStripMenuItem.Click
        Dim strfilename As String
        Dim strPath As String

        strfilename = System.Reflection.Assembly.GetEntryAssembly.Location
        strPath = System.IO.Path.GetDirectoryName(strfilename)
        Try
            Process.Start(strPath & "\Handbuch.pdf")
        Catch ex As System.IO.FileNotFoundException
            MsgBox("Das Handbuch kann nicht gefunden werden. Das Dokument ""Handbuch.pdf"" muss unter dem Pfad """ & strPath & "\Handbuch.pdf"" gespeichert sein. Das Dokument befindet sich auf der Installations-CD.", vbOKOnly, "Handbuch")
        Catch ex As Exception
            MsgBox("Das Handbuch kann nicht geöffnet oder nicht gefunden werden. Es muss ein Programm zum Anzeigen von PDF-Dokumenten installiert sein." & vbCrLf & "Außerdem muss das Dokument ""Handbuch.pdf"" unter dem Pfad """ & strPath & "\Handbuch.pdf"" gespeichert sein. Das Dokument befindet sich auf der Installations-CD.", vbOKOnly, "Handbuch")
        End Try
    End Sub

    ''' <summary>
    ''' Both buttons of each pair call Update_Calc. Only the mit-buttons are read, so either event
    ''' gives the same result.
    ''' </summary>
    Private Sub RB_ohneLueftungswaermeverluste_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB_ohneLueftungswaermeverluste.CheckedChanged
        Update_Calc()
    End Sub

    Private Sub RB_mitLueftungswaermeverluste_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB_mitLueftungswaermeverluste.CheckedChanged
        Update_Calc()
    End Sub

    Private Sub RB_ohneSolargewinne_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB_ohneSolargewinne.CheckedChanged
        Update_Calc()
    End Sub

    Private Sub RB_mitSolargewinne_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB_mitSolargewinne.CheckedChanged
        Update_Calc()
    End Sub

    Private Sub ToolStripMenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem5.Click
        ' Same page setup as for PrintDocument1, but for the summary printout in PrintDocument2.
        PageSetupDialog2.Document = PrintDocument2
        PageSetupDialog2.ShowDialog()
    End Sub

    Private Sub ToolStripMenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem7.Click
        If bStatus_Projekt = True Then
            PrintPreviewDialog2.Document = PrintDocument2
            ' As with PrintDocument1, the preview and the later Print each run BeginPrint again,
            ' so the cursor is reset for both.
            If PrintPreviewDialog2.ShowDialog() = Windows.Forms.DialogResult.OK Then
                PrintDocument2.Print()
            End If
        Else
            MsgBox("Es ist kein Projekt geöffnet.", vbOKOnly, "Druckfehler")
        End If
    End Sub

    Private Sub ToolStripMenuItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem8.Click
        If bStatus_Projekt = True Then
            Drucken_2()
        Else
            MsgBox("Es ist kein Projekt geöffnet.", vbOKOnly, "Druckfehler")
        End If
    End Sub

    ''' <summary>
    ''' PrinterSettings.FromPage stays 0 when no page range was chosen. That case is treated as
    ''' printing all pages: page 1 up to Max_Page_2.
    ''' </summary>
    Private Sub PrintDocument2_BeginPrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles PrintDocument2.BeginPrint
        If bStatus_Projekt = True Then
            Save_Current_UC()
            iPage = PrintDocument2.PrinterSettings.FromPage
            iMaxPage = Max_Page_2() 'Titelseite - Anzhal der Fassaden und Fenster + 1
            If iPage = 0 Then
                iPage = 1 'Variable festlegen
                PrintDocument2.PrinterSettings.ToPage = iMaxPage
            End If
            ' Print_Fassade -1 tells PrintDocument2_PrintPage to work out the first window from
            ' iPage when the first summary page is printed.
            Print_Fassade = -1
            Print_Fenster = -1
            PrintNr = 0
            iSeiteAbschluss = 0
        Else
            MsgBox("Es ist kein Projekt geöffnet.", vbOKOnly, "Druckfehler")
        End If
    End Sub

    ''' <summary>
    ''' Short summary: page 1 is the title and every further page is a summary page. The first
    ''' summary page printed sets the cursor to its first window, 46 windows per page from page 2.
    ''' </summary>
    Private Sub PrintDocument2_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument2.PrintPage
        Dim g As Graphics = e.Graphics 'Set Graphics to work with
        Dim area As Rectangle = e.MarginBounds
        pageRect = e.PageBounds
        Modul_Print.xPage = area.X
        Modul_Print.yPage = area.Y
        Modul_Print.wPage = area.Width
        Modul_Print.hPage = area.Height

        If iPage = 1 Then
            If PrintDocument2.PrinterSettings.ToPage >= 1 Then
                Print_Seite1(g, 2)
            End If
        ElseIf iPage >= 2 Then
            If Print_Fassade = -1 Then
                Print_Fassade = 0
                ' Page 3 starts at window 46 and sets iSeiteAbschluss to 1. With facades of 30 and
                ' 20 windows, 46 is at least 30, so it becomes 16 in facade 1. The loop stops at
                ' the last facade even if the count is still beyond its windows.
                Print_Fenster = (iPage - 2) * 46
                iSeiteAbschluss = iPage - 2
                Do While Print_Fassade < Projekt.Fassade.Length - 1 AndAlso Print_Fenster >= Projekt.Fassade(Print_Fassade).Fenster.Length
                    Print_Fenster -= Projekt.Fassade(Print_Fassade).Fenster.Length
                    Print_Fassade += 1
                Loop
            End If
            ' FromPage is already applied through the starting iPage, so only ToPage has to be
            ' checked here.
            If PrintDocument2.PrinterSettings.ToPage >= iPage Then
                Print_Abschluss_Seite(g, True)
            End If
            ' Ends the printout once the cursor points past the last window of the last facade. As
            ' in PrintDocument1, both operands of And are evaluated.
            If Projekt.Fassade.Length - 1 <= Print_Fassade And Projekt.Fassade(Projekt.Fassade.Length - 1).Fenster.Length - 1 < Print_Fenster Then
                PrintNr = bPrint_Ende
            End If
        End If

        ' iPage only moves on when another page follows, so it never goes past ToPage.
        If iPage + 1 <= PrintDocument2.PrinterSettings.ToPage And PrintNr <> bPrint_Ende Then
            iPage = iPage + 1
            e.HasMorePages = True
        Else
            e.HasMorePages = False
        End If

    End Sub

    Private Sub ReferenzfensterWählenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReferenzfensterWählenToolStripMenuItem.Click
        Dim CTRL As UserControl_15_Austauschfenster
        ' For any dialog result other than OK, nothing is refreshed. CByte of the selected node's
        ' Tag needs a node to be selected.
        If Dialog_AustauschRefFenster.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' Only the replacement-window view is refreshed on screen, with bLoad held True during
            ' the refresh. The results are recomputed whatever node is selected.
            If CByte(TreeView_Navi.SelectedNode.Tag) = TAG_Referenzfenster Then
                CTRL = Panel_Anzeige.Controls(0)
                CTRL.bLoad = True
                CTRL.Update_Anzeige_Referenzfenster()
                CTRL.bLoad = False
                Panel_Anzeige.Controls.Add(CTRL)
            End If
            Update_Calc()  'Berechnungen aktualisieren
        End If
    End Sub

End Class
