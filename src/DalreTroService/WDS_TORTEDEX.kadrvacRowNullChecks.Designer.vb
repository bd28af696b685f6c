Namespace DalreTroService
Partial Public Class WDS_TORTEDEX
    Inherits Global.System.Data.DataSet
    
    Partial Public Class kadrvacRow
        Inherits Global.System.Data.DataRow
        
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
                Try 
                    Return CType(Me(Me.tablekadrvac.deKVALColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'deKVAL' in table 'kadrvac' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekadrvac.deKVALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property deSPEC() As String
            Get
                Try 
                    Return CType(Me(Me.tablekadrvac.deSPECColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'deSPEC' in table 'kadrvac' is DBNull.", e)
                End Try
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
        Public Function IsNPPNull() As Boolean
            Return Me.IsNull(Me.tablekadrvac.NPPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNPPNull()
            Me(Me.tablekadrvac.NPPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsunidNull() As Boolean
            Return Me.IsNull(Me.tablekadrvac.unidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetunidNull()
            Me(Me.tablekadrvac.unidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscodprofNull() As Boolean
            Return Me.IsNull(Me.tablekadrvac.codprofColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcodprofNull()
            Me(Me.tablekadrvac.codprofColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsutprofNull() As Boolean
            Return Me.IsNull(Me.tablekadrvac.utprofColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetutprofNull()
            Me(Me.tablekadrvac.utprofColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsviddejtNull() As Boolean
            Return Me.IsNull(Me.tablekadrvac.viddejtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetviddejtNull()
            Me(Me.tablekadrvac.viddejtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsgrafNull() As Boolean
            Return Me.IsNull(Me.tablekadrvac.grafColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetgrafNull()
            Me(Me.tablekadrvac.grafColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdoljnostNull() As Boolean
            Return Me.IsNull(Me.tablekadrvac.doljnostColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdoljnostNull()
            Me(Me.tablekadrvac.doljnostColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsplacerabNull() As Boolean
            Return Me.IsNull(Me.tablekadrvac.placerabColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetplacerabNull()
            Me(Me.tablekadrvac.placerabColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IszanNull() As Boolean
            Return Me.IsNull(Me.tablekadrvac.zanColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetzanNull()
            Me(Me.tablekadrvac.zanColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsoplatafromNull() As Boolean
            Return Me.IsNull(Me.tablekadrvac.oplatafromColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetoplatafromNull()
            Me(Me.tablekadrvac.oplatafromColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsoplatatoNull() As Boolean
            Return Me.IsNull(Me.tablekadrvac.oplatatoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetoplatatoNull()
            Me(Me.tablekadrvac.oplatatoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsobrazNull() As Boolean
            Return Me.IsNull(Me.tablekadrvac.obrazColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetobrazNull()
            Me(Me.tablekadrvac.obrazColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstagNull() As Boolean
            Return Me.IsNull(Me.tablekadrvac.stagColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstagNull()
            Me(Me.tablekadrvac.stagColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnacNull() As Boolean
            Return Me.IsNull(Me.tablekadrvac.nacColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnacNull()
            Me(Me.tablekadrvac.nacColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspolNull() As Boolean
            Return Me.IsNull(Me.tablekadrvac.polColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpolNull()
            Me(Me.tablekadrvac.polColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvozrastfromNull() As Boolean
            Return Me.IsNull(Me.tablekadrvac.vozrastfromColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvozrastfromNull()
            Me(Me.tablekadrvac.vozrastfromColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvozrasttoNull() As Boolean
            Return Me.IsNull(Me.tablekadrvac.vozrasttoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvozrasttoNull()
            Me(Me.tablekadrvac.vozrasttoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdolg_obyazNull() As Boolean
            Return Me.IsNull(Me.tablekadrvac.dolg_obyazColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdolg_obyazNull()
            Me(Me.tablekadrvac.dolg_obyazColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdolg_znatNull() As Boolean
            Return Me.IsNull(Me.tablekadrvac.dolg_znatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdolg_znatNull()
            Me(Me.tablekadrvac.dolg_znatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istreb_kvalNull() As Boolean
            Return Me.IsNull(Me.tablekadrvac.treb_kvalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settreb_kvalNull()
            Me(Me.tablekadrvac.treb_kvalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdate_addNull() As Boolean
            Return Me.IsNull(Me.tablekadrvac.date_addColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdate_addNull()
            Me(Me.tablekadrvac.date_addColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdate_endNull() As Boolean
            Return Me.IsNull(Me.tablekadrvac.date_endColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdate_endNull()
            Me(Me.tablekadrvac.date_endColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfl_bolashakNull() As Boolean
            Return Me.IsNull(Me.tablekadrvac.fl_bolashakColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfl_bolashakNull()
            Me(Me.tablekadrvac.fl_bolashakColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isoldspec_grNull() As Boolean
            Return Me.IsNull(Me.tablekadrvac.oldspec_grColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setoldspec_grNull()
            Me(Me.tablekadrvac.oldspec_grColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isoldspec_pgrNull() As Boolean
            Return Me.IsNull(Me.tablekadrvac.oldspec_pgrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setoldspec_pgrNull()
            Me(Me.tablekadrvac.oldspec_pgrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isoldspec_spNull() As Boolean
            Return Me.IsNull(Me.tablekadrvac.oldspec_spColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setoldspec_spNull()
            Me(Me.tablekadrvac.oldspec_spColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCOD_SPECNull() As Boolean
            Return Me.IsNull(Me.tablekadrvac.COD_SPECColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCOD_SPECNull()
            Me(Me.tablekadrvac.COD_SPECColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCOD_KVALNull() As Boolean
            Return Me.IsNull(Me.tablekadrvac.COD_KVALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCOD_KVALNull()
            Me(Me.tablekadrvac.COD_KVALColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNAME_KVALNull() As Boolean
            Return Me.IsNull(Me.tablekadrvac.NAME_KVALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNAME_KVALNull()
            Me(Me.tablekadrvac.NAME_KVALColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNAME_SUBSPNull() As Boolean
            Return Me.IsNull(Me.tablekadrvac.NAME_SUBSPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNAME_SUBSPNull()
            Me(Me.tablekadrvac.NAME_SUBSPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFL_VONull() As Boolean
            Return Me.IsNull(Me.tablekadrvac.FL_VOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFL_VONull()
            Me(Me.tablekadrvac.FL_VOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstagspecNull() As Boolean
            Return Me.IsNull(Me.tablekadrvac.stagspecColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstagspecNull()
            Me(Me.tablekadrvac.stagspecColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnotinquiryNull() As Boolean
            Return Me.IsNull(Me.tablekadrvac.notinquiryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnotinquiryNull()
            Me(Me.tablekadrvac.notinquiryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsurobrNull() As Boolean
            Return Me.IsNull(Me.tablekadrvac.urobrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SeturobrNull()
            Me(Me.tablekadrvac.urobrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsurlNull() As Boolean
            Return Me.IsNull(Me.tablekadrvac.urlColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SeturlNull()
            Me(Me.tablekadrvac.urlColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDATEIZNull() As Boolean
            Return Me.IsNull(Me.tablekadrvac.DATEIZColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDATEIZNull()
            Me(Me.tablekadrvac.DATEIZColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isshow_countNull() As Boolean
            Return Me.IsNull(Me.tablekadrvac.show_countColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setshow_countNull()
            Me(Me.tablekadrvac.show_countColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispou_nameNull() As Boolean
            Return Me.IsNull(Me.tablekadrvac.pou_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpou_nameNull()
            Me(Me.tablekadrvac.pou_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isprof_nameNull() As Boolean
            Return Me.IsNull(Me.tablekadrvac.prof_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setprof_nameNull()
            Me(Me.tablekadrvac.prof_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isstag_letNull() As Boolean
            Return Me.IsNull(Me.tablekadrvac.stag_letColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setstag_letNull()
            Me(Me.tablekadrvac.stag_letColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isstag_mesNull() As Boolean
            Return Me.IsNull(Me.tablekadrvac.stag_mesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setstag_mesNull()
            Me(Me.tablekadrvac.stag_mesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdeKVALNull() As Boolean
            Return Me.IsNull(Me.tablekadrvac.deKVALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdeKVALNull()
            Me(Me.tablekadrvac.deKVALColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdeSPECNull() As Boolean
            Return Me.IsNull(Me.tablekadrvac.deSPECColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdeSPECNull()
            Me(Me.tablekadrvac.deSPECColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isprod_hranNull() As Boolean
            Return Me.IsNull(Me.tablekadrvac.prod_hranColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setprod_hranNull()
            Me(Me.tablekadrvac.prod_hranColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispou_gorodNull() As Boolean
            Return Me.IsNull(Me.tablekadrvac.pou_gorodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpou_gorodNull()
            Me(Me.tablekadrvac.pou_gorodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispou_regionNull() As Boolean
            Return Me.IsNull(Me.tablekadrvac.pou_regionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpou_regionNull()
            Me(Me.tablekadrvac.pou_regionColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IskolvakNull() As Boolean
            Return Me.IsNull(Me.tablekadrvac.kolvakColumn)
        End Function
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tabresumeRow
        Inherits Global.System.Data.DataRow
        
        Private tabletabresume As tabresumeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletabresume = CType(Me.Table,tabresumeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NPP() As Integer
            Get
                Return CType(Me(Me.tabletabresume.NPPColumn),Integer)
            End Get
            Set
                Me(Me.tabletabresume.NPPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODREG() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletabresume.CODREGColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CODREG' in table 'tabresume' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletabresume.CODREGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UTPROF() As String
            Get
                Try 
                    Return CType(Me(Me.tabletabresume.UTPROFColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UTPROF' in table 'tabresume' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletabresume.UTPROFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COD() As String
            Get
                Try 
                    Return CType(Me(Me.tabletabresume.CODColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COD' in table 'tabresume' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletabresume.CODColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MANY() As String
            Get
                Try 
                    Return CType(Me(Me.tabletabresume.MANYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MANY' in table 'tabresume' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletabresume.MANYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PLACEOE() As String
            Get
                Try 
                    Return CType(Me(Me.tabletabresume.PLACEOEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PLACEOE' in table 'tabresume' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletabresume.PLACEOEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TYPEJ() As String
            Get
                Try 
                    Return CType(Me(Me.tabletabresume.TYPEJColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TYPEJ' in table 'tabresume' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletabresume.TYPEJColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SHEDULE() As String
            Get
                Try 
                    Return CType(Me(Me.tabletabresume.SHEDULEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SHEDULE' in table 'tabresume' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletabresume.SHEDULEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property STAG() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletabresume.STAGColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'STAG' in table 'tabresume' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletabresume.STAGColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
