Imports Mono.Data.Sqlite
' The program's database connection. A SQLite file beside the program stands in for the
' Access database that the DataSet was made for; it is made from ScreenLock.sql when missing.
Public Class mydbconnections
    Public ReadOnly con As SqliteConnection

    Public Sub New()
        Dim folder As String = AppDomain.CurrentDomain.BaseDirectory
        Dim dbFile As String = IO.Path.Combine(folder, "ScreenLock.db")
        Dim isNew As Boolean = Not IO.File.Exists(dbFile)
        con = New SqliteConnection("Data Source=" & dbFile)
        If isNew Then
            con.Open()
            Using cmd As New SqliteCommand(IO.File.ReadAllText(IO.Path.Combine(folder, "ScreenLock.sql")), con)
                cmd.ExecuteNonQuery()
            End Using
            con.Close()
        End If
    End Sub
End Class
