' Client proxy members that call a remote SOAP web service for exported measurement data, export
' counts, program records and data-setup records. Most operations come as a blocking function, a
' pair of Async overloads and a private completion callback. The blocking function passes its
' arguments to the base class Invoke and casts the first result. The Async overloads start the
' same call through InvokeAsync with a cached callback delegate, and the callback turns the base
' class's completion data into a typed event, but only when that event has a subscriber. Messages
' are document/literal and wrapped, and byte-array results travel as base64 text.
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
    ''' Runs when an asynchronous records-between-dates call finishes; arg is the completion object
    ''' the base class builds, and its four parts are copied unchanged into the typed event
    ''' arguments.
    ''' </summary>
    Private Sub OnGetNumberOfRecordsInBetweenDatesOperationCompleted(ByVal arg As Object)
        ' The event's hidden backing field is Nothing when no handler is attached; in that case no
        ' argument object is built and the outcome, including any error, is dropped without
        ' notice.
        If (Not (Me.GetNumberOfRecordsInBetweenDatesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Errors and cancellation are not thrown here; they travel inside the event arguments,
            ' and the handler must check them before it uses the result.
            RaiseEvent GetNumberOfRecordsInBetweenDatesCompleted(Me, New GetNumberOfRecordsInBetweenDatesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetExportData", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetExportData(ByVal objExportDataInfo As TelvinoExportDataInformation) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
        ' Invoke blocks until the reply arrives and looks up the operation's serialization
        ' metadata by this string, so the string must match this function's own name. SOAP faults
        ' and HTTP failures surface as exceptions from this line.
        Dim results() As Object = Me.Invoke("GetExportData", New Object() {objExportDataInfo})
        ' results(0) holds the deserialized return value. The XmlElement attribute on the return
        ' type marks the element as base64Binary, so the text is already decoded into bytes.
        Return CType(results(0),Byte())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetExportDataAsync(ByVal objExportDataInfo As TelvinoExportDataInformation)
        ' Passing Nothing as userState leaves the completion without a caller token, so handlers
        ' can't tell overlapping GetExportData calls apart this way.
        Me.GetExportDataAsync(objExportDataInfo, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetExportDataAsync(ByVal objExportDataInfo As TelvinoExportDataInformation, ByVal userState As Object)
        ' The callback delegate is created on the first async call and kept in this field, and
        ' later calls reuse that instance instead of allocating a new one.
        If (Me.GetExportDataOperationCompleted Is Nothing) Then
            Me.GetExportDataOperationCompleted = AddressOf Me.OnGetExportDataOperationCompleted
        End If
        ' InvokeAsync returns at once. The reply is handled on another thread, and the callback is
        ' posted back through the synchronization context current at this call, so in a UI
        ' application the event fires on the UI thread.
        Me.InvokeAsync("GetExportData", New Object() {objExportDataInfo}, Me.GetExportDataOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetExportDataOperationCompleted(ByVal arg As Object)
        ' RaiseEvent also ignores a Nothing delegate, so the explicit test only avoids building
        ' argument objects that nobody would read.
        If (Not (Me.GetExportDataCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The whole Results array is handed on, and turning element 0 into a byte array is
            ' left to the typed arguments.
            RaiseEvent GetExportDataCompleted(Me, New GetExportDataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetExportDataByJob", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetExportDataByJob(ByVal objExportDataInfo As TelvinoExportDataInformation) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
        ' Takes the same argument type as GetExportData but names a separate SOAP operation, so
        ' the object is sent unchanged and any difference in selection comes from the service.
        Dim results() As Object = Me.Invoke("GetExportDataByJob", New Object() {objExportDataInfo})
        ' CType throws InvalidCastException if the deserialized value is not a byte array, which
        ' is how a changed service contract would show up to callers.
        Return CType(results(0),Byte())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetExportDataByJobAsync(ByVal objExportDataInfo As TelvinoExportDataInformation)
        ' Forwards with no state token, so only the userState overload lets a caller match a reply
        ' to its request.
        Me.GetExportDataByJobAsync(objExportDataInfo, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetExportDataByJobAsync(ByVal objExportDataInfo As TelvinoExportDataInformation, ByVal userState As Object)
        If (Me.GetExportDataByJobOperationCompleted Is Nothing) Then
            Me.GetExportDataByJobOperationCompleted = AddressOf Me.OnGetExportDataByJobOperationCompleted
        End If
        ' The userState given here comes back as UserState in the completion event, and it is the
        ' only link between a particular request and its reply. It is also the token that
        ' CancelAsync takes.
        Me.InvokeAsync("GetExportDataByJob", New Object() {objExportDataInfo}, Me.GetExportDataByJobOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetExportDataByJobOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetExportDataByJobCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed arguments carry the Error and Cancelled flags from the base class, so a
            ' failed job-based export still raises this event.
            RaiseEvent GetExportDataByJobCompleted(Me, New GetExportDataByJobCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetExportTemplateDataByID", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetExportTemplateDataByID(ByVal apReportID As Long) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
        ' apReportID is boxed as a Long and written as an XML long, so the service gets the full
        ' 64-bit value with no range check on this side.
        Dim results() As Object = Me.Invoke("GetExportTemplateDataByID", New Object() {apReportID})
        Return CType(results(0),Byte())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetExportTemplateDataByIDAsync(ByVal apReportID As Long)
        ' Single-argument convenience form that starts the template download with no caller token.
        Me.GetExportTemplateDataByIDAsync(apReportID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetExportTemplateDataByIDAsync(ByVal apReportID As Long, ByVal userState As Object)
        ' Filled on first use only; clearing this field would make the next async call create a
        ' fresh delegate, which is harmless.
        If (Me.GetExportTemplateDataByIDOperationCompleted Is Nothing) Then
            Me.GetExportTemplateDataByIDOperationCompleted = AddressOf Me.OnGetExportTemplateDataByIDOperationCompleted
        End If
        ' The Object array keeps the boxed Long's type, and the serializer needs that type to
        ' write the matching element.
        Me.InvokeAsync("GetExportTemplateDataByID", New Object() {apReportID}, Me.GetExportTemplateDataByIDOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetExportTemplateDataByIDOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetExportTemplateDataByIDCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The handler receives the raw completion data; nothing here checks whether the report
            ' ID matched any template.
            RaiseEvent GetExportTemplateDataByIDCompleted(Me, New GetExportTemplateDataByIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetExportXMLDataInByte", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetExportXMLDataInByte(ByVal objExportDataInfo As TelvinoExportDataInformation) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
        ' The response is base64 text like the other byte-returning calls. A 3-byte payload
        ' crosses the wire as 4 characters, and Invoke decodes them back to 3 bytes before
        ' results(0) is read.
        Dim results() As Object = Me.Invoke("GetExportXMLDataInByte", New Object() {objExportDataInfo})
        Return CType(results(0),Byte())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetExportXMLDataInByteAsync(ByVal objExportDataInfo As TelvinoExportDataInformation)
        ' Overload without userState; the completion event will report Nothing as its UserState.
        Me.GetExportXMLDataInByteAsync(objExportDataInfo, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetExportXMLDataInByteAsync(ByVal objExportDataInfo As TelvinoExportDataInformation, ByVal userState As Object)
        ' Each operation has its own callback field, so the XML export shares no delegate with the
        ' plain byte export.
        If (Me.GetExportXMLDataInByteOperationCompleted Is Nothing) Then
            Me.GetExportXMLDataInByteOperationCompleted = AddressOf Me.OnGetExportXMLDataInByteOperationCompleted
        End If
        ' The object is serialized at this point, so changes the caller makes to objExportDataInfo
        ' afterwards do not reach this request.
        Me.InvokeAsync("GetExportXMLDataInByte", New Object() {objExportDataInfo}, Me.GetExportXMLDataInByteOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetExportXMLDataInByteOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetExportXMLDataInByteCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raised on the context captured when the call started, so handlers on a form can
            ' touch controls directly.
            RaiseEvent GetExportXMLDataInByteCompleted(Me, New GetExportXMLDataInByteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetExportDataFileName", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetExportDataFileName(ByVal objExportDataInfo As TelvinoExportDataInformation, ByVal DirectoryPath As String, ByVal useTempTable As Integer) As String
        ' The three values go in declaration order. useTempTable is sent as an integer, not a
        ' Boolean, so the service sees whatever number the caller passes. DirectoryPath is handed
        ' over as plain text, and nothing here checks it.
        Dim results() As Object = Me.Invoke("GetExportDataFileName", New Object() {objExportDataInfo, DirectoryPath, useTempTable})
        ' If results(0) is Nothing, CType to String yields Nothing rather than an empty string, so
        ' callers should test for both.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetExportDataFileNameAsync(ByVal objExportDataInfo As TelvinoExportDataInformation, ByVal DirectoryPath As String, ByVal useTempTable As Integer)
        ' Same three arguments as the blocking form, sent with no state token.
        Me.GetExportDataFileNameAsync(objExportDataInfo, DirectoryPath, useTempTable, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetExportDataFileNameAsync(ByVal objExportDataInfo As TelvinoExportDataInformation, ByVal DirectoryPath As String, ByVal useTempTable As Integer, ByVal userState As Object)
        If (Me.GetExportDataFileNameOperationCompleted Is Nothing) Then
            Me.GetExportDataFileNameOperationCompleted = AddressOf Me.OnGetExportDataFileNameOperationCompleted
        End If
        ' The argument array must list the values in the same order as the blocking call, because
        ' the same operation metadata serializes them by position.
        Me.InvokeAsync("GetExportDataFileName", New Object() {objExportDataInfo, DirectoryPath, useTempTable}, Me.GetExportDataFileNameOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetExportDataFileNameOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetExportDataFileNameCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The file name reaches handlers inside the typed arguments rather than as a return
            ' value.
            RaiseEvent GetExportDataFileNameCompleted(Me, New GetExportDataFileNameCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetExportDataMeasureddate", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetExportDataMeasureddate(ByVal Datasetid As Long, ByVal iGroupID As Integer, ByVal lUserID As Long) As String
        ' Datasetid and lUserID are sent as 64-bit values and iGroupID as 32-bit. With Option
        ' Strict Off, swapping iGroupID and lUserID would still compile through implicit
        ' narrowing, so watch the argument order.
        Dim results() As Object = Me.Invoke("GetExportDataMeasureddate", New Object() {Datasetid, iGroupID, lUserID})
        ' The result stays a string, even though the name suggests a date, and any parsing is left
        ' to the caller.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetExportDataMeasureddateAsync(ByVal Datasetid As Long, ByVal iGroupID As Integer, ByVal lUserID As Long)
        ' Forwards the three identifiers with Nothing as the state token.
        Me.GetExportDataMeasureddateAsync(Datasetid, iGroupID, lUserID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetExportDataMeasureddateAsync(ByVal Datasetid As Long, ByVal iGroupID As Integer, ByVal lUserID As Long, ByVal userState As Object)
        If (Me.GetExportDataMeasureddateOperationCompleted Is Nothing) Then
            Me.GetExportDataMeasureddateOperationCompleted = AddressOf Me.OnGetExportDataMeasureddateOperationCompleted
        End If
        ' The three identifiers are boxed in the same order as the blocking call, which keeps both
        ' paths consistent with one operation definition.
        Me.InvokeAsync("GetExportDataMeasureddate", New Object() {Datasetid, iGroupID, lUserID}, Me.GetExportDataMeasureddateOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetExportDataMeasureddateOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetExportDataMeasureddateCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers get the date string, or the error that stopped it, through these arguments.
            RaiseEvent GetExportDataMeasureddateCompleted(Me, New GetExportDataMeasureddateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetExportDataFeaturesMeasured", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetExportDataFeaturesMeasured(ByVal objExportDataInfo As TelvinoExportDataInformation) As Long
        ' The count arrives as an XML long. CType unboxes it, and if results(0) were Nothing the
        ' language would turn it into 0 instead of throwing.
        Dim results() As Object = Me.Invoke("GetExportDataFeaturesMeasured", New Object() {objExportDataInfo})
        Return CType(results(0),Long)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetExportDataFeaturesMeasuredAsync(ByVal objExportDataInfo As TelvinoExportDataInformation)
        ' Starts the feature count with no caller token.
        Me.GetExportDataFeaturesMeasuredAsync(objExportDataInfo, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetExportDataFeaturesMeasuredAsync(ByVal objExportDataInfo As TelvinoExportDataInformation, ByVal userState As Object)
        If (Me.GetExportDataFeaturesMeasuredOperationCompleted Is Nothing) Then
            Me.GetExportDataFeaturesMeasuredOperationCompleted = AddressOf Me.OnGetExportDataFeaturesMeasuredOperationCompleted
        End If
        ' The whole export-information object is sent, unlike the measurement counts below, which
        ' send only a data set ID.
        Me.InvokeAsync("GetExportDataFeaturesMeasured", New Object() {objExportDataInfo}, Me.GetExportDataFeaturesMeasuredOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetExportDataFeaturesMeasuredOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetExportDataFeaturesMeasuredCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' A count handler should check Error first, since a failed call still raises this
            ' event.
            RaiseEvent GetExportDataFeaturesMeasuredCompleted(Me, New GetExportDataFeaturesMeasuredCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetExportDataMeasurements", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetExportDataMeasurements(ByVal Datasetid As Long) As Long
        ' Only the data set ID is sent. Other filters held in a TelvinoExportDataInformation have
        ' no effect on this count.
        Dim results() As Object = Me.Invoke("GetExportDataMeasurements", New Object() {Datasetid})
        ' The boxed Long from the reply is unboxed here; callers get 0, not an exception, only if
        ' the first result is Nothing.
        Return CType(results(0),Long)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetExportDataMeasurementsAsync(ByVal Datasetid As Long)
        ' Only a data set ID and no state token are passed on.
        Me.GetExportDataMeasurementsAsync(Datasetid, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetExportDataMeasurementsAsync(ByVal Datasetid As Long, ByVal userState As Object)
        If (Me.GetExportDataMeasurementsOperationCompleted Is Nothing) Then
            Me.GetExportDataMeasurementsOperationCompleted = AddressOf Me.OnGetExportDataMeasurementsOperationCompleted
        End If
        ' Sends the single ID asynchronously, so concurrent counts for different data sets can be
        ' told apart only by userState.
        Me.InvokeAsync("GetExportDataMeasurements", New Object() {Datasetid}, Me.GetExportDataMeasurementsOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetExportDataMeasurementsOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetExportDataMeasurementsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Completion for the measurement count; the Results array is passed on without looking
            ' at it.
            RaiseEvent GetExportDataMeasurementsCompleted(Me, New GetExportDataMeasurementsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetCustomMeasurementsCount", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetCustomMeasurementsCount(ByVal Datasetid As Long) As Long
        ' Has the same shape as GetExportDataMeasurements but names a separate SOAP operation, so
        ' the service computes the two counts independently.
        Dim results() As Object = Me.Invoke("GetCustomMeasurementsCount", New Object() {Datasetid})
        Return CType(results(0),Long)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetCustomMeasurementsCountAsync(ByVal Datasetid As Long)
        ' Forwards the data set ID with Nothing as the state token.
        Me.GetCustomMeasurementsCountAsync(Datasetid, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetCustomMeasurementsCountAsync(ByVal Datasetid As Long, ByVal userState As Object)
        If (Me.GetCustomMeasurementsCountOperationCompleted Is Nothing) Then
            Me.GetCustomMeasurementsCountOperationCompleted = AddressOf Me.OnGetCustomMeasurementsCountOperationCompleted
        End If
        ' Uses its own cached callback, so custom-count completions never reach the
        ' measurement-count event.
        Me.InvokeAsync("GetCustomMeasurementsCount", New Object() {Datasetid}, Me.GetCustomMeasurementsCountOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetCustomMeasurementsCountOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetCustomMeasurementsCountCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Fires GetCustomMeasurementsCountCompleted only when something is subscribed.
            RaiseEvent GetCustomMeasurementsCountCompleted(Me, New GetCustomMeasurementsCountCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetExportDataFeaturesInspec", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetExportDataFeaturesInspec(ByVal objExportDataInfo As TelvinoExportDataInformation) As Long
        ' Sends the full export-information object and returns a Long count from the service.
        Dim results() As Object = Me.Invoke("GetExportDataFeaturesInspec", New Object() {objExportDataInfo})
        Return CType(results(0),Long)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetExportDataFeaturesInspecAsync(ByVal objExportDataInfo As TelvinoExportDataInformation)
        ' No state token is passed, so overlapping feature counts share the same UserState of
        ' Nothing.
        Me.GetExportDataFeaturesInspecAsync(objExportDataInfo, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetExportDataFeaturesInspecAsync(ByVal objExportDataInfo As TelvinoExportDataInformation, ByVal userState As Object)
        If (Me.GetExportDataFeaturesInspecOperationCompleted Is Nothing) Then
            Me.GetExportDataFeaturesInspecOperationCompleted = AddressOf Me.OnGetExportDataFeaturesInspecOperationCompleted
        End If
        ' The object is serialized when the call starts, and later edits to it do not reach this
        ' request.
        Me.InvokeAsync("GetExportDataFeaturesInspec", New Object() {objExportDataInfo}, Me.GetExportDataFeaturesInspecOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetExportDataFeaturesInspecOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetExportDataFeaturesInspecCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the completion data for feature-count handlers without casting anything.
            RaiseEvent GetExportDataFeaturesInspecCompleted(Me, New GetExportDataFeaturesInspecCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetExportDataCount", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetExportDataCount(ByVal objExportDataInfo As TelvinoExportDataInformation, ByVal retCount As Integer) As Long
        ' retCount is passed by value and sent as a request field. Despite its name it is not an
        ' output, and the count comes back only as the Long return value.
        Dim results() As Object = Me.Invoke("GetExportDataCount", New Object() {objExportDataInfo, retCount})
        Return CType(results(0),Long)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetExportDataCountAsync(ByVal objExportDataInfo As TelvinoExportDataInformation, ByVal retCount As Integer)
        ' Keeps retCount as supplied and adds no state token.
        Me.GetExportDataCountAsync(objExportDataInfo, retCount, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetExportDataCountAsync(ByVal objExportDataInfo As TelvinoExportDataInformation, ByVal retCount As Integer, ByVal userState As Object)
        If (Me.GetExportDataCountOperationCompleted Is Nothing) Then
            Me.GetExportDataCountOperationCompleted = AddressOf Me.OnGetExportDataCountOperationCompleted
        End If
        ' Both values go in the same order as the blocking call; retCount is boxed as an Integer.
        Me.InvokeAsync("GetExportDataCount", New Object() {objExportDataInfo, retCount}, Me.GetExportDataCountOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetExportDataCountOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetExportDataCountCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Count handlers read the result and any error from these arguments.
            RaiseEvent GetExportDataCountCompleted(Me, New GetExportDataCountCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/IsCustomDataSet", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function IsCustomDataSet(ByVal lDataSetID As Long) As Integer
        ' The reply is an Integer rather than a Boolean, so callers compare numbers; this proxy
        ' does not map it to True or False.
        Dim results() As Object = Me.Invoke("IsCustomDataSet", New Object() {lDataSetID})
        Return CType(results(0),Integer)
    End Function
    
    '''<remarks/>
    Public Overloads Sub IsCustomDataSetAsync(ByVal lDataSetID As Long)
        ' Starts the check with no caller token.
        Me.IsCustomDataSetAsync(lDataSetID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub IsCustomDataSetAsync(ByVal lDataSetID As Long, ByVal userState As Object)
        If (Me.IsCustomDataSetOperationCompleted Is Nothing) Then
            Me.IsCustomDataSetOperationCompleted = AddressOf Me.OnIsCustomDataSetOperationCompleted
        End If
        ' Only the data set ID is sent, and the numeric reply reaches the handler through the
        ' event.
        Me.InvokeAsync("IsCustomDataSet", New Object() {lDataSetID}, Me.IsCustomDataSetOperationCompleted, userState)
    End Sub
    
    Private Sub OnIsCustomDataSetOperationCompleted(ByVal arg As Object)
        If (Not (Me.IsCustomDataSetCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raised with whatever number the service returned.
            RaiseEvent IsCustomDataSetCompleted(Me, New IsCustomDataSetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/InsertProgramRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function InsertProgramRecord(ByVal objProgramInformation As ProgramInformation) As ProgramInformation
        ' The returned ProgramInformation is a new object deserialized from the reply, not the
        ' instance passed in, so values the service fills in show only on the return value.
        Dim results() As Object = Me.Invoke("InsertProgramRecord", New Object() {objProgramInformation})
        Return CType(results(0),ProgramInformation)
    End Function
    
    '''<remarks/>
    Public Overloads Sub InsertProgramRecordAsync(ByVal objProgramInformation As ProgramInformation)
        ' Forwards the program record with Nothing as userState.
        Me.InsertProgramRecordAsync(objProgramInformation, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub InsertProgramRecordAsync(ByVal objProgramInformation As ProgramInformation, ByVal userState As Object)
        If (Me.InsertProgramRecordOperationCompleted Is Nothing) Then
            Me.InsertProgramRecordOperationCompleted = AddressOf Me.OnInsertProgramRecordOperationCompleted
        End If
        ' The record is serialized when the call starts, and the handler receives a separate
        ' deserialized copy.
        Me.InvokeAsync("InsertProgramRecord", New Object() {objProgramInformation}, Me.InsertProgramRecordOperationCompleted, userState)
    End Sub
    
    Private Sub OnInsertProgramRecordOperationCompleted(ByVal arg As Object)
        If (Not (Me.InsertProgramRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Insert results, or the failure, reach handlers through these arguments.
            RaiseEvent InsertProgramRecordCompleted(Me, New InsertProgramRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetProgramRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetProgramRecord(ByVal uID As Long, ByVal iGroupID As Integer) As ProgramInformation()
        ' uID and iGroupID are sent as Long and Integer, and the reply is an array, so one request
        ' can return several program records.
        Dim results() As Object = Me.Invoke("GetProgramRecord", New Object() {uID, iGroupID})
        ' If results(0) is Nothing, this cast returns Nothing rather than an empty array, so
        ' callers must handle both.
        Return CType(results(0),ProgramInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetProgramRecordAsync(ByVal uID As Long, ByVal iGroupID As Integer)
        ' Starts the lookup with both identifiers and no state token.
        Me.GetProgramRecordAsync(uID, iGroupID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetProgramRecordAsync(ByVal uID As Long, ByVal iGroupID As Integer, ByVal userState As Object)
        If (Me.GetProgramRecordOperationCompleted Is Nothing) Then
            Me.GetProgramRecordOperationCompleted = AddressOf Me.OnGetProgramRecordOperationCompleted
        End If
        ' The same two identifiers are boxed in the same order as the blocking lookup.
        Me.InvokeAsync("GetProgramRecord", New Object() {uID, iGroupID}, Me.GetProgramRecordOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetProgramRecordOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetProgramRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The handler receives the array, or the error, inside the typed arguments.
            RaiseEvent GetProgramRecordCompleted(Me, New GetProgramRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/InsertDataSetupRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function InsertDataSetupRecord(ByVal objDataSetupInformation As DataSetupInformation) As DataSetupInformation
        ' Like InsertProgramRecord, the reply is a separate deserialized DataSetupInformation, so
        ' keep using the returned object after the call.
        Dim results() As Object = Me.Invoke("InsertDataSetupRecord", New Object() {objDataSetupInformation})
        Return CType(results(0),DataSetupInformation)
    End Function
    
    '''<remarks/>
    Public Overloads Sub InsertDataSetupRecordAsync(ByVal objDataSetupInformation As DataSetupInformation)
        ' Forwards the setup record with Nothing as userState.
        Me.InsertDataSetupRecordAsync(objDataSetupInformation, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub InsertDataSetupRecordAsync(ByVal objDataSetupInformation As DataSetupInformation, ByVal userState As Object)
        If (Me.InsertDataSetupRecordOperationCompleted Is Nothing) Then
            Me.InsertDataSetupRecordOperationCompleted = AddressOf Me.OnInsertDataSetupRecordOperationCompleted
        End If
        ' The argument is serialized when the call starts; the completed event later carries the
        ' service's version.
        Me.InvokeAsync("InsertDataSetupRecord", New Object() {objDataSetupInformation}, Me.InsertDataSetupRecordOperationCompleted, userState)
    End Sub
    
    Private Sub OnInsertDataSetupRecordOperationCompleted(ByVal arg As Object)
        If (Not (Me.InsertDataSetupRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Completion for the setup insert; the results are wrapped without inspecting them.
            RaiseEvent InsertDataSetupRecordCompleted(Me, New InsertDataSetupRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDataSetupRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetDataSetupRecord(ByVal uID As Long, ByVal strDataPullName As String, ByVal strDatasourceIDs As String, ByVal datasetID As Long) As DataSetupInformation()
        ' Four filters are sent in this fixed order. strDatasourceIDs travels as one string, so
        ' any joining of several IDs is up to the caller and to how the service reads it.
        Dim results() As Object = Me.Invoke("GetDataSetupRecord", New Object() {uID, strDataPullName, strDatasourceIDs, datasetID})
        ' The cast to a DataSetupInformation array passes Nothing through unchanged, so check the
        ' result before taking its length.
        Return CType(results(0),DataSetupInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetDataSetupRecordAsync(ByVal uID As Long, ByVal strDataPullName As String, ByVal strDatasourceIDs As String, ByVal datasetID As Long)
        ' Forwards all four filters with Nothing as userState, so this call can't later be singled
        ' out by a state token.
        Me.GetDataSetupRecordAsync(uID, strDataPullName, strDatasourceIDs, datasetID, Nothing)
    End Sub
    
End Class
