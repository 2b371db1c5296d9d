' Client proxy methods that call SOAP operations on a remote web service: saving, updating,
' deleting, activating, listing and running autopublish reports; checking and deleting linked
' records; managing user data-source permissions; and fetching date arrays for a data set. Most
' operations come as a set. A synchronous function passes its arguments in an object array to the
' base class Invoke and casts the first returned element to the declared type. Two Async overloads
' start the same operation through InvokeAsync. A private handler turns the framework's
' InvokeCompletedEventArgs into the operation's own event arguments and raises its Completed
' event. The only state these methods touch is one callback field per operation, created on the
' first async call and reused after that. A caller must attach a Completed handler before the
' reply arrives, or the result is dropped.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class TelvinoInterface
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Runs when an asynchronous GetOutputParameterInformationList call finishes. The framework
    ''' passes the outcome as a plain Object, so it is cast back to InvokeCompletedEventArgs before
    ''' any field is read.
    ''' </summary>
    Private Sub OnGetOutputParameterInformationListOperationCompleted(ByVal arg As Object)
        ' The hidden backing field of a Visual Basic event is Nothing while no handler is
        ' attached. In that case the reply, any error and the cancellation flag are all discarded
        ' without notice.
        If (Not (Me.GetOutputParameterInformationListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are passed through unchanged. A handler
            ' therefore sees the server's reply in typed event arguments and can match it to its
            ' call by the userState given when the call started.
            RaiseEvent GetOutputParameterInformationListCompleted(Me, New GetOutputParameterInformationListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetAutopublishReport", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SetAutopublishReport(ByVal objSetAutopublishReport As AutopublishReportInformation) As AutopublishReportInformation
        ' Invoke sends the request and blocks until the reply arrives. Under the wrapped literal
        ' style set in the attribute above, the parameter name becomes the XML element name in the
        ' request body, so renaming objSetAutopublishReport changes what the service receives. The
        ' array must list arguments in the method's declared order.
        Dim results() As Object = Me.Invoke("SetAutopublishReport", New Object() {objSetAutopublishReport})
        ' Element 0 of the results array holds the operation's return value. A SOAP fault is
        ' raised as an exception by Invoke before this cast. A reply of another type fails here
        ' with InvalidCastException.
        Return CType(results(0),AutopublishReportInformation)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SetAutopublishReportAsync(ByVal objSetAutopublishReport As AutopublishReportInformation)
        ' Passing Nothing as userState leaves the completion event with no token. A caller that
        ' starts several SetAutopublishReport calls at once cannot tell the replies apart and
        ' should use the other overload.
        Me.SetAutopublishReportAsync(objSetAutopublishReport, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetAutopublishReportAsync(ByVal objSetAutopublishReport As AutopublishReportInformation, ByVal userState As Object)
        ' The callback delegate is built on first use and stored in a field, so later calls reuse
        ' that one delegate instead of creating a new one each time.
        If (Me.SetAutopublishReportOperationCompleted Is Nothing) Then
            Me.SetAutopublishReportOperationCompleted = AddressOf Me.OnSetAutopublishReportOperationCompleted
        End If
        ' InvokeAsync returns at once. When the reply arrives, the stored callback runs through
        ' the event-based async pattern on the synchronization context that was current when the
        ' call started, so a UI caller receives the event on its own thread.
        Me.InvokeAsync("SetAutopublishReport", New Object() {objSetAutopublishReport}, Me.SetAutopublishReportOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for SetAutopublishReport. In this file it is reached only through the
    ''' delegate stored by the Async overload.
    ''' </summary>
    Private Sub OnSetAutopublishReportOperationCompleted(ByVal arg As Object)
        ' With no handler attached, a failed save is lost as silently as a successful one, because
        ' nothing else reads invokeArgs.Error.
        If (Not (Me.SetAutopublishReportCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The whole results array is handed to the event arguments, not only element 0. Any
            ' typed access to the returned AutopublishReportInformation happens there.
            RaiseEvent SetAutopublishReportCompleted(Me, New SetAutopublishReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateAutopublishReport", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdateAutopublishReport(ByVal objSetAutopublishReport As AutopublishReportInformation) As AutopublishReportInformation
        ' Takes the same AutopublishReportInformation type and parameter name as
        ' SetAutopublishReport but names a different operation. The first Invoke argument has to
        ' match the attribute's operation, or the request reaches the wrong server method.
        Dim results() As Object = Me.Invoke("UpdateAutopublishReport", New Object() {objSetAutopublishReport})
        ' The object returned by the service is taken as the result, not the argument that was
        ' passed in. Any values the server changes appear only in this return value.
        Return CType(results(0),AutopublishReportInformation)
    End Function
    
    '''<remarks/>
    Public Overloads Sub UpdateAutopublishReportAsync(ByVal objSetAutopublishReport As AutopublishReportInformation)
        ' Delegates to the two-argument overload with no userState.
        Me.UpdateAutopublishReportAsync(objSetAutopublishReport, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UpdateAutopublishReportAsync(ByVal objSetAutopublishReport As AutopublishReportInformation, ByVal userState As Object)
        ' Each operation keeps its own callback field, so a completion for UpdateAutopublishReport
        ' is never routed to the SetAutopublishReport handler, even though both carry the same
        ' data type.
        If (Me.UpdateAutopublishReportOperationCompleted Is Nothing) Then
            Me.UpdateAutopublishReportOperationCompleted = AddressOf Me.OnUpdateAutopublishReportOperationCompleted
        End If
        ' Same argument array as the synchronous UpdateAutopublishReport. Only the completion path
        ' differs.
        Me.InvokeAsync("UpdateAutopublishReport", New Object() {objSetAutopublishReport}, Me.UpdateAutopublishReportOperationCompleted, userState)
    End Sub
    
    Private Sub OnUpdateAutopublishReportOperationCompleted(ByVal arg As Object)
        ' The Completed event fires only if a handler is attached when the reply arrives.
        ' Attaching one after the call has finished has no effect on that call.
        If (Not (Me.UpdateAutopublishReportCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the outcome in UpdateAutopublishReportCompletedEventArgs, keeping Error and
            ' Cancelled so a handler can check them before reading the result.
            RaiseEvent UpdateAutopublishReportCompleted(Me, New UpdateAutopublishReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteAutopublishReportInformation", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DeleteAutopublishReportInformation(ByVal autopublishID As Long) As AutopublishReportInformation
        ' autopublishID is boxed as a Long and sent as a 64-bit integer element. For example,
        ' DeleteAutopublishReportInformation(15) sends the array {15L}.
        Dim results() As Object = Me.Invoke("DeleteAutopublishReportInformation", New Object() {autopublishID})
        ' The delete operation still returns an AutopublishReportInformation. If the reply carries
        ' no value, CType gives Nothing, so callers should check for Nothing before using it.
        Return CType(results(0),AutopublishReportInformation)
    End Function
    
    '''<remarks/>
    Public Overloads Sub DeleteAutopublishReportInformationAsync(ByVal autopublishID As Long)
        ' Convenience overload that supplies Nothing as the userState token.
        Me.DeleteAutopublishReportInformationAsync(autopublishID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeleteAutopublishReportInformationAsync(ByVal autopublishID As Long, ByVal userState As Object)
        ' Lazy set-up of the completion delegate for this operation. Only the first async call
        ' assigns it.
        If (Me.DeleteAutopublishReportInformationOperationCompleted Is Nothing) Then
            Me.DeleteAutopublishReportInformationOperationCompleted = AddressOf Me.OnDeleteAutopublishReportInformationOperationCompleted
        End If
        ' One-element argument array, the same as the synchronous delete.
        Me.InvokeAsync("DeleteAutopublishReportInformation", New Object() {autopublishID}, Me.DeleteAutopublishReportInformationOperationCompleted, userState)
    End Sub
    
    Private Sub OnDeleteAutopublishReportInformationOperationCompleted(ByVal arg As Object)
        ' Skips event construction entirely when no handler is attached.
        If (Not (Me.DeleteAutopublishReportInformationCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Hands the raw results array and the error state to the operation's own event
            ' arguments.
            RaiseEvent DeleteAutopublishReportInformationCompleted(Me, New DeleteAutopublishReportInformationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ActivateAutopublishReportInformation", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ActivateAutopublishReportInformation(ByVal autopublishID As Long) As AutopublishReportInformation
        ' Takes the same Long identifier as the delete operation and sends it as {autopublishID}.
        ' Only the operation name passed to Invoke separates activation from deletion.
        Dim results() As Object = Me.Invoke("ActivateAutopublishReportInformation", New Object() {autopublishID})
        ' Casts the reply to AutopublishReportInformation. A reply with no value becomes Nothing
        ' rather than raising an error.
        Return CType(results(0),AutopublishReportInformation)
    End Function
    
    '''<remarks/>
    Public Overloads Sub ActivateAutopublishReportInformationAsync(ByVal autopublishID As Long)
        ' Forwards with no userState, so overlapping activations cannot be told apart in the
        ' event.
        Me.ActivateAutopublishReportInformationAsync(autopublishID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ActivateAutopublishReportInformationAsync(ByVal autopublishID As Long, ByVal userState As Object)
        ' First async activation creates the delegate, and later ones reuse it.
        If (Me.ActivateAutopublishReportInformationOperationCompleted Is Nothing) Then
            Me.ActivateAutopublishReportInformationOperationCompleted = AddressOf Me.OnActivateAutopublishReportInformationOperationCompleted
        End If
        ' Starts activation without blocking. The outcome arrives only through
        ' ActivateAutopublishReportInformationCompleted.
        Me.InvokeAsync("ActivateAutopublishReportInformation", New Object() {autopublishID}, Me.ActivateAutopublishReportInformationOperationCompleted, userState)
    End Sub
    
    Private Sub OnActivateAutopublishReportInformationOperationCompleted(ByVal arg As Object)
        ' No subscriber means the activation result, including any error, is dropped here.
        If (Not (Me.ActivateAutopublishReportInformationCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises the activation event with the results, error, cancellation flag and caller
            ' token unchanged.
            RaiseEvent ActivateAutopublishReportInformationCompleted(Me, New ActivateAutopublishReportInformationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/VerifyLinkRecords", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function VerifyLinkRecords(ByVal recID As Long, ByVal tblCode As Integer) As String
        ' recID and tblCode travel as two elements in that order. VerifyLinkRecords(42, 3) sends
        ' {42L, 3}; swapping the two arguments would still compile, because an Integer widens to
        ' Long.
        Dim results() As Object = Me.Invoke("VerifyLinkRecords", New Object() {recID, tblCode})
        ' Returns the string the service sends back. CType of Nothing to String gives Nothing, so
        ' an empty reply does not fail here.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub VerifyLinkRecordsAsync(ByVal recID As Long, ByVal tblCode As Integer)
        ' Forwards both arguments with a Nothing userState.
        Me.VerifyLinkRecordsAsync(recID, tblCode, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub VerifyLinkRecordsAsync(ByVal recID As Long, ByVal tblCode As Integer, ByVal userState As Object)
        ' Creates the completion delegate once for VerifyLinkRecords.
        If (Me.VerifyLinkRecordsOperationCompleted Is Nothing) Then
            Me.VerifyLinkRecordsOperationCompleted = AddressOf Me.OnVerifyLinkRecordsOperationCompleted
        End If
        ' Same two-element array as the synchronous call, so the server receives the same request
        ' in both modes.
        Me.InvokeAsync("VerifyLinkRecords", New Object() {recID, tblCode}, Me.VerifyLinkRecordsOperationCompleted, userState)
    End Sub
    
    Private Sub OnVerifyLinkRecordsOperationCompleted(ByVal arg As Object)
        ' Completion is ignored when no VerifyLinkRecordsCompleted handler exists.
        If (Not (Me.VerifyLinkRecordsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Passes the string result on inside the results array, together with the error and
            ' cancellation state.
            RaiseEvent VerifyLinkRecordsCompleted(Me, New VerifyLinkRecordsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteIndependentRecordsByID", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DeleteIndependentRecordsByID(ByVal recID As Long, ByVal tblCode As Integer) As String
        ' Same argument shape as VerifyLinkRecords: a Long record id followed by an Integer code.
        ' Only the operation name decides whether the server checks links or deletes records.
        Dim results() As Object = Me.Invoke("DeleteIndependentRecordsByID", New Object() {recID, tblCode})
        ' The server's answer comes back as a string. Its meaning is set by the service, not by
        ' this proxy.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub DeleteIndependentRecordsByIDAsync(ByVal recID As Long, ByVal tblCode As Integer)
        ' Overload without userState.
        Me.DeleteIndependentRecordsByIDAsync(recID, tblCode, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeleteIndependentRecordsByIDAsync(ByVal recID As Long, ByVal tblCode As Integer, ByVal userState As Object)
        ' Stores the delete callback on the first async call.
        If (Me.DeleteIndependentRecordsByIDOperationCompleted Is Nothing) Then
            Me.DeleteIndependentRecordsByIDOperationCompleted = AddressOf Me.OnDeleteIndependentRecordsByIDOperationCompleted
        End If
        ' Starts the delete without blocking the caller. Success or failure is seen only in the
        ' Completed event.
        Me.InvokeAsync("DeleteIndependentRecordsByID", New Object() {recID, tblCode}, Me.DeleteIndependentRecordsByIDOperationCompleted, userState)
    End Sub
    
    Private Sub OnDeleteIndependentRecordsByIDOperationCompleted(ByVal arg As Object)
        ' With no handler attached, a failed delete is not reported anywhere.
        If (Not (Me.DeleteIndependentRecordsByIDCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises DeleteIndependentRecordsByIDCompleted with the untouched invoke results.
            RaiseEvent DeleteIndependentRecordsByIDCompleted(Me, New DeleteIndependentRecordsByIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetAutopublishReportList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetAutopublishReportList(ByVal uID As Long, ByVal SearchBy As Integer, ByVal strSearch As String, ByVal IsUpdateStatusReports As Integer, ByVal DataSetID As Long) As AutopublishReportInformation()
        ' Five arguments are sent positionally: uID, SearchBy, strSearch, IsUpdateStatusReports
        ' and DataSetID. For example, GetAutopublishReportList(5, 1, "", 0, 9) sends {5L, 1, "",
        ' 0, 9L}. A Nothing strSearch is still passed in the array and serialized however the
        ' framework handles a null string.
        Dim results() As Object = Me.Invoke("GetAutopublishReportList", New Object() {uID, SearchBy, strSearch, IsUpdateStatusReports, DataSetID})
        ' Casts element 0 to an array of AutopublishReportInformation. If the reply holds no
        ' array, the result is Nothing rather than an empty array, so callers must check before
        ' looping.
        Return CType(results(0),AutopublishReportInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetAutopublishReportListAsync(ByVal uID As Long, ByVal SearchBy As Integer, ByVal strSearch As String, ByVal IsUpdateStatusReports As Integer, ByVal DataSetID As Long)
        ' Forwards all five search arguments and adds a Nothing userState.
        Me.GetAutopublishReportListAsync(uID, SearchBy, strSearch, IsUpdateStatusReports, DataSetID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetAutopublishReportListAsync(ByVal uID As Long, ByVal SearchBy As Integer, ByVal strSearch As String, ByVal IsUpdateStatusReports As Integer, ByVal DataSetID As Long, ByVal userState As Object)
        ' Creates the list callback once and reuses it on later calls.
        If (Me.GetAutopublishReportListOperationCompleted Is Nothing) Then
            Me.GetAutopublishReportListOperationCompleted = AddressOf Me.OnGetAutopublishReportListOperationCompleted
        End If
        ' The argument order must stay the same as in the synchronous version, because the service
        ' reads the values in the order the method declares them.
        Me.InvokeAsync("GetAutopublishReportList", New Object() {uID, SearchBy, strSearch, IsUpdateStatusReports, DataSetID}, Me.GetAutopublishReportListOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetAutopublishReportListOperationCompleted(ByVal arg As Object)
        ' No subscriber means the fetched list is dropped.
        If (Not (Me.GetAutopublishReportListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The list reaches handlers inside the results array of
            ' GetAutopublishReportListCompletedEventArgs.
            RaiseEvent GetAutopublishReportListCompleted(Me, New GetAutopublishReportListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/InvokeAutopublishReport", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function InvokeAutopublishReport(ByVal intDocumentID As Integer) As Boolean
        ' intDocumentID is an Integer here, not a Long as in the other report operations, so it is
        ' sent as a 32-bit element.
        Dim results() As Object = Me.Invoke("InvokeAutopublishReport", New Object() {intDocumentID})
        ' In Visual Basic, CType of Nothing to Boolean gives False, so an empty reply reads the
        ' same as a False answer.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Overloads Sub InvokeAutopublishReportAsync(ByVal intDocumentID As Integer)
        ' Calls the full overload with Nothing as the token.
        Me.InvokeAutopublishReportAsync(intDocumentID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub InvokeAutopublishReportAsync(ByVal intDocumentID As Integer, ByVal userState As Object)
        ' One-time creation of the callback for InvokeAutopublishReport.
        If (Me.InvokeAutopublishReportOperationCompleted Is Nothing) Then
            Me.InvokeAutopublishReportOperationCompleted = AddressOf Me.OnInvokeAutopublishReportOperationCompleted
        End If
        ' Sends intDocumentID as a one-element array, as the synchronous call does.
        Me.InvokeAsync("InvokeAutopublishReport", New Object() {intDocumentID}, Me.InvokeAutopublishReportOperationCompleted, userState)
    End Sub
    
    Private Sub OnInvokeAutopublishReportOperationCompleted(ByVal arg As Object)
        ' The Boolean outcome is discarded if nothing listens for
        ' InvokeAutopublishReportCompleted.
        If (Not (Me.InvokeAutopublishReportCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises the completion event carrying the Boolean reply, error and cancellation flag.
            RaiseEvent InvokeAutopublishReportCompleted(Me, New InvokeAutopublishReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/InsertUserDataSourcePermRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function InsertUserDataSourcePermRecord(ByVal objDSPermInformation As DataSourcePermInformation) As DataSourcePermInformation
        ' Sends the whole DataSourcePermInformation object as a single element. The service's
        ' reply object, not the one passed in, is what is returned.
        Dim results() As Object = Me.Invoke("InsertUserDataSourcePermRecord", New Object() {objDSPermInformation})
        ' A reply with no value casts to Nothing, so callers should check the result before
        ' reading its fields.
        Return CType(results(0),DataSourcePermInformation)
    End Function
    
    '''<remarks/>
    Public Overloads Sub InsertUserDataSourcePermRecordAsync(ByVal objDSPermInformation As DataSourcePermInformation)
        ' Overload that passes Nothing as userState.
        Me.InsertUserDataSourcePermRecordAsync(objDSPermInformation, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub InsertUserDataSourcePermRecordAsync(ByVal objDSPermInformation As DataSourcePermInformation, ByVal userState As Object)
        ' Creates the insert callback the first time this is called.
        If (Me.InsertUserDataSourcePermRecordOperationCompleted Is Nothing) Then
            Me.InsertUserDataSourcePermRecordOperationCompleted = AddressOf Me.OnInsertUserDataSourcePermRecordOperationCompleted
        End If
        ' Async form of the permission insert with the same single-element array.
        Me.InvokeAsync("InsertUserDataSourcePermRecord", New Object() {objDSPermInformation}, Me.InsertUserDataSourcePermRecordOperationCompleted, userState)
    End Sub
    
    Private Sub OnInsertUserDataSourcePermRecordOperationCompleted(ByVal arg As Object)
        ' Without a handler, the insert's reply and any error are ignored.
        If (Not (Me.InsertUserDataSourcePermRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises the insert completion event with the untouched invoke results.
            RaiseEvent InsertUserDataSourcePermRecordCompleted(Me, New InsertUserDataSourcePermRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateDataSourcePermRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdateDataSourcePermRecord(ByVal DataSourceid As Long, ByVal Userid As Long, ByVal enable As Boolean) As DataSourcePermInformation
        ' The argument order is data source first, then user, then the flag.
        ' UpdateDataSourcePermRecord(7, 12, True) sends {7L, 12L, True}.
        ' GetDataSourceAccessPermission takes the user first, and because both ids are Long a swap
        ' compiles silently.
        Dim results() As Object = Me.Invoke("UpdateDataSourcePermRecord", New Object() {DataSourceid, Userid, enable})
        ' Returns the permission record built from the server's reply.
        Return CType(results(0),DataSourcePermInformation)
    End Function
    
    '''<remarks/>
    Public Overloads Sub UpdateDataSourcePermRecordAsync(ByVal DataSourceid As Long, ByVal Userid As Long, ByVal enable As Boolean)
        ' Forwards the three values and a Nothing userState.
        Me.UpdateDataSourcePermRecordAsync(DataSourceid, Userid, enable, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UpdateDataSourcePermRecordAsync(ByVal DataSourceid As Long, ByVal Userid As Long, ByVal enable As Boolean, ByVal userState As Object)
        ' One-time creation of the completion delegate.
        If (Me.UpdateDataSourcePermRecordOperationCompleted Is Nothing) Then
            Me.UpdateDataSourcePermRecordOperationCompleted = AddressOf Me.OnUpdateDataSourcePermRecordOperationCompleted
        End If
        ' Keeps the same data source, user, flag order as the synchronous call.
        Me.InvokeAsync("UpdateDataSourcePermRecord", New Object() {DataSourceid, Userid, enable}, Me.UpdateDataSourcePermRecordOperationCompleted, userState)
    End Sub
    
    Private Sub OnUpdateDataSourcePermRecordOperationCompleted(ByVal arg As Object)
        ' Permission update results are lost when no handler is attached.
        If (Not (Me.UpdateDataSourcePermRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises UpdateDataSourcePermRecordCompleted with the raw results and error state.
            RaiseEvent UpdateDataSourcePermRecordCompleted(Me, New UpdateDataSourcePermRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SpUpdateDataSourcePermRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SpUpdateDataSourcePermRecord(ByVal UserID As Long, ByVal strDataSourceList As String) As String
        ' strDataSourceList is sent as one string element exactly as given. This proxy does not
        ' split, check or format it; the service alone interprets its contents.
        Dim results() As Object = Me.Invoke("SpUpdateDataSourcePermRecord", New Object() {UserID, strDataSourceList})
        ' The reply is returned as a string, or Nothing if it carries no value.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SpUpdateDataSourcePermRecordAsync(ByVal UserID As Long, ByVal strDataSourceList As String)
        ' Forwards the user id and list string with no userState.
        Me.SpUpdateDataSourcePermRecordAsync(UserID, strDataSourceList, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SpUpdateDataSourcePermRecordAsync(ByVal UserID As Long, ByVal strDataSourceList As String, ByVal userState As Object)
        ' Creates the delegate on the first async call.
        If (Me.SpUpdateDataSourcePermRecordOperationCompleted Is Nothing) Then
            Me.SpUpdateDataSourcePermRecordOperationCompleted = AddressOf Me.OnSpUpdateDataSourcePermRecordOperationCompleted
        End If
        ' Sends the same two-element array as the synchronous form.
        Me.InvokeAsync("SpUpdateDataSourcePermRecord", New Object() {UserID, strDataSourceList}, Me.SpUpdateDataSourcePermRecordOperationCompleted, userState)
    End Sub
    
    Private Sub OnSpUpdateDataSourcePermRecordOperationCompleted(ByVal arg As Object)
        ' Skips raising when no handler exists.
        If (Not (Me.SpUpdateDataSourcePermRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the string reply in SpUpdateDataSourcePermRecordCompletedEventArgs.
            RaiseEvent SpUpdateDataSourcePermRecordCompleted(Me, New SpUpdateDataSourcePermRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteUserIdsDSPermission", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DeleteUserIdsDSPermission(ByVal Userid As Long) As UserInformation
        ' The reply is cast to UserInformation, not to a permission type. Code that expects a
        ' DataSourcePermInformation back from this operation will fail at this cast.
        Dim results() As Object = Me.Invoke("DeleteUserIdsDSPermission", New Object() {Userid})
        ' A missing value yields Nothing.
        Return CType(results(0),UserInformation)
    End Function
    
    '''<remarks/>
    Public Overloads Sub DeleteUserIdsDSPermissionAsync(ByVal Userid As Long)
        ' Overload without a caller token.
        Me.DeleteUserIdsDSPermissionAsync(Userid, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeleteUserIdsDSPermissionAsync(ByVal Userid As Long, ByVal userState As Object)
        ' Creates the callback once for this operation.
        If (Me.DeleteUserIdsDSPermissionOperationCompleted Is Nothing) Then
            Me.DeleteUserIdsDSPermissionOperationCompleted = AddressOf Me.OnDeleteUserIdsDSPermissionOperationCompleted
        End If
        ' Starts the permission removal for the given user without blocking.
        Me.InvokeAsync("DeleteUserIdsDSPermission", New Object() {Userid}, Me.DeleteUserIdsDSPermissionOperationCompleted, userState)
    End Sub
    
    Private Sub OnDeleteUserIdsDSPermissionOperationCompleted(ByVal arg As Object)
        ' The removal result is dropped if no handler is attached.
        If (Not (Me.DeleteUserIdsDSPermissionCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises the completion event with the UserInformation reply inside the results.
            RaiseEvent DeleteUserIdsDSPermissionCompleted(Me, New DeleteUserIdsDSPermissionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetUserDataSourceListByID", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetUserDataSourceListByID(ByVal Userid As Long) As DataSourcePermInformation
        ' A single DataSourcePermInformation is returned, not an array, so whatever list the
        ' server sends must be carried inside that one object.
        Dim results() As Object = Me.Invoke("GetUserDataSourceListByID", New Object() {Userid})
        ' Casts element 0 to the permission type, giving Nothing when the reply has no value.
        Return CType(results(0),DataSourcePermInformation)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetUserDataSourceListByIDAsync(ByVal Userid As Long)
        ' Passes Nothing as userState.
        Me.GetUserDataSourceListByIDAsync(Userid, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetUserDataSourceListByIDAsync(ByVal Userid As Long, ByVal userState As Object)
        ' Creates the lookup callback the first time it is needed.
        If (Me.GetUserDataSourceListByIDOperationCompleted Is Nothing) Then
            Me.GetUserDataSourceListByIDOperationCompleted = AddressOf Me.OnGetUserDataSourceListByIDOperationCompleted
        End If
        ' One-element request, the same as the synchronous lookup.
        Me.InvokeAsync("GetUserDataSourceListByID", New Object() {Userid}, Me.GetUserDataSourceListByIDOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetUserDataSourceListByIDOperationCompleted(ByVal arg As Object)
        ' The lookup result is discarded if nothing is listening.
        If (Not (Me.GetUserDataSourceListByIDCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises the lookup completion event with the untouched results.
            RaiseEvent GetUserDataSourceListByIDCompleted(Me, New GetUserDataSourceListByIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDataSourceAccessPermission", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetDataSourceAccessPermission(ByVal UserId As Long, ByVal DsId As Long) As Boolean
        ' User id comes first and data source id second, the reverse of
        ' UpdateDataSourcePermRecord. GetDataSourceAccessPermission(12, 7) sends {12L, 7L}.
        Dim results() As Object = Me.Invoke("GetDataSourceAccessPermission", New Object() {UserId, DsId})
        ' A reply with no value becomes False after the cast, which a caller cannot tell apart
        ' from access being refused.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetDataSourceAccessPermissionAsync(ByVal UserId As Long, ByVal DsId As Long)
        ' Forwards both ids with no userState.
        Me.GetDataSourceAccessPermissionAsync(UserId, DsId, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetDataSourceAccessPermissionAsync(ByVal UserId As Long, ByVal DsId As Long, ByVal userState As Object)
        ' Creates the access-check callback once.
        If (Me.GetDataSourceAccessPermissionOperationCompleted Is Nothing) Then
            Me.GetDataSourceAccessPermissionOperationCompleted = AddressOf Me.OnGetDataSourceAccessPermissionOperationCompleted
        End If
        ' Async access check with the same argument order as the synchronous form.
        Me.InvokeAsync("GetDataSourceAccessPermission", New Object() {UserId, DsId}, Me.GetDataSourceAccessPermissionOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetDataSourceAccessPermissionOperationCompleted(ByVal arg As Object)
        ' Without a handler, the access answer is never delivered.
        If (Not (Me.GetDataSourceAccessPermissionCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises the access-check event with the Boolean reply in the results.
            RaiseEvent GetDataSourceAccessPermissionCompleted(Me, New GetDataSourceAccessPermissionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetEarliestLatestDates", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetEarliestLatestDates(ByVal dsID As Long, ByVal strSequenec As String) As Date()
        ' In wrapped style the parameter name strSequenec is also the XML element name, so it must
        ' keep this exact spelling to match what the service expects.
        Dim results() As Object = Me.Invoke("GetEarliestLatestDates", New Object() {dsID, strSequenec})
        ' Returns the reply as a Date array. Its length and the order of its entries are set by
        ' the service, and an empty reply gives Nothing.
        Return CType(results(0),Date())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetEarliestLatestDatesAsync(ByVal dsID As Long, ByVal strSequenec As String)
        ' Forwards the data set id and the string with no userState.
        Me.GetEarliestLatestDatesAsync(dsID, strSequenec, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetEarliestLatestDatesAsync(ByVal dsID As Long, ByVal strSequenec As String, ByVal userState As Object)
        ' Creates the date callback on the first async call.
        If (Me.GetEarliestLatestDatesOperationCompleted Is Nothing) Then
            Me.GetEarliestLatestDatesOperationCompleted = AddressOf Me.OnGetEarliestLatestDatesOperationCompleted
        End If
        ' Sends the same {dsID, strSequenec} pair as the synchronous call.
        Me.InvokeAsync("GetEarliestLatestDates", New Object() {dsID, strSequenec}, Me.GetEarliestLatestDatesOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetEarliestLatestDatesOperationCompleted(ByVal arg As Object)
        ' The dates are dropped if no handler is attached.
        If (Not (Me.GetEarliestLatestDatesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises GetEarliestLatestDatesCompleted with the date array inside the results.
            RaiseEvent GetEarliestLatestDatesCompleted(Me, New GetEarliestLatestDatesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetSampleDates", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSampleDates(ByVal dsID As Long) As Date()
        ' Blocks the calling thread until the service replies, sending only the data set id as
        ' {dsID}.
        Dim results() As Object = Me.Invoke("GetSampleDates", New Object() {dsID})
        ' Casts the reply to a Date array, which is Nothing when the service returns no value.
        Return CType(results(0),Date())
    End Function
    
End Class
