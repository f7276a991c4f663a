''' <summary>
''' Clicking convertir shows the character codes of the first four characters of TextMot, separated
''' by spaces; the other button closes the window.
''' </summary>
Public Class FenExo14
    Private Sub buttonconvertir_Click(sender As Object, e As EventArgs) Handles convertir.Click
        Dim mot As String
        mot = TextMot.Text
        'imaginons le code secret
        TextSecret.Text = Asc(Mid(mot, 1, 1)) & " " & Asc(Mid(mot, 2, 1)) & " " & Asc(Mid(mot, 3, 1)) & " " & Asc(Mid(mot, 4, 1))
    End Sub
    Private Sub buttonfermer_Click(sender As Object, e As EventArgs) Handles fermer.Click
        Me.Close()
    End Sub
End Class
