Partial Class Dialog_Standardeinstellungen
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.TB_FeC_Land = New System.Windows.Forms.TextBox()
        Me.TB_FeC_Firma = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.TB_FeC_Telefon = New System.Windows.Forms.TextBox()
        Me.TB_FeC_Email = New System.Windows.Forms.TextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.TB_FeC_Nr = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.TB_FeC_Strasse = New System.Windows.Forms.TextBox()
        Me.TB_FeC_PLZ = New System.Windows.Forms.TextBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.TB_FeC_Ort = New System.Windows.Forms.TextBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.TB_FeC_Name = New System.Windows.Forms.TextBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Button_GK = New System.Windows.Forms.Button()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.TB_Laengengrad = New System.Windows.Forms.TextBox()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.TB_Breitengrad = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TB_Radon = New System.Windows.Forms.TextBox()
        Me.TB_Menge_Schlagregen = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.TB_Windgeschwindigkeit = New System.Windows.Forms.TextBox()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.TB_Testreferenzjahr = New System.Windows.Forms.TextBox()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.TB_Bundesland = New System.Windows.Forms.TextBox()
        Me.ChB_Fluglaerm = New System.Windows.Forms.CheckBox()
        Me.TB_Hoehe = New System.Windows.Forms.TextBox()
        Me.TB_Klima = New System.Windows.Forms.TextBox()
        Me.TB_Windlastzone = New System.Windows.Forms.TextBox()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.TB_Schlagregen = New System.Windows.Forms.TextBox()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.CB_Gebaeudetyp = New System.Windows.Forms.ComboBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.CB_Heizsystem = New System.Windows.Forms.ComboBox()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.NUD_Saniert = New System.Windows.Forms.NumericUpDown()
        Me.ChB_Saniert = New System.Windows.Forms.CheckBox()
        Me.CB_Gebaeudenutzung = New System.Windows.Forms.ComboBox()
        Me.NUD_SollTemperaturen = New System.Windows.Forms.NumericUpDown()
        Me.NUD_Gebaeude_Baujahr = New System.Windows.Forms.NumericUpDown()
        Me.NUD_Restnutzung = New System.Windows.Forms.NumericUpDown()
        Me.CB_Lueftung = New System.Windows.Forms.ComboBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.CB_Geschosszahl = New System.Windows.Forms.ComboBox()
        Me.CB_Gebaeudehoehe = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label_Geschosszahl = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.CB_Fassade_Orientierung = New System.Windows.Forms.ComboBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.RB_keinAussenlaerm = New System.Windows.Forms.RadioButton()
        Me.RB_Schalldaemmung = New System.Windows.Forms.RadioButton()
        Me.NUD_Beurteilungspegel = New System.Windows.Forms.NumericUpDown()
        Me.Panel_Abschaetzung = New System.Windows.Forms.Panel()
        Me.CB_StrassenVerkehrtsaufkommen = New System.Windows.Forms.ComboBox()
        Me.ChB_Strassenverkehr = New System.Windows.Forms.CheckBox()
        Me.CB_Schienenverkehr = New System.Windows.Forms.ComboBox()
        Me.CB_Strassensituation = New System.Windows.Forms.ComboBox()
        Me.ChB_Schienenverkehr = New System.Windows.Forms.CheckBox()
        Me.NUD_Schalldaemmung = New System.Windows.Forms.NumericUpDown()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.RB_Beurteilungspegel = New System.Windows.Forms.RadioButton()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.RB_Abschaetzung = New System.Windows.Forms.RadioButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.CB_Strahlungsaustausch = New System.Windows.Forms.ComboBox()
        Me.CB_Windexposition = New System.Windows.Forms.ComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.CB_Rollladenkasten = New System.Windows.Forms.ComboBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.CB_Vorbau_Behang = New System.Windows.Forms.ComboBox()
        Me.Panel_Hoehe_AufbauRK = New System.Windows.Forms.Panel()
        Me.CB_Aufsatz_UWert = New System.Windows.Forms.ComboBox()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.NUD_Hoehe_RK = New System.Windows.Forms.NumericUpDown()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.CB_Bedienung = New System.Windows.Forms.ComboBox()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.RB_Luftdicht_Ja = New System.Windows.Forms.RadioButton()
        Me.RB_Luftdicht_Nein = New System.Windows.Forms.RadioButton()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.RB_Schlagregen_Ja = New System.Windows.Forms.RadioButton()
        Me.RB_Schlagregen_Nein = New System.Windows.Forms.RadioButton()
        Me.ChB_erschwerterAusbau = New System.Windows.Forms.CheckBox()
        Me.CB_Einbausituation = New System.Windows.Forms.ComboBox()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.CB_Sicherheit = New System.Windows.Forms.ComboBox()
        Me.CB_Brandschutz = New System.Windows.Forms.ComboBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.ChB_Schallschutzfenster = New System.Windows.Forms.CheckBox()
        Me.ChB_Fenster_Baujahr = New System.Windows.Forms.CheckBox()
        Me.ChB_links = New System.Windows.Forms.CheckBox()
        Me.ChB_rechts = New System.Windows.Forms.CheckBox()
        Me.ChB_oben = New System.Windows.Forms.CheckBox()
        Me.ChB_vorne = New System.Windows.Forms.CheckBox()
        Me.CB_Neigung = New System.Windows.Forms.ComboBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.ChB_Fenster_Orientierung = New System.Windows.Forms.CheckBox()
        Me.CB_Baujahr = New System.Windows.Forms.ComboBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.CB_Fenster_Orientierung = New System.Windows.Forms.ComboBox()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.NUD_Verglasung_Ug = New System.Windows.Forms.NumericUpDown()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.ChB_Verglasung_MesswertEingabe = New System.Windows.Forms.CheckBox()
        Me.ChB_Verglasung_Gasfuellung = New System.Windows.Forms.CheckBox()
        Me.ChB_Verglasung_Schaeden = New System.Windows.Forms.CheckBox()
        Me.ChB_Verglasung_Beschlag = New System.Windows.Forms.CheckBox()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.CB_Verglasung_Beschichtung = New System.Windows.Forms.ComboBox()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.CB_Verglasung_Scheibenzwischenraeume = New System.Windows.Forms.ComboBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.CB_Verglasung_Randverbund = New System.Windows.Forms.ComboBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.CB_Verglasung_SprossenKreuz = New System.Windows.Forms.ComboBox()
        Me.CB_Verglasung_Sprossen = New System.Windows.Forms.ComboBox()
        Me.ChB_Verglasung_Sprossen = New System.Windows.Forms.CheckBox()
        Me.CB_Verglasungsaufbau = New System.Windows.Forms.ComboBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.CB_Verglasung_BaujahrgleichFenster = New System.Windows.Forms.ComboBox()
        Me.ChB_Verglasung_BaujahrgleichFenster = New System.Windows.Forms.CheckBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.PB_Bemassung = New System.Windows.Forms.PictureBox()
        Me.Button_Fenstertyp_Auswahl = New System.Windows.Forms.Button()
        Me.Panel_h2 = New System.Windows.Forms.Panel()
        Me.NUD_h2 = New System.Windows.Forms.NumericUpDown()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Panel_b2 = New System.Windows.Forms.Panel()
        Me.NUD_b2 = New System.Windows.Forms.NumericUpDown()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Panel_RV_unter_h2 = New System.Windows.Forms.Panel()
        Me.ChB_RV_unter_h2 = New System.Windows.Forms.CheckBox()
        Me.NUD_RV_unter_h2 = New System.Windows.Forms.NumericUpDown()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.NUD_RV_Seite_h2 = New System.Windows.Forms.NumericUpDown()
        Me.NUD_RV_Seite_h1 = New System.Windows.Forms.NumericUpDown()
        Me.NUD_RV_unten = New System.Windows.Forms.NumericUpDown()
        Me.NUD_RV_oben = New System.Windows.Forms.NumericUpDown()
        Me.ChB_RV_h2 = New System.Windows.Forms.CheckBox()
        Me.ChB_RV_unten = New System.Windows.Forms.CheckBox()
        Me.ChB_RV_h1 = New System.Windows.Forms.CheckBox()
        Me.ChB_RV_oben = New System.Windows.Forms.CheckBox()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.NUD_a = New System.Windows.Forms.NumericUpDown()
        Me.CB_Holz = New System.Windows.Forms.ComboBox()
        Me.CB_AluStahl = New System.Windows.Forms.ComboBox()
        Me.CB_Rahmenluefter = New System.Windows.Forms.ComboBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.NUD_h1 = New System.Windows.Forms.NumericUpDown()
        Me.NUD_b1 = New System.Windows.Forms.NumericUpDown()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.NUD_Fenstertyp = New System.Windows.Forms.NumericUpDown()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.CB_Funktionsfuge = New System.Windows.Forms.ComboBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.NUD_Fluegelrahmen = New System.Windows.Forms.NumericUpDown()
        Me.NUD_Blendrahmen = New System.Windows.Forms.NumericUpDown()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.CB_HolzAlu = New System.Windows.Forms.ComboBox()
        Me.CB_Kunststoff = New System.Windows.Forms.ComboBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.CB_Rahmenmaterial = New System.Windows.Forms.ComboBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.CB_Rahmenart = New System.Windows.Forms.ComboBox()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.CB_ReferenzTyp = New System.Windows.Forms.ComboBox()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.GB_Rollladen = New System.Windows.Forms.GroupBox()
        Me.Panel_Rolladen = New System.Windows.Forms.Panel()
        Me.RB_A_RL_Aufsatz = New System.Windows.Forms.RadioButton()
        Me.RB_A_RL_entfaellt = New System.Windows.Forms.RadioButton()
        Me.Panel_Aufsatzrollladenkasten = New System.Windows.Forms.Panel()
        Me.NUD_A_RL_Durchgangskoeff = New System.Windows.Forms.NumericUpDown()
        Me.NUD_A_RL_Hoehe = New System.Windows.Forms.NumericUpDown()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.ChB_A_RL_VonBestand = New System.Windows.Forms.CheckBox()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.RB_FenstertypVonBestand = New System.Windows.Forms.RadioButton()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.RB_neuerFenstertyp = New System.Windows.Forms.RadioButton()
        Me.Panel_Fenstertyp = New System.Windows.Forms.Panel()
        Me.PB_A_Bemassung = New System.Windows.Forms.PictureBox()
        Me.Panel_A_h2 = New System.Windows.Forms.Panel()
        Me.NUD_A_h2 = New System.Windows.Forms.NumericUpDown()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Panel_A_b2 = New System.Windows.Forms.Panel()
        Me.NUD_A_b2 = New System.Windows.Forms.NumericUpDown()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Panel_A_RV_unter_h2 = New System.Windows.Forms.Panel()
        Me.ChB_A_RV_unter_h2 = New System.Windows.Forms.CheckBox()
        Me.NUD_A_RV_unter_h2 = New System.Windows.Forms.NumericUpDown()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.Button_A_Fenstertyp = New System.Windows.Forms.Button()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.ChB_A_RV_oben = New System.Windows.Forms.CheckBox()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.NUD_A_RV_h2 = New System.Windows.Forms.NumericUpDown()
        Me.NUD_A_a = New System.Windows.Forms.NumericUpDown()
        Me.ChB_A_RV_h1 = New System.Windows.Forms.CheckBox()
        Me.NUD_A_h1 = New System.Windows.Forms.NumericUpDown()
        Me.NUD_A_RV_h1 = New System.Windows.Forms.NumericUpDown()
        Me.NUD_A_b1 = New System.Windows.Forms.NumericUpDown()
        Me.ChB_A_RV_unten = New System.Windows.Forms.CheckBox()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.NUD_A_RV_unten = New System.Windows.Forms.NumericUpDown()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.ChB_A_RV_h2 = New System.Windows.Forms.CheckBox()
        Me.NUD_A_Fenstertyp = New System.Windows.Forms.NumericUpDown()
        Me.NUD_A_RV_oben = New System.Windows.Forms.NumericUpDown()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.GB_Rahmen = New System.Windows.Forms.GroupBox()
        Me.ChB_A_Sprossen = New System.Windows.Forms.CheckBox()
        Me.Panel_Sprossen = New System.Windows.Forms.Panel()
        Me.CB_A_SprossenKreuz = New System.Windows.Forms.ComboBox()
        Me.CB_A_Sprossen = New System.Windows.Forms.ComboBox()
        Me.ChB_Typ = New System.Windows.Forms.CheckBox()
        Me.Button_Standard = New System.Windows.Forms.Button()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.NUD_Saniert, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_SollTemperaturen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_Gebaeude_Baujahr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_Restnutzung, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.NUD_Beurteilungspegel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_Abschaetzung.SuspendLayout()
        CType(Me.NUD_Schalldaemmung, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.Panel_Hoehe_AufbauRK.SuspendLayout()
        CType(Me.NUD_Hoehe_RK, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox7.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        CType(Me.NUD_Verglasung_Ug, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.PB_Bemassung, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_h2.SuspendLayout()
        CType(Me.NUD_h2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_b2.SuspendLayout()
        CType(Me.NUD_b2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_RV_unter_h2.SuspendLayout()
        CType(Me.NUD_RV_unter_h2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_RV_Seite_h2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_RV_Seite_h1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_RV_unten, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_RV_oben, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_h1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_b1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_Fenstertyp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_Fluegelrahmen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_Blendrahmen, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage7.SuspendLayout()
        Me.GB_Rollladen.SuspendLayout()
        Me.Panel_Rolladen.SuspendLayout()
        Me.Panel_Aufsatzrollladenkasten.SuspendLayout()
        CType(Me.NUD_A_RL_Durchgangskoeff, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_A_RL_Hoehe, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox9.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel_Fenstertyp.SuspendLayout()
        CType(Me.PB_A_Bemassung, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_A_h2.SuspendLayout()
        CType(Me.NUD_A_h2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_A_b2.SuspendLayout()
        CType(Me.NUD_A_b2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_A_RV_unter_h2.SuspendLayout()
        CType(Me.NUD_A_RV_unter_h2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_A_RV_h2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_A_a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_A_h1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_A_RV_h1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_A_b1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_A_RV_unten, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_A_Fenstertyp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_A_RV_oben, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GB_Rahmen.SuspendLayout()
        Me.Panel_Sprossen.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(483, 503)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(146, 29)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.Location = New System.Drawing.Point(3, 3)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(67, 23)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "OK"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(76, 3)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(67, 23)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "Abbrechen"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(642, 500)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.Label14)
        Me.TabPage1.Controls.Add(Me.TB_FeC_Land)
        Me.TabPage1.Controls.Add(Me.TB_FeC_Firma)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.Label24)
        Me.TabPage1.Controls.Add(Me.TB_FeC_Telefon)
        Me.TabPage1.Controls.Add(Me.TB_FeC_Email)
        Me.TabPage1.Controls.Add(Me.Label35)
        Me.TabPage1.Controls.Add(Me.TB_FeC_Nr)
        Me.TabPage1.Controls.Add(Me.Label36)
        Me.TabPage1.Controls.Add(Me.TB_FeC_Strasse)
        Me.TabPage1.Controls.Add(Me.TB_FeC_PLZ)
        Me.TabPage1.Controls.Add(Me.Label37)
        Me.TabPage1.Controls.Add(Me.Label39)
        Me.TabPage1.Controls.Add(Me.TB_FeC_Ort)
        Me.TabPage1.Controls.Add(Me.Label40)
        Me.TabPage1.Controls.Add(Me.Label41)
        Me.TabPage1.Controls.Add(Me.TB_FeC_Name)
        Me.TabPage1.Controls.Add(Me.Label42)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(634, 474)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Objektberater"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label3.Location = New System.Drawing.Point(117, 185)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(38, 16)
        Me.Label3.TabIndex = 361
        Me.Label3.Text = "Land"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label4.Location = New System.Drawing.Point(379, 227)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(54, 16)
        Me.Label4.TabIndex = 360
        Me.Label4.Text = "Telefon"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label14.Location = New System.Drawing.Point(116, 227)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(49, 16)
        Me.Label14.TabIndex = 359
        Me.Label14.Text = "E- Mail"
        '
        'TB_FeC_Land
        '
        Me.TB_FeC_Land.BackColor = System.Drawing.Color.FloralWhite
        Me.TB_FeC_Land.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.TB_FeC_Land.Location = New System.Drawing.Point(117, 201)
        Me.TB_FeC_Land.Name = "TB_FeC_Land"
        Me.TB_FeC_Land.Size = New System.Drawing.Size(252, 22)
        Me.TB_FeC_Land.TabIndex = 6
        '
        'TB_FeC_Firma
        '
        Me.TB_FeC_Firma.BackColor = System.Drawing.Color.FloralWhite
        Me.TB_FeC_Firma.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.TB_FeC_Firma.Location = New System.Drawing.Point(118, 75)
        Me.TB_FeC_Firma.Name = "TB_FeC_Firma"
        Me.TB_FeC_Firma.Size = New System.Drawing.Size(248, 22)
        Me.TB_FeC_Firma.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label1.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label1.Location = New System.Drawing.Point(60, 81)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(42, 16)
        Me.Label1.TabIndex = 356
        Me.Label1.Text = "Firma"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label24.Location = New System.Drawing.Point(117, 101)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(139, 16)
        Me.Label24.TabIndex = 355
        Me.Label24.Text = "Vorname / Nachname"
        '
        'TB_FeC_Telefon
        '
        Me.TB_FeC_Telefon.BackColor = System.Drawing.Color.FloralWhite
        Me.TB_FeC_Telefon.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.TB_FeC_Telefon.Location = New System.Drawing.Point(381, 243)
        Me.TB_FeC_Telefon.Name = "TB_FeC_Telefon"
        Me.TB_FeC_Telefon.Size = New System.Drawing.Size(228, 22)
        Me.TB_FeC_Telefon.TabIndex = 8
        '
        'TB_FeC_Email
        '
        Me.TB_FeC_Email.BackColor = System.Drawing.Color.FloralWhite
        Me.TB_FeC_Email.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.TB_FeC_Email.Location = New System.Drawing.Point(117, 243)
        Me.TB_FeC_Email.Name = "TB_FeC_Email"
        Me.TB_FeC_Email.Size = New System.Drawing.Size(252, 22)
        Me.TB_FeC_Email.TabIndex = 7
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label35.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label35.Location = New System.Drawing.Point(16, 249)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(86, 16)
        Me.Label35.TabIndex = 348
        Me.Label35.Text = "Kontaktdaten"
        '
        'TB_FeC_Nr
        '
        Me.TB_FeC_Nr.BackColor = System.Drawing.Color.FloralWhite
        Me.TB_FeC_Nr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.TB_FeC_Nr.Location = New System.Drawing.Point(314, 159)
        Me.TB_FeC_Nr.Name = "TB_FeC_Nr"
        Me.TB_FeC_Nr.Size = New System.Drawing.Size(55, 22)
        Me.TB_FeC_Nr.TabIndex = 3
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label36.Location = New System.Drawing.Point(117, 143)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(27, 16)
        Me.Label36.TabIndex = 346
        Me.Label36.Text = "Str."
        '
        'TB_FeC_Strasse
        '
        Me.TB_FeC_Strasse.BackColor = System.Drawing.Color.FloralWhite
        Me.TB_FeC_Strasse.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.TB_FeC_Strasse.Location = New System.Drawing.Point(117, 159)
        Me.TB_FeC_Strasse.Name = "TB_FeC_Strasse"
        Me.TB_FeC_Strasse.Size = New System.Drawing.Size(187, 22)
        Me.TB_FeC_Strasse.TabIndex = 2
        '
        'TB_FeC_PLZ
        '
        Me.TB_FeC_PLZ.BackColor = System.Drawing.Color.FloralWhite
        Me.TB_FeC_PLZ.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.TB_FeC_PLZ.Location = New System.Drawing.Point(384, 159)
        Me.TB_FeC_PLZ.Name = "TB_FeC_PLZ"
        Me.TB_FeC_PLZ.Size = New System.Drawing.Size(67, 22)
        Me.TB_FeC_PLZ.TabIndex = 4
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label37.Location = New System.Drawing.Point(455, 143)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(25, 16)
        Me.Label37.TabIndex = 343
        Me.Label37.Text = "Ort"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label39.Location = New System.Drawing.Point(381, 143)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(32, 16)
        Me.Label39.TabIndex = 342
        Me.Label39.Text = "PLZ"
        '
        'TB_FeC_Ort
        '
        Me.TB_FeC_Ort.BackColor = System.Drawing.Color.FloralWhite
        Me.TB_FeC_Ort.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.TB_FeC_Ort.Location = New System.Drawing.Point(457, 159)
        Me.TB_FeC_Ort.Name = "TB_FeC_Ort"
        Me.TB_FeC_Ort.Size = New System.Drawing.Size(151, 22)
        Me.TB_FeC_Ort.TabIndex = 5
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label40.Location = New System.Drawing.Point(311, 143)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(25, 16)
        Me.Label40.TabIndex = 340
        Me.Label40.Text = "Nr."
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label41.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label41.Location = New System.Drawing.Point(43, 165)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(59, 16)
        Me.Label41.TabIndex = 339
        Me.Label41.Text = "Adresse"
        '
        'TB_FeC_Name
        '
        Me.TB_FeC_Name.BackColor = System.Drawing.Color.FloralWhite
        Me.TB_FeC_Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.TB_FeC_Name.Location = New System.Drawing.Point(117, 117)
        Me.TB_FeC_Name.Name = "TB_FeC_Name"
        Me.TB_FeC_Name.Size = New System.Drawing.Size(250, 22)
        Me.TB_FeC_Name.TabIndex = 1
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Label42.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label42.Location = New System.Drawing.Point(57, 123)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(45, 16)
        Me.Label42.TabIndex = 337
        Me.Label42.Text = "Name"
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.Panel3)
        Me.TabPage6.Controls.Add(Me.Panel1)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(634, 474)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "Standort"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Transparent
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.Button_GK)
        Me.Panel3.Controls.Add(Me.Label79)
        Me.Panel3.Controls.Add(Me.TB_Laengengrad)
        Me.Panel3.Controls.Add(Me.Label80)
        Me.Panel3.Controls.Add(Me.TB_Breitengrad)
        Me.Panel3.Location = New System.Drawing.Point(101, 9)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(234, 104)
        Me.Panel3.TabIndex = 174
        '
        'Button_GK
        '
        Me.Button_GK.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Button_GK.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.Button_GK.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Button_GK.Location = New System.Drawing.Point(2, 1)
        Me.Button_GK.Name = "Button_GK"
        Me.Button_GK.Size = New System.Drawing.Size(228, 31)
        Me.Button_GK.TabIndex = 153
        Me.Button_GK.Text = "GPS-Koordinaten"
        Me.Button_GK.UseVisualStyleBackColor = False
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.BackColor = System.Drawing.Color.Transparent
        Me.Label79.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.ForeColor = System.Drawing.Color.DimGray
        Me.Label79.Location = New System.Drawing.Point(3, 74)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(81, 16)
        Me.Label79.TabIndex = 166
        Me.Label79.Text = "Längengrad"
        '
        'TB_Laengengrad
        '
        Me.TB_Laengengrad.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_Laengengrad.Location = New System.Drawing.Point(96, 68)
        Me.TB_Laengengrad.Name = "TB_Laengengrad"
        Me.TB_Laengengrad.Size = New System.Drawing.Size(124, 26)
        Me.TB_Laengengrad.TabIndex = 1
        Me.TB_Laengengrad.Text = "13,02456"
        Me.TB_Laengengrad.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.BackColor = System.Drawing.Color.Transparent
        Me.Label80.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.ForeColor = System.Drawing.Color.DimGray
        Me.Label80.Location = New System.Drawing.Point(3, 42)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(78, 16)
        Me.Label80.TabIndex = 168
        Me.Label80.Text = "Breitengrad"
        '
        'TB_Breitengrad
        '
        Me.TB_Breitengrad.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_Breitengrad.Location = New System.Drawing.Point(96, 36)
        Me.TB_Breitengrad.Name = "TB_Breitengrad"
        Me.TB_Breitengrad.Size = New System.Drawing.Size(124, 26)
        Me.TB_Breitengrad.TabIndex = 0
        Me.TB_Breitengrad.Text = "52,37181"
        Me.TB_Breitengrad.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.AliceBlue
        Me.Panel1.Controls.Add(Me.TB_Radon)
        Me.Panel1.Controls.Add(Me.TB_Menge_Schlagregen)
        Me.Panel1.Controls.Add(Me.Label32)
        Me.Panel1.Controls.Add(Me.Label66)
        Me.Panel1.Controls.Add(Me.Label67)
        Me.Panel1.Controls.Add(Me.Label68)
        Me.Panel1.Controls.Add(Me.Label69)
        Me.Panel1.Controls.Add(Me.TB_Windgeschwindigkeit)
        Me.Panel1.Controls.Add(Me.Label70)
        Me.Panel1.Controls.Add(Me.TB_Testreferenzjahr)
        Me.Panel1.Controls.Add(Me.Label71)
        Me.Panel1.Controls.Add(Me.Label72)
        Me.Panel1.Controls.Add(Me.Label73)
        Me.Panel1.Controls.Add(Me.Label74)
        Me.Panel1.Controls.Add(Me.Label75)
        Me.Panel1.Controls.Add(Me.TB_Bundesland)
        Me.Panel1.Controls.Add(Me.ChB_Fluglaerm)
        Me.Panel1.Controls.Add(Me.TB_Hoehe)
        Me.Panel1.Controls.Add(Me.TB_Klima)
        Me.Panel1.Controls.Add(Me.TB_Windlastzone)
        Me.Panel1.Controls.Add(Me.Label76)
        Me.Panel1.Controls.Add(Me.TB_Schlagregen)
        Me.Panel1.Controls.Add(Me.Label77)
        Me.Panel1.Location = New System.Drawing.Point(23, 119)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(394, 323)
        Me.Panel1.TabIndex = 169
        '
        'TB_Radon
        '
        Me.TB_Radon.BackColor = System.Drawing.Color.LightYellow
        Me.TB_Radon.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_Radon.Location = New System.Drawing.Point(231, 256)
        Me.TB_Radon.Name = "TB_Radon"
        Me.TB_Radon.ReadOnly = True
        Me.TB_Radon.Size = New System.Drawing.Size(101, 24)
        Me.TB_Radon.TabIndex = 8
        '
        'TB_Menge_Schlagregen
        '
        Me.TB_Menge_Schlagregen.BackColor = System.Drawing.Color.LightYellow
        Me.TB_Menge_Schlagregen.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_Menge_Schlagregen.Location = New System.Drawing.Point(231, 221)
        Me.TB_Menge_Schlagregen.Name = "TB_Menge_Schlagregen"
        Me.TB_Menge_Schlagregen.ReadOnly = True
        Me.TB_Menge_Schlagregen.Size = New System.Drawing.Size(101, 24)
        Me.TB_Menge_Schlagregen.TabIndex = 7
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.Color.Transparent
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.SlateGray
        Me.Label32.Location = New System.Drawing.Point(340, 226)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(42, 16)
        Me.Label32.TabIndex = 157
        Me.Label32.Text = "mm/a"
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.BackColor = System.Drawing.Color.Transparent
        Me.Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.ForeColor = System.Drawing.Color.SlateGray
        Me.Label66.Location = New System.Drawing.Point(338, 160)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(30, 16)
        Me.Label66.TabIndex = 156
        Me.Label66.Text = "m/s"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.BackColor = System.Drawing.Color.Transparent
        Me.Label67.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label67.Location = New System.Drawing.Point(3, 226)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(176, 16)
        Me.Label67.TabIndex = 153
        Me.Label67.Text = "Jahresniederschlagsmenge"
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.BackColor = System.Drawing.Color.Transparent
        Me.Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.ForeColor = System.Drawing.Color.SlateGray
        Me.Label68.Location = New System.Drawing.Point(338, 261)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(51, 16)
        Me.Label68.TabIndex = 145
        Me.Label68.Text = "kBq/m³"
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.BackColor = System.Drawing.Color.Transparent
        Me.Label69.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label69.Location = New System.Drawing.Point(3, 162)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(135, 16)
        Me.Label69.TabIndex = 150
        Me.Label69.Text = "Windgeschwindigkeit"
        '
        'TB_Windgeschwindigkeit
        '
        Me.TB_Windgeschwindigkeit.BackColor = System.Drawing.Color.LightYellow
        Me.TB_Windgeschwindigkeit.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_Windgeschwindigkeit.Location = New System.Drawing.Point(231, 155)
        Me.TB_Windgeschwindigkeit.Name = "TB_Windgeschwindigkeit"
        Me.TB_Windgeschwindigkeit.ReadOnly = True
        Me.TB_Windgeschwindigkeit.Size = New System.Drawing.Size(101, 24)
        Me.TB_Windgeschwindigkeit.TabIndex = 5
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.BackColor = System.Drawing.Color.Transparent
        Me.Label70.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label70.Location = New System.Drawing.Point(3, 10)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(80, 16)
        Me.Label70.TabIndex = 12
        Me.Label70.Text = "Bundesland"
        '
        'TB_Testreferenzjahr
        '
        Me.TB_Testreferenzjahr.BackColor = System.Drawing.Color.LightYellow
        Me.TB_Testreferenzjahr.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_Testreferenzjahr.Location = New System.Drawing.Point(180, 67)
        Me.TB_Testreferenzjahr.Name = "TB_Testreferenzjahr"
        Me.TB_Testreferenzjahr.ReadOnly = True
        Me.TB_Testreferenzjahr.Size = New System.Drawing.Size(198, 24)
        Me.TB_Testreferenzjahr.TabIndex = 2
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.BackColor = System.Drawing.Color.Transparent
        Me.Label71.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label71.Location = New System.Drawing.Point(3, 130)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(68, 16)
        Me.Label71.TabIndex = 1
        Me.Label71.Text = "Windzone"
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.BackColor = System.Drawing.Color.Transparent
        Me.Label72.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label72.Location = New System.Drawing.Point(3, 70)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(162, 16)
        Me.Label72.TabIndex = 148
        Me.Label72.Text = "Test-Referenzjahr Region"
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.BackColor = System.Drawing.Color.Transparent
        Me.Label73.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label73.Location = New System.Drawing.Point(3, 40)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(134, 16)
        Me.Label73.TabIndex = 1
        Me.Label73.Text = "Sommer-Klimaregion"
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.BackColor = System.Drawing.Color.Transparent
        Me.Label74.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label74.Location = New System.Drawing.Point(2, 100)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(94, 16)
        Me.Label74.TabIndex = 1
        Me.Label74.Text = "Höhe über NN"
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.BackColor = System.Drawing.Color.Transparent
        Me.Label75.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label75.Location = New System.Drawing.Point(3, 201)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(228, 16)
        Me.Label75.TabIndex = 16
        Me.Label75.Text = "Schlagregenbeanspruchungsgruppe"
        '
        'TB_Bundesland
        '
        Me.TB_Bundesland.BackColor = System.Drawing.Color.LightYellow
        Me.TB_Bundesland.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_Bundesland.Location = New System.Drawing.Point(180, 7)
        Me.TB_Bundesland.Name = "TB_Bundesland"
        Me.TB_Bundesland.ReadOnly = True
        Me.TB_Bundesland.Size = New System.Drawing.Size(198, 24)
        Me.TB_Bundesland.TabIndex = 0
        '
        'ChB_Fluglaerm
        '
        Me.ChB_Fluglaerm.AutoSize = True
        Me.ChB_Fluglaerm.BackColor = System.Drawing.Color.Transparent
        Me.ChB_Fluglaerm.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChB_Fluglaerm.ForeColor = System.Drawing.Color.MidnightBlue
        Me.ChB_Fluglaerm.Location = New System.Drawing.Point(6, 288)
        Me.ChB_Fluglaerm.Name = "ChB_Fluglaerm"
        Me.ChB_Fluglaerm.Size = New System.Drawing.Size(180, 20)
        Me.ChB_Fluglaerm.TabIndex = 33
        Me.ChB_Fluglaerm.Text = "Fluglärmzone in der Nähe"
        Me.ChB_Fluglaerm.UseVisualStyleBackColor = False
        '
        'TB_Hoehe
        '
        Me.TB_Hoehe.BackColor = System.Drawing.Color.LightYellow
        Me.TB_Hoehe.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_Hoehe.Location = New System.Drawing.Point(231, 95)
        Me.TB_Hoehe.Name = "TB_Hoehe"
        Me.TB_Hoehe.Size = New System.Drawing.Size(101, 24)
        Me.TB_Hoehe.TabIndex = 3
        '
        'TB_Klima
        '
        Me.TB_Klima.BackColor = System.Drawing.Color.LightYellow
        Me.TB_Klima.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_Klima.Location = New System.Drawing.Point(180, 37)
        Me.TB_Klima.Name = "TB_Klima"
        Me.TB_Klima.ReadOnly = True
        Me.TB_Klima.Size = New System.Drawing.Size(198, 24)
        Me.TB_Klima.TabIndex = 1
        '
        'TB_Windlastzone
        '
        Me.TB_Windlastzone.BackColor = System.Drawing.Color.LightYellow
        Me.TB_Windlastzone.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_Windlastzone.Location = New System.Drawing.Point(231, 125)
        Me.TB_Windlastzone.Name = "TB_Windlastzone"
        Me.TB_Windlastzone.ReadOnly = True
        Me.TB_Windlastzone.Size = New System.Drawing.Size(101, 24)
        Me.TB_Windlastzone.TabIndex = 4
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.BackColor = System.Drawing.Color.Transparent
        Me.Label76.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.ForeColor = System.Drawing.Color.SlateGray
        Me.Label76.Location = New System.Drawing.Point(338, 100)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(19, 16)
        Me.Label76.TabIndex = 23
        Me.Label76.Text = "m"
        '
        'TB_Schlagregen
        '
        Me.TB_Schlagregen.BackColor = System.Drawing.Color.LightYellow
        Me.TB_Schlagregen.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_Schlagregen.Location = New System.Drawing.Point(231, 196)
        Me.TB_Schlagregen.Name = "TB_Schlagregen"
        Me.TB_Schlagregen.ReadOnly = True
        Me.TB_Schlagregen.Size = New System.Drawing.Size(28, 24)
        Me.TB_Schlagregen.TabIndex = 6
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub
End Class
