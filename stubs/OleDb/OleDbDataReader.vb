' Stand-in for OleDbDataReader of the Jet OLE DB provider (System.Data.OleDb), which Mono does not implement:
' reads a Mono.Data.Sqlite reader; column names are matched case-insensitively.
Imports System.Data.Common

Namespace Global.System.Data.OleDb

    Public Class OleDbDataReader
        Private ReadOnly Lector As DbDataReader

        Friend Sub New(ByVal Lector As DbDataReader)
            Me.Lector = Lector
        End Sub

        Public Function Read() As Boolean
            Return Lector.Read()
        End Function

        Default Public ReadOnly Property Item(ByVal name As String) As Object
            Get
                Return Lector(name)
            End Get
        End Property

        Public Sub Close()
            Lector.Close()
        End Sub
    End Class

End Namespace
