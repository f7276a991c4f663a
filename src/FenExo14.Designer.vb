<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FenExo14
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
        Me.TextMot = New System.Windows.Forms.TextBox()
        Me.TextSecret = New System.Windows.Forms.TextBox()
        Me.LabelMot = New System.Windows.Forms.Label()
        Me.LabelSecret = New System.Windows.Forms.Label()
        Me.convertir = New System.Windows.Forms.Button()
        Me.fermer = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'TextMot
        '
        Me.TextMot.Location = New System.Drawing.Point(138, 49)
        Me.TextMot.Name = "TextMot"
        Me.TextMot.Size = New System.Drawing.Size(150, 20)
        Me.TextMot.TabIndex = 0
        '
        'TextSecret
        '
        Me.TextSecret.Location = New System.Drawing.Point(138, 153)
        Me.TextSecret.Name = "TextSecret"
        Me.TextSecret.Size = New System.Drawing.Size(150, 20)
        Me.TextSecret.TabIndex = 1
        '
        'LabelMot
        '
        Me.LabelMot.AutoSize = True
        Me.LabelMot.Location = New System.Drawing.Point(95, 52)
        Me.LabelMot.Name = "LabelMot"
        Me.LabelMot.Size = New System.Drawing.Size(25, 13)
        Me.LabelMot.TabIndex = 2
        Me.LabelMot.Text = "Mot"
        '
        'LabelSecret
        '
        Me.LabelSecret.AutoSize = True
        Me.LabelSecret.Location = New System.Drawing.Point(56, 156)
        Me.LabelSecret.Name = "LabelSecret"
        Me.LabelSecret.Size = New System.Drawing.Size(64, 13)
        Me.LabelSecret.TabIndex = 3
        Me.LabelSecret.Text = "Code secret"
        '
        'convertir
        '
        Me.convertir.Location = New System.Drawing.Point(169, 100)
        Me.convertir.Name = "convertir"
        Me.convertir.Size = New System.Drawing.Size(86, 22)
        Me.convertir.TabIndex = 4
        Me.convertir.Text = "Convertir"
        Me.convertir.UseVisualStyleBackColor = True
        '
        'fermer
        '
        Me.fermer.Location = New System.Drawing.Point(259, 203)
        Me.fermer.Name = "fermer"
        Me.fermer.Size = New System.Drawing.Size(85, 22)
        Me.fermer.TabIndex = 5
        Me.fermer.Text = "Fermer"
        Me.fermer.UseVisualStyleBackColor = True
        '
        'FenExo14
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(356, 237)
        Me.Controls.Add(Me.fermer)
        Me.Controls.Add(Me.convertir)
        Me.Controls.Add(Me.LabelSecret)
        Me.Controls.Add(Me.LabelMot)
        Me.Controls.Add(Me.TextSecret)
        Me.Controls.Add(Me.TextMot)
        Me.Name = "FenExo14"
        Me.Text = "Exo 14 - code ASCII"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextMot As TextBox
    Friend WithEvents TextSecret As TextBox
    Friend WithEvents LabelMot As Label
    Friend WithEvents LabelSecret As Label
    Friend WithEvents convertir As Button
    Friend WithEvents fermer As Button
End Class
