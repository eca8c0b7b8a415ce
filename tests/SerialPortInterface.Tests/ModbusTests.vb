''' <summary>
''' Drives the program's Modbus polling end to end over a serial line. Each run sets the port
''' through the COM Setting prompts and starts Modbus Run. Then either a sensor process answers from
''' a file of readings, or the test plays the device itself: it reads each 8-byte request and writes
''' replies. The assertions cover displayed levels, percentages, volumes, table rows and chart
''' points, the address rotation from 1 to 10, the handling of bad-CRC and wrong-address replies, a
''' port that cannot open, and the polling-interval menu.
''' </summary>
Public Class ModbusTests

    ''' <summary>
    ''' Counts only real rows, leaving out the empty new-row placeholder an editable grid keeps, so
    ''' an untouched table gives 0.
    ''' </summary>
    Private Shared Function Rows(grid As DataGridView) As Integer
        Return grid.Rows.Cast(Of DataGridViewRow)().Count(Function(r) Not r.IsNewRow)
    End Function

    ''' <summary>Sets the port through Setting > COM Setting and picks Run > Modbus Run.</summary>
    Private Shared Sub Run(program As RunningProgram, port As String)
        ' The first prompt takes the port name and the second takes "9600"; the failing-port test
        ' shows that the second prompt is the baud rate.
        program.Answer(Sub() program.Main.COMSettingToolStripMenuItem.PerformClick(), port, "9600")
        ' The port name is checked before the run starts, so a failure here points at the setting
        ' rather than at polling.
        Assert.Equal(port, program.Invoke(Function() program.Main.SerialPort1.PortName))
        program.Invoke(Sub() program.Main.RunToolStripMenuItem1.PerformClick())
    End Sub

    <Fact>
    Public Sub ModbusRunShowsEachSensorsReadingUntilStop()
        ' Each line gives an address, a distance in millimetres and a temperature; only addresses
        ' 1 and 2 answer.
        Using line As New SensorLine("1 5000 21" & vbLf & "2 9000 19" & vbLf)
            Using program As New RunningProgram()
                Dim f = program.Main
                Run(program, line.ProgramPort)
                ' Waits up to 20 seconds for both tables to get a row, and lets the program's
                ' message loop run between checks so Timer1 can tick.
                Dim until = Date.Now.AddSeconds(20)
                Do Until program.Invoke(Function() Rows(f.DataGridView1) > 0 AndAlso Rows(f.DataGridView2) > 0)
                    Assert.True(Date.Now < until, "no reading arrived")
                    program.Wait(200)
                Loop
                ' Polling stops before anything is read, so the labels cannot change under the
                ' assertions.
                program.Invoke(Sub() f.StopToolStripMenuItem.PerformClick())
                Assert.False(program.Invoke(Function() f.SerialPort1.IsOpen OrElse f.Timer1.Enabled))

                ' 5000 mm is 500 cm below EMPTY 1200: level 700 of FULL 1150.
                Assert.Equal("700 61% 13.74 mA 21 °C", program.Invoke(Function() f.Tank_level.Text & " " & f.darsadm.Text & " " & f.L_analog.Text & " " & f.L_temp.Text))
                ' 9000 mm is 900 cm, and 1200 − 900 gives level 300; 300 / 1150 is 26%. The 13.74
                ' mA above equals 4 + 16 × 700 / 1150.
                Assert.Equal("300 26% 19°C", program.Invoke(Function() f.Tank_level2.Text & " " & f.darsadm2.Text & " " & f.L_temp2.Text))
                ' Column 3 holds the level with its unit as text.
                Assert.Equal("700 cm", program.Invoke(Function() f.DataGridView1.Rows(0).Cells(3).Value))
                ' The first point of the chart window's first series carries tank 1's level as its
                ' Y value.
                Assert.Equal(700.0, program.Invoke(Function() Global.Serial_Port_Interface.My.MyProject.Forms.Form3.Chart1.Series(0).Points(0).YValues(0)))
                ' No sensor answers at address 3.
                Assert.Equal("", program.Invoke(Function() f.Tank_level3.Text))
                Assert.Equal(0, program.Invoke(Function() Rows(f.DataGridView3)))
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub RequestsCarryTheCrcAndOnlyGoodRepliesFromThePolledAddressCount()
        ' With no sensor file, the test holds the device end. Each ReadRequest waits at most the
        ' port's 2-second read timeout per read, so every request must arrive in time.
        Using line As New SensorLine()
            Using program As New RunningProgram()
                Dim f = program.Main
                ' Volume is switched on so that the last reply also fills Tank_volume.
                program.Invoke(Sub() f.ChB_volume.Checked = True)
                Run(program, line.ProgramPort)
                ' Tank 1's request: address 1, function 03, registers 0 and 1, CRC C4 0B.
                Assert.Equal(New Byte() {1, 3, 0, 0, 0, 2, &HC4, &HB}, line.ReadRequest())

                ' A reply with a bad CRC changes nothing, yet tank 2 is asked next.
                line.Device.Write(New Byte() {1, 3, 4, 0, 100, 0, 20, 0, 0}, 0, 9)
                ' The next request is awaited before the labels are read, which gives the program
                ' time to handle the reply.
                Assert.Equal(CByte(2), line.ReadRequest()(0))
                Assert.Equal("", program.Invoke(Function() f.Tank_level.Text))

                ' A good reply from address 1 while tank 2 is polled is not tank 2's reading.
                line.Device.Write(New Byte() {1, 3, 4, 0, 100, 0, 20, &HBB, &HE3}, 0, 9)
                ' Only a reply from the address being polled is taken, even when its CRC is good.
                Assert.Equal(CByte(3), line.ReadRequest()(0))
                Assert.Equal("", program.Invoke(Function() f.Tank_level2.Text & f.Tank_level.Text))

                ' No reply at all: the rotation goes on through tank 10 back to tank 1.
                For tank = 4 To 10
                    Assert.Equal(CByte(tank), line.ReadRequest()(0))
                Next
                Assert.Equal(CByte(1), line.ReadRequest()(0))

                ' 100 mm is 10 cm: level 1190, capped at FULL 1150; volume from the uncapped level.
                line.Device.Write(New Byte() {1, 3, 4, 0, 100, 0, 20, &HBB, &HE3}, 0, 9)
                Assert.Equal(CByte(2), line.ReadRequest()(0))
                Assert.Equal("1150 11.9", program.Invoke(Function() f.Tank_level.Text & " " & f.Tank_volume.Text))
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub MillimetreTankTakesTheDistanceAsMillimetres()
        Using line As New SensorLine()
            Using program As New RunningProgram()
                Dim f = program.Main
                ' Selecting Tank_name moves focus off the unit list, which makes its handler run
                ' and open the box that Answer dismisses.
                program.Answer(Sub()
                                   f.RES.Select()
                                   f.RES.SelectedIndex = f.RES.Items.IndexOf("mm")
                                   f.Tank_name.Select()
                               End Sub)
                program.Invoke(Sub()
                                   f.ChB_volume.Checked = True
                                   f.Cube_w.Text = "1000"
                                   f.Cube_l.Text = "2000"
                                   f.Radius.Text = "500"
                               End Sub)
                Run(program, line.ProgramPort)
                ' This discards tank 1's request; the reply below answers it.
                line.ReadRequest()
                ' In a millimetre tank, 100 is taken as 100 mm, so 1200 − 100 gives a level of
                ' 1100, which is under the FULL cap.
                line.Device.Write(New Byte() {1, 3, 4, 0, 100, 0, 20, &HBB, &HE3}, 0, 9)
                line.ReadRequest()
                ' 1100 × 1000 × 2000 mm³ is 2.2 m³.
                Assert.Equal("1100 mm 2.2", program.Invoke(Function() f.Tank_level.Text & " " & f.Res_tank_level.Text & " " & f.Tank_volume.Text))

                ' The cylinder: 1100 × 500 × 500 × 3.14159 mm³ is 0.86 m³.
                program.Invoke(Sub() f.RB_cylinder.Checked = True)
                ' Tank 2's request has already been read, so these reads take addresses 3 to 10.
                For tank = 3 To 10
                    line.ReadRequest()
                Next
                Assert.Equal(CByte(1), line.ReadRequest()(0))
                line.Device.Write(New Byte() {1, 3, 4, 0, 100, 0, 20, &HBB, &HE3}, 0, 9)
                line.ReadRequest()
                ' The label shows the volume with no leading zero.
                Assert.Equal(".86", program.Invoke(Function() f.Tank_volume.Text))
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub RunOnAPortThatCannotBeOpenedSaysSoAndStartsNothing()
        Using program As New RunningProgram()
            Dim f = program.Main
            ' The empty second answer is left untyped.
            program.Answer(Sub() f.COMSettingToolStripMenuItem.PerformClick(), "/nonexistent/port", "")
            ' Answer returns the text of the box that the failed open shows.
            Dim box = program.Answer(Sub() f.RunToolStripMenuItem1.PerformClick())
            Assert.Contains("/nonexistent/port", box)
            Assert.False(program.Invoke(Function() f.Timer1.Enabled OrElse f.SerialPort1.IsOpen))
            ' The empty answer kept the baud rate.
            Assert.Equal(9600, program.Invoke(Function() f.SerialPort1.BaudRate))
        End Using
    End Sub

    <Fact>
    Public Sub TimeSettingSetsThePollingIntervalAndChecksOnlyTheChosenItem()
        Using program As New RunningProgram()
            Dim f = program.Main
            Dim items = program.Invoke(Function() {f.SecondeToolStripMenuItem5, f.SecondeToolStripMenuItem6, f.SecondeToolStripMenuItem7, f.SecondeToolStripMenuItem8, f.SecondeToolStripMenuItem9})
            ' The fifth item sets a 1000 ms interval.
            program.Invoke(Sub() f.SecondeToolStripMenuItem9.PerformClick())
            Assert.Equal(1000, program.Invoke(Function() f.Timer1.Interval))
            ' Choosing one item clears the check from the other four.
            Assert.Equal({False, False, False, False, True}, program.Invoke(Function() items.Select(Function(i) i.Checked).ToArray()))

            ' Clicking the checked item again unchecks it and leaves the interval as it was.
            program.Invoke(Sub() f.SecondeToolStripMenuItem9.PerformClick())
            Assert.Equal(1000, program.Invoke(Function() f.Timer1.Interval))
            Assert.False(program.Invoke(Function() items.Any(Function(i) i.Checked)))
        End Using
    End Sub

End Class
