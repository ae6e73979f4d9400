' Declares a Windows Forms form's grid columns, two as combo boxes and one as a check box, plus
' class-level connection string, OLE DB adapter and DataTable fields any member of the class can
' share.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class F_usuarios
    Inherits System.Windows.Forms.Form

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Numero_Terminal As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tarjeta As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FechaHora As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents entrada_salida As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents codigo_incidencia As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents SubCodigo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents habilitado As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents ID_usuario As System.Windows.Forms.DataGridViewTextBoxColumn

    Private Conexion As String
    ''' <summary>
    ''' Dim at class level is Private by default.
    ''' </summary>
    Dim Comando1 As System.Data.OleDb.OleDbDataAdapter
    Private MyTabla As DataTable
    ''' <summary>
    ''' Declared without bounds, so it stays Nothing until an array is assigned.
    ''' </summary>
    Public Listados() As Listado_
End Class
