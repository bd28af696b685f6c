Partial Public Class DS_RPT
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CardVak_POU_VAKRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODGIL() As String
            Get
                Try 
                    Return CType(Me(Me.tableCardVak_POU_VAK.CODGILColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CODGIL' in table 'CardVak_POU_VAK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCardVak_POU_VAK.CODGILColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RAZRAB() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCardVak_POU_VAK.RAZRABColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RAZRAB' in table 'CardVak_POU_VAK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCardVak_POU_VAK.RAZRABColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DOLG_OB() As String
            Get
                Try 
                    Return CType(Me(Me.tableCardVak_POU_VAK.DOLG_OBColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DOLG_OB' in table 'CardVak_POU_VAK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCardVak_POU_VAK.DOLG_OBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODAB() As String
            Get
                Try 
                    Return CType(Me(Me.tableCardVak_POU_VAK.CODABColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CODAB' in table 'CardVak_POU_VAK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCardVak_POU_VAK.CODABColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FL_SEL() As Boolean
            Get
                Return CType(Me(Me.tableCardVak_POU_VAK.FL_SELColumn),Boolean)
            End Get
            Set
                Me(Me.tableCardVak_POU_VAK.FL_SELColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property prof_name() As String
            Get
                If Me.Isprof_nameNull = true Then 
                    Return "(Empty)"
                Else
                    Return CType(Me(Me.tableCardVak_POU_VAK.prof_nameColumn),String)
                End If
            End Get
            Set
                Me(Me.tableCardVak_POU_VAK.prof_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DECODOBL() As String
            Get
                Try 
                    Return CType(Me(Me.tableCardVak_POU_VAK.DECODOBLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DECODOBL' in table 'CardVak_POU_VAK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCardVak_POU_VAK.DECODOBLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ELNOLIN_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableCardVak_POU_VAK.ELNOLIN_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ELNOLIN_NAME' in table 'CardVak_POU_VAK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCardVak_POU_VAK.ELNOLIN_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pou_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableCardVak_POU_VAK.pou_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pou_name' in table 'CardVak_POU_VAK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCardVak_POU_VAK.pou_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pou_adres() As String
            Get
                Try 
                    Return CType(Me(Me.tableCardVak_POU_VAK.pou_adresColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pou_adres' in table 'CardVak_POU_VAK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCardVak_POU_VAK.pou_adresColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PHONE() As String
            Get
                Try 
                    Return CType(Me(Me.tableCardVak_POU_VAK.PHONEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PHONE' in table 'CardVak_POU_VAK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCardVak_POU_VAK.PHONEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCOD_OCZNull() As Boolean
            Return Me.IsNull(Me.tableCardVak_POU_VAK.COD_OCZColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCOD_OCZNull()
            Me(Me.tableCardVak_POU_VAK.COD_OCZColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNUMZAPNull() As Boolean
            Return Me.IsNull(Me.tableCardVak_POU_VAK.NUMZAPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNUMZAPNull()
            Me(Me.tableCardVak_POU_VAK.NUMZAPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDATPOUNull() As Boolean
            Return Me.IsNull(Me.tableCardVak_POU_VAK.DATPOUColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDATPOUNull()
            Me(Me.tableCardVak_POU_VAK.DATPOUColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDOLGNull() As Boolean
            Return Me.IsNull(Me.tableCardVak_POU_VAK.DOLGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDOLGNull()
            Me(Me.tableCardVak_POU_VAK.DOLGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUTPROFNull() As Boolean
            Return Me.IsNull(Me.tableCardVak_POU_VAK.UTPROFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUTPROFNull()
            Me(Me.tableCardVak_POU_VAK.UTPROFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsZRPL_MINNull() As Boolean
            Return Me.IsNull(Me.tableCardVak_POU_VAK.ZRPL_MINColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetZRPL_MINNull()
            Me(Me.tableCardVak_POU_VAK.ZRPL_MINColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsZRPL_MAXNull() As Boolean
            Return Me.IsNull(Me.tableCardVak_POU_VAK.ZRPL_MAXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetZRPL_MAXNull()
            Me(Me.tableCardVak_POU_VAK.ZRPL_MAXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsZRPL_SRNull() As Boolean
            Return Me.IsNull(Me.tableCardVak_POU_VAK.ZRPL_SRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetZRPL_SRNull()
            Me(Me.tableCardVak_POU_VAK.ZRPL_SRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCODFOROPLNull() As Boolean
            Return Me.IsNull(Me.tableCardVak_POU_VAK.CODFOROPLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCODFOROPLNull()
            Me(Me.tableCardVak_POU_VAK.CODFOROPLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCODUSLTRNull() As Boolean
            Return Me.IsNull(Me.tableCardVak_POU_VAK.CODUSLTRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCODUSLTRNull()
            Me(Me.tableCardVak_POU_VAK.CODUSLTRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVAKTMUGNull() As Boolean
            Return Me.IsNull(Me.tableCardVak_POU_VAK.VAKTMUGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVAKTMUGNull()
            Me(Me.tableCardVak_POU_VAK.VAKTMUGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVAKTGENNull() As Boolean
            Return Me.IsNull(Me.tableCardVak_POU_VAK.VAKTGENColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVAKTGENNull()
            Me(Me.tableCardVak_POU_VAK.VAKTGENColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKON_RABNull() As Boolean
            Return Me.IsNull(Me.tableCardVak_POU_VAK.KON_RABColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKON_RABNull()
            Me(Me.tableCardVak_POU_VAK.KON_RABColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSPECRABNull() As Boolean
            Return Me.IsNull(Me.tableCardVak_POU_VAK.SPECRABColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSPECRABNull()
            Me(Me.tableCardVak_POU_VAK.SPECRABColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSMENRABNull() As Boolean
            Return Me.IsNull(Me.tableCardVak_POU_VAK.SMENRABColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSMENRABNull()
            Me(Me.tableCardVak_POU_VAK.SMENRABColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUROBRNull() As Boolean
            Return Me.IsNull(Me.tableCardVak_POU_VAK.UROBRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUROBRNull()
            Me(Me.tableCardVak_POU_VAK.UROBRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSTAGPROFNull() As Boolean
            Return Me.IsNull(Me.tableCardVak_POU_VAK.STAGPROFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSTAGPROFNull()
            Me(Me.tableCardVak_POU_VAK.STAGPROFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVOZR_MINNull() As Boolean
            Return Me.IsNull(Me.tableCardVak_POU_VAK.VOZR_MINColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVOZR_MINNull()
            Me(Me.tableCardVak_POU_VAK.VOZR_MINColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVOZR_MAXNull() As Boolean
            Return Me.IsNull(Me.tableCardVak_POU_VAK.VOZR_MAXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVOZR_MAXNull()
            Me(Me.tableCardVak_POU_VAK.VOZR_MAXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNAVNull() As Boolean
            Return Me.IsNull(Me.tableCardVak_POU_VAK.NAVColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNAVNull()
            Me(Me.tableCardVak_POU_VAK.NAVColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJAZNull() As Boolean
            Return Me.IsNull(Me.tableCardVak_POU_VAK.JAZColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJAZNull()
            Me(Me.tableCardVak_POU_VAK.JAZColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVL_JAZNull() As Boolean
            Return Me.IsNull(Me.tableCardVak_POU_VAK.VL_JAZColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVL_JAZNull()
            Me(Me.tableCardVak_POU_VAK.VL_JAZColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPRIMNull() As Boolean
            Return Me.IsNull(Me.tableCardVak_POU_VAK.PRIMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPRIMNull()
            Me(Me.tableCardVak_POU_VAK.PRIMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDATEIZTVAKNull() As Boolean
            Return Me.IsNull(Me.tableCardVak_POU_VAK.DATEIZTVAKColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDATEIZTVAKNull()
            Me(Me.tableCardVak_POU_VAK.DATEIZTVAKColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDATEIZNull() As Boolean
            Return Me.IsNull(Me.tableCardVak_POU_VAK.DATEIZColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDATEIZNull()
            Me(Me.tableCardVak_POU_VAK.DATEIZColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGR_PRFNull() As Boolean
            Return Me.IsNull(Me.tableCardVak_POU_VAK.GR_PRFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGR_PRFNull()
            Me(Me.tableCardVak_POU_VAK.GR_PRFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPR_AUTONull() As Boolean
            Return Me.IsNull(Me.tableCardVak_POU_VAK.PR_AUTOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPR_AUTONull()
            Me(Me.tableCardVak_POU_VAK.PR_AUTOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsINETNull() As Boolean
            Return Me.IsNull(Me.tableCardVak_POU_VAK.INETColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetINETNull()
            Me(Me.tableCardVak_POU_VAK.INETColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDATE_STARTNull() As Boolean
            Return Me.IsNull(Me.tableCardVak_POU_VAK.DATE_STARTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDATE_STARTNull()
            Me(Me.tableCardVak_POU_VAK.DATE_STARTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDATE_ENDNull() As Boolean
            Return Me.IsNull(Me.tableCardVak_POU_VAK.DATE_ENDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDATE_ENDNull()
            Me(Me.tableCardVak_POU_VAK.DATE_ENDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSROKCODNull() As Boolean
            Return Me.IsNull(Me.tableCardVak_POU_VAK.SROKCODColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSROKCODNull()
            Me(Me.tableCardVak_POU_VAK.SROKCODColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNEWCODNull() As Boolean
            Return Me.IsNull(Me.tableCardVak_POU_VAK.NEWCODColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNEWCODNull()
            Me(Me.tableCardVak_POU_VAK.NEWCODColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSYSNull() As Boolean
            Return Me.IsNull(Me.tableCardVak_POU_VAK.SYSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSYSNull()
            Me(Me.tableCardVak_POU_VAK.SYSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCODGILNull() As Boolean
            Return Me.IsNull(Me.tableCardVak_POU_VAK.CODGILColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCODGILNull()
            Me(Me.tableCardVak_POU_VAK.CODGILColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRAZRABNull() As Boolean
            Return Me.IsNull(Me.tableCardVak_POU_VAK.RAZRABColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRAZRABNull()
            Me(Me.tableCardVak_POU_VAK.RAZRABColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDOLG_OBNull() As Boolean
            Return Me.IsNull(Me.tableCardVak_POU_VAK.DOLG_OBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDOLG_OBNull()
            Me(Me.tableCardVak_POU_VAK.DOLG_OBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCODABNull() As Boolean
            Return Me.IsNull(Me.tableCardVak_POU_VAK.CODABColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCODABNull()
            Me(Me.tableCardVak_POU_VAK.CODABColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isprof_nameNull() As Boolean
            Return Me.IsNull(Me.tableCardVak_POU_VAK.prof_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setprof_nameNull()
            Me(Me.tableCardVak_POU_VAK.prof_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDECODOBLNull() As Boolean
            Return Me.IsNull(Me.tableCardVak_POU_VAK.DECODOBLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDECODOBLNull()
            Me(Me.tableCardVak_POU_VAK.DECODOBLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsELNOLIN_NAMENull() As Boolean
            Return Me.IsNull(Me.tableCardVak_POU_VAK.ELNOLIN_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetELNOLIN_NAMENull()
            Me(Me.tableCardVak_POU_VAK.ELNOLIN_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispou_nameNull() As Boolean
            Return Me.IsNull(Me.tableCardVak_POU_VAK.pou_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpou_nameNull()
            Me(Me.tableCardVak_POU_VAK.pou_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispou_adresNull() As Boolean
            Return Me.IsNull(Me.tableCardVak_POU_VAK.pou_adresColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpou_adresNull()
            Me(Me.tableCardVak_POU_VAK.pou_adresColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPHONENull() As Boolean
            Return Me.IsNull(Me.tableCardVak_POU_VAK.PHONEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPHONENull()
            Me(Me.tableCardVak_POU_VAK.PHONEColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tmpKARTPOURowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tmpKARTPOURow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tmpKARTPOURow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tmpKARTPOURow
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
    Public Class kartpouRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As kartpouRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As kartpouRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As kartpouRow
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
    Public Class CardVak_POU_VAKRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As CardVak_POU_VAKRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As CardVak_POU_VAKRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As CardVak_POU_VAKRow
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
    
    Public Delegate Sub CardVak_POU_VAKRowChangeEventHandler(ByVal sender As Object, ByVal e As CardVak_POU_VAKRowChangeEvent)
    
    Public Delegate Sub kartpouRowChangeEventHandler(ByVal sender As Object, ByVal e As kartpouRowChangeEvent)
    
    Public Delegate Sub tmpKARTPOURowChangeEventHandler(ByVal sender As Object, ByVal e As tmpKARTPOURowChangeEvent)
End Class
