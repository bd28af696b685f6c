Partial Public Class WDS_TORTEDEX_TEST
    Inherits Global.System.Data.DataSet
    
    Partial Public Class archiv_resRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKEEPINGNull()
            Me(Me.tablearchiv_res.KEEPINGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDATEIZNull() As Boolean
            Return Me.IsNull(Me.tablearchiv_res.DATEIZColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDATEIZNull()
            Me(Me.tablearchiv_res.DATEIZColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDATEBEGNull() As Boolean
            Return Me.IsNull(Me.tablearchiv_res.DATEBEGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDATEBEGNull()
            Me(Me.tablearchiv_res.DATEBEGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDATEENDNull() As Boolean
            Return Me.IsNull(Me.tablearchiv_res.DATEENDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDATEENDNull()
            Me(Me.tablearchiv_res.DATEENDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_REGIONNull() As Boolean
            Return Me.IsNull(Me.tablearchiv_res.REGIONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_REGIONNull()
            Me(Me.tablearchiv_res.REGIONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsgroupNull() As Boolean
            Return Me.IsNull(Me.tablearchiv_res.groupColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetgroupNull()
            Me(Me.tablearchiv_res.groupColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspgroupNull() As Boolean
            Return Me.IsNull(Me.tablearchiv_res.pgroupColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpgroupNull()
            Me(Me.tablearchiv_res.pgroupColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsprofNull() As Boolean
            Return Me.IsNull(Me.tablearchiv_res.profColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetprofNull()
            Me(Me.tablearchiv_res.profColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsuidNull() As Boolean
            Return Me.IsNull(Me.tablearchiv_res.uidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetuidNull()
            Me(Me.tablearchiv_res.uidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCOD_SPECNull() As Boolean
            Return Me.IsNull(Me.tablearchiv_res.COD_SPECColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCOD_SPECNull()
            Me(Me.tablearchiv_res.COD_SPECColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCOD_KVALNull() As Boolean
            Return Me.IsNull(Me.tablearchiv_res.COD_KVALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCOD_KVALNull()
            Me(Me.tablearchiv_res.COD_KVALColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNAME_SUBSPNull() As Boolean
            Return Me.IsNull(Me.tablearchiv_res.NAME_SUBSPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNAME_SUBSPNull()
            Me(Me.tablearchiv_res.NAME_SUBSPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNAME_KVALNull() As Boolean
            Return Me.IsNull(Me.tablearchiv_res.NAME_KVALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNAME_KVALNull()
            Me(Me.tablearchiv_res.NAME_KVALColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFL_VONull() As Boolean
            Return Me.IsNull(Me.tablearchiv_res.FL_VOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFL_VONull()
            Me(Me.tablearchiv_res.FL_VOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLINE_VERNull() As Boolean
            Return Me.IsNull(Me.tablearchiv_res.LINE_VERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLINE_VERNull()
            Me(Me.tablearchiv_res.LINE_VERColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsurlNull() As Boolean
            Return Me.IsNull(Me.tablearchiv_res.urlColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SeturlNull()
            Me(Me.tablearchiv_res.urlColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IskolresNull() As Boolean
            Return Me.IsNull(Me.tablearchiv_res.kolresColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetkolresNull()
            Me(Me.tablearchiv_res.kolresColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isshow_countNull() As Boolean
            Return Me.IsNull(Me.tablearchiv_res.show_countColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setshow_countNull()
            Me(Me.tablearchiv_res.show_countColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isstag_letNull() As Boolean
            Return Me.IsNull(Me.tablearchiv_res.stag_letColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setstag_letNull()
            Me(Me.tablearchiv_res.stag_letColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isstag_mesNull() As Boolean
            Return Me.IsNull(Me.tablearchiv_res.stag_mesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setstag_mesNull()
            Me(Me.tablearchiv_res.stag_mesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isprod_hranNull() As Boolean
            Return Me.IsNull(Me.tablearchiv_res.prod_hranColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setprod_hranNull()
            Me(Me.tablearchiv_res.prod_hranColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismodresreg_gorodNull() As Boolean
            Return Me.IsNull(Me.tablearchiv_res.modresreg_gorodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmodresreg_gorodNull()
            Me(Me.tablearchiv_res.modresreg_gorodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismodresreg_regionNull() As Boolean
            Return Me.IsNull(Me.tablearchiv_res.modresreg_regionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmodresreg_regionNull()
            Me(Me.tablearchiv_res.modresreg_regionColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class archiv_vacRow
        Inherits Global.System.Data.DataRow
        
        Private tablearchiv_vac As archiv_vacDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablearchiv_vac = CType(Me.Table,archiv_vacDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idvacansy() As Integer
            Get
                Return CType(Me(Me.tablearchiv_vac.idvacansyColumn),Integer)
            End Get
            Set
                Me(Me.tablearchiv_vac.idvacansyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property uid() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablearchiv_vac.uidColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'uid' in table 'archiv_vac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearchiv_vac.uidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NPP() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablearchiv_vac.NPPColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NPP' in table 'archiv_vac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearchiv_vac.NPPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property unid() As String
            Get
                Try 
                    Return CType(Me(Me.tablearchiv_vac.unidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'unid' in table 'archiv_vac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearchiv_vac.unidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property codprof() As String
            Get
                Try 
                    Return CType(Me(Me.tablearchiv_vac.codprofColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'codprof' in table 'archiv_vac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearchiv_vac.codprofColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property utprof() As String
            Get
                Try 
                    Return CType(Me(Me.tablearchiv_vac.utprofColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'utprof' in table 'archiv_vac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearchiv_vac.utprofColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property viddejt() As String
            Get
                Try 
                    Return CType(Me(Me.tablearchiv_vac.viddejtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'viddejt' in table 'archiv_vac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearchiv_vac.viddejtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property graf() As String
            Get
                Try 
                    Return CType(Me(Me.tablearchiv_vac.grafColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'graf' in table 'archiv_vac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearchiv_vac.grafColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property doljnost() As String
            Get
                Try 
                    Return CType(Me(Me.tablearchiv_vac.doljnostColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'doljnost' in table 'archiv_vac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearchiv_vac.doljnostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property placerab() As String
            Get
                Try 
                    Return CType(Me(Me.tablearchiv_vac.placerabColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'placerab' in table 'archiv_vac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearchiv_vac.placerabColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property zan() As String
            Get
                Try 
                    Return CType(Me(Me.tablearchiv_vac.zanColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'zan' in table 'archiv_vac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearchiv_vac.zanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property oplatafrom() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablearchiv_vac.oplatafromColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'oplatafrom' in table 'archiv_vac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearchiv_vac.oplatafromColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property oplatato() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablearchiv_vac.oplatatoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'oplatato' in table 'archiv_vac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearchiv_vac.oplatatoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property kolvak() As Integer
            Get
                Return CType(Me(Me.tablearchiv_vac.kolvakColumn),Integer)
            End Get
            Set
                Me(Me.tablearchiv_vac.kolvakColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property obraz() As String
            Get
                Try 
                    Return CType(Me(Me.tablearchiv_vac.obrazColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'obraz' in table 'archiv_vac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearchiv_vac.obrazColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stag() As String
            Get
                Try 
                    Return CType(Me(Me.tablearchiv_vac.stagColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stag' in table 'archiv_vac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearchiv_vac.stagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nac() As String
            Get
                Try 
                    Return CType(Me(Me.tablearchiv_vac.nacColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nac' in table 'archiv_vac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearchiv_vac.nacColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pol() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablearchiv_vac.polColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pol' in table 'archiv_vac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearchiv_vac.polColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vozrastfrom() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablearchiv_vac.vozrastfromColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vozrastfrom' in table 'archiv_vac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearchiv_vac.vozrastfromColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vozrastto() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablearchiv_vac.vozrasttoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vozrastto' in table 'archiv_vac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearchiv_vac.vozrasttoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dolg_obyaz() As String
            Get
                Try 
                    Return CType(Me(Me.tablearchiv_vac.dolg_obyazColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dolg_obyaz' in table 'archiv_vac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearchiv_vac.dolg_obyazColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dolg_znat() As String
            Get
                Try 
                    Return CType(Me(Me.tablearchiv_vac.dolg_znatColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dolg_znat' in table 'archiv_vac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearchiv_vac.dolg_znatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property treb_kval() As String
            Get
                Try 
                    Return CType(Me(Me.tablearchiv_vac.treb_kvalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'treb_kval' in table 'archiv_vac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearchiv_vac.treb_kvalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property date_add() As Date
            Get
                Try 
                    Return CType(Me(Me.tablearchiv_vac.date_addColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'date_add' in table 'archiv_vac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearchiv_vac.date_addColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property date_end() As Date
            Get
                Try 
                    Return CType(Me(Me.tablearchiv_vac.date_endColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'date_end' in table 'archiv_vac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearchiv_vac.date_endColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fl_bolashak() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablearchiv_vac.fl_bolashakColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fl_bolashak' in table 'archiv_vac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearchiv_vac.fl_bolashakColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property oldspec_gr() As String
            Get
                Try 
                    Return CType(Me(Me.tablearchiv_vac.oldspec_grColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'oldspec_gr' in table 'archiv_vac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearchiv_vac.oldspec_grColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property oldspec_pgr() As String
            Get
                Try 
                    Return CType(Me(Me.tablearchiv_vac.oldspec_pgrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'oldspec_pgr' in table 'archiv_vac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearchiv_vac.oldspec_pgrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property oldspec_sp() As String
            Get
                Try 
                    Return CType(Me(Me.tablearchiv_vac.oldspec_spColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'oldspec_sp' in table 'archiv_vac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearchiv_vac.oldspec_spColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COD_SPEC() As String
            Get
                Try 
                    Return CType(Me(Me.tablearchiv_vac.COD_SPECColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COD_SPEC' in table 'archiv_vac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearchiv_vac.COD_SPECColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COD_KVAL() As String
            Get
                Try 
                    Return CType(Me(Me.tablearchiv_vac.COD_KVALColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COD_KVAL' in table 'archiv_vac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearchiv_vac.COD_KVALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NAME_KVAL() As String
            Get
                Try 
                    Return CType(Me(Me.tablearchiv_vac.NAME_KVALColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAME_KVAL' in table 'archiv_vac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearchiv_vac.NAME_KVALColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
