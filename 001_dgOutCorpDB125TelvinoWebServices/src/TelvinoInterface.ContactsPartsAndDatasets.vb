' Client-side proxy calls to a SOAP web service, built on SoapHttpClientProtocol so the base class
' writes each request, sends it and reads the reply. Each remote operation comes in three forms. A
' blocking function passes its arguments to Invoke and casts the first result. Two Async overloads
' start the same call without waiting. A private callback turns the base class's
' InvokeCompletedEventArgs into the operation's own event-args type and raises the matching
' Completed event, but only when a handler is attached. The callback delegates are kept in fields
' and created on first use, and the events they raise are declared elsewhere in this partial
' class.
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
    ''' Runs when an asynchronous ActiveDeactiveDcsTranslator call finishes. InvokeAsync hands it
    ''' the base class's completion data typed as Object, and this routine repackages that data so
    ''' handlers receive the operation's own args type.
    ''' </summary>
    Private Sub OnActiveDeactiveDcsTranslatorOperationCompleted(ByVal arg As Object)
        ' ActiveDeactiveDcsTranslatorCompletedEvent is the hidden delegate field Visual Basic
        ' creates for the ActiveDeactiveDcsTranslatorCompleted event. It is Nothing while no
        ' handler is attached, so with no subscribers the outcome, including any error, is dropped
        ' unread.
        If (Not (Me.ActiveDeactiveDcsTranslatorCompletedEvent) Is Nothing) Then
            ' The framework delivers an InvokeCompletedEventArgs typed as Object, so it is cast
            ' back before its Results, Error, Cancelled and UserState are read.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' A failed or cancelled call still reaches handlers, with Error or Cancelled set.
            ' Handlers should check those before using Results. UserState is the same object given
            ' when the call was started.
            RaiseEvent ActiveDeactiveDcsTranslatorCompleted(Me, New ActiveDeactiveDcsTranslatorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Blocking call. Invoke writes tID as the only child of a wrapper element (Wrapped, Literal),
    ''' sends it with the SOAP action named in the attribute and waits for the reply. A SOAP fault
    ''' or transport failure surfaces here as an exception, not as a return value.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetTranslatorextInformation", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetTranslatorextInformation(ByVal tID As Long) As String
        ' The name passed to Invoke must equal this function's name, because the base class finds
        ' the method by that name to read its SOAP attribute and parameter list. Renaming one
        ' without the other breaks the call at run time, not at compile time.
        Dim results() As Object = Me.Invoke("GetTranslatorextInformation", New Object() {tID})
        ' Index 0 of the results array holds the operation's return value, because there are no
        ' ByRef parameters to add further entries. A nil return value casts to Nothing.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Passing Nothing as userState means the completion event carries no caller token, so
    ''' concurrent calls cannot be told apart by their handlers.
    ''' </summary>
    Public Overloads Sub GetTranslatorextInformationAsync(ByVal tID As Long)
        Me.GetTranslatorextInformationAsync(tID, Nothing)
    End Sub
    
    Public Overloads Sub GetTranslatorextInformationAsync(ByVal tID As Long, ByVal userState As Object)
        ' The callback delegate is created on first use and kept in a field, so every later call
        ' on this proxy reuses one instance instead of allocating a new delegate each time.
        If (Me.GetTranslatorextInformationOperationCompleted Is Nothing) Then
            Me.GetTranslatorextInformationOperationCompleted = AddressOf Me.OnGetTranslatorextInformationOperationCompleted
        End If
        ' Returns at once, and the reply arrives through the stored callback. The base class ties
        ' userState to the pending call and rejects a state object that is still in use, so
        ' overlapping calls need distinct userState values.
        Me.InvokeAsync("GetTranslatorextInformation", New Object() {tID}, Me.GetTranslatorextInformationOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' The completion callback runs through the base class's AsyncOperation, so it is posted to the
    ''' synchronization context that was current when InvokeAsync was called, for example a UI
    ''' thread.
    ''' </summary>
    Private Sub OnGetTranslatorextInformationOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetTranslatorextInformationCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetTranslatorextInformationCompleted(Me, New GetTranslatorextInformationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends strIds and iLookupTbl as two child elements in that order. The reply is deserialized
    ''' into a ContactInformation array, so callers must handle zero, one or many entries as well as
    ''' Nothing.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetContactInformationList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetContactInformationList(ByVal strIds As String, ByVal iLookupTbl As Integer) As ContactInformation()
        ' Each element of the array is paired with the function's parameter at the same position
        ' when the request is written. Reordering the array without reordering the signature would
        ' send strIds under the wrong element name.
        Dim results() As Object = Me.Invoke("GetContactInformationList", New Object() {strIds, iLookupTbl})
        Return CType(results(0),ContactInformation())
    End Function
    
    ''' <summary>
    ''' Forwards to the stateful overload with Nothing as userState. It exists so that callers who
    ''' start only one request at a time need not supply a token.
    ''' </summary>
    Public Overloads Sub GetContactInformationListAsync(ByVal strIds As String, ByVal iLookupTbl As Integer)
        Me.GetContactInformationListAsync(strIds, iLookupTbl, Nothing)
    End Sub
    
    Public Overloads Sub GetContactInformationListAsync(ByVal strIds As String, ByVal iLookupTbl As Integer, ByVal userState As Object)
        ' Because of this check, AddressOf runs only once per proxy instance, however many list
        ' requests are started.
        If (Me.GetContactInformationListOperationCompleted Is Nothing) Then
            Me.GetContactInformationListOperationCompleted = AddressOf Me.OnGetContactInformationListOperationCompleted
        End If
        ' Both arguments travel in the same positions as in the blocking call, so the synchronous
        ' and asynchronous paths send identical request bodies.
        Me.InvokeAsync("GetContactInformationList", New Object() {strIds, iLookupTbl}, Me.GetContactInformationListOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Wraps the outcome for GetContactInformationListCompleted. Without a subscriber, nothing is
    ''' raised and the returned array is discarded.
    ''' </summary>
    Private Sub OnGetContactInformationListOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetContactInformationListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetContactInformationListCompleted(Me, New GetContactInformationListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Takes the same two parameters and returns the same array type as GetContactInformationList,
    ''' but uses a different SOAP action and wrapper element. The service therefore treats it as a
    ''' separate operation, and copying the attribute from the neighbouring method would silently
    ''' call the other one.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetContactUserInformationList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetContactUserInformationList(ByVal strIds As String, ByVal iLookupTbl As Integer) As ContactInformation()
        ' The operation name here and in the async call must match exactly, including case,
        ' because the base class looks the method up by this string.
        Dim results() As Object = Me.Invoke("GetContactUserInformationList", New Object() {strIds, iLookupTbl})
        Return CType(results(0),ContactInformation())
    End Function
    
    Public Overloads Sub GetContactUserInformationListAsync(ByVal strIds As String, ByVal iLookupTbl As Integer)
        Me.GetContactUserInformationListAsync(strIds, iLookupTbl, Nothing)
    End Sub
    
    ''' <summary>
    ''' Starts the request without blocking. Any exception from the server arrives later in the
    ''' event args' Error rather than being thrown from this call.
    ''' </summary>
    Public Overloads Sub GetContactUserInformationListAsync(ByVal strIds As String, ByVal iLookupTbl As Integer, ByVal userState As Object)
        If (Me.GetContactUserInformationListOperationCompleted Is Nothing) Then
            Me.GetContactUserInformationListOperationCompleted = AddressOf Me.OnGetContactUserInformationListOperationCompleted
        End If
        Me.InvokeAsync("GetContactUserInformationList", New Object() {strIds, iLookupTbl}, Me.GetContactUserInformationListOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Builds GetContactUserInformationListCompletedEventArgs from the raw results array, which
    ''' still holds the ContactInformation array at index 0.
    ''' </summary>
    Private Sub OnGetContactUserInformationListOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetContactUserInformationListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetContactUserInformationListCompleted(Me, New GetContactUserInformationListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Takes no arguments, so the request carries only an empty wrapper element for the operation,
    ''' and the reply supplies a single string.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetRoleIdsList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetRoleIdsList() As String
        ' New Object(-1) {} declares an upper bound of -1, which gives an array of length 0.
        ' Invoke is handed this empty array because the operation has no parameters to send.
        Dim results() As Object = Me.Invoke("GetRoleIdsList", New Object(-1) {})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub GetRoleIdsListAsync()
        ' With no operation parameters, the only value left to forward is userState, which is
        ' Nothing here.
        Me.GetRoleIdsListAsync(Nothing)
    End Sub
    
    Public Overloads Sub GetRoleIdsListAsync(ByVal userState As Object)
        If (Me.GetRoleIdsListOperationCompleted Is Nothing) Then
            Me.GetRoleIdsListOperationCompleted = AddressOf Me.OnGetRoleIdsListOperationCompleted
        End If
        ' Sends the same empty argument array as the blocking form, so both paths produce the same
        ' request.
        Me.InvokeAsync("GetRoleIdsList", New Object(-1) {}, Me.GetRoleIdsListOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises GetRoleIdsListCompleted only when a handler is attached. A cancelled call still
    ''' raises it, with Cancelled set.
    ''' </summary>
    Private Sub OnGetRoleIdsListOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetRoleIdsListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetRoleIdsListCompleted(Me, New GetRoleIdsListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends iOldUserID, iNewUserID and strMachineName in that order. The two IDs share the Integer
    ''' type, so passing them swapped still compiles but sends reversed values to the service.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ReassignContactUser", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ReassignContactUser(ByVal iOldUserID As Integer, ByVal iNewUserID As Integer, ByVal strMachineName As String) As String
        ' The three-element array mirrors the parameter list position by position: index 0 is
        ' iOldUserID, 1 is iNewUserID and 2 is strMachineName.
        Dim results() As Object = Me.Invoke("ReassignContactUser", New Object() {iOldUserID, iNewUserID, strMachineName})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub ReassignContactUserAsync(ByVal iOldUserID As Integer, ByVal iNewUserID As Integer, ByVal strMachineName As String)
        Me.ReassignContactUserAsync(iOldUserID, iNewUserID, strMachineName, Nothing)
    End Sub
    
    ''' <summary>
    ''' userState is the fourth argument here and is passed through untouched to the completion
    ''' event, never sent to the service.
    ''' </summary>
    Public Overloads Sub ReassignContactUserAsync(ByVal iOldUserID As Integer, ByVal iNewUserID As Integer, ByVal strMachineName As String, ByVal userState As Object)
        If (Me.ReassignContactUserOperationCompleted Is Nothing) Then
            Me.ReassignContactUserOperationCompleted = AddressOf Me.OnReassignContactUserOperationCompleted
        End If
        Me.InvokeAsync("ReassignContactUser", New Object() {iOldUserID, iNewUserID, strMachineName}, Me.ReassignContactUserOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Any string the service returns reaches handlers inside Results at index 0 of the args built
    ''' here.
    ''' </summary>
    Private Sub OnReassignContactUserOperationCompleted(ByVal arg As Object)
        If (Not (Me.ReassignContactUserCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ReassignContactUserCompleted(Me, New ReassignContactUserCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' uID and dsID are 64-bit Long values. The reply is a DataSourceInformation array rather than
    ''' a single object, so callers must allow for empty, multiple or Nothing results.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDataSourceRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetDataSourceRecord(ByVal uID As Long, ByVal dsID As Long) As DataSourceInformation()
        Dim results() As Object = Me.Invoke("GetDataSourceRecord", New Object() {uID, dsID})
        Return CType(results(0),DataSourceInformation())
    End Function
    
    ''' <summary>
    ''' Forwards both Long arguments unchanged with a Nothing userState.
    ''' </summary>
    Public Overloads Sub GetDataSourceRecordAsync(ByVal uID As Long, ByVal dsID As Long)
        Me.GetDataSourceRecordAsync(uID, dsID, Nothing)
    End Sub
    
    Public Overloads Sub GetDataSourceRecordAsync(ByVal uID As Long, ByVal dsID As Long, ByVal userState As Object)
        If (Me.GetDataSourceRecordOperationCompleted Is Nothing) Then
            Me.GetDataSourceRecordOperationCompleted = AddressOf Me.OnGetDataSourceRecordOperationCompleted
        End If
        ' Queues the request and returns. The stored delegate will route the reply to
        ' OnGetDataSourceRecordOperationCompleted.
        Me.InvokeAsync("GetDataSourceRecord", New Object() {uID, dsID}, Me.GetDataSourceRecordOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Converts the base class's completion data into GetDataSourceRecordCompletedEventArgs for
    ''' subscribers of GetDataSourceRecordCompleted.
    ''' </summary>
    Private Sub OnGetDataSourceRecordOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetDataSourceRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetDataSourceRecordCompleted(Me, New GetDataSourceRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Four parameters go out in signature order. For example, a call GetPartRecord(uID,
    ''' strPartName, strDatasourceIDs, bIsActivePartList) builds an array whose indexes 0 to 3 hold
    ''' those values in that order, and the Boolean is written as an xs:boolean element.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetPartRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetPartRecord(ByVal uID As Long, ByVal strPartName As String, ByVal strDatasourceIDs As String, ByVal bIsActivePartList As Boolean) As PartInformation()
        ' The argument order must stay aligned with the signature. The two String parameters would
        ' accept each other's values without any compile error.
        Dim results() As Object = Me.Invoke("GetPartRecord", New Object() {uID, strPartName, strDatasourceIDs, bIsActivePartList})
        Return CType(results(0),PartInformation())
    End Function
    
    Public Overloads Sub GetPartRecordAsync(ByVal uID As Long, ByVal strPartName As String, ByVal strDatasourceIDs As String, ByVal bIsActivePartList As Boolean)
        Me.GetPartRecordAsync(uID, strPartName, strDatasourceIDs, bIsActivePartList, Nothing)
    End Sub
    
    ''' <summary>
    ''' userState is added after the four operation arguments and is the only value that is not sent
    ''' to the service.
    ''' </summary>
    Public Overloads Sub GetPartRecordAsync(ByVal uID As Long, ByVal strPartName As String, ByVal strDatasourceIDs As String, ByVal bIsActivePartList As Boolean, ByVal userState As Object)
        If (Me.GetPartRecordOperationCompleted Is Nothing) Then
            Me.GetPartRecordOperationCompleted = AddressOf Me.OnGetPartRecordOperationCompleted
        End If
        Me.InvokeAsync("GetPartRecord", New Object() {uID, strPartName, strDatasourceIDs, bIsActivePartList}, Me.GetPartRecordOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Handlers of GetPartRecordCompleted get the PartInformation array through the typed args
    ''' built from Results.
    ''' </summary>
    Private Sub OnGetPartRecordOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetPartRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetPartRecordCompleted(Me, New GetPartRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' objPartInformation is written with XmlSerializer, so only its public read/write members go
    ''' over the wire. The returned PartInformation is a new instance deserialized from the reply,
    ''' not the object that was passed in.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/InsertPartRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function InsertPartRecord(ByVal objPartInformation As PartInformation) As PartInformation
        Dim results() As Object = Me.Invoke("InsertPartRecord", New Object() {objPartInformation})
        ' Callers who want the server's version of the record must use this return value, because
        ' the argument object is not updated by the call.
        Return CType(results(0),PartInformation)
    End Function
    
    Public Overloads Sub InsertPartRecordAsync(ByVal objPartInformation As PartInformation)
        Me.InsertPartRecordAsync(objPartInformation, Nothing)
    End Sub
    
    ''' <summary>
    ''' As with the blocking form, the object's state is serialized when the request is written.
    ''' Changing it after this call starts is therefore not a reliable way to alter what is sent.
    ''' </summary>
    Public Overloads Sub InsertPartRecordAsync(ByVal objPartInformation As PartInformation, ByVal userState As Object)
        If (Me.InsertPartRecordOperationCompleted Is Nothing) Then
            Me.InsertPartRecordOperationCompleted = AddressOf Me.OnInsertPartRecordOperationCompleted
        End If
        Me.InvokeAsync("InsertPartRecord", New Object() {objPartInformation}, Me.InsertPartRecordOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises InsertPartRecordCompleted with the deserialized PartInformation reachable through the
    ''' typed args.
    ''' </summary>
    Private Sub OnInsertPartRecordOperationCompleted(ByVal arg As Object)
        If (Not (Me.InsertPartRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent InsertPartRecordCompleted(Me, New InsertPartRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Parameterless request that returns a DeviceInformation array, which is Nothing if the reply
    ''' carries a nil value.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDevicedropdown", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetDevicedropdown() As DeviceInformation()
        ' Uses the same empty argument array idiom as GetRoleIdsList: a length-0 array, because
        ' nothing is sent.
        Dim results() As Object = Me.Invoke("GetDevicedropdown", New Object(-1) {})
        Return CType(results(0),DeviceInformation())
    End Function
    
    Public Overloads Sub GetDevicedropdownAsync()
        Me.GetDevicedropdownAsync(Nothing)
    End Sub
    
    ''' <summary>
    ''' Starts the parameterless call on the asynchronous path, keeping the caller's userState for
    ''' the completion event.
    ''' </summary>
    Public Overloads Sub GetDevicedropdownAsync(ByVal userState As Object)
        If (Me.GetDevicedropdownOperationCompleted Is Nothing) Then
            Me.GetDevicedropdownOperationCompleted = AddressOf Me.OnGetDevicedropdownOperationCompleted
        End If
        Me.InvokeAsync("GetDevicedropdown", New Object(-1) {}, Me.GetDevicedropdownOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Turns the completion data into GetDevicedropdownCompletedEventArgs when a handler is
    ''' listening.
    ''' </summary>
    Private Sub OnGetDevicedropdownOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetDevicedropdownCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetDevicedropdownCompleted(Me, New GetDevicedropdownCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Has the same shape as GetDevicedropdown but uses its own action and yields PartInformation,
    ''' the same element type that GetPartRecord returns.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetPartdropdown", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetPartdropdown() As PartInformation()
        ' The cast to PartInformation() holds only if the deserialized result is that array type,
        ' which the return type declared on this method determines.
        Dim results() As Object = Me.Invoke("GetPartdropdown", New Object(-1) {})
        Return CType(results(0),PartInformation())
    End Function
    
    Public Overloads Sub GetPartdropdownAsync()
        Me.GetPartdropdownAsync(Nothing)
    End Sub
    
    ''' <summary>
    ''' Lazily creates and reuses the callback delegate, then starts the parameterless call.
    ''' </summary>
    Public Overloads Sub GetPartdropdownAsync(ByVal userState As Object)
        If (Me.GetPartdropdownOperationCompleted Is Nothing) Then
            Me.GetPartdropdownOperationCompleted = AddressOf Me.OnGetPartdropdownOperationCompleted
        End If
        Me.InvokeAsync("GetPartdropdown", New Object(-1) {}, Me.GetPartdropdownOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises GetPartdropdownCompleted only when a handler is attached; otherwise the result is
    ''' discarded.
    ''' </summary>
    Private Sub OnGetPartdropdownOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetPartdropdownCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetPartdropdownCompleted(Me, New GetPartdropdownCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends one DataSet_DeviceInformation and returns a freshly deserialized instance of the same
    ''' type. Callers should use the return value rather than expect the argument to change.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/InsertDatasetRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function InsertDatasetRecord(ByVal objDataSetInformation As DataSet_DeviceInformation) As DataSet_DeviceInformation
        ' The single-element array carries the object, which XmlSerializer writes as the
        ' operation's only child element.
        Dim results() As Object = Me.Invoke("InsertDatasetRecord", New Object() {objDataSetInformation})
        Return CType(results(0),DataSet_DeviceInformation)
    End Function
    
    Public Overloads Sub InsertDatasetRecordAsync(ByVal objDataSetInformation As DataSet_DeviceInformation)
        Me.InsertDatasetRecordAsync(objDataSetInformation, Nothing)
    End Sub
    
    ''' <summary>
    ''' Queues the insert request, and its outcome will arrive at
    ''' OnInsertDatasetRecordOperationCompleted.
    ''' </summary>
    Public Overloads Sub InsertDatasetRecordAsync(ByVal objDataSetInformation As DataSet_DeviceInformation, ByVal userState As Object)
        If (Me.InsertDatasetRecordOperationCompleted Is Nothing) Then
            Me.InsertDatasetRecordOperationCompleted = AddressOf Me.OnInsertDatasetRecordOperationCompleted
        End If
        Me.InvokeAsync("InsertDatasetRecord", New Object() {objDataSetInformation}, Me.InsertDatasetRecordOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Errors from the service are delivered in the args' Error property rather than thrown,
    ''' because this path runs after the call has already returned.
    ''' </summary>
    Private Sub OnInsertDatasetRecordOperationCompleted(ByVal arg As Object)
        If (Not (Me.InsertDatasetRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent InsertDatasetRecordCompleted(Me, New InsertDatasetRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Has the same signature as InsertDatasetRecord. Only the SOAP action and operation name
    ''' differ, so those strings are what route the request to the other server operation.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateDatasetRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdateDatasetRecord(ByVal objDataSetInformation As DataSet_DeviceInformation) As DataSet_DeviceInformation
        ' A mismatch between this string and the method name would make Invoke fail to find the
        ' method's SOAP settings at run time.
        Dim results() As Object = Me.Invoke("UpdateDatasetRecord", New Object() {objDataSetInformation})
        Return CType(results(0),DataSet_DeviceInformation)
    End Function
    
    Public Overloads Sub UpdateDatasetRecordAsync(ByVal objDataSetInformation As DataSet_DeviceInformation)
        Me.UpdateDatasetRecordAsync(objDataSetInformation, Nothing)
    End Sub
    
    ''' <summary>
    ''' Reuses the stored delegate on repeated calls, so starting many updates does not allocate new
    ''' callbacks.
    ''' </summary>
    Public Overloads Sub UpdateDatasetRecordAsync(ByVal objDataSetInformation As DataSet_DeviceInformation, ByVal userState As Object)
        If (Me.UpdateDatasetRecordOperationCompleted Is Nothing) Then
            Me.UpdateDatasetRecordOperationCompleted = AddressOf Me.OnUpdateDatasetRecordOperationCompleted
        End If
        Me.InvokeAsync("UpdateDatasetRecord", New Object() {objDataSetInformation}, Me.UpdateDatasetRecordOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Builds UpdateDatasetRecordCompletedEventArgs for subscribers of
    ''' UpdateDatasetRecordCompleted.
    ''' </summary>
    Private Sub OnUpdateDatasetRecordOperationCompleted(ByVal arg As Object)
        If (Not (Me.UpdateDatasetRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent UpdateDatasetRecordCompleted(Me, New UpdateDatasetRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends a single Long Datasetid and returns one DataSet_DeviceInformation, not an array, so no
    ''' empty-list case arises. The result can still be Nothing.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/InActivateDatasetRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function InActivateDatasetRecord(ByVal Datasetid As Long) As DataSet_DeviceInformation
        ' Datasetid is boxed into the argument array and written as an xs:long element named after
        ' the parameter.
        Dim results() As Object = Me.Invoke("InActivateDatasetRecord", New Object() {Datasetid})
        Return CType(results(0),DataSet_DeviceInformation)
    End Function
    
    Public Overloads Sub InActivateDatasetRecordAsync(ByVal Datasetid As Long)
        Me.InActivateDatasetRecordAsync(Datasetid, Nothing)
    End Sub
    
    ''' <summary>
    ''' Starts the call and returns at once. Because the events arrive through a shared delegate,
    ''' overlapping calls can only be told apart by their userState values.
    ''' </summary>
    Public Overloads Sub InActivateDatasetRecordAsync(ByVal Datasetid As Long, ByVal userState As Object)
        If (Me.InActivateDatasetRecordOperationCompleted Is Nothing) Then
            Me.InActivateDatasetRecordOperationCompleted = AddressOf Me.OnInActivateDatasetRecordOperationCompleted
        End If
        Me.InvokeAsync("InActivateDatasetRecord", New Object() {Datasetid}, Me.InActivateDatasetRecordOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Forwards Results, Error, Cancelled and UserState to InActivateDatasetRecordCompleted
    ''' handlers.
    ''' </summary>
    Private Sub OnInActivateDatasetRecordOperationCompleted(ByVal arg As Object)
        If (Not (Me.InActivateDatasetRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent InActivateDatasetRecordCompleted(Me, New InActivateDatasetRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Mirrors InActivateDatasetRecord, with the same parameter and return type but a separate
    ''' action. Mixing up the two attribute strings would call the opposite operation.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ActivateDatasetRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ActivateDatasetRecord(ByVal Datasetid As Long) As DataSet_DeviceInformation
        ' The operation name given to Invoke selects both the SOAP settings and the wrapper
        ' element, so it must match this function exactly.
        Dim results() As Object = Me.Invoke("ActivateDatasetRecord", New Object() {Datasetid})
        Return CType(results(0),DataSet_DeviceInformation)
    End Function
    
    Public Overloads Sub ActivateDatasetRecordAsync(ByVal Datasetid As Long)
        Me.ActivateDatasetRecordAsync(Datasetid, Nothing)
    End Sub
    
    ''' <summary>
    ''' Queues the call, and the typed completion event is raised from
    ''' OnActivateDatasetRecordOperationCompleted.
    ''' </summary>
    Public Overloads Sub ActivateDatasetRecordAsync(ByVal Datasetid As Long, ByVal userState As Object)
        If (Me.ActivateDatasetRecordOperationCompleted Is Nothing) Then
            Me.ActivateDatasetRecordOperationCompleted = AddressOf Me.OnActivateDatasetRecordOperationCompleted
        End If
        Me.InvokeAsync("ActivateDatasetRecord", New Object() {Datasetid}, Me.ActivateDatasetRecordOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Handlers attached after the call started still receive the event, because the subscriber
    ''' check happens only when the call completes.
    ''' </summary>
    Private Sub OnActivateDatasetRecordOperationCompleted(ByVal arg As Object)
        If (Not (Me.ActivateDatasetRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ActivateDatasetRecordCompleted(Me, New ActivateDatasetRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Takes the same four-parameter shape as GetPartRecord, except that the Boolean is named
    ''' bValue. The reply is a DataSet_DeviceInformation array.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDataSetRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetDataSetRecord(ByVal uID As Long, ByVal strInspPrgName As String, ByVal strDatasourceIDs As String, ByVal bValue As Boolean) As DataSet_DeviceInformation()
        ' Index 0 holds uID, 1 holds strInspPrgName, 2 holds strDatasourceIDs and 3 holds bValue.
        ' Each is matched to its parameter by position.
        Dim results() As Object = Me.Invoke("GetDataSetRecord", New Object() {uID, strInspPrgName, strDatasourceIDs, bValue})
        Return CType(results(0),DataSet_DeviceInformation())
    End Function
    
    Public Overloads Sub GetDataSetRecordAsync(ByVal uID As Long, ByVal strInspPrgName As String, ByVal strDatasourceIDs As String, ByVal bValue As Boolean)
        Me.GetDataSetRecordAsync(uID, strInspPrgName, strDatasourceIDs, bValue, Nothing)
    End Sub
    
    ''' <summary>
    ''' Passes the four values in the same order as the blocking call, followed by userState.
    ''' </summary>
    Public Overloads Sub GetDataSetRecordAsync(ByVal uID As Long, ByVal strInspPrgName As String, ByVal strDatasourceIDs As String, ByVal bValue As Boolean, ByVal userState As Object)
        If (Me.GetDataSetRecordOperationCompleted Is Nothing) Then
            Me.GetDataSetRecordOperationCompleted = AddressOf Me.OnGetDataSetRecordOperationCompleted
        End If
        Me.InvokeAsync("GetDataSetRecord", New Object() {uID, strInspPrgName, strDatasourceIDs, bValue}, Me.GetDataSetRecordOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises GetDataSetRecordCompleted with the array reachable through the typed args once the
    ''' reply is read.
    ''' </summary>
    Private Sub OnGetDataSetRecordOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetDataSetRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetDataSetRecordCompleted(Me, New GetDataSetRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' SelectionID and SelectionValue are both Integer, so passing them swapped compiles but sends
    ''' them reversed. The reply is a DataSet_DeviceInformation array.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDataSetRecordBySelections", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetDataSetRecordBySelections(ByVal uID As Long, ByVal SelectionID As Integer, ByVal SelectionValue As Integer, ByVal bIsActiveDataSetList As Boolean) As DataSet_DeviceInformation()
        ' Order in this array is uID, SelectionID, SelectionValue and then bIsActiveDataSetList,
        ' matching the signature.
        Dim results() As Object = Me.Invoke("GetDataSetRecordBySelections", New Object() {uID, SelectionID, SelectionValue, bIsActiveDataSetList})
        Return CType(results(0),DataSet_DeviceInformation())
    End Function
    
    Public Overloads Sub GetDataSetRecordBySelectionsAsync(ByVal uID As Long, ByVal SelectionID As Integer, ByVal SelectionValue As Integer, ByVal bIsActiveDataSetList As Boolean)
        Me.GetDataSetRecordBySelectionsAsync(uID, SelectionID, SelectionValue, bIsActiveDataSetList, Nothing)
    End Sub
    
    ''' <summary>
    ''' userState is kept by the base class to identify this call until it completes, and is then
    ''' handed back in the event args.
    ''' </summary>
    Public Overloads Sub GetDataSetRecordBySelectionsAsync(ByVal uID As Long, ByVal SelectionID As Integer, ByVal SelectionValue As Integer, ByVal bIsActiveDataSetList As Boolean, ByVal userState As Object)
        If (Me.GetDataSetRecordBySelectionsOperationCompleted Is Nothing) Then
            Me.GetDataSetRecordBySelectionsOperationCompleted = AddressOf Me.OnGetDataSetRecordBySelectionsOperationCompleted
        End If
        Me.InvokeAsync("GetDataSetRecordBySelections", New Object() {uID, SelectionID, SelectionValue, bIsActiveDataSetList}, Me.GetDataSetRecordBySelectionsOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Builds GetDataSetRecordBySelectionsCompletedEventArgs and raises the event. With no handler
    ''' attached, the reply is read but never surfaced.
    ''' </summary>
    Private Sub OnGetDataSetRecordBySelectionsOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetDataSetRecordBySelectionsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetDataSetRecordBySelectionsCompleted(Me, New GetDataSetRecordBySelectionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
