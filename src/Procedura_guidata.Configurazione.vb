' Moves the instrument configuration between the wizard's controls, .zpid files read through
' INI_LEGGI, and the instrument itself over Modbus RTU. The file loaders read one key per control
' from section sezMain. receiveModbus reads three holding-register blocks and decodes them into
' the same controls. sendModbus encodes those controls and writes them one register at a time,
' each at the read address plus 64, then writes 1 to register 21. Both Modbus paths open the
' shared mCom port from the cmbModbus* selections, hand it to mRtu, and close it on success or
' through their error helpers. The button handlers set the shared wizard state stato and call
' nuovaTab to show the matching page.
Imports System.IO.Ports

Partial Public Class Procedura_guidata
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills every configuration control from a user-chosen .zpid file, in the same key order as
    ''' loadCfgDefFromFile. Combo values go through decodeCmb, and numeric values are assigned
    ''' directly. A value that cannot convert to Decimal, or falls outside a NumericUpDown's
    ''' Minimum..Maximum, throws and stops the load at that field; fields already set keep their new
    ''' values and the Catch shows ErrLoadFile.
    ''' </summary>
    Private Sub btnLoadFile_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnLoadFile.Click
        Try
            Dim openFileDialog1 As New OpenFileDialog

            'Imposta le proprietà della finestra di dialogo
            openFileDialog1.CheckFileExists = True
            openFileDialog1.Multiselect = False
            openFileDialog1.Title = My.Resources.SelLoadFile
            openFileDialog1.InitialDirectory = wkdir
            openFileDialog1.Filter = "(*.zpid) | *.zpid"

            'Apre finestra di dialogo
            If openFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
                Dim filename As String
                Dim section As String

                filename = openFileDialog1.FileName
                section = sezMain


                NumericUpDownModbusNewAddr.Value = INI_LEGGI(filename, section, keyModAddr, "") 'indirizzo modbus dello strumento
                decodeCmb(ComboBoxNewBaud, INI_LEGGI(filename, section, keyModBaud, ""))
                decodeCmb(ComboBoxNewParity, INI_LEGGI(filename, section, keyModParity, ""))
                decodeCmb(ComboBoxDelayModbus, INI_LEGGI(filename, section, keyModResponse, ""))
                decodeCmb(ComboBoxCNFIN, INI_LEGGI(filename, section, KeyCNFIN, ""))
                decodeCmb(ComboBoxTFILTRO, INI_LEGGI(filename, section, KeyFilter, ""))
                decodeCmb(ComboBoxRadice, INI_LEGGI(filename, section, KeyRadice, ""))
                NumericUpDownFSCAM.Value = INI_LEGGI(filename, section, KeyFSCAM, "")
                NumericUpDownISCAM.Value = INI_LEGGI(filename, section, KeyISCAM, "")
                NumericUpDownISCALA.Value = INI_LEGGI(filename, section, KeyISCALA, "")
                NumericUpDownFSCALA.Value = INI_LEGGI(filename, section, KeyFSCALA, "")
                decodeCmb(ComboBoxBurnout, INI_LEGGI(filename, section, KeyBurnout, ""))
                decodeCmb(ComboBoxCollegamentoRTD, INI_LEGGI(filename, section, KeyCollegamentoRTD, ""))
                decodeCmb(ComboBoxTipoUscitaAnal, INI_LEGGI(filename, section, KeyTipoUscitaAnal, ""))
                NumericUpDownOUTHLIM.Value = INI_LEGGI(filename, section, KeyOutputHighLimit, "")
                NumericUpDownOUTLLIM.Value = INI_LEGGI(filename, section, KeyOutputLowLimit, "")
                NumericUpDownSetpoint.Value = INI_LEGGI(filename, section, KeySetpoint, "")
                NumericUpDownGain.Value = INI_LEGGI(filename, section, KeyGain, "")
                NumericUpDownDerTime.Value = INI_LEGGI(filename, section, KeyDerTime, "")
                NumericUpDownIntTime.Value = INI_LEGGI(filename, section, KeyIntTime, "")
                NumericUpDownManReset.Value = INI_LEGGI(filename, section, KeyManReset, "")
                NumericUpDownOutput.Value = INI_LEGGI(filename, section, KeyOutputIniziale, "")
                decodeCmb(ComboBoxTipoRegolazione, INI_LEGGI(filename, section, KeyTipoRegolazione, ""))
                decodeCmb(ComboBoxPIDMode, INI_LEGGI(filename, section, KeyPIDMode, ""))
                NumericUpDownTimeout.Value = INI_LEGGI(filename, section, KeyTimeout, "")
                decodeCmb(ComboBoxTimeoutAction, INI_LEGGI(filename, section, KeyTimeoutAction, ""))

                ' State 9 is the same page reached after a successful instrument read in
                ' btnLoadStrum_Click, so a configuration loaded from file is handled from here
                ' like one read from the instrument.
                stato = 9
                nuovaTab()
                btnIndietro.Enabled = True
                btnAvanti.Enabled = False
            End If
        Catch ex As Exception
            visualizzaMsgErrore(My.Resources.ErrLoadFile, ex)
        End Try

    End Sub

    ''' <summary>
    ''' Performs the same field-by-field load as btnLoadFile_Click, but from default_ini and with no
    ''' dialog. On failure it shows ErrLoadFileDef, leaves stato and the page unchanged, and keeps
    ''' any fields loaded before the failing key.
    ''' </summary>
    Private Sub loadCfgDefFromFile()
        Try
            Dim filename As String
            Dim section As String
            filename = default_ini
            section = sezMain


            NumericUpDownModbusNewAddr.Value = INI_LEGGI(filename, section, keyModAddr, "") 'indirizzo modbus dello strumento
            decodeCmb(ComboBoxNewBaud, INI_LEGGI(filename, section, keyModBaud, ""))
            decodeCmb(ComboBoxNewParity, INI_LEGGI(filename, section, keyModParity, ""))
            decodeCmb(ComboBoxDelayModbus, INI_LEGGI(filename, section, keyModResponse, ""))
            decodeCmb(ComboBoxCNFIN, INI_LEGGI(filename, section, KeyCNFIN, ""))
            decodeCmb(ComboBoxTFILTRO, INI_LEGGI(filename, section, KeyFilter, ""))
            decodeCmb(ComboBoxRadice, INI_LEGGI(filename, section, KeyRadice, ""))
            NumericUpDownFSCAM.Value = INI_LEGGI(filename, section, KeyFSCAM, "")
            NumericUpDownISCAM.Value = INI_LEGGI(filename, section, KeyISCAM, "")
            NumericUpDownISCALA.Value = INI_LEGGI(filename, section, KeyISCALA, "")
            NumericUpDownFSCALA.Value = INI_LEGGI(filename, section, KeyFSCALA, "")
            decodeCmb(ComboBoxBurnout, INI_LEGGI(filename, section, KeyBurnout, ""))
            decodeCmb(ComboBoxCollegamentoRTD, INI_LEGGI(filename, section, KeyCollegamentoRTD, ""))
            decodeCmb(ComboBoxTipoUscitaAnal, INI_LEGGI(filename, section, KeyTipoUscitaAnal, ""))
            NumericUpDownOUTHLIM.Value = INI_LEGGI(filename, section, KeyOutputHighLimit, "")
            NumericUpDownOUTLLIM.Value = INI_LEGGI(filename, section, KeyOutputLowLimit, "")
            NumericUpDownSetpoint.Value = INI_LEGGI(filename, section, KeySetpoint, "")
            NumericUpDownGain.Value = INI_LEGGI(filename, section, KeyGain, "")
            NumericUpDownDerTime.Value = INI_LEGGI(filename, section, KeyDerTime, "")
            NumericUpDownIntTime.Value = INI_LEGGI(filename, section, KeyIntTime, "")
            NumericUpDownManReset.Value = INI_LEGGI(filename, section, KeyManReset, "")
            NumericUpDownOutput.Value = INI_LEGGI(filename, section, KeyOutputIniziale, "")
            decodeCmb(ComboBoxTipoRegolazione, INI_LEGGI(filename, section, KeyTipoRegolazione, ""))
            decodeCmb(ComboBoxPIDMode, INI_LEGGI(filename, section, KeyPIDMode, ""))
            NumericUpDownTimeout.Value = INI_LEGGI(filename, section, KeyTimeout, "")
            decodeCmb(ComboBoxTimeoutAction, INI_LEGGI(filename, section, KeyTimeoutAction, ""))

        Catch ex As Exception
            visualizzaMsgErrore(My.Resources.ErrLoadFileDef, ex)
        End Try

    End Sub


    ''' <summary>
    ''' Moves to the test page (state 10) and starts Timer4, after the test mode combo has been set
    ''' to its first entry.
    ''' </summary>
    Private Sub btnTestCfg_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnTestCfg.Click
        stato = 10
        nuovaTab()
        btnAvanti.Enabled = False
        btnIndietro.Enabled = True
        ComboBoxPIDModeTest.SelectedIndex = 0 'forza il tipo di regolazione manuale
        Timer4.Start()

    End Sub


    ''' <summary>
    ''' Splits a 32-bit value into two 16-bit registers, high word first. For example, v = 70000
    ''' gives reply(ind) = 1 and reply(ind + 1) = 4464; getUnsignedLong rebuilds the value from the
    ''' same layout.
    ''' </summary>
    Private Sub setUnsignedLong(ByRef reply() As Integer, ByVal ind As Integer, ByVal v As ULong)
        reply(ind) = v \ 65536
        reply(ind + 1) = v Mod 65536
    End Sub

    ''' <summary>
    ''' Writes the configuration to the instrument at the address in numModbusAddr, one register per
    ''' field, and returns True only if every checked write got a reply. sh = False suppresses both
    ''' the success and error messages; pBar is advanced at fixed checkpoints. Each value goes to
    ''' the register receiveModbus reads plus 64 (for example 65 here, 1 there), with the inverse
    ''' scaling, so a send followed by a read reproduces the controls.
    ''' </summary>
    Public Function sendModbus(ByRef pBar As ProgressBar, Optional ByVal sh As Boolean = True) As Boolean
        Try
            'comunica con lo strumento via Modbus
            Dim baud As String
            Dim parit As System.IO.Ports.Parity


            ' The port is closed first so the new baud and parity settings take effect even if an
            ' earlier exchange left it open.
            If mCom.Serial_isOpen Then
                mCom.Serial_Close()
            End If
            ' The baud item text is cut at its first space, so an item like "9600 bps" would give
            ' "9600". An item with no space makes Substring throw, which ends in sendModbusError.
            baud = cmbModbusBaud.Items.Item(cmbModbusBaud.SelectedIndex)
            baud = baud.Substring(0, baud.IndexOf(" "))

            ' Parity index mapping is 0 = None, 2 = Even, any other index = Odd; receiveModbus
            ' uses the same mapping.
            If cmbModbusParity.SelectedIndex = 0 Then
                parit = System.IO.Ports.Parity.None
            ElseIf cmbModbusParity.SelectedIndex = 2 Then
                parit = System.IO.Ports.Parity.Even
            Else
                parit = System.IO.Ports.Parity.Odd
            End If
            mCom.Serial_Open(cmbModbusCom.Items.Item(cmbModbusCom.SelectedIndex), baud, parit, 8, System.IO.Ports.StopBits.One, 300, System.IO.Ports.Handshake.None)

            mRtu.Modbus_setSerial(mCom)
            mRtu.nRetry = 3
            ' This is the instrument's current address; the new address chosen in
            ' NumericUpDownModbusNewAddr only reaches the instrument through register 72.
            mRtu.Address = numModbusAddr.Value
            mRtu.Timeout = 1000

            Dim wreply() As Integer = {0}
            'Indirizzo modbus
            wreply(0) = NumericUpDownModbusNewAddr.Value
            wreply(0) = wreply(0) + ComboBoxNewBaud.SelectedIndex * 256
            ' A zero-length reply means the write got no valid answer. The port is closed via
            ' sendModbusError and the send stops, so registers already written keep their new
            ' values.
            If mRtu.Write_Single_Register(72, wreply(0)).Length = 0 Then
                sendModbusError(Nothing, sh)
                Return False
            End If
            pBar.Value = 8


            ' The CNFIN index is stored plus one in the high byte and the filter index in the low
            ' byte. For example, CNFIN index 2 with filter index 3 gives 3 * 256 + 3 = 771;
            ' receiveModbus subtracts the 1 again.
            wreply(0) = (ComboBoxCNFIN.SelectedIndex + 1) * &H100
            wreply(0) = wreply(0) + ComboBoxTFILTRO.SelectedIndex
            If mRtu.Write_Single_Register(65, wreply(0)).Length = 0 Then
                sendModbusError(Nothing, sh)
                Return False
            End If
            pBar.Value = 16

            ' Scale limits go through Int32_To_UnsignedShort so negative values fit a 16-bit
            ' register; receiveModbus restores the sign with getint.
            wreply(0) = Int32_To_UnsignedShort(NumericUpDownFSCAM.Value)
            If mRtu.Write_Single_Register(66, wreply(0)).Length = 0 Then
                sendModbusError(Nothing, sh)
                Return False
            End If

            wreply(0) = Int32_To_UnsignedShort(NumericUpDownISCAM.Value)
            If mRtu.Write_Single_Register(67, wreply(0)).Length = 0 Then
                sendModbusError(Nothing, sh)
                Return False
            End If
            wreply(0) = Int32_To_UnsignedShort(NumericUpDownFSCALA.Value)
            If mRtu.Write_Single_Register(68, wreply(0)).Length = 0 Then
                sendModbusError(Nothing, sh)
                Return False
            End If
            wreply(0) = Int32_To_UnsignedShort(NumericUpDownISCALA.Value)
            If mRtu.Write_Single_Register(69, wreply(0)).Length = 0 Then
                sendModbusError(Nothing, sh)
                Return False
            End If

            pBar.Value = 24

            ' The timeout is sent in tenths, so 2.5 becomes 25 and is read back as 25 / 10.
            ' Assigning the Decimal product to Integer rounds away any further digits.
            wreply(0) = NumericUpDownTimeout.Value * 10
            If mRtu.Write_Single_Register(73, wreply(0)).Length = 0 Then
                sendModbusError(Nothing, sh)
                Return False
            End If


            pBar.Value = 32

            ' Register 74 is a bit field. Value 4 holds the response delay, 8 means any parity and
            ' 16 means even parity. One bit each from 256 to 16384 holds root, burnout, PID mode,
            ' regulation type, timeout action, analog output type and RTD connection. For example,
            ' delay index 1, even parity (index 2) and root index 1 give 4 + 8 + 16 + 256 = 284;
            ' odd parity (index 1) sets only 8.
            wreply(0) = ComboBoxDelayModbus.SelectedIndex * 4
            If ComboBoxNewParity.SelectedIndex > 0 Then
                wreply(0) = wreply(0) + 8
            End If
            If ComboBoxNewParity.SelectedIndex = 2 Then
                wreply(0) = wreply(0) + 16
            End If
            wreply(0) = wreply(0) + ComboBoxRadice.SelectedIndex * 256
            wreply(0) = wreply(0) + ComboBoxBurnout.SelectedIndex * 512
            wreply(0) = wreply(0) + ComboBoxPIDMode.SelectedIndex * 1024
            wreply(0) = wreply(0) + ComboBoxTipoRegolazione.SelectedIndex * 2048
            wreply(0) = wreply(0) + ComboBoxTimeoutAction.SelectedIndex * 4096
            wreply(0) = wreply(0) + ComboBoxTipoUscitaAnal.SelectedIndex * 8192
            wreply(0) = wreply(0) + ComboBoxCollegamentoRTD.SelectedIndex * 16384
            If mRtu.Write_Single_Register(74, wreply(0)).Length = 0 Then
                sendModbusError(Nothing, sh)
                Return False
            End If

            pBar.Value = 40

            ' Setpoint, manual reset, output limits and output are sent in hundredths, gain and
            ' derivative time in tenths, and integral time unscaled; receiveModbus divides by the
            ' same factors.
            wreply(0) = NumericUpDownSetpoint.Value * 100
            If mRtu.Write_Single_Register(75, wreply(0)).Length = 0 Then
                sendModbusError(Nothing, sh)
                Return False
            End If
            wreply(0) = NumericUpDownGain.Value * 10
            If mRtu.Write_Single_Register(76, wreply(0)).Length = 0 Then
                sendModbusError(Nothing, sh)
                Return False
            End If
            wreply(0) = NumericUpDownIntTime.Value
            If mRtu.Write_Single_Register(77, wreply(0)).Length = 0 Then
                sendModbusError(Nothing, sh)
                Return False
            End If

            wreply(0) = NumericUpDownDerTime.Value * 10
            If mRtu.Write_Single_Register(78, wreply(0)).Length = 0 Then
                sendModbusError(Nothing, sh)
                Return False
            End If
            wreply(0) = NumericUpDownManReset.Value * 100
            If mRtu.Write_Single_Register(79, wreply(0)).Length = 0 Then
                sendModbusError(Nothing, sh)
                Return False
            End If
            wreply(0) = NumericUpDownOUTHLIM.Value * 100
            If mRtu.Write_Single_Register(80, wreply(0)).Length = 0 Then
                sendModbusError(Nothing, sh)
                Return False
            End If
            wreply(0) = NumericUpDownOUTLLIM.Value * 100
            If mRtu.Write_Single_Register(81, wreply(0)).Length = 0 Then
                sendModbusError(Nothing, sh)
                Return False
            End If
            wreply(0) = NumericUpDownOutput.Value * 100
            If mRtu.Write_Single_Register(82, wreply(0)).Length = 0 Then
                sendModbusError(Nothing, sh)
                Return False
            End If

            ' Unlike the writes above, this write's reply is not tested, so the returned result
            ' depends only on the earlier writes.
            pBar.Value = 90
            ' Bit of Writing cfg = 0x0001
            mRtu.Write_Single_Register(21, 1)


            pBar.Value = 100
            'comunica con lo strumento via Modbus
            mCom.Serial_Close()
            If (sh) Then
                visualizzaMsg(My.Resources.SendOk)
            End If
            Return True
        Catch ex As Exception
            ' Exceptions from opening the port, parsing text or converting values end here, with
            ' the port closed and the error shown only when sh is True.
            sendModbusError(ex, sh)
            Return False
        End Try


    End Function

    ''' <summary>
    ''' Rebuilds a Single from two registers, with the high word at ind, laying the bytes out low
    ''' byte first as BitConverter.ToSingle reads them on little-endian machines. For example,
    ''' registers 16256 and 0 give bytes 00 00 80 3F, which is 1.0. An empty reply yields 0.0.
    ''' </summary>
    Private Function getFloat(ByRef reply() As Integer, ByVal ind As Integer) As Single
        Dim sb() As Byte = {0, 0, 0, 0}

        If reply.Length <> 0 Then
            sb(1) = reply(ind + 1) \ 256
            sb(0) = reply(ind + 1) Mod 256
            sb(3) = reply(ind) \ 256
            sb(2) = reply(ind) Mod 256

            Return (BitConverter.ToSingle(sb, 0))
        Else
            Return (0.0)
        End If

    End Function

    ''' <summary>
    ''' Inverse of getFloat: the low word of s goes to ind + 1 and the high word to ind, so 1.0
    ''' yields 16256 at ind and 0 at ind + 1.
    ''' </summary>
    Private Sub setFloat(ByRef reply() As Integer, ByVal ind As Integer, ByVal s As Single)
        Dim sb() As Byte

        sb = BitConverter.GetBytes(s)
        reply(ind + 1) = sb(1) * 256 + sb(0)
        reply(ind) = sb(3) * 256 + sb(2)

    End Sub


    ''' <summary>
    ''' Shared failure path for sendModbus: it frees the serial port for the next attempt and, only
    ''' when sh is True, shows SendErr with ex, which is Nothing when a reply was missing.
    ''' </summary>
    Private Sub sendModbusError(ByRef ex As Exception, ByVal sh As Boolean)
        If mCom.Serial_isOpen Then
            mCom.Serial_Close()
        End If
        If (sh) Then
            visualizzaMsgErrore(My.Resources.SendErr, ex)
        End If
    End Sub

    ''' <summary>
    ''' Reads the configuration from the instrument. Both load buttons stay disabled during the
    ''' read, which runs on the UI thread, and are enabled again whatever the outcome.
    ''' </summary>
    Private Sub btnLoadStrum_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnLoadStrum.Click
        btnLoadFile.Enabled = False
        btnLoadStrum.Enabled = False
        pBar2.Value = 0
        pBar2.Visible = True

        If receiveModbus() Then
            'comunica al Timer3 che lo strumento e' stato letto
            stato = 9
            nuovaTab()
            btnIndietro.Enabled = True
            btnAvanti.Enabled = False
        Else
            ' On failure the wizard returns to state 1, the not-connected state, instead of the
            ' loaded-configuration page.
            stato = 1
            txtStato.Text = My.Resources.StNonConnesso
            nuovaTab()
            btnIndietro.Enabled = True
            btnAvanti.Enabled = False
        End If

        btnLoadFile.Enabled = True
        btnLoadStrum.Enabled = True
        pBar2.Value = 0
        pBar2.Visible = False

    End Sub


    ''' <summary>
    ''' Joins two 16-bit registers, high word first: 1 and 4464 give 65536 + 4464 = 70000. The Long
    ''' literal makes the product 64-bit, so high words above 32767 do not overflow Integer.
    ''' </summary>
    Private Function getUnsignedLong(ByRef reply() As Integer, ByVal ind As Integer) As ULong
        Return (reply(ind) * 65536L + reply(ind + 1))

    End Function

    ''' <summary>
    ''' Reads registers 1-5, 8-13 and 14-18 and decodes them into the same controls that sendModbus
    ''' encodes. It returns False on a missing reply or any exception. A value that gives an invalid
    ''' SelectedIndex, or falls outside a NumericUpDown's range, throws and ends in rcvModbusError;
    ''' controls set before it keep their new values.
    ''' </summary>
    Private Function receiveModbus() As Boolean
        Try
            'comunica con lo strumento Modbus
            Dim baud As String
            Dim parit As System.IO.Ports.Parity

            If mCom.Serial_isOpen Then
                mCom.Serial_Close()
            End If
            baud = cmbModbusBaud.Items.Item(cmbModbusBaud.SelectedIndex)
            baud = baud.Substring(0, baud.IndexOf(" "))
            If cmbModbusParity.SelectedIndex = 0 Then
                parit = System.IO.Ports.Parity.None
            ElseIf cmbModbusParity.SelectedIndex = 2 Then
                parit = System.IO.Ports.Parity.Even
            Else
                parit = System.IO.Ports.Parity.Odd
            End If

            mCom.Serial_Open(cmbModbusCom.Items.Item(cmbModbusCom.SelectedIndex), baud, parit, 8, System.IO.Ports.StopBits.One, 300, System.IO.Ports.Handshake.None)

            mRtu.Modbus_setSerial(mCom)
            mRtu.nRetry = 3
            mRtu.Address = numModbusAddr.Value
            ' Reads wait 600 here, against 1000 in sendModbus.
            mRtu.Timeout = 600

            Dim reply() As Integer = {}

            pBar2.Value = 10
            ' Lettura valori analogici
            reply = mRtu.Read_Holding_Registers(1, 5)
            If (reply.Length = 0) Then
                rcvModbusError(Nothing)
                Return False
            End If

            ' The high byte holds the CNFIN index + 1 (see register 65 in sendModbus), so 771
            ' gives 3 - 1 = 2 for CNFIN and 3 for the filter.
            ComboBoxCNFIN.SelectedIndex = ((reply(0) And &HFF00) / 256) - 1
            ComboBoxTFILTRO.SelectedIndex = reply(0) And &HFF


            ' getint sign-extends each 16-bit scale value, so 65526 shows as -10.
            NumericUpDownFSCAM.Value = getint(reply(1))
            NumericUpDownISCAM.Value = getint(reply(2))
            NumericUpDownFSCALA.Value = getint(reply(3))
            NumericUpDownISCALA.Value = getint(reply(4))

            reply = mRtu.Read_Holding_Registers(8, 6)
            If (reply.Length = 0) Then
                rcvModbusError(Nothing)
                Return False
            End If

            ' Register 8 mirrors register 72 in sendModbus: 517 gives baud index 2 and address 5.
            ComboBoxNewBaud.SelectedIndex = ((reply(0) And &HFF00) / 256)

            NumericUpDownModbusNewAddr.Value = reply(0) And &HFF

            ' The timeout comes in tenths, so 25 gives 2.5.
            NumericUpDownTimeout.Value = reply(1) / 10

            ComboBoxDelayModbus.SelectedIndex = 0
            ' Only the bit with value 4 in the flag word is tested for the delay, so the delay
            ' index is set to 0 or 1.
            If (reply(2) And 4) <> 0 Then
                ComboBoxDelayModbus.SelectedIndex = 1
            Else
                ComboBoxDelayModbus.SelectedIndex = 0
            End If

            ' Bit 8 set means parity is on, and bit 16 picks even (index 2) over odd (index 1),
            ' matching the parity encoding in sendModbus.
            If (reply(2) And 8) <> 0 Then
                If (reply(2) And 16) <> 0 Then
                    ComboBoxNewParity.SelectedIndex = 2
                Else
                    ComboBoxNewParity.SelectedIndex = 1
                End If
            Else

                ComboBoxNewParity.SelectedIndex = 0
            End If

            ' Each remaining flag bit selects index 1 in its combo box when set and index 0 when
            ' clear.
            If (reply(2) And 256) <> 0 Then
                ComboBoxRadice.SelectedIndex = 1
            Else
                ComboBoxRadice.SelectedIndex = 0
            End If

            If (reply(2) And 512) <> 0 Then
                ComboBoxBurnout.SelectedIndex = 1
            Else
                ComboBoxBurnout.SelectedIndex = 0
            End If

            If (reply(2) And 1024) <> 0 Then
                ComboBoxPIDMode.SelectedIndex = 1
            Else
                ComboBoxPIDMode.SelectedIndex = 0
            End If

            If (reply(2) And 2048) <> 0 Then
                ComboBoxTipoRegolazione.SelectedIndex = 1
            Else
                ComboBoxTipoRegolazione.SelectedIndex = 0
            End If

            If (reply(2) And 4096) <> 0 Then
                ComboBoxTimeoutAction.SelectedIndex = 1
            Else
                ComboBoxTimeoutAction.SelectedIndex = 0
            End If

            If (reply(2) And 8192) <> 0 Then
                ComboBoxTipoUscitaAnal.SelectedIndex = 1
            Else
                ComboBoxTipoUscitaAnal.SelectedIndex = 0
            End If


            If (reply(2) And 16384) <> 0 Then
                ComboBoxCollegamentoRTD.SelectedIndex = 1
            Else
                ComboBoxCollegamentoRTD.SelectedIndex = 0
            End If


            ' The divisions undo the scaling from sendModbus, so 2550 gives a setpoint of 25.5 and
            ' a gain register of 15 gives 1.5.
            NumericUpDownSetpoint.Value = reply(3) / 100
            NumericUpDownGain.Value = reply(4) / 10

            NumericUpDownIntTime.Value = reply(5)

            reply = mRtu.Read_Holding_Registers(14, 5)
            If (reply.Length = 0) Then
                rcvModbusError(Nothing)
                Return False
            End If

            NumericUpDownDerTime.Value = reply(0) / 10

            NumericUpDownManReset.Value = reply(1) / 100

            NumericUpDownOUTHLIM.Value = reply(2) / 100
            NumericUpDownOUTLLIM.Value = reply(3) / 100
            NumericUpDownOutput.Value = reply(4) / 100
            pBar2.Value = 100

            'comunica con lo strumento via Modbus
            mCom.Serial_Close()
            visualizzaMsg(My.Resources.ReadOk)
            Return True
        Catch ex As Exception
            rcvModbusError(ex)
            Return False
        End Try
    End Function


    ''' <summary>
    ''' Closes the port and always shows ReadErr; unlike sendModbusError, there is no switch to keep
    ''' it silent.
    ''' </summary>
    Private Sub rcvModbusError(ByVal ex As Exception)
        If mCom.Serial_isOpen Then
            mCom.Serial_Close()
        End If
        visualizzaMsgErrore(My.Resources.ReadErr, ex)
    End Sub

    ''' <summary>
    ''' When offline, ricercaOffline is tried first. If it fails, the wizard restarts the instrument
    ''' search at the first parity and baud choices, runs one Timer2 step at once before starting
    ''' the timer, and sends nothing.
    ''' </summary>
    Private Sub btnSendStrum_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSendStrum.Click
        If offline Then
            If Not ricercaOffline() Then
                ' il Timer3 va in stato 1 e va avanti alla ricerca dello strumento
                stato = 1
                txtStato.Text = My.Resources.StNonConnesso
                nuovaTab()
                btnIndietro.Enabled = False
                btnAvanti.Enabled = True
                cmbModbusParity.SelectedIndex = 0
                cmbModbusBaud.SelectedIndex = 0

                Timer2_action()

                Timer2.Start()
                Return
            End If
        End If

        btnChangeCfg.Enabled = False
        btnSendStrum.Enabled = False
        pBar3.Value = 0
        pBar3.Visible = True
        ' sh defaults to True, so sendModbus shows its own messages; its result is ignored and
        ' nuovaTab refreshes the current page either way.
        sendModbus(pBar3)
        btnChangeCfg.Enabled = True
        btnSendStrum.Enabled = True


        pBar3.Value = 0
        pBar3.Visible = False
        nuovaTab()
    End Sub


    ''' <summary>
    ''' Moves back to the editing page: stato3 runs for state 3 before nuovaTab shows it, and both
    ''' navigation buttons are enabled.
    ''' </summary>
    Private Sub btnChangeCfg_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnChangeCfg.Click
        'il Timer3 va in stato 3 per modificare i dati
        stato = 3
        stato3()
        nuovaTab()
        btnIndietro.Enabled = True
        btnAvanti.Enabled = True
    End Sub

    ''' <summary>
    ''' Reads a 16-bit register as two's complement. 65526 has bit 15 set and becomes 65526 - 65536
    ''' = -10, while values of 32767 or less are returned unchanged.
    ''' </summary>
    Private Function getint(ByVal val As Integer) As Integer
        If ((val And &H8000) <> 0) Then
            Return val - &H10000
        Else
            Return val
        End If
    End Function

End Class
