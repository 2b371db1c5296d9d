' Client-side SOAP proxy that calls a remote web service for satellite station lists, customers,
' work orders, batches, job lookups, job history and summary statistics. Each operation has a
' blocking method that packs its arguments into an object array in signature order, calls the base
' class Invoke under the operation's name and casts the first element of the returned array to the
' declared type. Most operations also have a pair of asynchronous overloads. The shorter one
' forwards with a Nothing user state, and the longer one builds a completion callback once per
' instance and then starts InvokeAsync. When a call finishes, a private handler wraps the
' framework's completion data in an operation-specific event args object and raises the matching
' Completed event, but only if a handler is attached.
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
    ''' The attribute supplies the SOAP action, the namespace of the wrapper elements, literal use
    ''' and wrapped parameter style. Invoke looks the attribute up on the method whose name it is
    ''' given, so the string passed to Invoke must match this method's name exactly.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetSatelliteStationList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSatelliteStationList(ByVal userGroupID As Integer) As SatelliteStationSessionInformation()
        ' Invoke writes userGroupID as the single child of the wrapped request element and blocks
        ' until the response arrives. It returns the output values as an object array whose
        ' element 0 is the return value. A SOAP fault is thrown to the caller as a SoapException,
        ' and a transport failure as a WebException.
        Dim results() As Object = Me.Invoke("GetSatelliteStationList", New Object() {userGroupID})
        ' CType only retypes the already deserialized array. If results(0) is Nothing, Nothing
        ' passes straight through, so callers must handle a null array as well as an empty one.
        Return CType(results(0),SatelliteStationSessionInformation())
    End Function
    
    ''' <summary>
    ''' Passing Nothing as userState means the Completed event reports a Nothing UserState, so a
    ''' handler cannot tell calls started through this overload apart by their state.
    ''' </summary>
    Public Overloads Sub GetSatelliteStationListAsync(ByVal userGroupID As Integer)
        Me.GetSatelliteStationListAsync(userGroupID, Nothing)
    End Sub
    
    Public Overloads Sub GetSatelliteStationListAsync(ByVal userGroupID As Integer, ByVal userState As Object)
        ' The callback delegate is created on first use and stored, so later async calls on the
        ' same instance reuse one delegate instead of allocating a new one each time.
        If (Me.GetSatelliteStationListOperationCompleted Is Nothing) Then
            Me.GetSatelliteStationListOperationCompleted = AddressOf Me.OnGetSatelliteStationListOperationCompleted
        End If
        ' InvokeAsync returns at once. The callback runs later through the synchronization context
        ' that was current when this method was called, so a call started on a UI thread raises
        ' its Completed event on that thread. userState is carried with the call, handed back in
        ' the event args, and is the value CancelAsync accepts to cancel it.
        Me.InvokeAsync("GetSatelliteStationList", New Object() {userGroupID}, Me.GetSatelliteStationListOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetSatelliteStationListOperationCompleted(ByVal arg As Object)
        ' Testing the hidden event field first skips the cast and the event args allocation when
        ' no handler is attached; in that case the outcome of the call is discarded.
        If (Not (Me.GetSatelliteStationListCompletedEvent) Is Nothing) Then
            ' InvokeAsync hands its callback an InvokeCompletedEventArgs, which is why this cast
            ' matches the object that arrives here.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are copied across as they are. When Error is
            ' set or Cancelled is True, Results holds no usable return value, so handlers should
            ' test those two first.
            RaiseEvent GetSatelliteStationListCompleted(Me, New GetSatelliteStationListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' These binding settings are the same as the other operations'. Only the action name differs,
    ''' and it must stay in step with the strings given to Invoke and InvokeAsync below.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetCustomersListByJobID", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetCustomersListByJobID(ByVal lJobID As Long) As CustomerInformation()
        ' lJobID is a Long, so the serializer writes it as a 64-bit integer element. Changing the
        ' parameter's type changes the request the service must accept.
        Dim results() As Object = Me.Invoke("GetCustomersListByJobID", New Object() {lJobID})
        ' The deserialized CustomerInformation array is returned as it is and may be Nothing.
        Return CType(results(0),CustomerInformation())
    End Function
    
    Public Overloads Sub GetCustomersListByJobIDAsync(ByVal lJobID As Long)
        Me.GetCustomersListByJobIDAsync(lJobID, Nothing)
    End Sub
    
    Public Overloads Sub GetCustomersListByJobIDAsync(ByVal lJobID As Long, ByVal userState As Object)
        If (Me.GetCustomersListByJobIDOperationCompleted Is Nothing) Then
            Me.GetCustomersListByJobIDOperationCompleted = AddressOf Me.OnGetCustomersListByJobIDOperationCompleted
        End If
        ' The argument array must hold the same values in the same order as the synchronous call,
        ' because both paths build the request from it the same way.
        Me.InvokeAsync("GetCustomersListByJobID", New Object() {lJobID}, Me.GetCustomersListByJobIDOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetCustomersListByJobIDOperationCompleted(ByVal arg As Object)
        ' With no subscriber, a completed customer lookup, including any error it carried, goes
        ' unreported.
        If (Not (Me.GetCustomersListByJobIDCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetCustomersListByJobIDCompleted(Me, New GetCustomersListByJobIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetWorkOrderForDataset", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetWorkOrderForDataset(ByVal iDatasetId As Long) As WorkOrderInformation
        Dim results() As Object = Me.Invoke("GetWorkOrderForDataset", New Object() {iDatasetId})
        ' Unlike the list operations, this returns a single WorkOrderInformation object. A Nothing
        ' element 0 becomes a Nothing result.
        Return CType(results(0),WorkOrderInformation)
    End Function
    
    Public Overloads Sub GetWorkOrderForDatasetAsync(ByVal iDatasetId As Long)
        Me.GetWorkOrderForDatasetAsync(iDatasetId, Nothing)
    End Sub
    
    Public Overloads Sub GetWorkOrderForDatasetAsync(ByVal iDatasetId As Long, ByVal userState As Object)
        ' This delegate is separate from the other operations' delegates, so each operation's
        ' completions go to that operation's own handler.
        If (Me.GetWorkOrderForDatasetOperationCompleted Is Nothing) Then
            Me.GetWorkOrderForDatasetOperationCompleted = AddressOf Me.OnGetWorkOrderForDatasetOperationCompleted
        End If
        Me.InvokeAsync("GetWorkOrderForDataset", New Object() {iDatasetId}, Me.GetWorkOrderForDatasetOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetWorkOrderForDatasetOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetWorkOrderForDatasetCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed args object is what gives handlers access to the work order, since the raw
            ' InvokeCompletedEventArgs only exposes an untyped Results array.
            RaiseEvent GetWorkOrderForDatasetCompleted(Me, New GetWorkOrderForDatasetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WorkOrderSubmitList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function WorkOrderSubmitList(ByVal iDatasetId As Long, ByVal l_wUserID As Long) As WorkOrderSubmitInformation()
        ' The array order, dataset id and then user id, must match the method's parameter order,
        ' because the serializer pairs array slots with the method's parameters by position.
        ' Swapping them would send each value under the other's element name.
        Dim results() As Object = Me.Invoke("WorkOrderSubmitList", New Object() {iDatasetId, l_wUserID})
        ' The result is an array of WorkOrderSubmitInformation and may be Nothing.
        Return CType(results(0),WorkOrderSubmitInformation())
    End Function
    
    Public Overloads Sub WorkOrderSubmitListAsync(ByVal iDatasetId As Long, ByVal l_wUserID As Long)
        Me.WorkOrderSubmitListAsync(iDatasetId, l_wUserID, Nothing)
    End Sub
    
    Public Overloads Sub WorkOrderSubmitListAsync(ByVal iDatasetId As Long, ByVal l_wUserID As Long, ByVal userState As Object)
        If (Me.WorkOrderSubmitListOperationCompleted Is Nothing) Then
            Me.WorkOrderSubmitListOperationCompleted = AddressOf Me.OnWorkOrderSubmitListOperationCompleted
        End If
        ' The two-element array here must mirror the synchronous call exactly. Otherwise the async
        ' and blocking paths would send different requests for the same arguments.
        Me.InvokeAsync("WorkOrderSubmitList", New Object() {iDatasetId, l_wUserID}, Me.WorkOrderSubmitListOperationCompleted, userState)
    End Sub
    
    Private Sub OnWorkOrderSubmitListOperationCompleted(ByVal arg As Object)
        If (Not (Me.WorkOrderSubmitListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers for this event receive the same userState that was passed to
            ' WorkOrderSubmitListAsync, which lets them match a result to the request that caused
            ' it.
            RaiseEvent WorkOrderSubmitListCompleted(Me, New WorkOrderSubmitListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateSatelliteStationTime", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdateSatelliteStationTime(ByVal ssId As Long) As Long
        ' ssId is the only argument and goes out as a 64-bit integer.
        Dim results() As Object = Me.Invoke("UpdateSatelliteStationTime", New Object() {ssId})
        ' CType unboxes the deserialized Long. If results(0) were Nothing, VB would convert it to
        ' 0, so a result of 0 cannot by itself be told apart from a missing value.
        Return CType(results(0),Long)
    End Function
    
    Public Overloads Sub UpdateSatelliteStationTimeAsync(ByVal ssId As Long)
        Me.UpdateSatelliteStationTimeAsync(ssId, Nothing)
    End Sub
    
    Public Overloads Sub UpdateSatelliteStationTimeAsync(ByVal ssId As Long, ByVal userState As Object)
        If (Me.UpdateSatelliteStationTimeOperationCompleted Is Nothing) Then
            Me.UpdateSatelliteStationTimeOperationCompleted = AddressOf Me.OnUpdateSatelliteStationTimeOperationCompleted
        End If
        ' userState is not interpreted here; it is only carried through to the Completed event and
        ' to CancelAsync.
        Me.InvokeAsync("UpdateSatelliteStationTime", New Object() {ssId}, Me.UpdateSatelliteStationTimeOperationCompleted, userState)
    End Sub
    
    Private Sub OnUpdateSatelliteStationTimeOperationCompleted(ByVal arg As Object)
        If (Not (Me.UpdateSatelliteStationTimeCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent UpdateSatelliteStationTimeCompleted(Me, New UpdateSatelliteStationTimeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CreateBatchIdAndWorkOrder", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CreateBatchIdAndWorkOrder(ByVal strJobNum As String, ByVal iMachineStateID As Integer, ByVal lDataSetID As Long, ByVal fileName As String) As Long
        ' Four arguments of three types go out in signature order: the job number as text, the
        ' machine state as a 32-bit integer, the dataset id as a 64-bit integer, and the file name
        ' as text.
        Dim results() As Object = Me.Invoke("CreateBatchIdAndWorkOrder", New Object() {strJobNum, iMachineStateID, lDataSetID, fileName})
        ' The Long returned by the service reaches the caller unchanged; nothing in the proxy
        ' interprets or checks the value.
        Return CType(results(0),Long)
    End Function
    
    Public Overloads Sub CreateBatchIdAndWorkOrderAsync(ByVal strJobNum As String, ByVal iMachineStateID As Integer, ByVal lDataSetID As Long, ByVal fileName As String)
        Me.CreateBatchIdAndWorkOrderAsync(strJobNum, iMachineStateID, lDataSetID, fileName, Nothing)
    End Sub
    
    Public Overloads Sub CreateBatchIdAndWorkOrderAsync(ByVal strJobNum As String, ByVal iMachineStateID As Integer, ByVal lDataSetID As Long, ByVal fileName As String, ByVal userState As Object)
        If (Me.CreateBatchIdAndWorkOrderOperationCompleted Is Nothing) Then
            Me.CreateBatchIdAndWorkOrderOperationCompleted = AddressOf Me.OnCreateBatchIdAndWorkOrderOperationCompleted
        End If
        ' The async form sends the same four values in the same order as the blocking form above.
        Me.InvokeAsync("CreateBatchIdAndWorkOrder", New Object() {strJobNum, iMachineStateID, lDataSetID, fileName}, Me.CreateBatchIdAndWorkOrderOperationCompleted, userState)
    End Sub
    
    Private Sub OnCreateBatchIdAndWorkOrderOperationCompleted(ByVal arg As Object)
        If (Not (Me.CreateBatchIdAndWorkOrderCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Because this handler runs through the captured synchronization context, a UI
            ' subscriber can update controls directly with the returned Long.
            RaiseEvent CreateBatchIdAndWorkOrderCompleted(Me, New CreateBatchIdAndWorkOrderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/VerifyBatchByJobIDMcStateIdDataSetID", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function VerifyBatchByJobIDMcStateIdDataSetID(ByVal lJobID As Integer, ByVal lMcStateID As Integer, ByVal lDataSetID As Long) As Boolean
        ' lJobID and lMcStateID are Integer here and are serialized as 32-bit values, while
        ' GetCustomersListByJobID takes its job id as a Long. Under Option Strict Off, a Long
        ' argument narrows implicitly and throws OverflowException if it exceeds 2147483647.
        Dim results() As Object = Me.Invoke("VerifyBatchByJobIDMcStateIdDataSetID", New Object() {lJobID, lMcStateID, lDataSetID})
        ' The Boolean result is unboxed. A Nothing element would convert to False, which is the
        ' same value as a negative answer.
        Return CType(results(0),Boolean)
    End Function
    
    Public Overloads Sub VerifyBatchByJobIDMcStateIdDataSetIDAsync(ByVal lJobID As Integer, ByVal lMcStateID As Integer, ByVal lDataSetID As Long)
        Me.VerifyBatchByJobIDMcStateIdDataSetIDAsync(lJobID, lMcStateID, lDataSetID, Nothing)
    End Sub
    
    Public Overloads Sub VerifyBatchByJobIDMcStateIdDataSetIDAsync(ByVal lJobID As Integer, ByVal lMcStateID As Integer, ByVal lDataSetID As Long, ByVal userState As Object)
        If (Me.VerifyBatchByJobIDMcStateIdDataSetIDOperationCompleted Is Nothing) Then
            Me.VerifyBatchByJobIDMcStateIdDataSetIDOperationCompleted = AddressOf Me.OnVerifyBatchByJobIDMcStateIdDataSetIDOperationCompleted
        End If
        ' The three-slot array keeps the order job id, machine state id, dataset id, which matches
        ' the signature.
        Me.InvokeAsync("VerifyBatchByJobIDMcStateIdDataSetID", New Object() {lJobID, lMcStateID, lDataSetID}, Me.VerifyBatchByJobIDMcStateIdDataSetIDOperationCompleted, userState)
    End Sub
    
    Private Sub OnVerifyBatchByJobIDMcStateIdDataSetIDOperationCompleted(ByVal arg As Object)
        If (Not (Me.VerifyBatchByJobIDMcStateIdDataSetIDCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent VerifyBatchByJobIDMcStateIdDataSetIDCompleted(Me, New VerifyBatchByJobIDMcStateIdDataSetIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/VerifyBatchNameByDataSetID", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function VerifyBatchNameByDataSetID(ByVal strBatchName As String, ByVal lDataSetID As Long) As Boolean
        ' The batch name text and the 64-bit dataset id are sent together, in that order.
        Dim results() As Object = Me.Invoke("VerifyBatchNameByDataSetID", New Object() {strBatchName, lDataSetID})
        ' As with the other Boolean checks, False can mean either a negative answer or an absent
        ' value.
        Return CType(results(0),Boolean)
    End Function
    
    Public Overloads Sub VerifyBatchNameByDataSetIDAsync(ByVal strBatchName As String, ByVal lDataSetID As Long)
        Me.VerifyBatchNameByDataSetIDAsync(strBatchName, lDataSetID, Nothing)
    End Sub
    
    Public Overloads Sub VerifyBatchNameByDataSetIDAsync(ByVal strBatchName As String, ByVal lDataSetID As Long, ByVal userState As Object)
        If (Me.VerifyBatchNameByDataSetIDOperationCompleted Is Nothing) Then
            Me.VerifyBatchNameByDataSetIDOperationCompleted = AddressOf Me.OnVerifyBatchNameByDataSetIDOperationCompleted
        End If
        ' Mirrors the blocking call's two-element array: name first, dataset id second.
        Me.InvokeAsync("VerifyBatchNameByDataSetID", New Object() {strBatchName, lDataSetID}, Me.VerifyBatchNameByDataSetIDOperationCompleted, userState)
    End Sub
    
    Private Sub OnVerifyBatchNameByDataSetIDOperationCompleted(ByVal arg As Object)
        If (Not (Me.VerifyBatchNameByDataSetIDCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent VerifyBatchNameByDataSetIDCompleted(Me, New VerifyBatchNameByDataSetIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetJobIDByJobName", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetJobIDByJobName(ByVal strJobName As String, ByVal userGroupId As Integer) As Integer
        ' The job name text is sent together with a 32-bit user group id; the proxy does nothing
        ' to the name first, so any trimming or case handling happens on the server or nowhere.
        Dim results() As Object = Me.Invoke("GetJobIDByJobName", New Object() {strJobName, userGroupId})
        ' The Integer result is unboxed, and a Nothing element would become 0. Callers that treat
        ' 0 as "not found" therefore also treat a missing value that way.
        Return CType(results(0),Integer)
    End Function
    
    Public Overloads Sub GetJobIDByJobNameAsync(ByVal strJobName As String, ByVal userGroupId As Integer)
        Me.GetJobIDByJobNameAsync(strJobName, userGroupId, Nothing)
    End Sub
    
    Public Overloads Sub GetJobIDByJobNameAsync(ByVal strJobName As String, ByVal userGroupId As Integer, ByVal userState As Object)
        If (Me.GetJobIDByJobNameOperationCompleted Is Nothing) Then
            Me.GetJobIDByJobNameOperationCompleted = AddressOf Me.OnGetJobIDByJobNameOperationCompleted
        End If
        ' The async form sends the same name and group id as the blocking form.
        Me.InvokeAsync("GetJobIDByJobName", New Object() {strJobName, userGroupId}, Me.GetJobIDByJobNameOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetJobIDByJobNameOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetJobIDByJobNameCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetJobIDByJobNameCompleted(Me, New GetJobIDByJobNameCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateTracefieldsBatchID", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdateTracefieldsBatchID(ByVal strHeaderIDs As String, ByVal iBatchId As Long, ByVal lWebUserID As Long) As String
        ' strHeaderIDs is sent as one string, so whatever list format it uses passes through the
        ' proxy untouched. The batch id and web user id go out as 64-bit integers.
        Dim results() As Object = Me.Invoke("UpdateTracefieldsBatchID", New Object() {strHeaderIDs, iBatchId, lWebUserID})
        ' The String result may be Nothing. The proxy does not parse it, so its meaning is decided
        ' by the service and the caller.
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub UpdateTracefieldsBatchIDAsync(ByVal strHeaderIDs As String, ByVal iBatchId As Long, ByVal lWebUserID As Long)
        Me.UpdateTracefieldsBatchIDAsync(strHeaderIDs, iBatchId, lWebUserID, Nothing)
    End Sub
    
    Public Overloads Sub UpdateTracefieldsBatchIDAsync(ByVal strHeaderIDs As String, ByVal iBatchId As Long, ByVal lWebUserID As Long, ByVal userState As Object)
        If (Me.UpdateTracefieldsBatchIDOperationCompleted Is Nothing) Then
            Me.UpdateTracefieldsBatchIDOperationCompleted = AddressOf Me.OnUpdateTracefieldsBatchIDOperationCompleted
        End If
        ' The three values are packed in signature order, matching the synchronous request.
        Me.InvokeAsync("UpdateTracefieldsBatchID", New Object() {strHeaderIDs, iBatchId, lWebUserID}, Me.UpdateTracefieldsBatchIDOperationCompleted, userState)
    End Sub
    
    Private Sub OnUpdateTracefieldsBatchIDOperationCompleted(ByVal arg As Object)
        If (Not (Me.UpdateTracefieldsBatchIDCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Subscribers receive the same string result through the typed args once the call
            ' completes, or an Error in its place.
            RaiseEvent UpdateTracefieldsBatchIDCompleted(Me, New UpdateTracefieldsBatchIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetBatchNameByDataSetID", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetBatchNameByDataSetID(ByVal lDataSetID As Long) As BatchInformation()
        Dim results() As Object = Me.Invoke("GetBatchNameByDataSetID", New Object() {lDataSetID})
        ' This cast passes a Nothing array through unchanged.
        Return CType(results(0),BatchInformation())
    End Function
    
    Public Overloads Sub GetBatchNameByDataSetIDAsync(ByVal lDataSetID As Long)
        Me.GetBatchNameByDataSetIDAsync(lDataSetID, Nothing)
    End Sub
    
    Public Overloads Sub GetBatchNameByDataSetIDAsync(ByVal lDataSetID As Long, ByVal userState As Object)
        If (Me.GetBatchNameByDataSetIDOperationCompleted Is Nothing) Then
            Me.GetBatchNameByDataSetIDOperationCompleted = AddressOf Me.OnGetBatchNameByDataSetIDOperationCompleted
        End If
        ' The single 64-bit dataset id is the whole request, both here and in the blocking form.
        Me.InvokeAsync("GetBatchNameByDataSetID", New Object() {lDataSetID}, Me.GetBatchNameByDataSetIDOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetBatchNameByDataSetIDOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetBatchNameByDataSetIDCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetBatchNameByDataSetIDCompleted(Me, New GetBatchNameByDataSetIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetBatchIDByName", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetBatchIDByName(ByVal batchName As String, ByVal lDataSetID As Long) As Integer
        Dim results() As Object = Me.Invoke("GetBatchIDByName", New Object() {batchName, lDataSetID})
        ' Unboxes the Integer. A Nothing element would become 0, the same as a legitimate 0 id.
        Return CType(results(0),Integer)
    End Function
    
    Public Overloads Sub GetBatchIDByNameAsync(ByVal batchName As String, ByVal lDataSetID As Long)
        Me.GetBatchIDByNameAsync(batchName, lDataSetID, Nothing)
    End Sub
    
    Public Overloads Sub GetBatchIDByNameAsync(ByVal batchName As String, ByVal lDataSetID As Long, ByVal userState As Object)
        If (Me.GetBatchIDByNameOperationCompleted Is Nothing) Then
            Me.GetBatchIDByNameOperationCompleted = AddressOf Me.OnGetBatchIDByNameOperationCompleted
        End If
        ' The name goes first and the dataset id second, keeping the order of the blocking call.
        Me.InvokeAsync("GetBatchIDByName", New Object() {batchName, lDataSetID}, Me.GetBatchIDByNameOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetBatchIDByNameOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetBatchIDByNameCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetBatchIDByNameCompleted(Me, New GetBatchIDByNameCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' This operation has the same parameter list and return type as WorkOrderSubmitList but is
    ''' bound to a different SOAP action. The two are separate server operations, so their method
    ''' and action names must not be swapped.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetWorkOrderSubmitForDataset", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetWorkOrderSubmitForDataset(ByVal iDatasetId As Long, ByVal l_wUserID As Long) As WorkOrderSubmitInformation()
        Dim results() As Object = Me.Invoke("GetWorkOrderSubmitForDataset", New Object() {iDatasetId, l_wUserID})
        ' The result is an array of WorkOrderSubmitInformation, like WorkOrderSubmitList's, and
        ' may be Nothing.
        Return CType(results(0),WorkOrderSubmitInformation())
    End Function
    
    Public Overloads Sub GetWorkOrderSubmitForDatasetAsync(ByVal iDatasetId As Long, ByVal l_wUserID As Long)
        Me.GetWorkOrderSubmitForDatasetAsync(iDatasetId, l_wUserID, Nothing)
    End Sub
    
    Public Overloads Sub GetWorkOrderSubmitForDatasetAsync(ByVal iDatasetId As Long, ByVal l_wUserID As Long, ByVal userState As Object)
        If (Me.GetWorkOrderSubmitForDatasetOperationCompleted Is Nothing) Then
            Me.GetWorkOrderSubmitForDatasetOperationCompleted = AddressOf Me.OnGetWorkOrderSubmitForDatasetOperationCompleted
        End If
        ' Dataset id, then user id, in the same order as the blocking form.
        Me.InvokeAsync("GetWorkOrderSubmitForDataset", New Object() {iDatasetId, l_wUserID}, Me.GetWorkOrderSubmitForDatasetOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetWorkOrderSubmitForDatasetOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetWorkOrderSubmitForDatasetCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetWorkOrderSubmitForDatasetCompleted(Me, New GetWorkOrderSubmitForDatasetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/IsSatelliteAlreadyRunning", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function IsSatelliteAlreadyRunning(ByVal dataSetId As Long) As String
        Dim results() As Object = Me.Invoke("IsSatelliteAlreadyRunning", New Object() {dataSetId})
        ' A Nothing string is returned as Nothing, so callers comparing the text should guard
        ' against it.
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub IsSatelliteAlreadyRunningAsync(ByVal dataSetId As Long)
        Me.IsSatelliteAlreadyRunningAsync(dataSetId, Nothing)
    End Sub
    
    Public Overloads Sub IsSatelliteAlreadyRunningAsync(ByVal dataSetId As Long, ByVal userState As Object)
        If (Me.IsSatelliteAlreadyRunningOperationCompleted Is Nothing) Then
            Me.IsSatelliteAlreadyRunningOperationCompleted = AddressOf Me.OnIsSatelliteAlreadyRunningOperationCompleted
        End If
        ' The dataset id alone identifies what is checked, both here and in the blocking call.
        Me.InvokeAsync("IsSatelliteAlreadyRunning", New Object() {dataSetId}, Me.IsSatelliteAlreadyRunningOperationCompleted, userState)
    End Sub
    
    Private Sub OnIsSatelliteAlreadyRunningOperationCompleted(ByVal arg As Object)
        If (Not (Me.IsSatelliteAlreadyRunningCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers receive the raw string answer, or an Error in its place, and should
            ' interpret it the same way synchronous callers do.
            RaiseEvent IsSatelliteAlreadyRunningCompleted(Me, New IsSatelliteAlreadyRunningCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetJobHistory", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetJobHistory(ByVal JobID As Long) As JobDBExptInformation()
        ' JobID is sent as a 64-bit integer, and the history comes back as an array of
        ' JobDBExptInformation records.
        Dim results() As Object = Me.Invoke("GetJobHistory", New Object() {JobID})
        ' This cast passes a Nothing array through, as the other list results do.
        Return CType(results(0),JobDBExptInformation())
    End Function
    
    Public Overloads Sub GetJobHistoryAsync(ByVal JobID As Long)
        Me.GetJobHistoryAsync(JobID, Nothing)
    End Sub
    
    Public Overloads Sub GetJobHistoryAsync(ByVal JobID As Long, ByVal userState As Object)
        If (Me.GetJobHistoryOperationCompleted Is Nothing) Then
            Me.GetJobHistoryOperationCompleted = AddressOf Me.OnGetJobHistoryOperationCompleted
        End If
        ' The job id is the only slot in the request array, matching the synchronous call.
        Me.InvokeAsync("GetJobHistory", New Object() {JobID}, Me.GetJobHistoryOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetJobHistoryOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetJobHistoryCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetJobHistoryCompleted(Me, New GetJobHistoryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetSummaryStatistics", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSummaryStatistics(ByVal partNumID As Long) As HLCStatisticsInformation()
        ' This call blocks the calling thread for the whole round trip, so calling it on a UI
        ' thread freezes the UI until the service answers or the request times out.
        Dim results() As Object = Me.Invoke("GetSummaryStatistics", New Object() {partNumID})
        ' The result is an array of HLCStatisticsInformation, returned as deserialized and
        ' possibly Nothing.
        Return CType(results(0),HLCStatisticsInformation())
    End Function
    
End Class
