' Calls remote SOAP operations that read, insert, update, delete and activate line, job and
' business-unit records, and that fetch several lookup lists. Most operations have a blocking
' function plus two ...Async overloads. The blocking function puts its arguments in an object
' array, passes them to the inherited Invoke, and casts element 0 of the reply to the declared
' type. The async path creates one callback delegate per operation and hands it to InvokeAsync
' along with the caller's state; that callback wraps the completion data in an operation-specific
' event args object and raises the matching Completed event. Option Strict is off, so implicit
' narrowing compiles here, and the explicit CType calls do the conversions.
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
    Public Overloads Sub GetLineListAsync(ByVal iUserGroup As Integer)
        ' Passing Nothing as the state means the completion event cannot tell this call apart from
        ' other pending GetLineList calls. It also means the call places no uniqueness demand on
        ' calls running at the same time.
        Me.GetLineListAsync(iUserGroup, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetLineListAsync(ByVal iUserGroup As Integer, ByVal userState As Object)
        ' The callback delegate is created on the first async call on this instance and stored.
        ' Every later call reuses that one delegate instead of building a new one each time.
        If (Me.GetLineListOperationCompleted Is Nothing) Then
            ' AddressOf binds the private handler below, so completion always goes through
            ' OnGetLineListOperationCompleted before any subscriber sees it.
            Me.GetLineListOperationCompleted = AddressOf Me.OnGetLineListOperationCompleted
        End If
        ' iUserGroup is boxed into a one-element array, and its position must match the remote
        ' operation's parameter order. InvokeAsync returns at once and later calls the stored
        ' callback. A non-Nothing userState must differ from that of every call still pending on
        ' this object, or InvokeAsync throws. The same value can be given to CancelAsync to cancel
        ' this call.
        Me.InvokeAsync("GetLineList", New Object() {iUserGroup}, Me.GetLineListOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs once per finished GetLineList call, whether the call succeeded, failed or was
    ''' cancelled. It is the only place in this class where GetLineListCompleted is raised.
    ''' </summary>
    Private Sub OnGetLineListOperationCompleted(ByVal arg As Object)
        ' GetLineListCompletedEvent is the hidden delegate field that Visual Basic creates behind
        ' the GetLineListCompleted event. Not binds more loosely than Is, so this reads Not (field
        ' Is Nothing), and the event args are built only when a handler is attached.
        If (Not (Me.GetLineListCompletedEvent) Is Nothing) Then
            ' The parameter is typed Object because the callback is a SendOrPostCallback.
            ' InvokeAsync passes an InvokeCompletedEventArgs, so the cast holds.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are passed on unchanged. A failed call
            ' therefore still raises the event, with Error set, instead of throwing on this
            ' thread.
            RaiseEvent GetLineListCompleted(Me, New GetLineListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/InsertLineInfo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function InsertLineInfo(ByVal objInformation As LineInformation) As LineInformation
        ' Invoke blocks until the reply arrives. The name string must equal this method's own
        ' name, because Invoke uses that name to find the SOAP attribute metadata; renaming one
        ' without the other breaks the call. A SOAP fault comes back as a SoapException thrown
        ' from here.
        Dim results() As Object = Me.Invoke("InsertLineInfo", New Object() {objInformation})
        ' Element 0 holds the operation's return value. If that element is Nothing, CType gives
        ' Nothing rather than an error; if it holds an object of another type, CType raises
        ' InvalidCastException.
        Return CType(results(0),LineInformation)
    End Function
    
    '''<remarks/>
    Public Overloads Sub InsertLineInfoAsync(ByVal objInformation As LineInformation)
        ' Convenience overload that forwards with no state, which is the same as calling the
        ' two-argument form with Nothing.
        Me.InsertLineInfoAsync(objInformation, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub InsertLineInfoAsync(ByVal objInformation As LineInformation, ByVal userState As Object)
        ' Same lazy setup as the other operations: the delegate field stays Nothing until the
        ' first InsertLineInfoAsync call on this object.
        If (Me.InsertLineInfoOperationCompleted Is Nothing) Then
            Me.InsertLineInfoOperationCompleted = AddressOf Me.OnInsertLineInfoOperationCompleted
        End If
        ' objInformation is serialized when the request is sent, not here. Changes the caller
        ' makes to it before then may be included in the request.
        Me.InvokeAsync("InsertLineInfo", New Object() {objInformation}, Me.InsertLineInfoOperationCompleted, userState)
    End Sub
    
    Private Sub OnInsertLineInfoOperationCompleted(ByVal arg As Object)
        ' The handler check keeps the cost at zero when nobody subscribes to
        ' InsertLineInfoCompleted.
        If (Not (Me.InsertLineInfoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The new event args carry the raw Results array, so the inserted LineInformation
            ' returned by the server is read from that array's first element.
            RaiseEvent InsertLineInfoCompleted(Me, New InsertLineInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateLineInfo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdateLineInfo(ByVal objInformation As LineInformation) As LineInformation
        ' Uses the same request shape as InsertLineInfo, a single LineInformation; only the
        ' operation name and SOAP action decide which server method runs.
        Dim results() As Object = Me.Invoke("UpdateLineInfo", New Object() {objInformation})
        ' The caller receives a new deserialized LineInformation, not the object it passed in, so
        ' it should use the returned instance to see the server's values.
        Return CType(results(0),LineInformation)
    End Function
    
    '''<remarks/>
    Public Overloads Sub UpdateLineInfoAsync(ByVal objInformation As LineInformation)
        ' Forwards with Nothing as state; concurrent calls made this way cannot be cancelled
        ' individually.
        Me.UpdateLineInfoAsync(objInformation, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UpdateLineInfoAsync(ByVal objInformation As LineInformation, ByVal userState As Object)
        ' The callback field is set at most once per instance, because the check and the
        ' assignment only run while it is still Nothing.
        If (Me.UpdateLineInfoOperationCompleted Is Nothing) Then
            Me.UpdateLineInfoOperationCompleted = AddressOf Me.OnUpdateLineInfoOperationCompleted
        End If
        ' The update request carries the whole object, so every serialized field of objInformation
        ' is sent, not only the changed ones.
        Me.InvokeAsync("UpdateLineInfo", New Object() {objInformation}, Me.UpdateLineInfoOperationCompleted, userState)
    End Sub
    
    Private Sub OnUpdateLineInfoOperationCompleted(ByVal arg As Object)
        ' When no handler is attached, the result of the update is dropped without further
        ' processing.
        If (Not (Me.UpdateLineInfoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Passing invokeArgs.UserState through lets a subscriber match this event to the
            ' UpdateLineInfoAsync call that started it.
            RaiseEvent UpdateLineInfoCompleted(Me, New UpdateLineInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteLineRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DeleteLineRecord(ByVal LineId As Long) As LineInformation
        ' LineId is a Long, so the identifier is sent as a 64-bit integer. The reply is read as a
        ' LineInformation rather than a status value, so callers inspect the returned object.
        Dim results() As Object = Me.Invoke("DeleteLineRecord", New Object() {LineId})
        ' An empty reply element becomes Nothing here, which callers must handle before using the
        ' returned object.
        Return CType(results(0),LineInformation)
    End Function
    
    '''<remarks/>
    Public Overloads Sub DeleteLineRecordAsync(ByVal LineId As Long)
        ' Forwards with no state, so the DeleteLineRecordCompleted event gets Nothing as
        ' UserState.
        Me.DeleteLineRecordAsync(LineId, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeleteLineRecordAsync(ByVal LineId As Long, ByVal userState As Object)
        ' Each delete on this instance reuses the delegate created by the first
        ' DeleteLineRecordAsync call.
        If (Me.DeleteLineRecordOperationCompleted Is Nothing) Then
            Me.DeleteLineRecordOperationCompleted = AddressOf Me.OnDeleteLineRecordOperationCompleted
        End If
        ' The Long is boxed into the argument array; the server receives only the identifier, not
        ' a full record.
        Me.InvokeAsync("DeleteLineRecord", New Object() {LineId}, Me.DeleteLineRecordOperationCompleted, userState)
    End Sub
    
    Private Sub OnDeleteLineRecordOperationCompleted(ByVal arg As Object)
        ' Subscribers must attach to DeleteLineRecordCompleted before the reply arrives, or the
        ' result is never seen.
        If (Not (Me.DeleteLineRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' On failure, Error is set in the event args and the Results array must not be relied
            ' on.
            RaiseEvent DeleteLineRecordCompleted(Me, New DeleteLineRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ActivateLineRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ActivateLineRecord(ByVal LineId As Long) As LineInformation
        ' Has the same shape as DeleteLineRecord, a Long identifier in and a LineInformation out;
        ' the operation name alone picks the server action.
        Dim results() As Object = Me.Invoke("ActivateLineRecord", New Object() {LineId})
        ' Returns the record as the server sends it back after activation, cast to
        ' LineInformation.
        Return CType(results(0),LineInformation)
    End Function
    
    '''<remarks/>
    Public Overloads Sub ActivateLineRecordAsync(ByVal LineId As Long)
        ' Forwards with Nothing as state.
        Me.ActivateLineRecordAsync(LineId, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ActivateLineRecordAsync(ByVal LineId As Long, ByVal userState As Object)
        ' Creates the activation callback once per instance and stores it in its own field,
        ' separate from the other operations' callbacks.
        If (Me.ActivateLineRecordOperationCompleted Is Nothing) Then
            Me.ActivateLineRecordOperationCompleted = AddressOf Me.OnActivateLineRecordOperationCompleted
        End If
        ' Returns at once; the outcome arrives only through ActivateLineRecordCompleted.
        Me.InvokeAsync("ActivateLineRecord", New Object() {LineId}, Me.ActivateLineRecordOperationCompleted, userState)
    End Sub
    
    Private Sub OnActivateLineRecordOperationCompleted(ByVal arg As Object)
        ' Same guard as the other handlers: with no handler attached, the completion is dropped.
        If (Not (Me.ActivateLineRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Cancelled in the event args is true when the call was cancelled through its
            ' userState, in which case no result is meaningful.
            RaiseEvent ActivateLineRecordCompleted(Me, New ActivateLineRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetJobList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetJobList(ByVal userGroupId As Integer) As JobInformation()
        ' userGroupId is an Integer and is sent as a 32-bit value. Note that the GetLineList calls
        ' above use the parameter name iUserGroup for the same kind of argument.
        Dim results() As Object = Me.Invoke("GetJobList", New Object() {userGroupId})
        ' The entire list is element 0 of the reply, cast as one JobInformation array. Callers
        ' should handle both Nothing and a zero-length array as "no jobs".
        Return CType(results(0),JobInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetJobListAsync(ByVal userGroupId As Integer)
        ' Forwards with Nothing as state; the list still arrives through GetJobListCompleted.
        Me.GetJobListAsync(userGroupId, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetJobListAsync(ByVal userGroupId As Integer, ByVal userState As Object)
        ' The GetJobList callback field is set once and then shared by every GetJobListAsync call
        ' on this instance.
        If (Me.GetJobListOperationCompleted Is Nothing) Then
            Me.GetJobListOperationCompleted = AddressOf Me.OnGetJobListOperationCompleted
        End If
        ' The single userGroupId argument is the only filter sent; any further filtering must
        ' happen on the returned array.
        Me.InvokeAsync("GetJobList", New Object() {userGroupId}, Me.GetJobListOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetJobListOperationCompleted(ByVal arg As Object)
        ' Skips building event args when no handler is attached to GetJobListCompleted.
        If (Not (Me.GetJobListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The job array stays inside Results until a subscriber reads it.
            RaiseEvent GetJobListCompleted(Me, New GetJobListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/InsertJobInfo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function InsertJobInfo(ByVal objInformation As JobInformation) As JobInformation
        ' Sends one JobInformation and reads one back; the returned object is separate from the
        ' argument.
        Dim results() As Object = Me.Invoke("InsertJobInfo", New Object() {objInformation})
        ' A wrong element type in the reply raises InvalidCastException here instead of returning
        ' Nothing.
        Return CType(results(0),JobInformation)
    End Function
    
    '''<remarks/>
    Public Overloads Sub InsertJobInfoAsync(ByVal objInformation As JobInformation)
        ' Forwards with no state.
        Me.InsertJobInfoAsync(objInformation, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub InsertJobInfoAsync(ByVal objInformation As JobInformation, ByVal userState As Object)
        ' Lazily binds OnInsertJobInfoOperationCompleted so that the completion goes through that
        ' handler.
        If (Me.InsertJobInfoOperationCompleted Is Nothing) Then
            Me.InsertJobInfoOperationCompleted = AddressOf Me.OnInsertJobInfoOperationCompleted
        End If
        ' A non-Nothing userState must be unique among pending InsertJobInfo calls on this object.
        Me.InvokeAsync("InsertJobInfo", New Object() {objInformation}, Me.InsertJobInfoOperationCompleted, userState)
    End Sub
    
    Private Sub OnInsertJobInfoOperationCompleted(ByVal arg As Object)
        ' No handler attached means no allocation and no event.
        If (Not (Me.InsertJobInfoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Passes Error through, so a failed insert is reported in the event rather than thrown
            ' from here.
            RaiseEvent InsertJobInfoCompleted(Me, New InsertJobInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateJobInfo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdateJobInfo(ByVal objInformation As JobInformation) As JobInformation
        ' Same request shape as InsertJobInfo; only the operation name and its matching attribute
        ' route the call to the update action.
        Dim results() As Object = Me.Invoke("UpdateJobInfo", New Object() {objInformation})
        ' Returns the JobInformation that the server sends back in element 0.
        Return CType(results(0),JobInformation)
    End Function
    
    '''<remarks/>
    Public Overloads Sub UpdateJobInfoAsync(ByVal objInformation As JobInformation)
        ' Forwards with Nothing as state.
        Me.UpdateJobInfoAsync(objInformation, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UpdateJobInfoAsync(ByVal objInformation As JobInformation, ByVal userState As Object)
        ' Stores the callback once; later update calls reuse it.
        If (Me.UpdateJobInfoOperationCompleted Is Nothing) Then
            Me.UpdateJobInfoOperationCompleted = AddressOf Me.OnUpdateJobInfoOperationCompleted
        End If
        ' objInformation is serialized in full when the request is sent.
        Me.InvokeAsync("UpdateJobInfo", New Object() {objInformation}, Me.UpdateJobInfoOperationCompleted, userState)
    End Sub
    
    Private Sub OnUpdateJobInfoOperationCompleted(ByVal arg As Object)
        ' Standard guard on the hidden UpdateJobInfoCompleted delegate field.
        If (Not (Me.UpdateJobInfoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' UserState lets a subscriber match this result to its originating call.
            RaiseEvent UpdateJobInfoCompleted(Me, New UpdateJobInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteJobRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DeleteJobRecord(ByVal JobId As Long) As JobInformation
        ' JobId is a Long; only the identifier goes over the wire, and a JobInformation comes
        ' back.
        Dim results() As Object = Me.Invoke("DeleteJobRecord", New Object() {JobId})
        ' Callers should check for Nothing before using the returned object.
        Return CType(results(0),JobInformation)
    End Function
    
    '''<remarks/>
    Public Overloads Sub DeleteJobRecordAsync(ByVal JobId As Long)
        ' Forwards with no state.
        Me.DeleteJobRecordAsync(JobId, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeleteJobRecordAsync(ByVal JobId As Long, ByVal userState As Object)
        ' The callback is created once per instance.
        If (Me.DeleteJobRecordOperationCompleted Is Nothing) Then
            Me.DeleteJobRecordOperationCompleted = AddressOf Me.OnDeleteJobRecordOperationCompleted
        End If
        ' Returns immediately; the delete outcome is reported only through
        ' DeleteJobRecordCompleted.
        Me.InvokeAsync("DeleteJobRecord", New Object() {JobId}, Me.DeleteJobRecordOperationCompleted, userState)
    End Sub
    
    Private Sub OnDeleteJobRecordOperationCompleted(ByVal arg As Object)
        ' Completion is dropped when no subscriber is attached.
        If (Not (Me.DeleteJobRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Cancelled and Error are both passed through; a subscriber should check them before
            ' reading the result.
            RaiseEvent DeleteJobRecordCompleted(Me, New DeleteJobRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ActivateJobRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ActivateJobRecord(ByVal JobId As Long) As JobInformation
        ' Mirrors ActivateLineRecord but targets job records through its own operation name.
        Dim results() As Object = Me.Invoke("ActivateJobRecord", New Object() {JobId})
        ' Element 0 is cast to JobInformation; a Nothing element yields Nothing.
        Return CType(results(0),JobInformation)
    End Function
    
    '''<remarks/>
    Public Overloads Sub ActivateJobRecordAsync(ByVal JobId As Long)
        ' Forwards with Nothing as state.
        Me.ActivateJobRecordAsync(JobId, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ActivateJobRecordAsync(ByVal JobId As Long, ByVal userState As Object)
        ' Delegate setup runs only on the first ActivateJobRecordAsync call on this instance.
        If (Me.ActivateJobRecordOperationCompleted Is Nothing) Then
            Me.ActivateJobRecordOperationCompleted = AddressOf Me.OnActivateJobRecordOperationCompleted
        End If
        ' The boxed JobId is the only argument sent.
        Me.InvokeAsync("ActivateJobRecord", New Object() {JobId}, Me.ActivateJobRecordOperationCompleted, userState)
    End Sub
    
    Private Sub OnActivateJobRecordOperationCompleted(ByVal arg As Object)
        ' Skips the event when there are no handlers.
        If (Not (Me.ActivateJobRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the completion in ActivateJobRecordCompletedEventArgs for subscribers.
            RaiseEvent ActivateJobRecordCompleted(Me, New ActivateJobRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/InsertBussinesInfo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function InsertBussinesInfo(ByVal objBusUnitInformation As BusUnitInformation) As BusUnitInformation
        ' The spelling InsertBussinesInfo must be kept in both the name string and the SOAP
        ' attribute, because the server operation is found by that exact text.
        Dim results() As Object = Me.Invoke("InsertBussinesInfo", New Object() {objBusUnitInformation})
        ' Returns a BusUnitInformation built from the reply, not the object that was sent.
        Return CType(results(0),BusUnitInformation)
    End Function
    
    '''<remarks/>
    Public Overloads Sub InsertBussinesInfoAsync(ByVal objBusUnitInformation As BusUnitInformation)
        ' Forwards with no state.
        Me.InsertBussinesInfoAsync(objBusUnitInformation, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub InsertBussinesInfoAsync(ByVal objBusUnitInformation As BusUnitInformation, ByVal userState As Object)
        ' Creates the business-unit insert callback once and reuses it.
        If (Me.InsertBussinesInfoOperationCompleted Is Nothing) Then
            Me.InsertBussinesInfoOperationCompleted = AddressOf Me.OnInsertBussinesInfoOperationCompleted
        End If
        ' The argument is serialized when the request is sent, so changes made to it before then
        ' may be included.
        Me.InvokeAsync("InsertBussinesInfo", New Object() {objBusUnitInformation}, Me.InsertBussinesInfoOperationCompleted, userState)
    End Sub
    
    Private Sub OnInsertBussinesInfoOperationCompleted(ByVal arg As Object)
        ' Guards against raising with no subscribers.
        If (Not (Me.InsertBussinesInfoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error carries any SOAP fault or transport failure from the insert.
            RaiseEvent InsertBussinesInfoCompleted(Me, New InsertBussinesInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateBussinesInfo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdateBussinesInfo(ByVal objBusUnitInformation As BusUnitInformation) As BusUnitInformation
        ' Same single-object request as the insert; the operation name decides whether the server
        ' inserts or updates.
        Dim results() As Object = Me.Invoke("UpdateBussinesInfo", New Object() {objBusUnitInformation})
        ' Element 0 is cast to BusUnitInformation.
        Return CType(results(0),BusUnitInformation)
    End Function
    
    '''<remarks/>
    Public Overloads Sub UpdateBussinesInfoAsync(ByVal objBusUnitInformation As BusUnitInformation)
        ' Forwards with Nothing as state.
        Me.UpdateBussinesInfoAsync(objBusUnitInformation, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UpdateBussinesInfoAsync(ByVal objBusUnitInformation As BusUnitInformation, ByVal userState As Object)
        ' Lazy, once-per-instance delegate setup.
        If (Me.UpdateBussinesInfoOperationCompleted Is Nothing) Then
            Me.UpdateBussinesInfoOperationCompleted = AddressOf Me.OnUpdateBussinesInfoOperationCompleted
        End If
        ' Returns at once; the result arrives only through UpdateBussinesInfoCompleted.
        Me.InvokeAsync("UpdateBussinesInfo", New Object() {objBusUnitInformation}, Me.UpdateBussinesInfoOperationCompleted, userState)
    End Sub
    
    Private Sub OnUpdateBussinesInfoOperationCompleted(ByVal arg As Object)
        ' No subscriber means nothing is raised.
        If (Not (Me.UpdateBussinesInfoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' All four completion fields are forwarded unchanged.
            RaiseEvent UpdateBussinesInfoCompleted(Me, New UpdateBussinesInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteBussinesRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DeleteBussinesRecord(ByVal BussinesId As Long) As BusUnitInformation
        ' BussinesId is a Long sent alone; the reply is read as a BusUnitInformation.
        Dim results() As Object = Me.Invoke("DeleteBussinesRecord", New Object() {BussinesId})
        ' A Nothing reply element gives Nothing, which callers must handle.
        Return CType(results(0),BusUnitInformation)
    End Function
    
    '''<remarks/>
    Public Overloads Sub DeleteBussinesRecordAsync(ByVal BussinesId As Long)
        ' Forwards with no state.
        Me.DeleteBussinesRecordAsync(BussinesId, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeleteBussinesRecordAsync(ByVal BussinesId As Long, ByVal userState As Object)
        ' Creates the delete callback only once.
        If (Me.DeleteBussinesRecordOperationCompleted Is Nothing) Then
            Me.DeleteBussinesRecordOperationCompleted = AddressOf Me.OnDeleteBussinesRecordOperationCompleted
        End If
        ' A non-Nothing userState must not match another pending call on this object.
        Me.InvokeAsync("DeleteBussinesRecord", New Object() {BussinesId}, Me.DeleteBussinesRecordOperationCompleted, userState)
    End Sub
    
    Private Sub OnDeleteBussinesRecordOperationCompleted(ByVal arg As Object)
        ' Standard handler guard.
        If (Not (Me.DeleteBussinesRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Subscribers read the outcome from Results only when Error is Nothing and Cancelled
            ' is false.
            RaiseEvent DeleteBussinesRecordCompleted(Me, New DeleteBussinesRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetCurrentUserWindowsLoginValidation", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetCurrentUserWindowsLoginValidation(ByVal userName As String) As String
        ' userName is sent exactly as given; this method does no trimming or validation of it.
        Dim results() As Object = Me.Invoke("GetCurrentUserWindowsLoginValidation", New Object() {userName})
        ' The reply is a plain string; CType returns Nothing when the element is empty.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetCurrentUserWindowsLoginValidationAsync(ByVal userName As String)
        ' Forwards with Nothing as state.
        Me.GetCurrentUserWindowsLoginValidationAsync(userName, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetCurrentUserWindowsLoginValidationAsync(ByVal userName As String, ByVal userState As Object)
        ' Stores the validation callback once per instance.
        If (Me.GetCurrentUserWindowsLoginValidationOperationCompleted Is Nothing) Then
            Me.GetCurrentUserWindowsLoginValidationOperationCompleted = AddressOf Me.OnGetCurrentUserWindowsLoginValidationOperationCompleted
        End If
        ' The single string argument is boxed into the array just like the numeric identifiers.
        Me.InvokeAsync("GetCurrentUserWindowsLoginValidation", New Object() {userName}, Me.GetCurrentUserWindowsLoginValidationOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetCurrentUserWindowsLoginValidationOperationCompleted(ByVal arg As Object)
        ' Skips the event when no handler is attached.
        If (Not (Me.GetCurrentUserWindowsLoginValidationCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The returned string is reached through the Results array inside the event args.
            RaiseEvent GetCurrentUserWindowsLoginValidationCompleted(Me, New GetCurrentUserWindowsLoginValidationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDatasetFilterQueryInformationList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetDatasetFilterQueryInformationList() As DatasetFilterQueryInformation()
        ' New Object(-1) {} is a zero-length array, since an upper bound of -1 means no elements,
        ' so the operation is called with no arguments.
        Dim results() As Object = Me.Invoke("GetDatasetFilterQueryInformationList", New Object(-1) {})
        ' The whole list is one DatasetFilterQueryInformation array in element 0; callers should
        ' handle both Nothing and an empty array.
        Return CType(results(0),DatasetFilterQueryInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetDatasetFilterQueryInformationListAsync()
        ' The only argument is the state, which is Nothing here.
        Me.GetDatasetFilterQueryInformationListAsync(Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetDatasetFilterQueryInformationListAsync(ByVal userState As Object)
        ' Builds the callback only on the first call.
        If (Me.GetDatasetFilterQueryInformationListOperationCompleted Is Nothing) Then
            Me.GetDatasetFilterQueryInformationListOperationCompleted = AddressOf Me.OnGetDatasetFilterQueryInformationListOperationCompleted
        End If
        ' Also sends an empty argument array, matching the blocking form.
        Me.InvokeAsync("GetDatasetFilterQueryInformationList", New Object(-1) {}, Me.GetDatasetFilterQueryInformationListOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetDatasetFilterQueryInformationListOperationCompleted(ByVal arg As Object)
        ' Standard guard against raising with no subscribers.
        If (Not (Me.GetDatasetFilterQueryInformationListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Forwards the completion data so subscribers can read the list from Results.
            RaiseEvent GetDatasetFilterQueryInformationListCompleted(Me, New GetDatasetFilterQueryInformationListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetTypeOfReportInformationList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetTypeOfReportInformationList() As TypeOfReportInformation()
        ' Takes no arguments and sends an empty object array.
        Dim results() As Object = Me.Invoke("GetTypeOfReportInformationList", New Object(-1) {})
        ' Element 0 is cast as a whole TypeOfReportInformation array.
        Return CType(results(0),TypeOfReportInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetTypeOfReportInformationListAsync()
        ' Forwards with Nothing as state.
        Me.GetTypeOfReportInformationListAsync(Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetTypeOfReportInformationListAsync(ByVal userState As Object)
        ' The delegate is created once and reused.
        If (Me.GetTypeOfReportInformationListOperationCompleted Is Nothing) Then
            Me.GetTypeOfReportInformationListOperationCompleted = AddressOf Me.OnGetTypeOfReportInformationListOperationCompleted
        End If
        ' Returns immediately; the list arrives through GetTypeOfReportInformationListCompleted.
        Me.InvokeAsync("GetTypeOfReportInformationList", New Object(-1) {}, Me.GetTypeOfReportInformationListOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetTypeOfReportInformationListOperationCompleted(ByVal arg As Object)
        ' No subscriber means no event args are built.
        If (Not (Me.GetTypeOfReportInformationListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error and Cancelled are forwarded so failures reach the subscriber.
            RaiseEvent GetTypeOfReportInformationListCompleted(Me, New GetTypeOfReportInformationListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetTriggerParameterInformationList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetTriggerParameterInformationList() As TriggerParameterInformation()
        ' Takes no arguments and sends an empty object array.
        Dim results() As Object = Me.Invoke("GetTriggerParameterInformationList", New Object(-1) {})
        ' The whole array is element 0; an empty reply may give Nothing.
        Return CType(results(0),TriggerParameterInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetTriggerParameterInformationListAsync()
        ' Forwards with no state.
        Me.GetTriggerParameterInformationListAsync(Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetTriggerParameterInformationListAsync(ByVal userState As Object)
        ' Sets up the callback on the first call only.
        If (Me.GetTriggerParameterInformationListOperationCompleted Is Nothing) Then
            Me.GetTriggerParameterInformationListOperationCompleted = AddressOf Me.OnGetTriggerParameterInformationListOperationCompleted
        End If
        ' Same zero-argument request as the blocking function.
        Me.InvokeAsync("GetTriggerParameterInformationList", New Object(-1) {}, Me.GetTriggerParameterInformationListOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetTriggerParameterInformationListOperationCompleted(ByVal arg As Object)
        ' Skips raising when there are no handlers.
        If (Not (Me.GetTriggerParameterInformationListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the completion in the list-specific event args for subscribers.
            RaiseEvent GetTriggerParameterInformationListCompleted(Me, New GetTriggerParameterInformationListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetOutputParameterInformationList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetOutputParameterInformationList(ByVal strFormType As String) As OutputParameterInformation()
        ' strFormType is the one parameter that decides which output parameters are returned; it
        ' is passed through unchanged.
        Dim results() As Object = Me.Invoke("GetOutputParameterInformationList", New Object() {strFormType})
        ' The returned array is element 0 of the reply, cast to an OutputParameterInformation
        ' array.
        Return CType(results(0),OutputParameterInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetOutputParameterInformationListAsync(ByVal strFormType As String)
        ' Forwards with Nothing as state.
        Me.GetOutputParameterInformationListAsync(strFormType, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetOutputParameterInformationListAsync(ByVal strFormType As String, ByVal userState As Object)
        ' As with the other operations, the callback is assigned only while its field is still
        ' Nothing.
        If (Me.GetOutputParameterInformationListOperationCompleted Is Nothing) Then
            Me.GetOutputParameterInformationListOperationCompleted = AddressOf Me.OnGetOutputParameterInformationListOperationCompleted
        End If
        ' Starts the call and returns at once; the result is delivered through the stored
        ' completion callback.
        Me.InvokeAsync("GetOutputParameterInformationList", New Object() {strFormType}, Me.GetOutputParameterInformationListOperationCompleted, userState)
    End Sub
    
End Class
