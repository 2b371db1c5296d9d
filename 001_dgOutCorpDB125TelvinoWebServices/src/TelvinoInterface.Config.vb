' Acts as a SOAP client for a remote configuration service. For each remote operation it offers
' one blocking call and two asynchronous overloads, covering active configurations, configuration
' setups, configuration groups and configuration key lookups. Each blocking method packs its
' arguments into an object array in declared order and hands it to the inherited Invoke. Invoke
' serializes a document/literal wrapped request and returns the deserialized reply, whose first
' element is cast to the return type. Each asynchronous path lazily stores a completion delegate
' in a per-operation field and passes it to InvokeAsync; when the reply arrives, the matching
' private handler wraps the results, error, cancellation flag and caller state in an event-args
' object and raises that operation's Completed event.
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
    ''' The attribute fixes the SOAPAction header and the namespace of the request and response
    ''' wrapper elements. With the Wrapped style each parameter becomes a child element named after
    ''' the parameter, so renaming objSetConfigInfo changes the message the server receives while
    ''' callers still compile unchanged.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetConfigActive", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SetConfigActive(ByVal objSetConfigInfo As ConfigActiveSetupInformation) As ConfigActiveSetupInformation
        ' Invoke finds this method by the string name to read its attribute metadata, so the
        ' literal must stay identical to the method name; the single argument travels as the only
        ' element of the parameter array.
        Dim results() As Object = Me.Invoke("SetConfigActive", New Object() {objSetConfigInfo})
        ' results holds the deserialized reply with the return value at index zero; if the reply
        ' carries no value the cast yields Nothing, so callers should check before use.
        Return CType(results(0),ConfigActiveSetupInformation)
    End Function
    
    ''' <summary>
    ''' Forwards Nothing as the user state, so replies to overlapping calls made through this
    ''' overload cannot be told apart by state in the event handler.
    ''' </summary>
    Public Overloads Sub SetConfigActiveAsync(ByVal objSetConfigInfo As ConfigActiveSetupInformation)
        Me.SetConfigActiveAsync(objSetConfigInfo, Nothing)
    End Sub
    
    Public Overloads Sub SetConfigActiveAsync(ByVal objSetConfigInfo As ConfigActiveSetupInformation, ByVal userState As Object)
        ' The delegate is created on first use and then reused, so every asynchronous
        ' SetConfigActive call on this instance reports to the same handler.
        If (Me.SetConfigActiveOperationCompleted Is Nothing) Then
            Me.SetConfigActiveOperationCompleted = AddressOf Me.OnSetConfigActiveOperationCompleted
        End If
        ' InvokeAsync returns at once; the reply, or any transport or SOAP fault, reaches
        ' OnSetConfigActiveOperationCompleted later, with userState carried through unchanged.
        Me.InvokeAsync("SetConfigActive", New Object() {objSetConfigInfo}, Me.SetConfigActiveOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Callback for the asynchronous request; arg is the InvokeCompletedEventArgs built by the base
    ''' protocol, which is why the cast below holds.
    ''' </summary>
    Private Sub OnSetConfigActiveOperationCompleted(ByVal arg As Object)
        ' SetConfigActiveCompletedEvent is the backing delegate field Visual Basic generates for
        ' the event; testing it skips building event arguments when no handler is attached.
        If (Not (Me.SetConfigActiveCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error and Cancelled are passed on rather than thrown, so a failed call shows up only
            ' through the event; a handler should inspect them before reading the result.
            RaiseEvent SetConfigActiveCompleted(Me, New SetConfigActiveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The record is identified only by the integer id, and the reply is a full
    ''' ConfigActiveSetupInformation object rather than a success flag.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteConfigActive", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DeleteConfigActive(ByVal iConfigActiveID As Integer) As ConfigActiveSetupInformation
        ' The Integer is boxed into the parameter array and written as an element named
        ' iConfigActiveID, the parameter name.
        Dim results() As Object = Me.Invoke("DeleteConfigActive", New Object() {iConfigActiveID})
        ' Whatever the service sends back after the delete is what the caller gets; an empty reply
        ' gives Nothing.
        Return CType(results(0),ConfigActiveSetupInformation)
    End Function
    
    ''' <summary>
    ''' Same as the two-argument overload with no user state.
    ''' </summary>
    Public Overloads Sub DeleteConfigActiveAsync(ByVal iConfigActiveID As Integer)
        Me.DeleteConfigActiveAsync(iConfigActiveID, Nothing)
    End Sub
    
    Public Overloads Sub DeleteConfigActiveAsync(ByVal iConfigActiveID As Integer, ByVal userState As Object)
        ' Lazily bound once per instance, like the other operations' completion delegates, so
        ' repeated calls do not allocate new delegates.
        If (Me.DeleteConfigActiveOperationCompleted Is Nothing) Then
            Me.DeleteConfigActiveOperationCompleted = AddressOf Me.OnDeleteConfigActiveOperationCompleted
        End If
        ' Returns before the server answers; the outcome arrives only through
        ' DeleteConfigActiveCompleted.
        Me.InvokeAsync("DeleteConfigActive", New Object() {iConfigActiveID}, Me.DeleteConfigActiveOperationCompleted, userState)
    End Sub
    
    Private Sub OnDeleteConfigActiveOperationCompleted(ByVal arg As Object)
        ' Skips the work when nothing subscribes to DeleteConfigActiveCompleted, so an unobserved
        ' failure is silently dropped.
        If (Not (Me.DeleteConfigActiveCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The event is raised from the completion callback that the base protocol schedules,
            ' not from inside DeleteConfigActiveAsync.
            RaiseEvent DeleteConfigActiveCompleted(Me, New DeleteConfigActiveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Shares its argument and return types with SetConfigActive, but the SOAPAction and wrapper
    ''' element name differ, which is how the service tells the two calls apart.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateConfigActive", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdateConfigActive(ByVal objConfigActiveInfo As ConfigActiveSetupInformation) As ConfigActiveSetupInformation
        ' The action string must match the method name exactly, even though the payload shape
        ' equals that of SetConfigActive.
        Dim results() As Object = Me.Invoke("UpdateConfigActive", New Object() {objConfigActiveInfo})
        ' The returned instance is newly deserialized from the reply and is a separate object from
        ' objConfigActiveInfo; changes the server made are visible only here.
        Return CType(results(0),ConfigActiveSetupInformation)
    End Function
    
    ''' <summary>
    ''' Passes Nothing as user state to the full overload.
    ''' </summary>
    Public Overloads Sub UpdateConfigActiveAsync(ByVal objConfigActiveInfo As ConfigActiveSetupInformation)
        Me.UpdateConfigActiveAsync(objConfigActiveInfo, Nothing)
    End Sub
    
    Public Overloads Sub UpdateConfigActiveAsync(ByVal objConfigActiveInfo As ConfigActiveSetupInformation, ByVal userState As Object)
        ' Initialised on the first asynchronous update and kept for the lifetime of this client
        ' instance.
        If (Me.UpdateConfigActiveOperationCompleted Is Nothing) Then
            Me.UpdateConfigActiveOperationCompleted = AddressOf Me.OnUpdateConfigActiveOperationCompleted
        End If
        ' The single object argument is packed the same way as in the blocking call, so both paths
        ' send identical messages.
        Me.InvokeAsync("UpdateConfigActive", New Object() {objConfigActiveInfo}, Me.UpdateConfigActiveOperationCompleted, userState)
    End Sub
    
    Private Sub OnUpdateConfigActiveOperationCompleted(ByVal arg As Object)
        ' Avoids creating UpdateConfigActiveCompletedEventArgs when there is no listener.
        If (Not (Me.UpdateConfigActiveCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are copied one to one from the base
            ' arguments, so the handler sees exactly what the protocol produced.
            RaiseEvent UpdateConfigActiveCompleted(Me, New UpdateConfigActiveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Takes no parameters, so the wrapped request element is empty.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetConfigActiveList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetConfigActiveList() As ConfigActiveSetupInformation()
        ' New Object(-1) {} is a zero-length array, since Visual Basic array bounds give the last
        ' index; Invoke needs an array whose length matches the method's zero parameters.
        Dim results() As Object = Me.Invoke("GetConfigActiveList", New Object(-1) {})
        ' The cast targets an array type, built by the XML serializer from the repeated elements
        ' in the reply; the result can be Nothing, so check it before iterating.
        Return CType(results(0),ConfigActiveSetupInformation())
    End Function
    
    ''' <summary>
    ''' Starts the list request with no user state.
    ''' </summary>
    Public Overloads Sub GetConfigActiveListAsync()
        Me.GetConfigActiveListAsync(Nothing)
    End Sub
    
    Public Overloads Sub GetConfigActiveListAsync(ByVal userState As Object)
        ' Created once and reused for every asynchronous list request on this instance.
        If (Me.GetConfigActiveListOperationCompleted Is Nothing) Then
            Me.GetConfigActiveListOperationCompleted = AddressOf Me.OnGetConfigActiveListOperationCompleted
        End If
        ' The empty parameter array mirrors the blocking call; passing any element here would not
        ' match the method's signature.
        Me.InvokeAsync("GetConfigActiveList", New Object(-1) {}, Me.GetConfigActiveListOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetConfigActiveListOperationCompleted(ByVal arg As Object)
        ' No event arguments are built when GetConfigActiveListCompleted has no handler.
        If (Not (Me.GetConfigActiveListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The array result stays inside invokeArgs.Results until the event-args class exposes
            ' it to the handler.
            RaiseEvent GetConfigActiveListCompleted(Me, New GetConfigActiveListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Looks up a single active configuration by the integer level id and returns one object, not a
    ''' list.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SelectedConfigLevelActive", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SelectedConfigLevelActive(ByVal iActiveLevelID As Integer) As ConfigActiveSetupInformation
        ' iActiveLevelID is sent as the only child element of the wrapper, named after the
        ' parameter.
        Dim results() As Object = Me.Invoke("SelectedConfigLevelActive", New Object() {iActiveLevelID})
        Return CType(results(0),ConfigActiveSetupInformation)
    End Function
    
    ''' <summary>
    ''' Overload without user state.
    ''' </summary>
    Public Overloads Sub SelectedConfigLevelActiveAsync(ByVal iActiveLevelID As Integer)
        Me.SelectedConfigLevelActiveAsync(iActiveLevelID, Nothing)
    End Sub
    
    Public Overloads Sub SelectedConfigLevelActiveAsync(ByVal iActiveLevelID As Integer, ByVal userState As Object)
        ' Lazily set, as with the other operations, so the handler method is bound only once per
        ' instance.
        If (Me.SelectedConfigLevelActiveOperationCompleted Is Nothing) Then
            Me.SelectedConfigLevelActiveOperationCompleted = AddressOf Me.OnSelectedConfigLevelActiveOperationCompleted
        End If
        ' The reply is delivered to OnSelectedConfigLevelActiveOperationCompleted; nothing is
        ' returned here.
        Me.InvokeAsync("SelectedConfigLevelActive", New Object() {iActiveLevelID}, Me.SelectedConfigLevelActiveOperationCompleted, userState)
    End Sub
    
    Private Sub OnSelectedConfigLevelActiveOperationCompleted(ByVal arg As Object)
        ' Returns without work when no handler listens for SelectedConfigLevelActiveCompleted.
        If (Not (Me.SelectedConfigLevelActiveCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The error from a failed lookup travels inside the event arguments instead of being
            ' thrown.
            RaiseEvent SelectedConfigLevelActiveCompleted(Me, New SelectedConfigLevelActiveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Handles ConfigSetupInformation records rather than the active-configuration type, with its
    ''' own action URI in the same namespace.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetConfigSetup", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SetConfigSetup(ByVal objConfigSetup As ConfigSetupInformation) As ConfigSetupInformation
        ' The literal must match this method's name so that Invoke finds the matching attribute.
        Dim results() As Object = Me.Invoke("SetConfigSetup", New Object() {objConfigSetup})
        ' The reply is cast to a single ConfigSetupInformation; an absent value gives Nothing.
        Return CType(results(0),ConfigSetupInformation)
    End Function
    
    ''' <summary>
    ''' Delegates to the full overload with Nothing as user state.
    ''' </summary>
    Public Overloads Sub SetConfigSetupAsync(ByVal objConfigSetup As ConfigSetupInformation)
        Me.SetConfigSetupAsync(objConfigSetup, Nothing)
    End Sub
    
    Public Overloads Sub SetConfigSetupAsync(ByVal objConfigSetup As ConfigSetupInformation, ByVal userState As Object)
        ' Created on first use and shared by all later SetConfigSetupAsync calls.
        If (Me.SetConfigSetupOperationCompleted Is Nothing) Then
            Me.SetConfigSetupOperationCompleted = AddressOf Me.OnSetConfigSetupOperationCompleted
        End If
        ' Sends the same one-element argument array as the blocking call and returns immediately.
        Me.InvokeAsync("SetConfigSetup", New Object() {objConfigSetup}, Me.SetConfigSetupOperationCompleted, userState)
    End Sub
    
    Private Sub OnSetConfigSetupOperationCompleted(ByVal arg As Object)
        ' Skips raising the event when no code subscribes to SetConfigSetupCompleted.
        If (Not (Me.SetConfigSetupCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Cancelled and Error reach the handler unchanged, so it decides how to treat a failed
            ' save.
            RaiseEvent SetConfigSetupCompleted(Me, New SetConfigSetupCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Identifies the setup record by integer id and returns the object the server sends back.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteConfigSetup", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DeleteConfigSetup(ByVal iConfigSetupID As Integer) As ConfigSetupInformation
        ' The id is boxed into a one-element array and written as the iConfigSetupID element.
        Dim results() As Object = Me.Invoke("DeleteConfigSetup", New Object() {iConfigSetupID})
        Return CType(results(0),ConfigSetupInformation)
    End Function
    
    ''' <summary>
    ''' Overload without user state.
    ''' </summary>
    Public Overloads Sub DeleteConfigSetupAsync(ByVal iConfigSetupID As Integer)
        Me.DeleteConfigSetupAsync(iConfigSetupID, Nothing)
    End Sub
    
    Public Overloads Sub DeleteConfigSetupAsync(ByVal iConfigSetupID As Integer, ByVal userState As Object)
        ' Lazily bound once per instance.
        If (Me.DeleteConfigSetupOperationCompleted Is Nothing) Then
            Me.DeleteConfigSetupOperationCompleted = AddressOf Me.OnDeleteConfigSetupOperationCompleted
        End If
        ' The result reaches callers only through DeleteConfigSetupCompleted.
        Me.InvokeAsync("DeleteConfigSetup", New Object() {iConfigSetupID}, Me.DeleteConfigSetupOperationCompleted, userState)
    End Sub
    
    Private Sub OnDeleteConfigSetupOperationCompleted(ByVal arg As Object)
        ' Nothing is raised, and the reply is dropped, when no handler is attached.
        If (Not (Me.DeleteConfigSetupCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the base protocol's completion data for the typed event.
            RaiseEvent DeleteConfigSetupCompleted(Me, New DeleteConfigSetupCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Uses the same payload type as SetConfigSetup; only the action and wrapper element name
    ''' differ.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateConfigSetup", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdateConfigSetup(ByVal objConfigSetupInfo As ConfigSetupInformation) As ConfigSetupInformation
        Dim results() As Object = Me.Invoke("UpdateConfigSetup", New Object() {objConfigSetupInfo})
        ' The returned object is freshly deserialized from the reply, so it does not alias
        ' objConfigSetupInfo.
        Return CType(results(0),ConfigSetupInformation)
    End Function
    
    ''' <summary>
    ''' Passes Nothing as user state.
    ''' </summary>
    Public Overloads Sub UpdateConfigSetupAsync(ByVal objConfigSetupInfo As ConfigSetupInformation)
        Me.UpdateConfigSetupAsync(objConfigSetupInfo, Nothing)
    End Sub
    
    Public Overloads Sub UpdateConfigSetupAsync(ByVal objConfigSetupInfo As ConfigSetupInformation, ByVal userState As Object)
        ' Created once, then reused by every asynchronous update on this instance.
        If (Me.UpdateConfigSetupOperationCompleted Is Nothing) Then
            Me.UpdateConfigSetupOperationCompleted = AddressOf Me.OnUpdateConfigSetupOperationCompleted
        End If
        ' Returns before the server responds; the outcome comes via UpdateConfigSetupCompleted.
        Me.InvokeAsync("UpdateConfigSetup", New Object() {objConfigSetupInfo}, Me.UpdateConfigSetupOperationCompleted, userState)
    End Sub
    
    Private Sub OnUpdateConfigSetupOperationCompleted(ByVal arg As Object)
        ' Avoids building event arguments with no listener.
        If (Not (Me.UpdateConfigSetupCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The handler receives the reply, error, cancellation flag and state exactly as the
            ' protocol reported them.
            RaiseEvent UpdateConfigSetupCompleted(Me, New UpdateConfigSetupCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Five filters go to the server as separate elements named after the parameters; how they
    ''' combine is decided by the service.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetConfigSetupList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetConfigSetupList(ByVal iConfigLevel As Integer, ByVal iConfigDetailID As Integer, ByVal stUserId As String, ByVal iRoleId As Integer, ByVal iGroupID As Integer) As ConfigSetupInformation()
        ' The array order must follow the parameter declaration order, because Invoke pairs values
        ' with parameters by position; swapping iRoleId and iGroupID would send each value under
        ' the wrong element name.
        Dim results() As Object = Me.Invoke("GetConfigSetupList", New Object() {iConfigLevel, iConfigDetailID, stUserId, iRoleId, iGroupID})
        ' Returns an array of setups; the reply may deserialize to Nothing, so check before
        ' iterating.
        Return CType(results(0),ConfigSetupInformation())
    End Function
    
    ''' <summary>
    ''' Forwards all five filters plus Nothing as user state.
    ''' </summary>
    Public Overloads Sub GetConfigSetupListAsync(ByVal iConfigLevel As Integer, ByVal iConfigDetailID As Integer, ByVal stUserId As String, ByVal iRoleId As Integer, ByVal iGroupID As Integer)
        Me.GetConfigSetupListAsync(iConfigLevel, iConfigDetailID, stUserId, iRoleId, iGroupID, Nothing)
    End Sub
    
    Public Overloads Sub GetConfigSetupListAsync(ByVal iConfigLevel As Integer, ByVal iConfigDetailID As Integer, ByVal stUserId As String, ByVal iRoleId As Integer, ByVal iGroupID As Integer, ByVal userState As Object)
        ' Lazily assigned once for every asynchronous list request.
        If (Me.GetConfigSetupListOperationCompleted Is Nothing) Then
            Me.GetConfigSetupListOperationCompleted = AddressOf Me.OnGetConfigSetupListOperationCompleted
        End If
        ' Packs the five filters in the same order as the blocking call so both paths send the
        ' same message.
        Me.InvokeAsync("GetConfigSetupList", New Object() {iConfigLevel, iConfigDetailID, stUserId, iRoleId, iGroupID}, Me.GetConfigSetupListOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetConfigSetupListOperationCompleted(ByVal arg As Object)
        ' No work is done when GetConfigSetupListCompleted has no subscribers.
        If (Not (Me.GetConfigSetupListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The array result is handed through inside the event arguments.
            RaiseEvent GetConfigSetupListCompleted(Me, New GetConfigSetupListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Only the file name string is sent, not any file contents, so what the name refers to is up
    ''' to the service; the reply is a plain string.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ImportConfigSetup", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ImportConfigSetup(ByVal fileName As String) As String
        ' fileName goes out as the single wrapped element named fileName.
        Dim results() As Object = Me.Invoke("ImportConfigSetup", New Object() {fileName})
        ' The String cast yields Nothing if the reply has no value.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Overload without user state.
    ''' </summary>
    Public Overloads Sub ImportConfigSetupAsync(ByVal fileName As String)
        Me.ImportConfigSetupAsync(fileName, Nothing)
    End Sub
    
    Public Overloads Sub ImportConfigSetupAsync(ByVal fileName As String, ByVal userState As Object)
        ' Created on first use and kept for the instance.
        If (Me.ImportConfigSetupOperationCompleted Is Nothing) Then
            Me.ImportConfigSetupOperationCompleted = AddressOf Me.OnImportConfigSetupOperationCompleted
        End If
        ' Returns at once; the string reply arrives later through ImportConfigSetupCompleted.
        Me.InvokeAsync("ImportConfigSetup", New Object() {fileName}, Me.ImportConfigSetupOperationCompleted, userState)
    End Sub
    
    Private Sub OnImportConfigSetupOperationCompleted(ByVal arg As Object)
        ' Skips the event when nobody listens.
        If (Not (Me.ImportConfigSetupCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' A failed import surfaces only through Error in the event arguments.
            RaiseEvent ImportConfigSetupCompleted(Me, New ImportConfigSetupCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Works on ConfigGroupInformation records, following the same set, delete, update and list
    ''' pattern as the setup operations.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetConfigGroup", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SetConfigGroup(ByVal objSetConfigGroupInfo As ConfigGroupInformation) As ConfigGroupInformation
        ' The single group object is the only element of the argument array.
        Dim results() As Object = Me.Invoke("SetConfigGroup", New Object() {objSetConfigGroupInfo})
        ' The reply is deserialized into a new ConfigGroupInformation, separate from the argument.
        Return CType(results(0),ConfigGroupInformation)
    End Function
    
    ''' <summary>
    ''' Passes Nothing as user state.
    ''' </summary>
    Public Overloads Sub SetConfigGroupAsync(ByVal objSetConfigGroupInfo As ConfigGroupInformation)
        Me.SetConfigGroupAsync(objSetConfigGroupInfo, Nothing)
    End Sub
    
    Public Overloads Sub SetConfigGroupAsync(ByVal objSetConfigGroupInfo As ConfigGroupInformation, ByVal userState As Object)
        ' Lazily bound once per instance.
        If (Me.SetConfigGroupOperationCompleted Is Nothing) Then
            Me.SetConfigGroupOperationCompleted = AddressOf Me.OnSetConfigGroupOperationCompleted
        End If
        ' Returns before the server answers.
        Me.InvokeAsync("SetConfigGroup", New Object() {objSetConfigGroupInfo}, Me.SetConfigGroupOperationCompleted, userState)
    End Sub
    
    Private Sub OnSetConfigGroupOperationCompleted(ByVal arg As Object)
        ' No event arguments are built without a listener.
        If (Not (Me.SetConfigGroupCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Forwards the base completion data to SetConfigGroupCompleted.
            RaiseEvent SetConfigGroupCompleted(Me, New SetConfigGroupCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The group is addressed only by integer id.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteConfigGroup", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DeleteConfigGroup(ByVal iConfigGroupID As Integer) As ConfigGroupInformation
        ' The id is written as the iConfigGroupID element.
        Dim results() As Object = Me.Invoke("DeleteConfigGroup", New Object() {iConfigGroupID})
        Return CType(results(0),ConfigGroupInformation)
    End Function
    
    ''' <summary>
    ''' Overload without user state.
    ''' </summary>
    Public Overloads Sub DeleteConfigGroupAsync(ByVal iConfigGroupID As Integer)
        Me.DeleteConfigGroupAsync(iConfigGroupID, Nothing)
    End Sub
    
    Public Overloads Sub DeleteConfigGroupAsync(ByVal iConfigGroupID As Integer, ByVal userState As Object)
        ' Created once and reused.
        If (Me.DeleteConfigGroupOperationCompleted Is Nothing) Then
            Me.DeleteConfigGroupOperationCompleted = AddressOf Me.OnDeleteConfigGroupOperationCompleted
        End If
        ' The reply reaches callers only through DeleteConfigGroupCompleted.
        Me.InvokeAsync("DeleteConfigGroup", New Object() {iConfigGroupID}, Me.DeleteConfigGroupOperationCompleted, userState)
    End Sub
    
    Private Sub OnDeleteConfigGroupOperationCompleted(ByVal arg As Object)
        ' Drops the reply when no handler is attached.
        If (Not (Me.DeleteConfigGroupCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error and cancellation travel inside the event arguments.
            RaiseEvent DeleteConfigGroupCompleted(Me, New DeleteConfigGroupCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same payload type as SetConfigGroup, but with a different action and wrapper element name.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateConfigGroup", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdateConfigGroup(ByVal objConfigGroupInfo As ConfigGroupInformation) As ConfigGroupInformation
        Dim results() As Object = Me.Invoke("UpdateConfigGroup", New Object() {objConfigGroupInfo})
        ' Returns the server's reply object, not the argument that was sent.
        Return CType(results(0),ConfigGroupInformation)
    End Function
    
    ''' <summary>
    ''' Passes Nothing as user state.
    ''' </summary>
    Public Overloads Sub UpdateConfigGroupAsync(ByVal objConfigGroupInfo As ConfigGroupInformation)
        Me.UpdateConfigGroupAsync(objConfigGroupInfo, Nothing)
    End Sub
    
    Public Overloads Sub UpdateConfigGroupAsync(ByVal objConfigGroupInfo As ConfigGroupInformation, ByVal userState As Object)
        ' Lazily assigned on the first asynchronous update.
        If (Me.UpdateConfigGroupOperationCompleted Is Nothing) Then
            Me.UpdateConfigGroupOperationCompleted = AddressOf Me.OnUpdateConfigGroupOperationCompleted
        End If
        ' The argument array matches the blocking call's.
        Me.InvokeAsync("UpdateConfigGroup", New Object() {objConfigGroupInfo}, Me.UpdateConfigGroupOperationCompleted, userState)
    End Sub
    
    Private Sub OnUpdateConfigGroupOperationCompleted(ByVal arg As Object)
        ' Skips work without subscribers.
        If (Not (Me.UpdateConfigGroupCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the completion data for UpdateConfigGroupCompleted.
            RaiseEvent UpdateConfigGroupCompleted(Me, New UpdateConfigGroupCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Parameterless, so an empty wrapper element is sent.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetConfigGroupList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetConfigGroupList() As ConfigGroupInformation()
        ' Zero-length array because the method declares no parameters.
        Dim results() As Object = Me.Invoke("GetConfigGroupList", New Object(-1) {})
        ' An array result that may be Nothing if the reply holds no list.
        Return CType(results(0),ConfigGroupInformation())
    End Function
    
    ''' <summary>
    ''' Starts the list request with no user state.
    ''' </summary>
    Public Overloads Sub GetConfigGroupListAsync()
        Me.GetConfigGroupListAsync(Nothing)
    End Sub
    
    Public Overloads Sub GetConfigGroupListAsync(ByVal userState As Object)
        ' Created once for all asynchronous group list requests.
        If (Me.GetConfigGroupListOperationCompleted Is Nothing) Then
            Me.GetConfigGroupListOperationCompleted = AddressOf Me.OnGetConfigGroupListOperationCompleted
        End If
        ' Sends the same empty argument array as the blocking call.
        Me.InvokeAsync("GetConfigGroupList", New Object(-1) {}, Me.GetConfigGroupListOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetConfigGroupListOperationCompleted(ByVal arg As Object)
        ' No work is done when nobody subscribes.
        If (Not (Me.GetConfigGroupListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The group array is passed through in Results.
            RaiseEvent GetConfigGroupListCompleted(Me, New GetConfigGroupListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends a module number, key name, user group and client string, and returns the configuration
    ''' value as a plain string.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetConfigKeyValue", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetConfigKeyValue(ByVal iModule As Integer, ByVal strConfigKey As String, ByVal intUserGroup As Integer, ByVal strSelectClient As String) As String
        ' Positional order must follow the declaration, because Invoke pairs array entries with
        ' parameters by index.
        Dim results() As Object = Me.Invoke("GetConfigKeyValue", New Object() {iModule, strConfigKey, intUserGroup, strSelectClient})
        ' Yields Nothing when the reply has no value, which callers cannot tell apart from a key
        ' the service does not know.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Forwards the four lookup arguments with Nothing as user state.
    ''' </summary>
    Public Overloads Sub GetConfigKeyValueAsync(ByVal iModule As Integer, ByVal strConfigKey As String, ByVal intUserGroup As Integer, ByVal strSelectClient As String)
        Me.GetConfigKeyValueAsync(iModule, strConfigKey, intUserGroup, strSelectClient, Nothing)
    End Sub
    
    Public Overloads Sub GetConfigKeyValueAsync(ByVal iModule As Integer, ByVal strConfigKey As String, ByVal intUserGroup As Integer, ByVal strSelectClient As String, ByVal userState As Object)
        ' Lazily bound once per instance.
        If (Me.GetConfigKeyValueOperationCompleted Is Nothing) Then
            Me.GetConfigKeyValueOperationCompleted = AddressOf Me.OnGetConfigKeyValueOperationCompleted
        End If
        ' The four arguments are packed in declaration order, matching the blocking call.
        Me.InvokeAsync("GetConfigKeyValue", New Object() {iModule, strConfigKey, intUserGroup, strSelectClient}, Me.GetConfigKeyValueOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetConfigKeyValueOperationCompleted(ByVal arg As Object)
        ' Skips building event arguments without a listener.
        If (Not (Me.GetConfigKeyValueCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The string value is delivered inside the event arguments.
            RaiseEvent GetConfigKeyValueCompleted(Me, New GetConfigKeyValueCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Takes exactly the same four arguments as GetConfigKeyValue but maps to a different action,
    ''' so the service returns the key's description instead of its value.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetConfigKeyDescription", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetConfigKeyDescription(ByVal iModule As Integer, ByVal strConfigKey As String, ByVal intUserGroup As Integer, ByVal strSelectClient As String) As String
        ' Same positional packing as GetConfigKeyValue; only the method name string differs.
        Dim results() As Object = Me.Invoke("GetConfigKeyDescription", New Object() {iModule, strConfigKey, intUserGroup, strSelectClient})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Overload without user state.
    ''' </summary>
    Public Overloads Sub GetConfigKeyDescriptionAsync(ByVal iModule As Integer, ByVal strConfigKey As String, ByVal intUserGroup As Integer, ByVal strSelectClient As String)
        Me.GetConfigKeyDescriptionAsync(iModule, strConfigKey, intUserGroup, strSelectClient, Nothing)
    End Sub
    
    Public Overloads Sub GetConfigKeyDescriptionAsync(ByVal iModule As Integer, ByVal strConfigKey As String, ByVal intUserGroup As Integer, ByVal strSelectClient As String, ByVal userState As Object)
        ' Created on first use and reused.
        If (Me.GetConfigKeyDescriptionOperationCompleted Is Nothing) Then
            Me.GetConfigKeyDescriptionOperationCompleted = AddressOf Me.OnGetConfigKeyDescriptionOperationCompleted
        End If
        ' Returns immediately; the description arrives through GetConfigKeyDescriptionCompleted.
        Me.InvokeAsync("GetConfigKeyDescription", New Object() {iModule, strConfigKey, intUserGroup, strSelectClient}, Me.GetConfigKeyDescriptionOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetConfigKeyDescriptionOperationCompleted(ByVal arg As Object)
        ' Nothing is raised when no handler is attached.
        If (Not (Me.GetConfigKeyDescriptionCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error, cancellation and user state reach the handler unchanged.
            RaiseEvent GetConfigKeyDescriptionCompleted(Me, New GetConfigKeyDescriptionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
