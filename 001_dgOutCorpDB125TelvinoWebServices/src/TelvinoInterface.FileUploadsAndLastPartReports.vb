' Gives client code direct calls to remote SOAP operations covering file uploads, email and SMS
' notices, dataset usage checks, user resets, licence expiry and report retrieval. Most operations
' come as a blocking function, two ...Async overloads and a private completion handler. The
' blocking function hands its arguments to the base class's Invoke and returns the first reply
' value cast to the declared type. The async overloads create a per-operation completion delegate
' on first use and pass it to InvokeAsync. When the reply arrives, the matching
' On...OperationCompleted handler wraps the base class's completion data in an operation-specific
' args object and raises that operation's Completed event.
Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class TelvinoInterface
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Completion handler for GetBinCreation, run by the base class once a request registered with
    ''' this method as its callback finishes. It raises GetBinCreationCompleted only when a handler
    ''' is attached, so no args object is built for a call nobody is listening to.
    ''' </summary>
    Private Sub OnGetBinCreationOperationCompleted(ByVal arg As Object)
        ' GetBinCreationCompletedEvent is the hidden delegate field that VB creates behind the
        ' GetBinCreationCompleted event. Testing it for Nothing is how the class tells whether
        ' anyone has subscribed.
        If (Not (Me.GetBinCreationCompletedEvent) Is Nothing) Then
            ' The base class delivers its InvokeCompletedEventArgs as a plain Object through the
            ' SendOrPostCallback signature, and the cast recovers it. Passing any other type here
            ' would throw InvalidCastException.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error is passed along rather than thrown, so a failed call reaches subscribers as a
            ' populated Error property instead of as an exception on this thread.
            RaiseEvent GetBinCreationCompleted(Me, New GetBinCreationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Wrapped parameter style makes the request body one element named after the method, with one
    ''' child element per parameter named after that parameter. Renaming a parameter in this
    ''' signature therefore changes what the server receives. RequestNamespace and ResponseNamespace
    ''' fix the namespace of those wrapper elements.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDPSessionFile", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetDPSessionFile(ByVal strRemoteCompName As String, ByVal strDomain As String, ByVal strUserName As String, ByVal strPassword As String, ByVal dpFile As String, ByVal copyFile As String) As String
        ' Invoke finds this method's SOAP settings by the name string, so the string must match
        ' the function name exactly. The array must list the arguments in signature order, because
        ' serialization pairs them by position. The call blocks until the reply is parsed; a SOAP
        ' fault surfaces as a SoapException.
        Dim results() As Object = Me.Invoke("GetDPSessionFile", New Object() {strRemoteCompName, strDomain, strUserName, strPassword, dpFile, copyFile})
        ' The return element is the first entry of the results array. A nil or missing value stays
        ' Nothing after CType to String, so callers must be ready for Nothing.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Starts the call with no user state, so the completion event's UserState is Nothing. Calls
    ''' started through this overload cannot be told apart by that value.
    ''' </summary>
    Public Overloads Sub GetDPSessionFileAsync(ByVal strRemoteCompName As String, ByVal strDomain As String, ByVal strUserName As String, ByVal strPassword As String, ByVal dpFile As String, ByVal copyFile As String)
        Me.GetDPSessionFileAsync(strRemoteCompName, strDomain, strUserName, strPassword, dpFile, copyFile, Nothing)
    End Sub
    
    ''' <summary>
    ''' userState is carried through untouched and comes back as the event's UserState. This lets a
    ''' caller match each reply to its request, and it is also the value the base class's
    ''' CancelAsync takes to cancel one pending call.
    ''' </summary>
    Public Overloads Sub GetDPSessionFileAsync(ByVal strRemoteCompName As String, ByVal strDomain As String, ByVal strUserName As String, ByVal strPassword As String, ByVal dpFile As String, ByVal copyFile As String, ByVal userState As Object)
        ' The callback delegate is created once and reused for every later call, so all
        ' GetDPSessionFile completions arrive through the same handler.
        If (Me.GetDPSessionFileOperationCompleted Is Nothing) Then
            Me.GetDPSessionFileOperationCompleted = AddressOf Me.OnGetDPSessionFileOperationCompleted
        End If
        ' InvokeAsync returns at once. The callback is posted through the synchronization context
        ' that is current at this call, so in a UI application the Completed event is raised on
        ' the thread that started the request.
        Me.InvokeAsync("GetDPSessionFile", New Object() {strRemoteCompName, strDomain, strUserName, strPassword, dpFile, copyFile}, Me.GetDPSessionFileOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Converts a finished GetDPSessionFile call into GetDPSessionFileCompletedEventArgs. With no
    ''' subscriber, the reply string is dropped.
    ''' </summary>
    Private Sub OnGetDPSessionFileOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetDPSessionFileCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetDPSessionFileCompleted(Me, New GetDPSessionFileCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' IsDatasetUsedInHlc sends only a Long identifier and returns the server's String answer as
    ''' is. The proxy does not interpret that answer, so any meaning it carries must be worked out
    ''' by the caller.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/IsDatasetUsedInHlc", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function IsDatasetUsedInHlc(ByVal Datasetid As Long) As String
        ' A one-element argument array: the Long is boxed into an Object and written as an element
        ' named Datasetid.
        Dim results() As Object = Me.Invoke("IsDatasetUsedInHlc", New Object() {Datasetid})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub IsDatasetUsedInHlcAsync(ByVal Datasetid As Long)
        Me.IsDatasetUsedInHlcAsync(Datasetid, Nothing)
    End Sub
    
    ''' <summary>
    ''' The two-argument overload follows the same lazy setup as the other operations, which avoids
    ''' allocating a new delegate on every call.
    ''' </summary>
    Public Overloads Sub IsDatasetUsedInHlcAsync(ByVal Datasetid As Long, ByVal userState As Object)
        If (Me.IsDatasetUsedInHlcOperationCompleted Is Nothing) Then
            Me.IsDatasetUsedInHlcOperationCompleted = AddressOf Me.OnIsDatasetUsedInHlcOperationCompleted
        End If
        Me.InvokeAsync("IsDatasetUsedInHlc", New Object() {Datasetid}, Me.IsDatasetUsedInHlcOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' The Cancelled flag is forwarded so that handlers can tell a call stopped through CancelAsync
    ''' from one that ran to the end.
    ''' </summary>
    Private Sub OnIsDatasetUsedInHlcOperationCompleted(ByVal arg As Object)
        If (Not (Me.IsDatasetUsedInHlcCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent IsDatasetUsedInHlcCompleted(Me, New IsDatasetUsedInHlcCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Takes the same Long argument and returns the same String type as IsDatasetUsedInHlc,
    ''' differing only in operation name. Swapping one call for the other would therefore still
    ''' compile.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/IsDatasetUsedInSummaryStats", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function IsDatasetUsedInSummaryStats(ByVal Datasetid As Long) As String
        Dim results() As Object = Me.Invoke("IsDatasetUsedInSummaryStats", New Object() {Datasetid})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub IsDatasetUsedInSummaryStatsAsync(ByVal Datasetid As Long)
        Me.IsDatasetUsedInSummaryStatsAsync(Datasetid, Nothing)
    End Sub
    
    Public Overloads Sub IsDatasetUsedInSummaryStatsAsync(ByVal Datasetid As Long, ByVal userState As Object)
        If (Me.IsDatasetUsedInSummaryStatsOperationCompleted Is Nothing) Then
            Me.IsDatasetUsedInSummaryStatsOperationCompleted = AddressOf Me.OnIsDatasetUsedInSummaryStatsOperationCompleted
        End If
        ' This operation uses its own callback field and event, so handlers attached to
        ' IsDatasetUsedInHlcCompleted never see replies from this call.
        Me.InvokeAsync("IsDatasetUsedInSummaryStats", New Object() {Datasetid}, Me.IsDatasetUsedInSummaryStatsOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises IsDatasetUsedInSummaryStatsCompleted with the whole reply array and the caller's
    ''' UserState.
    ''' </summary>
    Private Sub OnIsDatasetUsedInSummaryStatsOperationCompleted(ByVal arg As Object)
        If (Not (Me.IsDatasetUsedInSummaryStatsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent IsDatasetUsedInSummaryStatsCompleted(Me, New IsDatasetUsedInSummaryStatsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' bccFlag is a plain Integer, so any value, not only 0 or 1, reaches the server unchanged. The
    ''' String result is passed back without inspection.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SendEmailForFileUpload", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SendEmailForFileUpload(ByVal fileUploadID As Long, ByVal bccFlag As Integer, ByVal strSubject As String, ByVal bodyMessage As String) As String
        ' The elements are written in this order: ID, flag, subject, body. Swapping strSubject and
        ' bodyMessage here would still compile, because both are String.
        Dim results() As Object = Me.Invoke("SendEmailForFileUpload", New Object() {fileUploadID, bccFlag, strSubject, bodyMessage})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub SendEmailForFileUploadAsync(ByVal fileUploadID As Long, ByVal bccFlag As Integer, ByVal strSubject As String, ByVal bodyMessage As String)
        Me.SendEmailForFileUploadAsync(fileUploadID, bccFlag, strSubject, bodyMessage, Nothing)
    End Sub
    
    ''' <summary>
    ''' userState is the last parameter, after the four operation arguments, in the same position as
    ''' on every other two-way async overload.
    ''' </summary>
    Public Overloads Sub SendEmailForFileUploadAsync(ByVal fileUploadID As Long, ByVal bccFlag As Integer, ByVal strSubject As String, ByVal bodyMessage As String, ByVal userState As Object)
        If (Me.SendEmailForFileUploadOperationCompleted Is Nothing) Then
            Me.SendEmailForFileUploadOperationCompleted = AddressOf Me.OnSendEmailForFileUploadOperationCompleted
        End If
        Me.InvokeAsync("SendEmailForFileUpload", New Object() {fileUploadID, bccFlag, strSubject, bodyMessage}, Me.SendEmailForFileUploadOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' When no handler is attached, the send still completes on the server, but its String result
    ''' is discarded here.
    ''' </summary>
    Private Sub OnSendEmailForFileUploadOperationCompleted(ByVal arg As Object)
        If (Not (Me.SendEmailForFileUploadCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SendEmailForFileUploadCompleted(Me, New SendEmailForFileUploadCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' SendSMSForFileUpload has the same four parameters and String result as
    ''' SendEmailForFileUpload. Only the operation name differs, so code choosing between the two
    ''' can pass identical values.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SendSMSForFileUpload", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SendSMSForFileUpload(ByVal fileUploadID As Long, ByVal bccFlag As Integer, ByVal strSubject As String, ByVal bodyMessage As String) As String
        Dim results() As Object = Me.Invoke("SendSMSForFileUpload", New Object() {fileUploadID, bccFlag, strSubject, bodyMessage})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub SendSMSForFileUploadAsync(ByVal fileUploadID As Long, ByVal bccFlag As Integer, ByVal strSubject As String, ByVal bodyMessage As String)
        Me.SendSMSForFileUploadAsync(fileUploadID, bccFlag, strSubject, bodyMessage, Nothing)
    End Sub
    
    Public Overloads Sub SendSMSForFileUploadAsync(ByVal fileUploadID As Long, ByVal bccFlag As Integer, ByVal strSubject As String, ByVal bodyMessage As String, ByVal userState As Object)
        If (Me.SendSMSForFileUploadOperationCompleted Is Nothing) Then
            Me.SendSMSForFileUploadOperationCompleted = AddressOf Me.OnSendSMSForFileUploadOperationCompleted
        End If
        ' The arguments are packed in the same order as the synchronous call. Keeping the two
        ' arrays identical matters, since both are serialized by position.
        Me.InvokeAsync("SendSMSForFileUpload", New Object() {fileUploadID, bccFlag, strSubject, bodyMessage}, Me.SendSMSForFileUploadOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises SendSMSForFileUploadCompleted only when subscribed, like the other handlers, so
    ''' replies to unobserved calls are dropped silently.
    ''' </summary>
    Private Sub OnSendSMSForFileUploadOperationCompleted(ByVal arg As Object)
        If (Not (Me.SendSMSForFileUploadCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SendSMSForFileUploadCompleted(Me, New SendSMSForFileUploadCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The base64Binary data type sends the byte array as base64 text inside the request. Every 3
    ''' bytes become 4 characters, so a 300,000-byte file adds 400,000 characters to the message,
    ''' and the whole array must be in memory for the call.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UploadFileToServer", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UploadFileToServer(<System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal fileBytes() As Byte, ByVal fileName As String, ByVal filepath As String) As Boolean
        ' fileName and filepath follow the bytes as plain strings. The proxy does not check or
        ' normalize them before sending.
        Dim results() As Object = Me.Invoke("UploadFileToServer", New Object() {fileBytes, fileName, filepath})
        ' If results(0) were Nothing, CType to Boolean would give False rather than throw, so a
        ' missing result looks the same as a reported failure.
        Return CType(results(0),Boolean)
    End Function
    
    Public Overloads Sub UploadFileToServerAsync(ByVal fileBytes() As Byte, ByVal fileName As String, ByVal filepath As String)
        Me.UploadFileToServerAsync(fileBytes, fileName, filepath, Nothing)
    End Sub
    
    ''' <summary>
    ''' Only a reference to fileBytes is placed in the argument array, and the array may be
    ''' serialized after this method returns. The caller should leave the array unchanged until
    ''' UploadFileToServerCompleted fires.
    ''' </summary>
    Public Overloads Sub UploadFileToServerAsync(ByVal fileBytes() As Byte, ByVal fileName As String, ByVal filepath As String, ByVal userState As Object)
        If (Me.UploadFileToServerOperationCompleted Is Nothing) Then
            Me.UploadFileToServerOperationCompleted = AddressOf Me.OnUploadFileToServerOperationCompleted
        End If
        Me.InvokeAsync("UploadFileToServer", New Object() {fileBytes, fileName, filepath}, Me.UploadFileToServerOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Wraps the upload's Boolean reply in UploadFileToServerCompletedEventArgs. A transport
    ''' failure arrives in Error rather than as a False result.
    ''' </summary>
    Private Sub OnUploadFileToServerOperationCompleted(ByVal arg As Object)
        If (Not (Me.UploadFileToServerCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent UploadFileToServerCompleted(Me, New UploadFileToServerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' ResetUser sends a Long user ID and an Integer day count and returns the server's Boolean.
    ''' What the day count controls is decided entirely on the server.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ResetUser", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ResetUser(ByVal Userid As Long, ByVal iDays As Integer) As Boolean
        Dim results() As Object = Me.Invoke("ResetUser", New Object() {Userid, iDays})
        Return CType(results(0),Boolean)
    End Function
    
    Public Overloads Sub ResetUserAsync(ByVal Userid As Long, ByVal iDays As Integer)
        Me.ResetUserAsync(Userid, iDays, Nothing)
    End Sub
    
    Public Overloads Sub ResetUserAsync(ByVal Userid As Long, ByVal iDays As Integer, ByVal userState As Object)
        If (Me.ResetUserOperationCompleted Is Nothing) Then
            Me.ResetUserOperationCompleted = AddressOf Me.OnResetUserOperationCompleted
        End If
        ' Userid and iDays are boxed into the argument array in signature order, matching the
        ' blocking ResetUser.
        Me.InvokeAsync("ResetUser", New Object() {Userid, iDays}, Me.ResetUserOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises ResetUserCompleted with the reply, the error, the cancel flag and the caller's state
    ''' copied straight from the base class's args.
    ''' </summary>
    Private Sub OnResetUserOperationCompleted(ByVal arg As Object)
        If (Not (Me.ResetUserCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ResetUserCompleted(Me, New ResetUserCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Filters uploads by dataset, group, status and a time window. startTime and endTime are
    ''' written as dateTime values: a Local Date carries its UTC offset, while an Unspecified one is
    ''' sent without an offset, which can shift the window on the server.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDataFileUploadList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetDataFileUploadList(ByVal datasetID As Long, ByVal iGroupID As Long, ByVal status As Integer, ByVal startTime As Date, ByVal endTime As Date) As DataFileUploadInformation()
        ' Date is a value type, so neither bound of the window can be left as Nothing; both are
        ' always sent.
        Dim results() As Object = Me.Invoke("GetDataFileUploadList", New Object() {datasetID, iGroupID, status, startTime, endTime})
        ' Whether the list comes back as Nothing or as an array with zero entries depends on
        ' whether the server sends the element at all, so callers should check for both.
        Return CType(results(0),DataFileUploadInformation())
    End Function
    
    Public Overloads Sub GetDataFileUploadListAsync(ByVal datasetID As Long, ByVal iGroupID As Long, ByVal status As Integer, ByVal startTime As Date, ByVal endTime As Date)
        Me.GetDataFileUploadListAsync(datasetID, iGroupID, status, startTime, endTime, Nothing)
    End Sub
    
    Public Overloads Sub GetDataFileUploadListAsync(ByVal datasetID As Long, ByVal iGroupID As Long, ByVal status As Integer, ByVal startTime As Date, ByVal endTime As Date, ByVal userState As Object)
        If (Me.GetDataFileUploadListOperationCompleted Is Nothing) Then
            Me.GetDataFileUploadListOperationCompleted = AddressOf Me.OnGetDataFileUploadListOperationCompleted
        End If
        ' The async overload packs the same five values in the same order, so both paths produce
        ' identical requests.
        Me.InvokeAsync("GetDataFileUploadList", New Object() {datasetID, iGroupID, status, startTime, endTime}, Me.GetDataFileUploadListOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetDataFileUploadListOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetDataFileUploadListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetDataFileUploadListCompleted(Me, New GetDataFileUploadListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The whole DataFileUploadInformation object is serialized as a single child element, so its
    ''' public serializable members decide what the server receives.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AddDataFileUpload", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function AddDataFileUpload(ByVal objInformation As DataFileUploadInformation) As Boolean
        Dim results() As Object = Me.Invoke("AddDataFileUpload", New Object() {objInformation})
        ' The Boolean reply is cast from the first result, with the same False-on-Nothing
        ' behaviour as UploadFileToServer.
        Return CType(results(0),Boolean)
    End Function
    
    Public Overloads Sub AddDataFileUploadAsync(ByVal objInformation As DataFileUploadInformation)
        Me.AddDataFileUploadAsync(objInformation, Nothing)
    End Sub
    
    Public Overloads Sub AddDataFileUploadAsync(ByVal objInformation As DataFileUploadInformation, ByVal userState As Object)
        If (Me.AddDataFileUploadOperationCompleted Is Nothing) Then
            Me.AddDataFileUploadOperationCompleted = AddressOf Me.OnAddDataFileUploadOperationCompleted
        End If
        ' objInformation is passed by reference into the argument array, so changes made to it
        ' before serialization completes may be sent.
        Me.InvokeAsync("AddDataFileUpload", New Object() {objInformation}, Me.AddDataFileUploadOperationCompleted, userState)
    End Sub
    
    Private Sub OnAddDataFileUploadOperationCompleted(ByVal arg As Object)
        If (Not (Me.AddDataFileUploadCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent AddDataFileUploadCompleted(Me, New AddDataFileUploadCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends only the record ID and gets back a DataFileUploadInformation rather than a flag. The
    ''' proxy returns whatever object the server serialized, including Nothing.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteFileUploadRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DeleteFileUploadRecord(ByVal fileID As Long) As DataFileUploadInformation
        Dim results() As Object = Me.Invoke("DeleteFileUploadRecord", New Object() {fileID})
        Return CType(results(0),DataFileUploadInformation)
    End Function
    
    Public Overloads Sub DeleteFileUploadRecordAsync(ByVal fileID As Long)
        Me.DeleteFileUploadRecordAsync(fileID, Nothing)
    End Sub
    
    Public Overloads Sub DeleteFileUploadRecordAsync(ByVal fileID As Long, ByVal userState As Object)
        If (Me.DeleteFileUploadRecordOperationCompleted Is Nothing) Then
            Me.DeleteFileUploadRecordOperationCompleted = AddressOf Me.OnDeleteFileUploadRecordOperationCompleted
        End If
        Me.InvokeAsync("DeleteFileUploadRecord", New Object() {fileID}, Me.DeleteFileUploadRecordOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises DeleteFileUploadRecordCompleted with the raw reply array; the returned record object
    ''' is not touched here.
    ''' </summary>
    Private Sub OnDeleteFileUploadRecordOperationCompleted(ByVal arg As Object)
        If (Not (Me.DeleteFileUploadRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent DeleteFileUploadRecordCompleted(Me, New DeleteFileUploadRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Group and level IDs are Integer here, unlike the Long IDs used elsewhere in this class, so
    ''' values beyond Integer range cannot be passed to this operation.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetLicenseExpiredDate", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetLicenseExpiredDate(ByVal iGroupID As Integer, ByVal iLevelID As Integer) As Date
        Dim results() As Object = Me.Invoke("GetLicenseExpiredDate", New Object() {iGroupID, iLevelID})
        ' Because Date is a value type, a Nothing result would become Date.MinValue through CType.
        ' Callers should treat that value as a missing result rather than a real expiry.
        Return CType(results(0),Date)
    End Function
    
    Public Overloads Sub GetLicenseExpiredDateAsync(ByVal iGroupID As Integer, ByVal iLevelID As Integer)
        Me.GetLicenseExpiredDateAsync(iGroupID, iLevelID, Nothing)
    End Sub
    
    Public Overloads Sub GetLicenseExpiredDateAsync(ByVal iGroupID As Integer, ByVal iLevelID As Integer, ByVal userState As Object)
        If (Me.GetLicenseExpiredDateOperationCompleted Is Nothing) Then
            Me.GetLicenseExpiredDateOperationCompleted = AddressOf Me.OnGetLicenseExpiredDateOperationCompleted
        End If
        Me.InvokeAsync("GetLicenseExpiredDate", New Object() {iGroupID, iLevelID}, Me.GetLicenseExpiredDateOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises GetLicenseExpiredDateCompleted only when subscribed; otherwise the returned Date is
    ''' discarded.
    ''' </summary>
    Private Sub OnGetLicenseExpiredDateOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetLicenseExpiredDateCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetLicenseExpiredDateCompleted(Me, New GetLicenseExpiredDateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' UserID and LastNDays are passed unchanged, so the day window is worked out on the server.
    ''' The reply is an HLReportInformation array.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetManagementReportLastPart", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetManagementReportLastPart(ByVal UserID As Long, ByVal LastNDays As Integer) As HLReportInformation()
        Dim results() As Object = Me.Invoke("GetManagementReportLastPart", New Object() {UserID, LastNDays})
        Return CType(results(0),HLReportInformation())
    End Function
    
    Public Overloads Sub GetManagementReportLastPartAsync(ByVal UserID As Long, ByVal LastNDays As Integer)
        Me.GetManagementReportLastPartAsync(UserID, LastNDays, Nothing)
    End Sub
    
    Public Overloads Sub GetManagementReportLastPartAsync(ByVal UserID As Long, ByVal LastNDays As Integer, ByVal userState As Object)
        If (Me.GetManagementReportLastPartOperationCompleted Is Nothing) Then
            Me.GetManagementReportLastPartOperationCompleted = AddressOf Me.OnGetManagementReportLastPartOperationCompleted
        End If
        ' Both arguments are boxed in order. Calls with the same userState must not overlap if the
        ' caller depends on UserState to match replies to requests.
        Me.InvokeAsync("GetManagementReportLastPart", New Object() {UserID, LastNDays}, Me.GetManagementReportLastPartOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetManagementReportLastPartOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetManagementReportLastPartCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetManagementReportLastPartCompleted(Me, New GetManagementReportLastPartCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Returns the same HLReportInformation() type as the management report, keyed by a single Long
    ''' DataSourceID, so one piece of caller code can consume either result.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetSubSystemReportLastPart", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSubSystemReportLastPart(ByVal DataSourceID As Long) As HLReportInformation()
        Dim results() As Object = Me.Invoke("GetSubSystemReportLastPart", New Object() {DataSourceID})
        Return CType(results(0),HLReportInformation())
    End Function
    
    Public Overloads Sub GetSubSystemReportLastPartAsync(ByVal DataSourceID As Long)
        Me.GetSubSystemReportLastPartAsync(DataSourceID, Nothing)
    End Sub
    
    Public Overloads Sub GetSubSystemReportLastPartAsync(ByVal DataSourceID As Long, ByVal userState As Object)
        If (Me.GetSubSystemReportLastPartOperationCompleted Is Nothing) Then
            Me.GetSubSystemReportLastPartOperationCompleted = AddressOf Me.OnGetSubSystemReportLastPartOperationCompleted
        End If
        ' A single-element argument array, in the same form as the synchronous
        ' GetSubSystemReportLastPart.
        Me.InvokeAsync("GetSubSystemReportLastPart", New Object() {DataSourceID}, Me.GetSubSystemReportLastPartOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetSubSystemReportLastPartOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetSubSystemReportLastPartCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetSubSystemReportLastPartCompleted(Me, New GetSubSystemReportLastPartCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Also keyed by one Long, here PartID, and returning HLReportInformation(). A Nothing reply is
    ''' possible, as with the other array results.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDatasetReportLastPart", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetDatasetReportLastPart(ByVal PartID As Long) As HLReportInformation()
        Dim results() As Object = Me.Invoke("GetDatasetReportLastPart", New Object() {PartID})
        Return CType(results(0),HLReportInformation())
    End Function
    
    Public Overloads Sub GetDatasetReportLastPartAsync(ByVal PartID As Long)
        Me.GetDatasetReportLastPartAsync(PartID, Nothing)
    End Sub
    
    Public Overloads Sub GetDatasetReportLastPartAsync(ByVal PartID As Long, ByVal userState As Object)
        If (Me.GetDatasetReportLastPartOperationCompleted Is Nothing) Then
            Me.GetDatasetReportLastPartOperationCompleted = AddressOf Me.OnGetDatasetReportLastPartOperationCompleted
        End If
        Me.InvokeAsync("GetDatasetReportLastPart", New Object() {PartID}, Me.GetDatasetReportLastPartOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises GetDatasetReportLastPartCompleted with the report array still inside the Results
    ''' array.
    ''' </summary>
    Private Sub OnGetDatasetReportLastPartOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetDatasetReportLastPartCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetDatasetReportLastPartCompleted(Me, New GetDatasetReportLastPartCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Differs from SendEmailForFileUpload by taking a data setup ID and a Long user ID in place of
    ''' an upload ID and an Integer flag. The subject and body come in the same order as before.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SendEmailDirectDataUpload", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SendEmailDirectDataUpload(ByVal DataSetupID As Long, ByVal userID As Long, ByVal strSubject As String, ByVal bodyMessage As String) As String
        Dim results() As Object = Me.Invoke("SendEmailDirectDataUpload", New Object() {DataSetupID, userID, strSubject, bodyMessage})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub SendEmailDirectDataUploadAsync(ByVal DataSetupID As Long, ByVal userID As Long, ByVal strSubject As String, ByVal bodyMessage As String)
        Me.SendEmailDirectDataUploadAsync(DataSetupID, userID, strSubject, bodyMessage, Nothing)
    End Sub
    
    Public Overloads Sub SendEmailDirectDataUploadAsync(ByVal DataSetupID As Long, ByVal userID As Long, ByVal strSubject As String, ByVal bodyMessage As String, ByVal userState As Object)
        If (Me.SendEmailDirectDataUploadOperationCompleted Is Nothing) Then
            Me.SendEmailDirectDataUploadOperationCompleted = AddressOf Me.OnSendEmailDirectDataUploadOperationCompleted
        End If
        Me.InvokeAsync("SendEmailDirectDataUpload", New Object() {DataSetupID, userID, strSubject, bodyMessage}, Me.SendEmailDirectDataUploadOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' The last completion handler, following the same pattern: it raises
    ''' SendEmailDirectDataUploadCompleted with the String reply only when a subscriber exists.
    ''' </summary>
    Private Sub OnSendEmailDirectDataUploadOperationCompleted(ByVal arg As Object)
        If (Not (Me.SendEmailDirectDataUploadCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SendEmailDirectDataUploadCompleted(Me, New SendEmailDirectDataUploadCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
