' Forms a typed client for a SOAP web service that reads and changes GT stations, tools, process
' features, sub-programs and GT configuration. Every operation shown has a blocking function,
' which hands its arguments to the inherited Invoke and casts the first result, plus two
' asynchronous overloads. The short overload forwards with a Nothing user state. The long one
' lazily binds a completion callback kept per instance and calls InvokeAsync. When a request
' finishes, a private handler repackages the framework's completion data into operation-specific
' event args and raises the public completed event if a handler is attached.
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
    ''' Runs when an asynchronous CreateGTStation call ends. CreateGTStationCompletedEvent is the
    ''' backing field Visual Basic creates for the CreateGTStationCompleted event, so with no
    ''' subscriber the result is dropped and no event args are built.
    ''' </summary>
    Private Sub OnCreateGTStationOperationCompleted(ByVal arg As Object)
        If (Not (Me.CreateGTStationCompletedEvent) Is Nothing) Then
            ' The completion data arrives typed as Object, and this cast relies on the InvokeAsync
            ' path supplying InvokeCompletedEventArgs. Any other type would throw
            ' InvalidCastException here.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are forwarded unchanged, so a failed or
            ' cancelled call still raises the event. Subscribers should look at Error and
            ' Cancelled before using the results.
            RaiseEvent CreateGTStationCompleted(Me, New CreateGTStationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Binds the call to the CreateGTTool SOAP action in document/literal wrapped style. The
    ''' request body is one element named after the method, holding the tool parameter in the
    ''' request namespace, and the response is unwrapped the same way. Changing the action or the
    ''' namespaces stops the service from matching the message.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CreateGTTool", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CreateGTTool(ByVal tool As GTToolInformation) As GTToolInformation
        ' Invoke serializes the argument array by position, sends it and blocks the calling thread
        ' until the reply arrives. A SOAP fault comes out of here as an exception rather than as a
        ' return value.
        Dim results() As Object = Me.Invoke("CreateGTTool", New Object() {tool})
        ' Index 0 of the results holds the operation's return value. If the reply has no such
        ' element it is Nothing, and CType passes Nothing straight to the caller.
        Return CType(results(0),GTToolInformation)
    End Function
    
    ''' <summary>
    ''' Convenience overload. With a Nothing user state, a completed handler cannot tell this call
    ''' apart from other CreateGTTool calls running at the same time.
    ''' </summary>
    Public Overloads Sub CreateGTToolAsync(ByVal tool As GTToolInformation)
        Me.CreateGTToolAsync(tool, Nothing)
    End Sub
    
    Public Overloads Sub CreateGTToolAsync(ByVal tool As GTToolInformation, ByVal userState As Object)
        ' The delegate is created on the first asynchronous call and cached on the instance, so
        ' later calls reuse it. Clearing the field only causes it to be rebuilt on the next call.
        If (Me.CreateGTToolOperationCompleted Is Nothing) Then
            Me.CreateGTToolOperationCompleted = AddressOf Me.OnCreateGTToolOperationCompleted
        End If
        ' InvokeAsync returns at once. The callback is later posted through the synchronization
        ' context captured at this call, so in a UI application the completed event is raised on
        ' the thread that started the call.
        Me.InvokeAsync("CreateGTTool", New Object() {tool}, Me.CreateGTToolOperationCompleted, userState)
    End Sub
    
    Private Sub OnCreateGTToolOperationCompleted(ByVal arg As Object)
        ' Skips all work when nothing subscribes to CreateGTToolCompleted; the tool returned by
        ' the service is then discarded.
        If (Not (Me.CreateGTToolCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The user state given to CreateGTToolAsync comes back here unchanged, which is how a
            ' handler matches a reply to the request that caused it.
            RaiseEvent CreateGTToolCompleted(Me, New CreateGTToolCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same wrapped literal binding, with the action named GetGTStation. The two Long parameters
    ''' are written as child elements of the request wrapper.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetGTStation", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetGTStation(ByVal progId As Long, ByVal gtId As Long) As GTStationInformation()
        ' The argument array is matched to the method's parameters by position, so progId must
        ' come before gtId. Swapping them would still serialize, but each value would go out under
        ' the other's element name.
        Dim results() As Object = Me.Invoke("GetGTStation", New Object() {progId, gtId})
        ' The reply is an array of stations. It may be Nothing instead of empty when the response
        ' carries no array, so callers should test for Nothing before taking its Length.
        Return CType(results(0),GTStationInformation())
    End Function
    
    Public Overloads Sub GetGTStationAsync(ByVal progId As Long, ByVal gtId As Long)
        Me.GetGTStationAsync(progId, gtId, Nothing)
    End Sub
    
    ''' <summary>
    ''' Uses the same two-id order as the blocking GetGTStation. Only the callback and user state
    ''' differ.
    ''' </summary>
    Public Overloads Sub GetGTStationAsync(ByVal progId As Long, ByVal gtId As Long, ByVal userState As Object)
        ' The callback field belongs to this operation alone, so GetGTStation completions never
        ' reach another operation's handler.
        If (Me.GetGTStationOperationCompleted Is Nothing) Then
            Me.GetGTStationOperationCompleted = AddressOf Me.OnGetGTStationOperationCompleted
        End If
        Me.InvokeAsync("GetGTStation", New Object() {progId, gtId}, Me.GetGTStationOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetGTStationOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetGTStationCompletedEvent) Is Nothing) Then
            ' The cast and forwarding follow the same pattern as the other handlers. Results still
            ' holds the raw station array, which the event args type exposes to subscribers.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetGTStationCompleted(Me, New GetGTStationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetGTTool", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetGTTool(ByVal stationId As Long) As GTToolInformation()
        ' A single stationId is sent. The reply is read as an array of tools that belong to that
        ' station on the service side.
        Dim results() As Object = Me.Invoke("GetGTTool", New Object() {stationId})
        ' An empty result may come back as Nothing rather than a zero-length array, depending on
        ' what the service writes.
        Return CType(results(0),GTToolInformation())
    End Function
    
    Public Overloads Sub GetGTToolAsync(ByVal stationId As Long)
        Me.GetGTToolAsync(stationId, Nothing)
    End Sub
    
    ''' <summary>
    ''' Reuses the callback cached by an earlier GetGTToolAsync call on this instance, if there was
    ''' one.
    ''' </summary>
    Public Overloads Sub GetGTToolAsync(ByVal stationId As Long, ByVal userState As Object)
        If (Me.GetGTToolOperationCompleted Is Nothing) Then
            Me.GetGTToolOperationCompleted = AddressOf Me.OnGetGTToolOperationCompleted
        End If
        ' The stationId is boxed into the argument array, and InvokeAsync serializes it just as
        ' the blocking path does.
        Me.InvokeAsync("GetGTTool", New Object() {stationId}, Me.GetGTToolOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetGTToolOperationCompleted(ByVal arg As Object)
        ' No event args are built when there is no subscriber to GetGTToolCompleted.
        If (Not (Me.GetGTToolCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetGTToolCompleted(Me, New GetGTToolCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Wrapped literal binding for the InsertProcessFeature action. One complex object is sent, and
    ''' a complex object of the same type is read back.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/InsertProcessFeature", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function InsertProcessFeature(ByVal processFeature As GTProcessFeatureInformation) As GTProcessFeatureInformation
        ' The whole processFeature object is serialized as one parameter element. Invoke
        ' serializes it and does not change the caller's instance.
        Dim results() As Object = Me.Invoke("InsertProcessFeature", New Object() {processFeature})
        ' The returned object is a fresh deserialization of the reply, separate from the argument.
        ' A caller that needs values the service filled in must use the result, not the object it
        ' passed.
        Return CType(results(0),GTProcessFeatureInformation)
    End Function
    
    Public Overloads Sub InsertProcessFeatureAsync(ByVal processFeature As GTProcessFeatureInformation)
        Me.InsertProcessFeatureAsync(processFeature, Nothing)
    End Sub
    
    ''' <summary>
    ''' The same processFeature instance is serialized when the request is sent. Changing it after
    ''' this call returns may or may not affect what is sent, so leave it alone until completion.
    ''' </summary>
    Public Overloads Sub InsertProcessFeatureAsync(ByVal processFeature As GTProcessFeatureInformation, ByVal userState As Object)
        If (Me.InsertProcessFeatureOperationCompleted Is Nothing) Then
            Me.InsertProcessFeatureOperationCompleted = AddressOf Me.OnInsertProcessFeatureOperationCompleted
        End If
        Me.InvokeAsync("InsertProcessFeature", New Object() {processFeature}, Me.InsertProcessFeatureOperationCompleted, userState)
    End Sub
    
    Private Sub OnInsertProcessFeatureOperationCompleted(ByVal arg As Object)
        ' Drops the inserted feature returned by the service when InsertProcessFeatureCompleted
        ' has no handler.
        If (Not (Me.InsertProcessFeatureCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent InsertProcessFeatureCompleted(Me, New InsertProcessFeatureCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetGTProcessFeature", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetGTProcessFeature(ByVal toolId As Long) As GTProcessFeatureInformation()
        ' Lookup keyed by toolId alone. The reply is an array of process features.
        Dim results() As Object = Me.Invoke("GetGTProcessFeature", New Object() {toolId})
        Return CType(results(0),GTProcessFeatureInformation())
    End Function
    
    Public Overloads Sub GetGTProcessFeatureAsync(ByVal toolId As Long)
        Me.GetGTProcessFeatureAsync(toolId, Nothing)
    End Sub
    
    ''' <summary>
    ''' Lazily binds the completion callback, then starts the request without blocking.
    ''' </summary>
    Public Overloads Sub GetGTProcessFeatureAsync(ByVal toolId As Long, ByVal userState As Object)
        If (Me.GetGTProcessFeatureOperationCompleted Is Nothing) Then
            Me.GetGTProcessFeatureOperationCompleted = AddressOf Me.OnGetGTProcessFeatureOperationCompleted
        End If
        Me.InvokeAsync("GetGTProcessFeature", New Object() {toolId}, Me.GetGTProcessFeatureOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetGTProcessFeatureOperationCompleted(ByVal arg As Object)
        ' Same guard on the event backing field as the other handlers.
        If (Not (Me.GetGTProcessFeatureCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetGTProcessFeatureCompleted(Me, New GetGTProcessFeatureCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteGTTools", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DeleteGTTools(ByVal stationId As Long) As String
        ' Delete by station. The reply is a plain string that the proxy returns without
        ' interpreting, so any success or failure meaning has to be read by the caller.
        Dim results() As Object = Me.Invoke("DeleteGTTools", New Object() {stationId})
        ' CType to String cannot fail for an xsd:string reply. Nothing is returned if the reply
        ' omits the value.
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub DeleteGTToolsAsync(ByVal stationId As Long)
        Me.DeleteGTToolsAsync(stationId, Nothing)
    End Sub
    
    ''' <summary>
    ''' The user state travels untouched to DeleteGTToolsCompleted. A caller deleting tools for
    ''' several stations at once can pass each stationId as the state to match replies.
    ''' </summary>
    Public Overloads Sub DeleteGTToolsAsync(ByVal stationId As Long, ByVal userState As Object)
        If (Me.DeleteGTToolsOperationCompleted Is Nothing) Then
            Me.DeleteGTToolsOperationCompleted = AddressOf Me.OnDeleteGTToolsOperationCompleted
        End If
        Me.InvokeAsync("DeleteGTTools", New Object() {stationId}, Me.DeleteGTToolsOperationCompleted, userState)
    End Sub
    
    Private Sub OnDeleteGTToolsOperationCompleted(ByVal arg As Object)
        ' Without a subscriber, the service's string reply for this delete is lost in the
        ' asynchronous path.
        If (Not (Me.DeleteGTToolsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent DeleteGTToolsCompleted(Me, New DeleteGTToolsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteGTProcessFeatures", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DeleteGTProcessFeatures(ByVal toolId As Long) As String
        ' Removes process features by toolId. As with the other deletes, the service's reply is
        ' returned as a raw string.
        Dim results() As Object = Me.Invoke("DeleteGTProcessFeatures", New Object() {toolId})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub DeleteGTProcessFeaturesAsync(ByVal toolId As Long)
        Me.DeleteGTProcessFeaturesAsync(toolId, Nothing)
    End Sub
    
    ''' <summary>
    ''' Starts DeleteGTProcessFeatures in the background, binding the callback on first use.
    ''' </summary>
    Public Overloads Sub DeleteGTProcessFeaturesAsync(ByVal toolId As Long, ByVal userState As Object)
        If (Me.DeleteGTProcessFeaturesOperationCompleted Is Nothing) Then
            Me.DeleteGTProcessFeaturesOperationCompleted = AddressOf Me.OnDeleteGTProcessFeaturesOperationCompleted
        End If
        Me.InvokeAsync("DeleteGTProcessFeatures", New Object() {toolId}, Me.DeleteGTProcessFeaturesOperationCompleted, userState)
    End Sub
    
    Private Sub OnDeleteGTProcessFeaturesOperationCompleted(ByVal arg As Object)
        ' Skips event creation when DeleteGTProcessFeaturesCompleted has no handlers.
        If (Not (Me.DeleteGTProcessFeaturesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent DeleteGTProcessFeaturesCompleted(Me, New DeleteGTProcessFeaturesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteGTToolById", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DeleteGTToolById(ByVal toolId As Long) As String
        ' Deletes a single tool by its id, unlike DeleteGTTools, which is keyed by station. The
        ' two take different kinds of id, and both are Long.
        Dim results() As Object = Me.Invoke("DeleteGTToolById", New Object() {toolId})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub DeleteGTToolByIdAsync(ByVal toolId As Long)
        Me.DeleteGTToolByIdAsync(toolId, Nothing)
    End Sub
    
    ''' <summary>
    ''' Follows the same lazy-bind-then-InvokeAsync order. The callback must be set before
    ''' InvokeAsync, because InvokeAsync takes the field's current value.
    ''' </summary>
    Public Overloads Sub DeleteGTToolByIdAsync(ByVal toolId As Long, ByVal userState As Object)
        If (Me.DeleteGTToolByIdOperationCompleted Is Nothing) Then
            Me.DeleteGTToolByIdOperationCompleted = AddressOf Me.OnDeleteGTToolByIdOperationCompleted
        End If
        Me.InvokeAsync("DeleteGTToolById", New Object() {toolId}, Me.DeleteGTToolByIdOperationCompleted, userState)
    End Sub
    
    Private Sub OnDeleteGTToolByIdOperationCompleted(ByVal arg As Object)
        ' Only raises DeleteGTToolByIdCompleted when a handler is attached.
        If (Not (Me.DeleteGTToolByIdCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent DeleteGTToolByIdCompleted(Me, New DeleteGTToolByIdCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetRootFeatureListDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetRootFeatureListDetail(ByVal gtId As Long) As GTRootFeatInformation()
        ' Reads root feature detail for one gtId. The reply is an array, possibly Nothing when
        ' empty.
        Dim results() As Object = Me.Invoke("GetRootFeatureListDetail", New Object() {gtId})
        Return CType(results(0),GTRootFeatInformation())
    End Function
    
    Public Overloads Sub GetRootFeatureListDetailAsync(ByVal gtId As Long)
        Me.GetRootFeatureListDetailAsync(gtId, Nothing)
    End Sub
    
    ''' <summary>
    ''' Asynchronous form of GetRootFeatureListDetail. The user state lets several gtId lookups run
    ''' at once and be told apart on completion.
    ''' </summary>
    Public Overloads Sub GetRootFeatureListDetailAsync(ByVal gtId As Long, ByVal userState As Object)
        If (Me.GetRootFeatureListDetailOperationCompleted Is Nothing) Then
            Me.GetRootFeatureListDetailOperationCompleted = AddressOf Me.OnGetRootFeatureListDetailOperationCompleted
        End If
        Me.InvokeAsync("GetRootFeatureListDetail", New Object() {gtId}, Me.GetRootFeatureListDetailOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetRootFeatureListDetailOperationCompleted(ByVal arg As Object)
        ' No subscriber means the root feature array is discarded.
        If (Not (Me.GetRootFeatureListDetailCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetRootFeatureListDetailCompleted(Me, New GetRootFeatureListDetailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetGTSubProgFeatures", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetGTSubProgFeatures(ByVal gtId As Long, ByVal rootFeatId As Long) As GTSubFeatureInformation()
        ' Two keys are sent in declared order, gtId then rootFeatId. Reordering the array would
        ' send each value under the other's element name.
        Dim results() As Object = Me.Invoke("GetGTSubProgFeatures", New Object() {gtId, rootFeatId})
        Return CType(results(0),GTSubFeatureInformation())
    End Function
    
    Public Overloads Sub GetGTSubProgFeaturesAsync(ByVal gtId As Long, ByVal rootFeatId As Long)
        Me.GetGTSubProgFeaturesAsync(gtId, rootFeatId, Nothing)
    End Sub
    
    ''' <summary>
    ''' Keeps the same gtId, rootFeatId order as the blocking call.
    ''' </summary>
    Public Overloads Sub GetGTSubProgFeaturesAsync(ByVal gtId As Long, ByVal rootFeatId As Long, ByVal userState As Object)
        If (Me.GetGTSubProgFeaturesOperationCompleted Is Nothing) Then
            Me.GetGTSubProgFeaturesOperationCompleted = AddressOf Me.OnGetGTSubProgFeaturesOperationCompleted
        End If
        Me.InvokeAsync("GetGTSubProgFeatures", New Object() {gtId, rootFeatId}, Me.GetGTSubProgFeaturesOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetGTSubProgFeaturesOperationCompleted(ByVal arg As Object)
        ' Raises GetGTSubProgFeaturesCompleted only when subscribed.
        If (Not (Me.GetGTSubProgFeaturesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetGTSubProgFeaturesCompleted(Me, New GetGTSubProgFeaturesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetGTToolForFeature", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetGTToolForFeature(ByVal featId As Long) As GTProcessFeatureInformation()
        ' Takes a feature id but returns process feature records, not tool records. The result
        ' type is the same GTProcessFeatureInformation array that GetGTProcessFeature returns.
        Dim results() As Object = Me.Invoke("GetGTToolForFeature", New Object() {featId})
        Return CType(results(0),GTProcessFeatureInformation())
    End Function
    
    Public Overloads Sub GetGTToolForFeatureAsync(ByVal featId As Long)
        Me.GetGTToolForFeatureAsync(featId, Nothing)
    End Sub
    
    ''' <summary>
    ''' Binds the callback on first use, then queues the lookup by featId.
    ''' </summary>
    Public Overloads Sub GetGTToolForFeatureAsync(ByVal featId As Long, ByVal userState As Object)
        If (Me.GetGTToolForFeatureOperationCompleted Is Nothing) Then
            Me.GetGTToolForFeatureOperationCompleted = AddressOf Me.OnGetGTToolForFeatureOperationCompleted
        End If
        Me.InvokeAsync("GetGTToolForFeature", New Object() {featId}, Me.GetGTToolForFeatureOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetGTToolForFeatureOperationCompleted(ByVal arg As Object)
        ' Same subscriber guard; the process feature array is dropped when nobody listens.
        If (Not (Me.GetGTToolForFeatureCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetGTToolForFeatureCompleted(Me, New GetGTToolForFeatureCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteGTProcessFeatureByID", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DeleteGTProcessFeatureByID(ByVal processFeatId As Long) As String
        ' Deletes one process feature by its own id. The reply is a raw string, like the other
        ' deletes.
        Dim results() As Object = Me.Invoke("DeleteGTProcessFeatureByID", New Object() {processFeatId})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub DeleteGTProcessFeatureByIDAsync(ByVal processFeatId As Long)
        Me.DeleteGTProcessFeatureByIDAsync(processFeatId, Nothing)
    End Sub
    
    ''' <summary>
    ''' The callback field here is separate from the one for DeleteGTProcessFeatures, even though
    ''' both remove process features.
    ''' </summary>
    Public Overloads Sub DeleteGTProcessFeatureByIDAsync(ByVal processFeatId As Long, ByVal userState As Object)
        If (Me.DeleteGTProcessFeatureByIDOperationCompleted Is Nothing) Then
            Me.DeleteGTProcessFeatureByIDOperationCompleted = AddressOf Me.OnDeleteGTProcessFeatureByIDOperationCompleted
        End If
        Me.InvokeAsync("DeleteGTProcessFeatureByID", New Object() {processFeatId}, Me.DeleteGTProcessFeatureByIDOperationCompleted, userState)
    End Sub
    
    Private Sub OnDeleteGTProcessFeatureByIDOperationCompleted(ByVal arg As Object)
        ' Raises DeleteGTProcessFeatureByIDCompleted only if a handler is present.
        If (Not (Me.DeleteGTProcessFeatureByIDCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent DeleteGTProcessFeatureByIDCompleted(Me, New DeleteGTProcessFeatureByIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateGTStation", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdateGTStation(ByVal station As GTStationInformation) As GTStationInformation
        ' Sends the full station object and returns the service's copy of it. Read updated values
        ' from the return value, not from the argument.
        Dim results() As Object = Me.Invoke("UpdateGTStation", New Object() {station})
        Return CType(results(0),GTStationInformation)
    End Function
    
    Public Overloads Sub UpdateGTStationAsync(ByVal station As GTStationInformation)
        Me.UpdateGTStationAsync(station, Nothing)
    End Sub
    
    ''' <summary>
    ''' Asynchronous update. The station passed in is serialized when the request goes out.
    ''' </summary>
    Public Overloads Sub UpdateGTStationAsync(ByVal station As GTStationInformation, ByVal userState As Object)
        If (Me.UpdateGTStationOperationCompleted Is Nothing) Then
            Me.UpdateGTStationOperationCompleted = AddressOf Me.OnUpdateGTStationOperationCompleted
        End If
        Me.InvokeAsync("UpdateGTStation", New Object() {station}, Me.UpdateGTStationOperationCompleted, userState)
    End Sub
    
    Private Sub OnUpdateGTStationOperationCompleted(ByVal arg As Object)
        ' Without a handler, the updated station sent back by the service is ignored.
        If (Not (Me.UpdateGTStationCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent UpdateGTStationCompleted(Me, New UpdateGTStationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateGTTool", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdateGTTool(ByVal tool As GTToolInformation) As GTToolInformation
        ' Update counterpart of CreateGTTool, with the same input and output type. The result is a
        ' separate object deserialized from the reply.
        Dim results() As Object = Me.Invoke("UpdateGTTool", New Object() {tool})
        Return CType(results(0),GTToolInformation)
    End Function
    
    Public Overloads Sub UpdateGTToolAsync(ByVal tool As GTToolInformation)
        Me.UpdateGTToolAsync(tool, Nothing)
    End Sub
    
    ''' <summary>
    ''' Binds the update callback once per instance, then sends the tool without blocking.
    ''' </summary>
    Public Overloads Sub UpdateGTToolAsync(ByVal tool As GTToolInformation, ByVal userState As Object)
        If (Me.UpdateGTToolOperationCompleted Is Nothing) Then
            Me.UpdateGTToolOperationCompleted = AddressOf Me.OnUpdateGTToolOperationCompleted
        End If
        Me.InvokeAsync("UpdateGTTool", New Object() {tool}, Me.UpdateGTToolOperationCompleted, userState)
    End Sub
    
    Private Sub OnUpdateGTToolOperationCompleted(ByVal arg As Object)
        ' Only raises UpdateGTToolCompleted when a handler is attached.
        If (Not (Me.UpdateGTToolCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent UpdateGTToolCompleted(Me, New UpdateGTToolCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteSubProgram", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DeleteSubProgram(ByVal subProgId As Long) As String
        ' Deletes a sub-program by subProgId. The outcome comes back as an uninterpreted string.
        Dim results() As Object = Me.Invoke("DeleteSubProgram", New Object() {subProgId})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub DeleteSubProgramAsync(ByVal subProgId As Long)
        Me.DeleteSubProgramAsync(subProgId, Nothing)
    End Sub
    
    ''' <summary>
    ''' Starts the sub-program delete in the background. The completion goes to
    ''' DeleteSubProgramCompleted.
    ''' </summary>
    Public Overloads Sub DeleteSubProgramAsync(ByVal subProgId As Long, ByVal userState As Object)
        If (Me.DeleteSubProgramOperationCompleted Is Nothing) Then
            Me.DeleteSubProgramOperationCompleted = AddressOf Me.OnDeleteSubProgramOperationCompleted
        End If
        Me.InvokeAsync("DeleteSubProgram", New Object() {subProgId}, Me.DeleteSubProgramOperationCompleted, userState)
    End Sub
    
    Private Sub OnDeleteSubProgramOperationCompleted(ByVal arg As Object)
        ' Skips the event when nothing subscribes.
        If (Not (Me.DeleteSubProgramCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent DeleteSubProgramCompleted(Me, New DeleteSubProgramCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateSubProgramOrder", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdateSubProgramOrder(ByVal subProgramList() As GTSubProgramInformation) As String
        ' The whole array is packed as one element of the argument list, matching the single
        ' subProgramList parameter. Spreading its items into the Object array would change the
        ' parameter count and break serialization.
        Dim results() As Object = Me.Invoke("UpdateSubProgramOrder", New Object() {subProgramList})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub UpdateSubProgramOrderAsync(ByVal subProgramList() As GTSubProgramInformation)
        Me.UpdateSubProgramOrderAsync(subProgramList, Nothing)
    End Sub
    
    ''' <summary>
    ''' The array reference is captured in the argument list, so changing its elements before the
    ''' request is sent could alter the order that is sent.
    ''' </summary>
    Public Overloads Sub UpdateSubProgramOrderAsync(ByVal subProgramList() As GTSubProgramInformation, ByVal userState As Object)
        If (Me.UpdateSubProgramOrderOperationCompleted Is Nothing) Then
            Me.UpdateSubProgramOrderOperationCompleted = AddressOf Me.OnUpdateSubProgramOrderOperationCompleted
        End If
        Me.InvokeAsync("UpdateSubProgramOrder", New Object() {subProgramList}, Me.UpdateSubProgramOrderOperationCompleted, userState)
    End Sub
    
    Private Sub OnUpdateSubProgramOrderOperationCompleted(ByVal arg As Object)
        ' Raises UpdateSubProgramOrderCompleted with the service's string reply when a handler
        ' exists.
        If (Not (Me.UpdateSubProgramOrderCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent UpdateSubProgramOrderCompleted(Me, New UpdateSubProgramOrderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateGTConfig", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdateGTConfig(ByVal gtConfig As GTInformation) As GTInformation
        ' Sends the GT configuration object and returns the service's version of it, deserialized
        ' as a new GTInformation.
        Dim results() As Object = Me.Invoke("UpdateGTConfig", New Object() {gtConfig})
        Return CType(results(0),GTInformation)
    End Function
    
    Public Overloads Sub UpdateGTConfigAsync(ByVal gtConfig As GTInformation)
        Me.UpdateGTConfigAsync(gtConfig, Nothing)
    End Sub
    
    ''' <summary>
    ''' Lazily binds OnUpdateGTConfigOperationCompleted, as the other operations do, before queuing
    ''' the request.
    ''' </summary>
    Public Overloads Sub UpdateGTConfigAsync(ByVal gtConfig As GTInformation, ByVal userState As Object)
        If (Me.UpdateGTConfigOperationCompleted Is Nothing) Then
            Me.UpdateGTConfigOperationCompleted = AddressOf Me.OnUpdateGTConfigOperationCompleted
        End If
        ' Sends the configuration through InvokeAsync; the completion comes back through the
        ' cached callback.
        Me.InvokeAsync("UpdateGTConfig", New Object() {gtConfig}, Me.UpdateGTConfigOperationCompleted, userState)
    End Sub
    
End Class
