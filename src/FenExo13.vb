''' <summary>
''' Splits a whole amount from TextSomme into counts of 100, 50, 10, 5 and 1 units, filled in when
''' the close button gains focus, which pressing Enter in TextSomme triggers.
''' </summary>
Public Class FenExo13
    Private Sub buttonfermer_Click(sender As Object, e As EventArgs) Handles fermer.Click
        Me.Close()
    End Sub

    Private Sub buttonfermer_GotFocus(sender As Object, e As EventArgs) Handles fermer.GotFocus
        Dim sommetotale As Int16
        ' Non-integer text or values beyond Int16 range leave the count boxes untouched.
        If Not Int16.TryParse(TextSomme.Text, sommetotale) Then Exit Sub

        ' Each step divides by one denomination then keeps the remainder: 287 gives 2, 1, 3, 1, 2.
        TextNb100.Text = Convert.ToString(sommetotale \ 100)
        'sans décimale
        sommetotale = sommetotale Mod (100)

        TextNb50.Text = Convert.ToString(sommetotale \ 50)
        sommetotale = sommetotale Mod (50)

        TextNb10.Text = Convert.ToString(sommetotale \ 10)
        sommetotale = sommetotale Mod (10)

        TextNb5.Text = Convert.ToString(sommetotale \ 5)
        TextNb1.Text = Convert.ToString(sommetotale Mod (5))

    End Sub

    Private Sub TextSomme_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextSomme.KeyPress
        If Asc(e.KeyChar) = Keys.Enter Then ' VB value for the Enter key
            fermer.Focus()
        End If
    End Sub
End Class
