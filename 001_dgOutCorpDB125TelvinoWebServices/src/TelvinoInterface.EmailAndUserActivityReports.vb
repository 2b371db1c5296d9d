' Exposes a set of remote SOAP operations as methods on a web-service client proxy: data source
' lookup, resolution types, export file names, email activity and contacts, machine state,
' permission checks, user activity reports and session-log publishing. Each operation follows one
' pattern. A blocking method hands the operation name and a positional argument array to the
' inherited Invoke and converts slot 0 of the reply to the declared type. A pair of Async
' overloads caches a completion delegate in a field and starts the call through InvokeAsync. A
' private handler turns the library's InvokeCompletedEventArgs into a typed event.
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
    ''' Completion callback for the GetMcStatusListByStateGroupID asynchronous call. InvokeAsync
    ''' calls it once the reply, an error or a cancellation is known, and passes an
    ''' InvokeCompletedEventArgs as the plain Object argument.
    ''' </summary>
    Private Sub OnGetMcStatusListByStateGroupIDOperationCompleted(ByVal arg As Object)
        ' GetMcStatusListByStateGroupIDCompletedEvent is the hidden delegate field that Visual
        ' Basic generates for the event. When it is Nothing, no handler is attached, so the cast
        ' and the allocation are skipped and the outcome is dropped.
        If (Not (Me.GetMcStatusListByStateGroupIDCompletedEvent) Is Nothing) Then
            ' The library hands this callback an InvokeCompletedEventArgs. Option Strict is Off,
            ' so any other type would fail here at run time with an InvalidCastException rather
            ' than at compile time.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are forwarded unchanged. A subscriber should
            ' look at Error and Cancelled before using the result, and can match the reply to its
            ' request through the userState it passed in.
            RaiseEvent GetMcStatusListByStateGroupIDCompleted(Me, New GetMcStatusListByStateGroupIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDataSourceListByDSName", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetDataSourceListByDSName(ByVal uID As Long, ByVal dsName As String) As DataSourceInformation()
        ' Invoke finds this operation by the name given and writes the array elements as its
        ' parameters in declared order, uID then dsName. It blocks until the reply arrives, and a
        ' SOAP fault or transport failure surfaces as an exception from this line.
        Dim results() As Object = Me.Invoke("GetDataSourceListByDSName", New Object() {uID, dsName})
        ' Slot 0 of the returned array holds the return value. CType to an array type passes
        ' Nothing through, so if the slot is Nothing the caller gets Nothing rather than an empty
        ' array and must test for it before looping.
        Return CType(results(0),DataSourceInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetDataSourceListByDSNameAsync(ByVal uID As Long, ByVal dsName As String)
        ' Delegates to the full overload with a Nothing userState. The completed event then
        ' carries no token, so concurrent calls of this kind cannot be told apart by their
        ' replies.
        Me.GetDataSourceListByDSNameAsync(uID, dsName, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetDataSourceListByDSNameAsync(ByVal uID As Long, ByVal dsName As String, ByVal userState As Object)
        ' The completion delegate is created on first use and kept in a field, so later calls
        ' reuse one instance instead of allocating a new delegate each time.
        If (Me.GetDataSourceListByDSNameOperationCompleted Is Nothing) Then
            Me.GetDataSourceListByDSNameOperationCompleted = AddressOf Me.OnGetDataSourceListByDSNameOperationCompleted
        End If
        ' Returns at once with the same argument array shape as the blocking method. The cached
        ' delegate is invoked later with the outcome and userState, on the synchronization context
        ' captured when the call starts, such as a UI thread.
        Me.InvokeAsync("GetDataSourceListByDSName", New Object() {uID, dsName}, Me.GetDataSourceListByDSNameOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs once per finished GetDataSourceListByDSNameAsync call. If nobody has subscribed by the
    ''' time the reply arrives, the reply is discarded silently.
    ''' </summary>
    Private Sub OnGetDataSourceListByDSNameOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetDataSourceListByDSNameCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The event is raised only once per call, so a handler attached after this point
            ' misses this reply.
            RaiseEvent GetDataSourceListByDSNameCompleted(Me, New GetDataSourceListByDSNameCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetResolutionTypeList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetResolutionTypeList() As ResolutionTypeInformation()
        ' New Object(-1) {} is a zero-length array, because an upper bound of -1 gives no
        ' elements. It tells Invoke that the operation takes no parameters while still handing it
        ' an array.
        Dim results() As Object = Me.Invoke("GetResolutionTypeList", New Object(-1) {})
        ' Slot 0 is cast directly to the array type, so a reply holding anything else throws
        ' InvalidCastException here.
        Return CType(results(0),ResolutionTypeInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetResolutionTypeListAsync()
        ' Passes Nothing as userState. The empty argument list is built in the full overload, not
        ' here.
        Me.GetResolutionTypeListAsync(Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetResolutionTypeListAsync(ByVal userState As Object)
        ' Same lazy caching as the other operations. Clearing the field would only cause the
        ' delegate to be recreated on the next call.
        If (Me.GetResolutionTypeListOperationCompleted Is Nothing) Then
            Me.GetResolutionTypeListOperationCompleted = AddressOf Me.OnGetResolutionTypeListOperationCompleted
        End If
        ' Uses the same zero-length argument array as the blocking call. The argument arrays of
        ' the two paths must stay in step if the service signature changes.
        Me.InvokeAsync("GetResolutionTypeList", New Object(-1) {}, Me.GetResolutionTypeListOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetResolutionTypeListOperationCompleted(ByVal arg As Object)
        ' Skips all work when no handler is attached to GetResolutionTypeListCompleted.
        If (Not (Me.GetResolutionTypeListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetResolutionTypeListCompleted(Me, New GetResolutionTypeListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetExportDataFileNameByJob", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetExportDataFileNameByJob(ByVal objExportDataInfo As TelvinoExportDataInformation, ByVal DirectoryPath As String, ByVal useTempTable As Integer) As String
        ' Three values are sent in order: the export settings object, which the XML serializer
        ' writes out as a whole, then the directory path, then the integer flag. Reordering the
        ' array without changing the signature would send values under the wrong parameter names.
        Dim results() As Object = Me.Invoke("GetExportDataFileNameByJob", New Object() {objExportDataInfo, DirectoryPath, useTempTable})
        ' The file name comes back as a String. CType of Nothing to String yields Nothing, so an
        ' empty slot reaches the caller as Nothing, not as an empty string.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetExportDataFileNameByJobAsync(ByVal objExportDataInfo As TelvinoExportDataInformation, ByVal DirectoryPath As String, ByVal useTempTable As Integer)
        ' Convenience overload that passes no userState.
        Me.GetExportDataFileNameByJobAsync(objExportDataInfo, DirectoryPath, useTempTable, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetExportDataFileNameByJobAsync(ByVal objExportDataInfo As TelvinoExportDataInformation, ByVal DirectoryPath As String, ByVal useTempTable As Integer, ByVal userState As Object)
        ' Builds and caches the completion delegate on the first asynchronous export call only.
        If (Me.GetExportDataFileNameByJobOperationCompleted Is Nothing) Then
            Me.GetExportDataFileNameByJobOperationCompleted = AddressOf Me.OnGetExportDataFileNameByJobOperationCompleted
        End If
        ' Starts the export call in the background with the same three arguments. The resulting
        ' file name reaches callers only through GetExportDataFileNameByJobCompleted.
        Me.InvokeAsync("GetExportDataFileNameByJob", New Object() {objExportDataInfo, DirectoryPath, useTempTable}, Me.GetExportDataFileNameByJobOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetExportDataFileNameByJobOperationCompleted(ByVal arg As Object)
        ' The typed event args are built only when a subscriber exists.
        If (Not (Me.GetExportDataFileNameByJobCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetExportDataFileNameByJobCompleted(Me, New GetExportDataFileNameByJobCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetEmailActivityList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetEmailActivityList(ByVal strEmailID As String, ByVal strModuleName As String, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal iGroup As Integer) As EmailActivityInformation()
        ' Five values go out in this order: the two strings, the start and end Date values, and
        ' the integer group. Dates are written as XML date-time text, and this method does not
        ' check that the end is after the start; range handling is left to the service.
        Dim results() As Object = Me.Invoke("GetEmailActivityList", New Object() {strEmailID, strModuleName, dtStartDate, dtEndDate, iGroup})
        ' The activity list is read from slot 0; a Nothing slot is returned as Nothing.
        Return CType(results(0),EmailActivityInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetEmailActivityListAsync(ByVal strEmailID As String, ByVal strModuleName As String, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal iGroup As Integer)
        ' Forwards the five report arguments and a Nothing userState.
        Me.GetEmailActivityListAsync(strEmailID, strModuleName, dtStartDate, dtEndDate, iGroup, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetEmailActivityListAsync(ByVal strEmailID As String, ByVal strModuleName As String, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal iGroup As Integer, ByVal userState As Object)
        ' Lazily caches the handler used by every GetEmailActivityListAsync call on this proxy
        ' instance.
        If (Me.GetEmailActivityListOperationCompleted Is Nothing) Then
            Me.GetEmailActivityListOperationCompleted = AddressOf Me.OnGetEmailActivityListOperationCompleted
        End If
        ' Uses the same five-element argument array as the blocking call, in the same order.
        Me.InvokeAsync("GetEmailActivityList", New Object() {strEmailID, strModuleName, dtStartDate, dtEndDate, iGroup}, Me.GetEmailActivityListOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetEmailActivityListOperationCompleted(ByVal arg As Object)
        ' Without subscribers, the finished email activity call is dropped here.
        If (Not (Me.GetEmailActivityListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetEmailActivityListCompleted(Me, New GetEmailActivityListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetContactEmailList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetContactEmailList(ByVal iGroup As Integer) As DcsGenericInformation()
        ' Even a single integer parameter is wrapped in an array, because Invoke takes its
        ' arguments only as an Object array.
        Dim results() As Object = Me.Invoke("GetContactEmailList", New Object() {iGroup})
        ' Returns an array of DcsGenericInformation, the same element type that GetEmailModuleList
        ' returns.
        Return CType(results(0),DcsGenericInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetContactEmailListAsync(ByVal iGroup As Integer)
        ' Delegates with a Nothing userState.
        Me.GetContactEmailListAsync(iGroup, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetContactEmailListAsync(ByVal iGroup As Integer, ByVal userState As Object)
        ' Caches the completion delegate on first use.
        If (Me.GetContactEmailListOperationCompleted Is Nothing) Then
            Me.GetContactEmailListOperationCompleted = AddressOf Me.OnGetContactEmailListOperationCompleted
        End If
        ' The one-element argument array matches the blocking call.
        Me.InvokeAsync("GetContactEmailList", New Object() {iGroup}, Me.GetContactEmailListOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetContactEmailListOperationCompleted(ByVal arg As Object)
        ' Raises GetContactEmailListCompleted only when a handler is attached.
        If (Not (Me.GetContactEmailListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetContactEmailListCompleted(Me, New GetContactEmailListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetEmailModuleList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetEmailModuleList() As DcsGenericInformation()
        ' Sends the operation with a zero-length argument array, since it takes no parameters.
        Dim results() As Object = Me.Invoke("GetEmailModuleList", New Object(-1) {})
        ' Slot 0 is cast to the array type without conversion.
        Return CType(results(0),DcsGenericInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetEmailModuleListAsync()
        ' No-argument entry point; userState is Nothing.
        Me.GetEmailModuleListAsync(Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetEmailModuleListAsync(ByVal userState As Object)
        ' The handler delegate is created once and then reused.
        If (Me.GetEmailModuleListOperationCompleted Is Nothing) Then
            Me.GetEmailModuleListOperationCompleted = AddressOf Me.OnGetEmailModuleListOperationCompleted
        End If
        ' The empty argument array must match the blocking GetEmailModuleList call.
        Me.InvokeAsync("GetEmailModuleList", New Object(-1) {}, Me.GetEmailModuleListOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetEmailModuleListOperationCompleted(ByVal arg As Object)
        ' If nothing is subscribed, the module list from the finished call is discarded.
        If (Not (Me.GetEmailModuleListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetEmailModuleListCompleted(Me, New GetEmailModuleListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetMachineStateByMachineID", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetMachineStateByMachineID(ByVal machineID As Long) As Long
        ' Sends the machine ID as a 64-bit Long in a one-element array.
        Dim results() As Object = Me.Invoke("GetMachineStateByMachineID", New Object() {machineID})
        ' CType from Object to Long goes through the Visual Basic conversion helper, which turns
        ' Nothing into 0. An empty slot therefore cannot be told apart from a real state of 0.
        Return CType(results(0),Long)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetMachineStateByMachineIDAsync(ByVal machineID As Long)
        ' Forwards the machine ID with no userState.
        Me.GetMachineStateByMachineIDAsync(machineID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetMachineStateByMachineIDAsync(ByVal machineID As Long, ByVal userState As Object)
        ' Caches the completion delegate on the first call.
        If (Me.GetMachineStateByMachineIDOperationCompleted Is Nothing) Then
            Me.GetMachineStateByMachineIDOperationCompleted = AddressOf Me.OnGetMachineStateByMachineIDOperationCompleted
        End If
        ' Starts the call without blocking; the Long state arrives through
        ' GetMachineStateByMachineIDCompleted.
        Me.InvokeAsync("GetMachineStateByMachineID", New Object() {machineID}, Me.GetMachineStateByMachineIDOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetMachineStateByMachineIDOperationCompleted(ByVal arg As Object)
        ' Skips building event args when nobody listens.
        If (Not (Me.GetMachineStateByMachineIDCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetMachineStateByMachineIDCompleted(Me, New GetMachineStateByMachineIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CheckTemplateUserPermission", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CheckTemplateUserPermission(ByVal templateID As Long, ByVal userID As Long) As Boolean
        ' Sends templateID then userID. Swapping the two Long values in the array would still
        ' compile but would query the wrong pair.
        Dim results() As Object = Me.Invoke("CheckTemplateUserPermission", New Object() {templateID, userID})
        ' The Visual Basic conversion turns a Nothing slot into False, so a missing answer reads
        ' as no permission.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Overloads Sub CheckTemplateUserPermissionAsync(ByVal templateID As Long, ByVal userID As Long)
        ' Delegates with a Nothing userState.
        Me.CheckTemplateUserPermissionAsync(templateID, userID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CheckTemplateUserPermissionAsync(ByVal templateID As Long, ByVal userID As Long, ByVal userState As Object)
        ' Creates and stores the completion delegate once per proxy instance.
        If (Me.CheckTemplateUserPermissionOperationCompleted Is Nothing) Then
            Me.CheckTemplateUserPermissionOperationCompleted = AddressOf Me.OnCheckTemplateUserPermissionOperationCompleted
        End If
        ' Passes the same two Long values in the same order as the blocking check.
        Me.InvokeAsync("CheckTemplateUserPermission", New Object() {templateID, userID}, Me.CheckTemplateUserPermissionOperationCompleted, userState)
    End Sub
    
    Private Sub OnCheckTemplateUserPermissionOperationCompleted(ByVal arg As Object)
        ' Raises CheckTemplateUserPermissionCompleted only when a handler exists.
        If (Not (Me.CheckTemplateUserPermissionCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent CheckTemplateUserPermissionCompleted(Me, New CheckTemplateUserPermissionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/VerifyUserLevelAccess", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function VerifyUserLevelAccess(ByVal lUserID As Long, ByVal strWebUserID As String, ByVal strWebFormName As String) As Boolean
        ' Sends the numeric user ID, the web user ID string and the form name, in that order.
        Dim results() As Object = Me.Invoke("VerifyUserLevelAccess", New Object() {lUserID, strWebUserID, strWebFormName})
        ' As with the template check, a Nothing slot converts to False rather than throwing.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Overloads Sub VerifyUserLevelAccessAsync(ByVal lUserID As Long, ByVal strWebUserID As String, ByVal strWebFormName As String)
        ' No-userState overload.
        Me.VerifyUserLevelAccessAsync(lUserID, strWebUserID, strWebFormName, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub VerifyUserLevelAccessAsync(ByVal lUserID As Long, ByVal strWebUserID As String, ByVal strWebFormName As String, ByVal userState As Object)
        ' Lazy delegate caching shared by all VerifyUserLevelAccessAsync calls.
        If (Me.VerifyUserLevelAccessOperationCompleted Is Nothing) Then
            Me.VerifyUserLevelAccessOperationCompleted = AddressOf Me.OnVerifyUserLevelAccessOperationCompleted
        End If
        ' Starts the access check in the background; the Boolean answer arrives only through the
        ' completed event.
        Me.InvokeAsync("VerifyUserLevelAccess", New Object() {lUserID, strWebUserID, strWebFormName}, Me.VerifyUserLevelAccessOperationCompleted, userState)
    End Sub
    
    Private Sub OnVerifyUserLevelAccessOperationCompleted(ByVal arg As Object)
        ' Drops the result when no subscriber is attached.
        If (Not (Me.VerifyUserLevelAccessCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent VerifyUserLevelAccessCompleted(Me, New VerifyUserLevelAccessCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetActivityUser", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SetActivityUser(ByVal objActivityUserInformation As ActivityUserInformation) As ActivityUserInformation
        ' Sends the whole ActivityUserInformation object and receives an object of the same type.
        ' The reply is a separately deserialized instance, not the object that was passed in, so
        ' callers should use the return value.
        Dim results() As Object = Me.Invoke("SetActivityUser", New Object() {objActivityUserInformation})
        ' Slot 0 is cast to ActivityUserInformation; a Nothing slot comes back as Nothing.
        Return CType(results(0),ActivityUserInformation)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SetActivityUserAsync(ByVal objActivityUserInformation As ActivityUserInformation)
        ' Delegates with a Nothing userState.
        Me.SetActivityUserAsync(objActivityUserInformation, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetActivityUserAsync(ByVal objActivityUserInformation As ActivityUserInformation, ByVal userState As Object)
        ' Caches the completion delegate on first use.
        If (Me.SetActivityUserOperationCompleted Is Nothing) Then
            Me.SetActivityUserOperationCompleted = AddressOf Me.OnSetActivityUserOperationCompleted
        End If
        ' The object travels in a one-element argument array, as in the blocking call.
        Me.InvokeAsync("SetActivityUser", New Object() {objActivityUserInformation}, Me.SetActivityUserOperationCompleted, userState)
    End Sub
    
    Private Sub OnSetActivityUserOperationCompleted(ByVal arg As Object)
        ' Raises SetActivityUserCompleted only when a handler is attached.
        If (Not (Me.SetActivityUserCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SetActivityUserCompleted(Me, New SetActivityUserCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetUserListFromActivity", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetUserListFromActivity(ByVal startDate As Date, ByVal endDate As Date, ByVal groupId As Integer) As ActivityUserInformation()
        ' Sends the date range followed by the group ID; the proxy does not validate the range.
        Dim results() As Object = Me.Invoke("GetUserListFromActivity", New Object() {startDate, endDate, groupId})
        ' Returns the user list from slot 0 without conversion.
        Return CType(results(0),ActivityUserInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetUserListFromActivityAsync(ByVal startDate As Date, ByVal endDate As Date, ByVal groupId As Integer)
        ' Forwards the three arguments with no userState.
        Me.GetUserListFromActivityAsync(startDate, endDate, groupId, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetUserListFromActivityAsync(ByVal startDate As Date, ByVal endDate As Date, ByVal groupId As Integer, ByVal userState As Object)
        ' Stores the completion delegate the first time it is needed.
        If (Me.GetUserListFromActivityOperationCompleted Is Nothing) Then
            Me.GetUserListFromActivityOperationCompleted = AddressOf Me.OnGetUserListFromActivityOperationCompleted
        End If
        ' The three-element argument array must match the blocking call's order.
        Me.InvokeAsync("GetUserListFromActivity", New Object() {startDate, endDate, groupId}, Me.GetUserListFromActivityOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetUserListFromActivityOperationCompleted(ByVal arg As Object)
        ' Skips all work when no handler is attached.
        If (Not (Me.GetUserListFromActivityCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetUserListFromActivityCompleted(Me, New GetUserListFromActivityCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetActivityListInXmlReport", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetActivityListInXmlReport(ByVal l_UserID As Long, ByVal startDate As Date, ByVal endDate As Date, ByVal strKeyActive As String, ByVal lDataSetID As Long) As DailyUserActivityInformation()
        ' Five values are sent: the user ID, the two dates, strKeyActive and lDataSetID. The user
        ' ID comes first here, while the other report methods put the dates first.
        Dim results() As Object = Me.Invoke("GetActivityListInXmlReport", New Object() {l_UserID, startDate, endDate, strKeyActive, lDataSetID})
        ' Returns DailyUserActivityInformation, the element type shared with the other activity
        ' report methods.
        Return CType(results(0),DailyUserActivityInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetActivityListInXmlReportAsync(ByVal l_UserID As Long, ByVal startDate As Date, ByVal endDate As Date, ByVal strKeyActive As String, ByVal lDataSetID As Long)
        ' Delegates with a Nothing userState.
        Me.GetActivityListInXmlReportAsync(l_UserID, startDate, endDate, strKeyActive, lDataSetID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetActivityListInXmlReportAsync(ByVal l_UserID As Long, ByVal startDate As Date, ByVal endDate As Date, ByVal strKeyActive As String, ByVal lDataSetID As Long, ByVal userState As Object)
        ' Caches the completion delegate once per proxy instance.
        If (Me.GetActivityListInXmlReportOperationCompleted Is Nothing) Then
            Me.GetActivityListInXmlReportOperationCompleted = AddressOf Me.OnGetActivityListInXmlReportOperationCompleted
        End If
        ' Uses the same five-value array and order as the blocking call.
        Me.InvokeAsync("GetActivityListInXmlReport", New Object() {l_UserID, startDate, endDate, strKeyActive, lDataSetID}, Me.GetActivityListInXmlReportOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetActivityListInXmlReportOperationCompleted(ByVal arg As Object)
        ' Raises GetActivityListInXmlReportCompleted only if someone listens.
        If (Not (Me.GetActivityListInXmlReportCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetActivityListInXmlReportCompleted(Me, New GetActivityListInXmlReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetUserActivityReport", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetUserActivityReport(ByVal startDate As Date, ByVal endDate As Date, ByVal strKeyActive As String, ByVal groupId As Integer, ByVal lDataSetID As Long, ByVal lUserID As Long, ByVal iReportBy As Integer) As DailyUserActivityInformation()
        ' Seven values are sent in this method's own declared order: the dates, strKeyActive,
        ' groupId, lDataSetID, lUserID and iReportBy. This order differs from
        ' GetActivityListInXmlReport, so the array must follow this declaration.
        Dim results() As Object = Me.Invoke("GetUserActivityReport", New Object() {startDate, endDate, strKeyActive, groupId, lDataSetID, lUserID, iReportBy})
        ' Slot 0 is cast to the report array; a Nothing slot stays Nothing.
        Return CType(results(0),DailyUserActivityInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetUserActivityReportAsync(ByVal startDate As Date, ByVal endDate As Date, ByVal strKeyActive As String, ByVal groupId As Integer, ByVal lDataSetID As Long, ByVal lUserID As Long, ByVal iReportBy As Integer)
        ' Forwards all seven report arguments with a Nothing userState.
        Me.GetUserActivityReportAsync(startDate, endDate, strKeyActive, groupId, lDataSetID, lUserID, iReportBy, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetUserActivityReportAsync(ByVal startDate As Date, ByVal endDate As Date, ByVal strKeyActive As String, ByVal groupId As Integer, ByVal lDataSetID As Long, ByVal lUserID As Long, ByVal iReportBy As Integer, ByVal userState As Object)
        ' Creates the completion delegate only on the first asynchronous report request.
        If (Me.GetUserActivityReportOperationCompleted Is Nothing) Then
            Me.GetUserActivityReportOperationCompleted = AddressOf Me.OnGetUserActivityReportOperationCompleted
        End If
        ' The seven-element array must match the blocking call's order exactly.
        Me.InvokeAsync("GetUserActivityReport", New Object() {startDate, endDate, strKeyActive, groupId, lDataSetID, lUserID, iReportBy}, Me.GetUserActivityReportOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetUserActivityReportOperationCompleted(ByVal arg As Object)
        ' Drops the finished report when no handler is attached.
        If (Not (Me.GetUserActivityReportCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetUserActivityReportCompleted(Me, New GetUserActivityReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetUserKeyActivityReport", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetUserKeyActivityReport(ByVal startDate As Date, ByVal endDate As Date, ByVal uID As Long) As DailyUserActivityInformation()
        ' Sends the date range and then the Long uID.
        Dim results() As Object = Me.Invoke("GetUserKeyActivityReport", New Object() {startDate, endDate, uID})
        ' Returns the same report element type as the other activity reports.
        Return CType(results(0),DailyUserActivityInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetUserKeyActivityReportAsync(ByVal startDate As Date, ByVal endDate As Date, ByVal uID As Long)
        ' No-userState overload.
        Me.GetUserKeyActivityReportAsync(startDate, endDate, uID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetUserKeyActivityReportAsync(ByVal startDate As Date, ByVal endDate As Date, ByVal uID As Long, ByVal userState As Object)
        ' Lazy delegate caching as for the other operations.
        If (Me.GetUserKeyActivityReportOperationCompleted Is Nothing) Then
            Me.GetUserKeyActivityReportOperationCompleted = AddressOf Me.OnGetUserKeyActivityReportOperationCompleted
        End If
        ' Starts the report call without blocking; rows arrive through
        ' GetUserKeyActivityReportCompleted.
        Me.InvokeAsync("GetUserKeyActivityReport", New Object() {startDate, endDate, uID}, Me.GetUserKeyActivityReportOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetUserKeyActivityReportOperationCompleted(ByVal arg As Object)
        ' Skips event construction when nobody subscribes.
        If (Not (Me.GetUserKeyActivityReportCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetUserKeyActivityReportCompleted(Me, New GetUserKeyActivityReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AutoPublishSessionLogReport", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function AutoPublishSessionLogReport(ByVal strSessionType As Integer, ByVal iServerID As Integer, ByVal dtSessionStart As Date, ByVal dtSessionEnd As Date, ByVal iLastN As Integer, ByVal directoryPath As String) As String
        ' strSessionType is an Integer and is sent as one. The six values follow the declared
        ' order, ending with directoryPath.
        Dim results() As Object = Me.Invoke("AutoPublishSessionLogReport", New Object() {strSessionType, iServerID, dtSessionStart, dtSessionEnd, iLastN, directoryPath})
        ' The String reply is read from slot 0; a Nothing slot gives Nothing.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub AutoPublishSessionLogReportAsync(ByVal strSessionType As Integer, ByVal iServerID As Integer, ByVal dtSessionStart As Date, ByVal dtSessionEnd As Date, ByVal iLastN As Integer, ByVal directoryPath As String)
        ' Delegates with a Nothing userState.
        Me.AutoPublishSessionLogReportAsync(strSessionType, iServerID, dtSessionStart, dtSessionEnd, iLastN, directoryPath, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub AutoPublishSessionLogReportAsync(ByVal strSessionType As Integer, ByVal iServerID As Integer, ByVal dtSessionStart As Date, ByVal dtSessionEnd As Date, ByVal iLastN As Integer, ByVal directoryPath As String, ByVal userState As Object)
        ' Caches the completion delegate before the call starts, so InvokeAsync always receives a
        ' delegate.
        If (Me.AutoPublishSessionLogReportOperationCompleted Is Nothing) Then
            Me.AutoPublishSessionLogReportOperationCompleted = AddressOf Me.OnAutoPublishSessionLogReportOperationCompleted
        End If
        ' Starts the publishing call in the background with the same six arguments as the blocking
        ' method.
        Me.InvokeAsync("AutoPublishSessionLogReport", New Object() {strSessionType, iServerID, dtSessionStart, dtSessionEnd, iLastN, directoryPath}, Me.AutoPublishSessionLogReportOperationCompleted, userState)
    End Sub
    
End Class
