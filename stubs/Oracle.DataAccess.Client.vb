' Stand-in for Oracle.DataAccess.Client (the Oracle data provider), which can't be had here.
' A thin layer over Npgsql: the PostgreSQL server on this machine takes the Oracle server's place.
' Oracle's "(+)" outer joins are turned into LEFT JOINs, and column names come back upper-case as
' Oracle returns them. NVL and DECODE are SQL functions that stubs/db/functions.sql creates.
Imports System.Collections
Imports System.Data.Common
Imports System.Text.RegularExpressions
Imports Npgsql

Namespace Oracle.DataAccess.Client

    Public Class OracleConnection

        Friend ReadOnly Inner As NpgsqlConnection

        ''' <summary>
        ''' The connection string goes to Npgsql as it stands, so it has to be one Npgsql
        ''' understands, not an Oracle one.
        ''' </summary>
        Public Sub New(ByVal connectionString As String)
            Inner = New NpgsqlConnection(connectionString)
        End Sub

        Public ReadOnly Property State As ConnectionState
            Get
                Return Inner.State
            End Get
        End Property

        Public Sub Open()
            Inner.Open()
        End Sub

        Public Sub Close()
            Inner.Close()
        End Sub
    End Class

    Public Class OracleParameterCollection
        Friend ReadOnly Items As New List(Of KeyValuePair(Of String, Object))

        ''' <summary>
        ''' Each value is kept under its name and bound by that name through Npgsql. ODP.NET binds
        ''' by position unless BindByName is set. Add returns nothing here, where the real
        ''' collection returns the new OracleParameter.
        ''' </summary>
        Public Sub Add(ByVal name As String, ByVal value As Object)
            Items.Add(New KeyValuePair(Of String, Object)(name, If(value, DBNull.Value)))
        End Sub
    End Class

    Public Class OracleCommand

        Public Property CommandText As String
        Public Property Connection As OracleConnection
        Public ReadOnly Property Parameters As New OracleParameterCollection

        Public Sub New()
        End Sub

        Public Sub New(ByVal commandText As String, ByVal connection As OracleConnection)
            Me.CommandText = commandText
            Me.Connection = connection
        End Sub

        ' The Npgsql command of the last run, freed by Dispose.
        Private mBuilt As NpgsqlCommand

        Private Function Build() As NpgsqlCommand
            mBuilt = New NpgsqlCommand(ToPostgres(CommandText), Connection.Inner)
            For Each p In Parameters.Items
                mBuilt.Parameters.AddWithValue(p.Key, p.Value)
            Next
            Return mBuilt
        End Function

        Public Sub Dispose()
            If mBuilt IsNot Nothing Then mBuilt.Dispose()
        End Sub

        Public Function ExecuteReader() As OracleDataReader
            Return New OracleDataReader(Build().ExecuteReader())
        End Function

        ''' <summary>
        ''' Values come back in the types Npgsql gives for the PostgreSQL columns, for example Int32
        ''' for integer. ODP.NET gives Decimal for an Oracle NUMBER.
        ''' </summary>
        Public Function ExecuteScalar() As Object
            Return Build().ExecuteScalar()
        End Function

        ''' <summary>Turns "and X = B.COL(+)" conditions into LEFT JOIN ... ON clauses of table B.</summary>
        Private Shared Function ToPostgres(ByVal sql As String) As String
            ' Only a condition of the form "where X = alias.COL(+)" or "and X = alias.COL(+)" is
            ' rewritten. A (+) on the left-hand column, and any other Oracle-only syntax, reaches
            ' PostgreSQL unchanged, whereas the Oracle server accepts it.
            If Not sql.Contains("(+)") Then Return sql
            Dim onClauses As New Dictionary(Of String, List(Of String))(StringComparer.OrdinalIgnoreCase)
            Dim outer As New Regex("(\bwhere\s+|\band\s+)([\w.]+)\s*=\s*(\w+)\.(\w+)\s*\(\+\)", RegexOptions.IgnoreCase)
            sql = outer.Replace(sql, Function(m)
                                         Dim alias1 = m.Groups(3).Value
                                         If Not onClauses.ContainsKey(alias1) Then onClauses(alias1) = New List(Of String)
                                         onClauses(alias1).Add(m.Groups(2).Value & " = " & alias1 & "." & m.Groups(4).Value)
                                         Return If(m.Groups(1).Value.ToLower.StartsWith("where"), "where 1 = 1 ", "")
                                     End Function)
            ' Only the first "from ... where" is rebuilt, and every outer-join condition found
            ' above is put under its tables. The table list is split on commas, so a comma inside
            ' a subquery or a function call in that list cuts it apart.
            Dim from As New Regex("\bfrom\s+(.+?)\s+where\b", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
            Return from.Replace(sql, Function(m)
                                         Dim inner As New List(Of String)
                                         Dim joins As New List(Of String)
                                         For Each t In m.Groups(1).Value.Split(","c)
                                             Dim parts = t.Trim.Split({" "c}, StringSplitOptions.RemoveEmptyEntries)
                                             Dim alias1 = parts(parts.Length - 1)
                                             If onClauses.ContainsKey(alias1) Then
                                                 joins.Add(" LEFT JOIN " & t.Trim & " ON " & String.Join(" AND ", onClauses(alias1)))
                                             Else
                                                 inner.Add(t.Trim)
                                             End If
                                         Next
                                         Return "from " & String.Join(" CROSS JOIN ", inner) & String.Join("", joins) & " where"
                                     End Function, 1)
        End Function
    End Class

    ''' <summary>Hands on Npgsql's reader, with the column names upper-case.</summary>
    Public Class OracleDataReader
        Inherits DbDataReader

        Private ReadOnly mInner As DbDataReader

        Friend Sub New(ByVal inner As DbDataReader)
            mInner = inner
        End Sub

        Public Overrides Function GetName(ordinal As Integer) As String
            Return mInner.GetName(ordinal).ToUpperInvariant()
        End Function

        Public Overrides Function GetSchemaTable() As DataTable
            Dim schema = mInner.GetSchemaTable()
            If schema Is Nothing Then Return Nothing
            For Each row As DataRow In schema.Rows
                row("ColumnName") = row("ColumnName").ToString.ToUpperInvariant()
                ' The names and keys of the base tables are the server's business, not the caller's.
                row("IsKey") = False
                row("IsUnique") = False
            Next
            Return schema
        End Function

        Public Overrides Function GetOrdinal(name As String) As Integer
            Return mInner.GetOrdinal(name)
        End Function

        Public Overrides Sub Close()
            mInner.Close()
        End Sub

        Public Overrides ReadOnly Property Depth As Integer
            Get
                Return mInner.Depth
            End Get
        End Property
        Public Overrides ReadOnly Property FieldCount As Integer
            Get
                Return mInner.FieldCount
            End Get
        End Property
        Public Overrides ReadOnly Property HasRows As Boolean
            Get
                Return mInner.HasRows
            End Get
        End Property
        Public Overrides ReadOnly Property IsClosed As Boolean
            Get
                Return mInner.IsClosed
            End Get
        End Property
        Public Overrides ReadOnly Property RecordsAffected As Integer
            Get
                Return mInner.RecordsAffected
            End Get
        End Property
        Default Public Overrides ReadOnly Property Item(ordinal As Integer) As Object
            Get
                Return mInner.GetValue(ordinal)
            End Get
        End Property
        Default Public Overrides ReadOnly Property Item(name As String) As Object
            Get
                Return mInner.GetValue(GetOrdinal(name))
            End Get
        End Property
        Public Overrides Function Read() As Boolean
            Return mInner.Read()
        End Function
        Public Overrides Function NextResult() As Boolean
            Return mInner.NextResult()
        End Function
        Public Overrides Function GetValue(ordinal As Integer) As Object
            Return mInner.GetValue(ordinal)
        End Function
        Public Overrides Function GetValues(values() As Object) As Integer
            Return mInner.GetValues(values)
        End Function
        Public Overrides Function IsDBNull(ordinal As Integer) As Boolean
            Return mInner.IsDBNull(ordinal)
        End Function
        Public Overrides Function GetFieldType(ordinal As Integer) As Type
            Return mInner.GetFieldType(ordinal)
        End Function
        Public Overrides Function GetDataTypeName(ordinal As Integer) As String
            Return mInner.GetDataTypeName(ordinal)
        End Function
        Public Overrides Function GetBoolean(ordinal As Integer) As Boolean
            Return mInner.GetBoolean(ordinal)
        End Function
        Public Overrides Function GetByte(ordinal As Integer) As Byte
            Return mInner.GetByte(ordinal)
        End Function
        Public Overrides Function GetBytes(ordinal As Integer, dataOffset As Long, buffer() As Byte, bufferOffset As Integer, length As Integer) As Long
            Return mInner.GetBytes(ordinal, dataOffset, buffer, bufferOffset, length)
        End Function
        Public Overrides Function GetChar(ordinal As Integer) As Char
            Return mInner.GetChar(ordinal)
        End Function
        Public Overrides Function GetChars(ordinal As Integer, dataOffset As Long, buffer() As Char, bufferOffset As Integer, length As Integer) As Long
            Return mInner.GetChars(ordinal, dataOffset, buffer, bufferOffset, length)
        End Function
        Public Overrides Function GetDateTime(ordinal As Integer) As Date
            Return mInner.GetDateTime(ordinal)
        End Function
        Public Overrides Function GetDecimal(ordinal As Integer) As Decimal
            Return mInner.GetDecimal(ordinal)
        End Function
        Public Overrides Function GetDouble(ordinal As Integer) As Double
            Return mInner.GetDouble(ordinal)
        End Function
        Public Overrides Function GetFloat(ordinal As Integer) As Single
            Return mInner.GetFloat(ordinal)
        End Function
        Public Overrides Function GetGuid(ordinal As Integer) As Guid
            Return mInner.GetGuid(ordinal)
        End Function
        Public Overrides Function GetInt16(ordinal As Integer) As Short
            Return mInner.GetInt16(ordinal)
        End Function
        Public Overrides Function GetInt32(ordinal As Integer) As Integer
            Return mInner.GetInt32(ordinal)
        End Function
        Public Overrides Function GetInt64(ordinal As Integer) As Long
            Return mInner.GetInt64(ordinal)
        End Function
        Public Overrides Function GetString(ordinal As Integer) As String
            Return mInner.GetString(ordinal)
        End Function
        Public Overrides Function GetEnumerator() As IEnumerator
            Return mInner.GetEnumerator()
        End Function
    End Class

End Namespace
