' Stands in for the Access OLE DB provider (System.Data.OleDb): the file named by "Data Source=" is a SQLite
' database, and the work is handed to SQLite through Mono.Data.Sqlite.
Imports System.Data.Common
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Inherits DbConnection

        Private _connectionString As String = ""
        Friend Inner As SqliteConnection
        Friend ReadOnly Readers As New List(Of OleDbDataReader)

        Public Sub New()
        End Sub

        Public Sub New(connectionString As String)
            _connectionString = connectionString
        End Sub

        Public Overrides Property ConnectionString As String
            Get
                Return _connectionString
            End Get
            Set(value As String)
                _connectionString = If(value, "")
            End Set
        End Property

        ' Only Data Source counts; Provider, the database password and the rest mean nothing to SQLite.
        Public Overrides ReadOnly Property DataSource As String
            Get
                For Each part In _connectionString.Split(";"c)
                    Dim eq = part.IndexOf("="c)
                    If eq > 0 AndAlso String.Equals(part.Substring(0, eq).Trim(), "Data Source", StringComparison.OrdinalIgnoreCase) Then
                        Return part.Substring(eq + 1).Trim().Trim(""""c, "'"c).Replace("|DataDirectory|", If(TryCast(AppDomain.CurrentDomain.GetData("DataDirectory"), String), IO.Path.GetDirectoryName(GetType(OleDbConnection).Assembly.Location))).Replace("\"c, "/"c)
                    End If
                Next
                Return ""
            End Get
        End Property

        Public Overrides ReadOnly Property Database As String
            Get
                Return ""
            End Get
        End Property

        ''' <summary>
        ''' Gives the SQLite library's version, not the version OleDb reports for the data source.
        ''' </summary>
        Public Overrides ReadOnly Property ServerVersion As String
            Get
                Return SqliteConnection.SQLiteVersion
            End Get
        End Property

        Public Overrides ReadOnly Property State As ConnectionState
            Get
                Return If(Inner Is Nothing, ConnectionState.Closed, Inner.State)
            End Get
        End Property

        ' As with Access, a missing file is an error, not a new empty database.
        Public Overrides Sub Open()
            If State <> ConnectionState.Closed Then Throw New InvalidOperationException("The connection is already open.")
            Dim file = DataSource
            If Not IO.File.Exists(file) Then Throw New OleDbException("Could not find file '" & file & "'.", Nothing)
            Inner = New SqliteConnection("Data Source=" & file)
            Inner.Open()
        End Sub

        Public Overrides Sub Close()
            For Each reader In Readers.ToArray()
                reader.Close()
            Next
            If Inner IsNot Nothing Then Inner.Dispose()
            Inner = Nothing
        End Sub

        Public Overrides Sub ChangeDatabase(databaseName As String)
            Throw New NotSupportedException()
        End Sub

        ''' <summary>
        ''' Throws NotSupportedException, while OleDb starts a transaction here.
        ''' </summary>
        Protected Overrides Function BeginDbTransaction(isolationLevel As IsolationLevel) As DbTransaction
            Throw New NotSupportedException()
        End Function

        Protected Overrides Function CreateDbCommand() As DbCommand
            Return New OleDbCommand("", Me)
        End Function

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then Close()
            MyBase.Dispose(disposing)
        End Sub
    End Class

    Public NotInheritable Class OleDbException
        Inherits DbException

        Friend Sub New(message As String, inner As Exception)
            MyBase.New(message, inner)
        End Sub
    End Class

End Namespace
