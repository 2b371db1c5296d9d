' Sends SOAP requests to a remote service through the SoapHttpClientProtocol base class, covering
' HLC level records, configuration and setup names, a cleanup service, active-user counts and
' legend lists. Most operations come as four members: a blocking method that passes its arguments
' to Invoke and casts the first reply element, an Async overload that forwards Nothing as
' userState, a full Async overload that calls InvokeAsync, and a private handler that raises a
' typed Completed event. The state these methods share is a completion delegate field per
' operation, built on first asynchronous use and then reused, plus the event backing delegates
' that decide whether a completion is reported. Asynchronous results reach callers only through
' those events.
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
    Public Overloads Sub GetHLCDataSourcedropdownAsync(ByVal uID As Long, ByVal userState As Object)
        ' The delegate is built only on the first asynchronous call of this operation on this
        ' proxy instance and then kept in the field, so later calls reuse one callback instead of
        ' allocating a new one each time.
        If (Me.GetHLCDataSourcedropdownOperationCompleted Is Nothing) Then
            Me.GetHLCDataSourcedropdownOperationCompleted = AddressOf Me.OnGetHLCDataSourcedropdownOperationCompleted
        End If
        ' InvokeAsync returns at once. When the reply or a failure arrives, the library calls the
        ' stored delegate with an InvokeCompletedEventArgs that carries userState back, so a
        ' caller with several requests in flight can tell them apart.
        Me.InvokeAsync("GetHLCDataSourcedropdown", New Object() {uID}, Me.GetHLCDataSourcedropdownOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion callback handed to InvokeAsync. It turns the library's untyped completion into
    ''' this operation's own event, so subscribers receive a typed argument object.
    ''' </summary>
    Private Sub OnGetHLCDataSourcedropdownOperationCompleted(ByVal arg As Object)
        ' Visual Basic creates GetHLCDataSourcedropdownCompletedEvent as the hidden backing
        ' delegate of the GetHLCDataSourcedropdownCompleted event. It is Nothing while no handler
        ' is attached, and in that case the reply, including any error, is dropped without notice.
        If (Not (Me.GetHLCDataSourcedropdownCompletedEvent) Is Nothing) Then
            ' The cast holds because InvokeAsync hands its callback an InvokeCompletedEventArgs.
            ' Any other object here would throw InvalidCastException.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState pass through unchanged. When Error is set or
            ' Cancelled is true, Results carries no usable reply, so handlers should test those
            ' two first.
            RaiseEvent GetHLCDataSourcedropdownCompleted(Me, New GetHLCDataSourcedropdownCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetHLCLevel1DataSourcedropdown", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetHLCLevel1DataSourcedropdown(ByVal uID As Long) As DataSourceInformation()
        ' Invoke blocks until the reply is parsed. The name string must match this method's own
        ' name, because the library uses it to find the SOAP settings in the attribute on that
        ' method. Server faults surface as SoapException and transport failures as WebException.
        Dim results() As Object = Me.Invoke("GetHLCLevel1DataSourcedropdown", New Object() {uID})
        ' With the wrapped parameter style, the return value arrives as element 0. If the reply
        ' holds no array, CType gives Nothing rather than an empty array, so callers must check
        ' before looping.
        Return CType(results(0),DataSourceInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetHLCLevel1DataSourcedropdownAsync(ByVal uID As Long)
        ' Passing Nothing as userState means completions started through this overload carry no
        ' state that tells them apart.
        Me.GetHLCLevel1DataSourcedropdownAsync(uID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetHLCLevel1DataSourcedropdownAsync(ByVal uID As Long, ByVal userState As Object)
        ' Same lazy setup as the other operations: the field belongs to this proxy instance, so
        ' each proxy object builds its own delegate once.
        If (Me.GetHLCLevel1DataSourcedropdownOperationCompleted Is Nothing) Then
            Me.GetHLCLevel1DataSourcedropdownOperationCompleted = AddressOf Me.OnGetHLCLevel1DataSourcedropdownOperationCompleted
        End If
        ' The single uID value is sent as the operation's only parameter. The result arrives later
        ' through the GetHLCLevel1DataSourcedropdownCompleted event, not as a return value.
        Me.InvokeAsync("GetHLCLevel1DataSourcedropdown", New Object() {uID}, Me.GetHLCLevel1DataSourcedropdownOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetHLCLevel1DataSourcedropdownOperationCompleted(ByVal arg As Object)
        ' If no handler is subscribed to GetHLCLevel1DataSourcedropdownCompleted, the dropdown
        ' data fetched by the call is discarded.
        If (Not (Me.GetHLCLevel1DataSourcedropdownCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The handler runs through the synchronization context captured when InvokeAsync was
            ' called. In a UI context it therefore runs on the UI thread, and handlers may touch
            ' controls.
            RaiseEvent GetHLCLevel1DataSourcedropdownCompleted(Me, New GetHLCLevel1DataSourcedropdownCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/InsertLevelOneInformation", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function InsertLevelOneInformation(ByVal hlcInfo As HLCLevelOneInformaion) As String
        ' XmlSerializer writes hlcInfo into the request body, so only its public read/write fields
        ' and properties reach the server.
        Dim results() As Object = Me.Invoke("InsertLevelOneInformation", New Object() {hlcInfo})
        ' The reply string is returned exactly as the server sent it. If the element is absent it
        ' comes back as Nothing, not as an empty string.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub InsertLevelOneInformationAsync(ByVal hlcInfo As HLCLevelOneInformaion)
        ' Convenience overload. Completion is reported through InsertLevelOneInformationCompleted
        ' with a UserState of Nothing.
        Me.InsertLevelOneInformationAsync(hlcInfo, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub InsertLevelOneInformationAsync(ByVal hlcInfo As HLCLevelOneInformaion, ByVal userState As Object)
        If (Me.InsertLevelOneInformationOperationCompleted Is Nothing) Then
            Me.InsertLevelOneInformationOperationCompleted = AddressOf Me.OnInsertLevelOneInformationOperationCompleted
        End If
        ' The hlcInfo reference is placed in the parameter array given to the library. Changing
        ' the object before the request has been serialized could alter what is sent.
        Me.InvokeAsync("InsertLevelOneInformation", New Object() {hlcInfo}, Me.InsertLevelOneInformationOperationCompleted, userState)
    End Sub
    
    Private Sub OnInsertLevelOneInformationOperationCompleted(ByVal arg As Object)
        ' No subscriber means the insert still runs on the server, but its result string is never
        ' seen.
        If (Not (Me.InsertLevelOneInformationCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent InsertLevelOneInformationCompleted(Me, New InsertLevelOneInformationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/InsertLevelTwoInformation", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function InsertLevelTwoInformation(ByVal hlcInfo As HLCLevelOneInformaion) As String
        ' This operation takes the same HLCLevelOneInformaion type as the level one insert. Only
        ' the operation name string decides which server operation runs, so the string and the
        ' attribute must stay in step.
        Dim results() As Object = Me.Invoke("InsertLevelTwoInformation", New Object() {hlcInfo})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub InsertLevelTwoInformationAsync(ByVal hlcInfo As HLCLevelOneInformaion)
        Me.InsertLevelTwoInformationAsync(hlcInfo, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub InsertLevelTwoInformationAsync(ByVal hlcInfo As HLCLevelOneInformaion, ByVal userState As Object)
        If (Me.InsertLevelTwoInformationOperationCompleted Is Nothing) Then
            Me.InsertLevelTwoInformationOperationCompleted = AddressOf Me.OnInsertLevelTwoInformationOperationCompleted
        End If
        ' The level two insert is dispatched asynchronously, and its returned string reaches
        ' callers only through InsertLevelTwoInformationCompleted.
        Me.InvokeAsync("InsertLevelTwoInformation", New Object() {hlcInfo}, Me.InsertLevelTwoInformationOperationCompleted, userState)
    End Sub
    
    Private Sub OnInsertLevelTwoInformationOperationCompleted(ByVal arg As Object)
        If (Not (Me.InsertLevelTwoInformationCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The args object built here wraps the raw Results array. Element 0 of that array
            ' holds the server's string when the call succeeded.
            RaiseEvent InsertLevelTwoInformationCompleted(Me, New InsertLevelTwoInformationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateLevelTwoInformation", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdateLevelTwoInformation(ByVal hlcInfo As HLCLevelOneInformaion) As String
        ' Update call with the same parameter type as the inserts. Any failure is thrown from
        ' Invoke, not encoded in the returned string by this code.
        Dim results() As Object = Me.Invoke("UpdateLevelTwoInformation", New Object() {hlcInfo})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub UpdateLevelTwoInformationAsync(ByVal hlcInfo As HLCLevelOneInformaion)
        Me.UpdateLevelTwoInformationAsync(hlcInfo, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UpdateLevelTwoInformationAsync(ByVal hlcInfo As HLCLevelOneInformaion, ByVal userState As Object)
        If (Me.UpdateLevelTwoInformationOperationCompleted Is Nothing) Then
            Me.UpdateLevelTwoInformationOperationCompleted = AddressOf Me.OnUpdateLevelTwoInformationOperationCompleted
        End If
        ' As with the other async calls, no exception is thrown here for a server fault; it
        ' arrives later in the event's Error property.
        Me.InvokeAsync("UpdateLevelTwoInformation", New Object() {hlcInfo}, Me.UpdateLevelTwoInformationOperationCompleted, userState)
    End Sub
    
    Private Sub OnUpdateLevelTwoInformationOperationCompleted(ByVal arg As Object)
        If (Not (Me.UpdateLevelTwoInformationCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent UpdateLevelTwoInformationCompleted(Me, New UpdateLevelTwoInformationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteHLCConguration", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DeleteHLCConguration(ByVal iConfigId As Integer, ByVal iLevelId As Integer) As String
        ' The array order {iConfigId, iLevelId} must follow the method's parameter order, because
        ' the library maps values to message parts by position. For example,
        ' DeleteHLCConguration(12, 3) sends iConfigId as 12 and iLevelId as 3, and swapping the
        ' array entries would send 3 as iConfigId.
        Dim results() As Object = Me.Invoke("DeleteHLCConguration", New Object() {iConfigId, iLevelId})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub DeleteHLCCongurationAsync(ByVal iConfigId As Integer, ByVal iLevelId As Integer)
        ' Forwards both ids unchanged, with Nothing as userState.
        Me.DeleteHLCCongurationAsync(iConfigId, iLevelId, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeleteHLCCongurationAsync(ByVal iConfigId As Integer, ByVal iLevelId As Integer, ByVal userState As Object)
        If (Me.DeleteHLCCongurationOperationCompleted Is Nothing) Then
            Me.DeleteHLCCongurationOperationCompleted = AddressOf Me.OnDeleteHLCCongurationOperationCompleted
        End If
        ' Uses the same positional order as the blocking call, so the two paths send identical
        ' messages for the same arguments.
        Me.InvokeAsync("DeleteHLCConguration", New Object() {iConfigId, iLevelId}, Me.DeleteHLCCongurationOperationCompleted, userState)
    End Sub
    
    Private Sub OnDeleteHLCCongurationOperationCompleted(ByVal arg As Object)
        If (Not (Me.DeleteHLCCongurationCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Delete results arrive here. If Cancelled is true, the deletion may or may not have
            ' happened on the server, because cancelling only stops waiting for the reply.
            RaiseEvent DeleteHLCCongurationCompleted(Me, New DeleteHLCCongurationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetConfigNameList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetConfigNameList(ByVal intSetupID As Long) As HLCLevelOneInformaion()
        ' intSetupID is declared Long, so it is sent as a 64-bit value. A server expecting a
        ' narrower type would have to accept that size.
        Dim results() As Object = Me.Invoke("GetConfigNameList", New Object() {intSetupID})
        ' The reply array is cast to HLCLevelOneInformaion elements. An empty list and a missing
        ' list both need handling, since the second yields Nothing.
        Return CType(results(0),HLCLevelOneInformaion())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetConfigNameListAsync(ByVal intSetupID As Long)
        Me.GetConfigNameListAsync(intSetupID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetConfigNameListAsync(ByVal intSetupID As Long, ByVal userState As Object)
        If (Me.GetConfigNameListOperationCompleted Is Nothing) Then
            Me.GetConfigNameListOperationCompleted = AddressOf Me.OnGetConfigNameListOperationCompleted
        End If
        ' The list arrives later in GetConfigNameListCompleted. Calling this overload twice with
        ' the same userState makes the two replies indistinguishable to handlers.
        Me.InvokeAsync("GetConfigNameList", New Object() {intSetupID}, Me.GetConfigNameListOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetConfigNameListOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetConfigNameListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetConfigNameListCompleted(Me, New GetConfigNameListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/InsertSetupName", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function InsertSetupName(ByVal strSetupName As String) As Long
        ' The new setup name is sent as a string. The server's Long reply comes back in element 0.
        Dim results() As Object = Me.Invoke("InsertSetupName", New Object() {strSetupName})
        ' CType unboxes the reply to Long. Under Option Strict Off a Nothing would convert to 0,
        ' so a result of 0 cannot by itself be told apart from a missing value.
        Return CType(results(0),Long)
    End Function
    
    '''<remarks/>
    Public Overloads Sub InsertSetupNameAsync(ByVal strSetupName As String)
        Me.InsertSetupNameAsync(strSetupName, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub InsertSetupNameAsync(ByVal strSetupName As String, ByVal userState As Object)
        If (Me.InsertSetupNameOperationCompleted Is Nothing) Then
            Me.InsertSetupNameOperationCompleted = AddressOf Me.OnInsertSetupNameOperationCompleted
        End If
        ' The Long produced by the server is available only through InsertSetupNameCompleted when
        ' this path is used.
        Me.InvokeAsync("InsertSetupName", New Object() {strSetupName}, Me.InsertSetupNameOperationCompleted, userState)
    End Sub
    
    Private Sub OnInsertSetupNameOperationCompleted(ByVal arg As Object)
        If (Not (Me.InsertSetupNameCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent InsertSetupNameCompleted(Me, New InsertSetupNameCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetSetupNameList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSetupNameList(ByVal iLevel As Integer) As HLCSetupInformation()
        ' iLevel is the single parameter. The returned array is HLCSetupInformation, a different
        ' element type from the configuration list above.
        Dim results() As Object = Me.Invoke("GetSetupNameList", New Object() {iLevel})
        Return CType(results(0),HLCSetupInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetSetupNameListAsync(ByVal iLevel As Integer)
        Me.GetSetupNameListAsync(iLevel, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetSetupNameListAsync(ByVal iLevel As Integer, ByVal userState As Object)
        If (Me.GetSetupNameListOperationCompleted Is Nothing) Then
            Me.GetSetupNameListOperationCompleted = AddressOf Me.OnGetSetupNameListOperationCompleted
        End If
        ' Asynchronous form of the setup-name list. Results are raised through
        ' GetSetupNameListCompleted on the captured context.
        Me.InvokeAsync("GetSetupNameList", New Object() {iLevel}, Me.GetSetupNameListOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetSetupNameListOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetSetupNameListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetSetupNameListCompleted(Me, New GetSetupNameListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetSetupNameListBySetupID", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSetupNameListBySetupID(ByVal iLevel As Integer, ByVal iSetupID As Integer) As HLCSetupInformation()
        ' Both integers travel in the order given. For example, GetSetupNameListBySetupID(2, 7)
        ' sends iLevel as 2 and iSetupID as 7, and the reply's element 0 is cast to
        ' HLCSetupInformation().
        Dim results() As Object = Me.Invoke("GetSetupNameListBySetupID", New Object() {iLevel, iSetupID})
        Return CType(results(0),HLCSetupInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetSetupNameListBySetupIDAsync(ByVal iLevel As Integer, ByVal iSetupID As Integer)
        Me.GetSetupNameListBySetupIDAsync(iLevel, iSetupID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetSetupNameListBySetupIDAsync(ByVal iLevel As Integer, ByVal iSetupID As Integer, ByVal userState As Object)
        If (Me.GetSetupNameListBySetupIDOperationCompleted Is Nothing) Then
            Me.GetSetupNameListBySetupIDOperationCompleted = AddressOf Me.OnGetSetupNameListBySetupIDOperationCompleted
        End If
        ' Same two-value array as the blocking call. A mismatch between the two arrays would make
        ' the sync and async paths query different things.
        Me.InvokeAsync("GetSetupNameListBySetupID", New Object() {iLevel, iSetupID}, Me.GetSetupNameListBySetupIDOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetSetupNameListBySetupIDOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetSetupNameListBySetupIDCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetSetupNameListBySetupIDCompleted(Me, New GetSetupNameListBySetupIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/NameUpdateAvailability", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function NameUpdateAvailability(ByVal id As Long, ByVal iTableID As Integer) As Boolean
        ' Sends the Long id and the Integer table id, in that order.
        Dim results() As Object = Me.Invoke("NameUpdateAvailability", New Object() {id, iTableID})
        ' The reply is unboxed to Boolean. A Nothing would convert to False under these options,
        ' so a missing answer looks like a negative one.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Overloads Sub NameUpdateAvailabilityAsync(ByVal id As Long, ByVal iTableID As Integer)
        Me.NameUpdateAvailabilityAsync(id, iTableID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub NameUpdateAvailabilityAsync(ByVal id As Long, ByVal iTableID As Integer, ByVal userState As Object)
        If (Me.NameUpdateAvailabilityOperationCompleted Is Nothing) Then
            Me.NameUpdateAvailabilityOperationCompleted = AddressOf Me.OnNameUpdateAvailabilityOperationCompleted
        End If
        ' The availability answer reaches callers only as the event's result; this method itself
        ' returns nothing.
        Me.InvokeAsync("NameUpdateAvailability", New Object() {id, iTableID}, Me.NameUpdateAvailabilityOperationCompleted, userState)
    End Sub
    
    Private Sub OnNameUpdateAvailabilityOperationCompleted(ByVal arg As Object)
        If (Not (Me.NameUpdateAvailabilityCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent NameUpdateAvailabilityCompleted(Me, New NameUpdateAvailabilityCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CleanupExpDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CleanupExpDetail(ByVal strServiceName As String) As String
        ' Sends strStreviceName as given, with no trimming or validation on this side, and returns
        ' the server's string unchanged.
        Dim results() As Object = Me.Invoke("CleanupExpDetail", New Object() {strServiceName})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub CleanupExpDetailAsync(ByVal strServiceName As String)
        Me.CleanupExpDetailAsync(strServiceName, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CleanupExpDetailAsync(ByVal strServiceName As String, ByVal userState As Object)
        If (Me.CleanupExpDetailOperationCompleted Is Nothing) Then
            Me.CleanupExpDetailOperationCompleted = AddressOf Me.OnCleanupExpDetailOperationCompleted
        End If
        ' Cleanup runs asynchronously. Its reply or fault is delivered only through
        ' CleanupExpDetailCompleted, and is lost if nobody subscribes.
        Me.InvokeAsync("CleanupExpDetail", New Object() {strServiceName}, Me.CleanupExpDetailOperationCompleted, userState)
    End Sub
    
    Private Sub OnCleanupExpDetailOperationCompleted(ByVal arg As Object)
        If (Not (Me.CleanupExpDetailCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent CleanupExpDetailCompleted(Me, New CleanupExpDetailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/StopStartStopCleanupService", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function StopStartStopCleanupService() As String
        ' New Object(-1) {} declares an array whose upper bound is -1, that is, one with zero
        ' elements. This is how an operation without parameters is invoked.
        Dim results() As Object = Me.Invoke("StopStartStopCleanupService", New Object(-1) {})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub StopStartStopCleanupServiceAsync()
        ' Parameterless operation, so the only thing forwarded is Nothing as userState.
        Me.StopStartStopCleanupServiceAsync(Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub StopStartStopCleanupServiceAsync(ByVal userState As Object)
        If (Me.StopStartStopCleanupServiceOperationCompleted Is Nothing) Then
            Me.StopStartStopCleanupServiceOperationCompleted = AddressOf Me.OnStopStartStopCleanupServiceOperationCompleted
        End If
        ' Passes the same empty parameter array as the blocking form.
        Me.InvokeAsync("StopStartStopCleanupService", New Object(-1) {}, Me.StopStartStopCleanupServiceOperationCompleted, userState)
    End Sub
    
    Private Sub OnStopStartStopCleanupServiceOperationCompleted(ByVal arg As Object)
        If (Not (Me.StopStartStopCleanupServiceCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' When the service call fails, Error carries the exception here instead of it being
            ' thrown on the caller's thread.
            RaiseEvent StopStartStopCleanupServiceCompleted(Me, New StopStartStopCleanupServiceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetNumberOfActiveUsers", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetNumberOfActiveUsers() As Integer
        ' No arguments are sent. The count is read from element 0 of the reply.
        Dim results() As Object = Me.Invoke("GetNumberOfActiveUsers", New Object(-1) {})
        ' The cast gives an Integer. A Nothing reply would become 0, which is indistinguishable
        ' from zero active users.
        Return CType(results(0),Integer)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetNumberOfActiveUsersAsync()
        Me.GetNumberOfActiveUsersAsync(Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetNumberOfActiveUsersAsync(ByVal userState As Object)
        If (Me.GetNumberOfActiveUsersOperationCompleted Is Nothing) Then
            Me.GetNumberOfActiveUsersOperationCompleted = AddressOf Me.OnGetNumberOfActiveUsersOperationCompleted
        End If
        ' The count arrives later in GetNumberOfActiveUsersCompleted, so a caller must subscribe
        ' before starting the call to be sure to receive it.
        Me.InvokeAsync("GetNumberOfActiveUsers", New Object(-1) {}, Me.GetNumberOfActiveUsersOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetNumberOfActiveUsersOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetNumberOfActiveUsersCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetNumberOfActiveUsersCompleted(Me, New GetNumberOfActiveUsersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetNumberOfActiveQdmViewerUsers", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetNumberOfActiveQdmViewerUsers(ByVal iQdmViewerID As Long, ByVal verifyQdmViwer As Boolean) As Integer
        ' The Long id comes first and the Boolean flag second. For example, (5, True) sends
        ' iQdmViewerID as 5 and verifyQdmViwer as True.
        Dim results() As Object = Me.Invoke("GetNumberOfActiveQdmViewerUsers", New Object() {iQdmViewerID, verifyQdmViwer})
        Return CType(results(0),Integer)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetNumberOfActiveQdmViewerUsersAsync(ByVal iQdmViewerID As Long, ByVal verifyQdmViwer As Boolean)
        Me.GetNumberOfActiveQdmViewerUsersAsync(iQdmViewerID, verifyQdmViwer, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetNumberOfActiveQdmViewerUsersAsync(ByVal iQdmViewerID As Long, ByVal verifyQdmViwer As Boolean, ByVal userState As Object)
        If (Me.GetNumberOfActiveQdmViewerUsersOperationCompleted Is Nothing) Then
            Me.GetNumberOfActiveQdmViewerUsersOperationCompleted = AddressOf Me.OnGetNumberOfActiveQdmViewerUsersOperationCompleted
        End If
        ' Same order as the blocking call. The Integer count is read from Results in the event
        ' args.
        Me.InvokeAsync("GetNumberOfActiveQdmViewerUsers", New Object() {iQdmViewerID, verifyQdmViwer}, Me.GetNumberOfActiveQdmViewerUsersOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetNumberOfActiveQdmViewerUsersOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetNumberOfActiveQdmViewerUsersCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetNumberOfActiveQdmViewerUsersCompleted(Me, New GetNumberOfActiveQdmViewerUsersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetLegendList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetLegendList() As LegendListInformation()
        ' Takes no input. The legend entries come back as a LegendListInformation array in element
        ' 0.
        Dim results() As Object = Me.Invoke("GetLegendList", New Object(-1) {})
        Return CType(results(0),LegendListInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetLegendListAsync()
        Me.GetLegendListAsync(Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetLegendListAsync(ByVal userState As Object)
        If (Me.GetLegendListOperationCompleted Is Nothing) Then
            Me.GetLegendListOperationCompleted = AddressOf Me.OnGetLegendListOperationCompleted
        End If
        ' The empty parameter array matches the blocking call, and the list is delivered through
        ' GetLegendListCompleted.
        Me.InvokeAsync("GetLegendList", New Object(-1) {}, Me.GetLegendListOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetLegendListOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetLegendListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetLegendListCompleted(Me, New GetLegendListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetLegendListParameters", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SetLegendListParameters(ByVal objLLInformation As LegendListParametersInformation) As LegendListParametersInformation
        ' The parameter object is serialized into the request. The reply is deserialized into a
        ' new LegendListParametersInformation instance, so values set by the server appear only on
        ' the returned object, not on objLLInformation.
        Dim results() As Object = Me.Invoke("SetLegendListParameters", New Object() {objLLInformation})
        Return CType(results(0),LegendListParametersInformation)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SetLegendListParametersAsync(ByVal objLLInformation As LegendListParametersInformation)
        ' Forwards the parameter object with Nothing as userState.
        Me.SetLegendListParametersAsync(objLLInformation, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetLegendListParametersAsync(ByVal objLLInformation As LegendListParametersInformation, ByVal userState As Object)
        ' The delegate is created once per proxy instance and reused for later calls to this
        ' operation.
        If (Me.SetLegendListParametersOperationCompleted Is Nothing) Then
            Me.SetLegendListParametersOperationCompleted = AddressOf Me.OnSetLegendListParametersOperationCompleted
        End If
        ' Dispatches the call without blocking. The updated parameters come back to the callback
        ' stored in SetLegendListParametersOperationCompleted rather than as a return value.
        Me.InvokeAsync("SetLegendListParameters", New Object() {objLLInformation}, Me.SetLegendListParametersOperationCompleted, userState)
    End Sub
    
End Class
