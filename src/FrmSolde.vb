''' <summary>
''' Windows form that passes itself to RecupComptes when it loads; its toolbar either passes it to
''' Solde or opens a new FrmSommaire and disposes this form.
''' </summary>
Public Class FrmSolde

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub TlbSolde_ButtonClick(ByVal sender As Object, ByVal e As TD.SandBar.ToolBarItemEventArgs) Handles TlbSolde.ButtonClick

        Dim FrmSom As FrmSommaire
        ' Buttons are matched by their exact tooltip text, so changing a tooltip without changing
        ' it here makes that button do nothing.
        Select Case e.Item.ToolTipText
            Case "Calculer le solde"
                Call Solde(Me)
            Case "Quitter"
                FrmSom = New FrmSommaire
                FrmSom.Show()
                ' Each return builds a fresh FrmSommaire before this form is disposed.
                Me.Dispose()
        End Select

    End Sub

    Private Sub FrmSolde_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call RecupComptes(Me)
    End Sub
End Class
