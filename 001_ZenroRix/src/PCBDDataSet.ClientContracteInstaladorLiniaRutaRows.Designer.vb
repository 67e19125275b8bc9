Option Strict Off
Option Explicit On

Partial Public Class PCBDDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class LlistatDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewLlistatRow() As LlistatRow
            Return CType(Me.NewRow,LlistatRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New LlistatRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(LlistatRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.LlistatRowChangedEvent) Is Nothing) Then
                RaiseEvent LlistatRowChanged(Me, New LlistatRowChangeEvent(CType(e.Row,LlistatRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.LlistatRowChangingEvent) Is Nothing) Then
                RaiseEvent LlistatRowChanging(Me, New LlistatRowChangeEvent(CType(e.Row,LlistatRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.LlistatRowDeletedEvent) Is Nothing) Then
                RaiseEvent LlistatRowDeleted(Me, New LlistatRowChangeEvent(CType(e.Row,LlistatRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.LlistatRowDeletingEvent) Is Nothing) Then
                RaiseEvent LlistatRowDeleting(Me, New LlistatRowChangeEvent(CType(e.Row,LlistatRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveLlistatRow(ByVal row As LlistatRow)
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
            attribute2.FixedValue = "LlistatDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class CLIENTRow
        Inherits Global.System.Data.DataRow
        
        Private tableCLIENT As CLIENTDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCLIENT = CType(Me.Table,CLIENTDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idClient() As Integer
            Get
                Return CType(Me(Me.tableCLIENT.idClientColumn),Integer)
            End Get
            Set
                Me(Me.tableCLIENT.idClientColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nom() As String
            Get
                Try 
                    Return CType(Me(Me.tableCLIENT.nomColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'nom' de la tabla 'CLIENT' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLIENT.nomColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cognoms() As String
            Get
                Try 
                    Return CType(Me(Me.tableCLIENT.cognomsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'cognoms' de la tabla 'CLIENT' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLIENT.cognomsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property adreca() As String
            Get
                Try 
                    Return CType(Me(Me.tableCLIENT.adrecaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'adreca' de la tabla 'CLIENT' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLIENT.adrecaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property codip() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCLIENT.codipColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'codip' de la tabla 'CLIENT' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLIENT.codipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property localitat() As String
            Get
                Try 
                    Return CType(Me(Me.tableCLIENT.localitatColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'localitat' de la tabla 'CLIENT' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLIENT.localitatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property telfp() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCLIENT.telfpColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'telfp' de la tabla 'CLIENT' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLIENT.telfpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property telff() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCLIENT.telffColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'telff' de la tabla 'CLIENT' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLIENT.telffColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property telf1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCLIENT.telf1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'telf1' de la tabla 'CLIENT' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLIENT.telf1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property telf2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCLIENT.telf2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'telf2' de la tabla 'CLIENT' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLIENT.telf2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property email() As String
            Get
                Try 
                    Return CType(Me(Me.tableCLIENT.emailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'email' de la tabla 'CLIENT' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLIENT.emailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnomNull() As Boolean
            Return Me.IsNull(Me.tableCLIENT.nomColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnomNull()
            Me(Me.tableCLIENT.nomColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscognomsNull() As Boolean
            Return Me.IsNull(Me.tableCLIENT.cognomsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcognomsNull()
            Me(Me.tableCLIENT.cognomsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsadrecaNull() As Boolean
            Return Me.IsNull(Me.tableCLIENT.adrecaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetadrecaNull()
            Me(Me.tableCLIENT.adrecaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscodipNull() As Boolean
            Return Me.IsNull(Me.tableCLIENT.codipColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcodipNull()
            Me(Me.tableCLIENT.codipColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IslocalitatNull() As Boolean
            Return Me.IsNull(Me.tableCLIENT.localitatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetlocalitatNull()
            Me(Me.tableCLIENT.localitatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstelfpNull() As Boolean
            Return Me.IsNull(Me.tableCLIENT.telfpColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettelfpNull()
            Me(Me.tableCLIENT.telfpColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstelffNull() As Boolean
            Return Me.IsNull(Me.tableCLIENT.telffColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettelffNull()
            Me(Me.tableCLIENT.telffColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istelf1Null() As Boolean
            Return Me.IsNull(Me.tableCLIENT.telf1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settelf1Null()
            Me(Me.tableCLIENT.telf1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istelf2Null() As Boolean
            Return Me.IsNull(Me.tableCLIENT.telf2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settelf2Null()
            Me(Me.tableCLIENT.telf2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsemailNull() As Boolean
            Return Me.IsNull(Me.tableCLIENT.emailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetemailNull()
            Me(Me.tableCLIENT.emailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetMAQUINARows() As MAQUINARow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("FK_CLIENT_MAQUINA")),MAQUINARow())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetLINIARUTARows() As LINIARUTARow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("FK_CLIENT_LINIARUTA")),LINIARUTARow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class CONTRACTERow
        Inherits Global.System.Data.DataRow
        
        Private tableCONTRACTE As CONTRACTEDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCONTRACTE = CType(Me.Table,CONTRACTEDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idContracte() As Integer
            Get
                Return CType(Me(Me.tableCONTRACTE.idContracteColumn),Integer)
            End Get
            Set
                Me(Me.tableCONTRACTE.idContracteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nom() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONTRACTE.nomColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'nom' de la tabla 'CONTRACTE' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONTRACTE.nomColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnomNull() As Boolean
            Return Me.IsNull(Me.tableCONTRACTE.nomColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnomNull()
            Me(Me.tableCONTRACTE.nomColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetMAQUINARows() As MAQUINARow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("FK_CONTRACTE_MAQUINA")),MAQUINARow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class INSTALADORRow
        Inherits Global.System.Data.DataRow
        
        Private tableINSTALADOR As INSTALADORDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableINSTALADOR = CType(Me.Table,INSTALADORDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idInstal() As Integer
            Get
                Return CType(Me(Me.tableINSTALADOR.idInstalColumn),Integer)
            End Get
            Set
                Me(Me.tableINSTALADOR.idInstalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nom() As String
            Get
                Try 
                    Return CType(Me(Me.tableINSTALADOR.nomColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'nom' de la tabla 'INSTALADOR' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINSTALADOR.nomColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property telf() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableINSTALADOR.telfColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'telf' de la tabla 'INSTALADOR' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINSTALADOR.telfColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property adreca() As String
            Get
                Try 
                    Return CType(Me(Me.tableINSTALADOR.adrecaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'adreca' de la tabla 'INSTALADOR' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINSTALADOR.adrecaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property localitat() As String
            Get
                Try 
                    Return CType(Me(Me.tableINSTALADOR.localitatColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'localitat' de la tabla 'INSTALADOR' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINSTALADOR.localitatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnomNull() As Boolean
            Return Me.IsNull(Me.tableINSTALADOR.nomColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnomNull()
            Me(Me.tableINSTALADOR.nomColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstelfNull() As Boolean
            Return Me.IsNull(Me.tableINSTALADOR.telfColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettelfNull()
            Me(Me.tableINSTALADOR.telfColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsadrecaNull() As Boolean
            Return Me.IsNull(Me.tableINSTALADOR.adrecaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetadrecaNull()
            Me(Me.tableINSTALADOR.adrecaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IslocalitatNull() As Boolean
            Return Me.IsNull(Me.tableINSTALADOR.localitatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetlocalitatNull()
            Me(Me.tableINSTALADOR.localitatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetMAQUINARows() As MAQUINARow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("FK_INSTALADOR_MAQUINA")),MAQUINARow())
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class LINIARUTARow
        Inherits Global.System.Data.DataRow
        
        Private tableLINIARUTA As LINIARUTADataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableLINIARUTA = CType(Me.Table,LINIARUTADataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idRuta() As Integer
            Get
                Return CType(Me(Me.tableLINIARUTA.idRutaColumn),Integer)
            End Get
            Set
                Me(Me.tableLINIARUTA.idRutaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idVisita() As Integer
            Get
                Return CType(Me(Me.tableLINIARUTA.idVisitaColumn),Integer)
            End Get
            Set
                Me(Me.tableLINIARUTA.idVisitaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idClient() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableLINIARUTA.idClientColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'idClient' de la tabla 'LINIARUTA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLINIARUTA.idClientColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idMaquina() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableLINIARUTA.idMaquinaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'idMaquina' de la tabla 'LINIARUTA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLINIARUTA.idMaquinaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property avis() As String
            Get
                Try 
                    Return CType(Me(Me.tableLINIARUTA.avisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'avis' de la tabla 'LINIARUTA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLINIARUTA.avisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property comentari() As String
            Get
                Try 
                    Return CType(Me(Me.tableLINIARUTA.comentariColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'comentari' de la tabla 'LINIARUTA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLINIARUTA.comentariColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property horai() As Date
            Get
                Try 
                    Return CType(Me(Me.tableLINIARUTA.horaiColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'horai' de la tabla 'LINIARUTA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLINIARUTA.horaiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property horaf() As Date
            Get
                Try 
                    Return CType(Me(Me.tableLINIARUTA.horafColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'horaf' de la tabla 'LINIARUTA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLINIARUTA.horafColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property kmi() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableLINIARUTA.kmiColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'kmi' de la tabla 'LINIARUTA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLINIARUTA.kmiColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
