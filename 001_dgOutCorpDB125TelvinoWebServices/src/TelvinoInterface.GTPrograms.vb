' Calls a remote SOAP service for on-demand reports, GT records, their sub-programs, root and sub
' features, exported data files and stations. Each operation has three forms. A blocking function
' packs its arguments into an object array and passes them to the base class Invoke. Two
' asynchronous overloads go through InvokeAsync instead. The asynchronous path caches one
' completion delegate per operation in a field. That delegate's handler turns the untyped
' InvokeCompletedEventArgs into an operation-specific event args object and raises the matching
' Completed event, so callers must subscribe before the call ends to receive anything.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class TelvinoInterface
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Declares the operation as document/literal with wrapped parameters, so the six arguments are
    ''' serialized as child elements of a single request element named after the operation, and the
    ''' attribute's action string goes into the SOAPAction header.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/OnDemandLastPart", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function OnDemandLastPart(ByVal reportType As Integer, ByVal datasetID As Long, ByVal startTime As Date, ByVal endTime As Date, ByVal strReportDir As String, ByVal strStyleSheetDir As String) As String
        ' Invoke finds this method's SOAP metadata through the name string, so the string must
        ' match the function name exactly. Arguments are matched to parameters by position, so the
        ' array order must follow the declaration order. A SOAP fault from the service is thrown
        ' here as an exception, not returned.
        Dim results() As Object = Me.Invoke("OnDemandLastPart", New Object() {reportType, datasetID, startTime, endTime, strReportDir, strStyleSheetDir})
        ' Element zero of the results array holds the return value. Later elements would only
        ' carry ByRef or out parameters, and this operation has none.
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub OnDemandLastPartAsync(ByVal reportType As Integer, ByVal datasetID As Long, ByVal startTime As Date, ByVal endTime As Date, ByVal strReportDir As String, ByVal strStyleSheetDir As String)
        ' This convenience overload passes Nothing as user state, so handlers cannot use UserState
        ' to tell apart several of these calls in flight at once.
        Me.OnDemandLastPartAsync(reportType, datasetID, startTime, endTime, strReportDir, strStyleSheetDir, Nothing)
    End Sub
    
    Public Overloads Sub OnDemandLastPartAsync(ByVal reportType As Integer, ByVal datasetID As Long, ByVal startTime As Date, ByVal endTime As Date, ByVal strReportDir As String, ByVal strStyleSheetDir As String, ByVal userState As Object)
        ' The delegate is created on first use and then reused, so later asynchronous calls on
        ' this instance share one delegate instead of allocating a new one each time.
        If (Me.OnDemandLastPartOperationCompleted Is Nothing) Then
            Me.OnDemandLastPartOperationCompleted = AddressOf Me.OnOnDemandLastPartOperationCompleted
        End If
        ' InvokeAsync returns at once. When the request finishes, fails or is cancelled, the
        ' cached delegate receives an InvokeCompletedEventArgs holding the results, the error, the
        ' cancellation flag and the userState given here.
        Me.InvokeAsync("OnDemandLastPart", New Object() {reportType, datasetID, startTime, endTime, strReportDir, strStyleSheetDir}, Me.OnDemandLastPartOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Connects the base class's untyped completion callback to the typed OnDemandLastPartCompleted
    ''' event.
    ''' </summary>
    Private Sub OnOnDemandLastPartOperationCompleted(ByVal arg As Object)
        ' OnDemandLastPartCompletedEvent is the hidden delegate field Visual Basic creates for the
        ' event. With no subscribers, both the result and any error are dropped unseen.
        If (Not (Me.OnDemandLastPartCompletedEvent) Is Nothing) Then
            ' InvokeAsync hands its callback an InvokeCompletedEventArgs boxed as Object, which is
            ' why this cast is needed.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are forwarded unchanged. A subscriber
            ' therefore sees the same outcome the blocking call would have returned or thrown.
            RaiseEvent OnDemandLastPartCompleted(Me, New OnDemandLastPartCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The single GTInformation argument is serialized by XmlSerializer into the wrapped request
    ''' element for this operation.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CreateGT", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CreateGT(ByVal gt As GTInformation) As GTInformation
        ' The service works on a serialized copy of gt. Anything the server changes appears only
        ' in the returned object, not in the instance the caller passed in.
        Dim results() As Object = Me.Invoke("CreateGT", New Object() {gt})
        ' Element zero is deserialized into a new GTInformation instance. A reply of another type
        ' would make this cast throw InvalidCastException.
        Return CType(results(0),GTInformation)
    End Function
    
    Public Overloads Sub CreateGTAsync(ByVal gt As GTInformation)
        ' Forwards with Nothing as user state.
        Me.CreateGTAsync(gt, Nothing)
    End Sub
    
    Public Overloads Sub CreateGTAsync(ByVal gt As GTInformation, ByVal userState As Object)
        ' Binds the handler once, and every later CreateGT asynchronous call on this instance
        ' reuses it.
        If (Me.CreateGTOperationCompleted Is Nothing) Then
            Me.CreateGTOperationCompleted = AddressOf Me.OnCreateGTOperationCompleted
        End If
        ' userState reaches CreateGTCompletedEventArgs.UserState unchanged. This lets a subscriber
        ' tell which CreateGT call finished, and CancelAsync can be given the same object to
        ' cancel that call.
        Me.InvokeAsync("CreateGT", New Object() {gt}, Me.CreateGTOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs when a CreateGT asynchronous call ends, whether it succeeded, failed or was cancelled.
    ''' </summary>
    Private Sub OnCreateGTOperationCompleted(ByVal arg As Object)
        ' Raises the event only if CreateGTCompleted has at least one handler.
        If (Not (Me.CreateGTCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' On failure the exception travels in invokeArgs.Error instead of being thrown, so
            ' subscribers must check Error and Cancelled before reading the result.
            RaiseEvent CreateGTCompleted(Me, New CreateGTCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The five arguments become five child elements of the wrapped request, in declaration order.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AddRootIpFeatures", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function AddRootIpFeatures(ByVal gtId As Long, ByVal featureList As String, ByVal classList As String, ByVal descList As String, ByVal datasetID As Long) As String
        ' featureList, classList and descList are sent as plain strings. The client does no
        ' splitting or validation, so their format is set entirely by what the service accepts.
        Dim results() As Object = Me.Invoke("AddRootIpFeatures", New Object() {gtId, featureList, classList, descList, datasetID})
        ' The reply string is returned as received, and the caller decides whether it means
        ' success.
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub AddRootIpFeaturesAsync(ByVal gtId As Long, ByVal featureList As String, ByVal classList As String, ByVal descList As String, ByVal datasetID As Long)
        ' Supplies Nothing as user state to the full overload.
        Me.AddRootIpFeaturesAsync(gtId, featureList, classList, descList, datasetID, Nothing)
    End Sub
    
    Public Overloads Sub AddRootIpFeaturesAsync(ByVal gtId As Long, ByVal featureList As String, ByVal classList As String, ByVal descList As String, ByVal datasetID As Long, ByVal userState As Object)
        ' The delegate is created once and stays in the field for all later AddRootIpFeatures
        ' asynchronous calls.
        If (Me.AddRootIpFeaturesOperationCompleted Is Nothing) Then
            Me.AddRootIpFeaturesOperationCompleted = AddressOf Me.OnAddRootIpFeaturesOperationCompleted
        End If
        ' Uses the same argument order as the blocking Invoke call. Both calls resolve parameters
        ' from the same method metadata, so changing the order in only one of them would send
        ' values under the wrong element names.
        Me.InvokeAsync("AddRootIpFeatures", New Object() {gtId, featureList, classList, descList, datasetID}, Me.AddRootIpFeaturesOperationCompleted, userState)
    End Sub
    
    Private Sub OnAddRootIpFeaturesOperationCompleted(ByVal arg As Object)
        ' Completion is discarded when nothing is subscribed to AddRootIpFeaturesCompleted.
        If (Not (Me.AddRootIpFeaturesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The outcome passes to subscribers unchanged, including any exception in Error.
            RaiseEvent AddRootIpFeaturesCompleted(Me, New AddRootIpFeaturesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' This operation has no parameters, so the wrapped request element is sent empty.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetGTList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetGTList() As GTInformation()
        ' New Object(-1) {} has an upper bound of -1, so it has zero elements, which matches the
        ' empty parameter list.
        Dim results() As Object = Me.Invoke("GetGTList", New Object(-1) {})
        ' The array arrives in element zero. If the response leaves out the array element, the
        ' result can be Nothing instead of a zero-length array, so callers should handle both.
        Return CType(results(0),GTInformation())
    End Function
    
    Public Overloads Sub GetGTListAsync()
        ' Forwards with Nothing as user state.
        Me.GetGTListAsync(Nothing)
    End Sub
    
    Public Overloads Sub GetGTListAsync(ByVal userState As Object)
        ' Binds the GetGTList completion handler on first use only.
        If (Me.GetGTListOperationCompleted Is Nothing) Then
            Me.GetGTListOperationCompleted = AddressOf Me.OnGetGTListOperationCompleted
        End If
        ' The asynchronous path also sends a zero-length argument array, which keeps it consistent
        ' with the blocking call.
        Me.InvokeAsync("GetGTList", New Object(-1) {}, Me.GetGTListOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetGTListOperationCompleted(ByVal arg As Object)
        ' Raises GetGTListCompleted only if a handler is attached.
        If (Not (Me.GetGTListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The whole Results array is handed on, and the event args type reads the list from
            ' it.
            RaiseEvent GetGTListCompleted(Me, New GetGTListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Wrapped document/literal operation that takes one Long and returns an array of
    ''' GTSubProgramInformation.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetGTSubProgramList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetGTSubProgramList(ByVal gtId As Long) As GTSubProgramInformation()
        ' Only gtId is sent, and the service chooses the entries of the returned list.
        Dim results() As Object = Me.Invoke("GetGTSubProgramList", New Object() {gtId})
        ' The deserialized array is cast directly to GTSubProgramInformation(). An absent array
        ' element comes back as Nothing.
        Return CType(results(0),GTSubProgramInformation())
    End Function
    
    Public Overloads Sub GetGTSubProgramListAsync(ByVal gtId As Long)
        ' Forwards with Nothing as user state.
        Me.GetGTSubProgramListAsync(gtId, Nothing)
    End Sub
    
    Public Overloads Sub GetGTSubProgramListAsync(ByVal gtId As Long, ByVal userState As Object)
        ' Creates the completion delegate only when the field is still empty.
        If (Me.GetGTSubProgramListOperationCompleted Is Nothing) Then
            Me.GetGTSubProgramListOperationCompleted = AddressOf Me.OnGetGTSubProgramListOperationCompleted
        End If
        ' The request is queued without blocking the caller, and the result comes back through
        ' GetGTSubProgramListCompleted.
        Me.InvokeAsync("GetGTSubProgramList", New Object() {gtId}, Me.GetGTSubProgramListOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetGTSubProgramListOperationCompleted(ByVal arg As Object)
        ' With no subscriber, the returned list and any error are lost.
        If (Not (Me.GetGTSubProgramListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Copies the four completion values into the typed event args before raising the
            ' event.
            RaiseEvent GetGTSubProgramListCompleted(Me, New GetGTSubProgramListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends a Long and an array of GTSubProgramInformation in one wrapped request.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AddSubProgram", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function AddSubProgram(ByVal gtId As Long, ByVal subProgramList() As GTSubProgramInformation) As String
        ' subProgramList is a single element of the argument array, not spread out, so the whole
        ' array is serialized as one parameter containing one child element per entry.
        Dim results() As Object = Me.Invoke("AddSubProgram", New Object() {gtId, subProgramList})
        ' The service's reply string comes back unchanged. The client does not interpret it.
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub AddSubProgramAsync(ByVal gtId As Long, ByVal subProgramList() As GTSubProgramInformation)
        ' Forwards with Nothing as user state.
        Me.AddSubProgramAsync(gtId, subProgramList, Nothing)
    End Sub
    
    Public Overloads Sub AddSubProgramAsync(ByVal gtId As Long, ByVal subProgramList() As GTSubProgramInformation, ByVal userState As Object)
        ' Binds the AddSubProgram completion handler lazily, once per instance.
        If (Me.AddSubProgramOperationCompleted Is Nothing) Then
            Me.AddSubProgramOperationCompleted = AddressOf Me.OnAddSubProgramOperationCompleted
        End If
        ' Uses the same two-element argument layout as the blocking call, with the array kept
        ' whole as the second element.
        Me.InvokeAsync("AddSubProgram", New Object() {gtId, subProgramList}, Me.AddSubProgramOperationCompleted, userState)
    End Sub
    
    Private Sub OnAddSubProgramOperationCompleted(ByVal arg As Object)
        ' Completion is ignored unless AddSubProgramCompleted has subscribers.
        If (Not (Me.AddSubProgramCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Any exception stays in Error for subscribers to inspect.
            RaiseEvent AddSubProgramCompleted(Me, New AddSubProgramCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Returns DcsGenericInformation records, not GT-specific types, for a given gtId.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetRootFeatureList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetRootFeatureList(ByVal gtId As Long) As DcsGenericInformation()
        ' Sends a one-element argument array holding gtId.
        Dim results() As Object = Me.Invoke("GetRootFeatureList", New Object() {gtId})
        ' Cast directly to a DcsGenericInformation array. A response without the array element
        ' yields Nothing.
        Return CType(results(0),DcsGenericInformation())
    End Function
    
    Public Overloads Sub GetRootFeatureListAsync(ByVal gtId As Long)
        ' Forwards with Nothing as user state.
        Me.GetRootFeatureListAsync(gtId, Nothing)
    End Sub
    
    Public Overloads Sub GetRootFeatureListAsync(ByVal gtId As Long, ByVal userState As Object)
        ' Creates the delegate on first use.
        If (Me.GetRootFeatureListOperationCompleted Is Nothing) Then
            Me.GetRootFeatureListOperationCompleted = AddressOf Me.OnGetRootFeatureListOperationCompleted
        End If
        ' Returns at once, and the feature list arrives later through GetRootFeatureListCompleted.
        Me.InvokeAsync("GetRootFeatureList", New Object() {gtId}, Me.GetRootFeatureListOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetRootFeatureListOperationCompleted(ByVal arg As Object)
        ' Raises the event only when a handler is attached.
        If (Not (Me.GetRootFeatureListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Hands Results through so the typed event args can expose the array.
            RaiseEvent GetRootFeatureListCompleted(Me, New GetRootFeatureListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Takes gtId and an Integer mode and returns a string.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteSubFeatForGt", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DeleteSubFeatForGt(ByVal gtId As Long, ByVal mode As Integer) As String
        ' mode is sent as a raw Integer. There is no client-side range check, so any value reaches
        ' the service.
        Dim results() As Object = Me.Invoke("DeleteSubFeatForGt", New Object() {gtId, mode})
        ' Returns the reply string as received.
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub DeleteSubFeatForGtAsync(ByVal gtId As Long, ByVal mode As Integer)
        ' Forwards with Nothing as user state.
        Me.DeleteSubFeatForGtAsync(gtId, mode, Nothing)
    End Sub
    
    Public Overloads Sub DeleteSubFeatForGtAsync(ByVal gtId As Long, ByVal mode As Integer, ByVal userState As Object)
        ' Binds the DeleteSubFeatForGt handler lazily.
        If (Me.DeleteSubFeatForGtOperationCompleted Is Nothing) Then
            Me.DeleteSubFeatForGtOperationCompleted = AddressOf Me.OnDeleteSubFeatForGtOperationCompleted
        End If
        ' Argument order gtId then mode must match the parameter declaration, just as in the
        ' blocking call.
        Me.InvokeAsync("DeleteSubFeatForGt", New Object() {gtId, mode}, Me.DeleteSubFeatForGtOperationCompleted, userState)
    End Sub
    
    Private Sub OnDeleteSubFeatForGtOperationCompleted(ByVal arg As Object)
        ' When DeleteSubFeatForGtCompleted has no handlers, the reply and any error are dropped.
        If (Not (Me.DeleteSubFeatForGtCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Forwards the completion values unchanged to the typed event args.
            RaiseEvent DeleteSubFeatForGtCompleted(Me, New DeleteSubFeatForGtCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Takes two Long ids and a name string, and returns sub feature records.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/FindGTSubProgFeaturesByName", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function FindGTSubProgFeaturesByName(ByVal gtId As Long, ByVal rootFeatId As Long, ByVal featName As String) As GTSubFeatureInformation()
        ' featName goes to the service as it is. The client does no trimming, case change or empty
        ' check.
        Dim results() As Object = Me.Invoke("FindGTSubProgFeaturesByName", New Object() {gtId, rootFeatId, featName})
        ' Cast to a GTSubFeatureInformation array. No match can show up as Nothing or as an empty
        ' array, depending on the response.
        Return CType(results(0),GTSubFeatureInformation())
    End Function
    
    Public Overloads Sub FindGTSubProgFeaturesByNameAsync(ByVal gtId As Long, ByVal rootFeatId As Long, ByVal featName As String)
        ' Forwards with Nothing as user state.
        Me.FindGTSubProgFeaturesByNameAsync(gtId, rootFeatId, featName, Nothing)
    End Sub
    
    Public Overloads Sub FindGTSubProgFeaturesByNameAsync(ByVal gtId As Long, ByVal rootFeatId As Long, ByVal featName As String, ByVal userState As Object)
        ' Creates the completion delegate once per instance.
        If (Me.FindGTSubProgFeaturesByNameOperationCompleted Is Nothing) Then
            Me.FindGTSubProgFeaturesByNameOperationCompleted = AddressOf Me.OnFindGTSubProgFeaturesByNameOperationCompleted
        End If
        ' Sends the same three arguments as the blocking call, in the same order.
        Me.InvokeAsync("FindGTSubProgFeaturesByName", New Object() {gtId, rootFeatId, featName}, Me.FindGTSubProgFeaturesByNameOperationCompleted, userState)
    End Sub
    
    Private Sub OnFindGTSubProgFeaturesByNameOperationCompleted(ByVal arg As Object)
        ' Raises the completion event only if a handler is attached.
        If (Not (Me.FindGTSubProgFeaturesByNameCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Subscribers get Error and Cancelled alongside the results and must check them first.
            RaiseEvent FindGTSubProgFeaturesByNameCompleted(Me, New FindGTSubProgFeaturesByNameCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same shape as the lookup by name, but with a Double distance in place of the name.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/FindGTSubProgFeaturesByPos", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function FindGTSubProgFeaturesByPos(ByVal gtId As Long, ByVal rootFeatId As Long, ByVal dist As Double) As GTSubFeatureInformation()
        ' dist is serialized as an XML double by the invariant rules of XmlSerializer, so the
        ' caller's culture does not affect the decimal separator on the wire.
        Dim results() As Object = Me.Invoke("FindGTSubProgFeaturesByPos", New Object() {gtId, rootFeatId, dist})
        ' Returns the deserialized sub feature array from element zero.
        Return CType(results(0),GTSubFeatureInformation())
    End Function
    
    Public Overloads Sub FindGTSubProgFeaturesByPosAsync(ByVal gtId As Long, ByVal rootFeatId As Long, ByVal dist As Double)
        ' Forwards with Nothing as user state.
        Me.FindGTSubProgFeaturesByPosAsync(gtId, rootFeatId, dist, Nothing)
    End Sub
    
    Public Overloads Sub FindGTSubProgFeaturesByPosAsync(ByVal gtId As Long, ByVal rootFeatId As Long, ByVal dist As Double, ByVal userState As Object)
        ' Binds the FindGTSubProgFeaturesByPos handler on first use.
        If (Me.FindGTSubProgFeaturesByPosOperationCompleted Is Nothing) Then
            Me.FindGTSubProgFeaturesByPosOperationCompleted = AddressOf Me.OnFindGTSubProgFeaturesByPosOperationCompleted
        End If
        ' Queues the request and returns at once.
        Me.InvokeAsync("FindGTSubProgFeaturesByPos", New Object() {gtId, rootFeatId, dist}, Me.FindGTSubProgFeaturesByPosOperationCompleted, userState)
    End Sub
    
    Private Sub OnFindGTSubProgFeaturesByPosOperationCompleted(ByVal arg As Object)
        ' Completion is discarded when FindGTSubProgFeaturesByPosCompleted has no handlers.
        If (Not (Me.FindGTSubProgFeaturesByPosCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Forwards the four completion values to the typed event args.
            RaiseEvent FindGTSubProgFeaturesByPosCompleted(Me, New FindGTSubProgFeaturesByPosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends an export description object, a directory string and an Integer option, and gets back
    ''' a string.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetExportDataFileNameByHeaderIdList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetExportDataFileNameByHeaderIdList(ByVal objExportDataInfo As TelvinoExportDataInformation, ByVal DirectoryPath As String, ByVal useTempTable As Integer) As String
        ' DirectoryPath is only sent as text, and the client never touches the file system with
        ' it. useTempTable is passed as a raw Integer with no check.
        Dim results() As Object = Me.Invoke("GetExportDataFileNameByHeaderIdList", New Object() {objExportDataInfo, DirectoryPath, useTempTable})
        ' Returns the reply string as received.
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub GetExportDataFileNameByHeaderIdListAsync(ByVal objExportDataInfo As TelvinoExportDataInformation, ByVal DirectoryPath As String, ByVal useTempTable As Integer)
        ' Forwards with Nothing as user state.
        Me.GetExportDataFileNameByHeaderIdListAsync(objExportDataInfo, DirectoryPath, useTempTable, Nothing)
    End Sub
    
    Public Overloads Sub GetExportDataFileNameByHeaderIdListAsync(ByVal objExportDataInfo As TelvinoExportDataInformation, ByVal DirectoryPath As String, ByVal useTempTable As Integer, ByVal userState As Object)
        ' Creates the completion delegate lazily.
        If (Me.GetExportDataFileNameByHeaderIdListOperationCompleted Is Nothing) Then
            Me.GetExportDataFileNameByHeaderIdListOperationCompleted = AddressOf Me.OnGetExportDataFileNameByHeaderIdListOperationCompleted
        End If
        ' The three arguments keep the same positions as in the blocking call, so both calls
        ' serialize them under the same parameter names.
        Me.InvokeAsync("GetExportDataFileNameByHeaderIdList", New Object() {objExportDataInfo, DirectoryPath, useTempTable}, Me.GetExportDataFileNameByHeaderIdListOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetExportDataFileNameByHeaderIdListOperationCompleted(ByVal arg As Object)
        ' Raises the completion event only if someone subscribed.
        If (Not (Me.GetExportDataFileNameByHeaderIdListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The export result or error reaches subscribers unchanged.
            RaiseEvent GetExportDataFileNameByHeaderIdListCompleted(Me, New GetExportDataFileNameByHeaderIdListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Takes two Long ids and returns sub feature records.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/FindGTSubProgDatumFeatures", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function FindGTSubProgDatumFeatures(ByVal gtId As Long, ByVal rootFeatId As Long) As GTSubFeatureInformation()
        ' Sends gtId and rootFeatId in declaration order.
        Dim results() As Object = Me.Invoke("FindGTSubProgDatumFeatures", New Object() {gtId, rootFeatId})
        ' Casts element zero to a GTSubFeatureInformation array.
        Return CType(results(0),GTSubFeatureInformation())
    End Function
    
    Public Overloads Sub FindGTSubProgDatumFeaturesAsync(ByVal gtId As Long, ByVal rootFeatId As Long)
        ' Forwards with Nothing as user state.
        Me.FindGTSubProgDatumFeaturesAsync(gtId, rootFeatId, Nothing)
    End Sub
    
    Public Overloads Sub FindGTSubProgDatumFeaturesAsync(ByVal gtId As Long, ByVal rootFeatId As Long, ByVal userState As Object)
        ' Binds the handler once per instance.
        If (Me.FindGTSubProgDatumFeaturesOperationCompleted Is Nothing) Then
            Me.FindGTSubProgDatumFeaturesOperationCompleted = AddressOf Me.OnFindGTSubProgDatumFeaturesOperationCompleted
        End If
        ' Queues the request and returns at once.
        Me.InvokeAsync("FindGTSubProgDatumFeatures", New Object() {gtId, rootFeatId}, Me.FindGTSubProgDatumFeaturesOperationCompleted, userState)
    End Sub
    
    Private Sub OnFindGTSubProgDatumFeaturesOperationCompleted(ByVal arg As Object)
        ' Drops the completion when no handler is attached.
        If (Not (Me.FindGTSubProgDatumFeaturesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Copies results, error, cancellation and user state into the typed event args.
            RaiseEvent FindGTSubProgDatumFeaturesCompleted(Me, New FindGTSubProgDatumFeaturesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Takes gtId and an Integer type, and returns sub feature records.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetGTSubFeaturesByType", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetGTSubFeaturesByType(ByVal gtId As Long, ByVal type As Integer) As GTSubFeatureInformation()
        ' type is sent as a raw Integer, with no mapping or check done on the client.
        Dim results() As Object = Me.Invoke("GetGTSubFeaturesByType", New Object() {gtId, type})
        ' Returns the deserialized array from element zero.
        Return CType(results(0),GTSubFeatureInformation())
    End Function
    
    Public Overloads Sub GetGTSubFeaturesByTypeAsync(ByVal gtId As Long, ByVal type As Integer)
        ' Forwards with Nothing as user state.
        Me.GetGTSubFeaturesByTypeAsync(gtId, type, Nothing)
    End Sub
    
    Public Overloads Sub GetGTSubFeaturesByTypeAsync(ByVal gtId As Long, ByVal type As Integer, ByVal userState As Object)
        ' Binds the GetGTSubFeaturesByType handler lazily.
        If (Me.GetGTSubFeaturesByTypeOperationCompleted Is Nothing) Then
            Me.GetGTSubFeaturesByTypeOperationCompleted = AddressOf Me.OnGetGTSubFeaturesByTypeOperationCompleted
        End If
        ' Queues the request and returns at once.
        Me.InvokeAsync("GetGTSubFeaturesByType", New Object() {gtId, type}, Me.GetGTSubFeaturesByTypeOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetGTSubFeaturesByTypeOperationCompleted(ByVal arg As Object)
        ' Raises the completion event only if a handler is attached.
        If (Not (Me.GetGTSubFeaturesByTypeCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Forwards completion data to subscribers.
            RaiseEvent GetGTSubFeaturesByTypeCompleted(Me, New GetGTSubFeaturesByTypeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Takes only a dataset id, with no gtId, and returns sub feature records.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/FindAllFeatsFromDataset", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function FindAllFeatsFromDataset(ByVal datasetId As Long) As GTSubFeatureInformation()
        ' Sends a one-element argument array holding datasetId.
        Dim results() As Object = Me.Invoke("FindAllFeatsFromDataset", New Object() {datasetId})
        ' Casts element zero to a GTSubFeatureInformation array.
        Return CType(results(0),GTSubFeatureInformation())
    End Function
    
    Public Overloads Sub FindAllFeatsFromDatasetAsync(ByVal datasetId As Long)
        ' Forwards with Nothing as user state.
        Me.FindAllFeatsFromDatasetAsync(datasetId, Nothing)
    End Sub
    
    Public Overloads Sub FindAllFeatsFromDatasetAsync(ByVal datasetId As Long, ByVal userState As Object)
        ' Creates the completion delegate on first use.
        If (Me.FindAllFeatsFromDatasetOperationCompleted Is Nothing) Then
            Me.FindAllFeatsFromDatasetOperationCompleted = AddressOf Me.OnFindAllFeatsFromDatasetOperationCompleted
        End If
        ' Queues the request and returns at once.
        Me.InvokeAsync("FindAllFeatsFromDataset", New Object() {datasetId}, Me.FindAllFeatsFromDatasetOperationCompleted, userState)
    End Sub
    
    Private Sub OnFindAllFeatsFromDatasetOperationCompleted(ByVal arg As Object)
        ' With no subscriber, the result is dropped.
        If (Not (Me.FindAllFeatsFromDatasetCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Forwards completion data unchanged.
            RaiseEvent FindAllFeatsFromDatasetCompleted(Me, New FindAllFeatsFromDatasetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends gtId and an array of sub feature records, and gets back a string.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/InsertAssociatedFeatures", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function InsertAssociatedFeatures(ByVal gtId As Long, ByVal featList() As GTSubFeatureInformation) As String
        ' featList is kept whole as the second element of the argument array, so it is serialized
        ' as one array parameter.
        Dim results() As Object = Me.Invoke("InsertAssociatedFeatures", New Object() {gtId, featList})
        ' Returns the service's reply string as received.
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub InsertAssociatedFeaturesAsync(ByVal gtId As Long, ByVal featList() As GTSubFeatureInformation)
        ' Forwards with Nothing as user state.
        Me.InsertAssociatedFeaturesAsync(gtId, featList, Nothing)
    End Sub
    
    Public Overloads Sub InsertAssociatedFeaturesAsync(ByVal gtId As Long, ByVal featList() As GTSubFeatureInformation, ByVal userState As Object)
        ' Binds the InsertAssociatedFeatures handler once.
        If (Me.InsertAssociatedFeaturesOperationCompleted Is Nothing) Then
            Me.InsertAssociatedFeaturesOperationCompleted = AddressOf Me.OnInsertAssociatedFeaturesOperationCompleted
        End If
        ' Uses the same argument layout as the blocking call.
        Me.InvokeAsync("InsertAssociatedFeatures", New Object() {gtId, featList}, Me.InsertAssociatedFeaturesOperationCompleted, userState)
    End Sub
    
    Private Sub OnInsertAssociatedFeaturesOperationCompleted(ByVal arg As Object)
        ' Raises the event only if a handler is attached.
        If (Not (Me.InsertAssociatedFeaturesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Forwards results, error, cancellation and user state.
            RaiseEvent InsertAssociatedFeaturesCompleted(Me, New InsertAssociatedFeaturesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends a GTStationInformation and returns the station record the service sends back.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CreateGTStation", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CreateGTStation(ByVal station As GTStationInformation) As GTStationInformation
        ' The station argument is serialized as sent. The service's changes come back only in the
        ' returned object.
        Dim results() As Object = Me.Invoke("CreateGTStation", New Object() {station})
        ' Element zero is deserialized into a new GTStationInformation.
        Return CType(results(0),GTStationInformation)
    End Function
    
    Public Overloads Sub CreateGTStationAsync(ByVal station As GTStationInformation)
        ' Forwards with Nothing as user state.
        Me.CreateGTStationAsync(station, Nothing)
    End Sub
    
    Public Overloads Sub CreateGTStationAsync(ByVal station As GTStationInformation, ByVal userState As Object)
        ' The completion delegate points at OnCreateGTStationOperationCompleted and is created
        ' only when the field is empty.
        If (Me.CreateGTStationOperationCompleted Is Nothing) Then
            Me.CreateGTStationOperationCompleted = AddressOf Me.OnCreateGTStationOperationCompleted
        End If
        ' Queues the request with the cached delegate and returns at once. userState is carried
        ' through to the completion callback.
        Me.InvokeAsync("CreateGTStation", New Object() {station}, Me.CreateGTStationOperationCompleted, userState)
    End Sub
    
End Class
