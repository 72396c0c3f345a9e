''' <summary>
''' cette class definie le formulaire pour l'ajout d'une operation en base de 
''' données
''' </summary>
Public Class Form1

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        MdlFonction.RecupComptes(Me)
        MdlFonction.RecupTypeOpe(Me)
    End Sub

    Private Sub CboCompte_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CboCompte.SelectedIndexChanged
        'le nuemro du compte se rapporte à l'element selectionner dans la comboBox
        MdlFonction.RecupNumCpte(Me)
    End Sub

    Private Sub CboCompte_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles CboCompte.KeyUp, TxtNumCpte.KeyUp
        'evenement KeyUp est généré quand l'utilisateur relache la touche
        'du claviert
        'Dans ce cas il est interdit
        MsgBox("La saisie directe est interdite dans ce controle")
        Application.DoEvents()
        Me.CboCompte.Text = ""
        Me.TxtNumCpte.Text = ""
    End Sub

    Private Sub TlbAjouter_ButtonClick(ByVal sender As System.Object, ByVal e As TD.SandBar.ToolBarItemEventArgs) Handles TlbAjouter.ButtonClick
        'gestion des boutons de la toolBarre
        Dim Bouton As String
        Bouton = e.Item.ToolTipText
        ' Buttons are told apart by their tooltip text, so changing a tooltip in the designer
        ' silently stops that button from doing anything.
        Select Case Bouton
            Case "Sauver une operation"
                'gestion du bouton sauver
                If Not ChkRecu.Checked Then
                    'opration non recurante
                    Call Ajout(Me)
                    Sauv = False
                Else
                    Dim FrmNb As New FrmNbFois
                    FrmNb.ShowDialog()
                    Call Ajout(Me, NombreFois)
                    Sauv = False
                    ' The repeat count is reset after each recurring save, so the next save starts
                    ' again from 0.
                    NombreFois = 0
                End If
            Case "Quitter"
                'Gestion du bouton quitter
                If Sauv Then
                    Dim Message As MsgBoxResult
                    Message = MsgBox("Voulez vous sauver votre enregistrement ? ", MsgBoxStyle.YesNo)
                    If Message = MsgBoxResult.Yes Then
                        ' Answering Yes leaves the form open so the user can save first; No drops
                        ' the entry.
                        Exit Sub
                    Else
                        Dim FrmSom As New FrmSommaire
                        FrmSom.Show()
                        ' The form has no control box, so this toolbar button is the only way back
                        ' to the summary.
                        Me.Dispose()
                    End If
                Else
                    Dim FrmSom As New FrmSommaire
                    FrmSom.Show()
                    Me.Dispose()
                End If
            Case "Effacer une operation"
                'gestion du Bouton Effacer 
                With Me
                    .CboCompte.Text = ""
                    .CboMode.Text = ""
                    .TxtMtantOpe.Text = ""
                    .TxtNomOpe.Text = ""
                    .TxtNumCpte.Text = ""
                    ' The lists lose their selection too, so that choosing the same account or
                    ' type again fills the form.
                    .CboCompte.SelectedIndex = -1
                    .CboMode.SelectedIndex = -1
                    ' Debit is the designer default; the date and the recurring box keep their
                    ' values.
                    .RdbDebit.Checked = True
                    .RdbCredit.Checked = False
                    Sauv = False
                End With
        End Select
    End Sub

End Class
