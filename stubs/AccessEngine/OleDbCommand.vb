' Stands in for the Access OLE DB provider's command (System.Data.OleDb.OleDbCommand): the Access SQL is turned
' into SQLite's and run through Mono.Data.Sqlite, with the parameters bound by position as OleDb binds them.
Imports System.Data.Common
Imports System.Globalization
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbCommand
        Inherits DbCommand

        Private _connection As OleDbConnection
        Private ReadOnly _parameters As New OleDbParameterCollection()
        Private _commandText As String = ""
        Private _commandType As CommandType = Global.System.Data.CommandType.Text
        Private _commandTimeout As Integer = 30
        Private _updatedRowSource As UpdateRowSource = UpdateRowSource.Both
        Private _designTimeVisible As Boolean = True

        Public Sub New()
        End Sub

        Public Sub New(cmdText As String, connection As OleDbConnection)
            _commandText = cmdText
            _connection = connection
        End Sub

        Public Overrides Property CommandText As String
            Get
                Return _commandText
            End Get
            Set(value As String)
                _commandText = value
            End Set
        End Property

        ''' <summary>
        ''' The command type is stored but Build treats every command as text, while OleDb runs
        ''' StoredProcedure and TableDirect commands differently.
        ''' </summary>
        Public Overrides Property CommandType As CommandType
            Get
                Return _commandType
            End Get
            Set(value As CommandType)
                _commandType = value
            End Set
        End Property

        ''' <summary>
        ''' The timeout is stored but never passed to the SQLite command, so unlike OleDb no command
        ''' is stopped when it runs out.
        ''' </summary>
        Public Overrides Property CommandTimeout As Integer
            Get
                Return _commandTimeout
            End Get
            Set(value As Integer)
                _commandTimeout = value
            End Set
        End Property

        Public Overrides Property UpdatedRowSource As UpdateRowSource
            Get
                Return _updatedRowSource
            End Get
            Set(value As UpdateRowSource)
                _updatedRowSource = value
            End Set
        End Property

        Public Overrides Property DesignTimeVisible As Boolean
            Get
                Return _designTimeVisible
            End Get
            Set(value As Boolean)
                _designTimeVisible = value
            End Set
        End Property

        Public Shadows Property Connection As OleDbConnection
            Get
                Return _connection
            End Get
            Set(value As OleDbConnection)
                _connection = value
            End Set
        End Property

        Protected Overrides Property DbConnection As DbConnection
            Get
                Return _connection
            End Get
            Set(value As DbConnection)
                _connection = CType(value, OleDbConnection)
            End Set
        End Property

        ''' <summary>
        ''' Transactions are not supported here: the getter always gives Nothing and setting any
        ''' transaction throws NotSupportedException, while OleDb takes the transaction begun on its
        ''' connection.
        ''' </summary>
        Protected Overrides Property DbTransaction As DbTransaction
            Get
                Return Nothing
            End Get
            Set(value As DbTransaction)
                If value IsNot Nothing Then Throw New NotSupportedException()
            End Set
        End Property

        Public Shadows ReadOnly Property Parameters As OleDbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection As DbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        ''' <summary>
        ''' An empty body: unlike OleDb, which tries to cancel the running command, this does
        ''' nothing.
        ''' </summary>
        Public Overrides Sub Cancel()
        End Sub

        ''' <summary>
        ''' An empty body, while OleDb prepares the command on the data source.
        ''' </summary>
        Public Overrides Sub Prepare()
        End Sub

        Protected Overrides Function CreateDbParameter() As DbParameter
            Return New OleDbParameter()
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            Using command = Build()
                Try
                    Return command.ExecuteNonQuery()
                Catch ex As SqliteException
                    ' A split ALTER TABLE runs as a whole, as Access runs it: undo the columns already done.
                    If command.CommandText.StartsWith("SAVEPOINT") Then
                        Using undo As New SqliteCommand("ROLLBACK TO oledb; RELEASE oledb", command.Connection)
                            undo.ExecuteNonQuery()
                        End Using
                    End If
                    Throw New OleDbException(ex.Message, ex)
                End Try
            End Using
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Using reader = ExecuteReader()
                Return If(reader.Read(), reader.GetValue(0), Nothing)
            End Using
        End Function

        Protected Overrides Function ExecuteDbDataReader(behavior As CommandBehavior) As DbDataReader
            Dim command = Build()
            Try
                Return New OleDbDataReader(command, command.ExecuteReader(behavior), _connection.Readers)
            Catch ex As SqliteException
                command.Dispose()
                Throw New OleDbException(ex.Message, ex)
            End Try
        End Function

        Private Function Build() As SqliteCommand
            If _connection Is Nothing OrElse _connection.State <> ConnectionState.Open Then
                Throw New InvalidOperationException("The command needs an open connection.")
            End If
            Dim command As New SqliteCommand(Translate(_commandText), _connection.Inner)
            For Each p As OleDbParameter In _parameters
                ' Only each parameter's value is passed on, and its type, size and direction are
                ' ignored, so output parameters get no value back as they would from OleDb.
                command.Parameters.Add(New SqliteParameter() With {.Value = ToSqlite(p.Value)})
            Next
            Return command
        End Function

        ' Dates are stored as text that sorts and compares as a date; Decimal as its exact text, which a
        ' CURRENCY column takes as a number; Boolean as 1/0.
        Private Shared Function ToSqlite(value As Object) As Object
            If TypeOf value Is Date Then Return CDate(value).ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture)
            If TypeOf value Is Decimal Then Return CDec(value).ToString(CultureInfo.InvariantCulture)
            If TypeOf value Is Boolean Then Return If(CBool(value), 1, 0)
            Return If(value, DBNull.Value)
        End Function

        ' Access SQL to SQLite's: each ? or @name outside quotes becomes a positional ?; in CREATE TABLE and
        ' ALTER TABLE an IDENTITY key becomes an auto-numbered key and MEMO becomes TEXT, and an ALTER TABLE
        ' that adds or drops several columns becomes one ALTER TABLE per column.
        Private Shared Function Translate(sql As String) As String
            Dim text As New Text.StringBuilder()
            Dim closing = ChrW(0)
            Dim i = 0
            While i < sql.Length
                Dim ch = sql(i)
                If closing <> ChrW(0) Then
                    If ch = closing Then closing = ChrW(0)
                ElseIf ch = "'"c OrElse ch = """"c OrElse ch = "`"c Then
                    closing = ch
                ElseIf ch = "["c Then
                    closing = "]"c
                ElseIf ch = "@"c Then
                    ch = "?"c
                    While i + 1 < sql.Length AndAlso (Char.IsLetterOrDigit(sql(i + 1)) OrElse sql(i + 1) = "_"c)
                        i += 1
                    End While
                End If
                text.Append(ch)
                i += 1
            End While
            sql = text.ToString()

            Dim options = RegexOptions.IgnoreCase Or RegexOptions.Singleline
            Dim m = Regex.Match(sql, "^\s*ALTER\s+TABLE\s+(\[[^\]]*\]|\S+)\s+(ADD|DROP)\s+(?:COLUMN\s+)?(.*?)[\s;]*$", options)
            If m.Success Then
                Dim alters = SplitList(m.Groups(3).Value).Select(Function(c) "ALTER TABLE " & m.Groups(1).Value & " " & m.Groups(2).Value & " COLUMN " & ColumnDef(c)).ToList()
                Return If(alters.Count = 1, alters(0), "SAVEPOINT oledb; " & String.Join("; ", alters) & "; RELEASE oledb")
            End If
            m = Regex.Match(sql, "^\s*CREATE\s+TABLE\s+(\[[^\]]*\]|\S+)\s*\((.*)\)[\s;]*$", options)
            If m.Success Then Return "CREATE TABLE " & m.Groups(1).Value & " (" & String.Join(", ", SplitList(m.Groups(2).Value).Select(AddressOf ColumnDef)) & ")"
            Return sql
        End Function

        Private Shared Function ColumnDef(definition As String) As String
            definition = Regex.Replace(definition, "^(\[[^\]]*\]|\S+)\s+INT\s+IDENTITY\s*\(\s*\d+\s*,\s*\d+\s*\)\s*PRIMARY\s+KEY", "$1 INTEGER PRIMARY KEY AUTOINCREMENT", RegexOptions.IgnoreCase)
            Return Regex.Replace(definition, "^(\[[^\]]*\]|\S+)\s+MEMO\b", "$1 TEXT", RegexOptions.IgnoreCase)
        End Function

        ' Splits "a T, b T(1,2)" at the commas outside brackets and parentheses.
        Private Shared Function SplitList(list As String) As List(Of String)
            Dim parts As New List(Of String)
            Dim depth = 0
            Dim start = 0
            For i = 0 To list.Length - 1
                Select Case list(i)
                    Case "("c, "["c
                        depth += 1
                    Case ")"c, "]"c
                        depth -= 1
                    Case ","c
                        If depth = 0 Then
                            parts.Add(list.Substring(start, i - start).Trim())
                            start = i + 1
                        End If
                End Select
            Next
            parts.Add(list.Substring(start).Trim())
            Return parts
        End Function
    End Class

End Namespace
