''' <summary>
''' Acts as a start menu: each handled button click opens one exercise window through the form's
''' Visual Basic default instance, and the quitter button closes this window. Windows open with
''' Show, so they are modeless: the menu stays usable, and several exercise windows can be open at
''' the same time.
''' </summary>
Public Class FenAccueil
    Private Sub FenAccueil_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub quitter_Click(sender As Object, e As EventArgs) Handles quitter.Click
        Close()
    End Sub

    Private Sub Exo2_Click(sender As Object, e As EventArgs) Handles Exo2.Click
        ' The default instance means repeated clicks bring up the same FenExo2 rather than a new
        ' copy each time, and a fresh one is created after it has been closed.
        FenExo2.Show()
    End Sub

    Private Sub Exo5_Click(sender As Object, e As EventArgs) Handles Exo5.Click
        FenExo5.Show()
    End Sub

    Private Sub Exo6_Click(sender As Object, e As EventArgs) Handles Exo6.Click
        FenExo6.Show()
    End Sub

    Private Sub Exo7_Click(sender As Object, e As EventArgs) Handles Exo7.Click
        FenExo7.Show()
    End Sub

    Private Sub Exo8_Click(sender As Object, e As EventArgs) Handles Exo8.Click

    End Sub

    Private Sub Exo9_Click(sender As Object, e As EventArgs) Handles Exo9.Click

    End Sub

    Private Sub Exo10_Click(sender As Object, e As EventArgs) Handles Exo10.Click

    End Sub

    Private Sub Exo11_Click(sender As Object, e As EventArgs) Handles Exo11.Click

    End Sub

    Private Sub Exo12_Click(sender As Object, e As EventArgs) Handles Exo12.Click

    End Sub

    Private Sub Exo13_Click(sender As Object, e As EventArgs) Handles Exo13.Click
        FenExo13.Show()
    End Sub

    Private Sub Exo14_Click(sender As Object, e As EventArgs) Handles Exo14.Click
        FenExo14.Show()
    End Sub

    Private Sub Exo15_Click(sender As Object, e As EventArgs) Handles Exo15.Click
        FenExo15.Show()
    End Sub
End Class
