' Avvio del programma: apre la procedura guidata.
Module Avvio
    Sub Main()
        Application.Run(New Procedura_guidata())
    End Sub
End Module
