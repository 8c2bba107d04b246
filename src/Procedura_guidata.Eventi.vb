' Event handlers and helpers for a wizard form that configures a PID-style controller over a
' Modbus serial link. Navigation handlers set the step number stato, enable or disable btnAvanti
' and btnIndietro, then call nuovaTab, so stato decides which page and which help topic apply.
' Timer2 keeps the COM port list current while the user picks port settings. Timer4 polls the
' device's holding registers on the test page, and the test-page buttons stop Timer4 around their
' own reads and writes on the shared mCom/mRtu pair. Language, working folder and update settings
' live in the per-user INI file whose path the constructor builds.
Imports System.Reflection

Partial Public Class Procedura_guidata
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Culture name read in the constructor and reused by showHelp to pick the help section of the
    ''' INI file.
    ''' </summary>
    Dim cult As String
    Public inifile As String
    ''' <summary>
    ''' mCom is the serial wrapper that Timer4 hands to mRtu through Modbus_setSerial, so the Modbus
    ''' calls in the test-page buttons use whatever port settings Timer4 last applied.
    ''' </summary>
    Dim mCom As New Controlli.clsSeriale
    Dim mRtu As New Controlli.clsModbus
    Dim tabs() As TabPage = New TabPage() {}
    ''' <summary>
    ''' Wizard step number: every navigation handler sets it before nuovaTab, and showHelp uses its
    ''' decimal text as the help key.
    ''' </summary>
    Dim stato As Integer = 0
    Dim sezMain As String = "CONFIGURATION"

    Dim KeyCNFIN As String = "INPUT TYPE"
    Dim KeyFilter As String = "FILTER"
    Dim KeyRadice As String = "RADIX"
    Dim KeyISCAM As String = "MEASURE START SCALE"
    Dim KeyFSCAM As String = "MEASURE FULL SACALE"
    Dim KeyISCALA As String = "USER START SCALE"
    Dim KeyFSCALA As String = "USER FULL SCALE"
    Dim KeyBurnout As String = "BURNOUT"
    Dim KeyCollegamentoRTD As String = "NR WIRES CONNECTIONS"
    Dim KeyTipoUscitaAnal As String = "OUTPUT TYPE"
    Dim KeyOutputHighLimit As String = "OUTPUT HIGHER LIMIT"
    Dim KeyOutputLowLimit As String = "OUTPUT LOWER LIMIT"
    Dim KeySetpoint As String = "SETPOINT"
    Dim KeyGain As String = "GAIN"
    Dim KeyDerTime As String = "DERIVATIVE TIME"
    Dim KeyIntTime As String = "INTEGRAL TIME"
    Dim KeyManReset As String = "MANUAL RESET"
    Dim KeyOutputIniziale As String = "START OUTPUT"
    Dim KeyTipoRegolazione As String = "REGOLATION TYPE"
    Dim KeyPIDMode As String = "PID MODE"
    Dim KeyTimeout As String = "TIMEOUT"
    Dim KeyTimeoutAction As String = "TIMEOUT ACTION"
    Dim keyModAddr As String = "MODBUS ADDRESS"
    Dim keyModBaud As String = "MODBUS BAUD"
    Dim keyModParity As String = "MODBUS PARITY"
    Dim keyModResponse As String = "MODBUS RESPONSE"
    Dim VALIs() As Integer = New Integer() {}
    Dim dimVALIS As Integer = 0
    Dim wkdir As String = ""
    Dim ra_values() As String = {"2,0,1-15", "4,0,1-15", "0,0,1-15", "6,0,1-15"}
    Dim ra_index As Integer = 0
    Dim ra_addr As Integer = 0
    Dim ra_addr_max As Integer = 0
    Dim ra_total As Integer = 0
    Dim ra_tent As Integer = 0
    Dim ra_newAddr As Boolean = True
    Dim offline As Boolean = False
    Dim ricautComs() As String = New String() {}
    Dim ricautIndCom As Integer = 0
    Dim ricautAddr As Integer = 0
    Dim ricautBaud As Integer = 0
    Dim ricautParity As Integer = 0
    Dim fw As Integer = 0

    ''' <summary>
    ''' Each tick rebuilds the port settings from the combo boxes, configures mRtu with 3 retries
    ''' and a 1000 ms timeout, checks the connection, then reads four holding registers starting at
    ''' 18 and shows them. A failed connection check stops the timer and returns to step 1. Any
    ''' exception only closes the port, so earlier readings stay on screen.
    ''' </summary>
    Private Sub Timer4_Tick(sender As Object, e As EventArgs) Handles Timer4.Tick
        Dim baud As String
        Dim par As IO.Ports.Parity
        Try
            baud = cmbModbusBaud.Items(cmbModbusBaud.SelectedIndex)
            ' Keeps the text before the first space of the selected item, e.g. "9600 bps" gives
            ' "9600". An item with no space makes IndexOf return -1 and Substring throw, which the
            ' Catch absorbs.
            baud = baud.Substring(0, baud.IndexOf(" "))
            ' Parity mapping: index 0 is None, index 2 is Even, and every other index, including
            ' 1, is Odd.
            If cmbModbusParity.SelectedIndex = 0 Then
                par = IO.Ports.Parity.None
            ElseIf cmbModbusParity.SelectedIndex = 2 Then
                par = IO.Ports.Parity.Even
            Else
                par = IO.Ports.Parity.Odd
            End If
            mCom.Serial_Open(cmbModbusCom.Items(cmbModbusCom.SelectedIndex), baud, par, 8, IO.Ports.StopBits.One, 300, IO.Ports.Handshake.None)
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
            End If
            If mCom.Serial_isOpen Then
                mCom.Serial_Close()
            End If
            pBarReading.Value = 0
            Dim vals() As Integer = mRtu.Read_Holding_Registers(18, 4)
            ' Register 18 holds the output in hundredths, so 1234 is shown as "12.34".
            TextBoxOutput.Text = String.Format("{0:0.00}", vals(0) / 100)
            TextBoxValut.Text = vals(1)
            TextBoxVallin.Text = vals(2)

            ' Register 21 is a status word: bit 9 (512) drives the input overflow LED, bit 10
            ' (1024) the underflow LED and bit 11 (2048) the burnout LED. For example, 1536 lights
            ' overflow and underflow but not burnout.
            If (vals(3) And (2 ^ 9)) <> 0 Then
                PictureBoxInputOverflow.BackgroundImage = My.Resources.led_acceso
            Else
                PictureBoxInputOverflow.BackgroundImage = My.Resources.led_spento
            End If
            If (vals(3) And (2 ^ 10)) <> 0 Then
                PictureBoxInputUnderflow.BackgroundImage = My.Resources.led_acceso
            Else
                PictureBoxInputUnderflow.BackgroundImage = My.Resources.led_spento
            End If

            If (vals(3) And (2 ^ 11)) <> 0 Then
                PictureBoxBurnoutSensore.BackgroundImage = My.Resources.led_acceso
            Else
                PictureBoxBurnoutSensore.BackgroundImage = My.Resources.led_spento
            End If

            pBarReading.Value = 33

            pBarReading.Value = 66

            pBarReading.Value = 100
            mCom.Serial_Close()
        Catch ex As Exception
            If mCom.Serial_isOpen Then
                mCom.Serial_Close()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Leaves FileToolStripMenuItem1 as the only top-level menu entry.
    ''' </summary>
    Public Sub EasySetupInit()
        MenuStrip1.Items.Clear()
        MenuStrip1.Items.AddRange({FileToolStripMenuItem1})
    End Sub

    'Prima di chiudere chiede se effettivamente si vuole uscire
    Private Sub Procedura_guidata_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If Not visualizzaConfermaMsg(My.Resources.FinePrg) Then
            e.Cancel = True
        End If
    End Sub

    ''' <summary>
    ''' The culture is put on the thread before InitializeComponent so the designer code loads
    ''' resources in that language. An unreadable INI file or an unknown culture name falls back to
    ''' "en".
    ''' </summary>
    Public Sub New()
        ' The INI file is always Documents\Dratefen\Easy_Z_PID\Easy_Z_PID.ini for the current user.
        inifile = System.Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)
        inifile = System.IO.Path.Combine(inifile, "Dratefen")
        inifile = System.IO.Path.Combine(inifile, "Easy_Z_PID")
        inifile = System.IO.Path.Combine(inifile, "Easy_Z_PID.ini")
        Try
            cult = clsINI.INI_LEGGI(inifile, sezGenerale, keyLang, "en")
            System.Threading.Thread.CurrentThread.CurrentCulture = System.Globalization.CultureInfo.CreateSpecificCulture(cult)
            System.Threading.Thread.CurrentThread.CurrentUICulture = System.Globalization.CultureInfo.CreateSpecificCulture(cult)
        Catch ex As Exception
            cult = "en"
            System.Threading.Thread.CurrentThread.CurrentCulture = System.Globalization.CultureInfo.CreateSpecificCulture(cult)
            System.Threading.Thread.CurrentThread.CurrentUICulture = System.Globalization.CultureInfo.CreateSpecificCulture(cult)
        End Try
        InitializeComponent()
        ' Double-buffered user painting cuts flicker when the form redraws.
        Me.SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.EnableNotifyMessage, True)
        Me.UpdateStyles()
    End Sub

    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        ' The saved folder is reloaded so the dialog opens there. Only OK writes a new value back,
        ' and Cancel leaves the INI file as it was.
        wkdir = clsINI.INI_LEGGI(inifile, sezGenerale, keyWkDir, "")
        Dim dlg As New FolderBrowserDialog()
        dlg.Description = My.Resources.WorkDir
        dlg.SelectedPath = wkdir
        If dlg.ShowDialog() = DialogResult.OK Then
            wkdir = dlg.SelectedPath
            clsINI.INI_SCRIVI(inifile, sezGenerale, keyWkDir, wkdir)
        End If
    End Sub

    ''' <summary>
    ''' Stops the automatic search timer and returns to step 1 with both navigation buttons
    ''' disabled.
    ''' </summary>
    Private Sub btnStopRicAut_Click(sender As Object, e As EventArgs) Handles btnStopRicAut.Click
        Timer3.Stop()
        stato = 1
        txtStato.Text = My.Resources.StNonConnesso
        nuovaTab()
        btnIndietro.Enabled = False
        btnAvanti.Enabled = False
    End Sub

    Private Sub btnHelp_Click(sender As Object, e As EventArgs) Handles btnHelp.Click
        showHelp()
    End Sub

    ''' <summary>
    ''' Stops all three timers so nothing keeps polling on step 1. Unlike btnStopRicAut, this
    ''' handler leaves both navigation buttons enabled.
    ''' </summary>
    Private Sub ButtonHome_Click(sender As Object, e As EventArgs) Handles ButtonHome.Click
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
    ''' Reads the three characters after the first as single-digit major, minor and build numbers,
    ''' e.g. "v123" gives 1.2.3.0. Shorter strings or non-digits throw, and checkVersione's Catch
    ''' reports the error.
    ''' </summary>
    Private Function convertVersionDratefen(ByVal s As String) As Version
        Return New Version(CInt(s.Substring(1, 1)), CInt(s.Substring(2, 1)), CInt(s.Substring(3, 1)), 0)
    End Function

    ''' <summary>
    ''' Reads the update XML from the URL stored in the INI file. Child text is scanned only when
    ''' the root element's name matches the keyUpdateName setting, and the last "version" and "url"
    ''' texts win. If the running assembly is older and the user confirms, the url is opened only
    ''' when it is absolute http or https. Otherwise the method throws, and the error is reported
    ''' like any network or parse failure.
    ''' </summary>
    Private Sub checkVersione()
        Dim ver_agg As Version = Nothing
        Dim url As String = ""
        Dim xml As System.Xml.XmlTextReader = Nothing
        Try
            Dim updateUrl As String = clsINI.INI_LEGGI(inifile, sezGenerale, keyUpdate, "")
            xml = New System.Xml.XmlTextReader(updateUrl)
            xml.DtdProcessing = System.Xml.DtdProcessing.Ignore
            xml.MoveToContent()
            Dim currentName As String = ""
            If xml.NodeType = System.Xml.XmlNodeType.Element And xml.Name = clsINI.INI_LEGGI(inifile, sezGenerale, keyUpdateName, "") Then
                While xml.Read
                    If xml.NodeType = System.Xml.XmlNodeType.Element Then
                        currentName = xml.Name
                    Else
                        If (xml.NodeType = System.Xml.XmlNodeType.Text And xml.HasValue) Then
                            If currentName = "version" Then
                                ver_agg = convertVersionDratefen(xml.Value)
                            Else
                                If currentName = "url" Then
                                    url = xml.Value
                                End If
                            End If
                        End If
                    End If
                End While
            End If
            xml.Close()
            ' Version.CompareTo(Nothing) returns 1, so when no version element is found the
            ' program is reported as up to date.
            If Assembly.GetExecutingAssembly.GetName.Version.CompareTo(ver_agg) < 0 Then
                If visualizzaConfermaMsg(My.Resources.nuovaVersione) Then
                    Dim target As Uri = Nothing
                    If Uri.TryCreate(url, UriKind.Absolute, target) AndAlso (target.Scheme = Uri.UriSchemeHttp OrElse target.Scheme = Uri.UriSchemeHttps) Then
                        System.Diagnostics.Process.Start(target.AbsoluteUri)
                    Else
                        Throw New UriFormatException(url)
                    End If
                End If
            Else
                visualizzaMsg(My.Resources.versioneAggiornata)
            End If
        Catch ex As Exception
            visualizzaMsgErrore(My.Resources.Aggiornamento, ex)
        Finally
            ' Closing here covers exceptions thrown before the Close inside the Try.
            If xml IsNot Nothing Then xml.Close()
        End Try
    End Sub

    ''' <summary>
    ''' The help file sits next to the executable. The keyword comes from section sezHelp plus the
    ''' culture name, keyed by stato; for example, stato 8 with cult "en" reads key "8" from section
    ''' sezHelp &amp; "en". If showing the keyword fails, help opens at its default page.
    ''' </summary>
    Private Sub showHelp()
        Dim ss As String
        Dim helpf As String = System.IO.Path.Combine(System.IO.Path.GetDirectoryName(System.Windows.Forms.Application.ExecutablePath), My.Resources.HelpFile)
        Dim sec As String
        Try
            sec = sezHelp + cult
            ss = clsINI.INI_LEGGI(inifile, sec, String.Format("{0}", stato), "")
            System.Windows.Forms.Help.ShowHelp(Me, helpf, HelpNavigator.KeywordIndex, ss)
        Catch ex As Exception
            System.Windows.Forms.Help.ShowHelp(Me, helpf)
        End Try
    End Sub

    ''' <summary>
    ''' Refreshes the port list in descending sorted order and restores the previous selection by
    ''' position. An empty port list leaves nothing selected. Exceptions are ignored after the new
    ''' items are added, for example when the saved index is beyond a shorter list.
    ''' </summary>
    Private Sub Timer2_action()
        Try
            Dim saveIndx As Integer = cmbModbusCom.SelectedIndex
            Dim ports() As String = mCom.Get_Serial
            Array.Sort(ports)
            Array.Reverse(ports)
            cmbModbusCom.Items.Clear()
            For i = 0 To ports.Length - 1
                cmbModbusCom.Items.Add(ports(i))
            Next
            If ports.Length > 0 Then
                cmbModbusCom.SelectedIndex = saveIndx
            End If
        Catch ex As Exception
        End Try
    End Sub
    Private Sub Timer2_Tick_1(sender As Object, e As EventArgs) Handles Timer2.Tick
        Timer2_action()
    End Sub

    ''' <summary>
    ''' Step 8, where only going back is allowed.
    ''' </summary>
    Private Sub btnModCfg_Click(sender As Object, e As EventArgs) Handles btnModCfg.Click
        stato = 8
        btnAvanti.Enabled = False
        btnIndietro.Enabled = True
        nuovaTab()
    End Sub

    ''' <summary>
    ''' Step 7, where only going back is allowed.
    ''' </summary>
    Private Sub ButtonTornaMenuCfg_Click(sender As Object, e As EventArgs) Handles ButtonTornaMenuCfg.Click
        stato = 7
        btnAvanti.Enabled = False
        btnIndietro.Enabled = True
        nuovaTab()
    End Sub

    Private Sub LinguaToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles LinguaToolStripMenuItem1.Click
        cambiaLingua(True)
    End Sub

    Private Sub ControllaAggiornamentoToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ControllaAggiornamentoToolStripMenuItem1.Click
        checkVersione()
    End Sub

    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Enters manual search at step 11 with parity index 0 and baud index 4 as defaults. The port
    ''' list is filled at once instead of waiting for the first Timer2 tick, and the form switches
    ''' to online mode.
    ''' </summary>
    Private Sub btnRicercaMan_Click(sender As Object, e As EventArgs) Handles btnRicercaMan.Click
        stato = 11
        nuovaTab()
        btnIndietro.Enabled = True
        btnAvanti.Enabled = True
        cmbModbusParity.SelectedIndex = 0
        cmbModbusBaud.SelectedIndex = 4
        Timer2_action()
        Timer2.Start()
        setOffline(False)
    End Sub

    ''' <summary>
    ''' In offline mode a successful ricercaOffline is required first. numAddrSendMult is copied
    ''' into the new-address field before sendModbus, so the clone receives that address. On failure
    ''' the form goes back to manual search at step 11 with baud index 6 and port polling restarted.
    ''' </summary>
    Private Sub btn_sendClone_Click(sender As Object, e As EventArgs) Handles btn_sendClone.Click
        If offline Then
            If Not ricercaOffline() Then
                visualizzaMsg(My.Resources.impostaAddrModbus1)
                Exit Sub
            End If
        End If

        NumericUpDownModbusNewAddr.Value = numAddrSendMult.Value
        pBarMult.Value = 0
        pBarMult.Visible = True
        Dim esito As Boolean = sendModbus(pBarMult, True)
        pBarMult.Value = 0
        pBarMult.Visible = False
        If Not esito Then
            stato = 11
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

    ''' <summary>
    ''' Step 17, the multiple-instrument page, where only going back is allowed.
    ''' </summary>
    Private Sub btnSendMultipleStrum_Click(sender As Object, e As EventArgs) Handles btnSendMultipleStrum.Click
        stato = 17
        nuovaTab()
        btnIndietro.Enabled = True
        btnAvanti.Enabled = False
    End Sub

    ''' <summary>
    ''' When offline and no device is found, the form goes to step 6 and stato6 refreshes the switch
    ''' pictures. Defaults are applied only to combos with no selection (-1), so earlier choices
    ''' stay, and port polling starts. Otherwise the configuration is sent, with pBar1 visible only
    ''' while sendModbus runs.
    ''' </summary>
    Private Sub Btn_InviaCfg_Click(sender As Object, e As EventArgs) Handles Btn_InviaCfg.Click
        If offline Then
            If Not ricercaOffline() Then
                stato = 6
                stato6()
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
        pBar1.Value = 0
        pBar1.Visible = True
        sendModbus(pBar1, True)
        pBar1.Value = 0
        pBar1.Visible = False
    End Sub

    ''' <summary>
    ''' Maps a signed 16-bit value to its unsigned form: -1 becomes 65535 and -32768 becomes 32768.
    ''' Non-negative values pass through unchanged.
    ''' </summary>
    Private Function Int32_To_UnsignedShort(ByVal val As Int32) As Int32
        If val < 0 Then
            Return 65536 + val
        Else
            Return val
        End If
    End Function
    ''' <summary>
    ''' An input type index above 2 counts as a temperature sensor: the scale and radix boxes are
    ''' disabled, and the sensor and RTD boxes are enabled. Indexes 0, 1 and 2 set the scale units
    ''' to mV, Ohm and uA. Index -1 takes the else branch and leaves the units as they were. The
    ''' wire-count combo is enabled only for indexes 3 and 4.
    ''' </summary>
    Private Sub stato3()
        If ComboBoxCNFIN.SelectedIndex > 2 Then
            DratefenGroupBoxScale.Enabled = False
            DratefenGroupBoxRTD.Enabled = True
            DratefenGroupBoxSensoreTemperatura.Enabled = True
            DratefenGroupBoxRadice.Enabled = False
        Else
            DratefenGroupBoxSensoreTemperatura.Enabled = False
            DratefenGroupBoxScale.Enabled = True
            DratefenGroupBoxRTD.Enabled = False
            DratefenGroupBoxRadice.Enabled = True
            If ComboBoxCNFIN.SelectedIndex = 0 Then
                TextBoxUnitaMisuraInizioScala.Text = "mV"
                TextBoxUnitaMisuraFineScala.Text = "mV"
            ElseIf ComboBoxCNFIN.SelectedIndex = 1 Then
                TextBoxUnitaMisuraInizioScala.Text = "Ohm"
                TextBoxUnitaMisuraFineScala.Text = "Ohm"
            ElseIf ComboBoxCNFIN.SelectedIndex = 2 Then
                TextBoxUnitaMisuraInizioScala.Text = "uA"
                TextBoxUnitaMisuraFineScala.Text = "uA"
            End If

        End If
        If ComboBoxCNFIN.SelectedIndex = 3 Or ComboBoxCNFIN.SelectedIndex = 4 Then
            ComboBoxCollegamentoRTD.Enabled = True
        Else
            ComboBoxCollegamentoRTD.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Timer4 is stopped so a tick cannot reconfigure or close the port mid-write. Register 10 is
    ''' read, bit 10 (1024) is set for PID mode index 1 or cleared otherwise, and the other bits are
    ''' written back unchanged. The manual output is then written to register 18 times 100, e.g.
    ''' 45.5 becomes 4550, the same register Timer4 shows divided by 100.
    ''' </summary>
    Private Sub ButtonInviaModeTest_Click(sender As Object, e As EventArgs) Handles ButtonInviaModeTest.Click
        Timer4.Stop()
        Dim vals() As Integer = mRtu.Read_Holding_Registers(10, 1)
        If ComboBoxPIDModeTest.SelectedIndex = 1 Then
            vals(0) = vals(0) Or (1 << 10)
        Else
            vals(0) = vals(0) And Not (1 << 10)
        End If
        mRtu.Write_Single_Register(10, vals(0))
        vals(0) = NumericUpDownManualOutputTest.Value * 100
        mRtu.Write_Single_Register(18, vals(0))
        Timer4.Start()
    End Sub

    ''' <summary>
    ''' Writes scaled values to registers 11 to 14: setpoint times 100, proportional times 10,
    ''' integral unchanged, derivative times 10. For example, setpoint 25.5 becomes 2550 and
    ''' proportional 3.2 becomes 32. The count of 4 sends only the first four array slots.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Timer4.Stop()
        Dim vals(4) As Integer
        vals(0) = NumericUpDownSetpointTest.Value * 100
        vals(1) = NumericUpDownProporzionaleTest.Value * 10
        vals(2) = NumericUpDownIntegraleTest.Value
        vals(3) = NumericUpDownDerivativoTest.Value * 10
        mRtu.Write_Multiple_Register(11, 4, vals)
        Timer4.Start()
    End Sub
    Private Sub ComboBoxCNFIN_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ComboBoxCNFIN.SelectedIndexChanged
        stato3()
    End Sub

    ''' <summary>
    ''' Only input type index 2 shows the input switch as on, both on the wizard picture and on the
    ''' clone page picture.
    ''' </summary>
    Private Sub stato6()
        If ComboBoxCNFIN.SelectedIndex = 2 Then
            picSwitchInput.BackgroundImage = My.Resources.dip_generic_on
            PictureBoxInputClona.BackgroundImage = My.Resources.dip_generic_on
        Else
            picSwitchInput.BackgroundImage = My.Resources.dip_generic_off
            PictureBoxInputClona.BackgroundImage = My.Resources.dip_generic_off
        End If

    End Sub

    Private Sub TabPage2_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Label76_Click(sender As Object, e As EventArgs) Handles Label76.Click

    End Sub

    Private Sub Label79_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Label85_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Label105_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub DratefenGroupBox12_Enter(sender As Object, e As EventArgs)

    End Sub

    Private Sub ComboBoxPIDMode_SelectedIndexChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub TabPage4_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub TabPage26_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub TabPage10_Click(sender As Object, e As EventArgs) Handles TabPage10.Click

    End Sub

    Private Sub HelpToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles HelpToolStripMenuItem1.Click
        showHelp()
    End Sub
End Class
