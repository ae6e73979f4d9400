''' <summary>
''' Declares no members, so instances hold no data or behaviour of their own.
''' </summary>
Public Class C_resultados

End Class
