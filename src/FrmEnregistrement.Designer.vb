<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmEnregistrement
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
    Friend WithEvents Txt1 As System.Windows.Forms.TextBox
    Friend WithEvents Txt2 As System.Windows.Forms.TextBox
    Friend WithEvents Txt3 As System.Windows.Forms.TextBox
    Friend WithEvents Txt4 As System.Windows.Forms.TextBox
    Friend WithEvents BtnEnregistrer As System.Windows.Forms.Button
    Friend WithEvents BtnRetour As System.Windows.Forms.Button

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label
        Me.Txt1 = New System.Windows.Forms.TextBox
        Me.Txt2 = New System.Windows.Forms.TextBox
        Me.Txt3 = New System.Windows.Forms.TextBox
        Me.Txt4 = New System.Windows.Forms.TextBox
        Me.BtnEnregistrer = New System.Windows.Forms.Button
        Me.BtnRetour = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(304, 32)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Saisissez votre numero d'enregistrement"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Txt1
        '
        Me.Txt1.Location = New System.Drawing.Point(16, 48)
        Me.Txt1.Name = "Txt1"
        Me.Txt1.Size = New System.Drawing.Size(64, 20)
        Me.Txt1.TabIndex = 1
        Me.Txt1.Text = ""
        '
        'Txt2
        '
        Me.Txt2.Location = New System.Drawing.Point(88, 48)
        Me.Txt2.Name = "Txt2"
        Me.Txt2.Size = New System.Drawing.Size(64, 20)
        Me.Txt2.TabIndex = 2
        Me.Txt2.Text = ""
        '
        'Txt3
        '
        Me.Txt3.Location = New System.Drawing.Point(160, 48)
        Me.Txt3.Name = "Txt3"
        Me.Txt3.Size = New System.Drawing.Size(64, 20)
        Me.Txt3.TabIndex = 3
        Me.Txt3.Text = ""
        '
        'Txt4
        '
        Me.Txt4.Location = New System.Drawing.Point(232, 48)
        Me.Txt4.Name = "Txt4"
        Me.Txt4.Size = New System.Drawing.Size(64, 20)
        Me.Txt4.TabIndex = 4
        Me.Txt4.Text = ""
        '
        'BtnEnregistrer
        '
        Me.BtnEnregistrer.Location = New System.Drawing.Point(64, 88)
        Me.BtnEnregistrer.Name = "BtnEnregistrer"
        Me.BtnEnregistrer.Size = New System.Drawing.Size(88, 24)
        Me.BtnEnregistrer.TabIndex = 5
        Me.BtnEnregistrer.Text = "Enregistrer"
        '
        'BtnRetour
        '
        Me.BtnRetour.Location = New System.Drawing.Point(168, 88)
        Me.BtnRetour.Name = "BtnRetour"
        Me.BtnRetour.Size = New System.Drawing.Size(88, 24)
        Me.BtnRetour.TabIndex = 6
        Me.BtnRetour.Text = "Quitter"
        '
        'FrmEnregistrement
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(320, 152)
        Me.ControlBox = False
        Me.Controls.Add(Me.BtnRetour)
        Me.Controls.Add(Me.BtnEnregistrer)
        Me.Controls.Add(Me.Txt4)
        Me.Controls.Add(Me.Txt3)
        Me.Controls.Add(Me.Txt2)
        Me.Controls.Add(Me.Txt1)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "FrmEnregistrement"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Mon Compte"
        Me.ResumeLayout(False)

    End Sub

End Class
