' Carries the outcome of asynchronous web service calls to their completion handlers. Each
' event-args class derives from AsyncCompletedEventArgs, passes the error, the cancellation flag
' and the caller state to the base, and keeps the raw result values in an object array whose fixed
' slots its typed properties read back. Every property getter first calls
' RaiseExceptionIfNecessary, so a failed or cancelled call surfaces as an exception on read
' instead of as missing data. The delegates give each operation a handler signature of sender plus
' its matching event-args type. Constructors are Friend, so only code in this assembly can build
' these arguments.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace DalreTroService
    
    ''' <summary>
    ''' GeneratedCodeAttribute marks the class as tool output, DesignerCategoryAttribute("code")
    ''' makes the designer open it as code rather than as a component surface, and
    ''' DebuggerStepThroughAttribute makes the debugger step over these members instead of into
    ''' them; the same three attributes sit on each event-args class here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class KartorgUpdateCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 holds the returned WDS_TORTEDEX and slot 1 holds sErrorMessage. Both properties
        ''' depend on this order, so a proxy that builds this array must keep it.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Builds the arguments for one completed call. The array is not checked here, so a results
        ''' array shorter than two slots, or Nothing, only fails later, when Result or sErrorMessage
        ''' indexes it and throws IndexOutOfRangeException or NullReferenceException.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base keeps exception as Error, cancelled as Cancelled and userState as
            ' UserState; these are what RaiseExceptionIfNecessary checks before any result slot is
            ' touched.
            MyBase.New(exception, cancelled, userState)
            ' Stores the array reference itself, not a copy, so any later change the creator makes
            ' to that array is what the getters will see.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As WDS_TORTEDEX
            Get
                ' With Error set, this throws a TargetInvocationException that wraps it;
                ' otherwise, with Cancelled true, it throws an InvalidOperationException. Either
                ' way slot 0 is never read, so handlers should test e.Error and e.Cancelled before
                ' using Result.
                Me.RaiseExceptionIfNecessary
                ' Example: results = {t, "x"}, exception Nothing and cancelled False return t. A
                ' slot holding an object that cannot convert to WDS_TORTEDEX fails here on each
                ' read, not in the constructor, because the array is only examined on access.
                Return CType(Me.results(0),WDS_TORTEDEX)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property sErrorMessage() As String
            Get
                ' Same guard as Result, so the service's error text cannot be read after a failed
                ' or cancelled call; it is available only when the call itself completed.
                Me.RaiseExceptionIfNecessary
                ' With Option Strict Off, CType from Object to String performs a runtime
                ' conversion, so a non-string value such as a number in slot 1 comes back as its
                ' text form, and Nothing comes back as Nothing.
                Return CType(Me.results(1),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class uchet_infoUpdateCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same layout as KartorgUpdateCompletedEventArgs: slot 0 is the WDS_TORTEDEX result, slot 1
        ''' is sErrorMessage.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Same contract as the Kartorg constructor: results needs slots 0 and 1, while the
        ''' exception, the cancellation flag and the user state go to the base for the getters'
        ''' guard.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Keeps the caller's array reference, so the getters read whatever that array holds at
            ' the moment of access.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As WDS_TORTEDEX
            Get
                ' Throws before reading slot 0 when the call failed or was cancelled; a cancelled
                ' call with a fully populated results array still throws here.
                Me.RaiseExceptionIfNecessary
                ' Any conversion failure of slot 0 surfaces on every read of Result, not at
                ' construction.
                Return CType(Me.results(0),WDS_TORTEDEX)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property sErrorMessage() As String
            Get
                ' The base checks Error before Cancelled, so a call that both failed and was
                ' cancelled reports the failure.
                Me.RaiseExceptionIfNecessary
                ' Slot 1 is read independently of slot 0, so a handler can read sErrorMessage
                ' without touching Result, provided the guard passed.
                Return CType(Me.results(1),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class TabResumeUpdateCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 is the WDS_TORTEDEX result and slot 1 is sErrorMessage, matching the other update
        ''' event args.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Constructed the same way as the other update event args; the array is not validated
        ''' here, so length or type problems appear only when a property is read.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' The array reference is shared with the creator rather than copied.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As WDS_TORTEDEX
            Get
                ' Example: with an exception passed and results Nothing, the guard throws first,
                ' so the Nothing array is never indexed and no NullReferenceException occurs.
                Me.RaiseExceptionIfNecessary
                ' Reads slot 0 only; slot 1 is exposed separately through sErrorMessage.
                Return CType(Me.results(0),WDS_TORTEDEX)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property sErrorMessage() As String
            Get
                ' Throws on failure or cancellation before slot 1 is examined.
                Me.RaiseExceptionIfNecessary
                ' The same runtime String conversion applies as in the other classes, so
                ' non-string slot values come back as text.
                Return CType(Me.results(1),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class CL_TOTALFillByCODUOZ_PREFIXCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Only slot 0 is read, by Result, as a WDS_CL.cl_totalDataTable; this class exposes no
        ''' error-message slot, so any further array elements are ignored.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Unlike the update event args, this needs only one slot in results; an empty or Nothing
        ''' array makes Result throw on read rather than here.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Error, Cancelled and UserState are set on the base for the guard in Result.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As WDS_CL.cl_totalDataTable
            Get
                ' A failed or cancelled fill throws here instead of handing back a missing or
                ' partly filled table.
                Me.RaiseExceptionIfNecessary
                ' Example: results = {tbl} with exception Nothing and cancelled False returns tbl;
                ' the same array with cancelled True throws InvalidOperationException instead.
                Return CType(Me.results(0),WDS_CL.cl_totalDataTable)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub CL_TOTALFillByCODUOZ_PREFIXCompletedEventHandler(ByVal sender As Object, ByVal e As CL_TOTALFillByCODUOZ_PREFIXCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub HelloWorldCompletedEventHandler(ByVal sender As Object, ByVal e As HelloWorldCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub KadrvacTableUpdateCompletedEventHandler(ByVal sender As Object, ByVal e As KadrvacTableUpdateCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub KadrvacUpdateCompletedEventHandler(ByVal sender As Object, ByVal e As KadrvacUpdateCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub KartorgTableUpdateCompletedEventHandler(ByVal sender As Object, ByVal e As KartorgTableUpdateCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub KartorgUpdateCompletedEventHandler(ByVal sender As Object, ByVal e As KartorgUpdateCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub ReturnScalarCompletedEventHandler(ByVal sender As Object, ByVal e As ReturnScalarCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub SprprfFillFreeCompletedEventHandler(ByVal sender As Object, ByVal e As SprprfFillFreeCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub TabResumeUpdateCompletedEventHandler(ByVal sender As Object, ByVal e As TabResumeUpdateCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub UpdateUchetModResCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateUchetModResCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub archiv_resFillbyCODREGCompletedEventHandler(ByVal sender As Object, ByVal e As archiv_resFillbyCODREGCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub archiv_vacFillbyNPPCompletedEventHandler(ByVal sender As Object, ByVal e As archiv_vacFillbyNPPCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub datesvedFillFreeCompletedEventHandler(ByVal sender As Object, ByVal e As datesvedFillFreeCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub datesvedFillbyNPPCompletedEventHandler(ByVal sender As Object, ByVal e As datesvedFillbyNPPCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub inyazFillByCODVACCompletedEventHandler(ByVal sender As Object, ByVal e As inyazFillByCODVACCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub inyazFillFreeCompletedEventHandler(ByVal sender As Object, ByVal e As inyazFillFreeCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub inyazresFillByCODRESCompletedEventHandler(ByVal sender As Object, ByVal e As inyazresFillByCODRESCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub inyazresFillByUIDCompletedEventHandler(ByVal sender As Object, ByVal e As inyazresFillByUIDCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub inyazresFillFreeCompletedEventHandler(ByVal sender As Object, ByVal e As inyazresFillFreeCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub kadrvacFillFreeCompletedEventHandler(ByVal sender As Object, ByVal e As kadrvacFillFreeCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub kadrvacFillbyNPPCompletedEventHandler(ByVal sender As Object, ByVal e As kadrvacFillbyNPPCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub kadrvacFillbyUIDCompletedEventHandler(ByVal sender As Object, ByVal e As kadrvacFillbyUIDCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub kadrvacFillbyidvacansyCompletedEventHandler(ByVal sender As Object, ByVal e As kadrvacFillbyidvacansyCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub kartorgFillFreeCompletedEventHandler(ByVal sender As Object, ByVal e As kartorgFillFreeCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub modresregFillFreeCompletedEventHandler(ByVal sender As Object, ByVal e As modresregFillFreeCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub modresregFillbyNPPCompletedEventHandler(ByVal sender As Object, ByVal e As modresregFillbyNPPCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub modresregHeaderUpdateCompletedEventHandler(ByVal sender As Object, ByVal e As modresregHeaderUpdateCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub modresregTableUpdateCompletedEventHandler(ByVal sender As Object, ByVal e As modresregTableUpdateCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub modresregUpdateCompletedEventHandler(ByVal sender As Object, ByVal e As modresregUpdateCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub resume_inyazres_sel_by_CODREGCompletedEventHandler(ByVal sender As Object, ByVal e As resume_inyazres_sel_by_CODREGCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub tabresumeFillFreeCompletedEventHandler(ByVal sender As Object, ByVal e As tabresumeFillFreeCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub tabresumeFillbyCODREGCompletedEventHandler(ByVal sender As Object, ByVal e As tabresumeFillbyCODREGCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub tabresumeFillbyNPPCompletedEventHandler(ByVal sender As Object, ByVal e As tabresumeFillbyNPPCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub tabresumeTableUpdateCompletedEventHandler(ByVal sender As Object, ByVal e As tabresumeTableUpdateCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub uchet_infoFillByNPPCompletedEventHandler(ByVal sender As Object, ByVal e As uchet_infoFillByNPPCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub uchet_infoFillByNameCompletedEventHandler(ByVal sender As Object, ByVal e As uchet_infoFillByNameCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub uchet_infoFillByVIDDEJTCompletedEventHandler(ByVal sender As Object, ByVal e As uchet_infoFillByVIDDEJTCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub uchet_infoFillFreeCompletedEventHandler(ByVal sender As Object, ByVal e As uchet_infoFillFreeCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub uchet_infoHeaderUpdateCompletedEventHandler(ByVal sender As Object, ByVal e As uchet_infoHeaderUpdateCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub uchet_infoTableUpdateCompletedEventHandler(ByVal sender As Object, ByVal e As uchet_infoTableUpdateCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub uchet_infoUpdateCompletedEventHandler(ByVal sender As Object, ByVal e As uchet_infoUpdateCompletedEventArgs)
    
End Namespace
