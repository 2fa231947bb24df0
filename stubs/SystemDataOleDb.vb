' Stand-in for Jet/Access through OleDb (System.Data.OleDb), which Mono lacks: the database named
' by the connection string's Data Source is an SQLite file, reached through Mono.Data.Sqlite. When
' that file is missing it is made from the schema shipped beside it (the same name ending in .sql).
' As in OleDb, parameters bind by position: each ? or @name in the SQL takes the next parameter.
Imports System.IO
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Enum OleDbType
        Binary = 128
        [Variant] = 12
    End Enum

    Public Class OleDbParameter
        Public Property Value As Object

        Public Sub New(ByVal name As String, ByVal value As Object)
            Me.Value = value
        End Sub

        Public Sub New(ByVal name As String, ByVal dataType As OleDbType, ByVal size As Integer)
        End Sub
    End Class

    Public Class OleDbParameterCollection
        Inherits List(Of OleDbParameter)

        Public Shadows Function Add(ByVal value As OleDbParameter) As OleDbParameter
            MyBase.Add(value)
            Return value
        End Function
    End Class

    Public Class OleDbConnection
        Friend ReadOnly Sqlite As SqliteConnection
        Private ReadOnly file As String

        Public Sub New(ByVal connectionString As String)
            Dim parts As New Common.DbConnectionStringBuilder With {.ConnectionString = connectionString}
            file = CStr(parts("Data Source")).Replace("\"c, Path.DirectorySeparatorChar)
            Sqlite = New SqliteConnection("Data Source=" & file)
        End Sub

        Friend ReadOnly Property State As ConnectionState
            Get
                Return Sqlite.State
            End Get
        End Property

        Public Sub Open()
            Dim isNew As Boolean = Not IO.File.Exists(file)
            Sqlite.Open()
            If isNew Then
                Using schema As New SqliteCommand(IO.File.ReadAllText(Path.ChangeExtension(file, ".sql")), Sqlite)
                    schema.ExecuteNonQuery()
                End Using
            End If
        End Sub

        Public Sub Close()
            Sqlite.Close()
        End Sub
    End Class

    Public Class OleDbCommand
        Public ReadOnly Property Parameters As New OleDbParameterCollection
        Friend ReadOnly Connection As OleDbConnection
        Private ReadOnly text As String

        Public Sub New(ByVal commandText As String, ByVal connection As OleDbConnection)
            text = commandText
            Me.Connection = connection
        End Sub

        ''' <summary>The SQLite command: the n-th marker outside quotes becomes @pn, bound to Parameters(n-1).</summary>
        Friend Function ToSqlite() As SqliteCommand
            Dim n As Integer = 0
            Dim sql As String = Regex.Replace(text, "'[^']*'|""[^""]*""|\[[^\]]*\]|\?|@\w+",
                Function(m As Match) As String
                    If m.Value.StartsWith("'") OrElse m.Value.StartsWith("""") OrElse m.Value.StartsWith("[") Then Return m.Value
                    n += 1
                    Return "@p" & n
                End Function)
            Dim cmd As New SqliteCommand(sql, Connection.Sqlite)
            For i As Integer = 0 To Math.Min(n, Parameters.Count) - 1
                cmd.Parameters.Add(New SqliteParameter("@p" & (i + 1), If(Parameters(i).Value, DBNull.Value)))
            Next
            Return cmd
        End Function

        Public Function ExecuteNonQuery() As Integer
            Using cmd = ToSqlite()
                Return cmd.ExecuteNonQuery()
            End Using
        End Function
    End Class

    Public Class OleDbDataAdapter
        Private ReadOnly command As OleDbCommand

        Public Sub New()
        End Sub

        Public Sub New(ByVal selectCommand As OleDbCommand)
            command = selectCommand
        End Sub

        ''' <summary>Opens the connection for the fill when it is closed, and closes it again, as OleDb does.</summary>
        Public Function Fill(ByVal dataSet As DataSet) As Integer
            Dim conn = command.Connection
            Dim wasClosed As Boolean = conn.State = ConnectionState.Closed
            If wasClosed Then conn.Open()
            Try
                Using cmd = command.ToSqlite(), adapter As New SqliteDataAdapter(cmd)
                    Return adapter.Fill(dataSet)
                End Using
            Finally
                If wasClosed Then conn.Close()
            End Try
        End Function
    End Class

End Namespace
