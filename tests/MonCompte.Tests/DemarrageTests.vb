Imports Microsoft.Win32

''' <summary>The start (FrmDebut, Bloque) and the registration screen (FrmEnregistrement, Enregistre).</summary>
Public Class DemarrageTests
    Inherits SurBaseNeuve

    Public Sub New()
        ' Runs after the fresh database. Deleting the FM tree (without throwing when it is absent)
        ' makes the use counter start from nothing.
        Registry.CurrentUser.DeleteSubKeyTree("FM", False)
    End Sub

    Private Function Compteur() As Object
        Return Registry.CurrentUser.OpenSubKey("FM\\Nb Fois").GetValue("Nb Fois")
    End Function

    <Fact>
    Public Sub ChaqueDemarrageCompteUneUtilisationPuisOuvreLeMenu()
        Dim Premier As New FrmDebut
        Premier.Show()
        ' The first Load records one use and shows 25 remaining; the second records 2 and shows
        ' 24.
        Assert.Equal("Il ne vous reste plus que 25 utilisations", Premier.LblNb.Text)
        Assert.Equal(1, CInt(Compteur()))
        Premier.BtnContinuer.PerformClick()
        Assert.Single(Ouverts(Of FrmSommaire))
        Assert.False(Premier.Visible)

        Dim Second As New FrmDebut
        Second.Show()
        Assert.Equal("Il ne vous reste plus que 24 utilisations", Second.LblNb.Text)
        Assert.Equal(2, CInt(Compteur()))
    End Sub

    <Fact>
    Public Sub ApresVingtCinqUtilisationsLeMenuNOuvrePlus()
        ' With 25 stored, the count Load obtains is above 25. Continuer then closes the start
        ' window, which disposes it, and no menu opens.
        Registry.CurrentUser.CreateSubKey("FM\\Nb Fois").SetValue("Nb Fois", 25)
        Dim Debut As New FrmDebut
        Debut.Show()
        Assert.Equal("La période d'essai est terminée", Debut.LblNb.Text)
        Debut.BtnContinuer.PerformClick()
        Assert.Empty(Ouverts(Of FrmSommaire))
        Assert.Empty(Ouverts(Of FrmDebut))
    End Sub

    <Fact>
    Public Sub UnNumeroErroneEstRefuseSansCle()
        Dim Ecran As New FrmEnregistrement
        Ecran.Show()
        ' A wrong number shows the error and writes no FM\Key. The screen stays shown because
        ' Retour only runs when Enregistre returns True.
        For Each Groupe As TextBox In {Ecran.Txt1, Ecran.Txt2, Ecran.Txt3, Ecran.Txt4}
            Groupe.Text = "1234"
        Next
        Using Reponses As New Dialogues("OK")
            Ecran.BtnEnregistrer.PerformClick()
            Assert.Equal({"Votre numero d'enregistrement est erroné"}, Reponses.Messages)
        End Using
        Assert.Null(Registry.CurrentUser.OpenSubKey("FM\\Key"))
        Assert.True(Ecran.Visible)

        Ecran.Txt2.Text = "abcd"
        Assert.False(Enregistre(Ecran))
        Assert.Null(Registry.CurrentUser.OpenSubKey("FM\\Key"))

        ' Retour opens a new menu and disposes this screen.
        Ecran.BtnRetour.PerformClick()
        Assert.Single(Ouverts(Of FrmSommaire))
        Assert.True(Ecran.IsDisposed)
    End Sub
End Class
