Partial Public Class DS_CL
    Inherits Global.System.Data.DataSet
    
    Partial Public Class cl_totalRow
        Inherits Global.System.Data.DataRow
        
        Private tablecl_total As cl_totalDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecl_total = CType(Me.Table,cl_totalDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COD() As String
            Get
                Return CType(Me(Me.tablecl_total.CODColumn),String)
            End Get
            Set
                Me(Me.tablecl_total.CODColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODUOZ() As String
            Get
                Try 
                    Return CType(Me(Me.tablecl_total.CODUOZColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CODUOZ' in table 'cl_total' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecl_total.CODUOZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PREFIX() As String
            Get
                Try 
                    Return CType(Me(Me.tablecl_total.PREFIXColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PREFIX' in table 'cl_total' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecl_total.PREFIXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ORDERNUM() As String
            Get
                Try 
                    Return CType(Me(Me.tablecl_total.ORDERNUMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ORDERNUM' in table 'cl_total' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecl_total.ORDERNUMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SHORT_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tablecl_total.SHORT_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SHORT_NAME' in table 'cl_total' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecl_total.SHORT_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NAME_RUS() As String
            Get
                Try 
                    Return CType(Me(Me.tablecl_total.NAME_RUSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAME_RUS' in table 'cl_total' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecl_total.NAME_RUSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NAME_KAZ() As String
            Get
                Try 
                    Return CType(Me(Me.tablecl_total.NAME_KAZColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAME_KAZ' in table 'cl_total' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecl_total.NAME_KAZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PRIZN_ZAG() As Short
            Get
                Try 
                    Return CType(Me(Me.tablecl_total.PRIZN_ZAGColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRIZN_ZAG' in table 'cl_total' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecl_total.PRIZN_ZAGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DATEIZ() As Date
            Get
                Try 
                    Return CType(Me(Me.tablecl_total.DATEIZColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DATEIZ' in table 'cl_total' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecl_total.DATEIZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SYSNAME() As String
            Get
                Try 
                    Return CType(Me(Me.tablecl_total.SYSNAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SYSNAME' in table 'cl_total' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecl_total.SYSNAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property upsize_ts() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablecl_total.upsize_tsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'upsize_ts' in table 'cl_total' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecl_total.upsize_tsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCODUOZNull() As Boolean
            Return Me.IsNull(Me.tablecl_total.CODUOZColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCODUOZNull()
            Me(Me.tablecl_total.CODUOZColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPREFIXNull() As Boolean
            Return Me.IsNull(Me.tablecl_total.PREFIXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPREFIXNull()
            Me(Me.tablecl_total.PREFIXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsORDERNUMNull() As Boolean
            Return Me.IsNull(Me.tablecl_total.ORDERNUMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetORDERNUMNull()
            Me(Me.tablecl_total.ORDERNUMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSHORT_NAMENull() As Boolean
            Return Me.IsNull(Me.tablecl_total.SHORT_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSHORT_NAMENull()
            Me(Me.tablecl_total.SHORT_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNAME_RUSNull() As Boolean
            Return Me.IsNull(Me.tablecl_total.NAME_RUSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNAME_RUSNull()
            Me(Me.tablecl_total.NAME_RUSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNAME_KAZNull() As Boolean
            Return Me.IsNull(Me.tablecl_total.NAME_KAZColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNAME_KAZNull()
            Me(Me.tablecl_total.NAME_KAZColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPRIZN_ZAGNull() As Boolean
            Return Me.IsNull(Me.tablecl_total.PRIZN_ZAGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPRIZN_ZAGNull()
            Me(Me.tablecl_total.PRIZN_ZAGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDATEIZNull() As Boolean
            Return Me.IsNull(Me.tablecl_total.DATEIZColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDATEIZNull()
            Me(Me.tablecl_total.DATEIZColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSYSNAMENull() As Boolean
            Return Me.IsNull(Me.tablecl_total.SYSNAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSYSNAMENull()
            Me(Me.tablecl_total.SYSNAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isupsize_tsNull() As Boolean
            Return Me.IsNull(Me.tablecl_total.upsize_tsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setupsize_tsNull()
            Me(Me.tablecl_total.upsize_tsColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class clokedRow
        Inherits Global.System.Data.DataRow
        
        Private tablecloked As clokedDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecloked = CType(Me.Table,clokedDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CodOKED() As String
            Get
                Return CType(Me(Me.tablecloked.CodOKEDColumn),String)
            End Get
            Set
                Me(Me.tablecloked.CodOKEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SEC() As String
            Get
                Try 
                    Return CType(Me(Me.tablecloked.SECColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SEC' in table 'cloked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecloked.SECColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property name_oked() As String
            Get
                Try 
                    Return CType(Me(Me.tablecloked.name_okedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'name_oked' in table 'cloked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecloked.name_okedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property name_kaz() As String
            Get
                Try 
                    Return CType(Me(Me.tablecloked.name_kazColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'name_kaz' in table 'cloked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecloked.name_kazColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property upsize_ts() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tablecloked.upsize_tsColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'upsize_ts' in table 'cloked' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecloked.upsize_tsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSECNull() As Boolean
            Return Me.IsNull(Me.tablecloked.SECColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSECNull()
            Me(Me.tablecloked.SECColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isname_okedNull() As Boolean
            Return Me.IsNull(Me.tablecloked.name_okedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setname_okedNull()
            Me(Me.tablecloked.name_okedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isname_kazNull() As Boolean
            Return Me.IsNull(Me.tablecloked.name_kazColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setname_kazNull()
            Me(Me.tablecloked.name_kazColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isupsize_tsNull() As Boolean
            Return Me.IsNull(Me.tablecloked.upsize_tsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setupsize_tsNull()
            Me(Me.tablecloked.upsize_tsColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MonthRow
        Inherits Global.System.Data.DataRow
        
        Private tableMonth As MonthDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMonth = CType(Me.Table,MonthDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NMonth() As Integer
            Get
                Return CType(Me(Me.tableMonth.NMonthColumn),Integer)
            End Get
            Set
                Me(Me.tableMonth.NMonthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MonthName() As String
            Get
                Try 
                    Return CType(Me(Me.tableMonth.MonthNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MonthName' in table 'Month' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMonth.MonthNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MonthName1() As String
            Get
                Try 
                    Return CType(Me(Me.tableMonth.MonthName1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MonthName1' in table 'Month' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMonth.MonthName1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMonthNameNull() As Boolean
            Return Me.IsNull(Me.tableMonth.MonthNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMonthNameNull()
            Me(Me.tableMonth.MonthNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMonthName1Null() As Boolean
            Return Me.IsNull(Me.tableMonth.MonthName1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMonthName1Null()
            Me(Me.tableMonth.MonthName1Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class CL_SPECRow
        Inherits Global.System.Data.DataRow
        
        Private tableCL_SPEC As CL_SPECDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCL_SPEC = CType(Me.Table,CL_SPECDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NUMPP() As String
            Get
                Try 
                    Return CType(Me(Me.tableCL_SPEC.NUMPPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NUMPP' in table 'CL_SPEC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCL_SPEC.NUMPPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PREFIX() As String
            Get
                Try 
                    Return CType(Me(Me.tableCL_SPEC.PREFIXColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PREFIX' in table 'CL_SPEC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCL_SPEC.PREFIXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODMSKO() As String
            Get
                Try 
                    Return CType(Me(Me.tableCL_SPEC.CODMSKOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CODMSKO' in table 'CL_SPEC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCL_SPEC.CODMSKOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODGKZ() As String
            Get
                Try 
                    Return CType(Me(Me.tableCL_SPEC.CODGKZColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CODGKZ' in table 'CL_SPEC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCL_SPEC.CODGKZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODSPEC() As String
            Get
                Return CType(Me(Me.tableCL_SPEC.CODSPECColumn),String)
            End Get
            Set
                Me(Me.tableCL_SPEC.CODSPECColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NAMESPEC_R() As String
            Get
                Try 
                    Return CType(Me(Me.tableCL_SPEC.NAMESPEC_RColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAMESPEC_R' in table 'CL_SPEC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCL_SPEC.NAMESPEC_RColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NAMEKVAL_R() As String
            Get
                Try 
                    Return CType(Me(Me.tableCL_SPEC.NAMEKVAL_RColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAMEKVAL_R' in table 'CL_SPEC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCL_SPEC.NAMEKVAL_RColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NAMESPEC_K() As String
            Get
                Try 
                    Return CType(Me(Me.tableCL_SPEC.NAMESPEC_KColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAMESPEC_K' in table 'CL_SPEC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCL_SPEC.NAMESPEC_KColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NAMEKVAL_K() As String
            Get
                Try 
                    Return CType(Me(Me.tableCL_SPEC.NAMEKVAL_KColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAMEKVAL_K' in table 'CL_SPEC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCL_SPEC.NAMEKVAL_KColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PRIM() As String
            Get
                Try 
                    Return CType(Me(Me.tableCL_SPEC.PRIMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRIM' in table 'CL_SPEC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCL_SPEC.PRIMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNUMPPNull() As Boolean
            Return Me.IsNull(Me.tableCL_SPEC.NUMPPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNUMPPNull()
            Me(Me.tableCL_SPEC.NUMPPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPREFIXNull() As Boolean
            Return Me.IsNull(Me.tableCL_SPEC.PREFIXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPREFIXNull()
            Me(Me.tableCL_SPEC.PREFIXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCODMSKONull() As Boolean
            Return Me.IsNull(Me.tableCL_SPEC.CODMSKOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCODMSKONull()
            Me(Me.tableCL_SPEC.CODMSKOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCODGKZNull() As Boolean
            Return Me.IsNull(Me.tableCL_SPEC.CODGKZColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCODGKZNull()
            Me(Me.tableCL_SPEC.CODGKZColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNAMESPEC_RNull() As Boolean
            Return Me.IsNull(Me.tableCL_SPEC.NAMESPEC_RColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNAMESPEC_RNull()
            Me(Me.tableCL_SPEC.NAMESPEC_RColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNAMEKVAL_RNull() As Boolean
            Return Me.IsNull(Me.tableCL_SPEC.NAMEKVAL_RColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNAMEKVAL_RNull()
            Me(Me.tableCL_SPEC.NAMEKVAL_RColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNAMESPEC_KNull() As Boolean
            Return Me.IsNull(Me.tableCL_SPEC.NAMESPEC_KColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNAMESPEC_KNull()
            Me(Me.tableCL_SPEC.NAMESPEC_KColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNAMEKVAL_KNull() As Boolean
            Return Me.IsNull(Me.tableCL_SPEC.NAMEKVAL_KColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNAMEKVAL_KNull()
            Me(Me.tableCL_SPEC.NAMEKVAL_KColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPRIMNull() As Boolean
            Return Me.IsNull(Me.tableCL_SPEC.PRIMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPRIMNull()
            Me(Me.tableCL_SPEC.PRIMColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class cldoljRow
        Inherits Global.System.Data.DataRow
        
        Private tablecldolj As cldoljDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecldolj = CType(Me.Table,cldoljDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COD() As String
            Get
                Return CType(Me(Me.tablecldolj.CODColumn),String)
            End Get
            Set
                Me(Me.tablecldolj.CODColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NAIM() As String
            Get
                Try 
                    Return CType(Me(Me.tablecldolj.NAIMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAIM' in table 'cldolj' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecldolj.NAIMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNAIMNull() As Boolean
            Return Me.IsNull(Me.tablecldolj.NAIMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNAIMNull()
            Me(Me.tablecldolj.NAIMColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class sprprfRow
        Inherits Global.System.Data.DataRow
        
        Private tablesprprf As sprprfDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesprprf = CType(Me.Table,sprprfDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COD() As String
            Get
                Return CType(Me(Me.tablesprprf.CODColumn),String)
            End Get
            Set
                Me(Me.tablesprprf.CODColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TEXT_R() As String
            Get
                Try 
                    Return CType(Me(Me.tablesprprf.TEXT_RColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TEXT_R' in table 'sprprf' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesprprf.TEXT_RColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TEXT_K() As String
            Get
                Try 
                    Return CType(Me(Me.tablesprprf.TEXT_KColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TEXT_K' in table 'sprprf' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesprprf.TEXT_KColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NAME_KR_R() As String
            Get
                Try 
                    Return CType(Me(Me.tablesprprf.NAME_KR_RColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAME_KR_R' in table 'sprprf' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesprprf.NAME_KR_RColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NAME_KR_K() As String
            Get
                Try 
                    Return CType(Me(Me.tablesprprf.NAME_KR_KColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAME_KR_K' in table 'sprprf' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesprprf.NAME_KR_KColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PRSOS() As String
            Get
                Try 
                    Return CType(Me(Me.tablesprprf.PRSOSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRSOS' in table 'sprprf' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesprprf.PRSOSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DATEIZ() As Date
            Get
                Try 
                    Return CType(Me(Me.tablesprprf.DATEIZColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DATEIZ' in table 'sprprf' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesprprf.DATEIZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OFTEN() As Short
            Get
                Try 
                    Return CType(Me(Me.tablesprprf.OFTENColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OFTEN' in table 'sprprf' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesprprf.OFTENColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTEXT_RNull() As Boolean
            Return Me.IsNull(Me.tablesprprf.TEXT_RColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTEXT_RNull()
            Me(Me.tablesprprf.TEXT_RColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTEXT_KNull() As Boolean
            Return Me.IsNull(Me.tablesprprf.TEXT_KColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTEXT_KNull()
            Me(Me.tablesprprf.TEXT_KColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNAME_KR_RNull() As Boolean
            Return Me.IsNull(Me.tablesprprf.NAME_KR_RColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNAME_KR_RNull()
            Me(Me.tablesprprf.NAME_KR_RColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNAME_KR_KNull() As Boolean
            Return Me.IsNull(Me.tablesprprf.NAME_KR_KColumn)
        End Function
        
    End Class
    
End Class
