<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmDebut
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LblNb As System.Windows.Forms.Label
    Friend WithEvents BtnContinuer As System.Windows.Forms.Button

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label
        Me.LblNb = New System.Windows.Forms.Label
        Me.BtnContinuer = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.Location = New System.Drawing.Point(8, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(304, 32)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Mon Compte"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblNb
        '
        Me.LblNb.Location = New System.Drawing.Point(8, 64)
        Me.LblNb.Name = "LblNb"
        Me.LblNb.Size = New System.Drawing.Size(304, 32)
        Me.LblNb.TabIndex = 1
        Me.LblNb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnContinuer
        '
        Me.BtnContinuer.Location = New System.Drawing.Point(120, 112)
        Me.BtnContinuer.Name = "BtnContinuer"
        Me.BtnContinuer.Size = New System.Drawing.Size(80, 24)
        Me.BtnContinuer.TabIndex = 2
        Me.BtnContinuer.Text = "Continuer"
        '
        'FrmDebut
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(320, 152)
        Me.Controls.Add(Me.BtnContinuer)
        Me.Controls.Add(Me.LblNb)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "FrmDebut"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Mon Compte"
        Me.ResumeLayout(False)

    End Sub

End Class
