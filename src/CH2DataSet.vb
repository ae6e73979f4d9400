'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("CH2DataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class CH2DataSet
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Each typed table field backs the matching read-only property below. The properties return
    ''' the field exactly as stored and never create a table on demand, so the field is Nothing
    ''' until an initialization path has run.
    ''' </summary>
    Private tableGrupos As GruposDataTable
    
    Private tableUsuarios As UsuariosDataTable
    
    Private tableCategorias As CategoriasDataTable
    
    Private tableTarjetas As TarjetasDataTable
    
    Private tableCalendarios As CalendariosDataTable
    
    Private tableCalendarios_dias As Calendarios_diasDataTable
    
    Private tableHorarios As HorariosDataTable
    
    Private tableTipo_marcajes As Tipo_marcajesDataTable
    
    Private tableIncidencias As IncidenciasDataTable
    
    Private tablemarcajes As marcajesDataTable
    
    Private tableTipo_movimiento As Tipo_movimientoDataTable
    
    Private tabletipo_aplicar As tipo_aplicarDataTable
    
    Private tabletipo_calendario As tipo_calendarioDataTable
    
    Private tabletipo_dia As tipo_diaDataTable
    
    Private tableformulas As formulasDataTable
    
    Private tableTipo_formulas As Tipo_formulasDataTable
    
    Private tabletipo_horario As tipo_horarioDataTable
    
    Private tableTipo_horariolibre As Tipo_horariolibreDataTable
    
    Private tableTextosTipoIncidencias As TextosTipoIncidenciasDataTable
    
    Private tableTipo_Usuarios As Tipo_UsuariosDataTable
    
    Private tablePalabras_reservadas As Palabras_reservadasDataTable
    
    Private tableUsuarios_Contratos As Usuarios_ContratosDataTable
    
    Private tableUsuarios_categorias As Usuarios_categoriasDataTable
    
    Private tableUsuarios_sistema As Usuarios_sistemaDataTable
    
    Private tablePalabras_reservadas_cierre As Palabras_reservadas_cierreDataTable
    
    Private tabletipo_incidencias As tipo_incidenciasDataTable
    
    Private tableTemp_calendario As Temp_calendarioDataTable
    
    Private tableTemp_marcajes As Temp_marcajesDataTable
    
    Private tabletemp_resultados As temp_resultadosDataTable
    
    Private tableTemp_resultados_detalle As Temp_resultados_detalleDataTable
    
    Private tableTemp_Tarjetas As Temp_TarjetasDataTable
    
    ''' <summary>
    ''' The relation fields hold the DataRelation objects between the typed tables, such as parent
    ''' and detail results or users and their cards. They are declared here, but nothing in this
    ''' class assigns them, so any code that reads them depends on the initialization routines
    ''' having set them first.
    ''' </summary>
    Private relationtemp_resultados_Temp_resultados_detalle As Global.System.Data.DataRelation
    
    Private relationUsuariosTarjetas As Global.System.Data.DataRelation
    
    Private relationCalendariosCalendarios_dias As Global.System.Data.DataRelation
    
    Private relationUsuariosUsuarios_Contratos As Global.System.Data.DataRelation
    
    Private relationUsuariosUsuarios_categorias As Global.System.Data.DataRelation
    
    ''' <summary>
    ''' The default is IncludeSchema, so a new instance writes its schema along with its data. The
    ''' serialization constructor ignores this field when reading and takes the mode from the
    ''' incoming stream instead.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    ''' <summary>
    ''' The parameterless constructor builds the full typed schema. It wraps the build in BeginInit
    ''' and EndInit and hooks up schema change tracking only after InitClass has run.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        ' BeginInit puts the DataSet into initialization mode, so the tables and relations that
        ' InitClass adds are treated as one batch. EndInit at the end of the constructor completes
        ' them.
        Me.BeginInit
        Me.InitClass
        ' One handler instance is shared by the Tables and Relations collections. Any add or
        ' remove in either collection therefore goes through the same SchemaChanged routine.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        ' The handlers are attached after InitClass, so the tables and relations added while the
        ' schema is being built do not raise SchemaChanged. Only changes made after construction
        ' reach the handler.
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        ' EndInit is called last, once both the schema and the event wiring are in place. Moving
        ' it above the AddHandler lines would let any collection events raised while
        ' initialization finishes reach SchemaChanged.
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' The serialization constructor rebuilds the object from a SerializationInfo. It takes one of
    ''' three paths: binary format, an XML schema that is rebuilt into typed tables, or an XML
    ''' schema that is read straight into this instance.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        ' The false argument stops the base DataSet constructor from building a schema itself.
        ' This class then decides below how the schema is rebuilt, which lets it create its own
        ' typed table classes instead of plain DataTables.
        MyBase.New(info, context, false)
        ' The binary remoting format is handled separately. This branch only calls InitVars(false)
        ' and attaches the change handlers, then returns before the XML schema is read.
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            ' Because of this early return, the binary path never reads the "XmlSchema" entry and
            ' never calls GetSerializationData at the end of the constructor.
            Return
        End If
        ' The schema arrives as a single XML schema string stored under the key "XmlSchema". Both
        ' the IncludeSchema branch and the Else branch parse that same string.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' With IncludeSchema, the stream carries a full schema. That schema is first loaded into a
        ' throwaway DataSet so that every table can be matched by name and replaced with its typed
        ' counterpart before any data is merged in.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' This plain DataSet is only a parsing vessel. Its tables are read to build typed
            ' copies, and its remaining schema is merged into this instance at the end of the
            ' branch.
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ' ReadXmlSchema reads only the structure, meaning tables, columns, constraints and
            ' relations. No rows are read here; row data is loaded later by GetSerializationData.
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            ' Each typed table is added only if a table with that exact name exists in the
            ' incoming schema. A stream that lacks, for example, "Grupos" simply produces no
            ' Grupos table here, and the Grupos property then returns whatever the later InitVars
            ' call leaves in the field.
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
            ' The lowercase table name must match the schema exactly as written. A schema table
            ' named differently would not be picked up by this check and would reach this instance
            ' through Merge as a plain DataTable.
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
            ' This is the last typed table checked. The Add calls run in the order written, so
            ' tables present in the schema take their positions in the Tables collection in this
            ' same sequence.
            If (Not (ds.Tables("Temp_Tarjetas")) Is Nothing) Then
                MyBase.Tables.Add(New Temp_TarjetasDataTable(ds.Tables("Temp_Tarjetas")))
            End If
            ' The dataset-level settings are copied from the parsed schema before Merge. Because
            ' of that, name, namespace, locale and case rules match the sender before any merged
            ' content is compared against them.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            ' EnforceConstraints is copied as the sender had it. If the sender had constraints
            ' turned off, they stay off here too, and rows that break a unique or foreign key rule
            ' are accepted during the later data load.
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge runs after the typed tables have been added, so tables with matching names are
            ' merged into the typed instances already present rather than created anew.
            ' MissingSchemaAction.Add brings across any remaining schema items, such as relations
            ' and any extra tables, as plain objects. The false argument means the incoming values
            ' are not required to preserve existing changes.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' InitVars is called only after Merge, so it runs against the final set of tables and
            ' relations rather than the partial set that existed before the merge.
            Me.InitVars
        Else
            ' When the schema is excluded or otherwise not IncludeSchema, the string is read
            ' directly into this instance. No typed table substitution or Merge happens on this
            ' path.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Both XML paths meet here. GetSerializationData reads the serialized row data into
        ' whatever schema is now in place, so rows can only land in tables that the steps above
        ' created.
        Me.GetSerializationData(info, context)
        ' Change tracking is attached last on the XML paths, after schema and data are loaded. The
        ' table adds and the Merge above therefore never reach SchemaChanged.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    ''' <summary>
    ''' Each typed table property is hidden from the property browser. Content visibility tells
    ''' designer serialization to write the table's contents instead of replacing the table object,
    ''' which fits a property that has no setter.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Grupos() As GruposDataTable
        Get
            ' This returns the cached typed reference directly instead of looking the table up by
            ' name in Tables. Code that removes or replaces the table in the collection without
            ' updating the field would leave this property returning a stale table.
            Return Me.tableGrupos
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Usuarios() As UsuariosDataTable
        Get
            Return Me.tableUsuarios
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Categorias() As CategoriasDataTable
        Get
            Return Me.tableCategorias
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Tarjetas() As TarjetasDataTable
        Get
            Return Me.tableTarjetas
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Calendarios() As CalendariosDataTable
        Get
            Return Me.tableCalendarios
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Calendarios_dias() As Calendarios_diasDataTable
        Get
            Return Me.tableCalendarios_dias
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Horarios() As HorariosDataTable
        Get
            Return Me.tableHorarios
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Tipo_marcajes() As Tipo_marcajesDataTable
        Get
            Return Me.tableTipo_marcajes
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Incidencias() As IncidenciasDataTable
        Get
            Return Me.tableIncidencias
        End Get
    End Property
    
    ''' <summary>
    ''' The property name keeps the lowercase form of the table name. Callers must use this exact
    ''' member name, which differs from the capitalized Temp_marcajes property.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property marcajes() As marcajesDataTable
        Get
            Return Me.tablemarcajes
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Tipo_movimiento() As Tipo_movimientoDataTable
        Get
            Return Me.tableTipo_movimiento
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tipo_aplicar() As tipo_aplicarDataTable
        Get
            Return Me.tabletipo_aplicar
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tipo_calendario() As tipo_calendarioDataTable
        Get
            Return Me.tabletipo_calendario
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tipo_dia() As tipo_diaDataTable
        Get
            Return Me.tabletipo_dia
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property formulas() As formulasDataTable
        Get
            Return Me.tableformulas
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Tipo_formulas() As Tipo_formulasDataTable
        Get
            Return Me.tableTipo_formulas
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tipo_horario() As tipo_horarioDataTable
        Get
            Return Me.tabletipo_horario
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Tipo_horariolibre() As Tipo_horariolibreDataTable
        Get
            Return Me.tableTipo_horariolibre
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TextosTipoIncidencias() As TextosTipoIncidenciasDataTable
        Get
            Return Me.tableTextosTipoIncidencias
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Tipo_Usuarios() As Tipo_UsuariosDataTable
        Get
            Return Me.tableTipo_Usuarios
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Palabras_reservadas() As Palabras_reservadasDataTable
        Get
            Return Me.tablePalabras_reservadas
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Usuarios_Contratos() As Usuarios_ContratosDataTable
        Get
            Return Me.tableUsuarios_Contratos
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Usuarios_categorias() As Usuarios_categoriasDataTable
        Get
            Return Me.tableUsuarios_categorias
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Usuarios_sistema() As Usuarios_sistemaDataTable
        Get
            Return Me.tableUsuarios_sistema
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Palabras_reservadas_cierre() As Palabras_reservadas_cierreDataTable
        Get
            Return Me.tablePalabras_reservadas_cierre
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tipo_incidencias() As tipo_incidenciasDataTable
        Get
            Return Me.tabletipo_incidencias
        End Get
    End Property
    
    ''' <summary>
    ''' The Temp tables follow the same pattern as the others. The property exposes whatever table
    ''' the field holds and has no setter, so callers fill or clear its rows but cannot swap the
    ''' table itself.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Temp_calendario() As Temp_calendarioDataTable
        Get
            Return Me.tableTemp_calendario
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Temp_marcajes() As Temp_marcajesDataTable
        Get
            Return Me.tableTemp_marcajes
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property temp_resultados() As temp_resultadosDataTable
        Get
            Return Me.tabletemp_resultados
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Temp_resultados_detalle() As Temp_resultados_detalleDataTable
        Get
            Return Me.tableTemp_resultados_detalle
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Temp_Tarjetas() As Temp_TarjetasDataTable
        Get
            Return Me.tableTemp_Tarjetas
        End Get
    End Property
    
    ''' <summary>
    ''' This overrides the base property so the value is stored in this class's own field. It is
    ''' visible and browsable, so the mode can be set at design time.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            ' The getter returns the stored field. On a fresh instance that is IncludeSchema
            ' unless it has been set since.
            Return Me._schemaSerializationMode
        End Get
        Set
            ' The setter stores any value without checks and does not change tables that are
            ' already built. It only affects how this instance is serialized later.
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    ''' <summary>
    ''' Shadows hides the base Tables member with an identical accessor that returns the same
    ''' collection. Hidden visibility keeps the designer from serializing the collection through
    ''' this property, alongside ShouldSerializeTables returning false.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    ''' <summary>
    ''' Relations is shadowed in the same way as Tables. It returns the base collection unchanged
    ''' but is hidden from designer serialization.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    ''' <summary>
    ''' The base DataSet calls this override when it needs the derived schema built on an instance
    ''' it has created. It repeats the constructor's BeginInit, InitClass, EndInit sequence without
    ''' attaching the change handlers.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Clone copies the schema only, not the rows. The result is cast back to CH2DataSet, which
    ''' works because the base clone creates an object of the runtime type.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' The base clone produces the tables and relations, but the typed fields of the new object
        ' are not assumed to be set by it. That is why InitVars is called on the copy next.
        Dim cln As CH2DataSet = CType(MyBase.Clone,CH2DataSet)
        ' Without this call, the typed table properties on the copy would not be reset by this
        ' method, even though its Tables collection has the cloned tables.
        cln.InitVars
        ' The mode lives in a private field of this class, so the base clone is not relied on to
        ' carry it over. It is copied explicitly to keep the copy serializing the same way as the
        ' source.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    ''' <summary>
    ''' Returning false tells designer serialization to skip the generic Tables collection. The
    ''' typed properties, marked with Content visibility, carry the tables instead.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Relations are likewise excluded from designer serialization. They are expected to be
    ''' recreated from the typed schema rather than written out as a collection.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
End Class
