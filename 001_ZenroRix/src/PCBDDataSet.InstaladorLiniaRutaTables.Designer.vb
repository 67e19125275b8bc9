Partial Public Class PCBDDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class INSTALADORDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnidInstal As Global.System.Data.DataColumn
        
        Private columnnom As Global.System.Data.DataColumn
        
        Private columntelf As Global.System.Data.DataColumn
        
        Private columnadreca As Global.System.Data.DataColumn
        
        Private columnlocalitat As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "INSTALADOR"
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
        Public ReadOnly Property idInstalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidInstal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property nomColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property telfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntelf
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property adrecaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnadreca
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property localitatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlocalitat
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As INSTALADORRow
            Get
                Return CType(Me.Rows(index),INSTALADORRow)
            End Get
        End Property
        
        Public Event INSTALADORRowChanging As INSTALADORRowChangeEventHandler
        
        Public Event INSTALADORRowChanged As INSTALADORRowChangeEventHandler
        
        Public Event INSTALADORRowDeleting As INSTALADORRowChangeEventHandler
        
        Public Event INSTALADORRowDeleted As INSTALADORRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddINSTALADORRow(ByVal row As INSTALADORRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddINSTALADORRow(ByVal nom As String, ByVal telf As Integer, ByVal adreca As String, ByVal localitat As String) As INSTALADORRow
            Dim rowINSTALADORRow As INSTALADORRow = CType(Me.NewRow,INSTALADORRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, nom, telf, adreca, localitat}
            rowINSTALADORRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowINSTALADORRow)
            Return rowINSTALADORRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As INSTALADORDataTable = CType(MyBase.Clone,INSTALADORDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New INSTALADORDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnidInstal = MyBase.Columns("idInstal")
            Me.columnnom = MyBase.Columns("nom")
            Me.columntelf = MyBase.Columns("telf")
            Me.columnadreca = MyBase.Columns("adreca")
            Me.columnlocalitat = MyBase.Columns("localitat")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnidInstal = New Global.System.Data.DataColumn("idInstal", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidInstal)
            Me.columnnom = New Global.System.Data.DataColumn("nom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnom)
            Me.columntelf = New Global.System.Data.DataColumn("telf", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntelf)
            Me.columnadreca = New Global.System.Data.DataColumn("adreca", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnadreca)
            Me.columnlocalitat = New Global.System.Data.DataColumn("localitat", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlocalitat)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnidInstal}, false))
            Me.columnidInstal.AutoIncrement = true
            Me.columnidInstal.AutoIncrementSeed = 1
            Me.columnidInstal.AllowDBNull = false
            Me.columnidInstal.Unique = true
            Me.columnnom.MaxLength = 100
            Me.columnadreca.MaxLength = 100
            Me.columnlocalitat.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewINSTALADORRow() As INSTALADORRow
            Return CType(Me.NewRow,INSTALADORRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New INSTALADORRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(INSTALADORRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.INSTALADORRowChangedEvent) Is Nothing) Then
                RaiseEvent INSTALADORRowChanged(Me, New INSTALADORRowChangeEvent(CType(e.Row,INSTALADORRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.INSTALADORRowChangingEvent) Is Nothing) Then
                RaiseEvent INSTALADORRowChanging(Me, New INSTALADORRowChangeEvent(CType(e.Row,INSTALADORRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.INSTALADORRowDeletedEvent) Is Nothing) Then
                RaiseEvent INSTALADORRowDeleted(Me, New INSTALADORRowChangeEvent(CType(e.Row,INSTALADORRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.INSTALADORRowDeletingEvent) Is Nothing) Then
                RaiseEvent INSTALADORRowDeleting(Me, New INSTALADORRowChangeEvent(CType(e.Row,INSTALADORRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveINSTALADORRow(ByVal row As INSTALADORRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As PCBDDataSet = New PCBDDataSet
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "INSTALADORDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class LINIARUTADataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnidRuta As Global.System.Data.DataColumn
        
        Private columnidVisita As Global.System.Data.DataColumn
        
        Private columnidClient As Global.System.Data.DataColumn
        
        Private columnidMaquina As Global.System.Data.DataColumn
        
        Private columnavis As Global.System.Data.DataColumn
        
        Private columncomentari As Global.System.Data.DataColumn
        
        Private columnhorai As Global.System.Data.DataColumn
        
        Private columnhoraf As Global.System.Data.DataColumn
        
        Private columnkmi As Global.System.Data.DataColumn
        
        Private columnkmf As Global.System.Data.DataColumn
        
        Private columnacabat As Global.System.Data.DataColumn
        
        Private columndatavis As Global.System.Data.DataColumn
        
        Private columnavisatp As Global.System.Data.DataColumn
        
        Private columnimatge As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "LINIARUTA"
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
        Public ReadOnly Property idRutaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidRuta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idVisitaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidVisita
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idClientColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidClient
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idMaquinaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidMaquina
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
        Public ReadOnly Property datavisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndatavis
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property avisatpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnavisatp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property imatgeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnimatge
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As LINIARUTARow
            Get
                Return CType(Me.Rows(index),LINIARUTARow)
            End Get
        End Property
        
        Public Event LINIARUTARowChanging As LINIARUTARowChangeEventHandler
        
        Public Event LINIARUTARowChanged As LINIARUTARowChangeEventHandler
        
        Public Event LINIARUTARowDeleting As LINIARUTARowChangeEventHandler
        
        Public Event LINIARUTARowDeleted As LINIARUTARowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddLINIARUTARow(ByVal row As LINIARUTARow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddLINIARUTARow(ByVal parentRUTARowByFK_RUTA_LINIARUTA As RUTARow, ByVal parentCLIENTRowByFK_CLIENT_LINIARUTA As CLIENTRow, ByVal parentMAQUINARowByFK_MAQUINA_LINIARUTA As MAQUINARow, ByVal avis As String, ByVal comentari As String, ByVal horai As Date, ByVal horaf As Date, ByVal kmi As Integer, ByVal kmf As Integer, ByVal acabat As Boolean, ByVal datavis As Date, ByVal avisatp As Boolean, ByVal imatge() As Byte) As LINIARUTARow
            Dim rowLINIARUTARow As LINIARUTARow = CType(Me.NewRow,LINIARUTARow)
            Dim columnValuesArray() As Object = New Object() {parentRUTARowByFK_RUTA_LINIARUTA(0), Nothing, parentCLIENTRowByFK_CLIENT_LINIARUTA(0), parentMAQUINARowByFK_MAQUINA_LINIARUTA(0), avis, comentari, horai, horaf, kmi, kmf, acabat, datavis, avisatp, imatge}
            rowLINIARUTARow.ItemArray = columnValuesArray
            Me.Rows.Add(rowLINIARUTARow)
            Return rowLINIARUTARow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByidRutaidVisita(ByVal idRuta As Integer, ByVal idVisita As Integer) As LINIARUTARow
            Return CType(Me.Rows.Find(New Object() {idRuta, idVisita}),LINIARUTARow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As LINIARUTADataTable = CType(MyBase.Clone,LINIARUTADataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New LINIARUTADataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnidRuta = MyBase.Columns("idRuta")
            Me.columnidVisita = MyBase.Columns("idVisita")
            Me.columnidClient = MyBase.Columns("idClient")
            Me.columnidMaquina = MyBase.Columns("idMaquina")
            Me.columnavis = MyBase.Columns("avis")
            Me.columncomentari = MyBase.Columns("comentari")
            Me.columnhorai = MyBase.Columns("horai")
            Me.columnhoraf = MyBase.Columns("horaf")
            Me.columnkmi = MyBase.Columns("kmi")
            Me.columnkmf = MyBase.Columns("kmf")
            Me.columnacabat = MyBase.Columns("acabat")
            Me.columndatavis = MyBase.Columns("datavis")
            Me.columnavisatp = MyBase.Columns("avisatp")
            Me.columnimatge = MyBase.Columns("imatge")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnidRuta = New Global.System.Data.DataColumn("idRuta", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidRuta)
            Me.columnidVisita = New Global.System.Data.DataColumn("idVisita", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidVisita)
            Me.columnidClient = New Global.System.Data.DataColumn("idClient", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidClient)
            Me.columnidMaquina = New Global.System.Data.DataColumn("idMaquina", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidMaquina)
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
            Me.columndatavis = New Global.System.Data.DataColumn("datavis", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndatavis)
            Me.columnavisatp = New Global.System.Data.DataColumn("avisatp", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnavisatp)
            Me.columnimatge = New Global.System.Data.DataColumn("imatge", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnimatge)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnidRuta, Me.columnidVisita}, true))
            Me.columnidRuta.AllowDBNull = false
            Me.columnidVisita.AutoIncrement = true
            Me.columnidVisita.AllowDBNull = false
            Me.columnavis.MaxLength = 100
            Me.columncomentari.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewLINIARUTARow() As LINIARUTARow
            Return CType(Me.NewRow,LINIARUTARow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New LINIARUTARow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(LINIARUTARow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.LINIARUTARowChangedEvent) Is Nothing) Then
                RaiseEvent LINIARUTARowChanged(Me, New LINIARUTARowChangeEvent(CType(e.Row,LINIARUTARow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.LINIARUTARowChangingEvent) Is Nothing) Then
                RaiseEvent LINIARUTARowChanging(Me, New LINIARUTARowChangeEvent(CType(e.Row,LINIARUTARow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.LINIARUTARowDeletedEvent) Is Nothing) Then
                RaiseEvent LINIARUTARowDeleted(Me, New LINIARUTARowChangeEvent(CType(e.Row,LINIARUTARow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
