' Stands in for the Access OLE DB provider's reader (System.Data.OleDb.OleDbDataReader) over a
' Mono.Data.Sqlite reader: each column comes back as the CLR type its declared Access type stands for.
Imports System.Data.Common
Imports System.Globalization
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbDataReader
        Inherits DbDataReader

        Private ReadOnly _reader As SqliteDataReader
        Private ReadOnly _command As SqliteCommand
        Private ReadOnly _open As List(Of OleDbDataReader)

        ' The reader closes its command, and its connection closes it if the program doesn't, so that no SQLite
        ' statement is left to the finalizer thread (freeing it there while the program works crashes Mono).
        Friend Sub New(command As SqliteCommand, reader As SqliteDataReader, open As List(Of OleDbDataReader))
            _command = command
            _reader = reader
            _open = open
            _open.Add(Me)
        End Sub

        ' The type a column's declared type stands for; Nothing for an expression or an unknown type.
        Private Function Declared(i As Integer) As Type
            Dim name = If(_reader.GetDataTypeName(i), "").ToUpperInvariant()
            If name.Contains("(") Then name = name.Substring(0, name.IndexOf("("c))
            Select Case name.Trim()
                Case "INTEGER", "INT", "LONG", "NUMBER"
                    Return GetType(Integer)
                Case "CURRENCY"
                    Return GetType(Decimal)
                Case "DOUBLE"
                    Return GetType(Double)
                Case "DATETIME"
                    Return GetType(Date)
                Case "BIT"
                    Return GetType(Boolean)
                Case "TEXT", "MEMO", "CHAR"
                    Return GetType(String)
                Case "LONGBINARY"
                    Return GetType(Byte())
            End Select
            Return Nothing
        End Function

        Public Overrides Function GetFieldType(i As Integer) As Type
            Return If(Declared(i), _reader.GetFieldType(i))
        End Function

        Public Overrides Function GetValue(i As Integer) As Object
            If _reader.IsDBNull(i) Then Return DBNull.Value
            Dim value = _reader.GetValue(i)
            Dim type = Declared(i)
            If type Is Nothing OrElse type Is value.GetType() Then Return value
            Return Convert.ChangeType(value, type, CultureInfo.InvariantCulture)
        End Function

        Public Overrides Function GetValues(values() As Object) As Integer
            Dim n = Math.Min(values.Length, FieldCount)
            For i = 0 To n - 1
                values(i) = GetValue(i)
            Next
            Return n
        End Function

        Public Overrides Function GetSchemaTable() As DataTable
            Dim table = _reader.GetSchemaTable()
            For i = 0 To table.Rows.Count - 1
                table.Rows(i)("DataType") = GetFieldType(i)
            Next
            Return table
        End Function

        Default Public Overrides ReadOnly Property Item(ordinal As Integer) As Object
            Get
                Return GetValue(ordinal)
            End Get
        End Property

        Default Public Overrides ReadOnly Property Item(name As String) As Object
            Get
                Return GetValue(GetOrdinal(name))
            End Get
        End Property

        Public Overrides ReadOnly Property Depth As Integer
            Get
                Return _reader.Depth
            End Get
        End Property

        Public Overrides ReadOnly Property FieldCount As Integer
            Get
                Return _reader.FieldCount
            End Get
        End Property

        Public Overrides ReadOnly Property HasRows As Boolean
            Get
                Return _reader.HasRows
            End Get
        End Property

        Public Overrides ReadOnly Property IsClosed As Boolean
            Get
                Return _reader.IsClosed
            End Get
        End Property

        Public Overrides ReadOnly Property RecordsAffected As Integer
            Get
                Return _reader.RecordsAffected
            End Get
        End Property

        Public Overrides Sub Close()
            _reader.Close()
            _command.Dispose()
            _open.Remove(Me)
        End Sub

        Public Overrides Function Read() As Boolean
            Return _reader.Read()
        End Function

        Public Overrides Function NextResult() As Boolean
            Return _reader.NextResult()
        End Function

        Public Overrides Function IsDBNull(i As Integer) As Boolean
            Return _reader.IsDBNull(i)
        End Function

        Public Overrides Function GetName(i As Integer) As String
            Return _reader.GetName(i)
        End Function

        Public Overrides Function GetOrdinal(name As String) As Integer
            Return _reader.GetOrdinal(name)
        End Function

        Public Overrides Function GetDataTypeName(i As Integer) As String
            Return _reader.GetDataTypeName(i)
        End Function

        Public Overrides Function GetEnumerator() As IEnumerator
            Return New DbEnumerator(Me)
        End Function

        ''' <summary>
        ''' The typed getters convert through the VB conversion operators, so GetInt32 on a Double
        ''' 2.5 gives 2 (rounding to even) and on the text "12" gives 12, while OleDb does no
        ''' conversion and throws InvalidCastException unless the value already has that type.
        ''' </summary>
        Public Overrides Function GetBoolean(i As Integer) As Boolean
            Return CBool(GetValue(i))
        End Function

        Public Overrides Function GetByte(i As Integer) As Byte
            Return CByte(GetValue(i))
        End Function

        Public Overrides Function GetBytes(i As Integer, fieldOffset As Long, buffer() As Byte, bufferoffset As Integer, length As Integer) As Long
            Return _reader.GetBytes(i, fieldOffset, buffer, bufferoffset, length)
        End Function

        Public Overrides Function GetChar(i As Integer) As Char
            Return CChar(GetValue(i))
        End Function

        Public Overrides Function GetChars(i As Integer, fieldoffset As Long, buffer() As Char, bufferoffset As Integer, length As Integer) As Long
            Return _reader.GetChars(i, fieldoffset, buffer, bufferoffset, length)
        End Function

        Public Overrides Function GetDateTime(i As Integer) As Date
            Return CDate(GetValue(i))
        End Function

        Public Overrides Function GetDecimal(i As Integer) As Decimal
            Return CDec(GetValue(i))
        End Function

        Public Overrides Function GetDouble(i As Integer) As Double
            Return CDbl(GetValue(i))
        End Function

        Public Overrides Function GetFloat(i As Integer) As Single
            Return CSng(GetValue(i))
        End Function

        Public Overrides Function GetGuid(i As Integer) As Guid
            Return _reader.GetGuid(i)
        End Function

        Public Overrides Function GetInt16(i As Integer) As Short
            Return CShort(GetValue(i))
        End Function

        Public Overrides Function GetInt32(i As Integer) As Integer
            Return CInt(GetValue(i))
        End Function

        Public Overrides Function GetInt64(i As Integer) As Long
            Return CLng(GetValue(i))
        End Function

        Public Overrides Function GetString(i As Integer) As String
            Return CStr(GetValue(i))
        End Function
    End Class

End Namespace
