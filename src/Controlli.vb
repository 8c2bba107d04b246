' Comunicazione con lo strumento: porta seriale e master Modbus RTU.
Namespace Controlli

    ''' <summary>
    ''' Porta seriale. Ricorda le impostazioni dell'ultima apertura: una lettura o scrittura
    ''' a porta chiusa la riapre con quelle.
    ''' </summary>
    Public Class clsSeriale
        Private porta As IO.Ports.SerialPort
        Private nome As String, baud As Integer, parita As IO.Ports.Parity, bitDati As Integer
        Private bitStop As IO.Ports.StopBits, tempo As Integer, hs As IO.Ports.Handshake

        ' timeout in ms per letture e scritture; una porta aperta viene prima chiusa
        Public Sub Serial_Open(ByVal port As Object, ByVal baudRate As Object, ByVal parity As IO.Ports.Parity, ByVal dataBits As Integer,
                               ByVal stopBits As IO.Ports.StopBits, ByVal timeout As Integer, ByVal handshake As IO.Ports.Handshake)
            Serial_Close()
            nome = CStr(port) : baud = CInt(baudRate) : parita = parity : bitDati = dataBits
            bitStop = stopBits : tempo = timeout : hs = handshake
            Apri()
        End Sub

        Private Sub Apri()
            If nome Is Nothing Then Throw New InvalidOperationException("Porta seriale non impostata")
            porta = New IO.Ports.SerialPort(nome, baud, parita, bitDati, bitStop)
            porta.Handshake = hs
            porta.ReadTimeout = tempo
            porta.WriteTimeout = tempo
            porta.Open()
        End Sub

        Public Sub Serial_Close()
            If Serial_isOpen Then porta.Close()
        End Sub

        Public ReadOnly Property Serial_isOpen As Boolean
            Get
                Return porta IsNot Nothing AndAlso porta.IsOpen
            End Get
        End Property

        Public Function Get_Serial() As String()
            Return IO.Ports.SerialPort.GetPortNames()
        End Function

        ' Scrive dopo aver scartato l'ingresso rimasto
        Friend Sub Scrivi(ByVal b() As Byte)
            If Not Serial_isOpen Then Apri()
            porta.DiscardInBuffer()
            porta.Write(b, 0, b.Length)
        End Sub

        ' Legge fino a n byte entro ms millisecondi; 0 se non arriva niente
        Friend Function Leggi(ByVal buf() As Byte, ByVal pos As Integer, ByVal n As Integer, ByVal ms As Integer) As Integer
            If Not Serial_isOpen Then Apri()
            porta.ReadTimeout = ms
            Try
                Return porta.Read(buf, pos, n)
            Catch ex As TimeoutException
                Return 0
            End Try
        End Function
    End Class

    ''' <summary>
    ''' Master Modbus RTU. Ogni funzione rende un array vuoto se nessuna risposta valida
    ''' arriva entro Timeout dopo nRetry tentativi.
    ''' </summary>
    Public Class clsModbus
        Public Address As Integer = 1
        Public nRetry As Integer = 3
        Public Timeout As Integer = 1000
        Private com As clsSeriale

        Public Sub Modbus_setSerial(ByVal s As clsSeriale)
            com = s
        End Sub

        ' Funzione 03: valori dei registri (0-65535)
        Public Function Read_Holding_Registers(ByVal first As Integer, ByVal count As Integer) As Integer()
            Dim r() As Byte = Scambia(Trama(3, first, count), 5 + 2 * count)
            If r Is Nothing OrElse r(2) <> 2 * count Then Return New Integer() {}
            Return Parole(r, 3, count)
        End Function

        ' Funzione 06: registro e valore dell'eco
        Public Function Write_Single_Register(ByVal register As Integer, ByVal value As Integer) As Integer()
            Return Parole(Scambia(Trama(6, register, value), 8), 2, 2)
        End Function

        ' Funzione 16: scrive values(0) .. values(count-1); rende primo registro e numero dell'eco
        Public Function Write_Multiple_Register(ByVal first As Integer, ByVal count As Integer, ByVal values() As Integer) As Integer()
            Dim q As List(Of Byte) = Trama(16, first, count)
            q.Add(CByte((2 * count) And &HFF))
            For i As Integer = 0 To count - 1
                Parola(q, values(i))
            Next
            Return Parole(Scambia(q, 8), 2, 2)
        End Function

        ' CRC-16 Modbus (poli &HA001, iniziale &HFFFF) dei primi n byte
        Friend Shared Function Crc16(ByVal b() As Byte, ByVal n As Integer) As Integer
            Dim crc As Integer = &HFFFF
            For i As Integer = 0 To n - 1
                crc = crc Xor b(i)
                For k As Integer = 1 To 8
                    If (crc And 1) <> 0 Then crc = (crc >> 1) Xor &HA001 Else crc >>= 1
                Next
            Next
            Return crc
        End Function

        Private Function Trama(ByVal funz As Integer, ByVal a As Integer, ByVal b As Integer) As List(Of Byte)
            Dim q As New List(Of Byte) From {CByte(Address And &HFF), CByte(funz)}
            Parola(q, a)
            Parola(q, b)
            Return q
        End Function

        Private Shared Sub Parola(ByVal q As List(Of Byte), ByVal v As Integer)
            q.Add(CByte((v >> 8) And &HFF))
            q.Add(CByte(v And &HFF))
        End Sub

        Private Shared Function Parole(ByVal r() As Byte, ByVal pos As Integer, ByVal n As Integer) As Integer()
            If r Is Nothing Then Return New Integer() {}
            Dim v(n - 1) As Integer
            For i As Integer = 0 To n - 1
                v(i) = r(pos + 2 * i) * 256 + r(pos + 2 * i + 1)
            Next
            Return v
        End Function

        ' Invia la richiesta (aggiunge il CRC) e attende una risposta di lung byte;
        ' Nothing se nessuna risposta valida dopo nRetry tentativi
        Private Function Scambia(ByVal q As List(Of Byte), ByVal lung As Integer) As Byte()
            Dim crc As Integer = Crc16(q.ToArray(), q.Count)
            q.Add(CByte(crc And &HFF))
            q.Add(CByte(crc >> 8))
            Dim req() As Byte = q.ToArray()
            For t As Integer = 1 To Math.Max(nRetry, 1)
                Try
                    com.Scrivi(req)
                    Dim r(lung - 1) As Byte, n As Integer = 0
                    Dim orologio As Diagnostics.Stopwatch = Diagnostics.Stopwatch.StartNew()
                    Do While n < lung
                        Dim resto As Integer = Timeout - CInt(orologio.ElapsedMilliseconds)
                        If resto <= 0 Then Exit Do
                        Dim k As Integer = com.Leggi(r, n, lung - n, resto)
                        If k <= 0 Then Exit Do
                        n += k
                        ' risposta di eccezione (funzione Or &H80): 5 byte, non valida
                        If n >= 5 AndAlso r(1) = (req(1) Or &H80) Then Exit Do
                    Loop
                    If n = lung AndAlso r(0) = req(0) AndAlso r(1) = req(1) AndAlso
                       Crc16(r, lung - 2) = r(lung - 2) + r(lung - 1) * 256 Then Return r
                Catch ex As Exception
                    ' porta assente o errore di I/O: tentativo fallito
                End Try
            Next
            Return Nothing
        End Function
    End Class

End Namespace
