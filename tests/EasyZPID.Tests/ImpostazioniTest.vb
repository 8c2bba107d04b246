''' <summary>
''' Tests the settings items of the File menu on the real form: language, update check and exit.
''' Modal dialogs are answered through Rispondi, and ScegliLingua picks the language in
''' frmSelezioneLinguaggio. The language test then builds a second form to check that the choice
''' saved in the INI is applied at start-up. The update test points the INI at a temporary XML file.
''' </summary>
Public Class ImpostazioniTest

    ' Lingua: l'italiano scelto va nell'INI con l'avviso di riavvio; al nuovo avvio menu e messaggi sono in italiano.
    <Fact>
    Public Sub LinguaScrittaNellIniEUsataAlRiavvio()
        Dim f As EasyZPID.Procedura_guidata = Apri()
        ' The English texts are kept so the new form can later be shown to differ from them.
        Dim inglese As String = f.FileToolStripMenuItem1.Text & f.btnRicercaMan.Text
        Dim visti As List(Of String)
        Try
            visti = Rispondi(ScegliLingua("Italiano"), Sub() f.LinguaToolStripMenuItem1.PerformClick())
        Finally
            Chiudi(f)
        End Try
        ' Two dialogs are expected: the language choice, then the restart warning.
        Assert.Equal(2, visti.Count)
        Assert.Contains(EasyZPID.My.Resources.avvertimentoRestart, visti(1))
        ' f has been disposed, but its inifile field can still be read.
        Assert.Equal("it", EasyZPID.clsINI.INI_LEGGI(f.inifile, "GENERAL", "LANGUAGE", ""))

        Dim g As New EasyZPID.Procedura_guidata()
        Try
            g.Show()
            ' Creating and showing the new form must have set the thread's UI culture from the
            ' INI.
            Assert.Equal("it", Threading.Thread.CurrentThread.CurrentUICulture.TwoLetterISOLanguageName)
            Assert.NotEqual(inglese, g.FileToolStripMenuItem1.Text & g.btnRicercaMan.Text)
            Assert.Equal(EasyZPID.My.Resources.ResourceManager.GetString("StNonConnesso", New Globalization.CultureInfo("it")), g.txtStato.Text)
            Assert.NotEqual(EasyZPID.My.Resources.ResourceManager.GetString("StNonConnesso", New Globalization.CultureInfo("en")), g.txtStato.Text)
            ' di nuovo inglese
            Rispondi(ScegliLingua("English"), Sub() g.LinguaToolStripMenuItem1.PerformClick())
            Assert.Equal("en", EasyZPID.clsINI.INI_LEGGI(g.inifile, "GENERAL", "LANGUAGE", ""))
        Finally
            Chiudi(g)
        End Try
    End Sub

    ' Controllo aggiornamenti su un file XML locale: versione nuova, versione vecchia, indirizzo illeggibile.
    <Fact>
    Public Sub ControlloAggiornamentoConfrontaLaVersione()
        Dim f As EasyZPID.Procedura_guidata = Apri()
        Try
            Dim xml As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".xml")
            EasyZPID.clsINI.INI_SCRIVI(f.inifile, "GENERAL", "UPDATE", xml)
            EasyZPID.clsINI.INI_SCRIVI(f.inifile, "GENERAL", "UPDATE-NAME", "easyzpid")
            Dim controlla = Function(versione As String) Rispondi(DialogResult.Cancel, Sub()
                                                                                            ' Each call rewrites the XML with the given version
                                                                                            ' and answers Cancel to every dialog that appears.
                                                                                            IO.File.WriteAllText(xml, "<easyzpid><version>" & versione & "</version><url>http://127.0.0.1/easyzpid</url></easyzpid>")
                                                                                            f.ControllaAggiornamentoToolStripMenuItem1.PerformClick()
                                                                                        End Sub)
            ' v999 must count as newer than the running version, and v000 as not newer.
            Assert.Contains(EasyZPID.My.Resources.nuovaVersione, controlla("v999").Single())
            Assert.Contains(EasyZPID.My.Resources.versioneAggiornata, controlla("v000").Single())
            ' Pointing at a file that does not exist must raise the Aggiornamento message as the
            ' first dialog.
            EasyZPID.clsINI.INI_SCRIVI(f.inifile, "GENERAL", "UPDATE", xml & ".manca")
            Assert.Contains(EasyZPID.My.Resources.Aggiornamento, controlla("v999").First())
        Finally
            Chiudi(f)
        End Try
    End Sub

    ' Esci chiede conferma: Annulla lascia il programma aperto, OK lo chiude.
    <Fact>
    Public Sub UscitaChiedeConferma()
        Dim f As EasyZPID.Procedura_guidata = Apri()
        Try
            Dim visti = Rispondi(DialogResult.Cancel, Sub() f.ExitToolStripMenuItem.PerformClick())
            Assert.Contains(EasyZPID.My.Resources.FinePrg, visti.Single())
            Assert.True(f.Visible)
            Rispondi(DialogResult.OK, Sub() f.ExitToolStripMenuItem.PerformClick())
            ' OK may either dispose the form or only hide it; both count as closed.
            Assert.True(f.IsDisposed OrElse Not f.Visible)
        Finally
            Chiudi(f)
        End Try
    End Sub

    ' Nella finestra della lingua sceglie la voce e preme OK; agli altri messaggi risponde OK.
    Private Function ScegliLingua(voce As String) As Func(Of Form, DialogResult)
        Return Function(d)
                   ' Only the language dialog gets an item chosen and a click. Every other dialog,
                   ' the restart warning included, is answered OK.
                   Dim lingua = TryCast(d, EasyZPID.frmSelezioneLinguaggio)
                   If lingua IsNot Nothing Then
                       lingua.cmbLingua.SelectedItem = voce
                       lingua.btnOK.PerformClick()
                   End If
                   Return DialogResult.OK
               End Function
    End Function
End Class
