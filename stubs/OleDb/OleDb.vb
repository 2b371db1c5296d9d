' Stand-in for System.Data.OleDb, which Mono does not implement (its OleDbConnection throws in
' the constructor, and the half-made object's finalizer then ends the process). Compiled into
' 001 on non-Windows only, with the members that 001 uses; every call is handed on to
' PostgreSQL through Npgsql. On Windows the real OLE DB stays.
Imports Npgsql
Imports NpgsqlTypes

Namespace Global.System.Data.OleDb

    Public Enum OleDbType
        BigInt
        [Integer]
        VarChar
    End Enum

    Public Class OleDbConnection
        Private connString As String
        Friend Npgsql As NpgsqlConnection

        Public Sub New(ByVal connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        ''' <summary>The OLE DB connection string; PostgreSQL gets it without its Provider= part.</summary>
        Public Property ConnectionString As String
            Get
                Return connString
            End Get
            Set(ByVal value As String)
                Dim builder As New Common.DbConnectionStringBuilder()
                builder.ConnectionString = value
                builder.Remove("Provider")
                Npgsql = New NpgsqlConnection(builder.ConnectionString)
                connString = value
            End Set
        End Property

        Public Sub Open()
            Npgsql.Open()
        End Sub

        Public Sub Close()
            Npgsql.Close()
        End Sub

        Public Function CreateCommand() As OleDbCommand
            Return New OleDbCommand("", Me)
        End Function
    End Class

    Public Class OleDbCommand
        Public Property CommandText As String = ""
        Public Property CommandType As CommandType = CommandType.Text
        Public Property CommandTimeout As Integer = 30
        Public Property Connection As OleDbConnection
        Public ReadOnly Property Parameters As New OleDbParameterCollection

        Public Sub New()
        End Sub

        Public Sub New(ByVal cmdText As String, ByVal connection As OleDbConnection)
            CommandText = cmdText
            Me.Connection = connection
        End Sub

        Public Function ExecuteNonQuery() As Integer
            Return Execute(False)
        End Function

        Public Function ExecuteScalar() As Object
            Return Execute(True)
        End Function

        ''' <summary>
        ''' A text command runs as written, less SQL Server's [name] quoting. A stored procedure
        ''' is the PostgreSQL function of that name, called with the Input and InputOutput
        ''' parameters; its row gives the Output and InputOutput parameters their values.
        ''' </summary>
        Private Function Execute(ByVal scalar As Boolean) As Object
            Using cmd As New NpgsqlCommand(Nothing, Connection.Npgsql)
                cmd.CommandTimeout = CommandTimeout
                If CommandType <> CommandType.StoredProcedure Then
                    cmd.CommandText = PlainNames(CommandText)
                    If scalar Then Return cmd.ExecuteScalar()
                    Return cmd.ExecuteNonQuery()
                End If
                Dim args As New List(Of String)
                For Each p As OleDbParameter In Parameters.Items
                    If p.Direction = ParameterDirection.Input Or p.Direction = ParameterDirection.InputOutput Then
                        args.Add(p.PlainName & " => @" & p.PlainName)
                        cmd.Parameters.Add(p.ToNpgsql())
                    End If
                Next
                cmd.CommandText = "SELECT * FROM " & CommandText & "(" & String.Join(", ", args) & ")"
                Using reader As NpgsqlDataReader = cmd.ExecuteReader()
                    If Not reader.Read() Then Return Nothing
                    For Each p As OleDbParameter In Parameters.Items
                        If p.Direction <> ParameterDirection.Input Then p.Value = reader(reader.GetOrdinal(p.PlainName))
                    Next
                    If scalar Then Return reader(0)
                    Return -1
                End Using
            End Using
        End Function

        ''' <summary>Drops the brackets of [name] outside string literals.</summary>
        Private Shared Function PlainNames(ByVal sql As String) As String
            Dim result As New Text.StringBuilder
            Dim inLiteral As Boolean = False
            For Each c As Char In sql
                If c = "'"c Then inLiteral = Not inLiteral
                If inLiteral Or (c <> "["c And c <> "]"c) Then result.Append(c)
            Next
            Return result.ToString()
        End Function
    End Class

    Public Class OleDbParameterCollection
        Friend ReadOnly Items As New List(Of OleDbParameter)

        Public Function Add(ByVal name As String, ByVal type As OleDbType) As OleDbParameter
            Dim p As New OleDbParameter(name, type)
            Items.Add(p)
            Return p
        End Function

        Public Function Add(ByVal name As String, ByVal type As OleDbType, ByVal size As Integer) As OleDbParameter
            Return Add(name, type)
        End Function

        Public Function AddWithValue(ByVal name As String, ByVal value As Object) As OleDbParameter
            Dim p As New OleDbParameter(name, Nothing)
            p.Value = value
            Items.Add(p)
            Return p
        End Function

        Default Public ReadOnly Property Item(ByVal name As String) As OleDbParameter
            Get
                Return Items.Find(Function(p) p.Name = name)
            End Get
        End Property
    End Class

    Public Class OleDbParameter
        Friend ReadOnly Name As String
        Private ReadOnly type As OleDbType?

        Public Property Direction As ParameterDirection = ParameterDirection.Input
        Public Property Value As Object

        Friend Sub New(ByVal name As String, ByVal type As OleDbType?)
            Me.Name = name
            Me.type = type
        End Sub

        ''' <summary>The name without SQL Server's @.</summary>
        Friend ReadOnly Property PlainName As String
            Get
                Return Name.TrimStart("@"c)
            End Get
        End Property

        ''' <summary>The value, NULL when it has none, typed where a type was given.</summary>
        Friend Function ToNpgsql() As NpgsqlParameter
            Dim p As New NpgsqlParameter(PlainName, If(Value, DBNull.Value))
            If type.HasValue Then
                Select Case type.Value
                    Case OleDbType.BigInt : p.NpgsqlDbType = NpgsqlDbType.Bigint
                    Case OleDbType.Integer : p.NpgsqlDbType = NpgsqlDbType.Integer
                    Case OleDbType.VarChar : p.NpgsqlDbType = NpgsqlDbType.Varchar
                End Select
            End If
            Return p
        End Function
    End Class

End Namespace
