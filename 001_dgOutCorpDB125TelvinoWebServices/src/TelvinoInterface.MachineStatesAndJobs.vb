' Exposes the operations of a remote SOAP web service as members of a client proxy built on
' SoapHttpClientProtocol. The operations cover state levels, machines and machine states,
' satellite stations, batches, job inspections and exceptions, part dashboards, autopublish
' reports and resolutions. Each operation comes as a trio: a blocking function that hands its
' arguments to Invoke and casts the first result, two Async overloads that start the same request
' through InvokeAsync, and a private callback that turns the library's completion arguments into a
' typed Completed event. Each operation's completion delegate is created on its first asynchronous
' call and then reused by every later call on the same instance. Option Strict Off lets the CType
' casts on Object results compile without narrowing checks, so a wrong type fails only at run
' time.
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
    ''' The SOAP action and namespaces here must match the service contract. With Literal use and
    ''' Wrapped style, the request body is one element named after the method, holding one child
    ''' element per parameter, and the reply is read from the matching response wrapper. Editing the
    ''' action text, a namespace or the style changes what goes on the wire, not just local
    ''' metadata.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetStateLevelsList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetStateLevelsList() As DcsGenericInformation()
        ' Invoke finds this method by the name string, so that string must stay equal to the
        ' method name. It serializes the argument array, blocks until the HTTP reply arrives, and
        ' returns the deserialized return value as element 0. New Object(-1) {} is an array with
        ' upper bound -1, so zero elements, because this operation takes no inputs. A SOAP fault
        ' or transport failure is thrown from Invoke, so the cast below never runs in that case.
        Dim results() As Object = Me.Invoke("GetStateLevelsList", New Object(-1) {})
        ' Element 0 holds the operation's return value. CType turns it into the typed array, and
        ' any mismatch between the reply and this type shows up only here, at run time.
        Return CType(results(0),DcsGenericInformation())
    End Function
    
    ''' <summary>
    ''' Passes Nothing as userState. Handlers then see Nothing in UserState and cannot tell apart
    ''' several outstanding calls started through this overload.
    ''' </summary>
    Public Overloads Sub GetStateLevelsListAsync()
        Me.GetStateLevelsListAsync(Nothing)
    End Sub
    
    ''' <summary>
    ''' Starts the request without blocking. userState travels with the call, comes back as the
    ''' event's UserState, and is the token to pass to CancelAsync to abandon this particular call;
    ''' use a distinct object per outstanding call.
    ''' </summary>
    Public Overloads Sub GetStateLevelsListAsync(ByVal userState As Object)
        ' The delegate is created only when the field is still Nothing. Every later asynchronous
        ' call of this operation on the same instance then routes through the same callback.
        If (Me.GetStateLevelsListOperationCompleted Is Nothing) Then
            Me.GetStateLevelsListOperationCompleted = AddressOf Me.OnGetStateLevelsListOperationCompleted
        End If
        ' InvokeAsync returns at once. When the reply, a fault or a cancellation completes the
        ' call, the library invokes the delegate with an InvokeCompletedEventArgs, posted through
        ' the synchronization context that was current when this line ran, so a UI thread caller
        ' gets the callback on that thread.
        Me.InvokeAsync("GetStateLevelsList", New Object(-1) {}, Me.GetStateLevelsListOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Adapts the untyped library callback to the typed public event. arg arrives from InvokeAsync
    ''' as the library's completion arguments.
    ''' </summary>
    Private Sub OnGetStateLevelsListOperationCompleted(ByVal arg As Object)
        ' GetStateLevelsListCompletedEvent is the backing field VB generates for the event and is
        ' Nothing while no handler is attached. In that case the result, any error and the
        ' cancellation flag are dropped without notice.
        If (Not (Me.GetStateLevelsListCompletedEvent) Is Nothing) Then
            ' The cast from Object throws InvalidCastException if anything other than
            ' InvokeCompletedEventArgs is passed in.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are forwarded unchanged. A failed call
            ' arrives with Error set, and Cancelled tells whether CancelAsync ended it, so
            ' handlers should check both before using the typed result.
            RaiseEvent GetStateLevelsListCompleted(Me, New GetStateLevelsListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Eight values go to the service: three Int64 ids, four Integer values and the ssName string.
    ''' Int64 parameters serialize as xs:long and Integer as xs:int, so changing a parameter's .NET
    ''' type changes the schema type the service has to accept.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/InsertSatelliteStation", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function InsertSatelliteStation(ByVal apId As Int64, ByVal datasetId As Int64, ByVal userId As Int64, ByVal loadInterval As Integer, ByVal loadPage As Integer, ByVal numSamples As Integer, ByVal ssName As String, ByVal byJob As Integer) As Int64
        ' The array order matches the signature: apId, datasetId, userId, loadInterval, loadPage,
        ' numSamples, ssName, byJob. Each element is serialized under the parameter at the same
        ' position, so reordering the array without the signature would send values under the
        ' wrong element names.
        Dim results() As Object = Me.Invoke("InsertSatelliteStation", New Object() {apId, datasetId, userId, loadInterval, loadPage, numSamples, ssName, byJob})
        ' The service's Int64 reply is unboxed from element 0 and returned unchanged.
        Return CType(results(0),Int64)
    End Function
    
    Public Overloads Sub InsertSatelliteStationAsync(ByVal apId As Int64, ByVal datasetId As Int64, ByVal userId As Int64, ByVal loadInterval As Integer, ByVal loadPage As Integer, ByVal numSamples As Integer, ByVal ssName As String, ByVal byJob As Integer)
        ' Forwards all eight arguments in signature order and adds Nothing as userState.
        Me.InsertSatelliteStationAsync(apId, datasetId, userId, loadInterval, loadPage, numSamples, ssName, byJob, Nothing)
    End Sub
    
    Public Overloads Sub InsertSatelliteStationAsync(ByVal apId As Int64, ByVal datasetId As Int64, ByVal userId As Int64, ByVal loadInterval As Integer, ByVal loadPage As Integer, ByVal numSamples As Integer, ByVal ssName As String, ByVal byJob As Integer, ByVal userState As Object)
        ' Same lazy, once-per-instance creation of the completion delegate as the other
        ' operations.
        If (Me.InsertSatelliteStationOperationCompleted Is Nothing) Then
            Me.InsertSatelliteStationOperationCompleted = AddressOf Me.OnInsertSatelliteStationOperationCompleted
        End If
        ' The argument array is built from the same eight parameters in the same order as the
        ' blocking call, so both paths send identical request bodies.
        Me.InvokeAsync("InsertSatelliteStation", New Object() {apId, datasetId, userId, loadInterval, loadPage, numSamples, ssName, byJob}, Me.InsertSatelliteStationOperationCompleted, userState)
    End Sub
    
    Private Sub OnInsertSatelliteStationOperationCompleted(ByVal arg As Object)
        ' With no handler on InsertSatelliteStationCompleted, the Int64 the service returns is
        ' never read.
        If (Not (Me.InsertSatelliteStationCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed event args receive the raw Results array, with the returned Int64 in
            ' element 0 when the call succeeded.
            RaiseEvent InsertSatelliteStationCompleted(Me, New InsertSatelliteStationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Takes a single Int64 id and returns an Int64. What that number means is decided by the
    ''' service, not by this proxy.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateSatelliteStationEndTime", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdateSatelliteStationEndTime(ByVal ssId As Int64) As Int64
        ' New Object() {ssId} boxes the Long into a one-element array. That element becomes the
        ' ssId child of the request wrapper.
        Dim results() As Object = Me.Invoke("UpdateSatelliteStationEndTime", New Object() {ssId})
        Return CType(results(0),Int64)
    End Function
    
    Public Overloads Sub UpdateSatelliteStationEndTimeAsync(ByVal ssId As Int64)
        ' Nothing as userState, same as the other single-argument convenience overloads.
        Me.UpdateSatelliteStationEndTimeAsync(ssId, Nothing)
    End Sub
    
    Public Overloads Sub UpdateSatelliteStationEndTimeAsync(ByVal ssId As Int64, ByVal userState As Object)
        If (Me.UpdateSatelliteStationEndTimeOperationCompleted Is Nothing) Then
            Me.UpdateSatelliteStationEndTimeOperationCompleted = AddressOf Me.OnUpdateSatelliteStationEndTimeOperationCompleted
        End If
        ' Sends the same one-element array as the blocking call, with the shared completion
        ' delegate.
        Me.InvokeAsync("UpdateSatelliteStationEndTime", New Object() {ssId}, Me.UpdateSatelliteStationEndTimeOperationCompleted, userState)
    End Sub
    
    Private Sub OnUpdateSatelliteStationEndTimeOperationCompleted(ByVal arg As Object)
        ' No subscriber means the service's Int64 answer is discarded.
        If (Not (Me.UpdateSatelliteStationEndTimeCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent UpdateSatelliteStationEndTimeCompleted(Me, New UpdateSatelliteStationEndTimeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' strJobName is passed through as a string element. This method does no check or trimming, so
    ''' Nothing goes straight to the serializer.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetBatchListWithJobDetailsByJobName", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetBatchListWithJobDetailsByJobName(ByVal strJobName As String) As BatchInformation()
        ' The single string argument goes in the array under the parameter name strJobName.
        Dim results() As Object = Me.Invoke("GetBatchListWithJobDetailsByJobName", New Object() {strJobName})
        ' The reply is cast to an array of BatchInformation.
        Return CType(results(0),BatchInformation())
    End Function
    
    Public Overloads Sub GetBatchListWithJobDetailsByJobNameAsync(ByVal strJobName As String)
        Me.GetBatchListWithJobDetailsByJobNameAsync(strJobName, Nothing)
    End Sub
    
    ''' <summary>
    ''' userState is returned in the event so the handler can match the reply to the job name that
    ''' was asked for.
    ''' </summary>
    Public Overloads Sub GetBatchListWithJobDetailsByJobNameAsync(ByVal strJobName As String, ByVal userState As Object)
        If (Me.GetBatchListWithJobDetailsByJobNameOperationCompleted Is Nothing) Then
            Me.GetBatchListWithJobDetailsByJobNameOperationCompleted = AddressOf Me.OnGetBatchListWithJobDetailsByJobNameOperationCompleted
        End If
        Me.InvokeAsync("GetBatchListWithJobDetailsByJobName", New Object() {strJobName}, Me.GetBatchListWithJobDetailsByJobNameOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetBatchListWithJobDetailsByJobNameOperationCompleted(ByVal arg As Object)
        ' Handlers attached to GetBatchListWithJobDetailsByJobNameCompleted are the only consumers
        ' of the asynchronous result.
        If (Not (Me.GetBatchListWithJobDetailsByJobNameCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetBatchListWithJobDetailsByJobNameCompleted(Me, New GetBatchListWithJobDetailsByJobNameCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' objInfo is serialized from the BatchInformation object by XML serialization during Invoke,
    ''' so the request reflects the object's state at that moment. The reply is a String.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetBatch", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SetBatch(ByVal objInfo As BatchInformation) As String
        ' The object reference goes into the array as-is; XML is produced only when Invoke
        ' serializes the request.
        Dim results() As Object = Me.Invoke("SetBatch", New Object() {objInfo})
        ' A Nothing string in the reply stays Nothing after the cast, so callers should not assume
        ' text is present.
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub SetBatchAsync(ByVal objInfo As BatchInformation)
        Me.SetBatchAsync(objInfo, Nothing)
    End Sub
    
    ''' <summary>
    ''' Avoid changing objInfo after this returns; serialization runs inside the asynchronous call,
    ''' not at this line.
    ''' </summary>
    Public Overloads Sub SetBatchAsync(ByVal objInfo As BatchInformation, ByVal userState As Object)
        If (Me.SetBatchOperationCompleted Is Nothing) Then
            Me.SetBatchOperationCompleted = AddressOf Me.OnSetBatchOperationCompleted
        End If
        Me.InvokeAsync("SetBatch", New Object() {objInfo}, Me.SetBatchOperationCompleted, userState)
    End Sub
    
    Private Sub OnSetBatchOperationCompleted(ByVal arg As Object)
        ' Raises SetBatchCompleted only when a handler is attached.
        If (Not (Me.SetBatchCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SetBatchCompleted(Me, New SetBatchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Takes no parameters, like GetStateLevelsList, so it also sends an empty argument array.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetActiveMachineList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetActiveMachineList() As MachineInformation()
        ' New Object(-1) {} again gives a zero-length array for an operation with no inputs.
        Dim results() As Object = Me.Invoke("GetActiveMachineList", New Object(-1) {})
        Return CType(results(0),MachineInformation())
    End Function
    
    Public Overloads Sub GetActiveMachineListAsync()
        Me.GetActiveMachineListAsync(Nothing)
    End Sub
    
    Public Overloads Sub GetActiveMachineListAsync(ByVal userState As Object)
        If (Me.GetActiveMachineListOperationCompleted Is Nothing) Then
            Me.GetActiveMachineListOperationCompleted = AddressOf Me.OnGetActiveMachineListOperationCompleted
        End If
        ' InvokeAsync needs an argument array even when the operation has no inputs, so the same
        ' empty array is sent here.
        Me.InvokeAsync("GetActiveMachineList", New Object(-1) {}, Me.GetActiveMachineListOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetActiveMachineListOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetActiveMachineListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetActiveMachineListCompleted(Me, New GetActiveMachineListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' iMachineID is an Integer (xs:int), unlike the Int64 ids most other operations here take,
    ''' including the machineId of InsertMachineState. Because Option Strict is off, passing a Long
    ''' compiles and is narrowed at run time; 3000000000 exceeds Integer.MaxValue of 2147483647 and
    ''' throws OverflowException at the call.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetActiveMcStateListByMachineID", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetActiveMcStateListByMachineID(ByVal iMachineID As Integer) As McStateInformation()
        ' The boxed Integer is the only element of the argument array.
        Dim results() As Object = Me.Invoke("GetActiveMcStateListByMachineID", New Object() {iMachineID})
        Return CType(results(0),McStateInformation())
    End Function
    
    Public Overloads Sub GetActiveMcStateListByMachineIDAsync(ByVal iMachineID As Integer)
        Me.GetActiveMcStateListByMachineIDAsync(iMachineID, Nothing)
    End Sub
    
    ''' <summary>
    ''' Same Integer parameter as the blocking call, so the narrowing rule above applies here too.
    ''' </summary>
    Public Overloads Sub GetActiveMcStateListByMachineIDAsync(ByVal iMachineID As Integer, ByVal userState As Object)
        If (Me.GetActiveMcStateListByMachineIDOperationCompleted Is Nothing) Then
            Me.GetActiveMcStateListByMachineIDOperationCompleted = AddressOf Me.OnGetActiveMcStateListByMachineIDOperationCompleted
        End If
        Me.InvokeAsync("GetActiveMcStateListByMachineID", New Object() {iMachineID}, Me.GetActiveMcStateListByMachineIDOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetActiveMcStateListByMachineIDOperationCompleted(ByVal arg As Object)
        ' The McStateInformation array reaches callers only through the Completed event.
        If (Not (Me.GetActiveMcStateListByMachineIDCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetActiveMcStateListByMachineIDCompleted(Me, New GetActiveMcStateListByMachineIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Two Int64 keys are sent, JobID first and then PartID, under those parameter names.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetJobInspections", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetJobInspections(ByVal JobID As Int64, ByVal PartID As Int64) As JobDBInspInformation()
        ' Swapping JobID and PartID in this array would silently send each value under the other's
        ' element name.
        Dim results() As Object = Me.Invoke("GetJobInspections", New Object() {JobID, PartID})
        Return CType(results(0),JobDBInspInformation())
    End Function
    
    Public Overloads Sub GetJobInspectionsAsync(ByVal JobID As Int64, ByVal PartID As Int64)
        Me.GetJobInspectionsAsync(JobID, PartID, Nothing)
    End Sub
    
    ''' <summary>
    ''' JobID and PartID keep the same order as in the blocking call.
    ''' </summary>
    Public Overloads Sub GetJobInspectionsAsync(ByVal JobID As Int64, ByVal PartID As Int64, ByVal userState As Object)
        If (Me.GetJobInspectionsOperationCompleted Is Nothing) Then
            Me.GetJobInspectionsOperationCompleted = AddressOf Me.OnGetJobInspectionsOperationCompleted
        End If
        Me.InvokeAsync("GetJobInspections", New Object() {JobID, PartID}, Me.GetJobInspectionsOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetJobInspectionsOperationCompleted(ByVal arg As Object)
        ' Checks for subscribers before building the event args.
        If (Not (Me.GetJobInspectionsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetJobInspectionsCompleted(Me, New GetJobInspectionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Returns a single MachineInformation rather than an array, so element 0 is cast to the
    ''' element type itself.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetMachineFromDataset", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetMachineFromDataset(ByVal iDatasetId As Int64) As MachineInformation
        ' iDatasetId is sent as one Int64 element.
        Dim results() As Object = Me.Invoke("GetMachineFromDataset", New Object() {iDatasetId})
        ' A reply that carries no machine would come back as Nothing, which CType lets through
        ' without throwing.
        Return CType(results(0),MachineInformation)
    End Function
    
    Public Overloads Sub GetMachineFromDatasetAsync(ByVal iDatasetId As Int64)
        Me.GetMachineFromDatasetAsync(iDatasetId, Nothing)
    End Sub
    
    ''' <summary>
    ''' Follows the same lazy-delegate pattern; the result arrives through
    ''' GetMachineFromDatasetCompleted.
    ''' </summary>
    Public Overloads Sub GetMachineFromDatasetAsync(ByVal iDatasetId As Int64, ByVal userState As Object)
        If (Me.GetMachineFromDatasetOperationCompleted Is Nothing) Then
            Me.GetMachineFromDatasetOperationCompleted = AddressOf Me.OnGetMachineFromDatasetOperationCompleted
        End If
        Me.InvokeAsync("GetMachineFromDataset", New Object() {iDatasetId}, Me.GetMachineFromDatasetOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetMachineFromDatasetOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetMachineFromDatasetCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetMachineFromDatasetCompleted(Me, New GetMachineFromDatasetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' One Int64 JobID goes in; an array of JobDBExptInformation comes back.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetJobExceptions", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetJobExceptions(ByVal JobID As Int64) As JobDBExptInformation()
        ' Single-element argument array built from JobID.
        Dim results() As Object = Me.Invoke("GetJobExceptions", New Object() {JobID})
        Return CType(results(0),JobDBExptInformation())
    End Function
    
    Public Overloads Sub GetJobExceptionsAsync(ByVal JobID As Int64)
        Me.GetJobExceptionsAsync(JobID, Nothing)
    End Sub
    
    ''' <summary>
    ''' Uses the delegate field shared by all GetJobExceptions calls on this instance.
    ''' </summary>
    Public Overloads Sub GetJobExceptionsAsync(ByVal JobID As Int64, ByVal userState As Object)
        If (Me.GetJobExceptionsOperationCompleted Is Nothing) Then
            Me.GetJobExceptionsOperationCompleted = AddressOf Me.OnGetJobExceptionsOperationCompleted
        End If
        Me.InvokeAsync("GetJobExceptions", New Object() {JobID}, Me.GetJobExceptionsOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetJobExceptionsOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetJobExceptionsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetJobExceptionsCompleted(Me, New GetJobExceptionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends two strings and an Integer group id. Both strings are passed through unchanged,
    ''' Nothing included.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetPartDashBoardStatus", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetPartDashBoardStatus(ByVal strPartNumber As String, ByVal strPartName As String, ByVal userGroupID As Integer) As PartDashBoardInformation()
        ' The order strPartNumber, strPartName, userGroupID must match the signature, because
        ' element names come from parameter positions.
        Dim results() As Object = Me.Invoke("GetPartDashBoardStatus", New Object() {strPartNumber, strPartName, userGroupID})
        Return CType(results(0),PartDashBoardInformation())
    End Function
    
    Public Overloads Sub GetPartDashBoardStatusAsync(ByVal strPartNumber As String, ByVal strPartName As String, ByVal userGroupID As Integer)
        Me.GetPartDashBoardStatusAsync(strPartNumber, strPartName, userGroupID, Nothing)
    End Sub
    
    ''' <summary>
    ''' userGroupID stays an Integer here as well, so a Long argument is narrowed at run time under
    ''' Option Strict Off.
    ''' </summary>
    Public Overloads Sub GetPartDashBoardStatusAsync(ByVal strPartNumber As String, ByVal strPartName As String, ByVal userGroupID As Integer, ByVal userState As Object)
        If (Me.GetPartDashBoardStatusOperationCompleted Is Nothing) Then
            Me.GetPartDashBoardStatusOperationCompleted = AddressOf Me.OnGetPartDashBoardStatusOperationCompleted
        End If
        Me.InvokeAsync("GetPartDashBoardStatus", New Object() {strPartNumber, strPartName, userGroupID}, Me.GetPartDashBoardStatusOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetPartDashBoardStatusOperationCompleted(ByVal arg As Object)
        ' Raises the dashboard event only for attached handlers.
        If (Not (Me.GetPartDashBoardStatusCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetPartDashBoardStatusCompleted(Me, New GetPartDashBoardStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' A single Int64 lSSID is sent, yet the reply is an array of SatelliteStationInformation.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetActiveSatelliteStationList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetActiveSatelliteStationList(ByVal lSSID As Int64) As SatelliteStationInformation()
        ' lSSID is boxed as the only argument.
        Dim results() As Object = Me.Invoke("GetActiveSatelliteStationList", New Object() {lSSID})
        Return CType(results(0),SatelliteStationInformation())
    End Function
    
    Public Overloads Sub GetActiveSatelliteStationListAsync(ByVal lSSID As Int64)
        Me.GetActiveSatelliteStationListAsync(lSSID, Nothing)
    End Sub
    
    ''' <summary>
    ''' Same asynchronous routing through a once-created completion delegate.
    ''' </summary>
    Public Overloads Sub GetActiveSatelliteStationListAsync(ByVal lSSID As Int64, ByVal userState As Object)
        If (Me.GetActiveSatelliteStationListOperationCompleted Is Nothing) Then
            Me.GetActiveSatelliteStationListOperationCompleted = AddressOf Me.OnGetActiveSatelliteStationListOperationCompleted
        End If
        Me.InvokeAsync("GetActiveSatelliteStationList", New Object() {lSSID}, Me.GetActiveSatelliteStationListOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetActiveSatelliteStationListOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetActiveSatelliteStationListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetActiveSatelliteStationListCompleted(Me, New GetActiveSatelliteStationListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' A single Int64 lAPID is sent; the reply is an array of AutopublishReportInformation.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetAutopublishReportByApID", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetAutopublishReportByApID(ByVal lAPID As Int64) As AutopublishReportInformation()
        ' The argument array holds just lAPID.
        Dim results() As Object = Me.Invoke("GetAutopublishReportByApID", New Object() {lAPID})
        Return CType(results(0),AutopublishReportInformation())
    End Function
    
    Public Overloads Sub GetAutopublishReportByApIDAsync(ByVal lAPID As Int64)
        Me.GetAutopublishReportByApIDAsync(lAPID, Nothing)
    End Sub
    
    ''' <summary>
    ''' The completion delegate is created on first use and kept in its field for later calls.
    ''' </summary>
    Public Overloads Sub GetAutopublishReportByApIDAsync(ByVal lAPID As Int64, ByVal userState As Object)
        If (Me.GetAutopublishReportByApIDOperationCompleted Is Nothing) Then
            Me.GetAutopublishReportByApIDOperationCompleted = AddressOf Me.OnGetAutopublishReportByApIDOperationCompleted
        End If
        Me.InvokeAsync("GetAutopublishReportByApID", New Object() {lAPID}, Me.GetAutopublishReportByApIDOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetAutopublishReportByApIDOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetAutopublishReportByApIDCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetAutopublishReportByApIDCompleted(Me, New GetAutopublishReportByApIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends one Int64 mcStateId and returns an Int64 produced by the service.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ResolveMachineException", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ResolveMachineException(ByVal mcStateId As Int64) As Int64
        ' Wraps mcStateId in a one-element array.
        Dim results() As Object = Me.Invoke("ResolveMachineException", New Object() {mcStateId})
        Return CType(results(0),Int64)
    End Function
    
    Public Overloads Sub ResolveMachineExceptionAsync(ByVal mcStateId As Int64)
        Me.ResolveMachineExceptionAsync(mcStateId, Nothing)
    End Sub
    
    ''' <summary>
    ''' userState comes back in the Completed event to correlate the reply with this mcStateId.
    ''' </summary>
    Public Overloads Sub ResolveMachineExceptionAsync(ByVal mcStateId As Int64, ByVal userState As Object)
        If (Me.ResolveMachineExceptionOperationCompleted Is Nothing) Then
            Me.ResolveMachineExceptionOperationCompleted = AddressOf Me.OnResolveMachineExceptionOperationCompleted
        End If
        Me.InvokeAsync("ResolveMachineException", New Object() {mcStateId}, Me.ResolveMachineExceptionOperationCompleted, userState)
    End Sub
    
    Private Sub OnResolveMachineExceptionOperationCompleted(ByVal arg As Object)
        If (Not (Me.ResolveMachineExceptionCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ResolveMachineExceptionCompleted(Me, New ResolveMachineExceptionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends six values in signature order: sourceId, newId, userId, type (Int64), desc, status
    ''' (Integer). The parameter names become the XML element names in the wrapped request, so
    ''' renaming one, for example type, changes the element the service reads.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/InsertResolution", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function InsertResolution(ByVal sourceId As Int64, ByVal newId As Int64, ByVal userId As Int64, ByVal type As Int64, ByVal desc As String, ByVal status As Integer) As Int64
        ' The array must list the six values in exactly the signature order.
        Dim results() As Object = Me.Invoke("InsertResolution", New Object() {sourceId, newId, userId, type, desc, status})
        Return CType(results(0),Int64)
    End Function
    
    Public Overloads Sub InsertResolutionAsync(ByVal sourceId As Int64, ByVal newId As Int64, ByVal userId As Int64, ByVal type As Int64, ByVal desc As String, ByVal status As Integer)
        Me.InsertResolutionAsync(sourceId, newId, userId, type, desc, status, Nothing)
    End Sub
    
    ''' <summary>
    ''' Mirrors the blocking overload's parameter order and adds userState last.
    ''' </summary>
    Public Overloads Sub InsertResolutionAsync(ByVal sourceId As Int64, ByVal newId As Int64, ByVal userId As Int64, ByVal type As Int64, ByVal desc As String, ByVal status As Integer, ByVal userState As Object)
        If (Me.InsertResolutionOperationCompleted Is Nothing) Then
            Me.InsertResolutionOperationCompleted = AddressOf Me.OnInsertResolutionOperationCompleted
        End If
        ' Sends the same six-element array as the synchronous path.
        Me.InvokeAsync("InsertResolution", New Object() {sourceId, newId, userId, type, desc, status}, Me.InsertResolutionOperationCompleted, userState)
    End Sub
    
    Private Sub OnInsertResolutionOperationCompleted(ByVal arg As Object)
        If (Not (Me.InsertResolutionCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent InsertResolutionCompleted(Me, New InsertResolutionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends seven values: five Int64 ids, then the stateChangeMessage string, then ssId as another
    ''' Int64. ssId comes after the message, so callers passing arguments by position must not
    ''' assume all ids are grouped together.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/InsertMachineState", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function InsertMachineState(ByVal machineId As Int64, ByVal machineStateId As Int64, ByVal operatorId As Int64, ByVal operationId As Int64, ByVal datasetId As Int64, ByVal stateChangeMessage As String, ByVal ssId As Int64) As Int64
        ' Order machineId, machineStateId, operatorId, operationId, datasetId, stateChangeMessage,
        ' ssId, matching the signature one to one.
        Dim results() As Object = Me.Invoke("InsertMachineState", New Object() {machineId, machineStateId, operatorId, operationId, datasetId, stateChangeMessage, ssId})
        Return CType(results(0),Int64)
    End Function
    
    Public Overloads Sub InsertMachineStateAsync(ByVal machineId As Int64, ByVal machineStateId As Int64, ByVal operatorId As Int64, ByVal operationId As Int64, ByVal datasetId As Int64, ByVal stateChangeMessage As String, ByVal ssId As Int64)
        Me.InsertMachineStateAsync(machineId, machineStateId, operatorId, operationId, datasetId, stateChangeMessage, ssId, Nothing)
    End Sub
    
    ''' <summary>
    ''' Passes the same seven values plus userState. The completion delegate is shared with every
    ''' other InsertMachineState call on this instance.
    ''' </summary>
    Public Overloads Sub InsertMachineStateAsync(ByVal machineId As Int64, ByVal machineStateId As Int64, ByVal operatorId As Int64, ByVal operationId As Int64, ByVal datasetId As Int64, ByVal stateChangeMessage As String, ByVal ssId As Int64, ByVal userState As Object)
        If (Me.InsertMachineStateOperationCompleted Is Nothing) Then
            Me.InsertMachineStateOperationCompleted = AddressOf Me.OnInsertMachineStateOperationCompleted
        End If
        Me.InvokeAsync("InsertMachineState", New Object() {machineId, machineStateId, operatorId, operationId, datasetId, stateChangeMessage, ssId}, Me.InsertMachineStateOperationCompleted, userState)
    End Sub
    
    Private Sub OnInsertMachineStateOperationCompleted(ByVal arg As Object)
        ' Without a handler on InsertMachineStateCompleted, the Int64 reply and any error are
        ' silently dropped.
        If (Not (Me.InsertMachineStateCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed event args receive the raw Results array and the error, cancellation and
            ' userState values unchanged.
            RaiseEvent InsertMachineStateCompleted(Me, New InsertMachineStateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
End Class
