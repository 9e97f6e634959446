' Moves a device configuration between the wizard's controls, settings files read by section and
' key, and an instrument reached over a serial Modbus RTU link. Loading from a file or from the
' instrument fills the same set of controls, then moves the wizard to step 10 through stato and
' nuovaTab. Sending reads those controls back, packs them into blocks of holding registers and
' writes the blocks in a fixed order. Receiving reads the same blocks and unpacks them, so the
' packing in sendModbus and the unpacking in receiveModbus must stay mirrored. Both link routines
' close any open port first, reopen it from the connection controls, and close it again on success
' or through their error helpers.
Imports Controlli
Imports System.IO.Ports

Partial Public Class Procedura_guidata
    Inherits System.Windows.Forms.Form

#Region " caricamento da file "
    ''' <summary>
    ''' Lets the user pick one configuration file and copies each stored key of section sezMain into
    ''' its control. The wizard advances to step 10 only after every key has been applied. If any
    ''' read or assignment throws, the controls set before it keep their new values, the step does
    ''' not change, and the user sees the load error.
    ''' </summary>
    Private Sub btnLoadFile_Click(sender As System.Object, e As System.EventArgs) Handles btnLoadFile.Click
        Try
            Dim apriFile As New OpenFileDialog, fname As String

            apriFile.CheckFileExists = True
            apriFile.Multiselect = False
            apriFile.Title = My.Resources.SelLoadFile
            apriFile.InitialDirectory = wkdir
            apriFile.Filter = "(*.zc16di8do) | *.zc16di8do"
            ' Nothing happens when the dialog is cancelled, so the current control values and
            ' wizard step stay as they were.
            If apriFile.ShowDialog = Windows.Forms.DialogResult.OK Then
                fname = apriFile.FileName

                ' Combo boxes go through decodeCmb, while numeric controls take the read value by
                ' implicit conversion. A value that does not convert, or that falls outside the
                ' control's range, throws and ends the load at this point.
                decodeCmb(ComboBoxAbilContatori, clsINI.INI_LEGGI(fname, sezMain, keyCounter, ""))
                Preset1.Value = clsINI.INI_LEGGI(fname, sezMain, KeyPresetCount1, "")
                Preset2.Value = clsINI.INI_LEGGI(fname, sezMain, KeyPresetCount2, "")
                Preset3.Value = clsINI.INI_LEGGI(fname, sezMain, KeyPresetCount3, "")
                Preset4.Value = clsINI.INI_LEGGI(fname, sezMain, KeyPresetCount4, "")
                Preset5.Value = clsINI.INI_LEGGI(fname, sezMain, KeyPresetCount5, "")
                Preset6.Value = clsINI.INI_LEGGI(fname, sezMain, KeyPresetCount6, "")
                Preset7.Value = clsINI.INI_LEGGI(fname, sezMain, KeyPresetCount7, "")
                Preset8.Value = clsINI.INI_LEGGI(fname, sezMain, KeyPresetCount8, "")
                decodeCmb(ComboBoxProtType, clsINI.INI_LEGGI(fname, sezMain, KeyProtType, ""))
                decodeCmb(ComboBoxParamFrom, clsINI.INI_LEGGI(fname, sezMain, KeyProtParFrom, ""))
                decodeCmb(ComboBoxModbusNewBaud, clsINI.INI_LEGGI(fname, sezMain, keyNewMBbaud, ""))
                decodeCmb(ComboBoxModbusNewParity, clsINI.INI_LEGGI(fname, sezMain, keyNewMBparity, ""))
                ModbusNewAddr.Value = clsINI.INI_LEGGI(fname, sezMain, keyNewMBaddr, "")
                ModbusNewDelay.Value = clsINI.INI_LEGGI(fname, sezMain, keyNewMBdelay, "")
                CANAddr.Value = clsINI.INI_LEGGI(fname, sezMain, keyCANAddr, "")
                decodeCmb(ComboBoxCANBaud, clsINI.INI_LEGGI(fname, sezMain, keyCANBaud, ""))
                TrackBarNrCampioni.Value = clsINI.INI_LEGGI(fname, sezMain, KeyTrackBarNrCampioni, "")
                decodeCmb(ComboBoxModbusFailMode, clsINI.INI_LEGGI(fname, sezMain, keyModbusOutFailMode, ""))
                TrackBarTimeoutFail.Value = clsINI.INI_LEGGI(fname, sezMain, keyModbusOutFailTimeout, "")
                decodeCmb(ComboBoxErrorMode, clsINI.INI_LEGGI(fname, sezMain, keyErrorModeOut, ""))
                decodeCmb(ComboBoxError1, clsINI.INI_LEGGI(fname, sezMain, keySafeValue1Out, ""))
                decodeCmb(ComboBoxError2, clsINI.INI_LEGGI(fname, sezMain, keySafeValue2Out, ""))
                decodeCmb(ComboBoxError3, clsINI.INI_LEGGI(fname, sezMain, keySafeValue3Out, ""))
                decodeCmb(ComboBoxError4, clsINI.INI_LEGGI(fname, sezMain, keySafeValue4Out, ""))
                decodeCmb(ComboBoxError5, clsINI.INI_LEGGI(fname, sezMain, keySafeValue5Out, ""))
                decodeCmb(ComboBoxError6, clsINI.INI_LEGGI(fname, sezMain, keySafeValue6Out, ""))
                decodeCmb(ComboBoxError7, clsINI.INI_LEGGI(fname, sezMain, keySafeValue7Out, ""))
                decodeCmb(ComboBoxError8, clsINI.INI_LEGGI(fname, sezMain, keySafeValue8Out, ""))

                ' Step 10 is the same step reached after a successful read from the instrument. At
                ' that step only Back is enabled.
                stato = 10
                nuovaTab()
                btnIndietro.Enabled = True
                btnAvanti.Enabled = False
            End If
        Catch ex As Exception
            visualizzaMsgErrore(My.Resources.ErrLoadFile, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Applies the same key-to-control mapping as btnLoadFile_Click, but from the file named by
    ''' default_ini. It does not change the wizard step. A key added to one loader must also be
    ''' added to the other, or the two paths will fill the controls differently.
    ''' </summary>
    Private Sub loadCfgDefFromFile()
        Try
            Dim fname As String = default_ini


            decodeCmb(ComboBoxAbilContatori, clsINI.INI_LEGGI(fname, sezMain, keyCounter, ""))
            Preset1.Value = clsINI.INI_LEGGI(fname, sezMain, KeyPresetCount1, "")
            Preset2.Value = clsINI.INI_LEGGI(fname, sezMain, KeyPresetCount2, "")
            Preset3.Value = clsINI.INI_LEGGI(fname, sezMain, KeyPresetCount3, "")
            Preset4.Value = clsINI.INI_LEGGI(fname, sezMain, KeyPresetCount4, "")
            Preset5.Value = clsINI.INI_LEGGI(fname, sezMain, KeyPresetCount5, "")
            Preset6.Value = clsINI.INI_LEGGI(fname, sezMain, KeyPresetCount6, "")
            Preset7.Value = clsINI.INI_LEGGI(fname, sezMain, KeyPresetCount7, "")
            Preset8.Value = clsINI.INI_LEGGI(fname, sezMain, KeyPresetCount8, "")
            decodeCmb(ComboBoxProtType, clsINI.INI_LEGGI(fname, sezMain, KeyProtType, ""))
            decodeCmb(ComboBoxParamFrom, clsINI.INI_LEGGI(fname, sezMain, KeyProtParFrom, ""))
            decodeCmb(ComboBoxModbusNewBaud, clsINI.INI_LEGGI(fname, sezMain, keyNewMBbaud, ""))
            decodeCmb(ComboBoxModbusNewParity, clsINI.INI_LEGGI(fname, sezMain, keyNewMBparity, ""))
            ModbusNewAddr.Value = clsINI.INI_LEGGI(fname, sezMain, keyNewMBaddr, "")
            ModbusNewDelay.Value = clsINI.INI_LEGGI(fname, sezMain, keyNewMBdelay, "")
            CANAddr.Value = clsINI.INI_LEGGI(fname, sezMain, keyCANAddr, "")
            decodeCmb(ComboBoxCANBaud, clsINI.INI_LEGGI(fname, sezMain, keyCANBaud, ""))
            TrackBarNrCampioni.Value = clsINI.INI_LEGGI(fname, sezMain, KeyTrackBarNrCampioni, "")
            decodeCmb(ComboBoxModbusFailMode, clsINI.INI_LEGGI(fname, sezMain, keyModbusOutFailMode, ""))
            TrackBarTimeoutFail.Value = clsINI.INI_LEGGI(fname, sezMain, keyModbusOutFailTimeout, "")
            decodeCmb(ComboBoxErrorMode, clsINI.INI_LEGGI(fname, sezMain, keyErrorModeOut, ""))
            decodeCmb(ComboBoxError1, clsINI.INI_LEGGI(fname, sezMain, keySafeValue1Out, ""))
            decodeCmb(ComboBoxError2, clsINI.INI_LEGGI(fname, sezMain, keySafeValue2Out, ""))
            decodeCmb(ComboBoxError3, clsINI.INI_LEGGI(fname, sezMain, keySafeValue3Out, ""))
            decodeCmb(ComboBoxError4, clsINI.INI_LEGGI(fname, sezMain, keySafeValue4Out, ""))
            decodeCmb(ComboBoxError5, clsINI.INI_LEGGI(fname, sezMain, keySafeValue5Out, ""))
            decodeCmb(ComboBoxError6, clsINI.INI_LEGGI(fname, sezMain, keySafeValue6Out, ""))
            decodeCmb(ComboBoxError7, clsINI.INI_LEGGI(fname, sezMain, keySafeValue7Out, ""))
            decodeCmb(ComboBoxError8, clsINI.INI_LEGGI(fname, sezMain, keySafeValue8Out, ""))

        Catch ex As Exception
            visualizzaMsgErrore(My.Resources.ErrLoadFileDef, ex)
        End Try
    End Sub
#End Region

#Region " TestCfg button function "
    ''' <summary>
    ''' Switches to step 12 and starts Timer4. Whatever the timer's tick handler does runs after
    ''' this click has returned.
    ''' </summary>
    Private Sub btnTestCfg_Click(sender As System.Object, e As System.EventArgs) Handles btnTestCfg.Click
        stato = 12
        nuovaTab()
        btnAvanti.Enabled = False
        btnIndietro.Enabled = True
        Timer4.Start()
    End Sub

    ''' <summary>
    ''' Splits v into two 16-bit words, high word first, in reply(ind) and reply(ind + 1). For
    ''' example, 70000 gives 1 and 4464, because 1 * 65536 + 4464 = 70000. getUnsignedLong rebuilds
    ''' the value in the same order.
    ''' </summary>
    Private Sub setUnsignedLong(ByRef reply() As Integer, ind As Integer, v As ULong)
        reply(ind) = v \ 65536
        reply(ind + 1) = v Mod 65536
    End Sub

    ''' <summary>
    ''' Writes the whole configuration to the instrument as six register blocks and then two writes
    ''' to register 200, advancing pBar1 along the way. It returns False at the first write that
    ''' answers with an empty array, or on any exception, leaving the blocks already written in
    ''' place. When sh is False, no success or error message is shown, and the caller only gets the
    ''' return value.
    ''' </summary>
    Public Function sendModbus(ByRef pBar1 As ProgressBar, Optional sh As Boolean = True) As Boolean
        Dim baud As String
        Dim serialParity As Parity
        Dim registri() As Integer
        Try
            If mCom.Serial_isOpen Then
                mCom.Serial_Close()
            End If

            ' Takes the text of the selected baud item up to its first space as the rate. An item
            ' without a space makes IndexOf return -1, so Substring throws and the Catch block
            ' reports the failure.
            baud = cmbModbusBaud.Items.Item(cmbModbusBaud.SelectedIndex)
            baud = baud.Substring(0, baud.IndexOf(" "))
            ' Parity index 0 selects None and index 2 selects Even; every other index falls
            ' through to Odd. receiveModbus uses the same mapping.
            If cmbModbusParity.SelectedIndex = 0 Then
                serialParity = Parity.None
            ElseIf cmbModbusParity.SelectedIndex = 2 Then
                serialParity = Parity.Even
            Else
                serialParity = Parity.Odd
            End If

            mCom.Serial_Open(cmbModbusCom.Items(cmbModbusCom.SelectedIndex), baud, serialParity, 8, StopBits.One, 300, Handshake.None)
            mRtu.Modbus_setSerial(mCom)

            mRtu.nRetry = 3
            mRtu.Address = numModbusAddr.Value
            mRtu.Timeout = 1000

            ReDim registri(0)
            ' Register 42 holds 255 when the first counter option is selected and 0 otherwise.
            ' receiveModbus maps any nonzero value back to index 0.
            If ComboBoxAbilContatori.SelectedIndex = 0 Then
                registri(0) = 255
            Else
                registri(0) = 0
            End If
            If (mRtu.Write_Single_Register(42, registri(0)).Length = 0) Then
                sendModbusError(Nothing, sh)
                Return False
            End If
            pBar1.Value = 10

            ReDim registri(2)
            ' Registers 44 to 46 hold the sample count and two halves that add up to it, with the
            ' larger half first for odd counts. For example, 7 gives 7, 4, 3 and 6 gives 6, 3, 3.
            ' A count of 0 or 1 is sent as 1, 0, 0.
            If TrackBarNrCampioni.Value = 0 Or TrackBarNrCampioni.Value = 1 Then
                registri(0) = 1
                registri(1) = 0
                registri(2) = 0
            ElseIf (TrackBarNrCampioni.Value Mod 2) = 0 Then
                registri(0) = TrackBarNrCampioni.Value
                registri(1) = TrackBarNrCampioni.Value / 2
                registri(2) = TrackBarNrCampioni.Value / 2
            Else
                registri(0) = TrackBarNrCampioni.Value
                registri(1) = TrackBarNrCampioni.Value \ 2 + 1
                registri(2) = registri(1) - 1
            End If
            If (mRtu.Write_Multiple_Register(44, 3, registri).Length = 0) Then
                sendModbusError(Nothing, sh)
                Return (False)
            End If
            pBar1.Value = 20

            ' The eight presets fill registers 24 to 39, two registers each. This is the largest
            ' block, so its timeout is lowered to 600 ms from the 1000 ms used for the earlier
            ' writes.
            ReDim registri(15)
            setUnsignedLong(registri, 0, Preset1.Value)
            setUnsignedLong(registri, 2, Preset2.Value)
            setUnsignedLong(registri, 4, Preset3.Value)
            setUnsignedLong(registri, 6, Preset4.Value)
            setUnsignedLong(registri, 8, Preset5.Value)
            setUnsignedLong(registri, 10, Preset6.Value)
            setUnsignedLong(registri, 12, Preset7.Value)
            setUnsignedLong(registri, 14, Preset8.Value)
            mRtu.Timeout = 600
            If (mRtu.Write_Multiple_Register(24, 16, registri).Length = 0) Then
                sendModbusError(Nothing, sh)
                Return (False)
            End If
            pBar1.Value = 80

            ReDim registri(1)
            ' Register 40 is 255 when the first error mode is selected and 0 otherwise.
            If ComboBoxErrorMode.SelectedIndex <> 0 Then
                registri(0) = 0
            Else
                registri(0) = 255
            End If
            ' Register 41 packs the selected index of ComboBoxError1 to ComboBoxError8 into bits 0
            ' to 7, weighted 1, 2, 4 and so on. For example, indices 1, 0, 1 with the rest at 0
            ' give 5. receiveModbus tests the same bits, so each of these boxes is expected to
            ' hold index 0 or 1.
            registri(1) = ComboBoxError1.SelectedIndex + ComboBoxError2.SelectedIndex * 2 + ComboBoxError3.SelectedIndex * 4 + ComboBoxError4.SelectedIndex * 8 + ComboBoxError5.SelectedIndex * 16 + ComboBoxError6.SelectedIndex * 32 + ComboBoxError7.SelectedIndex * 64 + ComboBoxError8.SelectedIndex * 128
            If (mRtu.Write_Multiple_Register(40, 2, registri).Length = 0) Then
                sendModbusError(Nothing, sh)
                Return (False)
            End If


            ' Registers 47 to 50 hold the CAN address and the CAN baud index plus 1. They also
            ' hold new parity in the low byte with new address in the high byte, for example
            ' parity 2 and address 17 give 17 * 256 + 2 = 4354. The last register holds the new
            ' baud index plus 1 in the high byte and the delay in the low byte.
            ReDim registri(3)
            registri(0) = CANAddr.Value
            registri(1) = ComboBoxCANBaud.SelectedIndex + 1
            registri(2) = ComboBoxModbusNewParity.SelectedIndex + ModbusNewAddr.Value * 256
            registri(3) = (ComboBoxModbusNewBaud.SelectedIndex + 1) * 256 + ModbusNewDelay.Value
            If (mRtu.Write_Multiple_Register(47, 4, registri).Length = 0) Then
                sendModbusError(Nothing, sh)
                Return (False)
            End If

            ReDim registri(1)
            registri(0) = ComboBoxModbusFailMode.SelectedIndex
            registri(1) = TrackBarTimeoutFail.Value
            If (mRtu.Write_Multiple_Register(51, 2, registri).Length = 0) Then
                sendModbusError(Nothing, sh)
                Return (False)
            End If

            ' Register 200 gets two fixed values one after the other. Only the first write is
            ' checked for an empty reply; the result of the second is ignored.
            If (mRtu.Write_Single_Register(200, &HBAB0).Length = 0) Then
                sendModbusError(Nothing, sh)
                Return (False)
            Else
                mRtu.Write_Single_Register(200, &HC1A0)
            End If
            pBar1.Value = 100

            mCom.Serial_Close()
            If sh Then
                visualizzaMsg(My.Resources.SendOk)
            End If
            Return (True)
        Catch ex As Exception
            sendModbusError(ex, sh)
            Return (False)
        End Try
    End Function

    ''' <summary>
    ''' Shared failure path of sendModbus. It closes the port if it is open and, when sh is True,
    ''' shows the send error. ex is Nothing when the failure was an empty Modbus reply rather than
    ''' an exception.
    ''' </summary>
    Private Sub sendModbusError(ByRef ex As Exception, sh As Boolean)
        If mCom.Serial_isOpen Then
            mCom.Serial_Close()
        End If
        If sh Then
            visualizzaMsgErrore(My.Resources.SendErr, ex)
        End If
    End Sub
#End Region

#Region " Load strumento button function "
    ''' <summary>
    ''' Disables both load buttons and shows pBar2 while receiveModbus runs on the UI thread. On
    ''' success the wizard goes to step 10. On failure it goes back to step 1 and marks the status
    ''' as not connected. The buttons and the bar are restored either way.
    ''' </summary>
    Private Sub btnLoadStrum_Click(sender As System.Object, e As System.EventArgs) Handles btnLoadStrum.Click
        btnLoadFile.Enabled = False
        btnLoadStrum.Enabled = False
        pBar2.Value = 0
        pBar2.Visible = True

        If receiveModbus() Then
            stato = 10
            nuovaTab()
            btnIndietro.Enabled = True
            btnAvanti.Enabled = False
        Else
            stato = 1
            txtStato.Text = My.Resources.StNonConnesso
            nuovaTab()
            btnIndietro.Enabled = True
            btnAvanti.Enabled = False
        End If

        btnLoadFile.Enabled = True
        btnLoadStrum.Enabled = True
        pBar2.Value = 0
        pBar2.Visible = False
    End Sub

    ''' <summary>
    ''' Rebuilds a value from reply(ind) as the high word and reply(ind + 1) as the low word. The
    ''' 65536L literal makes the product a Long, so high words above 32767 do not overflow Integer
    ''' arithmetic. For example, 1 and 4464 give 70000.
    ''' </summary>
    Private Function getUnsignedLong(ByRef reply() As Integer, ind As Integer) As ULong
        Return reply(ind) * 65536L + reply(ind + 1)
    End Function

    ''' <summary>
    ''' Reads back the register blocks that sendModbus writes and sets the controls from them. It
    ''' returns False at the first empty reply or exception, after rcvModbusError has closed the
    ''' port and shown the error. Controls set before the failure keep their new values. Unlike
    ''' sendModbus, it always shows its messages.
    ''' </summary>
    Private Function receiveModbus() As Boolean
        Dim baud As String
        Dim serialParity As Parity
        Dim registri() As Integer
        Try
            If mCom.Serial_isOpen Then
                mCom.Serial_Close()
            End If

            baud = cmbModbusBaud.Items.Item(cmbModbusBaud.SelectedIndex)
            baud = baud.Substring(0, baud.IndexOf(" "))
            If cmbModbusParity.SelectedIndex = 0 Then
                serialParity = Parity.None
            ElseIf (cmbModbusParity.SelectedIndex = 2) Then
                serialParity = Parity.Even
            Else
                serialParity = Parity.Odd
            End If

            mCom.Serial_Open(cmbModbusCom.Items.Item(cmbModbusCom.SelectedIndex), baud, serialParity, 8, StopBits.One, 300, Handshake.None)
            mRtu.Modbus_setSerial(mCom)

            mRtu.nRetry = 3
            mRtu.Address = numModbusAddr.Value
            mRtu.Timeout = 300

            ' Reads registers 42 to 44. Element 0 is the counter setting, kept in FiltMask18 as
            ' well as in the combo box. Element 2 is register 44, the sample count that sendModbus
            ' writes first in its three-register block.
            registri = mRtu.Read_Holding_Registers(42, 3)
            If (registri.Length = 0) Then
                rcvModbusError(Nothing)
                Return (False)
            End If
            FiltMask18 = registri(0)
            TrackBarNrCampioni.Value = registri(2)
            If FiltMask18 = 0 Then
                ComboBoxAbilContatori.SelectedIndex = 1
            Else
                ComboBoxAbilContatori.SelectedIndex = 0
            End If

            mRtu.Timeout = 600

            registri = mRtu.Read_Holding_Registers(24, 16)
            If (registri.Length = 0) Then
                rcvModbusError(Nothing)
                Return (False)
            Else
                Preset1.Value = getUnsignedLong(registri, 0)
                Preset2.Value = getUnsignedLong(registri, 2)
                Preset3.Value = getUnsignedLong(registri, 4)
                Preset4.Value = getUnsignedLong(registri, 6)
                Preset5.Value = getUnsignedLong(registri, 8)
                Preset6.Value = getUnsignedLong(registri, 10)
                Preset7.Value = getUnsignedLong(registri, 12)
                Preset8.Value = getUnsignedLong(registri, 14)
            End If

            ' Register 40 and the bits of register 41 are decoded the reverse way from sendModbus,
            ' with each set bit giving index 1 in its error box.
            registri = mRtu.Read_Holding_Registers(40, 2)
            If (registri.Length = 0) Then
                rcvModbusError(Nothing)
                Return (False)
            Else
                If registri(0) <> 0 Then
                    ComboBoxErrorMode.SelectedIndex = 0
                Else
                    ComboBoxErrorMode.SelectedIndex = 1
                End If
                If (registri(1) And 1) Then
                    ComboBoxError1.SelectedIndex = 1
                Else
                    ComboBoxError1.SelectedIndex = 0
                End If
                If (registri(1) And 2) Then
                    ComboBoxError2.SelectedIndex = 1
                Else
                    ComboBoxError2.SelectedIndex = 0
                End If
                If (registri(1) And 4) Then
                    ComboBoxError3.SelectedIndex = 1
                Else
                    ComboBoxError3.SelectedIndex = 0
                End If
                If (registri(1) And 8) Then
                    ComboBoxError4.SelectedIndex = 1
                Else
                    ComboBoxError4.SelectedIndex = 0
                End If
                If (registri(1) And 16) Then
                    ComboBoxError5.SelectedIndex = 1
                Else
                    ComboBoxError5.SelectedIndex = 0
                End If
                If (registri(1) And 32) Then
                    ComboBoxError6.SelectedIndex = 1
                Else
                    ComboBoxError6.SelectedIndex = 0
                End If
                If (registri(1) And 64) Then
                    ComboBoxError7.SelectedIndex = 1
                Else
                    ComboBoxError7.SelectedIndex = 0
                End If
                If (registri(1) And 128) Then
                    ComboBoxError8.SelectedIndex = 1
                Else
                    ComboBoxError8.SelectedIndex = 0
                End If
            End If

            ' Registers 51 and 52 are read before 47 to 50, the reverse of the write order. Each
            ' block stands alone, so the order has no effect on the values.
            registri = mRtu.Read_Holding_Registers(51, 2)
            If (registri.Length = 0) Then
                rcvModbusError(Nothing)
                Return (False)
            End If
            ComboBoxModbusFailMode.SelectedIndex = registri(0)
            TrackBarTimeoutFail.Value = registri(1)

            registri = mRtu.Read_Holding_Registers(47, 4)
            If (registri.Length = 0) Then
                rcvModbusError(Nothing)
                Return (False)
            End If
            ' The index fields were stored plus 1, so 1 is subtracted here. The two packed
            ' registers are split into their high byte (\ 256) and low byte (And 255).
            CANAddr.Value = registri(0)
            ComboBoxCANBaud.SelectedIndex = registri(1) - 1
            ModbusNewAddr.Value = registri(2) \ 256
            ComboBoxModbusNewParity.SelectedIndex = registri(2) And 255
            ComboBoxModbusNewBaud.SelectedIndex = registri(3) \ 256 - 1
            ModbusNewDelay.Value = registri(3) And 255

            ' The progress bar is advanced only after every read has finished, so it does not show
            ' progress during the transfer.
            pBar2.Value = 10
            pBar2.Value = 50
            pBar2.Value = 90
            pBar2.Value = 100
            mCom.Serial_Close()

            ' Protocol type and parameter source are not part of the registers read here. They are
            ' cleared to no selection so that values from an earlier load are not kept.
            ComboBoxProtType.SelectedIndex = -1
            ComboBoxParamFrom.SelectedIndex = -1

            visualizzaMsg(My.Resources.ReadOk)
            Return (True)
        Catch ex As Exception
            rcvModbusError(ex)
            Return (False)
        End Try
    End Function

    ''' <summary>
    ''' Shared failure path of receiveModbus. It closes the port if it is open and always shows the
    ''' read error, with ex Nothing for an empty reply.
    ''' </summary>
    Private Sub rcvModbusError(ex As Exception)
        If mCom.Serial_isOpen Then
            mCom.Serial_Close()
        End If
        visualizzaMsgErrore(My.Resources.ReadErr, ex)
    End Sub
#End Region

#Region " Send to instrument button function"
    ''' <summary>
    ''' In offline mode the instrument must first be found by ricercaOffline. If it is not found,
    ''' the wizard returns to step 1, resets parity and baud to their first entries, runs
    ''' Timer2_action once right away and starts Timer2 for further attempts.
    ''' </summary>
    Private Sub btnSendStrum_Click(sender As System.Object, e As System.EventArgs) Handles btnSendStrum.Click
        If offline Then
            If Not ricercaOffline() Then
                stato = 1
                txtStato.Text = My.Resources.StNonConnesso
                nuovaTab()
                btnIndietro.Enabled = False
                btnAvanti.Enabled = True
                cmbModbusParity.SelectedIndex = 0
                cmbModbusBaud.SelectedIndex = 0
                Timer2_action()
                Timer2.Start()
                Return
            End If
        End If

        btnChangeCfg.Enabled = False
        btnSendStrum.Enabled = False
        pBar3.Value = 0
        pBar3.Visible = True

        ' The result of sendModbus is ignored here, because it has already shown its own success
        ' or error message with sh at its default of True.
        sendModbus(pBar3)

        btnChangeCfg.Enabled = True
        btnSendStrum.Enabled = True
        pBar3.Value = 0
        pBar3.Visible = False
        ' The page is refreshed for the current step, which this handler does not change.
        nuovaTab()
    End Sub
#End Region

#Region " Change configuration button function "
    ''' <summary>
    ''' Goes back to step 3, with stato3 preparing that step before nuovaTab shows it. Both Back and
    ''' Next are enabled there.
    ''' </summary>
    Private Sub btnChangeCfg_Click(sender As System.Object, e As System.EventArgs) Handles btnChangeCfg.Click
        stato = 3
        stato3()
        nuovaTab()
        btnIndietro.Enabled = True
        btnAvanti.Enabled = True
    End Sub
#End Region

End Class
