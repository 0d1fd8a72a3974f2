' Stand-in for the Jet OLE DB provider, which Mono does not implement. It is compiled into each
' program as a Friend type, so it takes the place of System.Data's OleDbDataAdapter. It hands the
' work on to Mono.Data.Sqlite: the Data Source of the program's Jet connection string is opened as
' an SQLite database file and the program's own SQL runs on it unchanged.
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Friend Class OleDbDataAdapter
        Implements IDisposable

        Private ReadOnly adapter As SqliteDataAdapter

        Public Sub New(ByVal selectCommandText As String, ByVal selectConnectionString As String)
            Dim jet As New Common.DbConnectionStringBuilder()
            jet.ConnectionString = selectConnectionString
            ' |DataDirectory| is the program's own folder unless the AppDomain names another.
            Dim dataDirectory As String = CStr(AppDomain.CurrentDomain.GetData("DataDirectory"))
            If dataDirectory Is Nothing Then dataDirectory = AppDomain.CurrentDomain.BaseDirectory
            Dim sqlite As New SqliteConnectionStringBuilder()
            sqlite.DataSource = CStr(jet("Data Source")).Replace("|DataDirectory|", dataDirectory).Replace("\", "/")
            sqlite.FailIfMissing = True
            adapter = New SqliteDataAdapter(selectCommandText, sqlite.ConnectionString)
        End Sub

        Public Function Fill(ByVal dataTable As DataTable) As Integer
            Return adapter.Fill(dataTable)
        End Function

        Public Function Fill(ByVal dataSet As DataSet, ByVal srcTable As String) As Integer
            Return adapter.Fill(dataSet, srcTable)
        End Function

        ' Writes the table's added, changed and deleted rows back with commands built from the
        ' select command.
        Public Function Update(ByVal dataTable As DataTable) As Integer
            Using builder As New SqliteCommandBuilder(adapter)
                Return adapter.Update(dataTable)
            End Using
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
            adapter.Dispose()
        End Sub
    End Class

End Namespace
