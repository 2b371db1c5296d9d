Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Web.Services.WebServiceBindingAttribute(Name:="TelvinoInterfaceSoap", [Namespace]:="http://tempuri.org/")> _
Partial Public Class TelvinoInterface
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

    ''' <summary>
    ''' One callback field per server operation, 608 in all, in the same order as the 608
    ''' Completed events below. Field N pairs with event N, and both carry the operation name:
    ''' XOperationCompleted here, XCompleted below. None has an initializer, so each stays
    ''' Nothing until something assigns it.
    ''' </summary>
    Private GetSummaryStatsReportTypeListOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' Second callback. Counting GetSummaryStatsReportTypeListOperationCompleted as 1, this field
    ''' is 2, and GetBusinessIdExpDateCompleted is the second event. If a new field goes in above
    ''' this line without its event going in at the same point of the event list, every later
    ''' position moves by one and the numbered checkpoints in these comments stop matching.
    ''' </summary>
    Private GetBusinessIdExpDateOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' Positions 3 to 6 hold the ByGroupID fields for Bussines, Supplier, Customer and Program, and
    ''' events 3 to 6 follow the same order. Each is its own variable, so assigning a delegate to
    ''' one of the four leaves the other three as they were.
    ''' </summary>
    Private GetBussinesListByGroupIDOperationCompleted As System.Threading.SendOrPostCallback
    Private GetSupplierListByGroupIDOperationCompleted As System.Threading.SendOrPostCallback
    Private GetCustomerListByGroupIDOperationCompleted As System.Threading.SendOrPostCallback
    Private GetProgramListByGroupIDOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' Field 7. Every field in this list is Private, so only code written inside TelvinoInterface
    ''' can read or assign it. A class that inherits from TelvinoInterface cannot reach it, because
    ''' VB Private members are not visible to derived classes.
    ''' </summary>
    Private CheckCustomHlcSetupForDatasourceOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' UpdateHlcStdConfig at 8 and IsStdHlcIncluded at 9 are neighbours with related names but hold
    ''' separate delegates. Their events, UpdateHlcStdConfigCompleted and IsStdHlcIncludedCompleted,
    ''' are also 8th and 9th in the event list.
    ''' </summary>
    Private UpdateHlcStdConfigOperationCompleted As System.Threading.SendOrPostCallback
    Private IsStdHlcIncludedOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' Field 10. UpdateContactByGroupID and GetContactListByGroup at 11 differ in more than the
    ''' verb: the second ends in ByGroup, not ByGroupID, and its event
    ''' GetContactListByGroupCompleted uses that same shorter spelling.
    ''' </summary>
    Private UpdateContactByGroupIDOperationCompleted As System.Threading.SendOrPostCallback
    Private GetContactListByGroupOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' Field 12. GetSummaryReportTypeList is a different operation from
    ''' GetSummaryStatsReportTypeList at position 1. The word Stats is all that separates the two
    ''' field names, so search by the full name when locating either pair.
    ''' </summary>
    Private GetSummaryReportTypeListOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' Update, Add and Deactivate of the summary report type take positions 13, 14 and 15 here and
    ''' in the event list, in that order, which is not alphabetical. Sorting either list by itself
    ''' would leave the two lists out of step.
    ''' </summary>
    Private UpdateSummaryReportTypeOperationCompleted As System.Threading.SendOrPostCallback
    Private AddSummaryReportTypeOperationCompleted As System.Threading.SendOrPostCallback
    Private DeactivateSummaryReportTypeOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' Field 16. Like every field here it is declared with the full name
    ''' System.Threading.SendOrPostCallback, since none of the Imports at the top of the file brings
    ''' in System.Threading.
    ''' </summary>
    Private GetPrevSatelliteSessionOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' Field 17. Three fields pair a batch with a DataSetID in their names:
    ''' GetAllBatchIDByDataSetID here, GetBatchIDListIncludeGlobalAndByDataSetID at 20 and
    ''' GetJobNameAndBatchIDByDataSetID at 167. GetBatchNameByDataSetID at 195 and
    ''' VerifyBatchNameByDataSetID at 192 are two more, and each has its own delegate and event.
    ''' </summary>
    Private GetAllBatchIDByDataSetIDOperationCompleted As System.Threading.SendOrPostCallback
    Private InsertExceptionReviewOperationCompleted As System.Threading.SendOrPostCallback
    Private GetResolutionListOperationCompleted As System.Threading.SendOrPostCallback
    Private GetBatchIDListIncludeGlobalAndByDataSetIDOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' Field 21, the last before the commented GetSearchDataSetupViewRecordNew field at 22. Its
    ''' event, GetXMLDataBySQLQueryCompleted, is event 21, directly above
    ''' GetSearchDataSetupViewRecordNewCompleted.
    ''' </summary>
    Private GetXMLDataBySQLQueryOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' This field and GetSearchDataSetupViewRecordOperationCompleted are separate operations
    ''' with separate fields and events. A handler on one event is never raised for the other.
    ''' </summary>
    Private GetSearchDataSetupViewRecordNewOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' Field 23. A SendOrPostCallback is a delegate that takes one Object argument and returns
    ''' nothing. Any method stored here must therefore be a Sub with a single Object parameter. It
    ''' is the delegate type that SynchronizationContext.Post and Send accept.
    ''' </summary>
    Private GetManageMeasListOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' Fields 24 to 28 are the Activate operations for Bussines, Company, Customer, Program and
    ''' DataSetup records. ActivateDatasourceRecord (35), ActivateTemplateRecord (36),
    ''' ActivateStatusGroupRecord (388) and ActivateMachineRecord (393) appear well apart from them,
    ''' so Activate fields are not kept together.
    ''' </summary>
    Private ActivateBussinesRecordOperationCompleted As System.Threading.SendOrPostCallback
    Private ActivateCompanyRecordOperationCompleted As System.Threading.SendOrPostCallback
    Private ActivateCustomerRecordOperationCompleted As System.Threading.SendOrPostCallback
    Private ActivateProgramRecordOperationCompleted As System.Threading.SendOrPostCallback
    Private ActivateDataSetupRecordOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' Field 29. By name, DeleteNominalForDataset goes with the nominal operations, yet
    ''' GetNominalInformation, UpdateFeatureNominalInformation, UpdateMeasureNominalInformation and
    ''' AddNominalInformation sit at 359 to 362. A field's position says nothing about which
    ''' operations are related.
    ''' </summary>
    Private DeleteNominalForDatasetOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' Field 30, one of many export callbacks spread through the list. Others are
    ''' GetExportDataByMeasXML at 40, the JsnList pair at 92 and 93, GetExportDataFileNameByJob at
    ''' 218, and the main run from GetExportData at 487 to GetExportDataCount at 497.
    ''' </summary>
    Private GetExportDataBatchDownLoadOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' Field 31. UpdateDataSourcePermForDataSource stands apart from the permission-record group at
    ''' 431 to 434, which runs from InsertUserDataSourcePermRecord to DeleteUserIdsDSPermission. It
    ''' has its own callback and its own event.
    ''' </summary>
    Private UpdateDataSourcePermForDataSourceOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' Field 32. GetDataSetDeviceDetailInformationList and GetDataSetDeviceInformationList at 485
    ''' differ only by the word Detail. They are separate fields, each with its own event.
    ''' </summary>
    Private GetDataSetDeviceDetailInformationListOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' Field 33. The field is not ReadOnly, so code inside the class may assign it again at any
    ''' time. A field holds a single delegate reference, so the new assignment replaces the previous
    ''' one.
    ''' </summary>
    Private SetDatapullSessionsOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' Field 34. GetAtransLogReport and DCSATransSessionLogReport at 231 share part of their
    ''' spelling but are separate operations with separate callbacks.
    ''' </summary>
    Private GetAtransLogReportOperationCompleted As System.Threading.SendOrPostCallback
    Private ActivateDatasourceRecordOperationCompleted As System.Threading.SendOrPostCallback
    Private ActivateTemplateRecordOperationCompleted As System.Threading.SendOrPostCallback
    Private GetAuxListOperationCompleted As System.Threading.SendOrPostCallback
    Private GetAuxValuesOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' Field 39. SendGroupEmail and SendGroupEmailMsg at 335 are distinct operations. A delegate
    ''' set here has no bearing on SendGroupEmailMsgOperationCompleted.
    ''' </summary>
    Private SendGroupEmailOperationCompleted As System.Threading.SendOrPostCallback
    Private GetExportDataByMeasXMLOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' Field 41. There are three bin callbacks: GetBinCreation here, SetStagingBinCreation at 289
    ''' and BinCreation at 292. VB compares names without regard to case, so a new operation called
    ''' bincreation would collide with the BinCreation field and event.
    ''' </summary>
    Private GetBinCreationOperationCompleted As System.Threading.SendOrPostCallback
    Private GetDPSessionFileOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' IsDatasetUsedInHlc at 42 and IsDatasetUsedInSummaryStats at 43 ask parallel questions by
    ''' name, but each has its own field, and its event sits at the same position.
    ''' </summary>
    Private IsDatasetUsedInHlcOperationCompleted As System.Threading.SendOrPostCallback
    Private IsDatasetUsedInSummaryStatsOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' Field 45. The file-upload notifications come as an email variant and an SMS variant, at 45
    ''' and 46. In the same way, SendEmailDPFailure (98) pairs by name with SendSMSDPFailure (130),
    ''' and SendBatchEmailDataSetFail (97) with SendBatchSMSDataSetFail (131), though each of those
    ''' pairs is split across the list.
    ''' </summary>
    Private SendEmailForFileUploadOperationCompleted As System.Threading.SendOrPostCallback
    Private SendSMSForFileUploadOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' Field 47. Uploading has four separate callbacks: UploadFileToServer here, AddDataFileUpload
    ''' at 50, AddFileUpload at 100 and UploadTemplate at 262.
    ''' </summary>
    Private UploadFileToServerOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' Field 48. ResetUser, ResetPassword (355) and ChangeUserPassword (577) each keep their own
    ''' delegate and event, so work that follows one of them must be attached to that operation's
    ''' event.
    ''' </summary>
    Private ResetUserOperationCompleted As System.Threading.SendOrPostCallback
    Private GetDataFileUploadListOperationCompleted As System.Threading.SendOrPostCallback
    Private AddDataFileUploadOperationCompleted As System.Threading.SendOrPostCallback
    Private DeleteFileUploadRecordOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' Field 52. License callbacks are spread out: GetLicenseExpiredDate here,
    ''' GetLicenseNumOfTokens at 102, and GetLicense, LicenseExpire and LicenseHeartBeat at 581 to
    ''' 583.
    ''' </summary>
    Private GetLicenseExpiredDateOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' Fields 53 to 55 hold the LastPart report operations for management, subsystem and dataset.
    ''' SendEmailDirectDataUpload comes next at 56, then OnDemandLastPart at 57, and the events keep
    ''' exactly this interleaving.
    ''' </summary>
    Private GetManagementReportLastPartOperationCompleted As System.Threading.SendOrPostCallback
    Private GetSubSystemReportLastPartOperationCompleted As System.Threading.SendOrPostCallback
    Private GetDatasetReportLastPartOperationCompleted As System.Threading.SendOrPostCallback
    Private SendEmailDirectDataUploadOperationCompleted As System.Threading.SendOrPostCallback
    Private OnDemandLastPartOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' Field 58 begins a run of GT callbacks that continues, with a few others mixed in, to
    ''' DeleteGTRootFeatById at 91. CreateGT, CreateGTStation (72) and CreateGTTool (73) are three
    ''' separate operations.
    ''' </summary>
    Private CreateGTOperationCompleted As System.Threading.SendOrPostCallback
    Private AddRootIpFeaturesOperationCompleted As System.Threading.SendOrPostCallback
    Private GetGTListOperationCompleted As System.Threading.SendOrPostCallback
    Private GetGTSubProgramListOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' Field 62. GetGTSubProgramList at 61 sits just before this field. DeleteSubProgram is far off
    ''' at 87, with UpdateSubProgramOrder at 88 right after it.
    ''' </summary>
    Private AddSubProgramOperationCompleted As System.Threading.SendOrPostCallback
    Private GetRootFeatureListOperationCompleted As System.Threading.SendOrPostCallback
    Private DeleteSubFeatForGtOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' FindGTSubProgFeaturesByName at 65 and FindGTSubProgFeaturesByPos at 66 are separate lookups.
    ''' GetGTSubProgFeatures at 82, which has no suffix, is a third operation with its own field.
    ''' </summary>
    Private FindGTSubProgFeaturesByNameOperationCompleted As System.Threading.SendOrPostCallback
    Private FindGTSubProgFeaturesByPosOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' Field 67. An export operation placed between the GT feature lookups at 66 and 68, which
    ''' shows the list is not grouped by subject. To find the event paired with a field, search for
    ''' the operation name instead of scanning a topic block.
    ''' </summary>
    Private GetExportDataFileNameByHeaderIdListOperationCompleted As System.Threading.SendOrPostCallback
    Private FindGTSubProgDatumFeaturesOperationCompleted As System.Threading.SendOrPostCallback
    Private GetGTSubFeaturesByTypeOperationCompleted As System.Threading.SendOrPostCallback
    Private FindAllFeatsFromDatasetOperationCompleted As System.Threading.SendOrPostCallback
    Private InsertAssociatedFeaturesOperationCompleted As System.Threading.SendOrPostCallback
    Private CreateGTStationOperationCompleted As System.Threading.SendOrPostCallback
    Private CreateGTToolOperationCompleted As System.Threading.SendOrPostCallback
    Private GetGTStationOperationCompleted As System.Threading.SendOrPostCallback
    Private GetGTToolOperationCompleted As System.Threading.SendOrPostCallback
    Private InsertProcessFeatureOperationCompleted As System.Threading.SendOrPostCallback
    Private GetGTProcessFeatureOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' Field 78. GT tools can be deleted in two ways: DeleteGTTools here and DeleteGTToolById at
    ''' 80. Process features also have two: DeleteGTProcessFeatures at 79 and
    ''' DeleteGTProcessFeatureByID at 84. Each of the four has its own callback.
    ''' </summary>
    Private DeleteGTToolsOperationCompleted As System.Threading.SendOrPostCallback
    Private DeleteGTProcessFeaturesOperationCompleted As System.Threading.SendOrPostCallback
    Private DeleteGTToolByIdOperationCompleted As System.Threading.SendOrPostCallback
    Private GetRootFeatureListDetailOperationCompleted As System.Threading.SendOrPostCallback
    Private GetGTSubProgFeaturesOperationCompleted As System.Threading.SendOrPostCallback
    Private GetGTToolForFeatureOperationCompleted As System.Threading.SendOrPostCallback
    Private DeleteGTProcessFeatureByIDOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' UpdateGTStation at 85 and UpdateGTTool at 86 pair with CreateGTStation and CreateGTTool at
    ''' 72 and 73. Each of the four keeps a separate delegate.
    ''' </summary>
    Private UpdateGTStationOperationCompleted As System.Threading.SendOrPostCallback
    Private UpdateGTToolOperationCompleted As System.Threading.SendOrPostCallback
    Private DeleteSubProgramOperationCompleted As System.Threading.SendOrPostCallback
    Private UpdateSubProgramOrderOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' Field 89. UpdateGTConfig and UpdateHlcStdConfig at 8 both end in Config but are unrelated
    ''' fields with their own events.
    ''' </summary>
    Private UpdateGTConfigOperationCompleted As System.Threading.SendOrPostCallback
    Private DeleteGTStationByIdOperationCompleted As System.Threading.SendOrPostCallback
    Private DeleteGTRootFeatByIdOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' Fields 92 and 93 are the JsnList forms of the feature exports. GetExportDataFeaturesMeasured
    ''' (493) and GetExportDataFeaturesInspec (496) are separate operations, so a delegate set here
    ''' does not reach them.
    ''' </summary>
    Private GetExportDataFeaturesInspecByJsnListOperationCompleted As System.Threading.SendOrPostCallback
    Private GetExportDataFeaturesMeasuredByJsnListOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' Field 94. UpdateRootIpFeatures goes with AddRootIpFeatures at 59 by name. GetRootFeatureList
    ''' at 63 and GetRootFeatureListDetail at 81 are further separate callbacks.
    ''' </summary>
    Private UpdateRootIpFeaturesOperationCompleted As System.Threading.SendOrPostCallback
    Private GetUsersLastLoginActivityOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' Field 96. GetOrCreateBatchID, GetBatchID (166), GetBatchIDByName (196) and
    ''' CreateBatchIdAndWorkOrder (190) all carry a batch id in their names and are all separate
    ''' callbacks.
    ''' </summary>
    Private GetOrCreateBatchIDOperationCompleted As System.Threading.SendOrPostCallback
    Private SendBatchEmailDataSetFailOperationCompleted As System.Threading.SendOrPostCallback
    Private SendEmailDPFailureOperationCompleted As System.Threading.SendOrPostCallback
    Private IsPendingFilesOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' Field 100, the last before the checkpoint at 101. Event 100 is AddFileUploadCompleted, the
    ''' line right above the commented GetErrorCountBetweenIntervalCompleted.
    ''' </summary>
    Private AddFileUploadOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' This is field 101. It pairs with GetErrorCountBetweenIntervalCompleted, which is also
    ''' 101st in the event list. Use it as a checkpoint when keeping the two lists aligned.
    ''' </summary>
    Private GetErrorCountBetweenIntervalOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' Field 102, the first after the checkpoint. Token figures have several more callbacks near
    ''' the end: GetNoOfTokens at 584, GetNoOfTokensByGroupLevel at 585,
    ''' GetNoOfTokensUsedByGroupLevel at 586 and GetLastUpdatedTokens at 587.
    ''' </summary>
    Private GetLicenseNumOfTokensOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' Field 103. VerifyEligibleActivateUser and ActivateUserRecord (104) are two operations. They
    ''' mirror VerifyEligibleDeleteUser (604) and DeleteUserRecord (605) near the end, where the
    ''' check and the action also have separate callbacks.
    ''' </summary>
    Private VerifyEligibleActivateUserOperationCompleted As System.Threading.SendOrPostCallback
    Private ActivateUserRecordOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' GetDeactivatedUserSetupRecord (105) and GetUserSearchDeactivatedRecord (106) are separate
    ''' from GetUserSetupRecord (572) and GetUserSearchRecord (573). The word Deactivated sits in a
    ''' different place in each name.
    ''' </summary>
    Private GetDeactivatedUserSetupRecordOperationCompleted As System.Threading.SendOrPostCallback
    Private GetUserSearchDeactivatedRecordOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' Field 107. GetMeasureDataLastN and GetLastNReportType at 440 both mention LastN but hold
    ''' separate delegates.
    ''' </summary>
    Private GetMeasureDataLastNOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' VerifyEncryptToken at 108 and UpdateEncryptToken at 109 are a verify and update pair.
    ''' UpdateDcsToken at 346 is yet another token operation with its own field.
    ''' </summary>
    Private VerifyEncryptTokenOperationCompleted As System.Threading.SendOrPostCallback
    Private UpdateEncryptTokenOperationCompleted As System.Threading.SendOrPostCallback
    Private SetBusinessIDsOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' GetDataSourceListByCompany (111) and GetDataSourceListForEmails (112) are separate from
    ''' GetDataSourceListByDSName at 216, although all three start the same way.
    ''' </summary>
    Private GetDataSourceListByCompanyOperationCompleted As System.Threading.SendOrPostCallback
    Private GetDataSourceListForEmailsOperationCompleted As System.Threading.SendOrPostCallback
    Private VerifyEmailSubscriptionOperationCompleted As System.Threading.SendOrPostCallback
    Private GetEmailInformationOperationCompleted As System.Threading.SendOrPostCallback
    Private GetQDMUserDetailsByUserIDOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' Fields 116 to 119 are Set, Get, GetByUserID and Delete for ApFeatureClasification. The field
    ''' and event names keep the operation name letter for letter, so a Handles clause must use the
    ''' same spelling.
    ''' </summary>
    Private SetApFeatureClasificationOperationCompleted As System.Threading.SendOrPostCallback
    Private GetApFeatureClasificationOperationCompleted As System.Threading.SendOrPostCallback
    Private GetApFeatureClasificationByUserIDOperationCompleted As System.Threading.SendOrPostCallback
    Private DeleteApFeatureClasificationOperationCompleted As System.Threading.SendOrPostCallback
    Private GetApsetupParametersOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' Field 121. Trace-field updates have three callbacks: UpdateTracefieldsByDataModID here,
    ''' UpdateTracefieldsBatchID at 194 and UpdateTracefields at 369. IncludeTracefieldByHeaderID at
    ''' 122 uses the singular Tracefield.
    ''' </summary>
    Private UpdateTracefieldsByDataModIDOperationCompleted As System.Threading.SendOrPostCallback
    Private IncludeTracefieldByHeaderIDOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' SetEventToDataSet (123) and SetEventToPart (124) pair with GetDataSetEventFlagList (126) and
    ''' GetPartEventFlagList (127). SetEventRecord at 350 is a separate operation.
    ''' </summary>
    Private SetEventToDataSetOperationCompleted As System.Threading.SendOrPostCallback
    Private SetEventToPartOperationCompleted As System.Threading.SendOrPostCallback
    Private ElapsedTimeFromLastSequenceFileUploadOperationCompleted As System.Threading.SendOrPostCallback
    Private GetDataSetEventFlagListOperationCompleted As System.Threading.SendOrPostCallback
    Private GetPartEventFlagListOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' Field 128. QDMSms at 129 and QDMEMail at 241 are distinct operations whose callbacks are 112
    ''' places apart.
    ''' </summary>
    Private GetSmsServiceProviderListOperationCompleted As System.Threading.SendOrPostCallback
    Private QDMSmsOperationCompleted As System.Threading.SendOrPostCallback
    Private SendSMSDPFailureOperationCompleted As System.Threading.SendOrPostCallback
    Private SendBatchSMSDataSetFailOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' Fields 132 to 151 form four blocks of five: McStatus, WfStage, WfOperations and WfMaster.
    ''' Each block runs in the order get list, delete, inactivate, update, set. For example, field
    ''' 150 is UpdateWfMaster and 151 is SetWfMaster, and events 150 and 151 are
    ''' UpdateWfMasterCompleted and SetWfMasterCompleted.
    ''' </summary>
    Private GetMcStatusListOperationCompleted As System.Threading.SendOrPostCallback
    Private DeleteMcStatusOperationCompleted As System.Threading.SendOrPostCallback
    Private InActivateMcStatusOperationCompleted As System.Threading.SendOrPostCallback
    Private UpdateMcStatusOperationCompleted As System.Threading.SendOrPostCallback
    Private SetMcStatusOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' Field 137 opens the WfStage block. Its inactivate step is named InActiveWfStage, while the
    ''' McStatus block uses InActivateMcStatus. Both names are used as they stand in the matching
    ''' events.
    ''' </summary>
    Private GetWfStageListOperationCompleted As System.Threading.SendOrPostCallback
    Private DeleteWfStageOperationCompleted As System.Threading.SendOrPostCallback
    Private InActiveWfStageOperationCompleted As System.Threading.SendOrPostCallback
    Private UpdateWfStageOperationCompleted As System.Threading.SendOrPostCallback
    Private SetWfStageOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' Fields 142 to 146 are the WfOperations block. VerifyWfOperationName at 213 uses the singular
    ''' and is not part of this block.
    ''' </summary>
    Private GetWfOperationsListOperationCompleted As System.Threading.SendOrPostCallback
    Private DeleteWfOperationsOperationCompleted As System.Threading.SendOrPostCallback
    Private InActiveWfOperationsOperationCompleted As System.Threading.SendOrPostCallback
    Private UpdateWfOperationsOperationCompleted As System.Threading.SendOrPostCallback
    Private SetWfOperationsOperationCompleted As System.Threading.SendOrPostCallback
    Private GetWfMasterListOperationCompleted As System.Threading.SendOrPostCallback
    Private DeleteWfMasterOperationCompleted As System.Threading.SendOrPostCallback
    Private InActiveWfMasterOperationCompleted As System.Threading.SendOrPostCallback
    Private UpdateWfMasterOperationCompleted As System.Threading.SendOrPostCallback
    Private SetWfMasterOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' Fields 152 to 157 are the McTool callbacks and 158 to 162 the McOperator callbacks. Both
    ''' blocks end with a Deactiveate operation. GetMcToolInformationList at 152 comes before the
    ''' shorter GetMcToolList at 153.
    ''' </summary>
    Private GetMcToolInformationListOperationCompleted As System.Threading.SendOrPostCallback
    Private GetMcToolListOperationCompleted As System.Threading.SendOrPostCallback
    Private InsertMcToolRecordOperationCompleted As System.Threading.SendOrPostCallback
    Private UpdateMcToolRecordOperationCompleted As System.Threading.SendOrPostCallback
    Private DeleteMcToolRecordOperationCompleted As System.Threading.SendOrPostCallback
    Private DeactiveateMcToolRecordOperationCompleted As System.Threading.SendOrPostCallback
    Private GetMcOperatorListOperationCompleted As System.Threading.SendOrPostCallback
    Private InsertMcOperatorRecordOperationCompleted As System.Threading.SendOrPostCallback
    Private UpdateMcOperatorRecordOperationCompleted As System.Threading.SendOrPostCallback
    Private DeleteMcOperatorRecordOperationCompleted As System.Threading.SendOrPostCallback
    Private DeactiveateMcOperatorRecordOperationCompleted As System.Threading.SendOrPostCallback
    Private GetOperatorInfoFromUserIDOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' Field 164. Machine lists have several callbacks: GetMachineListbyLine here,
    ''' GetActiveMachineList at 174, GetNoOfMachinesByLine at 209,
    ''' GetMachineListWithBuildingAndLineName at 214 and GetMachineList at 389.
    ''' </summary>
    Private GetMachineListbyLineOperationCompleted As System.Threading.SendOrPostCallback
    Private GetMachineStateIDOperationCompleted As System.Threading.SendOrPostCallback
    Private GetBatchIDOperationCompleted As System.Threading.SendOrPostCallback
    Private GetJobNameAndBatchIDByDataSetIDOperationCompleted As System.Threading.SendOrPostCallback
    Private GetMachineStatusReportListOperationCompleted As System.Threading.SendOrPostCallback
    Private GetStateLevelsListOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' Field 170. Satellite-station callbacks include InsertSatelliteStation,
    ''' UpdateSatelliteStationEndTime (171), GetActiveSatelliteStationList (180),
    ''' GetSatelliteStationList (185), UpdateSatelliteStationTime (189) and
    ''' IsSatelliteAlreadyRunning (198). The two update operations differ only by the word End.
    ''' </summary>
    Private InsertSatelliteStationOperationCompleted As System.Threading.SendOrPostCallback
    Private UpdateSatelliteStationEndTimeOperationCompleted As System.Threading.SendOrPostCallback
    Private GetBatchListWithJobDetailsByJobNameOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' Field 173. SetBatch sits between GetBatchListWithJobDetailsByJobName at 172 and
    ''' GetActiveMachineList at 174. GetBatchList is at 212.
    ''' </summary>
    Private SetBatchOperationCompleted As System.Threading.SendOrPostCallback
    Private GetActiveMachineListOperationCompleted As System.Threading.SendOrPostCallback
    Private GetActiveMcStateListByMachineIDOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' GetJobInspections (176), GetMachineFromDataset (177) and GetJobExceptions (178) lie next to
    ''' one another. GetExceptionDashboard at 207 and SkipException at 210 are further exception
    ''' operations elsewhere.
    ''' </summary>
    Private GetJobInspectionsOperationCompleted As System.Threading.SendOrPostCallback
    Private GetMachineFromDatasetOperationCompleted As System.Threading.SendOrPostCallback
    Private GetJobExceptionsOperationCompleted As System.Threading.SendOrPostCallback
    Private GetPartDashBoardStatusOperationCompleted As System.Threading.SendOrPostCallback
    Private GetActiveSatelliteStationListOperationCompleted As System.Threading.SendOrPostCallback
    Private GetAutopublishReportByApIDOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' ResolveMachineException (182) and InsertResolution (183) sit next to each other.
    ''' GetResolutionList at 19 and GetResolutionTypeList at 217 are listed far from them.
    ''' </summary>
    Private ResolveMachineExceptionOperationCompleted As System.Threading.SendOrPostCallback
    Private InsertResolutionOperationCompleted As System.Threading.SendOrPostCallback
    Private InsertMachineStateOperationCompleted As System.Threading.SendOrPostCallback
    Private GetSatelliteStationListOperationCompleted As System.Threading.SendOrPostCallback
    Private GetCustomersListByJobIDOperationCompleted As System.Threading.SendOrPostCallback
    Private GetWorkOrderForDatasetOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' Field 188. WorkOrderSubmitList, GetWorkOrderForDataset (187), GetWorkOrderSubmitForDataset
    ''' (197) and InsertInspectionWorkOrder (398) are four separate work-order callbacks.
    ''' </summary>
    Private WorkOrderSubmitListOperationCompleted As System.Threading.SendOrPostCallback
    Private UpdateSatelliteStationTimeOperationCompleted As System.Threading.SendOrPostCallback
    Private CreateBatchIdAndWorkOrderOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' VerifyBatchByJobIDMcStateIdDataSetID at 191 and VerifyBatchNameByDataSetID at 192 check
    ''' batches by different keys, and each has its own event.
    ''' </summary>
    Private VerifyBatchByJobIDMcStateIdDataSetIDOperationCompleted As System.Threading.SendOrPostCallback
    Private VerifyBatchNameByDataSetIDOperationCompleted As System.Threading.SendOrPostCallback
    Private GetJobIDByJobNameOperationCompleted As System.Threading.SendOrPostCallback
    Private UpdateTracefieldsBatchIDOperationCompleted As System.Threading.SendOrPostCallback
    Private GetBatchNameByDataSetIDOperationCompleted As System.Threading.SendOrPostCallback
    Private GetBatchIDByNameOperationCompleted As System.Threading.SendOrPostCallback
    Private GetWorkOrderSubmitForDatasetOperationCompleted As System.Threading.SendOrPostCallback
    Private IsSatelliteAlreadyRunningOperationCompleted As System.Threading.SendOrPostCallback
    Private GetJobHistoryOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' Field 200, the last before the checkpoint at 201. GetSummaryStatistics is distinct from
    ''' GetHLCStatistics (453) and GetStatisticsValuesByUserID (480).
    ''' </summary>
    Private GetSummaryStatisticsOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' This is field 201. It pairs with InsertSummaryDashboardSetupCompleted, also 201st among
    ''' the events.
    ''' </summary>
    Private InsertSummaryDashboardSetupOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' UpdateSummaryDashboardSetup (202) and GetSummaryDashboardSetupList (203) follow the insert
    ''' at 201. SetDashboardReportParameters at 374 and GetDashboardReportInfo at 372 are separate
    ''' dashboard callbacks.
    ''' </summary>
    Private UpdateSummaryDashboardSetupOperationCompleted As System.Threading.SendOrPostCallback
    Private GetSummaryDashboardSetupListOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' Field 204. GetSummaryStatsReportXml shares the opening words of
    ''' GetSummaryStatsReportTypeList at position 1 but is another operation.
    ''' </summary>
    Private GetSummaryStatsReportXmlOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' GetMachineUtilizationXml (205), GetMachineShopDashboardInfo (206) and
    ''' GetMachineShopReportList (208) are separate callbacks, with GetExceptionDashboard at 207
    ''' between them.
    ''' </summary>
    Private GetMachineUtilizationXmlOperationCompleted As System.Threading.SendOrPostCallback
    Private GetMachineShopDashboardInfoOperationCompleted As System.Threading.SendOrPostCallback
    Private GetExceptionDashboardOperationCompleted As System.Threading.SendOrPostCallback
    Private GetMachineShopReportListOperationCompleted As System.Threading.SendOrPostCallback
    Private GetNoOfMachinesByLineOperationCompleted As System.Threading.SendOrPostCallback
    Private SkipExceptionOperationCompleted As System.Threading.SendOrPostCallback
    Private GetServerTimeOperationCompleted As System.Threading.SendOrPostCallback
    Private GetBatchListOperationCompleted As System.Threading.SendOrPostCallback
    Private VerifyWfOperationNameOperationCompleted As System.Threading.SendOrPostCallback
    Private GetMachineListWithBuildingAndLineNameOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' Field 215. GetMcStatusListByStateGroupID is a separate operation from GetMcStatusList at
    ''' 132, which opens the McStatus block.
    ''' </summary>
    Private GetMcStatusListByStateGroupIDOperationCompleted As System.Threading.SendOrPostCallback
    Private GetDataSourceListByDSNameOperationCompleted As System.Threading.SendOrPostCallback
    Private GetResolutionTypeListOperationCompleted As System.Threading.SendOrPostCallback
    Private GetExportDataFileNameByJobOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' GetEmailActivityList (219), GetContactEmailList (220) and GetEmailModuleList (221) are three
    ''' consecutive fields with their events in the same order.
    ''' </summary>
    Private GetEmailActivityListOperationCompleted As System.Threading.SendOrPostCallback
    Private GetContactEmailListOperationCompleted As System.Threading.SendOrPostCallback
    Private GetEmailModuleListOperationCompleted As System.Threading.SendOrPostCallback
    Private GetMachineStateByMachineIDOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' CheckTemplateUserPermission at 223 and VerifyUserLevelAccess at 224 are independent checks,
    ''' each with its own callback.
    ''' </summary>
    Private CheckTemplateUserPermissionOperationCompleted As System.Threading.SendOrPostCallback
    Private VerifyUserLevelAccessOperationCompleted As System.Threading.SendOrPostCallback
    Private SetActivityUserOperationCompleted As System.Threading.SendOrPostCallback
    Private GetUserListFromActivityOperationCompleted As System.Threading.SendOrPostCallback
    Private GetActivityListInXmlReportOperationCompleted As System.Threading.SendOrPostCallback
    Private GetUserActivityReportOperationCompleted As System.Threading.SendOrPostCallback
    Private GetUserKeyActivityReportOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' AutoPublishSessionLogReport (230), DCSATransSessionLogReport (231) and LogCount (232) are
    ''' consecutive. LogServersList at 297 is unrelated by position.
    ''' </summary>
    Private AutoPublishSessionLogReportOperationCompleted As System.Threading.SendOrPostCallback
    Private DCSATransSessionLogReportOperationCompleted As System.Threading.SendOrPostCallback
    Private LogCountOperationCompleted As System.Threading.SendOrPostCallback
    Private GetAreaReportOperationCompleted As System.Threading.SendOrPostCallback
    Private GetLifeCycleDataReportOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' GetInspPrgStatusInformationList (235), GetSelectTblInformationList (236) and
    ''' GetAreaTblInformationList (237) end in InformationList. GetAreaReport at 233 is a different
    ''' area operation.
    ''' </summary>
    Private GetInspPrgStatusInformationListOperationCompleted As System.Threading.SendOrPostCallback
    Private GetSelectTblInformationListOperationCompleted As System.Threading.SendOrPostCallback
    Private GetAreaTblInformationListOperationCompleted As System.Threading.SendOrPostCallback
    Private GetSystemAuditInformationListOperationCompleted As System.Threading.SendOrPostCallback
    Private GetSystemAuditReportListOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' SendEMail and QDMEMail have their own fields and events. The completion of one is not
    ''' reported through the other's event.
    ''' </summary>
    Private SendEMailOperationCompleted As System.Threading.SendOrPostCallback
    Private QDMEMailOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' GetDataIntegritySPReportDetails (242) and GetDataIntegrityReportDetails (243) differ only by
    ''' SP. GetIDataReportPartDetails at 244 is a third callback.
    ''' </summary>
    Private GetDataIntegritySPReportDetailsOperationCompleted As System.Threading.SendOrPostCallback
    Private GetDataIntegrityReportDetailsOperationCompleted As System.Threading.SendOrPostCallback
    Private GetIDataReportPartDetailsOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' Field 245 opens the config blocks: ConfigActive at 245 to 249, ConfigSetup at 250 to 254
    ''' with ImportConfigSetup last, and ConfigGroup at 255 to 258. These run Set, Delete, Update,
    ''' Get list, unlike the Wf blocks, which start with Get.
    ''' </summary>
    Private SetConfigActiveOperationCompleted As System.Threading.SendOrPostCallback
    Private DeleteConfigActiveOperationCompleted As System.Threading.SendOrPostCallback
    Private UpdateConfigActiveOperationCompleted As System.Threading.SendOrPostCallback
    Private GetConfigActiveListOperationCompleted As System.Threading.SendOrPostCallback
    Private SelectedConfigLevelActiveOperationCompleted As System.Threading.SendOrPostCallback
    Private SetConfigSetupOperationCompleted As System.Threading.SendOrPostCallback
    Private DeleteConfigSetupOperationCompleted As System.Threading.SendOrPostCallback
    Private UpdateConfigSetupOperationCompleted As System.Threading.SendOrPostCallback
    Private GetConfigSetupListOperationCompleted As System.Threading.SendOrPostCallback
    Private ImportConfigSetupOperationCompleted As System.Threading.SendOrPostCallback
    Private SetConfigGroupOperationCompleted As System.Threading.SendOrPostCallback
    Private DeleteConfigGroupOperationCompleted As System.Threading.SendOrPostCallback
    Private UpdateConfigGroupOperationCompleted As System.Threading.SendOrPostCallback
    Private GetConfigGroupListOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' GetConfigKeyValue (259) and GetConfigKeyDescription (260) read separate things by name.
    ''' GetConfigNameList at 460 is not part of this pair.
    ''' </summary>
    Private GetConfigKeyValueOperationCompleted As System.Threading.SendOrPostCallback
    Private GetConfigKeyDescriptionOperationCompleted As System.Threading.SendOrPostCallback
    Private GetDBVersionOperationCompleted As System.Threading.SendOrPostCallback
    Private UploadTemplateOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' Fields 263 to 269 are the CustomDataSet operations. IsCustomDataSet at 498 is a separate
    ''' callback far from this block.
    ''' </summary>
    Private SetCustomDataSetOperationCompleted As System.Threading.SendOrPostCallback
    Private GetCustomDataSetOperationCompleted As System.Threading.SendOrPostCallback
    Private GetCustomDataSetListOperationCompleted As System.Threading.SendOrPostCallback
    Private GetCustomDataSetRecordByIDOperationCompleted As System.Threading.SendOrPostCallback
    Private GetCustomDataSetRecordOperationCompleted As System.Threading.SendOrPostCallback
    Private UpdateCustomDataSetOperationCompleted As System.Threading.SendOrPostCallback
    Private DeleteCustomDataSetOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' SetDataEntry (270) and SetDataEntryByRecord (271) are two operations.
    ''' GetPreviousMeasureActuals (272) and GetDataEntryPortal (273) follow them.
    ''' </summary>
    Private SetDataEntryOperationCompleted As System.Threading.SendOrPostCallback
    Private SetDataEntryByRecordOperationCompleted As System.Threading.SendOrPostCallback
    Private GetPreviousMeasureActualsOperationCompleted As System.Threading.SendOrPostCallback
    Private GetDataEntryPortalOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' VerifySequence at 274 and NewSequence at 275 are separate operations, each with its own
    ''' completion event.
    ''' </summary>
    Private VerifySequenceOperationCompleted As System.Threading.SendOrPostCallback
    Private NewSequenceOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' GetTelvinoRolesAndUsers (276) and GetTelvinoRolesByLevelID (277) are the only role fields
    ''' carrying the Telvino word. Neither is the GetRole field at 580.
    ''' </summary>
    Private GetTelvinoRolesAndUsersOperationCompleted As System.Threading.SendOrPostCallback
    Private GetTelvinoRolesByLevelIDOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' Field 278. GetAllChildMenuRecord and GetChildMenuRecord at 579 differ by All.
    ''' SetChildMenuToRoles at 279 is a third menu callback.
    ''' </summary>
    Private GetAllChildMenuRecordOperationCompleted As System.Threading.SendOrPostCallback
    Private SetChildMenuToRolesOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' SetNewRole, VerifyRoleName, UpdateRoleIdDcsAccess, GetGroupAndLevelIds and UpdateRoleName
    ''' occupy 280 to 284, each with its own event.
    ''' </summary>
    Private SetNewRoleOperationCompleted As System.Threading.SendOrPostCallback
    Private VerifyRoleNameOperationCompleted As System.Threading.SendOrPostCallback
    Private UpdateRoleIdDcsAccessOperationCompleted As System.Threading.SendOrPostCallback
    Private GetGroupAndLevelIdsOperationCompleted As System.Threading.SendOrPostCallback
    Private UpdateRoleNameOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' Fields 285 to 288 are Get list, Delete, Add and Update for CustomReport, in that order in
    ''' both lists.
    ''' </summary>
    Private GetCustomReportListOperationCompleted As System.Threading.SendOrPostCallback
    Private DeleteCustomReportOperationCompleted As System.Threading.SendOrPostCallback
    Private AddCustomReportOperationCompleted As System.Threading.SendOrPostCallback
    Private UpdateCustomReportOperationCompleted As System.Threading.SendOrPostCallback
    Private SetStagingBinCreationOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' SetQDMMessages (290) and GetQDMMessages (291) use the plural. The singular family
    ''' SetQDMMessage, GetQDMMessageList and the rest sits at 304 to 309, so an s is all that
    ''' separates some of these field names.
    ''' </summary>
    Private SetQDMMessagesOperationCompleted As System.Threading.SendOrPostCallback
    Private GetQDMMessagesOperationCompleted As System.Threading.SendOrPostCallback
    Private BinCreationOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' Fields 293 to 298 are the server-entry callbacks. DeleteGroupServersEntry at 325 is a
    ''' different operation from DeleteServersEntry at 295.
    ''' </summary>
    Private SetServersEntryOperationCompleted As System.Threading.SendOrPostCallback
    Private UpdateServersEntryOperationCompleted As System.Threading.SendOrPostCallback
    Private DeleteServersEntryOperationCompleted As System.Threading.SendOrPostCallback
    Private ServersListOperationCompleted As System.Threading.SendOrPostCallback
    Private LogServersListOperationCompleted As System.Threading.SendOrPostCallback
    Private ServersListAllOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' GetTableName (299) and GetColumnName (300) close the run before the checkpoint at 301.
    ''' </summary>
    Private GetTableNameOperationCompleted As System.Threading.SendOrPostCallback
    Private GetColumnNameOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' This is field 301. It pairs with GetXmlDataCompleted, also 301st among the events. VB
    ''' names are case-insensitive, so GetXmlData and GetXMLDataBySQLQuery stay distinct only
    ''' because the names differ in more than letter case.
    ''' </summary>
    Private GetXmlDataOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' Field 302. GetDataSetupRecordWithRange, GetDataSetupRecordForDirectLoad (343) and
    ''' GetDataSetupRecord (502) are three operations. GetAutopublishReportListWithRange at 303
    ''' likewise differs from GetAutopublishReportList at 429.
    ''' </summary>
    Private GetDataSetupRecordWithRangeOperationCompleted As System.Threading.SendOrPostCallback
    Private GetAutopublishReportListWithRangeOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' Fields 304 to 309 are the singular QDMMessage operations. GetQDMMessageByIDs (315) and
    ''' GetMenuMessageByIDs (316) come after them, separated by chart and import callbacks.
    ''' </summary>
    Private GetQDMMessageListOperationCompleted As System.Threading.SendOrPostCallback
    Private GetQDMMessageByFormKeyOperationCompleted As System.Threading.SendOrPostCallback
    Private SetQDMMessageOperationCompleted As System.Threading.SendOrPostCallback
    Private GetQDMMessageByMessIDOperationCompleted As System.Threading.SendOrPostCallback
    Private DeleteQDMMessageByMessIDOperationCompleted As System.Threading.SendOrPostCallback
    Private UpdateQDMMessageOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' GetChartData (310), GetRealChartData (311) and GetApLogSessionChartData (312) are separate.
    ''' GetChartDataByType at 321 is another chart callback outside this run.
    ''' </summary>
    Private GetChartDataOperationCompleted As System.Threading.SendOrPostCallback
    Private GetRealChartDataOperationCompleted As System.Threading.SendOrPostCallback
    Private GetApLogSessionChartDataOperationCompleted As System.Threading.SendOrPostCallback
    Private GetJSNSCountByDataSetIDOperationCompleted As System.Threading.SendOrPostCallback
    Private QDMImportDataServiceOperationCompleted As System.Threading.SendOrPostCallback
    Private GetQDMMessageByIDsOperationCompleted As System.Threading.SendOrPostCallback
    Private GetMenuMessageByIDsOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' Field 317. DeleteBussinesRecordPermanently and DeleteBussinesRecord at 417 are distinct
    ''' operations, each with its own delegate.
    ''' </summary>
    Private DeleteBussinesRecordPermanentlyOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' Field 318. SetStationMessageEMail and SetStationMessageEMailXmlFormat at 336 are separate
    ''' fields, so a delegate set on one is not seen through the other.
    ''' </summary>
    Private SetStationMessageEMailOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' The two login operations each have their own callback and event. A subscriber must
    ''' attach to the event of the login it actually calls.
    ''' </summary>
    Private AuthenticatedUserLoginOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' Field 320. GetCurrentUserWindowsLoginValidation at 418 is a third login-related callback
    ''' besides the two login fields at 319 and 320.
    ''' </summary>
    Private AuthenticatedEncodedUserLoginOperationCompleted As System.Threading.SendOrPostCallback
    Private GetChartDataByTypeOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' ServerGroupList (322), ServerGroupAllocatedList (323), ServerGroupSetup (324) and
    ''' DeleteGroupServersEntry (325) are consecutive.
    ''' </summary>
    Private ServerGroupListOperationCompleted As System.Threading.SendOrPostCallback
    Private ServerGroupAllocatedListOperationCompleted As System.Threading.SendOrPostCallback
    Private ServerGroupSetupOperationCompleted As System.Threading.SendOrPostCallback
    Private DeleteGroupServersEntryOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' Fields 326 to 330 are Set, Stop, Update, Get list and Delete for active user sessions.
    ''' GetUserSessionsData at 331 follows as a separate operation.
    ''' </summary>
    Private SetActiveUserSessionsOperationCompleted As System.Threading.SendOrPostCallback
    Private StopActiveUserSessionOperationCompleted As System.Threading.SendOrPostCallback
    Private UpdateActiveUserSessionsOperationCompleted As System.Threading.SendOrPostCallback
    Private GetActiveUserSessionsListOperationCompleted As System.Threading.SendOrPostCallback
    Private DeleteActiveUserSessionsOperationCompleted As System.Threading.SendOrPostCallback
    Private GetUserSessionsDataOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' GetHLCDataSetReport (332), SetSSReport (333) and HLCSummaryReport (334) each have a separate
    ''' field. OnDemandHLC at 340 is another HLC callback.
    ''' </summary>
    Private GetHLCDataSetReportOperationCompleted As System.Threading.SendOrPostCallback
    Private SetSSReportOperationCompleted As System.Threading.SendOrPostCallback
    Private HLCSummaryReportOperationCompleted As System.Threading.SendOrPostCallback
    Private SendGroupEmailMsgOperationCompleted As System.Threading.SendOrPostCallback
    Private SetStationMessageEMailXmlFormatOperationCompleted As System.Threading.SendOrPostCallback
    Private IsNewDataAvailableOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' SetErrorCode at 338 and GeErrorCodeListByGroupID at 339 are a pair. The second name is used
    ''' as it stands in both its field and its event.
    ''' </summary>
    Private SetErrorCodeOperationCompleted As System.Threading.SendOrPostCallback
    Private GeErrorCodeListByGroupIDOperationCompleted As System.Threading.SendOrPostCallback
    Private OnDemandHLCOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' Field 341. GetHLLevel1Report is separate from GetHLLevel2Report and GetHLLevel3Report at 444
    ''' and 445.
    ''' </summary>
    Private GetHLLevel1ReportOperationCompleted As System.Threading.SendOrPostCallback
    Private GetSearchByListOperationCompleted As System.Threading.SendOrPostCallback
    Private GetDataSetupRecordForDirectLoadOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' GetLanguageList (344) and GetUserLanguage (345) have separate callbacks.
    ''' </summary>
    Private GetLanguageListOperationCompleted As System.Threading.SendOrPostCallback
    Private GetUserLanguageOperationCompleted As System.Threading.SendOrPostCallback
    Private UpdateDcsTokenOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' EncodeBase64 (347) and DecodeBase64 (348) are separate operations, each with its own
    ''' delegate and event.
    ''' </summary>
    Private EncodeBase64OperationCompleted As System.Threading.SendOrPostCallback
    Private DecodeBase64OperationCompleted As System.Threading.SendOrPostCallback
    Private SetDummyTemplateOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' SetEventRecord (350) and SetEventRecordList (351) differ by List. GetEventTypes follows at
    ''' 352.
    ''' </summary>
    Private SetEventRecordOperationCompleted As System.Threading.SendOrPostCallback
    Private SetEventRecordListOperationCompleted As System.Threading.SendOrPostCallback
    Private GetEventTypesOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' Field 353. UpdateUserRecord, InsertUserRecord (570) and DeleteUserRecord (605) are far apart
    ''' in the list.
    ''' </summary>
    Private UpdateUserRecordOperationCompleted As System.Threading.SendOrPostCallback
    Private DeleteBuRecordOperationCompleted As System.Threading.SendOrPostCallback
    Private ResetPasswordOperationCompleted As System.Threading.SendOrPostCallback
    Private GetExportGenericstringOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' Field 357. Counting from the start, this is 335 places after its New counterpart at 22.
    ''' </summary>
    Private GetSearchDataSetupViewRecordOperationCompleted As System.Threading.SendOrPostCallback
    Private GetUserBusinessUnitsOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' Fields 359 to 362 are the nominal-information callbacks: get, update for feature, update for
    ''' measure, and add.
    ''' </summary>
    Private GetNominalInformationOperationCompleted As System.Threading.SendOrPostCallback
    Private UpdateFeatureNominalInformationOperationCompleted As System.Threading.SendOrPostCallback
    Private UpdateMeasureNominalInformationOperationCompleted As System.Threading.SendOrPostCallback
    Private AddNominalInformationOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' Fields 363 to 368 are the ManageData callbacks: setup list, trace-field list, values list,
    ''' delete value by ID, update actual value and count.
    ''' </summary>
    Private GetManageDataSetupListOperationCompleted As System.Threading.SendOrPostCallback
    Private GetManageDataTracefieldsListOperationCompleted As System.Threading.SendOrPostCallback
    Private GetManageDataValuesListOperationCompleted As System.Threading.SendOrPostCallback
    Private DeleteManageDataValueByIDOperationCompleted As System.Threading.SendOrPostCallback
    Private UpdateManageActualValueOperationCompleted As System.Threading.SendOrPostCallback
    Private GetManageDataCountOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' Field 369. UpdateTracefields without a suffix is separate from UpdateTracefieldsByDataModID
    ''' (121) and UpdateTracefieldsBatchID (194).
    ''' </summary>
    Private UpdateTracefieldsOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' CopyTemplates (370) and CopyData (371) are adjacent but independent callbacks.
    ''' </summary>
    Private CopyTemplatesOperationCompleted As System.Threading.SendOrPostCallback
    Private CopyDataOperationCompleted As System.Threading.SendOrPostCallback
    Private GetDashboardReportInfoOperationCompleted As System.Threading.SendOrPostCallback
    Private GetReportTypeOperationCompleted As System.Threading.SendOrPostCallback
    Private SetDashboardReportParametersOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' Fields 375 to 378 are the customer list, insert, update and delete. GetCustomersListByJobID
    ''' (186) and GetCustomerListByGroupID (5) are separate, and the second spells Customer without
    ''' an s.
    ''' </summary>
    Private GetCustomersListOperationCompleted As System.Threading.SendOrPostCallback
    Private InsertCustomerOperationCompleted As System.Threading.SendOrPostCallback
    Private UpdateCustomerOperationCompleted As System.Threading.SendOrPostCallback
    Private DeleteCustomerRecordOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' Fields 379 to 382 are the company list, insert, update and delete record, with the same
    ''' shape as the customer block just above.
    ''' </summary>
    Private GetCompanyListOperationCompleted As System.Threading.SendOrPostCallback
    Private InsertCompanyOperationCompleted As System.Threading.SendOrPostCallback
    Private UpdateCompanyOperationCompleted As System.Threading.SendOrPostCallback
    Private DeleteCompanyRecordOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' Field 383. GetBussinesList without a suffix is separate from GetBussinesListByGroupID at 3.
    ''' </summary>
    Private GetBussinesListOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' Fields 384 to 388 are the StatusGroup list, insert, update, delete and activate. Fields 389
    ''' to 393 repeat that shape for machines.
    ''' </summary>
    Private GetStatusGroupListOperationCompleted As System.Threading.SendOrPostCallback
    Private InsertStatusGroupInfoOperationCompleted As System.Threading.SendOrPostCallback
    Private UpdateStatusGroupInfoOperationCompleted As System.Threading.SendOrPostCallback
    Private DeleteStatusGroupRecordOperationCompleted As System.Threading.SendOrPostCallback
    Private ActivateStatusGroupRecordOperationCompleted As System.Threading.SendOrPostCallback
    Private GetMachineListOperationCompleted As System.Threading.SendOrPostCallback
    Private InsertMachineInfoOperationCompleted As System.Threading.SendOrPostCallback
    Private UpdateMachineInfoOperationCompleted As System.Threading.SendOrPostCallback
    Private DeleteMachineRecordOperationCompleted As System.Threading.SendOrPostCallback
    Private ActivateMachineRecordOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' GetDeviceInspectionWorkOrderList (394), GetDatasetState (395) and GetMcMcStateByMachineId
    ''' (396) are consecutive. GetMachineStateByMachineID (222) and GetActiveMcStateListByMachineID
    ''' (175) are other machine-state callbacks.
    ''' </summary>
    Private GetDeviceInspectionWorkOrderListOperationCompleted As System.Threading.SendOrPostCallback
    Private GetDatasetStateOperationCompleted As System.Threading.SendOrPostCallback
    Private GetMcMcStateByMachineIdOperationCompleted As System.Threading.SendOrPostCallback
    Private GetBuildingListOperationCompleted As System.Threading.SendOrPostCallback
    Private InsertInspectionWorkOrderOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' Field 399. HasDuplicateRecord is separate from DuplicateUserRecord (576) and
    ''' DuplicateTemplateRecord (606).
    ''' </summary>
    Private HasDuplicateRecordOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' Field 400, the last before the checkpoint at 401. GetMachineStatusList differs from
    ''' GetMachineStatusReportList at 168 by the word Report.
    ''' </summary>
    Private GetMachineStatusListOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' This is field 401. It pairs with InsertBuildingInfoCompleted, also 401st among the
    ''' events.
    ''' </summary>
    Private InsertBuildingInfoOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' Fields 402 to 404 finish the building block begun by InsertBuildingInfo at 401.
    ''' GetBuildingList is not here but at 397.
    ''' </summary>
    Private UpdateBuildingInfoOperationCompleted As System.Threading.SendOrPostCallback
    Private DeleteBuildingRecordOperationCompleted As System.Threading.SendOrPostCallback
    Private ActivateBuildingRecordOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' Fields 405 to 409 are the line list, insert, update, delete and activate. Fields 410 to 414
    ''' repeat the same five steps for jobs.
    ''' </summary>
    Private GetLineListOperationCompleted As System.Threading.SendOrPostCallback
    Private InsertLineInfoOperationCompleted As System.Threading.SendOrPostCallback
    Private UpdateLineInfoOperationCompleted As System.Threading.SendOrPostCallback
    Private DeleteLineRecordOperationCompleted As System.Threading.SendOrPostCallback
    Private ActivateLineRecordOperationCompleted As System.Threading.SendOrPostCallback
    Private GetJobListOperationCompleted As System.Threading.SendOrPostCallback
    Private InsertJobInfoOperationCompleted As System.Threading.SendOrPostCallback
    Private UpdateJobInfoOperationCompleted As System.Threading.SendOrPostCallback
    Private DeleteJobRecordOperationCompleted As System.Threading.SendOrPostCallback
    Private ActivateJobRecordOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' Fields 415 to 417 are insert, update and delete for Bussines. The matching list and activate
    ''' callbacks are at 383 and 24.
    ''' </summary>
    Private InsertBussinesInfoOperationCompleted As System.Threading.SendOrPostCallback
    Private UpdateBussinesInfoOperationCompleted As System.Threading.SendOrPostCallback
    Private DeleteBussinesRecordOperationCompleted As System.Threading.SendOrPostCallback
    Private GetCurrentUserWindowsLoginValidationOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' GetDatasetFilterQueryInformationList, GetTypeOfReportInformationList,
    ''' GetTriggerParameterInformationList and GetOutputParameterInformationList occupy 419 to 422.
    ''' </summary>
    Private GetDatasetFilterQueryInformationListOperationCompleted As System.Threading.SendOrPostCallback
    Private GetTypeOfReportInformationListOperationCompleted As System.Threading.SendOrPostCallback
    Private GetTriggerParameterInformationListOperationCompleted As System.Threading.SendOrPostCallback
    Private GetOutputParameterInformationListOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' Fields 423 to 426 are Set, Update, Delete and Activate for autopublish reports.
    ''' GetAutopublishReportList (429), InvokeAutopublishReport (430), GetAutopublishReportInfo
    ''' (471) and VerifyAutopublishReportInfo (472) are spread further on.
    ''' </summary>
    Private SetAutopublishReportOperationCompleted As System.Threading.SendOrPostCallback
    Private UpdateAutopublishReportOperationCompleted As System.Threading.SendOrPostCallback
    Private DeleteAutopublishReportInformationOperationCompleted As System.Threading.SendOrPostCallback
    Private ActivateAutopublishReportInformationOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' VerifyLinkRecords (427) and DeleteIndependentRecordsByID (428) are separate.
    ''' DeleteRecordByID at 477 is yet another delete callback.
    ''' </summary>
    Private VerifyLinkRecordsOperationCompleted As System.Threading.SendOrPostCallback
    Private DeleteIndependentRecordsByIDOperationCompleted As System.Threading.SendOrPostCallback
    Private GetAutopublishReportListOperationCompleted As System.Threading.SendOrPostCallback
    Private InvokeAutopublishReportOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' Fields 431 to 434 are the user data-source permission callbacks.
    ''' SpUpdateDataSourcePermRecord (433) and UpdateDataSourcePermRecord (432) differ only by the
    ''' Sp prefix.
    ''' </summary>
    Private InsertUserDataSourcePermRecordOperationCompleted As System.Threading.SendOrPostCallback
    Private UpdateDataSourcePermRecordOperationCompleted As System.Threading.SendOrPostCallback
    Private SpUpdateDataSourcePermRecordOperationCompleted As System.Threading.SendOrPostCallback
    Private DeleteUserIdsDSPermissionOperationCompleted As System.Threading.SendOrPostCallback
    Private GetUserDataSourceListByIDOperationCompleted As System.Threading.SendOrPostCallback
    Private GetDataSourceAccessPermissionOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' GetEarliestLatestDates (437) and GetSampleDates (438) are separate date callbacks.
    ''' </summary>
    Private GetEarliestLatestDatesOperationCompleted As System.Threading.SendOrPostCallback
    Private GetSampleDatesOperationCompleted As System.Threading.SendOrPostCallback
    Private GetGenericIDwithValuesOperationCompleted As System.Threading.SendOrPostCallback
    Private GetLastNReportTypeOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' AddFavorites (441) and DeleteFavorites (442) come before ChangeEmailAlert (443). The
    ''' favourites lists, GetFavoritesList and GetFavoritesListTopN, sit at 446 and 447, after the
    ''' HL level 2 and 3 reports.
    ''' </summary>
    Private AddFavoritesOperationCompleted As System.Threading.SendOrPostCallback
    Private DeleteFavoritesOperationCompleted As System.Threading.SendOrPostCallback
    Private ChangeEmailAlertOperationCompleted As System.Threading.SendOrPostCallback
    Private GetHLLevel2ReportOperationCompleted As System.Threading.SendOrPostCallback
    Private GetHLLevel3ReportOperationCompleted As System.Threading.SendOrPostCallback
    Private GetFavoritesListOperationCompleted As System.Threading.SendOrPostCallback
    Private GetFavoritesListTopNOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' GetManagementReportList (448) and GetManagementReportListByID (449) are separate.
    ''' GetManagementReportLastPart at 53 is a third management-report callback.
    ''' </summary>
    Private GetManagementReportListOperationCompleted As System.Threading.SendOrPostCallback
    Private GetManagementReportListByIDOperationCompleted As System.Threading.SendOrPostCallback
    Private GetHighLevelReportWithPistPpPpkOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' GetLevelOneInformation (451) and GetLevelOneInformationByConfigID (452) differ by suffix.
    ''' InsertLevelOneInformation at 456 is the matching insert.
    ''' </summary>
    Private GetLevelOneInformationOperationCompleted As System.Threading.SendOrPostCallback
    Private GetLevelOneInformationByConfigIDOperationCompleted As System.Threading.SendOrPostCallback
    Private GetHLCStatisticsOperationCompleted As System.Threading.SendOrPostCallback
    Private GetHLCDataSourcedropdownOperationCompleted As System.Threading.SendOrPostCallback
    Private GetHLCLevel1DataSourcedropdownOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' InsertLevelOneInformation (456), InsertLevelTwoInformation (457) and
    ''' UpdateLevelTwoInformation (458) run in that order. No update for level one appears among the
    ''' fields.
    ''' </summary>
    Private InsertLevelOneInformationOperationCompleted As System.Threading.SendOrPostCallback
    Private InsertLevelTwoInformationOperationCompleted As System.Threading.SendOrPostCallback
    Private UpdateLevelTwoInformationOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' Field 459. The operation name is used as it stands, and its event
    ''' DeleteHLCCongurationCompleted carries the same spelling.
    ''' </summary>
    Private DeleteHLCCongurationOperationCompleted As System.Threading.SendOrPostCallback
    Private GetConfigNameListOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' InsertSetupName (461), GetSetupNameList (462), GetSetupNameListBySetupID (463) and
    ''' NameUpdateAvailability (464) are four separate callbacks.
    ''' </summary>
    Private InsertSetupNameOperationCompleted As System.Threading.SendOrPostCallback
    Private GetSetupNameListOperationCompleted As System.Threading.SendOrPostCallback
    Private GetSetupNameListBySetupIDOperationCompleted As System.Threading.SendOrPostCallback
    Private NameUpdateAvailabilityOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' CleanupExpDetail (465) and StopStartStopCleanupService (466) are adjacent. The second name
    ''' is kept exactly as written.
    ''' </summary>
    Private CleanupExpDetailOperationCompleted As System.Threading.SendOrPostCallback
    Private StopStartStopCleanupServiceOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' GetNumberOfActiveUsers (467) and GetNumberOfActiveQdmViewerUsers (468) are separate counts,
    ''' each with its own event.
    ''' </summary>
    Private GetNumberOfActiveUsersOperationCompleted As System.Threading.SendOrPostCallback
    Private GetNumberOfActiveQdmViewerUsersOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' Fields 469 to 475 hold the legend callbacks, but the autopublish info pair at 471 and 472
    ''' sits inside that run. GetLegendListParameters (473) is not adjacent to
    ''' SetLegendListParameters (470).
    ''' </summary>
    Private GetLegendListOperationCompleted As System.Threading.SendOrPostCallback
    Private SetLegendListParametersOperationCompleted As System.Threading.SendOrPostCallback
    Private GetAutopublishReportInfoOperationCompleted As System.Threading.SendOrPostCallback
    Private VerifyAutopublishReportInfoOperationCompleted As System.Threading.SendOrPostCallback
    Private GetLegendListParametersOperationCompleted As System.Threading.SendOrPostCallback
    Private UpdateLegendListParametersOperationCompleted As System.Threading.SendOrPostCallback
    Private DeleteLegendListParametersOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' GetGenericIDByName (476), DeleteRecordByID (477), GetRecordsCountByID (478) and
    ''' GetGenericNameByID (479) form a generic lookup run. GetGenericIDwithValues at 439 is
    ''' separate.
    ''' </summary>
    Private GetGenericIDByNameOperationCompleted As System.Threading.SendOrPostCallback
    Private DeleteRecordByIDOperationCompleted As System.Threading.SendOrPostCallback
    Private GetRecordsCountByIDOperationCompleted As System.Threading.SendOrPostCallback
    Private GetGenericNameByIDOperationCompleted As System.Threading.SendOrPostCallback
    Private GetStatisticsValuesByUserIDOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' Field 481. SLErrorLogfile has no neighbour with a related name. Its event
    ''' SLErrorLogfileCompleted is event 481.
    ''' </summary>
    Private SLErrorLogfileOperationCompleted As System.Threading.SendOrPostCallback
    Private FindAvailableBusinessUnitsOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' GetAccessibleDataSource (483) and GetDataSourceAccessPermission (436) both concern
    ''' data-source access by name but are separate callbacks.
    ''' </summary>
    Private GetAccessibleDataSourceOperationCompleted As System.Threading.SendOrPostCallback
    Private GetPartInformationListOperationCompleted As System.Threading.SendOrPostCallback
    Private GetDataSetDeviceInformationListOperationCompleted As System.Threading.SendOrPostCallback
    Private GetNumberOfRecordsInBetweenDatesOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' Fields 487 to 497 are the main export run: data, by job, template data by ID, XML data in
    ''' bytes, file name, measured date, features measured, measurements, custom measurements count,
    ''' features inspected and count.
    ''' </summary>
    Private GetExportDataOperationCompleted As System.Threading.SendOrPostCallback
    Private GetExportDataByJobOperationCompleted As System.Threading.SendOrPostCallback
    Private GetExportTemplateDataByIDOperationCompleted As System.Threading.SendOrPostCallback
    Private GetExportXMLDataInByteOperationCompleted As System.Threading.SendOrPostCallback
    Private GetExportDataFileNameOperationCompleted As System.Threading.SendOrPostCallback
    Private GetExportDataMeasureddateOperationCompleted As System.Threading.SendOrPostCallback
    Private GetExportDataFeaturesMeasuredOperationCompleted As System.Threading.SendOrPostCallback
    Private GetExportDataMeasurementsOperationCompleted As System.Threading.SendOrPostCallback
    Private GetCustomMeasurementsCountOperationCompleted As System.Threading.SendOrPostCallback
    Private GetExportDataFeaturesInspecOperationCompleted As System.Threading.SendOrPostCallback
    Private GetExportDataCountOperationCompleted As System.Threading.SendOrPostCallback
    Private IsCustomDataSetOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' InsertProgramRecord (499) and GetProgramRecord (500) end the run before the checkpoint at
    ''' 501. UpdateProgramRecord (595) and DeleteProgramRecord (603) are near the end.
    ''' </summary>
    Private InsertProgramRecordOperationCompleted As System.Threading.SendOrPostCallback
    Private GetProgramRecordOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' This is field 501. It pairs with InsertDataSetupRecordCompleted, also 501st among the
    ''' events. InsertDataSetupRecord and InsertDatasetRecord are separate operations, told
    ''' apart by more than letter case.
    ''' </summary>
    Private InsertDataSetupRecordOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' Field 502. GetDataSetupRecord, GetDataSetupViewRecord (503), GetDataSetupViewChildRecord
    ''' (504) and GetDataSetupViewParentRecord (505) are separate, and the Child and Parent forms
    ''' differ by one word.
    ''' </summary>
    Private GetDataSetupRecordOperationCompleted As System.Threading.SendOrPostCallback
    Private GetDataSetupViewRecordOperationCompleted As System.Threading.SendOrPostCallback
    Private GetDataSetupViewChildRecordOperationCompleted As System.Threading.SendOrPostCallback
    Private GetDataSetupViewParentRecordOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' GetDataSourcedropdown (506) and GetDataSourcedropdownFilterList (507) are separate. The
    ''' other dropdown callbacks sit at 527, 528, 539 to 542 and 566 to 569.
    ''' </summary>
    Private GetDataSourcedropdownOperationCompleted As System.Threading.SendOrPostCallback
    Private GetDataSourcedropdownFilterListOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' Fields 508 to 512 are the device information list, device list, insert, update and delete.
    ''' </summary>
    Private GetDeviceInformationListOperationCompleted As System.Threading.SendOrPostCallback
    Private GetDeviceListOperationCompleted As System.Threading.SendOrPostCallback
    Private InsertDeviceRecordOperationCompleted As System.Threading.SendOrPostCallback
    Private UpdateDeviceRecordOperationCompleted As System.Threading.SendOrPostCallback
    Private DeleteDeviceRecordOperationCompleted As System.Threading.SendOrPostCallback
    Private GetDataSetInformationListOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' Fields 514 to 519 are the translator callbacks. UpdateTranslatorInfo (515) comes before
    ''' GetTranslatorInfo (516), and ActiveDeactiveDcsTranslator (518) is one operation covering
    ''' both states by name.
    ''' </summary>
    Private GetTranslatorInformationListOperationCompleted As System.Threading.SendOrPostCallback
    Private UpdateTranslatorInfoOperationCompleted As System.Threading.SendOrPostCallback
    Private GetTranslatorInfoOperationCompleted As System.Threading.SendOrPostCallback
    Private FindTranslatorListOperationCompleted As System.Threading.SendOrPostCallback
    Private ActiveDeactiveDcsTranslatorOperationCompleted As System.Threading.SendOrPostCallback
    Private GetTranslatorextInformationOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' GetContactInformationList (520), GetContactUserInformationList (521), GetRoleIdsList (522)
    ''' and ReassignContactUser (523) are consecutive.
    ''' </summary>
    Private GetContactInformationListOperationCompleted As System.Threading.SendOrPostCallback
    Private GetContactUserInformationListOperationCompleted As System.Threading.SendOrPostCallback
    Private GetRoleIdsListOperationCompleted As System.Threading.SendOrPostCallback
    Private ReassignContactUserOperationCompleted As System.Threading.SendOrPostCallback
    Private GetDataSourceRecordOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' GetPartRecord (525) and InsertPartRecord (526) are here. GetPartUpdateRecord (591),
    ''' UpdatePartRecord (593), InActivatePartRecord (600) and ActivatePartRecord (601) appear much
    ''' later.
    ''' </summary>
    Private GetPartRecordOperationCompleted As System.Threading.SendOrPostCallback
    Private InsertPartRecordOperationCompleted As System.Threading.SendOrPostCallback
    Private GetDevicedropdownOperationCompleted As System.Threading.SendOrPostCallback
    Private GetPartdropdownOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' Fields 529 to 532 are insert, update, InActivate and Activate for dataset records.
    ''' InsertDatasetRecord is not InsertDataSetupRecord at 501.
    ''' </summary>
    Private InsertDatasetRecordOperationCompleted As System.Threading.SendOrPostCallback
    Private UpdateDatasetRecordOperationCompleted As System.Threading.SendOrPostCallback
    Private InActivateDatasetRecordOperationCompleted As System.Threading.SendOrPostCallback
    Private ActivateDatasetRecordOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' VB identifiers ignore case. A new operation whose name differs from GetDataSetRecord
    ''' only in letter case would produce field and event names that clash with these.
    ''' </summary>
    Private GetDataSetRecordOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' GetDataSetRecordBySelections (534) and GetDataSetRecordByID (535) follow GetDataSetRecord at
    ''' 533, each with its own callback.
    ''' </summary>
    Private GetDataSetRecordBySelectionsOperationCompleted As System.Threading.SendOrPostCallback
    Private GetDataSetRecordByIDOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' GetTemplates (536), GetNonGdzTemplates (537) and GetNonGdzTemplatesCompleteList (538) are
    ''' three template listings, separate from GetTemplateListNew at 553.
    ''' </summary>
    Private GetTemplatesOperationCompleted As System.Threading.SendOrPostCallback
    Private GetNonGdzTemplatesOperationCompleted As System.Threading.SendOrPostCallback
    Private GetNonGdzTemplatesCompleteListOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' Fields 539 to 542 are the dropdowns for template, supplier, customer and program.
    ''' </summary>
    Private GetTemplatedropdownOperationCompleted As System.Threading.SendOrPostCallback
    Private GetSupplierdropdownOperationCompleted As System.Threading.SendOrPostCallback
    Private GetCustomerdropdownOperationCompleted As System.Threading.SendOrPostCallback
    Private GetProgramdropdownOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' InsertDatasourceRecord (543) and UpdateDatasourceRecord (544) are here.
    ''' DeleteDatasourceRecord is at 602 and ActivateDatasourceRecord at 35.
    ''' </summary>
    Private InsertDatasourceRecordOperationCompleted As System.Threading.SendOrPostCallback
    Private UpdateDatasourceRecordOperationCompleted As System.Threading.SendOrPostCallback
    Private InsertTemplateRecordOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' Fields 546 to 549 are the file-name callbacks for Cvs, Pda and Telvino, with
    ''' GetXmlFileIntegratedXslt at 548 between the last two.
    ''' </summary>
    Private GetCvsFileNameOperationCompleted As System.Threading.SendOrPostCallback
    Private GetPdaFileNameOperationCompleted As System.Threading.SendOrPostCallback
    Private GetXmlFileIntegratedXsltOperationCompleted As System.Threading.SendOrPostCallback
    Private GetTelvinoFileNameOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' GetTemplateRecord (550), GetTemplateSharedRecord (551), GetSearchTemplateRecord (552) and
    ''' GetTemplateListNew (553) are four separate template reads.
    ''' </summary>
    Private GetTemplateRecordOperationCompleted As System.Threading.SendOrPostCallback
    Private GetTemplateSharedRecordOperationCompleted As System.Threading.SendOrPostCallback
    Private GetSearchTemplateRecordOperationCompleted As System.Threading.SendOrPostCallback
    Private GetTemplateListNewOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' DeleteDataSetupRecord (554), DeleteTemplateRecord (555), DeleteTemplateVerifyByAutopublish
    ''' (556) and VerifyTemplateInAP (557) are consecutive. The delete and the verify for templates
    ''' each have their own field.
    ''' </summary>
    Private DeleteDataSetupRecordOperationCompleted As System.Threading.SendOrPostCallback
    Private DeleteTemplateRecordOperationCompleted As System.Threading.SendOrPostCallback
    Private DeleteTemplateVerifyByAutopublishOperationCompleted As System.Threading.SendOrPostCallback
    Private VerifyTemplateInAPOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' GetDataSetupUpdateRecord (558) and UpdateDataSetupUpdateRecord (559) form a read and write
    ''' pair. The same shape appears for contacts at 564 and 565 and for templates at 588 and 589.
    ''' </summary>
    Private GetDataSetupUpdateRecordOperationCompleted As System.Threading.SendOrPostCallback
    Private UpdateDataSetupUpdateRecordOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' Fields 560 to 565 are the contact records: insert, import, get, delete, get for update and
    ''' update.
    ''' </summary>
    Private InsertContactRecordOperationCompleted As System.Threading.SendOrPostCallback
    Private ImportContactsOperationCompleted As System.Threading.SendOrPostCallback
    Private GetContactRecordOperationCompleted As System.Threading.SendOrPostCallback
    Private DeleteContactRecordOperationCompleted As System.Threading.SendOrPostCallback
    Private GetContactUpdateRecordOperationCompleted As System.Threading.SendOrPostCallback
    Private UpdateContactUpdateRecordOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' Fields 566 to 569 are the contact, roles, group and level dropdowns. GetRolesdropdown is not
    ''' GetRole at 580.
    ''' </summary>
    Private GetContactdropdownOperationCompleted As System.Threading.SendOrPostCallback
    Private GetRolesdropdownOperationCompleted As System.Threading.SendOrPostCallback
    Private GetGroupdropdownOperationCompleted As System.Threading.SendOrPostCallback
    Private GetLeveldropdownOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' InsertUserRecord (570) and InsertUserBuPerRecord (571) are separate inserts, each with its
    ''' own completion event.
    ''' </summary>
    Private InsertUserRecordOperationCompleted As System.Threading.SendOrPostCallback
    Private InsertUserBuPerRecordOperationCompleted As System.Threading.SendOrPostCallback
    Private GetUserSetupRecordOperationCompleted As System.Threading.SendOrPostCallback
    Private GetUserSearchRecordOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' GetMasterMenuRecord (574) and GetMasterMenuRecordList (575) differ by List. Each has its own
    ''' field and event.
    ''' </summary>
    Private GetMasterMenuRecordOperationCompleted As System.Threading.SendOrPostCallback
    Private GetMasterMenuRecordListOperationCompleted As System.Threading.SendOrPostCallback
    Private DuplicateUserRecordOperationCompleted As System.Threading.SendOrPostCallback
    Private ChangeUserPasswordOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' Field 578. GetContactidRecord is separate from GetContactRecord at 562. The lower-case id is
    ''' kept as written in its event.
    ''' </summary>
    Private GetContactidRecordOperationCompleted As System.Threading.SendOrPostCallback
    Private GetChildMenuRecordOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' Field 580. Fields are named operation plus OperationCompleted and events operation plus
    ''' Completed. An operation named GetRoleOperation would therefore need an event named
    ''' GetRoleOperationCompleted, the same name as this field, and VB does not allow a field and an
    ''' event with one name in the same class.
    ''' </summary>
    Private GetRoleOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' GetLicense (581), LicenseExpire (582) and LicenseHeartBeat (583) are consecutive.
    ''' GetLicenseExpiredDate at 52 is a different operation from LicenseExpire.
    ''' </summary>
    Private GetLicenseOperationCompleted As System.Threading.SendOrPostCallback
    Private LicenseExpireOperationCompleted As System.Threading.SendOrPostCallback
    Private LicenseHeartBeatOperationCompleted As System.Threading.SendOrPostCallback
    Private GetNoOfTokensOperationCompleted As System.Threading.SendOrPostCallback
    Private GetNoOfTokensByGroupLevelOperationCompleted As System.Threading.SendOrPostCallback
    Private GetNoOfTokensUsedByGroupLevelOperationCompleted As System.Threading.SendOrPostCallback
    Private GetLastUpdatedTokensOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' GetTemplateUpdateRecord (588), UpdateTemplateUpdateRecord (589) and UpdateDocumentReocrd
    ''' (590) are here. The last name is used as it stands in both its field and its event.
    ''' </summary>
    Private GetTemplateUpdateRecordOperationCompleted As System.Threading.SendOrPostCallback
    Private UpdateTemplateUpdateRecordOperationCompleted As System.Threading.SendOrPostCallback
    Private UpdateDocumentReocrdOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' GetPartUpdateRecord (591), GetPartListByPartId (592) and UpdatePartRecord (593) are three
    ''' separate callbacks.
    ''' </summary>
    Private GetPartUpdateRecordOperationCompleted As System.Threading.SendOrPostCallback
    Private GetPartListByPartIdOperationCompleted As System.Threading.SendOrPostCallback
    Private UpdatePartRecordOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' GetProgramUpdateRecord (594) and UpdateProgramRecord (595) are the program pair of the
    ''' read-for-update shape.
    ''' </summary>
    Private GetProgramUpdateRecordOperationCompleted As System.Threading.SendOrPostCallback
    Private UpdateProgramRecordOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' Fields 596 to 599 are the part search callbacks: record, list record, list record TopN and
    ''' list count.
    ''' </summary>
    Private GetPartSearchRecordOperationCompleted As System.Threading.SendOrPostCallback
    Private GetPartSearchListRecordOperationCompleted As System.Threading.SendOrPostCallback
    Private GetPartSearchListRecordTopNOperationCompleted As System.Threading.SendOrPostCallback
    Private GetPartSearchListCountOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' Field 600, the last before the checkpoint at 601. InActivatePartRecord and
    ''' ActivatePartRecord are separate, in the same way as the dataset pair at 531 and 532.
    ''' </summary>
    Private InActivatePartRecordOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' This is field 601. It pairs with ActivatePartRecordCompleted, also 601st among the
    ''' events.
    ''' </summary>
    Private ActivatePartRecordOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' DeleteDatasourceRecord (602) and DeleteProgramRecord (603) are the last deletes before the
    ''' user verification at 604.
    ''' </summary>
    Private DeleteDatasourceRecordOperationCompleted As System.Threading.SendOrPostCallback
    Private DeleteProgramRecordOperationCompleted As System.Threading.SendOrPostCallback
    Private VerifyEligibleDeleteUserOperationCompleted As System.Threading.SendOrPostCallback
    Private DeleteUserRecordOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' Field 606. DuplicateTemplateRecord and DuplicateUserRecord at 576 are separate operations.
    ''' </summary>
    Private DuplicateTemplateRecordOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' Field 607, the one before the last field. GetUserUpdateRecord and GetUserBusUnitUpdateRecord
    ''' are separate, and their events are 607 and 608.
    ''' </summary>
    Private GetUserUpdateRecordOperationCompleted As System.Threading.SendOrPostCallback
    ''' <summary>
    ''' This is the last field, number 608. It pairs with the last event,
    ''' GetUserBusUnitUpdateRecordCompleted.
    ''' </summary>
    Private GetUserBusUnitUpdateRecordOperationCompleted As System.Threading.SendOrPostCallback

    ''' <summary>
    ''' This field is not part of the callback list and has no event partner, so leave it out
    ''' when counting positions to pair fields with events. As a Boolean with no initializer it
    ''' starts as False.
    ''' </summary>
    Private useDefaultCredentialsSetExplicitly As Boolean

    ''' <summary>
    ''' One public Completed event per operation, 608 in all, in the same order as the callback
    ''' fields above. Event N is named after the same operation as field N. Each uses its own
    ''' handler type, named after the event with EventHandler appended.
    ''' </summary>
    Public Event GetSummaryStatsReportTypeListCompleted As GetSummaryStatsReportTypeListCompletedEventHandler
    ''' <summary>
    ''' Event 2. Code outside the class attaches a handler with AddHandler, or declares a WithEvents
    ''' variable of type TelvinoInterface and names this event in a Handles clause. While no handler
    ''' is attached, a RaiseEvent on it does nothing and throws no exception.
    ''' </summary>
    Public Event GetBusinessIdExpDateCompleted As GetBusinessIdExpDateCompletedEventHandler
    ''' <summary>
    ''' Events 3 to 6 mirror the ByGroupID fields. A handler attached here must match
    ''' GetBussinesListByGroupIDCompletedEventHandler. It can be attached to another of the four
    ''' only if that event's delegate type has a compatible signature.
    ''' </summary>
    Public Event GetBussinesListByGroupIDCompleted As GetBussinesListByGroupIDCompletedEventHandler
    Public Event GetSupplierListByGroupIDCompleted As GetSupplierListByGroupIDCompletedEventHandler
    Public Event GetCustomerListByGroupIDCompleted As GetCustomerListByGroupIDCompletedEventHandler
    Public Event GetProgramListByGroupIDCompleted As GetProgramListByGroupIDCompletedEventHandler
    ''' <summary>
    ''' Event 7. VB lets RaiseEvent name only events declared in the class doing the raising. Only
    ''' code inside TelvinoInterface can raise this event; a subclass can attach handlers but cannot
    ''' raise it.
    ''' </summary>
    Public Event CheckCustomHlcSetupForDatasourceCompleted As CheckCustomHlcSetupForDatasourceCompletedEventHandler
    ''' <summary>
    ''' UpdateHlcStdConfigCompleted (8) and IsStdHlcIncludedCompleted (9) are separate events. Code
    ''' that calls both operations and wants both results needs a handler on each.
    ''' </summary>
    Public Event UpdateHlcStdConfigCompleted As UpdateHlcStdConfigCompletedEventHandler
    Public Event IsStdHlcIncludedCompleted As IsStdHlcIncludedCompletedEventHandler
    Public Event UpdateContactByGroupIDCompleted As UpdateContactByGroupIDCompletedEventHandler
    Public Event GetContactListByGroupCompleted As GetContactListByGroupCompletedEventHandler
    ''' <summary>
    ''' Event 12 pairs with field 12. GetSummaryStatsReportTypeListCompleted at the top of the list
    ''' is event 1, a different operation despite the shared words.
    ''' </summary>
    Public Event GetSummaryReportTypeListCompleted As GetSummaryReportTypeListCompletedEventHandler
    Public Event UpdateSummaryReportTypeCompleted As UpdateSummaryReportTypeCompletedEventHandler
    Public Event AddSummaryReportTypeCompleted As AddSummaryReportTypeCompletedEventHandler
    Public Event DeactivateSummaryReportTypeCompleted As DeactivateSummaryReportTypeCompletedEventHandler
    ''' <summary>
    ''' Event 16. Several handlers may be attached to one event. When it is raised they run one
    ''' after another in the order they were added, and an exception in one of them stops the rest
    ''' and passes to the code that raised the event.
    ''' </summary>
    Public Event GetPrevSatelliteSessionCompleted As GetPrevSatelliteSessionCompletedEventHandler
    ''' <summary>
    ''' Event 17. GetAllBatchIDByDataSetIDCompleted,
    ''' GetBatchIDListIncludeGlobalAndByDataSetIDCompleted (20) and
    ''' GetJobNameAndBatchIDByDataSetIDCompleted (167) are three events. A handler on one is not
    ''' called when another is raised.
    ''' </summary>
    Public Event GetAllBatchIDByDataSetIDCompleted As GetAllBatchIDByDataSetIDCompletedEventHandler
    Public Event InsertExceptionReviewCompleted As InsertExceptionReviewCompletedEventHandler
    Public Event GetResolutionListCompleted As GetResolutionListCompletedEventHandler
    Public Event GetBatchIDListIncludeGlobalAndByDataSetIDCompleted As GetBatchIDListIncludeGlobalAndByDataSetIDCompletedEventHandler
    ''' <summary>
    ''' Event 21, the last before the commented GetSearchDataSetupViewRecordNewCompleted line. Event
    ''' 357, GetSearchDataSetupViewRecordCompleted, is the other half of that name pair.
    ''' </summary>
    Public Event GetXMLDataBySQLQueryCompleted As GetXMLDataBySQLQueryCompletedEventHandler
    Public Event GetSearchDataSetupViewRecordNewCompleted As GetSearchDataSetupViewRecordNewCompletedEventHandler
    Public Event GetManageMeasListCompleted As GetManageMeasListCompletedEventHandler
    ''' <summary>
    ''' Events 24 to 28 are the first Activate run. Attaching the same handler twice makes it run
    ''' twice when the event is raised, and each RemoveHandler takes off one of those attachments.
    ''' </summary>
    Public Event ActivateBussinesRecordCompleted As ActivateBussinesRecordCompletedEventHandler
    Public Event ActivateCompanyRecordCompleted As ActivateCompanyRecordCompletedEventHandler
    Public Event ActivateCustomerRecordCompleted As ActivateCustomerRecordCompletedEventHandler
    Public Event ActivateProgramRecordCompleted As ActivateProgramRecordCompletedEventHandler
    Public Event ActivateDataSetupRecordCompleted As ActivateDataSetupRecordCompletedEventHandler
    Public Event DeleteNominalForDatasetCompleted As DeleteNominalForDatasetCompletedEventHandler
    ''' <summary>
    ''' Event 30. The export events are spread like their fields. GetExportDataCompleted is event
    ''' 487 and GetExportDataCountCompleted event 497.
    ''' </summary>
    Public Event GetExportDataBatchDownLoadCompleted As GetExportDataBatchDownLoadCompletedEventHandler
    Public Event UpdateDataSourcePermForDataSourceCompleted As UpdateDataSourcePermForDataSourceCompletedEventHandler
    Public Event GetDataSetDeviceDetailInformationListCompleted As GetDataSetDeviceDetailInformationListCompletedEventHandler
    ''' <summary>
    ''' Event 33. Every event here is Public, so any code holding a TelvinoInterface reference can
    ''' attach or detach handlers. While a handler is attached, the TelvinoInterface instance holds
    ''' a reference to the handler's target object.
    ''' </summary>
    Public Event SetDatapullSessionsCompleted As SetDatapullSessionsCompletedEventHandler
    ''' <summary>
    ''' Event 34. GetAtransLogReportCompleted and DCSATransSessionLogReportCompleted at 231 are
    ''' separate events.
    ''' </summary>
    Public Event GetAtransLogReportCompleted As GetAtransLogReportCompletedEventHandler
    Public Event ActivateDatasourceRecordCompleted As ActivateDatasourceRecordCompletedEventHandler
    Public Event ActivateTemplateRecordCompleted As ActivateTemplateRecordCompletedEventHandler
    Public Event GetAuxListCompleted As GetAuxListCompletedEventHandler
    Public Event GetAuxValuesCompleted As GetAuxValuesCompletedEventHandler
    ''' <summary>
    ''' Event 39. SendGroupEmailCompleted and SendGroupEmailMsgCompleted at 335 are separate. A form
    ''' that uses both operations needs two handlers.
    ''' </summary>
    Public Event SendGroupEmailCompleted As SendGroupEmailCompletedEventHandler
    Public Event GetExportDataByMeasXMLCompleted As GetExportDataByMeasXMLCompletedEventHandler
    ''' <summary>
    ''' Event 41. GetBinCreationCompleted, SetStagingBinCreationCompleted (289) and
    ''' BinCreationCompleted (292) are three separate events.
    ''' </summary>
    Public Event GetBinCreationCompleted As GetBinCreationCompletedEventHandler
    Public Event GetDPSessionFileCompleted As GetDPSessionFileCompletedEventHandler
    Public Event IsDatasetUsedInHlcCompleted As IsDatasetUsedInHlcCompletedEventHandler
    Public Event IsDatasetUsedInSummaryStatsCompleted As IsDatasetUsedInSummaryStatsCompletedEventHandler
    ''' <summary>
    ''' Events 45 and 46 are the email and SMS file-upload events. Their fields hold the same
    ''' positions.
    ''' </summary>
    Public Event SendEmailForFileUploadCompleted As SendEmailForFileUploadCompletedEventHandler
    Public Event SendSMSForFileUploadCompleted As SendSMSForFileUploadCompletedEventHandler
    ''' <summary>
    ''' Event 47. UploadFileToServerCompleted, AddDataFileUploadCompleted (50),
    ''' AddFileUploadCompleted (100) and UploadTemplateCompleted (262) each report a separate
    ''' operation.
    ''' </summary>
    Public Event UploadFileToServerCompleted As UploadFileToServerCompletedEventHandler
    ''' <summary>
    ''' Event 48. ResetUserCompleted is separate from ResetPasswordCompleted at 355 and
    ''' ChangeUserPasswordCompleted at 577.
    ''' </summary>
    Public Event ResetUserCompleted As ResetUserCompletedEventHandler
    Public Event GetDataFileUploadListCompleted As GetDataFileUploadListCompletedEventHandler
    ''' <summary>
    ''' Event 50, halfway to the checkpoint at 101. It pairs with field 50,
    ''' AddDataFileUploadOperationCompleted.
    ''' </summary>
    Public Event AddDataFileUploadCompleted As AddDataFileUploadCompletedEventHandler
    Public Event DeleteFileUploadRecordCompleted As DeleteFileUploadRecordCompletedEventHandler
    ''' <summary>
    ''' Event 52. GetLicenseExpiredDateCompleted and LicenseExpireCompleted at 582 are separate
    ''' events whose names begin alike.
    ''' </summary>
    Public Event GetLicenseExpiredDateCompleted As GetLicenseExpiredDateCompletedEventHandler
    ''' <summary>
    ''' Events 53 to 55 are the LastPart reports. OnDemandLastPartCompleted at 57 comes after
    ''' SendEmailDirectDataUploadCompleted at 56.
    ''' </summary>
    Public Event GetManagementReportLastPartCompleted As GetManagementReportLastPartCompletedEventHandler
    Public Event GetSubSystemReportLastPartCompleted As GetSubSystemReportLastPartCompletedEventHandler
    Public Event GetDatasetReportLastPartCompleted As GetDatasetReportLastPartCompletedEventHandler
    Public Event SendEmailDirectDataUploadCompleted As SendEmailDirectDataUploadCompletedEventHandler
    Public Event OnDemandLastPartCompleted As OnDemandLastPartCompletedEventHandler
    ''' <summary>
    ''' Event 58. A lambda attached with AddHandler cannot later be removed by RemoveHandler with a
    ''' second lambda of the same text, because the two are different delegate instances. Keep the
    ''' delegate in a variable when a handler must be detached.
    ''' </summary>
    Public Event CreateGTCompleted As CreateGTCompletedEventHandler
    Public Event AddRootIpFeaturesCompleted As AddRootIpFeaturesCompletedEventHandler
    Public Event GetGTListCompleted As GetGTListCompletedEventHandler
    Public Event GetGTSubProgramListCompleted As GetGTSubProgramListCompletedEventHandler
    ''' <summary>
    ''' Event 62. AddSubProgramCompleted and DeleteSubProgramCompleted at 87 are far apart, with
    ''' UpdateSubProgramOrderCompleted at 88.
    ''' </summary>
    Public Event AddSubProgramCompleted As AddSubProgramCompletedEventHandler
    Public Event GetRootFeatureListCompleted As GetRootFeatureListCompletedEventHandler
    Public Event DeleteSubFeatForGtCompleted As DeleteSubFeatForGtCompletedEventHandler
    Public Event FindGTSubProgFeaturesByNameCompleted As FindGTSubProgFeaturesByNameCompletedEventHandler
    Public Event FindGTSubProgFeaturesByPosCompleted As FindGTSubProgFeaturesByPosCompletedEventHandler
    ''' <summary>
    ''' Event 67. An export event between the GT feature-lookup events at 66 and 68, placed the same
    ''' way as its field.
    ''' </summary>
    Public Event GetExportDataFileNameByHeaderIdListCompleted As GetExportDataFileNameByHeaderIdListCompletedEventHandler
    Public Event FindGTSubProgDatumFeaturesCompleted As FindGTSubProgDatumFeaturesCompletedEventHandler
    Public Event GetGTSubFeaturesByTypeCompleted As GetGTSubFeaturesByTypeCompletedEventHandler
    Public Event FindAllFeatsFromDatasetCompleted As FindAllFeatsFromDatasetCompletedEventHandler
    ''' <summary>
    ''' Event 71 pairs with field 71, InsertAssociatedFeaturesOperationCompleted. It sits between
    ''' FindAllFeatsFromDatasetCompleted (70) and CreateGTStationCompleted (72).
    ''' </summary>
    Public Event InsertAssociatedFeaturesCompleted As InsertAssociatedFeaturesCompletedEventHandler
    Public Event CreateGTStationCompleted As CreateGTStationCompletedEventHandler
    Public Event CreateGTToolCompleted As CreateGTToolCompletedEventHandler
    ''' <summary>
    ''' GetGTStationCompleted (74) and GetGTToolCompleted (75) are separate from
    ''' GetGTToolForFeatureCompleted at 83.
    ''' </summary>
    Public Event GetGTStationCompleted As GetGTStationCompletedEventHandler
    Public Event GetGTToolCompleted As GetGTToolCompletedEventHandler
    Public Event InsertProcessFeatureCompleted As InsertProcessFeatureCompletedEventHandler
    Public Event GetGTProcessFeatureCompleted As GetGTProcessFeatureCompletedEventHandler
    ''' <summary>
    ''' DeleteGTToolsCompleted (78), DeleteGTProcessFeaturesCompleted (79) and
    ''' DeleteGTToolByIdCompleted (80) are three events. DeleteGTProcessFeatureByIDCompleted is at
    ''' 84.
    ''' </summary>
    Public Event DeleteGTToolsCompleted As DeleteGTToolsCompletedEventHandler
    Public Event DeleteGTProcessFeaturesCompleted As DeleteGTProcessFeaturesCompletedEventHandler
    Public Event DeleteGTToolByIdCompleted As DeleteGTToolByIdCompletedEventHandler
    Public Event GetRootFeatureListDetailCompleted As GetRootFeatureListDetailCompletedEventHandler
    Public Event GetGTSubProgFeaturesCompleted As GetGTSubProgFeaturesCompletedEventHandler
    Public Event GetGTToolForFeatureCompleted As GetGTToolForFeatureCompletedEventHandler
    Public Event DeleteGTProcessFeatureByIDCompleted As DeleteGTProcessFeatureByIDCompletedEventHandler
    ''' <summary>
    ''' UpdateGTStationCompleted (85) and UpdateGTToolCompleted (86) are separate. A handler written
    ''' for one is not attached to the other.
    ''' </summary>
    Public Event UpdateGTStationCompleted As UpdateGTStationCompletedEventHandler
    Public Event UpdateGTToolCompleted As UpdateGTToolCompletedEventHandler
    Public Event DeleteSubProgramCompleted As DeleteSubProgramCompletedEventHandler
    Public Event UpdateSubProgramOrderCompleted As UpdateSubProgramOrderCompletedEventHandler
    Public Event UpdateGTConfigCompleted As UpdateGTConfigCompletedEventHandler
    Public Event DeleteGTStationByIdCompleted As DeleteGTStationByIdCompletedEventHandler
    Public Event DeleteGTRootFeatByIdCompleted As DeleteGTRootFeatByIdCompletedEventHandler
    ''' <summary>
    ''' Events 92 and 93 are the JsnList exports. The plain feature-export events are at 493 and
    ''' 496.
    ''' </summary>
    Public Event GetExportDataFeaturesInspecByJsnListCompleted As GetExportDataFeaturesInspecByJsnListCompletedEventHandler
    Public Event GetExportDataFeaturesMeasuredByJsnListCompleted As GetExportDataFeaturesMeasuredByJsnListCompletedEventHandler
    Public Event UpdateRootIpFeaturesCompleted As UpdateRootIpFeaturesCompletedEventHandler
    Public Event GetUsersLastLoginActivityCompleted As GetUsersLastLoginActivityCompletedEventHandler
    ''' <summary>
    ''' Event 96. GetOrCreateBatchIDCompleted is separate from GetBatchIDCompleted (166) and
    ''' GetBatchIDByNameCompleted (196).
    ''' </summary>
    Public Event GetOrCreateBatchIDCompleted As GetOrCreateBatchIDCompletedEventHandler
    Public Event SendBatchEmailDataSetFailCompleted As SendBatchEmailDataSetFailCompletedEventHandler
    Public Event SendEmailDPFailureCompleted As SendEmailDPFailureCompletedEventHandler
    Public Event IsPendingFilesCompleted As IsPendingFilesCompletedEventHandler
    ''' <summary>
    ''' Event 100, the last before the checkpoint at 101.
    ''' </summary>
    Public Event AddFileUploadCompleted As AddFileUploadCompletedEventHandler
    ''' <summary>
    ''' This is event 101. It pairs with GetErrorCountBetweenIntervalOperationCompleted, also
    ''' 101st among the fields.
    ''' </summary>
    Public Event GetErrorCountBetweenIntervalCompleted As GetErrorCountBetweenIntervalCompletedEventHandler
    ''' <summary>
    ''' Event 102, the first after the checkpoint. It pairs with field 102,
    ''' GetLicenseNumOfTokensOperationCompleted.
    ''' </summary>
    Public Event GetLicenseNumOfTokensCompleted As GetLicenseNumOfTokensCompletedEventHandler
    ''' <summary>
    ''' VerifyEligibleActivateUserCompleted (103) and ActivateUserRecordCompleted (104) are separate
    ''' events, as are the two delete-user events at 604 and 605.
    ''' </summary>
    Public Event VerifyEligibleActivateUserCompleted As VerifyEligibleActivateUserCompletedEventHandler
    Public Event ActivateUserRecordCompleted As ActivateUserRecordCompletedEventHandler
    Public Event GetDeactivatedUserSetupRecordCompleted As GetDeactivatedUserSetupRecordCompletedEventHandler
    Public Event GetUserSearchDeactivatedRecordCompleted As GetUserSearchDeactivatedRecordCompletedEventHandler
    Public Event GetMeasureDataLastNCompleted As GetMeasureDataLastNCompletedEventHandler
    ''' <summary>
    ''' VerifyEncryptTokenCompleted (108) and UpdateEncryptTokenCompleted (109) are consecutive.
    ''' UpdateDcsTokenCompleted is at 346.
    ''' </summary>
    Public Event VerifyEncryptTokenCompleted As VerifyEncryptTokenCompletedEventHandler
    Public Event UpdateEncryptTokenCompleted As UpdateEncryptTokenCompletedEventHandler
    Public Event SetBusinessIDsCompleted As SetBusinessIDsCompletedEventHandler
    Public Event GetDataSourceListByCompanyCompleted As GetDataSourceListByCompanyCompletedEventHandler
    Public Event GetDataSourceListForEmailsCompleted As GetDataSourceListForEmailsCompletedEventHandler
    Public Event VerifyEmailSubscriptionCompleted As VerifyEmailSubscriptionCompletedEventHandler
    Public Event GetEmailInformationCompleted As GetEmailInformationCompletedEventHandler
    Public Event GetQDMUserDetailsByUserIDCompleted As GetQDMUserDetailsByUserIDCompletedEventHandler
    ''' <summary>
    ''' Events 116 to 119 are the ApFeatureClasification set, get, get by user ID and delete,
    ''' spelled as the fields spell them.
    ''' </summary>
    Public Event SetApFeatureClasificationCompleted As SetApFeatureClasificationCompletedEventHandler
    Public Event GetApFeatureClasificationCompleted As GetApFeatureClasificationCompletedEventHandler
    Public Event GetApFeatureClasificationByUserIDCompleted As GetApFeatureClasificationByUserIDCompletedEventHandler
    Public Event DeleteApFeatureClasificationCompleted As DeleteApFeatureClasificationCompletedEventHandler
    Public Event GetApsetupParametersCompleted As GetApsetupParametersCompletedEventHandler
    Public Event UpdateTracefieldsByDataModIDCompleted As UpdateTracefieldsByDataModIDCompletedEventHandler
    Public Event IncludeTracefieldByHeaderIDCompleted As IncludeTracefieldByHeaderIDCompletedEventHandler
    ''' <summary>
    ''' SetEventToDataSetCompleted (123) and SetEventToPartCompleted (124) are separate.
    ''' SetEventRecordCompleted at 350 is another event.
    ''' </summary>
    Public Event SetEventToDataSetCompleted As SetEventToDataSetCompletedEventHandler
    Public Event SetEventToPartCompleted As SetEventToPartCompletedEventHandler
    Public Event ElapsedTimeFromLastSequenceFileUploadCompleted As ElapsedTimeFromLastSequenceFileUploadCompletedEventHandler
    Public Event GetDataSetEventFlagListCompleted As GetDataSetEventFlagListCompletedEventHandler
    Public Event GetPartEventFlagListCompleted As GetPartEventFlagListCompletedEventHandler
    Public Event GetSmsServiceProviderListCompleted As GetSmsServiceProviderListCompletedEventHandler
    ''' <summary>
    ''' Event 129. QDMSmsCompleted and QDMEMailCompleted at 241 are separate events.
    ''' </summary>
    Public Event QDMSmsCompleted As QDMSmsCompletedEventHandler
    Public Event SendSMSDPFailureCompleted As SendSMSDPFailureCompletedEventHandler
    Public Event SendBatchSMSDataSetFailCompleted As SendBatchSMSDataSetFailCompletedEventHandler
    ''' <summary>
    ''' Events 132 to 151 follow the four blocks of five in the fields. Event 150 is
    ''' UpdateWfMasterCompleted and event 151 SetWfMasterCompleted.
    ''' </summary>
    Public Event GetMcStatusListCompleted As GetMcStatusListCompletedEventHandler
    Public Event DeleteMcStatusCompleted As DeleteMcStatusCompletedEventHandler
    Public Event InActivateMcStatusCompleted As InActivateMcStatusCompletedEventHandler
    Public Event UpdateMcStatusCompleted As UpdateMcStatusCompletedEventHandler
    Public Event SetMcStatusCompleted As SetMcStatusCompletedEventHandler
    Public Event GetWfStageListCompleted As GetWfStageListCompletedEventHandler
    Public Event DeleteWfStageCompleted As DeleteWfStageCompletedEventHandler
    Public Event InActiveWfStageCompleted As InActiveWfStageCompletedEventHandler
    Public Event UpdateWfStageCompleted As UpdateWfStageCompletedEventHandler
    Public Event SetWfStageCompleted As SetWfStageCompletedEventHandler
    Public Event GetWfOperationsListCompleted As GetWfOperationsListCompletedEventHandler
    Public Event DeleteWfOperationsCompleted As DeleteWfOperationsCompletedEventHandler
    Public Event InActiveWfOperationsCompleted As InActiveWfOperationsCompletedEventHandler
    Public Event UpdateWfOperationsCompleted As UpdateWfOperationsCompletedEventHandler
    Public Event SetWfOperationsCompleted As SetWfOperationsCompletedEventHandler
    Public Event GetWfMasterListCompleted As GetWfMasterListCompletedEventHandler
    Public Event DeleteWfMasterCompleted As DeleteWfMasterCompletedEventHandler
    Public Event InActiveWfMasterCompleted As InActiveWfMasterCompletedEventHandler
    Public Event UpdateWfMasterCompleted As UpdateWfMasterCompletedEventHandler
    Public Event SetWfMasterCompleted As SetWfMasterCompletedEventHandler
    Public Event GetMcToolInformationListCompleted As GetMcToolInformationListCompletedEventHandler
    Public Event GetMcToolListCompleted As GetMcToolListCompletedEventHandler
    Public Event InsertMcToolRecordCompleted As InsertMcToolRecordCompletedEventHandler
    Public Event UpdateMcToolRecordCompleted As UpdateMcToolRecordCompletedEventHandler
    Public Event DeleteMcToolRecordCompleted As DeleteMcToolRecordCompletedEventHandler
    ''' <summary>
    ''' Event 157. DeactiveateMcToolRecordCompleted keeps the operation name as written. A Handles
    ''' clause or AddHandler naming it must use exactly this spelling, apart from letter case.
    ''' </summary>
    Public Event DeactiveateMcToolRecordCompleted As DeactiveateMcToolRecordCompletedEventHandler
    Public Event GetMcOperatorListCompleted As GetMcOperatorListCompletedEventHandler
    Public Event InsertMcOperatorRecordCompleted As InsertMcOperatorRecordCompletedEventHandler
    Public Event UpdateMcOperatorRecordCompleted As UpdateMcOperatorRecordCompletedEventHandler
    Public Event DeleteMcOperatorRecordCompleted As DeleteMcOperatorRecordCompletedEventHandler
    Public Event DeactiveateMcOperatorRecordCompleted As DeactiveateMcOperatorRecordCompletedEventHandler
    Public Event GetOperatorInfoFromUserIDCompleted As GetOperatorInfoFromUserIDCompletedEventHandler
    ''' <summary>
    ''' Event 164. The machine-list events GetMachineListbyLineCompleted,
    ''' GetActiveMachineListCompleted (174) and GetMachineListCompleted (389) are all separate.
    ''' </summary>
    Public Event GetMachineListbyLineCompleted As GetMachineListbyLineCompletedEventHandler
    Public Event GetMachineStateIDCompleted As GetMachineStateIDCompletedEventHandler
    Public Event GetBatchIDCompleted As GetBatchIDCompletedEventHandler
    Public Event GetJobNameAndBatchIDByDataSetIDCompleted As GetJobNameAndBatchIDByDataSetIDCompletedEventHandler
    Public Event GetMachineStatusReportListCompleted As GetMachineStatusReportListCompletedEventHandler
    Public Event GetStateLevelsListCompleted As GetStateLevelsListCompletedEventHandler
    ''' <summary>
    ''' Event 170. The satellite-station events are spread from 170 to 198, like their fields.
    ''' </summary>
    Public Event InsertSatelliteStationCompleted As InsertSatelliteStationCompletedEventHandler
    Public Event UpdateSatelliteStationEndTimeCompleted As UpdateSatelliteStationEndTimeCompletedEventHandler
    Public Event GetBatchListWithJobDetailsByJobNameCompleted As GetBatchListWithJobDetailsByJobNameCompletedEventHandler
    ''' <summary>
    ''' Event 173, SetBatchCompleted, pairs with field 173.
    ''' </summary>
    Public Event SetBatchCompleted As SetBatchCompletedEventHandler
    Public Event GetActiveMachineListCompleted As GetActiveMachineListCompletedEventHandler
    Public Event GetActiveMcStateListByMachineIDCompleted As GetActiveMcStateListByMachineIDCompletedEventHandler
    Public Event GetJobInspectionsCompleted As GetJobInspectionsCompletedEventHandler
    Public Event GetMachineFromDatasetCompleted As GetMachineFromDatasetCompletedEventHandler
    Public Event GetJobExceptionsCompleted As GetJobExceptionsCompletedEventHandler
    Public Event GetPartDashBoardStatusCompleted As GetPartDashBoardStatusCompletedEventHandler
    Public Event GetActiveSatelliteStationListCompleted As GetActiveSatelliteStationListCompletedEventHandler
    Public Event GetAutopublishReportByApIDCompleted As GetAutopublishReportByApIDCompletedEventHandler
    ''' <summary>
    ''' ResolveMachineExceptionCompleted (182) and InsertResolutionCompleted (183) are adjacent but
    ''' separate events.
    ''' </summary>
    Public Event ResolveMachineExceptionCompleted As ResolveMachineExceptionCompletedEventHandler
    Public Event InsertResolutionCompleted As InsertResolutionCompletedEventHandler
    Public Event InsertMachineStateCompleted As InsertMachineStateCompletedEventHandler
    Public Event GetSatelliteStationListCompleted As GetSatelliteStationListCompletedEventHandler
    Public Event GetCustomersListByJobIDCompleted As GetCustomersListByJobIDCompletedEventHandler
    Public Event GetWorkOrderForDatasetCompleted As GetWorkOrderForDatasetCompletedEventHandler
    ''' <summary>
    ''' Event 188. WorkOrderSubmitListCompleted and GetWorkOrderSubmitForDatasetCompleted at 197 are
    ''' different events.
    ''' </summary>
    Public Event WorkOrderSubmitListCompleted As WorkOrderSubmitListCompletedEventHandler
    Public Event UpdateSatelliteStationTimeCompleted As UpdateSatelliteStationTimeCompletedEventHandler
    Public Event CreateBatchIdAndWorkOrderCompleted As CreateBatchIdAndWorkOrderCompletedEventHandler
    Public Event VerifyBatchByJobIDMcStateIdDataSetIDCompleted As VerifyBatchByJobIDMcStateIdDataSetIDCompletedEventHandler
    Public Event VerifyBatchNameByDataSetIDCompleted As VerifyBatchNameByDataSetIDCompletedEventHandler
    Public Event GetJobIDByJobNameCompleted As GetJobIDByJobNameCompletedEventHandler
    Public Event UpdateTracefieldsBatchIDCompleted As UpdateTracefieldsBatchIDCompletedEventHandler
    Public Event GetBatchNameByDataSetIDCompleted As GetBatchNameByDataSetIDCompletedEventHandler
    Public Event GetBatchIDByNameCompleted As GetBatchIDByNameCompletedEventHandler
    Public Event GetWorkOrderSubmitForDatasetCompleted As GetWorkOrderSubmitForDatasetCompletedEventHandler
    Public Event IsSatelliteAlreadyRunningCompleted As IsSatelliteAlreadyRunningCompletedEventHandler
    Public Event GetJobHistoryCompleted As GetJobHistoryCompletedEventHandler
    ''' <summary>
    ''' Event 200, the last before 201. GetSummaryStatisticsCompleted is separate from
    ''' GetHLCStatisticsCompleted at 453.
    ''' </summary>
    Public Event GetSummaryStatisticsCompleted As GetSummaryStatisticsCompletedEventHandler
    ''' <summary>
    ''' Event 201, the partner of the commented field at 201. From
    ''' GetErrorCountBetweenIntervalCompleted at 101, one hundred event declarations, this one
    ''' included, lead to here.
    ''' </summary>
    Public Event InsertSummaryDashboardSetupCompleted As InsertSummaryDashboardSetupCompletedEventHandler
    Public Event UpdateSummaryDashboardSetupCompleted As UpdateSummaryDashboardSetupCompletedEventHandler
    Public Event GetSummaryDashboardSetupListCompleted As GetSummaryDashboardSetupListCompletedEventHandler
    Public Event GetSummaryStatsReportXmlCompleted As GetSummaryStatsReportXmlCompletedEventHandler
    Public Event GetMachineUtilizationXmlCompleted As GetMachineUtilizationXmlCompletedEventHandler
    Public Event GetMachineShopDashboardInfoCompleted As GetMachineShopDashboardInfoCompletedEventHandler
    Public Event GetExceptionDashboardCompleted As GetExceptionDashboardCompletedEventHandler
    Public Event GetMachineShopReportListCompleted As GetMachineShopReportListCompletedEventHandler
    Public Event GetNoOfMachinesByLineCompleted As GetNoOfMachinesByLineCompletedEventHandler
    Public Event SkipExceptionCompleted As SkipExceptionCompletedEventHandler
    ''' <summary>
    ''' Event 211, GetServerTimeCompleted, pairs with field 211.
    ''' </summary>
    Public Event GetServerTimeCompleted As GetServerTimeCompletedEventHandler
    Public Event GetBatchListCompleted As GetBatchListCompletedEventHandler
    Public Event VerifyWfOperationNameCompleted As VerifyWfOperationNameCompletedEventHandler
    Public Event GetMachineListWithBuildingAndLineNameCompleted As GetMachineListWithBuildingAndLineNameCompletedEventHandler
    Public Event GetMcStatusListByStateGroupIDCompleted As GetMcStatusListByStateGroupIDCompletedEventHandler
    Public Event GetDataSourceListByDSNameCompleted As GetDataSourceListByDSNameCompletedEventHandler
    Public Event GetResolutionTypeListCompleted As GetResolutionTypeListCompletedEventHandler
    Public Event GetExportDataFileNameByJobCompleted As GetExportDataFileNameByJobCompletedEventHandler
    Public Event GetEmailActivityListCompleted As GetEmailActivityListCompletedEventHandler
    Public Event GetContactEmailListCompleted As GetContactEmailListCompletedEventHandler
    Public Event GetEmailModuleListCompleted As GetEmailModuleListCompletedEventHandler
    Public Event GetMachineStateByMachineIDCompleted As GetMachineStateByMachineIDCompletedEventHandler
    ''' <summary>
    ''' CheckTemplateUserPermissionCompleted (223) and VerifyUserLevelAccessCompleted (224) are
    ''' separate events for independent checks.
    ''' </summary>
    Public Event CheckTemplateUserPermissionCompleted As CheckTemplateUserPermissionCompletedEventHandler
    Public Event VerifyUserLevelAccessCompleted As VerifyUserLevelAccessCompletedEventHandler
    Public Event SetActivityUserCompleted As SetActivityUserCompletedEventHandler
    Public Event GetUserListFromActivityCompleted As GetUserListFromActivityCompletedEventHandler
    Public Event GetActivityListInXmlReportCompleted As GetActivityListInXmlReportCompletedEventHandler
    Public Event GetUserActivityReportCompleted As GetUserActivityReportCompletedEventHandler
    Public Event GetUserKeyActivityReportCompleted As GetUserKeyActivityReportCompletedEventHandler
    ''' <summary>
    ''' AutoPublishSessionLogReportCompleted (230), DCSATransSessionLogReportCompleted (231) and
    ''' LogCountCompleted (232) are consecutive.
    ''' </summary>
    Public Event AutoPublishSessionLogReportCompleted As AutoPublishSessionLogReportCompletedEventHandler
    Public Event DCSATransSessionLogReportCompleted As DCSATransSessionLogReportCompletedEventHandler
    Public Event LogCountCompleted As LogCountCompletedEventHandler
    Public Event GetAreaReportCompleted As GetAreaReportCompletedEventHandler
    Public Event GetLifeCycleDataReportCompleted As GetLifeCycleDataReportCompletedEventHandler
    Public Event GetInspPrgStatusInformationListCompleted As GetInspPrgStatusInformationListCompletedEventHandler
    Public Event GetSelectTblInformationListCompleted As GetSelectTblInformationListCompletedEventHandler
    Public Event GetAreaTblInformationListCompleted As GetAreaTblInformationListCompletedEventHandler
    Public Event GetSystemAuditInformationListCompleted As GetSystemAuditInformationListCompletedEventHandler
    Public Event GetSystemAuditReportListCompleted As GetSystemAuditReportListCompletedEventHandler
    ''' <summary>
    ''' Event 240. SendEmailForFileUploadCompleted (45) and SendEmailDPFailureCompleted (98) start
    ''' with the same words in a different letter case. VB ignores case, so only the words after
    ''' Email keep those names apart from this one.
    ''' </summary>
    Public Event SendEMailCompleted As SendEMailCompletedEventHandler
    Public Event QDMEMailCompleted As QDMEMailCompletedEventHandler
    Public Event GetDataIntegritySPReportDetailsCompleted As GetDataIntegritySPReportDetailsCompletedEventHandler
    Public Event GetDataIntegrityReportDetailsCompleted As GetDataIntegrityReportDetailsCompletedEventHandler
    Public Event GetIDataReportPartDetailsCompleted As GetIDataReportPartDetailsCompletedEventHandler
    ''' <summary>
    ''' Events 245 to 258 are the ConfigActive, ConfigSetup and ConfigGroup blocks, in the same
    ''' order as their fields.
    ''' </summary>
    Public Event SetConfigActiveCompleted As SetConfigActiveCompletedEventHandler
    Public Event DeleteConfigActiveCompleted As DeleteConfigActiveCompletedEventHandler
    Public Event UpdateConfigActiveCompleted As UpdateConfigActiveCompletedEventHandler
    Public Event GetConfigActiveListCompleted As GetConfigActiveListCompletedEventHandler
    Public Event SelectedConfigLevelActiveCompleted As SelectedConfigLevelActiveCompletedEventHandler
    ''' <summary>
    ''' Event 250, SetConfigSetupCompleted, pairs with field 250.
    ''' </summary>
    Public Event SetConfigSetupCompleted As SetConfigSetupCompletedEventHandler
    Public Event DeleteConfigSetupCompleted As DeleteConfigSetupCompletedEventHandler
    Public Event UpdateConfigSetupCompleted As UpdateConfigSetupCompletedEventHandler
    Public Event GetConfigSetupListCompleted As GetConfigSetupListCompletedEventHandler
    Public Event ImportConfigSetupCompleted As ImportConfigSetupCompletedEventHandler
    Public Event SetConfigGroupCompleted As SetConfigGroupCompletedEventHandler
    Public Event DeleteConfigGroupCompleted As DeleteConfigGroupCompletedEventHandler
    Public Event UpdateConfigGroupCompleted As UpdateConfigGroupCompletedEventHandler
    Public Event GetConfigGroupListCompleted As GetConfigGroupListCompletedEventHandler
    Public Event GetConfigKeyValueCompleted As GetConfigKeyValueCompletedEventHandler
    Public Event GetConfigKeyDescriptionCompleted As GetConfigKeyDescriptionCompletedEventHandler
    ''' <summary>
    ''' Event 261. GetDBVersionCompleted pairs with field 261 and sits between
    ''' GetConfigKeyDescriptionCompleted and UploadTemplateCompleted.
    ''' </summary>
    Public Event GetDBVersionCompleted As GetDBVersionCompletedEventHandler
    Public Event UploadTemplateCompleted As UploadTemplateCompletedEventHandler
    ''' <summary>
    ''' Events 263 to 269 are the CustomDataSet events. IsCustomDataSetCompleted is at 498.
    ''' </summary>
    Public Event SetCustomDataSetCompleted As SetCustomDataSetCompletedEventHandler
    Public Event GetCustomDataSetCompleted As GetCustomDataSetCompletedEventHandler
    Public Event GetCustomDataSetListCompleted As GetCustomDataSetListCompletedEventHandler
    Public Event GetCustomDataSetRecordByIDCompleted As GetCustomDataSetRecordByIDCompletedEventHandler
    Public Event GetCustomDataSetRecordCompleted As GetCustomDataSetRecordCompletedEventHandler
    Public Event UpdateCustomDataSetCompleted As UpdateCustomDataSetCompletedEventHandler
    Public Event DeleteCustomDataSetCompleted As DeleteCustomDataSetCompletedEventHandler
    ''' <summary>
    ''' SetDataEntryCompleted (270) and SetDataEntryByRecordCompleted (271) are separate events.
    ''' </summary>
    Public Event SetDataEntryCompleted As SetDataEntryCompletedEventHandler
    Public Event SetDataEntryByRecordCompleted As SetDataEntryByRecordCompletedEventHandler
    Public Event GetPreviousMeasureActualsCompleted As GetPreviousMeasureActualsCompletedEventHandler
    Public Event GetDataEntryPortalCompleted As GetDataEntryPortalCompletedEventHandler
    Public Event VerifySequenceCompleted As VerifySequenceCompletedEventHandler
    Public Event NewSequenceCompleted As NewSequenceCompletedEventHandler
    ''' <summary>
    ''' GetTelvinoRolesAndUsersCompleted (276) and GetTelvinoRolesByLevelIDCompleted (277) are
    ''' separate from GetRoleCompleted at 580.
    ''' </summary>
    Public Event GetTelvinoRolesAndUsersCompleted As GetTelvinoRolesAndUsersCompletedEventHandler
    Public Event GetTelvinoRolesByLevelIDCompleted As GetTelvinoRolesByLevelIDCompletedEventHandler
    ''' <summary>
    ''' Event 278. GetAllChildMenuRecordCompleted and GetChildMenuRecordCompleted at 579 are
    ''' separate.
    ''' </summary>
    Public Event GetAllChildMenuRecordCompleted As GetAllChildMenuRecordCompletedEventHandler
    Public Event SetChildMenuToRolesCompleted As SetChildMenuToRolesCompletedEventHandler
    Public Event SetNewRoleCompleted As SetNewRoleCompletedEventHandler
    Public Event VerifyRoleNameCompleted As VerifyRoleNameCompletedEventHandler
    Public Event UpdateRoleIdDcsAccessCompleted As UpdateRoleIdDcsAccessCompletedEventHandler
    Public Event GetGroupAndLevelIdsCompleted As GetGroupAndLevelIdsCompletedEventHandler
    Public Event UpdateRoleNameCompleted As UpdateRoleNameCompletedEventHandler
    ''' <summary>
    ''' Events 285 to 288 are the CustomReport get list, delete, add and update.
    ''' </summary>
    Public Event GetCustomReportListCompleted As GetCustomReportListCompletedEventHandler
    Public Event DeleteCustomReportCompleted As DeleteCustomReportCompletedEventHandler
    Public Event AddCustomReportCompleted As AddCustomReportCompletedEventHandler
    Public Event UpdateCustomReportCompleted As UpdateCustomReportCompletedEventHandler
    Public Event SetStagingBinCreationCompleted As SetStagingBinCreationCompletedEventHandler
    ''' <summary>
    ''' Event 290. SetQDMMessagesCompleted, plural, is separate from SetQDMMessageCompleted,
    ''' singular, at 306.
    ''' </summary>
    Public Event SetQDMMessagesCompleted As SetQDMMessagesCompletedEventHandler
    Public Event GetQDMMessagesCompleted As GetQDMMessagesCompletedEventHandler
    Public Event BinCreationCompleted As BinCreationCompletedEventHandler
    ''' <summary>
    ''' Events 293 to 298 are the server-entry events. DeleteGroupServersEntryCompleted at 325 is a
    ''' different event from DeleteServersEntryCompleted at 295.
    ''' </summary>
    Public Event SetServersEntryCompleted As SetServersEntryCompletedEventHandler
    Public Event UpdateServersEntryCompleted As UpdateServersEntryCompletedEventHandler
    Public Event DeleteServersEntryCompleted As DeleteServersEntryCompletedEventHandler
    Public Event ServersListCompleted As ServersListCompletedEventHandler
    Public Event LogServersListCompleted As LogServersListCompletedEventHandler
    Public Event ServersListAllCompleted As ServersListAllCompletedEventHandler
    Public Event GetTableNameCompleted As GetTableNameCompletedEventHandler
    ''' <summary>
    ''' Event 300, the last before the checkpoint at 301.
    ''' </summary>
    Public Event GetColumnNameCompleted As GetColumnNameCompletedEventHandler
    ''' <summary>
    ''' This is event 301. It pairs with GetXmlDataOperationCompleted, also 301st among the
    ''' fields.
    ''' </summary>
    Public Event GetXmlDataCompleted As GetXmlDataCompletedEventHandler
    ''' <summary>
    ''' Event 302. GetDataSetupRecordWithRangeCompleted, GetDataSetupRecordForDirectLoadCompleted
    ''' (343) and GetDataSetupRecordCompleted (502) are three separate events.
    ''' </summary>
    Public Event GetDataSetupRecordWithRangeCompleted As GetDataSetupRecordWithRangeCompletedEventHandler
    Public Event GetAutopublishReportListWithRangeCompleted As GetAutopublishReportListWithRangeCompletedEventHandler
    Public Event GetQDMMessageListCompleted As GetQDMMessageListCompletedEventHandler
    Public Event GetQDMMessageByFormKeyCompleted As GetQDMMessageByFormKeyCompletedEventHandler
    Public Event SetQDMMessageCompleted As SetQDMMessageCompletedEventHandler
    Public Event GetQDMMessageByMessIDCompleted As GetQDMMessageByMessIDCompletedEventHandler
    Public Event DeleteQDMMessageByMessIDCompleted As DeleteQDMMessageByMessIDCompletedEventHandler
    Public Event UpdateQDMMessageCompleted As UpdateQDMMessageCompletedEventHandler
    ''' <summary>
    ''' GetChartDataCompleted (310), GetRealChartDataCompleted (311) and
    ''' GetApLogSessionChartDataCompleted (312) are separate. GetChartDataByTypeCompleted is at 321.
    ''' </summary>
    Public Event GetChartDataCompleted As GetChartDataCompletedEventHandler
    Public Event GetRealChartDataCompleted As GetRealChartDataCompletedEventHandler
    Public Event GetApLogSessionChartDataCompleted As GetApLogSessionChartDataCompletedEventHandler
    Public Event GetJSNSCountByDataSetIDCompleted As GetJSNSCountByDataSetIDCompletedEventHandler
    Public Event QDMImportDataServiceCompleted As QDMImportDataServiceCompletedEventHandler
    ''' <summary>
    ''' GetQDMMessageByIDsCompleted (315) and GetMenuMessageByIDsCompleted (316) differ in one word.
    ''' </summary>
    Public Event GetQDMMessageByIDsCompleted As GetQDMMessageByIDsCompletedEventHandler
    Public Event GetMenuMessageByIDsCompleted As GetMenuMessageByIDsCompletedEventHandler
    ''' <summary>
    ''' Event 317. DeleteBussinesRecordPermanentlyCompleted is separate from
    ''' DeleteBussinesRecordCompleted at 417.
    ''' </summary>
    Public Event DeleteBussinesRecordPermanentlyCompleted As DeleteBussinesRecordPermanentlyCompletedEventHandler
    Public Event SetStationMessageEMailCompleted As SetStationMessageEMailCompletedEventHandler
    ''' <summary>
    ''' Event 319. GetCurrentUserWindowsLoginValidationCompleted at 418 is a third login-related
    ''' event.
    ''' </summary>
    Public Event AuthenticatedUserLoginCompleted As AuthenticatedUserLoginCompletedEventHandler
    Public Event AuthenticatedEncodedUserLoginCompleted As AuthenticatedEncodedUserLoginCompletedEventHandler
    Public Event GetChartDataByTypeCompleted As GetChartDataByTypeCompletedEventHandler
    ''' <summary>
    ''' ServerGroupListCompleted, ServerGroupAllocatedListCompleted, ServerGroupSetupCompleted and
    ''' DeleteGroupServersEntryCompleted occupy 322 to 325.
    ''' </summary>
    Public Event ServerGroupListCompleted As ServerGroupListCompletedEventHandler
    Public Event ServerGroupAllocatedListCompleted As ServerGroupAllocatedListCompletedEventHandler
    Public Event ServerGroupSetupCompleted As ServerGroupSetupCompletedEventHandler
    Public Event DeleteGroupServersEntryCompleted As DeleteGroupServersEntryCompletedEventHandler
    ''' <summary>
    ''' Events 326 to 330 are the active user session set, stop, update, get list and delete.
    ''' GetUserSessionsDataCompleted is at 331.
    ''' </summary>
    Public Event SetActiveUserSessionsCompleted As SetActiveUserSessionsCompletedEventHandler
    Public Event StopActiveUserSessionCompleted As StopActiveUserSessionCompletedEventHandler
    Public Event UpdateActiveUserSessionsCompleted As UpdateActiveUserSessionsCompletedEventHandler
    Public Event GetActiveUserSessionsListCompleted As GetActiveUserSessionsListCompletedEventHandler
    Public Event DeleteActiveUserSessionsCompleted As DeleteActiveUserSessionsCompletedEventHandler
    Public Event GetUserSessionsDataCompleted As GetUserSessionsDataCompletedEventHandler
    ''' <summary>
    ''' GetHLCDataSetReportCompleted (332), SetSSReportCompleted (333) and HLCSummaryReportCompleted
    ''' (334) are consecutive and separate.
    ''' </summary>
    Public Event GetHLCDataSetReportCompleted As GetHLCDataSetReportCompletedEventHandler
    Public Event SetSSReportCompleted As SetSSReportCompletedEventHandler
    Public Event HLCSummaryReportCompleted As HLCSummaryReportCompletedEventHandler
    Public Event SendGroupEmailMsgCompleted As SendGroupEmailMsgCompletedEventHandler
    Public Event SetStationMessageEMailXmlFormatCompleted As SetStationMessageEMailXmlFormatCompletedEventHandler
    Public Event IsNewDataAvailableCompleted As IsNewDataAvailableCompletedEventHandler
    Public Event SetErrorCodeCompleted As SetErrorCodeCompletedEventHandler
    ''' <summary>
    ''' Event 339. GeErrorCodeListByGroupIDCompleted keeps the operation name as written, and
    ''' handlers must name it with that spelling.
    ''' </summary>
    Public Event GeErrorCodeListByGroupIDCompleted As GeErrorCodeListByGroupIDCompletedEventHandler
    Public Event OnDemandHLCCompleted As OnDemandHLCCompletedEventHandler
    ''' <summary>
    ''' Event 341. GetHLLevel1ReportCompleted is separate from the level 2 and 3 events at 444 and
    ''' 445.
    ''' </summary>
    Public Event GetHLLevel1ReportCompleted As GetHLLevel1ReportCompletedEventHandler
    Public Event GetSearchByListCompleted As GetSearchByListCompletedEventHandler
    Public Event GetDataSetupRecordForDirectLoadCompleted As GetDataSetupRecordForDirectLoadCompletedEventHandler
    Public Event GetLanguageListCompleted As GetLanguageListCompletedEventHandler
    Public Event GetUserLanguageCompleted As GetUserLanguageCompletedEventHandler
    Public Event UpdateDcsTokenCompleted As UpdateDcsTokenCompletedEventHandler
    ''' <summary>
    ''' EncodeBase64Completed (347) and DecodeBase64Completed (348) are separate events.
    ''' </summary>
    Public Event EncodeBase64Completed As EncodeBase64CompletedEventHandler
    Public Event DecodeBase64Completed As DecodeBase64CompletedEventHandler
    Public Event SetDummyTemplateCompleted As SetDummyTemplateCompletedEventHandler
    ''' <summary>
    ''' Event 350, SetEventRecordCompleted, pairs with field 350. SetEventRecordListCompleted
    ''' follows at 351.
    ''' </summary>
    Public Event SetEventRecordCompleted As SetEventRecordCompletedEventHandler
    Public Event SetEventRecordListCompleted As SetEventRecordListCompletedEventHandler
    Public Event GetEventTypesCompleted As GetEventTypesCompletedEventHandler
    Public Event UpdateUserRecordCompleted As UpdateUserRecordCompletedEventHandler
    Public Event DeleteBuRecordCompleted As DeleteBuRecordCompletedEventHandler
    ''' <summary>
    ''' Event 355. ResetPasswordCompleted is separate from ResetUserCompleted at 48.
    ''' </summary>
    Public Event ResetPasswordCompleted As ResetPasswordCompletedEventHandler
    Public Event GetExportGenericstringCompleted As GetExportGenericstringCompletedEventHandler
    ''' <summary>
    ''' Event 357, the plain half of the GetSearchDataSetupViewRecord pair. Its New counterpart is
    ''' event 22.
    ''' </summary>
    Public Event GetSearchDataSetupViewRecordCompleted As GetSearchDataSetupViewRecordCompletedEventHandler
    Public Event GetUserBusinessUnitsCompleted As GetUserBusinessUnitsCompletedEventHandler
    ''' <summary>
    ''' Events 359 to 362 are the nominal-information events. DeleteNominalForDatasetCompleted is at
    ''' 29.
    ''' </summary>
    Public Event GetNominalInformationCompleted As GetNominalInformationCompletedEventHandler
    Public Event UpdateFeatureNominalInformationCompleted As UpdateFeatureNominalInformationCompletedEventHandler
    Public Event UpdateMeasureNominalInformationCompleted As UpdateMeasureNominalInformationCompletedEventHandler
    Public Event AddNominalInformationCompleted As AddNominalInformationCompletedEventHandler
    ''' <summary>
    ''' Events 363 to 368 are the ManageData events, in the same order as their fields.
    ''' </summary>
    Public Event GetManageDataSetupListCompleted As GetManageDataSetupListCompletedEventHandler
    Public Event GetManageDataTracefieldsListCompleted As GetManageDataTracefieldsListCompletedEventHandler
    Public Event GetManageDataValuesListCompleted As GetManageDataValuesListCompletedEventHandler
    Public Event DeleteManageDataValueByIDCompleted As DeleteManageDataValueByIDCompletedEventHandler
    Public Event UpdateManageActualValueCompleted As UpdateManageActualValueCompletedEventHandler
    Public Event GetManageDataCountCompleted As GetManageDataCountCompletedEventHandler
    ''' <summary>
    ''' Event 369. UpdateTracefieldsCompleted is separate from the ByDataModID event (121) and the
    ''' BatchID event (194).
    ''' </summary>
    Public Event UpdateTracefieldsCompleted As UpdateTracefieldsCompletedEventHandler
    Public Event CopyTemplatesCompleted As CopyTemplatesCompletedEventHandler
    Public Event CopyDataCompleted As CopyDataCompletedEventHandler
    Public Event GetDashboardReportInfoCompleted As GetDashboardReportInfoCompletedEventHandler
    Public Event GetReportTypeCompleted As GetReportTypeCompletedEventHandler
    Public Event SetDashboardReportParametersCompleted As SetDashboardReportParametersCompletedEventHandler
    ''' <summary>
    ''' Events 375 to 378 are the customer events. GetCustomersListByJobIDCompleted (186),
    ''' GetCustomerListByGroupIDCompleted (5) and GetCustomerdropdownCompleted (541) are other
    ''' customer events.
    ''' </summary>
    Public Event GetCustomersListCompleted As GetCustomersListCompletedEventHandler
    Public Event InsertCustomerCompleted As InsertCustomerCompletedEventHandler
    Public Event UpdateCustomerCompleted As UpdateCustomerCompletedEventHandler
    Public Event DeleteCustomerRecordCompleted As DeleteCustomerRecordCompletedEventHandler
    ''' <summary>
    ''' Events 379 to 382 are the company list, insert, update and delete.
    ''' </summary>
    Public Event GetCompanyListCompleted As GetCompanyListCompletedEventHandler
    Public Event InsertCompanyCompleted As InsertCompanyCompletedEventHandler
    Public Event UpdateCompanyCompleted As UpdateCompanyCompletedEventHandler
    Public Event DeleteCompanyRecordCompleted As DeleteCompanyRecordCompletedEventHandler
    Public Event GetBussinesListCompleted As GetBussinesListCompletedEventHandler
    ''' <summary>
    ''' Events 384 to 388 are the StatusGroup events, and 389 to 393 the machine events in the same
    ''' five-step shape.
    ''' </summary>
    Public Event GetStatusGroupListCompleted As GetStatusGroupListCompletedEventHandler
    Public Event InsertStatusGroupInfoCompleted As InsertStatusGroupInfoCompletedEventHandler
    Public Event UpdateStatusGroupInfoCompleted As UpdateStatusGroupInfoCompletedEventHandler
    Public Event DeleteStatusGroupRecordCompleted As DeleteStatusGroupRecordCompletedEventHandler
    Public Event ActivateStatusGroupRecordCompleted As ActivateStatusGroupRecordCompletedEventHandler
    Public Event GetMachineListCompleted As GetMachineListCompletedEventHandler
    Public Event InsertMachineInfoCompleted As InsertMachineInfoCompletedEventHandler
    Public Event UpdateMachineInfoCompleted As UpdateMachineInfoCompletedEventHandler
    Public Event DeleteMachineRecordCompleted As DeleteMachineRecordCompletedEventHandler
    Public Event ActivateMachineRecordCompleted As ActivateMachineRecordCompletedEventHandler
    Public Event GetDeviceInspectionWorkOrderListCompleted As GetDeviceInspectionWorkOrderListCompletedEventHandler
    Public Event GetDatasetStateCompleted As GetDatasetStateCompletedEventHandler
    ''' <summary>
    ''' Event 396. GetMcMcStateByMachineIdCompleted is named exactly after its operation, and its
    ''' field is 396.
    ''' </summary>
    Public Event GetMcMcStateByMachineIdCompleted As GetMcMcStateByMachineIdCompletedEventHandler
    Public Event GetBuildingListCompleted As GetBuildingListCompletedEventHandler
    Public Event InsertInspectionWorkOrderCompleted As InsertInspectionWorkOrderCompletedEventHandler
    Public Event HasDuplicateRecordCompleted As HasDuplicateRecordCompletedEventHandler
    ''' <summary>
    ''' Event 400. GetMachineStatusListCompleted and GetMachineStatusReportListCompleted at 168 are
    ''' separate events.
    ''' </summary>
    Public Event GetMachineStatusListCompleted As GetMachineStatusListCompletedEventHandler
    ''' <summary>
    ''' Event 401, partner of the commented InsertBuildingInfo field. UpdateBuildingInfoCompleted to
    ''' ActivateBuildingRecordCompleted follow at 402 to 404.
    ''' </summary>
    Public Event InsertBuildingInfoCompleted As InsertBuildingInfoCompletedEventHandler
    Public Event UpdateBuildingInfoCompleted As UpdateBuildingInfoCompletedEventHandler
    Public Event DeleteBuildingRecordCompleted As DeleteBuildingRecordCompletedEventHandler
    Public Event ActivateBuildingRecordCompleted As ActivateBuildingRecordCompletedEventHandler
    ''' <summary>
    ''' Events 405 to 409 are the line events and 410 to 414 the job events.
    ''' </summary>
    Public Event GetLineListCompleted As GetLineListCompletedEventHandler
    Public Event InsertLineInfoCompleted As InsertLineInfoCompletedEventHandler
    Public Event UpdateLineInfoCompleted As UpdateLineInfoCompletedEventHandler
    Public Event DeleteLineRecordCompleted As DeleteLineRecordCompletedEventHandler
    Public Event ActivateLineRecordCompleted As ActivateLineRecordCompletedEventHandler
    Public Event GetJobListCompleted As GetJobListCompletedEventHandler
    Public Event InsertJobInfoCompleted As InsertJobInfoCompletedEventHandler
    Public Event UpdateJobInfoCompleted As UpdateJobInfoCompletedEventHandler
    Public Event DeleteJobRecordCompleted As DeleteJobRecordCompletedEventHandler
    Public Event ActivateJobRecordCompleted As ActivateJobRecordCompletedEventHandler
    ''' <summary>
    ''' InsertBussinesInfoCompleted (415), UpdateBussinesInfoCompleted (416) and
    ''' DeleteBussinesRecordCompleted (417) are consecutive.
    ''' </summary>
    Public Event InsertBussinesInfoCompleted As InsertBussinesInfoCompletedEventHandler
    Public Event UpdateBussinesInfoCompleted As UpdateBussinesInfoCompletedEventHandler
    Public Event DeleteBussinesRecordCompleted As DeleteBussinesRecordCompletedEventHandler
    Public Event GetCurrentUserWindowsLoginValidationCompleted As GetCurrentUserWindowsLoginValidationCompletedEventHandler
    ''' <summary>
    ''' Events 419 to 422 are the four InformationList events for filters, report types, triggers
    ''' and outputs.
    ''' </summary>
    Public Event GetDatasetFilterQueryInformationListCompleted As GetDatasetFilterQueryInformationListCompletedEventHandler
    Public Event GetTypeOfReportInformationListCompleted As GetTypeOfReportInformationListCompletedEventHandler
    Public Event GetTriggerParameterInformationListCompleted As GetTriggerParameterInformationListCompletedEventHandler
    Public Event GetOutputParameterInformationListCompleted As GetOutputParameterInformationListCompletedEventHandler
    ''' <summary>
    ''' Events 423 to 426 are the autopublish set, update, delete and activate.
    ''' GetAutopublishReportInfoCompleted (471) and VerifyAutopublishReportInfoCompleted (472) sit
    ''' inside the legend run.
    ''' </summary>
    Public Event SetAutopublishReportCompleted As SetAutopublishReportCompletedEventHandler
    Public Event UpdateAutopublishReportCompleted As UpdateAutopublishReportCompletedEventHandler
    Public Event DeleteAutopublishReportInformationCompleted As DeleteAutopublishReportInformationCompletedEventHandler
    Public Event ActivateAutopublishReportInformationCompleted As ActivateAutopublishReportInformationCompletedEventHandler
    ''' <summary>
    ''' VerifyLinkRecordsCompleted (427) and DeleteIndependentRecordsByIDCompleted (428) are
    ''' separate events.
    ''' </summary>
    Public Event VerifyLinkRecordsCompleted As VerifyLinkRecordsCompletedEventHandler
    Public Event DeleteIndependentRecordsByIDCompleted As DeleteIndependentRecordsByIDCompletedEventHandler
    Public Event GetAutopublishReportListCompleted As GetAutopublishReportListCompletedEventHandler
    Public Event InvokeAutopublishReportCompleted As InvokeAutopublishReportCompletedEventHandler
    ''' <summary>
    ''' Events 431 to 434 are the permission-record events. SpUpdateDataSourcePermRecordCompleted
    ''' differs from UpdateDataSourcePermRecordCompleted only by Sp.
    ''' </summary>
    Public Event InsertUserDataSourcePermRecordCompleted As InsertUserDataSourcePermRecordCompletedEventHandler
    Public Event UpdateDataSourcePermRecordCompleted As UpdateDataSourcePermRecordCompletedEventHandler
    Public Event SpUpdateDataSourcePermRecordCompleted As SpUpdateDataSourcePermRecordCompletedEventHandler
    Public Event DeleteUserIdsDSPermissionCompleted As DeleteUserIdsDSPermissionCompletedEventHandler
    Public Event GetUserDataSourceListByIDCompleted As GetUserDataSourceListByIDCompletedEventHandler
    Public Event GetDataSourceAccessPermissionCompleted As GetDataSourceAccessPermissionCompletedEventHandler
    ''' <summary>
    ''' GetEarliestLatestDatesCompleted (437) and GetSampleDatesCompleted (438) are separate.
    ''' </summary>
    Public Event GetEarliestLatestDatesCompleted As GetEarliestLatestDatesCompletedEventHandler
    Public Event GetSampleDatesCompleted As GetSampleDatesCompletedEventHandler
    Public Event GetGenericIDwithValuesCompleted As GetGenericIDwithValuesCompletedEventHandler
    Public Event GetLastNReportTypeCompleted As GetLastNReportTypeCompletedEventHandler
    ''' <summary>
    ''' AddFavoritesCompleted (441) and DeleteFavoritesCompleted (442) are here. The favourites list
    ''' events are at 446 and 447.
    ''' </summary>
    Public Event AddFavoritesCompleted As AddFavoritesCompletedEventHandler
    Public Event DeleteFavoritesCompleted As DeleteFavoritesCompletedEventHandler
    Public Event ChangeEmailAlertCompleted As ChangeEmailAlertCompletedEventHandler
    Public Event GetHLLevel2ReportCompleted As GetHLLevel2ReportCompletedEventHandler
    Public Event GetHLLevel3ReportCompleted As GetHLLevel3ReportCompletedEventHandler
    Public Event GetFavoritesListCompleted As GetFavoritesListCompletedEventHandler
    Public Event GetFavoritesListTopNCompleted As GetFavoritesListTopNCompletedEventHandler
    ''' <summary>
    ''' GetManagementReportListCompleted (448) and GetManagementReportListByIDCompleted (449) are
    ''' separate events.
    ''' </summary>
    Public Event GetManagementReportListCompleted As GetManagementReportListCompletedEventHandler
    Public Event GetManagementReportListByIDCompleted As GetManagementReportListByIDCompletedEventHandler
    ''' <summary>
    ''' Event 450, GetHighLevelReportWithPistPpPpkCompleted, pairs with field 450.
    ''' </summary>
    Public Event GetHighLevelReportWithPistPpPpkCompleted As GetHighLevelReportWithPistPpPpkCompletedEventHandler
    Public Event GetLevelOneInformationCompleted As GetLevelOneInformationCompletedEventHandler
    Public Event GetLevelOneInformationByConfigIDCompleted As GetLevelOneInformationByConfigIDCompletedEventHandler
    ''' <summary>
    ''' Event 453. GetHLCStatisticsCompleted is followed by the two HLC dropdown events at 454 and
    ''' 455.
    ''' </summary>
    Public Event GetHLCStatisticsCompleted As GetHLCStatisticsCompletedEventHandler
    Public Event GetHLCDataSourcedropdownCompleted As GetHLCDataSourcedropdownCompletedEventHandler
    Public Event GetHLCLevel1DataSourcedropdownCompleted As GetHLCLevel1DataSourcedropdownCompletedEventHandler
    ''' <summary>
    ''' Events 456 to 458 are insert level one, insert level two and update level two.
    ''' </summary>
    Public Event InsertLevelOneInformationCompleted As InsertLevelOneInformationCompletedEventHandler
    Public Event InsertLevelTwoInformationCompleted As InsertLevelTwoInformationCompletedEventHandler
    Public Event UpdateLevelTwoInformationCompleted As UpdateLevelTwoInformationCompletedEventHandler
    ''' <summary>
    ''' Event 459. DeleteHLCCongurationCompleted keeps the operation name as written.
    ''' </summary>
    Public Event DeleteHLCCongurationCompleted As DeleteHLCCongurationCompletedEventHandler
    Public Event GetConfigNameListCompleted As GetConfigNameListCompletedEventHandler
    ''' <summary>
    ''' Events 461 to 464 are the setup-name events, ending with NameUpdateAvailabilityCompleted.
    ''' </summary>
    Public Event InsertSetupNameCompleted As InsertSetupNameCompletedEventHandler
    Public Event GetSetupNameListCompleted As GetSetupNameListCompletedEventHandler
    Public Event GetSetupNameListBySetupIDCompleted As GetSetupNameListBySetupIDCompletedEventHandler
    Public Event NameUpdateAvailabilityCompleted As NameUpdateAvailabilityCompletedEventHandler
    ''' <summary>
    ''' CleanupExpDetailCompleted (465) and StopStartStopCleanupServiceCompleted (466) are separate
    ''' events.
    ''' </summary>
    Public Event CleanupExpDetailCompleted As CleanupExpDetailCompletedEventHandler
    Public Event StopStartStopCleanupServiceCompleted As StopStartStopCleanupServiceCompletedEventHandler
    Public Event GetNumberOfActiveUsersCompleted As GetNumberOfActiveUsersCompletedEventHandler
    Public Event GetNumberOfActiveQdmViewerUsersCompleted As GetNumberOfActiveQdmViewerUsersCompletedEventHandler
    ''' <summary>
    ''' Events 469 to 475 are the legend events, with the autopublish info pair at 471 and 472 in
    ''' between.
    ''' </summary>
    Public Event GetLegendListCompleted As GetLegendListCompletedEventHandler
    Public Event SetLegendListParametersCompleted As SetLegendListParametersCompletedEventHandler
    Public Event GetAutopublishReportInfoCompleted As GetAutopublishReportInfoCompletedEventHandler
    Public Event VerifyAutopublishReportInfoCompleted As VerifyAutopublishReportInfoCompletedEventHandler
    Public Event GetLegendListParametersCompleted As GetLegendListParametersCompletedEventHandler
    Public Event UpdateLegendListParametersCompleted As UpdateLegendListParametersCompletedEventHandler
    Public Event DeleteLegendListParametersCompleted As DeleteLegendListParametersCompletedEventHandler
    ''' <summary>
    ''' Events 476 to 479 are the generic lookup events. GetGenericIDwithValuesCompleted is at 439.
    ''' </summary>
    Public Event GetGenericIDByNameCompleted As GetGenericIDByNameCompletedEventHandler
    Public Event DeleteRecordByIDCompleted As DeleteRecordByIDCompletedEventHandler
    Public Event GetRecordsCountByIDCompleted As GetRecordsCountByIDCompletedEventHandler
    Public Event GetGenericNameByIDCompleted As GetGenericNameByIDCompletedEventHandler
    Public Event GetStatisticsValuesByUserIDCompleted As GetStatisticsValuesByUserIDCompletedEventHandler
    ''' <summary>
    ''' Event 481. SLErrorLogfileCompleted pairs with field 481.
    ''' </summary>
    Public Event SLErrorLogfileCompleted As SLErrorLogfileCompletedEventHandler
    Public Event FindAvailableBusinessUnitsCompleted As FindAvailableBusinessUnitsCompletedEventHandler
    Public Event GetAccessibleDataSourceCompleted As GetAccessibleDataSourceCompletedEventHandler
    Public Event GetPartInformationListCompleted As GetPartInformationListCompletedEventHandler
    Public Event GetDataSetDeviceInformationListCompleted As GetDataSetDeviceInformationListCompletedEventHandler
    Public Event GetNumberOfRecordsInBetweenDatesCompleted As GetNumberOfRecordsInBetweenDatesCompletedEventHandler
    ''' <summary>
    ''' Events 487 to 497 are the main export run, in the same order as their fields.
    ''' </summary>
    Public Event GetExportDataCompleted As GetExportDataCompletedEventHandler
    Public Event GetExportDataByJobCompleted As GetExportDataByJobCompletedEventHandler
    Public Event GetExportTemplateDataByIDCompleted As GetExportTemplateDataByIDCompletedEventHandler
    Public Event GetExportXMLDataInByteCompleted As GetExportXMLDataInByteCompletedEventHandler
    Public Event GetExportDataFileNameCompleted As GetExportDataFileNameCompletedEventHandler
    Public Event GetExportDataMeasureddateCompleted As GetExportDataMeasureddateCompletedEventHandler
    Public Event GetExportDataFeaturesMeasuredCompleted As GetExportDataFeaturesMeasuredCompletedEventHandler
    Public Event GetExportDataMeasurementsCompleted As GetExportDataMeasurementsCompletedEventHandler
    Public Event GetCustomMeasurementsCountCompleted As GetCustomMeasurementsCountCompletedEventHandler
    Public Event GetExportDataFeaturesInspecCompleted As GetExportDataFeaturesInspecCompletedEventHandler
    Public Event GetExportDataCountCompleted As GetExportDataCountCompletedEventHandler
    ''' <summary>
    ''' Event 498. IsCustomDataSetCompleted is far from the CustomDataSet block at 263 to 269.
    ''' </summary>
    Public Event IsCustomDataSetCompleted As IsCustomDataSetCompletedEventHandler
    Public Event InsertProgramRecordCompleted As InsertProgramRecordCompletedEventHandler
    Public Event GetProgramRecordCompleted As GetProgramRecordCompletedEventHandler
    ''' <summary>
    ''' Event 501, partner of the commented InsertDataSetupRecord field.
    ''' InsertDatasetRecordCompleted is event 529.
    ''' </summary>
    Public Event InsertDataSetupRecordCompleted As InsertDataSetupRecordCompletedEventHandler
    Public Event GetDataSetupRecordCompleted As GetDataSetupRecordCompletedEventHandler
    ''' <summary>
    ''' Events 503 to 505 are the data-setup view, view child and view parent events.
    ''' </summary>
    Public Event GetDataSetupViewRecordCompleted As GetDataSetupViewRecordCompletedEventHandler
    Public Event GetDataSetupViewChildRecordCompleted As GetDataSetupViewChildRecordCompletedEventHandler
    Public Event GetDataSetupViewParentRecordCompleted As GetDataSetupViewParentRecordCompletedEventHandler
    ''' <summary>
    ''' Events 506 and 507 are the data-source dropdowns. The other dropdown events are at 527, 528,
    ''' 539 to 542 and 566 to 569.
    ''' </summary>
    Public Event GetDataSourcedropdownCompleted As GetDataSourcedropdownCompletedEventHandler
    Public Event GetDataSourcedropdownFilterListCompleted As GetDataSourcedropdownFilterListCompletedEventHandler
    ''' <summary>
    ''' Events 508 to 512 are the device events.
    ''' </summary>
    Public Event GetDeviceInformationListCompleted As GetDeviceInformationListCompletedEventHandler
    Public Event GetDeviceListCompleted As GetDeviceListCompletedEventHandler
    Public Event InsertDeviceRecordCompleted As InsertDeviceRecordCompletedEventHandler
    Public Event UpdateDeviceRecordCompleted As UpdateDeviceRecordCompletedEventHandler
    Public Event DeleteDeviceRecordCompleted As DeleteDeviceRecordCompletedEventHandler
    Public Event GetDataSetInformationListCompleted As GetDataSetInformationListCompletedEventHandler
    ''' <summary>
    ''' Events 514 to 519 are the translator events, in the same order as their fields.
    ''' </summary>
    Public Event GetTranslatorInformationListCompleted As GetTranslatorInformationListCompletedEventHandler
    Public Event UpdateTranslatorInfoCompleted As UpdateTranslatorInfoCompletedEventHandler
    Public Event GetTranslatorInfoCompleted As GetTranslatorInfoCompletedEventHandler
    Public Event FindTranslatorListCompleted As FindTranslatorListCompletedEventHandler
    Public Event ActiveDeactiveDcsTranslatorCompleted As ActiveDeactiveDcsTranslatorCompletedEventHandler
    Public Event GetTranslatorextInformationCompleted As GetTranslatorextInformationCompletedEventHandler
    ''' <summary>
    ''' Events 520 to 523 are the contact-information, contact-user, role-id and reassign events.
    ''' </summary>
    Public Event GetContactInformationListCompleted As GetContactInformationListCompletedEventHandler
    Public Event GetContactUserInformationListCompleted As GetContactUserInformationListCompletedEventHandler
    Public Event GetRoleIdsListCompleted As GetRoleIdsListCompletedEventHandler
    Public Event ReassignContactUserCompleted As ReassignContactUserCompletedEventHandler
    Public Event GetDataSourceRecordCompleted As GetDataSourceRecordCompletedEventHandler
    Public Event GetPartRecordCompleted As GetPartRecordCompletedEventHandler
    ''' <summary>
    ''' Event 526. InsertPartRecordCompleted follows GetPartRecordCompleted at 525.
    ''' </summary>
    Public Event InsertPartRecordCompleted As InsertPartRecordCompletedEventHandler
    Public Event GetDevicedropdownCompleted As GetDevicedropdownCompletedEventHandler
    Public Event GetPartdropdownCompleted As GetPartdropdownCompletedEventHandler
    ''' <summary>
    ''' Events 529 to 532 are the dataset-record insert, update, InActivate and Activate events.
    ''' </summary>
    Public Event InsertDatasetRecordCompleted As InsertDatasetRecordCompletedEventHandler
    Public Event UpdateDatasetRecordCompleted As UpdateDatasetRecordCompletedEventHandler
    Public Event InActivateDatasetRecordCompleted As InActivateDatasetRecordCompletedEventHandler
    Public Event ActivateDatasetRecordCompleted As ActivateDatasetRecordCompletedEventHandler
    ''' <summary>
    ''' Events 533 to 535 are the GetDataSetRecord variants: plain, by selections and by ID.
    ''' </summary>
    Public Event GetDataSetRecordCompleted As GetDataSetRecordCompletedEventHandler
    Public Event GetDataSetRecordBySelectionsCompleted As GetDataSetRecordBySelectionsCompletedEventHandler
    Public Event GetDataSetRecordByIDCompleted As GetDataSetRecordByIDCompletedEventHandler
    ''' <summary>
    ''' Events 536 to 538 are the template listings. GetTemplateListNewCompleted is at 553.
    ''' </summary>
    Public Event GetTemplatesCompleted As GetTemplatesCompletedEventHandler
    Public Event GetNonGdzTemplatesCompleted As GetNonGdzTemplatesCompletedEventHandler
    Public Event GetNonGdzTemplatesCompleteListCompleted As GetNonGdzTemplatesCompleteListCompletedEventHandler
    Public Event GetTemplatedropdownCompleted As GetTemplatedropdownCompletedEventHandler
    Public Event GetSupplierdropdownCompleted As GetSupplierdropdownCompletedEventHandler
    Public Event GetCustomerdropdownCompleted As GetCustomerdropdownCompletedEventHandler
    Public Event GetProgramdropdownCompleted As GetProgramdropdownCompletedEventHandler
    ''' <summary>
    ''' Events 543 and 544 are the datasource-record insert and update.
    ''' DeleteDatasourceRecordCompleted is at 602.
    ''' </summary>
    Public Event InsertDatasourceRecordCompleted As InsertDatasourceRecordCompletedEventHandler
    Public Event UpdateDatasourceRecordCompleted As UpdateDatasourceRecordCompletedEventHandler
    Public Event InsertTemplateRecordCompleted As InsertTemplateRecordCompletedEventHandler
    ''' <summary>
    ''' Events 546 to 549 are the file-name and XSLT events, in the same order as their fields.
    ''' </summary>
    Public Event GetCvsFileNameCompleted As GetCvsFileNameCompletedEventHandler
    Public Event GetPdaFileNameCompleted As GetPdaFileNameCompletedEventHandler
    Public Event GetXmlFileIntegratedXsltCompleted As GetXmlFileIntegratedXsltCompletedEventHandler
    Public Event GetTelvinoFileNameCompleted As GetTelvinoFileNameCompletedEventHandler
    ''' <summary>
    ''' Event 550, GetTemplateRecordCompleted, pairs with field 550.
    ''' </summary>
    Public Event GetTemplateRecordCompleted As GetTemplateRecordCompletedEventHandler
    Public Event GetTemplateSharedRecordCompleted As GetTemplateSharedRecordCompletedEventHandler
    Public Event GetSearchTemplateRecordCompleted As GetSearchTemplateRecordCompletedEventHandler
    Public Event GetTemplateListNewCompleted As GetTemplateListNewCompletedEventHandler
    ''' <summary>
    ''' Events 554 to 557 are the delete and verify events for data setups and templates.
    ''' </summary>
    Public Event DeleteDataSetupRecordCompleted As DeleteDataSetupRecordCompletedEventHandler
    Public Event DeleteTemplateRecordCompleted As DeleteTemplateRecordCompletedEventHandler
    Public Event DeleteTemplateVerifyByAutopublishCompleted As DeleteTemplateVerifyByAutopublishCompletedEventHandler
    Public Event VerifyTemplateInAPCompleted As VerifyTemplateInAPCompletedEventHandler
    ''' <summary>
    ''' GetDataSetupUpdateRecordCompleted (558) and UpdateDataSetupUpdateRecordCompleted (559) are
    ''' the data-setup read and write pair.
    ''' </summary>
    Public Event GetDataSetupUpdateRecordCompleted As GetDataSetupUpdateRecordCompletedEventHandler
    Public Event UpdateDataSetupUpdateRecordCompleted As UpdateDataSetupUpdateRecordCompletedEventHandler
    ''' <summary>
    ''' Events 560 to 565 are the contact-record events.
    ''' </summary>
    Public Event InsertContactRecordCompleted As InsertContactRecordCompletedEventHandler
    Public Event ImportContactsCompleted As ImportContactsCompletedEventHandler
    Public Event GetContactRecordCompleted As GetContactRecordCompletedEventHandler
    Public Event DeleteContactRecordCompleted As DeleteContactRecordCompletedEventHandler
    Public Event GetContactUpdateRecordCompleted As GetContactUpdateRecordCompletedEventHandler
    Public Event UpdateContactUpdateRecordCompleted As UpdateContactUpdateRecordCompletedEventHandler
    Public Event GetContactdropdownCompleted As GetContactdropdownCompletedEventHandler
    Public Event GetRolesdropdownCompleted As GetRolesdropdownCompletedEventHandler
    Public Event GetGroupdropdownCompleted As GetGroupdropdownCompletedEventHandler
    Public Event GetLeveldropdownCompleted As GetLeveldropdownCompletedEventHandler
    ''' <summary>
    ''' InsertUserRecordCompleted (570) and InsertUserBuPerRecordCompleted (571) are separate
    ''' events.
    ''' </summary>
    Public Event InsertUserRecordCompleted As InsertUserRecordCompletedEventHandler
    Public Event InsertUserBuPerRecordCompleted As InsertUserBuPerRecordCompletedEventHandler
    Public Event GetUserSetupRecordCompleted As GetUserSetupRecordCompletedEventHandler
    Public Event GetUserSearchRecordCompleted As GetUserSearchRecordCompletedEventHandler
    ''' <summary>
    ''' GetMasterMenuRecordCompleted (574) and GetMasterMenuRecordListCompleted (575) differ by
    ''' List.
    ''' </summary>
    Public Event GetMasterMenuRecordCompleted As GetMasterMenuRecordCompletedEventHandler
    Public Event GetMasterMenuRecordListCompleted As GetMasterMenuRecordListCompletedEventHandler
    ''' <summary>
    ''' Event 576. DuplicateUserRecordCompleted is separate from DuplicateTemplateRecordCompleted at
    ''' 606.
    ''' </summary>
    Public Event DuplicateUserRecordCompleted As DuplicateUserRecordCompletedEventHandler
    Public Event ChangeUserPasswordCompleted As ChangeUserPasswordCompletedEventHandler
    Public Event GetContactidRecordCompleted As GetContactidRecordCompletedEventHandler
    Public Event GetChildMenuRecordCompleted As GetChildMenuRecordCompletedEventHandler
    ''' <summary>
    ''' Event 580. Every event name here ends in Completed and every field name in
    ''' OperationCompleted. An event named GetRoleOperationCompleted would clash with field 580, so
    ''' no operation can be named GetRoleOperation under this scheme.
    ''' </summary>
    Public Event GetRoleCompleted As GetRoleCompletedEventHandler
    ''' <summary>
    ''' Events 581 to 583 are the license events. GetLicenseExpiredDateCompleted is at 52.
    ''' </summary>
    Public Event GetLicenseCompleted As GetLicenseCompletedEventHandler
    Public Event LicenseExpireCompleted As LicenseExpireCompletedEventHandler
    Public Event LicenseHeartBeatCompleted As LicenseHeartBeatCompletedEventHandler
    ''' <summary>
    ''' Events 584 to 587 are the token-count events. GetLicenseNumOfTokensCompleted is at 102.
    ''' </summary>
    Public Event GetNoOfTokensCompleted As GetNoOfTokensCompletedEventHandler
    Public Event GetNoOfTokensByGroupLevelCompleted As GetNoOfTokensByGroupLevelCompletedEventHandler
    Public Event GetNoOfTokensUsedByGroupLevelCompleted As GetNoOfTokensUsedByGroupLevelCompletedEventHandler
    Public Event GetLastUpdatedTokensCompleted As GetLastUpdatedTokensCompletedEventHandler
    ''' <summary>
    ''' Events 588 to 590 are the template read for update, template update and
    ''' UpdateDocumentReocrdCompleted, spelled as its operation.
    ''' </summary>
    Public Event GetTemplateUpdateRecordCompleted As GetTemplateUpdateRecordCompletedEventHandler
    Public Event UpdateTemplateUpdateRecordCompleted As UpdateTemplateUpdateRecordCompletedEventHandler
    Public Event UpdateDocumentReocrdCompleted As UpdateDocumentReocrdCompletedEventHandler
    ''' <summary>
    ''' Events 591 to 593 are the part read-for-update, list by part id and update events.
    ''' </summary>
    Public Event GetPartUpdateRecordCompleted As GetPartUpdateRecordCompletedEventHandler
    Public Event GetPartListByPartIdCompleted As GetPartListByPartIdCompletedEventHandler
    Public Event UpdatePartRecordCompleted As UpdatePartRecordCompletedEventHandler
    ''' <summary>
    ''' GetProgramUpdateRecordCompleted (594) and UpdateProgramRecordCompleted (595) are the program
    ''' pair.
    ''' </summary>
    Public Event GetProgramUpdateRecordCompleted As GetProgramUpdateRecordCompletedEventHandler
    Public Event UpdateProgramRecordCompleted As UpdateProgramRecordCompletedEventHandler
    ''' <summary>
    ''' Events 596 to 599 are the part-search events.
    ''' </summary>
    Public Event GetPartSearchRecordCompleted As GetPartSearchRecordCompletedEventHandler
    Public Event GetPartSearchListRecordCompleted As GetPartSearchListRecordCompletedEventHandler
    Public Event GetPartSearchListRecordTopNCompleted As GetPartSearchListRecordTopNCompletedEventHandler
    Public Event GetPartSearchListCountCompleted As GetPartSearchListCountCompletedEventHandler
    ''' <summary>
    ''' Event 600, InActivatePartRecordCompleted, the last before the checkpoint at 601.
    ''' </summary>
    Public Event InActivatePartRecordCompleted As InActivatePartRecordCompletedEventHandler
    ''' <summary>
    ''' Event 601, partner of the commented ActivatePartRecord field.
    ''' </summary>
    Public Event ActivatePartRecordCompleted As ActivatePartRecordCompletedEventHandler
    ''' <summary>
    ''' DeleteDatasourceRecordCompleted (602) and DeleteProgramRecordCompleted (603) come just
    ''' before the delete-user verification at 604.
    ''' </summary>
    Public Event DeleteDatasourceRecordCompleted As DeleteDatasourceRecordCompletedEventHandler
    Public Event DeleteProgramRecordCompleted As DeleteProgramRecordCompletedEventHandler
    ''' <summary>
    ''' Verifying a user for deletion and deleting the user are separate operations. A handler
    ''' on this event is not raised when DeleteUserRecord completes.
    ''' </summary>
    Public Event VerifyEligibleDeleteUserCompleted As VerifyEligibleDeleteUserCompletedEventHandler
    ''' <summary>
    ''' Event 605. DeleteUserRecordCompleted pairs with field 605.
    ''' </summary>
    Public Event DeleteUserRecordCompleted As DeleteUserRecordCompletedEventHandler
    ''' <summary>
    ''' Event 606. DuplicateTemplateRecordCompleted pairs with field 606.
    ''' </summary>
    Public Event DuplicateTemplateRecordCompleted As DuplicateTemplateRecordCompletedEventHandler
    ''' <summary>
    ''' Event 607. GetUserUpdateRecordCompleted is separate from
    ''' GetUserBusUnitUpdateRecordCompleted, the final event at 608.
    ''' </summary>
    Public Event GetUserUpdateRecordCompleted As GetUserUpdateRecordCompletedEventHandler
    ''' <summary>
    ''' This is the last event, number 608. It pairs with
    ''' GetUserBusUnitUpdateRecordOperationCompleted, the last field.
    ''' </summary>
    Public Event GetUserBusUnitUpdateRecordCompleted As GetUserBusUnitUpdateRecordCompletedEventHandler

End Class
