' Test di Controlli.clsModbus su uno pseudo-terminale: il test fa lo slave sul lato master,
' legge le richieste e scrive risposte preparate. Va eseguito con LD_PRELOAD=stubs/ptyfix.so.
Imports System.Runtime.InteropServices
Imports EasyZPID.Controlli

Public Class clsModbusTest
    Implements IDisposable

    ' Lato master dello pseudo-terminale (libc)
    Private Class PtyMaster
        ''' <summary>
        ''' Mirrors the libc poll record field by field, so the sequential layout and the
        ''' Integer/Short sizes must stay as they are.
        ''' </summary>
        <StructLayout(LayoutKind.Sequential)> Structure PollFd
            Public fd As Integer, events As Short, revents As Short
        End Structure
        Declare Function posix_openpt Lib "libc" (flags As Integer) As Integer
        Declare Function grantpt Lib "libc" (fd As Integer) As Integer
        Declare Function unlockpt Lib "libc" (fd As Integer) As Integer
        Declare Function ptsname Lib "libc" (fd As Integer) As IntPtr
        Declare Function close Lib "libc" (fd As Integer) As Integer
        <DllImport("libc")> Shared Function read(fd As Integer, <Out> b() As Byte, n As IntPtr) As IntPtr
        End Function
        <DllImport("libc")> Shared Function write(fd As Integer, <[In]> b() As Byte, n As IntPtr) As IntPtr
        End Function
        <DllImport("libc")> Shared Function poll(<[In], Out> f() As PollFd, n As UInteger, ms As Integer) As Integer
        End Function

        Public fd As Integer, Slave As String
        Sub New()
            fd = posix_openpt(&H102)
            ' grantpt and unlockpt must run before the path from ptsname can be opened by
            ' clsSeriale.
            grantpt(fd) : unlockpt(fd)
            Slave = Marshal.PtrToStringAnsi(ptsname(fd))
        End Sub
        ' Byte arrivati entro ms; la trama finisce dopo 50 ms di silenzio
        Function Leggi(ms As Integer) As Byte()
            ' The first poll waits up to ms for any data, and each later wait is 50 ms, so a frame
            ' ends at the first 50 ms gap. A read of zero or less also stops the loop, and each
            ' read takes at most 256 bytes.
            Dim r As New List(Of Byte), b(255) As Byte, f() As PollFd = {New PollFd With {.fd = fd, .events = 1}}
            Do While poll(f, 1, If(r.Count = 0, ms, 50)) > 0
                Dim k As Integer = read(fd, b, New IntPtr(256)).ToInt32()
                If k <= 0 Then Exit Do
                r.AddRange(b.Take(k))
            Loop
            Return r.ToArray()
        End Function
        Sub Scrivi(b() As Byte)
            write(fd, b, New IntPtr(b.Length))
        End Sub
    End Class

    ''' <summary>
    ''' The pseudo-terminal is created first so that its slave path exists when the constructor
    ''' opens the serial port on it.
    ''' </summary>
    Private pty As New PtyMaster
    Private com As New clsSeriale
    Private rtu As New clsModbus
    Private richiesta() As Byte

    Sub New()
        com.Serial_Open(pty.Slave, "2400", IO.Ports.Parity.None, 8, IO.Ports.StopBits.One, 300, IO.Ports.Handshake.None)
        rtu.Modbus_setSerial(com)
        ' A single try with a 300 ms timeout keeps each failing case short, and the no-reply test
        ' raises both values.
        rtu.Address = 1 : rtu.nRetry = 1 : rtu.Timeout = 300
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        com.Serial_Close()
        PtyMaster.close(pty.fd)
    End Sub

    ' Esegue la chiamata mentre un secondo thread legge la richiesta e scrive la risposta
    Private Function Prova(risposta() As Byte, chiamata As Func(Of Integer())) As Integer()
        ' The task starts before the call so it is already polling when the request goes out. The
        ' reply is written even if nothing arrived within 2000 ms.
        Dim slave = Threading.Tasks.Task.Run(Function()
                                                 Dim q() As Byte = pty.Leggi(2000)
                                                 pty.Scrivi(risposta)
                                                 Return q
                                             End Function)
        Dim r() As Integer = chiamata()
        ' Result blocks until the reply has been written, then keeps the captured request for the
        ' assertions.
        richiesta = slave.Result
        Return r
    End Function

    ''' <summary>
    ''' CByte throws for any value outside 0 to 255.
    ''' </summary>
    Private Shared Function B(ParamArray v() As Integer) As Byte()
        Return v.Select(Function(x) CByte(x)).ToArray()
    End Function

    <Fact>
    Public Sub LetturaRegistri_CrcERisposteNonValide()
        ' The CRC of 01 03 00 00 00 01 is 0x0A84, and the request frame carries it low byte first
        ' as 84 0A.
        Assert.Equal(&HA84, clsModbus.Crc16(B(1, 3, 0, 0, 0, 1), 6))
        Dim leggi As Func(Of Integer()) = Function() rtu.Read_Holding_Registers(0, 1)

        ' ingresso rimasto sulla porta: va scartato prima della richiesta
        pty.Scrivi(B(&HFF, &H1))
        ' The pause lets the stale bytes FF 01 reach the serial input, so the read below succeeds
        ' only if they are dropped before the request.
        Threading.Thread.Sleep(100)
        ' Data bytes 04 12 give the single register value 0x0412.
        Assert.Equal(New Integer() {&H412}, Prova(B(1, 3, 2, 4, &H12, &H3A, &H89), leggi))
        Assert.Equal(B(1, 3, 0, 0, 0, 1, &H84, &HA), richiesta)

        ' CRC errato, altro indirizzo, eccezione 02
        Assert.Empty(Prova(B(1, 3, 2, 4, &H12, &H3A, &H88), leggi))
        ' A reply from address 2 and an exception frame with function 0x83 and code 02 must both
        ' give an empty array, like a bad CRC.
        Assert.Empty(Prova(B(2, 3, 2, 4, &H12, &H7E, &H89), leggi))
        Assert.Empty(Prova(B(1, &H83, 2, &HC0, &HF1), leggi))
        ' risposta corta
        Assert.Empty(Prova(B(1, 3, 2, 4), leggi))
    End Sub

    <Fact>
    Public Sub NessunaRisposta_DopoNRetryTentativi()
        rtu.nRetry = 3 : rtu.Timeout = 200
        Dim t = Diagnostics.Stopwatch.StartNew()
        Assert.Empty(rtu.Read_Holding_Registers(18, 4))
        ' Three tries of 200 ms each give about 600 ms, and the range leaves room for timing
        ' jitter.
        Assert.InRange(t.ElapsedMilliseconds, 580, 1200)
        ' tre richieste uguali arrivate allo slave
        Dim q() As Byte = pty.Leggi(200)
        ' Each unanswered try sent the same 8-byte request, so 24 bytes arrive and the first frame
        ' equals the third.
        Assert.Equal(24, q.Length)
        Assert.Equal(q.Take(8), q.Skip(16))
    End Sub

    <Fact>
    Public Sub ScritturaMultipla_TramaEdEco()
        ' Only count values are framed, after byte count 8: 2550 becomes 09 F6 and 15 becomes 00
        ' 0F.
        Dim r() As Integer = Prova(B(1, &H10, 0, &HB, 0, 4, &HB0, 8),
                                   Function() rtu.Write_Multiple_Register(11, 4, {2550, 15, -1, 70000, 9}))
        ' valori a 16 bit: -1 -> FF FF, 70000 -> 11 70; il quinto valore non va
        Assert.Equal(B(1, &H10, 0, &HB, 0, 4, 8, 9, &HF6, 0, &HF, &HFF, &HFF, &H11, &H70, &H5C, &H55), richiesta)
        ' The reply echoes start 0x000B and count 4, which the call returns as {11, 4}.
        Assert.Equal(New Integer() {11, 4}, r)
        ' funzione 06: eco di registro e valore
        Assert.Equal(New Integer() {21, 1}, Prova(B(1, 6, 0, &H15, 0, 1, &H59, &HCE), Function() rtu.Write_Single_Register(21, 1)))
        Assert.Equal(B(1, 6, 0, &H15, 0, 1, &H59, &HCE), richiesta)
    End Sub
End Class
