Option Strict Off
Option Explicit On

Partial Public Class DS_TORTEDEX
    Inherits Global.System.Data.DataSet
    
    Partial Public Class resumeRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PLACEOE() As String
            Get
                Try 
                    Return CType(Me(Me.tableresume.PLACEOEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PLACEOE' in table 'resume' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableresume.PLACEOEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TYPEJ() As String
            Get
                Try 
                    Return CType(Me(Me.tableresume.TYPEJColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TYPEJ' in table 'resume' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableresume.TYPEJColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SHEDULE() As String
            Get
                Try 
                    Return CType(Me(Me.tableresume.SHEDULEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SHEDULE' in table 'resume' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableresume.SHEDULEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property STAG() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableresume.STAGColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'STAG' in table 'resume' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableresume.STAGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TEXTRES() As String
            Get
                Try 
                    Return CType(Me(Me.tableresume.TEXTRESColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TEXTRES' in table 'resume' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableresume.TEXTRESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KEEPING() As String
            Get
                Try 
                    Return CType(Me(Me.tableresume.KEEPINGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KEEPING' in table 'resume' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableresume.KEEPINGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DATEIZ() As Date
            Get
                Try 
                    Return CType(Me(Me.tableresume.DATEIZColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DATEIZ' in table 'resume' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableresume.DATEIZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DATEBEG() As Date
            Get
                Try 
                    Return CType(Me(Me.tableresume.DATEBEGColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DATEBEG' in table 'resume' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableresume.DATEBEGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DATEEND() As Date
            Get
                Try 
                    Return CType(Me(Me.tableresume.DATEENDColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DATEEND' in table 'resume' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableresume.DATEENDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _REGION() As String
            Get
                Try 
                    Return CType(Me(Me.tableresume.REGIONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'REGION' in table 'resume' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableresume.REGIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property group() As String
            Get
                Try 
                    Return CType(Me(Me.tableresume.groupColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'group' in table 'resume' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableresume.groupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pgroup() As String
            Get
                Try 
                    Return CType(Me(Me.tableresume.pgroupColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pgroup' in table 'resume' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableresume.pgroupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property prof() As String
            Get
                Try 
                    Return CType(Me(Me.tableresume.profColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'prof' in table 'resume' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableresume.profColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property uid() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableresume.uidColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'uid' in table 'resume' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableresume.uidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COD_SPEC() As String
            Get
                Try 
                    Return CType(Me(Me.tableresume.COD_SPECColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COD_SPEC' in table 'resume' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableresume.COD_SPECColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COD_KVAL() As String
            Get
                Try 
                    Return CType(Me(Me.tableresume.COD_KVALColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COD_KVAL' in table 'resume' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableresume.COD_KVALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NAME_SUBSP() As String
            Get
                Try 
                    Return CType(Me(Me.tableresume.NAME_SUBSPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAME_SUBSP' in table 'resume' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableresume.NAME_SUBSPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NAME_KVAL() As String
            Get
                Try 
                    Return CType(Me(Me.tableresume.NAME_KVALColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAME_KVAL' in table 'resume' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableresume.NAME_KVALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FL_VO() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableresume.FL_VOColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FL_VO' in table 'resume' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableresume.FL_VOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LINE_VER() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableresume.LINE_VERColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LINE_VER' in table 'resume' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableresume.LINE_VERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCODREGNull() As Boolean
            Return Me.IsNull(Me.tableresume.CODREGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCODREGNull()
            Me(Me.tableresume.CODREGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUTPROFNull() As Boolean
            Return Me.IsNull(Me.tableresume.UTPROFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUTPROFNull()
            Me(Me.tableresume.UTPROFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCODNull() As Boolean
            Return Me.IsNull(Me.tableresume.CODColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCODNull()
            Me(Me.tableresume.CODColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMANYNull() As Boolean
            Return Me.IsNull(Me.tableresume.MANYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMANYNull()
            Me(Me.tableresume.MANYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPLACEOENull() As Boolean
            Return Me.IsNull(Me.tableresume.PLACEOEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPLACEOENull()
            Me(Me.tableresume.PLACEOEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTYPEJNull() As Boolean
            Return Me.IsNull(Me.tableresume.TYPEJColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTYPEJNull()
            Me(Me.tableresume.TYPEJColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSHEDULENull() As Boolean
            Return Me.IsNull(Me.tableresume.SHEDULEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSHEDULENull()
            Me(Me.tableresume.SHEDULEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSTAGNull() As Boolean
            Return Me.IsNull(Me.tableresume.STAGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSTAGNull()
            Me(Me.tableresume.STAGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTEXTRESNull() As Boolean
            Return Me.IsNull(Me.tableresume.TEXTRESColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTEXTRESNull()
            Me(Me.tableresume.TEXTRESColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKEEPINGNull() As Boolean
            Return Me.IsNull(Me.tableresume.KEEPINGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKEEPINGNull()
            Me(Me.tableresume.KEEPINGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDATEIZNull() As Boolean
            Return Me.IsNull(Me.tableresume.DATEIZColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDATEIZNull()
            Me(Me.tableresume.DATEIZColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDATEBEGNull() As Boolean
            Return Me.IsNull(Me.tableresume.DATEBEGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDATEBEGNull()
            Me(Me.tableresume.DATEBEGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDATEENDNull() As Boolean
            Return Me.IsNull(Me.tableresume.DATEENDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDATEENDNull()
            Me(Me.tableresume.DATEENDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_REGIONNull() As Boolean
            Return Me.IsNull(Me.tableresume.REGIONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_REGIONNull()
            Me(Me.tableresume.REGIONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsgroupNull() As Boolean
            Return Me.IsNull(Me.tableresume.groupColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetgroupNull()
            Me(Me.tableresume.groupColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspgroupNull() As Boolean
            Return Me.IsNull(Me.tableresume.pgroupColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpgroupNull()
            Me(Me.tableresume.pgroupColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsprofNull() As Boolean
            Return Me.IsNull(Me.tableresume.profColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetprofNull()
            Me(Me.tableresume.profColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsuidNull() As Boolean
            Return Me.IsNull(Me.tableresume.uidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetuidNull()
            Me(Me.tableresume.uidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCOD_SPECNull() As Boolean
            Return Me.IsNull(Me.tableresume.COD_SPECColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCOD_SPECNull()
            Me(Me.tableresume.COD_SPECColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCOD_KVALNull() As Boolean
            Return Me.IsNull(Me.tableresume.COD_KVALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCOD_KVALNull()
            Me(Me.tableresume.COD_KVALColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNAME_SUBSPNull() As Boolean
            Return Me.IsNull(Me.tableresume.NAME_SUBSPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNAME_SUBSPNull()
            Me(Me.tableresume.NAME_SUBSPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNAME_KVALNull() As Boolean
            Return Me.IsNull(Me.tableresume.NAME_KVALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNAME_KVALNull()
            Me(Me.tableresume.NAME_KVALColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFL_VONull() As Boolean
            Return Me.IsNull(Me.tableresume.FL_VOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFL_VONull()
            Me(Me.tableresume.FL_VOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLINE_VERNull() As Boolean
            Return Me.IsNull(Me.tableresume.LINE_VERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLINE_VERNull()
            Me(Me.tableresume.LINE_VERColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class IMP_GAZETRow
        Inherits Global.System.Data.DataRow
        
        Private tableIMP_GAZET As IMP_GAZETDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableIMP_GAZET = CType(Me.Table,IMP_GAZETDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID_REC() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableIMP_GAZET.ID_RECColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID_REC' in table 'IMP_GAZET' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIMP_GAZET.ID_RECColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id() As String
            Get
                Return CType(Me(Me.tableIMP_GAZET.idColumn),String)
            End Get
            Set
                Me(Me.tableIMP_GAZET.idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vac() As String
            Get
                Try 
                    Return CType(Me(Me.tableIMP_GAZET.vacColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vac' in table 'IMP_GAZET' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIMP_GAZET.vacColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property record_text() As String
            Get
                Try 
                    Return CType(Me(Me.tableIMP_GAZET.record_textColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'record_text' in table 'IMP_GAZET' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIMP_GAZET.record_textColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property gor_tel() As String
            Get
                Try 
                    Return CType(Me(Me.tableIMP_GAZET.gor_telColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gor_tel' in table 'IMP_GAZET' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIMP_GAZET.gor_telColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sot_tel() As String
            Get
                Try 
                    Return CType(Me(Me.tableIMP_GAZET.sot_telColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sot_tel' in table 'IMP_GAZET' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIMP_GAZET.sot_telColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property email() As String
            Get
                Try 
                    Return CType(Me(Me.tableIMP_GAZET.emailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'email' in table 'IMP_GAZET' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIMP_GAZET.emailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rub() As String
            Get
                Try 
                    Return CType(Me(Me.tableIMP_GAZET.rubColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rub' in table 'IMP_GAZET' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIMP_GAZET.rubColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _region() As String
            Get
                Try 
                    Return CType(Me(Me.tableIMP_GAZET.regionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'region' in table 'IMP_GAZET' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIMP_GAZET.regionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property record_type() As String
            Get
                Try 
                    Return CType(Me(Me.tableIMP_GAZET.record_typeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'record_type' in table 'IMP_GAZET' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIMP_GAZET.record_typeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property paper() As String
            Get
                Try 
                    Return CType(Me(Me.tableIMP_GAZET.paperColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'paper' in table 'IMP_GAZET' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIMP_GAZET.paperColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsID_RECNull() As Boolean
            Return Me.IsNull(Me.tableIMP_GAZET.ID_RECColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetID_RECNull()
            Me(Me.tableIMP_GAZET.ID_RECColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvacNull() As Boolean
            Return Me.IsNull(Me.tableIMP_GAZET.vacColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvacNull()
            Me(Me.tableIMP_GAZET.vacColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
