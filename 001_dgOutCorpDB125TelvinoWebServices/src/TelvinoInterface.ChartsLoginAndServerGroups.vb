' Wraps the remote SOAP operations of one web service so that application code can call them like
' local methods. The operations cover chart data queries, message text lookups, a data import, a
' record deletion, a station e-mail, two login forms and server group listing and setup. Each
' operation is a blocking function that sends its arguments through the inherited Invoke and casts
' the first returned value. Each also has two Async overloads that share a completion callback,
' created on first use, which wraps the outcome in an event-args object and raises a Completed
' event, but only when a handler is attached. The synchronous and asynchronous forms of one
' operation send the same operation name and argument order, so they must be changed together.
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
    ''' Receives the completion notice that InvokeAsync posts for the UpdateQDMMessage operation and
    ''' forwards it to subscribers. Every other operation below repeats this shape with its own
    ''' event and args type.
    ''' </summary>
    Private Sub OnUpdateQDMMessageOperationCompleted(ByVal arg As Object)
        ' UpdateQDMMessageCompletedEvent is the hidden backing field that Visual Basic creates for
        ' the UpdateQDMMessageCompleted event. It is Nothing while no handler is attached, so with
        ' no subscribers the reply is dropped without building an args object.
        If (Not (Me.UpdateQDMMessageCompletedEvent) Is Nothing) Then
            ' The argument arrives typed as Object because InvokeAsync delivers it through a
            ' SendOrPostCallback. The cast recovers Results, Error, Cancelled and UserState. A
            ' failure of the remote call shows up in Error rather than being thrown here.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raised on the synchronization context captured when InvokeAsync started, so for a
            ' call started on a UI thread the handlers run back on that thread.
            RaiseEvent UpdateQDMMessageCompleted(Me, New UpdateQDMMessageCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The first attribute value becomes the SOAPAction header. With Literal use and Wrapped style,
    ''' the arguments are written as child elements of a GetChartData element in the request
    ''' namespace, each named after its parameter. Renaming a parameter here, endDataTime included,
    ''' changes the element name the server reads.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetChartData", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetChartData(ByVal stDateTime As Date, ByVal endDataTime As Date, ByVal iTopCount As Integer) As QDMWebChartInformation()
        ' Invoke blocks the calling thread until the reply arrives. It throws SoapException when
        ' the server returns a fault and WebException on a transport failure. The array is
        ' serialized by position against the parameter list, so GetChartData(start, end, 10) sends
        ' 10 as the iTopCount element.
        Dim results() As Object = Me.Invoke("GetChartData", New Object() {stDateTime, endDataTime, iTopCount})
        ' results(0) holds the deserialized return element; later slots would hold ByRef
        ' parameters, and this method has none. An array result may come back as Nothing rather
        ' than as an empty array, so callers should handle both.
        Return CType(results(0),QDMWebChartInformation())
    End Function
    
    ''' <summary>
    ''' Starts the call with no user state. The chart array then arrives only through the
    ''' GetChartDataCompleted event, never as a return value.
    ''' </summary>
    Public Overloads Sub GetChartDataAsync(ByVal stDateTime As Date, ByVal endDataTime As Date, ByVal iTopCount As Integer)
        ' With Nothing as the state, this call cannot later be singled out by state object with
        ' CancelAsync.
        Me.GetChartDataAsync(stDateTime, endDataTime, iTopCount, Nothing)
    End Sub
    
    ''' <summary>
    ''' Returns as soon as the request is started. userState is handed back unchanged in the
    ''' completion event args, so a handler can match replies to requests. A non-Nothing userState
    ''' must differ from that of every call still pending on this instance, or InvokeAsync throws
    ''' ArgumentException.
    ''' </summary>
    Public Overloads Sub GetChartDataAsync(ByVal stDateTime As Date, ByVal endDataTime As Date, ByVal iTopCount As Integer, ByVal userState As Object)
        ' The callback delegate is created on the first call and kept in the field, so later calls
        ' reuse that one delegate.
        If (Me.GetChartDataOperationCompleted Is Nothing) Then
            ' AddressOf binds to this instance, so completions raise events on the same proxy
            ' object that started the call.
            Me.GetChartDataOperationCompleted = AddressOf Me.OnGetChartDataOperationCompleted
        End If
        ' The argument order must match the synchronous GetChartData call, because both send the
        ' same operation name and the server reads the elements the same way.
        Me.InvokeAsync("GetChartData", New Object() {stDateTime, endDataTime, iTopCount}, Me.GetChartDataOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs once for each GetChartDataAsync call that finishes, fails or is cancelled.
    ''' </summary>
    Private Sub OnGetChartDataOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetChartDataCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The args object receives the raw Results array. A handler should check Error and
            ' Cancelled before using the chart array inside it.
            RaiseEvent GetChartDataCompleted(Me, New GetChartDataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Takes the same dates as GetChartData but no top count, so only two child elements are
    ''' written into the GetRealChartData request.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetRealChartData", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetRealChartData(ByVal stDateTime As Date, ByVal endDataTime As Date) As QDMWebChartInformation()
        ' Both Date values are serialized as xs:dateTime. The time zone marker written with each
        ' value follows that Date's Kind, so the same clock reading can arrive differently from
        ' Local, Utc or Unspecified values.
        Dim results() As Object = Me.Invoke("GetRealChartData", New Object() {stDateTime, endDataTime})
        Return CType(results(0),QDMWebChartInformation())
    End Function
    
    ''' <summary>
    ''' Starts the call with no user state; the reply arrives through GetRealChartDataCompleted.
    ''' </summary>
    Public Overloads Sub GetRealChartDataAsync(ByVal stDateTime As Date, ByVal endDataTime As Date)
        Me.GetRealChartDataAsync(stDateTime, endDataTime, Nothing)
    End Sub
    
    ''' <summary>
    ''' Uses its own completion field, separate from the one used by GetChartData, so completion
    ''' events for the two operations do not cross even when both are pending at once.
    ''' </summary>
    Public Overloads Sub GetRealChartDataAsync(ByVal stDateTime As Date, ByVal endDataTime As Date, ByVal userState As Object)
        If (Me.GetRealChartDataOperationCompleted Is Nothing) Then
            Me.GetRealChartDataOperationCompleted = AddressOf Me.OnGetRealChartDataOperationCompleted
        End If
        ' Sends the same two elements, in the same order, as the blocking GetRealChartData.
        Me.InvokeAsync("GetRealChartData", New Object() {stDateTime, endDataTime}, Me.GetRealChartDataOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetRealChartDataOperationCompleted(ByVal arg As Object)
        ' The check again skips all work when no handler is attached to GetRealChartDataCompleted.
        If (Not (Me.GetRealChartDataCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetRealChartDataCompleted(Me, New GetRealChartDataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Takes the same three arguments as GetChartData and returns the same array type. The request
    ''' is told apart only by its GetApLogSessionChartData action and wrapper element.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetApLogSessionChartData", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetApLogSessionChartData(ByVal stDateTime As Date, ByVal endDataTime As Date, ByVal iTopCount As Integer) As QDMWebChartInformation()
        ' The three values are serialized by position, so stDateTime, endDataTime and iTopCount
        ' must stay in this order to match the parameters.
        Dim results() As Object = Me.Invoke("GetApLogSessionChartData", New Object() {stDateTime, endDataTime, iTopCount})
        Return CType(results(0),QDMWebChartInformation())
    End Function
    
    Public Overloads Sub GetApLogSessionChartDataAsync(ByVal stDateTime As Date, ByVal endDataTime As Date, ByVal iTopCount As Integer)
        Me.GetApLogSessionChartDataAsync(stDateTime, endDataTime, iTopCount, Nothing)
    End Sub
    
    ''' <summary>
    ''' A second call with the same non-Nothing userState is rejected while the first is still
    ''' pending; a handler can tell calls that use different states apart through UserState.
    ''' </summary>
    Public Overloads Sub GetApLogSessionChartDataAsync(ByVal stDateTime As Date, ByVal endDataTime As Date, ByVal iTopCount As Integer, ByVal userState As Object)
        If (Me.GetApLogSessionChartDataOperationCompleted Is Nothing) Then
            Me.GetApLogSessionChartDataOperationCompleted = AddressOf Me.OnGetApLogSessionChartDataOperationCompleted
        End If
        Me.InvokeAsync("GetApLogSessionChartData", New Object() {stDateTime, endDataTime, iTopCount}, Me.GetApLogSessionChartDataOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetApLogSessionChartDataOperationCompleted(ByVal arg As Object)
        ' The args object is built only when a handler is subscribed to
        ' GetApLogSessionChartDataCompleted.
        If (Not (Me.GetApLogSessionChartDataCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetApLogSessionChartDataCompleted(Me, New GetApLogSessionChartDataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The Long parameter is written as xs:long, so inspID keeps its full 64-bit range on the wire.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetJSNSCountByDataSetID", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetJSNSCountByDataSetID(ByVal inspID As Long) As Integer
        Dim results() As Object = Me.Invoke("GetJSNSCountByDataSetID", New Object() {inspID})
        ' The cast unboxes the value returned by the deserializer. If results(0) were Nothing,
        ' Visual Basic would convert it to 0 rather than throw.
        Return CType(results(0),Integer)
    End Function
    
    Public Overloads Sub GetJSNSCountByDataSetIDAsync(ByVal inspID As Long)
        Me.GetJSNSCountByDataSetIDAsync(inspID, Nothing)
    End Sub
    
    ''' <summary>
    ''' Starts GetJSNSCountByDataSetID without blocking; the count is read later from the completion
    ''' event args.
    ''' </summary>
    Public Overloads Sub GetJSNSCountByDataSetIDAsync(ByVal inspID As Long, ByVal userState As Object)
        If (Me.GetJSNSCountByDataSetIDOperationCompleted Is Nothing) Then
            Me.GetJSNSCountByDataSetIDOperationCompleted = AddressOf Me.OnGetJSNSCountByDataSetIDOperationCompleted
        End If
        Me.InvokeAsync("GetJSNSCountByDataSetID", New Object() {inspID}, Me.GetJSNSCountByDataSetIDOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetJSNSCountByDataSetIDOperationCompleted(ByVal arg As Object)
        ' A reply that arrives after all handlers have been removed is discarded here.
        If (Not (Me.GetJSNSCountByDataSetIDCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetJSNSCountByDataSetIDCompleted(Me, New GetJSNSCountByDataSetIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Three separate elements are sent, with strData as XML-escaped text, so characters such as
    ''' &lt; and &amp; reach the server as the original text.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/QDMImportDataService", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function QDMImportDataService(ByVal lDatasetID As Long, ByVal strJSNName As String, ByVal strData As String) As String
        Dim results() As Object = Me.Invoke("QDMImportDataService", New Object() {lDatasetID, strJSNName, strData})
        ' The reply is returned as a plain String; this class does not parse or check it.
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub QDMImportDataServiceAsync(ByVal lDatasetID As Long, ByVal strJSNName As String, ByVal strData As String)
        Me.QDMImportDataServiceAsync(lDatasetID, strJSNName, strData, Nothing)
    End Sub
    
    ''' <summary>
    ''' The import is started and this method returns before the server has handled strData. Its
    ''' outcome, or the error, is seen only in QDMImportDataServiceCompleted.
    ''' </summary>
    Public Overloads Sub QDMImportDataServiceAsync(ByVal lDatasetID As Long, ByVal strJSNName As String, ByVal strData As String, ByVal userState As Object)
        If (Me.QDMImportDataServiceOperationCompleted Is Nothing) Then
            Me.QDMImportDataServiceOperationCompleted = AddressOf Me.OnQDMImportDataServiceOperationCompleted
        End If
        Me.InvokeAsync("QDMImportDataService", New Object() {lDatasetID, strJSNName, strData}, Me.QDMImportDataServiceOperationCompleted, userState)
    End Sub
    
    Private Sub OnQDMImportDataServiceOperationCompleted(ByVal arg As Object)
        ' The args object is built only when a handler is subscribed to
        ' QDMImportDataServiceCompleted.
        If (Not (Me.QDMImportDataServiceCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent QDMImportDataServiceCompleted(Me, New QDMImportDataServiceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The four scalar parameters become four sibling elements. A string argument that is Nothing
    ''' is left out of the request instead of being sent as an empty element.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetQDMMessageByIDs", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetQDMMessageByIDs(ByVal iGroupID As Integer, ByVal iModuleID As Integer, ByVal strKey As String, ByVal strLang As String) As String
        Dim results() As Object = Me.Invoke("GetQDMMessageByIDs", New Object() {iGroupID, iModuleID, strKey, strLang})
        ' Returns the message text from the reply as a String, without further processing.
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub GetQDMMessageByIDsAsync(ByVal iGroupID As Integer, ByVal iModuleID As Integer, ByVal strKey As String, ByVal strLang As String)
        Me.GetQDMMessageByIDsAsync(iGroupID, iModuleID, strKey, strLang, Nothing)
    End Sub
    
    ''' <summary>
    ''' The four lookup values and userState are passed straight through; the text arrives in
    ''' GetQDMMessageByIDsCompleted.
    ''' </summary>
    Public Overloads Sub GetQDMMessageByIDsAsync(ByVal iGroupID As Integer, ByVal iModuleID As Integer, ByVal strKey As String, ByVal strLang As String, ByVal userState As Object)
        If (Me.GetQDMMessageByIDsOperationCompleted Is Nothing) Then
            Me.GetQDMMessageByIDsOperationCompleted = AddressOf Me.OnGetQDMMessageByIDsOperationCompleted
        End If
        Me.InvokeAsync("GetQDMMessageByIDs", New Object() {iGroupID, iModuleID, strKey, strLang}, Me.GetQDMMessageByIDsOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetQDMMessageByIDsOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetQDMMessageByIDsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetQDMMessageByIDsCompleted(Me, New GetQDMMessageByIDsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Has the same parameters and return type as GetQDMMessageByIDs. Calling one in place of the
    ''' other compiles, but reaches the other server operation.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetMenuMessageByIDs", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetMenuMessageByIDs(ByVal iGroupID As Integer, ByVal iModuleID As Integer, ByVal strKey As String, ByVal strLang As String) As String
        ' The order of the four values is fixed by the parameter list; iGroupID and iModuleID are
        ' both Integer, so swapping them is not caught by the compiler.
        Dim results() As Object = Me.Invoke("GetMenuMessageByIDs", New Object() {iGroupID, iModuleID, strKey, strLang})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub GetMenuMessageByIDsAsync(ByVal iGroupID As Integer, ByVal iModuleID As Integer, ByVal strKey As String, ByVal strLang As String)
        Me.GetMenuMessageByIDsAsync(iGroupID, iModuleID, strKey, strLang, Nothing)
    End Sub
    
    ''' <summary>
    ''' Uses its own completion field, so its results never appear in the GetQDMMessageByIDs event.
    ''' </summary>
    Public Overloads Sub GetMenuMessageByIDsAsync(ByVal iGroupID As Integer, ByVal iModuleID As Integer, ByVal strKey As String, ByVal strLang As String, ByVal userState As Object)
        If (Me.GetMenuMessageByIDsOperationCompleted Is Nothing) Then
            Me.GetMenuMessageByIDsOperationCompleted = AddressOf Me.OnGetMenuMessageByIDsOperationCompleted
        End If
        Me.InvokeAsync("GetMenuMessageByIDs", New Object() {iGroupID, iModuleID, strKey, strLang}, Me.GetMenuMessageByIDsOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetMenuMessageByIDsOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetMenuMessageByIDsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetMenuMessageByIDsCompleted(Me, New GetMenuMessageByIDsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The operation name DeleteBussinesRecordPermanently appears in the SOAPAction and in the
    ''' wrapper element, so it must match the server's spelling exactly. The reply is deserialized
    ''' into a BusUnitInformation.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteBussinesRecordPermanently", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DeleteBussinesRecordPermanently(ByVal buId As Long) As BusUnitInformation
        Dim results() As Object = Me.Invoke("DeleteBussinesRecordPermanently", New Object() {buId})
        ' A CType to a class type does not create an object, so if the reply has no result element
        ' the caller gets Nothing.
        Return CType(results(0),BusUnitInformation)
    End Function
    
    Public Overloads Sub DeleteBussinesRecordPermanentlyAsync(ByVal buId As Long)
        Me.DeleteBussinesRecordPermanentlyAsync(buId, Nothing)
    End Sub
    
    ''' <summary>
    ''' userState lets a handler of DeleteBussinesRecordPermanentlyCompleted tell which buId a reply
    ''' belongs to, since the args object does not otherwise carry the request arguments.
    ''' </summary>
    Public Overloads Sub DeleteBussinesRecordPermanentlyAsync(ByVal buId As Long, ByVal userState As Object)
        If (Me.DeleteBussinesRecordPermanentlyOperationCompleted Is Nothing) Then
            Me.DeleteBussinesRecordPermanentlyOperationCompleted = AddressOf Me.OnDeleteBussinesRecordPermanentlyOperationCompleted
        End If
        Me.InvokeAsync("DeleteBussinesRecordPermanently", New Object() {buId}, Me.DeleteBussinesRecordPermanentlyOperationCompleted, userState)
    End Sub
    
    Private Sub OnDeleteBussinesRecordPermanentlyOperationCompleted(ByVal arg As Object)
        ' Handlers attached after the reply has arrived never see that reply.
        If (Not (Me.DeleteBussinesRecordPermanentlyCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent DeleteBussinesRecordPermanentlyCompleted(Me, New DeleteBussinesRecordPermanentlyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Six arguments, two Integers and then four Strings, are sent in exactly this order. Swapping
    ''' senderEmail and senderName still compiles, because both are String, but changes what the
    ''' server receives.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetStationMessageEMail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SetStationMessageEMail(ByVal iStationID As Integer, ByVal iTemplateID As Integer, ByVal strSubject As String, ByVal strStationMessage As String, ByVal senderEmail As String, ByVal senderName As String) As String
        ' The values are serialized by position to match the parameters, so this array must follow
        ' the signature exactly.
        Dim results() As Object = Me.Invoke("SetStationMessageEMail", New Object() {iStationID, iTemplateID, strSubject, strStationMessage, senderEmail, senderName})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub SetStationMessageEMailAsync(ByVal iStationID As Integer, ByVal iTemplateID As Integer, ByVal strSubject As String, ByVal strStationMessage As String, ByVal senderEmail As String, ByVal senderName As String)
        Me.SetStationMessageEMailAsync(iStationID, iTemplateID, strSubject, strStationMessage, senderEmail, senderName, Nothing)
    End Sub
    
    ''' <summary>
    ''' The seventh argument is userState and is not sent to the server; it is only handed back in
    ''' SetStationMessageEMailCompleted.
    ''' </summary>
    Public Overloads Sub SetStationMessageEMailAsync(ByVal iStationID As Integer, ByVal iTemplateID As Integer, ByVal strSubject As String, ByVal strStationMessage As String, ByVal senderEmail As String, ByVal senderName As String, ByVal userState As Object)
        If (Me.SetStationMessageEMailOperationCompleted Is Nothing) Then
            Me.SetStationMessageEMailOperationCompleted = AddressOf Me.OnSetStationMessageEMailOperationCompleted
        End If
        Me.InvokeAsync("SetStationMessageEMail", New Object() {iStationID, iTemplateID, strSubject, strStationMessage, senderEmail, senderName}, Me.SetStationMessageEMailOperationCompleted, userState)
    End Sub
    
    Private Sub OnSetStationMessageEMailOperationCompleted(ByVal arg As Object)
        If (Not (Me.SetStationMessageEMailCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SetStationMessageEMailCompleted(Me, New SetStationMessageEMailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' userId and password travel as plain XML text elements in the SOAP body. Their transport is
    ''' whatever the scheme of the proxy's Url provides.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AuthenticatedUserLogin", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function AuthenticatedUserLogin(ByVal userId As String, ByVal password As String) As DCSUserInformation
        Dim results() As Object = Me.Invoke("AuthenticatedUserLogin", New Object() {userId, password})
        ' Returns the DCSUserInformation that XmlSerializer builds from the reply; this class does
        ' no checking of its contents.
        Return CType(results(0),DCSUserInformation)
    End Function
    
    Public Overloads Sub AuthenticatedUserLoginAsync(ByVal userId As String, ByVal password As String)
        Me.AuthenticatedUserLoginAsync(userId, password, Nothing)
    End Sub
    
    ''' <summary>
    ''' The login is started without blocking; the user information arrives in
    ''' AuthenticatedUserLoginCompleted.
    ''' </summary>
    Public Overloads Sub AuthenticatedUserLoginAsync(ByVal userId As String, ByVal password As String, ByVal userState As Object)
        If (Me.AuthenticatedUserLoginOperationCompleted Is Nothing) Then
            Me.AuthenticatedUserLoginOperationCompleted = AddressOf Me.OnAuthenticatedUserLoginOperationCompleted
        End If
        Me.InvokeAsync("AuthenticatedUserLogin", New Object() {userId, password}, Me.AuthenticatedUserLoginOperationCompleted, userState)
    End Sub
    
    Private Sub OnAuthenticatedUserLoginOperationCompleted(ByVal arg As Object)
        If (Not (Me.AuthenticatedUserLoginCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent AuthenticatedUserLoginCompleted(Me, New AuthenticatedUserLoginCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Has the same signature and return type as AuthenticatedUserLogin. Both arguments are sent
    ''' exactly as passed; this class transforms neither of them.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AuthenticatedEncodedUserLogin", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function AuthenticatedEncodedUserLogin(ByVal userId As String, ByVal password As String) As DCSUserInformation
        Dim results() As Object = Me.Invoke("AuthenticatedEncodedUserLogin", New Object() {userId, password})
        Return CType(results(0),DCSUserInformation)
    End Function
    
    Public Overloads Sub AuthenticatedEncodedUserLoginAsync(ByVal userId As String, ByVal password As String)
        Me.AuthenticatedEncodedUserLoginAsync(userId, password, Nothing)
    End Sub
    
    ''' <summary>
    ''' Uses its own completion field, so replies for this login never raise the
    ''' AuthenticatedUserLoginCompleted event.
    ''' </summary>
    Public Overloads Sub AuthenticatedEncodedUserLoginAsync(ByVal userId As String, ByVal password As String, ByVal userState As Object)
        If (Me.AuthenticatedEncodedUserLoginOperationCompleted Is Nothing) Then
            Me.AuthenticatedEncodedUserLoginOperationCompleted = AddressOf Me.OnAuthenticatedEncodedUserLoginOperationCompleted
        End If
        Me.InvokeAsync("AuthenticatedEncodedUserLogin", New Object() {userId, password}, Me.AuthenticatedEncodedUserLoginOperationCompleted, userState)
    End Sub
    
    Private Sub OnAuthenticatedEncodedUserLoginOperationCompleted(ByVal arg As Object)
        If (Not (Me.AuthenticatedEncodedUserLoginCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent AuthenticatedEncodedUserLoginCompleted(Me, New AuthenticatedEncodedUserLoginCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' iType, param1 and strParam come after the three arguments shared with GetChartData. The
    ''' three Integers sit next to each other, so a swapped argument is not caught by the compiler.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetChartDataByType", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetChartDataByType(ByVal stDateTime As Date, ByVal endDataTime As Date, ByVal iTopCount As Integer, ByVal iType As Integer, ByVal param1 As Integer, ByVal strParam As String) As QDMWebChartInformation()
        ' Six values are serialized by position, so GetChartDataByType(a, b, 5, 2, 7, "x") sends 5
        ' as iTopCount, 2 as iType and 7 as param1.
        Dim results() As Object = Me.Invoke("GetChartDataByType", New Object() {stDateTime, endDataTime, iTopCount, iType, param1, strParam})
        Return CType(results(0),QDMWebChartInformation())
    End Function
    
    Public Overloads Sub GetChartDataByTypeAsync(ByVal stDateTime As Date, ByVal endDataTime As Date, ByVal iTopCount As Integer, ByVal iType As Integer, ByVal param1 As Integer, ByVal strParam As String)
        Me.GetChartDataByTypeAsync(stDateTime, endDataTime, iTopCount, iType, param1, strParam, Nothing)
    End Sub
    
    ''' <summary>
    ''' The same six elements are sent as in the blocking call, plus a userState that stays on the
    ''' client.
    ''' </summary>
    Public Overloads Sub GetChartDataByTypeAsync(ByVal stDateTime As Date, ByVal endDataTime As Date, ByVal iTopCount As Integer, ByVal iType As Integer, ByVal param1 As Integer, ByVal strParam As String, ByVal userState As Object)
        If (Me.GetChartDataByTypeOperationCompleted Is Nothing) Then
            Me.GetChartDataByTypeOperationCompleted = AddressOf Me.OnGetChartDataByTypeOperationCompleted
        End If
        Me.InvokeAsync("GetChartDataByType", New Object() {stDateTime, endDataTime, iTopCount, iType, param1, strParam}, Me.GetChartDataByTypeOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetChartDataByTypeOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetChartDataByTypeCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetChartDataByTypeCompleted(Me, New GetChartDataByTypeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' iGroupId is written as an element named iGroupId. It differs in case from the iGroupID used
    ''' by the message lookups, and XML element names are case-sensitive.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ServerGroupList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ServerGroupList(ByVal iGroupId As Integer) As ServerGroupInformation()
        Dim results() As Object = Me.Invoke("ServerGroupList", New Object() {iGroupId})
        ' The cast expects an array of ServerGroupInformation; callers should treat a Nothing
        ' result and an empty array alike.
        Return CType(results(0),ServerGroupInformation())
    End Function
    
    Public Overloads Sub ServerGroupListAsync(ByVal iGroupId As Integer)
        Me.ServerGroupListAsync(iGroupId, Nothing)
    End Sub
    
    Public Overloads Sub ServerGroupListAsync(ByVal iGroupId As Integer, ByVal userState As Object)
        If (Me.ServerGroupListOperationCompleted Is Nothing) Then
            Me.ServerGroupListOperationCompleted = AddressOf Me.OnServerGroupListOperationCompleted
        End If
        Me.InvokeAsync("ServerGroupList", New Object() {iGroupId}, Me.ServerGroupListOperationCompleted, userState)
    End Sub
    
    Private Sub OnServerGroupListOperationCompleted(ByVal arg As Object)
        If (Not (Me.ServerGroupListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ServerGroupListCompleted(Me, New ServerGroupListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Has the same argument and return type as ServerGroupList and is told apart only by its
    ''' action and wrapper element.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ServerGroupAllocatedList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ServerGroupAllocatedList(ByVal iGroupId As Integer) As ServerGroupInformation()
        Dim results() As Object = Me.Invoke("ServerGroupAllocatedList", New Object() {iGroupId})
        Return CType(results(0),ServerGroupInformation())
    End Function
    
    Public Overloads Sub ServerGroupAllocatedListAsync(ByVal iGroupId As Integer)
        Me.ServerGroupAllocatedListAsync(iGroupId, Nothing)
    End Sub
    
    ''' <summary>
    ''' Pending calls to ServerGroupList and to this operation have separate callbacks and events,
    ''' so both can run at once.
    ''' </summary>
    Public Overloads Sub ServerGroupAllocatedListAsync(ByVal iGroupId As Integer, ByVal userState As Object)
        If (Me.ServerGroupAllocatedListOperationCompleted Is Nothing) Then
            Me.ServerGroupAllocatedListOperationCompleted = AddressOf Me.OnServerGroupAllocatedListOperationCompleted
        End If
        Me.InvokeAsync("ServerGroupAllocatedList", New Object() {iGroupId}, Me.ServerGroupAllocatedListOperationCompleted, userState)
    End Sub
    
    Private Sub OnServerGroupAllocatedListOperationCompleted(ByVal arg As Object)
        If (Not (Me.ServerGroupAllocatedListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ServerGroupAllocatedListCompleted(Me, New ServerGroupAllocatedListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ServerGroupSetup", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ServerGroupSetup(ByVal objServerGroup As TelvinoServerGroup) As Boolean
        ' objServerGroup is written by XmlSerializer from the public fields and properties of
        ' TelvinoServerGroup. Members it cannot serialize do not reach the server.
        Dim results() As Object = Me.Invoke("ServerGroupSetup", New Object() {objServerGroup})
        ' CType of Nothing to Boolean gives False in Visual Basic, so a missing value in the reply
        ' would read as False.
        Return CType(results(0),Boolean)
    End Function
    
    Public Overloads Sub ServerGroupSetupAsync(ByVal objServerGroup As TelvinoServerGroup)
        Me.ServerGroupSetupAsync(objServerGroup, Nothing)
    End Sub
    
    ''' <summary>
    ''' The object is serialized when the request is built, so changes made to objServerGroup after
    ''' this call has started may or may not be sent.
    ''' </summary>
    Public Overloads Sub ServerGroupSetupAsync(ByVal objServerGroup As TelvinoServerGroup, ByVal userState As Object)
        If (Me.ServerGroupSetupOperationCompleted Is Nothing) Then
            Me.ServerGroupSetupOperationCompleted = AddressOf Me.OnServerGroupSetupOperationCompleted
        End If
        Me.InvokeAsync("ServerGroupSetup", New Object() {objServerGroup}, Me.ServerGroupSetupOperationCompleted, userState)
    End Sub
    
    Private Sub OnServerGroupSetupOperationCompleted(ByVal arg As Object)
        ' The args object is built only when a handler is subscribed to ServerGroupSetupCompleted.
        If (Not (Me.ServerGroupSetupCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The Boolean result travels inside the Results array; handlers should check Error and
            ' Cancelled before reading it.
            RaiseEvent ServerGroupSetupCompleted(Me, New ServerGroupSetupCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
