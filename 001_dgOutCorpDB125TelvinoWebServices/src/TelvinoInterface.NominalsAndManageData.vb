' Wraps a set of SOAP web-service operations on a client proxy so the program can call them either
' blocking or in the background. Each operation is built the same way. A synchronous function
' hands the method name and an ordered argument array to Invoke and casts results(0) to the return
' type. One Async overload forwards to another with a Nothing user state. That second overload
' lazily caches a completion delegate in a per-operation field, then calls InvokeAsync. When the
' call finishes, the matching On...Completed handler turns the InvokeCompletedEventArgs into a
' typed event, but only when someone subscribed.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class TelvinoInterface
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Runs when a background GetExportGenericstring call finishes. The base class passes arg as an
    ''' InvokeCompletedEventArgs, so it is cast back to reach its fields.
    ''' </summary>
    Private Sub OnGetExportGenericstringOperationCompleted(ByVal arg As Object)
        ' GetExportGenericstringCompletedEvent is the backing delegate Visual Basic creates for
        ' the GetExportGenericstringCompleted event. With no subscribers it is Nothing, and the
        ' handler returns without building event args.
        If (Not (Me.GetExportGenericstringCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are passed on in that order. A subscriber
            ' gets back the same user state object given to the Async call, and on failure can
            ' read Error instead of a result.
            RaiseEvent GetExportGenericstringCompleted(Me, New GetExportGenericstringCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The first argument is sent as the SOAPAction header. With Wrapped style and Literal use, the
    ''' five arguments become child elements named after the parameters, inside a
    ''' GetSearchDataSetupViewRecord element in the given namespace. Renaming a parameter here
    ''' therefore changes the message the server receives.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetSearchDataSetupViewRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSearchDataSetupViewRecord(ByVal DsvSearchBU As String, ByVal DsvSearchtext As String, ByVal bDateSearch As Boolean, ByVal stDateTime As Date, ByVal endDateTime As Date) As DataSetupViewInformation()
        ' Invoke serializes the array by position and blocks until the response arrives. A SOAP
        ' fault or transport error surfaces here as an exception. Both dates are always in the
        ' array, so they are sent even when bDateSearch is False.
        Dim results() As Object = Me.Invoke("GetSearchDataSetupViewRecord", New Object() {DsvSearchBU, DsvSearchtext, bDateSearch, stDateTime, endDateTime})
        ' results(0) holds the deserialized return value. If it is Nothing the cast yields
        ' Nothing, so callers should check for that as well as for an empty array.
        Return CType(results(0),DataSetupViewInformation())
    End Function
    
    ''' <summary>
    ''' Starts the call with no user state. The completed event then carries Nothing in UserState,
    ''' so overlapping calls started through this overload cannot be told apart by it.
    ''' </summary>
    Public Overloads Sub GetSearchDataSetupViewRecordAsync(ByVal DsvSearchBU As String, ByVal DsvSearchtext As String, ByVal bDateSearch As Boolean, ByVal stDateTime As Date, ByVal endDateTime As Date)
        Me.GetSearchDataSetupViewRecordAsync(DsvSearchBU, DsvSearchtext, bDateSearch, stDateTime, endDateTime, Nothing)
    End Sub
    
    Public Overloads Sub GetSearchDataSetupViewRecordAsync(ByVal DsvSearchBU As String, ByVal DsvSearchtext As String, ByVal bDateSearch As Boolean, ByVal stDateTime As Date, ByVal endDateTime As Date, ByVal userState As Object)
        ' The completion delegate is created on first use and kept in a field, so later calls
        ' reuse it instead of allocating a new one.
        If (Me.GetSearchDataSetupViewRecordOperationCompleted Is Nothing) Then
            Me.GetSearchDataSetupViewRecordOperationCompleted = AddressOf Me.OnGetSearchDataSetupViewRecordOperationCompleted
        End If
        ' InvokeAsync receives the same argument array as the synchronous path, so both must list
        ' the parameters in the same order. The method returns at once; the outcome arrives
        ' through GetSearchDataSetupViewRecordCompleted.
        Me.InvokeAsync("GetSearchDataSetupViewRecord", New Object() {DsvSearchBU, DsvSearchtext, bDateSearch, stDateTime, endDateTime}, Me.GetSearchDataSetupViewRecordOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetSearchDataSetupViewRecordOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetSearchDataSetupViewRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The raw result array is passed along unconverted. Unlike the synchronous function,
            ' this method does no cast to DataSetupViewInformation().
            RaiseEvent GetSearchDataSetupViewRecordCompleted(Me, New GetSearchDataSetupViewRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The request wraps a single UserID element. The Long is written as an xsd:long, so the full
    ''' 64-bit range reaches the server unchanged.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetUserBusinessUnits", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetUserBusinessUnits(ByVal UserID As Long) As BusUnitInformation()
        ' With one argument, the object array has length one. Only results(0) is read from the
        ' response.
        Dim results() As Object = Me.Invoke("GetUserBusinessUnits", New Object() {UserID})
        ' The cast expects an array of BusUnitInformation. An element of any other type raises an
        ' InvalidCastException here rather than on the server.
        Return CType(results(0),BusUnitInformation())
    End Function
    
    Public Overloads Sub GetUserBusinessUnitsAsync(ByVal UserID As Long)
        Me.GetUserBusinessUnitsAsync(UserID, Nothing)
    End Sub
    
    Public Overloads Sub GetUserBusinessUnitsAsync(ByVal UserID As Long, ByVal userState As Object)
        ' This operation has its own delegate field and handler, so completions of different
        ' operations never share a callback.
        If (Me.GetUserBusinessUnitsOperationCompleted Is Nothing) Then
            Me.GetUserBusinessUnitsOperationCompleted = AddressOf Me.OnGetUserBusinessUnitsOperationCompleted
        End If
        Me.InvokeAsync("GetUserBusinessUnits", New Object() {UserID}, Me.GetUserBusinessUnitsOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetUserBusinessUnitsOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetUserBusinessUnitsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raised only if GetUserBusinessUnitsCompleted has handlers. The user state passed to
            ' GetUserBusinessUnitsAsync comes back unchanged.
            RaiseEvent GetUserBusinessUnitsCompleted(Me, New GetUserBusinessUnitsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Seven arguments travel as elements named DataSetID, iFilterLevel, iSortDt, strFname,
    ''' strArea, iDataFlag and iShiftFlag, in that order. The Integer flags are sent as given, with
    ''' no range check in this method.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetNominalInformation", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetNominalInformation(ByVal DataSetID As Long, ByVal iFilterLevel As Integer, ByVal iSortDt As Integer, ByVal strFname As String, ByVal strArea As String, ByVal iDataFlag As Integer, ByVal iShiftFlag As Integer) As NominalInformation()
        ' For example, GetNominalInformation(12, 1, 0, name, area, 0, 1) builds an array whose
        ' index 0 is 12 and index 6 is 1. Swapping two Integer entries in this array would still
        ' compile, but each value would go out under the other's element name.
        Dim results() As Object = Me.Invoke("GetNominalInformation", New Object() {DataSetID, iFilterLevel, iSortDt, strFname, strArea, iDataFlag, iShiftFlag})
        ' Returns the nominal records as NominalInformation(). This is the same element type that
        ' AddNominalInformation accepts.
        Return CType(results(0),NominalInformation())
    End Function
    
    Public Overloads Sub GetNominalInformationAsync(ByVal DataSetID As Long, ByVal iFilterLevel As Integer, ByVal iSortDt As Integer, ByVal strFname As String, ByVal strArea As String, ByVal iDataFlag As Integer, ByVal iShiftFlag As Integer)
        ' Forwards to the eight-argument overload with Nothing as user state.
        Me.GetNominalInformationAsync(DataSetID, iFilterLevel, iSortDt, strFname, strArea, iDataFlag, iShiftFlag, Nothing)
    End Sub
    
    Public Overloads Sub GetNominalInformationAsync(ByVal DataSetID As Long, ByVal iFilterLevel As Integer, ByVal iSortDt As Integer, ByVal strFname As String, ByVal strArea As String, ByVal iDataFlag As Integer, ByVal iShiftFlag As Integer, ByVal userState As Object)
        If (Me.GetNominalInformationOperationCompleted Is Nothing) Then
            Me.GetNominalInformationOperationCompleted = AddressOf Me.OnGetNominalInformationOperationCompleted
        End If
        ' The array must match the one in GetNominalInformation item for item, or async callers
        ' would send different elements than sync callers.
        Me.InvokeAsync("GetNominalInformation", New Object() {DataSetID, iFilterLevel, iSortDt, strFname, strArea, iDataFlag, iShiftFlag}, Me.GetNominalInformationOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetNominalInformationOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetNominalInformationCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the outcome in GetNominalInformationCompletedEventArgs. If Error is set, the
            ' result array is not a usable answer.
            RaiseEvent GetNominalInformationCompleted(Me, New GetNominalInformationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends one FeatureNominalInformation object, which XmlSerializer writes as a nested element
    ''' from its public fields and properties. The reply is a plain String.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateFeatureNominalInformation", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdateFeatureNominalInformation(ByVal objFeatureNominalInformation As FeatureNominalInformation) As String
        ' Only the object reference goes into the array. Invoke serializes it without changing the
        ' caller's instance.
        Dim results() As Object = Me.Invoke("UpdateFeatureNominalInformation", New Object() {objFeatureNominalInformation})
        ' The reply is cast straight to String. A missing value gives Nothing, not an empty
        ' string.
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub UpdateFeatureNominalInformationAsync(ByVal objFeatureNominalInformation As FeatureNominalInformation)
        Me.UpdateFeatureNominalInformationAsync(objFeatureNominalInformation, Nothing)
    End Sub
    
    Public Overloads Sub UpdateFeatureNominalInformationAsync(ByVal objFeatureNominalInformation As FeatureNominalInformation, ByVal userState As Object)
        If (Me.UpdateFeatureNominalInformationOperationCompleted Is Nothing) Then
            ' The completion delegate is cached on first use, as in the other Async overloads.
            Me.UpdateFeatureNominalInformationOperationCompleted = AddressOf Me.OnUpdateFeatureNominalInformationOperationCompleted
        End If
        Me.InvokeAsync("UpdateFeatureNominalInformation", New Object() {objFeatureNominalInformation}, Me.UpdateFeatureNominalInformationOperationCompleted, userState)
    End Sub
    
    Private Sub OnUpdateFeatureNominalInformationOperationCompleted(ByVal arg As Object)
        If (Not (Me.UpdateFeatureNominalInformationCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raised only when UpdateFeatureNominalInformationCompleted has subscribers. The
            ' String result stays inside the raw Results array.
            RaiseEvent UpdateFeatureNominalInformationCompleted(Me, New UpdateFeatureNominalInformationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Unlike the feature update, this one sends shiftFlag next to the object, so the wrapped
    ''' request has two child elements in that order.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateMeasureNominalInformation", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdateMeasureNominalInformation(ByVal objMeasureNominalInformation As MeasureNominalInformation, ByVal shiftFlag As Integer) As String
        ' objMeasureNominalInformation is at index 0 and shiftFlag at index 1, matching the
        ' parameter order declared on this function.
        Dim results() As Object = Me.Invoke("UpdateMeasureNominalInformation", New Object() {objMeasureNominalInformation, shiftFlag})
        ' The String reply from the measure update is returned as is.
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub UpdateMeasureNominalInformationAsync(ByVal objMeasureNominalInformation As MeasureNominalInformation, ByVal shiftFlag As Integer)
        Me.UpdateMeasureNominalInformationAsync(objMeasureNominalInformation, shiftFlag, Nothing)
    End Sub
    
    Public Overloads Sub UpdateMeasureNominalInformationAsync(ByVal objMeasureNominalInformation As MeasureNominalInformation, ByVal shiftFlag As Integer, ByVal userState As Object)
        If (Me.UpdateMeasureNominalInformationOperationCompleted Is Nothing) Then
            Me.UpdateMeasureNominalInformationOperationCompleted = AddressOf Me.OnUpdateMeasureNominalInformationOperationCompleted
        End If
        ' Sends the same two-element array as the synchronous method. The userState is kept for
        ' UpdateMeasureNominalInformationCompleted.
        Me.InvokeAsync("UpdateMeasureNominalInformation", New Object() {objMeasureNominalInformation, shiftFlag}, Me.UpdateMeasureNominalInformationOperationCompleted, userState)
    End Sub
    
    Private Sub OnUpdateMeasureNominalInformationOperationCompleted(ByVal arg As Object)
        If (Not (Me.UpdateMeasureNominalInformationCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Subscribers receive the String reply inside Results, along with any Error or
            ' Cancelled state.
            RaiseEvent UpdateMeasureNominalInformationCompleted(Me, New UpdateMeasureNominalInformationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Takes a single NominalInformation, the same type GetNominalInformation returns, so a record
    ''' read through that call can be sent back here.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AddNominalInformation", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function AddNominalInformation(ByVal objNominalInformation As NominalInformation) As String
        ' The request holds one element, built from the object passed in.
        Dim results() As Object = Me.Invoke("AddNominalInformation", New Object() {objNominalInformation})
        ' Any returned text is handed back uninterpreted as a String.
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub AddNominalInformationAsync(ByVal objNominalInformation As NominalInformation)
        Me.AddNominalInformationAsync(objNominalInformation, Nothing)
    End Sub
    
    Public Overloads Sub AddNominalInformationAsync(ByVal objNominalInformation As NominalInformation, ByVal userState As Object)
        If (Me.AddNominalInformationOperationCompleted Is Nothing) Then
            ' First use creates and stores the AddNominalInformation completion delegate.
            Me.AddNominalInformationOperationCompleted = AddressOf Me.OnAddNominalInformationOperationCompleted
        End If
        Me.InvokeAsync("AddNominalInformation", New Object() {objNominalInformation}, Me.AddNominalInformationOperationCompleted, userState)
    End Sub
    
    Private Sub OnAddNominalInformationOperationCompleted(ByVal arg As Object)
        If (Not (Me.AddNominalInformationCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raised only when AddNominalInformationCompleted has handlers.
            RaiseEvent AddNominalInformationCompleted(Me, New AddNominalInformationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends bUnitID and pNumber as strings and uID as a Long. The business unit here is a String,
    ''' while GetUserBusinessUnits identifies the user by a Long.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetManageDataSetupList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetManageDataSetupList(ByVal bUnitID As String, ByVal pNumber As String, ByVal uID As Long) As ManageDataInformation()
        ' The array order bUnitID, pNumber, uID must match the parameter list above.
        Dim results() As Object = Me.Invoke("GetManageDataSetupList", New Object() {bUnitID, pNumber, uID})
        ' Returns ManageDataInformation(). GetManageDataTracefieldsList returns the same type.
        Return CType(results(0),ManageDataInformation())
    End Function
    
    Public Overloads Sub GetManageDataSetupListAsync(ByVal bUnitID As String, ByVal pNumber As String, ByVal uID As Long)
        Me.GetManageDataSetupListAsync(bUnitID, pNumber, uID, Nothing)
    End Sub
    
    Public Overloads Sub GetManageDataSetupListAsync(ByVal bUnitID As String, ByVal pNumber As String, ByVal uID As Long, ByVal userState As Object)
        If (Me.GetManageDataSetupListOperationCompleted Is Nothing) Then
            Me.GetManageDataSetupListOperationCompleted = AddressOf Me.OnGetManageDataSetupListOperationCompleted
        End If
        ' The same three values go out without blocking. The result array arrives later through
        ' GetManageDataSetupListCompleted.
        Me.InvokeAsync("GetManageDataSetupList", New Object() {bUnitID, pNumber, uID}, Me.GetManageDataSetupListOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetManageDataSetupListOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetManageDataSetupListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Passes the outcome unchanged to GetManageDataSetupListCompleted subscribers.
            RaiseEvent GetManageDataSetupListCompleted(Me, New GetManageDataSetupListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Eight arguments are sent. The data set ID is a String here, although other operations take
    ''' it as a Long. Both dates are always sent, whatever iDateOptional holds.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetManageDataTracefieldsList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetManageDataTracefieldsList(ByVal dSetID As String, ByVal nOfRecords As Long, ByVal iDateOptional As Integer, ByVal startDate As Date, ByVal endDate As Date, ByVal strSequence As String, ByVal iBatchId As Long, ByVal iInfoID As Integer) As ManageDataInformation()
        ' The array has length eight: dSetID is at index 0, startDate at 3, endDate at 4 and
        ' iInfoID at 7. Both overloads below must keep this order.
        Dim results() As Object = Me.Invoke("GetManageDataTracefieldsList", New Object() {dSetID, nOfRecords, iDateOptional, startDate, endDate, strSequence, iBatchId, iInfoID})
        ' The cast expects ManageDataInformation(). Nothing passes through as Nothing.
        Return CType(results(0),ManageDataInformation())
    End Function
    
    Public Overloads Sub GetManageDataTracefieldsListAsync(ByVal dSetID As String, ByVal nOfRecords As Long, ByVal iDateOptional As Integer, ByVal startDate As Date, ByVal endDate As Date, ByVal strSequence As String, ByVal iBatchId As Long, ByVal iInfoID As Integer)
        ' Adds a Nothing user state and forwards all eight values unchanged.
        Me.GetManageDataTracefieldsListAsync(dSetID, nOfRecords, iDateOptional, startDate, endDate, strSequence, iBatchId, iInfoID, Nothing)
    End Sub
    
    Public Overloads Sub GetManageDataTracefieldsListAsync(ByVal dSetID As String, ByVal nOfRecords As Long, ByVal iDateOptional As Integer, ByVal startDate As Date, ByVal endDate As Date, ByVal strSequence As String, ByVal iBatchId As Long, ByVal iInfoID As Integer, ByVal userState As Object)
        If (Me.GetManageDataTracefieldsListOperationCompleted Is Nothing) Then
            Me.GetManageDataTracefieldsListOperationCompleted = AddressOf Me.OnGetManageDataTracefieldsListOperationCompleted
        End If
        ' The same eight-element array as the synchronous function. Any change to one must be made
        ' in the other.
        Me.InvokeAsync("GetManageDataTracefieldsList", New Object() {dSetID, nOfRecords, iDateOptional, startDate, endDate, strSequence, iBatchId, iInfoID}, Me.GetManageDataTracefieldsListOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetManageDataTracefieldsListOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetManageDataTracefieldsListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raised only when GetManageDataTracefieldsListCompleted has subscribers.
            RaiseEvent GetManageDataTracefieldsListCompleted(Me, New GetManageDataTracefieldsListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Both IDs are Long and sent in header-then-feature order. The reply is a list of measurement
    ''' values.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetManageDataValuesList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetManageDataValuesList(ByVal lHeaderID As Long, ByVal lFeatureID As Long) As MeasValuesInformation()
        ' lHeaderID is at index 0 and lFeatureID at index 1. Swapping them still compiles, because
        ' both are Long.
        Dim results() As Object = Me.Invoke("GetManageDataValuesList", New Object() {lHeaderID, lFeatureID})
        ' Returns an array of MeasValuesInformation. UpdateManageActualValue returns a single
        ' instance of that type.
        Return CType(results(0),MeasValuesInformation())
    End Function
    
    Public Overloads Sub GetManageDataValuesListAsync(ByVal lHeaderID As Long, ByVal lFeatureID As Long)
        Me.GetManageDataValuesListAsync(lHeaderID, lFeatureID, Nothing)
    End Sub
    
    Public Overloads Sub GetManageDataValuesListAsync(ByVal lHeaderID As Long, ByVal lFeatureID As Long, ByVal userState As Object)
        If (Me.GetManageDataValuesListOperationCompleted Is Nothing) Then
            Me.GetManageDataValuesListOperationCompleted = AddressOf Me.OnGetManageDataValuesListOperationCompleted
        End If
        ' Starts the lookup in the background; the result array comes through the completed event.
        Me.InvokeAsync("GetManageDataValuesList", New Object() {lHeaderID, lFeatureID}, Me.GetManageDataValuesListOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetManageDataValuesListOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetManageDataValuesListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The event args carry the raw array together with Error, Cancelled and UserState.
            RaiseEvent GetManageDataValuesListCompleted(Me, New GetManageDataValuesListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends one Long identifier and gets an Integer back.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteManageDataValueByID", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DeleteManageDataValueByID(ByVal lMeasDataID As Long) As Integer
        Dim results() As Object = Me.Invoke("DeleteManageDataValueByID", New Object() {lMeasDataID})
        ' CType unboxes the Integer. Because Integer is a value type, a Nothing result converts to
        ' 0 instead of failing.
        Return CType(results(0),Integer)
    End Function
    
    Public Overloads Sub DeleteManageDataValueByIDAsync(ByVal lMeasDataID As Long)
        Me.DeleteManageDataValueByIDAsync(lMeasDataID, Nothing)
    End Sub
    
    Public Overloads Sub DeleteManageDataValueByIDAsync(ByVal lMeasDataID As Long, ByVal userState As Object)
        If (Me.DeleteManageDataValueByIDOperationCompleted Is Nothing) Then
            Me.DeleteManageDataValueByIDOperationCompleted = AddressOf Me.OnDeleteManageDataValueByIDOperationCompleted
        End If
        ' Runs the delete in the background; the Integer reply is reported through
        ' DeleteManageDataValueByIDCompleted.
        Me.InvokeAsync("DeleteManageDataValueByID", New Object() {lMeasDataID}, Me.DeleteManageDataValueByIDOperationCompleted, userState)
    End Sub
    
    Private Sub OnDeleteManageDataValueByIDOperationCompleted(ByVal arg As Object)
        If (Not (Me.DeleteManageDataValueByIDCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raised only when DeleteManageDataValueByIDCompleted has handlers.
            RaiseEvent DeleteManageDataValueByIDCompleted(Me, New DeleteManageDataValueByIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends the value ID together with a Double, which XmlSerializer writes as xsd:double. The
    ''' reply is one MeasValuesInformation, not an array.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateManageActualValue", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdateManageActualValue(ByVal lMeasDataID As Long, ByVal dActualValue As Double) As MeasValuesInformation
        ' The array holds lMeasDataID at index 0 and dActualValue at index 1.
        Dim results() As Object = Me.Invoke("UpdateManageActualValue", New Object() {lMeasDataID, dActualValue})
        ' This cast is to a single object, unlike GetManageDataValuesList, which returns the same
        ' type as an array.
        Return CType(results(0),MeasValuesInformation)
    End Function
    
    Public Overloads Sub UpdateManageActualValueAsync(ByVal lMeasDataID As Long, ByVal dActualValue As Double)
        Me.UpdateManageActualValueAsync(lMeasDataID, dActualValue, Nothing)
    End Sub
    
    Public Overloads Sub UpdateManageActualValueAsync(ByVal lMeasDataID As Long, ByVal dActualValue As Double, ByVal userState As Object)
        If (Me.UpdateManageActualValueOperationCompleted Is Nothing) Then
            Me.UpdateManageActualValueOperationCompleted = AddressOf Me.OnUpdateManageActualValueOperationCompleted
        End If
        ' Sends the same ID and value in the background.
        Me.InvokeAsync("UpdateManageActualValue", New Object() {lMeasDataID, dActualValue}, Me.UpdateManageActualValueOperationCompleted, userState)
    End Sub
    
    Private Sub OnUpdateManageActualValueOperationCompleted(ByVal arg As Object)
        If (Not (Me.UpdateManageActualValueCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raised only when UpdateManageActualValueCompleted has subscribers.
            RaiseEvent UpdateManageActualValueCompleted(Me, New UpdateManageActualValueCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends a DeleteTracefieldInformation and receives one back. The returned instance is newly
    ''' deserialized from the response; the object passed in is not modified.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetManageDataCount", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetManageDataCount(ByVal objInfo As DeleteTracefieldInformation) As DeleteTracefieldInformation
        ' objInfo is the only element of the request.
        Dim results() As Object = Me.Invoke("GetManageDataCount", New Object() {objInfo})
        ' Callers should read counts from this returned object, not from objInfo.
        Return CType(results(0),DeleteTracefieldInformation)
    End Function
    
    Public Overloads Sub GetManageDataCountAsync(ByVal objInfo As DeleteTracefieldInformation)
        Me.GetManageDataCountAsync(objInfo, Nothing)
    End Sub
    
    Public Overloads Sub GetManageDataCountAsync(ByVal objInfo As DeleteTracefieldInformation, ByVal userState As Object)
        If (Me.GetManageDataCountOperationCompleted Is Nothing) Then
            Me.GetManageDataCountOperationCompleted = AddressOf Me.OnGetManageDataCountOperationCompleted
        End If
        ' Sends objInfo in the background; the returned object arrives through
        ' GetManageDataCountCompleted.
        Me.InvokeAsync("GetManageDataCount", New Object() {objInfo}, Me.GetManageDataCountOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetManageDataCountOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetManageDataCountCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raised only when GetManageDataCountCompleted has handlers.
            RaiseEvent GetManageDataCountCompleted(Me, New GetManageDataCountCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Both IDs are Long and sent in header-then-data-set order. The reply is a Short.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateTracefields", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdateTracefields(ByVal dHeaderID As Long, ByVal dDataSetID As Long) As Short
        ' The array has two elements, dHeaderID then dDataSetID.
        Dim results() As Object = Me.Invoke("UpdateTracefields", New Object() {dHeaderID, dDataSetID})
        ' As with the Integer reply of the delete operation, a Nothing result becomes 0 when cast
        ' to Short.
        Return CType(results(0),Short)
    End Function
    
    Public Overloads Sub UpdateTracefieldsAsync(ByVal dHeaderID As Long, ByVal dDataSetID As Long)
        Me.UpdateTracefieldsAsync(dHeaderID, dDataSetID, Nothing)
    End Sub
    
    Public Overloads Sub UpdateTracefieldsAsync(ByVal dHeaderID As Long, ByVal dDataSetID As Long, ByVal userState As Object)
        If (Me.UpdateTracefieldsOperationCompleted Is Nothing) Then
            Me.UpdateTracefieldsOperationCompleted = AddressOf Me.OnUpdateTracefieldsOperationCompleted
        End If
        ' Starts UpdateTracefields without blocking; the Short arrives inside Results.
        Me.InvokeAsync("UpdateTracefields", New Object() {dHeaderID, dDataSetID}, Me.UpdateTracefieldsOperationCompleted, userState)
    End Sub
    
    Private Sub OnUpdateTracefieldsOperationCompleted(ByVal arg As Object)
        If (Not (Me.UpdateTracefieldsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raised only when UpdateTracefieldsCompleted has subscribers.
            RaiseEvent UpdateTracefieldsCompleted(Me, New UpdateTracefieldsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Takes six String arguments sent in the order strGDZ, strNOM, strJPG, strDataSet, strPid,
    ''' strReportName. Because all six share one type, the compiler cannot catch a misordered call.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CopyTemplates", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CopyTemplates(ByVal strGDZ As String, ByVal strNOM As String, ByVal strJPG As String, ByVal strDataSet As String, ByVal strPid As String, ByVal strReportName As String) As String
        ' The positions in this array decide which element name each string is sent under.
        Dim results() As Object = Me.Invoke("CopyTemplates", New Object() {strGDZ, strNOM, strJPG, strDataSet, strPid, strReportName})
        ' The String reply is returned as is; Nothing stays Nothing.
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub CopyTemplatesAsync(ByVal strGDZ As String, ByVal strNOM As String, ByVal strJPG As String, ByVal strDataSet As String, ByVal strPid As String, ByVal strReportName As String)
        ' Forwards all six strings with a Nothing user state.
        Me.CopyTemplatesAsync(strGDZ, strNOM, strJPG, strDataSet, strPid, strReportName, Nothing)
    End Sub
    
    Public Overloads Sub CopyTemplatesAsync(ByVal strGDZ As String, ByVal strNOM As String, ByVal strJPG As String, ByVal strDataSet As String, ByVal strPid As String, ByVal strReportName As String, ByVal userState As Object)
        If (Me.CopyTemplatesOperationCompleted Is Nothing) Then
            Me.CopyTemplatesOperationCompleted = AddressOf Me.OnCopyTemplatesOperationCompleted
        End If
        ' Must list the six strings in the same order as the synchronous CopyTemplates.
        Me.InvokeAsync("CopyTemplates", New Object() {strGDZ, strNOM, strJPG, strDataSet, strPid, strReportName}, Me.CopyTemplatesOperationCompleted, userState)
    End Sub
    
    Private Sub OnCopyTemplatesOperationCompleted(ByVal arg As Object)
        If (Not (Me.CopyTemplatesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raised only when CopyTemplatesCompleted has handlers.
            RaiseEvent CopyTemplatesCompleted(Me, New CopyTemplatesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends three strings, strCSV, strPartName and strDataSetName, and returns a String.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CopyData", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CopyData(ByVal strCSV As String, ByVal strPartName As String, ByVal strDataSetName As String) As String
        ' XmlSerializer escapes characters such as < and & when it writes strCSV as element text,
        ' so the caller need not encode the CSV content.
        Dim results() As Object = Me.Invoke("CopyData", New Object() {strCSV, strPartName, strDataSetName})
        ' The reply from CopyData comes back as a String.
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub CopyDataAsync(ByVal strCSV As String, ByVal strPartName As String, ByVal strDataSetName As String)
        ' Starts CopyData with no user state.
        Me.CopyDataAsync(strCSV, strPartName, strDataSetName, Nothing)
    End Sub
    
    Public Overloads Sub CopyDataAsync(ByVal strCSV As String, ByVal strPartName As String, ByVal strDataSetName As String, ByVal userState As Object)
        ' Creates and caches the CopyData completion delegate on first use, pointing it at
        ' OnCopyDataOperationCompleted.
        If (Me.CopyDataOperationCompleted Is Nothing) Then
            Me.CopyDataOperationCompleted = AddressOf Me.OnCopyDataOperationCompleted
        End If
        ' Queues the request and returns at once. The cached delegate receives the outcome, with
        ' the userState passed here.
        Me.InvokeAsync("CopyData", New Object() {strCSV, strPartName, strDataSetName}, Me.CopyDataOperationCompleted, userState)
    End Sub
    
End Class
