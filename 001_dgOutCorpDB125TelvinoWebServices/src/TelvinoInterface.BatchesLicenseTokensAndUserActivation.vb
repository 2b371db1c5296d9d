' Client-side calls to a SOAP web service, each exposed as a blocking function, a pair of
' asynchronous overloads and a private completion handler. A blocking call packs its arguments in
' declared order into an object array. It hands that array and the operation name to the inherited
' Invoke, then casts the first returned element to the declared result type. An asynchronous call
' routes the same array through InvokeAsync with a per-operation callback field that is filled on
' first use. When the reply arrives, that callback wraps the raw results, error, cancel flag and
' user state in an operation-specific event-args object and raises the matching Completed event.
' The only state shared across calls is these cached callback fields and whatever handlers are
' attached to the events.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Partial Public Class TelvinoInterface
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

    ''' <summary>
    ''' Runs as the SendOrPostCallback for UpdateGTConfig asynchronous calls after InvokeAsync
    ''' finishes. The base class posts completion through the synchronization context captured when
    ''' the call started, so under a UI context this runs on that thread and handlers may touch
    ''' controls directly.
    ''' </summary>
    Private Sub OnUpdateGTConfigOperationCompleted(ByVal arg As Object)
        ' UpdateGTConfigCompletedEvent is the hidden delegate field Visual Basic creates for the
        ' UpdateGTConfigCompleted event, and it is Nothing while no handler is attached. In that
        ' case the outcome is dropped, including any error, so a caller that never subscribes gets
        ' no sign that the call failed.
        If (Not (Me.UpdateGTConfigCompletedEvent) Is Nothing) Then
            ' InvokeAsync hands this callback an InvokeCompletedEventArgs; calling the method
            ' directly with any other object would throw InvalidCastException at this cast.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The whole raw Results array is passed on without unpacking it here. Error, Cancelled
            ' and UserState are forwarded unchanged so a handler can tell which request finished
            ' and whether it faulted or was cancelled.
            RaiseEvent UpdateGTConfigCompleted(Me, New UpdateGTConfigCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteGTStationById", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DeleteGTStationById(ByVal StationId As Long) As String
        ' Invoke blocks until the reply arrives. In document/literal wrapped style the array is
        ' serialized as child elements of a DeleteGTStationById wrapper element, named after the
        ' parameters. Renaming StationId therefore changes the request the server sees.
        Dim results() As Object = Me.Invoke("DeleteGTStationById", New Object() {StationId})
        ' results(0) holds the deserialized return value. A SOAP fault is raised as a
        ' SoapException from Invoke, so control only reaches this cast when the call succeeded.
        Return CType(results(0),String)
    End Function

    '''<remarks/>
    Public Overloads Sub DeleteGTStationByIdAsync(ByVal StationId As Long)
        ' Passing Nothing as userState leaves the completion event unable to tell this request
        ' apart from other anonymous ones. Callers issuing several deletes at once should use the
        ' two-argument overload.
        Me.DeleteGTStationByIdAsync(StationId, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub DeleteGTStationByIdAsync(ByVal StationId As Long, ByVal userState As Object)
        ' The callback delegate is created once per proxy instance and reused on later calls.
        ' Without this check a new delegate would be allocated on every call, with the same
        ' behaviour otherwise.
        If (Me.DeleteGTStationByIdOperationCompleted Is Nothing) Then
            Me.DeleteGTStationByIdOperationCompleted = AddressOf Me.OnDeleteGTStationByIdOperationCompleted
        End If
        ' InvokeAsync returns at once, and the outcome reaches callers only through the
        ' DeleteGTStationByIdCompleted event. The same userState can be passed to CancelAsync to
        ' abandon this request, and the handler then sees Cancelled set.
        Me.InvokeAsync("DeleteGTStationById", New Object() {StationId}, Me.DeleteGTStationByIdOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Receives the finished station delete. The result string is not inspected here; it stays in
    ''' the results array handed to the event-args object.
    ''' </summary>
    Private Sub OnDeleteGTStationByIdOperationCompleted(ByVal arg As Object)
        ' When nothing is subscribed the whole block is skipped and no event-args object is
        ' allocated.
        If (Not (Me.DeleteGTStationByIdCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Me is passed as sender so a handler attached to several proxy instances can tell
            ' which one completed.
            RaiseEvent DeleteGTStationByIdCompleted(Me, New DeleteGTStationByIdCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteGTRootFeatById", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DeleteGTRootFeatById(ByVal rootFeatId As Long) As String
        ' The request has the same shape as the station delete, with a single rootFeatId element
        ' written as an XML long, so any 64-bit value round-trips.
        Dim results() As Object = Me.Invoke("DeleteGTRootFeatById", New Object() {rootFeatId})
        ' CType to String performs no conversion, so whatever text the service returns is passed
        ' through as is, and a Nothing element stays Nothing.
        Return CType(results(0),String)
    End Function

    '''<remarks/>
    Public Overloads Sub DeleteGTRootFeatByIdAsync(ByVal rootFeatId As Long)
        ' Forwards to the overload below with no user state.
        Me.DeleteGTRootFeatByIdAsync(rootFeatId, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub DeleteGTRootFeatByIdAsync(ByVal rootFeatId As Long, ByVal userState As Object)
        ' The cached delegate points at OnDeleteGTRootFeatByIdOperationCompleted. Pointing it
        ' elsewhere would route root-feature completions to another event.
        If (Me.DeleteGTRootFeatByIdOperationCompleted Is Nothing) Then
            Me.DeleteGTRootFeatByIdOperationCompleted = AddressOf Me.OnDeleteGTRootFeatByIdOperationCompleted
        End If
        ' Array order must match the parameter list of DeleteGTRootFeatById, because the base
        ' class maps array entries to method parameters by position.
        Me.InvokeAsync("DeleteGTRootFeatById", New Object() {rootFeatId}, Me.DeleteGTRootFeatByIdOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Turns the finished root-feature delete into the DeleteGTRootFeatByIdCompleted event,
    ''' following the same no-subscriber rule as the other handlers.
    ''' </summary>
    Private Sub OnDeleteGTRootFeatByIdOperationCompleted(ByVal arg As Object)
        If (Not (Me.DeleteGTRootFeatByIdCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The event-args object receives Results unchanged; any reading of the returned string
            ' happens there.
            RaiseEvent DeleteGTRootFeatByIdCompleted(Me, New DeleteGTRootFeatByIdCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetExportDataFeaturesInspecByJsnList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetExportDataFeaturesInspecByJsnList(ByVal objExportDataInfo As TelvinoExportDataInformation, ByVal jsnList As String) As Long
        ' Two parts travel in the request. XmlSerializer writes objExportDataInfo from its public
        ' fields and properties, and jsnList goes as plain text. Any list format inside that text
        ' is not checked on this side.
        Dim results() As Object = Me.Invoke("GetExportDataFeaturesInspecByJsnList", New Object() {objExportDataInfo, jsnList})
        ' The reply is deserialized as the declared Long return type, so CType here only unboxes
        ' it and does not convert.
        Return CType(results(0),Long)
    End Function

    '''<remarks/>
    Public Overloads Sub GetExportDataFeaturesInspecByJsnListAsync(ByVal objExportDataInfo As TelvinoExportDataInformation, ByVal jsnList As String)
        ' Convenience overload with no user state, so overlapping export calls cannot be matched
        ' to their results.
        Me.GetExportDataFeaturesInspecByJsnListAsync(objExportDataInfo, jsnList, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub GetExportDataFeaturesInspecByJsnListAsync(ByVal objExportDataInfo As TelvinoExportDataInformation, ByVal jsnList As String, ByVal userState As Object)
        ' The callback is filled on first asynchronous use and kept for the life of this proxy
        ' instance.
        If (Me.GetExportDataFeaturesInspecByJsnListOperationCompleted Is Nothing) Then
            Me.GetExportDataFeaturesInspecByJsnListOperationCompleted = AddressOf Me.OnGetExportDataFeaturesInspecByJsnListOperationCompleted
        End If
        ' Sends the same two-element array as the blocking version; the count of this export
        ' arrives later in the event args.
        Me.InvokeAsync("GetExportDataFeaturesInspecByJsnList", New Object() {objExportDataInfo, jsnList}, Me.GetExportDataFeaturesInspecByJsnListOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Completion for the inspection export. Results still holds the boxed Long.
    ''' </summary>
    Private Sub OnGetExportDataFeaturesInspecByJsnListOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetExportDataFeaturesInspecByJsnListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The event is raised on the posting context, so handlers updating progress for this
            ' export need no extra marshaling.
            RaiseEvent GetExportDataFeaturesInspecByJsnListCompleted(Me, New GetExportDataFeaturesInspecByJsnListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetExportDataFeaturesMeasuredByJsnList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetExportDataFeaturesMeasuredByJsnList(ByVal objExportDataInfo As TelvinoExportDataInformation, ByVal jsnList As String) As Long
        ' Identical in shape to the inspection export call above. Only the operation name and SOAP
        ' action differ, so the same TelvinoExportDataInformation instance can be sent to both.
        Dim results() As Object = Me.Invoke("GetExportDataFeaturesMeasuredByJsnList", New Object() {objExportDataInfo, jsnList})
        ' Unboxes the Long returned by the measured export.
        Return CType(results(0),Long)
    End Function

    '''<remarks/>
    Public Overloads Sub GetExportDataFeaturesMeasuredByJsnListAsync(ByVal objExportDataInfo As TelvinoExportDataInformation, ByVal jsnList As String)
        ' Forwards with Nothing as userState.
        Me.GetExportDataFeaturesMeasuredByJsnListAsync(objExportDataInfo, jsnList, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub GetExportDataFeaturesMeasuredByJsnListAsync(ByVal objExportDataInfo As TelvinoExportDataInformation, ByVal jsnList As String, ByVal userState As Object)
        ' The measured export keeps its own callback field, separate from the inspection one, so
        ' each export raises only its own Completed event.
        If (Me.GetExportDataFeaturesMeasuredByJsnListOperationCompleted Is Nothing) Then
            Me.GetExportDataFeaturesMeasuredByJsnListOperationCompleted = AddressOf Me.OnGetExportDataFeaturesMeasuredByJsnListOperationCompleted
        End If
        ' Runs in the background; CancelAsync with the same userState stops waiting for this
        ' export.
        Me.InvokeAsync("GetExportDataFeaturesMeasuredByJsnList", New Object() {objExportDataInfo, jsnList}, Me.GetExportDataFeaturesMeasuredByJsnListOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Completion for the measured export, raised only when a handler is attached.
    ''' </summary>
    Private Sub OnGetExportDataFeaturesMeasuredByJsnListOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetExportDataFeaturesMeasuredByJsnListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Passes the raw results, error, cancel flag and user state to the measured-export
            ' event args.
            RaiseEvent GetExportDataFeaturesMeasuredByJsnListCompleted(Me, New GetExportDataFeaturesMeasuredByJsnListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateRootIpFeatures", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdateRootIpFeatures(ByVal gtId As Long, ByVal featureList As String, ByVal classList As String, ByVal descList As String, ByVal datasetID As Long) As String
        ' Five values are sent in this order: gtId, featureList, classList, descList, datasetID.
        ' The three list parameters are plain strings, and nothing here checks that their entries
        ' line up with one another.
        Dim results() As Object = Me.Invoke("UpdateRootIpFeatures", New Object() {gtId, featureList, classList, descList, datasetID})
        ' Returns the service's reply text unchanged.
        Return CType(results(0),String)
    End Function

    '''<remarks/>
    Public Overloads Sub UpdateRootIpFeaturesAsync(ByVal gtId As Long, ByVal featureList As String, ByVal classList As String, ByVal descList As String, ByVal datasetID As Long)
        ' Adds Nothing as the sixth argument and delegates.
        Me.UpdateRootIpFeaturesAsync(gtId, featureList, classList, descList, datasetID, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub UpdateRootIpFeaturesAsync(ByVal gtId As Long, ByVal featureList As String, ByVal classList As String, ByVal descList As String, ByVal datasetID As Long, ByVal userState As Object)
        ' Caches the root feature update callback on first use.
        If (Me.UpdateRootIpFeaturesOperationCompleted Is Nothing) Then
            Me.UpdateRootIpFeaturesOperationCompleted = AddressOf Me.OnUpdateRootIpFeaturesOperationCompleted
        End If
        ' The five-element array must keep the same order as the blocking call, or values land in
        ' the wrong request elements.
        Me.InvokeAsync("UpdateRootIpFeatures", New Object() {gtId, featureList, classList, descList, datasetID}, Me.UpdateRootIpFeaturesOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Handles completion of the root feature update.
    ''' </summary>
    Private Sub OnUpdateRootIpFeaturesOperationCompleted(ByVal arg As Object)
        If (Not (Me.UpdateRootIpFeaturesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Forwards the completed update's data to UpdateRootIpFeaturesCompleted subscribers.
            RaiseEvent UpdateRootIpFeaturesCompleted(Me, New UpdateRootIpFeaturesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetUsersLastLoginActivity", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetUsersLastLoginActivity(ByVal groupId As Integer) As ActivityUserInformation()
        ' groupId is an Integer here, while other calls in this class send group IDs as Long. The
        ' wire type follows the declared parameter type.
        Dim results() As Object = Me.Invoke("GetUsersLastLoginActivity", New Object() {groupId})
        ' If the reply carries no array, results(0) is Nothing and CType returns Nothing, so
        ' callers should check before looping over users.
        Return CType(results(0),ActivityUserInformation())
    End Function

    '''<remarks/>
    Public Overloads Sub GetUsersLastLoginActivityAsync(ByVal groupId As Integer)
        ' Delegates with no user state.
        Me.GetUsersLastLoginActivityAsync(groupId, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub GetUsersLastLoginActivityAsync(ByVal groupId As Integer, ByVal userState As Object)
        ' Callback for last-login queries, created once.
        If (Me.GetUsersLastLoginActivityOperationCompleted Is Nothing) Then
            Me.GetUsersLastLoginActivityOperationCompleted = AddressOf Me.OnGetUsersLastLoginActivityOperationCompleted
        End If
        ' Queues the group query; the user array arrives through the Completed event.
        Me.InvokeAsync("GetUsersLastLoginActivity", New Object() {groupId}, Me.GetUsersLastLoginActivityOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Completion for the last-login query.
    ''' </summary>
    Private Sub OnGetUsersLastLoginActivityOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetUsersLastLoginActivityCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The array stays boxed inside Results until the event args expose it.
            RaiseEvent GetUsersLastLoginActivityCompleted(Me, New GetUsersLastLoginActivityCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetOrCreateBatchID", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetOrCreateBatchID(ByVal batchName As String, ByVal lDataSetID As Long, ByVal lJobID As Long, ByVal lGroupID As Long, ByVal lUserID As Long) As Long
        ' Every call, including a repeat with the same values, goes to the server. No batch ID is
        ' cached here, so resolving the same batch twice costs two round trips.
        Dim results() As Object = Me.Invoke("GetOrCreateBatchID", New Object() {batchName, lDataSetID, lJobID, lGroupID, lUserID})
        ' Unboxes the batch ID returned by the service.
        Return CType(results(0),Long)
    End Function

    '''<remarks/>
    Public Overloads Sub GetOrCreateBatchIDAsync(ByVal batchName As String, ByVal lDataSetID As Long, ByVal lJobID As Long, ByVal lGroupID As Long, ByVal lUserID As Long)
        ' Delegates with Nothing as user state.
        Me.GetOrCreateBatchIDAsync(batchName, lDataSetID, lJobID, lGroupID, lUserID, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub GetOrCreateBatchIDAsync(ByVal batchName As String, ByVal lDataSetID As Long, ByVal lJobID As Long, ByVal lGroupID As Long, ByVal lUserID As Long, ByVal userState As Object)
        ' Caches the batch lookup callback.
        If (Me.GetOrCreateBatchIDOperationCompleted Is Nothing) Then
            Me.GetOrCreateBatchIDOperationCompleted = AddressOf Me.OnGetOrCreateBatchIDOperationCompleted
        End If
        ' The five arguments keep the blocking call's order: name, data set, job, group, user.
        Me.InvokeAsync("GetOrCreateBatchID", New Object() {batchName, lDataSetID, lJobID, lGroupID, lUserID}, Me.GetOrCreateBatchIDOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Completion for the batch lookup.
    ''' </summary>
    Private Sub OnGetOrCreateBatchIDOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetOrCreateBatchIDCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Subscribers receive the boxed ID in Results along with any fault from the lookup.
            RaiseEvent GetOrCreateBatchIDCompleted(Me, New GetOrCreateBatchIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SendBatchEmailDataSetFail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SendBatchEmailDataSetFail(ByVal DataSetID As Long, ByVal bccFlag As Integer, ByVal strSubject As String, ByVal bodyMessage As String) As String
        ' bccFlag is sent as an Integer rather than a Boolean, so any int value reaches the
        ' service. Subject and body are sent exactly as given.
        Dim results() As Object = Me.Invoke("SendBatchEmailDataSetFail", New Object() {DataSetID, bccFlag, strSubject, bodyMessage})
        ' Passes the service's reply text straight through.
        Return CType(results(0),String)
    End Function

    '''<remarks/>
    Public Overloads Sub SendBatchEmailDataSetFailAsync(ByVal DataSetID As Long, ByVal bccFlag As Integer, ByVal strSubject As String, ByVal bodyMessage As String)
        ' Forwards with no user state.
        Me.SendBatchEmailDataSetFailAsync(DataSetID, bccFlag, strSubject, bodyMessage, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub SendBatchEmailDataSetFailAsync(ByVal DataSetID As Long, ByVal bccFlag As Integer, ByVal strSubject As String, ByVal bodyMessage As String, ByVal userState As Object)
        ' Callback for the dataset failure mail, created on first use.
        If (Me.SendBatchEmailDataSetFailOperationCompleted Is Nothing) Then
            Me.SendBatchEmailDataSetFailOperationCompleted = AddressOf Me.OnSendBatchEmailDataSetFailOperationCompleted
        End If
        ' Sends the four mail values in the blocking call's order.
        Me.InvokeAsync("SendBatchEmailDataSetFail", New Object() {DataSetID, bccFlag, strSubject, bodyMessage}, Me.SendBatchEmailDataSetFailOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Completion for the dataset failure mail.
    ''' </summary>
    Private Sub OnSendBatchEmailDataSetFailOperationCompleted(ByVal arg As Object)
        If (Not (Me.SendBatchEmailDataSetFailCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' A send failure on the service side arrives here as Error rather than as an
            ' exception.
            RaiseEvent SendBatchEmailDataSetFailCompleted(Me, New SendBatchEmailDataSetFailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SendEmailDPFailure", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SendEmailDPFailure(ByVal DataSetupID As Long, ByVal bccFlag As Integer, ByVal strSubject As String, ByVal bodyMessage As String) As String
        ' Same four-part request as the dataset failure mail, but keyed by DataSetupID. Both IDs
        ' are Long, so passing one where the other is expected compiles without complaint.
        Dim results() As Object = Me.Invoke("SendEmailDPFailure", New Object() {DataSetupID, bccFlag, strSubject, bodyMessage})
        ' Returns the reply text unchanged.
        Return CType(results(0),String)
    End Function

    '''<remarks/>
    Public Overloads Sub SendEmailDPFailureAsync(ByVal DataSetupID As Long, ByVal bccFlag As Integer, ByVal strSubject As String, ByVal bodyMessage As String)
        ' Delegates with Nothing as user state.
        Me.SendEmailDPFailureAsync(DataSetupID, bccFlag, strSubject, bodyMessage, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub SendEmailDPFailureAsync(ByVal DataSetupID As Long, ByVal bccFlag As Integer, ByVal strSubject As String, ByVal bodyMessage As String, ByVal userState As Object)
        ' Callback for the setup failure mail, kept separate from the dataset one.
        If (Me.SendEmailDPFailureOperationCompleted Is Nothing) Then
            Me.SendEmailDPFailureOperationCompleted = AddressOf Me.OnSendEmailDPFailureOperationCompleted
        End If
        ' Sends the four mail values in the blocking call's order.
        Me.InvokeAsync("SendEmailDPFailure", New Object() {DataSetupID, bccFlag, strSubject, bodyMessage}, Me.SendEmailDPFailureOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Completion for the setup failure mail.
    ''' </summary>
    Private Sub OnSendEmailDPFailureOperationCompleted(ByVal arg As Object)
        If (Not (Me.SendEmailDPFailureCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises SendEmailDPFailureCompleted with the raw outcome.
            RaiseEvent SendEmailDPFailureCompleted(Me, New SendEmailDPFailureCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/IsPendingFiles", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function IsPendingFiles(ByVal datasetupId As Long, ByVal uploadType As Integer) As Boolean
        ' The service answers with a Boolean for one data setup and upload type. The check is made
        ' remotely on each call.
        Dim results() As Object = Me.Invoke("IsPendingFiles", New Object() {datasetupId, uploadType})
        ' Unboxes the Boolean reply.
        Return CType(results(0),Boolean)
    End Function

    '''<remarks/>
    Public Overloads Sub IsPendingFilesAsync(ByVal datasetupId As Long, ByVal uploadType As Integer)
        ' Forwards with no user state.
        Me.IsPendingFilesAsync(datasetupId, uploadType, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub IsPendingFilesAsync(ByVal datasetupId As Long, ByVal uploadType As Integer, ByVal userState As Object)
        ' Callback for the pending-files check, created on first use.
        If (Me.IsPendingFilesOperationCompleted Is Nothing) Then
            Me.IsPendingFilesOperationCompleted = AddressOf Me.OnIsPendingFilesOperationCompleted
        End If
        ' Queues the pending check; the answer arrives through the Completed event.
        Me.InvokeAsync("IsPendingFiles", New Object() {datasetupId, uploadType}, Me.IsPendingFilesOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Completion for the pending-files check.
    ''' </summary>
    Private Sub OnIsPendingFilesOperationCompleted(ByVal arg As Object)
        If (Not (Me.IsPendingFilesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The Boolean stays inside Results for the event args.
            RaiseEvent IsPendingFilesCompleted(Me, New IsPendingFilesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AddFileUpload", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function AddFileUpload(ByVal fileName As String, ByVal userId As Long, ByVal datasetId As Long, ByVal datapullId As Long, ByVal uploadType As Integer, ByVal lBatchID As Long) As Boolean
        ' Six values are sent in this order: name, user, data set, data pull, upload type, batch.
        ' Swapping any two of the four Long IDs compiles, but the wrong values go into the
        ' request.
        Dim results() As Object = Me.Invoke("AddFileUpload", New Object() {fileName, userId, datasetId, datapullId, uploadType, lBatchID})
        ' Unboxes the Boolean the service returns for the upload registration.
        Return CType(results(0),Boolean)
    End Function

    '''<remarks/>
    Public Overloads Sub AddFileUploadAsync(ByVal fileName As String, ByVal userId As Long, ByVal datasetId As Long, ByVal datapullId As Long, ByVal uploadType As Integer, ByVal lBatchID As Long)
        ' Delegates with no user state.
        Me.AddFileUploadAsync(fileName, userId, datasetId, datapullId, uploadType, lBatchID, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub AddFileUploadAsync(ByVal fileName As String, ByVal userId As Long, ByVal datasetId As Long, ByVal datapullId As Long, ByVal uploadType As Integer, ByVal lBatchID As Long, ByVal userState As Object)
        ' Callback for upload registration, created on first use.
        If (Me.AddFileUploadOperationCompleted Is Nothing) Then
            Me.AddFileUploadOperationCompleted = AddressOf Me.OnAddFileUploadOperationCompleted
        End If
        ' The six-element array mirrors the blocking call's argument order.
        Me.InvokeAsync("AddFileUpload", New Object() {fileName, userId, datasetId, datapullId, uploadType, lBatchID}, Me.AddFileUploadOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Completion for the upload registration.
    ''' </summary>
    Private Sub OnAddFileUploadOperationCompleted(ByVal arg As Object)
        If (Not (Me.AddFileUploadCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Forwards the outcome to AddFileUploadCompleted subscribers.
            RaiseEvent AddFileUploadCompleted(Me, New AddFileUploadCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetErrorCountBetweenInterval", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetErrorCountBetweenInterval(ByVal stDateTime As Date, ByVal endDataTime As Date, ByVal iGroup As Integer) As Integer
        ' XmlSerializer writes each Date as xsd:dateTime following its Kind: Utc values get a Z,
        ' Local values an offset, and Unspecified values no zone. The interval the server counts
        ' therefore depends on how the caller built these values.
        Dim results() As Object = Me.Invoke("GetErrorCountBetweenInterval", New Object() {stDateTime, endDataTime, iGroup})
        ' Unboxes the Integer count.
        Return CType(results(0),Integer)
    End Function

    '''<remarks/>
    Public Overloads Sub GetErrorCountBetweenIntervalAsync(ByVal stDateTime As Date, ByVal endDataTime As Date, ByVal iGroup As Integer)
        ' Forwards with Nothing as user state.
        Me.GetErrorCountBetweenIntervalAsync(stDateTime, endDataTime, iGroup, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub GetErrorCountBetweenIntervalAsync(ByVal stDateTime As Date, ByVal endDataTime As Date, ByVal iGroup As Integer, ByVal userState As Object)
        ' Callback for the error count query, created on first use.
        If (Me.GetErrorCountBetweenIntervalOperationCompleted Is Nothing) Then
            Me.GetErrorCountBetweenIntervalOperationCompleted = AddressOf Me.OnGetErrorCountBetweenIntervalOperationCompleted
        End If
        ' The start, end and group values keep the blocking call's order.
        Me.InvokeAsync("GetErrorCountBetweenInterval", New Object() {stDateTime, endDataTime, iGroup}, Me.GetErrorCountBetweenIntervalOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Completion for the error count query.
    ''' </summary>
    Private Sub OnGetErrorCountBetweenIntervalOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetErrorCountBetweenIntervalCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises GetErrorCountBetweenIntervalCompleted with the boxed count.
            RaiseEvent GetErrorCountBetweenIntervalCompleted(Me, New GetErrorCountBetweenIntervalCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetLicenseNumOfTokens", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetLicenseNumOfTokens(ByVal level As Integer) As Integer()
        ' Only the level is sent, and the reply is an Integer array whose element meanings are set
        ' by the service.
        Dim results() As Object = Me.Invoke("GetLicenseNumOfTokens", New Object() {level})
        ' CType on a Nothing reply yields Nothing rather than an empty array.
        Return CType(results(0),Integer())
    End Function

    '''<remarks/>
    Public Overloads Sub GetLicenseNumOfTokensAsync(ByVal level As Integer)
        ' Delegates with no user state.
        Me.GetLicenseNumOfTokensAsync(level, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub GetLicenseNumOfTokensAsync(ByVal level As Integer, ByVal userState As Object)
        ' Callback for the token-count query, created on first use.
        If (Me.GetLicenseNumOfTokensOperationCompleted Is Nothing) Then
            Me.GetLicenseNumOfTokensOperationCompleted = AddressOf Me.OnGetLicenseNumOfTokensOperationCompleted
        End If
        ' Queues the license query for the given level.
        Me.InvokeAsync("GetLicenseNumOfTokens", New Object() {level}, Me.GetLicenseNumOfTokensOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Completion for the license token query.
    ''' </summary>
    Private Sub OnGetLicenseNumOfTokensOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetLicenseNumOfTokensCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Forwards the raw array inside Results to the event args.
            RaiseEvent GetLicenseNumOfTokensCompleted(Me, New GetLicenseNumOfTokensCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/VerifyEligibleActivateUser", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function VerifyEligibleActivateUser(ByVal Userid As Long, ByVal iDays As Integer) As Boolean
        ' Sends the user ID and a day count, and the server returns a Boolean verdict. No
        ' activation happens in this call.
        Dim results() As Object = Me.Invoke("VerifyEligibleActivateUser", New Object() {Userid, iDays})
        ' Unboxes the Boolean verdict.
        Return CType(results(0),Boolean)
    End Function

    '''<remarks/>
    Public Overloads Sub VerifyEligibleActivateUserAsync(ByVal Userid As Long, ByVal iDays As Integer)
        ' Forwards with no user state.
        Me.VerifyEligibleActivateUserAsync(Userid, iDays, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub VerifyEligibleActivateUserAsync(ByVal Userid As Long, ByVal iDays As Integer, ByVal userState As Object)
        ' Callback for the eligibility check, created on first use.
        If (Me.VerifyEligibleActivateUserOperationCompleted Is Nothing) Then
            Me.VerifyEligibleActivateUserOperationCompleted = AddressOf Me.OnVerifyEligibleActivateUserOperationCompleted
        End If
        ' Queues the eligibility check; the answer arrives through the Completed event.
        Me.InvokeAsync("VerifyEligibleActivateUser", New Object() {Userid, iDays}, Me.VerifyEligibleActivateUserOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Completion for the eligibility check.
    ''' </summary>
    Private Sub OnVerifyEligibleActivateUserOperationCompleted(ByVal arg As Object)
        If (Not (Me.VerifyEligibleActivateUserCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises VerifyEligibleActivateUserCompleted with the verdict and any fault.
            RaiseEvent VerifyEligibleActivateUserCompleted(Me, New VerifyEligibleActivateUserCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ActivateUserRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ActivateUserRecord(ByVal Userid As Long) As UserInformation
        ' Sends only the user ID. The reply is deserialized into a UserInformation object, filling
        ' its public members from the response elements.
        Dim results() As Object = Me.Invoke("ActivateUserRecord", New Object() {Userid})
        ' Casts the deserialized reply to UserInformation; a Nothing element gives Nothing.
        Return CType(results(0),UserInformation)
    End Function

    '''<remarks/>
    Public Overloads Sub ActivateUserRecordAsync(ByVal Userid As Long)
        ' Delegates with Nothing as user state.
        Me.ActivateUserRecordAsync(Userid, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub ActivateUserRecordAsync(ByVal Userid As Long, ByVal userState As Object)
        ' The activation callback field is filled with OnActivateUserRecordOperationCompleted the
        ' first time this overload runs.
        If (Me.ActivateUserRecordOperationCompleted Is Nothing) Then
            Me.ActivateUserRecordOperationCompleted = AddressOf Me.OnActivateUserRecordOperationCompleted
        End If
        ' Sends the single user ID in the background; the activated user's record is delivered
        ' when the callback runs.
        Me.InvokeAsync("ActivateUserRecord", New Object() {Userid}, Me.ActivateUserRecordOperationCompleted, userState)
    End Sub

End Class
