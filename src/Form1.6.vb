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
#End Region

End Class
