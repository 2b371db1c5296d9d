' Calls a group of remote SOAP operations for trace fields, data set and part events, event flag
' lists, SMS sending and Mc status records. Each operation has a blocking function and a pair of
' event-based asynchronous overloads. A blocking call puts its arguments into an object array in
' parameter order and passes it, with the method's own name, to the inherited Invoke. It then
' casts the first element of the returned array to the declared type. An asynchronous call stores
' a completion callback in a per-operation field the first time it runs, then passes the same
' arguments to InvokeAsync. When the reply arrives, the matching private handler wraps the
' InvokeCompletedEventArgs in an operation-specific args object and raises that operation's
' Completed event.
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
    Public Overloads Sub GetApsetupParametersAsync(ByVal lSetupID As Long, ByVal directoryPath As String, ByVal userState As Object)
        ' The delegate is built once per proxy instance and kept in this field, so later calls
        ' reuse it. Every asynchronous GetApsetupParameters call on this instance sends its reply
        ' through the same handler, and only userState tells overlapping calls apart.
        If (Me.GetApsetupParametersOperationCompleted Is Nothing) Then
            Me.GetApsetupParametersOperationCompleted = AddressOf Me.OnGetApsetupParametersOperationCompleted
        End If
        ' Returns at once while the request runs in the background. The base class posts the
        ' completion back through the synchronization context captured when the call starts, so a
        ' UI or ASP.NET caller receives the Completed event on that context rather than on a
        ' worker thread.
        Me.InvokeAsync("GetApsetupParameters", New Object() {lSetupID, directoryPath}, Me.GetApsetupParametersOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs when GetApsetupParameters finishes, whether it succeeded, failed or was cancelled. The
    ''' arg parameter carries the InvokeCompletedEventArgs that the base class built for this call.
    ''' </summary>
    Private Sub OnGetApsetupParametersOperationCompleted(ByVal arg As Object)
        ' GetApsetupParametersCompletedEvent is the hidden backing field VB creates for the event,
        ' and it is Nothing while no handler is attached. In that case the reply is dropped
        ' without notice, including any error, so subscribe before calling the Async method.
        If (Not (Me.GetApsetupParametersCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error, Cancelled and UserState are copied through unchanged. A failed or cancelled
            ' call still raises this event, so handlers must check Error and Cancelled before
            ' reading the result.
            RaiseEvent GetApsetupParametersCompleted(Me, New GetApsetupParametersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateTracefieldsByDataModID", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdateTracefieldsByDataModID(ByVal strHeaderIDs As String, ByVal strDataModDesc As String, ByVal lWebUserID As Long) As String
        ' Invoke looks up this proxy method by the name string and serializes the array elements
        ' against its parameters by position. The string must therefore match the VB method name,
        ' and the array order must match the signature. The call blocks until the reply arrives
        ' and throws on a SOAP fault or transport error.
        Dim results() As Object = Me.Invoke("UpdateTracefieldsByDataModID", New Object() {strHeaderIDs, strDataModDesc, lWebUserID})
        ' With the Wrapped parameter style, the return value is the first element of results. A
        ' nil String reply comes back as Nothing, so callers should not assume a non-empty string.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub UpdateTracefieldsByDataModIDAsync(ByVal strHeaderIDs As String, ByVal strDataModDesc As String, ByVal lWebUserID As Long)
        ' Passing Nothing as userState means the handler cannot tell the completions of
        ' overlapping calls apart.
        Me.UpdateTracefieldsByDataModIDAsync(strHeaderIDs, strDataModDesc, lWebUserID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UpdateTracefieldsByDataModIDAsync(ByVal strHeaderIDs As String, ByVal strDataModDesc As String, ByVal lWebUserID As Long, ByVal userState As Object)
        ' The same lazy set-up as the other operations: the callback is created on the first
        ' asynchronous call and then reused for every later one.
        If (Me.UpdateTracefieldsByDataModIDOperationCompleted Is Nothing) Then
            Me.UpdateTracefieldsByDataModIDOperationCompleted = AddressOf Me.OnUpdateTracefieldsByDataModIDOperationCompleted
        End If
        ' The three values must stay in the same order as in the blocking call, because they are
        ' matched to the method's parameters by position.
        Me.InvokeAsync("UpdateTracefieldsByDataModID", New Object() {strHeaderIDs, strDataModDesc, lWebUserID}, Me.UpdateTracefieldsByDataModIDOperationCompleted, userState)
    End Sub
    
    Private Sub OnUpdateTracefieldsByDataModIDOperationCompleted(ByVal arg As Object)
        ' If no handler is attached, the result string and any error from
        ' UpdateTracefieldsByDataModID are discarded.
        If (Not (Me.UpdateTracefieldsByDataModIDCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The Results array is passed whole; the returned string sits in its first element,
            ' just as in the blocking call.
            RaiseEvent UpdateTracefieldsByDataModIDCompleted(Me, New UpdateTracefieldsByDataModIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/IncludeTracefieldByHeaderID", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function IncludeTracefieldByHeaderID(ByVal lHeaderID As Long) As Boolean
        ' The single Long is the whole request body; the array still has to be an array, even for
        ' one argument.
        Dim results() As Object = Me.Invoke("IncludeTracefieldByHeaderID", New Object() {lHeaderID})
        ' If results(0) were Nothing, CType would yield False rather than throw, so a missing
        ' value cannot be told apart from a real False here.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Overloads Sub IncludeTracefieldByHeaderIDAsync(ByVal lHeaderID As Long)
        ' Delegates with a Nothing userState, so completions of this call can only be matched to
        ' the most recent request by timing.
        Me.IncludeTracefieldByHeaderIDAsync(lHeaderID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub IncludeTracefieldByHeaderIDAsync(ByVal lHeaderID As Long, ByVal userState As Object)
        If (Me.IncludeTracefieldByHeaderIDOperationCompleted Is Nothing) Then
            Me.IncludeTracefieldByHeaderIDOperationCompleted = AddressOf Me.OnIncludeTracefieldByHeaderIDOperationCompleted
        End If
        ' The reply is routed to OnIncludeTracefieldByHeaderIDOperationCompleted through the
        ' delegate stored just above.
        Me.InvokeAsync("IncludeTracefieldByHeaderID", New Object() {lHeaderID}, Me.IncludeTracefieldByHeaderIDOperationCompleted, userState)
    End Sub
    
    Private Sub OnIncludeTracefieldByHeaderIDOperationCompleted(ByVal arg As Object)
        If (Not (Me.IncludeTracefieldByHeaderIDCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers receive the Boolean answer through the typed args object, together with any
            ' Error and the Cancelled flag.
            RaiseEvent IncludeTracefieldByHeaderIDCompleted(Me, New IncludeTracefieldByHeaderIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetEventToDataSet", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SetEventToDataSet(ByVal objDataSetEventInformation As DataSetEventInformation) As DataSetEventInformation
        ' The argument object is serialized to XML on the way out, so only the members
        ' XmlSerializer can write cross the wire.
        Dim results() As Object = Me.Invoke("SetEventToDataSet", New Object() {objDataSetEventInformation})
        ' The returned DataSetEventInformation is built from the response XML and is not the
        ' instance that was passed in. Callers must use the return value to see anything the
        ' service set.
        Return CType(results(0),DataSetEventInformation)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SetEventToDataSetAsync(ByVal objDataSetEventInformation As DataSetEventInformation)
        ' A convenience overload that leaves userState as Nothing.
        Me.SetEventToDataSetAsync(objDataSetEventInformation, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetEventToDataSetAsync(ByVal objDataSetEventInformation As DataSetEventInformation, ByVal userState As Object)
        ' The check keeps a single delegate per proxy instance, no matter how many
        ' SetEventToDataSet calls are started.
        If (Me.SetEventToDataSetOperationCompleted Is Nothing) Then
            Me.SetEventToDataSetOperationCompleted = AddressOf Me.OnSetEventToDataSetOperationCompleted
        End If
        ' The object is serialized when the request is sent, so changing it after this call
        ' returns may or may not affect what the service receives.
        Me.InvokeAsync("SetEventToDataSet", New Object() {objDataSetEventInformation}, Me.SetEventToDataSetOperationCompleted, userState)
    End Sub
    
    Private Sub OnSetEventToDataSetOperationCompleted(ByVal arg As Object)
        ' With no subscriber, the updated DataSetEventInformation from the service is lost.
        If (Not (Me.SetEventToDataSetCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed args object takes the raw Results array, whose first element holds the
            ' returned DataSetEventInformation.
            RaiseEvent SetEventToDataSetCompleted(Me, New SetEventToDataSetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetEventToPart", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SetEventToPart(ByVal objPartEventInformation As PartEventInformation) As PartEventInformation
        ' Follows the same shape as SetEventToDataSet, but for PartEventInformation: one object
        ' goes in and one comes back in results(0).
        Dim results() As Object = Me.Invoke("SetEventToPart", New Object() {objPartEventInformation})
        ' The cast expects the reply element to deserialize as PartEventInformation. The object
        ' returned is the service's version, not the argument.
        Return CType(results(0),PartEventInformation)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SetEventToPartAsync(ByVal objPartEventInformation As PartEventInformation)
        ' Forwards with Nothing as userState.
        Me.SetEventToPartAsync(objPartEventInformation, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetEventToPartAsync(ByVal objPartEventInformation As PartEventInformation, ByVal userState As Object)
        ' The delegate field is specific to SetEventToPart, so the callbacks of different
        ' operations never mix.
        If (Me.SetEventToPartOperationCompleted Is Nothing) Then
            Me.SetEventToPartOperationCompleted = AddressOf Me.OnSetEventToPartOperationCompleted
        End If
        ' Sends the same single-element argument array as the blocking SetEventToPart.
        Me.InvokeAsync("SetEventToPart", New Object() {objPartEventInformation}, Me.SetEventToPartOperationCompleted, userState)
    End Sub
    
    Private Sub OnSetEventToPartOperationCompleted(ByVal arg As Object)
        ' Skips raising the event when nobody has subscribed.
        If (Not (Me.SetEventToPartCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The args object carries the PartEventInformation result along with Error, Cancelled
            ' and UserState.
            RaiseEvent SetEventToPartCompleted(Me, New SetEventToPartCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ElapsedTimeFromLastSequenceFileUpload", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ElapsedTimeFromLastSequenceFileUpload(ByVal lDataSetID As Long) As String
        ' lDataSetID is the only argument, and the service computes the elapsed time.
        Dim results() As Object = Me.Invoke("ElapsedTimeFromLastSequenceFileUpload", New Object() {lDataSetID})
        ' The elapsed time arrives as text rather than a TimeSpan, so any parsing or formatting is
        ' left to the caller. A nil reply gives Nothing.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub ElapsedTimeFromLastSequenceFileUploadAsync(ByVal lDataSetID As Long)
        ' Forwards with Nothing as userState.
        Me.ElapsedTimeFromLastSequenceFileUploadAsync(lDataSetID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ElapsedTimeFromLastSequenceFileUploadAsync(ByVal lDataSetID As Long, ByVal userState As Object)
        ' The callback is set on the first asynchronous call and reused afterwards.
        If (Me.ElapsedTimeFromLastSequenceFileUploadOperationCompleted Is Nothing) Then
            Me.ElapsedTimeFromLastSequenceFileUploadOperationCompleted = AddressOf Me.OnElapsedTimeFromLastSequenceFileUploadOperationCompleted
        End If
        ' Sends the request in the background; the text result arrives through
        ' ElapsedTimeFromLastSequenceFileUploadCompleted.
        Me.InvokeAsync("ElapsedTimeFromLastSequenceFileUpload", New Object() {lDataSetID}, Me.ElapsedTimeFromLastSequenceFileUploadOperationCompleted, userState)
    End Sub
    
    Private Sub OnElapsedTimeFromLastSequenceFileUploadOperationCompleted(ByVal arg As Object)
        ' An unsubscribed event means the elapsed-time text and any error are discarded.
        If (Not (Me.ElapsedTimeFromLastSequenceFileUploadCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ElapsedTimeFromLastSequenceFileUploadCompleted(Me, New ElapsedTimeFromLastSequenceFileUploadCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDataSetEventFlagList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetDataSetEventFlagList(ByVal lGroupID As Long) As DataSetEventFlagInformation()
        ' lGroupID selects the list on the service side, and the whole list arrives in a single
        ' reply.
        Dim results() As Object = Me.Invoke("GetDataSetEventFlagList", New Object() {lGroupID})
        ' The cast is to an array type. CType passes a nil reply through as Nothing rather than an
        ' empty array, so callers should check for Nothing before iterating.
        Return CType(results(0),DataSetEventFlagInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetDataSetEventFlagListAsync(ByVal lGroupID As Long)
        ' Forwards with Nothing as userState.
        Me.GetDataSetEventFlagListAsync(lGroupID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetDataSetEventFlagListAsync(ByVal lGroupID As Long, ByVal userState As Object)
        ' Keeps one callback for all GetDataSetEventFlagList calls on this proxy.
        If (Me.GetDataSetEventFlagListOperationCompleted Is Nothing) Then
            Me.GetDataSetEventFlagListOperationCompleted = AddressOf Me.OnGetDataSetEventFlagListOperationCompleted
        End If
        ' Routes the reply to OnGetDataSetEventFlagListOperationCompleted.
        Me.InvokeAsync("GetDataSetEventFlagList", New Object() {lGroupID}, Me.GetDataSetEventFlagListOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetDataSetEventFlagListOperationCompleted(ByVal arg As Object)
        ' No subscriber means the fetched flag list is thrown away.
        If (Not (Me.GetDataSetEventFlagListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetDataSetEventFlagListCompleted(Me, New GetDataSetEventFlagListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetPartEventFlagList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetPartEventFlagList(ByVal lGroupID As Long) As PartEventFlagInformation()
        ' The same group argument as GetDataSetEventFlagList, but the reply is deserialized into
        ' PartEventFlagInformation elements instead.
        Dim results() As Object = Me.Invoke("GetPartEventFlagList", New Object() {lGroupID})
        ' As with the other list calls, a nil reply reaches the caller as Nothing, not as an empty
        ' array.
        Return CType(results(0),PartEventFlagInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetPartEventFlagListAsync(ByVal lGroupID As Long)
        ' Forwards with Nothing as userState.
        Me.GetPartEventFlagListAsync(lGroupID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetPartEventFlagListAsync(ByVal lGroupID As Long, ByVal userState As Object)
        ' The delegate for part event flags is stored separately from the one for data set event
        ' flags.
        If (Me.GetPartEventFlagListOperationCompleted Is Nothing) Then
            Me.GetPartEventFlagListOperationCompleted = AddressOf Me.OnGetPartEventFlagListOperationCompleted
        End If
        ' Uses the same single-argument array as the blocking GetPartEventFlagList.
        Me.InvokeAsync("GetPartEventFlagList", New Object() {lGroupID}, Me.GetPartEventFlagListOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetPartEventFlagListOperationCompleted(ByVal arg As Object)
        ' Drops the reply when no handler is attached.
        If (Not (Me.GetPartEventFlagListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetPartEventFlagListCompleted(Me, New GetPartEventFlagListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetSmsServiceProviderList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSmsServiceProviderList() As SmsServiceProviderInformation()
        ' New Object(-1) {} is a zero-length array, because VB array declarations give the upper
        ' bound and -1 means no elements. This matches the operation's empty parameter list.
        Dim results() As Object = Me.Invoke("GetSmsServiceProviderList", New Object(-1) {})
        ' The provider list comes back as an array of SmsServiceProviderInformation, or Nothing if
        ' the reply carries no list.
        Return CType(results(0),SmsServiceProviderInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetSmsServiceProviderListAsync()
        ' With no arguments and no userState, this overload only forwards Nothing.
        Me.GetSmsServiceProviderListAsync(Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetSmsServiceProviderListAsync(ByVal userState As Object)
        ' Creates the completion delegate on the first call only.
        If (Me.GetSmsServiceProviderListOperationCompleted Is Nothing) Then
            Me.GetSmsServiceProviderListOperationCompleted = AddressOf Me.OnGetSmsServiceProviderListOperationCompleted
        End If
        ' Also sends an empty argument array; adding a parameter to the operation would require
        ' changing this array and the one in the blocking call together.
        Me.InvokeAsync("GetSmsServiceProviderList", New Object(-1) {}, Me.GetSmsServiceProviderListOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetSmsServiceProviderListOperationCompleted(ByVal arg As Object)
        ' Without a subscriber, the provider list is discarded.
        If (Not (Me.GetSmsServiceProviderListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetSmsServiceProviderListCompleted(Me, New GetSmsServiceProviderListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/QDMSms", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function QDMSms(ByVal lWuID As Long, ByVal iccFlag As Integer, ByVal ibccFlag As Integer, ByVal strSubject As String, ByVal strBody As String, ByVal strAttachment As String) As String
        ' The six values are sent in exactly this order and matched to the parameters by position.
        ' Swapping iccFlag and ibccFlag, or strSubject and strBody, would still compile but would
        ' send the wrong values.
        Dim results() As Object = Me.Invoke("QDMSms", New Object() {lWuID, iccFlag, ibccFlag, strSubject, strBody, strAttachment})
        ' The service's reply is a String, and a nil reply gives Nothing.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub QDMSmsAsync(ByVal lWuID As Long, ByVal iccFlag As Integer, ByVal ibccFlag As Integer, ByVal strSubject As String, ByVal strBody As String, ByVal strAttachment As String)
        ' Forwards all six values unchanged, with Nothing as userState.
        Me.QDMSmsAsync(lWuID, iccFlag, ibccFlag, strSubject, strBody, strAttachment, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub QDMSmsAsync(ByVal lWuID As Long, ByVal iccFlag As Integer, ByVal ibccFlag As Integer, ByVal strSubject As String, ByVal strBody As String, ByVal strAttachment As String, ByVal userState As Object)
        ' The same lazy creation of the callback as for every other operation.
        If (Me.QDMSmsOperationCompleted Is Nothing) Then
            Me.QDMSmsOperationCompleted = AddressOf Me.OnQDMSmsOperationCompleted
        End If
        ' The argument order here must match the blocking QDMSms and the method signature.
        Me.InvokeAsync("QDMSms", New Object() {lWuID, iccFlag, ibccFlag, strSubject, strBody, strAttachment}, Me.QDMSmsOperationCompleted, userState)
    End Sub
    
    Private Sub OnQDMSmsOperationCompleted(ByVal arg As Object)
        ' If no handler is attached, the service's reply string and any failure go unreported.
        If (Not (Me.QDMSmsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent QDMSmsCompleted(Me, New QDMSmsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SendSMSDPFailure", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SendSMSDPFailure(ByVal DataSetupID As Long, ByVal bccFlag As Integer, ByVal strSubject As String, ByVal bodyMessage As String) As String
        ' This call is keyed by DataSetupID and sends a single bccFlag with a subject and body.
        Dim results() As Object = Me.Invoke("SendSMSDPFailure", New Object() {DataSetupID, bccFlag, strSubject, bodyMessage})
        ' Returns the service's reply text.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SendSMSDPFailureAsync(ByVal DataSetupID As Long, ByVal bccFlag As Integer, ByVal strSubject As String, ByVal bodyMessage As String)
        ' Forwards with Nothing as userState.
        Me.SendSMSDPFailureAsync(DataSetupID, bccFlag, strSubject, bodyMessage, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SendSMSDPFailureAsync(ByVal DataSetupID As Long, ByVal bccFlag As Integer, ByVal strSubject As String, ByVal bodyMessage As String, ByVal userState As Object)
        ' Keeps one delegate per proxy for SendSMSDPFailure.
        If (Me.SendSMSDPFailureOperationCompleted Is Nothing) Then
            Me.SendSMSDPFailureOperationCompleted = AddressOf Me.OnSendSMSDPFailureOperationCompleted
        End If
        ' Sends the four values in the same order as the blocking call.
        Me.InvokeAsync("SendSMSDPFailure", New Object() {DataSetupID, bccFlag, strSubject, bodyMessage}, Me.SendSMSDPFailureOperationCompleted, userState)
    End Sub
    
    Private Sub OnSendSMSDPFailureOperationCompleted(ByVal arg As Object)
        ' Skips the event when nobody listens, which also hides a failed send.
        If (Not (Me.SendSMSDPFailureCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SendSMSDPFailureCompleted(Me, New SendSMSDPFailureCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SendBatchSMSDataSetFail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SendBatchSMSDataSetFail(ByVal DataSetID As Long, ByVal bccFlag As Integer, ByVal strSubject As String, ByVal bodyMessage As String) As String
        ' This call has the same four-argument shape as SendSMSDPFailure but is keyed by
        ' DataSetID. Calling one in place of the other would still compile, because both take a
        ' Long first.
        Dim results() As Object = Me.Invoke("SendBatchSMSDataSetFail", New Object() {DataSetID, bccFlag, strSubject, bodyMessage})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SendBatchSMSDataSetFailAsync(ByVal DataSetID As Long, ByVal bccFlag As Integer, ByVal strSubject As String, ByVal bodyMessage As String)
        ' Forwards with Nothing as userState.
        Me.SendBatchSMSDataSetFailAsync(DataSetID, bccFlag, strSubject, bodyMessage, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SendBatchSMSDataSetFailAsync(ByVal DataSetID As Long, ByVal bccFlag As Integer, ByVal strSubject As String, ByVal bodyMessage As String, ByVal userState As Object)
        ' The callback field is separate from the one used by SendSMSDPFailure.
        If (Me.SendBatchSMSDataSetFailOperationCompleted Is Nothing) Then
            Me.SendBatchSMSDataSetFailOperationCompleted = AddressOf Me.OnSendBatchSMSDataSetFailOperationCompleted
        End If
        ' Routes the reply to OnSendBatchSMSDataSetFailOperationCompleted.
        Me.InvokeAsync("SendBatchSMSDataSetFail", New Object() {DataSetID, bccFlag, strSubject, bodyMessage}, Me.SendBatchSMSDataSetFailOperationCompleted, userState)
    End Sub
    
    Private Sub OnSendBatchSMSDataSetFailOperationCompleted(ByVal arg As Object)
        ' With no subscriber, the reply and any error are dropped.
        If (Not (Me.SendBatchSMSDataSetFailCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SendBatchSMSDataSetFailCompleted(Me, New SendBatchSMSDataSetFailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetMcStatusList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetMcStatusList(ByVal lMcStatusID As Long, ByVal iUserGroupId As Integer) As McStatusInformation()
        ' A Long and an Integer are sent in that order; reversing them in the array would change
        ' which value the service reads as which.
        Dim results() As Object = Me.Invoke("GetMcStatusList", New Object() {lMcStatusID, iUserGroupId})
        ' Returns the status records as an array, or Nothing if the reply carries no list.
        Return CType(results(0),McStatusInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetMcStatusListAsync(ByVal lMcStatusID As Long, ByVal iUserGroupId As Integer)
        ' Forwards both arguments with Nothing as userState.
        Me.GetMcStatusListAsync(lMcStatusID, iUserGroupId, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetMcStatusListAsync(ByVal lMcStatusID As Long, ByVal iUserGroupId As Integer, ByVal userState As Object)
        ' Creates the GetMcStatusList callback once and then reuses it.
        If (Me.GetMcStatusListOperationCompleted Is Nothing) Then
            Me.GetMcStatusListOperationCompleted = AddressOf Me.OnGetMcStatusListOperationCompleted
        End If
        ' Sends the same two-element array as the blocking call.
        Me.InvokeAsync("GetMcStatusList", New Object() {lMcStatusID, iUserGroupId}, Me.GetMcStatusListOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetMcStatusListOperationCompleted(ByVal arg As Object)
        ' If no handler is attached, the status list is discarded.
        If (Not (Me.GetMcStatusListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetMcStatusListCompleted(Me, New GetMcStatusListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteMcStatus", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DeleteMcStatus(ByVal lMcStatusID As Long) As McStatusInformation
        ' Only the identifier goes to the service, and the response is a McStatusInformation
        ' record rather than a success flag.
        Dim results() As Object = Me.Invoke("DeleteMcStatus", New Object() {lMcStatusID})
        ' The cast yields Nothing if the service returns no record, so callers should check before
        ' reading its members.
        Return CType(results(0),McStatusInformation)
    End Function
    
    '''<remarks/>
    Public Overloads Sub DeleteMcStatusAsync(ByVal lMcStatusID As Long)
        ' Forwards with Nothing as userState.
        Me.DeleteMcStatusAsync(lMcStatusID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeleteMcStatusAsync(ByVal lMcStatusID As Long, ByVal userState As Object)
        ' Keeps one DeleteMcStatus callback per proxy instance.
        If (Me.DeleteMcStatusOperationCompleted Is Nothing) Then
            Me.DeleteMcStatusOperationCompleted = AddressOf Me.OnDeleteMcStatusOperationCompleted
        End If
        ' Routes the reply to OnDeleteMcStatusOperationCompleted.
        Me.InvokeAsync("DeleteMcStatus", New Object() {lMcStatusID}, Me.DeleteMcStatusOperationCompleted, userState)
    End Sub
    
    Private Sub OnDeleteMcStatusOperationCompleted(ByVal arg As Object)
        ' With no subscriber, the returned record and any error are lost.
        If (Not (Me.DeleteMcStatusCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent DeleteMcStatusCompleted(Me, New DeleteMcStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/InActivateMcStatus", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function InActivateMcStatus(ByVal lMcStatusID As Long) As McStatusInformation
        ' This call has the same signature as DeleteMcStatus but a different operation name.
        ' Because Invoke selects the operation by this string, the name is the only thing that
        ' separates the two calls.
        Dim results() As Object = Me.Invoke("InActivateMcStatus", New Object() {lMcStatusID})
        ' Returns the record sent back by the service, or Nothing if the reply carries none.
        Return CType(results(0),McStatusInformation)
    End Function
    
    '''<remarks/>
    Public Overloads Sub InActivateMcStatusAsync(ByVal lMcStatusID As Long)
        ' Forwards with Nothing as userState.
        Me.InActivateMcStatusAsync(lMcStatusID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub InActivateMcStatusAsync(ByVal lMcStatusID As Long, ByVal userState As Object)
        ' Creates the InActivateMcStatus callback on first use.
        If (Me.InActivateMcStatusOperationCompleted Is Nothing) Then
            Me.InActivateMcStatusOperationCompleted = AddressOf Me.OnInActivateMcStatusOperationCompleted
        End If
        ' The operation name here must match both the blocking method and the SOAP action in its
        ' attribute.
        Me.InvokeAsync("InActivateMcStatus", New Object() {lMcStatusID}, Me.InActivateMcStatusOperationCompleted, userState)
    End Sub
    
    Private Sub OnInActivateMcStatusOperationCompleted(ByVal arg As Object)
        ' Drops the reply when no handler is attached.
        If (Not (Me.InActivateMcStatusCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent InActivateMcStatusCompleted(Me, New InActivateMcStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateMcStatus", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdateMcStatus(ByVal objMcStatus As McStatusInformation) As McStatusInformation
        ' The whole McStatusInformation object is serialized as the request, so every serializable
        ' member it holds is sent, not just the changed ones.
        Dim results() As Object = Me.Invoke("UpdateMcStatus", New Object() {objMcStatus})
        ' The updated record comes from the response XML. Callers should take the return value
        ' rather than rely on the object they passed in.
        Return CType(results(0),McStatusInformation)
    End Function
    
    '''<remarks/>
    Public Overloads Sub UpdateMcStatusAsync(ByVal objMcStatus As McStatusInformation)
        ' Forwards with Nothing as userState.
        Me.UpdateMcStatusAsync(objMcStatus, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UpdateMcStatusAsync(ByVal objMcStatus As McStatusInformation, ByVal userState As Object)
        ' The same one-time delegate set-up as every other operation.
        If (Me.UpdateMcStatusOperationCompleted Is Nothing) Then
            Me.UpdateMcStatusOperationCompleted = AddressOf Me.OnUpdateMcStatusOperationCompleted
        End If
        ' The object is serialized when the request is sent, not at the moment this method
        ' returns.
        Me.InvokeAsync("UpdateMcStatus", New Object() {objMcStatus}, Me.UpdateMcStatusOperationCompleted, userState)
    End Sub
    
    Private Sub OnUpdateMcStatusOperationCompleted(ByVal arg As Object)
        ' Without a subscriber, the updated record and any error from the service are discarded.
        If (Not (Me.UpdateMcStatusCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises UpdateMcStatusCompleted with the raw Results array, whose first element holds
            ' the returned McStatusInformation.
            RaiseEvent UpdateMcStatusCompleted(Me, New UpdateMcStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
