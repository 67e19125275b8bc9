Option Strict Off
Option Explicit On

Partial Public Class PCBDDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TECNICDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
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
            attribute2.FixedValue = "TECNICDataTable"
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
    Partial Public Class TIPRUTADataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnidtipRuta As Global.System.Data.DataColumn
        
        Private columnnom As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TIPRUTA"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idtipRutaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidtipRuta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property nomColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As TIPRUTARow
            Get
                Return CType(Me.Rows(index),TIPRUTARow)
            End Get
        End Property
        
        Public Event TIPRUTARowChanging As TIPRUTARowChangeEventHandler
        
        Public Event TIPRUTARowChanged As TIPRUTARowChangeEventHandler
        
        Public Event TIPRUTARowDeleting As TIPRUTARowChangeEventHandler
        
        Public Event TIPRUTARowDeleted As TIPRUTARowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTIPRUTARow(ByVal row As TIPRUTARow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTIPRUTARow(ByVal nom As String) As TIPRUTARow
            Dim rowTIPRUTARow As TIPRUTARow = CType(Me.NewRow,TIPRUTARow)
            rowTIPRUTARow.ItemArray = New Object() {Nothing, nom}
            Me.Rows.Add(rowTIPRUTARow)
            Return rowTIPRUTARow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByidtipRuta(ByVal idtipRuta As Integer) As TIPRUTARow
            Return CType(Me.Rows.Find(New Object() {idtipRuta}),TIPRUTARow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TIPRUTADataTable = CType(MyBase.Clone,TIPRUTADataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TIPRUTADataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnidtipRuta = MyBase.Columns("idtipRuta")
            Me.columnnom = MyBase.Columns("nom")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnidtipRuta = New Global.System.Data.DataColumn("idtipRuta", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidtipRuta)
            Me.columnnom = New Global.System.Data.DataColumn("nom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnom)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnidtipRuta}, true))
            Me.columnidtipRuta.AutoIncrement = true
            Me.columnidtipRuta.AutoIncrementSeed = 1
            Me.columnidtipRuta.AllowDBNull = false
            Me.columnidtipRuta.Unique = true
            Me.columnnom.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTIPRUTARow() As TIPRUTARow
            Return CType(Me.NewRow,TIPRUTARow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TIPRUTARow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TIPRUTARow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TIPRUTARowChangedEvent) Is Nothing) Then
                RaiseEvent TIPRUTARowChanged(Me, New TIPRUTARowChangeEvent(CType(e.Row,TIPRUTARow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TIPRUTARowChangingEvent) Is Nothing) Then
                RaiseEvent TIPRUTARowChanging(Me, New TIPRUTARowChangeEvent(CType(e.Row,TIPRUTARow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TIPRUTARowDeletedEvent) Is Nothing) Then
                RaiseEvent TIPRUTARowDeleted(Me, New TIPRUTARowChangeEvent(CType(e.Row,TIPRUTARow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TIPRUTARowDeletingEvent) Is Nothing) Then
                RaiseEvent TIPRUTARowDeleting(Me, New TIPRUTARowChangeEvent(CType(e.Row,TIPRUTARow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTIPRUTARow(ByVal row As TIPRUTARow)
            Me.Rows.Remove(row)
        End Sub
        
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
            attribute2.FixedValue = "TIPRUTADataTable"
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
    Partial Public Class LlistatDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnnom As Global.System.Data.DataColumn
        
        Private columncognoms As Global.System.Data.DataColumn
        
        Private columndata As Global.System.Data.DataColumn
        
        Private columnavis As Global.System.Data.DataColumn
        
        Private columncomentari As Global.System.Data.DataColumn
        
        Private columnhorai As Global.System.Data.DataColumn
        
        Private columnhoraf As Global.System.Data.DataColumn
        
        Private columnkmi As Global.System.Data.DataColumn
        
        Private columnkmf As Global.System.Data.DataColumn
        
        Private columnacabat As Global.System.Data.DataColumn
        
        Private columnidClient As Global.System.Data.DataColumn
        
        Private columnlocalitat As Global.System.Data.DataColumn
        
        Private columnidMaquina As Global.System.Data.DataColumn
        
        Private columnmodel As Global.System.Data.DataColumn
        
        Private columnnomcli As Global.System.Data.DataColumn
        
        Private columncogcli As Global.System.Data.DataColumn
        
        Private columntipruta As Global.System.Data.DataColumn
        
        Private columnidTecnic As Global.System.Data.DataColumn
        
        Private columnidVisita As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Llistat"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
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
        Public ReadOnly Property dataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndata
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property avisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnavis
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property comentariColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncomentari
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property horaiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhorai
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property horafColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhoraf
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property kmiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkmi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property kmfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkmf
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property acabatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnacabat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idClientColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidClient
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property localitatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlocalitat
            End Get
        End Property
        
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
        Public ReadOnly Property nomcliColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnomcli
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cogcliColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncogcli
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tiprutaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntipruta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idTecnicColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidTecnic
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idVisitaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidVisita
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As LlistatRow
            Get
                Return CType(Me.Rows(index),LlistatRow)
            End Get
        End Property
        
        Public Event LlistatRowChanging As LlistatRowChangeEventHandler
        
        Public Event LlistatRowChanged As LlistatRowChangeEventHandler
        
        Public Event LlistatRowDeleting As LlistatRowChangeEventHandler
        
        Public Event LlistatRowDeleted As LlistatRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddLlistatRow(ByVal row As LlistatRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddLlistatRow( _
                    ByVal nom As String,  _
                    ByVal cognoms As String,  _
                    ByVal data As Date,  _
                    ByVal avis As String,  _
                    ByVal comentari As String,  _
                    ByVal horai As Date,  _
                    ByVal horaf As Date,  _
                    ByVal kmi As Integer,  _
                    ByVal kmf As Integer,  _
                    ByVal acabat As Boolean,  _
                    ByVal idClient As Integer,  _
                    ByVal localitat As String,  _
                    ByVal idMaquina As Integer,  _
                    ByVal model As String,  _
                    ByVal nomcli As String,  _
                    ByVal cogcli As String,  _
                    ByVal tipruta As String,  _
                    ByVal idTecnic As Integer,  _
                    ByVal idVisita As Integer) As LlistatRow
            Dim rowLlistatRow As LlistatRow = CType(Me.NewRow,LlistatRow)
            rowLlistatRow.ItemArray = New Object() {nom, cognoms, data, avis, comentari, horai, horaf, kmi, kmf, acabat, idClient, localitat, idMaquina, model, nomcli, cogcli, tipruta, idTecnic, idVisita}
            Me.Rows.Add(rowLlistatRow)
            Return rowLlistatRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As LlistatDataTable = CType(MyBase.Clone,LlistatDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New LlistatDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnnom = MyBase.Columns("nom")
            Me.columncognoms = MyBase.Columns("cognoms")
            Me.columndata = MyBase.Columns("data")
            Me.columnavis = MyBase.Columns("avis")
            Me.columncomentari = MyBase.Columns("comentari")
            Me.columnhorai = MyBase.Columns("horai")
            Me.columnhoraf = MyBase.Columns("horaf")
            Me.columnkmi = MyBase.Columns("kmi")
            Me.columnkmf = MyBase.Columns("kmf")
            Me.columnacabat = MyBase.Columns("acabat")
            Me.columnidClient = MyBase.Columns("idClient")
            Me.columnlocalitat = MyBase.Columns("localitat")
            Me.columnidMaquina = MyBase.Columns("idMaquina")
            Me.columnmodel = MyBase.Columns("model")
            Me.columnnomcli = MyBase.Columns("nomcli")
            Me.columncogcli = MyBase.Columns("cogcli")
            Me.columntipruta = MyBase.Columns("tipruta")
            Me.columnidTecnic = MyBase.Columns("idTecnic")
            Me.columnidVisita = MyBase.Columns("idVisita")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnnom = New Global.System.Data.DataColumn("nom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnom)
            Me.columncognoms = New Global.System.Data.DataColumn("cognoms", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncognoms)
            Me.columndata = New Global.System.Data.DataColumn("data", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndata)
            Me.columnavis = New Global.System.Data.DataColumn("avis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnavis)
            Me.columncomentari = New Global.System.Data.DataColumn("comentari", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncomentari)
            Me.columnhorai = New Global.System.Data.DataColumn("horai", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhorai)
            Me.columnhoraf = New Global.System.Data.DataColumn("horaf", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhoraf)
            Me.columnkmi = New Global.System.Data.DataColumn("kmi", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkmi)
            Me.columnkmf = New Global.System.Data.DataColumn("kmf", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkmf)
            Me.columnacabat = New Global.System.Data.DataColumn("acabat", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnacabat)
            Me.columnidClient = New Global.System.Data.DataColumn("idClient", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidClient)
            Me.columnlocalitat = New Global.System.Data.DataColumn("localitat", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlocalitat)
            Me.columnidMaquina = New Global.System.Data.DataColumn("idMaquina", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidMaquina)
            Me.columnmodel = New Global.System.Data.DataColumn("model", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmodel)
            Me.columnnomcli = New Global.System.Data.DataColumn("nomcli", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnomcli)
            Me.columncogcli = New Global.System.Data.DataColumn("cogcli", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncogcli)
            Me.columntipruta = New Global.System.Data.DataColumn("tipruta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntipruta)
            Me.columnidTecnic = New Global.System.Data.DataColumn("idTecnic", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidTecnic)
            Me.columnidVisita = New Global.System.Data.DataColumn("idVisita", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidVisita)
            Me.columnnom.MaxLength = 100
            Me.columncognoms.MaxLength = 100
            Me.columnavis.MaxLength = 100
            Me.columncomentari.MaxLength = 100
            Me.columnidClient.AllowDBNull = false
            Me.columnlocalitat.MaxLength = 100
            Me.columnidMaquina.AllowDBNull = false
            Me.columnmodel.MaxLength = 100
            Me.columnnomcli.MaxLength = 100
            Me.columncogcli.MaxLength = 100
            Me.columntipruta.MaxLength = 100
            Me.columnidTecnic.AllowDBNull = false
            Me.columnidVisita.AllowDBNull = false
        End Sub
        
    End Class
    
End Class
