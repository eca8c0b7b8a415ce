' STAND-IN for the ultrasonic tank-level sensors, which are a device: a console program that
' holds one end of a pseudo-terminal pair (made by socat) and answers MODBUS RTU function 03 as
' the sensors on the line would. Register 0 is the distance to the surface in mm, register 1
' the temperature in degrees C.
'
'   mono SensorStub.exe DEVICE SENSORFILE
'
' SENSORFILE has a line per sensor: "address distance_mm temperature_C". It is read again for
' each request, so levels can be changed while the stand-in runs. A request with a bad CRC, for
' another function, for broadcast address 0 or for an address not in the file gets no answer.
Module Program

    ''' <summary>CRC-16/MODBUS: start at FFFF, reflected polynomial A001; sent low byte first.</summary>
    Function Crc16(data As IList(Of Byte), count As Integer) As Integer
        Dim crc = &HFFFF
        For i = 0 To count - 1
            crc = crc Xor data(i)
            For bit = 1 To 8
                crc = If((crc And 1) = 1, (crc >> 1) Xor &HA001, crc >> 1)
            Next
        Next
        Return crc
    End Function

    ''' <summary>The sensors in the file: address to its two registers.</summary>
    Function ReadSensors(path As String) As Dictionary(Of Integer, Integer())
        Dim sensors As New Dictionary(Of Integer, Integer())
        For Each line In File.ReadAllLines(path)
            Dim words = line.Split({" "c, ControlChars.Tab}, StringSplitOptions.RemoveEmptyEntries)
            If words.Length = 3 Then
                sensors(CInt(words(0))) = {CInt(words(1)), CInt(words(2))}
            End If
        Next
        Return sensors
    End Function

    ''' <summary>The answer to one 8-byte request whose CRC is good, or Nothing when the sensor keeps silent.</summary>
    Function Answer(request As IList(Of Byte), sensors As Dictionary(Of Integer, Integer())) As Byte()
        Dim address = request(0)
        If address = 0 OrElse request(1) <> 3 OrElse Not sensors.ContainsKey(address) Then Return Nothing
        Dim first = request(2) * 256 + request(3)
        Dim count = request(4) * 256 + request(5)
        If count < 1 OrElse first + count > 2 Then Return Nothing
        Dim reply As New List(Of Byte) From {address, 3, CByte(2 * count)}
        For register = first To first + count - 1
            Dim value = sensors(address)(register) And &HFFFF
            reply.Add(CByte(value >> 8))
            reply.Add(CByte(value And &HFF))
        Next
        Dim crc = Crc16(reply, reply.Count)
        reply.Add(CByte(crc And &HFF))
        reply.Add(CByte(crc >> 8))
        Return reply.ToArray()
    End Function

    Function Main(args As String()) As Integer
        If args.Length <> 2 Then
            Console.Error.WriteLine("usage: SensorStub.exe DEVICE SENSORFILE")
            Return 2
        End If
        Using line As New FileStream(args(0), FileMode.Open, FileAccess.ReadWrite, FileShare.ReadWrite, 1)
            Dim received As New List(Of Byte)
            Dim chunk(255) As Byte
            Do
                Dim n = line.Read(chunk, 0, chunk.Length)
                If n = 0 Then Return 0
                received.AddRange(chunk.Take(n))
                ' Requests are 8 bytes; a window that is not a good request is slid by one byte.
                Do While received.Count >= 8
                    Dim request = received.GetRange(0, 8)
                    Dim crc = Crc16(request, 6)
                    If request(6) <> (crc And &HFF) OrElse request(7) <> (crc >> 8) Then
                        received.RemoveAt(0)
                        Continue Do
                    End If
                    received.RemoveRange(0, 8)
                    Dim reply = Answer(request, ReadSensors(args(1)))
                    If reply IsNot Nothing Then
                        line.Write(reply, 0, reply.Length)
                        line.Flush()
                    End If
                Loop
            Loop
        End Using
    End Function

End Module
