''' <summary>The menu (FrmSommaire): each button opens its screen as a dialog.</summary>
Public Class MenuTests
    Inherits SurBaseNeuve

    <Fact>
    Public Sub ChaqueBoutonOuvreSonEcran()
        Dim Boutons As Func(Of FrmSommaire, Button)() = {Function(m) m.ImgCmdReglement, Function(m) m.ImgCmdCompte, Function(m) m.ImgCmdEditOpe, Function(m) m.ImgCmdReleve,
            Function(m) m.ImgCmdSolde, Function(m) m.ImgCmdOpe, Function(m) m.ImageButton1, Function(m) m.ImageButton2}
        Using Ecrans As New Dialogues()
            ' As in the program, each screen goes back to a new menu.
            For Each Bouton As Func(Of FrmSommaire, Button) In Boutons
                Dim Menu As New FrmSommaire
                Menu.Show()
                Bouton(Menu).PerformClick()
                Assert.False(Menu.Visible)
            Next
            Assert.Equal({"FrmOpe", "FrmCompte", "FrmLecture", "FrmReleve", "FrmSolde", "Form1", "FrmTransfert", "FrmEnregistrement"}, Ecrans.Messages)
        End Using
    End Sub
End Class
