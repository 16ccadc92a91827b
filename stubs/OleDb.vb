' Stand-in for the Jet OLE DB provider (System.Data.OleDb), which Mono does not implement: the
' connection's Data Source is a plain SQL text file that Open loads into an in-memory SQLite
' database, on which the commands run through Mono.Data.Sqlite.
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Friend Database As SqliteConnection

        Public Property ConnectionString As String

        Public Sub Open()
            Dim settings As New Common.DbConnectionStringBuilder With {.ConnectionString = ConnectionString}
            Database = New SqliteConnection("Data Source=:memory:")
            Database.Open()
            Using load As SqliteCommand = Database.CreateCommand()
                load.CommandText = Global.System.IO.File.ReadAllText(CStr(settings("Data Source")))
                load.ExecuteNonQuery()
            End Using
        End Sub

        Public Sub Close()
            If Database IsNot Nothing Then Database.Close()
            Database = Nothing
        End Sub

        Public Function CreateCommand() As OleDbCommand
            Return New OleDbCommand With {.Connection = Me}
        End Function
    End Class

    Public Class OleDbCommand
        Friend Connection As OleDbConnection

        Public Property CommandText As String
    End Class

    Public Class OleDbDataAdapter
        Public Property SelectCommand As OleDbCommand

        Public Function Fill(ByVal dataSet As DataSet) As Integer
            Using command As SqliteCommand = SelectCommand.Connection.Database.CreateCommand()
                command.CommandText = SelectCommand.CommandText
                Return New SqliteDataAdapter(command).Fill(dataSet)
            End Using
        End Function
    End Class
End Namespace
