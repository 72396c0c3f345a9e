''' <summary>
''' A Windows form for browsing and editing account records one at a time. Load hands the form to
''' ConnectCompte, and toolbar buttons are told apart by their tooltip text to create, step back or
''' forward, delete, save, or return to FrmSommaire. The shared DetrompeCpte flags Creat and Modif
''' track unsaved work: typing in either text box sets Modif unless a creation is under way, and
''' stepping between records asks first whenever either flag is set. NumEnrgCompte holds the current
''' record position and is replaced by what Precedente or Suivante returns.
''' </summary>
Public Class FrmCompte
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

    Private Sub FrmCompte_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ConnectCompte(Me)
    End Sub
    Private Sub TlbCompte_ButtonClick(ByVal sender As System.Object, ByVal e As TD.SandBar.ToolBarItemEventArgs) Handles TlbCompte.ButtonClick
        ' Buttons are matched on their exact tooltip strings, so renaming a tooltip silently
        ' disables its branch.
        Select Case e.Item.ToolTipText
            Case "Créer un nouveau compte"
                DetrompeCpte.Creat = True
                ' Modif is cleared because the KeyPress handlers leave it untouched while Creat is
                ' set, so typing into the new record counts as creation only.
                DetrompeCpte.Modif = False
                TxtNumCpte.Enabled = True
                TxtIntCpte.Enabled = True
                TxtNumCpte.Text = ""
                TxtIntCpte.Text = ""

            Case "Compte precedent"
                'on demande la validite de la modif avec traitement eventuel
                Dim reponse As Integer
                If DetrompeCpte.Creat = True Or DetrompeCpte.Modif = True Then
                    ' Only No moves to the record and clears both flags; Yes leaves the position
                    ' and flags unchanged.
                    reponse = MsgBox("Voulez vous sauver les modifs ?", MsgBoxStyle.YesNo)
                    If reponse = MsgBoxResult.No Then
                        NumEnrgCompte = Precedente(NumEnrgCompte, Me)
                        DetrompeCpte.Creat = False
                        DetrompeCpte.Modif = False
                    End If
                Else
                    NumEnrgCompte = Precedente(NumEnrgCompte, Me)
                End If

            Case "Compte suivant"
                'on demande la validite de la modif avec traitement eventuel
                Dim reponse As Integer
                If DetrompeCpte.Creat = True Or DetrompeCpte.Modif = True Then
                    reponse = MsgBox("Voulez vous sauver les modifs ?", MsgBoxStyle.YesNo)
                    If reponse = MsgBoxResult.No Then
                        NumEnrgCompte = Suivante(NumEnrgCompte, Me)
                        DetrompeCpte.Creat = False
                        DetrompeCpte.Modif = False
                    End If
                Else
                    NumEnrgCompte = Suivante(NumEnrgCompte, Me)
                End If

            Case "Supprimer un compte"
                SupprimeCompte(Me)

            Case "Sauver les modifications"
                ModifieCompte(Me)

            Case "Quitter"
                Dim FrmSom As New FrmSommaire
                ' The dataset is cleared and disposed before the summary form opens and this form
                ' is disposed, so nothing here may use DtsCompte afterwards.
                DtsCompte.Clear()
                DtsCompte.Dispose()
                FrmSom.Show()
                Me.Dispose()
        End Select
    End Sub

    Private Sub TxtNumCpte_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtNumCpte.KeyPress
        ' Only edits to an existing record raise Modif.
        If DetrompeCpte.Creat = False Then
            DetrompeCpte.Modif = True
        End If
    End Sub
    Private Sub TxtIntCpte_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtIntCpte.KeyPress
        If DetrompeCpte.Creat = False Then
            DetrompeCpte.Modif = True
        End If
    End Sub

End Class
