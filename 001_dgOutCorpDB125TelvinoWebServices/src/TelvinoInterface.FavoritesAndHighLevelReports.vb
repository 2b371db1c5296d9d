' Exposes favorites, high-level report, statistics and lookup operations of a remote SOAP service
' as methods on a client proxy class. Most operations come in three forms. A blocking function
' passes the operation name and an ordered argument array to the base class Invoke and casts the
' first returned element to a typed array. One Async overload forwards with no user state, and the
' other creates a completion callback on first use, caches it, and starts InvokeAsync. When an
' async call finishes, the matching private handler wraps the base class results in a typed
' event-args object and raises the completed event, but only when a handler is attached.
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
    ''' Because this overload supplies Nothing as the user state, the completed event reports
    ''' Nothing in UserState, and the handler cannot tell overlapping GetSampleDates calls apart by
    ''' state.
    ''' </summary>
    Public Overloads Sub GetSampleDatesAsync(ByVal dsID As Long)
        Me.GetSampleDatesAsync(dsID, Nothing)
    End Sub
    
    ''' <summary>
    ''' Starts GetSampleDates without blocking. The result arrives later through the
    ''' GetSampleDatesCompleted event, together with whatever object was given as userState.
    ''' </summary>
    Public Overloads Sub GetSampleDatesAsync(ByVal dsID As Long, ByVal userState As Object)
        ' The callback delegate is built only on the first async call and kept in the field. Every
        ' later call through the same proxy instance reuses that delegate instead of allocating a
        ' new one.
        If (Me.GetSampleDatesOperationCompleted Is Nothing) Then
            Me.GetSampleDatesOperationCompleted = AddressOf Me.OnGetSampleDatesOperationCompleted
        End If
        ' InvokeAsync returns at once. When the response arrives or fails, the base class calls
        ' the stored callback and hands back userState unchanged, so the event handler can match
        ' the result to this request.
        Me.InvokeAsync("GetSampleDates", New Object() {dsID}, Me.GetSampleDatesOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Receives the completion from the base class and turns it into the strongly typed
    ''' GetSampleDatesCompleted event.
    ''' </summary>
    Private Sub OnGetSampleDatesOperationCompleted(ByVal arg As Object)
        ' GetSampleDatesCompletedEvent is the hidden delegate field that Visual Basic creates for
        ' the GetSampleDatesCompleted event. It stays Nothing while no handler is attached, so in
        ' that case the completion is dropped without building an args object.
        If (Not (Me.GetSampleDatesCompletedEvent) Is Nothing) Then
            ' The base class delivers its completion data as Object, which is why the cast is
            ' needed. The cast throws if anything other than InvokeCompletedEventArgs arrives.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' A failure or cancellation is not thrown here. It travels in the Error and Cancelled
            ' values, so the subscriber decides how to react. Results is passed whole so the typed
            ' args can take the return value from it.
            RaiseEvent GetSampleDatesCompleted(Me, New GetSampleDatesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The attribute binds this method to the SOAP action and namespaces the service expects. With
    ''' literal use and wrapped style, the request body is one element named after the operation,
    ''' and its children are named after the parameters. Renaming ColumnName or TableName therefore
    ''' changes the XML that is sent.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetGenericIDwithValues", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetGenericIDwithValues(ByVal ColumnName As String, ByVal TableName As String) As DcsGenericInformation()
        ' Invoke blocks until the response is read, and it maps the array to the method's
        ' parameters by position, so the order must match the declaration. A SOAP fault from the
        ' service surfaces as an exception thrown from this call.
        Dim results() As Object = Me.Invoke("GetGenericIDwithValues", New Object() {ColumnName, TableName})
        ' Invoke returns the deserialized return value as the first element. If that element is
        ' Nothing, the cast yields Nothing rather than an empty array, so callers should check
        ' before iterating.
        Return CType(results(0),DcsGenericInformation())
    End Function
    
    ''' <summary>
    ''' Convenience overload that passes Nothing as the user state. Completions of overlapping calls
    ''' can then only be told apart by their results.
    ''' </summary>
    Public Overloads Sub GetGenericIDwithValuesAsync(ByVal ColumnName As String, ByVal TableName As String)
        Me.GetGenericIDwithValuesAsync(ColumnName, TableName, Nothing)
    End Sub
    
    ''' <summary>
    ''' Non-blocking form of GetGenericIDwithValues. The two strings go into the argument array in
    ''' the same order as in the blocking version.
    ''' </summary>
    Public Overloads Sub GetGenericIDwithValuesAsync(ByVal ColumnName As String, ByVal TableName As String, ByVal userState As Object)
        ' The completion delegate is created once and cached, so repeated async calls share one
        ' callback that points at OnGetGenericIDwithValuesOperationCompleted.
        If (Me.GetGenericIDwithValuesOperationCompleted Is Nothing) Then
            Me.GetGenericIDwithValuesOperationCompleted = AddressOf Me.OnGetGenericIDwithValuesOperationCompleted
        End If
        ' The call returns immediately. The column and table names reach the service only when the
        ' request is serialized, and nothing here checks them for Nothing or empty text.
        Me.InvokeAsync("GetGenericIDwithValues", New Object() {ColumnName, TableName}, Me.GetGenericIDwithValuesOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Turns the untyped completion from the base class into the GetGenericIDwithValuesCompleted
    ''' event.
    ''' </summary>
    Private Sub OnGetGenericIDwithValuesOperationCompleted(ByVal arg As Object)
        ' The event's hidden delegate field is Nothing when no handler is attached, so the result
        ' is silently discarded in that case.
        If (Not (Me.GetGenericIDwithValuesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error, Cancelled and UserState are copied unchanged, so a handler should check Error
            ' before it reads the result.
            RaiseEvent GetGenericIDwithValuesCompleted(Me, New GetGenericIDwithValuesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same SOAP binding pattern as the other operations. iReportID is a 32-bit Integer, so the
    ''' service receives it as an int, not a long.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetLastNReportType", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetLastNReportType(ByVal iReportID As Integer) As TelvinoLastNInformation()
        ' The single-element array keeps the report id in the position the service expects.
        Dim results() As Object = Me.Invoke("GetLastNReportType", New Object() {iReportID})
        ' The first result element is cast to an array of TelvinoLastNInformation. An absent
        ' result gives Nothing.
        Return CType(results(0),TelvinoLastNInformation())
    End Function
    
    ''' <summary>
    ''' Forwards with Nothing as the user state.
    ''' </summary>
    Public Overloads Sub GetLastNReportTypeAsync(ByVal iReportID As Integer)
        Me.GetLastNReportTypeAsync(iReportID, Nothing)
    End Sub
    
    ''' <summary>
    ''' Cached delegate plus InvokeAsync, as in the other async methods. Completion is reported
    ''' through GetLastNReportTypeCompleted.
    ''' </summary>
    Public Overloads Sub GetLastNReportTypeAsync(ByVal iReportID As Integer, ByVal userState As Object)
        If (Me.GetLastNReportTypeOperationCompleted Is Nothing) Then
            Me.GetLastNReportTypeOperationCompleted = AddressOf Me.OnGetLastNReportTypeOperationCompleted
        End If
        Me.InvokeAsync("GetLastNReportType", New Object() {iReportID}, Me.GetLastNReportTypeOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises GetLastNReportTypeCompleted only when a subscriber exists. The base class result
    ''' object is cast and re-wrapped in the typed args.
    ''' </summary>
    Private Sub OnGetLastNReportTypeOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetLastNReportTypeCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetLastNReportTypeCompleted(Me, New GetLastNReportTypeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The four ids are all Long and are sent as wrapped literal parameters named userID,
    ''' datasetID, partID and datasourceID.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AddFavorites", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function AddFavorites(ByVal userID As Long, ByVal datasetID As Long, ByVal partID As Long, ByVal datasourceID As Long) As FavoriteInformation()
        ' All four arguments share one type, so swapping two of them still compiles. Passing (5,
        ' 9, 1, 2) instead of (9, 5, 1, 2) would send user 5 and dataset 9, with no error from the
        ' proxy.
        Dim results() As Object = Me.Invoke("AddFavorites", New Object() {userID, datasetID, partID, datasourceID})
        ' Returns whatever array of FavoriteInformation the service sends back for this call, or
        ' Nothing if it sends none.
        Return CType(results(0),FavoriteInformation())
    End Function
    
    ''' <summary>
    ''' Forwards with no user state, so UserState in the completed event is Nothing.
    ''' </summary>
    Public Overloads Sub AddFavoritesAsync(ByVal userID As Long, ByVal datasetID As Long, ByVal partID As Long, ByVal datasourceID As Long)
        Me.AddFavoritesAsync(userID, datasetID, partID, datasourceID, Nothing)
    End Sub
    
    ''' <summary>
    ''' Same argument order as the blocking AddFavorites. The callback is created once and reused
    ''' for later calls.
    ''' </summary>
    Public Overloads Sub AddFavoritesAsync(ByVal userID As Long, ByVal datasetID As Long, ByVal partID As Long, ByVal datasourceID As Long, ByVal userState As Object)
        If (Me.AddFavoritesOperationCompleted Is Nothing) Then
            Me.AddFavoritesOperationCompleted = AddressOf Me.OnAddFavoritesOperationCompleted
        End If
        Me.InvokeAsync("AddFavorites", New Object() {userID, datasetID, partID, datasourceID}, Me.AddFavoritesOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Delivers the AddFavorites completion as the typed AddFavoritesCompleted event, but only when
    ''' a handler is attached.
    ''' </summary>
    Private Sub OnAddFavoritesOperationCompleted(ByVal arg As Object)
        If (Not (Me.AddFavoritesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are passed through as received, so a failed
            ' call reaches the handler through Error instead of as an exception.
            RaiseEvent AddFavoritesCompleted(Me, New AddFavoritesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Wrapped literal binding. The request carries userID and datasetID as child elements under
    ''' those names.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteFavorites", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DeleteFavorites(ByVal userID As Long, ByVal datasetID As Long) As FavoriteInformation()
        ' The argument order must stay userID then datasetID. Both are Long, so reversing them
        ' would not be caught at compile time.
        Dim results() As Object = Me.Invoke("DeleteFavorites", New Object() {userID, datasetID})
        ' The response's first element is returned as a FavoriteInformation array, the same type
        ' that AddFavorites and ChangeEmailAlert return.
        Return CType(results(0),FavoriteInformation())
    End Function
    
    ''' <summary>
    ''' Forwards with Nothing as the user state.
    ''' </summary>
    Public Overloads Sub DeleteFavoritesAsync(ByVal userID As Long, ByVal datasetID As Long)
        Me.DeleteFavoritesAsync(userID, datasetID, Nothing)
    End Sub
    
    ''' <summary>
    ''' The cached completion delegate points to OnDeleteFavoritesOperationCompleted. The call
    ''' returns before the service responds.
    ''' </summary>
    Public Overloads Sub DeleteFavoritesAsync(ByVal userID As Long, ByVal datasetID As Long, ByVal userState As Object)
        If (Me.DeleteFavoritesOperationCompleted Is Nothing) Then
            Me.DeleteFavoritesOperationCompleted = AddressOf Me.OnDeleteFavoritesOperationCompleted
        End If
        Me.InvokeAsync("DeleteFavorites", New Object() {userID, datasetID}, Me.DeleteFavoritesOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Re-raises the base class completion as DeleteFavoritesCompleted when someone is listening.
    ''' </summary>
    Private Sub OnDeleteFavoritesOperationCompleted(ByVal arg As Object)
        If (Not (Me.DeleteFavoritesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent DeleteFavoritesCompleted(Me, New DeleteFavoritesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Besides the two Long ids, emailAlert is a 32-bit Integer, so the request mixes long and int
    ''' elements.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ChangeEmailAlert", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ChangeEmailAlert(ByVal userID As Long, ByVal datasetID As Long, ByVal emailAlert As Integer) As FavoriteInformation()
        ' The Integer is boxed into the Object array next to the two Longs. Its position decides
        ' which parameter it fills, so it must stay third.
        Dim results() As Object = Me.Invoke("ChangeEmailAlert", New Object() {userID, datasetID, emailAlert})
        ' Returns the FavoriteInformation array from the first response element, or Nothing when
        ' the service returns none.
        Return CType(results(0),FavoriteInformation())
    End Function
    
    ''' <summary>
    ''' Forwards with Nothing as the user state.
    ''' </summary>
    Public Overloads Sub ChangeEmailAlertAsync(ByVal userID As Long, ByVal datasetID As Long, ByVal emailAlert As Integer)
        Me.ChangeEmailAlertAsync(userID, datasetID, emailAlert, Nothing)
    End Sub
    
    ''' <summary>
    ''' Starts ChangeEmailAlert without blocking, with the same three arguments in the same order as
    ''' the blocking form.
    ''' </summary>
    Public Overloads Sub ChangeEmailAlertAsync(ByVal userID As Long, ByVal datasetID As Long, ByVal emailAlert As Integer, ByVal userState As Object)
        If (Me.ChangeEmailAlertOperationCompleted Is Nothing) Then
            Me.ChangeEmailAlertOperationCompleted = AddressOf Me.OnChangeEmailAlertOperationCompleted
        End If
        Me.InvokeAsync("ChangeEmailAlert", New Object() {userID, datasetID, emailAlert}, Me.ChangeEmailAlertOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Converts the untyped completion into ChangeEmailAlertCompleted only when the event has
    ''' subscribers.
    ''' </summary>
    Private Sub OnChangeEmailAlertOperationCompleted(ByVal arg As Object)
        If (Not (Me.ChangeEmailAlertCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ChangeEmailAlertCompleted(Me, New ChangeEmailAlertCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Wrapped literal binding. datasourceID is sent as a long and iAreaID as an int.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetHLLevel2Report", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetHLLevel2Report(ByVal datasourceID As Long, ByVal iAreaID As Integer) As HLReportInformation()
        ' Position matters here: datasourceID first, then iAreaID. The two differ in type, so the
        ' compiler narrows the choices, but under Option Strict Off implicit conversions can still
        ' hide a swap.
        Dim results() As Object = Me.Invoke("GetHLLevel2Report", New Object() {datasourceID, iAreaID})
        ' The first element is cast to an HLReportInformation array, the same element type
        ' returned by the level 3, management list and process capability report calls.
        Return CType(results(0),HLReportInformation())
    End Function
    
    ''' <summary>
    ''' Forwards with Nothing as the user state.
    ''' </summary>
    Public Overloads Sub GetHLLevel2ReportAsync(ByVal datasourceID As Long, ByVal iAreaID As Integer)
        Me.GetHLLevel2ReportAsync(datasourceID, iAreaID, Nothing)
    End Sub
    
    ''' <summary>
    ''' Caches the completion delegate once, then hands the two arguments to InvokeAsync.
    ''' </summary>
    Public Overloads Sub GetHLLevel2ReportAsync(ByVal datasourceID As Long, ByVal iAreaID As Integer, ByVal userState As Object)
        If (Me.GetHLLevel2ReportOperationCompleted Is Nothing) Then
            Me.GetHLLevel2ReportOperationCompleted = AddressOf Me.OnGetHLLevel2ReportOperationCompleted
        End If
        Me.InvokeAsync("GetHLLevel2Report", New Object() {datasourceID, iAreaID}, Me.GetHLLevel2ReportOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises GetHLLevel2ReportCompleted with the base class results wrapped, and only when a
    ''' handler is attached.
    ''' </summary>
    Private Sub OnGetHLLevel2ReportOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetHLLevel2ReportCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetHLLevel2ReportCompleted(Me, New GetHLLevel2ReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Four parameters in the order userID, ID, reportType, iAreaID. The first two are Long and the
    ''' last two are Integer, and they are sent under exactly these names.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetHLLevel3Report", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetHLLevel3Report(ByVal userID As Long, ByVal ID As Long, ByVal reportType As Integer, ByVal iAreaID As Integer) As HLReportInformation()
        ' userID and ID share a type, as do reportType and iAreaID. Swapping within either pair
        ' compiles cleanly but sends the wrong values to the service.
        Dim results() As Object = Me.Invoke("GetHLLevel3Report", New Object() {userID, ID, reportType, iAreaID})
        ' Returns the service's HLReportInformation array from the first result element.
        Return CType(results(0),HLReportInformation())
    End Function
    
    ''' <summary>
    ''' Forwards with Nothing as the user state.
    ''' </summary>
    Public Overloads Sub GetHLLevel3ReportAsync(ByVal userID As Long, ByVal ID As Long, ByVal reportType As Integer, ByVal iAreaID As Integer)
        Me.GetHLLevel3ReportAsync(userID, ID, reportType, iAreaID, Nothing)
    End Sub
    
    ''' <summary>
    ''' Same argument order as the blocking call. Completion comes back through
    ''' OnGetHLLevel3ReportOperationCompleted.
    ''' </summary>
    Public Overloads Sub GetHLLevel3ReportAsync(ByVal userID As Long, ByVal ID As Long, ByVal reportType As Integer, ByVal iAreaID As Integer, ByVal userState As Object)
        If (Me.GetHLLevel3ReportOperationCompleted Is Nothing) Then
            Me.GetHLLevel3ReportOperationCompleted = AddressOf Me.OnGetHLLevel3ReportOperationCompleted
        End If
        Me.InvokeAsync("GetHLLevel3Report", New Object() {userID, ID, reportType, iAreaID}, Me.GetHLLevel3ReportOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' The handler is skipped entirely when no one subscribes to GetHLLevel3ReportCompleted.
    ''' </summary>
    Private Sub OnGetHLLevel3ReportOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetHLLevel3ReportCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetHLLevel3ReportCompleted(Me, New GetHLLevel3ReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Takes only the user id and returns PartSearchInformation entries rather than
    ''' FavoriteInformation, unlike AddFavorites and DeleteFavorites.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetFavoritesList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetFavoritesList(ByVal wUserID As Long) As PartSearchInformation()
        ' The single-argument array carries wUserID under that parameter name in the wrapped
        ' request.
        Dim results() As Object = Me.Invoke("GetFavoritesList", New Object() {wUserID})
        ' The cast succeeds only when the response deserializes into PartSearchInformation items.
        ' A missing result yields Nothing.
        Return CType(results(0),PartSearchInformation())
    End Function
    
    ''' <summary>
    ''' Forwards with Nothing as the user state.
    ''' </summary>
    Public Overloads Sub GetFavoritesListAsync(ByVal wUserID As Long)
        Me.GetFavoritesListAsync(wUserID, Nothing)
    End Sub
    
    ''' <summary>
    ''' Caches the callback the first time, then starts the request and returns immediately.
    ''' </summary>
    Public Overloads Sub GetFavoritesListAsync(ByVal wUserID As Long, ByVal userState As Object)
        If (Me.GetFavoritesListOperationCompleted Is Nothing) Then
            Me.GetFavoritesListOperationCompleted = AddressOf Me.OnGetFavoritesListOperationCompleted
        End If
        Me.InvokeAsync("GetFavoritesList", New Object() {wUserID}, Me.GetFavoritesListOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises GetFavoritesListCompleted with the unchanged Error, Cancelled and UserState values.
    ''' </summary>
    Private Sub OnGetFavoritesListOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetFavoritesListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetFavoritesListCompleted(Me, New GetFavoritesListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Only the user id is sent, so any limit on how many entries come back is decided by the
    ''' service, not by this proxy.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetFavoritesListTopN", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetFavoritesListTopN(ByVal wUserID As Long) As PartSearchInformation()
        ' Same single-argument call shape as GetFavoritesList, under a different operation name.
        Dim results() As Object = Me.Invoke("GetFavoritesListTopN", New Object() {wUserID})
        Return CType(results(0),PartSearchInformation())
    End Function
    
    ''' <summary>
    ''' Forwards with Nothing as the user state.
    ''' </summary>
    Public Overloads Sub GetFavoritesListTopNAsync(ByVal wUserID As Long)
        Me.GetFavoritesListTopNAsync(wUserID, Nothing)
    End Sub
    
    ''' <summary>
    ''' Uses its own cached delegate, separate from the GetFavoritesList one, so the two operations
    ''' raise different events.
    ''' </summary>
    Public Overloads Sub GetFavoritesListTopNAsync(ByVal wUserID As Long, ByVal userState As Object)
        If (Me.GetFavoritesListTopNOperationCompleted Is Nothing) Then
            Me.GetFavoritesListTopNOperationCompleted = AddressOf Me.OnGetFavoritesListTopNOperationCompleted
        End If
        Me.InvokeAsync("GetFavoritesListTopN", New Object() {wUserID}, Me.GetFavoritesListTopNOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' The typed args are built only when GetFavoritesListTopNCompleted has a subscriber.
    ''' </summary>
    Private Sub OnGetFavoritesListTopNOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetFavoritesListTopNCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetFavoritesListTopNCompleted(Me, New GetFavoritesListTopNCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The widest call in this group, with five parameters. frmID is the only String among the
    ''' numeric values, and iLastNDays is an Integer sent as an int.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetManagementReportList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetManagementReportList(ByVal wUserID As Long, ByVal reportBy As Integer, ByVal iAreaID As Integer, ByVal frmID As String, ByVal iLastNDays As Integer) As HLReportInformation()
        ' Argument positions must follow the declaration: user, reportBy, area, frmID, then
        ' iLastNDays. Under Option Strict Off, numeric text passed in the wrong slot can be
        ' converted implicitly instead of being rejected at compile time.
        Dim results() As Object = Me.Invoke("GetManagementReportList", New Object() {wUserID, reportBy, iAreaID, frmID, iLastNDays})
        ' Returns the HLReportInformation array from the first response element.
        Return CType(results(0),HLReportInformation())
    End Function
    
    ''' <summary>
    ''' Forwards all five values and Nothing as the user state.
    ''' </summary>
    Public Overloads Sub GetManagementReportListAsync(ByVal wUserID As Long, ByVal reportBy As Integer, ByVal iAreaID As Integer, ByVal frmID As String, ByVal iLastNDays As Integer)
        Me.GetManagementReportListAsync(wUserID, reportBy, iAreaID, frmID, iLastNDays, Nothing)
    End Sub
    
    ''' <summary>
    ''' The cached delegate and InvokeAsync carry the same five arguments. The completion arrives
    ''' through GetManagementReportListCompleted.
    ''' </summary>
    Public Overloads Sub GetManagementReportListAsync(ByVal wUserID As Long, ByVal reportBy As Integer, ByVal iAreaID As Integer, ByVal frmID As String, ByVal iLastNDays As Integer, ByVal userState As Object)
        If (Me.GetManagementReportListOperationCompleted Is Nothing) Then
            Me.GetManagementReportListOperationCompleted = AddressOf Me.OnGetManagementReportListOperationCompleted
        End If
        Me.InvokeAsync("GetManagementReportList", New Object() {wUserID, reportBy, iAreaID, frmID, iLastNDays}, Me.GetManagementReportListOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Wraps the completion in the typed args only when a handler is attached.
    ''' </summary>
    Private Sub OnGetManagementReportListOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetManagementReportListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetManagementReportListCompleted(Me, New GetManagementReportListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same parameter list as GetHighLevelReportWithPistPpPpk but a different SOAP action, so the
    ''' two reach different server operations.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetManagementReportListByID", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetManagementReportListByID(ByVal wUserID As Long, ByVal reportBy As Integer, ByVal ID As Long, ByVal iAreaID As Integer) As HLReportInformation()
        ' ID is a Long in third place, between two Integers. Its position, not its name, decides
        ' which parameter it fills.
        Dim results() As Object = Me.Invoke("GetManagementReportListByID", New Object() {wUserID, reportBy, ID, iAreaID})
        ' Returns the deserialized HLReportInformation array, or Nothing when the response has no
        ' result.
        Return CType(results(0),HLReportInformation())
    End Function
    
    ''' <summary>
    ''' Forwards with Nothing as the user state.
    ''' </summary>
    Public Overloads Sub GetManagementReportListByIDAsync(ByVal wUserID As Long, ByVal reportBy As Integer, ByVal ID As Long, ByVal iAreaID As Integer)
        Me.GetManagementReportListByIDAsync(wUserID, reportBy, ID, iAreaID, Nothing)
    End Sub
    
    ''' <summary>
    ''' Caches its own completion delegate and starts the request without waiting.
    ''' </summary>
    Public Overloads Sub GetManagementReportListByIDAsync(ByVal wUserID As Long, ByVal reportBy As Integer, ByVal ID As Long, ByVal iAreaID As Integer, ByVal userState As Object)
        If (Me.GetManagementReportListByIDOperationCompleted Is Nothing) Then
            Me.GetManagementReportListByIDOperationCompleted = AddressOf Me.OnGetManagementReportListByIDOperationCompleted
        End If
        Me.InvokeAsync("GetManagementReportListByID", New Object() {wUserID, reportBy, ID, iAreaID}, Me.GetManagementReportListByIDOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Re-raises the completion as GetManagementReportListByIDCompleted when someone listens.
    ''' </summary>
    Private Sub OnGetManagementReportListByIDOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetManagementReportListByIDCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetManagementReportListByIDCompleted(Me, New GetManagementReportListByIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Shares its argument list and return type with GetManagementReportListByID. Only the
    ''' operation name and SOAP action differ.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetHighLevelReportWithPistPpPpk", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetHighLevelReportWithPistPpPpk(ByVal wUserID As Long, ByVal reportBy As Integer, ByVal ID As Long, ByVal iAreaID As Integer) As HLReportInformation()
        ' The argument order is wUserID, reportBy, ID, iAreaID, exactly as declared.
        Dim results() As Object = Me.Invoke("GetHighLevelReportWithPistPpPpk", New Object() {wUserID, reportBy, ID, iAreaID})
        ' The first result element is cast to HLReportInformation().
        Return CType(results(0),HLReportInformation())
    End Function
    
    ''' <summary>
    ''' Forwards with Nothing as the user state.
    ''' </summary>
    Public Overloads Sub GetHighLevelReportWithPistPpPpkAsync(ByVal wUserID As Long, ByVal reportBy As Integer, ByVal ID As Long, ByVal iAreaID As Integer)
        Me.GetHighLevelReportWithPistPpPpkAsync(wUserID, reportBy, ID, iAreaID, Nothing)
    End Sub
    
    ''' <summary>
    ''' The callback is cached once per proxy instance, then the request is started asynchronously.
    ''' </summary>
    Public Overloads Sub GetHighLevelReportWithPistPpPpkAsync(ByVal wUserID As Long, ByVal reportBy As Integer, ByVal ID As Long, ByVal iAreaID As Integer, ByVal userState As Object)
        If (Me.GetHighLevelReportWithPistPpPpkOperationCompleted Is Nothing) Then
            Me.GetHighLevelReportWithPistPpPpkOperationCompleted = AddressOf Me.OnGetHighLevelReportWithPistPpPpkOperationCompleted
        End If
        Me.InvokeAsync("GetHighLevelReportWithPistPpPpk", New Object() {wUserID, reportBy, ID, iAreaID}, Me.GetHighLevelReportWithPistPpPpkOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Builds the typed args from the base class result only when
    ''' GetHighLevelReportWithPistPpPpkCompleted has subscribers.
    ''' </summary>
    Private Sub OnGetHighLevelReportWithPistPpPpkOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetHighLevelReportWithPistPpPpkCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetHighLevelReportWithPistPpPpkCompleted(Me, New GetHighLevelReportWithPistPpPpkCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Takes only the user id and returns HLCLevelOneInformaion items. The type name is used
    ''' exactly as declared.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetLevelOneInformation", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetLevelOneInformation(ByVal wUserID As Long) As HLCLevelOneInformaion()
        ' The single Long argument is sent as wUserID.
        Dim results() As Object = Me.Invoke("GetLevelOneInformation", New Object() {wUserID})
        ' The cast succeeds only for an array of HLCLevelOneInformaion. An absent result yields
        ' Nothing.
        Return CType(results(0),HLCLevelOneInformaion())
    End Function
    
    ''' <summary>
    ''' Forwards with Nothing as the user state.
    ''' </summary>
    Public Overloads Sub GetLevelOneInformationAsync(ByVal wUserID As Long)
        Me.GetLevelOneInformationAsync(wUserID, Nothing)
    End Sub
    
    ''' <summary>
    ''' Starts GetLevelOneInformation without blocking, using a delegate that is created once and
    ''' then reused.
    ''' </summary>
    Public Overloads Sub GetLevelOneInformationAsync(ByVal wUserID As Long, ByVal userState As Object)
        If (Me.GetLevelOneInformationOperationCompleted Is Nothing) Then
            Me.GetLevelOneInformationOperationCompleted = AddressOf Me.OnGetLevelOneInformationOperationCompleted
        End If
        Me.InvokeAsync("GetLevelOneInformation", New Object() {wUserID}, Me.GetLevelOneInformationOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises GetLevelOneInformationCompleted only when a handler is attached, and passes any error
    ''' through rather than throwing it.
    ''' </summary>
    Private Sub OnGetLevelOneInformationOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetLevelOneInformationCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetLevelOneInformationCompleted(Me, New GetLevelOneInformationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same return type as GetLevelOneInformation, with lConfigID added as a second Long.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetLevelOneInformationByConfigID", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetLevelOneInformationByConfigID(ByVal wUserID As Long, ByVal lConfigID As Long) As HLCLevelOneInformaion()
        ' Both arguments are Long, so their order (user first, config second) is the only thing
        ' that tells them apart.
        Dim results() As Object = Me.Invoke("GetLevelOneInformationByConfigID", New Object() {wUserID, lConfigID})
        Return CType(results(0),HLCLevelOneInformaion())
    End Function
    
    ''' <summary>
    ''' Forwards with Nothing as the user state.
    ''' </summary>
    Public Overloads Sub GetLevelOneInformationByConfigIDAsync(ByVal wUserID As Long, ByVal lConfigID As Long)
        Me.GetLevelOneInformationByConfigIDAsync(wUserID, lConfigID, Nothing)
    End Sub
    
    ''' <summary>
    ''' Uses a separate cached delegate, so its completion is reported through its own event.
    ''' </summary>
    Public Overloads Sub GetLevelOneInformationByConfigIDAsync(ByVal wUserID As Long, ByVal lConfigID As Long, ByVal userState As Object)
        If (Me.GetLevelOneInformationByConfigIDOperationCompleted Is Nothing) Then
            Me.GetLevelOneInformationByConfigIDOperationCompleted = AddressOf Me.OnGetLevelOneInformationByConfigIDOperationCompleted
        End If
        Me.InvokeAsync("GetLevelOneInformationByConfigID", New Object() {wUserID, lConfigID}, Me.GetLevelOneInformationByConfigIDOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Wraps the completion only when GetLevelOneInformationByConfigIDCompleted has subscribers.
    ''' </summary>
    Private Sub OnGetLevelOneInformationByConfigIDOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetLevelOneInformationByConfigIDCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetLevelOneInformationByConfigIDCompleted(Me, New GetLevelOneInformationByConfigIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Takes one Long id and returns an HLCStatisticsInformation array from the first response
    ''' element.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetHLCStatistics", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetHLCStatistics(ByVal dsID As Long) As HLCStatisticsInformation()
        ' The one-element array sends dsID, the same parameter name used by GetSampleDatesAsync.
        Dim results() As Object = Me.Invoke("GetHLCStatistics", New Object() {dsID})
        Return CType(results(0),HLCStatisticsInformation())
    End Function
    
    ''' <summary>
    ''' Forwards with Nothing as the user state.
    ''' </summary>
    Public Overloads Sub GetHLCStatisticsAsync(ByVal dsID As Long)
        Me.GetHLCStatisticsAsync(dsID, Nothing)
    End Sub
    
    ''' <summary>
    ''' Caches the completion delegate and starts the request, which returns before the service
    ''' replies.
    ''' </summary>
    Public Overloads Sub GetHLCStatisticsAsync(ByVal dsID As Long, ByVal userState As Object)
        If (Me.GetHLCStatisticsOperationCompleted Is Nothing) Then
            Me.GetHLCStatisticsOperationCompleted = AddressOf Me.OnGetHLCStatisticsOperationCompleted
        End If
        Me.InvokeAsync("GetHLCStatistics", New Object() {dsID}, Me.GetHLCStatisticsOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises GetHLCStatisticsCompleted with the base class values copied unchanged, only when a
    ''' handler is attached.
    ''' </summary>
    Private Sub OnGetHLCStatisticsOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetHLCStatisticsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetHLCStatisticsCompleted(Me, New GetHLCStatisticsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Takes the user id as uID and returns the DataSourceInformation array found in the first
    ''' result element.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetHLCDataSourcedropdown", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetHLCDataSourcedropdown(ByVal uID As Long) As DataSourceInformation()
        ' Blocks until the response arrives. A SOAP fault surfaces as an exception thrown here.
        Dim results() As Object = Me.Invoke("GetHLCDataSourcedropdown", New Object() {uID})
        Return CType(results(0),DataSourceInformation())
    End Function
    
    ''' <summary>
    ''' Forwards the user id with Nothing as the user state to the overload that accepts a user
    ''' state, which starts the asynchronous request.
    ''' </summary>
    Public Overloads Sub GetHLCDataSourcedropdownAsync(ByVal uID As Long)
        Me.GetHLCDataSourcedropdownAsync(uID, Nothing)
    End Sub
    
End Class
