<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FenExo6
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
		Me.permut = New System.Windows.Forms.Button()
		Me.labNb1 = New System.Windows.Forms.Label()
		Me.labNb2 = New System.Windows.Forms.Label()
		Me.textNb1 = New System.Windows.Forms.TextBox()
		Me.textNb2 = New System.Windows.Forms.TextBox()
		Me.SuspendLayout()
		'
		'fermer
		'
		Me.fermer.Location = New System.Drawing.Point(219, 221)
		Me.fermer.Name = "fermer"
		Me.fermer.Size = New System.Drawing.Size(72, 22)
		Me.fermer.TabIndex = 0
		Me.fermer.Text = "Fermer"
		Me.fermer.UseVisualStyleBackColor = True
		'
		'permut
		'
		Me.permut.Location = New System.Drawing.Point(156, 158)
		Me.permut.Name = "permut"
		Me.permut.Size = New System.Drawing.Size(79, 23)
		Me.permut.TabIndex = 1
		Me.permut.Text = "Permuter"
		Me.permut.UseVisualStyleBackColor = True
		'
		'labNb1
		'
		Me.labNb1.AutoSize = True
		Me.labNb1.Location = New System.Drawing.Point(24, 71)
		Me.labNb1.Name = "labNb1"
		Me.labNb1.Size = New System.Drawing.Size(80, 13)
		Me.labNb1.TabIndex = 2
		Me.labNb1.Text = "Premier nombre"
		'
		'labNb2
		'
		Me.labNb2.AutoSize = True
		Me.labNb2.Location = New System.Drawing.Point(24, 117)
		Me.labNb2.Name = "labNb2"
		Me.labNb2.Size = New System.Drawing.Size(82, 13)
		Me.labNb2.TabIndex = 3
		Me.labNb2.Text = "Second nombre"
		'
		'textNb1
		'
		Me.textNb1.Location = New System.Drawing.Point(116, 68)
		Me.textNb1.Name = "textNb1"
		Me.textNb1.Size = New System.Drawing.Size(119, 20)
		Me.textNb1.TabIndex = 4
		'
		'textNb2
		'
		Me.textNb2.Location = New System.Drawing.Point(116, 114)
		Me.textNb2.Name = "textNb2"
		Me.textNb2.Size = New System.Drawing.Size(119, 20)
		Me.textNb2.TabIndex = 5
		'
		'FenExo6
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.ClientSize = New System.Drawing.Size(303, 255)
		Me.Controls.Add(Me.textNb2)
		Me.Controls.Add(Me.textNb1)
		Me.Controls.Add(Me.labNb2)
		Me.Controls.Add(Me.labNb1)
		Me.Controls.Add(Me.permut)
		Me.Controls.Add(Me.fermer)
		Me.Name = "FenExo6"
		Me.Text = "Exo 6 - Permutation par le calcul"
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub

    Friend WithEvents fermer As Button
    Friend WithEvents permut As Button
    Friend WithEvents labNb1 As Label
    Friend WithEvents labNb2 As Label
    Friend WithEvents textNb1 As TextBox
    Friend WithEvents textNb2 As TextBox
End Class
