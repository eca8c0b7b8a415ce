''' <summary>
''' Test helper: a pseudo-terminal pair made by socat, the program's end at ProgramPort; with a
''' sensor file, the sensor stand-in from stubs/ answers on the other end, else the test holds
''' that end itself (Device). The test process runs with stubs/ptyserial preloaded, so that
''' SerialPort opens a pseudo-terminal.
''' </summary>
Friend NotInheritable Class SensorLine
    Implements IDisposable

    Private ReadOnly folder As String = IO.Path.Combine(IO.Path.GetTempPath(), "sensors-" & Guid.NewGuid().ToString("N"))
    Private ReadOnly processes As New List(Of Process)
    Public ReadOnly ProgramPort As String
    Public ReadOnly SensorFile As String
    Public ReadOnly Device As IO.Ports.SerialPort

    Public Sub New(Optional sensors As String = Nothing)
        IO.Directory.CreateDirectory(folder)
        ProgramPort = IO.Path.Combine(folder, "program")
        Dim deviceEnd = IO.Path.Combine(folder, "device")
        processes.Add(Process.Start(New ProcessStartInfo("socat", $"pty,raw,echo=0,link={ProgramPort} pty,raw,echo=0,link={deviceEnd}") With {.UseShellExecute = False}))
        Dim until = Date.Now.AddSeconds(10)
        Do Until IO.File.Exists(ProgramPort) AndAlso IO.File.Exists(deviceEnd)
            If Date.Now > until Then Throw New TimeoutException("socat made no pair")
            Thread.Sleep(50)
        Loop
        If sensors Is Nothing Then
            Device = New IO.Ports.SerialPort(deviceEnd) With {.ReadTimeout = 2000}
            Device.Open()
        Else
            SensorFile = IO.Path.Combine(folder, "sensors.txt")
            IO.File.WriteAllText(SensorFile, sensors)
            Dim stub = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "SensorStub.exe")
            processes.Add(Process.Start(New ProcessStartInfo("mono", $"""{stub}"" ""{deviceEnd}"" ""{SensorFile}""") With {.UseShellExecute = False}))
        End If
    End Sub

    ''' <summary>Reads one request of 8 bytes from the device end.</summary>
    Public Function ReadRequest() As Byte()
        Dim request(7) As Byte
        Dim got = 0
        Do While got < 8
            got += Device.Read(request, got, 8 - got)
        Loop
        Return request
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        If Device IsNot Nothing Then Device.Close()
        For Each p In processes
            If Not p.HasExited Then p.Kill()
            p.WaitForExit()
        Next
        IO.Directory.Delete(folder, True)
    End Sub
End Class
