' Sets up and drives the main window: startup wiring, the project menu, the edit menu and the
' toolbar, each handing off to project, facade and window routines. Form_Haupt_Load runs first. It
' routes clicks on every matrix panel to Matrix_Col_Change and clears the copy/cut state. It then
' reads data and opens a demo project, builds the navigation tree and recalculates. The edit-menu
' Paint handler enables items based on the tag of the selected tree node and on that same copy/cut
' state. Menu and toolbar handlers share stProjekt_Name, stProjekt_Pfad and bStatus_Projekt, which
' the project routines and the title bar read.
Partial Public Class Form_Haupt
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Order matters here: data is read before the project defaults and tree are built, and the
    ''' tree must exist before node 0 is selected and Update_Calc runs.
    ''' </summary>
    Private Sub Form_Haupt_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'Matrix_Oberflächen Panels
        For Each haupt_Pan As Panel In Panel_Matrix_Left.Controls
            haupt_Pan.BackColor = Color.Transparent
            AddHandler haupt_Pan.Click, AddressOf Matrix_Col_Change
        Next
        For Each haupt_Pan As Panel In Panel_Matrix_Right.Controls
            haupt_Pan.BackColor = Color.Transparent
            AddHandler haupt_Pan.Click, AddressOf Matrix_Col_Change
        Next


        ' An empty copy and cut indices of -1 mean nothing is available to paste; the edit menu's
        ' Paint handler tests these values to enable Paste.
        Copy_Fenster = Nothing
        iCut_Fassade = -1
        iCut_Fenster = -1

        Standard_einlesen()
        Referenz_einlesen()

        ' The program starts with a project already open under the demo name rather than with no
        ' project.
        bStatus_Projekt = True

        stProjekt_Name = "DEMO-Version"

        Me.Text = "Uwin - " & stProjekt_Name

        DEFAULT_Var_Projekt()
        Create_TreeView()
        ' This assumes Create_TreeView always produces at least one root node; an empty tree would
        ' make Nodes(0) throw.
        TreeView_Navi.SelectedNode = TreeView_Navi.Nodes(0)

        Update_Calc()
    End Sub

    ''' <summary>
    ''' Loads the project, then rebuilds the tree and title from it; stProjekt_Name must already
    ''' hold the name before the title is set.
    ''' </summary>
    Sub Projekt_Laden_direkt()
        Call Projekt_einlesen()
        'TreeView_Navi
        Call Create_TreeView()

        Me.Text = "Uwin - " & stProjekt_Name
        bStatus_Projekt = True

    End Sub

    ''' <summary>
    ''' Splits a full file path at its last backslash into folder and name, dropping the last five
    ''' characters as the extension. Example: "C:\P\abc.uwin" has length 13 and its last backslash
    ''' at 5, giving path "C:\P" and name Mid(s, 6, 13-5-5) = "abc". A path with no backslash leaves
    ''' both values unchanged.
    ''' </summary>
    Private Sub Set_stProjekt_PfadName(ByVal PfadName As String)
        Dim i_len As Short
        Dim i As Short
        i_len = Len(PfadName)
        ' The scan runs backwards so the first backslash found is the last one in the path.
        For i = i_len To 1 Step -1
            If Mid(Trim(PfadName), i, 1) = "\" Then
                stProjekt_Pfad = Microsoft.VisualBasic.Left(PfadName, i - 1)
                stProjekt_Name = Mid(PfadName, i + 1, i_len - i - 5)
                Exit For
            End If
        Next
    End Sub

#Region "Menue_Projekt"

    Private Sub Untermenue_Projekt_neu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Untermenue_Projekt_Neu.Click
        Projekt_neu()
    End Sub

    Private Sub Untermenue_Projekt_laden_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Untermenue_Projekt_Laden.Click
        Projekt_laden()
    End Sub

    Private Sub Untermenue_Projekt_Projekt_schliessen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Untermenue_Projekt_Projekt_schliessen.Click
        Projekt_schliessen()
    End Sub

    Private Sub Untermenue_Projekt_Programmende_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Untermenue_Projekt_Programmende.Click
        Me.Close()
    End Sub

    Private Sub Untermenue_Projekt_speichern_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Untermenue_Projekt_Speichern.Click
        Projekt_speichern(False, "")
    End Sub

    Private Sub Untermenue_Projekt_speichern_unter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Untermenue_Projekt_speichern_unter.Click
        Dim stfe As System.Windows.Forms.DialogResult
        ' The dialog is preloaded with the current folder plus a trailing backslash, so the user
        ' starts from the open project's location.
        Dim Form_Projekt_einrichten1 As New Form_Projekt_einrichten

        Form_Projekt_einrichten1.TB_Projektverzeichnis.Text = stProjekt_Pfad & "\"

        stfe = Form_Projekt_einrichten1.ShowDialog()

        ' The save only runs if the dialog returned OK and both name and path are non-empty;
        ' otherwise the project and title stay as they were.
        If stfe = Windows.Forms.DialogResult.OK And stProjekt_Name <> "" And stProjekt_Pfad <> "" Then
            bStatus_Projekt = True
            Me.Text = "Uwin - " & stProjekt_Name
            Projekt_speichern(False, "")
        End If


    End Sub

    Private Sub Untermenue_Projekt_XmlDateiErzeugen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Untermenue_Projekt_XmlDateiErzeugen.Click
        ' The project name is offered as the default file name. The chosen path is passed with
        ' True so Projekt_speichern takes its XML branch instead of the normal save.
        SaveFD_XML.FileName = stProjekt_Name
        If SaveFD_XML.ShowDialog() = Windows.Forms.DialogResult.OK Then
            If SaveFD_XML.FileName <> "" Then
                Projekt_speichern(True, SaveFD_XML.FileName)
            End If
        End If

    End Sub

#End Region

#Region "Menue_Bearbeiten"

    ''' <summary>
    ''' Menu states are recomputed on each repaint: everything is disabled first, then enabled by
    ''' the selected node's tag. An unrecognised tag leaves only New Facade on.
    ''' </summary>
    Private Sub Hauptmenue_Bearbeiten_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Hauptmenue_Bearbeiten.Paint
        Dim TN As TreeNode

        Untermenue_Bearbeiten_NeueFassade.Enabled = False
        Untermenue_Bearbeiten_Fassadeduplizieren.Enabled = False
        Untermenue_Bearbeiten_FassadeLoeschen.Enabled = False
        Untermenue_Bearbeiten_NeuesFenster.Enabled = False
        Untermenue_Bearbeiten_FensterEinfügen.Enabled = False
        Untermenue_Bearbeiten_FensterAusschneiden.Enabled = False
        Untermenue_Bearbeiten_FensterDuplizieren.Enabled = False
        Untermenue_Bearbeiten_FensterKopieren.Enabled = False
        Untermenue_Bearbeiten_FensterLoeschen.Enabled = False

        ' With no node selected, every edit item stays disabled, including New Facade.
        If Not IsNothing(TreeView_Navi.SelectedNode) Then
            Untermenue_Bearbeiten_NeueFassade.Enabled = True
            TN = TreeView_Navi.SelectedNode

            ' A node with no tag, or a project-level tag, only allows a new facade.
            If TN.Tag = Nothing Or TN.Tag = TAG_Projekt Or TN.Tag = TAG_Projektdaten Or TN.Tag = TAG_StandortEigenschaften Or TN.Tag = TAG_Gebaeudeinfo Then
                Untermenue_Bearbeiten_Fassadeduplizieren.Enabled = False
                Untermenue_Bearbeiten_FassadeLoeschen.Enabled = False
                Untermenue_Bearbeiten_NeuesFenster.Enabled = False
                Untermenue_Bearbeiten_FensterEinfügen.Enabled = False
                Untermenue_Bearbeiten_FensterAusschneiden.Enabled = False
                Untermenue_Bearbeiten_FensterDuplizieren.Enabled = False
                Untermenue_Bearbeiten_FensterKopieren.Enabled = False
                Untermenue_Bearbeiten_FensterLoeschen.Enabled = False

            ElseIf TN.Tag = TAG_Fassaden Or TN.Tag = TAG_Fassade Or TN.Tag = TAG_Mikroklima Or TN.Tag = TAG_Aussenlaermsituation Then
                Untermenue_Bearbeiten_Fassadeduplizieren.Enabled = True
                Untermenue_Bearbeiten_FassadeLoeschen.Enabled = True
                Untermenue_Bearbeiten_NeuesFenster.Enabled = True
                Untermenue_Bearbeiten_FensterEinfügen.Enabled = True
                Untermenue_Bearbeiten_FensterAusschneiden.Enabled = False
                Untermenue_Bearbeiten_FensterDuplizieren.Enabled = False
                Untermenue_Bearbeiten_FensterKopieren.Enabled = False
                Untermenue_Bearbeiten_FensterLoeschen.Enabled = False
            ElseIf TN.Tag = TAG_Fenster Or TN.Tag = TAG_Fensterinfo1 Or TN.Tag = TAG_Rahmeninfo1 Or TN.Tag = TAG_Rahmeninfo2 Or _
                    TN.Tag = TAG_Verglasungsinfo1 Or TN.Tag = TAG_Einbauinfo1 Or TN.Tag = TAG_Rollladenkasten Then
                Untermenue_Bearbeiten_Fassadeduplizieren.Enabled = True
                Untermenue_Bearbeiten_FassadeLoeschen.Enabled = True
                Untermenue_Bearbeiten_NeuesFenster.Enabled = True

                ' Paste is offered if a copied window carries a nonzero lfdNr or a cut is pending
                ' (iCut_Fenster of 0 or more).
                If Not Copy_Fenster.Fensterinfo.lfdNr = Nothing Or iCut_Fenster > -1 Then
                    Untermenue_Bearbeiten_FensterEinfügen.Enabled = True
                Else
                    Untermenue_Bearbeiten_FensterEinfügen.Enabled = False
                End If

                Untermenue_Bearbeiten_FensterAusschneiden.Enabled = True
                Untermenue_Bearbeiten_FensterDuplizieren.Enabled = True
                Untermenue_Bearbeiten_FensterKopieren.Enabled = True
                Untermenue_Bearbeiten_FensterLoeschen.Enabled = True
            End If
            TN = Nothing
        End If

        ' The toolbar's enabled state is refreshed together with the menu so both reflect the same
        ' selection.
        Call Update_Anzeige_ToolStripe()

    End Sub

    Private Sub Untermenue_Bearbeiten_NeueFassade_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Untermenue_Bearbeiten_NeueFassade.Click
        Fassade_Neu("neue Fassade")
    End Sub

    Private Sub Untermenue_Bearbeiten_Fassadeduplizieren_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Untermenue_Bearbeiten_Fassadeduplizieren.Click
        Fassade_Duplizieren()
    End Sub

    Private Sub Untermenue_Bearbeiten_FassadeLoeschen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Untermenue_Bearbeiten_FassadeLoeschen.Click
        Fassade_Loeschen()
    End Sub

    Private Sub Untermenue_Bearbeiten_NeuesFenster_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Untermenue_Bearbeiten_NeuesFenster.Click
        ' The new window is placed in the facade that owns the selected node, whether that node is
        ' the facade itself or one of its windows.
        Fenster_Neu(Get_IX_Fassade(TreeView_Navi.SelectedNode), "X. Bestandsfenster")
    End Sub

    Private Sub Untermenue_Bearbeiten_FensterAusschneiden_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Untermenue_Bearbeiten_FensterAusschneiden.Click
        Fenster_Ausschneiden(Get_IX_Fassade(TreeView_Navi.SelectedNode))
    End Sub

    Private Sub Untermenue_Bearbeiten_FensterDuplizieren_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Untermenue_Bearbeiten_FensterDuplizieren.Click
        Fenster_Duplizieren(Get_IX_Fassade(TreeView_Navi.SelectedNode))
    End Sub

    Private Sub Untermenue_Bearbeiten_FensterKopieren_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Untermenue_Bearbeiten_FensterKopieren.Click
        Fenster_Kopieren(Get_IX_Fassade(TreeView_Navi.SelectedNode))
    End Sub

    Private Sub Untermenue_Bearbeiten_FensterEinfügen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Untermenue_Bearbeiten_FensterEinfügen.Click
        Fenster_Einfuegen(Get_IX_Fassade(TreeView_Navi.SelectedNode))
    End Sub

    ''' <summary>
    ''' The facade index is computed first because Get_IX_Fenster needs it to find the window inside
    ''' that facade.
    ''' </summary>
    Private Sub Untermenue_Bearbeiten_FensterLoeschen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Untermenue_Bearbeiten_FensterLoeschen.Click
        Dim ix_f As Integer

        ix_f = Get_IX_Fassade(TreeView_Navi.SelectedNode)

        Fenster_Loeschen(ix_f, Get_IX_Fenster(ix_f, TreeView_Navi.SelectedNode))

    End Sub

#End Region

#Region "Toolbar"

    ''' <summary>
    ''' These toolbar buttons call the same routines as the matching Project menu items, so both
    ''' paths behave identically.
    ''' </summary>
    Private Sub TSB_Projekt_neu_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TSB_Projekt_neu.Click
        Projekt_neu()
    End Sub

    Private Sub TSB_Projekt_laden_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TSB_Projekt_laden.Click
        Projekt_laden()
    End Sub

    Private Sub TSB_Projekt_speichern_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TSB_Projekt_speichern.Click
        ' Saving through the toolbar uses the normal save with no file name, like the menu's Save
        ' item.
        Projekt_speichern(False, "")
    End Sub

#End Region

End Class
