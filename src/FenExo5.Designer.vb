<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FenExo5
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
        'FenExo5
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(303, 255)
        Me.Controls.Add(Me.fermer)
        Me.Name = "FenExo5"
        Me.Text = "Exo 5"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents fermer As Button
End Class
