' On load, labels the first series of each of ten charts with the matching tank name typed on
' Form1. A grid cell-formatting handler shows a date column as time only, for certain rows.
Imports System.Windows.Forms.DataVisualization.Charting

Public Class Form3
    ''' <summary>
    ''' Names are copied once when the form loads, so later edits on Form1 do not relabel the
    ''' charts.
    ''' </summary>
    Private Sub Form3_Load(sender As Object, e As EventArgs) Handles Me.Load
        Chart1.Series.Item(0).Name = Form1.Tank_name.Text
        Chart2.Series.Item(0).Name = Form1.Tank_name2.Text
        Chart3.Series.Item(0).Name = Form1.Tank_name3.Text
        Chart4.Series.Item(0).Name = Form1.Tank_name4.Text
        Chart5.Series.Item(0).Name = Form1.Tank_name5.Text
        Chart6.Series.Item(0).Name = Form1.Tank_name6.Text
        Chart7.Series.Item(0).Name = Form1.Tank_name7.Text
        Chart8.Series.Item(0).Name = Form1.Tank_name8.Text
        Chart9.Series.Item(0).Name = Form1.Tank_name9.Text
        Chart10.Series.Item(0).Name = Form1.Tank_name10.Text

    End Sub
    Private Sub CellFormatting_EventHandler(ByVal sender As Object, _
            ByVal e As DataGridViewCellFormattingEventArgs)
        ' Only column 2 changes, and only in rows whose column 5 holds "Jordan". CDate converts
        ' the value and ToShortTimeString drops the date part, so a stored date-time displays as
        ' its time alone.
        If e.ColumnIndex = 2 AndAlso _
                DirectCast(sender, DataGridView).Item(5, e.RowIndex).Value.ToString = "Jordan" Then
            e.Value = (CDate(e.Value)).ToShortTimeString
        End If
    End Sub
End Class
