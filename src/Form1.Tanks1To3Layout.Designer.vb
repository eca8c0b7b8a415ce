Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeTanks1To3Layout()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        '
        'GroupBox6
        '
        Me.GroupBox6.Location = New System.Drawing.Point(3, 228)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(210, 113)
        Me.GroupBox6.TabIndex = 73
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Volume Set"
        '
        'ChB_volume
        '
        Me.ChB_volume.AutoSize = True
        Me.ChB_volume.Location = New System.Drawing.Point(67, 0)
        Me.ChB_volume.Name = "ChB_volume"
        Me.ChB_volume.Size = New System.Drawing.Size(15, 14)
        Me.ChB_volume.TabIndex = 79
        Me.ChB_volume.UseVisualStyleBackColor = True
        '
        'Radius
        '
        Me.Radius.Location = New System.Drawing.Point(135, 82)
        Me.Radius.MaxLength = 5
        Me.Radius.Name = "Radius"
        Me.Radius.Size = New System.Drawing.Size(39, 20)
        Me.Radius.TabIndex = 75
        Me.Radius.Text = "50"
        Me.Radius.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox9
        '
        Me.TextBox9.Enabled = False
        Me.TextBox9.Location = New System.Drawing.Point(175, 82)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.ReadOnly = True
        Me.TextBox9.Size = New System.Drawing.Size(23, 20)
        Me.TextBox9.TabIndex = 77
        Me.TextBox9.Text = "cm"
        Me.TextBox9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(86, 85)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(43, 13)
        Me.Label14.TabIndex = 76
        Me.Label14.Text = "Radius:"
        '
        'Cube_w
        '
        Me.Cube_w.Location = New System.Drawing.Point(135, 18)
        Me.Cube_w.MaxLength = 5
        Me.Cube_w.Name = "Cube_w"
        Me.Cube_w.Size = New System.Drawing.Size(39, 20)
        Me.Cube_w.TabIndex = 69
        Me.Cube_w.Text = "100"
        Me.Cube_w.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RB_cylinder
        '
        Me.RB_cylinder.AutoSize = True
        Me.RB_cylinder.Location = New System.Drawing.Point(8, 83)
        Me.RB_cylinder.Name = "RB_cylinder"
        Me.RB_cylinder.Size = New System.Drawing.Size(62, 17)
        Me.RB_cylinder.TabIndex = 1
        Me.RB_cylinder.TabStop = True
        Me.RB_cylinder.Text = "Cylinder"
        Me.RB_cylinder.UseVisualStyleBackColor = True
        '
        'TextBox5
        '
        Me.TextBox5.Enabled = False
        Me.TextBox5.Location = New System.Drawing.Point(175, 18)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.ReadOnly = True
        Me.TextBox5.Size = New System.Drawing.Size(23, 20)
        Me.TextBox5.TabIndex = 73
        Me.TextBox5.Text = "cm"
        Me.TextBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RB_cube
        '
        Me.RB_cube.AllowDrop = True
        Me.RB_cube.AutoSize = True
        Me.RB_cube.Checked = True
        Me.RB_cube.Location = New System.Drawing.Point(8, 45)
        Me.RB_cube.Name = "RB_cube"
        Me.RB_cube.Size = New System.Drawing.Size(50, 17)
        Me.RB_cube.TabIndex = 0
        Me.RB_cube.TabStop = True
        Me.RB_cube.Text = "Cube"
        Me.RB_cube.UseVisualStyleBackColor = True
        '
        'Cube_l
        '
        Me.Cube_l.Location = New System.Drawing.Point(135, 44)
        Me.Cube_l.MaxLength = 5
        Me.Cube_l.Name = "Cube_l"
        Me.Cube_l.Size = New System.Drawing.Size(39, 20)
        Me.Cube_l.TabIndex = 70
        Me.Cube_l.Text = "100"
        Me.Cube_l.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox7
        '
        Me.TextBox7.Enabled = False
        Me.TextBox7.Location = New System.Drawing.Point(175, 44)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.ReadOnly = True
        Me.TextBox7.Size = New System.Drawing.Size(23, 20)
        Me.TextBox7.TabIndex = 74
        Me.TextBox7.Text = "cm"
        Me.TextBox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(86, 47)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(43, 13)
        Me.Label13.TabIndex = 72
        Me.Label13.Text = "Lenght:"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(94, 21)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(35, 13)
        Me.Label12.TabIndex = 71
        Me.Label12.Text = "Wide:"
        '
        'ShapeContainer2
        '
        Me.ShapeContainer2.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer2.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer2.Name = "ShapeContainer2"
        Me.ShapeContainer2.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape2})
        Me.ShapeContainer2.Size = New System.Drawing.Size(204, 94)
        Me.ShapeContainer2.TabIndex = 78
        Me.ShapeContainer2.TabStop = False
        '
        'LineShape2
        '
        Me.LineShape2.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.LineShape2.BorderStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.LineShape2.Name = "LineShape2"
        Me.LineShape2.X1 = 5
        Me.LineShape2.X2 = 210
        Me.LineShape2.Y1 = 56
        Me.LineShape2.Y2 = 56
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Res_Empty)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.RES)
        Me.GroupBox2.Controls.Add(Me.FULL)
        Me.GroupBox2.Controls.Add(Me.EMPTY)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.Res_Full)
        Me.GroupBox2.Location = New System.Drawing.Point(3, 117)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(210, 90)
        Me.GroupBox2.TabIndex = 71
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Level Set"
        '
        'Res_Empty
        '
        Me.Res_Empty.Enabled = False
        Me.Res_Empty.Location = New System.Drawing.Point(176, 24)
        Me.Res_Empty.Name = "Res_Empty"
        Me.Res_Empty.ReadOnly = True
        Me.Res_Empty.Size = New System.Drawing.Size(23, 20)
        Me.Res_Empty.TabIndex = 65
        Me.Res_Empty.Text = "cm"
        Me.Res_Empty.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Res_Full
        '
        Me.Res_Full.Enabled = False
        Me.Res_Full.Location = New System.Drawing.Point(177, 50)
        Me.Res_Full.Name = "Res_Full"
        Me.Res_Full.ReadOnly = True
        Me.Res_Full.Size = New System.Drawing.Size(23, 20)
        Me.Res_Full.TabIndex = 66
        Me.Res_Full.Text = "cm"
        Me.Res_Full.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(80, 8)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(63, 13)
        Me.Label6.TabIndex = 70
        Me.Label6.Text = "Tank Name"
        '
        'Tank_name
        '
        Me.Tank_name.Location = New System.Drawing.Point(43, 24)
        Me.Tank_name.MaxLength = 20
        Me.Tank_name.Name = "Tank_name"
        Me.Tank_name.Size = New System.Drawing.Size(131, 20)
        Me.Tank_name.TabIndex = 69
        Me.Tank_name.Text = "Tank 1"
        Me.Tank_name.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.GB_tank)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(219, 372)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Monitoring"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'TabPage11
        '
        Me.TabPage11.Controls.Add(Me.DataGridView1)
        Me.TabPage11.Location = New System.Drawing.Point(4, 22)
        Me.TabPage11.Name = "TabPage11"
        Me.TabPage11.Size = New System.Drawing.Size(219, 372)
        Me.TabPage11.TabIndex = 2
        Me.TabPage11.Text = "Status"
        Me.TabPage11.UseVisualStyleBackColor = True
        '
        'DataGridView1
        '
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column5, Me.Column2, Me.Column3, Me.Column4})
        Me.DataGridView1.Location = New System.Drawing.Point(1, 8)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.Size = New System.Drawing.Size(215, 360)
        Me.DataGridView1.TabIndex = 0
        '
        'Column1
        '
        Me.Column1.HeaderText = "No"
        Me.Column1.MaxInputLength = 86400
        Me.Column1.Name = "Column1"
        Me.Column1.Width = 50
        '
        'Column5
        '
        Me.Column5.HeaderText = "Date"
        Me.Column5.MaxInputLength = 86400
        Me.Column5.Name = "Column5"
        Me.Column5.Width = 50
        '
        'Column2
        '
        Me.Column2.HeaderText = "Time"
        Me.Column2.MaxInputLength = 86400
        Me.Column2.Name = "Column2"
        Me.Column2.Width = 50
        '
        'Column3
        '
        Me.Column3.HeaderText = "Level"
        Me.Column3.MaxInputLength = 86400
        Me.Column3.Name = "Column3"
        Me.Column3.Width = 50
        '
        'Column4
        '
        Me.Column4.HeaderText = "Temp"
        Me.Column4.MaxInputLength = 86400
        Me.Column4.Name = "Column4"
        Me.Column4.Width = 40
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.FileName = "Setting Parameters"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "Setting Parameters"
        '
        'ShapeContainer3
        '
        Me.ShapeContainer3.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer3.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer3.Name = "ShapeContainer3"
        Me.ShapeContainer3.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape4})
        Me.ShapeContainer3.Size = New System.Drawing.Size(1216, 929)
        Me.ShapeContainer3.TabIndex = 48
        Me.ShapeContainer3.TabStop = False
        '
        'RectangleShape4
        '
        Me.RectangleShape4.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.RectangleShape4.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.RectangleShape4.BorderColor = System.Drawing.SystemColors.ScrollBar
        Me.RectangleShape4.FillColor = System.Drawing.SystemColors.Window
        Me.RectangleShape4.FillGradientColor = System.Drawing.Color.Gainsboro
        Me.RectangleShape4.FillGradientStyle = Microsoft.VisualBasic.PowerPacks.FillGradientStyle.Vertical
        Me.RectangleShape4.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RectangleShape4.Location = New System.Drawing.Point(0, 0)
        Me.RectangleShape4.Name = "RectangleShape4"
        Me.RectangleShape4.Size = New System.Drawing.Size(1216, 23)
        '
        'Timer1
        '
        Me.Timer1.Interval = 200
        '
        'TabControl2
        '
        Me.TabControl2.Controls.Add(Me.TabPage3)
        Me.TabControl2.Controls.Add(Me.TabPage4)
        Me.TabControl2.Controls.Add(Me.TabPage21)
        Me.TabControl2.Location = New System.Drawing.Point(254, 60)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(227, 398)
        Me.TabControl2.TabIndex = 77
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.SLAVE_ADDR2)
        Me.TabPage3.Controls.Add(Me.Label10)
        Me.TabPage3.Controls.Add(Me.GroupBox1)
        Me.TabPage3.Controls.Add(Me.GroupBox5)
        Me.TabPage3.Controls.Add(Me.Label26)
        Me.TabPage3.Controls.Add(Me.Tank_name2)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(219, 372)
        Me.TabPage3.TabIndex = 0
        Me.TabPage3.Text = "Setup"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'SLAVE_ADDR2
        '
        Me.SLAVE_ADDR2.Location = New System.Drawing.Point(91, 74)
        Me.SLAVE_ADDR2.MaxLength = 3
        Me.SLAVE_ADDR2.Name = "SLAVE_ADDR2"
        Me.SLAVE_ADDR2.Size = New System.Drawing.Size(39, 20)
        Me.SLAVE_ADDR2.TabIndex = 47
        Me.SLAVE_ADDR2.Text = "2"
        Me.SLAVE_ADDR2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(73, 58)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(75, 13)
        Me.Label10.TabIndex = 55
        Me.Label10.Text = "Slave Address"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ChB_volume2)
        Me.GroupBox1.Controls.Add(Me.Radius2)
        Me.GroupBox1.Controls.Add(Me.TextBox3)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.Cube_w2)
        Me.GroupBox1.Controls.Add(Me.RB_cylinder2)
        Me.GroupBox1.Controls.Add(Me.TextBox6)
        Me.GroupBox1.Controls.Add(Me.RB_cube2)
        Me.GroupBox1.Controls.Add(Me.Cube_l2)
        Me.GroupBox1.Controls.Add(Me.TextBox10)
        Me.GroupBox1.Controls.Add(Me.Label19)
        Me.GroupBox1.Controls.Add(Me.Label20)
        Me.GroupBox1.Controls.Add(Me.ShapeContainer4)
        Me.GroupBox1.Location = New System.Drawing.Point(3, 228)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(210, 113)
        Me.GroupBox1.TabIndex = 73
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Volume Set"
        '
        'ChB_volume2
        '
        Me.ChB_volume2.AutoSize = True
        Me.ChB_volume2.Location = New System.Drawing.Point(67, 0)
        Me.ChB_volume2.Name = "ChB_volume2"
        Me.ChB_volume2.Size = New System.Drawing.Size(15, 14)
        Me.ChB_volume2.TabIndex = 79
        Me.ChB_volume2.UseVisualStyleBackColor = True
        '
        'Radius2
        '
        Me.Radius2.Location = New System.Drawing.Point(135, 82)
        Me.Radius2.MaxLength = 5
        Me.Radius2.Name = "Radius2"
        Me.Radius2.Size = New System.Drawing.Size(39, 20)
        Me.Radius2.TabIndex = 75
        Me.Radius2.Text = "50"
        Me.Radius2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3
        '
        Me.TextBox3.Enabled = False
        Me.TextBox3.Location = New System.Drawing.Point(175, 82)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.Size = New System.Drawing.Size(23, 20)
        Me.TextBox3.TabIndex = 77
        Me.TextBox3.Text = "cm"
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(86, 85)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(43, 13)
        Me.Label11.TabIndex = 76
        Me.Label11.Text = "Radius:"
        '
        'Cube_w2
        '
        Me.Cube_w2.Location = New System.Drawing.Point(135, 18)
        Me.Cube_w2.MaxLength = 5
        Me.Cube_w2.Name = "Cube_w2"
        Me.Cube_w2.Size = New System.Drawing.Size(39, 20)
        Me.Cube_w2.TabIndex = 69
        Me.Cube_w2.Text = "100"
        Me.Cube_w2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RB_cylinder2
        '
        Me.RB_cylinder2.AutoSize = True
        Me.RB_cylinder2.Location = New System.Drawing.Point(8, 83)
        Me.RB_cylinder2.Name = "RB_cylinder2"
        Me.RB_cylinder2.Size = New System.Drawing.Size(62, 17)
        Me.RB_cylinder2.TabIndex = 1
        Me.RB_cylinder2.TabStop = True
        Me.RB_cylinder2.Text = "Cylinder"
        Me.RB_cylinder2.UseVisualStyleBackColor = True
        '
        'TextBox6
        '
        Me.TextBox6.Enabled = False
        Me.TextBox6.Location = New System.Drawing.Point(175, 18)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.ReadOnly = True
        Me.TextBox6.Size = New System.Drawing.Size(23, 20)
        Me.TextBox6.TabIndex = 73
        Me.TextBox6.Text = "cm"
        Me.TextBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RB_cube2
        '
        Me.RB_cube2.AllowDrop = True
        Me.RB_cube2.AutoSize = True
        Me.RB_cube2.Checked = True
        Me.RB_cube2.Location = New System.Drawing.Point(8, 45)
        Me.RB_cube2.Name = "RB_cube2"
        Me.RB_cube2.Size = New System.Drawing.Size(50, 17)
        Me.RB_cube2.TabIndex = 0
        Me.RB_cube2.TabStop = True
        Me.RB_cube2.Text = "Cube"
        Me.RB_cube2.UseVisualStyleBackColor = True
        '
        'Cube_l2
        '
        Me.Cube_l2.Location = New System.Drawing.Point(135, 44)
        Me.Cube_l2.MaxLength = 5
        Me.Cube_l2.Name = "Cube_l2"
        Me.Cube_l2.Size = New System.Drawing.Size(39, 20)
        Me.Cube_l2.TabIndex = 70
        Me.Cube_l2.Text = "100"
        Me.Cube_l2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox10
        '
        Me.TextBox10.Enabled = False
        Me.TextBox10.Location = New System.Drawing.Point(175, 44)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.ReadOnly = True
        Me.TextBox10.Size = New System.Drawing.Size(23, 20)
        Me.TextBox10.TabIndex = 74
        Me.TextBox10.Text = "cm"
        Me.TextBox10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(86, 47)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(43, 13)
        Me.Label19.TabIndex = 72
        Me.Label19.Text = "Lenght:"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(94, 21)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(35, 13)
        Me.Label20.TabIndex = 71
        Me.Label20.Text = "Wide:"
        '
        'ShapeContainer4
        '
        Me.ShapeContainer4.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer4.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer4.Name = "ShapeContainer4"
        Me.ShapeContainer4.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape4})
        Me.ShapeContainer4.Size = New System.Drawing.Size(204, 94)
        Me.ShapeContainer4.TabIndex = 78
        Me.ShapeContainer4.TabStop = False
        '
        'LineShape4
        '
        Me.LineShape4.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.LineShape4.BorderStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.LineShape4.Name = "LineShape2"
        Me.LineShape4.X1 = 5
        Me.LineShape4.X2 = 210
        Me.LineShape4.Y1 = 56
        Me.LineShape4.Y2 = 56
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Res_Empty2)
        Me.GroupBox5.Controls.Add(Me.Label23)
        Me.GroupBox5.Controls.Add(Me.Label24)
        Me.GroupBox5.Controls.Add(Me.RES2)
        Me.GroupBox5.Controls.Add(Me.FULL2)
        Me.GroupBox5.Controls.Add(Me.EMPTY2)
        Me.GroupBox5.Controls.Add(Me.Label25)
        Me.GroupBox5.Controls.Add(Me.Res_Full2)
        Me.GroupBox5.Location = New System.Drawing.Point(3, 117)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(210, 90)
        Me.GroupBox5.TabIndex = 71
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Level Set"
        '
        'Res_Empty2
        '
        Me.Res_Empty2.Enabled = False
        Me.Res_Empty2.Location = New System.Drawing.Point(176, 24)
        Me.Res_Empty2.Name = "Res_Empty2"
        Me.Res_Empty2.ReadOnly = True
        Me.Res_Empty2.Size = New System.Drawing.Size(23, 20)
        Me.Res_Empty2.TabIndex = 65
        Me.Res_Empty2.Text = "cm"
        Me.Res_Empty2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(87, 53)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(41, 13)
        Me.Label23.TabIndex = 57
        Me.Label23.Text = "(Full) F:"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(8, 25)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(57, 13)
        Me.Label24.TabIndex = 44
        Me.Label24.Text = "Resolution"
        '
        'RES2
        '
        Me.RES2.FormattingEnabled = True
        Me.RES2.Items.AddRange(New Object() {"cm", "mm"})
        Me.RES2.Location = New System.Drawing.Point(12, 42)
        Me.RES2.Name = "RES2"
        Me.RES2.Size = New System.Drawing.Size(47, 21)
        Me.RES2.TabIndex = 41
        Me.RES2.Text = "cm"
        '
        'FULL2
        '
        Me.FULL2.Location = New System.Drawing.Point(137, 50)
        Me.FULL2.MaxLength = 5
        Me.FULL2.Name = "FULL2"
        Me.FULL2.Size = New System.Drawing.Size(39, 20)
        Me.FULL2.TabIndex = 49
        Me.FULL2.Text = "1150"
        Me.FULL2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'EMPTY2
        '
        Me.EMPTY2.Location = New System.Drawing.Point(137, 24)
        Me.EMPTY2.MaxLength = 5
        Me.EMPTY2.Name = "EMPTY2"
        Me.EMPTY2.Size = New System.Drawing.Size(38, 20)
        Me.EMPTY2.TabIndex = 48
        Me.EMPTY2.Text = "1200"
        Me.EMPTY2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(73, 27)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(55, 13)
        Me.Label25.TabIndex = 56
        Me.Label25.Text = "(Empty) E:"
        '
        'Res_Full2
        '
        Me.Res_Full2.Enabled = False
        Me.Res_Full2.Location = New System.Drawing.Point(177, 50)
        Me.Res_Full2.Name = "Res_Full2"
        Me.Res_Full2.ReadOnly = True
        Me.Res_Full2.Size = New System.Drawing.Size(23, 20)
        Me.Res_Full2.TabIndex = 66
        Me.Res_Full2.Text = "cm"
        Me.Res_Full2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(80, 8)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(63, 13)
        Me.Label26.TabIndex = 70
        Me.Label26.Text = "Tank Name"
        '
        'Tank_name2
        '
        Me.Tank_name2.Location = New System.Drawing.Point(43, 24)
        Me.Tank_name2.MaxLength = 20
        Me.Tank_name2.Name = "Tank_name2"
        Me.Tank_name2.Size = New System.Drawing.Size(131, 20)
        Me.Tank_name2.TabIndex = 69
        Me.Tank_name2.Text = "Tank 2"
        Me.Tank_name2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.GB_tank2)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(219, 372)
        Me.TabPage4.TabIndex = 1
        Me.TabPage4.Text = "Monitoring"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'GB_tank2
        '
        Me.GB_tank2.Controls.Add(Me.Label27)
        Me.GB_tank2.Controls.Add(Me.L_analog2)
        Me.GB_tank2.Controls.Add(Me.L_temp2)
        Me.GB_tank2.Controls.Add(Me.TextBox18)
        Me.GB_tank2.Controls.Add(Me.Res_tank_level2)
        Me.GB_tank2.Controls.Add(Me.Tank_volume2)
        Me.GB_tank2.Controls.Add(Me.E_monitor2)
        Me.GB_tank2.Controls.Add(Me.F_monitor2)
        Me.GB_tank2.Controls.Add(Me.darsadm2)
        Me.GB_tank2.Controls.Add(Me.Tank_level2)
        Me.GB_tank2.Controls.Add(Me.Label33)
        Me.GB_tank2.Controls.Add(Me.ShapeContainer5)
        Me.GB_tank2.Controls.Add(Me.PictureBox2)
        Me.GB_tank2.Location = New System.Drawing.Point(3, 6)
        Me.GB_tank2.Name = "GB_tank2"
        Me.GB_tank2.Size = New System.Drawing.Size(211, 363)
        Me.GB_tank2.TabIndex = 6
        Me.GB_tank2.TabStop = False
        Me.GB_tank2.Text = "Tank 2"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(105, 338)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(13, 13)
        Me.Label27.TabIndex = 78
        Me.Label27.Text = "="
        '
        'L_analog2
        '
        Me.L_analog2.AutoSize = True
        Me.L_analog2.Location = New System.Drawing.Point(32, 254)
        Me.L_analog2.Name = "L_analog2"
        Me.L_analog2.Size = New System.Drawing.Size(52, 13)
        Me.L_analog2.TabIndex = 77
        Me.L_analog2.Text = "00.00 mA"
        '
        'L_temp2
        '
        Me.L_temp2.AutoSize = True
        Me.L_temp2.Location = New System.Drawing.Point(34, 56)
        Me.L_temp2.Name = "L_temp2"
        Me.L_temp2.Size = New System.Drawing.Size(33, 13)
        Me.L_temp2.TabIndex = 76
        Me.L_temp2.Text = "00 °C"
        '
        'TextBox18
        '
        Me.TextBox18.Enabled = False
        Me.TextBox18.Location = New System.Drawing.Point(182, 335)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.ReadOnly = True
        Me.TextBox18.Size = New System.Drawing.Size(23, 20)
        Me.TextBox18.TabIndex = 73
        Me.TextBox18.Text = "m3"
        Me.TextBox18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Res_tank_level2
        '
        Me.Res_tank_level2.Enabled = False
        Me.Res_tank_level2.Location = New System.Drawing.Point(80, 335)
        Me.Res_tank_level2.Name = "Res_tank_level2"
        Me.Res_tank_level2.ReadOnly = True
        Me.Res_tank_level2.Size = New System.Drawing.Size(23, 20)
        Me.Res_tank_level2.TabIndex = 72
        Me.Res_tank_level2.Text = "cm"
        Me.Res_tank_level2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tank_volume2
        '
        Me.Tank_volume2.BackColor = System.Drawing.SystemColors.Control
        Me.Tank_volume2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Tank_volume2.Enabled = False
        Me.Tank_volume2.Location = New System.Drawing.Point(120, 335)
        Me.Tank_volume2.Name = "Tank_volume2"
        Me.Tank_volume2.ReadOnly = True
        Me.Tank_volume2.Size = New System.Drawing.Size(63, 20)
        Me.Tank_volume2.TabIndex = 69
        Me.Tank_volume2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'E_monitor2
        '
        Me.E_monitor2.AutoSize = True
        Me.E_monitor2.Location = New System.Drawing.Point(25, 155)
        Me.E_monitor2.Name = "E_monitor2"
        Me.E_monitor2.Size = New System.Drawing.Size(61, 13)
        Me.E_monitor2.TabIndex = 46
        Me.E_monitor2.Text = "E=0000 cm"
        '
        'F_monitor2
        '
        Me.F_monitor2.AutoSize = True
        Me.F_monitor2.Location = New System.Drawing.Point(138, 99)
        Me.F_monitor2.Name = "F_monitor2"
        Me.F_monitor2.Size = New System.Drawing.Size(60, 13)
        Me.F_monitor2.TabIndex = 45
        Me.F_monitor2.Text = "F=0000 cm"
        '
        'darsadm2
        '
        Me.darsadm2.AutoSize = True
        Me.darsadm2.Location = New System.Drawing.Point(97, 238)
        Me.darsadm2.Name = "darsadm2"
        Me.darsadm2.Size = New System.Drawing.Size(21, 13)
        Me.darsadm2.TabIndex = 44
        Me.darsadm2.Text = "0%"
        '
        'Tank_level2
        '
        Me.Tank_level2.BackColor = System.Drawing.SystemColors.Control
        Me.Tank_level2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Tank_level2.Enabled = False
        Me.Tank_level2.Location = New System.Drawing.Point(43, 335)
        Me.Tank_level2.Name = "Tank_level2"
        Me.Tank_level2.ReadOnly = True
        Me.Tank_level2.Size = New System.Drawing.Size(38, 20)
        Me.Tank_level2.TabIndex = 38
        Me.Tank_level2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(4, 338)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(36, 13)
        Me.Label33.TabIndex = 35
        Me.Label33.Text = "Level:"
        '
        'ShapeContainer5
        '
        Me.ShapeContainer5.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer5.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer5.Name = "ShapeContainer5"
        Me.ShapeContainer5.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape5, Me.LineShape6, Me.RectangleShape5, Me.RectangleShape6, Me.RectangleShape7})
        Me.ShapeContainer5.Size = New System.Drawing.Size(205, 344)
        Me.ShapeContainer5.TabIndex = 43
        Me.ShapeContainer5.TabStop = False
        '
        'LineShape5
        '
        Me.LineShape5.BorderStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.LineShape5.BorderWidth = 2
        Me.LineShape5.Name = "LineShape3"
        Me.LineShape5.X1 = 60
        Me.LineShape5.X2 = 83
        Me.LineShape5.Y1 = 154
        Me.LineShape5.Y2 = 250
        '
        'LineShape6
        '
        Me.LineShape6.BorderStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.LineShape6.BorderWidth = 2
        Me.LineShape6.Name = "LineShape1"
        Me.LineShape6.X1 = 83
        Me.LineShape6.X2 = 60
        Me.LineShape6.Y1 = 40
        Me.LineShape6.Y2 = 136
        '
        'RectangleShape5
        '
        Me.RectangleShape5.FillColor = System.Drawing.SystemColors.ControlLightLight
        Me.RectangleShape5.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RectangleShape5.Location = New System.Drawing.Point(83, 39)
        Me.RectangleShape5.Name = "RectangleShape3"
        Me.RectangleShape5.Size = New System.Drawing.Size(50, 56)
        '
        'RectangleShape6
        '
        Me.RectangleShape6.FillColor = System.Drawing.SystemColors.ControlLightLight
        Me.RectangleShape6.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RectangleShape6.Location = New System.Drawing.Point(83, 39)
        Me.RectangleShape6.Name = "RectangleShape2"
        Me.RectangleShape6.Size = New System.Drawing.Size(50, 213)
        '
        'RectangleShape7
        '
        Me.RectangleShape7.FillColor = System.Drawing.SystemColors.Highlight
        Me.RectangleShape7.FillGradientColor = System.Drawing.Color.LightSkyBlue
        Me.RectangleShape7.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RectangleShape7.Location = New System.Drawing.Point(83, 39)
        Me.RectangleShape7.Name = "RectangleShape1"
        Me.RectangleShape7.Size = New System.Drawing.Size(50, 212)
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(18, 19)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(182, 322)
        Me.PictureBox2.TabIndex = 42
        Me.PictureBox2.TabStop = False
        '
        'TabPage21
        '
        Me.TabPage21.Controls.Add(Me.DataGridView2)
        Me.TabPage21.Location = New System.Drawing.Point(4, 22)
        Me.TabPage21.Name = "TabPage21"
        Me.TabPage21.Size = New System.Drawing.Size(219, 372)
        Me.TabPage21.TabIndex = 2
        Me.TabPage21.Text = "Status"
        Me.TabPage21.UseVisualStyleBackColor = True
        '
        'DataGridView2
        '
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5})
        Me.DataGridView2.Location = New System.Drawing.Point(1, 8)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.RowHeadersVisible = False
        Me.DataGridView2.Size = New System.Drawing.Size(215, 360)
        Me.DataGridView2.TabIndex = 2
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.HeaderText = "No"
        Me.DataGridViewTextBoxColumn1.MaxInputLength = 86400
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Width = 50
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn2.MaxInputLength = 86400
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Width = 50
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.HeaderText = "Time"
        Me.DataGridViewTextBoxColumn3.MaxInputLength = 86400
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Width = 50
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.HeaderText = "Level"
        Me.DataGridViewTextBoxColumn4.MaxInputLength = 86400
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.Width = 50
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.HeaderText = "Temp"
        Me.DataGridViewTextBoxColumn5.MaxInputLength = 86400
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.Width = 40
        '
        'TabControl3
        '
        Me.TabControl3.Controls.Add(Me.TabPage5)
        Me.TabControl3.Controls.Add(Me.TabPage6)
        Me.TabControl3.Controls.Add(Me.TabPage22)
        Me.TabControl3.Location = New System.Drawing.Point(496, 60)
        Me.TabControl3.Name = "TabControl3"
        Me.TabControl3.SelectedIndex = 0
        Me.TabControl3.Size = New System.Drawing.Size(227, 398)
        Me.TabControl3.TabIndex = 78
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.SLAVE_ADDR3)
        Me.TabPage5.Controls.Add(Me.Label5)
        Me.TabPage5.Controls.Add(Me.GroupBox8)
        Me.TabPage5.Controls.Add(Me.GroupBox9)
        Me.TabPage5.Controls.Add(Me.Label34)
        Me.TabPage5.Controls.Add(Me.Tank_name3)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(219, 372)
        Me.TabPage5.TabIndex = 0
        Me.TabPage5.Text = "Setup"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'SLAVE_ADDR3
        '
        Me.SLAVE_ADDR3.Location = New System.Drawing.Point(91, 74)
        Me.SLAVE_ADDR3.MaxLength = 3
        Me.SLAVE_ADDR3.Name = "SLAVE_ADDR3"
        Me.SLAVE_ADDR3.Size = New System.Drawing.Size(39, 20)
        Me.SLAVE_ADDR3.TabIndex = 47
        Me.SLAVE_ADDR3.Text = "3"
        Me.SLAVE_ADDR3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(73, 58)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(75, 13)
        Me.Label5.TabIndex = 55
        Me.Label5.Text = "Slave Address"
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.ChB_volume3)
        Me.GroupBox8.Controls.Add(Me.Radius3)
        Me.GroupBox8.Controls.Add(Me.TextBox4)
        Me.GroupBox8.Controls.Add(Me.Label16)
        Me.GroupBox8.Controls.Add(Me.Cube_w3)
        Me.GroupBox8.Controls.Add(Me.RB_cylinder3)
        Me.GroupBox8.Controls.Add(Me.TextBox12)
        Me.GroupBox8.Controls.Add(Me.RB_cube3)
        Me.GroupBox8.Controls.Add(Me.Cube_l3)
        Me.GroupBox8.Controls.Add(Me.TextBox14)
        Me.GroupBox8.Controls.Add(Me.Label28)
        Me.GroupBox8.Controls.Add(Me.Label29)
        Me.GroupBox8.Controls.Add(Me.ShapeContainer6)
        Me.GroupBox8.Location = New System.Drawing.Point(3, 228)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(210, 113)
        Me.GroupBox8.TabIndex = 73
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Volume Set"
        '
        'ChB_volume3
        '
        Me.ChB_volume3.AutoSize = True
        Me.ChB_volume3.Location = New System.Drawing.Point(67, 0)
        Me.ChB_volume3.Name = "ChB_volume3"
        Me.ChB_volume3.Size = New System.Drawing.Size(15, 14)
        Me.ChB_volume3.TabIndex = 79
        Me.ChB_volume3.UseVisualStyleBackColor = True
        '
        'Radius3
        '
        Me.Radius3.Location = New System.Drawing.Point(135, 82)
        Me.Radius3.MaxLength = 5
        Me.Radius3.Name = "Radius3"
        Me.Radius3.Size = New System.Drawing.Size(39, 20)
        Me.Radius3.TabIndex = 75
        Me.Radius3.Text = "50"
        Me.Radius3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox4
        '
        Me.TextBox4.Enabled = False
        Me.TextBox4.Location = New System.Drawing.Point(175, 82)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.ReadOnly = True
        Me.TextBox4.Size = New System.Drawing.Size(23, 20)
        Me.TextBox4.TabIndex = 77
        Me.TextBox4.Text = "cm"
        Me.TextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(86, 85)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(43, 13)
        Me.Label16.TabIndex = 76
        Me.Label16.Text = "Radius:"
        '
        'Cube_w3
        '
        Me.Cube_w3.Location = New System.Drawing.Point(135, 18)
        Me.Cube_w3.MaxLength = 5
        Me.Cube_w3.Name = "Cube_w3"
        Me.Cube_w3.Size = New System.Drawing.Size(39, 20)
        Me.Cube_w3.TabIndex = 69
        Me.Cube_w3.Text = "100"
        Me.Cube_w3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RB_cylinder3
        '
        Me.RB_cylinder3.AutoSize = True
        Me.RB_cylinder3.Location = New System.Drawing.Point(8, 83)
        Me.RB_cylinder3.Name = "RB_cylinder3"
        Me.RB_cylinder3.Size = New System.Drawing.Size(62, 17)
        Me.RB_cylinder3.TabIndex = 1
        Me.RB_cylinder3.TabStop = True
        Me.RB_cylinder3.Text = "Cylinder"
        Me.RB_cylinder3.UseVisualStyleBackColor = True
        '
        'TextBox12
        '
        Me.TextBox12.Enabled = False
        Me.TextBox12.Location = New System.Drawing.Point(175, 18)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.ReadOnly = True
        Me.TextBox12.Size = New System.Drawing.Size(23, 20)
        Me.TextBox12.TabIndex = 73
        Me.TextBox12.Text = "cm"
        Me.TextBox12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RB_cube3
        '
        Me.RB_cube3.AllowDrop = True
        Me.RB_cube3.AutoSize = True
        Me.RB_cube3.Checked = True
        Me.RB_cube3.Location = New System.Drawing.Point(8, 45)
        Me.RB_cube3.Name = "RB_cube3"
        Me.RB_cube3.Size = New System.Drawing.Size(50, 17)
        Me.RB_cube3.TabIndex = 0
        Me.RB_cube3.TabStop = True
        Me.RB_cube3.Text = "Cube"
        Me.RB_cube3.UseVisualStyleBackColor = True
        '
        'Cube_l3
        '
        Me.Cube_l3.Location = New System.Drawing.Point(135, 44)
        Me.Cube_l3.MaxLength = 5
        Me.Cube_l3.Name = "Cube_l3"
        Me.Cube_l3.Size = New System.Drawing.Size(39, 20)
        Me.Cube_l3.TabIndex = 70
        Me.Cube_l3.Text = "100"
        Me.Cube_l3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox14
        '
        Me.TextBox14.Enabled = False
        Me.TextBox14.Location = New System.Drawing.Point(175, 44)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.ReadOnly = True
        Me.TextBox14.Size = New System.Drawing.Size(23, 20)
        Me.TextBox14.TabIndex = 74
        Me.TextBox14.Text = "cm"
        Me.TextBox14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(86, 47)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(43, 13)
        Me.Label28.TabIndex = 72
        Me.Label28.Text = "Lenght:"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(94, 21)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(35, 13)
        Me.Label29.TabIndex = 71
        Me.Label29.Text = "Wide:"
        '
        'ShapeContainer6
        '
        Me.ShapeContainer6.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer6.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer6.Name = "ShapeContainer6"
        Me.ShapeContainer6.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape7})
        Me.ShapeContainer6.Size = New System.Drawing.Size(204, 94)
        Me.ShapeContainer6.TabIndex = 78
        Me.ShapeContainer6.TabStop = False
        '
        'LineShape7
        '
        Me.LineShape7.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.LineShape7.BorderStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.LineShape7.Name = "LineShape2"
        Me.LineShape7.X1 = 5
        Me.LineShape7.X2 = 210
        Me.LineShape7.Y1 = 56
        Me.LineShape7.Y2 = 56
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.Res_Empty3)
        Me.GroupBox9.Controls.Add(Me.Label30)
        Me.GroupBox9.Controls.Add(Me.Label31)
        Me.GroupBox9.Controls.Add(Me.RES3)
        Me.GroupBox9.Controls.Add(Me.FULL3)
        Me.GroupBox9.Controls.Add(Me.EMPTY3)
        Me.GroupBox9.Controls.Add(Me.Label32)
        Me.GroupBox9.Controls.Add(Me.Res_Full3)
        Me.GroupBox9.Location = New System.Drawing.Point(3, 117)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(210, 90)
        Me.GroupBox9.TabIndex = 71
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Level Set"
        '
        'Res_Empty3
        '
        Me.Res_Empty3.Enabled = False
        Me.Res_Empty3.Location = New System.Drawing.Point(176, 24)
        Me.Res_Empty3.Name = "Res_Empty3"
        Me.Res_Empty3.ReadOnly = True
        Me.Res_Empty3.Size = New System.Drawing.Size(23, 20)
        Me.Res_Empty3.TabIndex = 65
        Me.Res_Empty3.Text = "cm"
        Me.Res_Empty3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(87, 53)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(41, 13)
        Me.Label30.TabIndex = 57
        Me.Label30.Text = "(Full) F:"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(8, 25)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(57, 13)
        Me.Label31.TabIndex = 44
        Me.Label31.Text = "Resolution"
        '
        'RES3
        '
        Me.RES3.FormattingEnabled = True
        Me.RES3.Items.AddRange(New Object() {"cm", "mm"})
        Me.RES3.Location = New System.Drawing.Point(12, 42)
        Me.RES3.Name = "RES3"
        Me.RES3.Size = New System.Drawing.Size(47, 21)
        Me.RES3.TabIndex = 41
        Me.RES3.Text = "cm"
        '
        'FULL3
        '
        Me.FULL3.Location = New System.Drawing.Point(137, 50)
        Me.FULL3.MaxLength = 5
        Me.FULL3.Name = "FULL3"
        Me.FULL3.Size = New System.Drawing.Size(39, 20)
        Me.FULL3.TabIndex = 49
        Me.FULL3.Text = "1150"
        Me.FULL3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'EMPTY3
        '
        Me.EMPTY3.Location = New System.Drawing.Point(137, 24)
        Me.EMPTY3.MaxLength = 5
        Me.EMPTY3.Name = "EMPTY3"
        Me.EMPTY3.Size = New System.Drawing.Size(38, 20)
        Me.EMPTY3.TabIndex = 48
    End Sub
End Class
