' Client-side SOAP calls to a web service that manages WfMaster, WfStage and WfOperations records,
' McStatus and McTool data, each offered as a blocking call and as an event-based asynchronous
' call. A blocking function packs its arguments into an object array, passes it with its own
' method name to the inherited Invoke, and casts the first returned element to the declared type.
' An asynchronous pair funnels into one overload that creates the operation's completion delegate
' on first use and starts InvokeAsync with it. When the call ends, control returns through a
' private callback that wraps the raw completion data in a typed event argument and raises the
' matching Completed event. Delegates and events belong to the proxy instance, so every call of
' the same operation on one object shares them.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class TelvinoInterface
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' The action URI and the tempuri.org request and response namespaces must match what the
    ''' service declares. With Literal use and Wrapped style, the arguments travel as child elements
    ''' of an element named after the operation, and each child takes its parameter's name. Renaming
    ''' objMcStatus would therefore change the XML the server receives.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetMcStatus", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SetMcStatus(ByVal objMcStatus As McStatusInformation) As McStatusInformation
        ' Invoke finds this method's SOAP metadata by the name string, so the string must stay
        ' identical to the function name. The call blocks the calling thread until the reply
        ' arrives or the inherited Timeout passes. A SOAP fault or a transport failure surfaces as
        ' an exception rather than a return value.
        Dim results() As Object = Me.Invoke("SetMcStatus", New Object() {objMcStatus})
        ' Element 0 holds the deserialized return value; ByRef or out parameters would follow it,
        ' and this signature has none. If the reply carries no value, CType of Nothing yields
        ' Nothing instead of throwing, so callers can receive a null McStatusInformation.
        Return CType(results(0),McStatusInformation)
    End Function
    
    ''' <summary>
    ''' With Nothing as the user state, a Completed handler cannot tell overlapping SetMcStatus
    ''' calls apart, and CancelAsync cannot single one of them out.
    ''' </summary>
    Public Overloads Sub SetMcStatusAsync(ByVal objMcStatus As McStatusInformation)
        Me.SetMcStatusAsync(objMcStatus, Nothing)
    End Sub
    
    Public Overloads Sub SetMcStatusAsync(ByVal objMcStatus As McStatusInformation, ByVal userState As Object)
        ' The completion delegate is built on the first asynchronous call and reused afterwards,
        ' so every later SetMcStatus call on this instance routes through the same callback.
        If (Me.SetMcStatusOperationCompleted Is Nothing) Then
            Me.SetMcStatusOperationCompleted = AddressOf Me.OnSetMcStatusOperationCompleted
        End If
        ' Returns at once without waiting for the service. The reply, error or cancellation
        ' arrives later through the delegate, with userState handed back unchanged so the handler
        ' can match the result to this request. Server faults reach the handler as the Error value
        ' rather than being thrown here.
        Me.InvokeAsync("SetMcStatus", New Object() {objMcStatus}, Me.SetMcStatusOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' The base class calls this when the request finishes, posting through the AsyncOperation it
    ''' created at start. In a UI application the event is therefore raised on the thread that began
    ''' the call.
    ''' </summary>
    Private Sub OnSetMcStatusOperationCompleted(ByVal arg As Object)
        ' SetMcStatusCompletedEvent is the hidden delegate that Visual Basic generates behind the
        ' SetMcStatusCompleted event. It is Nothing when no handler is attached, and then the
        ' outcome is dropped without notice.
        If (Not (Me.SetMcStatusCompletedEvent) Is Nothing) Then
            ' The base class hands its completion data over as InvokeCompletedEventArgs, which
            ' this direct cast relies on.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are passed through untouched. The sender is
            ' this proxy, and every attached handler receives the same args object.
            RaiseEvent SetMcStatusCompleted(Me, New SetMcStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Two parameters here become two wrapped child elements, lWfStageID and then iUserGroup.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetWfStageList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetWfStageList(ByVal lWfStageID As Long, ByVal iUserGroup As Integer) As WfStageInformation()
        ' For GetWfStageList(5, 2), the array {5L, 2} is written as lWfStageID=5 and iUserGroup=2
        ' inside a GetWfStageList element. Invoke pairs values with parameters by position, so the
        ' array order must follow the declared parameter order.
        Dim results() As Object = Me.Invoke("GetWfStageList", New Object() {lWfStageID, iUserGroup})
        ' The whole list comes back as element 0. An absent result element gives Nothing rather
        ' than an empty array, so callers should check for Nothing before iterating.
        Return CType(results(0),WfStageInformation())
    End Function
    
    ''' <summary>
    ''' The Long and Integer parameter types fix the XML schema types the serializer writes: long
    ''' for the ID and int for the group.
    ''' </summary>
    Public Overloads Sub GetWfStageListAsync(ByVal lWfStageID As Long, ByVal iUserGroup As Integer)
        Me.GetWfStageListAsync(lWfStageID, iUserGroup, Nothing)
    End Sub
    
    Public Overloads Sub GetWfStageListAsync(ByVal lWfStageID As Long, ByVal iUserGroup As Integer, ByVal userState As Object)
        ' Each operation keeps its own completion delegate member, so setting up GetWfStageList
        ' never touches the callback wiring of other operations running on this proxy.
        If (Me.GetWfStageListOperationCompleted Is Nothing) Then
            Me.GetWfStageListOperationCompleted = AddressOf Me.OnGetWfStageListOperationCompleted
        End If
        ' The ID and group are boxed into a fresh object array when the call starts. Changing the
        ' caller's variables afterwards does not alter the pending request.
        Me.InvokeAsync("GetWfStageList", New Object() {lWfStageID, iUserGroup}, Me.GetWfStageListOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetWfStageListOperationCompleted(ByVal arg As Object)
        ' The handler check runs when the call completes, not when it starts, so a handler
        ' attached after GetWfStageListAsync returned still receives the result.
        If (Not (Me.GetWfStageListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed args wrap the raw Results array, and the WfStageInformation array sits at
            ' index 0 there, just as in the blocking form.
            RaiseEvent GetWfStageListCompleted(Me, New GetWfStageListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Unlike the list call, the delete request carries only a single lWfStageID element and no
    ''' user group.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteWfStage", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DeleteWfStage(ByVal lWfStageID As Long) As WfStageInformation
        ' Blocks like every synchronous call here; from a UI thread, the Async form keeps the
        ' interface responsive while the server deletes.
        Dim results() As Object = Me.Invoke("DeleteWfStage", New Object() {lWfStageID})
        ' The reply is one WfStageInformation object rather than a flag. What that object holds
        ' after deletion is decided by the server.
        Return CType(results(0),WfStageInformation)
    End Function
    
    Public Overloads Sub DeleteWfStageAsync(ByVal lWfStageID As Long)
        ' Forwards with Nothing as the user state, like every other convenience overload in this
        ' class.
        Me.DeleteWfStageAsync(lWfStageID, Nothing)
    End Sub
    
    Public Overloads Sub DeleteWfStageAsync(ByVal lWfStageID As Long, ByVal userState As Object)
        If (Me.DeleteWfStageOperationCompleted Is Nothing) Then
            Me.DeleteWfStageOperationCompleted = AddressOf Me.OnDeleteWfStageOperationCompleted
        End If
        ' Only the ID is serialized. userState stays on the client and never enters the SOAP
        ' message.
        Me.InvokeAsync("DeleteWfStage", New Object() {lWfStageID}, Me.DeleteWfStageOperationCompleted, userState)
    End Sub
    
    Private Sub OnDeleteWfStageOperationCompleted(ByVal arg As Object)
        If (Not (Me.DeleteWfStageCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' A cancelled or failed delete still raises DeleteWfStageCompleted; handlers must
            ' inspect Cancelled and Error before trusting the result.
            RaiseEvent DeleteWfStageCompleted(Me, New DeleteWfStageCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' InActiveWfStage has the same shape as DeleteWfStage and differs only by its action URI and
    ''' method name. Swapping the two URIs would make the server run the other operation.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/InActiveWfStage", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function InActiveWfStage(ByVal lWfStageID As Long) As WfStageInformation
        ' The single Long is wrapped in a one-element array, because Invoke always takes the
        ' parameters as an array, even for one argument.
        Dim results() As Object = Me.Invoke("InActiveWfStage", New Object() {lWfStageID})
        ' Returns Nothing when the reply has no stage element, the same as for the delete.
        Return CType(results(0),WfStageInformation)
    End Function
    
    Public Overloads Sub InActiveWfStageAsync(ByVal lWfStageID As Long)
        Me.InActiveWfStageAsync(lWfStageID, Nothing)
    End Sub
    
    Public Overloads Sub InActiveWfStageAsync(ByVal lWfStageID As Long, ByVal userState As Object)
        If (Me.InActiveWfStageOperationCompleted Is Nothing) Then
            Me.InActiveWfStageOperationCompleted = AddressOf Me.OnInActiveWfStageOperationCompleted
        End If
        ' Starting a second InActiveWfStage call before the first finishes reuses the same
        ' callback. Pass distinct userState values to keep the two results apart.
        Me.InvokeAsync("InActiveWfStage", New Object() {lWfStageID}, Me.InActiveWfStageOperationCompleted, userState)
    End Sub
    
    Private Sub OnInActiveWfStageOperationCompleted(ByVal arg As Object)
        If (Not (Me.InActiveWfStageCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' InActiveWfStageCompleted is raised only when a handler is attached at completion;
            ' otherwise the server's reply is lost.
            RaiseEvent InActiveWfStageCompleted(Me, New InActiveWfStageCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' UpdateWfStage sends a whole WfStageInformation object. The XmlSerializer writes its public
    ''' read-write members as nested elements under an objWfStage element.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateWfStage", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdateWfStage(ByVal objWfStage As WfStageInformation) As WfStageInformation
        ' The proxy does not check objWfStage for Nothing before sending; any validation of a
        ' missing stage happens on the server.
        Dim results() As Object = Me.Invoke("UpdateWfStage", New Object() {objWfStage})
        ' The server's reply is deserialized into a new WfStageInformation object. Values the
        ' server changed appear only in the returned object, not in the argument that was passed
        ' in.
        Return CType(results(0),WfStageInformation)
    End Function
    
    Public Overloads Sub UpdateWfStageAsync(ByVal objWfStage As WfStageInformation)
        ' With no user state, overlapping updates of different stages cannot be told apart in the
        ' Completed handler.
        Me.UpdateWfStageAsync(objWfStage, Nothing)
    End Sub
    
    Public Overloads Sub UpdateWfStageAsync(ByVal objWfStage As WfStageInformation, ByVal userState As Object)
        If (Me.UpdateWfStageOperationCompleted Is Nothing) Then
            Me.UpdateWfStageOperationCompleted = AddressOf Me.OnUpdateWfStageOperationCompleted
        End If
        ' The stage object goes into the argument array by reference when the call starts.
        Me.InvokeAsync("UpdateWfStage", New Object() {objWfStage}, Me.UpdateWfStageOperationCompleted, userState)
    End Sub
    
    Private Sub OnUpdateWfStageOperationCompleted(ByVal arg As Object)
        If (Not (Me.UpdateWfStageCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' UpdateWfStageCompletedEventArgs carries the same four pieces as every other
            ' completion here, only typed for the stage result.
            RaiseEvent UpdateWfStageCompleted(Me, New UpdateWfStageCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' SetWfStage has exactly UpdateWfStage's signature. On the wire, only the action URI and the
    ''' wrapper element name distinguish the two requests.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetWfStage", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SetWfStage(ByVal objWfStage As WfStageInformation) As WfStageInformation
        Dim results() As Object = Me.Invoke("SetWfStage", New Object() {objWfStage})
        ' The returned stage reflects whatever the server did with the request.
        Return CType(results(0),WfStageInformation)
    End Function
    
    Public Overloads Sub SetWfStageAsync(ByVal objWfStage As WfStageInformation)
        Me.SetWfStageAsync(objWfStage, Nothing)
    End Sub
    
    Public Overloads Sub SetWfStageAsync(ByVal objWfStage As WfStageInformation, ByVal userState As Object)
        If (Me.SetWfStageOperationCompleted Is Nothing) Then
            Me.SetWfStageOperationCompleted = AddressOf Me.OnSetWfStageOperationCompleted
        End If
        ' The set and update calls each have their own delegate, so callbacks for the two never
        ' cross.
        Me.InvokeAsync("SetWfStage", New Object() {objWfStage}, Me.SetWfStageOperationCompleted, userState)
    End Sub
    
    Private Sub OnSetWfStageOperationCompleted(ByVal arg As Object)
        If (Not (Me.SetWfStageCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers for SetWfStageCompleted receive the proxy as sender and can read UserState
            ' to find the request.
            RaiseEvent SetWfStageCompleted(Me, New SetWfStageCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The list pattern again: an ID and a user group in, an array out, with the element names
    ''' lWfOperationID and iUserGroup.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetWfOperationsList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetWfOperationsList(ByVal lWfOperationID As Long, ByVal iUserGroup As Integer) As WfOperationsInformation()
        ' GetWfOperationsList(0, 3) still sends lWfOperationID=0 explicitly. The proxy gives zero
        ' no special meaning, so whether it selects every operation is up to the server.
        Dim results() As Object = Me.Invoke("GetWfOperationsList", New Object() {lWfOperationID, iUserGroup})
        ' The cast fails with an InvalidCastException only if element 0 is present but is not a
        ' WfOperationsInformation array.
        Return CType(results(0),WfOperationsInformation())
    End Function
    
    Public Overloads Sub GetWfOperationsListAsync(ByVal lWfOperationID As Long, ByVal iUserGroup As Integer)
        Me.GetWfOperationsListAsync(lWfOperationID, iUserGroup, Nothing)
    End Sub
    
    Public Overloads Sub GetWfOperationsListAsync(ByVal lWfOperationID As Long, ByVal iUserGroup As Integer, ByVal userState As Object)
        If (Me.GetWfOperationsListOperationCompleted Is Nothing) Then
            Me.GetWfOperationsListOperationCompleted = AddressOf Me.OnGetWfOperationsListOperationCompleted
        End If
        ' Both values are captured now; the group decides, on the server, which records come back.
        Me.InvokeAsync("GetWfOperationsList", New Object() {lWfOperationID, iUserGroup}, Me.GetWfOperationsListOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetWfOperationsListOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetWfOperationsListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed args hold the WfOperationsInformation array at Results index 0.
            RaiseEvent GetWfOperationsListCompleted(Me, New GetWfOperationsListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Delete, inactivate, update and set for WfOperations mirror the WfStage group one for one.
    ''' They differ in action URI, in the parameter name lWfOperationID or objWfOperations, and in
    ''' the WfOperationsInformation type.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteWfOperations", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DeleteWfOperations(ByVal lWfOperationID As Long) As WfOperationsInformation
        Dim results() As Object = Me.Invoke("DeleteWfOperations", New Object() {lWfOperationID})
        ' A single WfOperationsInformation comes back for the removed ID.
        Return CType(results(0),WfOperationsInformation)
    End Function
    
    Public Overloads Sub DeleteWfOperationsAsync(ByVal lWfOperationID As Long)
        Me.DeleteWfOperationsAsync(lWfOperationID, Nothing)
    End Sub
    
    Public Overloads Sub DeleteWfOperationsAsync(ByVal lWfOperationID As Long, ByVal userState As Object)
        If (Me.DeleteWfOperationsOperationCompleted Is Nothing) Then
            Me.DeleteWfOperationsOperationCompleted = AddressOf Me.OnDeleteWfOperationsOperationCompleted
        End If
        ' The DeleteWfOperations request is queued on the base class's asynchronous machinery, and
        ' this method returns before any network reply.
        Me.InvokeAsync("DeleteWfOperations", New Object() {lWfOperationID}, Me.DeleteWfOperationsOperationCompleted, userState)
    End Sub
    
    Private Sub OnDeleteWfOperationsOperationCompleted(ByVal arg As Object)
        If (Not (Me.DeleteWfOperationsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Without a DeleteWfOperationsCompleted handler, an error from this call goes
            ' unnoticed.
            RaiseEvent DeleteWfOperationsCompleted(Me, New DeleteWfOperationsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/InActiveWfOperations", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function InActiveWfOperations(ByVal lWfOperationID As Long) As WfOperationsInformation
        ' Same one-element argument array as the delete, under a different action.
        Dim results() As Object = Me.Invoke("InActiveWfOperations", New Object() {lWfOperationID})
        Return CType(results(0),WfOperationsInformation)
    End Function
    
    Public Overloads Sub InActiveWfOperationsAsync(ByVal lWfOperationID As Long)
        Me.InActiveWfOperationsAsync(lWfOperationID, Nothing)
    End Sub
    
    Public Overloads Sub InActiveWfOperationsAsync(ByVal lWfOperationID As Long, ByVal userState As Object)
        If (Me.InActiveWfOperationsOperationCompleted Is Nothing) Then
            Me.InActiveWfOperationsOperationCompleted = AddressOf Me.OnInActiveWfOperationsOperationCompleted
        End If
        ' userState may be any object, such as the ID itself, and is handed back untouched in the
        ' completion.
        Me.InvokeAsync("InActiveWfOperations", New Object() {lWfOperationID}, Me.InActiveWfOperationsOperationCompleted, userState)
    End Sub
    
    Private Sub OnInActiveWfOperationsOperationCompleted(ByVal arg As Object)
        If (Not (Me.InActiveWfOperationsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent InActiveWfOperationsCompleted(Me, New InActiveWfOperationsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateWfOperations", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdateWfOperations(ByVal objWfOperations As WfOperationsInformation) As WfOperationsInformation
        ' The objWfOperations element name comes from this parameter name, so renaming it breaks
        ' the request format the server expects.
        Dim results() As Object = Me.Invoke("UpdateWfOperations", New Object() {objWfOperations})
        Return CType(results(0),WfOperationsInformation)
    End Function
    
    Public Overloads Sub UpdateWfOperationsAsync(ByVal objWfOperations As WfOperationsInformation)
        Me.UpdateWfOperationsAsync(objWfOperations, Nothing)
    End Sub
    
    Public Overloads Sub UpdateWfOperationsAsync(ByVal objWfOperations As WfOperationsInformation, ByVal userState As Object)
        If (Me.UpdateWfOperationsOperationCompleted Is Nothing) Then
            Me.UpdateWfOperationsOperationCompleted = AddressOf Me.OnUpdateWfOperationsOperationCompleted
        End If
        ' The update delegate is separate from the set delegate below, although both carry the
        ' same object type.
        Me.InvokeAsync("UpdateWfOperations", New Object() {objWfOperations}, Me.UpdateWfOperationsOperationCompleted, userState)
    End Sub
    
    Private Sub OnUpdateWfOperationsOperationCompleted(ByVal arg As Object)
        If (Not (Me.UpdateWfOperationsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers read the updated WfOperationsInformation from the typed args rather than
            ' from the object they passed in.
            RaiseEvent UpdateWfOperationsCompleted(Me, New UpdateWfOperationsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' SetWfOperations has the same signature as UpdateWfOperations; only its action and wrapper
    ''' element differ.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetWfOperations", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SetWfOperations(ByVal objWfOperations As WfOperationsInformation) As WfOperationsInformation
        Dim results() As Object = Me.Invoke("SetWfOperations", New Object() {objWfOperations})
        ' A missing result element yields Nothing here.
        Return CType(results(0),WfOperationsInformation)
    End Function
    
    Public Overloads Sub SetWfOperationsAsync(ByVal objWfOperations As WfOperationsInformation)
        Me.SetWfOperationsAsync(objWfOperations, Nothing)
    End Sub
    
    Public Overloads Sub SetWfOperationsAsync(ByVal objWfOperations As WfOperationsInformation, ByVal userState As Object)
        If (Me.SetWfOperationsOperationCompleted Is Nothing) Then
            Me.SetWfOperationsOperationCompleted = AddressOf Me.OnSetWfOperationsOperationCompleted
        End If
        ' Returns immediately; the outcome arrives only through SetWfOperationsCompleted.
        Me.InvokeAsync("SetWfOperations", New Object() {objWfOperations}, Me.SetWfOperationsOperationCompleted, userState)
    End Sub
    
    Private Sub OnSetWfOperationsOperationCompleted(ByVal arg As Object)
        If (Not (Me.SetWfOperationsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SetWfOperationsCompleted(Me, New SetWfOperationsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The WfMaster list call takes an lWfMasterID and an iUserGroup and returns an array, like the
    ''' stage and operations lists.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetWfMasterList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetWfMasterList(ByVal lWfMasterID As Long, ByVal iUserGroup As Integer) As WfMasterInformation()
        ' GetWfMasterList(12, 1) sends lWfMasterID=12 and iUserGroup=1 under a GetWfMasterList
        ' element. Swapping the array entries would put 1 under the ID element and 12 under the
        ' group.
        Dim results() As Object = Me.Invoke("GetWfMasterList", New Object() {lWfMasterID, iUserGroup})
        Return CType(results(0),WfMasterInformation())
    End Function
    
    Public Overloads Sub GetWfMasterListAsync(ByVal lWfMasterID As Long, ByVal iUserGroup As Integer)
        Me.GetWfMasterListAsync(lWfMasterID, iUserGroup, Nothing)
    End Sub
    
    Public Overloads Sub GetWfMasterListAsync(ByVal lWfMasterID As Long, ByVal iUserGroup As Integer, ByVal userState As Object)
        If (Me.GetWfMasterListOperationCompleted Is Nothing) Then
            Me.GetWfMasterListOperationCompleted = AddressOf Me.OnGetWfMasterListOperationCompleted
        End If
        ' Built on the same lazy delegate as the other list calls, but kept in its own member for
        ' WfMaster.
        Me.InvokeAsync("GetWfMasterList", New Object() {lWfMasterID, iUserGroup}, Me.GetWfMasterListOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetWfMasterListOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetWfMasterListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' GetWfMasterListCompletedEventArgs wraps the raw results, in which the master array
            ' is element 0.
            RaiseEvent GetWfMasterListCompleted(Me, New GetWfMasterListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteWfMaster", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DeleteWfMaster(ByVal lWfMasterID As Long) As WfMasterInformation
        ' Only the master ID is sent, with no user group.
        Dim results() As Object = Me.Invoke("DeleteWfMaster", New Object() {lWfMasterID})
        Return CType(results(0),WfMasterInformation)
    End Function
    
    Public Overloads Sub DeleteWfMasterAsync(ByVal lWfMasterID As Long)
        Me.DeleteWfMasterAsync(lWfMasterID, Nothing)
    End Sub
    
    Public Overloads Sub DeleteWfMasterAsync(ByVal lWfMasterID As Long, ByVal userState As Object)
        If (Me.DeleteWfMasterOperationCompleted Is Nothing) Then
            Me.DeleteWfMasterOperationCompleted = AddressOf Me.OnDeleteWfMasterOperationCompleted
        End If
        ' The delete is requested without blocking, and its completion is reported on the context
        ' captured at this call.
        Me.InvokeAsync("DeleteWfMaster", New Object() {lWfMasterID}, Me.DeleteWfMasterOperationCompleted, userState)
    End Sub
    
    Private Sub OnDeleteWfMasterOperationCompleted(ByVal arg As Object)
        If (Not (Me.DeleteWfMasterCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent DeleteWfMasterCompleted(Me, New DeleteWfMasterCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/InActiveWfMaster", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function InActiveWfMaster(ByVal lWfMasterID As Long) As WfMasterInformation
        ' InActiveWfMaster has the same shape as DeleteWfMaster; only the action URI tells the
        ' server which operation to run.
        Dim results() As Object = Me.Invoke("InActiveWfMaster", New Object() {lWfMasterID})
        Return CType(results(0),WfMasterInformation)
    End Function
    
    Public Overloads Sub InActiveWfMasterAsync(ByVal lWfMasterID As Long)
        Me.InActiveWfMasterAsync(lWfMasterID, Nothing)
    End Sub
    
    Public Overloads Sub InActiveWfMasterAsync(ByVal lWfMasterID As Long, ByVal userState As Object)
        If (Me.InActiveWfMasterOperationCompleted Is Nothing) Then
            Me.InActiveWfMasterOperationCompleted = AddressOf Me.OnInActiveWfMasterOperationCompleted
        End If
        ' Reusing one userState object for two pending calls leaves the handler unable to tell
        ' their results apart.
        Me.InvokeAsync("InActiveWfMaster", New Object() {lWfMasterID}, Me.InActiveWfMasterOperationCompleted, userState)
    End Sub
    
    Private Sub OnInActiveWfMasterOperationCompleted(ByVal arg As Object)
        If (Not (Me.InActiveWfMasterCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent InActiveWfMasterCompleted(Me, New InActiveWfMasterCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateWfMaster", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdateWfMaster(ByVal objWfMaster As WfMasterInformation) As WfMasterInformation
        ' The whole objWfMaster object is serialized, and any changes the server makes come back
        ' only in the returned object.
        Dim results() As Object = Me.Invoke("UpdateWfMaster", New Object() {objWfMaster})
        Return CType(results(0),WfMasterInformation)
    End Function
    
    Public Overloads Sub UpdateWfMasterAsync(ByVal objWfMaster As WfMasterInformation)
        Me.UpdateWfMasterAsync(objWfMaster, Nothing)
    End Sub
    
    Public Overloads Sub UpdateWfMasterAsync(ByVal objWfMaster As WfMasterInformation, ByVal userState As Object)
        If (Me.UpdateWfMasterOperationCompleted Is Nothing) Then
            Me.UpdateWfMasterOperationCompleted = AddressOf Me.OnUpdateWfMasterOperationCompleted
        End If
        ' The update's completion delegate is separate from SetWfMaster's.
        Me.InvokeAsync("UpdateWfMaster", New Object() {objWfMaster}, Me.UpdateWfMasterOperationCompleted, userState)
    End Sub
    
    Private Sub OnUpdateWfMasterOperationCompleted(ByVal arg As Object)
        If (Not (Me.UpdateWfMasterCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent UpdateWfMasterCompleted(Me, New UpdateWfMasterCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetWfMaster", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SetWfMaster(ByVal objWfMaster As WfMasterInformation) As WfMasterInformation
        ' SetWfMaster sends the same payload as UpdateWfMaster, but under its own action.
        Dim results() As Object = Me.Invoke("SetWfMaster", New Object() {objWfMaster})
        Return CType(results(0),WfMasterInformation)
    End Function
    
    Public Overloads Sub SetWfMasterAsync(ByVal objWfMaster As WfMasterInformation)
        Me.SetWfMasterAsync(objWfMaster, Nothing)
    End Sub
    
    Public Overloads Sub SetWfMasterAsync(ByVal objWfMaster As WfMasterInformation, ByVal userState As Object)
        If (Me.SetWfMasterOperationCompleted Is Nothing) Then
            Me.SetWfMasterOperationCompleted = AddressOf Me.OnSetWfMasterOperationCompleted
        End If
        ' The last WfMaster operation follows the same start-then-callback flow as all the others.
        Me.InvokeAsync("SetWfMaster", New Object() {objWfMaster}, Me.SetWfMasterOperationCompleted, userState)
    End Sub
    
    Private Sub OnSetWfMasterOperationCompleted(ByVal arg As Object)
        If (Not (Me.SetWfMasterCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SetWfMasterCompleted(Me, New SetWfMasterCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The parameter here is named userGroup, not iUserGroup, so the request element is userGroup.
    ''' Keep that name, because the wrapped element name comes from it.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetMcToolInformationList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetMcToolInformationList(ByVal userGroup As Integer) As McToolInformation()
        ' The group is the only argument, so every McTool record for that group is returned in one
        ' reply.
        Dim results() As Object = Me.Invoke("GetMcToolInformationList", New Object() {userGroup})
        ' Returns Nothing when the reply has no array element, otherwise the McToolInformation
        ' array.
        Return CType(results(0),McToolInformation())
    End Function
    
    Public Overloads Sub GetMcToolInformationListAsync(ByVal userGroup As Integer)
        Me.GetMcToolInformationListAsync(userGroup, Nothing)
    End Sub
    
    Public Overloads Sub GetMcToolInformationListAsync(ByVal userGroup As Integer, ByVal userState As Object)
        If (Me.GetMcToolInformationListOperationCompleted Is Nothing) Then
            Me.GetMcToolInformationListOperationCompleted = AddressOf Me.OnGetMcToolInformationListOperationCompleted
        End If
        ' A single-element argument array holds the group value for the asynchronous request.
        Me.InvokeAsync("GetMcToolInformationList", New Object() {userGroup}, Me.GetMcToolInformationListOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetMcToolInformationListOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetMcToolInformationListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The McTool array sits at index 0 of the results wrapped in the typed args.
            RaiseEvent GetMcToolInformationListCompleted(Me, New GetMcToolInformationListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' GetMcToolList adds an lMcToolID filter to the group and returns the same McToolInformation
    ''' array type as GetMcToolInformationList.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetMcToolList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetMcToolList(ByVal lMcToolID As Long, ByVal userGroup As Integer) As McToolInformation()
        ' The array order {lMcToolID, userGroup} must match the declared parameter order, because
        ' values are paired with parameters by position.
        Dim results() As Object = Me.Invoke("GetMcToolList", New Object() {lMcToolID, userGroup})
        Return CType(results(0),McToolInformation())
    End Function
    
    Public Overloads Sub GetMcToolListAsync(ByVal lMcToolID As Long, ByVal userGroup As Integer)
        ' Forwards with Nothing as the user state, leaving the Completed handler no way to tell
        ' which McTool request it belongs to.
        Me.GetMcToolListAsync(lMcToolID, userGroup, Nothing)
    End Sub
    
End Class
