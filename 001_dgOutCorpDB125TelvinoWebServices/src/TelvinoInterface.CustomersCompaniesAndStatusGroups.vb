' Client-side SOAP calls to a remote web service covering dashboard reports, customers, companies,
' business units and status groups. Each remote operation has a blocking function that packs its
' arguments into an Object array, hands them to the inherited Invoke, and casts the first returned
' element to the declared type. Each also has a pair of asynchronous overloads that pass the same
' arguments to InvokeAsync. The first asynchronous call for an operation stores a completion
' callback in a per-operation field on this instance, and later calls reuse it. That callback
' converts the library's InvokeCompletedEventArgs into an operation-specific argument object and
' raises the matching Completed event, so results reach only handlers attached before the callback
' runs.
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
    ''' Completion callback for CopyData, passed to InvokeAsync. It receives Object because
    ''' InvokeAsync takes a SendOrPostCallback, so the argument is cast back to
    ''' InvokeCompletedEventArgs, which carries the results array, any error, the cancel flag and
    ''' the caller's state.
    ''' </summary>
    Private Sub OnCopyDataOperationCompleted(ByVal arg As Object)
        ' CopyDataCompletedEvent is the hidden delegate field VB keeps for the CopyDataCompleted
        ' event, and it is Nothing while no handler is attached. Not applies to the whole Is test,
        ' so the block runs only when a handler exists. Otherwise the outcome, including any
        ' exception recorded in Error, is dropped without notice.
        If (Not (Me.CopyDataCompletedEvent) Is Nothing) Then
            ' The cast throws InvalidCastException for any other argument type, so this method
            ' only works when InvokeAsync is the one calling it.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error, Cancelled and UserState pass through unchanged, so a handler can tell a
            ' failed, cancelled or successful call apart and match it to the request that started
            ' it by its state object.
            RaiseEvent CopyDataCompleted(Me, New CopyDataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDashboardReportInfo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetDashboardReportInfo() As ReportInformation()
        ' New Object(-1) {} is an array whose upper bound is -1, which means zero elements,
        ' because this operation takes no parameters. Invoke blocks the calling thread until the
        ' response arrives, and throws SoapException for a server fault or WebException for a
        ' transport failure.
        Dim results() As Object = Me.Invoke("GetDashboardReportInfo", New Object(-1) {})
        ' Invoke returns the response values with the return value first, so index 0 holds the
        ' ReportInformation array. CType throws InvalidCastException if the deserialized value has
        ' another type, and yields Nothing when the value is Nothing.
        Return CType(results(0),ReportInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetDashboardReportInfoAsync()
        ' Forwards to the two-argument overload with Nothing as the state, so the completion
        ' event's UserState is Nothing and the call cannot be told apart from other calls started
        ' without state.
        Me.GetDashboardReportInfoAsync(Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetDashboardReportInfoAsync(ByVal userState As Object)
        ' The callback delegate is created on the first asynchronous call and kept in this field,
        ' so later calls reuse one delegate instead of building a new one each time. The check and
        ' assignment are not locked, but racing threads would only create delegates to the same
        ' method.
        If (Me.GetDashboardReportInfoOperationCompleted Is Nothing) Then
            Me.GetDashboardReportInfoOperationCompleted = AddressOf Me.OnGetDashboardReportInfoOperationCompleted
        End If
        ' InvokeAsync returns at once and posts the callback through the synchronization context
        ' captured when the call starts, so in a UI context the event is raised on the thread that
        ' began the call. When several calls are outstanding on one instance at the same time,
        ' each needs a distinct userState.
        Me.InvokeAsync("GetDashboardReportInfo", New Object(-1) {}, Me.GetDashboardReportInfoOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetDashboardReportInfoOperationCompleted(ByVal arg As Object)
        ' As with CopyData, no handler means the report list, or the error, is discarded.
        If (Not (Me.GetDashboardReportInfoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The whole Results array is handed over, with the ReportInformation array at index 0
            ' just as in the synchronous call.
            RaiseEvent GetDashboardReportInfoCompleted(Me, New GetDashboardReportInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetReportType", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetReportType(ByVal intReportID As Integer) As ReportTypeInformation()
        ' The Integer is boxed into a one-element array. In the wrapped literal style the
        ' parameter name intReportID becomes the element name in the request, so renaming the
        ' parameter changes the message the service receives.
        Dim results() As Object = Me.Invoke("GetReportType", New Object() {intReportID})
        ' Index 0 carries an array of ReportTypeInformation for the requested report ID, not a
        ' single object.
        Return CType(results(0),ReportTypeInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetReportTypeAsync(ByVal intReportID As Integer)
        ' With a Nothing state, a handler of GetReportTypeCompleted cannot tell which report ID a
        ' result belongs to when several requests are in flight. Passing the ID itself as
        ' userState gives the handler that link.
        Me.GetReportTypeAsync(intReportID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetReportTypeAsync(ByVal intReportID As Integer, ByVal userState As Object)
        If (Me.GetReportTypeOperationCompleted Is Nothing) Then
            Me.GetReportTypeOperationCompleted = AddressOf Me.OnGetReportTypeOperationCompleted
        End If
        ' The report ID is copied into a new argument array for each call, so later changes to the
        ' caller's variable do not affect a request already started.
        Me.InvokeAsync("GetReportType", New Object() {intReportID}, Me.GetReportTypeOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetReportTypeOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetReportTypeCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' GetReportTypeCompletedEventArgs receives the raw results, and UserState returns
            ' whatever object was given to GetReportTypeAsync.
            RaiseEvent GetReportTypeCompleted(Me, New GetReportTypeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetDashboardReportParameters", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SetDashboardReportParameters(ByVal objDBRInfo As DBReportInformation) As String
        ' No check for Nothing happens here, so objDBRInfo goes to the XML serializer as given.
        ' Its public members define the element content of the single parameter inside the request
        ' wrapper.
        Dim results() As Object = Me.Invoke("SetDashboardReportParameters", New Object() {objDBRInfo})
        ' The reply is a String at index 0, and CType of Nothing yields Nothing, so callers should
        ' not assume an empty string when the response has no value.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SetDashboardReportParametersAsync(ByVal objDBRInfo As DBReportInformation)
        Me.SetDashboardReportParametersAsync(objDBRInfo, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetDashboardReportParametersAsync(ByVal objDBRInfo As DBReportInformation, ByVal userState As Object)
        If (Me.SetDashboardReportParametersOperationCompleted Is Nothing) Then
            Me.SetDashboardReportParametersOperationCompleted = AddressOf Me.OnSetDashboardReportParametersOperationCompleted
        End If
        ' The same DBReportInformation instance is referenced from the argument array until
        ' serialization, so mutating it on another thread right after this call can change what is
        ' sent.
        Me.InvokeAsync("SetDashboardReportParameters", New Object() {objDBRInfo}, Me.SetDashboardReportParametersOperationCompleted, userState)
    End Sub
    
    Private Sub OnSetDashboardReportParametersOperationCompleted(ByVal arg As Object)
        If (Not (Me.SetDashboardReportParametersCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SetDashboardReportParametersCompleted(Me, New SetDashboardReportParametersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetCustomersList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetCustomersList(ByVal iGroupID As Integer) As CustomerInformation()
        ' GetCustomersList, GetCompanyList and GetBussinesList each send one Integer under the
        ' element name iGroupID, so the service sees the same argument shape for all three lists.
        Dim results() As Object = Me.Invoke("GetCustomersList", New Object() {iGroupID})
        ' The customers arrive as a CustomerInformation array at index 0, built fresh from the
        ' response on every call.
        Return CType(results(0),CustomerInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetCustomersListAsync(ByVal iGroupID As Integer)
        Me.GetCustomersListAsync(iGroupID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetCustomersListAsync(ByVal iGroupID As Integer, ByVal userState As Object)
        If (Me.GetCustomersListOperationCompleted Is Nothing) Then
            Me.GetCustomersListOperationCompleted = AddressOf Me.OnGetCustomersListOperationCompleted
        End If
        ' Each call reuses the same cached callback, so overlapping list requests all raise
        ' GetCustomersListCompleted, and only UserState distinguishes their results.
        Me.InvokeAsync("GetCustomersList", New Object() {iGroupID}, Me.GetCustomersListOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetCustomersListOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetCustomersListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetCustomersListCompleted(Me, New GetCustomersListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/InsertCustomer", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function InsertCustomer(ByVal objCustomerInformation As CustomerInformation) As CustomerInformation
        ' The same type is sent and returned. The result is a new object built from the response,
        ' so any values the service changed appear only in the return value, and
        ' objCustomerInformation itself is left as it was.
        Dim results() As Object = Me.Invoke("InsertCustomer", New Object() {objCustomerInformation})
        Return CType(results(0),CustomerInformation)
    End Function
    
    '''<remarks/>
    Public Overloads Sub InsertCustomerAsync(ByVal objCustomerInformation As CustomerInformation)
        Me.InsertCustomerAsync(objCustomerInformation, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub InsertCustomerAsync(ByVal objCustomerInformation As CustomerInformation, ByVal userState As Object)
        If (Me.InsertCustomerOperationCompleted Is Nothing) Then
            Me.InsertCustomerOperationCompleted = AddressOf Me.OnInsertCustomerOperationCompleted
        End If
        ' The customer object is serialized when the request is actually sent, not copied here, so
        ' it should stay unchanged until the call completes.
        Me.InvokeAsync("InsertCustomer", New Object() {objCustomerInformation}, Me.InsertCustomerOperationCompleted, userState)
    End Sub
    
    Private Sub OnInsertCustomerOperationCompleted(ByVal arg As Object)
        If (Not (Me.InsertCustomerCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent InsertCustomerCompleted(Me, New InsertCustomerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateCustomer", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdateCustomer(ByVal objCustomerInformation As CustomerInformation) As CustomerInformation
        ' Update follows the same send-and-return shape as InsertCustomer. Callers that keep
        ' working with the record should take the returned instance rather than the one they
        ' passed in.
        Dim results() As Object = Me.Invoke("UpdateCustomer", New Object() {objCustomerInformation})
        Return CType(results(0),CustomerInformation)
    End Function
    
    '''<remarks/>
    Public Overloads Sub UpdateCustomerAsync(ByVal objCustomerInformation As CustomerInformation)
        Me.UpdateCustomerAsync(objCustomerInformation, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UpdateCustomerAsync(ByVal objCustomerInformation As CustomerInformation, ByVal userState As Object)
        If (Me.UpdateCustomerOperationCompleted Is Nothing) Then
            Me.UpdateCustomerOperationCompleted = AddressOf Me.OnUpdateCustomerOperationCompleted
        End If
        ' Insert and update each have their own callback field and event, so a handler on
        ' UpdateCustomerCompleted never sees insert results.
        Me.InvokeAsync("UpdateCustomer", New Object() {objCustomerInformation}, Me.UpdateCustomerOperationCompleted, userState)
    End Sub
    
    Private Sub OnUpdateCustomerOperationCompleted(ByVal arg As Object)
        If (Not (Me.UpdateCustomerCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent UpdateCustomerCompleted(Me, New UpdateCustomerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteCustomerRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DeleteCustomerRecord(ByVal CustomerId As Long) As CustomerInformation
        ' CustomerId is a Long and so is sent as xs:long, unlike the Integer group arguments. The
        ' delete returns a CustomerInformation object rather than a flag.
        Dim results() As Object = Me.Invoke("DeleteCustomerRecord", New Object() {CustomerId})
        Return CType(results(0),CustomerInformation)
    End Function
    
    '''<remarks/>
    Public Overloads Sub DeleteCustomerRecordAsync(ByVal CustomerId As Long)
        Me.DeleteCustomerRecordAsync(CustomerId, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeleteCustomerRecordAsync(ByVal CustomerId As Long, ByVal userState As Object)
        If (Me.DeleteCustomerRecordOperationCompleted Is Nothing) Then
            Me.DeleteCustomerRecordOperationCompleted = AddressOf Me.OnDeleteCustomerRecordOperationCompleted
        End If
        ' The Long ID is boxed into the argument array. Passing it as userState as well lets the
        ' DeleteCustomerRecordCompleted handler know which record the reply concerns.
        Me.InvokeAsync("DeleteCustomerRecord", New Object() {CustomerId}, Me.DeleteCustomerRecordOperationCompleted, userState)
    End Sub
    
    Private Sub OnDeleteCustomerRecordOperationCompleted(ByVal arg As Object)
        If (Not (Me.DeleteCustomerRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' DeleteCustomerRecordCompletedEventArgs receives the raw results array, and the
            ' CustomerInformation reply is its first element.
            RaiseEvent DeleteCustomerRecordCompleted(Me, New DeleteCustomerRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetCompanyList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetCompanyList(ByVal iGroupID As Integer) As SupplierInformation()
        ' Companies come back as SupplierInformation objects, so the company calls and the
        ' SupplierInformation type describe the same records on the wire.
        Dim results() As Object = Me.Invoke("GetCompanyList", New Object() {iGroupID})
        Return CType(results(0),SupplierInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetCompanyListAsync(ByVal iGroupID As Integer)
        Me.GetCompanyListAsync(iGroupID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetCompanyListAsync(ByVal iGroupID As Integer, ByVal userState As Object)
        If (Me.GetCompanyListOperationCompleted Is Nothing) Then
            Me.GetCompanyListOperationCompleted = AddressOf Me.OnGetCompanyListOperationCompleted
        End If
        Me.InvokeAsync("GetCompanyList", New Object() {iGroupID}, Me.GetCompanyListOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetCompanyListOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetCompanyListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetCompanyListCompleted(Me, New GetCompanyListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/InsertCompany", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function InsertCompany(ByVal objSupplierInformation As SupplierInformation) As SupplierInformation
        ' InsertCompany sends one SupplierInformation and returns a newly deserialized
        ' SupplierInformation; the argument object is not updated in place.
        Dim results() As Object = Me.Invoke("InsertCompany", New Object() {objSupplierInformation})
        Return CType(results(0),SupplierInformation)
    End Function
    
    '''<remarks/>
    Public Overloads Sub InsertCompanyAsync(ByVal objSupplierInformation As SupplierInformation)
        Me.InsertCompanyAsync(objSupplierInformation, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub InsertCompanyAsync(ByVal objSupplierInformation As SupplierInformation, ByVal userState As Object)
        If (Me.InsertCompanyOperationCompleted Is Nothing) Then
            Me.InsertCompanyOperationCompleted = AddressOf Me.OnInsertCompanyOperationCompleted
        End If
        Me.InvokeAsync("InsertCompany", New Object() {objSupplierInformation}, Me.InsertCompanyOperationCompleted, userState)
    End Sub
    
    Private Sub OnInsertCompanyOperationCompleted(ByVal arg As Object)
        If (Not (Me.InsertCompanyCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent InsertCompanyCompleted(Me, New InsertCompanyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateCompany", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdateCompany(ByVal objSupplierInformation As SupplierInformation) As SupplierInformation
        ' UpdateCompany uses the same request element name as InsertCompany,
        ' objSupplierInformation, under a different SOAP action.
        Dim results() As Object = Me.Invoke("UpdateCompany", New Object() {objSupplierInformation})
        Return CType(results(0),SupplierInformation)
    End Function
    
    '''<remarks/>
    Public Overloads Sub UpdateCompanyAsync(ByVal objSupplierInformation As SupplierInformation)
        Me.UpdateCompanyAsync(objSupplierInformation, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UpdateCompanyAsync(ByVal objSupplierInformation As SupplierInformation, ByVal userState As Object)
        If (Me.UpdateCompanyOperationCompleted Is Nothing) Then
            Me.UpdateCompanyOperationCompleted = AddressOf Me.OnUpdateCompanyOperationCompleted
        End If
        Me.InvokeAsync("UpdateCompany", New Object() {objSupplierInformation}, Me.UpdateCompanyOperationCompleted, userState)
    End Sub
    
    Private Sub OnUpdateCompanyOperationCompleted(ByVal arg As Object)
        If (Not (Me.UpdateCompanyCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent UpdateCompanyCompleted(Me, New UpdateCompanyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteCompanyRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DeleteCompanyRecord(ByVal SupplierId As Long) As SupplierInformation
        ' SupplierId is sent as xs:long, and the reply, a SupplierInformation, is taken from index
        ' 0.
        Dim results() As Object = Me.Invoke("DeleteCompanyRecord", New Object() {SupplierId})
        Return CType(results(0),SupplierInformation)
    End Function
    
    '''<remarks/>
    Public Overloads Sub DeleteCompanyRecordAsync(ByVal SupplierId As Long)
        Me.DeleteCompanyRecordAsync(SupplierId, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeleteCompanyRecordAsync(ByVal SupplierId As Long, ByVal userState As Object)
        If (Me.DeleteCompanyRecordOperationCompleted Is Nothing) Then
            Me.DeleteCompanyRecordOperationCompleted = AddressOf Me.OnDeleteCompanyRecordOperationCompleted
        End If
        Me.InvokeAsync("DeleteCompanyRecord", New Object() {SupplierId}, Me.DeleteCompanyRecordOperationCompleted, userState)
    End Sub
    
    Private Sub OnDeleteCompanyRecordOperationCompleted(ByVal arg As Object)
        If (Not (Me.DeleteCompanyRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent DeleteCompanyRecordCompleted(Me, New DeleteCompanyRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetBussinesList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetBussinesList(ByVal iGroupID As Integer) As BusUnitInformation()
        ' The operation name GetBussinesList appears both in the SOAP action and in the Invoke
        ' call, and the two must keep the same spelling to reach the service's method.
        Dim results() As Object = Me.Invoke("GetBussinesList", New Object() {iGroupID})
        Return CType(results(0),BusUnitInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetBussinesListAsync(ByVal iGroupID As Integer)
        Me.GetBussinesListAsync(iGroupID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetBussinesListAsync(ByVal iGroupID As Integer, ByVal userState As Object)
        If (Me.GetBussinesListOperationCompleted Is Nothing) Then
            Me.GetBussinesListOperationCompleted = AddressOf Me.OnGetBussinesListOperationCompleted
        End If
        Me.InvokeAsync("GetBussinesList", New Object() {iGroupID}, Me.GetBussinesListOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetBussinesListOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetBussinesListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetBussinesListCompleted(Me, New GetBussinesListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetStatusGroupList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetStatusGroupList(ByVal iUserGroup As Integer) As StatusGroupInformation()
        ' The status-group list is keyed by iUserGroup, not iGroupID, so this element name differs
        ' from the customer, company and business-unit lists.
        Dim results() As Object = Me.Invoke("GetStatusGroupList", New Object() {iUserGroup})
        Return CType(results(0),StatusGroupInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetStatusGroupListAsync(ByVal iUserGroup As Integer)
        Me.GetStatusGroupListAsync(iUserGroup, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetStatusGroupListAsync(ByVal iUserGroup As Integer, ByVal userState As Object)
        If (Me.GetStatusGroupListOperationCompleted Is Nothing) Then
            Me.GetStatusGroupListOperationCompleted = AddressOf Me.OnGetStatusGroupListOperationCompleted
        End If
        ' The user-group Integer is boxed into a new array for each call, and the result arrives
        ' through GetStatusGroupListCompleted.
        Me.InvokeAsync("GetStatusGroupList", New Object() {iUserGroup}, Me.GetStatusGroupListOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetStatusGroupListOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetStatusGroupListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetStatusGroupListCompleted(Me, New GetStatusGroupListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/InsertStatusGroupInfo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function InsertStatusGroupInfo(ByVal objInformation As StatusGroupInformation) As StatusGroupInformation
        ' The single argument travels as the element objInformation, which is the name
        ' InsertStatusGroupInfo and UpdateStatusGroupInfo both use.
        Dim results() As Object = Me.Invoke("InsertStatusGroupInfo", New Object() {objInformation})
        Return CType(results(0),StatusGroupInformation)
    End Function
    
    '''<remarks/>
    Public Overloads Sub InsertStatusGroupInfoAsync(ByVal objInformation As StatusGroupInformation)
        Me.InsertStatusGroupInfoAsync(objInformation, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub InsertStatusGroupInfoAsync(ByVal objInformation As StatusGroupInformation, ByVal userState As Object)
        If (Me.InsertStatusGroupInfoOperationCompleted Is Nothing) Then
            Me.InsertStatusGroupInfoOperationCompleted = AddressOf Me.OnInsertStatusGroupInfoOperationCompleted
        End If
        Me.InvokeAsync("InsertStatusGroupInfo", New Object() {objInformation}, Me.InsertStatusGroupInfoOperationCompleted, userState)
    End Sub
    
    Private Sub OnInsertStatusGroupInfoOperationCompleted(ByVal arg As Object)
        If (Not (Me.InsertStatusGroupInfoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent InsertStatusGroupInfoCompleted(Me, New InsertStatusGroupInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateStatusGroupInfo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdateStatusGroupInfo(ByVal objInformation As StatusGroupInformation) As StatusGroupInformation
        ' The reply is a separate StatusGroupInformation instance taken from index 0, so the
        ' object that was passed in does not reflect any change made by the service.
        Dim results() As Object = Me.Invoke("UpdateStatusGroupInfo", New Object() {objInformation})
        Return CType(results(0),StatusGroupInformation)
    End Function
    
    '''<remarks/>
    Public Overloads Sub UpdateStatusGroupInfoAsync(ByVal objInformation As StatusGroupInformation)
        Me.UpdateStatusGroupInfoAsync(objInformation, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UpdateStatusGroupInfoAsync(ByVal objInformation As StatusGroupInformation, ByVal userState As Object)
        If (Me.UpdateStatusGroupInfoOperationCompleted Is Nothing) Then
            Me.UpdateStatusGroupInfoOperationCompleted = AddressOf Me.OnUpdateStatusGroupInfoOperationCompleted
        End If
        Me.InvokeAsync("UpdateStatusGroupInfo", New Object() {objInformation}, Me.UpdateStatusGroupInfoOperationCompleted, userState)
    End Sub
    
    Private Sub OnUpdateStatusGroupInfoOperationCompleted(ByVal arg As Object)
        If (Not (Me.UpdateStatusGroupInfoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent UpdateStatusGroupInfoCompleted(Me, New UpdateStatusGroupInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteStatusGroupRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DeleteStatusGroupRecord(ByVal StatusGroupId As Long) As StatusGroupInformation
        ' StatusGroupId is a Long, and the delete returns a StatusGroupInformation rather than a
        ' status code.
        Dim results() As Object = Me.Invoke("DeleteStatusGroupRecord", New Object() {StatusGroupId})
        Return CType(results(0),StatusGroupInformation)
    End Function
    
    '''<remarks/>
    Public Overloads Sub DeleteStatusGroupRecordAsync(ByVal StatusGroupId As Long)
        Me.DeleteStatusGroupRecordAsync(StatusGroupId, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeleteStatusGroupRecordAsync(ByVal StatusGroupId As Long, ByVal userState As Object)
        ' The delete and activate operations for status groups keep separate callback fields, so
        ' each raises only its own Completed event.
        If (Me.DeleteStatusGroupRecordOperationCompleted Is Nothing) Then
            Me.DeleteStatusGroupRecordOperationCompleted = AddressOf Me.OnDeleteStatusGroupRecordOperationCompleted
        End If
        Me.InvokeAsync("DeleteStatusGroupRecord", New Object() {StatusGroupId}, Me.DeleteStatusGroupRecordOperationCompleted, userState)
    End Sub
    
    Private Sub OnDeleteStatusGroupRecordOperationCompleted(ByVal arg As Object)
        If (Not (Me.DeleteStatusGroupRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent DeleteStatusGroupRecordCompleted(Me, New DeleteStatusGroupRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ActivateStatusGroupRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ActivateStatusGroupRecord(ByVal StatusGroupId As Long) As StatusGroupInformation
        ' Activation takes the same Long ID as DeleteStatusGroupRecord and returns a
        ' StatusGroupInformation from index 0 under its own SOAP action.
        Dim results() As Object = Me.Invoke("ActivateStatusGroupRecord", New Object() {StatusGroupId})
        Return CType(results(0),StatusGroupInformation)
    End Function
    
    '''<remarks/>
    Public Overloads Sub ActivateStatusGroupRecordAsync(ByVal StatusGroupId As Long)
        Me.ActivateStatusGroupRecordAsync(StatusGroupId, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ActivateStatusGroupRecordAsync(ByVal StatusGroupId As Long, ByVal userState As Object)
        ' As with the other operations, the callback is bound once to
        ' OnActivateStatusGroupRecordOperationCompleted and reused by every later activation call
        ' on this instance.
        If (Me.ActivateStatusGroupRecordOperationCompleted Is Nothing) Then
            Me.ActivateStatusGroupRecordOperationCompleted = AddressOf Me.OnActivateStatusGroupRecordOperationCompleted
        End If
        ' The call returns at once. The activation result reaches callers only through the
        ' callback stored above, with userState passed along for matching.
        Me.InvokeAsync("ActivateStatusGroupRecord", New Object() {StatusGroupId}, Me.ActivateStatusGroupRecordOperationCompleted, userState)
    End Sub
    
End Class
