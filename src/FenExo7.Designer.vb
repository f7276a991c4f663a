<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FenExo7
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
		Me.fermer = New System.Windows.Forms.Button()
		Me.calcul = New System.Windows.Forms.Button()
		Me.moy = New System.Windows.Forms.TextBox()
		Me.moyenne = New System.Windows.Forms.Label()
		Me.n1 = New System.Windows.Forms.Label()
		Me.n2 = New System.Windows.Forms.Label()
		Me.n3 = New System.Windows.Forms.Label()
		Me.c1 = New System.Windows.Forms.Label()
		Me.c2 = New System.Windows.Forms.Label()
		Me.c3 = New System.Windows.Forms.Label()
		Me.note1 = New System.Windows.Forms.TextBox()
		Me.note2 = New System.Windows.Forms.TextBox()
		Me.note3 = New System.Windows.Forms.TextBox()
		Me.coef1 = New System.Windows.Forms.TextBox()
		Me.coef2 = New System.Windows.Forms.TextBox()
		Me.coef3 = New System.Windows.Forms.TextBox()
		Me.SuspendLayout()
		'
		'fermer
		'
		Me.fermer.Location = New System.Drawing.Point(314, 238)
		Me.fermer.Name = "fermer"
		Me.fermer.Size = New System.Drawing.Size(61, 26)
		Me.fermer.TabIndex = 0
		Me.fermer.Text = "Fermer"
		Me.fermer.UseVisualStyleBackColor = True
		'
		'calcul
		'
		Me.calcul.Location = New System.Drawing.Point(160, 153)
		Me.calcul.Name = "calcul"
		Me.calcul.Size = New System.Drawing.Size(82, 26)
		Me.calcul.TabIndex = 1
		Me.calcul.Text = "Calculer"
		Me.calcul.UseVisualStyleBackColor = True
		'
		'moy
		'
		Me.moy.Location = New System.Drawing.Point(160, 199)
		Me.moy.Name = "moy"
		Me.moy.Size = New System.Drawing.Size(111, 20)
		Me.moy.TabIndex = 2
		'
		'moyenne
		'
		Me.moyenne.AutoSize = True
		Me.moyenne.Location = New System.Drawing.Point(106, 202)
		Me.moyenne.Name = "moyenne"
		Me.moyenne.Size = New System.Drawing.Size(51, 13)
		Me.moyenne.TabIndex = 3
		Me.moyenne.Text = "Moyenne"
		'
		'n1
		'
		Me.n1.AutoSize = True
		Me.n1.Location = New System.Drawing.Point(40, 30)
		Me.n1.Name = "n1"
		Me.n1.Size = New System.Drawing.Size(39, 13)
		Me.n1.TabIndex = 4
		Me.n1.Text = "Note 1"
		'
		'n2
		'
		Me.n2.AutoSize = True
		Me.n2.Location = New System.Drawing.Point(40, 72)
		Me.n2.Name = "n2"
		Me.n2.Size = New System.Drawing.Size(39, 13)
		Me.n2.TabIndex = 5
		Me.n2.Text = "Note 2"
		'
		'n3
		'
		Me.n3.AutoSize = True
		Me.n3.Location = New System.Drawing.Point(40, 115)
		Me.n3.Name = "n3"
		Me.n3.Size = New System.Drawing.Size(39, 13)
		Me.n3.TabIndex = 6
		Me.n3.Text = "Note 3"
		'
		'c1
		'
		Me.c1.AutoSize = True
		Me.c1.Location = New System.Drawing.Point(204, 27)
		Me.c1.Name = "c1"
		Me.c1.Size = New System.Drawing.Size(38, 13)
		Me.c1.TabIndex = 7
		Me.c1.Text = "Coef 1"
		'
		'c2
		'
		Me.c2.AutoSize = True
		Me.c2.Location = New System.Drawing.Point(204, 72)
		Me.c2.Name = "c2"
		Me.c2.Size = New System.Drawing.Size(38, 13)
		Me.c2.TabIndex = 8
		Me.c2.Text = "Coef 2"
		'
		'c3
		'
		Me.c3.AutoSize = True
		Me.c3.Location = New System.Drawing.Point(204, 115)
		Me.c3.Name = "c3"
		Me.c3.Size = New System.Drawing.Size(38, 13)
		Me.c3.TabIndex = 9
		Me.c3.Text = "Coef 3"
		'
		'note1
		'
		Me.note1.Location = New System.Drawing.Point(85, 27)
		Me.note1.Name = "note1"
		Me.note1.Size = New System.Drawing.Size(89, 20)
		Me.note1.TabIndex = 10
		'
		'note2
		'
		Me.note2.Location = New System.Drawing.Point(85, 69)
		Me.note2.Name = "note2"
		Me.note2.Size = New System.Drawing.Size(89, 20)
		Me.note2.TabIndex = 11
		'
		'note3
		'
		Me.note3.Location = New System.Drawing.Point(85, 112)
		Me.note3.Name = "note3"
		Me.note3.Size = New System.Drawing.Size(89, 20)
		Me.note3.TabIndex = 12
		'
		'coef1
		'
		Me.coef1.Location = New System.Drawing.Point(248, 24)
		Me.coef1.Name = "coef1"
		Me.coef1.ReadOnly = True
		Me.coef1.Size = New System.Drawing.Size(89, 20)
		Me.coef1.TabIndex = 13
		Me.coef1.Text = "3"
		'
		'coef2
		'
		Me.coef2.Location = New System.Drawing.Point(248, 69)
		Me.coef2.Name = "coef2"
		Me.coef2.ReadOnly = True
		Me.coef2.Size = New System.Drawing.Size(89, 20)
		Me.coef2.TabIndex = 14
		Me.coef2.Text = "4"
		'
		'coef3
		'
		Me.coef3.Location = New System.Drawing.Point(248, 112)
		Me.coef3.Name = "coef3"
		Me.coef3.ReadOnly = True
		Me.coef3.Size = New System.Drawing.Size(89, 20)
		Me.coef3.TabIndex = 15
		Me.coef3.Text = "2"
		'
		'FenExo7
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.ClientSize = New System.Drawing.Size(387, 276)
		Me.Controls.Add(Me.coef3)
		Me.Controls.Add(Me.coef2)
		Me.Controls.Add(Me.coef1)
		Me.Controls.Add(Me.note3)
		Me.Controls.Add(Me.note2)
		Me.Controls.Add(Me.note1)
		Me.Controls.Add(Me.c3)
		Me.Controls.Add(Me.c2)
		Me.Controls.Add(Me.c1)
		Me.Controls.Add(Me.n3)
		Me.Controls.Add(Me.n2)
		Me.Controls.Add(Me.n1)
		Me.Controls.Add(Me.moyenne)
		Me.Controls.Add(Me.moy)
		Me.Controls.Add(Me.calcul)
		Me.Controls.Add(Me.fermer)
		Me.Name = "FenExo7"
		Me.Text = "Exo 7 - Calcul de moyenne"
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub

    Friend WithEvents fermer As Button
    Friend WithEvents calcul As Button
    Friend WithEvents moy As TextBox
    Friend WithEvents moyenne As Label
    Friend WithEvents n1 As Label
    Friend WithEvents n2 As Label
    Friend WithEvents n3 As Label
    Friend WithEvents c1 As Label
    Friend WithEvents c2 As Label
    Friend WithEvents c3 As Label
    Friend WithEvents note1 As TextBox
    Friend WithEvents note2 As TextBox
    Friend WithEvents note3 As TextBox
    Friend WithEvents coef2 As TextBox
    Friend WithEvents coef3 As TextBox
    Friend WithEvents coef1 As TextBox
End Class
