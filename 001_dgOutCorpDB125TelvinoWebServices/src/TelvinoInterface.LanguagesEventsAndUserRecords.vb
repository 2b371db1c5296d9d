' Client-side SOAP proxy operations for a remote web service. They cover report requests, lookup
' lists, languages, token updates, Base64 text conversion, event records and user records. Each
' operation has a blocking function that hands its arguments in order to the base class Invoke and
' converts the first element of the returned array. It also has two asynchronous overloads, and
' the shorter one forwards to the longer with a Nothing user state. The longer overload creates a
' per-operation callback delegate on first use and starts InvokeAsync; a private completion
' routine later turns the InvokeCompletedEventArgs into an operation-specific event. The
' method-name string given to Invoke and InvokeAsync is how the base class finds the attributed
' function, so it must stay identical to that function's name.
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
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/OnDemandHLC", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function OnDemandHLC(ByVal iLevelID As Integer, ByVal lRecordID As Long, ByVal iHlcLookupLevel As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal strReportDir As String, ByVal iL1_L4 As Integer, ByVal lDsId As Long, ByVal lPartID As Long, ByVal dateType As Integer, ByVal ReportStyleType As Integer) As String
        ' The eleven values go into the array in the same order as the parameters. The base class
        ' serializes them by position into the wrapped request element, so reordering one side
        ' without the other sends values under the wrong element names. Invoke blocks until the
        ' reply arrives, and a SOAP fault surfaces here as a thrown SoapException.
        Dim results() As Object = Me.Invoke("OnDemandHLC", New Object() {iLevelID, lRecordID, iHlcLookupLevel, dtStartDate, dtEndDate, strReportDir, iL1_L4, lDsId, lPartID, dateType, ReportStyleType})
        ' Index 0 of the results array holds the operation's return value. CType to String passes
        ' Nothing through unchanged, so a nil response reaches the caller as Nothing.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub OnDemandHLCAsync(ByVal iLevelID As Integer, ByVal lRecordID As Long, ByVal iHlcLookupLevel As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal strReportDir As String, ByVal iL1_L4 As Integer, ByVal lDsId As Long, ByVal lPartID As Long, ByVal dateType As Integer, ByVal ReportStyleType As Integer)
        ' Forwarding Nothing as userState means the completion event's UserState is Nothing.
        ' Callers that start several overlapping OnDemandHLC requests should use the other
        ' overload with a distinct state object, so the handler can tell the replies apart.
        Me.OnDemandHLCAsync(iLevelID, lRecordID, iHlcLookupLevel, dtStartDate, dtEndDate, strReportDir, iL1_L4, lDsId, lPartID, dateType, ReportStyleType, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub OnDemandHLCAsync(ByVal iLevelID As Integer, ByVal lRecordID As Long, ByVal iHlcLookupLevel As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal strReportDir As String, ByVal iL1_L4 As Integer, ByVal lDsId As Long, ByVal lPartID As Long, ByVal dateType As Integer, ByVal ReportStyleType As Integer, ByVal userState As Object)
        ' The callback delegate is created on the first asynchronous call and reused for every
        ' later one, so each proxy instance allocates it at most once.
        If (Me.OnDemandHLCOperationCompleted Is Nothing) Then
            Me.OnDemandHLCOperationCompleted = AddressOf Me.OnOnDemandHLCOperationCompleted
        End If
        ' InvokeAsync returns at once. The reply, a fault or a cancellation is delivered later to
        ' OnOnDemandHLCOperationCompleted through the stored delegate, and userState is carried
        ' through unchanged. Transport and SOAP faults are not thrown here; they arrive in the
        ' completion arguments' Error property.
        Me.InvokeAsync("OnDemandHLC", New Object() {iLevelID, lRecordID, iHlcLookupLevel, dtStartDate, dtEndDate, strReportDir, iL1_L4, lDsId, lPartID, dateType, ReportStyleType}, Me.OnDemandHLCOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Takes Object because InvokeAsync's completion callback signature is a single Object
    ''' argument.
    ''' </summary>
    Private Sub OnOnDemandHLCOperationCompleted(ByVal arg As Object)
        ' In VB, Not binds more loosely than Is, so this reads Not (backing field Is Nothing). The
        ' event arguments are only built when at least one handler is attached to
        ' OnDemandHLCCompleted.
        If (Not (Me.OnDemandHLCCompletedEvent) Is Nothing) Then
            ' The base class passes InvokeCompletedEventArgs to this callback, so the direct cast
            ' holds. Its Results is the whole reply array, with the return value at index 0.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' On a fault or cancellation, Error or Cancelled is set and Results carries no usable
            ' reply. Handlers have to check those before reading a result.
            RaiseEvent OnDemandHLCCompleted(Me, New OnDemandHLCCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetHLLevel1Report", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetHLLevel1Report(ByVal datasourceID As Long, ByVal partID As Long, ByVal iAreaID As Integer) As HLReportInformation()
        ' The Long and Integer values are boxed into the Object array, and their .NET types decide
        ' how each is serialized. Changing a parameter's declared type therefore changes the
        ' request the service receives.
        Dim results() As Object = Me.Invoke("GetHLLevel1Report", New Object() {datasourceID, partID, iAreaID})
        ' Array cast: a returned HLReportInformation array passes straight through, Nothing stays
        ' Nothing, and an array of a different element type raises InvalidCastException.
        Return CType(results(0),HLReportInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetHLLevel1ReportAsync(ByVal datasourceID As Long, ByVal partID As Long, ByVal iAreaID As Integer)
        ' Shorthand overload; its completion event will carry no caller state.
        Me.GetHLLevel1ReportAsync(datasourceID, partID, iAreaID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetHLLevel1ReportAsync(ByVal datasourceID As Long, ByVal partID As Long, ByVal iAreaID As Integer, ByVal userState As Object)
        ' Same lazy setup as the other operations; the field stays set for the life of the proxy.
        If (Me.GetHLLevel1ReportOperationCompleted Is Nothing) Then
            Me.GetHLLevel1ReportOperationCompleted = AddressOf Me.OnGetHLLevel1ReportOperationCompleted
        End If
        ' The argument array must match the synchronous function's parameter order, because the
        ' base class reads the parameter metadata from GetHLLevel1Report itself.
        Me.InvokeAsync("GetHLLevel1Report", New Object() {datasourceID, partID, iAreaID}, Me.GetHLLevel1ReportOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs when the asynchronous GetHLLevel1Report call finishes, whether it succeeded, failed or
    ''' was cancelled.
    ''' </summary>
    Private Sub OnGetHLLevel1ReportOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetHLLevel1ReportCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The report array is not unpacked here. The event arguments receive the raw Results
            ' array and expose it to handlers.
            RaiseEvent GetHLLevel1ReportCompleted(Me, New GetHLLevel1ReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetSearchByList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSearchByList(ByVal iId As Long) As DcsGenericInformation()
        ' A single Long is sent. A one-element array is still required because Invoke always takes
        ' parameters as an array.
        Dim results() As Object = Me.Invoke("GetSearchByList", New Object() {iId})
        ' Nothing from the service comes back as Nothing rather than an empty array, so callers
        ' iterating the list should test for it first.
        Return CType(results(0),DcsGenericInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetSearchByListAsync(ByVal iId As Long)
        Me.GetSearchByListAsync(iId, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetSearchByListAsync(ByVal iId As Long, ByVal userState As Object)
        If (Me.GetSearchByListOperationCompleted Is Nothing) Then
            Me.GetSearchByListOperationCompleted = AddressOf Me.OnGetSearchByListOperationCompleted
        End If
        ' iId is the only request value; the reply later arrives through
        ' OnGetSearchByListOperationCompleted.
        Me.InvokeAsync("GetSearchByList", New Object() {iId}, Me.GetSearchByListOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetSearchByListOperationCompleted(ByVal arg As Object)
        ' Skips the cast and the allocation when nobody listens. RaiseEvent would also do nothing
        ' without handlers.
        If (Not (Me.GetSearchByListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetSearchByListCompleted(Me, New GetSearchByListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDataSetupRecordForDirectLoad", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetDataSetupRecordForDirectLoad(ByVal dsId As Long, ByVal partId As Long, ByVal deviceId As Long, ByVal datasetId As Long) As DataSetupInformation
        ' Four Long identifiers are sent in the order dsId, partId, deviceId, datasetId. Swapping
        ' two arguments at a call site still compiles, because all four share one type.
        Dim results() As Object = Me.Invoke("GetDataSetupRecordForDirectLoad", New Object() {dsId, partId, deviceId, datasetId})
        ' The reply is deserialized into a new DataSetupInformation instance created from the
        ' response XML.
        Return CType(results(0),DataSetupInformation)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetDataSetupRecordForDirectLoadAsync(ByVal dsId As Long, ByVal partId As Long, ByVal deviceId As Long, ByVal datasetId As Long)
        Me.GetDataSetupRecordForDirectLoadAsync(dsId, partId, deviceId, datasetId, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetDataSetupRecordForDirectLoadAsync(ByVal dsId As Long, ByVal partId As Long, ByVal deviceId As Long, ByVal datasetId As Long, ByVal userState As Object)
        If (Me.GetDataSetupRecordForDirectLoadOperationCompleted Is Nothing) Then
            Me.GetDataSetupRecordForDirectLoadOperationCompleted = AddressOf Me.OnGetDataSetupRecordForDirectLoadOperationCompleted
        End If
        ' The same four values, in the same order, are used for the asynchronous request.
        Me.InvokeAsync("GetDataSetupRecordForDirectLoad", New Object() {dsId, partId, deviceId, datasetId}, Me.GetDataSetupRecordForDirectLoadOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetDataSetupRecordForDirectLoadOperationCompleted(ByVal arg As Object)
        ' The completion routine for GetDataSetupRecordForDirectLoad follows the same
        ' handler-present check as the other routines.
        If (Not (Me.GetDataSetupRecordForDirectLoadCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetDataSetupRecordForDirectLoadCompleted(Me, New GetDataSetupRecordForDirectLoadCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetLanguageList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetLanguageList() As DcsGenericInformation()
        ' New Object(-1) {} has upper bound -1, which gives zero elements (New Object(n) makes n +
        ' 1). This matches an operation that takes no parameters.
        Dim results() As Object = Me.Invoke("GetLanguageList", New Object(-1) {})
        ' Same conversion as GetSearchByList: an array of DcsGenericInformation, with Nothing
        ' passed through.
        Return CType(results(0),DcsGenericInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetLanguageListAsync()
        ' Starts the parameterless request with no caller state.
        Me.GetLanguageListAsync(Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetLanguageListAsync(ByVal userState As Object)
        If (Me.GetLanguageListOperationCompleted Is Nothing) Then
            Me.GetLanguageListOperationCompleted = AddressOf Me.OnGetLanguageListOperationCompleted
        End If
        ' The empty argument array is built fresh on every call, the same as in the synchronous
        ' version.
        Me.InvokeAsync("GetLanguageList", New Object(-1) {}, Me.GetLanguageListOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetLanguageListOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetLanguageListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The event args wrap the language list reply together with the error, cancellation
            ' flag and caller state.
            RaiseEvent GetLanguageListCompleted(Me, New GetLanguageListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetUserLanguage", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetUserLanguage(ByVal lContactID As Long) As String
        ' lContactID is the only value in the request.
        Dim results() As Object = Me.Invoke("GetUserLanguage", New Object() {lContactID})
        ' A String result; Nothing from the service stays Nothing.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetUserLanguageAsync(ByVal lContactID As Long)
        Me.GetUserLanguageAsync(lContactID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetUserLanguageAsync(ByVal lContactID As Long, ByVal userState As Object)
        If (Me.GetUserLanguageOperationCompleted Is Nothing) Then
            Me.GetUserLanguageOperationCompleted = AddressOf Me.OnGetUserLanguageOperationCompleted
        End If
        ' The completion is routed to OnGetUserLanguageOperationCompleted, which raises
        ' GetUserLanguageCompleted.
        Me.InvokeAsync("GetUserLanguage", New Object() {lContactID}, Me.GetUserLanguageOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetUserLanguageOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetUserLanguageCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetUserLanguageCompleted(Me, New GetUserLanguageCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateDcsToken", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdateDcsToken(ByVal iGroupId As Integer, ByVal iLevelId As Integer, ByVal iNumTokens As Integer, ByVal expDate As Date) As Boolean
        ' The date is boxed as a Date, and the XML serializer writes it as a date-time value in
        ' the request.
        Dim results() As Object = Me.Invoke("UpdateDcsToken", New Object() {iGroupId, iLevelId, iNumTokens, expDate})
        ' Converting Object to Boolean with CType turns Nothing into False. A nil reply therefore
        ' reads the same as an explicit False from the service.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Overloads Sub UpdateDcsTokenAsync(ByVal iGroupId As Integer, ByVal iLevelId As Integer, ByVal iNumTokens As Integer, ByVal expDate As Date)
        Me.UpdateDcsTokenAsync(iGroupId, iLevelId, iNumTokens, expDate, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UpdateDcsTokenAsync(ByVal iGroupId As Integer, ByVal iLevelId As Integer, ByVal iNumTokens As Integer, ByVal expDate As Date, ByVal userState As Object)
        If (Me.UpdateDcsTokenOperationCompleted Is Nothing) Then
            Me.UpdateDcsTokenOperationCompleted = AddressOf Me.OnUpdateDcsTokenOperationCompleted
        End If
        ' Argument order is iGroupId, iLevelId, iNumTokens, expDate, mirroring the synchronous
        ' signature. The first three are all Integer, so misordered calls still compile.
        Me.InvokeAsync("UpdateDcsToken", New Object() {iGroupId, iLevelId, iNumTokens, expDate}, Me.UpdateDcsTokenOperationCompleted, userState)
    End Sub
    
    Private Sub OnUpdateDcsTokenOperationCompleted(ByVal arg As Object)
        If (Not (Me.UpdateDcsTokenCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The Boolean outcome stays inside Results until a handler reads it from the event
            ' arguments.
            RaiseEvent UpdateDcsTokenCompleted(Me, New UpdateDcsTokenCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/EncodeBase64", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function EncodeBase64(ByVal text As String) As String
        ' The text is encoded by the remote service, not locally. Every call costs a network round
        ' trip, and the input travels in the request body.
        Dim results() As Object = Me.Invoke("EncodeBase64", New Object() {text})
        ' The encoded form comes back as a String.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub EncodeBase64Async(ByVal text As String)
        Me.EncodeBase64Async(text, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub EncodeBase64Async(ByVal text As String, ByVal userState As Object)
        If (Me.EncodeBase64OperationCompleted Is Nothing) Then
            Me.EncodeBase64OperationCompleted = AddressOf Me.OnEncodeBase64OperationCompleted
        End If
        ' The asynchronous encode is a separate request; its result is only available in
        ' EncodeBase64Completed.
        Me.InvokeAsync("EncodeBase64", New Object() {text}, Me.EncodeBase64OperationCompleted, userState)
    End Sub
    
    Private Sub OnEncodeBase64OperationCompleted(ByVal arg As Object)
        If (Not (Me.EncodeBase64CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent EncodeBase64Completed(Me, New EncodeBase64CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DecodeBase64", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DecodeBase64(ByVal encodedText As String) As String
        ' Decoding also happens on the service. The encoded input is sent as is, and any rejection
        ' of malformed input is whatever the service reports back.
        Dim results() As Object = Me.Invoke("DecodeBase64", New Object() {encodedText})
        ' A service fault during decoding surfaces as an exception from Invoke, before this
        ' conversion runs.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub DecodeBase64Async(ByVal encodedText As String)
        Me.DecodeBase64Async(encodedText, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DecodeBase64Async(ByVal encodedText As String, ByVal userState As Object)
        If (Me.DecodeBase64OperationCompleted Is Nothing) Then
            Me.DecodeBase64OperationCompleted = AddressOf Me.OnDecodeBase64OperationCompleted
        End If
        ' Asynchronous decode; a failure shows up in the completion event's Error instead of being
        ' thrown.
        Me.InvokeAsync("DecodeBase64", New Object() {encodedText}, Me.DecodeBase64OperationCompleted, userState)
    End Sub
    
    Private Sub OnDecodeBase64OperationCompleted(ByVal arg As Object)
        If (Not (Me.DecodeBase64CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent DecodeBase64Completed(Me, New DecodeBase64CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetDummyTemplate", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SetDummyTemplate() As String
        ' A parameterless call that returns a String, using the same empty-array form as
        ' GetLanguageList.
        Dim results() As Object = Me.Invoke("SetDummyTemplate", New Object(-1) {})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SetDummyTemplateAsync()
        Me.SetDummyTemplateAsync(Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetDummyTemplateAsync(ByVal userState As Object)
        If (Me.SetDummyTemplateOperationCompleted Is Nothing) Then
            Me.SetDummyTemplateOperationCompleted = AddressOf Me.OnSetDummyTemplateOperationCompleted
        End If
        ' No request values, so only the callback and userState distinguish this call.
        Me.InvokeAsync("SetDummyTemplate", New Object(-1) {}, Me.SetDummyTemplateOperationCompleted, userState)
    End Sub
    
    Private Sub OnSetDummyTemplateOperationCompleted(ByVal arg As Object)
        If (Not (Me.SetDummyTemplateCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SetDummyTemplateCompleted(Me, New SetDummyTemplateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetEventRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SetEventRecord(ByVal objEventInfo As EventInformation) As EventInformation
        ' objEventInfo is serialized into the request. The returned EventInformation is a separate
        ' instance built from the reply, so the object passed in is not updated and callers must
        ' read the result.
        Dim results() As Object = Me.Invoke("SetEventRecord", New Object() {objEventInfo})
        ' A reference cast: a returned EventInformation passes through and Nothing stays Nothing.
        Return CType(results(0),EventInformation)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SetEventRecordAsync(ByVal objEventInfo As EventInformation)
        Me.SetEventRecordAsync(objEventInfo, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetEventRecordAsync(ByVal objEventInfo As EventInformation, ByVal userState As Object)
        If (Me.SetEventRecordOperationCompleted Is Nothing) Then
            Me.SetEventRecordOperationCompleted = AddressOf Me.OnSetEventRecordOperationCompleted
        End If
        ' The caller's EventInformation is sent as the single request value.
        Me.InvokeAsync("SetEventRecord", New Object() {objEventInfo}, Me.SetEventRecordOperationCompleted, userState)
    End Sub
    
    Private Sub OnSetEventRecordOperationCompleted(ByVal arg As Object)
        If (Not (Me.SetEventRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SetEventRecordCompleted(Me, New SetEventRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetEventRecordList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SetEventRecordList(ByVal objEventInfoList() As EventInformation) As EventInformation
        ' The whole EventInformation array is placed as one element of the Object array, because
        ' the operation has a single array parameter. The call still returns one EventInformation
        ' rather than an array.
        Dim results() As Object = Me.Invoke("SetEventRecordList", New Object() {objEventInfoList})
        ' Only a single EventInformation comes back for the whole list.
        Return CType(results(0),EventInformation)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SetEventRecordListAsync(ByVal objEventInfoList() As EventInformation)
        Me.SetEventRecordListAsync(objEventInfoList, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetEventRecordListAsync(ByVal objEventInfoList() As EventInformation, ByVal userState As Object)
        If (Me.SetEventRecordListOperationCompleted Is Nothing) Then
            Me.SetEventRecordListOperationCompleted = AddressOf Me.OnSetEventRecordListOperationCompleted
        End If
        ' The list is again wrapped as a single parameter value, the same as in the synchronous
        ' call.
        Me.InvokeAsync("SetEventRecordList", New Object() {objEventInfoList}, Me.SetEventRecordListOperationCompleted, userState)
    End Sub
    
    Private Sub OnSetEventRecordListOperationCompleted(ByVal arg As Object)
        If (Not (Me.SetEventRecordListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers get one EventInformation result through the event arguments, not one per
            ' list entry.
            RaiseEvent SetEventRecordListCompleted(Me, New SetEventRecordListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetEventTypes", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetEventTypes() As EventTypeInformation()
        ' A parameterless lookup that returns an EventTypeInformation array.
        Dim results() As Object = Me.Invoke("GetEventTypes", New Object(-1) {})
        ' An array cast; an element type mismatch raises InvalidCastException.
        Return CType(results(0),EventTypeInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetEventTypesAsync()
        Me.GetEventTypesAsync(Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetEventTypesAsync(ByVal userState As Object)
        If (Me.GetEventTypesOperationCompleted Is Nothing) Then
            Me.GetEventTypesOperationCompleted = AddressOf Me.OnGetEventTypesOperationCompleted
        End If
        ' The empty argument array and the cached callback delegate follow the same pattern as
        ' GetLanguageListAsync.
        Me.InvokeAsync("GetEventTypes", New Object(-1) {}, Me.GetEventTypesOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetEventTypesOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetEventTypesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetEventTypesCompleted(Me, New GetEventTypesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateUserRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdateUserRecord(ByVal objUserInformation As UserInformation) As UserInformation
        ' objUserInformation is sent, and the service's version of the record comes back as a new
        ' UserInformation instance.
        Dim results() As Object = Me.Invoke("UpdateUserRecord", New Object() {objUserInformation})
        ' Changes the service makes to the record are only visible in this returned object, not in
        ' the argument.
        Return CType(results(0),UserInformation)
    End Function
    
    '''<remarks/>
    Public Overloads Sub UpdateUserRecordAsync(ByVal objUserInformation As UserInformation)
        Me.UpdateUserRecordAsync(objUserInformation, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UpdateUserRecordAsync(ByVal objUserInformation As UserInformation, ByVal userState As Object)
        If (Me.UpdateUserRecordOperationCompleted Is Nothing) Then
            Me.UpdateUserRecordOperationCompleted = AddressOf Me.OnUpdateUserRecordOperationCompleted
        End If
        ' Asynchronous update; the resulting record arrives through UpdateUserRecordCompleted.
        Me.InvokeAsync("UpdateUserRecord", New Object() {objUserInformation}, Me.UpdateUserRecordOperationCompleted, userState)
    End Sub
    
    Private Sub OnUpdateUserRecordOperationCompleted(ByVal arg As Object)
        If (Not (Me.UpdateUserRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent UpdateUserRecordCompleted(Me, New UpdateUserRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteBuRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DeleteBuRecord(ByVal Userid As Long) As UserInformation
        ' Only the Long Userid is sent, yet the reply is a full UserInformation object.
        Dim results() As Object = Me.Invoke("DeleteBuRecord", New Object() {Userid})
        ' If the service answers with a nil element, the caller receives Nothing.
        Return CType(results(0),UserInformation)
    End Function
    
    '''<remarks/>
    Public Overloads Sub DeleteBuRecordAsync(ByVal Userid As Long)
        Me.DeleteBuRecordAsync(Userid, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeleteBuRecordAsync(ByVal Userid As Long, ByVal userState As Object)
        If (Me.DeleteBuRecordOperationCompleted Is Nothing) Then
            Me.DeleteBuRecordOperationCompleted = AddressOf Me.OnDeleteBuRecordOperationCompleted
        End If
        ' The userState passed here comes back unchanged on DeleteBuRecordCompleted, so callers
        ' can match concurrent deletions.
        Me.InvokeAsync("DeleteBuRecord", New Object() {Userid}, Me.DeleteBuRecordOperationCompleted, userState)
    End Sub
    
    Private Sub OnDeleteBuRecordOperationCompleted(ByVal arg As Object)
        If (Not (Me.DeleteBuRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent DeleteBuRecordCompleted(Me, New DeleteBuRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ResetPassword", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ResetPassword(ByVal objUserInformation As UserInformation) As UserInformation
        ' The full UserInformation object is sent, not only an identifier. The reply is a new
        ' instance reflecting what the service returned.
        Dim results() As Object = Me.Invoke("ResetPassword", New Object() {objUserInformation})
        Return CType(results(0),UserInformation)
    End Function
    
    '''<remarks/>
    Public Overloads Sub ResetPasswordAsync(ByVal objUserInformation As UserInformation)
        Me.ResetPasswordAsync(objUserInformation, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ResetPasswordAsync(ByVal objUserInformation As UserInformation, ByVal userState As Object)
        If (Me.ResetPasswordOperationCompleted Is Nothing) Then
            Me.ResetPasswordOperationCompleted = AddressOf Me.OnResetPasswordOperationCompleted
        End If
        ' Asynchronous form; the outcome and any fault arrive through ResetPasswordCompleted.
        Me.InvokeAsync("ResetPassword", New Object() {objUserInformation}, Me.ResetPasswordOperationCompleted, userState)
    End Sub
    
    Private Sub OnResetPasswordOperationCompleted(ByVal arg As Object)
        If (Not (Me.ResetPasswordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' UserState lets a handler tie this completion to the request that started it.
            RaiseEvent ResetPasswordCompleted(Me, New ResetPasswordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetExportGenericstring", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetExportGenericstring(ByVal str As String) As String
        ' The single string is sent as is, and the String reply is returned after a plain
        ' reference conversion.
        Dim results() As Object = Me.Invoke("GetExportGenericstring", New Object() {str})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetExportGenericstringAsync(ByVal str As String)
        ' Starts the request with no caller state.
        Me.GetExportGenericstringAsync(str, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetExportGenericstringAsync(ByVal str As String, ByVal userState As Object)
        ' The delegate is created once here and reused for later GetExportGenericstring calls.
        If (Me.GetExportGenericstringOperationCompleted Is Nothing) Then
            Me.GetExportGenericstringOperationCompleted = AddressOf Me.OnGetExportGenericstringOperationCompleted
        End If
        ' The request is queued with str as its only value, and completion goes through the stored
        ' delegate.
        Me.InvokeAsync("GetExportGenericstring", New Object() {str}, Me.GetExportGenericstringOperationCompleted, userState)
    End Sub
    
End Class
