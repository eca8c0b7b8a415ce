Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified in the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeTanks9To10AndMenusLayout()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        '
        'ShapeContainer18
        '
        Me.ShapeContainer18.TabIndex = 78
        Me.ShapeContainer18.TabStop = False
        '
        'LineShape25
        '
        Me.LineShape25.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.LineShape25.BorderStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.LineShape25.Name = "LineShape2"
        Me.LineShape25.X1 = 5
        Me.LineShape25.X2 = 210
        Me.LineShape25.Y1 = 56
        Me.LineShape25.Y2 = 56
        '
        'GroupBox25
        '
        Me.GroupBox25.Controls.Add(Me.Res_Empty9)
        Me.GroupBox25.Controls.Add(Me.Label121)
        Me.GroupBox25.Controls.Add(Me.Label122)
        Me.GroupBox25.Controls.Add(Me.RES9)
        Me.GroupBox25.Controls.Add(Me.FULL9)
        Me.GroupBox25.Controls.Add(Me.EMPTY9)
        Me.GroupBox25.Controls.Add(Me.Label123)
        Me.GroupBox25.Controls.Add(Me.Res_Full9)
        Me.GroupBox25.Location = New System.Drawing.Point(3, 117)
        Me.GroupBox25.Name = "GroupBox25"
        Me.GroupBox25.Size = New System.Drawing.Size(210, 90)
        Me.GroupBox25.TabIndex = 71
        Me.GroupBox25.TabStop = False
        Me.GroupBox25.Text = "Level Set"
        '
        'Res_Empty9
        '
        Me.Res_Empty9.Enabled = False
        Me.Res_Empty9.Location = New System.Drawing.Point(176, 24)
        Me.Res_Empty9.Name = "Res_Empty9"
        Me.Res_Empty9.ReadOnly = True
        Me.Res_Empty9.Size = New System.Drawing.Size(23, 20)
        Me.Res_Empty9.TabIndex = 65
        Me.Res_Empty9.Text = "cm"
        Me.Res_Empty9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label121
        '
        Me.Label121.AutoSize = True
        Me.Label121.Location = New System.Drawing.Point(87, 53)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(41, 13)
        Me.Label121.TabIndex = 57
        Me.Label121.Text = "(Full) F:"
        '
        'Label122
        '
        Me.Label122.AutoSize = True
        Me.Label122.Location = New System.Drawing.Point(8, 25)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(57, 13)
        Me.Label122.TabIndex = 44
        Me.Label122.Text = "Resolution"
        '
        'RES9
        '
        Me.RES9.FormattingEnabled = True
        Me.RES9.Items.AddRange(New Object() {"cm", "mm"})
        Me.RES9.Location = New System.Drawing.Point(12, 42)
        Me.RES9.Name = "RES9"
        Me.RES9.Size = New System.Drawing.Size(47, 21)
        Me.RES9.TabIndex = 41
        Me.RES9.Text = "cm"
        '
        'FULL9
        '
        Me.FULL9.Location = New System.Drawing.Point(137, 50)
        Me.FULL9.MaxLength = 5
        Me.FULL9.Name = "FULL9"
        Me.FULL9.Size = New System.Drawing.Size(39, 20)
        Me.FULL9.TabIndex = 49
        Me.FULL9.Text = "1150"
        Me.FULL9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'EMPTY9
        '
        Me.EMPTY9.Location = New System.Drawing.Point(137, 24)
        Me.EMPTY9.MaxLength = 5
        Me.EMPTY9.Name = "EMPTY9"
        Me.EMPTY9.Size = New System.Drawing.Size(38, 20)
        Me.EMPTY9.TabIndex = 48
        Me.EMPTY9.Text = "1200"
        Me.EMPTY9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label123
        '
        Me.Label123.AutoSize = True
        Me.Label123.Location = New System.Drawing.Point(73, 27)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(55, 13)
        Me.Label123.TabIndex = 56
        Me.Label123.Text = "(Empty) E:"
        '
        'Res_Full9
        '
        Me.Res_Full9.Enabled = False
        Me.Res_Full9.Location = New System.Drawing.Point(177, 50)
        Me.Res_Full9.Name = "Res_Full9"
        Me.Res_Full9.ReadOnly = True
        Me.Res_Full9.Size = New System.Drawing.Size(23, 20)
        Me.Res_Full9.TabIndex = 66
        Me.Res_Full9.Text = "cm"
        Me.Res_Full9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label124
        '
        Me.Label124.AutoSize = True
        Me.Label124.Location = New System.Drawing.Point(80, 8)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(63, 13)
        Me.Label124.TabIndex = 70
        Me.Label124.Text = "Tank Name"
        '
        'Tank_name9
        '
        Me.Tank_name9.Location = New System.Drawing.Point(43, 24)
        Me.Tank_name9.MaxLength = 20
        Me.Tank_name9.Name = "Tank_name9"
        Me.Tank_name9.Size = New System.Drawing.Size(131, 20)
        Me.Tank_name9.TabIndex = 69
        Me.Tank_name9.Text = "Tank 9"
        Me.Tank_name9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TabPage18
        '
        Me.TabPage18.Controls.Add(Me.GB_tank9)
        Me.TabPage18.Location = New System.Drawing.Point(4, 22)
        Me.TabPage18.Name = "TabPage18"
        Me.TabPage18.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage18.Size = New System.Drawing.Size(219, 372)
        Me.TabPage18.TabIndex = 1
        Me.TabPage18.Text = "Monitoring"
        Me.TabPage18.UseVisualStyleBackColor = True
        '
        'GB_tank9
        '
        Me.GB_tank9.Controls.Add(Me.Label125)
        Me.GB_tank9.Controls.Add(Me.L_analog9)
        Me.GB_tank9.Controls.Add(Me.L_temp9)
        Me.GB_tank9.Controls.Add(Me.TextBox118)
        Me.GB_tank9.Controls.Add(Me.Res_tank_level9)
        Me.GB_tank9.Controls.Add(Me.Tank_volume9)
        Me.GB_tank9.Controls.Add(Me.E_monitor9)
        Me.GB_tank9.Controls.Add(Me.F_monitor9)
        Me.GB_tank9.Controls.Add(Me.darsadm9)
        Me.GB_tank9.Controls.Add(Me.Tank_level9)
        Me.GB_tank9.Controls.Add(Me.Label131)
        Me.GB_tank9.Controls.Add(Me.ShapeContainer19)
        Me.GB_tank9.Controls.Add(Me.PictureBox9)
        Me.GB_tank9.Location = New System.Drawing.Point(3, 6)
        Me.GB_tank9.Name = "GB_tank9"
        Me.GB_tank9.Size = New System.Drawing.Size(211, 363)
        Me.GB_tank9.TabIndex = 6
        Me.GB_tank9.TabStop = False
        Me.GB_tank9.Text = "Tank 9"
        '
        'Label125
        '
        Me.Label125.AutoSize = True
        Me.Label125.Location = New System.Drawing.Point(105, 338)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(13, 13)
        Me.Label125.TabIndex = 78
        Me.Label125.Text = "="
        '
        'L_analog9
        '
        Me.L_analog9.AutoSize = True
        Me.L_analog9.Location = New System.Drawing.Point(32, 254)
        Me.L_analog9.Name = "L_analog9"
        Me.L_analog9.Size = New System.Drawing.Size(52, 13)
        Me.L_analog9.TabIndex = 77
        Me.L_analog9.Text = "00.00 mA"
        '
        'L_temp9
        '
        Me.L_temp9.AutoSize = True
        Me.L_temp9.Location = New System.Drawing.Point(34, 56)
        Me.L_temp9.Name = "L_temp9"
        Me.L_temp9.Size = New System.Drawing.Size(33, 13)
        Me.L_temp9.TabIndex = 76
        Me.L_temp9.Text = "00 °C"
        '
        'TextBox118
        '
        Me.TextBox118.Enabled = False
        Me.TextBox118.Location = New System.Drawing.Point(182, 335)
        Me.TextBox118.Name = "TextBox118"
        Me.TextBox118.ReadOnly = True
        Me.TextBox118.Size = New System.Drawing.Size(23, 20)
        Me.TextBox118.TabIndex = 73
        Me.TextBox118.Text = "m3"
        Me.TextBox118.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Res_tank_level9
        '
        Me.Res_tank_level9.Enabled = False
        Me.Res_tank_level9.Location = New System.Drawing.Point(80, 335)
        Me.Res_tank_level9.Name = "Res_tank_level9"
        Me.Res_tank_level9.ReadOnly = True
        Me.Res_tank_level9.Size = New System.Drawing.Size(23, 20)
        Me.Res_tank_level9.TabIndex = 72
        Me.Res_tank_level9.Text = "cm"
        Me.Res_tank_level9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tank_volume9
        '
        Me.Tank_volume9.BackColor = System.Drawing.SystemColors.Control
        Me.Tank_volume9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Tank_volume9.Enabled = False
        Me.Tank_volume9.Location = New System.Drawing.Point(120, 335)
        Me.Tank_volume9.Name = "Tank_volume9"
        Me.Tank_volume9.ReadOnly = True
        Me.Tank_volume9.Size = New System.Drawing.Size(63, 20)
        Me.Tank_volume9.TabIndex = 69
        Me.Tank_volume9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'E_monitor9
        '
        Me.E_monitor9.AutoSize = True
        Me.E_monitor9.Location = New System.Drawing.Point(25, 155)
        Me.E_monitor9.Name = "E_monitor9"
        Me.E_monitor9.Size = New System.Drawing.Size(61, 13)
        Me.E_monitor9.TabIndex = 46
        Me.E_monitor9.Text = "E=0000 cm"
        '
        'F_monitor9
        '
        Me.F_monitor9.AutoSize = True
        Me.F_monitor9.Location = New System.Drawing.Point(138, 99)
        Me.F_monitor9.Name = "F_monitor9"
        Me.F_monitor9.Size = New System.Drawing.Size(60, 13)
        Me.F_monitor9.TabIndex = 45
        Me.F_monitor9.Text = "F=0000 cm"
        '
        'darsadm9
        '
        Me.darsadm9.AutoSize = True
        Me.darsadm9.Location = New System.Drawing.Point(97, 238)
        Me.darsadm9.Name = "darsadm9"
        Me.darsadm9.Size = New System.Drawing.Size(21, 13)
        Me.darsadm9.TabIndex = 44
        Me.darsadm9.Text = "0%"
        '
        'Tank_level9
        '
        Me.Tank_level9.BackColor = System.Drawing.SystemColors.Control
        Me.Tank_level9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Tank_level9.Enabled = False
        Me.Tank_level9.Location = New System.Drawing.Point(43, 335)
        Me.Tank_level9.Name = "Tank_level9"
        Me.Tank_level9.ReadOnly = True
        Me.Tank_level9.Size = New System.Drawing.Size(38, 20)
        Me.Tank_level9.TabIndex = 38
        Me.Tank_level9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label131
        '
        Me.Label131.AutoSize = True
        Me.Label131.Location = New System.Drawing.Point(4, 338)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(36, 13)
        Me.Label131.TabIndex = 35
        Me.Label131.Text = "Level:"
        '
        'ShapeContainer19
        '
        Me.ShapeContainer19.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer19.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer19.Name = "ShapeContainer19"
        Me.ShapeContainer19.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape26, Me.LineShape27, Me.RectangleShape26, Me.RectangleShape27, Me.RectangleShape28})
        Me.ShapeContainer19.Size = New System.Drawing.Size(205, 344)
        Me.ShapeContainer19.TabIndex = 43
        Me.ShapeContainer19.TabStop = False
        '
        'LineShape26
        '
        Me.LineShape26.BorderStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.LineShape26.BorderWidth = 2
        Me.LineShape26.Name = "LineShape3"
        Me.LineShape26.X1 = 60
        Me.LineShape26.X2 = 83
        Me.LineShape26.Y1 = 154
        Me.LineShape26.Y2 = 250
        '
        'LineShape27
        '
        Me.LineShape27.BorderStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.LineShape27.BorderWidth = 2
        Me.LineShape27.Name = "LineShape1"
        Me.LineShape27.X1 = 83
        Me.LineShape27.X2 = 60
        Me.LineShape27.Y1 = 40
        Me.LineShape27.Y2 = 136
        '
        'RectangleShape26
        '
        Me.RectangleShape26.FillColor = System.Drawing.SystemColors.ControlLightLight
        Me.RectangleShape26.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RectangleShape26.Location = New System.Drawing.Point(83, 39)
        Me.RectangleShape26.Name = "RectangleShape3"
        Me.RectangleShape26.Size = New System.Drawing.Size(50, 56)
        '
        'RectangleShape27
        '
        Me.RectangleShape27.FillColor = System.Drawing.SystemColors.ControlLightLight
        Me.RectangleShape27.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RectangleShape27.Location = New System.Drawing.Point(83, 39)
        Me.RectangleShape27.Name = "RectangleShape2"
        Me.RectangleShape27.Size = New System.Drawing.Size(50, 213)
        '
        'RectangleShape28
        '
        Me.RectangleShape28.FillColor = System.Drawing.SystemColors.Highlight
        Me.RectangleShape28.FillGradientColor = System.Drawing.Color.LightSkyBlue
        Me.RectangleShape28.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RectangleShape28.Location = New System.Drawing.Point(83, 39)
        Me.RectangleShape28.Name = "RectangleShape1"
        Me.RectangleShape28.Size = New System.Drawing.Size(50, 212)
        '
        'PictureBox9
        '
        Me.PictureBox9.Image = CType(resources.GetObject("PictureBox9.Image"), System.Drawing.Image)
        Me.PictureBox9.Location = New System.Drawing.Point(18, 19)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(182, 322)
        Me.PictureBox9.TabIndex = 42
        Me.PictureBox9.TabStop = False
        '
        'TabPage28
        '
        Me.TabPage28.Controls.Add(Me.DataGridView9)
        Me.TabPage28.Location = New System.Drawing.Point(4, 22)
        Me.TabPage28.Name = "TabPage28"
        Me.TabPage28.Size = New System.Drawing.Size(219, 372)
        Me.TabPage28.TabIndex = 2
        Me.TabPage28.Text = "Status"
        Me.TabPage28.UseVisualStyleBackColor = True
        '
        'DataGridView9
        '
        Me.DataGridView9.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView9.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn36, Me.DataGridViewTextBoxColumn37, Me.DataGridViewTextBoxColumn38, Me.DataGridViewTextBoxColumn39, Me.DataGridViewTextBoxColumn40})
        Me.DataGridView9.Location = New System.Drawing.Point(1, 8)
        Me.DataGridView9.Name = "DataGridView9"
        Me.DataGridView9.RowHeadersVisible = False
        Me.DataGridView9.Size = New System.Drawing.Size(215, 360)
        Me.DataGridView9.TabIndex = 2
        '
        'DataGridViewTextBoxColumn36
        '
        Me.DataGridViewTextBoxColumn36.HeaderText = "No"
        Me.DataGridViewTextBoxColumn36.MaxInputLength = 86400
        Me.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        Me.DataGridViewTextBoxColumn36.Width = 50
        '
        'DataGridViewTextBoxColumn37
        '
        Me.DataGridViewTextBoxColumn37.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn37.MaxInputLength = 86400
        Me.DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37"
        Me.DataGridViewTextBoxColumn37.Width = 50
        '
        'DataGridViewTextBoxColumn38
        '
        Me.DataGridViewTextBoxColumn38.HeaderText = "Time"
        Me.DataGridViewTextBoxColumn38.MaxInputLength = 86400
        Me.DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38"
        Me.DataGridViewTextBoxColumn38.Width = 50
        '
        'DataGridViewTextBoxColumn39
        '
        Me.DataGridViewTextBoxColumn39.HeaderText = "Level"
        Me.DataGridViewTextBoxColumn39.MaxInputLength = 86400
        Me.DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39"
        Me.DataGridViewTextBoxColumn39.Width = 50
        '
        'DataGridViewTextBoxColumn40
        '
        Me.DataGridViewTextBoxColumn40.HeaderText = "Temp"
        Me.DataGridViewTextBoxColumn40.MaxInputLength = 86400
        Me.DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40"
        Me.DataGridViewTextBoxColumn40.Width = 40
        '
        'TabControl10
        '
        Me.TabControl10.Controls.Add(Me.TabPage19)
        Me.TabControl10.Controls.Add(Me.TabPage20)
        Me.TabControl10.Controls.Add(Me.TabPage29)
        Me.TabControl10.Location = New System.Drawing.Point(980, 480)
        Me.TabControl10.Name = "TabControl10"
        Me.TabControl10.SelectedIndex = 0
        Me.TabControl10.Size = New System.Drawing.Size(227, 398)
        Me.TabControl10.TabIndex = 86
        '
        'TabPage19
        '
        Me.TabPage19.Controls.Add(Me.SLAVE_ADDR10)
        Me.TabPage19.Controls.Add(Me.Label132)
        Me.TabPage19.Controls.Add(Me.GroupBox27)
        Me.TabPage19.Controls.Add(Me.GroupBox28)
        Me.TabPage19.Controls.Add(Me.Label139)
        Me.TabPage19.Controls.Add(Me.Tank_name10)
        Me.TabPage19.Location = New System.Drawing.Point(4, 22)
        Me.TabPage19.Name = "TabPage19"
        Me.TabPage19.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage19.Size = New System.Drawing.Size(219, 372)
        Me.TabPage19.TabIndex = 0
        Me.TabPage19.Text = "Setup"
        Me.TabPage19.UseVisualStyleBackColor = True
        '
        'SLAVE_ADDR10
        '
        Me.SLAVE_ADDR10.Location = New System.Drawing.Point(91, 74)
        Me.SLAVE_ADDR10.MaxLength = 3
        Me.SLAVE_ADDR10.Name = "SLAVE_ADDR10"
        Me.SLAVE_ADDR10.Size = New System.Drawing.Size(39, 20)
        Me.SLAVE_ADDR10.TabIndex = 47
        Me.SLAVE_ADDR10.Text = "10"
        Me.SLAVE_ADDR10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label132
        '
        Me.Label132.AutoSize = True
        Me.Label132.Location = New System.Drawing.Point(73, 58)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(75, 13)
        Me.Label132.TabIndex = 55
        Me.Label132.Text = "Slave Address"
        '
        'GroupBox27
        '
        Me.GroupBox27.Controls.Add(Me.ChB_volume10)
        Me.GroupBox27.Controls.Add(Me.Radius10)
        Me.GroupBox27.Controls.Add(Me.TextBox124)
        Me.GroupBox27.Controls.Add(Me.Label133)
        Me.GroupBox27.Controls.Add(Me.Cube_w10)
        Me.GroupBox27.Controls.Add(Me.RB_cylinder10)
        Me.GroupBox27.Controls.Add(Me.TextBox126)
        Me.GroupBox27.Controls.Add(Me.RB_cube10)
        Me.GroupBox27.Controls.Add(Me.Cube_l10)
        Me.GroupBox27.Controls.Add(Me.TextBox128)
        Me.GroupBox27.Controls.Add(Me.Label134)
        Me.GroupBox27.Controls.Add(Me.Label135)
        Me.GroupBox27.Controls.Add(Me.ShapeContainer20)
        Me.GroupBox27.Location = New System.Drawing.Point(3, 228)
        Me.GroupBox27.Name = "GroupBox27"
        Me.GroupBox27.Size = New System.Drawing.Size(210, 113)
        Me.GroupBox27.TabIndex = 73
        Me.GroupBox27.TabStop = False
        Me.GroupBox27.Text = "Volume Set"
        '
        'ChB_volume10
        '
        Me.ChB_volume10.AutoSize = True
        Me.ChB_volume10.Location = New System.Drawing.Point(67, 0)
        Me.ChB_volume10.Name = "ChB_volume10"
        Me.ChB_volume10.Size = New System.Drawing.Size(15, 14)
        Me.ChB_volume10.TabIndex = 79
        Me.ChB_volume10.UseVisualStyleBackColor = True
        '
        'Radius10
        '
        Me.Radius10.Location = New System.Drawing.Point(135, 82)
        Me.Radius10.MaxLength = 5
        Me.Radius10.Name = "Radius10"
        Me.Radius10.Size = New System.Drawing.Size(39, 20)
        Me.Radius10.TabIndex = 75
        Me.Radius10.Text = "50"
        Me.Radius10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox124
        '
        Me.TextBox124.Enabled = False
        Me.TextBox124.Location = New System.Drawing.Point(175, 82)
        Me.TextBox124.Name = "TextBox124"
        Me.TextBox124.ReadOnly = True
        Me.TextBox124.Size = New System.Drawing.Size(23, 20)
        Me.TextBox124.TabIndex = 77
        Me.TextBox124.Text = "cm"
        Me.TextBox124.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label133
        '
        Me.Label133.AutoSize = True
        Me.Label133.Location = New System.Drawing.Point(86, 85)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(43, 13)
        Me.Label133.TabIndex = 76
        Me.Label133.Text = "Radius:"
        '
        'Cube_w10
        '
        Me.Cube_w10.Location = New System.Drawing.Point(135, 18)
        Me.Cube_w10.MaxLength = 5
        Me.Cube_w10.Name = "Cube_w10"
        Me.Cube_w10.Size = New System.Drawing.Size(39, 20)
        Me.Cube_w10.TabIndex = 69
        Me.Cube_w10.Text = "100"
        Me.Cube_w10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RB_cylinder10
        '
        Me.RB_cylinder10.AutoSize = True
        Me.RB_cylinder10.Location = New System.Drawing.Point(8, 83)
        Me.RB_cylinder10.Name = "RB_cylinder10"
        Me.RB_cylinder10.Size = New System.Drawing.Size(62, 17)
        Me.RB_cylinder10.TabIndex = 1
        Me.RB_cylinder10.TabStop = True
        Me.RB_cylinder10.Text = "Cylinder"
        Me.RB_cylinder10.UseVisualStyleBackColor = True
        '
        'TextBox126
        '
        Me.TextBox126.Enabled = False
        Me.TextBox126.Location = New System.Drawing.Point(175, 18)
        Me.TextBox126.Name = "TextBox126"
        Me.TextBox126.ReadOnly = True
        Me.TextBox126.Size = New System.Drawing.Size(23, 20)
        Me.TextBox126.TabIndex = 73
        Me.TextBox126.Text = "cm"
        Me.TextBox126.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RB_cube10
        '
        Me.RB_cube10.AllowDrop = True
        Me.RB_cube10.AutoSize = True
        Me.RB_cube10.Checked = True
        Me.RB_cube10.Location = New System.Drawing.Point(8, 45)
        Me.RB_cube10.Name = "RB_cube10"
        Me.RB_cube10.Size = New System.Drawing.Size(50, 17)
        Me.RB_cube10.TabIndex = 0
        Me.RB_cube10.TabStop = True
        Me.RB_cube10.Text = "Cube"
        Me.RB_cube10.UseVisualStyleBackColor = True
        '
        'Cube_l10
        '
        Me.Cube_l10.Location = New System.Drawing.Point(135, 44)
        Me.Cube_l10.MaxLength = 5
        Me.Cube_l10.Name = "Cube_l10"
        Me.Cube_l10.Size = New System.Drawing.Size(39, 20)
        Me.Cube_l10.TabIndex = 70
        Me.Cube_l10.Text = "100"
        Me.Cube_l10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox128
        '
        Me.TextBox128.Enabled = False
        Me.TextBox128.Location = New System.Drawing.Point(175, 44)
        Me.TextBox128.Name = "TextBox128"
        Me.TextBox128.ReadOnly = True
        Me.TextBox128.Size = New System.Drawing.Size(23, 20)
        Me.TextBox128.TabIndex = 74
        Me.TextBox128.Text = "cm"
        Me.TextBox128.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label134
        '
        Me.Label134.AutoSize = True
        Me.Label134.Location = New System.Drawing.Point(86, 47)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(43, 13)
        Me.Label134.TabIndex = 72
        Me.Label134.Text = "Lenght:"
        '
        'Label135
        '
        Me.Label135.AutoSize = True
        Me.Label135.Location = New System.Drawing.Point(94, 21)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(35, 13)
        Me.Label135.TabIndex = 71
        Me.Label135.Text = "Wide:"
        '
        'ShapeContainer20
        '
        Me.ShapeContainer20.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer20.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer20.Name = "ShapeContainer20"
        Me.ShapeContainer20.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape28})
        Me.ShapeContainer20.Size = New System.Drawing.Size(204, 94)
        Me.ShapeContainer20.TabIndex = 78
        Me.ShapeContainer20.TabStop = False
        '
        'LineShape28
        '
        Me.LineShape28.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.LineShape28.BorderStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.LineShape28.Name = "LineShape2"
        Me.LineShape28.X1 = 5
        Me.LineShape28.X2 = 210
        Me.LineShape28.Y1 = 56
        Me.LineShape28.Y2 = 56
        '
        'GroupBox28
        '
        Me.GroupBox28.Controls.Add(Me.Res_Empty10)
        Me.GroupBox28.Controls.Add(Me.Label136)
        Me.GroupBox28.Controls.Add(Me.Label137)
        Me.GroupBox28.Controls.Add(Me.RES10)
        Me.GroupBox28.Controls.Add(Me.FULL10)
        Me.GroupBox28.Controls.Add(Me.EMPTY10)
        Me.GroupBox28.Controls.Add(Me.Label138)
        Me.GroupBox28.Controls.Add(Me.Res_Full10)
        Me.GroupBox28.Location = New System.Drawing.Point(3, 117)
        Me.GroupBox28.Name = "GroupBox28"
        Me.GroupBox28.Size = New System.Drawing.Size(210, 90)
        Me.GroupBox28.TabIndex = 71
        Me.GroupBox28.TabStop = False
        Me.GroupBox28.Text = "Level Set"
        '
        'Res_Empty10
        '
        Me.Res_Empty10.Enabled = False
        Me.Res_Empty10.Location = New System.Drawing.Point(176, 24)
        Me.Res_Empty10.Name = "Res_Empty10"
        Me.Res_Empty10.ReadOnly = True
        Me.Res_Empty10.Size = New System.Drawing.Size(23, 20)
        Me.Res_Empty10.TabIndex = 65
        Me.Res_Empty10.Text = "cm"
        Me.Res_Empty10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label136
        '
        Me.Label136.AutoSize = True
        Me.Label136.Location = New System.Drawing.Point(87, 53)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(41, 13)
        Me.Label136.TabIndex = 57
        Me.Label136.Text = "(Full) F:"
        '
        'Label137
        '
        Me.Label137.AutoSize = True
        Me.Label137.Location = New System.Drawing.Point(8, 25)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(57, 13)
        Me.Label137.TabIndex = 44
        Me.Label137.Text = "Resolution"
        '
        'RES10
        '
        Me.RES10.FormattingEnabled = True
        Me.RES10.Items.AddRange(New Object() {"cm", "mm"})
        Me.RES10.Location = New System.Drawing.Point(12, 42)
        Me.RES10.Name = "RES10"
        Me.RES10.Size = New System.Drawing.Size(47, 21)
        Me.RES10.TabIndex = 41
        Me.RES10.Text = "cm"
        '
        'FULL10
        '
        Me.FULL10.Location = New System.Drawing.Point(137, 50)
        Me.FULL10.MaxLength = 5
        Me.FULL10.Name = "FULL10"
        Me.FULL10.Size = New System.Drawing.Size(39, 20)
        Me.FULL10.TabIndex = 49
        Me.FULL10.Text = "1150"
        Me.FULL10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'EMPTY10
        '
        Me.EMPTY10.Location = New System.Drawing.Point(137, 24)
        Me.EMPTY10.MaxLength = 5
        Me.EMPTY10.Name = "EMPTY10"
        Me.EMPTY10.Size = New System.Drawing.Size(38, 20)
        Me.EMPTY10.TabIndex = 48
        Me.EMPTY10.Text = "1200"
        Me.EMPTY10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label138
        '
        Me.Label138.AutoSize = True
        Me.Label138.Location = New System.Drawing.Point(73, 27)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(55, 13)
        Me.Label138.TabIndex = 56
        Me.Label138.Text = "(Empty) E:"
        '
        'Res_Full10
        '
        Me.Res_Full10.Enabled = False
        Me.Res_Full10.Location = New System.Drawing.Point(177, 50)
        Me.Res_Full10.Name = "Res_Full10"
        Me.Res_Full10.ReadOnly = True
        Me.Res_Full10.Size = New System.Drawing.Size(23, 20)
        Me.Res_Full10.TabIndex = 66
        Me.Res_Full10.Text = "cm"
        Me.Res_Full10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label139
        '
        Me.Label139.AutoSize = True
        Me.Label139.Location = New System.Drawing.Point(80, 8)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(63, 13)
        Me.Label139.TabIndex = 70
        Me.Label139.Text = "Tank Name"
        '
        'Tank_name10
        '
        Me.Tank_name10.Location = New System.Drawing.Point(43, 24)
        Me.Tank_name10.MaxLength = 20
        Me.Tank_name10.Name = "Tank_name10"
        Me.Tank_name10.Size = New System.Drawing.Size(131, 20)
        Me.Tank_name10.TabIndex = 69
        Me.Tank_name10.Text = "Tank 10"
        Me.Tank_name10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TabPage20
        '
        Me.TabPage20.Controls.Add(Me.GB_tank10)
        Me.TabPage20.Location = New System.Drawing.Point(4, 22)
        Me.TabPage20.Name = "TabPage20"
        Me.TabPage20.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage20.Size = New System.Drawing.Size(219, 372)
        Me.TabPage20.TabIndex = 1
        Me.TabPage20.Text = "Monitoring"
        Me.TabPage20.UseVisualStyleBackColor = True
        '
        'GB_tank10
        '
        Me.GB_tank10.Controls.Add(Me.Label140)
        Me.GB_tank10.Controls.Add(Me.L_analog10)
        Me.GB_tank10.Controls.Add(Me.L_temp10)
        Me.GB_tank10.Controls.Add(Me.TextBox134)
        Me.GB_tank10.Controls.Add(Me.Res_tank_level10)
        Me.GB_tank10.Controls.Add(Me.Tank_volume10)
        Me.GB_tank10.Controls.Add(Me.E_monitor10)
        Me.GB_tank10.Controls.Add(Me.F_monitor10)
        Me.GB_tank10.Controls.Add(Me.darsadm10)
        Me.GB_tank10.Controls.Add(Me.Tank_level10)
        Me.GB_tank10.Controls.Add(Me.Label146)
        Me.GB_tank10.Controls.Add(Me.ShapeContainer21)
        Me.GB_tank10.Controls.Add(Me.PictureBox10)
        Me.GB_tank10.Location = New System.Drawing.Point(3, 6)
        Me.GB_tank10.Name = "GB_tank10"
        Me.GB_tank10.Size = New System.Drawing.Size(211, 363)
        Me.GB_tank10.TabIndex = 6
        Me.GB_tank10.TabStop = False
        Me.GB_tank10.Text = "Tank 10"
        '
        'Label140
        '
        Me.Label140.AutoSize = True
        Me.Label140.Location = New System.Drawing.Point(105, 338)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(13, 13)
        Me.Label140.TabIndex = 78
        Me.Label140.Text = "="
        '
        'L_analog10
        '
        Me.L_analog10.AutoSize = True
        Me.L_analog10.Location = New System.Drawing.Point(32, 254)
        Me.L_analog10.Name = "L_analog10"
        Me.L_analog10.Size = New System.Drawing.Size(52, 13)
        Me.L_analog10.TabIndex = 77
        Me.L_analog10.Text = "00.00 mA"
        '
        'L_temp10
        '
        Me.L_temp10.AutoSize = True
        Me.L_temp10.Location = New System.Drawing.Point(34, 56)
        Me.L_temp10.Name = "L_temp10"
        Me.L_temp10.Size = New System.Drawing.Size(33, 13)
        Me.L_temp10.TabIndex = 76
        Me.L_temp10.Text = "00 °C"
        '
        'TextBox134
        '
        Me.TextBox134.Enabled = False
        Me.TextBox134.Location = New System.Drawing.Point(182, 335)
        Me.TextBox134.Name = "TextBox134"
        Me.TextBox134.ReadOnly = True
        Me.TextBox134.Size = New System.Drawing.Size(23, 20)
        Me.TextBox134.TabIndex = 73
        Me.TextBox134.Text = "m3"
        Me.TextBox134.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Res_tank_level10
        '
        Me.Res_tank_level10.Enabled = False
        Me.Res_tank_level10.Location = New System.Drawing.Point(80, 335)
        Me.Res_tank_level10.Name = "Res_tank_level10"
        Me.Res_tank_level10.ReadOnly = True
        Me.Res_tank_level10.Size = New System.Drawing.Size(23, 20)
        Me.Res_tank_level10.TabIndex = 72
        Me.Res_tank_level10.Text = "cm"
        Me.Res_tank_level10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tank_volume10
        '
        Me.Tank_volume10.BackColor = System.Drawing.SystemColors.Control
        Me.Tank_volume10.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Tank_volume10.Enabled = False
        Me.Tank_volume10.Location = New System.Drawing.Point(120, 335)
        Me.Tank_volume10.Name = "Tank_volume10"
        Me.Tank_volume10.ReadOnly = True
        Me.Tank_volume10.Size = New System.Drawing.Size(63, 20)
        Me.Tank_volume10.TabIndex = 69
        Me.Tank_volume10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'E_monitor10
        '
        Me.E_monitor10.AutoSize = True
        Me.E_monitor10.Location = New System.Drawing.Point(25, 155)
        Me.E_monitor10.Name = "E_monitor10"
        Me.E_monitor10.Size = New System.Drawing.Size(61, 13)
        Me.E_monitor10.TabIndex = 46
        Me.E_monitor10.Text = "E=0000 cm"
        '
        'F_monitor10
        '
        Me.F_monitor10.AutoSize = True
        Me.F_monitor10.Location = New System.Drawing.Point(138, 99)
        Me.F_monitor10.Name = "F_monitor10"
        Me.F_monitor10.Size = New System.Drawing.Size(60, 13)
        Me.F_monitor10.TabIndex = 45
        Me.F_monitor10.Text = "F=0000 cm"
        '
        'darsadm10
        '
        Me.darsadm10.AutoSize = True
        Me.darsadm10.Location = New System.Drawing.Point(97, 238)
        Me.darsadm10.Name = "darsadm10"
        Me.darsadm10.Size = New System.Drawing.Size(21, 13)
        Me.darsadm10.TabIndex = 44
        Me.darsadm10.Text = "0%"
        '
        'Tank_level10
        '
        Me.Tank_level10.BackColor = System.Drawing.SystemColors.Control
        Me.Tank_level10.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Tank_level10.Enabled = False
        Me.Tank_level10.Location = New System.Drawing.Point(43, 335)
        Me.Tank_level10.Name = "Tank_level10"
        Me.Tank_level10.ReadOnly = True
        Me.Tank_level10.Size = New System.Drawing.Size(38, 20)
        Me.Tank_level10.TabIndex = 38
        Me.Tank_level10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label146
        '
        Me.Label146.AutoSize = True
        Me.Label146.Location = New System.Drawing.Point(4, 338)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(36, 13)
        Me.Label146.TabIndex = 35
        Me.Label146.Text = "Level:"
        '
        'ShapeContainer21
        '
        Me.ShapeContainer21.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer21.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer21.Name = "ShapeContainer21"
        Me.ShapeContainer21.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape29, Me.LineShape30, Me.RectangleShape29, Me.RectangleShape30, Me.RectangleShape31})
        Me.ShapeContainer21.Size = New System.Drawing.Size(205, 344)
        Me.ShapeContainer21.TabIndex = 43
        Me.ShapeContainer21.TabStop = False
        '
        'LineShape29
        '
        Me.LineShape29.BorderStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.LineShape29.BorderWidth = 2
        Me.LineShape29.Name = "LineShape3"
        Me.LineShape29.X1 = 60
        Me.LineShape29.X2 = 83
        Me.LineShape29.Y1 = 154
        Me.LineShape29.Y2 = 250
        '
        'LineShape30
        '
        Me.LineShape30.BorderStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.LineShape30.BorderWidth = 2
        Me.LineShape30.Name = "LineShape1"
        Me.LineShape30.X1 = 83
        Me.LineShape30.X2 = 60
        Me.LineShape30.Y1 = 40
        Me.LineShape30.Y2 = 136
        '
        'RectangleShape29
        '
        Me.RectangleShape29.FillColor = System.Drawing.SystemColors.ControlLightLight
        Me.RectangleShape29.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RectangleShape29.Location = New System.Drawing.Point(83, 39)
        Me.RectangleShape29.Name = "RectangleShape3"
        Me.RectangleShape29.Size = New System.Drawing.Size(50, 56)
        '
        'RectangleShape30
        '
        Me.RectangleShape30.FillColor = System.Drawing.SystemColors.ControlLightLight
        Me.RectangleShape30.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RectangleShape30.Location = New System.Drawing.Point(83, 39)
        Me.RectangleShape30.Name = "RectangleShape2"
        Me.RectangleShape30.Size = New System.Drawing.Size(50, 213)
        '
        'RectangleShape31
        '
        Me.RectangleShape31.FillColor = System.Drawing.SystemColors.Highlight
        Me.RectangleShape31.FillGradientColor = System.Drawing.Color.LightSkyBlue
        Me.RectangleShape31.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RectangleShape31.Location = New System.Drawing.Point(83, 39)
        Me.RectangleShape31.Name = "RectangleShape1"
        Me.RectangleShape31.Size = New System.Drawing.Size(50, 212)
        '
        'PictureBox10
        '
        Me.PictureBox10.Image = CType(resources.GetObject("PictureBox10.Image"), System.Drawing.Image)
        Me.PictureBox10.Location = New System.Drawing.Point(18, 19)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(182, 322)
        Me.PictureBox10.TabIndex = 42
        Me.PictureBox10.TabStop = False
        '
        'TabPage29
        '
        Me.TabPage29.Controls.Add(Me.DataGridView10)
        Me.TabPage29.Location = New System.Drawing.Point(4, 22)
        Me.TabPage29.Name = "TabPage29"
        Me.TabPage29.Size = New System.Drawing.Size(219, 372)
        Me.TabPage29.TabIndex = 2
        Me.TabPage29.Text = "Status"
        Me.TabPage29.UseVisualStyleBackColor = True
        '
        'DataGridView10
        '
        Me.DataGridView10.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView10.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn41, Me.DataGridViewTextBoxColumn42, Me.DataGridViewTextBoxColumn43, Me.DataGridViewTextBoxColumn44, Me.DataGridViewTextBoxColumn45})
        Me.DataGridView10.Location = New System.Drawing.Point(1, 8)
        Me.DataGridView10.Name = "DataGridView10"
        Me.DataGridView10.RowHeadersVisible = False
        Me.DataGridView10.Size = New System.Drawing.Size(215, 360)
        Me.DataGridView10.TabIndex = 2
        '
        'DataGridViewTextBoxColumn41
        '
        Me.DataGridViewTextBoxColumn41.HeaderText = "No"
        Me.DataGridViewTextBoxColumn41.MaxInputLength = 86400
        Me.DataGridViewTextBoxColumn41.Name = "DataGridViewTextBoxColumn41"
        Me.DataGridViewTextBoxColumn41.Width = 50
        '
        'DataGridViewTextBoxColumn42
        '
        Me.DataGridViewTextBoxColumn42.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn42.MaxInputLength = 86400
        Me.DataGridViewTextBoxColumn42.Name = "DataGridViewTextBoxColumn42"
        Me.DataGridViewTextBoxColumn42.Width = 50
        '
        'DataGridViewTextBoxColumn43
        '
        Me.DataGridViewTextBoxColumn43.HeaderText = "Time"
        Me.DataGridViewTextBoxColumn43.MaxInputLength = 86400
        Me.DataGridViewTextBoxColumn43.Name = "DataGridViewTextBoxColumn43"
        Me.DataGridViewTextBoxColumn43.Width = 50
        '
        'DataGridViewTextBoxColumn44
        '
        Me.DataGridViewTextBoxColumn44.HeaderText = "Level"
        Me.DataGridViewTextBoxColumn44.MaxInputLength = 86400
        Me.DataGridViewTextBoxColumn44.Name = "DataGridViewTextBoxColumn44"
        Me.DataGridViewTextBoxColumn44.Width = 50
        '
        'DataGridViewTextBoxColumn45
        '
        Me.DataGridViewTextBoxColumn45.HeaderText = "Temp"
        Me.DataGridViewTextBoxColumn45.MaxInputLength = 86400
        Me.DataGridViewTextBoxColumn45.Name = "DataGridViewTextBoxColumn45"
        Me.DataGridViewTextBoxColumn45.Width = 40
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.ViewToolStripMenuItem, Me.settingToolStripMenuItem2, Me.RunToolStripMenuItem, Me.StatusToolStripMenuItem2, Me.WindowsStripMenuItem2, Me.AbautToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1216, 24)
        Me.MenuStrip1.TabIndex = 87
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenToolStripMenuItem, Me.SaveFileToolStripMenuItem, Me.ToolStripSeparator1, Me.CloseToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'OpenToolStripMenuItem
        '
        Me.OpenToolStripMenuItem.Image = CType(resources.GetObject("OpenToolStripMenuItem.Image"), System.Drawing.Image)
        Me.OpenToolStripMenuItem.Name = "OpenToolStripMenuItem"
        Me.OpenToolStripMenuItem.Size = New System.Drawing.Size(124, 22)
        Me.OpenToolStripMenuItem.Text = "Open File"
        '
        'SaveFileToolStripMenuItem
        '
        Me.SaveFileToolStripMenuItem.Image = CType(resources.GetObject("SaveFileToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SaveFileToolStripMenuItem.Name = "SaveFileToolStripMenuItem"
        Me.SaveFileToolStripMenuItem.Size = New System.Drawing.Size(124, 22)
        Me.SaveFileToolStripMenuItem.Text = "Save File"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(121, 6)
        '
        'CloseToolStripMenuItem
        '
        Me.CloseToolStripMenuItem.Image = CType(resources.GetObject("CloseToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CloseToolStripMenuItem.Name = "CloseToolStripMenuItem"
        Me.CloseToolStripMenuItem.Size = New System.Drawing.Size(124, 22)
        Me.CloseToolStripMenuItem.Text = "Close"
        '
        'ViewToolStripMenuItem
        '
        Me.ViewToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Tank1ToolStripMenuItem, Me.Tank2ToolStripMenuItem, Me.Tank3ToolStripMenuItem, Me.Tank4ToolStripMenuItem, Me.Tank5ToolStripMenuItem, Me.Tank6ToolStripMenuItem, Me.Tank7ToolStripMenuItem, Me.Tank8ToolStripMenuItem, Me.Tank9ToolStripMenuItem, Me.Tank10ToolStripMenuItem})
        Me.ViewToolStripMenuItem.Name = "ViewToolStripMenuItem"
        Me.ViewToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.ViewToolStripMenuItem.Text = "View"
        '
        'Tank1ToolStripMenuItem
        '
        Me.Tank1ToolStripMenuItem.CheckOnClick = True
        Me.Tank1ToolStripMenuItem.Image = CType(resources.GetObject("Tank1ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.Tank1ToolStripMenuItem.Name = "Tank1ToolStripMenuItem"
        Me.Tank1ToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.Tank1ToolStripMenuItem.Text = "1 Picture of Tank"
        '
        'Tank2ToolStripMenuItem
        '
        Me.Tank2ToolStripMenuItem.CheckOnClick = True
        Me.Tank2ToolStripMenuItem.Image = CType(resources.GetObject("Tank2ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.Tank2ToolStripMenuItem.Name = "Tank2ToolStripMenuItem"
        Me.Tank2ToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.Tank2ToolStripMenuItem.Text = "2 Picture of Tank"
        '
        'Tank3ToolStripMenuItem
        '
        Me.Tank3ToolStripMenuItem.CheckOnClick = True
        Me.Tank3ToolStripMenuItem.Image = CType(resources.GetObject("Tank3ToolStripMenuItem.Image"), System.Drawing.Image)
        Me.Tank3ToolStripMenuItem.Name = "Tank3ToolStripMenuItem"
        Me.Tank3ToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.Tank3ToolStripMenuItem.Text = "3 Picture of Tank"
        '
        'Tank4ToolStripMenuItem
        '
        Me.Tank4ToolStripMenuItem.CheckOnClick = True
        Me.Tank4ToolStripMenuItem.Image = My.Resources.Resources.thin_0048_factory_work
        Me.Tank4ToolStripMenuItem.Name = "Tank4ToolStripMenuItem"
        Me.Tank4ToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.Tank4ToolStripMenuItem.Text = "4 Picture of Tank"
        '
        'Tank5ToolStripMenuItem
        '
        Me.Tank5ToolStripMenuItem.CheckOnClick = True
        Me.Tank5ToolStripMenuItem.Image = My.Resources.Resources.thin_0048_factory_work
        Me.Tank5ToolStripMenuItem.Name = "Tank5ToolStripMenuItem"
        Me.Tank5ToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.Tank5ToolStripMenuItem.Text = "5 Picture of Tank"
        '
        'Tank6ToolStripMenuItem
        '
        Me.Tank6ToolStripMenuItem.CheckOnClick = True
        Me.Tank6ToolStripMenuItem.Image = My.Resources.Resources.thin_0048_factory_work
        Me.Tank6ToolStripMenuItem.Name = "Tank6ToolStripMenuItem"
        Me.Tank6ToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.Tank6ToolStripMenuItem.Text = "6 Picture of Tank"
        '
        'Tank7ToolStripMenuItem
        '
        Me.Tank7ToolStripMenuItem.CheckOnClick = True
        Me.Tank7ToolStripMenuItem.Image = My.Resources.Resources.thin_0048_factory_work
        Me.Tank7ToolStripMenuItem.Name = "Tank7ToolStripMenuItem"
        Me.Tank7ToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.Tank7ToolStripMenuItem.Text = "7 Picture of Tank"
        '
        'Tank8ToolStripMenuItem
        '
        Me.Tank8ToolStripMenuItem.CheckOnClick = True
        Me.Tank8ToolStripMenuItem.Image = My.Resources.Resources.thin_0048_factory_work
        Me.Tank8ToolStripMenuItem.Name = "Tank8ToolStripMenuItem"
        Me.Tank8ToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.Tank8ToolStripMenuItem.Text = "8 Picture of Tank"
        '
        'Tank9ToolStripMenuItem
        '
        Me.Tank9ToolStripMenuItem.CheckOnClick = True
        Me.Tank9ToolStripMenuItem.Image = My.Resources.Resources.thin_0048_factory_work
        Me.Tank9ToolStripMenuItem.Name = "Tank9ToolStripMenuItem"
        Me.Tank9ToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.Tank9ToolStripMenuItem.Text = "9 Picture of Tank"
        '
        'Tank10ToolStripMenuItem
        '
        Me.Tank10ToolStripMenuItem.Checked = True
        Me.Tank10ToolStripMenuItem.CheckOnClick = True
        Me.Tank10ToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Tank10ToolStripMenuItem.Image = My.Resources.Resources.thin_0048_factory_work
        Me.Tank10ToolStripMenuItem.Name = "Tank10ToolStripMenuItem"
        Me.Tank10ToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.Tank10ToolStripMenuItem.Text = "10 Picture of Tank"
    End Sub
End Class
