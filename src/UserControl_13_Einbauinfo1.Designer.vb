<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UserControl_13_Einbauinfo1
    Inherits System.Windows.Forms.UserControl

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UserControl_13_Einbauinfo1))
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.RB_Anschlag_Stumpf = New System.Windows.Forms.RadioButton
        Me.RB_Anschlag_Innen = New System.Windows.Forms.RadioButton
        Me.RB_Anschlag_Aussen = New System.Windows.Forms.RadioButton
        Me.ChB_Ausbau_erschwert = New System.Windows.Forms.CheckBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.PictureBox6 = New System.Windows.Forms.PictureBox
        Me.Button_Standard = New System.Windows.Forms.Button
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.Label6 = New System.Windows.Forms.Label
        Me.ChB_Ausbau_Schadstoffe = New System.Windows.Forms.CheckBox
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.TB_Ausbau_erschwert = New System.Windows.Forms.TextBox
        Me.ChB_Sonstiges = New System.Windows.Forms.CheckBox
        Me.ChB_BodengleicheSchwelle = New System.Windows.Forms.CheckBox
        Me.TB_Fenstertuer_Sonstiges = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.RB_Schlagregen_Ja = New System.Windows.Forms.RadioButton
        Me.RB_Schlagregen_Nein = New System.Windows.Forms.RadioButton
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.RB_Luftdicht_Ja = New System.Windows.Forms.RadioButton
        Me.RB_Luftdicht_Nein = New System.Windows.Forms.RadioButton
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel8.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(16, 13)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(323, 29)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "EINBAUINFORMATIONEN"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(14, 73)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(208, 20)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "Baukörperanschlussfuge"
        Me.ToolTip1.SetToolTip(Me.Label3, "Zustand des Bestandfensters")
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(14, 162)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(134, 20)
        Me.Label2.TabIndex = 80
        Me.Label2.Text = "Einbausituation"
        Me.ToolTip1.SetToolTip(Me.Label2, "Zustand des Bestandfensters")
        '
        'RB_Anschlag_Stumpf
        '
        Me.RB_Anschlag_Stumpf.AutoSize = True
        Me.RB_Anschlag_Stumpf.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RB_Anschlag_Stumpf.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB_Anschlag_Stumpf.ForeColor = System.Drawing.Color.Black
        Me.RB_Anschlag_Stumpf.Location = New System.Drawing.Point(107, 187)
        Me.RB_Anschlag_Stumpf.Name = "RB_Anschlag_Stumpf"
        Me.RB_Anschlag_Stumpf.Size = New System.Drawing.Size(206, 24)
        Me.RB_Anschlag_Stumpf.TabIndex = 81
        Me.RB_Anschlag_Stumpf.TabStop = True
        Me.RB_Anschlag_Stumpf.Text = "Stumpfer Anschlag (A, B)"
        Me.RB_Anschlag_Stumpf.UseVisualStyleBackColor = True
        '
        'RB_Anschlag_Innen
        '
        Me.RB_Anschlag_Innen.AutoSize = True
        Me.RB_Anschlag_Innen.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RB_Anschlag_Innen.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB_Anschlag_Innen.ForeColor = System.Drawing.Color.Black
        Me.RB_Anschlag_Innen.Location = New System.Drawing.Point(342, 187)
        Me.RB_Anschlag_Innen.Name = "RB_Anschlag_Innen"
        Me.RB_Anschlag_Innen.Size = New System.Drawing.Size(176, 24)
        Me.RB_Anschlag_Innen.TabIndex = 82
        Me.RB_Anschlag_Innen.TabStop = True
        Me.RB_Anschlag_Innen.Text = "Innenanschlag (C, D)"
        Me.RB_Anschlag_Innen.UseVisualStyleBackColor = True
        '
        'RB_Anschlag_Aussen
        '
        Me.RB_Anschlag_Aussen.AutoSize = True
        Me.RB_Anschlag_Aussen.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RB_Anschlag_Aussen.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB_Anschlag_Aussen.ForeColor = System.Drawing.Color.Black
        Me.RB_Anschlag_Aussen.Location = New System.Drawing.Point(583, 185)
        Me.RB_Anschlag_Aussen.Name = "RB_Anschlag_Aussen"
        Me.RB_Anschlag_Aussen.Size = New System.Drawing.Size(163, 24)
        Me.RB_Anschlag_Aussen.TabIndex = 83
        Me.RB_Anschlag_Aussen.TabStop = True
        Me.RB_Anschlag_Aussen.Text = "Außenanschlag (E)"
        Me.RB_Anschlag_Aussen.UseVisualStyleBackColor = True
        '
        'ChB_Ausbau_erschwert
        '
        Me.ChB_Ausbau_erschwert.AutoSize = True
        Me.ChB_Ausbau_erschwert.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChB_Ausbau_erschwert.ForeColor = System.Drawing.Color.Black
        Me.ChB_Ausbau_erschwert.Location = New System.Drawing.Point(130, 496)
        Me.ChB_Ausbau_erschwert.Name = "ChB_Ausbau_erschwert"
        Me.ChB_Ausbau_erschwert.Size = New System.Drawing.Size(170, 24)
        Me.ChB_Ausbau_erschwert.TabIndex = 84
        Me.ChB_Ausbau_erschwert.Text = "erschwerter Ausbau"
        Me.ToolTip1.SetToolTip(Me.ChB_Ausbau_erschwert, "Z. B. ")
        Me.ChB_Ausbau_erschwert.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.ErrorImage = CType(resources.GetObject("PictureBox1.ErrorImage"), System.Drawing.Image)
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(107, 219)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(90, 123)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 108
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(583, 217)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(90, 123)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.TabIndex = 110
        Me.PictureBox2.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(203, 219)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(90, 123)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox4.TabIndex = 112
        Me.PictureBox4.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(438, 219)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(90, 123)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox5.TabIndex = 113
        Me.PictureBox5.TabStop = False
        '
        'PictureBox6
        '
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(342, 219)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(90, 123)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox6.TabIndex = 114
        Me.PictureBox6.TabStop = False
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
        Me.Button_Standard.TabIndex = 115
        Me.Button_Standard.Text = "Standardwerte"
        Me.Button_Standard.UseVisualStyleBackColor = False
        '
        'Panel8
        '
        Me.Panel8.BackgroundImage = CType(resources.GetObject("Panel8.BackgroundImage"), System.Drawing.Image)
        Me.Panel8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel8.Controls.Add(Me.Label1)
        Me.Panel8.Controls.Add(Me.Button_Standard)
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel8.Location = New System.Drawing.Point(0, 0)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(839, 58)
        Me.Panel8.TabIndex = 351
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(14, 497)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(70, 20)
        Me.Label6.TabIndex = 353
        Me.Label6.Text = "Ausbau"
        Me.ToolTip1.SetToolTip(Me.Label6, "Zustand des Bestandfensters")
        '
        'ChB_Ausbau_Schadstoffe
        '
        Me.ChB_Ausbau_Schadstoffe.AutoSize = True
        Me.ChB_Ausbau_Schadstoffe.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChB_Ausbau_Schadstoffe.ForeColor = System.Drawing.Color.Black
        Me.ChB_Ausbau_Schadstoffe.Location = New System.Drawing.Point(130, 526)
        Me.ChB_Ausbau_Schadstoffe.Name = "ChB_Ausbau_Schadstoffe"
        Me.ChB_Ausbau_Schadstoffe.Size = New System.Drawing.Size(211, 24)
        Me.ChB_Ausbau_Schadstoffe.TabIndex = 354
        Me.ChB_Ausbau_Schadstoffe.Text = "Verdacht auf Schadstoffe"
        Me.ToolTip1.SetToolTip(Me.ChB_Ausbau_Schadstoffe, "Z. B. PCB-haltige Abdichtstoffe")
        Me.ChB_Ausbau_Schadstoffe.UseVisualStyleBackColor = True
        '
        'TB_Ausbau_erschwert
        '
        Me.TB_Ausbau_erschwert.Location = New System.Drawing.Point(306, 499)
        Me.TB_Ausbau_erschwert.MaxLength = 50
        Me.TB_Ausbau_erschwert.Name = "TB_Ausbau_erschwert"
        Me.TB_Ausbau_erschwert.Size = New System.Drawing.Size(430, 20)
        Me.TB_Ausbau_erschwert.TabIndex = 355
        Me.TB_Ausbau_erschwert.Text = "Freie Texteingabe"
        Me.ToolTip1.SetToolTip(Me.TB_Ausbau_erschwert, "individuelle Texteingabe möglich")
        '
        'ChB_Sonstiges
        '
        Me.ChB_Sonstiges.AutoSize = True
        Me.ChB_Sonstiges.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChB_Sonstiges.ForeColor = System.Drawing.Color.Black
        Me.ChB_Sonstiges.Location = New System.Drawing.Point(130, 423)
        Me.ChB_Sonstiges.Name = "ChB_Sonstiges"
        Me.ChB_Sonstiges.Size = New System.Drawing.Size(99, 24)
        Me.ChB_Sonstiges.TabIndex = 358
        Me.ChB_Sonstiges.Text = "Sonstiges"
        Me.ToolTip1.SetToolTip(Me.ChB_Sonstiges, "Z. B. PCB-haltige Abdichtstoffe")
        Me.ChB_Sonstiges.UseVisualStyleBackColor = True
        '
        'ChB_BodengleicheSchwelle
        '
        Me.ChB_BodengleicheSchwelle.AutoSize = True
        Me.ChB_BodengleicheSchwelle.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChB_BodengleicheSchwelle.ForeColor = System.Drawing.Color.Black
        Me.ChB_BodengleicheSchwelle.Location = New System.Drawing.Point(130, 393)
        Me.ChB_BodengleicheSchwelle.Name = "ChB_BodengleicheSchwelle"
        Me.ChB_BodengleicheSchwelle.Size = New System.Drawing.Size(190, 24)
        Me.ChB_BodengleicheSchwelle.TabIndex = 357
        Me.ChB_BodengleicheSchwelle.Text = "bodengleiche Schwelle"
        Me.ToolTip1.SetToolTip(Me.ChB_BodengleicheSchwelle, "Z. B. ")
        Me.ChB_BodengleicheSchwelle.UseVisualStyleBackColor = True
        '
        'TB_Fenstertuer_Sonstiges
        '
        Me.TB_Fenstertuer_Sonstiges.Location = New System.Drawing.Point(306, 426)
        Me.TB_Fenstertuer_Sonstiges.MaxLength = 50
        Me.TB_Fenstertuer_Sonstiges.Name = "TB_Fenstertuer_Sonstiges"
        Me.TB_Fenstertuer_Sonstiges.Size = New System.Drawing.Size(430, 20)
        Me.TB_Fenstertuer_Sonstiges.TabIndex = 359
        Me.TB_Fenstertuer_Sonstiges.Text = "Freie Texteingabe"
        Me.ToolTip1.SetToolTip(Me.TB_Fenstertuer_Sonstiges, "individuelle Texteingabe möglich")
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(14, 393)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(93, 20)
        Me.Label4.TabIndex = 356
        Me.Label4.Text = "Fenstertür"
        Me.ToolTip1.SetToolTip(Me.Label4, "Zustand des Bestandfensters")
        '
        'RB_Schlagregen_Ja
        '
        Me.RB_Schlagregen_Ja.AutoSize = True
        Me.RB_Schlagregen_Ja.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RB_Schlagregen_Ja.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB_Schlagregen_Ja.ForeColor = System.Drawing.Color.Black
        Me.RB_Schlagregen_Ja.Location = New System.Drawing.Point(3, 4)
        Me.RB_Schlagregen_Ja.Name = "RB_Schlagregen_Ja"
        Me.RB_Schlagregen_Ja.Size = New System.Drawing.Size(38, 24)
        Me.RB_Schlagregen_Ja.TabIndex = 361
        Me.RB_Schlagregen_Ja.TabStop = True
        Me.RB_Schlagregen_Ja.Text = "ja"
        Me.RB_Schlagregen_Ja.UseVisualStyleBackColor = True
        '
        'RB_Schlagregen_Nein
        '
        Me.RB_Schlagregen_Nein.AutoSize = True
        Me.RB_Schlagregen_Nein.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RB_Schlagregen_Nein.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB_Schlagregen_Nein.ForeColor = System.Drawing.Color.Black
        Me.RB_Schlagregen_Nein.Location = New System.Drawing.Point(57, 4)
        Me.RB_Schlagregen_Nein.Name = "RB_Schlagregen_Nein"
        Me.RB_Schlagregen_Nein.Size = New System.Drawing.Size(56, 24)
        Me.RB_Schlagregen_Nein.TabIndex = 363
        Me.RB_Schlagregen_Nein.TabStop = True
        Me.RB_Schlagregen_Nein.Text = "nein"
        Me.RB_Schlagregen_Nein.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.RB_Schlagregen_Ja)
        Me.Panel1.Controls.Add(Me.RB_Schlagregen_Nein)
        Me.Panel1.Location = New System.Drawing.Point(652, 99)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(117, 32)
        Me.Panel1.TabIndex = 364
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.RB_Luftdicht_Ja)
        Me.Panel2.Controls.Add(Me.RB_Luftdicht_Nein)
        Me.Panel2.Location = New System.Drawing.Point(652, 65)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(117, 32)
        Me.Panel2.TabIndex = 365
        '
        'RB_Luftdicht_Ja
        '
        Me.RB_Luftdicht_Ja.AutoSize = True
        Me.RB_Luftdicht_Ja.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RB_Luftdicht_Ja.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB_Luftdicht_Ja.ForeColor = System.Drawing.Color.Black
        Me.RB_Luftdicht_Ja.Location = New System.Drawing.Point(3, 4)
        Me.RB_Luftdicht_Ja.Name = "RB_Luftdicht_Ja"
        Me.RB_Luftdicht_Ja.Size = New System.Drawing.Size(38, 24)
        Me.RB_Luftdicht_Ja.TabIndex = 361
        Me.RB_Luftdicht_Ja.TabStop = True
        Me.RB_Luftdicht_Ja.Text = "ja"
        Me.RB_Luftdicht_Ja.UseVisualStyleBackColor = True
        '
        'RB_Luftdicht_Nein
        '
        Me.RB_Luftdicht_Nein.AutoSize = True
        Me.RB_Luftdicht_Nein.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RB_Luftdicht_Nein.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB_Luftdicht_Nein.ForeColor = System.Drawing.Color.Black
        Me.RB_Luftdicht_Nein.Location = New System.Drawing.Point(57, 4)
        Me.RB_Luftdicht_Nein.Name = "RB_Luftdicht_Nein"
        Me.RB_Luftdicht_Nein.Size = New System.Drawing.Size(56, 24)
        Me.RB_Luftdicht_Nein.TabIndex = 363
        Me.RB_Luftdicht_Nein.TabStop = True
        Me.RB_Luftdicht_Nein.Text = "nein"
        Me.RB_Luftdicht_Nein.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(242, 71)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(302, 20)
        Me.Label5.TabIndex = 366
        Me.Label5.Text = "Einbaufuge innen luft- und diffusionsdicht"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(242, 105)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(406, 20)
        Me.Label7.TabIndex = 367
        Me.Label7.Text = "Einbaufuge außen schlagregendicht und diffusionsoffen"
        '
        'UserControl_13_Einbauinfo1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Window
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.TB_Fenstertuer_Sonstiges)
        Me.Controls.Add(Me.ChB_Sonstiges)
        Me.Controls.Add(Me.ChB_BodengleicheSchwelle)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TB_Ausbau_erschwert)
        Me.Controls.Add(Me.ChB_Ausbau_Schadstoffe)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Panel8)
        Me.Controls.Add(Me.PictureBox6)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.ChB_Ausbau_erschwert)
        Me.Controls.Add(Me.RB_Anschlag_Aussen)
        Me.Controls.Add(Me.RB_Anschlag_Innen)
        Me.Controls.Add(Me.RB_Anschlag_Stumpf)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Name = "UserControl_13_Einbauinfo1"
        Me.Size = New System.Drawing.Size(839, 586)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents RB_Anschlag_Stumpf As System.Windows.Forms.RadioButton
    Friend WithEvents RB_Anschlag_Innen As System.Windows.Forms.RadioButton
    Friend WithEvents RB_Anschlag_Aussen As System.Windows.Forms.RadioButton
    Friend WithEvents ChB_Ausbau_erschwert As System.Windows.Forms.CheckBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents Button_Standard As System.Windows.Forms.Button
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents ChB_Ausbau_Schadstoffe As System.Windows.Forms.CheckBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents TB_Ausbau_erschwert As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ChB_Sonstiges As System.Windows.Forms.CheckBox
    Friend WithEvents ChB_BodengleicheSchwelle As System.Windows.Forms.CheckBox
    Friend WithEvents TB_Fenstertuer_Sonstiges As System.Windows.Forms.TextBox
    Friend WithEvents RB_Schlagregen_Ja As System.Windows.Forms.RadioButton
    Friend WithEvents RB_Schlagregen_Nein As System.Windows.Forms.RadioButton
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents RB_Luftdicht_Ja As System.Windows.Forms.RadioButton
    Friend WithEvents RB_Luftdicht_Nein As System.Windows.Forms.RadioButton
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label

End Class
