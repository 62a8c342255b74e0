' Stand-in for the Jet OLE DB provider, which Mono does not have: only the OleDb classes and members
' that the program calls, handing the work on to SQLite through Mono.Data.Sqlite. The .vbproj compiles
' it only where the OS is not Windows; the data file is an SQLite database made from src/spjxc.sql.
Imports System.Data.Common
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Friend ReadOnly Connection As SqliteConnection

        Public Sub New(ByVal connectionString As String)
            Dim Builder As New DbConnectionStringBuilder With {.ConnectionString = connectionString}
            Connection = New SqliteConnection("Data Source=" & CStr(Builder("Data Source")) & ";FailIfMissing=True")
        End Sub
    End Class

    Public Class OleDbDataAdapter
        Private ReadOnly Adapter As SqliteDataAdapter

        Public Sub New(ByVal selectCommandText As String, ByVal selectConnection As OleDbConnection)
            Adapter = New SqliteDataAdapter(selectCommandText, selectConnection.Connection)
        End Sub

        Public Function Fill(ByVal dataTable As DataTable) As Integer
            Return Adapter.Fill(dataTable)
        End Function
    End Class

End Namespace
