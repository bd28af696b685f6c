Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace DalreTroService
    
    ''' <summary>
    ''' Wraps a SOAP web service as a client class. Each remote operation gets a blocking method
    ''' that calls Invoke and casts the returned object array, plus a pair of ...Async overloads
    ''' that call InvokeAsync and later raise a matching ...Completed event. The blocking methods
    ''' return WDS_TORTEDEX or WDS_CL datasets, single typed tables, or strings. Any ByRef values
    ''' are copied back from the slots after index 0 of the results array. Each asynchronous
    ''' operation keeps one SendOrPostCallback field, created on first use and then reused, which
    ''' turns InvokeCompletedEventArgs into that operation's own event-args type. The constructor
    ''' takes the endpoint from application settings, and the shadowed Url and UseDefaultCredentials
    ''' properties share a private flag that decides whether default credentials stay on when the
    ''' address moves between a local high-port host and any other host.
    ''' </summary>
    <System.Web.Services.WebServiceBindingAttribute(Name:="DalreTroSoap", [Namespace]:="http://www.tortedex.gov.kz/"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class DalreTro
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Callback handed to InvokeAsync for HelloWorld. It is Nothing until HelloWorldAsync first
        ''' runs and is reused after that, so every HelloWorld completion goes through
        ''' OnHelloWorldOperationCompleted.
        ''' </summary>
        Private HelloWorldOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Same lazy pattern for ReturnScalar: the callback is built on the first ReturnScalarAsync
        ''' call, never cleared, and shared by all later calls on this instance.
        ''' </summary>
        Private ReturnScalarOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Each ...OperationCompleted field below is assigned in exactly one ...Async method and
        ''' points at the On... handler of the same base name. Pointing one at another operation's
        ''' handler would raise the wrong event with the wrong event-args type.
        ''' </summary>
        Private uchet_infoFillFreeOperationCompleted As System.Threading.SendOrPostCallback
        
        Private uchet_infoFillByNPPOperationCompleted As System.Threading.SendOrPostCallback
        
        Private uchet_infoFillByNameOperationCompleted As System.Threading.SendOrPostCallback
        
        Private uchet_infoFillByVIDDEJTOperationCompleted As System.Threading.SendOrPostCallback
        
        Private kadrvacFillbyUIDOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Belongs to the archive vacancy lookup, which returns archiv_vacDataTable rather than
        ''' kadrvacDataTable, so its handler builds archiv_vacFillbyNPPCompletedEventArgs.
        ''' </summary>
        Private archiv_vacFillbyNPPOperationCompleted As System.Threading.SendOrPostCallback
        
        Private kadrvacFillbyNPPOperationCompleted As System.Threading.SendOrPostCallback
        
        Private kadrvacFillbyidvacansyOperationCompleted As System.Threading.SendOrPostCallback
        
        Private kadrvacFillFreeOperationCompleted As System.Threading.SendOrPostCallback
        
        Private modresregFillFreeOperationCompleted As System.Threading.SendOrPostCallback
        
        Private modresregFillbyNPPOperationCompleted As System.Threading.SendOrPostCallback
        
        Private tabresumeFillFreeOperationCompleted As System.Threading.SendOrPostCallback
        
        Private tabresumeFillbyNPPOperationCompleted As System.Threading.SendOrPostCallback
        
        Private tabresumeFillbyCODREGOperationCompleted As System.Threading.SendOrPostCallback
        
        Private archiv_resFillbyCODREGOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for the one CODREG lookup whose result is a whole WDS_TORTEDEX dataset instead
        ''' of a single table.
        ''' </summary>
        Private resume_inyazres_sel_by_CODREGOperationCompleted As System.Threading.SendOrPostCallback
        
        Private inyazFillFreeOperationCompleted As System.Threading.SendOrPostCallback
        
        Private inyazFillByCODVACOperationCompleted As System.Threading.SendOrPostCallback
        
        Private inyazresFillFreeOperationCompleted As System.Threading.SendOrPostCallback
        
        Private inyazresFillByUIDOperationCompleted As System.Threading.SendOrPostCallback
        
        Private inyazresFillByCODRESOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for the only free-expression reader whose blocking form returns WDS_CL.
        ''' </summary>
        Private SprprfFillFreeOperationCompleted As System.Threading.SendOrPostCallback
        
        Private datesvedFillFreeOperationCompleted As System.Threading.SendOrPostCallback
        
        Private datesvedFillbyNPPOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callbacks from here to the end of the list belong mostly to write operations. Their
        ''' completion results carry the returned data at index 0 and the server's sErrorMessage at
        ''' index 1.
        ''' </summary>
        Private KartorgTableUpdateOperationCompleted As System.Threading.SendOrPostCallback
        
        Private uchet_infoTableUpdateOperationCompleted As System.Threading.SendOrPostCallback
        
        Private KadrvacTableUpdateOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UpdateUchetModResOperationCompleted As System.Threading.SendOrPostCallback
        
        Private KadrvacUpdateOperationCompleted As System.Threading.SendOrPostCallback
        
        Private uchet_infoHeaderUpdateOperationCompleted As System.Threading.SendOrPostCallback
        
        Private modresregHeaderUpdateOperationCompleted As System.Threading.SendOrPostCallback
        
        Private modresregUpdateOperationCompleted As System.Threading.SendOrPostCallback
        
        Private modresregTableUpdateOperationCompleted As System.Threading.SendOrPostCallback
        
        Private tabresumeTableUpdateOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Read-side callback placed among the writers; kartorgFillFree still has the
        ''' single-argument shape of the other free-expression readers.
        ''' </summary>
        Private kartorgFillFreeOperationCompleted As System.Threading.SendOrPostCallback
        
        Private KartorgUpdateOperationCompleted As System.Threading.SendOrPostCallback
        
        Private uchet_infoUpdateOperationCompleted As System.Threading.SendOrPostCallback
        
        Private TabResumeUpdateOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Last completion field. Its operation is the only one in the class that returns a table
        ''' nested in WDS_CL.
        ''' </summary>
        Private CL_TOTALFillByCODUOZ_PREFIXOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' True once a caller has set UseDefaultCredentials through this class, or once the
        ''' constructor has found a non-local URL. While it is False, the Url setter may switch
        ''' default credentials off by itself. Example: a client built against localhost port 8080
        ''' starts with False, so later pointing Url at a remote host drops default credentials.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        ''' <summary>
        ''' Points the client at the address stored in application settings and chooses the starting
        ''' credential mode from that address alone.
        ''' </summary>
        Public Sub New()
            MyBase.New
            ' This assignment goes through the shadowed Url setter. The setter's credential test
            ' reads the base URL as it stood before the assignment, and
            ' IsLocalFileSystemWebService returns False for Nothing or an empty string, so nothing
            ' is switched off here.
            Me.Url = My.MySettings.Default.PelreTec_DalreTroService_DalreTro
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' Turns on the process's default credentials for a local endpoint. This goes
                ' through the shadowed setter, which also sets the explicit flag to True.
                Me.UseDefaultCredentials = true
                ' This line must come after the one above. It undoes the flag that the setter just
                ' raised, recording that the credentials were chosen automatically so the Url
                ' setter may drop them later. If the two lines were swapped, the flag would end up
                ' True and the automatic switch-off could never happen.
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' A non-local address leaves UseDefaultCredentials at the base default and locks
                ' it. From here on, the Url setter never changes credentials for this instance.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Declared Shadows, not Overrides. The credential check runs only when Url is assigned
        ''' through a reference typed as this class; an assignment through a SoapHttpClientProtocol
        ''' reference goes straight to the base setter and skips it.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' Drops automatically chosen credentials when the client moves from a local
                ' address to a non-local one. Example: the base is localhost:8080, the flag is
                ' False and the new value is a remote host, so all three tests pass and
                ' credentials go off. A new value of localhost:9000 fails the third test and keeps
                ' them.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Written through MyBase so the flag stays False. The setter only ever turns
                    ' credentials off; moving back to a local address later does not turn them on
                    ' again.
                    MyBase.UseDefaultCredentials = false
                End If
                ' Stored after the test, because the test needs the old address still held in
                ' MyBase.Url.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Shadowed so that any assignment by a caller, True or False, records that the caller
        ''' chose the credential mode.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                ' Once this runs, the Url setter leaves credentials alone no matter which
                ' addresses follow.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        ''' <summary>
        ''' Raised by OnHelloWorldOperationCompleted after a HelloWorldAsync call ends. VB backs the
        ''' event with the hidden field HelloWorldCompletedEvent, which that handler tests for
        ''' Nothing before raising.
        ''' </summary>
        Public Event HelloWorldCompleted As HelloWorldCompletedEventHandler
        
        Public Event ReturnScalarCompleted As ReturnScalarCompletedEventHandler
        
        ''' <summary>
        ''' Every ...Completed event from here on pairs with one ...Async method and one
        ''' On...OperationCompleted handler of the same base name. Its event-args type receives the
        ''' same Results array that the blocking method would cast.
        ''' </summary>
        Public Event uchet_infoFillFreeCompleted As uchet_infoFillFreeCompletedEventHandler
        
        Public Event uchet_infoFillByNPPCompleted As uchet_infoFillByNPPCompletedEventHandler
        
        Public Event uchet_infoFillByNameCompleted As uchet_infoFillByNameCompletedEventHandler
        
        Public Event uchet_infoFillByVIDDEJTCompleted As uchet_infoFillByVIDDEJTCompletedEventHandler
        
        ''' <summary>
        ''' The three kadrvac lookup events that follow share a result table type but not an
        ''' event-args type, so a handler for one cannot be attached to another.
        ''' </summary>
        Public Event kadrvacFillbyUIDCompleted As kadrvacFillbyUIDCompletedEventHandler
        
        Public Event archiv_vacFillbyNPPCompleted As archiv_vacFillbyNPPCompletedEventHandler
        
        Public Event kadrvacFillbyNPPCompleted As kadrvacFillbyNPPCompletedEventHandler
        
        Public Event kadrvacFillbyidvacansyCompleted As kadrvacFillbyidvacansyCompletedEventHandler
        
        Public Event kadrvacFillFreeCompleted As kadrvacFillFreeCompletedEventHandler
        
        Public Event modresregFillFreeCompleted As modresregFillFreeCompletedEventHandler
        
        Public Event modresregFillbyNPPCompleted As modresregFillbyNPPCompletedEventHandler
        
        Public Event tabresumeFillFreeCompleted As tabresumeFillFreeCompletedEventHandler
        
        Public Event tabresumeFillbyNPPCompleted As tabresumeFillbyNPPCompletedEventHandler
        
        Public Event tabresumeFillbyCODREGCompleted As tabresumeFillbyCODREGCompletedEventHandler
        
        Public Event archiv_resFillbyCODREGCompleted As archiv_resFillbyCODREGCompletedEventHandler
        
        ''' <summary>
        ''' Completion for the CODREG call that yields a whole dataset; a handler should expect
        ''' WDS_TORTEDEX at Results index 0, not a single table.
        ''' </summary>
        Public Event resume_inyazres_sel_by_CODREGCompleted As resume_inyazres_sel_by_CODREGCompletedEventHandler
        
        Public Event inyazFillFreeCompleted As inyazFillFreeCompletedEventHandler
        
        Public Event inyazFillByCODVACCompleted As inyazFillByCODVACCompletedEventHandler
        
        Public Event inyazresFillFreeCompleted As inyazresFillFreeCompletedEventHandler
        
        Public Event inyazresFillByUIDCompleted As inyazresFillByUIDCompletedEventHandler
        
        Public Event inyazresFillByCODRESCompleted As inyazresFillByCODRESCompletedEventHandler
        
        ''' <summary>
        ''' Handlers for this event should expect WDS_CL data, unlike the other free-expression
        ''' readers.
        ''' </summary>
        Public Event SprprfFillFreeCompleted As SprprfFillFreeCompletedEventHandler
        
        Public Event datesvedFillFreeCompleted As datesvedFillFreeCompletedEventHandler
        
        Public Event datesvedFillbyNPPCompleted As datesvedFillbyNPPCompletedEventHandler
        
        ''' <summary>
        ''' Completion events for the write operations. Their Results hold the returned table or
        ''' dataset at index 0 and the returned sErrorMessage at index 1.
        ''' </summary>
        Public Event KartorgTableUpdateCompleted As KartorgTableUpdateCompletedEventHandler
        
        Public Event uchet_infoTableUpdateCompleted As uchet_infoTableUpdateCompletedEventHandler
        
        Public Event KadrvacTableUpdateCompleted As KadrvacTableUpdateCompletedEventHandler
        
        Public Event UpdateUchetModResCompleted As UpdateUchetModResCompletedEventHandler
        
        Public Event KadrvacUpdateCompleted As KadrvacUpdateCompletedEventHandler
        
        Public Event uchet_infoHeaderUpdateCompleted As uchet_infoHeaderUpdateCompletedEventHandler
        
        Public Event modresregHeaderUpdateCompleted As modresregHeaderUpdateCompletedEventHandler
        
        Public Event modresregUpdateCompleted As modresregUpdateCompletedEventHandler
        
        Public Event modresregTableUpdateCompleted As modresregTableUpdateCompletedEventHandler
        
        Public Event tabresumeTableUpdateCompleted As tabresumeTableUpdateCompletedEventHandler
        
        Public Event kartorgFillFreeCompleted As kartorgFillFreeCompletedEventHandler
        
        Public Event KartorgUpdateCompleted As KartorgUpdateCompletedEventHandler
        
        Public Event uchet_infoUpdateCompleted As uchet_infoUpdateCompletedEventHandler
        
        Public Event TabResumeUpdateCompleted As TabResumeUpdateCompletedEventHandler
        
        ''' <summary>
        ''' Last event. Its Results index 0 is what the blocking form casts to
        ''' WDS_CL.cl_totalDataTable.
        ''' </summary>
        Public Event CL_TOTALFillByCODUOZ_PREFIXCompleted As CL_TOTALFillByCODUOZ_PREFIXCompletedEventHandler
        
        ''' <summary>
        ''' Sends the HelloWorld SOAP action in wrapped literal style. The arguments become child
        ''' elements, named after the parameters, of one element named after the operation, so
        ''' renaming a parameter changes the XML the server receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.tortedex.gov.kz/HelloWorld", RequestNamespace:="http://www.tortedex.gov.kz/", ResponseNamespace:="http://www.tortedex.gov.kz/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function HelloWorld(ByRef Param1 As String, ByVal Param2 As String, ByRef Param3 As String, ByRef Param4 As String, ByRef sReportServerURL As String) As String
            ' The string passed to Invoke must match this method's own name, because the base
            ' class finds the SOAP attributes by it. All five values are sent, including ByVal
            ' Param2. The call blocks until the reply arrives and throws on SOAP faults or
            ' transport errors.
            Dim results() As Object = Me.Invoke("HelloWorld", New Object() {Param1, Param2, Param3, Param4, sReportServerURL})
            ' Invoke returns the return value first and then only the ByRef values, in declaration
            ' order, so Param2 has no slot. results(1) is Param1, results(2) is Param3, results(3)
            ' is Param4 and results(4) is sReportServerURL.
            Param1 = CType(results(1),String)
            Param3 = CType(results(2),String)
            Param4 = CType(results(3),String)
            ' VB copies a ByRef value back only into a variable. If a caller passes a literal or
            ' an expression here, the value returned for sReportServerURL is discarded.
            sReportServerURL = CType(results(4),String)
            ' The primary return value always sits at index 0, ahead of the copied-back ByRef
            ' values.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Convenience overload that passes Nothing as userState. Handlers then see Nothing as
        ''' UserState, and only one such call without state can be outstanding at a time.
        ''' </summary>
        Public Overloads Sub HelloWorldAsync(ByVal Param1 As String, ByVal Param2 As String, ByVal Param3 As String, ByVal Param4 As String, ByVal sReportServerURL As String)
            Me.HelloWorldAsync(Param1, Param2, Param3, Param4, sReportServerURL, Nothing)
        End Sub
        
        ''' <summary>
        ''' All arguments are ByVal here. Values the server returns for Param1, Param3, Param4 and
        ''' sReportServerURL never reach the caller's variables; they arrive only inside the
        ''' completion event's Results array.
        ''' </summary>
        Public Overloads Sub HelloWorldAsync(ByVal Param1 As String, ByVal Param2 As String, ByVal Param3 As String, ByVal Param4 As String, ByVal sReportServerURL As String, ByVal userState As Object)
            ' The first call creates the delegate and later calls reuse it. The check is not
            ' synchronised, but any delegate created here points at the same handler.
            If (Me.HelloWorldOperationCompleted Is Nothing) Then
                Me.HelloWorldOperationCompleted = AddressOf Me.OnHelloWorldOperationCompleted
            End If
            ' Returns at once while the base class sends the request in the background. The
            ' callback is posted through the synchronization context that was current at this
            ' call, so a UI thread receives HelloWorldCompleted on itself. userState identifies
            ' the call for CancelAsync and travels back in the event.
            Me.InvokeAsync("HelloWorld", New Object() {Param1, Param2, Param3, Param4, sReportServerURL}, Me.HelloWorldOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once per finished HelloWorldAsync call, whether it succeeded, failed or was
        ''' cancelled.
        ''' </summary>
        Private Sub OnHelloWorldOperationCompleted(ByVal arg As Object)
            ' Tests the hidden backing field VB creates for the event. With no handler attached,
            ' the finished call's data is simply dropped.
            If (Not (Me.HelloWorldCompletedEvent) Is Nothing) Then
                ' The base class passes InvokeCompletedEventArgs to this callback, so the cast
                ' holds for every call routed here by HelloWorldAsync.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are forwarded unchanged. A handler
                ' should check Error and Cancelled before reading any result.
                RaiseEvent HelloWorldCompleted(Me, New HelloWorldCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends one string and expects one string back. The text of sSqlExpression is passed
        ''' unchanged; what the server does with it is outside this class.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.tortedex.gov.kz/ReturnScalar", RequestNamespace:="http://www.tortedex.gov.kz/", ResponseNamespace:="http://www.tortedex.gov.kz/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReturnScalar(ByVal sSqlExpression As String) As String
            ' A one-element argument array, whose element name on the wire is sSqlExpression.
            Dim results() As Object = Me.Invoke("ReturnScalar", New Object() {sSqlExpression})
            ' CType to String lets a missing or nil reply come back as Nothing instead of failing.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Delegates to the stateful overload with Nothing, so two overlapping calls from this
        ''' overload cannot be told apart in the handler.
        ''' </summary>
        Public Overloads Sub ReturnScalarAsync(ByVal sSqlExpression As String)
            Me.ReturnScalarAsync(sSqlExpression, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same pattern as HelloWorldAsync: one argument array, one shared callback, and the result
        ''' delivered through ReturnScalarCompleted.
        ''' </summary>
        Public Overloads Sub ReturnScalarAsync(ByVal sSqlExpression As String, ByVal userState As Object)
            If (Me.ReturnScalarOperationCompleted Is Nothing) Then
                Me.ReturnScalarOperationCompleted = AddressOf Me.OnReturnScalarOperationCompleted
            End If
            ' The argument array must mirror the one in ReturnScalar so that the asynchronous
            ' request matches the synchronous one.
            Me.InvokeAsync("ReturnScalar", New Object() {sSqlExpression}, Me.ReturnScalarOperationCompleted, userState)
        End Sub
        
        Private Sub OnReturnScalarOperationCompleted(ByVal arg As Object)
            ' Without a subscriber, the scalar produced by an asynchronous call is lost.
            If (Not (Me.ReturnScalarCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ReturnScalarCompleted(Me, New ReturnScalarCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns a whole WDS_TORTEDEX dataset deserialized from the reply, as a new object on
        ''' each call. The parameter keeps its single-s spelling sSqlExpresion because that name is
        ''' the element sent on the wire.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.tortedex.gov.kz/uchet_infoFillFree", RequestNamespace:="http://www.tortedex.gov.kz/", ResponseNamespace:="http://www.tortedex.gov.kz/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function uchet_infoFillFree(ByVal sSqlExpresion As String) As WDS_TORTEDEX
            ' The expression string is forwarded without local checks; Nothing or an empty string
            ' is sent as it is.
            Dim results() As Object = Me.Invoke("uchet_infoFillFree", New Object() {sSqlExpresion})
            ' Casting to the dataset type fails with InvalidCastException if the reply
            ' deserializes to anything else.
            Return CType(results(0),WDS_TORTEDEX)
        End Function
        
        ''' <summary>
        ''' Stateless shortcut for the asynchronous dataset read.
        ''' </summary>
        Public Overloads Sub uchet_infoFillFreeAsync(ByVal sSqlExpresion As String)
            Me.uchet_infoFillFreeAsync(sSqlExpresion, Nothing)
        End Sub
        
        ''' <summary>
        ''' Uses its own callback field, so completions of this read never trigger handlers of the
        ''' other uchet_info operations.
        ''' </summary>
        Public Overloads Sub uchet_infoFillFreeAsync(ByVal sSqlExpresion As String, ByVal userState As Object)
            If (Me.uchet_infoFillFreeOperationCompleted Is Nothing) Then
                Me.uchet_infoFillFreeOperationCompleted = AddressOf Me.Onuchet_infoFillFreeOperationCompleted
            End If
            ' The dataset reaches the caller only through uchet_infoFillFreeCompleted.
            Me.InvokeAsync("uchet_infoFillFree", New Object() {sSqlExpresion}, Me.uchet_infoFillFreeOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Wraps the raw completion data into uchet_infoFillFreeCompletedEventArgs for subscribers.
        ''' </summary>
        Private Sub Onuchet_infoFillFreeOperationCompleted(ByVal arg As Object)
            If (Not (Me.uchet_infoFillFreeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent uchet_infoFillFreeCompleted(Me, New uchet_infoFillFreeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' An Integer key in and a single uchet_infoDataTable out. The table is a nested type of
        ''' WDS_TORTEDEX and arrives as a new object, not merged into any dataset the caller already
        ''' holds.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.tortedex.gov.kz/uchet_infoFillByNPP", RequestNamespace:="http://www.tortedex.gov.kz/", ResponseNamespace:="http://www.tortedex.gov.kz/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function uchet_infoFillByNPP(ByVal pkNPP As Integer) As WDS_TORTEDEX.uchet_infoDataTable
            ' pkNPP is boxed into the argument array. Zero or negative keys are sent as they are,
            ' with no local check.
            Dim results() As Object = Me.Invoke("uchet_infoFillByNPP", New Object() {pkNPP})
            ' If the reply deserializes to another type, CType throws here, after the network
            ' round trip has already finished.
            Return CType(results(0),WDS_TORTEDEX.uchet_infoDataTable)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as state to the two-argument overload.
        ''' </summary>
        Public Overloads Sub uchet_infoFillByNPPAsync(ByVal pkNPP As Integer)
            Me.uchet_infoFillByNPPAsync(pkNPP, Nothing)
        End Sub
        
        ''' <summary>
        ''' Each call builds a fresh argument array, so calls in flight never share argument
        ''' storage.
        ''' </summary>
        Public Overloads Sub uchet_infoFillByNPPAsync(ByVal pkNPP As Integer, ByVal userState As Object)
            If (Me.uchet_infoFillByNPPOperationCompleted Is Nothing) Then
                Me.uchet_infoFillByNPPOperationCompleted = AddressOf Me.Onuchet_infoFillByNPPOperationCompleted
            End If
            ' The completed table is delivered in uchet_infoFillByNPPCompleted rather than
            ' returned.
            Me.InvokeAsync("uchet_infoFillByNPP", New Object() {pkNPP}, Me.uchet_infoFillByNPPOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the typed event only when a handler exists; otherwise the completion is ignored.
        ''' </summary>
        Private Sub Onuchet_infoFillByNPPOperationCompleted(ByVal arg As Object)
            If (Not (Me.uchet_infoFillByNPPCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent uchet_infoFillByNPPCompleted(Me, New uchet_infoFillByNPPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Two arguments are sent in this order, sNAMEKR then puid. In wrapped style the array
        ''' order must match the parameter order, so adding a parameter means editing the signature
        ''' and both argument arrays together.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.tortedex.gov.kz/uchet_infoFillByName", RequestNamespace:="http://www.tortedex.gov.kz/", ResponseNamespace:="http://www.tortedex.gov.kz/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function uchet_infoFillByName(ByVal sNAMEKR As String, ByVal puid As Integer) As WDS_TORTEDEX.uchet_infoDataTable
            ' The array order here must match both the signature and the array built in
            ' uchet_infoFillByNameAsync.
            Dim results() As Object = Me.Invoke("uchet_infoFillByName", New Object() {sNAMEKR, puid})
            ' The same table type as the by-NPP lookup, so callers can treat results from either
            ' method alike.
            Return CType(results(0),WDS_TORTEDEX.uchet_infoDataTable)
        End Function
        
        ''' <summary>
        ''' Forwards both filters plus a Nothing state.
        ''' </summary>
        Public Overloads Sub uchet_infoFillByNameAsync(ByVal sNAMEKR As String, ByVal puid As Integer)
            Me.uchet_infoFillByNameAsync(sNAMEKR, puid, Nothing)
        End Sub
        
        ''' <summary>
        ''' Mirrors uchet_infoFillByName with an extra userState. The argument array below must stay
        ''' identical to the one in the blocking call.
        ''' </summary>
        Public Overloads Sub uchet_infoFillByNameAsync(ByVal sNAMEKR As String, ByVal puid As Integer, ByVal userState As Object)
            If (Me.uchet_infoFillByNameOperationCompleted Is Nothing) Then
                Me.uchet_infoFillByNameOperationCompleted = AddressOf Me.Onuchet_infoFillByNameOperationCompleted
            End If
            ' The callback created on the first call serves all later by-name lookups on this
            ' instance.
            Me.InvokeAsync("uchet_infoFillByName", New Object() {sNAMEKR, puid}, Me.uchet_infoFillByNameOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the completion into uchet_infoFillByNameCompletedEventArgs.
        ''' </summary>
        Private Sub Onuchet_infoFillByNameOperationCompleted(ByVal arg As Object)
            If (Not (Me.uchet_infoFillByNameCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent uchet_infoFillByNameCompleted(Me, New uchet_infoFillByNameCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same shape as the by-name lookup, a string filter plus puid returning
        ''' uchet_infoDataTable. An empty or Nothing sVIDDEJT is still sent, unchecked.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.tortedex.gov.kz/uchet_infoFillByVIDDEJT", RequestNamespace:="http://www.tortedex.gov.kz/", ResponseNamespace:="http://www.tortedex.gov.kz/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function uchet_infoFillByVIDDEJT(ByVal sVIDDEJT As String, ByVal puid As Integer) As WDS_TORTEDEX.uchet_infoDataTable
            ' puid goes second here as well, matching the parameter order.
            Dim results() As Object = Me.Invoke("uchet_infoFillByVIDDEJT", New Object() {sVIDDEJT, puid})
            ' The cast target is the table type, not the dataset.
            Return CType(results(0),WDS_TORTEDEX.uchet_infoDataTable)
        End Function
        
        ''' <summary>
        ''' Stateless form of the VIDDEJT lookup.
        ''' </summary>
        Public Overloads Sub uchet_infoFillByVIDDEJTAsync(ByVal sVIDDEJT As String, ByVal puid As Integer)
            Me.uchet_infoFillByVIDDEJTAsync(sVIDDEJT, puid, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily binds the VIDDEJT completion callback, then reuses it.
        ''' </summary>
        Public Overloads Sub uchet_infoFillByVIDDEJTAsync(ByVal sVIDDEJT As String, ByVal puid As Integer, ByVal userState As Object)
            If (Me.uchet_infoFillByVIDDEJTOperationCompleted Is Nothing) Then
                Me.uchet_infoFillByVIDDEJTOperationCompleted = AddressOf Me.Onuchet_infoFillByVIDDEJTOperationCompleted
            End If
            ' The state object passed here is what CancelAsync must receive to cancel this call.
            Me.InvokeAsync("uchet_infoFillByVIDDEJT", New Object() {sVIDDEJT, puid}, Me.uchet_infoFillByVIDDEJTOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handler for the VIDDEJT lookup; it does nothing when no subscriber is attached.
        ''' </summary>
        Private Sub Onuchet_infoFillByVIDDEJTOperationCompleted(ByVal arg As Object)
            If (Not (Me.uchet_infoFillByVIDDEJTCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent uchet_infoFillByVIDDEJTCompleted(Me, New uchet_infoFillByVIDDEJTCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' First of three kadrvac lookups that all return kadrvacDataTable and differ only in the
        ''' operation name and the integer they send.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.tortedex.gov.kz/kadrvacFillbyUID", RequestNamespace:="http://www.tortedex.gov.kz/", ResponseNamespace:="http://www.tortedex.gov.kz/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function kadrvacFillbyUID(ByVal iUID As Integer) As WDS_TORTEDEX.kadrvacDataTable
            ' The name string "kadrvacFillbyUID" must match this method's own name for the base
            ' class to find its SOAP settings.
            Dim results() As Object = Me.Invoke("kadrvacFillbyUID", New Object() {iUID})
            ' Typed table result; a nil reply yields Nothing.
            Return CType(results(0),WDS_TORTEDEX.kadrvacDataTable)
        End Function
        
        ''' <summary>
        ''' Shortcut with Nothing as state.
        ''' </summary>
        Public Overloads Sub kadrvacFillbyUIDAsync(ByVal iUID As Integer)
            Me.kadrvacFillbyUIDAsync(iUID, Nothing)
        End Sub
        
        ''' <summary>
        ''' If the same userState object is reused for two overlapping calls, the base class refuses
        ''' the second call.
        ''' </summary>
        Public Overloads Sub kadrvacFillbyUIDAsync(ByVal iUID As Integer, ByVal userState As Object)
            If (Me.kadrvacFillbyUIDOperationCompleted Is Nothing) Then
                Me.kadrvacFillbyUIDOperationCompleted = AddressOf Me.OnkadrvacFillbyUIDOperationCompleted
            End If
            ' The request goes out in the background; the result comes back through
            ' kadrvacFillbyUIDCompleted.
            Me.InvokeAsync("kadrvacFillbyUID", New Object() {iUID}, Me.kadrvacFillbyUIDOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the UID lookup.
        ''' </summary>
        Private Sub OnkadrvacFillbyUIDOperationCompleted(ByVal arg As Object)
            If (Not (Me.kadrvacFillbyUIDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent kadrvacFillbyUIDCompleted(Me, New kadrvacFillbyUIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns archiv_vacDataTable, a different table type from kadrvacDataTable even though
        ''' both lookups take an NPP integer. The final cast fails if the two operations are
        ''' confused.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.tortedex.gov.kz/archiv_vacFillbyNPP", RequestNamespace:="http://www.tortedex.gov.kz/", ResponseNamespace:="http://www.tortedex.gov.kz/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function archiv_vacFillbyNPP(ByVal iNPP As Integer) As WDS_TORTEDEX.archiv_vacDataTable
            ' Sends iNPP as the only element of the wrapped request.
            Dim results() As Object = Me.Invoke("archiv_vacFillbyNPP", New Object() {iNPP})
            ' Cast to the archive table type.
            Return CType(results(0),WDS_TORTEDEX.archiv_vacDataTable)
        End Function
        
        ''' <summary>
        ''' Stateless overload for the archive lookup.
        ''' </summary>
        Public Overloads Sub archiv_vacFillbyNPPAsync(ByVal iNPP As Integer)
            Me.archiv_vacFillbyNPPAsync(iNPP, Nothing)
        End Sub
        
        ''' <summary>
        ''' Keeps its own callback, apart from kadrvacFillbyNPP, even though both take the same
        ''' integer.
        ''' </summary>
        Public Overloads Sub archiv_vacFillbyNPPAsync(ByVal iNPP As Integer, ByVal userState As Object)
            If (Me.archiv_vacFillbyNPPOperationCompleted Is Nothing) Then
                Me.archiv_vacFillbyNPPOperationCompleted = AddressOf Me.Onarchiv_vacFillbyNPPOperationCompleted
            End If
            ' Started without blocking; its result appears in archiv_vacFillbyNPPCompleted.
            Me.InvokeAsync("archiv_vacFillbyNPP", New Object() {iNPP}, Me.archiv_vacFillbyNPPOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Builds archiv_vacFillbyNPPCompletedEventArgs from the raw completion.
        ''' </summary>
        Private Sub Onarchiv_vacFillbyNPPOperationCompleted(ByVal arg As Object)
            If (Not (Me.archiv_vacFillbyNPPCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent archiv_vacFillbyNPPCompleted(Me, New archiv_vacFillbyNPPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Keyed by NPP like archiv_vacFillbyNPP but reading the kadrvac table; only the operation
        ''' name distinguishes the two requests.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.tortedex.gov.kz/kadrvacFillbyNPP", RequestNamespace:="http://www.tortedex.gov.kz/", ResponseNamespace:="http://www.tortedex.gov.kz/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function kadrvacFillbyNPP(ByVal iNPP As Integer) As WDS_TORTEDEX.kadrvacDataTable
            ' The only difference from the archive lookup's request is this operation name.
            Dim results() As Object = Me.Invoke("kadrvacFillbyNPP", New Object() {iNPP})
            ' Same result type as the UID and idvacansy lookups.
            Return CType(results(0),WDS_TORTEDEX.kadrvacDataTable)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as state.
        ''' </summary>
        Public Overloads Sub kadrvacFillbyNPPAsync(ByVal iNPP As Integer)
            Me.kadrvacFillbyNPPAsync(iNPP, Nothing)
        End Sub
        
        ''' <summary>
        ''' Reuses one callback for every NPP-based kadrvac call on this instance.
        ''' </summary>
        Public Overloads Sub kadrvacFillbyNPPAsync(ByVal iNPP As Integer, ByVal userState As Object)
            If (Me.kadrvacFillbyNPPOperationCompleted Is Nothing) Then
                Me.kadrvacFillbyNPPOperationCompleted = AddressOf Me.OnkadrvacFillbyNPPOperationCompleted
            End If
            ' The kadrvacDataTable is delivered through kadrvacFillbyNPPCompleted.
            Me.InvokeAsync("kadrvacFillbyNPP", New Object() {iNPP}, Me.kadrvacFillbyNPPOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Routes the completion to kadrvacFillbyNPPCompleted subscribers only.
        ''' </summary>
        Private Sub OnkadrvacFillbyNPPOperationCompleted(ByVal arg As Object)
            If (Not (Me.kadrvacFillbyNPPCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent kadrvacFillbyNPPCompleted(Me, New kadrvacFillbyNPPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Third keyed kadrvac reader, sending iidvacansy; its result has the same table type as
        ''' the other two.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.tortedex.gov.kz/kadrvacFillbyidvacansy", RequestNamespace:="http://www.tortedex.gov.kz/", ResponseNamespace:="http://www.tortedex.gov.kz/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function kadrvacFillbyidvacansy(ByVal iidvacansy As Integer) As WDS_TORTEDEX.kadrvacDataTable
            ' A one-integer request under the kadrvacFillbyidvacansy operation.
            Dim results() As Object = Me.Invoke("kadrvacFillbyidvacansy", New Object() {iidvacansy})
            ' A nil reply gives Nothing; a reply of another type throws here.
            Return CType(results(0),WDS_TORTEDEX.kadrvacDataTable)
        End Function
        
        ''' <summary>
        ''' Stateless overload.
        ''' </summary>
        Public Overloads Sub kadrvacFillbyidvacansyAsync(ByVal iidvacansy As Integer)
            Me.kadrvacFillbyidvacansyAsync(iidvacansy, Nothing)
        End Sub
        
        ''' <summary>
        ''' Binds its own completion callback on first use.
        ''' </summary>
        Public Overloads Sub kadrvacFillbyidvacansyAsync(ByVal iidvacansy As Integer, ByVal userState As Object)
            If (Me.kadrvacFillbyidvacansyOperationCompleted Is Nothing) Then
                Me.kadrvacFillbyidvacansyOperationCompleted = AddressOf Me.OnkadrvacFillbyidvacansyOperationCompleted
            End If
            ' The result arrives in kadrvacFillbyidvacansyCompleted.
            Me.InvokeAsync("kadrvacFillbyidvacansy", New Object() {iidvacansy}, Me.kadrvacFillbyidvacansyOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the idvacansy event with the results it received.
        ''' </summary>
        Private Sub OnkadrvacFillbyidvacansyOperationCompleted(ByVal arg As Object)
            If (Not (Me.kadrvacFillbyidvacansyCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent kadrvacFillbyidvacansyCompleted(Me, New kadrvacFillbyidvacansyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Free-expression reader that returns the whole WDS_TORTEDEX dataset, unlike the three
        ''' keyed kadrvac lookups above, which return one table.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.tortedex.gov.kz/kadrvacFillFree", RequestNamespace:="http://www.tortedex.gov.kz/", ResponseNamespace:="http://www.tortedex.gov.kz/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function kadrvacFillFree(ByVal sSqlExpresion As String) As WDS_TORTEDEX
            ' The expression text is forwarded without change.
            Dim results() As Object = Me.Invoke("kadrvacFillFree", New Object() {sSqlExpresion})
            ' Dataset cast; the tables it contains depend entirely on the reply.
            Return CType(results(0),WDS_TORTEDEX)
        End Function
        
        ''' <summary>
        ''' Stateless shortcut.
        ''' </summary>
        Public Overloads Sub kadrvacFillFreeAsync(ByVal sSqlExpresion As String)
            Me.kadrvacFillFreeAsync(sSqlExpresion, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same lazy callback binding as the other readers.
        ''' </summary>
        Public Overloads Sub kadrvacFillFreeAsync(ByVal sSqlExpresion As String, ByVal userState As Object)
            If (Me.kadrvacFillFreeOperationCompleted Is Nothing) Then
                Me.kadrvacFillFreeOperationCompleted = AddressOf Me.OnkadrvacFillFreeOperationCompleted
            End If
            ' Dataset delivered through kadrvacFillFreeCompleted.
            Me.InvokeAsync("kadrvacFillFree", New Object() {sSqlExpresion}, Me.kadrvacFillFreeOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Does nothing when no subscriber is attached.
        ''' </summary>
        Private Sub OnkadrvacFillFreeOperationCompleted(ByVal arg As Object)
            If (Not (Me.kadrvacFillFreeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent kadrvacFillFreeCompleted(Me, New kadrvacFillFreeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Free-expression reader for modresreg returning a full WDS_TORTEDEX.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.tortedex.gov.kz/modresregFillFree", RequestNamespace:="http://www.tortedex.gov.kz/", ResponseNamespace:="http://www.tortedex.gov.kz/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function modresregFillFree(ByVal sSqlExpresion As String) As WDS_TORTEDEX
            ' A single string argument named sSqlExpresion on the wire.
            Dim results() As Object = Me.Invoke("modresregFillFree", New Object() {sSqlExpresion})
            ' The result is a whole dataset, not a single table.
            Return CType(results(0),WDS_TORTEDEX)
        End Function
        
        Public Overloads Sub modresregFillFreeAsync(ByVal sSqlExpresion As String)
            Me.modresregFillFreeAsync(sSqlExpresion, Nothing)
        End Sub
        
        ''' <summary>
        ''' Each call passes a fresh argument array and the shared callback.
        ''' </summary>
        Public Overloads Sub modresregFillFreeAsync(ByVal sSqlExpresion As String, ByVal userState As Object)
            If (Me.modresregFillFreeOperationCompleted Is Nothing) Then
                Me.modresregFillFreeOperationCompleted = AddressOf Me.OnmodresregFillFreeOperationCompleted
            End If
            Me.InvokeAsync("modresregFillFree", New Object() {sSqlExpresion}, Me.modresregFillFreeOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Builds modresregFillFreeCompletedEventArgs from the raw completion.
        ''' </summary>
        Private Sub OnmodresregFillFreeOperationCompleted(ByVal arg As Object)
            If (Not (Me.modresregFillFreeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent modresregFillFreeCompleted(Me, New modresregFillFreeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Keyed read returning a modresregDataTable for one NPP integer.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.tortedex.gov.kz/modresregFillbyNPP", RequestNamespace:="http://www.tortedex.gov.kz/", ResponseNamespace:="http://www.tortedex.gov.kz/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function modresregFillbyNPP(ByVal iNPP As Integer) As WDS_TORTEDEX.modresregDataTable
            ' iNPP is boxed and sent without validation.
            Dim results() As Object = Me.Invoke("modresregFillbyNPP", New Object() {iNPP})
            ' The cast target is the modresreg table type.
            Return CType(results(0),WDS_TORTEDEX.modresregDataTable)
        End Function
        
        Public Overloads Sub modresregFillbyNPPAsync(ByVal iNPP As Integer)
            Me.modresregFillbyNPPAsync(iNPP, Nothing)
        End Sub
        
        ''' <summary>
        ''' Creates the callback once and keeps it for later calls.
        ''' </summary>
        Public Overloads Sub modresregFillbyNPPAsync(ByVal iNPP As Integer, ByVal userState As Object)
            If (Me.modresregFillbyNPPOperationCompleted Is Nothing) Then
                Me.modresregFillbyNPPOperationCompleted = AddressOf Me.OnmodresregFillbyNPPOperationCompleted
            End If
            ' The asynchronous result lands in modresregFillbyNPPCompleted.
            Me.InvokeAsync("modresregFillbyNPP", New Object() {iNPP}, Me.modresregFillbyNPPOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the keyed modresreg read.
        ''' </summary>
        Private Sub OnmodresregFillbyNPPOperationCompleted(ByVal arg As Object)
            If (Not (Me.modresregFillbyNPPCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent modresregFillbyNPPCompleted(Me, New modresregFillbyNPPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Free-expression reader for tabresume returning a WDS_TORTEDEX dataset.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.tortedex.gov.kz/tabresumeFillFree", RequestNamespace:="http://www.tortedex.gov.kz/", ResponseNamespace:="http://www.tortedex.gov.kz/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function tabresumeFillFree(ByVal sSqlExpresion As String) As WDS_TORTEDEX
            ' Sends the expression under the tabresumeFillFree operation name.
            Dim results() As Object = Me.Invoke("tabresumeFillFree", New Object() {sSqlExpresion})
            ' Dataset cast, as for the other FillFree readers.
            Return CType(results(0),WDS_TORTEDEX)
        End Function
        
        Public Overloads Sub tabresumeFillFreeAsync(ByVal sSqlExpresion As String)
            Me.tabresumeFillFreeAsync(sSqlExpresion, Nothing)
        End Sub
        
        ''' <summary>
        ''' State-carrying form of the tabresume free read.
        ''' </summary>
        Public Overloads Sub tabresumeFillFreeAsync(ByVal sSqlExpresion As String, ByVal userState As Object)
            If (Me.tabresumeFillFreeOperationCompleted Is Nothing) Then
                Me.tabresumeFillFreeOperationCompleted = AddressOf Me.OntabresumeFillFreeOperationCompleted
            End If
            ' The completion callback is shared by all tabresumeFillFree calls on this instance.
            Me.InvokeAsync("tabresumeFillFree", New Object() {sSqlExpresion}, Me.tabresumeFillFreeOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises tabresumeFillFreeCompleted when a subscriber exists.
        ''' </summary>
        Private Sub OntabresumeFillFreeOperationCompleted(ByVal arg As Object)
            If (Not (Me.tabresumeFillFreeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent tabresumeFillFreeCompleted(Me, New tabresumeFillFreeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' One of two tabresume readers with the same return type; this one sends an NPP key.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.tortedex.gov.kz/tabresumeFillbyNPP", RequestNamespace:="http://www.tortedex.gov.kz/", ResponseNamespace:="http://www.tortedex.gov.kz/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function tabresumeFillbyNPP(ByVal iNPP As Integer) As WDS_TORTEDEX.tabresumeDataTable
            ' iNPP is the sole wrapped argument.
            Dim results() As Object = Me.Invoke("tabresumeFillbyNPP", New Object() {iNPP})
            ' Returns a new tabresumeDataTable, not merged into any dataset the caller holds.
            Return CType(results(0),WDS_TORTEDEX.tabresumeDataTable)
        End Function
        
        Public Overloads Sub tabresumeFillbyNPPAsync(ByVal iNPP As Integer)
            Me.tabresumeFillbyNPPAsync(iNPP, Nothing)
        End Sub
        
        ''' <summary>
        ''' Independent callback for the by-NPP tabresume read.
        ''' </summary>
        Public Overloads Sub tabresumeFillbyNPPAsync(ByVal iNPP As Integer, ByVal userState As Object)
            If (Me.tabresumeFillbyNPPOperationCompleted Is Nothing) Then
                Me.tabresumeFillbyNPPOperationCompleted = AddressOf Me.OntabresumeFillbyNPPOperationCompleted
            End If
            ' Its result is reported through tabresumeFillbyNPPCompleted.
            Me.InvokeAsync("tabresumeFillbyNPP", New Object() {iNPP}, Me.tabresumeFillbyNPPOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the raw completion into tabresumeFillbyNPPCompletedEventArgs.
        ''' </summary>
        Private Sub OntabresumeFillbyNPPOperationCompleted(ByVal arg As Object)
            If (Not (Me.tabresumeFillbyNPPCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent tabresumeFillbyNPPCompleted(Me, New tabresumeFillbyNPPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Shares its return type with tabresumeFillbyNPP but sends iCODREG. Only the operation
        ''' name in the Invoke string tells the server which key it received.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.tortedex.gov.kz/tabresumeFillbyCODREG", RequestNamespace:="http://www.tortedex.gov.kz/", ResponseNamespace:="http://www.tortedex.gov.kz/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function tabresumeFillbyCODREG(ByVal iCODREG As Integer) As WDS_TORTEDEX.tabresumeDataTable
            ' Integer CODREG key, sent without local checks.
            Dim results() As Object = Me.Invoke("tabresumeFillbyCODREG", New Object() {iCODREG})
            ' Same cast as the NPP variant.
            Return CType(results(0),WDS_TORTEDEX.tabresumeDataTable)
        End Function
        
        Public Overloads Sub tabresumeFillbyCODREGAsync(ByVal iCODREG As Integer)
            Me.tabresumeFillbyCODREGAsync(iCODREG, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily creates the CODREG callback.
        ''' </summary>
        Public Overloads Sub tabresumeFillbyCODREGAsync(ByVal iCODREG As Integer, ByVal userState As Object)
            If (Me.tabresumeFillbyCODREGOperationCompleted Is Nothing) Then
                Me.tabresumeFillbyCODREGOperationCompleted = AddressOf Me.OntabresumeFillbyCODREGOperationCompleted
            End If
            ' The result arrives in tabresumeFillbyCODREGCompleted.
            Me.InvokeAsync("tabresumeFillbyCODREG", New Object() {iCODREG}, Me.tabresumeFillbyCODREGOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handler for the CODREG tabresume read.
        ''' </summary>
        Private Sub OntabresumeFillbyCODREGOperationCompleted(ByVal arg As Object)
            If (Not (Me.tabresumeFillbyCODREGCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent tabresumeFillbyCODREGCompleted(Me, New tabresumeFillbyCODREGCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' CODREG-keyed reader that returns archiv_resDataTable rather than tabresumeDataTable.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.tortedex.gov.kz/archiv_resFillbyCODREG", RequestNamespace:="http://www.tortedex.gov.kz/", ResponseNamespace:="http://www.tortedex.gov.kz/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function archiv_resFillbyCODREG(ByVal iCODREG As Integer) As WDS_TORTEDEX.archiv_resDataTable
            ' The request differs from tabresumeFillbyCODREG only in its operation name.
            Dim results() As Object = Me.Invoke("archiv_resFillbyCODREG", New Object() {iCODREG})
            ' The cast fails if the reply is a table of another type.
            Return CType(results(0),WDS_TORTEDEX.archiv_resDataTable)
        End Function
        
        Public Overloads Sub archiv_resFillbyCODREGAsync(ByVal iCODREG As Integer)
            Me.archiv_resFillbyCODREGAsync(iCODREG, Nothing)
        End Sub
        
        ''' <summary>
        ''' Its own callback field keeps archive completions apart from tabresume completions.
        ''' </summary>
        Public Overloads Sub archiv_resFillbyCODREGAsync(ByVal iCODREG As Integer, ByVal userState As Object)
            If (Me.archiv_resFillbyCODREGOperationCompleted Is Nothing) Then
                Me.archiv_resFillbyCODREGOperationCompleted = AddressOf Me.Onarchiv_resFillbyCODREGOperationCompleted
            End If
            ' Completion goes to archiv_resFillbyCODREGCompleted.
            Me.InvokeAsync("archiv_resFillbyCODREG", New Object() {iCODREG}, Me.archiv_resFillbyCODREGOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Builds archiv_resFillbyCODREGCompletedEventArgs.
        ''' </summary>
        Private Sub Onarchiv_resFillbyCODREGOperationCompleted(ByVal arg As Object)
            If (Not (Me.archiv_resFillbyCODREGCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent archiv_resFillbyCODREGCompleted(Me, New archiv_resFillbyCODREGCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes an integer key but returns a whole dataset. Unlike the other CODREG lookups it
        ''' casts results(0) to WDS_TORTEDEX, so callers get every table the reply contains rather
        ''' than one DataTable.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.tortedex.gov.kz/resume_inyazres_sel_by_CODREG", RequestNamespace:="http://www.tortedex.gov.kz/", ResponseNamespace:="http://www.tortedex.gov.kz/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function resume_inyazres_sel_by_CODREG(ByVal iCODREG As Integer) As WDS_TORTEDEX
            ' iCODREG is the only argument.
            Dim results() As Object = Me.Invoke("resume_inyazres_sel_by_CODREG", New Object() {iCODREG})
            ' Dataset cast, the same as the FillFree readers use.
            Return CType(results(0),WDS_TORTEDEX)
        End Function
        
        Public Overloads Sub resume_inyazres_sel_by_CODREGAsync(ByVal iCODREG As Integer)
            Me.resume_inyazres_sel_by_CODREGAsync(iCODREG, Nothing)
        End Sub
        
        ''' <summary>
        ''' Asynchronous form; the dataset comes back in the completion event.
        ''' </summary>
        Public Overloads Sub resume_inyazres_sel_by_CODREGAsync(ByVal iCODREG As Integer, ByVal userState As Object)
            If (Me.resume_inyazres_sel_by_CODREGOperationCompleted Is Nothing) Then
                Me.resume_inyazres_sel_by_CODREGOperationCompleted = AddressOf Me.Onresume_inyazres_sel_by_CODREGOperationCompleted
            End If
            ' Uses the callback bound on the first call.
            Me.InvokeAsync("resume_inyazres_sel_by_CODREG", New Object() {iCODREG}, Me.resume_inyazres_sel_by_CODREGOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises resume_inyazres_sel_by_CODREGCompleted with the dataset results.
        ''' </summary>
        Private Sub Onresume_inyazres_sel_by_CODREGOperationCompleted(ByVal arg As Object)
            If (Not (Me.resume_inyazres_sel_by_CODREGCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent resume_inyazres_sel_by_CODREGCompleted(Me, New resume_inyazres_sel_by_CODREGCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Free-expression reader for inyaz, returning WDS_TORTEDEX.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.tortedex.gov.kz/inyazFillFree", RequestNamespace:="http://www.tortedex.gov.kz/", ResponseNamespace:="http://www.tortedex.gov.kz/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function inyazFillFree(ByVal sSqlExpresion As String) As WDS_TORTEDEX
            ' The expression string is forwarded unchanged.
            Dim results() As Object = Me.Invoke("inyazFillFree", New Object() {sSqlExpresion})
            ' A nil reply yields Nothing rather than an empty dataset.
            Return CType(results(0),WDS_TORTEDEX)
        End Function
        
        Public Overloads Sub inyazFillFreeAsync(ByVal sSqlExpresion As String)
            Me.inyazFillFreeAsync(sSqlExpresion, Nothing)
        End Sub
        
        ''' <summary>
        ''' The state overload that the stateless inyazFillFreeAsync calls.
        ''' </summary>
        Public Overloads Sub inyazFillFreeAsync(ByVal sSqlExpresion As String, ByVal userState As Object)
            If (Me.inyazFillFreeOperationCompleted Is Nothing) Then
                Me.inyazFillFreeOperationCompleted = AddressOf Me.OninyazFillFreeOperationCompleted
            End If
            ' Result delivered through inyazFillFreeCompleted.
            Me.InvokeAsync("inyazFillFree", New Object() {sSqlExpresion}, Me.inyazFillFreeOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the inyaz free read.
        ''' </summary>
        Private Sub OninyazFillFreeOperationCompleted(ByVal arg As Object)
            If (Not (Me.inyazFillFreeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent inyazFillFreeCompleted(Me, New inyazFillFreeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Keyed inyaz read that sends a CODVAC integer and returns inyazDataTable.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.tortedex.gov.kz/inyazFillByCODVAC", RequestNamespace:="http://www.tortedex.gov.kz/", ResponseNamespace:="http://www.tortedex.gov.kz/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function inyazFillByCODVAC(ByVal iCODVAC As Integer) As WDS_TORTEDEX.inyazDataTable
            ' iCODVAC is boxed into the one-element array.
            Dim results() As Object = Me.Invoke("inyazFillByCODVAC", New Object() {iCODVAC})
            ' Cast to the inyaz table type.
            Return CType(results(0),WDS_TORTEDEX.inyazDataTable)
        End Function
        
        Public Overloads Sub inyazFillByCODVACAsync(ByVal iCODVAC As Integer)
            Me.inyazFillByCODVACAsync(iCODVAC, Nothing)
        End Sub
        
        ''' <summary>
        ''' Binds the CODVAC callback on first use.
        ''' </summary>
        Public Overloads Sub inyazFillByCODVACAsync(ByVal iCODVAC As Integer, ByVal userState As Object)
            If (Me.inyazFillByCODVACOperationCompleted Is Nothing) Then
                Me.inyazFillByCODVACOperationCompleted = AddressOf Me.OninyazFillByCODVACOperationCompleted
            End If
            ' Its result appears in inyazFillByCODVACCompleted.
            Me.InvokeAsync("inyazFillByCODVAC", New Object() {iCODVAC}, Me.inyazFillByCODVACOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the CODVAC event when subscribed.
        ''' </summary>
        Private Sub OninyazFillByCODVACOperationCompleted(ByVal arg As Object)
            If (Not (Me.inyazFillByCODVACCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent inyazFillByCODVACCompleted(Me, New inyazFillByCODVACCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Free-expression reader for inyazres; the dataset type is the same as for inyaz, but the
        ''' operation is different.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.tortedex.gov.kz/inyazresFillFree", RequestNamespace:="http://www.tortedex.gov.kz/", ResponseNamespace:="http://www.tortedex.gov.kz/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function inyazresFillFree(ByVal sSqlExpresion As String) As WDS_TORTEDEX
            ' Sent under the inyazresFillFree operation name.
            Dim results() As Object = Me.Invoke("inyazresFillFree", New Object() {sSqlExpresion})
            ' Full dataset returned.
            Return CType(results(0),WDS_TORTEDEX)
        End Function
        
        Public Overloads Sub inyazresFillFreeAsync(ByVal sSqlExpresion As String)
            Me.inyazresFillFreeAsync(sSqlExpresion, Nothing)
        End Sub
        
        ''' <summary>
        ''' Shares the lazy-callback pattern of the other readers.
        ''' </summary>
        Public Overloads Sub inyazresFillFreeAsync(ByVal sSqlExpresion As String, ByVal userState As Object)
            If (Me.inyazresFillFreeOperationCompleted Is Nothing) Then
                Me.inyazresFillFreeOperationCompleted = AddressOf Me.OninyazresFillFreeOperationCompleted
            End If
            ' Completion delivered through inyazresFillFreeCompleted.
            Me.InvokeAsync("inyazresFillFree", New Object() {sSqlExpresion}, Me.inyazresFillFreeOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Builds inyazresFillFreeCompletedEventArgs.
        ''' </summary>
        Private Sub OninyazresFillFreeOperationCompleted(ByVal arg As Object)
            If (Not (Me.inyazresFillFreeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent inyazresFillFreeCompleted(Me, New inyazresFillFreeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The first of two inyazres keyed reads; this one sends a UID integer.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.tortedex.gov.kz/inyazresFillByUID", RequestNamespace:="http://www.tortedex.gov.kz/", ResponseNamespace:="http://www.tortedex.gov.kz/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function inyazresFillByUID(ByVal iUID As Integer) As WDS_TORTEDEX.inyazresDataTable
            ' iUID is the sole wrapped argument.
            Dim results() As Object = Me.Invoke("inyazresFillByUID", New Object() {iUID})
            ' Returns inyazresDataTable.
            Return CType(results(0),WDS_TORTEDEX.inyazresDataTable)
        End Function
        
        Public Overloads Sub inyazresFillByUIDAsync(ByVal iUID As Integer)
            Me.inyazresFillByUIDAsync(iUID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Independent callback for the UID read.
        ''' </summary>
        Public Overloads Sub inyazresFillByUIDAsync(ByVal iUID As Integer, ByVal userState As Object)
            If (Me.inyazresFillByUIDOperationCompleted Is Nothing) Then
                Me.inyazresFillByUIDOperationCompleted = AddressOf Me.OninyazresFillByUIDOperationCompleted
            End If
            ' The result arrives in inyazresFillByUIDCompleted.
            Me.InvokeAsync("inyazresFillByUID", New Object() {iUID}, Me.inyazresFillByUIDOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handler for the UID inyazres read.
        ''' </summary>
        Private Sub OninyazresFillByUIDOperationCompleted(ByVal arg As Object)
            If (Not (Me.inyazresFillByUIDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent inyazresFillByUIDCompleted(Me, New inyazresFillByUIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The second inyazres keyed read, sending CODRES. Its return type matches the UID read, so
        ''' only the operation name separates them.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.tortedex.gov.kz/inyazresFillByCODRES", RequestNamespace:="http://www.tortedex.gov.kz/", ResponseNamespace:="http://www.tortedex.gov.kz/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function inyazresFillByCODRES(ByVal iCODRES As Integer) As WDS_TORTEDEX.inyazresDataTable
            ' iCODRES is boxed and sent without checks.
            Dim results() As Object = Me.Invoke("inyazresFillByCODRES", New Object() {iCODRES})
            ' Same table cast as the UID variant.
            Return CType(results(0),WDS_TORTEDEX.inyazresDataTable)
        End Function
        
        Public Overloads Sub inyazresFillByCODRESAsync(ByVal iCODRES As Integer)
            Me.inyazresFillByCODRESAsync(iCODRES, Nothing)
        End Sub
        
        ''' <summary>
        ''' Creates its callback once.
        ''' </summary>
        Public Overloads Sub inyazresFillByCODRESAsync(ByVal iCODRES As Integer, ByVal userState As Object)
            If (Me.inyazresFillByCODRESOperationCompleted Is Nothing) Then
                Me.inyazresFillByCODRESOperationCompleted = AddressOf Me.OninyazresFillByCODRESOperationCompleted
            End If
            ' Completion goes to inyazresFillByCODRESCompleted.
            Me.InvokeAsync("inyazresFillByCODRES", New Object() {iCODRES}, Me.inyazresFillByCODRESOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the CODRES event when subscribed.
        ''' </summary>
        Private Sub OninyazresFillByCODRESOperationCompleted(ByVal arg As Object)
            If (Not (Me.inyazresFillByCODRESCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent inyazresFillByCODRESCompleted(Me, New inyazresFillByCODRESCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The only free-expression reader that returns WDS_CL instead of WDS_TORTEDEX; casting its
        ''' result to WDS_TORTEDEX would fail.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.tortedex.gov.kz/SprprfFillFree", RequestNamespace:="http://www.tortedex.gov.kz/", ResponseNamespace:="http://www.tortedex.gov.kz/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SprprfFillFree(ByVal sSqlExpresion As String) As WDS_CL
            ' Sent under the SprprfFillFree operation name.
            Dim results() As Object = Me.Invoke("SprprfFillFree", New Object() {sSqlExpresion})
            ' The cast target is the WDS_CL dataset type.
            Return CType(results(0),WDS_CL)
        End Function
        
        Public Overloads Sub SprprfFillFreeAsync(ByVal sSqlExpresion As String)
            Me.SprprfFillFreeAsync(sSqlExpresion, Nothing)
        End Sub
        
        ''' <summary>
        ''' State overload for the WDS_CL read.
        ''' </summary>
        Public Overloads Sub SprprfFillFreeAsync(ByVal sSqlExpresion As String, ByVal userState As Object)
            If (Me.SprprfFillFreeOperationCompleted Is Nothing) Then
                Me.SprprfFillFreeOperationCompleted = AddressOf Me.OnSprprfFillFreeOperationCompleted
            End If
            ' The WDS_CL dataset arrives in SprprfFillFreeCompleted.
            Me.InvokeAsync("SprprfFillFree", New Object() {sSqlExpresion}, Me.SprprfFillFreeOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Builds SprprfFillFreeCompletedEventArgs.
        ''' </summary>
        Private Sub OnSprprfFillFreeOperationCompleted(ByVal arg As Object)
            If (Not (Me.SprprfFillFreeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SprprfFillFreeCompleted(Me, New SprprfFillFreeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Free-expression reader for datesved, returning WDS_TORTEDEX.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.tortedex.gov.kz/datesvedFillFree", RequestNamespace:="http://www.tortedex.gov.kz/", ResponseNamespace:="http://www.tortedex.gov.kz/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function datesvedFillFree(ByVal sSqlExpresion As String) As WDS_TORTEDEX
            ' The expression string is forwarded unchanged.
            Dim results() As Object = Me.Invoke("datesvedFillFree", New Object() {sSqlExpresion})
            ' Dataset cast.
            Return CType(results(0),WDS_TORTEDEX)
        End Function
        
        Public Overloads Sub datesvedFillFreeAsync(ByVal sSqlExpresion As String)
            Me.datesvedFillFreeAsync(sSqlExpresion, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily binds the datesved free-read callback.
        ''' </summary>
        Public Overloads Sub datesvedFillFreeAsync(ByVal sSqlExpresion As String, ByVal userState As Object)
            If (Me.datesvedFillFreeOperationCompleted Is Nothing) Then
                Me.datesvedFillFreeOperationCompleted = AddressOf Me.OndatesvedFillFreeOperationCompleted
            End If
            ' Result delivered through datesvedFillFreeCompleted.
            Me.InvokeAsync("datesvedFillFree", New Object() {sSqlExpresion}, Me.datesvedFillFreeOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handler for the datesved free read.
        ''' </summary>
        Private Sub OndatesvedFillFreeOperationCompleted(ByVal arg As Object)
            If (Not (Me.datesvedFillFreeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent datesvedFillFreeCompleted(Me, New datesvedFillFreeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Keyed datesved read returning datesvedDataTable for one NPP integer.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.tortedex.gov.kz/datesvedFillbyNPP", RequestNamespace:="http://www.tortedex.gov.kz/", ResponseNamespace:="http://www.tortedex.gov.kz/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function datesvedFillbyNPP(ByVal iNPP As Integer) As WDS_TORTEDEX.datesvedDataTable
            ' iNPP is boxed into the request.
            Dim results() As Object = Me.Invoke("datesvedFillbyNPP", New Object() {iNPP})
            ' Cast to the datesved table type.
            Return CType(results(0),WDS_TORTEDEX.datesvedDataTable)
        End Function
        
        Public Overloads Sub datesvedFillbyNPPAsync(ByVal iNPP As Integer)
            Me.datesvedFillbyNPPAsync(iNPP, Nothing)
        End Sub
        
        ''' <summary>
        ''' Its own callback for the keyed datesved read.
        ''' </summary>
        Public Overloads Sub datesvedFillbyNPPAsync(ByVal iNPP As Integer, ByVal userState As Object)
            If (Me.datesvedFillbyNPPOperationCompleted Is Nothing) Then
                Me.datesvedFillbyNPPOperationCompleted = AddressOf Me.OndatesvedFillbyNPPOperationCompleted
            End If
            ' Completion goes to datesvedFillbyNPPCompleted.
            Me.InvokeAsync("datesvedFillbyNPP", New Object() {iNPP}, Me.datesvedFillbyNPPOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises datesvedFillbyNPPCompleted when subscribed.
        ''' </summary>
        Private Sub OndatesvedFillbyNPPOperationCompleted(ByVal arg As Object)
            If (Not (Me.datesvedFillbyNPPCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent datesvedFillbyNPPCompleted(Me, New datesvedFillbyNPPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' First of the table writers. It sends a kartorgDataTable with sErrorMessage as an in/out
        ''' value and returns a kartorgDataTable built from the reply. The table passed in is not
        ''' modified by this call; callers who need the server's version must use the return value.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.tortedex.gov.kz/KartorgTableUpdate", RequestNamespace:="http://www.tortedex.gov.kz/", ResponseNamespace:="http://www.tortedex.gov.kz/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function KartorgTableUpdate(ByVal table As WDS_TORTEDEX.kartorgDataTable, ByRef sErrorMessage As String) As WDS_TORTEDEX.kartorgDataTable
            ' Because the parameter is ByRef, sErrorMessage is also sent with its current value as
            ' an in/out element.
            Dim results() As Object = Me.Invoke("KartorgTableUpdate", New Object() {table, sErrorMessage})
            ' results(1) holds the only ByRef value, the server's message. A nil reply sets the
            ' caller's string to Nothing.
            sErrorMessage = CType(results(1),String)
            ' The returned table is a new object deserialized from the reply.
            Return CType(results(0),WDS_TORTEDEX.kartorgDataTable)
        End Function
        
        ''' <summary>
        ''' The asynchronous form takes sErrorMessage ByVal, so the server's message comes back only
        ''' as the second element of the completion Results.
        ''' </summary>
        Public Overloads Sub KartorgTableUpdateAsync(ByVal table As WDS_TORTEDEX.kartorgDataTable, ByVal sErrorMessage As String)
            Me.KartorgTableUpdateAsync(table, sErrorMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' State overload for the kartorg table writer.
        ''' </summary>
        Public Overloads Sub KartorgTableUpdateAsync(ByVal table As WDS_TORTEDEX.kartorgDataTable, ByVal sErrorMessage As String, ByVal userState As Object)
            If (Me.KartorgTableUpdateOperationCompleted Is Nothing) Then
                Me.KartorgTableUpdateOperationCompleted = AddressOf Me.OnKartorgTableUpdateOperationCompleted
            End If
            ' Sends the table and the message in the same order as the blocking call.
            Me.InvokeAsync("KartorgTableUpdate", New Object() {table, sErrorMessage}, Me.KartorgTableUpdateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Builds KartorgTableUpdateCompletedEventArgs from the raw completion.
        ''' </summary>
        Private Sub OnKartorgTableUpdateOperationCompleted(ByVal arg As Object)
            If (Not (Me.KartorgTableUpdateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent KartorgTableUpdateCompleted(Me, New KartorgTableUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Table writer for uchet_info with the same in/out message contract as KartorgTableUpdate.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.tortedex.gov.kz/uchet_infoTableUpdate", RequestNamespace:="http://www.tortedex.gov.kz/", ResponseNamespace:="http://www.tortedex.gov.kz/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function uchet_infoTableUpdate(ByVal table As WDS_TORTEDEX.uchet_infoDataTable, ByRef sErrorMessage As String) As WDS_TORTEDEX.uchet_infoDataTable
            ' The table is serialized into the request together with the current sErrorMessage.
            Dim results() As Object = Me.Invoke("uchet_infoTableUpdate", New Object() {table, sErrorMessage})
            ' Copies the server's message back into the caller's variable.
            sErrorMessage = CType(results(1),String)
            ' Returns the table as sent back by the server, not the table that was passed in.
            Return CType(results(0),WDS_TORTEDEX.uchet_infoDataTable)
        End Function
        
        Public Overloads Sub uchet_infoTableUpdateAsync(ByVal table As WDS_TORTEDEX.uchet_infoDataTable, ByVal sErrorMessage As String)
            Me.uchet_infoTableUpdateAsync(table, sErrorMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Asynchronous uchet_info table write; the message is returned only through the event.
        ''' </summary>
        Public Overloads Sub uchet_infoTableUpdateAsync(ByVal table As WDS_TORTEDEX.uchet_infoDataTable, ByVal sErrorMessage As String, ByVal userState As Object)
            If (Me.uchet_infoTableUpdateOperationCompleted Is Nothing) Then
                Me.uchet_infoTableUpdateOperationCompleted = AddressOf Me.Onuchet_infoTableUpdateOperationCompleted
            End If
            ' The argument array mirrors the blocking call.
            Me.InvokeAsync("uchet_infoTableUpdate", New Object() {table, sErrorMessage}, Me.uchet_infoTableUpdateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handler for the uchet_info table write.
        ''' </summary>
        Private Sub Onuchet_infoTableUpdateOperationCompleted(ByVal arg As Object)
            If (Not (Me.uchet_infoTableUpdateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent uchet_infoTableUpdateCompleted(Me, New uchet_infoTableUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Table writer for kadrvac, taking a kadrvacDataTable; its result type matches the kadrvac
        ''' readers.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.tortedex.gov.kz/KadrvacTableUpdate", RequestNamespace:="http://www.tortedex.gov.kz/", ResponseNamespace:="http://www.tortedex.gov.kz/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function KadrvacTableUpdate(ByVal table As WDS_TORTEDEX.kadrvacDataTable, ByRef sErrorMessage As String) As WDS_TORTEDEX.kadrvacDataTable
            ' Sends the table and the message.
            Dim results() As Object = Me.Invoke("KadrvacTableUpdate", New Object() {table, sErrorMessage})
            ' The server's message is at index 1.
            sErrorMessage = CType(results(1),String)
            ' Returns the kadrvacDataTable from the reply.
            Return CType(results(0),WDS_TORTEDEX.kadrvacDataTable)
        End Function
        
        Public Overloads Sub KadrvacTableUpdateAsync(ByVal table As WDS_TORTEDEX.kadrvacDataTable, ByVal sErrorMessage As String)
            Me.KadrvacTableUpdateAsync(table, sErrorMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Independent callback for the kadrvac table write.
        ''' </summary>
        Public Overloads Sub KadrvacTableUpdateAsync(ByVal table As WDS_TORTEDEX.kadrvacDataTable, ByVal sErrorMessage As String, ByVal userState As Object)
            If (Me.KadrvacTableUpdateOperationCompleted Is Nothing) Then
                Me.KadrvacTableUpdateOperationCompleted = AddressOf Me.OnKadrvacTableUpdateOperationCompleted
            End If
            ' Completion goes to KadrvacTableUpdateCompleted.
            Me.InvokeAsync("KadrvacTableUpdate", New Object() {table, sErrorMessage}, Me.KadrvacTableUpdateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises KadrvacTableUpdateCompleted when subscribed.
        ''' </summary>
        Private Sub OnKadrvacTableUpdateOperationCompleted(ByVal arg As Object)
            If (Not (Me.KadrvacTableUpdateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent KadrvacTableUpdateCompleted(Me, New KadrvacTableUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a whole dataset plus a Boolean. sErrorMessage is the third parameter but the only
        ''' ByRef one.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.tortedex.gov.kz/UpdateUchetModRes", RequestNamespace:="http://www.tortedex.gov.kz/", ResponseNamespace:="http://www.tortedex.gov.kz/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpdateUchetModRes(ByVal oDS As WDS_TORTEDEX, ByVal bMustSync_uchet_info_modresreg As Boolean, ByRef sErrorMessage As String) As WDS_TORTEDEX
            ' Three values go out, but results holds only two: index 0 is the returned
            ' WDS_TORTEDEX and index 1 is sErrorMessage. The Boolean is ByVal, so it takes no
            ' slot.
            Dim results() As Object = Me.Invoke("UpdateUchetModRes", New Object() {oDS, bMustSync_uchet_info_modresreg, sErrorMessage})
            ' Index 1 even though the message is the third argument, for the reason just given.
            sErrorMessage = CType(results(1),String)
            ' Returns the dataset from the reply, not the oDS instance passed in.
            Return CType(results(0),WDS_TORTEDEX)
        End Function
        
        ''' <summary>
        ''' Stateless form; the Boolean and the message are still sent.
        ''' </summary>
        Public Overloads Sub UpdateUchetModResAsync(ByVal oDS As WDS_TORTEDEX, ByVal bMustSync_uchet_info_modresreg As Boolean, ByVal sErrorMessage As String)
            Me.UpdateUchetModResAsync(oDS, bMustSync_uchet_info_modresreg, sErrorMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' All three values travel ByVal here; the returned message is available only in the event.
        ''' </summary>
        Public Overloads Sub UpdateUchetModResAsync(ByVal oDS As WDS_TORTEDEX, ByVal bMustSync_uchet_info_modresreg As Boolean, ByVal sErrorMessage As String, ByVal userState As Object)
            If (Me.UpdateUchetModResOperationCompleted Is Nothing) Then
                Me.UpdateUchetModResOperationCompleted = AddressOf Me.OnUpdateUchetModResOperationCompleted
            End If
            ' The argument order oDS, Boolean, message must match the blocking call.
            Me.InvokeAsync("UpdateUchetModRes", New Object() {oDS, bMustSync_uchet_info_modresreg, sErrorMessage}, Me.UpdateUchetModResOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Builds UpdateUchetModResCompletedEventArgs.
        ''' </summary>
        Private Sub OnUpdateUchetModResOperationCompleted(ByVal arg As Object)
            If (Not (Me.UpdateUchetModResCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent UpdateUchetModResCompleted(Me, New UpdateUchetModResCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Whole-dataset counterpart of KadrvacTableUpdate. It sends dsVAK, a full WDS_TORTEDEX,
        ''' and returns a full dataset with the message at results(1).
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.tortedex.gov.kz/KadrvacUpdate", RequestNamespace:="http://www.tortedex.gov.kz/", ResponseNamespace:="http://www.tortedex.gov.kz/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function KadrvacUpdate(ByVal dsVAK As WDS_TORTEDEX, ByRef sErrorMessage As String) As WDS_TORTEDEX
            ' The dataset and the current message are sent together.
            Dim results() As Object = Me.Invoke("KadrvacUpdate", New Object() {dsVAK, sErrorMessage})
            ' The returned message replaces the caller's sErrorMessage.
            sErrorMessage = CType(results(1),String)
            ' The returned dataset is a new object.
            Return CType(results(0),WDS_TORTEDEX)
        End Function
        
        Public Overloads Sub KadrvacUpdateAsync(ByVal dsVAK As WDS_TORTEDEX, ByVal sErrorMessage As String)
            Me.KadrvacUpdateAsync(dsVAK, sErrorMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' State overload for the kadrvac dataset write.
        ''' </summary>
        Public Overloads Sub KadrvacUpdateAsync(ByVal dsVAK As WDS_TORTEDEX, ByVal sErrorMessage As String, ByVal userState As Object)
            If (Me.KadrvacUpdateOperationCompleted Is Nothing) Then
                Me.KadrvacUpdateOperationCompleted = AddressOf Me.OnKadrvacUpdateOperationCompleted
            End If
            ' Result reported through KadrvacUpdateCompleted.
            Me.InvokeAsync("KadrvacUpdate", New Object() {dsVAK, sErrorMessage}, Me.KadrvacUpdateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handler for the kadrvac dataset write.
        ''' </summary>
        Private Sub OnKadrvacUpdateOperationCompleted(ByVal arg As Object)
            If (Not (Me.KadrvacUpdateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent KadrvacUpdateCompleted(Me, New KadrvacUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Has the same dataset-in, dataset-out shape as uchet_infoUpdate further down; the two
        ''' differ only in the operation name sent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.tortedex.gov.kz/uchet_infoHeaderUpdate", RequestNamespace:="http://www.tortedex.gov.kz/", ResponseNamespace:="http://www.tortedex.gov.kz/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function uchet_infoHeaderUpdate(ByVal dsPOU As WDS_TORTEDEX, ByRef sErrorMessage As String) As WDS_TORTEDEX
            ' Sent under the uchet_infoHeaderUpdate operation name.
            Dim results() As Object = Me.Invoke("uchet_infoHeaderUpdate", New Object() {dsPOU, sErrorMessage})
            ' The server's message comes back at index 1.
            sErrorMessage = CType(results(1),String)
            ' Dataset result at index 0.
            Return CType(results(0),WDS_TORTEDEX)
        End Function
        
        Public Overloads Sub uchet_infoHeaderUpdateAsync(ByVal dsPOU As WDS_TORTEDEX, ByVal sErrorMessage As String)
            Me.uchet_infoHeaderUpdateAsync(dsPOU, sErrorMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' The asynchronous header write returns its message only through the event.
        ''' </summary>
        Public Overloads Sub uchet_infoHeaderUpdateAsync(ByVal dsPOU As WDS_TORTEDEX, ByVal sErrorMessage As String, ByVal userState As Object)
            If (Me.uchet_infoHeaderUpdateOperationCompleted Is Nothing) Then
                Me.uchet_infoHeaderUpdateOperationCompleted = AddressOf Me.Onuchet_infoHeaderUpdateOperationCompleted
            End If
            ' Uses the lazily created header-update callback.
            Me.InvokeAsync("uchet_infoHeaderUpdate", New Object() {dsPOU, sErrorMessage}, Me.uchet_infoHeaderUpdateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises uchet_infoHeaderUpdateCompleted.
        ''' </summary>
        Private Sub Onuchet_infoHeaderUpdateOperationCompleted(ByVal arg As Object)
            If (Not (Me.uchet_infoHeaderUpdateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent uchet_infoHeaderUpdateCompleted(Me, New uchet_infoHeaderUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Dataset-level header writer for modresreg. Its shape matches modresregUpdate, with a
        ''' different operation name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.tortedex.gov.kz/modresregHeaderUpdate", RequestNamespace:="http://www.tortedex.gov.kz/", ResponseNamespace:="http://www.tortedex.gov.kz/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function modresregHeaderUpdate(ByVal dsKPU As WDS_TORTEDEX, ByRef sErrorMessage As String) As WDS_TORTEDEX
            ' Sends dsKPU and the current message.
            Dim results() As Object = Me.Invoke("modresregHeaderUpdate", New Object() {dsKPU, sErrorMessage})
            ' Copies the returned message back.
            sErrorMessage = CType(results(1),String)
            ' Returns the dataset from the reply.
            Return CType(results(0),WDS_TORTEDEX)
        End Function
        
        Public Overloads Sub modresregHeaderUpdateAsync(ByVal dsKPU As WDS_TORTEDEX, ByVal sErrorMessage As String)
            Me.modresregHeaderUpdateAsync(dsKPU, sErrorMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' State overload for the modresreg header write.
        ''' </summary>
        Public Overloads Sub modresregHeaderUpdateAsync(ByVal dsKPU As WDS_TORTEDEX, ByVal sErrorMessage As String, ByVal userState As Object)
            If (Me.modresregHeaderUpdateOperationCompleted Is Nothing) Then
                Me.modresregHeaderUpdateOperationCompleted = AddressOf Me.OnmodresregHeaderUpdateOperationCompleted
            End If
            ' Completion goes to modresregHeaderUpdateCompleted.
            Me.InvokeAsync("modresregHeaderUpdate", New Object() {dsKPU, sErrorMessage}, Me.modresregHeaderUpdateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handler for the modresreg header write.
        ''' </summary>
        Private Sub OnmodresregHeaderUpdateOperationCompleted(ByVal arg As Object)
            If (Not (Me.modresregHeaderUpdateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent modresregHeaderUpdateCompleted(Me, New modresregHeaderUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The non-header modresreg dataset writer; only the operation name separates it from
        ''' modresregHeaderUpdate.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.tortedex.gov.kz/modresregUpdate", RequestNamespace:="http://www.tortedex.gov.kz/", ResponseNamespace:="http://www.tortedex.gov.kz/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function modresregUpdate(ByVal dsKPU As WDS_TORTEDEX, ByRef sErrorMessage As String) As WDS_TORTEDEX
            ' The same argument layout as the header write.
            Dim results() As Object = Me.Invoke("modresregUpdate", New Object() {dsKPU, sErrorMessage})
            ' Message at index 1.
            sErrorMessage = CType(results(1),String)
            ' Dataset at index 0.
            Return CType(results(0),WDS_TORTEDEX)
        End Function
        
        Public Overloads Sub modresregUpdateAsync(ByVal dsKPU As WDS_TORTEDEX, ByVal sErrorMessage As String)
            Me.modresregUpdateAsync(dsKPU, sErrorMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Its own callback, kept apart from the header write's callback.
        ''' </summary>
        Public Overloads Sub modresregUpdateAsync(ByVal dsKPU As WDS_TORTEDEX, ByVal sErrorMessage As String, ByVal userState As Object)
            If (Me.modresregUpdateOperationCompleted Is Nothing) Then
                Me.modresregUpdateOperationCompleted = AddressOf Me.OnmodresregUpdateOperationCompleted
            End If
            ' Result reported through modresregUpdateCompleted.
            Me.InvokeAsync("modresregUpdate", New Object() {dsKPU, sErrorMessage}, Me.modresregUpdateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Builds modresregUpdateCompletedEventArgs.
        ''' </summary>
        Private Sub OnmodresregUpdateOperationCompleted(ByVal arg As Object)
            If (Not (Me.modresregUpdateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent modresregUpdateCompleted(Me, New modresregUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Table-level writer for modresreg, taking and returning modresregDataTable rather than a
        ''' whole dataset.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.tortedex.gov.kz/modresregTableUpdate", RequestNamespace:="http://www.tortedex.gov.kz/", ResponseNamespace:="http://www.tortedex.gov.kz/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function modresregTableUpdate(ByVal table As WDS_TORTEDEX.modresregDataTable, ByRef sErrorMessage As String) As WDS_TORTEDEX.modresregDataTable
            ' The table and the current message are serialized into the request.
            Dim results() As Object = Me.Invoke("modresregTableUpdate", New Object() {table, sErrorMessage})
            ' The returned message overwrites the caller's variable.
            sErrorMessage = CType(results(1),String)
            ' A new table deserialized from the reply.
            Return CType(results(0),WDS_TORTEDEX.modresregDataTable)
        End Function
        
        Public Overloads Sub modresregTableUpdateAsync(ByVal table As WDS_TORTEDEX.modresregDataTable, ByVal sErrorMessage As String)
            Me.modresregTableUpdateAsync(table, sErrorMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Asynchronous table write for modresreg.
        ''' </summary>
        Public Overloads Sub modresregTableUpdateAsync(ByVal table As WDS_TORTEDEX.modresregDataTable, ByVal sErrorMessage As String, ByVal userState As Object)
            If (Me.modresregTableUpdateOperationCompleted Is Nothing) Then
                Me.modresregTableUpdateOperationCompleted = AddressOf Me.OnmodresregTableUpdateOperationCompleted
            End If
            ' Completion goes to modresregTableUpdateCompleted.
            Me.InvokeAsync("modresregTableUpdate", New Object() {table, sErrorMessage}, Me.modresregTableUpdateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the modresreg table-write event when subscribed.
        ''' </summary>
        Private Sub OnmodresregTableUpdateOperationCompleted(ByVal arg As Object)
            If (Not (Me.modresregTableUpdateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent modresregTableUpdateCompleted(Me, New modresregTableUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Table-level writer for tabresume, the table counterpart of TabResumeUpdate below.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.tortedex.gov.kz/tabresumeTableUpdate", RequestNamespace:="http://www.tortedex.gov.kz/", ResponseNamespace:="http://www.tortedex.gov.kz/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function tabresumeTableUpdate(ByVal table As WDS_TORTEDEX.tabresumeDataTable, ByRef sErrorMessage As String) As WDS_TORTEDEX.tabresumeDataTable
            ' Sends the tabresume table and the message.
            Dim results() As Object = Me.Invoke("tabresumeTableUpdate", New Object() {table, sErrorMessage})
            ' Message at index 1.
            sErrorMessage = CType(results(1),String)
            ' Returns the server's tabresumeDataTable.
            Return CType(results(0),WDS_TORTEDEX.tabresumeDataTable)
        End Function
        
        Public Overloads Sub tabresumeTableUpdateAsync(ByVal table As WDS_TORTEDEX.tabresumeDataTable, ByVal sErrorMessage As String)
            Me.tabresumeTableUpdateAsync(table, sErrorMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' State overload for the tabresume table write.
        ''' </summary>
        Public Overloads Sub tabresumeTableUpdateAsync(ByVal table As WDS_TORTEDEX.tabresumeDataTable, ByVal sErrorMessage As String, ByVal userState As Object)
            If (Me.tabresumeTableUpdateOperationCompleted Is Nothing) Then
                Me.tabresumeTableUpdateOperationCompleted = AddressOf Me.OntabresumeTableUpdateOperationCompleted
            End If
            ' Result delivered through tabresumeTableUpdateCompleted.
            Me.InvokeAsync("tabresumeTableUpdate", New Object() {table, sErrorMessage}, Me.tabresumeTableUpdateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handler for the tabresume table write.
        ''' </summary>
        Private Sub OntabresumeTableUpdateOperationCompleted(ByVal arg As Object)
            If (Not (Me.tabresumeTableUpdateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent tabresumeTableUpdateCompleted(Me, New tabresumeTableUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Reads kartorg by free expression. Together with KartorgUpdate and KartorgTableUpdate, it
        ''' gives kartorg one read operation and two write operations in this class.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.tortedex.gov.kz/kartorgFillFree", RequestNamespace:="http://www.tortedex.gov.kz/", ResponseNamespace:="http://www.tortedex.gov.kz/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function kartorgFillFree(ByVal sSqlExpresion As String) As WDS_TORTEDEX
            ' The expression is forwarded unchanged.
            Dim results() As Object = Me.Invoke("kartorgFillFree", New Object() {sSqlExpresion})
            ' Whole-dataset result.
            Return CType(results(0),WDS_TORTEDEX)
        End Function
        
        Public Overloads Sub kartorgFillFreeAsync(ByVal sSqlExpresion As String)
            Me.kartorgFillFreeAsync(sSqlExpresion, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily binds the kartorg read callback.
        ''' </summary>
        Public Overloads Sub kartorgFillFreeAsync(ByVal sSqlExpresion As String, ByVal userState As Object)
            If (Me.kartorgFillFreeOperationCompleted Is Nothing) Then
                Me.kartorgFillFreeOperationCompleted = AddressOf Me.OnkartorgFillFreeOperationCompleted
            End If
            ' Completion goes to kartorgFillFreeCompleted.
            Me.InvokeAsync("kartorgFillFree", New Object() {sSqlExpresion}, Me.kartorgFillFreeOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises kartorgFillFreeCompleted when subscribed.
        ''' </summary>
        Private Sub OnkartorgFillFreeOperationCompleted(ByVal arg As Object)
            If (Not (Me.kartorgFillFreeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent kartorgFillFreeCompleted(Me, New kartorgFillFreeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Dataset-level kartorg writer, the counterpart of KartorgTableUpdate.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.tortedex.gov.kz/KartorgUpdate", RequestNamespace:="http://www.tortedex.gov.kz/", ResponseNamespace:="http://www.tortedex.gov.kz/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function KartorgUpdate(ByVal dsPOU As WDS_TORTEDEX, ByRef sErrorMessage As String) As WDS_TORTEDEX
            ' Sends dsPOU and the current message.
            Dim results() As Object = Me.Invoke("KartorgUpdate", New Object() {dsPOU, sErrorMessage})
            ' The returned message replaces the caller's value.
            sErrorMessage = CType(results(1),String)
            ' Returns the dataset from the reply.
            Return CType(results(0),WDS_TORTEDEX)
        End Function
        
        Public Overloads Sub KartorgUpdateAsync(ByVal dsPOU As WDS_TORTEDEX, ByVal sErrorMessage As String)
            Me.KartorgUpdateAsync(dsPOU, sErrorMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' State overload for the kartorg dataset write.
        ''' </summary>
        Public Overloads Sub KartorgUpdateAsync(ByVal dsPOU As WDS_TORTEDEX, ByVal sErrorMessage As String, ByVal userState As Object)
            If (Me.KartorgUpdateOperationCompleted Is Nothing) Then
                Me.KartorgUpdateOperationCompleted = AddressOf Me.OnKartorgUpdateOperationCompleted
            End If
            ' Result reported through KartorgUpdateCompleted.
            Me.InvokeAsync("KartorgUpdate", New Object() {dsPOU, sErrorMessage}, Me.KartorgUpdateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handler for the kartorg dataset write.
        ''' </summary>
        Private Sub OnKartorgUpdateOperationCompleted(ByVal arg As Object)
            If (Not (Me.KartorgUpdateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent KartorgUpdateCompleted(Me, New KartorgUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Dataset-level uchet_info writer. It has the same signature as uchet_infoHeaderUpdate, so
        ''' which one to call depends only on the server operation wanted.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.tortedex.gov.kz/uchet_infoUpdate", RequestNamespace:="http://www.tortedex.gov.kz/", ResponseNamespace:="http://www.tortedex.gov.kz/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function uchet_infoUpdate(ByVal dsPOU As WDS_TORTEDEX, ByRef sErrorMessage As String) As WDS_TORTEDEX
            ' Sent under the uchet_infoUpdate operation name.
            Dim results() As Object = Me.Invoke("uchet_infoUpdate", New Object() {dsPOU, sErrorMessage})
            ' Message at index 1.
            sErrorMessage = CType(results(1),String)
            ' Dataset at index 0.
            Return CType(results(0),WDS_TORTEDEX)
        End Function
        
        Public Overloads Sub uchet_infoUpdateAsync(ByVal dsPOU As WDS_TORTEDEX, ByVal sErrorMessage As String)
            Me.uchet_infoUpdateAsync(dsPOU, sErrorMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Asynchronous uchet_info dataset write.
        ''' </summary>
        Public Overloads Sub uchet_infoUpdateAsync(ByVal dsPOU As WDS_TORTEDEX, ByVal sErrorMessage As String, ByVal userState As Object)
            If (Me.uchet_infoUpdateOperationCompleted Is Nothing) Then
                Me.uchet_infoUpdateOperationCompleted = AddressOf Me.Onuchet_infoUpdateOperationCompleted
            End If
            ' Completion goes to uchet_infoUpdateCompleted.
            Me.InvokeAsync("uchet_infoUpdate", New Object() {dsPOU, sErrorMessage}, Me.uchet_infoUpdateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Builds uchet_infoUpdateCompletedEventArgs.
        ''' </summary>
        Private Sub Onuchet_infoUpdateOperationCompleted(ByVal arg As Object)
            If (Not (Me.uchet_infoUpdateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent uchet_infoUpdateCompleted(Me, New uchet_infoUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Dataset-level writer for tabresume. Its capitalisation differs from
        ''' tabresumeTableUpdate, and the string passed to Invoke must match this method's own name
        ''' exactly.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.tortedex.gov.kz/TabResumeUpdate", RequestNamespace:="http://www.tortedex.gov.kz/", ResponseNamespace:="http://www.tortedex.gov.kz/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TabResumeUpdate(ByVal dsRESUME As WDS_TORTEDEX, ByRef sErrorMessage As String) As WDS_TORTEDEX
            ' Sends dsRESUME with the current message.
            Dim results() As Object = Me.Invoke("TabResumeUpdate", New Object() {dsRESUME, sErrorMessage})
            ' The returned message is copied back.
            sErrorMessage = CType(results(1),String)
            ' A new dataset is returned from the reply.
            Return CType(results(0),WDS_TORTEDEX)
        End Function
        
        Public Overloads Sub TabResumeUpdateAsync(ByVal dsRESUME As WDS_TORTEDEX, ByVal sErrorMessage As String)
            Me.TabResumeUpdateAsync(dsRESUME, sErrorMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' State overload for the tabresume dataset write.
        ''' </summary>
        Public Overloads Sub TabResumeUpdateAsync(ByVal dsRESUME As WDS_TORTEDEX, ByVal sErrorMessage As String, ByVal userState As Object)
            If (Me.TabResumeUpdateOperationCompleted Is Nothing) Then
                Me.TabResumeUpdateOperationCompleted = AddressOf Me.OnTabResumeUpdateOperationCompleted
            End If
            ' Result delivered through TabResumeUpdateCompleted.
            Me.InvokeAsync("TabResumeUpdate", New Object() {dsRESUME, sErrorMessage}, Me.TabResumeUpdateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handler for the tabresume dataset write.
        ''' </summary>
        Private Sub OnTabResumeUpdateOperationCompleted(ByVal arg As Object)
            If (Not (Me.TabResumeUpdateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent TabResumeUpdateCompleted(Me, New TabResumeUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends two strings, sCoduoz then sPrefix, and returns a WDS_CL.cl_totalDataTable. Both
        ''' strings are sent without local checks.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.tortedex.gov.kz/CL_TOTALFillByCODUOZ_PREFIX", RequestNamespace:="http://www.tortedex.gov.kz/", ResponseNamespace:="http://www.tortedex.gov.kz/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CL_TOTALFillByCODUOZ_PREFIX(ByVal sCoduoz As String, ByVal sPrefix As String) As WDS_CL.cl_totalDataTable
            ' The argument order must match the parameter order for the wrapped request.
            Dim results() As Object = Me.Invoke("CL_TOTALFillByCODUOZ_PREFIX", New Object() {sCoduoz, sPrefix})
            ' The cast target is the table nested in WDS_CL, not the dataset.
            Return CType(results(0),WDS_CL.cl_totalDataTable)
        End Function
        
        Public Overloads Sub CL_TOTALFillByCODUOZ_PREFIXAsync(ByVal sCoduoz As String, ByVal sPrefix As String)
            Me.CL_TOTALFillByCODUOZ_PREFIXAsync(sCoduoz, sPrefix, Nothing)
        End Sub
        
        ''' <summary>
        ''' State overload for the CL_TOTAL lookup.
        ''' </summary>
        Public Overloads Sub CL_TOTALFillByCODUOZ_PREFIXAsync(ByVal sCoduoz As String, ByVal sPrefix As String, ByVal userState As Object)
            If (Me.CL_TOTALFillByCODUOZ_PREFIXOperationCompleted Is Nothing) Then
                Me.CL_TOTALFillByCODUOZ_PREFIXOperationCompleted = AddressOf Me.OnCL_TOTALFillByCODUOZ_PREFIXOperationCompleted
            End If
            ' The argument array must match the blocking call's array.
            Me.InvokeAsync("CL_TOTALFillByCODUOZ_PREFIX", New Object() {sCoduoz, sPrefix}, Me.CL_TOTALFillByCODUOZ_PREFIXOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Final completion handler, raising CL_TOTALFillByCODUOZ_PREFIXCompleted.
        ''' </summary>
        Private Sub OnCL_TOTALFillByCODUOZ_PREFIXOperationCompleted(ByVal arg As Object)
            If (Not (Me.CL_TOTALFillByCODUOZ_PREFIXCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CL_TOTALFillByCODUOZ_PREFIXCompleted(Me, New CL_TOTALFillByCODUOZ_PREFIXCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards to the base class, which cancels the outstanding call started with the same
        ''' userState. Calls made through the stateless ...Async overloads all share the state
        ''' Nothing.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Decides whether a URL counts as a local endpoint for the credential rules in the
        ''' constructor and the Url setter.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' Nothing or the empty string means no endpoint yet and is counted as non-local. This
            ' is why the constructor's first Url assignment switches nothing off.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' Any other string must parse as an absolute URI. A relative or malformed value throws
            ' UriFormatException here, which escapes from the Url setter or the constructor.
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            ' Every other host or port combination is treated as non-local.
            Return false
        End Function
    End Class
    
End Namespace
