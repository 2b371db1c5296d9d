' Client-side SOAP proxy calls to a remote web service covering server entries, table and column
' name lookups, XML data pulls, ranged data-setup and autopublish report lists, and QDM message
' records. Most operations come as a trio: a blocking method that passes the operation name and an
' argument array to Invoke and casts the first result element, an Async overload pair that lazily
' stores a completion callback in a per-operation field and hands it to InvokeAsync, and a private
' handler that wraps the callback argument in typed event args and raises the matching event. The
' name string given to Invoke or InvokeAsync must equal the name of the method carrying the
' SoapDocumentMethod attribute, because the base class looks up that method's metadata to build
' the literal, wrapped request. Option Strict Off allows implicit narrowing and late binding in
' this file, though every result conversion shown here is an explicit CType.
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
    ''' Completion callback for the asynchronous SetServersEntry call; the base class invokes it
    ''' through the stored delegate once the response arrives, fails or is cancelled, posting it to
    ''' the synchronization context captured when the call began.
    ''' </summary>
    Private Sub OnSetServersEntryOperationCompleted(ByVal arg As Object)
        ' SetServersEntryCompletedEvent is the hidden backing field Visual Basic creates for the
        ' SetServersEntryCompleted event; it is Nothing while no handler is attached, so the event
        ' args are only built when someone is listening.
        If (Not (Me.SetServersEntryCompletedEvent) Is Nothing) Then
            ' The base class always passes an InvokeCompletedEventArgs as the state object, so
            ' this narrowing cast is what exposes Results, Error, Cancelled and UserState.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error and Cancelled are passed through unchanged, so handlers should check them
            ' before reading the result taken from Results.
            RaiseEvent SetServersEntryCompleted(Me, New SetServersEntryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateServersEntry", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdateServersEntry(ByVal objInformation As ServersEntryInformation) As Boolean
        ' Blocking call. Each array element is serialized in order as a child of the wrapped
        ' request element, named after the matching method parameter, so renaming objInformation
        ' changes the XML sent. A SOAP fault or transport error surfaces here as an exception.
        Dim results() As Object = Me.Invoke("UpdateServersEntry", New Object() {objInformation})
        ' Index 0 holds the operation's return value. If that slot is Nothing, the Visual Basic
        ' conversion yields False rather than throwing.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Overloads Sub UpdateServersEntryAsync(ByVal objInformation As ServersEntryInformation)
        ' Convenience overload that starts the call with no user state; it delegates to the full
        ' overload so both share one callback setup.
        Me.UpdateServersEntryAsync(objInformation, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UpdateServersEntryAsync(ByVal objInformation As ServersEntryInformation, ByVal userState As Object)
        ' The callback delegate is created on first use and then kept in this field, so repeated
        ' async calls reuse one delegate instance instead of allocating a new one each time.
        If (Me.UpdateServersEntryOperationCompleted Is Nothing) Then
            Me.UpdateServersEntryOperationCompleted = AddressOf Me.OnUpdateServersEntryOperationCompleted
        End If
        ' Returns at once; the reply later reaches OnUpdateServersEntryOperationCompleted.
        ' userState comes back in the event args and is the key CancelAsync uses to find this
        ' call, so give concurrent calls distinct objects.
        Me.InvokeAsync("UpdateServersEntry", New Object() {objInformation}, Me.UpdateServersEntryOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Same completion pattern as the other handlers, raising UpdateServersEntryCompleted only when
    ''' at least one handler is subscribed.
    ''' </summary>
    Private Sub OnUpdateServersEntryOperationCompleted(ByVal arg As Object)
        ' Checking the backing field avoids allocating event args when there are no subscribers.
        If (Not (Me.UpdateServersEntryCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' UserState is the object given to UpdateServersEntryAsync, letting a handler match
            ' this completion to the call that started it.
            RaiseEvent UpdateServersEntryCompleted(Me, New UpdateServersEntryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteServersEntry", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DeleteServersEntry(ByVal iServerID As Integer) As Boolean
        ' The Integer server ID is boxed into the argument array and serialized as the single
        ' wrapped parameter element.
        Dim results() As Object = Me.Invoke("DeleteServersEntry", New Object() {iServerID})
        ' As with the other Boolean operations, a Nothing first result converts to False.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Overloads Sub DeleteServersEntryAsync(ByVal iServerID As Integer)
        ' Starts the delete asynchronously with Nothing as user state.
        Me.DeleteServersEntryAsync(iServerID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeleteServersEntryAsync(ByVal iServerID As Integer, ByVal userState As Object)
        ' The delegate field is set only once per proxy instance; after that every
        ' DeleteServersEntryAsync call reuses it.
        If (Me.DeleteServersEntryOperationCompleted Is Nothing) Then
            Me.DeleteServersEntryOperationCompleted = AddressOf Me.OnDeleteServersEntryOperationCompleted
        End If
        ' The argument array must mirror the synchronous method's parameter list, since both
        ' describe the same SOAP operation.
        Me.InvokeAsync("DeleteServersEntry", New Object() {iServerID}, Me.DeleteServersEntryOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Turns the base class callback into the DeleteServersEntryCompleted event for subscribers.
    ''' </summary>
    Private Sub OnDeleteServersEntryOperationCompleted(ByVal arg As Object)
        ' No subscribers means the result is silently dropped; errors from this call are then
        ' never observed.
        If (Not (Me.DeleteServersEntryCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The Boolean outcome stays boxed inside invokeArgs.Results until the event args
            ' expose it.
            RaiseEvent DeleteServersEntryCompleted(Me, New DeleteServersEntryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ServersList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ServersList(ByVal iGroupLevel As Integer, ByVal iServerID As Integer, ByVal iUserRole As Integer) As ServersEntryInformation()
        ' Three Integer filters are sent in this order; the order must match the parameter order
        ' of ServersList because Invoke pairs array positions with parameters.
        Dim results() As Object = Me.Invoke("ServersList", New Object() {iGroupLevel, iServerID, iUserRole})
        ' The response element is deserialized as an array of ServersEntryInformation. A Nothing
        ' result stays Nothing after the cast, so callers should check before iterating.
        Return CType(results(0),ServersEntryInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub ServersListAsync(ByVal iGroupLevel As Integer, ByVal iServerID As Integer, ByVal iUserRole As Integer)
        ' Passes Nothing as user state to the four-argument overload.
        Me.ServersListAsync(iGroupLevel, iServerID, iUserRole, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ServersListAsync(ByVal iGroupLevel As Integer, ByVal iServerID As Integer, ByVal iUserRole As Integer, ByVal userState As Object)
        ' Lazily creates the ServersList completion delegate on the first asynchronous call.
        If (Me.ServersListOperationCompleted Is Nothing) Then
            Me.ServersListOperationCompleted = AddressOf Me.OnServersListOperationCompleted
        End If
        ' The same three filters as the blocking call, plus the callback and userState used to
        ' route and identify the completion.
        Me.InvokeAsync("ServersList", New Object() {iGroupLevel, iServerID, iUserRole}, Me.ServersListOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises ServersListCompleted with the raw results array, error and cancellation flag.
    ''' </summary>
    Private Sub OnServersListOperationCompleted(ByVal arg As Object)
        ' Skips all work when no handler is attached to ServersListCompleted.
        If (Not (Me.ServersListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed event args receive the whole Results array; the list itself sits at index
            ' 0, as in the blocking path.
            RaiseEvent ServersListCompleted(Me, New ServersListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LogServersList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function LogServersList(ByVal iGroupLevel As Integer, ByVal iUserRole As Integer, ByVal iLogTable As Integer) As ServersEntryInformation()
        ' Arguments go in the order group level, user role, log table, which differs from
        ' ServersList, where the server ID comes second.
        Dim results() As Object = Me.Invoke("LogServersList", New Object() {iGroupLevel, iUserRole, iLogTable})
        ' Same array cast as ServersList; an absent result remains Nothing.
        Return CType(results(0),ServersEntryInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub LogServersListAsync(ByVal iGroupLevel As Integer, ByVal iUserRole As Integer, ByVal iLogTable As Integer)
        ' User-state-free overload forwarding to the full LogServersListAsync.
        Me.LogServersListAsync(iGroupLevel, iUserRole, iLogTable, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub LogServersListAsync(ByVal iGroupLevel As Integer, ByVal iUserRole As Integer, ByVal iLogTable As Integer, ByVal userState As Object)
        ' First async use stores the delegate; later calls find it already set.
        If (Me.LogServersListOperationCompleted Is Nothing) Then
            Me.LogServersListOperationCompleted = AddressOf Me.OnLogServersListOperationCompleted
        End If
        ' Starts the request without blocking; the completion runs
        ' OnLogServersListOperationCompleted.
        Me.InvokeAsync("LogServersList", New Object() {iGroupLevel, iUserRole, iLogTable}, Me.LogServersListOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for LogServersList, converting the base class state into
    ''' LogServersListCompletedEventArgs.
    ''' </summary>
    Private Sub OnLogServersListOperationCompleted(ByVal arg As Object)
        ' The backing field of LogServersListCompleted is Nothing when nothing is subscribed.
        If (Not (Me.LogServersListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are forwarded unchanged to subscribers.
            RaiseEvent LogServersListCompleted(Me, New LogServersListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ServersListAll", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ServersListAll() As ServersEntryInformation()
        ' New Object(-1) {} declares an array whose upper bound is -1, that is zero elements, so
        ' the wrapped request element carries no parameters.
        Dim results() As Object = Me.Invoke("ServersListAll", New Object(-1) {})
        ' Index 0 still holds the return value even though no arguments were sent.
        Return CType(results(0),ServersEntryInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub ServersListAllAsync()
        ' Starts ServersListAll with no user state.
        Me.ServersListAllAsync(Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ServersListAllAsync(ByVal userState As Object)
        ' Creates the ServersListAll callback delegate once and caches it in the field.
        If (Me.ServersListAllOperationCompleted Is Nothing) Then
            Me.ServersListAllOperationCompleted = AddressOf Me.OnServersListAllOperationCompleted
        End If
        ' Also sends the zero-length argument array; Nothing is not passed here.
        Me.InvokeAsync("ServersListAll", New Object(-1) {}, Me.ServersListAllOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler raising ServersListAllCompleted.
    ''' </summary>
    Private Sub OnServersListAllOperationCompleted(ByVal arg As Object)
        ' No event args are built when no handler is attached.
        If (Not (Me.ServersListAllCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Subscribers receive the server list through the Results array inside the event args.
            RaiseEvent ServersListAllCompleted(Me, New ServersListAllCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetTableName", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetTableName() As RalnezoGenericInformation()
        ' Parameterless operation, again using a zero-element argument array.
        Dim results() As Object = Me.Invoke("GetTableName", New Object(-1) {})
        ' The result is an array of RalnezoGenericInformation, the same element type GetColumnName
        ' returns.
        Return CType(results(0),RalnezoGenericInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetTableNameAsync()
        ' Forwards to the user-state overload with Nothing.
        Me.GetTableNameAsync(Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetTableNameAsync(ByVal userState As Object)
        ' Lazily sets the GetTableName completion delegate.
        If (Me.GetTableNameOperationCompleted Is Nothing) Then
            Me.GetTableNameOperationCompleted = AddressOf Me.OnGetTableNameOperationCompleted
        End If
        ' The argument array stays empty to match the parameterless synchronous signature.
        Me.InvokeAsync("GetTableName", New Object(-1) {}, Me.GetTableNameOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Bridges the asynchronous GetTableName completion to the GetTableNameCompleted event.
    ''' </summary>
    Private Sub OnGetTableNameOperationCompleted(ByVal arg As Object)
        ' Only continues when the event has at least one subscriber.
        If (Not (Me.GetTableNameCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error is non-Nothing when the call failed, and the results should not be trusted in
            ' that case.
            RaiseEvent GetTableNameCompleted(Me, New GetTableNameCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetColumnName", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetColumnName(ByVal strTblName As String) As RalnezoGenericInformation()
        ' The table name string is the only parameter and is sent as the strTblName element.
        Dim results() As Object = Me.Invoke("GetColumnName", New Object() {strTblName})
        ' Cast to RalnezoGenericInformation array; Nothing passes through unchanged.
        Return CType(results(0),RalnezoGenericInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetColumnNameAsync(ByVal strTblName As String)
        ' Starts GetColumnName asynchronously without user state.
        Me.GetColumnNameAsync(strTblName, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetColumnNameAsync(ByVal strTblName As String, ByVal userState As Object)
        ' Caches the GetColumnName callback on first use.
        If (Me.GetColumnNameOperationCompleted Is Nothing) Then
            Me.GetColumnNameOperationCompleted = AddressOf Me.OnGetColumnNameOperationCompleted
        End If
        ' strTblName is sent as the single argument, exactly as in the blocking call.
        Me.InvokeAsync("GetColumnName", New Object() {strTblName}, Me.GetColumnNameOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises GetColumnNameCompleted when the asynchronous call ends.
    ''' </summary>
    Private Sub OnGetColumnNameOperationCompleted(ByVal arg As Object)
        ' Avoids building event args when nobody listens.
        If (Not (Me.GetColumnNameCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The column list stays inside Results, alongside the error and cancellation details.
            RaiseEvent GetColumnNameCompleted(Me, New GetColumnNameCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetXmlData", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetXmlData(ByVal strTblName As String, ByVal strTblColumn As String, ByVal lLastN As Long, ByVal directoryPath As String, ByVal strSearchOption As String) As String
        ' Five arguments in fixed order: table, column, the Long lLastN, directory path and search
        ' option. lLastN is the only 64-bit value here and serializes as an XML long.
        Dim results() As Object = Me.Invoke("GetXmlData", New Object() {strTblName, strTblColumn, lLastN, directoryPath, strSearchOption})
        ' The service returns a single string, and a Nothing result stays Nothing after the cast.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetXmlDataAsync(ByVal strTblName As String, ByVal strTblColumn As String, ByVal lLastN As Long, ByVal directoryPath As String, ByVal strSearchOption As String)
        ' Supplies Nothing as user state to the six-argument overload.
        Me.GetXmlDataAsync(strTblName, strTblColumn, lLastN, directoryPath, strSearchOption, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetXmlDataAsync(ByVal strTblName As String, ByVal strTblColumn As String, ByVal lLastN As Long, ByVal directoryPath As String, ByVal strSearchOption As String, ByVal userState As Object)
        ' The GetXmlData delegate is created once per proxy instance.
        If (Me.GetXmlDataOperationCompleted Is Nothing) Then
            Me.GetXmlDataOperationCompleted = AddressOf Me.OnGetXmlDataOperationCompleted
        End If
        ' Starts the five-argument request asynchronously; the reply is delivered through
        ' OnGetXmlDataOperationCompleted.
        Me.InvokeAsync("GetXmlData", New Object() {strTblName, strTblColumn, lLastN, directoryPath, strSearchOption}, Me.GetXmlDataOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler producing GetXmlDataCompletedEventArgs.
    ''' </summary>
    Private Sub OnGetXmlDataOperationCompleted(ByVal arg As Object)
        ' Checks the event's backing field for subscribers first.
        If (Not (Me.GetXmlDataCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The returned string remains at Results index 0 inside the event args.
            RaiseEvent GetXmlDataCompleted(Me, New GetXmlDataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDataSetupRecordWithRange", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetDataSetupRecordWithRange(ByVal uID As Long, ByVal strDataPullName As String, ByVal strDatasourceIDs As String, ByVal datasetID As Long, ByVal startIndex As Integer, ByVal endIndex As Integer, ByVal iTransID As Integer, ByVal status As Integer) As DataSetupInformationRange
        ' Eight arguments in this order: two Longs (uID, datasetID) mixed with strings and
        ' Integers. startIndex and endIndex are sent as given, with no range check here.
        Dim results() As Object = Me.Invoke("GetDataSetupRecordWithRange", New Object() {uID, strDataPullName, strDatasourceIDs, datasetID, startIndex, endIndex, iTransID, status})
        ' The response deserializes into one DataSetupInformationRange object rather than an
        ' array.
        Return CType(results(0),DataSetupInformationRange)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetDataSetupRecordWithRangeAsync(ByVal uID As Long, ByVal strDataPullName As String, ByVal strDatasourceIDs As String, ByVal datasetID As Long, ByVal startIndex As Integer, ByVal endIndex As Integer, ByVal iTransID As Integer, ByVal status As Integer)
        ' Forwards all eight values plus Nothing as user state.
        Me.GetDataSetupRecordWithRangeAsync(uID, strDataPullName, strDatasourceIDs, datasetID, startIndex, endIndex, iTransID, status, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetDataSetupRecordWithRangeAsync(ByVal uID As Long, ByVal strDataPullName As String, ByVal strDatasourceIDs As String, ByVal datasetID As Long, ByVal startIndex As Integer, ByVal endIndex As Integer, ByVal iTransID As Integer, ByVal status As Integer, ByVal userState As Object)
        ' Lazily stores the GetDataSetupRecordWithRange callback.
        If (Me.GetDataSetupRecordWithRangeOperationCompleted Is Nothing) Then
            Me.GetDataSetupRecordWithRangeOperationCompleted = AddressOf Me.OnGetDataSetupRecordWithRangeOperationCompleted
        End If
        ' Argument order must stay identical to the blocking call, or values would bind to the
        ' wrong parameters.
        Me.InvokeAsync("GetDataSetupRecordWithRange", New Object() {uID, strDataPullName, strDatasourceIDs, datasetID, startIndex, endIndex, iTransID, status}, Me.GetDataSetupRecordWithRangeOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises GetDataSetupRecordWithRangeCompleted once the ranged request finishes.
    ''' </summary>
    Private Sub OnGetDataSetupRecordWithRangeOperationCompleted(ByVal arg As Object)
        ' Without a subscriber the outcome, including any error, is discarded.
        If (Not (Me.GetDataSetupRecordWithRangeCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' All four completion values are forwarded to the typed event args.
            RaiseEvent GetDataSetupRecordWithRangeCompleted(Me, New GetDataSetupRecordWithRangeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetAutopublishReportListWithRange", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetAutopublishReportListWithRange(ByVal uID As Long, ByVal DataSourceID As Long, ByVal PartID As Long, ByVal InspProgramID As Long, ByVal strSearch As String, ByVal IsUpdateStatusReports As Integer, ByVal startIndex As Integer, ByVal numberRecord As Integer, ByVal iActive As Integer, ByVal iLastRunResult As Integer) As AutopublishReportInformationRange
        ' Ten arguments; note that startIndex is paired with numberRecord, a count, unlike
        ' GetDataSetupRecordWithRange, which takes an end index.
        Dim results() As Object = Me.Invoke("GetAutopublishReportListWithRange", New Object() {uID, DataSourceID, PartID, InspProgramID, strSearch, IsUpdateStatusReports, startIndex, numberRecord, iActive, iLastRunResult})
        ' Returns a single AutopublishReportInformationRange object.
        Return CType(results(0),AutopublishReportInformationRange)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetAutopublishReportListWithRangeAsync(ByVal uID As Long, ByVal DataSourceID As Long, ByVal PartID As Long, ByVal InspProgramID As Long, ByVal strSearch As String, ByVal IsUpdateStatusReports As Integer, ByVal startIndex As Integer, ByVal numberRecord As Integer, ByVal iActive As Integer, ByVal iLastRunResult As Integer)
        ' Passes the ten filters and Nothing as user state to the full overload.
        Me.GetAutopublishReportListWithRangeAsync(uID, DataSourceID, PartID, InspProgramID, strSearch, IsUpdateStatusReports, startIndex, numberRecord, iActive, iLastRunResult, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetAutopublishReportListWithRangeAsync(ByVal uID As Long, ByVal DataSourceID As Long, ByVal PartID As Long, ByVal InspProgramID As Long, ByVal strSearch As String, ByVal IsUpdateStatusReports As Integer, ByVal startIndex As Integer, ByVal numberRecord As Integer, ByVal iActive As Integer, ByVal iLastRunResult As Integer, ByVal userState As Object)
        ' Creates the completion delegate on the first asynchronous use only.
        If (Me.GetAutopublishReportListWithRangeOperationCompleted Is Nothing) Then
            Me.GetAutopublishReportListWithRangeOperationCompleted = AddressOf Me.OnGetAutopublishReportListWithRangeOperationCompleted
        End If
        ' Sends the same ten values as the blocking method, in the same order.
        Me.InvokeAsync("GetAutopublishReportListWithRange", New Object() {uID, DataSourceID, PartID, InspProgramID, strSearch, IsUpdateStatusReports, startIndex, numberRecord, iActive, iLastRunResult}, Me.GetAutopublishReportListWithRangeOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for the autopublish report range request.
    ''' </summary>
    Private Sub OnGetAutopublishReportListWithRangeOperationCompleted(ByVal arg As Object)
        ' Only raises the event when a handler is attached.
        If (Not (Me.GetAutopublishReportListWithRangeCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the base class completion data in
            ' GetAutopublishReportListWithRangeCompletedEventArgs.
            RaiseEvent GetAutopublishReportListWithRangeCompleted(Me, New GetAutopublishReportListWithRangeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetQDMMessageList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetQDMMessageList(ByVal iGroupLevel As Integer, ByVal iGroupID As Integer) As QDMMessageInformation()
        ' Two Integers, group level then group ID, form the wrapped request.
        Dim results() As Object = Me.Invoke("GetQDMMessageList", New Object() {iGroupLevel, iGroupID})
        ' Returns an array of QDMMessageInformation; Nothing passes through unchanged.
        Return CType(results(0),QDMMessageInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetQDMMessageListAsync(ByVal iGroupLevel As Integer, ByVal iGroupID As Integer)
        ' Starts GetQDMMessageList with Nothing as user state.
        Me.GetQDMMessageListAsync(iGroupLevel, iGroupID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetQDMMessageListAsync(ByVal iGroupLevel As Integer, ByVal iGroupID As Integer, ByVal userState As Object)
        ' Caches the GetQDMMessageList delegate in its field.
        If (Me.GetQDMMessageListOperationCompleted Is Nothing) Then
            Me.GetQDMMessageListOperationCompleted = AddressOf Me.OnGetQDMMessageListOperationCompleted
        End If
        ' Asynchronous counterpart of the blocking call with the same two arguments.
        Me.InvokeAsync("GetQDMMessageList", New Object() {iGroupLevel, iGroupID}, Me.GetQDMMessageListOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Converts the asynchronous completion into the GetQDMMessageListCompleted event.
    ''' </summary>
    Private Sub OnGetQDMMessageListOperationCompleted(ByVal arg As Object)
        ' Returns early when no handler is subscribed.
        If (Not (Me.GetQDMMessageListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The message array stays in Results, with the error and cancellation flag alongside
            ' it.
            RaiseEvent GetQDMMessageListCompleted(Me, New GetQDMMessageListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetQDMMessageByFormKey", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetQDMMessageByFormKey(ByVal iGroupID As Integer, ByVal iModuleID As Integer, ByVal strFormKey As String) As QDMMessageInformation()
        ' Group ID, module ID and form key are sent in this order and select messages by form key.
        Dim results() As Object = Me.Invoke("GetQDMMessageByFormKey", New Object() {iGroupID, iModuleID, strFormKey})
        ' Also an array result, so more than one message can come back for a single form key.
        Return CType(results(0),QDMMessageInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetQDMMessageByFormKeyAsync(ByVal iGroupID As Integer, ByVal iModuleID As Integer, ByVal strFormKey As String)
        ' Forwards to the four-argument overload with no user state.
        Me.GetQDMMessageByFormKeyAsync(iGroupID, iModuleID, strFormKey, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetQDMMessageByFormKeyAsync(ByVal iGroupID As Integer, ByVal iModuleID As Integer, ByVal strFormKey As String, ByVal userState As Object)
        ' Lazily creates the delegate for GetQDMMessageByFormKey completions.
        If (Me.GetQDMMessageByFormKeyOperationCompleted Is Nothing) Then
            Me.GetQDMMessageByFormKeyOperationCompleted = AddressOf Me.OnGetQDMMessageByFormKeyOperationCompleted
        End If
        ' Same three arguments as the blocking call, plus the cached callback and user state.
        Me.InvokeAsync("GetQDMMessageByFormKey", New Object() {iGroupID, iModuleID, strFormKey}, Me.GetQDMMessageByFormKeyOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Handler raising GetQDMMessageByFormKeyCompleted.
    ''' </summary>
    Private Sub OnGetQDMMessageByFormKeyOperationCompleted(ByVal arg As Object)
        ' Skips event args construction when there are no listeners.
        If (Not (Me.GetQDMMessageByFormKeyCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Subscribers read the message array from the wrapped Results.
            RaiseEvent GetQDMMessageByFormKeyCompleted(Me, New GetQDMMessageByFormKeyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetQDMMessage", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SetQDMMessage(ByVal objInfo As QDMMessageInformation) As QDMMessageInformation
        ' Sends the whole message object and returns a QDMMessageInformation deserialized from the
        ' response, a new instance rather than the argument object.
        Dim results() As Object = Me.Invoke("SetQDMMessage", New Object() {objInfo})
        ' A single object, not an array, is expected at index 0.
        Return CType(results(0),QDMMessageInformation)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SetQDMMessageAsync(ByVal objInfo As QDMMessageInformation)
        ' Starts SetQDMMessage with Nothing as user state.
        Me.SetQDMMessageAsync(objInfo, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetQDMMessageAsync(ByVal objInfo As QDMMessageInformation, ByVal userState As Object)
        ' The SetQDMMessage callback is stored once and then reused.
        If (Me.SetQDMMessageOperationCompleted Is Nothing) Then
            Me.SetQDMMessageOperationCompleted = AddressOf Me.OnSetQDMMessageOperationCompleted
        End If
        ' The message object is serialized as the single wrapped parameter.
        Me.InvokeAsync("SetQDMMessage", New Object() {objInfo}, Me.SetQDMMessageOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for SetQDMMessage, raising SetQDMMessageCompleted.
    ''' </summary>
    Private Sub OnSetQDMMessageOperationCompleted(ByVal arg As Object)
        ' Backing field check; no subscriber means no event.
        If (Not (Me.SetQDMMessageCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The returned message object remains in Results for the event args to expose.
            RaiseEvent SetQDMMessageCompleted(Me, New SetQDMMessageCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetQDMMessageByMessID", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetQDMMessageByMessID(ByVal iMessID As Integer) As QDMMessageInformation
        ' Looks up one message by its Integer ID.
        Dim results() As Object = Me.Invoke("GetQDMMessageByMessID", New Object() {iMessID})
        ' Casts to a single QDMMessageInformation; a missing result stays Nothing.
        Return CType(results(0),QDMMessageInformation)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetQDMMessageByMessIDAsync(ByVal iMessID As Integer)
        ' Forwards with Nothing as user state.
        Me.GetQDMMessageByMessIDAsync(iMessID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetQDMMessageByMessIDAsync(ByVal iMessID As Integer, ByVal userState As Object)
        ' Creates the GetQDMMessageByMessID delegate on first use.
        If (Me.GetQDMMessageByMessIDOperationCompleted Is Nothing) Then
            Me.GetQDMMessageByMessIDOperationCompleted = AddressOf Me.OnGetQDMMessageByMessIDOperationCompleted
        End If
        ' Sends the message ID asynchronously; the reply reaches
        ' OnGetQDMMessageByMessIDOperationCompleted.
        Me.InvokeAsync("GetQDMMessageByMessID", New Object() {iMessID}, Me.GetQDMMessageByMessIDOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises GetQDMMessageByMessIDCompleted when the lookup finishes.
    ''' </summary>
    Private Sub OnGetQDMMessageByMessIDOperationCompleted(ByVal arg As Object)
        ' Does nothing if no handler is subscribed.
        If (Not (Me.GetQDMMessageByMessIDCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Forwards results, error, cancellation and user state unchanged.
            RaiseEvent GetQDMMessageByMessIDCompleted(Me, New GetQDMMessageByMessIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteQDMMessageByMessID", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DeleteQDMMessageByMessID(ByVal iMessID As Integer) As QDMMessageInformation
        ' Deletes by message ID and, unlike DeleteServersEntry, returns a QDMMessageInformation
        ' object rather than a Boolean.
        Dim results() As Object = Me.Invoke("DeleteQDMMessageByMessID", New Object() {iMessID})
        ' The returned object is cast from index 0 as with the other message calls.
        Return CType(results(0),QDMMessageInformation)
    End Function
    
    '''<remarks/>
    Public Overloads Sub DeleteQDMMessageByMessIDAsync(ByVal iMessID As Integer)
        ' Starts the delete asynchronously with Nothing as user state.
        Me.DeleteQDMMessageByMessIDAsync(iMessID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeleteQDMMessageByMessIDAsync(ByVal iMessID As Integer, ByVal userState As Object)
        ' Caches the completion delegate for DeleteQDMMessageByMessID.
        If (Me.DeleteQDMMessageByMessIDOperationCompleted Is Nothing) Then
            Me.DeleteQDMMessageByMessIDOperationCompleted = AddressOf Me.OnDeleteQDMMessageByMessIDOperationCompleted
        End If
        ' The message ID is the only argument, matching the blocking signature.
        Me.InvokeAsync("DeleteQDMMessageByMessID", New Object() {iMessID}, Me.DeleteQDMMessageByMessIDOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Turns the asynchronous delete completion into DeleteQDMMessageByMessIDCompleted.
    ''' </summary>
    Private Sub OnDeleteQDMMessageByMessIDOperationCompleted(ByVal arg As Object)
        ' Event args are only created when a handler exists.
        If (Not (Me.DeleteQDMMessageByMessIDCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The returned message object and any error reach subscribers through these event
            ' args.
            RaiseEvent DeleteQDMMessageByMessIDCompleted(Me, New DeleteQDMMessageByMessIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateQDMMessage", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdateQDMMessage(ByVal objInfo As QDMMessageInformation) As QDMMessageInformation
        ' Sends the edited message object and returns the QDMMessageInformation carried in the
        ' response.
        Dim results() As Object = Me.Invoke("UpdateQDMMessage", New Object() {objInfo})
        ' Single-object cast; Nothing stays Nothing.
        Return CType(results(0),QDMMessageInformation)
    End Function
    
    '''<remarks/>
    Public Overloads Sub UpdateQDMMessageAsync(ByVal objInfo As QDMMessageInformation)
        ' Forwards to the full overload with Nothing as user state.
        Me.UpdateQDMMessageAsync(objInfo, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UpdateQDMMessageAsync(ByVal objInfo As QDMMessageInformation, ByVal userState As Object)
        ' Assigns OnUpdateQDMMessageOperationCompleted to the delegate field only when it is still
        ' Nothing.
        If (Me.UpdateQDMMessageOperationCompleted Is Nothing) Then
            Me.UpdateQDMMessageOperationCompleted = AddressOf Me.OnUpdateQDMMessageOperationCompleted
        End If
        ' Starts the update without blocking; the stored delegate receives the completion.
        Me.InvokeAsync("UpdateQDMMessage", New Object() {objInfo}, Me.UpdateQDMMessageOperationCompleted, userState)
    End Sub
    
End Class
