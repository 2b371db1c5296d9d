' Wraps the remote web service's token-count, template, document, part, program and part-search
' operations as typed methods on a SOAP client. Every operation gets a blocking function that
' calls Invoke and casts the first result to the declared type. It also gets two Async overloads
' that start the same call through InvokeAsync and return at once. When the call finishes, the
' matching private On...OperationCompleted handler wraps the raw InvokeCompletedEventArgs in a
' typed args object and raises the operation's Completed event. Each operation keeps its own
' completion delegate field, created on first use. Callers must attach a Completed handler before
' calling an Async method, or the result is silently dropped.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class TelvinoInterface
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' The attribute sets the SOAPAction header, puts the request and response elements in the
    ''' given namespace, and uses wrapped document/literal style. With this style the parameters are
    ''' sent inside one element named after the operation. Parameter names become child element
    ''' names, so renaming a parameter changes what goes over the wire.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetNoOfTokens", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetNoOfTokens() As LicenseInformation
        ' Invoke finds this method by the name in the string and reads its attribute, so the
        ' string must match the method's own name. The zero-length array means the request body
        ' carries no arguments. The call blocks until the response arrives, and a SOAP fault from
        ' the service is thrown as an exception.
        Dim results() As Object = Me.Invoke("GetNoOfTokens", New Object(-1) {})
        ' With a wrapped response, the array holds the return value at index 0, followed by any
        ' out parameters. None are declared here, so only index 0 is read.
        Return CType(results(0),LicenseInformation)
    End Function
    
    ''' <summary>
    ''' Passing Nothing as the state means this call cannot be told apart from others in the
    ''' completed event, or singled out with CancelAsync.
    ''' </summary>
    Public Overloads Sub GetNoOfTokensAsync()
        Me.GetNoOfTokensAsync(Nothing)
    End Sub
    
    ''' <summary>
    ''' The state object comes back unchanged in the completed event args, so a caller can use it to
    ''' match results to requests when several calls are pending.
    ''' </summary>
    Public Overloads Sub GetNoOfTokensAsync(ByVal userState As Object)
        ' The delegate is built only on the first async call and then reused by later calls, so it
        ' is never rebuilt for every request.
        If (Me.GetNoOfTokensOperationCompleted Is Nothing) Then
            Me.GetNoOfTokensOperationCompleted = AddressOf Me.OnGetNoOfTokensOperationCompleted
        End If
        ' InvokeAsync captures the caller's synchronization context and posts completion back to
        ' it, so UI callers get the event on their own thread. The operation name must match the
        ' synchronous method so the same SOAP metadata is used.
        Me.InvokeAsync("GetNoOfTokens", New Object(-1) {}, Me.GetNoOfTokensOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' The arg is always the InvokeCompletedEventArgs that the base class hands to the
    ''' SendOrPostCallback, which is why the unchecked CType is valid.
    ''' </summary>
    Private Sub OnGetNoOfTokensOperationCompleted(ByVal arg As Object)
        ' GetNoOfTokensCompletedEvent is the hidden backing field Visual Basic creates for the
        ' GetNoOfTokensCompleted event. It is Nothing while no handler is attached, so this check
        ' skips building the args object when nobody listens.
        If (Not (Me.GetNoOfTokensCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState pass through unchanged, so a failed or
            ' cancelled call still raises the event, with Error or Cancelled set.
            RaiseEvent GetNoOfTokensCompleted(Me, New GetNoOfTokensCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The attribute's SOAPAction and wrapper element both use the same operation name that the
    ''' Invoke call below passes in.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetNoOfTokensByGroupLevel", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetNoOfTokensByGroupLevel(ByVal iGroupID As Integer, ByVal iLevelID As Integer) As Integer
        ' Arguments are serialized by position and matched to iGroupID and iLevelID, so the array
        ' order must follow the parameter list.
        Dim results() As Object = Me.Invoke("GetNoOfTokensByGroupLevel", New Object() {iGroupID, iLevelID})
        ' Under Visual Basic rules, CType of Nothing to Integer gives 0, so a missing value would
        ' read as zero rather than failing.
        Return CType(results(0),Integer)
    End Function
    
    ''' <summary>
    ''' Forwards to the stateful overload with Nothing, the same pattern used by every state-free
    ''' Async overload in this class.
    ''' </summary>
    Public Overloads Sub GetNoOfTokensByGroupLevelAsync(ByVal iGroupID As Integer, ByVal iLevelID As Integer)
        Me.GetNoOfTokensByGroupLevelAsync(iGroupID, iLevelID, Nothing)
    End Sub
    
    ''' <summary>
    ''' Both integers are boxed into the argument array at call time. Changing them after this call
    ''' returns does not affect the request.
    ''' </summary>
    Public Overloads Sub GetNoOfTokensByGroupLevelAsync(ByVal iGroupID As Integer, ByVal iLevelID As Integer, ByVal userState As Object)
        ' The same lazy, one-time delegate setup is used as for the token count, but with this
        ' operation's own field, so handlers for different operations never cross.
        If (Me.GetNoOfTokensByGroupLevelOperationCompleted Is Nothing) Then
            Me.GetNoOfTokensByGroupLevelOperationCompleted = AddressOf Me.OnGetNoOfTokensByGroupLevelOperationCompleted
        End If
        Me.InvokeAsync("GetNoOfTokensByGroupLevel", New Object() {iGroupID, iLevelID}, Me.GetNoOfTokensByGroupLevelOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises GetNoOfTokensByGroupLevelCompleted with typed args built from the raw completion
    ''' data. The event is raised only when its backing field shows at least one subscriber.
    ''' </summary>
    Private Sub OnGetNoOfTokensByGroupLevelOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetNoOfTokensByGroupLevelCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetNoOfTokensByGroupLevelCompleted(Me, New GetNoOfTokensByGroupLevelCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' This takes the same group and level inputs as GetNoOfTokensByGroupLevel but maps to a
    ''' separate server operation, so the two calls are not interchangeable.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetNoOfTokensUsedByGroupLevel", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetNoOfTokensUsedByGroupLevel(ByVal iGroupID As Integer, ByVal iLevelID As Integer) As Integer
        ' The two ids travel as two child elements of the wrapper, in declaration order: group
        ' first, then level.
        Dim results() As Object = Me.Invoke("GetNoOfTokensUsedByGroupLevel", New Object() {iGroupID, iLevelID})
        ' As with the other Integer results, a missing value would become 0 under CType rather
        ' than raising an error.
        Return CType(results(0),Integer)
    End Function
    
    Public Overloads Sub GetNoOfTokensUsedByGroupLevelAsync(ByVal iGroupID As Integer, ByVal iLevelID As Integer)
        Me.GetNoOfTokensUsedByGroupLevelAsync(iGroupID, iLevelID, Nothing)
    End Sub
    
    ''' <summary>
    ''' userState is handed to InvokeAsync untouched and surfaces again as UserState on
    ''' GetNoOfTokensUsedByGroupLevelCompletedEventArgs.
    ''' </summary>
    Public Overloads Sub GetNoOfTokensUsedByGroupLevelAsync(ByVal iGroupID As Integer, ByVal iLevelID As Integer, ByVal userState As Object)
        If (Me.GetNoOfTokensUsedByGroupLevelOperationCompleted Is Nothing) Then
            Me.GetNoOfTokensUsedByGroupLevelOperationCompleted = AddressOf Me.OnGetNoOfTokensUsedByGroupLevelOperationCompleted
        End If
        Me.InvokeAsync("GetNoOfTokensUsedByGroupLevel", New Object() {iGroupID, iLevelID}, Me.GetNoOfTokensUsedByGroupLevelOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' This runs once per finished GetNoOfTokensUsedByGroupLevel call, whether it succeeded, failed
    ''' or was cancelled.
    ''' </summary>
    Private Sub OnGetNoOfTokensUsedByGroupLevelOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetNoOfTokensUsedByGroupLevelCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetNoOfTokensUsedByGroupLevelCompleted(Me, New GetNoOfTokensUsedByGroupLevelCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Returns a Date rather than a count, even though it is keyed by the same group and level pair
    ''' as the two operations above.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetLastUpdatedTokens", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetLastUpdatedTokens(ByVal iGroupID As Integer, ByVal iLevelID As Integer) As Date
        Dim results() As Object = Me.Invoke("GetLastUpdatedTokens", New Object() {iGroupID, iLevelID})
        ' CType of Nothing to Date yields Date.MinValue in Visual Basic, so a caller checking for
        ' "no value" would see that date.
        Return CType(results(0),Date)
    End Function
    
    Public Overloads Sub GetLastUpdatedTokensAsync(ByVal iGroupID As Integer, ByVal iLevelID As Integer)
        Me.GetLastUpdatedTokensAsync(iGroupID, iLevelID, Nothing)
    End Sub
    
    ''' <summary>
    ''' The pattern matches the other Async overloads: build the delegate once, then queue the call
    ''' with the caller's state.
    ''' </summary>
    Public Overloads Sub GetLastUpdatedTokensAsync(ByVal iGroupID As Integer, ByVal iLevelID As Integer, ByVal userState As Object)
        If (Me.GetLastUpdatedTokensOperationCompleted Is Nothing) Then
            Me.GetLastUpdatedTokensOperationCompleted = AddressOf Me.OnGetLastUpdatedTokensOperationCompleted
        End If
        Me.InvokeAsync("GetLastUpdatedTokens", New Object() {iGroupID, iLevelID}, Me.GetLastUpdatedTokensOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' The typed args wrap the raw results array. Reading the Date is done through
    ''' GetLastUpdatedTokensCompletedEventArgs, not here.
    ''' </summary>
    Private Sub OnGetLastUpdatedTokensOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetLastUpdatedTokensCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetLastUpdatedTokensCompleted(Me, New GetLastUpdatedTokensCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Templateid is a 64-bit Long, so the request carries a long value. A caller holding an
    ''' Integer id widens it implicitly.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetTemplateUpdateRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetTemplateUpdateRecord(ByVal Templateid As Long) As TemplateInformation
        ' A single-element argument array holds the id, and that element maps to the one
        ' Templateid child element.
        Dim results() As Object = Me.Invoke("GetTemplateUpdateRecord", New Object() {Templateid})
        ' The returned TemplateInformation is built from the response XML, so it is a new object,
        ' not one the caller already holds.
        Return CType(results(0),TemplateInformation)
    End Function
    
    ''' <summary>
    ''' A state-free convenience overload that delegates with Nothing as the state.
    ''' </summary>
    Public Overloads Sub GetTemplateUpdateRecordAsync(ByVal Templateid As Long)
        Me.GetTemplateUpdateRecordAsync(Templateid, Nothing)
    End Sub
    
    ''' <summary>
    ''' Issues GetTemplateUpdateRecord asynchronously. The result reaches subscribers of
    ''' GetTemplateUpdateRecordCompleted once the handler below runs.
    ''' </summary>
    Public Overloads Sub GetTemplateUpdateRecordAsync(ByVal Templateid As Long, ByVal userState As Object)
        If (Me.GetTemplateUpdateRecordOperationCompleted Is Nothing) Then
            Me.GetTemplateUpdateRecordOperationCompleted = AddressOf Me.OnGetTemplateUpdateRecordOperationCompleted
        End If
        Me.InvokeAsync("GetTemplateUpdateRecord", New Object() {Templateid}, Me.GetTemplateUpdateRecordOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Forwards completion data to GetTemplateUpdateRecordCompleted only when that event has a
    ''' handler attached.
    ''' </summary>
    Private Sub OnGetTemplateUpdateRecordOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetTemplateUpdateRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetTemplateUpdateRecordCompleted(Me, New GetTemplateUpdateRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The whole TemplateInformation object is serialized into the request body as the single
    ''' wrapped parameter.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateTemplateUpdateRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdateTemplateUpdateRecord(ByVal objTemplateInformation As TemplateInformation) As TemplateInformation
        ' Serialization reads objTemplateInformation but does not write back to it, so changes
        ' made by the service appear only in the returned object.
        Dim results() As Object = Me.Invoke("UpdateTemplateUpdateRecord", New Object() {objTemplateInformation})
        ' Callers that need the server's view of the record should keep this return value instead
        ' of the instance they passed in.
        Return CType(results(0),TemplateInformation)
    End Function
    
    Public Overloads Sub UpdateTemplateUpdateRecordAsync(ByVal objTemplateInformation As TemplateInformation)
        Me.UpdateTemplateUpdateRecordAsync(objTemplateInformation, Nothing)
    End Sub
    
    ''' <summary>
    ''' The object is captured in the argument array now but serialized later, when the request is
    ''' sent. Changing it before the call completes may affect what is sent.
    ''' </summary>
    Public Overloads Sub UpdateTemplateUpdateRecordAsync(ByVal objTemplateInformation As TemplateInformation, ByVal userState As Object)
        If (Me.UpdateTemplateUpdateRecordOperationCompleted Is Nothing) Then
            Me.UpdateTemplateUpdateRecordOperationCompleted = AddressOf Me.OnUpdateTemplateUpdateRecordOperationCompleted
        End If
        Me.InvokeAsync("UpdateTemplateUpdateRecord", New Object() {objTemplateInformation}, Me.UpdateTemplateUpdateRecordOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Builds UpdateTemplateUpdateRecordCompletedEventArgs from the raw completion data and raises
    ''' the event for any subscribers.
    ''' </summary>
    Private Sub OnUpdateTemplateUpdateRecordOperationCompleted(ByVal arg As Object)
        If (Not (Me.UpdateTemplateUpdateRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent UpdateTemplateUpdateRecordCompleted(Me, New UpdateTemplateUpdateRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The operation name is spelled "Reocrd" in both the SOAPAction and the Invoke string. It must
    ''' stay identical to the service's name, or the call will no longer match the server.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateDocumentReocrd", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdateDocumentReocrd(ByVal lDocumentID As Long, ByVal strShareLevel As String, ByVal strReportType As String) As TemplateInformation
        ' Three arguments in fixed order: the Long document id, then the share level and report
        ' type strings.
        Dim results() As Object = Me.Invoke("UpdateDocumentReocrd", New Object() {lDocumentID, strShareLevel, strReportType})
        ' Although the method updates a document, the response is read as TemplateInformation, the
        ' same type the template operations return.
        Return CType(results(0),TemplateInformation)
    End Function
    
    ''' <summary>
    ''' Delegates to the four-argument overload with Nothing as the state, keeping the three inputs
    ''' in the same order.
    ''' </summary>
    Public Overloads Sub UpdateDocumentReocrdAsync(ByVal lDocumentID As Long, ByVal strShareLevel As String, ByVal strReportType As String)
        Me.UpdateDocumentReocrdAsync(lDocumentID, strShareLevel, strReportType, Nothing)
    End Sub
    
    ''' <summary>
    ''' This follows the same lazy delegate setup and InvokeAsync call as the other operations, with
    ''' the three document inputs boxed into the argument array.
    ''' </summary>
    Public Overloads Sub UpdateDocumentReocrdAsync(ByVal lDocumentID As Long, ByVal strShareLevel As String, ByVal strReportType As String, ByVal userState As Object)
        If (Me.UpdateDocumentReocrdOperationCompleted Is Nothing) Then
            Me.UpdateDocumentReocrdOperationCompleted = AddressOf Me.OnUpdateDocumentReocrdOperationCompleted
        End If
        Me.InvokeAsync("UpdateDocumentReocrd", New Object() {lDocumentID, strShareLevel, strReportType}, Me.UpdateDocumentReocrdOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises UpdateDocumentReocrdCompleted with typed args only when a handler is subscribed.
    ''' </summary>
    Private Sub OnUpdateDocumentReocrdOperationCompleted(ByVal arg As Object)
        If (Not (Me.UpdateDocumentReocrdCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent UpdateDocumentReocrdCompleted(Me, New UpdateDocumentReocrdCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Fetches one part by its Long id. The response is deserialized into a single PartInformation.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetPartUpdateRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetPartUpdateRecord(ByVal Partid As Long) As PartInformation
        Dim results() As Object = Me.Invoke("GetPartUpdateRecord", New Object() {Partid})
        ' If the response carried no element, CType of Nothing to a class yields Nothing, so
        ' callers should allow for a Nothing result.
        Return CType(results(0),PartInformation)
    End Function
    
    Public Overloads Sub GetPartUpdateRecordAsync(ByVal Partid As Long)
        Me.GetPartUpdateRecordAsync(Partid, Nothing)
    End Sub
    
    ''' <summary>
    ''' Queues GetPartUpdateRecord with the caller's state. The reply arrives through
    ''' GetPartUpdateRecordCompleted.
    ''' </summary>
    Public Overloads Sub GetPartUpdateRecordAsync(ByVal Partid As Long, ByVal userState As Object)
        If (Me.GetPartUpdateRecordOperationCompleted Is Nothing) Then
            Me.GetPartUpdateRecordOperationCompleted = AddressOf Me.OnGetPartUpdateRecordOperationCompleted
        End If
        Me.InvokeAsync("GetPartUpdateRecord", New Object() {Partid}, Me.GetPartUpdateRecordOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Forwards GetPartUpdateRecord completion data to subscribers through the typed args.
    ''' </summary>
    Private Sub OnGetPartUpdateRecordOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetPartUpdateRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetPartUpdateRecordCompleted(Me, New GetPartUpdateRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' It takes the same single Long input as GetPartUpdateRecord but returns an array of
    ''' PartInformation rather than one record.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetPartListByPartId", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetPartListByPartId(ByVal Partid As Long) As PartInformation()
        Dim results() As Object = Me.Invoke("GetPartListByPartId", New Object() {Partid})
        ' The cast is to an array type, so the response's list element is turned into a
        ' PartInformation array in response order.
        Return CType(results(0),PartInformation())
    End Function
    
    Public Overloads Sub GetPartListByPartIdAsync(ByVal Partid As Long)
        Me.GetPartListByPartIdAsync(Partid, Nothing)
    End Sub
    
    ''' <summary>
    ''' Starts GetPartListByPartId asynchronously. The array result is exposed through
    ''' GetPartListByPartIdCompletedEventArgs.
    ''' </summary>
    Public Overloads Sub GetPartListByPartIdAsync(ByVal Partid As Long, ByVal userState As Object)
        If (Me.GetPartListByPartIdOperationCompleted Is Nothing) Then
            Me.GetPartListByPartIdOperationCompleted = AddressOf Me.OnGetPartListByPartIdOperationCompleted
        End If
        Me.InvokeAsync("GetPartListByPartId", New Object() {Partid}, Me.GetPartListByPartIdOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises GetPartListByPartIdCompleted with the wrapped results array when anyone is listening.
    ''' </summary>
    Private Sub OnGetPartListByPartIdOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetPartListByPartIdCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetPartListByPartIdCompleted(Me, New GetPartListByPartIdCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends a full PartInformation and receives a PartInformation back, the same round-trip shape
    ''' as UpdateTemplateUpdateRecord.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdatePartRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdatePartRecord(ByVal objPartInfo As PartInformation) As PartInformation
        ' The argument is serialized one way. Values set by the server reach the caller only
        ' through the return value.
        Dim results() As Object = Me.Invoke("UpdatePartRecord", New Object() {objPartInfo})
        Return CType(results(0),PartInformation)
    End Function
    
    Public Overloads Sub UpdatePartRecordAsync(ByVal objPartInfo As PartInformation)
        Me.UpdatePartRecordAsync(objPartInfo, Nothing)
    End Sub
    
    ''' <summary>
    ''' The delegate field for this operation is filled once and reused for every later
    ''' UpdatePartRecordAsync call.
    ''' </summary>
    Public Overloads Sub UpdatePartRecordAsync(ByVal objPartInfo As PartInformation, ByVal userState As Object)
        If (Me.UpdatePartRecordOperationCompleted Is Nothing) Then
            Me.UpdatePartRecordOperationCompleted = AddressOf Me.OnUpdatePartRecordOperationCompleted
        End If
        Me.InvokeAsync("UpdatePartRecord", New Object() {objPartInfo}, Me.UpdatePartRecordOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises UpdatePartRecordCompleted with typed args carrying the result, any error, the cancel
    ''' flag and the caller's state.
    ''' </summary>
    Private Sub OnUpdatePartRecordOperationCompleted(ByVal arg As Object)
        If (Not (Me.UpdatePartRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent UpdatePartRecordCompleted(Me, New UpdatePartRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Looks up one program record by a Long id and returns it as a ProgramInformation.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetProgramUpdateRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetProgramUpdateRecord(ByVal Programid As Long) As ProgramInformation
        ' A single-element argument array carries Programid under its own parameter name in the
        ' wrapped request.
        Dim results() As Object = Me.Invoke("GetProgramUpdateRecord", New Object() {Programid})
        Return CType(results(0),ProgramInformation)
    End Function
    
    Public Overloads Sub GetProgramUpdateRecordAsync(ByVal Programid As Long)
        Me.GetProgramUpdateRecordAsync(Programid, Nothing)
    End Sub
    
    ''' <summary>
    ''' Starts GetProgramUpdateRecord asynchronously and hands userState through to the completed
    ''' event.
    ''' </summary>
    Public Overloads Sub GetProgramUpdateRecordAsync(ByVal Programid As Long, ByVal userState As Object)
        If (Me.GetProgramUpdateRecordOperationCompleted Is Nothing) Then
            Me.GetProgramUpdateRecordOperationCompleted = AddressOf Me.OnGetProgramUpdateRecordOperationCompleted
        End If
        Me.InvokeAsync("GetProgramUpdateRecord", New Object() {Programid}, Me.GetProgramUpdateRecordOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises GetProgramUpdateRecordCompleted only when the backing field shows a subscriber.
    ''' </summary>
    Private Sub OnGetProgramUpdateRecordOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetProgramUpdateRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetProgramUpdateRecordCompleted(Me, New GetProgramUpdateRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends a ProgramInformation and returns the service's resulting ProgramInformation as a
    ''' separate, newly deserialized object.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateProgramRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdateProgramRecord(ByVal objProgramInfo As ProgramInformation) As ProgramInformation
        Dim results() As Object = Me.Invoke("UpdateProgramRecord", New Object() {objProgramInfo})
        Return CType(results(0),ProgramInformation)
    End Function
    
    Public Overloads Sub UpdateProgramRecordAsync(ByVal objProgramInfo As ProgramInformation)
        Me.UpdateProgramRecordAsync(objProgramInfo, Nothing)
    End Sub
    
    ''' <summary>
    ''' Uses the same lazy delegate setup as the other update calls. The program object is
    ''' serialized when the request is sent.
    ''' </summary>
    Public Overloads Sub UpdateProgramRecordAsync(ByVal objProgramInfo As ProgramInformation, ByVal userState As Object)
        If (Me.UpdateProgramRecordOperationCompleted Is Nothing) Then
            Me.UpdateProgramRecordOperationCompleted = AddressOf Me.OnUpdateProgramRecordOperationCompleted
        End If
        Me.InvokeAsync("UpdateProgramRecord", New Object() {objProgramInfo}, Me.UpdateProgramRecordOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Turns the raw completion of UpdateProgramRecord into typed args and raises the event.
    ''' </summary>
    Private Sub OnUpdateProgramRecordOperationCompleted(ByVal arg As Object)
        If (Not (Me.UpdateProgramRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent UpdateProgramRecordCompleted(Me, New UpdateProgramRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' This takes two Long inputs, a part id and a dataset id, sent in that order, and returns one
    ''' PartSearchInformation.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetPartSearchRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetPartSearchRecord(ByVal Partid As Long, ByVal Datasetid As Long) As PartSearchInformation
        ' Swapping Partid and Datasetid in this array would send each value under the other's
        ' element name.
        Dim results() As Object = Me.Invoke("GetPartSearchRecord", New Object() {Partid, Datasetid})
        Return CType(results(0),PartSearchInformation)
    End Function
    
    Public Overloads Sub GetPartSearchRecordAsync(ByVal Partid As Long, ByVal Datasetid As Long)
        Me.GetPartSearchRecordAsync(Partid, Datasetid, Nothing)
    End Sub
    
    ''' <summary>
    ''' Both Long ids and the state are passed to InvokeAsync. The result comes back through
    ''' GetPartSearchRecordCompleted.
    ''' </summary>
    Public Overloads Sub GetPartSearchRecordAsync(ByVal Partid As Long, ByVal Datasetid As Long, ByVal userState As Object)
        If (Me.GetPartSearchRecordOperationCompleted Is Nothing) Then
            Me.GetPartSearchRecordOperationCompleted = AddressOf Me.OnGetPartSearchRecordOperationCompleted
        End If
        Me.InvokeAsync("GetPartSearchRecord", New Object() {Partid, Datasetid}, Me.GetPartSearchRecordOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises GetPartSearchRecordCompleted with typed args when a handler is attached.
    ''' </summary>
    Private Sub OnGetPartSearchRecordOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetPartSearchRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetPartSearchRecordCompleted(Me, New GetPartSearchRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Here Partid is a String, unlike the Long part ids elsewhere in this class. Together with the
    ''' user, data source, partial-match and area inputs, it forms the five-argument search
    ''' signature shared with the next two operations.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetPartSearchListRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetPartSearchListRecord(ByVal Partid As String, ByVal wUserID As Long, ByVal DataSourceID As Long, ByVal partialPartID As Integer, ByVal iAreaID As Integer) As PartSearchInformation()
        ' The five values are sent in declaration order. partialPartID and iAreaID are Integers,
        ' while wUserID and DataSourceID are Longs.
        Dim results() As Object = Me.Invoke("GetPartSearchListRecord", New Object() {Partid, wUserID, DataSourceID, partialPartID, iAreaID})
        ' The result is an array of PartSearchInformation. A Nothing result stays Nothing through
        ' CType.
        Return CType(results(0),PartSearchInformation())
    End Function
    
    Public Overloads Sub GetPartSearchListRecordAsync(ByVal Partid As String, ByVal wUserID As Long, ByVal DataSourceID As Long, ByVal partialPartID As Integer, ByVal iAreaID As Integer)
        Me.GetPartSearchListRecordAsync(Partid, wUserID, DataSourceID, partialPartID, iAreaID, Nothing)
    End Sub
    
    ''' <summary>
    ''' Starts the five-argument search asynchronously. All inputs are boxed at call time in the
    ''' same order as the synchronous call.
    ''' </summary>
    Public Overloads Sub GetPartSearchListRecordAsync(ByVal Partid As String, ByVal wUserID As Long, ByVal DataSourceID As Long, ByVal partialPartID As Integer, ByVal iAreaID As Integer, ByVal userState As Object)
        If (Me.GetPartSearchListRecordOperationCompleted Is Nothing) Then
            Me.GetPartSearchListRecordOperationCompleted = AddressOf Me.OnGetPartSearchListRecordOperationCompleted
        End If
        Me.InvokeAsync("GetPartSearchListRecord", New Object() {Partid, wUserID, DataSourceID, partialPartID, iAreaID}, Me.GetPartSearchListRecordOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises GetPartSearchListRecordCompleted with the wrapped results for any subscribers.
    ''' </summary>
    Private Sub OnGetPartSearchListRecordOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetPartSearchListRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetPartSearchListRecordCompleted(Me, New GetPartSearchListRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Its signature and return type are identical to GetPartSearchListRecord, but it calls a
    ''' separately named server operation with its own SOAPAction.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetPartSearchListRecordTopN", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetPartSearchListRecordTopN(ByVal Partid As String, ByVal wUserID As Long, ByVal DataSourceID As Long, ByVal partialPartID As Integer, ByVal iAreaID As Integer) As PartSearchInformation()
        ' The arguments are the same five values, in the same order, as the unlimited search. Only
        ' the operation name differs.
        Dim results() As Object = Me.Invoke("GetPartSearchListRecordTopN", New Object() {Partid, wUserID, DataSourceID, partialPartID, iAreaID})
        Return CType(results(0),PartSearchInformation())
    End Function
    
    Public Overloads Sub GetPartSearchListRecordTopNAsync(ByVal Partid As String, ByVal wUserID As Long, ByVal DataSourceID As Long, ByVal partialPartID As Integer, ByVal iAreaID As Integer)
        Me.GetPartSearchListRecordTopNAsync(Partid, wUserID, DataSourceID, partialPartID, iAreaID, Nothing)
    End Sub
    
    ''' <summary>
    ''' Uses its own delegate field, so the unlimited and TopN searches can be pending at the same
    ''' time without sharing a completion path.
    ''' </summary>
    Public Overloads Sub GetPartSearchListRecordTopNAsync(ByVal Partid As String, ByVal wUserID As Long, ByVal DataSourceID As Long, ByVal partialPartID As Integer, ByVal iAreaID As Integer, ByVal userState As Object)
        If (Me.GetPartSearchListRecordTopNOperationCompleted Is Nothing) Then
            Me.GetPartSearchListRecordTopNOperationCompleted = AddressOf Me.OnGetPartSearchListRecordTopNOperationCompleted
        End If
        Me.InvokeAsync("GetPartSearchListRecordTopN", New Object() {Partid, wUserID, DataSourceID, partialPartID, iAreaID}, Me.GetPartSearchListRecordTopNOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises GetPartSearchListRecordTopNCompleted with typed args when a handler exists.
    ''' </summary>
    Private Sub OnGetPartSearchListRecordTopNOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetPartSearchListRecordTopNCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetPartSearchListRecordTopNCompleted(Me, New GetPartSearchListRecordTopNCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Takes the same five search inputs as the list operations but returns a Long count. Callers
    ''' can ask for a count and a list with identical arguments.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetPartSearchListCount", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetPartSearchListCount(ByVal Partid As String, ByVal wUserID As Long, ByVal DataSourceID As Long, ByVal partialPartID As Integer, ByVal iAreaID As Integer) As Long
        Dim results() As Object = Me.Invoke("GetPartSearchListCount", New Object() {Partid, wUserID, DataSourceID, partialPartID, iAreaID})
        ' CType of Nothing to Long gives 0, so a missing count value would read as zero.
        Return CType(results(0),Long)
    End Function
    
    ''' <summary>
    ''' Forwards the five search inputs with Nothing as the state.
    ''' </summary>
    Public Overloads Sub GetPartSearchListCountAsync(ByVal Partid As String, ByVal wUserID As Long, ByVal DataSourceID As Long, ByVal partialPartID As Integer, ByVal iAreaID As Integer)
        Me.GetPartSearchListCountAsync(Partid, wUserID, DataSourceID, partialPartID, iAreaID, Nothing)
    End Sub
    
    ''' <summary>
    ''' Sets the GetPartSearchListCount completion delegate on first use, then queues the call.
    ''' OnGetPartSearchListCountOperationCompleted receives the result when it finishes.
    ''' </summary>
    Public Overloads Sub GetPartSearchListCountAsync(ByVal Partid As String, ByVal wUserID As Long, ByVal DataSourceID As Long, ByVal partialPartID As Integer, ByVal iAreaID As Integer, ByVal userState As Object)
        If (Me.GetPartSearchListCountOperationCompleted Is Nothing) Then
            Me.GetPartSearchListCountOperationCompleted = AddressOf Me.OnGetPartSearchListCountOperationCompleted
        End If
        Me.InvokeAsync("GetPartSearchListCount", New Object() {Partid, wUserID, DataSourceID, partialPartID, iAreaID}, Me.GetPartSearchListCountOperationCompleted, userState)
    End Sub
    
End Class
