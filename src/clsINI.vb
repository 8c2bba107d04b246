' Lettura e scrittura dei file INI ([SEZIONE] e righe chiave=valore) con System.IO, senza API di Windows.
' Come in Windows, i nomi di sezione e chiave non distinguono maiuscole e minuscole.
Module clsINI

    ' Nome della sezione se la riga è [SEZIONE], altrimenti Nothing
    Private Function nomeSezione(ByVal riga As String) As String
        Dim r As String = riga.Trim()
        If r.StartsWith("[") AndAlso r.EndsWith("]") Then Return r.Substring(1, r.Length - 2).Trim()
        Return Nothing
    End Function

    ' Vero se la riga è chiave=valore con la chiave cercata
    Private Function eChiave(ByVal riga As String, ByVal chiave As String) As Boolean
        Dim p As Integer = riga.IndexOf("="c)
        Return p >= 0 AndAlso String.Equals(riga.Substring(0, p).Trim(), chiave, StringComparison.OrdinalIgnoreCase)
    End Function

    Private Function stessoNome(ByVal a As String, ByVal b As String) As Boolean
        Return a IsNot Nothing AndAlso String.Equals(a, b, StringComparison.OrdinalIgnoreCase)
    End Function

    ' Valore della chiave nella sezione; predefinito se mancano il file, la sezione o la chiave
    Public Function INI_LEGGI(ByVal file As String, ByVal sezione As String, ByVal chiave As String, ByVal predefinito As String) As String
        If Not IO.File.Exists(file) Then Return predefinito
        Dim dentro As Boolean = False
        For Each riga As String In IO.File.ReadAllLines(file)
            Dim s As String = nomeSezione(riga)
            If s IsNot Nothing Then
                dentro = stessoNome(s, sezione)
            ElseIf dentro AndAlso eChiave(riga, chiave) Then
                Return riga.Substring(riga.IndexOf("="c) + 1).Trim()
            End If
        Next
        Return predefinito
    End Function

    ' Scrive una chiave lasciando invariate le altre righe; crea file, cartella e sezione se mancano
    Public Sub INI_SCRIVI(ByVal file As String, ByVal sezione As String, ByVal chiave As String, ByVal valore As String)
        Dim righe As New List(Of String)
        If IO.File.Exists(file) Then
            righe.AddRange(IO.File.ReadAllLines(file))
        Else
            IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(IO.Path.GetFullPath(file)))
        End If
        Dim nuova As String = chiave & "=" & valore
        Dim inizio As Integer = -1          ' riga [sezione]
        Dim fine As Integer = righe.Count   ' prima riga dopo la sezione
        For i As Integer = 0 To righe.Count - 1
            Dim s As String = nomeSezione(righe(i))
            If s IsNot Nothing Then
                If inizio >= 0 Then
                    fine = i
                    Exit For
                End If
                If stessoNome(s, sezione) Then inizio = i
            ElseIf inizio >= 0 AndAlso eChiave(righe(i), chiave) Then
                righe(i) = nuova
                IO.File.WriteAllLines(file, righe)
                Return
            End If
        Next
        If inizio < 0 Then
            righe.Add("[" & sezione & "]")
            righe.Add(nuova)
        Else
            ' la chiave va dopo l'ultima riga non vuota della sezione
            While fine > inizio + 1 AndAlso righe(fine - 1).Trim() = ""
                fine -= 1
            End While
            righe.Insert(fine, nuova)
        End If
        IO.File.WriteAllLines(file, righe)
    End Sub

End Module
