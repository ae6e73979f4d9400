''' <summary>
''' Holds a description, code and mode; ToString returns only Descripcion, so converting an instance
''' to text never shows Codigo or Modo.
''' </summary>
Public Class C_list_incidencias
    Public Descripcion As String
    Public Codigo As Integer
    Public Modo As Integer
    Public Overrides Function ToString() As String
        Return Descripcion
    End Function
End Class
