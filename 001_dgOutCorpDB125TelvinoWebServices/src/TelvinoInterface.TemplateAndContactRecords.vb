' Client-side proxy calls for template, data-setup and contact records on a SOAP web service,
' built on SoapHttpClientProtocol. Each remote operation appears in up to three forms: a blocking
' function that calls Invoke and casts the first result, a pair of Async overloads that start the
' same call through InvokeAsync, and a private completion handler that turns the framework's
' InvokeCompletedEventArgs into the operation's own completed event. The async path shares state
' with the rest of the partial class through per-operation callback fields, filled on first use,
' and the compiler-generated backing fields of the Completed events. Each remote call is
' identified by the method-name string passed to Invoke or InvokeAsync, so that string and the
' argument order must match the SOAP method declared on the matching synchronous function.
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
    ''' Runs when an asynchronous GetTemplateRecord call finishes and republishes the outcome as the
    ''' GetTemplateRecordCompleted event, carrying results, error, cancel flag and caller state
    ''' unchanged.
    ''' </summary>
    Private Sub OnGetTemplateRecordOperationCompleted(ByVal arg As Object)
        ' GetTemplateRecordCompletedEvent is the backing delegate Visual Basic creates for the
        ' event; checking it first skips building the event-args object when nobody has
        ' subscribed.
        If (Not (Me.GetTemplateRecordCompletedEvent) Is Nothing) Then
            ' InvokeAsync always hands its callback an InvokeCompletedEventArgs boxed as Object,
            ' so this narrowing cast is expected to succeed; passing any other type would throw
            ' InvalidCastException here.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetTemplateRecordCompleted(Me, New GetTemplateRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Blocking call to the GetTemplateSharedRecord service operation; the attribute fixes the
    ''' SOAPAction and literal, wrapped encoding, so the seven arguments travel as child elements of
    ''' one request element named after the method.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetTemplateSharedRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetTemplateSharedRecord(ByVal strSharedLevel As String, ByVal dsID As Long, ByVal pID As Long, ByVal dID As Long, ByVal ipID As Long, ByVal uID As Long, ByVal iTempFlag As Integer) As TemplateInformation()
        ' Invoke matches this array to the function's parameters by position, so the order
        ' strSharedLevel, dsID, pID, dID, ipID, uID, iTempFlag must stay identical to the
        ' signature; a SOAP fault or transport failure surfaces here as an exception.
        Dim results() As Object = Me.Invoke("GetTemplateSharedRecord", New Object() {strSharedLevel, dsID, pID, dID, ipID, uID, iTempFlag})
        ' With wrapped style the return value is the first entry of results; if the response
        ' carries no value, CType of Nothing yields Nothing, so callers should check for it.
        Return CType(results(0),TemplateInformation())
    End Function
    
    ''' <summary>
    ''' Convenience overload that starts the call with no user state, so handlers cannot tell apart
    ''' two concurrent calls begun this way.
    ''' </summary>
    Public Overloads Sub GetTemplateSharedRecordAsync(ByVal strSharedLevel As String, ByVal dsID As Long, ByVal pID As Long, ByVal dID As Long, ByVal ipID As Long, ByVal uID As Long, ByVal iTempFlag As Integer)
        Me.GetTemplateSharedRecordAsync(strSharedLevel, dsID, pID, dID, ipID, uID, iTempFlag, Nothing)
    End Sub
    
    ''' <summary>
    ''' Starts GetTemplateSharedRecord without blocking; the result arrives later through
    ''' GetTemplateSharedRecordCompleted, and userState is handed back untouched in the event args,
    ''' which is also the object CancelAsync takes to select this call.
    ''' </summary>
    Public Overloads Sub GetTemplateSharedRecordAsync(ByVal strSharedLevel As String, ByVal dsID As Long, ByVal pID As Long, ByVal dID As Long, ByVal ipID As Long, ByVal uID As Long, ByVal iTempFlag As Integer, ByVal userState As Object)
        ' The callback delegate is created once and then reused for every later call, so repeated
        ' async requests do not allocate a new delegate each time.
        If (Me.GetTemplateSharedRecordOperationCompleted Is Nothing) Then
            Me.GetTemplateSharedRecordOperationCompleted = AddressOf Me.OnGetTemplateSharedRecordOperationCompleted
        End If
        ' InvokeAsync returns at once; the completion handler is posted back through the
        ' synchronization context captured when the call started, so UI handlers can touch
        ' controls directly.
        Me.InvokeAsync("GetTemplateSharedRecord", New Object() {strSharedLevel, dsID, pID, dID, ipID, uID, iTempFlag}, Me.GetTemplateSharedRecordOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Converts the generic completion data into GetTemplateSharedRecordCompletedEventArgs, whose
    ''' typed result is expected to hold a TemplateInformation array.
    ''' </summary>
    Private Sub OnGetTemplateSharedRecordOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetTemplateSharedRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetTemplateSharedRecordCompleted(Me, New GetTemplateSharedRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Blocking search over templates; the search field name and search text are sent as plain
    ''' strings, with iFilterBy and daysToExpire passed through as integers the service interprets.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetSearchTemplateRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSearchTemplateRecord(ByVal TempSearchField As String, ByVal TempSearch As String, ByVal uID As Long, ByVal iFilterBy As Integer, ByVal DataSetID As Long, ByVal daysToExpire As Integer) As TemplateInformation()
        ' Six arguments in signature order; DataSetID and uID go as Long values, so changing their
        ' types here also changes the XML schema type sent.
        Dim results() As Object = Me.Invoke("GetSearchTemplateRecord", New Object() {TempSearchField, TempSearch, uID, iFilterBy, DataSetID, daysToExpire})
        ' The cast expects an array of TemplateInformation; a mismatch between service and proxy
        ' types would raise an exception here rather than return partial data.
        Return CType(results(0),TemplateInformation())
    End Function
    
    ''' <summary>
    ''' Forwards to the stateful overload with Nothing as user state.
    ''' </summary>
    Public Overloads Sub GetSearchTemplateRecordAsync(ByVal TempSearchField As String, ByVal TempSearch As String, ByVal uID As Long, ByVal iFilterBy As Integer, ByVal DataSetID As Long, ByVal daysToExpire As Integer)
        Me.GetSearchTemplateRecordAsync(TempSearchField, TempSearch, uID, iFilterBy, DataSetID, daysToExpire, Nothing)
    End Sub
    
    ''' <summary>
    ''' Asynchronous form of GetSearchTemplateRecord; each concurrent search should get its own
    ''' userState so the completed handler can match a result to the request that produced it.
    ''' </summary>
    Public Overloads Sub GetSearchTemplateRecordAsync(ByVal TempSearchField As String, ByVal TempSearch As String, ByVal uID As Long, ByVal iFilterBy As Integer, ByVal DataSetID As Long, ByVal daysToExpire As Integer, ByVal userState As Object)
        ' Lazy assignment shared by every later search request on this proxy instance.
        If (Me.GetSearchTemplateRecordOperationCompleted Is Nothing) Then
            Me.GetSearchTemplateRecordOperationCompleted = AddressOf Me.OnGetSearchTemplateRecordOperationCompleted
        End If
        ' The method name string must match the one used by the synchronous function, since both
        ' resolve the same SOAP method description.
        Me.InvokeAsync("GetSearchTemplateRecord", New Object() {TempSearchField, TempSearch, uID, iFilterBy, DataSetID, daysToExpire}, Me.GetSearchTemplateRecordOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises GetSearchTemplateRecordCompleted only when at least one handler is attached;
    ''' otherwise the finished result is dropped.
    ''' </summary>
    Private Sub OnGetSearchTemplateRecordOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetSearchTemplateRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetSearchTemplateRecordCompleted(Me, New GetSearchTemplateRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Blocking template list query filtered by user, data set, part, inspection program, search
    ''' text, filter code and expiry days, returning an array of TemplateInformation.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetTemplateListNew", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetTemplateListNew(ByVal l_wUserID As Long, ByVal dsId As Long, ByVal partId As Long, ByVal inspProgId As Long, ByVal strTempSearch As String, ByVal iFilterBy As Integer, ByVal daysToExpire As Integer) As TemplateInformation()
        ' Argument order here follows l_wUserID, dsId, partId, inspProgId, strTempSearch,
        ' iFilterBy, daysToExpire; swapping two Long identifiers would still compile but send
        ' values to the wrong parameters.
        Dim results() As Object = Me.Invoke("GetTemplateListNew", New Object() {l_wUserID, dsId, partId, inspProgId, strTempSearch, iFilterBy, daysToExpire})
        Return CType(results(0),TemplateInformation())
    End Function
    
    ''' <summary>
    ''' Starts GetTemplateListNew with no user state.
    ''' </summary>
    Public Overloads Sub GetTemplateListNewAsync(ByVal l_wUserID As Long, ByVal dsId As Long, ByVal partId As Long, ByVal inspProgId As Long, ByVal strTempSearch As String, ByVal iFilterBy As Integer, ByVal daysToExpire As Integer)
        Me.GetTemplateListNewAsync(l_wUserID, dsId, partId, inspProgId, strTempSearch, iFilterBy, daysToExpire, Nothing)
    End Sub
    
    ''' <summary>
    ''' Non-blocking GetTemplateListNew; the outcome, including any exception, is delivered through
    ''' GetTemplateListNewCompleted instead of being thrown to this caller.
    ''' </summary>
    Public Overloads Sub GetTemplateListNewAsync(ByVal l_wUserID As Long, ByVal dsId As Long, ByVal partId As Long, ByVal inspProgId As Long, ByVal strTempSearch As String, ByVal iFilterBy As Integer, ByVal daysToExpire As Integer, ByVal userState As Object)
        If (Me.GetTemplateListNewOperationCompleted Is Nothing) Then
            Me.GetTemplateListNewOperationCompleted = AddressOf Me.OnGetTemplateListNewOperationCompleted
        End If
        ' The same seven values as the synchronous call, plus the shared callback and caller
        ' state.
        Me.InvokeAsync("GetTemplateListNew", New Object() {l_wUserID, dsId, partId, inspProgId, strTempSearch, iFilterBy, daysToExpire}, Me.GetTemplateListNewOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Wraps the completion data in GetTemplateListNewCompletedEventArgs and raises the event on
    ''' the captured context.
    ''' </summary>
    Private Sub OnGetTemplateListNewOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetTemplateListNewCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetTemplateListNewCompleted(Me, New GetTemplateListNewCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Blocking delete of one data-setup record by id; the service answers with a
    ''' DataSetupInformation object, not a success flag.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteDataSetupRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DeleteDataSetupRecord(ByVal Datasetupid As Long) As DataSetupInformation
        Dim results() As Object = Me.Invoke("DeleteDataSetupRecord", New Object() {Datasetupid})
        ' The returned object is newly built from the response XML, so it is a separate instance
        ' from anything the caller already holds.
        Return CType(results(0),DataSetupInformation)
    End Function
    
    ''' <summary>
    ''' Starts the delete without user state.
    ''' </summary>
    Public Overloads Sub DeleteDataSetupRecordAsync(ByVal Datasetupid As Long)
        Me.DeleteDataSetupRecordAsync(Datasetupid, Nothing)
    End Sub
    
    ''' <summary>
    ''' Asynchronous delete; results come back through DeleteDataSetupRecordCompleted.
    ''' </summary>
    Public Overloads Sub DeleteDataSetupRecordAsync(ByVal Datasetupid As Long, ByVal userState As Object)
        ' Created on the first async delete and reused afterwards.
        If (Me.DeleteDataSetupRecordOperationCompleted Is Nothing) Then
            Me.DeleteDataSetupRecordOperationCompleted = AddressOf Me.OnDeleteDataSetupRecordOperationCompleted
        End If
        Me.InvokeAsync("DeleteDataSetupRecord", New Object() {Datasetupid}, Me.DeleteDataSetupRecordOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Forwards delete completion, including any error, to subscribers of
    ''' DeleteDataSetupRecordCompleted.
    ''' </summary>
    Private Sub OnDeleteDataSetupRecordOperationCompleted(ByVal arg As Object)
        If (Not (Me.DeleteDataSetupRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent DeleteDataSetupRecordCompleted(Me, New DeleteDataSetupRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Blocking delete of a template by id, returning the TemplateInformation the service sends
    ''' back.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteTemplateRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DeleteTemplateRecord(ByVal Templateid As Long) As TemplateInformation
        Dim results() As Object = Me.Invoke("DeleteTemplateRecord", New Object() {Templateid})
        ' Single-object cast; Nothing in the response becomes Nothing here.
        Return CType(results(0),TemplateInformation)
    End Function
    
    ''' <summary>
    ''' Starts the template delete without user state.
    ''' </summary>
    Public Overloads Sub DeleteTemplateRecordAsync(ByVal Templateid As Long)
        Me.DeleteTemplateRecordAsync(Templateid, Nothing)
    End Sub
    
    ''' <summary>
    ''' Asynchronous template delete reported through DeleteTemplateRecordCompleted.
    ''' </summary>
    Public Overloads Sub DeleteTemplateRecordAsync(ByVal Templateid As Long, ByVal userState As Object)
        If (Me.DeleteTemplateRecordOperationCompleted Is Nothing) Then
            Me.DeleteTemplateRecordOperationCompleted = AddressOf Me.OnDeleteTemplateRecordOperationCompleted
        End If
        Me.InvokeAsync("DeleteTemplateRecord", New Object() {Templateid}, Me.DeleteTemplateRecordOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Republishes template delete completion as the typed event.
    ''' </summary>
    Private Sub OnDeleteTemplateRecordOperationCompleted(ByVal arg As Object)
        If (Not (Me.DeleteTemplateRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent DeleteTemplateRecordCompleted(Me, New DeleteTemplateRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Blocking call that sends a template id and returns whatever text the service produces; this
    ''' proxy does not inspect or parse that string.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteTemplateVerifyByAutopublish", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DeleteTemplateVerifyByAutopublish(ByVal Templateid As Long) As String
        Dim results() As Object = Me.Invoke("DeleteTemplateVerifyByAutopublish", New Object() {Templateid})
        ' The return is cast to String; an absent value yields Nothing, which differs from an
        ' empty string for callers that compare results.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Starts the verification call without user state.
    ''' </summary>
    Public Overloads Sub DeleteTemplateVerifyByAutopublishAsync(ByVal Templateid As Long)
        Me.DeleteTemplateVerifyByAutopublishAsync(Templateid, Nothing)
    End Sub
    
    ''' <summary>
    ''' Asynchronous DeleteTemplateVerifyByAutopublish; the service's string answer arrives through
    ''' the matching Completed event.
    ''' </summary>
    Public Overloads Sub DeleteTemplateVerifyByAutopublishAsync(ByVal Templateid As Long, ByVal userState As Object)
        If (Me.DeleteTemplateVerifyByAutopublishOperationCompleted Is Nothing) Then
            Me.DeleteTemplateVerifyByAutopublishOperationCompleted = AddressOf Me.OnDeleteTemplateVerifyByAutopublishOperationCompleted
        End If
        Me.InvokeAsync("DeleteTemplateVerifyByAutopublish", New Object() {Templateid}, Me.DeleteTemplateVerifyByAutopublishOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises DeleteTemplateVerifyByAutopublishCompleted with the string result wrapped in its
    ''' event args.
    ''' </summary>
    Private Sub OnDeleteTemplateVerifyByAutopublishOperationCompleted(ByVal arg As Object)
        If (Not (Me.DeleteTemplateVerifyByAutopublishCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent DeleteTemplateVerifyByAutopublishCompleted(Me, New DeleteTemplateVerifyByAutopublishCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Blocking call sending a template id and the integer iActiveOrdelete unchanged to the
    ''' service, returning the service's text reply.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/VerifyTemplateInAP", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function VerifyTemplateInAP(ByVal Templateid As Long, ByVal iActiveOrdelete As Integer) As String
        ' Two arguments in signature order; the integer code is passed through as is with no range
        ' check on this side.
        Dim results() As Object = Me.Invoke("VerifyTemplateInAP", New Object() {Templateid, iActiveOrdelete})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Starts VerifyTemplateInAP with no user state.
    ''' </summary>
    Public Overloads Sub VerifyTemplateInAPAsync(ByVal Templateid As Long, ByVal iActiveOrdelete As Integer)
        Me.VerifyTemplateInAPAsync(Templateid, iActiveOrdelete, Nothing)
    End Sub
    
    ''' <summary>
    ''' Non-blocking VerifyTemplateInAP, completed through VerifyTemplateInAPCompleted.
    ''' </summary>
    Public Overloads Sub VerifyTemplateInAPAsync(ByVal Templateid As Long, ByVal iActiveOrdelete As Integer, ByVal userState As Object)
        If (Me.VerifyTemplateInAPOperationCompleted Is Nothing) Then
            Me.VerifyTemplateInAPOperationCompleted = AddressOf Me.OnVerifyTemplateInAPOperationCompleted
        End If
        Me.InvokeAsync("VerifyTemplateInAP", New Object() {Templateid, iActiveOrdelete}, Me.VerifyTemplateInAPOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Builds VerifyTemplateInAPCompletedEventArgs from the generic completion data.
    ''' </summary>
    Private Sub OnVerifyTemplateInAPOperationCompleted(ByVal arg As Object)
        If (Not (Me.VerifyTemplateInAPCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent VerifyTemplateInAPCompleted(Me, New VerifyTemplateInAPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Blocking fetch of one data-setup record by id, typically used before editing it with
    ''' UpdateDataSetupUpdateRecord.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDataSetupUpdateRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetDataSetupUpdateRecord(ByVal Datasetupid As Long) As DataSetupInformation
        Dim results() As Object = Me.Invoke("GetDataSetupUpdateRecord", New Object() {Datasetupid})
        ' Returns the deserialized DataSetupInformation, or Nothing when the response holds no
        ' value.
        Return CType(results(0),DataSetupInformation)
    End Function
    
    ''' <summary>
    ''' Starts the fetch without user state.
    ''' </summary>
    Public Overloads Sub GetDataSetupUpdateRecordAsync(ByVal Datasetupid As Long)
        Me.GetDataSetupUpdateRecordAsync(Datasetupid, Nothing)
    End Sub
    
    ''' <summary>
    ''' Asynchronous fetch of a data-setup record.
    ''' </summary>
    Public Overloads Sub GetDataSetupUpdateRecordAsync(ByVal Datasetupid As Long, ByVal userState As Object)
        If (Me.GetDataSetupUpdateRecordOperationCompleted Is Nothing) Then
            Me.GetDataSetupUpdateRecordOperationCompleted = AddressOf Me.OnGetDataSetupUpdateRecordOperationCompleted
        End If
        Me.InvokeAsync("GetDataSetupUpdateRecord", New Object() {Datasetupid}, Me.GetDataSetupUpdateRecordOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Delivers the fetched record through GetDataSetupUpdateRecordCompleted.
    ''' </summary>
    Private Sub OnGetDataSetupUpdateRecordOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetDataSetupUpdateRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetDataSetupUpdateRecordCompleted(Me, New GetDataSetupUpdateRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Blocking update that serializes the whole DataSetupInformation object into the request and
    ''' returns the service's version of it.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateDataSetupUpdateRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdateDataSetupUpdateRecord(ByVal objDataSetupInformation As DataSetupInformation) As DataSetupInformation
        ' The argument is serialized at call time, so changes made to it after Invoke starts are
        ' not sent; the returned object is a separate instance built from the reply.
        Dim results() As Object = Me.Invoke("UpdateDataSetupUpdateRecord", New Object() {objDataSetupInformation})
        Return CType(results(0),DataSetupInformation)
    End Function
    
    ''' <summary>
    ''' Starts the update without user state.
    ''' </summary>
    Public Overloads Sub UpdateDataSetupUpdateRecordAsync(ByVal objDataSetupInformation As DataSetupInformation)
        Me.UpdateDataSetupUpdateRecordAsync(objDataSetupInformation, Nothing)
    End Sub
    
    ''' <summary>
    ''' Asynchronous update; the object is serialized when the request is written, so callers should
    ''' not modify it until the completed event fires.
    ''' </summary>
    Public Overloads Sub UpdateDataSetupUpdateRecordAsync(ByVal objDataSetupInformation As DataSetupInformation, ByVal userState As Object)
        If (Me.UpdateDataSetupUpdateRecordOperationCompleted Is Nothing) Then
            Me.UpdateDataSetupUpdateRecordOperationCompleted = AddressOf Me.OnUpdateDataSetupUpdateRecordOperationCompleted
        End If
        Me.InvokeAsync("UpdateDataSetupUpdateRecord", New Object() {objDataSetupInformation}, Me.UpdateDataSetupUpdateRecordOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises UpdateDataSetupUpdateRecordCompleted with the service's returned record.
    ''' </summary>
    Private Sub OnUpdateDataSetupUpdateRecordOperationCompleted(ByVal arg As Object)
        If (Not (Me.UpdateDataSetupUpdateRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent UpdateDataSetupUpdateRecordCompleted(Me, New UpdateDataSetupUpdateRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Blocking insert of one contact; the returned ContactInformation is the service's reply, so
    ''' any values it assigns appear only in that result, not in the object passed in.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/InsertContactRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function InsertContactRecord(ByVal objContactInformation As ContactInformation) As ContactInformation
        ' One serialized object as the only argument.
        Dim results() As Object = Me.Invoke("InsertContactRecord", New Object() {objContactInformation})
        Return CType(results(0),ContactInformation)
    End Function
    
    ''' <summary>
    ''' Starts the insert with no user state.
    ''' </summary>
    Public Overloads Sub InsertContactRecordAsync(ByVal objContactInformation As ContactInformation)
        Me.InsertContactRecordAsync(objContactInformation, Nothing)
    End Sub
    
    ''' <summary>
    ''' Asynchronous contact insert reported through InsertContactRecordCompleted.
    ''' </summary>
    Public Overloads Sub InsertContactRecordAsync(ByVal objContactInformation As ContactInformation, ByVal userState As Object)
        If (Me.InsertContactRecordOperationCompleted Is Nothing) Then
            Me.InsertContactRecordOperationCompleted = AddressOf Me.OnInsertContactRecordOperationCompleted
        End If
        Me.InvokeAsync("InsertContactRecord", New Object() {objContactInformation}, Me.InsertContactRecordOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Forwards insert completion to subscribers.
    ''' </summary>
    Private Sub OnInsertContactRecordOperationCompleted(ByVal arg As Object)
        If (Not (Me.InsertContactRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent InsertContactRecordCompleted(Me, New InsertContactRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Blocking import request; only the location string and user id are sent, so this client reads
    ''' no file and the path must make sense to the service.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ImportContacts", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ImportContacts(ByVal strFileLocation As String, ByVal Userid As Long) As String
        ' strFileLocation then Userid, matching the signature order.
        Dim results() As Object = Me.Invoke("ImportContacts", New Object() {strFileLocation, Userid})
        ' The service's reply text is returned as is.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Starts the import without user state.
    ''' </summary>
    Public Overloads Sub ImportContactsAsync(ByVal strFileLocation As String, ByVal Userid As Long)
        Me.ImportContactsAsync(strFileLocation, Userid, Nothing)
    End Sub
    
    ''' <summary>
    ''' Asynchronous import; a long-running import does not block the caller, and its reply text
    ''' arrives through ImportContactsCompleted.
    ''' </summary>
    Public Overloads Sub ImportContactsAsync(ByVal strFileLocation As String, ByVal Userid As Long, ByVal userState As Object)
        If (Me.ImportContactsOperationCompleted Is Nothing) Then
            Me.ImportContactsOperationCompleted = AddressOf Me.OnImportContactsOperationCompleted
        End If
        Me.InvokeAsync("ImportContacts", New Object() {strFileLocation, Userid}, Me.ImportContactsOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises ImportContactsCompleted with the reply string.
    ''' </summary>
    Private Sub OnImportContactsOperationCompleted(ByVal arg As Object)
        If (Not (Me.ImportContactsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ImportContactsCompleted(Me, New ImportContactsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Blocking contact search by group, column index and search text; groupId here is Integer,
    ''' unlike the Long ids used elsewhere in this file, so the schema type sent differs.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetContactRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetContactRecord(ByVal groupId As Integer, ByVal iColumn As Integer, ByVal strSearch As String) As ContactInformation()
        ' Order is groupId, iColumn, strSearch.
        Dim results() As Object = Me.Invoke("GetContactRecord", New Object() {groupId, iColumn, strSearch})
        ' Expects an array of ContactInformation; Nothing comes back when the response has no
        ' value.
        Return CType(results(0),ContactInformation())
    End Function
    
    ''' <summary>
    ''' Starts the contact search without user state.
    ''' </summary>
    Public Overloads Sub GetContactRecordAsync(ByVal groupId As Integer, ByVal iColumn As Integer, ByVal strSearch As String)
        Me.GetContactRecordAsync(groupId, iColumn, strSearch, Nothing)
    End Sub
    
    ''' <summary>
    ''' Asynchronous contact search.
    ''' </summary>
    Public Overloads Sub GetContactRecordAsync(ByVal groupId As Integer, ByVal iColumn As Integer, ByVal strSearch As String, ByVal userState As Object)
        If (Me.GetContactRecordOperationCompleted Is Nothing) Then
            Me.GetContactRecordOperationCompleted = AddressOf Me.OnGetContactRecordOperationCompleted
        End If
        Me.InvokeAsync("GetContactRecord", New Object() {groupId, iColumn, strSearch}, Me.GetContactRecordOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises GetContactRecordCompleted with the contact array in its event args.
    ''' </summary>
    Private Sub OnGetContactRecordOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetContactRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetContactRecordCompleted(Me, New GetContactRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Blocking delete of a contact by id, returning the ContactInformation the service replies
    ''' with.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteContactRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DeleteContactRecord(ByVal Contactid As Long) As ContactInformation
        Dim results() As Object = Me.Invoke("DeleteContactRecord", New Object() {Contactid})
        ' Result is a new deserialized instance.
        Return CType(results(0),ContactInformation)
    End Function
    
    ''' <summary>
    ''' Starts the contact delete without user state.
    ''' </summary>
    Public Overloads Sub DeleteContactRecordAsync(ByVal Contactid As Long)
        Me.DeleteContactRecordAsync(Contactid, Nothing)
    End Sub
    
    ''' <summary>
    ''' Asynchronous contact delete.
    ''' </summary>
    Public Overloads Sub DeleteContactRecordAsync(ByVal Contactid As Long, ByVal userState As Object)
        If (Me.DeleteContactRecordOperationCompleted Is Nothing) Then
            Me.DeleteContactRecordOperationCompleted = AddressOf Me.OnDeleteContactRecordOperationCompleted
        End If
        Me.InvokeAsync("DeleteContactRecord", New Object() {Contactid}, Me.DeleteContactRecordOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Delivers contact delete completion through its typed event.
    ''' </summary>
    Private Sub OnDeleteContactRecordOperationCompleted(ByVal arg As Object)
        If (Not (Me.DeleteContactRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent DeleteContactRecordCompleted(Me, New DeleteContactRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Blocking fetch of one contact by id for editing.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetContactUpdateRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetContactUpdateRecord(ByVal Contactid As Long) As ContactInformation
        Dim results() As Object = Me.Invoke("GetContactUpdateRecord", New Object() {Contactid})
        ' Returns Nothing when the response carries no contact.
        Return CType(results(0),ContactInformation)
    End Function
    
    ''' <summary>
    ''' Starts the fetch without user state.
    ''' </summary>
    Public Overloads Sub GetContactUpdateRecordAsync(ByVal Contactid As Long)
        Me.GetContactUpdateRecordAsync(Contactid, Nothing)
    End Sub
    
    ''' <summary>
    ''' Asynchronous contact fetch.
    ''' </summary>
    Public Overloads Sub GetContactUpdateRecordAsync(ByVal Contactid As Long, ByVal userState As Object)
        If (Me.GetContactUpdateRecordOperationCompleted Is Nothing) Then
            Me.GetContactUpdateRecordOperationCompleted = AddressOf Me.OnGetContactUpdateRecordOperationCompleted
        End If
        Me.InvokeAsync("GetContactUpdateRecord", New Object() {Contactid}, Me.GetContactUpdateRecordOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises GetContactUpdateRecordCompleted with the fetched contact.
    ''' </summary>
    Private Sub OnGetContactUpdateRecordOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetContactUpdateRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetContactUpdateRecordCompleted(Me, New GetContactUpdateRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Blocking contact update; the full object is serialized and the service's version is
    ''' returned.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateContactUpdateRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdateContactUpdateRecord(ByVal objContactInformation As ContactInformation) As ContactInformation
        ' The argument is sent as it stands when Invoke runs.
        Dim results() As Object = Me.Invoke("UpdateContactUpdateRecord", New Object() {objContactInformation})
        Return CType(results(0),ContactInformation)
    End Function
    
    ''' <summary>
    ''' Starts the update without user state.
    ''' </summary>
    Public Overloads Sub UpdateContactUpdateRecordAsync(ByVal objContactInformation As ContactInformation)
        Me.UpdateContactUpdateRecordAsync(objContactInformation, Nothing)
    End Sub
    
    ''' <summary>
    ''' Asynchronous contact update; leave the argument unchanged until completion so the serialized
    ''' request reflects the intended values.
    ''' </summary>
    Public Overloads Sub UpdateContactUpdateRecordAsync(ByVal objContactInformation As ContactInformation, ByVal userState As Object)
        If (Me.UpdateContactUpdateRecordOperationCompleted Is Nothing) Then
            Me.UpdateContactUpdateRecordOperationCompleted = AddressOf Me.OnUpdateContactUpdateRecordOperationCompleted
        End If
        Me.InvokeAsync("UpdateContactUpdateRecord", New Object() {objContactInformation}, Me.UpdateContactUpdateRecordOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises UpdateContactUpdateRecordCompleted with the returned contact.
    ''' </summary>
    Private Sub OnUpdateContactUpdateRecordOperationCompleted(ByVal arg As Object)
        If (Not (Me.UpdateContactUpdateRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent UpdateContactUpdateRecordCompleted(Me, New UpdateContactUpdateRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Blocking call returning the contacts of one group as an array, sending only the integer
    ''' group id.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetContactdropdown", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetContactdropdown(ByVal iGroupID As Integer) As ContactInformation()
        ' Single Integer argument.
        Dim results() As Object = Me.Invoke("GetContactdropdown", New Object() {iGroupID})
        ' Cast to a ContactInformation array; Nothing when the response is empty of a value.
        Return CType(results(0),ContactInformation())
    End Function
    
    ''' <summary>
    ''' Forwards to the two-argument overload with Nothing as user state, so the result arrives
    ''' through the matching completed event without a caller tag.
    ''' </summary>
    Public Overloads Sub GetContactdropdownAsync(ByVal iGroupID As Integer)
        Me.GetContactdropdownAsync(iGroupID, Nothing)
    End Sub
    
End Class
