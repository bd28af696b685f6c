Option Strict Off
Option Explicit On

Partial Public Class WDS_TORTEDEX_TEST
    Inherits Global.System.Data.DataSet
    
    Partial Public Class kartorgRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property outnum() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablekartorg.outnumColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'outnum' in table 'kartorg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekartorg.outnumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property adrwww() As String
            Get
                Try 
                    Return CType(Me(Me.tablekartorg.adrwwwColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'adrwww' in table 'kartorg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekartorg.adrwwwColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property descript() As String
            Get
                Try 
                    Return CType(Me(Me.tablekartorg.descriptColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'descript' in table 'kartorg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekartorg.descriptColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dateiz() As Date
            Get
                Try 
                    Return CType(Me(Me.tablekartorg.dateizColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dateiz' in table 'kartorg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekartorg.dateizColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property datebeg() As Date
            Get
                Try 
                    Return CType(Me(Me.tablekartorg.datebegColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'datebeg' in table 'kartorg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekartorg.datebegColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pou_type() As String
            Get
                Try 
                    Return CType(Me(Me.tablekartorg.pou_typeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pou_type' in table 'kartorg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekartorg.pou_typeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property icq() As String
            Get
                Try 
                    Return CType(Me(Me.tablekartorg.icqColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'icq' in table 'kartorg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekartorg.icqColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property agent() As String
            Get
                Try 
                    Return CType(Me(Me.tablekartorg.agentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'agent' in table 'kartorg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekartorg.agentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property skype() As String
            Get
                Try 
                    Return CType(Me(Me.tablekartorg.skypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'skype' in table 'kartorg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekartorg.skypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LINE_VER() As Long
            Get
                Return CType(Me(Me.tablekartorg.LINE_VERColumn),Long)
            End Get
            Set
                Me(Me.tablekartorg.LINE_VERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fairgrounds() As Long
            Get
                Return CType(Me(Me.tablekartorg.fairgroundsColumn),Long)
            End Get
            Set
                Me(Me.tablekartorg.fairgroundsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fl_visible() As Long
            Get
                Return CType(Me(Me.tablekartorg.fl_visibleColumn),Long)
            End Get
            Set
                Me(Me.tablekartorg.fl_visibleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property deVIDDEJT() As String
            Get
                Try 
                    Return CType(Me(Me.tablekartorg.deVIDDEJTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'deVIDDEJT' in table 'kartorg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekartorg.deVIDDEJTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FL_SEL() As Long
            Get
                Return CType(Me(Me.tablekartorg.FL_SELColumn),Long)
            End Get
            Set
                Me(Me.tablekartorg.FL_SELColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsuidNull() As Boolean
            Return Me.IsNull(Me.tablekartorg.uidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetuidNull()
            Me(Me.tablekartorg.uidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnamepolNull() As Boolean
            Return Me.IsNull(Me.tablekartorg.namepolColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnamepolNull()
            Me(Me.tablekartorg.namepolColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnamekrNull() As Boolean
            Return Me.IsNull(Me.tablekartorg.namekrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnamekrNull()
            Me(Me.tablekartorg.namekrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsviddejtNull() As Boolean
            Return Me.IsNull(Me.tablekartorg.viddejtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetviddejtNull()
            Me(Me.tablekartorg.viddejtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_regionNull() As Boolean
            Return Me.IsNull(Me.tablekartorg.regionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_regionNull()
            Me(Me.tablekartorg.regionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsgorodNull() As Boolean
            Return Me.IsNull(Me.tablekartorg.gorodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetgorodNull()
            Me(Me.tablekartorg.gorodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsaddressNull() As Boolean
            Return Me.IsNull(Me.tablekartorg.addressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetaddressNull()
            Me(Me.tablekartorg.addressColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsfaxNull() As Boolean
            Return Me.IsNull(Me.tablekartorg.faxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetfaxNull()
            Me(Me.tablekartorg.faxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsfamilykNull() As Boolean
            Return Me.IsNull(Me.tablekartorg.familykColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetfamilykNull()
            Me(Me.tablekartorg.familykColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnamekNull() As Boolean
            Return Me.IsNull(Me.tablekartorg.namekColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnamekNull()
            Me(Me.tablekartorg.namekColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsotchkNull() As Boolean
            Return Me.IsNull(Me.tablekartorg.otchkColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetotchkNull()
            Me(Me.tablekartorg.otchkColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsphonekNull() As Boolean
            Return Me.IsNull(Me.tablekartorg.phonekColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetphonekNull()
            Me(Me.tablekartorg.phonekColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsmobilkNull() As Boolean
            Return Me.IsNull(Me.tablekartorg.mobilkColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetmobilkNull()
            Me(Me.tablekartorg.mobilkColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsemailkNull() As Boolean
            Return Me.IsNull(Me.tablekartorg.emailkColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetemailkNull()
            Me(Me.tablekartorg.emailkColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsrnnNull() As Boolean
            Return Me.IsNull(Me.tablekartorg.rnnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetrnnNull()
            Me(Me.tablekartorg.rnnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsoutnumNull() As Boolean
            Return Me.IsNull(Me.tablekartorg.outnumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetoutnumNull()
            Me(Me.tablekartorg.outnumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsadrwwwNull() As Boolean
            Return Me.IsNull(Me.tablekartorg.adrwwwColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetadrwwwNull()
            Me(Me.tablekartorg.adrwwwColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdescriptNull() As Boolean
            Return Me.IsNull(Me.tablekartorg.descriptColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdescriptNull()
            Me(Me.tablekartorg.descriptColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdateizNull() As Boolean
            Return Me.IsNull(Me.tablekartorg.dateizColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdateizNull()
            Me(Me.tablekartorg.dateizColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdatebegNull() As Boolean
            Return Me.IsNull(Me.tablekartorg.datebegColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdatebegNull()
            Me(Me.tablekartorg.datebegColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispou_typeNull() As Boolean
            Return Me.IsNull(Me.tablekartorg.pou_typeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpou_typeNull()
            Me(Me.tablekartorg.pou_typeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsicqNull() As Boolean
            Return Me.IsNull(Me.tablekartorg.icqColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SeticqNull()
            Me(Me.tablekartorg.icqColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsagentNull() As Boolean
            Return Me.IsNull(Me.tablekartorg.agentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetagentNull()
            Me(Me.tablekartorg.agentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsskypeNull() As Boolean
            Return Me.IsNull(Me.tablekartorg.skypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetskypeNull()
            Me(Me.tablekartorg.skypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdeVIDDEJTNull() As Boolean
            Return Me.IsNull(Me.tablekartorg.deVIDDEJTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdeVIDDEJTNull()
            Me(Me.tablekartorg.deVIDDEJTColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class kolvakresRow
        Inherits Global.System.Data.DataRow
        
        Private tablekolvakres As kolvakresDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablekolvakres = CType(Me.Table,kolvakresDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_VAKRES() As Integer
            Get
                Return CType(Me(Me.tablekolvakres.ID_VAKRESColumn),Integer)
            End Get
            Set
                Me(Me.tablekolvakres.ID_VAKRESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NPP() As Integer
            Get
                Return CType(Me(Me.tablekolvakres.NPPColumn),Integer)
            End Get
            Set
                Me(Me.tablekolvakres.NPPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property REC_TYPE() As Integer
            Get
                Return CType(Me(Me.tablekolvakres.REC_TYPEColumn),Integer)
            End Get
            Set
                Me(Me.tablekolvakres.REC_TYPEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DATE_SVED() As Date
            Get
                Try 
                    Return CType(Me(Me.tablekolvakres.DATE_SVEDColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DATE_SVED' in table 'kolvakres' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekolvakres.DATE_SVEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KOLVAK() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablekolvakres.KOLVAKColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KOLVAK' in table 'kolvakres' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekolvakres.KOLVAKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KOLRES() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablekolvakres.KOLRESColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KOLRES' in table 'kolvakres' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekolvakres.KOLRESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODPROF() As String
            Get
                Try 
                    Return CType(Me(Me.tablekolvakres.CODPROFColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CODPROF' in table 'kolvakres' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekolvakres.CODPROFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PROF_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tablekolvakres.PROF_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PROF_NAME' in table 'kolvakres' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekolvakres.PROF_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PRIM() As String
            Get
                Try 
                    Return CType(Me(Me.tablekolvakres.PRIMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRIM' in table 'kolvakres' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekolvakres.PRIMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DATEIZ() As Date
            Get
                Try 
                    Return CType(Me(Me.tablekolvakres.DATEIZColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DATEIZ' in table 'kolvakres' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekolvakres.DATEIZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LINE_VER() As Long
            Get
                Return CType(Me(Me.tablekolvakres.LINE_VERColumn),Long)
            End Get
            Set
                Me(Me.tablekolvakres.LINE_VERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDATE_SVEDNull() As Boolean
            Return Me.IsNull(Me.tablekolvakres.DATE_SVEDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDATE_SVEDNull()
            Me(Me.tablekolvakres.DATE_SVEDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKOLVAKNull() As Boolean
            Return Me.IsNull(Me.tablekolvakres.KOLVAKColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKOLVAKNull()
            Me(Me.tablekolvakres.KOLVAKColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKOLRESNull() As Boolean
            Return Me.IsNull(Me.tablekolvakres.KOLRESColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKOLRESNull()
            Me(Me.tablekolvakres.KOLRESColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCODPROFNull() As Boolean
            Return Me.IsNull(Me.tablekolvakres.CODPROFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCODPROFNull()
            Me(Me.tablekolvakres.CODPROFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPROF_NAMENull() As Boolean
            Return Me.IsNull(Me.tablekolvakres.PROF_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPROF_NAMENull()
            Me(Me.tablekolvakres.PROF_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPRIMNull() As Boolean
            Return Me.IsNull(Me.tablekolvakres.PRIMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPRIMNull()
            Me(Me.tablekolvakres.PRIMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDATEIZNull() As Boolean
            Return Me.IsNull(Me.tablekolvakres.DATEIZColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDATEIZNull()
            Me(Me.tablekolvakres.DATEIZColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class uchet_infoRow
        Inherits Global.System.Data.DataRow
        
        Private tableuchet_info As uchet_infoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableuchet_info = CType(Me.Table,uchet_infoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NPP() As Integer
            Get
                Return CType(Me(Me.tableuchet_info.NPPColumn),Integer)
            End Get
            Set
                Me(Me.tableuchet_info.NPPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property uid() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableuchet_info.uidColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'uid' in table 'uchet_info' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableuchet_info.uidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property namepol() As String
            Get
                Try 
                    Return CType(Me(Me.tableuchet_info.namepolColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'namepol' in table 'uchet_info' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableuchet_info.namepolColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property namekr() As String
            Get
                Try 
                    Return CType(Me(Me.tableuchet_info.namekrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'namekr' in table 'uchet_info' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableuchet_info.namekrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property viddejt() As String
            Get
                Try 
                    Return CType(Me(Me.tableuchet_info.viddejtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'viddejt' in table 'uchet_info' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableuchet_info.viddejtColumn) = value
            End Set
        End Property
    End Class
    
End Class
