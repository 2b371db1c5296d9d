' Client-side SOAP proxy operations for roles and menu assignments, custom report records,
' file-location based staging and message requests, and server entries, each sent to a web method
' of the same name. Every operation has the same shape: a synchronous function packs its arguments
' into an object array in parameter order, calls Invoke, and casts element 0 of the reply. An
' async overload without userState forwards Nothing to the full async overload. The full overload
' binds a per-operation completion delegate once, then calls InvokeAsync. That delegate's handler
' converts the outcome into a typed event, raised only when something has subscribed.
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
    Public Overloads Sub GetTelvinoRolesByLevelIDAsync(ByVal iLevelID As Integer, ByVal iGroupID As Integer, ByVal userState As Object)
        ' The completion delegate field starts as Nothing and is filled on the first asynchronous
        ' call for this operation, then reused for every later call on the same proxy instance.
        If (Me.GetTelvinoRolesByLevelIDOperationCompleted Is Nothing) Then
            ' AddressOf binds to this instance, so completions come back to this proxy's handler
            ' and reach only the handlers subscribed on this proxy.
            Me.GetTelvinoRolesByLevelIDOperationCompleted = AddressOf Me.OnGetTelvinoRolesByLevelIDOperationCompleted
        End If
        ' Arguments must follow the web method's parameter order: for iLevelID 3 and iGroupID 7
        ' the array is {3, 7}, and swapping them would send each value under the other parameter.
        ' InvokeAsync returns at once; the cached delegate is called later with the reply, the
        ' error or the cancellation, together with userState.
        Me.InvokeAsync("GetTelvinoRolesByLevelID", New Object() {iLevelID, iGroupID}, Me.GetTelvinoRolesByLevelIDOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Called through the delegate that InvokeAsync was given; the parameter is Object because that
    ''' delegate is a SendOrPostCallback.
    ''' </summary>
    Private Sub OnGetTelvinoRolesByLevelIDOperationCompleted(ByVal arg As Object)
        ' GetTelvinoRolesByLevelIDCompletedEvent is the backing field VB creates for the event and
        ' is Nothing while no handler is attached, so with no subscribers the outcome is dropped
        ' without building event args.
        If (Not (Me.GetTelvinoRolesByLevelIDCompletedEvent) Is Nothing) Then
            ' InvokeAsync hands its callback an InvokeCompletedEventArgs, so this cast recovers
            ' Results, Error, Cancelled and UserState from the untyped argument.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The four values are copied into the operation-specific args so handlers get a typed
            ' result; handlers should check Error and Cancelled before reading the result, because
            ' a failed or cancelled call has no usable reply.
            RaiseEvent GetTelvinoRolesByLevelIDCompleted(Me, New GetTelvinoRolesByLevelIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetAllChildMenuRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetAllChildMenuRecord(ByVal Roleid As Long, ByVal iGroupID As Integer, ByVal iLevelAccessID As Integer) As ChildMenuInformation()
        ' Invoke blocks until the reply arrives, and a SOAP fault or transport failure surfaces
        ' here as an exception instead of a return value. Element 0 of the returned array holds
        ' the method's return value.
        Dim results() As Object = Me.Invoke("GetAllChildMenuRecord", New Object() {Roleid, iGroupID, iLevelAccessID})
        ' The cast passes Nothing through unchanged, so callers should allow for Nothing as well
        ' as an empty array of ChildMenuInformation.
        Return CType(results(0),ChildMenuInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetAllChildMenuRecordAsync(ByVal Roleid As Long, ByVal iGroupID As Integer, ByVal iLevelAccessID As Integer)
        ' Passing Nothing as userState means that overlapping calls made through this overload
        ' cannot be told apart by the UserState in their completion events.
        Me.GetAllChildMenuRecordAsync(Roleid, iGroupID, iLevelAccessID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetAllChildMenuRecordAsync(ByVal Roleid As Long, ByVal iGroupID As Integer, ByVal iLevelAccessID As Integer, ByVal userState As Object)
        ' The delegate is cached the same way as for GetTelvinoRolesByLevelID, so the completion
        ' method is bound once per proxy instance.
        If (Me.GetAllChildMenuRecordOperationCompleted Is Nothing) Then
            ' Bound once; later calls reuse this delegate.
            Me.GetAllChildMenuRecordOperationCompleted = AddressOf Me.OnGetAllChildMenuRecordOperationCompleted
        End If
        ' The values are boxed with their declared types, Long then Integer then Integer, in the
        ' order GetAllChildMenuRecord declares them, and this is what the request serializer
        ' receives.
        Me.InvokeAsync("GetAllChildMenuRecord", New Object() {Roleid, iGroupID, iLevelAccessID}, Me.GetAllChildMenuRecordOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs when the asynchronous GetAllChildMenuRecord call finishes, whether it succeeded, failed
    ''' or was cancelled.
    ''' </summary>
    Private Sub OnGetAllChildMenuRecordOperationCompleted(ByVal arg As Object)
        ' Skips all work when no handler has subscribed to GetAllChildMenuRecordCompleted.
        If (Not (Me.GetAllChildMenuRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' UserState is handed back as it was passed to the full async overload, which lets a
            ' handler match this completion to its request.
            RaiseEvent GetAllChildMenuRecordCompleted(Me, New GetAllChildMenuRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetChildMenuToRoles", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SetChildMenuToRoles(ByVal objList() As ChildMenuInformation, ByVal lRoleID As Long) As ChildMenuInformation
        ' The whole objList array is serialized into one request together with lRoleID, so every
        ' ChildMenuInformation in it travels in a single call.
        Dim results() As Object = Me.Invoke("SetChildMenuToRoles", New Object() {objList, lRoleID})
        ' Unlike GetAllChildMenuRecord, this reply is a single ChildMenuInformation rather than an
        ' array.
        Return CType(results(0),ChildMenuInformation)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SetChildMenuToRolesAsync(ByVal objList() As ChildMenuInformation, ByVal lRoleID As Long)
        ' Forwards with no userState, as the other short overloads do.
        Me.SetChildMenuToRolesAsync(objList, lRoleID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetChildMenuToRolesAsync(ByVal objList() As ChildMenuInformation, ByVal lRoleID As Long, ByVal userState As Object)
        ' Lazily binds the completion handler for SetChildMenuToRoles.
        If (Me.SetChildMenuToRolesOperationCompleted Is Nothing) Then
            Me.SetChildMenuToRolesOperationCompleted = AddressOf Me.OnSetChildMenuToRolesOperationCompleted
        End If
        ' Argument order objList then lRoleID matches the synchronous SetChildMenuToRoles.
        Me.InvokeAsync("SetChildMenuToRoles", New Object() {objList, lRoleID}, Me.SetChildMenuToRolesOperationCompleted, userState)
    End Sub
    
    Private Sub OnSetChildMenuToRolesOperationCompleted(ByVal arg As Object)
        ' Without a subscriber the completion is ignored, so errors from the asynchronous call go
        ' unseen unless SetChildMenuToRolesCompleted has a handler.
        If (Not (Me.SetChildMenuToRolesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed args wrap the same Results array that the synchronous version reads
            ' element 0 from.
            RaiseEvent SetChildMenuToRolesCompleted(Me, New SetChildMenuToRolesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetNewRole", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SetNewRole(ByVal strStrRoleName As String, ByVal iStatus As Integer, ByVal iGroupID As Integer, ByVal iLevelID As Integer) As String
        ' The order is name, status, group, level; UpdateRoleName takes its arguments in a
        ' different order, with the ID first and the name second, so the two calls cannot share an
        ' argument array.
        Dim results() As Object = Me.Invoke("SetNewRole", New Object() {strStrRoleName, iStatus, iGroupID, iLevelID})
        ' CType leaves a Nothing reply as Nothing, so callers testing the returned String should
        ' allow for Nothing as well as text.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SetNewRoleAsync(ByVal strStrRoleName As String, ByVal iStatus As Integer, ByVal iGroupID As Integer, ByVal iLevelID As Integer)
        ' Forwards the four role values unchanged and adds no userState.
        Me.SetNewRoleAsync(strStrRoleName, iStatus, iGroupID, iLevelID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetNewRoleAsync(ByVal strStrRoleName As String, ByVal iStatus As Integer, ByVal iGroupID As Integer, ByVal iLevelID As Integer, ByVal userState As Object)
        If (Me.SetNewRoleOperationCompleted Is Nothing) Then
            ' Bound once per proxy and reused by every later SetNewRoleAsync call.
            Me.SetNewRoleOperationCompleted = AddressOf Me.OnSetNewRoleOperationCompleted
        End If
        ' Same four values in the same order as the synchronous SetNewRole, so both paths send the
        ' same request.
        Me.InvokeAsync("SetNewRole", New Object() {strStrRoleName, iStatus, iGroupID, iLevelID}, Me.SetNewRoleOperationCompleted, userState)
    End Sub
    
    Private Sub OnSetNewRoleOperationCompleted(ByVal arg As Object)
        ' No subscriber means no args are built and the result is discarded.
        If (Not (Me.SetNewRoleCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The event carries the raw reply; any check on the returned String is left to the
            ' handler.
            RaiseEvent SetNewRoleCompleted(Me, New SetNewRoleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/VerifyRoleName", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function VerifyRoleName(ByVal strRoleName As String) As Long
        ' Sends only the role name; the proxy itself does no trimming or case handling of it.
        Dim results() As Object = Me.Invoke("VerifyRoleName", New Object() {strRoleName})
        ' With Option Strict Off, CType from Object to Long unboxes the reply. A reply element of
        ' Nothing would convert to 0 instead of throwing, so a 0 cannot be told apart from an
        ' empty reply.
        Return CType(results(0),Long)
    End Function
    
    '''<remarks/>
    Public Overloads Sub VerifyRoleNameAsync(ByVal strRoleName As String)
        ' Forwards strRoleName with Nothing as userState.
        Me.VerifyRoleNameAsync(strRoleName, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub VerifyRoleNameAsync(ByVal strRoleName As String, ByVal userState As Object)
        If (Me.VerifyRoleNameOperationCompleted Is Nothing) Then
            Me.VerifyRoleNameOperationCompleted = AddressOf Me.OnVerifyRoleNameOperationCompleted
        End If
        ' The argument array has one element, matching the single parameter of VerifyRoleName.
        Me.InvokeAsync("VerifyRoleName", New Object() {strRoleName}, Me.VerifyRoleNameOperationCompleted, userState)
    End Sub
    
    Private Sub OnVerifyRoleNameOperationCompleted(ByVal arg As Object)
        ' Guard against building args when no handler is attached to VerifyRoleNameCompleted.
        If (Not (Me.VerifyRoleNameCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers receive the Long result through the typed args rather than element 0 of an
            ' Object array.
            RaiseEvent VerifyRoleNameCompleted(Me, New VerifyRoleNameCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateRoleIdDcsAccess", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdateRoleIdDcsAccess(ByVal iGroupId As Integer, ByVal iLevelId As Integer, ByVal iRoleId As Integer) As String
        ' Arguments go as group, level, role; GetGroupAndLevelIds takes only the role ID, so the
        ' two calls share only that value.
        Dim results() As Object = Me.Invoke("UpdateRoleIdDcsAccess", New Object() {iGroupId, iLevelId, iRoleId})
        ' A String reply; the proxy does no parsing of it.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub UpdateRoleIdDcsAccessAsync(ByVal iGroupId As Integer, ByVal iLevelId As Integer, ByVal iRoleId As Integer)
        ' Forwards the three IDs in the same order with Nothing as userState.
        Me.UpdateRoleIdDcsAccessAsync(iGroupId, iLevelId, iRoleId, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UpdateRoleIdDcsAccessAsync(ByVal iGroupId As Integer, ByVal iLevelId As Integer, ByVal iRoleId As Integer, ByVal userState As Object)
        If (Me.UpdateRoleIdDcsAccessOperationCompleted Is Nothing) Then
            Me.UpdateRoleIdDcsAccessOperationCompleted = AddressOf Me.OnUpdateRoleIdDcsAccessOperationCompleted
        End If
        ' Same argument order as the synchronous UpdateRoleIdDcsAccess.
        Me.InvokeAsync("UpdateRoleIdDcsAccess", New Object() {iGroupId, iLevelId, iRoleId}, Me.UpdateRoleIdDcsAccessOperationCompleted, userState)
    End Sub
    
    Private Sub OnUpdateRoleIdDcsAccessOperationCompleted(ByVal arg As Object)
        ' Returns without work when UpdateRoleIdDcsAccessCompleted has no subscriber.
        If (Not (Me.UpdateRoleIdDcsAccessCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent UpdateRoleIdDcsAccessCompleted(Me, New UpdateRoleIdDcsAccessCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetGroupAndLevelIds", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetGroupAndLevelIds(ByVal iRoleId As Integer) As String
        ' The role ID is an Integer here, while UpdateRoleName and SetChildMenuToRoles take it as
        ' Long.
        Dim results() As Object = Me.Invoke("GetGroupAndLevelIds", New Object() {iRoleId})
        ' Both IDs arrive packed in one String rather than as separate numbers, and this proxy
        ' leaves that String as it is.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetGroupAndLevelIdsAsync(ByVal iRoleId As Integer)
        ' Forwards iRoleId with no userState.
        Me.GetGroupAndLevelIdsAsync(iRoleId, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetGroupAndLevelIdsAsync(ByVal iRoleId As Integer, ByVal userState As Object)
        If (Me.GetGroupAndLevelIdsOperationCompleted Is Nothing) Then
            Me.GetGroupAndLevelIdsOperationCompleted = AddressOf Me.OnGetGroupAndLevelIdsOperationCompleted
        End If
        ' One-element argument array, matching the synchronous call.
        Me.InvokeAsync("GetGroupAndLevelIds", New Object() {iRoleId}, Me.GetGroupAndLevelIdsOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetGroupAndLevelIdsOperationCompleted(ByVal arg As Object)
        ' Skipped entirely when no handler is attached.
        If (Not (Me.GetGroupAndLevelIdsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetGroupAndLevelIdsCompleted(Me, New GetGroupAndLevelIdsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateRoleName", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdateRoleName(ByVal lRoleID As Long, ByVal strRoleName As String, ByVal iStatus As Integer) As String
        ' lRoleID is a Long, while GetGroupAndLevelIds and UpdateRoleIdDcsAccess take the role ID
        ' as Integer; narrowing a value such as 2147483648 for those calls would overflow.
        Dim results() As Object = Me.Invoke("UpdateRoleName", New Object() {lRoleID, strRoleName, iStatus})
        ' Returns the reply String unchanged, or Nothing if the reply element was Nothing.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub UpdateRoleNameAsync(ByVal lRoleID As Long, ByVal strRoleName As String, ByVal iStatus As Integer)
        ' Forwards the ID, name and status in order with Nothing as userState.
        Me.UpdateRoleNameAsync(lRoleID, strRoleName, iStatus, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UpdateRoleNameAsync(ByVal lRoleID As Long, ByVal strRoleName As String, ByVal iStatus As Integer, ByVal userState As Object)
        If (Me.UpdateRoleNameOperationCompleted Is Nothing) Then
            Me.UpdateRoleNameOperationCompleted = AddressOf Me.OnUpdateRoleNameOperationCompleted
        End If
        ' lRoleID, strRoleName and iStatus are sent in the same order as in the synchronous
        ' UpdateRoleName.
        Me.InvokeAsync("UpdateRoleName", New Object() {lRoleID, strRoleName, iStatus}, Me.UpdateRoleNameOperationCompleted, userState)
    End Sub
    
    Private Sub OnUpdateRoleNameOperationCompleted(ByVal arg As Object)
        ' No subscriber means the completion is discarded.
        If (Not (Me.UpdateRoleNameCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent UpdateRoleNameCompleted(Me, New UpdateRoleNameCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetCustomReportList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetCustomReportList(ByVal iGroupLevel As Integer, ByVal iReportID As Integer) As CustomReportInformation()
        ' Both values are sent as given; the proxy applies no defaults or filtering, so any
        ' special meaning of a value such as zero is decided by the service.
        Dim results() As Object = Me.Invoke("GetCustomReportList", New Object() {iGroupLevel, iReportID})
        ' As with the other array replies, the cast passes Nothing through, so callers should
        ' handle both Nothing and an empty array.
        Return CType(results(0),CustomReportInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetCustomReportListAsync(ByVal iGroupLevel As Integer, ByVal iReportID As Integer)
        ' Forwards both filter values with Nothing as userState.
        Me.GetCustomReportListAsync(iGroupLevel, iReportID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetCustomReportListAsync(ByVal iGroupLevel As Integer, ByVal iReportID As Integer, ByVal userState As Object)
        If (Me.GetCustomReportListOperationCompleted Is Nothing) Then
            Me.GetCustomReportListOperationCompleted = AddressOf Me.OnGetCustomReportListOperationCompleted
        End If
        ' Same two-element argument array as the synchronous GetCustomReportList.
        Me.InvokeAsync("GetCustomReportList", New Object() {iGroupLevel, iReportID}, Me.GetCustomReportListOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetCustomReportListOperationCompleted(ByVal arg As Object)
        ' Skipped when GetCustomReportListCompleted has no handler.
        If (Not (Me.GetCustomReportListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetCustomReportListCompleted(Me, New GetCustomReportListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteCustomReport", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DeleteCustomReport(ByVal iCustomReportID As Integer) As Boolean
        ' Only the report ID is sent.
        Dim results() As Object = Me.Invoke("DeleteCustomReport", New Object() {iCustomReportID})
        ' CType turns a Nothing reply into False, so an empty reply reads the same as a False
        ' result from the service.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Overloads Sub DeleteCustomReportAsync(ByVal iCustomReportID As Integer)
        ' Forwards iCustomReportID with no userState.
        Me.DeleteCustomReportAsync(iCustomReportID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeleteCustomReportAsync(ByVal iCustomReportID As Integer, ByVal userState As Object)
        If (Me.DeleteCustomReportOperationCompleted Is Nothing) Then
            Me.DeleteCustomReportOperationCompleted = AddressOf Me.OnDeleteCustomReportOperationCompleted
        End If
        ' One-element argument array holding the report ID.
        Me.InvokeAsync("DeleteCustomReport", New Object() {iCustomReportID}, Me.DeleteCustomReportOperationCompleted, userState)
    End Sub
    
    Private Sub OnDeleteCustomReportOperationCompleted(ByVal arg As Object)
        ' The completion is dropped when no handler has subscribed.
        If (Not (Me.DeleteCustomReportCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent DeleteCustomReportCompleted(Me, New DeleteCustomReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AddCustomReport", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function AddCustomReport(ByVal objCustomReport As CustomReportInformation) As Boolean
        ' The whole CustomReportInformation object is serialized into the request body, so every
        ' value it exposes for serialization is sent.
        Dim results() As Object = Me.Invoke("AddCustomReport", New Object() {objCustomReport})
        ' As with DeleteCustomReport, a Nothing reply converts to False.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Overloads Sub AddCustomReportAsync(ByVal objCustomReport As CustomReportInformation)
        ' Forwards the report object with Nothing as userState.
        Me.AddCustomReportAsync(objCustomReport, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub AddCustomReportAsync(ByVal objCustomReport As CustomReportInformation, ByVal userState As Object)
        If (Me.AddCustomReportOperationCompleted Is Nothing) Then
            Me.AddCustomReportOperationCompleted = AddressOf Me.OnAddCustomReportOperationCompleted
        End If
        ' The report object reference goes into the argument array and is serialized when the
        ' request is written.
        Me.InvokeAsync("AddCustomReport", New Object() {objCustomReport}, Me.AddCustomReportOperationCompleted, userState)
    End Sub
    
    Private Sub OnAddCustomReportOperationCompleted(ByVal arg As Object)
        ' No subscriber means no event args and no event.
        If (Not (Me.AddCustomReportCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent AddCustomReportCompleted(Me, New AddCustomReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateCustomReport", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdateCustomReport(ByVal objCustomReport As CustomReportInformation) As Boolean
        ' Same shape as AddCustomReport, one CustomReportInformation in and a Boolean out; the
        ' service decides from the object's contents which record is changed.
        Dim results() As Object = Me.Invoke("UpdateCustomReport", New Object() {objCustomReport})
        ' A Nothing reply also converts to False here.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Overloads Sub UpdateCustomReportAsync(ByVal objCustomReport As CustomReportInformation)
        ' Forwards the report object with no userState.
        Me.UpdateCustomReportAsync(objCustomReport, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UpdateCustomReportAsync(ByVal objCustomReport As CustomReportInformation, ByVal userState As Object)
        If (Me.UpdateCustomReportOperationCompleted Is Nothing) Then
            Me.UpdateCustomReportOperationCompleted = AddressOf Me.OnUpdateCustomReportOperationCompleted
        End If
        ' Same single-element argument array as the synchronous UpdateCustomReport.
        Me.InvokeAsync("UpdateCustomReport", New Object() {objCustomReport}, Me.UpdateCustomReportOperationCompleted, userState)
    End Sub
    
    Private Sub OnUpdateCustomReportOperationCompleted(ByVal arg As Object)
        ' Completion is ignored when UpdateCustomReportCompleted has no handler.
        If (Not (Me.UpdateCustomReportCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent UpdateCustomReportCompleted(Me, New UpdateCustomReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetStagingBinCreation", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SetStagingBinCreation(ByVal strFileLocation As String, ByVal Userid As Long) As String
        ' strFileLocation travels as plain text; the proxy never opens or checks that location, so
        ' any check of the path is done by the service.
        Dim results() As Object = Me.Invoke("SetStagingBinCreation", New Object() {strFileLocation, Userid})
        ' Returns the reply String as sent.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SetStagingBinCreationAsync(ByVal strFileLocation As String, ByVal Userid As Long)
        ' Forwards the location and Userid with Nothing as userState.
        Me.SetStagingBinCreationAsync(strFileLocation, Userid, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetStagingBinCreationAsync(ByVal strFileLocation As String, ByVal Userid As Long, ByVal userState As Object)
        If (Me.SetStagingBinCreationOperationCompleted Is Nothing) Then
            Me.SetStagingBinCreationOperationCompleted = AddressOf Me.OnSetStagingBinCreationOperationCompleted
        End If
        ' The location and Userid go in the same order as in the synchronous call; Userid is a
        ' Long.
        Me.InvokeAsync("SetStagingBinCreation", New Object() {strFileLocation, Userid}, Me.SetStagingBinCreationOperationCompleted, userState)
    End Sub
    
    Private Sub OnSetStagingBinCreationOperationCompleted(ByVal arg As Object)
        ' Skipped when SetStagingBinCreationCompleted has no subscriber.
        If (Not (Me.SetStagingBinCreationCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SetStagingBinCreationCompleted(Me, New SetStagingBinCreationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetQDMMessages", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SetQDMMessages(ByVal strFileLocation As String, ByVal iGroup As Integer) As String
        ' Same pair shape as SetStagingBinCreation, but the second value is an Integer group
        ' rather than a Long user ID.
        Dim results() As Object = Me.Invoke("SetQDMMessages", New Object() {strFileLocation, iGroup})
        ' The String reply is returned unchanged.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SetQDMMessagesAsync(ByVal strFileLocation As String, ByVal iGroup As Integer)
        ' Forwards both values with no userState.
        Me.SetQDMMessagesAsync(strFileLocation, iGroup, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetQDMMessagesAsync(ByVal strFileLocation As String, ByVal iGroup As Integer, ByVal userState As Object)
        If (Me.SetQDMMessagesOperationCompleted Is Nothing) Then
            Me.SetQDMMessagesOperationCompleted = AddressOf Me.OnSetQDMMessagesOperationCompleted
        End If
        ' Two-element argument array, location first and group second.
        Me.InvokeAsync("SetQDMMessages", New Object() {strFileLocation, iGroup}, Me.SetQDMMessagesOperationCompleted, userState)
    End Sub
    
    Private Sub OnSetQDMMessagesOperationCompleted(ByVal arg As Object)
        ' No subscriber means the outcome is dropped.
        If (Not (Me.SetQDMMessagesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SetQDMMessagesCompleted(Me, New SetQDMMessagesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetQDMMessages", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetQDMMessages(ByVal iGroup As Integer) As QDMMessageInformation()
        ' The group is the only argument sent.
        Dim results() As Object = Me.Invoke("GetQDMMessages", New Object() {iGroup})
        ' The array cast passes Nothing through unchanged.
        Return CType(results(0),QDMMessageInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetQDMMessagesAsync(ByVal iGroup As Integer)
        ' Forwards iGroup with Nothing as userState.
        Me.GetQDMMessagesAsync(iGroup, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetQDMMessagesAsync(ByVal iGroup As Integer, ByVal userState As Object)
        If (Me.GetQDMMessagesOperationCompleted Is Nothing) Then
            Me.GetQDMMessagesOperationCompleted = AddressOf Me.OnGetQDMMessagesOperationCompleted
        End If
        ' One-element argument array holding the group.
        Me.InvokeAsync("GetQDMMessages", New Object() {iGroup}, Me.GetQDMMessagesOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetQDMMessagesOperationCompleted(ByVal arg As Object)
        ' Returns without building args when no handler is attached.
        If (Not (Me.GetQDMMessagesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetQDMMessagesCompleted(Me, New GetQDMMessagesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/BinCreation", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function BinCreation() As String
        ' New Object(-1) {} declares an upper bound of -1, which gives zero elements, so the
        ' request carries no parameters while Invoke still gets a real array rather than Nothing.
        Dim results() As Object = Me.Invoke("BinCreation", New Object(-1) {})
        ' Element 0 is the String return value even though the call sent no arguments.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub BinCreationAsync()
        ' Forwards Nothing as userState.
        Me.BinCreationAsync(Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub BinCreationAsync(ByVal userState As Object)
        If (Me.BinCreationOperationCompleted Is Nothing) Then
            Me.BinCreationOperationCompleted = AddressOf Me.OnBinCreationOperationCompleted
        End If
        ' The same empty argument array is used for the asynchronous request.
        Me.InvokeAsync("BinCreation", New Object(-1) {}, Me.BinCreationOperationCompleted, userState)
    End Sub
    
    Private Sub OnBinCreationOperationCompleted(ByVal arg As Object)
        ' Skipped when BinCreationCompleted has no subscriber.
        If (Not (Me.BinCreationCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent BinCreationCompleted(Me, New BinCreationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetServersEntry", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SetServersEntry(ByVal objInformation As ServersEntryInformation) As Boolean
        ' The whole ServersEntryInformation object is serialized as the only parameter.
        Dim results() As Object = Me.Invoke("SetServersEntry", New Object() {objInformation})
        ' A Nothing reply converts to False, as with the other Boolean calls.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SetServersEntryAsync(ByVal objInformation As ServersEntryInformation)
        ' Forwards the object with Nothing as userState.
        Me.SetServersEntryAsync(objInformation, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetServersEntryAsync(ByVal objInformation As ServersEntryInformation, ByVal userState As Object)
        ' Lazily binds the completion delegate, as for the other operations.
        If (Me.SetServersEntryOperationCompleted Is Nothing) Then
            Me.SetServersEntryOperationCompleted = AddressOf Me.OnSetServersEntryOperationCompleted
        End If
        ' InvokeAsync returns at once, and the cached delegate receives the outcome and userState
        ' later.
        Me.InvokeAsync("SetServersEntry", New Object() {objInformation}, Me.SetServersEntryOperationCompleted, userState)
    End Sub
    
End Class
