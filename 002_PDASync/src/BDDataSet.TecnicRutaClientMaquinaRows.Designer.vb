Option Strict Off
Option Explicit On

Partial Public Class BDDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class GeneralRutaDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As BDDataSet = New BDDataSet()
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
            attribute2.FixedValue = "GeneralRutaDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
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
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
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
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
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
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class MAQUINARow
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
        
    End Class
    
End Class
