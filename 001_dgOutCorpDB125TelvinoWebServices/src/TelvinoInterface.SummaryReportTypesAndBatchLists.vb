' Holds client proxy methods that call operations of a SOAP web service over HTTP, through the
' SoapHttpClientProtocol base class. Each operation has a blocking function that calls Invoke and
' casts the first element of the returned object array to the declared result type. Each also has
' a pair of Async overloads: the short one forwards with a Nothing user state, and the long one
' lazily creates a callback field for that operation and hands the parameters, callback and state
' to InvokeAsync. When the response arrives, the matching On...OperationCompleted handler unpacks
' InvokeCompletedEventArgs and raises that operation's Completed event, but only when a handler is
' attached. The operation name string passed to Invoke and InvokeAsync is what ties a call to its
' attributed synchronous method and to its message format.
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
    Public Overloads Sub UpdateContactByGroupIDAsync(ByVal lContactID As Long, ByVal iGroupID As Integer)
        ' Forwards with a Nothing user state, so a handler of UpdateContactByGroupIDCompleted gets
        ' Nothing in UserState and cannot tell two overlapping calls made through this overload
        ' apart by that value.
        Me.UpdateContactByGroupIDAsync(lContactID, iGroupID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UpdateContactByGroupIDAsync(ByVal lContactID As Long, ByVal iGroupID As Integer, ByVal userState As Object)
        ' The callback delegate is created on first use and kept in a field, so later calls reuse
        ' the same delegate instead of building a new one each time. It must be set before the
        ' InvokeAsync call below, which receives whatever the field holds at that moment.
        If (Me.UpdateContactByGroupIDOperationCompleted Is Nothing) Then
            Me.UpdateContactByGroupIDOperationCompleted = AddressOf Me.OnUpdateContactByGroupIDOperationCompleted
        End If
        ' InvokeAsync returns at once; the base class sends the request and later calls the
        ' callback with an InvokeCompletedEventArgs. The name string must match the synchronous
        ' method's name, because the base class reads that method's SOAP attributes and parameter
        ' list to build the message. The array must also follow that parameter order, lContactID
        ' then iGroupID.
        Me.InvokeAsync("UpdateContactByGroupID", New Object() {lContactID, iGroupID}, Me.UpdateContactByGroupIDOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion callback that the base class runs when the asynchronous UpdateContactByGroupID
    ''' request finishes, whether it succeeded, failed or was cancelled.
    ''' </summary>
    Private Sub OnUpdateContactByGroupIDOperationCompleted(ByVal arg As Object)
        ' UpdateContactByGroupIDCompletedEvent is the delegate field that Visual Basic keeps
        ' behind the UpdateContactByGroupIDCompleted event. It is Nothing while no handler is
        ' attached, and in that case the result is dropped without raising anything.
        If (Not (Me.UpdateContactByGroupIDCompletedEvent) Is Nothing) Then
            ' The base class passes an InvokeCompletedEventArgs to this callback, so the cast from
            ' Object succeeds on that path. Calling this handler with any other kind of object
            ' would throw InvalidCastException.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are copied unchanged into the
            ' operation-specific event argument type. A server fault or transport failure arrives
            ' in Error and is not thrown here.
            RaiseEvent UpdateContactByGroupIDCompleted(Me, New UpdateContactByGroupIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetContactListByGroup", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetContactListByGroup(ByVal groupId As Integer, ByVal iColumn As Integer, ByVal strSearch As String) As ContactInformation()
        ' Invoke blocks until the response arrives and throws on a SOAP fault or HTTP error
        ' instead of returning. It serializes the three values as child elements of a wrapped,
        ' literal request element; for example, GetContactListByGroup(5, 2, "smith") sends groupId
        ' 5, iColumn 2 and strSearch smith, in that order.
        Dim results() As Object = Me.Invoke("GetContactListByGroup", New Object() {groupId, iColumn, strSearch})
        ' The deserialized return value is the first element of the results array. CType on an
        ' array type is a reference cast, so a Nothing result comes back as Nothing rather than as
        ' an empty array, and callers need to check for it.
        Return CType(results(0),ContactInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetContactListByGroupAsync(ByVal groupId As Integer, ByVal iColumn As Integer, ByVal strSearch As String)
        ' Passes Nothing as the user state. Use the four-argument overload when a caller needs to
        ' match the Completed event back to this particular request.
        Me.GetContactListByGroupAsync(groupId, iColumn, strSearch, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetContactListByGroupAsync(ByVal groupId As Integer, ByVal iColumn As Integer, ByVal strSearch As String, ByVal userState As Object)
        ' GetContactListByGroupOperationCompleted is kept apart from the callback fields of the
        ' other operations, so each operation's completion is routed to its own handler and event.
        If (Me.GetContactListByGroupOperationCompleted Is Nothing) Then
            Me.GetContactListByGroupOperationCompleted = AddressOf Me.OnGetContactListByGroupOperationCompleted
        End If
        ' The three values go into the array in the same order as the synchronous
        ' GetContactListByGroup, because the base class maps them to that method's parameters by
        ' position.
        Me.InvokeAsync("GetContactListByGroup", New Object() {groupId, iColumn, strSearch}, Me.GetContactListByGroupOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetContactListByGroupOperationCompleted(ByVal arg As Object)
        ' With no GetContactListByGroupCompleted handler attached, the asynchronous result,
        ' including any error, is discarded without notice.
        If (Not (Me.GetContactListByGroupCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetContactListByGroupCompleted(Me, New GetContactListByGroupCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetSummaryReportTypeList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSummaryReportTypeList(ByVal iTypeId As Long) As SummaryReportTypeInformation()
        ' iTypeId is declared Long, so it is written as a 64-bit integer value, and the
        ' one-element array carries it boxed as Long.
        Dim results() As Object = Me.Invoke("GetSummaryReportTypeList", New Object() {iTypeId})
        ' A reply with an empty list element deserializes to an empty array, while a reply with no
        ' list element gives Nothing, so callers should handle both.
        Return CType(results(0),SummaryReportTypeInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetSummaryReportTypeListAsync(ByVal iTypeId As Long)
        ' Short overload with no user state; the completion still arrives through
        ' GetSummaryReportTypeListCompleted.
        Me.GetSummaryReportTypeListAsync(iTypeId, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetSummaryReportTypeListAsync(ByVal iTypeId As Long, ByVal userState As Object)
        If (Me.GetSummaryReportTypeListOperationCompleted Is Nothing) Then
            Me.GetSummaryReportTypeListOperationCompleted = AddressOf Me.OnGetSummaryReportTypeListOperationCompleted
        End If
        ' Keeps the same order as the other Async overloads: the callback field is set first and
        ' read second, so InvokeAsync never receives a Nothing callback.
        Me.InvokeAsync("GetSummaryReportTypeList", New Object() {iTypeId}, Me.GetSummaryReportTypeListOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetSummaryReportTypeListOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetSummaryReportTypeListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The base class posts this callback through the synchronization context captured when
            ' InvokeAsync was called, so in a UI application the event handlers run on the thread
            ' that started the call.
            RaiseEvent GetSummaryReportTypeListCompleted(Me, New GetSummaryReportTypeListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateSummaryReportType", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdateSummaryReportType(ByVal typeInfo As SummaryReportTypeInformation) As String
        ' Sends the whole SummaryReportTypeInformation object, which the XML serializer writes out
        ' from its public fields and properties. This method does not check typeInfo for Nothing
        ' before sending.
        Dim results() As Object = Me.Invoke("UpdateSummaryReportType", New Object() {typeInfo})
        ' The reply is a String whose content is set by the service; a missing value is returned
        ' as Nothing.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub UpdateSummaryReportTypeAsync(ByVal typeInfo As SummaryReportTypeInformation)
        ' Forwards with Nothing as user state; the String result is then read only from the
        ' UpdateSummaryReportTypeCompleted event arguments.
        Me.UpdateSummaryReportTypeAsync(typeInfo, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UpdateSummaryReportTypeAsync(ByVal typeInfo As SummaryReportTypeInformation, ByVal userState As Object)
        If (Me.UpdateSummaryReportTypeOperationCompleted Is Nothing) Then
            Me.UpdateSummaryReportTypeOperationCompleted = AddressOf Me.OnUpdateSummaryReportTypeOperationCompleted
        End If
        ' Completion is reported through UpdateSummaryReportTypeCompleted, and the String result
        ' is carried inside the event arguments rather than returned from this Sub.
        Me.InvokeAsync("UpdateSummaryReportType", New Object() {typeInfo}, Me.UpdateSummaryReportTypeOperationCompleted, userState)
    End Sub
    
    Private Sub OnUpdateSummaryReportTypeOperationCompleted(ByVal arg As Object)
        If (Not (Me.UpdateSummaryReportTypeCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent UpdateSummaryReportTypeCompleted(Me, New UpdateSummaryReportTypeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AddSummaryReportType", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function AddSummaryReportType(ByVal typeInfo As SummaryReportTypeInformation) As String
        ' Add and Update send the same request shape, a single SummaryReportTypeInformation. They
        ' differ only in the operation name and the SOAP action sent with it.
        Dim results() As Object = Me.Invoke("AddSummaryReportType", New Object() {typeInfo})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub AddSummaryReportTypeAsync(ByVal typeInfo As SummaryReportTypeInformation)
        ' Forwards to the overload taking a user state, with Nothing as that state.
        Me.AddSummaryReportTypeAsync(typeInfo, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub AddSummaryReportTypeAsync(ByVal typeInfo As SummaryReportTypeInformation, ByVal userState As Object)
        If (Me.AddSummaryReportTypeOperationCompleted Is Nothing) Then
            Me.AddSummaryReportTypeOperationCompleted = AddressOf Me.OnAddSummaryReportTypeOperationCompleted
        End If
        ' The base class keeps userState and hands it back as UserState in
        ' AddSummaryReportTypeCompleted, which lets a caller match each add with its reply when
        ' several are in flight.
        Me.InvokeAsync("AddSummaryReportType", New Object() {typeInfo}, Me.AddSummaryReportTypeOperationCompleted, userState)
    End Sub
    
    Private Sub OnAddSummaryReportTypeOperationCompleted(ByVal arg As Object)
        If (Not (Me.AddSummaryReportTypeCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent AddSummaryReportTypeCompleted(Me, New AddSummaryReportTypeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeactivateSummaryReportType", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DeactivateSummaryReportType(ByVal tID As Long) As SummaryReportTypeInformation
        ' tID is the only value sent, and the reply is a single SummaryReportTypeInformation
        ' rather than an array.
        Dim results() As Object = Me.Invoke("DeactivateSummaryReportType", New Object() {tID})
        ' If the response carries no result element, this returns Nothing rather than throwing.
        Return CType(results(0),SummaryReportTypeInformation)
    End Function
    
    '''<remarks/>
    Public Overloads Sub DeactivateSummaryReportTypeAsync(ByVal tID As Long)
        ' Forwards with Nothing as user state to the overload that starts the call.
        Me.DeactivateSummaryReportTypeAsync(tID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeactivateSummaryReportTypeAsync(ByVal tID As Long, ByVal userState As Object)
        If (Me.DeactivateSummaryReportTypeOperationCompleted Is Nothing) Then
            Me.DeactivateSummaryReportTypeOperationCompleted = AddressOf Me.OnDeactivateSummaryReportTypeOperationCompleted
        End If
        ' The single Long is wrapped in a one-element array, because InvokeAsync always takes the
        ' parameters as an Object array, even for one value.
        Me.InvokeAsync("DeactivateSummaryReportType", New Object() {tID}, Me.DeactivateSummaryReportTypeOperationCompleted, userState)
    End Sub
    
    Private Sub OnDeactivateSummaryReportTypeOperationCompleted(ByVal arg As Object)
        If (Not (Me.DeactivateSummaryReportTypeCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent DeactivateSummaryReportTypeCompleted(Me, New DeactivateSummaryReportTypeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetPrevSatelliteSession", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetPrevSatelliteSession(ByVal stationName As String) As SatelliteStationSessionInformation()
        ' stationName is sent as the only argument; a Nothing value is passed on with no check
        ' here.
        Dim results() As Object = Me.Invoke("GetPrevSatelliteSession", New Object() {stationName})
        ' The result is an array of SatelliteStationSessionInformation; an absent list comes back
        ' as Nothing.
        Return CType(results(0),SatelliteStationSessionInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetPrevSatelliteSessionAsync(ByVal stationName As String)
        Me.GetPrevSatelliteSessionAsync(stationName, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetPrevSatelliteSessionAsync(ByVal stationName As String, ByVal userState As Object)
        If (Me.GetPrevSatelliteSessionOperationCompleted Is Nothing) Then
            Me.GetPrevSatelliteSessionOperationCompleted = AddressOf Me.OnGetPrevSatelliteSessionOperationCompleted
        End If
        ' The stationName passed here goes through the same message format as the blocking
        ' GetPrevSatelliteSession call, because both use the operation name
        ' GetPrevSatelliteSession.
        Me.InvokeAsync("GetPrevSatelliteSession", New Object() {stationName}, Me.GetPrevSatelliteSessionOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetPrevSatelliteSessionOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetPrevSatelliteSessionCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The session array is reached through the event arguments built here from
            ' invokeArgs.Results.
            RaiseEvent GetPrevSatelliteSessionCompleted(Me, New GetPrevSatelliteSessionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetAllBatchIDByDataSetID", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetAllBatchIDByDataSetID(ByVal lDataSetID As Long, ByVal lGroupId As Long) As BatchInformation()
        ' Both Long values go in the order lDataSetID, then lGroupId. Because both have the same
        ' type, swapping them would still serialize without error but would ask the service for a
        ' different data set and group.
        Dim results() As Object = Me.Invoke("GetAllBatchIDByDataSetID", New Object() {lDataSetID, lGroupId})
        Return CType(results(0),BatchInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetAllBatchIDByDataSetIDAsync(ByVal lDataSetID As Long, ByVal lGroupId As Long)
        ' Forwards with Nothing as user state.
        Me.GetAllBatchIDByDataSetIDAsync(lDataSetID, lGroupId, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetAllBatchIDByDataSetIDAsync(ByVal lDataSetID As Long, ByVal lGroupId As Long, ByVal userState As Object)
        If (Me.GetAllBatchIDByDataSetIDOperationCompleted Is Nothing) Then
            Me.GetAllBatchIDByDataSetIDOperationCompleted = AddressOf Me.OnGetAllBatchIDByDataSetIDOperationCompleted
        End If
        ' The order lDataSetID, then lGroupId must match the blocking method's order here too, or
        ' the asynchronous call sends values other than the blocking one.
        Me.InvokeAsync("GetAllBatchIDByDataSetID", New Object() {lDataSetID, lGroupId}, Me.GetAllBatchIDByDataSetIDOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetAllBatchIDByDataSetIDOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetAllBatchIDByDataSetIDCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetAllBatchIDByDataSetIDCompleted(Me, New GetAllBatchIDByDataSetIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/InsertExceptionReview", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function InsertExceptionReview(ByVal exceptionReview As ExceptionReviewInformation, ByVal iUserGroup As Integer) As Long
        ' Sends the ExceptionReviewInformation object together with iUserGroup, serialized as an
        ' Integer.
        Dim results() As Object = Me.Invoke("InsertExceptionReview", New Object() {exceptionReview, iUserGroup})
        ' The result is a Long. CType unboxes it, and a missing value converts to 0 instead of
        ' throwing, so a missing result cannot be told apart from a returned zero.
        Return CType(results(0),Long)
    End Function
    
    '''<remarks/>
    Public Overloads Sub InsertExceptionReviewAsync(ByVal exceptionReview As ExceptionReviewInformation, ByVal iUserGroup As Integer)
        Me.InsertExceptionReviewAsync(exceptionReview, iUserGroup, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub InsertExceptionReviewAsync(ByVal exceptionReview As ExceptionReviewInformation, ByVal iUserGroup As Integer, ByVal userState As Object)
        If (Me.InsertExceptionReviewOperationCompleted Is Nothing) Then
            Me.InsertExceptionReviewOperationCompleted = AddressOf Me.OnInsertExceptionReviewOperationCompleted
        End If
        ' The user state passed here returns in InsertExceptionReviewCompleted, where the Long
        ' result is also found.
        Me.InvokeAsync("InsertExceptionReview", New Object() {exceptionReview, iUserGroup}, Me.InsertExceptionReviewOperationCompleted, userState)
    End Sub
    
    Private Sub OnInsertExceptionReviewOperationCompleted(ByVal arg As Object)
        If (Not (Me.InsertExceptionReviewCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent InsertExceptionReviewCompleted(Me, New InsertExceptionReviewCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetResolutionList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetResolutionList(ByVal iBuildingId As Long, ByVal iMachineId As Long, ByVal userGroup As Long) As ResolutionInformation()
        ' All three identifiers are Long, so only their position maps each value to its parameter.
        ' For example, GetResolutionList(3, 7, 2) sends building 3, machine 7 and group 2.
        Dim results() As Object = Me.Invoke("GetResolutionList", New Object() {iBuildingId, iMachineId, userGroup})
        Return CType(results(0),ResolutionInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetResolutionListAsync(ByVal iBuildingId As Long, ByVal iMachineId As Long, ByVal userGroup As Long)
        ' Forwards all three Long values unchanged, plus Nothing as user state.
        Me.GetResolutionListAsync(iBuildingId, iMachineId, userGroup, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetResolutionListAsync(ByVal iBuildingId As Long, ByVal iMachineId As Long, ByVal userGroup As Long, ByVal userState As Object)
        If (Me.GetResolutionListOperationCompleted Is Nothing) Then
            Me.GetResolutionListOperationCompleted = AddressOf Me.OnGetResolutionListOperationCompleted
        End If
        ' Keeps the same three-value order as the blocking GetResolutionList.
        Me.InvokeAsync("GetResolutionList", New Object() {iBuildingId, iMachineId, userGroup}, Me.GetResolutionListOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetResolutionListOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetResolutionListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetResolutionListCompleted(Me, New GetResolutionListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetBatchIDListIncludeGlobalAndByDataSetID", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetBatchIDListIncludeGlobalAndByDataSetID(ByVal lDataSetID As Long, ByVal lGroupId As Long) As BatchInformation()
        ' Takes the same parameters and returns the same type as GetAllBatchIDByDataSetID; the
        ' operation name alone decides which server method answers.
        Dim results() As Object = Me.Invoke("GetBatchIDListIncludeGlobalAndByDataSetID", New Object() {lDataSetID, lGroupId})
        Return CType(results(0),BatchInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetBatchIDListIncludeGlobalAndByDataSetIDAsync(ByVal lDataSetID As Long, ByVal lGroupId As Long)
        Me.GetBatchIDListIncludeGlobalAndByDataSetIDAsync(lDataSetID, lGroupId, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetBatchIDListIncludeGlobalAndByDataSetIDAsync(ByVal lDataSetID As Long, ByVal lGroupId As Long, ByVal userState As Object)
        ' This operation's callback field is created once, like those of the other operations, and
        ' then reused by later calls.
        If (Me.GetBatchIDListIncludeGlobalAndByDataSetIDOperationCompleted Is Nothing) Then
            Me.GetBatchIDListIncludeGlobalAndByDataSetIDOperationCompleted = AddressOf Me.OnGetBatchIDListIncludeGlobalAndByDataSetIDOperationCompleted
        End If
        Me.InvokeAsync("GetBatchIDListIncludeGlobalAndByDataSetID", New Object() {lDataSetID, lGroupId}, Me.GetBatchIDListIncludeGlobalAndByDataSetIDOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetBatchIDListIncludeGlobalAndByDataSetIDOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetBatchIDListIncludeGlobalAndByDataSetIDCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The BatchInformation array is carried inside the event arguments built from
            ' invokeArgs.Results.
            RaiseEvent GetBatchIDListIncludeGlobalAndByDataSetIDCompleted(Me, New GetBatchIDListIncludeGlobalAndByDataSetIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetXMLDataBySQLQuery", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetXMLDataBySQLQuery(ByVal lUserID As Long, ByVal strSqlQuery As String, ByVal filepath As String) As String
        ' strSqlQuery and filepath are passed through unchanged as strings. Nothing in this method
        ' inspects them, so the text the caller builds is exactly what the service receives.
        Dim results() As Object = Me.Invoke("GetXMLDataBySQLQuery", New Object() {lUserID, strSqlQuery, filepath})
        ' The String reply is returned as is, or as Nothing if the response has no value.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetXMLDataBySQLQueryAsync(ByVal lUserID As Long, ByVal strSqlQuery As String, ByVal filepath As String)
        Me.GetXMLDataBySQLQueryAsync(lUserID, strSqlQuery, filepath, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetXMLDataBySQLQueryAsync(ByVal lUserID As Long, ByVal strSqlQuery As String, ByVal filepath As String, ByVal userState As Object)
        If (Me.GetXMLDataBySQLQueryOperationCompleted Is Nothing) Then
            Me.GetXMLDataBySQLQueryOperationCompleted = AddressOf Me.OnGetXMLDataBySQLQueryOperationCompleted
        End If
        ' The three arguments keep the order lUserID, strSqlQuery, filepath, matching the blocking
        ' method.
        Me.InvokeAsync("GetXMLDataBySQLQuery", New Object() {lUserID, strSqlQuery, filepath}, Me.GetXMLDataBySQLQueryOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetXMLDataBySQLQueryOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetXMLDataBySQLQueryCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetXMLDataBySQLQueryCompleted(Me, New GetXMLDataBySQLQueryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetSearchDataSetupViewRecordNew", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSearchDataSetupViewRecordNew(ByVal lDataSourceID As Long, ByVal lPartID As Long, ByVal lDeviceID As Long, ByVal lDataSetID As Long, ByVal stDateTime As Date, ByVal endDateTime As Date) As DataSetupViewInformation()
        ' Date values are written as xs:dateTime. Date is a value type, so an unset stDateTime or
        ' endDateTime goes out as Date.MinValue rather than being left out.
        Dim results() As Object = Me.Invoke("GetSearchDataSetupViewRecordNew", New Object() {lDataSourceID, lPartID, lDeviceID, lDataSetID, stDateTime, endDateTime})
        Return CType(results(0),DataSetupViewInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetSearchDataSetupViewRecordNewAsync(ByVal lDataSourceID As Long, ByVal lPartID As Long, ByVal lDeviceID As Long, ByVal lDataSetID As Long, ByVal stDateTime As Date, ByVal endDateTime As Date)
        ' Forwards all six values with Nothing as user state.
        Me.GetSearchDataSetupViewRecordNewAsync(lDataSourceID, lPartID, lDeviceID, lDataSetID, stDateTime, endDateTime, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetSearchDataSetupViewRecordNewAsync(ByVal lDataSourceID As Long, ByVal lPartID As Long, ByVal lDeviceID As Long, ByVal lDataSetID As Long, ByVal stDateTime As Date, ByVal endDateTime As Date, ByVal userState As Object)
        If (Me.GetSearchDataSetupViewRecordNewOperationCompleted Is Nothing) Then
            Me.GetSearchDataSetupViewRecordNewOperationCompleted = AddressOf Me.OnGetSearchDataSetupViewRecordNewOperationCompleted
        End If
        ' The six values must stay in the blocking method's order. Four are Long and two are Date,
        ' so a swap within either type compiles and runs but sends the wrong values.
        Me.InvokeAsync("GetSearchDataSetupViewRecordNew", New Object() {lDataSourceID, lPartID, lDeviceID, lDataSetID, stDateTime, endDateTime}, Me.GetSearchDataSetupViewRecordNewOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetSearchDataSetupViewRecordNewOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetSearchDataSetupViewRecordNewCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The DataSetupViewInformation array reaches handlers only through these event
            ' arguments.
            RaiseEvent GetSearchDataSetupViewRecordNewCompleted(Me, New GetSearchDataSetupViewRecordNewCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetManageMeasList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetManageMeasList(ByVal dsIDs As String, ByVal partNum As Long, ByVal dataSetId As Long, ByVal startTime As Date, ByVal endTime As Date, ByVal uID As Long) As ManageDataInformation()
        ' dsIDs is one String, not an array, so any list of identifiers must be packed into it by
        ' the caller in whatever form the service accepts.
        Dim results() As Object = Me.Invoke("GetManageMeasList", New Object() {dsIDs, partNum, dataSetId, startTime, endTime, uID})
        Return CType(results(0),ManageDataInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetManageMeasListAsync(ByVal dsIDs As String, ByVal partNum As Long, ByVal dataSetId As Long, ByVal startTime As Date, ByVal endTime As Date, ByVal uID As Long)
        ' Forwards all six values with Nothing as user state.
        Me.GetManageMeasListAsync(dsIDs, partNum, dataSetId, startTime, endTime, uID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetManageMeasListAsync(ByVal dsIDs As String, ByVal partNum As Long, ByVal dataSetId As Long, ByVal startTime As Date, ByVal endTime As Date, ByVal uID As Long, ByVal userState As Object)
        If (Me.GetManageMeasListOperationCompleted Is Nothing) Then
            Me.GetManageMeasListOperationCompleted = AddressOf Me.OnGetManageMeasListOperationCompleted
        End If
        ' Same positional rule as the blocking call: dsIDs, partNum, dataSetId, startTime,
        ' endTime, uID.
        Me.InvokeAsync("GetManageMeasList", New Object() {dsIDs, partNum, dataSetId, startTime, endTime, uID}, Me.GetManageMeasListOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetManageMeasListOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetManageMeasListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetManageMeasListCompleted(Me, New GetManageMeasListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ActivateBussinesRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ActivateBussinesRecord(ByVal BussinesId As Long) As BusUnitInformation
        ' The spelling ActivateBussinesRecord in the attribute, the method name and the string
        ' must stay identical to the service's operation name, or the call no longer reaches that
        ' operation.
        Dim results() As Object = Me.Invoke("ActivateBussinesRecord", New Object() {BussinesId})
        ' Returns a single BusUnitInformation, or Nothing when the reply has no result element.
        Return CType(results(0),BusUnitInformation)
    End Function
    
    '''<remarks/>
    Public Overloads Sub ActivateBussinesRecordAsync(ByVal BussinesId As Long)
        Me.ActivateBussinesRecordAsync(BussinesId, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ActivateBussinesRecordAsync(ByVal BussinesId As Long, ByVal userState As Object)
        If (Me.ActivateBussinesRecordOperationCompleted Is Nothing) Then
            Me.ActivateBussinesRecordOperationCompleted = AddressOf Me.OnActivateBussinesRecordOperationCompleted
        End If
        ' The operation string here must use the same spelling as the blocking method, since the
        ' base class finds the message format by that name.
        Me.InvokeAsync("ActivateBussinesRecord", New Object() {BussinesId}, Me.ActivateBussinesRecordOperationCompleted, userState)
    End Sub
    
    Private Sub OnActivateBussinesRecordOperationCompleted(ByVal arg As Object)
        If (Not (Me.ActivateBussinesRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The BusUnitInformation result is passed to handlers inside these event arguments.
            RaiseEvent ActivateBussinesRecordCompleted(Me, New ActivateBussinesRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ActivateCompanyRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ActivateCompanyRecord(ByVal SupplierId As Long) As SupplierInformation
        ' With wrapped literal parameters, each value is written under its parameter name, so
        ' renaming SupplierId would change the element the service receives.
        Dim results() As Object = Me.Invoke("ActivateCompanyRecord", New Object() {SupplierId})
        ' The reply is cast to a single SupplierInformation, and a missing element gives Nothing.
        Return CType(results(0),SupplierInformation)
    End Function
    
    '''<remarks/>
    Public Overloads Sub ActivateCompanyRecordAsync(ByVal SupplierId As Long)
        ' Forwards to the overload taking a user state, with Nothing as that state.
        Me.ActivateCompanyRecordAsync(SupplierId, Nothing)
    End Sub
    
End Class
