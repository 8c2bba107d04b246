''' <summary>
''' Checks that a new offline configuration fills the form from default.zpid and that Avanti walks
''' the wizard pages. Each combo box is compared with its INI value, stored as "item,index", and
''' each numeric box with the decimal value of its key. The input-type combo is then switched to
''' check which groups it enables. Four Avanti clicks must then visit pages 3, 4, 7 and 26 in that
''' order.
''' </summary>
Public Class ConfigurazioneTest

    ' Nuova configurazione: i controlli prendono i valori di default.zpid, stato3 abilita i gruppi
    ' dell'ingresso scelto e Avanti percorre le pagine 3, 4, 5, 12, 6.
    <Fact>
    Public Sub NuovaConfigurazioneCaricaIDefaultEPercorreLePagine()
        Dim f As EasyZPID.Procedura_guidata = Apri()
        Try
            ' Avanti leaves the welcome page, Offline skips connecting, and Nuova configurazione
            ' loads the defaults into the controls.
            f.btnAvanti.PerformClick()
            f.btnOffline.PerformClick()
            f.btnNuovaCfg.PerformClick()
            Assert.Equal("TabPage2", Pagina(f).Name)

            Dim ini As String = EasyZPID.Procedura_guidata.default_ini
            Dim combo As New Dictionary(Of String, ComboBox) From {
                {"INPUT TYPE", f.ComboBoxCNFIN}, {"FILTER", f.ComboBoxTFILTRO}, {"RADIX", f.ComboBoxRadice},
                {"BURNOUT", f.ComboBoxBurnout}, {"NR WIRES CONNECTIONS", f.ComboBoxCollegamentoRTD},
                {"OUTPUT TYPE", f.ComboBoxTipoUscitaAnal}, {"REGOLATION TYPE", f.ComboBoxTipoRegolazione},
                {"PID MODE", f.ComboBoxPIDMode}, {"TIMEOUT ACTION", f.ComboBoxTimeoutAction},
                {"MODBUS BAUD", f.ComboBoxNewBaud}, {"MODBUS PARITY", f.ComboBoxNewParity}, {"MODBUS RESPONSE", f.ComboBoxDelayModbus}}
            For Each c In combo
                Dim v As String = EasyZPID.clsINI.INI_LEGGI(ini, "CONFIGURATION", c.Key, "")
                ' The stored value must equal the selected item text and index joined by a comma,
                ' such as "uA,2" for index 2. A missing key returns "", which never matches.
                Assert.Equal(v, c.Value.SelectedItem & "," & c.Value.SelectedIndex)
            Next
            Dim numeri As New Dictionary(Of String, NumericUpDown) From {
                {"MEASURE START SCALE", f.NumericUpDownISCAM}, {"MEASURE FULL SACALE", f.NumericUpDownFSCAM},
                {"USER START SCALE", f.NumericUpDownISCALA}, {"USER FULL SCALE", f.NumericUpDownFSCALA},
                {"OUTPUT HIGHER LIMIT", f.NumericUpDownOUTHLIM}, {"OUTPUT LOWER LIMIT", f.NumericUpDownOUTLLIM},
                {"SETPOINT", f.NumericUpDownSetpoint}, {"GAIN", f.NumericUpDownGain}, {"DERIVATIVE TIME", f.NumericUpDownDerTime},
                {"INTEGRAL TIME", f.NumericUpDownIntTime}, {"MANUAL RESET", f.NumericUpDownManReset},
                {"START OUTPUT", f.NumericUpDownOutput}, {"TIMEOUT", f.NumericUpDownTimeout}, {"MODBUS ADDRESS", f.NumericUpDownModbusNewAddr}}
            For Each n In numeri
                ' If a key is missing, CDec of the empty default throws, so every listed key must
                ' exist in default.zpid.
                Assert.Equal(CDec(EasyZPID.clsINI.INI_LEGGI(ini, "CONFIGURATION", n.Key, "")), n.Value.Value)
            Next

            ' mV: scala e radice; sensore RTD (indice 3): gruppo RTD con il numero di fili.
            f.ComboBoxCNFIN.SelectedIndex = 0
            Assert.True(f.DratefenGroupBoxScale.Enabled And f.DratefenGroupBoxRadice.Enabled)
            Assert.False(f.DratefenGroupBoxRTD.Enabled Or f.DratefenGroupBoxSensoreTemperatura.Enabled)
            Assert.Equal("mV", f.TextBoxUnitaMisuraInizioScala.Text)
            f.ComboBoxCNFIN.SelectedIndex = 3
            Assert.True(f.DratefenGroupBoxRTD.Enabled And f.DratefenGroupBoxSensoreTemperatura.Enabled And f.ComboBoxCollegamentoRTD.Enabled)
            Assert.False(f.DratefenGroupBoxScale.Enabled Or f.DratefenGroupBoxRadice.Enabled)
            ' For index 5 only the wire-count combo is checked; it must be disabled.
            f.ComboBoxCNFIN.SelectedIndex = 5
            Assert.False(f.ComboBoxCollegamentoRTD.Enabled)

            Dim pagine As New List(Of String)
            ' The page is read after each click, so the list records every page visited, not just
            ' the last one.
            For i As Integer = 1 To 4
                f.btnAvanti.PerformClick()
                pagine.Add(Pagina(f).Name)
            Next
            Assert.Equal({"TabPage3", "TabPage4", "TabPage7", "TabPage26"}, pagine.ToArray())
        Finally
            Chiudi(f)
        End Try
    End Sub
End Class
