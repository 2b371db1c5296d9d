' Exposes remote SOAP operations as methods on the TelvinoInterface client proxy: user sessions,
' group server entries, data-set and summary reports, station e-mail messages, and error codes.
' Each operation has three parts. A blocking method packs its arguments into an object array,
' passes them to the inherited Invoke call and casts the first returned element to the declared
' type. A pair of Async overloads start the same request without waiting. A private callback turns
' the library's completion data into a typed Completed event. The async path for each operation
' shares a cached callback delegate field and a Completed event between those members.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class TelvinoInterface
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Document/literal wrapped binding. The request body is one element named after the operation
    ''' in the tempuri.org namespace, each argument becomes a child element, and the first string
    ''' becomes the SOAPAction header. If any of these values changes, the request no longer matches
    ''' what the service expects.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteGroupServersEntry", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DeleteGroupServersEntry(ByVal iServerID As Integer) As Boolean
        ' Invoke finds this method by the name string "DeleteGroupServersEntry" and reads its
        ' attribute and parameters. It serializes the array elements against those parameters in
        ' order, posts the request and blocks until the reply arrives. A SOAP fault or transport
        ' failure is thrown from here rather than returned.
        Dim results() As Object = Me.Invoke("DeleteGroupServersEntry", New Object() {iServerID})
        ' Element 0 of the results array is the deserialized return value. Out parameters would
        ' follow it, but this operation has none. CType unboxes the value to Boolean.
        Return CType(results(0),Boolean)
    End Function
    
    ''' <summary>
    ''' Passes Nothing as the user state. Handlers then cannot tell this call apart from other calls
    ''' started the same way.
    ''' </summary>
    Public Overloads Sub DeleteGroupServersEntryAsync(ByVal iServerID As Integer)
        Me.DeleteGroupServersEntryAsync(iServerID, Nothing)
    End Sub
    
    ''' <summary>
    ''' Returns at once, so the outcome arrives only through the DeleteGroupServersEntryCompleted
    ''' event. A non-Nothing userState is handed back in the event arguments. It is the key the
    ''' library uses for pending calls, so it must differ from the state of any call of this proxy
    ''' still running, or InvokeAsync throws.
    ''' </summary>
    Public Overloads Sub DeleteGroupServersEntryAsync(ByVal iServerID As Integer, ByVal userState As Object)
        ' Creates the completion delegate on the first async call and reuses it for later ones.
        ' Repeated calls therefore do not build a new delegate each time.
        If (Me.DeleteGroupServersEntryOperationCompleted Is Nothing) Then
            Me.DeleteGroupServersEntryOperationCompleted = AddressOf Me.OnDeleteGroupServersEntryOperationCompleted
        End If
        ' The name string again selects the blocking method's SOAP metadata. The library captures
        ' the caller's synchronization context, so the callback below runs in that context, for
        ' example on the UI thread that started the call.
        Me.InvokeAsync("DeleteGroupServersEntry", New Object() {iServerID}, Me.DeleteGroupServersEntryOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Receives the library's InvokeCompletedEventArgs typed as Object and re-raises it as this
    ''' operation's own event type.
    ''' </summary>
    Private Sub OnDeleteGroupServersEntryOperationCompleted(ByVal arg As Object)
        ' Tests the event's backing delegate, which is Nothing while no handler is attached. In
        ' that case the reply, including any error, is discarded without raising anything.
        If (Not (Me.DeleteGroupServersEntryCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Passes Results, Error, Cancelled and UserState through unchanged, so the handler
            ' decides how to treat a failed or cancelled call.
            RaiseEvent DeleteGroupServersEntryCompleted(Me, New DeleteGroupServersEntryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends one ActiveUserSessionsInformation object, serialized by XmlSerializer from its public
    ''' members, and gets back one of the same type.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetActiveUserSessions", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SetActiveUserSessions(ByVal objActiveUserSessionsInformation As ActiveUserSessionsInformation) As ActiveUserSessionsInformation
        Dim results() As Object = Me.Invoke("SetActiveUserSessions", New Object() {objActiveUserSessionsInformation})
        ' The returned instance is built fresh from the reply and is a different object from the
        ' argument. Any values the service changed must be read from this return value, not from
        ' the object passed in.
        Return CType(results(0),ActiveUserSessionsInformation)
    End Function
    
    Public Overloads Sub SetActiveUserSessionsAsync(ByVal objActiveUserSessionsInformation As ActiveUserSessionsInformation)
        Me.SetActiveUserSessionsAsync(objActiveUserSessionsInformation, Nothing)
    End Sub
    
    ''' <summary>
    ''' Same userState rules as the other async overloads: a non-Nothing state must not match one
    ''' still pending on this proxy.
    ''' </summary>
    Public Overloads Sub SetActiveUserSessionsAsync(ByVal objActiveUserSessionsInformation As ActiveUserSessionsInformation, ByVal userState As Object)
        If (Me.SetActiveUserSessionsOperationCompleted Is Nothing) Then
            Me.SetActiveUserSessionsOperationCompleted = AddressOf Me.OnSetActiveUserSessionsOperationCompleted
        End If
        ' The argument object is referenced from the array, not copied, so it should be left
        ' unchanged until the Completed event fires.
        Me.InvokeAsync("SetActiveUserSessions", New Object() {objActiveUserSessionsInformation}, Me.SetActiveUserSessionsOperationCompleted, userState)
    End Sub
    
    Private Sub OnSetActiveUserSessionsOperationCompleted(ByVal arg As Object)
        ' No handler attached means the session object returned by the service is dropped.
        If (Not (Me.SetActiveUserSessionsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SetActiveUserSessionsCompleted(Me, New SetActiveUserSessionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Takes the same session object type as SetActiveUserSessions but returns a Long instead of an
    ''' object.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/StopActiveUserSession", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function StopActiveUserSession(ByVal objActiveUserSessionsInformation As ActiveUserSessionsInformation) As Long
        Dim results() As Object = Me.Invoke("StopActiveUserSession", New Object() {objActiveUserSessionsInformation})
        ' The reply element is read as xs:long and unboxed here. The meaning of the number is not
        ' interpreted on this side.
        Return CType(results(0),Long)
    End Function
    
    Public Overloads Sub StopActiveUserSessionAsync(ByVal objActiveUserSessionsInformation As ActiveUserSessionsInformation)
        Me.StopActiveUserSessionAsync(objActiveUserSessionsInformation, Nothing)
    End Sub
    
    Public Overloads Sub StopActiveUserSessionAsync(ByVal objActiveUserSessionsInformation As ActiveUserSessionsInformation, ByVal userState As Object)
        If (Me.StopActiveUserSessionOperationCompleted Is Nothing) Then
            Me.StopActiveUserSessionOperationCompleted = AddressOf Me.OnStopActiveUserSessionOperationCompleted
        End If
        ' The callback delegate cached for this operation is separate from the one used by
        ' SetActiveUserSessions, so the two can be pending at the same time without mixing their
        ' events.
        Me.InvokeAsync("StopActiveUserSession", New Object() {objActiveUserSessionsInformation}, Me.StopActiveUserSessionOperationCompleted, userState)
    End Sub
    
    Private Sub OnStopActiveUserSessionOperationCompleted(ByVal arg As Object)
        If (Not (Me.StopActiveUserSessionCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The Long result reaches handlers through StopActiveUserSessionCompletedEventArgs,
            ' built from the same four library values.
            RaiseEvent StopActiveUserSessionCompleted(Me, New StopActiveUserSessionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends and receives the same object type as SetActiveUserSessions, but under its own
    ''' SOAPAction and wrapper element.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateActiveUserSessions", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdateActiveUserSessions(ByVal objActiveUserSessionsInformation As ActiveUserSessionsInformation) As ActiveUserSessionsInformation
        Dim results() As Object = Me.Invoke("UpdateActiveUserSessions", New Object() {objActiveUserSessionsInformation})
        ' If the response body carries no return element, XmlSerializer leaves the value Nothing,
        ' so callers should check before using the object.
        Return CType(results(0),ActiveUserSessionsInformation)
    End Function
    
    Public Overloads Sub UpdateActiveUserSessionsAsync(ByVal objActiveUserSessionsInformation As ActiveUserSessionsInformation)
        Me.UpdateActiveUserSessionsAsync(objActiveUserSessionsInformation, Nothing)
    End Sub
    
    Public Overloads Sub UpdateActiveUserSessionsAsync(ByVal objActiveUserSessionsInformation As ActiveUserSessionsInformation, ByVal userState As Object)
        If (Me.UpdateActiveUserSessionsOperationCompleted Is Nothing) Then
            Me.UpdateActiveUserSessionsOperationCompleted = AddressOf Me.OnUpdateActiveUserSessionsOperationCompleted
        End If
        ' Follows the same lazy-delegate and name-lookup pattern; the string must stay identical
        ' to the blocking method's name.
        Me.InvokeAsync("UpdateActiveUserSessions", New Object() {objActiveUserSessionsInformation}, Me.UpdateActiveUserSessionsOperationCompleted, userState)
    End Sub
    
    Private Sub OnUpdateActiveUserSessionsOperationCompleted(ByVal arg As Object)
        If (Not (Me.UpdateActiveUserSessionsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent UpdateActiveUserSessionsCompleted(Me, New UpdateActiveUserSessionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' lUserID is serialized as xs:long and iGroupID as xs:int, inside one
    ''' GetActiveUserSessionsList wrapper element.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetActiveUserSessionsList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetActiveUserSessionsList(ByVal lUserID As Long, ByVal iGroupID As Integer) As ActiveUserSessionsInformation()
        ' Array order must match the parameter order of the blocking method. Invoke pairs the
        ' values positionally, so with a Long and an Integer swapped the values no longer match
        ' their parameters.
        Dim results() As Object = Me.Invoke("GetActiveUserSessionsList", New Object() {lUserID, iGroupID})
        ' The reply is an array of ActiveUserSessionsInformation. It comes back as Nothing when
        ' the result element is absent, and as an empty array when the element is present with no
        ' items. Loops over it need a Nothing check.
        Return CType(results(0),ActiveUserSessionsInformation())
    End Function
    
    Public Overloads Sub GetActiveUserSessionsListAsync(ByVal lUserID As Long, ByVal iGroupID As Integer)
        Me.GetActiveUserSessionsListAsync(lUserID, iGroupID, Nothing)
    End Sub
    
    Public Overloads Sub GetActiveUserSessionsListAsync(ByVal lUserID As Long, ByVal iGroupID As Integer, ByVal userState As Object)
        If (Me.GetActiveUserSessionsListOperationCompleted Is Nothing) Then
            Me.GetActiveUserSessionsListOperationCompleted = AddressOf Me.OnGetActiveUserSessionsListOperationCompleted
        End If
        ' Both identifiers are boxed into the array when the call starts, so later changes to the
        ' caller's variables do not affect the request.
        Me.InvokeAsync("GetActiveUserSessionsList", New Object() {lUserID, iGroupID}, Me.GetActiveUserSessionsListOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetActiveUserSessionsListOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetActiveUserSessionsListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetActiveUserSessionsListCompleted(Me, New GetActiveUserSessionsListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Takes the same user and group identifiers as GetActiveUserSessionsList but returns a single
    ''' object rather than an array.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteActiveUserSessions", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DeleteActiveUserSessions(ByVal lUserID As Long, ByVal iGroupID As Integer) As ActiveUserSessionsInformation
        Dim results() As Object = Me.Invoke("DeleteActiveUserSessions", New Object() {lUserID, iGroupID})
        Return CType(results(0),ActiveUserSessionsInformation)
    End Function
    
    Public Overloads Sub DeleteActiveUserSessionsAsync(ByVal lUserID As Long, ByVal iGroupID As Integer)
        Me.DeleteActiveUserSessionsAsync(lUserID, iGroupID, Nothing)
    End Sub
    
    Public Overloads Sub DeleteActiveUserSessionsAsync(ByVal lUserID As Long, ByVal iGroupID As Integer, ByVal userState As Object)
        If (Me.DeleteActiveUserSessionsOperationCompleted Is Nothing) Then
            Me.DeleteActiveUserSessionsOperationCompleted = AddressOf Me.OnDeleteActiveUserSessionsOperationCompleted
        End If
        ' A second call with the same non-Nothing userState while this one is pending is refused
        ' by the library.
        Me.InvokeAsync("DeleteActiveUserSessions", New Object() {lUserID, iGroupID}, Me.DeleteActiveUserSessionsOperationCompleted, userState)
    End Sub
    
    Private Sub OnDeleteActiveUserSessionsOperationCompleted(ByVal arg As Object)
        If (Not (Me.DeleteActiveUserSessionsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent DeleteActiveUserSessionsCompleted(Me, New DeleteActiveUserSessionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' directoryPath is sent unchanged as XML text. Nothing on this side checks its format or
    ''' whether it exists.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetUserSessionsData", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetUserSessionsData(ByVal directoryPath As String, ByVal iGroupId As Integer) As String
        Dim results() As Object = Me.Invoke("GetUserSessionsData", New Object() {directoryPath, iGroupId})
        ' The result is the reply's string content, or Nothing if the return element is missing.
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub GetUserSessionsDataAsync(ByVal directoryPath As String, ByVal iGroupId As Integer)
        Me.GetUserSessionsDataAsync(directoryPath, iGroupId, Nothing)
    End Sub
    
    Public Overloads Sub GetUserSessionsDataAsync(ByVal directoryPath As String, ByVal iGroupId As Integer, ByVal userState As Object)
        If (Me.GetUserSessionsDataOperationCompleted Is Nothing) Then
            Me.GetUserSessionsDataOperationCompleted = AddressOf Me.OnGetUserSessionsDataOperationCompleted
        End If
        ' Arguments travel in the order path then group, matching the blocking method's
        ' parameters.
        Me.InvokeAsync("GetUserSessionsData", New Object() {directoryPath, iGroupId}, Me.GetUserSessionsDataOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetUserSessionsDataOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetUserSessionsDataCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetUserSessionsDataCompleted(Me, New GetUserSessionsDataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Despite their prefixes, iDatasourceID and iPartID are Long and go out as xs:long, while
    ''' iAreaID is an Integer sent as xs:int.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetHLCDataSetReport", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetHLCDataSetReport(ByVal iDatasourceID As Long, ByVal iPartID As Long, ByVal iAreaID As Integer) As HLDataSetReportInformation()
        Dim results() As Object = Me.Invoke("GetHLCDataSetReport", New Object() {iDatasourceID, iPartID, iAreaID})
        ' The element type of the returned array, HLDataSetReportInformation, differs from the
        ' operation name. The cast must use exactly this array type, or CType throws
        ' InvalidCastException.
        Return CType(results(0),HLDataSetReportInformation())
    End Function
    
    Public Overloads Sub GetHLCDataSetReportAsync(ByVal iDatasourceID As Long, ByVal iPartID As Long, ByVal iAreaID As Integer)
        Me.GetHLCDataSetReportAsync(iDatasourceID, iPartID, iAreaID, Nothing)
    End Sub
    
    Public Overloads Sub GetHLCDataSetReportAsync(ByVal iDatasourceID As Long, ByVal iPartID As Long, ByVal iAreaID As Integer, ByVal userState As Object)
        If (Me.GetHLCDataSetReportOperationCompleted Is Nothing) Then
            Me.GetHLCDataSetReportOperationCompleted = AddressOf Me.OnGetHLCDataSetReportOperationCompleted
        End If
        ' Three boxed values are sent, in the same order as the blocking method's signature.
        Me.InvokeAsync("GetHLCDataSetReport", New Object() {iDatasourceID, iPartID, iAreaID}, Me.GetHLCDataSetReportOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetHLCDataSetReportOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetHLCDataSetReportCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The report array reaches handlers inside GetHLCDataSetReportCompletedEventArgs,
            ' built from the library's completion values.
            RaiseEvent GetHLCDataSetReportCompleted(Me, New GetHLCDataSetReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends a single SatelliteStationReportInformation but receives an array of the same type, so
    ''' one request can yield several records.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetSSReport", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SetSSReport(ByVal objInfo As SatelliteStationReportInformation) As SatelliteStationReportInformation()
        Dim results() As Object = Me.Invoke("SetSSReport", New Object() {objInfo})
        ' Casts element 0 to the array type; the same Nothing-versus-empty rule as other array
        ' replies applies.
        Return CType(results(0),SatelliteStationReportInformation())
    End Function
    
    Public Overloads Sub SetSSReportAsync(ByVal objInfo As SatelliteStationReportInformation)
        Me.SetSSReportAsync(objInfo, Nothing)
    End Sub
    
    Public Overloads Sub SetSSReportAsync(ByVal objInfo As SatelliteStationReportInformation, ByVal userState As Object)
        If (Me.SetSSReportOperationCompleted Is Nothing) Then
            Me.SetSSReportOperationCompleted = AddressOf Me.OnSetSSReportOperationCompleted
        End If
        ' objInfo is held by reference until the request is written, so callers should leave it
        ' unchanged while the call is pending.
        Me.InvokeAsync("SetSSReport", New Object() {objInfo}, Me.SetSSReportOperationCompleted, userState)
    End Sub
    
    Private Sub OnSetSSReportOperationCompleted(ByVal arg As Object)
        If (Not (Me.SetSSReportCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SetSSReportCompleted(Me, New SetSSReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Six arguments travel in one wrapper element. Both Date values are serialized as xs:dateTime,
    ''' and iLastN as xs:int.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/HLCSummaryReport", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function HLCSummaryReport(ByVal lDataSetID As Long, ByVal dtSessionStart As Date, ByVal dtSessionEnd As Date, ByVal iLastN As Integer, ByVal directoryPath As String, ByVal lHlcStatisticsId As Long) As String
        ' Two pairs share a type: the two Dates, and lDataSetID with lHlcStatisticsId. Swapping
        ' either pair in this array still compiles and runs, but silently sends the values under
        ' the wrong element names, for example reversing the start and end of the session window.
        Dim results() As Object = Me.Invoke("HLCSummaryReport", New Object() {lDataSetID, dtSessionStart, dtSessionEnd, iLastN, directoryPath, lHlcStatisticsId})
        ' The report is returned as one string, which this proxy passes back without parsing.
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub HLCSummaryReportAsync(ByVal lDataSetID As Long, ByVal dtSessionStart As Date, ByVal dtSessionEnd As Date, ByVal iLastN As Integer, ByVal directoryPath As String, ByVal lHlcStatisticsId As Long)
        Me.HLCSummaryReportAsync(lDataSetID, dtSessionStart, dtSessionEnd, iLastN, directoryPath, lHlcStatisticsId, Nothing)
    End Sub
    
    Public Overloads Sub HLCSummaryReportAsync(ByVal lDataSetID As Long, ByVal dtSessionStart As Date, ByVal dtSessionEnd As Date, ByVal iLastN As Integer, ByVal directoryPath As String, ByVal lHlcStatisticsId As Long, ByVal userState As Object)
        If (Me.HLCSummaryReportOperationCompleted Is Nothing) Then
            Me.HLCSummaryReportOperationCompleted = AddressOf Me.OnHLCSummaryReportOperationCompleted
        End If
        ' The same six values must appear here in the same order as in the blocking call, because
        ' both paths use the blocking method's parameter list.
        Me.InvokeAsync("HLCSummaryReport", New Object() {lDataSetID, dtSessionStart, dtSessionEnd, iLastN, directoryPath, lHlcStatisticsId}, Me.HLCSummaryReportOperationCompleted, userState)
    End Sub
    
    Private Sub OnHLCSummaryReportOperationCompleted(ByVal arg As Object)
        If (Not (Me.HLCSummaryReportCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent HLCSummaryReportCompleted(Me, New HLCSummaryReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The XmlElement attribute sends the message bytes as base64 text, which grows by four
    ''' characters for every three bytes. A 300-byte message therefore travels as 400 characters.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SendGroupEmailMsg", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SendGroupEmailMsg(ByVal iStationID As Integer, ByVal iTemplateID As Integer, ByVal strSubject As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal strStationMessage() As Byte, ByVal senderEmail As String, ByVal senderName As String) As String
        ' The subject and both sender fields are plain strings sent as they are. Only
        ' strStationMessage is encoded.
        Dim results() As Object = Me.Invoke("SendGroupEmailMsg", New Object() {iStationID, iTemplateID, strSubject, strStationMessage, senderEmail, senderName})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' These async overloads carry no base64 attribute themselves. InvokeAsync looks up the
    ''' blocking method by the name string and applies its parameter metadata, so the bytes are
    ''' encoded the same way.
    ''' </summary>
    Public Overloads Sub SendGroupEmailMsgAsync(ByVal iStationID As Integer, ByVal iTemplateID As Integer, ByVal strSubject As String, ByVal strStationMessage() As Byte, ByVal senderEmail As String, ByVal senderName As String)
        Me.SendGroupEmailMsgAsync(iStationID, iTemplateID, strSubject, strStationMessage, senderEmail, senderName, Nothing)
    End Sub
    
    Public Overloads Sub SendGroupEmailMsgAsync(ByVal iStationID As Integer, ByVal iTemplateID As Integer, ByVal strSubject As String, ByVal strStationMessage() As Byte, ByVal senderEmail As String, ByVal senderName As String, ByVal userState As Object)
        If (Me.SendGroupEmailMsgOperationCompleted Is Nothing) Then
            Me.SendGroupEmailMsgOperationCompleted = AddressOf Me.OnSendGroupEmailMsgOperationCompleted
        End If
        ' The byte array is passed by reference, so its contents should stay unchanged until the
        ' request has been sent.
        Me.InvokeAsync("SendGroupEmailMsg", New Object() {iStationID, iTemplateID, strSubject, strStationMessage, senderEmail, senderName}, Me.SendGroupEmailMsgOperationCompleted, userState)
    End Sub
    
    Private Sub OnSendGroupEmailMsgOperationCompleted(ByVal arg As Object)
        If (Not (Me.SendGroupEmailMsgCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SendGroupEmailMsgCompleted(Me, New SendGroupEmailMsgCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Has exactly the same argument list and return type as SendGroupEmailMsg. Only the operation
    ''' name, SOAPAction and wrapper element differ.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetStationMessageEMailXmlFormat", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SetStationMessageEMailXmlFormat(ByVal iStationID As Integer, ByVal iTemplateID As Integer, ByVal strSubject As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal strStationMessage() As Byte, ByVal senderEmail As String, ByVal senderName As String) As String
        ' Writing the other operation's name in this string would compile and send well-formed
        ' arguments to the wrong remote operation, so the two strings must not be mixed up.
        Dim results() As Object = Me.Invoke("SetStationMessageEMailXmlFormat", New Object() {iStationID, iTemplateID, strSubject, strStationMessage, senderEmail, senderName})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub SetStationMessageEMailXmlFormatAsync(ByVal iStationID As Integer, ByVal iTemplateID As Integer, ByVal strSubject As String, ByVal strStationMessage() As Byte, ByVal senderEmail As String, ByVal senderName As String)
        Me.SetStationMessageEMailXmlFormatAsync(iStationID, iTemplateID, strSubject, strStationMessage, senderEmail, senderName, Nothing)
    End Sub
    
    Public Overloads Sub SetStationMessageEMailXmlFormatAsync(ByVal iStationID As Integer, ByVal iTemplateID As Integer, ByVal strSubject As String, ByVal strStationMessage() As Byte, ByVal senderEmail As String, ByVal senderName As String, ByVal userState As Object)
        If (Me.SetStationMessageEMailXmlFormatOperationCompleted Is Nothing) Then
            Me.SetStationMessageEMailXmlFormatOperationCompleted = AddressOf Me.OnSetStationMessageEMailXmlFormatOperationCompleted
        End If
        ' The cached delegate and Completed event here belong to this operation alone, separate
        ' from those of SendGroupEmailMsg.
        Me.InvokeAsync("SetStationMessageEMailXmlFormat", New Object() {iStationID, iTemplateID, strSubject, strStationMessage, senderEmail, senderName}, Me.SetStationMessageEMailXmlFormatOperationCompleted, userState)
    End Sub
    
    Private Sub OnSetStationMessageEMailXmlFormatOperationCompleted(ByVal arg As Object)
        If (Not (Me.SetStationMessageEMailXmlFormatCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SetStationMessageEMailXmlFormatCompleted(Me, New SetStationMessageEMailXmlFormatCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' lDataSetID goes out as xs:long and startDateTime as xs:dateTime. The reply is a Long, not a
    ''' Boolean.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/IsNewDataAvailable", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function IsNewDataAvailable(ByVal lDataSetID As Long, ByVal startDateTime As Date) As Long
        Dim results() As Object = Me.Invoke("IsNewDataAvailable", New Object() {lDataSetID, startDateTime})
        ' The number is unboxed as is. Callers must interpret it themselves; this method applies
        ' no test such as greater than zero.
        Return CType(results(0),Long)
    End Function
    
    Public Overloads Sub IsNewDataAvailableAsync(ByVal lDataSetID As Long, ByVal startDateTime As Date)
        Me.IsNewDataAvailableAsync(lDataSetID, startDateTime, Nothing)
    End Sub
    
    Public Overloads Sub IsNewDataAvailableAsync(ByVal lDataSetID As Long, ByVal startDateTime As Date, ByVal userState As Object)
        If (Me.IsNewDataAvailableOperationCompleted Is Nothing) Then
            Me.IsNewDataAvailableOperationCompleted = AddressOf Me.OnIsNewDataAvailableOperationCompleted
        End If
        ' The start time is boxed when the call begins, so the value sent is the one current at
        ' that moment.
        Me.InvokeAsync("IsNewDataAvailable", New Object() {lDataSetID, startDateTime}, Me.IsNewDataAvailableOperationCompleted, userState)
    End Sub
    
    Private Sub OnIsNewDataAvailableOperationCompleted(ByVal arg As Object)
        If (Not (Me.IsNewDataAvailableCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent IsNewDataAvailableCompleted(Me, New IsNewDataAvailableCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends one ErrorCodeInformation and receives one back, built new from the reply rather than
    ''' updating the argument.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetErrorCode", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SetErrorCode(ByVal objErrorCodeInformation As ErrorCodeInformation) As ErrorCodeInformation
        Dim results() As Object = Me.Invoke("SetErrorCode", New Object() {objErrorCodeInformation})
        Return CType(results(0),ErrorCodeInformation)
    End Function
    
    Public Overloads Sub SetErrorCodeAsync(ByVal objErrorCodeInformation As ErrorCodeInformation)
        Me.SetErrorCodeAsync(objErrorCodeInformation, Nothing)
    End Sub
    
    Public Overloads Sub SetErrorCodeAsync(ByVal objErrorCodeInformation As ErrorCodeInformation, ByVal userState As Object)
        If (Me.SetErrorCodeOperationCompleted Is Nothing) Then
            Me.SetErrorCodeOperationCompleted = AddressOf Me.OnSetErrorCodeOperationCompleted
        End If
        ' Same lazy delegate creation and name lookup as the other operations.
        Me.InvokeAsync("SetErrorCode", New Object() {objErrorCodeInformation}, Me.SetErrorCodeOperationCompleted, userState)
    End Sub
    
    Private Sub OnSetErrorCodeOperationCompleted(ByVal arg As Object)
        If (Not (Me.SetErrorCodeCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SetErrorCodeCompleted(Me, New SetErrorCodeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The name as spelled here appears in the SOAPAction, the wrapper element and both Invoke
    ''' strings. Changing it in only one place makes the request stop matching the service or the
    ''' method lookup fail.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GeErrorCodeListByGroupID", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GeErrorCodeListByGroupID(ByVal iGroupID As Integer) As ErrorCodeInformation()
        Dim results() As Object = Me.Invoke("GeErrorCodeListByGroupID", New Object() {iGroupID})
        ' Returns an array of ErrorCodeInformation for the group, with the same
        ' Nothing-versus-empty handling as other array replies.
        Return CType(results(0),ErrorCodeInformation())
    End Function
    
    Public Overloads Sub GeErrorCodeListByGroupIDAsync(ByVal iGroupID As Integer)
        Me.GeErrorCodeListByGroupIDAsync(iGroupID, Nothing)
    End Sub
    
    Public Overloads Sub GeErrorCodeListByGroupIDAsync(ByVal iGroupID As Integer, ByVal userState As Object)
        If (Me.GeErrorCodeListByGroupIDOperationCompleted Is Nothing) Then
            Me.GeErrorCodeListByGroupIDOperationCompleted = AddressOf Me.OnGeErrorCodeListByGroupIDOperationCompleted
        End If
        ' iGroupID is the only argument and is sent as xs:int.
        Me.InvokeAsync("GeErrorCodeListByGroupID", New Object() {iGroupID}, Me.GeErrorCodeListByGroupIDOperationCompleted, userState)
    End Sub
    
    Private Sub OnGeErrorCodeListByGroupIDOperationCompleted(ByVal arg As Object)
        If (Not (Me.GeErrorCodeListByGroupIDCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' As with every operation here, the event is raised only when at least one handler is
            ' attached.
            RaiseEvent GeErrorCodeListByGroupIDCompleted(Me, New GeErrorCodeListByGroupIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
