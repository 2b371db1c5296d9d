' Acts as a client for a SOAP web service that manages machine, building, device-inspection,
' dataset-state and line records, by adding remote-call methods to the TelvinoInterface partial
' class, which derives from SoapHttpClientProtocol. Most operations come in three parts. A
' synchronous function packs its arguments, in signature order, into an object array, calls Invoke
' with the operation name and casts element 0 of the reply. A pair of Async overloads starts the
' same operation through InvokeAsync with a lazily cached completion delegate, and a private
' handler turns the InvokeCompletedEventArgs into an operation-specific args object and raises
' that operation's Completed event. The asynchronous path finds its SOAP metadata through the
' operation-name string, so that string has to keep matching the synchronous method's name. Option
' Strict Off lets implicit narrowing conversions compile, although every result here still goes
' through an explicit CType.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization



Partial Public Class TelvinoInterface
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    '''<remarks/>
    Private Sub OnActivateStatusGroupRecordOperationCompleted(ByVal arg As Object)
        ' The compiler-generated backing field of the ActivateStatusGroupRecordCompleted event
        ' stays Nothing until a handler subscribes. When nobody listens, the completion, including
        ' any error it carries, is dropped without anything being raised.
        If (Not (Me.ActivateStatusGroupRecordCompletedEvent) Is Nothing) Then
            ' The parameter is typed Object because InvokeAsync calls back through a
            ' SendOrPostCallback, which takes an Object. The protocol passes an
            ' InvokeCompletedEventArgs, so this cast fails only if the handler is invoked from
            ' somewhere else with a different type.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results holds the reply values, Error holds the exception if the call failed,
            ' Cancelled tells whether CancelAsync stopped the call, and UserState is the token
            ' given when the call started. All four are passed on unchanged, so subscribers see
            ' exactly the outcome the protocol recorded.
            RaiseEvent ActivateStatusGroupRecordCompleted(Me, New ActivateStatusGroupRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetMachineList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetMachineList() As MachineInformation()
        ' New Object(-1) {} declares an array whose upper bound is -1, which means zero elements,
        ' so GetMachineList sends an empty request wrapper. Invoke blocks until the reply arrives.
        ' On a server fault it throws, for example a SoapException, instead of returning.
        Dim results() As Object = Me.Invoke("GetMachineList", New Object(-1) {})
        ' Invoke puts the return value at index 0, followed by any ByRef values, and this
        ' operation has none. When the reply carries no array, results(0) is Nothing and CType
        ' passes Nothing through rather than an empty array, so callers should test for Nothing
        ' before iterating.
        Return CType(results(0),MachineInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetMachineListAsync()
        ' Passing Nothing as userState means the completion event cannot tell this call apart from
        ' others by its state, and CancelAsync cannot target it with a specific token.
        Me.GetMachineListAsync(Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetMachineListAsync(ByVal userState As Object)
        ' The completion delegate is created on first use and then kept in a field, so every later
        ' GetMachineList call reuses the same delegate instance instead of allocating a new one.
        If (Me.GetMachineListOperationCompleted Is Nothing) Then
            ' AddressOf binds to this instance. Completions therefore always come back through
            ' this client's handler and raise this client's event, never another instance's.
            Me.GetMachineListOperationCompleted = AddressOf Me.OnGetMachineListOperationCompleted
        End If
        ' InvokeAsync returns at once and delivers the reply later to the cached delegate. The
        ' delivery is posted through the synchronization context that was current when the call
        ' started, for example the UI thread in a forms application. A non-null userState must be
        ' unique among the calls still pending on this client.
        Me.InvokeAsync("GetMachineList", New Object(-1) {}, Me.GetMachineListOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs on the captured context after GetMachineList finishes, fails or is cancelled. It is the
    ''' only place the GetMachineListCompleted event is raised.
    ''' </summary>
    Private Sub OnGetMachineListOperationCompleted(ByVal arg As Object)
        ' The backing field is checked directly, so no event args object is built when there are
        ' no subscribers.
        If (Not (Me.GetMachineListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The raw Results array is handed to GetMachineListCompletedEventArgs, and how the
            ' MachineInformation array is exposed from it is defined by that class.
            RaiseEvent GetMachineListCompleted(Me, New GetMachineListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/InsertMachineInfo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function InsertMachineInfo(ByVal objInformation As MachineInformation) As MachineInformation
        ' The record travels as a single wrapped element named after the objInformation parameter,
        ' because the Wrapped parameter style uses parameter names as XML element names. Renaming
        ' the parameter therefore changes the message the service receives.
        Dim results() As Object = Me.Invoke("InsertMachineInfo", New Object() {objInformation})
        ' The returned MachineInformation is a new object deserialized from the reply, not the
        ' instance that was passed in. Any values the service fills in appear only in the returned
        ' object.
        Return CType(results(0),MachineInformation)
    End Function
    
    '''<remarks/>
    Public Overloads Sub InsertMachineInfoAsync(ByVal objInformation As MachineInformation)
        ' Forwards to the two-argument overload with no state, so the result can only be told
        ' apart from other pending InsertMachineInfo calls by timing.
        Me.InsertMachineInfoAsync(objInformation, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub InsertMachineInfoAsync(ByVal objInformation As MachineInformation, ByVal userState As Object)
        ' This is the same lazy caching as the other operations, but the field is separate per
        ' operation, so each operation raises only its own Completed event.
        If (Me.InsertMachineInfoOperationCompleted Is Nothing) Then
            Me.InsertMachineInfoOperationCompleted = AddressOf Me.OnInsertMachineInfoOperationCompleted
        End If
        ' The element order of the array must follow the parameter order of InsertMachineInfo,
        ' because the protocol maps the values onto that method's parameters by position.
        Me.InvokeAsync("InsertMachineInfo", New Object() {objInformation}, Me.InsertMachineInfoOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs once per InsertMachineInfoAsync call, after success, failure or cancellation.
    ''' </summary>
    Private Sub OnInsertMachineInfoOperationCompleted(ByVal arg As Object)
        If (Not (Me.InsertMachineInfoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' If the call failed, invokeArgs.Error is set and the Results it carries are not a
            ' usable reply. Subscribers should check Error and Cancelled before reading the
            ' result.
            RaiseEvent InsertMachineInfoCompleted(Me, New InsertMachineInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateMachineInfo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdateMachineInfo(ByVal objInformation As MachineInformation) As MachineInformation
        ' On the wire this differs from InsertMachineInfo only by its SOAP action and wrapper
        ' name. The distinction between an update and an insert is therefore made by the service
        ' from the operation name, not by anything this client sends differently.
        Dim results() As Object = Me.Invoke("UpdateMachineInfo", New Object() {objInformation})
        Return CType(results(0),MachineInformation)
    End Function
    
    '''<remarks/>
    Public Overloads Sub UpdateMachineInfoAsync(ByVal objInformation As MachineInformation)
        ' Convenience overload that starts the update without a state token.
        Me.UpdateMachineInfoAsync(objInformation, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UpdateMachineInfoAsync(ByVal objInformation As MachineInformation, ByVal userState As Object)
        If (Me.UpdateMachineInfoOperationCompleted Is Nothing) Then
            Me.UpdateMachineInfoOperationCompleted = AddressOf Me.OnUpdateMachineInfoOperationCompleted
        End If
        ' The update is queued without blocking. Two updates of the same record started back to
        ' back may complete in either order, because each finishes independently.
        Me.InvokeAsync("UpdateMachineInfo", New Object() {objInformation}, Me.UpdateMachineInfoOperationCompleted, userState)
    End Sub
    
    Private Sub OnUpdateMachineInfoOperationCompleted(ByVal arg As Object)
        ' The event is raised only if a handler is subscribed at the moment the reply arrives. A
        ' handler added after completion never sees this result.
        If (Not (Me.UpdateMachineInfoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent UpdateMachineInfoCompleted(Me, New UpdateMachineInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteMachineRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DeleteMachineRecord(ByVal MachineId As Long) As MachineInformation
        ' MachineId is a Long that is boxed into the Object array and serialized as an XML long.
        ' For example, an id of 42 is sent as a MachineId element with text 42 inside the
        ' DeleteMachineRecord wrapper, and the element name keeps the parameter's capitalization.
        Dim results() As Object = Me.Invoke("DeleteMachineRecord", New Object() {MachineId})
        ' The delete returns a MachineInformation rather than a flag, so whatever result the
        ' service reports is carried in the fields of the returned object.
        Return CType(results(0),MachineInformation)
    End Function
    
    '''<remarks/>
    Public Overloads Sub DeleteMachineRecordAsync(ByVal MachineId As Long)
        Me.DeleteMachineRecordAsync(MachineId, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeleteMachineRecordAsync(ByVal MachineId As Long, ByVal userState As Object)
        If (Me.DeleteMachineRecordOperationCompleted Is Nothing) Then
            Me.DeleteMachineRecordOperationCompleted = AddressOf Me.OnDeleteMachineRecordOperationCompleted
        End If
        ' The Long id is boxed once here and then serialized when the asynchronous request is
        ' sent.
        Me.InvokeAsync("DeleteMachineRecord", New Object() {MachineId}, Me.DeleteMachineRecordOperationCompleted, userState)
    End Sub
    
    Private Sub OnDeleteMachineRecordOperationCompleted(ByVal arg As Object)
        If (Not (Me.DeleteMachineRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' DeleteMachineRecordCompletedEventArgs receives the same Results array that the
            ' synchronous DeleteMachineRecord would have cast at index 0.
            RaiseEvent DeleteMachineRecordCompleted(Me, New DeleteMachineRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ActivateMachineRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ActivateMachineRecord(ByVal MachineId As Long) As MachineInformation
        ' This has the same request shape as DeleteMachineRecord, one Long id, and differs only in
        ' operation name and SOAP action.
        Dim results() As Object = Me.Invoke("ActivateMachineRecord", New Object() {MachineId})
        Return CType(results(0),MachineInformation)
    End Function
    
    '''<remarks/>
    Public Overloads Sub ActivateMachineRecordAsync(ByVal MachineId As Long)
        Me.ActivateMachineRecordAsync(MachineId, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ActivateMachineRecordAsync(ByVal MachineId As Long, ByVal userState As Object)
        If (Me.ActivateMachineRecordOperationCompleted Is Nothing) Then
            Me.ActivateMachineRecordOperationCompleted = AddressOf Me.OnActivateMachineRecordOperationCompleted
        End If
        ' If this starts while an ActivateMachineRecord or DeleteMachineRecord call for the same
        ' id is still pending, the two replies can arrive in either order.
        Me.InvokeAsync("ActivateMachineRecord", New Object() {MachineId}, Me.ActivateMachineRecordOperationCompleted, userState)
    End Sub
    
    Private Sub OnActivateMachineRecordOperationCompleted(ByVal arg As Object)
        If (Not (Me.ActivateMachineRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The handler is raised on the captured synchronization context, so UI-bound
            ' subscribers may update controls directly when the call was started from the UI
            ' thread.
            RaiseEvent ActivateMachineRecordCompleted(Me, New ActivateMachineRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDeviceInspectionWorkOrderList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetDeviceInspectionWorkOrderList(ByVal iJobId As Long) As DeviceInformation()
        ' Sends iJobId as a Long and expects an array of DeviceInformation. As with
        ' GetMachineList, the cast yields Nothing when the reply holds no array.
        Dim results() As Object = Me.Invoke("GetDeviceInspectionWorkOrderList", New Object() {iJobId})
        Return CType(results(0),DeviceInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetDeviceInspectionWorkOrderListAsync(ByVal iJobId As Long)
        Me.GetDeviceInspectionWorkOrderListAsync(iJobId, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetDeviceInspectionWorkOrderListAsync(ByVal iJobId As Long, ByVal userState As Object)
        If (Me.GetDeviceInspectionWorkOrderListOperationCompleted Is Nothing) Then
            Me.GetDeviceInspectionWorkOrderListOperationCompleted = AddressOf Me.OnGetDeviceInspectionWorkOrderListOperationCompleted
        End If
        ' Calls for different jobs can be told apart in the completion event by passing the job id
        ' itself, or another unique object, as userState.
        Me.InvokeAsync("GetDeviceInspectionWorkOrderList", New Object() {iJobId}, Me.GetDeviceInspectionWorkOrderListOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetDeviceInspectionWorkOrderListOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetDeviceInspectionWorkOrderListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' GetDeviceInspectionWorkOrderListCompletedEventArgs carries the raw results, and its
            ' typed access to the DeviceInformation array is defined by that class.
            RaiseEvent GetDeviceInspectionWorkOrderListCompleted(Me, New GetDeviceInspectionWorkOrderListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDatasetState", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetDatasetState(ByVal iDatasetId As Long) As McStatusInformation
        ' Sends iDatasetId and casts the single reply value to McStatusInformation. A reply of a
        ' different XML type would have failed during deserialization, before this cast runs.
        Dim results() As Object = Me.Invoke("GetDatasetState", New Object() {iDatasetId})
        Return CType(results(0),McStatusInformation)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetDatasetStateAsync(ByVal iDatasetId As Long)
        Me.GetDatasetStateAsync(iDatasetId, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetDatasetStateAsync(ByVal iDatasetId As Long, ByVal userState As Object)
        If (Me.GetDatasetStateOperationCompleted Is Nothing) Then
            Me.GetDatasetStateOperationCompleted = AddressOf Me.OnGetDatasetStateOperationCompleted
        End If
        ' Passes the dataset id in a one-element array, so the request wrapper contains exactly
        ' one iDatasetId element.
        Me.InvokeAsync("GetDatasetState", New Object() {iDatasetId}, Me.GetDatasetStateOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetDatasetStateOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetDatasetStateCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetDatasetStateCompleted(Me, New GetDatasetStateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetMcMcStateByMachineId", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetMcMcStateByMachineId(ByVal iMachineId As Long) As McMcStateInformation
        ' GetMcMcStateByMachineId is used exactly as the service names it, and the operation-name
        ' string must match this method name character for character for InvokeAsync to find its
        ' metadata.
        Dim results() As Object = Me.Invoke("GetMcMcStateByMachineId", New Object() {iMachineId})
        Return CType(results(0),McMcStateInformation)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetMcMcStateByMachineIdAsync(ByVal iMachineId As Long)
        Me.GetMcMcStateByMachineIdAsync(iMachineId, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetMcMcStateByMachineIdAsync(ByVal iMachineId As Long, ByVal userState As Object)
        If (Me.GetMcMcStateByMachineIdOperationCompleted Is Nothing) Then
            Me.GetMcMcStateByMachineIdOperationCompleted = AddressOf Me.OnGetMcMcStateByMachineIdOperationCompleted
        End If
        ' Reuses the cached delegate, so repeated polling of machine state adds no per-call
        ' delegate allocations.
        Me.InvokeAsync("GetMcMcStateByMachineId", New Object() {iMachineId}, Me.GetMcMcStateByMachineIdOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetMcMcStateByMachineIdOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetMcMcStateByMachineIdCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetMcMcStateByMachineIdCompleted(Me, New GetMcMcStateByMachineIdCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetBuildingList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetBuildingList(ByVal iUserGroup As Integer) As BuildingInformation()
        ' iUserGroup is an Integer and is serialized as an XML int, unlike the Long ids elsewhere.
        ' Changing its type to Long would change the schema type sent to the service.
        Dim results() As Object = Me.Invoke("GetBuildingList", New Object() {iUserGroup})
        Return CType(results(0),BuildingInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetBuildingListAsync(ByVal iUserGroup As Integer)
        Me.GetBuildingListAsync(iUserGroup, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetBuildingListAsync(ByVal iUserGroup As Integer, ByVal userState As Object)
        If (Me.GetBuildingListOperationCompleted Is Nothing) Then
            Me.GetBuildingListOperationCompleted = AddressOf Me.OnGetBuildingListOperationCompleted
        End If
        ' The boxed Integer keeps its type through InvokeAsync, so the asynchronous request
        ' matches the synchronous one exactly.
        Me.InvokeAsync("GetBuildingList", New Object() {iUserGroup}, Me.GetBuildingListOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetBuildingListOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetBuildingListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetBuildingListCompleted(Me, New GetBuildingListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/InsertInspectionWorkOrder", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function InsertInspectionWorkOrder(ByVal machineId As Long, ByVal machineStateId As Long, ByVal operatorId As Long, ByVal operationId As Long, ByVal jobId As Long, ByVal datasetId As Long, ByVal deviceIdList() As Long, ByVal stateChangeMessage As String, ByVal ssId As Long, ByVal erId As Long) As String
        ' Sends ten values in fixed signature order. Because most of them are Long, swapping two
        ' arguments, for example operatorId and operationId, still compiles but sends each value
        ' under the other's element name. deviceIdList goes as one array element holding the ids.
        Dim results() As Object = Me.Invoke("InsertInspectionWorkOrder", New Object() {machineId, machineStateId, operatorId, operationId, jobId, datasetId, deviceIdList, stateChangeMessage, ssId, erId})
        ' The service answers with a String, and its contents are interpreted by the caller. No
        ' structure is checked here.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub InsertInspectionWorkOrderAsync(ByVal machineId As Long, ByVal machineStateId As Long, ByVal operatorId As Long, ByVal operationId As Long, ByVal jobId As Long, ByVal datasetId As Long, ByVal deviceIdList() As Long, ByVal stateChangeMessage As String, ByVal ssId As Long, ByVal erId As Long)
        Me.InsertInspectionWorkOrderAsync(machineId, machineStateId, operatorId, operationId, jobId, datasetId, deviceIdList, stateChangeMessage, ssId, erId, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub InsertInspectionWorkOrderAsync(ByVal machineId As Long, ByVal machineStateId As Long, ByVal operatorId As Long, ByVal operationId As Long, ByVal jobId As Long, ByVal datasetId As Long, ByVal deviceIdList() As Long, ByVal stateChangeMessage As String, ByVal ssId As Long, ByVal erId As Long, ByVal userState As Object)
        If (Me.InsertInspectionWorkOrderOperationCompleted Is Nothing) Then
            Me.InsertInspectionWorkOrderOperationCompleted = AddressOf Me.OnInsertInspectionWorkOrderOperationCompleted
        End If
        ' The asynchronous overload rebuilds the same ten-element array, and its order must stay
        ' identical to the synchronous call's.
        Me.InvokeAsync("InsertInspectionWorkOrder", New Object() {machineId, machineStateId, operatorId, operationId, jobId, datasetId, deviceIdList, stateChangeMessage, ssId, erId}, Me.InsertInspectionWorkOrderOperationCompleted, userState)
    End Sub
    
    Private Sub OnInsertInspectionWorkOrderOperationCompleted(ByVal arg As Object)
        If (Not (Me.InsertInspectionWorkOrderCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent InsertInspectionWorkOrderCompleted(Me, New InsertInspectionWorkOrderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/HasDuplicateRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function HasDuplicateRecord(ByVal tableName As String, ByVal fieldName As String, ByVal value As String, ByVal statusColumnName As String, ByVal levelOfCheck As Long) As Boolean
        ' Five values go out in signature order: three column or table names, the value to look
        ' up, and levelOfCheck boxed as a Long.
        Dim results() As Object = Me.Invoke("HasDuplicateRecord", New Object() {tableName, fieldName, value, statusColumnName, levelOfCheck})
        ' CType of Nothing to Boolean gives False in Visual Basic, so a results(0) of Nothing
        ' reads the same as a reply of false.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Overloads Sub HasDuplicateRecordAsync(ByVal tableName As String, ByVal fieldName As String, ByVal value As String, ByVal statusColumnName As String, ByVal levelOfCheck As Long)
        Me.HasDuplicateRecordAsync(tableName, fieldName, value, statusColumnName, levelOfCheck, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub HasDuplicateRecordAsync(ByVal tableName As String, ByVal fieldName As String, ByVal value As String, ByVal statusColumnName As String, ByVal levelOfCheck As Long, ByVal userState As Object)
        If (Me.HasDuplicateRecordOperationCompleted Is Nothing) Then
            Me.HasDuplicateRecordOperationCompleted = AddressOf Me.OnHasDuplicateRecordOperationCompleted
        End If
        ' HasDuplicateRecord is often checked just before an insert. Started asynchronously, its
        ' answer can arrive after other calls started later, so any insert should wait for this
        ' completion.
        Me.InvokeAsync("HasDuplicateRecord", New Object() {tableName, fieldName, value, statusColumnName, levelOfCheck}, Me.HasDuplicateRecordOperationCompleted, userState)
    End Sub
    
    Private Sub OnHasDuplicateRecordOperationCompleted(ByVal arg As Object)
        If (Not (Me.HasDuplicateRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The Boolean is still boxed inside invokeArgs.Results at this point, and
            ' HasDuplicateRecordCompletedEventArgs receives it in that form.
            RaiseEvent HasDuplicateRecordCompleted(Me, New HasDuplicateRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetMachineStatusList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetMachineStatusList() As BuildingInformation()
        ' The declared return type is BuildingInformation(), and the serializer builds the reply
        ' from that same declaration, so this cast agrees with whatever the deserializer produced.
        Dim results() As Object = Me.Invoke("GetMachineStatusList", New Object(-1) {})
        Return CType(results(0),BuildingInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetMachineStatusListAsync()
        Me.GetMachineStatusListAsync(Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetMachineStatusListAsync(ByVal userState As Object)
        If (Me.GetMachineStatusListOperationCompleted Is Nothing) Then
            Me.GetMachineStatusListOperationCompleted = AddressOf Me.OnGetMachineStatusListOperationCompleted
        End If
        ' The operation takes no parameters, so the empty array New Object(-1) {} is sent here as
        ' well.
        Me.InvokeAsync("GetMachineStatusList", New Object(-1) {}, Me.GetMachineStatusListOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetMachineStatusListOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetMachineStatusListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetMachineStatusListCompleted(Me, New GetMachineStatusListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/InsertBuildingInfo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function InsertBuildingInfo(ByVal objInformation As BuildingInformation) As BuildingInformation
        ' This mirrors InsertMachineInfo for building records. The objInformation element name and
        ' the BuildingInformation schema together define the request.
        Dim results() As Object = Me.Invoke("InsertBuildingInfo", New Object() {objInformation})
        Return CType(results(0),BuildingInformation)
    End Function
    
    '''<remarks/>
    Public Overloads Sub InsertBuildingInfoAsync(ByVal objInformation As BuildingInformation)
        Me.InsertBuildingInfoAsync(objInformation, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub InsertBuildingInfoAsync(ByVal objInformation As BuildingInformation, ByVal userState As Object)
        If (Me.InsertBuildingInfoOperationCompleted Is Nothing) Then
            Me.InsertBuildingInfoOperationCompleted = AddressOf Me.OnInsertBuildingInfoOperationCompleted
        End If
        ' The BuildingInformation reference is placed in the array now, so changes made to that
        ' object before the request is serialized may be what the service receives.
        Me.InvokeAsync("InsertBuildingInfo", New Object() {objInformation}, Me.InsertBuildingInfoOperationCompleted, userState)
    End Sub
    
    Private Sub OnInsertBuildingInfoOperationCompleted(ByVal arg As Object)
        If (Not (Me.InsertBuildingInfoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent InsertBuildingInfoCompleted(Me, New InsertBuildingInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateBuildingInfo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdateBuildingInfo(ByVal objInformation As BuildingInformation) As BuildingInformation
        ' Sends the whole BuildingInformation object and returns the service's copy, the same
        ' pattern as UpdateMachineInfo.
        Dim results() As Object = Me.Invoke("UpdateBuildingInfo", New Object() {objInformation})
        Return CType(results(0),BuildingInformation)
    End Function
    
    '''<remarks/>
    Public Overloads Sub UpdateBuildingInfoAsync(ByVal objInformation As BuildingInformation)
        Me.UpdateBuildingInfoAsync(objInformation, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UpdateBuildingInfoAsync(ByVal objInformation As BuildingInformation, ByVal userState As Object)
        If (Me.UpdateBuildingInfoOperationCompleted Is Nothing) Then
            Me.UpdateBuildingInfoOperationCompleted = AddressOf Me.OnUpdateBuildingInfoOperationCompleted
        End If
        ' The update is started without blocking. Its result reaches only the subscribers of
        ' UpdateBuildingInfoCompleted.
        Me.InvokeAsync("UpdateBuildingInfo", New Object() {objInformation}, Me.UpdateBuildingInfoOperationCompleted, userState)
    End Sub
    
    Private Sub OnUpdateBuildingInfoOperationCompleted(ByVal arg As Object)
        If (Not (Me.UpdateBuildingInfoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent UpdateBuildingInfoCompleted(Me, New UpdateBuildingInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteBuildingRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DeleteBuildingRecord(ByVal BuildingId As Long) As BuildingInformation
        ' BuildingId is a Long wrapped in a DeleteBuildingRecord element. The reply is a
        ' BuildingInformation, not a status flag.
        Dim results() As Object = Me.Invoke("DeleteBuildingRecord", New Object() {BuildingId})
        Return CType(results(0),BuildingInformation)
    End Function
    
    '''<remarks/>
    Public Overloads Sub DeleteBuildingRecordAsync(ByVal BuildingId As Long)
        Me.DeleteBuildingRecordAsync(BuildingId, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeleteBuildingRecordAsync(ByVal BuildingId As Long, ByVal userState As Object)
        If (Me.DeleteBuildingRecordOperationCompleted Is Nothing) Then
            Me.DeleteBuildingRecordOperationCompleted = AddressOf Me.OnDeleteBuildingRecordOperationCompleted
        End If
        ' The call is queued under the same operation name as the synchronous
        ' DeleteBuildingRecord, so both use that method's SOAP metadata.
        Me.InvokeAsync("DeleteBuildingRecord", New Object() {BuildingId}, Me.DeleteBuildingRecordOperationCompleted, userState)
    End Sub
    
    Private Sub OnDeleteBuildingRecordOperationCompleted(ByVal arg As Object)
        If (Not (Me.DeleteBuildingRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent DeleteBuildingRecordCompleted(Me, New DeleteBuildingRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ActivateBuildingRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ActivateBuildingRecord(ByVal BuildingId As Long) As BuildingInformation
        ' This has the same shape as DeleteBuildingRecord and differs only by operation name and
        ' action.
        Dim results() As Object = Me.Invoke("ActivateBuildingRecord", New Object() {BuildingId})
        Return CType(results(0),BuildingInformation)
    End Function
    
    '''<remarks/>
    Public Overloads Sub ActivateBuildingRecordAsync(ByVal BuildingId As Long)
        Me.ActivateBuildingRecordAsync(BuildingId, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ActivateBuildingRecordAsync(ByVal BuildingId As Long, ByVal userState As Object)
        If (Me.ActivateBuildingRecordOperationCompleted Is Nothing) Then
            Me.ActivateBuildingRecordOperationCompleted = AddressOf Me.OnActivateBuildingRecordOperationCompleted
        End If
        ' Passing a distinct userState per building id lets one ActivateBuildingRecordCompleted
        ' handler match each reply to its request.
        Me.InvokeAsync("ActivateBuildingRecord", New Object() {BuildingId}, Me.ActivateBuildingRecordOperationCompleted, userState)
    End Sub
    
    Private Sub OnActivateBuildingRecordOperationCompleted(ByVal arg As Object)
        If (Not (Me.ActivateBuildingRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ActivateBuildingRecordCompleted(Me, New ActivateBuildingRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetLineList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetLineList(ByVal iUserGroup As Integer) As LineInformation()
        ' The calling thread waits for the reply. iUserGroup is sent as an Integer, the same as in
        ' GetBuildingList.
        Dim results() As Object = Me.Invoke("GetLineList", New Object() {iUserGroup})
        ' An empty reply gives Nothing rather than a zero-length LineInformation array, so callers
        ' should test for Nothing before iterating.
        Return CType(results(0),LineInformation())
    End Function
    
End Class
