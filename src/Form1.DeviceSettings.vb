' Keeps the settings panel for ten tank devices consistent while the user edits it. Each device
' has a name box copied into its group box caption, and a volume check box that enables or
' disables the cube/cylinder choice. Shape radio buttons switch between width/length entry and
' radius entry. A unit combo relabels the level boxes and, when validated, sets that device's
' RES_val. A slave address box is range-checked when validated. The shape, volume, unit and
' address handlers of devices 2 to 8, and the shape handlers of device 9, run only after
' Form1_Load attaches them; the rest use Handles clauses.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    '#############################################################
    '############ Event_Handlers ##################################
    '###############################################################
    '#################################################################


    '###
    '#########
    '####################  Devices Configuration Events Handlers  ############
    '#########
    '###

    ''' <summary>
    ''' Attaches the device 2 to 9 handlers that have no Handles clause, and sets the state that
    ''' the window shows at start: every unit box shows "cm" and "10 Picture of Tank" is checked.
    ''' </summary>
    Private Sub Form1_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Devices 2 to 8 each get six handlers here: both shape radios, volume, unit change, unit
        ' validation and address validation. Device 9 gets only its two shape radios, because its
        ' other handlers, and all handlers of devices 1 and 10, use Handles clauses. Removing a
        ' line here silences that handler. Adding a Handles clause while keeping its line would
        ' run it twice. Control changes made before this method runs never reach the handlers
        ' attached here.
        AddHandler RB_cube2.CheckedChanged, AddressOf RB_cube2_CheckedChanged
        AddHandler RB_cylinder2.CheckedChanged, AddressOf RB_cylinder2_CheckedChanged
        AddHandler ChB_volume2.CheckedChanged, AddressOf ChB_volume2_CheckedChanged
        AddHandler RES2.SelectedIndexChanged, AddressOf RES2_SelectedIndexChanged
        AddHandler RES2.Validating, AddressOf Res2_Validating
        AddHandler SLAVE_ADDR2.Validating, AddressOf SLAVE_ADDR2_Validating
        AddHandler RB_cube3.CheckedChanged, AddressOf RB_cube3_CheckedChanged
        AddHandler RB_cylinder3.CheckedChanged, AddressOf RB_cylinder3_CheckedChanged
        AddHandler ChB_volume3.CheckedChanged, AddressOf ChB_volume3_CheckedChanged
        AddHandler RES3.SelectedIndexChanged, AddressOf RES3_SelectedIndexChanged
        AddHandler RES3.Validating, AddressOf Res3_Validating
        AddHandler SLAVE_ADDR3.Validating, AddressOf SLAVE_ADDR3_Validating
        AddHandler RB_cube4.CheckedChanged, AddressOf RB_cube4_CheckedChanged
        AddHandler RB_cylinder4.CheckedChanged, AddressOf RB_cylinder4_CheckedChanged
        AddHandler ChB_volume4.CheckedChanged, AddressOf ChB_volume4_CheckedChanged
        AddHandler RES4.SelectedIndexChanged, AddressOf RES4_SelectedIndexChanged
        AddHandler RES4.Validating, AddressOf Res4_Validating
        AddHandler SLAVE_ADDR4.Validating, AddressOf SLAVE_ADDR4_Validating
        AddHandler RB_cube5.CheckedChanged, AddressOf RB_cube5_CheckedChanged
        AddHandler RB_cylinder5.CheckedChanged, AddressOf RB_cylinder5_CheckedChanged
        AddHandler ChB_volume5.CheckedChanged, AddressOf ChB_volume5_CheckedChanged
        AddHandler RES5.SelectedIndexChanged, AddressOf RES5_SelectedIndexChanged
        AddHandler RES5.Validating, AddressOf Res5_Validating
        AddHandler SLAVE_ADDR5.Validating, AddressOf SLAVE_ADDR5_Validating
        AddHandler RB_cube6.CheckedChanged, AddressOf RB_cube6_CheckedChanged
        AddHandler RB_cylinder6.CheckedChanged, AddressOf RB_cylinder6_CheckedChanged
        AddHandler ChB_volume6.CheckedChanged, AddressOf ChB_volume6_CheckedChanged
        AddHandler RES6.SelectedIndexChanged, AddressOf RES6_SelectedIndexChanged
        AddHandler RES6.Validating, AddressOf Res6_Validating
        AddHandler SLAVE_ADDR6.Validating, AddressOf SLAVE_ADDR6_Validating
        AddHandler RB_cube7.CheckedChanged, AddressOf RB_cube7_CheckedChanged
        AddHandler RB_cylinder7.CheckedChanged, AddressOf RB_cylinder7_CheckedChanged
        AddHandler ChB_volume7.CheckedChanged, AddressOf ChB_volume7_CheckedChanged
        AddHandler RES7.SelectedIndexChanged, AddressOf RES7_SelectedIndexChanged
        AddHandler RES7.Validating, AddressOf Res7_Validating
        AddHandler SLAVE_ADDR7.Validating, AddressOf SLAVE_ADDR7_Validating
        AddHandler RB_cube8.CheckedChanged, AddressOf RB_cube8_CheckedChanged
        AddHandler RB_cylinder8.CheckedChanged, AddressOf RB_cylinder8_CheckedChanged
        AddHandler ChB_volume8.CheckedChanged, AddressOf ChB_volume8_CheckedChanged
        AddHandler RES8.SelectedIndexChanged, AddressOf RES8_SelectedIndexChanged
        AddHandler RES8.Validating, AddressOf Res8_Validating
        AddHandler SLAVE_ADDR8.Validating, AddressOf SLAVE_ADDR8_Validating
        AddHandler RB_cube9.CheckedChanged, AddressOf RB_cube9_CheckedChanged
        AddHandler RB_cylinder9.CheckedChanged, AddressOf RB_cylinder9_CheckedChanged

        ' Every device starts with 10, the value the Validating handlers store for "cm" (they
        ' store 1 for "mm"). A device keeps 10 until its unit combo is validated with "mm".
        ' Tank_check is given the same number.
        RES_val = 10
        RES_val2 = 10
        RES_val3 = 10
        RES_val4 = 10
        RES_val5 = 10
        RES_val6 = 10
        RES_val7 = 10
        RES_val8 = 10
        RES_val9 = 10
        RES_val10 = 10
        Tank_check = 10
    End Sub

    '==========Config device 1 ===============
    '==============Config device 1 =============================

    Private Sub Tank_name_TextChanged(sender As System.Object, e As System.EventArgs) Handles Tank_name.TextChanged
        ' Runs on every keystroke, so the caption tracks the name exactly, and becomes empty if
        ' the name is cleared.
        GB_tank.Text = Tank_name.Text 'Copy name for place hold on Groupe BOX tank 1 
    End Sub

    ''' <summary>
    ''' The handler does not test RB_cube.Checked, so it runs both when the cube is selected and
    ''' when it is deselected. Switching shapes fires this handler and RB_cylinder_CheckedChanged,
    ''' and the box state left behind is whatever the later of the two set. The two radios are
    ''' always left with opposite AllowDrop values. The width and length boxes are enabled without
    ''' looking at ChB_volume.
    ''' </summary>
    Private Sub RB_cube_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RB_cube.CheckedChanged
        RB_cube.AllowDrop = True
        RB_cylinder.AllowDrop = False


        Radius.Enabled = False
        Cube_w.Enabled = True
        Cube_l.Enabled = True
    End Sub

    ''' <summary>
    ''' This is the mirror of RB_cube_CheckedChanged: radius on, width and length off, AllowDrop
    ''' swapped. It also runs on uncheck, so it depends on the other handler of the pair to set the
    ''' final state when the cube is chosen.
    ''' </summary>
    Private Sub RB_cylinder_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RB_cylinder.CheckedChanged
        RB_cube.AllowDrop = False
        RB_cylinder.AllowDrop = True

        Cube_w.Enabled = False
        Cube_l.Enabled = False
        Radius.Enabled = True 'If radian radiobox is checked

    End Sub

    '--- Check Box for volume capacity calculation is activate

    Private Sub ChB_volume_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles ChB_volume.CheckedChanged

        Dim cb_volume_valid As Boolean = ChB_volume.Checked 'return the _volume checkbox value

        ' With the volume option on, both shape radios are enabled and the dimension boxes follow
        ' the current shape. RB_cube checked enables width and length; any other case, including
        ' neither radio checked, enables only Radius.
        If (cb_volume_valid) Then

            RB_cube.Enabled = True
            RB_cylinder.Enabled = True

            If (RB_cube.Checked) Then
                Cube_w.Enabled = True
                Cube_l.Enabled = True
                Radius.Enabled = False
            Else
                Cube_w.Enabled = False
                Cube_l.Enabled = False
                Radius.Enabled = True
            End If

        Else

            ' With the volume option off, all five shape and dimension controls are disabled.
            ' Their values and the radio selection are left untouched, so re-checking restores the
            ' same shape and its boxes.
            RB_cube.Enabled = False
            RB_cylinder.Enabled = False
            Cube_w.Enabled = False
            Cube_l.Enabled = False
            Radius.Enabled = False


        End If


    End Sub

    ''' <summary>
    ''' Any text other than exactly "cm", including an empty combo, makes all three unit labels
    ''' "mm". Unlike RES_Validating, this handler also relabels Res_tank_level, but it never changes
    ''' RES_val. The factor therefore follows the unit only once the combo is validated.
    ''' </summary>
    Private Sub RES_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles RES.SelectedIndexChanged

        If RES.Text = "cm" Then
            Res_Empty.Text = "cm"
            Res_Full.Text = "cm"
            Res_tank_level.Text = "cm"
        Else
            Res_Empty.Text = "mm"
            Res_Full.Text = "mm"
            Res_tank_level.Text = "mm"
        End If

    End Sub

    ''' <summary>
    ''' The reminder appears on every validation, even when the unit is unchanged. Example: picking
    ''' "mm" and tabbing away first runs RES_SelectedIndexChanged, which sets three labels to "mm".
    ''' This handler then sets RES_val to 1 and the two labels again. Text that is neither "cm" nor
    ''' "mm" changes nothing and shows no message. e.Cancel is never set, so focus always moves on.
    ''' </summary>
    Private Sub RES_Validating(sender As System.Object, e As System.ComponentModel.CancelEventArgs) Handles RES.Validating

        If RES.Text = "cm" Then
            RES_val = 10
            Res_Empty.Text = "cm"
            Res_Full.Text = "cm"

            MsgBox("The resolution is setup to (cm) ..." & Environment.NewLine & "So Empty & Full value should be write to (cm)", MsgBoxStyle.Exclamation)
        ElseIf RES.Text = "mm" Then
            RES_val = 1
            Res_Empty.Text = "mm"
            Res_Full.Text = "mm"

            MsgBox("The resolution is setup to (mm) ..." & Environment.NewLine & "So Empty & Full value should be write to (mm)", MsgBoxStyle.Exclamation)
        End If

    End Sub

    ''' <summary>
    ''' Only text that Int32.TryParse accepts is checked. Empty text, letters and numbers too large
    ''' for Int32 pass with no message. Text equal to old_slave_addr skips the range check, so a
    ''' stored value is accepted even if it lies outside the range. Otherwise any number below 1 or
    ''' above 247 is reported and replaced: "0" or "300" becomes "1", while "247" stays.
    ''' </summary>
    Private Sub SLAVE_ADDR_Validating(sender As System.Object, e As System.ComponentModel.CancelEventArgs) Handles SLAVE_ADDR.Validating

        Dim slave_value As Integer = 0

        If (int32.TryParse(SLAVE_ADDR.Text, slave_value)) Then
            If (old_slave_addr = SLAVE_ADDR.Text) Then
                'Message box if the user press Current configuration button to avoid a multiple messagebox

            ElseIf (slave_value < 1 Or slave_value > 247) Then

                MsgBox("        The Slave address should be between 1 to 247", MsgBoxStyle.Exclamation)
                ' The Integer is converted to text on assignment. Each device resets to its own
                ' number, and device 1 resets to 1.
                SLAVE_ADDR.Text = 1

            End If

        Else
            'Its not a number


        End If

    End Sub

    '==========Config device 2 ===============

    Private Sub Tank_name2_TextChanged(sender As System.Object, e As System.EventArgs) Handles Tank_name2.TextChanged
        ' This is the same mirroring as device 1, so GB_tank2 always shows the current name text.
        GB_tank2.Text = Tank_name2.Text 'Copy name for place hold on Groupe BOX tank 2
    End Sub
    ''' <summary>
    ''' This handler has no Handles clause and runs only because Form1_Load attaches it. It fires on
    ''' both check and uncheck of RB_cube2. The later of it and RB_cylinder2_CheckedChanged decides
    ''' which dimension boxes end up enabled.
    ''' </summary>
    Private Sub RB_cube2_CheckedChanged(sender As System.Object, e As System.EventArgs)
        RB_cube2.AllowDrop = True
        RB_cylinder2.AllowDrop = False


        Radius2.Enabled = False
        Cube_w2.Enabled = True
        Cube_l2.Enabled = True
    End Sub
    ''' <summary>
    ''' Attached in Form1_Load, this handler enables only Radius2 and swaps the AllowDrop pair,
    ''' whatever ChB_volume2 shows.
    ''' </summary>
    Private Sub RB_cylinder2_CheckedChanged(sender As System.Object, e As System.EventArgs)
        RB_cube2.AllowDrop = False
        RB_cylinder2.AllowDrop = True

        Cube_w2.Enabled = False
        Cube_l2.Enabled = False
        Radius2.Enabled = True 'If radian radiobox is checked


    End Sub
    '--- Check Box for volume capacity calculation is activate
    Private Sub ChB_volume2_CheckedChanged(sender As System.Object, e As System.EventArgs)

        Dim cb_volume_valid2 As Boolean = ChB_volume2.Checked 'return the _volume checkbox value


        ' When checked, both shape radios are enabled and the boxes follow RB_cube2: width and
        ' length for a cube, otherwise radius. When unchecked, all five controls are disabled and
        ' their contents are kept.
        If (cb_volume_valid2) Then

            RB_cube2.Enabled = True
            RB_cylinder2.Enabled = True

            If (RB_cube2.Checked) Then
                Cube_w2.Enabled = True
                Cube_l2.Enabled = True
                Radius2.Enabled = False
            Else
                Cube_w2.Enabled = False
                Cube_l2.Enabled = False
                Radius2.Enabled = True
            End If

        Else

            RB_cube2.Enabled = False
            RB_cylinder2.Enabled = False
            Cube_w2.Enabled = False
            Cube_l2.Enabled = False
            Radius2.Enabled = False


        End If
    End Sub
    ''' <summary>
    ''' Attached in Form1_Load. Any text other than "cm" counts as "mm" for the three labels, and
    ''' RES_val2 is not touched here.
    ''' </summary>
    Private Sub RES2_SelectedIndexChanged(sender As System.Object, e As System.EventArgs)

        If RES2.Text = "cm" Then
            Res_Empty2.Text = "cm"
            Res_Full2.Text = "cm"
            Res_tank_level2.Text = "cm"
        Else
            Res_Empty2.Text = "mm"
            Res_Full2.Text = "mm"
            Res_tank_level2.Text = "mm"
        End If


    End Sub

    ''' <summary>
    ''' Attached in Form1_Load. It stores 10 for "cm" or 1 for "mm" in RES_val2 and shows the
    ''' reminder on each validation. Any other text is ignored and the factor keeps its earlier
    ''' value.
    ''' </summary>
    Private Sub Res2_Validating(sender As System.Object, e As System.ComponentModel.CancelEventArgs)

        If RES2.Text = "cm" Then
            RES_val2 = 10
            Res_Empty2.Text = "cm"
            Res_Full2.Text = "cm"

            MsgBox("The resolution is setup to (cm) ..." & Environment.NewLine & "So Empty & Full value should be write to (cm)", MsgBoxStyle.Exclamation)
        ElseIf RES2.Text = "mm" Then
            RES_val2 = 1
            Res_Empty2.Text = "mm"
            Res_Full2.Text = "mm"

            MsgBox("The resolution is setup to (mm) ..." & Environment.NewLine & "So Empty & Full value should be write to (mm)", MsgBoxStyle.Exclamation)
        End If

    End Sub

    ''' <summary>
    ''' Attached in Form1_Load. It follows device 1's rules, with old_slave_addr2 as the skip value.
    ''' A parsed number outside 1 to 247 is reported and reset to "2", and non-numeric text passes
    ''' silently.
    ''' </summary>
    Private Sub SLAVE_ADDR2_Validating(sender As System.Object, e As System.ComponentModel.CancelEventArgs)

        Dim slave_value As Integer = 0
        If (int32.TryParse(SLAVE_ADDR2.Text, slave_value)) Then
            If (old_slave_addr2 = SLAVE_ADDR2.Text) Then
            Else
                If (slave_value < 1 Or slave_value > 247) Then
                    MsgBox("        The Slave address should be between 1 to 247", MsgBoxStyle.Exclamation)

                    ' Example: "500" parses, differs from old_slave_addr2 and exceeds 247, so the
                    ' box becomes "2".
                    SLAVE_ADDR2.Text = 2
                End If
            End If
        End If

    End Sub


    ''''==========Config device 3 ===============
    '''==============Config device 3 =============================

    Private Sub Tank_name3_TextChanged(sender As System.Object, e As System.EventArgs) Handles Tank_name3.TextChanged
        ' The caption of GB_tank3 follows every edit of the name, including clearing it.
        GB_tank3.Text = Tank_name3.Text 'Copy name for place hold on Groupe BOX tank 3
    End Sub
    ''' <summary>
    ''' Attached in Form1_Load. As with the other devices, it runs on uncheck as well, so the final
    ''' enable state comes from whichever handler of the pair ran last.
    ''' </summary>
    Private Sub RB_cube3_CheckedChanged(sender As System.Object, e As System.EventArgs)
        RB_cube3.AllowDrop = True
        RB_cylinder3.AllowDrop = False


        Radius3.Enabled = False
        Cube_w3.Enabled = True
        Cube_l3.Enabled = True
    End Sub
    ''' <summary>
    ''' Attached in Form1_Load. It turns radius entry on and width and length off, without
    ''' consulting ChB_volume3.
    ''' </summary>
    Private Sub RB_cylinder3_CheckedChanged(sender As System.Object, e As System.EventArgs)
        RB_cube3.AllowDrop = False
        RB_cylinder3.AllowDrop = True

        Cube_w3.Enabled = False
        Cube_l3.Enabled = False
        Radius3.Enabled = True 'If radian radiobox is checked


    End Sub

    '--- Check Box for volume capacity calculation is activate

    Private Sub ChB_volume3_CheckedChanged(sender As System.Object, e As System.EventArgs)

        Dim cb_volume_valid3 As Boolean = ChB_volume3.Checked 'return the _volume checkbox value


        ' The enable rules match device 1: the volume option gates the shape radios, and the cube
        ' choice picks width and length over radius. When RB_cube3 is not checked, Radius3 is
        ' enabled.
        If (cb_volume_valid3) Then

            RB_cube3.Enabled = True
            RB_cylinder3.Enabled = True

            If (RB_cube3.Checked) Then
                Cube_w3.Enabled = True
                Cube_l3.Enabled = True
                Radius3.Enabled = False
            Else
                Cube_w3.Enabled = False
                Cube_l3.Enabled = False
                Radius3.Enabled = True
            End If

        Else

            ' Turning the option off disables the radios and all three dimension boxes, but keeps
            ' what was typed in them.
            RB_cube3.Enabled = False
            RB_cylinder3.Enabled = False
            Cube_w3.Enabled = False
            Cube_l3.Enabled = False
            Radius3.Enabled = False


        End If


    End Sub

    ''' <summary>
    ''' Attached in Form1_Load. Only exact "cm" gives "cm" labels; anything else, including an empty
    ''' combo, gives "mm". The factor in RES_val3 is left for Res3_Validating.
    ''' </summary>
    Private Sub RES3_SelectedIndexChanged(sender As System.Object, e As System.EventArgs)

        If RES3.Text = "cm" Then
            Res_Empty3.Text = "cm"
            Res_Full3.Text = "cm"
            Res_tank_level3.Text = "cm"
        Else
            Res_Empty3.Text = "mm"
            Res_Full3.Text = "mm"
            Res_tank_level3.Text = "mm"
        End If


    End Sub

    ''' <summary>
    ''' Attached in Form1_Load. RES_val3 becomes 10 for "cm" and 1 for "mm", and other text leaves
    ''' it unchanged. Res_tank_level3 is relabelled only by RES3_SelectedIndexChanged, not here.
    ''' </summary>
    Private Sub Res3_Validating(sender As System.Object, e As System.ComponentModel.CancelEventArgs)

        If RES3.Text = "cm" Then
            RES_val3 = 10
            Res_Empty3.Text = "cm"
            Res_Full3.Text = "cm"

            MsgBox("The resolution is setup to (cm) ..." & Environment.NewLine & "So Empty & Full value should be write to (cm)", MsgBoxStyle.Exclamation)
        ElseIf RES3.Text = "mm" Then
            RES_val3 = 1
            Res_Empty3.Text = "mm"
            Res_Full3.Text = "mm"

            MsgBox("The resolution is setup to (mm) ..." & Environment.NewLine & "So Empty & Full value should be write to (mm)", MsgBoxStyle.Exclamation)
        End If

    End Sub

    ''' <summary>
    ''' Attached in Form1_Load. A value equal to old_slave_addr3 is accepted without a range check.
    ''' Otherwise a parsed number outside 1 to 247 is reported and reset to "3". Validation is never
    ''' cancelled.
    ''' </summary>
    Private Sub SLAVE_ADDR3_Validating(sender As System.Object, e As System.ComponentModel.CancelEventArgs)
        Dim slave_value As Integer = 0
        If (int32.TryParse(SLAVE_ADDR3.Text, slave_value)) Then
            If (old_slave_addr3 = SLAVE_ADDR3.Text) Then
            Else
                If (slave_value < 1 Or slave_value > 247) Then
                    MsgBox("        The Slave address should be between 1 to 247", MsgBoxStyle.Exclamation)

                    SLAVE_ADDR3.Text = 3
                End If
            End If
        Else
            'Its not a number
        End If

    End Sub


    'Devices 4
    Private Sub Tank_name4_TextChanged(sender As System.Object, e As System.EventArgs) Handles Tank_name4.TextChanged
        ' GB_tank4 mirrors the name text on every change.
        GB_tank4.Text = Tank_name4.Text 'Copy name for place hold on Groupe BOX tank 4
    End Sub
    ''' <summary>
    ''' Attached in Form1_Load. It fires for both the newly checked and the newly unchecked state of
    ''' RB_cube4, so it works in tandem with RB_cylinder4_CheckedChanged.
    ''' </summary>
    Private Sub RB_cube4_CheckedChanged(sender As System.Object, e As System.EventArgs)
        RB_cube4.AllowDrop = True
        RB_cylinder4.AllowDrop = False


        Radius4.Enabled = False
        Cube_w4.Enabled = True
        Cube_l4.Enabled = True
    End Sub
    ''' <summary>
    ''' Attached in Form1_Load. It leaves only Radius4 enabled among the dimension boxes.
    ''' </summary>
    Private Sub RB_cylinder4_CheckedChanged(sender As System.Object, e As System.EventArgs)
        RB_cube4.AllowDrop = False
        RB_cylinder4.AllowDrop = True

        Cube_w4.Enabled = False
        Cube_l4.Enabled = False
        Radius4.Enabled = True 'If radian radiobox is checked


    End Sub

    '--- Check Box for volume capacity calculation is activate

    Private Sub ChB_volume4_CheckedChanged(sender As System.Object, e As System.EventArgs)

        Dim cb_volume_valid4 As Boolean = ChB_volume4.Checked 'return the _volume checkbox value


        ' As for device 1, the option on enables the shape radios and the matching dimension
        ' boxes; if RB_cube4 is unchecked, only the radius is open.
        If (cb_volume_valid4) Then

            RB_cube4.Enabled = True
            RB_cylinder4.Enabled = True

            If (RB_cube4.Checked) Then
                Cube_w4.Enabled = True
                Cube_l4.Enabled = True
                Radius4.Enabled = False
            Else
                Cube_w4.Enabled = False
                Cube_l4.Enabled = False
                Radius4.Enabled = True
            End If

        Else

            ' The option off disables all five controls regardless of the chosen shape.
            RB_cube4.Enabled = False
            RB_cylinder4.Enabled = False
            Cube_w4.Enabled = False
            Cube_l4.Enabled = False
            Radius4.Enabled = False


        End If


    End Sub

    ''' <summary>
    ''' Attached in Form1_Load. The three labels become "cm" only for exact "cm" text, and "mm"
    ''' otherwise. RES_val4 is not changed here.
    ''' </summary>
    Private Sub RES4_SelectedIndexChanged(sender As System.Object, e As System.EventArgs)

        If RES4.Text = "cm" Then
            Res_Empty4.Text = "cm"
            Res_Full4.Text = "cm"
            Res_tank_level4.Text = "cm"
        Else
            Res_Empty4.Text = "mm"
            Res_Full4.Text = "mm"
            Res_tank_level4.Text = "mm"
        End If


    End Sub

    ''' <summary>
    ''' Attached in Form1_Load. It maps "cm" to 10 and "mm" to 1 in RES_val4, and repeats the
    ''' reminder on each validation. Other text changes nothing.
    ''' </summary>
    Private Sub Res4_Validating(sender As System.Object, e As System.ComponentModel.CancelEventArgs)

        If RES4.Text = "cm" Then
            RES_val4 = 10
            Res_Empty4.Text = "cm"
            Res_Full4.Text = "cm"

            MsgBox("The resolution is setup to (cm) ..." & Environment.NewLine & "So Empty & Full value should be write to (cm)", MsgBoxStyle.Exclamation)
        ElseIf RES4.Text = "mm" Then
            RES_val4 = 1
            Res_Empty4.Text = "mm"
            Res_Full4.Text = "mm"

            MsgBox("The resolution is setup to (mm) ..." & Environment.NewLine & "So Empty & Full value should be write to (mm)", MsgBoxStyle.Exclamation)
        End If

    End Sub

    ''' <summary>
    ''' Attached in Form1_Load. It is skipped when the text equals old_slave_addr4. Otherwise a
    ''' parsed number below 1 or above 247 is reported and replaced with "4". Non-numeric text
    ''' passes.
    ''' </summary>
    Private Sub SLAVE_ADDR4_Validating(sender As System.Object, e As System.ComponentModel.CancelEventArgs)
        Dim slave_value As Integer = 0
        If (int32.TryParse(SLAVE_ADDR4.Text, slave_value)) Then

            If (old_slave_addr4 = SLAVE_ADDR4.Text) Then

            Else
                If (slave_value < 1 Or slave_value > 247) Then
                    MsgBox("        The Slave address should be between 1 to 247", MsgBoxStyle.Exclamation)

                    ' This is the same assignment as the other devices; the Me qualifier makes no
                    ' difference here.
                    Me.SLAVE_ADDR4.Text = 4
                End If

            End If
        Else
            'Its not a number
        End If

    End Sub

    'Config Device 5

    Private Sub Tank_name5_TextChanged(sender As System.Object, e As System.EventArgs) Handles Tank_name5.TextChanged
        ' The caption of GB_tank5 stays equal to the name box at all times.
        GB_tank5.Text = Tank_name5.Text 'Copy name for place hold on Groupe BOX tank 5
    End Sub
    ''' <summary>
    ''' Attached in Form1_Load. It runs on both check and uncheck, and the last handler of the pair
    ''' to run decides the enabled boxes.
    ''' </summary>
    Private Sub RB_cube5_CheckedChanged(sender As System.Object, e As System.EventArgs)
        RB_cube5.AllowDrop = True
        RB_cylinder5.AllowDrop = False


        Radius5.Enabled = False
        Cube_w5.Enabled = True
        Cube_l5.Enabled = True
    End Sub
    ''' <summary>
    ''' Attached in Form1_Load. It enables Radius5 and disables width and length, whatever the state
    ''' of ChB_volume5.
    ''' </summary>
    Private Sub RB_cylinder5_CheckedChanged(sender As System.Object, e As System.EventArgs)
        RB_cube5.AllowDrop = False
        RB_cylinder5.AllowDrop = True

        Cube_w5.Enabled = False
        Cube_l5.Enabled = False
        Radius5.Enabled = True 'If radian radiobox is checked


    End Sub

    '--- Check Box for volume capacity calculation is activate

    Private Sub ChB_volume5_CheckedChanged(sender As System.Object, e As System.EventArgs)

        Dim cb_volume_valid5 As Boolean = ChB_volume5.Checked 'return the _volume checkbox value


        ' The rules match device 1. The shape radios are usable only while the volume option is
        ' on, and a cube exposes width and length, while a cylinder or no selection exposes the
        ' radius.
        If (cb_volume_valid5) Then

            RB_cube5.Enabled = True
            RB_cylinder5.Enabled = True

            If (RB_cube5.Checked) Then
                Cube_w5.Enabled = True
                Cube_l5.Enabled = True
                Radius5.Enabled = False
            Else
                Cube_w5.Enabled = False
                Cube_l5.Enabled = False
                Radius5.Enabled = True
            End If

        Else

            ' With the option off, everything shape-related is disabled and the entered values are
            ' preserved.
            RB_cube5.Enabled = False
            RB_cylinder5.Enabled = False
            Cube_w5.Enabled = False
            Cube_l5.Enabled = False
            Radius5.Enabled = False


        End If


    End Sub

    ''' <summary>
    ''' Attached in Form1_Load. Exact "cm" gives "cm" labels and any other text gives "mm". RES_val5
    ''' waits for Res5_Validating.
    ''' </summary>
    Private Sub RES5_SelectedIndexChanged(sender As System.Object, e As System.EventArgs)

        If RES5.Text = "cm" Then
            Res_Empty5.Text = "cm"
            Res_Full5.Text = "cm"
            Res_tank_level5.Text = "cm"
        Else
            Res_Empty5.Text = "mm"
            Res_Full5.Text = "mm"
            Res_tank_level5.Text = "mm"
        End If


    End Sub

    ''' <summary>
    ''' Attached in Form1_Load. It stores 10 or 1 in RES_val5 for "cm" or "mm" and shows the
    ''' reminder each time. Other text is ignored.
    ''' </summary>
    Private Sub Res5_Validating(sender As System.Object, e As System.ComponentModel.CancelEventArgs)

        If RES5.Text = "cm" Then
            RES_val5 = 10
            Res_Empty5.Text = "cm"
            Res_Full5.Text = "cm"

            MsgBox("The resolution is setup to (cm) ..." & Environment.NewLine & "So Empty & Full value should be write to (cm)", MsgBoxStyle.Exclamation)
        ElseIf RES5.Text = "mm" Then
            RES_val5 = 1
            Res_Empty5.Text = "mm"
            Res_Full5.Text = "mm"

            MsgBox("The resolution is setup to (mm) ..." & Environment.NewLine & "So Empty & Full value should be write to (mm)", MsgBoxStyle.Exclamation)
        End If

    End Sub

    ''' <summary>
    ''' Attached in Form1_Load. Text equal to old_slave_addr5 skips the check. A parsed value
    ''' outside 1 to 247 triggers the message and a reset to "5". Unparseable text is left as typed.
    ''' </summary>
    Private Sub SLAVE_ADDR5_Validating(sender As System.Object, e As System.ComponentModel.CancelEventArgs)
        Dim slave_value As Integer = 0
        If (int32.TryParse(SLAVE_ADDR5.Text, slave_value)) Then
            If (old_slave_addr5 = SLAVE_ADDR5.Text) Then

            Else
                If (slave_value < 1 Or slave_value > 247) Then
                    MsgBox("        The Slave address should be between 1 to 247", MsgBoxStyle.Exclamation)

                    SLAVE_ADDR5.Text = 5

                End If
            End If
        Else
            'Its not a number
        End If

    End Sub

    ' Configurtaion Device 6

    ' Input de l'utilisateur 6
    '-------------------------------
    Private Sub Tank_name6_TextChanged(sender As System.Object, e As System.EventArgs) Handles Tank_name6.TextChanged
        ' Here the caption target is GB_tank6_6, and it follows every change of the name,
        ' including an empty one.
        GB_tank6_6.Text = Tank_name6.Text 'Copy name for place hold on Groupe BOX tank 6
    End Sub
    ''' <summary>
    ''' Attached in Form1_Load. It runs on both check and uncheck, so the final state depends on
    ''' which handler of the pair ran last.
    ''' </summary>
    Private Sub RB_cube6_CheckedChanged(sender As System.Object, e As System.EventArgs)
        RB_cube6.AllowDrop = True
        RB_cylinder6.AllowDrop = False


        Radius6.Enabled = False
        Cube_w6.Enabled = True
        Cube_l6.Enabled = True
    End Sub
    ''' <summary>
    ''' Attached in Form1_Load. It switches the dimension entry to radius only, independent of
    ''' ChB_volume6.
    ''' </summary>
    Private Sub RB_cylinder6_CheckedChanged(sender As System.Object, e As System.EventArgs)
        RB_cube6.AllowDrop = False
        RB_cylinder6.AllowDrop = True

        Cube_w6.Enabled = False
        Cube_l6.Enabled = False
        Radius6.Enabled = True 'If radian radiobox is checked


    End Sub

    '--- Check Box for volume capacity calculation is activate

    Private Sub ChB_volume6_CheckedChanged(sender As System.Object, e As System.EventArgs)

        Dim cb_volume_valid6 As Boolean = ChB_volume6.Checked 'return the _volume checkbox value


        ' The option on enables both radios and the boxes for the current shape: cube gives width
        ' and length, anything else gives radius.
        If (cb_volume_valid6) Then

            RB_cube6.Enabled = True
            RB_cylinder6.Enabled = True

            If (RB_cube6.Checked) Then
                Cube_w6.Enabled = True
                Cube_l6.Enabled = True
                Radius6.Enabled = False
            Else
                Cube_w6.Enabled = False
                Cube_l6.Enabled = False
                Radius6.Enabled = True
            End If

        Else

            ' The option off disables all five controls, but selection and typed values survive
            ' for when it is re-checked.
            RB_cube6.Enabled = False
            RB_cylinder6.Enabled = False
            Cube_w6.Enabled = False
            Cube_l6.Enabled = False
            Radius6.Enabled = False


        End If
    End Sub

    ''' <summary>
    ''' Attached in Form1_Load. Only exact "cm" keeps the labels in "cm", and everything else shows
    ''' "mm". RES_val6 is unchanged by this handler.
    ''' </summary>
    Private Sub RES6_SelectedIndexChanged(sender As System.Object, e As System.EventArgs)

        If RES6.Text = "cm" Then
            Res_Empty6.Text = "cm"
            Res_Full6.Text = "cm"
            Res_tank_level6.Text = "cm"
        Else
            Res_Empty6.Text = "mm"
            Res_Full6.Text = "mm"
            Res_tank_level6.Text = "mm"
        End If


    End Sub

    ''' <summary>
    ''' Attached in Form1_Load. It sets RES_val6 to 10 for "cm" or 1 for "mm" and shows the reminder
    ''' on every validation. Other text changes nothing.
    ''' </summary>
    Private Sub Res6_Validating(sender As System.Object, e As System.ComponentModel.CancelEventArgs)

        If RES6.Text = "cm" Then
            RES_val6 = 10
            Res_Empty6.Text = "cm"
            Res_Full6.Text = "cm"

            MsgBox("The resolution is setup to (cm) ..." & Environment.NewLine & "So Empty & Full value should be write to (cm)", MsgBoxStyle.Exclamation)
        ElseIf RES6.Text = "mm" Then
            RES_val6 = 1
            Res_Empty6.Text = "mm"
            Res_Full6.Text = "mm"

            MsgBox("The resolution is setup to (mm) ..." & Environment.NewLine & "So Empty & Full value should be write to (mm)", MsgBoxStyle.Exclamation)
        End If


    End Sub


    ''' <summary>
    ''' Attached in Form1_Load. A value matching old_slave_addr6 is accepted as is. Otherwise a
    ''' parsed number outside 1 to 247 is reset to "6" after the message. Text that does not parse
    ''' passes silently.
    ''' </summary>
    Private Sub SLAVE_ADDR6_Validating(sender As System.Object, e As System.ComponentModel.CancelEventArgs)
        Dim slave_value As Integer = 0
        If (int32.TryParse(SLAVE_ADDR6.Text, slave_value)) Then
            If (old_slave_addr6 = SLAVE_ADDR6.Text) Then

            Else
                If (slave_value < 1 Or slave_value > 247) Then
                    MsgBox("        The Slave address should be between 1 to 247", MsgBoxStyle.Exclamation)

                    SLAVE_ADDR6.Text = 6
                End If
            End If
        Else
            'Its not a number
        End If

    End Sub

    ''' <summary>
    ''' Unlike its shape and unit handlers, this name handler is wired by a Handles clause. It
    ''' mirrors the name into GB_tank7.
    ''' </summary>
    Private Sub Tank_name7_TextChanged(sender As System.Object, e As System.EventArgs) Handles Tank_name7.TextChanged
        GB_tank7.Text = Tank_name7.Text 'Copy name for place hold on Groupe BOX tank 7
    End Sub
    ''' <summary>
    ''' Attached in Form1_Load. Because it does not test RB_cube7.Checked, it also runs when the
    ''' cube is deselected. RB_cylinder7_CheckedChanged must run after it to leave the radius open.
    ''' </summary>
    Private Sub RB_cube7_CheckedChanged(sender As System.Object, e As System.EventArgs)
        RB_cube7.AllowDrop = True
        RB_cylinder7.AllowDrop = False


        Radius7.Enabled = False
        Cube_w7.Enabled = True
        Cube_l7.Enabled = True
    End Sub
    ''' <summary>
    ''' Attached in Form1_Load. It enables Radius7 and disables width and length, without checking
    ''' ChB_volume7.
    ''' </summary>
    Private Sub RB_cylinder7_CheckedChanged(sender As System.Object, e As System.EventArgs)
        RB_cube7.AllowDrop = False
        RB_cylinder7.AllowDrop = True

        Cube_w7.Enabled = False
        Cube_l7.Enabled = False
        Radius7.Enabled = True 'If radian radiobox is checked


    End Sub

    '--- Check Box for volume capacity calculation is activate

    Private Sub ChB_volume7_CheckedChanged(sender As System.Object, e As System.EventArgs)

        Dim cb_volume_valid7 As Boolean = ChB_volume7.Checked 'return the _volume checkbox value


        ' The enable rules match device 1: the radios follow the option, and the boxes follow
        ' RB_cube7, with radius chosen when it is unchecked.
        If (cb_volume_valid7) Then

            RB_cube7.Enabled = True
            RB_cylinder7.Enabled = True

            If (RB_cube7.Checked) Then
                Cube_w7.Enabled = True
                Cube_l7.Enabled = True
                Radius7.Enabled = False
            Else
                Cube_w7.Enabled = False
                Cube_l7.Enabled = False
                Radius7.Enabled = True
            End If

        Else

            ' The option off disables all five controls but keeps their values.
            RB_cube7.Enabled = False
            RB_cylinder7.Enabled = False
            Cube_w7.Enabled = False
            Cube_l7.Enabled = False
            Radius7.Enabled = False


        End If

    End Sub

    ''' <summary>
    ''' Attached in Form1_Load. It relabels all three unit labels. Any text but exact "cm" yields
    ''' "mm", and RES_val7 is untouched.
    ''' </summary>
    Private Sub RES7_SelectedIndexChanged(sender As System.Object, e As System.EventArgs)


        If RES7.Text = "cm" Then
            Res_Empty7.Text = "cm"
            Res_Full7.Text = "cm"
            Res_tank_level7.Text = "cm"
        Else
            Res_Empty7.Text = "mm"
            Res_Full7.Text = "mm"
            Res_tank_level7.Text = "mm"
        End If

    End Sub

    ''' <summary>
    ''' Attached in Form1_Load. RES_val7 becomes 10 for "cm" and 1 for "mm", and the reminder
    ''' repeats on each validation. Any other text is ignored.
    ''' </summary>
    Private Sub Res7_Validating(sender As System.Object, e As System.ComponentModel.CancelEventArgs)

        If RES7.Text = "cm" Then
            RES_val7 = 10
            Res_Empty7.Text = "cm"
            Res_Full7.Text = "cm"

            MsgBox("The resolution is setup to (cm) ..." & Environment.NewLine & "So Empty & Full value should be write to (cm)", MsgBoxStyle.Exclamation)
        ElseIf RES7.Text = "mm" Then
            RES_val7 = 1
            Res_Empty7.Text = "mm"
            Res_Full7.Text = "mm"

            MsgBox("The resolution is setup to (mm) ..." & Environment.NewLine & "So Empty & Full value should be write to (mm)", MsgBoxStyle.Exclamation)
        End If

    End Sub

    ''' <summary>
    ''' Attached in Form1_Load. It skips the check when the text equals old_slave_addr7. Otherwise
    ''' out-of-range parsed numbers are reported and set back to "7". Non-numeric text is accepted
    ''' unchanged.
    ''' </summary>
    Private Sub SLAVE_ADDR7_Validating(sender As System.Object, e As System.ComponentModel.CancelEventArgs)

        Dim slave_value As Integer = 0
        If (int32.TryParse(SLAVE_ADDR7.Text, slave_value)) Then
            If (old_slave_addr7 = SLAVE_ADDR7.Text) Then

            Else
                If (slave_value < 1 Or slave_value > 247) Then
                    MsgBox("        The Slave address should be between 1 to 247", MsgBoxStyle.Exclamation)

                    SLAVE_ADDR7.Text = 7
                End If
            End If
        Else
            'Its not a number
        End If

    End Sub

    ''' <summary>
    ''' GB_tank8 shows exactly what is typed as the name, updated on every change.
    ''' </summary>
    Private Sub Tank_name8_TextChanged(sender As System.Object, e As System.EventArgs) Handles Tank_name8.TextChanged
        GB_tank8.Text = Tank_name8.Text 'Copy name for place hold on Groupe BOX tank 8
    End Sub
    ''' <summary>
    ''' Attached in Form1_Load. It runs on check and uncheck alike, so the pair's later handler
    ''' fixes the final enable state.
    ''' </summary>
    Private Sub RB_cube8_CheckedChanged(sender As System.Object, e As System.EventArgs)
        RB_cube8.AllowDrop = True
        RB_cylinder8.AllowDrop = False


        Radius8.Enabled = False
        Cube_w8.Enabled = True
        Cube_l8.Enabled = True
    End Sub
    ''' <summary>
    ''' Attached in Form1_Load. It leaves radius entry as the only open dimension, regardless of
    ''' ChB_volume8.
    ''' </summary>
    Private Sub RB_cylinder8_CheckedChanged(sender As System.Object, e As System.EventArgs)
        RB_cube8.AllowDrop = False
        RB_cylinder8.AllowDrop = True

        Cube_w8.Enabled = False
        Cube_l8.Enabled = False
        Radius8.Enabled = True 'If radian radiobox is checked


    End Sub

    '--- Check Box for volume capacity calculation is activate

    Private Sub ChB_volume8_CheckedChanged(sender As System.Object, e As System.EventArgs)

        Dim cb_volume_valid8 As Boolean = ChB_volume8.Checked 'return the _volume checkbox value


        ' Same as device 1: the option on opens the radios and the dimension boxes for the current
        ' shape, with radius when RB_cube8 is not checked.
        If (cb_volume_valid8) Then

            RB_cube8.Enabled = True
            RB_cylinder8.Enabled = True

            If (RB_cube8.Checked) Then
                Cube_w8.Enabled = True
                Cube_l8.Enabled = True
                Radius8.Enabled = False
            Else
                Cube_w8.Enabled = False
                Cube_l8.Enabled = False
                Radius8.Enabled = True
            End If

        Else

            ' The option off closes all five controls and keeps their contents.
            RB_cube8.Enabled = False
            RB_cylinder8.Enabled = False
            Cube_w8.Enabled = False
            Cube_l8.Enabled = False
            Radius8.Enabled = False


        End If


    End Sub

    ''' <summary>
    ''' Attached in Form1_Load. Exact "cm" labels the three boxes "cm", and any other text labels
    ''' them "mm". RES_val8 is left to Res8_Validating.
    ''' </summary>
    Private Sub RES8_SelectedIndexChanged(sender As System.Object, e As System.EventArgs)

        If RES8.Text = "cm" Then
            Res_Empty8.Text = "cm"
            Res_Full8.Text = "cm"
            Res_tank_level8.Text = "cm"
        Else
            Res_Empty8.Text = "mm"
            Res_Full8.Text = "mm"
            Res_tank_level8.Text = "mm"
        End If


    End Sub

    ''' <summary>
    ''' Attached in Form1_Load. It stores 10 for "cm" or 1 for "mm" in RES_val8, shows the reminder
    ''' each time, and ignores other text.
    ''' </summary>
    Private Sub Res8_Validating(sender As System.Object, e As System.ComponentModel.CancelEventArgs)

        If RES8.Text = "cm" Then
            RES_val8 = 10
            Res_Empty8.Text = "cm"
            Res_Full8.Text = "cm"

            MsgBox("The resolution is setup to (cm) ..." & Environment.NewLine & "So Empty & Full value should be write to (cm)", MsgBoxStyle.Exclamation)
        ElseIf RES8.Text = "mm" Then
            RES_val8 = 1
            Res_Empty8.Text = "mm"
            Res_Full8.Text = "mm"

            MsgBox("The resolution is setup to (mm) ..." & Environment.NewLine & "So Empty & Full value should be write to (mm)", MsgBoxStyle.Exclamation)
        End If

    End Sub

    ''' <summary>
    ''' Attached in Form1_Load. A value equal to old_slave_addr8 skips the range test. Otherwise any
    ''' parsed number below 1 or above 247 is reported and becomes "8". Unparseable text stays.
    ''' </summary>
    Private Sub SLAVE_ADDR8_Validating(sender As System.Object, e As System.ComponentModel.CancelEventArgs)
        Dim slave_value As Integer = 0
        If (int32.TryParse(SLAVE_ADDR8.Text, slave_value)) Then
            If (old_slave_addr8 = SLAVE_ADDR8.Text) Then

            Else
                If (slave_value < 1 Or slave_value > 247) Then
                    MsgBox("        The Slave address should be between 1 to 247", MsgBoxStyle.Exclamation)

                    SLAVE_ADDR8.Text = 8
                End If
            End If
        Else
            'Its not a number
        End If

    End Sub

    ''' <summary>
    ''' GB_tank9 mirrors the name on every change, including an empty name.
    ''' </summary>
    Private Sub Tank_name9_TextChanged(sender As System.Object, e As System.EventArgs) Handles Tank_name9.TextChanged
        GB_tank9.Text = Tank_name9.Text 'Copy name for place hold on Groupe BOX tank 9
    End Sub
    ''' <summary>
    ''' This handler and RB_cylinder9_CheckedChanged are the only device 9 handlers attached in
    ''' Form1_Load; the others use Handles. It runs on both check and uncheck.
    ''' </summary>
    Private Sub RB_cube9_CheckedChanged(sender As System.Object, e As System.EventArgs)
        RB_cube9.AllowDrop = True
        RB_cylinder9.AllowDrop = False


        Radius9.Enabled = False
        Cube_w9.Enabled = True
        Cube_l9.Enabled = True
    End Sub
    ''' <summary>
    ''' Attached in Form1_Load. It enables only Radius9 among the dimension boxes, whatever
    ''' ChB_volume9 shows.
    ''' </summary>
    Private Sub RB_cylinder9_CheckedChanged(sender As System.Object, e As System.EventArgs)
        RB_cube9.AllowDrop = False
        RB_cylinder9.AllowDrop = True

        Cube_w9.Enabled = False
        Cube_l9.Enabled = False
        Radius9.Enabled = True 'If radian radiobox is checked


    End Sub

    '--- Check Box for volume capacity calculation is activate

    Private Sub ChB_volume9_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles ChB_volume9.CheckedChanged

        ' Wired by a Handles clause, this handler reads Checked directly rather than through a
        ' local. The enable rules match device 1, with radius enabled whenever RB_cube9 is not
        ' checked.
        If (ChB_volume9.Checked) Then

            RB_cube9.Enabled = True
            RB_cylinder9.Enabled = True

            If (RB_cube9.Checked) Then
                Cube_w9.Enabled = True
                Cube_l9.Enabled = True
                Radius9.Enabled = False
            Else
                Cube_w9.Enabled = False
                Cube_l9.Enabled = False
                Radius9.Enabled = True
            End If

        Else

            ' The option off disables all five controls and leaves their values in place.
            RB_cube9.Enabled = False
            RB_cylinder9.Enabled = False
            Cube_w9.Enabled = False
            Cube_l9.Enabled = False
            Radius9.Enabled = False

        End If

    End Sub

    ''' <summary>
    ''' Wired by a Handles clause. Any text other than exact "cm" gives "mm" labels, and RES_val9 is
    ''' not changed here.
    ''' </summary>
    Private Sub RES9_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles RES9.SelectedIndexChanged

        If RES9.Text = "cm" Then
            Res_Empty9.Text = "cm"
            Res_Full9.Text = "cm"
            Res_tank_level9.Text = "cm"
        Else
            Res_Empty9.Text = "mm"
            Res_Full9.Text = "mm"
            Res_tank_level9.Text = "mm"
        End If

    End Sub

    ''' <summary>
    ''' Wired by a Handles clause. It sets RES_val9 to 10 for "cm" or 1 for "mm" and shows the
    ''' reminder on each validation. Other text changes nothing.
    ''' </summary>
    Private Sub Res9_Validating(sender As System.Object, e As System.ComponentModel.CancelEventArgs) Handles RES9.Validating

        If RES9.Text = "cm" Then
            RES_val9 = 10
            Res_Empty9.Text = "cm"
            Res_Full9.Text = "cm"

            MsgBox("The resolution is setup to (cm) ..." & Environment.NewLine & "So Empty & Full value should be write to (cm)", MsgBoxStyle.Exclamation)
        ElseIf RES9.Text = "mm" Then
            RES_val9 = 1
            Res_Empty9.Text = "mm"
            Res_Full9.Text = "mm"

            MsgBox("The resolution is setup to (mm) ..." & Environment.NewLine & "So Empty & Full value should be write to (mm)", MsgBoxStyle.Exclamation)
        End If

    End Sub

    ''' <summary>
    ''' Wired by a Handles clause. Text equal to old_slave_addr9 is accepted without a range check.
    ''' Otherwise a parsed number outside 1 to 247 is reported and replaced. Non-numeric text
    ''' passes.
    ''' </summary>
    Private Sub SLAVE_ADDR9_Validating(sender As System.Object, e As System.ComponentModel.CancelEventArgs) Handles SLAVE_ADDR9.Validating
        Dim slave_value As Integer = 0
        If (Int32.TryParse(SLAVE_ADDR9.Text, slave_value)) Then
            If (old_slave_addr9 = SLAVE_ADDR9.Text) Then

            Else
                If (slave_value < 1 Or slave_value > 247) Then
                    MsgBox("        The Slave address should be between 1 to 247", MsgBoxStyle.Exclamation)

                    ' Device 9 falls back to "9".
                    SLAVE_ADDR9.Text = 9
                End If
            End If
        Else
            'Its not a number
        End If

    End Sub

    'Devices 10
    Private Sub Tank_name10_TextChanged(sender As System.Object, e As System.EventArgs) Handles Tank_name10.TextChanged
        ' The caption of GB_tank10 follows each change of the name text.
        GB_tank10.Text = Tank_name10.Text 'Copy name for place hold on Groupe BOX tank 10
    End Sub
    ''' <summary>
    ''' Every device 10 handler uses a Handles clause, so Form1_Load attaches none of them. Like the
    ''' others, this handler runs on both check and uncheck.
    ''' </summary>
    Private Sub RB_cube10_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RB_cube10.CheckedChanged
        RB_cube10.AllowDrop = True
        RB_cylinder10.AllowDrop = False

        Radius10.Enabled = False
        Cube_w10.Enabled = True
        Cube_l10.Enabled = True
    End Sub
    ''' <summary>
    ''' This handler enables Radius10 and disables width and length, independent of ChB_volume10.
    ''' </summary>
    Private Sub RB_cylinder10_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RB_cylinder10.CheckedChanged
        RB_cube10.AllowDrop = False
        RB_cylinder10.AllowDrop = True

        Cube_w10.Enabled = False
        Cube_l10.Enabled = False
        Radius10.Enabled = True 'If radian radiobox is checked

    End Sub

    '--- Check Box for volume capacity calculation is activate

    Private Sub ChB_volume10_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles ChB_volume10.CheckedChanged

        ' As for device 1, the option on enables both radios and the boxes for the current shape.
        ' Without a checked cube, only the radius is open.
        If (ChB_volume10.Checked) Then

            RB_cube10.Enabled = True
            RB_cylinder10.Enabled = True

            If (RB_cube10.Checked) Then
                Cube_w10.Enabled = True
                Cube_l10.Enabled = True
                Radius10.Enabled = False
            Else
                Cube_w10.Enabled = False
                Cube_l10.Enabled = False
                Radius10.Enabled = True
            End If

        Else

            ' The option off disables all five controls and preserves what was entered.
            RB_cube10.Enabled = False
            RB_cylinder10.Enabled = False
            Cube_w10.Enabled = False
            Cube_l10.Enabled = False
            Radius10.Enabled = False

        End If

    End Sub

    ''' <summary>
    ''' Exact "cm" sets the three labels to "cm", and any other text, including an empty combo, sets
    ''' them to "mm". RES_val10 is not changed here.
    ''' </summary>
    Private Sub RES10_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles RES10.SelectedIndexChanged

        If RES10.Text = "cm" Then
            Res_Empty10.Text = "cm"
            Res_Full10.Text = "cm"
            Res_tank_level10.Text = "cm"
        Else
            Res_Empty10.Text = "mm"
            Res_Full10.Text = "mm"
            Res_tank_level10.Text = "mm"
        End If

    End Sub

    ''' <summary>
    ''' RES_val10 becomes 10 for "cm" and 1 for "mm", with the reminder shown on every validation.
    ''' Other text leaves everything as it was.
    ''' </summary>
    Private Sub Res10_Validating(sender As System.Object, e As System.ComponentModel.CancelEventArgs) Handles RES10.Validating

        If RES10.Text = "cm" Then
            RES_val10 = 10
            Res_Empty10.Text = "cm"
            Res_Full10.Text = "cm"

            MsgBox("The resolution is setup to (cm) ..." & Environment.NewLine & "So Empty & Full value should be write to (cm)", MsgBoxStyle.Exclamation)
        ElseIf RES10.Text = "mm" Then
            RES_val10 = 1
            Res_Empty10.Text = "mm"
            Res_Full10.Text = "mm"

            MsgBox("The resolution is setup to (mm) ..." & Environment.NewLine & "So Empty & Full value should be write to (mm)", MsgBoxStyle.Exclamation)
        End If

    End Sub

    ''' <summary>
    ''' The check is skipped when the text equals old_slave_addr10. Otherwise a parsed number
    ''' outside 1 to 247 is reported and replaced. Text that does not parse is accepted unchanged
    ''' and validation is never cancelled.
    ''' </summary>
    Private Sub SLAVE_ADDR10_Validating(sender As System.Object, e As System.ComponentModel.CancelEventArgs) Handles SLAVE_ADDR10.Validating
        Dim slave_value As Integer = 0
        If (Int32.TryParse(SLAVE_ADDR10.Text, slave_value)) Then
            If (old_slave_addr10 = SLAVE_ADDR10.Text) Then

            Else
                If (slave_value < 1 Or slave_value > 247) Then
                    MsgBox("        The Slave address should be between 1 to 247", MsgBoxStyle.Exclamation)

                    ' Device 10 falls back to "10".
                    SLAVE_ADDR10.Text = 10
                End If
            End If
        Else
            'Its not a number
        End If

    End Sub

End Class
