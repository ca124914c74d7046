' Stand-in for the Jet OLE DB provider (PROVIDER=Microsoft.jet.OLEDB.4.0), which is Windows-only outside code.
' It holds only the members that the program calls and hands the work on to SQLite through Mono.Data.Sqlite,
' so the database file is an SQLite file. Compiled into the program only where the OS is not Windows.
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Friend ReadOnly Sqlite As New SqliteConnection()

        Public Property ConnectionString As String

        ''' <summary>
        ''' As Jet does, fails when the Data Source file does not exist; the path may hold backslashes.
        ''' </summary>
        Public Sub Open()
            Dim given As New Common.DbConnectionStringBuilder() With {.ConnectionString = ConnectionString}
            Dim target As New SqliteConnectionStringBuilder()
            target.DataSource = CStr(given("Data Source")).Replace("\", "/")
            target.FailIfMissing = True
            Sqlite.ConnectionString = target.ConnectionString
            Sqlite.Open()
        End Sub

        Public Sub Close()
            Sqlite.Close()
        End Sub
    End Class

    Public Class OleDbDataAdapter
        Friend ReadOnly Sqlite As SqliteDataAdapter

        Public Sub New()
        End Sub

        Public Sub New(ByVal selectCommandText As String, ByVal selectConnection As OleDbConnection)
            Sqlite = New SqliteDataAdapter(selectCommandText, selectConnection.Sqlite)
        End Sub

        Public Function Fill(ByVal dataSet As DataSet, ByVal srcTable As String) As Integer
            Return Sqlite.Fill(dataSet, srcTable)
        End Function

        Public Function Update(ByVal dataSet As DataSet, ByVal srcTable As String) As Integer
            Return Sqlite.Update(dataSet, srcTable)
        End Function
    End Class

    Public Class OleDbCommandBuilder
        ' The SQLite builder hooks itself to the adapter and gives it the insert command that Update needs.
        Public Sub New(ByVal adapter As OleDbDataAdapter)
            Dim builder As New SqliteCommandBuilder(adapter.Sqlite)
        End Sub
    End Class

End Namespace
