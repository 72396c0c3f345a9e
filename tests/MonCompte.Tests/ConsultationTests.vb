''' <summary>
''' Browsing and editing operations (FrmLecture), the statement (FrmReleve), the balance (FrmSolde)
''' and the transfer (FrmTransfert), as their toolbars call MdlFonction.
''' </summary>
Public Class ConsultationTests
    Inherits SurBaseNeuve

    ''' <summary>
    ''' SurBaseNeuve's constructor runs first and gives an empty database, so every test here starts
    ''' with only these two accounts. The screens pick accounts by title ("A", "B"), not by number.
    ''' </summary>
    Public Sub New()
        Compte("001", "A")
        Compte("002", "B")
    End Sub

    ''' <summary>
    ''' Gives Nothing once the row is gone, so the tests can check a deletion with Assert.Null
    ''' instead of catching an index error.
    ''' </summary>
    Private Function Montant(ByVal Numero As String) As Object
        Dim Lignes As DataTable = Lire("SELECT Montant_Ope FROM Operation WHERE Numero_Ope = ?", Numero)
        Return If(Lignes.Rows.Count = 0, Nothing, Lignes.Rows(0)(0))
    End Function

    <Fact>
    Public Sub OperationsDuCompteParcouruesModifieesSupprimees()
        ' The rows are inserted out of date order, and one belongs to account B. The assertion
        ' below expects only A's rows, sorted by date: Un (1 Jan), Deux (2 Feb), Trois (3 Mar).
        Ope("3", "Trois", "A", #3/5/2026#, -30)
        Ope("1", "Un", "A", #1/5/2026#, -10)
        Ope("2", "Deux", "A", #2/5/2026#, 20)
        Ope("9", "Autre", "B", #1/10/2026#, 99)
        Dim Ecran As New FrmLecture
        Ecran.Show()
        Ecran.CboCompte.Text = "A"
        Assert.Equal({"Un", "Deux", "Trois"}, DtsOperation.Tables("Operation").Rows.Cast(Of DataRow).Select(Function(r) CStr(r("Intitule_Ope"))))
        Assert.Equal("Un", Ecran.TxtOpe.Text)
        ' -10 is shown with two decimals and selects the debit option; Deux's +20 later selects
        ' credit.
        Assert.Equal(FormatNumber(-10, 2), Ecran.TxtMontant.Text)
        Assert.True(Ecran.RdbDebit.Checked)
        ' Precedent from the first row wraps to the last (Trois). Two Suivant clicks then go
        ' Trois, Un, Deux.
        Cliquer(Ecran.TlbLecture, "Precedent")
        Assert.Equal("Trois", Ecran.TxtOpe.Text)
        Cliquer(Ecran.TlbLecture, "Suivant")
        Cliquer(Ecran.TlbLecture, "Suivant")
        Assert.Equal("Deux", Ecran.TxtOpe.Text)
        Assert.True(Ecran.RdbCredit.Checked)

        ' Taper raises the key events after setting the text, so the screen notices the change
        ' before Sauver writes 25. The Suivant/Precedent round trip checks that the saved value is
        ' the one read back.
        Taper(Ecran.TxtMontant, FormatNumber(25, 2))
        Cliquer(Ecran.TlbLecture, "Sauver")
        Assert.Equal(25.0, CDbl(Lire("SELECT Montant_Ope FROM Operation WHERE Intitule_Ope = 'Deux'").Rows(0)(0)))
        Cliquer(Ecran.TlbLecture, "Suivant")
        Cliquer(Ecran.TlbLecture, "Precedent")
        Assert.Equal("Deux", Ecran.TxtOpe.Text)
        Assert.Equal(FormatNumber(25, 2), Ecran.TxtMontant.Text)

        Cliquer(Ecran.TlbLecture, "Precedent")
        Assert.Equal("Trois", Ecran.TxtOpe.Text)
        ' The first Supprimer is answered No and the row stays; the second is answered Yes and
        ' deletes it. After Trois, the last row, goes, the screen shows Un again, and account B is
        ' untouched.
        Using Reponses As New Dialogues("No", "Yes")
            Cliquer(Ecran.TlbLecture, "Supprimer")
            Assert.NotNull(Montant("3"))
            Cliquer(Ecran.TlbLecture, "Supprimer")
            Assert.Null(Montant("3"))
            Assert.Equal(2, Reponses.Messages.Count)
        End Using
        Assert.Equal("Un", Ecran.TxtOpe.Text)
        Assert.Equal(99.0, CDbl(Montant("9")))
    End Sub

    Private Function Releve() As FrmReleve
        ' For the statement from 1 to 31 March: the opening balance is 1000 - 50 = 950. Dedans,
        ' Encore and Fin fall inside the period, so the closing balance is 950 + 100 - 30 - 5 =
        ' 1015. Apres (2 April) is left out.
        Ope("s", "solde", "A", #1/1/2026#, 1000)
        Ope("1", "Avant", "A", #2/20/2026#, -50)
        Ope("2", "Dedans", "A", #3/5/2026#, 100)
        Ope("3", "Encore", "A", #3/20/2026#, -30)
        Ope("4", "Fin", "A", #3/31/2026#, -5)
        Ope("5", "Apres", "A", #4/2/2026#, -7)
        Dim Ecran As New FrmReleve
        Ecran.Show()
        Ecran.DtpDebRel.Value = #3/1/2026#
        Ecran.DtpFinRel.Value = #3/31/2026#
        Ecran.CboCpteReleve.Text = "A"
        Cliquer(Ecran.TlbReleve, "Rechercher les elements")
        Return Ecran
    End Function

    Private Function Lignes(ByVal Ecran As FrmReleve) As String()
        ' Each row is rendered as its first column and its second subitem, the amount text.
        Return Ecran.LstReleve.Items.Cast(Of ListViewItem).Select(Function(l) l.Text & " " & l.SubItems(1).Text).ToArray
    End Function

    <Fact>
    Public Sub ReleveAvecSoldesPuisArchivage()
        Dim Ecran As FrmReleve = Releve()
        Assert.Equal("Solde du compte A = " & FormatNumber(950, 2) & " au 01/03/2026", Ecran.LblSoldeDeb.Text)
        Assert.Equal({"Dedans " & FormatNumber(100, 2), "Encore " & FormatNumber(-30, 2), "Fin " & FormatNumber(-5, 2)}, Lignes(Ecran))
        Dim Fin As String = "Solde du compte A = " & FormatNumber(1015, 2) & " au 31/03/2026"
        Assert.Equal(Fin, Ecran.LblSoldeFin.Text)

        ' Archiving Dedans and Encore folds them into the solde row: 1000 + 100 - 30 = 1070. Both
        ' rows are deleted, and the closing balance stays 1015.
        Ecran.LstReleve.Items(0).Checked = True
        Ecran.LstReleve.Items(1).Checked = True
        Cliquer(Ecran.TlbReleve, "Archiver")
        Assert.Equal(1070.0, CDbl(Montant("s")))
        Assert.Null(Montant("2"))
        Assert.Null(Montant("3"))
        Assert.Equal({"Fin " & FormatNumber(-5, 2)}, Lignes(Ecran))
        Assert.Equal(Fin, Ecran.LblSoldeFin.Text)

        ' Without its "solde" row, the account gets one dated at the start of the statement.
        Ecrire("DELETE FROM Operation WHERE Numero_Ope = 's'")
        ' Only Fin is left in the list. A Dialogues with no answers still records any box that
        ' opens, so Assert.Empty proves none did.
        Ecran.LstReleve.Items(0).Checked = True
        Using Reponses As New Dialogues()
            Cliquer(Ecran.TlbReleve, "Archiver")
            Assert.Empty(Reponses.Messages)
        End Using
        Dim Solde As DataRow = Lire("SELECT Montant_Ope, Date_Ope FROM Operation WHERE Intitule_Ope = 'solde'").Rows(0)
        ' The new solde row takes Fin's -5. The closing balance becomes -50 (20 Feb) + -5 = -55.
        Assert.Equal({-5.0, #3/1/2026#}, {CDbl(Solde(0)), CDate(Solde(1))})
        Assert.Equal("Solde du compte A = " & FormatNumber(-55, 2) & " au 31/03/2026", Ecran.LblSoldeFin.Text)
    End Sub

    <Fact>
    Public Sub ReleveRefuseUneFinAvantLeDebut()
        Dim Ecran As FrmReleve = Releve()
        ' The end date (1 Feb) is before the start (1 Mar). The search is refused and the three
        ' earlier rows stay listed.
        Ecran.DtpFinRel.Value = #2/1/2026#
        Using Reponses As New Dialogues("OK")
            Cliquer(Ecran.TlbReleve, "Rechercher les elements")
            Assert.Equal({"Vous ne pouvez editer un relevé avec une date de fin inferieure à la date de début"}, Reponses.Messages)
        End Using
        Assert.Equal(3, Ecran.LstReleve.Items.Count)
    End Sub

    <Fact>
    Public Sub SoldeALaDateCompteLesOperationsJusquaElle()
        ' An operation dated on the chosen day counts: 500 - 100 = 400. The March row and account
        ' B are left out.
        Ope("s", "solde", "A", #1/1/2026#, 500)
        Ope("1", "Courses", "A", #2/1/2026#, -100)
        Ope("2", "Plus tard", "A", #3/1/2026#, 40)
        Ope("9", "Autre", "B", #1/10/2026#, 99)
        Dim Ecran As New FrmSolde
        Ecran.Show()
        Ecran.CboCompte.Text = "A"
        Ecran.DtpReleve.Value = #2/1/2026#
        Cliquer(Ecran.TlbSolde, "Calculer le solde")
        Assert.Equal("Solde du compte A = " & FormatNumber(400, 2), Ecran.Lblsolde.Text)
    End Sub

    <Fact>
    Public Sub TransfertSimulePuisEnregistre()
        Ope("s", "solde", "A", #1/1/2026#, 500)
        Dim Ecran As New FrmTransfert
        Ecran.Show()
        Ecran.CboEmetteur.Text = "A"
        Using Reponses As New Dialogues("OK")
            ' Choosing the sender as receiver opens a message box, which the timer answers with
            ' OK.
            Ecran.CboRecepteur.Text = "A"
            Assert.Equal({"Vous devez choisir des comptes differents pour effectuer des transferts"}, Reponses.Messages)
        End Using
        Ecran.CboRecepteur.Text = "B"
        Assert.True(Ecran.TxtMontant.Visible)
        Ecran.TxtMontant.Text = "120"
        Ecran.DtpOpe.Value = #2/1/2026#
        ' Simuler only shows 500 - 120 = 380 and 0 + 120 = 120; no row is written.
        Cliquer(Ecran.TlbTransfert, "Simuler")
        Assert.Equal("Solde du compte A = " & FormatNumber(380, 2) & " au 01/02/2026", Ecran.LblSoldeEmet.Text)
        Assert.Equal("Solde du compte B = " & FormatNumber(120, 2) & " au 01/02/2026", Ecran.LblSoldeRec.Text)
        Assert.Equal(1, Lire("SELECT * FROM Operation").Rows.Count)

        ' Transferer writes two Virement rows. ORDER BY Montant_Ope puts the -120 debit first.
        Cliquer(Ecran.TlbTransfert, "Transferer")
        Dim Virements As DataTable = Lire("SELECT Intitule_Ope, Numero_Compte, Montant_Ope FROM Operation WHERE Nom_Type_Ope = 'Virement' ORDER BY Montant_Ope")
        Assert.Equal({"Transfert vers B", "A", "-120"}, {Virements.Rows(0)(0), Virements.Rows(0)(1), CStr(Virements.Rows(0)(2))})
        Assert.Equal({"Transfert de A", "B", "120"}, {Virements.Rows(1)(0), Virements.Rows(1)(1), CStr(Virements.Rows(1)(2))})
        Assert.False(Ecran.TxtMontant.Visible)
    End Sub
End Class
