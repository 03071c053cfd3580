' Stand-in for System.Data.OleDb. Mono's OleDb throws "OleDb is not implemented" and the Access
' engine that the connection strings name is not to be had here, so these classes hand the
' program's SQL to SQLite through Mono.Data.Sqlite. Only the members that the program calls are
' here. The data file is the connection string's Data Source; a missing one is created by running
' the .sql script of the same name beside it.
Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Private inner As Global.Mono.Data.Sqlite.SqliteConnection
        Public Property ConnectionString As String

        Public Sub New(ByVal connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        Public ReadOnly Property State As ConnectionState
            Get
                If inner Is Nothing Then Return ConnectionState.Closed
                Return inner.State
            End Get
        End Property

        ''' <summary>The Data Source of the connection string, with |DataDirectory| resolved.</summary>
        Public ReadOnly Property DataFile As String
            Get
                Dim source As String = ""
                For Each part As String In ConnectionString.Split(";"c)
                    Dim pair() As String = part.Split(New Char() {"="c}, 2)
                    If pair.Length = 2 AndAlso pair(0).Trim().Equals("Data Source", StringComparison.OrdinalIgnoreCase) Then source = pair(1).Trim()
                Next
                Dim folder As Object = AppDomain.CurrentDomain.GetData("DataDirectory")
                If folder Is Nothing Then folder = AppDomain.CurrentDomain.BaseDirectory
                source = source.Replace("|DataDirectory|", CStr(folder) & "\")
                Return Global.System.IO.Path.GetFullPath(source.Replace("\"c, Global.System.IO.Path.DirectorySeparatorChar))
            End Get
        End Property

        ''' <summary>
        ''' Unlike the real OleDbConnection, which throws InvalidOperationException when Open is
        ''' called on an already open connection, this stub opens a new SQLite connection and drops
        ''' the reference to the old one.
        ''' </summary>
        Public Sub Open()
            Dim file As String = DataFile
            Dim isNew As Boolean = Not Global.System.IO.File.Exists(file)
            inner = New Global.Mono.Data.Sqlite.SqliteConnection("Data Source=" & file)
            inner.Open()
            If isNew Then
                Using create As Global.Mono.Data.Sqlite.SqliteCommand = inner.CreateCommand()
                    create.CommandText = Global.System.IO.File.ReadAllText(Global.System.IO.Path.ChangeExtension(file, ".sql"))
                    create.ExecuteNonQuery()
                End Using
            End If
        End Sub

        Public Sub Close()
            If inner IsNot Nothing Then inner.Close()
            inner = Nothing
        End Sub

        Friend Function CreateSqliteCommand() As Global.Mono.Data.Sqlite.SqliteCommand
            ' A command whose connection was never opened, or has been closed, fails here with a
            ' NullReferenceException. The real OleDbCommand throws InvalidOperationException when
            ' it is executed on a connection that is not open.
            Return inner.CreateCommand()
        End Function
    End Class

    Public Class OleDbParameter
        Public Property ParameterName As String
        Public Property Value As Object

        Public Sub New(ByVal name As String, ByVal value As Object)
            ParameterName = name
            Me.Value = value
        End Sub
    End Class

    ''' <summary>Parameters bind to the ? placeholders in the order they were added, as in OleDb.</summary>
    Public Class OleDbParameterCollection
        Inherits Global.System.Collections.ObjectModel.Collection(Of OleDbParameter)

        Public Function AddWithValue(ByVal parameterName As String, ByVal value As Object) As OleDbParameter
            Dim parameter As New OleDbParameter(parameterName, value)
            Add(parameter)
            Return parameter
        End Function
    End Class

    Public Class OleDbCommand
        Public Property CommandText As String
        Public Property CommandType As CommandType = CommandType.Text
        Public Property Connection As OleDbConnection
        Public ReadOnly Property Parameters As New OleDbParameterCollection

        Public Sub New()
        End Sub

        Public Sub New(ByVal commandText As String, ByVal connection As OleDbConnection)
            Me.CommandText = commandText
            Me.Connection = connection
        End Sub

        ''' <summary>Access joins strings with &amp;, which SQLite writes ||; quoted text is left as it is.</summary>
        Private Shared Function ToSqlite(ByVal sql As String) As String
            ' The real OleDb command hands CommandText to the provider unchanged. This stub
            ' rewrites it: splitting on single quotes leaves the unquoted text at even indexes.
            ' For example, ID & 'a&b' becomes ID || 'a&b', while a doubled quote inside a literal
            ' keeps the even/odd parity intact.
            Dim parts() As String = sql.Split("'"c)
            For i As Integer = 0 To parts.Length - 1 Step 2
                parts(i) = parts(i).Replace("&", "||")
            Next
            Return String.Join("'", parts)
        End Function

        Private Function Prepare() As Global.Mono.Data.Sqlite.SqliteCommand
            Dim command As Global.Mono.Data.Sqlite.SqliteCommand = Connection.CreateSqliteCommand()
            command.CommandText = ToSqlite(CommandText)
            For Each parameter As OleDbParameter In Parameters
                Dim value As Object = parameter.Value
                If value Is Nothing Then value = DBNull.Value
                command.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter(parameter.ParameterName, value))
            Next
            Return command
        End Function

        Public Function ExecuteReader() As OleDbDataReader
            Return New OleDbDataReader(Prepare().ExecuteReader())
        End Function

        Public Function ExecuteNonQuery() As Integer
            Using command As Global.Mono.Data.Sqlite.SqliteCommand = Prepare()
                Return command.ExecuteNonQuery()
            End Using
        End Function
    End Class

    Public Class OleDbDataAdapter
        Public Property SelectCommand As OleDbCommand

        Public Sub New()
        End Sub

        Public Sub New(ByVal selectCommandText As String, ByVal selectConnection As OleDbConnection)
            SelectCommand = New OleDbCommand(selectCommandText, selectConnection)
        End Sub

        ''' <summary>Adds the rows of the select command to the table, opening the connection for the call if it is closed.</summary>
        Public Function Fill(ByVal dataTable As DataTable) As Integer
            Dim connection As OleDbConnection = SelectCommand.Connection
            Dim wasClosed As Boolean = connection.State <> ConnectionState.Open
            If wasClosed Then connection.Open()
            Try
                Dim before As Integer = dataTable.Rows.Count
                Using reader As OleDbDataReader = SelectCommand.ExecuteReader()
                    dataTable.Load(reader)
                End Using
                Return dataTable.Rows.Count - before
            Finally
                If wasClosed Then connection.Close()
            End Try
        End Function
    End Class

    ''' <summary>Hands every call to the SQLite reader underneath.</summary>
    Public Class OleDbDataReader
        Inherits Global.System.Data.Common.DbDataReader

        Private ReadOnly inner As Global.System.Data.Common.DbDataReader

        Friend Sub New(ByVal inner As Global.System.Data.Common.DbDataReader)
            Me.inner = inner
        End Sub

        Public Overrides ReadOnly Property Depth As Integer
            Get
                Return inner.Depth
            End Get
        End Property
        Public Overrides ReadOnly Property FieldCount As Integer
            Get
                Return inner.FieldCount
            End Get
        End Property
        Public Overrides ReadOnly Property HasRows As Boolean
            Get
                Return inner.HasRows
            End Get
        End Property
        Public Overrides ReadOnly Property IsClosed As Boolean
            Get
                Return inner.IsClosed
            End Get
        End Property
        Public Overrides ReadOnly Property RecordsAffected As Integer
            Get
                Return inner.RecordsAffected
            End Get
        End Property
        Default Public Overloads Overrides ReadOnly Property Item(ByVal ordinal As Integer) As Object
            Get
                Return inner(ordinal)
            End Get
        End Property
        Default Public Overloads Overrides ReadOnly Property Item(ByVal name As String) As Object
            Get
                Return inner(name)
            End Get
        End Property
        Public Overrides Sub Close()
            inner.Close()
        End Sub
        ''' <summary>
        ''' Without key information, as OleDb's reader gives it unless asked for keys, so that
        ''' DataTable.Load keeps every row of a join instead of merging rows by a table's key.
        ''' </summary>
        Public Overrides Function GetSchemaTable() As DataTable
            Dim schema As DataTable = inner.GetSchemaTable()
            For Each row As DataRow In schema.Rows
                row("IsKey") = False
                row("IsUnique") = False
            Next
            Return schema
        End Function
        Public Overrides Function Read() As Boolean
            Return inner.Read()
        End Function
        Public Overrides Function NextResult() As Boolean
            Return inner.NextResult()
        End Function
        Public Overrides Function GetBoolean(ByVal ordinal As Integer) As Boolean
            Return inner.GetBoolean(ordinal)
        End Function
        Public Overrides Function GetByte(ByVal ordinal As Integer) As Byte
            Return inner.GetByte(ordinal)
        End Function
        Public Overrides Function GetBytes(ByVal ordinal As Integer, ByVal dataOffset As Long, ByVal buffer() As Byte, ByVal bufferOffset As Integer, ByVal length As Integer) As Long
            Return inner.GetBytes(ordinal, dataOffset, buffer, bufferOffset, length)
        End Function
        Public Overrides Function GetChar(ByVal ordinal As Integer) As Char
            Return inner.GetChar(ordinal)
        End Function
        Public Overrides Function GetChars(ByVal ordinal As Integer, ByVal dataOffset As Long, ByVal buffer() As Char, ByVal bufferOffset As Integer, ByVal length As Integer) As Long
            Return inner.GetChars(ordinal, dataOffset, buffer, bufferOffset, length)
        End Function
        Public Overrides Function GetDataTypeName(ByVal ordinal As Integer) As String
            Return inner.GetDataTypeName(ordinal)
        End Function
        Public Overrides Function GetDateTime(ByVal ordinal As Integer) As Date
            Return inner.GetDateTime(ordinal)
        End Function
        Public Overrides Function GetDecimal(ByVal ordinal As Integer) As Decimal
            Return inner.GetDecimal(ordinal)
        End Function
        Public Overrides Function GetDouble(ByVal ordinal As Integer) As Double
            Return inner.GetDouble(ordinal)
        End Function
        Public Overrides Function GetEnumerator() As Global.System.Collections.IEnumerator
            Return inner.GetEnumerator()
        End Function
        Public Overrides Function GetFieldType(ByVal ordinal As Integer) As Type
            Return inner.GetFieldType(ordinal)
        End Function
        Public Overrides Function GetFloat(ByVal ordinal As Integer) As Single
            Return inner.GetFloat(ordinal)
        End Function
        Public Overrides Function GetGuid(ByVal ordinal As Integer) As Guid
            Return inner.GetGuid(ordinal)
        End Function
        Public Overrides Function GetInt16(ByVal ordinal As Integer) As Short
            Return inner.GetInt16(ordinal)
        End Function
        Public Overrides Function GetInt32(ByVal ordinal As Integer) As Integer
            Return inner.GetInt32(ordinal)
        End Function
        Public Overrides Function GetInt64(ByVal ordinal As Integer) As Long
            Return inner.GetInt64(ordinal)
        End Function
        Public Overrides Function GetName(ByVal ordinal As Integer) As String
            Return inner.GetName(ordinal)
        End Function
        Public Overrides Function GetOrdinal(ByVal name As String) As Integer
            Return inner.GetOrdinal(name)
        End Function
        Public Overrides Function GetString(ByVal ordinal As Integer) As String
            Return inner.GetString(ordinal)
        End Function
        Public Overrides Function GetValue(ByVal ordinal As Integer) As Object
            Return inner.GetValue(ordinal)
        End Function
        Public Overrides Function GetValues(ByVal values() As Object) As Integer
            Return inner.GetValues(values)
        End Function
        Public Overrides Function IsDBNull(ByVal ordinal As Integer) As Boolean
            Return inner.IsDBNull(ordinal)
        End Function
    End Class

End Namespace
