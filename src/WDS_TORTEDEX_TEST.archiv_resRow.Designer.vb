Option Strict Off
Option Explicit On

Partial Public Class WDS_TORTEDEX_TEST
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tabresumeRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFL_VONull()
            Me(Me.tabletabresume.FL_VOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLINE_VERNull() As Boolean
            Return Me.IsNull(Me.tabletabresume.LINE_VERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLINE_VERNull()
            Me(Me.tabletabresume.LINE_VERColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsurlNull() As Boolean
            Return Me.IsNull(Me.tabletabresume.urlColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SeturlNull()
            Me(Me.tabletabresume.urlColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IskolresNull() As Boolean
            Return Me.IsNull(Me.tabletabresume.kolresColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetkolresNull()
            Me(Me.tabletabresume.kolresColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isstag_letNull() As Boolean
            Return Me.IsNull(Me.tabletabresume.stag_letColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setstag_letNull()
            Me(Me.tabletabresume.stag_letColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isstag_mesNull() As Boolean
            Return Me.IsNull(Me.tabletabresume.stag_mesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setstag_mesNull()
            Me(Me.tabletabresume.stag_mesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isprod_hranNull() As Boolean
            Return Me.IsNull(Me.tabletabresume.prod_hranColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setprod_hranNull()
            Me(Me.tabletabresume.prod_hranColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isshow_countNull() As Boolean
            Return Me.IsNull(Me.tabletabresume.show_countColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setshow_countNull()
            Me(Me.tabletabresume.show_countColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class archiv_resRow
        Inherits Global.System.Data.DataRow
        
        Private tablearchiv_res As archiv_resDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablearchiv_res = CType(Me.Table,archiv_resDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NPP() As Integer
            Get
                Return CType(Me(Me.tablearchiv_res.NPPColumn),Integer)
            End Get
            Set
                Me(Me.tablearchiv_res.NPPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODREG() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablearchiv_res.CODREGColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CODREG' in table 'archiv_res' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearchiv_res.CODREGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UTPROF() As String
            Get
                Try 
                    Return CType(Me(Me.tablearchiv_res.UTPROFColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UTPROF' in table 'archiv_res' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearchiv_res.UTPROFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COD() As String
            Get
                Try 
                    Return CType(Me(Me.tablearchiv_res.CODColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COD' in table 'archiv_res' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearchiv_res.CODColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MANY() As String
            Get
                Try 
                    Return CType(Me(Me.tablearchiv_res.MANYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MANY' in table 'archiv_res' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearchiv_res.MANYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PLACEOE() As String
            Get
                Try 
                    Return CType(Me(Me.tablearchiv_res.PLACEOEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PLACEOE' in table 'archiv_res' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearchiv_res.PLACEOEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TYPEJ() As String
            Get
                Try 
                    Return CType(Me(Me.tablearchiv_res.TYPEJColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TYPEJ' in table 'archiv_res' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearchiv_res.TYPEJColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SHEDULE() As String
            Get
                Try 
                    Return CType(Me(Me.tablearchiv_res.SHEDULEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SHEDULE' in table 'archiv_res' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearchiv_res.SHEDULEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property STAG() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablearchiv_res.STAGColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'STAG' in table 'archiv_res' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearchiv_res.STAGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TEXTRES() As String
            Get
                Try 
                    Return CType(Me(Me.tablearchiv_res.TEXTRESColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TEXTRES' in table 'archiv_res' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearchiv_res.TEXTRESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KEEPING() As String
            Get
                Try 
                    Return CType(Me(Me.tablearchiv_res.KEEPINGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KEEPING' in table 'archiv_res' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearchiv_res.KEEPINGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DATEIZ() As Date
            Get
                Try 
                    Return CType(Me(Me.tablearchiv_res.DATEIZColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DATEIZ' in table 'archiv_res' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearchiv_res.DATEIZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DATEBEG() As Date
            Get
                Try 
                    Return CType(Me(Me.tablearchiv_res.DATEBEGColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DATEBEG' in table 'archiv_res' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearchiv_res.DATEBEGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DATEEND() As Date
            Get
                Try 
                    Return CType(Me(Me.tablearchiv_res.DATEENDColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DATEEND' in table 'archiv_res' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearchiv_res.DATEENDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _REGION() As String
            Get
                Try 
                    Return CType(Me(Me.tablearchiv_res.REGIONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'REGION' in table 'archiv_res' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearchiv_res.REGIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property group() As String
            Get
                Try 
                    Return CType(Me(Me.tablearchiv_res.groupColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'group' in table 'archiv_res' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearchiv_res.groupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pgroup() As String
            Get
                Try 
                    Return CType(Me(Me.tablearchiv_res.pgroupColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pgroup' in table 'archiv_res' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearchiv_res.pgroupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property prof() As String
            Get
                Try 
                    Return CType(Me(Me.tablearchiv_res.profColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'prof' in table 'archiv_res' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearchiv_res.profColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property uid() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablearchiv_res.uidColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'uid' in table 'archiv_res' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearchiv_res.uidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COD_SPEC() As String
            Get
                Try 
                    Return CType(Me(Me.tablearchiv_res.COD_SPECColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COD_SPEC' in table 'archiv_res' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearchiv_res.COD_SPECColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COD_KVAL() As String
            Get
                Try 
                    Return CType(Me(Me.tablearchiv_res.COD_KVALColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COD_KVAL' in table 'archiv_res' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearchiv_res.COD_KVALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NAME_SUBSP() As String
            Get
                Try 
                    Return CType(Me(Me.tablearchiv_res.NAME_SUBSPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAME_SUBSP' in table 'archiv_res' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearchiv_res.NAME_SUBSPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NAME_KVAL() As String
            Get
                Try 
                    Return CType(Me(Me.tablearchiv_res.NAME_KVALColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAME_KVAL' in table 'archiv_res' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearchiv_res.NAME_KVALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FL_VO() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablearchiv_res.FL_VOColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FL_VO' in table 'archiv_res' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearchiv_res.FL_VOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LINE_VER() As Long
            Get
                Try 
                    Return CType(Me(Me.tablearchiv_res.LINE_VERColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LINE_VER' in table 'archiv_res' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearchiv_res.LINE_VERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property url() As String
            Get
                Try 
                    Return CType(Me(Me.tablearchiv_res.urlColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'url' in table 'archiv_res' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearchiv_res.urlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property kolres() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablearchiv_res.kolresColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'kolres' in table 'archiv_res' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearchiv_res.kolresColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property show_count() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablearchiv_res.show_countColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'show_count' in table 'archiv_res' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearchiv_res.show_countColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property prof_name() As String
            Get
                Return CType(Me(Me.tablearchiv_res.prof_nameColumn),String)
            End Get
            Set
                Me(Me.tablearchiv_res.prof_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FL_SEL() As Long
            Get
                Return CType(Me(Me.tablearchiv_res.FL_SELColumn),Long)
            End Get
            Set
                Me(Me.tablearchiv_res.FL_SELColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stag_let() As Long
            Get
                Try 
                    Return CType(Me(Me.tablearchiv_res.stag_letColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stag_let' in table 'archiv_res' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearchiv_res.stag_letColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stag_mes() As Long
            Get
                Try 
                    Return CType(Me(Me.tablearchiv_res.stag_mesColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stag_mes' in table 'archiv_res' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearchiv_res.stag_mesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property deKVAL() As String
            Get
                Return CType(Me(Me.tablearchiv_res.deKVALColumn),String)
            End Get
            Set
                Me(Me.tablearchiv_res.deKVALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property deSPEC() As String
            Get
                Return CType(Me(Me.tablearchiv_res.deSPECColumn),String)
            End Get
            Set
                Me(Me.tablearchiv_res.deSPECColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property prod_hran() As String
            Get
                Try 
                    Return CType(Me(Me.tablearchiv_res.prod_hranColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'prod_hran' in table 'archiv_res' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearchiv_res.prod_hranColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FIO() As String
            Get
                Return CType(Me(Me.tablearchiv_res.FIOColumn),String)
            End Get
            Set
                Me(Me.tablearchiv_res.FIOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property modresreg_gorod() As String
            Get
                Try 
                    Return CType(Me(Me.tablearchiv_res.modresreg_gorodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'modresreg_gorod' in table 'archiv_res' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearchiv_res.modresreg_gorodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property modresreg_region() As String
            Get
                Try 
                    Return CType(Me(Me.tablearchiv_res.modresreg_regionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'modresreg_region' in table 'archiv_res' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablearchiv_res.modresreg_regionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCODREGNull() As Boolean
            Return Me.IsNull(Me.tablearchiv_res.CODREGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCODREGNull()
            Me(Me.tablearchiv_res.CODREGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUTPROFNull() As Boolean
            Return Me.IsNull(Me.tablearchiv_res.UTPROFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUTPROFNull()
            Me(Me.tablearchiv_res.UTPROFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCODNull() As Boolean
            Return Me.IsNull(Me.tablearchiv_res.CODColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCODNull()
            Me(Me.tablearchiv_res.CODColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMANYNull() As Boolean
            Return Me.IsNull(Me.tablearchiv_res.MANYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMANYNull()
            Me(Me.tablearchiv_res.MANYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPLACEOENull() As Boolean
            Return Me.IsNull(Me.tablearchiv_res.PLACEOEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPLACEOENull()
            Me(Me.tablearchiv_res.PLACEOEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTYPEJNull() As Boolean
            Return Me.IsNull(Me.tablearchiv_res.TYPEJColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTYPEJNull()
            Me(Me.tablearchiv_res.TYPEJColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSHEDULENull() As Boolean
            Return Me.IsNull(Me.tablearchiv_res.SHEDULEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSHEDULENull()
            Me(Me.tablearchiv_res.SHEDULEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSTAGNull() As Boolean
            Return Me.IsNull(Me.tablearchiv_res.STAGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSTAGNull()
            Me(Me.tablearchiv_res.STAGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTEXTRESNull() As Boolean
            Return Me.IsNull(Me.tablearchiv_res.TEXTRESColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTEXTRESNull()
            Me(Me.tablearchiv_res.TEXTRESColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKEEPINGNull() As Boolean
            Return Me.IsNull(Me.tablearchiv_res.KEEPINGColumn)
        End Function
        
    End Class
    
End Class
