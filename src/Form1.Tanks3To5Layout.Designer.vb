Imports System.IO.Ports
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Windows.Forms.DataVisualization
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeTanks3To5Layout()

        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        '
        'EMPTY3
        '
        Me.EMPTY3.Text = "1200"
        Me.EMPTY3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(73, 27)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(55, 13)
        Me.Label32.TabIndex = 56
        Me.Label32.Text = "(Empty) E:"
        '
        'Res_Full3
        '
        Me.Res_Full3.Enabled = False
        Me.Res_Full3.Location = New System.Drawing.Point(177, 50)
        Me.Res_Full3.Name = "Res_Full3"
        Me.Res_Full3.ReadOnly = True
        Me.Res_Full3.Size = New System.Drawing.Size(23, 20)
        Me.Res_Full3.TabIndex = 66
        Me.Res_Full3.Text = "cm"
        Me.Res_Full3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(80, 8)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(63, 13)
        Me.Label34.TabIndex = 70
        Me.Label34.Text = "Tank Name"
        '
        'Tank_name3
        '
        Me.Tank_name3.Location = New System.Drawing.Point(43, 24)
        Me.Tank_name3.MaxLength = 20
        Me.Tank_name3.Name = "Tank_name3"
        Me.Tank_name3.Size = New System.Drawing.Size(131, 20)
        Me.Tank_name3.TabIndex = 69
        Me.Tank_name3.Text = "Tank 3"
        Me.Tank_name3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.GB_tank3)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(219, 372)
        Me.TabPage6.TabIndex = 1
        Me.TabPage6.Text = "Monitoring"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'GB_tank3
        '
        Me.GB_tank3.Controls.Add(Me.Label35)
        Me.GB_tank3.Controls.Add(Me.L_analog3)
        Me.GB_tank3.Controls.Add(Me.L_temp3)
        Me.GB_tank3.Controls.Add(Me.TextBox22)
        Me.GB_tank3.Controls.Add(Me.Res_tank_level3)
        Me.GB_tank3.Controls.Add(Me.Tank_volume3)
        Me.GB_tank3.Controls.Add(Me.E_monitor3)
        Me.GB_tank3.Controls.Add(Me.F_monitor3)
        Me.GB_tank3.Controls.Add(Me.darsadm3)
        Me.GB_tank3.Controls.Add(Me.Tank_level3)
        Me.GB_tank3.Controls.Add(Me.Label41)
        Me.GB_tank3.Controls.Add(Me.ShapeContainer7)
        Me.GB_tank3.Controls.Add(Me.PictureBox3)
        Me.GB_tank3.Location = New System.Drawing.Point(3, 6)
        Me.GB_tank3.Name = "GB_tank3"
        Me.GB_tank3.Size = New System.Drawing.Size(211, 363)
        Me.GB_tank3.TabIndex = 6
        Me.GB_tank3.TabStop = False
        Me.GB_tank3.Text = "Tank 3"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(105, 338)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(13, 13)
        Me.Label35.TabIndex = 78
        Me.Label35.Text = "="
        '
        'L_analog3
        '
        Me.L_analog3.AutoSize = True
        Me.L_analog3.Location = New System.Drawing.Point(32, 254)
        Me.L_analog3.Name = "L_analog3"
        Me.L_analog3.Size = New System.Drawing.Size(52, 13)
        Me.L_analog3.TabIndex = 77
        Me.L_analog3.Text = "00.00 mA"
        '
        'L_temp3
        '
        Me.L_temp3.AutoSize = True
        Me.L_temp3.Location = New System.Drawing.Point(34, 56)
        Me.L_temp3.Name = "L_temp3"
        Me.L_temp3.Size = New System.Drawing.Size(33, 13)
        Me.L_temp3.TabIndex = 76
        Me.L_temp3.Text = "00 °C"
        '
        'TextBox22
        '
        Me.TextBox22.Enabled = False
        Me.TextBox22.Location = New System.Drawing.Point(182, 335)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.ReadOnly = True
        Me.TextBox22.Size = New System.Drawing.Size(23, 20)
        Me.TextBox22.TabIndex = 73
        Me.TextBox22.Text = "m3"
        Me.TextBox22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Res_tank_level3
        '
        Me.Res_tank_level3.Enabled = False
        Me.Res_tank_level3.Location = New System.Drawing.Point(80, 335)
        Me.Res_tank_level3.Name = "Res_tank_level3"
        Me.Res_tank_level3.ReadOnly = True
        Me.Res_tank_level3.Size = New System.Drawing.Size(23, 20)
        Me.Res_tank_level3.TabIndex = 72
        Me.Res_tank_level3.Text = "cm"
        Me.Res_tank_level3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tank_volume3
        '
        Me.Tank_volume3.BackColor = System.Drawing.SystemColors.Control
        Me.Tank_volume3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Tank_volume3.Enabled = False
        Me.Tank_volume3.Location = New System.Drawing.Point(120, 335)
        Me.Tank_volume3.Name = "Tank_volume3"
        Me.Tank_volume3.ReadOnly = True
        Me.Tank_volume3.Size = New System.Drawing.Size(63, 20)
        Me.Tank_volume3.TabIndex = 69
        Me.Tank_volume3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'E_monitor3
        '
        Me.E_monitor3.AutoSize = True
        Me.E_monitor3.Location = New System.Drawing.Point(25, 155)
        Me.E_monitor3.Name = "E_monitor3"
        Me.E_monitor3.Size = New System.Drawing.Size(61, 13)
        Me.E_monitor3.TabIndex = 46
        Me.E_monitor3.Text = "E=0000 cm"
        '
        'F_monitor3
        '
        Me.F_monitor3.AutoSize = True
        Me.F_monitor3.Location = New System.Drawing.Point(138, 99)
        Me.F_monitor3.Name = "F_monitor3"
        Me.F_monitor3.Size = New System.Drawing.Size(60, 13)
        Me.F_monitor3.TabIndex = 45
        Me.F_monitor3.Text = "F=0000 cm"
        '
        'darsadm3
        '
        Me.darsadm3.AutoSize = True
        Me.darsadm3.Location = New System.Drawing.Point(97, 238)
        Me.darsadm3.Name = "darsadm3"
        Me.darsadm3.Size = New System.Drawing.Size(21, 13)
        Me.darsadm3.TabIndex = 44
        Me.darsadm3.Text = "0%"
        '
        'Tank_level3
        '
        Me.Tank_level3.BackColor = System.Drawing.SystemColors.Control
        Me.Tank_level3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Tank_level3.Enabled = False
        Me.Tank_level3.Location = New System.Drawing.Point(43, 335)
        Me.Tank_level3.Name = "Tank_level3"
        Me.Tank_level3.ReadOnly = True
        Me.Tank_level3.Size = New System.Drawing.Size(38, 20)
        Me.Tank_level3.TabIndex = 38
        Me.Tank_level3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(4, 338)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(36, 13)
        Me.Label41.TabIndex = 35
        Me.Label41.Text = "Level:"
        '
        'ShapeContainer7
        '
        Me.ShapeContainer7.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer7.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer7.Name = "ShapeContainer7"
        Me.ShapeContainer7.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape8, Me.LineShape9, Me.RectangleShape8, Me.RectangleShape9, Me.RectangleShape10})
        Me.ShapeContainer7.Size = New System.Drawing.Size(205, 344)
        Me.ShapeContainer7.TabIndex = 43
        Me.ShapeContainer7.TabStop = False
        '
        'LineShape8
        '
        Me.LineShape8.BorderStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.LineShape8.BorderWidth = 2
        Me.LineShape8.Name = "LineShape3"
        Me.LineShape8.X1 = 60
        Me.LineShape8.X2 = 83
        Me.LineShape8.Y1 = 154
        Me.LineShape8.Y2 = 250
        '
        'LineShape9
        '
        Me.LineShape9.BorderStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.LineShape9.BorderWidth = 2
        Me.LineShape9.Name = "LineShape1"
        Me.LineShape9.X1 = 83
        Me.LineShape9.X2 = 60
        Me.LineShape9.Y1 = 40
        Me.LineShape9.Y2 = 136
        '
        'RectangleShape8
        '
        Me.RectangleShape8.FillColor = System.Drawing.SystemColors.ControlLightLight
        Me.RectangleShape8.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RectangleShape8.Location = New System.Drawing.Point(83, 39)
        Me.RectangleShape8.Name = "RectangleShape3"
        Me.RectangleShape8.Size = New System.Drawing.Size(50, 56)
        '
        'RectangleShape9
        '
        Me.RectangleShape9.FillColor = System.Drawing.SystemColors.ControlLightLight
        Me.RectangleShape9.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RectangleShape9.Location = New System.Drawing.Point(83, 39)
        Me.RectangleShape9.Name = "RectangleShape2"
        Me.RectangleShape9.Size = New System.Drawing.Size(50, 213)
        '
        'RectangleShape10
        '
        Me.RectangleShape10.FillColor = System.Drawing.SystemColors.Highlight
        Me.RectangleShape10.FillGradientColor = System.Drawing.Color.LightSkyBlue
        Me.RectangleShape10.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RectangleShape10.Location = New System.Drawing.Point(83, 39)
        Me.RectangleShape10.Name = "RectangleShape1"
        Me.RectangleShape10.Size = New System.Drawing.Size(50, 212)
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(18, 19)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(182, 322)
        Me.PictureBox3.TabIndex = 42
        Me.PictureBox3.TabStop = False
        '
        'TabPage22
        '
        Me.TabPage22.Controls.Add(Me.DataGridView3)
        Me.TabPage22.Location = New System.Drawing.Point(4, 22)
        Me.TabPage22.Name = "TabPage22"
        Me.TabPage22.Size = New System.Drawing.Size(219, 372)
        Me.TabPage22.TabIndex = 2
        Me.TabPage22.Text = "Status"
        Me.TabPage22.UseVisualStyleBackColor = True
        '
        'DataGridView3
        '
        Me.DataGridView3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView3.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10})
        Me.DataGridView3.Location = New System.Drawing.Point(1, 8)
        Me.DataGridView3.Name = "DataGridView3"
        Me.DataGridView3.RowHeadersVisible = False
        Me.DataGridView3.Size = New System.Drawing.Size(215, 360)
        Me.DataGridView3.TabIndex = 2
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.HeaderText = "No"
        Me.DataGridViewTextBoxColumn6.MaxInputLength = 86400
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.Width = 50
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn7.MaxInputLength = 86400
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.Width = 50
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.HeaderText = "Time"
        Me.DataGridViewTextBoxColumn8.MaxInputLength = 86400
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.Width = 50
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.HeaderText = "Level"
        Me.DataGridViewTextBoxColumn9.MaxInputLength = 86400
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.Width = 50
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.HeaderText = "Temp"
        Me.DataGridViewTextBoxColumn10.MaxInputLength = 86400
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.Width = 40
        '
        'TabControl4
        '
        Me.TabControl4.Controls.Add(Me.TabPage7)
        Me.TabControl4.Controls.Add(Me.TabPage8)
        Me.TabControl4.Controls.Add(Me.TabPage23)
        Me.TabControl4.Location = New System.Drawing.Point(738, 60)
        Me.TabControl4.Name = "TabControl4"
        Me.TabControl4.SelectedIndex = 0
        Me.TabControl4.Size = New System.Drawing.Size(227, 398)
        Me.TabControl4.TabIndex = 79
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.SLAVE_ADDR4)
        Me.TabPage7.Controls.Add(Me.Label42)
        Me.TabPage7.Controls.Add(Me.GroupBox11)
        Me.TabPage7.Controls.Add(Me.GroupBox12)
        Me.TabPage7.Controls.Add(Me.Label49)
        Me.TabPage7.Controls.Add(Me.Tank_name4)
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.Size = New System.Drawing.Size(219, 372)
        Me.TabPage7.TabIndex = 0
        Me.TabPage7.Text = "Setup"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'SLAVE_ADDR4
        '
        Me.SLAVE_ADDR4.Location = New System.Drawing.Point(91, 74)
        Me.SLAVE_ADDR4.MaxLength = 3
        Me.SLAVE_ADDR4.Name = "SLAVE_ADDR4"
        Me.SLAVE_ADDR4.Size = New System.Drawing.Size(39, 20)
        Me.SLAVE_ADDR4.TabIndex = 47
        Me.SLAVE_ADDR4.Text = "4"
        Me.SLAVE_ADDR4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(73, 58)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(75, 13)
        Me.Label42.TabIndex = 55
        Me.Label42.Text = "Slave Address"
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.ChB_volume4)
        Me.GroupBox11.Controls.Add(Me.Radius4)
        Me.GroupBox11.Controls.Add(Me.TextBox28)
        Me.GroupBox11.Controls.Add(Me.Label43)
        Me.GroupBox11.Controls.Add(Me.Cube_w4)
        Me.GroupBox11.Controls.Add(Me.RB_cylinder4)
        Me.GroupBox11.Controls.Add(Me.TextBox30)
        Me.GroupBox11.Controls.Add(Me.RB_cube4)
        Me.GroupBox11.Controls.Add(Me.Cube_l4)
        Me.GroupBox11.Controls.Add(Me.TextBox32)
        Me.GroupBox11.Controls.Add(Me.Label44)
        Me.GroupBox11.Controls.Add(Me.Label45)
        Me.GroupBox11.Controls.Add(Me.ShapeContainer8)
        Me.GroupBox11.Location = New System.Drawing.Point(3, 228)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(210, 113)
        Me.GroupBox11.TabIndex = 73
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Volume Set"
        '
        'ChB_volume4
        '
        Me.ChB_volume4.AutoSize = True
        Me.ChB_volume4.Location = New System.Drawing.Point(67, 0)
        Me.ChB_volume4.Name = "ChB_volume4"
        Me.ChB_volume4.Size = New System.Drawing.Size(15, 14)
        Me.ChB_volume4.TabIndex = 79
        Me.ChB_volume4.UseVisualStyleBackColor = True
        '
        'Radius4
        '
        Me.Radius4.Location = New System.Drawing.Point(135, 82)
        Me.Radius4.MaxLength = 5
        Me.Radius4.Name = "Radius4"
        Me.Radius4.Size = New System.Drawing.Size(39, 20)
        Me.Radius4.TabIndex = 75
        Me.Radius4.Text = "50"
        Me.Radius4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox28
        '
        Me.TextBox28.Enabled = False
        Me.TextBox28.Location = New System.Drawing.Point(175, 82)
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.ReadOnly = True
        Me.TextBox28.Size = New System.Drawing.Size(23, 20)
        Me.TextBox28.TabIndex = 77
        Me.TextBox28.Text = "cm"
        Me.TextBox28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(86, 85)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(43, 13)
        Me.Label43.TabIndex = 76
        Me.Label43.Text = "Radius:"
        '
        'Cube_w4
        '
        Me.Cube_w4.Location = New System.Drawing.Point(135, 18)
        Me.Cube_w4.MaxLength = 5
        Me.Cube_w4.Name = "Cube_w4"
        Me.Cube_w4.Size = New System.Drawing.Size(39, 20)
        Me.Cube_w4.TabIndex = 69
        Me.Cube_w4.Text = "100"
        Me.Cube_w4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RB_cylinder4
        '
        Me.RB_cylinder4.AutoSize = True
        Me.RB_cylinder4.Location = New System.Drawing.Point(8, 83)
        Me.RB_cylinder4.Name = "RB_cylinder4"
        Me.RB_cylinder4.Size = New System.Drawing.Size(62, 17)
        Me.RB_cylinder4.TabIndex = 1
        Me.RB_cylinder4.TabStop = True
        Me.RB_cylinder4.Text = "Cylinder"
        Me.RB_cylinder4.UseVisualStyleBackColor = True
        '
        'TextBox30
        '
        Me.TextBox30.Enabled = False
        Me.TextBox30.Location = New System.Drawing.Point(175, 18)
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.ReadOnly = True
        Me.TextBox30.Size = New System.Drawing.Size(23, 20)
        Me.TextBox30.TabIndex = 73
        Me.TextBox30.Text = "cm"
        Me.TextBox30.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RB_cube4
        '
        Me.RB_cube4.AllowDrop = True
        Me.RB_cube4.AutoSize = True
        Me.RB_cube4.Checked = True
        Me.RB_cube4.Location = New System.Drawing.Point(8, 45)
        Me.RB_cube4.Name = "RB_cube4"
        Me.RB_cube4.Size = New System.Drawing.Size(50, 17)
        Me.RB_cube4.TabIndex = 0
        Me.RB_cube4.TabStop = True
        Me.RB_cube4.Text = "Cube"
        Me.RB_cube4.UseVisualStyleBackColor = True
        '
        'Cube_l4
        '
        Me.Cube_l4.Location = New System.Drawing.Point(135, 44)
        Me.Cube_l4.MaxLength = 5
        Me.Cube_l4.Name = "Cube_l4"
        Me.Cube_l4.Size = New System.Drawing.Size(39, 20)
        Me.Cube_l4.TabIndex = 70
        Me.Cube_l4.Text = "100"
        Me.Cube_l4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox32
        '
        Me.TextBox32.Enabled = False
        Me.TextBox32.Location = New System.Drawing.Point(175, 44)
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.ReadOnly = True
        Me.TextBox32.Size = New System.Drawing.Size(23, 20)
        Me.TextBox32.TabIndex = 74
        Me.TextBox32.Text = "cm"
        Me.TextBox32.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(86, 47)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(43, 13)
        Me.Label44.TabIndex = 72
        Me.Label44.Text = "Lenght:"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(94, 21)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(35, 13)
        Me.Label45.TabIndex = 71
        Me.Label45.Text = "Wide:"
        '
        'ShapeContainer8
        '
        Me.ShapeContainer8.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer8.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer8.Name = "ShapeContainer8"
        Me.ShapeContainer8.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape10})
        Me.ShapeContainer8.Size = New System.Drawing.Size(204, 94)
        Me.ShapeContainer8.TabIndex = 78
        Me.ShapeContainer8.TabStop = False
        '
        'LineShape10
        '
        Me.LineShape10.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.LineShape10.BorderStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.LineShape10.Name = "LineShape2"
        Me.LineShape10.X1 = 5
        Me.LineShape10.X2 = 210
        Me.LineShape10.Y1 = 56
        Me.LineShape10.Y2 = 56
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.Res_Empty4)
        Me.GroupBox12.Controls.Add(Me.Label46)
        Me.GroupBox12.Controls.Add(Me.Label47)
        Me.GroupBox12.Controls.Add(Me.RES4)
        Me.GroupBox12.Controls.Add(Me.FULL4)
        Me.GroupBox12.Controls.Add(Me.EMPTY4)
        Me.GroupBox12.Controls.Add(Me.Label48)
        Me.GroupBox12.Controls.Add(Me.Res_Full4)
        Me.GroupBox12.Location = New System.Drawing.Point(3, 117)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(210, 90)
        Me.GroupBox12.TabIndex = 71
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "Level Set"
        '
        'Res_Empty4
        '
        Me.Res_Empty4.Enabled = False
        Me.Res_Empty4.Location = New System.Drawing.Point(176, 24)
        Me.Res_Empty4.Name = "Res_Empty4"
        Me.Res_Empty4.ReadOnly = True
        Me.Res_Empty4.Size = New System.Drawing.Size(23, 20)
        Me.Res_Empty4.TabIndex = 65
        Me.Res_Empty4.Text = "cm"
        Me.Res_Empty4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(87, 53)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(41, 13)
        Me.Label46.TabIndex = 57
        Me.Label46.Text = "(Full) F:"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(8, 25)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(57, 13)
        Me.Label47.TabIndex = 44
        Me.Label47.Text = "Resolution"
        '
        'RES4
        '
        Me.RES4.FormattingEnabled = True
        Me.RES4.Items.AddRange(New Object() {"cm", "mm"})
        Me.RES4.Location = New System.Drawing.Point(12, 42)
        Me.RES4.Name = "RES4"
        Me.RES4.Size = New System.Drawing.Size(47, 21)
        Me.RES4.TabIndex = 41
        Me.RES4.Text = "cm"
        '
        'FULL4
        '
        Me.FULL4.Location = New System.Drawing.Point(137, 50)
        Me.FULL4.MaxLength = 5
        Me.FULL4.Name = "FULL4"
        Me.FULL4.Size = New System.Drawing.Size(39, 20)
        Me.FULL4.TabIndex = 49
        Me.FULL4.Text = "1150"
        Me.FULL4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'EMPTY4
        '
        Me.EMPTY4.Location = New System.Drawing.Point(137, 24)
        Me.EMPTY4.MaxLength = 5
        Me.EMPTY4.Name = "EMPTY4"
        Me.EMPTY4.Size = New System.Drawing.Size(38, 20)
        Me.EMPTY4.TabIndex = 48
        Me.EMPTY4.Text = "1200"
        Me.EMPTY4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(73, 27)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(55, 13)
        Me.Label48.TabIndex = 56
        Me.Label48.Text = "(Empty) E:"
        '
        'Res_Full4
        '
        Me.Res_Full4.Enabled = False
        Me.Res_Full4.Location = New System.Drawing.Point(177, 50)
        Me.Res_Full4.Name = "Res_Full4"
        Me.Res_Full4.ReadOnly = True
        Me.Res_Full4.Size = New System.Drawing.Size(23, 20)
        Me.Res_Full4.TabIndex = 66
        Me.Res_Full4.Text = "cm"
        Me.Res_Full4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(80, 8)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(63, 13)
        Me.Label49.TabIndex = 70
        Me.Label49.Text = "Tank Name"
        '
        'Tank_name4
        '
        Me.Tank_name4.Location = New System.Drawing.Point(43, 24)
        Me.Tank_name4.MaxLength = 20
        Me.Tank_name4.Name = "Tank_name4"
        Me.Tank_name4.Size = New System.Drawing.Size(131, 20)
        Me.Tank_name4.TabIndex = 69
        Me.Tank_name4.Text = "Tank 4"
        Me.Tank_name4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.GB_tank4)
        Me.TabPage8.Location = New System.Drawing.Point(4, 22)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage8.Size = New System.Drawing.Size(219, 372)
        Me.TabPage8.TabIndex = 1
        Me.TabPage8.Text = "Monitoring"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'GB_tank4
        '
        Me.GB_tank4.Controls.Add(Me.Label50)
        Me.GB_tank4.Controls.Add(Me.L_analog4)
        Me.GB_tank4.Controls.Add(Me.L_temp4)
        Me.GB_tank4.Controls.Add(Me.TextBox38)
        Me.GB_tank4.Controls.Add(Me.Res_tank_level4)
        Me.GB_tank4.Controls.Add(Me.Tank_volume4)
        Me.GB_tank4.Controls.Add(Me.E_monitor4)
        Me.GB_tank4.Controls.Add(Me.F_monitor4)
        Me.GB_tank4.Controls.Add(Me.darsadm4)
        Me.GB_tank4.Controls.Add(Me.Tank_level4)
        Me.GB_tank4.Controls.Add(Me.Label56)
        Me.GB_tank4.Controls.Add(Me.ShapeContainer9)
        Me.GB_tank4.Controls.Add(Me.PictureBox4)
        Me.GB_tank4.Location = New System.Drawing.Point(3, 6)
        Me.GB_tank4.Name = "GB_tank4"
        Me.GB_tank4.Size = New System.Drawing.Size(211, 363)
        Me.GB_tank4.TabIndex = 6
        Me.GB_tank4.TabStop = False
        Me.GB_tank4.Text = "Tank 4"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(105, 338)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(13, 13)
        Me.Label50.TabIndex = 78
        Me.Label50.Text = "="
        '
        'L_analog4
        '
        Me.L_analog4.AutoSize = True
        Me.L_analog4.Location = New System.Drawing.Point(32, 254)
        Me.L_analog4.Name = "L_analog4"
        Me.L_analog4.Size = New System.Drawing.Size(52, 13)
        Me.L_analog4.TabIndex = 77
        Me.L_analog4.Text = "00.00 mA"
        '
        'L_temp4
        '
        Me.L_temp4.AutoSize = True
        Me.L_temp4.Location = New System.Drawing.Point(34, 56)
        Me.L_temp4.Name = "L_temp4"
        Me.L_temp4.Size = New System.Drawing.Size(33, 13)
        Me.L_temp4.TabIndex = 76
        Me.L_temp4.Text = "00 °C"
        '
        'TextBox38
        '
        Me.TextBox38.Enabled = False
        Me.TextBox38.Location = New System.Drawing.Point(182, 335)
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.ReadOnly = True
        Me.TextBox38.Size = New System.Drawing.Size(23, 20)
        Me.TextBox38.TabIndex = 73
        Me.TextBox38.Text = "m3"
        Me.TextBox38.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Res_tank_level4
        '
        Me.Res_tank_level4.Enabled = False
        Me.Res_tank_level4.Location = New System.Drawing.Point(80, 335)
        Me.Res_tank_level4.Name = "Res_tank_level4"
        Me.Res_tank_level4.ReadOnly = True
        Me.Res_tank_level4.Size = New System.Drawing.Size(23, 20)
        Me.Res_tank_level4.TabIndex = 72
        Me.Res_tank_level4.Text = "cm"
        Me.Res_tank_level4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tank_volume4
        '
        Me.Tank_volume4.BackColor = System.Drawing.SystemColors.Control
        Me.Tank_volume4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Tank_volume4.Enabled = False
        Me.Tank_volume4.Location = New System.Drawing.Point(120, 335)
        Me.Tank_volume4.Name = "Tank_volume4"
        Me.Tank_volume4.ReadOnly = True
        Me.Tank_volume4.Size = New System.Drawing.Size(63, 20)
        Me.Tank_volume4.TabIndex = 69
        Me.Tank_volume4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'E_monitor4
        '
        Me.E_monitor4.AutoSize = True
        Me.E_monitor4.Location = New System.Drawing.Point(25, 155)
        Me.E_monitor4.Name = "E_monitor4"
        Me.E_monitor4.Size = New System.Drawing.Size(61, 13)
        Me.E_monitor4.TabIndex = 46
        Me.E_monitor4.Text = "E=0000 cm"
        '
        'F_monitor4
        '
        Me.F_monitor4.AutoSize = True
        Me.F_monitor4.Location = New System.Drawing.Point(138, 99)
        Me.F_monitor4.Name = "F_monitor4"
        Me.F_monitor4.Size = New System.Drawing.Size(60, 13)
        Me.F_monitor4.TabIndex = 45
        Me.F_monitor4.Text = "F=0000 cm"
        '
        'darsadm4
        '
        Me.darsadm4.AutoSize = True
        Me.darsadm4.Location = New System.Drawing.Point(97, 238)
        Me.darsadm4.Name = "darsadm4"
        Me.darsadm4.Size = New System.Drawing.Size(21, 13)
        Me.darsadm4.TabIndex = 44
        Me.darsadm4.Text = "0%"
        '
        'Tank_level4
        '
        Me.Tank_level4.BackColor = System.Drawing.SystemColors.Control
        Me.Tank_level4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Tank_level4.Enabled = False
        Me.Tank_level4.Location = New System.Drawing.Point(43, 335)
        Me.Tank_level4.Name = "Tank_level4"
        Me.Tank_level4.ReadOnly = True
        Me.Tank_level4.Size = New System.Drawing.Size(38, 20)
        Me.Tank_level4.TabIndex = 38
        Me.Tank_level4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(4, 338)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(36, 13)
        Me.Label56.TabIndex = 35
        Me.Label56.Text = "Level:"
        '
        'ShapeContainer9
        '
        Me.ShapeContainer9.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer9.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer9.Name = "ShapeContainer9"
        Me.ShapeContainer9.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape11, Me.LineShape12, Me.RectangleShape11, Me.RectangleShape12, Me.RectangleShape13})
        Me.ShapeContainer9.Size = New System.Drawing.Size(205, 344)
        Me.ShapeContainer9.TabIndex = 43
        Me.ShapeContainer9.TabStop = False
        '
        'LineShape11
        '
        Me.LineShape11.BorderStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.LineShape11.BorderWidth = 2
        Me.LineShape11.Name = "LineShape3"
        Me.LineShape11.X1 = 60
        Me.LineShape11.X2 = 83
        Me.LineShape11.Y1 = 154
        Me.LineShape11.Y2 = 250
        '
        'LineShape12
        '
        Me.LineShape12.BorderStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.LineShape12.BorderWidth = 2
        Me.LineShape12.Name = "LineShape1"
        Me.LineShape12.X1 = 83
        Me.LineShape12.X2 = 60
        Me.LineShape12.Y1 = 40
        Me.LineShape12.Y2 = 136
        '
        'RectangleShape11
        '
        Me.RectangleShape11.FillColor = System.Drawing.SystemColors.ControlLightLight
        Me.RectangleShape11.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RectangleShape11.Location = New System.Drawing.Point(83, 39)
        Me.RectangleShape11.Name = "RectangleShape3"
        Me.RectangleShape11.Size = New System.Drawing.Size(50, 56)
        '
        'RectangleShape12
        '
        Me.RectangleShape12.FillColor = System.Drawing.SystemColors.ControlLightLight
        Me.RectangleShape12.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RectangleShape12.Location = New System.Drawing.Point(83, 39)
        Me.RectangleShape12.Name = "RectangleShape2"
        Me.RectangleShape12.Size = New System.Drawing.Size(50, 213)
        '
        'RectangleShape13
        '
        Me.RectangleShape13.FillColor = System.Drawing.SystemColors.Highlight
        Me.RectangleShape13.FillGradientColor = System.Drawing.Color.LightSkyBlue
        Me.RectangleShape13.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RectangleShape13.Location = New System.Drawing.Point(83, 39)
        Me.RectangleShape13.Name = "RectangleShape1"
        Me.RectangleShape13.Size = New System.Drawing.Size(50, 212)
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(18, 19)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(182, 322)
        Me.PictureBox4.TabIndex = 42
        Me.PictureBox4.TabStop = False
        '
        'TabPage23
        '
        Me.TabPage23.Controls.Add(Me.DataGridView4)
        Me.TabPage23.Location = New System.Drawing.Point(4, 22)
        Me.TabPage23.Name = "TabPage23"
        Me.TabPage23.Size = New System.Drawing.Size(219, 372)
        Me.TabPage23.TabIndex = 2
        Me.TabPage23.Text = "Status"
        Me.TabPage23.UseVisualStyleBackColor = True
        '
        'DataGridView4
        '
        Me.DataGridView4.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView4.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15})
        Me.DataGridView4.Location = New System.Drawing.Point(1, 8)
        Me.DataGridView4.Name = "DataGridView4"
        Me.DataGridView4.RowHeadersVisible = False
        Me.DataGridView4.Size = New System.Drawing.Size(215, 360)
        Me.DataGridView4.TabIndex = 2
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.HeaderText = "No"
        Me.DataGridViewTextBoxColumn11.MaxInputLength = 86400
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.Width = 50
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn12.MaxInputLength = 86400
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.Width = 50
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.HeaderText = "Time"
        Me.DataGridViewTextBoxColumn13.MaxInputLength = 86400
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.Width = 50
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.HeaderText = "Level"
        Me.DataGridViewTextBoxColumn14.MaxInputLength = 86400
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.Width = 50
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.HeaderText = "Temp"
        Me.DataGridViewTextBoxColumn15.MaxInputLength = 86400
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.Width = 40
        '
        'TabControl5
        '
        Me.TabControl5.Controls.Add(Me.TabPage9)
        Me.TabControl5.Controls.Add(Me.TabPage10)
        Me.TabControl5.Controls.Add(Me.TabPage24)
        Me.TabControl5.Location = New System.Drawing.Point(980, 60)
        Me.TabControl5.Name = "TabControl5"
        Me.TabControl5.SelectedIndex = 0
        Me.TabControl5.Size = New System.Drawing.Size(227, 398)
        Me.TabControl5.TabIndex = 80
        '
        'TabPage9
        '
        Me.TabPage9.Controls.Add(Me.SLAVE_ADDR5)
        Me.TabPage9.Controls.Add(Me.Label57)
        Me.TabPage9.Controls.Add(Me.GroupBox14)
        Me.TabPage9.Controls.Add(Me.GroupBox15)
        Me.TabPage9.Controls.Add(Me.Label64)
        Me.TabPage9.Controls.Add(Me.Tank_name5)
        Me.TabPage9.Location = New System.Drawing.Point(4, 22)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage9.Size = New System.Drawing.Size(219, 372)
        Me.TabPage9.TabIndex = 0
        Me.TabPage9.Text = "Setup"
        Me.TabPage9.UseVisualStyleBackColor = True
        '
        'SLAVE_ADDR5
        '
        Me.SLAVE_ADDR5.Location = New System.Drawing.Point(91, 74)
        Me.SLAVE_ADDR5.MaxLength = 3
        Me.SLAVE_ADDR5.Name = "SLAVE_ADDR5"
        Me.SLAVE_ADDR5.Size = New System.Drawing.Size(39, 20)
        Me.SLAVE_ADDR5.TabIndex = 47
        Me.SLAVE_ADDR5.Text = "5"
        Me.SLAVE_ADDR5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(73, 58)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(75, 13)
        Me.Label57.TabIndex = 55
        Me.Label57.Text = "Slave Address"
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.ChB_volume5)
        Me.GroupBox14.Controls.Add(Me.Radius5)
        Me.GroupBox14.Controls.Add(Me.TextBox44)
        Me.GroupBox14.Controls.Add(Me.Label58)
        Me.GroupBox14.Controls.Add(Me.Cube_w5)
        Me.GroupBox14.Controls.Add(Me.RB_cylinder5)
        Me.GroupBox14.Controls.Add(Me.TextBox46)
        Me.GroupBox14.Controls.Add(Me.RB_cube5)
        Me.GroupBox14.Controls.Add(Me.Cube_l5)
        Me.GroupBox14.Controls.Add(Me.TextBox48)
        Me.GroupBox14.Controls.Add(Me.Label59)
        Me.GroupBox14.Controls.Add(Me.Label60)
        Me.GroupBox14.Controls.Add(Me.ShapeContainer10)
        Me.GroupBox14.Location = New System.Drawing.Point(3, 228)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(210, 113)
        Me.GroupBox14.TabIndex = 73
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "Volume Set"
        '
        'ChB_volume5
        '
        Me.ChB_volume5.AutoSize = True
        Me.ChB_volume5.Location = New System.Drawing.Point(67, 0)
        Me.ChB_volume5.Name = "ChB_volume5"
        Me.ChB_volume5.Size = New System.Drawing.Size(15, 14)
        Me.ChB_volume5.TabIndex = 79
        Me.ChB_volume5.UseVisualStyleBackColor = True
        '
        'Radius5
        '
        Me.Radius5.Location = New System.Drawing.Point(135, 82)
        Me.Radius5.MaxLength = 5
        Me.Radius5.Name = "Radius5"
        Me.Radius5.Size = New System.Drawing.Size(39, 20)
        Me.Radius5.TabIndex = 75
        Me.Radius5.Text = "50"
        Me.Radius5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox44
        '
        Me.TextBox44.Enabled = False
        Me.TextBox44.Location = New System.Drawing.Point(175, 82)
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.ReadOnly = True
        Me.TextBox44.Size = New System.Drawing.Size(23, 20)
        Me.TextBox44.TabIndex = 77
        Me.TextBox44.Text = "cm"
        Me.TextBox44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(86, 85)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(43, 13)
        Me.Label58.TabIndex = 76
        Me.Label58.Text = "Radius:"
        '
        'Cube_w5
        '
        Me.Cube_w5.Location = New System.Drawing.Point(135, 18)
        Me.Cube_w5.MaxLength = 5
        Me.Cube_w5.Name = "Cube_w5"
        Me.Cube_w5.Size = New System.Drawing.Size(39, 20)
        Me.Cube_w5.TabIndex = 69
        Me.Cube_w5.Text = "100"
        Me.Cube_w5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RB_cylinder5
        '
        Me.RB_cylinder5.AutoSize = True
        Me.RB_cylinder5.Location = New System.Drawing.Point(8, 83)
        Me.RB_cylinder5.Name = "RB_cylinder5"
        Me.RB_cylinder5.Size = New System.Drawing.Size(62, 17)
        Me.RB_cylinder5.TabIndex = 1
        Me.RB_cylinder5.TabStop = True
        Me.RB_cylinder5.Text = "Cylinder"
        Me.RB_cylinder5.UseVisualStyleBackColor = True
        '
        'TextBox46
        '
        Me.TextBox46.Enabled = False
        Me.TextBox46.Location = New System.Drawing.Point(175, 18)
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.ReadOnly = True
        Me.TextBox46.Size = New System.Drawing.Size(23, 20)
        Me.TextBox46.TabIndex = 73
        Me.TextBox46.Text = "cm"
        Me.TextBox46.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RB_cube5
        '
        Me.RB_cube5.AllowDrop = True
        Me.RB_cube5.AutoSize = True
        Me.RB_cube5.Checked = True
        Me.RB_cube5.Location = New System.Drawing.Point(8, 45)
        Me.RB_cube5.Name = "RB_cube5"
        Me.RB_cube5.Size = New System.Drawing.Size(50, 17)
        Me.RB_cube5.TabIndex = 0
        Me.RB_cube5.TabStop = True
        Me.RB_cube5.Text = "Cube"
        Me.RB_cube5.UseVisualStyleBackColor = True
        '
        'Cube_l5
        '
        Me.Cube_l5.Location = New System.Drawing.Point(135, 44)
        Me.Cube_l5.MaxLength = 5
        Me.Cube_l5.Name = "Cube_l5"
        Me.Cube_l5.Size = New System.Drawing.Size(39, 20)
        Me.Cube_l5.TabIndex = 70
        Me.Cube_l5.Text = "100"
        Me.Cube_l5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox48
        '
        Me.TextBox48.Enabled = False
        Me.TextBox48.Location = New System.Drawing.Point(175, 44)
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.ReadOnly = True
        Me.TextBox48.Size = New System.Drawing.Size(23, 20)
        Me.TextBox48.TabIndex = 74
        Me.TextBox48.Text = "cm"
        Me.TextBox48.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(86, 47)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(43, 13)
        Me.Label59.TabIndex = 72
        Me.Label59.Text = "Lenght:"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(94, 21)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(35, 13)
        Me.Label60.TabIndex = 71
        Me.Label60.Text = "Wide:"
        '
        'ShapeContainer10
        '
        Me.ShapeContainer10.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer10.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer10.Name = "ShapeContainer10"
        Me.ShapeContainer10.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape13})
        Me.ShapeContainer10.Size = New System.Drawing.Size(204, 94)
        Me.ShapeContainer10.TabIndex = 78
        Me.ShapeContainer10.TabStop = False
        '
        'LineShape13
        '
        Me.LineShape13.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.LineShape13.BorderStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.LineShape13.Name = "LineShape2"
        Me.LineShape13.X1 = 5
        Me.LineShape13.X2 = 210
        Me.LineShape13.Y1 = 56
        Me.LineShape13.Y2 = 56
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.Res_Empty5)
        Me.GroupBox15.Controls.Add(Me.Label61)
        Me.GroupBox15.Controls.Add(Me.Label62)
        Me.GroupBox15.Controls.Add(Me.RES5)
        Me.GroupBox15.Controls.Add(Me.FULL5)
        Me.GroupBox15.Controls.Add(Me.EMPTY5)
        Me.GroupBox15.Controls.Add(Me.Label63)
        Me.GroupBox15.Controls.Add(Me.Res_Full5)
        Me.GroupBox15.Location = New System.Drawing.Point(3, 117)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(210, 90)
        Me.GroupBox15.TabIndex = 71
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "Level Set"
        '
        'Res_Empty5
        '
        Me.Res_Empty5.Enabled = False
        Me.Res_Empty5.Location = New System.Drawing.Point(176, 24)
        Me.Res_Empty5.Name = "Res_Empty5"
        Me.Res_Empty5.ReadOnly = True
        Me.Res_Empty5.Size = New System.Drawing.Size(23, 20)
        Me.Res_Empty5.TabIndex = 65
        Me.Res_Empty5.Text = "cm"
        Me.Res_Empty5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(87, 53)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(41, 13)
        Me.Label61.TabIndex = 57
        Me.Label61.Text = "(Full) F:"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(8, 25)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(57, 13)
        Me.Label62.TabIndex = 44
        Me.Label62.Text = "Resolution"
        '
        'RES5
        '
        Me.RES5.FormattingEnabled = True
        Me.RES5.Items.AddRange(New Object() {"cm", "mm"})
    End Sub
End Class
