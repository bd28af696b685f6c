Option Strict Off
Option Explicit On

Partial Public Class WDS_TORTEDEX_TEST
    Inherits Global.System.Data.DataSet
    
    Partial Public Class modresregRow
        Inherits Global.System.Data.DataRow
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property namepol() As String
            Get
                Try 
                    Return CType(Me(Me.tablemodresreg.namepolColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'namepol' in table 'modresreg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemodresreg.namepolColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property namekr() As String
            Get
                Try 
                    Return CType(Me(Me.tablemodresreg.namekrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'namekr' in table 'modresreg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemodresreg.namekrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property uchet_npp() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablemodresreg.uchet_nppColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'uchet_npp' in table 'modresreg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemodresreg.uchet_nppColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property descript() As String
            Get
                Try 
                    Return CType(Me(Me.tablemodresreg.descriptColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'descript' in table 'modresreg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemodresreg.descriptColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fl_show_sex_age() As Long
            Get
                Return CType(Me(Me.tablemodresreg.fl_show_sex_ageColumn),Long)
            End Get
            Set
                Me(Me.tablemodresreg.fl_show_sex_ageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property istochnpp() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablemodresreg.istochnppColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'istochnpp' in table 'modresreg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemodresreg.istochnppColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FL_SEL() As Long
            Get
                Return CType(Me(Me.tablemodresreg.FL_SELColumn),Long)
            End Get
            Set
                Me(Me.tablemodresreg.FL_SELColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property deKVAL() As String
            Get
                Return CType(Me(Me.tablemodresreg.deKVALColumn),String)
            End Get
            Set
                Me(Me.tablemodresreg.deKVALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property deSPEC() As String
            Get
                Return CType(Me(Me.tablemodresreg.deSPECColumn),String)
            End Get
            Set
                Me(Me.tablemodresreg.deSPECColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property adrwww() As String
            Get
                Try 
                    Return CType(Me(Me.tablemodresreg.adrwwwColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'adrwww' in table 'modresreg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemodresreg.adrwwwColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property avatar() As String
            Get
                Try 
                    Return CType(Me(Me.tablemodresreg.avatarColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'avatar' in table 'modresreg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemodresreg.avatarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFAMNull() As Boolean
            Return Me.IsNull(Me.tablemodresreg.FAMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFAMNull()
            Me(Me.tablemodresreg.FAMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIMNull() As Boolean
            Return Me.IsNull(Me.tablemodresreg.IMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIMNull()
            Me(Me.tablemodresreg.IMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOTNull() As Boolean
            Return Me.IsNull(Me.tablemodresreg.OTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOTNull()
            Me(Me.tablemodresreg.OTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPOLNull() As Boolean
            Return Me.IsNull(Me.tablemodresreg.POLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPOLNull()
            Me(Me.tablemodresreg.POLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDATERGNull() As Boolean
            Return Me.IsNull(Me.tablemodresreg.DATERGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDATERGNull()
            Me(Me.tablemodresreg.DATERGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_REGIONNull() As Boolean
            Return Me.IsNull(Me.tablemodresreg.REGIONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_REGIONNull()
            Me(Me.tablemodresreg.REGIONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGORODNull() As Boolean
            Return Me.IsNull(Me.tablemodresreg.GORODColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGORODNull()
            Me(Me.tablemodresreg.GORODColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsADDRESSNull() As Boolean
            Return Me.IsNull(Me.tablemodresreg.ADDRESSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetADDRESSNull()
            Me(Me.tablemodresreg.ADDRESSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTELNull() As Boolean
            Return Me.IsNull(Me.tablemodresreg.TELColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTELNull()
            Me(Me.tablemodresreg.TELColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMOBILNull() As Boolean
            Return Me.IsNull(Me.tablemodresreg.MOBILColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMOBILNull()
            Me(Me.tablemodresreg.MOBILColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEMAILNull() As Boolean
            Return Me.IsNull(Me.tablemodresreg.EMAILColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEMAILNull()
            Me(Me.tablemodresreg.EMAILColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFAXNull() As Boolean
            Return Me.IsNull(Me.tablemodresreg.FAXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFAXNull()
            Me(Me.tablemodresreg.FAXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEDUCATNull() As Boolean
            Return Me.IsNull(Me.tablemodresreg.EDUCATColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEDUCATNull()
            Me(Me.tablemodresreg.EDUCATColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUCHSTEPNull() As Boolean
            Return Me.IsNull(Me.tablemodresreg.UCHSTEPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUCHSTEPNull()
            Me(Me.tablemodresreg.UCHSTEPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_PRIVATENull() As Boolean
            Return Me.IsNull(Me.tablemodresreg.PRIVATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_PRIVATENull()
            Me(Me.tablemodresreg.PRIVATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHABITSOFWNull() As Boolean
            Return Me.IsNull(Me.tablemodresreg.HABITSOFWColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHABITSOFWNull()
            Me(Me.tablemodresreg.HABITSOFWColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDOCUMENTNull() As Boolean
            Return Me.IsNull(Me.tablemodresreg.DOCUMENTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDOCUMENTNull()
            Me(Me.tablemodresreg.DOCUMENTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLOGINNull() As Boolean
            Return Me.IsNull(Me.tablemodresreg.LOGINColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLOGINNull()
            Me(Me.tablemodresreg.LOGINColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPASSWDNull() As Boolean
            Return Me.IsNull(Me.tablemodresreg.PASSWDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPASSWDNull()
            Me(Me.tablemodresreg.PASSWDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDATEIZNull() As Boolean
            Return Me.IsNull(Me.tablemodresreg.DATEIZColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDATEIZNull()
            Me(Me.tablemodresreg.DATEIZColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDATEBEGNull() As Boolean
            Return Me.IsNull(Me.tablemodresreg.DATEBEGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDATEBEGNull()
            Me(Me.tablemodresreg.DATEBEGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsuidNull() As Boolean
            Return Me.IsNull(Me.tablemodresreg.uidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetuidNull()
            Me(Me.tablemodresreg.uidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCOD_SPECNull() As Boolean
            Return Me.IsNull(Me.tablemodresreg.COD_SPECColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCOD_SPECNull()
            Me(Me.tablemodresreg.COD_SPECColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCOD_KVALNull() As Boolean
            Return Me.IsNull(Me.tablemodresreg.COD_KVALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCOD_KVALNull()
            Me(Me.tablemodresreg.COD_KVALColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNAME_KVALNull() As Boolean
            Return Me.IsNull(Me.tablemodresreg.NAME_KVALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNAME_KVALNull()
            Me(Me.tablemodresreg.NAME_KVALColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNAME_SUBSPNull() As Boolean
            Return Me.IsNull(Me.tablemodresreg.NAME_SUBSPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNAME_SUBSPNull()
            Me(Me.tablemodresreg.NAME_SUBSPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFL_VONull() As Boolean
            Return Me.IsNull(Me.tablemodresreg.FL_VOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFL_VONull()
            Me(Me.tablemodresreg.FL_VOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsicqNull() As Boolean
            Return Me.IsNull(Me.tablemodresreg.icqColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SeticqNull()
            Me(Me.tablemodresreg.icqColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsagentNull() As Boolean
            Return Me.IsNull(Me.tablemodresreg.agentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetagentNull()
            Me(Me.tablemodresreg.agentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsskypeNull() As Boolean
            Return Me.IsNull(Me.tablemodresreg.skypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetskypeNull()
            Me(Me.tablemodresreg.skypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLINE_VERNull() As Boolean
            Return Me.IsNull(Me.tablemodresreg.LINE_VERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLINE_VERNull()
            Me(Me.tablemodresreg.LINE_VERColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsurlNull() As Boolean
            Return Me.IsNull(Me.tablemodresreg.urlColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SeturlNull()
            Me(Me.tablemodresreg.urlColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnamepolNull() As Boolean
            Return Me.IsNull(Me.tablemodresreg.namepolColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnamepolNull()
            Me(Me.tablemodresreg.namepolColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnamekrNull() As Boolean
            Return Me.IsNull(Me.tablemodresreg.namekrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnamekrNull()
            Me(Me.tablemodresreg.namekrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isuchet_nppNull() As Boolean
            Return Me.IsNull(Me.tablemodresreg.uchet_nppColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setuchet_nppNull()
            Me(Me.tablemodresreg.uchet_nppColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdescriptNull() As Boolean
            Return Me.IsNull(Me.tablemodresreg.descriptColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdescriptNull()
            Me(Me.tablemodresreg.descriptColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsistochnppNull() As Boolean
            Return Me.IsNull(Me.tablemodresreg.istochnppColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetistochnppNull()
            Me(Me.tablemodresreg.istochnppColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsadrwwwNull() As Boolean
            Return Me.IsNull(Me.tablemodresreg.adrwwwColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetadrwwwNull()
            Me(Me.tablemodresreg.adrwwwColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsavatarNull() As Boolean
            Return Me.IsNull(Me.tablemodresreg.avatarColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetavatarNull()
            Me(Me.tablemodresreg.avatarColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tabresumeRow
        Inherits Global.System.Data.DataRow
        
        Private tabletabresume As tabresumeDataTable
        
    End Class
    
End Class
