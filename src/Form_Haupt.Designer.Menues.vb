Partial Class Form_Haupt
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declaring the controls WithEvents lets methods attach to them with Handles clauses; those
    ''' handlers are unhooked from the old instance and hooked to the new one whenever a field is
    ''' reassigned, so replacing a control at runtime keeps its handlers.
    ''' </summary>
    Friend WithEvents TreeView_Navi As System.Windows.Forms.TreeView
    Friend WithEvents Panel_Anzeige As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    ''' <summary>
    ''' Each SplitContainer holds two panels split by a movable bar, and its child controls belong
    ''' to Panel1 or Panel2 rather than to the container itself.
    ''' </summary>
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    ''' <summary>
    ''' A ToolStripMenuItem shows only after it is added to this strip's Items or to a parent item's
    ''' DropDownItems, so declaring the field alone puts nothing on screen.
    ''' </summary>
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents Hauptmenue_Datei As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Untermenue_Projekt_Neu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Untermenue_Projekt_Laden As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Untermenue_Projekt_Projekt_schliessen As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Separators only draw a divider line between neighbouring items and raise no useful click.
    ''' </summary>
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Untermenue_Projekt_Speichern As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Untermenue_Projekt_speichern_unter As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Untermenue_Projekt_Programmende As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Hauptmenue_Bearbeiten As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Panel129 As System.Windows.Forms.Panel
    Friend WithEvents Button_Back As System.Windows.Forms.Button
    ''' <summary>
    ''' FileName is meaningful only after ShowDialog returns DialogResult.OK; on Cancel it keeps its
    ''' previous value.
    ''' </summary>
    Friend WithEvents OFD_Projekt As System.Windows.Forms.OpenFileDialog
    Friend WithEvents StandarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Untermenue_Extras_Standardeinstellungen As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Untermenue_Bearbeiten_NeueFassade As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Untermenue_Bearbeiten_Fassadeduplizieren As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Untermenue_Bearbeiten_NeuesFenster As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Untermenue_Bearbeiten_FensterDuplizieren As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Untermenue_Bearbeiten_FensterKopieren As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Untermenue_Bearbeiten_FensterEinfügen As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Untermenue_Bearbeiten_FensterAusschneiden As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Untermenue_Bearbeiten_FassadeLoeschen As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Untermenue_Bearbeiten_FensterLoeschen As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' A ContextMenuStrip appears only when it is assigned to a control's ContextMenuStrip property
    ''' or opened with Show.
    ''' </summary>
    Friend WithEvents CM_Fassade As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents TSMI_neue_Fassade As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' ToolStripLabel items show text only, so the buttons placed after each label raise the Click
    ''' events.
    ''' </summary>
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents TSB_Fassade_Neu As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSB_Fassade_duplizieren As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSB_Fassade_loeschen As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripLabel2 As System.Windows.Forms.ToolStripLabel
    ''' <summary>
    ''' Friend access lets other code in the same assembly reach these toolbar buttons, for example
    ''' to set Enabled.
    ''' </summary>
    Friend WithEvents TSB_Fenster_neu As System.Windows.Forms.ToolStripButton
    Friend WithEvents TSB_Fenster_ausschneiden As System.Windows.Forms.ToolStripButton
End Class
