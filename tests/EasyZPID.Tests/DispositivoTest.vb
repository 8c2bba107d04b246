' Lavori con lo strumento, dal form reale verso lo strumento simulato di stubs/.
Public Class DispositivoTest

    ' Connessione manuale (stato 11) con porta, baud, parita' e indirizzo scelti.
    Private Function Connetti(f As EasyZPID.Procedura_guidata, porta As String, baud As Integer, indirizzo As Integer) As List(Of String)
        ' Can start from the welcome page, the connection choice page or the manual page itself,
        ' so a failed attempt can be retried with new settings.
        If Pagina(f) Is f.TabPage35 Then f.btnAvanti.PerformClick()
        If Pagina(f) Is f.TabPage30 Then f.btnRicercaMan.PerformClick()
        Assert.Equal("TabPage1", Pagina(f).Name)
        f.cmbModbusCom.SelectedItem = porta
        ' baud is an index into cmbModbusBaud, not a rate. Parity is always set to index 0.
        f.cmbModbusBaud.SelectedIndex = baud
        f.cmbModbusParity.SelectedIndex = 0
        f.numModbusAddr.Value = indirizzo
        ' Avanti on the manual page tries to connect. The list holds the text of each message box
        ' raised, and every one is answered OK.
        Return Rispondi(DialogResult.OK, Sub() f.btnAvanti.PerformClick())
    End Function

    <Fact>
    Public Sub ConnessioneManuale()
        Using sim As New Simulatore("/dev/ttyUSB5", "--addr 3", "--baud 19200", "--fw 21")
            Dim f As EasyZPID.Procedura_guidata = Apri()
            Try
                ' Address 4 does not match the simulator's 3, so the first attempt must fail with
                ' one message and stay on the manual page. The retry with 3 then reaches
                ' TabPage27, and the status shows firmware 21.
                Assert.Contains(EasyZPID.My.Resources.NonConnessoaZ, Connetti(f, sim.Porta, 3, 4).Single())
                Assert.Equal("TabPage1", Pagina(f).Name)
                Assert.Contains(EasyZPID.My.Resources.ConnessoaZ, Connetti(f, sim.Porta, 3, 3).Single())
                Assert.Equal("TabPage27", Pagina(f).Name)
                Assert.Equal(EasyZPID.My.Resources.StConnesso & "21", f.txtStato.Text)
            Finally
                Chiudi(f)
            End Try
        End Using
    End Sub

    ' Ricerca automatica: trova lo strumento a 9600 baud indirizzo 7; Stop la ferma; senza strumento dice che non c'e'.
    <Fact>
    Public Sub RicercaAutomatica()
        Dim f As EasyZPID.Procedura_guidata = Apri()
        Try
            f.btnAvanti.PerformClick()
            Using sim As New Simulatore("/dev/ttyUSB6", "--addr 7", "--baud 9600")
                ' The search runs inside Rispondi so that its result message gets answered. It
                ' first shows TabPage31, then Attendi pumps messages for up to 30 seconds until
                ' TabPage27 appears.
                Dim visti = Rispondi(DialogResult.OK, Sub()
                                                          f.btnRicercaAut.PerformClick()
                                                          Assert.Equal("TabPage31", Pagina(f).Name)
                                                          Attendi(Function() Pagina(f) Is f.TabPage27, 30000)
                                                      End Sub)
                Assert.Contains(EasyZPID.My.Resources.ConnessoaZ, visti.Single())
                ' A successful search must leave what it found in the manual connection controls.
                Assert.Equal({sim.Porta, "9600 baud", "None", "7"}, {f.cmbModbusCom.SelectedItem, f.cmbModbusBaud.SelectedItem, f.cmbModbusParity.SelectedItem, f.numModbusAddr.Value.ToString()})
            End Using

            ' Leaving the Using block killed the simulator and deleted its port, so from here on
            ' no instrument answers.
            f.btnIndietro.PerformClick()
            f.btnRicercaAut.PerformClick()
            f.btnStopRicAut.PerformClick()
            Assert.Equal("TabPage30", Pagina(f).Name)
            ' Stop must return to the search page and turn off Timer3 right away.
            Assert.False(f.Timer3.Enabled)

            Dim nessuno = Rispondi(DialogResult.OK, Sub()
                                                        f.btnRicercaAut.PerformClick()
                                                        ' With no instrument present, Attendi allows two
                                                        ' minutes for the search to give up and return to
                                                        ' TabPage30.
                                                        Attendi(Function() Pagina(f) Is f.TabPage30, 120000)
                                                    End Sub)
            Assert.Contains(EasyZPID.My.Resources.NonTrovatoZ, nessuno.Single())
        Finally
            Chiudi(f)
        End Try
    End Sub

    ' Fuori linea: i tasti dello strumento sono spenti; Invia cerca lo strumento a 2400 baud, indirizzo 1, e invia.
    <Fact>
    Public Sub InvioFuoriLinea()
        Using sim As New Simulatore("/dev/ttyUSB9")
            Dim f As EasyZPID.Procedura_guidata = Apri()
            Try
                f.btnAvanti.PerformClick()
                f.btnOffline.PerformClick()
                Assert.False(f.btnTestCfg.Enabled Or f.btnLoadStrum.Enabled)
                f.btnNuovaCfg.PerformClick()
                ' Index 2 is the input type that a file saves as "uA,2".
                f.ComboBoxCNFIN.SelectedIndex = 2
                For i As Integer = 1 To 4
                    f.btnAvanti.PerformClick()
                Next
                ' The simulator runs with no options, and the offline send looks for the
                ' instrument at 2400 baud, address 1.
                Assert.Contains(EasyZPID.My.Resources.SendOk, Rispondi(DialogResult.OK, Sub() f.Btn_InviaCfg.PerformClick()).Single())
                Assert.Equal(&H300, sim.Registri(1, 1, 2400, 1)(0))
            Finally
                Chiudi(f)
            End Try
        End Using
    End Sub

    ' Invio di una configurazione diversa dai default in ogni campo, rilettura dallo strumento, Cambia;
    ' poi invio da pagina 9 e invio a piu' strumenti con il nuovo indirizzo; se fallisce si torna allo stato 11.
    <Fact>
    Public Sub InvioRiletturaEInvioMultiplo()
        ' Not in a Using block, because the test kills the simulator halfway through. Finally
        ' disposes it again in case the test failed before that point.
        Dim sim As New Simulatore("/dev/ttyUSB8")
        Dim f As EasyZPID.Procedura_guidata = Apri()
        Try
            Connetti(f, sim.Porta, 0, 1)
            f.btnNuovaCfg.PerformClick()
            Dim combo() As ComboBox = {f.ComboBoxCNFIN, f.ComboBoxTFILTRO, f.ComboBoxRadice, f.ComboBoxBurnout, f.ComboBoxCollegamentoRTD,
                f.ComboBoxTipoUscitaAnal, f.ComboBoxTipoRegolazione, f.ComboBoxPIDMode, f.ComboBoxTimeoutAction,
                f.ComboBoxNewBaud, f.ComboBoxNewParity, f.ComboBoxDelayModbus}
            ' indici and valori are parallel to combo and numeri: one entry per control, in the
            ' same order.
            Dim indici() As Integer = {4, 3, 1, 1, 1, 1, 1, 0, 1, 5, 2, 1}
            Dim numeri() As NumericUpDown = {f.NumericUpDownISCAM, f.NumericUpDownFSCAM, f.NumericUpDownISCALA, f.NumericUpDownFSCALA,
                f.NumericUpDownOUTHLIM, f.NumericUpDownOUTLLIM, f.NumericUpDownSetpoint, f.NumericUpDownGain, f.NumericUpDownDerTime,
                f.NumericUpDownIntTime, f.NumericUpDownManReset, f.NumericUpDownOutput, f.NumericUpDownTimeout, f.NumericUpDownModbusNewAddr}
            Dim valori() As Decimal = {-150D, 2000D, -10D, 500D, 95.5D, 4.25D, 37.5D, 2.5D, 1.2D, 120D, 3.75D, 12.34D, 12.5D, 17D}
            Dim fissa = Sub()
                            For i As Integer = 0 To combo.Length - 1 : combo(i).SelectedIndex = indici(i) : Next
                            For i As Integer = 0 To numeri.Length - 1 : numeri(i).Value = valori(i) : Next
                        End Sub
            fissa()
            For i As Integer = 1 To 4
                f.btnAvanti.PerformClick()
            Next
            Assert.Contains(EasyZPID.My.Resources.SendOk, Rispondi(DialogResult.OK, Sub() f.Btn_InviaCfg.PerformClick()).Single())

            ' di nuovo i default, poi Carica dallo strumento
            f.ButtonTornaMenuCfg.PerformClick()
            ' Nuova configurazione reloads default.zpid, so the controls no longer hold the values
            ' that were sent.
            f.btnNuovaCfg.PerformClick()
            For i As Integer = 1 To 4
                f.btnAvanti.PerformClick()
            Next
            f.ButtonTornaMenuCfg.PerformClick()
            f.btnModCfg.PerformClick()
            ' The input type must differ from the sent index 4 here, or the load below would prove
            ' nothing.
            Assert.NotEqual(indici(0), f.ComboBoxCNFIN.SelectedIndex)
            Assert.Contains(EasyZPID.My.Resources.ReadOk, Rispondi(DialogResult.OK, Sub() f.btnLoadStrum.PerformClick()).Single())
            Assert.Equal("TabPage29", Pagina(f).Name)
            ' Every sent index and value must come back from the instrument exactly, decimals such
            ' as 12.34 and 4.25 included.
            Assert.Equal(indici, combo.Select(Function(c) c.SelectedIndex).ToArray())
            Assert.Equal(valori, numeri.Select(Function(n) n.Value).ToArray())

            Assert.Contains(EasyZPID.My.Resources.SendOk, Rispondi(DialogResult.OK, Sub() f.btnSendStrum.PerformClick()).Single())
            f.btnSendMultipleStrum.PerformClick()
            Assert.Equal("TabPage10", Pagina(f).Name)
            f.numAddrSendMult.Value = 5
            Assert.Contains(EasyZPID.My.Resources.SendOk, Rispondi(DialogResult.OK, Sub() f.btn_sendClone.PerformClick()).Single())
            ' 5 + 5 * 256 = 1285, so register 8 must hold 5 in both its low byte and its high byte
            ' after the clone send.
            Assert.Equal(5 + 5 * 256, sim.Registri(8, 1, 2400, 1)(0))

            sim.Dispose()
            ' With the simulator gone, the clone send must fail. First is used because more than
            ' one message may appear, and the wizard must fall back to the manual page.
            Assert.Contains(EasyZPID.My.Resources.SendErr, Rispondi(DialogResult.OK, Sub() f.btn_sendClone.PerformClick()).First())
            Assert.Equal("TabPage1", Pagina(f).Name)
        Finally
            Chiudi(f)
            sim.Dispose()
        End Try
    End Sub

    ' Prova dal vivo: ogni secondo uscita, letture e LED seguono lo strumento; modo, uscita manuale,
    ' setpoint, guadagno, integrale e derivativo vanno allo strumento; Indietro ferma la lettura.
    <Fact>
    Public Sub ProvaDalVivo()
        Using sim As New Simulatore("/dev/ttyUSB7", "--reg 18=1234", "--reg 19=321", "--reg 20=654", "--reg 21=2560")
            Dim f As EasyZPID.Procedura_guidata = Apri()
            Try
                Connetti(f, sim.Porta, 0, 1)
                f.btnTestCfg.PerformClick()
                Assert.Equal("TabPage33", Pagina(f).Name)
                ' The value 1234 in register 18 is shown as "12.34", that is, divided by 100 with
                ' two decimals. Attendi allows five seconds for the first reading.
                Assert.True(Attendi(Function() f.TextBoxOutput.Text = "12.34", 5000))
                Assert.Equal({"321", "654"}, {f.TextBoxValut.Text, f.TextBoxVallin.Text})
                Dim acceso As Color = EasyZPID.My.Resources.led_acceso.GetPixel(0, 0)
                ' A LED counts as lit when the top-left pixel of its image equals that of
                ' led_acceso. The preset value 2560 must light overflow and burnout but not
                ' underflow.
                Assert.Equal({True, False, True}, {f.PictureBoxInputOverflow, f.PictureBoxInputUnderflow, f.PictureBoxBurnoutSensore}.Select(
                             Function(p) CType(p.BackgroundImage, Bitmap).GetPixel(0, 0) = acceso).ToArray())

                f.ComboBoxPIDModeTest.SelectedIndex = 1
                f.NumericUpDownManualOutputTest.Value = 45
                f.ButtonInviaModeTest.PerformClick()
                Assert.True(Attendi(Function() f.TextBoxOutput.Text = "45.00", 5000))
                f.NumericUpDownSetpointTest.Value = 25.5D
                f.NumericUpDownProporzionaleTest.Value = 1.5D
                f.NumericUpDownIntegraleTest.Value = 300
                f.NumericUpDownDerivativoTest.Value = 7
                f.Button1.PerformClick()
                f.btnIndietro.PerformClick()
                ' Indietro must stop the periodic reading driven by Timer4 and return to
                ' TabPage27.
                Assert.False(f.Timer4.Enabled)
                Assert.Equal("TabPage27", Pagina(f).Name)
                Dim r() As Integer = sim.Registri(10, 5, 2400, 1)
                ' Bit 1024 of register 10 must be set after manual mode is sent.
                Assert.NotEqual(0, r(0) And 1024)
                ' Registers 11 to 14 hold scaled values: 25.5 becomes 2550 (×100), 1.5 becomes 15
                ' and 7 becomes 70 (×10), and 300 stays 300.
                Assert.Equal({2550, 15, 300, 70}, r.Skip(1).ToArray())
            Finally
                Chiudi(f)
            End Try
        End Using
    End Sub
End Class
