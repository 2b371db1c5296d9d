' Client-side SOAP proxy operations for machine tools, machine operators, machines, batches and
' machine status reports, each exposed as a blocking call and an event-based asynchronous call.
' The blocking function hands its method name and an ordered argument array to the base class's
' Invoke and casts the first returned element to the declared type. The Async overloads lazily
' cache one completion delegate per operation and pass it to InvokeAsync together with the
' caller's userState. When the call finishes, the matching On...OperationCompleted handler wraps
' the outcome in a typed event-args object and raises the Completed event. Every operation shares
' the same endpoint, SOAP namespace and the base class's connection settings.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class TelvinoInterface
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    '''<remarks/>
    Public Overloads Sub GetMcToolListAsync(ByVal lMcToolID As Long, ByVal userGroup As Integer, ByVal userState As Object)
        ' The completion delegate is created on first use and then kept in a field, so later calls
        ' for this operation reuse one delegate. Concurrent calls therefore share the same
        ' callback and are told apart only by their userState.
        If (Me.GetMcToolListOperationCompleted Is Nothing) Then
            Me.GetMcToolListOperationCompleted = AddressOf Me.OnGetMcToolListOperationCompleted
        End If
        ' InvokeAsync returns at once and reports the outcome through the cached callback. The
        ' argument array must follow the server method's parameter order, because arguments are
        ' serialized by position. The same userState object is also the key that CancelAsync uses
        ' to cancel this call.
        Me.InvokeAsync("GetMcToolList", New Object() {lMcToolID, userGroup}, Me.GetMcToolListOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Called by the base class when a GetMcToolList request ends, whether it succeeded, failed or
    ''' was cancelled.
    ''' </summary>
    Private Sub OnGetMcToolListOperationCompleted(ByVal arg As Object)
        ' This tests the hidden backing field of the event, so no event-args object is built when
        ' nobody has subscribed.
        If (Not (Me.GetMcToolListCompletedEvent) Is Nothing) Then
            ' The base class always passes an InvokeCompletedEventArgs here, so this narrowing
            ' cast relies on that contract and not on the declared Object type.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are all forwarded unchanged. Faults are not
            ' thrown on this path, so subscribers must check Error and Cancelled before they use
            ' the results.
            RaiseEvent GetMcToolListCompleted(Me, New GetMcToolListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/InsertMcToolRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function InsertMcToolRecord(ByVal mcToolInfo As McToolInformation) As McToolInformation
        ' Invoke blocks until the response arrives and finds the client method by this exact name,
        ' so the string must stay equal to the function's own name. A server fault is raised as a
        ' SoapException and a transport failure as a WebException, and neither is caught here.
        Dim results() As Object = Me.Invoke("InsertMcToolRecord", New Object() {mcToolInfo})
        ' Element 0 holds the return value; any out parameters would follow it. If the response
        ' carries no element, the cast yields Nothing and the caller gets Nothing.
        Return CType(results(0),McToolInformation)
    End Function
    
    '''<remarks/>
    Public Overloads Sub InsertMcToolRecordAsync(ByVal mcToolInfo As McToolInformation)
        ' Convenience overload that passes Nothing as userState. It is meant for cases where the
        ' caller has no need to match completions to requests or to cancel one call specifically.
        Me.InsertMcToolRecordAsync(mcToolInfo, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub InsertMcToolRecordAsync(ByVal mcToolInfo As McToolInformation, ByVal userState As Object)
        ' Lazily caches the insert-completion delegate, exactly as the other Async methods in this
        ' class do.
        If (Me.InsertMcToolRecordOperationCompleted Is Nothing) Then
            Me.InsertMcToolRecordOperationCompleted = AddressOf Me.OnInsertMcToolRecordOperationCompleted
        End If
        ' The record travels as the single wrapped argument. Under the wrapped literal style its
        ' parameter name becomes the XML element name, so renaming mcToolInfo changes what the
        ' service receives.
        Me.InvokeAsync("InsertMcToolRecord", New Object() {mcToolInfo}, Me.InsertMcToolRecordOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for InsertMcToolRecordAsync; it runs on the path chosen by the base
    ''' class's async machinery.
    ''' </summary>
    Private Sub OnInsertMcToolRecordOperationCompleted(ByVal arg As Object)
        ' Skips building the typed event arguments when InsertMcToolRecordCompleted has no
        ' handlers.
        If (Not (Me.InsertMcToolRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Packs the raw results with the error, cancel flag and caller's state, so handlers
            ' can tell concurrent inserts apart.
            RaiseEvent InsertMcToolRecordCompleted(Me, New InsertMcToolRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateMcToolRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdateMcToolRecord(ByVal mcToolInfo As McToolInformation) As McToolInformation
        ' The update sends the whole McToolInformation object, and any member the serializer skips
        ' will not reach the server.
        Dim results() As Object = Me.Invoke("UpdateMcToolRecord", New Object() {mcToolInfo})
        ' Returns the record as the server sends it back after the update, which can differ from
        ' the object passed in. A missing element yields Nothing.
        Return CType(results(0),McToolInformation)
    End Function
    
    '''<remarks/>
    Public Overloads Sub UpdateMcToolRecordAsync(ByVal mcToolInfo As McToolInformation)
        ' Forwards to the full overload with no userState.
        Me.UpdateMcToolRecordAsync(mcToolInfo, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UpdateMcToolRecordAsync(ByVal mcToolInfo As McToolInformation, ByVal userState As Object)
        ' The delegate field is filled only once per proxy instance, so every update shares the
        ' same OnUpdateMcToolRecordOperationCompleted callback.
        If (Me.UpdateMcToolRecordOperationCompleted Is Nothing) Then
            Me.UpdateMcToolRecordOperationCompleted = AddressOf Me.OnUpdateMcToolRecordOperationCompleted
        End If
        ' Starts the update without blocking; the outcome arrives through
        ' UpdateMcToolRecordCompleted.
        Me.InvokeAsync("UpdateMcToolRecord", New Object() {mcToolInfo}, Me.UpdateMcToolRecordOperationCompleted, userState)
    End Sub
    
    Private Sub OnUpdateMcToolRecordOperationCompleted(ByVal arg As Object)
        ' With no subscribers, the finished update is dropped silently, including any error it
        ' carried.
        If (Not (Me.UpdateMcToolRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the base-class results in the operation-specific event args before raising the
            ' event.
            RaiseEvent UpdateMcToolRecordCompleted(Me, New UpdateMcToolRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteMcToolRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DeleteMcToolRecord(ByVal lMcToolID As Long) As McToolInformation
        ' The Long identifier is boxed into the argument array and serialized as an XML long, so
        ' only its numeric value reaches the service.
        Dim results() As Object = Me.Invoke("DeleteMcToolRecord", New Object() {lMcToolID})
        ' Delete returns an McToolInformation, not a status flag. What it holds is decided by the
        ' service; a missing element yields Nothing.
        Return CType(results(0),McToolInformation)
    End Function
    
    '''<remarks/>
    Public Overloads Sub DeleteMcToolRecordAsync(ByVal lMcToolID As Long)
        ' Deletes asynchronously with no user state attached.
        Me.DeleteMcToolRecordAsync(lMcToolID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeleteMcToolRecordAsync(ByVal lMcToolID As Long, ByVal userState As Object)
        ' Ensures the delete-completion delegate exists before the first asynchronous delete.
        If (Me.DeleteMcToolRecordOperationCompleted Is Nothing) Then
            Me.DeleteMcToolRecordOperationCompleted = AddressOf Me.OnDeleteMcToolRecordOperationCompleted
        End If
        ' The tool identifier is the only argument in the request body.
        Me.InvokeAsync("DeleteMcToolRecord", New Object() {lMcToolID}, Me.DeleteMcToolRecordOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Translates the generic completion of a delete into the DeleteMcToolRecordCompleted event.
    ''' </summary>
    Private Sub OnDeleteMcToolRecordOperationCompleted(ByVal arg As Object)
        ' Delete completions that nobody listens for are discarded here.
        If (Not (Me.DeleteMcToolRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent DeleteMcToolRecordCompleted(Me, New DeleteMcToolRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeactiveateMcToolRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DeactiveateMcToolRecord(ByVal lMcToolID As Long) As McToolInformation
        ' The method-name string and the SOAPAction must keep their present spelling exactly,
        ' because Invoke looks the method up by this name and the server dispatches on the action.
        Dim results() As Object = Me.Invoke("DeactiveateMcToolRecord", New Object() {lMcToolID})
        ' Casts the single return element to McToolInformation; it is Nothing when the response
        ' has no element.
        Return CType(results(0),McToolInformation)
    End Function
    
    '''<remarks/>
    Public Overloads Sub DeactiveateMcToolRecordAsync(ByVal lMcToolID As Long)
        ' No-state overload for the deactivation call.
        Me.DeactiveateMcToolRecordAsync(lMcToolID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeactiveateMcToolRecordAsync(ByVal lMcToolID As Long, ByVal userState As Object)
        ' One cached delegate serves every DeactiveateMcToolRecordAsync call on this instance.
        If (Me.DeactiveateMcToolRecordOperationCompleted Is Nothing) Then
            Me.DeactiveateMcToolRecordOperationCompleted = AddressOf Me.OnDeactiveateMcToolRecordOperationCompleted
        End If
        ' Argument order and the method name must agree with the DeactiveateMcToolRecord function,
        ' which the base class reflects over.
        Me.InvokeAsync("DeactiveateMcToolRecord", New Object() {lMcToolID}, Me.DeactiveateMcToolRecordOperationCompleted, userState)
    End Sub
    
    Private Sub OnDeactiveateMcToolRecordOperationCompleted(ByVal arg As Object)
        ' Raises nothing when the completed event has no handlers.
        If (Not (Me.DeactiveateMcToolRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Hands the caller its userState back, so it can match this completion to the request
            ' that started it.
            RaiseEvent DeactiveateMcToolRecordCompleted(Me, New DeactiveateMcToolRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetMcOperatorList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetMcOperatorList(ByVal lMcOperatorID As Long, ByVal userGroup As Integer) As McOperatorInformation()
        ' Two arguments, the operator identifier and then the user group, packed in the same order
        ' as the server method declares them.
        Dim results() As Object = Me.Invoke("GetMcOperatorList", New Object() {lMcOperatorID, userGroup})
        ' The reply is cast straight to an array. A response with an empty list gives a
        ' zero-length array, while an absent element gives Nothing, so callers should handle both.
        Return CType(results(0),McOperatorInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetMcOperatorListAsync(ByVal lMcOperatorID As Long, ByVal userGroup As Integer)
        ' Supplies Nothing as userState so callers can start the request with just the two filter
        ' values.
        Me.GetMcOperatorListAsync(lMcOperatorID, userGroup, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetMcOperatorListAsync(ByVal lMcOperatorID As Long, ByVal userGroup As Integer, ByVal userState As Object)
        ' Lazy creation of the operator-list completion delegate.
        If (Me.GetMcOperatorListOperationCompleted Is Nothing) Then
            Me.GetMcOperatorListOperationCompleted = AddressOf Me.OnGetMcOperatorListOperationCompleted
        End If
        ' The same two arguments as the blocking call, in the same order; swapping them would send
        ' each value under the other parameter.
        Me.InvokeAsync("GetMcOperatorList", New Object() {lMcOperatorID, userGroup}, Me.GetMcOperatorListOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Bridges the generic completion of GetMcOperatorList to its typed event.
    ''' </summary>
    Private Sub OnGetMcOperatorListOperationCompleted(ByVal arg As Object)
        ' The event's backing field is Nothing until a handler is attached with AddHandler or
        ' Handles.
        If (Not (Me.GetMcOperatorListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results stays untyped here; the typed event args are responsible for exposing it as
            ' an operator array.
            RaiseEvent GetMcOperatorListCompleted(Me, New GetMcOperatorListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/InsertMcOperatorRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function InsertMcOperatorRecord(ByVal mcOperatorInfo As McOperatorInformation) As McOperatorInformation
        ' The insert sends the full operator object as one wrapped parameter named mcOperatorInfo.
        Dim results() As Object = Me.Invoke("InsertMcOperatorRecord", New Object() {mcOperatorInfo})
        ' The returned operator object can carry values filled in by the server, so callers should
        ' use it rather than the object they sent.
        Return CType(results(0),McOperatorInformation)
    End Function
    
    '''<remarks/>
    Public Overloads Sub InsertMcOperatorRecordAsync(ByVal mcOperatorInfo As McOperatorInformation)
        ' Starts the insert with no correlation state.
        Me.InsertMcOperatorRecordAsync(mcOperatorInfo, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub InsertMcOperatorRecordAsync(ByVal mcOperatorInfo As McOperatorInformation, ByVal userState As Object)
        ' The delegate is assigned once and reused by every later asynchronous operator insert.
        If (Me.InsertMcOperatorRecordOperationCompleted Is Nothing) Then
            Me.InsertMcOperatorRecordOperationCompleted = AddressOf Me.OnInsertMcOperatorRecordOperationCompleted
        End If
        ' Queues the insert; failures are reported through the event's Error property and are not
        ' thrown from this method.
        Me.InvokeAsync("InsertMcOperatorRecord", New Object() {mcOperatorInfo}, Me.InsertMcOperatorRecordOperationCompleted, userState)
    End Sub
    
    Private Sub OnInsertMcOperatorRecordOperationCompleted(ByVal arg As Object)
        ' Unsubscribed completions end here with no further work.
        If (Not (Me.InsertMcOperatorRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' All four completion values are forwarded, so cancellation and errors are visible to
            ' the handler.
            RaiseEvent InsertMcOperatorRecordCompleted(Me, New InsertMcOperatorRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateMcOperatorRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdateMcOperatorRecord(ByVal mcOperatorInfo As McOperatorInformation) As McOperatorInformation
        ' Sends the operator object to the UpdateMcOperatorRecord action and blocks for the reply.
        Dim results() As Object = Me.Invoke("UpdateMcOperatorRecord", New Object() {mcOperatorInfo})
        ' Casts the reply element; a response with no element produces Nothing rather than an
        ' exception.
        Return CType(results(0),McOperatorInformation)
    End Function
    
    '''<remarks/>
    Public Overloads Sub UpdateMcOperatorRecordAsync(ByVal mcOperatorInfo As McOperatorInformation)
        ' Overload without userState for callers that run one update at a time.
        Me.UpdateMcOperatorRecordAsync(mcOperatorInfo, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UpdateMcOperatorRecordAsync(ByVal mcOperatorInfo As McOperatorInformation, ByVal userState As Object)
        ' Caches the update-completion delegate on first use.
        If (Me.UpdateMcOperatorRecordOperationCompleted Is Nothing) Then
            Me.UpdateMcOperatorRecordOperationCompleted = AddressOf Me.OnUpdateMcOperatorRecordOperationCompleted
        End If
        ' Starts the asynchronous operator update with the caller's state attached for correlation
        ' and cancellation.
        Me.InvokeAsync("UpdateMcOperatorRecord", New Object() {mcOperatorInfo}, Me.UpdateMcOperatorRecordOperationCompleted, userState)
    End Sub
    
    Private Sub OnUpdateMcOperatorRecordOperationCompleted(ByVal arg As Object)
        ' Skips building event args when no handler is registered for the update event.
        If (Not (Me.UpdateMcOperatorRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent UpdateMcOperatorRecordCompleted(Me, New UpdateMcOperatorRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteMcOperatorRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DeleteMcOperatorRecord(ByVal lMcOperatorID As Long) As McOperatorInformation
        ' Only the operator identifier is sent, serialized as an XML long.
        Dim results() As Object = Me.Invoke("DeleteMcOperatorRecord", New Object() {lMcOperatorID})
        ' The reply is a single McOperatorInformation object; its contents after a delete are
        ' defined by the service.
        Return CType(results(0),McOperatorInformation)
    End Function
    
    '''<remarks/>
    Public Overloads Sub DeleteMcOperatorRecordAsync(ByVal lMcOperatorID As Long)
        ' Delegates to the full overload with Nothing as userState.
        Me.DeleteMcOperatorRecordAsync(lMcOperatorID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeleteMcOperatorRecordAsync(ByVal lMcOperatorID As Long, ByVal userState As Object)
        ' Lazily binds OnDeleteMcOperatorRecordOperationCompleted as the shared callback.
        If (Me.DeleteMcOperatorRecordOperationCompleted Is Nothing) Then
            Me.DeleteMcOperatorRecordOperationCompleted = AddressOf Me.OnDeleteMcOperatorRecordOperationCompleted
        End If
        ' Non-blocking delete; the result is delivered through DeleteMcOperatorRecordCompleted.
        Me.InvokeAsync("DeleteMcOperatorRecord", New Object() {lMcOperatorID}, Me.DeleteMcOperatorRecordOperationCompleted, userState)
    End Sub
    
    Private Sub OnDeleteMcOperatorRecordOperationCompleted(ByVal arg As Object)
        ' Does nothing when no code has subscribed to the delete event.
        If (Not (Me.DeleteMcOperatorRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent DeleteMcOperatorRecordCompleted(Me, New DeleteMcOperatorRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeactiveateMcOperatorRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DeactiveateMcOperatorRecord(ByVal lMcOperatorID As Long) As McOperatorInformation
        ' The action name string must match the function's own name, spelling included, for Invoke
        ' to resolve the method.
        Dim results() As Object = Me.Invoke("DeactiveateMcOperatorRecord", New Object() {lMcOperatorID})
        ' Returns the operator object produced by the deactivation, or Nothing when the response
        ' has no element.
        Return CType(results(0),McOperatorInformation)
    End Function
    
    '''<remarks/>
    Public Overloads Sub DeactiveateMcOperatorRecordAsync(ByVal lMcOperatorID As Long)
        ' Shorthand overload with no user state.
        Me.DeactiveateMcOperatorRecordAsync(lMcOperatorID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeactiveateMcOperatorRecordAsync(ByVal lMcOperatorID As Long, ByVal userState As Object)
        ' One delegate per proxy handles every asynchronous operator deactivation.
        If (Me.DeactiveateMcOperatorRecordOperationCompleted Is Nothing) Then
            Me.DeactiveateMcOperatorRecordOperationCompleted = AddressOf Me.OnDeactiveateMcOperatorRecordOperationCompleted
        End If
        ' The operator identifier is the only payload of the deactivation request.
        Me.InvokeAsync("DeactiveateMcOperatorRecord", New Object() {lMcOperatorID}, Me.DeactiveateMcOperatorRecordOperationCompleted, userState)
    End Sub
    
    Private Sub OnDeactiveateMcOperatorRecordOperationCompleted(ByVal arg As Object)
        ' Drops the result when nothing listens on the deactivation event.
        If (Not (Me.DeactiveateMcOperatorRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent DeactiveateMcOperatorRecordCompleted(Me, New DeactiveateMcOperatorRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetOperatorInfoFromUserID", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetOperatorInfoFromUserID(ByVal lUserID As Long) As McOperatorInformation()
        ' Looks operators up by a user identifier rather than an operator identifier; the reply is
        ' an array, not a single record.
        Dim results() As Object = Me.Invoke("GetOperatorInfoFromUserID", New Object() {lUserID})
        ' The result can be empty, hold several operators or be Nothing, and the caller must
        ' handle each case.
        Return CType(results(0),McOperatorInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetOperatorInfoFromUserIDAsync(ByVal lUserID As Long)
        ' Starts the lookup with no user state.
        Me.GetOperatorInfoFromUserIDAsync(lUserID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetOperatorInfoFromUserIDAsync(ByVal lUserID As Long, ByVal userState As Object)
        ' Caches the delegate for user-ID lookups the first time one is made asynchronously.
        If (Me.GetOperatorInfoFromUserIDOperationCompleted Is Nothing) Then
            Me.GetOperatorInfoFromUserIDOperationCompleted = AddressOf Me.OnGetOperatorInfoFromUserIDOperationCompleted
        End If
        ' The single user identifier is sent in the wrapped request body.
        Me.InvokeAsync("GetOperatorInfoFromUserID", New Object() {lUserID}, Me.GetOperatorInfoFromUserIDOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetOperatorInfoFromUserIDOperationCompleted(ByVal arg As Object)
        ' Raises GetOperatorInfoFromUserIDCompleted only when handlers exist.
        If (Not (Me.GetOperatorInfoFromUserIDCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetOperatorInfoFromUserIDCompleted(Me, New GetOperatorInfoFromUserIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetMachineListbyLine", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetMachineListbyLine(ByVal iLineID As Integer) As MachineInformation()
        ' The line identifier is an Integer here, unlike the Long identifiers used by the tool and
        ' operator calls, and is serialized as an XML int.
        Dim results() As Object = Me.Invoke("GetMachineListbyLine", New Object() {iLineID})
        ' The machine list comes back as an array that is Nothing when the response omits it.
        Return CType(results(0),MachineInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetMachineListbyLineAsync(ByVal iLineID As Integer)
        ' Convenience form that passes no userState.
        Me.GetMachineListbyLineAsync(iLineID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetMachineListbyLineAsync(ByVal iLineID As Integer, ByVal userState As Object)
        ' The delegate is stored so that repeated list requests reuse the same callback.
        If (Me.GetMachineListbyLineOperationCompleted Is Nothing) Then
            Me.GetMachineListbyLineOperationCompleted = AddressOf Me.OnGetMachineListbyLineOperationCompleted
        End If
        ' Non-blocking form of GetMachineListbyLine with the line identifier as its only argument.
        Me.InvokeAsync("GetMachineListbyLine", New Object() {iLineID}, Me.GetMachineListbyLineOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetMachineListbyLineOperationCompleted(ByVal arg As Object)
        ' Skips allocating event args when nothing is subscribed.
        If (Not (Me.GetMachineListbyLineCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetMachineListbyLineCompleted(Me, New GetMachineListbyLineCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetMachineStateID", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetMachineStateID(ByVal dtDaetTime As Date, ByVal strMachineName As String) As Integer
        ' Sends a Date and a machine name. The Date is serialized as an XML dateTime, so its Kind
        ' affects how the value is written.
        Dim results() As Object = Me.Invoke("GetMachineStateID", New Object() {dtDaetTime, strMachineName})
        ' CType of Nothing to Integer yields 0, so a response with no element returns 0 rather
        ' than throwing. A real state identifier of 0 therefore looks the same as an empty reply.
        Return CType(results(0),Integer)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetMachineStateIDAsync(ByVal dtDaetTime As Date, ByVal strMachineName As String)
        ' Passes Nothing as userState for the state-ID lookup.
        Me.GetMachineStateIDAsync(dtDaetTime, strMachineName, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetMachineStateIDAsync(ByVal dtDaetTime As Date, ByVal strMachineName As String, ByVal userState As Object)
        ' Lazily assigns the state-ID completion delegate.
        If (Me.GetMachineStateIDOperationCompleted Is Nothing) Then
            Me.GetMachineStateIDOperationCompleted = AddressOf Me.OnGetMachineStateIDOperationCompleted
        End If
        ' The date goes first and the machine name second, in the same order as the blocking call.
        Me.InvokeAsync("GetMachineStateID", New Object() {dtDaetTime, strMachineName}, Me.GetMachineStateIDOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetMachineStateIDOperationCompleted(ByVal arg As Object)
        ' Without subscribers, the completed state-ID lookup is ignored.
        If (Not (Me.GetMachineStateIDCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetMachineStateIDCompleted(Me, New GetMachineStateIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetBatchID", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetBatchID(ByVal strJobNum As String, ByVal iMachineStateID As Integer, ByVal lDataSetID As Long) As Integer
        ' Three arguments in fixed order: the job number string, then the machine state
        ' identifier, then the data-set identifier.
        Dim results() As Object = Me.Invoke("GetBatchID", New Object() {strJobNum, iMachineStateID, lDataSetID})
        ' As with GetMachineStateID, an absent result converts to 0.
        Return CType(results(0),Integer)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetBatchIDAsync(ByVal strJobNum As String, ByVal iMachineStateID As Integer, ByVal lDataSetID As Long)
        ' Forwards the three lookup values with no user state.
        Me.GetBatchIDAsync(strJobNum, iMachineStateID, lDataSetID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetBatchIDAsync(ByVal strJobNum As String, ByVal iMachineStateID As Integer, ByVal lDataSetID As Long, ByVal userState As Object)
        ' The batch-ID completion delegate is created once and then reused.
        If (Me.GetBatchIDOperationCompleted Is Nothing) Then
            Me.GetBatchIDOperationCompleted = AddressOf Me.OnGetBatchIDOperationCompleted
        End If
        ' The argument array mirrors the blocking call exactly; changing the order would send
        ' values under the wrong element names.
        Me.InvokeAsync("GetBatchID", New Object() {strJobNum, iMachineStateID, lDataSetID}, Me.GetBatchIDOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetBatchIDOperationCompleted(ByVal arg As Object)
        ' Returns early when GetBatchIDCompleted has no handlers.
        If (Not (Me.GetBatchIDCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetBatchIDCompleted(Me, New GetBatchIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetJobNameAndBatchIDByDataSetID", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetJobNameAndBatchIDByDataSetID(ByVal lDataSetID As Long) As BatchInformation()
        ' Takes only the data-set identifier and returns an array of BatchInformation rather than
        ' a single value.
        Dim results() As Object = Me.Invoke("GetJobNameAndBatchIDByDataSetID", New Object() {lDataSetID})
        ' The cast covers the whole array; a missing element produces Nothing rather than an empty
        ' array.
        Return CType(results(0),BatchInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetJobNameAndBatchIDByDataSetIDAsync(ByVal lDataSetID As Long)
        ' Starts the lookup with Nothing as user state.
        Me.GetJobNameAndBatchIDByDataSetIDAsync(lDataSetID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetJobNameAndBatchIDByDataSetIDAsync(ByVal lDataSetID As Long, ByVal userState As Object)
        ' Ensures the completion delegate for this lookup exists before the first request.
        If (Me.GetJobNameAndBatchIDByDataSetIDOperationCompleted Is Nothing) Then
            Me.GetJobNameAndBatchIDByDataSetIDOperationCompleted = AddressOf Me.OnGetJobNameAndBatchIDByDataSetIDOperationCompleted
        End If
        ' The data-set identifier is sent as an XML long.
        Me.InvokeAsync("GetJobNameAndBatchIDByDataSetID", New Object() {lDataSetID}, Me.GetJobNameAndBatchIDByDataSetIDOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetJobNameAndBatchIDByDataSetIDOperationCompleted(ByVal arg As Object)
        ' Only raises the typed event when a handler has been attached.
        If (Not (Me.GetJobNameAndBatchIDByDataSetIDCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetJobNameAndBatchIDByDataSetIDCompleted(Me, New GetJobNameAndBatchIDByDataSetIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetMachineStatusReportList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetMachineStatusReportList(ByVal strJobNum As String, ByVal iLevel As Integer, ByVal iSortID As Integer, ByVal iBuildingID As Integer, ByVal iLastNDays As Integer, ByVal strMachineName As String, ByVal userGroupID As Integer) As MachineStatusReportInformation()
        ' Seven filter values are sent in this exact order, matching the signature. The service
        ' alone decides how the level, sort, building, day-count and group values filter the
        ' report.
        Dim results() As Object = Me.Invoke("GetMachineStatusReportList", New Object() {strJobNum, iLevel, iSortID, iBuildingID, iLastNDays, strMachineName, userGroupID})
        ' Casts the report rows to an array, which is Nothing when the response has no element.
        Return CType(results(0),MachineStatusReportInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetMachineStatusReportListAsync(ByVal strJobNum As String, ByVal iLevel As Integer, ByVal iSortID As Integer, ByVal iBuildingID As Integer, ByVal iLastNDays As Integer, ByVal strMachineName As String, ByVal userGroupID As Integer)
        ' Passes all seven filters through unchanged, plus Nothing as userState.
        Me.GetMachineStatusReportListAsync(strJobNum, iLevel, iSortID, iBuildingID, iLastNDays, strMachineName, userGroupID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetMachineStatusReportListAsync(ByVal strJobNum As String, ByVal iLevel As Integer, ByVal iSortID As Integer, ByVal iBuildingID As Integer, ByVal iLastNDays As Integer, ByVal strMachineName As String, ByVal userGroupID As Integer, ByVal userState As Object)
        ' Caches the status-report completion delegate on first use.
        If (Me.GetMachineStatusReportListOperationCompleted Is Nothing) Then
            Me.GetMachineStatusReportListOperationCompleted = AddressOf Me.OnGetMachineStatusReportListOperationCompleted
        End If
        ' Keep the asynchronous argument list in step with the blocking version; a mismatch would
        ' only show up as wrong data on the server side.
        Me.InvokeAsync("GetMachineStatusReportList", New Object() {strJobNum, iLevel, iSortID, iBuildingID, iLastNDays, strMachineName, userGroupID}, Me.GetMachineStatusReportListOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetMachineStatusReportListOperationCompleted(ByVal arg As Object)
        ' Does nothing when no handler is registered for the status-report event.
        If (Not (Me.GetMachineStatusReportListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Forwards the report results together with the error, cancellation flag and caller
            ' state.
            RaiseEvent GetMachineStatusReportListCompleted(Me, New GetMachineStatusReportListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
