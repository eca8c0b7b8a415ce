Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Modbus"
    ''' <summary>
    ''' CRC-16/MODBUS of the first count bytes of data: start at FFFF, reflected polynomial A001.
    ''' The result is left in CRC and split into crc16_lsb (sent first) and crc16_msb.
    ''' </summary>
    Private Sub crc16(ByVal data() As Byte, ByVal count As Integer)
        CRC = &HFFFF
        For i_C = 0 To count - 1
            CRC = CRC Xor data(i_C)
            For bit As Integer = 1 To 8
                If (CRC And 1) = 1 Then
                    CRC = (CRC >> 1) Xor &HA001
                Else
                    CRC = CRC >> 1
                End If
            Next
        Next
        crc16_lsb = CRC Mod 256
        crc16_msb = CRC \ 256
    End Sub

    ''' <summary>
    ''' Sends the polled tank's (Tank_action) sensor a MODBUS RTU request: function 03, two
    ''' registers from 0 (distance in mm, temperature in degrees C), CRC low byte first.
    ''' </summary>
    Private Sub send_modbus_box()
        Select Case Tank_action
            Case 1 : slaveaddr_val = Val(SLAVE_ADDR.Text)
            Case 2 : slaveaddr_val = Val(SLAVE_ADDR2.Text)
            Case 3 : slaveaddr_val = Val(SLAVE_ADDR3.Text)
            Case 4 : slaveaddr_val = Val(SLAVE_ADDR4.Text)
            Case 5 : slaveaddr_val = Val(SLAVE_ADDR5.Text)
            Case 6 : slaveaddr_val = Val(SLAVE_ADDR6.Text)
            Case 7 : slaveaddr_val = Val(SLAVE_ADDR7.Text)
            Case 8 : slaveaddr_val = Val(SLAVE_ADDR8.Text)
            Case 9 : slaveaddr_val = Val(SLAVE_ADDR9.Text)
            Case 10 : slaveaddr_val = Val(SLAVE_ADDR10.Text)
        End Select
        BTOS = New Byte() {slaveaddr_val, 3, 0, 0, 0, 2, 0, 0}
        crc16(BTOS, 6)
        BTOS(6) = crc16_lsb
        BTOS(7) = crc16_msb
        If SerialPort1.IsOpen Then
            SerialPort1.Write(BTOS, 0, BTOS.Length)
        End If
    End Sub
    ''' <summary>
    ''' Mono raises no DataReceived on Linux, so each tick takes what SerialPort1 holds: the reply to
    ''' the request sent a tick ago. A complete reply with a good CRC goes to command_check, which
    ''' moves the rotation on and sends the next request; otherwise only the rotation moves on.
    ''' </summary>
    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        buflen = SerialPort1.BytesToRead
        ReDim arraybuffer(Math.Max(buflen, 9) - 1)
        If buflen > 0 Then
            buflen = SerialPort1.Read(arraybuffer, 0, buflen)
        End If
        crc16(arraybuffer, 7)
        If buflen >= 9 And arraybuffer(1) = 3 And arraybuffer(7) = crc16_lsb And arraybuffer(8) = crc16_msb Then
            ' Distance in mm, turned into the polled tank's unit: RES_valn is 10 for cm, 1 for mm.
            codeInt_MSB = arraybuffer(3)
            codeInt_LSB = arraybuffer(4)
            Select Case Tank_action
                Case 1 : command_check((codeInt_MSB * 256 + codeInt_LSB) / RES_val)
                Case 2 : command_check((codeInt_MSB * 256 + codeInt_LSB) / RES_val2)
                Case 3 : command_check((codeInt_MSB * 256 + codeInt_LSB) / RES_val3)
                Case 4 : command_check((codeInt_MSB * 256 + codeInt_LSB) / RES_val4)
                Case 5 : command_check((codeInt_MSB * 256 + codeInt_LSB) / RES_val5)
                Case 6 : command_check((codeInt_MSB * 256 + codeInt_LSB) / RES_val6)
                Case 7 : command_check((codeInt_MSB * 256 + codeInt_LSB) / RES_val7)
                Case 8 : command_check((codeInt_MSB * 256 + codeInt_LSB) / RES_val8)
                Case 9 : command_check((codeInt_MSB * 256 + codeInt_LSB) / RES_val9)
                Case 10 : command_check((codeInt_MSB * 256 + codeInt_LSB) / RES_val10)
            End Select
        Else
            ' No reply, a short one or a bad CRC: no display changes.
            Tank_action = Tank_action Mod 10 + 1
            send_modbus_box()
        End If
    End Sub

    Private Sub RunToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles RunToolStripMenuItem1.Click
        Try
            If Not SerialPort1.IsOpen Then
                SerialPort1.Open()
            End If
        Catch ex As Exception
            MsgBox("The port " & SerialPort1.PortName & " could not be opened." & Environment.NewLine & ex.Message, MsgBoxStyle.Critical)
            Return
        End Try
        Tank_action = 1
        send_modbus_box()
        Timer1.Start()
    End Sub

    Private Sub StopToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles StopToolStripMenuItem.Click
        Timer1.Stop()
        If SerialPort1.IsOpen Then
            SerialPort1.Close()
        End If
    End Sub

    ''' <summary>Asks for the port name and the baud rate; an empty answer keeps the setting.</summary>
    Private Sub COMSettingToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles COMSettingToolStripMenuItem.Click
        Dim port As String = InputBox("Serial port name:", "COM Setting", SerialPort1.PortName)
        If port <> "" Then
            SerialPort1.PortName = port
        End If
        Dim baud As String = InputBox("Baud rate:", "COM Setting", SerialPort1.BaudRate)
        If baud <> "" Then
            baud_rate = baud
            SerialPort1.BaudRate = baud_rate
        End If
    End Sub
#End Region

End Class
