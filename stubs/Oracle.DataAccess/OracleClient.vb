' Stand-in for Oracle's client library and an Oracle server: the members of Oracle.DataAccess.Client
' that NORVEDEX calls, handing every statement on to MariaDB (through MySqlConnector), each session in
' sql_mode=ORACLE (strict, as Oracle refuses a value that does not fit). Oracle's dictionary views are made by setup.sh beside this folder.
Namespace Oracle.DataAccess.Client

    Public Class OracleConnection
        Implements IDisposable

        Friend ReadOnly Inner As New MySqlConnection

        Public Sub New()
            ' Every session, opened here or by an adapter, speaks MariaDB's Oracle dialect.
            AddHandler Inner.StateChange, Sub(s, e)
                                              If e.CurrentState = ConnectionState.Open Then
                                                  Using setMode As New MySqlCommand("SET SESSION sql_mode = 'ORACLE,STRICT_ALL_TABLES'", Inner)
                                                      setMode.ExecuteNonQuery()
                                                  End Using
                                              End If
                                          End Sub
        End Sub

        Public Sub New(connectionString As String)
            Me.New()
            Me.ConnectionString = connectionString
        End Sub

        ''' <summary>
        ''' Oracle's "Data source=HOST[:PORT][/SERVICE]; user id=U; password=P; Integrated Security=..."
        ''' becomes MariaDB's: TCP for an SQL user, the Unix socket and the operating-system user for
        ''' Integrated Security=TRUE. The schema is SERVICE, or else the user's name.
        ''' </summary>
        Public Property ConnectionString As String
            Get
                Return _connectionString
            End Get
            Set(value As String)
                _connectionString = value
                Dim parts As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
                For Each pair As String In value.Split(";"c)
                    Dim eq As Integer = pair.IndexOf("="c)
                    If eq > 0 Then parts(pair.Substring(0, eq).Trim()) = pair.Substring(eq + 1).Trim()
                Next
                Dim source As Match = Regex.Match(If(parts.ContainsKey("Data source"), parts("Data source"), ""), "^([^:/]*)(?::(\d+))?(?:/(.+))?$")
                Dim builder As New MySqlConnectionStringBuilder With {.Pooling = False, .AllowUserVariables = True}
                If parts.ContainsKey("Integrated Security") AndAlso parts("Integrated Security").ToUpperInvariant() = "TRUE" Then
                    builder.Server = SocketPath
                    builder.ConnectionProtocol = MySqlConnectionProtocol.UnixSocket
                    builder.UserID = Environment.UserName
                Else
                    builder.Server = source.Groups(1).Value
                    If source.Groups(2).Success Then builder.Port = CUInt(source.Groups(2).Value)
                    builder.UserID = If(parts.ContainsKey("user id"), parts("user id"), "")
                    builder.Password = If(parts.ContainsKey("password"), parts("password"), "")
                End If
                builder.Database = If(source.Groups(3).Success, source.Groups(3).Value, builder.UserID)
                Inner.ConnectionString = builder.ConnectionString
            End Set
        End Property
        Private _connectionString As String

        ''' <summary>MariaDB's socket on this machine; NORVEDEX_MARIADB_SOCKET points elsewhere.</summary>
        Private Shared ReadOnly Property SocketPath As String
            Get
                Return If(Environment.GetEnvironmentVariable("NORVEDEX_MARIADB_SOCKET"), "/run/mysqld/mysqld.sock")
            End Get
        End Property

        Public Sub Open()
            Inner.Open()
        End Sub

        Public Sub Close()
            Inner.Close()
        End Sub

        Public Function CreateCommand() As OracleCommand
            Return New OracleCommand(CStr(Nothing), Me)
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
            Inner.Dispose()
        End Sub
    End Class

    Public Class OracleParameter
        Public ReadOnly Property ParameterName As String
        Public ReadOnly Property Value As Object

        Public Sub New(name As String, value As Object)
            ParameterName = name
            Me.Value = value
        End Sub
    End Class

    Public Class OracleParameterCollection
        Friend ReadOnly Items As New List(Of OracleParameter)

        Public Function Add(parameter As OracleParameter) As OracleParameter
            Items.Add(parameter)
            Return parameter
        End Function
    End Class

    Public Class OracleCommand
        Implements IDisposable

        Friend ReadOnly Inner As MySqlCommand
        Friend Connection As OracleConnection
        Public ReadOnly Property Parameters As New OracleParameterCollection
        Public Property CommandText As String

        Public Sub New(sql As String)
            Me.New(sql, Nothing)
        End Sub

        Public Sub New(sql As String, connection As OracleConnection)
            CommandText = sql
            Me.Connection = connection
            Inner = New MySqlCommand()
        End Sub

        Friend Sub New(made As MySqlCommand, connection As OracleConnection)
            Inner = made
            CommandText = made.CommandText
            Me.Connection = connection
        End Sub

        ''' <summary>
        ''' Gives MariaDB the statement: bind variables :name become @name, and CREATE [TEMPORARY]
        ''' TABLESPACE, which MariaDB lacks, creates the database that stands for the tablespace.
        ''' </summary>
        Friend Function Prepared() As MySqlCommand
            Dim sql As String = CommandText
            Dim tablespace As Match = Regex.Match(sql, "^\s*CREATE\s+(?:TEMPORARY\s+)?TABLESPACE\s+(\S+)", RegexOptions.IgnoreCase)
            If tablespace.Success Then sql = "CREATE DATABASE " & tablespace.Groups(1).Value
            Inner.Parameters.Clear()
            For Each parameter As OracleParameter In Parameters.Items
                Dim name As String = parameter.ParameterName.TrimStart(":"c)
                sql = Regex.Replace(sql, ":" & name & "\b", "@" & name)
                Inner.Parameters.AddWithValue("@" & name, parameter.Value)
            Next
            Inner.CommandText = sql
            If Connection IsNot Nothing Then Inner.Connection = Connection.Inner
            Return Inner
        End Function

        Public Function ExecuteReader() As OracleDataReader
            Return New OracleDataReader(Prepared().ExecuteReader())
        End Function

        Public Function ExecuteNonQuery() As Integer
            Return Prepared().ExecuteNonQuery()
        End Function

        Public Function ExecuteScalar() As Object
            Return Prepared().ExecuteScalar()
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
            Inner.Dispose()
        End Sub
    End Class

    Public Class OracleDataReader
        Private ReadOnly Inner As MySqlDataReader

        Friend Sub New(reader As MySqlDataReader)
            Inner = reader
        End Sub

        Public ReadOnly Property HasRows As Boolean
            Get
                Return Inner.HasRows
            End Get
        End Property

        Default Public ReadOnly Property Item(index As Integer) As Object
            Get
                Return Inner(index)
            End Get
        End Property

        Public Function Read() As Boolean
            Return Inner.Read()
        End Function

        Public Sub Close()
            Inner.Close()
        End Sub
    End Class

    Public Class OracleDataAdapter
        Public Property SelectCommand As OracleCommand
        Public Property InsertCommand As OracleCommand
        Friend Builder As MySqlCommandBuilder

        Public Sub New()
        End Sub

        Public Sub New(sql As String, connection As OracleConnection)
            SelectCommand = New OracleCommand(sql, connection)
        End Sub

        Public Sub New(command As OracleCommand)
            SelectCommand = command
        End Sub

        ''' <summary>The adapter MariaDB runs, over the select command as it now stands.</summary>
        Friend Function Prepared() As MySqlDataAdapter
            Dim adapter As New MySqlDataAdapter(SelectCommand.Prepared())
            If Builder IsNot Nothing Then Builder.DataAdapter = adapter
            Return adapter
        End Function

        Public Function Fill(dataSet As DataSet) As Integer
            Return Prepared().Fill(dataSet)
        End Function

        Public Function Fill(dataSet As DataSet, tableName As String) As Integer
            Return Prepared().Fill(dataSet, tableName)
        End Function

        Public Function Update(dataSet As DataSet, tableName As String) As Integer
            Return Updating().Update(dataSet, tableName)
        End Function

        Public Function Update(table As DataTable) As Integer
            Return Updating().Update(table)
        End Function

        ''' <summary>Rows are written with the commands the builder derives from the select.</summary>
        Private Function Updating() As MySqlDataAdapter
            If Builder Is Nothing Then Builder = New MySqlCommandBuilder()
            Return Prepared()
        End Function
    End Class

    Public Class OracleCommandBuilder
        Private ReadOnly Adapter As OracleDataAdapter

        Public Sub New(adapter As OracleDataAdapter)
            Me.Adapter = adapter
            adapter.Builder = New MySqlCommandBuilder()
        End Sub

        Public Function GetInsertCommand() As OracleCommand
            Adapter.Prepared()
            Return New OracleCommand(Adapter.Builder.GetInsertCommand(), Adapter.SelectCommand.Connection)
        End Function

        Public Function GetUpdateCommand() As OracleCommand
            Adapter.Prepared()
            Return New OracleCommand(Adapter.Builder.GetUpdateCommand(), Adapter.SelectCommand.Connection)
        End Function
    End Class
End Namespace
