Option Strict Off
Option Explicit On

Partial Public Class DS_RPT
    Inherits Global.System.Data.DataSet
    
    Partial Public Class kartpouRow
        Inherits Global.System.Data.DataRow
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isname_okedNull() As Boolean
            Return Me.IsNull(Me.tablekartpou.name_okedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setname_okedNull()
            Me(Me.tablekartpou.name_okedColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class CardVak_POU_VAKRow
        Inherits Global.System.Data.DataRow
        
        Private tableCardVak_POU_VAK As CardVak_POU_VAKDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCardVak_POU_VAK = CType(Me.Table,CardVak_POU_VAKDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableCardVak_POU_VAK.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableCardVak_POU_VAK.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COD_OCZ() As String
            Get
                Try 
                    Return CType(Me(Me.tableCardVak_POU_VAK.COD_OCZColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COD_OCZ' in table 'CardVak_POU_VAK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCardVak_POU_VAK.COD_OCZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NUMPOU() As Integer
            Get
                Return CType(Me(Me.tableCardVak_POU_VAK.NUMPOUColumn),Integer)
            End Get
            Set
                Me(Me.tableCardVak_POU_VAK.NUMPOUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NUMZAP() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCardVak_POU_VAK.NUMZAPColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NUMZAP' in table 'CardVak_POU_VAK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCardVak_POU_VAK.NUMZAPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COD_CZ() As String
            Get
                Return CType(Me(Me.tableCardVak_POU_VAK.COD_CZColumn),String)
            End Get
            Set
                Me(Me.tableCardVak_POU_VAK.COD_CZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DATPOU() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCardVak_POU_VAK.DATPOUColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DATPOU' in table 'CardVak_POU_VAK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCardVak_POU_VAK.DATPOUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODPROF() As String
            Get
                Return CType(Me(Me.tableCardVak_POU_VAK.CODPROFColumn),String)
            End Get
            Set
                Me(Me.tableCardVak_POU_VAK.CODPROFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DOLG() As String
            Get
                Try 
                    Return CType(Me(Me.tableCardVak_POU_VAK.DOLGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DOLG' in table 'CardVak_POU_VAK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCardVak_POU_VAK.DOLGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UTPROF() As String
            Get
                Try 
                    Return CType(Me(Me.tableCardVak_POU_VAK.UTPROFColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UTPROF' in table 'CardVak_POU_VAK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCardVak_POU_VAK.UTPROFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ZRPL_MIN() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCardVak_POU_VAK.ZRPL_MINColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ZRPL_MIN' in table 'CardVak_POU_VAK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCardVak_POU_VAK.ZRPL_MINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ZRPL_MAX() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCardVak_POU_VAK.ZRPL_MAXColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ZRPL_MAX' in table 'CardVak_POU_VAK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCardVak_POU_VAK.ZRPL_MAXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ZRPL_SR() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCardVak_POU_VAK.ZRPL_SRColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ZRPL_SR' in table 'CardVak_POU_VAK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCardVak_POU_VAK.ZRPL_SRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODFOROPL() As String
            Get
                Try 
                    Return CType(Me(Me.tableCardVak_POU_VAK.CODFOROPLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CODFOROPL' in table 'CardVak_POU_VAK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCardVak_POU_VAK.CODFOROPLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODUSLTR() As String
            Get
                Try 
                    Return CType(Me(Me.tableCardVak_POU_VAK.CODUSLTRColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CODUSLTR' in table 'CardVak_POU_VAK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCardVak_POU_VAK.CODUSLTRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VAKTVSEGO() As Integer
            Get
                Return CType(Me(Me.tableCardVak_POU_VAK.VAKTVSEGOColumn),Integer)
            End Get
            Set
                Me(Me.tableCardVak_POU_VAK.VAKTVSEGOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VAKTMUG() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCardVak_POU_VAK.VAKTMUGColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VAKTMUG' in table 'CardVak_POU_VAK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCardVak_POU_VAK.VAKTMUGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VAKTGEN() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCardVak_POU_VAK.VAKTGENColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VAKTGEN' in table 'CardVak_POU_VAK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCardVak_POU_VAK.VAKTGENColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NACH_RAB() As Date
            Get
                Return CType(Me(Me.tableCardVak_POU_VAK.NACH_RABColumn),Date)
            End Get
            Set
                Me(Me.tableCardVak_POU_VAK.NACH_RABColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KON_RAB() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCardVak_POU_VAK.KON_RABColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KON_RAB' in table 'CardVak_POU_VAK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCardVak_POU_VAK.KON_RABColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property POSTRAB() As String
            Get
                Return CType(Me(Me.tableCardVak_POU_VAK.POSTRABColumn),String)
            End Get
            Set
                Me(Me.tableCardVak_POU_VAK.POSTRABColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TYPEVAK() As String
            Get
                Return CType(Me(Me.tableCardVak_POU_VAK.TYPEVAKColumn),String)
            End Get
            Set
                Me(Me.tableCardVak_POU_VAK.TYPEVAKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SPECRAB() As String
            Get
                Try 
                    Return CType(Me(Me.tableCardVak_POU_VAK.SPECRABColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SPECRAB' in table 'CardVak_POU_VAK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCardVak_POU_VAK.SPECRABColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SMENRAB() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCardVak_POU_VAK.SMENRABColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SMENRAB' in table 'CardVak_POU_VAK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCardVak_POU_VAK.SMENRABColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UROBR() As String
            Get
                Try 
                    Return CType(Me(Me.tableCardVak_POU_VAK.UROBRColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UROBR' in table 'CardVak_POU_VAK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCardVak_POU_VAK.UROBRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property STAGPROF() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCardVak_POU_VAK.STAGPROFColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'STAGPROF' in table 'CardVak_POU_VAK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCardVak_POU_VAK.STAGPROFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VOZR_MIN() As String
            Get
                Try 
                    Return CType(Me(Me.tableCardVak_POU_VAK.VOZR_MINColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VOZR_MIN' in table 'CardVak_POU_VAK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCardVak_POU_VAK.VOZR_MINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VOZR_MAX() As String
            Get
                Try 
                    Return CType(Me(Me.tableCardVak_POU_VAK.VOZR_MAXColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VOZR_MAX' in table 'CardVak_POU_VAK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCardVak_POU_VAK.VOZR_MAXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NAV() As String
            Get
                Try 
                    Return CType(Me(Me.tableCardVak_POU_VAK.NAVColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAV' in table 'CardVak_POU_VAK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCardVak_POU_VAK.NAVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JAZ() As String
            Get
                Try 
                    Return CType(Me(Me.tableCardVak_POU_VAK.JAZColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JAZ' in table 'CardVak_POU_VAK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCardVak_POU_VAK.JAZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VL_JAZ() As String
            Get
                Try 
                    Return CType(Me(Me.tableCardVak_POU_VAK.VL_JAZColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VL_JAZ' in table 'CardVak_POU_VAK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCardVak_POU_VAK.VL_JAZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PRIM() As String
            Get
                Try 
                    Return CType(Me(Me.tableCardVak_POU_VAK.PRIMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRIM' in table 'CardVak_POU_VAK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCardVak_POU_VAK.PRIMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DATEIZTVAK() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCardVak_POU_VAK.DATEIZTVAKColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DATEIZTVAK' in table 'CardVak_POU_VAK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCardVak_POU_VAK.DATEIZTVAKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DATEIZ() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCardVak_POU_VAK.DATEIZColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DATEIZ' in table 'CardVak_POU_VAK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCardVak_POU_VAK.DATEIZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GR_PRF() As String
            Get
                Try 
                    Return CType(Me(Me.tableCardVak_POU_VAK.GR_PRFColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GR_PRF' in table 'CardVak_POU_VAK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCardVak_POU_VAK.GR_PRFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PR_AUTO() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableCardVak_POU_VAK.PR_AUTOColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PR_AUTO' in table 'CardVak_POU_VAK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCardVak_POU_VAK.PR_AUTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INET() As SByte
            Get
                Try 
                    Return CType(Me(Me.tableCardVak_POU_VAK.INETColumn),SByte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INET' in table 'CardVak_POU_VAK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCardVak_POU_VAK.INETColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DATE_START() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCardVak_POU_VAK.DATE_STARTColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DATE_START' in table 'CardVak_POU_VAK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCardVak_POU_VAK.DATE_STARTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DATE_END() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCardVak_POU_VAK.DATE_ENDColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DATE_END' in table 'CardVak_POU_VAK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCardVak_POU_VAK.DATE_ENDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SROKCOD() As SByte
            Get
                Try 
                    Return CType(Me(Me.tableCardVak_POU_VAK.SROKCODColumn),SByte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SROKCOD' in table 'CardVak_POU_VAK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCardVak_POU_VAK.SROKCODColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NEWCOD() As String
            Get
                Try 
                    Return CType(Me(Me.tableCardVak_POU_VAK.NEWCODColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NEWCOD' in table 'CardVak_POU_VAK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCardVak_POU_VAK.NEWCODColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SYS() As String
            Get
                Try 
                    Return CType(Me(Me.tableCardVak_POU_VAK.SYSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SYS' in table 'CardVak_POU_VAK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCardVak_POU_VAK.SYSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LINE_VER() As ULong
            Get
                Return CType(Me(Me.tableCardVak_POU_VAK.LINE_VERColumn),ULong)
            End Get
            Set
                Me(Me.tableCardVak_POU_VAK.LINE_VERColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
