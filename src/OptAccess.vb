Imports Mono.Data.Sqlite

Namespace Global.DB
    ''' <summary>
    ''' The program's database helper. The Access (Jet) engine can't run here, so the file is opened
    ''' as SQLite through Mono.Data.Sqlite; SQLite has no password, so the one given is not used.
    ''' </summary>
    Public Class OptAccess
        Private ReadOnly ConnectionString As String

        Public Sub New(ByVal fileName As String, ByVal password As String)
            ' SQLite opens the path itself, so the program's "\" becomes this system's separator.
            ConnectionString = "Data Source=" & fileName.Replace("\", IO.Path.DirectorySeparatorChar) & ";FailIfMissing=True"
        End Sub

        Public Function GetDataTable(ByVal sql As String) As DataTable
            Dim dt As New DataTable
            Using conn As New SqliteConnection(ConnectionString), adapter As New SqliteDataAdapter(sql, conn)
                adapter.Fill(dt)
            End Using
            Return dt
        End Function
    End Class
End Namespace
