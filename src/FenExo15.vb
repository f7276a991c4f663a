Public Class FenExo15
    Private Sub buttonfermer_Click(sender As Object, e As EventArgs) Handles fermer.Click
        'On ferme la fenêtre
        Close()
    End Sub
End Class
