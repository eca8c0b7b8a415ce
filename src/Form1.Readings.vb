Imports System
Imports System.IO.Ports
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "check"
    ''' <summary>
    ''' Handles one reply in the polling cycle. text arrives as the measured distance to the surface
    ''' and is then reused as scratch space for the volume, percentage and mA values, so it no
    ''' longer holds the reading after the volume step.
    ''' </summary>
    Private Sub command_check(ByVal text As String)
        ' A reply is applied only when the tank being polled (Tank_action) matches the address in
        ' arraybuffer(0). A reply from any other address changes no display, but the rotation
        ' below still advances.
        If Tank_action = 1 And SLAVE_ADDR.Text = arraybuffer(0) Then
            ' Val makes this a numeric comparison, where a string comparison would put "90" above
            ' "150". A distance beyond EMPTY is capped, so the level below is never negative.
            If Val(text) > Val(EMPTY.Text) Then
                ' When the capped distance replaces the reading, the level computed next is
                ' exactly zero. Example: a reading of 230 with EMPTY at 200 becomes "200", so the
                ' level is 0 rather than −30.
                text = EMPTY.Text
            End If
            ' Subtracting one Text from another relies on implicit string-to-Double conversion.
            ' Non-numeric text in EMPTY or in the reading throws InvalidCastException here,
            ' whereas Val elsewhere would quietly give 0.
            Tank_level.Text = EMPTY.Text - text
            ' With the box unchecked, Tank_volume is not written, so it keeps whatever it showed
            ' after an earlier reading.
            If ChB_volume.Checked Then
                ' This radio button picks the shape. When it is not checked, the cylinder branch
                ' runs, and Radius is then the only dimension used.
                If RB_cube.Checked Then
                    ' RES.Text is compared exactly. Any other text skips the volume step here and
                    ' the F and E label updates below, yet the table row still logs the level with
                    ' that unit text.
                    If RES.Text = "cm" Then
                        ' Cube volume is level times width times length. With cm input this gives
                        ' cm³ / 1,000,000, which is m³. Example: 50 × 100 × 200 = 1,000,000, so 1.
                        text = Tank_level.Text * Cube_w.Text * Cube_l.Text / 1000000
                        ' The product was stored in the String text, so Val reads the number back
                        ' out. The format rounds to two decimals, so 1.23456 shows as 1.23.
                        Tank_volume.Text = Format(Val(text), "##.##")
                    ElseIf RES.Text = "mm" Then
                        ' With mm input the product is in mm³, and one m³ is 1,000,000,000 mm³.
                        ' Example: 500 × 1000 × 2000 = 1,000,000,000, so 1.
                        text = Tank_level.Text * Cube_w.Text * Cube_l.Text / 1000000000
                        Tank_volume.Text = Format(Val(text), "##.##")
                    End If
                Else
                    If RES.Text = "cm" Then
                        ' Cylinder volume is level times radius squared times pi. Example in cm:
                        ' 100 × 50 × 50 × 3.14159 / 1,000,000 = 0.79 after formatting.
                        text = Tank_level.Text * Radius.Text * Radius.Text * 3.14159 / 1000000
                        Tank_volume.Text = Format(Val(text), "##.##")
                    ElseIf RES.Text = "mm" Then
                        ' The mm cylinder divides by 1,000,000,000 to get m³. Example: level 1500,
                        ' radius 500 gives 1500 × 500 × 500 × 3.14159 / 1,000,000,000 ≈ 1.178,
                        ' which shows as 1.18.
                        text = Tank_level.Text * Radius.Text * Radius.Text * 3.14159 / 1000000000
                        Tank_volume.Text = Format(Val(text), "##.##")
                    End If
                End If
            End If

            ' The cap at FULL comes after the volume step. The volume above therefore uses the
            ' uncapped level, while the percentage, mA value, chart and table use the capped one.
            If Val(Tank_level.Text) > Val(FULL.Text) Then
                ' From here on, the reported, charted and logged level never exceeds FULL.
                ' Example: a level of 180 with FULL at 150 becomes 150, which later yields 100%
                ' and 20 mA.
                Tank_level.Text = FULL.Text
            End If
            ' The tank drawing is 212 px tall and spans the EMPTY distance. block_d is the pixel
            ' height from the bottom up to the FULL mark. Example: FULL 150, EMPTY 200 gives 159
            ' px, so block_d_g is 53 px for the band above FULL. EMPTY must be nonzero, and FULL
            ' must not exceed EMPTY, or the band height becomes invalid or negative.
            block_d = FULL.Text * 212 / EMPTY.Text
            block_d_g = 212 - block_d
            ' RectangleShape3 is tank 1's band above the FULL mark. Val turns block_d_g into a
            ' Double, and Size converts it to Integer, so a band of 35.33 px draws as 35 px.
            RectangleShape3.Size = New Size(50, Val(block_d_g))
            ' The top of the fill area sits 39 px below the drawing origin plus the top band. In
            ' the example that is 53 + 39 = 92, which is where the FULL label and RectangleShape2
            ' are placed.
            block_d = block_d_g + 39
            ' The F and E labels are rewritten on every matched reply, so a change to FULL or
            ' EMPTY reaches them only with this tank's next matched reply.
            If RES.Text = "cm" Then
                F_monitor.Text = "F=" + FULL.Text + " cm"
            ElseIf RES.Text = "mm" Then
                F_monitor.Text = "F=" + FULL.Text + " mm"
            End If
            If RES.Text = "cm" Then
                E_monitor.Text = "E=" + EMPTY.Text + " cm"
            ElseIf RES.Text = "mm" Then
                E_monitor.Text = "E=" + EMPTY.Text + " mm"
            End If
            ' Location takes a Point. The Size value is converted here, with Width as X and Height
            ' as Y.
            F_monitor.Location = New Size(138, Val(block_d))
            ' RectangleShape2 and the FULL label share the same Y, so the unfilled shape starts at
            ' the FULL mark. Only X differs: 138 for the label and 83 for the shape.
            RectangleShape2.Location = New Size(83, Val(block_d))

            ' Resets block_d to the FULL-to-bottom pixel height (159 in the example), because it
            ' was overwritten with the label position.
            block_d = 212 - block_d_g
            ' Filled height in pixels. Example: level 75 of FULL 150 over 159 px gives 79.5 px.
            ' FULL must be nonzero.
            darsad = Tank_level.Text * block_d / FULL.Text
            ' Scaling the pixel height back by 100/block_d gives level/FULL × 100. The 79.5 px
            ' example gives 50%.
            text = Val(darsad) * 100 / block_d
            ' The "##" format shows a whole percent, so 83.33 appears as 83%.
            darsadm.Text = Format(Val(text), "##") + "%"
            ' RectangleShape2 covers the unfilled part, drawn down from the FULL mark. Its height
            ' is the remainder, 159 − 79.5 = 79.5 px, which Size rounds to an Integer.
            darsad = block_d - darsad
            ' At a level equal to FULL this remainder is 0, so RectangleShape2 has no height and
            ' the area below FULL looks full. At level 0 it is the whole block_d height.
            RectangleShape2.Size = New Size(50, Val(darsad))
            ' Linear 4–20 mA mapping: level 0 gives 4 mA and FULL gives 20 mA. Level 75 of 150
            ' gives 12 mA.
            text = Tank_level.Text * 16 / FULL.Text + 4
            ' The format trims trailing zeros, so 16.8 shows as "16.8 mA" and 12 as "12 mA".
            L_analog.Text = Format(Val(text), "##.##") + " mA"
            ' Temperature is taken as-is from arraybuffer(6); no scaling is applied here.
            L_temp.Text = arraybuffer(6) & " °C"

            ' Each tank has its own counter, so its chart's X axis counts only that tank's
            ' readings. The Y value is the capped level text.
            Form3.Chart1.Series(0).Points.AddXY(Counter, Tank_level.Text)
            ' In .NET custom formats, "/" and ":" are replaced by the current culture's date and
            ' time separators. The logged date and time therefore follow the machine's culture,
            ' not literally a slash and colon.
            DataGridView1.Rows.Add(Counter, Today.ToString("MM/dd/yyyy"), Now.ToString("HH:mm:ss"), Tank_level.Text + " " + RES.Text, L_temp.Text)
            ' The counter is incremented only after both the chart point and the table row use it,
            ' so they share the same index.
            Counter = Counter + 1
        ElseIf Tank_action = 2 And SLAVE_ADDR2.Text = arraybuffer(0) Then
            ' Tanks 2 to 10 repeat tank 1's steps with their own controls. Each branch is a
            ' separate copy, so a change to one tank's arithmetic does not reach the others.
            If Val(text) > Val(EMPTY2.Text) Then
                text = EMPTY2.Text
            End If
            ' Example for tank 2: EMPTY2 of 300 and a reading of 100 give a level of 200.
            Tank_level2.Text = EMPTY2.Text - text
            If ChB_volume2.Checked Then
                If RB_cube2.Checked Then
                    If RES2.Text = "cm" Then
                        text = Tank_level2.Text * Cube_w2.Text * Cube_l2.Text / 1000000
                        Tank_volume2.Text = Format(Val(text), "##.##")
                    ElseIf RES2.Text = "mm" Then
                        text = Tank_level2.Text * Cube_w2.Text * Cube_l2.Text / 1000000000
                        Tank_volume2.Text = Format(Val(text), "##.##")
                    End If
                Else
                    If RES2.Text = "cm" Then
                        text = Tank_level2.Text * Radius2.Text * Radius2.Text * 3.14159 / 1000000
                        Tank_volume2.Text = Format(Val(text), "##.##")
                    ElseIf RES2.Text = "mm" Then
                        text = Tank_level2.Text * Radius2.Text * Radius2.Text * 3.14159 / 1000000000
                        Tank_volume2.Text = Format(Val(text), "##.##")
                    End If
                End If
            End If
            ' With FULL2 at 250, the level of 200 from the example is below the cap and stays
            ' unchanged.
            If Val(Tank_level2.Text) > Val(FULL2.Text) Then
                Tank_level2.Text = FULL2.Text
            End If
            ' Example: FULL2 250 and EMPTY2 300 give 250 × 212 / 300 ≈ 176.67 px from the bottom
            ' to FULL, which leaves a band of about 35.33 px above it.
            block_d = FULL2.Text * 212 / EMPTY2.Text
            block_d_g = 212 - block_d
            ' RectangleShape5 is tank 2's band above FULL and matches RectangleShape3 for tank 1.
            ' The 35.33 px band from the example draws as 35 px.
            RectangleShape5.Size = New Size(50, Val(block_d_g))
            ' The label position in the example is 35.33 + 39 = 74.33, which Size turns into 74.
            block_d = block_d_g + 39
            If RES2.Text = "cm" Then
                F_monitor2.Text = "F=" + FULL2.Text + " cm"
            ElseIf RES2.Text = "mm" Then
                F_monitor2.Text = "F=" + FULL2.Text + " mm"
            End If
            If RES2.Text = "cm" Then
                E_monitor2.Text = "E=" + EMPTY2.Text + " cm"
            ElseIf RES2.Text = "mm" Then
                E_monitor2.Text = "E=" + EMPTY2.Text + " mm"
            End If
            F_monitor2.Location = New Size(138, Val(block_d))
            ' RectangleShape6 is tank 2's unfilled shape. The pair is numbered band then unfilled
            ' (5, 6), while tank 1 uses the reverse order (3, 2).
            RectangleShape6.Location = New Size(83, Val(block_d))
            block_d = 212 - block_d_g
            ' Example: level 200 of FULL2 250 over 176.67 px gives about 141.33 px filled.
            darsad = Tank_level2.Text * block_d / FULL2.Text
            ' 141.33 × 100 / 176.67 = 80, so darsadm2 shows 80%.
            text = Val(darsad) * 100 / block_d
            darsadm2.Text = Format(Val(text), "##") + "%"
            darsad = block_d - darsad
            ' Unfilled height is 176.67 − 141.33 ≈ 35.33, drawn as 35 px.
            RectangleShape6.Size = New Size(50, Val(darsad))
            ' Example: 200 × 16 / 250 + 4 = 16.8 mA.
            text = Tank_level2.Text * 16 / FULL2.Text + 4
            L_analog2.Text = Format(Val(text), "##.##") + " mA"
            ' Unlike tank 1, there is no space before °C, so the temperature text logged for tanks
            ' 2 to 10 differs from tank 1's.
            L_temp2.Text = arraybuffer(6) & "°C"

            ' Tank 2 plots on Form3's Chart2, with Counter2 as X.
            Form3.Chart2.Series(0).Points.AddXY(Counter2, Tank_level2.Text)
            DataGridView2.Rows.Add(Counter2, Today.ToString("MM/dd/yyyy"), Now.ToString("HH:mm:ss"), Tank_level2.Text + " " + RES2.Text, L_temp2.Text)
            ' Counter2 advances only on replies that matched tank 2, so it counts tank 2's
            ' readings alone.
            Counter2 = Counter2 + 1
        ElseIf Tank_action = 3 And SLAVE_ADDR3.Text = arraybuffer(0) Then
            If Val(text) > Val(EMPTY3.Text) Then
                text = EMPTY3.Text
            End If
            ' Example for tank 3 in mm: EMPTY3 2000 and a reading of 500 give a level of 1500.
            Tank_level3.Text = EMPTY3.Text - text

            If ChB_volume3.Checked Then
                If RB_cube3.Checked Then
                    If RES3.Text = "cm" Then
                        text = Tank_level3.Text * Cube_w3.Text * Cube_l3.Text / 1000000
                        Tank_volume3.Text = Format(Val(text), "##.##")
                    ElseIf RES3.Text = "mm" Then
                        ' Example: level 1500 mm with a width and length of 1000 mm each gives
                        ' 1,500,000,000 / 1,000,000,000 = 1.5.
                        text = Tank_level3.Text * Cube_w3.Text * Cube_l3.Text / 1000000000
                        Tank_volume3.Text = Format(Val(text), "##.##")
                    End If
                Else
                    If RES3.Text = "cm" Then
                        text = Tank_level3.Text * Radius3.Text * Radius3.Text * 3.14159 / 1000000
                        Tank_volume3.Text = Format(Val(text), "##.##")
                    ElseIf RES3.Text = "mm" Then
                        ' Example: level 1500 and radius 400 give 1500 × 400 × 400 × 3.14159 /
                        ' 1,000,000,000 ≈ 0.754 before formatting.
                        text = Tank_level3.Text * Radius3.Text * Radius3.Text * 3.14159 / 1000000000
                        Tank_volume3.Text = Format(Val(text), "##.##")
                    End If
                End If
            End If

            If Val(Tank_level3.Text) > Val(FULL3.Text) Then
                Tank_level3.Text = FULL3.Text
            End If
            ' Example: FULL3 1800 and EMPTY3 2000 give 1800 × 212 / 2000 = 190.8 px, which leaves
            ' a band of 21.2 px.
            block_d = FULL3.Text * 212 / EMPTY3.Text
            block_d_g = 212 - block_d
            ' RectangleShape8 is tank 3's band above FULL. It draws as 21 px in the example.
            RectangleShape8.Size = New Size(50, Val(block_d_g))

            ' The FULL label and RectangleShape9 go to Y 21.2 + 39 = 60.2, which becomes 60.
            block_d = block_d_g + 39
            If RES3.Text = "cm" Then
                F_monitor3.Text = "F=" + FULL3.Text + " cm"
            ElseIf RES3.Text = "mm" Then
                F_monitor3.Text = "F=" + FULL3.Text + " mm"
            End If
            If RES3.Text = "cm" Then
                E_monitor3.Text = "E=" + EMPTY3.Text + " cm"
            ElseIf RES3.Text = "mm" Then
                E_monitor3.Text = "E=" + EMPTY3.Text + " mm"
            End If
            F_monitor3.Location = New Size(138, Val(block_d))
            RectangleShape9.Location = New Size(83, Val(block_d))
            block_d = 212 - block_d_g
            ' Example: level 1500 of FULL3 1800 over 190.8 px gives 159 px filled.
            darsad = Tank_level3.Text * block_d / FULL3.Text
            ' 159 × 100 / 190.8 ≈ 83.33, shown as 83%.
            text = Val(darsad) * 100 / block_d
            darsadm3.Text = Format(Val(text), "##") + "%"
            darsad = block_d - darsad
            ' RectangleShape9 is tank 3's unfilled shape. Its height is 190.8 − 159 = 31.8, which
            ' becomes 32 px.
            RectangleShape9.Size = New Size(50, Val(darsad))
            ' Example: 1500 × 16 / 1800 + 4 ≈ 17.33 mA.
            text = Tank_level3.Text * 16 / FULL3.Text + 4
            L_analog3.Text = Format(Val(text), "##.##") + " mA"
            L_temp3.Text = arraybuffer(6) & "°C"
            Form3.Chart3.Series(0).Points.AddXY(Counter3, Tank_level3.Text)
            DataGridView3.Rows.Add(Counter3, Today.ToString("MM/dd/yyyy"), Now.ToString("HH:mm:ss"), Tank_level3.Text + " " + RES3.Text, L_temp3.Text)
            Counter3 = Counter3 + 1
        ElseIf Tank_action = 4 And SLAVE_ADDR4.Text = arraybuffer(0) Then
            If Val(text) > Val(EMPTY4.Text) Then
                text = EMPTY4.Text
            End If
            Tank_level4.Text = EMPTY4.Text - text
            If ChB_volume4.Checked Then
                If RB_cube4.Checked Then
                    If RES4.Text = "cm" Then
                        text = Tank_level4.Text * Cube_w4.Text * Cube_l4.Text / 1000000
                        Tank_volume4.Text = Format(Val(text), "##.##")
                    ElseIf RES4.Text = "mm" Then
                        text = Tank_level4.Text * Cube_w4.Text * Cube_l4.Text / 1000000000
                        Tank_volume4.Text = Format(Val(text), "##.##")
                    End If
                Else
                    If RES4.Text = "cm" Then
                        text = Tank_level4.Text * Radius4.Text * Radius4.Text * 3.14159 / 1000000
                        Tank_volume4.Text = Format(Val(text), "##.##")
                    ElseIf RES4.Text = "mm" Then
                        text = Tank_level4.Text * Radius4.Text * Radius4.Text * 3.14159 / 1000000000
                        Tank_volume4.Text = Format(Val(text), "##.##")
                    End If
                End If
            End If
            If Val(Tank_level4.Text) > Val(FULL4.Text) Then
                Tank_level4.Text = FULL4.Text
            End If
            ' Edge case: when FULL4 equals EMPTY4, block_d is the full 212 px and the band is 0.
            ' RectangleShape11 then has no height, and the FULL label sits at Y 39.
            block_d = FULL4.Text * 212 / EMPTY4.Text
            block_d_g = 212 - block_d
            RectangleShape11.Size = New Size(50, Val(block_d_g))
            block_d = block_d_g + 39
            If RES4.Text = "cm" Then
                F_monitor4.Text = "F=" + FULL4.Text + " cm"
            ElseIf RES4.Text = "mm" Then
                F_monitor4.Text = "F=" + FULL4.Text + " mm"
            End If
            If RES4.Text = "cm" Then
                E_monitor4.Text = "E=" + EMPTY4.Text + " cm"
            ElseIf RES4.Text = "mm" Then
                E_monitor4.Text = "E=" + EMPTY4.Text + " mm"
            End If
            F_monitor4.Location = New Size(138, Val(block_d))
            ' RectangleShape12 is tank 4's unfilled shape, placed at the same Y as F_monitor4.
            RectangleShape12.Location = New Size(83, Val(block_d))
            block_d = 212 - block_d_g
            ' At a level of 0, darsad is 0 and the unfilled shape below spans the whole block_d
            ' height. The mA line then gives 4 mA.
            darsad = Tank_level4.Text * block_d / FULL4.Text
            text = Val(darsad) * 100 / block_d
            darsadm4.Text = Format(Val(text), "##") + "%"
            darsad = block_d - darsad
            RectangleShape12.Size = New Size(50, Val(darsad))
            text = Tank_level4.Text * 16 / FULL4.Text + 4
            L_analog4.Text = Format(Val(text), "##.##") + " mA"
            L_temp4.Text = arraybuffer(6) & "°C"
            Form3.Chart4.Series(0).Points.AddXY(Counter4, Tank_level4.Text)
            DataGridView4.Rows.Add(Counter4, Today.ToString("MM/dd/yyyy"), Now.ToString("HH:mm:ss"), Tank_level4.Text + " " + RES4.Text, L_temp4.Text)
            Counter4 = Counter4 + 1
        ElseIf Tank_action = 5 And SLAVE_ADDR5.Text = arraybuffer(0) Then
            If Val(text) > Val(EMPTY5.Text) Then
                text = EMPTY5.Text
            End If
            Tank_level5.Text = EMPTY5.Text - text

            If ChB_volume5.Checked Then
                If RB_cube5.Checked Then
                    If RES5.Text = "cm" Then
                        ' Example for tank 5 in cm: level 80, width 120, length 250 gives
                        ' 2,400,000 / 1,000,000 = 2.4.
                        text = Tank_level5.Text * Cube_w5.Text * Cube_l5.Text / 1000000
                        Tank_volume5.Text = Format(Val(text), "##.##")
                    ElseIf RES5.Text = "mm" Then
                        text = Tank_level5.Text * Cube_w5.Text * Cube_l5.Text / 1000000000
                        Tank_volume5.Text = Format(Val(text), "##.##")
                    End If
                Else
                    If RES5.Text = "cm" Then
                        text = Tank_level5.Text * Radius5.Text * Radius5.Text * 3.14159 / 1000000
                        Tank_volume5.Text = Format(Val(text), "##.##")
                    ElseIf RES5.Text = "mm" Then
                        text = Tank_level5.Text * Radius5.Text * Radius5.Text * 3.14159 / 1000000000
                        Tank_volume5.Text = Format(Val(text), "##.##")
                    End If
                End If
            End If

            If Val(Tank_level5.Text) > Val(FULL5.Text) Then
                Tank_level5.Text = FULL5.Text
            End If
            block_d = FULL5.Text * 212 / EMPTY5.Text
            block_d_g = 212 - block_d
            ' RectangleShape14 is tank 5's band above FULL, and RectangleShape15 below is its
            ' unfilled shape.
            RectangleShape14.Size = New Size(50, Val(block_d_g))
            block_d = block_d_g + 39
            If RES5.Text = "cm" Then
                F_monitor5.Text = "F=" + FULL5.Text + " cm"
            ElseIf RES5.Text = "mm" Then
                F_monitor5.Text = "F=" + FULL5.Text + " mm"
            End If
            If RES5.Text = "cm" Then
                E_monitor5.Text = "E=" + EMPTY5.Text + " cm"
            ElseIf RES5.Text = "mm" Then
                E_monitor5.Text = "E=" + EMPTY5.Text + " mm"
            End If
            F_monitor5.Location = New Size(138, Val(block_d))
            RectangleShape15.Location = New Size(83, Val(block_d))
            block_d = 212 - block_d_g
            darsad = Tank_level5.Text * block_d / FULL5.Text
            text = Val(darsad) * 100 / block_d
            darsadm5.Text = Format(Val(text), "##") + "%"
            darsad = block_d - darsad
            RectangleShape15.Size = New Size(50, Val(darsad))
            text = Tank_level5.Text * 16 / FULL5.Text + 4
            L_analog5.Text = Format(Val(text), "##.##") + " mA"
            L_temp5.Text = arraybuffer(6) & "°C"
            ' Tank 5 plots on Chart5 with Counter5, which advances only on tank 5's matched
            ' replies.
            Form3.Chart5.Series(0).Points.AddXY(Counter5, Tank_level5.Text)
            DataGridView5.Rows.Add(Counter5, Today.ToString("MM/dd/yyyy"), Now.ToString("HH:mm:ss"), Tank_level5.Text + " " + RES5.Text, L_temp5.Text)
            Counter5 = Counter5 + 1
        ElseIf Tank_action = 6 And SLAVE_ADDR6.Text = arraybuffer(0) Then
            If Val(text) > Val(EMPTY6.Text) Then
                text = EMPTY6.Text
            End If
            Tank_level6.Text = EMPTY6.Text - text
            If ChB_volume6.Checked Then
                If RB_cube6.Checked Then
                    If RES6.Text = "cm" Then
                        text = Tank_level6.Text * Cube_w6.Text * Cube_l6.Text / 1000000
                        Tank_volume6.Text = Format(Val(text), "##.##")
                    ElseIf RES6.Text = "mm" Then
                        text = Tank_level6.Text * Cube_w6.Text * Cube_l6.Text / 1000000000
                        Tank_volume6.Text = Format(Val(text), "##.##")
                    End If
                Else
                    If RES6.Text = "cm" Then
                        text = Tank_level6.Text * Radius6.Text * Radius6.Text * 3.14159 / 1000000
                        Tank_volume6.Text = Format(Val(text), "##.##")
                    ElseIf RES6.Text = "mm" Then
                        text = Tank_level6.Text * Radius6.Text * Radius6.Text * 3.14159 / 1000000000
                        Tank_volume6.Text = Format(Val(text), "##.##")
                    End If
                End If
            End If
            If Val(Tank_level6.Text) > Val(FULL6.Text) Then
                Tank_level6.Text = FULL6.Text
            End If
            block_d = FULL6.Text * 212 / EMPTY6.Text
            block_d_g = 212 - block_d
            ' RectangleShape17 is tank 6's band above FULL, and RectangleShape18 is its unfilled
            ' shape.
            RectangleShape17.Size = New Size(50, Val(block_d_g))
            block_d = block_d_g + 39
            If RES6.Text = "cm" Then
                F_monitor6.Text = "F=" + FULL6.Text + " cm"
            ElseIf RES6.Text = "mm" Then
                F_monitor6.Text = "F=" + FULL6.Text + " mm"
            End If
            If RES6.Text = "cm" Then
                E_monitor6.Text = "E=" + EMPTY6.Text + " cm"
            ElseIf RES6.Text = "mm" Then
                E_monitor6.Text = "E=" + EMPTY6.Text + " mm"
            End If
            F_monitor6.Location = New Size(138, Val(block_d))
            RectangleShape18.Location = New Size(83, Val(block_d))
            block_d = 212 - block_d_g
            darsad = Tank_level6.Text * block_d / FULL6.Text
            text = Val(darsad) * 100 / block_d
            darsadm6.Text = Format(Val(text), "##") + "%"
            darsad = block_d - darsad
            RectangleShape18.Size = New Size(50, Val(darsad))
            text = Tank_level6.Text * 16 / FULL6.Text + 4
            L_analog6.Text = Format(Val(text), "##.##") + " mA"
            L_temp6.Text = arraybuffer(6) & "°C"
            ' Chart6 and DataGridView6 share Counter6 as their index, which is incremented after
            ' both use it.
            Form3.Chart6.Series(0).Points.AddXY(Counter6, Tank_level6.Text)
            DataGridView6.Rows.Add(Counter6, Today.ToString("MM/dd/yyyy"), Now.ToString("HH:mm:ss"), Tank_level6.Text + " " + RES6.Text, L_temp6.Text)
            Counter6 = Counter6 + 1
        ElseIf Tank_action = 7 And SLAVE_ADDR7.Text = arraybuffer(0) Then
            If Val(text) > Val(EMPTY7.Text) Then
                text = EMPTY7.Text
            End If
            Tank_level7.Text = EMPTY7.Text - text
            If ChB_volume7.Checked Then
                If RB_cube7.Checked Then
                    If RES7.Text = "cm" Then
                        text = Tank_level7.Text * Cube_w7.Text * Cube_l7.Text / 1000000
                        Tank_volume7.Text = Format(Val(text), "##.##")
                    ElseIf RES7.Text = "mm" Then
                        text = Tank_level7.Text * Cube_w7.Text * Cube_l7.Text / 1000000000
                        Tank_volume7.Text = Format(Val(text), "##.##")
                    End If
                Else
                    If RES7.Text = "cm" Then
                        text = Tank_level7.Text * Radius7.Text * Radius7.Text * 3.14159 / 1000000
                        Tank_volume7.Text = Format(Val(text), "##.##")
                    ElseIf RES7.Text = "mm" Then
                        text = Tank_level7.Text * Radius7.Text * Radius7.Text * 3.14159 / 1000000000
                        Tank_volume7.Text = Format(Val(text), "##.##")
                    End If
                End If
            End If
            If Val(Tank_level7.Text) > Val(FULL7.Text) Then
                Tank_level7.Text = FULL7.Text
            End If
            block_d = FULL7.Text * 212 / EMPTY7.Text
            block_d_g = 212 - block_d
            ' RectangleShape20 is tank 7's band above FULL, and RectangleShape21 is its unfilled
            ' shape.
            RectangleShape20.Size = New Size(50, Val(block_d_g))
            block_d = block_d_g + 39
            If RES7.Text = "cm" Then
                F_monitor7.Text = "F=" + FULL7.Text + " cm"
            ElseIf RES7.Text = "mm" Then
                F_monitor7.Text = "F=" + FULL7.Text + " mm"
            End If
            If RES7.Text = "cm" Then
                E_monitor7.Text = "E=" + EMPTY7.Text + " cm"
            ElseIf RES7.Text = "mm" Then
                E_monitor7.Text = "E=" + EMPTY7.Text + " mm"
            End If
            F_monitor7.Location = New Size(138, Val(block_d))
            RectangleShape21.Location = New Size(83, Val(block_d))
            block_d = 212 - block_d_g
            darsad = Tank_level7.Text * block_d / FULL7.Text
            text = Val(darsad) * 100 / block_d
            darsadm7.Text = Format(Val(text), "##") + "%"
            darsad = block_d - darsad
            RectangleShape21.Size = New Size(50, Val(darsad))
            text = Tank_level7.Text * 16 / FULL7.Text + 4
            L_analog7.Text = Format(Val(text), "##.##") + " mA"
            L_temp7.Text = arraybuffer(6) & "°C"
            ' Tank 7 plots on Chart7 with Counter7.
            Form3.Chart7.Series(0).Points.AddXY(Counter7, Tank_level7.Text)
            DataGridView7.Rows.Add(Counter7, Today.ToString("MM/dd/yyyy"), Now.ToString("HH:mm:ss"), Tank_level7.Text + " " + RES7.Text, L_temp7.Text)
            Counter7 = Counter7 + 1
        ElseIf Tank_action = 8 And SLAVE_ADDR8.Text = arraybuffer(0) Then
            If Val(text) > Val(EMPTY8.Text) Then
                text = EMPTY8.Text
            End If
            Tank_level8.Text = EMPTY8.Text - text
            If ChB_volume8.Checked Then
                If RB_cube8.Checked Then
                    If RES8.Text = "cm" Then
                        text = Tank_level8.Text * Cube_w8.Text * Cube_l8.Text / 1000000
                        Tank_volume8.Text = Format(Val(text), "##.##")
                    ElseIf RES8.Text = "mm" Then
                        text = Tank_level8.Text * Cube_w8.Text * Cube_l8.Text / 1000000000
                        Tank_volume8.Text = Format(Val(text), "##.##")
                    End If
                Else
                    If RES8.Text = "cm" Then
                        text = Tank_level8.Text * Radius8.Text * Radius8.Text * 3.14159 / 1000000
                        Tank_volume8.Text = Format(Val(text), "##.##")
                    ElseIf RES8.Text = "mm" Then
                        text = Tank_level8.Text * Radius8.Text * Radius8.Text * 3.14159 / 1000000000
                        Tank_volume8.Text = Format(Val(text), "##.##")
                    End If
                End If
            End If
            If Val(Tank_level8.Text) > Val(FULL8.Text) Then
                Tank_level8.Text = FULL8.Text
            End If
            block_d = FULL8.Text * 212 / EMPTY8.Text
            block_d_g = 212 - block_d
            ' RectangleShape23 is tank 8's band above FULL, and RectangleShape24 is its unfilled
            ' shape.
            RectangleShape23.Size = New Size(50, Val(block_d_g))
            block_d = block_d_g + 39
            If RES8.Text = "cm" Then
                F_monitor8.Text = "F=" + FULL8.Text + " cm"
            ElseIf RES8.Text = "mm" Then
                F_monitor8.Text = "F=" + FULL8.Text + " mm"
            End If
            If RES8.Text = "cm" Then
                E_monitor8.Text = "E=" + EMPTY8.Text + " cm"
            ElseIf RES8.Text = "mm" Then
                E_monitor8.Text = "E=" + EMPTY8.Text + " mm"
            End If
            F_monitor8.Location = New Size(138, Val(block_d))
            RectangleShape24.Location = New Size(83, Val(block_d))
            block_d = 212 - block_d_g
            darsad = Tank_level8.Text * block_d / FULL8.Text
            text = Val(darsad) * 100 / block_d
            darsadm8.Text = Format(Val(text), "##") + "%"
            darsad = block_d - darsad
            RectangleShape24.Size = New Size(50, Val(darsad))
            text = Tank_level8.Text * 16 / FULL8.Text + 4
            L_analog8.Text = Format(Val(text), "##.##") + " mA"
            L_temp8.Text = arraybuffer(6) & "°C"
            ' Tank 8 plots on Chart8 with Counter8.
            Form3.Chart8.Series(0).Points.AddXY(Counter8, Tank_level8.Text)
            DataGridView8.Rows.Add(Counter8, Today.ToString("MM/dd/yyyy"), Now.ToString("HH:mm:ss"), Tank_level8.Text + " " + RES8.Text, L_temp8.Text)
            Counter8 = Counter8 + 1
        ElseIf Tank_action = 9 And SLAVE_ADDR9.Text = arraybuffer(0) Then
            If Val(text) > Val(EMPTY9.Text) Then
                text = EMPTY9.Text
            End If
            Tank_level9.Text = EMPTY9.Text - text

            If ChB_volume9.Checked Then
                If RB_cube9.Checked Then
                    If RES9.Text = "cm" Then
                        text = Tank_level9.Text * Cube_w9.Text * Cube_l9.Text / 1000000
                        Tank_volume9.Text = Format(Val(text), "##.##")
                    ElseIf RES9.Text = "mm" Then
                        text = Tank_level9.Text * Cube_w9.Text * Cube_l9.Text / 1000000000
                        Tank_volume9.Text = Format(Val(text), "##.##")
                    End If
                Else
                    If RES9.Text = "cm" Then
                        text = Tank_level9.Text * Radius9.Text * Radius9.Text * 3.14159 / 1000000
                        Tank_volume9.Text = Format(Val(text), "##.##")
                    ElseIf RES9.Text = "mm" Then
                        text = Tank_level9.Text * Radius9.Text * Radius9.Text * 3.14159 / 1000000000
                        Tank_volume9.Text = Format(Val(text), "##.##")
                    End If
                End If
            End If
            If Val(Tank_level9.Text) > Val(FULL9.Text) Then
                Tank_level9.Text = FULL9.Text
            End If
            block_d = FULL9.Text * 212 / EMPTY9.Text
            block_d_g = 212 - block_d
            ' RectangleShape26 is tank 9's band above FULL, and RectangleShape27 is its unfilled
            ' shape.
            RectangleShape26.Size = New Size(50, Val(block_d_g))
            block_d = block_d_g + 39
            If RES9.Text = "cm" Then
                F_monitor9.Text = "F=" + FULL9.Text + " cm"
            ElseIf RES9.Text = "mm" Then
                F_monitor9.Text = "F=" + FULL9.Text + " mm"
            End If
            If RES9.Text = "cm" Then
                E_monitor9.Text = "E=" + EMPTY9.Text + " cm"
            ElseIf RES9.Text = "mm" Then
                E_monitor9.Text = "E=" + EMPTY9.Text + " mm"
            End If
            F_monitor9.Location = New Size(138, Val(block_d))
            RectangleShape27.Location = New Size(83, Val(block_d))
            block_d = 212 - block_d_g
            darsad = Tank_level9.Text * block_d / FULL9.Text
            text = Val(darsad) * 100 / block_d
            darsadm9.Text = Format(Val(text), "##") + "%"
            darsad = block_d - darsad
            RectangleShape27.Size = New Size(50, Val(darsad))
            text = Tank_level9.Text * 16 / FULL9.Text + 4
            L_analog9.Text = Format(Val(text), "##.##") + " mA"
            L_temp9.Text = arraybuffer(6) & "°C"
            ' Tank 9 plots on Chart9 with Counter9.
            Form3.Chart9.Series(0).Points.AddXY(Counter9, Tank_level9.Text)
            DataGridView9.Rows.Add(Counter9, Today.ToString("MM/dd/yyyy"), Now.ToString("HH:mm:ss"), Tank_level9.Text + " " + RES9.Text, L_temp9.Text)
            Counter9 = Counter9 + 1
        ElseIf Tank_action = 10 And SLAVE_ADDR10.Text = arraybuffer(0) Then
            If Val(text) > Val(EMPTY10.Text) Then
                text = EMPTY10.Text
            End If
            Tank_level10.Text = EMPTY10.Text - text
            If ChB_volume10.Checked Then
                If RB_cube10.Checked Then
                    If RES10.Text = "cm" Then
                        text = Tank_level10.Text * Cube_w10.Text * Cube_l10.Text / 1000000
                        Tank_volume10.Text = Format(Val(text), "##.##")
                    ElseIf RES10.Text = "mm" Then
                        text = Tank_level10.Text * Cube_w10.Text * Cube_l10.Text / 1000000000
                        Tank_volume10.Text = Format(Val(text), "##.##")
                    End If
                Else
                    If RES10.Text = "cm" Then
                        text = Tank_level10.Text * Radius10.Text * Radius10.Text * 3.14159 / 1000000
                        Tank_volume10.Text = Format(Val(text), "##.##")
                    ElseIf RES10.Text = "mm" Then
                        text = Tank_level10.Text * Radius10.Text * Radius10.Text * 3.14159 / 1000000000
                        Tank_volume10.Text = Format(Val(text), "##.##")
                    End If
                End If
            End If
            If Val(Tank_level10.Text) > Val(FULL10.Text) Then
                Tank_level10.Text = FULL10.Text
            End If
            block_d = FULL10.Text * 212 / EMPTY10.Text
            block_d_g = 212 - block_d
            ' RectangleShape29 is tank 10's band above FULL, and RectangleShape30 is its unfilled
            ' shape.
            RectangleShape29.Size = New Size(50, Val(block_d_g))
            block_d = block_d_g + 39
            If RES10.Text = "cm" Then
                F_monitor10.Text = "F=" + FULL10.Text + " cm"
            ElseIf RES10.Text = "mm" Then
                F_monitor10.Text = "F=" + FULL10.Text + " mm"
            End If
            If RES10.Text = "cm" Then
                E_monitor10.Text = "E=" + EMPTY10.Text + " cm"
            ElseIf RES10.Text = "mm" Then
                E_monitor10.Text = "E=" + EMPTY10.Text + " mm"
            End If
            F_monitor10.Location = New Size(138, Val(block_d))
            RectangleShape30.Location = New Size(83, Val(block_d))
            block_d = 212 - block_d_g
            darsad = Tank_level10.Text * block_d / FULL10.Text
            text = Val(darsad) * 100 / block_d
            darsadm10.Text = Format(Val(text), "##") + "%"
            darsad = block_d - darsad
            RectangleShape30.Size = New Size(50, Val(darsad))
            text = Tank_level10.Text * 16 / FULL10.Text + 4
            L_analog10.Text = Format(Val(text), "##.##") + " mA"
            L_temp10.Text = arraybuffer(6) & "°C"
            ' Tank 10 plots on Chart10 with Counter10, which moves on only after the chart point
            ' and the table row both use it.
            Form3.Chart10.Series(0).Points.AddXY(Counter10, Tank_level10.Text)
            DataGridView10.Rows.Add(Counter10, Today.ToString("MM/dd/yyyy"), Now.ToString("HH:mm:ss"), Tank_level10.Text + " " + RES10.Text, L_temp10.Text)
            Counter10 = Counter10 + 1
        End If
        ' The rotation moves on after every call, matched or not, so a foreign reply or a wrong
        ' address skips that tank for this round. Tank_action always stays within 1 to 10.
        Tank_action = Tank_action + 1
        ' This gives the same result as the Mod step in Timer1_Tick. After tank 10 the value
        ' returns to 1, so the next request goes to SLAVE_ADDR's address.
        If Tank_action > 10 Then
            Tank_action = 1
        End If

        ' Runs only after Tank_action has moved on, so it sees the value for the next tank in the
        ' rotation.
        send_modbus_box()
    End Sub 'command_check

#End Region


End Class
