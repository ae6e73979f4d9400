Imports ControlHorarioNet.Funciones
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Partial Public Class F_usuarios
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    Dim Dset As New DataSet

    Public ListadoSeleccionado As Integer = 0

    Dim Mydataset As New DataSet

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Release components only on an explicit Dispose, not from the finalizer; components stays
        ' Nothing when the designer added none.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Always runs, so the base form still frees its own resources.
        MyBase.Dispose(disposing)
    End Sub

End Class
