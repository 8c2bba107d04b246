''' <summary>
''' Runs the program's real entry point and the setup menu on the real form, reading results from
''' the form's controls. The first test starts a one-shot timer before calling Avvio.Main, because
''' Main runs the message loop and returns only once the form closes. The timer's tick records the
''' page, the version label and the button states, clicks Avanti and then Indietro, and closes the
''' form. The second test checks the menu left by EasySetupInit.
''' </summary>
Public Class AvvioTest

    ' L'avvio crea il form reale: pagina di benvenuto, versione, Avanti e Indietro tra gli stati 0 e 1.
    <Fact>
    Public Sub AvvioMostraIlBenvenutoEAvantiIndietro()
        Prepara()
        Dim pagine As New List(Of String)
        Dim versione As String = ""
        Dim indietro, avanti As Boolean
        Dim errore As Exception = Nothing
        ' The timer must start before Main, because once Main runs only a message-loop callback
        ' can reach the form.
        Dim t As New Timer With {.Interval = 300}
        AddHandler t.Tick, Sub()
                               t.Stop()
                               Dim f As EasyZPID.Procedura_guidata = Application.OpenForms.OfType(Of EasyZPID.Procedura_guidata)().First()
                               Try
                                   pagine.Add(Pagina(f).Name)
                                   versione = f.Label_versione.Text
                                   indietro = f.btnIndietro.Enabled
                                   avanti = f.btnAvanti.Enabled
                                   f.btnAvanti.PerformClick()
                                   pagine.Add(Pagina(f).Name)
                                   f.btnIndietro.PerformClick()
                                   pagine.Add(Pagina(f).Name)
                               Catch ex As Exception
                                   ' Errors are kept here instead of thrown so that the form still
                                   ' gets closed below; otherwise Main would never return.
                                   errore = ex
                               End Try
                               Chiudi(f)
                           End Sub
        t.Start()
        EasyZPID.Avvio.Main()
        t.Dispose()
        Assert.Null(errore)
        Assert.Equal({"TabPage35", "TabPage30", "TabPage35"}, pagine.ToArray())
        Assert.Matches("^VER \d+\.\d+$", versione)
        Assert.False(indietro)
        Assert.True(avanti)
    End Sub

    ' EasySetupInit lascia nel menu solo File, con Cartella di lavoro ed Esci.
    <Fact>
    Public Sub EasySetupInitLasciaSoloIlMenuFile()
        Dim f As EasyZPID.Procedura_guidata = Apri()
        Try
            f.EasySetupInit()
            Assert.Equal({"FileToolStripMenuItem1"}, f.MenuStrip1.Items.Cast(Of ToolStripItem)().Select(Function(v) v.Name).ToArray())
            Assert.Equal({"ToolStripMenuItem1", "ExitToolStripMenuItem"}, f.FileToolStripMenuItem1.DropDownItems.Cast(Of ToolStripItem)().Select(Function(v) v.Name).ToArray())
        Finally
            Chiudi(f)
        End Try
    End Sub
End Class
