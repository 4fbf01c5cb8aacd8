''' <summary>
''' The program's modules all talk to the default instance of Form_Haupt: the tests start it once,
''' shown, as My.Application does, and put the DEMO project back before each test that needs it.
''' </summary>
Module TestApp

    Function Haupt() As Form_Haupt
        Dim F As Form_Haupt = UWin_20130304_DEMO.My.MyProject.Forms.Form_Haupt
        If Not F.Visible Then F.Show()
        Application.DoEvents()
        Return F
    End Function

    ''' <summary>The DEMO project as the program starts with it, the root node selected.</summary>
    Function Demo() As Form_Haupt
        Dim F As Form_Haupt = Haupt()
        LoescheDatenProjekt()
        Set_StandardDEFAULT()
        bStatus_Projekt = True
        stProjekt_Name = "DEMO-Version"
        DEFAULT_Var_Projekt()
        F.Create_TreeView()
        F.TreeView_Navi.SelectedNode = F.TreeView_Navi.Nodes(0)
        F.RB_ohneLueftungswaermeverluste.Checked = True
        F.RB_ohneSolargewinne.Checked = True
        F.Update_Calc()
        Return F
    End Function

    ''' <summary>Selects a node as a click does, so the old screen is saved and the new one shown.</summary>
    Function Zeige(ByVal TN As TreeNode) As Control
        Dim F As Form_Haupt = Haupt()
        F.TreeView_Navi.SelectedNode = TN
        Application.DoEvents()
        If F.Panel_Anzeige.Controls.Count = 0 Then Return Nothing
        Return F.Panel_Anzeige.Controls(0)
    End Function

End Module

Module TestHilfen

    ''' <summary>Calls a member of the program that no test can reach by name (Private handlers).</summary>
    Function Rufe(ByVal Obj As Object, ByVal Name As String, ByVal ParamArray Args() As Object) As Object
        Return Obj.GetType().GetMethod(Name, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public).Invoke(Obj, Args)
    End Function

    ''' <summary>Runs Antwort on the first open form of type T (and title) once it shows: answers a modal dialog.</summary>
    Sub BeiDialog(Of T As Form)(ByVal Antwort As Action(Of T), Optional ByVal Titel As String = Nothing)
        Dim Uhr As New Timer With {.Interval = 100}
        AddHandler Uhr.Tick, Sub()
                                 For Each F As Form In Application.OpenForms
                                     If TypeOf F Is T AndAlso F.Visible AndAlso (Titel Is Nothing OrElse F.Text = Titel) Then
                                         Uhr.Stop()
                                         Antwort(CType(F, T))
                                         Exit For
                                     End If
                                 Next
                             End Sub
        Uhr.Start()
    End Sub

    ''' <summary>
    ''' Renders a PrintDocument page by page into bitmaps, as a print preview does; Mono's
    ''' PreviewPrintController needs an installed printer, so the document's events are raised here.
    ''' </summary>
    Function Drucke(ByVal Doc As Printing.PrintDocument) As List(Of Bitmap)
        Dim Seiten As New List(Of Bitmap)
        Dim Flags As Reflection.BindingFlags = Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic
        Dim T As Type = GetType(Printing.PrintDocument)
        T.GetMethod("OnBeginPrint", Flags).Invoke(Doc, {New Printing.PrintEventArgs()})
        Dim Mehr As Boolean = True
        Do While Mehr And Seiten.Count < 100
            Dim Bild As New Bitmap(827, 1169)
            Using G As Graphics = Graphics.FromImage(Bild)
                G.Clear(Color.White)
                Dim e As New Printing.PrintPageEventArgs(G, New Rectangle(50, 50, 727, 1069), New Rectangle(0, 0, 827, 1169), Nothing)
                T.GetMethod("OnPrintPage", Flags).Invoke(Doc, {e})
                Mehr = e.HasMorePages
            End Using
            Seiten.Add(Bild)
        Loop
        T.GetMethod("OnEndPrint", Flags).Invoke(Doc, {New Printing.PrintEventArgs()})
        Return Seiten
    End Function

    ''' <summary>The DEMO project grown to two facades and three windows, through the Bearbeiten code.</summary>
    Function Zwei_Fassaden_drei_Fenster() As Form_Haupt
        Dim F As Form_Haupt = Demo()
        Fassade_Neu("Nord Fassade")
        Fenster_Neu(0, "Bad")
        Return F
    End Function

End Module

Module Antworten

    ''' <summary>Answers a message box with Yes.</summary>
    Sub Ja(ByVal M As Form)
        For Each B As Control In M.Controls
            If B.Text = "Yes" Or B.Text = "Ja" Then CType(B, Button).PerformClick()
        Next
    End Sub

End Module
