Partial Class Form_Haupt
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets any method of this partial class handle these items' events through a
    ''' Handles clause, and assigning a new instance to the field moves those handlers to the new
    ''' object. Friend keeps the fields visible within the assembly only.
    ''' </summary>
    Friend WithEvents TSMI_Fassade_Loeschen As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' A ToolStripSeparator only draws a divider between neighbouring menu entries and carries no
    ''' command of its own.
    ''' </summary>
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TSMI_Neues_Fenster As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSMI_Fenster_ausschneiden As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSMI_Fenster_Duplizieren As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSMI_Fenster_Kopieren As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSMI_Fenster_Einfügen As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FensterLöschenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

#Region "Labels etc."
    ''' <summary>
    ''' The TableLayoutPanel places its child controls in a grid of rows and columns, so a label's
    ''' position comes from its cell, not from its Location.
    ''' </summary>
    Friend WithEvents TLP_Ergebnisse As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel34 As System.Windows.Forms.Panel
    ''' <summary>
    ''' The four Label_Erg_ fields (FasFen aside) pair by suffix Uw, Aw, Qe and CO2 with the
    ''' Label_Erg_..._Dif fields declared near the end of this region.
    ''' </summary>
    Friend WithEvents Label_Erg_FasFen As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Panel35 As System.Windows.Forms.Panel
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Panel36 As System.Windows.Forms.Panel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label_Erg_CO2 As System.Windows.Forms.Label
    Friend WithEvents Label_Erg_Qe As System.Windows.Forms.Label
    Friend WithEvents Label_Erg_Aw As System.Windows.Forms.Label
    Friend WithEvents Label_Erg_Uw As System.Windows.Forms.Label
    Friend WithEvents TB_txtFehler As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents ReportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Button_Calc As System.Windows.Forms.Button
    Friend WithEvents Panel37 As System.Windows.Forms.Panel
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    ''' <summary>
    ''' Each _Dif label has a matching Label_Erg_ field with the same suffix, so a new result
    ''' quantity would need both fields.
    ''' </summary>
    Friend WithEvents Label_Erg_Uw_Dif As System.Windows.Forms.Label
    Friend WithEvents Label_Erg_Aw_Dif As System.Windows.Forms.Label
    Friend WithEvents Label_Erg_Qe_Dif As System.Windows.Forms.Label
    Friend WithEvents Label_Erg_CO2_Dif As System.Windows.Forms.Label
    ''' <summary>
    ''' A ToolTip is a component rather than a control, and one instance can hold a separate tip
    ''' text for each control it is given through SetToolTip.
    ''' </summary>
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents HilfeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InfoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
#End Region
    Friend WithEvents ReferenzfensterImportierenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ErgebnisseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' An ImageList stores images that controls look up by integer index or by key.
    ''' </summary>
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents ProjektAusdruckToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSMI_SeiteEinrichten As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSMI_Druckvorschau As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSMI_ProjektAusdruck_Drucken As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PageSetupDialog1 As System.Windows.Forms.PageSetupDialog
    ''' <summary>
    ''' PrintDocument raises PrintPage once for each page, and the page setup, preview and print
    ''' dialogs below act only on the document assigned to their Document property.
    ''' </summary>
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents HandbuchToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Radio buttons in the same container uncheck one another automatically while AutoCheck stays
    ''' enabled, which is its default.
    ''' </summary>
    Friend WithEvents RB_ohneLueftungswaermeverluste As System.Windows.Forms.RadioButton
End Class
