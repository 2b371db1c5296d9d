' Client-side calls to a SOAP web service that reads and writes data setup records, data sources,
' devices, datasets and translators. Every operation follows one pattern. A synchronous function
' passes its arguments to the base class Invoke and casts the first element of the returned array.
' A short Async overload forwards with a Nothing user state, and the full Async overload creates a
' completion delegate the first time it is needed and calls InvokeAsync. A private
' On...OperationCompleted handler then wraps the base class completion data in an
' operation-specific event args object and raises the matching event. The delegate fields and
' event backing fields belong to the instance, so all calls to one operation on that instance
' share them.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class TelvinoInterface
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Starts the GetDataSetupRecord operation without blocking, so the caller gets no return value
    ''' here and must listen to GetDataSetupRecordCompleted instead. The userState object is handed
    ''' back unchanged in the event args, which lets a caller that starts several requests tell
    ''' which one finished.
    ''' </summary>
    Public Overloads Sub GetDataSetupRecordAsync(ByVal uID As Long, ByVal strDataPullName As String, ByVal strDatasourceIDs As String, ByVal datasetID As Long, ByVal userState As Object)
        ' The delegate is built only on the first call and kept in the field, so every later call
        ' on this instance reuses the same callback instead of allocating a new one.
        If (Me.GetDataSetupRecordOperationCompleted Is Nothing) Then
            Me.GetDataSetupRecordOperationCompleted = AddressOf Me.OnGetDataSetupRecordOperationCompleted
        End If
        ' The four values must stay in the same order as the parameters of the GetDataSetupRecord
        ' web method, because the base class maps them to SOAP elements by position. The name
        ' string must equal that method's name so its SOAP attribute can be found. InvokeAsync
        ' returns at once, and the callback runs later on the synchronization context captured
        ' when the call began.
        Me.InvokeAsync("GetDataSetupRecord", New Object() {uID, strDataPullName, strDatasourceIDs, datasetID}, Me.GetDataSetupRecordOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Receives the completion data typed as Object; the cast below relies on InvokeAsync always
    ''' passing an InvokeCompletedEventArgs to this callback.
    ''' </summary>
    Private Sub OnGetDataSetupRecordOperationCompleted(ByVal arg As Object)
        ' GetDataSetupRecordCompletedEvent is the backing field that Visual Basic creates for the
        ' event, and it is Nothing while no handler is attached. In that case the reply, including
        ' any error, is dropped without notice.
        If (Not (Me.GetDataSetupRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The event is raised whether the call succeeded, failed or was cancelled, so handlers
            ' should test Error and Cancelled before they use the results.
            RaiseEvent GetDataSetupRecordCompleted(Me, New GetDataSetupRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The attribute fixes the SOAPAction header and the request and response namespaces. Literal
    ''' use with Wrapped style puts the parameters as child elements of one element named after the
    ''' operation. Renaming the method or a parameter changes the XML on the wire, so both must
    ''' match the service contract.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDataSetupViewRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetDataSetupViewRecord(ByVal BusUnits As String) As DataSetupViewInformation()
        ' Invoke blocks the calling thread until the reply arrives. A SOAP fault returned by the
        ' server is thrown as an exception here rather than returned as a value.
        Dim results() As Object = Me.Invoke("GetDataSetupViewRecord", New Object() {BusUnits})
        ' Element 0 holds the operation's return value. If the reply carries no array element,
        ' this yields Nothing rather than an empty array, so callers should check before looping
        ' over it.
        Return CType(results(0),DataSetupViewInformation())
    End Function
    
    ''' <summary>
    ''' Passes Nothing as the user state. With Nothing, several of these calls can be pending at
    ''' once without clashing.
    ''' </summary>
    Public Overloads Sub GetDataSetupViewRecordAsync(ByVal BusUnits As String)
        Me.GetDataSetupViewRecordAsync(BusUnits, Nothing)
    End Sub
    
    ''' <summary>
    ''' A non-Nothing userState should be unique among the calls still pending on this instance,
    ''' because the base class keys pending calls by it and CancelAsync uses the same key to find
    ''' the call to stop.
    ''' </summary>
    Public Overloads Sub GetDataSetupViewRecordAsync(ByVal BusUnits As String, ByVal userState As Object)
        If (Me.GetDataSetupViewRecordOperationCompleted Is Nothing) Then
            Me.GetDataSetupViewRecordOperationCompleted = AddressOf Me.OnGetDataSetupViewRecordOperationCompleted
        End If
        ' BusUnits travels as a single string; the proxy does no splitting or checking of its
        ' contents, so any list format inside it is up to the caller and the service.
        Me.InvokeAsync("GetDataSetupViewRecord", New Object() {BusUnits}, Me.GetDataSetupViewRecordOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetDataSetupViewRecordOperationCompleted(ByVal arg As Object)
        ' Same guard as the other completion handlers: with no subscriber, the finished call has
        ' no visible effect.
        If (Not (Me.GetDataSetupViewRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The event args class is specific to this operation, so subscribers to
            ' GetDataSetupViewRecordCompleted get results tied to this request and not to another
            ' operation's.
            RaiseEvent GetDataSetupViewRecordCompleted(Me, New GetDataSetupViewRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' This operation and GetDataSetupViewParentRecord below take the same parent id, but this one
    ''' adds a list type and returns an array of child records instead of a single record.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDataSetupViewChildRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetDataSetupViewChildRecord(ByVal DatapullSesParentid As Long, ByVal typeOfList As Integer) As DataSetupViewChildInformation()
        ' Example: DatapullSesParentid = 42 and typeOfList = 1 produce New Object() {42L, 1}, and
        ' the Long and Integer are written according to the declared parameter types of this
        ' method.
        Dim results() As Object = Me.Invoke("GetDataSetupViewChildRecord", New Object() {DatapullSesParentid, typeOfList})
        ' The cast throws InvalidCastException if the deserialized value is not a
        ' DataSetupViewChildInformation array, for instance if the declared return type no longer
        ' matches the service.
        Return CType(results(0),DataSetupViewChildInformation())
    End Function
    
    Public Overloads Sub GetDataSetupViewChildRecordAsync(ByVal DatapullSesParentid As Long, ByVal typeOfList As Integer)
        ' Forwards with a Nothing user state; both argument values are passed through unchanged.
        Me.GetDataSetupViewChildRecordAsync(DatapullSesParentid, typeOfList, Nothing)
    End Sub
    
    Public Overloads Sub GetDataSetupViewChildRecordAsync(ByVal DatapullSesParentid As Long, ByVal typeOfList As Integer, ByVal userState As Object)
        If (Me.GetDataSetupViewChildRecordOperationCompleted Is Nothing) Then
            Me.GetDataSetupViewChildRecordOperationCompleted = AddressOf Me.OnGetDataSetupViewChildRecordOperationCompleted
        End If
        ' The argument array repeats the order used by the synchronous
        ' GetDataSetupViewChildRecord, so changing one without the other would send values under
        ' the wrong element names.
        Me.InvokeAsync("GetDataSetupViewChildRecord", New Object() {DatapullSesParentid, typeOfList}, Me.GetDataSetupViewChildRecordOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetDataSetupViewChildRecordOperationCompleted(ByVal arg As Object)
        ' Handler for the child-record call; it reads only the backing field of its own event, so
        ' handlers on other operations' events are never triggered by this reply.
        If (Not (Me.GetDataSetupViewChildRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetDataSetupViewChildRecordCompleted(Me, New GetDataSetupViewChildRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Returns one DataSetupViewInformation rather than an array, unlike GetDataSetupViewRecord,
    ''' even though both use the same record type.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDataSetupViewParentRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetDataSetupViewParentRecord(ByVal DatapullSesParentid As Long) As DataSetupViewInformation
        Dim results() As Object = Me.Invoke("GetDataSetupViewParentRecord", New Object() {DatapullSesParentid})
        ' A single-object cast; a reply with no record element comes back as Nothing, which the
        ' caller has to handle.
        Return CType(results(0),DataSetupViewInformation)
    End Function
    
    Public Overloads Sub GetDataSetupViewParentRecordAsync(ByVal DatapullSesParentid As Long)
        ' Forwards with a Nothing user state so several parent-record requests can be pending
        ' together.
        Me.GetDataSetupViewParentRecordAsync(DatapullSesParentid, Nothing)
    End Sub
    
    Public Overloads Sub GetDataSetupViewParentRecordAsync(ByVal DatapullSesParentid As Long, ByVal userState As Object)
        If (Me.GetDataSetupViewParentRecordOperationCompleted Is Nothing) Then
            Me.GetDataSetupViewParentRecordOperationCompleted = AddressOf Me.OnGetDataSetupViewParentRecordOperationCompleted
        End If
        ' A single Long argument is wrapped in a one-element array, because InvokeAsync always
        ' takes the parameters as an Object array.
        Me.InvokeAsync("GetDataSetupViewParentRecord", New Object() {DatapullSesParentid}, Me.GetDataSetupViewParentRecordOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetDataSetupViewParentRecordOperationCompleted(ByVal arg As Object)
        ' Completion for the parent-record call follows the same rule: the result is lost if
        ' nothing is subscribed.
        If (Not (Me.GetDataSetupViewParentRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetDataSetupViewParentRecordCompleted(Me, New GetDataSetupViewParentRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' This operation and GetDataSourcedropdownFilterList have the same parameter and return type;
    ''' only the operation name string decides which service method runs.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDataSourcedropdown", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetDataSourcedropdown(ByVal uID As Long) As DataSourceInformation()
        ' Example: uID = 7 sends New Object() {7L}, and the reply's first element is cast to a
        ' DataSourceInformation array.
        Dim results() As Object = Me.Invoke("GetDataSourcedropdown", New Object() {uID})
        Return CType(results(0),DataSourceInformation())
    End Function
    
    Public Overloads Sub GetDataSourcedropdownAsync(ByVal uID As Long)
        Me.GetDataSourcedropdownAsync(uID, Nothing)
    End Sub
    
    Public Overloads Sub GetDataSourcedropdownAsync(ByVal uID As Long, ByVal userState As Object)
        ' The delegate field here is separate from the one used by the filter-list variant, so the
        ' two operations keep distinct completion callbacks and events.
        If (Me.GetDataSourcedropdownOperationCompleted Is Nothing) Then
            Me.GetDataSourcedropdownOperationCompleted = AddressOf Me.OnGetDataSourcedropdownOperationCompleted
        End If
        Me.InvokeAsync("GetDataSourcedropdown", New Object() {uID}, Me.GetDataSourcedropdownOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetDataSourcedropdownOperationCompleted(ByVal arg As Object)
        ' Raises GetDataSourcedropdownCompleted only when a handler is attached.
        If (Not (Me.GetDataSourcedropdownCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetDataSourcedropdownCompleted(Me, New GetDataSourcedropdownCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Differs from GetDataSourcedropdown only in the operation name sent, so the service, not this
    ''' proxy, decides how the two lists differ.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDataSourcedropdownFilterList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetDataSourcedropdownFilterList(ByVal uID As Long) As DataSourceInformation()
        ' If this name string is copied from the unfiltered variant by mistake, the call silently
        ' goes to the other service method.
        Dim results() As Object = Me.Invoke("GetDataSourcedropdownFilterList", New Object() {uID})
        Return CType(results(0),DataSourceInformation())
    End Function
    
    Public Overloads Sub GetDataSourcedropdownFilterListAsync(ByVal uID As Long)
        Me.GetDataSourcedropdownFilterListAsync(uID, Nothing)
    End Sub
    
    ''' <summary>
    ''' Same async pattern; the userState given here is the one reported in
    ''' GetDataSourcedropdownFilterListCompleted.
    ''' </summary>
    Public Overloads Sub GetDataSourcedropdownFilterListAsync(ByVal uID As Long, ByVal userState As Object)
        If (Me.GetDataSourcedropdownFilterListOperationCompleted Is Nothing) Then
            Me.GetDataSourcedropdownFilterListOperationCompleted = AddressOf Me.OnGetDataSourcedropdownFilterListOperationCompleted
        End If
        Me.InvokeAsync("GetDataSourcedropdownFilterList", New Object() {uID}, Me.GetDataSourcedropdownFilterListOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetDataSourcedropdownFilterListOperationCompleted(ByVal arg As Object)
        ' Same guard as above: no subscriber means the reply is dropped.
        If (Not (Me.GetDataSourcedropdownFilterListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetDataSourcedropdownFilterListCompleted(Me, New GetDataSourcedropdownFilterListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Returns an array of DeviceInformation for the given PARTID, which is sent as a Long under
    ''' the element name PARTID exactly as written.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDeviceInformationList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetDeviceInformationList(ByVal PARTID As Long) As DeviceInformation()
        Dim results() As Object = Me.Invoke("GetDeviceInformationList", New Object() {PARTID})
        ' The same DeviceInformation element type is also returned by GetDeviceList,
        ' InsertDeviceRecord, UpdateDeviceRecord and DeleteDeviceRecord, so a change to that type
        ' affects all five.
        Return CType(results(0),DeviceInformation())
    End Function
    
    Public Overloads Sub GetDeviceInformationListAsync(ByVal PARTID As Long)
        Me.GetDeviceInformationListAsync(PARTID, Nothing)
    End Sub
    
    Public Overloads Sub GetDeviceInformationListAsync(ByVal PARTID As Long, ByVal userState As Object)
        If (Me.GetDeviceInformationListOperationCompleted Is Nothing) Then
            Me.GetDeviceInformationListOperationCompleted = AddressOf Me.OnGetDeviceInformationListOperationCompleted
        End If
        ' PARTID is wrapped in a one-element array for InvokeAsync; the name string must stay
        ' "GetDeviceInformationList" for the method attribute lookup.
        Me.InvokeAsync("GetDeviceInformationList", New Object() {PARTID}, Me.GetDeviceInformationListOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetDeviceInformationListOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetDeviceInformationListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetDeviceInformationListCompleted(Me, New GetDeviceInformationListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' lGroupID is declared Integer here while lDeviceID and lUserID are Long; the proxy sends each
    ''' with its declared type, so changing one changes the XML schema type the service receives.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDeviceList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetDeviceList(ByVal lDeviceID As Long, ByVal lUserID As Long, ByVal lGroupID As Integer) As DeviceInformation()
        ' Argument order is device id, user id, group id, matching the parameter list; swapping
        ' two Long values would not be caught by the compiler but would send wrong values.
        Dim results() As Object = Me.Invoke("GetDeviceList", New Object() {lDeviceID, lUserID, lGroupID})
        Return CType(results(0),DeviceInformation())
    End Function
    
    Public Overloads Sub GetDeviceListAsync(ByVal lDeviceID As Long, ByVal lUserID As Long, ByVal lGroupID As Integer)
        Me.GetDeviceListAsync(lDeviceID, lUserID, lGroupID, Nothing)
    End Sub
    
    Public Overloads Sub GetDeviceListAsync(ByVal lDeviceID As Long, ByVal lUserID As Long, ByVal lGroupID As Integer, ByVal userState As Object)
        If (Me.GetDeviceListOperationCompleted Is Nothing) Then
            Me.GetDeviceListOperationCompleted = AddressOf Me.OnGetDeviceListOperationCompleted
        End If
        ' The same three values in the same order as the synchronous call; keep the two arrays in
        ' step when editing.
        Me.InvokeAsync("GetDeviceList", New Object() {lDeviceID, lUserID, lGroupID}, Me.GetDeviceListOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetDeviceListOperationCompleted(ByVal arg As Object)
        ' Handler for GetDeviceList; the event args are built from the base class results without
        ' any further checking.
        If (Not (Me.GetDeviceListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetDeviceListCompleted(Me, New GetDeviceListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The DeviceInformation argument is serialized into the request and the reply is deserialized
    ''' into a new object, so the returned instance is never the one passed in; callers wanting the
    ''' service's version of the record must use the return value.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/InsertDeviceRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function InsertDeviceRecord(ByVal deviceInfo As DeviceInformation) As DeviceInformation
        ' Passing Nothing as deviceInfo is not stopped here; it is serialized as it stands and the
        ' service decides the outcome.
        Dim results() As Object = Me.Invoke("InsertDeviceRecord", New Object() {deviceInfo})
        Return CType(results(0),DeviceInformation)
    End Function
    
    Public Overloads Sub InsertDeviceRecordAsync(ByVal deviceInfo As DeviceInformation)
        Me.InsertDeviceRecordAsync(deviceInfo, Nothing)
    End Sub
    
    Public Overloads Sub InsertDeviceRecordAsync(ByVal deviceInfo As DeviceInformation, ByVal userState As Object)
        If (Me.InsertDeviceRecordOperationCompleted Is Nothing) Then
            Me.InsertDeviceRecordOperationCompleted = AddressOf Me.OnInsertDeviceRecordOperationCompleted
        End If
        ' The same deviceInfo object is serialized when the request is sent, so changing it before
        ' the call completes can affect what goes out.
        Me.InvokeAsync("InsertDeviceRecord", New Object() {deviceInfo}, Me.InsertDeviceRecordOperationCompleted, userState)
    End Sub
    
    Private Sub OnInsertDeviceRecordOperationCompleted(ByVal arg As Object)
        ' Reports the insert result through InsertDeviceRecordCompleted when a handler is
        ' attached.
        If (Not (Me.InsertDeviceRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent InsertDeviceRecordCompleted(Me, New InsertDeviceRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same shape as InsertDeviceRecord: one DeviceInformation in and a freshly deserialized
    ''' DeviceInformation out, sent to a different service operation.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateDeviceRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdateDeviceRecord(ByVal deviceInfo As DeviceInformation) As DeviceInformation
        Dim results() As Object = Me.Invoke("UpdateDeviceRecord", New Object() {deviceInfo})
        ' The returned record comes from the reply, so any values the service changed are visible
        ' only here, not in the argument.
        Return CType(results(0),DeviceInformation)
    End Function
    
    Public Overloads Sub UpdateDeviceRecordAsync(ByVal deviceInfo As DeviceInformation)
        Me.UpdateDeviceRecordAsync(deviceInfo, Nothing)
    End Sub
    
    Public Overloads Sub UpdateDeviceRecordAsync(ByVal deviceInfo As DeviceInformation, ByVal userState As Object)
        If (Me.UpdateDeviceRecordOperationCompleted Is Nothing) Then
            Me.UpdateDeviceRecordOperationCompleted = AddressOf Me.OnUpdateDeviceRecordOperationCompleted
        End If
        ' Starts the update without blocking; the result arrives through
        ' UpdateDeviceRecordCompleted.
        Me.InvokeAsync("UpdateDeviceRecord", New Object() {deviceInfo}, Me.UpdateDeviceRecordOperationCompleted, userState)
    End Sub
    
    Private Sub OnUpdateDeviceRecordOperationCompleted(ByVal arg As Object)
        If (Not (Me.UpdateDeviceRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent UpdateDeviceRecordCompleted(Me, New UpdateDeviceRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Takes only the device id yet returns a full DeviceInformation built from the reply.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteDeviceRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DeleteDeviceRecord(ByVal lDeviceID As Long) As DeviceInformation
        ' lDeviceID is sent as a Long; the proxy does no check on zero or negative ids.
        Dim results() As Object = Me.Invoke("DeleteDeviceRecord", New Object() {lDeviceID})
        Return CType(results(0),DeviceInformation)
    End Function
    
    Public Overloads Sub DeleteDeviceRecordAsync(ByVal lDeviceID As Long)
        Me.DeleteDeviceRecordAsync(lDeviceID, Nothing)
    End Sub
    
    Public Overloads Sub DeleteDeviceRecordAsync(ByVal lDeviceID As Long, ByVal userState As Object)
        If (Me.DeleteDeviceRecordOperationCompleted Is Nothing) Then
            Me.DeleteDeviceRecordOperationCompleted = AddressOf Me.OnDeleteDeviceRecordOperationCompleted
        End If
        ' The delete request is wrapped like the others; a pending call can be cancelled through
        ' CancelAsync with the userState given here.
        Me.InvokeAsync("DeleteDeviceRecord", New Object() {lDeviceID}, Me.DeleteDeviceRecordOperationCompleted, userState)
    End Sub
    
    Private Sub OnDeleteDeviceRecordOperationCompleted(ByVal arg As Object)
        ' As with the other handlers, a failed delete still raises the completion event, with
        ' Error set.
        If (Not (Me.DeleteDeviceRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent DeleteDeviceRecordCompleted(Me, New DeleteDeviceRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' pID is sent first and dID second; both are Long, so the compiler will not catch swapped
    ''' arguments.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDataSetInformationList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetDataSetInformationList(ByVal pID As Long, ByVal dID As Long) As DataSet_DeviceInformation()
        Dim results() As Object = Me.Invoke("GetDataSetInformationList", New Object() {pID, dID})
        ' The reply is cast to an array of DataSet_DeviceInformation, a different element type
        ' from DeviceInformation.
        Return CType(results(0),DataSet_DeviceInformation())
    End Function
    
    Public Overloads Sub GetDataSetInformationListAsync(ByVal pID As Long, ByVal dID As Long)
        Me.GetDataSetInformationListAsync(pID, dID, Nothing)
    End Sub
    
    Public Overloads Sub GetDataSetInformationListAsync(ByVal pID As Long, ByVal dID As Long, ByVal userState As Object)
        If (Me.GetDataSetInformationListOperationCompleted Is Nothing) Then
            Me.GetDataSetInformationListOperationCompleted = AddressOf Me.OnGetDataSetInformationListOperationCompleted
        End If
        ' Keeps the same pID, dID order as the synchronous call above.
        Me.InvokeAsync("GetDataSetInformationList", New Object() {pID, dID}, Me.GetDataSetInformationListOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetDataSetInformationListOperationCompleted(ByVal arg As Object)
        ' Raises GetDataSetInformationListCompleted only if someone subscribed.
        If (Not (Me.GetDataSetInformationListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetDataSetInformationListCompleted(Me, New GetDataSetInformationListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Takes no arguments, so the request body is just the empty wrapper element for the operation.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetTranslatorInformationList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetTranslatorInformationList() As TranslatorInformation()
        ' New Object(-1) {} gives an upper bound of -1, that is an array of zero elements,
        ' matching the empty parameter list; Invoke needs an array even when there is nothing to
        ' send.
        Dim results() As Object = Me.Invoke("GetTranslatorInformationList", New Object(-1) {})
        Return CType(results(0),TranslatorInformation())
    End Function
    
    Public Overloads Sub GetTranslatorInformationListAsync()
        ' With no arguments, the user state is the only thing that tells concurrent calls of this
        ' operation apart.
        Me.GetTranslatorInformationListAsync(Nothing)
    End Sub
    
    Public Overloads Sub GetTranslatorInformationListAsync(ByVal userState As Object)
        If (Me.GetTranslatorInformationListOperationCompleted Is Nothing) Then
            Me.GetTranslatorInformationListOperationCompleted = AddressOf Me.OnGetTranslatorInformationListOperationCompleted
        End If
        ' The same empty argument array as the synchronous call.
        Me.InvokeAsync("GetTranslatorInformationList", New Object(-1) {}, Me.GetTranslatorInformationListOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetTranslatorInformationListOperationCompleted(ByVal arg As Object)
        ' Completion handler for the parameterless translator list.
        If (Not (Me.GetTranslatorInformationListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetTranslatorInformationListCompleted(Me, New GetTranslatorInformationListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Returns a String rather than a TranslatorInformation, so the outcome of the update comes
    ''' back as whatever text the service sends.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateTranslatorInfo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdateTranslatorInfo(ByVal objTranslator As TranslatorInformation) As String
        Dim results() As Object = Me.Invoke("UpdateTranslatorInfo", New Object() {objTranslator})
        ' A reply with no string element yields Nothing; callers comparing the text should allow
        ' for that.
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub UpdateTranslatorInfoAsync(ByVal objTranslator As TranslatorInformation)
        Me.UpdateTranslatorInfoAsync(objTranslator, Nothing)
    End Sub
    
    Public Overloads Sub UpdateTranslatorInfoAsync(ByVal objTranslator As TranslatorInformation, ByVal userState As Object)
        If (Me.UpdateTranslatorInfoOperationCompleted Is Nothing) Then
            Me.UpdateTranslatorInfoOperationCompleted = AddressOf Me.OnUpdateTranslatorInfoOperationCompleted
        End If
        ' objTranslator is serialized when the request is sent; edits made to it after that point
        ' are not sent.
        Me.InvokeAsync("UpdateTranslatorInfo", New Object() {objTranslator}, Me.UpdateTranslatorInfoOperationCompleted, userState)
    End Sub
    
    Private Sub OnUpdateTranslatorInfoOperationCompleted(ByVal arg As Object)
        ' Raises UpdateTranslatorInfoCompleted carrying the string result, error and cancel state.
        If (Not (Me.UpdateTranslatorInfoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent UpdateTranslatorInfoCompleted(Me, New UpdateTranslatorInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' TransID is declared Integer, while the other translator calls in this class take a Long id.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetTranslatorInfo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetTranslatorInfo(ByVal TransID As Integer) As TranslatorInformation
        Dim results() As Object = Me.Invoke("GetTranslatorInfo", New Object() {TransID})
        ' Casts to a single TranslatorInformation; an unknown id comes back as whatever the
        ' service returns, possibly Nothing.
        Return CType(results(0),TranslatorInformation)
    End Function
    
    Public Overloads Sub GetTranslatorInfoAsync(ByVal TransID As Integer)
        Me.GetTranslatorInfoAsync(TransID, Nothing)
    End Sub
    
    Public Overloads Sub GetTranslatorInfoAsync(ByVal TransID As Integer, ByVal userState As Object)
        If (Me.GetTranslatorInfoOperationCompleted Is Nothing) Then
            Me.GetTranslatorInfoOperationCompleted = AddressOf Me.OnGetTranslatorInfoOperationCompleted
        End If
        ' One-element argument array holding the Integer id, in the same form as the synchronous
        ' call.
        Me.InvokeAsync("GetTranslatorInfo", New Object() {TransID}, Me.GetTranslatorInfoOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetTranslatorInfoOperationCompleted(ByVal arg As Object)
        ' Completion handler for GetTranslatorInfo, dropping the reply when no handler is
        ' attached.
        If (Not (Me.GetTranslatorInfoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetTranslatorInfoCompleted(Me, New GetTranslatorInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' lGroupID is a Long here but an Integer in GetDeviceList, so the same group value is typed
    ''' differently between the two operations.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/FindTranslatorList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function FindTranslatorList(ByVal lGroupID As Long) As TranslatorInformation()
        ' The argument is boxed as a Long, and the reply's first element is cast to a
        ' TranslatorInformation array.
        Dim results() As Object = Me.Invoke("FindTranslatorList", New Object() {lGroupID})
        Return CType(results(0),TranslatorInformation())
    End Function
    
    Public Overloads Sub FindTranslatorListAsync(ByVal lGroupID As Long)
        Me.FindTranslatorListAsync(lGroupID, Nothing)
    End Sub
    
    Public Overloads Sub FindTranslatorListAsync(ByVal lGroupID As Long, ByVal userState As Object)
        If (Me.FindTranslatorListOperationCompleted Is Nothing) Then
            Me.FindTranslatorListOperationCompleted = AddressOf Me.OnFindTranslatorListOperationCompleted
        End If
        ' Starts the translator search; the result is delivered through
        ' FindTranslatorListCompleted.
        Me.InvokeAsync("FindTranslatorList", New Object() {lGroupID}, Me.FindTranslatorListOperationCompleted, userState)
    End Sub
    
    Private Sub OnFindTranslatorListOperationCompleted(ByVal arg As Object)
        ' Only runs the event when FindTranslatorListCompletedEvent has subscribers.
        If (Not (Me.FindTranslatorListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent FindTranslatorListCompleted(Me, New FindTranslatorListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' iActive is sent as a plain Integer; the proxy does not limit it to particular values, so
    ''' their meaning is set by the service.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ActiveDeactiveDcsTranslator", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ActiveDeactiveDcsTranslator(ByVal tID As Long, ByVal iActive As Integer) As TranslatorInformation
        ' tID goes first and iActive second, and the returned TranslatorInformation is
        ' deserialized from the reply.
        Dim results() As Object = Me.Invoke("ActiveDeactiveDcsTranslator", New Object() {tID, iActive})
        Return CType(results(0),TranslatorInformation)
    End Function
    
    Public Overloads Sub ActiveDeactiveDcsTranslatorAsync(ByVal tID As Long, ByVal iActive As Integer)
        ' Forwards with a Nothing user state, allowing several activation changes to be pending at
        ' once.
        Me.ActiveDeactiveDcsTranslatorAsync(tID, iActive, Nothing)
    End Sub
    
    ''' <summary>
    ''' Lazily sets up the completion delegate and starts the call, following the same pattern as
    ''' every other Async overload here.
    ''' </summary>
    Public Overloads Sub ActiveDeactiveDcsTranslatorAsync(ByVal tID As Long, ByVal iActive As Integer, ByVal userState As Object)
        If (Me.ActiveDeactiveDcsTranslatorOperationCompleted Is Nothing) Then
            Me.ActiveDeactiveDcsTranslatorOperationCompleted = AddressOf Me.OnActiveDeactiveDcsTranslatorOperationCompleted
        End If
        ' The argument array keeps the tID, iActive order of the synchronous call; the userState
        ' passed here identifies this request to CancelAsync and to the completion callback.
        Me.InvokeAsync("ActiveDeactiveDcsTranslator", New Object() {tID, iActive}, Me.ActiveDeactiveDcsTranslatorOperationCompleted, userState)
    End Sub
    
End Class
