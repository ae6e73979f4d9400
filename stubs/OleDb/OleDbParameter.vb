' Stand-in for OleDbParameter, OleDbParameterCollection and OleDbType of the Jet OLE DB provider
' (System.Data.OleDb), which Mono does not implement. Values go to SQLite by position; the type is not used.
Imports System.Data.Common

Namespace Global.System.Data.OleDb

    Public Enum OleDbType
        [Integer] = 3
        [Date] = 7
        VarWChar = 202
        LongVarWChar = 203
    End Enum

    Public Class OleDbParameter
        Inherits DbParameter

        Public Sub New()
        End Sub

        Public Sub New(ByVal name As String, ByVal dataType As OleDbType, ByVal size As Integer, ByVal srcColumn As String)
            ParameterName = name
            Me.Size = size
            SourceColumn = srcColumn
        End Sub

        Public Sub New(ByVal parameterName As String, ByVal dbType As OleDbType, ByVal size As Integer, ByVal direction As ParameterDirection,
                       ByVal isNullable As Boolean, ByVal precision As Byte, ByVal scale As Byte, ByVal srcColumn As String,
                       ByVal srcVersion As DataRowVersion, ByVal value As Object)
            Me.New(parameterName, dbType, size, srcColumn)
            Me.Direction = direction
            Me.IsNullable = isNullable
            SourceVersion = srcVersion
            Me.Value = value
        End Sub

        Public Overrides Property DbType As DbType
        Public Overrides Property Direction As ParameterDirection = ParameterDirection.Input
        Public Overrides Property IsNullable As Boolean
        Public Overrides Property ParameterName As String
        Public Overrides Property Size As Integer
        Public Overrides Property SourceColumn As String
        Public Overrides Property SourceColumnNullMapping As Boolean
        Public Overrides Property SourceVersion As DataRowVersion = DataRowVersion.Current
        Public Overrides Property Value As Object

        Public Overrides Sub ResetDbType()
        End Sub
    End Class

    Public Class OleDbParameterCollection
        Inherits DbParameterCollection

        Private ReadOnly Lista As New List(Of OleDbParameter)

        Public Overloads Function Add(ByVal value As OleDbParameter) As OleDbParameter
            Lista.Add(value)
            Return value
        End Function

        Public Overloads Function Add(ByVal parameterName As String, ByVal oleDbType As OleDbType) As OleDbParameter
            Return Add(New OleDbParameter With {.ParameterName = parameterName})
        End Function

        Public Function AddWithValue(ByVal parameterName As String, ByVal value As Object) As OleDbParameter
            Return Add(New OleDbParameter With {.ParameterName = parameterName, .Value = value})
        End Function

        Public Overrides Function Add(ByVal value As Object) As Integer
            Lista.Add(CType(value, OleDbParameter))
            Return Lista.Count - 1
        End Function

        Public Overrides Sub AddRange(ByVal values As Array)
            For Each Parametro As OleDbParameter In values
                Lista.Add(Parametro)
            Next
        End Sub

        Public Overrides ReadOnly Property Count As Integer
            Get
                Return Lista.Count
            End Get
        End Property

        Public Overrides ReadOnly Property SyncRoot As Object
            Get
                Return Lista
            End Get
        End Property

        Public Overrides Function GetEnumerator() As IEnumerator
            Return Lista.GetEnumerator()
        End Function

        Protected Overrides Function GetParameter(ByVal index As Integer) As DbParameter
            Return Lista(index)
        End Function

        Protected Overrides Function GetParameter(ByVal parameterName As String) As DbParameter
            Return Lista(IndexOf(parameterName))
        End Function

        Public Overrides Function IndexOf(ByVal parameterName As String) As Integer
            Return Lista.FindIndex(Function(p) p.ParameterName = parameterName)
        End Function

        Public Overrides Function IndexOf(ByVal value As Object) As Integer
            Return Lista.IndexOf(TryCast(value, OleDbParameter))
        End Function

        Public Overrides Function Contains(ByVal value As Object) As Boolean
            Return IndexOf(value) >= 0
        End Function

        Public Overrides Function Contains(ByVal value As String) As Boolean
            Return IndexOf(value) >= 0
        End Function

        Public Overrides Sub Clear()
            Lista.Clear()
        End Sub

        Public Overrides Sub CopyTo(ByVal array As Array, ByVal index As Integer)
            CType(Lista, ICollection).CopyTo(array, index)
        End Sub

        Public Overrides Sub Insert(ByVal index As Integer, ByVal value As Object)
            Lista.Insert(index, CType(value, OleDbParameter))
        End Sub

        Public Overrides Sub Remove(ByVal value As Object)
            Lista.Remove(CType(value, OleDbParameter))
        End Sub

        Public Overrides Sub RemoveAt(ByVal index As Integer)
            Lista.RemoveAt(index)
        End Sub

        Public Overrides Sub RemoveAt(ByVal parameterName As String)
            Lista.RemoveAt(IndexOf(parameterName))
        End Sub

        Protected Overrides Sub SetParameter(ByVal index As Integer, ByVal value As DbParameter)
            Lista(index) = CType(value, OleDbParameter)
        End Sub

        Protected Overrides Sub SetParameter(ByVal parameterName As String, ByVal value As DbParameter)
            Lista(IndexOf(parameterName)) = CType(value, OleDbParameter)
        End Sub
    End Class

End Namespace
