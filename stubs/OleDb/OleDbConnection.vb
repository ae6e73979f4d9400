' Stand-in for OleDbConnection of the Jet OLE DB provider (System.Data.OleDb), which Mono does not implement:
' opens the Jet string's Data Source as a SQLite file through Mono.Data.Sqlite.
Imports System.Data.Common
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Inherits DbConnection

        Friend Sqlite As SqliteConnection
        ' Weak, so that readers the code drops can still be collected.
        Friend ReadOnly Lectores As New List(Of WeakReference)

        Public Sub New()
        End Sub

        Public Sub New(ByVal connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        Public Overrides Property ConnectionString As String

        Public Overrides ReadOnly Property State As ConnectionState
            Get
                Return If(Sqlite Is Nothing, ConnectionState.Closed, Sqlite.State)
            End Get
        End Property

        ' Provider, Persist Security Info and the password are ignored; like Jet, only an existing file opens.
        Public Overrides Sub Open()
            Dim Jet As New DbConnectionStringBuilder With {.ConnectionString = ConnectionString}
            Dim Cadena As New DbConnectionStringBuilder From {
                {"Data Source", CStr(Jet("Data Source")).Replace("\"c, "/"c)},
                {"Journal Mode", "WAL"},
                {"FailIfMissing", "True"}}
            Sqlite = New SqliteConnection(Cadena.ConnectionString)
            Sqlite.Open()
        End Sub

        ' Readers the code left open are closed with their connection.
        Public Overrides Sub Close()
            For Each Referencia In Lectores
                Dim Lector = TryCast(Referencia.Target, DbDataReader)
                If Lector IsNot Nothing Then Lector.Close()
            Next
            Lectores.Clear()
            If Sqlite IsNot Nothing Then Sqlite.Dispose()
            Sqlite = Nothing
        End Sub

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then Close()
            MyBase.Dispose(disposing)
        End Sub

        Public Overrides ReadOnly Property Database As String = ""
        Public Overrides ReadOnly Property DataSource As String = ""
        Public Overrides ReadOnly Property ServerVersion As String = ""

        Public Overrides Sub ChangeDatabase(ByVal databaseName As String)
            Throw New NotSupportedException()
        End Sub

        Protected Overrides Function BeginDbTransaction(ByVal isolationLevel As IsolationLevel) As DbTransaction
            Throw New NotSupportedException()
        End Function

        Protected Overrides Function CreateDbCommand() As DbCommand
            Return New OleDbCommand With {.Connection = Me}
        End Function
    End Class

End Namespace
