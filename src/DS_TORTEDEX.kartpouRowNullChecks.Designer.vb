Partial Public Class DS_TORTEDEX
    Inherits Global.System.Data.DataSet
    
    Public Partial Class kartpouRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PW() As String
            Get
                Try 
                    Return CType(Me(Me.tablekartpou.PWColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PW' in table 'kartpou' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekartpou.PWColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DATE_START() As Date
            Get
                Return CType(Me(Me.tablekartpou.DATE_STARTColumn),Date)
            End Get
            Set
                Me(Me.tablekartpou.DATE_STARTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DATE_END() As Date
            Get
                Try 
                    Return CType(Me(Me.tablekartpou.DATE_ENDColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DATE_END' in table 'kartpou' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekartpou.DATE_ENDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SYS() As String
            Get
                Return CType(Me(Me.tablekartpou.SYSColumn),String)
            End Get
            Set
                Me(Me.tablekartpou.SYSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property url() As String
            Get
                Try 
                    Return CType(Me(Me.tablekartpou.urlColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'url' in table 'kartpou' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekartpou.urlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DOP_INFO() As String
            Get
                Try 
                    Return CType(Me(Me.tablekartpou.DOP_INFOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DOP_INFO' in table 'kartpou' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekartpou.DOP_INFOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODCAT() As String
            Get
                Try 
                    Return CType(Me(Me.tablekartpou.CODCATColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CODCAT' in table 'kartpou' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekartpou.CODCATColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODATE() As String
            Get
                Return CType(Me(Me.tablekartpou.CODATEColumn),String)
            End Get
            Set
                Me(Me.tablekartpou.CODATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODUCH() As String
            Get
                Try 
                    Return CType(Me(Me.tablekartpou.CODUCHColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CODUCH' in table 'kartpou' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekartpou.CODUCHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODCAT_UZ() As String
            Get
                Try 
                    Return CType(Me(Me.tablekartpou.CODCAT_UZColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CODCAT_UZ' in table 'kartpou' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekartpou.CODCAT_UZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LINE_VER() As ULong
            Get
                Return CType(Me(Me.tablekartpou.LINE_VERColumn),ULong)
            End Get
            Set
                Me(Me.tablekartpou.LINE_VERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODAB() As String
            Get
                Try 
                    Return CType(Me(Me.tablekartpou.CODABColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CODAB' in table 'kartpou' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekartpou.CODABColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_REGIONNull() As Boolean
            Return Me.IsNull(Me.tablekartpou.REGIONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_REGIONNull()
            Me(Me.tablekartpou.REGIONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCODVDEJAT2Null() As Boolean
            Return Me.IsNull(Me.tablekartpou.CODVDEJAT2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCODVDEJAT2Null()
            Me(Me.tablekartpou.CODVDEJAT2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCODVDEJAT3Null() As Boolean
            Return Me.IsNull(Me.tablekartpou.CODVDEJAT3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCODVDEJAT3Null()
            Me(Me.tablekartpou.CODVDEJAT3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCODVPOUNull() As Boolean
            Return Me.IsNull(Me.tablekartpou.CODVPOUColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCODVPOUNull()
            Me(Me.tablekartpou.CODVPOUColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCHISL_RABNull() As Boolean
            Return Me.IsNull(Me.tablekartpou.CHISL_RABColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCHISL_RABNull()
            Me(Me.tablekartpou.CHISL_RABColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPOSTINDNull() As Boolean
            Return Me.IsNull(Me.tablekartpou.POSTINDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPOSTINDNull()
            Me(Me.tablekartpou.POSTINDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsADRESPOUNull() As Boolean
            Return Me.IsNull(Me.tablekartpou.ADRESPOUColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetADRESPOUNull()
            Me(Me.tablekartpou.ADRESPOUColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPROOTDKADNull() As Boolean
            Return Me.IsNull(Me.tablekartpou.PROOTDKADColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPROOTDKADNull()
            Me(Me.tablekartpou.PROOTDKADColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCODVIDOL1Null() As Boolean
            Return Me.IsNull(Me.tablekartpou.CODVIDOL1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCODVIDOL1Null()
            Me(Me.tablekartpou.CODVIDOL1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFAMELY1Null() As Boolean
            Return Me.IsNull(Me.tablekartpou.FAMELY1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFAMELY1Null()
            Me(Me.tablekartpou.FAMELY1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOTCHES1Null() As Boolean
            Return Me.IsNull(Me.tablekartpou.OTCHES1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOTCHES1Null()
            Me(Me.tablekartpou.OTCHES1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPHONE1ANull() As Boolean
            Return Me.IsNull(Me.tablekartpou.PHONE1AColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPHONE1ANull()
            Me(Me.tablekartpou.PHONE1AColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPHONE1BNull() As Boolean
            Return Me.IsNull(Me.tablekartpou.PHONE1BColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPHONE1BNull()
            Me(Me.tablekartpou.PHONE1BColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCODVIDOL2Null() As Boolean
            Return Me.IsNull(Me.tablekartpou.CODVIDOL2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCODVIDOL2Null()
            Me(Me.tablekartpou.CODVIDOL2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFAMELY2Null() As Boolean
            Return Me.IsNull(Me.tablekartpou.FAMELY2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFAMELY2Null()
            Me(Me.tablekartpou.FAMELY2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIME2Null() As Boolean
            Return Me.IsNull(Me.tablekartpou.IME2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIME2Null()
            Me(Me.tablekartpou.IME2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOTCHES2Null() As Boolean
            Return Me.IsNull(Me.tablekartpou.OTCHES2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOTCHES2Null()
            Me(Me.tablekartpou.OTCHES2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPHONE2ANull() As Boolean
            Return Me.IsNull(Me.tablekartpou.PHONE2AColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPHONE2ANull()
            Me(Me.tablekartpou.PHONE2AColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPHONE2BNull() As Boolean
            Return Me.IsNull(Me.tablekartpou.PHONE2BColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPHONE2BNull()
            Me(Me.tablekartpou.PHONE2BColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFAXNull() As Boolean
            Return Me.IsNull(Me.tablekartpou.FAXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFAXNull()
            Me(Me.tablekartpou.FAXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsE_MAILNull() As Boolean
            Return Me.IsNull(Me.tablekartpou.E_MAILColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetE_MAILNull()
            Me(Me.tablekartpou.E_MAILColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPRIMNull() As Boolean
            Return Me.IsNull(Me.tablekartpou.PRIMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPRIMNull()
            Me(Me.tablekartpou.PRIMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDATEIZNull() As Boolean
            Return Me.IsNull(Me.tablekartpou.DATEIZColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDATEIZNull()
            Me(Me.tablekartpou.DATEIZColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRNNNull() As Boolean
            Return Me.IsNull(Me.tablekartpou.RNNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRNNNull()
            Me(Me.tablekartpou.RNNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsINFONull() As Boolean
            Return Me.IsNull(Me.tablekartpou.INFOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetINFONull()
            Me(Me.tablekartpou.INFOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPR_AUTONull() As Boolean
            Return Me.IsNull(Me.tablekartpou.PR_AUTOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPR_AUTONull()
            Me(Me.tablekartpou.PR_AUTOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsINETNull() As Boolean
            Return Me.IsNull(Me.tablekartpou.INETColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetINETNull()
            Me(Me.tablekartpou.INETColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLOGINNull() As Boolean
            Return Me.IsNull(Me.tablekartpou.LOGINColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLOGINNull()
            Me(Me.tablekartpou.LOGINColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPWNull() As Boolean
            Return Me.IsNull(Me.tablekartpou.PWColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPWNull()
            Me(Me.tablekartpou.PWColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDATE_ENDNull() As Boolean
            Return Me.IsNull(Me.tablekartpou.DATE_ENDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDATE_ENDNull()
            Me(Me.tablekartpou.DATE_ENDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsurlNull() As Boolean
            Return Me.IsNull(Me.tablekartpou.urlColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SeturlNull()
            Me(Me.tablekartpou.urlColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDOP_INFONull() As Boolean
            Return Me.IsNull(Me.tablekartpou.DOP_INFOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDOP_INFONull()
            Me(Me.tablekartpou.DOP_INFOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCODCATNull() As Boolean
            Return Me.IsNull(Me.tablekartpou.CODCATColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCODCATNull()
            Me(Me.tablekartpou.CODCATColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCODUCHNull() As Boolean
            Return Me.IsNull(Me.tablekartpou.CODUCHColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCODUCHNull()
            Me(Me.tablekartpou.CODUCHColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCODCAT_UZNull() As Boolean
            Return Me.IsNull(Me.tablekartpou.CODCAT_UZColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCODCAT_UZNull()
            Me(Me.tablekartpou.CODCAT_UZColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCODABNull() As Boolean
            Return Me.IsNull(Me.tablekartpou.CODABColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCODABNull()
            Me(Me.tablekartpou.CODABColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class kartvakRow
        Inherits Global.System.Data.DataRow
        
        Private tablekartvak As kartvakDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablekartvak = CType(Me.Table,kartvakDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tablekartvak.IDColumn),Integer)
            End Get
            Set
                Me(Me.tablekartvak.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COD_OCZ() As String
            Get
                Try 
                    Return CType(Me(Me.tablekartvak.COD_OCZColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COD_OCZ' in table 'kartvak' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekartvak.COD_OCZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NUMPOU() As Integer
            Get
                Return CType(Me(Me.tablekartvak.NUMPOUColumn),Integer)
            End Get
            Set
                Me(Me.tablekartvak.NUMPOUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NUMZAP() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablekartvak.NUMZAPColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NUMZAP' in table 'kartvak' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekartvak.NUMZAPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COD_CZ() As String
            Get
                Return CType(Me(Me.tablekartvak.COD_CZColumn),String)
            End Get
            Set
                Me(Me.tablekartvak.COD_CZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DATPOU() As Date
            Get
                Try 
                    Return CType(Me(Me.tablekartvak.DATPOUColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DATPOU' in table 'kartvak' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekartvak.DATPOUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODPROF() As String
            Get
                Return CType(Me(Me.tablekartvak.CODPROFColumn),String)
            End Get
            Set
                Me(Me.tablekartvak.CODPROFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DOLG() As String
            Get
                Try 
                    Return CType(Me(Me.tablekartvak.DOLGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DOLG' in table 'kartvak' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekartvak.DOLGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UTPROF() As String
            Get
                Try 
                    Return CType(Me(Me.tablekartvak.UTPROFColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UTPROF' in table 'kartvak' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekartvak.UTPROFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ZRPL_MIN() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablekartvak.ZRPL_MINColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ZRPL_MIN' in table 'kartvak' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekartvak.ZRPL_MINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ZRPL_MAX() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablekartvak.ZRPL_MAXColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ZRPL_MAX' in table 'kartvak' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekartvak.ZRPL_MAXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ZRPL_SR() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablekartvak.ZRPL_SRColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ZRPL_SR' in table 'kartvak' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekartvak.ZRPL_SRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODFOROPL() As String
            Get
                Try 
                    Return CType(Me(Me.tablekartvak.CODFOROPLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CODFOROPL' in table 'kartvak' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekartvak.CODFOROPLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODUSLTR() As String
            Get
                Try 
                    Return CType(Me(Me.tablekartvak.CODUSLTRColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CODUSLTR' in table 'kartvak' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekartvak.CODUSLTRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VAKTVSEGO() As Integer
            Get
                Return CType(Me(Me.tablekartvak.VAKTVSEGOColumn),Integer)
            End Get
            Set
                Me(Me.tablekartvak.VAKTVSEGOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VAKTMUG() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablekartvak.VAKTMUGColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VAKTMUG' in table 'kartvak' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablekartvak.VAKTMUGColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
