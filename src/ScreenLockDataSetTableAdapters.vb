Imports Mono.Data.Sqlite

Namespace ScreenLockDataSetTableAdapters

    ' Fills a table of ScreenLockDataSet from the database and saves its changes back.
    Public MustInherit Class SqliteTableAdapter
        Private ReadOnly adapter As SqliteDataAdapter

        Public Property ClearBeforeFill As Boolean = True

        Protected Sub New(tableName As String)
            ' Each adapter opens its own connection from mydbconnections, which creates the
            ' database file from ScreenLock.sql the first time it is missing.
            adapter = New SqliteDataAdapter("SELECT * FROM " & tableName, New mydbconnections().con)
            ' The builder is never stored, because building it attaches it to the adapter. The
            ' adapter then derives its INSERT, UPDATE and DELETE commands from the SELECT when
            ' Update runs.
            Dim builder As New SqliteCommandBuilder(adapter)
            AddHandler adapter.RowUpdated, AddressOf TakeNewId
        End Sub

        Public Function Fill(dataTable As DataTable) As Integer
            ' Clearing first makes the table match the database after a refill, instead of adding
            ' the loaded rows to the rows already held.
            If ClearBeforeFill Then dataTable.Clear()
            Return adapter.Fill(dataTable)
        End Function

        Public Function Update(dataTable As DataTable) As Integer
            Return adapter.Update(dataTable)
        End Function

        ' An added row takes the id that the database gave it, so that it can be changed or deleted later.
        Private Sub TakeNewId(sender As Object, e As Common.RowUpdatedEventArgs)
            If e.StatementType = StatementType.Insert Then
                Using cmd As New SqliteCommand("SELECT last_insert_rowid()", CType(e.Command.Connection, SqliteConnection))
                    ' The first column is taken to be the id. last_insert_rowid is kept per
                    ' connection, so it is read on the same connection that ran this insert.
                    e.Row(0) = cmd.ExecuteScalar()
                End Using
            End If
        End Sub
    End Class

    ''' <summary>
    ''' Each of the three subclasses only names its table; all of the behaviour comes from
    ''' SqliteTableAdapter.
    ''' </summary>
    Public Class tblusersaccoutsTableAdapter
        Inherits SqliteTableAdapter
        Public Sub New()
            MyBase.New("tblusersaccouts")
        End Sub
    End Class

    Public Class tbpasswordsaveTableAdapter
        Inherits SqliteTableAdapter
        Public Sub New()
            MyBase.New("tbpasswordsave")
        End Sub
    End Class

    Public Class tbltimeTableAdapter
        Inherits SqliteTableAdapter
        Public Sub New()
            MyBase.New("tbltime")
        End Sub
    End Class

    ' Saves each table of the DataSet whose adapter is set.
    Public Class TableAdapterManager
        Public Enum UpdateOrderOption
            InsertUpdateDelete
        End Enum

        Public Property BackupDataSetBeforeUpdate As Boolean
        Public Property UpdateOrder As UpdateOrderOption
        Public Property tblusersaccoutsTableAdapter As tblusersaccoutsTableAdapter
        Public Property tbpasswordsaveTableAdapter As tbpasswordsaveTableAdapter
        Public Property tbltimeTableAdapter As tbltimeTableAdapter

        Public Function UpdateAll(dataSet As ScreenLockDataSet) As Integer
            Dim result As Integer = 0
            ' A table whose adapter is Nothing is skipped. The result is the sum of the row counts
            ' that each Update reports, in the order users, passwords, time. If one Update throws,
            ' the tables before it stay saved.
            If tblusersaccoutsTableAdapter IsNot Nothing Then result += tblusersaccoutsTableAdapter.Update(dataSet.tblusersaccouts)
            If tbpasswordsaveTableAdapter IsNot Nothing Then result += tbpasswordsaveTableAdapter.Update(dataSet.tbpasswordsave)
            If tbltimeTableAdapter IsNot Nothing Then result += tbltimeTableAdapter.Update(dataSet.tbltime)
            Return result
        End Function
    End Class

End Namespace
