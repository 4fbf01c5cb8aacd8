Partial Public Class Form_Haupt
    Inherits System.Windows.Forms.Form

#Region "TreeView"

    ''' <summary>
    ''' Rebuilds the whole tree from Projekt. The root holds three fixed pages first, so facade iFas
    ''' sits at root child index iFas + 3; Get_IX_Fassade, Add_NewFensterInTreeView and
    ''' Delete_FassadeInTreeView all depend on that offset.
    ''' </summary>
    Public Sub Create_TreeView()
        TreeView_Navi.Nodes.Clear()
        ' Or evaluates both sides. Either a closed project or a missing facade array leaves the
        ' tree empty after the Clear, with no root node.
        If bStatus_Projekt = False Or IsNothing(Projekt.Fassade) Then Exit Sub

        Dim TN As TreeNode = TreeView_Navi.Nodes.Add(stProjekt_Name)
        TN.Tag = TAG_Projekt
        TN.Nodes.Add("Projektdaten").Tag = TAG_Projektdaten
        TN.Nodes.Add("Standort").Tag = TAG_StandortEigenschaften
        TN.Nodes.Add("Gebäudeinformationen").Tag = TAG_Gebaeudeinfo
        ' An empty facade array runs no iterations, leaving only the three fixed pages under the
        ' root.
        For iFas As Integer = 0 To Projekt.Fassade.Length - 1
            Add_NewFassadeInTreeView(iFas)
        Next
        ' Only the root is expanded; facade nodes start collapsed, which decides what
        ' PrevVisibleNode and NextVisibleNode step through.
        TN.Expand()
    End Sub

    Public Sub Add_NewFassadeInTreeView(ByVal iFas As Integer)
        ' Nodes.Add appends at the end of the root's children, so the new node lands at iFas + 3
        ' only when facades are added in array order and the new one is the last.
        Dim TN As TreeNode = TreeView_Navi.Nodes(0).Nodes.Add(Projekt.Fassade(iFas).Bezeichnung)
        TN.Tag = TAG_Fassade
        TN.Nodes.Add("Mikroklima").Tag = TAG_Mikroklima
        TN.Nodes.Add("Außenlärmsituation").Tag = TAG_Aussenlaermsituation
        If Not IsNothing(Projekt.Fassade(iFas).Fenster) Then
            For iFen As Integer = 0 To Projekt.Fassade(iFas).Fenster.Length - 1
                Add_NewFensterInTreeView(iFas, iFen)
            Next
        End If
    End Sub

    Public Sub Add_NewFensterInTreeView(ByVal iFas As Integer, ByVal iFen As Integer)
        ' Under a facade, Mikroklima and Außenlärmsituation come first, so window iFen sits at
        ' child index iFen + 2. Example: the third window of the second facade is
        ' Nodes(0).Nodes(4).Nodes(4). The node text is the window's lfdNr.
        Dim TN As TreeNode = TreeView_Navi.Nodes(0).Nodes(iFas + 3).Nodes.Add(Projekt.Fassade(iFas).Fenster(iFen).Fensterinfo.lfdNr)
        TN.Tag = TAG_Fenster
        TN.Nodes.Add("Fensterinfo").Tag = TAG_Fensterinfo1
        TN.Nodes.Add("Rahmeninfo").Tag = TAG_Rahmeninfo1
        TN.Nodes.Add("Rahmenanteil").Tag = TAG_Rahmeninfo2
        TN.Nodes.Add("Verglasung").Tag = TAG_Verglasungsinfo1
        TN.Nodes.Add("Einbauinformationen").Tag = TAG_Einbauinfo1
        TN.Nodes.Add("Rollladenkasten").Tag = TAG_Rollladenkasten
        ' TAG_Referenzfenster matches no branch in Hauptmenue_Bearbeiten_Paint, so while this page
        ' is selected only the new-facade action is enabled.
        TN.Nodes.Add("Austauschfenster").Tag = TAG_Referenzfenster
    End Sub

    ''' <summary>
    ''' Removing a facade node moves every later facade node down by one index, so the tree and
    ''' Projekt.Fassade stay aligned only if the array loses the same element.
    ''' </summary>
    Public Sub Delete_FassadeInTreeView(ByVal iFas As Integer)
        TreeView_Navi.Nodes(0).Nodes(iFas + 3).Remove()
    End Sub

    ''' <summary>
    ''' Uses the same + 2 window offset as Add_NewFensterInTreeView; later window nodes of that
    ''' facade shift down by one.
    ''' </summary>
    Public Sub Delete_FensterInTreeView(ByVal iFas As Integer, ByVal iFen As Integer)
        TreeView_Navi.Nodes(0).Nodes(iFas + 3).Nodes(iFen + 2).Remove()
    End Sub

    ''' <summary>
    ''' Index of the facade that holds TN (the facade node or any node below it), else -1.
    ''' </summary>
    Public Function Get_IX_Fassade(ByVal TN As TreeNode) As Integer
        ' Walks up from TN through its parents to the facade node. Example: any page under the
        ' second facade reaches the root child at index 4 and returns 1. A Nothing TN, or a chain
        ' that ends above the root without a facade, returns -1; a Nothing Tag converts to 0
        ' through CByte.
        Do Until IsNothing(TN)
            If CByte(TN.Tag) = TAG_Fassade Then Return TN.Index - 3
            TN = TN.Parent
        Loop
        Return -1
    End Function

    ''' <summary>
    ''' Index of the window that holds TN (the window node or one of its screens), else -1.
    ''' </summary>
    Public Function Get_IX_Fenster(ByVal iFas As Integer, ByVal TN As TreeNode) As Integer
        ' Same upward walk, stopping at the window node, whose index minus the two fixed facade
        ' pages is the window's position. Example: Verglasung under the first window climbs to a
        ' node at index 2 and returns 0; Mikroklima, a facade or the root return -1.
        Do Until IsNothing(TN)
            If CByte(TN.Tag) = TAG_Fenster Then Return TN.Index - 2
            TN = TN.Parent
        Loop
        Return -1
    End Function

    ''' <summary>
    ''' Writes the screen shown in Panel_Anzeige back into Projekt.
    ''' </summary>
    Public Sub Save_Var()
        ' With nothing in the panel, for example after the root or a window node was selected,
        ' there is nothing to write back.
        If Panel_Anzeige.Controls.Count > 0 Then Save_Current_UC()
    End Sub

    ''' <summary>
    ''' Also fires when code sets SelectedNode, as Button_Back, Button_Forward and the right-click
    ''' handler do, so each of those paths saves the page first.
    ''' </summary>
    Private Sub TreeView_Navi_BeforeSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewCancelEventArgs) Handles TreeView_Navi.BeforeSelect
        ' The shown screen belongs to the node that is still selected.
        Save_Var()
    End Sub

    Private Sub TreeView_Navi_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView_Navi.AfterSelect
        Dim CTRL As Control = Nothing

        ' Clearing first removes the old page even when the new node has no page of its own, so
        ' the panel never shows the page of another node.
        Panel_Anzeige.Controls.Clear()
        ' A screen added to a hidden window would save its empty fields before its Load.
        If Me.Visible Then
            Select Case CByte(e.Node.Tag)
                Case TAG_Projektdaten : CTRL = New UserControl_02_Projektdaten
                Case TAG_StandortEigenschaften : CTRL = New UserControl_03_Standort
                Case TAG_Gebaeudeinfo : CTRL = New UserControl_04_Gebaeudeinfo
                Case TAG_Fassade : CTRL = New UserControl_05_Fassade
                Case TAG_Mikroklima : CTRL = New UserControl_06_Mikroklima
                Case TAG_Aussenlaermsituation : CTRL = New UserControl_07_Aussenlaermsituation
                Case TAG_Fensterinfo1 : CTRL = New UserControl_08_Fensterinfo1
                Case TAG_Rahmeninfo1 : CTRL = New UserControl_09_Rahmeninfo1
                Case TAG_Rahmeninfo2 : CTRL = New UserControl_10_Rahmenanteil
                Case TAG_Verglasungsinfo1 : CTRL = New UserControl_11_Verglasungsinfo1
                Case TAG_Einbauinfo1 : CTRL = New UserControl_13_Einbauinfo1
                Case TAG_Rollladenkasten : CTRL = New UserControl_14_Rollladenkasten
                Case TAG_Referenzfenster : CTRL = New UserControl_15_Austauschfenster
            End Select
            ' Tags with no Case, such as TAG_Projekt and TAG_Fenster, leave CTRL at Nothing, so
            ' the panel stays empty.
            If Not IsNothing(CTRL) Then Panel_Anzeige.Controls.Add(CTRL)
        End If
        ' The menu states are refreshed even while the form is hidden; Hauptmenue_Bearbeiten_Paint
        ' never reads the Nothing PaintEventArgs.
        Hauptmenue_Bearbeiten_Paint(Hauptmenue_Bearbeiten, Nothing)
    End Sub

    Private Sub TreeView_Navi_NodeMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeNodeMouseClickEventArgs) Handles TreeView_Navi.NodeMouseClick
        ' Right-clicking makes the clicked node the selection, so the context menu's actions,
        ' which read SelectedNode through Get_IX_Fassade, act on that node.
        If e.Button = Windows.Forms.MouseButtons.Right Then TreeView_Navi.SelectedNode = e.Node
    End Sub

    Private Sub Form_Haupt_Load_ContextMenu(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TreeView_Navi.ContextMenuStrip = CM_Fassade
    End Sub

    Private Sub CM_Fassade_Opening(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles CM_Fassade.Opening
        ' Recomputes the Bearbeiten states, which Update_Anzeige_ToolStripe then copies onto the
        ' TSMI items, so the context menu matches the current selection each time it opens.
        Hauptmenue_Bearbeiten_Paint(sender, Nothing)
    End Sub

    ''' <summary>
    ''' Gives the toolbar and the tree's context menu the Enabled state of the Bearbeiten items.
    ''' </summary>
    Private Sub Update_Anzeige_ToolStripe()
        ' Each item takes the value its Bearbeiten counterpart already holds, so the result is
        ' only right when this runs after those are set, as at the end of
        ' Hauptmenue_Bearbeiten_Paint.
        TSB_Fassade_Neu.Enabled = Untermenue_Bearbeiten_NeueFassade.Enabled
        TSB_Fassade_duplizieren.Enabled = Untermenue_Bearbeiten_Fassadeduplizieren.Enabled
        TSB_Fassade_loeschen.Enabled = Untermenue_Bearbeiten_FassadeLoeschen.Enabled
        TSB_Fenster_neu.Enabled = Untermenue_Bearbeiten_NeuesFenster.Enabled
        TSB_Fenster_ausschneiden.Enabled = Untermenue_Bearbeiten_FensterAusschneiden.Enabled
        TSB_Fenster_duplizieren.Enabled = Untermenue_Bearbeiten_FensterDuplizieren.Enabled
        TSB_Fenster_kopieren.Enabled = Untermenue_Bearbeiten_FensterKopieren.Enabled
        TSB_Fenster_einfuegen.Enabled = Untermenue_Bearbeiten_FensterEinfügen.Enabled
        TSB_Fenster_loeschen.Enabled = Untermenue_Bearbeiten_FensterLoeschen.Enabled
        TSMI_neue_Fassade.Enabled = Untermenue_Bearbeiten_NeueFassade.Enabled
        TSMI_Fassade_Duplizieren.Enabled = Untermenue_Bearbeiten_Fassadeduplizieren.Enabled
        TSMI_Fassade_Loeschen.Enabled = Untermenue_Bearbeiten_FassadeLoeschen.Enabled
        TSMI_Neues_Fenster.Enabled = Untermenue_Bearbeiten_NeuesFenster.Enabled
        TSMI_Fenster_ausschneiden.Enabled = Untermenue_Bearbeiten_FensterAusschneiden.Enabled
        TSMI_Fenster_Duplizieren.Enabled = Untermenue_Bearbeiten_FensterDuplizieren.Enabled
        TSMI_Fenster_Kopieren.Enabled = Untermenue_Bearbeiten_FensterKopieren.Enabled
        TSMI_Fenster_Einfügen.Enabled = Untermenue_Bearbeiten_FensterEinfügen.Enabled
        FensterLöschenToolStripMenuItem.Enabled = Untermenue_Bearbeiten_FensterLoeschen.Enabled
    End Sub

    Private Sub Matrix_Col_Change(ByVal sender As Object, ByVal e As EventArgs)
        ' All sibling panels are reset before the clicked one is coloured, so exactly one panel
        ' per container is highlighted; clicking the highlighted one keeps it orange.
        For Each Pan As Panel In CType(sender, Panel).Parent.Controls
            Pan.BackColor = Color.Transparent
        Next
        CType(sender, Panel).BackColor = Color.Orange
    End Sub

    Private Sub Button_Back_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Back.Click
        If Not IsNothing(TreeView_Navi.SelectedNode) Then
            ' PrevVisibleNode follows the displayed order and skips children of collapsed nodes;
            ' on the first node it is Nothing and the selection stays. Setting SelectedNode runs
            ' BeforeSelect, so the page is saved.
            If Not IsNothing(TreeView_Navi.SelectedNode.PrevVisibleNode) Then TreeView_Navi.SelectedNode = TreeView_Navi.SelectedNode.PrevVisibleNode
        End If
    End Sub

    Private Sub Button_Forward_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Forward.Click
        If Not IsNothing(TreeView_Navi.SelectedNode) Then
            ' Same as Button_Back in the other direction; on the last visible node the selection
            ' stays.
            If Not IsNothing(TreeView_Navi.SelectedNode.NextVisibleNode) Then TreeView_Navi.SelectedNode = TreeView_Navi.SelectedNode.NextVisibleNode
        End If
    End Sub

    Private Sub Button_Calc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Calc.Click
        ' The page is written back first so the calculation sees values that are still only on
        ' screen.
        Save_Var()
        Update_Calc()
    End Sub

#End Region

#Region "Toolbar und Kontextmenü"

    ''' <summary>
    ''' Each toolbar button and its context menu item share one handler and go through the
    ''' Bearbeiten item's Click, so the action code exists once.
    ''' </summary>
    Private Sub TSB_Fassade_Neu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSB_Fassade_Neu.Click, TSMI_neue_Fassade.Click
        Untermenue_Bearbeiten_NeueFassade.PerformClick()
    End Sub

    Private Sub TSB_Fassade_duplizieren_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSB_Fassade_duplizieren.Click, TSMI_Fassade_Duplizieren.Click
        Untermenue_Bearbeiten_Fassadeduplizieren.PerformClick()
    End Sub

    Private Sub TSB_Fassade_loeschen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSB_Fassade_loeschen.Click, TSMI_Fassade_Loeschen.Click
        Untermenue_Bearbeiten_FassadeLoeschen.PerformClick()
    End Sub

    Private Sub TSB_Fenster_neu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSB_Fenster_neu.Click, TSMI_Neues_Fenster.Click
        Untermenue_Bearbeiten_NeuesFenster.PerformClick()
    End Sub

    Private Sub TSB_Fenster_ausschneiden_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSB_Fenster_ausschneiden.Click, TSMI_Fenster_ausschneiden.Click
        Untermenue_Bearbeiten_FensterAusschneiden.PerformClick()
    End Sub

    Private Sub TSB_Fenster_duplizieren_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSB_Fenster_duplizieren.Click, TSMI_Fenster_Duplizieren.Click
        Untermenue_Bearbeiten_FensterDuplizieren.PerformClick()
    End Sub

    Private Sub TSB_Fenster_kopieren_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSB_Fenster_kopieren.Click, TSMI_Fenster_Kopieren.Click
        Untermenue_Bearbeiten_FensterKopieren.PerformClick()
    End Sub

    Private Sub TSB_Fenster_einfuegen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSB_Fenster_einfuegen.Click, TSMI_Fenster_Einfügen.Click
        Untermenue_Bearbeiten_FensterEinfügen.PerformClick()
    End Sub

    Private Sub TSB_Fenster_loeschen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSB_Fenster_loeschen.Click, FensterLöschenToolStripMenuItem.Click
        Untermenue_Bearbeiten_FensterLoeschen.PerformClick()
    End Sub

#End Region

#Region "Datei und Extras"

    Private Sub OFD_Projekt_FileOk(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OFD_Projekt.FileOk
        ' Mono's dialog returns '/' between folders.
        Set_stProjekt_PfadName(OFD_Projekt.FileName.Replace("/", "\"))
        ' The name and folder are set first, so Projekt_Laden_direkt titles the window with the
        ' chosen project's name.
        Projekt_Laden_direkt()
    End Sub

    Private Sub Untermenue_Extras_Standardeinstellungen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Untermenue_Extras_Standardeinstellungen.Click
        Dim Dialog_Standard As New Dialog_Standardeinstellungen
        ' The dialog's handlers write into DEFAULT_Projekt before OK: only OK keeps them.
        Dim DEFAULT_Vorher As DEFAULT_Projekt_DATA = DEFAULT_Projekt
        If Dialog_Standard.ShowDialog() <> Windows.Forms.DialogResult.OK Then DEFAULT_Projekt = DEFAULT_Vorher
    End Sub

    Private Sub ReferenzwerteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReferenzwerteToolStripMenuItem.Click
        Dim Dialog_Referenz As New Dialog_ReferenzFenster
        Dialog_Referenz.ShowDialog()
    End Sub

    Private Sub Form_Haupt_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' The next start reads the defaults, the last project folder and the catalogue of this run.
        Standard_speichern()
        Referenz_speichern()
    End Sub

#End Region

End Class
