''' <summary>
''' An item of the column lists of F_editar_listados: the formula name as shown (and used as a
''' variable name), the formula id in ItemData and whether it is visible in the report.
''' </summary>
Public Class Cls_lista
    Public Texto As String
    Public ItemData As Integer
    Public Visible As Boolean

    Public Sub New(ByVal Texto As String, ByVal ItemData As Integer, ByVal Visible As Boolean)
        Me.Texto = Texto
        Me.ItemData = ItemData
        Me.Visible = Visible
    End Sub

    Public Overrides Function ToString() As String
        Return Texto
    End Function
End Class
