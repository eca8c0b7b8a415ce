Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.GB_tank = New System.Windows.Forms.GroupBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.L_analog = New System.Windows.Forms.Label()
        Me.L_temp = New System.Windows.Forms.Label()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.Res_tank_level = New System.Windows.Forms.TextBox()
        Me.Tank_volume = New System.Windows.Forms.TextBox()
        Me.E_monitor = New System.Windows.Forms.Label()
        Me.F_monitor = New System.Windows.Forms.Label()
        Me.darsadm = New System.Windows.Forms.Label()
        Me.Tank_level = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape3 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.RectangleShape3 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.SerialPort1 = New System.IO.Ports.SerialPort(Me.components)
        Me.SLAVE_ADDR = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.EMPTY = New System.Windows.Forms.TextBox()
        Me.FULL = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.RES = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.ChB_volume = New System.Windows.Forms.CheckBox()
        Me.Radius = New System.Windows.Forms.TextBox()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Cube_w = New System.Windows.Forms.TextBox()
        Me.RB_cylinder = New System.Windows.Forms.RadioButton()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.RB_cube = New System.Windows.Forms.RadioButton()
        Me.Cube_l = New System.Windows.Forms.TextBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.ShapeContainer2 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape2 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Res_Empty = New System.Windows.Forms.TextBox()
        Me.Res_Full = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Tank_name = New System.Windows.Forms.TextBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.TabPage11 = New System.Windows.Forms.TabPage()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.ShapeContainer3 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RectangleShape4 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.TabControl2 = New System.Windows.Forms.TabControl()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.SLAVE_ADDR2 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ChB_volume2 = New System.Windows.Forms.CheckBox()
        Me.Radius2 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Cube_w2 = New System.Windows.Forms.TextBox()
        Me.RB_cylinder2 = New System.Windows.Forms.RadioButton()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.RB_cube2 = New System.Windows.Forms.RadioButton()
        Me.Cube_l2 = New System.Windows.Forms.TextBox()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.ShapeContainer4 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape4 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Res_Empty2 = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.RES2 = New System.Windows.Forms.ComboBox()
        Me.FULL2 = New System.Windows.Forms.TextBox()
        Me.EMPTY2 = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Res_Full2 = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Tank_name2 = New System.Windows.Forms.TextBox()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.GB_tank2 = New System.Windows.Forms.GroupBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.L_analog2 = New System.Windows.Forms.Label()
        Me.L_temp2 = New System.Windows.Forms.Label()
        Me.TextBox18 = New System.Windows.Forms.TextBox()
        Me.Res_tank_level2 = New System.Windows.Forms.TextBox()
        Me.Tank_volume2 = New System.Windows.Forms.TextBox()
        Me.E_monitor2 = New System.Windows.Forms.Label()
        Me.F_monitor2 = New System.Windows.Forms.Label()
        Me.darsadm2 = New System.Windows.Forms.Label()
        Me.Tank_level2 = New System.Windows.Forms.TextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.ShapeContainer5 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape5 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape6 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.RectangleShape5 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape6 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape7 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.TabPage21 = New System.Windows.Forms.TabPage()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabControl3 = New System.Windows.Forms.TabControl()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.SLAVE_ADDR3 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.ChB_volume3 = New System.Windows.Forms.CheckBox()
        Me.Radius3 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Cube_w3 = New System.Windows.Forms.TextBox()
        Me.RB_cylinder3 = New System.Windows.Forms.RadioButton()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.RB_cube3 = New System.Windows.Forms.RadioButton()
        Me.Cube_l3 = New System.Windows.Forms.TextBox()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.ShapeContainer6 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape7 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.Res_Empty3 = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.RES3 = New System.Windows.Forms.ComboBox()
        Me.FULL3 = New System.Windows.Forms.TextBox()
        Me.EMPTY3 = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Res_Full3 = New System.Windows.Forms.TextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Tank_name3 = New System.Windows.Forms.TextBox()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.GB_tank3 = New System.Windows.Forms.GroupBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.L_analog3 = New System.Windows.Forms.Label()
        Me.L_temp3 = New System.Windows.Forms.Label()
        Me.TextBox22 = New System.Windows.Forms.TextBox()
        Me.Res_tank_level3 = New System.Windows.Forms.TextBox()
        Me.Tank_volume3 = New System.Windows.Forms.TextBox()
        Me.E_monitor3 = New System.Windows.Forms.Label()
        Me.F_monitor3 = New System.Windows.Forms.Label()
        Me.darsadm3 = New System.Windows.Forms.Label()
        Me.Tank_level3 = New System.Windows.Forms.TextBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.ShapeContainer7 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape8 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape9 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.RectangleShape8 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape9 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape10 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.TabPage22 = New System.Windows.Forms.TabPage()
        Me.DataGridView3 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabControl4 = New System.Windows.Forms.TabControl()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.SLAVE_ADDR4 = New System.Windows.Forms.TextBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.ChB_volume4 = New System.Windows.Forms.CheckBox()
        Me.Radius4 = New System.Windows.Forms.TextBox()
        Me.TextBox28 = New System.Windows.Forms.TextBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Cube_w4 = New System.Windows.Forms.TextBox()
        Me.RB_cylinder4 = New System.Windows.Forms.RadioButton()
        Me.TextBox30 = New System.Windows.Forms.TextBox()
        Me.RB_cube4 = New System.Windows.Forms.RadioButton()
        Me.Cube_l4 = New System.Windows.Forms.TextBox()
        Me.TextBox32 = New System.Windows.Forms.TextBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.ShapeContainer8 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape10 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.Res_Empty4 = New System.Windows.Forms.TextBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.RES4 = New System.Windows.Forms.ComboBox()
        Me.FULL4 = New System.Windows.Forms.TextBox()
        Me.EMPTY4 = New System.Windows.Forms.TextBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Res_Full4 = New System.Windows.Forms.TextBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Tank_name4 = New System.Windows.Forms.TextBox()
        Me.TabPage8 = New System.Windows.Forms.TabPage()
        Me.GB_tank4 = New System.Windows.Forms.GroupBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.L_analog4 = New System.Windows.Forms.Label()
        Me.L_temp4 = New System.Windows.Forms.Label()
        Me.TextBox38 = New System.Windows.Forms.TextBox()
        Me.Res_tank_level4 = New System.Windows.Forms.TextBox()
        Me.Tank_volume4 = New System.Windows.Forms.TextBox()
        Me.E_monitor4 = New System.Windows.Forms.Label()
        Me.F_monitor4 = New System.Windows.Forms.Label()
        Me.darsadm4 = New System.Windows.Forms.Label()
        Me.Tank_level4 = New System.Windows.Forms.TextBox()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.ShapeContainer9 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape11 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape12 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.RectangleShape11 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape12 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape13 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.TabPage23 = New System.Windows.Forms.TabPage()
        Me.DataGridView4 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabControl5 = New System.Windows.Forms.TabControl()
        Me.TabPage9 = New System.Windows.Forms.TabPage()
        Me.SLAVE_ADDR5 = New System.Windows.Forms.TextBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.ChB_volume5 = New System.Windows.Forms.CheckBox()
        Me.Radius5 = New System.Windows.Forms.TextBox()
        Me.TextBox44 = New System.Windows.Forms.TextBox()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Cube_w5 = New System.Windows.Forms.TextBox()
        Me.RB_cylinder5 = New System.Windows.Forms.RadioButton()
        Me.TextBox46 = New System.Windows.Forms.TextBox()
        Me.RB_cube5 = New System.Windows.Forms.RadioButton()
        Me.Cube_l5 = New System.Windows.Forms.TextBox()
        Me.TextBox48 = New System.Windows.Forms.TextBox()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.ShapeContainer10 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape13 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.GroupBox15 = New System.Windows.Forms.GroupBox()
        Me.Res_Empty5 = New System.Windows.Forms.TextBox()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.RES5 = New System.Windows.Forms.ComboBox()
        Me.FULL5 = New System.Windows.Forms.TextBox()
        Me.EMPTY5 = New System.Windows.Forms.TextBox()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Res_Full5 = New System.Windows.Forms.TextBox()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Tank_name5 = New System.Windows.Forms.TextBox()
        Me.TabPage10 = New System.Windows.Forms.TabPage()
        Me.GB_tank5 = New System.Windows.Forms.GroupBox()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.L_analog5 = New System.Windows.Forms.Label()
        Me.L_temp5 = New System.Windows.Forms.Label()
        Me.TextBox54 = New System.Windows.Forms.TextBox()
        Me.Res_tank_level5 = New System.Windows.Forms.TextBox()
        Me.Tank_volume5 = New System.Windows.Forms.TextBox()
        Me.E_monitor5 = New System.Windows.Forms.Label()
        Me.F_monitor5 = New System.Windows.Forms.Label()
        Me.darsadm5 = New System.Windows.Forms.Label()
        Me.Tank_level5 = New System.Windows.Forms.TextBox()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.ShapeContainer11 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape14 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape15 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.RectangleShape14 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape15 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape16 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.TabPage24 = New System.Windows.Forms.TabPage()
        Me.DataGridView5 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabControl6 = New System.Windows.Forms.TabControl()
        Me.GB_tank6 = New System.Windows.Forms.TabPage()
        Me.SLAVE_ADDR6 = New System.Windows.Forms.TextBox()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.ChB_volume6 = New System.Windows.Forms.CheckBox()
        Me.Radius6 = New System.Windows.Forms.TextBox()
        Me.TextBox60 = New System.Windows.Forms.TextBox()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Cube_w6 = New System.Windows.Forms.TextBox()
        Me.RB_cylinder6 = New System.Windows.Forms.RadioButton()
        Me.TextBox62 = New System.Windows.Forms.TextBox()
        Me.RB_cube6 = New System.Windows.Forms.RadioButton()
        Me.Cube_l6 = New System.Windows.Forms.TextBox()
        Me.TextBox64 = New System.Windows.Forms.TextBox()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.ShapeContainer12 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape16 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Res_Empty6 = New System.Windows.Forms.TextBox()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.RES6 = New System.Windows.Forms.ComboBox()
        Me.FULL6 = New System.Windows.Forms.TextBox()
        Me.EMPTY6 = New System.Windows.Forms.TextBox()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Res_Full6 = New System.Windows.Forms.TextBox()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Tank_name6 = New System.Windows.Forms.TextBox()
        Me.TabPage12 = New System.Windows.Forms.TabPage()
        Me.GB_tank6_6 = New System.Windows.Forms.GroupBox()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.L_analog6 = New System.Windows.Forms.Label()
        Me.L_temp6 = New System.Windows.Forms.Label()
        Me.TextBox70 = New System.Windows.Forms.TextBox()
        Me.Res_tank_level6 = New System.Windows.Forms.TextBox()
        Me.Tank_volume6 = New System.Windows.Forms.TextBox()
        Me.E_monitor6 = New System.Windows.Forms.Label()
        Me.F_monitor6 = New System.Windows.Forms.Label()
        Me.darsadm6 = New System.Windows.Forms.Label()
        Me.Tank_level6 = New System.Windows.Forms.TextBox()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.ShapeContainer13 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape17 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape18 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.RectangleShape17 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape18 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape19 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.TabPage25 = New System.Windows.Forms.TabPage()
        Me.DataGridView6 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabControl7 = New System.Windows.Forms.TabControl()
        Me.TabPage13 = New System.Windows.Forms.TabPage()
        Me.SLAVE_ADDR7 = New System.Windows.Forms.TextBox()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.GroupBox18 = New System.Windows.Forms.GroupBox()
        Me.ChB_volume7 = New System.Windows.Forms.CheckBox()
        Me.Radius7 = New System.Windows.Forms.TextBox()
        Me.TextBox76 = New System.Windows.Forms.TextBox()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.Cube_w7 = New System.Windows.Forms.TextBox()
        Me.RB_cylinder7 = New System.Windows.Forms.RadioButton()
        Me.TextBox78 = New System.Windows.Forms.TextBox()
        Me.RB_cube7 = New System.Windows.Forms.RadioButton()
        Me.Cube_l7 = New System.Windows.Forms.TextBox()
        Me.TextBox80 = New System.Windows.Forms.TextBox()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.ShapeContainer14 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape19 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.GroupBox19 = New System.Windows.Forms.GroupBox()
        Me.Res_Empty7 = New System.Windows.Forms.TextBox()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.RES7 = New System.Windows.Forms.ComboBox()
        Me.FULL7 = New System.Windows.Forms.TextBox()
        Me.EMPTY7 = New System.Windows.Forms.TextBox()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.Res_Full7 = New System.Windows.Forms.TextBox()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.Tank_name7 = New System.Windows.Forms.TextBox()
        Me.TabPage14 = New System.Windows.Forms.TabPage()
        Me.GB_tank7 = New System.Windows.Forms.GroupBox()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.L_analog7 = New System.Windows.Forms.Label()
        Me.L_temp7 = New System.Windows.Forms.Label()
        Me.TextBox86 = New System.Windows.Forms.TextBox()
        Me.Res_tank_level7 = New System.Windows.Forms.TextBox()
        Me.Tank_volume7 = New System.Windows.Forms.TextBox()
        Me.E_monitor7 = New System.Windows.Forms.Label()
        Me.F_monitor7 = New System.Windows.Forms.Label()
        Me.darsadm7 = New System.Windows.Forms.Label()
        Me.Tank_level7 = New System.Windows.Forms.TextBox()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.ShapeContainer15 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape20 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape21 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.RectangleShape20 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape21 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape22 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.TabPage26 = New System.Windows.Forms.TabPage()
        Me.DataGridView7 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabControl8 = New System.Windows.Forms.TabControl()
        Me.TabPage15 = New System.Windows.Forms.TabPage()
        Me.SLAVE_ADDR8 = New System.Windows.Forms.TextBox()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.GroupBox21 = New System.Windows.Forms.GroupBox()
        Me.ChB_volume8 = New System.Windows.Forms.CheckBox()
        Me.Radius8 = New System.Windows.Forms.TextBox()
        Me.TextBox92 = New System.Windows.Forms.TextBox()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.Cube_w8 = New System.Windows.Forms.TextBox()
        Me.RB_cylinder8 = New System.Windows.Forms.RadioButton()
        Me.TextBox94 = New System.Windows.Forms.TextBox()
        Me.RB_cube8 = New System.Windows.Forms.RadioButton()
        Me.Cube_l8 = New System.Windows.Forms.TextBox()
        Me.TextBox96 = New System.Windows.Forms.TextBox()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.ShapeContainer16 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape22 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.GroupBox22 = New System.Windows.Forms.GroupBox()
        Me.Res_Empty8 = New System.Windows.Forms.TextBox()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.RES8 = New System.Windows.Forms.ComboBox()
        Me.FULL8 = New System.Windows.Forms.TextBox()
        Me.EMPTY8 = New System.Windows.Forms.TextBox()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.Res_Full8 = New System.Windows.Forms.TextBox()
        Me.Label109 = New System.Windows.Forms.Label()
        Me.Tank_name8 = New System.Windows.Forms.TextBox()
        Me.TabPage16 = New System.Windows.Forms.TabPage()
        Me.GB_tank8 = New System.Windows.Forms.GroupBox()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.L_analog8 = New System.Windows.Forms.Label()
        Me.L_temp8 = New System.Windows.Forms.Label()
        Me.TextBox102 = New System.Windows.Forms.TextBox()
        Me.Res_tank_level8 = New System.Windows.Forms.TextBox()
        Me.Tank_volume8 = New System.Windows.Forms.TextBox()
        Me.E_monitor8 = New System.Windows.Forms.Label()
        Me.F_monitor8 = New System.Windows.Forms.Label()
        Me.darsadm8 = New System.Windows.Forms.Label()
        Me.Tank_level8 = New System.Windows.Forms.TextBox()
        Me.Label116 = New System.Windows.Forms.Label()
        Me.ShapeContainer17 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape23 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape24 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.RectangleShape23 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape24 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape25 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.TabPage27 = New System.Windows.Forms.TabPage()
        Me.DataGridView8 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn32 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn33 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn34 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn35 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabControl9 = New System.Windows.Forms.TabControl()
        Me.TabPage17 = New System.Windows.Forms.TabPage()
        Me.SLAVE_ADDR9 = New System.Windows.Forms.TextBox()
        Me.Label117 = New System.Windows.Forms.Label()
        Me.GroupBox24 = New System.Windows.Forms.GroupBox()
        Me.ChB_volume9 = New System.Windows.Forms.CheckBox()
        Me.Radius9 = New System.Windows.Forms.TextBox()
        Me.TextBox108 = New System.Windows.Forms.TextBox()
        Me.Label118 = New System.Windows.Forms.Label()
        Me.Cube_w9 = New System.Windows.Forms.TextBox()
        Me.RB_cylinder9 = New System.Windows.Forms.RadioButton()
        Me.TextBox110 = New System.Windows.Forms.TextBox()
        Me.RB_cube9 = New System.Windows.Forms.RadioButton()
        Me.Cube_l9 = New System.Windows.Forms.TextBox()
        Me.TextBox112 = New System.Windows.Forms.TextBox()
        Me.Label119 = New System.Windows.Forms.Label()
        Me.Label120 = New System.Windows.Forms.Label()
        Me.ShapeContainer18 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape25 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.GroupBox25 = New System.Windows.Forms.GroupBox()
        Me.Res_Empty9 = New System.Windows.Forms.TextBox()
        Me.Label121 = New System.Windows.Forms.Label()
        Me.Label122 = New System.Windows.Forms.Label()
        Me.RES9 = New System.Windows.Forms.ComboBox()
        Me.FULL9 = New System.Windows.Forms.TextBox()
        Me.EMPTY9 = New System.Windows.Forms.TextBox()
        Me.Label123 = New System.Windows.Forms.Label()
        Me.Res_Full9 = New System.Windows.Forms.TextBox()
        Me.Label124 = New System.Windows.Forms.Label()
        Me.Tank_name9 = New System.Windows.Forms.TextBox()
        Me.TabPage18 = New System.Windows.Forms.TabPage()
        Me.GB_tank9 = New System.Windows.Forms.GroupBox()
        Me.Label125 = New System.Windows.Forms.Label()
        Me.L_analog9 = New System.Windows.Forms.Label()
        Me.L_temp9 = New System.Windows.Forms.Label()
        Me.TextBox118 = New System.Windows.Forms.TextBox()
        Me.Res_tank_level9 = New System.Windows.Forms.TextBox()
        Me.Tank_volume9 = New System.Windows.Forms.TextBox()
        Me.E_monitor9 = New System.Windows.Forms.Label()
        Me.F_monitor9 = New System.Windows.Forms.Label()
        Me.darsadm9 = New System.Windows.Forms.Label()
        Me.Tank_level9 = New System.Windows.Forms.TextBox()
        Me.Label131 = New System.Windows.Forms.Label()
        Me.ShapeContainer19 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape26 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape27 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.RectangleShape26 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape27 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape28 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.TabPage28 = New System.Windows.Forms.TabPage()
        Me.DataGridView9 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn36 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn37 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn38 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn39 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn40 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabControl10 = New System.Windows.Forms.TabControl()
        Me.TabPage19 = New System.Windows.Forms.TabPage()
        Me.SLAVE_ADDR10 = New System.Windows.Forms.TextBox()
        Me.Label132 = New System.Windows.Forms.Label()
        Me.GroupBox27 = New System.Windows.Forms.GroupBox()
        Me.ChB_volume10 = New System.Windows.Forms.CheckBox()
        Me.Radius10 = New System.Windows.Forms.TextBox()
        Me.TextBox124 = New System.Windows.Forms.TextBox()
        Me.Label133 = New System.Windows.Forms.Label()
        Me.Cube_w10 = New System.Windows.Forms.TextBox()
        Me.RB_cylinder10 = New System.Windows.Forms.RadioButton()
        Me.TextBox126 = New System.Windows.Forms.TextBox()
        Me.RB_cube10 = New System.Windows.Forms.RadioButton()
        Me.Cube_l10 = New System.Windows.Forms.TextBox()
        Me.TextBox128 = New System.Windows.Forms.TextBox()
        Me.Label134 = New System.Windows.Forms.Label()
        Me.Label135 = New System.Windows.Forms.Label()
        Me.ShapeContainer20 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape28 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.GroupBox28 = New System.Windows.Forms.GroupBox()
        Me.Res_Empty10 = New System.Windows.Forms.TextBox()
        Me.Label136 = New System.Windows.Forms.Label()
        Me.Label137 = New System.Windows.Forms.Label()
        Me.RES10 = New System.Windows.Forms.ComboBox()
        Me.FULL10 = New System.Windows.Forms.TextBox()
        Me.EMPTY10 = New System.Windows.Forms.TextBox()
        Me.Label138 = New System.Windows.Forms.Label()
        Me.Res_Full10 = New System.Windows.Forms.TextBox()
        Me.Label139 = New System.Windows.Forms.Label()
        Me.Tank_name10 = New System.Windows.Forms.TextBox()
        Me.TabPage20 = New System.Windows.Forms.TabPage()
        Me.GB_tank10 = New System.Windows.Forms.GroupBox()
        Me.Label140 = New System.Windows.Forms.Label()
        Me.L_analog10 = New System.Windows.Forms.Label()
        Me.L_temp10 = New System.Windows.Forms.Label()
        Me.TextBox134 = New System.Windows.Forms.TextBox()
        Me.Res_tank_level10 = New System.Windows.Forms.TextBox()
        Me.Tank_volume10 = New System.Windows.Forms.TextBox()
        Me.E_monitor10 = New System.Windows.Forms.Label()
        Me.F_monitor10 = New System.Windows.Forms.Label()
        Me.darsadm10 = New System.Windows.Forms.Label()
        Me.Tank_level10 = New System.Windows.Forms.TextBox()
        Me.Label146 = New System.Windows.Forms.Label()
        Me.ShapeContainer21 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape29 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape30 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.RectangleShape29 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape30 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape31 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.TabPage29 = New System.Windows.Forms.TabPage()
        Me.DataGridView10 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn41 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn42 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn43 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn44 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn45 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.CloseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Tank1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Tank2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Tank3ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Tank4ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Tank5ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Tank6ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Tank7ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Tank8ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Tank9ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Tank10ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.settingToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.COMSettingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TimeSettingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SecondeToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SecondeToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SecondeToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SecondeToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SecondeToolStripMenuItem9 = New System.Windows.Forms.ToolStripMenuItem()
        Me.RunToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RunToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.StopToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatusToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewChartDataToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReviewAllDataToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WindowsStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AutomaticRunToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AbautToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.GB_tank.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage11.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.GB_tank2.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage21.SuspendLayout()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl3.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.GB_tank3.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage22.SuspendLayout()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl4.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.GB_tank4.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage23.SuspendLayout()
        CType(Me.DataGridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl5.SuspendLayout()
        Me.TabPage9.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.TabPage10.SuspendLayout()
        Me.GB_tank5.SuspendLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage24.SuspendLayout()
        CType(Me.DataGridView5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl6.SuspendLayout()
        Me.GB_tank6.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.TabPage12.SuspendLayout()
        Me.GB_tank6_6.SuspendLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage25.SuspendLayout()
        CType(Me.DataGridView6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl7.SuspendLayout()
        Me.TabPage13.SuspendLayout()
        Me.GroupBox18.SuspendLayout()
        Me.GroupBox19.SuspendLayout()
        Me.TabPage14.SuspendLayout()
        Me.GB_tank7.SuspendLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage26.SuspendLayout()
        CType(Me.DataGridView7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl8.SuspendLayout()
        Me.TabPage15.SuspendLayout()
        Me.GroupBox21.SuspendLayout()
        Me.GroupBox22.SuspendLayout()
        Me.TabPage16.SuspendLayout()
        Me.GB_tank8.SuspendLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage27.SuspendLayout()
        CType(Me.DataGridView8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl9.SuspendLayout()
        Me.TabPage17.SuspendLayout()
        Me.GroupBox24.SuspendLayout()
        Me.GroupBox25.SuspendLayout()
        Me.TabPage18.SuspendLayout()
        Me.GB_tank9.SuspendLayout()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage28.SuspendLayout()
        CType(Me.DataGridView9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl10.SuspendLayout()
        Me.TabPage19.SuspendLayout()
        Me.GroupBox27.SuspendLayout()
        Me.GroupBox28.SuspendLayout()
        Me.TabPage20.SuspendLayout()
        Me.GB_tank10.SuspendLayout()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage29.SuspendLayout()
        CType(Me.DataGridView10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GB_tank
        '
        Me.GB_tank.Controls.Add(Me.Label3)
        Me.GB_tank.Controls.Add(Me.L_analog)
        Me.GB_tank.Controls.Add(Me.L_temp)
        Me.GB_tank.Controls.Add(Me.TextBox11)
        Me.GB_tank.Controls.Add(Me.Res_tank_level)
        Me.GB_tank.Controls.Add(Me.Tank_volume)
        Me.GB_tank.Controls.Add(Me.E_monitor)
        Me.GB_tank.Controls.Add(Me.F_monitor)
        Me.GB_tank.Controls.Add(Me.darsadm)
        Me.GB_tank.Controls.Add(Me.Tank_level)
        Me.GB_tank.Controls.Add(Me.Label15)
        Me.GB_tank.Controls.Add(Me.ShapeContainer1)
        Me.GB_tank.Controls.Add(Me.PictureBox1)
        Me.GB_tank.Location = New System.Drawing.Point(3, 6)
        Me.GB_tank.Name = "GB_tank"
        Me.GB_tank.Size = New System.Drawing.Size(211, 363)
        Me.GB_tank.TabIndex = 6
        Me.GB_tank.TabStop = False
        Me.GB_tank.Text = "Tank 1"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(105, 338)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(13, 13)
        Me.Label3.TabIndex = 78
        Me.Label3.Text = "="
        '
        'L_analog
        '
        Me.L_analog.AutoSize = True
        Me.L_analog.Location = New System.Drawing.Point(32, 254)
        Me.L_analog.Name = "L_analog"
        Me.L_analog.Size = New System.Drawing.Size(52, 13)
        Me.L_analog.TabIndex = 77
        Me.L_analog.Text = "00.00 mA"
        '
        'L_temp
        '
        Me.L_temp.AutoSize = True
        Me.L_temp.Location = New System.Drawing.Point(34, 56)
        Me.L_temp.Name = "L_temp"
        Me.L_temp.Size = New System.Drawing.Size(33, 13)
        Me.L_temp.TabIndex = 76
        Me.L_temp.Text = "00 °C"
        '
        'TextBox11
        '
        Me.TextBox11.Enabled = False
        Me.TextBox11.Location = New System.Drawing.Point(182, 335)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.ReadOnly = True
        Me.TextBox11.Size = New System.Drawing.Size(23, 20)
        Me.TextBox11.TabIndex = 73
        Me.TextBox11.Text = "m3"
        Me.TextBox11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Res_tank_level
        '
        Me.Res_tank_level.Enabled = False
        Me.Res_tank_level.Location = New System.Drawing.Point(80, 335)
        Me.Res_tank_level.Name = "Res_tank_level"
        Me.Res_tank_level.ReadOnly = True
        Me.Res_tank_level.Size = New System.Drawing.Size(23, 20)
        Me.Res_tank_level.TabIndex = 72
        Me.Res_tank_level.Text = "cm"
        Me.Res_tank_level.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tank_volume
        '
        Me.Tank_volume.BackColor = System.Drawing.SystemColors.Control
        Me.Tank_volume.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Tank_volume.Enabled = False
        Me.Tank_volume.Location = New System.Drawing.Point(120, 335)
        Me.Tank_volume.Name = "Tank_volume"
        Me.Tank_volume.ReadOnly = True
        Me.Tank_volume.Size = New System.Drawing.Size(63, 20)
        Me.Tank_volume.TabIndex = 69
        Me.Tank_volume.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'E_monitor
        '
        Me.E_monitor.AutoSize = True
        Me.E_monitor.Location = New System.Drawing.Point(25, 155)
        Me.E_monitor.Name = "E_monitor"
        Me.E_monitor.Size = New System.Drawing.Size(61, 13)
        Me.E_monitor.TabIndex = 46
        Me.E_monitor.Text = "E=0000 cm"
        '
        'F_monitor
        '
        Me.F_monitor.AutoSize = True
        Me.F_monitor.Location = New System.Drawing.Point(138, 99)
        Me.F_monitor.Name = "F_monitor"
        Me.F_monitor.Size = New System.Drawing.Size(60, 13)
        Me.F_monitor.TabIndex = 45
        Me.F_monitor.Text = "F=0000 cm"
        '
        'darsadm
        '
        Me.darsadm.AutoSize = True
        Me.darsadm.Location = New System.Drawing.Point(97, 238)
        Me.darsadm.Name = "darsadm"
        Me.darsadm.Size = New System.Drawing.Size(21, 13)
        Me.darsadm.TabIndex = 44
        Me.darsadm.Text = "0%"
        '
        'Tank_level
        '
        Me.Tank_level.BackColor = System.Drawing.SystemColors.Control
        Me.Tank_level.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Tank_level.Enabled = False
        Me.Tank_level.Location = New System.Drawing.Point(43, 335)
        Me.Tank_level.Name = "Tank_level"
        Me.Tank_level.ReadOnly = True
        Me.Tank_level.Size = New System.Drawing.Size(38, 20)
        Me.Tank_level.TabIndex = 38
        Me.Tank_level.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(4, 338)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(36, 13)
        Me.Label15.TabIndex = 35
        Me.Label15.Text = "Level:"
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape3, Me.LineShape1, Me.RectangleShape3, Me.RectangleShape2, Me.RectangleShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(205, 344)
        Me.ShapeContainer1.TabIndex = 43
        Me.ShapeContainer1.TabStop = False
        '
        'LineShape3
        '
        Me.LineShape3.BorderStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.LineShape3.BorderWidth = 2
        Me.LineShape3.Name = "LineShape3"
        Me.LineShape3.X1 = 60
        Me.LineShape3.X2 = 83
        Me.LineShape3.Y1 = 154
        Me.LineShape3.Y2 = 250
        '
        'LineShape1
        '
        Me.LineShape1.BorderStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.LineShape1.BorderWidth = 2
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 83
        Me.LineShape1.X2 = 60
        Me.LineShape1.Y1 = 40
        Me.LineShape1.Y2 = 136
        '
        'RectangleShape3
        '
        Me.RectangleShape3.FillColor = System.Drawing.SystemColors.ControlLightLight
        Me.RectangleShape3.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RectangleShape3.Location = New System.Drawing.Point(83, 39)
        Me.RectangleShape3.Name = "RectangleShape3"
        Me.RectangleShape3.Size = New System.Drawing.Size(50, 56)
        '
        'RectangleShape2
        '
        Me.RectangleShape2.FillColor = System.Drawing.SystemColors.ControlLightLight
        Me.RectangleShape2.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RectangleShape2.Location = New System.Drawing.Point(83, 39)
        Me.RectangleShape2.Name = "RectangleShape2"
        Me.RectangleShape2.Size = New System.Drawing.Size(50, 213)
        '
        'RectangleShape1
        '
        Me.RectangleShape1.FillColor = System.Drawing.SystemColors.Highlight
        Me.RectangleShape1.FillGradientColor = System.Drawing.Color.LightSkyBlue
        Me.RectangleShape1.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RectangleShape1.Location = New System.Drawing.Point(83, 39)
        Me.RectangleShape1.Name = "RectangleShape1"
        Me.RectangleShape1.Size = New System.Drawing.Size(50, 212)
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(18, 19)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(182, 322)
        Me.PictureBox1.TabIndex = 42
        Me.PictureBox1.TabStop = False
        '
        'SerialPort1
        '
        Me.SerialPort1.WriteTimeout = 3
        '
        'SLAVE_ADDR
        '
        Me.SLAVE_ADDR.Location = New System.Drawing.Point(91, 74)
        Me.SLAVE_ADDR.MaxLength = 3
        Me.SLAVE_ADDR.Name = "SLAVE_ADDR"
        Me.SLAVE_ADDR.Size = New System.Drawing.Size(39, 20)
        Me.SLAVE_ADDR.TabIndex = 47
        Me.SLAVE_ADDR.Text = "1"
        Me.SLAVE_ADDR.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(73, 58)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(75, 13)
        Me.Label7.TabIndex = 55
        Me.Label7.Text = "Slave Address"
        '
        'EMPTY
        '
        Me.EMPTY.Location = New System.Drawing.Point(137, 24)
        Me.EMPTY.MaxLength = 5
        Me.EMPTY.Name = "EMPTY"
        Me.EMPTY.Size = New System.Drawing.Size(38, 20)
        Me.EMPTY.TabIndex = 48
        Me.EMPTY.Text = "1200"
        Me.EMPTY.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FULL
        '
        Me.FULL.Location = New System.Drawing.Point(137, 50)
        Me.FULL.MaxLength = 5
        Me.FULL.Name = "FULL"
        Me.FULL.Size = New System.Drawing.Size(39, 20)
        Me.FULL.TabIndex = 49
        Me.FULL.Text = "1150"
        Me.FULL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(8, 25)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(57, 13)
        Me.Label4.TabIndex = 44
        Me.Label4.Text = "Resolution"
        '
        'RES
        '
        Me.RES.FormattingEnabled = True
        Me.RES.Items.AddRange(New Object() {"cm", "mm"})
        Me.RES.Location = New System.Drawing.Point(12, 42)
        Me.RES.Name = "RES"
        Me.RES.Size = New System.Drawing.Size(47, 21)
        Me.RES.TabIndex = 41
        Me.RES.Text = "cm"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(73, 27)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(55, 13)
        Me.Label8.TabIndex = 56
        Me.Label8.Text = "(Empty) E:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(87, 53)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(41, 13)
        Me.Label9.TabIndex = 57
        Me.Label9.Text = "(Full) F:"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage11)
        Me.TabControl1.Location = New System.Drawing.Point(12, 60)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(227, 398)
        Me.TabControl1.TabIndex = 42
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.SLAVE_ADDR)
        Me.TabPage1.Controls.Add(Me.Label7)
        Me.TabPage1.Controls.Add(Me.GroupBox6)
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.Controls.Add(Me.Label6)
        Me.TabPage1.Controls.Add(Me.Tank_name)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(219, 372)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Setup"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.ChB_volume)
        Me.GroupBox6.Controls.Add(Me.Radius)
        Me.GroupBox6.Controls.Add(Me.TextBox9)
        Me.GroupBox6.Controls.Add(Me.Label14)
        Me.GroupBox6.Controls.Add(Me.Cube_w)
        Me.GroupBox6.Controls.Add(Me.RB_cylinder)
        Me.GroupBox6.Controls.Add(Me.TextBox5)
        Me.GroupBox6.Controls.Add(Me.RB_cube)
        Me.GroupBox6.Controls.Add(Me.Cube_l)
        Me.GroupBox6.Controls.Add(Me.TextBox7)
        Me.GroupBox6.Controls.Add(Me.Label13)
        Me.GroupBox6.Controls.Add(Me.Label12)
        Me.GroupBox6.Controls.Add(Me.ShapeContainer2)
        InitializeTanks1To3Layout()
        InitializeTanks3To5Layout()
        InitializeTanks5To7Layout()
        InitializeTanks7To9Layout()
        InitializeTanks9To10AndMenusLayout()
        InitializeMenusAndFormLayout()
    End Sub

End Class
