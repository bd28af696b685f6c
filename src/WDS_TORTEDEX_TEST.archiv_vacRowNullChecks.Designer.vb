Partial Public Class WDS_TORTEDEX_TEST
    Inherits Global.System.Data.DataSet
    
    Partial Public Class archiv_vacRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NAME_SUBSP() As String
            Get
                Try 
                    Return CType(Me(Me.tablearchiv_vac.NAME_SUBSPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAME_SUBSP' in table 'archiv_vac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearchiv_vac.NAME_SUBSPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FL_VO() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablearchiv_vac.FL_VOColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FL_VO' in table 'archiv_vac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearchiv_vac.FL_VOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stagspec() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablearchiv_vac.stagspecColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stagspec' in table 'archiv_vac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearchiv_vac.stagspecColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property notinquiry() As String
            Get
                Try 
                    Return CType(Me(Me.tablearchiv_vac.notinquiryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'notinquiry' in table 'archiv_vac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearchiv_vac.notinquiryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property urobr() As String
            Get
                Try 
                    Return CType(Me(Me.tablearchiv_vac.urobrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'urobr' in table 'archiv_vac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearchiv_vac.urobrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LINE_VER() As Long
            Get
                Return CType(Me(Me.tablearchiv_vac.LINE_VERColumn),Long)
            End Get
            Set
                Me(Me.tablearchiv_vac.LINE_VERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property url() As String
            Get
                Try 
                    Return CType(Me(Me.tablearchiv_vac.urlColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'url' in table 'archiv_vac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearchiv_vac.urlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DATEIZ() As Date
            Get
                Try 
                    Return CType(Me(Me.tablearchiv_vac.DATEIZColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DATEIZ' in table 'archiv_vac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearchiv_vac.DATEIZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property show_count() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablearchiv_vac.show_countColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'show_count' in table 'archiv_vac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearchiv_vac.show_countColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pou_name() As String
            Get
                Try 
                    Return CType(Me(Me.tablearchiv_vac.pou_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pou_name' in table 'archiv_vac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearchiv_vac.pou_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property prof_name() As String
            Get
                Return CType(Me(Me.tablearchiv_vac.prof_nameColumn),String)
            End Get
            Set
                Me(Me.tablearchiv_vac.prof_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stag_let() As Long
            Get
                Try 
                    Return CType(Me(Me.tablearchiv_vac.stag_letColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stag_let' in table 'archiv_vac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearchiv_vac.stag_letColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stag_mes() As Long
            Get
                Try 
                    Return CType(Me(Me.tablearchiv_vac.stag_mesColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stag_mes' in table 'archiv_vac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearchiv_vac.stag_mesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FL_SEL() As Long
            Get
                Return CType(Me(Me.tablearchiv_vac.FL_SELColumn),Long)
            End Get
            Set
                Me(Me.tablearchiv_vac.FL_SELColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property deKVAL() As String
            Get
                Return CType(Me(Me.tablearchiv_vac.deKVALColumn),String)
            End Get
            Set
                Me(Me.tablearchiv_vac.deKVALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property deSPEC() As String
            Get
                Return CType(Me(Me.tablearchiv_vac.deSPECColumn),String)
            End Get
            Set
                Me(Me.tablearchiv_vac.deSPECColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property prod_hran() As String
            Get
                Try 
                    Return CType(Me(Me.tablearchiv_vac.prod_hranColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'prod_hran' in table 'archiv_vac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearchiv_vac.prod_hranColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pou_gorod() As String
            Get
                Try 
                    Return CType(Me(Me.tablearchiv_vac.pou_gorodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pou_gorod' in table 'archiv_vac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearchiv_vac.pou_gorodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pou_region() As String
            Get
                Try 
                    Return CType(Me(Me.tablearchiv_vac.pou_regionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pou_region' in table 'archiv_vac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearchiv_vac.pou_regionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsuidNull() As Boolean
            Return Me.IsNull(Me.tablearchiv_vac.uidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetuidNull()
            Me(Me.tablearchiv_vac.uidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNPPNull() As Boolean
            Return Me.IsNull(Me.tablearchiv_vac.NPPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNPPNull()
            Me(Me.tablearchiv_vac.NPPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsunidNull() As Boolean
            Return Me.IsNull(Me.tablearchiv_vac.unidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetunidNull()
            Me(Me.tablearchiv_vac.unidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscodprofNull() As Boolean
            Return Me.IsNull(Me.tablearchiv_vac.codprofColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcodprofNull()
            Me(Me.tablearchiv_vac.codprofColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsutprofNull() As Boolean
            Return Me.IsNull(Me.tablearchiv_vac.utprofColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetutprofNull()
            Me(Me.tablearchiv_vac.utprofColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsviddejtNull() As Boolean
            Return Me.IsNull(Me.tablearchiv_vac.viddejtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetviddejtNull()
            Me(Me.tablearchiv_vac.viddejtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsgrafNull() As Boolean
            Return Me.IsNull(Me.tablearchiv_vac.grafColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetgrafNull()
            Me(Me.tablearchiv_vac.grafColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdoljnostNull() As Boolean
            Return Me.IsNull(Me.tablearchiv_vac.doljnostColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdoljnostNull()
            Me(Me.tablearchiv_vac.doljnostColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsplacerabNull() As Boolean
            Return Me.IsNull(Me.tablearchiv_vac.placerabColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetplacerabNull()
            Me(Me.tablearchiv_vac.placerabColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IszanNull() As Boolean
            Return Me.IsNull(Me.tablearchiv_vac.zanColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetzanNull()
            Me(Me.tablearchiv_vac.zanColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsoplatafromNull() As Boolean
            Return Me.IsNull(Me.tablearchiv_vac.oplatafromColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetoplatafromNull()
            Me(Me.tablearchiv_vac.oplatafromColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsoplatatoNull() As Boolean
            Return Me.IsNull(Me.tablearchiv_vac.oplatatoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetoplatatoNull()
            Me(Me.tablearchiv_vac.oplatatoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsobrazNull() As Boolean
            Return Me.IsNull(Me.tablearchiv_vac.obrazColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetobrazNull()
            Me(Me.tablearchiv_vac.obrazColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstagNull() As Boolean
            Return Me.IsNull(Me.tablearchiv_vac.stagColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstagNull()
            Me(Me.tablearchiv_vac.stagColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnacNull() As Boolean
            Return Me.IsNull(Me.tablearchiv_vac.nacColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnacNull()
            Me(Me.tablearchiv_vac.nacColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspolNull() As Boolean
            Return Me.IsNull(Me.tablearchiv_vac.polColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpolNull()
            Me(Me.tablearchiv_vac.polColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvozrastfromNull() As Boolean
            Return Me.IsNull(Me.tablearchiv_vac.vozrastfromColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvozrastfromNull()
            Me(Me.tablearchiv_vac.vozrastfromColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvozrasttoNull() As Boolean
            Return Me.IsNull(Me.tablearchiv_vac.vozrasttoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvozrasttoNull()
            Me(Me.tablearchiv_vac.vozrasttoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdolg_obyazNull() As Boolean
            Return Me.IsNull(Me.tablearchiv_vac.dolg_obyazColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdolg_obyazNull()
            Me(Me.tablearchiv_vac.dolg_obyazColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdolg_znatNull() As Boolean
            Return Me.IsNull(Me.tablearchiv_vac.dolg_znatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdolg_znatNull()
            Me(Me.tablearchiv_vac.dolg_znatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istreb_kvalNull() As Boolean
            Return Me.IsNull(Me.tablearchiv_vac.treb_kvalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settreb_kvalNull()
            Me(Me.tablearchiv_vac.treb_kvalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdate_addNull() As Boolean
            Return Me.IsNull(Me.tablearchiv_vac.date_addColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdate_addNull()
            Me(Me.tablearchiv_vac.date_addColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdate_endNull() As Boolean
            Return Me.IsNull(Me.tablearchiv_vac.date_endColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdate_endNull()
            Me(Me.tablearchiv_vac.date_endColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfl_bolashakNull() As Boolean
            Return Me.IsNull(Me.tablearchiv_vac.fl_bolashakColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfl_bolashakNull()
            Me(Me.tablearchiv_vac.fl_bolashakColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isoldspec_grNull() As Boolean
            Return Me.IsNull(Me.tablearchiv_vac.oldspec_grColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setoldspec_grNull()
            Me(Me.tablearchiv_vac.oldspec_grColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isoldspec_pgrNull() As Boolean
            Return Me.IsNull(Me.tablearchiv_vac.oldspec_pgrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setoldspec_pgrNull()
            Me(Me.tablearchiv_vac.oldspec_pgrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isoldspec_spNull() As Boolean
            Return Me.IsNull(Me.tablearchiv_vac.oldspec_spColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setoldspec_spNull()
            Me(Me.tablearchiv_vac.oldspec_spColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCOD_SPECNull() As Boolean
            Return Me.IsNull(Me.tablearchiv_vac.COD_SPECColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCOD_SPECNull()
            Me(Me.tablearchiv_vac.COD_SPECColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCOD_KVALNull() As Boolean
            Return Me.IsNull(Me.tablearchiv_vac.COD_KVALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCOD_KVALNull()
            Me(Me.tablearchiv_vac.COD_KVALColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNAME_KVALNull() As Boolean
            Return Me.IsNull(Me.tablearchiv_vac.NAME_KVALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNAME_KVALNull()
            Me(Me.tablearchiv_vac.NAME_KVALColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNAME_SUBSPNull() As Boolean
            Return Me.IsNull(Me.tablearchiv_vac.NAME_SUBSPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNAME_SUBSPNull()
            Me(Me.tablearchiv_vac.NAME_SUBSPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFL_VONull() As Boolean
            Return Me.IsNull(Me.tablearchiv_vac.FL_VOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFL_VONull()
            Me(Me.tablearchiv_vac.FL_VOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstagspecNull() As Boolean
            Return Me.IsNull(Me.tablearchiv_vac.stagspecColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstagspecNull()
            Me(Me.tablearchiv_vac.stagspecColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnotinquiryNull() As Boolean
            Return Me.IsNull(Me.tablearchiv_vac.notinquiryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnotinquiryNull()
            Me(Me.tablearchiv_vac.notinquiryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsurobrNull() As Boolean
            Return Me.IsNull(Me.tablearchiv_vac.urobrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SeturobrNull()
            Me(Me.tablearchiv_vac.urobrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsurlNull() As Boolean
            Return Me.IsNull(Me.tablearchiv_vac.urlColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SeturlNull()
            Me(Me.tablearchiv_vac.urlColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDATEIZNull() As Boolean
            Return Me.IsNull(Me.tablearchiv_vac.DATEIZColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDATEIZNull()
            Me(Me.tablearchiv_vac.DATEIZColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isshow_countNull() As Boolean
            Return Me.IsNull(Me.tablearchiv_vac.show_countColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setshow_countNull()
            Me(Me.tablearchiv_vac.show_countColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispou_nameNull() As Boolean
            Return Me.IsNull(Me.tablearchiv_vac.pou_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpou_nameNull()
            Me(Me.tablearchiv_vac.pou_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isstag_letNull() As Boolean
            Return Me.IsNull(Me.tablearchiv_vac.stag_letColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setstag_letNull()
            Me(Me.tablearchiv_vac.stag_letColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isstag_mesNull() As Boolean
            Return Me.IsNull(Me.tablearchiv_vac.stag_mesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setstag_mesNull()
            Me(Me.tablearchiv_vac.stag_mesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isprod_hranNull() As Boolean
            Return Me.IsNull(Me.tablearchiv_vac.prod_hranColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setprod_hranNull()
            Me(Me.tablearchiv_vac.prod_hranColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispou_gorodNull() As Boolean
            Return Me.IsNull(Me.tablearchiv_vac.pou_gorodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpou_gorodNull()
            Me(Me.tablearchiv_vac.pou_gorodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispou_regionNull() As Boolean
            Return Me.IsNull(Me.tablearchiv_vac.pou_regionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpou_regionNull()
            Me(Me.tablearchiv_vac.pou_regionColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class inyazRow
        Inherits Global.System.Data.DataRow
        
        Private tableinyaz As inyazDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableinyaz = CType(Me.Table,inyazDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NPP() As UInteger
            Get
                Return CType(Me(Me.tableinyaz.NPPColumn),UInteger)
            End Get
            Set
                Me(Me.tableinyaz.NPPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODVAC() As UInteger
            Get
                Return CType(Me(Me.tableinyaz.CODVACColumn),UInteger)
            End Get
            Set
                Me(Me.tableinyaz.CODVACColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LANG() As String
            Get
                Return CType(Me(Me.tableinyaz.LANGColumn),String)
            End Get
            Set
                Me(Me.tableinyaz.LANGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LEVEL() As String
            Get
                Return CType(Me(Me.tableinyaz.LEVELColumn),String)
            End Get
            Set
                Me(Me.tableinyaz.LEVELColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DATEIZ() As Date
            Get
                Return CType(Me(Me.tableinyaz.DATEIZColumn),Date)
            End Get
            Set
                Me(Me.tableinyaz.DATEIZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DATEBEG() As Date
            Get
                Return CType(Me(Me.tableinyaz.DATEBEGColumn),Date)
            End Get
            Set
                Me(Me.tableinyaz.DATEBEGColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class inyazresRow
        Inherits Global.System.Data.DataRow
        
        Private tableinyazres As inyazresDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableinyazres = CType(Me.Table,inyazresDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NPP() As UInteger
            Get
                Return CType(Me(Me.tableinyazres.NPPColumn),UInteger)
            End Get
            Set
                Me(Me.tableinyazres.NPPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODRES() As UInteger
            Get
                Return CType(Me(Me.tableinyazres.CODRESColumn),UInteger)
            End Get
            Set
                Me(Me.tableinyazres.CODRESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LANG() As String
            Get
                Try 
                    Return CType(Me(Me.tableinyazres.LANGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LANG' in table 'inyazres' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinyazres.LANGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LEVEL() As String
            Get
                Return CType(Me(Me.tableinyazres.LEVELColumn),String)
            End Get
            Set
                Me(Me.tableinyazres.LEVELColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DATEIZ() As Date
            Get
                Return CType(Me(Me.tableinyazres.DATEIZColumn),Date)
            End Get
            Set
                Me(Me.tableinyazres.DATEIZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DATEBEG() As Date
            Get
                Return CType(Me(Me.tableinyazres.DATEBEGColumn),Date)
            End Get
            Set
                Me(Me.tableinyazres.DATEBEGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property uid() As UInteger
            Get
                Return CType(Me(Me.tableinyazres.uidColumn),UInteger)
            End Get
            Set
                Me(Me.tableinyazres.uidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLANGNull() As Boolean
            Return Me.IsNull(Me.tableinyazres.LANGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLANGNull()
            Me(Me.tableinyazres.LANGColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class inyazRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As inyazRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As inyazRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As inyazRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class inyazresRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As inyazresRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
    End Class
    
End Class
