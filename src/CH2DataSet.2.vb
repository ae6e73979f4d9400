' Defines typed tables nested in the CH2DataSet DataSet: GruposDataTable, with an integer key id,
' a Nombre string and an id_calendario integer, and UsuariosDataTable, with an id key and 36
' further columns. Each table keeps its DataColumn objects in private fields and exposes them
' through read-only properties. It casts the untyped DataRow machinery to its own row type for
' indexing, adding, finding and row events. Rows are made through NewRow, which reaches
' NewRowFromBuilder, so the rows these tables create carry the typed row class. GruposDataTable
' also supplies the XML schema type used when XmlSerializer handles the table on its own.
Option Strict Off
Option Explicit On

Partial Public Class CH2DataSet
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Typed table for the Grupos data. Serializable lets it be rebuilt through the protected
    ''' SerializationInfo constructor. XmlSchemaProviderAttribute names the shared
    ''' GetTypedTableSchema method, which XmlSerializer calls for the schema type instead of
    ''' reflecting over the class.
    ''' </summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class GruposDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' These three fields hold the table's DataColumn objects. InitClass sets them when it
        ''' builds the columns, and InitVars sets them again by name after deserialization or
        ''' cloning. The column properties and the typed row code read them, so they must never be
        ''' left pointing at columns outside this table's Columns collection.
        ''' </summary>
        Private columnid As Global.System.Data.DataColumn
        
        Private columnNombre As Global.System.Data.DataColumn
        
        Private columnid_calendario As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Builds an empty Grupos table. InitClass runs between BeginInit and EndInit, so the
        ''' columns and the key constraint are set up as one initialization before the table is
        ''' used.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Grupos"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from another table. It does not copy columns or rows.
        ''' CaseSensitive, Locale and Namespace are copied only when they differ from the source's
        ''' DataSet, so values the source merely inherits are left to this table's own DataSet. The
        ''' source must belong to a DataSet, because table.DataSet is read unguarded.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' The base constructor restores the columns and rows from the serialized data, and
        ''' InitClass is not run. InitVars then binds the cached column fields to the restored
        ''' columns by name, so the column properties do not return Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' idColumn, NombreColumn and id_calendarioColumn return the cached columns. Code can use
        ''' them to read or write row values by column object, without looking up a name string each
        ''' time.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NombreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property id_calendarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_calendario
            End Get
        End Property
        
        ''' <summary>
        ''' Same as Rows.Count. Browsable(false) keeps it out of property grids in the designer.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the row at a position in Rows, cast to GruposRow. An index outside 0 to Count -
        ''' 1 throws, as Rows(index) does.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As GruposRow
            Get
                Return CType(Me.Rows(index),GruposRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four typed events below are raised from the OnRow overrides further down, each after
        ''' the matching untyped DataTable event. Handlers get the row already cast to GruposRow,
        ''' along with the DataRowAction.
        ''' </summary>
        Public Event GruposRowChanging As GruposRowChangeEventHandler
        
        Public Event GruposRowChanged As GruposRowChangeEventHandler
        
        Public Event GruposRowDeleting As GruposRowChangeEventHandler
        
        Public Event GruposRowDeleted As GruposRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row that already exists. The row must come from this table, for example through
        ''' NewGruposRow, and must not be in Rows yet, or Rows.Add throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddGruposRow(ByVal row As GruposRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Creates, fills and adds a row in one call. The id slot gets Nothing because ItemArray
        ''' leaves a column unchanged when its entry is Nothing. The auto-increment value that
        ''' NewRow gave id is therefore kept. For example, the first call on an empty table yields
        ''' id -1 and the second yields -2.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddGruposRow(ByVal Nombre As String, ByVal id_calendario As Integer) As GruposRow
            Dim rowGruposRow As GruposRow = CType(Me.NewRow,GruposRow)
            ' ItemArray assigns by position, so this order must match the order in which InitClass
            ' adds the columns: id, Nombre, id_calendario.
            Dim columnValuesArray() As Object = New Object() {Nothing, Nombre, id_calendario}
            rowGruposRow.ItemArray = columnValuesArray
            ' Adding runs the unique key check and raises the Changing and Changed events. If
            ' Nombre is over 50 characters, the assignment above throws before this line runs.
            Me.Rows.Add(rowGruposRow)
            Return rowGruposRow
        End Function
        
        ''' <summary>
        ''' Looks up a row by primary key. Rows.Find works only because InitClass makes id the
        ''' primary key. It returns Nothing when no row has that id.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByid(ByVal id As Integer) As GruposRow
            Return CType(Me.Rows.Find(New Object() {id}),GruposRow)
        End Function
        
        ''' <summary>
        ''' Lets For Each run over the table itself. It yields the DataRow objects of Rows, in
        ''' order.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' The base Clone copies the schema but not the rows, and it fills the instance that
        ''' CreateInstance returns. InitVars then binds the cached column fields to the clone's own
        ''' columns. Without it, the clone's column properties would not match the columns in its
        ''' collection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As GruposDataTable = CType(MyBase.Clone,GruposDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Makes the base class create a GruposDataTable, not a plain DataTable, when it clones or
        ''' copies. The typed casts elsewhere in this class depend on that.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New GruposDataTable
        End Function
        
        ''' <summary>
        ''' Binds the column fields by looking up column names. A missing name yields Nothing, so
        ''' the names here must stay the same as the ones InitClass uses.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnid = MyBase.Columns("id")
            Me.columnNombre = MyBase.Columns("Nombre")
            Me.columnid_calendario = MyBase.Columns("id_calendario")
        End Sub
        
        ''' <summary>
        ''' Builds the schema of a new Grupos table. It adds the columns in the order id, Nombre,
        ''' id_calendario, which is the order AddGruposRow relies on. It then makes id the unique,
        ''' non-null primary key.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columnNombre = New Global.System.Data.DataColumn("Nombre", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre)
            Me.columnid_calendario = New Global.System.Data.DataColumn("id_calendario", GetType(System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_calendario)
            ' The final true makes this unique constraint the table's primary key. FindByid needs
            ' that key.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid}, true))
            ' A seed of -1 with a step of -1 numbers new rows -1, -2, -3 and so on. Ids assigned
            ' locally therefore fall in a negative range.
            Me.columnid.AutoIncrement = true
            Me.columnid.AutoIncrementSeed = -1
            Me.columnid.AutoIncrementStep = -1
            Me.columnid.AllowDBNull = false
            Me.columnid.Unique = true
            ' Setting Nombre to a string longer than 50 characters throws. Nothing or DBNull is
            ' still allowed, because only id forbids nulls.
            Me.columnNombre.MaxLength = 50
        End Sub
        
        ''' <summary>
        ''' Returns a detached GruposRow that already has its id filled in. The caller sets the
        ''' other fields and then passes the row to AddGruposRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewGruposRow() As GruposRow
            Return CType(Me.NewRow,GruposRow)
        End Function
        
        ''' <summary>
        ''' NewRow, and other base code that builds rows, ends up here. That is how rows become
        ''' GruposRow instances that the typed casts can rely on.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New GruposRow(builder)
        End Function
        
        ''' <summary>
        ''' Reports GruposRow as the row type, so base code that creates row arrays makes arrays of
        ''' the typed class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(GruposRow)
        End Function
        
        ''' <summary>
        ''' Each of these four overrides calls the base method first, which raises the untyped
        ''' event, and then raises the typed event. Untyped handlers therefore run before typed
        ''' ones. An exception thrown from a Changing or Deleting handler leaves the operation that
        ''' raised it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent GruposRowChanged(Me, New GruposRowChangeEvent(CType(e.Row,GruposRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent GruposRowChanging(Me, New GruposRowChangeEvent(CType(e.Row,GruposRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent GruposRowDeleted(Me, New GruposRowChangeEvent(CType(e.Row,GruposRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent GruposRowDeleting(Me, New GruposRowChangeEvent(CType(e.Row,GruposRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the collection at once, rather than marking it Deleted.
        ''' An adapter update will then have no deleted row to send for it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveGruposRow(ByVal row As GruposRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Builds the XML schema type for this table and registers the DataSet schema it depends on
        ''' in xs. The type is a sequence of two parts. First come zero or more elements from the
        ''' XML Schema namespace, carrying the inline schema. Then comes one DiffGram element,
        ''' carrying the data. Fixed attributes give the DataSet namespace and the table type name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            ' A fresh DataSet supplies the namespace for the fixed attribute and the serializable
            ' schema that is compared with, or added to, xs.
            Dim ds As CH2DataSet = New CH2DataSet
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' MinOccurs 0 with MaxOccurs Decimal.MaxValue allows any number of schema elements,
            ' including none. Lax processing validates them only where a matching declaration is
            ' known.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MinOccurs 1, with MaxOccurs left at its default of 1, requires exactly one DiffGram
            ' element.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "GruposDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' When xs already holds schemas for this target namespace, it checks whether one of
            ' them matches the DataSet schema. That avoids adding the same schema twice.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The DataSet schema is written once into s1. Each candidate schema is then
                    ' written into s2, which is emptied first, and the two streams are compared as
                    ' bytes.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Streams of different length are skipped without reading any bytes. For
                        ' example, lengths of 900 and 904 go straight to the next candidate.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads both streams in step. The loop stops when s1 has been read to
                            ' its end or when the two bytes just read differ.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 counts as a match. The type is returned and
                            ' nothing is added to xs.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both memory streams on every exit, including the
                    ' early Return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' This runs when no schema for the namespace exists, or when none of the ones found
            ' matched. The DataSet schema is added so the type's references can resolve.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class UsuariosDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' These fields hold the table's DataColumn objects, one for each column. The read-only
        ''' properties below return them. The constructors bind them through InitClass, or through
        ''' InitVars after deserialization.
        ''' </summary>
        Private columnid As Global.System.Data.DataColumn
        
        Private columnid_grupo As Global.System.Data.DataColumn
        
        Private columnNombre As Global.System.Data.DataColumn
        
        Private columnApellido1 As Global.System.Data.DataColumn
        
        Private columnApellido2 As Global.System.Data.DataColumn
        
        Private columnNIF As Global.System.Data.DataColumn
        
        Private columnTelefono As Global.System.Data.DataColumn
        
        Private columnMovil As Global.System.Data.DataColumn
        
        Private columnCorreo_electronico As Global.System.Data.DataColumn
        
        Private columnObservaciones As Global.System.Data.DataColumn
        
        Private columnCategoria As Global.System.Data.DataColumn
        
        Private columnnombre_completo As Global.System.Data.DataColumn
        
        Private columnDomicilio As Global.System.Data.DataColumn
        
        Private columnPoblacion As Global.System.Data.DataColumn
        
        Private columnProvincia As Global.System.Data.DataColumn
        
        Private columnCP As Global.System.Data.DataColumn
        
        Private columnEmpresa As Global.System.Data.DataColumn
        
        Private columnAfiliacion As Global.System.Data.DataColumn
        
        Private columnCodigo As Global.System.Data.DataColumn
        
        Private columnCentro As Global.System.Data.DataColumn
        
        Private columnTemp_Indf As Global.System.Data.DataColumn
        
        Private columnParc_Comp As Global.System.Data.DataColumn
        
        Private columnAntiguedad As Global.System.Data.DataColumn
        
        Private columnAntiguedad_trienio As Global.System.Data.DataColumn
        
        Private columnForma_pago As Global.System.Data.DataColumn
        
        Private columnCuenta_bancaria As Global.System.Data.DataColumn
        
        Private columnPlus As Global.System.Data.DataColumn
        
        Private columnHoras As Global.System.Data.DataColumn
        
        Private columnGratif As Global.System.Data.DataColumn
        
        Private columnNombre_padre As Global.System.Data.DataColumn
        
        Private columnNombre_madre As Global.System.Data.DataColumn
        
        Private columnNombre_conyuge As Global.System.Data.DataColumn
        
        Private columnEstudios As Global.System.Data.DataColumn
        
        Private columnFecha_nacimiento As Global.System.Data.DataColumn
        
        Private columnSexo As Global.System.Data.DataColumn
        
        Private columnPrecio_A As Global.System.Data.DataColumn
        
        Private columnid_categoria As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Builds an empty Usuarios table. InitClass runs between BeginInit and EndInit, so the
        ''' setup completes as one initialization.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Usuarios"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings, not columns or rows, from another table. CaseSensitive,
        ''' Locale and Namespace are copied only when they differ from the source's DataSet. The
        ''' source must belong to a DataSet, because table.DataSet is read unguarded.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' The base constructor restores the columns and rows from the serialized data. InitVars
        ''' then binds the cached column fields to those restored columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' This property and the other 36 column properties that follow return the cached columns.
        ''' Each return value is only as current as the last InitClass or InitVars call.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property id_grupoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_grupo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NombreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Apellido1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnApellido1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Apellido2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnApellido2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NIFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNIF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TelefonoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefono
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MovilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMovil
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Correo_electronicoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCorreo_electronico
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ObservacionesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnObservaciones
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CategoriaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCategoria
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property nombre_completoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnombre_completo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DomicilioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDomicilio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PoblacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPoblacion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProvinciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProvincia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EmpresaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmpresa
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AfiliacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAfiliacion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CodigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CentroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCentro
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Temp_IndfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTemp_Indf
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Parc_CompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnParc_Comp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AntiguedadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAntiguedad
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Antiguedad_trienioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAntiguedad_trienio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Forma_pagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnForma_pago
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Cuenta_bancariaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCuenta_bancaria
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PlusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPlus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HorasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHoras
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GratifColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGratif
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Nombre_padreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre_padre
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Nombre_madreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre_madre
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Nombre_conyugeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre_conyuge
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EstudiosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEstudios
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Fecha_nacimientoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_nacimiento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SexoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSexo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Precio_AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio_A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property id_categoriaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_categoria
            End Get
        End Property
        
        ''' <summary>
        ''' Same as Rows.Count. It is hidden from property grids.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the row at a position in Rows, cast to UsuariosRow. An out-of-range index
        ''' throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As UsuariosRow
            Get
                Return CType(Me.Rows(index),UsuariosRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed events for row changes and deletions. Handlers get the row already cast to
        ''' UsuariosRow, along with the DataRowAction.
        ''' </summary>
        Public Event UsuariosRowChanging As UsuariosRowChangeEventHandler
        
        Public Event UsuariosRowChanged As UsuariosRowChangeEventHandler
        
        Public Event UsuariosRowDeleting As UsuariosRowChangeEventHandler
        
        Public Event UsuariosRowDeleted As UsuariosRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a detached row that came from this table's NewRow. A row that is already in Rows,
        ''' or that belongs to another table, makes Rows.Add throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddUsuariosRow(ByVal row As UsuariosRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Creates, fills and adds a row in one call, with one argument for each column except id.
        ''' The leading Nothing in the value array leaves id at the auto-increment value that NewRow
        ''' gave it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddUsuariosRow(ByVal id_grupo As Integer, ByVal Nombre As String, ByVal Apellido1 As String, ByVal Apellido2 As String, ByVal NIF As String, ByVal Telefono As String, ByVal Movil As String, ByVal Correo_electronico As String, ByVal Observaciones As String, ByVal Categoria As String, ByVal nombre_completo As String, ByVal Domicilio As String, ByVal Poblacion As String, ByVal Provincia As String, ByVal CP As String, ByVal Empresa As String, ByVal Afiliacion As String, ByVal Codigo As String, ByVal Centro As String, ByVal Temp_Indf As String, ByVal Parc_Comp As String, ByVal Antiguedad As Date, ByVal Antiguedad_trienio As Integer, ByVal Forma_pago As String, ByVal Cuenta_bancaria As String, ByVal Plus As Single, ByVal Horas As Single, ByVal Gratif As Single, ByVal Nombre_padre As String, ByVal Nombre_madre As String, ByVal Nombre_conyuge As String, ByVal Estudios As String, ByVal Fecha_nacimiento As Date, ByVal Sexo As String, ByVal Precio_A As Single, ByVal id_categoria As Integer) As UsuariosRow
            Dim rowUsuariosRow As UsuariosRow = CType(Me.NewRow,UsuariosRow)
            ' ItemArray assigns by position, so the 37 entries here must follow the exact order of
            ' the table's columns. If either order changes, values land in the wrong columns, or
            ' the assignment fails on a type conversion, for example when a Date meets a text
            ' column.
            Dim columnValuesArray() As Object = New Object() {Nothing, id_grupo, Nombre, Apellido1, Apellido2, NIF, Telefono, Movil, Correo_electronico, Observaciones, Categoria, nombre_completo, Domicilio, Poblacion, Provincia, CP, Empresa, Afiliacion, Codigo, Centro, Temp_Indf, Parc_Comp, Antiguedad, Antiguedad_trienio, Forma_pago, Cuenta_bancaria, Plus, Horas, Gratif, Nombre_padre, Nombre_madre, Nombre_conyuge, Estudios, Fecha_nacimiento, Sexo, Precio_A, id_categoria}
            rowUsuariosRow.ItemArray = columnValuesArray
            ' Adding the row runs the table's constraints and raises the Changing and Changed row
            ' events. A constraint violation throws here, and the row is not added.
            Me.Rows.Add(rowUsuariosRow)
            Return rowUsuariosRow
        End Function
        
    End Class
    
End Class
