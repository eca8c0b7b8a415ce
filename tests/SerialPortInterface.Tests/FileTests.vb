''' <summary>
''' Drives the main form through its File, Help and self-run menu items inside a running copy of the
''' program and checks what the user would see. Control access goes through Invoke, and dialogs go
''' through Answer, whose returned text holds the message shown. Saved settings must load back into
''' their panels, a file in another form must be refused with the defaults kept, Close must end the
''' program with the port closed, About must show the title, and self-run must write or refuse the
''' Run key.
''' </summary>
Public Class FileTests

    ''' <summary>
    ''' Each test names its file with a new Guid, so runs that share the temp folder never read one
    ''' another's files.
    ''' </summary>
    Private Shared ReadOnly Folder As String = IO.Path.GetTempPath()

    <Fact>
    Public Sub SavedSettingsOpenAgainIntoTheirPanels()
        Dim path = IO.Path.Combine(Folder, "settings-" & Guid.NewGuid().ToString("N") & ".txt")
        Using program As New RunningProgram()
            Dim f = program.Main
            program.Invoke(Sub()
                               f.Tank_name2.Text = "Water"
                               f.SLAVE_ADDR2.Text = "12"
                               f.RES2.SelectedIndex = 1
                               f.EMPTY2.Text = "3000"
                               f.ChB_volume10.Checked = True
                               f.RB_cylinder10.Checked = True
                               f.Radius10.Text = "75"
                           End Sub)
            program.Answer(Sub() f.SaveFileToolStripMenuItem.PerformClick(), path)
            ' The saved file must have exactly 10 lines for these settings.
            Assert.Equal(10, IO.File.ReadAllLines(path).Length)

            ' Every control is set to a value other than the saved one, so the checks after Open
            ' can only pass if Open restored each of them.
            program.Invoke(Sub()
                               f.Tank_name2.Text = "Oil"
                               f.SLAVE_ADDR2.Text = "2"
                               f.RES2.SelectedIndex = 0
                               f.EMPTY2.Text = "1200"
                               f.ChB_volume10.Checked = False
                               f.RB_cube10.Checked = True
                               f.Radius10.Text = "50"
                           End Sub)
            program.Answer(Sub() f.OpenToolStripMenuItem.PerformClick(), path)

            ' RES2 index 1 reads "mm", and both the group box title and the Res_Empty2 label are
            ' expected to follow the loaded name and unit, not only the edited boxes.
            Assert.Equal("Water Water 12 mm mm 3000", program.Invoke(Function() f.Tank_name2.Text & " " & f.GB_tank2.Text & " " & f.SLAVE_ADDR2.Text & " " & f.RES2.Text & " " & f.Res_Empty2.Text & " " & f.EMPTY2.Text))
            ' Restoring the cylinder option must clear RB_cube10 and enable Radius10 again.
            Assert.True(program.Invoke(Function() f.ChB_volume10.Checked AndAlso f.RB_cylinder10.Checked AndAlso Not f.RB_cube10.Checked AndAlso f.Radius10.Enabled))
            Assert.Equal("75", program.Invoke(Function() f.Radius10.Text))
            ' Field reads form fields by name: RES_val2 must equal the loaded index 1 and
            ' old_slave_addr2 the loaded address 12, so Open also updates the state kept behind
            ' the controls.
            Assert.Equal(CByte(1), program.Field("RES_val2"))
            Assert.Equal(CByte(12), program.Field("old_slave_addr2"))
        End Using
        ' The file is deleted only after the program has ended, so nothing holds it open.
        IO.File.Delete(path)
    End Sub

    <Fact>
    Public Sub AFileThatIsNotASettingsFileChangesNothing()
        Dim path = IO.Path.Combine(Folder, "notes-" & Guid.NewGuid().ToString("N") & ".txt")
        ' One tab-separated tank line is written; after the refusal the first panel must still
        ' show its defaults "Tank 1", "1" and "cm", so the "inch" in the file must not reach RES.
        IO.File.WriteAllText(path, "Tank 1" & vbTab & "1" & vbTab & "inch" & vbLf)
        Using program As New RunningProgram()
            Dim f = program.Main
            Dim box = program.Answer(Sub() f.OpenToolStripMenuItem.PerformClick(), path)
            Assert.Contains("not a settings file", box)
            Assert.Equal("Tank 1 1 cm", program.Invoke(Function() f.Tank_name.Text & " " & f.SLAVE_ADDR.Text & " " & f.RES.Text))
        End Using
        IO.File.Delete(path)
    End Sub

    <Fact>
    Public Sub CloseClosesThePortAndEndsTheProgram()
        Using line As New SensorLine()
            Using program As New RunningProgram()
                Dim f = program.Main
                ' The port object is fetched on the form's thread and kept, so it can still be
                ' checked after the form is gone.
                Dim port = program.Invoke(Function() f.SerialPort1)
                program.Invoke(Sub() port.PortName = line.ProgramPort)
                program.Invoke(Sub() f.RunToolStripMenuItem1.PerformClick())
                ' The port must be open before Close, so that the later IsOpen check shows Close
                ' closed it.
                Assert.True(port.IsOpen)
                program.Answer(Sub() f.CloseToolStripMenuItem.PerformClick())
                Assert.True(program.Ended())
                Assert.False(port.IsOpen)
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub AboutShowsTheWindowsTitle()
        Using program As New RunningProgram()
            Dim title = program.Invoke(Function() program.Main.Text)
            ' Only containment is checked, so the About box may add text around the title.
            Assert.Contains(title, program.Answer(Sub() program.Main.ToolStripMenuItem1.PerformClick()))
        End Using
    End Sub

    <Fact>
    Public Sub SelfRunWritesTheProgramsPathUnderRun()
        ' As the start does: the Run key that every Windows host has.
        Microsoft.Win32.Registry.LocalMachine.CreateSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Run").Dispose()
        Using program As New RunningProgram()
            Dim box = program.Answer(Sub() program.Main.AutomaticRunToolStripMenuItem.PerformClick())
            Assert.Contains("Program add to windows system startup", box)
            Using run = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Run")
                ' The value name is the assembly's product name, and its data must be the running
                ' executable's path.
                Dim product = CType(Attribute.GetCustomAttribute(GetType(Form1).Assembly, GetType(Reflection.AssemblyProductAttribute)), Reflection.AssemblyProductAttribute).Product
                Assert.Equal(Application.ExecutablePath, run.GetValue(product))
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub SelfRunWithoutTheRightToWriteTheRunKeySaysItWasNotAdded()
        Microsoft.Win32.Registry.LocalMachine.CreateSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Run").Dispose()
        ' Mono keeps the key's values in values.xml. A folder in its place can't be written, not
        ' even by root, as the key can't be by a user without administrator rights.
        Dim values = IO.Path.Combine(IO.Path.GetDirectoryName(Runtime.InteropServices.RuntimeEnvironment.SystemConfigurationFile), "..", "registry", "LocalMachine", "software", "microsoft", "windows", "currentversion", "run", "values.xml")
        IO.File.Delete(values)
        ' With a folder in place of values.xml, writing the key fails, which is the case under
        ' test.
        IO.Directory.CreateDirectory(values)
        Try
            Using program As New RunningProgram()
                Dim box = program.Answer(Sub() program.Main.AutomaticRunToolStripMenuItem.PerformClick())
                Assert.Contains("Program not added to windows system startup", box)
            End Using
        Finally
            ' The folder is removed even when an assertion fails, so the Run key can be written
            ' again.
            IO.Directory.Delete(values)
        End Try
    End Sub

End Class
