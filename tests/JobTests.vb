Imports System.IO
Imports Res = EasyZC16DI8DO.My.Resources.Resources

''' <summary>One test for each job of the program, through the form as the start makes it.</summary>
Public Class JobTests
    ''' <summary>Manual connection (page 4) to the stand-in on line l.</summary>
    Public Shared Sub Connect(ByVal f As Procedura_guidata, ByVal l As Line, ByVal baud As Integer, ByVal parity As Integer, ByVal addr As Integer)
        ' Next leaves the welcome page for the connection choice. Baud and parity are list
        ' indexes, not rates, and the final Next tries the connection.
        Run(Sub()
                f.btnAvanti.PerformClick()
                f.btnRicercaMan.PerformClick()
                f.cmbModbusCom.SelectedItem = l.Port
                f.cmbModbusBaud.SelectedIndex = baud
                f.cmbModbusParity.SelectedIndex = parity
                f.numModbusAddr.Value = addr
                f.btnAvanti.PerformClick()
            End Sub)
    End Sub

    ''' <summary>From the menu (page 8), New configuration, then Next through to page 7.</summary>
    Public Shared Sub NewConfiguration(ByVal f As Procedura_guidata)
        Run(Sub()
                f.btnNuovaCfg.PerformClick()
                ' Six Next clicks move from the first configuration page to page 7.
                For i As Integer = 1 To 6
                    f.btnAvanti.PerformClick()
                Next
            End Sub)
    End Sub

    Private Shared Function Lit(ByVal p As PictureBox) As Boolean
        ' A lamp counts as lit when the top-left pixel of its image has a green component above
        ' 200.
        Return CType(p.BackgroundImage, Drawing.Bitmap).GetPixel(0, 0).G > 200
    End Function

    <Fact>
    Public Sub Start_OpensOnWelcomePageWithVersion()
        Dim f = NewForm()
        Run(Sub()
                ' State 0 is the welcome page. The page on show is always the tab at index 0.
                Assert.Equal(0, Stato(f))
                Assert.Same(f.TabPage35, f.TabControl1.TabPages(0))
                Assert.Matches("^VER \d+\.\d+$", f.Label_versione.Text)
                Assert.Equal(Res.StNonConnesso, f.txtStato.Text)
                f.Dispose()
            End Sub)
    End Sub

    <Fact>
    Public Sub Navigation_NextBackAndHome()
        Dim f = NewForm()
        Run(Sub()
                f.btnAvanti.PerformClick()
                Assert.Same(f.TabPage30, f.TabControl1.TabPages(0))
                f.btnIndietro.PerformClick()
                Assert.Equal(0, Stato(f))
                f.btnAvanti.PerformClick()
                f.btnOffline.PerformClick()
                ' The button is enabled by hand because offline mode disables it, as the offline
                ' test checks.
                f.btnTestCfg.Enabled = True
                f.btnTestCfg.PerformClick()
                Assert.True(f.Timer4.Enabled)
                ' Home returns to state 1 from the test page and stops all three timers, including
                ' the polling started just above.
                f.ButtonHome.PerformClick()
                Assert.Equal(1, Stato(f))
                Assert.Same(f.TabPage30, f.TabControl1.TabPages(0))
                Assert.False(f.Timer2.Enabled Or f.Timer3.Enabled Or f.Timer4.Enabled)
                f.Dispose()
            End Sub)
    End Sub

    <Fact>
    Public Sub ManualConnection_FoundGoesToMenuNotFoundStays()
        Using l As New Line(7, "3", "line=PORT:9600")
            Dim f = NewForm()
            Run(Sub()
                    f.btnAvanti.PerformClick()
                    f.btnRicercaMan.PerformClick()
                    ' On the manual page the port list is polled every 3 s, and the pty link
                    ' appears in it.
                    Assert.True(f.Timer2.Enabled)
                    Assert.Equal(3000, f.Timer2.Interval)
                    Assert.Contains(l.Port, f.cmbModbusCom.Items.Cast(Of String))
                End Sub)
            ' Address 4 finds no module: a not-connected message is shown and the page stays at
            ' state 4.
            Connect(f, l, 2, 2, 4)
            Run(Sub()
                    Assert.Equal(4, Stato(f))
                    Assert.Equal(Res.NonConnessoaZC16DI8DO, Seen.Last())
                End Sub)
            ' Same line with address 3: the module answers and the form moves to the menu, state
            ' 8.
            Connect(f, l, 2, 2, 3)
            Run(Sub()
                    Assert.Equal(8, Stato(f))
                    Assert.Equal(Res.TrovatoZC_16DI8DO, Seen.Last())
                    Assert.Equal(Res.StConnesso & "105", f.txtStato.Text)
                    f.Dispose()
                End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub AutomaticSearch_FindsTheModuleAndSetsItsLine()
        Using l As New Line(7, "3", "line=PORT:9600")
            Dim f = NewForm()
            Run(Sub()
                    f.btnAvanti.PerformClick()
                    f.btnRicercaAut.PerformClick()
                    Assert.Same(f.TabPage31, f.TabControl1.TabPages(0))
                End Sub)
            ' The search runs from timers, so the test waits up to 60 s for the menu and a dialog,
            ' checking on the UI thread.
            Assert.True(WaitFor(Function() Stato(f) = 8 And Seen.Count > 0, 60))
            Run(Sub()
                    Assert.Equal(l.Port, f.cmbModbusCom.SelectedItem)
                    ' A pty carries no parity: the first entry at 9600 bps, no parity, finds it.
                    Assert.Equal(2, f.cmbModbusBaud.SelectedIndex)
                    Assert.Equal(0, f.cmbModbusParity.SelectedIndex)
                    Assert.Equal(3D, f.numModbusAddr.Value)
                    ' The progress bar has moved, so at least one search step ran.
                    Assert.True(f.pBarRicercaAut.Value > 0)
                    Assert.StartsWith(Res.ConnessoaZC16DI8DO, Seen.Last())
                    f.ButtonHome.PerformClick()
                    ' Stop ends a search at once.
                    f.btnRicercaAut.PerformClick()
                    f.btnStopRicAut.PerformClick()
                    Assert.Equal(1, Stato(f))
                    Assert.False(f.Timer3.Enabled)
                    f.Dispose()
                End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub Offline_DisablesModuleButtonsAndSendProbesAddress1()
        ' Address 1 at 2400 bps, the line that an offline send uses, as the register read below
        ' checks.
        Using l As New Line(7, "1", "line=PORT:2400")
            Dim f = NewForm()
            Run(Sub()
                    f.btnAvanti.PerformClick()
                    f.btnOffline.PerformClick()
                    Assert.Equal(8, Stato(f))
                    ' With no connection, the menu disables test and load from module.
                    Assert.False(f.btnTestCfg.Enabled Or f.btnLoadStrum.Enabled)
                End Sub)
            NewConfiguration(f)
            Run(Sub()
                    ' Preset 2 is held in registers 26 and 27, high word first, so 4321 reads back
                    ' as {0, 4321}.
                    f.Preset2.Value = 4321
                    f.Btn_InviaCfg.PerformClick()
                    Assert.Equal(Res.SendOk, Seen.Last())
                    ' The form's port is closed before the test opens the same line to read the
                    ' registers.
                    CloseForm(f)
                End Sub)
            Assert.Equal({0, 4321}, l.Registers(1, 26, 2, 2400, IO.Ports.Parity.None))
        End Using
    End Sub

    <Fact>
    Public Sub NewConfiguration_FillsPagesFromDefaults()
        Dim f = NewForm()
        Run(Sub()
                f.btnAvanti.PerformClick()
                f.btnOffline.PerformClick()
                f.btnNuovaCfg.PerformClick()
                Assert.Same(f.TabPage2, f.TabControl1.TabPages(0))
                Assert.Equal(0, f.ComboBoxAbilContatori.SelectedIndex)
                Assert.Equal(10, f.TrackBarNrCampioni.Value)
                ' The filter length shown is 1 / (samples × 0.00024); with the default 10 samples
                ' that is 416.666…, compared to three decimals.
                Assert.Equal(1 / (10 * 0.00024), CDbl(f.TextBoxFilterLength.Text), 3)
                f.btnAvanti.PerformClick()
                f.btnAvanti.PerformClick()
                Assert.Same(f.TabPage4, f.TabControl1.TabPages(0))
                ' With the default settings the Modbus group is enabled on this page and the CAN
                ' group is not.
                Assert.True(f.DratefenGroupBoxModbusProt.Enabled)
                Assert.False(f.DratefenGroupBoxCANProt.Enabled)
                Assert.Equal(2, f.ComboBoxModbusNewBaud.SelectedIndex)
                f.btnAvanti.PerformClick()
                Assert.True(f.DratefenGroupBoxValoriSicurezza.Enabled)
                f.btnAvanti.PerformClick()
                Assert.Same(f.TabPage5, f.TabControl1.TabPages(0))
                Assert.False(f.DratefenGroupBoxTimeout.Enabled)
                Assert.Equal("1", f.TextBoxTimeout.Text)
                f.btnAvanti.PerformClick()
                ' The fifth Next reaches the switch page, where the switch picture shows and the
                ' address label is hidden.
                Assert.Same(f.TabPage26, f.TabControl1.TabPages(0))
                Assert.True(f.Picture1_SW1.Visible)
                Assert.False(f.Label_addr_sw1.Visible)
                f.Dispose()
            End Sub)
    End Sub

    <Fact>
    Public Sub SaveToFileAndLoadBack()
        ' Removed first so the file read below can only come from this save.
        Dim file As String = Path.Combine(Path.GetTempPath(), "saved.zc16di8do")
        IO.File.Delete(file)
        Dim f = NewForm()
        Run(Sub()
                f.btnAvanti.PerformClick()
                f.btnOffline.PerformClick()
            End Sub)
        NewConfiguration(f)
        Run(Sub()
                f.Preset8.Value = 123456
                f.ComboBoxError8.SelectedIndex = 1
                f.ComboBoxCANBaud.SelectedIndex = 6
                ' The queued path is typed into the save dialog when it opens.
                Answers.Enqueue(file)
                f.btnSaveCfgFile.PerformClick()
                Assert.Equal(Res.SelSaveFile, Seen.Last())
            End Sub)
        Dim text As String = IO.File.ReadAllText(file)
        Assert.Contains("PRESET8=123456", text)
        ' Output 8's safe value with index 1 is written as ON,1.
        Assert.Contains("SAFE VALUE OUT8=ON,1", text)
        ' The file holds 29 key=value lines. Lines that start with = are not counted.
        Assert.Equal(29, IO.File.ReadAllLines(file).Count(Function(x) x.Contains("=") And Not x.StartsWith("=")))
        Dim g = NewForm()
        Run(Sub()
                g.btnAvanti.PerformClick()
                g.btnOffline.PerformClick()
                ' A second form, also offline, loads the saved file from the modify-configuration
                ' page and ends on state 10.
                g.btnModCfg.PerformClick()
                Answers.Enqueue(file)
                g.btnLoadFile.PerformClick()
                Assert.Equal(10, Stato(g))
                Assert.Equal(123456D, g.Preset8.Value)
                Assert.Equal(1, g.ComboBoxError8.SelectedIndex)
                Assert.Equal(6, g.ComboBoxCANBaud.SelectedIndex)
                ' Values not changed before saving, such as the 10 samples, come back as their
                ' defaults.
                Assert.Equal(10, g.TrackBarNrCampioni.Value)
                f.Dispose()
                g.Dispose()
            End Sub)
    End Sub

    <Fact>
    Public Sub SendToModuleAndToSeveralModules()
        Using l As New Line(7, "3", "line=PORT:9600")
            Dim f = NewForm()
            Connect(f, l, 2, 2, 3)
            NewConfiguration(f)
            Run(Sub()
                    ' 70000 is 1 × 65536 + 4464, so preset 1 goes to registers 24 and 25 as {1,
                    ' 4464}, high word first.
                    f.Preset1.Value = 70000
                    f.ComboBoxError3.SelectedIndex = 1
                    f.ModbusNewAddr.Value = 5
                    f.ComboBoxModbusNewParity.SelectedIndex = 2
                    f.Btn_InviaCfg.PerformClick()
                    Assert.Equal(Res.SendOk, Seen.Last())
                    Assert.False(f.pBar1.Visible)
                End Sub)
            ' The registers are read at address 3, not 5, so the new address set on the page is
            ' not in effect yet.
            Assert.Equal({1, 4464}, l.Registers(3, 24, 2))
            ' Register 41 holds one bit per output; 4 is bit 2, output 3, whose error setting was
            ' set to index 1.
            Assert.Equal({255, 4}, l.Registers(3, 40, 2))
            ' Register 49 holds the new address in its high byte and the parity index in its low
            ' byte: 5 × 256 + 2.
            Assert.Equal({5 * 256 + 2}, l.Registers(3, 49, 1))
            Assert.Equal({&HC1A0}, l.Registers(3, 200, 1))
            Run(Sub()
                    f.ButtonTornaMenuCfg.PerformClick()
                    f.btnModCfg.PerformClick()
                    ' The load handler is called directly through reflection rather than by
                    ' clicking its button.
                    CallPrivate(f, "btnLoadStrum_Click", Nothing, EventArgs.Empty)
                    f.btnSendMultipleStrum.PerformClick()
                    Assert.Same(f.TabPage36, f.TabControl1.TabPages(0))
                    f.numAddrSendMult.Value = 7
                    ' The same configuration is sent with address 7 as the new address.
                    f.btn_sendClone.PerformClick()
                    Assert.Equal(Res.SendOk, Seen.Last())
                    f.Dispose()
                End Sub)
            ' Register 49 now holds 7 × 256 + 2, still read at address 3.
            Assert.Equal({7 * 256 + 2}, l.Registers(3, 49, 1))
        End Using
    End Sub

    <Fact>
    Public Sub LoadFromModuleThenChangeIt()
        ' The module process starts with these registers set, given as register=value.
        Using l As New Line(7, "3", "line=PORT:9600", "24=2", "25=5", "41=5", "44=20", "48=7", "49=1026", "50=1290", "51=1", "52=40", "42=0")
            Dim f = NewForm()
            Connect(f, l, 2, 2, 3)
            Run(Sub()
                    f.btnModCfg.PerformClick()
                    f.btnLoadStrum.PerformClick()
                    Assert.Equal(Res.ReadOk, Seen.Last())
                    Assert.Equal(10, Stato(f))
                    ' Registers 24 and 25 give preset 1 as 2 × 65536 + 5 = 131077.
                    Assert.Equal(2 * 65536D + 5, f.Preset1.Value)
                    ' Register 41 = 5 is binary 101, so outputs 1 and 3 have their error setting
                    ' at index 1.
                    Assert.Equal({1, 0, 1, 0, 0, 0, 0, 0}, {f.ComboBoxError1, f.ComboBoxError2, f.ComboBoxError3, f.ComboBoxError4, f.ComboBoxError5, f.ComboBoxError6, f.ComboBoxError7, f.ComboBoxError8}.Select(Function(c) c.SelectedIndex))
                    Assert.Equal(20, f.TrackBarNrCampioni.Value)
                    Assert.Equal(1, f.ComboBoxAbilContatori.SelectedIndex)
                    Assert.Equal(6, f.ComboBoxCANBaud.SelectedIndex)
                    ' Register 49 = 1026 is 4 × 256 + 2: address 4 in the high byte, parity index
                    ' 2 in the low byte.
                    Assert.Equal(4D, f.ModbusNewAddr.Value)
                    Assert.Equal(2, f.ComboBoxModbusNewParity.SelectedIndex)
                    ' Register 50 = 1290 is 5 × 256 + 10; the page shows baud index 4 and delay
                    ' 10.
                    Assert.Equal(4, f.ComboBoxModbusNewBaud.SelectedIndex)
                    Assert.Equal(10D, f.ModbusNewDelay.Value)
                    Assert.Equal(1, f.ComboBoxModbusFailMode.SelectedIndex)
                    Assert.Equal(40, f.TrackBarTimeoutFail.Value)
                    f.btnChangeCfg.PerformClick()
                    Assert.Equal(3, Stato(f))
                    ' With 20 samples the filter length is 1 / (20 × 0.00024) = 208.333…; only the
                    ' first 16 characters are compared.
                    Assert.Equal("208.333333333333", Left(f.TextBoxFilterLength.Text, 16))
                    f.Dispose()
                End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub TestPageShowsInputsCountersAndTogglesOutputs()
        ' Register 2 = 5 sets inputs 1 and 3, and register 3 = 128 sets bit 7, input 16. Register
        ' 4 = 2 sets the second output lamp. Counter 1 is registers 8 and 9, and counter 8 is
        ' registers 22 and 23.
        Using l As New Line(7, "3", "line=PORT:9600", "2=5", "3=128", "4=2", "8=0", "9=1234", "22=1", "23=0")
            Dim f = NewForm()
            Connect(f, l, 2, 2, 3)
            Run(Sub()
                    f.btnTestCfg.PerformClick()
                    Assert.Equal(12, Stato(f))
                    Assert.True(f.Timer4.Enabled)
                    Assert.Equal(1000, f.Timer4.Interval)
                    ' One poll is run directly instead of waiting a second for the timer.
                    CallPrivate(f, "Timer4_Tick", Nothing, EventArgs.Empty)
                    Assert.Equal({True, False, True, False}, {f.PictureIN1, f.PictureIN2, f.PictureIN3, f.PictureIN4}.Select(AddressOf Lit))
                    Assert.True(Lit(f.PictureIN16))
                    ' PictureIN17 and the following lamps show the output register: 2 has only bit
                    ' 1, so the second is lit.
                    Assert.Equal({False, True}, {f.PictureIN17, f.PictureIN18}.Select(AddressOf Lit))
                    Assert.Equal("1234", f.TextBoxCount1.Text)
                    ' Counter 8 is 1 × 65536 + 0.
                    Assert.Equal("65536", f.TextBoxCount8.Text)
                    Assert.Equal(Res.TipoContatoriLenti, f.TextBoxCountersType.Text)
                    ' Filter 416.7 follows from 10 samples, formatted with the current culture's
                    ' decimal separator.
                    Assert.Equal((416.7).ToString("0.0"), f.TextBoxFiltro.Text)
                    f.ButtonOut1.PerformClick()
                    f.ButtonOut2.PerformClick()
                    f.ButtonOut8.PerformClick()
                    ' Each button toggles its output bit: 2, then +1 gives 3, −2 gives 1, +128
                    ' gives 129. Output 1 is now lit.
                    Assert.True(Lit(f.PictureIN17))
                End Sub)
            Assert.Equal({1 + 128}, l.Registers(3, 4, 1))
            ' With the module process killed, pressing output buttons must leave the polling timer
            ' running.
            CType(GetField(l, "module_"), Process).Kill()
            Run(Sub()
                    f.ButtonOut1.PerformClick()
                    f.ButtonOut8.PerformClick()
                    Assert.True(f.Timer4.Enabled)
                    CloseForm(f)
                End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub LoadAndResetCountersAfterConfirmation()
        ' Preset 1 is 99, and counter 1 starts at 5.
        Using l As New Line(7, "3", "line=PORT:9600", "24=0", "25=99", "9=5")
            Dim f = NewForm()
            Connect(f, l, 2, 2, 3)
            Run(Sub()
                    f.btnTestCfg.PerformClick()
                    ' Cancel on the confirmation leaves the counter at {0, 5}, and polling goes
                    ' on.
                    Answers.Enqueue(DialogResult.Cancel)
                    f.ButtonLoadContatori.PerformClick()
                    Assert.True(f.Timer4.Enabled)
                    ' Polling is stopped so the form does not use the line while the test reads
                    ' it.
                    f.Timer4.Stop()
                End Sub)
            Assert.Equal({0, 5}, l.Registers(3, 8, 2))
            Run(Sub()
                    ' No answer queued: the confirmation gets OK and preset 1 is written into
                    ' counter 1, giving {0, 99}.
                    f.ButtonLoadContatori.PerformClick()
                    f.Timer4.Stop()
                    Assert.Equal(Res.SetCountOk, Seen.Last())
                End Sub)
            Assert.Equal({0, 99}, l.Registers(3, 8, 2))
            Run(Sub()
                    f.ButtonResetContatori.PerformClick()
                    f.Timer4.Stop()
                    Assert.Equal(Res.ResetCountOk, Seen.Last())
                End Sub)
            Assert.Equal({0, 0}, l.Registers(3, 8, 2))
            Run(Sub() CloseForm(f))
        End Using
    End Sub

    <Fact>
    Public Sub Language_ItalianAfterRestart()
        Dim f = NewForm()
        ' The folder of the settings file may not exist yet, and choosing a language writes to it.
        Directory.CreateDirectory(Path.GetDirectoryName(f.inifile))
        Try
            Run(Sub()
                    ' Index 1 in the language list is stored as it, followed by a restart warning.
                    Answers.Enqueue(1)
                    f.LinguaToolStripMenuItem1.PerformClick()
                    Assert.Equal(Res.avvertimentoRestart, Seen.Last())
                    f.Dispose()
                End Sub)
            Assert.Equal("it", clsINI.INI_LEGGI(f.inifile, "GENERAL", "LANGUAGE", ""))
            ' The next start, on a thread of its own since the form sets that thread's culture.
            Dim texts As New List(Of String)
            ' The new form is built and disposed without being shown, which is enough to read its
            ' texts.
            Dim t As New Threading.Thread(Sub()
                                              Dim g As New Procedura_guidata()
                                              texts.AddRange({g.btnAvanti.Text, g.cmbModbusParity.Items(1), Global.EasyZC16DI8DO.My.Resources.Resources.StNonConnesso})
                                              g.Dispose()
                                          End Sub)
            t.Start()
            t.Join()
            Assert.Equal({"Avanti >", "Dispari", "Non connesso"}, texts)
        Finally
            ' The settings file is removed even on failure, so later forms do not start in
            ' Italian.
            IO.File.Delete(f.inifile)
        End Try
    End Sub

    <Fact>
    Public Sub Help_ShowsTheHelpFileForThePage()
        Dim f = NewForm()
        Run(Sub()
                f.btnHelp.PerformClick()
                f.HelpToolStripMenuItem1.PerformClick()
                ' Opening help shows no modal dialog, and the help file for the current culture is
                ' in the program's output folder.
                Assert.Empty(Seen)
                Assert.True(IO.File.Exists(Path.Combine(Line.Root, "src", "bin", "Debug", "net48", Res.HelpFile)))
                f.Dispose()
            End Sub)
    End Sub

    <Fact>
    Public Sub CheckForUpdates_NewerOfferedElseUpToDate()
        Dim f = NewForm()
        Dim xml As String = Path.Combine(Path.GetTempPath(), "update.xml")
        ' A settings file in the temp folder points the update check at a local XML file.
        f.inifile = Path.Combine(Path.GetTempPath(), "updates.ini")
        clsINI.INI_SCRIVI(f.inifile, "GENERAL", "UPDATE", Path.Combine(Line.Root, "stubs", "update.xml"))
        clsINI.INI_SCRIVI(f.inifile, "GENERAL", "UPDATE-NAME", "EASYZC16DI8DO")
        Run(Sub()
                ' The first file offers a newer version; Cancel declines it.
                Answers.Enqueue(DialogResult.Cancel)
                f.ControllaAggiornamentoToolStripMenuItem1.PerformClick()
                Assert.Equal(Res.nuovaVersione, Seen.Last())
            End Sub)
        ' With version v100 in the file, the program reports itself up to date.
        IO.File.WriteAllText(xml, "<EASYZC16DI8DO><version>v100</version><url>http://localhost/</url></EASYZC16DI8DO>")
        clsINI.INI_SCRIVI(f.inifile, "GENERAL", "UPDATE", xml)
        Run(Sub()
                f.ControllaAggiornamentoToolStripMenuItem1.PerformClick()
                Assert.Equal(Res.versioneAggiornata, Seen.Last())
                f.Dispose()
            End Sub)
    End Sub

    <Fact>
    Public Sub WorkingFolder_KeptAndUsedByTheDialogs()
        ' The trailing slash is removed so the path matches what the folder dialog returns and
        ' what is stored.
        Dim dir As String = Path.GetTempPath().TrimEnd("/"c)
        Dim f = NewForm()
        f.inifile = Path.Combine(dir, "workingfolder.ini")
        IO.File.Delete(f.inifile)
        Run(Sub()
                Answers.Enqueue(dir)
                ' The first File menu entry opens the folder dialog, which receives the queued
                ' path.
                f.FileToolStripMenuItem1.DropDownItems(0).PerformClick()
                Assert.Equal(dir, GetField(f, "wkdir"))
                f.Dispose()
            End Sub)
        Assert.Equal(dir, clsINI.INI_LEGGI(f.inifile, "GENERAL", "WORKING DIR", ""))
    End Sub

    <Fact>
    Public Sub Exit_AsksForConfirmation()
        Dim f = NewForm()
        Run(Sub()
                ' Cancel on the exit confirmation keeps the form open; the second Close gets the
                ' default OK.
                Answers.Enqueue(DialogResult.Cancel)
                f.Close()
                Assert.Equal(Res.FinePrg, Seen.Last())
                Assert.True(f.Visible)
                f.Close()
                Assert.True(f.IsDisposed Or Not f.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub EasySetupInit_LeavesOnlyTheFileMenu()
        Dim f = NewForm()
        Run(Sub()
                f.EasySetupInit()
                ' After the call, the menu strip holds only the File menu.
                Assert.Equal({f.FileToolStripMenuItem1}, f.MenuStrip1.Items.Cast(Of ToolStripItem))
                f.Dispose()
            End Sub)
    End Sub
End Class
