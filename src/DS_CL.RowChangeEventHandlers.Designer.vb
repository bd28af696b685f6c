Option Strict Off
Option Explicit On

Partial Public Class DS_CL
    Inherits Global.System.Data.DataSet
    
    Public Delegate Sub CLPOU_TYPERowChangeEventHandler(ByVal sender As Object, ByVal e As CLPOU_TYPERowChangeEvent)
    
    Public Delegate Sub CLKPU_TYPERowChangeEventHandler(ByVal sender As Object, ByVal e As CLKPU_TYPERowChangeEvent)
    
    Public Delegate Sub CL_SPECRowChangeEventHandler(ByVal sender As Object, ByVal e As CL_SPECRowChangeEvent)
    
    Public Delegate Sub CL_VAO_VAKRowChangeEventHandler(ByVal sender As Object, ByVal e As CL_VAO_VAKRowChangeEvent)
    
    Public Delegate Sub CL_OK_VAKRowChangeEventHandler(ByVal sender As Object, ByVal e As CL_OK_VAKRowChangeEvent)
    
    Public Delegate Sub CL_CLASSRowChangeEventHandler(ByVal sender As Object, ByVal e As CL_CLASSRowChangeEvent)
    
    Public Delegate Sub cl_totalRowChangeEventHandler(ByVal sender As Object, ByVal e As cl_totalRowChangeEvent)
    
    Public Delegate Sub CL_IRR_VAKRowChangeEventHandler(ByVal sender As Object, ByVal e As CL_IRR_VAKRowChangeEvent)
    
    Public Delegate Sub clokedRowChangeEventHandler(ByVal sender As Object, ByVal e As clokedRowChangeEvent)
    
    Public Delegate Sub cldoljRowChangeEventHandler(ByVal sender As Object, ByVal e As cldoljRowChangeEvent)
    
    Public Delegate Sub CL_IRR_RESRowChangeEventHandler(ByVal sender As Object, ByVal e As CL_IRR_RESRowChangeEvent)
    
    Public Delegate Sub sprprfRowChangeEventHandler(ByVal sender As Object, ByVal e As sprprfRowChangeEvent)
    
    Public Delegate Sub MonthRowChangeEventHandler(ByVal sender As Object, ByVal e As MonthRowChangeEvent)
    
    Public Delegate Sub CL_RSRowChangeEventHandler(ByVal sender As Object, ByVal e As CL_RSRowChangeEvent)
    
    Public Delegate Sub clczRowChangeEventHandler(ByVal sender As Object, ByVal e As clczRowChangeEvent)
    
    Public Delegate Sub clstranRowChangeEventHandler(ByVal sender As Object, ByVal e As clstranRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class CL_OK_VAKRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As CL_OK_VAKRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As CL_OK_VAKRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As CL_OK_VAKRow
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
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class clczRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As clczRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As clczRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As clczRow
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
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class clstranRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As clstranRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As clstranRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As clstranRow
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
End Class
