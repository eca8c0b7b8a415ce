Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeMenusAndFormLayout()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.settingToolStripMenuItem2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.COMSettingToolStripMenuItem, Me.TimeSettingToolStripMenuItem})
        Me.settingToolStripMenuItem2.Name = "settingToolStripMenuItem2"
        Me.settingToolStripMenuItem2.Size = New System.Drawing.Size(56, 20)
        Me.settingToolStripMenuItem2.Text = "Setting"
        '
        'COMSettingToolStripMenuItem
        '
        Me.COMSettingToolStripMenuItem.Image = CType(resources.GetObject("COMSettingToolStripMenuItem.Image"), System.Drawing.Image)
        Me.COMSettingToolStripMenuItem.Name = "COMSettingToolStripMenuItem"
        Me.COMSettingToolStripMenuItem.Size = New System.Drawing.Size(142, 22)
        Me.COMSettingToolStripMenuItem.Text = "COM Setting"
        '
        'TimeSettingToolStripMenuItem
        '
        Me.TimeSettingToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SecondeToolStripMenuItem5, Me.SecondeToolStripMenuItem6, Me.SecondeToolStripMenuItem7, Me.SecondeToolStripMenuItem8, Me.SecondeToolStripMenuItem9})
        Me.TimeSettingToolStripMenuItem.Image = CType(resources.GetObject("TimeSettingToolStripMenuItem.Image"), System.Drawing.Image)
        Me.TimeSettingToolStripMenuItem.Name = "TimeSettingToolStripMenuItem"
        Me.TimeSettingToolStripMenuItem.Size = New System.Drawing.Size(142, 22)
        Me.TimeSettingToolStripMenuItem.Text = "Time Setting"
        '
        'SecondeToolStripMenuItem5
        '
        Me.SecondeToolStripMenuItem5.Checked = True
        Me.SecondeToolStripMenuItem5.CheckOnClick = True
        Me.SecondeToolStripMenuItem5.CheckState = System.Windows.Forms.CheckState.Checked
        Me.SecondeToolStripMenuItem5.Image = My.Resources.Resources.thin_0142_rotate_sync
        Me.SecondeToolStripMenuItem5.Name = "SecondeToolStripMenuItem5"
        Me.SecondeToolStripMenuItem5.Size = New System.Drawing.Size(134, 22)
        Me.SecondeToolStripMenuItem5.Text = "2 Seconde"
        '
        'SecondeToolStripMenuItem6
        '
        Me.SecondeToolStripMenuItem6.CheckOnClick = True
        Me.SecondeToolStripMenuItem6.Image = My.Resources.Resources.thin_0142_rotate_sync
        Me.SecondeToolStripMenuItem6.Name = "SecondeToolStripMenuItem6"
        Me.SecondeToolStripMenuItem6.Size = New System.Drawing.Size(134, 22)
        Me.SecondeToolStripMenuItem6.Text = "4 Seconde"
        '
        'SecondeToolStripMenuItem7
        '
        Me.SecondeToolStripMenuItem7.CheckOnClick = True
        Me.SecondeToolStripMenuItem7.Image = My.Resources.Resources.thin_0142_rotate_sync
        Me.SecondeToolStripMenuItem7.Name = "SecondeToolStripMenuItem7"
        Me.SecondeToolStripMenuItem7.Size = New System.Drawing.Size(134, 22)
        Me.SecondeToolStripMenuItem7.Text = "6 Seconde"
        '
        'SecondeToolStripMenuItem8
        '
        Me.SecondeToolStripMenuItem8.CheckOnClick = True
        Me.SecondeToolStripMenuItem8.Image = My.Resources.Resources.thin_0142_rotate_sync
        Me.SecondeToolStripMenuItem8.Name = "SecondeToolStripMenuItem8"
        Me.SecondeToolStripMenuItem8.Size = New System.Drawing.Size(134, 22)
        Me.SecondeToolStripMenuItem8.Text = "8 Seconde"
        '
        'SecondeToolStripMenuItem9
        '
        Me.SecondeToolStripMenuItem9.CheckOnClick = True
        Me.SecondeToolStripMenuItem9.Image = My.Resources.Resources.thin_0142_rotate_sync
        Me.SecondeToolStripMenuItem9.Name = "SecondeToolStripMenuItem9"
        Me.SecondeToolStripMenuItem9.Size = New System.Drawing.Size(134, 22)
        Me.SecondeToolStripMenuItem9.Text = "10 Seconde"
        '
        'RunToolStripMenuItem
        '
        Me.RunToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RunToolStripMenuItem1, Me.StopToolStripMenuItem})
        Me.RunToolStripMenuItem.Name = "RunToolStripMenuItem"
        Me.RunToolStripMenuItem.Size = New System.Drawing.Size(40, 20)
        Me.RunToolStripMenuItem.Text = "Run"
        '
        'RunToolStripMenuItem1
        '
        Me.RunToolStripMenuItem1.Image = CType(resources.GetObject("RunToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.RunToolStripMenuItem1.Name = "RunToolStripMenuItem1"
        Me.RunToolStripMenuItem1.Size = New System.Drawing.Size(145, 22)
        Me.RunToolStripMenuItem1.Text = "Modbus Run"
        '
        'StopToolStripMenuItem
        '
        Me.StopToolStripMenuItem.Image = CType(resources.GetObject("StopToolStripMenuItem.Image"), System.Drawing.Image)
        Me.StopToolStripMenuItem.Name = "StopToolStripMenuItem"
        Me.StopToolStripMenuItem.Size = New System.Drawing.Size(145, 22)
        Me.StopToolStripMenuItem.Text = "Modbus Stop"
        '
        'StatusToolStripMenuItem2
        '
        Me.StatusToolStripMenuItem2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ViewChartDataToolStripMenuItem, Me.ReviewAllDataToolStripMenuItem})
        Me.StatusToolStripMenuItem2.Name = "StatusToolStripMenuItem2"
        Me.StatusToolStripMenuItem2.Size = New System.Drawing.Size(51, 20)
        Me.StatusToolStripMenuItem2.Text = "Status"
        '
        'ViewChartDataToolStripMenuItem
        '
        Me.ViewChartDataToolStripMenuItem.Image = CType(resources.GetObject("ViewChartDataToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ViewChartDataToolStripMenuItem.Name = "ViewChartDataToolStripMenuItem"
        Me.ViewChartDataToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.ViewChartDataToolStripMenuItem.Text = "View Spline Data"
        '
        'ReviewAllDataToolStripMenuItem
        '
        Me.ReviewAllDataToolStripMenuItem.Image = My.Resources.Resources.thin_0674_cut_scissors
        Me.ReviewAllDataToolStripMenuItem.Name = "ReviewAllDataToolStripMenuItem"
        Me.ReviewAllDataToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.ReviewAllDataToolStripMenuItem.Text = "Review All Data"
        '
        'WindowsStripMenuItem2
        '
        Me.WindowsStripMenuItem2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AutomaticRunToolStripMenuItem})
        Me.WindowsStripMenuItem2.Name = "WindowsStripMenuItem2"
        Me.WindowsStripMenuItem2.Size = New System.Drawing.Size(63, 20)
        Me.WindowsStripMenuItem2.Text = "Window"
        '
        'AutomaticRunToolStripMenuItem
        '
        Me.AutomaticRunToolStripMenuItem.Image = CType(resources.GetObject("AutomaticRunToolStripMenuItem.Image"), System.Drawing.Image)
        Me.AutomaticRunToolStripMenuItem.Name = "AutomaticRunToolStripMenuItem"
        Me.AutomaticRunToolStripMenuItem.Size = New System.Drawing.Size(117, 22)
        Me.AutomaticRunToolStripMenuItem.Text = "Self Run"
        '
        'AbautToolStripMenuItem
        '
        Me.AbautToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1})
        Me.AbautToolStripMenuItem.Name = "AbautToolStripMenuItem"
        Me.AbautToolStripMenuItem.Size = New System.Drawing.Size(52, 20)
        Me.AbautToolStripMenuItem.Text = "About"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Image = CType(resources.GetObject("ToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(277, 22)
        Me.ToolStripMenuItem1.Text = "Monitoring Software Power by TORMETO co"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(1216, 929)
        Me.Controls.Add(Me.TabControl10)
        Me.Controls.Add(Me.TabControl9)
        Me.Controls.Add(Me.TabControl8)
        Me.Controls.Add(Me.TabControl7)
        Me.Controls.Add(Me.TabControl6)
        Me.Controls.Add(Me.TabControl5)
        Me.Controls.Add(Me.TabControl4)
        Me.Controls.Add(Me.TabControl3)
        Me.Controls.Add(Me.TabControl2)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.ShapeContainer3)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.Text = "TORMETO - Tank level monitoring software V.2.9.3"
        Me.GB_tank.ResumeLayout(False)
        Me.GB_tank.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage11.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl2.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.GB_tank2.ResumeLayout(False)
        Me.GB_tank2.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage21.ResumeLayout(False)
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl3.ResumeLayout(False)
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.GB_tank3.ResumeLayout(False)
        Me.GB_tank3.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage22.ResumeLayout(False)
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl4.ResumeLayout(False)
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.TabPage8.ResumeLayout(False)
        Me.GB_tank4.ResumeLayout(False)
        Me.GB_tank4.PerformLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage23.ResumeLayout(False)
        CType(Me.DataGridView4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl5.ResumeLayout(False)
        Me.TabPage9.ResumeLayout(False)
        Me.TabPage9.PerformLayout()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        Me.TabPage10.ResumeLayout(False)
        Me.GB_tank5.ResumeLayout(False)
        Me.GB_tank5.PerformLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage24.ResumeLayout(False)
        CType(Me.DataGridView5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl6.ResumeLayout(False)
        Me.GB_tank6.ResumeLayout(False)
        Me.GB_tank6.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.TabPage12.ResumeLayout(False)
        Me.GB_tank6_6.ResumeLayout(False)
        Me.GB_tank6_6.PerformLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage25.ResumeLayout(False)
        CType(Me.DataGridView6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl7.ResumeLayout(False)
        Me.TabPage13.ResumeLayout(False)
        Me.TabPage13.PerformLayout()
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox18.PerformLayout()
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox19.PerformLayout()
        Me.TabPage14.ResumeLayout(False)
        Me.GB_tank7.ResumeLayout(False)
        Me.GB_tank7.PerformLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage26.ResumeLayout(False)
        CType(Me.DataGridView7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl8.ResumeLayout(False)
        Me.TabPage15.ResumeLayout(False)
        Me.TabPage15.PerformLayout()
        Me.GroupBox21.ResumeLayout(False)
        Me.GroupBox21.PerformLayout()
        Me.GroupBox22.ResumeLayout(False)
        Me.GroupBox22.PerformLayout()
        Me.TabPage16.ResumeLayout(False)
        Me.GB_tank8.ResumeLayout(False)
        Me.GB_tank8.PerformLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage27.ResumeLayout(False)
        CType(Me.DataGridView8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl9.ResumeLayout(False)
        Me.TabPage17.ResumeLayout(False)
        Me.TabPage17.PerformLayout()
        Me.GroupBox24.ResumeLayout(False)
        Me.GroupBox24.PerformLayout()
        Me.GroupBox25.ResumeLayout(False)
        Me.GroupBox25.PerformLayout()
        Me.TabPage18.ResumeLayout(False)
        Me.GB_tank9.ResumeLayout(False)
        Me.GB_tank9.PerformLayout()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage28.ResumeLayout(False)
        CType(Me.DataGridView9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl10.ResumeLayout(False)
        Me.TabPage19.ResumeLayout(False)
        Me.TabPage19.PerformLayout()
        Me.GroupBox27.ResumeLayout(False)
        Me.GroupBox27.PerformLayout()
        Me.GroupBox28.ResumeLayout(False)
        Me.GroupBox28.PerformLayout()
        Me.TabPage20.ResumeLayout(False)
        Me.GB_tank10.ResumeLayout(False)
        Me.GB_tank10.PerformLayout()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage29.ResumeLayout(False)
        CType(Me.DataGridView10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
