Option Strict Off
Option Explicit On

Partial Public Class PCBDDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class RUTARow
        Inherits Global.System.Data.DataRow
        
        Private tableRUTA As RUTADataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRUTA = CType(Me.Table,RUTADataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idRuta() As Integer
            Get
                Return CType(Me(Me.tableRUTA.idRutaColumn),Integer)
            End Get
            Set
                Me(Me.tableRUTA.idRutaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idTecnic() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRUTA.idTecnicColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'idTecnic' de la tabla 'RUTA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRUTA.idTecnicColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property data() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRUTA.dataColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'data' de la tabla 'RUTA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRUTA.dataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TECNICRow() As TECNICRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_TECNIC_RUTA")),TECNICRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_TECNIC_RUTA"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidTecnicNull() As Boolean
            Return Me.IsNull(Me.tableRUTA.idTecnicColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidTecnicNull()
            Me(Me.tableRUTA.idTecnicColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdataNull() As Boolean
            Return Me.IsNull(Me.tableRUTA.dataColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdataNull()
            Me(Me.tableRUTA.dataColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetLINIARUTARows() As LINIARUTARow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("FK_RUTA_LINIARUTA")),LINIARUTARow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SERVEISRow
        Inherits Global.System.Data.DataRow
        
        Private tableSERVEIS As SERVEISDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSERVEIS = CType(Me.Table,SERVEISDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idServei() As Integer
            Get
                Return CType(Me(Me.tableSERVEIS.idServeiColumn),Integer)
            End Get
            Set
                Me(Me.tableSERVEIS.idServeiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property valor() As String
            Get
                Try 
                    Return CType(Me(Me.tableSERVEIS.valorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'valor' de la tabla 'SERVEIS' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSERVEIS.valorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvalorNull() As Boolean
            Return Me.IsNull(Me.tableSERVEIS.valorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvalorNull()
            Me(Me.tableSERVEIS.valorColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TECNICRow
        Inherits Global.System.Data.DataRow
        
        Private tableTECNIC As TECNICDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTECNIC = CType(Me.Table,TECNICDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idTecnic() As Integer
            Get
                Return CType(Me(Me.tableTECNIC.idTecnicColumn),Integer)
            End Get
            Set
                Me(Me.tableTECNIC.idTecnicColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nom() As String
            Get
                Try 
                    Return CType(Me(Me.tableTECNIC.nomColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'nom' de la tabla 'TECNIC' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTECNIC.nomColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cognoms() As String
            Get
                Try 
                    Return CType(Me(Me.tableTECNIC.cognomsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'cognoms' de la tabla 'TECNIC' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTECNIC.cognomsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property adreca() As String
            Get
                Try 
                    Return CType(Me(Me.tableTECNIC.adrecaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'adreca' de la tabla 'TECNIC' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTECNIC.adrecaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property localitat() As String
            Get
                Try 
                    Return CType(Me(Me.tableTECNIC.localitatColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'localitat' de la tabla 'TECNIC' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTECNIC.localitatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property telff() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTECNIC.telffColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'telff' de la tabla 'TECNIC' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTECNIC.telffColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property telfp() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTECNIC.telfpColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'telfp' de la tabla 'TECNIC' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTECNIC.telfpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnomNull() As Boolean
            Return Me.IsNull(Me.tableTECNIC.nomColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnomNull()
            Me(Me.tableTECNIC.nomColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscognomsNull() As Boolean
            Return Me.IsNull(Me.tableTECNIC.cognomsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcognomsNull()
            Me(Me.tableTECNIC.cognomsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsadrecaNull() As Boolean
            Return Me.IsNull(Me.tableTECNIC.adrecaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetadrecaNull()
            Me(Me.tableTECNIC.adrecaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IslocalitatNull() As Boolean
            Return Me.IsNull(Me.tableTECNIC.localitatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetlocalitatNull()
            Me(Me.tableTECNIC.localitatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstelffNull() As Boolean
            Return Me.IsNull(Me.tableTECNIC.telffColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettelffNull()
            Me(Me.tableTECNIC.telffColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstelfpNull() As Boolean
            Return Me.IsNull(Me.tableTECNIC.telfpColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettelfpNull()
            Me(Me.tableTECNIC.telfpColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetRUTARows() As RUTARow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("FK_TECNIC_RUTA")),RUTARow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TIPRUTARow
        Inherits Global.System.Data.DataRow
        
        Private tableTIPRUTA As TIPRUTADataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTIPRUTA = CType(Me.Table,TIPRUTADataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idtipRuta() As Integer
            Get
                Return CType(Me(Me.tableTIPRUTA.idtipRutaColumn),Integer)
            End Get
            Set
                Me(Me.tableTIPRUTA.idtipRutaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nom() As String
            Get
                Try 
                    Return CType(Me(Me.tableTIPRUTA.nomColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'nom' de la tabla 'TIPRUTA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIPRUTA.nomColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnomNull() As Boolean
            Return Me.IsNull(Me.tableTIPRUTA.nomColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnomNull()
            Me(Me.tableTIPRUTA.nomColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetMAQUINARows() As MAQUINARow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("FK_TIPRUTA_MAQUINA")),MAQUINARow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class LlistatRow
        Inherits Global.System.Data.DataRow
        
        Private tableLlistat As LlistatDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableLlistat = CType(Me.Table,LlistatDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nom() As String
            Get
                Try 
                    Return CType(Me(Me.tableLlistat.nomColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'nom' de la tabla 'Llistat' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLlistat.nomColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cognoms() As String
            Get
                Try 
                    Return CType(Me(Me.tableLlistat.cognomsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'cognoms' de la tabla 'Llistat' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLlistat.cognomsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property data() As Date
            Get
                Try 
                    Return CType(Me(Me.tableLlistat.dataColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'data' de la tabla 'Llistat' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLlistat.dataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property avis() As String
            Get
                Try 
                    Return CType(Me(Me.tableLlistat.avisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'avis' de la tabla 'Llistat' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLlistat.avisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property comentari() As String
            Get
                Try 
                    Return CType(Me(Me.tableLlistat.comentariColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'comentari' de la tabla 'Llistat' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLlistat.comentariColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property horai() As Date
            Get
                Try 
                    Return CType(Me(Me.tableLlistat.horaiColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'horai' de la tabla 'Llistat' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLlistat.horaiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property horaf() As Date
            Get
                Try 
                    Return CType(Me(Me.tableLlistat.horafColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'horaf' de la tabla 'Llistat' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLlistat.horafColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property kmi() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableLlistat.kmiColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'kmi' de la tabla 'Llistat' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLlistat.kmiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property kmf() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableLlistat.kmfColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'kmf' de la tabla 'Llistat' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLlistat.kmfColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property acabat() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableLlistat.acabatColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'acabat' de la tabla 'Llistat' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLlistat.acabatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idClient() As Integer
            Get
                Return CType(Me(Me.tableLlistat.idClientColumn),Integer)
            End Get
            Set
                Me(Me.tableLlistat.idClientColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property localitat() As String
            Get
                Try 
                    Return CType(Me(Me.tableLlistat.localitatColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'localitat' de la tabla 'Llistat' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLlistat.localitatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idMaquina() As Integer
            Get
                Return CType(Me(Me.tableLlistat.idMaquinaColumn),Integer)
            End Get
            Set
                Me(Me.tableLlistat.idMaquinaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property model() As String
            Get
                Try 
                    Return CType(Me(Me.tableLlistat.modelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'model' de la tabla 'Llistat' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLlistat.modelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nomcli() As String
            Get
                Try 
                    Return CType(Me(Me.tableLlistat.nomcliColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'nomcli' de la tabla 'Llistat' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLlistat.nomcliColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cogcli() As String
            Get
                Try 
                    Return CType(Me(Me.tableLlistat.cogcliColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'cogcli' de la tabla 'Llistat' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLlistat.cogcliColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tipruta() As String
            Get
                Try 
                    Return CType(Me(Me.tableLlistat.tiprutaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'tipruta' de la tabla 'Llistat' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLlistat.tiprutaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idTecnic() As Integer
            Get
                Return CType(Me(Me.tableLlistat.idTecnicColumn),Integer)
            End Get
            Set
                Me(Me.tableLlistat.idTecnicColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idVisita() As Integer
            Get
                Return CType(Me(Me.tableLlistat.idVisitaColumn),Integer)
            End Get
            Set
                Me(Me.tableLlistat.idVisitaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnomNull() As Boolean
            Return Me.IsNull(Me.tableLlistat.nomColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnomNull()
            Me(Me.tableLlistat.nomColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscognomsNull() As Boolean
            Return Me.IsNull(Me.tableLlistat.cognomsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcognomsNull()
            Me(Me.tableLlistat.cognomsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdataNull() As Boolean
            Return Me.IsNull(Me.tableLlistat.dataColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdataNull()
            Me(Me.tableLlistat.dataColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsavisNull() As Boolean
            Return Me.IsNull(Me.tableLlistat.avisColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetavisNull()
            Me(Me.tableLlistat.avisColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscomentariNull() As Boolean
            Return Me.IsNull(Me.tableLlistat.comentariColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcomentariNull()
            Me(Me.tableLlistat.comentariColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IshoraiNull() As Boolean
            Return Me.IsNull(Me.tableLlistat.horaiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SethoraiNull()
            Me(Me.tableLlistat.horaiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IshorafNull() As Boolean
            Return Me.IsNull(Me.tableLlistat.horafColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SethorafNull()
            Me(Me.tableLlistat.horafColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IskmiNull() As Boolean
            Return Me.IsNull(Me.tableLlistat.kmiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetkmiNull()
            Me(Me.tableLlistat.kmiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IskmfNull() As Boolean
            Return Me.IsNull(Me.tableLlistat.kmfColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetkmfNull()
            Me(Me.tableLlistat.kmfColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsacabatNull() As Boolean
            Return Me.IsNull(Me.tableLlistat.acabatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetacabatNull()
            Me(Me.tableLlistat.acabatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IslocalitatNull() As Boolean
            Return Me.IsNull(Me.tableLlistat.localitatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetlocalitatNull()
            Me(Me.tableLlistat.localitatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsmodelNull() As Boolean
            Return Me.IsNull(Me.tableLlistat.modelColumn)
        End Function
        
    End Class
    
End Class
