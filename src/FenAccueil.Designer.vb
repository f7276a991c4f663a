<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FenAccueil
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.Fichier = New System.Windows.Forms.ToolStripMenuItem()
        Me.quitter = New System.Windows.Forms.ToolStripMenuItem()
        Me.Numériques = New System.Windows.Forms.ToolStripMenuItem()
        Me.Exo2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Exo5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Exo6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Exo7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Exo8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Exo9 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Exo10 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Exo11 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Exo12 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Exo13 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Chaînes = New System.Windows.Forms.ToolStripMenuItem()
        Me.Exo14 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Exo15 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Exo16 = New System.Windows.Forms.ToolStripMenuItem()
        Me.question = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Fichier, Me.Numériques, Me.Chaînes, Me.question})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(335, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'Fichier
        '
        Me.Fichier.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.quitter})
        Me.Fichier.Name = "Fichier"
        Me.Fichier.Size = New System.Drawing.Size(54, 20)
        Me.Fichier.Text = "Fichier"
        '
        'quitter
        '
        Me.quitter.Name = "quitter"
        Me.quitter.Size = New System.Drawing.Size(111, 22)
        Me.quitter.Text = "Quitter"
        '
        'Numériques
        '
        Me.Numériques.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Exo2, Me.Exo5, Me.Exo6, Me.Exo7, Me.Exo8, Me.Exo9, Me.Exo10, Me.Exo11, Me.Exo12, Me.Exo13})
        Me.Numériques.Name = "Numériques"
        Me.Numériques.Size = New System.Drawing.Size(84, 20)
        Me.Numériques.Text = "Numériques"
        '
        'Exo2
        '
        Me.Exo2.Name = "Exo2"
        Me.Exo2.Size = New System.Drawing.Size(105, 22)
        Me.Exo2.Text = "Exo2"
        '
        'Exo5
        '
        Me.Exo5.Name = "Exo5"
        Me.Exo5.Size = New System.Drawing.Size(105, 22)
        Me.Exo5.Text = "Exo5"
        '
        'Exo6
        '
        Me.Exo6.Name = "Exo6"
        Me.Exo6.Size = New System.Drawing.Size(105, 22)
        Me.Exo6.Text = "Exo6"
        '
        'Exo7
        '
        Me.Exo7.Name = "Exo7"
        Me.Exo7.Size = New System.Drawing.Size(105, 22)
        Me.Exo7.Text = "Exo7"
        '
        'Exo8
        '
        Me.Exo8.Name = "Exo8"
        Me.Exo8.Size = New System.Drawing.Size(105, 22)
        Me.Exo8.Text = "Exo8"
        '
        'Exo9
        '
        Me.Exo9.Name = "Exo9"
        Me.Exo9.Size = New System.Drawing.Size(105, 22)
        Me.Exo9.Text = "Exo9"
        '
        'Exo10
        '
        Me.Exo10.Name = "Exo10"
        Me.Exo10.Size = New System.Drawing.Size(105, 22)
        Me.Exo10.Text = "Exo10"
        '
        'Exo11
        '
        Me.Exo11.Name = "Exo11"
        Me.Exo11.Size = New System.Drawing.Size(105, 22)
        Me.Exo11.Text = "Exo11"
        '
        'Exo12
        '
        Me.Exo12.Name = "Exo12"
        Me.Exo12.Size = New System.Drawing.Size(105, 22)
        Me.Exo12.Text = "Exo12"
        '
        'Exo13
        '
        Me.Exo13.Name = "Exo13"
        Me.Exo13.Size = New System.Drawing.Size(105, 22)
        Me.Exo13.Text = "Exo13"
        '
        'Chaînes
        '
        Me.Chaînes.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Exo14, Me.Exo15, Me.Exo16})
        Me.Chaînes.Name = "Chaînes"
        Me.Chaînes.Size = New System.Drawing.Size(61, 20)
        Me.Chaînes.Text = "Chaînes"
        '
        'Exo14
        '
        Me.Exo14.Name = "Exo14"
        Me.Exo14.Size = New System.Drawing.Size(105, 22)
        Me.Exo14.Text = "Exo14"
        '
        'Exo15
        '
        Me.Exo15.Name = "Exo15"
        Me.Exo15.Size = New System.Drawing.Size(105, 22)
        Me.Exo15.Text = "Exo15"
        '
        'Exo16
        '
        Me.Exo16.Name = "Exo16"
        Me.Exo16.Size = New System.Drawing.Size(105, 22)
        Me.Exo16.Text = "Exo16"
        '
        'question
        '
        Me.question.Name = "question"
        Me.question.Size = New System.Drawing.Size(24, 20)
        Me.question.Text = "?"
        '
        'FenAccueil
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(335, 295)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "FenAccueil"
        Me.Text = "Accueil projet TP chapitre 2"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents Fichier As ToolStripMenuItem
    Friend WithEvents quitter As ToolStripMenuItem
    Friend WithEvents Numériques As ToolStripMenuItem
    Friend WithEvents Chaînes As ToolStripMenuItem
    Friend WithEvents Exo2 As ToolStripMenuItem
    Friend WithEvents Exo5 As ToolStripMenuItem
    Friend WithEvents Exo6 As ToolStripMenuItem
    Friend WithEvents Exo7 As ToolStripMenuItem
    Friend WithEvents Exo8 As ToolStripMenuItem
    Friend WithEvents Exo9 As ToolStripMenuItem
    Friend WithEvents Exo10 As ToolStripMenuItem
    Friend WithEvents Exo11 As ToolStripMenuItem
    Friend WithEvents Exo12 As ToolStripMenuItem
    Friend WithEvents Exo13 As ToolStripMenuItem
    Friend WithEvents Exo14 As ToolStripMenuItem
    Friend WithEvents Exo15 As ToolStripMenuItem
    Friend WithEvents Exo16 As ToolStripMenuItem
    Friend WithEvents question As ToolStripMenuItem
End Class
