Imports System.IO

' Regole di lettura e scrittura dei file INI (clsINI).
Public Class clsINITest
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance for each test, so each test gets its own empty folder under the
    ''' temp path, and Dispose deletes it with everything written in it.
    ''' </summary>
    Private ReadOnly cartella As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString())

    Public Sub New()
        Directory.CreateDirectory(cartella)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Directory.Delete(cartella, True)
    End Sub

    <Fact>
    Public Sub Leggi_FileSezioneOChiaveMancanti_DannoIlPredefinito()
        Dim f As String = Path.Combine(cartella, "a.ini")
        ' This first lookup runs before the file exists, so a missing file must give back the
        ' default and not fail.
        Assert.Equal("def", clsINI.INI_LEGGI(f, "GENERAL", "LANGUAGE", "def"))
        File.WriteAllLines(f, {"[GENERAL]", "LANGUAGE=it"})
        ' Once the file exists, an unknown section or an unknown key in a known section also falls
        ' back to the default.
        Assert.Equal("def", clsINI.INI_LEGGI(f, "ALTRA", "LANGUAGE", "def"))
        Assert.Equal("def", clsINI.INI_LEGGI(f, "GENERAL", "UPDATE", "def"))
    End Sub

    <Fact>
    Public Sub Leggi_NomiSenzaMaiuscoleESpaziTolti()
        Dim f As String = Path.Combine(cartella, "b.ini")
        ' The file's section and key use other letter cases than the lookups, and the key and
        ' value are padded with spaces, so matching ignores case and trims both sides of the '='.
        File.WriteAllLines(f, {"[HELP-it]", "11=x", "[General]", "  Working Dir =  C:\lavoro  "})
        Assert.Equal("C:\lavoro", clsINI.INI_LEGGI(f, "GENERAL", "WORKING DIR", ""))
        Assert.Equal("x", clsINI.INI_LEGGI(f, "help-IT", "11", ""))
    End Sub

    <Fact>
    Public Sub Scrivi_SostituisceEAggiungeMantenendoLeAltreRighe()
        Dim f As String = Path.Combine(cartella, "c.ini")
        File.WriteAllLines(f, {"; commento", "[GENERAL]", "LANGUAGE=en", "UPDATE=u", "", "[MAIN]", "CNFIN=a,1"})
        clsINI.INI_SCRIVI(f, "general", "language", "it")
        clsINI.INI_SCRIVI(f, "GENERAL", "WORKING DIR", "/tmp")
        clsINI.INI_SCRIVI(f, "HELP-en", "3", "k")
        ' A replaced line takes the key as the caller wrote it, a new key goes after the section's
        ' last entry and before its blank line, and a new section is appended at the end.
        Assert.Equal({"; commento", "[GENERAL]", "language=it", "UPDATE=u", "WORKING DIR=/tmp", "", "[MAIN]", "CNFIN=a,1", "[HELP-en]", "3=k"},
                     File.ReadAllLines(f))
    End Sub

    <Fact>
    Public Sub Scrivi_CreaFileECartellaMancanti()
        ' Two folder levels are missing, and INI_SCRIVI creates them together with a file holding
        ' only the header and the key.
        Dim f As String = Path.Combine(cartella, "Dratefen", "Easy_Z_PID", "Easy_Z_PID.ini")
        clsINI.INI_SCRIVI(f, "GENERAL", "LANGUAGE", "it")
        Assert.Equal("it", clsINI.INI_LEGGI(f, "GENERAL", "LANGUAGE", "en"))
        Assert.Equal({"[GENERAL]", "LANGUAGE=it"}, File.ReadAllLines(f))
    End Sub

End Class
