''' <summary>
''' Fenetre de demarrage : compte les utilisations (Bloque), puis ouvre le menu tant que la
''' periode d'essai n'est pas depassee.
''' </summary>
Public Class FrmDebut

    Private NbUtilisations As Integer

    Public Shared Sub Main()
        Application.Run(New FrmDebut)
    End Sub

    Private Sub FrmDebut_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        NbUtilisations = Bloque(Me)
        If NbUtilisations > 25 Then
            LblNb.Text = "La période d'essai est terminée"
            BtnContinuer.Text = "Quitter"
        End If
    End Sub

    Private Sub BtnContinuer_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnContinuer.Click
        If NbUtilisations > 25 Then
            Close()
        Else
            ' Le menu s'ouvre sans ShowDialog : ses boutons portent DialogResult OK.
            Dim F As New FrmSommaire
            F.Show()
            Me.Hide()
        End If
    End Sub
End Class
