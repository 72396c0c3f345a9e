''' <summary>Entering operations (Form1, FrmNbFois), as the toolbar calls Ajout.</summary>
Public Class SaisieTests
    Inherits SurBaseNeuve

    ''' <summary>
    ''' xUnit creates a new instance of the class for each test, so every test gets its own Form1.
    ''' </summary>
    Private ReadOnly Ecran As New Form1

    Public Sub New()
        ' Account 001/A and type Cheque are inserted before Show, so they already exist when the
        ' form loads.
        Compte("001", "A")
        Ecrire("INSERT INTO Type_Operation VALUES (1, 'Cheque')")
        Ecran.Show()
    End Sub

    Private Sub Remplir(ByVal Intitule As String, ByVal Montant As String, ByVal Jour As Date)
        ' Selecting A by its text must fill TxtNumCpte with 001, so a broken account lookup fails
        ' here, before any save.
        Ecran.CboCompte.Text = "A"
        Assert.Equal("001", Ecran.TxtNumCpte.Text)
        Ecran.TxtNomOpe.Text = Intitule
        Ecran.TxtMtantOpe.Text = Montant
        Ecran.CboMode.Text = "Cheque"
        Ecran.DtpDate.Value = Jour
    End Sub

    Private Function Operations() As DataTable
        ' Sorting by date keeps the row order in step with the entry dates used in the assertions.
        Return Lire("SELECT * FROM Operation ORDER BY Date_Ope")
    End Function

    <Fact>
    Public Sub DebitPuisCreditEnregistresLunApresLautre()
        Using Reponses As New Dialogues()
            ' The amount uses a comma as the decimal separator; because the operation is a debit,
            ' 45,50 is expected to be stored as -45.5.
            Remplir("Loyer", "45,50", #3/10/2026#)
            Cliquer(Ecran.TlbAjouter, "Sauver une operation")
            ' A successful save is expected to clear the account combo.
            Assert.Equal("", Ecran.CboCompte.Text)
            Remplir("Salaire", "1200", #3/28/2026#)
            Ecran.RdbCredit.Checked = True
            Cliquer(Ecran.TlbAjouter, "Sauver une operation")
            Assert.Empty(Reponses.Messages)
        End Using
        Dim Lignes As DataTable = Operations()
        Assert.Equal(2, Lignes.Rows.Count)
        Dim Loyer As DataRow = Lignes.Rows(0)
        Assert.Equal({"Loyer", "A", "Cheque"}, {Loyer("Intitule_Ope"), Loyer("Numero_Compte"), Loyer("Nom_Type_Ope")})
        Assert.Equal(-45.5, CDbl(Loyer("Montant_Ope")))
        Assert.Equal(#3/10/2026#, CDate(Loyer("Date_Ope")))
        ' The key: second, minute and hour, the label's first two letters, the date text, the amount.
        Assert.Matches("^\d{3,6}Lo10/03/2026-45,5$", CStr(Loyer("Numero_Ope")))
        Assert.Equal(1200.0, CDbl(Lignes.Rows(1)("Montant_Ope")))
    End Sub

    <Fact>
    Public Sub OperationRecurrenteRepeteeChaqueMois()
        Remplir("Epargne", "100", #1/15/2026#)
        Ecran.RdbCredit.Checked = True
        ' With ChkRecu checked, the save opens FrmNbFois; the queued answer 3 is expected to give
        ' three monthly rows on the 15th, and the box is unchecked afterwards.
        Ecran.ChkRecu.Checked = True
        Using Reponses As New Dialogues("3")
            Cliquer(Ecran.TlbAjouter, "Sauver une operation")
            Assert.Equal({"FrmNbFois"}, Reponses.Messages)
        End Using
        Dim Lignes As DataTable = Operations()
        Assert.Equal({#1/15/2026#, #2/15/2026#, #3/15/2026#}, Lignes.Rows.Cast(Of DataRow).Select(Function(r) CDate(r("Date_Ope"))))
        Assert.All(Lignes.Rows.Cast(Of DataRow), Sub(r) Assert.Equal(100.0, CDbl(r("Montant_Ope"))))
        Assert.False(Ecran.ChkRecu.Checked)
    End Sub

    <Fact>
    Public Sub MontantVideRefuseEffacementEtSaisieDirecteRefusee()
        Remplir("Vide", "", #3/10/2026#)
        Using Reponses As New Dialogues("OK", "OK")
            ' An empty amount is expected to report the Ajout error and write no row.
            Cliquer(Ecran.TlbAjouter, "Sauver une operation")
            Cliquer(Ecran.TlbAjouter, "Effacer une operation")
            Assert.Equal({"", "", ""}, {Ecran.TxtNomOpe.Text, Ecran.TxtNumCpte.Text, Ecran.CboMode.Text})
            Remplir("Vide", "", #3/10/2026#)
            ' OnKeyUp is protected, so it is called by reflection to act as a key typed into the
            ' account combo; the form is expected to reject it with a message and leave the combo
            ' empty.
            GetType(Control).GetMethod("OnKeyUp", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Ecran.CboCompte, {New KeyEventArgs(Keys.B)})
            Assert.Equal({"Erreur fonction Ajout, il se peut que votre base ne soit plus à jour", "La saisie directe est interdite dans ce controle"}, Reponses.Messages)
        End Using
        Assert.Equal(0, Operations().Rows.Count)
        Assert.Equal("", Ecran.CboCompte.Text)
    End Sub
End Class
