
' Gives typed access to the rows of a DataSet subclass: each nested row class wraps one table's
' DataRow, keeps a reference to its own typed table, and reads and writes cells through that
' table's column objects. Getters cast the stored object to the property's type, and most of them
' catch the InvalidCastException that a DBNull cell raises and rethrow it as a
' StrongTypingException with the original as inner exception. Paired Is...Null and Set...Null
' methods test for or store DBNull, so callers are expected to check Is...Null before reading a
' nullable column. Row objects can only be built from a DataRowBuilder, so they are created by
' their table rather than directly by callers.
Partial Public Class BDDataSet
    Inherits DataSet
    
    Partial Public Class MAQUINARow
        Inherits DataRow
        
        ''' <summary>
        ''' Stores Convert.DBNull (DBNull.Value) in anyinst through the ordinary row indexer, so the
        ''' usual DataRow rules apply: an attached Unchanged row becomes Modified, column change
        ''' events fire, and a column that disallows nulls throws NoNullAllowedException. The
        ''' DebuggerNonUserCode attribute on this and every accessor makes the debugger step over
        ''' them.
        ''' </summary>
        <DebuggerNonUserCodeAttribute()>  _
        Public Sub SetanyinstNull()
            Me(Me.tableMAQUINA.anyinstColumn) = Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns True only when the cell holds DBNull; DataRow.IsNull does not treat zero, False
        ''' or an empty value as null, so a stored value of any kind reports False.
        ''' </summary>
        <DebuggerNonUserCodeAttribute()>  _
        Public Function IsdatamantNull() As Boolean
            Return Me.IsNull(Me.tableMAQUINA.datamantColumn)
        End Function
        
        ''' <summary>
        ''' After this call IsdatamantNull returns True; assigning a real value through the indexer
        ''' afterwards makes it False again.
        ''' </summary>
        <DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdatamantNull()
            Me(Me.tableMAQUINA.datamantColumn) = Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Reads the column through tableMAQUINA, so the check uses the DataColumn object rather
        ''' than a name lookup.
        ''' </summary>
        <DebuggerNonUserCodeAttribute()>  _
        Public Function IsgarantiaNull() As Boolean
            Return Me.IsNull(Me.tableMAQUINA.garantiaColumn)
        End Function
        
        ''' <summary>
        ''' Clearing garantia changes only that cell; the other MAQUINA columns keep their values.
        ''' </summary>
        <DebuggerNonUserCodeAttribute()>  _
        Public Sub SetgarantiaNull()
            Me(Me.tableMAQUINA.garantiaColumn) = Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when cincanys holds DBNull, whether it was never set or was cleared by
        ''' SetcincanysNull.
        ''' </summary>
        <DebuggerNonUserCodeAttribute()>  _
        Public Function IscincanysNull() As Boolean
            Return Me.IsNull(Me.tableMAQUINA.cincanysColumn)
        End Function
        
        <DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcincanysNull()
            Me(Me.tableMAQUINA.cincanysColumn) = Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Like the other MAQUINA checks, this never throws for a null cell; it is the way to test
        ''' idInstal before any cast.
        ''' </summary>
        <DebuggerNonUserCodeAttribute()>  _
        Public Function IsidInstalNull() As Boolean
            Return Me.IsNull(Me.tableMAQUINA.idInstalColumn)
        End Function
        
        ''' <summary>
        ''' Writes DBNull into idInstal; if the row is in edit mode the change stays proposed until
        ''' EndEdit, as with any indexer write.
        ''' </summary>
        <DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidInstalNull()
            Me(Me.tableMAQUINA.idInstalColumn) = Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when idOperari holds DBNull.
        ''' </summary>
        <DebuggerNonUserCodeAttribute()>  _
        Public Function IsidOperariNull() As Boolean
            Return Me.IsNull(Me.tableMAQUINA.idOperariColumn)
        End Function
        
        <DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidOperariNull()
            Me(Me.tableMAQUINA.idOperariColumn) = Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when idtipRuta holds DBNull.
        ''' </summary>
        <DebuggerNonUserCodeAttribute()>  _
        Public Function IsidtipRutaNull() As Boolean
            Return Me.IsNull(Me.tableMAQUINA.idtipRutaColumn)
        End Function
        
        <DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidtipRutaNull()
            Me(Me.tableMAQUINA.idtipRutaColumn) = Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when idContracte holds DBNull.
        ''' </summary>
        <DebuggerNonUserCodeAttribute()>  _
        Public Function IsidContracteNull() As Boolean
            Return Me.IsNull(Me.tableMAQUINA.idContracteColumn)
        End Function
        
        <DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidContracteNull()
            Me(Me.tableMAQUINA.idContracteColumn) = Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when idClient holds DBNull; paired with SetidClientNull below.
        ''' </summary>
        <DebuggerNonUserCodeAttribute()>  _
        Public Function IsidClientNull() As Boolean
            Return Me.IsNull(Me.tableMAQUINA.idClientColumn)
        End Function
        
        <DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidClientNull()
            Me(Me.tableMAQUINA.idClientColumn) = Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class INSTALADORRow
        Inherits DataRow
        
        ''' <summary>
        ''' Typed table this row belongs to, set once in the constructor; every accessor below takes
        ''' its DataColumn objects from it, so no column is looked up by name.
        ''' </summary>
        Private tableINSTALADOR As INSTALADORDataTable
        
        ''' <summary>
        ''' MyBase.New(rb) has to run first because Me.Table is only set once the base constructor
        ''' has taken the table from the builder; the CType that follows throws InvalidCastException
        ''' if the builder's table is not an INSTALADORDataTable.
        ''' </summary>
        <DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableINSTALADOR = CType(Me.Table,INSTALADORDataTable)
        End Sub
        
        ''' <summary>
        ''' This getter has no Try block, so a DBNull cell comes out as a plain InvalidCastException
        ''' rather than a StrongTypingException, and this class has no IsidInstalNull to test first.
        ''' </summary>
        <DebuggerNonUserCodeAttribute()>  _
        Public Property idInstal() As Integer
            Get
                Return CType(Me(Me.tableINSTALADOR.idInstalColumn),Integer)
            End Get
            Set
                Me(Me.tableINSTALADOR.idInstalColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' In Visual Basic, CType of DBNull to String throws InvalidCastException, and the Catch
        ''' rethrows it as StrongTypingException with the table and column named in the message. For
        ''' example, a new row where nom was never assigned holds DBNull (the DataColumn default
        ''' when no DefaultValue is set), so IsnomNull returns True and reading nom throws.
        ''' </summary>
        <DebuggerNonUserCodeAttribute()>  _
        Public Property nom() As String
            Get
                Try 
                    Return CType(Me(Me.tableINSTALADOR.nomColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("El valor de la columna 'nom' de la tabla 'INSTALADOR' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINSTALADOR.nomColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reading a DBNull telf throws instead of returning 0, so zero and no value stay distinct:
        ''' after SettelfNull, IstelfNull is True and the getter throws; after telf = 0, IstelfNull
        ''' is False and the getter returns 0.
        ''' </summary>
        <DebuggerNonUserCodeAttribute()>  _
        Public Property telf() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableINSTALADOR.telfColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("El valor de la columna 'telf' de la tabla 'INSTALADOR' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINSTALADOR.telfColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same guarded pattern as nom: the setter stores the given String and the getter throws
        ''' StrongTypingException when the cell is DBNull.
        ''' </summary>
        <DebuggerNonUserCodeAttribute()>  _
        Public Property adreca() As String
            Get
                Try 
                    Return CType(Me(Me.tableINSTALADOR.adrecaColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("El valor de la columna 'adreca' de la tabla 'INSTALADOR' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINSTALADOR.adrecaColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same guarded pattern as adreca; test IslocalitatNull before reading.
        ''' </summary>
        <DebuggerNonUserCodeAttribute()>  _
        Public Property localitat() As String
            Get
                Try 
                    Return CType(Me(Me.tableINSTALADOR.localitatColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("El valor de la columna 'localitat' de la tabla 'INSTALADOR' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINSTALADOR.localitatColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Test this before reading nom; it returns a Boolean for DBNull instead of throwing.
        ''' </summary>
        <DebuggerNonUserCodeAttribute()>  _
        Public Function IsnomNull() As Boolean
            Return Me.IsNull(Me.tableINSTALADOR.nomColumn)
        End Function
        
        ''' <summary>
        ''' After this call the nom getter throws until a String is assigned again.
        ''' </summary>
        <DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnomNull()
            Me(Me.tableINSTALADOR.nomColumn) = Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when telf holds DBNull; this is the only non-throwing way to tell it apart from a
        ''' stored number.
        ''' </summary>
        <DebuggerNonUserCodeAttribute()>  _
        Public Function IstelfNull() As Boolean
            Return Me.IsNull(Me.tableINSTALADOR.telfColumn)
        End Function
        
        <DebuggerNonUserCodeAttribute()>  _
        Public Sub SettelfNull()
            Me(Me.tableINSTALADOR.telfColumn) = Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when adreca holds DBNull.
        ''' </summary>
        <DebuggerNonUserCodeAttribute()>  _
        Public Function IsadrecaNull() As Boolean
            Return Me.IsNull(Me.tableINSTALADOR.adrecaColumn)
        End Function
        
        <DebuggerNonUserCodeAttribute()>  _
        Public Sub SetadrecaNull()
            Me(Me.tableINSTALADOR.adrecaColumn) = Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when localitat holds DBNull.
        ''' </summary>
        <DebuggerNonUserCodeAttribute()>  _
        Public Function IslocalitatNull() As Boolean
            Return Me.IsNull(Me.tableINSTALADOR.localitatColumn)
        End Function
        
        ''' <summary>
        ''' Clears localitat to DBNull; afterwards IslocalitatNull returns True.
        ''' </summary>
        <DebuggerNonUserCodeAttribute()>  _
        Public Sub SetlocalitatNull()
            Me(Me.tableINSTALADOR.localitatColumn) = Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class OPERARIRow
        Inherits DataRow
        
        ''' <summary>
        ''' Typed table this row belongs to, set once in the constructor and used by every accessor
        ''' for its DataColumn objects.
        ''' </summary>
        Private tableOPERARI As OPERARIDataTable
        
        ''' <summary>
        ''' The base constructor runs first so that Me.Table is set before the cast; a builder from
        ''' a different table type makes the CType throw InvalidCastException.
        ''' </summary>
        <DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableOPERARI = CType(Me.Table,OPERARIDataTable)
        End Sub
        
        ''' <summary>
        ''' No Try block here: a DBNull idOperari comes out as InvalidCastException, and this class
        ''' has no IsidOperariNull.
        ''' </summary>
        <DebuggerNonUserCodeAttribute()>  _
        Public Property idOperari() As Integer
            Get
                Return CType(Me(Me.tableOPERARI.idOperariColumn),Integer)
            End Get
            Set
                Me(Me.tableOPERARI.idOperariColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guarded getter: a DBNull nom comes out as StrongTypingException; check IsnomNull first.
        ''' </summary>
        <DebuggerNonUserCodeAttribute()>  _
        Public Property nom() As String
            Get
                Try 
                    Return CType(Me(Me.tableOPERARI.nomColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("El valor de la columna 'nom' de la tabla 'OPERARI' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOPERARI.nomColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same guarded pattern as nom; a cleared cognoms throws on read.
        ''' </summary>
        <DebuggerNonUserCodeAttribute()>  _
        Public Property cognoms() As String
            Get
                Try 
                    Return CType(Me(Me.tableOPERARI.cognomsColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("El valor de la columna 'cognoms' de la tabla 'OPERARI' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOPERARI.cognomsColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reading a DBNull telf throws rather than returning 0; use IstelfNull to tell the two
        ''' apart.
        ''' </summary>
        <DebuggerNonUserCodeAttribute()>  _
        Public Property telf() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableOPERARI.telfColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("El valor de la columna 'telf' de la tabla 'OPERARI' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOPERARI.telfColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unlike INSTALADORRow.idInstal, this one is guarded and has IsidInstalNull and
        ''' SetidInstalNull, so an OPERARI row can hold no value here; reading it while DBNull
        ''' throws StrongTypingException.
        ''' </summary>
        <DebuggerNonUserCodeAttribute()>  _
        Public Property idInstal() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableOPERARI.idInstalColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("El valor de la columna 'idInstal' de la tabla 'OPERARI' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOPERARI.idInstalColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' True when nom holds DBNull.
        ''' </summary>
        <DebuggerNonUserCodeAttribute()>  _
        Public Function IsnomNull() As Boolean
            Return Me.IsNull(Me.tableOPERARI.nomColumn)
        End Function
        
        <DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnomNull()
            Me(Me.tableOPERARI.nomColumn) = Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when cognoms holds DBNull.
        ''' </summary>
        <DebuggerNonUserCodeAttribute()>  _
        Public Function IscognomsNull() As Boolean
            Return Me.IsNull(Me.tableOPERARI.cognomsColumn)
        End Function
        
        <DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcognomsNull()
            Me(Me.tableOPERARI.cognomsColumn) = Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when telf holds DBNull.
        ''' </summary>
        <DebuggerNonUserCodeAttribute()>  _
        Public Function IstelfNull() As Boolean
            Return Me.IsNull(Me.tableOPERARI.telfColumn)
        End Function
        
        <DebuggerNonUserCodeAttribute()>  _
        Public Sub SettelfNull()
            Me(Me.tableOPERARI.telfColumn) = Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Call before reading idInstal: True means the getter would throw.
        ''' </summary>
        <DebuggerNonUserCodeAttribute()>  _
        Public Function IsidInstalNull() As Boolean
            Return Me.IsNull(Me.tableOPERARI.idInstalColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in idInstal; the same indexer rules as the other Set...Null methods apply.
        ''' </summary>
        <DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidInstalNull()
            Me(Me.tableOPERARI.idInstalColumn) = Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class TIPRUTARow
        Inherits DataRow
        
        ''' <summary>
        ''' Typed table this row belongs to, cached by the constructor and used by both accessors
        ''' and the null helpers.
        ''' </summary>
        Private tableTIPRUTA As TIPRUTADataTable
        
        ''' <summary>
        ''' Base constructor first so Me.Table exists; the cast throws if the builder's table is not
        ''' a TIPRUTADataTable.
        ''' </summary>
        <DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableTIPRUTA = CType(Me.Table,TIPRUTADataTable)
        End Sub
        
        ''' <summary>
        ''' No Try block: a DBNull idtipRuta comes out as InvalidCastException.
        ''' </summary>
        <DebuggerNonUserCodeAttribute()>  _
        Public Property idtipRuta() As Integer
            Get
                Return CType(Me(Me.tableTIPRUTA.idtipRutaColumn),Integer)
            End Get
            Set
                Me(Me.tableTIPRUTA.idtipRutaColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guarded getter: DBNull becomes StrongTypingException, so test IsnomNull first.
        ''' </summary>
        <DebuggerNonUserCodeAttribute()>  _
        Public Property nom() As String
            Get
                Try 
                    Return CType(Me(Me.tableTIPRUTA.nomColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("El valor de la columna 'nom' de la tabla 'TIPRUTA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIPRUTA.nomColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' True when nom holds DBNull.
        ''' </summary>
        <DebuggerNonUserCodeAttribute()>  _
        Public Function IsnomNull() As Boolean
            Return Me.IsNull(Me.tableTIPRUTA.nomColumn)
        End Function
        
        ''' <summary>
        ''' After this call the nom getter throws until a value is assigned.
        ''' </summary>
        <DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnomNull()
            Me(Me.tableTIPRUTA.nomColumn) = Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class CONTRACTERow
        Inherits DataRow
        
        ''' <summary>
        ''' Typed table this row belongs to, cached by the constructor.
        ''' </summary>
        Private tableCONTRACTE As CONTRACTEDataTable
        
        ''' <summary>
        ''' Base constructor first so Me.Table exists; the cast throws if the builder's table is not
        ''' a CONTRACTEDataTable.
        ''' </summary>
        <DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableCONTRACTE = CType(Me.Table,CONTRACTEDataTable)
        End Sub
        
        ''' <summary>
        ''' No Try block: a DBNull idContracte comes out as InvalidCastException.
        ''' </summary>
        <DebuggerNonUserCodeAttribute()>  _
        Public Property idContracte() As Integer
            Get
                Return CType(Me(Me.tableCONTRACTE.idContracteColumn),Integer)
            End Get
            Set
                Me(Me.tableCONTRACTE.idContracteColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guarded getter: DBNull becomes StrongTypingException.
        ''' </summary>
        <DebuggerNonUserCodeAttribute()>  _
        Public Property nom() As String
            Get
                Try 
                    Return CType(Me(Me.tableCONTRACTE.nomColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("El valor de la columna 'nom' de la tabla 'CONTRACTE' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCONTRACTE.nomColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' True when nom holds DBNull.
        ''' </summary>
        <DebuggerNonUserCodeAttribute()>  _
        Public Function IsnomNull() As Boolean
            Return Me.IsNull(Me.tableCONTRACTE.nomColumn)
        End Function
        
        ''' <summary>
        ''' Clears nom to DBNull; IsnomNull then returns True.
        ''' </summary>
        <DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnomNull()
            Me(Me.tableCONTRACTE.nomColumn) = Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class LINIARUTARow
        Inherits DataRow
        
        ''' <summary>
        ''' Typed table this row belongs to, cached by the constructor and used by all thirteen
        ''' properties and the null helpers below.
        ''' </summary>
        Private tableLINIARUTA As LINIARUTADataTable
        
        ''' <summary>
        ''' Base constructor first so Me.Table exists; the cast throws if the builder's table is not
        ''' a LINIARUTADataTable.
        ''' </summary>
        <DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableLINIARUTA = CType(Me.Table,LINIARUTADataTable)
        End Sub
        
        ''' <summary>
        ''' idRuta and idvisita are the two properties of this class without a Try block or
        ''' Is...Null helper, so a DBNull in either comes out as InvalidCastException.
        ''' </summary>
        <DebuggerNonUserCodeAttribute()>  _
        Public Property idRuta() As Integer
            Get
                Return CType(Me(Me.tableLINIARUTA.idRutaColumn),Integer)
            End Get
            Set
                Me(Me.tableLINIARUTA.idRutaColumn) = value
            End Set
        End Property
        
        <DebuggerNonUserCodeAttribute()>  _
        Public Property idvisita() As Integer
            Get
                Return CType(Me(Me.tableLINIARUTA.idvisitaColumn),Integer)
            End Get
            Set
                Me(Me.tableLINIARUTA.idvisitaColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guarded getter; an unset idClient throws StrongTypingException, so check IsidClientNull
        ''' first.
        ''' </summary>
        <DebuggerNonUserCodeAttribute()>  _
        Public Property idClient() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableLINIARUTA.idClientColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("El valor de la columna 'idClient' de la tabla 'LINIARUTA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLINIARUTA.idClientColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guarded like idClient; IsidMaquinaNull tells whether a value is stored.
        ''' </summary>
        <DebuggerNonUserCodeAttribute()>  _
        Public Property idMaquina() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableLINIARUTA.idMaquinaColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("El valor de la columna 'idMaquina' de la tabla 'LINIARUTA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLINIARUTA.idMaquinaColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guarded String getter; DBNull avis throws StrongTypingException.
        ''' </summary>
        <DebuggerNonUserCodeAttribute()>  _
        Public Property avis() As String
            Get
                Try 
                    Return CType(Me(Me.tableLINIARUTA.avisColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("El valor de la columna 'avis' de la tabla 'LINIARUTA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLINIARUTA.avisColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guarded String getter; DBNull comentari throws StrongTypingException.
        ''' </summary>
        <DebuggerNonUserCodeAttribute()>  _
        Public Property comentari() As String
            Get
                Try 
                    Return CType(Me(Me.tableLINIARUTA.comentariColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("El valor de la columna 'comentari' de la tabla 'LINIARUTA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLINIARUTA.comentariColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Stores and returns a Date; a DBNull cell throws on read instead of giving a default
        ''' Date.
        ''' </summary>
        <DebuggerNonUserCodeAttribute()>  _
        Public Property horai() As Date
            Get
                Try 
                    Return CType(Me(Me.tableLINIARUTA.horaiColumn),Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("El valor de la columna 'horai' de la tabla 'LINIARUTA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLINIARUTA.horaiColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The setters do not relate horaf to horai: any pair of Date values is stored as given,
        ''' and either may be DBNull while the other is set.
        ''' </summary>
        <DebuggerNonUserCodeAttribute()>  _
        Public Property horaf() As Date
            Get
                Try 
                    Return CType(Me(Me.tableLINIARUTA.horafColumn),Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("El valor de la columna 'horaf' de la tabla 'LINIARUTA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLINIARUTA.horafColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer value; DBNull throws on read instead of returning 0.
        ''' </summary>
        <DebuggerNonUserCodeAttribute()>  _
        Public Property kmi() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableLINIARUTA.kmiColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("El valor de la columna 'kmi' de la tabla 'LINIARUTA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLINIARUTA.kmiColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' No check against kmi: setting kmi = 120 and kmf = 95 stores both numbers unchanged.
        ''' </summary>
        <DebuggerNonUserCodeAttribute()>  _
        Public Property kmf() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableLINIARUTA.kmfColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("El valor de la columna 'kmf' de la tabla 'LINIARUTA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLINIARUTA.kmfColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Three states are possible: True, False, or DBNull, which throws on read. IsacabatNull
        ''' tells the third apart from False.
        ''' </summary>
        <DebuggerNonUserCodeAttribute()>  _
        Public Property acabat() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableLINIARUTA.acabatColumn),Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("El valor de la columna 'acabat' de la tabla 'LINIARUTA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLINIARUTA.acabatColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guarded Date getter; a DBNull datavis throws StrongTypingException.
        ''' </summary>
        <DebuggerNonUserCodeAttribute()>  _
        Public Property datavis() As Date
            Get
                Try 
                    Return CType(Me(Me.tableLINIARUTA.datavisColumn),Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("El valor de la columna 'datavis' de la tabla 'LINIARUTA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLINIARUTA.datavisColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same three-state pattern as acabat; check IsavisatpNull before reading.
        ''' </summary>
        <DebuggerNonUserCodeAttribute()>  _
        Public Property avisatp() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableLINIARUTA.avisatpColumn),Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("El valor de la columna 'avisatp' de la tabla 'LINIARUTA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLINIARUTA.avisatpColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CType to Byte() throws InvalidCastException for DBNull, which is rethrown as
        ''' StrongTypingException. A zero-length array is a stored value, so IsimatgeNull returns
        ''' False for it.
        ''' </summary>
        <DebuggerNonUserCodeAttribute()>  _
        Public Property imatge() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableLINIARUTA.imatgeColumn),Byte())
                Catch e As InvalidCastException
                    Throw New StrongTypingException("El valor de la columna 'imatge' de la tabla 'LINIARUTA' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLINIARUTA.imatgeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' True when idClient holds DBNull.
        ''' </summary>
        <DebuggerNonUserCodeAttribute()>  _
        Public Function IsidClientNull() As Boolean
            Return Me.IsNull(Me.tableLINIARUTA.idClientColumn)
        End Function
        
        ''' <summary>
        ''' Clears idClient; the getter then throws until a value is set.
        ''' </summary>
        <DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidClientNull()
            Me(Me.tableLINIARUTA.idClientColumn) = Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when idMaquina holds DBNull.
        ''' </summary>
        <DebuggerNonUserCodeAttribute()>  _
        Public Function IsidMaquinaNull() As Boolean
            Return Me.IsNull(Me.tableLINIARUTA.idMaquinaColumn)
        End Function
        
        <DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidMaquinaNull()
            Me(Me.tableLINIARUTA.idMaquinaColumn) = Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when avis holds DBNull.
        ''' </summary>
        <DebuggerNonUserCodeAttribute()>  _
        Public Function IsavisNull() As Boolean
            Return Me.IsNull(Me.tableLINIARUTA.avisColumn)
        End Function
        
        <DebuggerNonUserCodeAttribute()>  _
        Public Sub SetavisNull()
            Me(Me.tableLINIARUTA.avisColumn) = Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when comentari holds DBNull.
        ''' </summary>
        <DebuggerNonUserCodeAttribute()>  _
        Public Function IscomentariNull() As Boolean
            Return Me.IsNull(Me.tableLINIARUTA.comentariColumn)
        End Function
        
        <DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcomentariNull()
            Me(Me.tableLINIARUTA.comentariColumn) = Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when horai holds DBNull.
        ''' </summary>
        <DebuggerNonUserCodeAttribute()>  _
        Public Function IshoraiNull() As Boolean
            Return Me.IsNull(Me.tableLINIARUTA.horaiColumn)
        End Function
        
        <DebuggerNonUserCodeAttribute()>  _
        Public Sub SethoraiNull()
            Me(Me.tableLINIARUTA.horaiColumn) = Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when horaf holds DBNull.
        ''' </summary>
        <DebuggerNonUserCodeAttribute()>  _
        Public Function IshorafNull() As Boolean
            Return Me.IsNull(Me.tableLINIARUTA.horafColumn)
        End Function
        
        <DebuggerNonUserCodeAttribute()>  _
        Public Sub SethorafNull()
            Me(Me.tableLINIARUTA.horafColumn) = Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when kmi holds DBNull.
        ''' </summary>
        <DebuggerNonUserCodeAttribute()>  _
        Public Function IskmiNull() As Boolean
            Return Me.IsNull(Me.tableLINIARUTA.kmiColumn)
        End Function
        
        <DebuggerNonUserCodeAttribute()>  _
        Public Sub SetkmiNull()
            Me(Me.tableLINIARUTA.kmiColumn) = Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when kmf holds DBNull.
        ''' </summary>
        <DebuggerNonUserCodeAttribute()>  _
        Public Function IskmfNull() As Boolean
            Return Me.IsNull(Me.tableLINIARUTA.kmfColumn)
        End Function
        
        <DebuggerNonUserCodeAttribute()>  _
        Public Sub SetkmfNull()
            Me(Me.tableLINIARUTA.kmfColumn) = Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' False here does not mean acabat is False, only that some Boolean is stored.
        ''' </summary>
        <DebuggerNonUserCodeAttribute()>  _
        Public Function IsacabatNull() As Boolean
            Return Me.IsNull(Me.tableLINIARUTA.acabatColumn)
        End Function
        
        <DebuggerNonUserCodeAttribute()>  _
        Public Sub SetacabatNull()
            Me(Me.tableLINIARUTA.acabatColumn) = Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when datavis holds DBNull.
        ''' </summary>
        <DebuggerNonUserCodeAttribute()>  _
        Public Function IsdatavisNull() As Boolean
            Return Me.IsNull(Me.tableLINIARUTA.datavisColumn)
        End Function
        
        <DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdatavisNull()
            Me(Me.tableLINIARUTA.datavisColumn) = Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when avisatp holds DBNull.
        ''' </summary>
        <DebuggerNonUserCodeAttribute()>  _
        Public Function IsavisatpNull() As Boolean
            Return Me.IsNull(Me.tableLINIARUTA.avisatpColumn)
        End Function
        
        <DebuggerNonUserCodeAttribute()>  _
        Public Sub SetavisatpNull()
            Me(Me.tableLINIARUTA.avisatpColumn) = Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True only for DBNull, not for an empty array.
        ''' </summary>
        <DebuggerNonUserCodeAttribute()>  _
        Public Function IsimatgeNull() As Boolean
            Return Me.IsNull(Me.tableLINIARUTA.imatgeColumn)
        End Function
        
        ''' <summary>
        ''' Writes DBNull into imatge; afterwards the getter throws and IsimatgeNull returns True.
        ''' </summary>
        <DebuggerNonUserCodeAttribute()>  _
        Public Sub SetimatgeNull()
            Me(Me.tableLINIARUTA.imatgeColumn) = Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class RetornaLRRow
        Inherits DataRow
        
    End Class
    
End Class
