' Runs a step-by-step setup wizard in which the integer stato picks the single tab page on show,
' and the Forward and Back handlers move between states and prepare each page. Connection checks
' open the shared mCom serial port and use mRtu to read two holding registers. A device counts as
' found only if the high byte of the first register is 34. Automatic search runs one probe per
' Timer3 tick, stepping through the address ranges listed in the default file's "AUTOMATIC SEARCH"
' section, across every serial port. The configuration is saved to an INI-style file, with each
' combo box stored as its text plus its index.
Imports System.IO.Ports

Partial Public Class Procedura_guidata
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' These section and key names are passed to clsINI; the GENERAL section of inifile holds the
    ''' working directory read in Load and the language written by cambiaLingua.
    ''' </summary>
    Public Shared sezGenerale As String = "GENERAL"
    Public Shared sezHelp As String = "HELP-"
    Public Shared keyWkDir As String = "WORKING DIR"
    Public Shared keyLang As String = "LANGUAGE"
    Public Shared keyStart As String = "FIRSTSTART"
    Public Shared keyUpdate As String = "UPDATE"
    Public Shared keyUpdateName As String = "UPDATE-NAME"
    ''' <summary>
    ''' The defaults file sits in the executable's folder; Load reads its "AUTOMATIC SEARCH" section
    ''' into ra_values, which sets the automatic search ranges.
    ''' </summary>
    Public Shared default_ini As String = IO.Path.Combine(IO.Path.GetDirectoryName(Application.ExecutablePath), "default.zc16di8do")
    ''' <summary>
    ''' Shows the message form modally in mode 2, placed using this form's location and size; it
    ''' returns True only when the dialog closes with OK, so any other result gives False.
    ''' </summary>
    Public Function visualizzaConfermaMsg(ByVal s As String) As Boolean
        Dim msgform As New frmVisualizzaMessaggio(2, s, Me.Location, Me.Size)
        If msgform.ShowDialog = DialogResult.OK Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Shows the message form modally in mode 1 and blocks until the user closes it.
    ''' </summary>
    Public Sub visualizzaMsg(ByVal s As String)
        Dim msgform As New frmVisualizzaMessaggio(1, s, Me.Location, Me.Size)
        msgform.ShowDialog()
    End Sub

    ''' <summary>
    ''' Shows the caller's text first; if ex is given, a second dialog then shows ex.ToString, which
    ''' includes the exception type, message and stack trace. With Nothing, only the first dialog
    ''' appears.
    ''' </summary>
    Public Sub visualizzaMsgErrore(ByVal s As String, ByVal ex As Exception)
        Dim msgform As New frmVisualizzaMessaggio(1, s, Me.Location, Me.Size)
        msgform.ShowDialog()
        If ex IsNot Nothing Then
            Dim msgform2 As New frmVisualizzaMessaggio(1, ex.ToString, Me.Location, Me.Size)
            msgform2.ShowDialog()
        End If
    End Sub
    Private Sub Procedura_guidata_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Moves every designed page into tabs in its original order, always taking index 0 because
        ' each RemoveAt shifts the rest down; pages A, B, C end as tabs(0..2) = A, B, C. Since
        ' tabs(stato) is indexed later by states up to 14, the designer must hold at least 15
        ' pages.
        ReDim tabs(TabControl1.TabCount - 1)
        For i As Integer = 0 To TabControl1.TabCount - 1
            tabs(i) = TabControl1.TabPages(0)
            TabControl1.TabPages.RemoveAt(0)
        Next


        stato = 0

        ' The wizard starts with only the state 0 page visible, and the page caption is blanked so
        ' no tab header text shows.
        TabControl1.TabPages.Add(tabs(stato))
        TabControl1.TabPages(0).Text = ""
        btnIndietro.Enabled = False
        btnAvanti.Enabled = True

        ButtonHome.Enabled = True

        cmbModbusParity.SelectedIndex = 0
        cmbModbusBaud.SelectedIndex = 0

        txtStato.Text = My.Resources.StNonConnesso

        Dim ver As Version = Reflection.Assembly.GetExecutingAssembly().GetName.Version()
        ' Minor and Build are joined with no separator, so version 1.2.5 displays as "VER 1.25".
        Label_versione.Text = String.Format("VER {0}.{1}{2}", ver.Major, ver.Minor, ver.Build)

        ' A missing working directory gives an empty string; it becomes the initial folder of the
        ' save dialog. Each ra_values entry must read "baudIndex,parity,min-max" for the search
        ' code to parse it.
        wkdir = clsINI.INI_LEGGI(inifile, sezGenerale, keyWkDir, "")
        ra_values = clsINI.INI_LEGGI(default_ini, "AUTOMATIC SEARCH")

    End Sub

    ''' <summary>
    ''' Stores the chosen culture only when the dialog returns OK, and b decides whether the restart
    ''' warning appears; the running interface language is not changed here.
    ''' </summary>
    Private Sub cambiaLingua(ByVal b As Boolean)
        Dim f As New frmSelezioneLinguaggio(cult)
        Dim r = f.ShowDialog()
        If r = DialogResult.OK Then
            clsINI.INI_SCRIVI(inifile, sezGenerale, keyLang, f.cult)
            If b Then
                visualizzaMsg(My.Resources.avvertimentoRestart)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Packs two characters per 16-bit word, with the first character in the low byte and the
    ''' second in the high byte; an odd length is padded with a NUL. For example, "AB" gives
    ''' 66*256+65 = 16961. An empty string writes nothing, and reply must have room from pos for
    ''' half the padded length.
    ''' </summary>
    Private Sub buildWord(ByRef reply() As Integer, ByVal pos As Integer, ByVal s As String)
        Dim i As Integer
        If (s.Length Mod 2 <> 0) Then
            s = s & vbNullChar
        End If
        For i = 0 To s.Length / 2 - 1
            reply(pos + i) = (Asc(s(2 * i + 1)) * 256) + Asc(s(2 * i))
        Next
    End Sub

    ''' <summary>
    ''' Divides by 2^nr_bit after widening to Long, so 1000 shifted right by 3 gives 125.
    ''' </summary>
    Private Function Right_Shift(ByVal valore As UInteger, ByVal nr_bit As Integer) As UInteger
        Return CLng(valore) \ Math.Pow(2, nr_bit)
    End Function

    ''' <summary>
    ''' Multiplies by 2^nr_bit after widening to Long, so 5 shifted left by 4 gives 80.
    ''' </summary>
    Private Function Left_Shift(ByVal valore As UInteger, ByVal nr_bit As Integer) As UInteger
        ' A product above UInteger.MaxValue throws OverflowException on return.
        Return CLng(valore) * Math.Pow(2, nr_bit)
    End Function
    ''' <summary>
    ''' A successful checkConnected leaves mCom open, so the port is closed here when the form goes
    ''' away.
    ''' </summary>
    Private Sub Procedura_guidata_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        If mCom.Serial_isOpen Then
            mCom.Serial_Close()
        End If
    End Sub

    ''' <summary>
    ''' The forward transitions are 0→1, 3→5, 5→6, 6→13, 13→14 or 7, and 14→7; state 4 runs the
    ''' manual connection test instead. Any other state keeps stato, yet nuovaTab still re-adds the
    ''' same page.
    ''' </summary>
    Private Sub btnAvanti_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAvanti.Click
        If stato = 0 Then
            stato = 1
            btnIndietro.Enabled = True
            btnAvanti.Enabled = False

            txtStato.Text = My.Resources.StNonConnesso
        ElseIf stato = 4 Then
            ' Clears offline mode first, so the buttons that need a device are enabled again.
            setOffline(False)

            Try
                ' The baud is the text before the first space, so an item such as "9600 x" gives
                ' "9600". With no port or baud selected, Items(-1) throws and the Catch reports no
                ' connection.
                Dim baud As String = cmbModbusBaud.Items(cmbModbusBaud.SelectedIndex)
                baud = baud.Substring(0, baud.IndexOf(" "))
                If checkConnected(cmbModbusCom.Items(cmbModbusCom.SelectedIndex), baud, cmbModbusParity.SelectedIndex, numModbusAddr.Value) Then
                    visualizzaMsg(My.Resources.TrovatoZC_16DI8DO)
                    showStatoConnesso()

                    ' On success the wizard jumps to state 8 and the port stays open for later
                    ' operations.
                    stato = 8
                    btnAvanti.Enabled = False
                    btnIndietro.Enabled = True

                Else
                    visualizzaMsg(My.Resources.NonConnessoaZC16DI8DO)
                    showStatoDisconnesso()
                End If
            Catch ex As Exception
                visualizzaMsg(My.Resources.NonConnessoaZC16DI8DO)
                showStatoDisconnesso()
            End Try
        ElseIf stato = 3 Then
            stato = 5
            btnAvanti.Enabled = True
            btnIndietro.Enabled = True
        ElseIf stato = 5 Then

            stato = 6
            Stato6()
            btnAvanti.Enabled = True
            btnIndietro.Enabled = True
        ElseIf stato = 6 Then
            stato = 13
            stato13()
            btnAvanti.Enabled = True
            btnIndietro.Enabled = True
        ElseIf stato = 13 Then
            ' Protocol index 0 goes through the timeout page 14 before page 7; any other index
            ' goes straight to page 7. Back mirrors this choice from state 7.
            If ComboBoxProtType.SelectedIndex = 0 Then
                stato = 14
                stato14()
                btnAvanti.Enabled = True
                btnIndietro.Enabled = True
            Else
                stato = 7
                stato7()
                btnAvanti.Enabled = False
                btnIndietro.Enabled = True
            End If
        ElseIf stato = 14 Then
            stato = 7
            stato7()
            btnAvanti.Enabled = False
            btnIndietro.Enabled = True
        End If
        ' Runs on every click, so the shown page always matches stato even when no branch matched.
        nuovaTab()
    End Sub

    Private Sub showStatoConnesso()
        txtStato.Text = My.Resources.StConnesso
        ' fw is the second register read by the last successful checkConnected, and it is appended
        ' with no separator.
        txtStato.Text += String.Format("{0}", fw)
    End Sub

    Private Sub showStatoDisconnesso()
        txtStato.Text = My.Resources.StNonConnesso
    End Sub


    ''' <summary>
    ''' Filter length comes from the sample count: value 1 gives a fixed 2100, and otherwise
    ''' 1/(value*0.00024), so value 4 gives about 1041.67. The number is converted implicitly to
    ''' text.
    ''' </summary>
    Private Sub stato3()
        If (TrackBarNrCampioni.Value = 1) Then
            TextBoxFilterLength.Text = 2100
        Else
            TextBoxFilterLength.Text = 1 / (TrackBarNrCampioni.Value * 0.00024)
        End If
    End Sub


    ''' <summary>
    ''' If the parameter source is index 0, both protocol groups are disabled; otherwise only the
    ''' group matching the protocol type, Modbus for index 0, is enabled.
    ''' </summary>
    Private Sub Stato6()
        If ComboBoxParamFrom.SelectedIndex = 0 Then
            DratefenGroupBoxModbusProt.Enabled = False
            DratefenGroupBoxCANProt.Enabled = False
        Else
            If ComboBoxProtType.SelectedIndex = 0 Then
                DratefenGroupBoxCANProt.Enabled = False
                DratefenGroupBoxModbusProt.Enabled = True

            Else
                DratefenGroupBoxModbusProt.Enabled = False
                DratefenGroupBoxCANProt.Enabled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' The SW2 and SW4 pictures show off for protocol index 0 and on otherwise. The SW1 picture
    ''' appears only when the parameter source is not index 0; in that case the address and baud
    ''' labels are hidden.
    ''' </summary>
    Private Sub stato7()
        If ComboBoxProtType.SelectedIndex = 0 Then
            Picture1_SW2.BackgroundImage = My.Resources.dip1_off_new
            Picture1_SW4.BackgroundImage = My.Resources.dip1_off_new
        Else
            Picture1_SW2.BackgroundImage = My.Resources.dip1_on_new
            Picture1_SW4.BackgroundImage = My.Resources.dip1_on_new
        End If
        If ComboBoxParamFrom.SelectedIndex = 0 Then
            Picture1_SW1.Visible = False
            Label_addr_sw1.Visible = True
            Label_baud_sw1.Visible = True
        Else
            Picture1_SW1.Visible = True
            Label_addr_sw1.Visible = False
            Label_baud_sw1.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' The safety-value group is editable only for error mode index 0.
    ''' </summary>
    Private Sub stato13()
        If ComboBoxErrorMode.SelectedIndex = 0 Then
            DratefenGroupBoxValoriSicurezza.Enabled = True
        Else
            DratefenGroupBoxValoriSicurezza.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' The timeout is shown as the trackbar value divided by 10, so 25 gives 2.5 with the current
    ''' culture's decimal separator. The timeout group is disabled for fail mode index 0.
    ''' </summary>
    Private Sub stato14()
        TextBoxTimeout.Text = String.Format("{0}", TrackBarTimeoutFail.Value / 10)
        If ComboBoxModbusFailMode.SelectedIndex = 0 Then
            DratefenGroupBoxTimeout.Enabled = False
        Else
            DratefenGroupBoxTimeout.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Applies the same protocol-to-DIP-switch mapping as stato7, but to the clone page pictures.
    ''' </summary>
    Private Sub stato11()

        If ComboBoxProtType.SelectedIndex = 0 Then
            PictureBoxClonaSW2.BackgroundImage = My.Resources.dip1_off_new
            PictureBoxClonaSW4.BackgroundImage = My.Resources.dip1_off_new
        Else
            PictureBoxClonaSW2.BackgroundImage = My.Resources.dip1_on_new
            PictureBoxClonaSW4.BackgroundImage = My.Resources.dip1_on_new
        End If
    End Sub

    ''' <summary>
    ''' Assumes exactly one page is present, which Load sets up and each call keeps. A stato outside
    ''' the tabs array throws here.
    ''' </summary>
    Private Sub nuovaTab()
        TabControl1.TabPages.RemoveAt(0)
        TabControl1.TabPages.Add(tabs(stato))
        TabControl1.TabPages(0).Text = ""
    End Sub

    ''' <summary>
    ''' Returns True when a module answers at one of the ports, False otherwise.
    ''' </summary>
    Private Function ricercaOffline() As Boolean
        ' Sort followed by Reverse lists ports in descending text order: COM1, COM3, COM10 become
        ' COM3, COM10, COM1.
        Dim board_table() As String = mCom.Get_Serial()
        Array.Sort(board_table)
        Array.Reverse(board_table)
        If board_table.Length > 0 Then

            cmbModbusCom.Items.Clear()
            cmbModbusCom.Items.AddRange(board_table)
            cmbModbusCom.SelectedIndex = 0

            ' Probes each port at 2400 baud, parity 0 and address 1, and stops at the first one
            ' that answers, selecting it in the combo box. That port is left open.
            For i As Integer = 0 To board_table.Length - 1
                If checkConnected(board_table(i), 2400, 0, 1) Then
                    cmbModbusCom.SelectedIndex = i
                    txtStato.Text = My.Resources.StNonConnesso
                    Return True
                End If
            Next
        End If
        txtStato.Text = My.Resources.StNonConnesso

        Return False
    End Function

    ''' <summary>
    ''' Shows the search page (state 2) and disables both navigation buttons while the search runs.
    ''' This is why Back has no branch for state 2.
    ''' </summary>
    Private Sub btnRicercaAut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRicercaAut.Click
        setOffline(False)
        stato = 2
        nuovaTab()
        setOffline(False)
        btnIndietro.Enabled = False
        btnAvanti.Enabled = False
        pBarRicercaAut.Value = 0

        ricautAddr = 1
        ricautBaud = 0
        ricautParity = 0

        ricautComs = mCom.Get_Serial()
        Array.Sort(ricautComs)
        Array.Reverse(ricautComs)
        If ricautComs.Length > 0 Then
            ricautIndCom = 0

            ra_index = 0
            ra_newAddr = False

            Dim n As Integer = 0
            ' Skipping past two commas leaves "min-max", which counts max-min+1 addresses. Entries
            ' "0,0,1-10" and "2,2,1-5" give n = 15, so ra_total is 45 with three ports.
            For i As Integer = 0 To ra_values.Length - 1
                Dim s As String = ra_values(i)
                s = s.Substring(s.IndexOf(",") + 1)
                s = s.Substring(s.IndexOf(",") + 1)
                Dim pmin As String = s.Substring(0, s.IndexOf("-"))
                Dim pmax As String = s.Substring(s.IndexOf("-") + 1)
                n += CInt(pmax) - CInt(pmin) + 1
            Next

            ' ra_tent counts attempts from 1 and drives the progress bar in Timer3_Tick.
            ra_total = ricautComs.Length * n
            ra_tent = 1

            ' Each tick does a single probe, so the message loop runs between attempts and the
            ' progress bar can redraw.
            Timer3.Start()

        Else
            ' With no serial ports, the search ends at once and returns to the connection choice
            ' page.
            stato = 1
            txtStato.Text = My.Resources.StNonConnesso
            nuovaTab()
            btnIndietro.Enabled = True
            btnAvanti.Enabled = False

        End If
    End Sub

    ''' <summary>
    ''' Timer2_action runs once straight away, so the manual page is filled without waiting for the
    ''' first timer interval.
    ''' </summary>
    Private Sub btnRicercaMan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRicercaMan.Click
        stato = 4
        nuovaTab()
        btnIndietro.Enabled = True
        btnAvanti.Enabled = True
        Timer2_action()
        Timer2.Start()
        setOffline(False)
    End Sub

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Timer2_action()
    End Sub


    ''' <summary>
    ''' Every call first closes any open port, so only the port under test is ever open. The shared
    ''' mCom and mRtu are set up here for all later Modbus traffic: 8 data bits, one stop bit, no
    ''' handshake, one retry, a 300 Modbus timeout and the given address.
    ''' </summary>
    Private Function checkConnected(ByVal com As String, ByVal baud As Integer, ByVal p As Integer, ByVal addr As Integer) As Boolean
        Try

            If mCom.Serial_isOpen Then
                mCom.Serial_Close()
            End If

            Dim serialParity As Parity
            ' Parity code 0 maps to None and 2 to Even; any other value, 1 included, maps to Odd.
            If p = 0 Then
                serialParity = Parity.None
            ElseIf p = 2 Then
                serialParity = Parity.Even
            Else
                serialParity = Parity.Odd
            End If
            mCom.Serial_Open(com, baud, serialParity, 8, StopBits.One, 100, Handshake.None)
            mRtu.Modbus_setSerial(mCom)
            mRtu.nRetry = 1
            mRtu.Timeout = 300
            mRtu.Address = addr

            Dim res() As Integer = mRtu.Read_Holding_Registers(0, 2)
            ' Success needs exactly two words with a first-word high byte of 34; 8705 (34*256+1)
            ' passes and 8449 fails. The port stays open only on success and is closed on failure
            ' or exception.
            If res.Length = 2 Then
                If (res(0) \ 256 = 34) Then
                    fw = res(1)
                    Return True
                End If
            End If
            mCom.Serial_Close()

            Return False
        Catch ex As Exception
            If mCom.Serial_isOpen Then
                mCom.Serial_Close()
            End If
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Back reverses the forward steps. States 8 to 12 return to 8 or 10, 4 and 8 return to 1, and
    ''' 12 also stops all three timers.
    ''' </summary>
    Private Sub btnIndietro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIndietro.Click
        If stato = 0 Then
            stato = 0
            btnIndietro.Enabled = False
            btnAvanti.Enabled = True
        ElseIf stato = 1 Then
            stato = 0
            btnIndietro.Enabled = False
            btnAvanti.Enabled = True

            txtStato.Text = My.Resources.StNonConnesso
        ElseIf stato = 3 Then
            stato = 1
            btnIndietro.Enabled = True
            btnAvanti.Enabled = False
            txtStato.Text = My.Resources.StNonConnesso
        ElseIf stato = 4 Then
            stato = 1
            btnIndietro.Enabled = True
            btnAvanti.Enabled = False
            txtStato.Text = My.Resources.StNonConnesso
        ElseIf stato = 5 Then
            stato = 3
            stato3()
            btnIndietro.Enabled = True
            btnAvanti.Enabled = True

        ElseIf stato = 6 Then
            stato = 5
            btnIndietro.Enabled = True
            btnAvanti.Enabled = True
        ElseIf stato = 7 Then
            If ComboBoxProtType.SelectedIndex = 0 Then
                stato = 14
                stato14()
                btnIndietro.Enabled = True
                btnAvanti.Enabled = True
            Else
                stato = 13
                stato13()
                btnIndietro.Enabled = True
                btnAvanti.Enabled = True

            End If
        ElseIf stato = 8 Then
            stato = 1
            btnIndietro.Enabled = True
            btnAvanti.Enabled = False
            txtStato.Text = My.Resources.StNonConnesso
        ElseIf stato = 9 Then
            stato = 8
            btnIndietro.Enabled = True
            btnAvanti.Enabled = False

        ElseIf stato = 10 Then
            stato = 8
            btnIndietro.Enabled = True
            btnAvanti.Enabled = False
        ElseIf stato = 11 Then
            stato = 10
            btnIndietro.Enabled = True
            btnAvanti.Enabled = False
        ElseIf stato = 12 Then
            stato = 8
            btnIndietro.Enabled = True
            btnAvanti.Enabled = False
            Timer2.Stop()
            Timer3.Stop()
            Timer4.Stop()
        ElseIf stato = 14 Then
            stato = 13
            stato13()
            btnIndietro.Enabled = True
            btnAvanti.Enabled = True
        ElseIf stato = 13 Then
            stato = 6
            Stato6()
            btnIndietro.Enabled = True
            btnAvanti.Enabled = True
        End If
        nuovaTab()
    End Sub


    ''' <summary>
    ''' Offline mode skips the connection and jumps to the state 8 page; setOffline(True) turns off
    ''' the actions that need a device.
    ''' </summary>
    Private Sub btnOffline_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOffline.Click
        stato = 8
        nuovaTab()
        btnIndietro.Enabled = True
        btnAvanti.Enabled = False
        setOffline(True)
    End Sub

    ''' <summary>
    ''' offline stores the mode. Only the test and load-from-device buttons depend on it, because
    ''' both send buttons stay enabled either way.
    ''' </summary>
    Private Sub setOffline(ByVal b As Boolean)
        offline = b
        If b Then
            btnTestCfg.Enabled = False
            btnLoadStrum.Enabled = False
            btnSendStrum.Enabled = True
            Btn_InviaCfg.Enabled = True
        Else
            btnTestCfg.Enabled = True
            btnLoadStrum.Enabled = True
            btnSendStrum.Enabled = True
            Btn_InviaCfg.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Stopping the timer first means a slow probe cannot overlap the next tick. The timer restarts
    ''' at the end only while the search continues.
    ''' </summary>
    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        Timer3.Stop()
        ' Gives the percentage of attempts made; attempt 9 of 45 shows 20.
        pBarRicercaAut.Value = ra_tent * 100 / ra_total
        ra_tent += 1

        ' The entry's first field is an index into the baud combo box, the second is the parity
        ' code, and the third is the address range.
        Dim s As String = ra_values(ra_index)
        Dim i As Integer = Integer.Parse(s.Substring(0, s.IndexOf(",")))
        s = s.Substring(s.IndexOf(",") + 1)

        Dim baud As String = cmbModbusBaud.Items(i)
        baud = baud.Substring(0, baud.IndexOf(" "))
        Dim par As String = s.Substring(0, s.IndexOf(","))
        s = s.Substring(s.IndexOf(",") + 1)
        Dim pmin As String = s.Substring(0, s.IndexOf("-"))
        Dim pmax As String = s.Substring(s.IndexOf("-") + 1)
        ' A False flag means a new range begins, so its bounds are loaded; it stays True while the
        ' address is stepped.
        If Not ra_newAddr Then
            ra_addr = CInt(pmin)
            ra_addr_max = CInt(pmax)
            ra_newAddr = True
        End If


        ' On success the timer is not restarted, so the search ends with the found port, baud,
        ' parity and address copied into the manual controls.
        If checkConnected(ricautComs(ricautIndCom), CInt(baud), CInt(par), ra_addr) Then

            cmbModbusCom.Items.Clear()
            cmbModbusCom.Items.AddRange(ricautComs)
            cmbModbusCom.SelectedIndex = ricautIndCom

            cmbModbusBaud.SelectedIndex = i
            cmbModbusParity.SelectedIndex = CInt(par)
            numModbusAddr.Value = ra_addr

            stato = 8
            btnIndietro.Enabled = True
            btnAvanti.Enabled = False
            nuovaTab()

            visualizzaMsg(My.Resources.ConnessoaZC16DI8DO + " : " + cmbModbusCom.SelectedItem + " Addr : " + String.Format("{0}", numModbusAddr.Value) + " Baud : " + baud + " Parity : " + cmbModbusParity.SelectedItem)
            showStatoConnesso()
        Else
            ' The address changes fastest, then the range entry, then the port. For entries
            ' "0,0,1-2" and "1,0,5-5" on ports P1 and P2, the order is P1 addresses 1, 2, 5, then
            ' P2 addresses 1, 2, 5.
            ra_addr += 1
            If ra_addr > ra_addr_max Then
                ra_index += 1
                If ra_index = ra_values.Length Then
                    ricautIndCom += 1
                    ' When every port has been tried, the user is told nothing was found and the
                    ' wizard returns to state 1 without restarting the timer.
                    If ricautIndCom = ricautComs.Length Then
                        visualizzaMsg(My.Resources.NonTrovatoZC16DI8DO)
                        txtStato.Text = My.Resources.StNonConnesso
                        stato = 1
                        nuovaTab()
                        btnIndietro.Enabled = True
                        btnAvanti.Enabled = False
                        Exit Sub
                    Else
                        ra_index = 0
                    End If
                End If
                ' Resetting the flag makes the next tick load the bounds of the new entry.
                ra_newAddr = False
            End If
            Timer3.Start()
        End If
    End Sub




    ''' <summary>
    ''' Loads the default configuration before stato3, so the filter length reflects the loaded
    ''' sample count.
    ''' </summary>
    Private Sub btnNuovaCfg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNuovaCfg.Click
        stato = 3
        btnIndietro.Enabled = True
        btnAvanti.Enabled = True

        loadCfgDefFromFile()
        stato3()
        nuovaTab()

    End Sub

    Private Sub btnSaveCfgFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveCfgFile.Click
        Try
            Dim filename As String
            Dim sfd As New SaveFileDialog()
            sfd.Title = My.Resources.SelSaveFile
            sfd.InitialDirectory = wkdir
            sfd.Filter = "(*.zc16di8do) | *.zc16di8do"
            If sfd.ShowDialog() = DialogResult.OK Then
                filename = sfd.FileName
                ' Deleting and recreating the file ensures no keys from an earlier file at the
                ' same path survive.
                If IO.File.Exists(filename) Then
                    IO.File.Delete(filename)
                End If
                IO.File.Create(filename).Close()

                ' Only these two combos are given index 0 when empty; any other combo with no
                ' selection makes encodeCmb throw, and the error dialog is shown with the file
                ' only partly written.
                If ComboBoxProtType.SelectedIndex = -1 Then ComboBoxProtType.SelectedIndex = 0
                If ComboBoxParamFrom.SelectedIndex = -1 Then ComboBoxParamFrom.SelectedIndex = 0


                clsINI.INI_SCRIVI(filename, sezMain, keyCounter, encodeCmb(ComboBoxAbilContatori))

                clsINI.INI_SCRIVI(filename, sezMain, KeyPresetCount1, Preset1.Value)
                clsINI.INI_SCRIVI(filename, sezMain, KeyPresetCount2, Preset2.Value)
                clsINI.INI_SCRIVI(filename, sezMain, KeyPresetCount3, Preset3.Value)
                clsINI.INI_SCRIVI(filename, sezMain, KeyPresetCount4, Preset4.Value)
                clsINI.INI_SCRIVI(filename, sezMain, KeyPresetCount5, Preset5.Value)
                clsINI.INI_SCRIVI(filename, sezMain, KeyPresetCount6, Preset6.Value)
                clsINI.INI_SCRIVI(filename, sezMain, KeyPresetCount7, Preset7.Value)
                clsINI.INI_SCRIVI(filename, sezMain, KeyPresetCount8, Preset8.Value)

                clsINI.INI_SCRIVI(filename, sezMain, keyProtType, encodeCmb(ComboBoxProtType))
                clsINI.INI_SCRIVI(filename, sezMain, keyProtParFrom, encodeCmb(ComboBoxParamFrom))

                clsINI.INI_SCRIVI(filename, sezMain, keyNewMBbaud, encodeCmb(ComboBoxModbusNewBaud))
                clsINI.INI_SCRIVI(filename, sezMain, keyNewMBparity, encodeCmb(ComboBoxModbusNewParity))
                clsINI.INI_SCRIVI(filename, sezMain, keyNewMBaddr, ModbusNewAddr.Value)
                clsINI.INI_SCRIVI(filename, sezMain, keyNewMBdelay, ModbusNewDelay.Value)

                clsINI.INI_SCRIVI(filename, sezMain, keyCANAddr, CANAddr.Value)

                clsINI.INI_SCRIVI(filename, sezMain, keyCANBaud, encodeCmb(ComboBoxCANBaud))

                clsINI.INI_SCRIVI(filename, sezMain, keyTrackBarNrCampioni, TrackBarNrCampioni.Value)

                clsINI.INI_SCRIVI(filename, sezMain, keyModbusOutFailMode, encodeCmb(ComboBoxModbusFailMode))
                clsINI.INI_SCRIVI(filename, sezMain, keyModbusOutFailTimeout, TrackBarTimeoutFail.Value)
                clsINI.INI_SCRIVI(filename, sezMain, keyErrorModeOut, encodeCmb(ComboBoxErrorMode))

                clsINI.INI_SCRIVI(filename, sezMain, keySafeValue1Out, encodeCmb(ComboBoxError1))
                clsINI.INI_SCRIVI(filename, sezMain, keySafeValue2Out, encodeCmb(ComboBoxError2))
                clsINI.INI_SCRIVI(filename, sezMain, keySafeValue3Out, encodeCmb(ComboBoxError3))
                clsINI.INI_SCRIVI(filename, sezMain, keySafeValue4Out, encodeCmb(ComboBoxError4))
                clsINI.INI_SCRIVI(filename, sezMain, keySafeValue5Out, encodeCmb(ComboBoxError5))
                clsINI.INI_SCRIVI(filename, sezMain, keySafeValue6Out, encodeCmb(ComboBoxError6))
                clsINI.INI_SCRIVI(filename, sezMain, keySafeValue7Out, encodeCmb(ComboBoxError7))
                clsINI.INI_SCRIVI(filename, sezMain, keySafeValue8Out, encodeCmb(ComboBoxError8))


            End If
        Catch ex As Exception
            visualizzaMsgErrore(My.Resources.ErrSaveFile, ex)
        End Try

    End Sub

    ''' <summary>
    ''' Writes the item text, a comma and the index, so item "9600 x" at index 2 becomes "9600 x,2".
    ''' No selection throws on Items(-1).
    ''' </summary>
    Private Function encodeCmb(ByRef c As ComboBox) As String
        Dim s As String = c.Items(c.SelectedIndex)
        s += "," + String.Format("{0}", c.SelectedIndex)
        Return s

    End Function

    ''' <summary>
    ''' Only the part after the first comma is used, so an item text containing a comma breaks CInt.
    ''' With no comma, IndexOf gives -1, and the whole string, such as "3", is taken as the index.
    ''' </summary>
    Private Sub decodeCmb(ByRef c As ComboBox, ByVal s As String)

        Dim p As String
        p = s.Substring(s.IndexOf(",") + 1)
        c.SelectedIndex = CInt(p)

    End Sub

End Class
