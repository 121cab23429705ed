' Stand-in for the Jet OLE DB provider, which Mono does not have ("OleDb is not implemented").
' Compiled into 学业水平考试模拟 under the framework's names, it hands the program's SQL on to
' SQLite through Mono.Data.Sqlite: the connection opens the file named by Data Source, and the
' "?" parameters bind in the order they were added. Only the members the program calls.
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Friend ReadOnly Sqlite As SqliteConnection

        Public Sub New(connectionString As String)
            Dim file As String = ""
            For Each part In connectionString.Split(";"c)
                Dim pair = part.Split({"="c}, 2)
                If pair.Length = 2 AndAlso pair(0).Trim().Equals("Data Source", StringComparison.OrdinalIgnoreCase) Then file = pair(1).Trim()
            Next
            ' Every key but Data Source, such as Provider, is dropped, and FailIfMissing makes
            ' Open fail on a missing file instead of creating an empty database.
            Sqlite = New SqliteConnection("Data Source=" & file & ";FailIfMissing=True")
        End Sub

        Public Sub Open()
            If Sqlite.State <> ConnectionState.Open Then Sqlite.Open()
        End Sub
    End Class

    Public Class OleDbParameterCollection
        Friend ReadOnly Values As New List(Of Object)

        Public Sub AddWithValue(parameterName As String, value As Object)
            Values.Add(value)
        End Sub

        Public Sub Clear()
            Values.Clear()
        End Sub
    End Class

    Public Class OleDbCommand
        Public Property CommandText As String
        Public ReadOnly Property Parameters As New OleDbParameterCollection
        Private ReadOnly connection As OleDbConnection

        Public Sub New(commandText As String, connection As OleDbConnection)
            Me.CommandText = commandText
            Me.connection = connection
        End Sub

        Friend Function ToSqlite() As SqliteCommand
            Dim command As New SqliteCommand(CommandText, connection.Sqlite)
            For Each value In Parameters.Values
                command.Parameters.Add(New SqliteParameter With {.Value = value})
            Next
            Return command
        End Function

        Public Function ExecuteNonQuery() As Integer
            Using command = ToSqlite()
                Return command.ExecuteNonQuery()
            End Using
        End Function

        Friend Function Fill(fillInto As Func(Of SqliteDataAdapter, Integer)) As Integer
            Dim wasClosed = connection.Sqlite.State <> ConnectionState.Open
            If wasClosed Then connection.Sqlite.Open()
            Try
                Using adapter As New SqliteDataAdapter(ToSqlite())
                    Return fillInto(adapter)
                End Using
            Finally
                If wasClosed Then connection.Sqlite.Close()
            End Try
        End Function
    End Class

    Public Class OleDbDataAdapter
        Public Property SelectCommand As OleDbCommand

        Public Sub New(selectCommandText As String, selectConnection As OleDbConnection)
            SelectCommand = New OleDbCommand(selectCommandText, selectConnection)
        End Sub

        Public Function Fill(dataSet As DataSet, srcTable As String) As Integer
            Return SelectCommand.Fill(Function(a) a.Fill(dataSet, srcTable))
        End Function

        Public Function Fill(dataTable As DataTable) As Integer
            Return SelectCommand.Fill(Function(a) a.Fill(dataTable))
        End Function
    End Class

End Namespace
