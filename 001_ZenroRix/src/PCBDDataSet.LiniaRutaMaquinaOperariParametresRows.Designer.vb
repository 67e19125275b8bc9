Option Strict Off
Option Explicit On

Partial Public Class PCBDDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class LINIARUTARow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property kmf() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableLINIARUTA.kmfColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'kmf' de la tabla 'LINIARUTA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLINIARUTA.kmfColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property acabat() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableLINIARUTA.acabatColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'acabat' de la tabla 'LINIARUTA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLINIARUTA.acabatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property datavis() As Date
            Get
                Try 
                    Return CType(Me(Me.tableLINIARUTA.datavisColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'datavis' de la tabla 'LINIARUTA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLINIARUTA.datavisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property avisatp() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableLINIARUTA.avisatpColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'avisatp' de la tabla 'LINIARUTA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLINIARUTA.avisatpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property imatge() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableLINIARUTA.imatgeColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'imatge' de la tabla 'LINIARUTA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLINIARUTA.imatgeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MAQUINARow() As MAQUINARow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_MAQUINA_LINIARUTA")),MAQUINARow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_MAQUINA_LINIARUTA"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CLIENTRow() As CLIENTRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_CLIENT_LINIARUTA")),CLIENTRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_CLIENT_LINIARUTA"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RUTARow() As RUTARow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_RUTA_LINIARUTA")),RUTARow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_RUTA_LINIARUTA"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidClientNull() As Boolean
            Return Me.IsNull(Me.tableLINIARUTA.idClientColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidClientNull()
            Me(Me.tableLINIARUTA.idClientColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidMaquinaNull() As Boolean
            Return Me.IsNull(Me.tableLINIARUTA.idMaquinaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidMaquinaNull()
            Me(Me.tableLINIARUTA.idMaquinaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsavisNull() As Boolean
            Return Me.IsNull(Me.tableLINIARUTA.avisColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetavisNull()
            Me(Me.tableLINIARUTA.avisColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscomentariNull() As Boolean
            Return Me.IsNull(Me.tableLINIARUTA.comentariColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcomentariNull()
            Me(Me.tableLINIARUTA.comentariColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IshoraiNull() As Boolean
            Return Me.IsNull(Me.tableLINIARUTA.horaiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SethoraiNull()
            Me(Me.tableLINIARUTA.horaiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IshorafNull() As Boolean
            Return Me.IsNull(Me.tableLINIARUTA.horafColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SethorafNull()
            Me(Me.tableLINIARUTA.horafColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IskmiNull() As Boolean
            Return Me.IsNull(Me.tableLINIARUTA.kmiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetkmiNull()
            Me(Me.tableLINIARUTA.kmiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IskmfNull() As Boolean
            Return Me.IsNull(Me.tableLINIARUTA.kmfColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetkmfNull()
            Me(Me.tableLINIARUTA.kmfColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsacabatNull() As Boolean
            Return Me.IsNull(Me.tableLINIARUTA.acabatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetacabatNull()
            Me(Me.tableLINIARUTA.acabatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdatavisNull() As Boolean
            Return Me.IsNull(Me.tableLINIARUTA.datavisColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdatavisNull()
            Me(Me.tableLINIARUTA.datavisColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsavisatpNull() As Boolean
            Return Me.IsNull(Me.tableLINIARUTA.avisatpColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetavisatpNull()
            Me(Me.tableLINIARUTA.avisatpColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsimatgeNull() As Boolean
            Return Me.IsNull(Me.tableLINIARUTA.imatgeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetimatgeNull()
            Me(Me.tableLINIARUTA.imatgeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MAQUINARow
        Inherits Global.System.Data.DataRow
        
        Private tableMAQUINA As MAQUINADataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMAQUINA = CType(Me.Table,MAQUINADataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idMaquina() As Integer
            Get
                Return CType(Me(Me.tableMAQUINA.idMaquinaColumn),Integer)
            End Get
            Set
                Me(Me.tableMAQUINA.idMaquinaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property model() As String
            Get
                Try 
                    Return CType(Me(Me.tableMAQUINA.modelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'model' de la tabla 'MAQUINA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMAQUINA.modelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property anyinst() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMAQUINA.anyinstColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'anyinst' de la tabla 'MAQUINA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMAQUINA.anyinstColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property datamant() As Date
            Get
                Try 
                    Return CType(Me(Me.tableMAQUINA.datamantColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'datamant' de la tabla 'MAQUINA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMAQUINA.datamantColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property garantia() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableMAQUINA.garantiaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'garantia' de la tabla 'MAQUINA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMAQUINA.garantiaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cincanys() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableMAQUINA.cincanysColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'cincanys' de la tabla 'MAQUINA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMAQUINA.cincanysColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idInstal() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMAQUINA.idInstalColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'idInstal' de la tabla 'MAQUINA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMAQUINA.idInstalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idOperari() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMAQUINA.idOperariColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'idOperari' de la tabla 'MAQUINA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMAQUINA.idOperariColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idtipRuta() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMAQUINA.idtipRutaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'idtipRuta' de la tabla 'MAQUINA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMAQUINA.idtipRutaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idContracte() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMAQUINA.idContracteColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'idContracte' de la tabla 'MAQUINA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMAQUINA.idContracteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idClient() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMAQUINA.idClientColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'idClient' de la tabla 'MAQUINA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMAQUINA.idClientColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OPERARIRow() As OPERARIRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_OPERARI_MAQUINA")),OPERARIRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_OPERARI_MAQUINA"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CONTRACTERow() As CONTRACTERow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_CONTRACTE_MAQUINA")),CONTRACTERow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_CONTRACTE_MAQUINA"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TIPRUTARow() As TIPRUTARow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_TIPRUTA_MAQUINA")),TIPRUTARow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_TIPRUTA_MAQUINA"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CLIENTRow() As CLIENTRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_CLIENT_MAQUINA")),CLIENTRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_CLIENT_MAQUINA"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INSTALADORRow() As INSTALADORRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_INSTALADOR_MAQUINA")),INSTALADORRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_INSTALADOR_MAQUINA"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsmodelNull() As Boolean
            Return Me.IsNull(Me.tableMAQUINA.modelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetmodelNull()
            Me(Me.tableMAQUINA.modelColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsanyinstNull() As Boolean
            Return Me.IsNull(Me.tableMAQUINA.anyinstColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetanyinstNull()
            Me(Me.tableMAQUINA.anyinstColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdatamantNull() As Boolean
            Return Me.IsNull(Me.tableMAQUINA.datamantColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdatamantNull()
            Me(Me.tableMAQUINA.datamantColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsgarantiaNull() As Boolean
            Return Me.IsNull(Me.tableMAQUINA.garantiaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetgarantiaNull()
            Me(Me.tableMAQUINA.garantiaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscincanysNull() As Boolean
            Return Me.IsNull(Me.tableMAQUINA.cincanysColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcincanysNull()
            Me(Me.tableMAQUINA.cincanysColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidInstalNull() As Boolean
            Return Me.IsNull(Me.tableMAQUINA.idInstalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidInstalNull()
            Me(Me.tableMAQUINA.idInstalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidOperariNull() As Boolean
            Return Me.IsNull(Me.tableMAQUINA.idOperariColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidOperariNull()
            Me(Me.tableMAQUINA.idOperariColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidtipRutaNull() As Boolean
            Return Me.IsNull(Me.tableMAQUINA.idtipRutaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidtipRutaNull()
            Me(Me.tableMAQUINA.idtipRutaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidContracteNull() As Boolean
            Return Me.IsNull(Me.tableMAQUINA.idContracteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidContracteNull()
            Me(Me.tableMAQUINA.idContracteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidClientNull() As Boolean
            Return Me.IsNull(Me.tableMAQUINA.idClientColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidClientNull()
            Me(Me.tableMAQUINA.idClientColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetLINIARUTARows() As LINIARUTARow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("FK_MAQUINA_LINIARUTA")),LINIARUTARow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class OPERARIRow
        Inherits Global.System.Data.DataRow
        
        Private tableOPERARI As OPERARIDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableOPERARI = CType(Me.Table,OPERARIDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idOperari() As Integer
            Get
                Return CType(Me(Me.tableOPERARI.idOperariColumn),Integer)
            End Get
            Set
                Me(Me.tableOPERARI.idOperariColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nom() As String
            Get
                Try 
                    Return CType(Me(Me.tableOPERARI.nomColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'nom' de la tabla 'OPERARI' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOPERARI.nomColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cognoms() As String
            Get
                Try 
                    Return CType(Me(Me.tableOPERARI.cognomsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'cognoms' de la tabla 'OPERARI' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOPERARI.cognomsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property telf() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableOPERARI.telfColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'telf' de la tabla 'OPERARI' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOPERARI.telfColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idInstal() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableOPERARI.idInstalColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'idInstal' de la tabla 'OPERARI' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOPERARI.idInstalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnomNull() As Boolean
            Return Me.IsNull(Me.tableOPERARI.nomColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnomNull()
            Me(Me.tableOPERARI.nomColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscognomsNull() As Boolean
            Return Me.IsNull(Me.tableOPERARI.cognomsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcognomsNull()
            Me(Me.tableOPERARI.cognomsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstelfNull() As Boolean
            Return Me.IsNull(Me.tableOPERARI.telfColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettelfNull()
            Me(Me.tableOPERARI.telfColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidInstalNull() As Boolean
            Return Me.IsNull(Me.tableOPERARI.idInstalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidInstalNull()
            Me(Me.tableOPERARI.idInstalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetMAQUINARows() As MAQUINARow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("FK_OPERARI_MAQUINA")),MAQUINARow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class PARAMETRESRow
        Inherits Global.System.Data.DataRow
        
        Private tablePARAMETRES As PARAMETRESDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePARAMETRES = CType(Me.Table,PARAMETRESDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idParam() As Integer
            Get
                Return CType(Me(Me.tablePARAMETRES.idParamColumn),Integer)
            End Get
            Set
                Me(Me.tablePARAMETRES.idParamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property valor() As String
            Get
                Try 
                    Return CType(Me(Me.tablePARAMETRES.valorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'valor' de la tabla 'PARAMETRES' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePARAMETRES.valorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvalorNull() As Boolean
            Return Me.IsNull(Me.tablePARAMETRES.valorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvalorNull()
            Me(Me.tablePARAMETRES.valorColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
End Class
