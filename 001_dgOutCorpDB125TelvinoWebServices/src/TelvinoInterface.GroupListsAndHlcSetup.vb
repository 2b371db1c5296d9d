' Calls a remote SOAP service for group-scoped lists of businesses, suppliers, customers and
' programs, for report types and an expiry date, and for checking and updating HLC configuration.
' Each operation has a blocking function that passes its boxed arguments to the base class's
' Invoke and casts the first element of the returned array. Most operations also have a pair of
' Async overloads that start InvokeAsync with a completion delegate created on first use. That
' delegate converts the base class's InvokeCompletedEventArgs into an operation-specific args
' object and raises the matching Completed event. The attribute on each blocking function sets the
' SOAP action and the wrapped, literal message shape. The async overloads reach that same metadata
' by passing the function's name as a string.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class TelvinoInterface
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetSummaryStatsReportTypeList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSummaryStatsReportTypeList(ByVal userGroup As Long) As MachineInformation()
        ' Invoke serializes the boxed arguments in order against this function's own parameter
        ' list, sends the request and blocks until the response arrives. A SOAP fault or transport
        ' failure comes out of this call as an exception, not as a return value.
        Dim results() As Object = Me.Invoke("GetSummaryStatsReportTypeList", New Object() {userGroup})
        ' The returned array holds the return value first, followed by any out parameters. These
        ' operations have no out parameters, so only element zero is read. The cast must match the
        ' return type in the signature or it fails at run time.
        Return CType(results(0),MachineInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetSummaryStatsReportTypeListAsync(ByVal userGroup As Long)
        ' Passing Nothing as user state leaves the Completed event's UserState as Nothing, so a
        ' handler cannot tell apart two concurrent calls made through this overload.
        Me.GetSummaryStatsReportTypeListAsync(userGroup, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetSummaryStatsReportTypeListAsync(ByVal userGroup As Long, ByVal userState As Object)
        ' The delegate is built on the first async call and then reused by every later call of
        ' this operation, so one completion handler serves all of them.
        If (Me.GetSummaryStatsReportTypeListOperationCompleted Is Nothing) Then
            Me.GetSummaryStatsReportTypeListOperationCompleted = AddressOf Me.OnGetSummaryStatsReportTypeListOperationCompleted
        End If
        ' The name string must match the function that carries the SOAP attribute, because
        ' InvokeAsync looks up the call's metadata by that name. A non-null userState identifies
        ' the pending call, and the base class rejects a second call with the same object while
        ' the first is still outstanding.
        Me.InvokeAsync("GetSummaryStatsReportTypeList", New Object() {userGroup}, Me.GetSummaryStatsReportTypeListOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs when the queued call finishes. The base class posts it through the asynchronous
    ''' operation context captured when the call started, so in a UI application it runs on the
    ''' thread that began the call.
    ''' </summary>
    Private Sub OnGetSummaryStatsReportTypeListOperationCompleted(ByVal arg As Object)
        ' Tests the event's hidden backing field, which Visual Basic names by adding Event to the
        ' event name. With no subscribers the field is Nothing, so no args object is built.
        If (Not (Me.GetSummaryStatsReportTypeListCompletedEvent) Is Nothing) Then
            ' The argument arrives typed as Object, but the base class hands
            ' InvokeCompletedEventArgs to this callback, so the narrowing cast holds.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error, Cancelled and UserState are passed on unchanged next to Results, so a handler
            ' should check Error and Cancelled before trusting the result.
            RaiseEvent GetSummaryStatsReportTypeListCompleted(Me, New GetSummaryStatsReportTypeListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetBusinessIdExpDate", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetBusinessIdExpDate(ByVal iGroup As Integer, ByVal iLevel As Integer) As Date
        ' Arguments are matched to parameters by position. For example, GetBusinessIdExpDate(3, 1)
        ' builds {3, 1}, which is sent as iGroup=3 and iLevel=1. Building {iLevel, iGroup} instead
        ' would send iGroup=1 and iLevel=3.
        Dim results() As Object = Me.Invoke("GetBusinessIdExpDate", New Object() {iGroup, iLevel})
        ' The result is unboxed to a Date, a value type that cannot be Nothing, so a call that
        ' raises no exception always yields a date.
        Return CType(results(0),Date)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetBusinessIdExpDateAsync(ByVal iGroup As Integer, ByVal iLevel As Integer)
        ' Chains to the three-argument overload, so the callback setup lives in one place.
        Me.GetBusinessIdExpDateAsync(iGroup, iLevel, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetBusinessIdExpDateAsync(ByVal iGroup As Integer, ByVal iLevel As Integer, ByVal userState As Object)
        If (Me.GetBusinessIdExpDateOperationCompleted Is Nothing) Then
            ' AddressOf binds the handler to this proxy instance, so completion events are raised
            ' from the same object that started the call.
            Me.GetBusinessIdExpDateOperationCompleted = AddressOf Me.OnGetBusinessIdExpDateOperationCompleted
        End If
        ' Both integers travel in the same order as in the blocking call, so the two forms send
        ' identical requests.
        Me.InvokeAsync("GetBusinessIdExpDate", New Object() {iGroup, iLevel}, Me.GetBusinessIdExpDateOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetBusinessIdExpDateOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetBusinessIdExpDateCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Subscribers receive this proxy as the sender, which lets one handler serve several
            ' proxy instances.
            RaiseEvent GetBusinessIdExpDateCompleted(Me, New GetBusinessIdExpDateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetBussinesListByGroupID", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetBussinesListByGroupID(ByVal iGroupID As Integer) As BusUnitInformation()
        ' The boxed Integer must stay compatible with the declared Integer parameter, since the
        ' serializer writes each value using the parameter type from the method's metadata.
        Dim results() As Object = Me.Invoke("GetBussinesListByGroupID", New Object() {iGroupID})
        ' The method name, spelling included, is part of the SOAP action and the wrapper element.
        ' Renaming it here would stop requests from matching the service.
        Return CType(results(0),BusUnitInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetBussinesListByGroupIDAsync(ByVal iGroupID As Integer)
        ' Same pattern as the other single-argument overloads: the call is forwarded with a
        ' Nothing user state.
        Me.GetBussinesListByGroupIDAsync(iGroupID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetBussinesListByGroupIDAsync(ByVal iGroupID As Integer, ByVal userState As Object)
        If (Me.GetBussinesListByGroupIDOperationCompleted Is Nothing) Then
            Me.GetBussinesListByGroupIDOperationCompleted = AddressOf Me.OnGetBussinesListByGroupIDOperationCompleted
        End If
        ' The operation name given here must stay in step with the blocking function above when
        ' either is renamed.
        Me.InvokeAsync("GetBussinesListByGroupID", New Object() {iGroupID}, Me.GetBussinesListByGroupIDOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetBussinesListByGroupIDOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetBussinesListByGroupIDCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The raised args object is built fresh for each completion, so handlers from separate
            ' calls do not share state.
            RaiseEvent GetBussinesListByGroupIDCompleted(Me, New GetBussinesListByGroupIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetSupplierListByGroupID", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSupplierListByGroupID(ByVal iGroupID As Integer) As SupplierInformation()
        ' Sends a single group ID and blocks until the supplier array is deserialized.
        Dim results() As Object = Me.Invoke("GetSupplierListByGroupID", New Object() {iGroupID})
        ' The element type of the cast array has to be the one declared on the function, or the
        ' conversion throws.
        Return CType(results(0),SupplierInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetSupplierListByGroupIDAsync(ByVal iGroupID As Integer)
        Me.GetSupplierListByGroupIDAsync(iGroupID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetSupplierListByGroupIDAsync(ByVal iGroupID As Integer, ByVal userState As Object)
        If (Me.GetSupplierListByGroupIDOperationCompleted Is Nothing) Then
            Me.GetSupplierListByGroupIDOperationCompleted = AddressOf Me.OnGetSupplierListByGroupIDOperationCompleted
        End If
        ' Each async call goes out with its own argument array, so later changes to the caller's
        ' variables do not affect a request already queued.
        Me.InvokeAsync("GetSupplierListByGroupID", New Object() {iGroupID}, Me.GetSupplierListByGroupIDOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetSupplierListByGroupIDOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetSupplierListByGroupIDCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raised only when someone has subscribed, the same way as for every other operation
            ' in this class.
            RaiseEvent GetSupplierListByGroupIDCompleted(Me, New GetSupplierListByGroupIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetCustomerListByGroupID", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetCustomerListByGroupID(ByVal iGroupID As Integer) As CustomerInformation()
        ' The customer list is fetched with the same one-integer request shape as the business,
        ' supplier and program lists.
        Dim results() As Object = Me.Invoke("GetCustomerListByGroupID", New Object() {iGroupID})
        Return CType(results(0),CustomerInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetCustomerListByGroupIDAsync(ByVal iGroupID As Integer)
        ' Forwards to the overload that takes a user state, passing Nothing.
        Me.GetCustomerListByGroupIDAsync(iGroupID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetCustomerListByGroupIDAsync(ByVal iGroupID As Integer, ByVal userState As Object)
        If (Me.GetCustomerListByGroupIDOperationCompleted Is Nothing) Then
            Me.GetCustomerListByGroupIDOperationCompleted = AddressOf Me.OnGetCustomerListByGroupIDOperationCompleted
        End If
        ' Completion is reported only through the Completed event; the method itself returns
        ' before the response arrives.
        Me.InvokeAsync("GetCustomerListByGroupID", New Object() {iGroupID}, Me.GetCustomerListByGroupIDOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetCustomerListByGroupIDOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetCustomerListByGroupIDCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetCustomerListByGroupIDCompleted(Me, New GetCustomerListByGroupIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetProgramListByGroupID", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetProgramListByGroupID(ByVal iGroupID As Integer) As ProgramInformation()
        ' Like the other group lists, this blocks the calling thread for the whole round trip.
        Dim results() As Object = Me.Invoke("GetProgramListByGroupID", New Object() {iGroupID})
        Return CType(results(0),ProgramInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetProgramListByGroupIDAsync(ByVal iGroupID As Integer)
        Me.GetProgramListByGroupIDAsync(iGroupID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetProgramListByGroupIDAsync(ByVal iGroupID As Integer, ByVal userState As Object)
        If (Me.GetProgramListByGroupIDOperationCompleted Is Nothing) Then
            Me.GetProgramListByGroupIDOperationCompleted = AddressOf Me.OnGetProgramListByGroupIDOperationCompleted
        End If
        ' Starts the call without waiting; any failure is reported later through the Error
        ' property of the event args, not thrown here.
        Me.InvokeAsync("GetProgramListByGroupID", New Object() {iGroupID}, Me.GetProgramListByGroupIDOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetProgramListByGroupIDOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetProgramListByGroupIDCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetProgramListByGroupIDCompleted(Me, New GetProgramListByGroupIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CheckCustomHlcSetupForDatasource", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CheckCustomHlcSetupForDatasource(ByVal dsID As Long) As Boolean
        ' The data source ID is boxed as a Long to match the declared parameter type.
        Dim results() As Object = Me.Invoke("CheckCustomHlcSetupForDatasource", New Object() {dsID})
        ' CType unboxes the deserialized Boolean from element zero.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Overloads Sub CheckCustomHlcSetupForDatasourceAsync(ByVal dsID As Long)
        Me.CheckCustomHlcSetupForDatasourceAsync(dsID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CheckCustomHlcSetupForDatasourceAsync(ByVal dsID As Long, ByVal userState As Object)
        If (Me.CheckCustomHlcSetupForDatasourceOperationCompleted Is Nothing) Then
            Me.CheckCustomHlcSetupForDatasourceOperationCompleted = AddressOf Me.OnCheckCustomHlcSetupForDatasourceOperationCompleted
        End If
        ' Uses the same lazily created callback field as every later call of this operation.
        Me.InvokeAsync("CheckCustomHlcSetupForDatasource", New Object() {dsID}, Me.CheckCustomHlcSetupForDatasourceOperationCompleted, userState)
    End Sub
    
    Private Sub OnCheckCustomHlcSetupForDatasourceOperationCompleted(ByVal arg As Object)
        If (Not (Me.CheckCustomHlcSetupForDatasourceCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent CheckCustomHlcSetupForDatasourceCompleted(Me, New CheckCustomHlcSetupForDatasourceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateHlcStdConfig", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdateHlcStdConfig(ByVal info As HLCLevelOneInformaion) As String
        ' The whole info object is serialized into the request body, and its type's XML mapping
        ' decides which of its members are sent.
        Dim results() As Object = Me.Invoke("UpdateHlcStdConfig", New Object() {info})
        ' The outcome comes back as a String, so the caller interprets its text.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub UpdateHlcStdConfigAsync(ByVal info As HLCLevelOneInformaion)
        Me.UpdateHlcStdConfigAsync(info, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UpdateHlcStdConfigAsync(ByVal info As HLCLevelOneInformaion, ByVal userState As Object)
        If (Me.UpdateHlcStdConfigOperationCompleted Is Nothing) Then
            Me.UpdateHlcStdConfigOperationCompleted = AddressOf Me.OnUpdateHlcStdConfigOperationCompleted
        End If
        ' The info object is only referenced by the argument array until it is serialized, so
        ' changing it before the request is sent can change what the service receives.
        Me.InvokeAsync("UpdateHlcStdConfig", New Object() {info}, Me.UpdateHlcStdConfigOperationCompleted, userState)
    End Sub
    
    Private Sub OnUpdateHlcStdConfigOperationCompleted(ByVal arg As Object)
        If (Not (Me.UpdateHlcStdConfigCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent UpdateHlcStdConfigCompleted(Me, New UpdateHlcStdConfigCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/IsStdHlcIncluded", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function IsStdHlcIncluded(ByVal dsID As Long, ByVal partID As Long, ByVal datasetID As Long) As String
        ' Three Longs are sent by position. For example, IsStdHlcIncluded(5, 7, 9) builds {5L, 7L,
        ' 9L} and sends dsID=5, partID=7 and datasetID=9, so the argument order here must follow
        ' the parameter list.
        Dim results() As Object = Me.Invoke("IsStdHlcIncluded", New Object() {dsID, partID, datasetID})
        ' The answer is a String rather than a Boolean, so any yes or no meaning has to be parsed
        ' by the caller.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub IsStdHlcIncludedAsync(ByVal dsID As Long, ByVal partID As Long, ByVal datasetID As Long)
        ' Passes the three identifiers through unchanged, followed by a Nothing user state.
        Me.IsStdHlcIncludedAsync(dsID, partID, datasetID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub IsStdHlcIncludedAsync(ByVal dsID As Long, ByVal partID As Long, ByVal datasetID As Long, ByVal userState As Object)
        If (Me.IsStdHlcIncludedOperationCompleted Is Nothing) Then
            Me.IsStdHlcIncludedOperationCompleted = AddressOf Me.OnIsStdHlcIncludedOperationCompleted
        End If
        ' The argument array repeats the blocking call's order exactly, which keeps the
        ' synchronous and asynchronous requests the same.
        Me.InvokeAsync("IsStdHlcIncluded", New Object() {dsID, partID, datasetID}, Me.IsStdHlcIncludedOperationCompleted, userState)
    End Sub
    
    Private Sub OnIsStdHlcIncludedOperationCompleted(ByVal arg As Object)
        If (Not (Me.IsStdHlcIncludedCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The handler gets the raw Results array wrapped in the operation-specific args type,
            ' along with the error and cancellation details.
            RaiseEvent IsStdHlcIncludedCompleted(Me, New IsStdHlcIncludedCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateContactByGroupID", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdateContactByGroupID(ByVal lContactID As Long, ByVal iGroupID As Integer) As ContactInformation
        ' The parameters mix a Long contact ID with an Integer group ID. Each boxed value keeps
        ' its own type, so swapping them would send a value of the wrong type for each parameter.
        Dim results() As Object = Me.Invoke("UpdateContactByGroupID", New Object() {lContactID, iGroupID})
        ' A single ContactInformation object is returned rather than an array, taken from element
        ' zero like the other results.
        Return CType(results(0),ContactInformation)
    End Function
    
End Class
