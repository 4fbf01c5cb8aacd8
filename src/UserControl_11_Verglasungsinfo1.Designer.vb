<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UserControl_11_Verglasungsinfo1
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UserControl_11_Verglasungsinfo1))
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.RB_einfach = New System.Windows.Forms.RadioButton
        Me.RB_zweifach = New System.Windows.Forms.RadioButton
        Me.RB_dreifach = New System.Windows.Forms.RadioButton
        Me.RB_2plus1 = New System.Windows.Forms.RadioButton
        Me.RB_2mal1 = New System.Windows.Forms.RadioButton
        Me.ChB_Sprossen = New System.Windows.Forms.CheckBox
        Me.Label_Randverbund = New System.Windows.Forms.Label
        Me.RB_RV_Abstand_AluStahl = New System.Windows.Forms.RadioButton
        Me.Label_Zwischenraeume = New System.Windows.Forms.Label
        Me.RB_RV_Abstand_KunstEdel = New System.Windows.Forms.RadioButton
        Me.RB_Glasteilend = New System.Windows.Forms.RadioButton
        Me.RB_Scheibenzwischenraum = New System.Windows.Forms.RadioButton
        Me.RB_KreuzEinfach = New System.Windows.Forms.RadioButton
        Me.RB_KreuzMehrfach = New System.Windows.Forms.RadioButton
        Me.Panel_Sprossen = New System.Windows.Forms.Panel
        Me.RB_WienerSprosse = New System.Windows.Forms.RadioButton
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.PictureBox7 = New System.Windows.Forms.PictureBox
        Me.PictureBox6 = New System.Windows.Forms.PictureBox
        Me.RB_Aufgesetzt = New System.Windows.Forms.RadioButton
        Me.Panel_Randverbund = New System.Windows.Forms.Panel
        Me.CB_Baujahr = New System.Windows.Forms.ComboBox
        Me.ChB_gleichFenster = New System.Windows.Forms.CheckBox
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.Button_Standard = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ChB_Schaeden = New System.Windows.Forms.CheckBox
        Me.ChB_Beschlag = New System.Windows.Forms.CheckBox
        Me.ChB_Gasfuellung = New System.Windows.Forms.CheckBox
        Me.CB_Verglasung_Scheibenzwischenraeume = New System.Windows.Forms.ComboBox
        Me.RB_LowE_Sonnenschutz = New System.Windows.Forms.RadioButton
        Me.RB_LowE = New System.Windows.Forms.RadioButton
        Me.Label2 = New System.Windows.Forms.Label
        Me.RB_ohne = New System.Windows.Forms.RadioButton
        Me.Label4 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.RB_Sonnenschutz = New System.Windows.Forms.RadioButton
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.TB_UgWert_Berechnet = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.TB_UgWert_Messwert = New System.Windows.Forms.TextBox
        Me.Label_Warnhinweis = New System.Windows.Forms.Label
        Me.ChB_Messwert_Ug = New System.Windows.Forms.CheckBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Panel_Zwischenraeume = New System.Windows.Forms.Panel
        Me.Panel_gEffenktiv = New System.Windows.Forms.Panel
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.TB_gFs = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label_Vergl_Baualter = New System.Windows.Forms.Label
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Label17 = New System.Windows.Forms.Label
        Me.Panel_Sprossen.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_Randverbund.SuspendLayout()
        Me.Panel8.SuspendLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel_Zwischenraeume.SuspendLayout()
        Me.Panel_gEffenktiv.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(-1, 65)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(137, 20)
        Me.Label5.TabIndex = 7
        Me.Label5.Text = "Baualtersklasse"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(-1, 125)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(165, 20)
        Me.Label3.TabIndex = 10
        Me.Label3.Text = "Verglasungsaufbau"
        '
        'RB_einfach
        '
        Me.RB_einfach.AutoSize = True
        Me.RB_einfach.BackColor = System.Drawing.Color.Transparent
        Me.RB_einfach.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RB_einfach.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB_einfach.ForeColor = System.Drawing.Color.Black
        Me.RB_einfach.Location = New System.Drawing.Point(232, 123)
        Me.RB_einfach.Name = "RB_einfach"
        Me.RB_einfach.Size = New System.Drawing.Size(78, 24)
        Me.RB_einfach.TabIndex = 42
        Me.RB_einfach.Text = "einfach"
        Me.RB_einfach.UseVisualStyleBackColor = False
        '
        'RB_zweifach
        '
        Me.RB_zweifach.AutoSize = True
        Me.RB_zweifach.BackColor = System.Drawing.Color.Transparent
        Me.RB_zweifach.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RB_zweifach.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB_zweifach.ForeColor = System.Drawing.Color.Black
        Me.RB_zweifach.Location = New System.Drawing.Point(365, 123)
        Me.RB_zweifach.Name = "RB_zweifach"
        Me.RB_zweifach.Size = New System.Drawing.Size(88, 24)
        Me.RB_zweifach.TabIndex = 43
        Me.RB_zweifach.Text = "zweifach"
        Me.RB_zweifach.UseVisualStyleBackColor = False
        '
        'RB_dreifach
        '
        Me.RB_dreifach.AutoSize = True
        Me.RB_dreifach.BackColor = System.Drawing.Color.Transparent
        Me.RB_dreifach.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RB_dreifach.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB_dreifach.ForeColor = System.Drawing.Color.Black
        Me.RB_dreifach.Location = New System.Drawing.Point(494, 123)
        Me.RB_dreifach.Name = "RB_dreifach"
        Me.RB_dreifach.Size = New System.Drawing.Size(83, 24)
        Me.RB_dreifach.TabIndex = 44
        Me.RB_dreifach.Text = "dreifach"
        Me.RB_dreifach.UseVisualStyleBackColor = False
        '
        'RB_2plus1
        '
        Me.RB_2plus1.AutoSize = True
        Me.RB_2plus1.BackColor = System.Drawing.Color.Transparent
        Me.RB_2plus1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RB_2plus1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB_2plus1.ForeColor = System.Drawing.Color.Black
        Me.RB_2plus1.Location = New System.Drawing.Point(736, 123)
        Me.RB_2plus1.Name = "RB_2plus1"
        Me.RB_2plus1.Size = New System.Drawing.Size(81, 24)
        Me.RB_2plus1.TabIndex = 45
        Me.RB_2plus1.Text = "2 plus 1"
        Me.RB_2plus1.UseVisualStyleBackColor = False
        '
        'RB_2mal1
        '
        Me.RB_2mal1.AutoSize = True
        Me.RB_2mal1.BackColor = System.Drawing.Color.Transparent
        Me.RB_2mal1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RB_2mal1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB_2mal1.ForeColor = System.Drawing.Color.Black
        Me.RB_2mal1.Location = New System.Drawing.Point(609, 123)
        Me.RB_2mal1.Name = "RB_2mal1"
        Me.RB_2mal1.Size = New System.Drawing.Size(77, 24)
        Me.RB_2mal1.TabIndex = 46
        Me.RB_2mal1.Text = "2 mal 1"
        Me.RB_2mal1.UseVisualStyleBackColor = False
        '
        'ChB_Sprossen
        '
        Me.ChB_Sprossen.AutoSize = True
        Me.ChB_Sprossen.BackColor = System.Drawing.Color.Transparent
        Me.ChB_Sprossen.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChB_Sprossen.ForeColor = System.Drawing.Color.Black
        Me.ChB_Sprossen.Location = New System.Drawing.Point(3, 249)
        Me.ChB_Sprossen.Name = "ChB_Sprossen"
        Me.ChB_Sprossen.Size = New System.Drawing.Size(104, 24)
        Me.ChB_Sprossen.TabIndex = 77
        Me.ChB_Sprossen.Text = "Sprossen"
        Me.ChB_Sprossen.UseVisualStyleBackColor = False
        '
        'Label_Randverbund
        '
        Me.Label_Randverbund.AutoSize = True
        Me.Label_Randverbund.BackColor = System.Drawing.Color.Transparent
        Me.Label_Randverbund.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Randverbund.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_Randverbund.Location = New System.Drawing.Point(-1, 365)
        Me.Label_Randverbund.Name = "Label_Randverbund"
        Me.Label_Randverbund.Size = New System.Drawing.Size(234, 20)
        Me.Label_Randverbund.TabIndex = 78
        Me.Label_Randverbund.Text = "Randverbund Abstandhalter"
        '
        'RB_RV_Abstand_AluStahl
        '
        Me.RB_RV_Abstand_AluStahl.AutoSize = True
        Me.RB_RV_Abstand_AluStahl.BackColor = System.Drawing.Color.Transparent
        Me.RB_RV_Abstand_AluStahl.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RB_RV_Abstand_AluStahl.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB_RV_Abstand_AluStahl.ForeColor = System.Drawing.Color.Black
        Me.RB_RV_Abstand_AluStahl.Location = New System.Drawing.Point(6, 2)
        Me.RB_RV_Abstand_AluStahl.Name = "RB_RV_Abstand_AluStahl"
        Me.RB_RV_Abstand_AluStahl.Size = New System.Drawing.Size(98, 24)
        Me.RB_RV_Abstand_AluStahl.TabIndex = 80
        Me.RB_RV_Abstand_AluStahl.Text = "Alu / Stahl"
        Me.ToolTip1.SetToolTip(Me.RB_RV_Abstand_AluStahl, "vor etwa 1995")
        Me.RB_RV_Abstand_AluStahl.UseVisualStyleBackColor = False
        '
        'Label_Zwischenraeume
        '
        Me.Label_Zwischenraeume.AutoSize = True
        Me.Label_Zwischenraeume.BackColor = System.Drawing.Color.Transparent
        Me.Label_Zwischenraeume.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Zwischenraeume.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_Zwischenraeume.Location = New System.Drawing.Point(1, 3)
        Me.Label_Zwischenraeume.Name = "Label_Zwischenraeume"
        Me.Label_Zwischenraeume.Size = New System.Drawing.Size(207, 20)
        Me.Label_Zwischenraeume.TabIndex = 81
        Me.Label_Zwischenraeume.Text = "Scheibenzwischenräume"
        '
        'RB_RV_Abstand_KunstEdel
        '
        Me.RB_RV_Abstand_KunstEdel.AutoSize = True
        Me.RB_RV_Abstand_KunstEdel.BackColor = System.Drawing.Color.Transparent
        Me.RB_RV_Abstand_KunstEdel.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RB_RV_Abstand_KunstEdel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB_RV_Abstand_KunstEdel.ForeColor = System.Drawing.Color.Black
        Me.RB_RV_Abstand_KunstEdel.Location = New System.Drawing.Point(122, 2)
        Me.RB_RV_Abstand_KunstEdel.Name = "RB_RV_Abstand_KunstEdel"
        Me.RB_RV_Abstand_KunstEdel.Size = New System.Drawing.Size(177, 24)
        Me.RB_RV_Abstand_KunstEdel.TabIndex = 105
        Me.RB_RV_Abstand_KunstEdel.Text = "Kunststoff / Edelstahl"
        Me.ToolTip1.SetToolTip(Me.RB_RV_Abstand_KunstEdel, "ab etwa 1995 zum Beispiel ""warme Kante""")
        Me.RB_RV_Abstand_KunstEdel.UseVisualStyleBackColor = False
        '
        'RB_Glasteilend
        '
        Me.RB_Glasteilend.AutoSize = True
        Me.RB_Glasteilend.BackColor = System.Drawing.Color.Transparent
        Me.RB_Glasteilend.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RB_Glasteilend.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB_Glasteilend.ForeColor = System.Drawing.Color.Black
        Me.RB_Glasteilend.Location = New System.Drawing.Point(7, 3)
        Me.RB_Glasteilend.Name = "RB_Glasteilend"
        Me.RB_Glasteilend.Size = New System.Drawing.Size(106, 24)
        Me.RB_Glasteilend.TabIndex = 113
        Me.RB_Glasteilend.TabStop = True
        Me.RB_Glasteilend.Text = "Glasteilend"
        Me.ToolTip1.SetToolTip(Me.RB_Glasteilend, "Fenster besteht aus mehreren Scheiben")
        Me.RB_Glasteilend.UseVisualStyleBackColor = False
        '
        'RB_Scheibenzwischenraum
        '
        Me.RB_Scheibenzwischenraum.AutoSize = True
        Me.RB_Scheibenzwischenraum.BackColor = System.Drawing.Color.Transparent
        Me.RB_Scheibenzwischenraum.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RB_Scheibenzwischenraum.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB_Scheibenzwischenraum.ForeColor = System.Drawing.Color.Black
        Me.RB_Scheibenzwischenraum.Location = New System.Drawing.Point(7, 28)
        Me.RB_Scheibenzwischenraum.Name = "RB_Scheibenzwischenraum"
        Me.RB_Scheibenzwischenraum.Size = New System.Drawing.Size(214, 24)
        Me.RB_Scheibenzwischenraum.TabIndex = 114
        Me.RB_Scheibenzwischenraum.TabStop = True
        Me.RB_Scheibenzwischenraum.Text = "im Scheibenzwischenraum"
        Me.ToolTip1.SetToolTip(Me.RB_Scheibenzwischenraum, "Ziersprosse aus Kunststoff")
        Me.RB_Scheibenzwischenraum.UseVisualStyleBackColor = False
        '
        'RB_KreuzEinfach
        '
        Me.RB_KreuzEinfach.AutoSize = True
        Me.RB_KreuzEinfach.BackColor = System.Drawing.Color.Transparent
        Me.RB_KreuzEinfach.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RB_KreuzEinfach.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB_KreuzEinfach.ForeColor = System.Drawing.Color.Black
        Me.RB_KreuzEinfach.Location = New System.Drawing.Point(10, 13)
        Me.RB_KreuzEinfach.Name = "RB_KreuzEinfach"
        Me.RB_KreuzEinfach.Size = New System.Drawing.Size(80, 24)
        Me.RB_KreuzEinfach.TabIndex = 115
        Me.RB_KreuzEinfach.TabStop = True
        Me.RB_KreuzEinfach.Text = "1 Kreuz"
        Me.RB_KreuzEinfach.UseVisualStyleBackColor = False
        '
        'RB_KreuzMehrfach
        '
        Me.RB_KreuzMehrfach.AutoSize = True
        Me.RB_KreuzMehrfach.BackColor = System.Drawing.Color.Transparent
        Me.RB_KreuzMehrfach.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RB_KreuzMehrfach.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB_KreuzMehrfach.ForeColor = System.Drawing.Color.Black
        Me.RB_KreuzMehrfach.Location = New System.Drawing.Point(10, 63)
        Me.RB_KreuzMehrfach.Name = "RB_KreuzMehrfach"
        Me.RB_KreuzMehrfach.Size = New System.Drawing.Size(93, 24)
        Me.RB_KreuzMehrfach.TabIndex = 116
        Me.RB_KreuzMehrfach.TabStop = True
        Me.RB_KreuzMehrfach.Text = "mehrfach"
        Me.RB_KreuzMehrfach.UseVisualStyleBackColor = False
        '
        'Panel_Sprossen
        '
        Me.Panel_Sprossen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_Sprossen.Controls.Add(Me.RB_WienerSprosse)
        Me.Panel_Sprossen.Controls.Add(Me.Panel2)
        Me.Panel_Sprossen.Controls.Add(Me.RB_Aufgesetzt)
        Me.Panel_Sprossen.Controls.Add(Me.RB_Glasteilend)
        Me.Panel_Sprossen.Controls.Add(Me.RB_Scheibenzwischenraum)
        Me.Panel_Sprossen.Location = New System.Drawing.Point(232, 249)
        Me.Panel_Sprossen.Name = "Panel_Sprossen"
        Me.Panel_Sprossen.Size = New System.Drawing.Size(511, 108)
        Me.Panel_Sprossen.TabIndex = 119
        '
        'RB_WienerSprosse
        '
        Me.RB_WienerSprosse.AutoSize = True
        Me.RB_WienerSprosse.BackColor = System.Drawing.Color.Transparent
        Me.RB_WienerSprosse.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RB_WienerSprosse.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB_WienerSprosse.ForeColor = System.Drawing.Color.Black
        Me.RB_WienerSprosse.Location = New System.Drawing.Point(7, 78)
        Me.RB_WienerSprosse.Name = "RB_WienerSprosse"
        Me.RB_WienerSprosse.Size = New System.Drawing.Size(152, 24)
        Me.RB_WienerSprosse.TabIndex = 127
        Me.RB_WienerSprosse.TabStop = True
        Me.RB_WienerSprosse.Text = """Wiener-Sprosse"""
        Me.ToolTip1.SetToolTip(Me.RB_WienerSprosse, "im Scheibenzwischenraum und aufgesetzt")
        Me.RB_WienerSprosse.UseVisualStyleBackColor = False
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel2.Controls.Add(Me.RB_KreuzEinfach)
        Me.Panel2.Controls.Add(Me.RB_KreuzMehrfach)
        Me.Panel2.Controls.Add(Me.PictureBox7)
        Me.Panel2.Controls.Add(Me.PictureBox6)
        Me.Panel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel2.Location = New System.Drawing.Point(297, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(213, 105)
        Me.Panel2.TabIndex = 126
        '
        'PictureBox7
        '
        Me.PictureBox7.BackColor = System.Drawing.Color.White
        Me.PictureBox7.BackgroundImage = CType(resources.GetObject("PictureBox7.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox7.Location = New System.Drawing.Point(120, 54)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(46, 46)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox7.TabIndex = 118
        Me.PictureBox7.TabStop = False
        '
        'PictureBox6
        '
        Me.PictureBox6.BackColor = System.Drawing.Color.White
        Me.PictureBox6.BackgroundImage = CType(resources.GetObject("PictureBox6.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox6.Location = New System.Drawing.Point(120, 4)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(46, 46)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox6.TabIndex = 117
        Me.PictureBox6.TabStop = False
        '
        'RB_Aufgesetzt
        '
        Me.RB_Aufgesetzt.AutoSize = True
        Me.RB_Aufgesetzt.BackColor = System.Drawing.Color.Transparent
        Me.RB_Aufgesetzt.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RB_Aufgesetzt.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB_Aufgesetzt.ForeColor = System.Drawing.Color.Black
        Me.RB_Aufgesetzt.Location = New System.Drawing.Point(7, 53)
        Me.RB_Aufgesetzt.Name = "RB_Aufgesetzt"
        Me.RB_Aufgesetzt.Size = New System.Drawing.Size(104, 24)
        Me.RB_Aufgesetzt.TabIndex = 119
        Me.RB_Aufgesetzt.TabStop = True
        Me.RB_Aufgesetzt.Text = "Aufgesetzt"
        Me.ToolTip1.SetToolTip(Me.RB_Aufgesetzt, "innen oder außen auf der Scheibe")
        Me.RB_Aufgesetzt.UseVisualStyleBackColor = False
        '
        'Panel_Randverbund
        '
        Me.Panel_Randverbund.Controls.Add(Me.RB_RV_Abstand_AluStahl)
        Me.Panel_Randverbund.Controls.Add(Me.RB_RV_Abstand_KunstEdel)
        Me.Panel_Randverbund.Location = New System.Drawing.Point(234, 361)
        Me.Panel_Randverbund.Name = "Panel_Randverbund"
        Me.Panel_Randverbund.Size = New System.Drawing.Size(593, 32)
        Me.Panel_Randverbund.TabIndex = 120
        '
        'CB_Baujahr
        '
        Me.CB_Baujahr.BackColor = System.Drawing.Color.LightYellow
        Me.CB_Baujahr.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_Baujahr.Enabled = False
        Me.CB_Baujahr.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Baujahr.FormattingEnabled = True
        Me.CB_Baujahr.Items.AddRange(New Object() {"vor 1978", "1978 bis 1989", "1989 bis 1998", "1998 bis 2005", "nach 2005"})
        Me.CB_Baujahr.Location = New System.Drawing.Point(232, 62)
        Me.CB_Baujahr.Name = "CB_Baujahr"
        Me.CB_Baujahr.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CB_Baujahr.Size = New System.Drawing.Size(157, 32)
        Me.CB_Baujahr.TabIndex = 122
        '
        'ChB_gleichFenster
        '
        Me.ChB_gleichFenster.AutoSize = True
        Me.ChB_gleichFenster.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChB_gleichFenster.ForeColor = System.Drawing.Color.Black
        Me.ChB_gleichFenster.Location = New System.Drawing.Point(232, 96)
        Me.ChB_gleichFenster.Name = "ChB_gleichFenster"
        Me.ChB_gleichFenster.Size = New System.Drawing.Size(155, 24)
        Me.ChB_gleichFenster.TabIndex = 124
        Me.ChB_gleichFenster.Text = "gleich wie Fenster"
        Me.ChB_gleichFenster.UseVisualStyleBackColor = True
        '
        'Panel8
        '
        Me.Panel8.BackgroundImage = CType(resources.GetObject("Panel8.BackgroundImage"), System.Drawing.Image)
        Me.Panel8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel8.Controls.Add(Me.Button_Standard)
        Me.Panel8.Controls.Add(Me.Label1)
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel8.Location = New System.Drawing.Point(0, 0)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(839, 58)
        Me.Panel8.TabIndex = 349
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
        Me.Button_Standard.TabIndex = 126
        Me.Button_Standard.Text = "Standardwerte"
        Me.Button_Standard.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(16, 13)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(265, 29)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "VERGLASUNGSINFO"
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.White
        Me.PictureBox5.BackgroundImage = CType(resources.GetObject("PictureBox5.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox5.Location = New System.Drawing.Point(365, 144)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(30, 97)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox5.TabIndex = 111
        Me.PictureBox5.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.White
        Me.PictureBox4.BackgroundImage = CType(resources.GetObject("PictureBox4.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox4.Location = New System.Drawing.Point(232, 144)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(30, 97)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox4.TabIndex = 110
        Me.PictureBox4.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.White
        Me.PictureBox3.BackgroundImage = CType(resources.GetObject("PictureBox3.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox3.Location = New System.Drawing.Point(494, 144)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(30, 97)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox3.TabIndex = 109
        Me.PictureBox3.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.White
        Me.PictureBox2.BackgroundImage = CType(resources.GetObject("PictureBox2.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox2.Location = New System.Drawing.Point(609, 144)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(30, 97)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.TabIndex = 108
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.White
        Me.PictureBox1.BackgroundImage = CType(resources.GetObject("PictureBox1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Location = New System.Drawing.Point(736, 144)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(30, 97)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 107
        Me.PictureBox1.TabStop = False
        '
        'ChB_Schaeden
        '
        Me.ChB_Schaeden.AutoSize = True
        Me.ChB_Schaeden.BackColor = System.Drawing.Color.Transparent
        Me.ChB_Schaeden.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChB_Schaeden.ForeColor = System.Drawing.Color.Black
        Me.ChB_Schaeden.Location = New System.Drawing.Point(455, 471)
        Me.ChB_Schaeden.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.ChB_Schaeden.Name = "ChB_Schaeden"
        Me.ChB_Schaeden.Size = New System.Drawing.Size(92, 24)
        Me.ChB_Schaeden.TabIndex = 363
        Me.ChB_Schaeden.Text = "Schäden"
        Me.ToolTip1.SetToolTip(Me.ChB_Schaeden, "Z. B. Riss, verringert die Wärmedämmung der Verglasung; Anhaltswert Delta-U = 1,0" & _
                " W/(m²K).")
        Me.ChB_Schaeden.UseVisualStyleBackColor = False
        '
        'ChB_Beschlag
        '
        Me.ChB_Beschlag.AutoSize = True
        Me.ChB_Beschlag.BackColor = System.Drawing.Color.Transparent
        Me.ChB_Beschlag.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChB_Beschlag.ForeColor = System.Drawing.Color.Black
        Me.ChB_Beschlag.Location = New System.Drawing.Point(232, 471)
        Me.ChB_Beschlag.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.ChB_Beschlag.Name = "ChB_Beschlag"
        Me.ChB_Beschlag.Size = New System.Drawing.Size(216, 24)
        Me.ChB_Beschlag.TabIndex = 362
        Me.ChB_Beschlag.Text = "Scheibenbeschlag im SZR"
        Me.ToolTip1.SetToolTip(Me.ChB_Beschlag, "Verringert die Wärmedämmung der Verglasung; Anhaltswert Delta-U = 0,5 W/(m²K).")
        Me.ChB_Beschlag.UseVisualStyleBackColor = False
        '
        'ChB_Gasfuellung
        '
        Me.ChB_Gasfuellung.AutoSize = True
        Me.ChB_Gasfuellung.BackColor = System.Drawing.Color.Transparent
        Me.ChB_Gasfuellung.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChB_Gasfuellung.ForeColor = System.Drawing.Color.Black
        Me.ChB_Gasfuellung.Location = New System.Drawing.Point(556, 471)
        Me.ChB_Gasfuellung.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.ChB_Gasfuellung.Name = "ChB_Gasfuellung"
        Me.ChB_Gasfuellung.Size = New System.Drawing.Size(286, 24)
        Me.ChB_Gasfuellung.TabIndex = 359
        Me.ChB_Gasfuellung.Text = "SF6- Verdacht (Schallschutzfenster)"
        Me.ToolTip1.SetToolTip(Me.ChB_Gasfuellung, "Schallschutzfenster mit SF6-Schwergasfüllung bis Baujahr ca. 2007 (SF6-Verbot EU-" & _
                "Verordnung EG Nr. 842/2006)")
        Me.ChB_Gasfuellung.UseVisualStyleBackColor = False
        '
        'CB_Verglasung_Scheibenzwischenraeume
        '
        Me.CB_Verglasung_Scheibenzwischenraeume.BackColor = System.Drawing.Color.LightYellow
        Me.CB_Verglasung_Scheibenzwischenraeume.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_Verglasung_Scheibenzwischenraeume.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Verglasung_Scheibenzwischenraeume.FormattingEnabled = True
        Me.CB_Verglasung_Scheibenzwischenraeume.Items.AddRange(New Object() {"6 mm", "8 mm", "10 mm", "12 mm", "14 mm", "16 mm", "18 mm", "20 mm", "22 mm", "24 mm", "über 24 mm"})
        Me.CB_Verglasung_Scheibenzwischenraeume.Location = New System.Drawing.Point(234, 3)
        Me.CB_Verglasung_Scheibenzwischenraeume.Name = "CB_Verglasung_Scheibenzwischenraeume"
        Me.CB_Verglasung_Scheibenzwischenraeume.Size = New System.Drawing.Size(137, 24)
        Me.CB_Verglasung_Scheibenzwischenraeume.TabIndex = 350
        '
        'RB_LowE_Sonnenschutz
        '
        Me.RB_LowE_Sonnenschutz.AutoSize = True
        Me.RB_LowE_Sonnenschutz.BackColor = System.Drawing.Color.Transparent
        Me.RB_LowE_Sonnenschutz.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RB_LowE_Sonnenschutz.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB_LowE_Sonnenschutz.ForeColor = System.Drawing.Color.Black
        Me.RB_LowE_Sonnenschutz.Location = New System.Drawing.Point(410, 0)
        Me.RB_LowE_Sonnenschutz.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.RB_LowE_Sonnenschutz.Name = "RB_LowE_Sonnenschutz"
        Me.RB_LowE_Sonnenschutz.Size = New System.Drawing.Size(191, 24)
        Me.RB_LowE_Sonnenschutz.TabIndex = 366
        Me.RB_LowE_Sonnenschutz.Text = "Low-E + Sonnenschutz"
        Me.RB_LowE_Sonnenschutz.UseVisualStyleBackColor = False
        '
        'RB_LowE
        '
        Me.RB_LowE.AutoSize = True
        Me.RB_LowE.BackColor = System.Drawing.Color.Transparent
        Me.RB_LowE.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RB_LowE.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB_LowE.ForeColor = System.Drawing.Color.Black
        Me.RB_LowE.Location = New System.Drawing.Point(109, 0)
        Me.RB_LowE.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.RB_LowE.Name = "RB_LowE"
        Me.RB_LowE.Size = New System.Drawing.Size(71, 24)
        Me.RB_LowE.TabIndex = 365
        Me.RB_LowE.Text = "Low-E"
        Me.RB_LowE.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(-1, 436)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(118, 20)
        Me.Label2.TabIndex = 364
        Me.Label2.Text = "Beschichtung"
        '
        'RB_ohne
        '
        Me.RB_ohne.AutoSize = True
        Me.RB_ohne.BackColor = System.Drawing.Color.Transparent
        Me.RB_ohne.Checked = True
        Me.RB_ohne.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RB_ohne.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB_ohne.ForeColor = System.Drawing.Color.Black
        Me.RB_ohne.Location = New System.Drawing.Point(8, 0)
        Me.RB_ohne.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.RB_ohne.Name = "RB_ohne"
        Me.RB_ohne.Size = New System.Drawing.Size(62, 24)
        Me.RB_ohne.TabIndex = 361
        Me.RB_ohne.TabStop = True
        Me.RB_ohne.Text = "ohne"
        Me.RB_ohne.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(-1, 471)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(194, 20)
        Me.Label4.TabIndex = 360
        Me.Label4.Text = "Zustandsinformationen"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.RB_Sonnenschutz)
        Me.Panel1.Controls.Add(Me.RB_ohne)
        Me.Panel1.Controls.Add(Me.RB_LowE_Sonnenschutz)
        Me.Panel1.Controls.Add(Me.RB_LowE)
        Me.Panel1.Location = New System.Drawing.Point(232, 434)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(604, 26)
        Me.Panel1.TabIndex = 367
        '
        'RB_Sonnenschutz
        '
        Me.RB_Sonnenschutz.AutoSize = True
        Me.RB_Sonnenschutz.BackColor = System.Drawing.Color.Transparent
        Me.RB_Sonnenschutz.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RB_Sonnenschutz.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB_Sonnenschutz.ForeColor = System.Drawing.Color.Black
        Me.RB_Sonnenschutz.Location = New System.Drawing.Point(233, 0)
        Me.RB_Sonnenschutz.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.RB_Sonnenschutz.Name = "RB_Sonnenschutz"
        Me.RB_Sonnenschutz.Size = New System.Drawing.Size(129, 24)
        Me.RB_Sonnenschutz.TabIndex = 367
        Me.RB_Sonnenschutz.Text = "Sonnenschutz"
        Me.RB_Sonnenschutz.UseVisualStyleBackColor = False
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Location = New System.Drawing.Point(508, 521)
        Me.Label12.Margin = New System.Windows.Forms.Padding(0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(12, 20)
        Me.Label12.TabIndex = 372
        Me.Label12.Text = "g"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(493, 514)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(42, 20)
        Me.Label13.TabIndex = 371
        Me.Label13.Text = "U   ="
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(238, 514)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(261, 20)
        Me.Label6.TabIndex = 370
        Me.Label6.Text = "aus Dateneingabe bestimmter Wert"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(603, 517)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(55, 15)
        Me.Label14.TabIndex = 369
        Me.Label14.Text = "W/(m² K)"
        '
        'TB_UgWert_Berechnet
        '
        Me.TB_UgWert_Berechnet.BackColor = System.Drawing.Color.LightYellow
        Me.TB_UgWert_Berechnet.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_UgWert_Berechnet.Location = New System.Drawing.Point(538, 511)
        Me.TB_UgWert_Berechnet.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TB_UgWert_Berechnet.Name = "TB_UgWert_Berechnet"
        Me.TB_UgWert_Berechnet.ReadOnly = True
        Me.TB_UgWert_Berechnet.Size = New System.Drawing.Size(63, 26)
        Me.TB_UgWert_Berechnet.TabIndex = 368
        Me.TB_UgWert_Berechnet.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(508, 551)
        Me.Label8.Margin = New System.Windows.Forms.Padding(0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(12, 20)
        Me.Label8.TabIndex = 378
        Me.Label8.Text = "g"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(493, 544)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(42, 20)
        Me.Label11.TabIndex = 377
        Me.Label11.Text = "U   ="
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(605, 547)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(55, 15)
        Me.Label10.TabIndex = 376
        Me.Label10.Text = "W/(m² K)"
        '
        'TB_UgWert_Messwert
        '
        Me.TB_UgWert_Messwert.BackColor = System.Drawing.Color.LightYellow
        Me.TB_UgWert_Messwert.Enabled = False
        Me.TB_UgWert_Messwert.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_UgWert_Messwert.Location = New System.Drawing.Point(538, 541)
        Me.TB_UgWert_Messwert.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TB_UgWert_Messwert.Name = "TB_UgWert_Messwert"
        Me.TB_UgWert_Messwert.Size = New System.Drawing.Size(63, 26)
        Me.TB_UgWert_Messwert.TabIndex = 375
        Me.TB_UgWert_Messwert.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_Warnhinweis
        '
        Me.Label_Warnhinweis.BackColor = System.Drawing.Color.Red
        Me.Label_Warnhinweis.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Warnhinweis.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label_Warnhinweis.Location = New System.Drawing.Point(668, 511)
        Me.Label_Warnhinweis.Name = "Label_Warnhinweis"
        Me.Label_Warnhinweis.Size = New System.Drawing.Size(166, 62)
        Me.Label_Warnhinweis.TabIndex = 374
        Me.Label_Warnhinweis.Text = "Der Messwert weicht vom errechneten U-Wert erheblich ab!"
        Me.Label_Warnhinweis.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label_Warnhinweis.Visible = False
        '
        'ChB_Messwert_Ug
        '
        Me.ChB_Messwert_Ug.AutoSize = True
        Me.ChB_Messwert_Ug.BackColor = System.Drawing.Color.Transparent
        Me.ChB_Messwert_Ug.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChB_Messwert_Ug.ForeColor = System.Drawing.Color.Black
        Me.ChB_Messwert_Ug.Location = New System.Drawing.Point(232, 539)
        Me.ChB_Messwert_Ug.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.ChB_Messwert_Ug.Name = "ChB_Messwert_Ug"
        Me.ChB_Messwert_Ug.Size = New System.Drawing.Size(160, 24)
        Me.ChB_Messwert_Ug.TabIndex = 373
        Me.ChB_Messwert_Ug.Text = "Messwert-Eingabe"
        Me.ChB_Messwert_Ug.UseVisualStyleBackColor = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(-1, 514)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(243, 20)
        Me.Label9.TabIndex = 379
        Me.Label9.Text = "Wärmedurchgangskoeffizient"
        '
        'Panel_Zwischenraeume
        '
        Me.Panel_Zwischenraeume.Controls.Add(Me.Label_Zwischenraeume)
        Me.Panel_Zwischenraeume.Controls.Add(Me.CB_Verglasung_Scheibenzwischenraeume)
        Me.Panel_Zwischenraeume.Location = New System.Drawing.Point(-2, 398)
        Me.Panel_Zwischenraeume.Name = "Panel_Zwischenraeume"
        Me.Panel_Zwischenraeume.Size = New System.Drawing.Size(414, 29)
        Me.Panel_Zwischenraeume.TabIndex = 380
        '
        'Panel_gEffenktiv
        '
        Me.Panel_gEffenktiv.BackColor = System.Drawing.Color.LightSalmon
        Me.Panel_gEffenktiv.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_gEffenktiv.Controls.Add(Me.Label16)
        Me.Panel_gEffenktiv.Controls.Add(Me.Label15)
        Me.Panel_gEffenktiv.Controls.Add(Me.TB_gFs)
        Me.Panel_gEffenktiv.Location = New System.Drawing.Point(0, 562)
        Me.Panel_gEffenktiv.Name = "Panel_gEffenktiv"
        Me.Panel_gEffenktiv.Size = New System.Drawing.Size(302, 22)
        Me.Panel_gEffenktiv.TabIndex = 381
        Me.Panel_gEffenktiv.Visible = False
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(32, 8)
        Me.Label16.Margin = New System.Windows.Forms.Padding(0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(12, 22)
        Me.Label16.TabIndex = 351
        Me.Label16.Text = "s"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(10, 3)
        Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(129, 13)
        Me.Label15.TabIndex = 139
        Me.Label15.Text = "g * F   (interne Kontrolle) ="
        '
        'TB_gFs
        '
        Me.TB_gFs.BackColor = System.Drawing.Color.LightYellow
        Me.TB_gFs.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_gFs.Location = New System.Drawing.Point(147, 0)
        Me.TB_gFs.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TB_gFs.Name = "TB_gFs"
        Me.TB_gFs.ReadOnly = True
        Me.TB_gFs.Size = New System.Drawing.Size(148, 20)
        Me.TB_gFs.TabIndex = 140
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(4, 534)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(131, 20)
        Me.Label7.TabIndex = 382
        Me.Label7.Text = "(ohne Sprossen!)"
        '
        'Label_Vergl_Baualter
        '
        Me.Label_Vergl_Baualter.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label_Vergl_Baualter.Location = New System.Drawing.Point(120, 0)
        Me.Label_Vergl_Baualter.Margin = New System.Windows.Forms.Padding(3)
        Me.Label_Vergl_Baualter.Name = "Label_Vergl_Baualter"
        Me.Label_Vergl_Baualter.Size = New System.Drawing.Size(280, 30)
        Me.Label_Vergl_Baualter.TabIndex = 383
        Me.Label_Vergl_Baualter.Text = "zweifach Verglasung, LowE" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Kunststoff/Edelstahl Randverbund, 16 mm SZR"
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.Label_Vergl_Baualter)
        Me.Panel3.Controls.Add(Me.Label17)
        Me.Panel3.Location = New System.Drawing.Point(432, 62)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(402, 32)
        Me.Panel3.TabIndex = 384
        '
        'Label17
        '
        Me.Label17.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(0, 0)
        Me.Label17.Margin = New System.Windows.Forms.Padding(3)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(120, 30)
        Me.Label17.TabIndex = 384
        Me.Label17.Text = "typische Merkmale:"
        '
        'UserControl_11_Verglasungsinfo1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Window
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Panel_gEffenktiv)
        Me.Controls.Add(Me.Panel_Zwischenraeume)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.TB_UgWert_Messwert)
        Me.Controls.Add(Me.Label_Warnhinweis)
        Me.Controls.Add(Me.ChB_Messwert_Ug)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.TB_UgWert_Berechnet)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.ChB_Schaeden)
        Me.Controls.Add(Me.ChB_Beschlag)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.ChB_Gasfuellung)
        Me.Controls.Add(Me.Panel8)
        Me.Controls.Add(Me.ChB_gleichFenster)
        Me.Controls.Add(Me.CB_Baujahr)
        Me.Controls.Add(Me.Panel_Randverbund)
        Me.Controls.Add(Me.Panel_Sprossen)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label_Randverbund)
        Me.Controls.Add(Me.ChB_Sprossen)
        Me.Controls.Add(Me.RB_2mal1)
        Me.Controls.Add(Me.RB_2plus1)
        Me.Controls.Add(Me.RB_dreifach)
        Me.Controls.Add(Me.RB_zweifach)
        Me.Controls.Add(Me.RB_einfach)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label5)
        Me.Name = "UserControl_11_Verglasungsinfo1"
        Me.Size = New System.Drawing.Size(839, 586)
        Me.Tag = "971; 623"
        Me.Panel_Sprossen.ResumeLayout(False)
        Me.Panel_Sprossen.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_Randverbund.ResumeLayout(False)
        Me.Panel_Randverbund.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel_Zwischenraeume.ResumeLayout(False)
        Me.Panel_Zwischenraeume.PerformLayout()
        Me.Panel_gEffenktiv.ResumeLayout(False)
        Me.Panel_gEffenktiv.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents RB_einfach As System.Windows.Forms.RadioButton
    Friend WithEvents RB_zweifach As System.Windows.Forms.RadioButton
    Friend WithEvents RB_dreifach As System.Windows.Forms.RadioButton
    Friend WithEvents RB_2plus1 As System.Windows.Forms.RadioButton
    Friend WithEvents RB_2mal1 As System.Windows.Forms.RadioButton
    Friend WithEvents ChB_Sprossen As System.Windows.Forms.CheckBox
    Friend WithEvents Label_Randverbund As System.Windows.Forms.Label
    Friend WithEvents RB_RV_Abstand_AluStahl As System.Windows.Forms.RadioButton
    Friend WithEvents Label_Zwischenraeume As System.Windows.Forms.Label
    Friend WithEvents RB_RV_Abstand_KunstEdel As System.Windows.Forms.RadioButton
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents RB_Glasteilend As System.Windows.Forms.RadioButton
    Friend WithEvents RB_Scheibenzwischenraum As System.Windows.Forms.RadioButton
    Friend WithEvents RB_KreuzEinfach As System.Windows.Forms.RadioButton
    Friend WithEvents RB_KreuzMehrfach As System.Windows.Forms.RadioButton
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel_Sprossen As System.Windows.Forms.Panel
    Friend WithEvents RB_Aufgesetzt As System.Windows.Forms.RadioButton
    Friend WithEvents Panel_Randverbund As System.Windows.Forms.Panel
    Friend WithEvents CB_Baujahr As System.Windows.Forms.ComboBox
    Friend WithEvents ChB_gleichFenster As System.Windows.Forms.CheckBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Button_Standard As System.Windows.Forms.Button
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents RB_WienerSprosse As System.Windows.Forms.RadioButton
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents CB_Verglasung_Scheibenzwischenraeume As System.Windows.Forms.ComboBox
    Friend WithEvents RB_LowE_Sonnenschutz As System.Windows.Forms.RadioButton
    Friend WithEvents RB_LowE As System.Windows.Forms.RadioButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ChB_Schaeden As System.Windows.Forms.CheckBox
    Friend WithEvents ChB_Beschlag As System.Windows.Forms.CheckBox
    Friend WithEvents RB_ohne As System.Windows.Forms.RadioButton
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ChB_Gasfuellung As System.Windows.Forms.CheckBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents TB_UgWert_Berechnet As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TB_UgWert_Messwert As System.Windows.Forms.TextBox
    Friend WithEvents Label_Warnhinweis As System.Windows.Forms.Label
    Friend WithEvents ChB_Messwert_Ug As System.Windows.Forms.CheckBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Panel_Zwischenraeume As System.Windows.Forms.Panel
    Friend WithEvents Panel_gEffenktiv As System.Windows.Forms.Panel
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents TB_gFs As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents RB_Sonnenschutz As System.Windows.Forms.RadioButton
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label_Vergl_Baualter As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label17 As System.Windows.Forms.Label

End Class
