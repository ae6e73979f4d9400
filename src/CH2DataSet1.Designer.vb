Option Strict Off
Option Explicit On

Partial Public Class CH2DataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("Grupos")) Is Nothing) Then
                MyBase.Tables.Add(New GruposDataTable(ds.Tables("Grupos")))
            End If
            If (Not (ds.Tables("Usuarios")) Is Nothing) Then
                MyBase.Tables.Add(New UsuariosDataTable(ds.Tables("Usuarios")))
            End If
            If (Not (ds.Tables("Categorias")) Is Nothing) Then
                MyBase.Tables.Add(New CategoriasDataTable(ds.Tables("Categorias")))
            End If
            If (Not (ds.Tables("Tarjetas")) Is Nothing) Then
                MyBase.Tables.Add(New TarjetasDataTable(ds.Tables("Tarjetas")))
            End If
            If (Not (ds.Tables("Calendarios")) Is Nothing) Then
                MyBase.Tables.Add(New CalendariosDataTable(ds.Tables("Calendarios")))
            End If
            If (Not (ds.Tables("Calendarios_dias")) Is Nothing) Then
                MyBase.Tables.Add(New Calendarios_diasDataTable(ds.Tables("Calendarios_dias")))
            End If
            If (Not (ds.Tables("Horarios")) Is Nothing) Then
                MyBase.Tables.Add(New HorariosDataTable(ds.Tables("Horarios")))
            End If
            If (Not (ds.Tables("Tipo_marcajes")) Is Nothing) Then
                MyBase.Tables.Add(New Tipo_marcajesDataTable(ds.Tables("Tipo_marcajes")))
            End If
            If (Not (ds.Tables("Incidencias")) Is Nothing) Then
                MyBase.Tables.Add(New IncidenciasDataTable(ds.Tables("Incidencias")))
            End If
            If (Not (ds.Tables("marcajes")) Is Nothing) Then
                MyBase.Tables.Add(New marcajesDataTable(ds.Tables("marcajes")))
            End If
            If (Not (ds.Tables("Tipo_movimiento")) Is Nothing) Then
                MyBase.Tables.Add(New Tipo_movimientoDataTable(ds.Tables("Tipo_movimiento")))
            End If
            If (Not (ds.Tables("tipo_aplicar")) Is Nothing) Then
                MyBase.Tables.Add(New tipo_aplicarDataTable(ds.Tables("tipo_aplicar")))
            End If
            If (Not (ds.Tables("tipo_calendario")) Is Nothing) Then
                MyBase.Tables.Add(New tipo_calendarioDataTable(ds.Tables("tipo_calendario")))
            End If
            If (Not (ds.Tables("tipo_dia")) Is Nothing) Then
                MyBase.Tables.Add(New tipo_diaDataTable(ds.Tables("tipo_dia")))
            End If
            If (Not (ds.Tables("formulas")) Is Nothing) Then
                MyBase.Tables.Add(New formulasDataTable(ds.Tables("formulas")))
            End If
            If (Not (ds.Tables("Tipo_formulas")) Is Nothing) Then
                MyBase.Tables.Add(New Tipo_formulasDataTable(ds.Tables("Tipo_formulas")))
            End If
            If (Not (ds.Tables("tipo_horario")) Is Nothing) Then
                MyBase.Tables.Add(New tipo_horarioDataTable(ds.Tables("tipo_horario")))
            End If
            If (Not (ds.Tables("Tipo_horariolibre")) Is Nothing) Then
                MyBase.Tables.Add(New Tipo_horariolibreDataTable(ds.Tables("Tipo_horariolibre")))
            End If
            If (Not (ds.Tables("TextosTipoIncidencias")) Is Nothing) Then
                MyBase.Tables.Add(New TextosTipoIncidenciasDataTable(ds.Tables("TextosTipoIncidencias")))
            End If
            If (Not (ds.Tables("Tipo_Usuarios")) Is Nothing) Then
                MyBase.Tables.Add(New Tipo_UsuariosDataTable(ds.Tables("Tipo_Usuarios")))
            End If
            If (Not (ds.Tables("Palabras_reservadas")) Is Nothing) Then
                MyBase.Tables.Add(New Palabras_reservadasDataTable(ds.Tables("Palabras_reservadas")))
            End If
            If (Not (ds.Tables("Usuarios_Contratos")) Is Nothing) Then
                MyBase.Tables.Add(New Usuarios_ContratosDataTable(ds.Tables("Usuarios_Contratos")))
            End If
            If (Not (ds.Tables("Usuarios_categorias")) Is Nothing) Then
                MyBase.Tables.Add(New Usuarios_categoriasDataTable(ds.Tables("Usuarios_categorias")))
            End If
            If (Not (ds.Tables("Usuarios_sistema")) Is Nothing) Then
                MyBase.Tables.Add(New Usuarios_sistemaDataTable(ds.Tables("Usuarios_sistema")))
            End If
            If (Not (ds.Tables("Palabras_reservadas_cierre")) Is Nothing) Then
                MyBase.Tables.Add(New Palabras_reservadas_cierreDataTable(ds.Tables("Palabras_reservadas_cierre")))
            End If
            If (Not (ds.Tables("tipo_incidencias")) Is Nothing) Then
                MyBase.Tables.Add(New tipo_incidenciasDataTable(ds.Tables("tipo_incidencias")))
            End If
            If (Not (ds.Tables("Temp_calendario")) Is Nothing) Then
                MyBase.Tables.Add(New Temp_calendarioDataTable(ds.Tables("Temp_calendario")))
            End If
            If (Not (ds.Tables("Temp_marcajes")) Is Nothing) Then
                MyBase.Tables.Add(New Temp_marcajesDataTable(ds.Tables("Temp_marcajes")))
            End If
            If (Not (ds.Tables("temp_resultados")) Is Nothing) Then
                MyBase.Tables.Add(New temp_resultadosDataTable(ds.Tables("temp_resultados")))
            End If
            If (Not (ds.Tables("Temp_resultados_detalle")) Is Nothing) Then
                MyBase.Tables.Add(New Temp_resultados_detalleDataTable(ds.Tables("Temp_resultados_detalle")))
            End If
            If (Not (ds.Tables("Temp_Tarjetas")) Is Nothing) Then
                MyBase.Tables.Add(New Temp_TarjetasDataTable(ds.Tables("Temp_Tarjetas")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(True)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableGrupos = CType(MyBase.Tables("Grupos"),GruposDataTable)
        If (initTable = True) Then
            If (Not (Me.tableGrupos) Is Nothing) Then
                Me.tableGrupos.InitVars
            End If
        End If
        Me.tableUsuarios = CType(MyBase.Tables("Usuarios"),UsuariosDataTable)
        If (initTable = True) Then
            If (Not (Me.tableUsuarios) Is Nothing) Then
                Me.tableUsuarios.InitVars
            End If
        End If
        Me.tableCategorias = CType(MyBase.Tables("Categorias"),CategoriasDataTable)
        If (initTable = True) Then
            If (Not (Me.tableCategorias) Is Nothing) Then
                Me.tableCategorias.InitVars
            End If
        End If
        Me.tableTarjetas = CType(MyBase.Tables("Tarjetas"),TarjetasDataTable)
        If (initTable = True) Then
            If (Not (Me.tableTarjetas) Is Nothing) Then
                Me.tableTarjetas.InitVars
            End If
        End If
        Me.tableCalendarios = CType(MyBase.Tables("Calendarios"),CalendariosDataTable)
        If (initTable = True) Then
            If (Not (Me.tableCalendarios) Is Nothing) Then
                Me.tableCalendarios.InitVars
            End If
        End If
        Me.tableCalendarios_dias = CType(MyBase.Tables("Calendarios_dias"),Calendarios_diasDataTable)
        If (initTable = True) Then
            If (Not (Me.tableCalendarios_dias) Is Nothing) Then
                Me.tableCalendarios_dias.InitVars
            End If
        End If
        Me.tableHorarios = CType(MyBase.Tables("Horarios"),HorariosDataTable)
        If (initTable = True) Then
            If (Not (Me.tableHorarios) Is Nothing) Then
                Me.tableHorarios.InitVars
            End If
        End If
        Me.tableTipo_marcajes = CType(MyBase.Tables("Tipo_marcajes"),Tipo_marcajesDataTable)
        If (initTable = True) Then
            If (Not (Me.tableTipo_marcajes) Is Nothing) Then
                Me.tableTipo_marcajes.InitVars
            End If
        End If
        Me.tableIncidencias = CType(MyBase.Tables("Incidencias"),IncidenciasDataTable)
        If (initTable = True) Then
            If (Not (Me.tableIncidencias) Is Nothing) Then
                Me.tableIncidencias.InitVars
            End If
        End If
        Me.tablemarcajes = CType(MyBase.Tables("marcajes"),marcajesDataTable)
        If (initTable = True) Then
            If (Not (Me.tablemarcajes) Is Nothing) Then
                Me.tablemarcajes.InitVars
            End If
        End If
        Me.tableTipo_movimiento = CType(MyBase.Tables("Tipo_movimiento"),Tipo_movimientoDataTable)
        If (initTable = True) Then
            If (Not (Me.tableTipo_movimiento) Is Nothing) Then
                Me.tableTipo_movimiento.InitVars
            End If
        End If
        Me.tabletipo_aplicar = CType(MyBase.Tables("tipo_aplicar"),tipo_aplicarDataTable)
        If (initTable = True) Then
            If (Not (Me.tabletipo_aplicar) Is Nothing) Then
                Me.tabletipo_aplicar.InitVars
            End If
        End If
        Me.tabletipo_calendario = CType(MyBase.Tables("tipo_calendario"),tipo_calendarioDataTable)
        If (initTable = True) Then
            If (Not (Me.tabletipo_calendario) Is Nothing) Then
                Me.tabletipo_calendario.InitVars
            End If
        End If
        Me.tabletipo_dia = CType(MyBase.Tables("tipo_dia"),tipo_diaDataTable)
        If (initTable = True) Then
            If (Not (Me.tabletipo_dia) Is Nothing) Then
                Me.tabletipo_dia.InitVars
            End If
        End If
        Me.tableformulas = CType(MyBase.Tables("formulas"),formulasDataTable)
        If (initTable = True) Then
            If (Not (Me.tableformulas) Is Nothing) Then
                Me.tableformulas.InitVars
            End If
        End If
        Me.tableTipo_formulas = CType(MyBase.Tables("Tipo_formulas"),Tipo_formulasDataTable)
        If (initTable = True) Then
            If (Not (Me.tableTipo_formulas) Is Nothing) Then
                Me.tableTipo_formulas.InitVars
            End If
        End If
        Me.tabletipo_horario = CType(MyBase.Tables("tipo_horario"),tipo_horarioDataTable)
        If (initTable = True) Then
            If (Not (Me.tabletipo_horario) Is Nothing) Then
                Me.tabletipo_horario.InitVars
            End If
        End If
        Me.tableTipo_horariolibre = CType(MyBase.Tables("Tipo_horariolibre"),Tipo_horariolibreDataTable)
        If (initTable = True) Then
            If (Not (Me.tableTipo_horariolibre) Is Nothing) Then
                Me.tableTipo_horariolibre.InitVars
            End If
        End If
        Me.tableTextosTipoIncidencias = CType(MyBase.Tables("TextosTipoIncidencias"),TextosTipoIncidenciasDataTable)
        If (initTable = True) Then
            If (Not (Me.tableTextosTipoIncidencias) Is Nothing) Then
                Me.tableTextosTipoIncidencias.InitVars
            End If
        End If
        Me.tableTipo_Usuarios = CType(MyBase.Tables("Tipo_Usuarios"),Tipo_UsuariosDataTable)
        If (initTable = True) Then
            If (Not (Me.tableTipo_Usuarios) Is Nothing) Then
                Me.tableTipo_Usuarios.InitVars
            End If
        End If
        Me.tablePalabras_reservadas = CType(MyBase.Tables("Palabras_reservadas"),Palabras_reservadasDataTable)
        If (initTable = True) Then
            If (Not (Me.tablePalabras_reservadas) Is Nothing) Then
                Me.tablePalabras_reservadas.InitVars
            End If
        End If
        Me.tableUsuarios_Contratos = CType(MyBase.Tables("Usuarios_Contratos"),Usuarios_ContratosDataTable)
        If (initTable = True) Then
            If (Not (Me.tableUsuarios_Contratos) Is Nothing) Then
                Me.tableUsuarios_Contratos.InitVars
            End If
        End If
        Me.tableUsuarios_categorias = CType(MyBase.Tables("Usuarios_categorias"),Usuarios_categoriasDataTable)
        If (initTable = True) Then
            If (Not (Me.tableUsuarios_categorias) Is Nothing) Then
                Me.tableUsuarios_categorias.InitVars
            End If
        End If
        Me.tableUsuarios_sistema = CType(MyBase.Tables("Usuarios_sistema"),Usuarios_sistemaDataTable)
        If (initTable = True) Then
            If (Not (Me.tableUsuarios_sistema) Is Nothing) Then
                Me.tableUsuarios_sistema.InitVars
            End If
        End If
        Me.tablePalabras_reservadas_cierre = CType(MyBase.Tables("Palabras_reservadas_cierre"),Palabras_reservadas_cierreDataTable)
        If (initTable = True) Then
            If (Not (Me.tablePalabras_reservadas_cierre) Is Nothing) Then
                Me.tablePalabras_reservadas_cierre.InitVars
            End If
        End If
        Me.tabletipo_incidencias = CType(MyBase.Tables("tipo_incidencias"),tipo_incidenciasDataTable)
        If (initTable = True) Then
            If (Not (Me.tabletipo_incidencias) Is Nothing) Then
                Me.tabletipo_incidencias.InitVars
            End If
        End If
        Me.tableTemp_calendario = CType(MyBase.Tables("Temp_calendario"),Temp_calendarioDataTable)
        If (initTable = True) Then
            If (Not (Me.tableTemp_calendario) Is Nothing) Then
                Me.tableTemp_calendario.InitVars
            End If
        End If
        Me.tableTemp_marcajes = CType(MyBase.Tables("Temp_marcajes"),Temp_marcajesDataTable)
        If (initTable = True) Then
            If (Not (Me.tableTemp_marcajes) Is Nothing) Then
                Me.tableTemp_marcajes.InitVars
            End If
        End If
        Me.tabletemp_resultados = CType(MyBase.Tables("temp_resultados"),temp_resultadosDataTable)
        If (initTable = True) Then
            If (Not (Me.tabletemp_resultados) Is Nothing) Then
                Me.tabletemp_resultados.InitVars
            End If
        End If
        Me.tableTemp_resultados_detalle = CType(MyBase.Tables("Temp_resultados_detalle"),Temp_resultados_detalleDataTable)
        If (initTable = True) Then
            If (Not (Me.tableTemp_resultados_detalle) Is Nothing) Then
                Me.tableTemp_resultados_detalle.InitVars
            End If
        End If
        Me.tableTemp_Tarjetas = CType(MyBase.Tables("Temp_Tarjetas"),Temp_TarjetasDataTable)
        If (initTable = True) Then
            If (Not (Me.tableTemp_Tarjetas) Is Nothing) Then
                Me.tableTemp_Tarjetas.InitVars
            End If
        End If
        Me.relationtemp_resultados_Temp_resultados_detalle = Me.Relations("temp_resultados_Temp_resultados_detalle")
        Me.relationUsuariosTarjetas = Me.Relations("UsuariosTarjetas")
        Me.relationCalendariosCalendarios_dias = Me.Relations("CalendariosCalendarios_dias")
        Me.relationUsuariosUsuarios_Contratos = Me.Relations("UsuariosUsuarios_Contratos")
        Me.relationUsuariosUsuarios_categorias = Me.Relations("UsuariosUsuarios_categorias")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "CH2DataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/CH2DataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableGrupos = New GruposDataTable()
        MyBase.Tables.Add(Me.tableGrupos)
        Me.tableUsuarios = New UsuariosDataTable()
        MyBase.Tables.Add(Me.tableUsuarios)
        Me.tableCategorias = New CategoriasDataTable()
        MyBase.Tables.Add(Me.tableCategorias)
        Me.tableTarjetas = New TarjetasDataTable()
        MyBase.Tables.Add(Me.tableTarjetas)
        Me.tableCalendarios = New CalendariosDataTable()
        MyBase.Tables.Add(Me.tableCalendarios)
        Me.tableCalendarios_dias = New Calendarios_diasDataTable()
        MyBase.Tables.Add(Me.tableCalendarios_dias)
        Me.tableHorarios = New HorariosDataTable()
        MyBase.Tables.Add(Me.tableHorarios)
        Me.tableTipo_marcajes = New Tipo_marcajesDataTable()
        MyBase.Tables.Add(Me.tableTipo_marcajes)
        Me.tableIncidencias = New IncidenciasDataTable()
        MyBase.Tables.Add(Me.tableIncidencias)
        Me.tablemarcajes = New marcajesDataTable()
        MyBase.Tables.Add(Me.tablemarcajes)
        Me.tableTipo_movimiento = New Tipo_movimientoDataTable()
        MyBase.Tables.Add(Me.tableTipo_movimiento)
        Me.tabletipo_aplicar = New tipo_aplicarDataTable()
        MyBase.Tables.Add(Me.tabletipo_aplicar)
        Me.tabletipo_calendario = New tipo_calendarioDataTable()
        MyBase.Tables.Add(Me.tabletipo_calendario)
        Me.tabletipo_dia = New tipo_diaDataTable()
        MyBase.Tables.Add(Me.tabletipo_dia)
        Me.tableformulas = New formulasDataTable()
        MyBase.Tables.Add(Me.tableformulas)
        Me.tableTipo_formulas = New Tipo_formulasDataTable()
        MyBase.Tables.Add(Me.tableTipo_formulas)
        Me.tabletipo_horario = New tipo_horarioDataTable()
        MyBase.Tables.Add(Me.tabletipo_horario)
        Me.tableTipo_horariolibre = New Tipo_horariolibreDataTable()
        MyBase.Tables.Add(Me.tableTipo_horariolibre)
        Me.tableTextosTipoIncidencias = New TextosTipoIncidenciasDataTable()
        MyBase.Tables.Add(Me.tableTextosTipoIncidencias)
        Me.tableTipo_Usuarios = New Tipo_UsuariosDataTable()
        MyBase.Tables.Add(Me.tableTipo_Usuarios)
        Me.tablePalabras_reservadas = New Palabras_reservadasDataTable()
        MyBase.Tables.Add(Me.tablePalabras_reservadas)
        Me.tableUsuarios_Contratos = New Usuarios_ContratosDataTable()
        MyBase.Tables.Add(Me.tableUsuarios_Contratos)
        Me.tableUsuarios_categorias = New Usuarios_categoriasDataTable()
        MyBase.Tables.Add(Me.tableUsuarios_categorias)
        Me.tableUsuarios_sistema = New Usuarios_sistemaDataTable()
        MyBase.Tables.Add(Me.tableUsuarios_sistema)
        Me.tablePalabras_reservadas_cierre = New Palabras_reservadas_cierreDataTable()
        MyBase.Tables.Add(Me.tablePalabras_reservadas_cierre)
        Me.tabletipo_incidencias = New tipo_incidenciasDataTable()
        MyBase.Tables.Add(Me.tabletipo_incidencias)
        Me.tableTemp_calendario = New Temp_calendarioDataTable()
        MyBase.Tables.Add(Me.tableTemp_calendario)
        Me.tableTemp_marcajes = New Temp_marcajesDataTable()
        MyBase.Tables.Add(Me.tableTemp_marcajes)
        Me.tabletemp_resultados = New temp_resultadosDataTable()
        MyBase.Tables.Add(Me.tabletemp_resultados)
        Me.tableTemp_resultados_detalle = New Temp_resultados_detalleDataTable()
        MyBase.Tables.Add(Me.tableTemp_resultados_detalle)
        Me.tableTemp_Tarjetas = New Temp_TarjetasDataTable()
        MyBase.Tables.Add(Me.tableTemp_Tarjetas)
        Me.relationtemp_resultados_Temp_resultados_detalle = New Global.System.Data.DataRelation("temp_resultados_Temp_resultados_detalle", New Global.System.Data.DataColumn() {Me.tabletemp_resultados.idColumn}, New Global.System.Data.DataColumn() {Me.tableTemp_resultados_detalle.id_resultadosColumn}, False)
        Me.Relations.Add(Me.relationtemp_resultados_Temp_resultados_detalle)
        Me.relationUsuariosTarjetas = New Global.System.Data.DataRelation("UsuariosTarjetas", New Global.System.Data.DataColumn() {Me.tableUsuarios.idColumn}, New Global.System.Data.DataColumn() {Me.tableTarjetas.id_usuarioColumn}, False)
        Me.Relations.Add(Me.relationUsuariosTarjetas)
        Me.relationCalendariosCalendarios_dias = New Global.System.Data.DataRelation("CalendariosCalendarios_dias", New Global.System.Data.DataColumn() {Me.tableCalendarios.idColumn}, New Global.System.Data.DataColumn() {Me.tableCalendarios_dias.id_calendarioColumn}, False)
        Me.Relations.Add(Me.relationCalendariosCalendarios_dias)
        Me.relationUsuariosUsuarios_Contratos = New Global.System.Data.DataRelation("UsuariosUsuarios_Contratos", New Global.System.Data.DataColumn() {Me.tableUsuarios.idColumn}, New Global.System.Data.DataColumn() {Me.tableUsuarios_Contratos.id_usuarioColumn}, False)
        Me.Relations.Add(Me.relationUsuariosUsuarios_Contratos)
        Me.relationUsuariosUsuarios_categorias = New Global.System.Data.DataRelation("UsuariosUsuarios_categorias", New Global.System.Data.DataColumn() {Me.tableUsuarios.idColumn}, New Global.System.Data.DataColumn() {Me.tableUsuarios_categorias.id_usuarioColumn}, False)
        Me.Relations.Add(Me.relationUsuariosUsuarios_categorias)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeGrupos() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeUsuarios() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCategorias() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTarjetas() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCalendarios() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCalendarios_dias() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeHorarios() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTipo_marcajes() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeIncidencias() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializemarcajes() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTipo_movimiento() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetipo_aplicar() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetipo_calendario() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetipo_dia() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeformulas() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTipo_formulas() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetipo_horario() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTipo_horariolibre() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTextosTipoIncidencias() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTipo_Usuarios() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializePalabras_reservadas() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeUsuarios_Contratos() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeUsuarios_categorias() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeUsuarios_sistema() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializePalabras_reservadas_cierre() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetipo_incidencias() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTemp_calendario() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTemp_marcajes() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetemp_resultados() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTemp_resultados_detalle() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTemp_Tarjetas() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As CH2DataSet = New CH2DataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function
End Class
