''' <summary>The payment types (FrmOpe) and the accounts (FrmCompte), as their toolbars call MdlFonction.</summary>
Public Class ReferentielTests
    Inherits SurBaseNeuve

    ''' <summary>
    ''' Reads the first column of each result row as text, so the assertions can compare it with a
    ''' plain string array; a DBNull value in that column would make CStr throw.
    ''' </summary>
    Private Function Colonne(ByVal Sql As String) As String()
        Return Lire(Sql).Rows.Cast(Of DataRow).Select(Function(r) CStr(r(0))).ToArray
    End Function

    <Fact>
    Public Sub TypesCreesRenommesSupprimesSurDeuxVisites()
        Dim Ecran As New FrmOpe
        Ecran.Show()
        For Each Nom As String In {"Cheque", "Carte", "Especes"}
            ' Each pass starts a blank record, types the name and saves it, so the three types are
            ' created in the order Cheque, Carte, Especes and the screen ends on Especes.
            Cliquer(Ecran.TlbOpe, "Nouveau")
            Taper(Ecran.TxtTypeOpe, Nom)
            Cliquer(Ecran.TlbOpe, "Sauver")
        Next
        ' From Especes, one step back is expected to reach Carte, the record created just before
        ' it.
        Cliquer(Ecran.TlbOpe, "Precedent")
        Assert.Equal("Carte", Ecran.TxtTypeOpe.Text)
        Taper(Ecran.TxtTypeOpe, "Carte bleue")
        Cliquer(Ecran.TlbOpe, "Sauver")
        ' Cheque is expected after Carte bleue, which matches the alphabetical order Carte bleue,
        ' Cheque, Especes rather than the creation order.
        Cliquer(Ecran.TlbOpe, "Suivant")
        Assert.Equal("Cheque", Ecran.TxtTypeOpe.Text)
        Cliquer(Ecran.TlbOpe, "Supprimer")
        ' The rename changed the Carte row in place rather than adding one, so deleting the shown
        ' Cheque leaves two rows.
        Assert.Equal({"Carte bleue", "Especes"}, Colonne("SELECT Nom_Type_Ope FROM Type_Operation ORDER BY 1"))
        ' Quitting must dispose the screen and leave exactly one menu open.
        Cliquer(Ecran.TlbOpe, "Suivant")
        Cliquer(Ecran.TlbOpe, "Quitter")
        Assert.True(Ecran.IsDisposed)
        Assert.Single(Ouverts(Of FrmSommaire))

        ' Second visit: each type once, and the shown one is the one removed.
        Dim Retour As New FrmOpe
        Retour.Show()
        Assert.Equal(2, DtsTypeOpe.Tables("Type_Operation").Rows.Count)
        ' The reopened screen is expected to show Especes, not Carte bleue, which comes first
        ' alphabetically.
        Assert.Equal("Especes", Retour.TxtTypeOpe.Text)
        Cliquer(Retour.TlbOpe, "Supprimer")
        Assert.Equal({"Carte bleue"}, Colonne("SELECT Nom_Type_Ope FROM Type_Operation"))
    End Sub

    <Fact>
    Public Sub ComptesCreesAvecSoldeRenommesSupprimesSurDeuxVisites()
        Dim Ecran As New FrmCompte
        Ecran.Show()
        ' The queued answers are used in turn by the opening-balance prompt that each new account
        ' raises; the empty second answer is expected to be stored as 0.
        Using Reponses As New Dialogues("250", "", "250")
            For Each Nouveau As String() In {New String() {"A1", "A"}, New String() {"B1", "B"}}
                Cliquer(Ecran.TlbCompte, "Créer un nouveau compte")
                Taper(Ecran.TxtNumCpte, Nouveau(0))
                Taper(Ecran.TxtIntCpte, Nouveau(1))
                Cliquer(Ecran.TlbCompte, "Sauver les modifications")
            Next
            ' Each new account gets one Operation row labelled solde with its answered balance;
            ' sorted by amount, B's 0 comes before A's 250.
            Assert.Equal({0.0, 250.0}, Lire("SELECT Montant_Ope FROM Operation WHERE Intitule_Ope = 'solde' ORDER BY 1").Rows.Cast(Of DataRow).Select(Function(r) CDbl(r(0))))
            ' Numero_Compte in Operation holds the account labels A and B, not the typed numbers
            ' A1 and B1.
            Assert.Equal({"A", "B"}, Colonne("SELECT Numero_Compte FROM Operation ORDER BY 1"))

            ' B is shown: typing over it and saving replaces B, not A.
            Taper(Ecran.TxtIntCpte, "B bis")
            Cliquer(Ecran.TlbCompte, "Sauver les modifications")
            Assert.Equal({"A", "B bis"}, Colonne("SELECT Intitule_Compte FROM Compte ORDER BY 1"))

            ' From B bis, one step back is expected to reach A, and deleting it leaves only B bis.
            Cliquer(Ecran.TlbCompte, "Compte precedent")
            Assert.Equal("A", Ecran.TxtIntCpte.Text)
            Cliquer(Ecran.TlbCompte, "Supprimer un compte")
            Assert.Equal({"B bis"}, Colonne("SELECT Intitule_Compte FROM Compte"))

            Cliquer(Ecran.TlbCompte, "Créer un nouveau compte")
            Taper(Ecran.TxtNumCpte, "C1")
            Taper(Ecran.TxtIntCpte, "C")
            Cliquer(Ecran.TlbCompte, "Sauver les modifications")
            ' Same day, same opening balance as A: C still gets its own "solde" row.
            Assert.Equal(3, Reponses.Messages.Count)
            ' The filter uses the label C, which is also the value stored in Numero_Compte, and
            ' finds the third answer, 250.
            Assert.Equal(250.0, CDbl(Lire("SELECT Montant_Ope FROM Operation WHERE Numero_Compte = 'C'").Rows(0)(0)))
        End Using
        Cliquer(Ecran.TlbCompte, "Quitter")

        ' Second visit: the first account is shown, and it is the one removed.
        Dim Retour As New FrmCompte
        Retour.Show()
        Assert.Equal("B bis", Retour.TxtIntCpte.Text)
        Cliquer(Retour.TlbCompte, "Supprimer un compte")
        Assert.Equal({"C"}, Colonne("SELECT Intitule_Compte FROM Compte"))
    End Sub

    <Fact>
    Public Sub ErreursDeBaseSignaleesSansArreterLeProgramme()
        ' The two OK answers close the two expected error messages, and the test carries on after
        ' each one.
        Using Reponses As New Dialogues("OK", "OK")
            ' Nothing to delete on an empty screen.
            Dim Types As New FrmOpe
            Types.Show()
            ' With no record shown, the delete is expected to report the SupprimeTypeOpe error
            ' instead of throwing.
            Cliquer(Types.TlbOpe, "Supprimer")
            ' A database that can no longer be opened.
            Dim Ecran As New FrmSolde
            Ecran.Show()
            ' Chaine is pointed at a file inside a directory that does not exist, and this is done
            ' only after FrmSolde has loaded, so the failure comes from the balance calculation
            ' and not from opening the screen.
            Chaine = IO.Path.Combine(Chaine & ".absent", "Comptes.mdb")
            Cliquer(Ecran.TlbSolde, "Calculer le solde")
            Assert.Equal({"Erreur dans la fonction SupprimeTypeOpe, il se peut que votre base ne soit plus à jour", "Erreur dans la fonction Solde"}, Reponses.Messages)
        End Using
    End Sub
End Class
