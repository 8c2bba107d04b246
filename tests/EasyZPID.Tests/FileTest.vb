''' <summary>
''' Saves and loads a .zpid configuration through the real file dialogs, answering them with
''' responders built by Premi. Tutti flattens a dialog's control tree, so Premi can type a name into
''' the plain file-name ComboBox and press a button found by its caption. The test then checks the
''' INI written to the working folder and the controls after reloading.
''' </summary>
Public Class FileTest

    ' Nella finestra di file (o di cartella) scrive il nome e preme il pulsante indicato.
    Private Function Premi(pulsante As String, Optional nome As String = Nothing) As Func(Of Form, DialogResult)
        Return Function(d)
                   Dim controlli = Tutti(d)
                   If nome IsNot Nothing Then
                       ' Only a box of exactly type ComboBox whose text does not start with "("
                       ' takes the name; subclasses are skipped.
                       controlli.OfType(Of ComboBox)().First(Function(c) c.GetType() Is GetType(ComboBox) AndAlso Not c.Text.StartsWith("(")).Text = nome
                   End If
                   controlli.OfType(Of Button)().First(Function(b) b.Text = pulsante).PerformClick()
                   ' Returns the result the button click set on the dialog, so Rispondi writes the
                   ' same value back.
                   Return d.DialogResult
               End Function
    End Function

    Private Function Tutti(c As Control) As List(Of Control)
        Dim l As New List(Of Control)
        For Each x As Control In c.Controls
            l.Add(x)
            ' Depth-first, with each parent added before its children.
            l.AddRange(Tutti(x))
        Next
        Return l
    End Function

    ' Cartella di lavoro scelta dal menu File: va nell'INI ed e' dove si salva e si carica un file .zpid.
    <Fact>
    Public Sub SalvaECaricaNellaCartellaDiLavoro()
        Dim f As EasyZPID.Procedura_guidata = Apri()
        Dim cartella As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(cartella)
        Try
            EasyZPID.clsINI.INI_SCRIVI(f.inifile, "GENERAL", "WORKING DIR", cartella)
            ' The folder is written to the INI first, so pressing OK in the folder dialog must
            ' leave this same path there.
            Rispondi(Premi("OK"), Sub() f.ToolStripMenuItem1.PerformClick())
            Assert.Equal(cartella, EasyZPID.clsINI.INI_LEGGI(f.inifile, "GENERAL", "WORKING DIR", ""))

            f.btnAvanti.PerformClick()
            f.btnOffline.PerformClick()
            f.btnNuovaCfg.PerformClick()
            f.ComboBoxCNFIN.SelectedIndex = 2
            f.NumericUpDownGain.Value = 7.5D
            For i As Integer = 1 To 4
                f.btnAvanti.PerformClick()
            Next
            Rispondi(Premi("Save", "prova.zpid"), Sub() f.btnSaveCfgFile.PerformClick())
            Dim file As String = IO.Path.Combine(cartella, "prova.zpid")
            ' The file must land in the working folder, with the input type stored as item text
            ' and index.
            Assert.Equal("uA,2", EasyZPID.clsINI.INI_LEGGI(file, "CONFIGURATION", "INPUT TYPE", ""))

            ' di nuovo i default, poi Carica da file
            f.ButtonTornaMenuCfg.PerformClick()
            f.btnNuovaCfg.PerformClick()
            Assert.Equal(0, f.ComboBoxCNFIN.SelectedIndex)
            For i As Integer = 1 To 4
                f.btnAvanti.PerformClick()
            Next
            f.ButtonTornaMenuCfg.PerformClick()
            f.btnModCfg.PerformClick()
            Rispondi(Premi("Open", "prova.zpid"), Sub() f.btnLoadFile.PerformClick())
            Assert.Equal("TabPage29", Pagina(f).Name)
            Assert.Equal(2, f.ComboBoxCNFIN.SelectedIndex)
            Assert.Equal(7.5D, f.NumericUpDownGain.Value)
            f.btnChangeCfg.PerformClick()
            Assert.Equal("TabPage2", Pagina(f).Name)
        Finally
            Chiudi(f)
            IO.Directory.Delete(cartella, True)
        End Try
    End Sub
End Class
