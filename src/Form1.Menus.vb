' Menu handlers for a form that shows one to ten tank panels. Picking a tank count N shows the
' first N tab controls and hides the rest, sets the address boxes of tanks above N to "0", resizes
' the form, checks only the chosen menu item and stores N in Tank_check.
' ViewChartDataToolStripMenuItem_Click later reads Tank_check to size Form3, so a tank count
' should be chosen before the chart view is opened. The timing items set Time_measur and
' Timer1.Interval together. Other handlers clear all ten grids, charts and counters, or add the
' program to the registry Run key.
Imports System.IO.Ports
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Drawing.Imaging
Imports System.Threading


Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'graph data view

#Region "tank parameters"

    ''' <summary>
    ''' One tank: only TabControl1 stays visible. Each tank handler follows the same pattern, so a
    ''' new or changed count must update all three lists (tabs, address boxes, menu checks) and the
    ''' form size together.
    ''' </summary>
    Private Sub Tank1ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles Tank1ToolStripMenuItem.Click
        TabControl1.Visible = True
        TabControl2.Visible = False
        TabControl3.Visible = False
        TabControl4.Visible = False
        TabControl5.Visible = False
        TabControl6.Visible = False
        TabControl7.Visible = False
        TabControl8.Visible = False
        TabControl9.Visible = False
        TabControl10.Visible = False

        ' Assigning the integer 0 to Text puts the text "0" in the address boxes of tanks 2 to 10,
        ' so hidden tanks do not keep an address entered while they were shown.
        SLAVE_ADDR2.Text = 0
        SLAVE_ADDR3.Text = 0
        SLAVE_ADDR4.Text = 0
        SLAVE_ADDR5.Text = 0
        SLAVE_ADDR6.Text = 0
        SLAVE_ADDR7.Text = 0
        SLAVE_ADDR8.Text = 0
        SLAVE_ADDR9.Text = 0
        SLAVE_ADDR10.Text = 0

        ' For one to five tanks the width grows by 242 per tank while the height stays 538: width
        ' = 254 + 242 × (N − 1), so N = 1 gives 254 and N = 5 gives 1222.
        Me.Size = New System.Drawing.Size(254, 538)

        'Tank 1 tool strip menu items
        Tank1ToolStripMenuItem.Checked = True
        ' The menu items act as a single choice: each handler clears the checks on all nine other
        ' tank items.
        Tank2ToolStripMenuItem.Checked = False
        Tank3ToolStripMenuItem.Checked = False
        Tank4ToolStripMenuItem.Checked = False
        Tank5ToolStripMenuItem.Checked = False
        Tank6ToolStripMenuItem.Checked = False
        Tank7ToolStripMenuItem.Checked = False
        Tank8ToolStripMenuItem.Checked = False
        Tank9ToolStripMenuItem.Checked = False
        Tank10ToolStripMenuItem.Checked = False

        ' This count is what the chart view reads to choose Form3's size; no other value is kept
        ' for the tank selection.
        Tank_check = 1
    End Sub

    ''' <summary>
    ''' Two tanks: the first two tab controls are shown, and boxes 3 to 10 are set to "0".
    ''' </summary>
    Private Sub Tank2ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles Tank2ToolStripMenuItem.Click
        TabControl1.Visible = True
        TabControl2.Visible = True
        TabControl3.Visible = False
        TabControl4.Visible = False
        TabControl5.Visible = False
        TabControl6.Visible = False
        TabControl7.Visible = False
        TabControl8.Visible = False
        TabControl9.Visible = False
        TabControl10.Visible = False

        SLAVE_ADDR3.Text = 0
        SLAVE_ADDR4.Text = 0
        SLAVE_ADDR5.Text = 0
        SLAVE_ADDR6.Text = 0
        SLAVE_ADDR7.Text = 0
        SLAVE_ADDR8.Text = 0
        SLAVE_ADDR9.Text = 0
        SLAVE_ADDR10.Text = 0

        ' 254 + 242 × 1 = 496, enough width for two panels side by side.
        Me.Size = New System.Drawing.Size(496, 538)

        'Tank 2 tool strip menu items
        Tank1ToolStripMenuItem.Checked = False
        Tank2ToolStripMenuItem.Checked = True
        Tank3ToolStripMenuItem.Checked = False
        Tank4ToolStripMenuItem.Checked = False
        Tank5ToolStripMenuItem.Checked = False
        Tank6ToolStripMenuItem.Checked = False
        Tank7ToolStripMenuItem.Checked = False
        Tank8ToolStripMenuItem.Checked = False
        Tank9ToolStripMenuItem.Checked = False
        Tank10ToolStripMenuItem.Checked = False

        Tank_check = 2
    End Sub

    ''' <summary>
    ''' Three tanks: the address boxes from 4 upward are set to "0".
    ''' </summary>
    Private Sub Tank3ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles Tank3ToolStripMenuItem.Click
        TabControl1.Visible = True
        TabControl2.Visible = True
        TabControl3.Visible = True
        TabControl4.Visible = False
        TabControl5.Visible = False
        TabControl6.Visible = False
        TabControl7.Visible = False
        TabControl8.Visible = False
        TabControl9.Visible = False
        TabControl10.Visible = False

        SLAVE_ADDR4.Text = 0
        SLAVE_ADDR5.Text = 0
        SLAVE_ADDR6.Text = 0
        SLAVE_ADDR7.Text = 0
        SLAVE_ADDR8.Text = 0
        SLAVE_ADDR9.Text = 0
        SLAVE_ADDR10.Text = 0

        ' 254 + 242 × 2 = 738.
        Me.Size = New System.Drawing.Size(738, 538)

        'Tank 3 tool strip menu items
        Tank1ToolStripMenuItem.Checked = False
        Tank2ToolStripMenuItem.Checked = False
        Tank3ToolStripMenuItem.Checked = True
        Tank4ToolStripMenuItem.Checked = False
        Tank5ToolStripMenuItem.Checked = False
        Tank6ToolStripMenuItem.Checked = False
        Tank7ToolStripMenuItem.Checked = False
        Tank8ToolStripMenuItem.Checked = False
        Tank9ToolStripMenuItem.Checked = False
        Tank10ToolStripMenuItem.Checked = False

        Tank_check = 3
    End Sub

    ''' <summary>
    ''' Four tanks: the address boxes from 5 upward are set to "0".
    ''' </summary>
    Private Sub Tank4ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles Tank4ToolStripMenuItem.Click
        TabControl1.Visible = True
        TabControl2.Visible = True
        TabControl3.Visible = True
        TabControl4.Visible = True
        TabControl5.Visible = False
        TabControl6.Visible = False
        TabControl7.Visible = False
        TabControl8.Visible = False
        TabControl9.Visible = False
        TabControl10.Visible = False

        SLAVE_ADDR5.Text = 0
        SLAVE_ADDR6.Text = 0
        SLAVE_ADDR7.Text = 0
        SLAVE_ADDR8.Text = 0
        SLAVE_ADDR9.Text = 0
        SLAVE_ADDR10.Text = 0

        ' 254 + 242 × 3 = 980.
        Me.Size = New System.Drawing.Size(980, 538)

        'Tank 4 tool strip menu items
        Tank1ToolStripMenuItem.Checked = False
        Tank2ToolStripMenuItem.Checked = False
        Tank3ToolStripMenuItem.Checked = False
        Tank4ToolStripMenuItem.Checked = True
        Tank5ToolStripMenuItem.Checked = False
        Tank6ToolStripMenuItem.Checked = False
        Tank7ToolStripMenuItem.Checked = False
        Tank8ToolStripMenuItem.Checked = False
        Tank9ToolStripMenuItem.Checked = False
        Tank10ToolStripMenuItem.Checked = False

        Tank_check = 4
    End Sub

    ''' <summary>
    ''' Five tanks fill the full width of 1222; any higher count keeps that width and adds height
    ''' instead.
    ''' </summary>
    Private Sub Tank5ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles Tank5ToolStripMenuItem.Click
        TabControl1.Visible = True
        TabControl2.Visible = True
        TabControl3.Visible = True
        TabControl4.Visible = True
        TabControl5.Visible = True
        TabControl6.Visible = False
        TabControl7.Visible = False
        TabControl8.Visible = False
        TabControl9.Visible = False
        TabControl10.Visible = False

        SLAVE_ADDR6.Text = 0
        SLAVE_ADDR7.Text = 0
        SLAVE_ADDR8.Text = 0
        SLAVE_ADDR9.Text = 0
        SLAVE_ADDR10.Text = 0

        Me.Size = New System.Drawing.Size(1222, 538)

        'Tank 5 tool strip menu items
        Tank1ToolStripMenuItem.Checked = False
        Tank2ToolStripMenuItem.Checked = False
        Tank3ToolStripMenuItem.Checked = False
        Tank4ToolStripMenuItem.Checked = False
        Tank5ToolStripMenuItem.Checked = True
        Tank6ToolStripMenuItem.Checked = False
        Tank7ToolStripMenuItem.Checked = False
        Tank8ToolStripMenuItem.Checked = False
        Tank9ToolStripMenuItem.Checked = False
        Tank10ToolStripMenuItem.Checked = False

        Tank_check = 5
    End Sub

    ''' <summary>
    ''' Six tanks: the height jumps from 538 to 958, and from here on the form size stays at 1222 ×
    ''' 958 for every larger count.
    ''' </summary>
    Private Sub Tank6ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles Tank6ToolStripMenuItem.Click
        TabControl1.Visible = True
        TabControl2.Visible = True
        TabControl3.Visible = True
        TabControl4.Visible = True
        TabControl5.Visible = True
        TabControl6.Visible = True
        TabControl7.Visible = False
        TabControl8.Visible = False
        TabControl9.Visible = False
        TabControl10.Visible = False

        ' Only boxes 7 to 10 are set to "0"; boxes 1 to 6 keep whatever the user typed.
        SLAVE_ADDR7.Text = 0
        SLAVE_ADDR8.Text = 0
        SLAVE_ADDR9.Text = 0
        SLAVE_ADDR10.Text = 0

        Me.Size = New System.Drawing.Size(1222, 958)

        'Tank 6 tool strip menu items
        Tank1ToolStripMenuItem.Checked = False
        Tank2ToolStripMenuItem.Checked = False
        Tank3ToolStripMenuItem.Checked = False
        Tank4ToolStripMenuItem.Checked = False
        Tank5ToolStripMenuItem.Checked = False
        Tank6ToolStripMenuItem.Checked = True
        Tank7ToolStripMenuItem.Checked = False
        Tank8ToolStripMenuItem.Checked = False
        Tank9ToolStripMenuItem.Checked = False
        Tank10ToolStripMenuItem.Checked = False

        Tank_check = 6
    End Sub

    ''' <summary>
    ''' Seven tanks: same form size as six; only the visible tabs, the cleared boxes and the checked
    ''' item change.
    ''' </summary>
    Private Sub Tank7ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles Tank7ToolStripMenuItem.Click
        TabControl1.Visible = True
        TabControl2.Visible = True
        TabControl3.Visible = True
        TabControl4.Visible = True
        TabControl5.Visible = True
        TabControl6.Visible = True
        TabControl7.Visible = True
        TabControl8.Visible = False
        TabControl9.Visible = False
        TabControl10.Visible = False

        SLAVE_ADDR8.Text = 0
        SLAVE_ADDR9.Text = 0
        SLAVE_ADDR10.Text = 0

        Me.Size = New System.Drawing.Size(1222, 958)
        'Tank 7 tool strip menu items
        Tank1ToolStripMenuItem.Checked = False
        Tank2ToolStripMenuItem.Checked = False
        Tank3ToolStripMenuItem.Checked = False
        Tank4ToolStripMenuItem.Checked = False
        Tank5ToolStripMenuItem.Checked = False
        Tank6ToolStripMenuItem.Checked = False
        'Next item
        Tank7ToolStripMenuItem.Checked = True
        Tank8ToolStripMenuItem.Checked = False
        Tank9ToolStripMenuItem.Checked = False
        Tank10ToolStripMenuItem.Checked = False

        Tank_check = 7

    End Sub

    ''' <summary>
    ''' Eight tanks: boxes 9 and 10 are set to "0".
    ''' </summary>
    Private Sub Tank8ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles Tank8ToolStripMenuItem.Click

        TabControl1.Visible = True
        TabControl2.Visible = True
        TabControl3.Visible = True
        TabControl4.Visible = True
        TabControl5.Visible = True
        TabControl6.Visible = True
        TabControl7.Visible = True
        TabControl8.Visible = True
        TabControl9.Visible = False
        TabControl10.Visible = False


        SLAVE_ADDR9.Text = 0
        SLAVE_ADDR10.Text = 0

        Me.Size = New System.Drawing.Size(1222, 958)

        'Tank 8 tool strip menu items
        Tank1ToolStripMenuItem.Checked = False
        Tank2ToolStripMenuItem.Checked = False
        Tank3ToolStripMenuItem.Checked = False
        Tank4ToolStripMenuItem.Checked = False
        Tank5ToolStripMenuItem.Checked = False
        Tank6ToolStripMenuItem.Checked = False
        Tank7ToolStripMenuItem.Checked = False
        'Next item
        Tank8ToolStripMenuItem.Checked = True
        Tank9ToolStripMenuItem.Checked = False
        Tank10ToolStripMenuItem.Checked = False

        Tank_check = 8

    End Sub

    ''' <summary>
    ''' Nine tanks: only box 10 is set to "0".
    ''' </summary>
    Private Sub Tank9ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles Tank9ToolStripMenuItem.Click
        TabControl1.Visible = True
        TabControl2.Visible = True
        TabControl3.Visible = True
        TabControl4.Visible = True
        TabControl5.Visible = True
        TabControl6.Visible = True
        TabControl7.Visible = True
        TabControl8.Visible = True
        TabControl9.Visible = True
        TabControl10.Visible = False


        SLAVE_ADDR10.Text = 0

        Me.Size = New System.Drawing.Size(1222, 958)

        'Tank 9 tool strip menu items
        Tank1ToolStripMenuItem.Checked = False
        Tank2ToolStripMenuItem.Checked = False
        Tank3ToolStripMenuItem.Checked = False
        Tank4ToolStripMenuItem.Checked = False
        Tank5ToolStripMenuItem.Checked = False
        Tank6ToolStripMenuItem.Checked = False
        Tank7ToolStripMenuItem.Checked = False
        'Next item
        Tank8ToolStripMenuItem.Checked = False
        Tank9ToolStripMenuItem.Checked = True
        Tank10ToolStripMenuItem.Checked = False

        Tank_check = 9
    End Sub

    ''' <summary>
    ''' Ten tanks: every tab control is shown and no address box is set to "0", so all ten addresses
    ''' stay as entered.
    ''' </summary>
    Private Sub Tank10ToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles Tank10ToolStripMenuItem.Click
        TabControl1.Visible = True
        TabControl2.Visible = True
        TabControl3.Visible = True
        TabControl4.Visible = True
        TabControl5.Visible = True
        TabControl6.Visible = True
        TabControl7.Visible = True
        TabControl8.Visible = True
        TabControl9.Visible = True
        TabControl10.Visible = True

        Me.Size = New System.Drawing.Size(1222, 958)

        'Tank 10 tool strip menu items
        Tank1ToolStripMenuItem.Checked = False
        Tank2ToolStripMenuItem.Checked = False
        Tank3ToolStripMenuItem.Checked = False
        Tank4ToolStripMenuItem.Checked = False
        Tank5ToolStripMenuItem.Checked = False
        Tank6ToolStripMenuItem.Checked = False
        Tank7ToolStripMenuItem.Checked = False
        'Next item
        Tank8ToolStripMenuItem.Checked = False
        Tank9ToolStripMenuItem.Checked = False
        Tank10ToolStripMenuItem.Checked = True

        Tank_check = 10
    End Sub

#End Region

#Region "Monitoring Time measur."
    ''' <summary>
    ''' Each timing item sets Time_measur from 1 to 5 and Timer1.Interval to 200 × Time_measur
    ''' milliseconds, e.g. item 7 gives Time_measur = 3 and 600 ms.
    ''' </summary>
    Private Sub SecondeToolStripMenuItem5_Click(sender As System.Object, e As System.EventArgs) Handles SecondeToolStripMenuItem5.Click
        ' The handler acts only if the item is checked after the click. If it is not, Time_measur,
        ' the interval and the other items' checks all stay as they were.
        If SecondeToolStripMenuItem5.Checked = True Then
            Time_measur = 1
            Timer1.Interval = 200
            SecondeToolStripMenuItem6.Checked = False
            SecondeToolStripMenuItem7.Checked = False
            SecondeToolStripMenuItem8.Checked = False
            SecondeToolStripMenuItem9.Checked = False
        End If
    End Sub
    ''' <summary>
    ''' Time_measur = 2 pairs with 400 ms; the other four items are unchecked so only one interval
    ''' is shown as active.
    ''' </summary>
    Private Sub SecondeToolStripMenuItem6_Click(sender As System.Object, e As System.EventArgs) Handles SecondeToolStripMenuItem6.Click
        If SecondeToolStripMenuItem6.Checked = True Then
            Time_measur = 2
            Timer1.Interval = 400
            SecondeToolStripMenuItem5.Checked = False
            SecondeToolStripMenuItem7.Checked = False
            SecondeToolStripMenuItem8.Checked = False
            SecondeToolStripMenuItem9.Checked = False
        End If
    End Sub
    ''' <summary>
    ''' Time_measur = 3 pairs with 600 ms.
    ''' </summary>
    Private Sub SecondeToolStripMenuItem7_Click(sender As System.Object, e As System.EventArgs) Handles SecondeToolStripMenuItem7.Click
        If SecondeToolStripMenuItem7.Checked = True Then
            Time_measur = 3
            Timer1.Interval = 600
            SecondeToolStripMenuItem5.Checked = False
            SecondeToolStripMenuItem6.Checked = False
            SecondeToolStripMenuItem8.Checked = False
            SecondeToolStripMenuItem9.Checked = False
        End If
    End Sub
    ''' <summary>
    ''' Time_measur = 4 pairs with 800 ms.
    ''' </summary>
    Private Sub SecondeToolStripMenuItem8_Click(sender As System.Object, e As System.EventArgs) Handles SecondeToolStripMenuItem8.Click
        If SecondeToolStripMenuItem8.Checked = True Then
            Time_measur = 4
            Timer1.Interval = 800
            SecondeToolStripMenuItem5.Checked = False
            SecondeToolStripMenuItem6.Checked = False
            SecondeToolStripMenuItem7.Checked = False
            SecondeToolStripMenuItem9.Checked = False
        End If
    End Sub
    ''' <summary>
    ''' Time_measur = 5 pairs with 1000 ms, the longest interval offered here.
    ''' </summary>
    Private Sub SecondeToolStripMenuItem9_Click(sender As System.Object, e As System.EventArgs) Handles SecondeToolStripMenuItem9.Click
        If SecondeToolStripMenuItem9.Checked = True Then
            Time_measur = 5
            Timer1.Interval = 1000
            SecondeToolStripMenuItem5.Checked = False
            SecondeToolStripMenuItem6.Checked = False
            SecondeToolStripMenuItem7.Checked = False
            SecondeToolStripMenuItem8.Checked = False
        End If
    End Sub
#End Region

#Region "Form3 View  Tank graphs"
    ''' <summary>
    ''' Sizes Form3 from Tank_check, then shows it. One tank gets width 611, half of 1222; every
    ''' larger count uses the full 1222 width.
    ''' </summary>
    Private Sub ViewChartDataToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ViewChartDataToolStripMenuItem.Click

        If Tank_check = 1 Then
            Form3.Size = New System.Drawing.Size(611, 235)

        ElseIf Tank_check = 2 Then
            Form3.Size = New System.Drawing.Size(1222, 235)
        ElseIf Tank_check = 3 Then
            Form3.Size = New System.Drawing.Size(1222, 420)
        ElseIf Tank_check = 4 Then

            Form3.Size = New System.Drawing.Size(1222, 420)
        ElseIf Tank_check = 5 Then

            Form3.Size = New System.Drawing.Size(1222, 602)
        ElseIf Tank_check = 6 Then

            Form3.Size = New System.Drawing.Size(1222, 602)
        ElseIf Tank_check = 7 Then

            Form3.Size = New System.Drawing.Size(1222, 784)
        ElseIf Tank_check = 8 Then

            Form3.Size = New System.Drawing.Size(1222, 784)
        ElseIf Tank_check = 9 Then

            Form3.Size = New System.Drawing.Size(1222, 958)
        ElseIf Tank_check = 10 Then

            ' If Tank_check matches none of 1 to 10, for example before any tank item was clicked,
            ' no branch runs and Form3 keeps its current size.
            Form3.Size = New System.Drawing.Size(1222, 958)
        End If
        ' Form3 is used through its default instance, so the charts cleared by
        ' ReviewAllDataToolStripMenuItem_Click are the ones shown here.
        Form3.Show()

    End Sub
#End Region

#Region "View ALL data "

    ''' <summary>
    ''' Clears all ten grids, all ten charts and all ten counters, whatever the current Tank_check,
    ''' so tanks that are hidden are reset too.
    ''' </summary>
    Private Sub ReviewAllDataToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ReviewAllDataToolStripMenuItem.Click

        'DATA1
        DataGridView1.Rows.Clear()
        ' Only the first series of each chart is cleared; other series on the same chart keep
        ' their points.
        Form3.Chart1.Series(0).Points.Clear()
        ' Counters restart at 1, not 0, so they match the value they take after this reset; the
        ' same holds for all ten.
        Counter = 1
        'DATA2
        DataGridView2.Rows.Clear()
        ' Each block below repeats the same three steps for the next tank number; a tank added or
        ' removed needs its grid, chart and counter changed together.
        Form3.Chart2.Series(0).Points.Clear()
        Counter2 = 1
        'DATA3
        DataGridView3.Rows.Clear()
        Form3.Chart3.Series(0).Points.Clear()
        Counter3 = 1
        'DATA4
        DataGridView4.Rows.Clear()
        Form3.Chart4.Series(0).Points.Clear()
        Counter4 = 1
        'DATA5
        DataGridView5.Rows.Clear()
        Form3.Chart5.Series(0).Points.Clear()
        Counter5 = 1
        'DATA6
        DataGridView6.Rows.Clear()
        Form3.Chart6.Series(0).Points.Clear()
        Counter6 = 1
        'DATA7
        DataGridView7.Rows.Clear()
        Form3.Chart7.Series(0).Points.Clear()
        Counter7 = 1
        'DATA8
        DataGridView8.Rows.Clear()
        Form3.Chart8.Series(0).Points.Clear()
        Counter8 = 1
        'DATA9
        DataGridView9.Rows.Clear()
        Form3.Chart9.Series(0).Points.Clear()
        Counter9 = 1
        'DATA10
        DataGridView10.Rows.Clear()
        Form3.Chart10.Series(0).Points.Clear()
        ' Counter10 is reset last; none of these resets depends on the others, so their order does
        ' not matter.
        Counter10 = 1
    End Sub

#End Region

#Region "Automcatic Run of program"
    ''' <summary>
    ''' Adds a Run entry under HKEY_LOCAL_MACHINE, which needs administrator rights; without them a
    ''' message says that the entry was not added. The value name is the product name, so running
    ''' this again overwrites the same entry instead of adding a second one.
    ''' </summary>
    Private Sub AutomaticRunToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles AutomaticRunToolStripMenuItem.Click
        'https://msdn.microsoft.com/en-us/library/cc375733.aspx
        Try
            ' The key is opened with write access, and the Using block closes it even when
            ' SetValue throws.
            Using runKey = My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Run", True)
                ' Windows starts the program at user logon from this value, using the full path of
                ' the running executable, so moving the executable later leaves the entry pointing
                ' at the old path.
                runKey.SetValue(Application.ProductName, Application.ExecutablePath)
            End Using
        Catch ex As Exception When TypeOf ex Is System.Security.SecurityException OrElse TypeOf ex Is UnauthorizedAccessException
            ' The failure message includes the exception text so the user can see why the write
            ' was refused.
            MsgBox("Program not added to windows system startup: " & ex.Message, vbExclamation)
            ' Leaving here skips the success message that follows the Try block.
            Exit Sub
        End Try

        ' Reached only if the entry was written and its key closed without an exception.
        MsgBox("Program add to windows system startup", vbInformation)
    End Sub
#End Region

End Class
