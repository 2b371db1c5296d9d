''' <summary>
''' Plain property-bag classes describe records exchanged as XML: queries, jobs, buildings, machine
''' state entries, devices, status groups, dashboard report settings, report types and choices,
''' archive or delete requests, and measurement values. Most record classes are paired with a small
''' holder class whose only property is one instance of that record, so a message can carry a single
''' record nested in its own element. The Serializable and XmlType attributes let the runtime and
''' XmlSerializer read and write every public property under one shared XML namespace, using each
''' property name as the element name. Most record classes end with an ErrorMessage string that
''' travels beside the data.
''' </summary>
<System.Serializable(), System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.8.4084.0"), System.ComponentModel.DesignerCategory("code"), System.Diagnostics.DebuggerStepThrough(), System.Xml.Serialization.XmlType([Namespace]:="http://tempuri.org/")> Public Class QueryTypes
    Public Property QueryID As Integer
    Public Property QueryName As String
    Public Property QueryDesc As String
    Public Property QueryStatus As Integer
    ''' <summary>
    ''' ErrorMessage has no default and stays Nothing unless it is set; XmlSerializer leaves out a
    ''' Nothing string, so a reader should treat a missing element as no message.
    ''' </summary>
    Public Property ErrorMessage As String
End Class
''' <summary>
''' This holder's property starts as Nothing, so callers must assign a QueryTypes before reading its
''' members or they get a NullReferenceException.
''' </summary>
<System.Serializable(), System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.8.4084.0"), System.ComponentModel.DesignerCategory("code"), System.Diagnostics.DebuggerStepThrough(), System.Xml.Serialization.XmlType([Namespace]:="http://tempuri.org/")> Public Class DatasetFilterQueryInformation
    Public Property SponserQueryTypes As QueryTypes
End Class
<System.Serializable(), System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.8.4084.0"), System.ComponentModel.DesignerCategory("code"), System.Diagnostics.DebuggerStepThrough(), System.Xml.Serialization.XmlType([Namespace]:="http://tempuri.org/")> Public Class Job
    ''' <summary>
    ''' JobId and the other Long identifiers are value types, so an unset one is still written out
    ''' as 0; the receiver cannot tell 0 from an id that was never filled in.
    ''' </summary>
    Public Property JobId As Long
    Public Property JobName As String
    Public Property JobDesc As String
    ''' <summary>
    ''' JobDateTime is kept as a String, not a Date, so nothing here parses or checks its format;
    ''' the text passes through unchanged and any conversion is left to the reader.
    ''' </summary>
    Public Property JobDateTime As String
    Public Property JobReference As String
    Public Property Status As Integer
    Public Property Level As Long
    Public Property UserID As Long
    Public Property GroupID As Long
    Public Property ErrorMessage As String
End Class
<System.Serializable(), System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.8.4084.0"), System.ComponentModel.DesignerCategory("code"), System.Diagnostics.DebuggerStepThrough(), System.Xml.Serialization.XmlType([Namespace]:="http://tempuri.org/")> Public Class JobInformation
    Public Property SponserJob As Job
End Class
<System.Serializable(), System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.8.4084.0"), System.ComponentModel.DesignerCategory("code"), System.Diagnostics.DebuggerStepThrough(), System.Xml.Serialization.XmlType([Namespace]:="http://tempuri.org/")> Public Class Building
    Public Property BuildingId As Long
    Public Property BuildingName As String
    Public Property BuildingType As String
    Public Property BuildingDesc As String
    Public Property BuildingLocation As String
    Public Property BuildingImage As String
    Public Property Status As Integer
    ''' <summary>
    ''' Property names here become XML element names, so renaming BuId or any other property changes
    ''' the XML that every peer must read.
    ''' </summary>
    Public Property BuId As Long
    Public Property ErrorMessage As String
End Class
<System.Serializable(), System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.8.4084.0"), System.ComponentModel.DesignerCategory("code"), System.Diagnostics.DebuggerStepThrough(), System.Xml.Serialization.XmlType([Namespace]:="http://tempuri.org/")> Public Class BuildingInformation
    Public Property SponserBuilding As Building
End Class
''' <summary>
''' McMcState uses Long even for Status and keeps RecordTime as a real DateTime, so the serializer
''' parses the timestamp and a malformed value fails deserialization instead of passing through as
''' text.
''' </summary>
<System.Serializable(), System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.8.4084.0"), System.ComponentModel.DesignerCategory("code"), System.Diagnostics.DebuggerStepThrough(), System.Xml.Serialization.XmlType([Namespace]:="http://tempuri.org/")> Public Class McMcState
    Public Property McMcStateId As Long
    Public Property MachineId As Long
    Public Property McStateId As Long
    Public Property ToolId As Long
    Public Property OperationId As Long
    Public Property OperatorId As Long
    Public Property MonitorCount As Long
    Public Property Status As Long
    Public Property DatasetId As Long
    Public Property McMcStateDesc As String
    Public Property StateChangeMessage As String
    ''' <summary>
    ''' An unset RecordTime holds DateTime.MinValue and is still written out, because XmlSerializer
    ''' always emits value-type properties that have no matching Specified member.
    ''' </summary>
    Public Property RecordTime As DateTime
    Public Property ErrorMessage As String
End Class
<System.Serializable(), System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.8.4084.0"), System.ComponentModel.DesignerCategory("code"), System.Diagnostics.DebuggerStepThrough(), System.Xml.Serialization.XmlType([Namespace]:="http://tempuri.org/")> Public Class McMcStateInformation
    Public Property SponserMcMcState As McMcState
End Class
<System.Serializable(), System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.8.4084.0"), System.ComponentModel.DesignerCategory("code"), System.Diagnostics.DebuggerStepThrough(), System.Xml.Serialization.XmlType([Namespace]:="http://tempuri.org/")> Public Class Device
    Public Property DeviceID As Long
    Public Property Name As String
    Public Property Location As String
    Public Property Type As String
    Public Property Contact As String
    Public Property Email As String
    Public Property Address As String
    ''' <summary>
    ''' Both calibration dates are Date values and can never be Nothing, so code that checks for a
    ''' missing date must compare against Date.MinValue instead.
    ''' </summary>
    Public Property GageCalibrationDate As Date
    Public Property GageDesc As String
    Public Property ImagePath As String
    ''' <summary>
    ''' Status is a Short, GroupID an Integer and UserID a Long; these widths set the XML types, so
    ''' a peer sending a Status above 32767 makes deserialization fail.
    ''' </summary>
    Public Property Status As Short
    Public Property UserID As Long
    Public Property GroupID As Integer
    Public Property DefaultDataLoadDays As Integer
    Public Property GroupName As String
    Public Property NextCalibrationDate As Date
    Public Property NextCalibrationStatus As Integer
    Public Property FilePathAndName As String
    Public Property ErrorMessage As String
End Class
<System.Serializable(), System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.8.4084.0"), System.ComponentModel.DesignerCategory("code"), System.Diagnostics.DebuggerStepThrough(), System.Xml.Serialization.XmlType([Namespace]:="http://tempuri.org/")> Public Class DeviceInformation
    Public Property SponserDevice As Device
End Class
<System.Serializable(), System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.8.4084.0"), System.ComponentModel.DesignerCategory("code"), System.Diagnostics.DebuggerStepThrough(), System.Xml.Serialization.XmlType([Namespace]:="http://tempuri.org/")> Public Class StatusGroup
    Public Property StatusGroupId As Long
    Public Property StatusGroupName As String
    Public Property StatusGroupDesc As String
    Public Property Active As Integer
    Public Property ShareFlag As Integer
    ''' <summary>
    ''' Here RecordTime is a String, whereas McMcState.RecordTime is a DateTime, so the two records
    ''' need a conversion step before they can share date handling.
    ''' </summary>
    Public Property RecordTime As String
    Public Property GroupId As Integer
    Public Property StateGroupType As Integer
    Public Property ErrorMessage As String
End Class
<System.Serializable(), System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.8.4084.0"), System.ComponentModel.DesignerCategory("code"), System.Diagnostics.DebuggerStepThrough(), System.Xml.Serialization.XmlType([Namespace]:="http://tempuri.org/")> Public Class StatusGroupInformation
    Public Property SponserStatusGroup As StatusGroup
End Class
''' <summary>
''' The report settings are held side by side with no cross-checks, so keeping DBRStartDate before
''' DBREndDate, or making the other fields agree with DBRFilterType, is left to the callers.
''' </summary>
<System.Serializable(), System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.8.4084.0"), System.ComponentModel.DesignerCategory("code"), System.Diagnostics.DebuggerStepThrough(), System.Xml.Serialization.XmlType([Namespace]:="http://tempuri.org/")> Public Class DashboardReportParameters
    Public Property DBRId As Long
    Public Property DBRName As String
    Public Property DBRDescription As String
    Public Property DBRImage As String
    Public Property DBRTblName As String
    Public Property DBReportBy As String
    Public Property DBRValue As String
    Public Property DBRMacro As String
    Public Property DBReportType As String
    ''' <summary>
    ''' DBRFilterType is a bare Integer with no enum in this code, so the meaning of each value
    ''' lives entirely in the code that sets and reads it.
    ''' </summary>
    Public Property DBRFilterType As Integer
    Public Property DBRStartDate As Date
    Public Property DBREndDate As Date
    Public Property DBRLastNSamples As Integer
    Public Property DBRLastNDays As Integer
    Public Property DBRTriggerID As Integer
    Public Property DBRTriggerValue As String
    Public Property DBRTStatus As Integer
    Public Property DBRSingleSession As Integer
    Public Property DBROutputID As Integer
    Public Property DBROutputValue As String
    Public Property DBREmailGroupID As Integer
    Public Property DBRCreateNew As Integer
    Public Property DBRKeepLastNReports As Integer
    Public Property ContactName As String
    Public Property DBRRecordDateTime As Date
    Public Property DBRAutopublishID As Integer
    Public Property ErrorMessage As String
End Class
''' <summary>
''' The child element takes the property name DBReportParameters, not the type name
''' DashboardReportParameters.
''' </summary>
<System.Serializable(), System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.8.4084.0"), System.ComponentModel.DesignerCategory("code"), System.Diagnostics.DebuggerStepThrough(), System.Xml.Serialization.XmlType([Namespace]:="http://tempuri.org/")> Public Class DBReportInformation
    Public Property DBReportParameters As DashboardReportParameters
End Class
<System.Serializable(), System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.8.4084.0"), System.ComponentModel.DesignerCategory("code"), System.Diagnostics.DebuggerStepThrough(), System.Xml.Serialization.XmlType([Namespace]:="http://tempuri.org/")> Public Class ReportType
    Public Property ReportTypeID As Integer
    Public Property ReportTypeName As String
    Public Property LastN As Integer
    Public Property ErrorMessage As String
End Class
<System.Serializable(), System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.8.4084.0"), System.ComponentModel.DesignerCategory("code"), System.Diagnostics.DebuggerStepThrough(), System.Xml.Serialization.XmlType([Namespace]:="http://tempuri.org/")> Public Class ReportTypeInformation
    Public Property ReportType As ReportType
End Class
''' <summary>
''' Unlike the other record classes, this one has no ErrorMessage and no holder; here it is used
''' only as the element type of ReportByType.SelectValueList.
''' </summary>
<System.Serializable(), System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.8.4084.0"), System.ComponentModel.DesignerCategory("code"), System.Diagnostics.DebuggerStepThrough(), System.Xml.Serialization.XmlType([Namespace]:="http://tempuri.org/")> Public Class ActualReportValue
    Public Property ReportValue As String
End Class
<System.Serializable(), System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.8.4084.0"), System.ComponentModel.DesignerCategory("code"), System.Diagnostics.DebuggerStepThrough(), System.Xml.Serialization.XmlType([Namespace]:="http://tempuri.org/")> Public Class ReportByType
    Public Property ReportByID As Integer
    Public Property ReportByName As String
    Public Property ReportAssociatedTable As String
    Public Property ReportAssociatedValue As String
    Public Property ReportDescription As String
    Public Property ReportStatus As Integer
    Public Property ErrorMessage As String
    ''' <summary>
    ''' With two entries, the XML holds a SelectValueList element with two ActualReportValue
    ''' children; when the array is Nothing the element is left out and reads back as Nothing, so
    ''' check for Nothing before looping.
    ''' </summary>
    Public Property SelectValueList As ActualReportValue()
End Class
<System.Serializable(), System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.8.4084.0"), System.ComponentModel.DesignerCategory("code"), System.Diagnostics.DebuggerStepThrough(), System.Xml.Serialization.XmlType([Namespace]:="http://tempuri.org/")> Public Class ReportInformation
    Public Property ReportByType As ReportByType
End Class
<System.Serializable(), System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.8.4084.0"), System.ComponentModel.DesignerCategory("code"), System.Diagnostics.DebuggerStepThrough(), System.Xml.Serialization.XmlType([Namespace]:="http://tempuri.org/")> Public Class DeleteTracefield
    Public Property ArchiveLodID As Long
    Public Property HeaderID As Long
    Public Property Dataset_ID As Long
    Public Property ArchiveName As String
    Public Property ArchiveDescription As String
    ''' <summary>
    ''' FromDate and ToDate are not checked against each other here, so a ToDate earlier than
    ''' FromDate is carried exactly as given.
    ''' </summary>
    Public Property FromDate As Date
    Public Property ToDate As Date
    Public Property ArchiveOrDelete As String
    Public Property UserName As String
    ''' <summary>
    ''' The three Deleted count fields are Long value types starting at 0 and are always serialized,
    ''' so a reply that never set them still shows 0 rather than a missing count.
    ''' </summary>
    Public Property DeletedMeasDataCount As Long
    Public Property DeletedAuxValueCount As Long
    Public Property DeletedTraceFieldCount As Long
    ''' <summary>
    ''' ReportOnly is an Integer, not a Boolean, and ArchiveOrDelete and DeleteLoadOrSequenceDate
    ''' are free strings, so any value is accepted here and its meaning is decided by the code that
    ''' uses it.
    ''' </summary>
    Public Property ReportOnly As Integer
    Public Property DeleteLoadOrSequenceDate As String
    Public Property BatchID As Long
    Public Property ErrorMessage As String
End Class
<System.Serializable(), System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.8.4084.0"), System.ComponentModel.DesignerCategory("code"), System.Diagnostics.DebuggerStepThrough(), System.Xml.Serialization.XmlType([Namespace]:="http://tempuri.org/")> Public Class DeleteTracefieldInformation
    Public Property SponserDT As DeleteTracefield
End Class
<System.Serializable(), System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.8.4084.0"), System.ComponentModel.DesignerCategory("code"), System.Diagnostics.DebuggerStepThrough(), System.Xml.Serialization.XmlType([Namespace]:="http://tempuri.org/")> Public Class MeasureValues
    Public Property MeasDataID As Long
    Public Property MeasID As Long
    Public Property FeatureID As Long
    Public Property FeatureName As String
    Public Property MeasureName As String
    Public Property MeasureType As String
    ''' <summary>
    ''' MeasActual and MeasNominal are strings while the limits are Double, so a reading must be
    ''' parsed before it is compared; for example "10.5" must become 10.5 before checking that it
    ''' lies between an LSL of 10.0 and a USL of 11.0.
    ''' </summary>
    Public Property MeasActual As String
    Public Property MeasNominal As String
    Public Property MeasureUSL As Double
    Public Property MeasureLSL As Double
    ''' <summary>
    ''' LastModifiedDate is a Long, although RecordDate and MeanShiftDateTime are DateTime, and this
    ''' class does not fix how that number encodes a time.
    ''' </summary>
    Public Property LastModifiedDate As Long
    Public Property RecordDate As DateTime
    Public Property MeasureDescription As String
    ''' <summary>
    ''' Nothing links MeanShift to its description and time; when unset, MeanShift is 0.0 and
    ''' MeanShiftDateTime is DateTime.MinValue, and both are still written out.
    ''' </summary>
    Public Property MeanShift As Double
    Public Property MeanShiftDesciption As String
    Public Property MeanShiftDateTime As DateTime
    Public Property ErrorMessage As String
End Class
<System.Serializable(), System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.8.4084.0"), System.ComponentModel.DesignerCategory("code"), System.Diagnostics.DebuggerStepThrough(), System.Xml.Serialization.XmlType([Namespace]:="http://tempuri.org/")> Public Class MeasValuesInformation
    ''' <summary>
    ''' Like the other holders, SponserMV is Nothing after construction until a MeasureValues is
    ''' assigned.
    ''' </summary>
    Public Property SponserMV As MeasureValues
End Class
