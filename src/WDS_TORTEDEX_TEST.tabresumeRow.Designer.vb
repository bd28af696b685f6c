Option Strict Off
Option Explicit On

Partial Public Class WDS_TORTEDEX_TEST
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tabresumeRow
        Inherits Global.System.Data.DataRow
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TEXTRES() As String
            Get
                Try 
                    Return CType(Me(Me.tabletabresume.TEXTRESColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TEXTRES' in table 'tabresume' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletabresume.TEXTRESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KEEPING() As String
            Get
                Try 
                    Return CType(Me(Me.tabletabresume.KEEPINGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KEEPING' in table 'tabresume' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletabresume.KEEPINGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DATEIZ() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletabresume.DATEIZColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DATEIZ' in table 'tabresume' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletabresume.DATEIZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DATEBEG() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletabresume.DATEBEGColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DATEBEG' in table 'tabresume' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletabresume.DATEBEGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DATEEND() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletabresume.DATEENDColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DATEEND' in table 'tabresume' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletabresume.DATEENDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _REGION() As String
            Get
                Try 
                    Return CType(Me(Me.tabletabresume.REGIONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'REGION' in table 'tabresume' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletabresume.REGIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property group() As String
            Get
                Try 
                    Return CType(Me(Me.tabletabresume.groupColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'group' in table 'tabresume' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletabresume.groupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pgroup() As String
            Get
                Try 
                    Return CType(Me(Me.tabletabresume.pgroupColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pgroup' in table 'tabresume' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletabresume.pgroupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property prof() As String
            Get
                Try 
                    Return CType(Me(Me.tabletabresume.profColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'prof' in table 'tabresume' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletabresume.profColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property uid() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletabresume.uidColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'uid' in table 'tabresume' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletabresume.uidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COD_SPEC() As String
            Get
                Try 
                    Return CType(Me(Me.tabletabresume.COD_SPECColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COD_SPEC' in table 'tabresume' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletabresume.COD_SPECColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COD_KVAL() As String
            Get
                Try 
                    Return CType(Me(Me.tabletabresume.COD_KVALColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COD_KVAL' in table 'tabresume' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletabresume.COD_KVALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NAME_SUBSP() As String
            Get
                Try 
                    Return CType(Me(Me.tabletabresume.NAME_SUBSPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAME_SUBSP' in table 'tabresume' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletabresume.NAME_SUBSPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NAME_KVAL() As String
            Get
                Try 
                    Return CType(Me(Me.tabletabresume.NAME_KVALColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAME_KVAL' in table 'tabresume' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletabresume.NAME_KVALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FL_VO() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletabresume.FL_VOColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FL_VO' in table 'tabresume' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletabresume.FL_VOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LINE_VER() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletabresume.LINE_VERColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LINE_VER' in table 'tabresume' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletabresume.LINE_VERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property url() As String
            Get
                Try 
                    Return CType(Me(Me.tabletabresume.urlColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'url' in table 'tabresume' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletabresume.urlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property kolres() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletabresume.kolresColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'kolres' in table 'tabresume' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletabresume.kolresColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property prof_name() As String
            Get
                Return CType(Me(Me.tabletabresume.prof_nameColumn),String)
            End Get
            Set
                Me(Me.tabletabresume.prof_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FL_SEL() As Long
            Get
                Return CType(Me(Me.tabletabresume.FL_SELColumn),Long)
            End Get
            Set
                Me(Me.tabletabresume.FL_SELColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stag_let() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletabresume.stag_letColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stag_let' in table 'tabresume' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletabresume.stag_letColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stag_mes() As Long
            Get
                Try 
                    Return CType(Me(Me.tabletabresume.stag_mesColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stag_mes' in table 'tabresume' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletabresume.stag_mesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property deKVAL() As String
            Get
                Return CType(Me(Me.tabletabresume.deKVALColumn),String)
            End Get
            Set
                Me(Me.tabletabresume.deKVALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property deSPEC() As String
            Get
                Return CType(Me(Me.tabletabresume.deSPECColumn),String)
            End Get
            Set
                Me(Me.tabletabresume.deSPECColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property prod_hran() As String
            Get
                Try 
                    Return CType(Me(Me.tabletabresume.prod_hranColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'prod_hran' in table 'tabresume' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletabresume.prod_hranColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FIO() As String
            Get
                Return CType(Me(Me.tabletabresume.FIOColumn),String)
            End Get
            Set
                Me(Me.tabletabresume.FIOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property show_count() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletabresume.show_countColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'show_count' in table 'tabresume' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletabresume.show_countColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCODREGNull() As Boolean
            Return Me.IsNull(Me.tabletabresume.CODREGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCODREGNull()
            Me(Me.tabletabresume.CODREGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUTPROFNull() As Boolean
            Return Me.IsNull(Me.tabletabresume.UTPROFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUTPROFNull()
            Me(Me.tabletabresume.UTPROFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCODNull() As Boolean
            Return Me.IsNull(Me.tabletabresume.CODColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCODNull()
            Me(Me.tabletabresume.CODColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMANYNull() As Boolean
            Return Me.IsNull(Me.tabletabresume.MANYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMANYNull()
            Me(Me.tabletabresume.MANYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPLACEOENull() As Boolean
            Return Me.IsNull(Me.tabletabresume.PLACEOEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPLACEOENull()
            Me(Me.tabletabresume.PLACEOEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTYPEJNull() As Boolean
            Return Me.IsNull(Me.tabletabresume.TYPEJColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTYPEJNull()
            Me(Me.tabletabresume.TYPEJColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSHEDULENull() As Boolean
            Return Me.IsNull(Me.tabletabresume.SHEDULEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSHEDULENull()
            Me(Me.tabletabresume.SHEDULEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSTAGNull() As Boolean
            Return Me.IsNull(Me.tabletabresume.STAGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSTAGNull()
            Me(Me.tabletabresume.STAGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTEXTRESNull() As Boolean
            Return Me.IsNull(Me.tabletabresume.TEXTRESColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTEXTRESNull()
            Me(Me.tabletabresume.TEXTRESColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKEEPINGNull() As Boolean
            Return Me.IsNull(Me.tabletabresume.KEEPINGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKEEPINGNull()
            Me(Me.tabletabresume.KEEPINGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDATEIZNull() As Boolean
            Return Me.IsNull(Me.tabletabresume.DATEIZColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDATEIZNull()
            Me(Me.tabletabresume.DATEIZColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDATEBEGNull() As Boolean
            Return Me.IsNull(Me.tabletabresume.DATEBEGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDATEBEGNull()
            Me(Me.tabletabresume.DATEBEGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDATEENDNull() As Boolean
            Return Me.IsNull(Me.tabletabresume.DATEENDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDATEENDNull()
            Me(Me.tabletabresume.DATEENDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_REGIONNull() As Boolean
            Return Me.IsNull(Me.tabletabresume.REGIONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_REGIONNull()
            Me(Me.tabletabresume.REGIONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsgroupNull() As Boolean
            Return Me.IsNull(Me.tabletabresume.groupColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetgroupNull()
            Me(Me.tabletabresume.groupColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspgroupNull() As Boolean
            Return Me.IsNull(Me.tabletabresume.pgroupColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpgroupNull()
            Me(Me.tabletabresume.pgroupColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsprofNull() As Boolean
            Return Me.IsNull(Me.tabletabresume.profColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetprofNull()
            Me(Me.tabletabresume.profColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsuidNull() As Boolean
            Return Me.IsNull(Me.tabletabresume.uidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetuidNull()
            Me(Me.tabletabresume.uidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCOD_SPECNull() As Boolean
            Return Me.IsNull(Me.tabletabresume.COD_SPECColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCOD_SPECNull()
            Me(Me.tabletabresume.COD_SPECColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCOD_KVALNull() As Boolean
            Return Me.IsNull(Me.tabletabresume.COD_KVALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCOD_KVALNull()
            Me(Me.tabletabresume.COD_KVALColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNAME_SUBSPNull() As Boolean
            Return Me.IsNull(Me.tabletabresume.NAME_SUBSPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNAME_SUBSPNull()
            Me(Me.tabletabresume.NAME_SUBSPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNAME_KVALNull() As Boolean
            Return Me.IsNull(Me.tabletabresume.NAME_KVALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNAME_KVALNull()
            Me(Me.tabletabresume.NAME_KVALColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFL_VONull() As Boolean
            Return Me.IsNull(Me.tabletabresume.FL_VOColumn)
        End Function
        
    End Class
    
End Class
