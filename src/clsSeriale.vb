Imports System.IO.Ports
''' <summary>
''' The serial line to the module. Serial_Open keeps its settings, so that a transaction on a
''' closed port opens it again as it was last opened.
''' </summary>
Public Class clsSeriale
    Private port As SerialPort

    Public Sub Serial_Open(ByVal com As String, ByVal baud As Integer, ByVal par As Parity, ByVal dataBits As Integer, ByVal stop_bits As StopBits, ByVal timeout As Integer, ByVal hs As Handshake)
        Serial_Close()
        port = New SerialPort(com, baud, par, dataBits, stop_bits)
        port.Handshake = hs
        port.ReadTimeout = timeout
        port.WriteTimeout = timeout
        port.Open()
    End Sub

    Public Sub Serial_Close()
        If Serial_isOpen Then port.Close()
    End Sub

    Public ReadOnly Property Serial_isOpen() As Boolean
        Get
            Return port IsNot Nothing AndAlso port.IsOpen
        End Get
    End Property

    Public Function Get_Serial() As String()
        Return SerialPort.GetPortNames()
    End Function

    ''' <summary>
    ''' Sends a frame after dropping whatever is left of an earlier reply.
    ''' </summary>
    Public Sub Serial_Write(ByVal buf() As Byte)
        If Not Serial_isOpen Then port.Open()
        port.DiscardInBuffer()
        port.Write(buf, 0, buf.Length)
    End Sub

    ''' <summary>
    ''' Returns the bytes received so far, none when nothing is waiting.
    ''' </summary>
    Public Function Serial_Read() As Byte()
        Dim buf(port.BytesToRead - 1) As Byte
        If buf.Length > 0 Then port.Read(buf, 0, buf.Length)
        Return buf
    End Function
End Class
