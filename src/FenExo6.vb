Public Class FenExo6
Private Sub buttonpermut_Click(sender As Object, e As EventArgs) Handles permut.Click

        ' Non-numeric or out-of-range text throws, and the sum n1 + n2 must also fit in a Short:
        ' 20000 and 20000 overflow.
        Dim n1 As Short = Convert.ToInt16(textNb1.Text)
        Dim n2 As Short = Convert.ToInt16(textNb2.Text)
        'On additionne n1 et n2
        n1 = n1 + n2
        'On soustrait la nouvelle valeur de n1 avec n2
        n2 = n1 - n2
        'On refait la même chose avec n1
        n1 = n1 - n2

        textNb1.Text = Convert.ToString(n1)
        textNb2.Text = Convert.ToString(n2)

    End Sub

    Private Sub buttonfermer_Click(sender As Object, e As EventArgs) Handles fermer.Click
        'On ferme la fenêtre
        Close()
    End Sub
End Class
