' The bench of the tests: a fresh database and program state, the toolbar clicks, the typing that
' the screens watch, and the answers to the dialogs that the program opens on purpose.
Imports System.Reflection
Imports Mono.Data.Sqlite

' MdlFonction keeps shared state and Mono's WinForms runs on one thread: one test at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Friend Module Banc

    ''' <summary>A new, empty Comptes.mdb in a temporary folder, and the program's state as at a start.</summary>
    Public Sub NouvelleBase()
        Connection.Close()
        Chaine = IO.Path.Combine(IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath, IO.Path.GetRandomFileName)).FullName, "Comptes.mdb")
        Connection.ConnectionString = "provider=microsoft.jet.oledb.4.0;data source=" & Chaine & ";"
        Connection.Open()
        Connection.Close()
        DtsCompte = New DataSet
        DtsOperation = New DataSet
        DtsTypeOpe = New DataSet
        DetrompeCpte = New Detr
        DetrompeTypeOpe = New Detr
        NumEnrgCompte = 0
        NumTypeOpe = 0
        NumModifOpe = 0
        NombreFois = 0
        Sauv = False
    End Sub

    Public Function Lire(ByVal Sql As String, ParamArray Valeurs() As Object) As DataTable
        Dim Table As New DataTable
        Using Base As New SqliteConnection("Data Source=" & Chaine), Adaptateur As New SqliteDataAdapter(Sql, Base)
            For Each Valeur As Object In Valeurs
                Adaptateur.SelectCommand.Parameters.Add(New SqliteParameter With {.Value = Valeur})
            Next
            Adaptateur.Fill(Table)
        End Using
        Return Table
    End Function

    Public Sub Ecrire(ByVal Sql As String, ParamArray Valeurs() As Object)
        Using Base As New SqliteConnection("Data Source=" & Chaine), Commande As SqliteCommand = Base.CreateCommand
            Base.Open()
            Commande.CommandText = Sql
            For Each Valeur As Object In Valeurs
                Commande.Parameters.Add(New SqliteParameter With {.Value = Valeur})
            Next
            Commande.ExecuteNonQuery()
        End Using
    End Sub

    Public Sub Compte(ByVal Numero As String, ByVal Titre As String)
        Ecrire("INSERT INTO Compte VALUES (?, ?)", Numero, Titre)
    End Sub

    Public Sub Ope(ByVal Numero As String, ByVal Intitule As String, ByVal Titre As String, ByVal Jour As Date, ByVal Montant As Double)
        Ecrire("INSERT INTO Operation VALUES (?, ?, ?, ?, ?, 'Cheque', NULL)", Numero, Intitule, Titre, Jour, Montant)
    End Sub

    ''' <summary>Clicks the toolbar button that shows this tooltip.</summary>
    Public Sub Cliquer(ByVal Barre As TD.SandBar.ToolBar, ByVal Bulle As String)
        Barre.Items.Cast(Of ToolStripItem).Single(Function(b) b.ToolTipText = Bulle).PerformClick()
    End Sub

    ''' <summary>Types into a field: its text, then the key events that the screens watch.</summary>
    Public Sub Taper(ByVal Zone As Control, ByVal Texte As String)
        Zone.Text = Texte
        Dim Methodes As Type = GetType(Control)
        Methodes.GetMethod("OnKeyPress", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Zone, {New KeyPressEventArgs("x"c)})
        Methodes.GetMethod("OnKeyUp", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Zone, {New KeyEventArgs(Keys.X)})
    End Sub

    Public Function Ouverts(Of T As Form)() As List(Of T)
        Return Application.OpenForms.OfType(Of T).ToList
    End Function

    ''' <summary>Closes every window left open by a test.</summary>
    Public Sub ToutFermer()
        For Each Fenetre As Form In Application.OpenForms.Cast(Of Form).ToList
            Fenetre.Dispose()
        Next
    End Sub
End Module

''' <summary>A test on a fresh database, whose windows are all closed at its end.</summary>
Public MustInherit Class SurBaseNeuve
    Implements IDisposable

    Protected Sub New()
        NouvelleBase()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ToutFermer()
    End Sub
End Class

''' <summary>
''' Answers each dialog that opens while it lives, from a timer, with the next answer: a button's
''' text for a message box, the text to type then OK where the dialog has a text box (Nothing
''' cancels it). The message of each box, or the name of each other window, is kept in Messages.
''' </summary>
Friend Class Dialogues
    Implements IDisposable

    Public ReadOnly Messages As New List(Of String)
    Private ReadOnly Reponses As Queue(Of String)
    Private WithEvents Minuterie As New Timer With {.Interval = 50}

    Public Sub New(ParamArray Reponses() As String)
        Me.Reponses = New Queue(Of String)(Reponses)
        Minuterie.Start()
    End Sub

    Private Sub Minuterie_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Minuterie.Tick
        For Each Boite As Form In Application.OpenForms.Cast(Of Form).Where(Function(f) f.Modal AndAlso f.Visible).ToList
            Dim Reponse As String = If(Reponses.Count > 0, Reponses.Dequeue, "?")
            Dim Champ As Control = Boite.Controls.OfType(Of TextBox).FirstOrDefault
            Dim Texte As FieldInfo = Boite.GetType.GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
            Messages.Add(If(Texte Is Nothing, Boite.Name, CStr(Texte.GetValue(Boite))))
            If Champ IsNot Nothing Then
                If Reponse IsNot Nothing Then Champ.Text = Reponse
                Reponse = If(Reponse Is Nothing, "Cancel", "OK")
            End If
            Dim Bouton As Button = Boite.Controls.OfType(Of Button).FirstOrDefault(Function(b) String.Equals(b.Text, Reponse, StringComparison.OrdinalIgnoreCase))
            If Bouton Is Nothing Then Bouton = Boite.Controls.OfType(Of Button).FirstOrDefault
            ' A screen opened as a dialog has no button of its own: it is closed.
            If Bouton Is Nothing Then Boite.Dispose() Else Bouton.PerformClick()
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Minuterie.Dispose()
    End Sub
End Class
