Option Strict Off
Option Explicit On

Partial Public Class WDS_TORTEDEX_TEST
    Inherits Global.System.Data.DataSet
    
    Partial Public Class kadrvacRow
        Inherits Global.System.Data.DataRow
        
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
        Public Function IsNPPNull() As Boolean
            Return Me.IsNull(Me.tablekadrvac.NPPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNPPNull()
            Me(Me.tablekadrvac.NPPColumn) = Global.System.Convert.DBNull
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
        Public Function Ispou_nameNull() As Boolean
            Return Me.IsNull(Me.tablekadrvac.pou_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpou_nameNull()
            Me(Me.tablekadrvac.pou_nameColumn) = Global.System.Convert.DBNull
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
        Public Function Isprod_hranNull() As Boolean
            Return Me.IsNull(Me.tablekadrvac.prod_hranColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setprod_hranNull()
            Me(Me.tablekadrvac.prod_hranColumn) = Global.System.Convert.DBNull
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
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class modresregRow
        Inherits Global.System.Data.DataRow
        
        Private tablemodresreg As modresregDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablemodresreg = CType(Me.Table,modresregDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NPP As Integer
            Get
                Return CType(Me(Me.tablemodresreg.NPPColumn),Integer)
            End Get
            Set
                Me(Me.tablemodresreg.NPPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FAM As String
            Get
                Try 
                    Return CType(Me(Me.tablemodresreg.FAMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FAM' in table 'modresreg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemodresreg.FAMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IM As String
            Get
                Try 
                    Return CType(Me(Me.tablemodresreg.IMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IM' in table 'modresreg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemodresreg.IMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OT As String
            Get
                Try 
                    Return CType(Me(Me.tablemodresreg.OTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OT' in table 'modresreg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemodresreg.OTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property POL As String
            Get
                Try 
                    Return CType(Me(Me.tablemodresreg.POLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'POL' in table 'modresreg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemodresreg.POLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DATERG As Date
            Get
                Try 
                    Return CType(Me(Me.tablemodresreg.DATERGColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DATERG' in table 'modresreg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemodresreg.DATERGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _REGION As String
            Get
                Try 
                    Return CType(Me(Me.tablemodresreg.REGIONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'REGION' in table 'modresreg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemodresreg.REGIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GOROD As String
            Get
                Try 
                    Return CType(Me(Me.tablemodresreg.GORODColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GOROD' in table 'modresreg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemodresreg.GORODColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ADDRESS As String
            Get
                Try 
                    Return CType(Me(Me.tablemodresreg.ADDRESSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ADDRESS' in table 'modresreg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemodresreg.ADDRESSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TEL As String
            Get
                Try 
                    Return CType(Me(Me.tablemodresreg.TELColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TEL' in table 'modresreg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemodresreg.TELColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MOBIL As String
            Get
                Try 
                    Return CType(Me(Me.tablemodresreg.MOBILColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MOBIL' in table 'modresreg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemodresreg.MOBILColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EMAIL As String
            Get
                Try 
                    Return CType(Me(Me.tablemodresreg.EMAILColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EMAIL' in table 'modresreg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemodresreg.EMAILColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FAX As String
            Get
                Try 
                    Return CType(Me(Me.tablemodresreg.FAXColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FAX' in table 'modresreg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemodresreg.FAXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EDUCAT As String
            Get
                Try 
                    Return CType(Me(Me.tablemodresreg.EDUCATColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EDUCAT' in table 'modresreg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemodresreg.EDUCATColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UCHSTEP As String
            Get
                Try 
                    Return CType(Me(Me.tablemodresreg.UCHSTEPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UCHSTEP' in table 'modresreg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemodresreg.UCHSTEPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _PRIVATE As String
            Get
                Try 
                    Return CType(Me(Me.tablemodresreg.PRIVATEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRIVATE' in table 'modresreg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemodresreg.PRIVATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HABITSOFW As String
            Get
                Try 
                    Return CType(Me(Me.tablemodresreg.HABITSOFWColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HABITSOFW' in table 'modresreg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemodresreg.HABITSOFWColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DOCUMENT As String
            Get
                Try 
                    Return CType(Me(Me.tablemodresreg.DOCUMENTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DOCUMENT' in table 'modresreg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemodresreg.DOCUMENTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LOGIN As String
            Get
                Try 
                    Return CType(Me(Me.tablemodresreg.LOGINColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LOGIN' in table 'modresreg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemodresreg.LOGINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PASSWD As String
            Get
                Try 
                    Return CType(Me(Me.tablemodresreg.PASSWDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PASSWD' in table 'modresreg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemodresreg.PASSWDColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
