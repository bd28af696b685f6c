Partial Public Class WDS_TORTEDEX_TEST
    Inherits Global.System.Data.DataSet
    
    Partial Public Class kadrvacRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property unid() As String
            Get
                Try 
                    Return CType(Me(Me.tablekadrvac.unidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'unid' in table 'kadrvac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekadrvac.unidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property codprof() As String
            Get
                Try 
                    Return CType(Me(Me.tablekadrvac.codprofColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'codprof' in table 'kadrvac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekadrvac.codprofColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property utprof() As String
            Get
                Try 
                    Return CType(Me(Me.tablekadrvac.utprofColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'utprof' in table 'kadrvac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekadrvac.utprofColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property viddejt() As String
            Get
                Try 
                    Return CType(Me(Me.tablekadrvac.viddejtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'viddejt' in table 'kadrvac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekadrvac.viddejtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property graf() As String
            Get
                Try 
                    Return CType(Me(Me.tablekadrvac.grafColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'graf' in table 'kadrvac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekadrvac.grafColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property doljnost() As String
            Get
                Try 
                    Return CType(Me(Me.tablekadrvac.doljnostColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'doljnost' in table 'kadrvac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekadrvac.doljnostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property placerab() As String
            Get
                Try 
                    Return CType(Me(Me.tablekadrvac.placerabColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'placerab' in table 'kadrvac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekadrvac.placerabColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property zan() As String
            Get
                Try 
                    Return CType(Me(Me.tablekadrvac.zanColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'zan' in table 'kadrvac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekadrvac.zanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property oplatafrom() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablekadrvac.oplatafromColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'oplatafrom' in table 'kadrvac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekadrvac.oplatafromColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property oplatato() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablekadrvac.oplatatoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'oplatato' in table 'kadrvac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekadrvac.oplatatoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property kolvak() As Integer
            Get
                Return CType(Me(Me.tablekadrvac.kolvakColumn),Integer)
            End Get
            Set
                Me(Me.tablekadrvac.kolvakColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property obraz() As String
            Get
                Try 
                    Return CType(Me(Me.tablekadrvac.obrazColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'obraz' in table 'kadrvac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekadrvac.obrazColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stag() As String
            Get
                Try 
                    Return CType(Me(Me.tablekadrvac.stagColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stag' in table 'kadrvac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekadrvac.stagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nac() As String
            Get
                Try 
                    Return CType(Me(Me.tablekadrvac.nacColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nac' in table 'kadrvac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekadrvac.nacColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pol() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablekadrvac.polColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pol' in table 'kadrvac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekadrvac.polColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vozrastfrom() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablekadrvac.vozrastfromColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vozrastfrom' in table 'kadrvac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekadrvac.vozrastfromColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vozrastto() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablekadrvac.vozrasttoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vozrastto' in table 'kadrvac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekadrvac.vozrasttoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dolg_obyaz() As String
            Get
                Try 
                    Return CType(Me(Me.tablekadrvac.dolg_obyazColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dolg_obyaz' in table 'kadrvac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekadrvac.dolg_obyazColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dolg_znat() As String
            Get
                Try 
                    Return CType(Me(Me.tablekadrvac.dolg_znatColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dolg_znat' in table 'kadrvac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekadrvac.dolg_znatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property treb_kval() As String
            Get
                Try 
                    Return CType(Me(Me.tablekadrvac.treb_kvalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'treb_kval' in table 'kadrvac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekadrvac.treb_kvalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property date_add() As Date
            Get
                Try 
                    Return CType(Me(Me.tablekadrvac.date_addColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'date_add' in table 'kadrvac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekadrvac.date_addColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property date_end() As Date
            Get
                Try 
                    Return CType(Me(Me.tablekadrvac.date_endColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'date_end' in table 'kadrvac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekadrvac.date_endColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fl_bolashak() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablekadrvac.fl_bolashakColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fl_bolashak' in table 'kadrvac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekadrvac.fl_bolashakColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property oldspec_gr() As String
            Get
                Try 
                    Return CType(Me(Me.tablekadrvac.oldspec_grColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'oldspec_gr' in table 'kadrvac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekadrvac.oldspec_grColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property oldspec_pgr() As String
            Get
                Try 
                    Return CType(Me(Me.tablekadrvac.oldspec_pgrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'oldspec_pgr' in table 'kadrvac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekadrvac.oldspec_pgrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property oldspec_sp() As String
            Get
                Try 
                    Return CType(Me(Me.tablekadrvac.oldspec_spColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'oldspec_sp' in table 'kadrvac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekadrvac.oldspec_spColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COD_SPEC() As String
            Get
                Try 
                    Return CType(Me(Me.tablekadrvac.COD_SPECColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COD_SPEC' in table 'kadrvac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekadrvac.COD_SPECColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COD_KVAL() As String
            Get
                Try 
                    Return CType(Me(Me.tablekadrvac.COD_KVALColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COD_KVAL' in table 'kadrvac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekadrvac.COD_KVALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NAME_KVAL() As String
            Get
                Try 
                    Return CType(Me(Me.tablekadrvac.NAME_KVALColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAME_KVAL' in table 'kadrvac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekadrvac.NAME_KVALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NAME_SUBSP() As String
            Get
                Try 
                    Return CType(Me(Me.tablekadrvac.NAME_SUBSPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAME_SUBSP' in table 'kadrvac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekadrvac.NAME_SUBSPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FL_VO() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablekadrvac.FL_VOColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FL_VO' in table 'kadrvac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekadrvac.FL_VOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stagspec() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablekadrvac.stagspecColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stagspec' in table 'kadrvac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekadrvac.stagspecColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property notinquiry() As String
            Get
                Try 
                    Return CType(Me(Me.tablekadrvac.notinquiryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'notinquiry' in table 'kadrvac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekadrvac.notinquiryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property urobr() As String
            Get
                Try 
                    Return CType(Me(Me.tablekadrvac.urobrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'urobr' in table 'kadrvac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekadrvac.urobrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NPP() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablekadrvac.NPPColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NPP' in table 'kadrvac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekadrvac.NPPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LINE_VER() As Long
            Get
                Return CType(Me(Me.tablekadrvac.LINE_VERColumn),Long)
            End Get
            Set
                Me(Me.tablekadrvac.LINE_VERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property url() As String
            Get
                Try 
                    Return CType(Me(Me.tablekadrvac.urlColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'url' in table 'kadrvac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekadrvac.urlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pou_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablekadrvac.pou_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pou_name' in table 'kadrvac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekadrvac.pou_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property prof_name() As String
            Get
                Return CType(Me(Me.tablekadrvac.prof_nameColumn),String)
            End Get
            Set
                Me(Me.tablekadrvac.prof_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stag_let() As Long
            Get
                Try 
                    Return CType(Me(Me.tablekadrvac.stag_letColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stag_let' in table 'kadrvac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekadrvac.stag_letColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stag_mes() As Long
            Get
                Try 
                    Return CType(Me(Me.tablekadrvac.stag_mesColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stag_mes' in table 'kadrvac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekadrvac.stag_mesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FL_SEL() As Long
            Get
                Return CType(Me(Me.tablekadrvac.FL_SELColumn),Long)
            End Get
            Set
                Me(Me.tablekadrvac.FL_SELColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property deKVAL() As String
            Get
                Return CType(Me(Me.tablekadrvac.deKVALColumn),String)
            End Get
            Set
                Me(Me.tablekadrvac.deKVALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property deSPEC() As String
            Get
                Return CType(Me(Me.tablekadrvac.deSPECColumn),String)
            End Get
            Set
                Me(Me.tablekadrvac.deSPECColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property prod_hran() As String
            Get
                Try 
                    Return CType(Me(Me.tablekadrvac.prod_hranColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'prod_hran' in table 'kadrvac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekadrvac.prod_hranColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DATEIZ() As Date
            Get
                Try 
                    Return CType(Me(Me.tablekadrvac.DATEIZColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DATEIZ' in table 'kadrvac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekadrvac.DATEIZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property show_count() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablekadrvac.show_countColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'show_count' in table 'kadrvac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekadrvac.show_countColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pou_gorod() As String
            Get
                Try 
                    Return CType(Me(Me.tablekadrvac.pou_gorodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pou_gorod' in table 'kadrvac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekadrvac.pou_gorodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pou_region() As String
            Get
                Try 
                    Return CType(Me(Me.tablekadrvac.pou_regionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pou_region' in table 'kadrvac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekadrvac.pou_regionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsuidNull() As Boolean
            Return Me.IsNull(Me.tablekadrvac.uidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetuidNull()
            Me(Me.tablekadrvac.uidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsunidNull() As Boolean
            Return Me.IsNull(Me.tablekadrvac.unidColumn)
        End Function
        
    End Class
    
End Class
