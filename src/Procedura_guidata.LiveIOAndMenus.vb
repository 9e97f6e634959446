' Drives a Modbus RTU module over a serial port from the setup wizard form: it polls the module's
' inputs and counters, writes counter and output commands, and handles the menu, help and update
' actions. Wizard navigation runs through the shared `stato` integer and nuovaTab(), and each step
' sets which of btnAvanti and btnIndietro are enabled. Each handler that talks to the device
' builds the port settings from cmbModbusCom, cmbModbusBaud, cmbModbusParity and numModbusAddr,
' opens mCom, binds it to mRtu and closes it again. Handlers that write to the device stop Timer4
' first so its tick cannot run between their steps, then restart it. Timer2 keeps the COM port
' list current, and language, work folder, update source and help keywords come from the INI file
' whose path the constructor builds.
Imports System.IO
Partial Public Class Procedura_guidata
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' On each tick, reads three blocks of holding registers and shows them: inputs from registers
    ''' 2 to 4, counter type and filter from 42 to 46, and eight counters from 8 to 23. pBarReading
    ''' steps 0, 20, 40, 60, 80, 100 as the reads go. If checkConnected fails, polling stops and the
    ''' wizard goes back to step 1 with both navigation buttons disabled. Any exception ends the
    ''' tick early, so controls already updated keep their new values and the rest keep their old
    ''' ones.
    ''' </summary>
    Private Sub Timer4_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer4.Tick
        Try
            Dim baud As String = cmbModbusBaud.Items(cmbModbusBaud.SelectedIndex)
            ' The baud item text must begin with the number and a space, so "9600 ..." gives
            ' "9600". An item without a space makes IndexOf return -1, Substring throws, and the
            ' Catch below ends the tick.
            baud = baud.Substring(0, baud.IndexOf(" "))
            pBarReading.Value = 0
            Dim par As IO.Ports.Parity
            ' Index 0 is None, 2 is Even, and any other index, including no selection, is Odd. The
            ' same mapping is repeated in the counter handlers and must stay in step with the
            ' combo items.
            If cmbModbusParity.SelectedIndex = 0 Then
                par = IO.Ports.Parity.None
            ElseIf cmbModbusParity.SelectedIndex = 2 Then
                par = IO.Ports.Parity.Even
            Else
                par = IO.Ports.Parity.Odd
            End If
            ' The port is opened with 8 data bits, one stop bit and no handshaking, and only the
            ' speed and parity come from the form.
            mCom.Serial_Open(cmbModbusCom.Items(cmbModbusCom.SelectedIndex), _
                           baud, par, 8, IO.Ports.StopBits.One, 300, IO.Ports.Handshake.None)
            mRtu.Modbus_setSerial(mCom)
            mRtu.nRetry = 3
            mRtu.Address = numModbusAddr.Value
            mRtu.Timeout = 1000
            If Not checkConnected(cmbModbusCom.Items(cmbModbusCom.SelectedIndex), baud, par, numModbusAddr.Value) Then
                Timer4.Stop()
                visualizzaMsg(My.Resources.CambioParModbus)
                txtStato.Text = My.Resources.StNonConnesso
                stato = 1
                txtStato.Text = My.Resources.StNonConnesso
                btnAvanti.Enabled = False
                btnIndietro.Enabled = False
                nuovaTab()
                Exit Sub
            End If
            pBarReading.Value = 0

            If mCom.Serial_isOpen Then mCom.Serial_Close()
            pBarReading.Value = 20
            ' Only the low 8 bits of each of the three registers are used, giving 24 LEDs in
            ' order. For example, registri(0) = 5 sets bits 0 and 2, so IN1 and IN3 light and IN2,
            ' IN4 to IN8 go dark. The masked Integer is converted to Boolean, so any nonzero
            ' result counts as set.
            Dim registri() As Integer = mRtu.Read_Holding_Registers(2, 3)
            If (registri(0) And 1) Then PictureIN1.BackgroundImage = My.Resources.led_acceso Else PictureIN1.BackgroundImage = My.Resources.led_spento
            If (registri(0) And 2) Then PictureIN2.BackgroundImage = My.Resources.led_acceso Else PictureIN2.BackgroundImage = My.Resources.led_spento
            If (registri(0) And 4) Then PictureIN3.BackgroundImage = My.Resources.led_acceso Else PictureIN3.BackgroundImage = My.Resources.led_spento
            If (registri(0) And 8) Then PictureIN4.BackgroundImage = My.Resources.led_acceso Else PictureIN4.BackgroundImage = My.Resources.led_spento
            If (registri(0) And 16) Then PictureIN5.BackgroundImage = My.Resources.led_acceso Else PictureIN5.BackgroundImage = My.Resources.led_spento
            If (registri(0) And 32) Then PictureIN6.BackgroundImage = My.Resources.led_acceso Else PictureIN6.BackgroundImage = My.Resources.led_spento
            If (registri(0) And 64) Then PictureIN7.BackgroundImage = My.Resources.led_acceso Else PictureIN7.BackgroundImage = My.Resources.led_spento
            If (registri(0) And 128) Then PictureIN8.BackgroundImage = My.Resources.led_acceso Else PictureIN8.BackgroundImage = My.Resources.led_spento
            If (registri(1) And 1) Then PictureIN9.BackgroundImage = My.Resources.led_acceso Else PictureIN9.BackgroundImage = My.Resources.led_spento
            If (registri(1) And 2) Then PictureIN10.BackgroundImage = My.Resources.led_acceso Else PictureIN10.BackgroundImage = My.Resources.led_spento
            If (registri(1) And 4) Then PictureIN11.BackgroundImage = My.Resources.led_acceso Else PictureIN11.BackgroundImage = My.Resources.led_spento
            If (registri(1) And 8) Then PictureIN12.BackgroundImage = My.Resources.led_acceso Else PictureIN12.BackgroundImage = My.Resources.led_spento
            If (registri(1) And 16) Then PictureIN13.BackgroundImage = My.Resources.led_acceso Else PictureIN13.BackgroundImage = My.Resources.led_spento
            If (registri(1) And 32) Then PictureIN14.BackgroundImage = My.Resources.led_acceso Else PictureIN14.BackgroundImage = My.Resources.led_spento
            If (registri(1) And 64) Then PictureIN15.BackgroundImage = My.Resources.led_acceso Else PictureIN15.BackgroundImage = My.Resources.led_spento
            If (registri(1) And 128) Then PictureIN16.BackgroundImage = My.Resources.led_acceso Else PictureIN16.BackgroundImage = My.Resources.led_spento
            If (registri(2) And 1) Then PictureIN17.BackgroundImage = My.Resources.led_acceso Else PictureIN17.BackgroundImage = My.Resources.led_spento
            If (registri(2) And 2) Then PictureIN18.BackgroundImage = My.Resources.led_acceso Else PictureIN18.BackgroundImage = My.Resources.led_spento
            If (registri(2) And 4) Then PictureIN19.BackgroundImage = My.Resources.led_acceso Else PictureIN19.BackgroundImage = My.Resources.led_spento
            If (registri(2) And 8) Then PictureIN20.BackgroundImage = My.Resources.led_acceso Else PictureIN20.BackgroundImage = My.Resources.led_spento
            If (registri(2) And 16) Then PictureIN21.BackgroundImage = My.Resources.led_acceso Else PictureIN21.BackgroundImage = My.Resources.led_spento
            If (registri(2) And 32) Then PictureIN22.BackgroundImage = My.Resources.led_acceso Else PictureIN22.BackgroundImage = My.Resources.led_spento
            If (registri(2) And 64) Then PictureIN23.BackgroundImage = My.Resources.led_acceso Else PictureIN23.BackgroundImage = My.Resources.led_spento
            If (registri(2) And 128) Then PictureIN24.BackgroundImage = My.Resources.led_acceso Else PictureIN24.BackgroundImage = My.Resources.led_spento

            pBarReading.Value = 40
            registri = mRtu.Read_Holding_Registers(42, 5)
            ' A value of exactly 255 in register 42 shows the slow counter text, and any other
            ' value shows the fast text.
            If (registri(0) = 255) Then TextBoxCountersType.Text = My.Resources.TipoContatoriLenti Else TextBoxCountersType.Text = My.Resources.TipoContatoriFast
            ' The pattern 1, 0, 0 in registers 44 to 46 shows a fixed 2100. Any other pattern
            ' shows 1 / (register 44 × 0.00024): for register 44 = 4 that is 1 / 0.00096 ≈ 1041.7.
            ' The format uses the decimal separator of the culture set in the constructor.
            If (registri(2) = 1) And (registri(3) = 0) And (registri(4) = 0) Then
                TextBoxFiltro.Text = 2100
            Else
                TextBoxFiltro.Text = String.Format("{0:0.0}", 1 / (registri(2) * 0.00024))
            End If

            pBarReading.Value = 60
            ' Eight registers hold four 32-bit counters. getUnsignedLong joins each pair at
            ' offsets 0, 2, 4 and 6, so counter 1 comes from registers 8 and 9 and counter 4 from
            ' registers 14 and 15.
            registri = mRtu.Read_Holding_Registers(8, 8)
            TextBoxCount1.Text = getUnsignedLong(registri, 0)
            TextBoxCount2.Text = getUnsignedLong(registri, 2)
            TextBoxCount3.Text = getUnsignedLong(registri, 4)
            TextBoxCount4.Text = getUnsignedLong(registri, 6)

            pBarReading.Value = 80
            ' Same layout for counters 5 to 8, taken from registers 16 to 23.
            registri = mRtu.Read_Holding_Registers(16, 8)
            TextBoxCount5.Text = getUnsignedLong(registri, 0)
            TextBoxCount6.Text = getUnsignedLong(registri, 2)
            TextBoxCount7.Text = getUnsignedLong(registri, 4)
            TextBoxCount8.Text = getUnsignedLong(registri, 6)

            pBarReading.Value = 100
            mCom.Serial_Close()
        Catch ex As Exception
            ' The timer is not stopped here, so the next tick tries the whole sequence again.
            If mCom.Serial_isOpen Then mCom.Serial_Close()
        End Try
    End Sub

    ''' <summary>
    ''' Closing, including through the Exit menu's Me.Close, only goes ahead if the user confirms;
    ''' declining sets e.Cancel and keeps the form open.
    ''' </summary>
    Private Sub Procedura_guidata_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If Not visualizzaConfermaMsg(My.Resources.FinePrg) Then e.Cancel = True
    End Sub

    Public Sub EasySetupInit()
        ' Leaves only the File menu item on the menu strip and removes every other top-level
        ' entry.
        MenuStrip1.Items.Clear()
        MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem1})
    End Sub

    Public Sub New()
        ' Settings are kept in Easy_ZC_16DI8DO.ini under Dratefen\Easy_ZC_16DI8DO in the user's
        ' Documents folder.
        inifile = System.Environment.GetFolderPath(System.Environment.SpecialFolder.Personal)
        inifile = Path.Combine(inifile, "Dratefen")
        inifile = Path.Combine(inifile, "Easy_ZC_16DI8DO")
        inifile = Path.Combine(inifile, "Easy_ZC_16DI8DO.ini")
        Try
            ' The language key defaults to "en". If reading it or creating the culture throws, for
            ' example because the stored name is not a valid culture, the Catch falls back to
            ' "en".
            cult = clsINI.INI_LEGGI(inifile, sezGenerale, keyLang, "en")
            ' Both cultures are set before InitializeComponent so that localized resources and
            ' number formats load in the chosen language. Moving this after InitializeComponent
            ' would build the controls in the previous UI culture.
            System.Threading.Thread.CurrentThread.CurrentCulture = Globalization.CultureInfo.CreateSpecificCulture(cult)
            System.Threading.Thread.CurrentThread.CurrentUICulture = Globalization.CultureInfo.CreateSpecificCulture(cult)
        Catch ex As Exception
            cult = "en"
            System.Threading.Thread.CurrentThread.CurrentCulture = Globalization.CultureInfo.CreateSpecificCulture(cult)
            System.Threading.Thread.CurrentThread.CurrentUICulture = Globalization.CultureInfo.CreateSpecificCulture(cult)
        End Try
        Me.InitializeComponent()
        ' Double buffering with all painting in WM_PAINT reduces flicker. UpdateStyles applies the
        ' new styles to the existing window.
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint Or _
                        ControlStyles.UserPaint Or _
                        ControlStyles.EnableNotifyMessage Or _
                        ControlStyles.OptimizedDoubleBuffer, True)
        Me.UpdateStyles()
    End Sub
    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        ' The stored work folder is the dialog's starting path. Only OK stores the new choice, and
        ' Cancel leaves wkdir as just read from the INI.
        wkdir = clsINI.INI_LEGGI(inifile, sezGenerale, keyWkDir, "")
        Dim fbd As New FolderBrowserDialog
        fbd.Description = My.Resources.WorkDir
        fbd.SelectedPath = wkdir
        If fbd.ShowDialog = Windows.Forms.DialogResult.OK Then
            wkdir = fbd.SelectedPath
            clsINI.INI_SCRIVI(inifile, sezGenerale, keyWkDir, wkdir)
        End If
    End Sub

    Private Sub btnStopRicAut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStopRicAut.Click
        ' Stops the automatic search and returns to step 1 with both navigation buttons disabled,
        ' so the user must pick a step from the page itself.
        Timer3.Stop()
        stato = 1
        txtStato.Text = My.Resources.StNonConnesso
        nuovaTab()
        btnIndietro.Enabled = False
        btnAvanti.Enabled = False

    End Sub

#Region "modbus"

    Private Sub btnSendMultipleStrum_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSendMultipleStrum.Click
        ' stato11() runs before nuovaTab() so that step 11 is prepared before its tab is shown.
        stato = 11
        stato11()
        nuovaTab()
        btnIndietro.Enabled = True
        btnAvanti.Enabled = False
    End Sub
#End Region

    Private Sub btnHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHelp.Click
        showHelp()
    End Sub

    Private Sub ButtonHome_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonHome.Click
        ' All three timers are stopped so that no polling, search or port refresh keeps running
        ' once the wizard is back at step 1.
        Timer4.Stop()
        Timer3.Stop()
        Timer2.Stop()
        stato = 1
        txtStato.Text = My.Resources.StNonConnesso
        btnAvanti.Enabled = True
        btnIndietro.Enabled = True
        nuovaTab()
    End Sub

    ''' <summary>
    ''' Uses the characters at positions 1, 2 and 3 as major, minor and build and skips the first
    ''' one; revision is always 0. For example, "v123" gives 1.2.3.0. A string shorter than four
    ''' characters or a non-digit throws, and checkVersione reports the error.
    ''' </summary>
    Private Function convertVersionDratefen(ByVal s As String) As System.Version
        Return New System.Version(CInt(s.Substring(1, 1)), CInt(s.Substring(2, 1)), CInt(s.Substring(3, 1)), 0)
    End Function
    ''' <summary>
    ''' Downloads the XML named by the update key and checks that its root element matches the
    ''' configured name. It then walks the nodes, remembering the last element name, so text inside
    ''' "version" or "url" is captured. If the running assembly is older, it offers to open the url.
    ''' </summary>
    Private Sub checkVersione()
        Dim v As System.Version = Nothing
        Dim url As String = ""
        Dim tr As System.Xml.XmlTextReader = Nothing
        Try
            Dim uri As String = clsINI.INI_LEGGI(inifile, sezGenerale, keyUpdate, "")
            tr = New System.Xml.XmlTextReader(uri)
            ' With DTD processing prohibited, a document that contains a DTD raises an exception
            ' and ends in the error message below.
            tr.DtdProcessing = Xml.DtdProcessing.Prohibit
            tr.MoveToContent()
            Dim n As String = ""
            If tr.NodeType = Xml.XmlNodeType.Element And _
                tr.Name = clsINI.INI_LEGGI(inifile, sezGenerale, keyUpdateName, "") Then
                Do While (tr.Read())
                    If tr.NodeType = System.Xml.XmlNodeType.Element Then
                        n = tr.Name
                    Else
                        If tr.NodeType = Xml.XmlNodeType.Text And tr.HasValue Then
                            If n = "version" Then
                                v = convertVersionDratefen(tr.Value)
                            ElseIf n = "url" Then
                                url = tr.Value
                            End If
                        End If
                    End If
                Loop
            End If
            tr.Close()

            ' If no version element was found, v stays Nothing. Version.CompareTo(Nothing) is
            ' positive, so the user is told the program is up to date.
            If Reflection.Assembly.GetExecutingAssembly.GetName.Version.CompareTo(v) < 0 Then
                If visualizzaConfermaMsg(My.Resources.nuovaVersione) Then
                    ' Only http and https addresses are passed to Process.Start. Any other url
                    ' text means nothing is opened even after the user agrees.
                    If url.StartsWith("http://", StringComparison.OrdinalIgnoreCase) Or _
                        url.StartsWith("https://", StringComparison.OrdinalIgnoreCase) Then
                        System.Diagnostics.Process.Start(url)
                    End If
                End If
            Else
                visualizzaMsg(My.Resources.versioneAggiornata)
            End If
        Catch ex As Exception
            ' The reader is closed here too, because an exception skips the earlier Close.
            If tr IsNot Nothing Then tr.Close()
            visualizzaMsgErrore(My.Resources.Aggiornamento, ex)
        End Try
    End Sub
    Private Sub showHelp()
        Dim HelpFile As String = Path.Combine(Path.GetDirectoryName(Application.ExecutablePath), _
                                               My.Resources.HelpFile)
        Dim T As String
        Try
            ' The help keyword is looked up per language and step: the section is sezHelp followed
            ' by the culture name, and the key is the step number as text. For example, stato = 3
            ' with cult "en" reads key "3" from that language's section. If the lookup or the
            ' keyword call throws, the help file opens without a keyword.
            T = clsINI.INI_LEGGI(inifile, sezHelp & cult, String.Format("{0}", stato), "")
            Help.ShowHelp(Me, HelpFile, HelpNavigator.KeywordIndex, T)
        Catch ex As Exception
            Help.ShowHelp(Me, HelpFile)
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the COM port list in descending order. For example, COM1, COM3 and COM10 sort to
    ''' COM1, COM10, COM3 and are then reversed to COM3, COM10, COM1. The old selection is restored
    ''' by position, not by name. An index past the new end throws and is swallowed, which leaves
    ''' the list with no selection.
    ''' </summary>
    Private Sub Timer2_action()
        Try
            Dim selCom As Integer = cmbModbusCom.SelectedIndex
            Dim names As String() = mCom.Get_Serial
            Array.Sort(names)
            Array.Reverse(names)
            cmbModbusCom.Items.Clear()
            For i As Integer = 0 To names.Length - 1
                cmbModbusCom.Items.Add(names(i))
            Next
            If names.Length > 0 Then
                cmbModbusCom.SelectedIndex = selCom
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Timer2_Tick_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        Timer2_action()
    End Sub

    Private Sub Btn_InviaCfg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_InviaCfg.Click
        ' In offline mode a successful ricercaOffline is required before sending. Otherwise the
        ' wizard returns to step 1, gives parity and baud a default selection if they have none,
        ' and starts refreshing the port list.
        If offline Then
            If Not ricercaOffline() Then
                stato = 1
                nuovaTab()
                btnIndietro.Enabled = True
                btnAvanti.Enabled = False
                If cmbModbusParity.SelectedIndex = -1 Then
                    cmbModbusParity.SelectedIndex = 0
                End If
                If cmbModbusBaud.SelectedIndex = -1 Then
                    cmbModbusBaud.SelectedIndex = 0
                End If
                Timer2_action()
                Timer2.Start()
                Exit Sub
            End If
        End If
        ' Both buttons stay disabled for the whole synchronous send and are re-enabled whatever
        ' sendModbus returns, because its result is not used here.
        btnSaveCfgFile.Enabled = False
        Btn_InviaCfg.Enabled = False
        pBar1.Value = 0
        pBar1.Visible = True
        sendModbus(pBar1, True)
        btnSaveCfgFile.Enabled = True
        Btn_InviaCfg.Enabled = True
        pBar1.Value = 0
        pBar1.Visible = False
    End Sub

    Private Sub btnModCfg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnModCfg.Click
        stato = 9
        btnAvanti.Enabled = False
        btnIndietro.Enabled = True
        nuovaTab()
    End Sub

    Private Sub btn_sendClone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_sendClone.Click
        If offline Then
            If Not ricercaOffline() Then
                visualizzaMsg(My.Resources.impostaAddrModbus1)
                Exit Sub
            End If
        End If
        ' The address entered for the multiple send is copied into ModbusNewAddr before sendModbus
        ' runs.
        ModbusNewAddr.Value = numAddrSendMult.Value

        pBarMult.Value = 0
        pBarMult.Visible = True
        Dim res As Boolean = sendModbus(pBarMult, True)
        pBarMult.Value = 0
        pBarMult.Visible = False
        ' On failure the wizard goes to step 2, sets parity index 0 and baud index 6, and starts
        ' scanning ports again so a new connection can be set up.
        If Not res Then
            stato = 2
            txtStato.Text = My.Resources.StNonConnesso
            nuovaTab()
            btnIndietro.Enabled = True
            btnAvanti.Enabled = True
            cmbModbusParity.SelectedIndex = 0
            cmbModbusBaud.SelectedIndex = 6
            Timer2_action()
            Timer2.Start()
        End If

    End Sub

    Private Sub TrackBarNrCampioni_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBarNrCampioni.Scroll
        ' Moving the sample count slider re-runs the step 3 setup so that its dependent controls
        ' follow the new value.
        stato3()
    End Sub

    Private Sub ButtonTornaMenuCfg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonTornaMenuCfg.Click
        stato = 8
        btnAvanti.Enabled = False
        btnIndietro.Enabled = True
        nuovaTab()
    End Sub

    Private Sub ComboBoxAbilContatori_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxAbilContatori.SelectedIndexChanged
        ' Changing which counters are enabled re-runs step 3 for the same reason.
        stato3()
    End Sub

    Private Sub ComboBoxProtType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxProtType.SelectedIndexChanged
        ' Protocol type and parameter source both feed Stato6, so a change to either one
        ' recomputes that step.
        Stato6()
    End Sub

    Private Sub ComboBoxParamFrom_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxParamFrom.SelectedIndexChanged
        Stato6()
    End Sub

    Private Sub ButtonLoadContatori_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonLoadContatori.Click
        Try
            ' Timer4 is stopped, and the port closed if open, before reopening it with this
            ' handler's settings. Without this, a tick could open or close the port while the
            ' dialog and write are using it.
            Timer4.Stop()
            If mCom.Serial_isOpen Then mCom.Serial_Close()
            Dim baud As String = cmbModbusBaud.Items(cmbModbusBaud.SelectedIndex)
            baud = baud.Substring(0, baud.IndexOf(" "))
            Dim par As IO.Ports.Parity
            If cmbModbusParity.SelectedIndex = 0 Then
                par = IO.Ports.Parity.None
            ElseIf cmbModbusParity.SelectedIndex = 2 Then
                par = IO.Ports.Parity.Even
            Else
                par = IO.Ports.Parity.Odd
            End If
            mCom.Serial_Open(cmbModbusCom.Items(cmbModbusCom.SelectedIndex), _
                           baud, par, 8, IO.Ports.StopBits.One, 300, IO.Ports.Handshake.None)
            mRtu.Modbus_setSerial(mCom)
            mRtu.nRetry = 3
            mRtu.Address = numModbusAddr.Value
            ' Uses a shorter 300 ms timeout than polling's 1000 ms.
            mRtu.Timeout = 300

            Dim dia As New frmSetCounters
            If dia.ShowDialog = Windows.Forms.DialogResult.OK Then
                ' The command is written only when the dialog returns OK. This value differs from
                ' the reset handler's only in the high byte (5C against 5D).
                mRtu.Write_Single_Register(200, &H5CFF)
                visualizzaMsg(My.Resources.SetCountOk)
            End If
            mCom.Serial_Close()
            ' Polling resumes on both success and failure, and also when the dialog is cancelled.
            Timer4.Start()
        Catch ex As Exception
            If mCom.Serial_isOpen Then mCom.Serial_Close()
            visualizzaMsgErrore(My.Resources.SetCountErr, ex)
            Timer4.Start()
        End Try
    End Sub

    ''' <summary>
    ''' Same sequence as ButtonLoadContatori_Click, but it shows the reset dialog and writes
    ''' &amp;H5DFF to register 200.
    ''' </summary>
    Private Sub ButtonResetContatori_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonResetContatori.Click
        Try
            Timer4.Stop()
            If mCom.Serial_isOpen Then mCom.Serial_Close()
            Dim baud As String = cmbModbusBaud.Items(cmbModbusBaud.SelectedIndex)
            baud = baud.Substring(0, baud.IndexOf(" "))
            Dim par As IO.Ports.Parity
            If cmbModbusParity.SelectedIndex = 0 Then
                par = IO.Ports.Parity.None
            ElseIf cmbModbusParity.SelectedIndex = 2 Then
                par = IO.Ports.Parity.Even
            Else
                par = IO.Ports.Parity.Odd
            End If
            mCom.Serial_Open(cmbModbusCom.Items(cmbModbusCom.SelectedIndex), _
                           baud, par, 8, IO.Ports.StopBits.One, 300, IO.Ports.Handshake.None)
            mRtu.Modbus_setSerial(mCom)
            mRtu.nRetry = 3
            mRtu.Address = numModbusAddr.Value
            mRtu.Timeout = 300

            Dim dia As New frmResetCounters
            If dia.ShowDialog() = Windows.Forms.DialogResult.OK Then
                mRtu.Write_Single_Register(200, &H5DFF)
                visualizzaMsg(My.Resources.ResetCountOk)
            End If
            mCom.Serial_Close()
            Timer4.Start()
        Catch ex As Exception
            If mCom.Serial_isOpen Then mCom.Serial_Close()
            visualizzaMsgErrore(My.Resources.ResetCountErr, ex)
            Timer4.Start()
        End Try
    End Sub

    Private Sub ControllaAggiornamentoToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ControllaAggiornamentoToolStripMenuItem1.Click
        checkVersione()
    End Sub

    Private Sub LinguaToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinguaToolStripMenuItem1.Click
        ' cambiaLingua receives True when called from this menu item.
        cambiaLingua(True)
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub TrackBarTimeoutFail_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBarTimeoutFail.Scroll
        ' Moving the timeout slider recomputes step 14's display.
        stato14()
    End Sub

    ''' <summary>
    ''' Toggles bit 0 of register 4 by reading, changing and writing back, with polling paused so a
    ''' tick cannot run between the read and the write. The same bit drives PictureIN17 in
    ''' Timer4_Tick, so the LED is updated at once. For example, 6 becomes 7 and the LED lights; 7
    ''' becomes 6 and the LED goes dark.
    ''' </summary>
    Private Sub ButtonOut1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOut1.Click
        Dim rb(1) As Integer
        Timer4.Stop()
        rb = mRtu.Read_Holding_Registers(4, 1)
        ' No reply leaves the outputs as they are; polling resumes and reports a lost module.
        If rb.Length = 0 Then
            Timer4.Start()
            Exit Sub
        End If
        If (rb(0) And 1) Then
            rb(0) = rb(0) And (Not 1)
            PictureIN17.BackgroundImage = My.Resources.led_spento
        Else
            rb(0) = rb(0) Or 1
            PictureIN17.BackgroundImage = My.Resources.led_acceso
        End If
        ' Only bit 0 changes, and every other bit in the register is written back exactly as it
        ' was read.
        mRtu.Write_Single_Register(4, rb(0))
        Timer4.Start()
    End Sub

End Class
