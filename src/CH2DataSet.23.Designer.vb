Option Strict Off
Option Explicit On

Partial Public Class CH2DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Usuarios_sistemaRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableUsuarios_sistema = CType(Me.Table,Usuarios_sistemaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id() As Integer
            Get
                Return CType(Me(Me.tableUsuarios_sistema.idColumn),Integer)
            End Get
            Set
                Me(Me.tableUsuarios_sistema.idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nombre() As String
            Get
                Try 
                    Return CType(Me(Me.tableUsuarios_sistema.nombreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'nombre' de la tabla 'Usuarios_sistema' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUsuarios_sistema.nombreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property clave() As String
            Get
                Try 
                    Return CType(Me(Me.tableUsuarios_sistema.claveColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'clave' de la tabla 'Usuarios_sistema' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUsuarios_sistema.claveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property privilegio() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUsuarios_sistema.privilegioColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'privilegio' de la tabla 'Usuarios_sistema' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUsuarios_sistema.privilegioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnombreNull() As Boolean
            Return Me.IsNull(Me.tableUsuarios_sistema.nombreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnombreNull()
            Me(Me.tableUsuarios_sistema.nombreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsclaveNull() As Boolean
            Return Me.IsNull(Me.tableUsuarios_sistema.claveColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetclaveNull()
            Me(Me.tableUsuarios_sistema.claveColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsprivilegioNull() As Boolean
            Return Me.IsNull(Me.tableUsuarios_sistema.privilegioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetprivilegioNull()
            Me(Me.tableUsuarios_sistema.privilegioColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Palabras_reservadas_cierreRow
        Inherits Global.System.Data.DataRow
        
        Private tablePalabras_reservadas_cierre As Palabras_reservadas_cierreDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePalabras_reservadas_cierre = CType(Me.Table,Palabras_reservadas_cierreDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id() As Integer
            Get
                Return CType(Me(Me.tablePalabras_reservadas_cierre.idColumn),Integer)
            End Get
            Set
                Me(Me.tablePalabras_reservadas_cierre.idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Nombre() As String
            Get
                Try 
                    Return CType(Me(Me.tablePalabras_reservadas_cierre.NombreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Nombre' de la tabla 'Palabras_reservadas_cierre' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablePalabras_reservadas_cierre.NombreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tablePalabras_reservadas_cierre.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Descripcion' de la tabla 'Palabras_reservadas_cierre' es"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePalabras_reservadas_cierre.DescripcionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tipo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePalabras_reservadas_cierre.tipoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'tipo' de la tabla 'Palabras_reservadas_cierre' es DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablePalabras_reservadas_cierre.tipoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNombreNull() As Boolean
            Return Me.IsNull(Me.tablePalabras_reservadas_cierre.NombreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNombreNull()
            Me(Me.tablePalabras_reservadas_cierre.NombreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tablePalabras_reservadas_cierre.DescripcionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescripcionNull()
            Me(Me.tablePalabras_reservadas_cierre.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstipoNull() As Boolean
            Return Me.IsNull(Me.tablePalabras_reservadas_cierre.tipoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettipoNull()
            Me(Me.tablePalabras_reservadas_cierre.tipoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tipo_incidenciasRow
        Inherits Global.System.Data.DataRow
        
        Private tabletipo_incidencias As tipo_incidenciasDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletipo_incidencias = CType(Me.Table,tipo_incidenciasDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id() As Byte
            Get
                Return CType(Me(Me.tabletipo_incidencias.idColumn),Byte)
            End Get
            Set
                Me(Me.tabletipo_incidencias.idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tabletipo_incidencias.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Descripcion' de la tabla 'tipo_incidencias' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletipo_incidencias.DescripcionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tabletipo_incidencias.DescripcionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescripcionNull()
            Me(Me.tabletipo_incidencias.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Temp_calendarioRow
        Inherits Global.System.Data.DataRow
        
        Private tableTemp_calendario As Temp_calendarioDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTemp_calendario = CType(Me.Table,Temp_calendarioDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id() As Integer
            Get
                Return CType(Me(Me.tableTemp_calendario.idColumn),Integer)
            End Get
            Set
                Me(Me.tableTemp_calendario.idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTemp_calendario.fechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'fecha' de la tabla 'Temp_calendario' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemp_calendario.fechaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_horario() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTemp_calendario.id_horarioColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'id_horario' de la tabla 'Temp_calendario' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemp_calendario.id_horarioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tipo_dia() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTemp_calendario.tipo_diaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'tipo_dia' de la tabla 'Temp_calendario' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemp_calendario.tipo_diaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tipo_calendario() As String
            Get
                Try 
                    Return CType(Me(Me.tableTemp_calendario.tipo_calendarioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'tipo_calendario' de la tabla 'Temp_calendario' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemp_calendario.tipo_calendarioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vacaciones() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTemp_calendario.vacacionesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'vacaciones' de la tabla 'Temp_calendario' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemp_calendario.vacacionesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dia() As String
            Get
                Try 
                    Return CType(Me(Me.tableTemp_calendario.diaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'dia' de la tabla 'Temp_calendario' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemp_calendario.diaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id_calendario() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTemp_calendario.id_calendarioColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'id_calendario' de la tabla 'Temp_calendario' es DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableTemp_calendario.id_calendarioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsfechaNull() As Boolean
            Return Me.IsNull(Me.tableTemp_calendario.fechaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetfechaNull()
            Me(Me.tableTemp_calendario.fechaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isid_horarioNull() As Boolean
            Return Me.IsNull(Me.tableTemp_calendario.id_horarioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setid_horarioNull()
            Me(Me.tableTemp_calendario.id_horarioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istipo_diaNull() As Boolean
            Return Me.IsNull(Me.tableTemp_calendario.tipo_diaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settipo_diaNull()
            Me(Me.tableTemp_calendario.tipo_diaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istipo_calendarioNull() As Boolean
            Return Me.IsNull(Me.tableTemp_calendario.tipo_calendarioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settipo_calendarioNull()
            Me(Me.tableTemp_calendario.tipo_calendarioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvacacionesNull() As Boolean
            Return Me.IsNull(Me.tableTemp_calendario.vacacionesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvacacionesNull()
            Me(Me.tableTemp_calendario.vacacionesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdiaNull() As Boolean
            Return Me.IsNull(Me.tableTemp_calendario.diaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdiaNull()
            Me(Me.tableTemp_calendario.diaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isid_calendarioNull() As Boolean
            Return Me.IsNull(Me.tableTemp_calendario.id_calendarioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setid_calendarioNull()
            Me(Me.tableTemp_calendario.id_calendarioColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Temp_marcajesRow
        Inherits Global.System.Data.DataRow
        
        Private tableTemp_marcajes As Temp_marcajesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTemp_marcajes = CType(Me.Table,Temp_marcajesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTemp_marcajes.idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'id' de la tabla 'Temp_marcajes' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemp_marcajes.idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FechaHora() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTemp_marcajes.FechaHoraColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FechaHora' de la tabla 'Temp_marcajes' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemp_marcajes.FechaHoraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Numero_Terminal() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTemp_marcajes.Numero_TerminalColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Numero_Terminal' de la tabla 'Temp_marcajes' es DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableTemp_marcajes.Numero_TerminalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property codigo_incidencia() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTemp_marcajes.codigo_incidenciaColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'codigo_incidencia' de la tabla 'Temp_marcajes' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemp_marcajes.codigo_incidenciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property entrada_salida() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTemp_marcajes.entrada_salidaColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'entrada_salida' de la tabla 'Temp_marcajes' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemp_marcajes.entrada_salidaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tarjeta() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTemp_marcajes.tarjetaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'tarjeta' de la tabla 'Temp_marcajes' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemp_marcajes.tarjetaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property subcodigo() As UInteger
            Get
                Try 
                    Return CType(Me(Me.tableTemp_marcajes.subcodigoColumn),UInteger)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'subcodigo' de la tabla 'Temp_marcajes' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemp_marcajes.subcodigoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tipo() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTemp_marcajes.tipoColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'tipo' de la tabla 'Temp_marcajes' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemp_marcajes.tipoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property habilitado() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTemp_marcajes.habilitadoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'habilitado' de la tabla 'Temp_marcajes' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemp_marcajes.habilitadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_usuario() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTemp_marcajes.ID_usuarioColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ID_usuario' de la tabla 'Temp_marcajes' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTemp_marcajes.ID_usuarioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidNull() As Boolean
            Return Me.IsNull(Me.tableTemp_marcajes.idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidNull()
            Me(Me.tableTemp_marcajes.idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFechaHoraNull() As Boolean
            Return Me.IsNull(Me.tableTemp_marcajes.FechaHoraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFechaHoraNull()
            Me(Me.tableTemp_marcajes.FechaHoraColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumero_TerminalNull() As Boolean
            Return Me.IsNull(Me.tableTemp_marcajes.Numero_TerminalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumero_TerminalNull()
            Me(Me.tableTemp_marcajes.Numero_TerminalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscodigo_incidenciaNull() As Boolean
            Return Me.IsNull(Me.tableTemp_marcajes.codigo_incidenciaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcodigo_incidenciaNull()
            Me(Me.tableTemp_marcajes.codigo_incidenciaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isentrada_salidaNull() As Boolean
            Return Me.IsNull(Me.tableTemp_marcajes.entrada_salidaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setentrada_salidaNull()
            Me(Me.tableTemp_marcajes.entrada_salidaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstarjetaNull() As Boolean
            Return Me.IsNull(Me.tableTemp_marcajes.tarjetaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettarjetaNull()
            Me(Me.tableTemp_marcajes.tarjetaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssubcodigoNull() As Boolean
            Return Me.IsNull(Me.tableTemp_marcajes.subcodigoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsubcodigoNull()
            Me(Me.tableTemp_marcajes.subcodigoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstipoNull() As Boolean
            Return Me.IsNull(Me.tableTemp_marcajes.tipoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettipoNull()
            Me(Me.tableTemp_marcajes.tipoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IshabilitadoNull() As Boolean
            Return Me.IsNull(Me.tableTemp_marcajes.habilitadoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SethabilitadoNull()
            Me(Me.tableTemp_marcajes.habilitadoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsID_usuarioNull() As Boolean
            Return Me.IsNull(Me.tableTemp_marcajes.ID_usuarioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetID_usuarioNull()
            Me(Me.tableTemp_marcajes.ID_usuarioColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
End Class
