' Stand-in for OleDbCommand of the Jet OLE DB provider (System.Data.OleDb), which Mono does not implement:
' turns Jet SQL into SQLite SQL and runs it through Mono.Data.Sqlite, binding the ? parameters by position.
Imports System.Data.Common
Imports System.Globalization
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbCommand
        Inherits DbCommand

        Private ReadOnly Parametros As New OleDbParameterCollection

        Public Sub New()
        End Sub

        Public Sub New(ByVal cmdText As String, ByVal connection As OleDbConnection)
            CommandText = cmdText
            Me.Connection = connection
        End Sub

        Public Overrides Property CommandText As String
        Public Shadows Property Connection As OleDbConnection
        Public Overrides Property CommandTimeout As Integer
        Public Overrides Property CommandType As CommandType = CommandType.Text
        Public Overrides Property DesignTimeVisible As Boolean
        Public Overrides Property UpdatedRowSource As UpdateRowSource = UpdateRowSource.Both
        Protected Overrides Property DbTransaction As DbTransaction

        Public Shadows ReadOnly Property Parameters As OleDbParameterCollection
            Get
                Return Parametros
            End Get
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection As DbParameterCollection
            Get
                Return Parametros
            End Get
        End Property

        Protected Overrides Property DbConnection As DbConnection
            Get
                Return Connection
            End Get
            Set(ByVal value As DbConnection)
                Connection = CType(value, OleDbConnection)
            End Set
        End Property

        Public Shadows Function ExecuteReader() As OleDbDataReader
            Return New OleDbDataReader(ExecuteDbDataReader(CommandBehavior.Default))
        End Function

        Protected Overrides Function ExecuteDbDataReader(ByVal behavior As CommandBehavior) As DbDataReader
            Dim Orden = Comando()
            Dim Lector = Orden.ExecuteReader(behavior)
            ' Disposed now, the reader disposes it on closing: its statements are released then, not by the finalizer.
            Orden.Dispose()
            ' The connection keeps the readers still open, to close them with itself.
            Connection.Lectores.RemoveAll(Function(r) If(TryCast(r.Target, DbDataReader)?.IsClosed, True))
            Connection.Lectores.Add(New WeakReference(Lector))
            Return Lector
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            Using C = Comando()
                Return C.ExecuteNonQuery()
            End Using
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Using C = Comando()
                Return C.ExecuteScalar()
            End Using
        End Function

        Public Overrides Sub Cancel()
        End Sub

        Public Overrides Sub Prepare()
        End Sub

        Protected Overrides Function CreateDbParameter() As DbParameter
            Return New OleDbParameter
        End Function

        ' The SQLite command: translated text, the parameters bound unnamed in order.
        Private Function Comando() As SqliteCommand
            Dim Resultado As New SqliteCommand(Traducir(CommandText), Connection.Sqlite)
            For Each Parametro As OleDbParameter In Parametros
                Resultado.Parameters.Add(New SqliteParameter With {.Value = Valor(Parametro.Value)})
            Next
            Return Resultado
        End Function

        ' #month/day/year [h:m[:s]]# literals, True/False and @@IDENTITY.
        Private Shared ReadOnly FechaJet As New Regex("#\s*(\d{1,2})[/.-](\d{1,2})[/.-](\d{2,4})(?:\s+(\d{1,2})[:.](\d{1,2})(?:[:.](\d{1,2}))?)?\s*#")
        Private Shared ReadOnly Logico As New Regex("\b(true|false)\b", RegexOptions.IgnoreCase)
        Private Shared ReadOnly Identidad As New Regex("@@identity", RegexOptions.IgnoreCase)

        Private Shared Function Traducir(ByVal SQL As String) As String
            SQL = FechaJet.Replace(SQL, AddressOf Fecha)
            SQL = Logico.Replace(SQL, Function(m) If(m.Value.ToLowerInvariant() = "true", "-1", "0"))
            Return Identidad.Replace(SQL, "last_insert_rowid()")
        End Function

        ' Two-digit years as Jet reads them: 00-29 are 20xx, 30-99 are 19xx.
        Private Shared Function Fecha(ByVal m As Match) As String
            Dim Anio = Numero(m.Groups(3))
            If m.Groups(3).Length = 2 Then Anio += If(Anio < 30, 2000, 1900)
            Return "'" & Texto(New DateTime(Anio, Numero(m.Groups(1)), Numero(m.Groups(2)),
                                            Numero(m.Groups(4)), Numero(m.Groups(5)), Numero(m.Groups(6)))) & "'"
        End Function

        Private Shared Function Numero(ByVal g As Group) As Integer
            Return If(g.Success, Integer.Parse(g.Value, CultureInfo.InvariantCulture), 0)
        End Function

        ' Dates as text in whole seconds, Booleans as Jet's -1/0.
        Private Shared Function Valor(ByVal v As Object) As Object
            If v Is Nothing Then Return DBNull.Value
            If TypeOf v Is DateTime Then Return Texto(CDate(v))
            If TypeOf v Is Boolean Then Return If(CBool(v), -1, 0)
            Return v
        End Function

        Private Shared Function Texto(ByVal d As DateTime) As String
            Return d.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture)
        End Function
    End Class

End Namespace
