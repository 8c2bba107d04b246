' Stand-in per lo strumento Z-PID (NON e' il dispositivo reale): slave Modbus RTU dietro uno
' pseudo-terminale collegato a un nome di porta che il programma elenca (es. /dev/ttyUSB0).
' Uso: mono ZPidSimulatore.exe [--port /dev/ttyUSB0] [--addr 1] [--baud 2400] [--fw 18] [--reg N=V ...]
' Risponde solo alle trame per il suo indirizzo alla baud impostata sulla porta; ignora le trame
' con CRC errato; eccezione 02 per registri oltre il 127. Stampa una riga per richiesta e risposta.
' Con Mono il programma apre la porta solo con LD_PRELOAD=stubs/ptyfix.so.
Imports System.Runtime.InteropServices

Module ZPidSimulatore
    <StructLayout(LayoutKind.Sequential)>
    Structure PollFd
        Public fd As Integer
        Public events As Short
        Public revents As Short
    End Structure

    Declare Function posix_openpt Lib "libc" (ByVal flags As Integer) As Integer
    Declare Function grantpt Lib "libc" (ByVal fd As Integer) As Integer
    Declare Function unlockpt Lib "libc" (ByVal fd As Integer) As Integer
    Declare Function ptsname Lib "libc" (ByVal fd As Integer) As IntPtr
    <DllImport("libc", EntryPoint:="open")> Function apri(ByVal path As String, ByVal flags As Integer) As Integer
    End Function
    <DllImport("libc", EntryPoint:="read")> Function leggi(ByVal fd As Integer, <Out> ByVal buf() As Byte, ByVal n As IntPtr) As IntPtr
    End Function
    <DllImport("libc", EntryPoint:="write")> Function scrivi(ByVal fd As Integer, <[In]> ByVal buf() As Byte, ByVal n As IntPtr) As IntPtr
    End Function
    <DllImport("libc")> Function poll(<[In], Out> ByVal fds() As PollFd, ByVal n As UInteger, ByVal ms As Integer) As Integer
    End Function
    <DllImport("libc")> Function tcgetattr(ByVal fd As Integer, <Out> ByVal t() As Byte) As Integer
    End Function
    <DllImport("libc")> Function tcsetattr(ByVal fd As Integer, ByVal az As Integer, <[In]> ByVal t() As Byte) As Integer
    End Function
    <DllImport("libc")> Sub cfmakeraw(<[In], Out> ByVal t() As Byte)
    End Sub
    <DllImport("libc")> Function cfgetospeed(<[In]> ByVal t() As Byte) As UInteger
    End Function
    Declare Function symlink Lib "libc" (ByVal target As String, ByVal link As String) As Integer
    Declare Function unlink Lib "libc" (ByVal path As String) As Integer
    <DllImport("libc")> Function readlink(ByVal path As String, <Out> ByVal buf() As Byte, ByVal n As IntPtr) As IntPtr
    End Function

    ' costanti Bxxxx di termios per ogni baud
    ReadOnly costB As New Dictionary(Of Integer, UInteger) From {{1200, 9}, {2400, 11}, {4800, 12}, {9600, 13},
        {19200, 14}, {38400, 15}, {57600, &H1001}, {115200, &H1002}}
    Dim master As Integer, indirizzo As Integer = 1, baud As Integer = 2400
    Dim reg(127) As Integer

    Function Main(ByVal args() As String) As Integer
        Dim porta As String = "/dev/ttyUSB0", fw As Integer = 18
        Dim extra As New List(Of String)
        For i As Integer = 0 To args.Length - 2 Step 2
            Select Case args(i)
                Case "--port" : porta = args(i + 1)
                Case "--addr" : indirizzo = CInt(args(i + 1))
                Case "--baud" : baud = CInt(args(i + 1))
                Case "--fw" : fw = CInt(args(i + 1))
                Case "--reg" : extra.Add(args(i + 1))
            End Select
        Next
        If Not costB.ContainsKey(baud) Then Console.Error.WriteLine("baud non gestita: " & baud) : Return 2
        ' configurazione iniziale: ingresso 0 (+1), timeout 10.0, setpoint 50.00, guadagno 1.0,
        ' integrale 60, limite alto 100.00; letture 250 e 4000
        reg(0) = &H400 + fw : reg(1) = &H100 : reg(8) = indirizzo : reg(9) = 100
        reg(11) = 5000 : reg(12) = 10 : reg(13) = 60 : reg(16) = 10000 : reg(19) = 250 : reg(20) = 4000
        For Each s As String In extra
            Dim p() As String = s.Split("="c)
            reg(CInt(p(0))) = CInt(p(1)) And &HFFFF
        Next

        master = posix_openpt(&H102) ' O_RDWR Or O_NOCTTY
        If master < 0 OrElse grantpt(master) <> 0 OrElse unlockpt(master) <> 0 Then Console.Error.WriteLine("pty non disponibile") : Return 1
        Dim slave As String = Marshal.PtrToStringAnsi(ptsname(master))
        Dim tieni As Integer = apri(slave, &H102) ' lo slave resta aperto: niente EIO tra un'apertura e l'altra
        Dim t(255) As Byte
        tcgetattr(tieni, t) : cfmakeraw(t) : tcsetattr(tieni, 0, t)
        If readlink(porta, New Byte(255) {}, New IntPtr(256)).ToInt64() >= 0 Then unlink(porta) ' collegamento vecchio
        If symlink(slave, porta) <> 0 Then Console.Error.WriteLine("impossibile collegare " & porta) : Return 1
        Console.WriteLine("PORTA " & porta & " -> " & slave & " indirizzo " & indirizzo & " baud " & baud)
        Console.Out.Flush()

        Dim trama As New List(Of Byte), tmp(255) As Byte
        Dim fds() As PollFd = {New PollFd With {.fd = master, .events = 1}} ' POLLIN
        Do
            fds(0).revents = 0
            ' una pausa di 30 ms chiude la trama (silenzio RTU)
            If poll(fds, 1, If(trama.Count = 0, 1000, 30)) > 0 Then
                Dim k As Integer = leggi(master, tmp, New IntPtr(tmp.Length)).ToInt32()
                For i As Integer = 0 To k - 1
                    trama.Add(tmp(i))
                Next
                If k <= 0 Then Threading.Thread.Sleep(30)
            ElseIf trama.Count > 0 Then
                ' A frame ends only after 30 ms of silence at every baud, not after the 3.5
                ' character times that Modbus RTU uses. Requests sent less than 30 ms apart
                ' therefore arrive here as one frame and fail the CRC check.
                Gestisci(trama.ToArray())
                trama.Clear()
            End If
        Loop
    End Function

    Function Esa(ByVal b() As Byte) As String
        Return BitConverter.ToString(b).Replace("-", " ")
    End Function

    Function Crc16(ByVal b() As Byte, ByVal n As Integer) As Integer
        Dim crc As Integer = &HFFFF
        For i As Integer = 0 To n - 1
            crc = crc Xor b(i)
            For k As Integer = 1 To 8
                If (crc And 1) <> 0 Then crc = (crc >> 1) Xor &HA001 Else crc >>= 1
            Next
        Next
        Return crc
    End Function

    Function W(ByVal b() As Byte, ByVal i As Integer) As Integer
        Return b(i) * 256 + b(i + 1)
    End Function

    Sub Gestisci(ByVal q() As Byte)
        Dim n As Integer = q.Length
        Dim t(255) As Byte
        tcgetattr(master, t)
        Dim motivo As String = Nothing
        If cfgetospeed(t) <> costB(baud) Then
            motivo = "baud diversa"
        ElseIf n < 4 OrElse Crc16(q, n - 2) <> q(n - 2) + q(n - 1) * 256 Then
            motivo = "CRC errato"
        ElseIf q(0) <> indirizzo Then
            motivo = "altro indirizzo"
        End If
        Console.WriteLine("RX " & Esa(q) & If(motivo Is Nothing, "", " (ignorata: " & motivo & ")"))
        Console.Out.Flush()
        If motivo IsNot Nothing Then Return

        Dim r As New List(Of Byte) From {q(0), q(1)}
        Dim primo As Integer = If(n >= 6, W(q, 2), 0), num As Integer = If(n >= 8, W(q, 4), 0)
        Select Case q(1)
            Case 3
                ' Every rejected request here gets exception code 02, including a wrong frame
                ' length or a register count outside 1 to 125. For those cases the Modbus standard
                ' uses code 03 (illegal data value).
                If n <> 8 OrElse num < 1 OrElse num > 125 OrElse primo + num > 128 Then
                    r = Eccezione(q, 2)
                Else
                    r.Add(CByte(2 * num))
                    For i As Integer = primo To primo + num - 1
                        r.Add(CByte(reg(i) >> 8)) : r.Add(CByte(reg(i) And &HFF))
                    Next
                End If
            Case 6
                If n <> 8 OrElse primo > 127 Then
                    r = Eccezione(q, 2)
                Else
                    Imposta(primo, num)
                    r = New List(Of Byte)(q.Take(6))
                End If
            Case 16
                If n <> 9 + 2 * num OrElse num < 1 OrElse primo + num > 128 Then
                    r = Eccezione(q, 2)
                Else
                    For i As Integer = 0 To num - 1
                        Imposta(primo + i, W(q, 7 + 2 * i))
                    Next
                    r = New List(Of Byte)(q.Take(6))
                End If
            Case Else
                r = Eccezione(q, 1)
        End Select
        Dim crc As Integer = Crc16(r.ToArray(), r.Count)
        r.Add(CByte(crc And &HFF)) : r.Add(CByte(crc >> 8))
        Dim b() As Byte = r.ToArray()
        scrivi(master, b, New IntPtr(b.Length))
        Console.WriteLine("TX " & Esa(b))
        Console.Out.Flush()
    End Sub

    Function Eccezione(ByVal q() As Byte, ByVal codice As Byte) As List(Of Byte)
        Return New List(Of Byte) From {q(0), CByte(q(1) Or &H80), codice}
    End Function

    ' Registro 21 bit 0: copia la configurazione inviata (65-82) in 1-18; il 21 tiene i bit di stato
    Sub Imposta(ByVal r As Integer, ByVal v As Integer)
        If r = 21 Then
            If (v And 1) <> 0 Then Array.Copy(reg, 65, reg, 1, 18)
        Else
            reg(r) = v
        End If
    End Sub
End Module
