Partial Class Procedura_guidata
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nella finestra dell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Procedura_guidata))
        Me.RichTextBox25 = New System.Windows.Forms.RichTextBox()
        Me.btnIndietro = New System.Windows.Forms.Button()
        Me.btnAvanti = New System.Windows.Forms.Button()
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer4 = New System.Windows.Forms.Timer(Me.components)
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LinguaToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.InformazioniToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ControllaAggiornamentoToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EsciToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LinguaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InformazioniToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ControllaAggiornamentoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.btnHelp = New System.Windows.Forms.Button()
        Me.txtStato = New System.Windows.Forms.TextBox()
        Me.ButtonHome = New System.Windows.Forms.Button()
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.TabControl1 = New EasyZC16DI8DO.DratefenTabControl()
        Me.TabPage35 = New EasyZC16DI8DO.DratefenTabPage()
        Me.Label157 = New System.Windows.Forms.Label()
        Me.Label124 = New System.Windows.Forms.Label()
        Me.Label_versione = New System.Windows.Forms.Label()
        Me.Label123 = New System.Windows.Forms.Label()
        Me.TabPage30 = New EasyZC16DI8DO.DratefenTabPage()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.Label137 = New System.Windows.Forms.Label()
        Me.Label136 = New System.Windows.Forms.Label()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.btnOffline = New System.Windows.Forms.Button()
        Me.btnRicercaMan = New System.Windows.Forms.Button()
        Me.btnRicercaAut = New System.Windows.Forms.Button()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.TabPage31 = New EasyZC16DI8DO.DratefenTabPage()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.btnStopRicAut = New System.Windows.Forms.Button()
        Me.pBarRicercaAut = New System.Windows.Forms.ProgressBar()
        Me.TabPage2 = New EasyZC16DI8DO.DratefenTabPage()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.TextBoxFilterLength = New System.Windows.Forms.TextBox()
        Me.TrackBarNrCampioni = New System.Windows.Forms.TrackBar()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.ComboBoxAbilContatori = New System.Windows.Forms.ComboBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TabPage32 = New EasyZC16DI8DO.DratefenTabPage()
        Me.Label109 = New System.Windows.Forms.Label()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.cmbModbusCom = New System.Windows.Forms.ComboBox()
        Me.GroupBox45 = New EasyZC16DI8DO.DratefenGroupBox()
        Me.Label112 = New System.Windows.Forms.Label()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.cmbModbusParity = New System.Windows.Forms.ComboBox()
        Me.cmbModbusBaud = New System.Windows.Forms.ComboBox()
        Me.numModbusAddr = New System.Windows.Forms.NumericUpDown()
        Me.TabPage3 = New EasyZC16DI8DO.DratefenTabPage()
        Me.GroupBox1 = New EasyZC16DI8DO.DratefenGroupBox()
        Me.Preset8 = New System.Windows.Forms.NumericUpDown()
        Me.Preset7 = New System.Windows.Forms.NumericUpDown()
        Me.Preset5 = New System.Windows.Forms.NumericUpDown()
        Me.Preset6 = New System.Windows.Forms.NumericUpDown()
        Me.Preset4 = New System.Windows.Forms.NumericUpDown()
        Me.Preset2 = New System.Windows.Forms.NumericUpDown()
        Me.Preset3 = New System.Windows.Forms.NumericUpDown()
        Me.Preset1 = New System.Windows.Forms.NumericUpDown()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.Label114 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TabPage4 = New EasyZC16DI8DO.DratefenTabPage()
        Me.DratefenGroupBoxModbusProt = New EasyZC16DI8DO.DratefenGroupBox()
        Me.Label120 = New System.Windows.Forms.Label()
        Me.Label121 = New System.Windows.Forms.Label()
        Me.ModbusNewAddr = New System.Windows.Forms.NumericUpDown()
        Me.Label122 = New System.Windows.Forms.Label()
        Me.ComboBoxModbusNewBaud = New System.Windows.Forms.ComboBox()
        Me.Label134 = New System.Windows.Forms.Label()
        Me.ModbusNewDelay = New System.Windows.Forms.NumericUpDown()
        Me.ComboBoxModbusNewParity = New System.Windows.Forms.ComboBox()
        Me.DratefenGroupBoxCANProt = New EasyZC16DI8DO.DratefenGroupBox()
        Me.CANAddr = New System.Windows.Forms.NumericUpDown()
        Me.Label139 = New System.Windows.Forms.Label()
        Me.Label138 = New System.Windows.Forms.Label()
        Me.ComboBoxCANBaud = New System.Windows.Forms.ComboBox()
        Me.Label115 = New System.Windows.Forms.Label()
        Me.Label133 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New EasyZC16DI8DO.DratefenGroupBox()
        Me.ComboBoxProtType = New System.Windows.Forms.ComboBox()
        Me.Label135 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ComboBoxParamFrom = New System.Windows.Forms.ComboBox()
        Me.TabPage26 = New EasyZC16DI8DO.DratefenTabPage()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.Picture1_SW4 = New System.Windows.Forms.PictureBox()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.ButtonTornaMenuCfg = New System.Windows.Forms.Button()
        Me.Label_addr_sw1 = New System.Windows.Forms.Label()
        Me.Label_baud_sw1 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label_SW1 = New System.Windows.Forms.Label()
        Me.Picture1_SW1 = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Picture1_SW2 = New System.Windows.Forms.PictureBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.pBar1 = New System.Windows.Forms.ProgressBar()
        Me.btnSaveCfgFile = New System.Windows.Forms.Button()
        Me.Btn_InviaCfg = New System.Windows.Forms.Button()
        Me.TabPage27 = New EasyZC16DI8DO.DratefenTabPage()
        Me.Label125 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.btnTestCfg = New System.Windows.Forms.Button()
        Me.btnModCfg = New System.Windows.Forms.Button()
        Me.btnNuovaCfg = New System.Windows.Forms.Button()
        Me.TabPage28 = New EasyZC16DI8DO.DratefenTabPage()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.pBar2 = New System.Windows.Forms.ProgressBar()
        Me.btnLoadStrum = New System.Windows.Forms.Button()
        Me.btnLoadFile = New System.Windows.Forms.Button()
        Me.TabPage29 = New EasyZC16DI8DO.DratefenTabPage()
        Me.Label128 = New System.Windows.Forms.Label()
        Me.btnSendMultipleStrum = New System.Windows.Forms.Button()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.pBar3 = New System.Windows.Forms.ProgressBar()
        Me.btnSendStrum = New System.Windows.Forms.Button()
        Me.btnChangeCfg = New System.Windows.Forms.Button()
        Me.TabPage36 = New EasyZC16DI8DO.DratefenTabPage()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.PictureBoxClonaSW4 = New System.Windows.Forms.PictureBox()
        Me.PictureBoxClonaSW2 = New System.Windows.Forms.PictureBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.PictureBoxClonaSW1 = New System.Windows.Forms.PictureBox()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label127 = New System.Windows.Forms.Label()
        Me.Label126 = New System.Windows.Forms.Label()
        Me.Label132 = New System.Windows.Forms.Label()
        Me.pBarMult = New System.Windows.Forms.ProgressBar()
        Me.Label131 = New System.Windows.Forms.Label()
        Me.Label130 = New System.Windows.Forms.Label()
        Me.Label129 = New System.Windows.Forms.Label()
        Me.btn_sendClone = New System.Windows.Forms.Button()
        Me.numAddrSendMult = New System.Windows.Forms.NumericUpDown()
        Me.TabPage33 = New EasyZC16DI8DO.DratefenTabPage()
        Me.TextBoxCountersType = New System.Windows.Forms.TextBox()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label152 = New System.Windows.Forms.Label()
        Me.ButtonResetContatori = New System.Windows.Forms.Button()
        Me.Label151 = New System.Windows.Forms.Label()
        Me.ButtonLoadContatori = New System.Windows.Forms.Button()
        Me.TextBoxFiltro = New System.Windows.Forms.TextBox()
        Me.Label142 = New System.Windows.Forms.Label()
        Me.GroupBoxContatori = New EasyZC16DI8DO.DratefenGroupBox()
        Me.Label147 = New System.Windows.Forms.Label()
        Me.TextBoxCount8 = New System.Windows.Forms.TextBox()
        Me.Label148 = New System.Windows.Forms.Label()
        Me.TextBoxCount7 = New System.Windows.Forms.TextBox()
        Me.Label149 = New System.Windows.Forms.Label()
        Me.TextBoxCount6 = New System.Windows.Forms.TextBox()
        Me.Label150 = New System.Windows.Forms.Label()
        Me.TextBoxCount5 = New System.Windows.Forms.TextBox()
        Me.Label145 = New System.Windows.Forms.Label()
        Me.TextBoxCount4 = New System.Windows.Forms.TextBox()
        Me.Label146 = New System.Windows.Forms.Label()
        Me.TextBoxCount3 = New System.Windows.Forms.TextBox()
        Me.Label144 = New System.Windows.Forms.Label()
        Me.TextBoxCount2 = New System.Windows.Forms.TextBox()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.TextBoxCount1 = New System.Windows.Forms.TextBox()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.pBarReading = New System.Windows.Forms.ProgressBar()
        Me.GroupBox46 = New EasyZC16DI8DO.DratefenGroupBox()
        Me.ButtonOut8 = New System.Windows.Forms.Button()
        Me.ButtonOut4 = New System.Windows.Forms.Button()
        Me.ButtonOut6 = New System.Windows.Forms.Button()
        Me.ButtonOut2 = New System.Windows.Forms.Button()
        Me.ButtonOut7 = New System.Windows.Forms.Button()
        Me.ButtonOut3 = New System.Windows.Forms.Button()
        Me.ButtonOut5 = New System.Windows.Forms.Button()
        Me.ButtonOut1 = New System.Windows.Forms.Button()
        Me.PictureIN24 = New System.Windows.Forms.PictureBox()
        Me.PictureIN23 = New System.Windows.Forms.PictureBox()
        Me.PictureIN22 = New System.Windows.Forms.PictureBox()
        Me.PictureIN21 = New System.Windows.Forms.PictureBox()
        Me.PictureIN20 = New System.Windows.Forms.PictureBox()
        Me.PictureIN19 = New System.Windows.Forms.PictureBox()
        Me.PictureIN18 = New System.Windows.Forms.PictureBox()
        Me.PictureIN17 = New System.Windows.Forms.PictureBox()
        Me.PictureIN16 = New System.Windows.Forms.PictureBox()
        Me.PictureIN15 = New System.Windows.Forms.PictureBox()
        Me.PictureIN14 = New System.Windows.Forms.PictureBox()
        Me.PictureIN13 = New System.Windows.Forms.PictureBox()
        Me.PictureIN12 = New System.Windows.Forms.PictureBox()
        Me.PictureIN11 = New System.Windows.Forms.PictureBox()
        Me.PictureIN10 = New System.Windows.Forms.PictureBox()
        Me.PictureIN9 = New System.Windows.Forms.PictureBox()
        Me.PictureIN8 = New System.Windows.Forms.PictureBox()
        Me.PictureIN7 = New System.Windows.Forms.PictureBox()
        Me.PictureIN6 = New System.Windows.Forms.PictureBox()
        Me.PictureIN5 = New System.Windows.Forms.PictureBox()
        Me.PictureIN4 = New System.Windows.Forms.PictureBox()
        Me.PictureIN3 = New System.Windows.Forms.PictureBox()
        Me.PictureIN2 = New System.Windows.Forms.PictureBox()
        Me.PictureIN1 = New System.Windows.Forms.PictureBox()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.Label141 = New System.Windows.Forms.Label()
        Me.Label140 = New System.Windows.Forms.Label()
        Me.Label119 = New System.Windows.Forms.Label()
        Me.Label118 = New System.Windows.Forms.Label()
        Me.Label117 = New System.Windows.Forms.Label()
        Me.Label116 = New System.Windows.Forms.Label()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.TabPage1 = New EasyZC16DI8DO.DratefenTabPage()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.ComboBoxErrorMode = New System.Windows.Forms.ComboBox()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.DratefenGroupBoxValoriSicurezza = New EasyZC16DI8DO.DratefenGroupBox()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.ComboBoxError8 = New System.Windows.Forms.ComboBox()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.ComboBoxError7 = New System.Windows.Forms.ComboBox()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.ComboBoxError6 = New System.Windows.Forms.ComboBox()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.ComboBoxError5 = New System.Windows.Forms.ComboBox()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.ComboBoxError4 = New System.Windows.Forms.ComboBox()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.ComboBoxError3 = New System.Windows.Forms.ComboBox()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.ComboBoxError2 = New System.Windows.Forms.ComboBox()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.ComboBoxError1 = New System.Windows.Forms.ComboBox()
        Me.TabPage5 = New EasyZC16DI8DO.DratefenTabPage()
        Me.DratefenGroupBoxTimeout = New EasyZC16DI8DO.DratefenGroupBox()
        Me.Label154 = New System.Windows.Forms.Label()
        Me.TrackBarTimeoutFail = New System.Windows.Forms.TrackBar()
        Me.TextBoxTimeout = New System.Windows.Forms.TextBox()
        Me.Label155 = New System.Windows.Forms.Label()
        Me.Label153 = New System.Windows.Forms.Label()
        Me.Label156 = New System.Windows.Forms.Label()
        Me.Label143 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.ComboBoxModbusFailMode = New System.Windows.Forms.ComboBox()
        Me.TabPage13 = New EasyZC16DI8DO.DratefenTabPage()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.NumericUpDown5 = New System.Windows.Forms.NumericUpDown()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.ComboBox13 = New System.Windows.Forms.ComboBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.ComboBox14 = New System.Windows.Forms.ComboBox()
        Me.ComboBox15 = New System.Windows.Forms.ComboBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.TabPage14 = New EasyZC16DI8DO.DratefenTabPage()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.ComboBox16 = New System.Windows.Forms.ComboBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.TabPage15 = New EasyZC16DI8DO.DratefenTabPage()
        Me.GroupBox17 = New EasyZC16DI8DO.DratefenGroupBox()
        Me.RichTextBox38 = New System.Windows.Forms.RichTextBox()
        Me.NumericUpDown6 = New System.Windows.Forms.NumericUpDown()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.NumericUpDown7 = New System.Windows.Forms.NumericUpDown()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.GroupBox18 = New EasyZC16DI8DO.DratefenGroupBox()
        Me.RichTextBox39 = New System.Windows.Forms.RichTextBox()
        Me.NumericUpDown8 = New System.Windows.Forms.NumericUpDown()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.NumericUpDown9 = New System.Windows.Forms.NumericUpDown()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.TabPage16 = New EasyZC16DI8DO.DratefenTabPage()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.GroupBox19 = New EasyZC16DI8DO.DratefenGroupBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.RichTextBox40 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox41 = New System.Windows.Forms.RichTextBox()
        Me.NumericUpDown10 = New System.Windows.Forms.NumericUpDown()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.TabPage17 = New EasyZC16DI8DO.DratefenTabPage()
        Me.RichTextBox42 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox43 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox44 = New System.Windows.Forms.RichTextBox()
        Me.TrackBar1 = New EasyZC16DI8DO.DratefenTrackBar()
        Me.RichTextBox45 = New System.Windows.Forms.RichTextBox()
        Me.ComboBox17 = New System.Windows.Forms.ComboBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.TabPage18 = New EasyZC16DI8DO.DratefenTabPage()
        Me.GroupBox20 = New EasyZC16DI8DO.DratefenGroupBox()
        Me.RichTextBox46 = New System.Windows.Forms.RichTextBox()
        Me.ComboBox18 = New System.Windows.Forms.ComboBox()
        Me.GroupBox21 = New EasyZC16DI8DO.DratefenGroupBox()
        Me.ComboBox19 = New System.Windows.Forms.ComboBox()
        Me.RichTextBox47 = New System.Windows.Forms.RichTextBox()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.RichTextBox48 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox49 = New System.Windows.Forms.RichTextBox()
        Me.TabPage19 = New EasyZC16DI8DO.DratefenTabPage()
        Me.GroupBox22 = New EasyZC16DI8DO.DratefenGroupBox()
        Me.ComboBox20 = New System.Windows.Forms.ComboBox()
        Me.RichTextBox50 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox51 = New System.Windows.Forms.RichTextBox()
        Me.TabPage20 = New EasyZC16DI8DO.DratefenTabPage()
        Me.GroupBox23 = New EasyZC16DI8DO.DratefenGroupBox()
        Me.RichTextBox52 = New System.Windows.Forms.RichTextBox()
        Me.ComboBox21 = New System.Windows.Forms.ComboBox()
        Me.RichTextBox53 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox54 = New System.Windows.Forms.RichTextBox()
        Me.GroupBox24 = New EasyZC16DI8DO.DratefenGroupBox()
        Me.RichTextBox55 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox56 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox57 = New System.Windows.Forms.RichTextBox()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.TrackBar2 = New EasyZC16DI8DO.DratefenTrackBar()
        Me.TabPage21 = New EasyZC16DI8DO.DratefenTabPage()
        Me.GroupBox25 = New EasyZC16DI8DO.DratefenGroupBox()
        Me.ComboBox22 = New System.Windows.Forms.ComboBox()
        Me.RichTextBox58 = New System.Windows.Forms.RichTextBox()
        Me.GroupBox26 = New EasyZC16DI8DO.DratefenGroupBox()
        Me.ComboBox23 = New System.Windows.Forms.ComboBox()
        Me.RichTextBox59 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox60 = New System.Windows.Forms.RichTextBox()
        Me.TabPage22 = New EasyZC16DI8DO.DratefenTabPage()
        Me.RichTextBox61 = New System.Windows.Forms.RichTextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.GroupBox27 = New EasyZC16DI8DO.DratefenGroupBox()
        Me.ComboBox24 = New System.Windows.Forms.ComboBox()
        Me.RichTextBox62 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox63 = New System.Windows.Forms.RichTextBox()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.RichTextBox64 = New System.Windows.Forms.RichTextBox()
        Me.NumericUpDown11 = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox28 = New EasyZC16DI8DO.DratefenGroupBox()
        Me.ComboBox25 = New System.Windows.Forms.ComboBox()
        Me.RichTextBox65 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox66 = New System.Windows.Forms.RichTextBox()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.RichTextBox67 = New System.Windows.Forms.RichTextBox()
        Me.NumericUpDown12 = New System.Windows.Forms.NumericUpDown()
        Me.RichTextBox68 = New System.Windows.Forms.RichTextBox()
        Me.TabPage23 = New EasyZC16DI8DO.DratefenTabPage()
        Me.GroupBox29 = New EasyZC16DI8DO.DratefenGroupBox()
        Me.ComboBox26 = New System.Windows.Forms.ComboBox()
        Me.RichTextBox69 = New System.Windows.Forms.RichTextBox()
        Me.GroupBox30 = New EasyZC16DI8DO.DratefenGroupBox()
        Me.NumericUpDown13 = New System.Windows.Forms.NumericUpDown()
        Me.RichTextBox70 = New System.Windows.Forms.RichTextBox()
        Me.GroupBox31 = New EasyZC16DI8DO.DratefenGroupBox()
        Me.NumericUpDown14 = New System.Windows.Forms.NumericUpDown()
        Me.RichTextBox71 = New System.Windows.Forms.RichTextBox()
        Me.GroupBox32 = New EasyZC16DI8DO.DratefenGroupBox()
        Me.ComboBox27 = New System.Windows.Forms.ComboBox()
        Me.RichTextBox72 = New System.Windows.Forms.RichTextBox()
        Me.GroupBox33 = New EasyZC16DI8DO.DratefenGroupBox()
        Me.ComboBox28 = New System.Windows.Forms.ComboBox()
        Me.RichTextBox73 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox74 = New System.Windows.Forms.RichTextBox()
        Me.MenuStrip1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage35.SuspendLayout()
        Me.TabPage30.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage31.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.TrackBarNrCampioni, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage32.SuspendLayout()
        Me.GroupBox45.SuspendLayout()
        CType(Me.numModbusAddr, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.Preset8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Preset7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Preset5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Preset6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Preset4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Preset2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Preset3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Preset1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        Me.DratefenGroupBoxModbusProt.SuspendLayout()
        CType(Me.ModbusNewAddr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ModbusNewDelay, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DratefenGroupBoxCANProt.SuspendLayout()
        CType(Me.CANAddr, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.TabPage26.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture1_SW4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture1_SW1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture1_SW2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage27.SuspendLayout()
        Me.TabPage28.SuspendLayout()
        Me.TabPage29.SuspendLayout()
        Me.TabPage36.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxClonaSW4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxClonaSW2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxClonaSW1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numAddrSendMult, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage33.SuspendLayout()
        Me.GroupBoxContatori.SuspendLayout()
        Me.GroupBox46.SuspendLayout()
        CType(Me.PictureIN24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureIN23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureIN22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureIN21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureIN20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureIN19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureIN18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureIN17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureIN16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureIN15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureIN14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureIN13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureIN12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureIN11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureIN10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureIN9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureIN8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureIN7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureIN6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureIN5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureIN4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureIN3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureIN2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureIN1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage1.SuspendLayout()
        Me.DratefenGroupBoxValoriSicurezza.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.DratefenGroupBoxTimeout.SuspendLayout()
        CType(Me.TrackBarTimeoutFail, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage13.SuspendLayout()
        CType(Me.NumericUpDown5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage14.SuspendLayout()
        Me.TabPage15.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        CType(Me.NumericUpDown6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox18.SuspendLayout()
        CType(Me.NumericUpDown8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage16.SuspendLayout()
        Me.GroupBox19.SuspendLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage17.SuspendLayout()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage18.SuspendLayout()
        Me.GroupBox20.SuspendLayout()
        Me.GroupBox21.SuspendLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage19.SuspendLayout()
        Me.GroupBox22.SuspendLayout()
        Me.TabPage20.SuspendLayout()
        Me.GroupBox23.SuspendLayout()
        Me.GroupBox24.SuspendLayout()
        CType(Me.TrackBar2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage21.SuspendLayout()
        Me.GroupBox25.SuspendLayout()
        Me.GroupBox26.SuspendLayout()
        Me.TabPage22.SuspendLayout()
        Me.GroupBox27.SuspendLayout()
        CType(Me.NumericUpDown11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox28.SuspendLayout()
        CType(Me.NumericUpDown12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage23.SuspendLayout()
        Me.GroupBox29.SuspendLayout()
        Me.GroupBox30.SuspendLayout()
        CType(Me.NumericUpDown13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox31.SuspendLayout()
        CType(Me.NumericUpDown14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox32.SuspendLayout()
        Me.GroupBox33.SuspendLayout()
        Me.SuspendLayout()
        '
        'RichTextBox25
        '
        Me.RichTextBox25.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.RichTextBox25, "RichTextBox25")
        Me.RichTextBox25.Name = "RichTextBox25"
        '
        'btnIndietro
        '
        Me.btnIndietro.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btnIndietro.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.btnIndietro, "btnIndietro")
        Me.btnIndietro.Image = My.Resources.Resources.indietro3_trasp_ok
        Me.btnIndietro.Name = "btnIndietro"
        Me.btnIndietro.UseVisualStyleBackColor = False
        '
        'btnAvanti
        '
        Me.btnAvanti.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btnAvanti.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.btnAvanti, "btnAvanti")
        Me.btnAvanti.Image = My.Resources.Resources.avanti3_trasp_ok
        Me.btnAvanti.Name = "btnAvanti"
        Me.btnAvanti.UseVisualStyleBackColor = False
        '
        'Timer3
        '
        Me.Timer3.Interval = 50
        '
        'Timer4
        '
        Me.Timer4.Interval = 1000
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.SkyBlue
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem1, Me.LinguaToolStripMenuItem1, Me.InformazioniToolStripMenuItem1})
        resources.ApplyResources(Me.MenuStrip1, "MenuStrip1")
        Me.MenuStrip1.Name = "MenuStrip1"
        '
        'FileToolStripMenuItem1
        '
        Me.FileToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem1.Name = "FileToolStripMenuItem1"
        resources.ApplyResources(Me.FileToolStripMenuItem1, "FileToolStripMenuItem1")
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        resources.ApplyResources(Me.ToolStripMenuItem1, "ToolStripMenuItem1")
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        resources.ApplyResources(Me.ExitToolStripMenuItem, "ExitToolStripMenuItem")
        '
        'LinguaToolStripMenuItem1
        '
        Me.LinguaToolStripMenuItem1.Name = "LinguaToolStripMenuItem1"
        resources.ApplyResources(Me.LinguaToolStripMenuItem1, "LinguaToolStripMenuItem1")
        '
        'InformazioniToolStripMenuItem1
        '
        Me.InformazioniToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HelpToolStripMenuItem1, Me.ControllaAggiornamentoToolStripMenuItem1})
        Me.InformazioniToolStripMenuItem1.Name = "InformazioniToolStripMenuItem1"
        resources.ApplyResources(Me.InformazioniToolStripMenuItem1, "InformazioniToolStripMenuItem1")
        '
        'HelpToolStripMenuItem1
        '
        Me.HelpToolStripMenuItem1.Name = "HelpToolStripMenuItem1"
        resources.ApplyResources(Me.HelpToolStripMenuItem1, "HelpToolStripMenuItem1")
        '
        'ControllaAggiornamentoToolStripMenuItem1
        '
        Me.ControllaAggiornamentoToolStripMenuItem1.Name = "ControllaAggiornamentoToolStripMenuItem1"
        resources.ApplyResources(Me.ControllaAggiornamentoToolStripMenuItem1, "ControllaAggiornamentoToolStripMenuItem1")
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EsciToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        resources.ApplyResources(Me.FileToolStripMenuItem, "FileToolStripMenuItem")
        '
        'EsciToolStripMenuItem
        '
        Me.EsciToolStripMenuItem.Name = "EsciToolStripMenuItem"
        resources.ApplyResources(Me.EsciToolStripMenuItem, "EsciToolStripMenuItem")
        '
        'LinguaToolStripMenuItem
        '
        Me.LinguaToolStripMenuItem.Name = "LinguaToolStripMenuItem"
        resources.ApplyResources(Me.LinguaToolStripMenuItem, "LinguaToolStripMenuItem")
        '
        'InformazioniToolStripMenuItem
        '
        Me.InformazioniToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HelpToolStripMenuItem, Me.ControllaAggiornamentoToolStripMenuItem})
        Me.InformazioniToolStripMenuItem.Name = "InformazioniToolStripMenuItem"
        resources.ApplyResources(Me.InformazioniToolStripMenuItem, "InformazioniToolStripMenuItem")
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        resources.ApplyResources(Me.HelpToolStripMenuItem, "HelpToolStripMenuItem")
        '
        'ControllaAggiornamentoToolStripMenuItem
        '
        Me.ControllaAggiornamentoToolStripMenuItem.Name = "ControllaAggiornamentoToolStripMenuItem"
        resources.ApplyResources(Me.ControllaAggiornamentoToolStripMenuItem, "ControllaAggiornamentoToolStripMenuItem")
        '
        'Label38
        '
        resources.ApplyResources(Me.Label38, "Label38")
        Me.Label38.BackColor = System.Drawing.Color.Transparent
        Me.Label38.ForeColor = System.Drawing.Color.Black
        Me.Label38.Name = "Label38"
        '
        'Label39
        '
        resources.ApplyResources(Me.Label39, "Label39")
        Me.Label39.BackColor = System.Drawing.Color.Transparent
        Me.Label39.ForeColor = System.Drawing.Color.Black
        Me.Label39.Name = "Label39"
        '
        'btnHelp
        '
        Me.btnHelp.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.btnHelp, "btnHelp")
        Me.btnHelp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnHelp.Image = My.Resources.Resources.help_trasp
        Me.btnHelp.Name = "btnHelp"
        Me.btnHelp.UseVisualStyleBackColor = False
        '
        'txtStato
        '
        Me.txtStato.BackColor = System.Drawing.Color.LightSkyBlue
        Me.txtStato.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.txtStato, "txtStato")
        Me.txtStato.Name = "txtStato"
        Me.txtStato.ReadOnly = True
        '
        'ButtonHome
        '
        Me.ButtonHome.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.ButtonHome, "ButtonHome")
        Me.ButtonHome.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonHome.Image = My.Resources.Resources.home
        Me.ButtonHome.Name = "ButtonHome"
        Me.ButtonHome.UseVisualStyleBackColor = False
        '
        'Timer2
        '
        Me.Timer2.Interval = 3000
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage35)
        Me.TabControl1.Controls.Add(Me.TabPage30)
        Me.TabControl1.Controls.Add(Me.TabPage31)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage32)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage26)
        Me.TabControl1.Controls.Add(Me.TabPage27)
        Me.TabControl1.Controls.Add(Me.TabPage28)
        Me.TabControl1.Controls.Add(Me.TabPage29)
        Me.TabControl1.Controls.Add(Me.TabPage36)
        Me.TabControl1.Controls.Add(Me.TabPage33)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        resources.ApplyResources(Me.TabControl1, "TabControl1")
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        '
        'TabPage35
        '
        Me.TabPage35.BackgroundImage = My.Resources.Resources.Sfondo_Easy_New2
        Me.TabPage35.Controls.Add(Me.Label157)
        Me.TabPage35.Controls.Add(Me.Label124)
        Me.TabPage35.Controls.Add(Me.Label_versione)
        Me.TabPage35.Controls.Add(Me.Label123)
        resources.ApplyResources(Me.TabPage35, "TabPage35")
        Me.TabPage35.Name = "TabPage35"
        Me.TabPage35.UseVisualStyleBackColor = True
        '
        'Label157
        '
        resources.ApplyResources(Me.Label157, "Label157")
        Me.Label157.ForeColor = System.Drawing.Color.Red
        Me.Label157.Name = "Label157"
        '
        'Label124
        '
        resources.ApplyResources(Me.Label124, "Label124")
        Me.Label124.ForeColor = System.Drawing.Color.White
        Me.Label124.Name = "Label124"
        '
        'Label_versione
        '
        resources.ApplyResources(Me.Label_versione, "Label_versione")
        Me.Label_versione.ForeColor = System.Drawing.Color.Red
        Me.Label_versione.Name = "Label_versione"
        '
        'Label123
        '
        resources.ApplyResources(Me.Label123, "Label123")
        Me.Label123.ForeColor = System.Drawing.Color.White
        Me.Label123.Name = "Label123"
        '
        'TabPage30
        '
        Me.TabPage30.BackColor = System.Drawing.Color.Transparent
        Me.TabPage30.BackgroundImage = My.Resources.Resources.Sfondo_Easy_New2
        Me.TabPage30.Controls.Add(Me.Label69)
        Me.TabPage30.Controls.Add(Me.Label68)
        Me.TabPage30.Controls.Add(Me.Label67)
        Me.TabPage30.Controls.Add(Me.Label66)
        Me.TabPage30.Controls.Add(Me.Label105)
        Me.TabPage30.Controls.Add(Me.Label137)
        Me.TabPage30.Controls.Add(Me.Label136)
        Me.TabPage30.Controls.Add(Me.Label104)
        Me.TabPage30.Controls.Add(Me.Label103)
        Me.TabPage30.Controls.Add(Me.Label102)
        Me.TabPage30.Controls.Add(Me.Label33)
        Me.TabPage30.Controls.Add(Me.Label14)
        Me.TabPage30.Controls.Add(Me.Label13)
        Me.TabPage30.Controls.Add(Me.btnOffline)
        Me.TabPage30.Controls.Add(Me.btnRicercaMan)
        Me.TabPage30.Controls.Add(Me.btnRicercaAut)
        Me.TabPage30.Controls.Add(Me.PictureBox3)
        Me.TabPage30.ForeColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.TabPage30, "TabPage30")
        Me.TabPage30.Name = "TabPage30"
        Me.TabPage30.UseVisualStyleBackColor = True
        '
        'Label69
        '
        resources.ApplyResources(Me.Label69, "Label69")
        Me.Label69.ForeColor = System.Drawing.Color.White
        Me.Label69.Name = "Label69"
        '
        'Label68
        '
        resources.ApplyResources(Me.Label68, "Label68")
        Me.Label68.ForeColor = System.Drawing.Color.White
        Me.Label68.Name = "Label68"
        '
        'Label67
        '
        resources.ApplyResources(Me.Label67, "Label67")
        Me.Label67.ForeColor = System.Drawing.Color.White
        Me.Label67.Name = "Label67"
        '
        'Label66
        '
        resources.ApplyResources(Me.Label66, "Label66")
        Me.Label66.ForeColor = System.Drawing.Color.White
        Me.Label66.Name = "Label66"
        '
        'Label105
        '
        resources.ApplyResources(Me.Label105, "Label105")
        Me.Label105.ForeColor = System.Drawing.Color.White
        Me.Label105.Name = "Label105"
        '
        'Label137
        '
        resources.ApplyResources(Me.Label137, "Label137")
        Me.Label137.ForeColor = System.Drawing.Color.White
        Me.Label137.Name = "Label137"
        '
        'Label136
        '
        resources.ApplyResources(Me.Label136, "Label136")
        Me.Label136.ForeColor = System.Drawing.Color.White
        Me.Label136.Name = "Label136"
        '
        'Label104
        '
        resources.ApplyResources(Me.Label104, "Label104")
        Me.Label104.ForeColor = System.Drawing.Color.White
        Me.Label104.Name = "Label104"
        '
        'Label103
        '
        resources.ApplyResources(Me.Label103, "Label103")
        Me.Label103.ForeColor = System.Drawing.Color.White
        Me.Label103.Name = "Label103"
        '
        'Label102
        '
        resources.ApplyResources(Me.Label102, "Label102")
        Me.Label102.ForeColor = System.Drawing.Color.White
        Me.Label102.Name = "Label102"
        '
        'Label33
        '
        resources.ApplyResources(Me.Label33, "Label33")
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.ForeColor = System.Drawing.Color.White
        Me.Label33.Name = "Label33"
        '
        'Label14
        '
        resources.ApplyResources(Me.Label14, "Label14")
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.ForeColor = System.Drawing.Color.White
        Me.Label14.Name = "Label14"
        '
        'Label13
        '
        resources.ApplyResources(Me.Label13, "Label13")
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.ForeColor = System.Drawing.Color.White
        Me.Label13.Name = "Label13"
        '
        'btnOffline
        '
        Me.btnOffline.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btnOffline.BackgroundImage = My.Resources.Resources.offline_trasp_Z
        resources.ApplyResources(Me.btnOffline, "btnOffline")
        Me.btnOffline.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnOffline.Name = "btnOffline"
        Me.btnOffline.UseVisualStyleBackColor = False
        '
        'btnRicercaMan
        '
        Me.btnRicercaMan.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btnRicercaMan.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnRicercaMan.Image = My.Resources.Resources.ricerca_trasp
        resources.ApplyResources(Me.btnRicercaMan, "btnRicercaMan")
        Me.btnRicercaMan.Name = "btnRicercaMan"
        Me.btnRicercaMan.UseVisualStyleBackColor = False
        '
        'btnRicercaAut
        '
        Me.btnRicercaAut.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btnRicercaAut.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnRicercaAut.Image = My.Resources.Resources.ricerca_auto_trasp_ok
        resources.ApplyResources(Me.btnRicercaAut, "btnRicercaAut")
        Me.btnRicercaAut.Name = "btnRicercaAut"
        Me.btnRicercaAut.UseVisualStyleBackColor = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BackgroundImage = My.Resources.Resources.collegamento_jack_ZC
        resources.ApplyResources(Me.PictureBox3, "PictureBox3")
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.TabStop = False
        '
        'TabPage31
        '
        Me.TabPage31.BackColor = System.Drawing.Color.Transparent
        Me.TabPage31.BackgroundImage = My.Resources.Resources.Sfondo_Easy_New2
        Me.TabPage31.Controls.Add(Me.Label107)
        Me.TabPage31.Controls.Add(Me.Label106)
        Me.TabPage31.Controls.Add(Me.btnStopRicAut)
        Me.TabPage31.Controls.Add(Me.pBarRicercaAut)
        Me.TabPage31.ForeColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.TabPage31, "TabPage31")
        Me.TabPage31.Name = "TabPage31"
        Me.TabPage31.UseVisualStyleBackColor = True
        '
        'Label107
        '
        resources.ApplyResources(Me.Label107, "Label107")
        Me.Label107.ForeColor = System.Drawing.Color.White
        Me.Label107.Name = "Label107"
        '
        'Label106
        '
        resources.ApplyResources(Me.Label106, "Label106")
        Me.Label106.ForeColor = System.Drawing.Color.White
        Me.Label106.Name = "Label106"
        '
        'btnStopRicAut
        '
        Me.btnStopRicAut.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btnStopRicAut.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnStopRicAut.Image = My.Resources.Resources.stop_trasp
        resources.ApplyResources(Me.btnStopRicAut, "btnStopRicAut")
        Me.btnStopRicAut.Name = "btnStopRicAut"
        Me.btnStopRicAut.UseVisualStyleBackColor = False
        '
        'pBarRicercaAut
        '
        Me.pBarRicercaAut.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.pBarRicercaAut, "pBarRicercaAut")
        Me.pBarRicercaAut.Name = "pBarRicercaAut"
        Me.pBarRicercaAut.Value = 50
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.Transparent
        Me.TabPage2.BackgroundImage = My.Resources.Resources.Sfondo_Easy_New2
        Me.TabPage2.Controls.Add(Me.Label63)
        Me.TabPage2.Controls.Add(Me.Label62)
        Me.TabPage2.Controls.Add(Me.Label60)
        Me.TabPage2.Controls.Add(Me.Label53)
        Me.TabPage2.Controls.Add(Me.Label83)
        Me.TabPage2.Controls.Add(Me.TextBoxFilterLength)
        Me.TabPage2.Controls.Add(Me.TrackBarNrCampioni)
        Me.TabPage2.Controls.Add(Me.Label82)
        Me.TabPage2.Controls.Add(Me.Label48)
        Me.TabPage2.Controls.Add(Me.ComboBoxAbilContatori)
        Me.TabPage2.Controls.Add(Me.Label12)
        Me.TabPage2.ForeColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.TabPage2, "TabPage2")
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Label63
        '
        resources.ApplyResources(Me.Label63, "Label63")
        Me.Label63.ForeColor = System.Drawing.Color.White
        Me.Label63.Name = "Label63"
        '
        'Label62
        '
        resources.ApplyResources(Me.Label62, "Label62")
        Me.Label62.ForeColor = System.Drawing.Color.White
        Me.Label62.Name = "Label62"
        '
        'Label60
        '
        resources.ApplyResources(Me.Label60, "Label60")
        Me.Label60.ForeColor = System.Drawing.Color.White
        Me.Label60.Name = "Label60"
        '
        'Label53
        '
        resources.ApplyResources(Me.Label53, "Label53")
        Me.Label53.ForeColor = System.Drawing.Color.White
        Me.Label53.Name = "Label53"
        '
        'Label83
        '
        resources.ApplyResources(Me.Label83, "Label83")
        Me.Label83.ForeColor = System.Drawing.Color.White
        Me.Label83.Name = "Label83"
        '
        'TextBoxFilterLength
        '
        resources.ApplyResources(Me.TextBoxFilterLength, "TextBoxFilterLength")
        Me.TextBoxFilterLength.Name = "TextBoxFilterLength"
        '
        'TrackBarNrCampioni
        '
        Me.TrackBarNrCampioni.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.TrackBarNrCampioni, "TrackBarNrCampioni")
        Me.TrackBarNrCampioni.Maximum = 255
        Me.TrackBarNrCampioni.Minimum = 1
        Me.TrackBarNrCampioni.Name = "TrackBarNrCampioni"
        Me.TrackBarNrCampioni.TickFrequency = 10
        Me.TrackBarNrCampioni.Value = 1
        '
        'Label82
        '
        resources.ApplyResources(Me.Label82, "Label82")
        Me.Label82.ForeColor = System.Drawing.Color.White
        Me.Label82.Name = "Label82"
        '
        'Label48
        '
        resources.ApplyResources(Me.Label48, "Label48")
        Me.Label48.ForeColor = System.Drawing.Color.White
        Me.Label48.Name = "Label48"
        '
        'ComboBoxAbilContatori
        '
        Me.ComboBoxAbilContatori.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxAbilContatori.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxAbilContatori, "ComboBoxAbilContatori")
        Me.ComboBoxAbilContatori.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxAbilContatori.FormattingEnabled = True
        Me.ComboBoxAbilContatori.Items.AddRange(New Object() {resources.GetString("ComboBoxAbilContatori.Items"), resources.GetString("ComboBoxAbilContatori.Items1")})
        Me.ComboBoxAbilContatori.Name = "ComboBoxAbilContatori"
        '
        'Label12
        '
        resources.ApplyResources(Me.Label12, "Label12")
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.ForeColor = System.Drawing.Color.White
        Me.Label12.Name = "Label12"
        '
        'TabPage32
        '
        Me.TabPage32.BackColor = System.Drawing.Color.Transparent
        Me.TabPage32.BackgroundImage = My.Resources.Resources.Sfondo_Easy_New2
        Me.TabPage32.Controls.Add(Me.Label109)
        Me.TabPage32.Controls.Add(Me.Label108)
        Me.TabPage32.Controls.Add(Me.cmbModbusCom)
        Me.TabPage32.Controls.Add(Me.GroupBox45)
        Me.TabPage32.ForeColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.TabPage32, "TabPage32")
        Me.TabPage32.Name = "TabPage32"
        Me.TabPage32.UseVisualStyleBackColor = True
        '
        'Label109
        '
        resources.ApplyResources(Me.Label109, "Label109")
        Me.Label109.ForeColor = System.Drawing.Color.White
        Me.Label109.Name = "Label109"
        '
        'Label108
        '
        resources.ApplyResources(Me.Label108, "Label108")
        Me.Label108.ForeColor = System.Drawing.Color.White
        Me.Label108.Name = "Label108"
        '
        'cmbModbusCom
        '
        Me.cmbModbusCom.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cmbModbusCom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cmbModbusCom, "cmbModbusCom")
        Me.cmbModbusCom.ForeColor = System.Drawing.Color.Black
        Me.cmbModbusCom.FormattingEnabled = True
        Me.cmbModbusCom.Name = "cmbModbusCom"
        '
        'GroupBox45
        '
        Me.GroupBox45.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox45.Controls.Add(Me.Label112)
        Me.GroupBox45.Controls.Add(Me.Label111)
        Me.GroupBox45.Controls.Add(Me.Label110)
        Me.GroupBox45.Controls.Add(Me.cmbModbusParity)
        Me.GroupBox45.Controls.Add(Me.cmbModbusBaud)
        Me.GroupBox45.Controls.Add(Me.numModbusAddr)
        Me.GroupBox45.ForeColor = System.Drawing.Color.White
        resources.ApplyResources(Me.GroupBox45, "GroupBox45")
        Me.GroupBox45.Name = "GroupBox45"
        Me.GroupBox45.TabStop = False
        '
        'Label112
        '
        resources.ApplyResources(Me.Label112, "Label112")
        Me.Label112.ForeColor = System.Drawing.Color.White
        Me.Label112.Name = "Label112"
        '
        'Label111
        '
        resources.ApplyResources(Me.Label111, "Label111")
        Me.Label111.ForeColor = System.Drawing.Color.White
        Me.Label111.Name = "Label111"
        '
        'Label110
        '
        resources.ApplyResources(Me.Label110, "Label110")
        Me.Label110.ForeColor = System.Drawing.Color.White
        Me.Label110.Name = "Label110"
        '
        'cmbModbusParity
        '
        Me.cmbModbusParity.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cmbModbusParity.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cmbModbusParity, "cmbModbusParity")
        Me.cmbModbusParity.ForeColor = System.Drawing.Color.Black
        Me.cmbModbusParity.FormattingEnabled = True
        Me.cmbModbusParity.Items.AddRange(New Object() {resources.GetString("cmbModbusParity.Items"), resources.GetString("cmbModbusParity.Items1"), resources.GetString("cmbModbusParity.Items2")})
        Me.cmbModbusParity.Name = "cmbModbusParity"
        '
        'cmbModbusBaud
        '
        Me.cmbModbusBaud.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cmbModbusBaud.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cmbModbusBaud, "cmbModbusBaud")
        Me.cmbModbusBaud.ForeColor = System.Drawing.Color.Black
        Me.cmbModbusBaud.FormattingEnabled = True
        Me.cmbModbusBaud.Items.AddRange(New Object() {resources.GetString("cmbModbusBaud.Items"), resources.GetString("cmbModbusBaud.Items1"), resources.GetString("cmbModbusBaud.Items2"), resources.GetString("cmbModbusBaud.Items3"), resources.GetString("cmbModbusBaud.Items4"), resources.GetString("cmbModbusBaud.Items5"), resources.GetString("cmbModbusBaud.Items6")})
        Me.cmbModbusBaud.Name = "cmbModbusBaud"
        '
        'numModbusAddr
        '
        Me.numModbusAddr.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.numModbusAddr, "numModbusAddr")
        Me.numModbusAddr.ForeColor = System.Drawing.Color.Black
        Me.numModbusAddr.Maximum = New Decimal(New Integer() {252, 0, 0, 0})
        Me.numModbusAddr.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numModbusAddr.Name = "numModbusAddr"
        Me.numModbusAddr.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.Transparent
        Me.TabPage3.BackgroundImage = My.Resources.Resources.Sfondo_Easy_New2
        Me.TabPage3.Controls.Add(Me.GroupBox1)
        Me.TabPage3.Controls.Add(Me.Label4)
        Me.TabPage3.ForeColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.TabPage3, "TabPage3")
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Preset8)
        Me.GroupBox1.Controls.Add(Me.Preset7)
        Me.GroupBox1.Controls.Add(Me.Preset5)
        Me.GroupBox1.Controls.Add(Me.Preset6)
        Me.GroupBox1.Controls.Add(Me.Preset4)
        Me.GroupBox1.Controls.Add(Me.Preset2)
        Me.GroupBox1.Controls.Add(Me.Preset3)
        Me.GroupBox1.Controls.Add(Me.Preset1)
        Me.GroupBox1.Controls.Add(Me.Label87)
        Me.GroupBox1.Controls.Add(Me.Label88)
        Me.GroupBox1.Controls.Add(Me.Label89)
        Me.GroupBox1.Controls.Add(Me.Label90)
        Me.GroupBox1.Controls.Add(Me.Label91)
        Me.GroupBox1.Controls.Add(Me.Label92)
        Me.GroupBox1.Controls.Add(Me.Label93)
        Me.GroupBox1.Controls.Add(Me.Label114)
        Me.GroupBox1.ForeColor = System.Drawing.Color.White
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        '
        'Preset8
        '
        Me.Preset8.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.Preset8, "Preset8")
        Me.Preset8.ForeColor = System.Drawing.Color.Black
        Me.Preset8.Maximum = New Decimal(New Integer() {-1, 0, 0, 0})
        Me.Preset8.Name = "Preset8"
        '
        'Preset7
        '
        Me.Preset7.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.Preset7, "Preset7")
        Me.Preset7.ForeColor = System.Drawing.Color.Black
        Me.Preset7.Maximum = New Decimal(New Integer() {-1, 0, 0, 0})
        Me.Preset7.Name = "Preset7"
        '
        'Preset5
        '
        Me.Preset5.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.Preset5, "Preset5")
        Me.Preset5.ForeColor = System.Drawing.Color.Black
        Me.Preset5.Maximum = New Decimal(New Integer() {-1, 0, 0, 0})
        Me.Preset5.Name = "Preset5"
        '
        'Preset6
        '
        Me.Preset6.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.Preset6, "Preset6")
        Me.Preset6.ForeColor = System.Drawing.Color.Black
        Me.Preset6.Maximum = New Decimal(New Integer() {-1, 0, 0, 0})
        Me.Preset6.Name = "Preset6"
        '
        'Preset4
        '
        Me.Preset4.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.Preset4, "Preset4")
        Me.Preset4.ForeColor = System.Drawing.Color.Black
        Me.Preset4.Maximum = New Decimal(New Integer() {-1, 0, 0, 0})
        Me.Preset4.Name = "Preset4"
        '
        'Preset2
        '
        Me.Preset2.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.Preset2, "Preset2")
        Me.Preset2.ForeColor = System.Drawing.Color.Black
        Me.Preset2.Maximum = New Decimal(New Integer() {-1, 0, 0, 0})
        Me.Preset2.Name = "Preset2"
        '
        'Preset3
        '
        Me.Preset3.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.Preset3, "Preset3")
        Me.Preset3.ForeColor = System.Drawing.Color.Black
        Me.Preset3.Maximum = New Decimal(New Integer() {-1, 0, 0, 0})
        Me.Preset3.Name = "Preset3"
        '
        'Preset1
        '
        Me.Preset1.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.Preset1, "Preset1")
        Me.Preset1.ForeColor = System.Drawing.Color.Black
        Me.Preset1.Maximum = New Decimal(New Integer() {-1, 0, 0, 0})
        Me.Preset1.Name = "Preset1"
        '
        'Label87
        '
        resources.ApplyResources(Me.Label87, "Label87")
        Me.Label87.ForeColor = System.Drawing.Color.White
        Me.Label87.Name = "Label87"
        '
        'Label88
        '
        resources.ApplyResources(Me.Label88, "Label88")
        Me.Label88.ForeColor = System.Drawing.Color.White
        Me.Label88.Name = "Label88"
        '
        'Label89
        '
        resources.ApplyResources(Me.Label89, "Label89")
        Me.Label89.ForeColor = System.Drawing.Color.White
        Me.Label89.Name = "Label89"
        '
        'Label90
        '
        resources.ApplyResources(Me.Label90, "Label90")
        Me.Label90.ForeColor = System.Drawing.Color.White
        Me.Label90.Name = "Label90"
        '
        'Label91
        '
        resources.ApplyResources(Me.Label91, "Label91")
        Me.Label91.ForeColor = System.Drawing.Color.White
        Me.Label91.Name = "Label91"
        '
        'Label92
        '
        resources.ApplyResources(Me.Label92, "Label92")
        Me.Label92.ForeColor = System.Drawing.Color.White
        Me.Label92.Name = "Label92"
        '
        'Label93
        '
        resources.ApplyResources(Me.Label93, "Label93")
        Me.Label93.ForeColor = System.Drawing.Color.White
        Me.Label93.Name = "Label93"
        '
        'Label114
        '
        resources.ApplyResources(Me.Label114, "Label114")
        Me.Label114.ForeColor = System.Drawing.Color.White
        Me.Label114.Name = "Label114"
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Name = "Label4"
        '
        'TabPage4
        '
        resources.ApplyResources(Me.TabPage4, "TabPage4")
        Me.TabPage4.BackColor = System.Drawing.Color.Transparent
        Me.TabPage4.BackgroundImage = My.Resources.Resources.Sfondo_Easy_New2
        Me.TabPage4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage4.Controls.Add(Me.DratefenGroupBoxModbusProt)
        Me.TabPage4.Controls.Add(Me.DratefenGroupBoxCANProt)
        Me.TabPage4.Controls.Add(Me.Label115)
        Me.TabPage4.Controls.Add(Me.Label133)
        Me.TabPage4.Controls.Add(Me.GroupBox3)
        Me.TabPage4.ForeColor = System.Drawing.Color.Black
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'DratefenGroupBoxModbusProt
        '
        Me.DratefenGroupBoxModbusProt.Controls.Add(Me.Label120)
        Me.DratefenGroupBoxModbusProt.Controls.Add(Me.Label121)
        Me.DratefenGroupBoxModbusProt.Controls.Add(Me.ModbusNewAddr)
        Me.DratefenGroupBoxModbusProt.Controls.Add(Me.Label122)
        Me.DratefenGroupBoxModbusProt.Controls.Add(Me.ComboBoxModbusNewBaud)
        Me.DratefenGroupBoxModbusProt.Controls.Add(Me.Label134)
        Me.DratefenGroupBoxModbusProt.Controls.Add(Me.ModbusNewDelay)
        Me.DratefenGroupBoxModbusProt.Controls.Add(Me.ComboBoxModbusNewParity)
        Me.DratefenGroupBoxModbusProt.ForeColor = System.Drawing.Color.White
        resources.ApplyResources(Me.DratefenGroupBoxModbusProt, "DratefenGroupBoxModbusProt")
        Me.DratefenGroupBoxModbusProt.Name = "DratefenGroupBoxModbusProt"
        Me.DratefenGroupBoxModbusProt.TabStop = False
        '
        'Label120
        '
        resources.ApplyResources(Me.Label120, "Label120")
        Me.Label120.ForeColor = System.Drawing.Color.White
        Me.Label120.Name = "Label120"
        '
        'Label121
        '
        resources.ApplyResources(Me.Label121, "Label121")
        Me.Label121.ForeColor = System.Drawing.Color.White
        Me.Label121.Name = "Label121"
        '
        'ModbusNewAddr
        '
        Me.ModbusNewAddr.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.ModbusNewAddr, "ModbusNewAddr")
        Me.ModbusNewAddr.ForeColor = System.Drawing.Color.Black
        Me.ModbusNewAddr.Maximum = New Decimal(New Integer() {252, 0, 0, 0})
        Me.ModbusNewAddr.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.ModbusNewAddr.Name = "ModbusNewAddr"
        Me.ModbusNewAddr.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label122
        '
        resources.ApplyResources(Me.Label122, "Label122")
        Me.Label122.ForeColor = System.Drawing.Color.White
        Me.Label122.Name = "Label122"
        '
        'ComboBoxModbusNewBaud
        '
        Me.ComboBoxModbusNewBaud.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxModbusNewBaud.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxModbusNewBaud, "ComboBoxModbusNewBaud")
        Me.ComboBoxModbusNewBaud.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxModbusNewBaud.FormattingEnabled = True
        Me.ComboBoxModbusNewBaud.Items.AddRange(New Object() {resources.GetString("ComboBoxModbusNewBaud.Items"), resources.GetString("ComboBoxModbusNewBaud.Items1"), resources.GetString("ComboBoxModbusNewBaud.Items2"), resources.GetString("ComboBoxModbusNewBaud.Items3"), resources.GetString("ComboBoxModbusNewBaud.Items4"), resources.GetString("ComboBoxModbusNewBaud.Items5"), resources.GetString("ComboBoxModbusNewBaud.Items6")})
        Me.ComboBoxModbusNewBaud.Name = "ComboBoxModbusNewBaud"
        '
        'Label134
        '
        resources.ApplyResources(Me.Label134, "Label134")
        Me.Label134.ForeColor = System.Drawing.Color.White
        Me.Label134.Name = "Label134"
        '
        'ModbusNewDelay
        '
        Me.ModbusNewDelay.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.ModbusNewDelay, "ModbusNewDelay")
        Me.ModbusNewDelay.ForeColor = System.Drawing.Color.Black
        Me.ModbusNewDelay.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.ModbusNewDelay.Name = "ModbusNewDelay"
        '
        'ComboBoxModbusNewParity
        '
        Me.ComboBoxModbusNewParity.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxModbusNewParity.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxModbusNewParity, "ComboBoxModbusNewParity")
        Me.ComboBoxModbusNewParity.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxModbusNewParity.FormattingEnabled = True
        Me.ComboBoxModbusNewParity.Items.AddRange(New Object() {resources.GetString("ComboBoxModbusNewParity.Items"), resources.GetString("ComboBoxModbusNewParity.Items1"), resources.GetString("ComboBoxModbusNewParity.Items2")})
        Me.ComboBoxModbusNewParity.Name = "ComboBoxModbusNewParity"
        '
        'DratefenGroupBoxCANProt
        '
        Me.DratefenGroupBoxCANProt.Controls.Add(Me.CANAddr)
        Me.DratefenGroupBoxCANProt.Controls.Add(Me.Label139)
        Me.DratefenGroupBoxCANProt.Controls.Add(Me.Label138)
        Me.DratefenGroupBoxCANProt.Controls.Add(Me.ComboBoxCANBaud)
        Me.DratefenGroupBoxCANProt.ForeColor = System.Drawing.Color.White
        resources.ApplyResources(Me.DratefenGroupBoxCANProt, "DratefenGroupBoxCANProt")
        Me.DratefenGroupBoxCANProt.Name = "DratefenGroupBoxCANProt"
        Me.DratefenGroupBoxCANProt.TabStop = False
        '
        'CANAddr
        '
        Me.CANAddr.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.CANAddr, "CANAddr")
        Me.CANAddr.ForeColor = System.Drawing.Color.Black
        Me.CANAddr.Maximum = New Decimal(New Integer() {252, 0, 0, 0})
        Me.CANAddr.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.CANAddr.Name = "CANAddr"
        Me.CANAddr.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label139
        '
        resources.ApplyResources(Me.Label139, "Label139")
        Me.Label139.ForeColor = System.Drawing.Color.White
        Me.Label139.Name = "Label139"
        '
        'Label138
        '
        resources.ApplyResources(Me.Label138, "Label138")
        Me.Label138.ForeColor = System.Drawing.Color.White
        Me.Label138.Name = "Label138"
        '
        'ComboBoxCANBaud
        '
        Me.ComboBoxCANBaud.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxCANBaud.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxCANBaud, "ComboBoxCANBaud")
        Me.ComboBoxCANBaud.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxCANBaud.FormattingEnabled = True
        Me.ComboBoxCANBaud.Items.AddRange(New Object() {resources.GetString("ComboBoxCANBaud.Items"), resources.GetString("ComboBoxCANBaud.Items1"), resources.GetString("ComboBoxCANBaud.Items2"), resources.GetString("ComboBoxCANBaud.Items3"), resources.GetString("ComboBoxCANBaud.Items4"), resources.GetString("ComboBoxCANBaud.Items5"), resources.GetString("ComboBoxCANBaud.Items6")})
        Me.ComboBoxCANBaud.Name = "ComboBoxCANBaud"
        '
        'Label115
        '
        resources.ApplyResources(Me.Label115, "Label115")
        Me.Label115.ForeColor = System.Drawing.Color.White
        Me.Label115.Name = "Label115"
        '
        'Label133
        '
        resources.ApplyResources(Me.Label133, "Label133")
        Me.Label133.ForeColor = System.Drawing.Color.White
        Me.Label133.Name = "Label133"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.ComboBoxProtType)
        Me.GroupBox3.Controls.Add(Me.Label135)
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Controls.Add(Me.ComboBoxParamFrom)
        Me.GroupBox3.ForeColor = System.Drawing.Color.White
        resources.ApplyResources(Me.GroupBox3, "GroupBox3")
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.TabStop = False
        '
        'ComboBoxProtType
        '
        Me.ComboBoxProtType.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxProtType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxProtType, "ComboBoxProtType")
        Me.ComboBoxProtType.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxProtType.FormattingEnabled = True
        Me.ComboBoxProtType.Items.AddRange(New Object() {resources.GetString("ComboBoxProtType.Items"), resources.GetString("ComboBoxProtType.Items1")})
        Me.ComboBoxProtType.Name = "ComboBoxProtType"
        '
        'Label135
        '
        resources.ApplyResources(Me.Label135, "Label135")
        Me.Label135.ForeColor = System.Drawing.Color.White
        Me.Label135.Name = "Label135"
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Name = "Label3"
        '
        'ComboBoxParamFrom
        '
        Me.ComboBoxParamFrom.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxParamFrom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxParamFrom, "ComboBoxParamFrom")
        Me.ComboBoxParamFrom.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxParamFrom.FormattingEnabled = True
        Me.ComboBoxParamFrom.Items.AddRange(New Object() {resources.GetString("ComboBoxParamFrom.Items"), resources.GetString("ComboBoxParamFrom.Items1")})
        Me.ComboBoxParamFrom.Name = "ComboBoxParamFrom"
        '
        'TabPage26
        '
        Me.TabPage26.BackColor = System.Drawing.Color.Transparent
        Me.TabPage26.BackgroundImage = My.Resources.Resources.Sfondo_Easy_New2
        Me.TabPage26.Controls.Add(Me.Label56)
        Me.TabPage26.Controls.Add(Me.PictureBox4)
        Me.TabPage26.Controls.Add(Me.Label95)
        Me.TabPage26.Controls.Add(Me.Picture1_SW4)
        Me.TabPage26.Controls.Add(Me.Label94)
        Me.TabPage26.Controls.Add(Me.ButtonTornaMenuCfg)
        Me.TabPage26.Controls.Add(Me.Label_addr_sw1)
        Me.TabPage26.Controls.Add(Me.Label_baud_sw1)
        Me.TabPage26.Controls.Add(Me.Label58)
        Me.TabPage26.Controls.Add(Me.Label_SW1)
        Me.TabPage26.Controls.Add(Me.Picture1_SW1)
        Me.TabPage26.Controls.Add(Me.Label1)
        Me.TabPage26.Controls.Add(Me.Picture1_SW2)
        Me.TabPage26.Controls.Add(Me.Label44)
        Me.TabPage26.Controls.Add(Me.Label43)
        Me.TabPage26.Controls.Add(Me.Label42)
        Me.TabPage26.Controls.Add(Me.pBar1)
        Me.TabPage26.Controls.Add(Me.btnSaveCfgFile)
        Me.TabPage26.Controls.Add(Me.Btn_InviaCfg)
        Me.TabPage26.ForeColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.TabPage26, "TabPage26")
        Me.TabPage26.Name = "TabPage26"
        Me.TabPage26.UseVisualStyleBackColor = True
        '
        'Label56
        '
        resources.ApplyResources(Me.Label56, "Label56")
        Me.Label56.ForeColor = System.Drawing.Color.White
        Me.Label56.Name = "Label56"
        '
        'PictureBox4
        '
        Me.PictureBox4.BackgroundImage = My.Resources.Resources.dip1_on_new
        resources.ApplyResources(Me.PictureBox4, "PictureBox4")
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.TabStop = False
        '
        'Label95
        '
        resources.ApplyResources(Me.Label95, "Label95")
        Me.Label95.BackColor = System.Drawing.Color.Transparent
        Me.Label95.ForeColor = System.Drawing.Color.White
        Me.Label95.Name = "Label95"
        '
        'Picture1_SW4
        '
        resources.ApplyResources(Me.Picture1_SW4, "Picture1_SW4")
        Me.Picture1_SW4.Name = "Picture1_SW4"
        Me.Picture1_SW4.TabStop = False
        '
        'Label94
        '
        resources.ApplyResources(Me.Label94, "Label94")
        Me.Label94.ForeColor = System.Drawing.Color.White
        Me.Label94.Name = "Label94"
        '
        'ButtonTornaMenuCfg
        '
        Me.ButtonTornaMenuCfg.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ButtonTornaMenuCfg.BackgroundImage = My.Resources.Resources.torna_menu
        resources.ApplyResources(Me.ButtonTornaMenuCfg, "ButtonTornaMenuCfg")
        Me.ButtonTornaMenuCfg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonTornaMenuCfg.Name = "ButtonTornaMenuCfg"
        Me.ButtonTornaMenuCfg.UseVisualStyleBackColor = False
        '
        'Label_addr_sw1
        '
        resources.ApplyResources(Me.Label_addr_sw1, "Label_addr_sw1")
        Me.Label_addr_sw1.ForeColor = System.Drawing.Color.White
        Me.Label_addr_sw1.Name = "Label_addr_sw1"
        '
        'Label_baud_sw1
        '
        resources.ApplyResources(Me.Label_baud_sw1, "Label_baud_sw1")
        Me.Label_baud_sw1.ForeColor = System.Drawing.Color.White
        Me.Label_baud_sw1.Name = "Label_baud_sw1"
        '
        'Label58
        '
        resources.ApplyResources(Me.Label58, "Label58")
        Me.Label58.ForeColor = System.Drawing.Color.White
        Me.Label58.Name = "Label58"
        '
        'Label_SW1
        '
        resources.ApplyResources(Me.Label_SW1, "Label_SW1")
        Me.Label_SW1.BackColor = System.Drawing.Color.Transparent
        Me.Label_SW1.ForeColor = System.Drawing.Color.White
        Me.Label_SW1.Name = "Label_SW1"
        '
        'Picture1_SW1
        '
        resources.ApplyResources(Me.Picture1_SW1, "Picture1_SW1")
        Me.Picture1_SW1.Image = My.Resources.Resources.dip_switch_10_0000000000_new
        Me.Picture1_SW1.Name = "Picture1_SW1"
        Me.Picture1_SW1.TabStop = False
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Name = "Label1"
        '
        'Picture1_SW2
        '
        resources.ApplyResources(Me.Picture1_SW2, "Picture1_SW2")
        Me.Picture1_SW2.Name = "Picture1_SW2"
        Me.Picture1_SW2.TabStop = False
        '
        'Label44
        '
        resources.ApplyResources(Me.Label44, "Label44")
        Me.Label44.ForeColor = System.Drawing.Color.White
        Me.Label44.Name = "Label44"
        '
        'Label43
        '
        resources.ApplyResources(Me.Label43, "Label43")
        Me.Label43.ForeColor = System.Drawing.Color.White
        Me.Label43.Name = "Label43"
        '
        'Label42
        '
        resources.ApplyResources(Me.Label42, "Label42")
        Me.Label42.ForeColor = System.Drawing.Color.White
        Me.Label42.Name = "Label42"
        '
        'pBar1
        '
        Me.pBar1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.pBar1.ForeColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.pBar1, "pBar1")
        Me.pBar1.Name = "pBar1"
        Me.pBar1.Value = 35
        '
        'btnSaveCfgFile
        '
        Me.btnSaveCfgFile.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.btnSaveCfgFile, "btnSaveCfgFile")
        Me.btnSaveCfgFile.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSaveCfgFile.Image = My.Resources.Resources.salva_su_file_trasp
        Me.btnSaveCfgFile.Name = "btnSaveCfgFile"
        Me.btnSaveCfgFile.UseVisualStyleBackColor = False
        '
        'Btn_InviaCfg
        '
        Me.Btn_InviaCfg.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.Btn_InviaCfg, "Btn_InviaCfg")
        Me.Btn_InviaCfg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_InviaCfg.Image = My.Resources.Resources.invia_a_Z_trasp
        Me.Btn_InviaCfg.Name = "Btn_InviaCfg"
        Me.Btn_InviaCfg.UseVisualStyleBackColor = False
        '
        'TabPage27
        '
        Me.TabPage27.BackColor = System.Drawing.Color.Transparent
        Me.TabPage27.BackgroundImage = My.Resources.Resources.Sfondo_Easy_New2
        Me.TabPage27.Controls.Add(Me.Label125)
        Me.TabPage27.Controls.Add(Me.Label36)
        Me.TabPage27.Controls.Add(Me.Label10)
        Me.TabPage27.Controls.Add(Me.Label6)
        Me.TabPage27.Controls.Add(Me.btnTestCfg)
        Me.TabPage27.Controls.Add(Me.btnModCfg)
        Me.TabPage27.Controls.Add(Me.btnNuovaCfg)
        Me.TabPage27.ForeColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.TabPage27, "TabPage27")
        Me.TabPage27.Name = "TabPage27"
        Me.TabPage27.UseVisualStyleBackColor = True
        '
        'Label125
        '
        resources.ApplyResources(Me.Label125, "Label125")
        Me.Label125.ForeColor = System.Drawing.Color.White
        Me.Label125.Name = "Label125"
        '
        'Label36
        '
        resources.ApplyResources(Me.Label36, "Label36")
        Me.Label36.ForeColor = System.Drawing.Color.White
        Me.Label36.Name = "Label36"
        '
        'Label10
        '
        resources.ApplyResources(Me.Label10, "Label10")
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Name = "Label10"
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Name = "Label6"
        '
        'btnTestCfg
        '
        Me.btnTestCfg.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btnTestCfg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnTestCfg.Image = My.Resources.Resources.prova_conf_trasp
        resources.ApplyResources(Me.btnTestCfg, "btnTestCfg")
        Me.btnTestCfg.Name = "btnTestCfg"
        Me.btnTestCfg.UseVisualStyleBackColor = False
        '
        'btnModCfg
        '
        Me.btnModCfg.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.btnModCfg, "btnModCfg")
        Me.btnModCfg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnModCfg.Image = My.Resources.Resources.apri_conf_trasp_z
        Me.btnModCfg.Name = "btnModCfg"
        Me.btnModCfg.UseVisualStyleBackColor = False
        '
        'btnNuovaCfg
        '
        Me.btnNuovaCfg.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btnNuovaCfg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnNuovaCfg.Image = My.Resources.Resources.new_conf_trasp
        resources.ApplyResources(Me.btnNuovaCfg, "btnNuovaCfg")
        Me.btnNuovaCfg.Name = "btnNuovaCfg"
        Me.btnNuovaCfg.UseVisualStyleBackColor = False
        '
        'TabPage28
        '
        Me.TabPage28.BackColor = System.Drawing.Color.Transparent
        Me.TabPage28.BackgroundImage = My.Resources.Resources.Sfondo_Easy_New2
        Me.TabPage28.Controls.Add(Me.Label100)
        Me.TabPage28.Controls.Add(Me.Label35)
        Me.TabPage28.Controls.Add(Me.Label34)
        Me.TabPage28.Controls.Add(Me.pBar2)
        Me.TabPage28.Controls.Add(Me.btnLoadStrum)
        Me.TabPage28.Controls.Add(Me.btnLoadFile)
        Me.TabPage28.ForeColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.TabPage28, "TabPage28")
        Me.TabPage28.Name = "TabPage28"
        Me.TabPage28.UseVisualStyleBackColor = True
        '
        'Label100
        '
        resources.ApplyResources(Me.Label100, "Label100")
        Me.Label100.ForeColor = System.Drawing.Color.White
        Me.Label100.Name = "Label100"
        '
        'Label35
        '
        resources.ApplyResources(Me.Label35, "Label35")
        Me.Label35.ForeColor = System.Drawing.Color.White
        Me.Label35.Name = "Label35"
        '
        'Label34
        '
        resources.ApplyResources(Me.Label34, "Label34")
        Me.Label34.ForeColor = System.Drawing.Color.White
        Me.Label34.Name = "Label34"
        '
        'pBar2
        '
        Me.pBar2.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.pBar2, "pBar2")
        Me.pBar2.Name = "pBar2"
        Me.pBar2.Value = 35
        '
        'btnLoadStrum
        '
        Me.btnLoadStrum.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btnLoadStrum.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnLoadStrum.Image = My.Resources.Resources.apri_da_z_trasp
        resources.ApplyResources(Me.btnLoadStrum, "btnLoadStrum")
        Me.btnLoadStrum.Name = "btnLoadStrum"
        Me.btnLoadStrum.UseVisualStyleBackColor = False
        '
        'btnLoadFile
        '
        Me.btnLoadFile.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btnLoadFile.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnLoadFile.Image = My.Resources.Resources.apri_da_file_trasp
        resources.ApplyResources(Me.btnLoadFile, "btnLoadFile")
        Me.btnLoadFile.Name = "btnLoadFile"
        Me.btnLoadFile.UseVisualStyleBackColor = False
        '
        'TabPage29
        '
        Me.TabPage29.BackColor = System.Drawing.Color.Transparent
        Me.TabPage29.BackgroundImage = My.Resources.Resources.Sfondo_Easy_New2
        Me.TabPage29.Controls.Add(Me.Label128)
        Me.TabPage29.Controls.Add(Me.btnSendMultipleStrum)
        Me.TabPage29.Controls.Add(Me.Label101)
        Me.TabPage29.Controls.Add(Me.Label37)
        Me.TabPage29.Controls.Add(Me.Label5)
        Me.TabPage29.Controls.Add(Me.pBar3)
        Me.TabPage29.Controls.Add(Me.btnSendStrum)
        Me.TabPage29.Controls.Add(Me.btnChangeCfg)
        Me.TabPage29.ForeColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.TabPage29, "TabPage29")
        Me.TabPage29.Name = "TabPage29"
        Me.TabPage29.UseVisualStyleBackColor = True
        '
        'Label128
        '
        resources.ApplyResources(Me.Label128, "Label128")
        Me.Label128.ForeColor = System.Drawing.Color.White
        Me.Label128.Name = "Label128"
        '
        'btnSendMultipleStrum
        '
        Me.btnSendMultipleStrum.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.btnSendMultipleStrum, "btnSendMultipleStrum")
        Me.btnSendMultipleStrum.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSendMultipleStrum.Image = My.Resources.Resources.invia_a_z_multipli_trasp
        Me.btnSendMultipleStrum.Name = "btnSendMultipleStrum"
        Me.btnSendMultipleStrum.UseVisualStyleBackColor = False
        '
        'Label101
        '
        resources.ApplyResources(Me.Label101, "Label101")
        Me.Label101.ForeColor = System.Drawing.Color.White
        Me.Label101.Name = "Label101"
        '
        'Label37
        '
        resources.ApplyResources(Me.Label37, "Label37")
        Me.Label37.ForeColor = System.Drawing.Color.White
        Me.Label37.Name = "Label37"
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Name = "Label5"
        '
        'pBar3
        '
        Me.pBar3.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.pBar3, "pBar3")
        Me.pBar3.Name = "pBar3"
        Me.pBar3.Value = 35
        '
        'btnSendStrum
        '
        Me.btnSendStrum.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.btnSendStrum, "btnSendStrum")
        Me.btnSendStrum.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSendStrum.Image = My.Resources.Resources.invia_a_Z_trasp
        Me.btnSendStrum.Name = "btnSendStrum"
        Me.btnSendStrum.UseVisualStyleBackColor = False
        '
        'btnChangeCfg
        '
        Me.btnChangeCfg.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.btnChangeCfg, "btnChangeCfg")
        Me.btnChangeCfg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnChangeCfg.Image = My.Resources.Resources.modifica_trasp
        Me.btnChangeCfg.Name = "btnChangeCfg"
        Me.btnChangeCfg.UseVisualStyleBackColor = False
        '
        'TabPage36
        '
        Me.TabPage36.BackgroundImage = My.Resources.Resources.Sfondo_Easy_New2
        Me.TabPage36.Controls.Add(Me.Label55)
        Me.TabPage36.Controls.Add(Me.PictureBox2)
        Me.TabPage36.Controls.Add(Me.Label51)
        Me.TabPage36.Controls.Add(Me.PictureBoxClonaSW4)
        Me.TabPage36.Controls.Add(Me.PictureBoxClonaSW2)
        Me.TabPage36.Controls.Add(Me.Label2)
        Me.TabPage36.Controls.Add(Me.Label7)
        Me.TabPage36.Controls.Add(Me.PictureBoxClonaSW1)
        Me.TabPage36.Controls.Add(Me.Label96)
        Me.TabPage36.Controls.Add(Me.Label15)
        Me.TabPage36.Controls.Add(Me.Label59)
        Me.TabPage36.Controls.Add(Me.Label16)
        Me.TabPage36.Controls.Add(Me.Label127)
        Me.TabPage36.Controls.Add(Me.Label126)
        Me.TabPage36.Controls.Add(Me.Label132)
        Me.TabPage36.Controls.Add(Me.pBarMult)
        Me.TabPage36.Controls.Add(Me.Label131)
        Me.TabPage36.Controls.Add(Me.Label130)
        Me.TabPage36.Controls.Add(Me.Label129)
        Me.TabPage36.Controls.Add(Me.btn_sendClone)
        Me.TabPage36.Controls.Add(Me.numAddrSendMult)
        resources.ApplyResources(Me.TabPage36, "TabPage36")
        Me.TabPage36.Name = "TabPage36"
        Me.TabPage36.UseVisualStyleBackColor = True
        '
        'Label55
        '
        resources.ApplyResources(Me.Label55, "Label55")
        Me.Label55.ForeColor = System.Drawing.Color.White
        Me.Label55.Name = "Label55"
        '
        'PictureBox2
        '
        Me.PictureBox2.BackgroundImage = My.Resources.Resources.dip1_on_new
        resources.ApplyResources(Me.PictureBox2, "PictureBox2")
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.TabStop = False
        '
        'Label51
        '
        resources.ApplyResources(Me.Label51, "Label51")
        Me.Label51.ForeColor = System.Drawing.Color.White
        Me.Label51.Name = "Label51"
        '
        'PictureBoxClonaSW4
        '
        Me.PictureBoxClonaSW4.BackgroundImage = My.Resources.Resources.dip1_on_new
        resources.ApplyResources(Me.PictureBoxClonaSW4, "PictureBoxClonaSW4")
        Me.PictureBoxClonaSW4.Name = "PictureBoxClonaSW4"
        Me.PictureBoxClonaSW4.TabStop = False
        '
        'PictureBoxClonaSW2
        '
        Me.PictureBoxClonaSW2.BackgroundImage = My.Resources.Resources.dip1_on_new
        resources.ApplyResources(Me.PictureBoxClonaSW2, "PictureBoxClonaSW2")
        Me.PictureBoxClonaSW2.Name = "PictureBoxClonaSW2"
        Me.PictureBoxClonaSW2.TabStop = False
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Name = "Label2"
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Name = "Label7"
        '
        'PictureBoxClonaSW1
        '
        Me.PictureBoxClonaSW1.BackgroundImage = My.Resources.Resources.dip_switch_10_0000000000_new
        resources.ApplyResources(Me.PictureBoxClonaSW1, "PictureBoxClonaSW1")
        Me.PictureBoxClonaSW1.Name = "PictureBoxClonaSW1"
        Me.PictureBoxClonaSW1.TabStop = False
        '
        'Label96
        '
        resources.ApplyResources(Me.Label96, "Label96")
        Me.Label96.BackColor = System.Drawing.Color.Transparent
        Me.Label96.ForeColor = System.Drawing.Color.White
        Me.Label96.Name = "Label96"
        '
        'Label15
        '
        resources.ApplyResources(Me.Label15, "Label15")
        Me.Label15.ForeColor = System.Drawing.Color.White
        Me.Label15.Name = "Label15"
        '
        'Label59
        '
        resources.ApplyResources(Me.Label59, "Label59")
        Me.Label59.ForeColor = System.Drawing.Color.White
        Me.Label59.Name = "Label59"
        '
        'Label16
        '
        resources.ApplyResources(Me.Label16, "Label16")
        Me.Label16.ForeColor = System.Drawing.Color.White
        Me.Label16.Name = "Label16"
        '
        'Label127
        '
        resources.ApplyResources(Me.Label127, "Label127")
        Me.Label127.ForeColor = System.Drawing.Color.White
        Me.Label127.Name = "Label127"
        '
        'Label126
        '
        resources.ApplyResources(Me.Label126, "Label126")
        Me.Label126.ForeColor = System.Drawing.Color.White
        Me.Label126.Name = "Label126"
        '
        'Label132
        '
        resources.ApplyResources(Me.Label132, "Label132")
        Me.Label132.ForeColor = System.Drawing.Color.White
        Me.Label132.Name = "Label132"
        '
        'pBarMult
        '
        Me.pBarMult.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.pBarMult, "pBarMult")
        Me.pBarMult.Name = "pBarMult"
        Me.pBarMult.Value = 35
        '
        'Label131
        '
        resources.ApplyResources(Me.Label131, "Label131")
        Me.Label131.ForeColor = System.Drawing.Color.White
        Me.Label131.Name = "Label131"
        '
        'Label130
        '
        resources.ApplyResources(Me.Label130, "Label130")
        Me.Label130.ForeColor = System.Drawing.Color.White
        Me.Label130.Name = "Label130"
        '
        'Label129
        '
        resources.ApplyResources(Me.Label129, "Label129")
        Me.Label129.ForeColor = System.Drawing.Color.White
        Me.Label129.Name = "Label129"
        '
        'btn_sendClone
        '
        Me.btn_sendClone.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.btn_sendClone, "btn_sendClone")
        Me.btn_sendClone.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_sendClone.Image = My.Resources.Resources.invia_a_Z_trasp
        Me.btn_sendClone.Name = "btn_sendClone"
        Me.btn_sendClone.UseVisualStyleBackColor = False
        '
        'numAddrSendMult
        '
        Me.numAddrSendMult.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.numAddrSendMult, "numAddrSendMult")
        Me.numAddrSendMult.ForeColor = System.Drawing.Color.Black
        Me.numAddrSendMult.Maximum = New Decimal(New Integer() {252, 0, 0, 0})
        Me.numAddrSendMult.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numAddrSendMult.Name = "numAddrSendMult"
        Me.numAddrSendMult.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'TabPage33
        '
        Me.TabPage33.BackColor = System.Drawing.Color.Transparent
        Me.TabPage33.BackgroundImage = My.Resources.Resources.Sfondo_Easy_New2
        Me.TabPage33.Controls.Add(Me.TextBoxCountersType)
        Me.TabPage33.Controls.Add(Me.Label65)
        Me.TabPage33.Controls.Add(Me.Label64)
        Me.TabPage33.Controls.Add(Me.Label152)
        Me.TabPage33.Controls.Add(Me.ButtonResetContatori)
        Me.TabPage33.Controls.Add(Me.Label151)
        Me.TabPage33.Controls.Add(Me.ButtonLoadContatori)
        Me.TabPage33.Controls.Add(Me.TextBoxFiltro)
        Me.TabPage33.Controls.Add(Me.Label142)
        Me.TabPage33.Controls.Add(Me.GroupBoxContatori)
        Me.TabPage33.Controls.Add(Me.Label113)
        Me.TabPage33.Controls.Add(Me.pBarReading)
        Me.TabPage33.Controls.Add(Me.GroupBox46)
        Me.TabPage33.ForeColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.TabPage33, "TabPage33")
        Me.TabPage33.Name = "TabPage33"
        Me.TabPage33.UseVisualStyleBackColor = True
        '
        'TextBoxCountersType
        '
        resources.ApplyResources(Me.TextBoxCountersType, "TextBoxCountersType")
        Me.TextBoxCountersType.Name = "TextBoxCountersType"
        '
        'Label65
        '
        resources.ApplyResources(Me.Label65, "Label65")
        Me.Label65.ForeColor = System.Drawing.Color.White
        Me.Label65.Name = "Label65"
        '
        'Label64
        '
        resources.ApplyResources(Me.Label64, "Label64")
        Me.Label64.ForeColor = System.Drawing.Color.White
        Me.Label64.Name = "Label64"
        '
        'Label152
        '
        resources.ApplyResources(Me.Label152, "Label152")
        Me.Label152.ForeColor = System.Drawing.Color.White
        Me.Label152.Name = "Label152"
        '
        'ButtonResetContatori
        '
        Me.ButtonResetContatori.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ButtonResetContatori.BackgroundImage = My.Resources.Resources.default_trasp
        resources.ApplyResources(Me.ButtonResetContatori, "ButtonResetContatori")
        Me.ButtonResetContatori.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonResetContatori.Name = "ButtonResetContatori"
        Me.ButtonResetContatori.UseVisualStyleBackColor = False
        '
        'Label151
        '
        resources.ApplyResources(Me.Label151, "Label151")
        Me.Label151.ForeColor = System.Drawing.Color.White
        Me.Label151.Name = "Label151"
        '
        'ButtonLoadContatori
        '
        Me.ButtonLoadContatori.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ButtonLoadContatori.BackgroundImage = My.Resources.Resources.total_trasp
        resources.ApplyResources(Me.ButtonLoadContatori, "ButtonLoadContatori")
        Me.ButtonLoadContatori.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonLoadContatori.Name = "ButtonLoadContatori"
        Me.ButtonLoadContatori.UseVisualStyleBackColor = False
        '
        'TextBoxFiltro
        '
        resources.ApplyResources(Me.TextBoxFiltro, "TextBoxFiltro")
        Me.TextBoxFiltro.Name = "TextBoxFiltro"
        '
        'Label142
        '
        resources.ApplyResources(Me.Label142, "Label142")
        Me.Label142.ForeColor = System.Drawing.Color.White
        Me.Label142.Name = "Label142"
        '
        'GroupBoxContatori
        '
        Me.GroupBoxContatori.Controls.Add(Me.Label147)
        Me.GroupBoxContatori.Controls.Add(Me.TextBoxCount8)
        Me.GroupBoxContatori.Controls.Add(Me.Label148)
        Me.GroupBoxContatori.Controls.Add(Me.TextBoxCount7)
        Me.GroupBoxContatori.Controls.Add(Me.Label149)
        Me.GroupBoxContatori.Controls.Add(Me.TextBoxCount6)
        Me.GroupBoxContatori.Controls.Add(Me.Label150)
        Me.GroupBoxContatori.Controls.Add(Me.TextBoxCount5)
        Me.GroupBoxContatori.Controls.Add(Me.Label145)
        Me.GroupBoxContatori.Controls.Add(Me.TextBoxCount4)
        Me.GroupBoxContatori.Controls.Add(Me.Label146)
        Me.GroupBoxContatori.Controls.Add(Me.TextBoxCount3)
        Me.GroupBoxContatori.Controls.Add(Me.Label144)
        Me.GroupBoxContatori.Controls.Add(Me.TextBoxCount2)
        Me.GroupBoxContatori.Controls.Add(Me.Label61)
        Me.GroupBoxContatori.Controls.Add(Me.TextBoxCount1)
        Me.GroupBoxContatori.ForeColor = System.Drawing.Color.White
        resources.ApplyResources(Me.GroupBoxContatori, "GroupBoxContatori")
        Me.GroupBoxContatori.Name = "GroupBoxContatori"
        Me.GroupBoxContatori.TabStop = False
        '
        'Label147
        '
        resources.ApplyResources(Me.Label147, "Label147")
        Me.Label147.ForeColor = System.Drawing.Color.White
        Me.Label147.Name = "Label147"
        '
        'TextBoxCount8
        '
        resources.ApplyResources(Me.TextBoxCount8, "TextBoxCount8")
        Me.TextBoxCount8.Name = "TextBoxCount8"
        '
        'Label148
        '
        resources.ApplyResources(Me.Label148, "Label148")
        Me.Label148.ForeColor = System.Drawing.Color.White
        Me.Label148.Name = "Label148"
        '
        'TextBoxCount7
        '
        resources.ApplyResources(Me.TextBoxCount7, "TextBoxCount7")
        Me.TextBoxCount7.Name = "TextBoxCount7"
        '
        'Label149
        '
        resources.ApplyResources(Me.Label149, "Label149")
        Me.Label149.ForeColor = System.Drawing.Color.White
        Me.Label149.Name = "Label149"
        '
        'TextBoxCount6
        '
        resources.ApplyResources(Me.TextBoxCount6, "TextBoxCount6")
        Me.TextBoxCount6.Name = "TextBoxCount6"
        '
        'Label150
        '
        resources.ApplyResources(Me.Label150, "Label150")
        Me.Label150.ForeColor = System.Drawing.Color.White
        Me.Label150.Name = "Label150"
        '
        'TextBoxCount5
        '
        resources.ApplyResources(Me.TextBoxCount5, "TextBoxCount5")
        Me.TextBoxCount5.Name = "TextBoxCount5"
        '
        'Label145
        '
        resources.ApplyResources(Me.Label145, "Label145")
        Me.Label145.ForeColor = System.Drawing.Color.White
        Me.Label145.Name = "Label145"
        '
        'TextBoxCount4
        '
        resources.ApplyResources(Me.TextBoxCount4, "TextBoxCount4")
        Me.TextBoxCount4.Name = "TextBoxCount4"
        '
        'Label146
        '
        resources.ApplyResources(Me.Label146, "Label146")
        Me.Label146.ForeColor = System.Drawing.Color.White
        Me.Label146.Name = "Label146"
        '
        'TextBoxCount3
        '
        resources.ApplyResources(Me.TextBoxCount3, "TextBoxCount3")
        Me.TextBoxCount3.Name = "TextBoxCount3"
        '
        'Label144
        '
        resources.ApplyResources(Me.Label144, "Label144")
        Me.Label144.ForeColor = System.Drawing.Color.White
        Me.Label144.Name = "Label144"
        '
        'TextBoxCount2
        '
        resources.ApplyResources(Me.TextBoxCount2, "TextBoxCount2")
        Me.TextBoxCount2.Name = "TextBoxCount2"
        '
        'Label61
        '
        resources.ApplyResources(Me.Label61, "Label61")
        Me.Label61.ForeColor = System.Drawing.Color.White
        Me.Label61.Name = "Label61"
        '
        'TextBoxCount1
        '
        resources.ApplyResources(Me.TextBoxCount1, "TextBoxCount1")
        Me.TextBoxCount1.Name = "TextBoxCount1"
        '
        'Label113
        '
        resources.ApplyResources(Me.Label113, "Label113")
        Me.Label113.ForeColor = System.Drawing.Color.White
        Me.Label113.Name = "Label113"
        '
        'pBarReading
        '
        Me.pBarReading.ForeColor = System.Drawing.SystemColors.HotTrack
        resources.ApplyResources(Me.pBarReading, "pBarReading")
        Me.pBarReading.Name = "pBarReading"
        Me.pBarReading.Value = 50
        '
        'GroupBox46
        '
        Me.GroupBox46.Controls.Add(Me.ButtonOut8)
        Me.GroupBox46.Controls.Add(Me.ButtonOut4)
        Me.GroupBox46.Controls.Add(Me.ButtonOut6)
        Me.GroupBox46.Controls.Add(Me.ButtonOut2)
        Me.GroupBox46.Controls.Add(Me.ButtonOut7)
        Me.GroupBox46.Controls.Add(Me.ButtonOut3)
        Me.GroupBox46.Controls.Add(Me.ButtonOut5)
        Me.GroupBox46.Controls.Add(Me.ButtonOut1)
        Me.GroupBox46.Controls.Add(Me.PictureIN24)
        Me.GroupBox46.Controls.Add(Me.PictureIN23)
        Me.GroupBox46.Controls.Add(Me.PictureIN22)
        Me.GroupBox46.Controls.Add(Me.PictureIN21)
        Me.GroupBox46.Controls.Add(Me.PictureIN20)
        Me.GroupBox46.Controls.Add(Me.PictureIN19)
        Me.GroupBox46.Controls.Add(Me.PictureIN18)
        Me.GroupBox46.Controls.Add(Me.PictureIN17)
        Me.GroupBox46.Controls.Add(Me.PictureIN16)
        Me.GroupBox46.Controls.Add(Me.PictureIN15)
        Me.GroupBox46.Controls.Add(Me.PictureIN14)
        Me.GroupBox46.Controls.Add(Me.PictureIN13)
        Me.GroupBox46.Controls.Add(Me.PictureIN12)
        Me.GroupBox46.Controls.Add(Me.PictureIN11)
        Me.GroupBox46.Controls.Add(Me.PictureIN10)
        Me.GroupBox46.Controls.Add(Me.PictureIN9)
        Me.GroupBox46.Controls.Add(Me.PictureIN8)
        Me.GroupBox46.Controls.Add(Me.PictureIN7)
        Me.GroupBox46.Controls.Add(Me.PictureIN6)
        Me.GroupBox46.Controls.Add(Me.PictureIN5)
        Me.GroupBox46.Controls.Add(Me.PictureIN4)
        Me.GroupBox46.Controls.Add(Me.PictureIN3)
        Me.GroupBox46.Controls.Add(Me.PictureIN2)
        Me.GroupBox46.Controls.Add(Me.PictureIN1)
        Me.GroupBox46.Controls.Add(Me.Label97)
        Me.GroupBox46.Controls.Add(Me.Label141)
        Me.GroupBox46.Controls.Add(Me.Label140)
        Me.GroupBox46.Controls.Add(Me.Label119)
        Me.GroupBox46.Controls.Add(Me.Label118)
        Me.GroupBox46.Controls.Add(Me.Label117)
        Me.GroupBox46.Controls.Add(Me.Label116)
        Me.GroupBox46.Controls.Add(Me.Label99)
        Me.GroupBox46.Controls.Add(Me.Label98)
        Me.GroupBox46.Controls.Add(Me.Label86)
        Me.GroupBox46.Controls.Add(Me.Label85)
        Me.GroupBox46.Controls.Add(Me.Label84)
        Me.GroupBox46.Controls.Add(Me.Label57)
        Me.GroupBox46.Controls.Add(Me.Label54)
        Me.GroupBox46.Controls.Add(Me.Label52)
        Me.GroupBox46.Controls.Add(Me.Label50)
        Me.GroupBox46.Controls.Add(Me.Label49)
        Me.GroupBox46.Controls.Add(Me.Label47)
        Me.GroupBox46.Controls.Add(Me.Label8)
        Me.GroupBox46.Controls.Add(Me.Label46)
        Me.GroupBox46.Controls.Add(Me.Label9)
        Me.GroupBox46.Controls.Add(Me.Label41)
        Me.GroupBox46.Controls.Add(Me.Label11)
        Me.GroupBox46.Controls.Add(Me.Label40)
        Me.GroupBox46.ForeColor = System.Drawing.Color.White
        resources.ApplyResources(Me.GroupBox46, "GroupBox46")
        Me.GroupBox46.Name = "GroupBox46"
        Me.GroupBox46.TabStop = False
        '
        'ButtonOut8
        '
        Me.ButtonOut8.ForeColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.ButtonOut8, "ButtonOut8")
        Me.ButtonOut8.Name = "ButtonOut8"
        Me.ButtonOut8.UseVisualStyleBackColor = True
        '
        'ButtonOut4
        '
        Me.ButtonOut4.ForeColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.ButtonOut4, "ButtonOut4")
        Me.ButtonOut4.Name = "ButtonOut4"
        Me.ButtonOut4.UseVisualStyleBackColor = True
        '
        'ButtonOut6
        '
        Me.ButtonOut6.ForeColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.ButtonOut6, "ButtonOut6")
        Me.ButtonOut6.Name = "ButtonOut6"
        Me.ButtonOut6.UseVisualStyleBackColor = True
        '
        'ButtonOut2
        '
        Me.ButtonOut2.ForeColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.ButtonOut2, "ButtonOut2")
        Me.ButtonOut2.Name = "ButtonOut2"
        Me.ButtonOut2.UseVisualStyleBackColor = True
        '
        'ButtonOut7
        '
        Me.ButtonOut7.ForeColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.ButtonOut7, "ButtonOut7")
        Me.ButtonOut7.Name = "ButtonOut7"
        Me.ButtonOut7.UseVisualStyleBackColor = True
        '
        'ButtonOut3
        '
        Me.ButtonOut3.ForeColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.ButtonOut3, "ButtonOut3")
        Me.ButtonOut3.Name = "ButtonOut3"
        Me.ButtonOut3.UseVisualStyleBackColor = True
        '
        'ButtonOut5
        '
        Me.ButtonOut5.ForeColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.ButtonOut5, "ButtonOut5")
        Me.ButtonOut5.Name = "ButtonOut5"
        Me.ButtonOut5.UseVisualStyleBackColor = True
        '
        'ButtonOut1
        '
        Me.ButtonOut1.ForeColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.ButtonOut1, "ButtonOut1")
        Me.ButtonOut1.Name = "ButtonOut1"
        Me.ButtonOut1.UseVisualStyleBackColor = True
        '
        'PictureIN24
        '
        Me.PictureIN24.BackgroundImage = My.Resources.Resources.led_acceso
        resources.ApplyResources(Me.PictureIN24, "PictureIN24")
        Me.PictureIN24.Name = "PictureIN24"
        Me.PictureIN24.TabStop = False
        '
        'PictureIN23
        '
        Me.PictureIN23.BackgroundImage = My.Resources.Resources.led_acceso
        resources.ApplyResources(Me.PictureIN23, "PictureIN23")
        Me.PictureIN23.Name = "PictureIN23"
        Me.PictureIN23.TabStop = False
        '
        'PictureIN22
        '
        Me.PictureIN22.BackgroundImage = My.Resources.Resources.led_acceso
        resources.ApplyResources(Me.PictureIN22, "PictureIN22")
        Me.PictureIN22.Name = "PictureIN22"
        Me.PictureIN22.TabStop = False
        '
        'PictureIN21
        '
        Me.PictureIN21.BackgroundImage = My.Resources.Resources.led_acceso
        resources.ApplyResources(Me.PictureIN21, "PictureIN21")
        Me.PictureIN21.Name = "PictureIN21"
        Me.PictureIN21.TabStop = False
        '
        'PictureIN20
        '
        Me.PictureIN20.BackgroundImage = My.Resources.Resources.led_acceso
        resources.ApplyResources(Me.PictureIN20, "PictureIN20")
        Me.PictureIN20.Name = "PictureIN20"
        Me.PictureIN20.TabStop = False
        '
        'PictureIN19
        '
        Me.PictureIN19.BackgroundImage = My.Resources.Resources.led_acceso
        resources.ApplyResources(Me.PictureIN19, "PictureIN19")
        Me.PictureIN19.Name = "PictureIN19"
        Me.PictureIN19.TabStop = False
        '
        'PictureIN18
        '
        Me.PictureIN18.BackgroundImage = My.Resources.Resources.led_acceso
        resources.ApplyResources(Me.PictureIN18, "PictureIN18")
        Me.PictureIN18.Name = "PictureIN18"
        Me.PictureIN18.TabStop = False
        '
        'PictureIN17
        '
        Me.PictureIN17.BackgroundImage = My.Resources.Resources.led_acceso
        resources.ApplyResources(Me.PictureIN17, "PictureIN17")
        Me.PictureIN17.Name = "PictureIN17"
        Me.PictureIN17.TabStop = False
        '
        'PictureIN16
        '
        Me.PictureIN16.BackgroundImage = My.Resources.Resources.led_acceso
        resources.ApplyResources(Me.PictureIN16, "PictureIN16")
        Me.PictureIN16.Name = "PictureIN16"
        Me.PictureIN16.TabStop = False
        '
        'PictureIN15
        '
        Me.PictureIN15.BackgroundImage = My.Resources.Resources.led_acceso
        resources.ApplyResources(Me.PictureIN15, "PictureIN15")
        Me.PictureIN15.Name = "PictureIN15"
        Me.PictureIN15.TabStop = False
        '
        'PictureIN14
        '
        Me.PictureIN14.BackgroundImage = My.Resources.Resources.led_acceso
        resources.ApplyResources(Me.PictureIN14, "PictureIN14")
        Me.PictureIN14.Name = "PictureIN14"
        Me.PictureIN14.TabStop = False
        '
        'PictureIN13
        '
        Me.PictureIN13.BackgroundImage = My.Resources.Resources.led_acceso
        resources.ApplyResources(Me.PictureIN13, "PictureIN13")
        Me.PictureIN13.Name = "PictureIN13"
        Me.PictureIN13.TabStop = False
        '
        'PictureIN12
        '
        Me.PictureIN12.BackgroundImage = My.Resources.Resources.led_acceso
        resources.ApplyResources(Me.PictureIN12, "PictureIN12")
        Me.PictureIN12.Name = "PictureIN12"
        Me.PictureIN12.TabStop = False
        '
        'PictureIN11
        '
        Me.PictureIN11.BackgroundImage = My.Resources.Resources.led_acceso
        resources.ApplyResources(Me.PictureIN11, "PictureIN11")
        Me.PictureIN11.Name = "PictureIN11"
        Me.PictureIN11.TabStop = False
        '
        'PictureIN10
        '
        Me.PictureIN10.BackgroundImage = My.Resources.Resources.led_acceso
        resources.ApplyResources(Me.PictureIN10, "PictureIN10")
        Me.PictureIN10.Name = "PictureIN10"
        Me.PictureIN10.TabStop = False
        '
        'PictureIN9
        '
        Me.PictureIN9.BackgroundImage = My.Resources.Resources.led_acceso
        resources.ApplyResources(Me.PictureIN9, "PictureIN9")
        Me.PictureIN9.Name = "PictureIN9"
        Me.PictureIN9.TabStop = False
        '
        'PictureIN8
        '
        Me.PictureIN8.BackgroundImage = My.Resources.Resources.led_acceso
        resources.ApplyResources(Me.PictureIN8, "PictureIN8")
        Me.PictureIN8.Name = "PictureIN8"
        Me.PictureIN8.TabStop = False
        '
        'PictureIN7
        '
        Me.PictureIN7.BackgroundImage = My.Resources.Resources.led_acceso
        resources.ApplyResources(Me.PictureIN7, "PictureIN7")
        Me.PictureIN7.Name = "PictureIN7"
        Me.PictureIN7.TabStop = False
        '
        'PictureIN6
        '
        Me.PictureIN6.BackgroundImage = My.Resources.Resources.led_acceso
        resources.ApplyResources(Me.PictureIN6, "PictureIN6")
        Me.PictureIN6.Name = "PictureIN6"
        Me.PictureIN6.TabStop = False
        '
        'PictureIN5
        '
        Me.PictureIN5.BackgroundImage = My.Resources.Resources.led_acceso
        resources.ApplyResources(Me.PictureIN5, "PictureIN5")
        Me.PictureIN5.Name = "PictureIN5"
        Me.PictureIN5.TabStop = False
        '
        'PictureIN4
        '
        Me.PictureIN4.BackgroundImage = My.Resources.Resources.led_acceso
        resources.ApplyResources(Me.PictureIN4, "PictureIN4")
        Me.PictureIN4.Name = "PictureIN4"
        Me.PictureIN4.TabStop = False
        '
        'PictureIN3
        '
        Me.PictureIN3.BackgroundImage = My.Resources.Resources.led_acceso
        resources.ApplyResources(Me.PictureIN3, "PictureIN3")
        Me.PictureIN3.Name = "PictureIN3"
        Me.PictureIN3.TabStop = False
        '
        'PictureIN2
        '
        Me.PictureIN2.BackgroundImage = My.Resources.Resources.led_acceso
        resources.ApplyResources(Me.PictureIN2, "PictureIN2")
        Me.PictureIN2.Name = "PictureIN2"
        Me.PictureIN2.TabStop = False
        '
        'PictureIN1
        '
        Me.PictureIN1.BackgroundImage = My.Resources.Resources.led_acceso
        resources.ApplyResources(Me.PictureIN1, "PictureIN1")
        Me.PictureIN1.Name = "PictureIN1"
        Me.PictureIN1.TabStop = False
        '
        'Label97
        '
        resources.ApplyResources(Me.Label97, "Label97")
        Me.Label97.ForeColor = System.Drawing.Color.White
        Me.Label97.Name = "Label97"
        '
        'Label141
        '
        resources.ApplyResources(Me.Label141, "Label141")
        Me.Label141.ForeColor = System.Drawing.Color.White
        Me.Label141.Name = "Label141"
        '
        'Label140
        '
        resources.ApplyResources(Me.Label140, "Label140")
        Me.Label140.ForeColor = System.Drawing.Color.White
        Me.Label140.Name = "Label140"
        '
        'Label119
        '
        resources.ApplyResources(Me.Label119, "Label119")
        Me.Label119.ForeColor = System.Drawing.Color.White
        Me.Label119.Name = "Label119"
        '
        'Label118
        '
        resources.ApplyResources(Me.Label118, "Label118")
        Me.Label118.ForeColor = System.Drawing.Color.White
        Me.Label118.Name = "Label118"
        '
        'Label117
        '
        resources.ApplyResources(Me.Label117, "Label117")
        Me.Label117.ForeColor = System.Drawing.Color.White
        Me.Label117.Name = "Label117"
        '
        'Label116
        '
        resources.ApplyResources(Me.Label116, "Label116")
        Me.Label116.ForeColor = System.Drawing.Color.White
        Me.Label116.Name = "Label116"
        '
        'Label99
        '
        resources.ApplyResources(Me.Label99, "Label99")
        Me.Label99.ForeColor = System.Drawing.Color.White
        Me.Label99.Name = "Label99"
        '
        'Label98
        '
        resources.ApplyResources(Me.Label98, "Label98")
        Me.Label98.ForeColor = System.Drawing.Color.White
        Me.Label98.Name = "Label98"
        '
        'Label86
        '
        resources.ApplyResources(Me.Label86, "Label86")
        Me.Label86.ForeColor = System.Drawing.Color.White
        Me.Label86.Name = "Label86"
        '
        'Label85
        '
        resources.ApplyResources(Me.Label85, "Label85")
        Me.Label85.ForeColor = System.Drawing.Color.White
        Me.Label85.Name = "Label85"
        '
        'Label84
        '
        resources.ApplyResources(Me.Label84, "Label84")
        Me.Label84.ForeColor = System.Drawing.Color.White
        Me.Label84.Name = "Label84"
        '
        'Label57
        '
        resources.ApplyResources(Me.Label57, "Label57")
        Me.Label57.ForeColor = System.Drawing.Color.White
        Me.Label57.Name = "Label57"
        '
        'Label54
        '
        resources.ApplyResources(Me.Label54, "Label54")
        Me.Label54.ForeColor = System.Drawing.Color.White
        Me.Label54.Name = "Label54"
        '
        'Label52
        '
        resources.ApplyResources(Me.Label52, "Label52")
        Me.Label52.ForeColor = System.Drawing.Color.White
        Me.Label52.Name = "Label52"
        '
        'Label50
        '
        resources.ApplyResources(Me.Label50, "Label50")
        Me.Label50.ForeColor = System.Drawing.Color.White
        Me.Label50.Name = "Label50"
        '
        'Label49
        '
        resources.ApplyResources(Me.Label49, "Label49")
        Me.Label49.ForeColor = System.Drawing.Color.White
        Me.Label49.Name = "Label49"
        '
        'Label47
        '
        resources.ApplyResources(Me.Label47, "Label47")
        Me.Label47.ForeColor = System.Drawing.Color.White
        Me.Label47.Name = "Label47"
        '
        'Label8
        '
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Name = "Label8"
        '
        'Label46
        '
        resources.ApplyResources(Me.Label46, "Label46")
        Me.Label46.ForeColor = System.Drawing.Color.White
        Me.Label46.Name = "Label46"
        '
        'Label9
        '
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Name = "Label9"
        '
        'Label41
        '
        resources.ApplyResources(Me.Label41, "Label41")
        Me.Label41.ForeColor = System.Drawing.Color.White
        Me.Label41.Name = "Label41"
        '
        'Label11
        '
        resources.ApplyResources(Me.Label11, "Label11")
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.Name = "Label11"
        '
        'Label40
        '
        resources.ApplyResources(Me.Label40, "Label40")
        Me.Label40.ForeColor = System.Drawing.Color.White
        Me.Label40.Name = "Label40"
        '
        'TabPage1
        '
        Me.TabPage1.BackgroundImage = My.Resources.Resources.Sfondo_Easy_New2
        Me.TabPage1.Controls.Add(Me.Label71)
        Me.TabPage1.Controls.Add(Me.ComboBoxErrorMode)
        Me.TabPage1.Controls.Add(Me.Label70)
        Me.TabPage1.Controls.Add(Me.DratefenGroupBoxValoriSicurezza)
        resources.ApplyResources(Me.TabPage1, "TabPage1")
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Label71
        '
        resources.ApplyResources(Me.Label71, "Label71")
        Me.Label71.ForeColor = System.Drawing.Color.White
        Me.Label71.Name = "Label71"
        '
        'ComboBoxErrorMode
        '
        Me.ComboBoxErrorMode.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxErrorMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxErrorMode, "ComboBoxErrorMode")
        Me.ComboBoxErrorMode.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxErrorMode.FormattingEnabled = True
        Me.ComboBoxErrorMode.Items.AddRange(New Object() {resources.GetString("ComboBoxErrorMode.Items"), resources.GetString("ComboBoxErrorMode.Items1")})
        Me.ComboBoxErrorMode.Name = "ComboBoxErrorMode"
        '
        'Label70
        '
        resources.ApplyResources(Me.Label70, "Label70")
        Me.Label70.ForeColor = System.Drawing.Color.White
        Me.Label70.Name = "Label70"
        '
        'DratefenGroupBoxValoriSicurezza
        '
        Me.DratefenGroupBoxValoriSicurezza.Controls.Add(Me.Label81)
        Me.DratefenGroupBoxValoriSicurezza.Controls.Add(Me.ComboBoxError8)
        Me.DratefenGroupBoxValoriSicurezza.Controls.Add(Me.Label73)
        Me.DratefenGroupBoxValoriSicurezza.Controls.Add(Me.Label74)
        Me.DratefenGroupBoxValoriSicurezza.Controls.Add(Me.ComboBoxError7)
        Me.DratefenGroupBoxValoriSicurezza.Controls.Add(Me.Label75)
        Me.DratefenGroupBoxValoriSicurezza.Controls.Add(Me.ComboBoxError6)
        Me.DratefenGroupBoxValoriSicurezza.Controls.Add(Me.Label76)
        Me.DratefenGroupBoxValoriSicurezza.Controls.Add(Me.ComboBoxError5)
        Me.DratefenGroupBoxValoriSicurezza.Controls.Add(Me.Label77)
        Me.DratefenGroupBoxValoriSicurezza.Controls.Add(Me.ComboBoxError4)
        Me.DratefenGroupBoxValoriSicurezza.Controls.Add(Me.Label78)
        Me.DratefenGroupBoxValoriSicurezza.Controls.Add(Me.ComboBoxError3)
        Me.DratefenGroupBoxValoriSicurezza.Controls.Add(Me.Label79)
        Me.DratefenGroupBoxValoriSicurezza.Controls.Add(Me.ComboBoxError2)
        Me.DratefenGroupBoxValoriSicurezza.Controls.Add(Me.Label80)
        Me.DratefenGroupBoxValoriSicurezza.Controls.Add(Me.ComboBoxError1)
        Me.DratefenGroupBoxValoriSicurezza.ForeColor = System.Drawing.Color.White
        resources.ApplyResources(Me.DratefenGroupBoxValoriSicurezza, "DratefenGroupBoxValoriSicurezza")
        Me.DratefenGroupBoxValoriSicurezza.Name = "DratefenGroupBoxValoriSicurezza"
        Me.DratefenGroupBoxValoriSicurezza.TabStop = False
        '
        'Label81
        '
        resources.ApplyResources(Me.Label81, "Label81")
        Me.Label81.ForeColor = System.Drawing.Color.White
        Me.Label81.Name = "Label81"
        '
        'ComboBoxError8
        '
        Me.ComboBoxError8.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxError8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxError8, "ComboBoxError8")
        Me.ComboBoxError8.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxError8.FormattingEnabled = True
        Me.ComboBoxError8.Items.AddRange(New Object() {resources.GetString("ComboBoxError8.Items"), resources.GetString("ComboBoxError8.Items1")})
        Me.ComboBoxError8.Name = "ComboBoxError8"
        '
        'Label73
        '
        resources.ApplyResources(Me.Label73, "Label73")
        Me.Label73.ForeColor = System.Drawing.Color.White
        Me.Label73.Name = "Label73"
        '
        'Label74
        '
        resources.ApplyResources(Me.Label74, "Label74")
        Me.Label74.ForeColor = System.Drawing.Color.White
        Me.Label74.Name = "Label74"
        '
        'ComboBoxError7
        '
        Me.ComboBoxError7.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxError7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxError7, "ComboBoxError7")
        Me.ComboBoxError7.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxError7.FormattingEnabled = True
        Me.ComboBoxError7.Items.AddRange(New Object() {resources.GetString("ComboBoxError7.Items"), resources.GetString("ComboBoxError7.Items1")})
        Me.ComboBoxError7.Name = "ComboBoxError7"
        '
        'Label75
        '
        resources.ApplyResources(Me.Label75, "Label75")
        Me.Label75.ForeColor = System.Drawing.Color.White
        Me.Label75.Name = "Label75"
        '
        'ComboBoxError6
        '
        Me.ComboBoxError6.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxError6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxError6, "ComboBoxError6")
        Me.ComboBoxError6.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxError6.FormattingEnabled = True
        Me.ComboBoxError6.Items.AddRange(New Object() {resources.GetString("ComboBoxError6.Items"), resources.GetString("ComboBoxError6.Items1")})
        Me.ComboBoxError6.Name = "ComboBoxError6"
        '
        'Label76
        '
        resources.ApplyResources(Me.Label76, "Label76")
        Me.Label76.ForeColor = System.Drawing.Color.White
        Me.Label76.Name = "Label76"
        '
        'ComboBoxError5
        '
        Me.ComboBoxError5.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxError5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxError5, "ComboBoxError5")
        Me.ComboBoxError5.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxError5.FormattingEnabled = True
        Me.ComboBoxError5.Items.AddRange(New Object() {resources.GetString("ComboBoxError5.Items"), resources.GetString("ComboBoxError5.Items1")})
        Me.ComboBoxError5.Name = "ComboBoxError5"
        '
        'Label77
        '
        resources.ApplyResources(Me.Label77, "Label77")
        Me.Label77.ForeColor = System.Drawing.Color.White
        Me.Label77.Name = "Label77"
        '
        'ComboBoxError4
        '
        Me.ComboBoxError4.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxError4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxError4, "ComboBoxError4")
        Me.ComboBoxError4.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxError4.FormattingEnabled = True
        Me.ComboBoxError4.Items.AddRange(New Object() {resources.GetString("ComboBoxError4.Items"), resources.GetString("ComboBoxError4.Items1")})
        Me.ComboBoxError4.Name = "ComboBoxError4"
        '
        'Label78
        '
        resources.ApplyResources(Me.Label78, "Label78")
        Me.Label78.ForeColor = System.Drawing.Color.White
        Me.Label78.Name = "Label78"
        '
        'ComboBoxError3
        '
        Me.ComboBoxError3.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxError3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxError3, "ComboBoxError3")
        Me.ComboBoxError3.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxError3.FormattingEnabled = True
        Me.ComboBoxError3.Items.AddRange(New Object() {resources.GetString("ComboBoxError3.Items"), resources.GetString("ComboBoxError3.Items1")})
        Me.ComboBoxError3.Name = "ComboBoxError3"
        '
        'Label79
        '
        resources.ApplyResources(Me.Label79, "Label79")
        Me.Label79.ForeColor = System.Drawing.Color.White
        Me.Label79.Name = "Label79"
        '
        'ComboBoxError2
        '
        Me.ComboBoxError2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxError2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxError2, "ComboBoxError2")
        Me.ComboBoxError2.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxError2.FormattingEnabled = True
        Me.ComboBoxError2.Items.AddRange(New Object() {resources.GetString("ComboBoxError2.Items"), resources.GetString("ComboBoxError2.Items1")})
        Me.ComboBoxError2.Name = "ComboBoxError2"
        '
        'Label80
        '
        resources.ApplyResources(Me.Label80, "Label80")
        Me.Label80.ForeColor = System.Drawing.Color.White
        Me.Label80.Name = "Label80"
        '
        'ComboBoxError1
        '
        Me.ComboBoxError1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxError1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxError1, "ComboBoxError1")
        Me.ComboBoxError1.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxError1.FormattingEnabled = True
        Me.ComboBoxError1.Items.AddRange(New Object() {resources.GetString("ComboBoxError1.Items"), resources.GetString("ComboBoxError1.Items1")})
        Me.ComboBoxError1.Name = "ComboBoxError1"
        '
        'TabPage5
        '
        Me.TabPage5.BackgroundImage = My.Resources.Resources.Sfondo_Easy_New2
        Me.TabPage5.Controls.Add(Me.DratefenGroupBoxTimeout)
        Me.TabPage5.Controls.Add(Me.Label156)
        Me.TabPage5.Controls.Add(Me.Label143)
        Me.TabPage5.Controls.Add(Me.Label72)
        Me.TabPage5.Controls.Add(Me.ComboBoxModbusFailMode)
        resources.ApplyResources(Me.TabPage5, "TabPage5")
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'DratefenGroupBoxTimeout
        '
        Me.DratefenGroupBoxTimeout.Controls.Add(Me.Label154)
        Me.DratefenGroupBoxTimeout.Controls.Add(Me.TrackBarTimeoutFail)
        Me.DratefenGroupBoxTimeout.Controls.Add(Me.TextBoxTimeout)
        Me.DratefenGroupBoxTimeout.Controls.Add(Me.Label155)
        Me.DratefenGroupBoxTimeout.Controls.Add(Me.Label153)
        Me.DratefenGroupBoxTimeout.ForeColor = System.Drawing.Color.White
        resources.ApplyResources(Me.DratefenGroupBoxTimeout, "DratefenGroupBoxTimeout")
        Me.DratefenGroupBoxTimeout.Name = "DratefenGroupBoxTimeout"
        Me.DratefenGroupBoxTimeout.TabStop = False
        '
        'Label154
        '
        resources.ApplyResources(Me.Label154, "Label154")
        Me.Label154.ForeColor = System.Drawing.Color.White
        Me.Label154.Name = "Label154"
        '
        'TrackBarTimeoutFail
        '
        Me.TrackBarTimeoutFail.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.TrackBarTimeoutFail, "TrackBarTimeoutFail")
        Me.TrackBarTimeoutFail.Maximum = 255
        Me.TrackBarTimeoutFail.Minimum = 1
        Me.TrackBarTimeoutFail.Name = "TrackBarTimeoutFail"
        Me.TrackBarTimeoutFail.TickFrequency = 10
        Me.TrackBarTimeoutFail.Value = 1
        '
        'TextBoxTimeout
        '
        resources.ApplyResources(Me.TextBoxTimeout, "TextBoxTimeout")
        Me.TextBoxTimeout.Name = "TextBoxTimeout"
        '
        'Label155
        '
        resources.ApplyResources(Me.Label155, "Label155")
        Me.Label155.ForeColor = System.Drawing.Color.White
        Me.Label155.Name = "Label155"
        '
        'Label153
        '
        resources.ApplyResources(Me.Label153, "Label153")
        Me.Label153.ForeColor = System.Drawing.Color.White
        Me.Label153.Name = "Label153"
        '
        'Label156
        '
        resources.ApplyResources(Me.Label156, "Label156")
        Me.Label156.ForeColor = System.Drawing.Color.White
        Me.Label156.Name = "Label156"
        '
        'Label143
        '
        resources.ApplyResources(Me.Label143, "Label143")
        Me.Label143.ForeColor = System.Drawing.Color.White
        Me.Label143.Name = "Label143"
        '
        'Label72
        '
        resources.ApplyResources(Me.Label72, "Label72")
        Me.Label72.ForeColor = System.Drawing.Color.White
        Me.Label72.Name = "Label72"
        '
        'ComboBoxModbusFailMode
        '
        Me.ComboBoxModbusFailMode.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxModbusFailMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxModbusFailMode, "ComboBoxModbusFailMode")
        Me.ComboBoxModbusFailMode.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxModbusFailMode.FormattingEnabled = True
        Me.ComboBoxModbusFailMode.Items.AddRange(New Object() {resources.GetString("ComboBoxModbusFailMode.Items"), resources.GetString("ComboBoxModbusFailMode.Items1")})
        Me.ComboBoxModbusFailMode.Name = "ComboBoxModbusFailMode"
        '
        'TabPage13
        '
        Me.TabPage13.BackColor = System.Drawing.Color.LightCyan
        Me.TabPage13.Controls.Add(Me.TextBox5)
        Me.TabPage13.Controls.Add(Me.Label17)
        Me.TabPage13.Controls.Add(Me.TextBox6)
        Me.TabPage13.Controls.Add(Me.Label18)
        Me.TabPage13.Controls.Add(Me.Label19)
        Me.TabPage13.Controls.Add(Me.Button3)
        Me.TabPage13.Controls.Add(Me.Button4)
        Me.TabPage13.Controls.Add(Me.Button5)
        Me.TabPage13.Controls.Add(Me.TextBox7)
        Me.TabPage13.Controls.Add(Me.Button6)
        Me.TabPage13.Controls.Add(Me.Button7)
        Me.TabPage13.Controls.Add(Me.NumericUpDown5)
        Me.TabPage13.Controls.Add(Me.Label20)
        Me.TabPage13.Controls.Add(Me.Label21)
        Me.TabPage13.Controls.Add(Me.ComboBox13)
        Me.TabPage13.Controls.Add(Me.Label22)
        Me.TabPage13.Controls.Add(Me.ComboBox14)
        Me.TabPage13.Controls.Add(Me.ComboBox15)
        Me.TabPage13.Controls.Add(Me.Label23)
        resources.ApplyResources(Me.TabPage13, "TabPage13")
        Me.TabPage13.Name = "TabPage13"
        '
        'TextBox5
        '
        resources.ApplyResources(Me.TextBox5, "TextBox5")
        Me.TextBox5.Name = "TextBox5"
        '
        'Label17
        '
        resources.ApplyResources(Me.Label17, "Label17")
        Me.Label17.Name = "Label17"
        '
        'TextBox6
        '
        resources.ApplyResources(Me.TextBox6, "TextBox6")
        Me.TextBox6.Name = "TextBox6"
        '
        'Label18
        '
        resources.ApplyResources(Me.Label18, "Label18")
        Me.Label18.Name = "Label18"
        '
        'Label19
        '
        resources.ApplyResources(Me.Label19, "Label19")
        Me.Label19.Name = "Label19"
        '
        'Button3
        '
        resources.ApplyResources(Me.Button3, "Button3")
        Me.Button3.Name = "Button3"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        resources.ApplyResources(Me.Button4, "Button4")
        Me.Button4.Name = "Button4"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        resources.ApplyResources(Me.Button5, "Button5")
        Me.Button5.Name = "Button5"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'TextBox7
        '
        resources.ApplyResources(Me.TextBox7, "TextBox7")
        Me.TextBox7.Name = "TextBox7"
        '
        'Button6
        '
        resources.ApplyResources(Me.Button6, "Button6")
        Me.Button6.Name = "Button6"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button7
        '
        resources.ApplyResources(Me.Button7, "Button7")
        Me.Button7.Name = "Button7"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'NumericUpDown5
        '
        resources.ApplyResources(Me.NumericUpDown5, "NumericUpDown5")
        Me.NumericUpDown5.Maximum = New Decimal(New Integer() {252, 0, 0, 0})
        Me.NumericUpDown5.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown5.Name = "NumericUpDown5"
        Me.NumericUpDown5.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label20
        '
        resources.ApplyResources(Me.Label20, "Label20")
        Me.Label20.Name = "Label20"
        '
        'Label21
        '
        resources.ApplyResources(Me.Label21, "Label21")
        Me.Label21.Name = "Label21"
        '
        'ComboBox13
        '
        Me.ComboBox13.FormattingEnabled = True
        Me.ComboBox13.Items.AddRange(New Object() {resources.GetString("ComboBox13.Items"), resources.GetString("ComboBox13.Items1"), resources.GetString("ComboBox13.Items2")})
        resources.ApplyResources(Me.ComboBox13, "ComboBox13")
        Me.ComboBox13.Name = "ComboBox13"
        '
        'Label22
        '
        resources.ApplyResources(Me.Label22, "Label22")
        Me.Label22.Name = "Label22"
        '
        'ComboBox14
        '
        Me.ComboBox14.FormattingEnabled = True
        Me.ComboBox14.Items.AddRange(New Object() {resources.GetString("ComboBox14.Items"), resources.GetString("ComboBox14.Items1"), resources.GetString("ComboBox14.Items2"), resources.GetString("ComboBox14.Items3"), resources.GetString("ComboBox14.Items4"), resources.GetString("ComboBox14.Items5"), resources.GetString("ComboBox14.Items6"), resources.GetString("ComboBox14.Items7"), resources.GetString("ComboBox14.Items8")})
        resources.ApplyResources(Me.ComboBox14, "ComboBox14")
        Me.ComboBox14.Name = "ComboBox14"
        '
        'ComboBox15
        '
        Me.ComboBox15.FormattingEnabled = True
        resources.ApplyResources(Me.ComboBox15, "ComboBox15")
        Me.ComboBox15.Name = "ComboBox15"
        '
        'Label23
        '
        resources.ApplyResources(Me.Label23, "Label23")
        Me.Label23.Name = "Label23"
        '
        'TabPage14
        '
        Me.TabPage14.Controls.Add(Me.Label24)
        Me.TabPage14.Controls.Add(Me.ComboBox16)
        Me.TabPage14.Controls.Add(Me.Label25)
        resources.ApplyResources(Me.TabPage14, "TabPage14")
        Me.TabPage14.Name = "TabPage14"
        Me.TabPage14.UseVisualStyleBackColor = True
        '
        'Label24
        '
        resources.ApplyResources(Me.Label24, "Label24")
        Me.Label24.Name = "Label24"
        '
        'ComboBox16
        '
        resources.ApplyResources(Me.ComboBox16, "ComboBox16")
        Me.ComboBox16.FormattingEnabled = True
        Me.ComboBox16.Items.AddRange(New Object() {resources.GetString("ComboBox16.Items"), resources.GetString("ComboBox16.Items1"), resources.GetString("ComboBox16.Items2"), resources.GetString("ComboBox16.Items3"), resources.GetString("ComboBox16.Items4"), resources.GetString("ComboBox16.Items5"), resources.GetString("ComboBox16.Items6"), resources.GetString("ComboBox16.Items7"), resources.GetString("ComboBox16.Items8"), resources.GetString("ComboBox16.Items9"), resources.GetString("ComboBox16.Items10"), resources.GetString("ComboBox16.Items11"), resources.GetString("ComboBox16.Items12"), resources.GetString("ComboBox16.Items13")})
        Me.ComboBox16.Name = "ComboBox16"
        '
        'Label25
        '
        resources.ApplyResources(Me.Label25, "Label25")
        Me.Label25.Name = "Label25"
        '
        'TabPage15
        '
        Me.TabPage15.Controls.Add(Me.GroupBox17)
        Me.TabPage15.Controls.Add(Me.GroupBox18)
        Me.TabPage15.Controls.Add(Me.Label28)
        resources.ApplyResources(Me.TabPage15, "TabPage15")
        Me.TabPage15.Name = "TabPage15"
        Me.TabPage15.UseVisualStyleBackColor = True
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.RichTextBox38)
        Me.GroupBox17.Controls.Add(Me.NumericUpDown6)
        Me.GroupBox17.Controls.Add(Me.Label26)
        Me.GroupBox17.Controls.Add(Me.NumericUpDown7)
        Me.GroupBox17.Controls.Add(Me.PictureBox5)
        resources.ApplyResources(Me.GroupBox17, "GroupBox17")
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.TabStop = False
        '
        'RichTextBox38
        '
        Me.RichTextBox38.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.RichTextBox38, "RichTextBox38")
        Me.RichTextBox38.Name = "RichTextBox38"
        '
        'NumericUpDown6
        '
        Me.NumericUpDown6.BackColor = System.Drawing.Color.Black
        Me.NumericUpDown6.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.NumericUpDown6, "NumericUpDown6")
        Me.NumericUpDown6.ForeColor = System.Drawing.Color.Red
        Me.NumericUpDown6.Increment = New Decimal(New Integer() {1, 0, 0, 196608})
        Me.NumericUpDown6.Name = "NumericUpDown6"
        '
        'Label26
        '
        resources.ApplyResources(Me.Label26, "Label26")
        Me.Label26.Name = "Label26"
        '
        'NumericUpDown7
        '
        resources.ApplyResources(Me.NumericUpDown7, "NumericUpDown7")
        Me.NumericUpDown7.Increment = New Decimal(New Integer() {1, 0, 0, 196608})
        Me.NumericUpDown7.Name = "NumericUpDown7"
        '
        'PictureBox5
        '
        resources.ApplyResources(Me.PictureBox5, "PictureBox5")
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.TabStop = False
        '
        'GroupBox18
        '
        Me.GroupBox18.Controls.Add(Me.RichTextBox39)
        Me.GroupBox18.Controls.Add(Me.NumericUpDown8)
        Me.GroupBox18.Controls.Add(Me.Label27)
        Me.GroupBox18.Controls.Add(Me.NumericUpDown9)
        Me.GroupBox18.Controls.Add(Me.PictureBox6)
        resources.ApplyResources(Me.GroupBox18, "GroupBox18")
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.TabStop = False
        '
        'RichTextBox39
        '
        Me.RichTextBox39.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.RichTextBox39, "RichTextBox39")
        Me.RichTextBox39.Name = "RichTextBox39"
        '
        'NumericUpDown8
        '
        Me.NumericUpDown8.BackColor = System.Drawing.Color.Black
        Me.NumericUpDown8.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.NumericUpDown8, "NumericUpDown8")
        Me.NumericUpDown8.ForeColor = System.Drawing.Color.Red
        Me.NumericUpDown8.Maximum = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.NumericUpDown8.Minimum = New Decimal(New Integer() {19999999, 0, 0, -2147483648})
        Me.NumericUpDown8.Name = "NumericUpDown8"
        '
        'Label27
        '
        resources.ApplyResources(Me.Label27, "Label27")
        Me.Label27.Name = "Label27"
        '
        'NumericUpDown9
        '
        resources.ApplyResources(Me.NumericUpDown9, "NumericUpDown9")
        Me.NumericUpDown9.Increment = New Decimal(New Integer() {1, 0, 0, 196608})
        Me.NumericUpDown9.Name = "NumericUpDown9"
        '
        'PictureBox6
        '
        resources.ApplyResources(Me.PictureBox6, "PictureBox6")
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.TabStop = False
        '
        'Label28
        '
        resources.ApplyResources(Me.Label28, "Label28")
        Me.Label28.Name = "Label28"
        '
        'TabPage16
        '
        resources.ApplyResources(Me.TabPage16, "TabPage16")
        Me.TabPage16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage16.Controls.Add(Me.Label29)
        Me.TabPage16.Controls.Add(Me.GroupBox19)
        Me.TabPage16.Controls.Add(Me.Label30)
        Me.TabPage16.Name = "TabPage16"
        Me.TabPage16.UseVisualStyleBackColor = True
        '
        'Label29
        '
        resources.ApplyResources(Me.Label29, "Label29")
        Me.Label29.Name = "Label29"
        '
        'GroupBox19
        '
        Me.GroupBox19.Controls.Add(Me.TextBox8)
        Me.GroupBox19.Controls.Add(Me.PictureBox7)
        Me.GroupBox19.Controls.Add(Me.RichTextBox40)
        Me.GroupBox19.Controls.Add(Me.RichTextBox41)
        Me.GroupBox19.Controls.Add(Me.NumericUpDown10)
        resources.ApplyResources(Me.GroupBox19, "GroupBox19")
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.TabStop = False
        '
        'TextBox8
        '
        Me.TextBox8.BackColor = System.Drawing.SystemColors.WindowFrame
        Me.TextBox8.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox8, "TextBox8")
        Me.TextBox8.ForeColor = System.Drawing.Color.Red
        Me.TextBox8.Name = "TextBox8"
        '
        'PictureBox7
        '
        resources.ApplyResources(Me.PictureBox7, "PictureBox7")
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.TabStop = False
        '
        'RichTextBox40
        '
        Me.RichTextBox40.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.RichTextBox40, "RichTextBox40")
        Me.RichTextBox40.Name = "RichTextBox40"
        '
        'RichTextBox41
        '
        Me.RichTextBox41.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.RichTextBox41, "RichTextBox41")
        Me.RichTextBox41.Name = "RichTextBox41"
        '
        'NumericUpDown10
        '
        resources.ApplyResources(Me.NumericUpDown10, "NumericUpDown10")
        Me.NumericUpDown10.Increment = New Decimal(New Integer() {1, 0, 0, 196608})
        Me.NumericUpDown10.Name = "NumericUpDown10"
        '
        'Label30
        '
        resources.ApplyResources(Me.Label30, "Label30")
        Me.Label30.Name = "Label30"
        '
        'TabPage17
        '
        Me.TabPage17.Controls.Add(Me.RichTextBox42)
        Me.TabPage17.Controls.Add(Me.RichTextBox43)
        Me.TabPage17.Controls.Add(Me.RichTextBox44)
        Me.TabPage17.Controls.Add(Me.TrackBar1)
        Me.TabPage17.Controls.Add(Me.RichTextBox45)
        Me.TabPage17.Controls.Add(Me.ComboBox17)
        Me.TabPage17.Controls.Add(Me.Label31)
        resources.ApplyResources(Me.TabPage17, "TabPage17")
        Me.TabPage17.Name = "TabPage17"
        Me.TabPage17.UseVisualStyleBackColor = True
        '
        'RichTextBox42
        '
        Me.RichTextBox42.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.RichTextBox42, "RichTextBox42")
        Me.RichTextBox42.Name = "RichTextBox42"
        '
        'RichTextBox43
        '
        Me.RichTextBox43.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.RichTextBox43, "RichTextBox43")
        Me.RichTextBox43.Name = "RichTextBox43"
        '
        'RichTextBox44
        '
        Me.RichTextBox44.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.RichTextBox44, "RichTextBox44")
        Me.RichTextBox44.Name = "RichTextBox44"
        '
        'TrackBar1
        '
        Me.TrackBar1.BackColor = System.Drawing.Color.Red
        resources.ApplyResources(Me.TrackBar1, "TrackBar1")
        Me.TrackBar1.LargeChange = 1
        Me.TrackBar1.Name = "TrackBar1"
        Me.TrackBar1.Value = 10
        '
        'RichTextBox45
        '
        Me.RichTextBox45.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.RichTextBox45, "RichTextBox45")
        Me.RichTextBox45.Name = "RichTextBox45"
        '
        'ComboBox17
        '
        resources.ApplyResources(Me.ComboBox17, "ComboBox17")
        Me.ComboBox17.FormattingEnabled = True
        Me.ComboBox17.Items.AddRange(New Object() {resources.GetString("ComboBox17.Items"), resources.GetString("ComboBox17.Items1")})
        Me.ComboBox17.Name = "ComboBox17"
        '
        'Label31
        '
        resources.ApplyResources(Me.Label31, "Label31")
        Me.Label31.Name = "Label31"
        '
        'TabPage18
        '
        Me.TabPage18.Controls.Add(Me.GroupBox20)
        Me.TabPage18.Controls.Add(Me.GroupBox21)
        Me.TabPage18.Controls.Add(Me.RichTextBox49)
        resources.ApplyResources(Me.TabPage18, "TabPage18")
        Me.TabPage18.Name = "TabPage18"
        Me.TabPage18.UseVisualStyleBackColor = True
        '
        'GroupBox20
        '
        Me.GroupBox20.Controls.Add(Me.RichTextBox46)
        Me.GroupBox20.Controls.Add(Me.ComboBox18)
        resources.ApplyResources(Me.GroupBox20, "GroupBox20")
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.TabStop = False
        '
        'RichTextBox46
        '
        Me.RichTextBox46.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.RichTextBox46, "RichTextBox46")
        Me.RichTextBox46.Name = "RichTextBox46"
        '
        'ComboBox18
        '
        resources.ApplyResources(Me.ComboBox18, "ComboBox18")
        Me.ComboBox18.FormattingEnabled = True
        Me.ComboBox18.Items.AddRange(New Object() {resources.GetString("ComboBox18.Items"), resources.GetString("ComboBox18.Items1")})
        Me.ComboBox18.Name = "ComboBox18"
        '
        'GroupBox21
        '
        Me.GroupBox21.Controls.Add(Me.ComboBox19)
        Me.GroupBox21.Controls.Add(Me.RichTextBox47)
        Me.GroupBox21.Controls.Add(Me.TextBox9)
        Me.GroupBox21.Controls.Add(Me.PictureBox8)
        Me.GroupBox21.Controls.Add(Me.RichTextBox48)
        resources.ApplyResources(Me.GroupBox21, "GroupBox21")
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.TabStop = False
        '
        'ComboBox19
        '
        resources.ApplyResources(Me.ComboBox19, "ComboBox19")
        Me.ComboBox19.FormattingEnabled = True
        Me.ComboBox19.Items.AddRange(New Object() {resources.GetString("ComboBox19.Items"), resources.GetString("ComboBox19.Items1")})
        Me.ComboBox19.Name = "ComboBox19"
        '
        'RichTextBox47
        '
        Me.RichTextBox47.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.RichTextBox47, "RichTextBox47")
        Me.RichTextBox47.Name = "RichTextBox47"
        '
        'TextBox9
        '
        Me.TextBox9.BackColor = System.Drawing.SystemColors.WindowFrame
        Me.TextBox9.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox9, "TextBox9")
        Me.TextBox9.ForeColor = System.Drawing.Color.Red
        Me.TextBox9.Name = "TextBox9"
        '
        'PictureBox8
        '
        resources.ApplyResources(Me.PictureBox8, "PictureBox8")
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.TabStop = False
        '
        'RichTextBox48
        '
        Me.RichTextBox48.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.RichTextBox48, "RichTextBox48")
        Me.RichTextBox48.Name = "RichTextBox48"
        '
        'RichTextBox49
        '
        Me.RichTextBox49.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.RichTextBox49, "RichTextBox49")
        Me.RichTextBox49.Name = "RichTextBox49"
        '
        'TabPage19
        '
        Me.TabPage19.Controls.Add(Me.GroupBox22)
        Me.TabPage19.Controls.Add(Me.RichTextBox51)
        resources.ApplyResources(Me.TabPage19, "TabPage19")
        Me.TabPage19.Name = "TabPage19"
        Me.TabPage19.UseVisualStyleBackColor = True
        '
        'GroupBox22
        '
        Me.GroupBox22.Controls.Add(Me.ComboBox20)
        Me.GroupBox22.Controls.Add(Me.RichTextBox50)
        resources.ApplyResources(Me.GroupBox22, "GroupBox22")
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.TabStop = False
        '
        'ComboBox20
        '
        resources.ApplyResources(Me.ComboBox20, "ComboBox20")
        Me.ComboBox20.FormattingEnabled = True
        Me.ComboBox20.Items.AddRange(New Object() {resources.GetString("ComboBox20.Items"), resources.GetString("ComboBox20.Items1")})
        Me.ComboBox20.Name = "ComboBox20"
        '
        'RichTextBox50
        '
        Me.RichTextBox50.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.RichTextBox50, "RichTextBox50")
        Me.RichTextBox50.Name = "RichTextBox50"
        '
        'RichTextBox51
        '
        Me.RichTextBox51.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.RichTextBox51, "RichTextBox51")
        Me.RichTextBox51.Name = "RichTextBox51"
        '
        'TabPage20
        '
        Me.TabPage20.Controls.Add(Me.GroupBox23)
        Me.TabPage20.Controls.Add(Me.RichTextBox54)
        Me.TabPage20.Controls.Add(Me.GroupBox24)
        resources.ApplyResources(Me.TabPage20, "TabPage20")
        Me.TabPage20.Name = "TabPage20"
        Me.TabPage20.UseVisualStyleBackColor = True
        '
        'GroupBox23
        '
        Me.GroupBox23.Controls.Add(Me.RichTextBox52)
        Me.GroupBox23.Controls.Add(Me.ComboBox21)
        Me.GroupBox23.Controls.Add(Me.RichTextBox53)
        resources.ApplyResources(Me.GroupBox23, "GroupBox23")
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.TabStop = False
        '
        'RichTextBox52
        '
        Me.RichTextBox52.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.RichTextBox52, "RichTextBox52")
        Me.RichTextBox52.Name = "RichTextBox52"
        '
        'ComboBox21
        '
        resources.ApplyResources(Me.ComboBox21, "ComboBox21")
        Me.ComboBox21.FormattingEnabled = True
        Me.ComboBox21.Items.AddRange(New Object() {resources.GetString("ComboBox21.Items"), resources.GetString("ComboBox21.Items1")})
        Me.ComboBox21.Name = "ComboBox21"
        '
        'RichTextBox53
        '
        Me.RichTextBox53.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.RichTextBox53, "RichTextBox53")
        Me.RichTextBox53.Name = "RichTextBox53"
        '
        'RichTextBox54
        '
        Me.RichTextBox54.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.RichTextBox54, "RichTextBox54")
        Me.RichTextBox54.Name = "RichTextBox54"
        '
        'GroupBox24
        '
        Me.GroupBox24.Controls.Add(Me.RichTextBox55)
        Me.GroupBox24.Controls.Add(Me.RichTextBox56)
        Me.GroupBox24.Controls.Add(Me.RichTextBox57)
        Me.GroupBox24.Controls.Add(Me.TextBox10)
        Me.GroupBox24.Controls.Add(Me.TrackBar2)
        resources.ApplyResources(Me.GroupBox24, "GroupBox24")
        Me.GroupBox24.Name = "GroupBox24"
        Me.GroupBox24.TabStop = False
        '
        'RichTextBox55
        '
        Me.RichTextBox55.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.RichTextBox55, "RichTextBox55")
        Me.RichTextBox55.Name = "RichTextBox55"
        '
        'RichTextBox56
        '
        Me.RichTextBox56.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.RichTextBox56, "RichTextBox56")
        Me.RichTextBox56.Name = "RichTextBox56"
        '
        'RichTextBox57
        '
        Me.RichTextBox57.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.RichTextBox57, "RichTextBox57")
        Me.RichTextBox57.Name = "RichTextBox57"
        '
        'TextBox10
        '
        Me.TextBox10.BackColor = System.Drawing.SystemColors.WindowFrame
        Me.TextBox10.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox10, "TextBox10")
        Me.TextBox10.ForeColor = System.Drawing.Color.Red
        Me.TextBox10.Name = "TextBox10"
        '
        'TrackBar2
        '
        Me.TrackBar2.BackColor = System.Drawing.Color.Red
        resources.ApplyResources(Me.TrackBar2, "TrackBar2")
        Me.TrackBar2.LargeChange = 1
        Me.TrackBar2.Name = "TrackBar2"
        Me.TrackBar2.Value = 10
        '
        'TabPage21
        '
        Me.TabPage21.Controls.Add(Me.GroupBox25)
        Me.TabPage21.Controls.Add(Me.GroupBox26)
        Me.TabPage21.Controls.Add(Me.RichTextBox60)
        resources.ApplyResources(Me.TabPage21, "TabPage21")
        Me.TabPage21.Name = "TabPage21"
        Me.TabPage21.UseVisualStyleBackColor = True
        '
        'GroupBox25
        '
        Me.GroupBox25.Controls.Add(Me.ComboBox22)
        Me.GroupBox25.Controls.Add(Me.RichTextBox58)
        resources.ApplyResources(Me.GroupBox25, "GroupBox25")
        Me.GroupBox25.Name = "GroupBox25"
        Me.GroupBox25.TabStop = False
        '
        'ComboBox22
        '
        resources.ApplyResources(Me.ComboBox22, "ComboBox22")
        Me.ComboBox22.FormattingEnabled = True
        Me.ComboBox22.Items.AddRange(New Object() {resources.GetString("ComboBox22.Items"), resources.GetString("ComboBox22.Items1")})
        Me.ComboBox22.Name = "ComboBox22"
        '
        'RichTextBox58
        '
        Me.RichTextBox58.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.RichTextBox58, "RichTextBox58")
        Me.RichTextBox58.Name = "RichTextBox58"
        '
        'GroupBox26
        '
        Me.GroupBox26.Controls.Add(Me.ComboBox23)
        Me.GroupBox26.Controls.Add(Me.RichTextBox59)
        resources.ApplyResources(Me.GroupBox26, "GroupBox26")
        Me.GroupBox26.Name = "GroupBox26"
        Me.GroupBox26.TabStop = False
        '
        'ComboBox23
        '
        resources.ApplyResources(Me.ComboBox23, "ComboBox23")
        Me.ComboBox23.FormattingEnabled = True
        Me.ComboBox23.Items.AddRange(New Object() {resources.GetString("ComboBox23.Items"), resources.GetString("ComboBox23.Items1"), resources.GetString("ComboBox23.Items2")})
        Me.ComboBox23.Name = "ComboBox23"
        '
        'RichTextBox59
        '
        Me.RichTextBox59.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.RichTextBox59, "RichTextBox59")
        Me.RichTextBox59.Name = "RichTextBox59"
        '
        'RichTextBox60
        '
        Me.RichTextBox60.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.RichTextBox60, "RichTextBox60")
        Me.RichTextBox60.Name = "RichTextBox60"
        '
        'TabPage22
        '
        Me.TabPage22.Controls.Add(Me.RichTextBox61)
        Me.TabPage22.Controls.Add(Me.Label32)
        Me.TabPage22.Controls.Add(Me.TextBox11)
        Me.TabPage22.Controls.Add(Me.GroupBox27)
        Me.TabPage22.Controls.Add(Me.GroupBox28)
        Me.TabPage22.Controls.Add(Me.RichTextBox68)
        resources.ApplyResources(Me.TabPage22, "TabPage22")
        Me.TabPage22.Name = "TabPage22"
        Me.TabPage22.UseVisualStyleBackColor = True
        '
        'RichTextBox61
        '
        Me.RichTextBox61.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.RichTextBox61, "RichTextBox61")
        Me.RichTextBox61.Name = "RichTextBox61"
        '
        'Label32
        '
        resources.ApplyResources(Me.Label32, "Label32")
        Me.Label32.Name = "Label32"
        '
        'TextBox11
        '
        resources.ApplyResources(Me.TextBox11, "TextBox11")
        Me.TextBox11.Name = "TextBox11"
        '
        'GroupBox27
        '
        Me.GroupBox27.Controls.Add(Me.ComboBox24)
        Me.GroupBox27.Controls.Add(Me.RichTextBox62)
        Me.GroupBox27.Controls.Add(Me.RichTextBox63)
        Me.GroupBox27.Controls.Add(Me.TextBox12)
        Me.GroupBox27.Controls.Add(Me.RichTextBox64)
        Me.GroupBox27.Controls.Add(Me.NumericUpDown11)
        resources.ApplyResources(Me.GroupBox27, "GroupBox27")
        Me.GroupBox27.Name = "GroupBox27"
        Me.GroupBox27.TabStop = False
        '
        'ComboBox24
        '
        resources.ApplyResources(Me.ComboBox24, "ComboBox24")
        Me.ComboBox24.FormattingEnabled = True
        Me.ComboBox24.Items.AddRange(New Object() {resources.GetString("ComboBox24.Items"), resources.GetString("ComboBox24.Items1"), resources.GetString("ComboBox24.Items2"), resources.GetString("ComboBox24.Items3"), resources.GetString("ComboBox24.Items4"), resources.GetString("ComboBox24.Items5"), resources.GetString("ComboBox24.Items6"), resources.GetString("ComboBox24.Items7")})
        Me.ComboBox24.Name = "ComboBox24"
        '
        'RichTextBox62
        '
        Me.RichTextBox62.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.RichTextBox62, "RichTextBox62")
        Me.RichTextBox62.Name = "RichTextBox62"
        '
        'RichTextBox63
        '
        Me.RichTextBox63.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.RichTextBox63, "RichTextBox63")
        Me.RichTextBox63.Name = "RichTextBox63"
        '
        'TextBox12
        '
        Me.TextBox12.BackColor = System.Drawing.SystemColors.WindowFrame
        Me.TextBox12.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox12, "TextBox12")
        Me.TextBox12.ForeColor = System.Drawing.Color.Red
        Me.TextBox12.Name = "TextBox12"
        '
        'RichTextBox64
        '
        Me.RichTextBox64.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.RichTextBox64, "RichTextBox64")
        Me.RichTextBox64.Name = "RichTextBox64"
        '
        'NumericUpDown11
        '
        resources.ApplyResources(Me.NumericUpDown11, "NumericUpDown11")
        Me.NumericUpDown11.Increment = New Decimal(New Integer() {1, 0, 0, 196608})
        Me.NumericUpDown11.Name = "NumericUpDown11"
        '
        'GroupBox28
        '
        Me.GroupBox28.Controls.Add(Me.ComboBox25)
        Me.GroupBox28.Controls.Add(Me.RichTextBox65)
        Me.GroupBox28.Controls.Add(Me.RichTextBox66)
        Me.GroupBox28.Controls.Add(Me.TextBox13)
        Me.GroupBox28.Controls.Add(Me.RichTextBox67)
        Me.GroupBox28.Controls.Add(Me.NumericUpDown12)
        resources.ApplyResources(Me.GroupBox28, "GroupBox28")
        Me.GroupBox28.Name = "GroupBox28"
        Me.GroupBox28.TabStop = False
        '
        'ComboBox25
        '
        resources.ApplyResources(Me.ComboBox25, "ComboBox25")
        Me.ComboBox25.FormattingEnabled = True
        Me.ComboBox25.Items.AddRange(New Object() {resources.GetString("ComboBox25.Items"), resources.GetString("ComboBox25.Items1"), resources.GetString("ComboBox25.Items2"), resources.GetString("ComboBox25.Items3"), resources.GetString("ComboBox25.Items4"), resources.GetString("ComboBox25.Items5"), resources.GetString("ComboBox25.Items6"), resources.GetString("ComboBox25.Items7"), resources.GetString("ComboBox25.Items8")})
        Me.ComboBox25.Name = "ComboBox25"
        '
        'RichTextBox65
        '
        Me.RichTextBox65.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.RichTextBox65, "RichTextBox65")
        Me.RichTextBox65.Name = "RichTextBox65"
        '
        'RichTextBox66
        '
        Me.RichTextBox66.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.RichTextBox66, "RichTextBox66")
        Me.RichTextBox66.Name = "RichTextBox66"
        '
        'TextBox13
        '
        Me.TextBox13.BackColor = System.Drawing.SystemColors.WindowFrame
        Me.TextBox13.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox13, "TextBox13")
        Me.TextBox13.ForeColor = System.Drawing.Color.Red
        Me.TextBox13.Name = "TextBox13"
        '
        'RichTextBox67
        '
        Me.RichTextBox67.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.RichTextBox67, "RichTextBox67")
        Me.RichTextBox67.Name = "RichTextBox67"
        '
        'NumericUpDown12
        '
        resources.ApplyResources(Me.NumericUpDown12, "NumericUpDown12")
        Me.NumericUpDown12.Increment = New Decimal(New Integer() {1, 0, 0, 196608})
        Me.NumericUpDown12.Name = "NumericUpDown12"
        '
        'RichTextBox68
        '
        Me.RichTextBox68.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.RichTextBox68, "RichTextBox68")
        Me.RichTextBox68.Name = "RichTextBox68"
        '
        'TabPage23
        '
        Me.TabPage23.Controls.Add(Me.GroupBox29)
        Me.TabPage23.Controls.Add(Me.GroupBox30)
        Me.TabPage23.Controls.Add(Me.GroupBox31)
        Me.TabPage23.Controls.Add(Me.GroupBox32)
        Me.TabPage23.Controls.Add(Me.GroupBox33)
        Me.TabPage23.Controls.Add(Me.RichTextBox74)
        resources.ApplyResources(Me.TabPage23, "TabPage23")
        Me.TabPage23.Name = "TabPage23"
        Me.TabPage23.UseVisualStyleBackColor = True
        '
        'GroupBox29
        '
        Me.GroupBox29.Controls.Add(Me.ComboBox26)
        Me.GroupBox29.Controls.Add(Me.RichTextBox69)
        resources.ApplyResources(Me.GroupBox29, "GroupBox29")
        Me.GroupBox29.Name = "GroupBox29"
        Me.GroupBox29.TabStop = False
        '
        'ComboBox26
        '
        resources.ApplyResources(Me.ComboBox26, "ComboBox26")
        Me.ComboBox26.FormattingEnabled = True
        Me.ComboBox26.Items.AddRange(New Object() {resources.GetString("ComboBox26.Items"), resources.GetString("ComboBox26.Items1")})
        Me.ComboBox26.Name = "ComboBox26"
        '
        'RichTextBox69
        '
        Me.RichTextBox69.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.RichTextBox69, "RichTextBox69")
        Me.RichTextBox69.Name = "RichTextBox69"
        '
        'GroupBox30
        '
        Me.GroupBox30.Controls.Add(Me.NumericUpDown13)
        Me.GroupBox30.Controls.Add(Me.RichTextBox70)
        resources.ApplyResources(Me.GroupBox30, "GroupBox30")
        Me.GroupBox30.Name = "GroupBox30"
        Me.GroupBox30.TabStop = False
        '
        'NumericUpDown13
        '
        Me.NumericUpDown13.BackColor = System.Drawing.Color.Black
        Me.NumericUpDown13.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.NumericUpDown13, "NumericUpDown13")
        Me.NumericUpDown13.ForeColor = System.Drawing.Color.Red
        Me.NumericUpDown13.Maximum = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.NumericUpDown13.Minimum = New Decimal(New Integer() {19999999, 0, 0, -2147483648})
        Me.NumericUpDown13.Name = "NumericUpDown13"
        '
        'RichTextBox70
        '
        Me.RichTextBox70.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.RichTextBox70, "RichTextBox70")
        Me.RichTextBox70.Name = "RichTextBox70"
        '
        'GroupBox31
        '
        Me.GroupBox31.Controls.Add(Me.NumericUpDown14)
        Me.GroupBox31.Controls.Add(Me.RichTextBox71)
        resources.ApplyResources(Me.GroupBox31, "GroupBox31")
        Me.GroupBox31.Name = "GroupBox31"
        Me.GroupBox31.TabStop = False
        '
        'NumericUpDown14
        '
        Me.NumericUpDown14.BackColor = System.Drawing.Color.Black
        Me.NumericUpDown14.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.NumericUpDown14, "NumericUpDown14")
        Me.NumericUpDown14.ForeColor = System.Drawing.Color.Red
        Me.NumericUpDown14.Maximum = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.NumericUpDown14.Minimum = New Decimal(New Integer() {19999999, 0, 0, -2147483648})
        Me.NumericUpDown14.Name = "NumericUpDown14"
        '
        'RichTextBox71
        '
        Me.RichTextBox71.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.RichTextBox71, "RichTextBox71")
        Me.RichTextBox71.Name = "RichTextBox71"
        '
        'GroupBox32
        '
        Me.GroupBox32.Controls.Add(Me.ComboBox27)
        Me.GroupBox32.Controls.Add(Me.RichTextBox72)
        resources.ApplyResources(Me.GroupBox32, "GroupBox32")
        Me.GroupBox32.Name = "GroupBox32"
        Me.GroupBox32.TabStop = False
        '
        'ComboBox27
        '
        resources.ApplyResources(Me.ComboBox27, "ComboBox27")
        Me.ComboBox27.FormattingEnabled = True
        Me.ComboBox27.Items.AddRange(New Object() {resources.GetString("ComboBox27.Items"), resources.GetString("ComboBox27.Items1"), resources.GetString("ComboBox27.Items2"), resources.GetString("ComboBox27.Items3")})
        Me.ComboBox27.Name = "ComboBox27"
        '
        'RichTextBox72
        '
        Me.RichTextBox72.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.RichTextBox72, "RichTextBox72")
        Me.RichTextBox72.Name = "RichTextBox72"
        '
        'GroupBox33
        '
        Me.GroupBox33.Controls.Add(Me.ComboBox28)
        Me.GroupBox33.Controls.Add(Me.RichTextBox73)
        resources.ApplyResources(Me.GroupBox33, "GroupBox33")
        Me.GroupBox33.Name = "GroupBox33"
        Me.GroupBox33.TabStop = False
        '
        'ComboBox28
        '
        resources.ApplyResources(Me.ComboBox28, "ComboBox28")
        Me.ComboBox28.FormattingEnabled = True
        Me.ComboBox28.Items.AddRange(New Object() {resources.GetString("ComboBox28.Items"), resources.GetString("ComboBox28.Items1")})
        Me.ComboBox28.Name = "ComboBox28"
        '
        'RichTextBox73
        '
        Me.RichTextBox73.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.RichTextBox73, "RichTextBox73")
        Me.RichTextBox73.Name = "RichTextBox73"
        '
        'RichTextBox74
        '
        Me.RichTextBox74.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.RichTextBox74, "RichTextBox74")
        Me.RichTextBox74.Name = "RichTextBox74"
        '
        'Procedura_guidata
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.ButtonHome)
        Me.Controls.Add(Me.btnAvanti)
        Me.Controls.Add(Me.btnIndietro)
        Me.Controls.Add(Me.btnHelp)
        Me.Controls.Add(Me.Label39)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.RichTextBox25)
        Me.Controls.Add(Me.txtStato)
        Me.Controls.Add(Me.TabControl1)
        Me.DoubleBuffered = True
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "Procedura_guidata"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage35.ResumeLayout(False)
        Me.TabPage35.PerformLayout()
        Me.TabPage30.ResumeLayout(False)
        Me.TabPage30.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage31.ResumeLayout(False)
        Me.TabPage31.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.TrackBarNrCampioni, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage32.ResumeLayout(False)
        Me.TabPage32.PerformLayout()
        Me.GroupBox45.ResumeLayout(False)
        Me.GroupBox45.PerformLayout()
        CType(Me.numModbusAddr, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.Preset8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Preset7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Preset5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Preset6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Preset4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Preset2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Preset3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Preset1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.DratefenGroupBoxModbusProt.ResumeLayout(False)
        Me.DratefenGroupBoxModbusProt.PerformLayout()
        CType(Me.ModbusNewAddr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ModbusNewDelay, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DratefenGroupBoxCANProt.ResumeLayout(False)
        Me.DratefenGroupBoxCANProt.PerformLayout()
        CType(Me.CANAddr, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.TabPage26.ResumeLayout(False)
        Me.TabPage26.PerformLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture1_SW4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture1_SW1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture1_SW2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage27.ResumeLayout(False)
        Me.TabPage27.PerformLayout()
        Me.TabPage28.ResumeLayout(False)
        Me.TabPage28.PerformLayout()
        Me.TabPage29.ResumeLayout(False)
        Me.TabPage29.PerformLayout()
        Me.TabPage36.ResumeLayout(False)
        Me.TabPage36.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxClonaSW4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxClonaSW2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxClonaSW1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numAddrSendMult, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage33.ResumeLayout(False)
        Me.TabPage33.PerformLayout()
        Me.GroupBoxContatori.ResumeLayout(False)
        Me.GroupBoxContatori.PerformLayout()
        Me.GroupBox46.ResumeLayout(False)
        Me.GroupBox46.PerformLayout()
        CType(Me.PictureIN24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureIN23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureIN22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureIN21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureIN20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureIN19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureIN18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureIN17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureIN16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureIN15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureIN14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureIN13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureIN12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureIN11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureIN10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureIN9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureIN8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureIN7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureIN6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureIN5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureIN4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureIN3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureIN2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureIN1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.DratefenGroupBoxValoriSicurezza.ResumeLayout(False)
        Me.DratefenGroupBoxValoriSicurezza.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.DratefenGroupBoxTimeout.ResumeLayout(False)
        Me.DratefenGroupBoxTimeout.PerformLayout()
        CType(Me.TrackBarTimeoutFail, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage13.ResumeLayout(False)
        Me.TabPage13.PerformLayout()
        CType(Me.NumericUpDown5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage14.ResumeLayout(False)
        Me.TabPage14.PerformLayout()
        Me.TabPage15.ResumeLayout(False)
        Me.TabPage15.PerformLayout()
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        CType(Me.NumericUpDown6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox18.PerformLayout()
        CType(Me.NumericUpDown8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage16.ResumeLayout(False)
        Me.TabPage16.PerformLayout()
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox19.PerformLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage17.ResumeLayout(False)
        Me.TabPage17.PerformLayout()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage18.ResumeLayout(False)
        Me.GroupBox20.ResumeLayout(False)
        Me.GroupBox21.ResumeLayout(False)
        Me.GroupBox21.PerformLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage19.ResumeLayout(False)
        Me.GroupBox22.ResumeLayout(False)
        Me.TabPage20.ResumeLayout(False)
        Me.GroupBox23.ResumeLayout(False)
        Me.GroupBox24.ResumeLayout(False)
        Me.GroupBox24.PerformLayout()
        CType(Me.TrackBar2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage21.ResumeLayout(False)
        Me.GroupBox25.ResumeLayout(False)
        Me.GroupBox26.ResumeLayout(False)
        Me.TabPage22.ResumeLayout(False)
        Me.TabPage22.PerformLayout()
        Me.GroupBox27.ResumeLayout(False)
        Me.GroupBox27.PerformLayout()
        CType(Me.NumericUpDown11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox28.ResumeLayout(False)
        Me.GroupBox28.PerformLayout()
        CType(Me.NumericUpDown12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage23.ResumeLayout(False)
        Me.GroupBox29.ResumeLayout(False)
        Me.GroupBox30.ResumeLayout(False)
        CType(Me.NumericUpDown13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox31.ResumeLayout(False)
        CType(Me.NumericUpDown14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox32.ResumeLayout(False)
        Me.GroupBox33.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
