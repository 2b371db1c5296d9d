' Client-side SOAP calls to a remote web service for session-log, count, area, life-cycle,
' lookup-list, audit, data-integrity and e-mail operations, each offered as a blocking function
' and as an event-based asynchronous pair. A blocking function packs its arguments by position
' into an Object array and passes it, with the operation name, to the inherited Invoke. Invoke
' builds a document/literal wrapped request from that method's SoapDocumentMethod attribute, and
' the function casts the first returned element to its declared type. Each Async overload without
' userState forwards Nothing to the overload that takes it, which stores a completion delegate in
' that operation's field on first use and then starts InvokeAsync. When the response arrives, the
' library calls the matching private handler, which rewraps the completion data into the
' operation's own event-args type and raises that operation's Completed event if anyone has
' subscribed.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols


Partial Public Class TelvinoInterface
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Completion callback for the asynchronous AutoPublishSessionLogReport call; the library calls
    ''' it once the request finishes, whether it succeeded, faulted or was cancelled.
    ''' </summary>
    Private Sub OnAutoPublishSessionLogReportOperationCompleted(ByVal arg As Object)
        ' Not binds more loosely than Is, so this reads as "the event's hidden backing field is
        ' not Nothing"; with no subscriber the result, including any error, is dropped without
        ' notice.
        If (Not (Me.AutoPublishSessionLogReportCompletedEvent) Is Nothing) Then
            ' The parameter is typed Object because the callback is a SendOrPostCallback; the
            ' library passes an InvokeCompletedEventArgs carrying the Results array, Error, the
            ' Cancelled flag and the caller's userState.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The four values go to the operation-specific args in the order Results, Error,
            ' Cancelled, UserState; the event is raised on the synchronization context captured
            ' when the call was started, such as a UI thread.
            RaiseEvent AutoPublishSessionLogReportCompleted(Me, New AutoPublishSessionLogReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DCSATransSessionLogReport", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DCSATransSessionLogReport(ByVal iServerID As Integer, ByVal dtSessionStart As Date, ByVal dtSessionEnd As Date, ByVal iLastN As Integer, ByVal directoryPath As String) As String
        ' Invoke blocks until the response arrives and throws on a SOAP fault or transport error;
        ' the array must list the five arguments in declared order, because they are matched to
        ' the operation's parameters by position.
        Dim results() As Object = Me.Invoke("DCSATransSessionLogReport", New Object() {iServerID, dtSessionStart, dtSessionEnd, iLastN, directoryPath})
        ' Element 0 of the results is the return value; CType passes a Nothing string through
        ' unchanged rather than turning it into an empty string.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub DCSATransSessionLogReportAsync(ByVal iServerID As Integer, ByVal dtSessionStart As Date, ByVal dtSessionEnd As Date, ByVal iLastN As Integer, ByVal directoryPath As String)
        ' With Nothing as userState, completion handlers cannot tell this call apart from other
        ' calls to the same operation.
        Me.DCSATransSessionLogReportAsync(iServerID, dtSessionStart, dtSessionEnd, iLastN, directoryPath, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DCSATransSessionLogReportAsync(ByVal iServerID As Integer, ByVal dtSessionStart As Date, ByVal dtSessionEnd As Date, ByVal iLastN As Integer, ByVal directoryPath As String, ByVal userState As Object)
        ' The delegate is created once and kept in the field, so later calls reuse the same
        ' callback instead of building a new delegate each time.
        If (Me.DCSATransSessionLogReportOperationCompleted Is Nothing) Then
            ' AddressOf binds to this instance, so the callback raises events on the same proxy
            ' object that started the call.
            Me.DCSATransSessionLogReportOperationCompleted = AddressOf Me.OnDCSATransSessionLogReportOperationCompleted
        End If
        ' InvokeAsync returns at once; the operation name must match the blocking function's name
        ' exactly, because the library looks up the SOAP metadata by that method name, so renaming
        ' the function without both strings breaks both call styles.
        Me.InvokeAsync("DCSATransSessionLogReport", New Object() {iServerID, dtSessionStart, dtSessionEnd, iLastN, directoryPath}, Me.DCSATransSessionLogReportOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs when a DCSATransSessionLogReport request started by the userState overload finishes;
    ''' its only link to that overload is the delegate stored in
    ''' DCSATransSessionLogReportOperationCompleted.
    ''' </summary>
    Private Sub OnDCSATransSessionLogReportOperationCompleted(ByVal arg As Object)
        ' Checking the event's backing field skips building event args that no handler would
        ' receive.
        If (Not (Me.DCSATransSessionLogReportCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' A failed or cancelled call still raises this event, with Error or Cancelled set, so
            ' subscribers see every outcome, not only successes.
            RaiseEvent DCSATransSessionLogReportCompleted(Me, New DCSATransSessionLogReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LogCount", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function LogCount(ByVal iGroupLevel As Integer, ByVal iUserRole As Integer, ByVal iLogTable As Integer, ByVal iSessionType As Integer, ByVal iServerID As Integer, ByVal stDate As Date, ByVal endDate As Date) As Long
        ' Seven arguments, five Integer codes then two dates, are sent in this order; swapping two
        ' of the Integer arguments still compiles and sends the wrong filter values.
        Dim results() As Object = Me.Invoke("LogCount", New Object() {iGroupLevel, iUserRole, iLogTable, iSessionType, iServerID, stDate, endDate})
        ' CType unboxes the result to Long; if results(0) were Nothing, VB conversion would give 0
        ' rather than throw, which looks the same as a real count of zero.
        Return CType(results(0),Long)
    End Function
    
    '''<remarks/>
    Public Overloads Sub LogCountAsync(ByVal iGroupLevel As Integer, ByVal iUserRole As Integer, ByVal iLogTable As Integer, ByVal iSessionType As Integer, ByVal iServerID As Integer, ByVal stDate As Date, ByVal endDate As Date)
        Me.LogCountAsync(iGroupLevel, iUserRole, iLogTable, iSessionType, iServerID, stDate, endDate, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub LogCountAsync(ByVal iGroupLevel As Integer, ByVal iUserRole As Integer, ByVal iLogTable As Integer, ByVal iSessionType As Integer, ByVal iServerID As Integer, ByVal stDate As Date, ByVal endDate As Date, ByVal userState As Object)
        ' Each operation owns a separate delegate field, so the completion of one operation never
        ' reaches another operation's handler.
        If (Me.LogCountOperationCompleted Is Nothing) Then
            Me.LogCountOperationCompleted = AddressOf Me.OnLogCountOperationCompleted
        End If
        ' A non-Nothing userState lets the inherited CancelAsync target this particular call; two
        ' pending calls must not share the same userState object, or InvokeAsync rejects the
        ' second one.
        Me.InvokeAsync("LogCount", New Object() {iGroupLevel, iUserRole, iLogTable, iSessionType, iServerID, stDate, endDate}, Me.LogCountOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Relays the outcome of an asynchronous LogCount request to the LogCountCompleted subscribers.
    ''' </summary>
    Private Sub OnLogCountOperationCompleted(ByVal arg As Object)
        If (Not (Me.LogCountCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results is passed on as the whole Object array; this handler does not unbox the Long
            ' count itself.
            RaiseEvent LogCountCompleted(Me, New LogCountCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetAreaReport", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetAreaReport(ByVal dataSourceIds As String) As AdminAreaReportInformation()
        ' All data-source identifiers travel in one String argument, so any list format is decided
        ' by the caller and the service, not by this proxy.
        Dim results() As Object = Me.Invoke("GetAreaReport", New Object() {dataSourceIds})
        ' CType yields Nothing when results(0) is Nothing rather than building an empty array, so
        ' a caller looping over the result checks for Nothing first.
        Return CType(results(0),AdminAreaReportInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetAreaReportAsync(ByVal dataSourceIds As String)
        Me.GetAreaReportAsync(dataSourceIds, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetAreaReportAsync(ByVal dataSourceIds As String, ByVal userState As Object)
        If (Me.GetAreaReportOperationCompleted Is Nothing) Then
            Me.GetAreaReportOperationCompleted = AddressOf Me.OnGetAreaReportOperationCompleted
        End If
        ' The argument array is built fresh for each call, so every pending request carries its
        ' own copy of the values it was started with.
        Me.InvokeAsync("GetAreaReport", New Object() {dataSourceIds}, Me.GetAreaReportOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetAreaReportOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetAreaReportCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' GetAreaReportCompletedEventArgs receives the raw Results array, with the
            ' AdminAreaReportInformation array at index 0 when no error occurred.
            RaiseEvent GetAreaReportCompleted(Me, New GetAreaReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetLifeCycleDataReport", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetLifeCycleDataReport(ByVal reportBy As Integer, ByVal strUnitIDs As String, ByVal startDate As Date, ByVal endDate As Date, ByVal strRptInterval As String, ByVal strRptIntervalValue As String, ByVal strCompanyIds As String, ByVal strProductIds As String, ByVal strPlantIds As String, ByVal strModelIds As String, ByVal useNewMethod As Integer, ByVal iAreaID As Integer) As LifeCycleDataInformation()
        ' Twelve arguments in fixed positions: reportBy at index 0, strUnitIDs at 1, the two dates
        ' at 2 and 3, six more Strings at 4 to 9, useNewMethod at 10 and iAreaID at 11; reordering
        ' any two Strings compiles and sends mismatched filters.
        Dim results() As Object = Me.Invoke("GetLifeCycleDataReport", New Object() {reportBy, strUnitIDs, startDate, endDate, strRptInterval, strRptIntervalValue, strCompanyIds, strProductIds, strPlantIds, strModelIds, useNewMethod, iAreaID})
        Return CType(results(0),LifeCycleDataInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetLifeCycleDataReportAsync(ByVal reportBy As Integer, ByVal strUnitIDs As String, ByVal startDate As Date, ByVal endDate As Date, ByVal strRptInterval As String, ByVal strRptIntervalValue As String, ByVal strCompanyIds As String, ByVal strProductIds As String, ByVal strPlantIds As String, ByVal strModelIds As String, ByVal useNewMethod As Integer, ByVal iAreaID As Integer)
        ' The thirteenth argument, userState, is Nothing; the other twelve keep the same positions
        ' as in the blocking call.
        Me.GetLifeCycleDataReportAsync(reportBy, strUnitIDs, startDate, endDate, strRptInterval, strRptIntervalValue, strCompanyIds, strProductIds, strPlantIds, strModelIds, useNewMethod, iAreaID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetLifeCycleDataReportAsync(ByVal reportBy As Integer, ByVal strUnitIDs As String, ByVal startDate As Date, ByVal endDate As Date, ByVal strRptInterval As String, ByVal strRptIntervalValue As String, ByVal strCompanyIds As String, ByVal strProductIds As String, ByVal strPlantIds As String, ByVal strModelIds As String, ByVal useNewMethod As Integer, ByVal iAreaID As Integer, ByVal userState As Object)
        If (Me.GetLifeCycleDataReportOperationCompleted Is Nothing) Then
            Me.GetLifeCycleDataReportOperationCompleted = AddressOf Me.OnGetLifeCycleDataReportOperationCompleted
        End If
        ' This array must stay in the same order as the one in GetLifeCycleDataReport, because
        ' both are serialized against the same operation metadata.
        Me.InvokeAsync("GetLifeCycleDataReport", New Object() {reportBy, strUnitIDs, startDate, endDate, strRptInterval, strRptIntervalValue, strCompanyIds, strProductIds, strPlantIds, strModelIds, useNewMethod, iAreaID}, Me.GetLifeCycleDataReportOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetLifeCycleDataReportOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetLifeCycleDataReportCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetLifeCycleDataReportCompleted(Me, New GetLifeCycleDataReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetInspPrgStatusInformationList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetInspPrgStatusInformationList() As InspPrgStatusInformation()
        ' New Object(-1) {} declares an upper bound of -1, which gives a zero-length array; Invoke
        ' still needs an array even when the operation takes no parameters.
        Dim results() As Object = Me.Invoke("GetInspPrgStatusInformationList", New Object(-1) {})
        Return CType(results(0),InspPrgStatusInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetInspPrgStatusInformationListAsync()
        Me.GetInspPrgStatusInformationListAsync(Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetInspPrgStatusInformationListAsync(ByVal userState As Object)
        ' GetInspPrgStatusInformationListOperationCompleted stays Nothing until the first
        ' asynchronous call, so a proxy used only synchronously never creates this delegate.
        If (Me.GetInspPrgStatusInformationListOperationCompleted Is Nothing) Then
            Me.GetInspPrgStatusInformationListOperationCompleted = AddressOf Me.OnGetInspPrgStatusInformationListOperationCompleted
        End If
        ' Uses the same zero-length argument array as the blocking call.
        Me.InvokeAsync("GetInspPrgStatusInformationList", New Object(-1) {}, Me.GetInspPrgStatusInformationListOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetInspPrgStatusInformationListOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetInspPrgStatusInformationListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetInspPrgStatusInformationListCompleted(Me, New GetInspPrgStatusInformationListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetSelectTblInformationList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSelectTblInformationList() As SelectTblInformation()
        Dim results() As Object = Me.Invoke("GetSelectTblInformationList", New Object(-1) {})
        Return CType(results(0),SelectTblInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetSelectTblInformationListAsync()
        ' Delegates to the userState overload, which also holds the delegate setup, so both entry
        ' points follow one path.
        Me.GetSelectTblInformationListAsync(Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetSelectTblInformationListAsync(ByVal userState As Object)
        If (Me.GetSelectTblInformationListOperationCompleted Is Nothing) Then
            Me.GetSelectTblInformationListOperationCompleted = AddressOf Me.OnGetSelectTblInformationListOperationCompleted
        End If
        Me.InvokeAsync("GetSelectTblInformationList", New Object(-1) {}, Me.GetSelectTblInformationListOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises GetSelectTblInformationListCompleted; the payload is the SelectTblInformation array
    ''' inside Results.
    ''' </summary>
    Private Sub OnGetSelectTblInformationListOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetSelectTblInformationListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetSelectTblInformationListCompleted(Me, New GetSelectTblInformationListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetAreaTblInformationList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetAreaTblInformationList() As AreaTblInformation()
        ' Another parameterless lookup; the only input on the wire is the empty wrapper element
        ' for the operation.
        Dim results() As Object = Me.Invoke("GetAreaTblInformationList", New Object(-1) {})
        Return CType(results(0),AreaTblInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetAreaTblInformationListAsync()
        Me.GetAreaTblInformationListAsync(Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetAreaTblInformationListAsync(ByVal userState As Object)
        If (Me.GetAreaTblInformationListOperationCompleted Is Nothing) Then
            Me.GetAreaTblInformationListOperationCompleted = AddressOf Me.OnGetAreaTblInformationListOperationCompleted
        End If
        Me.InvokeAsync("GetAreaTblInformationList", New Object(-1) {}, Me.GetAreaTblInformationListOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetAreaTblInformationListOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetAreaTblInformationListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetAreaTblInformationListCompleted(Me, New GetAreaTblInformationListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetSystemAuditInformationList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSystemAuditInformationList(ByVal startDate As Date, ByVal endDate As Date) As SystemAuditInformation()
        ' startDate and endDate are passed exactly as given; nothing here checks that startDate
        ' comes before endDate, so any range check is left to the caller or the service.
        Dim results() As Object = Me.Invoke("GetSystemAuditInformationList", New Object() {startDate, endDate})
        Return CType(results(0),SystemAuditInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetSystemAuditInformationListAsync(ByVal startDate As Date, ByVal endDate As Date)
        Me.GetSystemAuditInformationListAsync(startDate, endDate, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetSystemAuditInformationListAsync(ByVal startDate As Date, ByVal endDate As Date, ByVal userState As Object)
        If (Me.GetSystemAuditInformationListOperationCompleted Is Nothing) Then
            Me.GetSystemAuditInformationListOperationCompleted = AddressOf Me.OnGetSystemAuditInformationListOperationCompleted
        End If
        Me.InvokeAsync("GetSystemAuditInformationList", New Object() {startDate, endDate}, Me.GetSystemAuditInformationListOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetSystemAuditInformationListOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetSystemAuditInformationListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Cancelled is True when the call was cancelled through the inherited CancelAsync with
            ' this call's userState.
            RaiseEvent GetSystemAuditInformationListCompleted(Me, New GetSystemAuditInformationListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetSystemAuditReportList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSystemAuditReportList(ByVal startDate As Date, ByVal endDate As Date, ByVal auditType As Integer, ByVal directoryPath As String, ByVal groupId As Integer) As String
        ' Five arguments: the date range, the Integer auditType, a directoryPath string and
        ' groupId; like the other calls here that take a directory path, the result comes back as
        ' a single String rather than a typed array.
        Dim results() As Object = Me.Invoke("GetSystemAuditReportList", New Object() {startDate, endDate, auditType, directoryPath, groupId})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetSystemAuditReportListAsync(ByVal startDate As Date, ByVal endDate As Date, ByVal auditType As Integer, ByVal directoryPath As String, ByVal groupId As Integer)
        Me.GetSystemAuditReportListAsync(startDate, endDate, auditType, directoryPath, groupId, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetSystemAuditReportListAsync(ByVal startDate As Date, ByVal endDate As Date, ByVal auditType As Integer, ByVal directoryPath As String, ByVal groupId As Integer, ByVal userState As Object)
        If (Me.GetSystemAuditReportListOperationCompleted Is Nothing) Then
            Me.GetSystemAuditReportListOperationCompleted = AddressOf Me.OnGetSystemAuditReportListOperationCompleted
        End If
        ' userState goes to InvokeAsync separately, outside the argument array, so it never
        ' reaches the service.
        Me.InvokeAsync("GetSystemAuditReportList", New Object() {startDate, endDate, auditType, directoryPath, groupId}, Me.GetSystemAuditReportListOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetSystemAuditReportListOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetSystemAuditReportListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetSystemAuditReportListCompleted(Me, New GetSystemAuditReportListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SendEMail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SendEMail(ByVal strModuleName As String, ByVal strToName As String, ByVal toEmail As String, ByVal ccEmail As String, ByVal bccEmail As String, ByVal senderEmail As String, ByVal senderName As String, ByVal strSubject As String, ByVal strBody As String, ByVal strAttachment As String) As Boolean
        ' Ten String arguments in order: module name, recipient name, to, cc, bcc, sender address,
        ' sender name, subject, body and attachment; because all are Strings, a misordered call
        ' compiles and puts mail fields in the wrong places.
        Dim results() As Object = Me.Invoke("SendEMail", New Object() {strModuleName, strToName, toEmail, ccEmail, bccEmail, senderEmail, senderName, strSubject, strBody, strAttachment})
        ' Under VB conversion rules, CType of Nothing to Boolean gives False, so a missing value
        ' reads the same as a reported failure.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SendEMailAsync(ByVal strModuleName As String, ByVal strToName As String, ByVal toEmail As String, ByVal ccEmail As String, ByVal bccEmail As String, ByVal senderEmail As String, ByVal senderName As String, ByVal strSubject As String, ByVal strBody As String, ByVal strAttachment As String)
        Me.SendEMailAsync(strModuleName, strToName, toEmail, ccEmail, bccEmail, senderEmail, senderName, strSubject, strBody, strAttachment, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SendEMailAsync(ByVal strModuleName As String, ByVal strToName As String, ByVal toEmail As String, ByVal ccEmail As String, ByVal bccEmail As String, ByVal senderEmail As String, ByVal senderName As String, ByVal strSubject As String, ByVal strBody As String, ByVal strAttachment As String, ByVal userState As Object)
        If (Me.SendEMailOperationCompleted Is Nothing) Then
            Me.SendEMailOperationCompleted = AddressOf Me.OnSendEMailOperationCompleted
        End If
        Me.InvokeAsync("SendEMail", New Object() {strModuleName, strToName, toEmail, ccEmail, bccEmail, senderEmail, senderName, strSubject, strBody, strAttachment}, Me.SendEMailOperationCompleted, userState)
    End Sub
    
    Private Sub OnSendEMailOperationCompleted(ByVal arg As Object)
        If (Not (Me.SendEMailCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The Boolean result stays boxed inside Results when it is handed to
            ' SendEMailCompletedEventArgs.
            RaiseEvent SendEMailCompleted(Me, New SendEMailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/QDMEMail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function QDMEMail(ByVal lWuID As Long, ByVal iccFlag As Integer, ByVal ibccFlag As Integer, ByVal strSubject As String, ByVal strBody As String, ByVal strAttachment As String) As String
        ' lWuID is a Long, iccFlag and ibccFlag are Integers, and subject, body and attachment
        ' Strings follow; unlike SendEMail, no addresses are passed, and the result is a String
        ' rather than a Boolean.
        Dim results() As Object = Me.Invoke("QDMEMail", New Object() {lWuID, iccFlag, ibccFlag, strSubject, strBody, strAttachment})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub QDMEMailAsync(ByVal lWuID As Long, ByVal iccFlag As Integer, ByVal ibccFlag As Integer, ByVal strSubject As String, ByVal strBody As String, ByVal strAttachment As String)
        Me.QDMEMailAsync(lWuID, iccFlag, ibccFlag, strSubject, strBody, strAttachment, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub QDMEMailAsync(ByVal lWuID As Long, ByVal iccFlag As Integer, ByVal ibccFlag As Integer, ByVal strSubject As String, ByVal strBody As String, ByVal strAttachment As String, ByVal userState As Object)
        If (Me.QDMEMailOperationCompleted Is Nothing) Then
            Me.QDMEMailOperationCompleted = AddressOf Me.OnQDMEMailOperationCompleted
        End If
        Me.InvokeAsync("QDMEMail", New Object() {lWuID, iccFlag, ibccFlag, strSubject, strBody, strAttachment}, Me.QDMEMailOperationCompleted, userState)
    End Sub
    
    Private Sub OnQDMEMailOperationCompleted(ByVal arg As Object)
        If (Not (Me.QDMEMailCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent QDMEMailCompleted(Me, New QDMEMailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDataIntegritySPReportDetails", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetDataIntegritySPReportDetails(ByVal l_wUserID As Long, ByVal DatasourceID As Long, ByVal StartDate As Date, ByVal EndDate As Date, ByVal DirectoryPath As String) As String
        ' Two Long identifiers, a date range and a directory path, in that order; the first four
        ' match GetDataIntegrityReportDetails, which returns typed rows instead of a String.
        Dim results() As Object = Me.Invoke("GetDataIntegritySPReportDetails", New Object() {l_wUserID, DatasourceID, StartDate, EndDate, DirectoryPath})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetDataIntegritySPReportDetailsAsync(ByVal l_wUserID As Long, ByVal DatasourceID As Long, ByVal StartDate As Date, ByVal EndDate As Date, ByVal DirectoryPath As String)
        Me.GetDataIntegritySPReportDetailsAsync(l_wUserID, DatasourceID, StartDate, EndDate, DirectoryPath, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetDataIntegritySPReportDetailsAsync(ByVal l_wUserID As Long, ByVal DatasourceID As Long, ByVal StartDate As Date, ByVal EndDate As Date, ByVal DirectoryPath As String, ByVal userState As Object)
        ' The delegate field must be set before InvokeAsync runs, because the call takes the
        ' field's current value as its callback.
        If (Me.GetDataIntegritySPReportDetailsOperationCompleted Is Nothing) Then
            Me.GetDataIntegritySPReportDetailsOperationCompleted = AddressOf Me.OnGetDataIntegritySPReportDetailsOperationCompleted
        End If
        Me.InvokeAsync("GetDataIntegritySPReportDetails", New Object() {l_wUserID, DatasourceID, StartDate, EndDate, DirectoryPath}, Me.GetDataIntegritySPReportDetailsOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetDataIntegritySPReportDetailsOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetDataIntegritySPReportDetailsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetDataIntegritySPReportDetailsCompleted(Me, New GetDataIntegritySPReportDetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDataIntegrityReportDetails", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetDataIntegrityReportDetails(ByVal l_wUserID As Long, ByVal DatasourceID As Long, ByVal StartDate As Date, ByVal EndDate As Date) As DataIntegrityReportInformation()
        ' Takes the same l_wUserID, DatasourceID, StartDate and EndDate as
        ' GetDataIntegritySPReportDetails, but no DirectoryPath.
        Dim results() As Object = Me.Invoke("GetDataIntegrityReportDetails", New Object() {l_wUserID, DatasourceID, StartDate, EndDate})
        Return CType(results(0),DataIntegrityReportInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetDataIntegrityReportDetailsAsync(ByVal l_wUserID As Long, ByVal DatasourceID As Long, ByVal StartDate As Date, ByVal EndDate As Date)
        Me.GetDataIntegrityReportDetailsAsync(l_wUserID, DatasourceID, StartDate, EndDate, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetDataIntegrityReportDetailsAsync(ByVal l_wUserID As Long, ByVal DatasourceID As Long, ByVal StartDate As Date, ByVal EndDate As Date, ByVal userState As Object)
        If (Me.GetDataIntegrityReportDetailsOperationCompleted Is Nothing) Then
            Me.GetDataIntegrityReportDetailsOperationCompleted = AddressOf Me.OnGetDataIntegrityReportDetailsOperationCompleted
        End If
        Me.InvokeAsync("GetDataIntegrityReportDetails", New Object() {l_wUserID, DatasourceID, StartDate, EndDate}, Me.GetDataIntegrityReportDetailsOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetDataIntegrityReportDetailsOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetDataIntegrityReportDetailsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetDataIntegrityReportDetailsCompleted(Me, New GetDataIntegrityReportDetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetIDataReportPartDetails", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetIDataReportPartDetails(ByVal DatasourceID As Long, ByVal ActiveOnly As Boolean) As IDataReportPartInformation()
        ' Two arguments on the wire: DatasourceID first, then the ActiveOnly Boolean.
        Dim results() As Object = Me.Invoke("GetIDataReportPartDetails", New Object() {DatasourceID, ActiveOnly})
        Return CType(results(0),IDataReportPartInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetIDataReportPartDetailsAsync(ByVal DatasourceID As Long, ByVal ActiveOnly As Boolean)
        Me.GetIDataReportPartDetailsAsync(DatasourceID, ActiveOnly, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetIDataReportPartDetailsAsync(ByVal DatasourceID As Long, ByVal ActiveOnly As Boolean, ByVal userState As Object)
        If (Me.GetIDataReportPartDetailsOperationCompleted Is Nothing) Then
            Me.GetIDataReportPartDetailsOperationCompleted = AddressOf Me.OnGetIDataReportPartDetailsOperationCompleted
        End If
        Me.InvokeAsync("GetIDataReportPartDetails", New Object() {DatasourceID, ActiveOnly}, Me.GetIDataReportPartDetailsOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Handler for GetIDataReportPartDetails; Results holds the IDataReportPartInformation array at
    ''' index 0 when no error occurred.
    ''' </summary>
    Private Sub OnGetIDataReportPartDetailsOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetIDataReportPartDetailsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Like every handler here, it raises nothing unless GetIDataReportPartDetailsCompleted
            ' has a subscriber.
            RaiseEvent GetIDataReportPartDetailsCompleted(Me, New GetIDataReportPartDetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
