' Defines strongly typed DataTable classes nested in PCBDDataSet: a LINIARUTA table with
' delete-event, row-removal and schema members, and full MAQUINA and OPERARI tables. Each full
' table builds its columns and primary-key constraint in InitClass when created fresh. After
' deserialization or Clone, InitVars rebinds its column fields by name so the typed column
' properties point at the table's own columns. Typed rows come from NewRowFromBuilder, which lets
' the overridden row-event hooks cast e.Row and re-raise each base event as a typed event.
' GetTypedTableSchema supplies each table's XML schema type for XML serialization.
Option Strict Off
Option Explicit On

Partial Public Class PCBDDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class LINIARUTADataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Runs the base deleting logic first, then re-raises the notification as
        ''' LINIARUTARowDeleting with the row cast to its typed form. The cast relies on every row
        ''' in this table being a LINIARUTARow; any other row type would throw InvalidCastException
        ''' here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent LINIARUTARowDeleting(Me, New LINIARUTARowChangeEvent(CType(e.Row,LINIARUTARow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the collection entirely instead of marking it Deleted,
        ''' so no pending delete stays behind for a later update. The row must belong to this table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveLINIARUTARow(ByVal row As LINIARUTARow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Builds the XML schema complex type for this table. It allows any number of XSD elements
        ''' followed by one diffgram element, both validated laxly. Two fixed attributes name the
        ''' dataset namespace and the table type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As PCBDDataSet = New PCBDDataSet()
            ' Registers the whole dataset schema in the caller's schema set so the returned type
            ' can be resolved against it. A new PCBDDataSet is built on each call only to obtain
            ' that schema and its Namespace.
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue stands for unbounded. Together with MinOccurs 0, the XSD section
            ' may be absent or may repeat any number of times.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MaxOccurs keeps its default of 1, so with MinOccurs 1 exactly one diffgram element
            ' is expected.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' The fixed namespace and tableTypeName values let a schema reader tell which typed
            ' table this complex type maps to.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "LINIARUTADataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class MAQUINADataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' The column fields are filled either by InitClass, which creates the columns, or by
        ''' InitVars, which looks up columns that already exist by name. The typed properties below
        ''' just return these fields, so they are Nothing until one of those methods has run.
        ''' </summary>
        Private columnidMaquina As Global.System.Data.DataColumn
        
        Private columnmodel As Global.System.Data.DataColumn
        
        Private columnanyinst As Global.System.Data.DataColumn
        
        Private columndatamant As Global.System.Data.DataColumn
        
        Private columngarantia As Global.System.Data.DataColumn
        
        Private columncincanys As Global.System.Data.DataColumn
        
        Private columnidInstal As Global.System.Data.DataColumn
        
        Private columnidOperari As Global.System.Data.DataColumn
        
        Private columnidtipRuta As Global.System.Data.DataColumn
        
        Private columnidContracte As Global.System.Data.DataColumn
        
        Private columnidClient As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Creates an empty MAQUINA table. BeginInit and EndInit bracket InitClass so that the
        ''' columns and constraints are added as one initialization step.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "MAQUINA"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies only table-level settings from an existing table, not its columns. CaseSensitive,
        ''' Locale and Namespace are copied only when they differ from the owning DataSet, so
        ''' otherwise they stay inherited. table.DataSet must not be Nothing, since each comparison
        ''' reads it.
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
        ''' The base constructor restores the columns from serialized data, and InitClass does not
        ''' run. InitVars is therefore needed to point the column fields at the restored columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each column property returns the field bound by InitClass or InitVars and does not look
        ''' the column up by name on each call.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idMaquinaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidMaquina
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property modelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmodel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property anyinstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnanyinst
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property datamantColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndatamant
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property garantiaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngarantia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cincanysColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncincanys
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idInstalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidInstal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idOperariColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidOperari
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idtipRutaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidtipRuta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idContracteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidContracte
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idClientColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidClient
            End Get
        End Property
        
        ''' <summary>
        ''' Rows.Count also counts rows marked Deleted until changes are accepted, so it can be
        ''' larger than the number of live rows. Browsable(false) hides this property from designer
        ''' property grids.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Converts the base row at that index to MAQUINARow. An index outside zero to Count minus
        ''' one throws from the Rows collection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As MAQUINARow
            Get
                Return CType(Me.Rows(index),MAQUINARow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four typed events mirror the base row events and are raised by the On... overrides
        ''' below, each after the base handling has run.
        ''' </summary>
        Public Event MAQUINARowChanging As MAQUINARowChangeEventHandler
        
        Public Event MAQUINARowChanged As MAQUINARowChangeEventHandler
        
        Public Event MAQUINARowDeleting As MAQUINARowChangeEventHandler
        
        Public Event MAQUINARowDeleted As MAQUINARowChangeEventHandler
        
        ''' <summary>
        ''' The row should come from NewMAQUINARow on this table and must not already belong to a
        ''' table. Adding a row whose idMaquina is null or already present fails under the key
        ''' constraint set in InitClass.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddMAQUINARow(ByVal row As MAQUINARow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds, fills and adds a row in one call. idMaquina is not auto-incremented, so the
        ''' caller must supply a value that is not already used. Each parent row argument supplies
        ''' its value at index 0 as the matching foreign-key column, so none of them may be Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddMAQUINARow(ByVal idMaquina As Integer, ByVal model As String, ByVal anyinst As Integer, ByVal datamant As Date, ByVal garantia As Boolean, ByVal cincanys As Boolean, ByVal parentINSTALADORRowByFK_INSTALADOR_MAQUINA As INSTALADORRow, ByVal parentOPERARIRowByFK_OPERARI_MAQUINA As OPERARIRow, ByVal parentTIPRUTARowByFK_TIPRUTA_MAQUINA As TIPRUTARow, ByVal parentCONTRACTERowByFK_CONTRACTE_MAQUINA As CONTRACTERow, ByVal parentCLIENTRowByFK_CLIENT_MAQUINA As CLIENTRow) As MAQUINARow
            Dim rowMAQUINARow As MAQUINARow = CType(Me.NewRow,MAQUINARow)
            ' ItemArray is positional and follows the column order from InitClass. For example,
            ' idMaquina 7 and model "X" land in columns 0 and 1, and the INSTALADOR parent's
            ' index-0 value lands in idInstal at position 6.
            rowMAQUINARow.ItemArray = New Object() {idMaquina, model, anyinst, datamant, garantia, cincanys, parentINSTALADORRowByFK_INSTALADOR_MAQUINA(0), parentOPERARIRowByFK_OPERARI_MAQUINA(0), parentTIPRUTARowByFK_TIPRUTA_MAQUINA(0), parentCONTRACTERowByFK_CONTRACTE_MAQUINA(0), parentCLIENTRowByFK_CLIENT_MAQUINA(0)}
            Me.Rows.Add(rowMAQUINARow)
            Return rowMAQUINARow
        End Function
        
        ''' <summary>
        ''' Rows.Find needs the primary key declared in InitClass and a one-element key array
        ''' matching it. It returns Nothing when no row has that idMaquina.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByidMaquina(ByVal idMaquina As Integer) As MAQUINARow
            Return CType(Me.Rows.Find(New Object() {idMaquina}),MAQUINARow)
        End Function
        
        ''' <summary>
        ''' Enumerates the base Rows collection, so items come back typed as Object and need casting
        ''' to MAQUINARow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' The base Clone copies the schema without rows into an instance made by CreateInstance.
        ''' InitVars then points the column fields at the clone's own columns, so its typed
        ''' properties do not refer to columns of another table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MAQUINADataTable = CType(MyBase.Clone,MAQUINADataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Returning the typed class here is what makes base operations such as Clone produce a
        ''' MAQUINADataTable rather than a plain DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MAQUINADataTable()
        End Function
        
        ''' <summary>
        ''' Lookup is by column name; a name missing from the collection leaves its field Nothing,
        ''' and the matching property then returns Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnidMaquina = MyBase.Columns("idMaquina")
            Me.columnmodel = MyBase.Columns("model")
            Me.columnanyinst = MyBase.Columns("anyinst")
            Me.columndatamant = MyBase.Columns("datamant")
            Me.columngarantia = MyBase.Columns("garantia")
            Me.columncincanys = MyBase.Columns("cincanys")
            Me.columnidInstal = MyBase.Columns("idInstal")
            Me.columnidOperari = MyBase.Columns("idOperari")
            Me.columnidtipRuta = MyBase.Columns("idtipRuta")
            Me.columnidContracte = MyBase.Columns("idContracte")
            Me.columnidClient = MyBase.Columns("idClient")
        End Sub
        
        ''' <summary>
        ''' The column order set here fixes the positions used by the ItemArray in AddMAQUINARow.
        ''' Any reordering must be matched there.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnidMaquina = New Global.System.Data.DataColumn("idMaquina", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidMaquina)
            Me.columnmodel = New Global.System.Data.DataColumn("model", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmodel)
            Me.columnanyinst = New Global.System.Data.DataColumn("anyinst", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnanyinst)
            Me.columndatamant = New Global.System.Data.DataColumn("datamant", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndatamant)
            Me.columngarantia = New Global.System.Data.DataColumn("garantia", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngarantia)
            Me.columncincanys = New Global.System.Data.DataColumn("cincanys", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncincanys)
            Me.columnidInstal = New Global.System.Data.DataColumn("idInstal", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidInstal)
            Me.columnidOperari = New Global.System.Data.DataColumn("idOperari", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidOperari)
            Me.columnidtipRuta = New Global.System.Data.DataColumn("idtipRuta", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidtipRuta)
            Me.columnidContracte = New Global.System.Data.DataColumn("idContracte", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidContracte)
            Me.columnidClient = New Global.System.Data.DataColumn("idClient", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidClient)
            ' The final true makes idMaquina the primary key, which Rows.Find in FindByidMaquina
            ' requires. It also rejects duplicate keys when rows are added.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnidMaquina}, true))
            Me.columnidMaquina.AllowDBNull = false
            Me.columnidMaquina.Unique = true
            ' Assigning a model string longer than 100 characters throws instead of truncating the
            ' text.
            Me.columnmodel.MaxLength = 100
        End Sub
        
        ''' <summary>
        ''' The new row is detached and carries the table's schema. It joins the table only when
        ''' passed to AddMAQUINARow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewMAQUINARow() As MAQUINARow
            Return CType(Me.NewRow,MAQUINARow)
        End Function
        
        ''' <summary>
        ''' The base table calls this for every new row, so all rows in this table are MAQUINARow.
        ''' The casts in the event overrides depend on that.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MAQUINARow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base table which row type to use, for example when it creates an array of
        ''' rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MAQUINARow)
        End Function
        
        ''' <summary>
        ''' Fires after a change has been committed to the row, following the base handling.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent MAQUINARowChanged(Me, New MAQUINARowChangeEvent(CType(e.Row,MAQUINARow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Fires before the change is applied. An exception thrown by a handler propagates to the
        ''' code making the change, which stops that change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent MAQUINARowChanging(Me, New MAQUINARowChangeEvent(CType(e.Row,MAQUINARow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raised after a delete. The row passed along is in the Deleted state, so reading its
        ''' current values throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent MAQUINARowDeleted(Me, New MAQUINARowChangeEvent(CType(e.Row,MAQUINARow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raised before the delete, while the row's values can still be read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent MAQUINARowDeleting(Me, New MAQUINARowChangeEvent(CType(e.Row,MAQUINARow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Detaches the row completely, as in the LINIARUTA removal. The row's data is lost and no
        ''' pending delete remains for a later update.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveMAQUINARow(ByVal row As MAQUINARow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Same schema shape as the LINIARUTA builder. Only the fixed tableTypeName value differs,
        ''' so the two must be kept in step when either changes.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As PCBDDataSet = New PCBDDataSet()
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "MAQUINADataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class OPERARIDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' As in MAQUINA, these fields are bound by InitClass on creation or by InitVars after
        ''' deserialization or Clone.
        ''' </summary>
        Private columnidOperari As Global.System.Data.DataColumn
        
        Private columnnom As Global.System.Data.DataColumn
        
        Private columncognoms As Global.System.Data.DataColumn
        
        Private columntelf As Global.System.Data.DataColumn
        
        Private columnidInstal As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Creates an empty OPERARI table, with its columns and auto-incrementing key set up inside
        ''' a BeginInit and EndInit pair.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "OPERARI"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Takes over CaseSensitive, Locale and Namespace only where they differ from the DataSet's
        ''' values, and always copies Prefix and MinimumCapacity. table.DataSet must not be Nothing.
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
        ''' The columns come from the serialized data, so InitVars must rebind the fields; InitClass
        ''' is not run on this path.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idOperariColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidOperari
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property nomColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cognomsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncognoms
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property telfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntelf
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idInstalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidInstal
            End Get
        End Property
        
        ''' <summary>
        ''' Includes rows marked Deleted that have not been accepted yet.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' An index outside the row range throws from Rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As OPERARIRow
            Get
                Return CType(Me.Rows(index),OPERARIRow)
            End Get
        End Property
        
        Public Event OPERARIRowChanging As OPERARIRowChangeEventHandler
        
        Public Event OPERARIRowChanged As OPERARIRowChangeEventHandler
        
        Public Event OPERARIRowDeleting As OPERARIRowChangeEventHandler
        
        Public Event OPERARIRowDeleted As OPERARIRowChangeEventHandler
        
        ''' <summary>
        ''' Adding a row that already belongs to a table fails. Leaving idOperari unset lets the
        ''' table assign it automatically.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddOPERARIRow(ByVal row As OPERARIRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Takes no idOperari argument because the key column is auto-incremented. For example, the
        ''' first row added to an empty table gets 1 and the next gets 2, if no other keys were
        ''' assigned before.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddOPERARIRow(ByVal nom As String, ByVal cognoms As String, ByVal telf As Integer, ByVal idInstal As Integer) As OPERARIRow
            Dim rowOPERARIRow As OPERARIRow = CType(Me.NewRow,OPERARIRow)
            ' Nothing in the key position leaves the auto-increment value in place instead of
            ' storing a null. This works only because idOperari has AutoIncrement set in
            ' InitClass.
            rowOPERARIRow.ItemArray = New Object() {Nothing, nom, cognoms, telf, idInstal}
            Me.Rows.Add(rowOPERARIRow)
            Return rowOPERARIRow
        End Function
        
        ''' <summary>
        ''' Depends on the primary key declared in InitClass. It returns Nothing when no row
        ''' matches.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByidOperari(ByVal idOperari As Integer) As OPERARIRow
            Return CType(Me.Rows.Find(New Object() {idOperari}),OPERARIRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' Rebinding with InitVars after the base Clone keeps the typed column properties pointing
        ''' at the clone's own columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As OPERARIDataTable = CType(MyBase.Clone,OPERARIDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New OPERARIDataTable()
        End Function
        
        ''' <summary>
        ''' Finds each column by name. A missing name leaves its field Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnidOperari = MyBase.Columns("idOperari")
            Me.columnnom = MyBase.Columns("nom")
            Me.columncognoms = MyBase.Columns("cognoms")
            Me.columntelf = MyBase.Columns("telf")
            Me.columnidInstal = MyBase.Columns("idInstal")
        End Sub
        
        ''' <summary>
        ''' The order of the columns here is the order that AddOPERARIRow's ItemArray relies on:
        ''' key, nom, cognoms, telf, idInstal.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnidOperari = New Global.System.Data.DataColumn("idOperari", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidOperari)
            Me.columnnom = New Global.System.Data.DataColumn("nom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnom)
            Me.columncognoms = New Global.System.Data.DataColumn("cognoms", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncognoms)
            Me.columntelf = New Global.System.Data.DataColumn("telf", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntelf)
            Me.columnidInstal = New Global.System.Data.DataColumn("idInstal", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidInstal)
            ' True marks idOperari as the primary key, which FindByidOperari needs.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnidOperari}, true))
            ' With seed 1 and the default step of 1, generated keys run 1, 2, 3 and so on. A row
            ' added with an explicit larger key moves the next generated value beyond it.
            Me.columnidOperari.AutoIncrement = true
            Me.columnidOperari.AutoIncrementSeed = 1
            Me.columnidOperari.AllowDBNull = false
            Me.columnidOperari.Unique = true
            ' Longer nom or cognoms strings are rejected with an exception rather than truncated.
            Me.columnnom.MaxLength = 100
            Me.columncognoms.MaxLength = 100
        End Sub
        
    End Class
    
End Class
