Partial Class UserControl_10_Rahmenanteil
    Inherits System.Windows.Forms.UserControl

    'HINWEIS: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UserControl_10_Rahmenanteil))
        Me.Label49 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.TB_Fl_Element = New System.Windows.Forms.TextBox()
        Me.TB_Fl_Verglasung = New System.Windows.Forms.TextBox()
        Me.TB_Fl_Rahmen = New System.Windows.Forms.TextBox()
        Me.TB_Fl_Paneel = New System.Windows.Forms.TextBox()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.NUD_RV_h2 = New System.Windows.Forms.NumericUpDown()
        Me.NUD_RV_h1 = New System.Windows.Forms.NumericUpDown()
        Me.ChB_RV_h1 = New System.Windows.Forms.CheckBox()
        Me.ChB_RV_h2 = New System.Windows.Forms.CheckBox()
        Me.NUD_RV_unten = New System.Windows.Forms.NumericUpDown()
        Me.NUD_RV_oben = New System.Windows.Forms.NumericUpDown()
        Me.ChB_RV_Oben = New System.Windows.Forms.CheckBox()
        Me.ChB_RV_unten = New System.Windows.Forms.CheckBox()
        Me.Panel_b2 = New System.Windows.Forms.Panel()
        Me.NUD_b2 = New System.Windows.Forms.NumericUpDown()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Panel_h2 = New System.Windows.Forms.Panel()
        Me.NUD_h2 = New System.Windows.Forms.NumericUpDown()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Panel_Fenstertyp = New System.Windows.Forms.Panel()
        Me.PB_1 = New System.Windows.Forms.PictureBox()
        Me.RB_2 = New System.Windows.Forms.RadioButton()
        Me.RB_3 = New System.Windows.Forms.RadioButton()
        Me.RB_1 = New System.Windows.Forms.RadioButton()
        Me.RB_4 = New System.Windows.Forms.RadioButton()
        Me.RB_6 = New System.Windows.Forms.RadioButton()
        Me.RB_7 = New System.Windows.Forms.RadioButton()
        Me.RB_14 = New System.Windows.Forms.RadioButton()
        Me.RB_8 = New System.Windows.Forms.RadioButton()
        Me.RB_15 = New System.Windows.Forms.RadioButton()
        Me.RB_9 = New System.Windows.Forms.RadioButton()
        Me.RB_10 = New System.Windows.Forms.RadioButton()
        Me.RB_11 = New System.Windows.Forms.RadioButton()
        Me.RB_13 = New System.Windows.Forms.RadioButton()
        Me.PB_7 = New System.Windows.Forms.PictureBox()
        Me.PB_6 = New System.Windows.Forms.PictureBox()
        Me.PB_2 = New System.Windows.Forms.PictureBox()
        Me.PB_3 = New System.Windows.Forms.PictureBox()
        Me.PB_4 = New System.Windows.Forms.PictureBox()
        Me.PB_8 = New System.Windows.Forms.PictureBox()
        Me.PB_9 = New System.Windows.Forms.PictureBox()
        Me.PB_13 = New System.Windows.Forms.PictureBox()
        Me.PB_11 = New System.Windows.Forms.PictureBox()
        Me.PB_10 = New System.Windows.Forms.PictureBox()
        Me.PB_14 = New System.Windows.Forms.PictureBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.PB_15 = New System.Windows.Forms.PictureBox()
        Me.RB_5 = New System.Windows.Forms.RadioButton()
        Me.PB_5 = New System.Windows.Forms.PictureBox()
        Me.RB_12 = New System.Windows.Forms.RadioButton()
        Me.PB_12 = New System.Windows.Forms.PictureBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label41 = New System.Windows.Forms.Label()
        Me.NUD_a = New System.Windows.Forms.NumericUpDown()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ChB_RV_unter_h2 = New System.Windows.Forms.CheckBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.TLP_Anteil = New System.Windows.Forms.TableLayoutPanel()
        Me.TB_FA_Element = New System.Windows.Forms.TextBox()
        Me.TB_FA_Paneel = New System.Windows.Forms.TextBox()
        Me.TB_FA_Rahmen = New System.Windows.Forms.TextBox()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.TB_FA_Verglasung = New System.Windows.Forms.TextBox()
        Me.NUD_b1 = New System.Windows.Forms.NumericUpDown()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TB_Ll_Anschlussfuge = New System.Windows.Forms.TextBox()
        Me.TB_Ll_Dichtungen = New System.Windows.Forms.TextBox()
        Me.TB_Ll_RVGlas = New System.Windows.Forms.TextBox()
        Me.TB_Ll_RVPaneel = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.NUD_h1 = New System.Windows.Forms.NumericUpDown()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Button_Standard = New System.Windows.Forms.Button()
        Me.PB_Bemassung = New System.Windows.Forms.PictureBox()
        Me.NUD_RV_unter_h2 = New System.Windows.Forms.NumericUpDown()
        Me.Panel_RV_unter_h2 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.NUD_RV_h2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_RV_h1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_RV_unten, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_RV_oben, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_b2.SuspendLayout()
        CType(Me.NUD_b2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_h2.SuspendLayout()
        CType(Me.NUD_h2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_Fenstertyp.SuspendLayout()
        CType(Me.PB_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB_12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_a, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TLP_Anteil.SuspendLayout()
        CType(Me.NUD_b1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        CType(Me.NUD_h1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel8.SuspendLayout()
        CType(Me.PB_Bemassung, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_RV_unter_h2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_RV_unter_h2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.BackColor = System.Drawing.Color.Transparent
        Me.Label49.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.ForeColor = System.Drawing.Color.Black
        Me.Label49.Location = New System.Drawing.Point(153, 3)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(179, 32)
        Me.Label49.TabIndex = 239
        Me.Label49.Text = "Fensterelement"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetPartial
        Me.TableLayoutPanel2.ColumnCount = 5
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 144.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 185.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 155.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 160.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 228.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.Label57, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.TB_Fl_Element, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.TB_Fl_Verglasung, 2, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.TB_Fl_Rahmen, 3, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.TB_Fl_Paneel, 4, 0)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(0, 469)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(836, 30)
        Me.TableLayoutPanel2.TabIndex = 385
        '
        'Label57
        '
        Me.Label57.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label57.AutoSize = True
        Me.Label57.BackColor = System.Drawing.Color.Transparent
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.ForeColor = System.Drawing.Color.Black
        Me.Label57.Location = New System.Drawing.Point(6, 5)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(138, 20)
        Me.Label57.TabIndex = 262
        Me.Label57.Text = "Fläche in m²"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TB_Fl_Element
        '
        Me.TB_Fl_Element.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TB_Fl_Element.BackColor = System.Drawing.Color.LightYellow
        Me.TB_Fl_Element.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_Fl_Element.Location = New System.Drawing.Point(219, 6)
        Me.TB_Fl_Element.Name = "TB_Fl_Element"
        Me.TB_Fl_Element.ReadOnly = True
        Me.TB_Fl_Element.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TB_Fl_Element.Size = New System.Drawing.Size(47, 22)
        Me.TB_Fl_Element.TabIndex = 212
        Me.TB_Fl_Element.Text = "1,82"
        '
        'TB_Fl_Verglasung
        '
        Me.TB_Fl_Verglasung.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TB_Fl_Verglasung.BackColor = System.Drawing.Color.LightYellow
        Me.TB_Fl_Verglasung.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_Fl_Verglasung.Location = New System.Drawing.Point(389, 6)
        Me.TB_Fl_Verglasung.Name = "TB_Fl_Verglasung"
        Me.TB_Fl_Verglasung.ReadOnly = True
        Me.TB_Fl_Verglasung.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TB_Fl_Verglasung.Size = New System.Drawing.Size(53, 22)
        Me.TB_Fl_Verglasung.TabIndex = 68
        Me.TB_Fl_Verglasung.Text = "1,27"
        '
        'TB_Fl_Rahmen
        '
        Me.TB_Fl_Rahmen.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TB_Fl_Rahmen.BackColor = System.Drawing.Color.LightYellow
        Me.TB_Fl_Rahmen.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_Fl_Rahmen.Location = New System.Drawing.Point(552, 6)
        Me.TB_Fl_Rahmen.Name = "TB_Fl_Rahmen"
        Me.TB_Fl_Rahmen.ReadOnly = True
        Me.TB_Fl_Rahmen.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TB_Fl_Rahmen.Size = New System.Drawing.Size(47, 22)
        Me.TB_Fl_Rahmen.TabIndex = 66
        Me.TB_Fl_Rahmen.Text = "0,55"
        '
        'TB_Fl_Paneel
        '
        Me.TB_Fl_Paneel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TB_Fl_Paneel.BackColor = System.Drawing.Color.LightYellow
        Me.TB_Fl_Paneel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_Fl_Paneel.Location = New System.Drawing.Point(746, 6)
        Me.TB_Fl_Paneel.Name = "TB_Fl_Paneel"
        Me.TB_Fl_Paneel.ReadOnly = True
        Me.TB_Fl_Paneel.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TB_Fl_Paneel.Size = New System.Drawing.Size(53, 22)
        Me.TB_Fl_Paneel.TabIndex = 73
        Me.TB_Fl_Paneel.Text = "0"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetPartial
        Me.TableLayoutPanel1.ColumnCount = 5
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 144.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 185.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 155.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 160.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 228.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Label49, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label48, 4, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label56, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label50, 2, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 431)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(836, 38)
        Me.TableLayoutPanel1.TabIndex = 384
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.BackColor = System.Drawing.Color.Transparent
        Me.Label48.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.ForeColor = System.Drawing.Color.Black
        Me.Label48.Location = New System.Drawing.Point(662, 3)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(222, 32)
        Me.Label48.TabIndex = 240
        Me.Label48.Text = "Paneel"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.BackColor = System.Drawing.Color.Transparent
        Me.Label56.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.ForeColor = System.Drawing.Color.Black
        Me.Label56.Location = New System.Drawing.Point(499, 3)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(154, 32)
        Me.Label56.TabIndex = 237
        Me.Label56.Text = "Rahmen incl. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Rahmenverbreiterung"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.BackColor = System.Drawing.Color.Transparent
        Me.Label50.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.ForeColor = System.Drawing.Color.Black
        Me.Label50.Location = New System.Drawing.Point(341, 3)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(149, 32)
        Me.Label50.TabIndex = 238
        Me.Label50.Text = "Verglasung"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.BackColor = System.Drawing.Color.Transparent
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.DimGray
        Me.Label46.Location = New System.Drawing.Point(596, 334)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(29, 13)
        Me.Label46.TabIndex = 383
        Me.Label46.Text = "[mm]"
        '
        'NUD_RV_h2
        '
        Me.NUD_RV_h2.Enabled = False
        Me.NUD_RV_h2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD_RV_h2.Location = New System.Drawing.Point(726, 330)
        Me.NUD_RV_h2.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.NUD_RV_h2.Name = "NUD_RV_h2"
        Me.NUD_RV_h2.Size = New System.Drawing.Size(56, 22)
        Me.NUD_RV_h2.TabIndex = 381
        Me.NUD_RV_h2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NUD_RV_h1
        '
        Me.NUD_RV_h1.Enabled = False
        Me.NUD_RV_h1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD_RV_h1.Location = New System.Drawing.Point(534, 330)
        Me.NUD_RV_h1.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.NUD_RV_h1.Name = "NUD_RV_h1"
        Me.NUD_RV_h1.Size = New System.Drawing.Size(56, 22)
        Me.NUD_RV_h1.TabIndex = 380
        Me.NUD_RV_h1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ChB_RV_h1
        '
        Me.ChB_RV_h1.AutoSize = True
        Me.ChB_RV_h1.Location = New System.Drawing.Point(470, 333)
        Me.ChB_RV_h1.Name = "ChB_RV_h1"
        Me.ChB_RV_h1.Size = New System.Drawing.Size(65, 17)
        Me.ChB_RV_h1.TabIndex = 379
        Me.ChB_RV_h1.Tag = "durch Umgebung"
        Me.ChB_RV_h1.Text = "Seite h1"
        Me.ToolTip1.SetToolTip(Me.ChB_RV_h1, "Wenn beidseitig angebracht, dann beide Verbreiterungen addieren.")
        Me.ChB_RV_h1.UseVisualStyleBackColor = True
        '
        'ChB_RV_h2
        '
        Me.ChB_RV_h2.AutoSize = True
        Me.ChB_RV_h2.Location = New System.Drawing.Point(664, 333)
        Me.ChB_RV_h2.Name = "ChB_RV_h2"
        Me.ChB_RV_h2.Size = New System.Drawing.Size(65, 17)
        Me.ChB_RV_h2.TabIndex = 378
        Me.ChB_RV_h2.Tag = "zum Beispiel durch obenliegenden Balkon"
        Me.ChB_RV_h2.Text = "Seite h2"
        Me.ToolTip1.SetToolTip(Me.ChB_RV_h2, "Wenn beidseitig angebracht, dann beide Verbreiterungen addieren.")
        Me.ChB_RV_h2.UseVisualStyleBackColor = True
        '
        'NUD_RV_unten
        '
        Me.NUD_RV_unten.Enabled = False
        Me.NUD_RV_unten.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD_RV_unten.Location = New System.Drawing.Point(726, 356)
        Me.NUD_RV_unten.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.NUD_RV_unten.Name = "NUD_RV_unten"
        Me.NUD_RV_unten.Size = New System.Drawing.Size(56, 22)
        Me.NUD_RV_unten.TabIndex = 375
        Me.NUD_RV_unten.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NUD_RV_oben
        '
        Me.NUD_RV_oben.Enabled = False
        Me.NUD_RV_oben.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD_RV_oben.Location = New System.Drawing.Point(534, 356)
        Me.NUD_RV_oben.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.NUD_RV_oben.Name = "NUD_RV_oben"
        Me.NUD_RV_oben.Size = New System.Drawing.Size(56, 22)
        Me.NUD_RV_oben.TabIndex = 374
        Me.NUD_RV_oben.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ChB_RV_Oben
        '
        Me.ChB_RV_Oben.AutoSize = True
        Me.ChB_RV_Oben.Location = New System.Drawing.Point(470, 359)
        Me.ChB_RV_Oben.Name = "ChB_RV_Oben"
        Me.ChB_RV_Oben.Size = New System.Drawing.Size(50, 17)
        Me.ChB_RV_Oben.TabIndex = 373
        Me.ChB_RV_Oben.Tag = "durch Umgebung"
        Me.ChB_RV_Oben.Text = "oben"
        Me.ToolTip1.SetToolTip(Me.ChB_RV_Oben, "auch Fläche hinter Vorbau-Rollladenkasten")
        Me.ChB_RV_Oben.UseVisualStyleBackColor = True
        '
        'ChB_RV_unten
        '
        Me.ChB_RV_unten.AutoSize = True
        Me.ChB_RV_unten.Location = New System.Drawing.Point(664, 359)
        Me.ChB_RV_unten.Name = "ChB_RV_unten"
        Me.ChB_RV_unten.Size = New System.Drawing.Size(65, 17)
        Me.ChB_RV_unten.TabIndex = 372
        Me.ChB_RV_unten.Tag = "zum Beispiel durch obenliegenden Balkon"
        Me.ChB_RV_unten.Text = "unter h1"
        Me.ToolTip1.SetToolTip(Me.ChB_RV_unten, "Aufbauhöhe des Fußbodens berücksichtigen!" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Wirkt bei Fenstertyp 13 nur auf Türbreite b2.")
        Me.ChB_RV_unten.UseVisualStyleBackColor = True
        '
        'Panel_b2
        '
        Me.Panel_b2.Controls.Add(Me.NUD_b2)
        Me.Panel_b2.Controls.Add(Me.Label4)
        Me.Panel_b2.Location = New System.Drawing.Point(439, 236)
        Me.Panel_b2.Name = "Panel_b2"
        Me.Panel_b2.Size = New System.Drawing.Size(85, 23)
        Me.Panel_b2.TabIndex = 371
        '
        'NUD_b2
        '
        Me.NUD_b2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD_b2.Location = New System.Drawing.Point(26, 0)
        Me.NUD_b2.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.NUD_b2.Name = "NUD_b2"
        Me.NUD_b2.Size = New System.Drawing.Size(56, 22)
        Me.NUD_b2.TabIndex = 154
        Me.NUD_b2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NUD_b2.Value = New Decimal(New Integer() {860, 0, 0, 0})
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.DimGray
        Me.Label4.Location = New System.Drawing.Point(1, 4)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(19, 13)
        Me.Label4.TabIndex = 138
        Me.Label4.Text = "b2"
        '
        'Panel_h2
        '
        Me.Panel_h2.Controls.Add(Me.NUD_h2)
        Me.Panel_h2.Controls.Add(Me.Label23)
        Me.Panel_h2.Location = New System.Drawing.Point(541, 236)
        Me.Panel_h2.Name = "Panel_h2"
        Me.Panel_h2.Size = New System.Drawing.Size(87, 23)
        Me.Panel_h2.TabIndex = 370
        '
        'NUD_h2
        '
        Me.NUD_h2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD_h2.Location = New System.Drawing.Point(28, 0)
        Me.NUD_h2.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.NUD_h2.Name = "NUD_h2"
        Me.NUD_h2.Size = New System.Drawing.Size(56, 22)
        Me.NUD_h2.TabIndex = 153
        Me.NUD_h2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NUD_h2.Value = New Decimal(New Integer() {2000, 0, 0, 0})
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.DimGray
        Me.Label23.Location = New System.Drawing.Point(3, 4)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(19, 13)
        Me.Label23.TabIndex = 144
        Me.Label23.Text = "h2"
        '
        'Panel_Fenstertyp
        '
        Me.Panel_Fenstertyp.BackColor = System.Drawing.Color.Cornsilk
        Me.Panel_Fenstertyp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_Fenstertyp.Controls.Add(Me.PB_1)
        Me.Panel_Fenstertyp.Controls.Add(Me.RB_2)
        Me.Panel_Fenstertyp.Controls.Add(Me.RB_3)
        Me.Panel_Fenstertyp.Controls.Add(Me.RB_1)
        Me.Panel_Fenstertyp.Controls.Add(Me.RB_4)
        Me.Panel_Fenstertyp.Controls.Add(Me.RB_6)
        Me.Panel_Fenstertyp.Controls.Add(Me.RB_7)
        Me.Panel_Fenstertyp.Controls.Add(Me.RB_14)
        Me.Panel_Fenstertyp.Controls.Add(Me.RB_8)
        Me.Panel_Fenstertyp.Controls.Add(Me.RB_15)
        Me.Panel_Fenstertyp.Controls.Add(Me.RB_9)
        Me.Panel_Fenstertyp.Controls.Add(Me.RB_10)
        Me.Panel_Fenstertyp.Controls.Add(Me.RB_11)
        Me.Panel_Fenstertyp.Controls.Add(Me.RB_13)
        Me.Panel_Fenstertyp.Controls.Add(Me.PB_7)
        Me.Panel_Fenstertyp.Controls.Add(Me.PB_6)
        Me.Panel_Fenstertyp.Controls.Add(Me.PB_2)
        Me.Panel_Fenstertyp.Controls.Add(Me.PB_3)
        Me.Panel_Fenstertyp.Controls.Add(Me.PB_4)
        Me.Panel_Fenstertyp.Controls.Add(Me.PB_8)
        Me.Panel_Fenstertyp.Controls.Add(Me.PB_9)
        Me.Panel_Fenstertyp.Controls.Add(Me.PB_13)
        Me.Panel_Fenstertyp.Controls.Add(Me.PB_11)
        Me.Panel_Fenstertyp.Controls.Add(Me.PB_10)
        Me.Panel_Fenstertyp.Controls.Add(Me.PB_14)
        Me.Panel_Fenstertyp.Controls.Add(Me.Label9)
        Me.Panel_Fenstertyp.Controls.Add(Me.PB_15)
        Me.Panel_Fenstertyp.Controls.Add(Me.RB_5)
        Me.Panel_Fenstertyp.Controls.Add(Me.PB_5)
        Me.Panel_Fenstertyp.Controls.Add(Me.RB_12)
        Me.Panel_Fenstertyp.Controls.Add(Me.PB_12)
        Me.Panel_Fenstertyp.Location = New System.Drawing.Point(0, 59)
        Me.Panel_Fenstertyp.Name = "Panel_Fenstertyp"
        Me.Panel_Fenstertyp.Size = New System.Drawing.Size(435, 372)
        Me.Panel_Fenstertyp.TabIndex = 368
        '
        'PB_1
        '
        Me.PB_1.Image = CType(resources.GetObject("PB_1.Image"), System.Drawing.Image)
        Me.PB_1.Location = New System.Drawing.Point(23, 25)
        Me.PB_1.Name = "PB_1"
        Me.PB_1.Size = New System.Drawing.Size(56, 60)
        Me.PB_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PB_1.TabIndex = 219
        Me.PB_1.TabStop = False
        Me.PB_1.Tag = "Einflügeliges Dreh-, Drehkipp- oder Kippfenster"
        Me.ToolTip1.SetToolTip(Me.PB_1, "Dreh- / Kippfenster")
        '
        'RB_2
        '
        Me.RB_2.AutoSize = True
        Me.RB_2.BackColor = System.Drawing.Color.Transparent
        Me.RB_2.CheckAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.RB_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB_2.Location = New System.Drawing.Point(90, 22)
        Me.RB_2.Margin = New System.Windows.Forms.Padding(0)
        Me.RB_2.Name = "RB_2"
        Me.RB_2.Size = New System.Drawing.Size(17, 30)
        Me.RB_2.TabIndex = 36
        Me.RB_2.Text = "2"
        Me.RB_2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.RB_2.UseVisualStyleBackColor = False
        '
        'RB_3
        '
        Me.RB_3.AutoSize = True
        Me.RB_3.BackColor = System.Drawing.Color.Transparent
        Me.RB_3.CheckAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.RB_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB_3.Location = New System.Drawing.Point(177, 22)
        Me.RB_3.Margin = New System.Windows.Forms.Padding(0)
        Me.RB_3.Name = "RB_3"
        Me.RB_3.Size = New System.Drawing.Size(17, 30)
        Me.RB_3.TabIndex = 37
        Me.RB_3.Text = "3"
        Me.RB_3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.RB_3.UseVisualStyleBackColor = False
        '
        'RB_1
        '
        Me.RB_1.AutoSize = True
        Me.RB_1.BackColor = System.Drawing.Color.Transparent
        Me.RB_1.CheckAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.RB_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB_1.Location = New System.Drawing.Point(4, 22)
        Me.RB_1.Margin = New System.Windows.Forms.Padding(0)
        Me.RB_1.Name = "RB_1"
        Me.RB_1.Size = New System.Drawing.Size(17, 30)
        Me.RB_1.TabIndex = 218
        Me.RB_1.Text = "1"
        Me.RB_1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.RB_1.UseVisualStyleBackColor = False
        '
        'RB_4
        '
        Me.RB_4.AutoSize = True
        Me.RB_4.BackColor = System.Drawing.Color.Transparent
        Me.RB_4.CheckAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.RB_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB_4.Location = New System.Drawing.Point(263, 22)
        Me.RB_4.Margin = New System.Windows.Forms.Padding(0)
        Me.RB_4.Name = "RB_4"
        Me.RB_4.Size = New System.Drawing.Size(17, 30)
        Me.RB_4.TabIndex = 38
        Me.RB_4.Text = "4"
        Me.RB_4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.RB_4.UseVisualStyleBackColor = False
        '
        'RB_6
        '
        Me.RB_6.AutoSize = True
        Me.RB_6.BackColor = System.Drawing.Color.Transparent
        Me.RB_6.CheckAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.RB_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB_6.Location = New System.Drawing.Point(4, 98)
        Me.RB_6.Margin = New System.Windows.Forms.Padding(0)
        Me.RB_6.Name = "RB_6"
        Me.RB_6.Size = New System.Drawing.Size(17, 30)
        Me.RB_6.TabIndex = 39
        Me.RB_6.Text = "6"
        Me.RB_6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.RB_6.UseVisualStyleBackColor = False
        '
        'RB_7
        '
        Me.RB_7.AutoSize = True
        Me.RB_7.BackColor = System.Drawing.Color.Transparent
        Me.RB_7.CheckAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.RB_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB_7.Location = New System.Drawing.Point(156, 98)
        Me.RB_7.Margin = New System.Windows.Forms.Padding(0)
        Me.RB_7.Name = "RB_7"
        Me.RB_7.Size = New System.Drawing.Size(17, 30)
        Me.RB_7.TabIndex = 40
        Me.RB_7.Text = "7"
        Me.RB_7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.RB_7.UseVisualStyleBackColor = False
        '
        'RB_14
        '
        Me.RB_14.AutoSize = True
        Me.RB_14.BackColor = System.Drawing.Color.Transparent
        Me.RB_14.CheckAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.RB_14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB_14.Location = New System.Drawing.Point(140, 277)
        Me.RB_14.Margin = New System.Windows.Forms.Padding(0)
        Me.RB_14.Name = "RB_14"
        Me.RB_14.Size = New System.Drawing.Size(23, 30)
        Me.RB_14.TabIndex = 41
        Me.RB_14.Text = "14"
        Me.RB_14.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.RB_14.UseVisualStyleBackColor = False
        '
        'RB_8
        '
        Me.RB_8.AutoSize = True
        Me.RB_8.BackColor = System.Drawing.Color.Transparent
        Me.RB_8.CheckAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.RB_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB_8.Location = New System.Drawing.Point(307, 98)
        Me.RB_8.Margin = New System.Windows.Forms.Padding(0)
        Me.RB_8.Name = "RB_8"
        Me.RB_8.Size = New System.Drawing.Size(17, 30)
        Me.RB_8.TabIndex = 42
        Me.RB_8.Text = "8"
        Me.RB_8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.RB_8.UseVisualStyleBackColor = False
        '
        'RB_15
        '
        Me.RB_15.AutoSize = True
        Me.RB_15.BackColor = System.Drawing.Color.Transparent
        Me.RB_15.CheckAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.RB_15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB_15.Location = New System.Drawing.Point(291, 277)
        Me.RB_15.Margin = New System.Windows.Forms.Padding(0)
        Me.RB_15.Name = "RB_15"
        Me.RB_15.Size = New System.Drawing.Size(23, 30)
        Me.RB_15.TabIndex = 46
        Me.RB_15.Text = "15"
        Me.RB_15.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.RB_15.UseVisualStyleBackColor = False
        '
        'RB_9
        '
        Me.RB_9.AutoSize = True
        Me.RB_9.BackColor = System.Drawing.Color.Transparent
        Me.RB_9.CheckAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.RB_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB_9.Location = New System.Drawing.Point(27, 178)
        Me.RB_9.Margin = New System.Windows.Forms.Padding(0)
        Me.RB_9.Name = "RB_9"
        Me.RB_9.Size = New System.Drawing.Size(17, 30)
        Me.RB_9.TabIndex = 47
        Me.RB_9.Text = "9"
        Me.RB_9.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.RB_9.UseVisualStyleBackColor = False
        '
        'RB_10
        '
        Me.RB_10.AutoSize = True
        Me.RB_10.BackColor = System.Drawing.Color.Transparent
        Me.RB_10.CheckAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.RB_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB_10.Location = New System.Drawing.Point(106, 178)
        Me.RB_10.Margin = New System.Windows.Forms.Padding(0)
        Me.RB_10.Name = "RB_10"
        Me.RB_10.Size = New System.Drawing.Size(23, 30)
        Me.RB_10.TabIndex = 48
        Me.RB_10.Text = "10"
        Me.RB_10.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.RB_10.UseVisualStyleBackColor = False
        '
        'RB_11
        '
        Me.RB_11.AutoSize = True
        Me.RB_11.BackColor = System.Drawing.Color.Transparent
        Me.RB_11.CheckAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.RB_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB_11.Location = New System.Drawing.Point(193, 178)
        Me.RB_11.Margin = New System.Windows.Forms.Padding(0)
        Me.RB_11.Name = "RB_11"
        Me.RB_11.Size = New System.Drawing.Size(23, 30)
        Me.RB_11.TabIndex = 49
        Me.RB_11.Text = "11"
        Me.RB_11.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.RB_11.UseVisualStyleBackColor = False
        '
        'RB_13
        '
        Me.RB_13.AutoSize = True
        Me.RB_13.BackColor = System.Drawing.Color.Transparent
        Me.RB_13.CheckAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.RB_13.Checked = True
        Me.RB_13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB_13.Location = New System.Drawing.Point(2, 279)
        Me.RB_13.Margin = New System.Windows.Forms.Padding(0)
        Me.RB_13.Name = "RB_13"
        Me.RB_13.Size = New System.Drawing.Size(23, 30)
        Me.RB_13.TabIndex = 51
        Me.RB_13.TabStop = True
        Me.RB_13.Text = "13"
        Me.RB_13.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.RB_13.UseVisualStyleBackColor = False
        '
        'PB_7
        '
        Me.PB_7.Image = CType(resources.GetObject("PB_7.Image"), System.Drawing.Image)
        Me.PB_7.Location = New System.Drawing.Point(175, 101)
        Me.PB_7.Name = "PB_7"
        Me.PB_7.Size = New System.Drawing.Size(100, 64)
        Me.PB_7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PB_7.TabIndex = 78
        Me.PB_7.TabStop = False
        Me.PB_7.Tag = ""
        Me.ToolTip1.SetToolTip(Me.PB_7, "zweiflügliges Fenster mit Pfosten")
        '
        'PB_6
        '
        Me.PB_6.Image = CType(resources.GetObject("PB_6.Image"), System.Drawing.Image)
        Me.PB_6.Location = New System.Drawing.Point(23, 101)
        Me.PB_6.Name = "PB_6"
        Me.PB_6.Size = New System.Drawing.Size(100, 64)
        Me.PB_6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PB_6.TabIndex = 79
        Me.PB_6.TabStop = False
        Me.PB_6.Tag = ""
        Me.ToolTip1.SetToolTip(Me.PB_6, "Zweiflügliges Fenster mit Stulp")
        '
        'PB_2
        '
        Me.PB_2.Image = CType(resources.GetObject("PB_2.Image"), System.Drawing.Image)
        Me.PB_2.Location = New System.Drawing.Point(109, 25)
        Me.PB_2.Name = "PB_2"
        Me.PB_2.Size = New System.Drawing.Size(56, 60)
        Me.PB_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PB_2.TabIndex = 80
        Me.PB_2.TabStop = False
        Me.PB_2.Tag = ""
        Me.ToolTip1.SetToolTip(Me.PB_2, "Festverglastes Fenster, Rahmenbreite beachten!")
        '
        'PB_3
        '
        Me.PB_3.Image = CType(resources.GetObject("PB_3.Image"), System.Drawing.Image)
        Me.PB_3.Location = New System.Drawing.Point(196, 25)
        Me.PB_3.Name = "PB_3"
        Me.PB_3.Size = New System.Drawing.Size(56, 60)
        Me.PB_3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PB_3.TabIndex = 82
        Me.PB_3.TabStop = False
        Me.PB_3.Tag = ""
        Me.ToolTip1.SetToolTip(Me.PB_3, "Zweiflügliges Fenster mit Stulp oder Pfosten und mit öffenbarem Oberlicht. Kämpfe" &
        "rhöhe ist circa 2/3 der Fensterhöhe.")
        '
        'PB_4
        '
        Me.PB_4.Image = CType(resources.GetObject("PB_4.Image"), System.Drawing.Image)
        Me.PB_4.Location = New System.Drawing.Point(282, 25)
        Me.PB_4.Name = "PB_4"
        Me.PB_4.Size = New System.Drawing.Size(56, 60)
        Me.PB_4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PB_4.TabIndex = 83
        Me.PB_4.TabStop = False
        Me.PB_4.Tag = ""
        Me.ToolTip1.SetToolTip(Me.PB_4, "Zweiflügliges Fenster mit Stulp oder Pfosten und festverglastem Oberlicht. Kämpfe" &
        "rhöhe ist circa 2/3 der Fensterhöhe. Für das neue Fenster wird der U-Wert ohne g" &
        "lasteilende Sprossen gerechnet.")
        '
        'PB_8
        '
        Me.PB_8.Image = CType(resources.GetObject("PB_8.Image"), System.Drawing.Image)
        Me.PB_8.Location = New System.Drawing.Point(326, 101)
        Me.PB_8.Name = "PB_8"
        Me.PB_8.Size = New System.Drawing.Size(100, 64)
        Me.PB_8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PB_8.TabIndex = 84
        Me.PB_8.TabStop = False
        Me.PB_8.Tag = ""
        Me.ToolTip1.SetToolTip(Me.PB_8, "Fenster mit Pfosten, eine Seite festverglast.")
        '
        'PB_9
        '
        Me.PB_9.BackColor = System.Drawing.Color.Transparent
        Me.PB_9.ErrorImage = CType(resources.GetObject("PB_9.ErrorImage"), System.Drawing.Image)
        Me.PB_9.Image = CType(resources.GetObject("PB_9.Image"), System.Drawing.Image)
        Me.PB_9.Location = New System.Drawing.Point(46, 180)
        Me.PB_9.Name = "PB_9"
        Me.PB_9.Size = New System.Drawing.Size(33, 83)
        Me.PB_9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PB_9.TabIndex = 85
        Me.PB_9.TabStop = False
        Me.PB_9.Tag = ""
        Me.ToolTip1.SetToolTip(Me.PB_9, "Fensterelement, festverglast")
        '
        'PB_13
        '
        Me.PB_13.Image = CType(resources.GetObject("PB_13.Image"), System.Drawing.Image)
        Me.PB_13.Location = New System.Drawing.Point(27, 281)
        Me.PB_13.Name = "PB_13"
        Me.PB_13.Size = New System.Drawing.Size(96, 83)
        Me.PB_13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PB_13.TabIndex = 86
        Me.PB_13.TabStop = False
        Me.PB_13.Tag = ""
        Me.ToolTip1.SetToolTip(Me.PB_13, "Bockfenster, Fenster-Tür-Kombination, Fenster auf Brüstung")
        '
        'PB_11
        '
        Me.PB_11.BackColor = System.Drawing.Color.Transparent
        Me.PB_11.Image = CType(resources.GetObject("PB_11.Image"), System.Drawing.Image)
        Me.PB_11.Location = New System.Drawing.Point(218, 180)
        Me.PB_11.Name = "PB_11"
        Me.PB_11.Size = New System.Drawing.Size(68, 83)
        Me.PB_11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PB_11.TabIndex = 87
        Me.PB_11.TabStop = False
        Me.PB_11.Tag = ""
        Me.ToolTip1.SetToolTip(Me.PB_11, "zweiflüglige Fenstertür mit Stulp")
        '
        'PB_10
        '
        Me.PB_10.BackColor = System.Drawing.Color.Transparent
        Me.PB_10.Image = CType(resources.GetObject("PB_10.Image"), System.Drawing.Image)
        Me.PB_10.Location = New System.Drawing.Point(131, 180)
        Me.PB_10.Name = "PB_10"
        Me.PB_10.Size = New System.Drawing.Size(33, 83)
        Me.PB_10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PB_10.TabIndex = 88
        Me.PB_10.TabStop = False
        Me.PB_10.Tag = ""
        Me.ToolTip1.SetToolTip(Me.PB_10, "Fenstertür, einflüglig")
        '
        'PB_14
        '
        Me.PB_14.Image = CType(resources.GetObject("PB_14.Image"), System.Drawing.Image)
        Me.PB_14.Location = New System.Drawing.Point(165, 279)
        Me.PB_14.Name = "PB_14"
        Me.PB_14.Size = New System.Drawing.Size(110, 83)
        Me.PB_14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PB_14.TabIndex = 104
        Me.PB_14.TabStop = False
        Me.PB_14.Tag = ""
        Me.ToolTip1.SetToolTip(Me.PB_14, "Fenster-Tür-Kombination, Brüstungselement festverglast")
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(3, 2)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(95, 20)
        Me.Label9.TabIndex = 11
        Me.Label9.Text = "Fenstertyp"
        '
        'PB_15
        '
        Me.PB_15.Image = CType(resources.GetObject("PB_15.Image"), System.Drawing.Image)
        Me.PB_15.Location = New System.Drawing.Point(316, 279)
        Me.PB_15.Name = "PB_15"
        Me.PB_15.Size = New System.Drawing.Size(110, 83)
        Me.PB_15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PB_15.TabIndex = 105
        Me.PB_15.TabStop = False
        Me.PB_15.Tag = ""
        Me.ToolTip1.SetToolTip(Me.PB_15, "Fenster-Tür-Kombination, opakes Brüstungselement")
        '
        'RB_5
        '
        Me.RB_5.AutoSize = True
        Me.RB_5.BackColor = System.Drawing.Color.Transparent
        Me.RB_5.CheckAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.RB_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB_5.Location = New System.Drawing.Point(351, 22)
        Me.RB_5.Margin = New System.Windows.Forms.Padding(0)
        Me.RB_5.Name = "RB_5"
        Me.RB_5.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RB_5.Size = New System.Drawing.Size(17, 30)
        Me.RB_5.TabIndex = 113
        Me.RB_5.Text = "5"
        Me.RB_5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.RB_5.UseVisualStyleBackColor = False
        '
        'PB_5
        '
        Me.PB_5.Image = CType(resources.GetObject("PB_5.Image"), System.Drawing.Image)
        Me.PB_5.Location = New System.Drawing.Point(370, 25)
        Me.PB_5.Name = "PB_5"
        Me.PB_5.Size = New System.Drawing.Size(56, 60)
        Me.PB_5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PB_5.TabIndex = 114
        Me.PB_5.TabStop = False
        Me.PB_5.Tag = ""
        Me.ToolTip1.SetToolTip(Me.PB_5, "Schwingflügel-, Wendeflügel- oder Dachflächenfenster")
        '
        'RB_12
        '
        Me.RB_12.AutoSize = True
        Me.RB_12.BackColor = System.Drawing.Color.Transparent
        Me.RB_12.CheckAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.RB_12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB_12.Location = New System.Drawing.Point(306, 178)
        Me.RB_12.Margin = New System.Windows.Forms.Padding(0)
        Me.RB_12.Name = "RB_12"
        Me.RB_12.Size = New System.Drawing.Size(23, 30)
        Me.RB_12.TabIndex = 169
        Me.RB_12.Text = "12"
        Me.RB_12.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.RB_12.UseVisualStyleBackColor = False
        '
        'PB_12
        '
        Me.PB_12.BackColor = System.Drawing.Color.Transparent
        Me.PB_12.Image = CType(resources.GetObject("PB_12.Image"), System.Drawing.Image)
        Me.PB_12.Location = New System.Drawing.Point(331, 180)
        Me.PB_12.Name = "PB_12"
        Me.PB_12.Size = New System.Drawing.Size(68, 83)
        Me.PB_12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PB_12.TabIndex = 170
        Me.PB_12.TabStop = False
        Me.PB_12.Tag = ""
        Me.ToolTip1.SetToolTip(Me.PB_12, "Fensterelement mit Schiebetür")
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label28.Location = New System.Drawing.Point(1060, 787)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(23, 20)
        Me.Label28.TabIndex = 366
        Me.Label28.Text = "%"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.BackColor = System.Drawing.Color.Transparent
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.DimGray
        Me.Label41.Location = New System.Drawing.Point(442, 164)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(13, 13)
        Me.Label41.TabIndex = 363
        Me.Label41.Text = "a"
        Me.ToolTip1.SetToolTip(Me.Label41, "Mittlere Ansichtsbreite aus Flügel- und Blendrahmen")
        '
        'NUD_a
        '
        Me.NUD_a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD_a.Location = New System.Drawing.Point(466, 160)
        Me.NUD_a.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.NUD_a.Name = "NUD_a"
        Me.NUD_a.Size = New System.Drawing.Size(56, 22)
        Me.NUD_a.TabIndex = 360
        Me.NUD_a.Tag = ""
        Me.NUD_a.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.NUD_a, "Mittlere Ansichtsbreite aus Flügel- und Blendrahmen")
        Me.NUD_a.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.BackColor = System.Drawing.Color.Transparent
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.Black
        Me.Label38.Location = New System.Drawing.Point(441, 303)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(182, 20)
        Me.Label38.TabIndex = 369
        Me.Label38.Text = "Rahmenverbreiterung"
        Me.ToolTip1.SetToolTip(Me.Label38, "Zusätzlicher Blendrahmen als Rahmenverbreiterung - auch hinter Vorsatz-Rollladenk" &
        "asten.")
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.DimGray
        Me.Label5.Location = New System.Drawing.Point(447, 145)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(98, 13)
        Me.Label5.TabIndex = 352
        Me.Label5.Text = "Rahmenbreite [mm]"
        Me.ToolTip1.SetToolTip(Me.Label5, "Mittlere Ansichtsbreite aus Flügel- und Blendrahmen")
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(437, 110)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(167, 20)
        Me.Label2.TabIndex = 350
        Me.Label2.Text = "Fenstergröße Netto"
        Me.ToolTip1.SetToolTip(Me.Label2, "Fensterabmessung ohne Rahmenverbreiterung und Rollladenkasten.")
        '
        'ChB_RV_unter_h2
        '
        Me.ChB_RV_unter_h2.AutoSize = True
        Me.ChB_RV_unter_h2.Location = New System.Drawing.Point(0, 3)
        Me.ChB_RV_unter_h2.Name = "ChB_RV_unter_h2"
        Me.ChB_RV_unter_h2.Size = New System.Drawing.Size(65, 17)
        Me.ChB_RV_unter_h2.TabIndex = 400
        Me.ChB_RV_unter_h2.Tag = ""
        Me.ChB_RV_unter_h2.Text = "unter h2"
        Me.ToolTip1.SetToolTip(Me.ChB_RV_unter_h2, "Aufbauhöhe des Fußbodens berücksichtigen!" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Wirkt bei Fenstertyp 13 nur auf Türbreite b2.")
        Me.ChB_RV_unter_h2.UseVisualStyleBackColor = True
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label30.Location = New System.Drawing.Point(1056, 835)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(22, 20)
        Me.Label30.TabIndex = 365
        Me.Label30.Text = "m"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.BackColor = System.Drawing.Color.Transparent
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label42.Location = New System.Drawing.Point(1060, 749)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(23, 20)
        Me.Label42.TabIndex = 364
        Me.Label42.Text = "%"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.BackColor = System.Drawing.Color.Transparent
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.DimGray
        Me.Label40.Location = New System.Drawing.Point(465, 195)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(59, 13)
        Me.Label40.TabIndex = 362
        Me.Label40.Text = "Breite [mm]"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.BackColor = System.Drawing.Color.Transparent
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.DimGray
        Me.Label39.Location = New System.Drawing.Point(570, 195)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(58, 13)
        Me.Label39.TabIndex = 361
        Me.Label39.Text = "Höhe [mm]"
        '
        'TLP_Anteil
        '
        Me.TLP_Anteil.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetPartial
        Me.TLP_Anteil.ColumnCount = 5
        Me.TLP_Anteil.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 144.0!))
        Me.TLP_Anteil.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 185.0!))
        Me.TLP_Anteil.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 155.0!))
        Me.TLP_Anteil.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 160.0!))
        Me.TLP_Anteil.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 228.0!))
        Me.TLP_Anteil.Controls.Add(Me.TB_FA_Element, 1, 0)
        Me.TLP_Anteil.Controls.Add(Me.TB_FA_Paneel, 4, 0)
        Me.TLP_Anteil.Controls.Add(Me.TB_FA_Rahmen, 3, 0)
        Me.TLP_Anteil.Controls.Add(Me.Label58, 0, 0)
        Me.TLP_Anteil.Controls.Add(Me.TB_FA_Verglasung, 2, 0)
        Me.TLP_Anteil.Location = New System.Drawing.Point(0, 498)
        Me.TLP_Anteil.Name = "TLP_Anteil"
        Me.TLP_Anteil.RowCount = 1
        Me.TLP_Anteil.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TLP_Anteil.Size = New System.Drawing.Size(836, 30)
        Me.TLP_Anteil.TabIndex = 386
        '
        'TB_FA_Element
        '
        Me.TB_FA_Element.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TB_FA_Element.BackColor = System.Drawing.Color.LightYellow
        Me.TB_FA_Element.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_FA_Element.Location = New System.Drawing.Point(219, 6)
        Me.TB_FA_Element.Name = "TB_FA_Element"
        Me.TB_FA_Element.ReadOnly = True
        Me.TB_FA_Element.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TB_FA_Element.Size = New System.Drawing.Size(47, 22)
        Me.TB_FA_Element.TabIndex = 66
        Me.TB_FA_Element.Text = "100"
        '
        'TB_FA_Paneel
        '
        Me.TB_FA_Paneel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TB_FA_Paneel.BackColor = System.Drawing.Color.LightYellow
        Me.TB_FA_Paneel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_FA_Paneel.Location = New System.Drawing.Point(746, 6)
        Me.TB_FA_Paneel.Name = "TB_FA_Paneel"
        Me.TB_FA_Paneel.ReadOnly = True
        Me.TB_FA_Paneel.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TB_FA_Paneel.Size = New System.Drawing.Size(53, 22)
        Me.TB_FA_Paneel.TabIndex = 214
        Me.TB_FA_Paneel.Text = "0"
        '
        'TB_FA_Rahmen
        '
        Me.TB_FA_Rahmen.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TB_FA_Rahmen.BackColor = System.Drawing.Color.LightYellow
        Me.TB_FA_Rahmen.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_FA_Rahmen.Location = New System.Drawing.Point(552, 6)
        Me.TB_FA_Rahmen.Name = "TB_FA_Rahmen"
        Me.TB_FA_Rahmen.ReadOnly = True
        Me.TB_FA_Rahmen.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TB_FA_Rahmen.Size = New System.Drawing.Size(47, 22)
        Me.TB_FA_Rahmen.TabIndex = 211
        Me.TB_FA_Rahmen.Text = "30"
        '
        'Label58
        '
        Me.Label58.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label58.AutoSize = True
        Me.Label58.BackColor = System.Drawing.Color.Transparent
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.ForeColor = System.Drawing.Color.Black
        Me.Label58.Location = New System.Drawing.Point(6, 5)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(138, 20)
        Me.Label58.TabIndex = 264
        Me.Label58.Text = "Flächenanteil in %"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TB_FA_Verglasung
        '
        Me.TB_FA_Verglasung.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TB_FA_Verglasung.BackColor = System.Drawing.Color.LightYellow
        Me.TB_FA_Verglasung.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_FA_Verglasung.Location = New System.Drawing.Point(389, 6)
        Me.TB_FA_Verglasung.Name = "TB_FA_Verglasung"
        Me.TB_FA_Verglasung.ReadOnly = True
        Me.TB_FA_Verglasung.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TB_FA_Verglasung.Size = New System.Drawing.Size(53, 22)
        Me.TB_FA_Verglasung.TabIndex = 213
        Me.TB_FA_Verglasung.Text = "70"
        '
        'NUD_b1
        '
        Me.NUD_b1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD_b1.Location = New System.Drawing.Point(465, 210)
        Me.NUD_b1.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.NUD_b1.Name = "NUD_b1"
        Me.NUD_b1.Size = New System.Drawing.Size(56, 22)
        Me.NUD_b1.TabIndex = 359
        Me.NUD_b1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NUD_b1.Value = New Decimal(New Integer() {1230, 0, 0, 0})
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetPartial
        Me.TableLayoutPanel3.ColumnCount = 5
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 144.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 185.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 155.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 160.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 228.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.Label7, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.TB_Ll_Anschlussfuge, 1, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.TB_Ll_Dichtungen, 2, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.TB_Ll_RVGlas, 3, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.TB_Ll_RVPaneel, 4, 0)
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(0, 553)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 1
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(836, 30)
        Me.TableLayoutPanel3.TabIndex = 388
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(6, 5)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(138, 20)
        Me.Label7.TabIndex = 264
        Me.Label7.Text = "Lauflänge in m"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TB_Ll_Anschlussfuge
        '
        Me.TB_Ll_Anschlussfuge.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TB_Ll_Anschlussfuge.BackColor = System.Drawing.Color.LightYellow
        Me.TB_Ll_Anschlussfuge.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_Ll_Anschlussfuge.Location = New System.Drawing.Point(216, 6)
        Me.TB_Ll_Anschlussfuge.Name = "TB_Ll_Anschlussfuge"
        Me.TB_Ll_Anschlussfuge.ReadOnly = True
        Me.TB_Ll_Anschlussfuge.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TB_Ll_Anschlussfuge.Size = New System.Drawing.Size(53, 22)
        Me.TB_Ll_Anschlussfuge.TabIndex = 223
        Me.TB_Ll_Anschlussfuge.Text = "5,42"
        '
        'TB_Ll_Dichtungen
        '
        Me.TB_Ll_Dichtungen.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TB_Ll_Dichtungen.BackColor = System.Drawing.Color.LightYellow
        Me.TB_Ll_Dichtungen.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_Ll_Dichtungen.Location = New System.Drawing.Point(392, 6)
        Me.TB_Ll_Dichtungen.Name = "TB_Ll_Dichtungen"
        Me.TB_Ll_Dichtungen.ReadOnly = True
        Me.TB_Ll_Dichtungen.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TB_Ll_Dichtungen.Size = New System.Drawing.Size(47, 22)
        Me.TB_Ll_Dichtungen.TabIndex = 224
        Me.TB_Ll_Dichtungen.Text = "5,02"
        '
        'TB_Ll_RVGlas
        '
        Me.TB_Ll_RVGlas.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TB_Ll_RVGlas.BackColor = System.Drawing.Color.LightYellow
        Me.TB_Ll_RVGlas.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_Ll_RVGlas.Location = New System.Drawing.Point(552, 6)
        Me.TB_Ll_RVGlas.Name = "TB_Ll_RVGlas"
        Me.TB_Ll_RVGlas.ReadOnly = True
        Me.TB_Ll_RVGlas.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TB_Ll_RVGlas.Size = New System.Drawing.Size(47, 22)
        Me.TB_Ll_RVGlas.TabIndex = 225
        Me.TB_Ll_RVGlas.Text = "4,62"
        '
        'TB_Ll_RVPaneel
        '
        Me.TB_Ll_RVPaneel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TB_Ll_RVPaneel.BackColor = System.Drawing.Color.LightYellow
        Me.TB_Ll_RVPaneel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_Ll_RVPaneel.Location = New System.Drawing.Point(749, 6)
        Me.TB_Ll_RVPaneel.Name = "TB_Ll_RVPaneel"
        Me.TB_Ll_RVPaneel.ReadOnly = True
        Me.TB_Ll_RVPaneel.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TB_Ll_RVPaneel.Size = New System.Drawing.Size(47, 22)
        Me.TB_Ll_RVPaneel.TabIndex = 226
        Me.TB_Ll_RVPaneel.Text = "0"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(662, 3)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(222, 19)
        Me.Label15.TabIndex = 216
        Me.Label15.Text = "Randverbund Paneel"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetPartial
        Me.TableLayoutPanel4.ColumnCount = 5
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 144.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 185.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 155.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 160.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 228.0!))
        Me.TableLayoutPanel4.Controls.Add(Me.Label15, 4, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.Label12, 3, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.Label43, 2, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.Label55, 1, 0)
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(0, 529)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 1
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(836, 25)
        Me.TableLayoutPanel4.TabIndex = 387
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(499, 3)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(154, 19)
        Me.Label12.TabIndex = 61
        Me.Label12.Text = "Randverbund Glas"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.BackColor = System.Drawing.Color.Transparent
        Me.Label43.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.Black
        Me.Label43.Location = New System.Drawing.Point(341, 3)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(149, 19)
        Me.Label43.TabIndex = 196
        Me.Label43.Text = "Dichtungen"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.BackColor = System.Drawing.Color.Transparent
        Me.Label55.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.ForeColor = System.Drawing.Color.Black
        Me.Label55.Location = New System.Drawing.Point(153, 3)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(179, 19)
        Me.Label55.TabIndex = 195
        Me.Label55.Text = "Baukörperanschlussfuge"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NUD_h1
        '
        Me.NUD_h1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD_h1.Location = New System.Drawing.Point(569, 210)
        Me.NUD_h1.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.NUD_h1.Name = "NUD_h1"
        Me.NUD_h1.Size = New System.Drawing.Size(56, 22)
        Me.NUD_h1.TabIndex = 358
        Me.NUD_h1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NUD_h1.Value = New Decimal(New Integer() {1480, 0, 0, 0})
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.DimGray
        Me.Label24.Location = New System.Drawing.Point(544, 214)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(19, 13)
        Me.Label24.TabIndex = 355
        Me.Label24.Text = "h1"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.DimGray
        Me.Label3.Location = New System.Drawing.Point(442, 214)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(19, 13)
        Me.Label3.TabIndex = 351
        Me.Label3.Text = "b1"
        '
        'Panel8
        '
        Me.Panel8.BackgroundImage = CType(resources.GetObject("Panel8.BackgroundImage"), System.Drawing.Image)
        Me.Panel8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel8.Controls.Add(Me.Label20)
        Me.Panel8.Controls.Add(Me.Button_Standard)
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel8.Location = New System.Drawing.Point(0, 0)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(839, 58)
        Me.Panel8.TabIndex = 389
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.Location = New System.Drawing.Point(16, 13)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(173, 29)
        Me.Label20.TabIndex = 77
        Me.Label20.Text = "Rahmenanteil"
        '
        'Button_Standard
        '
        Me.Button_Standard.AutoSize = True
        Me.Button_Standard.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Button_Standard.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Standard.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Button_Standard.Location = New System.Drawing.Point(694, 13)
        Me.Button_Standard.Name = "Button_Standard"
        Me.Button_Standard.Size = New System.Drawing.Size(124, 33)
        Me.Button_Standard.TabIndex = 220
        Me.Button_Standard.Text = "Standardwerte"
        Me.Button_Standard.UseVisualStyleBackColor = False
        '
        'PB_Bemassung
        '
        Me.PB_Bemassung.BackColor = System.Drawing.Color.Transparent
        Me.PB_Bemassung.Image = CType(resources.GetObject("PB_Bemassung.Image"), System.Drawing.Image)
        Me.PB_Bemassung.Location = New System.Drawing.Point(652, 132)
        Me.PB_Bemassung.Name = "PB_Bemassung"
        Me.PB_Bemassung.Size = New System.Drawing.Size(184, 127)
        Me.PB_Bemassung.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PB_Bemassung.TabIndex = 354
        Me.PB_Bemassung.TabStop = False
        '
        'NUD_RV_unter_h2
        '
        Me.NUD_RV_unter_h2.Enabled = False
        Me.NUD_RV_unter_h2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD_RV_unter_h2.Location = New System.Drawing.Point(62, 0)
        Me.NUD_RV_unter_h2.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.NUD_RV_unter_h2.Name = "NUD_RV_unter_h2"
        Me.NUD_RV_unter_h2.Size = New System.Drawing.Size(56, 22)
        Me.NUD_RV_unter_h2.TabIndex = 401
        Me.NUD_RV_unter_h2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel_RV_unter_h2
        '
        Me.Panel_RV_unter_h2.Controls.Add(Me.NUD_RV_unter_h2)
        Me.Panel_RV_unter_h2.Controls.Add(Me.ChB_RV_unter_h2)
        Me.Panel_RV_unter_h2.Controls.Add(Me.Label1)
        Me.Panel_RV_unter_h2.Location = New System.Drawing.Point(664, 382)
        Me.Panel_RV_unter_h2.Name = "Panel_RV_unter_h2"
        Me.Panel_RV_unter_h2.Size = New System.Drawing.Size(153, 22)
        Me.Panel_RV_unter_h2.TabIndex = 403
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.Location = New System.Drawing.Point(124, 4)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(29, 13)
        Me.Label1.TabIndex = 404
        Me.Label1.Text = "[mm]"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.DimGray
        Me.Label6.Location = New System.Drawing.Point(788, 360)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(29, 13)
        Me.Label6.TabIndex = 405
        Me.Label6.Text = "[mm]"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.DimGray
        Me.Label8.Location = New System.Drawing.Point(788, 334)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(29, 13)
        Me.Label8.TabIndex = 406
        Me.Label8.Text = "[mm]"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.DimGray
        Me.Label10.Location = New System.Drawing.Point(596, 363)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(29, 13)
        Me.Label10.TabIndex = 407
        Me.Label10.Text = "[mm]"
        '
        'UserControl_10_Rahmenanteil
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Panel_RV_unter_h2)
        Me.Controls.Add(Me.TableLayoutPanel2)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.Label46)
        Me.Controls.Add(Me.NUD_RV_h2)
        Me.Controls.Add(Me.NUD_RV_h1)
        Me.Controls.Add(Me.ChB_RV_h1)
        Me.Controls.Add(Me.ChB_RV_h2)
        Me.Controls.Add(Me.NUD_RV_unten)
        Me.Controls.Add(Me.NUD_RV_oben)
        Me.Controls.Add(Me.ChB_RV_Oben)
        Me.Controls.Add(Me.ChB_RV_unten)
        Me.Controls.Add(Me.Panel_b2)
        Me.Controls.Add(Me.Panel_h2)
        Me.Controls.Add(Me.Panel_Fenstertyp)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.Label42)
        Me.Controls.Add(Me.Label41)
        Me.Controls.Add(Me.Label40)
        Me.Controls.Add(Me.Label39)
        Me.Controls.Add(Me.TLP_Anteil)
        Me.Controls.Add(Me.NUD_a)
        Me.Controls.Add(Me.Panel8)
        Me.Controls.Add(Me.NUD_b1)
        Me.Controls.Add(Me.TableLayoutPanel3)
        Me.Controls.Add(Me.TableLayoutPanel4)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.NUD_h1)
        Me.Controls.Add(Me.PB_Bemassung)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Name = "UserControl_10_Rahmenanteil"
        Me.Size = New System.Drawing.Size(839, 586)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        CType(Me.NUD_RV_h2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_RV_h1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_RV_unten, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_RV_oben, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_b2.ResumeLayout(False)
        Me.Panel_b2.PerformLayout()
        CType(Me.NUD_b2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_h2.ResumeLayout(False)
        Me.Panel_h2.PerformLayout()
        CType(Me.NUD_h2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_Fenstertyp.ResumeLayout(False)
        Me.Panel_Fenstertyp.PerformLayout()
        CType(Me.PB_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB_12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_a, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TLP_Anteil.ResumeLayout(False)
        Me.TLP_Anteil.PerformLayout()
        CType(Me.NUD_b1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.TableLayoutPanel4.PerformLayout()
        CType(Me.NUD_h1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        CType(Me.PB_Bemassung, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_RV_unter_h2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_RV_unter_h2.ResumeLayout(False)
        Me.Panel_RV_unter_h2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
