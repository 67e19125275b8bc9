'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Xml.Serialization.XmlRootAttribute("BDDataSet"),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema")>  _
Partial Public Class BDDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableTECNIC As TECNICDataTable
    
    Private tableRUTA As RUTADataTable
    
    Private tableCLIENT As CLIENTDataTable
    
    Private tableMAQUINA As MAQUINADataTable
    
    Private tableINSTALADOR As INSTALADORDataTable
    
    Private tableOPERARI As OPERARIDataTable
    
    Private tableTIPRUTA As TIPRUTADataTable
    
    Private tableCONTRACTE As CONTRACTEDataTable
    
    Private tableLINIARUTA As LINIARUTADataTable
    
    Private tableRetornaLR As RetornaLRDataTable
    
    Private tableRetornMaq As RetornMaqDataTable
    
    Private tableHistorialMaquina As HistorialMaquinaDataTable
    
    Private tablePARAMETRES As PARAMETRESDataTable
    
    Private tableGeneralRuta As GeneralRutaDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property TECNIC() As TECNICDataTable
        Get
            Return Me.tableTECNIC
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property RUTA() As RUTADataTable
        Get
            Return Me.tableRUTA
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property CLIENT() As CLIENTDataTable
        Get
            Return Me.tableCLIENT
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property MAQUINA() As MAQUINADataTable
        Get
            Return Me.tableMAQUINA
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property INSTALADOR() As INSTALADORDataTable
        Get
            Return Me.tableINSTALADOR
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property OPERARI() As OPERARIDataTable
        Get
            Return Me.tableOPERARI
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property TIPRUTA() As TIPRUTADataTable
        Get
            Return Me.tableTIPRUTA
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property CONTRACTE() As CONTRACTEDataTable
        Get
            Return Me.tableCONTRACTE
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property LINIARUTA() As LINIARUTADataTable
        Get
            Return Me.tableLINIARUTA
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property RetornaLR() As RetornaLRDataTable
        Get
            Return Me.tableRetornaLR
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property RetornMaq() As RetornMaqDataTable
        Get
            Return Me.tableRetornMaq
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property HistorialMaquina() As HistorialMaquinaDataTable
        Get
            Return Me.tableHistorialMaquina
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property PARAMETRES() As PARAMETRESDataTable
        Get
            Return Me.tablePARAMETRES
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property GeneralRuta() As GeneralRutaDataTable
        Get
            Return Me.tableGeneralRuta
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As BDDataSet = CType(MyBase.Clone,BDDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("TECNIC")) Is Nothing) Then
                MyBase.Tables.Add(New TECNICDataTable(ds.Tables("TECNIC")))
            End If
            If (Not (ds.Tables("RUTA")) Is Nothing) Then
                MyBase.Tables.Add(New RUTADataTable(ds.Tables("RUTA")))
            End If
            If (Not (ds.Tables("CLIENT")) Is Nothing) Then
                MyBase.Tables.Add(New CLIENTDataTable(ds.Tables("CLIENT")))
            End If
            If (Not (ds.Tables("MAQUINA")) Is Nothing) Then
                MyBase.Tables.Add(New MAQUINADataTable(ds.Tables("MAQUINA")))
            End If
            If (Not (ds.Tables("INSTALADOR")) Is Nothing) Then
                MyBase.Tables.Add(New INSTALADORDataTable(ds.Tables("INSTALADOR")))
            End If
            If (Not (ds.Tables("OPERARI")) Is Nothing) Then
                MyBase.Tables.Add(New OPERARIDataTable(ds.Tables("OPERARI")))
            End If
            If (Not (ds.Tables("TIPRUTA")) Is Nothing) Then
                MyBase.Tables.Add(New TIPRUTADataTable(ds.Tables("TIPRUTA")))
            End If
            If (Not (ds.Tables("CONTRACTE")) Is Nothing) Then
                MyBase.Tables.Add(New CONTRACTEDataTable(ds.Tables("CONTRACTE")))
            End If
            If (Not (ds.Tables("LINIARUTA")) Is Nothing) Then
                MyBase.Tables.Add(New LINIARUTADataTable(ds.Tables("LINIARUTA")))
            End If
            If (Not (ds.Tables("RetornaLR")) Is Nothing) Then
                MyBase.Tables.Add(New RetornaLRDataTable(ds.Tables("RetornaLR")))
            End If
            If (Not (ds.Tables("RetornMaq")) Is Nothing) Then
                MyBase.Tables.Add(New RetornMaqDataTable(ds.Tables("RetornMaq")))
            End If
            If (Not (ds.Tables("HistorialMaquina")) Is Nothing) Then
                MyBase.Tables.Add(New HistorialMaquinaDataTable(ds.Tables("HistorialMaquina")))
            End If
            If (Not (ds.Tables("PARAMETRES")) Is Nothing) Then
                MyBase.Tables.Add(New PARAMETRESDataTable(ds.Tables("PARAMETRES")))
            End If
            If (Not (ds.Tables("GeneralRuta")) Is Nothing) Then
                MyBase.Tables.Add(New GeneralRutaDataTable(ds.Tables("GeneralRuta")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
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
    Friend Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Sub InitVars(ByVal initTable As Boolean)
        Me.tableTECNIC = CType(MyBase.Tables("TECNIC"),TECNICDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTECNIC) Is Nothing) Then
                Me.tableTECNIC.InitVars
            End If
        End If
        Me.tableRUTA = CType(MyBase.Tables("RUTA"),RUTADataTable)
        If (initTable = true) Then
            If (Not (Me.tableRUTA) Is Nothing) Then
                Me.tableRUTA.InitVars
            End If
        End If
        Me.tableCLIENT = CType(MyBase.Tables("CLIENT"),CLIENTDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCLIENT) Is Nothing) Then
                Me.tableCLIENT.InitVars
            End If
        End If
        Me.tableMAQUINA = CType(MyBase.Tables("MAQUINA"),MAQUINADataTable)
        If (initTable = true) Then
            If (Not (Me.tableMAQUINA) Is Nothing) Then
                Me.tableMAQUINA.InitVars
            End If
        End If
        Me.tableINSTALADOR = CType(MyBase.Tables("INSTALADOR"),INSTALADORDataTable)
        If (initTable = true) Then
            If (Not (Me.tableINSTALADOR) Is Nothing) Then
                Me.tableINSTALADOR.InitVars
            End If
        End If
        Me.tableOPERARI = CType(MyBase.Tables("OPERARI"),OPERARIDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOPERARI) Is Nothing) Then
                Me.tableOPERARI.InitVars
            End If
        End If
        Me.tableTIPRUTA = CType(MyBase.Tables("TIPRUTA"),TIPRUTADataTable)
        If (initTable = true) Then
            If (Not (Me.tableTIPRUTA) Is Nothing) Then
                Me.tableTIPRUTA.InitVars
            End If
        End If
        Me.tableCONTRACTE = CType(MyBase.Tables("CONTRACTE"),CONTRACTEDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCONTRACTE) Is Nothing) Then
                Me.tableCONTRACTE.InitVars
            End If
        End If
        Me.tableLINIARUTA = CType(MyBase.Tables("LINIARUTA"),LINIARUTADataTable)
        If (initTable = true) Then
            If (Not (Me.tableLINIARUTA) Is Nothing) Then
                Me.tableLINIARUTA.InitVars
            End If
        End If
        Me.tableRetornaLR = CType(MyBase.Tables("RetornaLR"),RetornaLRDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRetornaLR) Is Nothing) Then
                Me.tableRetornaLR.InitVars
            End If
        End If
        Me.tableRetornMaq = CType(MyBase.Tables("RetornMaq"),RetornMaqDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRetornMaq) Is Nothing) Then
                Me.tableRetornMaq.InitVars
            End If
        End If
        Me.tableHistorialMaquina = CType(MyBase.Tables("HistorialMaquina"),HistorialMaquinaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableHistorialMaquina) Is Nothing) Then
                Me.tableHistorialMaquina.InitVars
            End If
        End If
        Me.tablePARAMETRES = CType(MyBase.Tables("PARAMETRES"),PARAMETRESDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePARAMETRES) Is Nothing) Then
                Me.tablePARAMETRES.InitVars
            End If
        End If
        Me.tableGeneralRuta = CType(MyBase.Tables("GeneralRuta"),GeneralRutaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGeneralRuta) Is Nothing) Then
                Me.tableGeneralRuta.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "BDDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/BDDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableTECNIC = New TECNICDataTable()
        MyBase.Tables.Add(Me.tableTECNIC)
        Me.tableRUTA = New RUTADataTable()
        MyBase.Tables.Add(Me.tableRUTA)
        Me.tableCLIENT = New CLIENTDataTable()
        MyBase.Tables.Add(Me.tableCLIENT)
        Me.tableMAQUINA = New MAQUINADataTable()
        MyBase.Tables.Add(Me.tableMAQUINA)
        Me.tableINSTALADOR = New INSTALADORDataTable()
        MyBase.Tables.Add(Me.tableINSTALADOR)
        Me.tableOPERARI = New OPERARIDataTable()
        MyBase.Tables.Add(Me.tableOPERARI)
        Me.tableTIPRUTA = New TIPRUTADataTable()
        MyBase.Tables.Add(Me.tableTIPRUTA)
        Me.tableCONTRACTE = New CONTRACTEDataTable()
        MyBase.Tables.Add(Me.tableCONTRACTE)
        Me.tableLINIARUTA = New LINIARUTADataTable()
        MyBase.Tables.Add(Me.tableLINIARUTA)
        Me.tableRetornaLR = New RetornaLRDataTable()
        MyBase.Tables.Add(Me.tableRetornaLR)
        Me.tableRetornMaq = New RetornMaqDataTable()
        MyBase.Tables.Add(Me.tableRetornMaq)
        Me.tableHistorialMaquina = New HistorialMaquinaDataTable()
        MyBase.Tables.Add(Me.tableHistorialMaquina)
        Me.tablePARAMETRES = New PARAMETRESDataTable()
        MyBase.Tables.Add(Me.tablePARAMETRES)
        Me.tableGeneralRuta = New GeneralRutaDataTable()
        MyBase.Tables.Add(Me.tableGeneralRuta)
        Dim fkc As Global.System.Data.ForeignKeyConstraint
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_TECNIC_RUTA", New Global.System.Data.DataColumn() {Me.tableTECNIC.idTecnicColumn}, New Global.System.Data.DataColumn() {Me.tableRUTA.idTecnicColumn})
        Me.tableRUTA.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.None
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_CLIENT_MAQUINA", New Global.System.Data.DataColumn() {Me.tableCLIENT.idClientColumn}, New Global.System.Data.DataColumn() {Me.tableMAQUINA.idClientColumn})
        Me.tableMAQUINA.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.None
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_INSTALADOR_MAQUINA", New Global.System.Data.DataColumn() {Me.tableINSTALADOR.idInstalColumn}, New Global.System.Data.DataColumn() {Me.tableMAQUINA.idInstalColumn})
        Me.tableMAQUINA.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.None
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_OPERARI_MAQUINA", New Global.System.Data.DataColumn() {Me.tableOPERARI.idOperariColumn}, New Global.System.Data.DataColumn() {Me.tableMAQUINA.idOperariColumn})
        Me.tableMAQUINA.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.None
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_TIPRUTA_MAQUINA", New Global.System.Data.DataColumn() {Me.tableTIPRUTA.idtipRutaColumn}, New Global.System.Data.DataColumn() {Me.tableMAQUINA.idtipRutaColumn})
        Me.tableMAQUINA.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.None
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_CONTRACTE_MAQUINA", New Global.System.Data.DataColumn() {Me.tableCONTRACTE.idContracteColumn}, New Global.System.Data.DataColumn() {Me.tableMAQUINA.idContracteColumn})
        Me.tableMAQUINA.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.None
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_INSTALADOR_OPERARI", New Global.System.Data.DataColumn() {Me.tableINSTALADOR.idInstalColumn}, New Global.System.Data.DataColumn() {Me.tableOPERARI.idInstalColumn})
        Me.tableOPERARI.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.None
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_RUTA_LINIARUTA", New Global.System.Data.DataColumn() {Me.tableRUTA.idRutaColumn}, New Global.System.Data.DataColumn() {Me.tableLINIARUTA.idRutaColumn})
        Me.tableLINIARUTA.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.None
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_CLIENT_LINIARUTA", New Global.System.Data.DataColumn() {Me.tableCLIENT.idClientColumn}, New Global.System.Data.DataColumn() {Me.tableLINIARUTA.idClientColumn})
        Me.tableLINIARUTA.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.None
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_MAQUINA_LINIARUTA", New Global.System.Data.DataColumn() {Me.tableMAQUINA.idMaquinaColumn}, New Global.System.Data.DataColumn() {Me.tableLINIARUTA.idMaquinaColumn})
        Me.tableLINIARUTA.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.None
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTECNIC() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeRUTA() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCLIENT() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMAQUINA() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeINSTALADOR() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeOPERARI() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTIPRUTA() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCONTRACTE() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeLINIARUTA() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeRetornaLR() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeRetornMaq() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeHistorialMaquina() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializePARAMETRES() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeGeneralRuta() As Boolean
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
        Dim ds As BDDataSet = New BDDataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        xs.Add(ds.GetSchemaSerializable)
        Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any1.Namespace = ds.Namespace
        sequence.Items.Add(any1)
        type.Particle = sequence
        Return type
    End Function
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class TECNICDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnidTecnic As Global.System.Data.DataColumn
        
        Private columnnom As Global.System.Data.DataColumn
        
        Private columncognoms As Global.System.Data.DataColumn
        
        Private columnadreca As Global.System.Data.DataColumn
        
        Private columnlocalitat As Global.System.Data.DataColumn
        
        Private columntelff As Global.System.Data.DataColumn
        
        Private columntelfp As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TECNIC"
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
        Public ReadOnly Property idTecnicColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidTecnic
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property telffColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntelff
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property telfpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntelfp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As TECNICRow
            Get
                Return CType(Me.Rows(index),TECNICRow)
            End Get
        End Property
        
        Public Event TECNICRowChanging As TECNICRowChangeEventHandler
        
        Public Event TECNICRowChanged As TECNICRowChangeEventHandler
        
        Public Event TECNICRowDeleting As TECNICRowChangeEventHandler
        
        Public Event TECNICRowDeleted As TECNICRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTECNICRow(ByVal row As TECNICRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTECNICRow(ByVal idTecnic As Integer, ByVal nom As String, ByVal cognoms As String, ByVal adreca As String, ByVal localitat As String, ByVal telff As Integer, ByVal telfp As Integer) As TECNICRow
            Dim rowTECNICRow As TECNICRow = CType(Me.NewRow,TECNICRow)
            Dim columnValuesArray() As Object = New Object() {idTecnic, nom, cognoms, adreca, localitat, telff, telfp}
            rowTECNICRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTECNICRow)
            Return rowTECNICRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByidTecnic(ByVal idTecnic As Integer) As TECNICRow
            Return CType(Me.Rows.Find(New Object() {idTecnic}),TECNICRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TECNICDataTable = CType(MyBase.Clone,TECNICDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TECNICDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnidTecnic = MyBase.Columns("idTecnic")
            Me.columnnom = MyBase.Columns("nom")
            Me.columncognoms = MyBase.Columns("cognoms")
            Me.columnadreca = MyBase.Columns("adreca")
            Me.columnlocalitat = MyBase.Columns("localitat")
            Me.columntelff = MyBase.Columns("telff")
            Me.columntelfp = MyBase.Columns("telfp")
        End Sub
        
    End Class
    
End Class
