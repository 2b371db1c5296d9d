Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

' The generated parts of the TelvinoInterface proxy that no other file holds: the Completed
' event delegates, the EventArgs of the operations whose handlers build them, the rest of
' GetContactdropdown and the Contact type.

Partial Public Class TelvinoInterface
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

    ''' <summary>
    ''' Starts the GetContactdropdown call without blocking the caller. The outcome is not returned
    ''' here; it arrives later through the GetContactdropdownCompleted event. userState is passed
    ''' through unchanged to the completion arguments. It is also the key that CancelAsync takes to
    ''' cancel this particular pending call.
    ''' </summary>
    Public Overloads Sub GetContactdropdownAsync(ByVal iGroupID As Integer, ByVal userState As Object)
        ' The completion delegate is created the first time this method runs and then kept in the
        ' field. Later calls reuse that one delegate instance instead of building a new one for
        ' each request.
        If (Me.GetContactdropdownOperationCompleted Is Nothing) Then
            ' AddressOf binds the private handler below. Its single Object parameter matches the
            ' callback shape that InvokeAsync expects, which is why the handler has to cast its
            ' argument itself.
            Me.GetContactdropdownOperationCompleted = AddressOf Me.OnGetContactdropdownOperationCompleted
        End If
        ' The first argument names the web method, and the Object array carries its parameters in
        ' declared order. Here the array holds only iGroupID, boxed, so a group ID of 7 travels as
        ' the one-element array {7}. InvokeAsync returns at once. The handler is called later
        ' through the synchronization context captured at this point, so a UI caller gets the
        ' event back on its own thread.
        Me.InvokeAsync("GetContactdropdown", New Object() {iGroupID}, Me.GetContactdropdownOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Turns the framework's untyped completion data into a typed
    ''' GetContactdropdownCompletedEventArgs and raises the public event. It runs for every outcome
    ''' of GetContactdropdownAsync, whether the call succeeded, failed or was cancelled.
    ''' </summary>
    Private Sub OnGetContactdropdownOperationCompleted(ByVal arg As Object)
        ' GetContactdropdownCompletedEvent is the hidden field that Visual Basic creates behind
        ' the GetContactdropdownCompleted event. It is Nothing while no handler is attached. In
        ' that case nothing is built and the response is dropped, so a caller that subscribes
        ' after the call finishes gets no notification.
        If (Not (Me.GetContactdropdownCompletedEvent) Is Nothing) Then
            ' The callback argument arrives typed as Object, so it is cast back to the
            ' InvokeCompletedEventArgs supplied by the protocol layer. Any other object here would
            ' raise InvalidCastException.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results holds the values read from the SOAP response, with the return value in slot
            ' 0. Error, Cancelled and UserState are forwarded untouched, so a failure surfaces
            ' only when a subscriber reads Result, not inside this handler. The proxy instance is
            ' passed as the sender.
            RaiseEvent GetContactdropdownCompleted(Me, New GetContactdropdownCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class Contact
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetSummaryStatsReportTypeListCompletedEventHandler(ByVal sender As Object, ByVal e As GetSummaryStatsReportTypeListCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetBusinessIdExpDateCompletedEventHandler(ByVal sender As Object, ByVal e As GetBusinessIdExpDateCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetBussinesListByGroupIDCompletedEventHandler(ByVal sender As Object, ByVal e As GetBussinesListByGroupIDCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetSupplierListByGroupIDCompletedEventHandler(ByVal sender As Object, ByVal e As GetSupplierListByGroupIDCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetCustomerListByGroupIDCompletedEventHandler(ByVal sender As Object, ByVal e As GetCustomerListByGroupIDCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetProgramListByGroupIDCompletedEventHandler(ByVal sender As Object, ByVal e As GetProgramListByGroupIDCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub CheckCustomHlcSetupForDatasourceCompletedEventHandler(ByVal sender As Object, ByVal e As CheckCustomHlcSetupForDatasourceCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub UpdateHlcStdConfigCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateHlcStdConfigCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub IsStdHlcIncludedCompletedEventHandler(ByVal sender As Object, ByVal e As IsStdHlcIncludedCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub UpdateContactByGroupIDCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateContactByGroupIDCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetContactListByGroupCompletedEventHandler(ByVal sender As Object, ByVal e As GetContactListByGroupCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetSummaryReportTypeListCompletedEventHandler(ByVal sender As Object, ByVal e As GetSummaryReportTypeListCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub UpdateSummaryReportTypeCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateSummaryReportTypeCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub AddSummaryReportTypeCompletedEventHandler(ByVal sender As Object, ByVal e As AddSummaryReportTypeCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub DeactivateSummaryReportTypeCompletedEventHandler(ByVal sender As Object, ByVal e As DeactivateSummaryReportTypeCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetPrevSatelliteSessionCompletedEventHandler(ByVal sender As Object, ByVal e As GetPrevSatelliteSessionCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetAllBatchIDByDataSetIDCompletedEventHandler(ByVal sender As Object, ByVal e As GetAllBatchIDByDataSetIDCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub InsertExceptionReviewCompletedEventHandler(ByVal sender As Object, ByVal e As InsertExceptionReviewCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetResolutionListCompletedEventHandler(ByVal sender As Object, ByVal e As GetResolutionListCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetBatchIDListIncludeGlobalAndByDataSetIDCompletedEventHandler(ByVal sender As Object, ByVal e As GetBatchIDListIncludeGlobalAndByDataSetIDCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetXMLDataBySQLQueryCompletedEventHandler(ByVal sender As Object, ByVal e As GetXMLDataBySQLQueryCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetSearchDataSetupViewRecordNewCompletedEventHandler(ByVal sender As Object, ByVal e As GetSearchDataSetupViewRecordNewCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetManageMeasListCompletedEventHandler(ByVal sender As Object, ByVal e As GetManageMeasListCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub ActivateBussinesRecordCompletedEventHandler(ByVal sender As Object, ByVal e As ActivateBussinesRecordCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub ActivateCompanyRecordCompletedEventHandler(ByVal sender As Object, ByVal e As ActivateCompanyRecordCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub ActivateCustomerRecordCompletedEventHandler(ByVal sender As Object, ByVal e As ActivateCustomerRecordCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub ActivateProgramRecordCompletedEventHandler(ByVal sender As Object, ByVal e As ActivateProgramRecordCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub ActivateDataSetupRecordCompletedEventHandler(ByVal sender As Object, ByVal e As ActivateDataSetupRecordCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub DeleteNominalForDatasetCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteNominalForDatasetCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetExportDataBatchDownLoadCompletedEventHandler(ByVal sender As Object, ByVal e As GetExportDataBatchDownLoadCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub UpdateDataSourcePermForDataSourceCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateDataSourcePermForDataSourceCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetDataSetDeviceDetailInformationListCompletedEventHandler(ByVal sender As Object, ByVal e As GetDataSetDeviceDetailInformationListCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub SetDatapullSessionsCompletedEventHandler(ByVal sender As Object, ByVal e As SetDatapullSessionsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetAtransLogReportCompletedEventHandler(ByVal sender As Object, ByVal e As GetAtransLogReportCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub ActivateDatasourceRecordCompletedEventHandler(ByVal sender As Object, ByVal e As ActivateDatasourceRecordCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub ActivateTemplateRecordCompletedEventHandler(ByVal sender As Object, ByVal e As ActivateTemplateRecordCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetAuxListCompletedEventHandler(ByVal sender As Object, ByVal e As GetAuxListCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetAuxValuesCompletedEventHandler(ByVal sender As Object, ByVal e As GetAuxValuesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub SendGroupEmailCompletedEventHandler(ByVal sender As Object, ByVal e As SendGroupEmailCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetExportDataByMeasXMLCompletedEventHandler(ByVal sender As Object, ByVal e As GetExportDataByMeasXMLCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetBinCreationCompletedEventHandler(ByVal sender As Object, ByVal e As GetBinCreationCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetDPSessionFileCompletedEventHandler(ByVal sender As Object, ByVal e As GetDPSessionFileCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub IsDatasetUsedInHlcCompletedEventHandler(ByVal sender As Object, ByVal e As IsDatasetUsedInHlcCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub IsDatasetUsedInSummaryStatsCompletedEventHandler(ByVal sender As Object, ByVal e As IsDatasetUsedInSummaryStatsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub SendEmailForFileUploadCompletedEventHandler(ByVal sender As Object, ByVal e As SendEmailForFileUploadCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub SendSMSForFileUploadCompletedEventHandler(ByVal sender As Object, ByVal e As SendSMSForFileUploadCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub UploadFileToServerCompletedEventHandler(ByVal sender As Object, ByVal e As UploadFileToServerCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub ResetUserCompletedEventHandler(ByVal sender As Object, ByVal e As ResetUserCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetDataFileUploadListCompletedEventHandler(ByVal sender As Object, ByVal e As GetDataFileUploadListCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub AddDataFileUploadCompletedEventHandler(ByVal sender As Object, ByVal e As AddDataFileUploadCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub DeleteFileUploadRecordCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteFileUploadRecordCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetLicenseExpiredDateCompletedEventHandler(ByVal sender As Object, ByVal e As GetLicenseExpiredDateCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetManagementReportLastPartCompletedEventHandler(ByVal sender As Object, ByVal e As GetManagementReportLastPartCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetSubSystemReportLastPartCompletedEventHandler(ByVal sender As Object, ByVal e As GetSubSystemReportLastPartCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetDatasetReportLastPartCompletedEventHandler(ByVal sender As Object, ByVal e As GetDatasetReportLastPartCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub SendEmailDirectDataUploadCompletedEventHandler(ByVal sender As Object, ByVal e As SendEmailDirectDataUploadCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub OnDemandLastPartCompletedEventHandler(ByVal sender As Object, ByVal e As OnDemandLastPartCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub CreateGTCompletedEventHandler(ByVal sender As Object, ByVal e As CreateGTCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub AddRootIpFeaturesCompletedEventHandler(ByVal sender As Object, ByVal e As AddRootIpFeaturesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetGTListCompletedEventHandler(ByVal sender As Object, ByVal e As GetGTListCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetGTSubProgramListCompletedEventHandler(ByVal sender As Object, ByVal e As GetGTSubProgramListCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub AddSubProgramCompletedEventHandler(ByVal sender As Object, ByVal e As AddSubProgramCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetRootFeatureListCompletedEventHandler(ByVal sender As Object, ByVal e As GetRootFeatureListCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub DeleteSubFeatForGtCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteSubFeatForGtCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub FindGTSubProgFeaturesByNameCompletedEventHandler(ByVal sender As Object, ByVal e As FindGTSubProgFeaturesByNameCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub FindGTSubProgFeaturesByPosCompletedEventHandler(ByVal sender As Object, ByVal e As FindGTSubProgFeaturesByPosCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetExportDataFileNameByHeaderIdListCompletedEventHandler(ByVal sender As Object, ByVal e As GetExportDataFileNameByHeaderIdListCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub FindGTSubProgDatumFeaturesCompletedEventHandler(ByVal sender As Object, ByVal e As FindGTSubProgDatumFeaturesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetGTSubFeaturesByTypeCompletedEventHandler(ByVal sender As Object, ByVal e As GetGTSubFeaturesByTypeCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub FindAllFeatsFromDatasetCompletedEventHandler(ByVal sender As Object, ByVal e As FindAllFeatsFromDatasetCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub InsertAssociatedFeaturesCompletedEventHandler(ByVal sender As Object, ByVal e As InsertAssociatedFeaturesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub CreateGTStationCompletedEventHandler(ByVal sender As Object, ByVal e As CreateGTStationCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub CreateGTToolCompletedEventHandler(ByVal sender As Object, ByVal e As CreateGTToolCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetGTStationCompletedEventHandler(ByVal sender As Object, ByVal e As GetGTStationCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetGTToolCompletedEventHandler(ByVal sender As Object, ByVal e As GetGTToolCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub InsertProcessFeatureCompletedEventHandler(ByVal sender As Object, ByVal e As InsertProcessFeatureCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetGTProcessFeatureCompletedEventHandler(ByVal sender As Object, ByVal e As GetGTProcessFeatureCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub DeleteGTToolsCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteGTToolsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub DeleteGTProcessFeaturesCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteGTProcessFeaturesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub DeleteGTToolByIdCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteGTToolByIdCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetRootFeatureListDetailCompletedEventHandler(ByVal sender As Object, ByVal e As GetRootFeatureListDetailCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetGTSubProgFeaturesCompletedEventHandler(ByVal sender As Object, ByVal e As GetGTSubProgFeaturesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetGTToolForFeatureCompletedEventHandler(ByVal sender As Object, ByVal e As GetGTToolForFeatureCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub DeleteGTProcessFeatureByIDCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteGTProcessFeatureByIDCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub UpdateGTStationCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateGTStationCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub UpdateGTToolCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateGTToolCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub DeleteSubProgramCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteSubProgramCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub UpdateSubProgramOrderCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateSubProgramOrderCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub UpdateGTConfigCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateGTConfigCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub DeleteGTStationByIdCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteGTStationByIdCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub DeleteGTRootFeatByIdCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteGTRootFeatByIdCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetExportDataFeaturesInspecByJsnListCompletedEventHandler(ByVal sender As Object, ByVal e As GetExportDataFeaturesInspecByJsnListCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetExportDataFeaturesMeasuredByJsnListCompletedEventHandler(ByVal sender As Object, ByVal e As GetExportDataFeaturesMeasuredByJsnListCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub UpdateRootIpFeaturesCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateRootIpFeaturesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetUsersLastLoginActivityCompletedEventHandler(ByVal sender As Object, ByVal e As GetUsersLastLoginActivityCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetOrCreateBatchIDCompletedEventHandler(ByVal sender As Object, ByVal e As GetOrCreateBatchIDCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub SendBatchEmailDataSetFailCompletedEventHandler(ByVal sender As Object, ByVal e As SendBatchEmailDataSetFailCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub SendEmailDPFailureCompletedEventHandler(ByVal sender As Object, ByVal e As SendEmailDPFailureCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub IsPendingFilesCompletedEventHandler(ByVal sender As Object, ByVal e As IsPendingFilesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub AddFileUploadCompletedEventHandler(ByVal sender As Object, ByVal e As AddFileUploadCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetErrorCountBetweenIntervalCompletedEventHandler(ByVal sender As Object, ByVal e As GetErrorCountBetweenIntervalCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetLicenseNumOfTokensCompletedEventHandler(ByVal sender As Object, ByVal e As GetLicenseNumOfTokensCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub VerifyEligibleActivateUserCompletedEventHandler(ByVal sender As Object, ByVal e As VerifyEligibleActivateUserCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub ActivateUserRecordCompletedEventHandler(ByVal sender As Object, ByVal e As ActivateUserRecordCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetDeactivatedUserSetupRecordCompletedEventHandler(ByVal sender As Object, ByVal e As GetDeactivatedUserSetupRecordCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetUserSearchDeactivatedRecordCompletedEventHandler(ByVal sender As Object, ByVal e As GetUserSearchDeactivatedRecordCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetMeasureDataLastNCompletedEventHandler(ByVal sender As Object, ByVal e As GetMeasureDataLastNCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub VerifyEncryptTokenCompletedEventHandler(ByVal sender As Object, ByVal e As VerifyEncryptTokenCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub UpdateEncryptTokenCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateEncryptTokenCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub SetBusinessIDsCompletedEventHandler(ByVal sender As Object, ByVal e As SetBusinessIDsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetDataSourceListByCompanyCompletedEventHandler(ByVal sender As Object, ByVal e As GetDataSourceListByCompanyCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetDataSourceListForEmailsCompletedEventHandler(ByVal sender As Object, ByVal e As GetDataSourceListForEmailsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub VerifyEmailSubscriptionCompletedEventHandler(ByVal sender As Object, ByVal e As VerifyEmailSubscriptionCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetEmailInformationCompletedEventHandler(ByVal sender As Object, ByVal e As GetEmailInformationCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetQDMUserDetailsByUserIDCompletedEventHandler(ByVal sender As Object, ByVal e As GetQDMUserDetailsByUserIDCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub SetApFeatureClasificationCompletedEventHandler(ByVal sender As Object, ByVal e As SetApFeatureClasificationCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetApFeatureClasificationCompletedEventHandler(ByVal sender As Object, ByVal e As GetApFeatureClasificationCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetApFeatureClasificationByUserIDCompletedEventHandler(ByVal sender As Object, ByVal e As GetApFeatureClasificationByUserIDCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub DeleteApFeatureClasificationCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteApFeatureClasificationCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetApsetupParametersCompletedEventHandler(ByVal sender As Object, ByVal e As GetApsetupParametersCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub UpdateTracefieldsByDataModIDCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateTracefieldsByDataModIDCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub IncludeTracefieldByHeaderIDCompletedEventHandler(ByVal sender As Object, ByVal e As IncludeTracefieldByHeaderIDCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub SetEventToDataSetCompletedEventHandler(ByVal sender As Object, ByVal e As SetEventToDataSetCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub SetEventToPartCompletedEventHandler(ByVal sender As Object, ByVal e As SetEventToPartCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub ElapsedTimeFromLastSequenceFileUploadCompletedEventHandler(ByVal sender As Object, ByVal e As ElapsedTimeFromLastSequenceFileUploadCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetDataSetEventFlagListCompletedEventHandler(ByVal sender As Object, ByVal e As GetDataSetEventFlagListCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetPartEventFlagListCompletedEventHandler(ByVal sender As Object, ByVal e As GetPartEventFlagListCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetSmsServiceProviderListCompletedEventHandler(ByVal sender As Object, ByVal e As GetSmsServiceProviderListCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub QDMSmsCompletedEventHandler(ByVal sender As Object, ByVal e As QDMSmsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub SendSMSDPFailureCompletedEventHandler(ByVal sender As Object, ByVal e As SendSMSDPFailureCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub SendBatchSMSDataSetFailCompletedEventHandler(ByVal sender As Object, ByVal e As SendBatchSMSDataSetFailCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetMcStatusListCompletedEventHandler(ByVal sender As Object, ByVal e As GetMcStatusListCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub DeleteMcStatusCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteMcStatusCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub InActivateMcStatusCompletedEventHandler(ByVal sender As Object, ByVal e As InActivateMcStatusCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub UpdateMcStatusCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateMcStatusCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub SetMcStatusCompletedEventHandler(ByVal sender As Object, ByVal e As SetMcStatusCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetWfStageListCompletedEventHandler(ByVal sender As Object, ByVal e As GetWfStageListCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub DeleteWfStageCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteWfStageCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub InActiveWfStageCompletedEventHandler(ByVal sender As Object, ByVal e As InActiveWfStageCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub UpdateWfStageCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateWfStageCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub SetWfStageCompletedEventHandler(ByVal sender As Object, ByVal e As SetWfStageCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetWfOperationsListCompletedEventHandler(ByVal sender As Object, ByVal e As GetWfOperationsListCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub DeleteWfOperationsCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteWfOperationsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub InActiveWfOperationsCompletedEventHandler(ByVal sender As Object, ByVal e As InActiveWfOperationsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub UpdateWfOperationsCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateWfOperationsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub SetWfOperationsCompletedEventHandler(ByVal sender As Object, ByVal e As SetWfOperationsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetWfMasterListCompletedEventHandler(ByVal sender As Object, ByVal e As GetWfMasterListCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub DeleteWfMasterCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteWfMasterCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub InActiveWfMasterCompletedEventHandler(ByVal sender As Object, ByVal e As InActiveWfMasterCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub UpdateWfMasterCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateWfMasterCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub SetWfMasterCompletedEventHandler(ByVal sender As Object, ByVal e As SetWfMasterCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetMcToolInformationListCompletedEventHandler(ByVal sender As Object, ByVal e As GetMcToolInformationListCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetMcToolListCompletedEventHandler(ByVal sender As Object, ByVal e As GetMcToolListCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub InsertMcToolRecordCompletedEventHandler(ByVal sender As Object, ByVal e As InsertMcToolRecordCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub UpdateMcToolRecordCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateMcToolRecordCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub DeleteMcToolRecordCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteMcToolRecordCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub DeactiveateMcToolRecordCompletedEventHandler(ByVal sender As Object, ByVal e As DeactiveateMcToolRecordCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetMcOperatorListCompletedEventHandler(ByVal sender As Object, ByVal e As GetMcOperatorListCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub InsertMcOperatorRecordCompletedEventHandler(ByVal sender As Object, ByVal e As InsertMcOperatorRecordCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub UpdateMcOperatorRecordCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateMcOperatorRecordCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub DeleteMcOperatorRecordCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteMcOperatorRecordCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub DeactiveateMcOperatorRecordCompletedEventHandler(ByVal sender As Object, ByVal e As DeactiveateMcOperatorRecordCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetOperatorInfoFromUserIDCompletedEventHandler(ByVal sender As Object, ByVal e As GetOperatorInfoFromUserIDCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetMachineListbyLineCompletedEventHandler(ByVal sender As Object, ByVal e As GetMachineListbyLineCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetMachineStateIDCompletedEventHandler(ByVal sender As Object, ByVal e As GetMachineStateIDCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetBatchIDCompletedEventHandler(ByVal sender As Object, ByVal e As GetBatchIDCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetJobNameAndBatchIDByDataSetIDCompletedEventHandler(ByVal sender As Object, ByVal e As GetJobNameAndBatchIDByDataSetIDCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetMachineStatusReportListCompletedEventHandler(ByVal sender As Object, ByVal e As GetMachineStatusReportListCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetStateLevelsListCompletedEventHandler(ByVal sender As Object, ByVal e As GetStateLevelsListCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub InsertSatelliteStationCompletedEventHandler(ByVal sender As Object, ByVal e As InsertSatelliteStationCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub UpdateSatelliteStationEndTimeCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateSatelliteStationEndTimeCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetBatchListWithJobDetailsByJobNameCompletedEventHandler(ByVal sender As Object, ByVal e As GetBatchListWithJobDetailsByJobNameCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub SetBatchCompletedEventHandler(ByVal sender As Object, ByVal e As SetBatchCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetActiveMachineListCompletedEventHandler(ByVal sender As Object, ByVal e As GetActiveMachineListCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetActiveMcStateListByMachineIDCompletedEventHandler(ByVal sender As Object, ByVal e As GetActiveMcStateListByMachineIDCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetJobInspectionsCompletedEventHandler(ByVal sender As Object, ByVal e As GetJobInspectionsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetMachineFromDatasetCompletedEventHandler(ByVal sender As Object, ByVal e As GetMachineFromDatasetCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetJobExceptionsCompletedEventHandler(ByVal sender As Object, ByVal e As GetJobExceptionsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetPartDashBoardStatusCompletedEventHandler(ByVal sender As Object, ByVal e As GetPartDashBoardStatusCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetActiveSatelliteStationListCompletedEventHandler(ByVal sender As Object, ByVal e As GetActiveSatelliteStationListCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetAutopublishReportByApIDCompletedEventHandler(ByVal sender As Object, ByVal e As GetAutopublishReportByApIDCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub ResolveMachineExceptionCompletedEventHandler(ByVal sender As Object, ByVal e As ResolveMachineExceptionCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub InsertResolutionCompletedEventHandler(ByVal sender As Object, ByVal e As InsertResolutionCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub InsertMachineStateCompletedEventHandler(ByVal sender As Object, ByVal e As InsertMachineStateCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetSatelliteStationListCompletedEventHandler(ByVal sender As Object, ByVal e As GetSatelliteStationListCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetCustomersListByJobIDCompletedEventHandler(ByVal sender As Object, ByVal e As GetCustomersListByJobIDCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetWorkOrderForDatasetCompletedEventHandler(ByVal sender As Object, ByVal e As GetWorkOrderForDatasetCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub WorkOrderSubmitListCompletedEventHandler(ByVal sender As Object, ByVal e As WorkOrderSubmitListCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub UpdateSatelliteStationTimeCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateSatelliteStationTimeCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub CreateBatchIdAndWorkOrderCompletedEventHandler(ByVal sender As Object, ByVal e As CreateBatchIdAndWorkOrderCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub VerifyBatchByJobIDMcStateIdDataSetIDCompletedEventHandler(ByVal sender As Object, ByVal e As VerifyBatchByJobIDMcStateIdDataSetIDCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub VerifyBatchNameByDataSetIDCompletedEventHandler(ByVal sender As Object, ByVal e As VerifyBatchNameByDataSetIDCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetJobIDByJobNameCompletedEventHandler(ByVal sender As Object, ByVal e As GetJobIDByJobNameCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub UpdateTracefieldsBatchIDCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateTracefieldsBatchIDCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetBatchNameByDataSetIDCompletedEventHandler(ByVal sender As Object, ByVal e As GetBatchNameByDataSetIDCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetBatchIDByNameCompletedEventHandler(ByVal sender As Object, ByVal e As GetBatchIDByNameCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetWorkOrderSubmitForDatasetCompletedEventHandler(ByVal sender As Object, ByVal e As GetWorkOrderSubmitForDatasetCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub IsSatelliteAlreadyRunningCompletedEventHandler(ByVal sender As Object, ByVal e As IsSatelliteAlreadyRunningCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetJobHistoryCompletedEventHandler(ByVal sender As Object, ByVal e As GetJobHistoryCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetSummaryStatisticsCompletedEventHandler(ByVal sender As Object, ByVal e As GetSummaryStatisticsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub InsertSummaryDashboardSetupCompletedEventHandler(ByVal sender As Object, ByVal e As InsertSummaryDashboardSetupCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub UpdateSummaryDashboardSetupCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateSummaryDashboardSetupCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetSummaryDashboardSetupListCompletedEventHandler(ByVal sender As Object, ByVal e As GetSummaryDashboardSetupListCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetSummaryStatsReportXmlCompletedEventHandler(ByVal sender As Object, ByVal e As GetSummaryStatsReportXmlCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetMachineUtilizationXmlCompletedEventHandler(ByVal sender As Object, ByVal e As GetMachineUtilizationXmlCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetMachineShopDashboardInfoCompletedEventHandler(ByVal sender As Object, ByVal e As GetMachineShopDashboardInfoCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetExceptionDashboardCompletedEventHandler(ByVal sender As Object, ByVal e As GetExceptionDashboardCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetMachineShopReportListCompletedEventHandler(ByVal sender As Object, ByVal e As GetMachineShopReportListCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetNoOfMachinesByLineCompletedEventHandler(ByVal sender As Object, ByVal e As GetNoOfMachinesByLineCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub SkipExceptionCompletedEventHandler(ByVal sender As Object, ByVal e As SkipExceptionCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetServerTimeCompletedEventHandler(ByVal sender As Object, ByVal e As GetServerTimeCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetBatchListCompletedEventHandler(ByVal sender As Object, ByVal e As GetBatchListCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub VerifyWfOperationNameCompletedEventHandler(ByVal sender As Object, ByVal e As VerifyWfOperationNameCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetMachineListWithBuildingAndLineNameCompletedEventHandler(ByVal sender As Object, ByVal e As GetMachineListWithBuildingAndLineNameCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetMcStatusListByStateGroupIDCompletedEventHandler(ByVal sender As Object, ByVal e As GetMcStatusListByStateGroupIDCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetDataSourceListByDSNameCompletedEventHandler(ByVal sender As Object, ByVal e As GetDataSourceListByDSNameCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetResolutionTypeListCompletedEventHandler(ByVal sender As Object, ByVal e As GetResolutionTypeListCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetExportDataFileNameByJobCompletedEventHandler(ByVal sender As Object, ByVal e As GetExportDataFileNameByJobCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetEmailActivityListCompletedEventHandler(ByVal sender As Object, ByVal e As GetEmailActivityListCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetContactEmailListCompletedEventHandler(ByVal sender As Object, ByVal e As GetContactEmailListCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetEmailModuleListCompletedEventHandler(ByVal sender As Object, ByVal e As GetEmailModuleListCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetMachineStateByMachineIDCompletedEventHandler(ByVal sender As Object, ByVal e As GetMachineStateByMachineIDCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub CheckTemplateUserPermissionCompletedEventHandler(ByVal sender As Object, ByVal e As CheckTemplateUserPermissionCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub VerifyUserLevelAccessCompletedEventHandler(ByVal sender As Object, ByVal e As VerifyUserLevelAccessCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub SetActivityUserCompletedEventHandler(ByVal sender As Object, ByVal e As SetActivityUserCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetUserListFromActivityCompletedEventHandler(ByVal sender As Object, ByVal e As GetUserListFromActivityCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetActivityListInXmlReportCompletedEventHandler(ByVal sender As Object, ByVal e As GetActivityListInXmlReportCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetUserActivityReportCompletedEventHandler(ByVal sender As Object, ByVal e As GetUserActivityReportCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetUserKeyActivityReportCompletedEventHandler(ByVal sender As Object, ByVal e As GetUserKeyActivityReportCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub AutoPublishSessionLogReportCompletedEventHandler(ByVal sender As Object, ByVal e As AutoPublishSessionLogReportCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub DCSATransSessionLogReportCompletedEventHandler(ByVal sender As Object, ByVal e As DCSATransSessionLogReportCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub LogCountCompletedEventHandler(ByVal sender As Object, ByVal e As LogCountCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetAreaReportCompletedEventHandler(ByVal sender As Object, ByVal e As GetAreaReportCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetLifeCycleDataReportCompletedEventHandler(ByVal sender As Object, ByVal e As GetLifeCycleDataReportCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetInspPrgStatusInformationListCompletedEventHandler(ByVal sender As Object, ByVal e As GetInspPrgStatusInformationListCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetSelectTblInformationListCompletedEventHandler(ByVal sender As Object, ByVal e As GetSelectTblInformationListCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetAreaTblInformationListCompletedEventHandler(ByVal sender As Object, ByVal e As GetAreaTblInformationListCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetSystemAuditInformationListCompletedEventHandler(ByVal sender As Object, ByVal e As GetSystemAuditInformationListCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetSystemAuditReportListCompletedEventHandler(ByVal sender As Object, ByVal e As GetSystemAuditReportListCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub SendEMailCompletedEventHandler(ByVal sender As Object, ByVal e As SendEMailCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub QDMEMailCompletedEventHandler(ByVal sender As Object, ByVal e As QDMEMailCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetDataIntegritySPReportDetailsCompletedEventHandler(ByVal sender As Object, ByVal e As GetDataIntegritySPReportDetailsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetDataIntegrityReportDetailsCompletedEventHandler(ByVal sender As Object, ByVal e As GetDataIntegrityReportDetailsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetIDataReportPartDetailsCompletedEventHandler(ByVal sender As Object, ByVal e As GetIDataReportPartDetailsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub SetConfigActiveCompletedEventHandler(ByVal sender As Object, ByVal e As SetConfigActiveCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub DeleteConfigActiveCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteConfigActiveCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub UpdateConfigActiveCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateConfigActiveCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetConfigActiveListCompletedEventHandler(ByVal sender As Object, ByVal e As GetConfigActiveListCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub SelectedConfigLevelActiveCompletedEventHandler(ByVal sender As Object, ByVal e As SelectedConfigLevelActiveCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub SetConfigSetupCompletedEventHandler(ByVal sender As Object, ByVal e As SetConfigSetupCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub DeleteConfigSetupCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteConfigSetupCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub UpdateConfigSetupCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateConfigSetupCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetConfigSetupListCompletedEventHandler(ByVal sender As Object, ByVal e As GetConfigSetupListCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub ImportConfigSetupCompletedEventHandler(ByVal sender As Object, ByVal e As ImportConfigSetupCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub SetConfigGroupCompletedEventHandler(ByVal sender As Object, ByVal e As SetConfigGroupCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub DeleteConfigGroupCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteConfigGroupCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub UpdateConfigGroupCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateConfigGroupCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetConfigGroupListCompletedEventHandler(ByVal sender As Object, ByVal e As GetConfigGroupListCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetConfigKeyValueCompletedEventHandler(ByVal sender As Object, ByVal e As GetConfigKeyValueCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetConfigKeyDescriptionCompletedEventHandler(ByVal sender As Object, ByVal e As GetConfigKeyDescriptionCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetDBVersionCompletedEventHandler(ByVal sender As Object, ByVal e As GetDBVersionCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub UploadTemplateCompletedEventHandler(ByVal sender As Object, ByVal e As UploadTemplateCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub SetCustomDataSetCompletedEventHandler(ByVal sender As Object, ByVal e As SetCustomDataSetCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetCustomDataSetCompletedEventHandler(ByVal sender As Object, ByVal e As GetCustomDataSetCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetCustomDataSetListCompletedEventHandler(ByVal sender As Object, ByVal e As GetCustomDataSetListCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetCustomDataSetRecordByIDCompletedEventHandler(ByVal sender As Object, ByVal e As GetCustomDataSetRecordByIDCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetCustomDataSetRecordCompletedEventHandler(ByVal sender As Object, ByVal e As GetCustomDataSetRecordCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub UpdateCustomDataSetCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateCustomDataSetCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub DeleteCustomDataSetCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteCustomDataSetCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub SetDataEntryCompletedEventHandler(ByVal sender As Object, ByVal e As SetDataEntryCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub SetDataEntryByRecordCompletedEventHandler(ByVal sender As Object, ByVal e As SetDataEntryByRecordCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetPreviousMeasureActualsCompletedEventHandler(ByVal sender As Object, ByVal e As GetPreviousMeasureActualsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetDataEntryPortalCompletedEventHandler(ByVal sender As Object, ByVal e As GetDataEntryPortalCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub VerifySequenceCompletedEventHandler(ByVal sender As Object, ByVal e As VerifySequenceCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub NewSequenceCompletedEventHandler(ByVal sender As Object, ByVal e As NewSequenceCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetTelvinoRolesAndUsersCompletedEventHandler(ByVal sender As Object, ByVal e As GetTelvinoRolesAndUsersCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetTelvinoRolesByLevelIDCompletedEventHandler(ByVal sender As Object, ByVal e As GetTelvinoRolesByLevelIDCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetAllChildMenuRecordCompletedEventHandler(ByVal sender As Object, ByVal e As GetAllChildMenuRecordCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub SetChildMenuToRolesCompletedEventHandler(ByVal sender As Object, ByVal e As SetChildMenuToRolesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub SetNewRoleCompletedEventHandler(ByVal sender As Object, ByVal e As SetNewRoleCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub VerifyRoleNameCompletedEventHandler(ByVal sender As Object, ByVal e As VerifyRoleNameCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub UpdateRoleIdDcsAccessCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateRoleIdDcsAccessCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetGroupAndLevelIdsCompletedEventHandler(ByVal sender As Object, ByVal e As GetGroupAndLevelIdsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub UpdateRoleNameCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateRoleNameCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetCustomReportListCompletedEventHandler(ByVal sender As Object, ByVal e As GetCustomReportListCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub DeleteCustomReportCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteCustomReportCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub AddCustomReportCompletedEventHandler(ByVal sender As Object, ByVal e As AddCustomReportCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub UpdateCustomReportCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateCustomReportCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub SetStagingBinCreationCompletedEventHandler(ByVal sender As Object, ByVal e As SetStagingBinCreationCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub SetQDMMessagesCompletedEventHandler(ByVal sender As Object, ByVal e As SetQDMMessagesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetQDMMessagesCompletedEventHandler(ByVal sender As Object, ByVal e As GetQDMMessagesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub BinCreationCompletedEventHandler(ByVal sender As Object, ByVal e As BinCreationCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub SetServersEntryCompletedEventHandler(ByVal sender As Object, ByVal e As SetServersEntryCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub UpdateServersEntryCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateServersEntryCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub DeleteServersEntryCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteServersEntryCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub ServersListCompletedEventHandler(ByVal sender As Object, ByVal e As ServersListCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub LogServersListCompletedEventHandler(ByVal sender As Object, ByVal e As LogServersListCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub ServersListAllCompletedEventHandler(ByVal sender As Object, ByVal e As ServersListAllCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetTableNameCompletedEventHandler(ByVal sender As Object, ByVal e As GetTableNameCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetColumnNameCompletedEventHandler(ByVal sender As Object, ByVal e As GetColumnNameCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetXmlDataCompletedEventHandler(ByVal sender As Object, ByVal e As GetXmlDataCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetDataSetupRecordWithRangeCompletedEventHandler(ByVal sender As Object, ByVal e As GetDataSetupRecordWithRangeCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetAutopublishReportListWithRangeCompletedEventHandler(ByVal sender As Object, ByVal e As GetAutopublishReportListWithRangeCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetQDMMessageListCompletedEventHandler(ByVal sender As Object, ByVal e As GetQDMMessageListCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetQDMMessageByFormKeyCompletedEventHandler(ByVal sender As Object, ByVal e As GetQDMMessageByFormKeyCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub SetQDMMessageCompletedEventHandler(ByVal sender As Object, ByVal e As SetQDMMessageCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetQDMMessageByMessIDCompletedEventHandler(ByVal sender As Object, ByVal e As GetQDMMessageByMessIDCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub DeleteQDMMessageByMessIDCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteQDMMessageByMessIDCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub UpdateQDMMessageCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateQDMMessageCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetChartDataCompletedEventHandler(ByVal sender As Object, ByVal e As GetChartDataCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetRealChartDataCompletedEventHandler(ByVal sender As Object, ByVal e As GetRealChartDataCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetApLogSessionChartDataCompletedEventHandler(ByVal sender As Object, ByVal e As GetApLogSessionChartDataCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetJSNSCountByDataSetIDCompletedEventHandler(ByVal sender As Object, ByVal e As GetJSNSCountByDataSetIDCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub QDMImportDataServiceCompletedEventHandler(ByVal sender As Object, ByVal e As QDMImportDataServiceCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetQDMMessageByIDsCompletedEventHandler(ByVal sender As Object, ByVal e As GetQDMMessageByIDsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetMenuMessageByIDsCompletedEventHandler(ByVal sender As Object, ByVal e As GetMenuMessageByIDsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub DeleteBussinesRecordPermanentlyCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteBussinesRecordPermanentlyCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub SetStationMessageEMailCompletedEventHandler(ByVal sender As Object, ByVal e As SetStationMessageEMailCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub AuthenticatedUserLoginCompletedEventHandler(ByVal sender As Object, ByVal e As AuthenticatedUserLoginCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub AuthenticatedEncodedUserLoginCompletedEventHandler(ByVal sender As Object, ByVal e As AuthenticatedEncodedUserLoginCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetChartDataByTypeCompletedEventHandler(ByVal sender As Object, ByVal e As GetChartDataByTypeCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub ServerGroupListCompletedEventHandler(ByVal sender As Object, ByVal e As ServerGroupListCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub ServerGroupAllocatedListCompletedEventHandler(ByVal sender As Object, ByVal e As ServerGroupAllocatedListCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub ServerGroupSetupCompletedEventHandler(ByVal sender As Object, ByVal e As ServerGroupSetupCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub DeleteGroupServersEntryCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteGroupServersEntryCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub SetActiveUserSessionsCompletedEventHandler(ByVal sender As Object, ByVal e As SetActiveUserSessionsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub StopActiveUserSessionCompletedEventHandler(ByVal sender As Object, ByVal e As StopActiveUserSessionCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub UpdateActiveUserSessionsCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateActiveUserSessionsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetActiveUserSessionsListCompletedEventHandler(ByVal sender As Object, ByVal e As GetActiveUserSessionsListCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub DeleteActiveUserSessionsCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteActiveUserSessionsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetUserSessionsDataCompletedEventHandler(ByVal sender As Object, ByVal e As GetUserSessionsDataCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetHLCDataSetReportCompletedEventHandler(ByVal sender As Object, ByVal e As GetHLCDataSetReportCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub SetSSReportCompletedEventHandler(ByVal sender As Object, ByVal e As SetSSReportCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub HLCSummaryReportCompletedEventHandler(ByVal sender As Object, ByVal e As HLCSummaryReportCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub SendGroupEmailMsgCompletedEventHandler(ByVal sender As Object, ByVal e As SendGroupEmailMsgCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub SetStationMessageEMailXmlFormatCompletedEventHandler(ByVal sender As Object, ByVal e As SetStationMessageEMailXmlFormatCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub IsNewDataAvailableCompletedEventHandler(ByVal sender As Object, ByVal e As IsNewDataAvailableCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub SetErrorCodeCompletedEventHandler(ByVal sender As Object, ByVal e As SetErrorCodeCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GeErrorCodeListByGroupIDCompletedEventHandler(ByVal sender As Object, ByVal e As GeErrorCodeListByGroupIDCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub OnDemandHLCCompletedEventHandler(ByVal sender As Object, ByVal e As OnDemandHLCCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetHLLevel1ReportCompletedEventHandler(ByVal sender As Object, ByVal e As GetHLLevel1ReportCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetSearchByListCompletedEventHandler(ByVal sender As Object, ByVal e As GetSearchByListCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetDataSetupRecordForDirectLoadCompletedEventHandler(ByVal sender As Object, ByVal e As GetDataSetupRecordForDirectLoadCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetLanguageListCompletedEventHandler(ByVal sender As Object, ByVal e As GetLanguageListCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetUserLanguageCompletedEventHandler(ByVal sender As Object, ByVal e As GetUserLanguageCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub UpdateDcsTokenCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateDcsTokenCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub EncodeBase64CompletedEventHandler(ByVal sender As Object, ByVal e As EncodeBase64CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub DecodeBase64CompletedEventHandler(ByVal sender As Object, ByVal e As DecodeBase64CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub SetDummyTemplateCompletedEventHandler(ByVal sender As Object, ByVal e As SetDummyTemplateCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub SetEventRecordCompletedEventHandler(ByVal sender As Object, ByVal e As SetEventRecordCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub SetEventRecordListCompletedEventHandler(ByVal sender As Object, ByVal e As SetEventRecordListCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetEventTypesCompletedEventHandler(ByVal sender As Object, ByVal e As GetEventTypesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub UpdateUserRecordCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateUserRecordCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub DeleteBuRecordCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteBuRecordCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub ResetPasswordCompletedEventHandler(ByVal sender As Object, ByVal e As ResetPasswordCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetExportGenericstringCompletedEventHandler(ByVal sender As Object, ByVal e As GetExportGenericstringCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetSearchDataSetupViewRecordCompletedEventHandler(ByVal sender As Object, ByVal e As GetSearchDataSetupViewRecordCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetUserBusinessUnitsCompletedEventHandler(ByVal sender As Object, ByVal e As GetUserBusinessUnitsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetNominalInformationCompletedEventHandler(ByVal sender As Object, ByVal e As GetNominalInformationCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub UpdateFeatureNominalInformationCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateFeatureNominalInformationCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub UpdateMeasureNominalInformationCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateMeasureNominalInformationCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub AddNominalInformationCompletedEventHandler(ByVal sender As Object, ByVal e As AddNominalInformationCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetManageDataSetupListCompletedEventHandler(ByVal sender As Object, ByVal e As GetManageDataSetupListCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetManageDataTracefieldsListCompletedEventHandler(ByVal sender As Object, ByVal e As GetManageDataTracefieldsListCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetManageDataValuesListCompletedEventHandler(ByVal sender As Object, ByVal e As GetManageDataValuesListCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub DeleteManageDataValueByIDCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteManageDataValueByIDCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub UpdateManageActualValueCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateManageActualValueCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetManageDataCountCompletedEventHandler(ByVal sender As Object, ByVal e As GetManageDataCountCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub UpdateTracefieldsCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateTracefieldsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub CopyTemplatesCompletedEventHandler(ByVal sender As Object, ByVal e As CopyTemplatesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub CopyDataCompletedEventHandler(ByVal sender As Object, ByVal e As CopyDataCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetDashboardReportInfoCompletedEventHandler(ByVal sender As Object, ByVal e As GetDashboardReportInfoCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetReportTypeCompletedEventHandler(ByVal sender As Object, ByVal e As GetReportTypeCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub SetDashboardReportParametersCompletedEventHandler(ByVal sender As Object, ByVal e As SetDashboardReportParametersCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetCustomersListCompletedEventHandler(ByVal sender As Object, ByVal e As GetCustomersListCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub InsertCustomerCompletedEventHandler(ByVal sender As Object, ByVal e As InsertCustomerCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub UpdateCustomerCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateCustomerCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub DeleteCustomerRecordCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteCustomerRecordCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetCompanyListCompletedEventHandler(ByVal sender As Object, ByVal e As GetCompanyListCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub InsertCompanyCompletedEventHandler(ByVal sender As Object, ByVal e As InsertCompanyCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub UpdateCompanyCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateCompanyCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub DeleteCompanyRecordCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteCompanyRecordCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetBussinesListCompletedEventHandler(ByVal sender As Object, ByVal e As GetBussinesListCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetStatusGroupListCompletedEventHandler(ByVal sender As Object, ByVal e As GetStatusGroupListCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub InsertStatusGroupInfoCompletedEventHandler(ByVal sender As Object, ByVal e As InsertStatusGroupInfoCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub UpdateStatusGroupInfoCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateStatusGroupInfoCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub DeleteStatusGroupRecordCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteStatusGroupRecordCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub ActivateStatusGroupRecordCompletedEventHandler(ByVal sender As Object, ByVal e As ActivateStatusGroupRecordCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetMachineListCompletedEventHandler(ByVal sender As Object, ByVal e As GetMachineListCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub InsertMachineInfoCompletedEventHandler(ByVal sender As Object, ByVal e As InsertMachineInfoCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub UpdateMachineInfoCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateMachineInfoCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub DeleteMachineRecordCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteMachineRecordCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub ActivateMachineRecordCompletedEventHandler(ByVal sender As Object, ByVal e As ActivateMachineRecordCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetDeviceInspectionWorkOrderListCompletedEventHandler(ByVal sender As Object, ByVal e As GetDeviceInspectionWorkOrderListCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetDatasetStateCompletedEventHandler(ByVal sender As Object, ByVal e As GetDatasetStateCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetMcMcStateByMachineIdCompletedEventHandler(ByVal sender As Object, ByVal e As GetMcMcStateByMachineIdCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetBuildingListCompletedEventHandler(ByVal sender As Object, ByVal e As GetBuildingListCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub InsertInspectionWorkOrderCompletedEventHandler(ByVal sender As Object, ByVal e As InsertInspectionWorkOrderCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub HasDuplicateRecordCompletedEventHandler(ByVal sender As Object, ByVal e As HasDuplicateRecordCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetMachineStatusListCompletedEventHandler(ByVal sender As Object, ByVal e As GetMachineStatusListCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub InsertBuildingInfoCompletedEventHandler(ByVal sender As Object, ByVal e As InsertBuildingInfoCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub UpdateBuildingInfoCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateBuildingInfoCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub DeleteBuildingRecordCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteBuildingRecordCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub ActivateBuildingRecordCompletedEventHandler(ByVal sender As Object, ByVal e As ActivateBuildingRecordCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetLineListCompletedEventHandler(ByVal sender As Object, ByVal e As GetLineListCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub InsertLineInfoCompletedEventHandler(ByVal sender As Object, ByVal e As InsertLineInfoCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub UpdateLineInfoCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateLineInfoCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub DeleteLineRecordCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteLineRecordCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub ActivateLineRecordCompletedEventHandler(ByVal sender As Object, ByVal e As ActivateLineRecordCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetJobListCompletedEventHandler(ByVal sender As Object, ByVal e As GetJobListCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub InsertJobInfoCompletedEventHandler(ByVal sender As Object, ByVal e As InsertJobInfoCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub UpdateJobInfoCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateJobInfoCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub DeleteJobRecordCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteJobRecordCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub ActivateJobRecordCompletedEventHandler(ByVal sender As Object, ByVal e As ActivateJobRecordCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub InsertBussinesInfoCompletedEventHandler(ByVal sender As Object, ByVal e As InsertBussinesInfoCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub UpdateBussinesInfoCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateBussinesInfoCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub DeleteBussinesRecordCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteBussinesRecordCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetCurrentUserWindowsLoginValidationCompletedEventHandler(ByVal sender As Object, ByVal e As GetCurrentUserWindowsLoginValidationCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetDatasetFilterQueryInformationListCompletedEventHandler(ByVal sender As Object, ByVal e As GetDatasetFilterQueryInformationListCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetTypeOfReportInformationListCompletedEventHandler(ByVal sender As Object, ByVal e As GetTypeOfReportInformationListCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetTriggerParameterInformationListCompletedEventHandler(ByVal sender As Object, ByVal e As GetTriggerParameterInformationListCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetOutputParameterInformationListCompletedEventHandler(ByVal sender As Object, ByVal e As GetOutputParameterInformationListCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub SetAutopublishReportCompletedEventHandler(ByVal sender As Object, ByVal e As SetAutopublishReportCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub UpdateAutopublishReportCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateAutopublishReportCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub DeleteAutopublishReportInformationCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteAutopublishReportInformationCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub ActivateAutopublishReportInformationCompletedEventHandler(ByVal sender As Object, ByVal e As ActivateAutopublishReportInformationCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub VerifyLinkRecordsCompletedEventHandler(ByVal sender As Object, ByVal e As VerifyLinkRecordsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub DeleteIndependentRecordsByIDCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteIndependentRecordsByIDCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetAutopublishReportListCompletedEventHandler(ByVal sender As Object, ByVal e As GetAutopublishReportListCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub InvokeAutopublishReportCompletedEventHandler(ByVal sender As Object, ByVal e As InvokeAutopublishReportCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub InsertUserDataSourcePermRecordCompletedEventHandler(ByVal sender As Object, ByVal e As InsertUserDataSourcePermRecordCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub UpdateDataSourcePermRecordCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateDataSourcePermRecordCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub SpUpdateDataSourcePermRecordCompletedEventHandler(ByVal sender As Object, ByVal e As SpUpdateDataSourcePermRecordCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub DeleteUserIdsDSPermissionCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteUserIdsDSPermissionCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetUserDataSourceListByIDCompletedEventHandler(ByVal sender As Object, ByVal e As GetUserDataSourceListByIDCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetDataSourceAccessPermissionCompletedEventHandler(ByVal sender As Object, ByVal e As GetDataSourceAccessPermissionCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetEarliestLatestDatesCompletedEventHandler(ByVal sender As Object, ByVal e As GetEarliestLatestDatesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetSampleDatesCompletedEventHandler(ByVal sender As Object, ByVal e As GetSampleDatesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetGenericIDwithValuesCompletedEventHandler(ByVal sender As Object, ByVal e As GetGenericIDwithValuesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetLastNReportTypeCompletedEventHandler(ByVal sender As Object, ByVal e As GetLastNReportTypeCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub AddFavoritesCompletedEventHandler(ByVal sender As Object, ByVal e As AddFavoritesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub DeleteFavoritesCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteFavoritesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub ChangeEmailAlertCompletedEventHandler(ByVal sender As Object, ByVal e As ChangeEmailAlertCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetHLLevel2ReportCompletedEventHandler(ByVal sender As Object, ByVal e As GetHLLevel2ReportCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetHLLevel3ReportCompletedEventHandler(ByVal sender As Object, ByVal e As GetHLLevel3ReportCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetFavoritesListCompletedEventHandler(ByVal sender As Object, ByVal e As GetFavoritesListCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetFavoritesListTopNCompletedEventHandler(ByVal sender As Object, ByVal e As GetFavoritesListTopNCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetManagementReportListCompletedEventHandler(ByVal sender As Object, ByVal e As GetManagementReportListCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetManagementReportListByIDCompletedEventHandler(ByVal sender As Object, ByVal e As GetManagementReportListByIDCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetHighLevelReportWithPistPpPpkCompletedEventHandler(ByVal sender As Object, ByVal e As GetHighLevelReportWithPistPpPpkCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetLevelOneInformationCompletedEventHandler(ByVal sender As Object, ByVal e As GetLevelOneInformationCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetLevelOneInformationByConfigIDCompletedEventHandler(ByVal sender As Object, ByVal e As GetLevelOneInformationByConfigIDCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetHLCStatisticsCompletedEventHandler(ByVal sender As Object, ByVal e As GetHLCStatisticsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetHLCDataSourcedropdownCompletedEventHandler(ByVal sender As Object, ByVal e As GetHLCDataSourcedropdownCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetHLCLevel1DataSourcedropdownCompletedEventHandler(ByVal sender As Object, ByVal e As GetHLCLevel1DataSourcedropdownCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub InsertLevelOneInformationCompletedEventHandler(ByVal sender As Object, ByVal e As InsertLevelOneInformationCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub InsertLevelTwoInformationCompletedEventHandler(ByVal sender As Object, ByVal e As InsertLevelTwoInformationCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub UpdateLevelTwoInformationCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateLevelTwoInformationCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub DeleteHLCCongurationCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteHLCCongurationCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetConfigNameListCompletedEventHandler(ByVal sender As Object, ByVal e As GetConfigNameListCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub InsertSetupNameCompletedEventHandler(ByVal sender As Object, ByVal e As InsertSetupNameCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetSetupNameListCompletedEventHandler(ByVal sender As Object, ByVal e As GetSetupNameListCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetSetupNameListBySetupIDCompletedEventHandler(ByVal sender As Object, ByVal e As GetSetupNameListBySetupIDCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub NameUpdateAvailabilityCompletedEventHandler(ByVal sender As Object, ByVal e As NameUpdateAvailabilityCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub CleanupExpDetailCompletedEventHandler(ByVal sender As Object, ByVal e As CleanupExpDetailCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub StopStartStopCleanupServiceCompletedEventHandler(ByVal sender As Object, ByVal e As StopStartStopCleanupServiceCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetNumberOfActiveUsersCompletedEventHandler(ByVal sender As Object, ByVal e As GetNumberOfActiveUsersCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetNumberOfActiveQdmViewerUsersCompletedEventHandler(ByVal sender As Object, ByVal e As GetNumberOfActiveQdmViewerUsersCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetLegendListCompletedEventHandler(ByVal sender As Object, ByVal e As GetLegendListCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub SetLegendListParametersCompletedEventHandler(ByVal sender As Object, ByVal e As SetLegendListParametersCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetAutopublishReportInfoCompletedEventHandler(ByVal sender As Object, ByVal e As GetAutopublishReportInfoCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub VerifyAutopublishReportInfoCompletedEventHandler(ByVal sender As Object, ByVal e As VerifyAutopublishReportInfoCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetLegendListParametersCompletedEventHandler(ByVal sender As Object, ByVal e As GetLegendListParametersCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub UpdateLegendListParametersCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateLegendListParametersCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub DeleteLegendListParametersCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteLegendListParametersCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetGenericIDByNameCompletedEventHandler(ByVal sender As Object, ByVal e As GetGenericIDByNameCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub DeleteRecordByIDCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteRecordByIDCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetRecordsCountByIDCompletedEventHandler(ByVal sender As Object, ByVal e As GetRecordsCountByIDCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetGenericNameByIDCompletedEventHandler(ByVal sender As Object, ByVal e As GetGenericNameByIDCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetStatisticsValuesByUserIDCompletedEventHandler(ByVal sender As Object, ByVal e As GetStatisticsValuesByUserIDCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub SLErrorLogfileCompletedEventHandler(ByVal sender As Object, ByVal e As SLErrorLogfileCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub FindAvailableBusinessUnitsCompletedEventHandler(ByVal sender As Object, ByVal e As FindAvailableBusinessUnitsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetAccessibleDataSourceCompletedEventHandler(ByVal sender As Object, ByVal e As GetAccessibleDataSourceCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetPartInformationListCompletedEventHandler(ByVal sender As Object, ByVal e As GetPartInformationListCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetDataSetDeviceInformationListCompletedEventHandler(ByVal sender As Object, ByVal e As GetDataSetDeviceInformationListCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetNumberOfRecordsInBetweenDatesCompletedEventHandler(ByVal sender As Object, ByVal e As GetNumberOfRecordsInBetweenDatesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetExportDataCompletedEventHandler(ByVal sender As Object, ByVal e As GetExportDataCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetExportDataByJobCompletedEventHandler(ByVal sender As Object, ByVal e As GetExportDataByJobCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetExportTemplateDataByIDCompletedEventHandler(ByVal sender As Object, ByVal e As GetExportTemplateDataByIDCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetExportXMLDataInByteCompletedEventHandler(ByVal sender As Object, ByVal e As GetExportXMLDataInByteCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetExportDataFileNameCompletedEventHandler(ByVal sender As Object, ByVal e As GetExportDataFileNameCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetExportDataMeasureddateCompletedEventHandler(ByVal sender As Object, ByVal e As GetExportDataMeasureddateCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetExportDataFeaturesMeasuredCompletedEventHandler(ByVal sender As Object, ByVal e As GetExportDataFeaturesMeasuredCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetExportDataMeasurementsCompletedEventHandler(ByVal sender As Object, ByVal e As GetExportDataMeasurementsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetCustomMeasurementsCountCompletedEventHandler(ByVal sender As Object, ByVal e As GetCustomMeasurementsCountCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetExportDataFeaturesInspecCompletedEventHandler(ByVal sender As Object, ByVal e As GetExportDataFeaturesInspecCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetExportDataCountCompletedEventHandler(ByVal sender As Object, ByVal e As GetExportDataCountCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub IsCustomDataSetCompletedEventHandler(ByVal sender As Object, ByVal e As IsCustomDataSetCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub InsertProgramRecordCompletedEventHandler(ByVal sender As Object, ByVal e As InsertProgramRecordCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetProgramRecordCompletedEventHandler(ByVal sender As Object, ByVal e As GetProgramRecordCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub InsertDataSetupRecordCompletedEventHandler(ByVal sender As Object, ByVal e As InsertDataSetupRecordCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetDataSetupRecordCompletedEventHandler(ByVal sender As Object, ByVal e As GetDataSetupRecordCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetDataSetupViewRecordCompletedEventHandler(ByVal sender As Object, ByVal e As GetDataSetupViewRecordCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetDataSetupViewChildRecordCompletedEventHandler(ByVal sender As Object, ByVal e As GetDataSetupViewChildRecordCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetDataSetupViewParentRecordCompletedEventHandler(ByVal sender As Object, ByVal e As GetDataSetupViewParentRecordCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetDataSourcedropdownCompletedEventHandler(ByVal sender As Object, ByVal e As GetDataSourcedropdownCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetDataSourcedropdownFilterListCompletedEventHandler(ByVal sender As Object, ByVal e As GetDataSourcedropdownFilterListCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetDeviceInformationListCompletedEventHandler(ByVal sender As Object, ByVal e As GetDeviceInformationListCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetDeviceListCompletedEventHandler(ByVal sender As Object, ByVal e As GetDeviceListCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub InsertDeviceRecordCompletedEventHandler(ByVal sender As Object, ByVal e As InsertDeviceRecordCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub UpdateDeviceRecordCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateDeviceRecordCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub DeleteDeviceRecordCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteDeviceRecordCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetDataSetInformationListCompletedEventHandler(ByVal sender As Object, ByVal e As GetDataSetInformationListCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetTranslatorInformationListCompletedEventHandler(ByVal sender As Object, ByVal e As GetTranslatorInformationListCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub UpdateTranslatorInfoCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateTranslatorInfoCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetTranslatorInfoCompletedEventHandler(ByVal sender As Object, ByVal e As GetTranslatorInfoCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub FindTranslatorListCompletedEventHandler(ByVal sender As Object, ByVal e As FindTranslatorListCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub ActiveDeactiveDcsTranslatorCompletedEventHandler(ByVal sender As Object, ByVal e As ActiveDeactiveDcsTranslatorCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetTranslatorextInformationCompletedEventHandler(ByVal sender As Object, ByVal e As GetTranslatorextInformationCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetContactInformationListCompletedEventHandler(ByVal sender As Object, ByVal e As GetContactInformationListCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetContactUserInformationListCompletedEventHandler(ByVal sender As Object, ByVal e As GetContactUserInformationListCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetRoleIdsListCompletedEventHandler(ByVal sender As Object, ByVal e As GetRoleIdsListCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub ReassignContactUserCompletedEventHandler(ByVal sender As Object, ByVal e As ReassignContactUserCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetDataSourceRecordCompletedEventHandler(ByVal sender As Object, ByVal e As GetDataSourceRecordCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetPartRecordCompletedEventHandler(ByVal sender As Object, ByVal e As GetPartRecordCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub InsertPartRecordCompletedEventHandler(ByVal sender As Object, ByVal e As InsertPartRecordCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetDevicedropdownCompletedEventHandler(ByVal sender As Object, ByVal e As GetDevicedropdownCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetPartdropdownCompletedEventHandler(ByVal sender As Object, ByVal e As GetPartdropdownCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub InsertDatasetRecordCompletedEventHandler(ByVal sender As Object, ByVal e As InsertDatasetRecordCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub UpdateDatasetRecordCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateDatasetRecordCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub InActivateDatasetRecordCompletedEventHandler(ByVal sender As Object, ByVal e As InActivateDatasetRecordCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub ActivateDatasetRecordCompletedEventHandler(ByVal sender As Object, ByVal e As ActivateDatasetRecordCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetDataSetRecordCompletedEventHandler(ByVal sender As Object, ByVal e As GetDataSetRecordCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetDataSetRecordBySelectionsCompletedEventHandler(ByVal sender As Object, ByVal e As GetDataSetRecordBySelectionsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetDataSetRecordByIDCompletedEventHandler(ByVal sender As Object, ByVal e As GetDataSetRecordByIDCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetTemplatesCompletedEventHandler(ByVal sender As Object, ByVal e As GetTemplatesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetNonGdzTemplatesCompletedEventHandler(ByVal sender As Object, ByVal e As GetNonGdzTemplatesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetNonGdzTemplatesCompleteListCompletedEventHandler(ByVal sender As Object, ByVal e As GetNonGdzTemplatesCompleteListCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetTemplatedropdownCompletedEventHandler(ByVal sender As Object, ByVal e As GetTemplatedropdownCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetSupplierdropdownCompletedEventHandler(ByVal sender As Object, ByVal e As GetSupplierdropdownCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetCustomerdropdownCompletedEventHandler(ByVal sender As Object, ByVal e As GetCustomerdropdownCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetProgramdropdownCompletedEventHandler(ByVal sender As Object, ByVal e As GetProgramdropdownCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub InsertDatasourceRecordCompletedEventHandler(ByVal sender As Object, ByVal e As InsertDatasourceRecordCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub UpdateDatasourceRecordCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateDatasourceRecordCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub InsertTemplateRecordCompletedEventHandler(ByVal sender As Object, ByVal e As InsertTemplateRecordCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetCvsFileNameCompletedEventHandler(ByVal sender As Object, ByVal e As GetCvsFileNameCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetPdaFileNameCompletedEventHandler(ByVal sender As Object, ByVal e As GetPdaFileNameCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetXmlFileIntegratedXsltCompletedEventHandler(ByVal sender As Object, ByVal e As GetXmlFileIntegratedXsltCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetTelvinoFileNameCompletedEventHandler(ByVal sender As Object, ByVal e As GetTelvinoFileNameCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetTemplateRecordCompletedEventHandler(ByVal sender As Object, ByVal e As GetTemplateRecordCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetTemplateSharedRecordCompletedEventHandler(ByVal sender As Object, ByVal e As GetTemplateSharedRecordCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetSearchTemplateRecordCompletedEventHandler(ByVal sender As Object, ByVal e As GetSearchTemplateRecordCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetTemplateListNewCompletedEventHandler(ByVal sender As Object, ByVal e As GetTemplateListNewCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub DeleteDataSetupRecordCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteDataSetupRecordCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub DeleteTemplateRecordCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteTemplateRecordCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub DeleteTemplateVerifyByAutopublishCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteTemplateVerifyByAutopublishCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub VerifyTemplateInAPCompletedEventHandler(ByVal sender As Object, ByVal e As VerifyTemplateInAPCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetDataSetupUpdateRecordCompletedEventHandler(ByVal sender As Object, ByVal e As GetDataSetupUpdateRecordCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub UpdateDataSetupUpdateRecordCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateDataSetupUpdateRecordCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub InsertContactRecordCompletedEventHandler(ByVal sender As Object, ByVal e As InsertContactRecordCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub ImportContactsCompletedEventHandler(ByVal sender As Object, ByVal e As ImportContactsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetContactRecordCompletedEventHandler(ByVal sender As Object, ByVal e As GetContactRecordCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub DeleteContactRecordCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteContactRecordCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetContactUpdateRecordCompletedEventHandler(ByVal sender As Object, ByVal e As GetContactUpdateRecordCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub UpdateContactUpdateRecordCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateContactUpdateRecordCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetContactdropdownCompletedEventHandler(ByVal sender As Object, ByVal e As GetContactdropdownCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetRolesdropdownCompletedEventHandler(ByVal sender As Object, ByVal e As GetRolesdropdownCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetGroupdropdownCompletedEventHandler(ByVal sender As Object, ByVal e As GetGroupdropdownCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetLeveldropdownCompletedEventHandler(ByVal sender As Object, ByVal e As GetLeveldropdownCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub InsertUserRecordCompletedEventHandler(ByVal sender As Object, ByVal e As InsertUserRecordCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub InsertUserBuPerRecordCompletedEventHandler(ByVal sender As Object, ByVal e As InsertUserBuPerRecordCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetUserSetupRecordCompletedEventHandler(ByVal sender As Object, ByVal e As GetUserSetupRecordCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetUserSearchRecordCompletedEventHandler(ByVal sender As Object, ByVal e As GetUserSearchRecordCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetMasterMenuRecordCompletedEventHandler(ByVal sender As Object, ByVal e As GetMasterMenuRecordCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetMasterMenuRecordListCompletedEventHandler(ByVal sender As Object, ByVal e As GetMasterMenuRecordListCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub DuplicateUserRecordCompletedEventHandler(ByVal sender As Object, ByVal e As DuplicateUserRecordCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub ChangeUserPasswordCompletedEventHandler(ByVal sender As Object, ByVal e As ChangeUserPasswordCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetContactidRecordCompletedEventHandler(ByVal sender As Object, ByVal e As GetContactidRecordCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetChildMenuRecordCompletedEventHandler(ByVal sender As Object, ByVal e As GetChildMenuRecordCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetRoleCompletedEventHandler(ByVal sender As Object, ByVal e As GetRoleCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetLicenseCompletedEventHandler(ByVal sender As Object, ByVal e As GetLicenseCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub LicenseExpireCompletedEventHandler(ByVal sender As Object, ByVal e As LicenseExpireCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub LicenseHeartBeatCompletedEventHandler(ByVal sender As Object, ByVal e As LicenseHeartBeatCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetNoOfTokensCompletedEventHandler(ByVal sender As Object, ByVal e As GetNoOfTokensCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetNoOfTokensByGroupLevelCompletedEventHandler(ByVal sender As Object, ByVal e As GetNoOfTokensByGroupLevelCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetNoOfTokensUsedByGroupLevelCompletedEventHandler(ByVal sender As Object, ByVal e As GetNoOfTokensUsedByGroupLevelCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetLastUpdatedTokensCompletedEventHandler(ByVal sender As Object, ByVal e As GetLastUpdatedTokensCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetTemplateUpdateRecordCompletedEventHandler(ByVal sender As Object, ByVal e As GetTemplateUpdateRecordCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub UpdateTemplateUpdateRecordCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateTemplateUpdateRecordCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub UpdateDocumentReocrdCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateDocumentReocrdCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetPartUpdateRecordCompletedEventHandler(ByVal sender As Object, ByVal e As GetPartUpdateRecordCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetPartListByPartIdCompletedEventHandler(ByVal sender As Object, ByVal e As GetPartListByPartIdCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub UpdatePartRecordCompletedEventHandler(ByVal sender As Object, ByVal e As UpdatePartRecordCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetProgramUpdateRecordCompletedEventHandler(ByVal sender As Object, ByVal e As GetProgramUpdateRecordCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub UpdateProgramRecordCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateProgramRecordCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetPartSearchRecordCompletedEventHandler(ByVal sender As Object, ByVal e As GetPartSearchRecordCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetPartSearchListRecordCompletedEventHandler(ByVal sender As Object, ByVal e As GetPartSearchListRecordCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetPartSearchListRecordTopNCompletedEventHandler(ByVal sender As Object, ByVal e As GetPartSearchListRecordTopNCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetPartSearchListCountCompletedEventHandler(ByVal sender As Object, ByVal e As GetPartSearchListCountCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub InActivatePartRecordCompletedEventHandler(ByVal sender As Object, ByVal e As InActivatePartRecordCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub ActivatePartRecordCompletedEventHandler(ByVal sender As Object, ByVal e As ActivatePartRecordCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub DeleteDatasourceRecordCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteDatasourceRecordCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub DeleteProgramRecordCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteProgramRecordCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub VerifyEligibleDeleteUserCompletedEventHandler(ByVal sender As Object, ByVal e As VerifyEligibleDeleteUserCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub DeleteUserRecordCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteUserRecordCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub DuplicateTemplateRecordCompletedEventHandler(ByVal sender As Object, ByVal e As DuplicateTemplateRecordCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetUserUpdateRecordCompletedEventHandler(ByVal sender As Object, ByVal e As GetUserUpdateRecordCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Delegate Sub GetUserBusUnitUpdateRecordCompletedEventHandler(ByVal sender As Object, ByVal e As GetUserBusUnitUpdateRecordCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ActivatePartRecordCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Holds the values deserialized from the ActivatePartRecord response. Slot 0 is the method's
    ''' return value and is the only slot that Result reads.
    ''' </summary>
    Private results() As Object

    ''' <summary>
    ''' Declared Friend, so only code inside this assembly can create these arguments. Subscribers
    ''' outside the assembly only receive them through the completed event.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base class stores the error, the cancellation flag and the user state. Result relies
        ' on these to decide whether reading the value is allowed.
        MyBase.New(exception, cancelled, userState)
        ' Stores a reference to the caller's array, not a copy. Any later change to that array
        ' would show through Result.
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As PartInformation
        Get
            ' Checks before any value is read. If the call failed, the base class throws a
            ' TargetInvocationException whose inner exception is the original error. If it was
            ' cancelled, it throws InvalidOperationException. Because this comes first, a missing
            ' results array is never indexed after a failure.
            Me.RaiseExceptionIfNecessary
            ' Casts slot 0 to PartInformation. If the response carried no value, Nothing comes
            ' back. An object of any other type raises InvalidCastException. Each read of Result
            ' repeats both the check and the cast, since nothing is cached.
            Return CType(Me.results(0),PartInformation)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class DeleteDatasourceRecordCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Keeps the response values for DeleteDatasourceRecord, with the return value in slot 0. Any
    ''' other slots are stored but never exposed by this class.
    ''' </summary>
    Private results() As Object

    ''' <summary>
    ''' Only code in the same assembly can construct this. Its four parameters mirror what the
    ''' proxy's completion handler receives from the protocol layer.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Hands the error, the cancelled flag and the user state to AsyncCompletedEventArgs. This
        ' keeps the Error, Cancelled and UserState properties consistent with the check made in
        ' Result.
        MyBase.New(exception, cancelled, userState)
        ' Keeps the array by reference. When Error is set, this value may carry no usable data,
        ' which is why Result checks for failure before touching it.
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As DataSourceInformation
        Get
            ' Throws instead of returning a value whenever the call ended with an error or was
            ' cancelled. The original exception is reached through InnerException of the thrown
            ' TargetInvocationException.
            Me.RaiseExceptionIfNecessary
            ' Converts slot 0 to DataSourceInformation. This is a plain reference cast, so Nothing
            ' passes through as Nothing and a mismatched type raises InvalidCastException.
            Return CType(Me.results(0),DataSourceInformation)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class DeleteProgramRecordCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Response values for DeleteProgramRecord. Only index 0, the method's return value, is ever
    ''' read.
    ''' </summary>
    Private results() As Object

    ''' <summary>
    ''' Friend constructor, so the typed arguments can only be built inside this assembly.
    ''' Subscribers receive them ready-made through the event.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' AsyncCompletedEventArgs keeps the exception, the cancellation flag and the user state,
        ' and later uses them in the check that guards Result.
        MyBase.New(exception, cancelled, userState)
        ' Assigns the array reference itself, so this object and the producer share one array.
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As ProgramInformation
        Get
            ' Reading Result on a failed call throws a TargetInvocationException wrapping the
            ' error. Reading it on a cancelled call throws InvalidOperationException. A subscriber
            ' should test Error and Cancelled first if it wants to avoid these exceptions.
            Me.RaiseExceptionIfNecessary
            ' Returns slot 0 cast to ProgramInformation. A missing value yields Nothing, and a
            ' wrong type fails with InvalidCastException.
            Return CType(Me.results(0),ProgramInformation)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class DeleteUserRecordCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Values decoded from the DeleteUserRecord response. Slot 0 carries the return value that
    ''' Result exposes.
    ''' </summary>
    Private results() As Object

    ''' <summary>
    ''' Visible only within this assembly, so external code cannot fabricate a completion result for
    ''' this operation.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base constructor records whether the call failed or was cancelled, plus the caller's
        ' state object, before the results are stored.
        MyBase.New(exception, cancelled, userState)
        ' The array is shared, not duplicated. It is stored even when the call failed, in which
        ' case Result never reads it.
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As UserInformation
        Get
            ' Stops any read of a failed or cancelled result by throwing. A
            ' TargetInvocationException wraps the error. An InvalidOperationException reports
            ' cancellation.
            Me.RaiseExceptionIfNecessary
            ' Slot 0 is cast to UserInformation. Nothing stays Nothing, and any other type raises
            ' InvalidCastException.
            Return CType(Me.results(0),UserInformation)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class DuplicateTemplateRecordCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Holds the DuplicateTemplateRecord response values, with the Boolean return value boxed in
    ''' slot 0.
    ''' </summary>
    Private results() As Object

    ''' <summary>
    ''' Friend scope keeps creation of these arguments inside this assembly.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Error, cancellation and user state go to the base class, where Result's guard later
        ' reads them.
        MyBase.New(exception, cancelled, userState)
        ' Keeps the reference to the results array passed in. No copy is made.
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            ' A failed call throws a TargetInvocationException and a cancelled call throws
            ' InvalidOperationException. Neither case ever produces False, so a caller cannot
            ' mistake a failure for a negative answer.
            Me.RaiseExceptionIfNecessary
            ' Unboxes slot 0 to Boolean through the Visual Basic conversion rules. A Nothing value
            ' converts to False rather than raising, so an absent value reads the same as a real
            ' False. A boxed string such as "True" would also convert.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetPartListByPartIdCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Response values for GetPartListByPartId. Slot 0 holds an array of PartInformation as a
    ''' single object.
    ''' </summary>
    Private results() As Object

    ''' <summary>
    ''' Only code in this assembly can build these arguments, for delivery through the completed
    ''' event.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base class captures the error, the cancellation flag and the user state that gate
        ' access to Result.
        MyBase.New(exception, cancelled, userState)
        ' Keeps the results array by reference. The array of parts inside slot 0 is likewise
        ' shared, not cloned.
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As PartInformation()
        Get
            ' Throws rather than returning a partial list. An error is wrapped in
            ' TargetInvocationException and a cancellation raises InvalidOperationException.
            Me.RaiseExceptionIfNecessary
            ' Casts slot 0 to a PartInformation array. If slot 0 is Nothing, Result is Nothing, so
            ' a For Each over it without a check would throw NullReferenceException. An array of
            ' another element type raises InvalidCastException.
            Return CType(Me.results(0),PartInformation())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetPartSearchListCountCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Response values for GetPartSearchListCount. The count arrives boxed in slot 0.
    ''' </summary>
    Private results() As Object

    ''' <summary>
    ''' Friend constructor, so these arguments are produced only within this assembly.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The error, cancellation and state information is kept by the base class for the check in
        ' Result.
        MyBase.New(exception, cancelled, userState)
        ' Stores the shared results array without copying it.
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As Long
        Get
            ' A failed or cancelled call throws here rather than returning 0. A zero from Result
            ' therefore comes from the response itself, not from a fault.
            Me.RaiseExceptionIfNecessary
            ' Converts slot 0 to Long using Visual Basic rules. Nothing becomes 0. A boxed Double
            ' is rounded to even, so 2.5 gives 2 and 3.5 gives 4. A value outside the Long range
            ' raises OverflowException.
            Return CType(Me.results(0),Long)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetPartSearchListRecordCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Values from the GetPartSearchListRecord response. Slot 0 holds an array of
    ''' PartSearchInformation.
    ''' </summary>
    Private results() As Object

    ''' <summary>
    ''' Constructed only inside this assembly. Subscribers only receive instances through the event.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base class keeps the failure and cancellation details that Result checks on every
        ' read.
        MyBase.New(exception, cancelled, userState)
        ' Keeps the same array object that was passed in, so its contents are shared.
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As PartSearchInformation()
        Get
            ' Throws instead of returning a list when the call failed (TargetInvocationException
            ' around the error) or was cancelled (InvalidOperationException).
            Me.RaiseExceptionIfNecessary
            ' Reference cast of slot 0 to a PartSearchInformation array. A Nothing slot gives
            ' Nothing, which callers must check before iterating. An empty array passes through as
            ' an empty array.
            Return CType(Me.results(0),PartSearchInformation())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetPartSearchListRecordTopNCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Response values for GetPartSearchListRecordTopN. Like the unlimited search, slot 0 holds an
    ''' array of PartSearchInformation.
    ''' </summary>
    Private results() As Object

    ''' <summary>
    ''' Friend, so these completion arguments are built only within this assembly.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Hands the exception, the cancelled flag and the user state to the base class. UserState
        ' lets a subscriber tell overlapping TopN calls apart.
        MyBase.New(exception, cancelled, userState)
        ' Stores the array reference as given, shared with its producer.
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As PartSearchInformation()
        Get
            ' Failure and cancellation are reported by throwing here, not by returning Nothing. An
            ' absent result can therefore still mean the server returned no value.
            Me.RaiseExceptionIfNecessary
            ' Casts slot 0 to a PartSearchInformation array. The number of elements is whatever
            ' the response held, since this property neither trims nor checks the length against
            ' any requested limit.
            Return CType(Me.results(0),PartSearchInformation())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetPartSearchRecordCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Values from the GetPartSearchRecord response. Unlike the two list variants, slot 0 holds a
    ''' single PartSearchInformation.
    ''' </summary>
    Private results() As Object

    ''' <summary>
    ''' Creation is limited to this assembly through Friend scope.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base class stores the error, cancellation and user state used by Result's check.
        MyBase.New(exception, cancelled, userState)
        ' Shares the results array rather than copying it.
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As PartSearchInformation
        Get
            ' Throws a TargetInvocationException wrapping the error when the call failed, and
            ' InvalidOperationException when it was cancelled.
            Me.RaiseExceptionIfNecessary
            ' Casts slot 0 to a single PartSearchInformation. Nothing comes back as Nothing, and
            ' an array or another type raises InvalidCastException.
            Return CType(Me.results(0),PartSearchInformation)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetPartUpdateRecordCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Holds the GetPartUpdateRecord response values, with the returned PartInformation in slot 0.
    ''' </summary>
    Private results() As Object

    ''' <summary>
    ''' Friend constructor, so instances are built only in this assembly.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Error, cancellation and user state are passed to AsyncCompletedEventArgs, which exposes
        ' them as properties and uses them to guard Result.
        MyBase.New(exception, cancelled, userState)
        ' Stores the given array by reference.
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As PartInformation
        Get
            ' Raises the stored error wrapped in TargetInvocationException, or
            ' InvalidOperationException on cancellation, before any value is returned.
            Me.RaiseExceptionIfNecessary
            ' Returns slot 0 as PartInformation. A missing value is Nothing, and a mismatched type
            ' raises InvalidCastException.
            Return CType(Me.results(0),PartInformation)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetProgramUpdateRecordCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' GetProgramUpdateRecord response values. The ProgramInformation return value sits at index 0.
    ''' </summary>
    Private results() As Object

    ''' <summary>
    ''' Only this assembly can create these arguments.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base class keeps the outcome flags and the caller's state that Result consults.
        MyBase.New(exception, cancelled, userState)
        ' Keeps the array reference, shared with the code that produced it.
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As ProgramInformation
        Get
            ' Prevents a failed or cancelled call from yielding a value by throwing the matching
            ' exception first.
            Me.RaiseExceptionIfNecessary
            ' Cast of slot 0 to ProgramInformation. Nothing passes through, and other types raise
            ' InvalidCastException.
            Return CType(Me.results(0),ProgramInformation)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetTemplateUpdateRecordCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Values from the GetTemplateUpdateRecord response. Slot 0 holds the returned
    ''' TemplateInformation.
    ''' </summary>
    Private results() As Object

    ''' <summary>
    ''' Friend scope restricts construction to this assembly.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Exception, cancellation and user state go to the base class for the guard in Result.
        MyBase.New(exception, cancelled, userState)
        ' The array is kept by reference, not copied.
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As TemplateInformation
        Get
            ' Throws TargetInvocationException around the error for a failed call, and
            ' InvalidOperationException for a cancelled one.
            Me.RaiseExceptionIfNecessary
            ' Slot 0 is cast to TemplateInformation. Nothing yields Nothing, and a wrong type
            ' raises InvalidCastException.
            Return CType(Me.results(0),TemplateInformation)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetUserBusUnitUpdateRecordCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Response values for GetUserBusUnitUpdateRecord. Slot 0 holds a BusUnitPermInformation.
    ''' </summary>
    Private results() As Object

    ''' <summary>
    ''' Constructed only from within this assembly.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base class records the error, the cancellation flag and the user state that Result
        ' checks.
        MyBase.New(exception, cancelled, userState)
        ' Holds the same array instance that was passed in.
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As BusUnitPermInformation
        Get
            ' A read after a failure throws TargetInvocationException, and a read after
            ' cancellation throws InvalidOperationException. Only a successful call reaches the
            ' cast.
            Me.RaiseExceptionIfNecessary
            ' Casts slot 0 to BusUnitPermInformation. A missing value is Nothing, and another type
            ' raises InvalidCastException.
            Return CType(Me.results(0),BusUnitPermInformation)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetUserUpdateRecordCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' GetUserUpdateRecord response values. The UserInformation return value is at index 0.
    ''' </summary>
    Private results() As Object

    ''' <summary>
    ''' Friend, so only this assembly can build the arguments delivered with the completed event.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' AsyncCompletedEventArgs keeps the exception, the cancellation flag and the user state
        ' used by Result's check.
        MyBase.New(exception, cancelled, userState)
        ' Keeps the results array by reference.
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As UserInformation
        Get
            ' Reports failure or cancellation by throwing, so Result never returns a stale or
            ' partial value.
            Me.RaiseExceptionIfNecessary
            ' Slot 0 is cast to UserInformation. Nothing passes through, and other types raise
            ' InvalidCastException.
            Return CType(Me.results(0),UserInformation)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class InActivatePartRecordCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Values from the InActivatePartRecord response. Slot 0 holds the returned PartInformation.
    ''' </summary>
    Private results() As Object

    ''' <summary>
    ''' Only code in this assembly can create these arguments.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base class stores the outcome details that gate access to Result.
        MyBase.New(exception, cancelled, userState)
        ' The array reference is stored as given, with no copy made.
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As PartInformation
        Get
            ' Throws TargetInvocationException wrapping the error, or InvalidOperationException if
            ' the call was cancelled, before slot 0 is touched.
            Me.RaiseExceptionIfNecessary
            ' Casts slot 0 to PartInformation. A missing value comes back as Nothing, and a
            ' mismatched type raises InvalidCastException.
            Return CType(Me.results(0),PartInformation)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class UpdateDocumentReocrdCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Response values for UpdateDocumentReocrd. Slot 0 holds a TemplateInformation.
    ''' </summary>
    Private results() As Object

    ''' <summary>
    ''' Friend constructor, limited to this assembly.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Passes the exception, the cancelled flag and the user state to the base class for
        ' Result's guard.
        MyBase.New(exception, cancelled, userState)
        ' Shares the results array instead of copying it.
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As TemplateInformation
        Get
            ' A failed call throws TargetInvocationException and a cancelled call throws
            ' InvalidOperationException, so only a completed call reaches the cast.
            Me.RaiseExceptionIfNecessary
            ' Slot 0 is cast to TemplateInformation. Nothing gives Nothing, and any other type
            ' raises InvalidCastException.
            Return CType(Me.results(0),TemplateInformation)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class UpdatePartRecordCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Holds the UpdatePartRecord response values, with the returned PartInformation at index 0.
    ''' </summary>
    Private results() As Object

    ''' <summary>
    ''' Instances can only be created inside this assembly.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base class keeps the error, the cancellation flag and the user state checked by
        ' Result.
        MyBase.New(exception, cancelled, userState)
        ' The results array is kept by reference.
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As PartInformation
        Get
            ' Throws before reading when the call ended in error (TargetInvocationException) or
            ' was cancelled (InvalidOperationException).
            Me.RaiseExceptionIfNecessary
            ' Returns slot 0 as PartInformation. A missing value is Nothing, and a wrong type
            ' raises InvalidCastException.
            Return CType(Me.results(0),PartInformation)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class UpdateProgramRecordCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' UpdateProgramRecord response values. Slot 0 holds the returned ProgramInformation.
    ''' </summary>
    Private results() As Object

    ''' <summary>
    ''' Friend scope keeps construction within this assembly.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The exception, cancellation state and user state are recorded by the base class.
        MyBase.New(exception, cancelled, userState)
        ' Stores the array reference passed in, shared with its producer.
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As ProgramInformation
        Get
            ' A subscriber reading Result after a failure gets a TargetInvocationException
            ' wrapping the error. After a cancellation it gets InvalidOperationException.
            Me.RaiseExceptionIfNecessary
            ' Casts slot 0 to ProgramInformation. Nothing stays Nothing, and other types raise
            ' InvalidCastException.
            Return CType(Me.results(0),ProgramInformation)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class UpdateTemplateUpdateRecordCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Values from the UpdateTemplateUpdateRecord response. Slot 0 holds a TemplateInformation.
    ''' </summary>
    Private results() As Object

    ''' <summary>
    ''' Only code in this assembly can construct these arguments.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base class holds the error, the cancellation flag and the user state that Result
        ' checks first.
        MyBase.New(exception, cancelled, userState)
        ' Keeps the results array by reference without copying.
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As TemplateInformation
        Get
            ' Throws the matching exception for a failed or cancelled call, so the cast below runs
            ' only after success.
            Me.RaiseExceptionIfNecessary
            ' Slot 0 is cast to TemplateInformation. A missing value gives Nothing, and a
            ' mismatched type raises InvalidCastException.
            Return CType(Me.results(0),TemplateInformation)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class VerifyEligibleDeleteUserCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Response values for VerifyEligibleDeleteUser. The Boolean answer is boxed in slot 0.
    ''' </summary>
    Private results() As Object

    ''' <summary>
    ''' Friend constructor, so only this assembly produces these arguments.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base class records whether the call failed or was cancelled, plus the caller's state
        ' object.
        MyBase.New(exception, cancelled, userState)
        ' Stores the shared results array by reference.
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            ' Throws on failure (TargetInvocationException) or cancellation
            ' (InvalidOperationException) rather than returning False. A failed check therefore
            ' cannot be read as a negative answer.
            Me.RaiseExceptionIfNecessary
            ' Converts slot 0 to Boolean with the Visual Basic conversion rules. Nothing becomes
            ' False, so an absent value reads as not eligible. A boxed numeric 0 also gives False,
            ' and any other number gives True.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class
