' Acts as the client-side proxy for a SOAP web service, with three members per remote operation: a
' blocking method that calls Invoke and casts the first element of the reply array, an
' asynchronous overload without user state that forwards Nothing, and an overload with user state
' that calls InvokeAsync with a completion delegate. Each completion delegate sits in a field of
' the partial class. The field is filled on the first asynchronous call and reused after that.
' When a reply arrives, a private handler wraps the framework's InvokeCompletedEventArgs in an
' operation-specific args object and raises the matching Completed event, but only if something is
' subscribed. Operation names, parameter names and parameter order make up the wire contract and
' must stay in step with the service.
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
    ''' The attribute sets the SOAPAction header and the request and response namespaces. Wrapped
    ''' literal style puts the parameters inside an element named after the operation, and each
    ''' parameter's name becomes a child element name. Renaming iVersionType would therefore change
    ''' the XML sent, even though every caller still compiles.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDBVersion", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetDBVersion(ByVal iVersionType As Integer) As DBVersionInformation()
        ' Invoke finds this method by the string name through reflection and serializes the array
        ' entries in declaration order. The string must match the method name exactly, and the
        ' array must list the parameters in the same order as the signature.
        Dim results() As Object = Me.Invoke("GetDBVersion", New Object() {iVersionType})
        ' The return value comes back as element zero of the result array. A SOAP fault or
        ' transport error throws out of Invoke, so this cast runs only on a reply.
        Return CType(results(0),DBVersionInformation())
    End Function
    
    ''' <summary>
    ''' Forwards Nothing as the user state. The completed event then carries Nothing in UserState,
    ''' and this call cannot be singled out with CancelAsync by its state.
    ''' </summary>
    Public Overloads Sub GetDBVersionAsync(ByVal iVersionType As Integer)
        Me.GetDBVersionAsync(iVersionType, Nothing)
    End Sub
    
    ''' <summary>
    ''' userState comes back unchanged in the completed event. It is also the key that CancelAsync
    ''' uses, so give each concurrent call a distinct object.
    ''' </summary>
    Public Overloads Sub GetDBVersionAsync(ByVal iVersionType As Integer, ByVal userState As Object)
        ' The delegate is created on the first asynchronous call only. Later calls reuse the same
        ' instance instead of allocating a new one each time.
        If (Me.GetDBVersionOperationCompleted Is Nothing) Then
            Me.GetDBVersionOperationCompleted = AddressOf Me.OnGetDBVersionOperationCompleted
        End If
        ' InvokeAsync returns at once. The delegate runs later through the synchronization context
        ' captured at this call, so a UI caller gets the completion on its own thread.
        Me.InvokeAsync("GetDBVersion", New Object() {iVersionType}, Me.GetDBVersionOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Every asynchronous GetDBVersion call ends here, whether it succeeded, failed or was
    ''' cancelled.
    ''' </summary>
    Private Sub OnGetDBVersionOperationCompleted(ByVal arg As Object)
        ' GetDBVersionCompletedEvent is the backing delegate that VB creates for the event, and it
        ' is Nothing while no handler is attached. In that case the reply, including any error, is
        ' silently dropped.
        If (Not (Me.GetDBVersionCompletedEvent) Is Nothing) Then
            ' The cast holds because InvokeAsync always hands its callback an
            ' InvokeCompletedEventArgs.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are passed through as they are. When Error
            ' is set or Cancelled is true, a subscriber should check those before reading the
            ' typed result.
            RaiseEvent GetDBVersionCompleted(Me, New GetDBVersionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The base64Binary data type makes the serializer send fileBytes as base64 text. Every 3 bytes
    ''' become 4 characters, so a 300-byte file travels as 400 characters and the request grows by
    ''' about a third.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UploadTemplate", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UploadTemplate(<System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal fileBytes() As Byte, ByVal fileName As String, ByVal strDataSet As String, ByVal strPid As String) As Boolean
        ' The four values must keep this order: bytes, file name, data set string, strPid. The
        ' last three are all strings, so swapping two of them would still compile but would send
        ' the wrong data.
        Dim results() As Object = Me.Invoke("UploadTemplate", New Object() {fileBytes, fileName, strDataSet, strPid})
        ' Under VB conversion rules, CType on a reply value of Nothing gives False for Boolean. An
        ' empty reply therefore looks the same as an explicit False.
        Return CType(results(0),Boolean)
    End Function
    
    Public Overloads Sub UploadTemplateAsync(ByVal fileBytes() As Byte, ByVal fileName As String, ByVal strDataSet As String, ByVal strPid As String)
        ' The short overload passes Nothing as the user state and otherwise behaves like the
        ' five-argument form.
        Me.UploadTemplateAsync(fileBytes, fileName, strDataSet, strPid, Nothing)
    End Sub
    
    Public Overloads Sub UploadTemplateAsync(ByVal fileBytes() As Byte, ByVal fileName As String, ByVal strDataSet As String, ByVal strPid As String, ByVal userState As Object)
        ' The completion delegate for uploads is built lazily, exactly as for the other
        ' operations.
        If (Me.UploadTemplateOperationCompleted Is Nothing) Then
            Me.UploadTemplateOperationCompleted = AddressOf Me.OnUploadTemplateOperationCompleted
        End If
        ' The argument array must match the synchronous UploadTemplate call element for element,
        ' because both calls are serialized against the same method metadata.
        Me.InvokeAsync("UploadTemplate", New Object() {fileBytes, fileName, strDataSet, strPid}, Me.UploadTemplateOperationCompleted, userState)
    End Sub
    
    Private Sub OnUploadTemplateOperationCompleted(ByVal arg As Object)
        ' With no UploadTemplateCompleted subscriber, the upload still happens on the server, but
        ' the caller never learns whether it returned True, returned False or faulted.
        If (Not (Me.UploadTemplateCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent UploadTemplateCompleted(Me, New UploadTemplateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Takes one CustomDataSetInformation object, which the serializer writes as nested XML
    ''' elements, and returns an array of the same type instead of a single echo.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetCustomDataSet", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SetCustomDataSet(ByVal objInfo As CustomDataSetInformation) As CustomDataSetInformation()
        ' objInfo is serialized at call time, so changes made to it after Invoke returns are not
        ' sent.
        Dim results() As Object = Me.Invoke("SetCustomDataSet", New Object() {objInfo})
        ' An array type passes through CType unchanged, and Nothing stays Nothing. Callers should
        ' handle both a null array and an empty one.
        Return CType(results(0),CustomDataSetInformation())
    End Function
    
    Public Overloads Sub SetCustomDataSetAsync(ByVal objInfo As CustomDataSetInformation)
        Me.SetCustomDataSetAsync(objInfo, Nothing)
    End Sub
    
    Public Overloads Sub SetCustomDataSetAsync(ByVal objInfo As CustomDataSetInformation, ByVal userState As Object)
        ' Every asynchronous set call shares this one delegate. Concurrent calls are told apart
        ' only by their userState.
        If (Me.SetCustomDataSetOperationCompleted Is Nothing) Then
            Me.SetCustomDataSetOperationCompleted = AddressOf Me.OnSetCustomDataSetOperationCompleted
        End If
        Me.InvokeAsync("SetCustomDataSet", New Object() {objInfo}, Me.SetCustomDataSetOperationCompleted, userState)
    End Sub
    
    Private Sub OnSetCustomDataSetOperationCompleted(ByVal arg As Object)
        If (Not (Me.SetCustomDataSetCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The handler raises the event through SetCustomDataSetCompletedEventArgs, and
            ' subscribers read the array from there.
            RaiseEvent SetCustomDataSetCompleted(Me, New SetCustomDataSetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' lDataSetID is a Long, which maps to a 64-bit xs:long on the wire.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetCustomDataSet", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetCustomDataSet(ByVal lDataSetID As Long) As CustomDataSetInformation()
        ' The wrapped request carries a single child element named after the parameter,
        ' lDataSetID.
        Dim results() As Object = Me.Invoke("GetCustomDataSet", New Object() {lDataSetID})
        Return CType(results(0),CustomDataSetInformation())
    End Function
    
    Public Overloads Sub GetCustomDataSetAsync(ByVal lDataSetID As Long)
        Me.GetCustomDataSetAsync(lDataSetID, Nothing)
    End Sub
    
    Public Overloads Sub GetCustomDataSetAsync(ByVal lDataSetID As Long, ByVal userState As Object)
        ' The delegate is created lazily on the first asynchronous call and reused after that.
        If (Me.GetCustomDataSetOperationCompleted Is Nothing) Then
            Me.GetCustomDataSetOperationCompleted = AddressOf Me.OnGetCustomDataSetOperationCompleted
        End If
        ' The Long argument is boxed into the object array, and InvokeAsync serializes it on its
        ' own worker path.
        Me.InvokeAsync("GetCustomDataSet", New Object() {lDataSetID}, Me.GetCustomDataSetOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetCustomDataSetOperationCompleted(ByVal arg As Object)
        ' GetCustomDataSetCompletedEvent stays Nothing until a handler is attached with AddHandler
        ' or WithEvents.
        If (Not (Me.GetCustomDataSetCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetCustomDataSetCompleted(Me, New GetCustomDataSetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Returns DataSet_DeviceInformation records, the same element type used by both record lookups
    ''' below, rather than CustomDataSetInformation.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetCustomDataSetList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetCustomDataSetList(ByVal pID As Long) As DataSet_DeviceInformation()
        ' pID is the only argument, and its name is the element name the service expects.
        Dim results() As Object = Me.Invoke("GetCustomDataSetList", New Object() {pID})
        Return CType(results(0),DataSet_DeviceInformation())
    End Function
    
    Public Overloads Sub GetCustomDataSetListAsync(ByVal pID As Long)
        Me.GetCustomDataSetListAsync(pID, Nothing)
    End Sub
    
    Public Overloads Sub GetCustomDataSetListAsync(ByVal pID As Long, ByVal userState As Object)
        ' The list operation has its own completion delegate, so its events never mix with those
        ' of the record lookups that share its result type.
        If (Me.GetCustomDataSetListOperationCompleted Is Nothing) Then
            Me.GetCustomDataSetListOperationCompleted = AddressOf Me.OnGetCustomDataSetListOperationCompleted
        End If
        Me.InvokeAsync("GetCustomDataSetList", New Object() {pID}, Me.GetCustomDataSetListOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetCustomDataSetListOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetCustomDataSetListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetCustomDataSetListCompleted(Me, New GetCustomDataSetListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' uID goes before dSetID on the wire. Both are Long, so swapping them at a call site compiles
    ''' but sends the identifiers in the wrong elements.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetCustomDataSetRecordByID", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetCustomDataSetRecordByID(ByVal uID As Long, ByVal dSetID As Long) As DataSet_DeviceInformation()
        ' The array order here must match the signature order above, because each element is
        ' written under the parameter name found at the same position.
        Dim results() As Object = Me.Invoke("GetCustomDataSetRecordByID", New Object() {uID, dSetID})
        Return CType(results(0),DataSet_DeviceInformation())
    End Function
    
    Public Overloads Sub GetCustomDataSetRecordByIDAsync(ByVal uID As Long, ByVal dSetID As Long)
        Me.GetCustomDataSetRecordByIDAsync(uID, dSetID, Nothing)
    End Sub
    
    ''' <summary>
    ''' Takes the same two Long values as the synchronous call, in the same order, plus the state
    ''' returned to the event.
    ''' </summary>
    Public Overloads Sub GetCustomDataSetRecordByIDAsync(ByVal uID As Long, ByVal dSetID As Long, ByVal userState As Object)
        If (Me.GetCustomDataSetRecordByIDOperationCompleted Is Nothing) Then
            Me.GetCustomDataSetRecordByIDOperationCompleted = AddressOf Me.OnGetCustomDataSetRecordByIDOperationCompleted
        End If
        Me.InvokeAsync("GetCustomDataSetRecordByID", New Object() {uID, dSetID}, Me.GetCustomDataSetRecordByIDOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetCustomDataSetRecordByIDOperationCompleted(ByVal arg As Object)
        ' With no subscriber attached, the completed lookup result is discarded.
        If (Not (Me.GetCustomDataSetRecordByIDCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetCustomDataSetRecordByIDCompleted(Me, New GetCustomDataSetRecordByIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Takes a user id, strInspPrgName and strDatasourceIDs. The last is a single string, and any
    ''' list inside it is formatted by the caller, not split by this proxy.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetCustomDataSetRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetCustomDataSetRecord(ByVal uID As Long, ByVal strInspPrgName As String, ByVal strDatasourceIDs As String) As DataSet_DeviceInformation()
        ' The three values are boxed in the declared order: Long, String, String.
        Dim results() As Object = Me.Invoke("GetCustomDataSetRecord", New Object() {uID, strInspPrgName, strDatasourceIDs})
        Return CType(results(0),DataSet_DeviceInformation())
    End Function
    
    Public Overloads Sub GetCustomDataSetRecordAsync(ByVal uID As Long, ByVal strInspPrgName As String, ByVal strDatasourceIDs As String)
        Me.GetCustomDataSetRecordAsync(uID, strInspPrgName, strDatasourceIDs, Nothing)
    End Sub
    
    Public Overloads Sub GetCustomDataSetRecordAsync(ByVal uID As Long, ByVal strInspPrgName As String, ByVal strDatasourceIDs As String, ByVal userState As Object)
        ' The delegate is created lazily for this operation, separately from the by-ID lookup's
        ' delegate.
        If (Me.GetCustomDataSetRecordOperationCompleted Is Nothing) Then
            Me.GetCustomDataSetRecordOperationCompleted = AddressOf Me.OnGetCustomDataSetRecordOperationCompleted
        End If
        Me.InvokeAsync("GetCustomDataSetRecord", New Object() {uID, strInspPrgName, strDatasourceIDs}, Me.GetCustomDataSetRecordOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetCustomDataSetRecordOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetCustomDataSetRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Subscribers receive the record array through
            ' GetCustomDataSetRecordCompletedEventArgs, together with any error or cancellation
            ' flag.
            RaiseEvent GetCustomDataSetRecordCompleted(Me, New GetCustomDataSetRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' This operation sends no parameters, so the wrapped request element is empty.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateCustomDataSet", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdateCustomDataSet() As CustomDataSetInformation()
        ' New Object(-1) {} creates an array with upper bound -1, which means zero elements.
        ' Invoke then serializes an empty parameter list.
        Dim results() As Object = Me.Invoke("UpdateCustomDataSet", New Object(-1) {})
        Return CType(results(0),CustomDataSetInformation())
    End Function
    
    Public Overloads Sub UpdateCustomDataSetAsync()
        Me.UpdateCustomDataSetAsync(Nothing)
    End Sub
    
    Public Overloads Sub UpdateCustomDataSetAsync(ByVal userState As Object)
        ' Lazy creation of the delegate follows the same pattern even for a parameterless call.
        If (Me.UpdateCustomDataSetOperationCompleted Is Nothing) Then
            Me.UpdateCustomDataSetOperationCompleted = AddressOf Me.OnUpdateCustomDataSetOperationCompleted
        End If
        ' Passes the same zero-length array as the synchronous form, so only the user state
        ' differs between concurrent calls.
        Me.InvokeAsync("UpdateCustomDataSet", New Object(-1) {}, Me.UpdateCustomDataSetOperationCompleted, userState)
    End Sub
    
    Private Sub OnUpdateCustomDataSetOperationCompleted(ByVal arg As Object)
        If (Not (Me.UpdateCustomDataSetCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent UpdateCustomDataSetCompleted(Me, New UpdateCustomDataSetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Unlike the other data-set calls, this one returns a single CustomDataSetInformation, not an
    ''' array.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteCustomDataSet", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DeleteCustomDataSet(ByVal dSetID As Long) As CustomDataSetInformation
        Dim results() As Object = Me.Invoke("DeleteCustomDataSet", New Object() {dSetID})
        ' Casting to a reference type leaves Nothing as Nothing, so an empty reply gives the
        ' caller a null object.
        Return CType(results(0),CustomDataSetInformation)
    End Function
    
    Public Overloads Sub DeleteCustomDataSetAsync(ByVal dSetID As Long)
        Me.DeleteCustomDataSetAsync(dSetID, Nothing)
    End Sub
    
    Public Overloads Sub DeleteCustomDataSetAsync(ByVal dSetID As Long, ByVal userState As Object)
        ' The delete operation gets its own lazily created completion delegate.
        If (Me.DeleteCustomDataSetOperationCompleted Is Nothing) Then
            Me.DeleteCustomDataSetOperationCompleted = AddressOf Me.OnDeleteCustomDataSetOperationCompleted
        End If
        ' dSetID is the only value sent. It is boxed as a Long.
        Me.InvokeAsync("DeleteCustomDataSet", New Object() {dSetID}, Me.DeleteCustomDataSetOperationCompleted, userState)
    End Sub
    
    Private Sub OnDeleteCustomDataSetOperationCompleted(ByVal arg As Object)
        ' If no handler is attached, the delete still runs, but its result and any fault are
        ' ignored on this side.
        If (Not (Me.DeleteCustomDataSetCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent DeleteCustomDataSetCompleted(Me, New DeleteCustomDataSetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends one DataEntryInformation and returns one DataEntryInformation.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetDataEntry", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SetDataEntry(ByVal objInformation As DataEntryInformation) As DataEntryInformation
        ' objInformation is serialized when Invoke is called. The returned object is a new
        ' deserialized instance, not the argument itself.
        Dim results() As Object = Me.Invoke("SetDataEntry", New Object() {objInformation})
        Return CType(results(0),DataEntryInformation)
    End Function
    
    Public Overloads Sub SetDataEntryAsync(ByVal objInformation As DataEntryInformation)
        Me.SetDataEntryAsync(objInformation, Nothing)
    End Sub
    
    Public Overloads Sub SetDataEntryAsync(ByVal objInformation As DataEntryInformation, ByVal userState As Object)
        ' The completion delegate is created on the first asynchronous SetDataEntry call and
        ' reused after that.
        If (Me.SetDataEntryOperationCompleted Is Nothing) Then
            Me.SetDataEntryOperationCompleted = AddressOf Me.OnSetDataEntryOperationCompleted
        End If
        Me.InvokeAsync("SetDataEntry", New Object() {objInformation}, Me.SetDataEntryOperationCompleted, userState)
    End Sub
    
    Private Sub OnSetDataEntryOperationCompleted(ByVal arg As Object)
        ' SetDataEntryCompletedEvent is the implicit event field, and it is checked before the
        ' args are built.
        If (Not (Me.SetDataEntryCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SetDataEntryCompleted(Me, New SetDataEntryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' fMeasActual is a Single, sent as xs:float, so it keeps only about seven significant digits.
    ''' A reading of 1234.56789 can only be carried as roughly 1234.568.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetDataEntryByRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SetDataEntryByRecord(ByVal iHeaderID As Long, ByVal iMeasID As Long, ByVal fMeasActual As Single) As String
        ' The order is header id, measurement id, then the actual value. The two Long identifiers
        ' can be swapped without a compile error.
        Dim results() As Object = Me.Invoke("SetDataEntryByRecord", New Object() {iHeaderID, iMeasID, fMeasActual})
        ' A String reply needs no real conversion. Nothing stays Nothing, so callers should not
        ' assume a message text is always present.
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub SetDataEntryByRecordAsync(ByVal iHeaderID As Long, ByVal iMeasID As Long, ByVal fMeasActual As Single)
        ' The short form passes Nothing as the user state.
        Me.SetDataEntryByRecordAsync(iHeaderID, iMeasID, fMeasActual, Nothing)
    End Sub
    
    Public Overloads Sub SetDataEntryByRecordAsync(ByVal iHeaderID As Long, ByVal iMeasID As Long, ByVal fMeasActual As Single, ByVal userState As Object)
        If (Me.SetDataEntryByRecordOperationCompleted Is Nothing) Then
            Me.SetDataEntryByRecordOperationCompleted = AddressOf Me.OnSetDataEntryByRecordOperationCompleted
        End If
        ' The Single is boxed as is, so no extra precision is lost between this call and
        ' serialization.
        Me.InvokeAsync("SetDataEntryByRecord", New Object() {iHeaderID, iMeasID, fMeasActual}, Me.SetDataEntryByRecordOperationCompleted, userState)
    End Sub
    
    Private Sub OnSetDataEntryByRecordOperationCompleted(ByVal arg As Object)
        ' Without a subscriber, the status string the service returns is dropped.
        If (Not (Me.SetDataEntryByRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SetDataEntryByRecordCompleted(Me, New SetDataEntryByRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' DataSetID and HeaderID start with capitals, and those exact spellings become the request
    ''' element names.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetPreviousMeasureActuals", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetPreviousMeasureActuals(ByVal DataSetID As Long, ByVal HeaderID As Long) As NominalInformation()
        ' The values are sent as two Long elements in the order DataSetID, HeaderID.
        Dim results() As Object = Me.Invoke("GetPreviousMeasureActuals", New Object() {DataSetID, HeaderID})
        Return CType(results(0),NominalInformation())
    End Function
    
    Public Overloads Sub GetPreviousMeasureActualsAsync(ByVal DataSetID As Long, ByVal HeaderID As Long)
        Me.GetPreviousMeasureActualsAsync(DataSetID, HeaderID, Nothing)
    End Sub
    
    Public Overloads Sub GetPreviousMeasureActualsAsync(ByVal DataSetID As Long, ByVal HeaderID As Long, ByVal userState As Object)
        ' The delegate for this operation is created once, the first time the asynchronous form is
        ' called.
        If (Me.GetPreviousMeasureActualsOperationCompleted Is Nothing) Then
            Me.GetPreviousMeasureActualsOperationCompleted = AddressOf Me.OnGetPreviousMeasureActualsOperationCompleted
        End If
        Me.InvokeAsync("GetPreviousMeasureActuals", New Object() {DataSetID, HeaderID}, Me.GetPreviousMeasureActualsOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetPreviousMeasureActualsOperationCompleted(ByVal arg As Object)
        ' The check guards the event args allocation as well as the raise.
        If (Not (Me.GetPreviousMeasureActualsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetPreviousMeasureActualsCompleted(Me, New GetPreviousMeasureActualsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Returns the same NominalInformation array type as the previous-actuals call, but this
    ''' operation is keyed by data set and batchId.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDataEntryPortal", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetDataEntryPortal(ByVal DataSetID As Long, ByVal batchId As Long) As NominalInformation()
        ' The two Long values go in the order DataSetID, batchId. Exchanging them would still
        ' compile.
        Dim results() As Object = Me.Invoke("GetDataEntryPortal", New Object() {DataSetID, batchId})
        Return CType(results(0),NominalInformation())
    End Function
    
    Public Overloads Sub GetDataEntryPortalAsync(ByVal DataSetID As Long, ByVal batchId As Long)
        Me.GetDataEntryPortalAsync(DataSetID, batchId, Nothing)
    End Sub
    
    Public Overloads Sub GetDataEntryPortalAsync(ByVal DataSetID As Long, ByVal batchId As Long, ByVal userState As Object)
        ' The delegate is created lazily and kept separate from the previous-actuals operation,
        ' even though both return the same type.
        If (Me.GetDataEntryPortalOperationCompleted Is Nothing) Then
            Me.GetDataEntryPortalOperationCompleted = AddressOf Me.OnGetDataEntryPortalOperationCompleted
        End If
        Me.InvokeAsync("GetDataEntryPortal", New Object() {DataSetID, batchId}, Me.GetDataEntryPortalOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetDataEntryPortalOperationCompleted(ByVal arg As Object)
        ' A missing handler means the completed portal data is discarded.
        If (Not (Me.GetDataEntryPortalCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetDataEntryPortalCompleted(Me, New GetDataEntryPortalCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Returns a Long computed by the service from a data set id and the string JSNName.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/VerifySequence", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function VerifySequence(ByVal DataSetID As Long, ByVal JSNName As String) As Long
        Dim results() As Object = Me.Invoke("VerifySequence", New Object() {DataSetID, JSNName})
        ' Under VB conversion rules, CType of a reply value of Nothing to Long gives 0, so an
        ' empty reply cannot be told apart from a real zero.
        Return CType(results(0),Long)
    End Function
    
    Public Overloads Sub VerifySequenceAsync(ByVal DataSetID As Long, ByVal JSNName As String)
        Me.VerifySequenceAsync(DataSetID, JSNName, Nothing)
    End Sub
    
    Public Overloads Sub VerifySequenceAsync(ByVal DataSetID As Long, ByVal JSNName As String, ByVal userState As Object)
        ' The delegate is created on the first asynchronous VerifySequence call.
        If (Me.VerifySequenceOperationCompleted Is Nothing) Then
            Me.VerifySequenceOperationCompleted = AddressOf Me.OnVerifySequenceOperationCompleted
        End If
        Me.InvokeAsync("VerifySequence", New Object() {DataSetID, JSNName}, Me.VerifySequenceOperationCompleted, userState)
    End Sub
    
    Private Sub OnVerifySequenceOperationCompleted(ByVal arg As Object)
        ' The Long result reaches subscribers only through VerifySequenceCompletedEventArgs.
        If (Not (Me.VerifySequenceCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent VerifySequenceCompleted(Me, New VerifySequenceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Takes three Long values (DataSetID, uID, batchId) and one string. A call that moves the Long
    ''' values around still compiles but sends wrong data.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/NewSequence", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function NewSequence(ByVal DataSetID As Long, ByVal JSNName As String, ByVal uID As Long, ByVal batchId As Long) As String
        ' The array order must follow the signature: DataSetID, JSNName, uID, batchId.
        Dim results() As Object = Me.Invoke("NewSequence", New Object() {DataSetID, JSNName, uID, batchId})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub NewSequenceAsync(ByVal DataSetID As Long, ByVal JSNName As String, ByVal uID As Long, ByVal batchId As Long)
        Me.NewSequenceAsync(DataSetID, JSNName, uID, batchId, Nothing)
    End Sub
    
    Public Overloads Sub NewSequenceAsync(ByVal DataSetID As Long, ByVal JSNName As String, ByVal uID As Long, ByVal batchId As Long, ByVal userState As Object)
        ' The delegate is built once, on the first asynchronous NewSequence call.
        If (Me.NewSequenceOperationCompleted Is Nothing) Then
            Me.NewSequenceOperationCompleted = AddressOf Me.OnNewSequenceOperationCompleted
        End If
        Me.InvokeAsync("NewSequence", New Object() {DataSetID, JSNName, uID, batchId}, Me.NewSequenceOperationCompleted, userState)
    End Sub
    
    Private Sub OnNewSequenceOperationCompleted(ByVal arg As Object)
        ' Without a subscriber, the string result of creating the sequence is discarded.
        If (Not (Me.NewSequenceCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent NewSequenceCompleted(Me, New NewSequenceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The roles-and-users call takes no parameters and returns an array of RolesInformation.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetTelvinoRolesAndUsers", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetTelvinoRolesAndUsers() As RolesInformation()
        ' The zero-length argument array produces an empty wrapped request element.
        Dim results() As Object = Me.Invoke("GetTelvinoRolesAndUsers", New Object(-1) {})
        Return CType(results(0),RolesInformation())
    End Function
    
    Public Overloads Sub GetTelvinoRolesAndUsersAsync()
        Me.GetTelvinoRolesAndUsersAsync(Nothing)
    End Sub
    
    Public Overloads Sub GetTelvinoRolesAndUsersAsync(ByVal userState As Object)
        ' The roles operation keeps its own completion delegate, created on first use.
        If (Me.GetTelvinoRolesAndUsersOperationCompleted Is Nothing) Then
            Me.GetTelvinoRolesAndUsersOperationCompleted = AddressOf Me.OnGetTelvinoRolesAndUsersOperationCompleted
        End If
        ' Only userState tells concurrent role requests apart, because none of them sends
        ' arguments.
        Me.InvokeAsync("GetTelvinoRolesAndUsers", New Object(-1) {}, Me.GetTelvinoRolesAndUsersOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetTelvinoRolesAndUsersOperationCompleted(ByVal arg As Object)
        ' The check skips building the event args when no handler is attached.
        If (Not (Me.GetTelvinoRolesAndUsersCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetTelvinoRolesAndUsersCompleted(Me, New GetTelvinoRolesAndUsersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Unlike most calls here, these identifiers are Integer, so they are sent as 32-bit xs:int and
    ''' not as xs:long.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetTelvinoRolesByLevelID", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetTelvinoRolesByLevelID(ByVal iLevelID As Integer, ByVal iGroupID As Integer) As RolesInformation()
        ' iLevelID goes first and iGroupID second. Both are Integer, so swapping them compiles
        ' silently.
        Dim results() As Object = Me.Invoke("GetTelvinoRolesByLevelID", New Object() {iLevelID, iGroupID})
        Return CType(results(0),RolesInformation())
    End Function
    
    ''' <summary>
    ''' Passes the same two identifiers on with Nothing as the user state, so the completed event
    ''' reports Nothing in UserState.
    ''' </summary>
    Public Overloads Sub GetTelvinoRolesByLevelIDAsync(ByVal iLevelID As Integer, ByVal iGroupID As Integer)
        Me.GetTelvinoRolesByLevelIDAsync(iLevelID, iGroupID, Nothing)
    End Sub
    
End Class
