' Turns each remote SOAP operation into three kinds of client call: a blocking function that
' passes its arguments to the base class's Invoke and casts the first returned value, a pair of
' Async overloads that start the same call without blocking, and a private handler that turns the
' base class's completion data into a typed Completed event. The Async overload without userState
' forwards Nothing to the full overload. The full overload creates the operation's callback
' delegate on first use, keeps it in a per-operation field, and hands it to InvokeAsync. When the
' call finishes, the base class calls that delegate, which raises the event only if a handler is
' attached. Invoke and InvokeAsync find the operation by the method-name string, so each string
' must match the name of the function carrying the SoapDocumentMethod attribute. Each argument
' array must also keep that function's parameter order.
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
    ''' The base class calls this handler when an ActivateUserRecord call started through
    ''' InvokeAsync finishes, whether it succeeded, failed or was cancelled. InvokeAsync records the
    ''' caller's synchronization context, so in a UI application this normally runs on the thread
    ''' that started the call.
    ''' </summary>
    Private Sub OnActivateUserRecordOperationCompleted(ByVal arg As Object)
        ' VB keeps a hidden field for the ActivateUserRecordCompleted event, and it holds Nothing
        ' while no handler is attached. Testing it first means no event-args object is built when
        ' nobody is listening.
        If (Not (Me.ActivateUserRecordCompletedEvent) Is Nothing) Then
            ' The parameter is typed Object because the callback has the SendOrPostCallback shape.
            ' The base class passes an InvokeCompletedEventArgs, so the cast recovers the outcome
            ' of the call.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results is the same object array a blocking Invoke would return. Error is set when
            ' the call failed, for example on a SOAP fault or a network error. Cancelled is set
            ' after CancelAsync. UserState is returned exactly as the caller supplied it, so a
            ' caller can match this event to one of several calls in flight.
            RaiseEvent ActivateUserRecordCompleted(Me, New ActivateUserRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The attribute gives the SOAPAction value and the request and response namespaces. Literal
    ''' use with Wrapped style means the body is one element named after the operation, with one
    ''' child element per parameter. Changing any of these strings stops the messages from matching
    ''' what the service expects.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDeactivatedUserSetupRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetDeactivatedUserSetupRecord() As UserInformation()
        ' New Object(-1) {} is an empty array: an upper bound of -1 gives zero elements, because
        ' this operation takes no arguments. Invoke blocks until the response arrives, and a fault
        ' from the service is thrown here as a SoapException rather than returned.
        Dim results() As Object = Me.Invoke("GetDeactivatedUserSetupRecord", New Object(-1) {})
        ' results(0) holds the deserialized return element. If it is Nothing, CType passes Nothing
        ' through to the array type, so callers should be ready for Nothing as well as an array of
        ' length zero.
        Return CType(results(0),UserInformation())
    End Function
    
    ''' <summary>
    ''' Convenience overload: it forwards Nothing as the userState, so calls started this way cannot
    ''' be told apart by their state object.
    ''' </summary>
    Public Overloads Sub GetDeactivatedUserSetupRecordAsync()
        Me.GetDeactivatedUserSetupRecordAsync(Nothing)
    End Sub
    
    ''' <summary>
    ''' userState travels untouched to the completed event. A distinct value per call also lets the
    ''' caller cancel just that call through the base class's CancelAsync.
    ''' </summary>
    Public Overloads Sub GetDeactivatedUserSetupRecordAsync(ByVal userState As Object)
        ' The delegate is created only on the first asynchronous call and kept in a field, so
        ' later calls reuse the same callback instead of allocating a new one.
        If (Me.GetDeactivatedUserSetupRecordOperationCompleted Is Nothing) Then
            Me.GetDeactivatedUserSetupRecordOperationCompleted = AddressOf Me.OnGetDeactivatedUserSetupRecordOperationCompleted
        End If
        ' InvokeAsync returns at once. The result reaches the caller only through
        ' OnGetDeactivatedUserSetupRecordOperationCompleted and the event it raises, never as a
        ' return value here.
        Me.InvokeAsync("GetDeactivatedUserSetupRecord", New Object(-1) {}, Me.GetDeactivatedUserSetupRecordOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Same completion pattern as the ActivateUserRecord handler: nothing is raised unless a
    ''' GetDeactivatedUserSetupRecordCompleted handler is attached.
    ''' </summary>
    Private Sub OnGetDeactivatedUserSetupRecordOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetDeactivatedUserSetupRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetDeactivatedUserSetupRecordCompleted(Me, New GetDeactivatedUserSetupRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Search variant of the deactivated-record query. The client only forwards the column number
    ''' and the search text; how they are matched is decided by the service.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetUserSearchDeactivatedRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetUserSearchDeactivatedRecord(ByVal iColumn As Integer, ByVal strSearch As String) As UserInformation()
        ' The array order, iColumn then strSearch, must match the function's parameter order,
        ' because Invoke pairs array positions with parameters by position when it serializes the
        ' request.
        Dim results() As Object = Me.Invoke("GetUserSearchDeactivatedRecord", New Object() {iColumn, strSearch})
        Return CType(results(0),UserInformation())
    End Function
    
    Public Overloads Sub GetUserSearchDeactivatedRecordAsync(ByVal iColumn As Integer, ByVal strSearch As String)
        ' Forwards with Nothing as the userState, keeping the same argument order as the full
        ' overload.
        Me.GetUserSearchDeactivatedRecordAsync(iColumn, strSearch, Nothing)
    End Sub
    
    ''' <summary>
    ''' The arguments are copied into a new array inside this call. iColumn is an Integer held by
    ''' value, so changing the caller's variable after this returns does not change what is sent.
    ''' </summary>
    Public Overloads Sub GetUserSearchDeactivatedRecordAsync(ByVal iColumn As Integer, ByVal strSearch As String, ByVal userState As Object)
        ' The callback delegate is created on first use and then reused by every later search
        ' call.
        If (Me.GetUserSearchDeactivatedRecordOperationCompleted Is Nothing) Then
            Me.GetUserSearchDeactivatedRecordOperationCompleted = AddressOf Me.OnGetUserSearchDeactivatedRecordOperationCompleted
        End If
        Me.InvokeAsync("GetUserSearchDeactivatedRecord", New Object() {iColumn, strSearch}, Me.GetUserSearchDeactivatedRecordOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' This handler runs once per finished search call. Without an attached
    ''' GetUserSearchDeactivatedRecordCompleted handler, the outcome, including any Error, is
    ''' dropped.
    ''' </summary>
    Private Sub OnGetUserSearchDeactivatedRecordOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetUserSearchDeactivatedRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetUserSearchDeactivatedRecordCompleted(Me, New GetUserSearchDeactivatedRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Takes all measure ids as one string rather than an array, so any separator inside strMeasIds
    ''' is whatever the service expects. The client does not split or check it.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetMeasureDataLastN", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetMeasureDataLastN(ByVal strMeasIds As String) As MeasureValuesInformation()
        ' strMeasIds is sent unchanged as the only child of the request element.
        Dim results() As Object = Me.Invoke("GetMeasureDataLastN", New Object() {strMeasIds})
        ' The result is an array of MeasureValuesInformation, or Nothing if the response carried
        ' no value for it.
        Return CType(results(0),MeasureValuesInformation())
    End Function
    
    Public Overloads Sub GetMeasureDataLastNAsync(ByVal strMeasIds As String)
        Me.GetMeasureDataLastNAsync(strMeasIds, Nothing)
    End Sub
    
    ''' <summary>
    ''' Same asynchronous pattern as the other operations: the completion delegate is created on
    ''' first use, then InvokeAsync is started with the caller's userState.
    ''' </summary>
    Public Overloads Sub GetMeasureDataLastNAsync(ByVal strMeasIds As String, ByVal userState As Object)
        If (Me.GetMeasureDataLastNOperationCompleted Is Nothing) Then
            Me.GetMeasureDataLastNOperationCompleted = AddressOf Me.OnGetMeasureDataLastNOperationCompleted
        End If
        Me.InvokeAsync("GetMeasureDataLastN", New Object() {strMeasIds}, Me.GetMeasureDataLastNOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises GetMeasureDataLastNCompleted with the raw Results array. The typed event-args class
    ''' decides how the caller reads the values from it.
    ''' </summary>
    Private Sub OnGetMeasureDataLastNOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetMeasureDataLastNCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetMeasureDataLastNCompleted(Me, New GetMeasureDataLastNCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends a single Integer level id and returns the service's Boolean answer.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/VerifyEncryptToken", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function VerifyEncryptToken(ByVal iLevelID As Integer) As Boolean
        Dim results() As Object = Me.Invoke("VerifyEncryptToken", New Object() {iLevelID})
        ' CType to Boolean unboxes results(0). If that element were Nothing, VB would convert it
        ' to False, so a missing value and a real False would look the same to the caller.
        Return CType(results(0),Boolean)
    End Function
    
    Public Overloads Sub VerifyEncryptTokenAsync(ByVal iLevelID As Integer)
        Me.VerifyEncryptTokenAsync(iLevelID, Nothing)
    End Sub
    
    ''' <summary>
    ''' The completion delegate is stored once and reused, while each call still gets its own
    ''' userState.
    ''' </summary>
    Public Overloads Sub VerifyEncryptTokenAsync(ByVal iLevelID As Integer, ByVal userState As Object)
        If (Me.VerifyEncryptTokenOperationCompleted Is Nothing) Then
            Me.VerifyEncryptTokenOperationCompleted = AddressOf Me.OnVerifyEncryptTokenOperationCompleted
        End If
        Me.InvokeAsync("VerifyEncryptToken", New Object() {iLevelID}, Me.VerifyEncryptTokenOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for VerifyEncryptToken. Any error reaches the caller only through the
    ''' Error property of the event args, not as a thrown exception.
    ''' </summary>
    Private Sub OnVerifyEncryptTokenOperationCompleted(ByVal arg As Object)
        If (Not (Me.VerifyEncryptTokenCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent VerifyEncryptTokenCompleted(Me, New VerifyEncryptTokenCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Two Integer arguments go in the order iLevelID then iMaxTokens. Swapping them in the array
    ''' would send each value under the other parameter's element without any compile-time error.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateEncryptToken", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdateEncryptToken(ByVal iLevelID As Integer, ByVal iMaxTokens As Integer) As Boolean
        Dim results() As Object = Me.Invoke("UpdateEncryptToken", New Object() {iLevelID, iMaxTokens})
        ' The Boolean result is converted the same way as in VerifyEncryptToken, so Nothing would
        ' again read as False.
        Return CType(results(0),Boolean)
    End Function
    
    Public Overloads Sub UpdateEncryptTokenAsync(ByVal iLevelID As Integer, ByVal iMaxTokens As Integer)
        ' Forwards both Integers unchanged, with Nothing as the userState.
        Me.UpdateEncryptTokenAsync(iLevelID, iMaxTokens, Nothing)
    End Sub
    
    ''' <summary>
    ''' Same lazy creation of the delegate field, followed by the non-blocking InvokeAsync call.
    ''' </summary>
    Public Overloads Sub UpdateEncryptTokenAsync(ByVal iLevelID As Integer, ByVal iMaxTokens As Integer, ByVal userState As Object)
        If (Me.UpdateEncryptTokenOperationCompleted Is Nothing) Then
            Me.UpdateEncryptTokenOperationCompleted = AddressOf Me.OnUpdateEncryptTokenOperationCompleted
        End If
        Me.InvokeAsync("UpdateEncryptToken", New Object() {iLevelID, iMaxTokens}, Me.UpdateEncryptTokenOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for UpdateEncryptToken, following the same check-then-raise order as the
    ''' other handlers.
    ''' </summary>
    Private Sub OnUpdateEncryptTokenOperationCompleted(ByVal arg As Object)
        If (Not (Me.UpdateEncryptTokenCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent UpdateEncryptTokenCompleted(Me, New UpdateEncryptTokenCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends seven values as one Wrapped request. The two Date values are written as xs:dateTime,
    ''' and the Kind of each Date decides whether a time-zone offset or a Z appears in the XML,
    ''' which can shift the moment the service reads.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetBusinessIDs", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SetBusinessIDs(ByVal iLType As Integer, ByVal iLLevel As Integer, ByVal strLDesc As String, ByVal iLTokens As Integer, ByVal dtLExpDate As Date, ByVal dtLUpdated As Date, ByVal iStatus As Integer) As Boolean
        ' The array order must follow the signature exactly: iLType, iLLevel, strLDesc, iLTokens,
        ' dtLExpDate, dtLUpdated, iStatus. Any change to the signature needs the same change here
        ' and in both Async overloads.
        Dim results() As Object = Me.Invoke("SetBusinessIDs", New Object() {iLType, iLLevel, strLDesc, iLTokens, dtLExpDate, dtLUpdated, iStatus})
        Return CType(results(0),Boolean)
    End Function
    
    Public Overloads Sub SetBusinessIDsAsync(ByVal iLType As Integer, ByVal iLLevel As Integer, ByVal strLDesc As String, ByVal iLTokens As Integer, ByVal dtLExpDate As Date, ByVal dtLUpdated As Date, ByVal iStatus As Integer)
        ' Forwards all seven arguments in the same order, adding Nothing as the userState.
        Me.SetBusinessIDsAsync(iLType, iLLevel, strLDesc, iLTokens, dtLExpDate, dtLUpdated, iStatus, Nothing)
    End Sub
    
    ''' <summary>
    ''' The argument array built here must list the seven values in the same order as the blocking
    ''' SetBusinessIDs call.
    ''' </summary>
    Public Overloads Sub SetBusinessIDsAsync(ByVal iLType As Integer, ByVal iLLevel As Integer, ByVal strLDesc As String, ByVal iLTokens As Integer, ByVal dtLExpDate As Date, ByVal dtLUpdated As Date, ByVal iStatus As Integer, ByVal userState As Object)
        If (Me.SetBusinessIDsOperationCompleted Is Nothing) Then
            Me.SetBusinessIDsOperationCompleted = AddressOf Me.OnSetBusinessIDsOperationCompleted
        End If
        Me.InvokeAsync("SetBusinessIDs", New Object() {iLType, iLLevel, strLDesc, iLTokens, dtLExpDate, dtLUpdated, iStatus}, Me.SetBusinessIDsOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for SetBusinessIDs. The Boolean result is read later from the Results
    ''' array through SetBusinessIDsCompletedEventArgs.
    ''' </summary>
    Private Sub OnSetBusinessIDsOperationCompleted(ByVal arg As Object)
        If (Not (Me.SetBusinessIDsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SetBusinessIDsCompleted(Me, New SetBusinessIDsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' uID is a Long and is sent as xs:long, so it keeps its full 64-bit range in the request.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDataSourceListByCompany", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetDataSourceListByCompany(ByVal uID As Long) As DataSourceInformation()
        ' The single Long is boxed into the argument array before serialization.
        Dim results() As Object = Me.Invoke("GetDataSourceListByCompany", New Object() {uID})
        Return CType(results(0),DataSourceInformation())
    End Function
    
    Public Overloads Sub GetDataSourceListByCompanyAsync(ByVal uID As Long)
        Me.GetDataSourceListByCompanyAsync(uID, Nothing)
    End Sub
    
    ''' <summary>
    ''' Same asynchronous start as the other operations, keyed by the GetDataSourceListByCompany
    ''' method name.
    ''' </summary>
    Public Overloads Sub GetDataSourceListByCompanyAsync(ByVal uID As Long, ByVal userState As Object)
        If (Me.GetDataSourceListByCompanyOperationCompleted Is Nothing) Then
            Me.GetDataSourceListByCompanyOperationCompleted = AddressOf Me.OnGetDataSourceListByCompanyOperationCompleted
        End If
        Me.InvokeAsync("GetDataSourceListByCompany", New Object() {uID}, Me.GetDataSourceListByCompanyOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetDataSourceListByCompanyOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetDataSourceListByCompanyCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetDataSourceListByCompanyCompleted(Me, New GetDataSourceListByCompanyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' strDSList is one string listing data sources. It is passed through as-is, so its format is
    ''' defined by the service, not here.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDataSourceListForEmails", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetDataSourceListForEmails(ByVal strDSList As String) As DataSourceInformation()
        ' Invoke serializes strDSList, waits for the response, and returns the deserialized
        ' values.
        Dim results() As Object = Me.Invoke("GetDataSourceListForEmails", New Object() {strDSList})
        Return CType(results(0),DataSourceInformation())
    End Function
    
    Public Overloads Sub GetDataSourceListForEmailsAsync(ByVal strDSList As String)
        Me.GetDataSourceListForEmailsAsync(strDSList, Nothing)
    End Sub
    
    ''' <summary>
    ''' The completion delegate field is set on the first call and reused by later calls.
    ''' </summary>
    Public Overloads Sub GetDataSourceListForEmailsAsync(ByVal strDSList As String, ByVal userState As Object)
        If (Me.GetDataSourceListForEmailsOperationCompleted Is Nothing) Then
            Me.GetDataSourceListForEmailsOperationCompleted = AddressOf Me.OnGetDataSourceListForEmailsOperationCompleted
        End If
        Me.InvokeAsync("GetDataSourceListForEmails", New Object() {strDSList}, Me.GetDataSourceListForEmailsOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetDataSourceListForEmailsOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetDataSourceListForEmailsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetDataSourceListForEmailsCompleted(Me, New GetDataSourceListForEmailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Returns an Integer status for a Long id, so the meaning of each value comes from the
    ''' service, not from this client.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/VerifyEmailSubscription", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function VerifyEmailSubscription(ByVal lWuID As Long) As Integer
        Dim results() As Object = Me.Invoke("VerifyEmailSubscription", New Object() {lWuID})
        ' CType unboxes the returned Integer. A Nothing element would become 0 under VB conversion
        ' rules.
        Return CType(results(0),Integer)
    End Function
    
    Public Overloads Sub VerifyEmailSubscriptionAsync(ByVal lWuID As Long)
        Me.VerifyEmailSubscriptionAsync(lWuID, Nothing)
    End Sub
    
    ''' <summary>
    ''' Starts the subscription check without blocking. The Integer comes back through
    ''' VerifyEmailSubscriptionCompleted.
    ''' </summary>
    Public Overloads Sub VerifyEmailSubscriptionAsync(ByVal lWuID As Long, ByVal userState As Object)
        If (Me.VerifyEmailSubscriptionOperationCompleted Is Nothing) Then
            Me.VerifyEmailSubscriptionOperationCompleted = AddressOf Me.OnVerifyEmailSubscriptionOperationCompleted
        End If
        Me.InvokeAsync("VerifyEmailSubscription", New Object() {lWuID}, Me.VerifyEmailSubscriptionOperationCompleted, userState)
    End Sub
    
    Private Sub OnVerifyEmailSubscriptionOperationCompleted(ByVal arg As Object)
        If (Not (Me.VerifyEmailSubscriptionCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent VerifyEmailSubscriptionCompleted(Me, New VerifyEmailSubscriptionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Unlike most queries here, this one returns a single DcsEmailInformation object rather than
    ''' an array.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetEmailInformation", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetEmailInformation(ByVal lWuID As Long) As DcsEmailInformation
        Dim results() As Object = Me.Invoke("GetEmailInformation", New Object() {lWuID})
        ' The cast yields Nothing when the response carried no element for the result.
        Return CType(results(0),DcsEmailInformation)
    End Function
    
    Public Overloads Sub GetEmailInformationAsync(ByVal lWuID As Long)
        Me.GetEmailInformationAsync(lWuID, Nothing)
    End Sub
    
    ''' <summary>
    ''' Same asynchronous pattern as GetEmailInformation's blocking form, with the same single Long
    ''' argument.
    ''' </summary>
    Public Overloads Sub GetEmailInformationAsync(ByVal lWuID As Long, ByVal userState As Object)
        If (Me.GetEmailInformationOperationCompleted Is Nothing) Then
            Me.GetEmailInformationOperationCompleted = AddressOf Me.OnGetEmailInformationOperationCompleted
        End If
        Me.InvokeAsync("GetEmailInformation", New Object() {lWuID}, Me.GetEmailInformationOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetEmailInformationOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetEmailInformationCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetEmailInformationCompleted(Me, New GetEmailInformationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' lUD is sent as the only parameter, and an array of QDMUserInformation comes back.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetQDMUserDetailsByUserID", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetQDMUserDetailsByUserID(ByVal lUD As Long) As QDMUserInformation()
        Dim results() As Object = Me.Invoke("GetQDMUserDetailsByUserID", New Object() {lUD})
        Return CType(results(0),QDMUserInformation())
    End Function
    
    Public Overloads Sub GetQDMUserDetailsByUserIDAsync(ByVal lUD As Long)
        Me.GetQDMUserDetailsByUserIDAsync(lUD, Nothing)
    End Sub
    
    ''' <summary>
    ''' The completion delegate is created on first use and then reused for every later call of this
    ''' operation.
    ''' </summary>
    Public Overloads Sub GetQDMUserDetailsByUserIDAsync(ByVal lUD As Long, ByVal userState As Object)
        If (Me.GetQDMUserDetailsByUserIDOperationCompleted Is Nothing) Then
            Me.GetQDMUserDetailsByUserIDOperationCompleted = AddressOf Me.OnGetQDMUserDetailsByUserIDOperationCompleted
        End If
        Me.InvokeAsync("GetQDMUserDetailsByUserID", New Object() {lUD}, Me.GetQDMUserDetailsByUserIDOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetQDMUserDetailsByUserIDOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetQDMUserDetailsByUserIDCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetQDMUserDetailsByUserIDCompleted(Me, New GetQDMUserDetailsByUserIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends a whole ApFeatureClassificationInformation object, which the XML serializer writes out
    ''' member by member. The value returned is a new instance built from the response, so anything
    ''' the service changed appears only in the returned object, not in the one passed in.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetApFeatureClasification", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SetApFeatureClasification(ByVal objApClassificationInfo As ApFeatureClassificationInformation) As ApFeatureClassificationInformation
        ' The object is placed in the argument array as its one entry and is serialized during
        ' Invoke.
        Dim results() As Object = Me.Invoke("SetApFeatureClasification", New Object() {objApClassificationInfo})
        Return CType(results(0),ApFeatureClassificationInformation)
    End Function
    
    Public Overloads Sub SetApFeatureClasificationAsync(ByVal objApClassificationInfo As ApFeatureClassificationInformation)
        Me.SetApFeatureClasificationAsync(objApClassificationInfo, Nothing)
    End Sub
    
    ''' <summary>
    ''' The caller's object is held in the argument array until the asynchronous request is written.
    ''' Changing it before the call completes may change what is sent.
    ''' </summary>
    Public Overloads Sub SetApFeatureClasificationAsync(ByVal objApClassificationInfo As ApFeatureClassificationInformation, ByVal userState As Object)
        If (Me.SetApFeatureClasificationOperationCompleted Is Nothing) Then
            Me.SetApFeatureClasificationOperationCompleted = AddressOf Me.OnSetApFeatureClasificationOperationCompleted
        End If
        Me.InvokeAsync("SetApFeatureClasification", New Object() {objApClassificationInfo}, Me.SetApFeatureClasificationOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for SetApFeatureClasification. The saved object comes back inside the
    ''' Results array rather than as a return value.
    ''' </summary>
    Private Sub OnSetApFeatureClasificationOperationCompleted(ByVal arg As Object)
        If (Not (Me.SetApFeatureClasificationCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SetApFeatureClasificationCompleted(Me, New SetApFeatureClasificationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Two Long arguments go in the order lTemplateID then lUserID. Passing them the other way
    ''' round would still compile and silently query with the ids swapped.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetApFeatureClasification", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetApFeatureClasification(ByVal lTemplateID As Long, ByVal lUserID As Long) As ApFeatureClassificationInformation()
        Dim results() As Object = Me.Invoke("GetApFeatureClasification", New Object() {lTemplateID, lUserID})
        Return CType(results(0),ApFeatureClassificationInformation())
    End Function
    
    Public Overloads Sub GetApFeatureClasificationAsync(ByVal lTemplateID As Long, ByVal lUserID As Long)
        Me.GetApFeatureClasificationAsync(lTemplateID, lUserID, Nothing)
    End Sub
    
    ''' <summary>
    ''' The full overload keeps the same lTemplateID-then-lUserID order in the array it passes to
    ''' InvokeAsync.
    ''' </summary>
    Public Overloads Sub GetApFeatureClasificationAsync(ByVal lTemplateID As Long, ByVal lUserID As Long, ByVal userState As Object)
        If (Me.GetApFeatureClasificationOperationCompleted Is Nothing) Then
            Me.GetApFeatureClasificationOperationCompleted = AddressOf Me.OnGetApFeatureClasificationOperationCompleted
        End If
        Me.InvokeAsync("GetApFeatureClasification", New Object() {lTemplateID, lUserID}, Me.GetApFeatureClasificationOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetApFeatureClasificationOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetApFeatureClasificationCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetApFeatureClasificationCompleted(Me, New GetApFeatureClasificationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Narrower form of the classification query that takes only lUserID, with no template id.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetApFeatureClasificationByUserID", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetApFeatureClasificationByUserID(ByVal lUserID As Long) As ApFeatureClassificationInformation()
        Dim results() As Object = Me.Invoke("GetApFeatureClasificationByUserID", New Object() {lUserID})
        Return CType(results(0),ApFeatureClassificationInformation())
    End Function
    
    Public Overloads Sub GetApFeatureClasificationByUserIDAsync(ByVal lUserID As Long)
        Me.GetApFeatureClasificationByUserIDAsync(lUserID, Nothing)
    End Sub
    
    ''' <summary>
    ''' Same asynchronous start as the other operations, with the completion delegate reused across
    ''' calls.
    ''' </summary>
    Public Overloads Sub GetApFeatureClasificationByUserIDAsync(ByVal lUserID As Long, ByVal userState As Object)
        If (Me.GetApFeatureClasificationByUserIDOperationCompleted Is Nothing) Then
            Me.GetApFeatureClasificationByUserIDOperationCompleted = AddressOf Me.OnGetApFeatureClasificationByUserIDOperationCompleted
        End If
        Me.InvokeAsync("GetApFeatureClasificationByUserID", New Object() {lUserID}, Me.GetApFeatureClasificationByUserIDOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetApFeatureClasificationByUserIDOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetApFeatureClasificationByUserIDCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetApFeatureClasificationByUserIDCompleted(Me, New GetApFeatureClasificationByUserIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends the setup id to remove and returns the service's Boolean answer. A Nothing result
    ''' would read as False after the cast.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteApFeatureClasification", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DeleteApFeatureClasification(ByVal lApFeatSetupID As Long) As Boolean
        Dim results() As Object = Me.Invoke("DeleteApFeatureClasification", New Object() {lApFeatSetupID})
        Return CType(results(0),Boolean)
    End Function
    
    Public Overloads Sub DeleteApFeatureClasificationAsync(ByVal lApFeatSetupID As Long)
        Me.DeleteApFeatureClasificationAsync(lApFeatSetupID, Nothing)
    End Sub
    
    ''' <summary>
    ''' Starts the delete without blocking. Its Boolean result and any Error arrive through
    ''' DeleteApFeatureClasificationCompleted.
    ''' </summary>
    Public Overloads Sub DeleteApFeatureClasificationAsync(ByVal lApFeatSetupID As Long, ByVal userState As Object)
        If (Me.DeleteApFeatureClasificationOperationCompleted Is Nothing) Then
            Me.DeleteApFeatureClasificationOperationCompleted = AddressOf Me.OnDeleteApFeatureClasificationOperationCompleted
        End If
        Me.InvokeAsync("DeleteApFeatureClasification", New Object() {lApFeatSetupID}, Me.DeleteApFeatureClasificationOperationCompleted, userState)
    End Sub
    
    Private Sub OnDeleteApFeatureClasificationOperationCompleted(ByVal arg As Object)
        If (Not (Me.DeleteApFeatureClasificationCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent DeleteApFeatureClasificationCompleted(Me, New DeleteApFeatureClasificationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends a setup id together with a directory path string and returns a single String. The path
    ''' is passed through as text; the client does not touch the file system.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetApsetupParameters", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetApsetupParameters(ByVal lSetupID As Long, ByVal directoryPath As String) As String
        ' The array order, lSetupID then directoryPath, must match the function's parameters, for
        ' the same positional reason as the other operations.
        Dim results() As Object = Me.Invoke("GetApsetupParameters", New Object() {lSetupID, directoryPath})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Forwards to the three-argument overload with Nothing as the userState, following the same
    ''' pattern as every other operation here.
    ''' </summary>
    Public Overloads Sub GetApsetupParametersAsync(ByVal lSetupID As Long, ByVal directoryPath As String)
        Me.GetApsetupParametersAsync(lSetupID, directoryPath, Nothing)
    End Sub
    
End Class
