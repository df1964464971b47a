' Stand-in for the ACE OLE DB provider (Microsoft.ACE.OLEDB.12.0), which exists on Windows only:
' compiled into the program off Windows, it keeps SALEDETAIL.accdb as an SQLite database and hands
' the work on to Mono.Data.Sqlite. Only the members that the program calls are declared.
Imports System.Data.Common
Imports System.IO
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb
    Public Class OleDbConnection
        Friend ReadOnly Connection As New SqliteConnection()

        Public Sub New(connectionString As String)
            Dim file As String = DataFile(connectionString)
            Connection.ConnectionString = "Data Source=" & file
            If IO.File.Exists(file) Then Return
            ' A new database gets its tables from the schema script of the same name beside the program.
            Dim script As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, Path.ChangeExtension(Path.GetFileName(file), ".sql"))
            Open()
            Call New SqliteCommand(IO.File.ReadAllText(script), Connection).ExecuteNonQuery()
            Close()
        End Sub

        ' |DataDirectory| is resolved as ADO.NET does: the AppDomain's "DataDirectory", else the program's folder.
        Private Shared Function DataFile(connectionString As String) As String
            Dim builder As New DbConnectionStringBuilder() With {.ConnectionString = connectionString}
            Dim directory As String = AppDomain.CurrentDomain.GetData("DataDirectory")
            If directory Is Nothing Then directory = AppDomain.CurrentDomain.BaseDirectory
            Return builder("Data Source").Replace("|DataDirectory|", directory).Replace("\"c, Path.DirectorySeparatorChar)
        End Function

        Public Sub Open()
            Connection.Open()
        End Sub

        Public Sub Close()
            Connection.Close()
        End Sub
    End Class

    Public Class OleDbCommand
        Friend ReadOnly Command As SqliteCommand
        Public ReadOnly Property Parameters As OleDbParameterCollection

        Public Sub New(commandText As String, connection As OleDbConnection)
            Command = New SqliteCommand(commandText, connection.Connection)
            Parameters = New OleDbParameterCollection(Command.Parameters)
        End Sub

        Public Function ExecuteNonQuery() As Integer
            Return Command.ExecuteNonQuery()
        End Function
    End Class

    Public Class OleDbParameterCollection
        Private ReadOnly parameters As SqliteParameterCollection

        Friend Sub New(parameters As SqliteParameterCollection)
            Me.parameters = parameters
        End Sub

        ' OLE DB binds "?" by position and ignores the name: the value goes on unnamed, in order.
        Public Sub AddWithValue(name As String, value As Object)
            parameters.Add(New SqliteParameter() With {.Value = value})
        End Sub
    End Class

    Public Class OleDbDataAdapter
        Private ReadOnly adapter As SqliteDataAdapter

        Public Sub New(selectCommandText As String, connection As OleDbConnection)
            Me.New(New OleDbCommand(selectCommandText, connection))
        End Sub

        ' Fill opens and closes the connection itself when it is closed.
        Public Sub New(selectCommand As OleDbCommand)
            adapter = New SqliteDataAdapter(selectCommand.Command)
        End Sub

        Public Function Fill(dataTable As DataTable) As Integer
            Return adapter.Fill(dataTable)
        End Function
    End Class
End Namespace
