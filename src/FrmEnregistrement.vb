''' <summary>
''' Enregistrement du logiciel : le numero est saisi en quatre groupes (Txt1 a Txt4) et verifie
''' par Enregistre.
''' </summary>
Public Class FrmEnregistrement

    Private Sub BtnEnregistrer_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnEnregistrer.Click
        If Enregistre(Me) Then Retour()
    End Sub

    Private Sub BtnRetour_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnRetour.Click
        Retour()
    End Sub

    ''' <summary>Comme sur les autres ecrans, le menu cache est remplace par un nouveau.</summary>
    Private Sub Retour()
        Dim F As New FrmSommaire
        F.Show()
        Me.Dispose()
    End Sub
End Class
