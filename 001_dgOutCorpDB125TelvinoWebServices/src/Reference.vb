' Acts as the client for a SOAP web service. Each remote operation has a blocking method that
' sends its arguments through Invoke and casts the first returned value, plus two Async overloads
' that start the same request through InvokeAsync. For the Async overloads, a private completion
' handler turns the base class's callback argument into a typed Completed event. Each completion
' delegate is created on the first async call of its operation and kept for later calls. The
' event's backing field is checked so event data is built only when a handler is attached. The
' classes after the client are XML-serializable records in the service namespace, and each
' Information class wraps exactly one such record.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class TelvinoInterface
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Completion callback for the part search count request. The base protocol runs it when the
    ''' reply arrives, when the request fails or when it is cancelled, and passes an
    ''' InvokeCompletedEventArgs boxed as Object.
    ''' </summary>
    Private Sub OnGetPartSearchListCountOperationCompleted(ByVal arg As Object)
        ' VB keeps the handlers of the GetPartSearchListCountCompleted event in the hidden field
        ' GetPartSearchListCountCompletedEvent, which stays Nothing while no handler is attached.
        ' Testing it first means the typed event data is only allocated when someone will receive
        ' it.
        If (Not (Me.GetPartSearchListCountCompletedEvent) Is Nothing) Then
            ' The base class hands this callback an InvokeCompletedEventArgs. Any other argument
            ' type would make CType throw InvalidCastException.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are passed on unchanged. A handler should
            ' look at Error and Cancelled before trusting Results, because a failed or cancelled
            ' request still raises this event.
            RaiseEvent GetPartSearchListCountCompleted(Me, New GetPartSearchListCountCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Blocking call. Invoke wraps Partid in a literal, wrapped SOAP body named after the
    ''' operation, posts it to the client's Url with the SOAPAction in this attribute, and waits for
    ''' the reply. A SOAP fault in the reply comes back as a SoapException thrown from Invoke.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/InActivatePartRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function InActivatePartRecord(ByVal Partid As Long) As PartInformation
        ' Invoke looks up this method's SOAP settings by the name string, so the string has to
        ' match the method name exactly. The Object array lists the arguments in parameter order.
        Dim results() As Object = Me.Invoke("InActivatePartRecord", New Object() {Partid})
        ' Element 0 of the results array is the deserialized return value. If the reply carries no
        ' return element, CType gives Nothing for this reference type rather than throwing.
        Return CType(results(0),PartInformation)
    End Function
    
    ''' <summary>
    ''' Starts the request without a user state, so the Completed event later reports Nothing as its
    ''' UserState.
    ''' </summary>
    Public Overloads Sub InActivatePartRecordAsync(ByVal Partid As Long)
        Me.InActivatePartRecordAsync(Partid, Nothing)
    End Sub
    
    ''' <summary>
    ''' Returns at once and delivers the reply through InActivatePartRecordCompleted. The userState
    ''' given here comes back in the event data and is the key that CancelAsync matches to stop this
    ''' particular request.
    ''' </summary>
    Public Overloads Sub InActivatePartRecordAsync(ByVal Partid As Long, ByVal userState As Object)
        ' The callback delegate is built only on the first asynchronous call and stored in the
        ' field. Every later call of this operation reuses that same instance.
        If (Me.InActivatePartRecordOperationCompleted Is Nothing) Then
            Me.InActivatePartRecordOperationCompleted = AddressOf Me.OnInActivatePartRecordOperationCompleted
        End If
        ' InvokeAsync records the caller's synchronization context, so the completion handler runs
        ' on that context. For example, a call started on a Windows Forms UI thread gets its event
        ' back on that UI thread.
        Me.InvokeAsync("InActivatePartRecord", New Object() {Partid}, Me.InActivatePartRecordOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for the inactivate request, reached only through the delegate stored by
    ''' the Async overload above.
    ''' </summary>
    Private Sub OnInActivatePartRecordOperationCompleted(ByVal arg As Object)
        ' Skips all work when no handler is attached to InActivatePartRecordCompleted.
        If (Not (Me.InActivatePartRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The original userState returns here, letting a handler tell apart several inactivate
            ' requests it started at the same time.
            RaiseEvent InActivatePartRecordCompleted(Me, New InActivatePartRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same request shape as InActivatePartRecord, differing only in the operation name and
    ''' SOAPAction. A single Long id goes out and a PartInformation record comes back.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ActivatePartRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ActivatePartRecord(ByVal Partid As Long) As PartInformation
        ' The name string selects the SOAP settings for this operation, and Partid is serialized
        ' as the operation's only parameter.
        Dim results() As Object = Me.Invoke("ActivatePartRecord", New Object() {Partid})
        ' A missing return element becomes Nothing after the cast, so callers should test the
        ' result before reading its members.
        Return CType(results(0),PartInformation)
    End Function
    
    ''' <summary>
    ''' Overload without user state, which simply forwards Nothing as the state.
    ''' </summary>
    Public Overloads Sub ActivatePartRecordAsync(ByVal Partid As Long)
        Me.ActivatePartRecordAsync(Partid, Nothing)
    End Sub
    
    ''' <summary>
    ''' Asynchronous form of ActivatePartRecord. Its result arrives through
    ''' ActivatePartRecordCompleted, together with the userState passed here.
    ''' </summary>
    Public Overloads Sub ActivatePartRecordAsync(ByVal Partid As Long, ByVal userState As Object)
        ' Lazy one-time creation of the completion delegate for this operation.
        If (Me.ActivatePartRecordOperationCompleted Is Nothing) Then
            Me.ActivatePartRecordOperationCompleted = AddressOf Me.OnActivatePartRecordOperationCompleted
        End If
        ' The argument array must match the blocking form's parameter order, because both forms
        ' are described by the same operation.
        Me.InvokeAsync("ActivatePartRecord", New Object() {Partid}, Me.ActivatePartRecordOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs on the captured context once the activate request finishes, fails or is cancelled.
    ''' </summary>
    Private Sub OnActivatePartRecordOperationCompleted(ByVal arg As Object)
        ' Builds no event data when nothing subscribes to ActivatePartRecordCompleted.
        If (Not (Me.ActivatePartRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results holds the raw Object array from the reply. The typed event data class is
            ' what exposes it to handlers.
            RaiseEvent ActivatePartRecordCompleted(Me, New ActivatePartRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends the data source id as the single parameter and gets back a DataSourceInformation
    ''' record. Any server-side fault is thrown from Invoke as a SoapException.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteDatasourceRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DeleteDatasourceRecord(ByVal Datasourceid As Long) As DataSourceInformation
        ' The parameter name Datasourceid becomes the element name in the wrapped request body.
        Dim results() As Object = Me.Invoke("DeleteDatasourceRecord", New Object() {Datasourceid})
        ' The cast result may be Nothing when the reply holds no return element.
        Return CType(results(0),DataSourceInformation)
    End Function
    
    ''' <summary>
    ''' Forwards to the state-taking overload with Nothing as the state.
    ''' </summary>
    Public Overloads Sub DeleteDatasourceRecordAsync(ByVal Datasourceid As Long)
        Me.DeleteDatasourceRecordAsync(Datasourceid, Nothing)
    End Sub
    
    ''' <summary>
    ''' Reports completion through DeleteDatasourceRecordCompleted. Pass a distinct userState when
    ''' several deletes may be pending, so each can be cancelled or matched on its own.
    ''' </summary>
    Public Overloads Sub DeleteDatasourceRecordAsync(ByVal Datasourceid As Long, ByVal userState As Object)
        ' Creates the delegate once and keeps it in the field.
        If (Me.DeleteDatasourceRecordOperationCompleted Is Nothing) Then
            Me.DeleteDatasourceRecordOperationCompleted = AddressOf Me.OnDeleteDatasourceRecordOperationCompleted
        End If
        ' Starts the request without blocking the calling thread.
        Me.InvokeAsync("DeleteDatasourceRecord", New Object() {Datasourceid}, Me.DeleteDatasourceRecordOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for the data source delete request.
    ''' </summary>
    Private Sub OnDeleteDatasourceRecordOperationCompleted(ByVal arg As Object)
        ' Returns early when no handler listens.
        If (Not (Me.DeleteDatasourceRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The Error and Cancelled flags from the base class travel to the handler unchanged.
            RaiseEvent DeleteDatasourceRecordCompleted(Me, New DeleteDatasourceRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Blocking delete of a program by its Long id, which returns a ProgramInformation record.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteProgramRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DeleteProgramRecord(ByVal Programid As Long) As ProgramInformation
        ' The name string must stay identical to the method name for Invoke to find its SOAP
        ' settings.
        Dim results() As Object = Me.Invoke("DeleteProgramRecord", New Object() {Programid})
        ' The cast yields Nothing if the reply carries no return element.
        Return CType(results(0),ProgramInformation)
    End Function
    
    ''' <summary>
    ''' Convenience overload that passes Nothing as the user state.
    ''' </summary>
    Public Overloads Sub DeleteProgramRecordAsync(ByVal Programid As Long)
        Me.DeleteProgramRecordAsync(Programid, Nothing)
    End Sub
    
    ''' <summary>
    ''' Asynchronous program delete. Its outcome arrives through DeleteProgramRecordCompleted.
    ''' </summary>
    Public Overloads Sub DeleteProgramRecordAsync(ByVal Programid As Long, ByVal userState As Object)
        ' One-time lazy setup of the callback delegate.
        If (Me.DeleteProgramRecordOperationCompleted Is Nothing) Then
            Me.DeleteProgramRecordOperationCompleted = AddressOf Me.OnDeleteProgramRecordOperationCompleted
        End If
        ' Queues the request through the base class's asynchronous machinery.
        Me.InvokeAsync("DeleteProgramRecord", New Object() {Programid}, Me.DeleteProgramRecordOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for the program delete request.
    ''' </summary>
    Private Sub OnDeleteProgramRecordOperationCompleted(ByVal arg As Object)
        ' Nothing is raised while the event has no handler.
        If (Not (Me.DeleteProgramRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Passes the reply, or the failure, on to the typed event.
            RaiseEvent DeleteProgramRecordCompleted(Me, New DeleteProgramRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends two parameters, Userid then iDays, and receives a Boolean. Their element names in the
    ''' request come from these parameter names, so renaming a parameter changes what is sent.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/VerifyEligibleDeleteUser", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function VerifyEligibleDeleteUser(ByVal Userid As Long, ByVal iDays As Integer) As Boolean
        ' The Object array lists Userid before iDays, matching the declared parameter order.
        Dim results() As Object = Me.Invoke("VerifyEligibleDeleteUser", New Object() {Userid, iDays})
        ' If element 0 is Nothing, CType(Nothing, Boolean) yields False, so a reply without a
        ' return element reads as False rather than raising an error.
        Return CType(results(0),Boolean)
    End Function
    
    ''' <summary>
    ''' Forwards both arguments with a Nothing user state.
    ''' </summary>
    Public Overloads Sub VerifyEligibleDeleteUserAsync(ByVal Userid As Long, ByVal iDays As Integer)
        Me.VerifyEligibleDeleteUserAsync(Userid, iDays, Nothing)
    End Sub
    
    ''' <summary>
    ''' Asynchronous eligibility check. Its Boolean arrives inside
    ''' VerifyEligibleDeleteUserCompletedEventArgs.
    ''' </summary>
    Public Overloads Sub VerifyEligibleDeleteUserAsync(ByVal Userid As Long, ByVal iDays As Integer, ByVal userState As Object)
        ' The delegate is created on the first use only.
        If (Me.VerifyEligibleDeleteUserOperationCompleted Is Nothing) Then
            Me.VerifyEligibleDeleteUserOperationCompleted = AddressOf Me.OnVerifyEligibleDeleteUserOperationCompleted
        End If
        ' Keeps the same two-argument order as the blocking form.
        Me.InvokeAsync("VerifyEligibleDeleteUser", New Object() {Userid, iDays}, Me.VerifyEligibleDeleteUserOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for the eligibility check.
    ''' </summary>
    Private Sub OnVerifyEligibleDeleteUserOperationCompleted(ByVal arg As Object)
        ' Skips building event data when no one is subscribed.
        If (Not (Me.VerifyEligibleDeleteUserCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers need to look at Error before reading the result, since a failed request
            ' leaves Results unusable.
            RaiseEvent VerifyEligibleDeleteUserCompleted(Me, New VerifyEligibleDeleteUserCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Deletes a user by id and returns a UserInformation record describing the outcome.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteUserRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DeleteUserRecord(ByVal Userid As Long) As UserInformation
        ' The single Long id is serialized as the only child of the wrapped request element.
        Dim results() As Object = Me.Invoke("DeleteUserRecord", New Object() {Userid})
        ' Nothing comes back if the reply has no return element.
        Return CType(results(0),UserInformation)
    End Function
    
    ''' <summary>
    ''' Overload without a user state.
    ''' </summary>
    Public Overloads Sub DeleteUserRecordAsync(ByVal Userid As Long)
        Me.DeleteUserRecordAsync(Userid, Nothing)
    End Sub
    
    ''' <summary>
    ''' Asynchronous user delete. The reply goes to DeleteUserRecordCompleted along with userState.
    ''' </summary>
    Public Overloads Sub DeleteUserRecordAsync(ByVal Userid As Long, ByVal userState As Object)
        ' Reuses the stored delegate after its first creation.
        If (Me.DeleteUserRecordOperationCompleted Is Nothing) Then
            Me.DeleteUserRecordOperationCompleted = AddressOf Me.OnDeleteUserRecordOperationCompleted
        End If
        ' Returns immediately once the request has been queued.
        Me.InvokeAsync("DeleteUserRecord", New Object() {Userid}, Me.DeleteUserRecordOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for the user delete request.
    ''' </summary>
    Private Sub OnDeleteUserRecordOperationCompleted(ByVal arg As Object)
        ' Returns early with no listeners.
        If (Not (Me.DeleteUserRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the base class's results in the typed event data.
            RaiseEvent DeleteUserRecordCompleted(Me, New DeleteUserRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends a whole TemplateInformation object instead of an id. XmlSerializer writes its public
    ''' properties as child elements of the request, and the reply is a Boolean.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DuplicateTemplateRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DuplicateTemplateRecord(ByVal objTemplateInformation As TemplateInformation) As Boolean
        ' The object is placed into the argument array as is and serialized when Invoke builds the
        ' message.
        Dim results() As Object = Me.Invoke("DuplicateTemplateRecord", New Object() {objTemplateInformation})
        ' A reply without a return element converts to False through CType.
        Return CType(results(0),Boolean)
    End Function
    
    ''' <summary>
    ''' Forwards the template object with no user state.
    ''' </summary>
    Public Overloads Sub DuplicateTemplateRecordAsync(ByVal objTemplateInformation As TemplateInformation)
        Me.DuplicateTemplateRecordAsync(objTemplateInformation, Nothing)
    End Sub
    
    ''' <summary>
    ''' Asynchronous template duplication that reports through DuplicateTemplateRecordCompleted.
    ''' </summary>
    Public Overloads Sub DuplicateTemplateRecordAsync(ByVal objTemplateInformation As TemplateInformation, ByVal userState As Object)
        ' Creates the completion delegate once.
        If (Me.DuplicateTemplateRecordOperationCompleted Is Nothing) Then
            Me.DuplicateTemplateRecordOperationCompleted = AddressOf Me.OnDuplicateTemplateRecordOperationCompleted
        End If
        ' The template object is serialized when the request is sent, so changes made to it after
        ' this call returns may or may not be included.
        Me.InvokeAsync("DuplicateTemplateRecord", New Object() {objTemplateInformation}, Me.DuplicateTemplateRecordOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for the template duplication request.
    ''' </summary>
    Private Sub OnDuplicateTemplateRecordOperationCompleted(ByVal arg As Object)
        ' Does nothing while the event has no handler.
        If (Not (Me.DuplicateTemplateRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed event data carries the raw results plus the error, cancel flag and state.
            RaiseEvent DuplicateTemplateRecordCompleted(Me, New DuplicateTemplateRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Reads one user's record by id as a UserInformation object. The request shape matches
    ''' DeleteUserRecord, but the operation name is different.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetUserUpdateRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetUserUpdateRecord(ByVal Userid As Long) As UserInformation
        ' The name string routes the request to the GetUserUpdateRecord operation.
        Dim results() As Object = Me.Invoke("GetUserUpdateRecord", New Object() {Userid})
        ' Gives Nothing if the reply lacks a return element.
        Return CType(results(0),UserInformation)
    End Function
    
    ''' <summary>
    ''' Overload with a Nothing user state.
    ''' </summary>
    Public Overloads Sub GetUserUpdateRecordAsync(ByVal Userid As Long)
        Me.GetUserUpdateRecordAsync(Userid, Nothing)
    End Sub
    
    ''' <summary>
    ''' Asynchronous read that completes through GetUserUpdateRecordCompleted.
    ''' </summary>
    Public Overloads Sub GetUserUpdateRecordAsync(ByVal Userid As Long, ByVal userState As Object)
        ' The delegate is built lazily and then reused.
        If (Me.GetUserUpdateRecordOperationCompleted Is Nothing) Then
            Me.GetUserUpdateRecordOperationCompleted = AddressOf Me.OnGetUserUpdateRecordOperationCompleted
        End If
        ' Queues the read without blocking.
        Me.InvokeAsync("GetUserUpdateRecord", New Object() {Userid}, Me.GetUserUpdateRecordOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for the user read request.
    ''' </summary>
    Private Sub OnGetUserUpdateRecordOperationCompleted(ByVal arg As Object)
        ' Skips the event when no handler is attached.
        If (Not (Me.GetUserUpdateRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Passes results, error, cancel flag and state to subscribers.
            RaiseEvent GetUserUpdateRecordCompleted(Me, New GetUserUpdateRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Returns a BusUnitPermInformation, whose wrapped BusUnitPerm carries the per-user list in
    ''' BuId typed as an Object array.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetUserBusUnitUpdateRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetUserBusUnitUpdateRecord(ByVal Userid As Long) As BusUnitPermInformation
        ' The single Userid argument is sent under the element name Userid.
        Dim results() As Object = Me.Invoke("GetUserBusUnitUpdateRecord", New Object() {Userid})
        ' The cast gives Nothing when the reply carries no return element.
        Return CType(results(0),BusUnitPermInformation)
    End Function
    
    ''' <summary>
    ''' Forwards with Nothing as the user state.
    ''' </summary>
    Public Overloads Sub GetUserBusUnitUpdateRecordAsync(ByVal Userid As Long)
        Me.GetUserBusUnitUpdateRecordAsync(Userid, Nothing)
    End Sub
    
    ''' <summary>
    ''' Asynchronous form that reports through GetUserBusUnitUpdateRecordCompleted.
    ''' </summary>
    Public Overloads Sub GetUserBusUnitUpdateRecordAsync(ByVal Userid As Long, ByVal userState As Object)
        ' One-time creation of the completion delegate.
        If (Me.GetUserBusUnitUpdateRecordOperationCompleted Is Nothing) Then
            Me.GetUserBusUnitUpdateRecordOperationCompleted = AddressOf Me.OnGetUserBusUnitUpdateRecordOperationCompleted
        End If
        ' Starts the request and returns at once.
        Me.InvokeAsync("GetUserBusUnitUpdateRecord", New Object() {Userid}, Me.GetUserBusUnitUpdateRecordOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for the business unit read request.
    ''' </summary>
    Private Sub OnGetUserBusUnitUpdateRecordOperationCompleted(ByVal arg As Object)
        ' Returns early when nothing is subscribed.
        If (Not (Me.GetUserBusUnitUpdateRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Forwards the reply data unchanged to the typed event.
            RaiseEvent GetUserBusUnitUpdateRecordCompleted(Me, New GetUserBusUnitUpdateRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Hides the base method with Shadows but only forwards to it. It stops the pending
    ''' asynchronous request started with this same userState, whose Completed event then reports
    ''' Cancelled.
    ''' </summary>
    Public Shadows Sub CancelAsync(ByVal userState As Object)
        MyBase.CancelAsync(userState)
    End Sub
    
    ''' <summary>
    ''' Reports whether a service URL points at the local host on a non-privileged port. A missing
    ''' URL gives False before any parsing takes place.
    ''' </summary>
    Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
        If ((url Is Nothing)  _
                    OrElse (url Is String.Empty)) Then
            Return False
        End If
        ' The Uri constructor throws UriFormatException for a relative or malformed address, so
        ' this check is only meaningful for absolute URLs.
        Dim wsUri As System.Uri = New System.Uri(url)
        ' Both conditions must hold, and the host is compared without regard to case. For example,
        ' port 8080 on localhost gives True, while localhost on the default HTTP port 80 fails the
        ' 1024 test and gives False.
        If ((wsUri.Port >= 1024)  _
                    AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
            Return True
        End If
        Return False
    End Function
End Class

''' <summary>
''' Transport wrapper holding one Machine record under the element SponserMachine. XmlTypeAttribute
''' places it in the service namespace, and DebuggerStepThrough lets the debugger skip over its
''' accessors.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class MachineInformation
    
    ''' <summary>
    ''' Stays Nothing until it is assigned or filled by deserialization.
    ''' </summary>
    Private sponserMachineField As Machine
    
    Public Property SponserMachine() As Machine
        Get
            Return Me.sponserMachineField
        End Get
        Set
            Me.sponserMachineField = value
        End Set
    End Property
End Class

''' <summary>
''' Flat machine record exchanged with the service. XmlSerializer maps each public read/write
''' property below to an element of the same name. Elements missing from a reply leave their fields
''' at the defaults: 0 for numbers, Nothing for strings and Date.MinValue for dates.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class Machine
    
    Private machineIdField As Long
    
    Private machineNameField As String
    
    Private machineTypeField As String
    
    Private machineDescField As String
    
    Private machineImageField As String
    
    ''' <summary>
    ''' Kept as text rather than Date, so no date parsing happens here and the value is exactly what
    ''' the service sent.
    ''' </summary>
    Private recordTimeField As String
    
    Private lineIDField As Long
    
    Private lineNameField As String
    
    Private levelField As Long
    
    ''' <summary>
    ''' Plain integer code. This class attaches no meaning to its values and does not check their
    ''' range.
    ''' </summary>
    Private statusField As Integer
    
    Private showField As Integer
    
    Private rowField As Long
    
    Private columnField As Long
    
    Private colorField As String
    
    ''' <summary>
    ''' A Date value type can never be Nothing, so an absent element leaves Date.MinValue, and
    ''' callers must treat that as "no value".
    ''' </summary>
    Private lastMaintTimeField As Date
    
    Private adminField As Long
    
    Private defaultOperationIdField As Long
    
    Private machineStateIdField As Long
    
    Private machineStateNameField As String
    
    Private buildingIdField As Long
    
    Private buildingNameField As String
    
    ''' <summary>
    ''' Text field carried alongside the record's data. Nothing in this class sets or reads it, so
    ''' its meaning depends on the service.
    ''' </summary>
    Private errorMessageField As String
    
    Public Property MachineId() As Long
        Get
            Return Me.machineIdField
        End Get
        Set
            Me.machineIdField = value
        End Set
    End Property
    
    Public Property MachineName() As String
        Get
            Return Me.machineNameField
        End Get
        Set
            Me.machineNameField = value
        End Set
    End Property
    
    Public Property MachineType() As String
        Get
            Return Me.machineTypeField
        End Get
        Set
            Me.machineTypeField = value
        End Set
    End Property
    
    Public Property MachineDesc() As String
        Get
            Return Me.machineDescField
        End Get
        Set
            Me.machineDescField = value
        End Set
    End Property
    
    Public Property MachineImage() As String
        Get
            Return Me.machineImageField
        End Get
        Set
            Me.machineImageField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Returns the raw string. Convert it explicitly if date arithmetic is needed.
    ''' </summary>
    Public Property RecordTime() As String
        Get
            Return Me.recordTimeField
        End Get
        Set
            Me.recordTimeField = value
        End Set
    End Property
    
    Public Property LineID() As Long
        Get
            Return Me.lineIDField
        End Get
        Set
            Me.lineIDField = value
        End Set
    End Property
    
    Public Property LineName() As String
        Get
            Return Me.lineNameField
        End Get
        Set
            Me.lineNameField = value
        End Set
    End Property
    
    Public Property Level() As Long
        Get
            Return Me.levelField
        End Get
        Set
            Me.levelField = value
        End Set
    End Property
    
    Public Property Status() As Integer
        Get
            Return Me.statusField
        End Get
        Set
            Me.statusField = value
        End Set
    End Property
    
    Public Property Show() As Integer
        Get
            Return Me.showField
        End Get
        Set
            Me.showField = value
        End Set
    End Property
    
    Public Property Row() As Long
        Get
            Return Me.rowField
        End Get
        Set
            Me.rowField = value
        End Set
    End Property
    
    Public Property Column() As Long
        Get
            Return Me.columnField
        End Get
        Set
            Me.columnField = value
        End Set
    End Property
    
    Public Property Color() As String
        Get
            Return Me.colorField
        End Get
        Set
            Me.colorField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Reads Date.MinValue when the reply had no such element.
    ''' </summary>
    Public Property LastMaintTime() As Date
        Get
            Return Me.lastMaintTimeField
        End Get
        Set
            Me.lastMaintTimeField = value
        End Set
    End Property
    
    Public Property Admin() As Long
        Get
            Return Me.adminField
        End Get
        Set
            Me.adminField = value
        End Set
    End Property
    
    Public Property DefaultOperationId() As Long
        Get
            Return Me.defaultOperationIdField
        End Get
        Set
            Me.defaultOperationIdField = value
        End Set
    End Property
    
    Public Property MachineStateId() As Long
        Get
            Return Me.machineStateIdField
        End Get
        Set
            Me.machineStateIdField = value
        End Set
    End Property
    
    Public Property MachineStateName() As String
        Get
            Return Me.machineStateNameField
        End Get
        Set
            Me.machineStateNameField = value
        End Set
    End Property
    
    Public Property BuildingId() As Long
        Get
            Return Me.buildingIdField
        End Get
        Set
            Me.buildingIdField = value
        End Set
    End Property
    
    Public Property BuildingName() As String
        Get
            Return Me.buildingNameField
        End Get
        Set
            Me.buildingNameField = value
        End Set
    End Property
    
    Public Property ErrorMessage() As String
        Get
            Return Me.errorMessageField
        End Get
        Set
            Me.errorMessageField = value
        End Set
    End Property
End Class

''' <summary>
''' Small record of four strings. Every property is a simple field accessor with no validation or
''' trimming.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class License
    
    ''' <summary>
    ''' Every string field starts as Nothing rather than an empty string.
    ''' </summary>
    Private userNameField As String
    
    Private licUserReqField As String
    
    Private licJobkeyField As String
    
    Private errorMessageField As String
    
    Public Property UserName() As String
        Get
            Return Me.userNameField
        End Get
        Set
            Me.userNameField = value
        End Set
    End Property
    
    Public Property LicUserReq() As String
        Get
            Return Me.licUserReqField
        End Get
        Set
            Me.licUserReqField = value
        End Set
    End Property
    
    Public Property LicJobkey() As String
        Get
            Return Me.licJobkeyField
        End Get
        Set
            Me.licJobkeyField = value
        End Set
    End Property
    
    Public Property ErrorMessage() As String
        Get
            Return Me.errorMessageField
        End Get
        Set
            Me.errorMessageField = value
        End Set
    End Property
End Class

''' <summary>
''' Wrapper holding a single License under the element SponserLicense, following the same one-record
''' pattern as the other Information classes.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class LicenseInformation
    
    Private sponserLicenseField As License
    
    Public Property SponserLicense() As License
        Get
            Return Me.sponserLicenseField
        End Get
        Set
            Me.sponserLicenseField = value
        End Set
    End Property
End Class

''' <summary>
''' Menu entry record. The Long id, strings, Integer status, Date and sort position are each mapped
''' to an element by XmlSerializer.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class MasterMenu
    
    Private masterMenuIdField As Long
    
    Private masterMenuTitleField As String
    
    Private masterMenuDescField As String
    
    Private masterMenuUrlField As String
    
    Private errorMessageField As String
    
    Private statusField As Integer
    
    ''' <summary>
    ''' Reads Date.MinValue when the element is absent from a reply.
    ''' </summary>
    Private menuRecordDateField As Date
    
    ''' <summary>
    ''' Plain integer that this class never uses to reorder anything, so any ordering must be done
    ''' by the caller.
    ''' </summary>
    Private sortOrderField As Integer
    
    Public Property MasterMenuId() As Long
        Get
            Return Me.masterMenuIdField
        End Get
        Set
            Me.masterMenuIdField = value
        End Set
    End Property
    
    Public Property MasterMenuTitle() As String
        Get
            Return Me.masterMenuTitleField
        End Get
        Set
            Me.masterMenuTitleField = value
        End Set
    End Property
    
    Public Property MasterMenuDesc() As String
        Get
            Return Me.masterMenuDescField
        End Get
        Set
            Me.masterMenuDescField = value
        End Set
    End Property
    
    Public Property MasterMenuUrl() As String
        Get
            Return Me.masterMenuUrlField
        End Get
        Set
            Me.masterMenuUrlField = value
        End Set
    End Property
    
    Public Property ErrorMessage() As String
        Get
            Return Me.errorMessageField
        End Get
        Set
            Me.errorMessageField = value
        End Set
    End Property
    
    Public Property Status() As Integer
        Get
            Return Me.statusField
        End Get
        Set
            Me.statusField = value
        End Set
    End Property
    
    Public Property MenuRecordDate() As Date
        Get
            Return Me.menuRecordDateField
        End Get
        Set
            Me.menuRecordDateField = value
        End Set
    End Property
    
    Public Property SortOrder() As Integer
        Get
            Return Me.sortOrderField
        End Get
        Set
            Me.sortOrderField = value
        End Set
    End Property
End Class

''' <summary>
''' Wrapper holding one MasterMenu under the element SponserMasterMenu.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class MasterMenuInformation
    
    Private sponserMasterMenuField As MasterMenu
    
    Public Property SponserMasterMenu() As MasterMenu
        Get
            Return Me.sponserMasterMenuField
        End Get
        Set
            Me.sponserMasterMenuField = value
        End Set
    End Property
End Class

''' <summary>
''' Permission record linking a user id to a list of business unit values. That list is typed as
''' Object, so it carries no item type of its own.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class BusUnitPerm
    
    Private buPermIdField As Long
    
    Private useridField As Long
    
    ''' <summary>
    ''' An Object array with no declared element type, so each item has to be inspected and
    ''' converted by the caller.
    ''' </summary>
    Private buIdField() As Object
    
    Private errorMessageField As String
    
    Public Property BuPermId() As Long
        Get
            Return Me.buPermIdField
        End Get
        Set
            Me.buPermIdField = value
        End Set
    End Property
    
    Public Property Userid() As Long
        Get
            Return Me.useridField
        End Get
        Set
            Me.useridField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Returns the stored array itself, so changes made to its items through this property affect
    ''' the record. Check it for Nothing before iterating.
    ''' </summary>
    Public Property BuId() As Object()
        Get
            Return Me.buIdField
        End Get
        Set
            Me.buIdField = value
        End Set
    End Property
    
    Public Property ErrorMessage() As String
        Get
            Return Me.errorMessageField
        End Get
        Set
            Me.errorMessageField = value
        End Set
    End Property
End Class

''' <summary>
''' Wrapper holding one BusUnitPerm. GetUserBusUnitUpdateRecord above returns this class.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class BusUnitPermInformation
    
    Private sponserBusUnitPermField As BusUnitPerm
    
    Public Property SponserBusUnitPerm() As BusUnitPerm
        Get
            Return Me.sponserBusUnitPermField
        End Get
        Set
            Me.sponserBusUnitPermField = value
        End Set
    End Property
End Class

''' <summary>
''' Group record holding ids, names and a description. Its properties are plain accessors with no
''' checks.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class Group
    
    Private groupIdField As Long
    
    Private groupNameField As String
    
    Private groupDescField As String
    
    Private contactIdField As Long
    
    Private contactNameField As String
    
    Private errorMessageField As String
    
    Public Property GroupId() As Long
        Get
            Return Me.groupIdField
        End Get
        Set
            Me.groupIdField = value
        End Set
    End Property
    
    Public Property GroupName() As String
        Get
            Return Me.groupNameField
        End Get
        Set
            Me.groupNameField = value
        End Set
    End Property
    
    Public Property GroupDesc() As String
        Get
            Return Me.groupDescField
        End Get
        Set
            Me.groupDescField = value
        End Set
    End Property
    
    Public Property ContactId() As Long
        Get
            Return Me.contactIdField
        End Get
        Set
            Me.contactIdField = value
        End Set
    End Property
    
    Public Property ContactName() As String
        Get
            Return Me.contactNameField
        End Get
        Set
            Me.contactNameField = value
        End Set
    End Property
    
    Public Property ErrorMessage() As String
        Get
            Return Me.errorMessageField
        End Get
        Set
            Me.errorMessageField = value
        End Set
    End Property
End Class

''' <summary>
''' Wrapper holding one Group under the element SponserGroup.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class GroupInformation
    
    Private sponserGroupField As Group
    
    Public Property SponserGroup() As Group
        Get
            Return Me.sponserGroupField
        End Get
        Set
            Me.sponserGroupField = value
        End Set
    End Property
End Class

''' <summary>
''' Record with fifteen serialized properties. Status is a Short while the other counters are
''' Integer or Long, so values wider than 16 bits cannot be stored in Status.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class Translator
    
    Private transIDField As Long
    
    Private nameField As String
    
    Private descField As String
    
    Private filterField As String
    
    Private typeField As String
    
    Private lastModByField As Long
    
    Private recordDateTimeField As Date
    
    ''' <summary>
    ''' Short holds -32768 to 32767. Assigning a larger Integer to Status needs an explicit
    ''' conversion, which throws OverflowException when the value is out of range.
    ''' </summary>
    Private statusField As Short
    
    Private transCountField As Integer
    
    Private groupIDField As Long
    
    Private accessAllField As Integer
    
    Private groupNameField As String
    
    Private sampleFilePathField As String
    
    Private instructionFilePathField As String
    
    Private errorMessageField As String
    
    Public Property TransID() As Long
        Get
            Return Me.transIDField
        End Get
        Set
            Me.transIDField = value
        End Set
    End Property
    
    Public Property Name() As String
        Get
            Return Me.nameField
        End Get
        Set
            Me.nameField = value
        End Set
    End Property
    
    Public Property Desc() As String
        Get
            Return Me.descField
        End Get
        Set
            Me.descField = value
        End Set
    End Property
    
    Public Property Filter() As String
        Get
            Return Me.filterField
        End Get
        Set
            Me.filterField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Type is a reserved word in VB, so the name is bracketed. The brackets do not appear in the
    ''' serialized element name, which remains Type.
    ''' </summary>
    Public Property [Type]() As String
        Get
            Return Me.typeField
        End Get
        Set
            Me.typeField = value
        End Set
    End Property
    
    Public Property LastModBy() As Long
        Get
            Return Me.lastModByField
        End Get
        Set
            Me.lastModByField = value
        End Set
    End Property
    
    Public Property RecordDateTime() As Date
        Get
            Return Me.recordDateTimeField
        End Get
        Set
            Me.recordDateTimeField = value
        End Set
    End Property
    
    Public Property Status() As Short
        Get
            Return Me.statusField
        End Get
        Set
            Me.statusField = value
        End Set
    End Property
    
    Public Property TransCount() As Integer
        Get
            Return Me.transCountField
        End Get
        Set
            Me.transCountField = value
        End Set
    End Property
    
    Public Property GroupID() As Long
        Get
            Return Me.groupIDField
        End Get
        Set
            Me.groupIDField = value
        End Set
    End Property
    
    Public Property AccessAll() As Integer
        Get
            Return Me.accessAllField
        End Get
        Set
            Me.accessAllField = value
        End Set
    End Property
    
    Public Property GroupName() As String
        Get
            Return Me.groupNameField
        End Get
        Set
            Me.groupNameField = value
        End Set
    End Property
    
    Public Property SampleFilePath() As String
        Get
            Return Me.sampleFilePathField
        End Get
        Set
            Me.sampleFilePathField = value
        End Set
    End Property
    
    Public Property InstructionFilePath() As String
        Get
            Return Me.instructionFilePathField
        End Get
        Set
            Me.instructionFilePathField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Final text field, which this class neither sets nor checks, like the same property on the
    ''' other records.
    ''' </summary>
    Public Property ErrorMessage() As String
        Get
            Return Me.errorMessageField
        End Get
        Set
            Me.errorMessageField = value
        End Set
    End Property
End Class
