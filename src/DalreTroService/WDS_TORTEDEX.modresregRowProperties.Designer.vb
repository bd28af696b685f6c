Option Strict Off
Option Explicit On

Namespace DalreTroService
Partial Public Class WDS_TORTEDEX
    Inherits Global.System.Data.DataSet
    
    Partial Public Class archiv_resRow
        Inherits Global.System.Data.DataRow
        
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
    Partial Public Class modresregRow
        Inherits Global.System.Data.DataRow
        
        Private tablemodresreg As modresregDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablemodresreg = CType(Me.Table,modresregDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NPP() As Integer
            Get
                Return CType(Me(Me.tablemodresreg.NPPColumn),Integer)
            End Get
            Set
                Me(Me.tablemodresreg.NPPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FAM() As String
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
        Public Property IM() As String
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
        Public Property OT() As String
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
        Public Property POL() As String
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
        Public Property DATERG() As Date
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
        Public Property _REGION() As String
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
        Public Property GOROD() As String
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
        Public Property [ADDRESS]() As String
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
        Public Property TEL() As String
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
        Public Property MOBIL() As String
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
        Public Property EMAIL() As String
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
        Public Property FAX() As String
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
        Public Property EDUCAT() As String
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
        Public Property UCHSTEP() As String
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
        Public Property _PRIVATE() As String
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
        Public Property HABITSOFW() As String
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
        Public Property DOCUMENT() As String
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
        Public Property LOGIN() As String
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
        Public Property PASSWD() As String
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DATEIZ() As Date
            Get
                Try 
                    Return CType(Me(Me.tablemodresreg.DATEIZColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DATEIZ' in table 'modresreg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemodresreg.DATEIZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DATEBEG() As Date
            Get
                Try 
                    Return CType(Me(Me.tablemodresreg.DATEBEGColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DATEBEG' in table 'modresreg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemodresreg.DATEBEGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property uid() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablemodresreg.uidColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'uid' in table 'modresreg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemodresreg.uidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COD_SPEC() As String
            Get
                Try 
                    Return CType(Me(Me.tablemodresreg.COD_SPECColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COD_SPEC' in table 'modresreg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemodresreg.COD_SPECColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COD_KVAL() As String
            Get
                Try 
                    Return CType(Me(Me.tablemodresreg.COD_KVALColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COD_KVAL' in table 'modresreg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemodresreg.COD_KVALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NAME_KVAL() As String
            Get
                Try 
                    Return CType(Me(Me.tablemodresreg.NAME_KVALColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAME_KVAL' in table 'modresreg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemodresreg.NAME_KVALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NAME_SUBSP() As String
            Get
                Try 
                    Return CType(Me(Me.tablemodresreg.NAME_SUBSPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAME_SUBSP' in table 'modresreg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemodresreg.NAME_SUBSPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FL_VO() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablemodresreg.FL_VOColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FL_VO' in table 'modresreg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemodresreg.FL_VOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property icq() As String
            Get
                Try 
                    Return CType(Me(Me.tablemodresreg.icqColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'icq' in table 'modresreg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemodresreg.icqColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property agent() As String
            Get
                Try 
                    Return CType(Me(Me.tablemodresreg.agentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'agent' in table 'modresreg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemodresreg.agentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property skype() As String
            Get
                Try 
                    Return CType(Me(Me.tablemodresreg.skypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'skype' in table 'modresreg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemodresreg.skypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LINE_VER() As Long
            Get
                Try 
                    Return CType(Me(Me.tablemodresreg.LINE_VERColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LINE_VER' in table 'modresreg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemodresreg.LINE_VERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property url() As String
            Get
                Try 
                    Return CType(Me(Me.tablemodresreg.urlColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'url' in table 'modresreg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemodresreg.urlColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
