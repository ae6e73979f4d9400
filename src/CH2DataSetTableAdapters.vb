Namespace CH2DataSetTableAdapters

    ''' <summary>
    ''' Shared body of the CH2DataSet table adapters: Fill and Update of one table of CH3 through OleDb.
    ''' The connection string is read from My.Settings when the adapter runs, since the designers create
    ''' the adapters before Provider.IniciarProveedor sets it. After an insert the new AutoNumber id is
    ''' written back into the row, so that callers can find the row by id and use it at once.
    ''' </summary>
    Public Class TableAdapterBase
        Inherits System.ComponentModel.Component

        Private ReadOnly Tabla As String
        Private ReadOnly Orden As String
        Private ConexionAdaptador As OleDb.OleDbConnection
        Public Property ClearBeforeFill As Boolean = True

        Protected Sub New(ByVal Tabla As String, ByVal Orden As String)
            Me.Tabla = Tabla
            Me.Orden = Orden
        End Sub

        Public ReadOnly Property Connection() As OleDb.OleDbConnection
            Get
                If ConexionAdaptador Is Nothing Then ConexionAdaptador = New OleDb.OleDbConnection
                If ConexionAdaptador.State = ConnectionState.Closed Then ConexionAdaptador.ConnectionString = My.Settings.CH2ConnectionString
                Return ConexionAdaptador
            End Get
        End Property

        Public Function Fill(ByVal Tabla As DataTable) As Integer
            Return Rellenar(Tabla, "")
        End Function

        Protected Function Rellenar(ByVal Tabla As DataTable, ByVal Filtro As String, ByVal ParamArray Valores() As Object) As Integer
            Dim Adaptador As New OleDb.OleDbDataAdapter("SELECT * FROM " & Me.Tabla & Filtro & " ORDER BY " & Orden, Connection)
            For Each Valor In Valores
                Adaptador.SelectCommand.Parameters.AddWithValue("?", Valor)
            Next
            If ClearBeforeFill Then Tabla.Clear()
            ' New rows count down from -1, so the id read back after an insert never meets another new row's.
            For Each Clave In Tabla.PrimaryKey.Where(Function(c) c.AutoIncrement)
                Clave.AutoIncrementSeed = -1
                Clave.AutoIncrementStep = -1
            Next
            Return Adaptador.Fill(Tabla)
        End Function

        Public Function Update(ByVal Tabla As DataTable) As Integer
            Return Adaptador(Tabla).Update(Tabla)
        End Function

        Public Function Update(ByVal Fila As DataRow) As Integer
            Return Adaptador(Fila.Table).Update(New DataRow() {Fila})
        End Function

        ' INSERT, UPDATE and DELETE over the table's columns, the rows found by their key.
        Private Function Adaptador(ByVal Tabla As DataTable) As OleDb.OleDbDataAdapter
            Dim Clave = Tabla.PrimaryKey(0)
            Dim Columnas = (From Columna As DataColumn In Tabla.Columns Where Not Columna.AutoIncrement Select Columna.ColumnName).ToArray
            Dim Resultado As New OleDb.OleDbDataAdapter With {
                .InsertCommand = Comando("INSERT INTO " & Me.Tabla & " (" & String.Join(", ", Columnas) & ") VALUES (" & String.Join(", ", Columnas.Select(Function(c) "?")) & ")", Columnas, ""),
                .UpdateCommand = Comando("UPDATE " & Me.Tabla & " SET " & String.Join(", ", Columnas.Select(Function(c) c & " = ?")) & " WHERE " & Clave.ColumnName & " = ?", Columnas, Clave.ColumnName),
                .DeleteCommand = Comando("DELETE FROM " & Me.Tabla & " WHERE " & Clave.ColumnName & " = ?", New String() {}, Clave.ColumnName)}
            If Clave.AutoIncrement Then AddHandler Resultado.RowUpdated, AddressOf LeerIdentidad
            Return Resultado
        End Function

        Private Function Comando(ByVal SQL As String, ByVal Columnas() As String, ByVal Clave As String) As OleDb.OleDbCommand
            Dim Resultado As New OleDb.OleDbCommand(SQL, Connection)
            For Each Columna In Columnas
                Resultado.Parameters.Add(New OleDb.OleDbParameter With {.SourceColumn = Columna})
            Next
            If Clave <> "" Then Resultado.Parameters.Add(New OleDb.OleDbParameter With {.SourceColumn = Clave, .SourceVersion = DataRowVersion.Original})
            Return Resultado
        End Function

        Private Sub LeerIdentidad(ByVal sender As Object, ByVal e As OleDb.OleDbRowUpdatedEventArgs)
            If e.Status = UpdateStatus.Continue AndAlso e.StatementType = StatementType.Insert Then
                e.Row(e.Row.Table.PrimaryKey(0)) = New OleDb.OleDbCommand("SELECT @@IDENTITY", Connection).ExecuteScalar()
            End If
        End Sub
    End Class

    Public Class CalendariosTableAdapter : Inherits TableAdapterBase
        Public Sub New()
            MyBase.New("calendarios", "id")
        End Sub
    End Class

    Public Class Calendarios_diasTableAdapter : Inherits TableAdapterBase
        Public Sub New()
            MyBase.New("calendarios_dias", "id")
        End Sub
    End Class

    Public Class CategoriasTableAdapter : Inherits TableAdapterBase
        Public Sub New()
            MyBase.New("categorias", "id")
        End Sub
    End Class

    Public Class GruposTableAdapter : Inherits TableAdapterBase
        Public Sub New()
            MyBase.New("grupos", "id")
        End Sub
    End Class

    Public Class HorariosTableAdapter : Inherits TableAdapterBase
        Public Sub New()
            MyBase.New("horarios", "id")
        End Sub
    End Class

    Public Class IncidenciasTableAdapter : Inherits TableAdapterBase
        Public Sub New()
            MyBase.New("incidencias", "codigo")
        End Sub

        Public Function FillBy(ByVal Tabla As DataTable) As Integer
            Return Fill(Tabla)
        End Function
    End Class

    Public Class Palabras_reservadasTableAdapter : Inherits TableAdapterBase
        Public Sub New()
            MyBase.New("Palabras_reservadas", "id")
        End Sub
    End Class

    Public Class Palabras_reservadas_cierreTableAdapter : Inherits TableAdapterBase
        Public Sub New()
            MyBase.New("Palabras_reservadas_cierre", "id")
        End Sub
    End Class

    Public Class TarjetasTableAdapter : Inherits TableAdapterBase
        Public Sub New()
            MyBase.New("tarjetas", "id")
        End Sub
    End Class

    Public Class TextosTipoIncidenciasTableAdapter : Inherits TableAdapterBase
        Public Sub New()
            MyBase.New("TextosTipoIncidencias", "Valor")
        End Sub
    End Class

    Public Class Tipo_UsuariosTableAdapter : Inherits TableAdapterBase
        Public Sub New()
            MyBase.New("Tipo_Usuarios", "Codigo")
        End Sub
    End Class

    Public Class Tipo_formulasTableAdapter : Inherits TableAdapterBase
        Public Sub New()
            MyBase.New("Tipo_formulas", "id")
        End Sub
    End Class

    Public Class Tipo_horariolibreTableAdapter : Inherits TableAdapterBase
        Public Sub New()
            MyBase.New("Tipo_horariolibre", "codigo")
        End Sub
    End Class

    Public Class Tipo_movimientoTableAdapter : Inherits TableAdapterBase
        Public Sub New()
            MyBase.New("Tipo_movimiento", "codigo")
        End Sub
    End Class

    Public Class UsuariosTableAdapter : Inherits TableAdapterBase
        Public Sub New()
            MyBase.New("usuarios", "id")
        End Sub
    End Class

    Public Class Usuarios_ContratosTableAdapter : Inherits TableAdapterBase
        Public Sub New()
            MyBase.New("usuarios_contratos", "Fecha_inicio")
        End Sub

        Public Function FillBy(ByVal Tabla As DataTable, ByVal id_usuario As Object) As Integer
            Return Rellenar(Tabla, " WHERE id_usuario = ?", id_usuario)
        End Function
    End Class

    Public Class Usuarios_sistemaTableAdapter : Inherits TableAdapterBase
        Public Sub New()
            MyBase.New("usuarios_sistema", "id")
        End Sub
    End Class

    Public Class formulasTableAdapter : Inherits TableAdapterBase
        Public Sub New()
            MyBase.New("formulas", "id")
        End Sub
    End Class

    Public Class tipo_aplicarTableAdapter : Inherits TableAdapterBase
        Public Sub New()
            MyBase.New("tipo_aplicar", "id")
        End Sub
    End Class

    Public Class tipo_calendarioTableAdapter : Inherits TableAdapterBase
        Public Sub New()
            MyBase.New("tipo_calendario", "id")
        End Sub
    End Class

    Public Class tipo_diaTableAdapter : Inherits TableAdapterBase
        Public Sub New()
            MyBase.New("tipo_dia", "id")
        End Sub
    End Class

    Public Class tipo_horarioTableAdapter : Inherits TableAdapterBase
        Public Sub New()
            MyBase.New("tipo_horario", "codigo")
        End Sub
    End Class

    Public Class tipo_incidenciasTableAdapter : Inherits TableAdapterBase
        Public Sub New()
            MyBase.New("tipo_incidencias", "id")
        End Sub
    End Class

End Namespace
