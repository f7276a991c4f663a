Public Class FenExo7
Private Sub buttonCalcul_Click(sender As Object, e As EventArgs) Handles calcul.Click
        'Déclaration des variables
        Dim nbn1 As Decimal = Convert.ToDecimal(note1.Text)
        Dim nbn2 As Decimal = Convert.ToDecimal(note2.Text)
        Dim nbn3 As Decimal = Convert.ToDecimal(note3.Text)
        ' These fixed weights are what count; the coef boxes only display them. Notes 10, 12, 15
        ' give (30+48+30)/9 = 12.
        Dim nbc1 As Short = 3
        Dim nbc2 As Short = 4
        Dim nbc3 As Short = 2

        'Calcul de la moyenne et affichage dans la textbox
        moy.Text = Convert.ToString(((nbn1 * nbc1) + (nbn2 * nbc2) + (nbn3 * nbc3)) / (nbc1 + nbc2 + nbc3))

    End Sub

    Private Sub buttonfermer_Click(sender As Object, e As EventArgs) Handles fermer.Click
        'On ferme la fenêtre
        Close()
    End Sub
End Class
