' Declares part of a designer-generated Windows Forms window class with three grid columns, a menu
' item, a serial port and a set of private fields that keep byte, CRC, counter, string and buffer
' values between calls.
Imports System.Threading
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.ComponentModel

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer


    Friend WithEvents DataGridViewTextBoxColumn43 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn44 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn45 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ReviewAllDataToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' WithEvents lets methods of this class attach to this port's events through Handles clauses.
    ''' </summary>
    Friend WithEvents SerialPort1 As System.IO.Ports.SerialPort

    ''' <summary>
    ''' Dim at class level makes these Private fields, shared by every partial part of Form1; SByte
    ''' holds -128 to 127.
    ''' </summary>
    Dim BitVal As SByte
    Dim CRC As Integer
    Dim v_word As Integer
    Dim b_L As Byte
    Dim btw As Byte
    Dim Mbuf As Byte
    Dim i_C As Byte
    ''' <summary>
    ''' Byte fields hold 0 to 255, so an Integer such as CRC must be reduced to that range before
    ''' assignment, or VB's default overflow checking throws OverflowException.
    ''' </summary>
    Dim crc16_lsb As Byte
    Dim crc16_msb As Byte
    Dim check_connect As Byte
    Dim range As String
    Dim Tank_action As Byte

    Dim d As String
    Dim command As Byte

    Dim RES_val As Byte
    Dim RES_val2 As Byte
    Dim RES_val3 As Byte
    Dim RES_val4 As Byte
    Dim RES_val5 As Byte
    Dim RES_val6 As Byte
    Dim RES_val7 As Byte
    Dim RES_val8 As Byte
    Dim RES_val9 As Byte
    Dim RES_val10 As Byte

    Dim slaveaddr_val As Byte
    Dim byte_val As Byte

    Dim old_slave_addr As Byte
    Dim old_slave_addr2 As Byte
    Dim old_slave_addr3 As Byte
    Dim old_slave_addr4 As Byte
    Dim old_slave_addr5 As Byte
    Dim old_slave_addr6 As Byte
    Dim old_slave_addr7 As Byte
    Dim old_slave_addr8 As Byte
    Dim old_slave_addr9 As Byte
    Dim old_slave_addr10 As Byte
    Dim darsad As String
    Dim block_d As String
    Dim block_d_g As String
    Dim time_left As Integer
    Dim time2_left As Integer
    Dim codeInt_LSB As Byte
    Dim codeInt_MSB As Byte
    Dim Send_MODBUS_Message As String
    Dim baud_rate As String
    Dim Time_measur As String
    Dim Tank_check As String
    Dim point_x As String
    Dim x_duble As Double

    ''' <summary>
    ''' These arrays start as Nothing, so indexing them before they are assigned or resized throws
    ''' NullReferenceException.
    ''' </summary>
    Dim BTOS() As Byte
    Dim BTOR() As Byte
    ''' <summary>
    ''' Rand is Nothing until an instance is assigned.
    ''' </summary>
    Dim Rand As System.Random

    Dim Counter As Double
    Dim Counter2 As Double
    Dim Counter3 As Double
    Dim Counter4 As Double
    Dim Counter5 As Double
    Dim Counter6 As Double
    Dim Counter7 As Double
    Dim Counter8 As Double
    Dim Counter9 As Double
    Dim Counter10 As Double

    ''' <summary>
    ''' As a Byte, count_range overflows if incremented past 255.
    ''' </summary>
    Dim count_range As Byte
    Dim nextID As Double
    Dim modbustext As String
    Dim arraybuffer() As Byte
    Dim buflen As Integer
    Dim iix As Integer
End Class
