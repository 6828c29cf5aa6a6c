' SQL Server stand-in (stubs/): an ADO.NET provider over SQLite (Mono.Data.Sqlite) that runs the
' program's T-SQL by translating, outside string literals, what SQLite lacks. A new database
' file is made from Schema.sql beside the program. It is registered in stubs/App.config.

Public NotInheritable Class StubFactory
    Inherits DbProviderFactory
    Public Shared ReadOnly Instance As New StubFactory

    ''' <summary>
    ''' Only connections and data adapters come from this factory; its other Create methods keep
    ''' DbProviderFactory's Nothing, where SqlClientFactory gives objects.
    ''' </summary>
    Public Overrides Function CreateConnection() As DbConnection
        Return New StubConnection
    End Function

    Public Overrides Function CreateDataAdapter() As DbDataAdapter
        Return New StubDataAdapter
    End Function
End Class

Public Class StubDataAdapter
    Inherits DbDataAdapter
End Class

Public Class StubConnection
    Inherits DbConnection
    Friend ReadOnly Inner As New SqliteConnection

    Public Overrides Property ConnectionString As String
        Get
            Return Inner.ConnectionString
        End Get
        Set(value As String)
            Inner.ConnectionString = value
        End Set
    End Property

    ''' <summary>Opens the file; a new one gets the tables of Schema.sql.</summary>
    Public Overrides Sub Open()
        ' A missing database file is created and given Schema.sql's tables here, unlike
        ' SqlConnection.Open, which needs an existing database.
        Dim IsNew As Boolean = Not IO.File.Exists(New SqliteConnectionStringBuilder(ConnectionString).DataSource)
        Inner.Open()
        If IsNew Then
            Using Cmd = CreateCommand()
                Cmd.CommandText = IO.File.ReadAllText(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Schema.sql"))
                Cmd.ExecuteNonQuery()
            End Using
        End If
    End Sub

    Public Overrides Sub Close()
        Inner.Close()
    End Sub

    Public Overrides ReadOnly Property Database As String
        Get
            Return Inner.Database
        End Get
    End Property

    Public Overrides ReadOnly Property DataSource As String
        Get
            Return Inner.DataSource
        End Get
    End Property

    Public Overrides ReadOnly Property ServerVersion As String
        Get
            Return Inner.ServerVersion
        End Get
    End Property

    Public Overrides ReadOnly Property State As ConnectionState
        Get
            Return Inner.State
        End Get
    End Property

    Public Overrides Sub ChangeDatabase(databaseName As String)
        Inner.ChangeDatabase(databaseName)
    End Sub

    Protected Overrides Function BeginDbTransaction(isolationLevel As IsolationLevel) As DbTransaction
        Return Inner.BeginTransaction(isolationLevel)
    End Function

    Protected Overrides Function CreateDbCommand() As DbCommand
        Return New StubCommand(Inner.CreateCommand()) With {.Connection = Me}
    End Function

    Protected Overrides Sub Dispose(disposing As Boolean)
        If disposing Then Inner.Dispose()
        MyBase.Dispose(disposing)
    End Sub
End Class

Public Class StubCommand
    Inherits DbCommand
    Private ReadOnly Inner As SqliteCommand
    Private Owner As StubConnection

    Public Sub New(ByVal Inner As SqliteCommand)
        Me.Inner = Inner
    End Sub

    ''' <summary>The T-SQL as the program wrote it; it is translated when it runs.</summary>
    Public Overrides Property CommandText As String

    Private Function Ready() As SqliteCommand
        Inner.CommandText = Translate(CommandText)
        Return Inner
    End Function

    Public Overrides Function ExecuteNonQuery() As Integer
        Return Ready().ExecuteNonQuery()
    End Function

    Public Overrides Function ExecuteScalar() As Object
        Return Ready().ExecuteScalar()
    End Function

    Protected Overrides Function ExecuteDbDataReader(behavior As CommandBehavior) As DbDataReader
        Return Ready().ExecuteReader(behavior)
    End Function

    Protected Overrides Property DbConnection As DbConnection
        Get
            Return Owner
        End Get
        Set(value As DbConnection)
            Owner = CType(value, StubConnection)
            Inner.Connection = If(Owner Is Nothing, Nothing, Owner.Inner)
        End Set
    End Property

    Protected Overrides ReadOnly Property DbParameterCollection As DbParameterCollection
        Get
            Return Inner.Parameters
        End Get
    End Property

    Protected Overrides Property DbTransaction As DbTransaction
        Get
            Return Inner.Transaction
        End Get
        Set(value As DbTransaction)
            Inner.Transaction = CType(value, SqliteTransaction)
        End Set
    End Property

    Public Overrides Property CommandTimeout As Integer
        Get
            Return Inner.CommandTimeout
        End Get
        Set(value As Integer)
            Inner.CommandTimeout = value
        End Set
    End Property

    Public Overrides Property CommandType As CommandType
        Get
            Return Inner.CommandType
        End Get
        Set(value As CommandType)
            Inner.CommandType = value
        End Set
    End Property

    Public Overrides Property DesignTimeVisible As Boolean
    Public Overrides Property UpdatedRowSource As UpdateRowSource

    Public Overrides Sub Cancel()
        Inner.Cancel()
    End Sub

    ''' <summary>
    ''' Does nothing, unlike SqlCommand.Prepare, which prepares the statement on the server.
    ''' </summary>
    Public Overrides Sub Prepare()
    End Sub

    Protected Overrides Function CreateDbParameter() As DbParameter
        Return Inner.CreateParameter()
    End Function

    Protected Overrides Sub Dispose(disposing As Boolean)
        If disposing Then Inner.Dispose()
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary>
    ''' T-SQL to SQLite. String literals are set aside first, so only the code around them is
    ''' rewritten; a literal that is a date written MM/dd/yyyy comes back as yyyy-MM-dd.
    ''' </summary>
    Public Shared Function Translate(ByVal Sql As String) As String
        Dim Literals As New List(Of String)
        Dim Code As String = Regex.Replace(Sql, "'(?:[^']|'')*'", Function(M)
                                                                      Literals.Add(Regex.Replace(M.Value, "^'(\d{2})/(\d{2})/(\d{4})'$", "'$3-$1-$2'"))
                                                                      Return ChrW(1) & (Literals.Count - 1) & ChrW(2)
                                                                  End Function)
        Code = Regex.Replace(Code, "\bN(?=\x01)", "")
        Code = Regex.Replace(Code, "(?<=\x02\s*)\+|\+(?=\s*\x01)", "||")
        Code = Regex.Replace(Code, "\bGETDATE\s*\(\s*\)", "datetime('now','localtime')", RegexOptions.IgnoreCase)
        Code = Regex.Replace(Code, "\w+\s+IDENTITY\s*\(\s*\d+\s*,\s*\d+\s*\)", "INTEGER", RegexOptions.IgnoreCase)
        Code = Regex.Replace(Code, "\(\s*max\s*\)", "", RegexOptions.IgnoreCase)
        Code = YearFunctions(Code)
        Dim Top As Match = Regex.Match(Code, "\bTop\s*\(\s*(\d+)\s*\)", RegexOptions.IgnoreCase)
        ' Only the first TOP (n) is rewritten, and its LIMIT goes at the end of the whole
        ' statement, unlike SQL Server, where TOP applies to its own SELECT.
        If Top.Success Then Code = Code.Remove(Top.Index, Top.Length).TrimEnd() & " LIMIT " & Top.Groups(1).Value
        Return Regex.Replace(Code, "\x01(\d+)\x02", Function(M) Literals(CInt(M.Groups(1).Value)))
    End Function

    ''' <summary>DATEDIFF(YEAR, a, b): the calendar years between a and b; DATEADD(YEAR, n, d): d moved by n years.</summary>
    Private Shared Function YearFunctions(ByVal Code As String) As String
        Dim Start As Match = Regex.Match(Code, "\bDATE(DIFF|ADD)\s*\(\s*YEAR\s*,", RegexOptions.IgnoreCase)
        While Start.Success
            Dim Depth As Integer = 0, Comma As Integer = -1, Pos As Integer = Start.Index + Start.Length
            Do
                Select Case Code(Pos)
                    Case "("c : Depth += 1
                    Case ")"c : Depth -= 1
                    Case ","c : If Depth = 0 Then Comma = Pos
                End Select
                Pos += 1
            Loop Until Depth < 0
            Dim FromDate As String = Code.Substring(Start.Index + Start.Length, Comma - Start.Index - Start.Length)
            Dim ToDate As String = Code.Substring(Comma + 1, Pos - Comma - 2)
            If Start.Groups(1).Value.ToUpper() = "ADD" Then
                ' DATEADD(YEAR) becomes SQLite's date(), which gives date-only text and moves 29
                ' February to 1 March in a non-leap year, where SQL Server keeps the value's type
                ' and gives 28 February.
                Code = Code.Substring(0, Start.Index) & "date(" & ToDate & ",(" & FromDate & ")||' years')" & Code.Substring(Pos)
            Else
                Code = Code.Substring(0, Start.Index) & "(CAST(strftime('%Y'," & ToDate & ") AS INTEGER)-CAST(strftime('%Y'," & FromDate & ") AS INTEGER))" & Code.Substring(Pos)
            End If
            Start = Regex.Match(Code, "\bDATE(DIFF|ADD)\s*\(\s*YEAR\s*,", RegexOptions.IgnoreCase)
        End While
        Return Code
    End Function
End Class
