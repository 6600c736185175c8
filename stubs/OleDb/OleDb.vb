' Stand-in for the Jet OLE DB provider (Microsoft.Jet.OLEDB.4.0), which Mono's System.Data.OleDb
' does not implement. The classes hand the work on to SQLite through Mono.Data.Sqlite: the .mdb that
' the connection string names is served from the SQL script of the same base name beside it
' (frasi.mdb -> frasi.sql), loaded into a fresh in-memory database each time a connection opens.
' The database password is ignored. `?` parameters bind in the order they were added. LIKE matches
' as Jet's does: case-insensitive, accented letters too. Column names are found case-insensitively.
' Only what testi calls is here. This file is compiled into the program itself: its source types
' win over System.Data's.
Imports System.Collections.Generic
Imports System.IO
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Implements IDisposable

        Private Shared likeRegistered As Boolean
        Friend Db As SqliteConnection

        Public Property ConnectionString As String

        Public Sub New(connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        Public ReadOnly Property State As ConnectionState
            Get
                Return If(Db Is Nothing, ConnectionState.Closed, ConnectionState.Open)
            End Get
        End Property

        Public Sub Open()
            If Db IsNot Nothing Then Throw New InvalidOperationException("The connection is already open.")
            Dim script As String = File.ReadAllText(ScriptPath())
            If Not likeRegistered Then
                SqliteFunction.RegisterFunction(GetType(JetLike))
                likeRegistered = True
            End If
            Db = New SqliteConnection("Data Source=:memory:")
            Db.Open()
            Using load As SqliteCommand = Db.CreateCommand()
                load.CommandText = script
                load.ExecuteNonQuery()
            End Using
        End Sub

        Public Sub Close()
            If Db IsNot Nothing Then Db.Dispose()
            Db = Nothing
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Close()
        End Sub

        ''' <summary>The .sql script that stands for the Data Source's .mdb.</summary>
        Private Function ScriptPath() As String
            Dim source As String = ""
            For Each part As String In If(ConnectionString, "").Split(";"c)
                Dim eq As Integer = part.IndexOf("="c)
                If eq > 0 AndAlso part.Substring(0, eq).Trim().Equals("Data Source", StringComparison.OrdinalIgnoreCase) Then
                    source = part.Substring(eq + 1).Trim()
                End If
            Next
            source = source.Replace("\"c, "/"c)
            Const tag As String = "|DataDirectory|"
            If source.StartsWith(tag, StringComparison.OrdinalIgnoreCase) Then
                Dim folder As String = TryCast(AppDomain.CurrentDomain.GetData("DataDirectory"), String)
                If String.IsNullOrEmpty(folder) Then folder = AppDomain.CurrentDomain.BaseDirectory
                source = Path.Combine(folder, source.Substring(tag.Length).TrimStart("/"c))
            End If
            Return Path.ChangeExtension(source, ".sql")
        End Function
    End Class

    Public Class OleDbCommand
        Public Property CommandText As String
        Public Property Connection As OleDbConnection
        Public ReadOnly Property Parameters As New OleDbParameterCollection

        Public Sub New(cmdText As String, connection As OleDbConnection)
            CommandText = cmdText
            Me.Connection = connection
        End Sub

        Public Function ExecuteReader() As OleDbDataReader
            Dim cmd As SqliteCommand = ToSqlite()
            Return New OleDbDataReader(cmd, cmd.ExecuteReader())
        End Function

        ''' <summary>A SQLite command with this text and the values as positional parameters.</summary>
        Friend Function ToSqlite() As SqliteCommand
            If Connection Is Nothing OrElse Connection.Db Is Nothing Then
                Throw New InvalidOperationException("ExecuteReader requires an open connection.")
            End If
            Dim cmd As SqliteCommand = Connection.Db.CreateCommand()
            cmd.CommandText = CommandText
            For Each p As OleDbParameter In Parameters.List
                cmd.Parameters.Add(New SqliteParameter() With {.Value = If(p.Value, DBNull.Value)})
            Next
            Return cmd
        End Function
    End Class

    Public Class OleDbParameter
        Public Property ParameterName As String
        Public Property Value As Object
    End Class

    ''' <summary>Only the order counts, as in OLE DB: names are kept but not used.</summary>
    Public Class OleDbParameterCollection
        Friend ReadOnly List As New List(Of OleDbParameter)

        Public Function AddWithValue(parameterName As String, value As Object) As OleDbParameter
            Dim p As New OleDbParameter With {.ParameterName = parameterName, .Value = value}
            List.Add(p)
            Return p
        End Function
    End Class

    Public Class OleDbDataReader
        Implements IDisposable

        Private ReadOnly cmd As SqliteCommand
        Private ReadOnly rd As SqliteDataReader

        Friend Sub New(cmd As SqliteCommand, rd As SqliteDataReader)
            Me.cmd = cmd
            Me.rd = rd
        End Sub

        Public Function Read() As Boolean
            Return rd.Read()
        End Function

        Default Public ReadOnly Property Item(name As String) As Object
            Get
                Return rd.GetValue(GetOrdinal(name))
            End Get
        End Property

        Default Public ReadOnly Property Item(ordinal As Integer) As Object
            Get
                Return rd.GetValue(ordinal)
            End Get
        End Property

        Public Function GetOrdinal(name As String) As Integer
            For i As Integer = 0 To rd.FieldCount - 1
                If String.Equals(rd.GetName(i), name, StringComparison.OrdinalIgnoreCase) Then Return i
            Next
            Throw New IndexOutOfRangeException(name)
        End Function

        Public Sub Close()
            rd.Close()
            cmd.Dispose()
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Close()
        End Sub
    End Class

    Public Class OleDbDataAdapter
        Public Property SelectCommand As OleDbCommand

        Public Sub New(selectCommand As OleDbCommand)
            Me.SelectCommand = selectCommand
        End Sub

        ''' <summary>Loads the rows of the select into the table (opening and closing the connection
        ''' if it was closed) and returns how many rows were added or refreshed.</summary>
        Public Function Fill(dataTable As DataTable) As Integer
            Dim conn As OleDbConnection = SelectCommand.Connection
            Dim wasClosed As Boolean = conn.State = ConnectionState.Closed
            If wasClosed Then conn.Open()
            Dim rows As Integer = 0
            Dim counter As DataRowChangeEventHandler = Sub(sender, e) rows += 1
            AddHandler dataTable.RowChanged, counter
            Try
                Using cmd As SqliteCommand = SelectCommand.ToSqlite(), rd As SqliteDataReader = cmd.ExecuteReader()
                    dataTable.Load(rd)
                End Using
                Return rows
            Finally
                RemoveHandler dataTable.RowChanged, counter
                If wasClosed Then conn.Close()
            End Try
        End Function
    End Class

    ''' <summary>SQLite's like(pattern, text) replaced by Jet's: % any run, _ one character, case
    ''' folded for every letter (SQLite's own folds only A-Z).</summary>
    <SqliteFunction(Name:="like", Arguments:=2, FuncType:=FunctionType.Scalar)>
    Friend Class JetLike
        Inherits SqliteFunction

        Public Overrides Function Invoke(args() As Object) As Object
            If Convert.IsDBNull(args(0)) OrElse Convert.IsDBNull(args(1)) Then Return DBNull.Value
            Dim pattern As String = "^" & Regex.Escape(CStr(args(0))).Replace("%", ".*").Replace("_", ".") & "$"
            Dim options As RegexOptions = RegexOptions.IgnoreCase Or RegexOptions.Singleline Or RegexOptions.CultureInvariant
            Return If(Regex.IsMatch(CStr(args(1)), pattern, options), 1, 0)
        End Function
    End Class

End Namespace
