Imports System.IO.Ports
''' <summary>
''' Stand-in for the 16-input / 8-output module, which is a device and is not rebuilt here: a Modbus
''' RTU slave answering functions 3, 6 and 16 over a map of holding registers that keeps what is
''' written, on one end of a socat pty pair.
''' Arguments: port address [line=PATH:BAUD] [REGISTER=VALUE ...]
''' line= names the program's end of the pair: a request is answered only when that end is set to
''' the module's baud rate, as a real line would need. A pty keeps no parity, so none is checked.
''' </summary>
Module Program
    Private Declare Function posix_open Lib "libc" Alias "open" (ByVal path As String, ByVal flags As Integer) As Integer
    Private Declare Function tcgetattr Lib "libc" (ByVal fd As Integer, ByVal termios() As Byte) As Integer
    Private Declare Function cfgetospeed Lib "libc" (ByVal termios() As Byte) As UInteger
    Private Declare Function posix_close Lib "libc" Alias "close" (ByVal fd As Integer) As Integer

    Dim regs(255) As Integer
    Dim address As Integer
    Dim linePath As String, lineBaud As Integer

    Sub Main(ByVal args() As String)
        address = CInt(args(1))
        ' Factory state: module code 34 in the high byte of register 0, firmware 105 in register 1,
        ' error mode 255, slow counters, 10 filter samples (10, 5, 5), CAN node 1 at index 3,
        ' Modbus address 1 with no parity, 9600 bps and no delay, watchdog off with 1 s.
        regs(0) = 34 * 256 + 1 : regs(1) = 105
        regs(40) = 255 : regs(42) = 255 : regs(44) = 10 : regs(45) = 5 : regs(46) = 5
        regs(47) = 1 : regs(48) = 4 : regs(49) = 1 * 256 + 0 : regs(50) = 3 * 256 + 0
        regs(52) = 10
        For Each a As String In args.Skip(2)
            Dim kv() As String = a.Split("="c)
            If kv(0) = "line" Then
                Dim p() As String = kv(1).Split(":"c)
                linePath = p(0) : lineBaud = CInt(p(1))
            Else
                regs(CInt(kv(0))) = CInt(kv(1)) And &HFFFF
            End If
        Next
        Dim port As New SerialPort(args(0), 9600)
        port.ReadTimeout = 50
        port.Open()
        Console.WriteLine("module stand-in at address {0} on {1}", address, args(0))
        Dim buf As New List(Of Byte)
        Dim chunk(255) As Byte
        Do
            Try
                Dim n As Integer = port.Read(chunk, 0, chunk.Length)
                buf.AddRange(chunk.Take(n))
            Catch ex As TimeoutException
                ' A silence ends any partial frame.
                buf.Clear()
            End Try
            Dim length As Integer = FrameLength(buf)
            If length > 0 AndAlso buf.Count >= length Then
                Dim frame() As Byte = buf.Take(length).ToArray()
                buf.RemoveRange(0, length)
                Dim reply() As Byte = Answer(frame)
                If reply IsNot Nothing Then port.Write(reply, 0, reply.Length)
            End If
        Loop
    End Sub

    Function FrameLength(ByVal buf As List(Of Byte)) As Integer
        If buf.Count < 2 Then Return 0
        If buf(1) = 3 Or buf(1) = 6 Then Return 8
        If buf(1) = 16 Then Return If(buf.Count < 7, 0, 9 + buf(6))
        buf.Clear()
        Return 0
    End Function

    Function Answer(ByVal f() As Byte) As Byte()
        If EasyZC16DI8DO.clsModbus.CRC16(f, f.Length - 2) <> f(f.Length - 2) + f(f.Length - 1) * 256 Then Return Nothing
        If f(0) <> address Then Return Nothing
        If Not LineMatches() Then
            Console.WriteLine("request ignored: the line is not at {0} bps", lineBaud)
            Return Nothing
        End If
        Dim start As Integer = f(2) * 256 + f(3)
        Dim value As Integer = f(4) * 256 + f(5)
        Dim reply As New List(Of Byte)({f(0), f(1)})
        Select Case f(1)
            Case 3
                Console.WriteLine("read {0} registers from {1}", value, start)
                If value < 1 Or value > 125 Or start + value > regs.Length Then Return Finish(New List(Of Byte)({f(0), f(1) Or 128, 2}))
                reply.Add(2 * value)
                For i As Integer = start To start + value - 1
                    reply.Add(regs(i) \ 256) : reply.Add(regs(i) And 255)
                Next
            Case 6
                Console.WriteLine("write {0} to register {1}", value, start)
                If start >= regs.Length Then Return Finish(New List(Of Byte)({f(0), f(1) Or 128, 2}))
                regs(start) = value
                If start = 200 And value = &H5CFF Then Array.Copy(regs, 24, regs, 8, 16)
                If start = 200 And value = &H5DFF Then Array.Clear(regs, 8, 16)
                reply.AddRange(f.Skip(2).Take(4))
            Case 16
                Console.WriteLine("write {0} registers from {1}", value, start)
                If start + value > regs.Length Or f(6) <> 2 * value Then Return Finish(New List(Of Byte)({f(0), f(1) Or 128, 2}))
                For i As Integer = 0 To value - 1
                    regs(start + i) = f(7 + 2 * i) * 256 + f(8 + 2 * i)
                Next
                reply.AddRange(f.Skip(2).Take(4))
        End Select
        Return Finish(reply)
    End Function

    Function Finish(ByVal reply As List(Of Byte)) As Byte()
        Dim c As Integer = EasyZC16DI8DO.clsModbus.CRC16(reply.ToArray(), reply.Count)
        reply.Add(c And 255) : reply.Add(c \ 256)
        Return reply.ToArray()
    End Function

    ''' <summary>
    ''' Reads the baud rate of the program's end of the pair.
    ''' </summary>
    Function LineMatches() As Boolean
        If linePath Is Nothing Then Return True
        Dim t(63) As Byte
        Dim fd As Integer = posix_open(linePath, &H900)
        If fd < 0 Then Return False
        tcgetattr(fd, t)
        posix_close(fd)
        Dim speeds As New Dictionary(Of Integer, UInteger) From {{2400, 11}, {4800, 12}, {9600, 13}, {19200, 14}, {38400, 15}, {57600, 4097}, {115200, 4098}}
        Return speeds(lineBaud) = cfgetospeed(t)
    End Function
End Module
