' Drives a form for browsing, editing and deleting operations, one at a time. Toolbar buttons
' route to shared helpers, each of which receives this form. Several key, text and mouse handlers
' set DetrompeTypeOpe.Modif whenever DetrompeTypeOpe.Creat is off, so that flag records user edits
' made outside creation mode. NumModifOpe is shared state that the previous and next helpers read
' and replace. Loading fills the accounts and operation types, and changing the account clears
' Modif and calls ConnectOpe again.
Option Strict On
Option Explicit On 
Public Class FrmLecture

    Private Sub TlbLecture_ButtonClick(ByVal sender As Object, ByVal e As TD.SandBar.ToolBarItemEventArgs) Handles TlbLecture.ButtonClick

        Dim iReponse As Integer
        Dim frmSommaire As FrmSommaire

        ' Buttons are told apart only by their tooltip text, so renaming a tooltip silently
        ' disconnects its action, and text with no matching Case does nothing.
        Select Case e.Item.ToolTipText

            Case "Rechercher"

                ' Modif is cleared before ConnectOpe runs, the same order used when the selected
                ' account changes.
                If DetrompeTypeOpe.Modif = True Then
                    DetrompeTypeOpe.Modif = False
                End If

                ConnectOpe(Me)

            Case "Precedent"

                ' The helper gets the current NumModifOpe and returns the new one, so the
                ' assignment is what moves the position.
                NumModifOpe = OpePrecedente(NumModifOpe, Me)

            Case "Suivant"

                NumModifOpe = OpeSuivante(NumModifOpe, Me)

            Case "Supprimer"
                iReponse = MsgBox("Etes vous sur de vouloir supprimer cette operation ?", MsgBoxStyle.YesNo, "Mon compte")
                ' With YesNo the reply is either Yes or No, so only an explicit No cancels the
                ' deletion.
                If iReponse = MsgBoxResult.No Then
                    Exit Sub
                End If
                SupprimeOpe(Me)

            Case "Sauver"

                ModifieOpe(Me)

            Case "Quitter"

                ' The summary form is created and shown before this form is disposed, so another
                ' window is already open when this one goes away.
                frmSommaire = New FrmSommaire
                DtsOperation.Clear()
                DtsOperation.Dispose()
                frmSommaire.Show()
                Me.Dispose()
        End Select
    End Sub

    ''' <summary>
    ''' Accounts are fetched before operation types, which also feeds CboCompte before any account
    ''' selection is handled.
    ''' </summary>
    Private Sub FrmLecture_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        RecupComptes(Me)
        RecupTypeOpe(Me)
    End Sub

    Private Sub CboCompte_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles CboCompte.KeyPress
        ' Creat takes priority, so while it is set no edit ever raises Modif; every handler below
        ' repeats this test.
        If DetrompeTypeOpe.Creat Then
        Else
            DetrompeTypeOpe.Modif = True
        End If
    End Sub

    Private Sub CboReglement_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles CboReglement.KeyPress

        If DetrompeTypeOpe.Creat Then

        Else

            DetrompeTypeOpe.Modif = True
        End If
    End Sub

    Private Sub DtpOpe_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles _
    DtpOpe.KeyPress
        If DetrompeTypeOpe.Creat Then

        Else

            DetrompeTypeOpe.Modif = True
        End If
    End Sub


    Private Sub RdbCredit_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) _
    Handles RdbCredit.MouseDown
        If DetrompeTypeOpe.Creat Then

        Else

            DetrompeTypeOpe.Modif = True
        End If
    End Sub

    Private Sub RdbDebit_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) _
    Handles RdbDebit.MouseDown

        If DetrompeTypeOpe.Creat Then

        Else

            DetrompeTypeOpe.Modif = True
        End If
    End Sub

    Private Sub TxtMontant_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) _
    Handles TxtMontant.KeyPress

        If DetrompeTypeOpe.Creat Then

        Else

            DetrompeTypeOpe.Modif = True
        End If
    End Sub

    Private Sub TxtOpe_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtOpe.KeyPress
        If DetrompeTypeOpe.Creat Then

        Else

            DetrompeTypeOpe.Modif = True
        End If
    End Sub

    Private Sub CboCompte_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CboCompte.TextChanged
        If DetrompeTypeOpe.Creat Then

        Else

            DetrompeTypeOpe.Modif = True
        End If
    End Sub

    Private Sub CboReglement_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CboReglement.TextChanged
        If DetrompeTypeOpe.Creat Then

        Else

            DetrompeTypeOpe.Modif = True
        End If
    End Sub

    Private Sub CboCompte_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CboCompte.SelectedIndexChanged
        ' Unlike the text handlers, a selection change resets Modif rather than setting it, then
        ' calls ConnectOpe.
        If DetrompeTypeOpe.Modif = True Then
            DetrompeTypeOpe.Modif = False
        End If
        ConnectOpe(Me)
    End Sub
End Class
