Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeTanks7To9Layout()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        '
        'Res_Empty7
        '
        Me.Res_Empty7.Size = New System.Drawing.Size(23, 20)
        Me.Res_Empty7.TabIndex = 65
        Me.Res_Empty7.Text = "cm"
        Me.Res_Empty7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Location = New System.Drawing.Point(87, 53)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(41, 13)
        Me.Label91.TabIndex = 57
        Me.Label91.Text = "(Full) F:"
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Location = New System.Drawing.Point(8, 25)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(57, 13)
        Me.Label92.TabIndex = 44
        Me.Label92.Text = "Resolution"
        '
        'RES7
        '
        Me.RES7.FormattingEnabled = True
        Me.RES7.Items.AddRange(New Object() {"cm", "mm"})
        Me.RES7.Location = New System.Drawing.Point(12, 42)
        Me.RES7.Name = "RES7"
        Me.RES7.Size = New System.Drawing.Size(47, 21)
        Me.RES7.TabIndex = 41
        Me.RES7.Text = "cm"
        '
        'FULL7
        '
        Me.FULL7.Location = New System.Drawing.Point(137, 50)
        Me.FULL7.MaxLength = 5
        Me.FULL7.Name = "FULL7"
        Me.FULL7.Size = New System.Drawing.Size(39, 20)
        Me.FULL7.TabIndex = 49
        Me.FULL7.Text = "1150"
        Me.FULL7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'EMPTY7
        '
        Me.EMPTY7.Location = New System.Drawing.Point(137, 24)
        Me.EMPTY7.MaxLength = 5
        Me.EMPTY7.Name = "EMPTY7"
        Me.EMPTY7.Size = New System.Drawing.Size(38, 20)
        Me.EMPTY7.TabIndex = 48
        Me.EMPTY7.Text = "1200"
        Me.EMPTY7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Location = New System.Drawing.Point(73, 27)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(55, 13)
        Me.Label93.TabIndex = 56
        Me.Label93.Text = "(Empty) E:"
        '
        'Res_Full7
        '
        Me.Res_Full7.Enabled = False
        Me.Res_Full7.Location = New System.Drawing.Point(177, 50)
        Me.Res_Full7.Name = "Res_Full7"
        Me.Res_Full7.ReadOnly = True
        Me.Res_Full7.Size = New System.Drawing.Size(23, 20)
        Me.Res_Full7.TabIndex = 66
        Me.Res_Full7.Text = "cm"
        Me.Res_Full7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Location = New System.Drawing.Point(80, 8)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(63, 13)
        Me.Label94.TabIndex = 70
        Me.Label94.Text = "Tank Name"
        '
        'Tank_name7
        '
        Me.Tank_name7.Location = New System.Drawing.Point(43, 24)
        Me.Tank_name7.MaxLength = 20
        Me.Tank_name7.Name = "Tank_name7"
        Me.Tank_name7.Size = New System.Drawing.Size(131, 20)
        Me.Tank_name7.TabIndex = 69
        Me.Tank_name7.Text = "Tank 7"
        Me.Tank_name7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TabPage14
        '
        Me.TabPage14.Controls.Add(Me.GB_tank7)
        Me.TabPage14.Location = New System.Drawing.Point(4, 22)
        Me.TabPage14.Name = "TabPage14"
        Me.TabPage14.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage14.Size = New System.Drawing.Size(219, 372)
        Me.TabPage14.TabIndex = 1
        Me.TabPage14.Text = "Monitoring"
        Me.TabPage14.UseVisualStyleBackColor = True
        '
        'GB_tank7
        '
        Me.GB_tank7.Controls.Add(Me.Label95)
        Me.GB_tank7.Controls.Add(Me.L_analog7)
        Me.GB_tank7.Controls.Add(Me.L_temp7)
        Me.GB_tank7.Controls.Add(Me.TextBox86)
        Me.GB_tank7.Controls.Add(Me.Res_tank_level7)
        Me.GB_tank7.Controls.Add(Me.Tank_volume7)
        Me.GB_tank7.Controls.Add(Me.E_monitor7)
        Me.GB_tank7.Controls.Add(Me.F_monitor7)
        Me.GB_tank7.Controls.Add(Me.darsadm7)
        Me.GB_tank7.Controls.Add(Me.Tank_level7)
        Me.GB_tank7.Controls.Add(Me.Label101)
        Me.GB_tank7.Controls.Add(Me.ShapeContainer15)
        Me.GB_tank7.Controls.Add(Me.PictureBox7)
        Me.GB_tank7.Location = New System.Drawing.Point(3, 6)
        Me.GB_tank7.Name = "GB_tank7"
        Me.GB_tank7.Size = New System.Drawing.Size(211, 363)
        Me.GB_tank7.TabIndex = 6
        Me.GB_tank7.TabStop = False
        Me.GB_tank7.Text = "Tank 7"
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Location = New System.Drawing.Point(105, 338)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(13, 13)
        Me.Label95.TabIndex = 78
        Me.Label95.Text = "="
        '
        'L_analog7
        '
        Me.L_analog7.AutoSize = True
        Me.L_analog7.Location = New System.Drawing.Point(32, 254)
        Me.L_analog7.Name = "L_analog7"
        Me.L_analog7.Size = New System.Drawing.Size(52, 13)
        Me.L_analog7.TabIndex = 77
        Me.L_analog7.Text = "00.00 mA"
        '
        'L_temp7
        '
        Me.L_temp7.AutoSize = True
        Me.L_temp7.Location = New System.Drawing.Point(34, 56)
        Me.L_temp7.Name = "L_temp7"
        Me.L_temp7.Size = New System.Drawing.Size(33, 13)
        Me.L_temp7.TabIndex = 76
        Me.L_temp7.Text = "00 °C"
        '
        'TextBox86
        '
        Me.TextBox86.Enabled = False
        Me.TextBox86.Location = New System.Drawing.Point(182, 335)
        Me.TextBox86.Name = "TextBox86"
        Me.TextBox86.ReadOnly = True
        Me.TextBox86.Size = New System.Drawing.Size(23, 20)
        Me.TextBox86.TabIndex = 73
        Me.TextBox86.Text = "m3"
        Me.TextBox86.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Res_tank_level7
        '
        Me.Res_tank_level7.Enabled = False
        Me.Res_tank_level7.Location = New System.Drawing.Point(80, 335)
        Me.Res_tank_level7.Name = "Res_tank_level7"
        Me.Res_tank_level7.ReadOnly = True
        Me.Res_tank_level7.Size = New System.Drawing.Size(23, 20)
        Me.Res_tank_level7.TabIndex = 72
        Me.Res_tank_level7.Text = "cm"
        Me.Res_tank_level7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tank_volume7
        '
        Me.Tank_volume7.BackColor = System.Drawing.SystemColors.Control
        Me.Tank_volume7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Tank_volume7.Enabled = False
        Me.Tank_volume7.Location = New System.Drawing.Point(120, 335)
        Me.Tank_volume7.Name = "Tank_volume7"
        Me.Tank_volume7.ReadOnly = True
        Me.Tank_volume7.Size = New System.Drawing.Size(63, 20)
        Me.Tank_volume7.TabIndex = 69
        Me.Tank_volume7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'E_monitor7
        '
        Me.E_monitor7.AutoSize = True
        Me.E_monitor7.Location = New System.Drawing.Point(25, 155)
        Me.E_monitor7.Name = "E_monitor7"
        Me.E_monitor7.Size = New System.Drawing.Size(61, 13)
        Me.E_monitor7.TabIndex = 46
        Me.E_monitor7.Text = "E=0000 cm"
        '
        'F_monitor7
        '
        Me.F_monitor7.AutoSize = True
        Me.F_monitor7.Location = New System.Drawing.Point(138, 99)
        Me.F_monitor7.Name = "F_monitor7"
        Me.F_monitor7.Size = New System.Drawing.Size(60, 13)
        Me.F_monitor7.TabIndex = 45
        Me.F_monitor7.Text = "F=0000 cm"
        '
        'darsadm7
        '
        Me.darsadm7.AutoSize = True
        Me.darsadm7.Location = New System.Drawing.Point(97, 238)
        Me.darsadm7.Name = "darsadm7"
        Me.darsadm7.Size = New System.Drawing.Size(21, 13)
        Me.darsadm7.TabIndex = 44
        Me.darsadm7.Text = "0%"
        '
        'Tank_level7
        '
        Me.Tank_level7.BackColor = System.Drawing.SystemColors.Control
        Me.Tank_level7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Tank_level7.Enabled = False
        Me.Tank_level7.Location = New System.Drawing.Point(43, 335)
        Me.Tank_level7.Name = "Tank_level7"
        Me.Tank_level7.ReadOnly = True
        Me.Tank_level7.Size = New System.Drawing.Size(38, 20)
        Me.Tank_level7.TabIndex = 38
        Me.Tank_level7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Location = New System.Drawing.Point(4, 338)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(36, 13)
        Me.Label101.TabIndex = 35
        Me.Label101.Text = "Level:"
        '
        'ShapeContainer15
        '
        Me.ShapeContainer15.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer15.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer15.Name = "ShapeContainer15"
        Me.ShapeContainer15.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape20, Me.LineShape21, Me.RectangleShape20, Me.RectangleShape21, Me.RectangleShape22})
        Me.ShapeContainer15.Size = New System.Drawing.Size(205, 344)
        Me.ShapeContainer15.TabIndex = 43
        Me.ShapeContainer15.TabStop = False
        '
        'LineShape20
        '
        Me.LineShape20.BorderStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.LineShape20.BorderWidth = 2
        Me.LineShape20.Name = "LineShape3"
        Me.LineShape20.X1 = 60
        Me.LineShape20.X2 = 83
        Me.LineShape20.Y1 = 154
        Me.LineShape20.Y2 = 250
        '
        'LineShape21
        '
        Me.LineShape21.BorderStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.LineShape21.BorderWidth = 2
        Me.LineShape21.Name = "LineShape1"
        Me.LineShape21.X1 = 83
        Me.LineShape21.X2 = 60
        Me.LineShape21.Y1 = 40
        Me.LineShape21.Y2 = 136
        '
        'RectangleShape20
        '
        Me.RectangleShape20.FillColor = System.Drawing.SystemColors.ControlLightLight
        Me.RectangleShape20.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RectangleShape20.Location = New System.Drawing.Point(83, 39)
        Me.RectangleShape20.Name = "RectangleShape3"
        Me.RectangleShape20.Size = New System.Drawing.Size(50, 56)
        '
        'RectangleShape21
        '
        Me.RectangleShape21.FillColor = System.Drawing.SystemColors.ControlLightLight
        Me.RectangleShape21.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RectangleShape21.Location = New System.Drawing.Point(83, 39)
        Me.RectangleShape21.Name = "RectangleShape2"
        Me.RectangleShape21.Size = New System.Drawing.Size(50, 213)
        '
        'RectangleShape22
        '
        Me.RectangleShape22.FillColor = System.Drawing.SystemColors.Highlight
        Me.RectangleShape22.FillGradientColor = System.Drawing.Color.LightSkyBlue
        Me.RectangleShape22.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RectangleShape22.Location = New System.Drawing.Point(83, 39)
        Me.RectangleShape22.Name = "RectangleShape1"
        Me.RectangleShape22.Size = New System.Drawing.Size(50, 212)
        '
        'PictureBox7
        '
        Me.PictureBox7.Image = CType(resources.GetObject("PictureBox7.Image"), System.Drawing.Image)
        Me.PictureBox7.Location = New System.Drawing.Point(18, 19)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(182, 322)
        Me.PictureBox7.TabIndex = 42
        Me.PictureBox7.TabStop = False
        '
        'TabPage26
        '
        Me.TabPage26.Controls.Add(Me.DataGridView7)
        Me.TabPage26.Location = New System.Drawing.Point(4, 22)
        Me.TabPage26.Name = "TabPage26"
        Me.TabPage26.Size = New System.Drawing.Size(219, 372)
        Me.TabPage26.TabIndex = 2
        Me.TabPage26.Text = "Status"
        Me.TabPage26.UseVisualStyleBackColor = True
        '
        'DataGridView7
        '
        Me.DataGridView7.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView7.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn30})
        Me.DataGridView7.Location = New System.Drawing.Point(1, 8)
        Me.DataGridView7.Name = "DataGridView7"
        Me.DataGridView7.RowHeadersVisible = False
        Me.DataGridView7.Size = New System.Drawing.Size(215, 360)
        Me.DataGridView7.TabIndex = 2
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.HeaderText = "No"
        Me.DataGridViewTextBoxColumn26.MaxInputLength = 86400
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        Me.DataGridViewTextBoxColumn26.Width = 50
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn27.MaxInputLength = 86400
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        Me.DataGridViewTextBoxColumn27.Width = 50
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.HeaderText = "Time"
        Me.DataGridViewTextBoxColumn28.MaxInputLength = 86400
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        Me.DataGridViewTextBoxColumn28.Width = 50
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.HeaderText = "Level"
        Me.DataGridViewTextBoxColumn29.MaxInputLength = 86400
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        Me.DataGridViewTextBoxColumn29.Width = 50
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.HeaderText = "Temp"
        Me.DataGridViewTextBoxColumn30.MaxInputLength = 86400
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        Me.DataGridViewTextBoxColumn30.Width = 40
        '
        'TabControl8
        '
        Me.TabControl8.Controls.Add(Me.TabPage15)
        Me.TabControl8.Controls.Add(Me.TabPage16)
        Me.TabControl8.Controls.Add(Me.TabPage27)
        Me.TabControl8.Location = New System.Drawing.Point(496, 480)
        Me.TabControl8.Name = "TabControl8"
        Me.TabControl8.SelectedIndex = 0
        Me.TabControl8.Size = New System.Drawing.Size(227, 398)
        Me.TabControl8.TabIndex = 84
        '
        'TabPage15
        '
        Me.TabPage15.Controls.Add(Me.SLAVE_ADDR8)
        Me.TabPage15.Controls.Add(Me.Label102)
        Me.TabPage15.Controls.Add(Me.GroupBox21)
        Me.TabPage15.Controls.Add(Me.GroupBox22)
        Me.TabPage15.Controls.Add(Me.Label109)
        Me.TabPage15.Controls.Add(Me.Tank_name8)
        Me.TabPage15.Location = New System.Drawing.Point(4, 22)
        Me.TabPage15.Name = "TabPage15"
        Me.TabPage15.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage15.Size = New System.Drawing.Size(219, 372)
        Me.TabPage15.TabIndex = 0
        Me.TabPage15.Text = "Setup"
        Me.TabPage15.UseVisualStyleBackColor = True
        '
        'SLAVE_ADDR8
        '
        Me.SLAVE_ADDR8.Location = New System.Drawing.Point(91, 74)
        Me.SLAVE_ADDR8.MaxLength = 3
        Me.SLAVE_ADDR8.Name = "SLAVE_ADDR8"
        Me.SLAVE_ADDR8.Size = New System.Drawing.Size(39, 20)
        Me.SLAVE_ADDR8.TabIndex = 47
        Me.SLAVE_ADDR8.Text = "8"
        Me.SLAVE_ADDR8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Location = New System.Drawing.Point(73, 58)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(75, 13)
        Me.Label102.TabIndex = 55
        Me.Label102.Text = "Slave Address"
        '
        'GroupBox21
        '
        Me.GroupBox21.Controls.Add(Me.ChB_volume8)
        Me.GroupBox21.Controls.Add(Me.Radius8)
        Me.GroupBox21.Controls.Add(Me.TextBox92)
        Me.GroupBox21.Controls.Add(Me.Label103)
        Me.GroupBox21.Controls.Add(Me.Cube_w8)
        Me.GroupBox21.Controls.Add(Me.RB_cylinder8)
        Me.GroupBox21.Controls.Add(Me.TextBox94)
        Me.GroupBox21.Controls.Add(Me.RB_cube8)
        Me.GroupBox21.Controls.Add(Me.Cube_l8)
        Me.GroupBox21.Controls.Add(Me.TextBox96)
        Me.GroupBox21.Controls.Add(Me.Label104)
        Me.GroupBox21.Controls.Add(Me.Label105)
        Me.GroupBox21.Controls.Add(Me.ShapeContainer16)
        Me.GroupBox21.Location = New System.Drawing.Point(3, 228)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.Size = New System.Drawing.Size(210, 113)
        Me.GroupBox21.TabIndex = 73
        Me.GroupBox21.TabStop = False
        Me.GroupBox21.Text = "Volume Set"
        '
        'ChB_volume8
        '
        Me.ChB_volume8.AutoSize = True
        Me.ChB_volume8.Location = New System.Drawing.Point(67, 0)
        Me.ChB_volume8.Name = "ChB_volume8"
        Me.ChB_volume8.Size = New System.Drawing.Size(15, 14)
        Me.ChB_volume8.TabIndex = 79
        Me.ChB_volume8.UseVisualStyleBackColor = True
        '
        'Radius8
        '
        Me.Radius8.Location = New System.Drawing.Point(135, 82)
        Me.Radius8.MaxLength = 5
        Me.Radius8.Name = "Radius8"
        Me.Radius8.Size = New System.Drawing.Size(39, 20)
        Me.Radius8.TabIndex = 75
        Me.Radius8.Text = "50"
        Me.Radius8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox92
        '
        Me.TextBox92.Enabled = False
        Me.TextBox92.Location = New System.Drawing.Point(175, 82)
        Me.TextBox92.Name = "TextBox92"
        Me.TextBox92.ReadOnly = True
        Me.TextBox92.Size = New System.Drawing.Size(23, 20)
        Me.TextBox92.TabIndex = 77
        Me.TextBox92.Text = "cm"
        Me.TextBox92.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Location = New System.Drawing.Point(86, 85)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(43, 13)
        Me.Label103.TabIndex = 76
        Me.Label103.Text = "Radius:"
        '
        'Cube_w8
        '
        Me.Cube_w8.Location = New System.Drawing.Point(135, 18)
        Me.Cube_w8.MaxLength = 5
        Me.Cube_w8.Name = "Cube_w8"
        Me.Cube_w8.Size = New System.Drawing.Size(39, 20)
        Me.Cube_w8.TabIndex = 69
        Me.Cube_w8.Text = "100"
        Me.Cube_w8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RB_cylinder8
        '
        Me.RB_cylinder8.AutoSize = True
        Me.RB_cylinder8.Location = New System.Drawing.Point(8, 83)
        Me.RB_cylinder8.Name = "RB_cylinder8"
        Me.RB_cylinder8.Size = New System.Drawing.Size(62, 17)
        Me.RB_cylinder8.TabIndex = 1
        Me.RB_cylinder8.TabStop = True
        Me.RB_cylinder8.Text = "Cylinder"
        Me.RB_cylinder8.UseVisualStyleBackColor = True
        '
        'TextBox94
        '
        Me.TextBox94.Enabled = False
        Me.TextBox94.Location = New System.Drawing.Point(175, 18)
        Me.TextBox94.Name = "TextBox94"
        Me.TextBox94.ReadOnly = True
        Me.TextBox94.Size = New System.Drawing.Size(23, 20)
        Me.TextBox94.TabIndex = 73
        Me.TextBox94.Text = "cm"
        Me.TextBox94.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RB_cube8
        '
        Me.RB_cube8.AllowDrop = True
        Me.RB_cube8.AutoSize = True
        Me.RB_cube8.Checked = True
        Me.RB_cube8.Location = New System.Drawing.Point(8, 45)
        Me.RB_cube8.Name = "RB_cube8"
        Me.RB_cube8.Size = New System.Drawing.Size(50, 17)
        Me.RB_cube8.TabIndex = 0
        Me.RB_cube8.TabStop = True
        Me.RB_cube8.Text = "Cube"
        Me.RB_cube8.UseVisualStyleBackColor = True
        '
        'Cube_l8
        '
        Me.Cube_l8.Location = New System.Drawing.Point(135, 44)
        Me.Cube_l8.MaxLength = 5
        Me.Cube_l8.Name = "Cube_l8"
        Me.Cube_l8.Size = New System.Drawing.Size(39, 20)
        Me.Cube_l8.TabIndex = 70
        Me.Cube_l8.Text = "100"
        Me.Cube_l8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox96
        '
        Me.TextBox96.Enabled = False
        Me.TextBox96.Location = New System.Drawing.Point(175, 44)
        Me.TextBox96.Name = "TextBox96"
        Me.TextBox96.ReadOnly = True
        Me.TextBox96.Size = New System.Drawing.Size(23, 20)
        Me.TextBox96.TabIndex = 74
        Me.TextBox96.Text = "cm"
        Me.TextBox96.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.Location = New System.Drawing.Point(86, 47)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(43, 13)
        Me.Label104.TabIndex = 72
        Me.Label104.Text = "Lenght:"
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.Location = New System.Drawing.Point(94, 21)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(35, 13)
        Me.Label105.TabIndex = 71
        Me.Label105.Text = "Wide:"
        '
        'ShapeContainer16
        '
        Me.ShapeContainer16.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer16.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer16.Name = "ShapeContainer16"
        Me.ShapeContainer16.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape22})
        Me.ShapeContainer16.Size = New System.Drawing.Size(204, 94)
        Me.ShapeContainer16.TabIndex = 78
        Me.ShapeContainer16.TabStop = False
        '
        'LineShape22
        '
        Me.LineShape22.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.LineShape22.BorderStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.LineShape22.Name = "LineShape2"
        Me.LineShape22.X1 = 5
        Me.LineShape22.X2 = 210
        Me.LineShape22.Y1 = 56
        Me.LineShape22.Y2 = 56
        '
        'GroupBox22
        '
        Me.GroupBox22.Controls.Add(Me.Res_Empty8)
        Me.GroupBox22.Controls.Add(Me.Label106)
        Me.GroupBox22.Controls.Add(Me.Label107)
        Me.GroupBox22.Controls.Add(Me.RES8)
        Me.GroupBox22.Controls.Add(Me.FULL8)
        Me.GroupBox22.Controls.Add(Me.EMPTY8)
        Me.GroupBox22.Controls.Add(Me.Label108)
        Me.GroupBox22.Controls.Add(Me.Res_Full8)
        Me.GroupBox22.Location = New System.Drawing.Point(3, 117)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.Size = New System.Drawing.Size(210, 90)
        Me.GroupBox22.TabIndex = 71
        Me.GroupBox22.TabStop = False
        Me.GroupBox22.Text = "Level Set"
        '
        'Res_Empty8
        '
        Me.Res_Empty8.Enabled = False
        Me.Res_Empty8.Location = New System.Drawing.Point(176, 24)
        Me.Res_Empty8.Name = "Res_Empty8"
        Me.Res_Empty8.ReadOnly = True
        Me.Res_Empty8.Size = New System.Drawing.Size(23, 20)
        Me.Res_Empty8.TabIndex = 65
        Me.Res_Empty8.Text = "cm"
        Me.Res_Empty8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.Location = New System.Drawing.Point(87, 53)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(41, 13)
        Me.Label106.TabIndex = 57
        Me.Label106.Text = "(Full) F:"
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.Location = New System.Drawing.Point(8, 25)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(57, 13)
        Me.Label107.TabIndex = 44
        Me.Label107.Text = "Resolution"
        '
        'RES8
        '
        Me.RES8.FormattingEnabled = True
        Me.RES8.Items.AddRange(New Object() {"cm", "mm"})
        Me.RES8.Location = New System.Drawing.Point(12, 42)
        Me.RES8.Name = "RES8"
        Me.RES8.Size = New System.Drawing.Size(47, 21)
        Me.RES8.TabIndex = 41
        Me.RES8.Text = "cm"
        '
        'FULL8
        '
        Me.FULL8.Location = New System.Drawing.Point(137, 50)
        Me.FULL8.MaxLength = 5
        Me.FULL8.Name = "FULL8"
        Me.FULL8.Size = New System.Drawing.Size(39, 20)
        Me.FULL8.TabIndex = 49
        Me.FULL8.Text = "1150"
        Me.FULL8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'EMPTY8
        '
        Me.EMPTY8.Location = New System.Drawing.Point(137, 24)
        Me.EMPTY8.MaxLength = 5
        Me.EMPTY8.Name = "EMPTY8"
        Me.EMPTY8.Size = New System.Drawing.Size(38, 20)
        Me.EMPTY8.TabIndex = 48
        Me.EMPTY8.Text = "1200"
        Me.EMPTY8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.Location = New System.Drawing.Point(73, 27)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(55, 13)
        Me.Label108.TabIndex = 56
        Me.Label108.Text = "(Empty) E:"
        '
        'Res_Full8
        '
        Me.Res_Full8.Enabled = False
        Me.Res_Full8.Location = New System.Drawing.Point(177, 50)
        Me.Res_Full8.Name = "Res_Full8"
        Me.Res_Full8.ReadOnly = True
        Me.Res_Full8.Size = New System.Drawing.Size(23, 20)
        Me.Res_Full8.TabIndex = 66
        Me.Res_Full8.Text = "cm"
        Me.Res_Full8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.Location = New System.Drawing.Point(80, 8)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(63, 13)
        Me.Label109.TabIndex = 70
        Me.Label109.Text = "Tank Name"
        '
        'Tank_name8
        '
        Me.Tank_name8.Location = New System.Drawing.Point(43, 24)
        Me.Tank_name8.MaxLength = 20
        Me.Tank_name8.Name = "Tank_name8"
        Me.Tank_name8.Size = New System.Drawing.Size(131, 20)
        Me.Tank_name8.TabIndex = 69
        Me.Tank_name8.Text = "Tank 8"
        Me.Tank_name8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TabPage16
        '
        Me.TabPage16.Controls.Add(Me.GB_tank8)
        Me.TabPage16.Location = New System.Drawing.Point(4, 22)
        Me.TabPage16.Name = "TabPage16"
        Me.TabPage16.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage16.Size = New System.Drawing.Size(219, 372)
        Me.TabPage16.TabIndex = 1
        Me.TabPage16.Text = "Monitoring"
        Me.TabPage16.UseVisualStyleBackColor = True
        '
        'GB_tank8
        '
        Me.GB_tank8.Controls.Add(Me.Label110)
        Me.GB_tank8.Controls.Add(Me.L_analog8)
        Me.GB_tank8.Controls.Add(Me.L_temp8)
        Me.GB_tank8.Controls.Add(Me.TextBox102)
        Me.GB_tank8.Controls.Add(Me.Res_tank_level8)
        Me.GB_tank8.Controls.Add(Me.Tank_volume8)
        Me.GB_tank8.Controls.Add(Me.E_monitor8)
        Me.GB_tank8.Controls.Add(Me.F_monitor8)
        Me.GB_tank8.Controls.Add(Me.darsadm8)
        Me.GB_tank8.Controls.Add(Me.Tank_level8)
        Me.GB_tank8.Controls.Add(Me.Label116)
        Me.GB_tank8.Controls.Add(Me.ShapeContainer17)
        Me.GB_tank8.Controls.Add(Me.PictureBox8)
        Me.GB_tank8.Location = New System.Drawing.Point(3, 6)
        Me.GB_tank8.Name = "GB_tank8"
        Me.GB_tank8.Size = New System.Drawing.Size(211, 363)
        Me.GB_tank8.TabIndex = 6
        Me.GB_tank8.TabStop = False
        Me.GB_tank8.Text = "Tank 8"
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.Location = New System.Drawing.Point(105, 338)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(13, 13)
        Me.Label110.TabIndex = 78
        Me.Label110.Text = "="
        '
        'L_analog8
        '
        Me.L_analog8.AutoSize = True
        Me.L_analog8.Location = New System.Drawing.Point(32, 254)
        Me.L_analog8.Name = "L_analog8"
        Me.L_analog8.Size = New System.Drawing.Size(52, 13)
        Me.L_analog8.TabIndex = 77
        Me.L_analog8.Text = "00.00 mA"
        '
        'L_temp8
        '
        Me.L_temp8.AutoSize = True
        Me.L_temp8.Location = New System.Drawing.Point(34, 56)
        Me.L_temp8.Name = "L_temp8"
        Me.L_temp8.Size = New System.Drawing.Size(33, 13)
        Me.L_temp8.TabIndex = 76
        Me.L_temp8.Text = "00 °C"
        '
        'TextBox102
        '
        Me.TextBox102.Enabled = False
        Me.TextBox102.Location = New System.Drawing.Point(182, 335)
        Me.TextBox102.Name = "TextBox102"
        Me.TextBox102.ReadOnly = True
        Me.TextBox102.Size = New System.Drawing.Size(23, 20)
        Me.TextBox102.TabIndex = 73
        Me.TextBox102.Text = "m3"
        Me.TextBox102.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Res_tank_level8
        '
        Me.Res_tank_level8.Enabled = False
        Me.Res_tank_level8.Location = New System.Drawing.Point(80, 335)
        Me.Res_tank_level8.Name = "Res_tank_level8"
        Me.Res_tank_level8.ReadOnly = True
        Me.Res_tank_level8.Size = New System.Drawing.Size(23, 20)
        Me.Res_tank_level8.TabIndex = 72
        Me.Res_tank_level8.Text = "cm"
        Me.Res_tank_level8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tank_volume8
        '
        Me.Tank_volume8.BackColor = System.Drawing.SystemColors.Control
        Me.Tank_volume8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Tank_volume8.Enabled = False
        Me.Tank_volume8.Location = New System.Drawing.Point(120, 335)
        Me.Tank_volume8.Name = "Tank_volume8"
        Me.Tank_volume8.ReadOnly = True
        Me.Tank_volume8.Size = New System.Drawing.Size(63, 20)
        Me.Tank_volume8.TabIndex = 69
        Me.Tank_volume8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'E_monitor8
        '
        Me.E_monitor8.AutoSize = True
        Me.E_monitor8.Location = New System.Drawing.Point(25, 155)
        Me.E_monitor8.Name = "E_monitor8"
        Me.E_monitor8.Size = New System.Drawing.Size(61, 13)
        Me.E_monitor8.TabIndex = 46
        Me.E_monitor8.Text = "E=0000 cm"
        '
        'F_monitor8
        '
        Me.F_monitor8.AutoSize = True
        Me.F_monitor8.Location = New System.Drawing.Point(138, 99)
        Me.F_monitor8.Name = "F_monitor8"
        Me.F_monitor8.Size = New System.Drawing.Size(60, 13)
        Me.F_monitor8.TabIndex = 45
        Me.F_monitor8.Text = "F=0000 cm"
        '
        'darsadm8
        '
        Me.darsadm8.AutoSize = True
        Me.darsadm8.Location = New System.Drawing.Point(97, 238)
        Me.darsadm8.Name = "darsadm8"
        Me.darsadm8.Size = New System.Drawing.Size(21, 13)
        Me.darsadm8.TabIndex = 44
        Me.darsadm8.Text = "0%"
        '
        'Tank_level8
        '
        Me.Tank_level8.BackColor = System.Drawing.SystemColors.Control
        Me.Tank_level8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Tank_level8.Enabled = False
        Me.Tank_level8.Location = New System.Drawing.Point(43, 335)
        Me.Tank_level8.Name = "Tank_level8"
        Me.Tank_level8.ReadOnly = True
        Me.Tank_level8.Size = New System.Drawing.Size(38, 20)
        Me.Tank_level8.TabIndex = 38
        Me.Tank_level8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.Location = New System.Drawing.Point(4, 338)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(36, 13)
        Me.Label116.TabIndex = 35
        Me.Label116.Text = "Level:"
        '
        'ShapeContainer17
        '
        Me.ShapeContainer17.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer17.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer17.Name = "ShapeContainer17"
        Me.ShapeContainer17.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape23, Me.LineShape24, Me.RectangleShape23, Me.RectangleShape24, Me.RectangleShape25})
        Me.ShapeContainer17.Size = New System.Drawing.Size(205, 344)
        Me.ShapeContainer17.TabIndex = 43
        Me.ShapeContainer17.TabStop = False
        '
        'LineShape23
        '
        Me.LineShape23.BorderStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.LineShape23.BorderWidth = 2
        Me.LineShape23.Name = "LineShape3"
        Me.LineShape23.X1 = 60
        Me.LineShape23.X2 = 83
        Me.LineShape23.Y1 = 154
        Me.LineShape23.Y2 = 250
        '
        'LineShape24
        '
        Me.LineShape24.BorderStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.LineShape24.BorderWidth = 2
        Me.LineShape24.Name = "LineShape1"
        Me.LineShape24.X1 = 83
        Me.LineShape24.X2 = 60
        Me.LineShape24.Y1 = 40
        Me.LineShape24.Y2 = 136
        '
        'RectangleShape23
        '
        Me.RectangleShape23.FillColor = System.Drawing.SystemColors.ControlLightLight
        Me.RectangleShape23.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RectangleShape23.Location = New System.Drawing.Point(83, 39)
        Me.RectangleShape23.Name = "RectangleShape3"
        Me.RectangleShape23.Size = New System.Drawing.Size(50, 56)
        '
        'RectangleShape24
        '
        Me.RectangleShape24.FillColor = System.Drawing.SystemColors.ControlLightLight
        Me.RectangleShape24.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RectangleShape24.Location = New System.Drawing.Point(83, 39)
        Me.RectangleShape24.Name = "RectangleShape2"
        Me.RectangleShape24.Size = New System.Drawing.Size(50, 213)
        '
        'RectangleShape25
        '
        Me.RectangleShape25.FillColor = System.Drawing.SystemColors.Highlight
        Me.RectangleShape25.FillGradientColor = System.Drawing.Color.LightSkyBlue
        Me.RectangleShape25.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RectangleShape25.Location = New System.Drawing.Point(83, 39)
        Me.RectangleShape25.Name = "RectangleShape1"
        Me.RectangleShape25.Size = New System.Drawing.Size(50, 212)
        '
        'PictureBox8
        '
        Me.PictureBox8.Image = CType(resources.GetObject("PictureBox8.Image"), System.Drawing.Image)
        Me.PictureBox8.Location = New System.Drawing.Point(18, 19)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(182, 322)
        Me.PictureBox8.TabIndex = 42
        Me.PictureBox8.TabStop = False
        '
        'TabPage27
        '
        Me.TabPage27.Controls.Add(Me.DataGridView8)
        Me.TabPage27.Location = New System.Drawing.Point(4, 22)
        Me.TabPage27.Name = "TabPage27"
        Me.TabPage27.Size = New System.Drawing.Size(219, 372)
        Me.TabPage27.TabIndex = 2
        Me.TabPage27.Text = "Status"
        Me.TabPage27.UseVisualStyleBackColor = True
        '
        'DataGridView8
        '
        Me.DataGridView8.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView8.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn31, Me.DataGridViewTextBoxColumn32, Me.DataGridViewTextBoxColumn33, Me.DataGridViewTextBoxColumn34, Me.DataGridViewTextBoxColumn35})
        Me.DataGridView8.Location = New System.Drawing.Point(1, 8)
        Me.DataGridView8.Name = "DataGridView8"
        Me.DataGridView8.RowHeadersVisible = False
        Me.DataGridView8.Size = New System.Drawing.Size(215, 360)
        Me.DataGridView8.TabIndex = 2
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.HeaderText = "No"
        Me.DataGridViewTextBoxColumn31.MaxInputLength = 86400
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        Me.DataGridViewTextBoxColumn31.Width = 50
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn32.MaxInputLength = 86400
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        Me.DataGridViewTextBoxColumn32.Width = 50
        '
        'DataGridViewTextBoxColumn33
        '
        Me.DataGridViewTextBoxColumn33.HeaderText = "Time"
        Me.DataGridViewTextBoxColumn33.MaxInputLength = 86400
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        Me.DataGridViewTextBoxColumn33.Width = 50
        '
        'DataGridViewTextBoxColumn34
        '
        Me.DataGridViewTextBoxColumn34.HeaderText = "Level"
        Me.DataGridViewTextBoxColumn34.MaxInputLength = 86400
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        Me.DataGridViewTextBoxColumn34.Width = 50
        '
        'DataGridViewTextBoxColumn35
        '
        Me.DataGridViewTextBoxColumn35.HeaderText = "Temp"
        Me.DataGridViewTextBoxColumn35.MaxInputLength = 86400
        Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        Me.DataGridViewTextBoxColumn35.Width = 40
        '
        'TabControl9
        '
        Me.TabControl9.Controls.Add(Me.TabPage17)
        Me.TabControl9.Controls.Add(Me.TabPage18)
        Me.TabControl9.Controls.Add(Me.TabPage28)
        Me.TabControl9.Location = New System.Drawing.Point(738, 480)
        Me.TabControl9.Name = "TabControl9"
        Me.TabControl9.SelectedIndex = 0
        Me.TabControl9.Size = New System.Drawing.Size(227, 398)
        Me.TabControl9.TabIndex = 85
        '
        'TabPage17
        '
        Me.TabPage17.Controls.Add(Me.SLAVE_ADDR9)
        Me.TabPage17.Controls.Add(Me.Label117)
        Me.TabPage17.Controls.Add(Me.GroupBox24)
        Me.TabPage17.Controls.Add(Me.GroupBox25)
        Me.TabPage17.Controls.Add(Me.Label124)
        Me.TabPage17.Controls.Add(Me.Tank_name9)
        Me.TabPage17.Location = New System.Drawing.Point(4, 22)
        Me.TabPage17.Name = "TabPage17"
        Me.TabPage17.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage17.Size = New System.Drawing.Size(219, 372)
        Me.TabPage17.TabIndex = 0
        Me.TabPage17.Text = "Setup"
        Me.TabPage17.UseVisualStyleBackColor = True
        '
        'SLAVE_ADDR9
        '
        Me.SLAVE_ADDR9.Location = New System.Drawing.Point(91, 74)
        Me.SLAVE_ADDR9.MaxLength = 3
        Me.SLAVE_ADDR9.Name = "SLAVE_ADDR9"
        Me.SLAVE_ADDR9.Size = New System.Drawing.Size(39, 20)
        Me.SLAVE_ADDR9.TabIndex = 47
        Me.SLAVE_ADDR9.Text = "9"
        Me.SLAVE_ADDR9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.Location = New System.Drawing.Point(73, 58)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(75, 13)
        Me.Label117.TabIndex = 55
        Me.Label117.Text = "Slave Address"
        '
        'GroupBox24
        '
        Me.GroupBox24.Controls.Add(Me.ChB_volume9)
        Me.GroupBox24.Controls.Add(Me.Radius9)
        Me.GroupBox24.Controls.Add(Me.TextBox108)
        Me.GroupBox24.Controls.Add(Me.Label118)
        Me.GroupBox24.Controls.Add(Me.Cube_w9)
        Me.GroupBox24.Controls.Add(Me.RB_cylinder9)
        Me.GroupBox24.Controls.Add(Me.TextBox110)
        Me.GroupBox24.Controls.Add(Me.RB_cube9)
        Me.GroupBox24.Controls.Add(Me.Cube_l9)
        Me.GroupBox24.Controls.Add(Me.TextBox112)
        Me.GroupBox24.Controls.Add(Me.Label119)
        Me.GroupBox24.Controls.Add(Me.Label120)
        Me.GroupBox24.Controls.Add(Me.ShapeContainer18)
        Me.GroupBox24.Location = New System.Drawing.Point(3, 228)
        Me.GroupBox24.Name = "GroupBox24"
        Me.GroupBox24.Size = New System.Drawing.Size(210, 113)
        Me.GroupBox24.TabIndex = 73
        Me.GroupBox24.TabStop = False
        Me.GroupBox24.Text = "Volume Set"
        '
        'ChB_volume9
        '
        Me.ChB_volume9.AutoSize = True
        Me.ChB_volume9.Location = New System.Drawing.Point(67, 0)
        Me.ChB_volume9.Name = "ChB_volume9"
        Me.ChB_volume9.Size = New System.Drawing.Size(15, 14)
        Me.ChB_volume9.TabIndex = 79
        Me.ChB_volume9.UseVisualStyleBackColor = True
        '
        'Radius9
        '
        Me.Radius9.Location = New System.Drawing.Point(135, 82)
        Me.Radius9.MaxLength = 5
        Me.Radius9.Name = "Radius9"
        Me.Radius9.Size = New System.Drawing.Size(39, 20)
        Me.Radius9.TabIndex = 75
        Me.Radius9.Text = "50"
        Me.Radius9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox108
        '
        Me.TextBox108.Enabled = False
        Me.TextBox108.Location = New System.Drawing.Point(175, 82)
        Me.TextBox108.Name = "TextBox108"
        Me.TextBox108.ReadOnly = True
        Me.TextBox108.Size = New System.Drawing.Size(23, 20)
        Me.TextBox108.TabIndex = 77
        Me.TextBox108.Text = "cm"
        Me.TextBox108.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label118
        '
        Me.Label118.AutoSize = True
        Me.Label118.Location = New System.Drawing.Point(86, 85)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(43, 13)
        Me.Label118.TabIndex = 76
        Me.Label118.Text = "Radius:"
        '
        'Cube_w9
        '
        Me.Cube_w9.Location = New System.Drawing.Point(135, 18)
        Me.Cube_w9.MaxLength = 5
        Me.Cube_w9.Name = "Cube_w9"
        Me.Cube_w9.Size = New System.Drawing.Size(39, 20)
        Me.Cube_w9.TabIndex = 69
        Me.Cube_w9.Text = "100"
        Me.Cube_w9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RB_cylinder9
        '
        Me.RB_cylinder9.AutoSize = True
        Me.RB_cylinder9.Location = New System.Drawing.Point(8, 83)
        Me.RB_cylinder9.Name = "RB_cylinder9"
        Me.RB_cylinder9.Size = New System.Drawing.Size(62, 17)
        Me.RB_cylinder9.TabIndex = 1
        Me.RB_cylinder9.TabStop = True
        Me.RB_cylinder9.Text = "Cylinder"
        Me.RB_cylinder9.UseVisualStyleBackColor = True
        '
        'TextBox110
        '
        Me.TextBox110.Enabled = False
        Me.TextBox110.Location = New System.Drawing.Point(175, 18)
        Me.TextBox110.Name = "TextBox110"
        Me.TextBox110.ReadOnly = True
        Me.TextBox110.Size = New System.Drawing.Size(23, 20)
        Me.TextBox110.TabIndex = 73
        Me.TextBox110.Text = "cm"
        Me.TextBox110.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RB_cube9
        '
        Me.RB_cube9.AllowDrop = True
        Me.RB_cube9.AutoSize = True
        Me.RB_cube9.Checked = True
        Me.RB_cube9.Location = New System.Drawing.Point(8, 45)
        Me.RB_cube9.Name = "RB_cube9"
        Me.RB_cube9.Size = New System.Drawing.Size(50, 17)
        Me.RB_cube9.TabIndex = 0
        Me.RB_cube9.TabStop = True
        Me.RB_cube9.Text = "Cube"
        Me.RB_cube9.UseVisualStyleBackColor = True
        '
        'Cube_l9
        '
        Me.Cube_l9.Location = New System.Drawing.Point(135, 44)
        Me.Cube_l9.MaxLength = 5
        Me.Cube_l9.Name = "Cube_l9"
        Me.Cube_l9.Size = New System.Drawing.Size(39, 20)
        Me.Cube_l9.TabIndex = 70
        Me.Cube_l9.Text = "100"
        Me.Cube_l9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox112
        '
        Me.TextBox112.Enabled = False
        Me.TextBox112.Location = New System.Drawing.Point(175, 44)
        Me.TextBox112.Name = "TextBox112"
        Me.TextBox112.ReadOnly = True
        Me.TextBox112.Size = New System.Drawing.Size(23, 20)
        Me.TextBox112.TabIndex = 74
        Me.TextBox112.Text = "cm"
        Me.TextBox112.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.Location = New System.Drawing.Point(86, 47)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(43, 13)
        Me.Label119.TabIndex = 72
        Me.Label119.Text = "Lenght:"
        '
        'Label120
        '
        Me.Label120.AutoSize = True
        Me.Label120.Location = New System.Drawing.Point(94, 21)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(35, 13)
        Me.Label120.TabIndex = 71
        Me.Label120.Text = "Wide:"
        '
        'ShapeContainer18
        '
        Me.ShapeContainer18.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer18.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer18.Name = "ShapeContainer18"
        Me.ShapeContainer18.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape25})
        Me.ShapeContainer18.Size = New System.Drawing.Size(204, 94)
    End Sub

End Class
