Partial Public Class DS_TORTEDEX
    Inherits Global.System.Data.DataSet
    
    Partial Public Class kartvakRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VAKTGEN() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablekartvak.VAKTGENColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VAKTGEN' in table 'kartvak' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekartvak.VAKTGENColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NACH_RAB() As Date
            Get
                Try 
                    Return CType(Me(Me.tablekartvak.NACH_RABColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NACH_RAB' in table 'kartvak' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekartvak.NACH_RABColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KON_RAB() As Date
            Get
                Try 
                    Return CType(Me(Me.tablekartvak.KON_RABColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KON_RAB' in table 'kartvak' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekartvak.KON_RABColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property POSTRAB() As String
            Get
                Return CType(Me(Me.tablekartvak.POSTRABColumn),String)
            End Get
            Set
                Me(Me.tablekartvak.POSTRABColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TYPEVAK() As String
            Get
                Return CType(Me(Me.tablekartvak.TYPEVAKColumn),String)
            End Get
            Set
                Me(Me.tablekartvak.TYPEVAKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SPECRAB() As String
            Get
                Try 
                    Return CType(Me(Me.tablekartvak.SPECRABColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SPECRAB' in table 'kartvak' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekartvak.SPECRABColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SMENRAB() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablekartvak.SMENRABColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SMENRAB' in table 'kartvak' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekartvak.SMENRABColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UROBR() As String
            Get
                Try 
                    Return CType(Me(Me.tablekartvak.UROBRColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UROBR' in table 'kartvak' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekartvak.UROBRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property STAGPROF() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablekartvak.STAGPROFColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'STAGPROF' in table 'kartvak' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekartvak.STAGPROFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VOZR_MIN() As String
            Get
                Try 
                    Return CType(Me(Me.tablekartvak.VOZR_MINColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VOZR_MIN' in table 'kartvak' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekartvak.VOZR_MINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VOZR_MAX() As String
            Get
                Try 
                    Return CType(Me(Me.tablekartvak.VOZR_MAXColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VOZR_MAX' in table 'kartvak' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekartvak.VOZR_MAXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NAV() As String
            Get
                Try 
                    Return CType(Me(Me.tablekartvak.NAVColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAV' in table 'kartvak' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekartvak.NAVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JAZ() As String
            Get
                Try 
                    Return CType(Me(Me.tablekartvak.JAZColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JAZ' in table 'kartvak' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekartvak.JAZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VL_JAZ() As String
            Get
                Try 
                    Return CType(Me(Me.tablekartvak.VL_JAZColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VL_JAZ' in table 'kartvak' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekartvak.VL_JAZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PRIM() As String
            Get
                Try 
                    Return CType(Me(Me.tablekartvak.PRIMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRIM' in table 'kartvak' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekartvak.PRIMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DATEIZTVAK() As Date
            Get
                Try 
                    Return CType(Me(Me.tablekartvak.DATEIZTVAKColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DATEIZTVAK' in table 'kartvak' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekartvak.DATEIZTVAKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DATEIZ() As Date
            Get
                Try 
                    Return CType(Me(Me.tablekartvak.DATEIZColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DATEIZ' in table 'kartvak' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekartvak.DATEIZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GR_PRF() As String
            Get
                Try 
                    Return CType(Me(Me.tablekartvak.GR_PRFColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GR_PRF' in table 'kartvak' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekartvak.GR_PRFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PR_AUTO() As Byte
            Get
                Try 
                    Return CType(Me(Me.tablekartvak.PR_AUTOColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PR_AUTO' in table 'kartvak' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekartvak.PR_AUTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INET() As SByte
            Get
                Try 
                    Return CType(Me(Me.tablekartvak.INETColumn),SByte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INET' in table 'kartvak' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekartvak.INETColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DATE_START() As Date
            Get
                Try 
                    Return CType(Me(Me.tablekartvak.DATE_STARTColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DATE_START' in table 'kartvak' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekartvak.DATE_STARTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DATE_END() As Date
            Get
                Try 
                    Return CType(Me(Me.tablekartvak.DATE_ENDColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DATE_END' in table 'kartvak' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekartvak.DATE_ENDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SROKCOD() As SByte
            Get
                Try 
                    Return CType(Me(Me.tablekartvak.SROKCODColumn),SByte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SROKCOD' in table 'kartvak' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekartvak.SROKCODColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NEWCOD() As String
            Get
                Try 
                    Return CType(Me(Me.tablekartvak.NEWCODColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NEWCOD' in table 'kartvak' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekartvak.NEWCODColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SYS() As String
            Get
                Try 
                    Return CType(Me(Me.tablekartvak.SYSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SYS' in table 'kartvak' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekartvak.SYSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LINE_VER() As ULong
            Get
                Return CType(Me(Me.tablekartvak.LINE_VERColumn),ULong)
            End Get
            Set
                Me(Me.tablekartvak.LINE_VERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODGIL() As String
            Get
                Try 
                    Return CType(Me(Me.tablekartvak.CODGILColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CODGIL' in table 'kartvak' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekartvak.CODGILColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RAZRAB() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablekartvak.RAZRABColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RAZRAB' in table 'kartvak' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekartvak.RAZRABColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DOLG_OB() As String
            Get
                Try 
                    Return CType(Me(Me.tablekartvak.DOLG_OBColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DOLG_OB' in table 'kartvak' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekartvak.DOLG_OBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODAB() As String
            Get
                Try 
                    Return CType(Me(Me.tablekartvak.CODABColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CODAB' in table 'kartvak' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekartvak.CODABColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCOD_OCZNull() As Boolean
            Return Me.IsNull(Me.tablekartvak.COD_OCZColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCOD_OCZNull()
            Me(Me.tablekartvak.COD_OCZColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNUMZAPNull() As Boolean
            Return Me.IsNull(Me.tablekartvak.NUMZAPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNUMZAPNull()
            Me(Me.tablekartvak.NUMZAPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDATPOUNull() As Boolean
            Return Me.IsNull(Me.tablekartvak.DATPOUColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDATPOUNull()
            Me(Me.tablekartvak.DATPOUColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDOLGNull() As Boolean
            Return Me.IsNull(Me.tablekartvak.DOLGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDOLGNull()
            Me(Me.tablekartvak.DOLGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUTPROFNull() As Boolean
            Return Me.IsNull(Me.tablekartvak.UTPROFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUTPROFNull()
            Me(Me.tablekartvak.UTPROFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsZRPL_MINNull() As Boolean
            Return Me.IsNull(Me.tablekartvak.ZRPL_MINColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetZRPL_MINNull()
            Me(Me.tablekartvak.ZRPL_MINColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsZRPL_MAXNull() As Boolean
            Return Me.IsNull(Me.tablekartvak.ZRPL_MAXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetZRPL_MAXNull()
            Me(Me.tablekartvak.ZRPL_MAXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsZRPL_SRNull() As Boolean
            Return Me.IsNull(Me.tablekartvak.ZRPL_SRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetZRPL_SRNull()
            Me(Me.tablekartvak.ZRPL_SRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCODFOROPLNull() As Boolean
            Return Me.IsNull(Me.tablekartvak.CODFOROPLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCODFOROPLNull()
            Me(Me.tablekartvak.CODFOROPLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCODUSLTRNull() As Boolean
            Return Me.IsNull(Me.tablekartvak.CODUSLTRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCODUSLTRNull()
            Me(Me.tablekartvak.CODUSLTRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVAKTMUGNull() As Boolean
            Return Me.IsNull(Me.tablekartvak.VAKTMUGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVAKTMUGNull()
            Me(Me.tablekartvak.VAKTMUGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVAKTGENNull() As Boolean
            Return Me.IsNull(Me.tablekartvak.VAKTGENColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVAKTGENNull()
            Me(Me.tablekartvak.VAKTGENColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNACH_RABNull() As Boolean
            Return Me.IsNull(Me.tablekartvak.NACH_RABColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNACH_RABNull()
            Me(Me.tablekartvak.NACH_RABColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKON_RABNull() As Boolean
            Return Me.IsNull(Me.tablekartvak.KON_RABColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKON_RABNull()
            Me(Me.tablekartvak.KON_RABColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSPECRABNull() As Boolean
            Return Me.IsNull(Me.tablekartvak.SPECRABColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSPECRABNull()
            Me(Me.tablekartvak.SPECRABColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSMENRABNull() As Boolean
            Return Me.IsNull(Me.tablekartvak.SMENRABColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSMENRABNull()
            Me(Me.tablekartvak.SMENRABColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUROBRNull() As Boolean
            Return Me.IsNull(Me.tablekartvak.UROBRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUROBRNull()
            Me(Me.tablekartvak.UROBRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSTAGPROFNull() As Boolean
            Return Me.IsNull(Me.tablekartvak.STAGPROFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSTAGPROFNull()
            Me(Me.tablekartvak.STAGPROFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVOZR_MINNull() As Boolean
            Return Me.IsNull(Me.tablekartvak.VOZR_MINColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVOZR_MINNull()
            Me(Me.tablekartvak.VOZR_MINColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVOZR_MAXNull() As Boolean
            Return Me.IsNull(Me.tablekartvak.VOZR_MAXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVOZR_MAXNull()
            Me(Me.tablekartvak.VOZR_MAXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNAVNull() As Boolean
            Return Me.IsNull(Me.tablekartvak.NAVColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNAVNull()
            Me(Me.tablekartvak.NAVColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJAZNull() As Boolean
            Return Me.IsNull(Me.tablekartvak.JAZColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJAZNull()
            Me(Me.tablekartvak.JAZColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVL_JAZNull() As Boolean
            Return Me.IsNull(Me.tablekartvak.VL_JAZColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVL_JAZNull()
            Me(Me.tablekartvak.VL_JAZColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPRIMNull() As Boolean
            Return Me.IsNull(Me.tablekartvak.PRIMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPRIMNull()
            Me(Me.tablekartvak.PRIMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDATEIZTVAKNull() As Boolean
            Return Me.IsNull(Me.tablekartvak.DATEIZTVAKColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDATEIZTVAKNull()
            Me(Me.tablekartvak.DATEIZTVAKColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDATEIZNull() As Boolean
            Return Me.IsNull(Me.tablekartvak.DATEIZColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDATEIZNull()
            Me(Me.tablekartvak.DATEIZColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGR_PRFNull() As Boolean
            Return Me.IsNull(Me.tablekartvak.GR_PRFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGR_PRFNull()
            Me(Me.tablekartvak.GR_PRFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPR_AUTONull() As Boolean
            Return Me.IsNull(Me.tablekartvak.PR_AUTOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPR_AUTONull()
            Me(Me.tablekartvak.PR_AUTOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsINETNull() As Boolean
            Return Me.IsNull(Me.tablekartvak.INETColumn)
        End Function
        
    End Class
    
End Class
