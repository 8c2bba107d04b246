' Finestra modale per messaggi (tipo 1: solo OK) e conferme (tipo 2: OK e Annulla),
' centrata sulla finestra principale di cui si passano posizione e dimensioni.
Public Class frmVisualizzaMessaggio

    Public Sub New(ByVal tipo As Integer, ByVal testo As String, ByVal posizione As Point, ByVal dimensioni As Size)
        InitializeComponent()
        ' a capo uniformi, così anche un testo con soli LF va a capo nella TextBox
        txtMessaggio.Text = testo.Replace(vbCrLf, vbLf).Replace(vbLf, vbCrLf)
        If tipo <> 2 Then
            ' solo OK, al posto di Annulla; anche Esc chiude
            btnAnnulla.Visible = False
            btnOK.Location = btnAnnulla.Location
            Me.CancelButton = btnOK
        End If
        Me.Location = New Point(posizione.X + (dimensioni.Width - Me.Width) \ 2, posizione.Y + (dimensioni.Height - Me.Height) \ 2)
    End Sub

End Class
