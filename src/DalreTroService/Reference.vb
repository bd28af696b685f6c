' Carries the results of asynchronous operations, one class per operation, each derived from
' AsyncCompletedEventArgs. When a call completes, its raw outputs reach the Friend constructor as
' an object array, together with the exception, the cancelled flag and the user state. The base
' class keeps the last three, and the class keeps the array. Every property getter first calls
' RaiseExceptionIfNecessary and then casts one fixed slot of the array to its declared type, so
' results can only be read from a call that neither failed nor was cancelled. Most holders read
' slot 0 as WDS_TORTEDEX or one of its nested tables; the update holders also read an
' error-message string from slot 1, and two holders read only strings.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace DalreTroService
    
    ''' <summary>
    ''' Holds five slots, all read as String and mapped by index, not by name: Result reads 0,
    ''' Param1 reads 1, Param3 reads 2, Param4 reads 3 and sReportServerURL reads 4. No property
    ''' reads a slot named Param2, so Param3 sits directly after Param1. With a four-element array,
    ''' Result through Param4 still work, but sReportServerURL throws IndexOutOfRangeException.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class HelloWorldCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Raw outputs in the order the properties expect. Only the constructor assigns this field.
        ''' The field holds the array the caller passed, not a copy of it, so later changes to that
        ''' array's elements show through the properties.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so only code in the same assembly can create one. Nothing checks the array here:
        ''' Nothing or a short array is accepted and fails only when a property reads a missing
        ''' slot.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' AsyncCompletedEventArgs stores these three values and exposes them as Error,
            ' Cancelled and UserState. RaiseExceptionIfNecessary relies on these values, so they
            ' must reach the base class.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                ' RaiseExceptionIfNecessary throws a TargetInvocationException wrapping Error when
                ' the operation failed, or else an InvalidOperationException when it was
                ' cancelled. Calling it first keeps the getter from touching the array in either
                ' case, and on success it returns so the slot can be read.
                Me.RaiseExceptionIfNecessary
                ' CType to String converts rather than only casting. A String passes through and
                ' Nothing stays Nothing. A convertible value such as the Integer 42 would come
                ' back as "42", and an object with no conversion to String raises
                ' InvalidCastException.
                Return CType(Me.results(0),String)
            End Get
        End Property
        
        ''' <summary>
        ''' Reads slot 1. The error check runs again on every access, so a failed call throws from
        ''' each of these getters, not only from Result.
        ''' </summary>
        Public ReadOnly Property Param1() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),String)
            End Get
        End Property
        
        ''' <summary>
        ''' Reads slot 2. The index alone decides which output comes back, so a new property must
        ''' pick the slot that matches the order of the array the constructor receives.
        ''' </summary>
        Public ReadOnly Property Param3() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(2),String)
            End Get
        End Property
        
        ''' <summary>
        ''' Reads slot 3; four elements is the shortest array this getter can work with.
        ''' </summary>
        Public ReadOnly Property Param4() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(3),String)
            End Get
        End Property
        
        ''' <summary>
        ''' Reads slot 4, the highest index in this class. The getter needs an array of at least
        ''' five elements; otherwise it throws IndexOutOfRangeException even after the error check
        ''' has passed.
        ''' </summary>
        Public ReadOnly Property sReportServerURL() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(4),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Holder with a single String read from slot 0, converted by the same CType rules as the
    ''' five-slot holder above. If the array is Nothing, Result throws NullReferenceException; if it
    ''' is empty, Result throws IndexOutOfRangeException.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class ReturnScalarCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Stores the array unchecked, so an empty or missing array is noticed only when Result is
        ''' read.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                ' The check runs before the index read, so a cancelled call reports
                ' InvalidOperationException even when the array is Nothing.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Returns the whole WDS_TORTEDEX dataset, not one table. Callers that bind a single table have to
    ''' take it out of the dataset themselves.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class uchet_infoFillFreeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 carries the dataset that Result returns. This class reads no other slot, so extra
        ''' elements are ignored.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' The cast needs the deserialized object to be this WDS_TORTEDEX type. Any other type in slot
        ''' 0 fails with InvalidCastException and does not return Nothing.
        ''' </summary>
        Public ReadOnly Property Result() As WDS_TORTEDEX
            Get
                ' Error and cancellation are checked before the cast, so the cast failure
                ' described above can only occur for a call that completed normally.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),WDS_TORTEDEX)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Returns only the uchet_info table, typed as the nested WDS_TORTEDEX.uchet_infoDataTable.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class uchet_infoFillByNPPCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' One slot is read, and its value must be the nested uchet_infoDataTable type.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Slot 0 must hold the table itself, not the WDS_TORTEDEX that contains it; a whole
        ''' dataset there fails the cast. A Nothing in slot 0 passes the cast and reaches the caller
        ''' as Nothing.
        ''' </summary>
        Public ReadOnly Property Result() As WDS_TORTEDEX.uchet_infoDataTable
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),WDS_TORTEDEX.uchet_infoDataTable)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Same shape and the same Result type as the by-NPP holder above, so code that binds a
    ''' uchet_infoDataTable can take either result unchanged.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class uchet_infoFillByNameCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Keeps the array for the single Result getter; only index 0 of it is ever read.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' The cast target must stay WDS_TORTEDEX.uchet_infoDataTable. A plain DataTable in slot 0
        ''' fails the cast.
        ''' </summary>
        Public ReadOnly Property Result() As WDS_TORTEDEX.uchet_infoDataTable
            Get
                Me.RaiseExceptionIfNecessary
                ' For example, a kadrvacDataTable in slot 0 fails here, although both are tables
                ' nested in WDS_TORTEDEX.
                Return CType(Me.results(0),WDS_TORTEDEX.uchet_infoDataTable)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' A third holder that returns the uchet_info table alone. Its getter matches the two above:
    ''' the error check, then slot 0 cast to WDS_TORTEDEX.uchet_infoDataTable.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class uchet_infoFillByVIDDEJTCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As WDS_TORTEDEX.uchet_infoDataTable
            Get
                Me.RaiseExceptionIfNecessary
                ' Returns Nothing when slot 0 is Nothing, and otherwise the same table object held
                ' in the array.
                Return CType(Me.results(0),WDS_TORTEDEX.uchet_infoDataTable)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Carries a kadrvac table as its one result. The holders below with the same Result type can
    ''' share consumer code with it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class kadrvacFillbyUIDCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Typed as WDS_TORTEDEX.kadrvacDataTable. The kadrvac holders that follow cast to this same
        ''' type.
        ''' </summary>
        Public ReadOnly Property Result() As WDS_TORTEDEX.kadrvacDataTable
            Get
                Me.RaiseExceptionIfNecessary
                ' The check runs first, then slot 0 is cast to kadrvacDataTable. A dataset or any
                ' other table type there throws InvalidCastException.
                Return CType(Me.results(0),WDS_TORTEDEX.kadrvacDataTable)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' The only holder typed to archiv_vacDataTable; slot 0 must be that nested table type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class archiv_vacFillbyNPPCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As WDS_TORTEDEX.archiv_vacDataTable
            Get
                Me.RaiseExceptionIfNecessary
                ' A cancelled or failed call throws from the check above before this cast is
                ' reached.
                Return CType(Me.results(0),WDS_TORTEDEX.archiv_vacDataTable)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Same single-slot layout and kadrvacDataTable target as the by-UID holder; the two differ
    ''' only in the operation they complete.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class kadrvacFillbyNPPCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As WDS_TORTEDEX.kadrvacDataTable
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),WDS_TORTEDEX.kadrvacDataTable)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' A further kadrvacDataTable holder. All three table-typed kadrvac holders read only slot 0
    ''' and ignore any other element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class kadrvacFillbyidvacansyCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As WDS_TORTEDEX.kadrvacDataTable
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),WDS_TORTEDEX.kadrvacDataTable)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Unlike the other kadrvac fills, this one returns the whole WDS_TORTEDEX dataset.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class kadrvacFillFreeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 here must hold a WDS_TORTEDEX, which sets this holder apart from the kadrvac
        ''' table holders above.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As WDS_TORTEDEX
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),WDS_TORTEDEX)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Returns the whole WDS_TORTEDEX for the modresreg fill. The table-typed modresreg result is
    ''' in the holder that follows.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class modresregFillFreeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As WDS_TORTEDEX
            Get
                Me.RaiseExceptionIfNecessary
                ' A Nothing in slot 0 comes back as Nothing; only a non-Nothing object of another
                ' type throws InvalidCastException.
                Return CType(Me.results(0),WDS_TORTEDEX)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Returns only the modresreg table, as WDS_TORTEDEX.modresregDataTable.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class modresregFillbyNPPCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds one slot; Result reads only index 0.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As WDS_TORTEDEX.modresregDataTable
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),WDS_TORTEDEX.modresregDataTable)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Returns the whole WDS_TORTEDEX. The two tabresume holders below return the nested
    ''' tabresumeDataTable instead.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class tabresumeFillFreeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As WDS_TORTEDEX
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),WDS_TORTEDEX)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Single-slot holder whose Result is WDS_TORTEDEX.tabresumeDataTable.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class tabresumeFillbyNPPCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As WDS_TORTEDEX.tabresumeDataTable
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),WDS_TORTEDEX.tabresumeDataTable)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Same Result type as the by-NPP tabresume holder just above, so both results can go to the
    ''' same table code.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class tabresumeFillbyCODREGCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As WDS_TORTEDEX.tabresumeDataTable
            Get
                Me.RaiseExceptionIfNecessary
                ' Slot 0 must hold a tabresumeDataTable. If the array is Nothing or empty, the
                ' read throws once the error check has passed.
                Return CType(Me.results(0),WDS_TORTEDEX.tabresumeDataTable)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' The only holder typed to archiv_resDataTable; slot 0 must hold that nested table.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class archiv_resFillbyCODREGCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As WDS_TORTEDEX.archiv_resDataTable
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),WDS_TORTEDEX.archiv_resDataTable)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Result here is the whole WDS_TORTEDEX, not an inyazresDataTable, so code written for the
    ''' inyazres table holders below cannot take this result as it is.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class resume_inyazres_sel_by_CODREGCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As WDS_TORTEDEX
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),WDS_TORTEDEX)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Returns the whole WDS_TORTEDEX; the table-typed inyaz result is in the next holder.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class inyazFillFreeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As WDS_TORTEDEX
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),WDS_TORTEDEX)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Single slot cast to WDS_TORTEDEX.inyazDataTable, the only holder with that Result type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class inyazFillByCODVACCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As WDS_TORTEDEX.inyazDataTable
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),WDS_TORTEDEX.inyazDataTable)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Returns the whole WDS_TORTEDEX, like the other FillFree holders except SprprfFillFree.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class inyazresFillFreeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As WDS_TORTEDEX
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),WDS_TORTEDEX)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Reads slot 0 as WDS_TORTEDEX.inyazresDataTable; the holder after it has the same Result
    ''' type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class inyazresFillByUIDCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As WDS_TORTEDEX.inyazresDataTable
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),WDS_TORTEDEX.inyazresDataTable)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Shares its Result type with the by-UID inyazres holder above, so one consumer can handle
    ''' both results.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class inyazresFillByCODRESCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As WDS_TORTEDEX.inyazresDataTable
            Get
                Me.RaiseExceptionIfNecessary
                ' The check throws before this cast for failed or cancelled calls; otherwise slot
                ' 0 must be an inyazresDataTable or Nothing.
                Return CType(Me.results(0),WDS_TORTEDEX.inyazresDataTable)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' This is the only holder in this file typed to WDS_CL and not WDS_TORTEDEX. Code that expects
    ''' WDS_TORTEDEX fails here with InvalidCastException.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class SprprfFillFreeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Only index 0 of this array is read, as WDS_CL.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As WDS_CL
            Get
                Me.RaiseExceptionIfNecessary
                ' A Nothing in slot 0 passes the cast and is returned as Nothing.
                Return CType(Me.results(0),WDS_CL)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Returns the whole WDS_TORTEDEX; the next holder returns only its datesved table.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class datesvedFillFreeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As WDS_TORTEDEX
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),WDS_TORTEDEX)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Single-slot holder cast to WDS_TORTEDEX.datesvedDataTable.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class datesvedFillbyNPPCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As WDS_TORTEDEX.datesvedDataTable
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),WDS_TORTEDEX.datesvedDataTable)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Two-slot layout: Result reads a kartorgDataTable from slot 0, and sErrorMessage reads a
    ''' String from slot 1. Each getter checks separately, so either one throws for a failed or
    ''' cancelled call, and a one-element array serves Result but makes sErrorMessage throw
    ''' IndexOutOfRangeException.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class KartorgTableUpdateCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As WDS_TORTEDEX.kartorgDataTable
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),WDS_TORTEDEX.kartorgDataTable)
            End Get
        End Property
        
        ''' <summary>
        ''' The check runs first, so this message can only be read from a call that completed
        ''' without exception or cancellation. It is the string carried in the results array, not
        ''' the exception held in Error.
        ''' </summary>
        Public ReadOnly Property sErrorMessage() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Same two-slot layout as the kartorg update holder, with slot 0 cast to uchet_infoDataTable.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class uchet_infoTableUpdateCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As WDS_TORTEDEX.uchet_infoDataTable
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),WDS_TORTEDEX.uchet_infoDataTable)
            End Get
        End Property
        
        Public ReadOnly Property sErrorMessage() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' The CType String conversion applies here too: Nothing comes back as Nothing, and
                ' a non-string value that can be converted comes back as its text.
                Return CType(Me.results(1),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Two slots again: a kadrvacDataTable in slot 0 and an error-message string in slot 1.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class KadrvacTableUpdateCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As WDS_TORTEDEX.kadrvacDataTable
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),WDS_TORTEDEX.kadrvacDataTable)
            End Get
        End Property
        
        Public ReadOnly Property sErrorMessage() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Two slots, but slot 0 holds the whole WDS_TORTEDEX dataset and not one table.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class UpdateUchetModResCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 holds the dataset and slot 1 the message. Both getters need at least two
        ''' elements.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As WDS_TORTEDEX
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),WDS_TORTEDEX)
            End Get
        End Property
        
        Public ReadOnly Property sErrorMessage() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Reads index 1 only after the error check. An array with only the dataset makes
                ' this getter throw IndexOutOfRangeException while Result still works.
                Return CType(Me.results(1),String)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class KadrvacUpdateCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Array read by two getters: index 0 as WDS_TORTEDEX and index 1 as String.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' The cast targets WDS_TORTEDEX, not kadrvacDataTable.
        ''' </summary>
        Public ReadOnly Property Result() As WDS_TORTEDEX
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),WDS_TORTEDEX)
            End Get
        End Property
        
        Public ReadOnly Property sErrorMessage() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Like the other message getters, the error check runs first, so a cancelled
                ' update throws InvalidOperationException here as well.
                Return CType(Me.results(1),String)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class uchet_infoHeaderUpdateCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 is read as the whole dataset and slot 1 as the message string; nothing else in
        ''' the array is used.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Slot 0 must be a WDS_TORTEDEX dataset, or the cast fails.
        ''' </summary>
        Public ReadOnly Property Result() As WDS_TORTEDEX
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),WDS_TORTEDEX)
            End Get
        End Property
        
        Public ReadOnly Property sErrorMessage() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Returns Nothing if slot 1 holds Nothing, so an empty message and a missing one
                ' are not the same value.
                Return CType(Me.results(1),String)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class modresregHeaderUpdateCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Two-slot holder: Result reads the whole dataset from slot 0, and sErrorMessage reads
        ''' slot 1.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Slot 0 must be a WDS_TORTEDEX dataset, or the cast fails.
        ''' </summary>
        Public ReadOnly Property Result() As WDS_TORTEDEX
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),WDS_TORTEDEX)
            End Get
        End Property
        
        Public ReadOnly Property sErrorMessage() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Slot 1 goes through the CType String conversion, not a plain cast.
                Return CType(Me.results(1),String)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class modresregUpdateCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same two-slot layout as the header update holder above, with the dataset in slot 0 and
        ''' the message in slot 1.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' The cast targets WDS_TORTEDEX.
        ''' </summary>
        Public ReadOnly Property Result() As WDS_TORTEDEX
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),WDS_TORTEDEX)
            End Get
        End Property
        
        Public ReadOnly Property sErrorMessage() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Each access re-runs the error check and re-reads slot 1. Nothing is cached, so a
                ' caller that changes the array sees its new value.
                Return CType(Me.results(1),String)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class modresregTableUpdateCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Two slots: slot 0 is cast to modresregDataTable, unlike the dataset-typed modresreg
        ''' update holders above, and slot 1 holds the message.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As WDS_TORTEDEX.modresregDataTable
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),WDS_TORTEDEX.modresregDataTable)
            End Get
        End Property
        
        Public ReadOnly Property sErrorMessage() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),String)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class tabresumeTableUpdateCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Two slots: a tabresumeDataTable in slot 0 and a message string in slot 1.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As WDS_TORTEDEX.tabresumeDataTable
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),WDS_TORTEDEX.tabresumeDataTable)
            End Get
        End Property
        
        Public ReadOnly Property sErrorMessage() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Reading the message needs a two-element array; a failed or cancelled call throws
                ' before the index is read.
                Return CType(Me.results(1),String)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class kartorgFillFreeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Keeps the array for Result, which reads only index 0.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Slot 0 must be a WDS_TORTEDEX dataset, or the cast fails with InvalidCastException.
        ''' </summary>
        Public ReadOnly Property Result() As WDS_TORTEDEX
            Get
                Me.RaiseExceptionIfNecessary
                ' A Nothing in slot 0 is returned as Nothing rather than throwing.
                Return CType(Me.results(0),WDS_TORTEDEX)
            End Get
        End Property
    End Class
    
End Namespace
