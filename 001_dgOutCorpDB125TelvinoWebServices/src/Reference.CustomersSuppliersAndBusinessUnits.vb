' Defines XML-serializable record classes for satellite station sessions, summary report types,
' level-one configuration rows, programs, customers, suppliers and business units. Each record
' keeps its data in private fields behind plain get/set properties, and matching single-property
' wrapper classes each nest one record. A group of classes derived from AsyncCompletedEventArgs
' carries the outcome of asynchronous calls: the constructor stores an object array with the
' error, cancel flag and user state, and Result checks for failure before casting the first array
' element to a typed array or a Date. No state is shared between types, and Result throws instead
' of returning when Error is set or Cancelled is true.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' Wraps exactly one Batch object so that XmlSerializer writes it as a nested element named
''' SponserBatchInformation inside this type's element. DebuggerStepThrough makes the debugger step
''' over these accessors. The XmlType attribute puts the type in the namespace it names, so XML from
''' any other namespace will not bind to it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class BatchInformation
    
    ''' <summary>
    ''' Starts as Nothing. XmlSerializer leaves a null reference out of the output instead of
    ''' writing an empty element, so readers must handle a wrapper with no Batch inside.
    ''' </summary>
    Private sponserBatchInformationField As Batch
    
    Public Property SponserBatchInformation() As Batch
        Get
            Return Me.sponserBatchInformationField
        End Get
        Set
            Me.sponserBatchInformationField = value
        End Set
    End Property
End Class

''' <summary>
''' One session row with identifiers, names, timing and status. XmlSerializer maps each public
''' read/write property to a child element of the same name, so renaming a property changes the XML
''' element name and the incoming data would no longer bind to it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class SatelliteStationSession
    
    ''' <summary>
    ''' Long fields hold the full 64-bit range, so an identifier such as 3000000000, which is too
    ''' large for Integer (maximum 2147483647), still fits. Value-type fields default to 0 and are
    ''' always serialized, even when never set.
    ''' </summary>
    Private sSIdField As Long
    
    Private nameField As String
    
    Private apIdField As Long
    
    Private intervalField As Long
    
    ''' <summary>
    ''' RecordTime is a Date and is parsed when the XML is read. An unset value stays at
    ''' Date.MinValue and is written out as that value, not left out.
    ''' </summary>
    Private recordTimeField As Date
    
    ''' <summary>
    ''' NumSamples is an Integer, while the other counters and identifiers in this class are Long,
    ''' so a value above 2147483647 for this element will not fit here.
    ''' </summary>
    Private numSamplesField As Integer
    
    Private apNameField As String
    
    Private datasetIdField As Long
    
    Private datasetNameField As String
    
    Private machineIdField As Long
    
    Private machineNameField As String
    
    ''' <summary>
    ''' Status is stored as a raw Integer. This class attaches no meaning to particular values, so
    ''' any code that compares it with fixed numbers decides those meanings itself.
    ''' </summary>
    Private statusField As Integer
    
    ''' <summary>
    ''' LastUpdate, StartTime and ElapsedTime are Strings, unlike RecordTime. Their text passes
    ''' through without any date or duration parsing, so any formatting or arithmetic falls to the
    ''' code that reads them.
    ''' </summary>
    Private lastUpdateField As String
    
    Private startTimeField As String
    
    Private elapsedTimeField As String
    
    Private mcNameField As String
    
    Private deviceNameField As String
    
    Private jobNameField As String
    
    ''' <summary>
    ''' ErrorMessage sits on the record itself, so an error can come back as an ordinary object with
    ''' this text set instead of as an exception. Callers need to check it as well as the completion
    ''' Error.
    ''' </summary>
    Private errorMessageField As String
    
    Private jobIDField As Long
    
    ''' <summary>
    ''' DataSourceID is a Long here, but in HLCLevelOne the property of the same name is a String.
    ''' Values therefore cannot be assigned between the two without a conversion.
    ''' </summary>
    Private dataSourceIDField As Long
    
    Private loadPageField As Long
    
    Public Property SSId() As Long
        Get
            Return Me.sSIdField
        End Get
        Set
            Me.sSIdField = value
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
    
    Public Property ApId() As Long
        Get
            Return Me.apIdField
        End Get
        Set
            Me.apIdField = value
        End Set
    End Property
    
    Public Property Interval() As Long
        Get
            Return Me.intervalField
        End Get
        Set
            Me.intervalField = value
        End Set
    End Property
    
    Public Property RecordTime() As Date
        Get
            Return Me.recordTimeField
        End Get
        Set
            Me.recordTimeField = value
        End Set
    End Property
    
    Public Property NumSamples() As Integer
        Get
            Return Me.numSamplesField
        End Get
        Set
            Me.numSamplesField = value
        End Set
    End Property
    
    Public Property ApName() As String
        Get
            Return Me.apNameField
        End Get
        Set
            Me.apNameField = value
        End Set
    End Property
    
    Public Property DatasetId() As Long
        Get
            Return Me.datasetIdField
        End Get
        Set
            Me.datasetIdField = value
        End Set
    End Property
    
    Public Property DatasetName() As String
        Get
            Return Me.datasetNameField
        End Get
        Set
            Me.datasetNameField = value
        End Set
    End Property
    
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
    
    Public Property Status() As Integer
        Get
            Return Me.statusField
        End Get
        Set
            Me.statusField = value
        End Set
    End Property
    
    Public Property LastUpdate() As String
        Get
            Return Me.lastUpdateField
        End Get
        Set
            Me.lastUpdateField = value
        End Set
    End Property
    
    Public Property StartTime() As String
        Get
            Return Me.startTimeField
        End Get
        Set
            Me.startTimeField = value
        End Set
    End Property
    
    Public Property ElapsedTime() As String
        Get
            Return Me.elapsedTimeField
        End Get
        Set
            Me.elapsedTimeField = value
        End Set
    End Property
    
    Public Property McName() As String
        Get
            Return Me.mcNameField
        End Get
        Set
            Me.mcNameField = value
        End Set
    End Property
    
    Public Property DeviceName() As String
        Get
            Return Me.deviceNameField
        End Get
        Set
            Me.deviceNameField = value
        End Set
    End Property
    
    Public Property JobName() As String
        Get
            Return Me.jobNameField
        End Get
        Set
            Me.jobNameField = value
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
    
    Public Property JobID() As Long
        Get
            Return Me.jobIDField
        End Get
        Set
            Me.jobIDField = value
        End Set
    End Property
    
    Public Property DataSourceID() As Long
        Get
            Return Me.dataSourceIDField
        End Get
        Set
            Me.dataSourceIDField = value
        End Set
    End Property
    
    Public Property LoadPage() As Long
        Get
            Return Me.loadPageField
        End Get
        Set
            Me.loadPageField = value
        End Set
    End Property
End Class

''' <summary>
''' Nests one SatelliteStationSession under the element SponserSatelliteStationSession. When the
''' inner session is missing from the XML, the property stays Nothing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class SatelliteStationSessionInformation
    
    Private sponserSatelliteStationSessionField As SatelliteStationSession
    
    Public Property SponserSatelliteStationSession() As SatelliteStationSession
        Get
            Return Me.sponserSatelliteStationSessionField
        End Get
        Set
            Me.sponserSatelliteStationSessionField = value
        End Set
    End Property
End Class

''' <summary>
''' Describes a summary report type: its name, style sheet, group and flags. Its GroupId is a Long,
''' while the GroupID on Program, Customer, Suppliers and BusUnit is an Integer, so a group value
''' above 2147483647 fits here but in none of those classes.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class SummaryReportType
    
    Private summaryReportTypeIdField As Long
    
    Private summaryReportTypeNameField As String
    
    ''' <summary>
    ''' StyleSheet is stored as plain text. Nothing in this class reads, checks or applies it.
    ''' </summary>
    Private styleSheetField As String
    
    Private descriptionField As String
    
    Private groupNameField As String
    
    Private statusField As Integer
    
    Private groupIdField As Long
    
    ''' <summary>
    ''' XmlType and DownLoadCSV are Long numbers, not Booleans. XmlSerializer accepts any integer
    ''' text for them, so a value such as 2 binds just as 1 or 0 would, and the reader has to
    ''' interpret it.
    ''' </summary>
    Private xmlTypeField As Long
    
    Private downLoadCSVField As Long
    
    ''' <summary>
    ''' An unset RecordTime keeps Date.MinValue and is serialized as that value.
    ''' </summary>
    Private recordTimeField As Date
    
    Private errorMessageField As String
    
    Public Property SummaryReportTypeId() As Long
        Get
            Return Me.summaryReportTypeIdField
        End Get
        Set
            Me.summaryReportTypeIdField = value
        End Set
    End Property
    
    Public Property SummaryReportTypeName() As String
        Get
            Return Me.summaryReportTypeNameField
        End Get
        Set
            Me.summaryReportTypeNameField = value
        End Set
    End Property
    
    Public Property StyleSheet() As String
        Get
            Return Me.styleSheetField
        End Get
        Set
            Me.styleSheetField = value
        End Set
    End Property
    
    Public Property Description() As String
        Get
            Return Me.descriptionField
        End Get
        Set
            Me.descriptionField = value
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
    
    Public Property Status() As Integer
        Get
            Return Me.statusField
        End Get
        Set
            Me.statusField = value
        End Set
    End Property
    
    Public Property GroupId() As Long
        Get
            Return Me.groupIdField
        End Get
        Set
            Me.groupIdField = value
        End Set
    End Property
    
    Public Property XmlType() As Long
        Get
            Return Me.xmlTypeField
        End Get
        Set
            Me.xmlTypeField = value
        End Set
    End Property
    
    Public Property DownLoadCSV() As Long
        Get
            Return Me.downLoadCSVField
        End Get
        Set
            Me.downLoadCSVField = value
        End Set
    End Property
    
    Public Property RecordTime() As Date
        Get
            Return Me.recordTimeField
        End Get
        Set
            Me.recordTimeField = value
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
''' Nests one SummaryReportType under the element SponserSummaryReportType. Because the property is
''' named differently from the type, the XML element name comes from the property, not the class.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class SummaryReportTypeInformation
    
    Private sponserSummaryReportTypeField As SummaryReportType
    
    Public Property SponserSummaryReportType() As SummaryReportType
        Get
            Return Me.sponserSummaryReportTypeField
        End Get
        Set
            Me.sponserSummaryReportTypeField = value
        End Set
    End Property
End Class

''' <summary>
''' Nests a single Contact under SponserContact. This file puts no constraint on Contact beyond its
''' being serializable by XmlSerializer along with this wrapper.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class ContactInformation
    
    Private sponserContactField As Contact
    
    Public Property SponserContact() As Contact
        Get
            Return Me.sponserContactField
        End Get
        Set
            Me.sponserContactField = value
        End Set
    End Property
End Class

''' <summary>
''' Holds one level-one configuration row that ties a config ID, setup ID and level ID together with
''' display text, a contact and access settings. The property names stay exactly as written because
''' XmlSerializer uses them as element names.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class HLCLevelOne
    
    Private hLCConfigIDField As Long
    
    Private hLCSetupIDField As Long
    
    Private hLCSetupNameField As String
    
    Private hLCLevelIDField As Long
    
    Private hLCConfigNameField As String
    
    Private hLCDescriptionField As String
    
    Private titleField As String
    
    Private hLCGroupField As String
    
    ''' <summary>
    ''' HLCActive is an Integer flag, not a Boolean. The XML must contain integer text such as 0 or
    ''' 1, and text like "true" would fail to deserialize.
    ''' </summary>
    Private hLCActiveField As Integer
    
    Private hLCContactNameField As String
    
    ''' <summary>
    ''' HLChartContactID is a Long, while HLCContactName carries the text form. The two are not
    ''' linked by any code here, so updating one does not update the other.
    ''' </summary>
    Private hLChartContactIDField As Long
    
    Private errorMessageField As String
    
    ''' <summary>
    ''' DataSourceID is a String in this class, though the property of the same name in
    ''' SatelliteStationSession is a Long. Any digits or text in the element pass through unchanged.
    ''' </summary>
    Private dataSourceIDField As String
    
    ''' <summary>
    ''' AccessLevel, SummaryStatsDownload and SummaryStatsXmlType are Integers, whereas
    ''' SummaryReportType holds the similar download and XML-type values as Long. Copying from that
    ''' class needs a narrowing conversion, which Option Strict Off allows silently, and it
    ''' overflows above 2147483647.
    ''' </summary>
    Private accessLevelField As Integer
    
    Private summaryStatsDownloadField As Integer
    
    Private styleSheetField As String
    
    Private summaryStatsXmlTypeField As Integer
    
    Public Property HLCConfigID() As Long
        Get
            Return Me.hLCConfigIDField
        End Get
        Set
            Me.hLCConfigIDField = value
        End Set
    End Property
    
    Public Property HLCSetupID() As Long
        Get
            Return Me.hLCSetupIDField
        End Get
        Set
            Me.hLCSetupIDField = value
        End Set
    End Property
    
    Public Property HLCSetupName() As String
        Get
            Return Me.hLCSetupNameField
        End Get
        Set
            Me.hLCSetupNameField = value
        End Set
    End Property
    
    Public Property HLCLevelID() As Long
        Get
            Return Me.hLCLevelIDField
        End Get
        Set
            Me.hLCLevelIDField = value
        End Set
    End Property
    
    Public Property HLCConfigName() As String
        Get
            Return Me.hLCConfigNameField
        End Get
        Set
            Me.hLCConfigNameField = value
        End Set
    End Property
    
    Public Property HLCDescription() As String
        Get
            Return Me.hLCDescriptionField
        End Get
        Set
            Me.hLCDescriptionField = value
        End Set
    End Property
    
    Public Property Title() As String
        Get
            Return Me.titleField
        End Get
        Set
            Me.titleField = value
        End Set
    End Property
    
    Public Property HLCGroup() As String
        Get
            Return Me.hLCGroupField
        End Get
        Set
            Me.hLCGroupField = value
        End Set
    End Property
    
    Public Property HLCActive() As Integer
        Get
            Return Me.hLCActiveField
        End Get
        Set
            Me.hLCActiveField = value
        End Set
    End Property
    
    Public Property HLCContactName() As String
        Get
            Return Me.hLCContactNameField
        End Get
        Set
            Me.hLCContactNameField = value
        End Set
    End Property
    
    Public Property HLChartContactID() As Long
        Get
            Return Me.hLChartContactIDField
        End Get
        Set
            Me.hLChartContactIDField = value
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
    
    Public Property DataSourceID() As String
        Get
            Return Me.dataSourceIDField
        End Get
        Set
            Me.dataSourceIDField = value
        End Set
    End Property
    
    Public Property AccessLevel() As Integer
        Get
            Return Me.accessLevelField
        End Get
        Set
            Me.accessLevelField = value
        End Set
    End Property
    
    Public Property SummaryStatsDownload() As Integer
        Get
            Return Me.summaryStatsDownloadField
        End Get
        Set
            Me.summaryStatsDownloadField = value
        End Set
    End Property
    
    Public Property StyleSheet() As String
        Get
            Return Me.styleSheetField
        End Get
        Set
            Me.styleSheetField = value
        End Set
    End Property
    
    Public Property SummaryStatsXmlType() As Integer
        Get
            Return Me.summaryStatsXmlTypeField
        End Get
        Set
            Me.summaryStatsXmlTypeField = value
        End Set
    End Property
End Class

''' <summary>
''' Nests one HLCLevelOne under SponserHLCLevelOne. The class name is spelled differently from the
''' other wrappers, and that name, as written, is the XML type name in the namespace.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class HLCLevelOneInformaion
    
    Private sponserHLCLevelOneField As HLCLevelOne
    
    Public Property SponserHLCLevelOne() As HLCLevelOne
        Get
            Return Me.sponserHLCLevelOneField
        End Get
        Set
            Me.sponserHLCLevelOneField = value
        End Set
    End Property
End Class

''' <summary>
''' One program record with a description, a date range, an image path and group membership. It
''' shares the ErrorMessage, Status, GroupID and GroupName shape with Customer, Suppliers and
''' BusUnit.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class Program
    
    Private programIDField As Long
    
    Private programNameField As String
    
    Private programTypeField As String
    
    Private programDescriptionField As String
    
    ''' <summary>
    ''' StartDate and EndDate are independent Date fields. No check keeps EndDate at or after
    ''' StartDate, and either one left unset is Date.MinValue.
    ''' </summary>
    Private startDateField As Date
    
    Private endDateField As Date
    
    Private areaField As String
    
    ''' <summary>
    ''' ProgramImagePath is plain text. Nothing here resolves it or checks that it exists.
    ''' </summary>
    Private programImagePathField As String
    
    ''' <summary>
    ''' StatusOfObj is a Short (range -32768 to 32767) and is separate from the Integer Status
    ''' further down. A value such as 40000 fits Status but overflows this field during
    ''' deserialization.
    ''' </summary>
    Private statusOfObjField As Short
    
    Private errorMessageField As String
    
    Private statusField As Integer
    
    Private groupIDField As Integer
    
    Private groupNameField As String
    
    Public Property ProgramID() As Long
        Get
            Return Me.programIDField
        End Get
        Set
            Me.programIDField = value
        End Set
    End Property
    
    Public Property ProgramName() As String
        Get
            Return Me.programNameField
        End Get
        Set
            Me.programNameField = value
        End Set
    End Property
    
    Public Property ProgramType() As String
        Get
            Return Me.programTypeField
        End Get
        Set
            Me.programTypeField = value
        End Set
    End Property
    
    Public Property ProgramDescription() As String
        Get
            Return Me.programDescriptionField
        End Get
        Set
            Me.programDescriptionField = value
        End Set
    End Property
    
    Public Property StartDate() As Date
        Get
            Return Me.startDateField
        End Get
        Set
            Me.startDateField = value
        End Set
    End Property
    
    Public Property EndDate() As Date
        Get
            Return Me.endDateField
        End Get
        Set
            Me.endDateField = value
        End Set
    End Property
    
    Public Property Area() As String
        Get
            Return Me.areaField
        End Get
        Set
            Me.areaField = value
        End Set
    End Property
    
    Public Property ProgramImagePath() As String
        Get
            Return Me.programImagePathField
        End Get
        Set
            Me.programImagePathField = value
        End Set
    End Property
    
    Public Property StatusOfObj() As Short
        Get
            Return Me.statusOfObjField
        End Get
        Set
            Me.statusOfObjField = value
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
    
    Public Property GroupID() As Integer
        Get
            Return Me.groupIDField
        End Get
        Set
            Me.groupIDField = value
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
End Class

''' <summary>
''' Nests one Program under SponserProgram. GetProgramListByGroupIDCompletedEventArgs delivers
''' arrays of this wrapper.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class ProgramInformation
    
    Private sponserProgramField As Program
    
    Public Property SponserProgram() As Program
        Get
            Return Me.sponserProgramField
        End Get
        Set
            Me.sponserProgramField = value
        End Set
    End Property
End Class

''' <summary>
''' One customer record. It mirrors the supplier and business-unit shapes, and adds a CustomerLevel
''' text field and an unsigned CustomerStatus next to the signed Integer Status.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class Customer
    
    Private customerIDField As Long
    
    Private customerNameField As String
    
    Private customerTypeField As String
    
    Private customerLocationField As String
    
    Private customerCountryField As String
    
    Private customerDescriptionField As String
    
    Private customerLevelField As String
    
    ''' <summary>
    ''' CustomerStatus is a UShort (0 to 65535), so negative values or values of 65536 and above in
    ''' the XML cannot be stored. It is unrelated to the Integer Status field.
    ''' </summary>
    Private customerStatusField As UShort
    
    Private customerImagePathField As String
    
    ''' <summary>
    ''' As in the other records, ErrorMessage lets a customer come back with a failure text inside
    ''' an otherwise normal object.
    ''' </summary>
    Private errorMessageField As String
    
    Private statusField As Integer
    
    Private groupIDField As Integer
    
    Private groupNameField As String
    
    Public Property CustomerID() As Long
        Get
            Return Me.customerIDField
        End Get
        Set
            Me.customerIDField = value
        End Set
    End Property
    
    Public Property CustomerName() As String
        Get
            Return Me.customerNameField
        End Get
        Set
            Me.customerNameField = value
        End Set
    End Property
    
    Public Property CustomerType() As String
        Get
            Return Me.customerTypeField
        End Get
        Set
            Me.customerTypeField = value
        End Set
    End Property
    
    Public Property CustomerLocation() As String
        Get
            Return Me.customerLocationField
        End Get
        Set
            Me.customerLocationField = value
        End Set
    End Property
    
    Public Property CustomerCountry() As String
        Get
            Return Me.customerCountryField
        End Get
        Set
            Me.customerCountryField = value
        End Set
    End Property
    
    Public Property CustomerDescription() As String
        Get
            Return Me.customerDescriptionField
        End Get
        Set
            Me.customerDescriptionField = value
        End Set
    End Property
    
    Public Property CustomerLevel() As String
        Get
            Return Me.customerLevelField
        End Get
        Set
            Me.customerLevelField = value
        End Set
    End Property
    
    Public Property CustomerStatus() As UShort
        Get
            Return Me.customerStatusField
        End Get
        Set
            Me.customerStatusField = value
        End Set
    End Property
    
    Public Property CustomerImagePath() As String
        Get
            Return Me.customerImagePathField
        End Get
        Set
            Me.customerImagePathField = value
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
    
    Public Property GroupID() As Integer
        Get
            Return Me.groupIDField
        End Get
        Set
            Me.groupIDField = value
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
End Class

''' <summary>
''' Unlike the other wrappers, the property here is CustomerList, yet it holds one Customer rather
''' than a collection. GetCustomerListByGroupIDCompletedEventArgs returns arrays of this wrapper.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class CustomerInformation
    
    ''' <summary>
    ''' Holds a single Customer reference. It is Nothing until it is set or deserialized.
    ''' </summary>
    Private customerListField As Customer
    
    Public Property CustomerList() As Customer
        Get
            Return Me.customerListField
        End Get
        Set
            Me.customerListField = value
        End Set
    End Property
End Class

''' <summary>
''' One supplier record with the same field set as Customer minus the level-independent status. The
''' plural class name stands for one supplier.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class Suppliers
    
    Private supplierIDField As Long
    
    Private supplierNameField As String
    
    Private supplierTypeField As String
    
    Private supplierLocationField As String
    
    Private supplierCountryField As String
    
    Private supplierDescriptionField As String
    
    ''' <summary>
    ''' SupplierLevel is free text, just like CustomerLevel. No set of allowed values is enforced
    ''' here.
    ''' </summary>
    Private supplierLevelField As String
    
    Private supplierImagePathField As String
    
    Private statusField As Integer
    
    Private groupIDField As Integer
    
    Private errorMessageField As String
    
    Private groupNameField As String
    
    Public Property SupplierID() As Long
        Get
            Return Me.supplierIDField
        End Get
        Set
            Me.supplierIDField = value
        End Set
    End Property
    
    Public Property SupplierName() As String
        Get
            Return Me.supplierNameField
        End Get
        Set
            Me.supplierNameField = value
        End Set
    End Property
    
    Public Property SupplierType() As String
        Get
            Return Me.supplierTypeField
        End Get
        Set
            Me.supplierTypeField = value
        End Set
    End Property
    
    Public Property SupplierLocation() As String
        Get
            Return Me.supplierLocationField
        End Get
        Set
            Me.supplierLocationField = value
        End Set
    End Property
    
    Public Property SupplierCountry() As String
        Get
            Return Me.supplierCountryField
        End Get
        Set
            Me.supplierCountryField = value
        End Set
    End Property
    
    Public Property SupplierDescription() As String
        Get
            Return Me.supplierDescriptionField
        End Get
        Set
            Me.supplierDescriptionField = value
        End Set
    End Property
    
    Public Property SupplierLevel() As String
        Get
            Return Me.supplierLevelField
        End Get
        Set
            Me.supplierLevelField = value
        End Set
    End Property
    
    Public Property SupplierImagePath() As String
        Get
            Return Me.supplierImagePathField
        End Get
        Set
            Me.supplierImagePathField = value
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
    
    Public Property GroupID() As Integer
        Get
            Return Me.groupIDField
        End Get
        Set
            Me.groupIDField = value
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
    
    Public Property GroupName() As String
        Get
            Return Me.groupNameField
        End Get
        Set
            Me.groupNameField = value
        End Set
    End Property
End Class

''' <summary>
''' Wraps one Suppliers record under the element SuppliersList.
''' GetSupplierListByGroupIDCompletedEventArgs returns arrays of this wrapper.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class SupplierInformation
    
    ''' <summary>
    ''' Despite the List name, this field holds a single Suppliers object, not a collection.
    ''' </summary>
    Private suppliersListField As Suppliers
    
    Public Property SuppliersList() As Suppliers
        Get
            Return Me.suppliersListField
        End Get
        Set
            Me.suppliersListField = value
        End Set
    End Property
End Class

''' <summary>
''' One business unit record, using Bu-prefixed properties for its ID, name, type, location,
''' country, description and image path, followed by the shared status, group and error fields.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class BusUnit
    
    ''' <summary>
    ''' BuId is a Long, while GroupID in the same class is an Integer. The two ranges differ, so the
    ''' IDs cannot be swapped freely.
    ''' </summary>
    Private buIdField As Long
    
    Private buNameField As String
    
    Private buTypeField As String
    
    Private buLocationField As String
    
    Private buCountryField As String
    
    Private buDescriptionField As String
    
    Private buImagePathField As String
    
    Private statusField As Integer
    
    Private groupIDField As Integer
    
    Private errorMessageField As String
    
    Private groupNameField As String
    
    Public Property BuId() As Long
        Get
            Return Me.buIdField
        End Get
        Set
            Me.buIdField = value
        End Set
    End Property
    
    Public Property BuName() As String
        Get
            Return Me.buNameField
        End Get
        Set
            Me.buNameField = value
        End Set
    End Property
    
    Public Property BuType() As String
        Get
            Return Me.buTypeField
        End Get
        Set
            Me.buTypeField = value
        End Set
    End Property
    
    Public Property BuLocation() As String
        Get
            Return Me.buLocationField
        End Get
        Set
            Me.buLocationField = value
        End Set
    End Property
    
    Public Property BuCountry() As String
        Get
            Return Me.buCountryField
        End Get
        Set
            Me.buCountryField = value
        End Set
    End Property
    
    Public Property BuDescription() As String
        Get
            Return Me.buDescriptionField
        End Get
        Set
            Me.buDescriptionField = value
        End Set
    End Property
    
    Public Property BuImagePath() As String
        Get
            Return Me.buImagePathField
        End Get
        Set
            Me.buImagePathField = value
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
    
    Public Property GroupID() As Integer
        Get
            Return Me.groupIDField
        End Get
        Set
            Me.groupIDField = value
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
    
    Public Property GroupName() As String
        Get
            Return Me.groupNameField
        End Get
        Set
            Me.groupNameField = value
        End Set
    End Property
End Class

''' <summary>
''' Nests one BusUnit under SponserBusUnit. GetBussinesListByGroupIDCompletedEventArgs delivers
''' arrays of this wrapper.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class BusUnitInformation
    
    Private sponserBusUnitField As BusUnit
    
    Public Property SponserBusUnit() As BusUnit
        Get
            Return Me.sponserBusUnitField
        End Get
        Set
            Me.sponserBusUnitField = value
        End Set
    End Property
End Class

''' <summary>
''' Carries the outcome of one asynchronous operation. Every completion-args class below has the
''' same shape, storing a raw results array and exposing its first element through a typed Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetSummaryStatsReportTypeListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the raw outputs of the operation. Result reads only index 0, so any further elements
    ''' are ignored.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend restricts construction to code in this assembly. The exception, cancel flag and user
    ''' state go to AsyncCompletedEventArgs, which exposes them as Error, Cancelled and UserState.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Result is typed as an array of MachineInformation, whatever the class name suggests. The
    ''' first element must be that array type, or the cast throws InvalidCastException.
    ''' </summary>
    Public ReadOnly Property Result() As MachineInformation()
        Get
            ' RaiseExceptionIfNecessary throws a TargetInvocationException wrapping Error when one
            ' was given, or an InvalidOperationException when Cancelled is true. This check runs
            ' before the cast, so a failed call never reaches results(0), which might be empty or
            ' Nothing.
            Me.RaiseExceptionIfNecessary
            ' If the call succeeded and results holds one element, say an array of 3 entries,
            ' Result returns that same array. A null first element yields Nothing.
            Return CType(Me.results(0),MachineInformation())
        End Get
    End Property
End Class

''' <summary>
''' Same pattern as the other completion args, but the single result is a Date value, not an array.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetBusinessIdExpDateCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' On success this returns the Date stored at index 0. Under Option Strict Off, a first element
    ''' of Nothing converts to Date.MinValue instead of throwing.
    ''' </summary>
    Public ReadOnly Property Result() As Date
        Get
            Me.RaiseExceptionIfNecessary
            ' Index 0 must hold a Date, or a value that the Visual Basic conversion can turn into
            ' one. Otherwise the conversion throws at this line.
            Return CType(Me.results(0),Date)
        End Get
    End Property
End Class

''' <summary>
''' Completion args whose Result is an array of BusUnitInformation wrappers, each holding at most
''' one BusUnit.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetBussinesListByGroupIDCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As BusUnitInformation()
        Get
            Me.RaiseExceptionIfNecessary
            ' RaiseExceptionIfNecessary has already run, so this cast is reached only on success.
            ' An empty array is returned as-is, so callers still have to check its length.
            Return CType(Me.results(0),BusUnitInformation())
        End Get
    End Property
End Class

''' <summary>
''' Completion args whose Result is an array of SupplierInformation wrappers. Each wrapper's
''' SuppliersList holds one Suppliers record, or Nothing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetSupplierListByGroupIDCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As SupplierInformation()
        Get
            Me.RaiseExceptionIfNecessary
            ' Reading Result after an error or a cancellation throws before this line. On success,
            ' the array at index 0 is returned as the typed array.
            Return CType(Me.results(0),SupplierInformation())
        End Get
    End Property
End Class

''' <summary>
''' Completion args whose Result is an array of CustomerInformation wrappers, each with one Customer
''' under CustomerList.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetCustomerListByGroupIDCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As CustomerInformation()
        Get
            Me.RaiseExceptionIfNecessary
            ' A first element that is not a CustomerInformation array throws InvalidCastException
            ' here. This happens only after the error and cancellation checks have passed.
            Return CType(Me.results(0),CustomerInformation())
        End Get
    End Property
End Class

''' <summary>
''' Completion args whose Result is an array of ProgramInformation wrappers, each holding one
''' Program under SponserProgram.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetProgramListByGroupIDCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As ProgramInformation()
        Get
            Me.RaiseExceptionIfNecessary
            ' The first element is returned as a ProgramInformation array. Each entry's Program
            ' may still carry an ErrorMessage, which is separate from the completion Error checked
            ' above.
            Return CType(Me.results(0),ProgramInformation())
        End Get
    End Property
End Class
