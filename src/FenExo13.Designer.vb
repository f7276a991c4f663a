<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FenExo13
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TextSomme = New System.Windows.Forms.TextBox()
        Me.TextNb100 = New System.Windows.Forms.TextBox()
        Me.TextNb50 = New System.Windows.Forms.TextBox()
        Me.TextNb10 = New System.Windows.Forms.TextBox()
        Me.TextNb5 = New System.Windows.Forms.TextBox()
        Me.TextNb1 = New System.Windows.Forms.TextBox()
        Me.somme = New System.Windows.Forms.Label()
        Me.fermer = New System.Windows.Forms.Button()
        Me.nb100 = New System.Windows.Forms.Label()
        Me.nb50 = New System.Windows.Forms.Label()
        Me.nb10 = New System.Windows.Forms.Label()
        Me.nb5 = New System.Windows.Forms.Label()
        Me.nb1 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'TextSomme
        '
        Me.TextSomme.Location = New System.Drawing.Point(123, 62)
        Me.TextSomme.Name = "TextSomme"
        Me.TextSomme.Size = New System.Drawing.Size(124, 20)
        Me.TextSomme.TabIndex = 1
        '
        'TextNb100
        '
        Me.TextNb100.Location = New System.Drawing.Point(123, 149)
        Me.TextNb100.Name = "TextNb100"
        Me.TextNb100.ReadOnly = True
        Me.TextNb100.Size = New System.Drawing.Size(124, 20)
        Me.TextNb100.TabIndex = 100
        '
        'TextNb50
        '
        Me.TextNb50.Location = New System.Drawing.Point(123, 188)
        Me.TextNb50.Name = "TextNb50"
        Me.TextNb50.ReadOnly = True
        Me.TextNb50.Size = New System.Drawing.Size(124, 20)
        Me.TextNb50.TabIndex = 200
        '
        'TextNb10
        '
        Me.TextNb10.Location = New System.Drawing.Point(123, 227)
        Me.TextNb10.Name = "TextNb10"
        Me.TextNb10.ReadOnly = True
        Me.TextNb10.Size = New System.Drawing.Size(124, 20)
        Me.TextNb10.TabIndex = 300
        '
        'TextNb5
        '
        Me.TextNb5.Location = New System.Drawing.Point(123, 269)
        Me.TextNb5.Name = "TextNb5"
        Me.TextNb5.ReadOnly = True
        Me.TextNb5.Size = New System.Drawing.Size(124, 20)
        Me.TextNb5.TabIndex = 400
        '
        'TextNb1
        '
        Me.TextNb1.Location = New System.Drawing.Point(123, 312)
        Me.TextNb1.Name = "TextNb1"
        Me.TextNb1.ReadOnly = True
        Me.TextNb1.Size = New System.Drawing.Size(124, 20)
        Me.TextNb1.TabIndex = 500
        '
        'somme
        '
        Me.somme.AutoSize = True
        Me.somme.Location = New System.Drawing.Point(44, 65)
        Me.somme.Name = "somme"
        Me.somme.Size = New System.Drawing.Size(71, 13)
        Me.somme.TabIndex = 6
        Me.somme.Text = "Somme totale"
        '
        'fermer
        '
        Me.fermer.Location = New System.Drawing.Point(233, 369)
        Me.fermer.Name = "fermer"
        Me.fermer.Size = New System.Drawing.Size(72, 25)
        Me.fermer.TabIndex = 8
        Me.fermer.Text = "Fermer"
        Me.fermer.UseVisualStyleBackColor = True
        '
        'nb100
        '
        Me.nb100.AutoSize = True
        Me.nb100.Location = New System.Drawing.Point(38, 152)
        Me.nb100.Name = "nb100"
        Me.nb100.Size = New System.Drawing.Size(70, 13)
        Me.nb100.TabIndex = 9
        Me.nb100.Text = "Billets de 100"
        '
        'nb50
        '
        Me.nb50.AutoSize = True
        Me.nb50.Location = New System.Drawing.Point(44, 191)
        Me.nb50.Name = "nb50"
        Me.nb50.Size = New System.Drawing.Size(64, 13)
        Me.nb50.TabIndex = 10
        Me.nb50.Text = "Billets de 50"
        '
        'nb10
        '
        Me.nb10.AutoSize = True
        Me.nb10.Location = New System.Drawing.Point(43, 230)
        Me.nb10.Name = "nb10"
        Me.nb10.Size = New System.Drawing.Size(64, 13)
        Me.nb10.TabIndex = 11
        Me.nb10.Text = "Billets de 10"
        '
        'nb5
        '
        Me.nb5.AutoSize = True
        Me.nb5.Location = New System.Drawing.Point(49, 272)
        Me.nb5.Name = "nb5"
        Me.nb5.Size = New System.Drawing.Size(58, 13)
        Me.nb5.TabIndex = 12
        Me.nb5.Text = "Billets de 5"
        '
        'nb1
        '
        Me.nb1.AutoSize = True
        Me.nb1.Location = New System.Drawing.Point(44, 315)
        Me.nb1.Name = "nb1"
        Me.nb1.Size = New System.Drawing.Size(63, 13)
        Me.nb1.TabIndex = 13
        Me.nb1.Text = "Pièces de 1"
        '
        'FenExo13
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(317, 406)
        Me.Controls.Add(Me.nb1)
        Me.Controls.Add(Me.nb5)
        Me.Controls.Add(Me.nb10)
        Me.Controls.Add(Me.nb50)
        Me.Controls.Add(Me.nb100)
        Me.Controls.Add(Me.fermer)
        Me.Controls.Add(Me.somme)
        Me.Controls.Add(Me.TextNb1)
        Me.Controls.Add(Me.TextNb5)
        Me.Controls.Add(Me.TextNb10)
        Me.Controls.Add(Me.TextNb50)
        Me.Controls.Add(Me.TextNb100)
        Me.Controls.Add(Me.TextSomme)
        Me.Name = "FenExo13"
        Me.Text = "Exo 13 - Décomposition d'argent"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextSomme As TextBox
    Friend WithEvents TextNb100 As TextBox
    Friend WithEvents TextNb50 As TextBox
    Friend WithEvents TextNb10 As TextBox
    Friend WithEvents TextNb5 As TextBox
    Friend WithEvents TextNb1 As TextBox
    Friend WithEvents somme As Label
    Friend WithEvents fermer As Button
    Friend WithEvents nb100 As Label
    Friend WithEvents nb50 As Label
    Friend WithEvents nb10 As Label
    Friend WithEvents nb5 As Label
    Friend WithEvents nb1 As Label
End Class
