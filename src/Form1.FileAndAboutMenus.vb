Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "File menu"
    ''' <summary>
    ''' Each tank's settings page, in the order of a line of the settings file: name, slave address,
    ''' unit, EMPTY, FULL, volume on/off, cube, cylinder, width, length, radius.
    ''' </summary>
    Private Function tank_settings() As Control()()
        ' Index 7, the cylinder button, is never written on save, because the shape is stored as
        ' one word taken from index 6. So a saved line has ten fields against eleven controls, and
        ' Open puts fields 7 to 9 into controls 8 to 10.
        Return {New Control() {Tank_name, SLAVE_ADDR, RES, EMPTY, FULL, ChB_volume, RB_cube, RB_cylinder, Cube_w, Cube_l, Radius},
                New Control() {Tank_name2, SLAVE_ADDR2, RES2, EMPTY2, FULL2, ChB_volume2, RB_cube2, RB_cylinder2, Cube_w2, Cube_l2, Radius2},
                New Control() {Tank_name3, SLAVE_ADDR3, RES3, EMPTY3, FULL3, ChB_volume3, RB_cube3, RB_cylinder3, Cube_w3, Cube_l3, Radius3},
                New Control() {Tank_name4, SLAVE_ADDR4, RES4, EMPTY4, FULL4, ChB_volume4, RB_cube4, RB_cylinder4, Cube_w4, Cube_l4, Radius4},
                New Control() {Tank_name5, SLAVE_ADDR5, RES5, EMPTY5, FULL5, ChB_volume5, RB_cube5, RB_cylinder5, Cube_w5, Cube_l5, Radius5},
                New Control() {Tank_name6, SLAVE_ADDR6, RES6, EMPTY6, FULL6, ChB_volume6, RB_cube6, RB_cylinder6, Cube_w6, Cube_l6, Radius6},
                New Control() {Tank_name7, SLAVE_ADDR7, RES7, EMPTY7, FULL7, ChB_volume7, RB_cube7, RB_cylinder7, Cube_w7, Cube_l7, Radius7},
                New Control() {Tank_name8, SLAVE_ADDR8, RES8, EMPTY8, FULL8, ChB_volume8, RB_cube8, RB_cylinder8, Cube_w8, Cube_l8, Radius8},
                New Control() {Tank_name9, SLAVE_ADDR9, RES9, EMPTY9, FULL9, ChB_volume9, RB_cube9, RB_cylinder9, Cube_w9, Cube_l9, Radius9},
                New Control() {Tank_name10, SLAVE_ADDR10, RES10, EMPTY10, FULL10, ChB_volume10, RB_cube10, RB_cylinder10, Cube_w10, Cube_l10, Radius10}}
    End Function

    ''' <summary>Writes the ten tanks' settings as plain text, one tab-separated line a tank.</summary>
    Private Sub SaveFileToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles SaveFileToolStripMenuItem.Click
        ' Cancelling the dialog leaves any existing file untouched.
        If SaveFileDialog1.ShowDialog() <> DialogResult.OK Then Return
        Dim lines As New List(Of String)
        For Each tank In tank_settings()
            ' The Boolean is joined as "True" or "False", the exact words Open accepts. A tab
            ' typed into any text box would add a field and make Open reject the file.
            lines.Add(String.Join(vbTab, tank(0).Text, tank(1).Text, tank(2).Text, tank(3).Text, tank(4).Text,
                                  CType(tank(5), CheckBox).Checked, If(CType(tank(6), RadioButton).Checked, "Cube", "Cylinder"),
                                  tank(8).Text, tank(9).Text, tank(10).Text))
        Next
        ' WriteAllLines replaces any existing file and ends each of the ten lines with a newline.
        IO.File.WriteAllLines(SaveFileDialog1.FileName, lines)
    End Sub

    ''' <summary>
    ''' Reads a file written by Save File back into the ten panels, as if typed. The loaded addresses
    ''' become the current configuration (old_slave_addr..10). Any other file changes nothing.
    ''' </summary>
    Private Sub OpenToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles OpenToolStripMenuItem.Click
        If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then Return
        Dim lines = IO.File.ReadAllLines(OpenFileDialog1.FileName)
        ' Every line is checked before any control changes, so a rejected file leaves all panels
        ' as they were. A file with 11 lines fails here even if each line is well formed.
        Dim valid = lines.Length = 10
        For Each line In lines
            Dim v = line.Split(vbTab)
            ' AndAlso tests the field count before indexing, so a short line sets valid to False
            ' without reading v(2). Once valid is False, later lines are not examined.
            valid = valid AndAlso v.Length = 10 AndAlso (v(2) = "cm" Or v(2) = "mm") AndAlso (v(5) = "True" Or v(5) = "False") AndAlso (v(6) = "Cube" Or v(6) = "Cylinder")
        Next
        If Not valid Then
            MsgBox(OpenFileDialog1.FileName & " is not a settings file.", MsgBoxStyle.Exclamation)
            Return
        End If
        Dim tanks = tank_settings()
        For i = 0 To 9
            Dim v = lines(i).Split(vbTab)
            Dim tank = tanks(i)
            tank(0).Text = v(0)
            tank(1).Text = v(1)
            ' IndexOf gives -1 if the combo box has no matching item, and assigning -1 clears the
            ' selection.
            CType(tank(2), ComboBox).SelectedIndex = CType(tank(2), ComboBox).Items.IndexOf(v(2))
            tank(3).Text = v(3)
            tank(4).Text = v(4)
            CType(tank(5), CheckBox).Checked = (v(5) = "True")
            ' Both radio buttons are set explicitly, so the panel matches the file whatever shape
            ' was selected before.
            CType(tank(6), RadioButton).Checked = (v(6) = "Cube")
            CType(tank(7), RadioButton).Checked = (v(6) = "Cylinder")
            tank(8).Text = v(7)
            tank(9).Text = v(8)
            tank(10).Text = v(9)
            ' "cm" gives 10 and "mm" gives 1. byte_val is a shared field that each pass overwrites
            ' before copying it into that tank's RES_val.
            byte_val = If(v(2) = "cm", 10, 1)
            Select Case i + 1
                ' Val reads the leading number of the text, so "12abc" gives 12 and an empty
                ' address gives 0.
                Case 1 : RES_val = byte_val : old_slave_addr = Val(v(1))
                Case 2 : RES_val2 = byte_val : old_slave_addr2 = Val(v(1))
                Case 3 : RES_val3 = byte_val : old_slave_addr3 = Val(v(1))
                Case 4 : RES_val4 = byte_val : old_slave_addr4 = Val(v(1))
                Case 5 : RES_val5 = byte_val : old_slave_addr5 = Val(v(1))
                Case 6 : RES_val6 = byte_val : old_slave_addr6 = Val(v(1))
                Case 7 : RES_val7 = byte_val : old_slave_addr7 = Val(v(1))
                Case 8 : RES_val8 = byte_val : old_slave_addr8 = Val(v(1))
                Case 9 : RES_val9 = byte_val : old_slave_addr9 = Val(v(1))
                Case 10 : RES_val10 = byte_val : old_slave_addr10 = Val(v(1))
            End Select
        Next
    End Sub

    ''' <summary>Stops polling as Modbus Stop does, closing the port, and ends the program.</summary>
    Private Sub CloseToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles CloseToolStripMenuItem.Click
        ' This calls the Stop handler directly with the same arguments, so closing goes through
        ' the same shutdown steps as the Stop menu.
        StopToolStripMenuItem_Click(sender, e)
        Me.Close()
    End Sub
#End Region

    Private Sub ToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem1.Click
        ' The About box repeats the form's caption as its message.
        MsgBox(Me.Text, MsgBoxStyle.Information, "About")
    End Sub

End Class
