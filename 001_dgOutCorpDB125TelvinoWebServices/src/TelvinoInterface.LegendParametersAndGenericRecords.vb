' Wraps a set of remote SOAP operations covering autopublish report info, legend list parameters,
' generic table records, statistics, error logs, business units, data sources, parts, devices and
' record counts. Each blocking method packs its arguments into an object array in declared order,
' passes it to the inherited Invoke, and casts the first returned element to the declared result
' type. Each asynchronous starter stores a callback delegate in a field the first time it runs,
' then calls InvokeAsync with the same operation name, the same arguments and a caller-supplied
' state object. When a response or failure arrives, the base class calls the private completion
' handler, which wraps the outcome in an operation-specific event-args object and raises the
' matching Completed event only if a handler is attached. The operation-name strings, the delegate
' fields and the event names are class-level state tied together by name, so they must stay in
' step for every operation.
Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Partial Public Class TelvinoInterface
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

    ''' <summary>
    ''' The base class calls this handler after an asynchronous SetLegendListParameters call
    ''' finishes, passing the outcome as the single argument. Under the event-based async pattern
    ''' the call comes through the synchronization context captured when the operation started, so
    ''' in a UI application the event fires on the UI thread.
    ''' </summary>
    Private Sub OnSetLegendListParametersOperationCompleted(ByVal arg As Object)
        ' VB keeps an event's subscribers in a hidden field named after the event plus "Event".
        ' When nobody has subscribed, nothing is raised, and the result, including any error, is
        ' discarded without notice.
        If (Not (Me.SetLegendListParametersCompletedEvent) Is Nothing) Then
            ' The base class hands an InvokeCompletedEventArgs to this callback; if the handler
            ' were called with any other object, the cast would throw InvalidCastException.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The whole Results array is passed on, and the typed event-args class picks the
            ' return value out of it. Error is set when the call failed, Cancelled reports
            ' cancellation, and UserState is the object given to the Async starter.
            RaiseEvent SetLegendListParametersCompleted(Me, New SetLegendListParametersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Document/literal with Wrapped parameters means the request body is one element named after
    ''' the operation, with one child per parameter named after that parameter. Renaming a method
    ''' parameter therefore changes the XML sent to the server.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetAutopublishReportInfo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function GetAutopublishReportInfo(ByVal strAPReportName As String) As AutopublishReportInformation
        ' Invoke finds this method's SOAP metadata by the name string, so the string must match
        ' the method name exactly. The array order must match the declared parameter order.
        Dim results() As Object = Me.Invoke("GetAutopublishReportInfo", New Object() {strAPReportName})
        ' Element 0 is the deserialized return value. If the response carries no value, the cast
        ' yields Nothing instead of throwing.
        Return CType(results(0), AutopublishReportInformation)
    End Function

    ''' <summary>
    ''' Passes Nothing as the state object, so a handler receiving several of these completions
    ''' cannot tell them apart by UserState.
    ''' </summary>
    Public Overloads Sub GetAutopublishReportInfoAsync(ByVal strAPReportName As String)
        Me.GetAutopublishReportInfoAsync(strAPReportName, Nothing)
    End Sub

    Public Overloads Sub GetAutopublishReportInfoAsync(ByVal strAPReportName As String, ByVal userState As Object)
        ' The delegate is built on the first asynchronous call and reused afterwards, so every
        ' later call shares one callback instance instead of allocating a new one.
        If (Me.GetAutopublishReportInfoOperationCompleted Is Nothing) Then
            Me.GetAutopublishReportInfoOperationCompleted = AddressOf Me.OnGetAutopublishReportInfoOperationCompleted
        End If
        ' Returns as soon as the request is queued. The report info arrives only through the
        ' GetAutopublishReportInfoCompleted event, so a caller that has not subscribed never sees
        ' the result or any error.
        Me.InvokeAsync("GetAutopublishReportInfo", New Object() {strAPReportName}, Me.GetAutopublishReportInfoOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Runs when an asynchronous GetAutopublishReportInfo call ends, whether it succeeded, failed
    ''' or was cancelled.
    ''' </summary>
    Private Sub OnGetAutopublishReportInfoOperationCompleted(ByVal arg As Object)
        ' With no subscriber attached, the completed call produces no visible effect.
        If (Not (Me.GetAutopublishReportInfoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The event-args object receives the raw Results array; the error and cancel flags
            ' from the base class are passed through unchanged.
            RaiseEvent GetAutopublishReportInfoCompleted(Me, New GetAutopublishReportInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Uses the same wrapped literal binding as the other operations; the request element holds
    ''' lDataSetID followed by strAPReportName.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/VerifyAutopublishReportInfo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function VerifyAutopublishReportInfo(ByVal lDataSetID As Long, ByVal strAPReportName As String) As AutopublishReportInformation()
        ' For example, a call with 42 and "Weekly" sends the array {42L, "Weekly"}, and the server
        ' sees lDataSetID = 42 and strAPReportName = "Weekly". Swapping the two array entries
        ' would misalign the XML elements.
        Dim results() As Object = Me.Invoke("VerifyAutopublishReportInfo", New Object() {lDataSetID, strAPReportName})
        ' The cast targets the array type. If the server returns no array element, the result is
        ' Nothing rather than an empty array, so callers should check for both.
        Return CType(results(0), AutopublishReportInformation())
    End Function

    Public Overloads Sub VerifyAutopublishReportInfoAsync(ByVal lDataSetID As Long, ByVal strAPReportName As String)
        Me.VerifyAutopublishReportInfoAsync(lDataSetID, strAPReportName, Nothing)
    End Sub

    ''' <summary>
    ''' Shares the lazy delegate setup used by every starter in this class; the two arguments are
    ''' packed in the same order as in the blocking version.
    ''' </summary>
    Public Overloads Sub VerifyAutopublishReportInfoAsync(ByVal lDataSetID As Long, ByVal strAPReportName As String, ByVal userState As Object)
        If (Me.VerifyAutopublishReportInfoOperationCompleted Is Nothing) Then
            Me.VerifyAutopublishReportInfoOperationCompleted = AddressOf Me.OnVerifyAutopublishReportInfoOperationCompleted
        End If
        Me.InvokeAsync("VerifyAutopublishReportInfo", New Object() {lDataSetID, strAPReportName}, Me.VerifyAutopublishReportInfoOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Runs when an asynchronous VerifyAutopublishReportInfo call ends and forwards its outcome to
    ''' subscribers.
    ''' </summary>
    Private Sub OnVerifyAutopublishReportInfoOperationCompleted(ByVal arg As Object)
        If (Not (Me.VerifyAutopublishReportInfoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent VerifyAutopublishReportInfoCompleted(Me, New VerifyAutopublishReportInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Request element GetLegendListParameters carries a single lAPReportID child of XML type long.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetLegendListParameters", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function GetLegendListParameters(ByVal lAPReportID As Long) As LegendListParametersInformation
        Dim results() As Object = Me.Invoke("GetLegendListParameters", New Object() {lAPReportID})
        ' Returns one parameters object, or Nothing if the response holds no value.
        Return CType(results(0), LegendListParametersInformation)
    End Function

    Public Overloads Sub GetLegendListParametersAsync(ByVal lAPReportID As Long)
        Me.GetLegendListParametersAsync(lAPReportID, Nothing)
    End Sub

    ''' <summary>
    ''' The state object is stored by the base class and handed back untouched as UserState in
    ''' GetLegendListParametersCompletedEventArgs.
    ''' </summary>
    Public Overloads Sub GetLegendListParametersAsync(ByVal lAPReportID As Long, ByVal userState As Object)
        If (Me.GetLegendListParametersOperationCompleted Is Nothing) Then
            Me.GetLegendListParametersOperationCompleted = AddressOf Me.OnGetLegendListParametersOperationCompleted
        End If
        Me.InvokeAsync("GetLegendListParameters", New Object() {lAPReportID}, Me.GetLegendListParametersOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Runs when an asynchronous GetLegendListParameters call ends and passes its results to
    ''' GetLegendListParametersCompleted subscribers.
    ''' </summary>
    Private Sub OnGetLegendListParametersOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetLegendListParametersCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetLegendListParametersCompleted(Me, New GetLegendListParametersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' The parameters object is serialized by XmlSerializer from its public fields and properties;
    ''' a member the serializer cannot see is not sent.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateLegendListParameters", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function UpdateLegendListParameters(ByVal objLLInformation As LegendListParametersInformation) As LegendListParametersInformation
        ' The argument is sent in a one-element array; passing Nothing sends the parameter with no
        ' content instead of failing on the client.
        Dim results() As Object = Me.Invoke("UpdateLegendListParameters", New Object() {objLLInformation})
        Return CType(results(0), LegendListParametersInformation)
    End Function

    Public Overloads Sub UpdateLegendListParametersAsync(ByVal objLLInformation As LegendListParametersInformation)
        Me.UpdateLegendListParametersAsync(objLLInformation, Nothing)
    End Sub

    ''' <summary>
    ''' Same starter pattern: the delegate is cached on first use and the update object plus state
    ''' object go to InvokeAsync.
    ''' </summary>
    Public Overloads Sub UpdateLegendListParametersAsync(ByVal objLLInformation As LegendListParametersInformation, ByVal userState As Object)
        If (Me.UpdateLegendListParametersOperationCompleted Is Nothing) Then
            Me.UpdateLegendListParametersOperationCompleted = AddressOf Me.OnUpdateLegendListParametersOperationCompleted
        End If
        ' The object is serialized when the request is built. Changing it after this call returns
        ' may or may not be reflected in what is sent, so callers should leave it alone until the
        ' completion fires.
        Me.InvokeAsync("UpdateLegendListParameters", New Object() {objLLInformation}, Me.UpdateLegendListParametersOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Runs when an asynchronous UpdateLegendListParameters call ends and forwards the result to
    ''' UpdateLegendListParametersCompleted.
    ''' </summary>
    Private Sub OnUpdateLegendListParametersOperationCompleted(ByVal arg As Object)
        If (Not (Me.UpdateLegendListParametersCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent UpdateLegendListParametersCompleted(Me, New UpdateLegendListParametersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Delete takes the whole parameters object rather than an ID, so the server receives every
    ''' serialized member.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteLegendListParameters", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function DeleteLegendListParameters(ByVal objLLInformation As LegendListParametersInformation) As LegendListParametersInformation
        Dim results() As Object = Me.Invoke("DeleteLegendListParameters", New Object() {objLLInformation})
        Return CType(results(0), LegendListParametersInformation)
    End Function

    Public Overloads Sub DeleteLegendListParametersAsync(ByVal objLLInformation As LegendListParametersInformation)
        Me.DeleteLegendListParametersAsync(objLLInformation, Nothing)
    End Sub

    ''' <summary>
    ''' Caches the deletion callback on first use, then queues the request with the caller's state.
    ''' </summary>
    Public Overloads Sub DeleteLegendListParametersAsync(ByVal objLLInformation As LegendListParametersInformation, ByVal userState As Object)
        If (Me.DeleteLegendListParametersOperationCompleted Is Nothing) Then
            Me.DeleteLegendListParametersOperationCompleted = AddressOf Me.OnDeleteLegendListParametersOperationCompleted
        End If
        Me.InvokeAsync("DeleteLegendListParameters", New Object() {objLLInformation}, Me.DeleteLegendListParametersOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Runs when an asynchronous DeleteLegendListParameters call ends and raises
    ''' DeleteLegendListParametersCompleted if someone subscribed.
    ''' </summary>
    Private Sub OnDeleteLegendListParametersOperationCompleted(ByVal arg As Object)
        If (Not (Me.DeleteLegendListParametersCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent DeleteLegendListParametersCompleted(Me, New DeleteLegendListParametersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Request element carries iTableID as XML int and strName as string, in that order.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetGenericIDByName", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function GetGenericIDByName(ByVal iTableID As Integer, ByVal strName As String) As RalnezoGenericInformation()
        ' iTableID is Integer while most other IDs in this class are Long; changing its type would
        ' change the XML schema type sent to the server.
        Dim results() As Object = Me.Invoke("GetGenericIDByName", New Object() {iTableID, strName})
        Return CType(results(0), RalnezoGenericInformation())
    End Function

    Public Overloads Sub GetGenericIDByNameAsync(ByVal iTableID As Integer, ByVal strName As String)
        Me.GetGenericIDByNameAsync(iTableID, strName, Nothing)
    End Sub

    ''' <summary>
    ''' The cached delegate and the state object follow the same flow as every other starter in this
    ''' class.
    ''' </summary>
    Public Overloads Sub GetGenericIDByNameAsync(ByVal iTableID As Integer, ByVal strName As String, ByVal userState As Object)
        If (Me.GetGenericIDByNameOperationCompleted Is Nothing) Then
            Me.GetGenericIDByNameOperationCompleted = AddressOf Me.OnGetGenericIDByNameOperationCompleted
        End If
        Me.InvokeAsync("GetGenericIDByName", New Object() {iTableID, strName}, Me.GetGenericIDByNameOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Runs when an asynchronous GetGenericIDByName call ends and raises
    ''' GetGenericIDByNameCompleted if subscribed.
    ''' </summary>
    Private Sub OnGetGenericIDByNameOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetGenericIDByNameCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetGenericIDByNameCompleted(Me, New GetGenericIDByNameCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Same parameter shape as GetRecordsCountByID and GetGenericNameByID: an Integer table ID
    ''' followed by a Long row ID.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteRecordByID", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function DeleteRecordByID(ByVal iTableID As Integer, ByVal lID As Long) As RalnezoGenericInformation()
        ' Because iTableID and lID have different CLR types here, swapping them in this array
        ' would still compile but would be serialized under the wrong element types.
        Dim results() As Object = Me.Invoke("DeleteRecordByID", New Object() {iTableID, lID})
        Return CType(results(0), RalnezoGenericInformation())
    End Function

    Public Overloads Sub DeleteRecordByIDAsync(ByVal iTableID As Integer, ByVal lID As Long)
        Me.DeleteRecordByIDAsync(iTableID, lID, Nothing)
    End Sub

    ''' <summary>
    ''' Caches the callback on first use and queues the delete with the caller's state object.
    ''' </summary>
    Public Overloads Sub DeleteRecordByIDAsync(ByVal iTableID As Integer, ByVal lID As Long, ByVal userState As Object)
        If (Me.DeleteRecordByIDOperationCompleted Is Nothing) Then
            Me.DeleteRecordByIDOperationCompleted = AddressOf Me.OnDeleteRecordByIDOperationCompleted
        End If
        Me.InvokeAsync("DeleteRecordByID", New Object() {iTableID, lID}, Me.DeleteRecordByIDOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Runs when an asynchronous DeleteRecordByID call ends and raises DeleteRecordByIDCompleted if
    ''' subscribed.
    ''' </summary>
    Private Sub OnDeleteRecordByIDOperationCompleted(ByVal arg As Object)
        If (Not (Me.DeleteRecordByIDCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent DeleteRecordByIDCompleted(Me, New DeleteRecordByIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetRecordsCountByID", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function GetRecordsCountByID(ByVal iTableID As Integer, ByVal lID As Long) As RalnezoGenericInformation()
        Dim results() As Object = Me.Invoke("GetRecordsCountByID", New Object() {iTableID, lID})
        Return CType(results(0), RalnezoGenericInformation())
    End Function

    Public Overloads Sub GetRecordsCountByIDAsync(ByVal iTableID As Integer, ByVal lID As Long)
        Me.GetRecordsCountByIDAsync(iTableID, lID, Nothing)
    End Sub

    ''' <summary>
    ''' Same lazy delegate setup; the table ID and row ID are packed in declared order.
    ''' </summary>
    Public Overloads Sub GetRecordsCountByIDAsync(ByVal iTableID As Integer, ByVal lID As Long, ByVal userState As Object)
        If (Me.GetRecordsCountByIDOperationCompleted Is Nothing) Then
            Me.GetRecordsCountByIDOperationCompleted = AddressOf Me.OnGetRecordsCountByIDOperationCompleted
        End If
        Me.InvokeAsync("GetRecordsCountByID", New Object() {iTableID, lID}, Me.GetRecordsCountByIDOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Runs when an asynchronous GetRecordsCountByID call ends and raises
    ''' GetRecordsCountByIDCompleted if subscribed.
    ''' </summary>
    Private Sub OnGetRecordsCountByIDOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetRecordsCountByIDCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetRecordsCountByIDCompleted(Me, New GetRecordsCountByIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetGenericNameByID", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function GetGenericNameByID(ByVal iTableID As Integer, ByVal lID As Long) As RalnezoGenericInformation()
        Dim results() As Object = Me.Invoke("GetGenericNameByID", New Object() {iTableID, lID})
        Return CType(results(0), RalnezoGenericInformation())
    End Function

    Public Overloads Sub GetGenericNameByIDAsync(ByVal iTableID As Integer, ByVal lID As Long)
        Me.GetGenericNameByIDAsync(iTableID, lID, Nothing)
    End Sub

    ''' <summary>
    ''' Queues the lookup with the cached callback; the result arrives only through
    ''' GetGenericNameByIDCompleted.
    ''' </summary>
    Public Overloads Sub GetGenericNameByIDAsync(ByVal iTableID As Integer, ByVal lID As Long, ByVal userState As Object)
        If (Me.GetGenericNameByIDOperationCompleted Is Nothing) Then
            Me.GetGenericNameByIDOperationCompleted = AddressOf Me.OnGetGenericNameByIDOperationCompleted
        End If
        Me.InvokeAsync("GetGenericNameByID", New Object() {iTableID, lID}, Me.GetGenericNameByIDOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Runs when an asynchronous GetGenericNameByID call ends and forwards its outcome to
    ''' subscribers.
    ''' </summary>
    Private Sub OnGetGenericNameByIDOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetGenericNameByIDCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetGenericNameByIDCompleted(Me, New GetGenericNameByIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetStatisticsValuesByUserID", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function GetStatisticsValuesByUserID(ByVal lID As Long) As RalnezoGenericInformation()
        Dim results() As Object = Me.Invoke("GetStatisticsValuesByUserID", New Object() {lID})
        Return CType(results(0), RalnezoGenericInformation())
    End Function

    Public Overloads Sub GetStatisticsValuesByUserIDAsync(ByVal lID As Long)
        Me.GetStatisticsValuesByUserIDAsync(lID, Nothing)
    End Sub

    ''' <summary>
    ''' Caches the statistics callback on first use and queues the request.
    ''' </summary>
    Public Overloads Sub GetStatisticsValuesByUserIDAsync(ByVal lID As Long, ByVal userState As Object)
        If (Me.GetStatisticsValuesByUserIDOperationCompleted Is Nothing) Then
            Me.GetStatisticsValuesByUserIDOperationCompleted = AddressOf Me.OnGetStatisticsValuesByUserIDOperationCompleted
        End If
        Me.InvokeAsync("GetStatisticsValuesByUserID", New Object() {lID}, Me.GetStatisticsValuesByUserIDOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Runs when an asynchronous GetStatisticsValuesByUserID call ends and raises
    ''' GetStatisticsValuesByUserIDCompleted if subscribed.
    ''' </summary>
    Private Sub OnGetStatisticsValuesByUserIDOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetStatisticsValuesByUserIDCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetStatisticsValuesByUserIDCompleted(Me, New GetStatisticsValuesByUserIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SLErrorLogfile", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function SLErrorLogfile(ByVal strServiceName As String) As String
        Dim results() As Object = Me.Invoke("SLErrorLogfile", New Object() {strServiceName})
        ' CType on Nothing gives Nothing for String, so a response without a value reads as
        ' Nothing rather than an empty string.
        Return CType(results(0), String)
    End Function

    Public Overloads Sub SLErrorLogfileAsync(ByVal strServiceName As String)
        Me.SLErrorLogfileAsync(strServiceName, Nothing)
    End Sub

    ''' <summary>
    ''' Same starter pattern; the log text reaches the caller only through SLErrorLogfileCompleted.
    ''' </summary>
    Public Overloads Sub SLErrorLogfileAsync(ByVal strServiceName As String, ByVal userState As Object)
        If (Me.SLErrorLogfileOperationCompleted Is Nothing) Then
            Me.SLErrorLogfileOperationCompleted = AddressOf Me.OnSLErrorLogfileOperationCompleted
        End If
        Me.InvokeAsync("SLErrorLogfile", New Object() {strServiceName}, Me.SLErrorLogfileOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Runs when an asynchronous SLErrorLogfile call ends and forwards the string result to
    ''' subscribers.
    ''' </summary>
    Private Sub OnSLErrorLogfileOperationCompleted(ByVal arg As Object)
        If (Not (Me.SLErrorLogfileCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SLErrorLogfileCompleted(Me, New SLErrorLogfileCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/FindAvailableBusinessUnits", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function FindAvailableBusinessUnits(ByVal uID As Long) As BusUnitInformation()
        Dim results() As Object = Me.Invoke("FindAvailableBusinessUnits", New Object() {uID})
        Return CType(results(0), BusUnitInformation())
    End Function

    Public Overloads Sub FindAvailableBusinessUnitsAsync(ByVal uID As Long)
        Me.FindAvailableBusinessUnitsAsync(uID, Nothing)
    End Sub

    ''' <summary>
    ''' Caches the callback on first use and queues the request with the caller's state.
    ''' </summary>
    Public Overloads Sub FindAvailableBusinessUnitsAsync(ByVal uID As Long, ByVal userState As Object)
        If (Me.FindAvailableBusinessUnitsOperationCompleted Is Nothing) Then
            Me.FindAvailableBusinessUnitsOperationCompleted = AddressOf Me.OnFindAvailableBusinessUnitsOperationCompleted
        End If
        Me.InvokeAsync("FindAvailableBusinessUnits", New Object() {uID}, Me.FindAvailableBusinessUnitsOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Runs when an asynchronous FindAvailableBusinessUnits call ends and raises
    ''' FindAvailableBusinessUnitsCompleted if subscribed.
    ''' </summary>
    Private Sub OnFindAvailableBusinessUnitsOperationCompleted(ByVal arg As Object)
        If (Not (Me.FindAvailableBusinessUnitsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent FindAvailableBusinessUnitsCompleted(Me, New FindAvailableBusinessUnitsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetAccessibleDataSource", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function GetAccessibleDataSource(ByVal bID As Long, ByVal uId As Long, ByVal sID As Long, ByVal cID As Long, ByVal pID As Long) As DataSourceInformation()
        ' For example, values 1, 2, 3, 4, 5 become {bID=1, uId=2, sID=3, cID=4, pID=5}; the server
        ' matches each value by element name, so the array order must follow the declared
        ' signature exactly.
        Dim results() As Object = Me.Invoke("GetAccessibleDataSource", New Object() {bID, uId, sID, cID, pID})
        Return CType(results(0), DataSourceInformation())
    End Function

    Public Overloads Sub GetAccessibleDataSourceAsync(ByVal bID As Long, ByVal uId As Long, ByVal sID As Long, ByVal cID As Long, ByVal pID As Long)
        Me.GetAccessibleDataSourceAsync(bID, uId, sID, cID, pID, Nothing)
    End Sub

    ''' <summary>
    ''' The five IDs are forwarded in the same order as in the blocking call, followed by the cached
    ''' callback and the state object.
    ''' </summary>
    Public Overloads Sub GetAccessibleDataSourceAsync(ByVal bID As Long, ByVal uId As Long, ByVal sID As Long, ByVal cID As Long, ByVal pID As Long, ByVal userState As Object)
        If (Me.GetAccessibleDataSourceOperationCompleted Is Nothing) Then
            Me.GetAccessibleDataSourceOperationCompleted = AddressOf Me.OnGetAccessibleDataSourceOperationCompleted
        End If
        Me.InvokeAsync("GetAccessibleDataSource", New Object() {bID, uId, sID, cID, pID}, Me.GetAccessibleDataSourceOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Runs when an asynchronous GetAccessibleDataSource call ends and raises
    ''' GetAccessibleDataSourceCompleted if subscribed.
    ''' </summary>
    Private Sub OnGetAccessibleDataSourceOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetAccessibleDataSourceCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetAccessibleDataSourceCompleted(Me, New GetAccessibleDataSourceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetPartInformationList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function GetPartInformationList(ByVal dSID As Long) As PartInformation()
        Dim results() As Object = Me.Invoke("GetPartInformationList", New Object() {dSID})
        Return CType(results(0), PartInformation())
    End Function

    Public Overloads Sub GetPartInformationListAsync(ByVal dSID As Long)
        Me.GetPartInformationListAsync(dSID, Nothing)
    End Sub

    ''' <summary>
    ''' Caches the callback on first use and queues the part list request.
    ''' </summary>
    Public Overloads Sub GetPartInformationListAsync(ByVal dSID As Long, ByVal userState As Object)
        If (Me.GetPartInformationListOperationCompleted Is Nothing) Then
            Me.GetPartInformationListOperationCompleted = AddressOf Me.OnGetPartInformationListOperationCompleted
        End If
        Me.InvokeAsync("GetPartInformationList", New Object() {dSID}, Me.GetPartInformationListOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Runs when an asynchronous GetPartInformationList call ends and forwards the part array to
    ''' subscribers.
    ''' </summary>
    Private Sub OnGetPartInformationListOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetPartInformationListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetPartInformationListCompleted(Me, New GetPartInformationListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDataSetDeviceInformationList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function GetDataSetDeviceInformationList(ByVal pID As Long, ByVal uID As Long) As DataSet_DeviceInformation()
        Dim results() As Object = Me.Invoke("GetDataSetDeviceInformationList", New Object() {pID, uID})
        Return CType(results(0), DataSet_DeviceInformation())
    End Function

    Public Overloads Sub GetDataSetDeviceInformationListAsync(ByVal pID As Long, ByVal uID As Long)
        Me.GetDataSetDeviceInformationListAsync(pID, uID, Nothing)
    End Sub

    ''' <summary>
    ''' Queues the device list request with pID and uID in declared order, plus the cached callback.
    ''' </summary>
    Public Overloads Sub GetDataSetDeviceInformationListAsync(ByVal pID As Long, ByVal uID As Long, ByVal userState As Object)
        If (Me.GetDataSetDeviceInformationListOperationCompleted Is Nothing) Then
            Me.GetDataSetDeviceInformationListOperationCompleted = AddressOf Me.OnGetDataSetDeviceInformationListOperationCompleted
        End If
        Me.InvokeAsync("GetDataSetDeviceInformationList", New Object() {pID, uID}, Me.GetDataSetDeviceInformationListOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Runs when an asynchronous GetDataSetDeviceInformationList call ends and raises
    ''' GetDataSetDeviceInformationListCompleted if subscribed.
    ''' </summary>
    Private Sub OnGetDataSetDeviceInformationListOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetDataSetDeviceInformationListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetDataSetDeviceInformationListCompleted(Me, New GetDataSetDeviceInformationListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetNumberOfRecordsInBetweenDates", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function GetNumberOfRecordsInBetweenDates(ByVal sStartDate As String, ByVal sEndDate As String) As Long
        Dim results() As Object = Me.Invoke("GetNumberOfRecordsInBetweenDates", New Object() {sStartDate, sEndDate})
        ' Unlike the other scalar results, this converts to Long. In VB, CType of Nothing to Long
        ' yields 0, so a missing value cannot be told apart from a genuine count of zero.
        Return CType(results(0), Long)
    End Function

    ''' <summary>
    ''' Passes Nothing as state, so concurrent count requests cannot be told apart by UserState in
    ''' their completion events.
    ''' </summary>
    Public Overloads Sub GetNumberOfRecordsInBetweenDatesAsync(ByVal sStartDate As String, ByVal sEndDate As String)
        Me.GetNumberOfRecordsInBetweenDatesAsync(sStartDate, sEndDate, Nothing)
    End Sub

    ''' <summary>
    ''' Caches the count callback on first use, then queues the request with both date strings in
    ''' start-then-end order.
    ''' </summary>
    Public Overloads Sub GetNumberOfRecordsInBetweenDatesAsync(ByVal sStartDate As String, ByVal sEndDate As String, ByVal userState As Object)
        If (Me.GetNumberOfRecordsInBetweenDatesOperationCompleted Is Nothing) Then
            Me.GetNumberOfRecordsInBetweenDatesOperationCompleted = AddressOf Me.OnGetNumberOfRecordsInBetweenDatesOperationCompleted
        End If
        ' Returns immediately; the count is available only through the completion callback held in
        ' GetNumberOfRecordsInBetweenDatesOperationCompleted.
        Me.InvokeAsync("GetNumberOfRecordsInBetweenDates", New Object() {sStartDate, sEndDate}, Me.GetNumberOfRecordsInBetweenDatesOperationCompleted, userState)
    End Sub

End Class
