''' <summary>
''' Checks that the main window opens showing all ten tank panels, with its images and icon loaded.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub MainWindowOpensWithItsTenTankPanels()
        Using program As New RunningProgram()
            ' Only visible panels placed directly on the window are counted.
            Dim panels = program.Invoke(Function() New Control() {program.Main.TabControl1, program.Main.TabControl2, program.Main.TabControl3, program.Main.TabControl4, program.Main.TabControl5, program.Main.TabControl6, program.Main.TabControl7, program.Main.TabControl8, program.Main.TabControl9, program.Main.TabControl10}.Count(Function(c) c.Visible AndAlso c.Parent Is program.Main))
            Assert.Equal(10, panels)
            Assert.NotNull(program.Invoke(Function() program.Main.PictureBox10.Image))
            Assert.NotNull(program.Invoke(Function() program.Main.ReviewAllDataToolStripMenuItem.Image))
            Assert.NotNull(program.Invoke(Function() program.Main.Icon))
        End Using
    End Sub

End Class
