' Exposes operations of a remote SOAP web service as methods on a client proxy, each as a blocking
' call and as an event-based asynchronous call. The blocking form passes the operation name and an
' Object array of arguments to the inherited Invoke. Invoke writes a document/literal wrapped
' request, waits for the reply and returns the deserialized output values, of which element 0 is
' cast to the declared return type. The asynchronous form stores a completion delegate in a
' per-operation field the first time it is needed and hands it to InvokeAsync together with the
' caller's state object. When the call ends, the private completion handler wraps the library's
' InvokeCompletedEventArgs in an operation-specific event args object and raises the matching
' event, while the shorter async overloads forward with Nothing as state.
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
    ''' Starts the ActivateCompanyRecord call without blocking and returns at once, and the outcome
    ''' arrives later through OnActivateCompanyRecordOperationCompleted. userState is carried
    ''' through unchanged and comes back as UserState on the completed event, which is how a caller
    ''' that starts several calls tells their results apart.
    ''' </summary>
    Public Overloads Sub ActivateCompanyRecordAsync(ByVal SupplierId As Long, ByVal userState As Object)
        ' The completion delegate is built only on the first async call and then reused from the
        ' ActivateCompanyRecordOperationCompleted field, so every later call of this operation on
        ' the same proxy reports through the same handler.
        If (Me.ActivateCompanyRecordOperationCompleted Is Nothing) Then
            Me.ActivateCompanyRecordOperationCompleted = AddressOf Me.OnActivateCompanyRecordOperationCompleted
        End If
        ' The operation name string must match the name of a method on this class that carries the
        ' SOAP method attribute, because the inherited InvokeAsync looks up how to serialize the
        ' request by that name. The array must list arguments in that method's parameter order.
        Me.InvokeAsync("ActivateCompanyRecord", New Object() {SupplierId}, Me.ActivateCompanyRecordOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Callback handed to InvokeAsync. The library calls it once the reply has been read, the call
    ''' has failed or it was cancelled, and passes an InvokeCompletedEventArgs typed as Object.
    ''' </summary>
    Private Sub OnActivateCompanyRecordOperationCompleted(ByVal arg As Object)
        ' ActivateCompanyRecordCompletedEvent is the backing field Visual Basic creates for the
        ' ActivateCompanyRecordCompleted event. It is Nothing while no handler is attached, and in
        ' that case the result, any error and the cancel flag are dropped unseen.
        If (Not (Me.ActivateCompanyRecordCompletedEvent) Is Nothing) Then
            ' The cast holds because InvokeAsync always passes InvokeCompletedEventArgs to its
            ' callback.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error, Cancelled and UserState are copied across as they are, so a failed or
            ' cancelled call still raises the event, with Error or Cancelled set instead of a
            ' usable result.
            RaiseEvent ActivateCompanyRecordCompleted(Me, New ActivateCompanyRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Document/literal, wrapped: the body is one element named after the operation in the given
    ''' namespace, with one child element per parameter named after the Visual Basic parameter.
    ''' Renaming CustomerId here therefore changes what is sent on the wire. The first string is the
    ''' SOAPAction value.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ActivateCustomerRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ActivateCustomerRecord(ByVal CustomerId As Long) As CustomerInformation
        ' Invoke blocks the calling thread until the response is read. A SOAP fault from the
        ' service surfaces as an exception thrown from this line rather than as a return value.
        Dim results() As Object = Me.Invoke("ActivateCustomerRecord", New Object() {CustomerId})
        ' results holds the deserialized output values, and index 0 is the operation's return
        ' value. If the reply element is empty or nil, the cast passes Nothing back to the caller.
        Return CType(results(0),CustomerInformation)
    End Function
    
    ''' <summary>
    ''' With Nothing as userState, the completed event's UserState is Nothing, so overlapping calls
    ''' started through this overload cannot be told apart by state.
    ''' </summary>
    Public Overloads Sub ActivateCustomerRecordAsync(ByVal CustomerId As Long)
        Me.ActivateCustomerRecordAsync(CustomerId, Nothing)
    End Sub
    
    Public Overloads Sub ActivateCustomerRecordAsync(ByVal CustomerId As Long, ByVal userState As Object)
        If (Me.ActivateCustomerRecordOperationCompleted Is Nothing) Then
            Me.ActivateCustomerRecordOperationCompleted = AddressOf Me.OnActivateCustomerRecordOperationCompleted
        End If
        ' CustomerId is boxed into a one-element array. Because the array is typed Object, a wrong
        ' type or order here still compiles and only fails when the request is serialized.
        Me.InvokeAsync("ActivateCustomerRecord", New Object() {CustomerId}, Me.ActivateCustomerRecordOperationCompleted, userState)
    End Sub
    
    Private Sub OnActivateCustomerRecordOperationCompleted(ByVal arg As Object)
        ' The library routes this callback through the synchronization context captured when
        ' InvokeAsync was called, so on a UI thread the ActivateCustomerRecordCompleted handlers
        ' run on that UI thread.
        If (Not (Me.ActivateCustomerRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ActivateCustomerRecordCompleted(Me, New ActivateCustomerRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Programid is written as an element with exactly that casing under the wrapped
    ''' ActivateProgramRecord element. The service matches on this name, so the casing must stay as
    ''' it is.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ActivateProgramRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ActivateProgramRecord(ByVal Programid As Long) As ProgramInformation
        Dim results() As Object = Me.Invoke("ActivateProgramRecord", New Object() {Programid})
        ' The serializer builds results(0) from the return type declared on this method. The
        ' declared type and the cast must change together, or the cast throws
        ' InvalidCastException.
        Return CType(results(0),ProgramInformation)
    End Function
    
    ''' <summary>
    ''' Shorthand for the two-argument overload with no state object.
    ''' </summary>
    Public Overloads Sub ActivateProgramRecordAsync(ByVal Programid As Long)
        Me.ActivateProgramRecordAsync(Programid, Nothing)
    End Sub
    
    Public Overloads Sub ActivateProgramRecordAsync(ByVal Programid As Long, ByVal userState As Object)
        ' If two threads reach this check at the same time, both may assign. Each assigns a
        ' delegate to the same handler, so either value serves.
        If (Me.ActivateProgramRecordOperationCompleted Is Nothing) Then
            Me.ActivateProgramRecordOperationCompleted = AddressOf Me.OnActivateProgramRecordOperationCompleted
        End If
        Me.InvokeAsync("ActivateProgramRecord", New Object() {Programid}, Me.ActivateProgramRecordOperationCompleted, userState)
    End Sub
    
    Private Sub OnActivateProgramRecordOperationCompleted(ByVal arg As Object)
        If (Not (Me.ActivateProgramRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ActivateProgramRecordCompleted(Me, New ActivateProgramRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same pattern as the other Activate operations: one Long identifier in, one typed record
    ''' (DataSetupInformation) out.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ActivateDataSetupRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ActivateDataSetupRecord(ByVal Datasetupid As Long) As DataSetupInformation
        Dim results() As Object = Me.Invoke("ActivateDataSetupRecord", New Object() {Datasetupid})
        ' The reply element is deserialized into DataSetupInformation by the XML serializer before
        ' this cast, so this line only changes the static type.
        Return CType(results(0),DataSetupInformation)
    End Function
    
    Public Overloads Sub ActivateDataSetupRecordAsync(ByVal Datasetupid As Long)
        Me.ActivateDataSetupRecordAsync(Datasetupid, Nothing)
    End Sub
    
    Public Overloads Sub ActivateDataSetupRecordAsync(ByVal Datasetupid As Long, ByVal userState As Object)
        If (Me.ActivateDataSetupRecordOperationCompleted Is Nothing) Then
            Me.ActivateDataSetupRecordOperationCompleted = AddressOf Me.OnActivateDataSetupRecordOperationCompleted
        End If
        Me.InvokeAsync("ActivateDataSetupRecord", New Object() {Datasetupid}, Me.ActivateDataSetupRecordOperationCompleted, userState)
    End Sub
    
    Private Sub OnActivateDataSetupRecordOperationCompleted(ByVal arg As Object)
        If (Not (Me.ActivateDataSetupRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ActivateDataSetupRecordCompleted(Me, New ActivateDataSetupRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The String returned is the service's reply text, passed back without interpretation. The
    ''' proxy does not check its content to decide success.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteNominalForDataset", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DeleteNominalForDataset(ByVal datasetId As Long) As String
        Dim results() As Object = Me.Invoke("DeleteNominalForDataset", New Object() {datasetId})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub DeleteNominalForDatasetAsync(ByVal datasetId As Long)
        Me.DeleteNominalForDatasetAsync(datasetId, Nothing)
    End Sub
    
    ''' <summary>
    ''' datasetId is the only argument, so the request wrapper carries a single child element.
    ''' </summary>
    Public Overloads Sub DeleteNominalForDatasetAsync(ByVal datasetId As Long, ByVal userState As Object)
        If (Me.DeleteNominalForDatasetOperationCompleted Is Nothing) Then
            Me.DeleteNominalForDatasetOperationCompleted = AddressOf Me.OnDeleteNominalForDatasetOperationCompleted
        End If
        Me.InvokeAsync("DeleteNominalForDataset", New Object() {datasetId}, Me.DeleteNominalForDatasetOperationCompleted, userState)
    End Sub
    
    Private Sub OnDeleteNominalForDatasetOperationCompleted(ByVal arg As Object)
        ' Skipped entirely when nothing subscribes to DeleteNominalForDatasetCompleted, so a
        ' fire-and-forget delete gives no notice of failure.
        If (Not (Me.DeleteNominalForDatasetCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent DeleteNominalForDatasetCompleted(Me, New DeleteNominalForDatasetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The request carries a whole TelvinoExportDataInformation object. The XML serializer writes
    ''' its public members as child elements of the parameter element.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetExportDataBatchDownLoad", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetExportDataBatchDownLoad(ByVal objExportDataInfo As TelvinoExportDataInformation) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
        Dim results() As Object = Me.Invoke("GetExportDataBatchDownLoad", New Object() {objExportDataInfo})
        ' The whole downloaded payload is returned as one in-memory array, and a nil reply gives
        ' Nothing.
        Return CType(results(0),Byte())
    End Function
    
    Public Overloads Sub GetExportDataBatchDownLoadAsync(ByVal objExportDataInfo As TelvinoExportDataInformation)
        Me.GetExportDataBatchDownLoadAsync(objExportDataInfo, Nothing)
    End Sub
    
    ''' <summary>
    ''' The export object is placed in the argument array by reference, and it is serialized when
    ''' the request is written, not at this line.
    ''' </summary>
    Public Overloads Sub GetExportDataBatchDownLoadAsync(ByVal objExportDataInfo As TelvinoExportDataInformation, ByVal userState As Object)
        If (Me.GetExportDataBatchDownLoadOperationCompleted Is Nothing) Then
            Me.GetExportDataBatchDownLoadOperationCompleted = AddressOf Me.OnGetExportDataBatchDownLoadOperationCompleted
        End If
        Me.InvokeAsync("GetExportDataBatchDownLoad", New Object() {objExportDataInfo}, Me.GetExportDataBatchDownLoadOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetExportDataBatchDownLoadOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetExportDataBatchDownLoadCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetExportDataBatchDownLoadCompleted(Me, New GetExportDataBatchDownLoadCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' strUserList travels as one string element. Any list format inside it is up to the service,
    ''' and the proxy neither splits nor validates it.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateDataSourcePermForDataSource", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdateDataSourcePermForDataSource(ByVal dsID As Long, ByVal strUserList As String) As String
        ' Arguments are packed in declaration order, dsID first and then strUserList, matching the
        ' parameter order Invoke maps them to.
        Dim results() As Object = Me.Invoke("UpdateDataSourcePermForDataSource", New Object() {dsID, strUserList})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub UpdateDataSourcePermForDataSourceAsync(ByVal dsID As Long, ByVal strUserList As String)
        Me.UpdateDataSourcePermForDataSourceAsync(dsID, strUserList, Nothing)
    End Sub
    
    ''' <summary>
    ''' The three-argument form is the one that actually starts the request. The two-argument
    ''' overload above only forwards here with Nothing as state.
    ''' </summary>
    Public Overloads Sub UpdateDataSourcePermForDataSourceAsync(ByVal dsID As Long, ByVal strUserList As String, ByVal userState As Object)
        If (Me.UpdateDataSourcePermForDataSourceOperationCompleted Is Nothing) Then
            Me.UpdateDataSourcePermForDataSourceOperationCompleted = AddressOf Me.OnUpdateDataSourcePermForDataSourceOperationCompleted
        End If
        Me.InvokeAsync("UpdateDataSourcePermForDataSource", New Object() {dsID, strUserList}, Me.UpdateDataSourcePermForDataSourceOperationCompleted, userState)
    End Sub
    
    Private Sub OnUpdateDataSourcePermForDataSourceOperationCompleted(ByVal arg As Object)
        If (Not (Me.UpdateDataSourcePermForDataSourceCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent UpdateDataSourcePermForDataSourceCompleted(Me, New UpdateDataSourcePermForDataSourceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' pID and uID are both Long and written as separate child elements. The result is an array
    ''' built from the repeated elements of the reply.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDataSetDeviceDetailInformationList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetDataSetDeviceDetailInformationList(ByVal pID As Long, ByVal uID As Long) As DataSet_DeviceInformation()
        Dim results() As Object = Me.Invoke("GetDataSetDeviceDetailInformationList", New Object() {pID, uID})
        ' An empty list may come back as Nothing or as a zero-length array, depending on how the
        ' reply is written, so callers that iterate it should allow for both.
        Return CType(results(0),DataSet_DeviceInformation())
    End Function
    
    Public Overloads Sub GetDataSetDeviceDetailInformationListAsync(ByVal pID As Long, ByVal uID As Long)
        Me.GetDataSetDeviceDetailInformationListAsync(pID, uID, Nothing)
    End Sub
    
    Public Overloads Sub GetDataSetDeviceDetailInformationListAsync(ByVal pID As Long, ByVal uID As Long, ByVal userState As Object)
        If (Me.GetDataSetDeviceDetailInformationListOperationCompleted Is Nothing) Then
            Me.GetDataSetDeviceDetailInformationListOperationCompleted = AddressOf Me.OnGetDataSetDeviceDetailInformationListOperationCompleted
        End If
        Me.InvokeAsync("GetDataSetDeviceDetailInformationList", New Object() {pID, uID}, Me.GetDataSetDeviceDetailInformationListOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetDataSetDeviceDetailInformationListOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetDataSetDeviceDetailInformationListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetDataSetDeviceDetailInformationListCompleted(Me, New GetDataSetDeviceDetailInformationListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' lDpSessionChildID identifies the target and strData is sent as plain text. The proxy does
    ''' not shape or check strData.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetDatapullSessions", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SetDatapullSessions(ByVal lDpSessionChildID As Long, ByVal strData As String) As Boolean
        Dim results() As Object = Me.Invoke("SetDatapullSessions", New Object() {lDpSessionChildID, strData})
        ' In Visual Basic, CType of Nothing to Boolean gives False, so a reply without a value
        ' reads the same as an explicit False.
        Return CType(results(0),Boolean)
    End Function
    
    Public Overloads Sub SetDatapullSessionsAsync(ByVal lDpSessionChildID As Long, ByVal strData As String)
        Me.SetDatapullSessionsAsync(lDpSessionChildID, strData, Nothing)
    End Sub
    
    Public Overloads Sub SetDatapullSessionsAsync(ByVal lDpSessionChildID As Long, ByVal strData As String, ByVal userState As Object)
        If (Me.SetDatapullSessionsOperationCompleted Is Nothing) Then
            Me.SetDatapullSessionsOperationCompleted = AddressOf Me.OnSetDatapullSessionsOperationCompleted
        End If
        ' Both arguments go in parameter order, the Long first and the String second.
        Me.InvokeAsync("SetDatapullSessions", New Object() {lDpSessionChildID, strData}, Me.SetDatapullSessionsOperationCompleted, userState)
    End Sub
    
    Private Sub OnSetDatapullSessionsOperationCompleted(ByVal arg As Object)
        If (Not (Me.SetDatapullSessionsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SetDatapullSessionsCompleted(Me, New SetDatapullSessionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Returns the service's report as one String, with no parsing on the client side.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetAtransLogReport", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetAtransLogReport(ByVal lDPChildID As Long) As String
        Dim results() As Object = Me.Invoke("GetAtransLogReport", New Object() {lDPChildID})
        ' For an empty or nil reply element, the cast yields Nothing rather than an empty string.
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub GetAtransLogReportAsync(ByVal lDPChildID As Long)
        Me.GetAtransLogReportAsync(lDPChildID, Nothing)
    End Sub
    
    Public Overloads Sub GetAtransLogReportAsync(ByVal lDPChildID As Long, ByVal userState As Object)
        If (Me.GetAtransLogReportOperationCompleted Is Nothing) Then
            Me.GetAtransLogReportOperationCompleted = AddressOf Me.OnGetAtransLogReportOperationCompleted
        End If
        Me.InvokeAsync("GetAtransLogReport", New Object() {lDPChildID}, Me.GetAtransLogReportOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetAtransLogReportOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetAtransLogReportCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetAtransLogReportCompleted(Me, New GetAtransLogReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' One Long identifier in, one DataSourceInformation record out, following the other Activate
    ''' operations.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ActivateDatasourceRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ActivateDatasourceRecord(ByVal Datasourceid As Long) As DataSourceInformation
        Dim results() As Object = Me.Invoke("ActivateDatasourceRecord", New Object() {Datasourceid})
        Return CType(results(0),DataSourceInformation)
    End Function
    
    Public Overloads Sub ActivateDatasourceRecordAsync(ByVal Datasourceid As Long)
        Me.ActivateDatasourceRecordAsync(Datasourceid, Nothing)
    End Sub
    
    Public Overloads Sub ActivateDatasourceRecordAsync(ByVal Datasourceid As Long, ByVal userState As Object)
        If (Me.ActivateDatasourceRecordOperationCompleted Is Nothing) Then
            Me.ActivateDatasourceRecordOperationCompleted = AddressOf Me.OnActivateDatasourceRecordOperationCompleted
        End If
        ' userState is passed through untouched, so callers can use it to match this completion to
        ' the record they asked for.
        Me.InvokeAsync("ActivateDatasourceRecord", New Object() {Datasourceid}, Me.ActivateDatasourceRecordOperationCompleted, userState)
    End Sub
    
    Private Sub OnActivateDatasourceRecordOperationCompleted(ByVal arg As Object)
        If (Not (Me.ActivateDatasourceRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ActivateDatasourceRecordCompleted(Me, New ActivateDatasourceRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Templateid is written with this exact casing as the request's only child element.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ActivateTemplateRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ActivateTemplateRecord(ByVal Templateid As Long) As TemplateInformation
        Dim results() As Object = Me.Invoke("ActivateTemplateRecord", New Object() {Templateid})
        ' The cast only fixes the static type, because the serializer already produced a
        ' TemplateInformation.
        Return CType(results(0),TemplateInformation)
    End Function
    
    Public Overloads Sub ActivateTemplateRecordAsync(ByVal Templateid As Long)
        Me.ActivateTemplateRecordAsync(Templateid, Nothing)
    End Sub
    
    Public Overloads Sub ActivateTemplateRecordAsync(ByVal Templateid As Long, ByVal userState As Object)
        If (Me.ActivateTemplateRecordOperationCompleted Is Nothing) Then
            Me.ActivateTemplateRecordOperationCompleted = AddressOf Me.OnActivateTemplateRecordOperationCompleted
        End If
        Me.InvokeAsync("ActivateTemplateRecord", New Object() {Templateid}, Me.ActivateTemplateRecordOperationCompleted, userState)
    End Sub
    
    Private Sub OnActivateTemplateRecordOperationCompleted(ByVal arg As Object)
        If (Not (Me.ActivateTemplateRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ActivateTemplateRecordCompleted(Me, New ActivateTemplateRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' dSetID is a String here, unlike the Long identifiers of the other operations, so the value
    ''' is written as text. A numeric ID must be converted by the caller.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetAuxList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetAuxList(ByVal dSetID As String) As DcsGenericInformation()
        Dim results() As Object = Me.Invoke("GetAuxList", New Object() {dSetID})
        Return CType(results(0),DcsGenericInformation())
    End Function
    
    Public Overloads Sub GetAuxListAsync(ByVal dSetID As String)
        Me.GetAuxListAsync(dSetID, Nothing)
    End Sub
    
    Public Overloads Sub GetAuxListAsync(ByVal dSetID As String, ByVal userState As Object)
        If (Me.GetAuxListOperationCompleted Is Nothing) Then
            Me.GetAuxListOperationCompleted = AddressOf Me.OnGetAuxListOperationCompleted
        End If
        Me.InvokeAsync("GetAuxList", New Object() {dSetID}, Me.GetAuxListOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetAuxListOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetAuxListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetAuxListCompleted(Me, New GetAuxListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Takes a Long index and returns the same DcsGenericInformation array type as GetAuxList, so
    ''' one handler can process both replies.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetAuxValues", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetAuxValues(ByVal sampleHeaderIndex As Long) As DcsGenericInformation()
        Dim results() As Object = Me.Invoke("GetAuxValues", New Object() {sampleHeaderIndex})
        ' As with other array replies, an empty result may arrive as Nothing.
        Return CType(results(0),DcsGenericInformation())
    End Function
    
    Public Overloads Sub GetAuxValuesAsync(ByVal sampleHeaderIndex As Long)
        Me.GetAuxValuesAsync(sampleHeaderIndex, Nothing)
    End Sub
    
    Public Overloads Sub GetAuxValuesAsync(ByVal sampleHeaderIndex As Long, ByVal userState As Object)
        If (Me.GetAuxValuesOperationCompleted Is Nothing) Then
            Me.GetAuxValuesOperationCompleted = AddressOf Me.OnGetAuxValuesOperationCompleted
        End If
        Me.InvokeAsync("GetAuxValues", New Object() {sampleHeaderIndex}, Me.GetAuxValuesOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetAuxValuesOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetAuxValuesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetAuxValuesCompleted(Me, New GetAuxValuesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends four Integer flags or identifiers followed by a subject and a message body. All six
    ''' are always written, because Invoke maps each array position to one parameter.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SendGroupEmail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SendGroupEmail(ByVal iGroup As Integer, ByVal iAdmin As Integer, ByVal iClient As Integer, ByVal iViewer As Integer, ByVal strSubject As String, ByVal strMessage As String) As String
        ' The order iGroup, iAdmin, iClient, iViewer, strSubject, strMessage must match the
        ' parameter list exactly. Since the array is typed Object, swapping two Integers would
        ' compile and send the wrong values.
        Dim results() As Object = Me.Invoke("SendGroupEmail", New Object() {iGroup, iAdmin, iClient, iViewer, strSubject, strMessage})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Forwards all six values plus a Nothing state to the full overload.
    ''' </summary>
    Public Overloads Sub SendGroupEmailAsync(ByVal iGroup As Integer, ByVal iAdmin As Integer, ByVal iClient As Integer, ByVal iViewer As Integer, ByVal strSubject As String, ByVal strMessage As String)
        Me.SendGroupEmailAsync(iGroup, iAdmin, iClient, iViewer, strSubject, strMessage, Nothing)
    End Sub
    
    Public Overloads Sub SendGroupEmailAsync(ByVal iGroup As Integer, ByVal iAdmin As Integer, ByVal iClient As Integer, ByVal iViewer As Integer, ByVal strSubject As String, ByVal strMessage As String, ByVal userState As Object)
        If (Me.SendGroupEmailOperationCompleted Is Nothing) Then
            Me.SendGroupEmailOperationCompleted = AddressOf Me.OnSendGroupEmailOperationCompleted
        End If
        ' Starts the send without waiting for the reply. The String reply reaches the caller only
        ' through the SendGroupEmailCompleted event.
        Me.InvokeAsync("SendGroupEmail", New Object() {iGroup, iAdmin, iClient, iViewer, strSubject, strMessage}, Me.SendGroupEmailOperationCompleted, userState)
    End Sub
    
    Private Sub OnSendGroupEmailOperationCompleted(ByVal arg As Object)
        If (Not (Me.SendGroupEmailCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SendGroupEmailCompleted(Me, New SendGroupEmailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetExportDataByMeasXML", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetExportDataByMeasXML(ByVal objExportDataInfo As TelvinoExportDataInformation) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
        ' The same TelvinoExportDataInformation type is used as for the batch download. Only the
        ' operation name differs in the request.
        Dim results() As Object = Me.Invoke("GetExportDataByMeasXML", New Object() {objExportDataInfo})
        ' The reply is decoded from base64 into bytes, exactly as for the batch download, and is
        ' Nothing for a nil element.
        Return CType(results(0),Byte())
    End Function
    
    ''' <summary>
    ''' Shorthand for the overload that takes a state object.
    ''' </summary>
    Public Overloads Sub GetExportDataByMeasXMLAsync(ByVal objExportDataInfo As TelvinoExportDataInformation)
        Me.GetExportDataByMeasXMLAsync(objExportDataInfo, Nothing)
    End Sub
    
    Public Overloads Sub GetExportDataByMeasXMLAsync(ByVal objExportDataInfo As TelvinoExportDataInformation, ByVal userState As Object)
        If (Me.GetExportDataByMeasXMLOperationCompleted Is Nothing) Then
            Me.GetExportDataByMeasXMLOperationCompleted = AddressOf Me.OnGetExportDataByMeasXMLOperationCompleted
        End If
        ' The name passed here selects the GetExportDataByMeasXML metadata. Using the batch
        ' download name instead would send the same object to the other operation.
        Me.InvokeAsync("GetExportDataByMeasXML", New Object() {objExportDataInfo}, Me.GetExportDataByMeasXMLOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetExportDataByMeasXMLOperationCompleted(ByVal arg As Object)
        ' Skipped when no handler is attached to GetExportDataByMeasXMLCompleted, so the
        ' downloaded bytes are then discarded.
        If (Not (Me.GetExportDataByMeasXMLCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetExportDataByMeasXMLCompleted(Me, New GetExportDataByMeasXMLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' strFileLocation and strDSIDs are both sent as plain text. The proxy does not check the
    ''' location string or parse the ID list.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetBinCreation", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetBinCreation(ByVal strFileLocation As String, ByVal strDSIDs As String) As String
        Dim results() As Object = Me.Invoke("GetBinCreation", New Object() {strFileLocation, strDSIDs})
        ' Returns the service's text reply, or Nothing for a nil element.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Forwards with Nothing as state, so overlapping calls cannot be told apart on completion.
    ''' </summary>
    Public Overloads Sub GetBinCreationAsync(ByVal strFileLocation As String, ByVal strDSIDs As String)
        Me.GetBinCreationAsync(strFileLocation, strDSIDs, Nothing)
    End Sub
    
    ''' <summary>
    ''' Binds GetBinCreationOperationCompleted to OnGetBinCreationOperationCompleted on first use
    ''' and then starts the call.
    ''' </summary>
    Public Overloads Sub GetBinCreationAsync(ByVal strFileLocation As String, ByVal strDSIDs As String, ByVal userState As Object)
        If (Me.GetBinCreationOperationCompleted Is Nothing) Then
            Me.GetBinCreationOperationCompleted = AddressOf Me.OnGetBinCreationOperationCompleted
        End If
        ' strFileLocation goes first and strDSIDs second, matching the parameter order of
        ' GetBinCreation.
        Me.InvokeAsync("GetBinCreation", New Object() {strFileLocation, strDSIDs}, Me.GetBinCreationOperationCompleted, userState)
    End Sub
    
End Class
