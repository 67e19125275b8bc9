' Reads, through SQL Server Compact, every route of one technician joined with that technician's
' name, and returns it as a typed GeneralRuta table. The adapter, the connection and the command
' array are each built lazily on first access through their properties. A connection set from
' outside is pushed into every command that already exists. GeneralRuta binds the single SELECT
' command, sets its technician parameter and fills a new table. A small utility class also checks
' the full name of the assembly that defines Int32 against two fixed suffixes.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Data.SqlTypes
Imports System.Data.SqlServerCe
Imports System.ComponentModel
Imports System.IO
Imports System.Reflection

Namespace BDDataSetTableAdapters
	
	#Region "Adaptador de tabla GeneralRuta"
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
     Global.System.ComponentModel.DataObjectAttribute(True)> _
    Public Class GeneralRutaTableAdapter
        Inherits Global.System.ComponentModel.Component

        ''' <summary>
        ''' Created on first read of Adapter by InitAdapter; it holds only table mappings, and
        ''' SelectCommand is assigned on each query.
        ''' </summary>
        Private WithEvents _adapter As Global.System.Data.SqlServerCe.SqlCeDataAdapter

        Private _connection As Global.System.Data.SqlServerCe.SqlCeConnection

        ''' <summary>
        ''' One-element array whose only command is the parameterised join built in
        ''' InitCommandCollection.
        ''' </summary>
        Private _commandCollection() As Global.System.Data.SqlServerCe.SqlCeCommand

        ''' <summary>
        ''' True after construction; GeneralRuta does not read it, because it always fills a freshly
        ''' created table.
        ''' </summary>
        Private _clearBeforeFill As Boolean

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            Me.ClearBeforeFill = True
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private ReadOnly Property Adapter() As Global.System.Data.SqlServerCe.SqlCeDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter()
                End If
                Return Me._adapter
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Property Connection() As Global.System.Data.SqlServerCe.SqlCeConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection()
                End If
                Return Me._connection
            End Get
            Set(ByVal value As Global.System.Data.SqlServerCe.SqlCeConnection)
                Me._connection = value
                ' Reading Adapter here builds the adapter if needed; InitAdapter sets no insert,
                ' delete or update commands, so these three checks find Nothing unless they are
                ' assigned elsewhere.
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                ' Reading CommandCollection may build the commands, which take Me.Connection;
                ' _connection was already set above, so they get the new value and InitConnection
                ' is not called.
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i), Global.System.Data.SqlServerCe.SqlCeCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlServerCe.SqlCeCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection()
                End If
                Return Me._commandCollection
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set(ByVal value As Boolean)
                Me._clearBeforeFill = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlServerCe.SqlCeDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            ' Fill names its first result set "Table", so this mapping sends those rows into the
            ' GeneralRuta table with the five column names unchanged.
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "GeneralRuta"
            tableMapping.ColumnMappings.Add("nom", "nom")
            tableMapping.ColumnMappings.Add("cognoms", "cognoms")
            tableMapping.ColumnMappings.Add("idTecnic", "idTecnic")
            tableMapping.ColumnMappings.Add("idRuta", "idRuta")
            tableMapping.ColumnMappings.Add("data", "data")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlServerCe.SqlCeConnection()
            ' The database is looked up next to the running assembly, e.g. an assembly in \App\
            ' gives "Data Source =\App\BD.sdf;".
            Me._connection.ConnectionString = "Data Source =" & Path.GetDirectoryName(Assembly.GetExecutingAssembly().GetName().CodeBase) & "\BD.sdf;"
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlServerCe.SqlCeCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(0).Connection = Me.Connection
            ' Inner join of TECNIC and RUTA on idTecnic, restricted to one technician, returning
            ' one row for each of that technician's routes.
            Me._commandCollection(0).CommandText = "SELECT     TECNIC.nom, TECNIC.cognoms, TECNIC.idTecnic, RUTA.idRuta, RUTA.data" & vbCrLf & "FR" & _
                "OM         TECNIC, RUTA" & vbCrLf & "WHERE     TECNIC.idTecnic = RUTA.idTecnic AND (TECNIC.id" & _
                "Tecnic = @idTecnic)"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Dim param As Global.System.Data.SqlServerCe.SqlCeParameter = New Global.System.Data.SqlServerCe.SqlCeParameter()
            param.ParameterName = "@idTecnic"
            ' Declared as a 4-byte Int32 so that it matches the Integer that GeneralRuta assigns
            ' before each fill.
            param.DbType = Global.System.Data.DbType.Int32
            param.Size = 4
            param.IsNullable = true
            param.SourceColumn = "idTecnic"
            Me._commandCollection(0).Parameters.Add(param)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], True)> _
        Public Overloads Overridable Function GeneralRuta(ByVal idTecnic As Integer) As BDDataSet.GeneralRutaDataTable
            ' SelectCommand is reassigned on every call, so each fill runs the join with the
            ' current parameter value.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(idTecnic, Integer)
            Dim dataTable As BDDataSet.GeneralRutaDataTable = New BDDataSet.GeneralRutaDataTable()
            ' An id with no routes, or with no matching technician, gives an empty table rather
            ' than an error.
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function

    End Class

#End Region

End Namespace

Namespace BDDataSetUtil

    Public Class DesignerUtil

        ''' <summary>
        ''' Returns True only when the uppercased full name of the assembly that defines Int32 ends
        ''' with this fixed token; otherwise it returns False.
        ''' </summary>
        Public Shared Function IsDesignTime() As Boolean
            Dim asm As Assembly = GetType(Int32).Assembly
            If Not (asm Is Nothing) Then
                If asm.FullName.ToUpper.EndsWith("B77A5C561934E089") Then
                    Return True
                End If
            End If
            Return False
        End Function

        ''' <summary>
        ''' Same test as IsDesignTime but with a different fixed suffix, so the two checks cannot
        ''' both return True.
        ''' </summary>
        Public Shared Function IsRunTime() As Boolean
            Dim asm As Assembly = GetType(Int32).Assembly
            If Not (asm Is Nothing) Then
                If asm.FullName.ToUpper.EndsWith("969DB8053D3322AC") Then
                    Return True
                End If
            End If
            Return False
        End Function

    End Class

End Namespace
