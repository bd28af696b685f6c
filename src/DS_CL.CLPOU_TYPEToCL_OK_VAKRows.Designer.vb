Option Strict Off
Option Explicit On

Partial Public Class DS_CL
    Inherits Global.System.Data.DataSet
    
    Partial Public Class sprprfRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNAME_KR_KNull()
            Me(Me.tablesprprf.NAME_KR_KColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPRSOSNull() As Boolean
            Return Me.IsNull(Me.tablesprprf.PRSOSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPRSOSNull()
            Me(Me.tablesprprf.PRSOSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDATEIZNull() As Boolean
            Return Me.IsNull(Me.tablesprprf.DATEIZColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDATEIZNull()
            Me(Me.tablesprprf.DATEIZColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOFTENNull() As Boolean
            Return Me.IsNull(Me.tablesprprf.OFTENColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOFTENNull()
            Me(Me.tablesprprf.OFTENColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class CLPOU_TYPERow
        Inherits Global.System.Data.DataRow
        
        Private tableCLPOU_TYPE As CLPOU_TYPEDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCLPOU_TYPE = CType(Me.Table,CLPOU_TYPEDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COD() As String
            Get
                Return CType(Me(Me.tableCLPOU_TYPE.CODColumn),String)
            End Get
            Set
                Me(Me.tableCLPOU_TYPE.CODColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NAME_RUS() As String
            Get
                Try 
                    Return CType(Me(Me.tableCLPOU_TYPE.NAME_RUSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAME_RUS' in table 'CLPOU_TYPE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLPOU_TYPE.NAME_RUSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NAME_KAZ() As String
            Get
                Try 
                    Return CType(Me(Me.tableCLPOU_TYPE.NAME_KAZColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAME_KAZ' in table 'CLPOU_TYPE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLPOU_TYPE.NAME_KAZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNAME_RUSNull() As Boolean
            Return Me.IsNull(Me.tableCLPOU_TYPE.NAME_RUSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNAME_RUSNull()
            Me(Me.tableCLPOU_TYPE.NAME_RUSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNAME_KAZNull() As Boolean
            Return Me.IsNull(Me.tableCLPOU_TYPE.NAME_KAZColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNAME_KAZNull()
            Me(Me.tableCLPOU_TYPE.NAME_KAZColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class CL_IRR_RESRow
        Inherits Global.System.Data.DataRow
        
        Private tableCL_IRR_RES As CL_IRR_RESDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCL_IRR_RES = CType(Me.Table,CL_IRR_RESDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IRR_RES() As String
            Get
                Return CType(Me(Me.tableCL_IRR_RES.IRR_RESColumn),String)
            End Get
            Set
                Me(Me.tableCL_IRR_RES.IRR_RESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODUOZ() As String
            Get
                Return CType(Me(Me.tableCL_IRR_RES.CODUOZColumn),String)
            End Get
            Set
                Me(Me.tableCL_IRR_RES.CODUOZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NAME_RUS() As String
            Get
                Try 
                    Return CType(Me(Me.tableCL_IRR_RES.NAME_RUSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAME_RUS' in table 'CL_IRR_RES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCL_IRR_RES.NAME_RUSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GOJOB() As String
            Get
                Try 
                    Return CType(Me(Me.tableCL_IRR_RES.GOJOBColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GOJOB' in table 'CL_IRR_RES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCL_IRR_RES.GOJOBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNAME_RUSNull() As Boolean
            Return Me.IsNull(Me.tableCL_IRR_RES.NAME_RUSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNAME_RUSNull()
            Me(Me.tableCL_IRR_RES.NAME_RUSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGOJOBNull() As Boolean
            Return Me.IsNull(Me.tableCL_IRR_RES.GOJOBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGOJOBNull()
            Me(Me.tableCL_IRR_RES.GOJOBColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class CL_IRR_VAKRow
        Inherits Global.System.Data.DataRow
        
        Private tableCL_IRR_VAK As CL_IRR_VAKDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCL_IRR_VAK = CType(Me.Table,CL_IRR_VAKDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IIR_VAK() As String
            Get
                Return CType(Me(Me.tableCL_IRR_VAK.IIR_VAKColumn),String)
            End Get
            Set
                Me(Me.tableCL_IRR_VAK.IIR_VAKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODUOZ() As String
            Get
                Return CType(Me(Me.tableCL_IRR_VAK.CODUOZColumn),String)
            End Get
            Set
                Me(Me.tableCL_IRR_VAK.CODUOZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NAME_RUS() As String
            Get
                Try 
                    Return CType(Me(Me.tableCL_IRR_VAK.NAME_RUSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAME_RUS' in table 'CL_IRR_VAK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCL_IRR_VAK.NAME_RUSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GOJOB() As String
            Get
                Try 
                    Return CType(Me(Me.tableCL_IRR_VAK.GOJOBColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GOJOB' in table 'CL_IRR_VAK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCL_IRR_VAK.GOJOBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNAME_RUSNull() As Boolean
            Return Me.IsNull(Me.tableCL_IRR_VAK.NAME_RUSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNAME_RUSNull()
            Me(Me.tableCL_IRR_VAK.NAME_RUSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGOJOBNull() As Boolean
            Return Me.IsNull(Me.tableCL_IRR_VAK.GOJOBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGOJOBNull()
            Me(Me.tableCL_IRR_VAK.GOJOBColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class CLKPU_TYPERow
        Inherits Global.System.Data.DataRow
        
        Private tableCLKPU_TYPE As CLKPU_TYPEDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCLKPU_TYPE = CType(Me.Table,CLKPU_TYPEDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COD() As String
            Get
                Return CType(Me(Me.tableCLKPU_TYPE.CODColumn),String)
            End Get
            Set
                Me(Me.tableCLKPU_TYPE.CODColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NAME_RUS() As String
            Get
                Try 
                    Return CType(Me(Me.tableCLKPU_TYPE.NAME_RUSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAME_RUS' in table 'CLKPU_TYPE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLKPU_TYPE.NAME_RUSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NAME_KAZ() As String
            Get
                Try 
                    Return CType(Me(Me.tableCLKPU_TYPE.NAME_KAZColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAME_KAZ' in table 'CLKPU_TYPE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCLKPU_TYPE.NAME_KAZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNAME_RUSNull() As Boolean
            Return Me.IsNull(Me.tableCLKPU_TYPE.NAME_RUSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNAME_RUSNull()
            Me(Me.tableCLKPU_TYPE.NAME_RUSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNAME_KAZNull() As Boolean
            Return Me.IsNull(Me.tableCLKPU_TYPE.NAME_KAZColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNAME_KAZNull()
            Me(Me.tableCLKPU_TYPE.NAME_KAZColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class CL_RSRow
        Inherits Global.System.Data.DataRow
        
        Private tableCL_RS As CL_RSDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCL_RS = CType(Me.Table,CL_RSDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RS_COD() As String
            Get
                Return CType(Me(Me.tableCL_RS.RS_CODColumn),String)
            End Get
            Set
                Me(Me.tableCL_RS.RS_CODColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODUOZ() As String
            Get
                Return CType(Me(Me.tableCL_RS.CODUOZColumn),String)
            End Get
            Set
                Me(Me.tableCL_RS.CODUOZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NAME_RUS() As String
            Get
                Try 
                    Return CType(Me(Me.tableCL_RS.NAME_RUSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAME_RUS' in table 'CL_RS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCL_RS.NAME_RUSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GOJOB() As String
            Get
                Try 
                    Return CType(Me(Me.tableCL_RS.GOJOBColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GOJOB' in table 'CL_RS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCL_RS.GOJOBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNAME_RUSNull() As Boolean
            Return Me.IsNull(Me.tableCL_RS.NAME_RUSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNAME_RUSNull()
            Me(Me.tableCL_RS.NAME_RUSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGOJOBNull() As Boolean
            Return Me.IsNull(Me.tableCL_RS.GOJOBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGOJOBNull()
            Me(Me.tableCL_RS.GOJOBColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class CL_VAO_VAKRow
        Inherits Global.System.Data.DataRow
        
        Private tableCL_VAO_VAK As CL_VAO_VAKDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCL_VAO_VAK = CType(Me.Table,CL_VAO_VAKDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VAO_VAK() As String
            Get
                Return CType(Me(Me.tableCL_VAO_VAK.VAO_VAKColumn),String)
            End Get
            Set
                Me(Me.tableCL_VAO_VAK.VAO_VAKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODUOZ() As String
            Get
                Return CType(Me(Me.tableCL_VAO_VAK.CODUOZColumn),String)
            End Get
            Set
                Me(Me.tableCL_VAO_VAK.CODUOZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NAME_RUS() As String
            Get
                Try 
                    Return CType(Me(Me.tableCL_VAO_VAK.NAME_RUSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAME_RUS' in table 'CL_VAO_VAK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCL_VAO_VAK.NAME_RUSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GOJOB() As String
            Get
                Try 
                    Return CType(Me(Me.tableCL_VAO_VAK.GOJOBColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GOJOB' in table 'CL_VAO_VAK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCL_VAO_VAK.GOJOBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNAME_RUSNull() As Boolean
            Return Me.IsNull(Me.tableCL_VAO_VAK.NAME_RUSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNAME_RUSNull()
            Me(Me.tableCL_VAO_VAK.NAME_RUSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGOJOBNull() As Boolean
            Return Me.IsNull(Me.tableCL_VAO_VAK.GOJOBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGOJOBNull()
            Me(Me.tableCL_VAO_VAK.GOJOBColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class CL_OK_VAKRow
        Inherits Global.System.Data.DataRow
        
        Private tableCL_OK_VAK As CL_OK_VAKDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCL_OK_VAK = CType(Me.Table,CL_OK_VAKDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OK_VAK() As String
            Get
                Return CType(Me(Me.tableCL_OK_VAK.OK_VAKColumn),String)
            End Get
            Set
                Me(Me.tableCL_OK_VAK.OK_VAKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODUOZ() As String
            Get
                Return CType(Me(Me.tableCL_OK_VAK.CODUOZColumn),String)
            End Get
            Set
                Me(Me.tableCL_OK_VAK.CODUOZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NAME_RUS() As String
            Get
                Try 
                    Return CType(Me(Me.tableCL_OK_VAK.NAME_RUSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAME_RUS' in table 'CL_OK_VAK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCL_OK_VAK.NAME_RUSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GOJOB() As String
            Get
                Try 
                    Return CType(Me(Me.tableCL_OK_VAK.GOJOBColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GOJOB' in table 'CL_OK_VAK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCL_OK_VAK.GOJOBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNAME_RUSNull() As Boolean
            Return Me.IsNull(Me.tableCL_OK_VAK.NAME_RUSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNAME_RUSNull()
            Me(Me.tableCL_OK_VAK.NAME_RUSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGOJOBNull() As Boolean
            Return Me.IsNull(Me.tableCL_OK_VAK.GOJOBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGOJOBNull()
            Me(Me.tableCL_OK_VAK.GOJOBColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class clczRow
        Inherits Global.System.Data.DataRow
        
        Private tableclcz As clczDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableclcz = CType(Me.Table,clczDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODUOZ() As String
            Get
                Return CType(Me(Me.tableclcz.CODUOZColumn),String)
            End Get
            Set
                Me(Me.tableclcz.CODUOZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NAME_KR_R() As String
            Get
                Try 
                    Return CType(Me(Me.tableclcz.NAME_KR_RColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAME_KR_R' in table 'clcz' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclcz.NAME_KR_RColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NAME_RUS() As String
            Get
                Try 
                    Return CType(Me(Me.tableclcz.NAME_RUSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAME_RUS' in table 'clcz' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclcz.NAME_RUSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NAME_KAZ() As String
            Get
                Try 
                    Return CType(Me(Me.tableclcz.NAME_KAZColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAME_KAZ' in table 'clcz' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclcz.NAME_KAZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OBL() As String
            Get
                Try 
                    Return CType(Me(Me.tableclcz.OBLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OBL' in table 'clcz' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclcz.OBLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DATEIZ() As Date
            Get
                Try 
                    Return CType(Me(Me.tableclcz.DATEIZColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DATEIZ' in table 'clcz' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclcz.DATEIZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property te() As String
            Get
                Try 
                    Return CType(Me(Me.tableclcz.teColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'te' in table 'clcz' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclcz.teColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property upsize_ts() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableclcz.upsize_tsColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'upsize_ts' in table 'clcz' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableclcz.upsize_tsColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
