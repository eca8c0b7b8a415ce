Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeTanks5To7Layout()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.RES5.Location = New System.Drawing.Point(12, 42)
        Me.RES5.Name = "RES5"
        Me.RES5.Size = New System.Drawing.Size(47, 21)
        Me.RES5.TabIndex = 41
        Me.RES5.Text = "cm"
        Me.FULL5.Location = New System.Drawing.Point(137, 50)
        Me.FULL5.MaxLength = 5
        Me.FULL5.Name = "FULL5"
        Me.FULL5.Size = New System.Drawing.Size(39, 20)
        Me.FULL5.TabIndex = 49
        Me.FULL5.Text = "1150"
        Me.FULL5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.EMPTY5.Location = New System.Drawing.Point(137, 24)
        Me.EMPTY5.MaxLength = 5
        Me.EMPTY5.Name = "EMPTY5"
        Me.EMPTY5.Size = New System.Drawing.Size(38, 20)
        Me.EMPTY5.TabIndex = 48
        Me.EMPTY5.Text = "1200"
        Me.EMPTY5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label63.AutoSize = True
        Me.Label63.Location = New System.Drawing.Point(73, 27)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(55, 13)
        Me.Label63.TabIndex = 56
        Me.Label63.Text = "(Empty) E:"
        Me.Res_Full5.Enabled = False
        Me.Res_Full5.Location = New System.Drawing.Point(177, 50)
        Me.Res_Full5.Name = "Res_Full5"
        Me.Res_Full5.ReadOnly = True
        Me.Res_Full5.Size = New System.Drawing.Size(23, 20)
        Me.Res_Full5.TabIndex = 66
        Me.Res_Full5.Text = "cm"
        Me.Res_Full5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(80, 8)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(63, 13)
        Me.Label64.TabIndex = 70
        Me.Label64.Text = "Tank Name"
        Me.Tank_name5.Location = New System.Drawing.Point(43, 24)
        Me.Tank_name5.MaxLength = 20
        Me.Tank_name5.Name = "Tank_name5"
        Me.Tank_name5.Size = New System.Drawing.Size(131, 20)
        Me.Tank_name5.TabIndex = 69
        Me.Tank_name5.Text = "Tank 5"
        Me.Tank_name5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TabPage10.Controls.Add(Me.GB_tank5)
        Me.TabPage10.Location = New System.Drawing.Point(4, 22)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage10.Size = New System.Drawing.Size(219, 372)
        Me.TabPage10.TabIndex = 1
        Me.TabPage10.Text = "Monitoring"
        Me.TabPage10.UseVisualStyleBackColor = True
        Me.GB_tank5.Controls.Add(Me.Label65)
        Me.GB_tank5.Controls.Add(Me.L_analog5)
        Me.GB_tank5.Controls.Add(Me.L_temp5)
        Me.GB_tank5.Controls.Add(Me.TextBox54)
        Me.GB_tank5.Controls.Add(Me.Res_tank_level5)
        Me.GB_tank5.Controls.Add(Me.Tank_volume5)
        Me.GB_tank5.Controls.Add(Me.E_monitor5)
        Me.GB_tank5.Controls.Add(Me.F_monitor5)
        Me.GB_tank5.Controls.Add(Me.darsadm5)
        Me.GB_tank5.Controls.Add(Me.Tank_level5)
        Me.GB_tank5.Controls.Add(Me.Label71)
        Me.GB_tank5.Controls.Add(Me.ShapeContainer11)
        Me.GB_tank5.Controls.Add(Me.PictureBox5)
        Me.GB_tank5.Location = New System.Drawing.Point(3, 6)
        Me.GB_tank5.Name = "GB_tank5"
        Me.GB_tank5.Size = New System.Drawing.Size(211, 363)
        Me.GB_tank5.TabIndex = 6
        Me.GB_tank5.TabStop = False
        Me.GB_tank5.Text = "Tank 5"
        Me.Label65.AutoSize = True
        Me.Label65.Location = New System.Drawing.Point(105, 338)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(13, 13)
        Me.Label65.TabIndex = 78
        Me.Label65.Text = "="
        Me.L_analog5.AutoSize = True
        Me.L_analog5.Location = New System.Drawing.Point(32, 254)
        Me.L_analog5.Name = "L_analog5"
        Me.L_analog5.Size = New System.Drawing.Size(52, 13)
        Me.L_analog5.TabIndex = 77
        Me.L_analog5.Text = "00.00 mA"
        Me.L_temp5.AutoSize = True
        Me.L_temp5.Location = New System.Drawing.Point(34, 56)
        Me.L_temp5.Name = "L_temp5"
        Me.L_temp5.Size = New System.Drawing.Size(33, 13)
        Me.L_temp5.TabIndex = 76
        Me.L_temp5.Text = "00 °C"
        Me.TextBox54.Enabled = False
        Me.TextBox54.Location = New System.Drawing.Point(182, 335)
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.ReadOnly = True
        Me.TextBox54.Size = New System.Drawing.Size(23, 20)
        Me.TextBox54.TabIndex = 73
        Me.TextBox54.Text = "m3"
        Me.TextBox54.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Res_tank_level5.Enabled = False
        Me.Res_tank_level5.Location = New System.Drawing.Point(80, 335)
        Me.Res_tank_level5.Name = "Res_tank_level5"
        Me.Res_tank_level5.ReadOnly = True
        Me.Res_tank_level5.Size = New System.Drawing.Size(23, 20)
        Me.Res_tank_level5.TabIndex = 72
        Me.Res_tank_level5.Text = "cm"
        Me.Res_tank_level5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Tank_volume5.BackColor = System.Drawing.SystemColors.Control
        Me.Tank_volume5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Tank_volume5.Enabled = False
        Me.Tank_volume5.Location = New System.Drawing.Point(120, 335)
        Me.Tank_volume5.Name = "Tank_volume5"
        Me.Tank_volume5.ReadOnly = True
        Me.Tank_volume5.Size = New System.Drawing.Size(63, 20)
        Me.Tank_volume5.TabIndex = 69
        Me.Tank_volume5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.E_monitor5.AutoSize = True
        Me.E_monitor5.Location = New System.Drawing.Point(25, 155)
        Me.E_monitor5.Name = "E_monitor5"
        Me.E_monitor5.Size = New System.Drawing.Size(61, 13)
        Me.E_monitor5.TabIndex = 46
        Me.E_monitor5.Text = "E=0000 cm"
        Me.F_monitor5.AutoSize = True
        Me.F_monitor5.Location = New System.Drawing.Point(138, 99)
        Me.F_monitor5.Name = "F_monitor5"
        Me.F_monitor5.Size = New System.Drawing.Size(60, 13)
        Me.F_monitor5.TabIndex = 45
        Me.F_monitor5.Text = "F=0000 cm"
        Me.darsadm5.AutoSize = True
        Me.darsadm5.Location = New System.Drawing.Point(97, 238)
        Me.darsadm5.Name = "darsadm5"
        Me.darsadm5.Size = New System.Drawing.Size(21, 13)
        Me.darsadm5.TabIndex = 44
        Me.darsadm5.Text = "0%"
        Me.Tank_level5.BackColor = System.Drawing.SystemColors.Control
        Me.Tank_level5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Tank_level5.Enabled = False
        Me.Tank_level5.Location = New System.Drawing.Point(43, 335)
        Me.Tank_level5.Name = "Tank_level5"
        Me.Tank_level5.ReadOnly = True
        Me.Tank_level5.Size = New System.Drawing.Size(38, 20)
        Me.Tank_level5.TabIndex = 38
        Me.Tank_level5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label71.AutoSize = True
        Me.Label71.Location = New System.Drawing.Point(4, 338)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(36, 13)
        Me.Label71.TabIndex = 35
        Me.Label71.Text = "Level:"
        Me.ShapeContainer11.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer11.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer11.Name = "ShapeContainer11"
        Me.ShapeContainer11.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape14, Me.LineShape15, Me.RectangleShape14, Me.RectangleShape15, Me.RectangleShape16})
        Me.ShapeContainer11.Size = New System.Drawing.Size(205, 344)
        Me.ShapeContainer11.TabIndex = 43
        Me.ShapeContainer11.TabStop = False
        Me.LineShape14.BorderStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.LineShape14.BorderWidth = 2
        Me.LineShape14.Name = "LineShape3"
        Me.LineShape14.X1 = 60
        Me.LineShape14.X2 = 83
        Me.LineShape14.Y1 = 154
        Me.LineShape14.Y2 = 250
        Me.LineShape15.BorderStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.LineShape15.BorderWidth = 2
        Me.LineShape15.Name = "LineShape1"
        Me.LineShape15.X1 = 83
        Me.LineShape15.X2 = 60
        Me.LineShape15.Y1 = 40
        Me.LineShape15.Y2 = 136
        Me.RectangleShape14.FillColor = System.Drawing.SystemColors.ControlLightLight
        Me.RectangleShape14.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RectangleShape14.Location = New System.Drawing.Point(83, 39)
        Me.RectangleShape14.Name = "RectangleShape3"
        Me.RectangleShape14.Size = New System.Drawing.Size(50, 56)
        Me.RectangleShape15.FillColor = System.Drawing.SystemColors.ControlLightLight
        Me.RectangleShape15.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RectangleShape15.Location = New System.Drawing.Point(83, 39)
        Me.RectangleShape15.Name = "RectangleShape2"
        Me.RectangleShape15.Size = New System.Drawing.Size(50, 213)
        Me.RectangleShape16.FillColor = System.Drawing.SystemColors.Highlight
        Me.RectangleShape16.FillGradientColor = System.Drawing.Color.LightSkyBlue
        Me.RectangleShape16.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RectangleShape16.Location = New System.Drawing.Point(83, 39)
        Me.RectangleShape16.Name = "RectangleShape1"
        Me.RectangleShape16.Size = New System.Drawing.Size(50, 212)
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(18, 19)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(182, 322)
        Me.PictureBox5.TabIndex = 42
        Me.PictureBox5.TabStop = False
        Me.TabPage24.Controls.Add(Me.DataGridView5)
        Me.TabPage24.Location = New System.Drawing.Point(4, 22)
        Me.TabPage24.Name = "TabPage24"
        Me.TabPage24.Size = New System.Drawing.Size(219, 372)
        Me.TabPage24.TabIndex = 2
        Me.TabPage24.Text = "Status"
        Me.TabPage24.UseVisualStyleBackColor = True
        Me.DataGridView5.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView5.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20})
        Me.DataGridView5.Location = New System.Drawing.Point(1, 8)
        Me.DataGridView5.Name = "DataGridView5"
        Me.DataGridView5.RowHeadersVisible = False
        Me.DataGridView5.Size = New System.Drawing.Size(215, 360)
        Me.DataGridView5.TabIndex = 2
        Me.DataGridViewTextBoxColumn16.HeaderText = "No"
        Me.DataGridViewTextBoxColumn16.MaxInputLength = 86400
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.Width = 50
        Me.DataGridViewTextBoxColumn17.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn17.MaxInputLength = 86400
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.Width = 50
        Me.DataGridViewTextBoxColumn18.HeaderText = "Time"
        Me.DataGridViewTextBoxColumn18.MaxInputLength = 86400
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.Width = 50
        Me.DataGridViewTextBoxColumn19.HeaderText = "Level"
        Me.DataGridViewTextBoxColumn19.MaxInputLength = 86400
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.Width = 50
        Me.DataGridViewTextBoxColumn20.HeaderText = "Temp"
        Me.DataGridViewTextBoxColumn20.MaxInputLength = 86400
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.Width = 40
        Me.TabControl6.Controls.Add(Me.GB_tank6)
        Me.TabControl6.Controls.Add(Me.TabPage12)
        Me.TabControl6.Controls.Add(Me.TabPage25)
        Me.TabControl6.Location = New System.Drawing.Point(12, 480)
        Me.TabControl6.Name = "TabControl6"
        Me.TabControl6.SelectedIndex = 0
        Me.TabControl6.Size = New System.Drawing.Size(227, 398)
        Me.TabControl6.TabIndex = 82
        Me.GB_tank6.Controls.Add(Me.SLAVE_ADDR6)
        Me.GB_tank6.Controls.Add(Me.Label72)
        Me.GB_tank6.Controls.Add(Me.GroupBox3)
        Me.GB_tank6.Controls.Add(Me.GroupBox4)
        Me.GB_tank6.Controls.Add(Me.Label79)
        Me.GB_tank6.Controls.Add(Me.Tank_name6)
        Me.GB_tank6.Location = New System.Drawing.Point(4, 22)
        Me.GB_tank6.Name = "GB_tank6"
        Me.GB_tank6.Padding = New System.Windows.Forms.Padding(3)
        Me.GB_tank6.Size = New System.Drawing.Size(219, 372)
        Me.GB_tank6.TabIndex = 0
        Me.GB_tank6.Text = "Setup"
        Me.GB_tank6.UseVisualStyleBackColor = True
        Me.SLAVE_ADDR6.Location = New System.Drawing.Point(91, 74)
        Me.SLAVE_ADDR6.MaxLength = 3
        Me.SLAVE_ADDR6.Name = "SLAVE_ADDR6"
        Me.SLAVE_ADDR6.Size = New System.Drawing.Size(39, 20)
        Me.SLAVE_ADDR6.TabIndex = 47
        Me.SLAVE_ADDR6.Text = "6"
        Me.SLAVE_ADDR6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label72.AutoSize = True
        Me.Label72.Location = New System.Drawing.Point(73, 58)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(75, 13)
        Me.Label72.TabIndex = 55
        Me.Label72.Text = "Slave Address"
        Me.GroupBox3.Controls.Add(Me.ChB_volume6)
        Me.GroupBox3.Controls.Add(Me.Radius6)
        Me.GroupBox3.Controls.Add(Me.TextBox60)
        Me.GroupBox3.Controls.Add(Me.Label73)
        Me.GroupBox3.Controls.Add(Me.Cube_w6)
        Me.GroupBox3.Controls.Add(Me.RB_cylinder6)
        Me.GroupBox3.Controls.Add(Me.TextBox62)
        Me.GroupBox3.Controls.Add(Me.RB_cube6)
        Me.GroupBox3.Controls.Add(Me.Cube_l6)
        Me.GroupBox3.Controls.Add(Me.TextBox64)
        Me.GroupBox3.Controls.Add(Me.Label74)
        Me.GroupBox3.Controls.Add(Me.Label75)
        Me.GroupBox3.Controls.Add(Me.ShapeContainer12)
        Me.GroupBox3.Location = New System.Drawing.Point(3, 228)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(210, 113)
        Me.GroupBox3.TabIndex = 73
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Volume Set"
        Me.ChB_volume6.AutoSize = True
        Me.ChB_volume6.Location = New System.Drawing.Point(67, 0)
        Me.ChB_volume6.Name = "ChB_volume6"
        Me.ChB_volume6.Size = New System.Drawing.Size(15, 14)
        Me.ChB_volume6.TabIndex = 79
        Me.ChB_volume6.UseVisualStyleBackColor = True
        Me.Radius6.Location = New System.Drawing.Point(135, 82)
        Me.Radius6.MaxLength = 5
        Me.Radius6.Name = "Radius6"
        Me.Radius6.Size = New System.Drawing.Size(39, 20)
        Me.Radius6.TabIndex = 75
        Me.Radius6.Text = "50"
        Me.Radius6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox60.Enabled = False
        Me.TextBox60.Location = New System.Drawing.Point(175, 82)
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.ReadOnly = True
        Me.TextBox60.Size = New System.Drawing.Size(23, 20)
        Me.TextBox60.TabIndex = 77
        Me.TextBox60.Text = "cm"
        Me.TextBox60.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label73.AutoSize = True
        Me.Label73.Location = New System.Drawing.Point(86, 85)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(43, 13)
        Me.Label73.TabIndex = 76
        Me.Label73.Text = "Radius:"
        Me.Cube_w6.Location = New System.Drawing.Point(135, 18)
        Me.Cube_w6.MaxLength = 5
        Me.Cube_w6.Name = "Cube_w6"
        Me.Cube_w6.Size = New System.Drawing.Size(39, 20)
        Me.Cube_w6.TabIndex = 69
        Me.Cube_w6.Text = "100"
        Me.Cube_w6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.RB_cylinder6.AutoSize = True
        Me.RB_cylinder6.Location = New System.Drawing.Point(8, 83)
        Me.RB_cylinder6.Name = "RB_cylinder6"
        Me.RB_cylinder6.Size = New System.Drawing.Size(62, 17)
        Me.RB_cylinder6.TabIndex = 1
        Me.RB_cylinder6.TabStop = True
        Me.RB_cylinder6.Text = "Cylinder"
        Me.RB_cylinder6.UseVisualStyleBackColor = True
        Me.TextBox62.Enabled = False
        Me.TextBox62.Location = New System.Drawing.Point(175, 18)
        Me.TextBox62.Name = "TextBox62"
        Me.TextBox62.ReadOnly = True
        Me.TextBox62.Size = New System.Drawing.Size(23, 20)
        Me.TextBox62.TabIndex = 73
        Me.TextBox62.Text = "cm"
        Me.TextBox62.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.RB_cube6.AllowDrop = True
        Me.RB_cube6.AutoSize = True
        Me.RB_cube6.Checked = True
        Me.RB_cube6.Location = New System.Drawing.Point(8, 45)
        Me.RB_cube6.Name = "RB_cube6"
        Me.RB_cube6.Size = New System.Drawing.Size(50, 17)
        Me.RB_cube6.TabIndex = 0
        Me.RB_cube6.TabStop = True
        Me.RB_cube6.Text = "Cube"
        Me.RB_cube6.UseVisualStyleBackColor = True
        Me.Cube_l6.Location = New System.Drawing.Point(135, 44)
        Me.Cube_l6.MaxLength = 5
        Me.Cube_l6.Name = "Cube_l6"
        Me.Cube_l6.Size = New System.Drawing.Size(39, 20)
        Me.Cube_l6.TabIndex = 70
        Me.Cube_l6.Text = "100"
        Me.Cube_l6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox64.Enabled = False
        Me.TextBox64.Location = New System.Drawing.Point(175, 44)
        Me.TextBox64.Name = "TextBox64"
        Me.TextBox64.ReadOnly = True
        Me.TextBox64.Size = New System.Drawing.Size(23, 20)
        Me.TextBox64.TabIndex = 74
        Me.TextBox64.Text = "cm"
        Me.TextBox64.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label74.AutoSize = True
        Me.Label74.Location = New System.Drawing.Point(86, 47)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(43, 13)
        Me.Label74.TabIndex = 72
        Me.Label74.Text = "Lenght:"
        Me.Label75.AutoSize = True
        Me.Label75.Location = New System.Drawing.Point(94, 21)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(35, 13)
        Me.Label75.TabIndex = 71
        Me.Label75.Text = "Wide:"
        Me.ShapeContainer12.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer12.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer12.Name = "ShapeContainer12"
        Me.ShapeContainer12.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape16})
        Me.ShapeContainer12.Size = New System.Drawing.Size(204, 94)
        Me.ShapeContainer12.TabIndex = 78
        Me.ShapeContainer12.TabStop = False
        Me.LineShape16.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.LineShape16.BorderStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.LineShape16.Name = "LineShape2"
        Me.LineShape16.X1 = 5
        Me.LineShape16.X2 = 210
        Me.LineShape16.Y1 = 56
        Me.LineShape16.Y2 = 56
        Me.GroupBox4.Controls.Add(Me.Res_Empty6)
        Me.GroupBox4.Controls.Add(Me.Label76)
        Me.GroupBox4.Controls.Add(Me.Label77)
        Me.GroupBox4.Controls.Add(Me.RES6)
        Me.GroupBox4.Controls.Add(Me.FULL6)
        Me.GroupBox4.Controls.Add(Me.EMPTY6)
        Me.GroupBox4.Controls.Add(Me.Label78)
        Me.GroupBox4.Controls.Add(Me.Res_Full6)
        Me.GroupBox4.Location = New System.Drawing.Point(3, 117)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(210, 90)
        Me.GroupBox4.TabIndex = 71
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Level Set"
        Me.Res_Empty6.Enabled = False
        Me.Res_Empty6.Location = New System.Drawing.Point(176, 24)
        Me.Res_Empty6.Name = "Res_Empty6"
        Me.Res_Empty6.ReadOnly = True
        Me.Res_Empty6.Size = New System.Drawing.Size(23, 20)
        Me.Res_Empty6.TabIndex = 65
        Me.Res_Empty6.Text = "cm"
        Me.Res_Empty6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label76.AutoSize = True
        Me.Label76.Location = New System.Drawing.Point(87, 53)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(41, 13)
        Me.Label76.TabIndex = 57
        Me.Label76.Text = "(Full) F:"
        Me.Label77.AutoSize = True
        Me.Label77.Location = New System.Drawing.Point(8, 25)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(57, 13)
        Me.Label77.TabIndex = 44
        Me.Label77.Text = "Resolution"
        Me.RES6.FormattingEnabled = True
        Me.RES6.Items.AddRange(New Object() {"cm", "mm"})
        Me.RES6.Location = New System.Drawing.Point(12, 42)
        Me.RES6.Name = "RES6"
        Me.RES6.Size = New System.Drawing.Size(47, 21)
        Me.RES6.TabIndex = 41
        Me.RES6.Text = "cm"
        Me.FULL6.Location = New System.Drawing.Point(137, 50)
        Me.FULL6.MaxLength = 5
        Me.FULL6.Name = "FULL6"
        Me.FULL6.Size = New System.Drawing.Size(39, 20)
        Me.FULL6.TabIndex = 49
        Me.FULL6.Text = "1150"
        Me.FULL6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.EMPTY6.Location = New System.Drawing.Point(137, 24)
        Me.EMPTY6.MaxLength = 5
        Me.EMPTY6.Name = "EMPTY6"
        Me.EMPTY6.Size = New System.Drawing.Size(38, 20)
        Me.EMPTY6.TabIndex = 48
        Me.EMPTY6.Text = "1200"
        Me.EMPTY6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label78.AutoSize = True
        Me.Label78.Location = New System.Drawing.Point(73, 27)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(55, 13)
        Me.Label78.TabIndex = 56
        Me.Label78.Text = "(Empty) E:"
        Me.Res_Full6.Enabled = False
        Me.Res_Full6.Location = New System.Drawing.Point(177, 50)
        Me.Res_Full6.Name = "Res_Full6"
        Me.Res_Full6.ReadOnly = True
        Me.Res_Full6.Size = New System.Drawing.Size(23, 20)
        Me.Res_Full6.TabIndex = 66
        Me.Res_Full6.Text = "cm"
        Me.Res_Full6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label79.AutoSize = True
        Me.Label79.Location = New System.Drawing.Point(80, 8)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(63, 13)
        Me.Label79.TabIndex = 70
        Me.Label79.Text = "Tank Name"
        Me.Tank_name6.Location = New System.Drawing.Point(43, 24)
        Me.Tank_name6.MaxLength = 20
        Me.Tank_name6.Name = "Tank_name6"
        Me.Tank_name6.Size = New System.Drawing.Size(131, 20)
        Me.Tank_name6.TabIndex = 69
        Me.Tank_name6.Text = "Tank 6"
        Me.Tank_name6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TabPage12.Controls.Add(Me.GB_tank6_6)
        Me.TabPage12.Location = New System.Drawing.Point(4, 22)
        Me.TabPage12.Name = "TabPage12"
        Me.TabPage12.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage12.Size = New System.Drawing.Size(219, 372)
        Me.TabPage12.TabIndex = 1
        Me.TabPage12.Text = "Monitoring"
        Me.TabPage12.UseVisualStyleBackColor = True
        Me.GB_tank6_6.Controls.Add(Me.Label80)
        Me.GB_tank6_6.Controls.Add(Me.L_analog6)
        Me.GB_tank6_6.Controls.Add(Me.L_temp6)
        Me.GB_tank6_6.Controls.Add(Me.TextBox70)
        Me.GB_tank6_6.Controls.Add(Me.Res_tank_level6)
        Me.GB_tank6_6.Controls.Add(Me.Tank_volume6)
        Me.GB_tank6_6.Controls.Add(Me.E_monitor6)
        Me.GB_tank6_6.Controls.Add(Me.F_monitor6)
        Me.GB_tank6_6.Controls.Add(Me.darsadm6)
        Me.GB_tank6_6.Controls.Add(Me.Tank_level6)
        Me.GB_tank6_6.Controls.Add(Me.Label86)
        Me.GB_tank6_6.Controls.Add(Me.ShapeContainer13)
        Me.GB_tank6_6.Controls.Add(Me.PictureBox6)
        Me.GB_tank6_6.Location = New System.Drawing.Point(3, 6)
        Me.GB_tank6_6.Name = "GB_tank6_6"
        Me.GB_tank6_6.Size = New System.Drawing.Size(211, 363)
        Me.GB_tank6_6.TabIndex = 6
        Me.GB_tank6_6.TabStop = False
        Me.GB_tank6_6.Text = "Tank 6"
        Me.Label80.AutoSize = True
        Me.Label80.Location = New System.Drawing.Point(105, 338)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(13, 13)
        Me.Label80.TabIndex = 78
        Me.Label80.Text = "="
        Me.L_analog6.AutoSize = True
        Me.L_analog6.Location = New System.Drawing.Point(32, 254)
        Me.L_analog6.Name = "L_analog6"
        Me.L_analog6.Size = New System.Drawing.Size(52, 13)
        Me.L_analog6.TabIndex = 77
        Me.L_analog6.Text = "00.00 mA"
        Me.L_temp6.AutoSize = True
        Me.L_temp6.Location = New System.Drawing.Point(34, 56)
        Me.L_temp6.Name = "L_temp6"
        Me.L_temp6.Size = New System.Drawing.Size(33, 13)
        Me.L_temp6.TabIndex = 76
        Me.L_temp6.Text = "00 °C"
        Me.TextBox70.Enabled = False
        Me.TextBox70.Location = New System.Drawing.Point(182, 335)
        Me.TextBox70.Name = "TextBox70"
        Me.TextBox70.ReadOnly = True
        Me.TextBox70.Size = New System.Drawing.Size(23, 20)
        Me.TextBox70.TabIndex = 73
        Me.TextBox70.Text = "m3"
        Me.TextBox70.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Res_tank_level6.Enabled = False
        Me.Res_tank_level6.Location = New System.Drawing.Point(80, 335)
        Me.Res_tank_level6.Name = "Res_tank_level6"
        Me.Res_tank_level6.ReadOnly = True
        Me.Res_tank_level6.Size = New System.Drawing.Size(23, 20)
        Me.Res_tank_level6.TabIndex = 72
        Me.Res_tank_level6.Text = "cm"
        Me.Res_tank_level6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Tank_volume6.BackColor = System.Drawing.SystemColors.Control
        Me.Tank_volume6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Tank_volume6.Enabled = False
        Me.Tank_volume6.Location = New System.Drawing.Point(120, 335)
        Me.Tank_volume6.Name = "Tank_volume6"
        Me.Tank_volume6.ReadOnly = True
        Me.Tank_volume6.Size = New System.Drawing.Size(63, 20)
        Me.Tank_volume6.TabIndex = 69
        Me.Tank_volume6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.E_monitor6.AutoSize = True
        Me.E_monitor6.Location = New System.Drawing.Point(25, 155)
        Me.E_monitor6.Name = "E_monitor6"
        Me.E_monitor6.Size = New System.Drawing.Size(61, 13)
        Me.E_monitor6.TabIndex = 46
        Me.E_monitor6.Text = "E=0000 cm"
        Me.F_monitor6.AutoSize = True
        Me.F_monitor6.Location = New System.Drawing.Point(138, 99)
        Me.F_monitor6.Name = "F_monitor6"
        Me.F_monitor6.Size = New System.Drawing.Size(60, 13)
        Me.F_monitor6.TabIndex = 45
        Me.F_monitor6.Text = "F=0000 cm"
        Me.darsadm6.AutoSize = True
        Me.darsadm6.Location = New System.Drawing.Point(97, 238)
        Me.darsadm6.Name = "darsadm6"
        Me.darsadm6.Size = New System.Drawing.Size(21, 13)
        Me.darsadm6.TabIndex = 44
        Me.darsadm6.Text = "0%"
        Me.Tank_level6.BackColor = System.Drawing.SystemColors.Control
        Me.Tank_level6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Tank_level6.Enabled = False
        Me.Tank_level6.Location = New System.Drawing.Point(43, 335)
        Me.Tank_level6.Name = "Tank_level6"
        Me.Tank_level6.ReadOnly = True
        Me.Tank_level6.Size = New System.Drawing.Size(38, 20)
        Me.Tank_level6.TabIndex = 38
        Me.Tank_level6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label86.AutoSize = True
        Me.Label86.Location = New System.Drawing.Point(4, 338)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(36, 13)
        Me.Label86.TabIndex = 35
        Me.Label86.Text = "Level:"
        Me.ShapeContainer13.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer13.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer13.Name = "ShapeContainer13"
        Me.ShapeContainer13.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape17, Me.LineShape18, Me.RectangleShape17, Me.RectangleShape18, Me.RectangleShape19})
        Me.ShapeContainer13.Size = New System.Drawing.Size(205, 344)
        Me.ShapeContainer13.TabIndex = 43
        Me.ShapeContainer13.TabStop = False
        Me.LineShape17.BorderStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.LineShape17.BorderWidth = 2
        Me.LineShape17.Name = "LineShape3"
        Me.LineShape17.X1 = 60
        Me.LineShape17.X2 = 83
        Me.LineShape17.Y1 = 154
        Me.LineShape17.Y2 = 250
        Me.LineShape18.BorderStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.LineShape18.BorderWidth = 2
        Me.LineShape18.Name = "LineShape1"
        Me.LineShape18.X1 = 83
        Me.LineShape18.X2 = 60
        Me.LineShape18.Y1 = 40
        Me.LineShape18.Y2 = 136
        Me.RectangleShape17.FillColor = System.Drawing.SystemColors.ControlLightLight
        Me.RectangleShape17.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RectangleShape17.Location = New System.Drawing.Point(83, 39)
        Me.RectangleShape17.Name = "RectangleShape3"
        Me.RectangleShape17.Size = New System.Drawing.Size(50, 56)
        Me.RectangleShape18.FillColor = System.Drawing.SystemColors.ControlLightLight
        Me.RectangleShape18.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RectangleShape18.Location = New System.Drawing.Point(83, 39)
        Me.RectangleShape18.Name = "RectangleShape2"
        Me.RectangleShape18.Size = New System.Drawing.Size(50, 213)
        Me.RectangleShape19.FillColor = System.Drawing.SystemColors.Highlight
        Me.RectangleShape19.FillGradientColor = System.Drawing.Color.LightSkyBlue
        Me.RectangleShape19.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RectangleShape19.Location = New System.Drawing.Point(83, 39)
        Me.RectangleShape19.Name = "RectangleShape1"
        Me.RectangleShape19.Size = New System.Drawing.Size(50, 212)
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(18, 19)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(182, 322)
        Me.PictureBox6.TabIndex = 42
        Me.PictureBox6.TabStop = False
        Me.TabPage25.Controls.Add(Me.DataGridView6)
        Me.TabPage25.Location = New System.Drawing.Point(4, 22)
        Me.TabPage25.Name = "TabPage25"
        Me.TabPage25.Size = New System.Drawing.Size(219, 372)
        Me.TabPage25.TabIndex = 2
        Me.TabPage25.Text = "Status"
        Me.TabPage25.UseVisualStyleBackColor = True
        Me.DataGridView6.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView6.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn25})
        Me.DataGridView6.Location = New System.Drawing.Point(1, 8)
        Me.DataGridView6.Name = "DataGridView6"
        Me.DataGridView6.RowHeadersVisible = False
        Me.DataGridView6.Size = New System.Drawing.Size(215, 360)
        Me.DataGridView6.TabIndex = 2
        Me.DataGridViewTextBoxColumn21.HeaderText = "No"
        Me.DataGridViewTextBoxColumn21.MaxInputLength = 86400
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.Width = 50
        Me.DataGridViewTextBoxColumn22.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn22.MaxInputLength = 86400
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.Width = 50
        Me.DataGridViewTextBoxColumn23.HeaderText = "Time"
        Me.DataGridViewTextBoxColumn23.MaxInputLength = 86400
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.Width = 50
        Me.DataGridViewTextBoxColumn24.HeaderText = "Level"
        Me.DataGridViewTextBoxColumn24.MaxInputLength = 86400
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.Width = 50
        Me.DataGridViewTextBoxColumn25.HeaderText = "Temp"
        Me.DataGridViewTextBoxColumn25.MaxInputLength = 86400
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        Me.DataGridViewTextBoxColumn25.Width = 40
        Me.TabControl7.Controls.Add(Me.TabPage13)
        Me.TabControl7.Controls.Add(Me.TabPage14)
        Me.TabControl7.Controls.Add(Me.TabPage26)
        Me.TabControl7.Location = New System.Drawing.Point(254, 480)
        Me.TabControl7.Name = "TabControl7"
        Me.TabControl7.SelectedIndex = 0
        Me.TabControl7.Size = New System.Drawing.Size(227, 398)
        Me.TabControl7.TabIndex = 83
        Me.TabPage13.Controls.Add(Me.SLAVE_ADDR7)
        Me.TabPage13.Controls.Add(Me.Label87)
        Me.TabPage13.Controls.Add(Me.GroupBox18)
        Me.TabPage13.Controls.Add(Me.GroupBox19)
        Me.TabPage13.Controls.Add(Me.Label94)
        Me.TabPage13.Controls.Add(Me.Tank_name7)
        Me.TabPage13.Location = New System.Drawing.Point(4, 22)
        Me.TabPage13.Name = "TabPage13"
        Me.TabPage13.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage13.Size = New System.Drawing.Size(219, 372)
        Me.TabPage13.TabIndex = 0
        Me.TabPage13.Text = "Setup"
        Me.TabPage13.UseVisualStyleBackColor = True
        Me.SLAVE_ADDR7.Location = New System.Drawing.Point(91, 74)
        Me.SLAVE_ADDR7.MaxLength = 3
        Me.SLAVE_ADDR7.Name = "SLAVE_ADDR7"
        Me.SLAVE_ADDR7.Size = New System.Drawing.Size(39, 20)
        Me.SLAVE_ADDR7.TabIndex = 47
        Me.SLAVE_ADDR7.Text = "7"
        Me.SLAVE_ADDR7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label87.AutoSize = True
        Me.Label87.Location = New System.Drawing.Point(73, 58)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(75, 13)
        Me.Label87.TabIndex = 55
        Me.Label87.Text = "Slave Address"
        Me.GroupBox18.Controls.Add(Me.ChB_volume7)
        Me.GroupBox18.Controls.Add(Me.Radius7)
        Me.GroupBox18.Controls.Add(Me.TextBox76)
        Me.GroupBox18.Controls.Add(Me.Label88)
        Me.GroupBox18.Controls.Add(Me.Cube_w7)
        Me.GroupBox18.Controls.Add(Me.RB_cylinder7)
        Me.GroupBox18.Controls.Add(Me.TextBox78)
        Me.GroupBox18.Controls.Add(Me.RB_cube7)
        Me.GroupBox18.Controls.Add(Me.Cube_l7)
        Me.GroupBox18.Controls.Add(Me.TextBox80)
        Me.GroupBox18.Controls.Add(Me.Label89)
        Me.GroupBox18.Controls.Add(Me.Label90)
        Me.GroupBox18.Controls.Add(Me.ShapeContainer14)
        Me.GroupBox18.Location = New System.Drawing.Point(3, 228)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Size = New System.Drawing.Size(210, 113)
        Me.GroupBox18.TabIndex = 73
        Me.GroupBox18.TabStop = False
        Me.GroupBox18.Text = "Volume Set"
        Me.ChB_volume7.AutoSize = True
        Me.ChB_volume7.Location = New System.Drawing.Point(67, 0)
        Me.ChB_volume7.Name = "ChB_volume7"
        Me.ChB_volume7.Size = New System.Drawing.Size(15, 14)
        Me.ChB_volume7.TabIndex = 79
        Me.ChB_volume7.UseVisualStyleBackColor = True
        Me.Radius7.Location = New System.Drawing.Point(135, 82)
        Me.Radius7.MaxLength = 5
        Me.Radius7.Name = "Radius7"
        Me.Radius7.Size = New System.Drawing.Size(39, 20)
        Me.Radius7.TabIndex = 75
        Me.Radius7.Text = "50"
        Me.Radius7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox76.Enabled = False
        Me.TextBox76.Location = New System.Drawing.Point(175, 82)
        Me.TextBox76.Name = "TextBox76"
        Me.TextBox76.ReadOnly = True
        Me.TextBox76.Size = New System.Drawing.Size(23, 20)
        Me.TextBox76.TabIndex = 77
        Me.TextBox76.Text = "cm"
        Me.TextBox76.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label88.AutoSize = True
        Me.Label88.Location = New System.Drawing.Point(86, 85)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(43, 13)
        Me.Label88.TabIndex = 76
        Me.Label88.Text = "Radius:"
        Me.Cube_w7.Location = New System.Drawing.Point(135, 18)
        Me.Cube_w7.MaxLength = 5
        Me.Cube_w7.Name = "Cube_w7"
        Me.Cube_w7.Size = New System.Drawing.Size(39, 20)
        Me.Cube_w7.TabIndex = 69
        Me.Cube_w7.Text = "100"
        Me.Cube_w7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.RB_cylinder7.AutoSize = True
        Me.RB_cylinder7.Location = New System.Drawing.Point(8, 83)
        Me.RB_cylinder7.Name = "RB_cylinder7"
        Me.RB_cylinder7.Size = New System.Drawing.Size(62, 17)
        Me.RB_cylinder7.TabIndex = 1
        Me.RB_cylinder7.TabStop = True
        Me.RB_cylinder7.Text = "Cylinder"
        Me.RB_cylinder7.UseVisualStyleBackColor = True
        Me.TextBox78.Enabled = False
        Me.TextBox78.Location = New System.Drawing.Point(175, 18)
        Me.TextBox78.Name = "TextBox78"
        Me.TextBox78.ReadOnly = True
        Me.TextBox78.Size = New System.Drawing.Size(23, 20)
        Me.TextBox78.TabIndex = 73
        Me.TextBox78.Text = "cm"
        Me.TextBox78.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.RB_cube7.AllowDrop = True
        Me.RB_cube7.AutoSize = True
        Me.RB_cube7.Checked = True
        Me.RB_cube7.Location = New System.Drawing.Point(8, 45)
        Me.RB_cube7.Name = "RB_cube7"
        Me.RB_cube7.Size = New System.Drawing.Size(50, 17)
        Me.RB_cube7.TabIndex = 0
        Me.RB_cube7.TabStop = True
        Me.RB_cube7.Text = "Cube"
        Me.RB_cube7.UseVisualStyleBackColor = True
        Me.Cube_l7.Location = New System.Drawing.Point(135, 44)
        Me.Cube_l7.MaxLength = 5
        Me.Cube_l7.Name = "Cube_l7"
        Me.Cube_l7.Size = New System.Drawing.Size(39, 20)
        Me.Cube_l7.TabIndex = 70
        Me.Cube_l7.Text = "100"
        Me.Cube_l7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox80.Enabled = False
        Me.TextBox80.Location = New System.Drawing.Point(175, 44)
        Me.TextBox80.Name = "TextBox80"
        Me.TextBox80.ReadOnly = True
        Me.TextBox80.Size = New System.Drawing.Size(23, 20)
        Me.TextBox80.TabIndex = 74
        Me.TextBox80.Text = "cm"
        Me.TextBox80.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label89.AutoSize = True
        Me.Label89.Location = New System.Drawing.Point(86, 47)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(43, 13)
        Me.Label89.TabIndex = 72
        Me.Label89.Text = "Lenght:"
        Me.Label90.AutoSize = True
        Me.Label90.Location = New System.Drawing.Point(94, 21)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(35, 13)
        Me.Label90.TabIndex = 71
        Me.Label90.Text = "Wide:"
        Me.ShapeContainer14.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer14.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer14.Name = "ShapeContainer14"
        Me.ShapeContainer14.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape19})
        Me.ShapeContainer14.Size = New System.Drawing.Size(204, 94)
        Me.ShapeContainer14.TabIndex = 78
        Me.ShapeContainer14.TabStop = False
        Me.LineShape19.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.LineShape19.BorderStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.LineShape19.Name = "LineShape2"
        Me.LineShape19.X1 = 5
        Me.LineShape19.X2 = 210
        Me.LineShape19.Y1 = 56
        Me.LineShape19.Y2 = 56
        Me.GroupBox19.Controls.Add(Me.Res_Empty7)
        Me.GroupBox19.Controls.Add(Me.Label91)
        Me.GroupBox19.Controls.Add(Me.Label92)
        Me.GroupBox19.Controls.Add(Me.RES7)
        Me.GroupBox19.Controls.Add(Me.FULL7)
        Me.GroupBox19.Controls.Add(Me.EMPTY7)
        Me.GroupBox19.Controls.Add(Me.Label93)
        Me.GroupBox19.Controls.Add(Me.Res_Full7)
        Me.GroupBox19.Location = New System.Drawing.Point(3, 117)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New System.Drawing.Size(210, 90)
        Me.GroupBox19.TabIndex = 71
        Me.GroupBox19.TabStop = False
        Me.GroupBox19.Text = "Level Set"
        Me.Res_Empty7.Enabled = False
        Me.Res_Empty7.Location = New System.Drawing.Point(176, 24)
        Me.Res_Empty7.Name = "Res_Empty7"
        Me.Res_Empty7.ReadOnly = True
    End Sub

End Class
