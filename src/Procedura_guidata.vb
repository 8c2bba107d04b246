' A wizard-style form that tracks its current step in the integer stato and shows exactly one tab
' page for that step. It finds a Modbus device on a serial port, either by hand or by a
' timer-driven automatic search, and saves the wizard's settings to a .zpid INI-style file. On
' load every page is moved into the tabs array. Each navigation handler then changes stato, sets
' btnIndietro and btnAvanti, and calls nuovaTab to swap in tabs(stato). Connection checks share
' the mCom serial object and mRtu. A device counts as found only when holding register 0 has a
' high byte of 4.
Option Explicit On

Imports System.IO.Ports
Partial Public Class Procedura_guidata
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Section and key names passed to clsINI. Load reads keyWkDir and cambiaLingua writes keyLang,
    ''' both in sezGenerale of inifile.
    ''' </summary>
    Public Shared sezGenerale As String = "GENERAL"
    Public Shared sezHelp As String = "HELP-"
    Public Shared keyWkDir As String = "WORKING DIR"
    Public Shared keyLang As String = "LANGUAGE"
    Public Shared keyStart As String = "FIRSTSTART"
    Public Shared keyUpdate As String = "UPDATE"
    Public Shared keyUpdateName As String = "UPDATE-NAME"

    ''' <summary>
    ''' Computed once, when the class is first used: default.zpid in the same folder as the running
    ''' executable.
    ''' </summary>
    Public Shared default_ini As String = System.IO.Path.Combine(System.IO.Path.GetDirectoryName(System.Windows.Forms.Application.ExecutablePath), "default.zpid")

    ''' <summary>
    ''' Returns True only when the modal message form closes with DialogResult.OK. Any other result,
    ''' such as closing the window, counts as False.
    ''' </summary>
    Public Function visualizzaConfermaMsg(ByVal s As String) As Boolean
        ' The form gets this form's Location and Size, so it can place itself relative to the
        ' wizard.
        Dim f_msg As New frmVisualizzaMessaggio(2, s, Me.Location, Me.Size)
        If f_msg.ShowDialog() = DialogResult.OK Then
            visualizzaConfermaMsg = True
        Else
            visualizzaConfermaMsg = False
        End If
    End Function

    Public Sub visualizzaMsg(ByVal s As String)
        Dim f_msg As New frmVisualizzaMessaggio(1, s, Me.Location, Me.Size)
        f_msg.ShowDialog()
    End Sub

    ''' <summary>
    ''' Shows two modal dialogs one after the other: first the caller's text, then, when ex is
    ''' given, the full ex.ToString() with its type, message and stack trace.
    ''' </summary>
    Public Sub visualizzaMsgErrore(ByVal s As String, ByVal ex As System.Exception)
        Dim f_msg As New frmVisualizzaMessaggio(1, s, Me.Location, Me.Size)
        f_msg.ShowDialog()
        If ex IsNot Nothing Then
            Dim f_msg2 As New frmVisualizzaMessaggio(1, ex.ToString, Me.Location, Me.Size)
            f_msg2.ShowDialog()
        End If
    End Sub

    ''' <summary>
    ''' Empties the TabControl into tabs, so that afterwards it holds only the page for the current
    ''' stato.
    ''' </summary>
    Private Sub Procedura_guidata_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' visualizzo il primo tab e disabilito gli altri
        ReDim tabs(TabControl1.TabCount - 1)
        ' The loop always reads and removes index 0, because each RemoveAt shifts the remaining
        ' pages down. After TabCount passes, tabs(i) holds the page that was originally at
        ' position i.
        For i = 0 To TabControl1.TabCount - 1
            tabs(i) = TabControl1.TabPages(0)
            TabControl1.TabPages.RemoveAt(0)
        Next


        ' finito di rimuovere lascio solo il primo
        stato = 0

        TabControl1.TabPages.Add(tabs(stato))

        ' Page titles are blanked, so steps are changed only through the wizard buttons and never
        ' by tab headers.
        TabControl1.TabPages(0).Text = ""

        btnIndietro.Enabled = False
        btnAvanti.Enabled = True
        ButtonHome.Enabled = True

        ' Default selections are needed because btnAvanti in stato 11 reads Items(SelectedIndex),
        ' and an index of -1 would throw there.
        cmbModbusParity.SelectedIndex = 0
        cmbModbusBaud.SelectedIndex = 0
        txtStato.Text = My.Resources.StNonConnesso
        Dim versione As Version = System.Reflection.Assembly.GetExecutingAssembly.GetName.Version

        ' Minor and Build are joined with no dot between them, so version 1.2.3 shows as "VER
        ' 1.23".
        Label_versione.Text = String.Format("VER {0}.{1}{2}", versione.Major, versione.Minor, versione.Build)

        ' An empty wkdir is the default when the key is missing; it is later used as the save
        ' dialog's starting folder.
        wkdir = clsINI.INI_LEGGI(inifile, sezGenerale, keyWkDir, "")
    End Sub

    ''' <summary>
    ''' Writes the culture picked in frmSelezioneLinguaggio to inifile only when the dialog returns
    ''' OK. The avvertimentoRestart message appears only when b is True.
    ''' </summary>
    Private Sub cambiaLingua(ByVal b As Boolean)

        Dim f As New frmSelezioneLinguaggio(cult)

        If f.ShowDialog = DialogResult.OK Then
            clsINI.INI_SCRIVI(inifile, sezGenerale, keyLang, f.cult)
            If b Then
                visualizzaMsg(My.Resources.avvertimentoRestart)
            End If

        End If
    End Sub

    ''' <summary>
    ''' Packs s into 16-bit values, two characters per element starting at reply(pos), with the
    ''' second character in the high byte. For "AB" the value is 66*256+65 = 16961. An odd-length
    ''' string gets a trailing null character, so "ABC" fills two elements. reply must have room for
    ''' pos + ceil(len/2) elements.
    ''' </summary>
    Private Sub buildWord(ByRef reply() As Integer, ByVal pos As Integer, ByVal s As String)
        If s.Length Mod 2 <> 0 Then
            s &= vbNullChar
        End If

        ' s.Length / 2 is floating-point division, but the length is even after padding, so the
        ' bound is an exact whole number.
        For i As Integer = 0 To s.Length / 2 - 1
            reply(pos + i) = Asc(s(2 * i + 1)) * 256 + Asc(s(2 * i))
        Next

    End Sub


    ''' <summary>
    ''' Shifts by integer division by 2^nr_bit. For example, &amp;H1234 shifted by 8 gives &amp;H12
    ''' (18).
    ''' </summary>
    Private Function Right_Shift(ByVal valore As UInteger, ByVal nr_bit As Integer) As UInteger
        Return CType(valore \ (2 ^ nr_bit), UInteger)
    End Function

    ''' <summary>
    ''' Multiplies by 2^nr_bit. A product above UInteger.MaxValue makes CType throw an
    ''' OverflowException instead of dropping the high bits.
    ''' </summary>
    Private Function Left_Shift(ByVal valore As UInteger, ByVal nr_bit As Integer) As UInteger
        Return CType(valore * (2 ^ nr_bit), UInteger)
    End Function

    ''' <summary>
    ''' Releases the port if a probe or connection step left it open.
    ''' </summary>
    Private Sub Procedura_guidata_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        If mCom.Serial_isOpen Then
            mCom.Serial_Close()
        End If
    End Sub

    ''' <summary>
    ''' Forward transitions are 0→1, 3→4, 4→5, 5→12 and 12→6. In step 11 a connection attempt
    ''' decides whether to go to 7 or stay at 11. Any other stato keeps its value. In every case
    ''' nuovaTab runs at the end and redisplays tabs(stato).
    ''' </summary>
    Private Sub btnAvanti_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAvanti.Click

        If stato = 0 Then
            stato = 1
            btnIndietro.Enabled = True
            btnAvanti.Enabled = False
            txtStato.Text = My.Resources.StNonConnesso
        ElseIf stato = 3 Then
            stato = 4
            btnIndietro.Enabled = True
            btnAvanti.Enabled = True
        ElseIf stato = 4 Then
            stato = 5
            btnAvanti.Enabled = True
            btnIndietro.Enabled = True
        ElseIf stato = 5 Then
            stato = 12
            btnAvanti.Enabled = True
            btnIndietro.Enabled = True
        ElseIf stato = 12 Then
            stato = 6
            ' tramite openfiledialog
            stato6()
            btnAvanti.Enabled = False
            btnIndietro.Enabled = True
        ElseIf stato = 11 Then
            ' Connecting by hand switches off offline mode first, so setOffline re-enables every
            ' configuration button.
            setOffline(False)
            Try
                Dim s_baud As String = CStr(cmbModbusBaud.Items(cmbModbusBaud.SelectedIndex))
                ' The baud item must start with the number followed by a space; "9600 xyz" yields
                ' "9600". If an item has no space, IndexOf gives -1 and Substring throws, which
                ' the Catch below reports as not connected.
                s_baud = s_baud.Substring(0, s_baud.IndexOf(" "))

                ' checkConnected is a quick probe that leaves the port open. check_fw_rel then
                ' reopens the port with more retries, records fw and closes it, so the port is
                ' closed once stato 7 is reached.
                If checkConnected(CStr(cmbModbusCom.Items(cmbModbusCom.SelectedIndex)), CInt(s_baud), cmbModbusParity.SelectedIndex, CInt(numModbusAddr.Value)) Then
                    ' controllo il fw
                    If check_fw_rel(CStr(cmbModbusCom.Items(cmbModbusCom.SelectedIndex)), CInt(s_baud), cmbModbusParity.SelectedIndex, CInt(numModbusAddr.Value)) Then

                        Timer2.Stop()

                        stato = 7
                        btnAvanti.Enabled = False
                        btnIndietro.Enabled = True

                        visualizzaMsg(My.Resources.ConnessoaZ + " : " + cmbModbusCom.SelectedItem + " Addr : " + _
                                      String.Format("{0}", numModbusAddr.Value) + " Baud : " + s_baud + " Parity : " + cmbModbusParity.SelectedItem)
                        showStatoConnesso()

                    Else
                        visualizzaMsg(My.Resources.FwError)
                        txtStato.Text = My.Resources.StNonConnesso
                        stato = 11
                        btnAvanti.Enabled = True
                        btnIndietro.Enabled = True

                    End If
                Else
                    visualizzaMsg(My.Resources.NonConnessoaZ)
                    txtStato.Text = My.Resources.StNonConnesso
                    stato = 11
                    btnAvanti.Enabled = True
                    btnIndietro.Enabled = True

                End If


            Catch ex As Exception
                visualizzaMsg(My.Resources.NonConnessoaZ)
                txtStato.Text = My.Resources.StNonConnesso

            End Try
        End If
        nuovaTab()

    End Sub

    ''' <summary>
    ''' Appends fw, the low byte stored by check_fw_rel, to the StConnesso text.
    ''' </summary>
    Private Sub showStatoConnesso()
        txtStato.Text = My.Resources.StConnesso
        txtStato.Text = txtStato.Text + String.Format("{0}", fw)
    End Sub
    Private Sub showStatoDisconnesso()
        txtStato.Text = My.Resources.StNonConnesso
    End Sub
    ''' <summary>
    ''' Keeps the single-page rule from Load: it removes the one visible page and adds tabs(stato).
    ''' stato must be a valid index into tabs, or Add fails.
    ''' </summary>
    Private Sub nuovaTab()
        ' aggiorno le tab nel tabpages
        TabControl1.TabPages.RemoveAt(0)
        TabControl1.TabPages.Add(tabs(stato))
        TabControl1.TabPages(0).Text = ""
    End Sub

    ''' <summary>
    ''' Probes each port at 2400 baud, no parity, address 1, and stops at the first one that
    ''' answers, which checkConnected leaves open. It returns True when a port answers.
    ''' </summary>
    Private Function ricercaOffline() As Boolean
        ' Ports are sorted and then reversed, so they are tried in descending string order. With
        ' string sorting, COM10 sorts before COM2, so the reversed order is COM2, COM10, COM1.
        Dim ports As String() = mCom.Get_Serial()

        Array.Sort(ports)
        Array.Reverse(ports)

        If ports.Length > 0 Then
            cmbModbusCom.Items.Clear()
            cmbModbusCom.Items.AddRange(ports)
            cmbModbusCom.SelectedIndex = 0

            For i As Integer = 0 To ports.Length - 1
                ' The probe settings are fixed: baud 2400, parity index 0, address 1.
                If checkConnected(ports(i), 2400, 0, 1) Then
                    cmbModbusCom.SelectedIndex = i
                    txtStato.Text = My.Resources.StNonConnesso
                    Return True
                End If
            Next



        End If
        txtStato.Text = My.Resources.StNonConnesso
        Return False
    End Function

    ' RICERCA AUTOMATICA
    Private Sub btnRicercaAut_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRicercaAut.Click
        stato = 2
        nuovaTab()
        setOffline(False)

        btnIndietro.Enabled = False
        btnAvanti.Enabled = False

        pBarRicercaAut.Value = 0

        ricautAddr = 1
        ricautBaud = 0
        ricautParity = 0


        ' ricautComs stays in this descending order for the whole search. Timer3 indexes into it
        ' with ricautIndCom, and the combo box is later filled from it.
        ricautComs = mCom.Get_Serial()
        Array.Sort(ricautComs)
        Array.Reverse(ricautComs)

        If ricautComs.Length > 0 Then
            ricautIndCom = 0

            ra_index = 0
            ra_newAddr = False
            Dim ra_ripTot As Integer = 0
            For i As Integer = 0 To ra_values.Length - 1
                Dim ra_s As String = ra_values(i)

                ' tolgo la prima virgola (non necessaria)
                ra_s = ra_s.Substring(ra_s.IndexOf(",") + 1)
                ra_s = ra_s.Substring(ra_s.IndexOf(",") + 1)
                Dim ra_addrMin As String = ra_s.Substring(0, ra_s.IndexOf("-"))
                Dim ra_addrMax As String = ra_s.Substring(ra_s.IndexOf("-") + 1)

                ' Each entry adds max - min + 1 probes. For "3,0,1-5" that is 5.
                ra_ripTot += CInt(ra_addrMax) - CInt(ra_addrMin) + 1
            Next
            ' Every ra_values entry is tried on every port. For example, 2 ports and a range sum
            ' of 5 give ra_total = 10 probes, and each probe moves the bar by 10%.
            ra_total = ricautComs.Length * ra_ripTot
            ra_tent = 1

            Timer3.Start()
        Else
            stato = 1
            txtStato.Text = My.Resources.StNonConnesso

            nuovaTab()

            btnIndietro.Enabled = True
            btnAvanti.Enabled = False

        End If
    End Sub

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Timer2_action()

    End Sub


    ''' <summary>
    ''' Returns True only when holding register 0 at addr reads back as a single value with a high
    ''' byte of 4. For example, 1042 (&amp;H0412) gives 1042 \ 256 = 4. On success the port is left
    ''' open, and every other path closes it. It uses one retry and a timeout of 300 to keep
    ''' scanning fast.
    ''' </summary>
    Private Function checkConnected(ByVal com As String, ByVal baud As Integer, _
                                        ByVal p As Integer, ByVal addr As Integer) As Boolean
        Try
            ' Any connection left from an earlier probe is closed first, because Serial_Open is
            ' always called with new settings.
            If mCom.Serial_isOpen Then mCom.Serial_Close()

            Dim par As Parity
            ' Maps the parity combo index to a value: 0 gives None, 2 gives Even, and every other
            ' value, including 1, gives Odd.
            If p = 0 Then
                par = Parity.None
            ElseIf p = 2 Then
                par = Parity.Even
            Else
                par = Parity.Odd
            End If

            mCom.Serial_Open(com, baud, par, 8, StopBits.One, 100, Handshake.None)
            mRtu.Modbus_setSerial(mCom)
            mRtu.nRetry = 1
            mRtu.Timeout = 300

            mRtu.Address = addr
            Dim reply() As Integer = mRtu.Read_Holding_Registers(0, 1)
            If reply.Length = 1 Then
                If reply(0) \ 256 = 4 Then
                    Return True
                End If

            End If
            mCom.Serial_Close()
            Return False
        Catch ex As Exception
            If mCom.Serial_isOpen Then mCom.Serial_Close()
            Return False
        End Try
    End Function

    ''' <summary>
    ''' A slower probe (3 tries, timeout 800) that also stores the low byte in fw. A reply of any
    ''' length other than 1 closes the port and returns False.
    ''' </summary>
    Private Function check_fw_rel(ByVal com As String, ByVal baud As Integer, _
                                       ByVal p As Integer, ByVal addr As Integer) As Boolean
        Try
            If mCom.Serial_isOpen Then mCom.Serial_Close()

            Dim par As Parity
            If p = 0 Then
                par = Parity.None
            Else
                If p = 2 Then
                    par = Parity.Even
                Else
                    par = Parity.Odd
                End If
            End If

            mCom.Serial_Open(com, baud, par, 8, StopBits.One, 100, Handshake.None)
            mRtu.Modbus_setSerial(mCom)
            mRtu.nRetry = 3
            mRtu.Timeout = 800

            mRtu.Address = addr
            Dim reply() As Integer = mRtu.Read_Holding_Registers(0, 1)
            If reply.Length = 1 Then
                ' fw keeps the low byte, and the high byte is then compared with 4. For &H0412, fw
                ' is 18 and the high byte is &H0400 / &H100 = 4. The mask makes the division exact
                ' before CInt.
                fw = reply(0) And &HFF
                reply(0) = CInt(((reply(0) And &HFF00) / &H100))

                If reply(0) <> 4 Then
                    mCom.Serial_Close()
                    Return False
                End If


                mCom.Serial_Close()
                Return True
            End If
            mCom.Serial_Close()
            Return False
        Catch ex As Exception
            If mCom.Serial_isOpen Then mCom.Serial_Close()
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Backward transitions: 1→0, 3→1, 4→3 (which reruns stato3), 5→4, 6→12, 7→1, 8→1, 9→8, 10→7
    ''' (which stops Timer2, Timer3 and Timer4), 11→1 (which stops Timer2) and 12→5. At 0 it stays
    ''' at 0, and nuovaTab redisplays the page.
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
            stato = 3
            stato3()
            btnIndietro.Enabled = True
            btnAvanti.Enabled = True
        ElseIf stato = 5 Then
            stato = 4
            btnIndietro.Enabled = True
            btnAvanti.Enabled = True
        ElseIf stato = 6 Then
            stato = 12
            btnIndietro.Enabled = True
            btnAvanti.Enabled = True
        ElseIf stato = 7 Then
            stato = 1
            btnIndietro.Enabled = True
            btnAvanti.Enabled = True
            txtStato.Text = My.Resources.StNonConnesso
        ElseIf stato = 8 Then ' ferma in run
            stato = 1
            btnIndietro.Enabled = True
            btnAvanti.Enabled = False
            txtStato.Text = My.Resources.StNonConnesso
        ElseIf stato = 9 Then ' ferma in config (letto la cfg)
            stato = 8
            btnIndietro.Enabled = True
            btnAvanti.Enabled = False
        ElseIf stato = 10 Then ' run
            stato = 7
            btnIndietro.Enabled = True
            btnAvanti.Enabled = False
            Timer2.Stop()
            Timer3.Stop()
            Timer4.Stop()
        ElseIf stato = 11 Then
            stato = 1
            btnIndietro.Enabled = True
            btnAvanti.Enabled = False
            Timer2.Stop()
        ElseIf stato = 12 Then
            stato = 5
            btnIndietro.Enabled = True
            btnAvanti.Enabled = True
        End If
        nuovaTab()
    End Sub

    ' SELETTORE MODALITà OFFLINE
    Private Sub btnOffline_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOffline.Click
        ' Offline mode jumps straight to step 7 without any serial probe; btnIndietro then returns
        ' to step 1 from there.
        stato = 7
        nuovaTab()

        btnIndietro.Enabled = True
        btnAvanti.Enabled = False
        setOffline(True)
    End Sub

    ''' <summary>
    ''' Stores the mode in offline and sets which buttons work. Offline disables btnTestCfg and
    ''' btnLoadStrum, and online enables all four.
    ''' </summary>
    Private Sub setOffline(ByVal b As Boolean)
        offline = b
        If b Then
            btnTestCfg.Enabled = False
            btnLoadStrum.Enabled = False
            btnSendStrum.Enabled = True ' possibilita di salvare la config su file
            Btn_InviaCfg.Enabled = True ' cerca lo strumento prima di inviare (Btn_InviaCfg_Click)
        Else
            Btn_InviaCfg.Enabled = True
            btnTestCfg.Enabled = True
            btnLoadStrum.Enabled = True
            btnSendStrum.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Runs one probe per tick. The timer is stopped first so a slow serial probe cannot overlap
    ''' the next tick, and it is started again only at the end when the search goes on. Order: every
    ''' address in the current range, then the next ra_values entry, then the next port.
    ''' </summary>
    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        Timer3.Stop()
        ' formato della stringa : [INDICE BAUD,parity,addr-addr]

        pBarRicercaAut.Value = CInt((ra_tent * 100) / ra_total)
        ra_tent += 1

        Dim ra_s As String = ra_values(ra_index)
        ' Parses "baudIndex,parity,min-max". The baud index selects an item of cmbModbusBaud,
        ' whose text before the first space is the baud rate, and parity is a combo index passed
        ' to checkConnected.
        Dim ra_index_s As String = ra_s.Substring(0, ra_s.IndexOf(","))
        Dim ra_index_value As Integer = Integer.Parse(ra_index_s)
        ra_s = ra_s.Substring(ra_s.IndexOf(",") + 1)
        Dim ra_baud_s As String = CStr(cmbModbusBaud.Items(ra_index_value))
        ra_baud_s = ra_baud_s.Substring(0, ra_baud_s.IndexOf(" "))
        Dim ra_parity_s As String = ra_s.Substring(0, ra_s.IndexOf(","))
        ra_s = ra_s.Substring(ra_s.IndexOf(",") + 1)
        Dim ra_addrMin As String = ra_s.Substring(0, ra_s.IndexOf("-"))
        Dim ra_addrMax As String = ra_s.Substring(ra_s.IndexOf("-") + 1)

        ' ra_newAddr is False only at the start of a range. The range limits are read then, and
        ' each later tick just moves ra_addr forward.
        If Not ra_newAddr Then
            ra_addr = CInt(ra_addrMin)
            ra_addr_max = CInt(ra_addrMax)
            ra_newAddr = True
        End If

        ' Once checkConnected answers, the search ends either way. If check_fw_rel succeeds, the
        ' combos are set from the found settings; if it fails, the FwError message appears and the
        ' wizard returns to step 1.
        If checkConnected(ricautComs(ricautIndCom), CInt(ra_baud_s), CInt(ra_parity_s), ra_addr) Then
            If check_fw_rel(ricautComs(ricautIndCom), CInt(ra_baud_s), CInt(ra_parity_s), ra_addr) Then

                Timer2.Stop()

                cmbModbusCom.Items.Clear()
                cmbModbusCom.Items.AddRange(ricautComs)
                cmbModbusCom.SelectedIndex = ricautIndCom
                cmbModbusBaud.SelectedIndex = ra_index_value
                cmbModbusParity.SelectedIndex = CInt(ra_parity_s)
                numModbusAddr.Value = ra_addr

                stato = 7
                btnIndietro.Enabled = True
                btnAvanti.Enabled = True
                nuovaTab()

                visualizzaMsg(My.Resources.ConnessoaZ + " : " + cmbModbusCom.SelectedItem + " Addr : " + _
                              String.Format("{0}", numModbusAddr.Value) + " Baud : " + ra_baud_s + " Parity : " + cmbModbusParity.SelectedItem)
                showStatoConnesso()

            Else
                visualizzaMsg(My.Resources.FwError)
                txtStato.Text = My.Resources.StNonConnesso
                stato = 1

                nuovaTab()
                btnIndietro.Enabled = True
                btnAvanti.Enabled = False
            End If
            Exit Sub
        End If

        ra_addr += 1

        ' Once past ra_addr_max, the search moves to the next ra_values entry. After the last
        ' entry it wraps to entry 0 on the next port. After the last port it reports NonTrovatoZ
        ' and stops without restarting the timer.
        If ra_addr > ra_addr_max Then


            ra_index += 1
            If ra_index = ra_values.Length Then
                ricautIndCom += 1
                If ricautIndCom = ricautComs.Length Then
                    visualizzaMsg(My.Resources.NonTrovatoZ)
                    txtStato.Text = My.Resources.StNonConnesso
                    stato = 1

                    nuovaTab()
                    btnIndietro.Enabled = True
                    btnAvanti.Enabled = False

                    Exit Sub
                End If
                ra_index = 0
            End If
            ra_newAddr = False
        End If

        Timer3.Start()

    End Sub


    ''' <summary>
    ''' stato3 runs before loadCfgDefFromFile, and nuovaTab runs last, so the step-3 page is shown
    ''' after its controls are prepared.
    ''' </summary>
    Private Sub btnNuovaCfg_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnNuovaCfg.Click
        stato = 3
        stato3()
        btnIndietro.Enabled = True
        btnAvanti.Enabled = True

        loadCfgDefFromFile()

        nuovaTab()

    End Sub

    ' SALVA CONFIGURAZIONE NEL FILE
    Private Sub btnSaveCfgFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveCfgFile.Click

        Try
            Dim f As New SaveFileDialog

            f.Title = My.Resources.SelSaveFile
            f.InitialDirectory = wkdir
            f.Filter = "(*.zpid) | *.zpid"

            If f.ShowDialog = DialogResult.OK Then

                Dim ft As String = f.FileName


                ' The file is deleted and recreated empty, so keys from an older file cannot
                ' survive into the new one. Close releases the handle that File.Create returns, so
                ' that the clsINI writes can open the file.
                If IO.File.Exists(ft) Then IO.File.Delete(ft)
                ' ricreo il file dal template
                IO.File.Create(ft).Close()
#Region "dati config"

                ' Combo boxes are stored as "text,index" through encodeCmb, and numeric controls
                ' as their Value text. Each combo box needs a selection, or encodeCmb throws and
                ' the Catch reports ErrSaveFile.
                clsINI.INI_SCRIVI(ft, sezMain, KeyCNFIN, encodeCmb(ComboBoxCNFIN))
                clsINI.INI_SCRIVI(ft, sezMain, KeyFilter, encodeCmb(ComboBoxTFILTRO))
                clsINI.INI_SCRIVI(ft, sezMain, KeyRadice, encodeCmb(ComboBoxRadice))
                clsINI.INI_SCRIVI(ft, sezMain, KeyISCAM, CStr(NumericUpDownISCAM.Value))
                clsINI.INI_SCRIVI(ft, sezMain, KeyFSCAM, CStr(NumericUpDownFSCAM.Value))
                clsINI.INI_SCRIVI(ft, sezMain, KeyISCALA, CStr(NumericUpDownISCALA.Value))
                clsINI.INI_SCRIVI(ft, sezMain, KeyFSCALA, CStr(NumericUpDownFSCALA.Value))
                clsINI.INI_SCRIVI(ft, sezMain, KeyBurnout, encodeCmb(ComboBoxBurnout))
                clsINI.INI_SCRIVI(ft, sezMain, KeyCollegamentoRTD, encodeCmb(ComboBoxCollegamentoRTD))
                clsINI.INI_SCRIVI(ft, sezMain, KeyTipoUscitaAnal, encodeCmb(ComboBoxTipoUscitaAnal))
                clsINI.INI_SCRIVI(ft, sezMain, KeyOutputHighLimit, CStr(NumericUpDownOUTHLIM.Value))
                clsINI.INI_SCRIVI(ft, sezMain, KeyOutputLowLimit, CStr(NumericUpDownOUTLLIM.Value))
                clsINI.INI_SCRIVI(ft, sezMain, KeySetpoint, CStr(NumericUpDownSetpoint.Value))
                clsINI.INI_SCRIVI(ft, sezMain, KeyGain, CStr(NumericUpDownGain.Value))
                clsINI.INI_SCRIVI(ft, sezMain, KeyDerTime, CStr(NumericUpDownDerTime.Value))
                clsINI.INI_SCRIVI(ft, sezMain, KeyIntTime, CStr(NumericUpDownIntTime.Value))
                clsINI.INI_SCRIVI(ft, sezMain, KeyManReset, CStr(NumericUpDownManReset.Value))
                clsINI.INI_SCRIVI(ft, sezMain, KeyOutputIniziale, CStr(NumericUpDownOutput.Value))
                clsINI.INI_SCRIVI(ft, sezMain, KeyTipoRegolazione, encodeCmb(ComboBoxTipoRegolazione))
                clsINI.INI_SCRIVI(ft, sezMain, KeyPIDMode, encodeCmb(ComboBoxPIDMode))
                clsINI.INI_SCRIVI(ft, sezMain, KeyTimeout, CStr(NumericUpDownTimeout.Value))
                clsINI.INI_SCRIVI(ft, sezMain, KeyTimeoutAction, encodeCmb(ComboBoxTimeoutAction))


                clsINI.INI_SCRIVI(ft, sezMain, keyModAddr, CStr(NumericUpDownModbusNewAddr.Value))
                clsINI.INI_SCRIVI(ft, sezMain, keyModBaud, encodeCmb(ComboBoxNewBaud))

                clsINI.INI_SCRIVI(ft, sezMain, keyModParity, encodeCmb(ComboBoxNewParity))
                clsINI.INI_SCRIVI(ft, sezMain, keyModResponse, encodeCmb(ComboBoxDelayModbus))


#End Region


            End If

        Catch ex As Exception
            visualizzaMsgErrore(My.Resources.ErrSaveFile, ex)
        End Try

    End Sub

    ''' <summary>
    ''' Produces "itemText,index". For example, index 2 holding "Even" gives "Even,2". SelectedIndex
    ''' -1 makes Items(-1) throw.
    ''' </summary>
    Private Function encodeCmb(ByRef c As ComboBox) As String
        Return CStr(c.Items(c.SelectedIndex)) + "," + String.Format("{0}", c.SelectedIndex)
    End Function

    ''' <summary>
    ''' Restores only the index: the text after the first comma, so "Even,2" selects 2. The stored
    ''' item text must not contain a comma, or the leftover part is not a number and CInt throws.
    ''' </summary>
    Private Sub decodeCmb(ByRef c As ComboBox, ByVal s As String)
        Dim newidx As String = s.Substring(s.IndexOf(",") + 1)
        c.SelectedIndex = CInt(newidx)

    End Sub
End Class
