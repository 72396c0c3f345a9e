''' <summary>
''' Sets up a statement form: on load it fills account and date fields, then builds a three-column
''' list. Toolbar clicks are chosen by tooltip text: go back to the summary form, search (Solde 1,
''' AfficheReleve, Solde 2) or archive (Archivage, then Solde 1 and 2), each helper receiving this
''' form.
''' </summary>
Public Class FrmReleve

    Private Sub FrmReleve_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Initialisation var prncp
        DtpDebRel.Text = PremJour()

        ' Remplissage combo compte
        RecupComptes(Me)

        'Remplissage Listview Opération
        LstReleve.View = View.Details
        ' Column order is Operation, Montant, Date, with amounts right-aligned.
        LstReleve.Columns.Add("Operation", 220, HorizontalAlignment.Left)
        LstReleve.Columns.Add("Montant", 100, HorizontalAlignment.Right)
        LstReleve.Columns.Add("Date", 100, HorizontalAlignment.Left)

    End Sub

    Private Sub TlbReleve_ButtonClick(ByVal sender As Object, ByVal e As TD.SandBar.ToolBarItemEventArgs) Handles TlbReleve.ButtonClick

        ' Matching on tooltip text means renaming a tooltip stops its action; unmatched texts do
        ' nothing.
        Select Case e.Item.ToolTipText
            Case "Quitter" 'Sortir
                Dim FrmRetour As FrmSommaire
                FrmRetour = New FrmSommaire
                FrmRetour.Show()
                ' The summary form is shown before this one is disposed.
                Me.Dispose()
            Case "Rechercher les elements"
                'Lancer la recherche des opérations
                Solde(Me, 1)
                AfficheReleve(Me)
                Solde(Me, 2)
            Case "Archiver"
                'Lancer l'archivage des opérations de l'association
                Archivage(Me)
                Solde(Me, 1)
                Solde(Me, 2)
        End Select
    End Sub

End Class
