'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("PCBDDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class PCBDDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableCLIENT As CLIENTDataTable
    
    Private tableCONTRACTE As CONTRACTEDataTable
    
    Private tableINSTALADOR As INSTALADORDataTable
    
    Private tableLINIARUTA As LINIARUTADataTable
    
    Private tableMAQUINA As MAQUINADataTable
    
    Private tableOPERARI As OPERARIDataTable
    
    Private tablePARAMETRES As PARAMETRESDataTable
    
    Private tableRUTA As RUTADataTable
    
    Private tableSERVEIS As SERVEISDataTable
    
    Private tableTECNIC As TECNICDataTable
    
    Private tableTIPRUTA As TIPRUTADataTable
    
    Private tableLlistat As LlistatDataTable
    
    Private relationFK_OPERARI_MAQUINA As Global.System.Data.DataRelation
    
    Private relationFK_CONTRACTE_MAQUINA As Global.System.Data.DataRelation
    
    Private relationFK_TIPRUTA_MAQUINA As Global.System.Data.DataRelation
    
    Private relationFK_CLIENT_MAQUINA As Global.System.Data.DataRelation
    
    Private relationFK_INSTALADOR_MAQUINA As Global.System.Data.DataRelation
    
    Private relationFK_TECNIC_RUTA As Global.System.Data.DataRelation
    
    Private relationFK_MAQUINA_LINIARUTA As Global.System.Data.DataRelation
    
    Private relationFK_CLIENT_LINIARUTA As Global.System.Data.DataRelation
    
    Private relationFK_RUTA_LINIARUTA As Global.System.Data.DataRelation
    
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
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("CLIENT")) Is Nothing) Then
                MyBase.Tables.Add(New CLIENTDataTable(ds.Tables("CLIENT")))
            End If
            If (Not (ds.Tables("CONTRACTE")) Is Nothing) Then
                MyBase.Tables.Add(New CONTRACTEDataTable(ds.Tables("CONTRACTE")))
            End If
            If (Not (ds.Tables("INSTALADOR")) Is Nothing) Then
                MyBase.Tables.Add(New INSTALADORDataTable(ds.Tables("INSTALADOR")))
            End If
            If (Not (ds.Tables("LINIARUTA")) Is Nothing) Then
                MyBase.Tables.Add(New LINIARUTADataTable(ds.Tables("LINIARUTA")))
            End If
            If (Not (ds.Tables("MAQUINA")) Is Nothing) Then
                MyBase.Tables.Add(New MAQUINADataTable(ds.Tables("MAQUINA")))
            End If
            If (Not (ds.Tables("OPERARI")) Is Nothing) Then
                MyBase.Tables.Add(New OPERARIDataTable(ds.Tables("OPERARI")))
            End If
            If (Not (ds.Tables("PARAMETRES")) Is Nothing) Then
                MyBase.Tables.Add(New PARAMETRESDataTable(ds.Tables("PARAMETRES")))
            End If
            If (Not (ds.Tables("RUTA")) Is Nothing) Then
                MyBase.Tables.Add(New RUTADataTable(ds.Tables("RUTA")))
            End If
            If (Not (ds.Tables("SERVEIS")) Is Nothing) Then
                MyBase.Tables.Add(New SERVEISDataTable(ds.Tables("SERVEIS")))
            End If
            If (Not (ds.Tables("TECNIC")) Is Nothing) Then
                MyBase.Tables.Add(New TECNICDataTable(ds.Tables("TECNIC")))
            End If
            If (Not (ds.Tables("TIPRUTA")) Is Nothing) Then
                MyBase.Tables.Add(New TIPRUTADataTable(ds.Tables("TIPRUTA")))
            End If
            If (Not (ds.Tables("Llistat")) Is Nothing) Then
                MyBase.Tables.Add(New LlistatDataTable(ds.Tables("Llistat")))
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
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CLIENT() As CLIENTDataTable
        Get
            Return Me.tableCLIENT
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CONTRACTE() As CONTRACTEDataTable
        Get
            Return Me.tableCONTRACTE
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property INSTALADOR() As INSTALADORDataTable
        Get
            Return Me.tableINSTALADOR
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property LINIARUTA() As LINIARUTADataTable
        Get
            Return Me.tableLINIARUTA
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MAQUINA() As MAQUINADataTable
        Get
            Return Me.tableMAQUINA
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property OPERARI() As OPERARIDataTable
        Get
            Return Me.tableOPERARI
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PARAMETRES() As PARAMETRESDataTable
        Get
            Return Me.tablePARAMETRES
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RUTA() As RUTADataTable
        Get
            Return Me.tableRUTA
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SERVEIS() As SERVEISDataTable
        Get
            Return Me.tableSERVEIS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TECNIC() As TECNICDataTable
        Get
            Return Me.tableTECNIC
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TIPRUTA() As TIPRUTADataTable
        Get
            Return Me.tableTIPRUTA
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Llistat() As LlistatDataTable
        Get
            Return Me.tableLlistat
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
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
        Dim cln As PCBDDataSet = CType(MyBase.Clone,PCBDDataSet)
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
            If (Not (ds.Tables("CLIENT")) Is Nothing) Then
                MyBase.Tables.Add(New CLIENTDataTable(ds.Tables("CLIENT")))
            End If
            If (Not (ds.Tables("CONTRACTE")) Is Nothing) Then
                MyBase.Tables.Add(New CONTRACTEDataTable(ds.Tables("CONTRACTE")))
            End If
            If (Not (ds.Tables("INSTALADOR")) Is Nothing) Then
                MyBase.Tables.Add(New INSTALADORDataTable(ds.Tables("INSTALADOR")))
            End If
            If (Not (ds.Tables("LINIARUTA")) Is Nothing) Then
                MyBase.Tables.Add(New LINIARUTADataTable(ds.Tables("LINIARUTA")))
            End If
            If (Not (ds.Tables("MAQUINA")) Is Nothing) Then
                MyBase.Tables.Add(New MAQUINADataTable(ds.Tables("MAQUINA")))
            End If
            If (Not (ds.Tables("OPERARI")) Is Nothing) Then
                MyBase.Tables.Add(New OPERARIDataTable(ds.Tables("OPERARI")))
            End If
            If (Not (ds.Tables("PARAMETRES")) Is Nothing) Then
                MyBase.Tables.Add(New PARAMETRESDataTable(ds.Tables("PARAMETRES")))
            End If
            If (Not (ds.Tables("RUTA")) Is Nothing) Then
                MyBase.Tables.Add(New RUTADataTable(ds.Tables("RUTA")))
            End If
            If (Not (ds.Tables("SERVEIS")) Is Nothing) Then
                MyBase.Tables.Add(New SERVEISDataTable(ds.Tables("SERVEIS")))
            End If
            If (Not (ds.Tables("TECNIC")) Is Nothing) Then
                MyBase.Tables.Add(New TECNICDataTable(ds.Tables("TECNIC")))
            End If
            If (Not (ds.Tables("TIPRUTA")) Is Nothing) Then
                MyBase.Tables.Add(New TIPRUTADataTable(ds.Tables("TIPRUTA")))
            End If
            If (Not (ds.Tables("Llistat")) Is Nothing) Then
                MyBase.Tables.Add(New LlistatDataTable(ds.Tables("Llistat")))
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
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableCLIENT = CType(MyBase.Tables("CLIENT"),CLIENTDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCLIENT) Is Nothing) Then
                Me.tableCLIENT.InitVars
            End If
        End If
        Me.tableCONTRACTE = CType(MyBase.Tables("CONTRACTE"),CONTRACTEDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCONTRACTE) Is Nothing) Then
                Me.tableCONTRACTE.InitVars
            End If
        End If
        Me.tableINSTALADOR = CType(MyBase.Tables("INSTALADOR"),INSTALADORDataTable)
        If (initTable = true) Then
            If (Not (Me.tableINSTALADOR) Is Nothing) Then
                Me.tableINSTALADOR.InitVars
            End If
        End If
        Me.tableLINIARUTA = CType(MyBase.Tables("LINIARUTA"),LINIARUTADataTable)
        If (initTable = true) Then
            If (Not (Me.tableLINIARUTA) Is Nothing) Then
                Me.tableLINIARUTA.InitVars
            End If
        End If
        Me.tableMAQUINA = CType(MyBase.Tables("MAQUINA"),MAQUINADataTable)
        If (initTable = true) Then
            If (Not (Me.tableMAQUINA) Is Nothing) Then
                Me.tableMAQUINA.InitVars
            End If
        End If
        Me.tableOPERARI = CType(MyBase.Tables("OPERARI"),OPERARIDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOPERARI) Is Nothing) Then
                Me.tableOPERARI.InitVars
            End If
        End If
        Me.tablePARAMETRES = CType(MyBase.Tables("PARAMETRES"),PARAMETRESDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePARAMETRES) Is Nothing) Then
                Me.tablePARAMETRES.InitVars
            End If
        End If
        Me.tableRUTA = CType(MyBase.Tables("RUTA"),RUTADataTable)
        If (initTable = true) Then
            If (Not (Me.tableRUTA) Is Nothing) Then
                Me.tableRUTA.InitVars
            End If
        End If
        Me.tableSERVEIS = CType(MyBase.Tables("SERVEIS"),SERVEISDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSERVEIS) Is Nothing) Then
                Me.tableSERVEIS.InitVars
            End If
        End If
        Me.tableTECNIC = CType(MyBase.Tables("TECNIC"),TECNICDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTECNIC) Is Nothing) Then
                Me.tableTECNIC.InitVars
            End If
        End If
        Me.tableTIPRUTA = CType(MyBase.Tables("TIPRUTA"),TIPRUTADataTable)
        If (initTable = true) Then
            If (Not (Me.tableTIPRUTA) Is Nothing) Then
                Me.tableTIPRUTA.InitVars
            End If
        End If
        Me.tableLlistat = CType(MyBase.Tables("Llistat"),LlistatDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLlistat) Is Nothing) Then
                Me.tableLlistat.InitVars
            End If
        End If
        Me.relationFK_OPERARI_MAQUINA = Me.Relations("FK_OPERARI_MAQUINA")
        Me.relationFK_CONTRACTE_MAQUINA = Me.Relations("FK_CONTRACTE_MAQUINA")
        Me.relationFK_TIPRUTA_MAQUINA = Me.Relations("FK_TIPRUTA_MAQUINA")
        Me.relationFK_CLIENT_MAQUINA = Me.Relations("FK_CLIENT_MAQUINA")
        Me.relationFK_INSTALADOR_MAQUINA = Me.Relations("FK_INSTALADOR_MAQUINA")
        Me.relationFK_TECNIC_RUTA = Me.Relations("FK_TECNIC_RUTA")
        Me.relationFK_MAQUINA_LINIARUTA = Me.Relations("FK_MAQUINA_LINIARUTA")
        Me.relationFK_CLIENT_LINIARUTA = Me.Relations("FK_CLIENT_LINIARUTA")
        Me.relationFK_RUTA_LINIARUTA = Me.Relations("FK_RUTA_LINIARUTA")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "PCBDDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/PCBDDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableCLIENT = New CLIENTDataTable()
        MyBase.Tables.Add(Me.tableCLIENT)
        Me.tableCONTRACTE = New CONTRACTEDataTable()
        MyBase.Tables.Add(Me.tableCONTRACTE)
        Me.tableINSTALADOR = New INSTALADORDataTable()
        MyBase.Tables.Add(Me.tableINSTALADOR)
        Me.tableLINIARUTA = New LINIARUTADataTable()
        MyBase.Tables.Add(Me.tableLINIARUTA)
        Me.tableMAQUINA = New MAQUINADataTable()
        MyBase.Tables.Add(Me.tableMAQUINA)
        Me.tableOPERARI = New OPERARIDataTable()
        MyBase.Tables.Add(Me.tableOPERARI)
        Me.tablePARAMETRES = New PARAMETRESDataTable()
        MyBase.Tables.Add(Me.tablePARAMETRES)
        Me.tableRUTA = New RUTADataTable()
        MyBase.Tables.Add(Me.tableRUTA)
        Me.tableSERVEIS = New SERVEISDataTable()
        MyBase.Tables.Add(Me.tableSERVEIS)
        Me.tableTECNIC = New TECNICDataTable()
        MyBase.Tables.Add(Me.tableTECNIC)
        Me.tableTIPRUTA = New TIPRUTADataTable()
        MyBase.Tables.Add(Me.tableTIPRUTA)
        Me.tableLlistat = New LlistatDataTable()
        MyBase.Tables.Add(Me.tableLlistat)
        Dim fkc As Global.System.Data.ForeignKeyConstraint
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_INSTALADOR_OPERARI", New Global.System.Data.DataColumn() {Me.tableINSTALADOR.idInstalColumn}, New Global.System.Data.DataColumn() {Me.tableOPERARI.idInstalColumn})
        Me.tableOPERARI.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.None
        fkc.UpdateRule = Global.System.Data.Rule.None
        Me.relationFK_OPERARI_MAQUINA = New Global.System.Data.DataRelation("FK_OPERARI_MAQUINA", New Global.System.Data.DataColumn() {Me.tableOPERARI.idOperariColumn}, New Global.System.Data.DataColumn() {Me.tableMAQUINA.idOperariColumn}, false)
        Me.Relations.Add(Me.relationFK_OPERARI_MAQUINA)
        Me.relationFK_CONTRACTE_MAQUINA = New Global.System.Data.DataRelation("FK_CONTRACTE_MAQUINA", New Global.System.Data.DataColumn() {Me.tableCONTRACTE.idContracteColumn}, New Global.System.Data.DataColumn() {Me.tableMAQUINA.idContracteColumn}, false)
        Me.Relations.Add(Me.relationFK_CONTRACTE_MAQUINA)
        Me.relationFK_TIPRUTA_MAQUINA = New Global.System.Data.DataRelation("FK_TIPRUTA_MAQUINA", New Global.System.Data.DataColumn() {Me.tableTIPRUTA.idtipRutaColumn}, New Global.System.Data.DataColumn() {Me.tableMAQUINA.idtipRutaColumn}, false)
        Me.Relations.Add(Me.relationFK_TIPRUTA_MAQUINA)
        Me.relationFK_CLIENT_MAQUINA = New Global.System.Data.DataRelation("FK_CLIENT_MAQUINA", New Global.System.Data.DataColumn() {Me.tableCLIENT.idClientColumn}, New Global.System.Data.DataColumn() {Me.tableMAQUINA.idClientColumn}, false)
        Me.Relations.Add(Me.relationFK_CLIENT_MAQUINA)
        Me.relationFK_INSTALADOR_MAQUINA = New Global.System.Data.DataRelation("FK_INSTALADOR_MAQUINA", New Global.System.Data.DataColumn() {Me.tableINSTALADOR.idInstalColumn}, New Global.System.Data.DataColumn() {Me.tableMAQUINA.idInstalColumn}, false)
        Me.Relations.Add(Me.relationFK_INSTALADOR_MAQUINA)
        Me.relationFK_TECNIC_RUTA = New Global.System.Data.DataRelation("FK_TECNIC_RUTA", New Global.System.Data.DataColumn() {Me.tableTECNIC.idTecnicColumn}, New Global.System.Data.DataColumn() {Me.tableRUTA.idTecnicColumn}, false)
        Me.Relations.Add(Me.relationFK_TECNIC_RUTA)
        Me.relationFK_MAQUINA_LINIARUTA = New Global.System.Data.DataRelation("FK_MAQUINA_LINIARUTA", New Global.System.Data.DataColumn() {Me.tableMAQUINA.idMaquinaColumn}, New Global.System.Data.DataColumn() {Me.tableLINIARUTA.idMaquinaColumn}, false)
        Me.Relations.Add(Me.relationFK_MAQUINA_LINIARUTA)
        Me.relationFK_CLIENT_LINIARUTA = New Global.System.Data.DataRelation("FK_CLIENT_LINIARUTA", New Global.System.Data.DataColumn() {Me.tableCLIENT.idClientColumn}, New Global.System.Data.DataColumn() {Me.tableLINIARUTA.idClientColumn}, false)
        Me.Relations.Add(Me.relationFK_CLIENT_LINIARUTA)
        Me.relationFK_RUTA_LINIARUTA = New Global.System.Data.DataRelation("FK_RUTA_LINIARUTA", New Global.System.Data.DataColumn() {Me.tableRUTA.idRutaColumn}, New Global.System.Data.DataColumn() {Me.tableLINIARUTA.idRutaColumn}, false)
        Me.Relations.Add(Me.relationFK_RUTA_LINIARUTA)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCLIENT() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCONTRACTE() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeINSTALADOR() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeLINIARUTA() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMAQUINA() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeOPERARI() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializePARAMETRES() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeRUTA() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSERVEIS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTECNIC() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTIPRUTA() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeLlistat() As Boolean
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
        Dim ds As PCBDDataSet = New PCBDDataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        xs.Add(ds.GetSchemaSerializable)
        Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any1.Namespace = ds.Namespace
        sequence.Items.Add(any1)
        type.Particle = sequence
        Return type
    End Function
    
End Class
