<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Banco di prova comune: il form reale con l'INI in una HOME temporanea, le risposte alle finestre
' modali e lo strumento simulato di stubs/.
Friend Module BancoProva

    ' Sotto il test host l'eseguibile e' testhost: default.zpid sta accanto ai test. L'INI del programma
    ' sta in $HOME/Dratefen/Easy_Z_PID: il Makefile da' ai test una HOME temporanea.
    Friend Sub Prepara()
        EasyZPID.Procedura_guidata.default_ini = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "default.zpid")
    End Sub

    Friend Function Apri() As EasyZPID.Procedura_guidata
        Prepara()
        Dim f As New EasyZPID.Procedura_guidata()
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    Friend Sub Chiudi(f As Form)
        If Not f.IsDisposed Then
            Rispondi(DialogResult.OK, Sub() f.Close())
            f.Dispose()
        End If
    End Sub

    Friend Function Pagina(f As EasyZPID.Procedura_guidata) As TabPage
        Return f.TabControl1.TabPages(0)
    End Function

    Friend Function Rispondi(risultato As DialogResult, azione As Action) As List(Of String)
        Return Rispondi(Function(d) risultato, azione)
    End Function

    ' Esegue azione; ogni finestra modale che intanto si apre viene letta e chiusa con risposta(finestra).
    Friend Function Rispondi(risposta As Func(Of Form, DialogResult), azione As Action) As List(Of String)
        Dim visti As New List(Of String)
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               For Each d As Form In Application.OpenForms
                                   If d.Modal AndAlso d.DialogResult = DialogResult.None Then
                                       visti.Add(Testo(d))
                                       d.DialogResult = risposta(d)
                                       Exit For
                                   End If
                               Next
                           End Sub
        t.Start()
        Try
            azione()
        Finally
            t.Dispose()
        End Try
        Return visti
    End Function

    Friend Function Testo(c As Control) As String
        Dim s As String = c.Text
        For Each figlio As Control In c.Controls
            s &= " " & Testo(figlio)
        Next
        Return s
    End Function

    Friend Function Attendi(condizione As Func(Of Boolean), millisecondi As Integer) As Boolean
        Dim fine As Date = Date.Now.AddMilliseconds(millisecondi)
        While Not condizione() AndAlso Date.Now < fine
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
        Return condizione()
    End Function
End Module

' Lo strumento simulato di stubs/ su una porta, finche' non viene chiuso.
Friend Class Simulatore
    Implements IDisposable
    Private ReadOnly processo As Process
    Friend ReadOnly Porta As String

    Friend Sub New(porta As String, ParamArray opzioni() As String)
        Me.Porta = porta
        Dim radice As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "..")
        Dim exe As String = IO.Path.GetFullPath(IO.Path.Combine(radice, "stubs", "ZPidSimulatore", "bin", "Debug", "net48", "ZPidSimulatore.exe"))
        Dim avvio As New ProcessStartInfo("mono", """" & exe & """ --port " & porta & " " & String.Join(" ", opzioni)) With {
            .UseShellExecute = False, .RedirectStandardOutput = True}
        processo = Process.Start(avvio)
        Dim pronto As New Threading.ManualResetEvent(False)
        AddHandler processo.OutputDataReceived, Sub(s, e)
                                                    If e.Data IsNot Nothing AndAlso e.Data.StartsWith("PORTA") Then pronto.Set()
                                                End Sub
        processo.BeginOutputReadLine()
        Assert.True(pronto.WaitOne(20000), "lo strumento simulato non parte")
    End Sub

    ' Legge i registri come fa il programma, a porta del form chiusa.
    Friend Function Registri(primo As Integer, quanti As Integer, baud As Integer, indirizzo As Integer) As Integer()
        Dim com As New EasyZPID.Controlli.clsSeriale()
        com.Serial_Open(Porta, baud, IO.Ports.Parity.None, 8, IO.Ports.StopBits.One, 300, IO.Ports.Handshake.None)
        Try
            Dim rtu As New EasyZPID.Controlli.clsModbus With {.Address = indirizzo, .nRetry = 3, .Timeout = 500}
            rtu.Modbus_setSerial(com)
            Return rtu.Read_Holding_Registers(primo, quanti)
        Finally
            com.Serial_Close()
        End Try
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        If Not processo.HasExited Then processo.Kill()
        processo.WaitForExit()
        IO.File.Delete(Porta)
    End Sub
End Class
