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
        F.TreeView_Navi.SelectedNode = Nothing
        Set_StandardDEFAULT()
        bStatus_Projekt = True
        DEFAULT_Var_Projekt()
        F.Create_TreeView()
        F.TreeView_Navi.SelectedNode = F.TreeView_Navi.Nodes(0)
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
