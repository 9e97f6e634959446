' Output toggling for a Modbus RTU module: each ButtonOut click reads holding register 4 through
' mRtu, flips one bit, updates the matching LED picture and writes the whole register back. Timer4
' is stopped for the whole read-modify-write and restarted on every exit path. Button OutN drives
' bit N-1, from mask 2 for ButtonOut2 to mask &H80 for ButtonOut8, shown on PictureIN18 to
' PictureIN24. The two combo boxes hand their changes to stato13 and stato14, and the help menu
' calls showHelp.
Option Strict Off
Option Explicit On

Partial Public Class Procedura_guidata
    Inherits System.Windows.Forms.Form

    'Richiesto da Progettazione Windows Form

    Private Sub ButtonOut2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOut2.Click
        ' Only element 0 is used; the array returned by the read replaces the one dimensioned
        ' here.
        Dim buffer_reg(1) As Integer
        Timer4.Stop()
        ' A single register is read, so on success element 0 holds the current state of all output
        ' bits in one word.
        buffer_reg = mRtu.Read_Holding_Registers(4, 1)
        ' No reply leaves the outputs as they are; polling resumes and reports a lost module.
        If buffer_reg.Length = 0 Then
            Timer4.Start()
            Exit Sub
        End If
        ' With Option Strict Off the masked Integer counts as True when nonzero, so this tests
        ' whether bit 1 is set. For register 6 (bits 1 and 2): 6 And 2 = 2, so the bit is cleared
        ' with 6 And &HFFFFFFFD = 4 and the LED is shown off.
        If (buffer_reg(0) And 2) Then
            ' The hex literal is an Integer with every bit set except bit 1, so only this output
            ' changes and the others keep their state.
            buffer_reg(0) = buffer_reg(0) And &HFFFFFFFD
            PictureIN18.BackgroundImage = My.Resources.led_spento
        Else

            ' With the bit clear, for example register 4, the result is 4 Or 2 = 6 and the LED is
            ' shown on.
            buffer_reg(0) = buffer_reg(0) Or 2
            PictureIN18.BackgroundImage = My.Resources.led_acceso

        End If
        ' The whole word is written back, so the outputs of the other buttons keep the values just
        ' read.
        mRtu.Write_Single_Register(4, buffer_reg(0))
        Timer4.Start()
    End Sub

    ''' <summary>
    ''' Same read-toggle-write sequence as ButtonOut2, on bit 2 (mask 4) with PictureIN19.
    ''' </summary>
    Private Sub ButtonOut3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOut3.Click
        Dim buffer_reg(1) As Integer
        Timer4.Stop()
        buffer_reg = mRtu.Read_Holding_Registers(4, 1)
        If buffer_reg.Length = 0 Then
            Timer4.Start()
            Exit Sub
        End If
        If (buffer_reg(0) And 4) Then
            buffer_reg(0) = buffer_reg(0) And &HFFFFFFFB
            PictureIN19.BackgroundImage = My.Resources.led_spento
        Else

            buffer_reg(0) = buffer_reg(0) Or 4
            PictureIN19.BackgroundImage = My.Resources.led_acceso

        End If
        mRtu.Write_Single_Register(4, buffer_reg(0))
        Timer4.Start()
    End Sub

    ''' <summary>
    ''' Bit 3 (mask 8) with PictureIN20.
    ''' </summary>
    Private Sub ButtonOut4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOut4.Click
        Dim buffer_reg(1) As Integer
        Timer4.Stop()
        buffer_reg = mRtu.Read_Holding_Registers(4, 1)
        If buffer_reg.Length = 0 Then
            Timer4.Start()
            Exit Sub
        End If
        If (buffer_reg(0) And 8) Then
            buffer_reg(0) = buffer_reg(0) And &HFFFFFFF7
            PictureIN20.BackgroundImage = My.Resources.led_spento

        Else
            buffer_reg(0) = buffer_reg(0) Or 8
            PictureIN20.BackgroundImage = My.Resources.led_acceso
        End If
        mRtu.Write_Single_Register(4, buffer_reg(0))
        Timer4.Start()
    End Sub

    Private Sub ButtonOut5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOut5.Click
        Dim buffer_reg(1) As Integer
        Timer4.Stop()
        buffer_reg = mRtu.Read_Holding_Registers(4, 1)
        If buffer_reg.Length = 0 Then
            Timer4.Start()
            Exit Sub
        End If
        If (buffer_reg(0) And 16) Then
            buffer_reg(0) = buffer_reg(0) And &HFFFFFFEF
            PictureIN21.BackgroundImage = My.Resources.led_spento

        Else

            buffer_reg(0) = buffer_reg(0) Or 16
            PictureIN21.BackgroundImage = My.Resources.led_acceso

        End If
        mRtu.Write_Single_Register(4, buffer_reg(0))
        Timer4.Start()
    End Sub

    ''' <summary>
    ''' Bit 5 (mask 32) with PictureIN22.
    ''' </summary>
    Private Sub ButtonOut6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOut6.Click
        Dim buffer_reg(1) As Integer
        Timer4.Stop()
        buffer_reg = mRtu.Read_Holding_Registers(4, 1)
        If buffer_reg.Length = 0 Then
            Timer4.Start()
            Exit Sub
        End If
        If (buffer_reg(0) And 32) Then
            buffer_reg(0) = buffer_reg(0) And &HFFFFFFDF
            PictureIN22.BackgroundImage = My.Resources.led_spento

        Else
            buffer_reg(0) = buffer_reg(0) Or 32
            PictureIN22.BackgroundImage = My.Resources.led_acceso
        End If
        mRtu.Write_Single_Register(4, buffer_reg(0))
        Timer4.Start()
    End Sub

    Private Sub ButtonOut7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOut7.Click
        Dim buffer_reg(1) As Integer
        Timer4.Stop()
        buffer_reg = mRtu.Read_Holding_Registers(4, 1)
        If buffer_reg.Length = 0 Then
            Timer4.Start()
            Exit Sub
        End If
        ' &H40 and the decimal 64 in the Else branch are the same mask for bit 6.
        If (buffer_reg(0) And &H40) Then
            buffer_reg(0) = buffer_reg(0) And &HFFFFFFBF
            PictureIN23.BackgroundImage = My.Resources.led_spento

        Else
            buffer_reg(0) = buffer_reg(0) Or 64
            PictureIN23.BackgroundImage = My.Resources.led_acceso
        End If
        mRtu.Write_Single_Register(4, buffer_reg(0))
        Timer4.Start()
    End Sub

    ''' <summary>
    ''' Bit 7 (mask &amp;H80) with PictureIN24; &amp;HFFFFFF7F clears only that bit.
    ''' </summary>
    Private Sub ButtonOut8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOut8.Click
        Dim buffer_reg(1) As Integer
        Timer4.Stop()
        buffer_reg = mRtu.Read_Holding_Registers(4, 1)
        If buffer_reg.Length = 0 Then
            Timer4.Start()
            Exit Sub
        End If
        If (buffer_reg(0) And &H80) Then
            buffer_reg(0) = buffer_reg(0) And &HFFFFFF7F
            PictureIN24.BackgroundImage = My.Resources.led_spento

        Else
            buffer_reg(0) = buffer_reg(0) Or &H80
            PictureIN24.BackgroundImage = My.Resources.led_acceso
        End If
        mRtu.Write_Single_Register(4, buffer_reg(0))
        Timer4.Start()
    End Sub

    Private Sub ComboBoxErrorMode_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxErrorMode.SelectedIndexChanged
        ' SelectedIndexChanged also fires when the index is set from code, so stato13 runs on
        ' those changes too.
        stato13()
    End Sub

    Private Sub ComboBoxModbusFailMode_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxModbusFailMode.SelectedIndexChanged
        ' As with the error mode box, every change of selection runs stato14.
        stato14()
    End Sub

    Private Sub HelpToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripMenuItem1.Click
        showHelp()
    End Sub

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components stays Nothing when the designer holds no components; when disposing is False
        ' only the base class cleanup runs.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
End Class
