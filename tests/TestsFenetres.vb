' Chaque test ouvre la fenêtre par le menu de l'accueil, comme le fait le programme,
' remplit ses zones, clique et lit le résultat.
Public Class TestsFenetres
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance for each test, so every test starts with its own home window and
    ''' Dispose runs after it.
    ''' </summary>
    Private ReadOnly accueil As New FenAccueil()

    Public Sub New()
        ' Showing the home window puts it in Application.OpenForms, where the windows opened from
        ' its menu are then looked up.
        accueil.Show()
    End Sub

    'On ferme toutes les fenêtres restées ouvertes
    Public Sub Dispose() Implements IDisposable.Dispose
        ' ToList copies the collection first, because closing a form removes it from
        ' Application.OpenForms and would change the collection during the loop.
        For Each fenetre As Form In Application.OpenForms.Cast(Of Form)().ToList()
            fenetre.Close()
        Next
    End Sub

    ''' <summary>
    ''' Single throws if the click opened no window of type T or more than one, so each test works
    ''' on exactly one window.
    ''' </summary>
    Private Function Ouvrir(Of T As Form)(entree As ToolStripMenuItem) As T
        entree.PerformClick()
        Return Application.OpenForms.OfType(Of T)().Single()
    End Function

    <Fact>
    Public Sub QuitterFermeAccueil()
        accueil.quitter.PerformClick()
        Assert.True(accueil.IsDisposed)
    End Sub

    <Fact>
    Public Sub MenuOuvreLesFenetres()
        Dim entrees() As ToolStripMenuItem = {accueil.Exo2, accueil.Exo5, accueil.Exo6, accueil.Exo7, accueil.Exo13, accueil.Exo14, accueil.Exo15}
        For Each entree In entrees
            entree.PerformClick()
            ' Substring(3) drops the first three characters, so an entry text such as Exo6 gives
            ' 6, which must match both the form name and the start of the title.
            Dim numero As String = entree.Text.Substring(3)
            Assert.Single(Application.OpenForms.Cast(Of Form)(), Function(f) f.Name = "FenExo" & numero AndAlso f.Visible AndAlso f.Text.StartsWith("Exo " & numero))
        Next
    End Sub

    <Fact>
    Public Sub FermerFermeLaFenetreEtLaisseAccueil()
        Dim fen = Ouvrir(Of FenExo2)(accueil.Exo2)
        fen.fermer.PerformClick()
        Assert.True(fen.IsDisposed)
        Assert.True(accueil.Visible)
    End Sub

    <Fact>
    Public Sub Exo6Permute()
        Dim fen = Ouvrir(Of FenExo6)(accueil.Exo6)
        fen.textNb1.Text = "3"
        fen.textNb2.Text = "-8"
        fen.permut.PerformClick()
        Assert.Equal("-8", fen.textNb1.Text)
        Assert.Equal("3", fen.textNb2.Text)
    End Sub

    <Fact>
    Public Sub Exo6SommeHorsShortLeve()
        Dim fen = Ouvrir(Of FenExo6)(accueil.Exo6)
        fen.textNb1.Text = "20000"
        fen.textNb2.Text = "20000"
        ' 20000 + 20000 = 40000 is above the Short maximum of 32767, so the click is expected to
        ' throw OverflowException.
        Assert.Throws(Of OverflowException)(Sub() fen.permut.PerformClick())
    End Sub

    <Fact>
    Public Sub Exo7CalculeLaMoyenne()
        Dim fen = Ouvrir(Of FenExo7)(accueil.Exo7)
        fen.note1.Text = "10"
        fen.note2.Text = "12"
        fen.note3.Text = "15"
        fen.calcul.PerformClick()
        ' (10 + 12 + 15) / 3 = 37 / 3 is about 12.33, and the shown average must read 12.
        Assert.Equal("12", fen.moy.Text)
    End Sub

    <Fact>
    Public Sub Exo13DecomposeLaSomme()
        Dim fen = Ouvrir(Of FenExo13)(accueil.Exo13)
        Dim comptes = Function() {fen.TextNb100.Text, fen.TextNb50.Text, fen.TextNb10.Text, fen.TextNb5.Text, fen.TextNb1.Text}
        fen.TextSomme.Text = "187"
        ' The counts are read only after focus leaves the sum box.
        fen.fermer.Focus()
        ' 187 = 1×100 + 1×50 + 3×10 + 1×5 + 2×1.
        Assert.Equal({"1", "1", "3", "1", "2"}, comptes())
        'Un texte qui n'est pas un nombre laisse les comptes précédents
        fen.TextSomme.Focus()
        fen.TextSomme.Text = "abc"
        fen.fermer.Focus()
        Assert.Equal({"1", "1", "3", "1", "2"}, comptes())
    End Sub

    <Fact>
    Public Sub Exo14DonneLesCodes()
        Dim fen = Ouvrir(Of FenExo14)(accueil.Exo14)
        fen.TextMot.Text = "Code"
        fen.convertir.PerformClick()
        ' Each character becomes its character code, and the codes are separated by spaces: C is
        ' 67, o is 111, d is 100 and e is 101.
        Assert.Equal("67 111 100 101", fen.TextSecret.Text)
    End Sub
End Class
