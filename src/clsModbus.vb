''' <summary>
''' Modbus RTU master over a clsSeriale. Each function returns the registers read, or for a write
''' what the module echoes; an empty array when no valid reply came in nRetry tries.
''' </summary>
Public Class clsModbus
    Private com As clsSeriale
    Public Address As Integer = 1
    Public nRetry As Integer = 1
    ''' <summary>Milliseconds to wait for a reply.</summary>
    Public Timeout As Integer = 300

    Public Sub Modbus_setSerial(ByVal s As clsSeriale)
        com = s
    End Sub

    Public Function Read_Holding_Registers(ByVal start As Integer, ByVal count As Integer) As Integer()
        Dim reply() As Byte = Transaction(New Integer() {3, start \ 256, start And 255, count \ 256, count And 255}, 5 + 2 * count)
        Dim regs(-1) As Integer
        If reply Is Nothing OrElse reply(2) <> 2 * count Then Return regs
        ReDim regs(count - 1)
        For i As Integer = 0 To count - 1
            regs(i) = reply(3 + 2 * i) * 256 + reply(4 + 2 * i)
        Next
        Return regs
    End Function

    Public Function Write_Single_Register(ByVal register As Integer, ByVal value As Integer) As Integer()
        Return Echo(Transaction(New Integer() {6, register \ 256, register And 255, (value \ 256) And 255, value And 255}, 8))
    End Function

    Public Function Write_Multiple_Register(ByVal start As Integer, ByVal count As Integer, ByVal values() As Integer) As Integer()
        Dim req As New List(Of Integer)(New Integer() {16, start \ 256, start And 255, count \ 256, count And 255, 2 * count})
        For i As Integer = 0 To count - 1
            req.Add((values(i) \ 256) And 255)
            req.Add(values(i) And 255)
        Next
        Return Echo(Transaction(req.ToArray(), 8))
    End Function

    ''' <summary>
    ''' The two words after the function code: register and value, or start and count.
    ''' </summary>
    Private Function Echo(ByVal reply() As Byte) As Integer()
        If reply Is Nothing Then Return New Integer() {}
        Return New Integer() {reply(2) * 256 + reply(3), reply(4) * 256 + reply(5)}
    End Function

    ''' <summary>
    ''' Sends address, pdu and CRC, and returns a reply of replyLength bytes from the same address
    ''' and function with a valid CRC, or Nothing.
    ''' </summary>
    Private Function Transaction(ByVal pdu() As Integer, ByVal replyLength As Integer) As Byte()
        Dim frame(pdu.Length + 2) As Byte
        frame(0) = CByte(Address)
        For i As Integer = 0 To pdu.Length - 1
            frame(i + 1) = CByte(pdu(i))
        Next
        Dim crc As Integer = CRC16(frame, pdu.Length + 1)
        frame(pdu.Length + 1) = crc And 255
        frame(pdu.Length + 2) = crc \ 256
        For tent As Integer = 1 To Math.Max(nRetry, 1)
            Try
                com.Serial_Write(frame)
                Dim reply As New List(Of Byte)
                Dim limit As Date = Now.AddMilliseconds(Timeout)
                Do While reply.Count < replyLength And Now < limit
                    reply.AddRange(com.Serial_Read())
                    ' An exception reply is five bytes: address, function + 128, code, CRC.
                    If reply.Count >= 5 AndAlso reply(1) = (frame(1) Or 128) Then Exit Do
                    If reply.Count < replyLength Then Threading.Thread.Sleep(5)
                Loop
                If reply.Count = replyLength AndAlso reply(0) = frame(0) AndAlso reply(1) = frame(1) AndAlso _
                    CRC16(reply.ToArray(), replyLength - 2) = reply(replyLength - 2) + reply(replyLength - 1) * 256 Then
                    Return reply.ToArray()
                End If
            Catch ex As Exception
            End Try
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Modbus CRC-16 (polynomial &amp;HA001, start &amp;HFFFF) of the first n bytes, sent low byte first.
    ''' </summary>
    Public Shared Function CRC16(ByVal buf() As Byte, ByVal n As Integer) As Integer
        Dim crc As Integer = &HFFFF
        For i As Integer = 0 To n - 1
            crc = crc Xor buf(i)
            For b As Integer = 1 To 8
                If (crc And 1) <> 0 Then crc = (crc >> 1) Xor &HA001 Else crc = crc >> 1
            Next
        Next
        Return crc
    End Function
End Class
