Imports System.IO
Imports System.IO.Ports

''' <summary>The rules that the jobs rest on, related cases together.</summary>
Public Class RuleTests
    <Fact>
    Public Sub Modbus_FramesCrcAndEmptyAnswerOnSilenceOrException()
        ' The expected value is the CRC16 of a six-byte read request: address 1, function 3, start
        ' 0 and count 10. The second argument gives how many bytes of the array the CRC covers.
        Assert.Equal(&HCDC5, clsModbus.CRC16(New Byte() {1, 3, 0, 0, 0, 10}, 6))
        Using l As New Line(6, "3")
            Dim com As New clsSeriale
            com.Serial_Open(l.Port, 9600, Parity.None, 8, StopBits.One, 300, Handshake.None)
            ' The later timing check relies on these numbers: two retries with a 300 ms timeout
            ' each.
            Dim rtu As New clsModbus With {.Address = 3, .nRetry = 2, .Timeout = 300}
            rtu.Modbus_setSerial(com)
            ' Each write returns the start register followed by the value or the count. So the
            ' single write echoes 60 and 0xBEEF, and the multiple write echoes 61 and 2.
            Assert.Equal({60, &HBEEF}, rtu.Write_Single_Register(60, &HBEEF))
            Assert.Equal({61, 2}, rtu.Write_Multiple_Register(61, 2, {1, 65535}))
            ' Reading three registers from 60 gives back what both writes stored, in order. This
            ' shows the two writes and the read address the same register map.
            Assert.Equal({&HBEEF, 1, 65535}, rtu.Read_Holding_Registers(60, 3))
            ' The stand-in answers a read past its map with exception 2.
            Dim t As Date = Now
            Assert.Empty(rtu.Read_Holding_Registers(250, 10))
            ' The call must end as soon as the exception reply arrives. Waiting out the retries at
            ' 300 ms each would go past 500 ms, so the empty result has to come from the reply and
            ' not from silence.
            Assert.True((Now - t).TotalMilliseconds < 500)
            ' A closed port is opened again as it was.
            com.Serial_Close()
            ' No module answers at address 4. Both the read and the write give an empty array
            ' instead of throwing, even though the port was just closed.
            rtu.Address = 4
            Assert.Empty(rtu.Read_Holding_Registers(0, 2))
            Assert.Empty(rtu.Write_Single_Register(60, 1))
            rtu.Address = 3
            ' The read at address 3 works again after the close. The client must therefore reopen
            ' the port with the settings given at the first open.
            Assert.Equal({&HBEEF}, rtu.Read_Holding_Registers(60, 1))
            com.Serial_Close()
        End Using
    End Sub

    <Fact>
    Public Sub RegisterPacking_SendThenReceiveGivesTheFormBack()
        Using l As New Line(7, "3", "line=PORT:9600")
            Dim f = NewForm()
            JobTests.Connect(f, l, 2, 2, 3)
            JobTests.NewConfiguration(f)
            Dim controls() As Control = {}
            ' Combo boxes are set and read through SelectedIndex, and every other control through
            ' Value. This lets one loop handle all fourteen controls.
            Dim prop = Function(c As Control) If(TypeOf c Is ComboBox, "SelectedIndex", "Value")
            ' Each value pairs by position with the control listed in the Run block. Numeric
            ' values are Decimal so they match what the Value property returns.
            Dim values() As Object = {4294967295D, 7, 1, 1, 1, 1, 9D, 2, 12D, 1, 3, 20D, 1, 25}
            Run(Sub()
                    controls = {f.Preset3, f.TrackBarNrCampioni, f.ComboBoxAbilContatori, f.ComboBoxErrorMode, f.ComboBoxError1, f.ComboBoxError8, f.CANAddr, f.ComboBoxCANBaud,
                                f.ModbusNewAddr, f.ComboBoxModbusNewParity, f.ComboBoxModbusNewBaud, f.ModbusNewDelay, f.ComboBoxModbusFailMode, f.TrackBarTimeoutFail}
                    For i As Integer = 0 To controls.Length - 1
                        CallByName(controls(i), prop(controls(i)), CallType.Set, values(i))
                    Next
                    Assert.True(f.sendModbus(f.pBar1, False))
                End Sub)
            Assert.Equal({7, 4, 3}, l.Registers(3, 44, 3))
            ' The value 4294967295 is 0xFFFFFFFF, which matches two registers of 65535 each.
            Assert.Equal({0, 0, 65535, 65535}, l.Registers(3, 26, 4))
            Run(Sub()
                    For Each c In controls
                        ' Each control is reset to index 0 or to its Minimum. The comparison below
                        ' can then only pass if the values really came back from the line.
                        CallByName(c, prop(c), CallType.Set, If(TypeOf c Is ComboBox, 0, CallByName(c, "Minimum", CallType.Get)))
                    Next
                    Assert.True(CallPrivate(f, "receiveModbus"))
                    ' The sequences are compared as objects, so an Integer would not equal the
                    ' Decimal that a Value property returns. The types in values must match
                    ' exactly.
                    Assert.Equal(values, controls.Select(Function(c) CallByName(c, prop(c), CallType.Get)))
                    f.Dispose()
                End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub Ini_SectionKeysAndKeyWrittenIntoASectionThatAnotherFollows()
        Dim file As String = Path.Combine(Path.GetTempPath(), "rules.ini")
        ' Section A holds a key with an inline comment and a commented-out key. The reads below
        ' check how both are handled.
        IO.File.WriteAllLines(file, {"[A]", "x=1 ; one", "; y=9", "[B]", "y=2"})
        Try
            ' Only x is listed for A, because a line starting with a semicolon is not a key. A
            ' missing section gives an empty list.
            Assert.Equal({"x"}, clsINI.INI_LEGGI(file, "A"))
            Assert.Empty(clsINI.INI_LEGGI(file, "C"))
            clsINI.INI_SCRIVI(file, "A", "k", "v")
            clsINI.INI_SCRIVI(file, "A", "x", "3")
            clsINI.INI_SCRIVI(file, "B", "z", "4")
            clsINI.INI_SCRIVI(file, "C", "w", "5")
            ' A new key goes to the end of its section, before the next header. An existing key is
            ' rewritten in place without its inline comment. A missing section is appended at the
            ' end of the file along with its key.
            Assert.Equal({"[A]", "x=3", "; y=9", "k=v", "[B]", "y=2", "z=4", "[C]", "w=5"}, IO.File.ReadAllLines(file))
            ' The default comes back when the key exists only in another section.
            Assert.Equal("none", clsINI.INI_LEGGI(file, "B", "k", "none"))
            ' The default also comes back when the key appears only in a commented-out line.
            Assert.Equal("none", clsINI.INI_LEGGI(file, "A", "y", "none"))
            Assert.Equal("2", clsINI.INI_LEGGI(file, "B", "y", ""))
        Finally
            IO.File.Delete(file)
        End Try
    End Sub

    <Fact>
    Public Sub Combo_EncodeCmbGivesTextAndIndexThatDecodeCmbReads()
        Dim f = NewForm()
        Run(Sub()
                f.ComboBoxModbusNewBaud.SelectedIndex = 4
                Dim s As String = CallPrivate(f, "encodeCmb", f.ComboBoxModbusNewBaud)
                ' encodeCmb returns the item text, a comma and then the index.
                Assert.Equal(f.ComboBoxModbusNewBaud.Items(4) & ",4", s)
                ' decodeCmb takes the index from after the comma and ignores the text.
                CallPrivate(f, "decodeCmb", f.ComboBoxCANBaud, "x,5")
                Assert.Equal(5, f.ComboBoxCANBaud.SelectedIndex)
                ' With no comma, the whole string is read as the index.
                CallPrivate(f, "decodeCmb", f.ComboBoxCANBaud, "2")
                Assert.Equal(2, f.ComboBoxCANBaud.SelectedIndex)
                f.Dispose()
            End Sub)
    End Sub

    <Fact>
    Public Sub Parity_IndexOneIsOddAndTwoIsEvenOnEveryOpening()
        Using l As New Line(7, "3")
            Dim f = NewForm()
            JobTests.Connect(f, l, 2, 1, 3)
            Run(Sub()
                    Dim lineParity = Function() CType(GetField(GetField(f, "mCom"), "port"), SerialPort).Parity
                    Assert.Equal(Parity.Odd, lineParity())
                    Dim opening() As Func(Of Object) = {
                        Function() CallPrivate(f, "receiveModbus"),
                        Function() CallPrivate(f, "Timer4_Tick", Nothing, EventArgs.Empty),
                        Function() CallPrivate(f, "ButtonLoadContatori_Click", Nothing, EventArgs.Empty),
                        Function() CallPrivate(f, "ButtonResetContatori_Click", Nothing, EventArgs.Empty),
                        Function() f.sendModbus(f.pBar1, False)}
                    For i As Integer = 0 To opening.Length - 1
                        ' The index alternates between 2 and 1, so each opening path meets a
                        ' parity different from the one before. Even indexes of i must give Even,
                        ' and odd ones Odd, which shows each path reads the combo again.
                        f.cmbModbusParity.SelectedIndex = 2 - i Mod 2
                        opening(i)()
                        Assert.Equal(If(i Mod 2 = 0, Parity.Even, Parity.Odd), lineParity())
                    Next
                    f.cmbModbusParity.SelectedIndex = 0
                    opening(0)()
                    ' Index 0 opens the line with no parity.
                    Assert.Equal(Parity.None, lineParity())
                    CloseForm(f)
                End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub Pages_NextAndBackFollowTheProtocol()
        Dim f = NewForm()
        Run(Sub()
                f.btnAvanti.PerformClick()
                f.btnOffline.PerformClick()
                f.btnNuovaCfg.PerformClick()
                For Each prot As Integer In {0, 1}
                    f.ComboBoxProtType.SelectedIndex = prot
                    Dim pages As New List(Of Integer)
                    Do While f.btnAvanti.Enabled
                        f.btnAvanti.PerformClick()
                        pages.Add(Stato(f))
                    Loop
                    ' The back button is clicked until page 3 is reached again, which is where the
                    ' forward walk began.
                    Do While Stato(f) <> 3
                        f.btnIndietro.PerformClick()
                        pages.Add(Stato(f))
                    Loop
                    ' Protocol 0 passes through page 14 both going forward and coming back.
                    ' Protocol 1 skips that page. Going forward stops at page 7, where Next turns
                    ' disabled.
                    Assert.Equal(If(prot = 0, {5, 6, 13, 14, 7, 14, 13, 6, 5, 3}, {5, 6, 13, 7, 13, 6, 5, 3}), pages)
                    ' The page for state 3 sits at index 0 of TabControl1 when it is shown.
                    Assert.Same(GetField(f, "tabs")(3), f.TabControl1.TabPages(0))
                Next
                f.Dispose()
            End Sub)
    End Sub

    <Fact>
    Public Sub RicercaOffline_FindsOnlyAModuleAtAddress1At2400()
        ' The port listed first (ttyUSB8) has a module at another address; the one at address 1 is second.
        For Each baud As Integer In {9600, 2400}
            Using other As New Line(8, "3", "line=PORT:2400"), l As New Line(7, "1", "line=PORT:" & baud)
                Dim f = NewForm()
                Run(Sub()
                        ' The search succeeds only when the module at address 1 answers at 2400.
                        Assert.Equal(baud = 2400, CallPrivate(f, "ricercaOffline"))
                        ' The port list keeps its order. On success, the port where the module
                        ' answered is the one selected.
                        Assert.Equal(other.Port, f.cmbModbusCom.Items(0))
                        If baud = 2400 Then Assert.Equal(l.Port, f.cmbModbusCom.SelectedItem)
                        CloseForm(f)
                    End Sub)
            End Using
        Next
    End Sub
End Class
