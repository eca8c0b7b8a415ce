<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form3
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim ChartArea1 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend1 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series1 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim ChartArea10 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend10 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series10 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim ChartArea2 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend2 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series2 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim ChartArea3 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend3 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series3 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim ChartArea4 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend4 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series4 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim ChartArea5 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend5 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series5 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim ChartArea6 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend6 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series6 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim ChartArea7 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend7 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series7 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim ChartArea8 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend8 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series8 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim ChartArea9 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend9 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series9 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Me.Chart1 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Chart2 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Chart3 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Chart4 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Chart5 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Chart6 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Chart7 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Chart8 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Chart9 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Chart10 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chart2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chart3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chart4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chart5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chart6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chart7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chart8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chart9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chart10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Chart1
        '
        ChartArea1.AxisX.IsLabelAutoFit = False
        ChartArea1.AxisX.LabelAutoFitMaxFontSize = 5
        ChartArea1.AxisX.LabelAutoFitMinFontSize = 5
        ChartArea1.AxisX.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.NotSet
        ChartArea1.AxisY.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.NotSet
        ChartArea1.CursorX.IsUserEnabled = True
        ChartArea1.CursorY.IsUserEnabled = True
        ChartArea1.Name = "ChartArea1"
        Me.Chart1.ChartAreas.Add(ChartArea1)
        Me.Chart1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Legend1.AutoFitMinFontSize = 8640
        Legend1.Name = "Legend1"
        Me.Chart1.Legends.Add(Legend1)
        Me.Chart1.Location = New System.Drawing.Point(12, 12)
        Me.Chart1.Name = "Chart1"
        Series1.BorderWidth = 2
        Series1.ChartArea = "ChartArea1"
        Series1.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series1.Legend = "Legend1"
        Series1.Name = "Series1"
        Me.Chart1.Series.Add(Series1)
        Me.Chart1.Size = New System.Drawing.Size(585, 176)
        Me.Chart1.TabIndex = 1
        Me.Chart1.Text = "Chart1"
        '
        'Chart2
        '
        ChartArea10.AxisX.IsLabelAutoFit = False
        ChartArea10.AxisX.LabelAutoFitMaxFontSize = 5
        ChartArea10.AxisX.LabelAutoFitMinFontSize = 5
        ChartArea10.AxisX.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.NotSet
        ChartArea10.AxisY.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.NotSet
        ChartArea10.CursorX.IsUserEnabled = True
        ChartArea10.CursorY.IsUserEnabled = True
        ChartArea10.Name = "ChartArea1"
        Me.Chart2.ChartAreas.Add(ChartArea10)
        Me.Chart2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Legend10.AutoFitMinFontSize = 8640
        Legend10.Name = "Legend1"
        Me.Chart2.Legends.Add(Legend10)
        Me.Chart2.Location = New System.Drawing.Point(609, 12)
        Me.Chart2.Name = "Chart2"
        Series10.BorderWidth = 2
        Series10.ChartArea = "ChartArea1"
        Series10.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series10.Legend = "Legend1"
        Series10.Name = "Series1"
        Me.Chart2.Series.Add(Series10)
        Me.Chart2.Size = New System.Drawing.Size(585, 176)
        Me.Chart2.TabIndex = 2
        Me.Chart2.Text = "Chart2"
        '
        'Chart3
        '
        ChartArea2.AxisX.IsLabelAutoFit = False
        ChartArea2.AxisX.LabelAutoFitMaxFontSize = 5
        ChartArea2.AxisX.LabelAutoFitMinFontSize = 5
        ChartArea2.AxisX.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.NotSet
        ChartArea2.AxisY.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.NotSet
        ChartArea2.CursorX.IsUserEnabled = True
        ChartArea2.CursorY.IsUserEnabled = True
        ChartArea2.Name = "ChartArea1"
        Me.Chart3.ChartAreas.Add(ChartArea2)
        Me.Chart3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Legend2.AutoFitMinFontSize = 8640
        Legend2.Name = "Legend1"
        Me.Chart3.Legends.Add(Legend2)
        Me.Chart3.Location = New System.Drawing.Point(12, 194)
        Me.Chart3.Name = "Chart3"
        Series2.BorderWidth = 2
        Series2.ChartArea = "ChartArea1"
        Series2.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series2.Legend = "Legend1"
        Series2.Name = "Series1"
        Me.Chart3.Series.Add(Series2)
        Me.Chart3.Size = New System.Drawing.Size(585, 176)
        Me.Chart3.TabIndex = 3
        Me.Chart3.Text = "Chart3"
        '
        'Chart4
        '
        ChartArea3.AxisX.IsLabelAutoFit = False
        ChartArea3.AxisX.LabelAutoFitMaxFontSize = 5
        ChartArea3.AxisX.LabelAutoFitMinFontSize = 5
        ChartArea3.AxisX.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.NotSet
        ChartArea3.AxisY.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.NotSet
        ChartArea3.CursorX.IsUserEnabled = True
        ChartArea3.CursorY.IsUserEnabled = True
        ChartArea3.Name = "ChartArea1"
        Me.Chart4.ChartAreas.Add(ChartArea3)
        Me.Chart4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Legend3.AutoFitMinFontSize = 8640
        Legend3.Name = "Legend1"
        Me.Chart4.Legends.Add(Legend3)
        Me.Chart4.Location = New System.Drawing.Point(609, 194)
        Me.Chart4.Name = "Chart4"
        Series3.BorderWidth = 2
        Series3.ChartArea = "ChartArea1"
        Series3.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series3.Legend = "Legend1"
        Series3.Name = "Series1"
        Me.Chart4.Series.Add(Series3)
        Me.Chart4.Size = New System.Drawing.Size(585, 176)
        Me.Chart4.TabIndex = 4
        Me.Chart4.Text = "Chart4"
        '
        'Chart5
        '
        ChartArea4.AxisX.IsLabelAutoFit = False
        ChartArea4.AxisX.LabelAutoFitMaxFontSize = 5
        ChartArea4.AxisX.LabelAutoFitMinFontSize = 5
        ChartArea4.AxisX.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.NotSet
        ChartArea4.AxisY.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.NotSet
        ChartArea4.CursorX.IsUserEnabled = True
        ChartArea4.CursorY.IsUserEnabled = True
        ChartArea4.Name = "ChartArea1"
        Me.Chart5.ChartAreas.Add(ChartArea4)
        Me.Chart5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Legend4.AutoFitMinFontSize = 8640
        Legend4.Name = "Legend1"
        Me.Chart5.Legends.Add(Legend4)
        Me.Chart5.Location = New System.Drawing.Point(12, 376)
        Me.Chart5.Name = "Chart5"
        Series4.BorderWidth = 2
        Series4.ChartArea = "ChartArea1"
        Series4.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series4.Legend = "Legend1"
        Series4.Name = "Series1"
        Me.Chart5.Series.Add(Series4)
        Me.Chart5.Size = New System.Drawing.Size(585, 176)
        Me.Chart5.TabIndex = 5
        Me.Chart5.Text = "Chart5"
        '
        'Chart6
        '
        ChartArea5.AxisX.IsLabelAutoFit = False
        ChartArea5.AxisX.LabelAutoFitMaxFontSize = 5
        ChartArea5.AxisX.LabelAutoFitMinFontSize = 5
        ChartArea5.AxisX.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.NotSet
        ChartArea5.AxisY.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.NotSet
        ChartArea5.CursorX.IsUserEnabled = True
        ChartArea5.CursorY.IsUserEnabled = True
        ChartArea5.Name = "ChartArea1"
        Me.Chart6.ChartAreas.Add(ChartArea5)
        Me.Chart6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Legend5.AutoFitMinFontSize = 8640
        Legend5.Name = "Legend1"
        Me.Chart6.Legends.Add(Legend5)
        Me.Chart6.Location = New System.Drawing.Point(609, 376)
        Me.Chart6.Name = "Chart6"
        Series5.BorderWidth = 2
        Series5.ChartArea = "ChartArea1"
        Series5.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series5.Legend = "Legend1"
        Series5.Name = "Series1"
        Me.Chart6.Series.Add(Series5)
        Me.Chart6.Size = New System.Drawing.Size(585, 176)
        Me.Chart6.TabIndex = 6
        Me.Chart6.Text = "Chart6"
        '
        'Chart7
        '
        ChartArea6.AxisX.IsLabelAutoFit = False
        ChartArea6.AxisX.LabelAutoFitMaxFontSize = 5
        ChartArea6.AxisX.LabelAutoFitMinFontSize = 5
        ChartArea6.AxisX.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.NotSet
        ChartArea6.AxisY.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.NotSet
        ChartArea6.CursorX.IsUserEnabled = True
        ChartArea6.CursorY.IsUserEnabled = True
        ChartArea6.Name = "ChartArea1"
        Me.Chart7.ChartAreas.Add(ChartArea6)
        Me.Chart7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Legend6.AutoFitMinFontSize = 8640
        Legend6.Name = "Legend1"
        Me.Chart7.Legends.Add(Legend6)
        Me.Chart7.Location = New System.Drawing.Point(12, 558)
        Me.Chart7.Name = "Chart7"
        Series6.BorderWidth = 2
        Series6.ChartArea = "ChartArea1"
        Series6.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series6.Legend = "Legend1"
        Series6.Name = "Series1"
        Me.Chart7.Series.Add(Series6)
        Me.Chart7.Size = New System.Drawing.Size(585, 176)
        Me.Chart7.TabIndex = 7
        Me.Chart7.Text = "Chart7"
        '
        'Chart8
        '
        ChartArea7.AxisX.IsLabelAutoFit = False
        ChartArea7.AxisX.LabelAutoFitMaxFontSize = 5
        ChartArea7.AxisX.LabelAutoFitMinFontSize = 5
        ChartArea7.AxisX.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.NotSet
        ChartArea7.AxisY.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.NotSet
        ChartArea7.CursorX.IsUserEnabled = True
        ChartArea7.CursorY.IsUserEnabled = True
        ChartArea7.Name = "ChartArea1"
        Me.Chart8.ChartAreas.Add(ChartArea7)
        Me.Chart8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Legend7.AutoFitMinFontSize = 8640
        Legend7.Name = "Legend1"
        Me.Chart8.Legends.Add(Legend7)
        Me.Chart8.Location = New System.Drawing.Point(609, 558)
        Me.Chart8.Name = "Chart8"
        Series7.BorderWidth = 2
        Series7.ChartArea = "ChartArea1"
        Series7.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series7.Legend = "Legend1"
        Series7.Name = "Series1"
        Me.Chart8.Series.Add(Series7)
        Me.Chart8.Size = New System.Drawing.Size(585, 176)
        Me.Chart8.TabIndex = 8
        Me.Chart8.Text = "Chart8"
        '
        'Chart9
        '
        ChartArea8.AxisX.IsLabelAutoFit = False
        ChartArea8.AxisX.LabelAutoFitMaxFontSize = 5
        ChartArea8.AxisX.LabelAutoFitMinFontSize = 5
        ChartArea8.AxisX.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.NotSet
        ChartArea8.AxisY.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.NotSet
        ChartArea8.CursorX.IsUserEnabled = True
        ChartArea8.CursorY.IsUserEnabled = True
        ChartArea8.Name = "ChartArea1"
        Me.Chart9.ChartAreas.Add(ChartArea8)
        Me.Chart9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Legend8.AutoFitMinFontSize = 8640
        Legend8.Name = "Legend1"
        Me.Chart9.Legends.Add(Legend8)
        Me.Chart9.Location = New System.Drawing.Point(12, 740)
        Me.Chart9.Name = "Chart9"
        Series8.BorderWidth = 2
        Series8.ChartArea = "ChartArea1"
        Series8.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series8.Legend = "Legend1"
        Series8.Name = "Series1"
        Me.Chart9.Series.Add(Series8)
        Me.Chart9.Size = New System.Drawing.Size(585, 176)
        Me.Chart9.TabIndex = 9
        Me.Chart9.Text = "Chart9"
        '
        'Chart10
        '
        ChartArea9.AxisX.IsLabelAutoFit = False
        ChartArea9.AxisX.LabelAutoFitMaxFontSize = 5
        ChartArea9.AxisX.LabelAutoFitMinFontSize = 5
        ChartArea9.AxisX.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.NotSet
        ChartArea9.AxisY.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.NotSet
        ChartArea9.CursorX.IsUserEnabled = True
        ChartArea9.CursorY.IsUserEnabled = True
        ChartArea9.Name = "ChartArea1"
        Me.Chart10.ChartAreas.Add(ChartArea9)
        Me.Chart10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Legend9.AutoFitMinFontSize = 8640
        Legend9.Name = "Legend1"
        Me.Chart10.Legends.Add(Legend9)
        Me.Chart10.Location = New System.Drawing.Point(609, 740)
        Me.Chart10.Name = "Chart10"
        Series9.BorderWidth = 2
        Series9.ChartArea = "ChartArea1"
        Series9.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series9.Legend = "Legend1"
        Series9.Name = "Series1"
        Me.Chart10.Series.Add(Series9)
        Me.Chart10.Size = New System.Drawing.Size(585, 176)
        Me.Chart10.TabIndex = 10
        Me.Chart10.Text = "Chart10"
        '
        'Form3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1206, 564)
        Me.Controls.Add(Me.Chart10)
        Me.Controls.Add(Me.Chart9)
        Me.Controls.Add(Me.Chart8)
        Me.Controls.Add(Me.Chart7)
        Me.Controls.Add(Me.Chart6)
        Me.Controls.Add(Me.Chart5)
        Me.Controls.Add(Me.Chart4)
        Me.Controls.Add(Me.Chart3)
        Me.Controls.Add(Me.Chart2)
        Me.Controls.Add(Me.Chart1)
        Me.Name = "Form3"
        Me.ShowIcon = False
        Me.Text = "Spline Window"
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chart2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chart3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chart4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chart5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chart6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chart7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chart8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chart9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chart10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Chart1 As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents Chart2 As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents Chart3 As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents Chart4 As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents Chart5 As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents Chart6 As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents Chart7 As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents Chart8 As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents Chart9 As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents Chart10 As System.Windows.Forms.DataVisualization.Charting.Chart
End Class
