Imports System.Data.OleDb
Imports Microsoft.Win32

Module MdlFonction

    '*************************************************************************************************
    '************************VARIABLES GENERALES******************************************************
    '************************************************************************************************
    Public Structure Detr
        ''' <summary>
        ''' When True, ModifieCompte, ModifieTypeOpe or ModifieOpe deletes the row at the current
        ''' index before adding the form's values as a new row, so an edit is stored as a delete
        ''' plus an insert; the flag goes back to False after a save that reaches the end of the
        ''' Try.
        ''' </summary>
        Dim Modif As Boolean
        ''' <summary>
        ''' When True, the form's values are added as a new row and nothing is deleted; for
        ''' accounts, ModifieCompte then calls InitialiseCpte to ask for an opening balance. With
        ''' neither flag set, the Modifie routines return before opening the database.
        ''' </summary>
        Dim Creat As Boolean
    End Structure
    ''' <summary>
    ''' Flags for the account form, read and reset only by ModifieCompte.
    ''' </summary>
    Public DetrompeCpte As Detr
    ''' <summary>
    ''' Flags for the operation-type form; ModifieTypeOpe and also ModifieOpe read and reset this
    ''' same pair.
    ''' </summary>
    Public DetrompeTypeOpe As Detr
    ''' <summary>
    ''' NumEnrgCompte, NumTypeOpe and NumModifOpe are row indexes into the cached DtsCompte,
    ''' DtsTypeOpe and Operation tables. The value -1 marks an empty table, and the navigation
    ''' routines hand a negative index back unchanged.
    ''' </summary>
    Public NumEnrgCompte, NumTypeCpte, NumTypeOpe, NumModifOpe, NombreFois As Integer
    ''' <summary>
    ''' One connection is shared by every routine here. Each routine sets its ConnectionString,
    ''' opens it and closes it again, so two routines must not use it at the same time. BasePda
    ''' disposes it before the file is copied.
    ''' </summary>
    Public Connection As New OleDbConnection
    ''' <summary>
    ''' Full path of the database in the program's folder; it is the data source of every connection
    ''' string and the source file that BasePda copies.
    ''' </summary>
    Public Chaine As String = Application.StartupPath & "\Comptes.mdb"
    Public Sauv As Boolean = False
    ''' <summary>
    ''' Cache for the account form, filled by ConnectCompte and kept between calls so that Suivante,
    ''' Precedente, ModifieCompte and SupprimeCompte all work on the same rows and indexes.
    ''' </summary>
    Public DtsCompte As New DataSet
    ''' <summary>
    ''' Scratch DataSet shared by most routines. Fill appends to a table of the same name, so most
    ''' routines clear it when they are done. ConnectOpe, ModifieOpe and SupprimeOpe leave its
    ''' Operation rows loaded for OpeSuivante and OpePrecedente.
    ''' </summary>
    Public DtsOperation As New DataSet
    ''' <summary>
    ''' Cache for the operation-type form, filled by ConnectTypeOpe and kept for navigation, editing
    ''' and deletion.
    ''' </summary>
    Public DtsTypeOpe As New DataSet
    ''' <summary>
    ''' Compared with the registry value in Bloque and with the four typed parts in Enregistre,
    ''' which also writes it to the registry.
    ''' </summary>
    Public Const Enregistrement As Long = 1612281229076399


    Private Declare Function DEVICETODESKTOP Lib "C:\Program Files\Microsoft ActiveSync\adofiltr.dll" (ByVal DesktopLocation As String, ByVal TableList As String, ByVal Sync As Boolean, ByVal Overwrite As Short, ByVal DeviceLocation As String) As Integer


    ''' <summary>
    ''' Entry point in adofiltr.dll at a fixed ActiveSync install path. BasePda calls it with the
    ''' desktop .mdb path, an empty table list, Sync False, Overwrite -1 and the device file path.
    ''' The DLL is bound at the first call, so a missing file raises inside BasePda's Try.
    ''' </summary>
    Private Declare Function DESKTOPTODEVICE Lib "C:\Program Files\Microsoft ActiveSync\adofiltr.dll" (ByVal DesktopLocation As String, ByVal TableList As String, ByVal Sync As Boolean, ByVal Overwrite As Short, ByVal DeviceLocation As String) As Integer

    ''' <summary>
    ''' Replaces the device copy of the database. The shared connection is disposed first so the
    ''' .mdb is not held open during the copy. The old Comptes.cdb is then deleted through RAPI, and
    ''' DESKTOPTODEVICE copies Chaine to the same device path. Call discards the DLL's return value,
    ''' and any exception only shows a message.
    ''' </summary>
    Public Sub BasePda()
        Dim PDA As New OpenNETCF.Desktop.Communication.RAPI
        Try
            Connection.Dispose()
            PDA.DeleteDeviceFile("\My Documents\Comptes.cdb")
            Call DESKTOPTODEVICE(Chaine, "", False, -1, "\My Documents\Comptes.cdb")
        Catch
            MsgBox("Erreur fonction BasePda")
        End Try
    End Sub
    ''' <summary>
    ''' Loads every account and puts its title (column 1, Intitule_Compte) into CboCompte; the other
    ''' overloads do the same for the lists of other forms. Operations store this title in their
    ''' Numero_Compte column, so the text picked from these lists is the account key used in later
    ''' queries.
    ''' </summary>
    Public Sub RecupComptes(ByVal Feuil As Form1)
        Dim Rqt As String
        Dim DtpComptes As OleDbDataAdapter
        Dim Compte As Integer
        Try
            Connection.ConnectionString = "provider=microsoft.jet.oledb.4.0;data source=" & Chaine & ";"
            Connection.Open()
            Rqt = "SELECT  Numero_Compte,Intitule_Compte FROM Compte"
            DtpComptes = New OleDbDataAdapter(Rqt, Connection)
            ' Fill adds rows to DtsOperation's Compte table. The Clear at the end empties that
            ' table again, so the next call does not list each account twice.
            DtpComptes.Fill(DtsOperation, "Compte")
            Feuil.CboCompte.Items.Clear()
            Compte = 0
            ' With no accounts the loop runs from 0 to -1, does nothing, and the list stays empty.
            For Compte = 0 To DtsOperation.Tables("Compte").Rows.Count - 1
                Feuil.CboCompte.Items.Add(DtsOperation.Tables("Compte").Rows(Compte).Item(1))

            Next
            Connection.Close()
            Connection.Dispose()
            DtpComptes.Dispose()
            DtsOperation.Clear()
            DtsOperation.Dispose()
        Catch
            MsgBox("Erreur fonction RecupComptes")
            Connection.Close()
            Connection.Dispose()
            ' DtpComptes is still Nothing when Open or the adapter's creation failed, hence the
            ' null-conditional Dispose; the same pattern recurs in every Catch below.
            DtpComptes?.Dispose()
            DtsOperation.Clear()
            DtsOperation.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Same load as the Form1 overload, but each title goes into both the sender and receiver lists
    ''' of the transfer form, and both lists are cleared first.
    ''' </summary>
    Public Sub RecupComptes(ByVal Feuil As FrmTransfert)
        Dim Rqt As String
        Dim DtpComptes As OleDbDataAdapter
        Dim Compte As Integer
        Try
            Connection.ConnectionString = "provider=microsoft.jet.oledb.4.0;data source=" & Chaine & ";"
            Connection.Open()
            Rqt = "SELECT  Numero_Compte,Intitule_Compte FROM Compte"
            DtpComptes = New OleDbDataAdapter(Rqt, Connection)
            DtpComptes.Fill(DtsOperation, "Compte")
            Feuil.CboEmetteur.Items.Clear()
            Feuil.CboRecepteur.Items.Clear()
            Compte = 0
            For Compte = 0 To DtsOperation.Tables("Compte").Rows.Count - 1
                Feuil.CboEmetteur.Items.Add(DtsOperation.Tables("Compte").Rows(Compte).Item(1))
                Feuil.CboRecepteur.Items.Add(DtsOperation.Tables("Compte").Rows(Compte).Item(1))
            Next
            Connection.Close()
            Connection.Dispose()
            DtpComptes.Dispose()
            DtsOperation.Clear()
            DtsOperation.Dispose()
        Catch
            MsgBox("Erreur fonction RecupComptes")
            Connection.Close()
            Connection.Dispose()
            DtpComptes?.Dispose()
            DtsOperation.Clear()
            DtsOperation.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Fills the statement form's account list, whose text AfficheReleve, both Solde overloads for
    ''' this form and Archivage use as the account key.
    ''' </summary>
    Public Sub RecupComptes(ByVal Feuil As FrmReleve)
        Dim Rqt As String
        Dim DtpComptes As OleDbDataAdapter
        Dim Compte As Integer
        Try
            Connection.ConnectionString = "provider=microsoft.jet.oledb.4.0;data source=" & Chaine & ";"
            Connection.Open()
            Rqt = "SELECT  Numero_Compte,Intitule_Compte FROM Compte"
            DtpComptes = New OleDbDataAdapter(Rqt, Connection)
            DtpComptes.Fill(DtsOperation, "Compte")
            Feuil.CboCpteReleve.Items.Clear()
            Compte = 0
            For Compte = 0 To DtsOperation.Tables("Compte").Rows.Count - 1
                Feuil.CboCpteReleve.Items.Add(DtsOperation.Tables("Compte").Rows(Compte).Item(1))
            Next
            Connection.Close()
            Connection.Dispose()
            DtpComptes.Dispose()
            DtsOperation.Clear()
            DtsOperation.Dispose()
        Catch
            MsgBox("Erreur fonction RecupComptes")
            Connection.Close()
            Connection.Dispose()
            DtpComptes?.Dispose()
            DtsOperation.Clear()
            DtsOperation.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Fills the balance form's account list, which Solde(FrmSolde) reads.
    ''' </summary>
    Public Sub RecupComptes(ByVal Feuil As FrmSolde)
        Dim Rqt As String
        Dim DtpComptes As OleDbDataAdapter
        Dim Compte As Integer
        Try
            Connection.ConnectionString = "provider=microsoft.jet.oledb.4.0;data source=" & Chaine & ";"
            Connection.Open()
            Rqt = "SELECT  Numero_Compte,Intitule_Compte FROM Compte"
            DtpComptes = New OleDbDataAdapter(Rqt, Connection)
            DtpComptes.Fill(DtsOperation, "Compte")
            Feuil.CboCompte.Items.Clear()
            Compte = 0
            For Compte = 0 To DtsOperation.Tables("Compte").Rows.Count - 1
                Feuil.CboCompte.Items.Add(DtsOperation.Tables("Compte").Rows(Compte).Item(1))
            Next
            Connection.Close()
            Connection.Dispose()
            DtpComptes.Dispose()
            DtsOperation.Clear()
            DtsOperation.Dispose()
        Catch
            MsgBox("Erreur fonction RecupComptes")
            Connection.Close()
            Connection.Dispose()
            DtpComptes?.Dispose()
            DtsOperation.Clear()
            DtsOperation.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Fills both lists of the reading form. CboCompte selects the account whose operations
    ''' ConnectOpe loads, and CboModeCpte supplies the account that ModifieOpe writes into an edited
    ''' operation.
    ''' </summary>
    Public Sub RecupComptes(ByVal Feuil As FrmLecture)
        Dim Rqt As String
        Dim DtpComptes As OleDbDataAdapter
        Dim Compte As Integer
        Try
            Connection.ConnectionString = "provider=microsoft.jet.oledb.4.0;data source=" & Chaine & ";"
            Connection.Open()
            Rqt = "SELECT  Numero_Compte,Intitule_Compte FROM Compte"
            DtpComptes = New OleDbDataAdapter(Rqt, Connection)
            DtpComptes.Fill(DtsOperation, "Compte")
            Feuil.CboCompte.Items.Clear()
            Compte = 0
            For Compte = 0 To DtsOperation.Tables("Compte").Rows.Count - 1
                Feuil.CboCompte.Items.Add(DtsOperation.Tables("Compte").Rows(Compte).Item(1))
                Feuil.CboModeCpte.Items.Add(DtsOperation.Tables("Compte").Rows(Compte).Item(1))

            Next
            Connection.Close()
            Connection.Dispose()
            DtpComptes.Dispose()
            ' This Clear also empties any Operation rows that ConnectOpe left for navigation, so
            ' ConnectOpe has to run after this routine for the reading form to browse operations.
            DtsOperation.Clear()
            DtsOperation.Dispose()
        Catch
            MsgBox("Erreur fonction RecupComptes")
            Connection.Close()
            Connection.Dispose()
            DtpComptes?.Dispose()
            DtsOperation.Clear()
            DtsOperation.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Fills the payment-type list with column 1 of every Type_Operation row, using the same fill,
    ''' copy and clear cycle as RecupComptes; the list is cleared before the fill.
    ''' </summary>
    Public Sub RecupTypeOpe(ByVal Feuil As Form1)
        Dim Rqt As String
        Dim DtpType As OleDbDataAdapter
        Dim Type As Integer
        Try
            Connection.ConnectionString = "provider=microsoft.jet.oledb.4.0;data source=" & Chaine & ";"
            Connection.Open()
            Rqt = "SELECT * FROM Type_Operation"
            Feuil.CboMode.Items.Clear()
            DtpType = New OleDbDataAdapter(Rqt, Connection)
            DtpType.Fill(DtsOperation, "Type_Operation")
            Type = 0
            For Type = 0 To DtsOperation.Tables("Type_Operation").Rows.Count - 1
                Feuil.CboMode.Items.Add(DtsOperation.Tables("Type_Operation").Rows(Type).Item(1))

            Next
            DtpType.Dispose()
            DtsOperation.Clear()
            DtsOperation.Dispose()
            Connection.Close()
            Connection.Dispose()
        Catch
            MsgBox("Erreur fonction RecuptypeOpe")
            DtpType?.Dispose()
            DtsOperation.Clear()
            DtsOperation.Dispose()
            Connection.Close()
            Connection.Dispose()
        End Try

    End Sub
    ''' <summary>
    ''' Same as the Form1 overload, for the reading form's CboReglement. Its final Clear likewise
    ''' empties the Operation rows cached by ConnectOpe.
    ''' </summary>
    Public Sub RecupTypeOpe(ByVal Feuil As FrmLecture)
        Dim Rqt As String
        Dim DtpType As OleDbDataAdapter
        Dim Type As Integer
        Try
            Connection.ConnectionString = "provider=microsoft.jet.oledb.4.0;data source=" & Chaine & ";"
            Connection.Open()
            Rqt = "SELECT * FROM Type_Operation"
            DtpType = New OleDbDataAdapter(Rqt, Connection)
            DtpType.Fill(DtsOperation, "Type_Operation")
            Type = 0
            Feuil.CboReglement.Items.Clear()
            For Type = 0 To DtsOperation.Tables("Type_Operation").Rows.Count - 1
                Feuil.CboReglement.Items.Add(DtsOperation.Tables("Type_Operation").Rows(Type).Item(1))

            Next
            DtpType.Dispose()
            DtsOperation.Clear()
            DtsOperation.Dispose()
            Connection.Close()
            Connection.Dispose()
        Catch
            MsgBox("Erreur fonction RecuptypeOpe")
            DtpType?.Dispose()
            DtsOperation.Clear()
            DtsOperation.Dispose()
            Connection.Close()
            Connection.Dispose()
        End Try

    End Sub


    ''' <summary>
    ''' Finds the account whose title matches CboCompte's text and writes its column 0
    ''' (Numero_Compte) into TxtNumCpte. The scan stops at the first equal title, so when two
    ''' accounts share a title the first row read wins. With no match, TxtNumCpte keeps its previous
    ''' text.
    ''' </summary>
    Public Sub RecupNumCpte(ByVal Feuil As Form1)
        Dim Rqt As String
        Dim DtpNumCpte As OleDbDataAdapter
        Dim Num As Integer

        Try
            Connection.ConnectionString = "provider=microsoft.jet.oledb.4.0;data source=" & Chaine & ";"
            Connection.Open()
            Rqt = "SELECT  Numero_Compte,Intitule_Compte FROM Compte"
            DtpNumCpte = New OleDbDataAdapter(Rqt, Connection)
            DtpNumCpte.Fill(DtsOperation, "Compte")
            For Num = 0 To DtsOperation.Tables("Compte").Rows.Count - 1
                If DtsOperation.Tables("Compte").Rows(Num).Item(1) = Feuil.CboCompte.Text Then
                    Feuil.TxtNumCpte.Text = DtsOperation.Tables("Compte").Rows(Num).Item(0)
                    Connection.Close()
                    Connection.Dispose()
                    DtpNumCpte.Dispose()
                    DtsOperation.Clear()
                    DtsOperation.Dispose()
                    ' The cleanup is repeated before this early return because the code after the
                    ' loop runs only when no title matched.
                    Return
                End If
            Next
            ' No title matches (the box was emptied): the connection and the table are released too.
            Connection.Close()
            DtsOperation.Clear()
        Catch
            MsgBox("Erreur fonction RecupNumCpte")
            Connection.Close()
            Connection.Dispose()
            DtpNumCpte?.Dispose()
            DtsOperation.Clear()
            DtsOperation.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Returns the first day of the current month as text in day/month/year order with a two-digit
    ''' month. In March it gives "01/03/" followed by the year, and in November "01/11/" followed by
    ''' the year. After the Catch's message the function returns Nothing.
    ''' </summary>
    Public Function PremJour() As String
        Dim Annee, Mois As Integer
        Try
            Mois = DatePart(DateInterval.Month, Now)
            Annee = DatePart(DateInterval.Year, Now)
            ' Months 1 to 9 need the leading zero added by hand; months 10 to 12 already have two
            ' digits.
            If Mois < 10 Then
                Return "01" & "/" & "0" & Mois & "/" & Annee
            Else
                Return "01" & "/" & Mois & "/" & Annee
            End If
        Catch
            MsgBox("Erreur fonction PremJour")


        End Try
    End Function

    ''' <summary>
    ''' Counts program starts in the current user's registry unless the registration value is found
    ''' there. The counting path returns the stored count plus one. Exit Function, Return False and
    ''' the Catch all leave the Integer result at 0.
    ''' </summary>
    Public Function Bloque(ByVal Feuil As FrmDebut) As Integer
        Dim clef As Microsoft.Win32.RegistryKey
        Dim Nb As Microsoft.Win32.RegistryKey
        Dim Valeur As Long
        Try
            clef = Registry.CurrentUser.OpenSubKey("FM\\Key")
            If Not clef Is Nothing Then

                ' GetValue gives the default 0 when the value is absent, and CLng turns the stored
                ' object into a Long for the comparison with Enregistrement.
                Valeur = CLng(clef.GetValue("Key", 0))
                ' Exit Function leaves the result at its default, 0, so no start is counted.
                If Valeur = Enregistrement Then Exit Function
                Dim NbUtilisations As Integer = 0
                If Not Nb Is Nothing Then
                    NbUtilisations = CInt(Nb.GetValue("Nb Fois", 0))
                    Feuil.LblNb.Text = "Il ne vous reste plus que " & 25 - NbUtilisations & " utilisations"
                    NbUtilisations += 1
                    Nb.SetValue("Nb Fois", NbUtilisations)
                    Nb.Close()
                    Return NbUtilisations
                Else
                    Feuil.LblNb.Text = "Version enregistrée"
                    ' Return False converts to the Integer 0.
                    Return False
                End If

            Else

                ' When FM\\Key is missing, the counter subkey is opened for writing, or created
                ' when it does not exist yet; on the first start no value is found and counting
                ' starts from 0.
                Nb = Registry.CurrentUser.OpenSubKey("FM\\Nb Fois", True)
                If Nb Is Nothing Then
                    Nb = Registry.CurrentUser.CreateSubKey("FM\\Nb Fois")
                End If
                Dim NbUtilisations As Integer = 0
                If Not Nb Is Nothing Then
                    NbUtilisations = CInt(Nb.GetValue("Nb Fois", 0))
                    ' The label uses the count from before this start: a stored 3 shows 22 uses
                    ' left, then 4 is written back and returned.
                    Feuil.LblNb.Text = "Il ne vous reste plus que " & 25 - NbUtilisations & " utilisations"
                    NbUtilisations += 1
                    Nb.SetValue("Nb Fois", NbUtilisations)
                    Nb.Close()
                    Return NbUtilisations
                Else
                    Exit Function
                End If
            End If

        Catch
            MsgBox("Erreur fonction bloque")

        End Try
    End Function
    ''' <summary>
    ''' Joins the four trimmed parts typed on the registration form into one number and compares it
    ''' with Enregistrement. On a match the value is written under FM\\Key, which is created if
    ''' missing, a thank-you message is shown and True is returned. A mismatch shows a message and
    ''' returns False. Text that CLng cannot convert to a Long throws, and the empty Catch returns
    ''' False without a message.
    ''' </summary>
    Public Function Enregistre(ByVal Feuil As FrmEnregistrement) As Boolean
        Dim cle As Microsoft.Win32.RegistryKey
        Dim Valeur As Long
        Try
            ' The parts are joined as text before conversion, so boxes holding "12" and "34" give
            ' 1234; how the digits are split between the four boxes does not change the number.
            Valeur = CLng(Trim(Feuil.Txt1.Text) & Trim(Feuil.Txt2.Text) & Trim(Feuil.Txt3.Text) & Trim(Feuil.Txt4.Text))
            If Valeur <> Enregistrement Then
                MsgBox("Votre numero d'enregistrement est erroné")
                Exit Function
            End If
            cle = Registry.CurrentUser.OpenSubKey("FM\\Key", True)
            If cle Is Nothing Then
                cle = Registry.CurrentUser.CreateSubKey("FM\\Key")
            End If
            cle.SetValue("Num", Enregistrement)
            cle.Close()
            MsgBox("Nous vous remercions d'avoir enregistré votre logiciel")
            Return True
        Catch
        End Try
    End Function

    ''' <summary>
    ''' Saves one operation from the entry form. Fill loads the Operation table so that the
    ''' DataTable exists with its columns before Rows.Add; one row is added, written by Update, and
    ''' the entry fields are cleared. Column positions are key, label, account title, date text,
    ''' signed amount and payment type.
    ''' </summary>
    Public Sub Ajout(ByVal Feuil As Form1)
        Dim DtpAjout As OleDbDataAdapter
        Dim Cons As OleDbCommandBuilder
        Dim Rqt, Indice As String
        ' Seven slots, 0 to 6; only 0 to 5 are set here, and slot 6 stays Nothing.
        Dim Enrgt(6) As Object
        Try
            Connection.ConnectionString = "provider=microsoft.jet.oledb.4.0;data source=" & Chaine & ";"
            Connection.Open()
            Rqt = "SELECT * FROM Operation"
            DtpAjout = New OleDbDataAdapter(Rqt, Connection)
            DtpAjout.Fill(DtsOperation, "Operation")
            Enrgt(1) = Feuil.TxtNomOpe.Text
            Enrgt(2) = Feuil.CboCompte.Text
            Enrgt(3) = Feuil.DtpDate.Text
            Enrgt(5) = Feuil.CboMode.Text

            ' The amount is stored with a sign: a credit keeps the typed value and a debit stores
            ' its negation, so 45 entered as a debit becomes -45. Text that CType cannot read as a
            ' Double throws into the Catch before anything is written.
            If Feuil.RdbCredit.Checked = True Then
                Enrgt(4) = CType(Feuil.TxtMtantOpe.Text, Double)
            Else
                Enrgt(4) = -CType(Feuil.TxtMtantOpe.Text, Double)
            End If
            ' The key starts with the current second, minute and hour joined without padding, so
            ' at 14:05:09 Indice is "9" & "5" & "14" = "9514". Then come the first two letters of
            ' the label, the date text and the amount. The label "Loyer" with an amount of -450
            ' gives "9514Lo", then the date text, then "-450".
            Indice = DatePart(DateInterval.Second, Now) & DatePart(DateInterval.Minute, Now) & DatePart(DateInterval.Hour, Now)
            Enrgt(0) = Indice & Trim(Left(Enrgt(1), 2)) & Trim(Enrgt(3)) & Trim(Enrgt(4))


            ' Rows.Add takes the array's values in column order.
            DtsOperation.Tables("Operation").Rows.Add(Enrgt)
            ' The builder must exist before Update so that the adapter gets an INSERT command
            ' generated from its SELECT.
            Cons = New OleDbCommandBuilder(DtpAjout)
            DtpAjout.Update(DtsOperation, "Operation")
            Feuil.TxtNomOpe.Clear()
            Feuil.TxtNumCpte.Clear()
            Feuil.CboCompte.Text = ""
            Feuil.CboMode.Text = ""
            Feuil.TxtMtantOpe.Clear()
            DtpAjout.Dispose()
            DtsOperation.Clear()
            DtsOperation.Dispose()
            Connection.Close()
            Connection.Dispose()
            ' The lists lose their selection too, so that choosing the same account or type again
            ' fills the form; RecupNumCpte then runs on the closed connection.
            Feuil.CboCompte.SelectedIndex = -1
            Feuil.CboMode.SelectedIndex = -1
        Catch
            MsgBox("Erreur fonction Ajout, il se peut que votre base ne soit plus à jour")
            DtpAjout?.Dispose()
            DtsOperation.Clear()
            DtsOperation.Dispose()
            Connection.Close()
            Connection.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Recurring version of the single-operation save: it writes NbFois copies of the operation in
    ''' a single Update, one per month starting from the picked date. With NbFois at 0 or less the
    ''' loop adds nothing and no row is written, but the form is still cleared.
    ''' </summary>
    Public Sub Ajout(ByVal Feuil As Form1, ByVal NbFois As Integer)
        Dim DtpAjout As OleDbDataAdapter
        Dim Cons As OleDbCommandBuilder
        Dim Rqt, Indice As String
        Dim Enrgt(6) As Object
        Dim Index As Integer
        Dim DatCondit As Date
        Try
            Connection.ConnectionString = "provider=microsoft.jet.oledb.4.0;data source=" & Chaine & ";"
            Connection.Open()
            Rqt = "SELECT * FROM Operation"
            DtpAjout = New OleDbDataAdapter(Rqt, Connection)
            DtpAjout.Fill(DtsOperation, "Operation")
            For Index = 0 To NbFois - 1
                Enrgt(1) = Feuil.TxtNomOpe.Text
                Enrgt(2) = Feuil.CboCompte.Text
                ' Each copy is dated Index months after the picked date, so NbFois 3 gives the
                ' picked day and the same day one and two months later. DateAdd moves a day that
                ' the target month lacks to its last day, so the 31st becomes the 30th in a 30-day
                ' month.
                DatCondit = DateAdd(DateInterval.Month, Index, Feuil.DtpDate.Value)
                ' Stored as short-date text, whereas the single-operation overload stores the
                ' picker's Text.
                Enrgt(3) = DatCondit.ToShortDateString
                Enrgt(5) = Feuil.CboMode.Text

                If Feuil.RdbCredit.Checked = True Then
                    Enrgt(4) = CType(Feuil.TxtMtantOpe.Text, Double)
                Else
                    Enrgt(4) = -CType(Feuil.TxtMtantOpe.Text, Double)
                End If
                Indice = DatePart(DateInterval.Second, Now) & DatePart(DateInterval.Minute, Now) & DatePart(DateInterval.Hour, Now)
                ' The rows of one call usually share Indice, since the loop runs within the same
                ' second; their keys still differ because the date text changes from month to
                ' month.
                Enrgt(0) = Indice & Trim(Left(Enrgt(1), 2)) & Trim(Enrgt(3)) & Trim(Enrgt(4))


                ' Enrgt can be refilled on the next pass because Rows.Add copies its values into a
                ' new row.
                DtsOperation.Tables("Operation").Rows.Add(Enrgt)
            Next
            Cons = New OleDbCommandBuilder(DtpAjout)
            DtpAjout.Update(DtsOperation, "Operation")
            Feuil.TxtNomOpe.Clear()
            Feuil.TxtNumCpte.Clear()
            Feuil.CboCompte.Text = ""
            Feuil.CboMode.Text = ""
            ' The recurring check box is reset here; the single-operation overload does not touch
            ' it.
            Feuil.ChkRecu.Checked = False
            Feuil.TxtMtantOpe.Clear()
            DtpAjout.Dispose()
            DtsOperation.Clear()
            DtsOperation.Dispose()
            Connection.Close()
            Connection.Dispose()
            ' The lists lose their selection too, so that choosing the same account or type again
            ' fills the form; RecupNumCpte then runs on the closed connection.
            Feuil.CboCompte.SelectedIndex = -1
            Feuil.CboMode.SelectedIndex = -1
        Catch
            MsgBox("Erreur fonction Ajout, il se peut que votre base ne soit plus à jour")
            DtpAjout?.Dispose()
            DtsOperation.Clear()
            DtsOperation.Dispose()
            Connection.Close()
            Connection.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Records a transfer as two operations written by one Update. The sender gets a debit of the
    ''' amount, labelled "Transfert vers" plus the receiver. The receiver gets a credit of the same
    ''' amount, labelled "Transfert de" plus the sender. Both rows are typed "Virement" and dated
    ''' from DtpOpe. A transfer of 100 from A to B stores -100 for A and 100 for B, so the total
    ''' over both accounts does not change.
    ''' </summary>
    Public Sub Ajout(ByVal Feuil As FrmTransfert)
        Dim DtpAjout As OleDbDataAdapter
        Dim Cons As OleDbCommandBuilder
        Dim Rqt, Indice As String
        Dim Enrgt(6) As Object
        Try
            Connection.ConnectionString = "provider=microsoft.jet.oledb.4.0;data source=" & Chaine & ";"
            Connection.Open()
            Rqt = "SELECT * FROM Operation"
            DtpAjout = New OleDbDataAdapter(Rqt, Connection)
            DtpAjout.Fill(DtsOperation, "Operation")
            Enrgt(1) = "Transfert vers " & Feuil.CboRecepteur.Text
            Enrgt(2) = Feuil.CboEmetteur.Text
            Enrgt(3) = Feuil.DtpOpe.Text
            Enrgt(5) = "Virement"
            Enrgt(4) = -CType(Feuil.TxtMontant.Text, Double)
            Indice = DatePart(DateInterval.Second, Now) & DatePart(DateInterval.Minute, Now) & DatePart(DateInterval.Hour, Now)
            ' Both labels begin with "Tr" and the rows share the date text, so for a nonzero
            ' amount their keys differ by the amount's sign, "...-100" against "...100", and by
            ' Indice if the clock has moved on.
            Enrgt(0) = Indice & Trim(Left(Enrgt(1), 2)) & Trim(Enrgt(3)) & Trim(Enrgt(4))
            ' The first row must be added before Enrgt is refilled, because the second row reuses
            ' the same array.
            DtsOperation.Tables("Operation").Rows.Add(Enrgt)
            Enrgt(1) = "Transfert de " & Feuil.CboEmetteur.Text
            Enrgt(2) = Feuil.CboRecepteur.Text
            Enrgt(3) = Feuil.DtpOpe.Text
            Enrgt(5) = "Virement"
            Enrgt(4) = CType(Feuil.TxtMontant.Text, Double)
            Indice = DatePart(DateInterval.Second, Now) & DatePart(DateInterval.Minute, Now) & DatePart(DateInterval.Hour, Now)
            Enrgt(0) = Indice & Trim(Left(Enrgt(1), 2)) & Trim(Enrgt(3)) & Trim(Enrgt(4))
            DtsOperation.Tables("Operation").Rows.Add(Enrgt)
            Cons = New OleDbCommandBuilder(DtpAjout)
            DtpAjout.Update(DtsOperation, "Operation")
            ' Clears the simulation labels written by Solde(FrmTransfert) and hides the amount
            ' entry again, reset to 0.
            Feuil.LblTitre.Text = ""
            Feuil.LblCompteRecev.Text = ""
            Feuil.LblCpteTransfert.Text = ""
            Feuil.LblSoldeEmet.Text = ""
            Feuil.LblSoldeRec.Text = ""
            Feuil.LblSomme.Visible = False
            Feuil.TxtMontant.Visible = False
            Feuil.TxtMontant.Text = "0"

            DtpAjout.Dispose()
            DtsOperation.Clear()
            DtsOperation.Dispose()
            Connection.Close()
            Connection.Dispose()
        Catch
            MsgBox("Erreur fonction Ajout, il se peut que votre base ne soit plus à jour")
            DtpAjout?.Dispose()
            DtsOperation.Clear()
            DtsOperation.Dispose()
            Connection.Close()
            Connection.Dispose()
        End Try
    End Sub


    '*******************************************************************************************************
    '****************************************MON COMPTE*****************************************************
    '********************************************************************************************************
    Public Sub ConnectCompte(ByVal Feuil As FrmCompte)
        ' Loads all accounts into DtsCompte and shows the first one, or empties and disables both
        ' boxes when there are none. NumEnrgCompte becomes 0 or -1, the index that the navigation,
        ' edit and delete routines then use.
        Dim Rqt As String
        Dim DtpComptes As OleDbDataAdapter
        Try
            Connection.ConnectionString = "provider=microsoft.jet.oledb.4.0;data source=" & Chaine & ";"
            Connection.Open()
            Rqt = "SELECT  Numero_Compte,Intitule_Compte FROM Compte"
            DtpComptes = New OleDbDataAdapter(Rqt, Connection)
            DtpComptes.Fill(DtsCompte, "Compte")
            ' Rows.Count - 1 < 0 is the empty-table test, and -1 is then stored as the marker for
            ' no row.
            If (DtsCompte.Tables("Compte").Rows.Count) - 1 < 0 Then
                Feuil.TxtIntCpte.Text = ""
                Feuil.TxtNumCpte.Text = ""
                Feuil.TxtIntCpte.Enabled = False
                Feuil.TxtNumCpte.Enabled = False
                NumEnrgCompte = -1
            Else
                Feuil.TxtIntCpte.Text = DtsCompte.Tables("Compte").Rows(0).Item(1)
                Feuil.TxtNumCpte.Text = DtsCompte.Tables("Compte").Rows(0).Item(0)
                NumEnrgCompte = 0
            End If
            Connection.Close()
            Connection.Dispose()
            DtpComptes.Dispose()
        Catch
            MsgBox("Erreur sur la fonction ConnectCompte")
            Connection.Close()
            Connection.Dispose()
            DtpComptes?.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Moves to the next account with wrap-around and shows it, so with 3 rows index 2 goes back to
    ''' 0. A negative index, the empty marker, comes back unchanged and the form is not touched.
    ''' After an error the message is shown and the function returns 0.
    ''' </summary>
    Public Function Suivante(ByVal Index As Integer, ByVal Feuil As FrmCompte) As Integer

        Try
            If Index < 0 Then Return Index
            If Index = ((DtsCompte.Tables("Compte").Rows.Count) - 1) Then
                Index = 0
            Else
                Index += 1
            End If
            Feuil.TxtIntCpte.Text = DtsCompte.Tables("Compte").Rows(Index).Item(1)
            Feuil.TxtNumCpte.Text = DtsCompte.Tables("Compte").Rows(Index).Item(0)
            Return Index
        Catch
            MsgBox("Erreur sur la fonction Suivante")

        End Try
    End Function
    ''' <summary>
    ''' Mirror of Suivante: index 0 wraps to the last row, so with 3 rows 0 becomes 2. Negative
    ''' indexes come back unchanged, and errors return 0.
    ''' </summary>
    Public Function Precedente(ByVal Index As Integer, ByVal Feuil As FrmCompte) As Integer
        Try
            If Index < 0 Then
                Return Index
            End If
            If Index = 0 Then
                Index = ((DtsCompte.Tables("Compte").Rows.Count) - 1)

            Else
                Index = Index - 1
            End If
            Feuil.TxtIntCpte.Text = DtsCompte.Tables("Compte").Rows(Index).Item(1)
            Feuil.TxtNumCpte.Text = DtsCompte.Tables("Compte").Rows(Index).Item(0)
            Return Index
        Catch
            MsgBox("Erreur sur la fonction Precedente")
        End Try

    End Function

    ''' <summary>
    ''' Saves the account form into DtsCompte and the database, returning at once when neither
    ''' DetrompeCpte flag is set. The adapter uses the same SELECT that filled DtsCompte, so the
    ''' builder's commands match the columns of the cached table.
    ''' </summary>
    Public Function ModifieCompte(ByVal Feuil As FrmCompte)
        Dim DtpComptes As OleDbDataAdapter
        Dim CmdComptes As OleDbCommandBuilder
        Dim Rqt As String
        Dim NewCpte(1) As String
        Try
            If Not DetrompeCpte.Modif And Not DetrompeCpte.Creat Then Exit Function
            Connection.ConnectionString = "provider=microsoft.jet.oledb.4.0;data source=" & Chaine & ";"
            Connection.Open()
            Rqt = "SELECT  Numero_Compte,Intitule_Compte FROM Compte"
            DtpComptes = New OleDbDataAdapter(Rqt, Connection)
            CmdComptes = New OleDbCommandBuilder(DtpComptes)
            ' With Modif set, the shown row (NumEnrgCompte) is deleted and a new row is added with
            ' the form values. The change is stored as delete plus insert.
            If DetrompeCpte.Modif Then DtsCompte.Tables("Compte").Rows(NumEnrgCompte).Delete()
            NewCpte(0) = Feuil.TxtNumCpte.Text
            NewCpte(1) = Feuil.TxtIntCpte.Text
            ' The two strings go into Numero_Compte and Intitule_Compte in that order, and the new
            ' row is appended at the end of the table.
            DtsCompte.Tables("Compte").Rows.Add(NewCpte)
            DtpComptes.Update(DtsCompte, "Compte")
            ' After Update the deleted row is gone from the table, so the last index is the row
            ' just added, and the form's current record follows it.
            NumEnrgCompte = ((DtsCompte.Tables("Compte").Rows.Count) - 1)
            CmdComptes.Dispose()
            Connection.Close()
            Connection.Dispose()
            DtpComptes.Dispose()
            ' Only a new account gets an opening balance. The flags are cleared after this call
            ' and only on this path, so a save that ends in the Catch leaves them set.
            If DetrompeCpte.Creat Then InitialiseCpte(Feuil)
            DetrompeCpte.Creat = False
            DetrompeCpte.Modif = False
        Catch
            MsgBox("Erreur fonction ModifieCompte, il se peut que votre base ne soit plus à jour")
            CmdComptes?.Dispose()
            Connection.Close()
            Connection.Dispose()
            DtpComptes?.Dispose()
        End Try

    End Function
    ''' <summary>
    ''' Deletes the shown account (row NumEnrgCompte) from DtsCompte and the database. It then shows
    ''' the first remaining account, or clears and disables the boxes when none remain. Only the
    ''' Compte row is removed; operations whose Numero_Compte holds its title stay in Operation.
    ''' With NumEnrgCompte at -1, Rows(-1) throws and the Catch shows its message.
    ''' </summary>
    Public Sub SupprimeCompte(ByVal Feuil As FrmCompte)
        Dim DtpComptes As OleDbDataAdapter
        Dim CmdComptes As OleDbCommandBuilder
        Dim Rqt As String
        Try
            Connection.ConnectionString = "provider=microsoft.jet.oledb.4.0;data source=" & Chaine & ";"
            Connection.Open()
            Rqt = "SELECT  Numero_Compte,Intitule_Compte FROM Compte"
            DtpComptes = New OleDbDataAdapter(Rqt, Connection)
            DtsCompte.Tables("Compte").Rows(NumEnrgCompte).Delete()
            CmdComptes = New OleDbCommandBuilder(DtpComptes)
            DtpComptes.Update(DtsCompte, "Compte")
            If (DtsCompte.Tables("Compte").Rows.Count) - 1 < 0 Then
                ' Count - 1 equals -1 here, the same empty marker that ConnectCompte uses.
                NumEnrgCompte = (DtsCompte.Tables("Compte").Rows.Count) - 1
                Feuil.TxtNumCpte.Text = ""
                Feuil.TxtIntCpte.Text = ""
                Feuil.TxtIntCpte.Enabled = False
                Feuil.TxtNumCpte.Enabled = False
                CmdComptes.Dispose()
            Else
                NumEnrgCompte = 0
                Feuil.TxtNumCpte.Text = DtsCompte.Tables("Compte").Rows(0).Item(0)
                Feuil.TxtIntCpte.Text = DtsCompte.Tables("Compte").Rows(0).Item(1)
                CmdComptes.Dispose()
            End If
            CmdComptes.Dispose()
            Connection.Close()
            Connection.Dispose()
            DtpComptes.Dispose()
        Catch
            MsgBox("Erreur fonction SupprimeCompte, il se peut que votre base ne soit plus à jour")
            CmdComptes?.Dispose()
            Connection.Close()
            Connection.Dispose()
            DtpComptes?.Dispose()
        End Try

    End Sub
    ''' <summary>
    ''' Asks for an opening balance for the newly created account and writes it as an Operation row.
    ''' The row is labelled "solde", typed "Autre", dated today and filed under the account title
    ''' shown on the form. AfficheReleve leaves that row out of statements, every Solde routine
    ''' includes it in its sum, and Archivage adds archived totals to it.
    ''' </summary>
    Public Sub InitialiseCpte(ByVal Feuil As FrmCompte)
        Dim DtpRequest As OleDbDataAdapter
        Dim CmdRequest As OleDbCommandBuilder
        Dim Rqt As String
        Dim Solde, SoldeDep(5) As String
        Try

            Solde = InputBox("Voulez vous rentrer un solde pour ce compte", "Compte")
            ' InputBox returns an empty string on Cancel or an empty answer, and VB's = treats
            ' Nothing and "" as equal, so both cases store 0.
            If Solde = Nothing Then Solde = "0"
            Connection.ConnectionString = "provider=microsoft.jet.oledb.4.0;data source=" & Chaine & ";"
            Connection.Open()
            Rqt = "SELECT  * FROM Operation"
            DtpRequest = New OleDbDataAdapter(Rqt, Connection)
            CmdRequest = New OleDbCommandBuilder(DtpRequest)
            ' Fill gives the Operation table its columns before Rows.Add; DtsOperation is cleared
            ' at the end, as in the other routines that only need it briefly.
            DtpRequest.Fill(DtsOperation, "Operation")
            SoldeDep(1) = "solde"
            SoldeDep(2) = Feuil.TxtIntCpte.Text
            SoldeDep(3) = CStr(Today)
            SoldeDep(5) = "Autre"
            SoldeDep(4) = Solde
            ' The opening-balance key is "so", then the account title, the date text and the
            ' amount. An answer of 250 for "A" gives "soA" + today's short date + "250".
            SoldeDep(0) = Trim(Left(SoldeDep(1), 2)) & Trim(SoldeDep(2)) & Trim(SoldeDep(3)) & Trim(SoldeDep(4))
            DtsOperation.Tables("Operation").Rows.Add(SoldeDep)
            DtpRequest.Update(DtsOperation, "Operation")
            CmdRequest.Dispose()
            Connection.Close()
            Connection.Dispose()
            DtpRequest.Dispose()
            DtsOperation.Clear()
            DtsOperation.Dispose()
        Catch
            MsgBox("Erreur fonction InitialiseCpte, il se peut que votre base ne soit plus à jour")
            CmdRequest?.Dispose()
            Connection.Close()
            Connection.Dispose()
            DtpRequest?.Dispose()
            DtsOperation.Clear()
            DtsOperation.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Next operation type with wrap-around, shown through its column 1. Unlike the account
    ''' version, the Catch returns the index as it stood when the error occurred.
    ''' </summary>
    Public Function Suivante(ByVal Index As Integer, ByVal Feuil As FrmOpe) As Integer
        Try
            If Index < 0 Then
                Return Index
            End If
            If Index = ((DtsTypeOpe.Tables("Type_Operation").Rows.Count) - 1) Then
                Index = 0
            Else
                Index += 1
            End If
            Feuil.TxtTypeOpe.Text = DtsTypeOpe.Tables("Type_Operation").Rows(Index).Item(1)
            Return Index
        Catch
            MsgBox("Erreur dans la fonction Suivante")
            Return Index
        End Try
    End Function
    ''' <summary>
    ''' Previous operation type; index 0 wraps to the last row, and a negative index comes back
    ''' unchanged.
    ''' </summary>
    Public Function Precedente(ByVal Index As Integer, ByVal Feuil As FrmOpe) As Integer
        Try
            If Index < 0 Then Return Index
            If Index = 0 Then
                Index = ((DtsTypeOpe.Tables("Type_Operation").Rows.Count) - 1)
            Else
                Index = Index - 1
            End If
            Feuil.TxtTypeOpe.Text = DtsTypeOpe.Tables("Type_Operation").Rows(Index).Item(1)
            Return Index
        Catch
            MsgBox("Erreur fonction precedente")
            Return Index
        End Try
    End Function
    ''' <summary>
    ''' Deletes the shown type (row NumTypeOpe) and shows the first remaining one, or clears and
    ''' disables the box with NumTypeOpe at -1. Operations store the type's name in their own
    ''' column, so existing operations keep that name after the type is deleted.
    ''' </summary>
    Public Sub SupprimeTypeOpe(ByVal Feuil As FrmOpe)
        Dim DtpRequest As OleDbDataAdapter
        Dim CmdRequest As OleDbCommandBuilder
        Dim Rqt As String
        Try
            Connection.ConnectionString = "provider=microsoft.jet.oledb.4.0;data source=" & Chaine & ";"
            Connection.Open()
            Rqt = "SELECT Nom_Type_Ope FROM Type_Operation"
            DtpRequest = New OleDbDataAdapter(Rqt, Connection)
            DtsTypeOpe.Tables("Type_Operation").Rows(NumTypeOpe).Delete()
            CmdRequest = New OleDbCommandBuilder(DtpRequest)
            DtpRequest.Update(DtsTypeOpe, "Type_Operation")
            If (DtsTypeOpe.Tables("Type_Operation").Rows.Count) - 1 < 0 Then
                NumTypeOpe = (DtsTypeOpe.Tables("Type_Operation").Rows.Count) - 1
                Feuil.TxtTypeOpe.Text = ""
                Feuil.TxtTypeOpe.Enabled = False
                CmdRequest.Dispose()
            Else
                NumTypeOpe = 0
                Feuil.TxtTypeOpe.Text = DtsTypeOpe.Tables("Type_Operation").Rows(0).Item(1)
                CmdRequest.Dispose()
            End If
            CmdRequest.Dispose()
            Connection.Close()
            Connection.Dispose()
            DtpRequest.Dispose()
        Catch
            MsgBox("Erreur dans la fonction SupprimeTypeOpe, il se peut que votre base ne soit plus à jour")
            CmdRequest?.Dispose()
            Connection.Close()
            Connection.Dispose()
            DtpRequest?.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Saves the type form using the DetrompeTypeOpe flags. With Modif set, the shown row is
    ''' deleted first. The text is then added as a new row, written by Update, and NumTypeOpe is
    ''' pointed at the last row. Only column 1 of the new row is set; column 0 is left Nothing.
    ''' </summary>
    Public Function ModifieTypeOpe(ByVal Feuil As FrmOpe)
        Dim DtpRequest As OleDbDataAdapter
        Dim CmdRequest As OleDbCommandBuilder
        Dim Rqt As String
        Dim NewTypeOpe(1) As String
        Try
            If Not DetrompeTypeOpe.Modif And Not DetrompeTypeOpe.Creat Then Exit Function
            Connection.ConnectionString = "provider=microsoft.jet.oledb.4.0;data source=" & Chaine & ";"
            Connection.Open()
            Rqt = "SELECT  * FROM Type_Operation"
            DtpRequest = New OleDbDataAdapter(Rqt, Connection)
            CmdRequest = New OleDbCommandBuilder(DtpRequest)
            If DetrompeTypeOpe.Modif Then DtsTypeOpe.Tables("Type_Operation").Rows(NumTypeOpe).Delete()
            NewTypeOpe(1) = Feuil.TxtTypeOpe.Text
            DtsTypeOpe.Tables("Type_Operation").Rows.Add(NewTypeOpe)
            DtpRequest.Update(DtsTypeOpe, "Type_Operation")
            NumTypeOpe = (DtsTypeOpe.Tables("Type_Operation").Rows.Count) - 1
            CmdRequest.Dispose()
            Connection.Close()
            Connection.Dispose()
            DtpRequest.Dispose()
            DetrompeTypeOpe.Creat = False
            DetrompeTypeOpe.Modif = False
        Catch
            MsgBox("Erreur dans la fonction ModifieTypeOpe, il se peut que votre base ne soit plus à jour")
            CmdRequest?.Dispose()
            Connection.Close()
            Connection.Dispose()
            DtpRequest?.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Loads every operation type into DtsTypeOpe and shows the first one, or empties and disables
    ''' the box; NumTypeOpe becomes 0 or -1.
    ''' </summary>
    Public Sub ConnectTypeOpe(ByVal Feuil As FrmOpe)
        Dim Rqt As String
        Dim DtpType As OleDbDataAdapter
        Try
            Connection.ConnectionString = "provider=microsoft.jet.oledb.4.0;data source=" & Chaine & ";"
            Connection.Open()
            Rqt = "SELECT  * FROM Type_Operation"
            DtpType = New OleDbDataAdapter(Rqt, Connection)
            DtpType.Fill(DtsTypeOpe, "Type_Operation")
            If (DtsTypeOpe.Tables("Type_Operation").Rows.Count) - 1 < 0 Then
                Feuil.TxtTypeOpe.Text = ""
                Feuil.TxtTypeOpe.Enabled = False
                NumTypeOpe = -1
            Else
                Feuil.TxtTypeOpe.Text = DtsTypeOpe.Tables("Type_Operation").Rows(0).Item(1)
                NumTypeOpe = 0
            End If
            Connection.Close()
            Connection.Dispose()
            DtpType.Dispose()
        Catch
            MsgBox("Erreur dans la fonction ConnectTypeOpe")
            Connection.Close()
            Connection.Dispose()
            DtpType?.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Lists the chosen account's operations in date order between two dates, both included,
    ''' leaving out "solde" rows. Each list item shows the label, the amount to two decimals, the
    ''' date and the operation key; Archivage reads that key back from SubItems(3). A start date
    ''' later than the end date stops with a message before the database is opened.
    ''' </summary>
    Public Sub AfficheReleve(ByVal Feuil As FrmReleve)
        Dim DtpReleve As OleDbDataAdapter
        Dim Rqt, DateDeb, DateFin As String
        Dim Indice As Integer
        Try
            If Feuil.DtpFinRel.Value < Feuil.DtpDebRel.Value Then
                MsgBox("Vous ne pouvez editer un relevé avec une date de fin inferieure à la date de début")
                Exit Sub
            End If
            DateDeb = Feuil.DtpDebRel.Value.ToShortDateString
            DateFin = Feuil.DtpFinRel.Value.ToShortDateString
            Connection.ConnectionString = "provider=microsoft.jet.oledb.4.0;data source=" & Chaine & ";"
            Connection.Open()
            Rqt = "SELECT * FROM Operation WHERE Numero_Compte = ? ORDER BY Date_Ope"
            Feuil.LstReleve.Items.Clear()
            DtpReleve = New OleDbDataAdapter(Rqt, Connection)
            ' The account title is passed as a parameter. Jet binds ? placeholders by position, so
            ' the name given to AddWithValue does not matter.
            DtpReleve.SelectCommand.Parameters.AddWithValue("?", Feuil.CboCpteReleve.Text)
            DtpReleve.Fill(DtsOperation, "Operation")
            ' With no operations at all, the list stays empty (it was cleared above) and
            ' everything is released early.
            If DtsOperation.Tables("Operation").Rows.Count = 0 Then
                Feuil.LstReleve.Items.Clear()
                DtpReleve.Dispose()
                DtsOperation.Clear()
                DtsOperation.Dispose()
                Connection.Close()
                Connection.Dispose()
                Exit Sub
            End If
            For Indice = 0 To DtsOperation.Tables("Operation").Rows.Count - 1
                Dim ObList As New Windows.Forms.ListViewItem
                ' Trim drops surrounding spaces before the test, so rows labelled "solde", which
                ' hold the opening balance and archived totals, never appear as statement lines.
                If Trim(DtsOperation.Tables("Operation").Rows(Indice).Item(1)) <> "solde" Then
                    If DtsOperation.Tables("Operation").Rows(Indice).Item(3) >= DateDeb And DtsOperation.Tables("Operation").Rows(Indice).Item(3) <= DateFin Then
                        ObList.Text = DtsOperation.Tables("Operation").Rows(Indice).Item(1)
                        Dim Somme As String = CStr(DtsOperation.Tables("Operation").Rows(Indice).Item(4))
                        ' FormatNumber with 2 fixes two decimals in the current culture's format,
                        ' so -450 is shown with two zero decimals.
                        ObList.SubItems.Add(FormatNumber(Somme, 2))
                        Dim DateOpe As String = CStr(DtsOperation.Tables("Operation").Rows(Indice).Item(3))
                        ObList.SubItems.Add(DateOpe)
                        Dim no As String = CStr(DtsOperation.Tables("Operation").Rows(Indice).Item(0))
                        ObList.SubItems.Add(no)

                        Feuil.LstReleve.Items.Add(ObList)

                    End If
                End If
            Next
            DtpReleve.Dispose()
            DtsOperation.Clear()
            DtsOperation.Dispose()
            Connection.Close()
            Connection.Dispose()
        Catch
            MsgBox("Erreur function AfficheRelevé")
            DtpReleve?.Dispose()
            DtsOperation.Clear()
            DtsOperation.Dispose()
            Connection.Close()
            Connection.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Removes the checked statement lines from the database and adds their total to the account's
    ''' "solde" row. Each checked line is fetched by the key in SubItems(3), its amount is added to
    ''' CumulArch, and its row is deleted in a separate open, update and close cycle. The solde row
    ''' is then updated once and the statement is redrawn. For dates after both the lines and the
    ''' solde row, Solde therefore gives the same total before and after archiving.
    ''' </summary>
    Public Sub Archivage(ByVal Feuil As FrmReleve)
        Dim Indice As Integer
        Dim Rqt As String
        Dim DtpArchivage As OleDbDataAdapter
        Dim CmdArchivage As OleDbCommandBuilder
        Dim CumulArch As Double
        Try
            ' Unchecked items are skipped; with nothing checked the loop does nothing and the
            ' solde row gains only 0.
            For Indice = 0 To Feuil.LstReleve.Items.Count - 1
                If Feuil.LstReleve.Items.Item(Indice).Checked = True Then
                    Connection.ConnectionString = "provider=microsoft.jet.oledb.4.0;data source=" & Chaine & ";"
                    Connection.Open()
                    Rqt = "SELECT * FROM Operation WHERE Numero_Ope = ?"
                    DtpArchivage = New OleDbDataAdapter(Rqt, Connection)
                    DtpArchivage.SelectCommand.Parameters.AddWithValue("?", Feuil.LstReleve.Items.Item(Indice).SubItems(3).Text)
                    DtpArchivage.Fill(DtsOperation, "Operation")
                    ' Only the first row returned for the key is read and deleted.
                    CumulArch += DtsOperation.Tables("Operation").Rows(0).Item("Montant_Ope")
                    DtsOperation.Tables("Operation").Rows(0).Delete()
                    CmdArchivage = New OleDbCommandBuilder(DtpArchivage)
                    DtpArchivage.Update(DtsOperation, "Operation")
                    DtpArchivage.Dispose()
                    ' Clearing before the next pass makes Rows(0) always the row that was just
                    ' fetched.
                    DtsOperation.Clear()
                    CmdArchivage.Dispose()
                    DtsOperation.Dispose()
                    Connection.Close()
                    Connection.Dispose()
                End If
            Next
            Connection.ConnectionString = "provider=microsoft.jet.oledb.4.0;data source=" & Chaine & ";"
            Connection.Open()
            ' Intitule_Ope = 'solde' selects the account's opening-balance rows, and only the
            ' first one returned is changed.
            Rqt = "SELECT * FROM Operation WHERE Intitule_Ope = 'solde' AND Numero_Compte = ?"
            DtpArchivage = New OleDbDataAdapter(Rqt, Connection)
            DtpArchivage.SelectCommand.Parameters.AddWithValue("?", Feuil.CboCpteReleve.Text)
            DtpArchivage.Fill(DtsOperation, "Operation")
            ' The archived total is added to the first "solde" row of the account. That row comes
            ' from InitialiseCpte when the account is created. Lines of 100 and -30 raise it by
            ' 70. An account without that row (renamed, or its row deleted) gets one, dated at the
            ' start of the statement, so the lines already deleted above are not lost.
            If DtsOperation.Tables("Operation").Rows.Count = 0 Then DtsOperation.Tables("Operation").Rows.Add("so" & Feuil.CboCpteReleve.Text & Feuil.DtpDebRel.Value.ToShortDateString, "solde", Feuil.CboCpteReleve.Text, Feuil.DtpDebRel.Value.Date, 0, "Autre")
            ' The stored amount is increased in place by the archived sum, and the builder created
            ' below provides the UPDATE.
            DtsOperation.Tables("Operation").Rows(0).Item("Montant_Ope") += CumulArch
            CmdArchivage = New OleDbCommandBuilder(DtpArchivage)
            DtpArchivage.Update(DtsOperation, "Operation")
            DtpArchivage.Dispose()
            DtsOperation.Clear()
            CmdArchivage.Dispose()
            DtsOperation.Dispose()
            Connection.Close()
            Connection.Dispose()
            ' AfficheReleve reads the account again, so the deleted lines disappear from the list.
            AfficheReleve(Feuil)
        Catch
            MsgBox("Erreur dans la fonction archive, il se peut que votre base ne soit plus à jour")
            DtpArchivage?.Dispose()
            DtsOperation.Clear()
            CmdArchivage?.Dispose()
            DtsOperation.Dispose()
            Connection.Close()
            Connection.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Computes the chosen account's balance on the picked date as the sum of the signed amounts of
    ''' all its operations dated on or before that day, the solde row included. With a solde row of
    ''' 250 and lines of -40 and 10 on or before the date, the label shows 220 with two decimals. An
    ''' account with no operations shows 0.
    ''' </summary>
    Public Sub Solde(ByVal Feuil As FrmSolde)
        Dim Rqt As String
        Dim DtpSolde As OleDbDataAdapter
        Dim Indice As Integer
        Dim Somme As Double
        Try
            Connection.ConnectionString = "provider=microsoft.jet.oledb.4.0;data source=" & Chaine & ";"
            Connection.Open()
            Rqt = "SELECT * FROM Operation WHERE Numero_Compte = ?"
            DtpSolde = New OleDbDataAdapter(Rqt, Connection)
            DtpSolde.SelectCommand.Parameters.AddWithValue("?", Feuil.CboCompte.Text)
            DtpSolde.Fill(DtsOperation, "Operation")
            For Indice = 0 To DtsOperation.Tables("Operation").Rows.Count - 1

                If DtsOperation.Tables("Operation").Rows(Indice).Item(3) <= Feuil.DtpReleve.Value.ToShortDateString Then
                    Somme += DtsOperation.Tables("Operation").Rows(Indice).Item(4)
                End If

            Next
            Feuil.Lblsolde.Text = "Solde du compte " & Feuil.CboCompte.Text & " = " & FormatNumber(Somme, 2)
            DtpSolde.Dispose()
            DtsOperation.Clear()
            DtsOperation.Dispose()
            Connection.Close()
            Connection.Dispose()
        Catch
            MsgBox("Erreur dans la fonction Solde")
            DtpSolde?.Dispose()
            DtsOperation.Clear()
            DtsOperation.Dispose()
            Connection.Close()
            Connection.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Computes a statement's opening and closing balances. Deb = 1 sums operations dated strictly
    ''' before the start date, and any other value sums those up to and including the end date. The
    ''' lines of the period carry the first figure to the second: an opening balance of 100 with
    ''' period lines of -30 and 50 gives a closing balance of 120.
    ''' </summary>
    Public Sub Solde(ByVal Feuil As FrmReleve, ByVal Deb As Integer)
        Dim Rqt As String
        Dim DtpSolde As OleDbDataAdapter
        Dim Indice As Integer
        Dim Somme As Double
        Try
            If Deb = 1 Then
                Connection.ConnectionString = "provider=microsoft.jet.oledb.4.0;data source=" & Chaine & ";"
                Connection.Open()
                Rqt = "SELECT * FROM Operation WHERE Numero_Compte = ?"
                DtpSolde = New OleDbDataAdapter(Rqt, Connection)
                DtpSolde.SelectCommand.Parameters.AddWithValue("?", Feuil.CboCpteReleve.Text)
                DtpSolde.Fill(DtsOperation, "Operation")
                For Indice = 0 To DtsOperation.Tables("Operation").Rows.Count - 1
                    ' The strict < keeps operations dated on the start day out of the opening
                    ' balance; they belong to the statement itself.
                    If DtsOperation.Tables("Operation").Rows(Indice).Item(3) < Feuil.DtpDebRel.Value.ToShortDateString Then
                        Somme += DtsOperation.Tables("Operation").Rows(Indice).Item(4)
                    End If
                Next
                Feuil.LblSoldeDeb.Text = "Solde du compte " & Feuil.CboCpteReleve.Text & " = " & FormatNumber(Somme, 2) & " au " & Feuil.DtpDebRel.Text
                DtpSolde.Dispose()
                DtsOperation.Clear()
                DtsOperation.Dispose()
                Connection.Close()
                Connection.Dispose()
            Else
                Connection.ConnectionString = "provider=microsoft.jet.oledb.4.0;data source=" & Chaine & ";"
                Connection.Open()
                Rqt = "SELECT * FROM Operation WHERE Numero_Compte = ?"
                DtpSolde = New OleDbDataAdapter(Rqt, Connection)
                DtpSolde.SelectCommand.Parameters.AddWithValue("?", Feuil.CboCpteReleve.Text)
                DtpSolde.Fill(DtsOperation, "Operation")
                For Indice = 0 To DtsOperation.Tables("Operation").Rows.Count - 1

                    If DtsOperation.Tables("Operation").Rows(Indice).Item(3) <= Feuil.DtpFinRel.Value.ToShortDateString Then
                        Somme += DtsOperation.Tables("Operation").Rows(Indice).Item(4)
                    End If

                Next
                Feuil.LblSoldeFin.Text = "Solde du compte " & Feuil.CboCpteReleve.Text & " = " & FormatNumber(Somme, 2) & " au " & Feuil.DtpFinRel.Text
                DtpSolde.Dispose()
                DtsOperation.Clear()
                DtsOperation.Dispose()
                Connection.Close()
                Connection.Dispose()
            End If
        Catch
            MsgBox("Erreur dans la fonction Solde")
            DtpSolde?.Dispose()
            DtsOperation.Clear()
            DtsOperation.Dispose()
            Connection.Close()
            Connection.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Simulates a transfer without writing it. Each account's balance up to the transfer date is
    ''' computed in turn; the amount is subtracted for the sender and added for the receiver, and
    ''' both results are shown. A sender at 500, a receiver at 20 and an amount of 100 give 400 and
    ''' 120. An amount that CType cannot read as a Double ends in the Catch.
    ''' </summary>
    Public Sub Solde(ByVal Feuil As FrmTransfert)
        Dim Rqt As String
        Dim DtpSolde As OleDbDataAdapter
        Dim Indice As Integer
        Dim Somme As Double
        Try
            Somme = 0
            Connection.ConnectionString = "provider=microsoft.jet.oledb.4.0;data source=" & Chaine & ";"
            Connection.Open()
            Rqt = "SELECT * FROM Operation WHERE Numero_Compte = ?"
            DtpSolde = New OleDbDataAdapter(Rqt, Connection)
            DtpSolde.SelectCommand.Parameters.AddWithValue("?", Feuil.CboEmetteur.Text)
            DtpSolde.Fill(DtsOperation, "Operation")
            For Indice = 0 To DtsOperation.Tables("Operation").Rows.Count - 1
                If DtsOperation.Tables("Operation").Rows(Indice).Item(3) <= Feuil.DtpOpe.Value.ToShortDateString Then
                    Somme += DtsOperation.Tables("Operation").Rows(Indice).Item(4)

                End If
            Next
            Feuil.LblTitre.Text = "SIMULATION DE SOLDE APRES OPERATIONS"
            Feuil.LblSoldeEmet.Text = "Solde du compte " & Feuil.CboEmetteur.Text & " = " & FormatNumber(Somme - CType(Feuil.TxtMontant.Text, Double), 2) & " au " & Feuil.DtpOpe.Text
            DtpSolde.Dispose()
            DtsOperation.Clear()
            DtsOperation.Dispose()
            Connection.Close()
            Connection.Dispose()
            ' Somme is reset so the receiver's sum does not start from the sender's; the
            ' connection and DtsOperation are reused after the first account's cleanup.
            Somme = 0
            Connection.ConnectionString = "provider=microsoft.jet.oledb.4.0;data source=" & Chaine & ";"
            Connection.Open()
            Rqt = "SELECT * FROM Operation WHERE Numero_Compte = ?"
            DtpSolde = New OleDbDataAdapter(Rqt, Connection)
            DtpSolde.SelectCommand.Parameters.AddWithValue("?", Feuil.CboRecepteur.Text)
            DtpSolde.Fill(DtsOperation, "Operation")
            For Indice = 0 To DtsOperation.Tables("Operation").Rows.Count - 1

                If DtsOperation.Tables("Operation").Rows(Indice).Item(3) <= Feuil.DtpOpe.Value.ToShortDateString Then
                    Somme += DtsOperation.Tables("Operation").Rows(Indice).Item(4)
                End If

            Next
            Feuil.LblSoldeRec.Text = "Solde du compte " & Feuil.CboRecepteur.Text & " = " & FormatNumber(Somme + CType(Feuil.TxtMontant.Text, Double), 2) & " au " & Feuil.DtpOpe.Text
            DtpSolde.Dispose()
            DtsOperation.Clear()
            DtsOperation.Dispose()
            Connection.Close()
            Connection.Dispose()
        Catch
            MsgBox("Erreur dans la fonction Solde")
            DtpSolde?.Dispose()
            DtsOperation.Clear()
            DtsOperation.Dispose()
            Connection.Close()
            Connection.Dispose()
        End Try
    End Sub

    '*******************************************************************************************************
    '****************************************LECTURE********************************************************
    '********************************************************************************************************

    Public Sub ConnectOpe(ByVal Feuil As FrmLecture)
        ' Loads the operations of the account in CboCompte, in date order, and shows the first one
        ' on the reading form, or blanks the fields with NumModifOpe at -1. The rows are left in
        ' DtsOperation because OpeSuivante, OpePrecedente, ModifieOpe and SupprimeOpe index them
        ' through NumModifOpe.
        Dim Rqt As String
        Dim DtpComptes As OleDbDataAdapter
        Try
            ' Clearing first drops rows that an earlier account left behind, so the new Fill does
            ' not append to them.
            DtsOperation.Clear()
            NumModifOpe = 0
            Connection.ConnectionString = "provider=microsoft.jet.oledb.4.0;data source=" & Chaine & ";"
            Connection.Open()
            Rqt = "SELECT  * FROM Operation where Numero_Compte = ? Order by Date_Ope"
            DtpComptes = New OleDbDataAdapter(Rqt, Connection)
            DtpComptes.SelectCommand.Parameters.AddWithValue("?", Feuil.CboCompte.Text)
            DtpComptes.Fill(DtsOperation, "Operation")
            If (DtsOperation.Tables("Operation").Rows.Count) - 1 < 0 Then
                Feuil.TxtMontant.Text = ""
                Feuil.TxtOpe.Text = ""
                Feuil.CboReglement.Text = ""
                NumModifOpe = -1
            Else
                Feuil.CboReglement.Text = DtsOperation.Tables("Operation").Rows(0).Item(5)
                Feuil.TxtMontant.Text = FormatNumber(DtsOperation.Tables("Operation").Rows(0).Item(4), 2)
                Feuil.TxtOpe.Text = DtsOperation.Tables("Operation").Rows(0).Item(1)
                Feuil.DtpOpe.Value = DtsOperation.Tables("Operation").Rows(0).Item(3)
                Feuil.CboModeCpte.Text = DtsOperation.Tables("Operation").Rows(0).Item(2)
                ' Credit or debit follows the sign of the amount just shown. Val reads the leading
                ' sign and digits of the formatted text, and zero counts as a credit.
                If Val(Feuil.TxtMontant.Text) >= 0 Then
                    Feuil.RdbCredit.Checked = True
                    Feuil.RdbDebit.Checked = False
                Else
                    Feuil.RdbCredit.Checked = False
                    Feuil.RdbDebit.Checked = True
                End If
            End If
            Connection.Close()
            Connection.Dispose()
            DtpComptes.Dispose()
        Catch
            MsgBox("Erreur sur la fonction ConnectOpe")
            Connection.Close()
            Connection.Dispose()
            DtpComptes?.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Next cached operation with wrap-around, refreshing every field and the credit/debit choice;
    ''' a negative index comes back unchanged, and errors return 0.
    ''' </summary>
    Public Function OpeSuivante(ByVal Index As Integer, ByVal Feuil As FrmLecture) As Integer

        Try
            If Index < 0 Then Return Index
            If Index = ((DtsOperation.Tables("Operation").Rows.Count) - 1) Then
                Index = 0
            Else
                Index += 1
            End If
            Feuil.CboReglement.Text = DtsOperation.Tables("Operation").Rows(Index).Item(5)
            Feuil.TxtMontant.Text = FormatNumber(DtsOperation.Tables("Operation").Rows(Index).Item(4), 2)
            Feuil.TxtOpe.Text = DtsOperation.Tables("Operation").Rows(Index).Item(1)
            Feuil.DtpOpe.Value = DtsOperation.Tables("Operation").Rows(Index).Item(3)
            Feuil.CboModeCpte.Text = DtsOperation.Tables("Operation").Rows(Index).Item(2)
            If Val(Feuil.TxtMontant.Text) >= 0 Then
                Feuil.RdbCredit.Checked = True
                Feuil.RdbDebit.Checked = False
            Else
                Feuil.RdbCredit.Checked = False
                Feuil.RdbDebit.Checked = True
            End If
            Return Index
        Catch
            MsgBox("Erreur sur la fonction OpeSuivante")

        End Try
    End Function
    ''' <summary>
    ''' Previous cached operation; index 0 wraps to the last row, a negative index comes back
    ''' unchanged, and errors return 0.
    ''' </summary>
    Public Function OpePrecedente(ByVal Index As Integer, ByVal Feuil As FrmLecture) As Integer
        Try
            If Index < 0 Then Return Index
            If Index = 0 Then
                Index = ((DtsOperation.Tables("Operation").Rows.Count) - 1)
            Else
                Index = Index - 1
            End If
            Feuil.CboReglement.Text = DtsOperation.Tables("Operation").Rows(Index).Item(5)
            Feuil.TxtMontant.Text = FormatNumber(DtsOperation.Tables("Operation").Rows(Index).Item(4), 2)
            Feuil.TxtOpe.Text = DtsOperation.Tables("Operation").Rows(Index).Item(1)
            Feuil.DtpOpe.Value = DtsOperation.Tables("Operation").Rows(Index).Item(3)
            Feuil.CboModeCpte.Text = DtsOperation.Tables("Operation").Rows(Index).Item(2)
            If Val(Feuil.TxtMontant.Text) >= 0 Then
                Feuil.RdbCredit.Checked = True
                Feuil.RdbDebit.Checked = False
            Else
                Feuil.RdbCredit.Checked = False
                Feuil.RdbDebit.Checked = True
            End If
            Return Index
        Catch
            MsgBox("Erreur sur la fonction OpePrecedente")
        End Try
    End Function

    ''' <summary>
    ''' Saves the reading form's operation, gated and reset by DetrompeTypeOpe, the same flags the
    ''' type form uses. With Modif set, the row at NumModifOpe is deleted; the form's values are
    ''' then added as a new row and written by a single Update. The account column is taken from
    ''' CboModeCpte, so an operation can be filed under another account, while the adapter's query
    ''' uses CboCompte.
    ''' </summary>
    Public Function ModifieOpe(ByVal Feuil As FrmLecture)
        Dim DtpComptes As OleDbDataAdapter
        Dim CmdComptes As OleDbCommandBuilder
        Dim Rqt As String
        Dim NewOpe(5) As String
        Try
            If Not DetrompeTypeOpe.Modif And Not DetrompeTypeOpe.Creat Then Exit Function
            Connection.ConnectionString = "provider=microsoft.jet.oledb.4.0;data source=" & Chaine & ";"
            Connection.Open()
            Rqt = "SELECT  * FROM Operation where Numero_Compte = ? Order by Date_Ope"
            DtpComptes = New OleDbDataAdapter(Rqt, Connection)
            DtpComptes.SelectCommand.Parameters.AddWithValue("?", Feuil.CboCompte.Text)
            CmdComptes = New OleDbCommandBuilder(DtpComptes)
            If DetrompeTypeOpe.Modif Then DtsOperation.Tables("Operation").Rows(NumModifOpe).Delete()
            NewOpe(1) = Feuil.TxtOpe.Text
            NewOpe(2) = Feuil.CboModeCpte.Text
            NewOpe(3) = CStr(Feuil.DtpOpe.Value)
            ' The amount is taken as shown in TxtMontant, sign included; the credit and debit
            ' buttons are not read here.
            NewOpe(4) = Feuil.TxtMontant.Text
            NewOpe(5) = Feuil.CboReglement.Text
            ' This key has no time prefix: the first two letters of the label, the date text and
            ' the amount text, for example "Lo", then the date text, then the formatted amount.
            NewOpe(0) = Trim(Left(NewOpe(1), 2)) & Trim(NewOpe(3)) & Trim(NewOpe(4))
            DtsOperation.Tables("Operation").Rows.Add(NewOpe)
            DtpComptes.Update(DtsOperation, "Operation")
            ' After Update the deleted row is gone, so the last index is the row just added.
            NumModifOpe = (DtsOperation.Tables("Operation").Rows.Count) - 1
            CmdComptes.Dispose()
            Connection.Close()
            Connection.Dispose()
            DtpComptes.Dispose()
            DetrompeTypeOpe.Creat = False
            DetrompeTypeOpe.Modif = False
        Catch
            MsgBox("Erreur fonction ModifieCompte, il se peut que votre base ne soit plus à jour")
            CmdComptes?.Dispose()
            Connection.Close()
            Connection.Dispose()
            DtpComptes?.Dispose()
        End Try

    End Function
    ''' <summary>
    ''' Deletes the shown operation (row NumModifOpe), then shows the first remaining operation of
    ''' the account, or blanks the fields with NumModifOpe at -1. With NumModifOpe at -1 on entry,
    ''' Rows(-1) throws and the Catch shows its message.
    ''' </summary>
    Public Sub SupprimeOpe(ByVal Feuil As FrmLecture)
        Dim DtpComptes As OleDbDataAdapter
        Dim CmdComptes As OleDbCommandBuilder
        Dim Rqt As String
        Try
            Connection.ConnectionString = "provider=microsoft.jet.oledb.4.0;data source=" & Chaine & ";"
            Connection.Open()
            Rqt = "SELECT  * FROM Operation where Numero_Compte = ? Order by Date_Ope"
            DtpComptes = New OleDbDataAdapter(Rqt, Connection)
            DtpComptes.SelectCommand.Parameters.AddWithValue("?", Feuil.CboCompte.Text)
            DtsOperation.Tables("Operation").Rows(NumModifOpe).Delete()
            CmdComptes = New OleDbCommandBuilder(DtpComptes)
            DtpComptes.Update(DtsOperation, "Operation")
            ' DataSet table lookup ignores case when only one table matches, so "operation" finds
            ' the Operation table.
            If (DtsOperation.Tables("operation").Rows.Count) - 1 < 0 Then
                NumModifOpe = (DtsOperation.Tables("Operation").Rows.Count) - 1
                Feuil.CboModeCpte.Text = ""
                Feuil.CboReglement.Text = ""
                Feuil.TxtMontant.Text = ""
                Feuil.TxtOpe.Text = ""
                CmdComptes.Dispose()
            Else
                NumModifOpe = 0
                Feuil.CboReglement.Text = DtsOperation.Tables("Operation").Rows(0).Item(5)
                Feuil.TxtMontant.Text = FormatNumber(DtsOperation.Tables("Operation").Rows(0).Item(4), 2)
                Feuil.TxtOpe.Text = DtsOperation.Tables("Operation").Rows(0).Item(1)
                Feuil.DtpOpe.Value = DtsOperation.Tables("Operation").Rows(0).Item(3)
                Feuil.CboModeCpte.Text = DtsOperation.Tables("Operation").Rows(0).Item(2)
                If Val(Feuil.TxtMontant.Text) >= 0 Then
                    Feuil.RdbCredit.Checked = True
                    Feuil.RdbDebit.Checked = False
                Else
                    Feuil.RdbCredit.Checked = False
                    Feuil.RdbDebit.Checked = True
                End If
                CmdComptes.Dispose()
            End If
            CmdComptes.Dispose()
            Connection.Close()
            Connection.Dispose()
            DtpComptes.Dispose()
        Catch
            MsgBox("Erreur fonction SupprimeCompte, il se peut que votre base ne soit plus à jour")
            CmdComptes?.Dispose()
            Connection.Close()
            Connection.Dispose()
            DtpComptes?.Dispose()
        End Try

    End Sub



End Module
