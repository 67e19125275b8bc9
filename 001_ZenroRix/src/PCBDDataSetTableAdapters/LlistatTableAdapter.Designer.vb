Option Strict Off
Option Explicit On

Namespace PCBDDataSetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class LlistatTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend ReadOnly Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "Llistat"
            tableMapping.ColumnMappings.Add("nom", "nom")
            tableMapping.ColumnMappings.Add("cognoms", "cognoms")
            tableMapping.ColumnMappings.Add("data", "data")
            tableMapping.ColumnMappings.Add("avis", "avis")
            tableMapping.ColumnMappings.Add("comentari", "comentari")
            tableMapping.ColumnMappings.Add("horai", "horai")
            tableMapping.ColumnMappings.Add("horaf", "horaf")
            tableMapping.ColumnMappings.Add("kmi", "kmi")
            tableMapping.ColumnMappings.Add("kmf", "kmf")
            tableMapping.ColumnMappings.Add("acabat", "acabat")
            tableMapping.ColumnMappings.Add("idClient", "idClient")
            tableMapping.ColumnMappings.Add("localitat", "localitat")
            tableMapping.ColumnMappings.Add("idMaquina", "idMaquina")
            tableMapping.ColumnMappings.Add("model", "model")
            tableMapping.ColumnMappings.Add("nomcli", "nomcli")
            tableMapping.ColumnMappings.Add("cogcli", "cogcli")
            tableMapping.ColumnMappings.Add("tipruta", "tipruta")
            tableMapping.ColumnMappings.Add("idTecnic", "idTecnic")
            tableMapping.ColumnMappings.Add("idVisita", "idVisita")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = Global.ZenroRix.My.MySettings.Default.PCBDConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT     TECNIC.nom, TECNIC.cognoms, RUTA.data, LINIARUTA.avis, LINIARUTA.comentar"& _ 
                "i, LINIARUTA.horai, LINIARUTA.horaf, LINIARUTA.kmi, LINIARUTA.kmf, LINIARUTA.acabat, CLIE"& _ 
                "NT.idClient, CLIENT.localitat, MAQUINA.idMaquina, MAQUINA.model, CLIENT.nom AS n"& _ 
                "omcli, CLIENT.cognoms AS cogcli, TIPRUTA.nom AS tipruta, RUTA.idTecnic, LINIARUT"& _ 
                "A.idVisita"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         RUTA INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      TECNIC ON RUTA.idTecnic = TE"& _ 
                "CNIC.idTecnic INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      LINIARUTA ON RUTA.idRuta = LINIARUTA.i"& _ 
                "dRuta INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      CLIENT ON LINIARUTA.idClient = CLIENT.idClient "& _ 
                "INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      MAQUINA ON LINIARUTA.idMaquina = MAQUINA.idMaquina LEF"& _ 
                "T OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      TIPRUTA ON MAQUINA.idtipRuta = TIPRUTA.idtipRuta"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHE"& _ 
                "RE     (RUTA.idTecnic = @idTecnic) AND (RUTA.data >= @data) AND (RUTA.data < @da"& _ 
                "taFi)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY RUTA.idRuta, LINIARUTA.idVisita"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@idTecnic", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "idTecnic", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@data", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "data", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@dataFi", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        '''<summary>
        '''The visits of the technician's routes on the day of data (RUTA.data carries a time of day,
        '''so the query takes the day as [data, data + 1 day)). A String argument converts to Date in
        '''the current culture.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function LlistatRuta(ByVal idTecnic As Integer, ByVal data As Date) As PCBDDataSet.LlistatDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(idTecnic,Integer)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(data.Date,Date)
            Me.Adapter.SelectCommand.Parameters(2).Value = CType(data.Date.AddDays(1),Date)
            Dim dataTable As PCBDDataSet.LlistatDataTable = New PCBDDataSet.LlistatDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
End Namespace
