''' <summary>
''' Checks the main window's per-tank setting panels: a typed name becomes the group title, the
''' volume box enables the shape controls, and the unit choice relabels fields and sets the distance
''' factor. It also covers the slave address range check, the View menu's panel count and window
''' size, the chart window size and the clearing of data. Private fields are read by reflection on
''' the program's thread.
''' </summary>
Public Class PanelTests

    <Fact>
    Public Sub TankSettingsFollowWhatIsTyped()
        Using program As New RunningProgram()
            Dim f = program.Main
            ' Setting the text alone renames the group, with no change of focus.
            program.Invoke(Sub() f.Tank_name10.Text = "Diesel")
            Assert.Equal("Diesel", program.Invoke(Function() f.GB_tank10.Text))

            ' Device 4's handlers are attached when the window loads.
            program.Invoke(Sub() f.ChB_volume4.Checked = True)
            ' Turning volume on enables the cube fields and leaves Radius disabled, so the cube is
            ' the shape chosen at first.
            Assert.True(program.Invoke(Function() f.RB_cube4.Enabled AndAlso f.Cube_w4.Enabled AndAlso Not f.Radius4.Enabled))
            program.Invoke(Sub() f.RB_cylinder4.Checked = True)
            Assert.True(program.Invoke(Function() f.Radius4.Enabled AndAlso Not f.Cube_w4.Enabled AndAlso Not f.Cube_l4.Enabled))
            program.Invoke(Sub() f.ChB_volume4.Checked = False)
            ' Turning volume off disables both shape buttons and all three size fields.
            Assert.False(program.Invoke(Function() f.RB_cube4.Enabled OrElse f.RB_cylinder4.Enabled OrElse f.Cube_w4.Enabled OrElse f.Cube_l4.Enabled OrElse f.Radius4.Enabled))
        End Using
    End Sub

    <Fact>
    Public Sub UnitChoiceRelabelsAndSetsTheDistanceFactor()
        Using program As New RunningProgram()
            Dim f = program.Main
            ' A factor of 10 for cm and 1 for mm matches dividing the reported millimetres: 5000 /
            ' 10 gives 500 cm, and 100 / 1 gives 100 mm.
            Assert.Equal(CByte(10), program.Field("RES_val9"))
            ' Moving focus to Tank_name9 makes the unit list's handler run; the box it opens names
            ' the new unit.
            Dim box = program.Answer(Sub()
                                         f.RES9.Select()
                                         f.RES9.SelectedIndex = f.RES9.Items.IndexOf("mm")
                                         f.Tank_name9.Select()
                                     End Sub)
            Assert.Contains("(mm)", box)
            ' All three unit labels of the panel change together.
            Assert.Equal("mm mm mm", program.Invoke(Function() f.Res_Empty9.Text & " " & f.Res_Full9.Text & " " & f.Res_tank_level9.Text))
            Assert.Equal(CByte(1), program.Field("RES_val9"))
        End Using
    End Sub

    <Fact>
    Public Sub SlaveAddressOutsideOneTo247FallsBackToTheDevicesNumber()
        Using program As New RunningProgram()
            Dim f = program.Main
            ' 300 is above 247, so leaving the field brings up a message.
            Dim box = program.Answer(Sub()
                                         f.SLAVE_ADDR6.Select()
                                         f.SLAVE_ADDR6.Text = "300"
                                         f.Tank_name6.Select()
                                     End Sub)
            Assert.Contains("between 1 to 247", box)
            ' The address falls back to 6, the panel's own device number.
            Assert.Equal("6", program.Invoke(Function() f.SLAVE_ADDR6.Text))

            ' Within the range, or not a number: left as typed, with no message.
            Assert.Null(program.Answer(Sub()
                                           f.SLAVE_ADDR6.Select()
                                           f.SLAVE_ADDR6.Text = "247"
                                           f.Tank_name6.Select()
                                       End Sub))
            Assert.Equal("247", program.Invoke(Function() f.SLAVE_ADDR6.Text))
        End Using
    End Sub

    <Fact>
    Public Sub ViewShowsTheChosenNumberOfPanels()
        Using program As New RunningProgram()
            Dim f = program.Main
            Dim wide = program.Invoke(Function() f.Width)
            program.Invoke(Sub() f.Tank3ToolStripMenuItem.PerformClick())
            Dim panels = program.Invoke(Function() New Control() {f.TabControl1, f.TabControl2, f.TabControl3, f.TabControl4, f.TabControl5, f.TabControl6, f.TabControl7, f.TabControl8, f.TabControl9, f.TabControl10}.Select(Function(c) c.Visible).ToArray())
            Assert.Equal({True, True, True, False, False, False, False, False, False, False}, panels)
            ' Hidden panels get address 0, while shown panels keep their numbers.
            Assert.Equal("0 0 3", program.Invoke(Function() f.SLAVE_ADDR4.Text & " " & f.SLAVE_ADDR10.Text & " " & f.SLAVE_ADDR3.Text))
            Assert.True(program.Invoke(Function() f.Tank3ToolStripMenuItem.Checked AndAlso Not f.Tank10ToolStripMenuItem.Checked))
            ' Tank_check holds the chosen count as text.
            Assert.Equal("3", program.Field("Tank_check"))
            Assert.True(program.Invoke(Function() f.Width) < wide)
            ' At the designed layout the smaller window holds the third panel whole.
            Assert.True(program.Invoke(Function() f.ClientRectangle.Contains(f.TabControl3.Bounds)))
        End Using
    End Sub

    <Fact>
    Public Sub ViewSplineDataOpensTheChartsAtTheSizeForTheTanksShown()
        Using program As New RunningProgram()
            Dim f = program.Main
            program.Invoke(Sub() f.Tank3ToolStripMenuItem.PerformClick())
            program.Invoke(Sub() f.ViewChartDataToolStripMenuItem.PerformClick())
            Dim charts = program.Invoke(Function() Global.Serial_Port_Interface.My.MyProject.Forms.Form3)
            Assert.True(program.Invoke(Function() charts.Visible))
            ' The chart window is 1222 by 420 when three tanks are shown.
            Assert.Equal(New Size(1222, 420), program.Invoke(Function() charts.Size))
            Assert.True(program.Invoke(Function() charts.ClientRectangle.Contains(charts.Chart3.Bounds)))
        End Using
    End Sub

    <Fact>
    Public Sub ReviewAllDataEmptiesTablesAndCharts()
        Using program As New RunningProgram()
            Dim f = program.Main
            program.Invoke(Sub()
                               ' A row and a chart point are added first, so the clearing has
                               ' something to remove.
                               f.DataGridView2.Rows.Add(1, "", "", "10 cm", "20°C")
                               Global.Serial_Port_Interface.My.MyProject.Forms.Form3.Chart2.Series(0).Points.AddXY(1, 10)
                           End Sub)
            program.Invoke(Sub() f.ReviewAllDataToolStripMenuItem.PerformClick())
            Assert.Equal(0, program.Invoke(Function() f.DataGridView2.Rows.Cast(Of DataGridViewRow)().Count(Function(r) Not r.IsNewRow)))
            Assert.Equal(0, program.Invoke(Function() Global.Serial_Port_Interface.My.MyProject.Forms.Form3.Chart2.Series(0).Points.Count))
            ' The counter for tank 2 goes back to 1 as well.
            Assert.Equal(1.0, program.Field("Counter2"))
        End Using
    End Sub

End Class
