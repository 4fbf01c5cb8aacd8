<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UserControl_14_Rollladenkasten
    Inherits System.Windows.Forms.UserControl

    'UserControl überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UserControl_14_Rollladenkasten))
        Me.Label1 = New System.Windows.Forms.Label
        Me.Button_Standard = New System.Windows.Forms.Button
        Me.RB_Vorbau = New System.Windows.Forms.RadioButton
        Me.RB_Aufsatz = New System.Windows.Forms.RadioButton
        Me.RB_Einbau = New System.Windows.Forms.RadioButton
        Me.RB_ohne = New System.Windows.Forms.RadioButton
        Me.Label24 = New System.Windows.Forms.Label
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.Panel_AufsatzRK = New System.Windows.Forms.Panel
        Me.Label4 = New System.Windows.Forms.Label
        Me.CB_Aufsatz_UWert = New System.Windows.Forms.ComboBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.NUD_Hoehe_RK = New System.Windows.Forms.NumericUpDown
        Me.Label15 = New System.Windows.Forms.Label
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.RB_Vorbau_BehangInnen = New System.Windows.Forms.RadioButton
        Me.RB_Vorbau_BehangAussen = New System.Windows.Forms.RadioButton
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label3 = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Label19 = New System.Windows.Forms.Label
        Me.RB_Gurt = New System.Windows.Forms.RadioButton
        Me.RB_Kurbel = New System.Windows.Forms.RadioButton
        Me.RB_Motor = New System.Windows.Forms.RadioButton
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_AufsatzRK.SuspendLayout()
        CType(Me.NUD_Hoehe_RK, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(266, 29)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "ROLLLADENKASTEN"
        '
        'Button_Standard
        '
        Me.Button_Standard.AutoSize = True
        Me.Button_Standard.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Button_Standard.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Standard.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Button_Standard.Location = New System.Drawing.Point(694, 13)
        Me.Button_Standard.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Button_Standard.Name = "Button_Standard"
        Me.Button_Standard.Size = New System.Drawing.Size(126, 37)
        Me.Button_Standard.TabIndex = 64
        Me.Button_Standard.Text = "Standardwerte"
        Me.Button_Standard.UseVisualStyleBackColor = False
        '
        'RB_Vorbau
        '
        Me.RB_Vorbau.AutoSize = True
        Me.RB_Vorbau.BackColor = System.Drawing.Color.Transparent
        Me.RB_Vorbau.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RB_Vorbau.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB_Vorbau.ForeColor = System.Drawing.Color.Black
        Me.RB_Vorbau.Location = New System.Drawing.Point(17, 250)
        Me.RB_Vorbau.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.RB_Vorbau.Name = "RB_Vorbau"
        Me.RB_Vorbau.Size = New System.Drawing.Size(205, 24)
        Me.RB_Vorbau.TabIndex = 116
        Me.RB_Vorbau.TabStop = True
        Me.RB_Vorbau.Text = "Vorbau-Rollladenkasten /"
        Me.RB_Vorbau.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.RB_Vorbau, "Ansichtsfläche des Rollladenkastens wird dem Rahmenanteil zugerechnet")
        Me.RB_Vorbau.UseVisualStyleBackColor = False
        '
        'RB_Aufsatz
        '
        Me.RB_Aufsatz.AutoSize = True
        Me.RB_Aufsatz.BackColor = System.Drawing.Color.Transparent
        Me.RB_Aufsatz.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RB_Aufsatz.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB_Aufsatz.ForeColor = System.Drawing.Color.Black
        Me.RB_Aufsatz.Location = New System.Drawing.Point(453, 250)
        Me.RB_Aufsatz.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.RB_Aufsatz.Name = "RB_Aufsatz"
        Me.RB_Aufsatz.Size = New System.Drawing.Size(204, 24)
        Me.RB_Aufsatz.TabIndex = 117
        Me.RB_Aufsatz.TabStop = True
        Me.RB_Aufsatz.Text = "Aufsatz-Rollladenkasten "
        Me.RB_Aufsatz.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.RB_Aufsatz.UseVisualStyleBackColor = False
        '
        'RB_Einbau
        '
        Me.RB_Einbau.AutoSize = True
        Me.RB_Einbau.BackColor = System.Drawing.Color.Transparent
        Me.RB_Einbau.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RB_Einbau.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB_Einbau.ForeColor = System.Drawing.Color.Black
        Me.RB_Einbau.Location = New System.Drawing.Point(446, 62)
        Me.RB_Einbau.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.RB_Einbau.Name = "RB_Einbau"
        Me.RB_Einbau.Size = New System.Drawing.Size(195, 24)
        Me.RB_Einbau.TabIndex = 118
        Me.RB_Einbau.TabStop = True
        Me.RB_Einbau.Text = "Einbau-Rollladenkasten"
        Me.RB_Einbau.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.RB_Einbau.UseVisualStyleBackColor = False
        '
        'RB_ohne
        '
        Me.RB_ohne.AutoSize = True
        Me.RB_ohne.BackColor = System.Drawing.Color.Transparent
        Me.RB_ohne.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RB_ohne.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB_ohne.ForeColor = System.Drawing.Color.Black
        Me.RB_ohne.Location = New System.Drawing.Point(18, 62)
        Me.RB_ohne.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.RB_ohne.Name = "RB_ohne"
        Me.RB_ohne.Size = New System.Drawing.Size(173, 24)
        Me.RB_ohne.TabIndex = 119
        Me.RB_ohne.TabStop = True
        Me.RB_ohne.Text = "kein Rollladenkasten"
        Me.RB_ohne.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.RB_ohne.UseVisualStyleBackColor = False
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.DimGray
        Me.Label24.Location = New System.Drawing.Point(4, 46)
        Me.Label24.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(244, 16)
        Me.Label24.TabIndex = 152
        Me.Label24.Text = "U-Wert des Aufsatz-Rollladenkastens U"
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(662, 62)
        Me.PictureBox2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(150, 150)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 155
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(662, 250)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(150, 150)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 156
        Me.PictureBox1.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(245, 62)
        Me.PictureBox3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(150, 150)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 157
        Me.PictureBox3.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(245, 250)
        Me.PictureBox4.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(150, 150)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.TabIndex = 158
        Me.PictureBox4.TabStop = False
        '
        'Panel_AufsatzRK
        '
        Me.Panel_AufsatzRK.BackColor = System.Drawing.Color.Transparent
        Me.Panel_AufsatzRK.Controls.Add(Me.Label4)
        Me.Panel_AufsatzRK.Controls.Add(Me.CB_Aufsatz_UWert)
        Me.Panel_AufsatzRK.Controls.Add(Me.Label6)
        Me.Panel_AufsatzRK.Controls.Add(Me.Label7)
        Me.Panel_AufsatzRK.Controls.Add(Me.NUD_Hoehe_RK)
        Me.Panel_AufsatzRK.Controls.Add(Me.Label24)
        Me.Panel_AufsatzRK.Controls.Add(Me.Label15)
        Me.Panel_AufsatzRK.Location = New System.Drawing.Point(473, 412)
        Me.Panel_AufsatzRK.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Panel_AufsatzRK.Name = "Panel_AufsatzRK"
        Me.Panel_AufsatzRK.Size = New System.Drawing.Size(347, 101)
        Me.Panel_AufsatzRK.TabIndex = 165
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.DimGray
        Me.Label4.Location = New System.Drawing.Point(186, 18)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(15, 13)
        Me.Label4.TabIndex = 173
        Me.Label4.Text = "R"
        '
        'CB_Aufsatz_UWert
        '
        Me.CB_Aufsatz_UWert.BackColor = System.Drawing.Color.LightYellow
        Me.CB_Aufsatz_UWert.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_Aufsatz_UWert.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Aufsatz_UWert.FormattingEnabled = True
        Me.CB_Aufsatz_UWert.Items.AddRange(New Object() {"ungedämmt, 2.0 W/(m²K)", "nachträglich gedämmt, 1.5 W/(m²K)", "überdurchschnittlich gedämmt, 0.5 W/(m²K)"})
        Me.CB_Aufsatz_UWert.Location = New System.Drawing.Point(6, 71)
        Me.CB_Aufsatz_UWert.Name = "CB_Aufsatz_UWert"
        Me.CB_Aufsatz_UWert.Size = New System.Drawing.Size(333, 28)
        Me.CB_Aufsatz_UWert.TabIndex = 355
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.DimGray
        Me.Label6.Location = New System.Drawing.Point(5, 10)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(185, 16)
        Me.Label6.TabIndex = 161
        Me.Label6.Text = "Höhe des Rollladenkastens h"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.DimGray
        Me.Label7.Location = New System.Drawing.Point(273, 10)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(30, 16)
        Me.Label7.TabIndex = 162
        Me.Label7.Text = "mm"
        '
        'NUD_Hoehe_RK
        '
        Me.NUD_Hoehe_RK.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD_Hoehe_RK.Location = New System.Drawing.Point(206, 5)
        Me.NUD_Hoehe_RK.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.NUD_Hoehe_RK.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.NUD_Hoehe_RK.Name = "NUD_Hoehe_RK"
        Me.NUD_Hoehe_RK.Size = New System.Drawing.Size(59, 26)
        Me.NUD_Hoehe_RK.TabIndex = 160
        Me.NUD_Hoehe_RK.Tag = "Ansichtsbreite aus Flügel- und Blendrahmen"
        Me.NUD_Hoehe_RK.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NUD_Hoehe_RK.Value = New Decimal(New Integer() {200, 0, 0, 0})
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.DimGray
        Me.Label15.Location = New System.Drawing.Point(244, 55)
        Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(15, 13)
        Me.Label15.TabIndex = 175
        Me.Label15.Text = "R"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(358, 163)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(20, 23)
        Me.Label2.TabIndex = 166
        Me.Label2.Text = "h"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(358, 352)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(20, 23)
        Me.Label5.TabIndex = 167
        Me.Label5.Text = "h"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(780, 353)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(20, 23)
        Me.Label8.TabIndex = 168
        Me.Label8.Text = "h"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(779, 163)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(20, 23)
        Me.Label9.TabIndex = 169
        Me.Label9.Text = "h"
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(358, 300)
        Me.Label10.Margin = New System.Windows.Forms.Padding(0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(14, 24)
        Me.Label10.TabIndex = 170
        Me.Label10.Text = "h"
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(368, 308)
        Me.Label11.Margin = New System.Windows.Forms.Padding(0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(15, 26)
        Me.Label11.TabIndex = 171
        Me.Label11.Text = "o"
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(216, 302)
        Me.Label12.Margin = New System.Windows.Forms.Padding(0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(12, 19)
        Me.Label12.TabIndex = 172
        Me.Label12.Text = "o"
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(779, 298)
        Me.Label13.Margin = New System.Windows.Forms.Padding(0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(14, 24)
        Me.Label13.TabIndex = 173
        Me.Label13.Text = "h"
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(790, 306)
        Me.Label14.Margin = New System.Windows.Forms.Padding(0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(15, 26)
        Me.Label14.TabIndex = 174
        Me.Label14.Text = "R"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(60, 298)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(174, 32)
        Me.Label16.TabIndex = 176
        Me.Label16.Text = "(Rahmenverbreiterung = h    " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "bei Rahmenanteil)"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(503, 91)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(152, 32)
        Me.Label17.TabIndex = 177
        Me.Label17.Text = "(Elementgröße ist gleich" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Rohbauöffnung)"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(503, 298)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(152, 48)
        Me.Label18.TabIndex = 178
        Me.Label18.Text = "(Elementgröße ist gleich" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Rohbauöffnung abzgl." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Rollladenkasten)"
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
        Me.Panel8.TabIndex = 352
        '
        'RB_Vorbau_BehangInnen
        '
        Me.RB_Vorbau_BehangInnen.AutoSize = True
        Me.RB_Vorbau_BehangInnen.BackColor = System.Drawing.Color.Transparent
        Me.RB_Vorbau_BehangInnen.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RB_Vorbau_BehangInnen.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB_Vorbau_BehangInnen.ForeColor = System.Drawing.Color.Black
        Me.RB_Vorbau_BehangInnen.Location = New System.Drawing.Point(15, 1)
        Me.RB_Vorbau_BehangInnen.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.RB_Vorbau_BehangInnen.Name = "RB_Vorbau_BehangInnen"
        Me.RB_Vorbau_BehangInnen.Size = New System.Drawing.Size(152, 20)
        Me.RB_Vorbau_BehangInnen.TabIndex = 353
        Me.RB_Vorbau_BehangInnen.TabStop = True
        Me.RB_Vorbau_BehangInnen.Text = "Behang innenliegend"
        Me.RB_Vorbau_BehangInnen.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.RB_Vorbau_BehangInnen.UseVisualStyleBackColor = False
        '
        'RB_Vorbau_BehangAussen
        '
        Me.RB_Vorbau_BehangAussen.AutoSize = True
        Me.RB_Vorbau_BehangAussen.BackColor = System.Drawing.Color.Transparent
        Me.RB_Vorbau_BehangAussen.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RB_Vorbau_BehangAussen.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB_Vorbau_BehangAussen.ForeColor = System.Drawing.Color.Black
        Me.RB_Vorbau_BehangAussen.Location = New System.Drawing.Point(15, 22)
        Me.RB_Vorbau_BehangAussen.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.RB_Vorbau_BehangAussen.Name = "RB_Vorbau_BehangAussen"
        Me.RB_Vorbau_BehangAussen.Size = New System.Drawing.Size(158, 20)
        Me.RB_Vorbau_BehangAussen.TabIndex = 354
        Me.RB_Vorbau_BehangAussen.TabStop = True
        Me.RB_Vorbau_BehangAussen.Text = "Behang außenliegend"
        Me.RB_Vorbau_BehangAussen.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.RB_Vorbau_BehangAussen.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.RB_Vorbau_BehangInnen)
        Me.Panel1.Controls.Add(Me.RB_Vorbau_BehangAussen)
        Me.Panel1.Location = New System.Drawing.Point(47, 355)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(187, 44)
        Me.Panel1.TabIndex = 356
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Label3.Location = New System.Drawing.Point(32, 272)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(110, 20)
        Me.Label3.TabIndex = 357
        Me.Label3.Text = "Außenjalousie"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.RB_Motor)
        Me.Panel2.Controls.Add(Me.RB_Kurbel)
        Me.Panel2.Controls.Add(Me.RB_Gurt)
        Me.Panel2.Controls.Add(Me.Label19)
        Me.Panel2.Location = New System.Drawing.Point(3, 528)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(817, 35)
        Me.Panel2.TabIndex = 358
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label19.Location = New System.Drawing.Point(3, 7)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(67, 20)
        Me.Label19.TabIndex = 11
        Me.Label19.Text = "Antrieb"
        '
        'RB_Gurt
        '
        Me.RB_Gurt.AutoSize = True
        Me.RB_Gurt.BackColor = System.Drawing.Color.Transparent
        Me.RB_Gurt.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RB_Gurt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB_Gurt.ForeColor = System.Drawing.Color.Black
        Me.RB_Gurt.Location = New System.Drawing.Point(139, 8)
        Me.RB_Gurt.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.RB_Gurt.Name = "RB_Gurt"
        Me.RB_Gurt.Size = New System.Drawing.Size(49, 20)
        Me.RB_Gurt.TabIndex = 354
        Me.RB_Gurt.TabStop = True
        Me.RB_Gurt.Text = "Gurt"
        Me.RB_Gurt.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.RB_Gurt.UseVisualStyleBackColor = False
        '
        'RB_Kurbel
        '
        Me.RB_Kurbel.AutoSize = True
        Me.RB_Kurbel.BackColor = System.Drawing.Color.Transparent
        Me.RB_Kurbel.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RB_Kurbel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB_Kurbel.ForeColor = System.Drawing.Color.Black
        Me.RB_Kurbel.Location = New System.Drawing.Point(250, 8)
        Me.RB_Kurbel.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.RB_Kurbel.Name = "RB_Kurbel"
        Me.RB_Kurbel.Size = New System.Drawing.Size(63, 20)
        Me.RB_Kurbel.TabIndex = 355
        Me.RB_Kurbel.TabStop = True
        Me.RB_Kurbel.Text = "Kurbel"
        Me.RB_Kurbel.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.RB_Kurbel.UseVisualStyleBackColor = False
        '
        'RB_Motor
        '
        Me.RB_Motor.AutoSize = True
        Me.RB_Motor.BackColor = System.Drawing.Color.Transparent
        Me.RB_Motor.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RB_Motor.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RB_Motor.ForeColor = System.Drawing.Color.Black
        Me.RB_Motor.Location = New System.Drawing.Point(360, 8)
        Me.RB_Motor.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.RB_Motor.Name = "RB_Motor"
        Me.RB_Motor.Size = New System.Drawing.Size(132, 20)
        Me.RB_Motor.TabIndex = 356
        Me.RB_Motor.TabStop = True
        Me.RB_Motor.Text = "Elektrischer Motor"
        Me.RB_Motor.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.RB_Motor.UseVisualStyleBackColor = False
        '
        'UserControl_14_Rollladenkasten
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Window
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel8)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Panel_AufsatzRK)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.RB_ohne)
        Me.Controls.Add(Me.RB_Einbau)
        Me.Controls.Add(Me.RB_Aufsatz)
        Me.Controls.Add(Me.RB_Vorbau)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Name = "UserControl_14_Rollladenkasten"
        Me.Size = New System.Drawing.Size(839, 586)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_AufsatzRK.ResumeLayout(False)
        Me.Panel_AufsatzRK.PerformLayout()
        CType(Me.NUD_Hoehe_RK, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents Button_Standard As System.Windows.Forms.Button
    Friend WithEvents RB_Vorbau As System.Windows.Forms.RadioButton
    Friend WithEvents RB_Aufsatz As System.Windows.Forms.RadioButton
    Friend WithEvents RB_Einbau As System.Windows.Forms.RadioButton
    Friend WithEvents RB_ohne As System.Windows.Forms.RadioButton
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel_AufsatzRK As System.Windows.Forms.Panel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents NUD_Hoehe_RK As System.Windows.Forms.NumericUpDown
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents RB_Vorbau_BehangInnen As System.Windows.Forms.RadioButton
    Friend WithEvents RB_Vorbau_BehangAussen As System.Windows.Forms.RadioButton
    Friend WithEvents CB_Aufsatz_UWert As System.Windows.Forms.ComboBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents RB_Gurt As System.Windows.Forms.RadioButton
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents RB_Motor As System.Windows.Forms.RadioButton
    Friend WithEvents RB_Kurbel As System.Windows.Forms.RadioButton

End Class
