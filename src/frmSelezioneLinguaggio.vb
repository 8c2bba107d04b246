' Scelta della lingua del programma; con OK la cultura scelta resta in cult.
Public Class frmSelezioneLinguaggio

    ' culture delle lingue fornite, nell'ordine delle voci di cmbLingua
    Private ReadOnly culture() As String = {"en", "it"}

    Public cult As String

    Public Sub New(ByVal c As String)
        InitializeComponent()
        cult = c
        ' lingua attuale preselezionata; se sconosciuta, inglese
        cmbLingua.SelectedIndex = Math.Max(0, Array.IndexOf(culture, c))
    End Sub

    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnOK.Click
        cult = culture(cmbLingua.SelectedIndex)
    End Sub

End Class
