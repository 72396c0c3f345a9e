''' <summary>
''' Handles a transfer between two accounts. On load the form is passed to RecupComptes, and the
''' toolbar buttons pass it to Ajout or Solde. The two combo handlers react when the sending and
''' receiving accounts are the same, each in its own way.
''' </summary>
Public Class FrmTransfert

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub TlbTransfert_ButtonClick(ByVal sender As Object, ByVal e As TD.SandBar.ToolBarItemEventArgs) Handles TlbTransfert.ButtonClick
        Dim Menu As String = e.Item.ToolTipText
        Dim Sommaire As FrmSommaire
        ' Buttons are told apart only by their tooltip text, so changing a tooltip silently breaks
        ' its button, and any other text does nothing.
        Select Case Menu
            Case "Transferer"
                Ajout(Me)
            Case "Simuler"
                Solde(Me)
            Case "Quitter"
                ' The summary form is shown before this form is disposed.
                Sommaire = New FrmSommaire
                Sommaire.Show()
                Me.Dispose()
        End Select
    End Sub

    Private Sub FrmTransfert_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        RecupComptes(Me)
    End Sub

    Private Sub CboEmetteur_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CboEmetteur.SelectedIndexChanged
        ' Choosing the receiver's account here hides the amount entry, so no amount can be typed
        ' for a same-account transfer.
        If sender.text = CboRecepteur.Text Then
            MsgBox("Vous devez choisir des comptes differents pour effectuer des transferts")
            LblCpteTransfert.Text = ""
            LblSomme.Visible = False
            TxtMontant.Visible = False
        Else
            LblCpteTransfert.Text = "Transferer depuis le compte: " + CboEmetteur.Text
            LblSomme.Visible = True
            TxtMontant.Visible = True
        End If
    End Sub

    Private Sub CboRecepteur_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CboRecepteur.SelectedIndexChanged
        ' On a clash this handler only clears the receiver's label and text; the amount field's
        ' visibility stays as the sender handler last left it.
        If sender.text = CboEmetteur.Text Then
            MsgBox("Vous devez choisir des comptes differents pour effectuer des transferts")
            LblCompteRecev.Text = ""
            CboRecepteur.Text = ""
        Else
            LblCompteRecev.Text = "Vers le compte: " + CboRecepteur.Text
        End If
    End Sub
End Class
