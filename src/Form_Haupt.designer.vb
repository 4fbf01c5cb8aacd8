Partial Class Form_Haupt
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_Haupt))
        Me.CM_Fassade = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.TSMI_neue_Fassade = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMI_Fassade_Duplizieren = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMI_Fassade_Loeschen = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripSeparator()
        Me.TSMI_Neues_Fenster = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMI_Fenster_ausschneiden = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMI_Fenster_Duplizieren = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMI_Fenster_Kopieren = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMI_Fenster_Einfügen = New System.Windows.Forms.ToolStripMenuItem()
        Me.FensterLöschenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Panel_Anzeige = New System.Windows.Forms.Panel()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.TreeView_Navi = New System.Windows.Forms.TreeView()
        Me.Panel37 = New System.Windows.Forms.Panel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.TLP_Ergebnisse = New System.Windows.Forms.TableLayoutPanel()
        Me.Label_Erg_CO2_Aus = New System.Windows.Forms.Label()
        Me.Label_Erg_CO2 = New System.Windows.Forms.Label()
        Me.Label_Erg_Qe_Aus = New System.Windows.Forms.Label()
        Me.Label_Erg_Qe = New System.Windows.Forms.Label()
        Me.Label_Erg_Aw_Aus = New System.Windows.Forms.Label()
        Me.Label_Erg_Aw = New System.Windows.Forms.Label()
        Me.Label_Erg_Uw_Aus = New System.Windows.Forms.Label()
        Me.Label_Erg_Uw = New System.Windows.Forms.Label()
        Me.Label_Erg_FasFen = New System.Windows.Forms.Label()
        Me.Panel34 = New System.Windows.Forms.Panel()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Panel35 = New System.Windows.Forms.Panel()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Panel36 = New System.Windows.Forms.Panel()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label_Erg_Uw_Dif = New System.Windows.Forms.Label()
        Me.Label_Erg_Aw_Dif = New System.Windows.Forms.Label()
        Me.Label_Erg_Qe_Dif = New System.Windows.Forms.Label()
        Me.Label_Erg_CO2_Dif = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer()
        Me.Panel129 = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel_Matrix_Left = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.Panel18 = New System.Windows.Forms.Panel()
        Me.Panel19 = New System.Windows.Forms.Panel()
        Me.Panel20 = New System.Windows.Forms.Panel()
        Me.Panel21 = New System.Windows.Forms.Panel()
        Me.Panel22 = New System.Windows.Forms.Panel()
        Me.Panel23 = New System.Windows.Forms.Panel()
        Me.Panel24 = New System.Windows.Forms.Panel()
        Me.Panel25 = New System.Windows.Forms.Panel()
        Me.Panel26 = New System.Windows.Forms.Panel()
        Me.Panel27 = New System.Windows.Forms.Panel()
        Me.Panel28 = New System.Windows.Forms.Panel()
        Me.Panel29 = New System.Windows.Forms.Panel()
        Me.Panel30 = New System.Windows.Forms.Panel()
        Me.Panel31 = New System.Windows.Forms.Panel()
        Me.Panel32 = New System.Windows.Forms.Panel()
        Me.Panel33 = New System.Windows.Forms.Panel()
        Me.Button_Forward = New System.Windows.Forms.Button()
        Me.Panel_Matrix_Right = New System.Windows.Forms.Panel()
        Me.Panel256 = New System.Windows.Forms.Panel()
        Me.Panel260 = New System.Windows.Forms.Panel()
        Me.Panel261 = New System.Windows.Forms.Panel()
        Me.Panel263 = New System.Windows.Forms.Panel()
        Me.Panel264 = New System.Windows.Forms.Panel()
        Me.Panel268 = New System.Windows.Forms.Panel()
        Me.Panel269 = New System.Windows.Forms.Panel()
        Me.Panel271 = New System.Windows.Forms.Panel()
        Me.Panel272 = New System.Windows.Forms.Panel()
        Me.Panel276 = New System.Windows.Forms.Panel()
        Me.Panel277 = New System.Windows.Forms.Panel()
        Me.Panel278 = New System.Windows.Forms.Panel()
        Me.Panel279 = New System.Windows.Forms.Panel()
        Me.Panel280 = New System.Windows.Forms.Panel()
        Me.Panel282 = New System.Windows.Forms.Panel()
        Me.Panel284 = New System.Windows.Forms.Panel()
        Me.Panel286 = New System.Windows.Forms.Panel()
        Me.Panel287 = New System.Windows.Forms.Panel()
        Me.Panel289 = New System.Windows.Forms.Panel()
        Me.Panel290 = New System.Windows.Forms.Panel()
        Me.Panel291 = New System.Windows.Forms.Panel()
        Me.Panel293 = New System.Windows.Forms.Panel()
        Me.Panel294 = New System.Windows.Forms.Panel()
        Me.Panel297 = New System.Windows.Forms.Panel()
        Me.Panel298 = New System.Windows.Forms.Panel()
        Me.Panel301 = New System.Windows.Forms.Panel()
        Me.Panel302 = New System.Windows.Forms.Panel()
        Me.Panel305 = New System.Windows.Forms.Panel()
        Me.Panel306 = New System.Windows.Forms.Panel()
        Me.Panel309 = New System.Windows.Forms.Panel()
        Me.Button_Back = New System.Windows.Forms.Button()
        Me.Button_Calc = New System.Windows.Forms.Button()
        Me.TB_txtFehler = New System.Windows.Forms.TextBox()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.Hauptmenue_Datei = New System.Windows.Forms.ToolStripMenuItem()
        Me.Untermenue_Projekt_Neu = New System.Windows.Forms.ToolStripMenuItem()
        Me.Untermenue_Projekt_Laden = New System.Windows.Forms.ToolStripMenuItem()
        Me.Untermenue_Projekt_Projekt_schliessen = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripSeparator()
        Me.Untermenue_Projekt_Speichern = New System.Windows.Forms.ToolStripMenuItem()
        Me.Untermenue_Projekt_speichern_unter = New System.Windows.Forms.ToolStripMenuItem()
        Me.Untermenue_Projekt_XmlDateiErzeugen = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripSeparator()
        Me.Untermenue_Projekt_Programmende = New System.Windows.Forms.ToolStripMenuItem()
        Me.Hauptmenue_Bearbeiten = New System.Windows.Forms.ToolStripMenuItem()
        Me.Untermenue_Bearbeiten_NeueFassade = New System.Windows.Forms.ToolStripMenuItem()
        Me.Untermenue_Bearbeiten_Fassadeduplizieren = New System.Windows.Forms.ToolStripMenuItem()
        Me.Untermenue_Bearbeiten_FassadeLoeschen = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripSeparator()
        Me.Untermenue_Bearbeiten_NeuesFenster = New System.Windows.Forms.ToolStripMenuItem()
        Me.Untermenue_Bearbeiten_FensterAusschneiden = New System.Windows.Forms.ToolStripMenuItem()
        Me.Untermenue_Bearbeiten_FensterDuplizieren = New System.Windows.Forms.ToolStripMenuItem()
        Me.Untermenue_Bearbeiten_FensterKopieren = New System.Windows.Forms.ToolStripMenuItem()
        Me.Untermenue_Bearbeiten_FensterEinfügen = New System.Windows.Forms.ToolStripMenuItem()
        Me.Untermenue_Bearbeiten_FensterLoeschen = New System.Windows.Forms.ToolStripMenuItem()
        Me.StandarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Untermenue_Extras_Standardeinstellungen = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ReferenzwerteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReferenzfensterImportierenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem9 = New System.Windows.Forms.ToolStripSeparator()
        Me.ReferenzfensterWählenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProjektAusdruckToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMI_SeiteEinrichten = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMI_Druckvorschau = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMI_ProjektAusdruck_Drucken = New System.Windows.Forms.ToolStripMenuItem()
        Me.ZusammenfassungToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.HilfeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InfoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HandbuchToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ErgebnisseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OFD_Projekt = New System.Windows.Forms.OpenFileDialog()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.TSB_Projekt_neu = New System.Windows.Forms.ToolStripButton()
        Me.TSB_Projekt_laden = New System.Windows.Forms.ToolStripButton()
        Me.TSB_Projekt_speichern = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.TSB_Fassade_Neu = New System.Windows.Forms.ToolStripButton()
        Me.TSB_Fassade_duplizieren = New System.Windows.Forms.ToolStripButton()
        Me.TSB_Fassade_loeschen = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel()
        Me.TSB_Fenster_neu = New System.Windows.Forms.ToolStripButton()
        Me.TSB_Fenster_ausschneiden = New System.Windows.Forms.ToolStripButton()
        Me.TSB_Fenster_duplizieren = New System.Windows.Forms.ToolStripButton()
        Me.TSB_Fenster_kopieren = New System.Windows.Forms.ToolStripButton()
        Me.TSB_Fenster_einfuegen = New System.Windows.Forms.ToolStripButton()
        Me.TSB_Fenster_loeschen = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripLabel3 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripLabel4 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripLabel5 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.PageSetupDialog1 = New System.Windows.Forms.PageSetupDialog()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.RB_ohneLueftungswaermeverluste = New System.Windows.Forms.RadioButton()
        Me.RB_mitLueftungswaermeverluste = New System.Windows.Forms.RadioButton()
        Me.RB_mitSolargewinne = New System.Windows.Forms.RadioButton()
        Me.RB_ohneSolargewinne = New System.Windows.Forms.RadioButton()
        Me.Panel38 = New System.Windows.Forms.Panel()
        Me.Panel39 = New System.Windows.Forms.Panel()
        Me.PrintPreviewDialog2 = New System.Windows.Forms.PrintPreviewDialog()
        Me.PrintDocument2 = New System.Drawing.Printing.PrintDocument()
        Me.PageSetupDialog2 = New System.Windows.Forms.PageSetupDialog()
        Me.PrintDialog2 = New System.Windows.Forms.PrintDialog()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.SaveFD_XML = New System.Windows.Forms.SaveFileDialog()
        Me.CM_Fassade.SuspendLayout()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel37.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.TLP_Ergebnisse.SuspendLayout()
        Me.Panel34.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel35.SuspendLayout()
        Me.Panel36.SuspendLayout()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        Me.Panel129.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.Panel_Matrix_Left.SuspendLayout()
        Me.Panel_Matrix_Right.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.Panel38.SuspendLayout()
        Me.Panel39.SuspendLayout()
        Me.SuspendLayout()
        '
        'CM_Fassade
        '
        Me.CM_Fassade.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSMI_neue_Fassade, Me.TSMI_Fassade_Duplizieren, Me.TSMI_Fassade_Loeschen, Me.ToolStripMenuItem4, Me.TSMI_Neues_Fenster, Me.TSMI_Fenster_ausschneiden, Me.TSMI_Fenster_Duplizieren, Me.TSMI_Fenster_Kopieren, Me.TSMI_Fenster_Einfügen, Me.FensterLöschenToolStripMenuItem})
        Me.CM_Fassade.Name = "ContextMenu_TreeView"
        Me.CM_Fassade.Size = New System.Drawing.Size(180, 208)
        '
        'TSMI_neue_Fassade
        '
        Me.TSMI_neue_Fassade.Name = "TSMI_neue_Fassade"
        Me.TSMI_neue_Fassade.Size = New System.Drawing.Size(179, 22)
        Me.TSMI_neue_Fassade.Text = "& neue Fassade"
        '
        'TSMI_Fassade_Duplizieren
        '
        Me.TSMI_Fassade_Duplizieren.Name = "TSMI_Fassade_Duplizieren"
        Me.TSMI_Fassade_Duplizieren.Size = New System.Drawing.Size(179, 22)
        Me.TSMI_Fassade_Duplizieren.Text = "Fassade du&plizieren"
        '
        'TSMI_Fassade_Loeschen
        '
        Me.TSMI_Fassade_Loeschen.Name = "TSMI_Fassade_Loeschen"
        Me.TSMI_Fassade_Loeschen.Size = New System.Drawing.Size(179, 22)
        Me.TSMI_Fassade_Loeschen.Text = "Fassade lö&schen"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(176, 6)
        '
        'TSMI_Neues_Fenster
        '
        Me.TSMI_Neues_Fenster.Name = "TSMI_Neues_Fenster"
        Me.TSMI_Neues_Fenster.Size = New System.Drawing.Size(179, 22)
        Me.TSMI_Neues_Fenster.Text = "neues &Fenster"
        '
        'TSMI_Fenster_ausschneiden
        '
        Me.TSMI_Fenster_ausschneiden.Name = "TSMI_Fenster_ausschneiden"
        Me.TSMI_Fenster_ausschneiden.Size = New System.Drawing.Size(179, 22)
        Me.TSMI_Fenster_ausschneiden.Text = "Fenster &ausschneiden"
        '
        'TSMI_Fenster_Duplizieren
        '
        Me.TSMI_Fenster_Duplizieren.Name = "TSMI_Fenster_Duplizieren"
        Me.TSMI_Fenster_Duplizieren.Size = New System.Drawing.Size(179, 22)
        Me.TSMI_Fenster_Duplizieren.Text = "Fenster &duplizieren"
        '
        'TSMI_Fenster_Kopieren
        '
        Me.TSMI_Fenster_Kopieren.Name = "TSMI_Fenster_Kopieren"
        Me.TSMI_Fenster_Kopieren.Size = New System.Drawing.Size(179, 22)
        Me.TSMI_Fenster_Kopieren.Text = "Fenster &kopieren"
        '
        'TSMI_Fenster_Einfügen
        '
        Me.TSMI_Fenster_Einfügen.Name = "TSMI_Fenster_Einfügen"
        Me.TSMI_Fenster_Einfügen.Size = New System.Drawing.Size(179, 22)
        Me.TSMI_Fenster_Einfügen.Text = "Fenster &einfügen"
        '
        'FensterLöschenToolStripMenuItem
        '
        Me.FensterLöschenToolStripMenuItem.Name = "FensterLöschenToolStripMenuItem"
        Me.FensterLöschenToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.FensterLöschenToolStripMenuItem.Text = "Fenster &löschen"
        '
        'Panel_Anzeige
        '
        Me.Panel_Anzeige.AutoScroll = True
        Me.Panel_Anzeige.BackColor = System.Drawing.Color.AliceBlue
        Me.Panel_Anzeige.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Panel_Anzeige.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_Anzeige.Location = New System.Drawing.Point(0, 0)
        Me.Panel_Anzeige.Name = "Panel_Anzeige"
        Me.Panel_Anzeige.Size = New System.Drawing.Size(839, 586)
        Me.Panel_Anzeige.TabIndex = 1
        '
        'SplitContainer1
        '
        Me.SplitContainer1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 49)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.Panel3)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.SplitContainer2)
        Me.SplitContainer1.Size = New System.Drawing.Size(1008, 661)
        Me.SplitContainer1.SplitterDistance = 163
        Me.SplitContainer1.TabIndex = 4
        '
        'Panel3
        '
        Me.Panel3.BackgroundImage = CType(resources.GetObject("Panel3.BackgroundImage"), System.Drawing.Image)
        Me.Panel3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel3.Controls.Add(Me.TreeView_Navi)
        Me.Panel3.Controls.Add(Me.Panel37)
        Me.Panel3.Controls.Add(Me.Panel2)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(161, 659)
        Me.Panel3.TabIndex = 3
        '
        'TreeView_Navi
        '
        Me.TreeView_Navi.BackColor = System.Drawing.Color.PowderBlue
        Me.TreeView_Navi.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TreeView_Navi.Location = New System.Drawing.Point(0, 148)
        Me.TreeView_Navi.Name = "TreeView_Navi"
        Me.TreeView_Navi.Size = New System.Drawing.Size(161, 345)
        Me.TreeView_Navi.TabIndex = 0
        '
        'Panel37
        '
        Me.Panel37.BackColor = System.Drawing.Color.White
        Me.Panel37.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Panel37.Controls.Add(Me.PictureBox1)
        Me.Panel37.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel37.Location = New System.Drawing.Point(0, 0)
        Me.Panel37.Name = "Panel37"
        Me.Panel37.Size = New System.Drawing.Size(161, 148)
        Me.Panel37.TabIndex = 3
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = CType(resources.GetObject("PictureBox1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(161, 148)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.TLP_Ergebnisse)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(0, 493)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(161, 166)
        Me.Panel2.TabIndex = 2
        '
        'TLP_Ergebnisse
        '
        Me.TLP_Ergebnisse.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TLP_Ergebnisse.ColumnCount = 4
        Me.TLP_Ergebnisse.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 39.0!))
        Me.TLP_Ergebnisse.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TLP_Ergebnisse.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TLP_Ergebnisse.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TLP_Ergebnisse.Controls.Add(Me.Label_Erg_CO2_Aus, 2, 4)
        Me.TLP_Ergebnisse.Controls.Add(Me.Label_Erg_CO2, 1, 4)
        Me.TLP_Ergebnisse.Controls.Add(Me.Label_Erg_Qe_Aus, 2, 3)
        Me.TLP_Ergebnisse.Controls.Add(Me.Label_Erg_Qe, 1, 3)
        Me.TLP_Ergebnisse.Controls.Add(Me.Label_Erg_Aw_Aus, 2, 2)
        Me.TLP_Ergebnisse.Controls.Add(Me.Label_Erg_Aw, 1, 2)
        Me.TLP_Ergebnisse.Controls.Add(Me.Label_Erg_Uw_Aus, 2, 1)
        Me.TLP_Ergebnisse.Controls.Add(Me.Label_Erg_Uw, 1, 1)
        Me.TLP_Ergebnisse.Controls.Add(Me.Label_Erg_FasFen, 0, 0)
        Me.TLP_Ergebnisse.Controls.Add(Me.Panel34, 0, 1)
        Me.TLP_Ergebnisse.Controls.Add(Me.Panel1, 0, 2)
        Me.TLP_Ergebnisse.Controls.Add(Me.Panel35, 0, 3)
        Me.TLP_Ergebnisse.Controls.Add(Me.Panel36, 0, 4)
        Me.TLP_Ergebnisse.Controls.Add(Me.Label10, 1, 0)
        Me.TLP_Ergebnisse.Controls.Add(Me.Label12, 3, 0)
        Me.TLP_Ergebnisse.Controls.Add(Me.Label_Erg_Uw_Dif, 3, 1)
        Me.TLP_Ergebnisse.Controls.Add(Me.Label_Erg_Aw_Dif, 3, 2)
        Me.TLP_Ergebnisse.Controls.Add(Me.Label_Erg_Qe_Dif, 3, 3)
        Me.TLP_Ergebnisse.Controls.Add(Me.Label_Erg_CO2_Dif, 3, 4)
        Me.TLP_Ergebnisse.Controls.Add(Me.Label11, 2, 0)
        Me.TLP_Ergebnisse.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TLP_Ergebnisse.Location = New System.Drawing.Point(0, 0)
        Me.TLP_Ergebnisse.Name = "TLP_Ergebnisse"
        Me.TLP_Ergebnisse.RowCount = 5
        Me.TLP_Ergebnisse.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TLP_Ergebnisse.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TLP_Ergebnisse.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TLP_Ergebnisse.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TLP_Ergebnisse.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TLP_Ergebnisse.Size = New System.Drawing.Size(161, 166)
        Me.TLP_Ergebnisse.TabIndex = 2
        '
        'Label_Erg_CO2_Aus
        '
        Me.Label_Erg_CO2_Aus.AutoSize = True
        Me.Label_Erg_CO2_Aus.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_Erg_CO2_Aus.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Erg_CO2_Aus.Location = New System.Drawing.Point(84, 133)
        Me.Label_Erg_CO2_Aus.Name = "Label_Erg_CO2_Aus"
        Me.Label_Erg_CO2_Aus.Size = New System.Drawing.Size(33, 32)
        Me.Label_Erg_CO2_Aus.TabIndex = 16
        Me.Label_Erg_CO2_Aus.Text = "     "
        Me.Label_Erg_CO2_Aus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label_Erg_CO2_Aus, "durch die Fenster bedingter jährlicher CO2-Ausstoß")
        '
        'Label_Erg_CO2
        '
        Me.Label_Erg_CO2.AutoSize = True
        Me.Label_Erg_CO2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_Erg_CO2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Erg_CO2.Location = New System.Drawing.Point(44, 133)
        Me.Label_Erg_CO2.Name = "Label_Erg_CO2"
        Me.Label_Erg_CO2.Size = New System.Drawing.Size(33, 32)
        Me.Label_Erg_CO2.TabIndex = 12
        Me.Label_Erg_CO2.Text = "     "
        Me.Label_Erg_CO2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label_Erg_CO2, "durch die Fenster bedingter jährlicher CO2-Ausstoß")
        '
        'Label_Erg_Qe_Aus
        '
        Me.Label_Erg_Qe_Aus.AutoSize = True
        Me.Label_Erg_Qe_Aus.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_Erg_Qe_Aus.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Erg_Qe_Aus.Location = New System.Drawing.Point(84, 100)
        Me.Label_Erg_Qe_Aus.Name = "Label_Erg_Qe_Aus"
        Me.Label_Erg_Qe_Aus.Size = New System.Drawing.Size(33, 32)
        Me.Label_Erg_Qe_Aus.TabIndex = 15
        Me.Label_Erg_Qe_Aus.Text = "     "
        Me.Label_Erg_Qe_Aus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label_Erg_Qe_Aus, "durch die Fenster bedingter jährlicher Endenergiebedarf der Heizung")
        '
        'Label_Erg_Qe
        '
        Me.Label_Erg_Qe.AutoSize = True
        Me.Label_Erg_Qe.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_Erg_Qe.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Erg_Qe.Location = New System.Drawing.Point(44, 100)
        Me.Label_Erg_Qe.Name = "Label_Erg_Qe"
        Me.Label_Erg_Qe.Size = New System.Drawing.Size(33, 32)
        Me.Label_Erg_Qe.TabIndex = 11
        Me.Label_Erg_Qe.Text = "     "
        Me.Label_Erg_Qe.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label_Erg_Qe, "durch die Fenster bedingter jährlicher Endenergiebedarf der Heizung")
        '
        'Label_Erg_Aw_Aus
        '
        Me.Label_Erg_Aw_Aus.AutoSize = True
        Me.Label_Erg_Aw_Aus.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_Erg_Aw_Aus.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Erg_Aw_Aus.Location = New System.Drawing.Point(84, 67)
        Me.Label_Erg_Aw_Aus.Name = "Label_Erg_Aw_Aus"
        Me.Label_Erg_Aw_Aus.Size = New System.Drawing.Size(33, 32)
        Me.Label_Erg_Aw_Aus.TabIndex = 14
        Me.Label_Erg_Aw_Aus.Text = "     "
        Me.Label_Erg_Aw_Aus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label_Erg_Aw_Aus, "Summe aller Fensterflächen")
        '
        'Label_Erg_Aw
        '
        Me.Label_Erg_Aw.AutoSize = True
        Me.Label_Erg_Aw.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_Erg_Aw.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Erg_Aw.Location = New System.Drawing.Point(44, 67)
        Me.Label_Erg_Aw.Name = "Label_Erg_Aw"
        Me.Label_Erg_Aw.Size = New System.Drawing.Size(33, 32)
        Me.Label_Erg_Aw.TabIndex = 10
        Me.Label_Erg_Aw.Text = "     "
        Me.Label_Erg_Aw.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label_Erg_Aw, "Summe aller Fensterflächen")
        '
        'Label_Erg_Uw_Aus
        '
        Me.Label_Erg_Uw_Aus.AutoSize = True
        Me.Label_Erg_Uw_Aus.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_Erg_Uw_Aus.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Erg_Uw_Aus.Location = New System.Drawing.Point(84, 34)
        Me.Label_Erg_Uw_Aus.Name = "Label_Erg_Uw_Aus"
        Me.Label_Erg_Uw_Aus.Size = New System.Drawing.Size(33, 32)
        Me.Label_Erg_Uw_Aus.TabIndex = 13
        Me.Label_Erg_Uw_Aus.Text = "     "
        Me.Label_Erg_Uw_Aus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label_Erg_Uw_Aus, "flächengewichteter Mittelwert aller Fenster")
        '
        'Label_Erg_Uw
        '
        Me.Label_Erg_Uw.AutoSize = True
        Me.Label_Erg_Uw.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_Erg_Uw.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Erg_Uw.Location = New System.Drawing.Point(44, 34)
        Me.Label_Erg_Uw.Name = "Label_Erg_Uw"
        Me.Label_Erg_Uw.Size = New System.Drawing.Size(33, 32)
        Me.Label_Erg_Uw.TabIndex = 9
        Me.Label_Erg_Uw.Text = "     "
        Me.Label_Erg_Uw.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label_Erg_Uw, "flächengewichteter Mittelwert aller Fenster")
        '
        'Label_Erg_FasFen
        '
        Me.Label_Erg_FasFen.AutoSize = True
        Me.Label_Erg_FasFen.BackColor = System.Drawing.Color.Khaki
        Me.Label_Erg_FasFen.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_Erg_FasFen.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Erg_FasFen.Location = New System.Drawing.Point(1, 1)
        Me.Label_Erg_FasFen.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Erg_FasFen.Name = "Label_Erg_FasFen"
        Me.Label_Erg_FasFen.Size = New System.Drawing.Size(39, 32)
        Me.Label_Erg_FasFen.TabIndex = 7
        Me.Label_Erg_FasFen.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel34
        '
        Me.Panel34.Controls.Add(Me.Label13)
        Me.Panel34.Controls.Add(Me.Label3)
        Me.Panel34.Controls.Add(Me.Label2)
        Me.Panel34.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel34.Location = New System.Drawing.Point(1, 34)
        Me.Panel34.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel34.Name = "Panel34"
        Me.Panel34.Size = New System.Drawing.Size(39, 32)
        Me.Panel34.TabIndex = 0
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(-1, 13)
        Me.Label13.Margin = New System.Windows.Forms.Padding(0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(40, 12)
        Me.Label13.TabIndex = 2
        Me.Label13.Text = "[W/m²K]"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(9, 3)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(14, 12)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "W"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(-1, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(15, 13)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "U"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label14)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(1, 67)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(39, 32)
        Me.Panel1.TabIndex = 4
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(4, 13)
        Me.Label14.Margin = New System.Windows.Forms.Padding(0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(22, 12)
        Me.Label14.TabIndex = 4
        Me.Label14.Text = "[m²]"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(9, 3)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(14, 12)
        Me.Label8.TabIndex = 3
        Me.Label8.Text = "W"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(-1, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(14, 13)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "A"
        '
        'Panel35
        '
        Me.Panel35.Controls.Add(Me.Label15)
        Me.Panel35.Controls.Add(Me.Label9)
        Me.Panel35.Controls.Add(Me.Label6)
        Me.Panel35.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel35.Location = New System.Drawing.Point(1, 100)
        Me.Panel35.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel35.Name = "Panel35"
        Me.Panel35.Size = New System.Drawing.Size(39, 32)
        Me.Panel35.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.Panel35, "Bilanz erfasst alle Fenster des Gebäudes")
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(-1, 13)
        Me.Label15.Margin = New System.Windows.Forms.Padding(0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(38, 12)
        Me.Label15.TabIndex = 5
        Me.Label15.Text = "[kWh/a]"
        Me.ToolTip1.SetToolTip(Me.Label15, "Bilanz erfasst alle Fenster des Gebäudes")
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(9, 3)
        Me.Label9.Margin = New System.Windows.Forms.Padding(0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(7, 12)
        Me.Label9.TabIndex = 4
        Me.Label9.Text = "E"
        Me.ToolTip1.SetToolTip(Me.Label9, "Bilanz erfasst alle Fenster des Gebäudes")
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(-1, 0)
        Me.Label6.Margin = New System.Windows.Forms.Padding(0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(41, 13)
        Me.Label6.TabIndex = 2
        Me.Label6.Text = "Q   ges"
        Me.ToolTip1.SetToolTip(Me.Label6, "Bilanz erfasst alle Fenster des Gebäudes")
        '
        'Panel36
        '
        Me.Panel36.Controls.Add(Me.Label16)
        Me.Panel36.Controls.Add(Me.Label5)
        Me.Panel36.Controls.Add(Me.Label7)
        Me.Panel36.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel36.Location = New System.Drawing.Point(1, 133)
        Me.Panel36.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel36.Name = "Panel36"
        Me.Panel36.Size = New System.Drawing.Size(39, 32)
        Me.Panel36.TabIndex = 6
        Me.ToolTip1.SetToolTip(Me.Panel36, "Bilanz erfasst alle Fenster des Gebäudes")
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(4, 13)
        Me.Label16.Margin = New System.Windows.Forms.Padding(0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(29, 12)
        Me.Label16.TabIndex = 6
        Me.Label16.Text = "[kg/a]"
        Me.ToolTip1.SetToolTip(Me.Label16, "Bilanz erfasst alle Fenster des Gebäudes")
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(15, 3)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(6, 12)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "2"
        Me.ToolTip1.SetToolTip(Me.Label5, "Bilanz erfasst alle Fenster des Gebäudes")
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(-2, 0)
        Me.Label7.Margin = New System.Windows.Forms.Padding(0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(45, 13)
        Me.Label7.TabIndex = 2
        Me.Label7.Text = "CO  ges"
        Me.ToolTip1.SetToolTip(Me.Label7, "Bilanz erfasst alle Fenster des Gebäudes")
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Khaki
        Me.Label10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(41, 1)
        Me.Label10.Margin = New System.Windows.Forms.Padding(0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(39, 32)
        Me.Label10.TabIndex = 13
        Me.Label10.Text = "Be-" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "stand"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Khaki
        Me.Label12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold)
        Me.Label12.Location = New System.Drawing.Point(121, 1)
        Me.Label12.Margin = New System.Windows.Forms.Padding(0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(39, 32)
        Me.Label12.TabIndex = 19
        Me.Label12.Text = "Diff."
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label12, "Differenz zu Referenzfenster(n)")
        '
        'Label_Erg_Uw_Dif
        '
        Me.Label_Erg_Uw_Dif.AutoSize = True
        Me.Label_Erg_Uw_Dif.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_Erg_Uw_Dif.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Erg_Uw_Dif.Location = New System.Drawing.Point(124, 34)
        Me.Label_Erg_Uw_Dif.Name = "Label_Erg_Uw_Dif"
        Me.Label_Erg_Uw_Dif.Size = New System.Drawing.Size(33, 32)
        Me.Label_Erg_Uw_Dif.TabIndex = 20
        Me.Label_Erg_Uw_Dif.Text = "     "
        Me.Label_Erg_Uw_Dif.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label_Erg_Uw_Dif, "U-Wert Differenz bei Fensteraustausch")
        '
        'Label_Erg_Aw_Dif
        '
        Me.Label_Erg_Aw_Dif.AutoSize = True
        Me.Label_Erg_Aw_Dif.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_Erg_Aw_Dif.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Erg_Aw_Dif.Location = New System.Drawing.Point(124, 67)
        Me.Label_Erg_Aw_Dif.Name = "Label_Erg_Aw_Dif"
        Me.Label_Erg_Aw_Dif.Size = New System.Drawing.Size(33, 32)
        Me.Label_Erg_Aw_Dif.TabIndex = 21
        Me.Label_Erg_Aw_Dif.Text = "     "
        Me.Label_Erg_Aw_Dif.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label_Erg_Aw_Dif, "Fensterflächen-Differenz bei Fensteraustausch")
        '
        'Label_Erg_Qe_Dif
        '
        Me.Label_Erg_Qe_Dif.AutoSize = True
        Me.Label_Erg_Qe_Dif.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_Erg_Qe_Dif.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Erg_Qe_Dif.Location = New System.Drawing.Point(124, 100)
        Me.Label_Erg_Qe_Dif.Name = "Label_Erg_Qe_Dif"
        Me.Label_Erg_Qe_Dif.Size = New System.Drawing.Size(33, 32)
        Me.Label_Erg_Qe_Dif.TabIndex = 22
        Me.Label_Erg_Qe_Dif.Text = "     "
        Me.Label_Erg_Qe_Dif.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label_Erg_Qe_Dif, "jährliche Endenergieeinsparung durch Fensteraustausch")
        '
        'Label_Erg_CO2_Dif
        '
        Me.Label_Erg_CO2_Dif.AutoSize = True
        Me.Label_Erg_CO2_Dif.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_Erg_CO2_Dif.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Erg_CO2_Dif.Location = New System.Drawing.Point(124, 133)
        Me.Label_Erg_CO2_Dif.Name = "Label_Erg_CO2_Dif"
        Me.Label_Erg_CO2_Dif.Size = New System.Drawing.Size(33, 32)
        Me.Label_Erg_CO2_Dif.TabIndex = 23
        Me.Label_Erg_CO2_Dif.Text = "     "
        Me.Label_Erg_CO2_Dif.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label_Erg_CO2_Dif, "jährliche CO2-Einsparung durch Fensteraustausch")
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Khaki
        Me.Label11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(81, 1)
        Me.Label11.Margin = New System.Windows.Forms.Padding(0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(39, 32)
        Me.Label11.TabIndex = 24
        Me.Label11.Text = "Aus-" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "tausch"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(161, 166)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Ergebnis"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SplitContainer2
        '
        Me.SplitContainer2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer2.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer2.Name = "SplitContainer2"
        Me.SplitContainer2.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.Controls.Add(Me.Panel_Anzeige)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Panel129)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.BackColor = System.Drawing.Color.Wheat
        Me.SplitContainer2.Panel2.Controls.Add(Me.TB_txtFehler)
        Me.SplitContainer2.Size = New System.Drawing.Size(841, 661)
        Me.SplitContainer2.SplitterDistance = 611
        Me.SplitContainer2.TabIndex = 0
        '
        'Panel129
        '
        Me.Panel129.BackColor = System.Drawing.Color.Wheat
        Me.Panel129.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel129.Controls.Add(Me.TableLayoutPanel2)
        Me.Panel129.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel129.Location = New System.Drawing.Point(0, 586)
        Me.Panel129.Name = "Panel129"
        Me.Panel129.Size = New System.Drawing.Size(839, 23)
        Me.Panel129.TabIndex = 2
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 5
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 364.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 379.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.Panel_Matrix_Left, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Button_Forward, 3, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel_Matrix_Right, 4, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Button_Back, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Button_Calc, 2, 0)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(837, 21)
        Me.TableLayoutPanel2.TabIndex = 110
        '
        'Panel_Matrix_Left
        '
        Me.Panel_Matrix_Left.Controls.Add(Me.Panel4)
        Me.Panel_Matrix_Left.Controls.Add(Me.Panel5)
        Me.Panel_Matrix_Left.Controls.Add(Me.Panel6)
        Me.Panel_Matrix_Left.Controls.Add(Me.Panel7)
        Me.Panel_Matrix_Left.Controls.Add(Me.Panel8)
        Me.Panel_Matrix_Left.Controls.Add(Me.Panel9)
        Me.Panel_Matrix_Left.Controls.Add(Me.Panel10)
        Me.Panel_Matrix_Left.Controls.Add(Me.Panel11)
        Me.Panel_Matrix_Left.Controls.Add(Me.Panel12)
        Me.Panel_Matrix_Left.Controls.Add(Me.Panel13)
        Me.Panel_Matrix_Left.Controls.Add(Me.Panel14)
        Me.Panel_Matrix_Left.Controls.Add(Me.Panel15)
        Me.Panel_Matrix_Left.Controls.Add(Me.Panel16)
        Me.Panel_Matrix_Left.Controls.Add(Me.Panel17)
        Me.Panel_Matrix_Left.Controls.Add(Me.Panel18)
        Me.Panel_Matrix_Left.Controls.Add(Me.Panel19)
        Me.Panel_Matrix_Left.Controls.Add(Me.Panel20)
        Me.Panel_Matrix_Left.Controls.Add(Me.Panel21)
        Me.Panel_Matrix_Left.Controls.Add(Me.Panel22)
        Me.Panel_Matrix_Left.Controls.Add(Me.Panel23)
        Me.Panel_Matrix_Left.Controls.Add(Me.Panel24)
        Me.Panel_Matrix_Left.Controls.Add(Me.Panel25)
        Me.Panel_Matrix_Left.Controls.Add(Me.Panel26)
        Me.Panel_Matrix_Left.Controls.Add(Me.Panel27)
        Me.Panel_Matrix_Left.Controls.Add(Me.Panel28)
        Me.Panel_Matrix_Left.Controls.Add(Me.Panel29)
        Me.Panel_Matrix_Left.Controls.Add(Me.Panel30)
        Me.Panel_Matrix_Left.Controls.Add(Me.Panel31)
        Me.Panel_Matrix_Left.Controls.Add(Me.Panel32)
        Me.Panel_Matrix_Left.Controls.Add(Me.Panel33)
        Me.Panel_Matrix_Left.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel_Matrix_Left.Location = New System.Drawing.Point(3, 3)
        Me.Panel_Matrix_Left.Name = "Panel_Matrix_Left"
        Me.Panel_Matrix_Left.Size = New System.Drawing.Size(358, 15)
        Me.Panel_Matrix_Left.TabIndex = 111
        '
        'Panel4
        '
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel4.Location = New System.Drawing.Point(348, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(12, 15)
        Me.Panel4.TabIndex = 75
        '
        'Panel5
        '
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel5.Location = New System.Drawing.Point(336, 0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(12, 15)
        Me.Panel5.TabIndex = 77
        '
        'Panel6
        '
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel6.Location = New System.Drawing.Point(324, 0)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(12, 15)
        Me.Panel6.TabIndex = 53
        '
        'Panel7
        '
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel7.Location = New System.Drawing.Point(312, 0)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(12, 15)
        Me.Panel7.TabIndex = 48
        '
        'Panel8
        '
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel8.Location = New System.Drawing.Point(300, 0)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(12, 15)
        Me.Panel8.TabIndex = 76
        '
        'Panel9
        '
        Me.Panel9.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel9.Location = New System.Drawing.Point(288, 0)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(12, 15)
        Me.Panel9.TabIndex = 79
        '
        'Panel10
        '
        Me.Panel10.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel10.Location = New System.Drawing.Point(276, 0)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(12, 15)
        Me.Panel10.TabIndex = 54
        '
        'Panel11
        '
        Me.Panel11.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel11.Location = New System.Drawing.Point(264, 0)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(12, 15)
        Me.Panel11.TabIndex = 49
        '
        'Panel12
        '
        Me.Panel12.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel12.Location = New System.Drawing.Point(252, 0)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(12, 15)
        Me.Panel12.TabIndex = 78
        '
        'Panel13
        '
        Me.Panel13.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel13.Location = New System.Drawing.Point(240, 0)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(12, 15)
        Me.Panel13.TabIndex = 81
        '
        'Panel14
        '
        Me.Panel14.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel14.Location = New System.Drawing.Point(228, 0)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(12, 15)
        Me.Panel14.TabIndex = 51
        '
        'Panel15
        '
        Me.Panel15.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel15.Location = New System.Drawing.Point(216, 0)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(12, 15)
        Me.Panel15.TabIndex = 83
        '
        'Panel16
        '
        Me.Panel16.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel16.Location = New System.Drawing.Point(204, 0)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(12, 15)
        Me.Panel16.TabIndex = 50
        '
        'Panel17
        '
        Me.Panel17.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel17.Location = New System.Drawing.Point(192, 0)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(12, 15)
        Me.Panel17.TabIndex = 80
        '
        'Panel18
        '
        Me.Panel18.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel18.Location = New System.Drawing.Point(180, 0)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(12, 15)
        Me.Panel18.TabIndex = 82
        '
        'Panel19
        '
        Me.Panel19.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel19.Location = New System.Drawing.Point(168, 0)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(12, 15)
        Me.Panel19.TabIndex = 52
        '
        'Panel20
        '
        Me.Panel20.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel20.Location = New System.Drawing.Point(156, 0)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(12, 15)
        Me.Panel20.TabIndex = 20
        '
        'Panel21
        '
        Me.Panel21.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel21.Location = New System.Drawing.Point(144, 0)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(12, 15)
        Me.Panel21.TabIndex = 32
        '
        'Panel22
        '
        Me.Panel22.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel22.Location = New System.Drawing.Point(132, 0)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(12, 15)
        Me.Panel22.TabIndex = 30
        '
        'Panel23
        '
        Me.Panel23.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel23.Location = New System.Drawing.Point(120, 0)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New System.Drawing.Size(12, 15)
        Me.Panel23.TabIndex = 21
        '
        'Panel24
        '
        Me.Panel24.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel24.Location = New System.Drawing.Point(108, 0)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(12, 15)
        Me.Panel24.TabIndex = 33
        '
        'Panel25
        '
        Me.Panel25.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel25.Location = New System.Drawing.Point(96, 0)
        Me.Panel25.Name = "Panel25"
        Me.Panel25.Size = New System.Drawing.Size(12, 15)
        Me.Panel25.TabIndex = 31
        '
        'Panel26
        '
        Me.Panel26.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel26.Location = New System.Drawing.Point(84, 0)
        Me.Panel26.Name = "Panel26"
        Me.Panel26.Size = New System.Drawing.Size(12, 15)
        Me.Panel26.TabIndex = 22
        '
        'Panel27
        '
        Me.Panel27.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel27.Location = New System.Drawing.Point(72, 0)
        Me.Panel27.Name = "Panel27"
        Me.Panel27.Size = New System.Drawing.Size(12, 15)
        Me.Panel27.TabIndex = 28
        '
        'Panel28
        '
        Me.Panel28.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel28.Location = New System.Drawing.Point(60, 0)
        Me.Panel28.Name = "Panel28"
        Me.Panel28.Size = New System.Drawing.Size(12, 15)
        Me.Panel28.TabIndex = 23
        '
        'Panel29
        '
        Me.Panel29.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel29.Location = New System.Drawing.Point(48, 0)
        Me.Panel29.Name = "Panel29"
        Me.Panel29.Size = New System.Drawing.Size(12, 15)
        Me.Panel29.TabIndex = 29
        '
        'Panel30
        '
        Me.Panel30.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel30.Location = New System.Drawing.Point(36, 0)
        Me.Panel30.Name = "Panel30"
        Me.Panel30.Size = New System.Drawing.Size(12, 15)
        Me.Panel30.TabIndex = 24
        '
        'Panel31
        '
        Me.Panel31.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel31.Location = New System.Drawing.Point(24, 0)
        Me.Panel31.Name = "Panel31"
        Me.Panel31.Size = New System.Drawing.Size(12, 15)
        Me.Panel31.TabIndex = 26
        '
        'Panel32
        '
        Me.Panel32.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel32.Location = New System.Drawing.Point(12, 0)
        Me.Panel32.Name = "Panel32"
        Me.Panel32.Size = New System.Drawing.Size(12, 15)
        Me.Panel32.TabIndex = 25
        '
        'Panel33
        '
        Me.Panel33.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel33.Location = New System.Drawing.Point(0, 0)
        Me.Panel33.Name = "Panel33"
        Me.Panel33.Size = New System.Drawing.Size(12, 15)
        Me.Panel33.TabIndex = 27
        '
        'Button_Forward
        '
        Me.Button_Forward.BackgroundImage = CType(resources.GetObject("Button_Forward.BackgroundImage"), System.Drawing.Image)
        Me.Button_Forward.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_Forward.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button_Forward.Location = New System.Drawing.Point(428, 3)
        Me.Button_Forward.Name = "Button_Forward"
        Me.Button_Forward.Size = New System.Drawing.Size(25, 15)
        Me.Button_Forward.TabIndex = 105
        Me.Button_Forward.UseVisualStyleBackColor = True
        '
        'Panel_Matrix_Right
        '
        Me.Panel_Matrix_Right.Controls.Add(Me.Panel256)
        Me.Panel_Matrix_Right.Controls.Add(Me.Panel260)
        Me.Panel_Matrix_Right.Controls.Add(Me.Panel261)
        Me.Panel_Matrix_Right.Controls.Add(Me.Panel263)
        Me.Panel_Matrix_Right.Controls.Add(Me.Panel264)
        Me.Panel_Matrix_Right.Controls.Add(Me.Panel268)
        Me.Panel_Matrix_Right.Controls.Add(Me.Panel269)
        Me.Panel_Matrix_Right.Controls.Add(Me.Panel271)
        Me.Panel_Matrix_Right.Controls.Add(Me.Panel272)
        Me.Panel_Matrix_Right.Controls.Add(Me.Panel276)
        Me.Panel_Matrix_Right.Controls.Add(Me.Panel277)
        Me.Panel_Matrix_Right.Controls.Add(Me.Panel278)
        Me.Panel_Matrix_Right.Controls.Add(Me.Panel279)
        Me.Panel_Matrix_Right.Controls.Add(Me.Panel280)
        Me.Panel_Matrix_Right.Controls.Add(Me.Panel282)
        Me.Panel_Matrix_Right.Controls.Add(Me.Panel284)
        Me.Panel_Matrix_Right.Controls.Add(Me.Panel286)
        Me.Panel_Matrix_Right.Controls.Add(Me.Panel287)
        Me.Panel_Matrix_Right.Controls.Add(Me.Panel289)
        Me.Panel_Matrix_Right.Controls.Add(Me.Panel290)
        Me.Panel_Matrix_Right.Controls.Add(Me.Panel291)
        Me.Panel_Matrix_Right.Controls.Add(Me.Panel293)
        Me.Panel_Matrix_Right.Controls.Add(Me.Panel294)
        Me.Panel_Matrix_Right.Controls.Add(Me.Panel297)
        Me.Panel_Matrix_Right.Controls.Add(Me.Panel298)
        Me.Panel_Matrix_Right.Controls.Add(Me.Panel301)
        Me.Panel_Matrix_Right.Controls.Add(Me.Panel302)
        Me.Panel_Matrix_Right.Controls.Add(Me.Panel305)
        Me.Panel_Matrix_Right.Controls.Add(Me.Panel306)
        Me.Panel_Matrix_Right.Controls.Add(Me.Panel309)
        Me.Panel_Matrix_Right.Location = New System.Drawing.Point(459, 3)
        Me.Panel_Matrix_Right.Name = "Panel_Matrix_Right"
        Me.Panel_Matrix_Right.Size = New System.Drawing.Size(359, 15)
        Me.Panel_Matrix_Right.TabIndex = 109
        '
        'Panel256
        '
        Me.Panel256.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel256.Location = New System.Drawing.Point(-1, 0)
        Me.Panel256.Name = "Panel256"
        Me.Panel256.Size = New System.Drawing.Size(12, 15)
        Me.Panel256.TabIndex = 75
        '
        'Panel260
        '
        Me.Panel260.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel260.Location = New System.Drawing.Point(11, 0)
        Me.Panel260.Name = "Panel260"
        Me.Panel260.Size = New System.Drawing.Size(12, 15)
        Me.Panel260.TabIndex = 77
        '
        'Panel261
        '
        Me.Panel261.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel261.Location = New System.Drawing.Point(23, 0)
        Me.Panel261.Name = "Panel261"
        Me.Panel261.Size = New System.Drawing.Size(12, 15)
        Me.Panel261.TabIndex = 53
        '
        'Panel263
        '
        Me.Panel263.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel263.Location = New System.Drawing.Point(35, 0)
        Me.Panel263.Name = "Panel263"
        Me.Panel263.Size = New System.Drawing.Size(12, 15)
        Me.Panel263.TabIndex = 48
        '
        'Panel264
        '
        Me.Panel264.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel264.Location = New System.Drawing.Point(47, 0)
        Me.Panel264.Name = "Panel264"
        Me.Panel264.Size = New System.Drawing.Size(12, 15)
        Me.Panel264.TabIndex = 76
        '
        'Panel268
        '
        Me.Panel268.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel268.Location = New System.Drawing.Point(59, 0)
        Me.Panel268.Name = "Panel268"
        Me.Panel268.Size = New System.Drawing.Size(12, 15)
        Me.Panel268.TabIndex = 79
        '
        'Panel269
        '
        Me.Panel269.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel269.Location = New System.Drawing.Point(71, 0)
        Me.Panel269.Name = "Panel269"
        Me.Panel269.Size = New System.Drawing.Size(12, 15)
        Me.Panel269.TabIndex = 54
        '
        'Panel271
        '
        Me.Panel271.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel271.Location = New System.Drawing.Point(83, 0)
        Me.Panel271.Name = "Panel271"
        Me.Panel271.Size = New System.Drawing.Size(12, 15)
        Me.Panel271.TabIndex = 49
        '
        'Panel272
        '
        Me.Panel272.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel272.Location = New System.Drawing.Point(95, 0)
        Me.Panel272.Name = "Panel272"
        Me.Panel272.Size = New System.Drawing.Size(12, 15)
        Me.Panel272.TabIndex = 78
        '
        'Panel276
        '
        Me.Panel276.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel276.Location = New System.Drawing.Point(107, 0)
        Me.Panel276.Name = "Panel276"
        Me.Panel276.Size = New System.Drawing.Size(12, 15)
        Me.Panel276.TabIndex = 81
        '
        'Panel277
        '
        Me.Panel277.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel277.Location = New System.Drawing.Point(119, 0)
        Me.Panel277.Name = "Panel277"
        Me.Panel277.Size = New System.Drawing.Size(12, 15)
        Me.Panel277.TabIndex = 51
        '
        'Panel278
        '
        Me.Panel278.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel278.Location = New System.Drawing.Point(131, 0)
        Me.Panel278.Name = "Panel278"
        Me.Panel278.Size = New System.Drawing.Size(12, 15)
        Me.Panel278.TabIndex = 83
        '
        'Panel279
        '
        Me.Panel279.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel279.Location = New System.Drawing.Point(143, 0)
        Me.Panel279.Name = "Panel279"
        Me.Panel279.Size = New System.Drawing.Size(12, 15)
        Me.Panel279.TabIndex = 50
        '
        'Panel280
        '
        Me.Panel280.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel280.Location = New System.Drawing.Point(155, 0)
        Me.Panel280.Name = "Panel280"
        Me.Panel280.Size = New System.Drawing.Size(12, 15)
        Me.Panel280.TabIndex = 80
        '
        'Panel282
        '
        Me.Panel282.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel282.Location = New System.Drawing.Point(167, 0)
        Me.Panel282.Name = "Panel282"
        Me.Panel282.Size = New System.Drawing.Size(12, 15)
        Me.Panel282.TabIndex = 82
        '
        'Panel284
        '
        Me.Panel284.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel284.Location = New System.Drawing.Point(179, 0)
        Me.Panel284.Name = "Panel284"
        Me.Panel284.Size = New System.Drawing.Size(12, 15)
        Me.Panel284.TabIndex = 52
        '
        'Panel286
        '
        Me.Panel286.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel286.Location = New System.Drawing.Point(191, 0)
        Me.Panel286.Name = "Panel286"
        Me.Panel286.Size = New System.Drawing.Size(12, 15)
        Me.Panel286.TabIndex = 20
        '
        'Panel287
        '
        Me.Panel287.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel287.Location = New System.Drawing.Point(203, 0)
        Me.Panel287.Name = "Panel287"
        Me.Panel287.Size = New System.Drawing.Size(12, 15)
        Me.Panel287.TabIndex = 32
        '
        'Panel289
        '
        Me.Panel289.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel289.Location = New System.Drawing.Point(215, 0)
        Me.Panel289.Name = "Panel289"
        Me.Panel289.Size = New System.Drawing.Size(12, 15)
        Me.Panel289.TabIndex = 30
        '
        'Panel290
        '
        Me.Panel290.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel290.Location = New System.Drawing.Point(227, 0)
        Me.Panel290.Name = "Panel290"
        Me.Panel290.Size = New System.Drawing.Size(12, 15)
        Me.Panel290.TabIndex = 21
        '
        'Panel291
        '
        Me.Panel291.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel291.Location = New System.Drawing.Point(239, 0)
        Me.Panel291.Name = "Panel291"
        Me.Panel291.Size = New System.Drawing.Size(12, 15)
        Me.Panel291.TabIndex = 33
        '
        'Panel293
        '
        Me.Panel293.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel293.Location = New System.Drawing.Point(251, 0)
        Me.Panel293.Name = "Panel293"
        Me.Panel293.Size = New System.Drawing.Size(12, 15)
        Me.Panel293.TabIndex = 31
        '
        'Panel294
        '
        Me.Panel294.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel294.Location = New System.Drawing.Point(263, 0)
        Me.Panel294.Name = "Panel294"
        Me.Panel294.Size = New System.Drawing.Size(12, 15)
        Me.Panel294.TabIndex = 22
        '
        'Panel297
        '
        Me.Panel297.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel297.Location = New System.Drawing.Point(275, 0)
        Me.Panel297.Name = "Panel297"
        Me.Panel297.Size = New System.Drawing.Size(12, 15)
        Me.Panel297.TabIndex = 28
        '
        'Panel298
        '
        Me.Panel298.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel298.Location = New System.Drawing.Point(287, 0)
        Me.Panel298.Name = "Panel298"
        Me.Panel298.Size = New System.Drawing.Size(12, 15)
        Me.Panel298.TabIndex = 23
        '
        'Panel301
        '
        Me.Panel301.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel301.Location = New System.Drawing.Point(299, 0)
        Me.Panel301.Name = "Panel301"
        Me.Panel301.Size = New System.Drawing.Size(12, 15)
        Me.Panel301.TabIndex = 29
        '
        'Panel302
        '
        Me.Panel302.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel302.Location = New System.Drawing.Point(311, 0)
        Me.Panel302.Name = "Panel302"
        Me.Panel302.Size = New System.Drawing.Size(12, 15)
        Me.Panel302.TabIndex = 24
        '
        'Panel305
        '
        Me.Panel305.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel305.Location = New System.Drawing.Point(323, 0)
        Me.Panel305.Name = "Panel305"
        Me.Panel305.Size = New System.Drawing.Size(12, 15)
        Me.Panel305.TabIndex = 26
        '
        'Panel306
        '
        Me.Panel306.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel306.Location = New System.Drawing.Point(335, 0)
        Me.Panel306.Name = "Panel306"
        Me.Panel306.Size = New System.Drawing.Size(12, 15)
        Me.Panel306.TabIndex = 25
        '
        'Panel309
        '
        Me.Panel309.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel309.Location = New System.Drawing.Point(347, 0)
        Me.Panel309.Name = "Panel309"
        Me.Panel309.Size = New System.Drawing.Size(12, 15)
        Me.Panel309.TabIndex = 27
        '
        'Button_Back
        '
        Me.Button_Back.BackgroundImage = CType(resources.GetObject("Button_Back.BackgroundImage"), System.Drawing.Image)
        Me.Button_Back.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_Back.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button_Back.Location = New System.Drawing.Point(367, 3)
        Me.Button_Back.Name = "Button_Back"
        Me.Button_Back.Size = New System.Drawing.Size(25, 15)
        Me.Button_Back.TabIndex = 106
        Me.Button_Back.UseVisualStyleBackColor = True
        '
        'Button_Calc
        '
        Me.Button_Calc.BackgroundImage = CType(resources.GetObject("Button_Calc.BackgroundImage"), System.Drawing.Image)
        Me.Button_Calc.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_Calc.Location = New System.Drawing.Point(398, 3)
        Me.Button_Calc.Name = "Button_Calc"
        Me.Button_Calc.Size = New System.Drawing.Size(24, 15)
        Me.Button_Calc.TabIndex = 112
        Me.Button_Calc.UseVisualStyleBackColor = True
        '
        'TB_txtFehler
        '
        Me.TB_txtFehler.BackColor = System.Drawing.Color.PaleTurquoise
        Me.TB_txtFehler.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TB_txtFehler.ForeColor = System.Drawing.Color.Red
        Me.TB_txtFehler.Location = New System.Drawing.Point(0, 0)
        Me.TB_txtFehler.Multiline = True
        Me.TB_txtFehler.Name = "TB_txtFehler"
        Me.TB_txtFehler.ReadOnly = True
        Me.TB_txtFehler.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TB_txtFehler.Size = New System.Drawing.Size(839, 44)
        Me.TB_txtFehler.TabIndex = 1
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Hauptmenue_Datei, Me.Hauptmenue_Bearbeiten, Me.StandarToolStripMenuItem, Me.ReportToolStripMenuItem, Me.HilfeToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1008, 24)
        Me.MenuStrip1.TabIndex = 4
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'Hauptmenue_Datei
        '
        Me.Hauptmenue_Datei.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Untermenue_Projekt_Neu, Me.Untermenue_Projekt_Laden, Me.Untermenue_Projekt_Projekt_schliessen, Me.ToolStripMenuItem2, Me.Untermenue_Projekt_Speichern, Me.Untermenue_Projekt_speichern_unter, Me.Untermenue_Projekt_XmlDateiErzeugen, Me.ToolStripMenuItem3, Me.Untermenue_Projekt_Programmende})
        Me.Hauptmenue_Datei.Name = "Hauptmenue_Datei"
        Me.Hauptmenue_Datei.Size = New System.Drawing.Size(44, 20)
        Me.Hauptmenue_Datei.Text = "&Datei"
        '
        'Untermenue_Projekt_Neu
        '
        Me.Untermenue_Projekt_Neu.Enabled = False
        Me.Untermenue_Projekt_Neu.Name = "Untermenue_Projekt_Neu"
        Me.Untermenue_Projekt_Neu.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.Untermenue_Projekt_Neu.Size = New System.Drawing.Size(183, 22)
        Me.Untermenue_Projekt_Neu.Text = "&Neues Projekt"
        '
        'Untermenue_Projekt_Laden
        '
        Me.Untermenue_Projekt_Laden.Enabled = False
        Me.Untermenue_Projekt_Laden.Name = "Untermenue_Projekt_Laden"
        Me.Untermenue_Projekt_Laden.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.L), System.Windows.Forms.Keys)
        Me.Untermenue_Projekt_Laden.Size = New System.Drawing.Size(183, 22)
        Me.Untermenue_Projekt_Laden.Text = "&Projekt öffnen"
        '
        'Untermenue_Projekt_Projekt_schliessen
        '
        Me.Untermenue_Projekt_Projekt_schliessen.Enabled = False
        Me.Untermenue_Projekt_Projekt_schliessen.Name = "Untermenue_Projekt_Projekt_schliessen"
        Me.Untermenue_Projekt_Projekt_schliessen.Size = New System.Drawing.Size(183, 22)
        Me.Untermenue_Projekt_Projekt_schliessen.Text = "Projekt s&chließen"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(180, 6)
        '
        'Untermenue_Projekt_Speichern
        '
        Me.Untermenue_Projekt_Speichern.Enabled = False
        Me.Untermenue_Projekt_Speichern.Name = "Untermenue_Projekt_Speichern"
        Me.Untermenue_Projekt_Speichern.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.Untermenue_Projekt_Speichern.Size = New System.Drawing.Size(183, 22)
        Me.Untermenue_Projekt_Speichern.Text = "&Speichern"
        '
        'Untermenue_Projekt_speichern_unter
        '
        Me.Untermenue_Projekt_speichern_unter.Enabled = False
        Me.Untermenue_Projekt_speichern_unter.Name = "Untermenue_Projekt_speichern_unter"
        Me.Untermenue_Projekt_speichern_unter.Size = New System.Drawing.Size(183, 22)
        Me.Untermenue_Projekt_speichern_unter.Text = "Speichern &unter"
        '
        'Untermenue_Projekt_XmlDateiErzeugen
        '
        Me.Untermenue_Projekt_XmlDateiErzeugen.Enabled = False
        Me.Untermenue_Projekt_XmlDateiErzeugen.Name = "Untermenue_Projekt_XmlDateiErzeugen"
        Me.Untermenue_Projekt_XmlDateiErzeugen.Size = New System.Drawing.Size(183, 22)
        Me.Untermenue_Projekt_XmlDateiErzeugen.Text = "xml-Datei erzeugen"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(180, 6)
        '
        'Untermenue_Projekt_Programmende
        '
        Me.Untermenue_Projekt_Programmende.Name = "Untermenue_Projekt_Programmende"
        Me.Untermenue_Projekt_Programmende.Size = New System.Drawing.Size(183, 22)
        Me.Untermenue_Projekt_Programmende.Text = "&Beenden"
        '
        'Hauptmenue_Bearbeiten
        '
        Me.Hauptmenue_Bearbeiten.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Untermenue_Bearbeiten_NeueFassade, Me.Untermenue_Bearbeiten_Fassadeduplizieren, Me.Untermenue_Bearbeiten_FassadeLoeschen, Me.ToolStripMenuItem6, Me.Untermenue_Bearbeiten_NeuesFenster, Me.Untermenue_Bearbeiten_FensterAusschneiden, Me.Untermenue_Bearbeiten_FensterDuplizieren, Me.Untermenue_Bearbeiten_FensterKopieren, Me.Untermenue_Bearbeiten_FensterEinfügen, Me.Untermenue_Bearbeiten_FensterLoeschen})
        Me.Hauptmenue_Bearbeiten.Name = "Hauptmenue_Bearbeiten"
        Me.Hauptmenue_Bearbeiten.Size = New System.Drawing.Size(71, 20)
        Me.Hauptmenue_Bearbeiten.Text = "&Bearbeiten"
        '
        'Untermenue_Bearbeiten_NeueFassade
        '
        Me.Untermenue_Bearbeiten_NeueFassade.Name = "Untermenue_Bearbeiten_NeueFassade"
        Me.Untermenue_Bearbeiten_NeueFassade.Size = New System.Drawing.Size(182, 22)
        Me.Untermenue_Bearbeiten_NeueFassade.Text = "neue &Fassade"
        '
        'Untermenue_Bearbeiten_Fassadeduplizieren
        '
        Me.Untermenue_Bearbeiten_Fassadeduplizieren.Name = "Untermenue_Bearbeiten_Fassadeduplizieren"
        Me.Untermenue_Bearbeiten_Fassadeduplizieren.Size = New System.Drawing.Size(182, 22)
        Me.Untermenue_Bearbeiten_Fassadeduplizieren.Text = "Fassade &duplizieren"
        '
        'Untermenue_Bearbeiten_FassadeLoeschen
        '
        Me.Untermenue_Bearbeiten_FassadeLoeschen.Name = "Untermenue_Bearbeiten_FassadeLoeschen"
        Me.Untermenue_Bearbeiten_FassadeLoeschen.Size = New System.Drawing.Size(182, 22)
        Me.Untermenue_Bearbeiten_FassadeLoeschen.Text = "Fassade löschen"
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(179, 6)
        '
        'Untermenue_Bearbeiten_NeuesFenster
        '
        Me.Untermenue_Bearbeiten_NeuesFenster.Name = "Untermenue_Bearbeiten_NeuesFenster"
        Me.Untermenue_Bearbeiten_NeuesFenster.Size = New System.Drawing.Size(182, 22)
        Me.Untermenue_Bearbeiten_NeuesFenster.Text = "neues Fenster"
        '
        'Untermenue_Bearbeiten_FensterAusschneiden
        '
        Me.Untermenue_Bearbeiten_FensterAusschneiden.Name = "Untermenue_Bearbeiten_FensterAusschneiden"
        Me.Untermenue_Bearbeiten_FensterAusschneiden.Size = New System.Drawing.Size(182, 22)
        Me.Untermenue_Bearbeiten_FensterAusschneiden.Text = "Fenster  ausschneiden"
        '
        'Untermenue_Bearbeiten_FensterDuplizieren
        '
        Me.Untermenue_Bearbeiten_FensterDuplizieren.Name = "Untermenue_Bearbeiten_FensterDuplizieren"
        Me.Untermenue_Bearbeiten_FensterDuplizieren.Size = New System.Drawing.Size(182, 22)
        Me.Untermenue_Bearbeiten_FensterDuplizieren.Text = "Fenster duplizieren"
        '
        'Untermenue_Bearbeiten_FensterKopieren
        '
        Me.Untermenue_Bearbeiten_FensterKopieren.Name = "Untermenue_Bearbeiten_FensterKopieren"
        Me.Untermenue_Bearbeiten_FensterKopieren.Size = New System.Drawing.Size(182, 22)
        Me.Untermenue_Bearbeiten_FensterKopieren.Text = "Fenster kopieren"
        '
        'Untermenue_Bearbeiten_FensterEinfügen
        '
        Me.Untermenue_Bearbeiten_FensterEinfügen.Name = "Untermenue_Bearbeiten_FensterEinfügen"
        Me.Untermenue_Bearbeiten_FensterEinfügen.Size = New System.Drawing.Size(182, 22)
        Me.Untermenue_Bearbeiten_FensterEinfügen.Text = "Fenster einfügen"
        '
        'Untermenue_Bearbeiten_FensterLoeschen
        '
        Me.Untermenue_Bearbeiten_FensterLoeschen.Name = "Untermenue_Bearbeiten_FensterLoeschen"
        Me.Untermenue_Bearbeiten_FensterLoeschen.Size = New System.Drawing.Size(182, 22)
        Me.Untermenue_Bearbeiten_FensterLoeschen.Text = "Fenster löschen"
        '
        'StandarToolStripMenuItem
        '
        Me.StandarToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Untermenue_Extras_Standardeinstellungen, Me.ToolStripMenuItem1, Me.ReferenzwerteToolStripMenuItem, Me.ReferenzfensterImportierenToolStripMenuItem, Me.ToolStripMenuItem9, Me.ReferenzfensterWählenToolStripMenuItem})
        Me.StandarToolStripMenuItem.Name = "StandarToolStripMenuItem"
        Me.StandarToolStripMenuItem.Size = New System.Drawing.Size(50, 20)
        Me.StandarToolStripMenuItem.Text = "&Extras"
        '
        'Untermenue_Extras_Standardeinstellungen
        '
        Me.Untermenue_Extras_Standardeinstellungen.Name = "Untermenue_Extras_Standardeinstellungen"
        Me.Untermenue_Extras_Standardeinstellungen.Size = New System.Drawing.Size(253, 22)
        Me.Untermenue_Extras_Standardeinstellungen.Text = "&Standardeinstellungen"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(250, 6)
        '
        'ReferenzwerteToolStripMenuItem
        '
        Me.ReferenzwerteToolStripMenuItem.Name = "ReferenzwerteToolStripMenuItem"
        Me.ReferenzwerteToolStripMenuItem.Size = New System.Drawing.Size(253, 22)
        Me.ReferenzwerteToolStripMenuItem.Text = "&Verwaltung Referenzfenster-Dateien"
        '
        'ReferenzfensterImportierenToolStripMenuItem
        '
        Me.ReferenzfensterImportierenToolStripMenuItem.Name = "ReferenzfensterImportierenToolStripMenuItem"
        Me.ReferenzfensterImportierenToolStripMenuItem.Size = New System.Drawing.Size(253, 22)
        Me.ReferenzfensterImportierenToolStripMenuItem.Text = "Referenzfenster-Typen &importieren"
        '
        'ToolStripMenuItem9
        '
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        Me.ToolStripMenuItem9.Size = New System.Drawing.Size(250, 6)
        '
        'ReferenzfensterWählenToolStripMenuItem
        '
        Me.ReferenzfensterWählenToolStripMenuItem.Name = "ReferenzfensterWählenToolStripMenuItem"
        Me.ReferenzfensterWählenToolStripMenuItem.Size = New System.Drawing.Size(253, 22)
        Me.ReferenzfensterWählenToolStripMenuItem.Text = "&Referenzfenster für alle austauschen"
        '
        'ReportToolStripMenuItem
        '
        Me.ReportToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ProjektAusdruckToolStripMenuItem, Me.ZusammenfassungToolStripMenuItem})
        Me.ReportToolStripMenuItem.Name = "ReportToolStripMenuItem"
        Me.ReportToolStripMenuItem.Size = New System.Drawing.Size(58, 20)
        Me.ReportToolStripMenuItem.Text = "Drucken"
        '
        'ProjektAusdruckToolStripMenuItem
        '
        Me.ProjektAusdruckToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSMI_SeiteEinrichten, Me.TSMI_Druckvorschau, Me.TSMI_ProjektAusdruck_Drucken})
        Me.ProjektAusdruckToolStripMenuItem.Enabled = False
        Me.ProjektAusdruckToolStripMenuItem.Name = "ProjektAusdruckToolStripMenuItem"
        Me.ProjektAusdruckToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.ProjektAusdruckToolStripMenuItem.Text = "&Umfassender Bericht"
        '
        'TSMI_SeiteEinrichten
        '
        Me.TSMI_SeiteEinrichten.Name = "TSMI_SeiteEinrichten"
        Me.TSMI_SeiteEinrichten.Size = New System.Drawing.Size(148, 22)
        Me.TSMI_SeiteEinrichten.Text = "Seite einrichten"
        '
        'TSMI_Druckvorschau
        '
        Me.TSMI_Druckvorschau.Name = "TSMI_Druckvorschau"
        Me.TSMI_Druckvorschau.Size = New System.Drawing.Size(148, 22)
        Me.TSMI_Druckvorschau.Text = "Druckvorschau"
        '
        'TSMI_ProjektAusdruck_Drucken
        '
        Me.TSMI_ProjektAusdruck_Drucken.Name = "TSMI_ProjektAusdruck_Drucken"
        Me.TSMI_ProjektAusdruck_Drucken.Size = New System.Drawing.Size(148, 22)
        Me.TSMI_ProjektAusdruck_Drucken.Text = "Drucken"
        '
        'ZusammenfassungToolStripMenuItem
        '
        Me.ZusammenfassungToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem5, Me.ToolStripMenuItem7, Me.ToolStripMenuItem8})
        Me.ZusammenfassungToolStripMenuItem.Enabled = False
        Me.ZusammenfassungToolStripMenuItem.Name = "ZusammenfassungToolStripMenuItem"
        Me.ZusammenfassungToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.ZusammenfassungToolStripMenuItem.Text = "&Kurzbericht"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(148, 22)
        Me.ToolStripMenuItem5.Text = "Seite einrichten"
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(148, 22)
        Me.ToolStripMenuItem7.Text = "Druckvorschau"
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.Size = New System.Drawing.Size(148, 22)
        Me.ToolStripMenuItem8.Text = "Drucken"
        '
        'HilfeToolStripMenuItem
        '
        Me.HilfeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.InfoToolStripMenuItem, Me.HandbuchToolStripMenuItem, Me.ErgebnisseToolStripMenuItem})
        Me.HilfeToolStripMenuItem.Name = "HilfeToolStripMenuItem"
        Me.HilfeToolStripMenuItem.Size = New System.Drawing.Size(40, 20)
        Me.HilfeToolStripMenuItem.Text = "&Hilfe"
        '
        'InfoToolStripMenuItem
        '
        Me.InfoToolStripMenuItem.Name = "InfoToolStripMenuItem"
        Me.InfoToolStripMenuItem.Size = New System.Drawing.Size(188, 22)
        Me.InfoToolStripMenuItem.Text = "Info"
        '
        'HandbuchToolStripMenuItem
        '
        Me.HandbuchToolStripMenuItem.Name = "HandbuchToolStripMenuItem"
        Me.HandbuchToolStripMenuItem.Size = New System.Drawing.Size(188, 22)
        Me.HandbuchToolStripMenuItem.Text = "Handbuch"
        '
        'ErgebnisseToolStripMenuItem
        '
        Me.ErgebnisseToolStripMenuItem.Name = "ErgebnisseToolStripMenuItem"
        Me.ErgebnisseToolStripMenuItem.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Alt) _
                    Or System.Windows.Forms.Keys.E), System.Windows.Forms.Keys)
        Me.ErgebnisseToolStripMenuItem.Size = New System.Drawing.Size(188, 22)
        Me.ErgebnisseToolStripMenuItem.Text = "&Ergebnisse"
        Me.ErgebnisseToolStripMenuItem.Visible = False
        '
        'OFD_Projekt
        '
        Me.OFD_Projekt.CheckFileExists = False
        Me.OFD_Projekt.CheckPathExists = False
        Me.OFD_Projekt.Filter = "Projektdatei (.UWin)|*.UWin"
        Me.OFD_Projekt.Title = "vorhandenes Projekt öffnen"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSB_Projekt_neu, Me.TSB_Projekt_laden, Me.TSB_Projekt_speichern, Me.ToolStripLabel1, Me.TSB_Fassade_Neu, Me.TSB_Fassade_duplizieren, Me.TSB_Fassade_loeschen, Me.ToolStripSeparator2, Me.ToolStripLabel2, Me.TSB_Fenster_neu, Me.TSB_Fenster_ausschneiden, Me.TSB_Fenster_duplizieren, Me.TSB_Fenster_kopieren, Me.TSB_Fenster_einfuegen, Me.TSB_Fenster_loeschen, Me.ToolStripSeparator3, Me.ToolStripLabel3, Me.ToolStripLabel4, Me.ToolStripSeparator1, Me.ToolStripLabel5})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 24)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(1008, 25)
        Me.ToolStrip1.TabIndex = 5
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'TSB_Projekt_neu
        '
        Me.TSB_Projekt_neu.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.TSB_Projekt_neu.Enabled = False
        Me.TSB_Projekt_neu.Image = CType(resources.GetObject("TSB_Projekt_neu.Image"), System.Drawing.Image)
        Me.TSB_Projekt_neu.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSB_Projekt_neu.Name = "TSB_Projekt_neu"
        Me.TSB_Projekt_neu.Size = New System.Drawing.Size(23, 22)
        Me.TSB_Projekt_neu.ToolTipText = "neues Projekt"
        '
        'TSB_Projekt_laden
        '
        Me.TSB_Projekt_laden.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.TSB_Projekt_laden.Enabled = False
        Me.TSB_Projekt_laden.Image = CType(resources.GetObject("TSB_Projekt_laden.Image"), System.Drawing.Image)
        Me.TSB_Projekt_laden.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSB_Projekt_laden.Name = "TSB_Projekt_laden"
        Me.TSB_Projekt_laden.Size = New System.Drawing.Size(23, 22)
        Me.TSB_Projekt_laden.ToolTipText = "Projekt laden"
        '
        'TSB_Projekt_speichern
        '
        Me.TSB_Projekt_speichern.AutoSize = False
        Me.TSB_Projekt_speichern.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.TSB_Projekt_speichern.Enabled = False
        Me.TSB_Projekt_speichern.Image = CType(resources.GetObject("TSB_Projekt_speichern.Image"), System.Drawing.Image)
        Me.TSB_Projekt_speichern.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSB_Projekt_speichern.Name = "TSB_Projekt_speichern"
        Me.TSB_Projekt_speichern.Size = New System.Drawing.Size(23, 22)
        Me.TSB_Projekt_speichern.ToolTipText = "Projekt speichern"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(47, 22)
        Me.ToolStripLabel1.Text = "Fassade"
        '
        'TSB_Fassade_Neu
        '
        Me.TSB_Fassade_Neu.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.TSB_Fassade_Neu.Image = CType(resources.GetObject("TSB_Fassade_Neu.Image"), System.Drawing.Image)
        Me.TSB_Fassade_Neu.ImageTransparentColor = System.Drawing.Color.Black
        Me.TSB_Fassade_Neu.Name = "TSB_Fassade_Neu"
        Me.TSB_Fassade_Neu.Size = New System.Drawing.Size(23, 22)
        Me.TSB_Fassade_Neu.Text = "ToolStripButton2"
        Me.TSB_Fassade_Neu.ToolTipText = "neue Fassade"
        '
        'TSB_Fassade_duplizieren
        '
        Me.TSB_Fassade_duplizieren.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.TSB_Fassade_duplizieren.Image = CType(resources.GetObject("TSB_Fassade_duplizieren.Image"), System.Drawing.Image)
        Me.TSB_Fassade_duplizieren.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSB_Fassade_duplizieren.Name = "TSB_Fassade_duplizieren"
        Me.TSB_Fassade_duplizieren.Size = New System.Drawing.Size(23, 22)
        Me.TSB_Fassade_duplizieren.Text = "Fassade duplizieren"
        '
        'TSB_Fassade_loeschen
        '
        Me.TSB_Fassade_loeschen.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.TSB_Fassade_loeschen.Image = CType(resources.GetObject("TSB_Fassade_loeschen.Image"), System.Drawing.Image)
        Me.TSB_Fassade_loeschen.ImageTransparentColor = System.Drawing.Color.Black
        Me.TSB_Fassade_loeschen.Name = "TSB_Fassade_loeschen"
        Me.TSB_Fassade_loeschen.Size = New System.Drawing.Size(23, 22)
        Me.TSB_Fassade_loeschen.Text = "Fassade löschen"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripLabel2
        '
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        Me.ToolStripLabel2.Size = New System.Drawing.Size(44, 22)
        Me.ToolStripLabel2.Text = "Fenster"
        '
        'TSB_Fenster_neu
        '
        Me.TSB_Fenster_neu.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.TSB_Fenster_neu.Image = CType(resources.GetObject("TSB_Fenster_neu.Image"), System.Drawing.Image)
        Me.TSB_Fenster_neu.ImageTransparentColor = System.Drawing.Color.White
        Me.TSB_Fenster_neu.Name = "TSB_Fenster_neu"
        Me.TSB_Fenster_neu.Size = New System.Drawing.Size(23, 22)
        Me.TSB_Fenster_neu.Text = "neues Fenster"
        '
        'TSB_Fenster_ausschneiden
        '
        Me.TSB_Fenster_ausschneiden.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.TSB_Fenster_ausschneiden.Image = CType(resources.GetObject("TSB_Fenster_ausschneiden.Image"), System.Drawing.Image)
        Me.TSB_Fenster_ausschneiden.ImageTransparentColor = System.Drawing.Color.White
        Me.TSB_Fenster_ausschneiden.Name = "TSB_Fenster_ausschneiden"
        Me.TSB_Fenster_ausschneiden.Size = New System.Drawing.Size(23, 22)
        Me.TSB_Fenster_ausschneiden.Text = "Fenster ausschneiden"
        '
        'TSB_Fenster_duplizieren
        '
        Me.TSB_Fenster_duplizieren.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.TSB_Fenster_duplizieren.Image = CType(resources.GetObject("TSB_Fenster_duplizieren.Image"), System.Drawing.Image)
        Me.TSB_Fenster_duplizieren.ImageTransparentColor = System.Drawing.Color.White
        Me.TSB_Fenster_duplizieren.Name = "TSB_Fenster_duplizieren"
        Me.TSB_Fenster_duplizieren.Size = New System.Drawing.Size(23, 22)
        Me.TSB_Fenster_duplizieren.Text = "Fenster duplizieren"
        '
        'TSB_Fenster_kopieren
        '
        Me.TSB_Fenster_kopieren.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.TSB_Fenster_kopieren.Image = CType(resources.GetObject("TSB_Fenster_kopieren.Image"), System.Drawing.Image)
        Me.TSB_Fenster_kopieren.ImageTransparentColor = System.Drawing.Color.White
        Me.TSB_Fenster_kopieren.Name = "TSB_Fenster_kopieren"
        Me.TSB_Fenster_kopieren.Size = New System.Drawing.Size(23, 22)
        Me.TSB_Fenster_kopieren.Text = "Fenster kopieren"
        '
        'TSB_Fenster_einfuegen
        '
        Me.TSB_Fenster_einfuegen.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.TSB_Fenster_einfuegen.Image = CType(resources.GetObject("TSB_Fenster_einfuegen.Image"), System.Drawing.Image)
        Me.TSB_Fenster_einfuegen.ImageTransparentColor = System.Drawing.Color.White
        Me.TSB_Fenster_einfuegen.Name = "TSB_Fenster_einfuegen"
        Me.TSB_Fenster_einfuegen.Size = New System.Drawing.Size(23, 22)
        Me.TSB_Fenster_einfuegen.Text = "Fenster einfügen"
        '
        'TSB_Fenster_loeschen
        '
        Me.TSB_Fenster_loeschen.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.TSB_Fenster_loeschen.Image = CType(resources.GetObject("TSB_Fenster_loeschen.Image"), System.Drawing.Image)
        Me.TSB_Fenster_loeschen.ImageTransparentColor = System.Drawing.Color.White
        Me.TSB_Fenster_loeschen.Name = "TSB_Fenster_loeschen"
        Me.TSB_Fenster_loeschen.Size = New System.Drawing.Size(23, 22)
        Me.TSB_Fenster_loeschen.Text = "Fenster löschen"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripLabel3
        '
        Me.ToolStripLabel3.Name = "ToolStripLabel3"
        Me.ToolStripLabel3.Size = New System.Drawing.Size(124, 22)
        Me.ToolStripLabel3.Text = "Lüftungswärmeverluste:"
        Me.ToolStripLabel3.ToolTipText = "Lüftungswärmeverluste über Fensterundichtheiten berücksichtigen"
        '
        'ToolStripLabel4
        '
        Me.ToolStripLabel4.Name = "ToolStripLabel4"
        Me.ToolStripLabel4.Size = New System.Drawing.Size(94, 22)
        Me.ToolStripLabel4.Text = "                             "
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripLabel5
        '
        Me.ToolStripLabel5.Name = "ToolStripLabel5"
        Me.ToolStripLabel5.Size = New System.Drawing.Size(75, 22)
        Me.ToolStripLabel5.Text = "Solargewinne:"
        Me.ToolStripLabel5.ToolTipText = "Solargewinne der Fenster berücksichtigen"
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Magenta
        Me.ImageList1.Images.SetKeyName(0, "Bild2_Vorschlag_glaser.bmp")
        '
        'PrintDocument1
        '
        Me.PrintDocument1.DocumentName = "UWin-Protokollausdruck"
        '
        'PrintPreviewDialog1
        '
        Me.PrintPreviewDialog1.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog1.Document = Me.PrintDocument1
        Me.PrintPreviewDialog1.Enabled = True
        Me.PrintPreviewDialog1.Icon = CType(resources.GetObject("PrintPreviewDialog1.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
        Me.PrintPreviewDialog1.ShowIcon = False
        Me.PrintPreviewDialog1.Visible = False
        '
        'PrintDialog1
        '
        Me.PrintDialog1.AllowSomePages = True
        Me.PrintDialog1.Document = Me.PrintDocument1
        Me.PrintDialog1.UseEXDialog = True
        '
        'RB_ohneLueftungswaermeverluste
        '
        Me.RB_ohneLueftungswaermeverluste.AutoSize = True
        Me.RB_ohneLueftungswaermeverluste.Checked = True
        Me.RB_ohneLueftungswaermeverluste.Location = New System.Drawing.Point(3, 3)
        Me.RB_ohneLueftungswaermeverluste.Name = "RB_ohneLueftungswaermeverluste"
        Me.RB_ohneLueftungswaermeverluste.Size = New System.Drawing.Size(49, 17)
        Me.RB_ohneLueftungswaermeverluste.TabIndex = 6
        Me.RB_ohneLueftungswaermeverluste.TabStop = True
        Me.RB_ohneLueftungswaermeverluste.Text = "ohne"
        Me.RB_ohneLueftungswaermeverluste.UseVisualStyleBackColor = True
        '
        'RB_mitLueftungswaermeverluste
        '
        Me.RB_mitLueftungswaermeverluste.AutoSize = True
        Me.RB_mitLueftungswaermeverluste.Location = New System.Drawing.Point(55, 3)
        Me.RB_mitLueftungswaermeverluste.Name = "RB_mitLueftungswaermeverluste"
        Me.RB_mitLueftungswaermeverluste.Size = New System.Drawing.Size(38, 17)
        Me.RB_mitLueftungswaermeverluste.TabIndex = 7
        Me.RB_mitLueftungswaermeverluste.TabStop = True
        Me.RB_mitLueftungswaermeverluste.Text = "mit"
        Me.RB_mitLueftungswaermeverluste.UseVisualStyleBackColor = True
        '
        'RB_mitSolargewinne
        '
        Me.RB_mitSolargewinne.AutoSize = True
        Me.RB_mitSolargewinne.Location = New System.Drawing.Point(56, 3)
        Me.RB_mitSolargewinne.Name = "RB_mitSolargewinne"
        Me.RB_mitSolargewinne.Size = New System.Drawing.Size(38, 17)
        Me.RB_mitSolargewinne.TabIndex = 9
        Me.RB_mitSolargewinne.TabStop = True
        Me.RB_mitSolargewinne.Text = "mit"
        Me.RB_mitSolargewinne.UseVisualStyleBackColor = True
        '
        'RB_ohneSolargewinne
        '
        Me.RB_ohneSolargewinne.AutoSize = True
        Me.RB_ohneSolargewinne.Checked = True
        Me.RB_ohneSolargewinne.Location = New System.Drawing.Point(4, 3)
        Me.RB_ohneSolargewinne.Name = "RB_ohneSolargewinne"
        Me.RB_ohneSolargewinne.Size = New System.Drawing.Size(49, 17)
        Me.RB_ohneSolargewinne.TabIndex = 8
        Me.RB_ohneSolargewinne.TabStop = True
        Me.RB_ohneSolargewinne.Text = "ohne"
        Me.RB_ohneSolargewinne.UseVisualStyleBackColor = True
        '
        'Panel38
        '
        Me.Panel38.Controls.Add(Me.RB_ohneSolargewinne)
        Me.Panel38.Controls.Add(Me.RB_mitSolargewinne)
        Me.Panel38.Location = New System.Drawing.Point(685, 26)
        Me.Panel38.Name = "Panel38"
        Me.Panel38.Size = New System.Drawing.Size(100, 23)
        Me.Panel38.TabIndex = 10
        '
        'Panel39
        '
        Me.Panel39.Controls.Add(Me.RB_ohneLueftungswaermeverluste)
        Me.Panel39.Controls.Add(Me.RB_mitLueftungswaermeverluste)
        Me.Panel39.Location = New System.Drawing.Point(508, 27)
        Me.Panel39.Name = "Panel39"
        Me.Panel39.Size = New System.Drawing.Size(95, 22)
        Me.Panel39.TabIndex = 11
        '
        'PrintPreviewDialog2
        '
        Me.PrintPreviewDialog2.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog2.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog2.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog2.Document = Me.PrintDocument2
        Me.PrintPreviewDialog2.Enabled = True
        Me.PrintPreviewDialog2.Icon = CType(resources.GetObject("PrintPreviewDialog2.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialog2.Name = "PrintPreviewDialog1"
        Me.PrintPreviewDialog2.ShowIcon = False
        Me.PrintPreviewDialog2.Visible = False
        '
        'PrintDocument2
        '
        Me.PrintDocument2.DocumentName = "UWin-Protokollausdruck"
        '
        'PrintDialog2
        '
        Me.PrintDialog2.Document = Me.PrintDocument2
        Me.PrintDialog2.UseEXDialog = True
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.Filter = "Projektdatei (.UWin)|*.UWin"
        Me.SaveFileDialog1.OverwritePrompt = False
        '
        'SaveFD_XML
        '
        Me.SaveFD_XML.Filter = "xml (.xml)|*.xml"
        '
        'Form_Haupt
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1008, 710)
        Me.Controls.Add(Me.Panel39)
        Me.Controls.Add(Me.Panel38)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form_Haupt"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Uwin"
        Me.CM_Fassade.ResumeLayout(False)
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel37.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.TLP_Ergebnisse.ResumeLayout(False)
        Me.TLP_Ergebnisse.PerformLayout()
        Me.Panel34.ResumeLayout(False)
        Me.Panel34.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel35.ResumeLayout(False)
        Me.Panel35.PerformLayout()
        Me.Panel36.ResumeLayout(False)
        Me.Panel36.PerformLayout()
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        Me.SplitContainer2.Panel2.PerformLayout()
        Me.SplitContainer2.ResumeLayout(False)
        Me.Panel129.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.Panel_Matrix_Left.ResumeLayout(False)
        Me.Panel_Matrix_Right.ResumeLayout(False)
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.Panel38.ResumeLayout(False)
        Me.Panel38.PerformLayout()
        Me.Panel39.ResumeLayout(False)
        Me.Panel39.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
