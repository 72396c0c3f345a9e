' Stand-in for the Jet OLE DB provider (System.Data.OleDb), which this machine cannot load. It is
' compiled into the program itself, so MdlFonction binds to it before the same-named classes of
' System.Data.dll, and it hands the storage on to SQLite through Mono.Data.Sqlite. Only the
' members that MdlFonction calls are here.
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    ''' <summary>
    ''' A connection to the data source named in a Jet connection string. A missing file is made
    ''' from the schema that ships with the program (Comptes.sql).
    ''' </summary>
    Public Class OleDbConnection
        Implements IDisposable

        Friend ReadOnly Base As New SqliteConnection
        Private Chaine, Fichier As String

        Public Property ConnectionString As String
            Get
                Return Chaine
            End Get
            Set(ByVal value As String)
                Dim Lecteur As New Common.DbConnectionStringBuilder With {.ConnectionString = value}
                ' The program names its file with Windows separators.
                Dim Source As String = CStr(Lecteur("data source")).Replace("\"c, IO.Path.DirectorySeparatorChar)
                Base.ConnectionString = New SqliteConnectionStringBuilder With {.DataSource = Source}.ToString
                Chaine = value
                Fichier = Source
            End Set
        End Property

        Public Sub Open()
            Dim Nouveau As Boolean = Not IO.File.Exists(Fichier)
            Base.Open()
            If Nouveau Then
                Using Schema As New IO.StreamReader(GetType(OleDbConnection).Assembly.GetManifestResourceStream("Comptes.sql")), Commande As SqliteCommand = Base.CreateCommand
                    Commande.CommandText = Schema.ReadToEnd
                    Commande.ExecuteNonQuery()
                End Using
            End If
        End Sub

        Public Sub Close()
            Base.Close()
        End Sub

        ''' <summary>Closes the connection, which stays usable: the program opens it again.</summary>
        Public Sub Dispose() Implements IDisposable.Dispose
            Base.Close()
        End Sub
    End Class

    ''' <summary>Fills and updates a DataSet through a SELECT whose ? marks are bound in order.</summary>
    Public Class OleDbDataAdapter
        Implements IDisposable

        Friend ReadOnly Base As SqliteDataAdapter

        Public Sub New(ByVal selectCommandText As String, ByVal selectConnection As OleDbConnection)
            Base = New SqliteDataAdapter(selectCommandText, selectConnection.Base)
        End Sub

        Public ReadOnly Property SelectCommand As SqliteCommand
            Get
                Return Base.SelectCommand
            End Get
        End Property

        Public Function Fill(ByVal dataSet As DataSet, ByVal srcTable As String) As Integer
            Return Base.Fill(dataSet, srcTable)
        End Function

        Public Function Update(ByVal dataSet As DataSet, ByVal srcTable As String) As Integer
            Return Base.Update(dataSet, srcTable)
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
            Base.Dispose()
        End Sub
    End Class

    ''' <summary>Gives an adapter the INSERT, UPDATE and DELETE commands built from its SELECT.</summary>
    Public Class OleDbCommandBuilder
        Implements IDisposable

        Private ReadOnly Base As SqliteCommandBuilder

        Public Sub New(ByVal adapter As OleDbDataAdapter)
            Base = New SqliteCommandBuilder(adapter.Base)
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Base.Dispose()
        End Sub
    End Class

End Namespace
