' Proxy methods call a remote SOAP service to read data-set and template records, fill dropdown
' lists of suppliers, customers and programs, insert or update data-source and template records,
' and get file names or XSLT-transformed output. Each operation has a blocking function that calls
' Invoke and casts element 0 of the results, plus an Async overload that forwards Nothing as state
' to a second Async overload. That second overload creates a per-operation callback on first use
' and passes it to InvokeAsync, and for most operations a private handler turns the finished call
' into a typed completed event. The shared state is the callback fields and the events of the
' partial class. The only ordering rule is that a callback field is set before InvokeAsync
' receives it, and each Async overload does that itself.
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
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDataSetRecordByID", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetDataSetRecordByID(ByVal uID As Long, ByVal dSetID As Long) As DataSet_DeviceInformation()
        ' Invoke finds this method's SOAP metadata by the name string, so the string must stay
        ' equal to the name of the method that carries the attribute. The two Long values are
        ' serialized in array order, which must match the declared parameter order. The call
        ' blocks until the reply arrives, and a SOAP fault reaches the caller as an exception, not
        ' as a return value.
        Dim results() As Object = Me.Invoke("GetDataSetRecordByID", New Object() {uID, dSetID})
        ' Element 0 of the results holds the operation's return value. Later elements would hold
        ' ByRef values, and this operation has none. If element 0 is Nothing, the cast returns
        ' Nothing rather than an empty array, so callers should test for Nothing before reading
        ' Length.
        Return CType(results(0),DataSet_DeviceInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetDataSetRecordByIDAsync(ByVal uID As Long, ByVal dSetID As Long)
        ' With Nothing as userState, the completed event carries no state, so handlers cannot tell
        ' concurrent calls of this operation apart by their state.
        Me.GetDataSetRecordByIDAsync(uID, dSetID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetDataSetRecordByIDAsync(ByVal uID As Long, ByVal dSetID As Long, ByVal userState As Object)
        ' The delegate is created on the first asynchronous call and kept in the field, so later
        ' calls on the same proxy instance reuse it instead of allocating a new one.
        If (Me.GetDataSetRecordByIDOperationCompleted Is Nothing) Then
            Me.GetDataSetRecordByIDOperationCompleted = AddressOf Me.OnGetDataSetRecordByIDOperationCompleted
        End If
        ' InvokeAsync returns at once. When a reply, a fault or a cancellation arrives, the base
        ' class calls the cached callback with an InvokeCompletedEventArgs. userState passes
        ' through unchanged, so a handler can match it and CancelAsync can name this call.
        Me.InvokeAsync("GetDataSetRecordByID", New Object() {uID, dSetID}, Me.GetDataSetRecordByIDOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' The base class posts this callback through the asynchronous operation it created when the
    ''' call began, so subscribers run in the synchronization context that was current at that
    ''' moment.
    ''' </summary>
    Private Sub OnGetDataSetRecordByIDOperationCompleted(ByVal arg As Object)
        ' Visual Basic keeps each event's handler list in a hidden field named after the event
        ' plus "Event". Testing that field for Nothing avoids building event args when nobody has
        ' subscribed.
        If (Not (Me.GetDataSetRecordByIDCompletedEvent) Is Nothing) Then
            ' The direct cast depends on this method being registered only as an InvokeAsync
            ' callback, which always receives InvokeCompletedEventArgs.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are copied into the typed args. Handlers
            ' should check Error and Cancelled before they read the result.
            RaiseEvent GetDataSetRecordByIDCompleted(Me, New GetDataSetRecordByIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetTemplates", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetTemplates(ByVal dsID As Long, ByVal Templatepath As String, ByVal Templatefilepath As String, ByVal Templatetype As String, ByVal lUserID As Long, ByVal lContactID As Long) As TemplateInformation()
        ' The six values go in declaration order. Swapping two of the three String arguments in
        ' this array would still compile, but each value would be sent under the other parameter's
        ' element name.
        Dim results() As Object = Me.Invoke("GetTemplates", New Object() {dsID, Templatepath, Templatefilepath, Templatetype, lUserID, lContactID})
        ' GetNonGdzTemplates, GetNonGdzTemplatesCompleteList, GetTemplatedropdown and
        ' GetTemplateRecord return this same TemplateInformation array type, so callers can share
        ' code that walks the result.
        Return CType(results(0),TemplateInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetTemplatesAsync(ByVal dsID As Long, ByVal Templatepath As String, ByVal Templatefilepath As String, ByVal Templatetype As String, ByVal lUserID As Long, ByVal lContactID As Long)
        ' Forwards with no state, so all callback setup stays in one overload.
        Me.GetTemplatesAsync(dsID, Templatepath, Templatefilepath, Templatetype, lUserID, lContactID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetTemplatesAsync(ByVal dsID As Long, ByVal Templatepath As String, ByVal Templatefilepath As String, ByVal Templatetype As String, ByVal lUserID As Long, ByVal lContactID As Long, ByVal userState As Object)
        ' Each operation has its own callback field, so the handler that runs on completion always
        ' belongs to the operation that was started.
        If (Me.GetTemplatesOperationCompleted Is Nothing) Then
            Me.GetTemplatesOperationCompleted = AddressOf Me.OnGetTemplatesOperationCompleted
        End If
        ' This argument array must mirror the one in GetTemplates. Changing only one of them would
        ' make the asynchronous call send different data from the blocking call.
        Me.InvokeAsync("GetTemplates", New Object() {dsID, Templatepath, Templatefilepath, Templatetype, lUserID, lContactID}, Me.GetTemplatesOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetTemplatesOperationCompleted(ByVal arg As Object)
        ' If nothing is subscribed to GetTemplatesCompleted, the outcome of an asynchronous call
        ' is dropped. Attach the handler before calling GetTemplatesAsync.
        If (Not (Me.GetTemplatesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' GetTemplatesCompletedEventArgs receives the raw results array, which holds the
            ' TemplateInformation array at index 0, just as the blocking call reads it.
            RaiseEvent GetTemplatesCompleted(Me, New GetTemplatesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetNonGdzTemplates", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetNonGdzTemplates(ByVal dsID As Long, ByVal Templatepath As String, ByVal Templatefilepath As String, ByVal Templatetype As String, ByVal lUserID As Long, ByVal lContactID As Long, ByVal iRecordCount As Integer) As TemplateInformation()
        ' This call differs from GetTemplates only by the trailing Integer iRecordCount, which is
        ' sent as the seventh request element.
        Dim results() As Object = Me.Invoke("GetNonGdzTemplates", New Object() {dsID, Templatepath, Templatefilepath, Templatetype, lUserID, lContactID, iRecordCount})
        ' The array comes back as the service built it. The proxy does not trim it or compare its
        ' length with iRecordCount.
        Return CType(results(0),TemplateInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetNonGdzTemplatesAsync(ByVal dsID As Long, ByVal Templatepath As String, ByVal Templatefilepath As String, ByVal Templatetype As String, ByVal lUserID As Long, ByVal lContactID As Long, ByVal iRecordCount As Integer)
        ' Forwards with no state; the iRecordCount position is preserved.
        Me.GetNonGdzTemplatesAsync(dsID, Templatepath, Templatefilepath, Templatetype, lUserID, lContactID, iRecordCount, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetNonGdzTemplatesAsync(ByVal dsID As Long, ByVal Templatepath As String, ByVal Templatefilepath As String, ByVal Templatetype As String, ByVal lUserID As Long, ByVal lContactID As Long, ByVal iRecordCount As Integer, ByVal userState As Object)
        ' The callback is created lazily, as for the other operations, and stored in a field used
        ' only by this operation.
        If (Me.GetNonGdzTemplatesOperationCompleted Is Nothing) Then
            Me.GetNonGdzTemplatesOperationCompleted = AddressOf Me.OnGetNonGdzTemplatesOperationCompleted
        End If
        ' iRecordCount goes last here, matching its position in the blocking call's array. Moving
        ' it would change the element each value is serialized under.
        Me.InvokeAsync("GetNonGdzTemplates", New Object() {dsID, Templatepath, Templatefilepath, Templatetype, lUserID, lContactID, iRecordCount}, Me.GetNonGdzTemplatesOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetNonGdzTemplatesOperationCompleted(ByVal arg As Object)
        ' No handler on GetNonGdzTemplatesCompleted means the result is discarded.
        If (Not (Me.GetNonGdzTemplatesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed args are built only after the subscriber check, so a call with no listener
            ' allocates none.
            RaiseEvent GetNonGdzTemplatesCompleted(Me, New GetNonGdzTemplatesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetNonGdzTemplatesCompleteList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetNonGdzTemplatesCompleteList(ByVal dsID As Long, ByVal Templatepath As String, ByVal Templatefilepath As String, ByVal Templatetype As String, ByVal lUserID As Long, ByVal lContactID As Long) As TemplateInformation()
        ' The arguments are the same six as GetTemplates, but the SOAP action is different. Any
        ' difference in behavior comes from the service, because the proxy treats both calls the
        ' same way.
        Dim results() As Object = Me.Invoke("GetNonGdzTemplatesCompleteList", New Object() {dsID, Templatepath, Templatefilepath, Templatetype, lUserID, lContactID})
        ' The result is the same TemplateInformation array type as the other template queries.
        Return CType(results(0),TemplateInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetNonGdzTemplatesCompleteListAsync(ByVal dsID As Long, ByVal Templatepath As String, ByVal Templatefilepath As String, ByVal Templatetype As String, ByVal lUserID As Long, ByVal lContactID As Long)
        ' Forwards with no state.
        Me.GetNonGdzTemplatesCompleteListAsync(dsID, Templatepath, Templatefilepath, Templatetype, lUserID, lContactID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetNonGdzTemplatesCompleteListAsync(ByVal dsID As Long, ByVal Templatepath As String, ByVal Templatefilepath As String, ByVal Templatetype As String, ByVal lUserID As Long, ByVal lContactID As Long, ByVal userState As Object)
        ' Lazy, one-time creation of this operation's callback.
        If (Me.GetNonGdzTemplatesCompleteListOperationCompleted Is Nothing) Then
            Me.GetNonGdzTemplatesCompleteListOperationCompleted = AddressOf Me.OnGetNonGdzTemplatesCompleteListOperationCompleted
        End If
        ' The action name string ties this request to the GetNonGdzTemplatesCompleteList metadata,
        ' as in the blocking call.
        Me.InvokeAsync("GetNonGdzTemplatesCompleteList", New Object() {dsID, Templatepath, Templatefilepath, Templatetype, lUserID, lContactID}, Me.GetNonGdzTemplatesCompleteListOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetNonGdzTemplatesCompleteListOperationCompleted(ByVal arg As Object)
        ' Skips raising the event when GetNonGdzTemplatesCompleteListCompleted has no handlers.
        If (Not (Me.GetNonGdzTemplatesCompleteListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the completion data in the operation's own event args type.
            RaiseEvent GetNonGdzTemplatesCompleteListCompleted(Me, New GetNonGdzTemplatesCompleteListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetTemplatedropdown", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetTemplatedropdown(ByVal dsID As Long) As TemplateInformation()
        ' A one-element array that carries only the Long id.
        Dim results() As Object = Me.Invoke("GetTemplatedropdown", New Object() {dsID})
        ' The dropdown query returns full TemplateInformation objects, not a list of names.
        Return CType(results(0),TemplateInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetTemplatedropdownAsync(ByVal dsID As Long)
        ' Forwards with no state.
        Me.GetTemplatedropdownAsync(dsID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetTemplatedropdownAsync(ByVal dsID As Long, ByVal userState As Object)
        ' The callback is created on first use and reused afterwards.
        If (Me.GetTemplatedropdownOperationCompleted Is Nothing) Then
            Me.GetTemplatedropdownOperationCompleted = AddressOf Me.OnGetTemplatedropdownOperationCompleted
        End If
        ' Sends the single id asynchronously. The cached callback routes the reply to
        ' GetTemplatedropdownCompleted.
        Me.InvokeAsync("GetTemplatedropdown", New Object() {dsID}, Me.GetTemplatedropdownOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetTemplatedropdownOperationCompleted(ByVal arg As Object)
        ' Without a subscriber, the asynchronous result goes nowhere.
        If (Not (Me.GetTemplatedropdownCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises the typed event with the original userState so concurrent calls can be told
            ' apart.
            RaiseEvent GetTemplatedropdownCompleted(Me, New GetTemplatedropdownCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetSupplierdropdown", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSupplierdropdown() As SupplierInformation()
        ' New Object(-1) {} declares an upper bound of -1, which gives an array of zero elements,
        ' because this operation takes no parameters.
        Dim results() As Object = Me.Invoke("GetSupplierdropdown", New Object(-1) {})
        ' The result is an array of SupplierInformation, read from element 0 like every other
        ' operation here.
        Return CType(results(0),SupplierInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetSupplierdropdownAsync()
        ' Forwards with no state.
        Me.GetSupplierdropdownAsync(Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetSupplierdropdownAsync(ByVal userState As Object)
        ' Lazy creation of the supplier dropdown callback.
        If (Me.GetSupplierdropdownOperationCompleted Is Nothing) Then
            Me.GetSupplierdropdownOperationCompleted = AddressOf Me.OnGetSupplierdropdownOperationCompleted
        End If
        ' A fresh zero-length argument array is built for each call, just as in the blocking form.
        Me.InvokeAsync("GetSupplierdropdown", New Object(-1) {}, Me.GetSupplierdropdownOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetSupplierdropdownOperationCompleted(ByVal arg As Object)
        ' The event's hidden backing field is tested so no args are built when nobody listens.
        If (Not (Me.GetSupplierdropdownCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Completion data is handed to the typed args as received from the base class.
            RaiseEvent GetSupplierdropdownCompleted(Me, New GetSupplierdropdownCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetCustomerdropdown", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetCustomerdropdown() As CustomerInformation()
        ' Uses the same zero-argument form as the supplier dropdown.
        Dim results() As Object = Me.Invoke("GetCustomerdropdown", New Object(-1) {})
        ' The result is an array of CustomerInformation.
        Return CType(results(0),CustomerInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetCustomerdropdownAsync()
        ' Forwards with no state.
        Me.GetCustomerdropdownAsync(Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetCustomerdropdownAsync(ByVal userState As Object)
        ' The callback is created once per proxy instance.
        If (Me.GetCustomerdropdownOperationCompleted Is Nothing) Then
            Me.GetCustomerdropdownOperationCompleted = AddressOf Me.OnGetCustomerdropdownOperationCompleted
        End If
        ' The empty array matches the parameterless operation. Adding parameters here would need
        ' the same change in the blocking call.
        Me.InvokeAsync("GetCustomerdropdown", New Object(-1) {}, Me.GetCustomerdropdownOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetCustomerdropdownOperationCompleted(ByVal arg As Object)
        ' Nothing is raised when GetCustomerdropdownCompleted has no handlers.
        If (Not (Me.GetCustomerdropdownCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises the customer dropdown event with the results, error, cancellation flag and
            ' state.
            RaiseEvent GetCustomerdropdownCompleted(Me, New GetCustomerdropdownCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetProgramdropdown", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetProgramdropdown() As ProgramInformation()
        ' A third parameterless dropdown query, using the same zero-element array form.
        Dim results() As Object = Me.Invoke("GetProgramdropdown", New Object(-1) {})
        ' The result is an array of ProgramInformation.
        Return CType(results(0),ProgramInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetProgramdropdownAsync()
        ' Forwards with no state.
        Me.GetProgramdropdownAsync(Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetProgramdropdownAsync(ByVal userState As Object)
        ' Lazy callback creation for the program dropdown.
        If (Me.GetProgramdropdownOperationCompleted Is Nothing) Then
            Me.GetProgramdropdownOperationCompleted = AddressOf Me.OnGetProgramdropdownOperationCompleted
        End If
        ' The call starts without blocking, and the reply is delivered through
        ' GetProgramdropdownCompleted.
        Me.InvokeAsync("GetProgramdropdown", New Object(-1) {}, Me.GetProgramdropdownOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetProgramdropdownOperationCompleted(ByVal arg As Object)
        ' The subscriber check comes before any event args are built.
        If (Not (Me.GetProgramdropdownCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises the typed program dropdown event.
            RaiseEvent GetProgramdropdownCompleted(Me, New GetProgramdropdownCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/InsertDatasourceRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function InsertDatasourceRecord(ByVal objDataSourceInformation As DataSourceInformation) As DataSourceInformation
        ' Sends a whole DataSourceInformation object, and the serializer writes its members into
        ' the request. The reply is deserialized into a new object, so callers should use the
        ' returned instance instead of expecting the argument to change.
        Dim results() As Object = Me.Invoke("InsertDatasourceRecord", New Object() {objDataSourceInformation})
        ' The result is a single DataSourceInformation, not an array.
        Return CType(results(0),DataSourceInformation)
    End Function
    
    '''<remarks/>
    Public Overloads Sub InsertDatasourceRecordAsync(ByVal objDataSourceInformation As DataSourceInformation)
        ' Forwards with no state.
        Me.InsertDatasourceRecordAsync(objDataSourceInformation, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub InsertDatasourceRecordAsync(ByVal objDataSourceInformation As DataSourceInformation, ByVal userState As Object)
        ' Lazy callback creation for the insert operation.
        If (Me.InsertDatasourceRecordOperationCompleted Is Nothing) Then
            Me.InsertDatasourceRecordOperationCompleted = AddressOf Me.OnInsertDatasourceRecordOperationCompleted
        End If
        ' The object is serialized when the request is sent. Changes made to it after this call
        ' starts may or may not reach the service, so leave it unchanged until completion.
        Me.InvokeAsync("InsertDatasourceRecord", New Object() {objDataSourceInformation}, Me.InsertDatasourceRecordOperationCompleted, userState)
    End Sub
    
    Private Sub OnInsertDatasourceRecordOperationCompleted(ByVal arg As Object)
        ' An insert started with no completion subscriber still runs on the service, but its reply
        ' is dropped here.
        If (Not (Me.InsertDatasourceRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises InsertDatasourceRecordCompleted with the reply data.
            RaiseEvent InsertDatasourceRecordCompleted(Me, New InsertDatasourceRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateDatasourceRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdateDatasourceRecord(ByVal objDataSourceInformation As DataSourceInformation) As DataSourceInformation
        ' Same shape as InsertDatasourceRecord with a different action name, so the record that
        ' gets updated depends on the data inside the object.
        Dim results() As Object = Me.Invoke("UpdateDatasourceRecord", New Object() {objDataSourceInformation})
        ' As with the insert, the returned object is a separate copy built from the reply.
        Return CType(results(0),DataSourceInformation)
    End Function
    
    '''<remarks/>
    Public Overloads Sub UpdateDatasourceRecordAsync(ByVal objDataSourceInformation As DataSourceInformation)
        ' Forwards with no state.
        Me.UpdateDatasourceRecordAsync(objDataSourceInformation, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UpdateDatasourceRecordAsync(ByVal objDataSourceInformation As DataSourceInformation, ByVal userState As Object)
        ' The callback is created once and reused.
        If (Me.UpdateDatasourceRecordOperationCompleted Is Nothing) Then
            Me.UpdateDatasourceRecordOperationCompleted = AddressOf Me.OnUpdateDatasourceRecordOperationCompleted
        End If
        ' Sends the update without blocking. Completion arrives through
        ' UpdateDatasourceRecordCompleted.
        Me.InvokeAsync("UpdateDatasourceRecord", New Object() {objDataSourceInformation}, Me.UpdateDatasourceRecordOperationCompleted, userState)
    End Sub
    
    Private Sub OnUpdateDatasourceRecordOperationCompleted(ByVal arg As Object)
        ' Without a subscriber, the update's reply is discarded.
        If (Not (Me.UpdateDatasourceRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises the typed update event.
            RaiseEvent UpdateDatasourceRecordCompleted(Me, New UpdateDatasourceRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/InsertTemplateRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function InsertTemplateRecord(ByVal objTemplateInformation As TemplateInformation) As TemplateInformation
        ' A single-object insert. It returns one TemplateInformation, unlike the template queries,
        ' which return arrays.
        Dim results() As Object = Me.Invoke("InsertTemplateRecord", New Object() {objTemplateInformation})
        ' The result is cast to a single TemplateInformation.
        Return CType(results(0),TemplateInformation)
    End Function
    
    '''<remarks/>
    Public Overloads Sub InsertTemplateRecordAsync(ByVal objTemplateInformation As TemplateInformation)
        ' Forwards with no state.
        Me.InsertTemplateRecordAsync(objTemplateInformation, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub InsertTemplateRecordAsync(ByVal objTemplateInformation As TemplateInformation, ByVal userState As Object)
        ' Lazy callback creation for the template insert.
        If (Me.InsertTemplateRecordOperationCompleted Is Nothing) Then
            Me.InsertTemplateRecordOperationCompleted = AddressOf Me.OnInsertTemplateRecordOperationCompleted
        End If
        ' The template object is serialized for the asynchronous request, just as in the blocking
        ' call.
        Me.InvokeAsync("InsertTemplateRecord", New Object() {objTemplateInformation}, Me.InsertTemplateRecordOperationCompleted, userState)
    End Sub
    
    Private Sub OnInsertTemplateRecordOperationCompleted(ByVal arg As Object)
        ' Skips raising the event when no handler is attached.
        If (Not (Me.InsertTemplateRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises InsertTemplateRecordCompleted with the reply.
            RaiseEvent InsertTemplateRecordCompleted(Me, New InsertTemplateRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetCvsFileName", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetCvsFileName(ByVal CvsFileid As String, ByVal DirectoryPath As String) As String
        ' Both arguments are sent as strings, and the proxy does no path checks, so only the
        ' service interprets DirectoryPath.
        Dim results() As Object = Me.Invoke("GetCvsFileName", New Object() {CvsFileid, DirectoryPath})
        ' If element 0 is Nothing, the cast gives Nothing, not an empty string.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetCvsFileNameAsync(ByVal CvsFileid As String, ByVal DirectoryPath As String)
        ' Forwards with no state.
        Me.GetCvsFileNameAsync(CvsFileid, DirectoryPath, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetCvsFileNameAsync(ByVal CvsFileid As String, ByVal DirectoryPath As String, ByVal userState As Object)
        ' Lazy callback creation for GetCvsFileName.
        If (Me.GetCvsFileNameOperationCompleted Is Nothing) Then
            Me.GetCvsFileNameOperationCompleted = AddressOf Me.OnGetCvsFileNameOperationCompleted
        End If
        ' The two strings are sent in the same order as in the blocking call.
        Me.InvokeAsync("GetCvsFileName", New Object() {CvsFileid, DirectoryPath}, Me.GetCvsFileNameOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetCvsFileNameOperationCompleted(ByVal arg As Object)
        ' The subscriber check avoids building args when nobody listens.
        If (Not (Me.GetCvsFileNameCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises the typed event that carries the String result.
            RaiseEvent GetCvsFileNameCompleted(Me, New GetCvsFileNameCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetPdaFileName", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetPdaFileName(ByVal CvsFileid As String, ByVal DirectoryPath As String) As String
        ' Uses the same parameter names as GetCvsFileName, including CvsFileid, but a different
        ' SOAP action.
        Dim results() As Object = Me.Invoke("GetPdaFileName", New Object() {CvsFileid, DirectoryPath})
        ' The String result is cast from element 0 and may be Nothing.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetPdaFileNameAsync(ByVal CvsFileid As String, ByVal DirectoryPath As String)
        ' Forwards with no state.
        Me.GetPdaFileNameAsync(CvsFileid, DirectoryPath, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetPdaFileNameAsync(ByVal CvsFileid As String, ByVal DirectoryPath As String, ByVal userState As Object)
        ' The callback is created once per instance.
        If (Me.GetPdaFileNameOperationCompleted Is Nothing) Then
            Me.GetPdaFileNameOperationCompleted = AddressOf Me.OnGetPdaFileNameOperationCompleted
        End If
        ' Starts the call without blocking. The reply is routed through the cached callback.
        Me.InvokeAsync("GetPdaFileName", New Object() {CvsFileid, DirectoryPath}, Me.GetPdaFileNameOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetPdaFileNameOperationCompleted(ByVal arg As Object)
        ' The reply is dropped when GetPdaFileNameCompleted has no handlers.
        If (Not (Me.GetPdaFileNameCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises the typed event for this operation.
            RaiseEvent GetPdaFileNameCompleted(Me, New GetPdaFileNameCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetXmlFileIntegratedXslt", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetXmlFileIntegratedXslt(ByVal xsltName As String, ByVal xmlName As String, ByVal directoryPath As String, ByVal outputDirectoryPath As String) As String
        ' Four strings in the order xsltName, xmlName, directoryPath, outputDirectoryPath. Because
        ' all four share a type, exchanging any two compiles but sends each value under the wrong
        ' element name.
        Dim results() As Object = Me.Invoke("GetXmlFileIntegratedXslt", New Object() {xsltName, xmlName, directoryPath, outputDirectoryPath})
        ' The service's String reply is returned as is, and the proxy reads no file itself.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetXmlFileIntegratedXsltAsync(ByVal xsltName As String, ByVal xmlName As String, ByVal directoryPath As String, ByVal outputDirectoryPath As String)
        ' Forwards with no state.
        Me.GetXmlFileIntegratedXsltAsync(xsltName, xmlName, directoryPath, outputDirectoryPath, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetXmlFileIntegratedXsltAsync(ByVal xsltName As String, ByVal xmlName As String, ByVal directoryPath As String, ByVal outputDirectoryPath As String, ByVal userState As Object)
        ' Lazy callback creation for the XSLT operation.
        If (Me.GetXmlFileIntegratedXsltOperationCompleted Is Nothing) Then
            Me.GetXmlFileIntegratedXsltOperationCompleted = AddressOf Me.OnGetXmlFileIntegratedXsltOperationCompleted
        End If
        ' The argument order must match the blocking call above.
        Me.InvokeAsync("GetXmlFileIntegratedXslt", New Object() {xsltName, xmlName, directoryPath, outputDirectoryPath}, Me.GetXmlFileIntegratedXsltOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetXmlFileIntegratedXsltOperationCompleted(ByVal arg As Object)
        ' The event is raised only when a handler exists.
        If (Not (Me.GetXmlFileIntegratedXsltCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the completion data in GetXmlFileIntegratedXsltCompletedEventArgs.
            RaiseEvent GetXmlFileIntegratedXsltCompleted(Me, New GetXmlFileIntegratedXsltCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetTelvinoFileName", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetTelvinoFileName(ByVal CvsFileid As String, ByVal DirectoryPath As String) As String
        ' Same two-string form as GetCvsFileName and GetPdaFileName, under its own action.
        Dim results() As Object = Me.Invoke("GetTelvinoFileName", New Object() {CvsFileid, DirectoryPath})
        ' The String result may be Nothing when element 0 is Nothing.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetTelvinoFileNameAsync(ByVal CvsFileid As String, ByVal DirectoryPath As String)
        ' Forwards with no state.
        Me.GetTelvinoFileNameAsync(CvsFileid, DirectoryPath, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetTelvinoFileNameAsync(ByVal CvsFileid As String, ByVal DirectoryPath As String, ByVal userState As Object)
        ' The callback is created once and reused for later calls.
        If (Me.GetTelvinoFileNameOperationCompleted Is Nothing) Then
            Me.GetTelvinoFileNameOperationCompleted = AddressOf Me.OnGetTelvinoFileNameOperationCompleted
        End If
        ' Starts the call asynchronously with the caller's state.
        Me.InvokeAsync("GetTelvinoFileName", New Object() {CvsFileid, DirectoryPath}, Me.GetTelvinoFileNameOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetTelvinoFileNameOperationCompleted(ByVal arg As Object)
        ' Without a subscriber, the reply is dropped.
        If (Not (Me.GetTelvinoFileNameCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises GetTelvinoFileNameCompleted with the reply data.
            RaiseEvent GetTelvinoFileNameCompleted(Me, New GetTelvinoFileNameCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetTemplateRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetTemplateRecord(ByVal uID As Long) As TemplateInformation()
        ' Takes one Long but returns an array, so one id can yield zero, one or many
        ' TemplateInformation entries, as the service decides.
        Dim results() As Object = Me.Invoke("GetTemplateRecord", New Object() {uID})
        ' The array is cast from element 0 like the other template queries.
        Return CType(results(0),TemplateInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetTemplateRecordAsync(ByVal uID As Long)
        ' Forwards with no state.
        Me.GetTemplateRecordAsync(uID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetTemplateRecordAsync(ByVal uID As Long, ByVal userState As Object)
        ' The callback is created on first use and cached in this operation's own field.
        If (Me.GetTemplateRecordOperationCompleted Is Nothing) Then
            Me.GetTemplateRecordOperationCompleted = AddressOf Me.OnGetTemplateRecordOperationCompleted
        End If
        ' The cached callback routes the finished call onward, and userState comes back unchanged,
        ' as in the other Async overloads.
        Me.InvokeAsync("GetTemplateRecord", New Object() {uID}, Me.GetTemplateRecordOperationCompleted, userState)
    End Sub
    
End Class
