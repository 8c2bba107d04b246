Partial Class Procedura_guidata
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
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
        Me.NumericUpDown16 = New System.Windows.Forms.NumericUpDown()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.NumericUpDown17 = New System.Windows.Forms.NumericUpDown()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.NumericUpDown18 = New System.Windows.Forms.NumericUpDown()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.NumericUpDown19 = New System.Windows.Forms.NumericUpDown()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.TabControl1 = New EasyZPID.DratefenTabControl()
        Me.TabPage35 = New EasyZPID.DratefenTabPage()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label152 = New System.Windows.Forms.Label()
        Me.Label124 = New System.Windows.Forms.Label()
        Me.Label_versione = New System.Windows.Forms.Label()
        Me.Label123 = New System.Windows.Forms.Label()
        Me.TabPage30 = New EasyZPID.DratefenTabPage()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.Label115 = New System.Windows.Forms.Label()
        Me.btnRicercaMan = New System.Windows.Forms.Button()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.Label137 = New System.Windows.Forms.Label()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.btnOffline = New System.Windows.Forms.Button()
        Me.btnRicercaAut = New System.Windows.Forms.Button()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.TabPage31 = New EasyZPID.DratefenTabPage()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.btnStopRicAut = New System.Windows.Forms.Button()
        Me.pBarRicercaAut = New System.Windows.Forms.ProgressBar()
        Me.TabPage2 = New EasyZPID.DratefenTabPage()
        Me.DratefenGroupBoxRTD = New EasyZPID.DratefenGroupBox()
        Me.ComboBoxCollegamentoRTD = New System.Windows.Forms.ComboBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.DratefenGroupBoxSensoreTemperatura = New EasyZPID.DratefenGroupBox()
        Me.ComboBoxBurnout = New System.Windows.Forms.ComboBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.DratefenGroupBoxScale = New EasyZPID.DratefenGroupBox()
        Me.NumericUpDownISCALA = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownFSCALA = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownISCAM = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownFSCAM = New System.Windows.Forms.NumericUpDown()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.TextBoxUnitaMisuraFineScala = New System.Windows.Forms.TextBox()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.TextBoxUnitaMisuraInizioScala = New System.Windows.Forms.TextBox()
        Me.LabelValoreRestituito1 = New System.Windows.Forms.Label()
        Me.DratefenGroupBox11 = New EasyZPID.DratefenGroupBox()
        Me.ComboBoxTFILTRO = New System.Windows.Forms.ComboBox()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.ComboBoxCNFIN = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.DratefenGroupBoxRadice = New EasyZPID.DratefenGroupBox()
        Me.ComboBoxRadice = New System.Windows.Forms.ComboBox()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TabPage3 = New EasyZPID.DratefenTabPage()
        Me.DratefenGroupBox12 = New EasyZPID.DratefenGroupBox()
        Me.ComboBoxPIDMode = New System.Windows.Forms.ComboBox()
        Me.Label155 = New System.Windows.Forms.Label()
        Me.ComboBoxTipoRegolazione = New System.Windows.Forms.ComboBox()
        Me.Label154 = New System.Windows.Forms.Label()
        Me.Label153 = New System.Windows.Forms.Label()
        Me.Label150 = New System.Windows.Forms.Label()
        Me.NumericUpDownOutput = New System.Windows.Forms.NumericUpDown()
        Me.Label151 = New System.Windows.Forms.Label()
        Me.Label147 = New System.Windows.Forms.Label()
        Me.NumericUpDownManReset = New System.Windows.Forms.NumericUpDown()
        Me.Label149 = New System.Windows.Forms.Label()
        Me.Label136 = New System.Windows.Forms.Label()
        Me.Label130 = New System.Windows.Forms.Label()
        Me.Label129 = New System.Windows.Forms.Label()
        Me.Label122 = New System.Windows.Forms.Label()
        Me.NumericUpDownDerTime = New System.Windows.Forms.NumericUpDown()
        Me.Label114 = New System.Windows.Forms.Label()
        Me.NumericUpDownIntTime = New System.Windows.Forms.NumericUpDown()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.NumericUpDownGain = New System.Windows.Forms.NumericUpDown()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.NumericUpDownSetpoint = New System.Windows.Forms.NumericUpDown()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.DratefenGroupBox25 = New EasyZPID.DratefenGroupBox()
        Me.Label128 = New System.Windows.Forms.Label()
        Me.Label126 = New System.Windows.Forms.Label()
        Me.ComboBoxTipoUscitaAnal = New System.Windows.Forms.ComboBox()
        Me.NumericUpDownOUTHLIM = New System.Windows.Forms.NumericUpDown()
        Me.Label127 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.NumericUpDownOUTLLIM = New System.Windows.Forms.NumericUpDown()
        Me.Label121 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.TabPage4 = New EasyZPID.DratefenTabPage()
        Me.DratefenGroupBox3 = New EasyZPID.DratefenGroupBox()
        Me.LabelValoreRestituito5 = New System.Windows.Forms.Label()
        Me.NumericUpDownTimeout = New System.Windows.Forms.NumericUpDown()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.ComboBoxTimeoutAction = New System.Windows.Forms.ComboBox()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.TabPage26 = New EasyZPID.DratefenTabPage()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label162 = New System.Windows.Forms.Label()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.pBar1 = New System.Windows.Forms.ProgressBar()
        Me.DratefenGroupBox1 = New EasyZPID.DratefenGroupBox()
        Me.picSwitchInput = New System.Windows.Forms.PictureBox()
        Me.picSwitchBaud = New System.Windows.Forms.PictureBox()
        Me.labelSwitchAddr1 = New System.Windows.Forms.Label()
        Me.labelSwitchAddr2 = New System.Windows.Forms.Label()
        Me.Btn_InviaCfg = New System.Windows.Forms.Button()
        Me.ButtonTornaMenuCfg = New System.Windows.Forms.Button()
        Me.btnSaveCfgFile = New System.Windows.Forms.Button()
        Me.TabPage27 = New EasyZPID.DratefenTabPage()
        Me.Label125 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.btnTestCfg = New System.Windows.Forms.Button()
        Me.btnModCfg = New System.Windows.Forms.Button()
        Me.btnNuovaCfg = New System.Windows.Forms.Button()
        Me.TabPage28 = New EasyZPID.DratefenTabPage()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.pBar2 = New System.Windows.Forms.ProgressBar()
        Me.btnLoadStrum = New System.Windows.Forms.Button()
        Me.btnLoadFile = New System.Windows.Forms.Button()
        Me.TabPage29 = New EasyZPID.DratefenTabPage()
        Me.Label168 = New System.Windows.Forms.Label()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.btnSendMultipleStrum = New System.Windows.Forms.Button()
        Me.pBar3 = New System.Windows.Forms.ProgressBar()
        Me.btnSendStrum = New System.Windows.Forms.Button()
        Me.btnChangeCfg = New System.Windows.Forms.Button()
        Me.TabPage33 = New EasyZPID.DratefenTabPage()
        Me.DratefenGroupBox6 = New EasyZPID.DratefenGroupBox()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.ButtonInviaModeTest = New System.Windows.Forms.Button()
        Me.ComboBoxPIDModeTest = New System.Windows.Forms.ComboBox()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.NumericUpDownManualOutputTest = New System.Windows.Forms.NumericUpDown()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.PictureBoxInputUnderflow = New System.Windows.Forms.PictureBox()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TextBoxOutput = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBoxVallin = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBoxValut = New System.Windows.Forms.TextBox()
        Me.Label166 = New System.Windows.Forms.Label()
        Me.DratefenGroupBox2 = New EasyZPID.DratefenGroupBox()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.NumericUpDownSetpointTest = New System.Windows.Forms.NumericUpDown()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.NumericUpDownDerivativoTest = New System.Windows.Forms.NumericUpDown()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.NumericUpDownIntegraleTest = New System.Windows.Forms.NumericUpDown()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.NumericUpDownProporzionaleTest = New System.Windows.Forms.NumericUpDown()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.PictureBoxInputOverflow = New System.Windows.Forms.PictureBox()
        Me.pBarReading = New System.Windows.Forms.ProgressBar()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.PictureBoxBurnoutSensore = New System.Windows.Forms.PictureBox()
        Me.TabPage1 = New EasyZPID.DratefenTabPage()
        Me.Label116 = New System.Windows.Forms.Label()
        Me.DratefenGroupBox18 = New EasyZPID.DratefenGroupBox()
        Me.Label112 = New System.Windows.Forms.Label()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.cmbModbusParity = New System.Windows.Forms.ComboBox()
        Me.cmbModbusBaud = New System.Windows.Forms.ComboBox()
        Me.numModbusAddr = New System.Windows.Forms.NumericUpDown()
        Me.cmbModbusCom = New System.Windows.Forms.ComboBox()
        Me.Label109 = New System.Windows.Forms.Label()
        Me.TabPage7 = New EasyZPID.DratefenTabPage()
        Me.DratefenGroupBoxProtocol = New EasyZPID.DratefenGroupBox()
        Me.ComboBoxDelayModbus = New System.Windows.Forms.ComboBox()
        Me.Label119 = New System.Windows.Forms.Label()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.ComboBoxNewParity = New System.Windows.Forms.ComboBox()
        Me.NumericUpDownModbusNewAddr = New System.Windows.Forms.NumericUpDown()
        Me.Label139 = New System.Windows.Forms.Label()
        Me.Label138 = New System.Windows.Forms.Label()
        Me.ComboBoxNewBaud = New System.Windows.Forms.ComboBox()
        Me.Label133 = New System.Windows.Forms.Label()
        Me.TabPage5 = New EasyZPID.DratefenTabPage()
        Me.TabPage6 = New EasyZPID.DratefenTabPage()
        Me.TabPage8 = New EasyZPID.DratefenTabPage()
        Me.TabPage9 = New EasyZPID.DratefenTabPage()
        Me.TabPage10 = New EasyZPID.DratefenTabPage()
        Me.DratefenGroupBox5 = New EasyZPID.DratefenGroupBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.DratefenGroupBox4 = New EasyZPID.DratefenGroupBox()
        Me.PictureBoxInputClona = New System.Windows.Forms.PictureBox()
        Me.PictureBoxBaudClona = New System.Windows.Forms.PictureBox()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label170 = New System.Windows.Forms.Label()
        Me.Label173 = New System.Windows.Forms.Label()
        Me.Label175 = New System.Windows.Forms.Label()
        Me.Label176 = New System.Windows.Forms.Label()
        Me.Label177 = New System.Windows.Forms.Label()
        Me.Label178 = New System.Windows.Forms.Label()
        Me.Label179 = New System.Windows.Forms.Label()
        Me.Label180 = New System.Windows.Forms.Label()
        Me.Label181 = New System.Windows.Forms.Label()
        Me.btn_sendClone = New System.Windows.Forms.Button()
        Me.Label169 = New System.Windows.Forms.Label()
        Me.pBarMult = New System.Windows.Forms.ProgressBar()
        Me.numAddrSendMult = New System.Windows.Forms.NumericUpDown()
        Me.TabPage11 = New EasyZPID.DratefenTabPage()
        Me.TabPage12 = New EasyZPID.DratefenTabPage()
        Me.TabPage24 = New EasyZPID.DratefenTabPage()
        Me.TabPage25 = New EasyZPID.DratefenTabPage()
        Me.TabPage32 = New EasyZPID.DratefenTabPage()
        Me.TabPage34 = New EasyZPID.DratefenTabPage()
        Me.TabPage36 = New EasyZPID.DratefenTabPage()
        Me.TabPage37 = New EasyZPID.DratefenTabPage()
        Me.TabPage13 = New EasyZPID.DratefenTabPage()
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
        Me.TabPage14 = New EasyZPID.DratefenTabPage()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.ComboBox16 = New System.Windows.Forms.ComboBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.TabPage15 = New EasyZPID.DratefenTabPage()
        Me.GroupBox17 = New EasyZPID.DratefenGroupBox()
        Me.RichTextBox38 = New System.Windows.Forms.RichTextBox()
        Me.NumericUpDown6 = New System.Windows.Forms.NumericUpDown()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.NumericUpDown7 = New System.Windows.Forms.NumericUpDown()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.GroupBox18 = New EasyZPID.DratefenGroupBox()
        Me.RichTextBox39 = New System.Windows.Forms.RichTextBox()
        Me.NumericUpDown8 = New System.Windows.Forms.NumericUpDown()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.NumericUpDown9 = New System.Windows.Forms.NumericUpDown()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.TabPage16 = New EasyZPID.DratefenTabPage()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.GroupBox19 = New EasyZPID.DratefenGroupBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.RichTextBox40 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox41 = New System.Windows.Forms.RichTextBox()
        Me.NumericUpDown10 = New System.Windows.Forms.NumericUpDown()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.TabPage17 = New EasyZPID.DratefenTabPage()
        Me.RichTextBox42 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox43 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox44 = New System.Windows.Forms.RichTextBox()
        Me.TrackBar1 = New EasyZPID.DratefenTrackBar()
        Me.RichTextBox45 = New System.Windows.Forms.RichTextBox()
        Me.ComboBox17 = New System.Windows.Forms.ComboBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.TabPage18 = New EasyZPID.DratefenTabPage()
        Me.GroupBox20 = New EasyZPID.DratefenGroupBox()
        Me.RichTextBox46 = New System.Windows.Forms.RichTextBox()
        Me.ComboBox18 = New System.Windows.Forms.ComboBox()
        Me.GroupBox21 = New EasyZPID.DratefenGroupBox()
        Me.ComboBox19 = New System.Windows.Forms.ComboBox()
        Me.RichTextBox47 = New System.Windows.Forms.RichTextBox()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.RichTextBox48 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox49 = New System.Windows.Forms.RichTextBox()
        Me.TabPage19 = New EasyZPID.DratefenTabPage()
        Me.GroupBox22 = New EasyZPID.DratefenGroupBox()
        Me.ComboBox20 = New System.Windows.Forms.ComboBox()
        Me.RichTextBox50 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox51 = New System.Windows.Forms.RichTextBox()
        Me.TabPage20 = New EasyZPID.DratefenTabPage()
        Me.GroupBox23 = New EasyZPID.DratefenGroupBox()
        Me.RichTextBox52 = New System.Windows.Forms.RichTextBox()
        Me.ComboBox21 = New System.Windows.Forms.ComboBox()
        Me.RichTextBox53 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox54 = New System.Windows.Forms.RichTextBox()
        Me.GroupBox24 = New EasyZPID.DratefenGroupBox()
        Me.RichTextBox55 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox56 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox57 = New System.Windows.Forms.RichTextBox()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.TrackBar2 = New EasyZPID.DratefenTrackBar()
        Me.TabPage21 = New EasyZPID.DratefenTabPage()
        Me.GroupBox25 = New EasyZPID.DratefenGroupBox()
        Me.ComboBox22 = New System.Windows.Forms.ComboBox()
        Me.RichTextBox58 = New System.Windows.Forms.RichTextBox()
        Me.GroupBox26 = New EasyZPID.DratefenGroupBox()
        Me.ComboBox23 = New System.Windows.Forms.ComboBox()
        Me.RichTextBox59 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox60 = New System.Windows.Forms.RichTextBox()
        Me.TabPage22 = New EasyZPID.DratefenTabPage()
        Me.RichTextBox61 = New System.Windows.Forms.RichTextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.GroupBox27 = New EasyZPID.DratefenGroupBox()
        Me.ComboBox24 = New System.Windows.Forms.ComboBox()
        Me.RichTextBox62 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox63 = New System.Windows.Forms.RichTextBox()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.RichTextBox64 = New System.Windows.Forms.RichTextBox()
        Me.NumericUpDown11 = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox28 = New EasyZPID.DratefenGroupBox()
        Me.ComboBox25 = New System.Windows.Forms.ComboBox()
        Me.RichTextBox65 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox66 = New System.Windows.Forms.RichTextBox()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.RichTextBox67 = New System.Windows.Forms.RichTextBox()
        Me.NumericUpDown12 = New System.Windows.Forms.NumericUpDown()
        Me.RichTextBox68 = New System.Windows.Forms.RichTextBox()
        Me.TabPage23 = New EasyZPID.DratefenTabPage()
        Me.GroupBox29 = New EasyZPID.DratefenGroupBox()
        Me.ComboBox26 = New System.Windows.Forms.ComboBox()
        Me.RichTextBox69 = New System.Windows.Forms.RichTextBox()
        Me.GroupBox30 = New EasyZPID.DratefenGroupBox()
        Me.NumericUpDown13 = New System.Windows.Forms.NumericUpDown()
        Me.RichTextBox70 = New System.Windows.Forms.RichTextBox()
        Me.GroupBox31 = New EasyZPID.DratefenGroupBox()
        Me.NumericUpDown14 = New System.Windows.Forms.NumericUpDown()
        Me.RichTextBox71 = New System.Windows.Forms.RichTextBox()
        Me.GroupBox32 = New EasyZPID.DratefenGroupBox()
        Me.ComboBox27 = New System.Windows.Forms.ComboBox()
        Me.RichTextBox72 = New System.Windows.Forms.RichTextBox()
        Me.GroupBox33 = New EasyZPID.DratefenGroupBox()
        Me.ComboBox28 = New System.Windows.Forms.ComboBox()
        Me.RichTextBox73 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox74 = New System.Windows.Forms.RichTextBox()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.NumericUpDown16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown19, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage35.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage30.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage31.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.DratefenGroupBoxRTD.SuspendLayout()
        Me.DratefenGroupBoxSensoreTemperatura.SuspendLayout()
        Me.DratefenGroupBoxScale.SuspendLayout()
        CType(Me.NumericUpDownISCALA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownFSCALA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownISCAM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownFSCAM, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DratefenGroupBox11.SuspendLayout()
        Me.DratefenGroupBoxRadice.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.DratefenGroupBox12.SuspendLayout()
        CType(Me.NumericUpDownOutput, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownManReset, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownDerTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownIntTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownGain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownSetpoint, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DratefenGroupBox25.SuspendLayout()
        CType(Me.NumericUpDownOUTHLIM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownOUTLLIM, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        Me.DratefenGroupBox3.SuspendLayout()
        CType(Me.NumericUpDownTimeout, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage26.SuspendLayout()
        Me.DratefenGroupBox1.SuspendLayout()
        CType(Me.picSwitchInput, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSwitchBaud, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage27.SuspendLayout()
        Me.TabPage28.SuspendLayout()
        Me.TabPage29.SuspendLayout()
        Me.TabPage33.SuspendLayout()
        Me.DratefenGroupBox6.SuspendLayout()
        CType(Me.NumericUpDownManualOutputTest, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxInputUnderflow, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DratefenGroupBox2.SuspendLayout()
        CType(Me.NumericUpDownSetpointTest, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownDerivativoTest, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownIntegraleTest, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownProporzionaleTest, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxInputOverflow, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxBurnoutSensore, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage1.SuspendLayout()
        Me.DratefenGroupBox18.SuspendLayout()
        CType(Me.numModbusAddr, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage7.SuspendLayout()
        Me.DratefenGroupBoxProtocol.SuspendLayout()
        CType(Me.NumericUpDownModbusNewAddr, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage10.SuspendLayout()
        Me.DratefenGroupBox5.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DratefenGroupBox4.SuspendLayout()
        CType(Me.PictureBoxInputClona, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxBaudClona, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numAddrSendMult, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'NumericUpDown16
        '
        Me.NumericUpDown16.BackColor = System.Drawing.Color.LightSkyBlue
        Me.NumericUpDown16.DecimalPlaces = 5
        resources.ApplyResources(Me.NumericUpDown16, "NumericUpDown16")
        Me.NumericUpDown16.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown16.Maximum = New Decimal(New Integer() {252, 0, 0, 0})
        Me.NumericUpDown16.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown16.Name = "NumericUpDown16"
        Me.NumericUpDown16.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label49
        '
        resources.ApplyResources(Me.Label49, "Label49")
        Me.Label49.ForeColor = System.Drawing.Color.White
        Me.Label49.Name = "Label49"
        '
        'NumericUpDown17
        '
        Me.NumericUpDown17.BackColor = System.Drawing.Color.LightSkyBlue
        Me.NumericUpDown17.DecimalPlaces = 5
        resources.ApplyResources(Me.NumericUpDown17, "NumericUpDown17")
        Me.NumericUpDown17.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown17.Maximum = New Decimal(New Integer() {252, 0, 0, 0})
        Me.NumericUpDown17.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown17.Name = "NumericUpDown17"
        Me.NumericUpDown17.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label50
        '
        resources.ApplyResources(Me.Label50, "Label50")
        Me.Label50.ForeColor = System.Drawing.Color.White
        Me.Label50.Name = "Label50"
        '
        'NumericUpDown18
        '
        Me.NumericUpDown18.BackColor = System.Drawing.Color.LightSkyBlue
        Me.NumericUpDown18.DecimalPlaces = 5
        resources.ApplyResources(Me.NumericUpDown18, "NumericUpDown18")
        Me.NumericUpDown18.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown18.Maximum = New Decimal(New Integer() {252, 0, 0, 0})
        Me.NumericUpDown18.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown18.Name = "NumericUpDown18"
        Me.NumericUpDown18.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label51
        '
        resources.ApplyResources(Me.Label51, "Label51")
        Me.Label51.ForeColor = System.Drawing.Color.White
        Me.Label51.Name = "Label51"
        '
        'NumericUpDown19
        '
        Me.NumericUpDown19.BackColor = System.Drawing.Color.LightSkyBlue
        Me.NumericUpDown19.DecimalPlaces = 5
        resources.ApplyResources(Me.NumericUpDown19, "NumericUpDown19")
        Me.NumericUpDown19.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDown19.Maximum = New Decimal(New Integer() {252, 0, 0, 0})
        Me.NumericUpDown19.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown19.Name = "NumericUpDown19"
        Me.NumericUpDown19.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label52
        '
        resources.ApplyResources(Me.Label52, "Label52")
        Me.Label52.ForeColor = System.Drawing.Color.White
        Me.Label52.Name = "Label52"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage35)
        Me.TabControl1.Controls.Add(Me.TabPage30)
        Me.TabControl1.Controls.Add(Me.TabPage31)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage26)
        Me.TabControl1.Controls.Add(Me.TabPage27)
        Me.TabControl1.Controls.Add(Me.TabPage28)
        Me.TabControl1.Controls.Add(Me.TabPage29)
        Me.TabControl1.Controls.Add(Me.TabPage33)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage8)
        Me.TabControl1.Controls.Add(Me.TabPage9)
        Me.TabControl1.Controls.Add(Me.TabPage10)
        Me.TabControl1.Controls.Add(Me.TabPage11)
        Me.TabControl1.Controls.Add(Me.TabPage12)
        Me.TabControl1.Controls.Add(Me.TabPage24)
        Me.TabControl1.Controls.Add(Me.TabPage25)
        Me.TabControl1.Controls.Add(Me.TabPage32)
        Me.TabControl1.Controls.Add(Me.TabPage34)
        Me.TabControl1.Controls.Add(Me.TabPage36)
        Me.TabControl1.Controls.Add(Me.TabPage37)
        resources.ApplyResources(Me.TabControl1, "TabControl1")
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        '
        'TabPage35
        '
        Me.TabPage35.BackgroundImage = My.Resources.Resources.Sfondo_Easy_New2
        Me.TabPage35.Controls.Add(Me.Label71)
        Me.TabPage35.Controls.Add(Me.PictureBox2)
        Me.TabPage35.Controls.Add(Me.Label40)
        Me.TabPage35.Controls.Add(Me.Label152)
        Me.TabPage35.Controls.Add(Me.Label124)
        Me.TabPage35.Controls.Add(Me.Label_versione)
        Me.TabPage35.Controls.Add(Me.Label123)
        resources.ApplyResources(Me.TabPage35, "TabPage35")
        Me.TabPage35.Name = "TabPage35"
        Me.TabPage35.UseVisualStyleBackColor = True
        '
        'Label71
        '
        resources.ApplyResources(Me.Label71, "Label71")
        Me.Label71.ForeColor = System.Drawing.Color.Red
        Me.Label71.Name = "Label71"
        '
        'PictureBox2
        '
        Me.PictureBox2.BackgroundImage = My.Resources.Resources.dip_generic_off
        resources.ApplyResources(Me.PictureBox2, "PictureBox2")
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.TabStop = False
        '
        'Label40
        '
        resources.ApplyResources(Me.Label40, "Label40")
        Me.Label40.BackColor = System.Drawing.Color.Transparent
        Me.Label40.ForeColor = System.Drawing.Color.White
        Me.Label40.Name = "Label40"
        '
        'Label152
        '
        resources.ApplyResources(Me.Label152, "Label152")
        Me.Label152.BackColor = System.Drawing.Color.Transparent
        Me.Label152.ForeColor = System.Drawing.Color.White
        Me.Label152.Name = "Label152"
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
        Me.TabPage30.Controls.Add(Me.Label63)
        Me.TabPage30.Controls.Add(Me.Label1)
        Me.TabPage30.Controls.Add(Me.Label103)
        Me.TabPage30.Controls.Add(Me.Label115)
        Me.TabPage30.Controls.Add(Me.btnRicercaMan)
        Me.TabPage30.Controls.Add(Me.Label99)
        Me.TabPage30.Controls.Add(Me.Label137)
        Me.TabPage30.Controls.Add(Me.Label104)
        Me.TabPage30.Controls.Add(Me.Label102)
        Me.TabPage30.Controls.Add(Me.Label33)
        Me.TabPage30.Controls.Add(Me.Label13)
        Me.TabPage30.Controls.Add(Me.btnOffline)
        Me.TabPage30.Controls.Add(Me.btnRicercaAut)
        Me.TabPage30.Controls.Add(Me.PictureBox3)
        Me.TabPage30.ForeColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.TabPage30, "TabPage30")
        Me.TabPage30.Name = "TabPage30"
        Me.TabPage30.UseVisualStyleBackColor = True
        '
        'Label63
        '
        resources.ApplyResources(Me.Label63, "Label63")
        Me.Label63.ForeColor = System.Drawing.Color.White
        Me.Label63.Name = "Label63"
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Name = "Label1"
        '
        'Label103
        '
        resources.ApplyResources(Me.Label103, "Label103")
        Me.Label103.ForeColor = System.Drawing.Color.White
        Me.Label103.Name = "Label103"
        '
        'Label115
        '
        resources.ApplyResources(Me.Label115, "Label115")
        Me.Label115.BackColor = System.Drawing.Color.Transparent
        Me.Label115.ForeColor = System.Drawing.Color.White
        Me.Label115.Name = "Label115"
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
        'Label99
        '
        resources.ApplyResources(Me.Label99, "Label99")
        Me.Label99.ForeColor = System.Drawing.Color.White
        Me.Label99.Name = "Label99"
        '
        'Label137
        '
        resources.ApplyResources(Me.Label137, "Label137")
        Me.Label137.ForeColor = System.Drawing.Color.White
        Me.Label137.Name = "Label137"
        '
        'Label104
        '
        resources.ApplyResources(Me.Label104, "Label104")
        Me.Label104.ForeColor = System.Drawing.Color.White
        Me.Label104.Name = "Label104"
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
        Me.PictureBox3.BackgroundImage = My.Resources.Resources.collegamento_z_digitali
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
        Me.TabPage2.Controls.Add(Me.DratefenGroupBoxRTD)
        Me.TabPage2.Controls.Add(Me.DratefenGroupBoxSensoreTemperatura)
        Me.TabPage2.Controls.Add(Me.DratefenGroupBoxScale)
        Me.TabPage2.Controls.Add(Me.DratefenGroupBox11)
        Me.TabPage2.Controls.Add(Me.Label7)
        Me.TabPage2.ForeColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.TabPage2, "TabPage2")
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'DratefenGroupBoxRTD
        '
        Me.DratefenGroupBoxRTD.Controls.Add(Me.ComboBoxCollegamentoRTD)
        Me.DratefenGroupBoxRTD.Controls.Add(Me.Label41)
        Me.DratefenGroupBoxRTD.ForeColor = System.Drawing.Color.White
        resources.ApplyResources(Me.DratefenGroupBoxRTD, "DratefenGroupBoxRTD")
        Me.DratefenGroupBoxRTD.Name = "DratefenGroupBoxRTD"
        Me.DratefenGroupBoxRTD.TabStop = False
        '
        'ComboBoxCollegamentoRTD
        '
        Me.ComboBoxCollegamentoRTD.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxCollegamentoRTD.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxCollegamentoRTD, "ComboBoxCollegamentoRTD")
        Me.ComboBoxCollegamentoRTD.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxCollegamentoRTD.FormattingEnabled = True
        Me.ComboBoxCollegamentoRTD.Items.AddRange(New Object() {resources.GetString("ComboBoxCollegamentoRTD.Items"), resources.GetString("ComboBoxCollegamentoRTD.Items1")})
        Me.ComboBoxCollegamentoRTD.Name = "ComboBoxCollegamentoRTD"
        '
        'Label41
        '
        resources.ApplyResources(Me.Label41, "Label41")
        Me.Label41.ForeColor = System.Drawing.Color.White
        Me.Label41.Name = "Label41"
        '
        'DratefenGroupBoxSensoreTemperatura
        '
        Me.DratefenGroupBoxSensoreTemperatura.Controls.Add(Me.ComboBoxBurnout)
        Me.DratefenGroupBoxSensoreTemperatura.Controls.Add(Me.Label48)
        Me.DratefenGroupBoxSensoreTemperatura.ForeColor = System.Drawing.Color.White
        resources.ApplyResources(Me.DratefenGroupBoxSensoreTemperatura, "DratefenGroupBoxSensoreTemperatura")
        Me.DratefenGroupBoxSensoreTemperatura.Name = "DratefenGroupBoxSensoreTemperatura"
        Me.DratefenGroupBoxSensoreTemperatura.TabStop = False
        '
        'ComboBoxBurnout
        '
        Me.ComboBoxBurnout.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxBurnout.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxBurnout, "ComboBoxBurnout")
        Me.ComboBoxBurnout.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxBurnout.FormattingEnabled = True
        Me.ComboBoxBurnout.Items.AddRange(New Object() {resources.GetString("ComboBoxBurnout.Items"), resources.GetString("ComboBoxBurnout.Items1")})
        Me.ComboBoxBurnout.Name = "ComboBoxBurnout"
        '
        'Label48
        '
        resources.ApplyResources(Me.Label48, "Label48")
        Me.Label48.ForeColor = System.Drawing.Color.White
        Me.Label48.Name = "Label48"
        '
        'DratefenGroupBoxScale
        '
        Me.DratefenGroupBoxScale.Controls.Add(Me.NumericUpDownISCALA)
        Me.DratefenGroupBoxScale.Controls.Add(Me.NumericUpDownFSCALA)
        Me.DratefenGroupBoxScale.Controls.Add(Me.NumericUpDownISCAM)
        Me.DratefenGroupBoxScale.Controls.Add(Me.NumericUpDownFSCAM)
        Me.DratefenGroupBoxScale.Controls.Add(Me.Label12)
        Me.DratefenGroupBoxScale.Controls.Add(Me.Label95)
        Me.DratefenGroupBoxScale.Controls.Add(Me.TextBoxUnitaMisuraFineScala)
        Me.DratefenGroupBoxScale.Controls.Add(Me.Label85)
        Me.DratefenGroupBoxScale.Controls.Add(Me.TextBoxUnitaMisuraInizioScala)
        Me.DratefenGroupBoxScale.Controls.Add(Me.LabelValoreRestituito1)
        Me.DratefenGroupBoxScale.ForeColor = System.Drawing.Color.White
        resources.ApplyResources(Me.DratefenGroupBoxScale, "DratefenGroupBoxScale")
        Me.DratefenGroupBoxScale.Name = "DratefenGroupBoxScale"
        Me.DratefenGroupBoxScale.TabStop = False
        '
        'NumericUpDownISCALA
        '
        Me.NumericUpDownISCALA.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.NumericUpDownISCALA, "NumericUpDownISCALA")
        Me.NumericUpDownISCALA.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDownISCALA.Maximum = New Decimal(New Integer() {32000, 0, 0, 0})
        Me.NumericUpDownISCALA.Minimum = New Decimal(New Integer() {32000, 0, 0, -2147483648})
        Me.NumericUpDownISCALA.Name = "NumericUpDownISCALA"
        Me.NumericUpDownISCALA.Value = New Decimal(New Integer() {32000, 0, 0, -2147483648})
        '
        'NumericUpDownFSCALA
        '
        Me.NumericUpDownFSCALA.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.NumericUpDownFSCALA, "NumericUpDownFSCALA")
        Me.NumericUpDownFSCALA.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDownFSCALA.Maximum = New Decimal(New Integer() {32000, 0, 0, 0})
        Me.NumericUpDownFSCALA.Minimum = New Decimal(New Integer() {32000, 0, 0, -2147483648})
        Me.NumericUpDownFSCALA.Name = "NumericUpDownFSCALA"
        '
        'NumericUpDownISCAM
        '
        Me.NumericUpDownISCAM.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.NumericUpDownISCAM, "NumericUpDownISCAM")
        Me.NumericUpDownISCAM.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDownISCAM.Maximum = New Decimal(New Integer() {32000, 0, 0, 0})
        Me.NumericUpDownISCAM.Minimum = New Decimal(New Integer() {32000, 0, 0, -2147483648})
        Me.NumericUpDownISCAM.Name = "NumericUpDownISCAM"
        Me.NumericUpDownISCAM.Value = New Decimal(New Integer() {32000, 0, 0, -2147483648})
        '
        'NumericUpDownFSCAM
        '
        Me.NumericUpDownFSCAM.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.NumericUpDownFSCAM, "NumericUpDownFSCAM")
        Me.NumericUpDownFSCAM.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDownFSCAM.Maximum = New Decimal(New Integer() {32000, 0, 0, 0})
        Me.NumericUpDownFSCAM.Minimum = New Decimal(New Integer() {32000, 0, 0, -2147483648})
        Me.NumericUpDownFSCAM.Name = "NumericUpDownFSCAM"
        '
        'Label12
        '
        resources.ApplyResources(Me.Label12, "Label12")
        Me.Label12.ForeColor = System.Drawing.Color.White
        Me.Label12.Name = "Label12"
        '
        'Label95
        '
        resources.ApplyResources(Me.Label95, "Label95")
        Me.Label95.ForeColor = System.Drawing.Color.White
        Me.Label95.Name = "Label95"
        '
        'TextBoxUnitaMisuraFineScala
        '
        resources.ApplyResources(Me.TextBoxUnitaMisuraFineScala, "TextBoxUnitaMisuraFineScala")
        Me.TextBoxUnitaMisuraFineScala.Name = "TextBoxUnitaMisuraFineScala"
        '
        'Label85
        '
        resources.ApplyResources(Me.Label85, "Label85")
        Me.Label85.ForeColor = System.Drawing.Color.White
        Me.Label85.Name = "Label85"
        '
        'TextBoxUnitaMisuraInizioScala
        '
        resources.ApplyResources(Me.TextBoxUnitaMisuraInizioScala, "TextBoxUnitaMisuraInizioScala")
        Me.TextBoxUnitaMisuraInizioScala.Name = "TextBoxUnitaMisuraInizioScala"
        '
        'LabelValoreRestituito1
        '
        resources.ApplyResources(Me.LabelValoreRestituito1, "LabelValoreRestituito1")
        Me.LabelValoreRestituito1.ForeColor = System.Drawing.Color.White
        Me.LabelValoreRestituito1.Name = "LabelValoreRestituito1"
        '
        'DratefenGroupBox11
        '
        Me.DratefenGroupBox11.Controls.Add(Me.ComboBoxTFILTRO)
        Me.DratefenGroupBox11.Controls.Add(Me.Label76)
        Me.DratefenGroupBox11.Controls.Add(Me.ComboBoxCNFIN)
        Me.DratefenGroupBox11.Controls.Add(Me.Label8)
        Me.DratefenGroupBox11.Controls.Add(Me.DratefenGroupBoxRadice)
        Me.DratefenGroupBox11.ForeColor = System.Drawing.Color.White
        resources.ApplyResources(Me.DratefenGroupBox11, "DratefenGroupBox11")
        Me.DratefenGroupBox11.Name = "DratefenGroupBox11"
        Me.DratefenGroupBox11.TabStop = False
        '
        'ComboBoxTFILTRO
        '
        Me.ComboBoxTFILTRO.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxTFILTRO.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxTFILTRO, "ComboBoxTFILTRO")
        Me.ComboBoxTFILTRO.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxTFILTRO.FormattingEnabled = True
        Me.ComboBoxTFILTRO.Items.AddRange(New Object() {resources.GetString("ComboBoxTFILTRO.Items"), resources.GetString("ComboBoxTFILTRO.Items1"), resources.GetString("ComboBoxTFILTRO.Items2"), resources.GetString("ComboBoxTFILTRO.Items3"), resources.GetString("ComboBoxTFILTRO.Items4"), resources.GetString("ComboBoxTFILTRO.Items5"), resources.GetString("ComboBoxTFILTRO.Items6")})
        Me.ComboBoxTFILTRO.Name = "ComboBoxTFILTRO"
        '
        'Label76
        '
        resources.ApplyResources(Me.Label76, "Label76")
        Me.Label76.ForeColor = System.Drawing.Color.White
        Me.Label76.Name = "Label76"
        '
        'ComboBoxCNFIN
        '
        Me.ComboBoxCNFIN.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxCNFIN.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxCNFIN, "ComboBoxCNFIN")
        Me.ComboBoxCNFIN.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxCNFIN.FormattingEnabled = True
        Me.ComboBoxCNFIN.Items.AddRange(New Object() {resources.GetString("ComboBoxCNFIN.Items"), resources.GetString("ComboBoxCNFIN.Items1"), resources.GetString("ComboBoxCNFIN.Items2"), resources.GetString("ComboBoxCNFIN.Items3"), resources.GetString("ComboBoxCNFIN.Items4"), resources.GetString("ComboBoxCNFIN.Items5"), resources.GetString("ComboBoxCNFIN.Items6"), resources.GetString("ComboBoxCNFIN.Items7"), resources.GetString("ComboBoxCNFIN.Items8"), resources.GetString("ComboBoxCNFIN.Items9"), resources.GetString("ComboBoxCNFIN.Items10"), resources.GetString("ComboBoxCNFIN.Items11"), resources.GetString("ComboBoxCNFIN.Items12")})
        Me.ComboBoxCNFIN.Name = "ComboBoxCNFIN"
        '
        'Label8
        '
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Name = "Label8"
        '
        'DratefenGroupBoxRadice
        '
        Me.DratefenGroupBoxRadice.Controls.Add(Me.ComboBoxRadice)
        Me.DratefenGroupBoxRadice.Controls.Add(Me.Label79)
        Me.DratefenGroupBoxRadice.ForeColor = System.Drawing.Color.White
        resources.ApplyResources(Me.DratefenGroupBoxRadice, "DratefenGroupBoxRadice")
        Me.DratefenGroupBoxRadice.Name = "DratefenGroupBoxRadice"
        Me.DratefenGroupBoxRadice.TabStop = False
        '
        'ComboBoxRadice
        '
        Me.ComboBoxRadice.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxRadice.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxRadice, "ComboBoxRadice")
        Me.ComboBoxRadice.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxRadice.FormattingEnabled = True
        Me.ComboBoxRadice.Items.AddRange(New Object() {resources.GetString("ComboBoxRadice.Items"), resources.GetString("ComboBoxRadice.Items1")})
        Me.ComboBoxRadice.Name = "ComboBoxRadice"
        '
        'Label79
        '
        resources.ApplyResources(Me.Label79, "Label79")
        Me.Label79.ForeColor = System.Drawing.Color.White
        Me.Label79.Name = "Label79"
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Name = "Label7"
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.Transparent
        Me.TabPage3.BackgroundImage = My.Resources.Resources.Sfondo_Easy_New2
        Me.TabPage3.Controls.Add(Me.DratefenGroupBox12)
        Me.TabPage3.Controls.Add(Me.Label14)
        Me.TabPage3.Controls.Add(Me.DratefenGroupBox25)
        Me.TabPage3.Controls.Add(Me.Label64)
        Me.TabPage3.ForeColor = System.Drawing.Color.White
        resources.ApplyResources(Me.TabPage3, "TabPage3")
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'DratefenGroupBox12
        '
        Me.DratefenGroupBox12.Controls.Add(Me.ComboBoxPIDMode)
        Me.DratefenGroupBox12.Controls.Add(Me.Label155)
        Me.DratefenGroupBox12.Controls.Add(Me.ComboBoxTipoRegolazione)
        Me.DratefenGroupBox12.Controls.Add(Me.Label154)
        Me.DratefenGroupBox12.Controls.Add(Me.Label153)
        Me.DratefenGroupBox12.Controls.Add(Me.Label150)
        Me.DratefenGroupBox12.Controls.Add(Me.NumericUpDownOutput)
        Me.DratefenGroupBox12.Controls.Add(Me.Label151)
        Me.DratefenGroupBox12.Controls.Add(Me.Label147)
        Me.DratefenGroupBox12.Controls.Add(Me.NumericUpDownManReset)
        Me.DratefenGroupBox12.Controls.Add(Me.Label149)
        Me.DratefenGroupBox12.Controls.Add(Me.Label136)
        Me.DratefenGroupBox12.Controls.Add(Me.Label130)
        Me.DratefenGroupBox12.Controls.Add(Me.Label129)
        Me.DratefenGroupBox12.Controls.Add(Me.Label122)
        Me.DratefenGroupBox12.Controls.Add(Me.NumericUpDownDerTime)
        Me.DratefenGroupBox12.Controls.Add(Me.Label114)
        Me.DratefenGroupBox12.Controls.Add(Me.NumericUpDownIntTime)
        Me.DratefenGroupBox12.Controls.Add(Me.Label105)
        Me.DratefenGroupBox12.Controls.Add(Me.NumericUpDownGain)
        Me.DratefenGroupBox12.Controls.Add(Me.Label96)
        Me.DratefenGroupBox12.Controls.Add(Me.NumericUpDownSetpoint)
        Me.DratefenGroupBox12.Controls.Add(Me.Label92)
        Me.DratefenGroupBox12.ForeColor = System.Drawing.Color.White
        resources.ApplyResources(Me.DratefenGroupBox12, "DratefenGroupBox12")
        Me.DratefenGroupBox12.Name = "DratefenGroupBox12"
        Me.DratefenGroupBox12.TabStop = False
        '
        'ComboBoxPIDMode
        '
        Me.ComboBoxPIDMode.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxPIDMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxPIDMode, "ComboBoxPIDMode")
        Me.ComboBoxPIDMode.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxPIDMode.FormattingEnabled = True
        Me.ComboBoxPIDMode.Items.AddRange(New Object() {resources.GetString("ComboBoxPIDMode.Items"), resources.GetString("ComboBoxPIDMode.Items1")})
        Me.ComboBoxPIDMode.Name = "ComboBoxPIDMode"
        '
        'Label155
        '
        resources.ApplyResources(Me.Label155, "Label155")
        Me.Label155.ForeColor = System.Drawing.Color.White
        Me.Label155.Name = "Label155"
        '
        'ComboBoxTipoRegolazione
        '
        Me.ComboBoxTipoRegolazione.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxTipoRegolazione.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxTipoRegolazione, "ComboBoxTipoRegolazione")
        Me.ComboBoxTipoRegolazione.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxTipoRegolazione.FormattingEnabled = True
        Me.ComboBoxTipoRegolazione.Items.AddRange(New Object() {resources.GetString("ComboBoxTipoRegolazione.Items"), resources.GetString("ComboBoxTipoRegolazione.Items1")})
        Me.ComboBoxTipoRegolazione.Name = "ComboBoxTipoRegolazione"
        '
        'Label154
        '
        resources.ApplyResources(Me.Label154, "Label154")
        Me.Label154.ForeColor = System.Drawing.Color.White
        Me.Label154.Name = "Label154"
        '
        'Label153
        '
        resources.ApplyResources(Me.Label153, "Label153")
        Me.Label153.ForeColor = System.Drawing.Color.White
        Me.Label153.Name = "Label153"
        '
        'Label150
        '
        resources.ApplyResources(Me.Label150, "Label150")
        Me.Label150.ForeColor = System.Drawing.Color.White
        Me.Label150.Name = "Label150"
        '
        'NumericUpDownOutput
        '
        Me.NumericUpDownOutput.BackColor = System.Drawing.Color.LightSkyBlue
        Me.NumericUpDownOutput.DecimalPlaces = 2
        resources.ApplyResources(Me.NumericUpDownOutput, "NumericUpDownOutput")
        Me.NumericUpDownOutput.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDownOutput.Name = "NumericUpDownOutput"
        '
        'Label151
        '
        resources.ApplyResources(Me.Label151, "Label151")
        Me.Label151.ForeColor = System.Drawing.Color.White
        Me.Label151.Name = "Label151"
        '
        'Label147
        '
        resources.ApplyResources(Me.Label147, "Label147")
        Me.Label147.ForeColor = System.Drawing.Color.White
        Me.Label147.Name = "Label147"
        '
        'NumericUpDownManReset
        '
        Me.NumericUpDownManReset.BackColor = System.Drawing.Color.LightSkyBlue
        Me.NumericUpDownManReset.DecimalPlaces = 2
        resources.ApplyResources(Me.NumericUpDownManReset, "NumericUpDownManReset")
        Me.NumericUpDownManReset.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDownManReset.Name = "NumericUpDownManReset"
        '
        'Label149
        '
        resources.ApplyResources(Me.Label149, "Label149")
        Me.Label149.ForeColor = System.Drawing.Color.White
        Me.Label149.Name = "Label149"
        '
        'Label136
        '
        resources.ApplyResources(Me.Label136, "Label136")
        Me.Label136.ForeColor = System.Drawing.Color.White
        Me.Label136.Name = "Label136"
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
        'Label122
        '
        resources.ApplyResources(Me.Label122, "Label122")
        Me.Label122.ForeColor = System.Drawing.Color.White
        Me.Label122.Name = "Label122"
        '
        'NumericUpDownDerTime
        '
        Me.NumericUpDownDerTime.BackColor = System.Drawing.Color.LightSkyBlue
        Me.NumericUpDownDerTime.DecimalPlaces = 2
        resources.ApplyResources(Me.NumericUpDownDerTime, "NumericUpDownDerTime")
        Me.NumericUpDownDerTime.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDownDerTime.Maximum = New Decimal(New Integer() {9999, 0, 0, 65536})
        Me.NumericUpDownDerTime.Name = "NumericUpDownDerTime"
        '
        'Label114
        '
        resources.ApplyResources(Me.Label114, "Label114")
        Me.Label114.ForeColor = System.Drawing.Color.White
        Me.Label114.Name = "Label114"
        '
        'NumericUpDownIntTime
        '
        Me.NumericUpDownIntTime.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.NumericUpDownIntTime, "NumericUpDownIntTime")
        Me.NumericUpDownIntTime.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDownIntTime.Maximum = New Decimal(New Integer() {6000, 0, 0, 0})
        Me.NumericUpDownIntTime.Name = "NumericUpDownIntTime"
        '
        'Label105
        '
        resources.ApplyResources(Me.Label105, "Label105")
        Me.Label105.ForeColor = System.Drawing.Color.White
        Me.Label105.Name = "Label105"
        '
        'NumericUpDownGain
        '
        Me.NumericUpDownGain.BackColor = System.Drawing.Color.LightSkyBlue
        Me.NumericUpDownGain.DecimalPlaces = 1
        resources.ApplyResources(Me.NumericUpDownGain, "NumericUpDownGain")
        Me.NumericUpDownGain.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDownGain.Maximum = New Decimal(New Integer() {9999, 0, 0, 65536})
        Me.NumericUpDownGain.Name = "NumericUpDownGain"
        '
        'Label96
        '
        resources.ApplyResources(Me.Label96, "Label96")
        Me.Label96.ForeColor = System.Drawing.Color.White
        Me.Label96.Name = "Label96"
        '
        'NumericUpDownSetpoint
        '
        Me.NumericUpDownSetpoint.BackColor = System.Drawing.Color.LightSkyBlue
        Me.NumericUpDownSetpoint.DecimalPlaces = 2
        resources.ApplyResources(Me.NumericUpDownSetpoint, "NumericUpDownSetpoint")
        Me.NumericUpDownSetpoint.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDownSetpoint.Name = "NumericUpDownSetpoint"
        Me.NumericUpDownSetpoint.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Label92
        '
        resources.ApplyResources(Me.Label92, "Label92")
        Me.Label92.ForeColor = System.Drawing.Color.White
        Me.Label92.Name = "Label92"
        '
        'Label14
        '
        resources.ApplyResources(Me.Label14, "Label14")
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.ForeColor = System.Drawing.Color.White
        Me.Label14.Name = "Label14"
        '
        'DratefenGroupBox25
        '
        Me.DratefenGroupBox25.Controls.Add(Me.Label128)
        Me.DratefenGroupBox25.Controls.Add(Me.Label126)
        Me.DratefenGroupBox25.Controls.Add(Me.ComboBoxTipoUscitaAnal)
        Me.DratefenGroupBox25.Controls.Add(Me.NumericUpDownOUTHLIM)
        Me.DratefenGroupBox25.Controls.Add(Me.Label127)
        Me.DratefenGroupBox25.Controls.Add(Me.Label54)
        Me.DratefenGroupBox25.Controls.Add(Me.NumericUpDownOUTLLIM)
        Me.DratefenGroupBox25.Controls.Add(Me.Label121)
        Me.DratefenGroupBox25.ForeColor = System.Drawing.Color.White
        resources.ApplyResources(Me.DratefenGroupBox25, "DratefenGroupBox25")
        Me.DratefenGroupBox25.Name = "DratefenGroupBox25"
        Me.DratefenGroupBox25.TabStop = False
        '
        'Label128
        '
        resources.ApplyResources(Me.Label128, "Label128")
        Me.Label128.ForeColor = System.Drawing.Color.White
        Me.Label128.Name = "Label128"
        '
        'Label126
        '
        resources.ApplyResources(Me.Label126, "Label126")
        Me.Label126.ForeColor = System.Drawing.Color.White
        Me.Label126.Name = "Label126"
        '
        'ComboBoxTipoUscitaAnal
        '
        Me.ComboBoxTipoUscitaAnal.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxTipoUscitaAnal.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxTipoUscitaAnal, "ComboBoxTipoUscitaAnal")
        Me.ComboBoxTipoUscitaAnal.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxTipoUscitaAnal.FormattingEnabled = True
        Me.ComboBoxTipoUscitaAnal.Items.AddRange(New Object() {resources.GetString("ComboBoxTipoUscitaAnal.Items"), resources.GetString("ComboBoxTipoUscitaAnal.Items1")})
        Me.ComboBoxTipoUscitaAnal.Name = "ComboBoxTipoUscitaAnal"
        '
        'NumericUpDownOUTHLIM
        '
        Me.NumericUpDownOUTHLIM.BackColor = System.Drawing.Color.LightSkyBlue
        Me.NumericUpDownOUTHLIM.DecimalPlaces = 2
        resources.ApplyResources(Me.NumericUpDownOUTHLIM, "NumericUpDownOUTHLIM")
        Me.NumericUpDownOUTHLIM.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDownOUTHLIM.Name = "NumericUpDownOUTHLIM"
        '
        'Label127
        '
        resources.ApplyResources(Me.Label127, "Label127")
        Me.Label127.ForeColor = System.Drawing.Color.White
        Me.Label127.Name = "Label127"
        '
        'Label54
        '
        resources.ApplyResources(Me.Label54, "Label54")
        Me.Label54.ForeColor = System.Drawing.Color.White
        Me.Label54.Name = "Label54"
        '
        'NumericUpDownOUTLLIM
        '
        Me.NumericUpDownOUTLLIM.BackColor = System.Drawing.Color.LightSkyBlue
        Me.NumericUpDownOUTLLIM.DecimalPlaces = 2
        resources.ApplyResources(Me.NumericUpDownOUTLLIM, "NumericUpDownOUTLLIM")
        Me.NumericUpDownOUTLLIM.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDownOUTLLIM.Name = "NumericUpDownOUTLLIM"
        '
        'Label121
        '
        resources.ApplyResources(Me.Label121, "Label121")
        Me.Label121.ForeColor = System.Drawing.Color.White
        Me.Label121.Name = "Label121"
        '
        'Label64
        '
        resources.ApplyResources(Me.Label64, "Label64")
        Me.Label64.BackColor = System.Drawing.Color.Transparent
        Me.Label64.ForeColor = System.Drawing.Color.White
        Me.Label64.Name = "Label64"
        '
        'TabPage4
        '
        resources.ApplyResources(Me.TabPage4, "TabPage4")
        Me.TabPage4.BackColor = System.Drawing.Color.Transparent
        Me.TabPage4.BackgroundImage = My.Resources.Resources.Sfondo_Easy_New2
        Me.TabPage4.Controls.Add(Me.DratefenGroupBox3)
        Me.TabPage4.Controls.Add(Me.Label56)
        Me.TabPage4.ForeColor = System.Drawing.Color.Black
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'DratefenGroupBox3
        '
        Me.DratefenGroupBox3.Controls.Add(Me.LabelValoreRestituito5)
        Me.DratefenGroupBox3.Controls.Add(Me.NumericUpDownTimeout)
        Me.DratefenGroupBox3.Controls.Add(Me.Label53)
        Me.DratefenGroupBox3.Controls.Add(Me.ComboBoxTimeoutAction)
        Me.DratefenGroupBox3.Controls.Add(Me.Label55)
        Me.DratefenGroupBox3.ForeColor = System.Drawing.Color.White
        resources.ApplyResources(Me.DratefenGroupBox3, "DratefenGroupBox3")
        Me.DratefenGroupBox3.Name = "DratefenGroupBox3"
        Me.DratefenGroupBox3.TabStop = False
        '
        'LabelValoreRestituito5
        '
        resources.ApplyResources(Me.LabelValoreRestituito5, "LabelValoreRestituito5")
        Me.LabelValoreRestituito5.ForeColor = System.Drawing.Color.White
        Me.LabelValoreRestituito5.Name = "LabelValoreRestituito5"
        '
        'NumericUpDownTimeout
        '
        Me.NumericUpDownTimeout.BackColor = System.Drawing.Color.LightSkyBlue
        Me.NumericUpDownTimeout.DecimalPlaces = 2
        resources.ApplyResources(Me.NumericUpDownTimeout, "NumericUpDownTimeout")
        Me.NumericUpDownTimeout.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDownTimeout.Maximum = New Decimal(New Integer() {25, 0, 0, 0})
        Me.NumericUpDownTimeout.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDownTimeout.Name = "NumericUpDownTimeout"
        Me.NumericUpDownTimeout.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'Label53
        '
        resources.ApplyResources(Me.Label53, "Label53")
        Me.Label53.ForeColor = System.Drawing.Color.White
        Me.Label53.Name = "Label53"
        '
        'ComboBoxTimeoutAction
        '
        Me.ComboBoxTimeoutAction.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxTimeoutAction.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxTimeoutAction, "ComboBoxTimeoutAction")
        Me.ComboBoxTimeoutAction.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxTimeoutAction.FormattingEnabled = True
        Me.ComboBoxTimeoutAction.Items.AddRange(New Object() {resources.GetString("ComboBoxTimeoutAction.Items"), resources.GetString("ComboBoxTimeoutAction.Items1")})
        Me.ComboBoxTimeoutAction.Name = "ComboBoxTimeoutAction"
        '
        'Label55
        '
        resources.ApplyResources(Me.Label55, "Label55")
        Me.Label55.ForeColor = System.Drawing.Color.White
        Me.Label55.Name = "Label55"
        '
        'Label56
        '
        resources.ApplyResources(Me.Label56, "Label56")
        Me.Label56.BackColor = System.Drawing.Color.Transparent
        Me.Label56.ForeColor = System.Drawing.Color.White
        Me.Label56.Name = "Label56"
        '
        'TabPage26
        '
        Me.TabPage26.BackColor = System.Drawing.Color.Transparent
        Me.TabPage26.BackgroundImage = My.Resources.Resources.Sfondo_Easy_New2
        Me.TabPage26.Controls.Add(Me.Label46)
        Me.TabPage26.Controls.Add(Me.Label162)
        Me.TabPage26.Controls.Add(Me.Label94)
        Me.TabPage26.Controls.Add(Me.Label44)
        Me.TabPage26.Controls.Add(Me.Label42)
        Me.TabPage26.Controls.Add(Me.pBar1)
        Me.TabPage26.Controls.Add(Me.DratefenGroupBox1)
        Me.TabPage26.Controls.Add(Me.Btn_InviaCfg)
        Me.TabPage26.Controls.Add(Me.ButtonTornaMenuCfg)
        Me.TabPage26.Controls.Add(Me.btnSaveCfgFile)
        Me.TabPage26.ForeColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.TabPage26, "TabPage26")
        Me.TabPage26.Name = "TabPage26"
        Me.TabPage26.UseVisualStyleBackColor = True
        '
        'Label46
        '
        resources.ApplyResources(Me.Label46, "Label46")
        Me.Label46.ForeColor = System.Drawing.Color.White
        Me.Label46.Name = "Label46"
        '
        'Label162
        '
        resources.ApplyResources(Me.Label162, "Label162")
        Me.Label162.ForeColor = System.Drawing.Color.White
        Me.Label162.Name = "Label162"
        '
        'Label94
        '
        resources.ApplyResources(Me.Label94, "Label94")
        Me.Label94.ForeColor = System.Drawing.Color.White
        Me.Label94.Name = "Label94"
        '
        'Label44
        '
        resources.ApplyResources(Me.Label44, "Label44")
        Me.Label44.ForeColor = System.Drawing.Color.White
        Me.Label44.Name = "Label44"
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
        resources.ApplyResources(Me.pBar1, "pBar1")
        Me.pBar1.Name = "pBar1"
        Me.pBar1.Value = 35
        '
        'DratefenGroupBox1
        '
        Me.DratefenGroupBox1.Controls.Add(Me.picSwitchInput)
        Me.DratefenGroupBox1.Controls.Add(Me.picSwitchBaud)
        Me.DratefenGroupBox1.Controls.Add(Me.labelSwitchAddr1)
        Me.DratefenGroupBox1.Controls.Add(Me.labelSwitchAddr2)
        Me.DratefenGroupBox1.ForeColor = System.Drawing.Color.White
        resources.ApplyResources(Me.DratefenGroupBox1, "DratefenGroupBox1")
        Me.DratefenGroupBox1.Name = "DratefenGroupBox1"
        Me.DratefenGroupBox1.TabStop = False
        '
        'picSwitchInput
        '
        Me.picSwitchInput.BackgroundImage = My.Resources.Resources.dip_generic_off
        resources.ApplyResources(Me.picSwitchInput, "picSwitchInput")
        Me.picSwitchInput.Name = "picSwitchInput"
        Me.picSwitchInput.TabStop = False
        '
        'picSwitchBaud
        '
        Me.picSwitchBaud.BackgroundImage = My.Resources.Resources.dip_generic_off
        resources.ApplyResources(Me.picSwitchBaud, "picSwitchBaud")
        Me.picSwitchBaud.Image = My.Resources.Resources.dip_generic_on
        Me.picSwitchBaud.Name = "picSwitchBaud"
        Me.picSwitchBaud.TabStop = False
        '
        'labelSwitchAddr1
        '
        resources.ApplyResources(Me.labelSwitchAddr1, "labelSwitchAddr1")
        Me.labelSwitchAddr1.BackColor = System.Drawing.Color.Transparent
        Me.labelSwitchAddr1.ForeColor = System.Drawing.Color.White
        Me.labelSwitchAddr1.Name = "labelSwitchAddr1"
        '
        'labelSwitchAddr2
        '
        resources.ApplyResources(Me.labelSwitchAddr2, "labelSwitchAddr2")
        Me.labelSwitchAddr2.BackColor = System.Drawing.Color.Transparent
        Me.labelSwitchAddr2.ForeColor = System.Drawing.Color.White
        Me.labelSwitchAddr2.Name = "labelSwitchAddr2"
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
        'ButtonTornaMenuCfg
        '
        Me.ButtonTornaMenuCfg.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ButtonTornaMenuCfg.BackgroundImage = My.Resources.Resources.torna_menu
        resources.ApplyResources(Me.ButtonTornaMenuCfg, "ButtonTornaMenuCfg")
        Me.ButtonTornaMenuCfg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonTornaMenuCfg.Name = "ButtonTornaMenuCfg"
        Me.ButtonTornaMenuCfg.UseVisualStyleBackColor = False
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
        Me.TabPage29.Controls.Add(Me.Label168)
        Me.TabPage29.Controls.Add(Me.Label101)
        Me.TabPage29.Controls.Add(Me.Label37)
        Me.TabPage29.Controls.Add(Me.Label5)
        Me.TabPage29.Controls.Add(Me.btnSendMultipleStrum)
        Me.TabPage29.Controls.Add(Me.pBar3)
        Me.TabPage29.Controls.Add(Me.btnSendStrum)
        Me.TabPage29.Controls.Add(Me.btnChangeCfg)
        Me.TabPage29.ForeColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.TabPage29, "TabPage29")
        Me.TabPage29.Name = "TabPage29"
        Me.TabPage29.UseVisualStyleBackColor = True
        '
        'Label168
        '
        resources.ApplyResources(Me.Label168, "Label168")
        Me.Label168.ForeColor = System.Drawing.Color.White
        Me.Label168.Name = "Label168"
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
        'btnSendMultipleStrum
        '
        Me.btnSendMultipleStrum.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.btnSendMultipleStrum, "btnSendMultipleStrum")
        Me.btnSendMultipleStrum.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSendMultipleStrum.Image = My.Resources.Resources.invia_a_z_multipli_trasp
        Me.btnSendMultipleStrum.Name = "btnSendMultipleStrum"
        Me.btnSendMultipleStrum.UseVisualStyleBackColor = False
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
        'TabPage33
        '
        Me.TabPage33.BackColor = System.Drawing.Color.Transparent
        Me.TabPage33.BackgroundImage = My.Resources.Resources.Sfondo_Easy_New2
        Me.TabPage33.Controls.Add(Me.DratefenGroupBox6)
        Me.TabPage33.Controls.Add(Me.PictureBoxInputUnderflow)
        Me.TabPage33.Controls.Add(Me.Label60)
        Me.TabPage33.Controls.Add(Me.Label4)
        Me.TabPage33.Controls.Add(Me.TextBoxOutput)
        Me.TabPage33.Controls.Add(Me.Label3)
        Me.TabPage33.Controls.Add(Me.TextBoxVallin)
        Me.TabPage33.Controls.Add(Me.Label2)
        Me.TabPage33.Controls.Add(Me.TextBoxValut)
        Me.TabPage33.Controls.Add(Me.Label166)
        Me.TabPage33.Controls.Add(Me.DratefenGroupBox2)
        Me.TabPage33.Controls.Add(Me.PictureBoxInputOverflow)
        Me.TabPage33.Controls.Add(Me.pBarReading)
        Me.TabPage33.Controls.Add(Me.Label87)
        Me.TabPage33.Controls.Add(Me.Label113)
        Me.TabPage33.Controls.Add(Me.Label81)
        Me.TabPage33.Controls.Add(Me.PictureBoxBurnoutSensore)
        Me.TabPage33.ForeColor = System.Drawing.Color.Black
        resources.ApplyResources(Me.TabPage33, "TabPage33")
        Me.TabPage33.Name = "TabPage33"
        Me.TabPage33.UseVisualStyleBackColor = True
        '
        'DratefenGroupBox6
        '
        Me.DratefenGroupBox6.Controls.Add(Me.Label68)
        Me.DratefenGroupBox6.Controls.Add(Me.ButtonInviaModeTest)
        Me.DratefenGroupBox6.Controls.Add(Me.ComboBoxPIDModeTest)
        Me.DratefenGroupBox6.Controls.Add(Me.Label67)
        Me.DratefenGroupBox6.Controls.Add(Me.Label65)
        Me.DratefenGroupBox6.Controls.Add(Me.NumericUpDownManualOutputTest)
        Me.DratefenGroupBox6.Controls.Add(Me.Label66)
        Me.DratefenGroupBox6.ForeColor = System.Drawing.Color.White
        resources.ApplyResources(Me.DratefenGroupBox6, "DratefenGroupBox6")
        Me.DratefenGroupBox6.Name = "DratefenGroupBox6"
        Me.DratefenGroupBox6.TabStop = False
        '
        'Label68
        '
        resources.ApplyResources(Me.Label68, "Label68")
        Me.Label68.ForeColor = System.Drawing.Color.White
        Me.Label68.Name = "Label68"
        '
        'ButtonInviaModeTest
        '
        Me.ButtonInviaModeTest.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.ButtonInviaModeTest, "ButtonInviaModeTest")
        Me.ButtonInviaModeTest.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonInviaModeTest.Image = My.Resources.Resources.invia_a_Z_trasp
        Me.ButtonInviaModeTest.Name = "ButtonInviaModeTest"
        Me.ButtonInviaModeTest.UseVisualStyleBackColor = False
        '
        'ComboBoxPIDModeTest
        '
        Me.ComboBoxPIDModeTest.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxPIDModeTest.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxPIDModeTest, "ComboBoxPIDModeTest")
        Me.ComboBoxPIDModeTest.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxPIDModeTest.FormattingEnabled = True
        Me.ComboBoxPIDModeTest.Items.AddRange(New Object() {resources.GetString("ComboBoxPIDModeTest.Items"), resources.GetString("ComboBoxPIDModeTest.Items1")})
        Me.ComboBoxPIDModeTest.Name = "ComboBoxPIDModeTest"
        '
        'Label67
        '
        resources.ApplyResources(Me.Label67, "Label67")
        Me.Label67.ForeColor = System.Drawing.Color.White
        Me.Label67.Name = "Label67"
        '
        'Label65
        '
        resources.ApplyResources(Me.Label65, "Label65")
        Me.Label65.ForeColor = System.Drawing.Color.White
        Me.Label65.Name = "Label65"
        '
        'NumericUpDownManualOutputTest
        '
        Me.NumericUpDownManualOutputTest.BackColor = System.Drawing.Color.LightSkyBlue
        Me.NumericUpDownManualOutputTest.DecimalPlaces = 2
        resources.ApplyResources(Me.NumericUpDownManualOutputTest, "NumericUpDownManualOutputTest")
        Me.NumericUpDownManualOutputTest.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDownManualOutputTest.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.NumericUpDownManualOutputTest.Name = "NumericUpDownManualOutputTest"
        Me.NumericUpDownManualOutputTest.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Label66
        '
        resources.ApplyResources(Me.Label66, "Label66")
        Me.Label66.ForeColor = System.Drawing.Color.White
        Me.Label66.Name = "Label66"
        '
        'PictureBoxInputUnderflow
        '
        Me.PictureBoxInputUnderflow.BackgroundImage = My.Resources.Resources.led_spento
        resources.ApplyResources(Me.PictureBoxInputUnderflow, "PictureBoxInputUnderflow")
        Me.PictureBoxInputUnderflow.Name = "PictureBoxInputUnderflow"
        Me.PictureBoxInputUnderflow.TabStop = False
        '
        'Label60
        '
        resources.ApplyResources(Me.Label60, "Label60")
        Me.Label60.ForeColor = System.Drawing.Color.White
        Me.Label60.Name = "Label60"
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Name = "Label4"
        '
        'TextBoxOutput
        '
        resources.ApplyResources(Me.TextBoxOutput, "TextBoxOutput")
        Me.TextBoxOutput.Name = "TextBoxOutput"
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Name = "Label3"
        '
        'TextBoxVallin
        '
        resources.ApplyResources(Me.TextBoxVallin, "TextBoxVallin")
        Me.TextBoxVallin.Name = "TextBoxVallin"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Name = "Label2"
        '
        'TextBoxValut
        '
        resources.ApplyResources(Me.TextBoxValut, "TextBoxValut")
        Me.TextBoxValut.Name = "TextBoxValut"
        '
        'Label166
        '
        resources.ApplyResources(Me.Label166, "Label166")
        Me.Label166.ForeColor = System.Drawing.Color.White
        Me.Label166.Name = "Label166"
        '
        'DratefenGroupBox2
        '
        Me.DratefenGroupBox2.Controls.Add(Me.Label61)
        Me.DratefenGroupBox2.Controls.Add(Me.NumericUpDownSetpointTest)
        Me.DratefenGroupBox2.Controls.Add(Me.Label62)
        Me.DratefenGroupBox2.Controls.Add(Me.Label9)
        Me.DratefenGroupBox2.Controls.Add(Me.Label15)
        Me.DratefenGroupBox2.Controls.Add(Me.Label16)
        Me.DratefenGroupBox2.Controls.Add(Me.NumericUpDownDerivativoTest)
        Me.DratefenGroupBox2.Controls.Add(Me.Label43)
        Me.DratefenGroupBox2.Controls.Add(Me.NumericUpDownIntegraleTest)
        Me.DratefenGroupBox2.Controls.Add(Me.Label47)
        Me.DratefenGroupBox2.Controls.Add(Me.NumericUpDownProporzionaleTest)
        Me.DratefenGroupBox2.Controls.Add(Me.Label57)
        Me.DratefenGroupBox2.Controls.Add(Me.Label11)
        Me.DratefenGroupBox2.Controls.Add(Me.Button1)
        Me.DratefenGroupBox2.ForeColor = System.Drawing.Color.White
        resources.ApplyResources(Me.DratefenGroupBox2, "DratefenGroupBox2")
        Me.DratefenGroupBox2.Name = "DratefenGroupBox2"
        Me.DratefenGroupBox2.TabStop = False
        '
        'Label61
        '
        resources.ApplyResources(Me.Label61, "Label61")
        Me.Label61.ForeColor = System.Drawing.Color.White
        Me.Label61.Name = "Label61"
        '
        'NumericUpDownSetpointTest
        '
        Me.NumericUpDownSetpointTest.BackColor = System.Drawing.Color.LightSkyBlue
        Me.NumericUpDownSetpointTest.DecimalPlaces = 2
        resources.ApplyResources(Me.NumericUpDownSetpointTest, "NumericUpDownSetpointTest")
        Me.NumericUpDownSetpointTest.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDownSetpointTest.Name = "NumericUpDownSetpointTest"
        '
        'Label62
        '
        resources.ApplyResources(Me.Label62, "Label62")
        Me.Label62.ForeColor = System.Drawing.Color.White
        Me.Label62.Name = "Label62"
        '
        'Label9
        '
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Name = "Label9"
        '
        'Label15
        '
        resources.ApplyResources(Me.Label15, "Label15")
        Me.Label15.ForeColor = System.Drawing.Color.White
        Me.Label15.Name = "Label15"
        '
        'Label16
        '
        resources.ApplyResources(Me.Label16, "Label16")
        Me.Label16.ForeColor = System.Drawing.Color.White
        Me.Label16.Name = "Label16"
        '
        'NumericUpDownDerivativoTest
        '
        Me.NumericUpDownDerivativoTest.BackColor = System.Drawing.Color.LightSkyBlue
        Me.NumericUpDownDerivativoTest.DecimalPlaces = 2
        resources.ApplyResources(Me.NumericUpDownDerivativoTest, "NumericUpDownDerivativoTest")
        Me.NumericUpDownDerivativoTest.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDownDerivativoTest.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.NumericUpDownDerivativoTest.Name = "NumericUpDownDerivativoTest"
        '
        'Label43
        '
        resources.ApplyResources(Me.Label43, "Label43")
        Me.Label43.ForeColor = System.Drawing.Color.White
        Me.Label43.Name = "Label43"
        '
        'NumericUpDownIntegraleTest
        '
        Me.NumericUpDownIntegraleTest.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.NumericUpDownIntegraleTest, "NumericUpDownIntegraleTest")
        Me.NumericUpDownIntegraleTest.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDownIntegraleTest.Maximum = New Decimal(New Integer() {6000, 0, 0, 0})
        Me.NumericUpDownIntegraleTest.Name = "NumericUpDownIntegraleTest"
        '
        'Label47
        '
        resources.ApplyResources(Me.Label47, "Label47")
        Me.Label47.ForeColor = System.Drawing.Color.White
        Me.Label47.Name = "Label47"
        '
        'NumericUpDownProporzionaleTest
        '
        Me.NumericUpDownProporzionaleTest.BackColor = System.Drawing.Color.LightSkyBlue
        Me.NumericUpDownProporzionaleTest.DecimalPlaces = 1
        resources.ApplyResources(Me.NumericUpDownProporzionaleTest, "NumericUpDownProporzionaleTest")
        Me.NumericUpDownProporzionaleTest.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDownProporzionaleTest.Maximum = New Decimal(New Integer() {9999, 0, 0, 65536})
        Me.NumericUpDownProporzionaleTest.Name = "NumericUpDownProporzionaleTest"
        '
        'Label57
        '
        resources.ApplyResources(Me.Label57, "Label57")
        Me.Label57.ForeColor = System.Drawing.Color.White
        Me.Label57.Name = "Label57"
        '
        'Label11
        '
        resources.ApplyResources(Me.Label11, "Label11")
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.Name = "Label11"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.Button1, "Button1")
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.ForeColor = System.Drawing.Color.Black
        Me.Button1.Image = My.Resources.Resources.invia_a_Z_trasp
        Me.Button1.Name = "Button1"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'PictureBoxInputOverflow
        '
        Me.PictureBoxInputOverflow.BackgroundImage = My.Resources.Resources.led_spento
        resources.ApplyResources(Me.PictureBoxInputOverflow, "PictureBoxInputOverflow")
        Me.PictureBoxInputOverflow.Name = "PictureBoxInputOverflow"
        Me.PictureBoxInputOverflow.TabStop = False
        '
        'pBarReading
        '
        Me.pBarReading.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.pBarReading, "pBarReading")
        Me.pBarReading.Name = "pBarReading"
        Me.pBarReading.Value = 35
        '
        'Label87
        '
        resources.ApplyResources(Me.Label87, "Label87")
        Me.Label87.ForeColor = System.Drawing.Color.White
        Me.Label87.Name = "Label87"
        '
        'Label113
        '
        resources.ApplyResources(Me.Label113, "Label113")
        Me.Label113.ForeColor = System.Drawing.Color.White
        Me.Label113.Name = "Label113"
        '
        'Label81
        '
        resources.ApplyResources(Me.Label81, "Label81")
        Me.Label81.ForeColor = System.Drawing.Color.White
        Me.Label81.Name = "Label81"
        '
        'PictureBoxBurnoutSensore
        '
        Me.PictureBoxBurnoutSensore.BackgroundImage = My.Resources.Resources.led_spento
        resources.ApplyResources(Me.PictureBoxBurnoutSensore, "PictureBoxBurnoutSensore")
        Me.PictureBoxBurnoutSensore.Name = "PictureBoxBurnoutSensore"
        Me.PictureBoxBurnoutSensore.TabStop = False
        '
        'TabPage1
        '
        Me.TabPage1.BackgroundImage = My.Resources.Resources.Sfondo_Easy_New2
        Me.TabPage1.Controls.Add(Me.Label116)
        Me.TabPage1.Controls.Add(Me.DratefenGroupBox18)
        Me.TabPage1.Controls.Add(Me.cmbModbusCom)
        Me.TabPage1.Controls.Add(Me.Label109)
        resources.ApplyResources(Me.TabPage1, "TabPage1")
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Label116
        '
        resources.ApplyResources(Me.Label116, "Label116")
        Me.Label116.ForeColor = System.Drawing.Color.White
        Me.Label116.Name = "Label116"
        '
        'DratefenGroupBox18
        '
        Me.DratefenGroupBox18.Controls.Add(Me.Label112)
        Me.DratefenGroupBox18.Controls.Add(Me.Label111)
        Me.DratefenGroupBox18.Controls.Add(Me.Label110)
        Me.DratefenGroupBox18.Controls.Add(Me.cmbModbusParity)
        Me.DratefenGroupBox18.Controls.Add(Me.cmbModbusBaud)
        Me.DratefenGroupBox18.Controls.Add(Me.numModbusAddr)
        Me.DratefenGroupBox18.ForeColor = System.Drawing.Color.White
        resources.ApplyResources(Me.DratefenGroupBox18, "DratefenGroupBox18")
        Me.DratefenGroupBox18.Name = "DratefenGroupBox18"
        Me.DratefenGroupBox18.TabStop = False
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
        'cmbModbusCom
        '
        Me.cmbModbusCom.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cmbModbusCom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cmbModbusCom, "cmbModbusCom")
        Me.cmbModbusCom.ForeColor = System.Drawing.Color.Black
        Me.cmbModbusCom.FormattingEnabled = True
        Me.cmbModbusCom.Name = "cmbModbusCom"
        '
        'Label109
        '
        resources.ApplyResources(Me.Label109, "Label109")
        Me.Label109.ForeColor = System.Drawing.Color.White
        Me.Label109.Name = "Label109"
        '
        'TabPage7
        '
        Me.TabPage7.BackgroundImage = My.Resources.Resources.Sfondo_Easy_New2
        Me.TabPage7.Controls.Add(Me.DratefenGroupBoxProtocol)
        Me.TabPage7.Controls.Add(Me.Label133)
        resources.ApplyResources(Me.TabPage7, "TabPage7")
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'DratefenGroupBoxProtocol
        '
        Me.DratefenGroupBoxProtocol.Controls.Add(Me.ComboBoxDelayModbus)
        Me.DratefenGroupBoxProtocol.Controls.Add(Me.Label119)
        Me.DratefenGroupBoxProtocol.Controls.Add(Me.Label89)
        Me.DratefenGroupBoxProtocol.Controls.Add(Me.ComboBoxNewParity)
        Me.DratefenGroupBoxProtocol.Controls.Add(Me.NumericUpDownModbusNewAddr)
        Me.DratefenGroupBoxProtocol.Controls.Add(Me.Label139)
        Me.DratefenGroupBoxProtocol.Controls.Add(Me.Label138)
        Me.DratefenGroupBoxProtocol.Controls.Add(Me.ComboBoxNewBaud)
        Me.DratefenGroupBoxProtocol.ForeColor = System.Drawing.Color.White
        resources.ApplyResources(Me.DratefenGroupBoxProtocol, "DratefenGroupBoxProtocol")
        Me.DratefenGroupBoxProtocol.Name = "DratefenGroupBoxProtocol"
        Me.DratefenGroupBoxProtocol.TabStop = False
        '
        'ComboBoxDelayModbus
        '
        Me.ComboBoxDelayModbus.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxDelayModbus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxDelayModbus, "ComboBoxDelayModbus")
        Me.ComboBoxDelayModbus.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxDelayModbus.FormattingEnabled = True
        Me.ComboBoxDelayModbus.Items.AddRange(New Object() {resources.GetString("ComboBoxDelayModbus.Items"), resources.GetString("ComboBoxDelayModbus.Items1")})
        Me.ComboBoxDelayModbus.Name = "ComboBoxDelayModbus"
        '
        'Label119
        '
        resources.ApplyResources(Me.Label119, "Label119")
        Me.Label119.ForeColor = System.Drawing.Color.White
        Me.Label119.Name = "Label119"
        '
        'Label89
        '
        resources.ApplyResources(Me.Label89, "Label89")
        Me.Label89.ForeColor = System.Drawing.Color.White
        Me.Label89.Name = "Label89"
        '
        'ComboBoxNewParity
        '
        Me.ComboBoxNewParity.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxNewParity.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxNewParity, "ComboBoxNewParity")
        Me.ComboBoxNewParity.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxNewParity.FormattingEnabled = True
        Me.ComboBoxNewParity.Items.AddRange(New Object() {resources.GetString("ComboBoxNewParity.Items"), resources.GetString("ComboBoxNewParity.Items1"), resources.GetString("ComboBoxNewParity.Items2")})
        Me.ComboBoxNewParity.Name = "ComboBoxNewParity"
        '
        'NumericUpDownModbusNewAddr
        '
        Me.NumericUpDownModbusNewAddr.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.NumericUpDownModbusNewAddr, "NumericUpDownModbusNewAddr")
        Me.NumericUpDownModbusNewAddr.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDownModbusNewAddr.Maximum = New Decimal(New Integer() {252, 0, 0, 0})
        Me.NumericUpDownModbusNewAddr.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownModbusNewAddr.Name = "NumericUpDownModbusNewAddr"
        Me.NumericUpDownModbusNewAddr.Value = New Decimal(New Integer() {1, 0, 0, 0})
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
        'ComboBoxNewBaud
        '
        Me.ComboBoxNewBaud.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxNewBaud.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBoxNewBaud, "ComboBoxNewBaud")
        Me.ComboBoxNewBaud.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxNewBaud.FormattingEnabled = True
        Me.ComboBoxNewBaud.Items.AddRange(New Object() {resources.GetString("ComboBoxNewBaud.Items"), resources.GetString("ComboBoxNewBaud.Items1"), resources.GetString("ComboBoxNewBaud.Items2"), resources.GetString("ComboBoxNewBaud.Items3"), resources.GetString("ComboBoxNewBaud.Items4"), resources.GetString("ComboBoxNewBaud.Items5"), resources.GetString("ComboBoxNewBaud.Items6"), resources.GetString("ComboBoxNewBaud.Items7")})
        Me.ComboBoxNewBaud.Name = "ComboBoxNewBaud"
        '
        'Label133
        '
        resources.ApplyResources(Me.Label133, "Label133")
        Me.Label133.ForeColor = System.Drawing.Color.White
        Me.Label133.Name = "Label133"
        '
        'TabPage5
        '
        Me.TabPage5.BackgroundImage = My.Resources.Resources.Sfondo_Easy_New2
        resources.ApplyResources(Me.TabPage5, "TabPage5")
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'TabPage6
        '
        Me.TabPage6.BackgroundImage = My.Resources.Resources.Sfondo_Easy_New2
        resources.ApplyResources(Me.TabPage6, "TabPage6")
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'TabPage8
        '
        Me.TabPage8.BackgroundImage = My.Resources.Resources.Sfondo_Easy_New2
        resources.ApplyResources(Me.TabPage8, "TabPage8")
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'TabPage9
        '
        Me.TabPage9.BackgroundImage = My.Resources.Resources.Sfondo_Easy_New2
        resources.ApplyResources(Me.TabPage9, "TabPage9")
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.UseVisualStyleBackColor = True
        '
        'TabPage10
        '
        Me.TabPage10.BackgroundImage = My.Resources.Resources.Sfondo_Easy_New2
        Me.TabPage10.Controls.Add(Me.DratefenGroupBox5)
        Me.TabPage10.Controls.Add(Me.DratefenGroupBox4)
        Me.TabPage10.Controls.Add(Me.Label170)
        Me.TabPage10.Controls.Add(Me.Label173)
        Me.TabPage10.Controls.Add(Me.Label175)
        Me.TabPage10.Controls.Add(Me.Label176)
        Me.TabPage10.Controls.Add(Me.Label177)
        Me.TabPage10.Controls.Add(Me.Label178)
        Me.TabPage10.Controls.Add(Me.Label179)
        Me.TabPage10.Controls.Add(Me.Label180)
        Me.TabPage10.Controls.Add(Me.Label181)
        Me.TabPage10.Controls.Add(Me.btn_sendClone)
        Me.TabPage10.Controls.Add(Me.Label169)
        Me.TabPage10.Controls.Add(Me.pBarMult)
        Me.TabPage10.Controls.Add(Me.numAddrSendMult)
        resources.ApplyResources(Me.TabPage10, "TabPage10")
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.UseVisualStyleBackColor = True
        '
        'DratefenGroupBox5
        '
        Me.DratefenGroupBox5.Controls.Add(Me.PictureBox4)
        Me.DratefenGroupBox5.Controls.Add(Me.PictureBox9)
        Me.DratefenGroupBox5.Controls.Add(Me.Label69)
        Me.DratefenGroupBox5.Controls.Add(Me.Label70)
        Me.DratefenGroupBox5.ForeColor = System.Drawing.Color.White
        resources.ApplyResources(Me.DratefenGroupBox5, "DratefenGroupBox5")
        Me.DratefenGroupBox5.Name = "DratefenGroupBox5"
        Me.DratefenGroupBox5.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.BackgroundImage = My.Resources.Resources.dip_generic_off
        resources.ApplyResources(Me.PictureBox4, "PictureBox4")
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.TabStop = False
        '
        'PictureBox9
        '
        Me.PictureBox9.BackgroundImage = My.Resources.Resources.dip_generic_on
        resources.ApplyResources(Me.PictureBox9, "PictureBox9")
        Me.PictureBox9.Image = My.Resources.Resources.dip_generic_off
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.TabStop = False
        '
        'Label69
        '
        resources.ApplyResources(Me.Label69, "Label69")
        Me.Label69.BackColor = System.Drawing.Color.Transparent
        Me.Label69.ForeColor = System.Drawing.Color.White
        Me.Label69.Name = "Label69"
        '
        'Label70
        '
        resources.ApplyResources(Me.Label70, "Label70")
        Me.Label70.BackColor = System.Drawing.Color.Transparent
        Me.Label70.ForeColor = System.Drawing.Color.White
        Me.Label70.Name = "Label70"
        '
        'DratefenGroupBox4
        '
        Me.DratefenGroupBox4.Controls.Add(Me.PictureBoxInputClona)
        Me.DratefenGroupBox4.Controls.Add(Me.PictureBoxBaudClona)
        Me.DratefenGroupBox4.Controls.Add(Me.Label58)
        Me.DratefenGroupBox4.Controls.Add(Me.Label59)
        Me.DratefenGroupBox4.ForeColor = System.Drawing.Color.White
        resources.ApplyResources(Me.DratefenGroupBox4, "DratefenGroupBox4")
        Me.DratefenGroupBox4.Name = "DratefenGroupBox4"
        Me.DratefenGroupBox4.TabStop = False
        '
        'PictureBoxInputClona
        '
        Me.PictureBoxInputClona.BackgroundImage = My.Resources.Resources.dip_generic_off
        resources.ApplyResources(Me.PictureBoxInputClona, "PictureBoxInputClona")
        Me.PictureBoxInputClona.Name = "PictureBoxInputClona"
        Me.PictureBoxInputClona.TabStop = False
        '
        'PictureBoxBaudClona
        '
        Me.PictureBoxBaudClona.BackgroundImage = My.Resources.Resources.dip_generic_on
        resources.ApplyResources(Me.PictureBoxBaudClona, "PictureBoxBaudClona")
        Me.PictureBoxBaudClona.Name = "PictureBoxBaudClona"
        Me.PictureBoxBaudClona.TabStop = False
        '
        'Label58
        '
        resources.ApplyResources(Me.Label58, "Label58")
        Me.Label58.BackColor = System.Drawing.Color.Transparent
        Me.Label58.ForeColor = System.Drawing.Color.White
        Me.Label58.Name = "Label58"
        '
        'Label59
        '
        resources.ApplyResources(Me.Label59, "Label59")
        Me.Label59.BackColor = System.Drawing.Color.Transparent
        Me.Label59.ForeColor = System.Drawing.Color.White
        Me.Label59.Name = "Label59"
        '
        'Label170
        '
        resources.ApplyResources(Me.Label170, "Label170")
        Me.Label170.ForeColor = System.Drawing.Color.White
        Me.Label170.Name = "Label170"
        '
        'Label173
        '
        resources.ApplyResources(Me.Label173, "Label173")
        Me.Label173.ForeColor = System.Drawing.Color.White
        Me.Label173.Name = "Label173"
        '
        'Label175
        '
        resources.ApplyResources(Me.Label175, "Label175")
        Me.Label175.ForeColor = System.Drawing.Color.White
        Me.Label175.Name = "Label175"
        '
        'Label176
        '
        resources.ApplyResources(Me.Label176, "Label176")
        Me.Label176.ForeColor = System.Drawing.Color.White
        Me.Label176.Name = "Label176"
        '
        'Label177
        '
        resources.ApplyResources(Me.Label177, "Label177")
        Me.Label177.ForeColor = System.Drawing.Color.White
        Me.Label177.Name = "Label177"
        '
        'Label178
        '
        resources.ApplyResources(Me.Label178, "Label178")
        Me.Label178.ForeColor = System.Drawing.Color.White
        Me.Label178.Name = "Label178"
        '
        'Label179
        '
        resources.ApplyResources(Me.Label179, "Label179")
        Me.Label179.ForeColor = System.Drawing.Color.White
        Me.Label179.Name = "Label179"
        '
        'Label180
        '
        resources.ApplyResources(Me.Label180, "Label180")
        Me.Label180.ForeColor = System.Drawing.Color.White
        Me.Label180.Name = "Label180"
        '
        'Label181
        '
        resources.ApplyResources(Me.Label181, "Label181")
        Me.Label181.ForeColor = System.Drawing.Color.White
        Me.Label181.Name = "Label181"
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
        'Label169
        '
        resources.ApplyResources(Me.Label169, "Label169")
        Me.Label169.ForeColor = System.Drawing.Color.White
        Me.Label169.Name = "Label169"
        '
        'pBarMult
        '
        Me.pBarMult.BackColor = System.Drawing.Color.LightSkyBlue
        resources.ApplyResources(Me.pBarMult, "pBarMult")
        Me.pBarMult.Name = "pBarMult"
        Me.pBarMult.Value = 35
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
        'TabPage11
        '
        Me.TabPage11.BackgroundImage = My.Resources.Resources.Sfondo_Easy_New2
        resources.ApplyResources(Me.TabPage11, "TabPage11")
        Me.TabPage11.Name = "TabPage11"
        Me.TabPage11.UseVisualStyleBackColor = True
        '
        'TabPage12
        '
        Me.TabPage12.BackgroundImage = My.Resources.Resources.Sfondo_Easy_New2
        resources.ApplyResources(Me.TabPage12, "TabPage12")
        Me.TabPage12.Name = "TabPage12"
        Me.TabPage12.UseVisualStyleBackColor = True
        '
        'TabPage24
        '
        Me.TabPage24.BackgroundImage = My.Resources.Resources.Sfondo_Easy_New2
        resources.ApplyResources(Me.TabPage24, "TabPage24")
        Me.TabPage24.Name = "TabPage24"
        Me.TabPage24.UseVisualStyleBackColor = True
        '
        'TabPage25
        '
        Me.TabPage25.BackgroundImage = My.Resources.Resources.Sfondo_Easy_New2
        resources.ApplyResources(Me.TabPage25, "TabPage25")
        Me.TabPage25.Name = "TabPage25"
        Me.TabPage25.UseVisualStyleBackColor = True
        '
        'TabPage32
        '
        Me.TabPage32.BackgroundImage = My.Resources.Resources.Sfondo_Easy_New2
        resources.ApplyResources(Me.TabPage32, "TabPage32")
        Me.TabPage32.Name = "TabPage32"
        Me.TabPage32.UseVisualStyleBackColor = True
        '
        'TabPage34
        '
        Me.TabPage34.BackgroundImage = My.Resources.Resources.Sfondo_Easy_New2
        resources.ApplyResources(Me.TabPage34, "TabPage34")
        Me.TabPage34.Name = "TabPage34"
        Me.TabPage34.UseVisualStyleBackColor = True
        '
        'TabPage36
        '
        Me.TabPage36.BackgroundImage = My.Resources.Resources.Sfondo_Easy_New2
        resources.ApplyResources(Me.TabPage36, "TabPage36")
        Me.TabPage36.Name = "TabPage36"
        Me.TabPage36.UseVisualStyleBackColor = True
        '
        'TabPage37
        '
        Me.TabPage37.BackgroundImage = My.Resources.Resources.Sfondo_Easy_New2
        resources.ApplyResources(Me.TabPage37, "TabPage37")
        Me.TabPage37.Name = "TabPage37"
        Me.TabPage37.UseVisualStyleBackColor = True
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
        CType(Me.NumericUpDown16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown19, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage35.ResumeLayout(False)
        Me.TabPage35.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage30.ResumeLayout(False)
        Me.TabPage30.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage31.ResumeLayout(False)
        Me.TabPage31.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.DratefenGroupBoxRTD.ResumeLayout(False)
        Me.DratefenGroupBoxRTD.PerformLayout()
        Me.DratefenGroupBoxSensoreTemperatura.ResumeLayout(False)
        Me.DratefenGroupBoxSensoreTemperatura.PerformLayout()
        Me.DratefenGroupBoxScale.ResumeLayout(False)
        Me.DratefenGroupBoxScale.PerformLayout()
        CType(Me.NumericUpDownISCALA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownFSCALA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownISCAM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownFSCAM, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DratefenGroupBox11.ResumeLayout(False)
        Me.DratefenGroupBox11.PerformLayout()
        Me.DratefenGroupBoxRadice.ResumeLayout(False)
        Me.DratefenGroupBoxRadice.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.DratefenGroupBox12.ResumeLayout(False)
        Me.DratefenGroupBox12.PerformLayout()
        CType(Me.NumericUpDownOutput, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownManReset, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownDerTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownIntTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownGain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownSetpoint, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DratefenGroupBox25.ResumeLayout(False)
        Me.DratefenGroupBox25.PerformLayout()
        CType(Me.NumericUpDownOUTHLIM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownOUTLLIM, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.DratefenGroupBox3.ResumeLayout(False)
        Me.DratefenGroupBox3.PerformLayout()
        CType(Me.NumericUpDownTimeout, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage26.ResumeLayout(False)
        Me.TabPage26.PerformLayout()
        Me.DratefenGroupBox1.ResumeLayout(False)
        Me.DratefenGroupBox1.PerformLayout()
        CType(Me.picSwitchInput, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSwitchBaud, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage27.ResumeLayout(False)
        Me.TabPage27.PerformLayout()
        Me.TabPage28.ResumeLayout(False)
        Me.TabPage28.PerformLayout()
        Me.TabPage29.ResumeLayout(False)
        Me.TabPage29.PerformLayout()
        Me.TabPage33.ResumeLayout(False)
        Me.TabPage33.PerformLayout()
        Me.DratefenGroupBox6.ResumeLayout(False)
        Me.DratefenGroupBox6.PerformLayout()
        CType(Me.NumericUpDownManualOutputTest, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxInputUnderflow, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DratefenGroupBox2.ResumeLayout(False)
        Me.DratefenGroupBox2.PerformLayout()
        CType(Me.NumericUpDownSetpointTest, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownDerivativoTest, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownIntegraleTest, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownProporzionaleTest, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxInputOverflow, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxBurnoutSensore, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.DratefenGroupBox18.ResumeLayout(False)
        Me.DratefenGroupBox18.PerformLayout()
        CType(Me.numModbusAddr, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        Me.DratefenGroupBoxProtocol.ResumeLayout(False)
        Me.DratefenGroupBoxProtocol.PerformLayout()
        CType(Me.NumericUpDownModbusNewAddr, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage10.ResumeLayout(False)
        Me.TabPage10.PerformLayout()
        Me.DratefenGroupBox5.ResumeLayout(False)
        Me.DratefenGroupBox5.PerformLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DratefenGroupBox4.ResumeLayout(False)
        Me.DratefenGroupBox4.PerformLayout()
        CType(Me.PictureBoxInputClona, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxBaudClona, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numAddrSendMult, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents btnChangeCfg As System.Windows.Forms.Button
    Friend WithEvents btnLoadFile As System.Windows.Forms.Button
    Friend WithEvents btnLoadStrum As System.Windows.Forms.Button
    Friend WithEvents btnModCfg As System.Windows.Forms.Button
    Friend WithEvents btnNuovaCfg As System.Windows.Forms.Button
    Friend WithEvents btnSaveCfgFile As System.Windows.Forms.Button
    Friend WithEvents btnSendStrum As System.Windows.Forms.Button
    Friend WithEvents btnTestCfg As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ButtonInviaModeTest As System.Windows.Forms.Button
    Friend WithEvents ButtonTornaMenuCfg As System.Windows.Forms.Button
    Friend WithEvents ComboBoxBurnout As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxDelayModbus As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxNewBaud As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxPIDMode As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxRadice As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxTipoRegolazione As System.Windows.Forms.ComboBox
    Friend WithEvents ControllaAggiornamentoToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DratefenGroupBox11 As EasyZPID.DratefenGroupBox
    Friend WithEvents DratefenGroupBox12 As EasyZPID.DratefenGroupBox
    Friend WithEvents DratefenGroupBox2 As EasyZPID.DratefenGroupBox
    Friend WithEvents DratefenGroupBox4 As EasyZPID.DratefenGroupBox
    Friend WithEvents DratefenGroupBox5 As EasyZPID.DratefenGroupBox
    Friend WithEvents DratefenGroupBox6 As EasyZPID.DratefenGroupBox
    Friend WithEvents DratefenGroupBoxProtocol As EasyZPID.DratefenGroupBox
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InformazioniToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents Label105 As System.Windows.Forms.Label
    Friend WithEvents Label106 As System.Windows.Forms.Label
    Friend WithEvents Label107 As System.Windows.Forms.Label
    Friend WithEvents Label109 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label110 As System.Windows.Forms.Label
    Friend WithEvents Label111 As System.Windows.Forms.Label
    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents Label113 As System.Windows.Forms.Label
    Friend WithEvents Label114 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label121 As System.Windows.Forms.Label
    Friend WithEvents Label122 As System.Windows.Forms.Label
    Friend WithEvents Label125 As System.Windows.Forms.Label
    Friend WithEvents Label126 As System.Windows.Forms.Label
    Friend WithEvents Label127 As System.Windows.Forms.Label
    Friend WithEvents Label128 As System.Windows.Forms.Label
    Friend WithEvents Label129 As System.Windows.Forms.Label
    Friend WithEvents Label130 As System.Windows.Forms.Label
    Friend WithEvents Label133 As System.Windows.Forms.Label
    Friend WithEvents Label136 As System.Windows.Forms.Label
    Friend WithEvents Label138 As System.Windows.Forms.Label
    Friend WithEvents Label139 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label147 As System.Windows.Forms.Label
    Friend WithEvents Label149 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label150 As System.Windows.Forms.Label
    Friend WithEvents Label151 As System.Windows.Forms.Label
    Friend WithEvents Label153 As System.Windows.Forms.Label
    Friend WithEvents Label154 As System.Windows.Forms.Label
    Friend WithEvents Label155 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label166 As System.Windows.Forms.Label
    Friend WithEvents Label168 As System.Windows.Forms.Label
    Friend WithEvents Label170 As System.Windows.Forms.Label
    Friend WithEvents Label173 As System.Windows.Forms.Label
    Friend WithEvents Label175 As System.Windows.Forms.Label
    Friend WithEvents Label176 As System.Windows.Forms.Label
    Friend WithEvents Label177 As System.Windows.Forms.Label
    Friend WithEvents Label178 As System.Windows.Forms.Label
    Friend WithEvents Label179 As System.Windows.Forms.Label
    Friend WithEvents Label180 As System.Windows.Forms.Label
    Friend WithEvents Label181 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents LinguaToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NumericUpDown16 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown17 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown18 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown19 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownDerTime As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownFSCALA As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownFSCAM As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownGain As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownIntTime As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownISCALA As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownManReset As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownOUTHLIM As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownOUTLLIM As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownOutput As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownSetpoint As System.Windows.Forms.NumericUpDown
    Friend WithEvents pBar2 As System.Windows.Forms.ProgressBar
    Friend WithEvents pBar3 As System.Windows.Forms.ProgressBar
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxBaudClona As System.Windows.Forms.PictureBox
    Friend WithEvents TabPage1 As EasyZPID.DratefenTabPage
    Friend WithEvents TabPage2 As EasyZPID.DratefenTabPage
    Friend WithEvents TabPage26 As EasyZPID.DratefenTabPage
    Friend WithEvents TabPage27 As EasyZPID.DratefenTabPage
    Friend WithEvents TabPage28 As EasyZPID.DratefenTabPage
    Friend WithEvents TabPage29 As EasyZPID.DratefenTabPage
    Friend WithEvents TabPage3 As EasyZPID.DratefenTabPage
    Friend WithEvents TabPage31 As EasyZPID.DratefenTabPage
    Friend WithEvents TabPage33 As EasyZPID.DratefenTabPage
    Friend WithEvents TabPage4 As EasyZPID.DratefenTabPage
    Friend WithEvents TabPage5 As EasyZPID.DratefenTabPage
    Friend WithEvents TabPage6 As EasyZPID.DratefenTabPage
    Friend WithEvents TabPage7 As EasyZPID.DratefenTabPage
    Friend WithEvents TabPage8 As EasyZPID.DratefenTabPage
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FileToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NumericUpDownModbusNewAddr As System.Windows.Forms.NumericUpDown
    Friend WithEvents cmbModbusCom As System.Windows.Forms.ComboBox
    Friend WithEvents cmbModbusParity As System.Windows.Forms.ComboBox
    Friend WithEvents cmbModbusBaud As System.Windows.Forms.ComboBox
    Friend WithEvents numModbusAddr As System.Windows.Forms.NumericUpDown
    Friend WithEvents PictureBoxBurnoutSensore As PictureBox
    Friend WithEvents ComboBoxCNFIN As ComboBox
    Friend WithEvents TabPage10 As DratefenTabPage
    Friend WithEvents DratefenGroupBoxScale As DratefenGroupBox
    Friend WithEvents TextBoxUnitaMisuraFineScala As TextBox
    Friend WithEvents TextBoxUnitaMisuraInizioScala As TextBox
    Friend WithEvents DratefenGroupBoxRTD As DratefenGroupBox
    Friend WithEvents ComboBoxCollegamentoRTD As ComboBox
    Friend WithEvents DratefenGroupBoxSensoreTemperatura As DratefenGroupBox
    Friend WithEvents NumericUpDownDerivativoTest As NumericUpDown
    Friend WithEvents NumericUpDownIntegraleTest As NumericUpDown
    Friend WithEvents NumericUpDownProporzionaleTest As NumericUpDown
    Friend WithEvents PictureBoxInputClona As PictureBox
    Friend WithEvents PictureBoxInputUnderflow As PictureBox
    Friend WithEvents TextBoxOutput As TextBox
    Friend WithEvents TextBoxVallin As TextBox
    Friend WithEvents TextBoxValut As TextBox
    Friend WithEvents NumericUpDownSetpointTest As NumericUpDown
    Friend WithEvents ComboBoxPIDModeTest As ComboBox
    Friend WithEvents NumericUpDownManualOutputTest As NumericUpDown
    Friend WithEvents DratefenGroupBoxRadice As DratefenGroupBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents NumericUpDown5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents ComboBox13 As System.Windows.Forms.ComboBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents ComboBox14 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox15 As System.Windows.Forms.ComboBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents ComboBox16 As System.Windows.Forms.ComboBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents RichTextBox38 As System.Windows.Forms.RichTextBox
    Friend WithEvents NumericUpDown6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents RichTextBox39 As System.Windows.Forms.RichTextBox
    Friend WithEvents NumericUpDown8 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown9 As System.Windows.Forms.NumericUpDown
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents RichTextBox40 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox41 As System.Windows.Forms.RichTextBox
    Friend WithEvents NumericUpDown10 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents RichTextBox42 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox43 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox44 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox45 As System.Windows.Forms.RichTextBox
    Friend WithEvents ComboBox17 As System.Windows.Forms.ComboBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents RichTextBox46 As System.Windows.Forms.RichTextBox
    Friend WithEvents ComboBox18 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox19 As System.Windows.Forms.ComboBox
    Friend WithEvents RichTextBox47 As System.Windows.Forms.RichTextBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents RichTextBox48 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox49 As System.Windows.Forms.RichTextBox
    Friend WithEvents ComboBox20 As System.Windows.Forms.ComboBox
    Friend WithEvents RichTextBox50 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox51 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox52 As System.Windows.Forms.RichTextBox
    Friend WithEvents ComboBox21 As System.Windows.Forms.ComboBox
    Friend WithEvents RichTextBox53 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox54 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox55 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox56 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox57 As System.Windows.Forms.RichTextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox22 As System.Windows.Forms.ComboBox
    Friend WithEvents RichTextBox58 As System.Windows.Forms.RichTextBox
    Friend WithEvents ComboBox23 As System.Windows.Forms.ComboBox
    Friend WithEvents RichTextBox59 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox60 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox61 As System.Windows.Forms.RichTextBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox24 As System.Windows.Forms.ComboBox
    Friend WithEvents RichTextBox62 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox63 As System.Windows.Forms.RichTextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents RichTextBox64 As System.Windows.Forms.RichTextBox
    Friend WithEvents NumericUpDown11 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ComboBox25 As System.Windows.Forms.ComboBox
    Friend WithEvents RichTextBox65 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox66 As System.Windows.Forms.RichTextBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents RichTextBox67 As System.Windows.Forms.RichTextBox
    Friend WithEvents NumericUpDown12 As System.Windows.Forms.NumericUpDown
    Friend WithEvents RichTextBox68 As System.Windows.Forms.RichTextBox
    Friend WithEvents ComboBox26 As System.Windows.Forms.ComboBox
    Friend WithEvents RichTextBox69 As System.Windows.Forms.RichTextBox
    Friend WithEvents NumericUpDown13 As System.Windows.Forms.NumericUpDown
    Friend WithEvents RichTextBox70 As System.Windows.Forms.RichTextBox
    Friend WithEvents NumericUpDown14 As System.Windows.Forms.NumericUpDown
    Friend WithEvents RichTextBox71 As System.Windows.Forms.RichTextBox
    Friend WithEvents ComboBox27 As System.Windows.Forms.ComboBox
    Friend WithEvents RichTextBox72 As System.Windows.Forms.RichTextBox
    Friend WithEvents ComboBox28 As System.Windows.Forms.ComboBox
    Friend WithEvents RichTextBox73 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox74 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox25 As System.Windows.Forms.RichTextBox
    Friend WithEvents btnIndietro As System.Windows.Forms.Button
    Friend WithEvents btnAvanti As System.Windows.Forms.Button
    Friend WithEvents Timer3 As System.Windows.Forms.Timer
    Friend WithEvents Timer4 As System.Windows.Forms.Timer
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EsciToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InformazioniToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents btnHelp As System.Windows.Forms.Button
    Friend WithEvents txtStato As System.Windows.Forms.TextBox
    Friend WithEvents LinguaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ButtonHome As System.Windows.Forms.Button
    Friend WithEvents ControllaAggiornamentoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TabPage13 As DratefenTabPage
    Friend WithEvents TabPage14 As DratefenTabPage
    Friend WithEvents TabPage15 As DratefenTabPage
    Friend WithEvents GroupBox17 As DratefenGroupBox
    Friend WithEvents GroupBox18 As DratefenGroupBox
    Friend WithEvents TabPage16 As DratefenTabPage
    Friend WithEvents GroupBox19 As DratefenGroupBox
    Friend WithEvents TabPage17 As DratefenTabPage
    Friend WithEvents TrackBar1 As DratefenTrackBar
    Friend WithEvents TabPage18 As DratefenTabPage
    Friend WithEvents GroupBox20 As DratefenGroupBox
    Friend WithEvents GroupBox21 As DratefenGroupBox
    Friend WithEvents TabPage19 As DratefenTabPage
    Friend WithEvents GroupBox22 As DratefenGroupBox
    Friend WithEvents TabPage20 As DratefenTabPage
    Friend WithEvents GroupBox23 As DratefenGroupBox
    Friend WithEvents GroupBox24 As DratefenGroupBox
    Friend WithEvents TrackBar2 As DratefenTrackBar
    Friend WithEvents TabPage21 As DratefenTabPage
    Friend WithEvents GroupBox25 As DratefenGroupBox
    Friend WithEvents GroupBox26 As DratefenGroupBox
    Friend WithEvents TabPage22 As DratefenTabPage
    Friend WithEvents GroupBox27 As DratefenGroupBox
    Friend WithEvents GroupBox28 As DratefenGroupBox
    Friend WithEvents TabPage23 As DratefenTabPage
    Friend WithEvents GroupBox29 As DratefenGroupBox
    Friend WithEvents GroupBox30 As DratefenGroupBox
    Friend WithEvents GroupBox31 As DratefenGroupBox
    Friend WithEvents GroupBox32 As DratefenGroupBox
    Friend WithEvents GroupBox33 As DratefenGroupBox
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents btnStopRicAut As System.Windows.Forms.Button
    Friend WithEvents pBarRicercaAut As System.Windows.Forms.ProgressBar
    Friend WithEvents TabPage30 As EasyZPID.DratefenTabPage
    Friend WithEvents Label137 As System.Windows.Forms.Label
    Friend WithEvents Label104 As System.Windows.Forms.Label
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents btnOffline As System.Windows.Forms.Button
    Friend WithEvents btnRicercaAut As System.Windows.Forms.Button
    Friend WithEvents TabPage35 As EasyZPID.DratefenTabPage
    Friend WithEvents Label124 As System.Windows.Forms.Label
    Friend WithEvents Label_versione As System.Windows.Forms.Label
    Friend WithEvents Label123 As System.Windows.Forms.Label
    Friend WithEvents TabControl1 As EasyZPID.DratefenTabControl
    Friend WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents DratefenGroupBox18 As EasyZPID.DratefenGroupBox
    Friend WithEvents Label115 As System.Windows.Forms.Label
    Friend WithEvents btnRicercaMan As System.Windows.Forms.Button
    Friend WithEvents Label116 As System.Windows.Forms.Label
    Friend WithEvents TabPage9 As EasyZPID.DratefenTabPage
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxNewParity As System.Windows.Forms.ComboBox
    Friend WithEvents Label119 As System.Windows.Forms.Label
    Friend WithEvents Label152 As System.Windows.Forms.Label
    Friend WithEvents btnSendMultipleStrum As System.Windows.Forms.Button
    Friend WithEvents Label169 As System.Windows.Forms.Label
    Friend WithEvents pBarMult As System.Windows.Forms.ProgressBar
    Friend WithEvents numAddrSendMult As System.Windows.Forms.NumericUpDown
    Friend WithEvents btn_sendClone As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Btn_InviaCfg As System.Windows.Forms.Button
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents DratefenGroupBox1 As EasyZPID.DratefenGroupBox
    Friend WithEvents picSwitchInput As System.Windows.Forms.PictureBox
    Friend WithEvents picSwitchBaud As System.Windows.Forms.PictureBox
    Friend WithEvents labelSwitchAddr1 As System.Windows.Forms.Label
    Friend WithEvents labelSwitchAddr2 As System.Windows.Forms.Label
    Friend WithEvents pBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents ComboBoxTFILTRO As System.Windows.Forms.ComboBox
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents LabelValoreRestituito1 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownISCAM As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents PictureBoxInputOverflow As System.Windows.Forms.PictureBox
    Friend WithEvents pBarReading As System.Windows.Forms.ProgressBar
    Friend WithEvents TabPage11 As EasyZPID.DratefenTabPage
    Friend WithEvents TabPage12 As EasyZPID.DratefenTabPage
    Friend WithEvents TabPage24 As EasyZPID.DratefenTabPage
    Friend WithEvents TabPage25 As EasyZPID.DratefenTabPage
    Friend WithEvents TabPage32 As EasyZPID.DratefenTabPage
    Friend WithEvents TabPage34 As EasyZPID.DratefenTabPage
    Friend WithEvents TabPage36 As EasyZPID.DratefenTabPage
    Friend WithEvents TabPage37 As EasyZPID.DratefenTabPage
    Friend WithEvents DratefenGroupBox25 As EasyZPID.DratefenGroupBox
    Friend WithEvents ComboBoxTipoUscitaAnal As System.Windows.Forms.ComboBox
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents DratefenGroupBox3 As EasyZPID.DratefenGroupBox
    Friend WithEvents LabelValoreRestituito5 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownTimeout As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxTimeoutAction As System.Windows.Forms.ComboBox
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label162 As System.Windows.Forms.Label
    Friend WithEvents Label94 As System.Windows.Forms.Label
End Class
