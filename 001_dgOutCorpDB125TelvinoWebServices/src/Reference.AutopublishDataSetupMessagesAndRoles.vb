' Defines the data classes that carry autopublish reports, data setups, server entries, messages,
' custom reports, child menus, roles and feature measurements to and from an XML web service
' through XmlSerializer. Each entity class keeps private backing fields behind public read/write
' properties, and XmlSerializer maps each such property to an XML element of the same name in the
' namespace set by XmlTypeAttribute. The classes named ...Information each wrap one entity, and
' the two ...Range classes hold an array of those wrappers plus a separate total, so a response
' nests range, then wrapper, then entity. No accessor validates, converts or raises events, so
' every value, Nothing included, passes through unchanged.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Partial Public Class AutopublishReportInformationRange
    
    ''' <summary>
    ''' Holds the wrapped report entries and starts as Nothing. XmlSerializer writes this array as a
    ''' SponserAPList element with one AutopublishReportInformation child per entry, leaves the
    ''' element out when the array is Nothing, and writes an empty element for a zero-length array.
    ''' </summary>
    Private sponserAPListField() As AutopublishReportInformation
    
    ''' <summary>
    ''' Kept apart from the array, and nothing in this class ties it to SponserAPList.Length. A
    ''' sender that fills 10 entries and sets 250 puts exactly those two numbers on the wire, so
    ''' readers must not treat the count as the array size.
    ''' </summary>
    Private totalRecordNumberField As Integer
    
    ''' <summary>
    ''' The getter hands back the array reference itself, not a copy, so a caller that changes an
    ''' element of the returned array changes this object's contents too.
    ''' </summary>
    Public Property SponserAPList() As AutopublishReportInformation()
        Get
            Return Me.sponserAPListField
        End Get
        Set
            ' Accepts Nothing, which empties the list. Code that indexes into SponserAPList has to
            ' check for Nothing first.
            Me.sponserAPListField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Being Integer, the count cannot exceed 2,147,483,647. A larger number in incoming XML makes
    ''' deserialization fail instead of wrapping around.
    ''' </summary>
    Public Property TotalRecordNumber() As Integer
        Get
            Return Me.totalRecordNumberField
        End Get
        Set
            Me.totalRecordNumberField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Partial Public Class AutopublishReportInformation
    
    ''' <summary>
    ''' The extra wrapper layer means each AutopublishReportInformation element holds a
    ''' SponserAutopublishReport element, so code walking a range reads
    ''' range.SponserAPList(i).SponserAutopublishReport.
    ''' </summary>
    Private sponserAutopublishReportField As AutopublishReport
    
    ''' <summary>
    ''' Stays Nothing unless it is set, and the inner element is then left out. A reader can
    ''' therefore meet an entry with no report in it and should test for Nothing before
    ''' dereferencing.
    ''' </summary>
    Public Property SponserAutopublishReport() As AutopublishReport
        Get
            Return Me.sponserAutopublishReportField
        End Get
        Set
            ' Stores the reference it is given, so later changes made through that same
            ' AutopublishReport object show up here as well.
            Me.sponserAutopublishReportField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Partial Public Class AutopublishReport
    
    ''' <summary>
    ''' Long key that starts at 0 when never assigned, so an object built without setting it carries
    ''' 0 rather than no value.
    ''' </summary>
    Private autopublishReportIDField As Long
    
    ''' <summary>
    ''' Strings in this class start as Nothing, and XmlSerializer leaves out the element of a String
    ''' property that is Nothing, while an empty string produces an empty element; a reader can
    ''' therefore tell unset from blank.
    ''' </summary>
    Private reportNameField As String
    
    ''' <summary>
    ''' DataSourceID, PartID, DeviceID and DatasetID are Strings here, but DataSetup declares the
    ''' same-named IDs as Long. Moving values between the two classes needs an explicit conversion,
    ''' and text that is not numeric cannot become a Long.
    ''' </summary>
    Private dataSourceIDField As String
    
    Private partIDField As String
    
    Private deviceIDField As String
    
    ''' <summary>
    ''' Text form of a dataset identifier. DatasetIdInt further down is a separate Long field, and
    ''' setting one never updates the other, so the two can disagree unless the caller keeps them in
    ''' step.
    ''' </summary>
    Private datasetIDField As String
    
    Private queryIDField As Long
    
    ''' <summary>
    ''' String-typed, so any text set here travels as-is with no numeric check in this class.
    ''' </summary>
    Private lastNField As String
    
    ''' <summary>
    ''' TemplateID and ReportTypeID are Long while TriggerID below is a String, so they differ in
    ''' how they are compared and parsed even though all three are identifiers.
    ''' </summary>
    Private templateIDField As Long
    
    Private reportTypeIDField As Long
    
    Private triggerIDField As String
    
    Private triggerValueField As String
    
    ''' <summary>
    ''' OutputID is numeric while its companion OutputValue is free text. The pair is stored
    ''' independently, and nothing here checks that one fits the other.
    ''' </summary>
    Private outputIDField As Long
    
    Private outputValueField As String
    
    Private descriptionField As String
    
    ''' <summary>
    ''' A Long status code stored as given. This class attaches no meaning to particular values.
    ''' </summary>
    Private statusField As Long
    
    ''' <summary>
    ''' Date fields hold DateTime.MinValue until assigned and are still written as xs:dateTime.
    ''' XmlSerializer chooses the time-zone suffix from the value's Kind: Utc gets Z, Local gets the
    ''' local offset and Unspecified gets none.
    ''' </summary>
    Private recordDateField As Date
    
    Private lastRunDateField As Date
    
    ''' <summary>
    ''' LastRunMessage and AutopublishReportErrorMessage are separate Strings. Setting one leaves
    ''' the other untouched.
    ''' </summary>
    Private lastRunMessageField As String
    
    ''' <summary>
    ''' Integer while most other ID fields in this class are Long, so a value above 2,147,483,647
    ''' cannot be stored here or read into it from XML.
    ''' </summary>
    Private sessionRunResultIDField As Integer
    
    Private contactNameField As String
    
    Private emailGroupIDField As Integer
    
    Private externalOutputIDField As Integer
    
    Private autopublishReportErrorMessageField As String
    
    Private standardOrAdvanceField As Integer
    
    ''' <summary>
    ''' ServerConfigId is Integer here and in DataSetup, so the two classes use matching types for
    ''' this field, unlike the DataSourceID family.
    ''' </summary>
    Private serverConfigIdField As Integer
    
    Private apSetupIDField As Long
    
    Private batchIDField As Long
    
    ''' <summary>
    ''' Independent of the String DatasetID above. See that field for keeping the two in step.
    ''' </summary>
    Private datasetIdIntField As Long
    
    ''' <summary>
    ''' XmlSerializer takes the property name, not the field name, as the element name, so renaming
    ''' a property such as AutopublishReportID changes the XML the service sees.
    ''' SerializableAttribute runtime serialization uses the backing field names instead, so
    ''' renaming a field affects that path only.
    ''' </summary>
    Public Property AutopublishReportID() As Long
        Get
            Return Me.autopublishReportIDField
        End Get
        Set
            Me.autopublishReportIDField = value
        End Set
    End Property
    
    Public Property ReportName() As String
        Get
            Return Me.reportNameField
        End Get
        Set
            Me.reportNameField = value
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
    
    Public Property PartID() As String
        Get
            Return Me.partIDField
        End Get
        Set
            Me.partIDField = value
        End Set
    End Property
    
    Public Property DeviceID() As String
        Get
            Return Me.deviceIDField
        End Get
        Set
            Me.deviceIDField = value
        End Set
    End Property
    
    Public Property DatasetID() As String
        Get
            Return Me.datasetIDField
        End Get
        Set
            Me.datasetIDField = value
        End Set
    End Property
    
    Public Property QueryID() As Long
        Get
            Return Me.queryIDField
        End Get
        Set
            Me.queryIDField = value
        End Set
    End Property
    
    Public Property LastN() As String
        Get
            Return Me.lastNField
        End Get
        Set
            Me.lastNField = value
        End Set
    End Property
    
    Public Property TemplateID() As Long
        Get
            Return Me.templateIDField
        End Get
        Set
            Me.templateIDField = value
        End Set
    End Property
    
    Public Property ReportTypeID() As Long
        Get
            Return Me.reportTypeIDField
        End Get
        Set
            Me.reportTypeIDField = value
        End Set
    End Property
    
    Public Property TriggerID() As String
        Get
            Return Me.triggerIDField
        End Get
        Set
            Me.triggerIDField = value
        End Set
    End Property
    
    Public Property TriggerValue() As String
        Get
            Return Me.triggerValueField
        End Get
        Set
            Me.triggerValueField = value
        End Set
    End Property
    
    Public Property OutputID() As Long
        Get
            Return Me.outputIDField
        End Get
        Set
            Me.outputIDField = value
        End Set
    End Property
    
    Public Property OutputValue() As String
        Get
            Return Me.outputValueField
        End Get
        Set
            Me.outputValueField = value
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
    
    Public Property Status() As Long
        Get
            Return Me.statusField
        End Get
        Set
            Me.statusField = value
        End Set
    End Property
    
    Public Property RecordDate() As Date
        Get
            Return Me.recordDateField
        End Get
        Set
            Me.recordDateField = value
        End Set
    End Property
    
    Public Property LastRunDate() As Date
        Get
            Return Me.lastRunDateField
        End Get
        Set
            Me.lastRunDateField = value
        End Set
    End Property
    
    Public Property LastRunMessage() As String
        Get
            Return Me.lastRunMessageField
        End Get
        Set
            Me.lastRunMessageField = value
        End Set
    End Property
    
    Public Property SessionRunResultID() As Integer
        Get
            Return Me.sessionRunResultIDField
        End Get
        Set
            Me.sessionRunResultIDField = value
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
    
    Public Property EmailGroupID() As Integer
        Get
            Return Me.emailGroupIDField
        End Get
        Set
            Me.emailGroupIDField = value
        End Set
    End Property
    
    Public Property ExternalOutputID() As Integer
        Get
            Return Me.externalOutputIDField
        End Get
        Set
            Me.externalOutputIDField = value
        End Set
    End Property
    
    Public Property AutopublishReportErrorMessage() As String
        Get
            Return Me.autopublishReportErrorMessageField
        End Get
        Set
            Me.autopublishReportErrorMessageField = value
        End Set
    End Property
    
    Public Property StandardOrAdvance() As Integer
        Get
            Return Me.standardOrAdvanceField
        End Get
        Set
            Me.standardOrAdvanceField = value
        End Set
    End Property
    
    Public Property ServerConfigId() As Integer
        Get
            Return Me.serverConfigIdField
        End Get
        Set
            Me.serverConfigIdField = value
        End Set
    End Property
    
    Public Property ApSetupID() As Long
        Get
            Return Me.apSetupIDField
        End Get
        Set
            Me.apSetupIDField = value
        End Set
    End Property
    
    Public Property BatchID() As Long
        Get
            Return Me.batchIDField
        End Get
        Set
            Me.batchIDField = value
        End Set
    End Property
    
    Public Property DatasetIdInt() As Long
        Get
            Return Me.datasetIdIntField
        End Get
        Set
            Me.datasetIdIntField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Partial Public Class DataSetupInformationRange
    
    ''' <summary>
    ''' Same layout as the autopublish range: an array of DataSetupInformation wrappers, written as
    ''' a SponserList element and left out when Nothing.
    ''' </summary>
    Private sponserListField() As DataSetupInformation
    
    ''' <summary>
    ''' Carried on its own with no link to SponserList.Length, so a count of 0 alongside a filled
    ''' array, or the other way round, serializes unchanged.
    ''' </summary>
    Private totalRecordNumberField As Integer
    
    ''' <summary>
    ''' Returns the live array reference, so changes made through the returned array reach this
    ''' object.
    ''' </summary>
    Public Property SponserList() As DataSetupInformation()
        Get
            Return Me.sponserListField
        End Get
        Set
            Me.sponserListField = value
        End Set
    End Property
    
    Public Property TotalRecordNumber() As Integer
        Get
            Return Me.totalRecordNumberField
        End Get
        Set
            Me.totalRecordNumberField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Partial Public Class DataSetupInformation
    
    ''' <summary>
    ''' Single wrapped DataSetup. It is reached as range.SponserList(i).SponserDataSetup and may be
    ''' Nothing when the XML held no inner element.
    ''' </summary>
    Private sponserDataSetupField As DataSetup
    
    Public Property SponserDataSetup() As DataSetup
        Get
            Return Me.sponserDataSetupField
        End Get
        Set
            Me.sponserDataSetupField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Partial Public Class DataSetup
    
    ''' <summary>
    ''' Long key that defaults to 0. Like every numeric field here, 0 is a normal value and does not
    ''' mean the record is absent.
    ''' </summary>
    Private dataSetupIDField As Long
    
    Private dataSetupNameField As String
    
    Private dataSetupDescField As String
    
    ''' <summary>
    ''' DataSourceID, PartID, DeviceID and DataSetID are Long in this class but String in
    ''' AutopublishReport, so copying between the two needs conversion in the String-to-Long
    ''' direction.
    ''' </summary>
    Private dataSourceIDField As Long
    
    ''' <summary>
    ''' Each numeric ID in this class has a matching name String beside it. The two are stored
    ''' separately, and nothing here checks that a name matches its ID.
    ''' </summary>
    Private dataSourceNameField As String
    
    Private partIDField As Long
    
    Private partNameField As String
    
    Private deviceIDField As Long
    
    Private deviceNameField As String
    
    Private dataSetIDField As Long
    
    Private dataSetNameField As String
    
    ''' <summary>
    ''' FolderStructure, OutputLogFile, FileExtension and LogFile are plain Strings. This class does
    ''' no path or extension checking, so any text, including an invalid path, passes through.
    ''' </summary>
    Private folderStructureField As String
    
    Private outputLogFileField As String
    
    ''' <summary>
    ''' Long identifier stored with no lookup or check in this class.
    ''' </summary>
    Private dcsTranslatoridField As Long
    
    Private fileExtensionField As String
    
    ''' <summary>
    ''' Held as a Long rather than as a list of rules, so whatever the number encodes has to be
    ''' decoded by the code that reads it.
    ''' </summary>
    Private validationRulesField As Long
    
    ''' <summary>
    ''' Short, so only -32,768 to 32,767 fits. A larger number in incoming XML makes deserialization
    ''' fail.
    ''' </summary>
    Private logLevelField As Short
    
    Private logFileField As String
    
    ''' <summary>
    ''' Autopull, Active, Normal and SingleLoad are Integers, not Booleans, so any integer passes
    ''' through. This class maps none of them to true or false.
    ''' </summary>
    Private autopullField As Integer
    
    Private activeField As Integer
    
    Private normalField As Integer
    
    Private singleLoadField As Integer
    
    ''' <summary>
    ''' Integer interval stored as given, with no unit conversion and no range check; 0 and negative
    ''' numbers are kept as they are.
    ''' </summary>
    Private loadIntervalField As Integer
    
    ''' <summary>
    ''' Contact1 and Contact2 are two independent Long fields. Nothing here stops them from holding
    ''' the same value.
    ''' </summary>
    Private contact1Field As Long
    
    Private contact2Field As Long
    
    Private serverConfigIdField As Integer
    
    ''' <summary>
    ''' Short like LogLevel, so the same -32,768 to 32,767 limit applies when the value is read from
    ''' XML.
    ''' </summary>
    Private statusOfObjField As Short
    
    ''' <summary>
    ''' Free-text error slot carried in the payload. It is not tied to any exception in this class.
    ''' </summary>
    Private errorMessageField As String
    
    Private triggerValueField As String
    
    ''' <summary>
    ''' ExpectedSamples, ExpectedFrequency and EstMeasTime are Longs kept independently. Nothing
    ''' here derives one from another or checks that they agree.
    ''' </summary>
    Private expectedSamplesField As Long
    
    Private expectedFrequencyField As Long
    
    Private estMeasTimeField As Long
    
    ''' <summary>
    ''' As with every class here, the property names are the XML element names, so they must stay
    ''' the same on both sides of the exchange.
    ''' </summary>
    Public Property DataSetupID() As Long
        Get
            Return Me.dataSetupIDField
        End Get
        Set
            Me.dataSetupIDField = value
        End Set
    End Property
    
    Public Property DataSetupName() As String
        Get
            Return Me.dataSetupNameField
        End Get
        Set
            Me.dataSetupNameField = value
        End Set
    End Property
    
    Public Property DataSetupDesc() As String
        Get
            Return Me.dataSetupDescField
        End Get
        Set
            Me.dataSetupDescField = value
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
    
    Public Property DataSourceName() As String
        Get
            Return Me.dataSourceNameField
        End Get
        Set
            Me.dataSourceNameField = value
        End Set
    End Property
    
    Public Property PartID() As Long
        Get
            Return Me.partIDField
        End Get
        Set
            Me.partIDField = value
        End Set
    End Property
    
    Public Property PartName() As String
        Get
            Return Me.partNameField
        End Get
        Set
            Me.partNameField = value
        End Set
    End Property
    
    Public Property DeviceID() As Long
        Get
            Return Me.deviceIDField
        End Get
        Set
            Me.deviceIDField = value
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
    
    Public Property DataSetID() As Long
        Get
            Return Me.dataSetIDField
        End Get
        Set
            Me.dataSetIDField = value
        End Set
    End Property
    
    Public Property DataSetName() As String
        Get
            Return Me.dataSetNameField
        End Get
        Set
            Me.dataSetNameField = value
        End Set
    End Property
    
    Public Property FolderStructure() As String
        Get
            Return Me.folderStructureField
        End Get
        Set
            Me.folderStructureField = value
        End Set
    End Property
    
    Public Property OutputLogFile() As String
        Get
            Return Me.outputLogFileField
        End Get
        Set
            Me.outputLogFileField = value
        End Set
    End Property
    
    Public Property DcsTranslatorid() As Long
        Get
            Return Me.dcsTranslatoridField
        End Get
        Set
            Me.dcsTranslatoridField = value
        End Set
    End Property
    
    Public Property FileExtension() As String
        Get
            Return Me.fileExtensionField
        End Get
        Set
            Me.fileExtensionField = value
        End Set
    End Property
    
    Public Property ValidationRules() As Long
        Get
            Return Me.validationRulesField
        End Get
        Set
            Me.validationRulesField = value
        End Set
    End Property
    
    Public Property LogLevel() As Short
        Get
            Return Me.logLevelField
        End Get
        Set
            Me.logLevelField = value
        End Set
    End Property
    
    Public Property LogFile() As String
        Get
            Return Me.logFileField
        End Get
        Set
            Me.logFileField = value
        End Set
    End Property
    
    Public Property Autopull() As Integer
        Get
            Return Me.autopullField
        End Get
        Set
            Me.autopullField = value
        End Set
    End Property
    
    Public Property Active() As Integer
        Get
            Return Me.activeField
        End Get
        Set
            Me.activeField = value
        End Set
    End Property
    
    Public Property Normal() As Integer
        Get
            Return Me.normalField
        End Get
        Set
            Me.normalField = value
        End Set
    End Property
    
    Public Property SingleLoad() As Integer
        Get
            Return Me.singleLoadField
        End Get
        Set
            Me.singleLoadField = value
        End Set
    End Property
    
    Public Property LoadInterval() As Integer
        Get
            Return Me.loadIntervalField
        End Get
        Set
            Me.loadIntervalField = value
        End Set
    End Property
    
    Public Property Contact1() As Long
        Get
            Return Me.contact1Field
        End Get
        Set
            Me.contact1Field = value
        End Set
    End Property
    
    Public Property Contact2() As Long
        Get
            Return Me.contact2Field
        End Get
        Set
            Me.contact2Field = value
        End Set
    End Property
    
    Public Property ServerConfigId() As Integer
        Get
            Return Me.serverConfigIdField
        End Get
        Set
            Me.serverConfigIdField = value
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
    
    Public Property TriggerValue() As String
        Get
            Return Me.triggerValueField
        End Get
        Set
            Me.triggerValueField = value
        End Set
    End Property
    
    Public Property ExpectedSamples() As Long
        Get
            Return Me.expectedSamplesField
        End Get
        Set
            Me.expectedSamplesField = value
        End Set
    End Property
    
    Public Property ExpectedFrequency() As Long
        Get
            Return Me.expectedFrequencyField
        End Get
        Set
            Me.expectedFrequencyField = value
        End Set
    End Property
    
    Public Property EstMeasTime() As Long
        Get
            Return Me.estMeasTimeField
        End Get
        Set
            Me.estMeasTimeField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Partial Public Class ServersEntry
    
    ''' <summary>
    ''' Integer key that defaults to 0 when never set.
    ''' </summary>
    Private serverIDField As Integer
    
    Private serverNameField As String
    
    ''' <summary>
    ''' ServerType and ServerComb are free-text Strings with no set of allowed values enforced here.
    ''' </summary>
    Private serverTypeField As String
    
    Private serverCombField As String
    
    ''' <summary>
    ''' Held as a String, so no address format is checked. An IPv4 or IPv6 literal, a host name or
    ''' an empty string are all stored the same way.
    ''' </summary>
    Private serverIPField As String
    
    ''' <summary>
    ''' Integer status, not a Boolean, so any integer value passes through unchanged.
    ''' </summary>
    Private activeStatusField As Integer
    
    Private descriptionField As String
    
    ''' <summary>
    ''' The property is spelled DateTimeEnrty, and that exact spelling is the XML element name, so
    ''' correcting it on one side only would stop the value from matching.
    ''' </summary>
    Private dateTimeEnrtyField As Date
    
    ''' <summary>
    ''' Integer level stored as given, with no range enforced in this class.
    ''' </summary>
    Private groupLevelField As Integer
    
    ''' <summary>
    ''' The field begins with a lowercase d, but the property, and therefore the XML element, is
    ''' DNSServerName.
    ''' </summary>
    Private dNSServerNameField As String
    
    Private domainNameField As String
    
    ''' <summary>
    ''' NetUserID and NetPwd are carried as ordinary String element text, like every other String in
    ''' this file.
    ''' </summary>
    Private netUserIDField As String
    
    Private netPwdField As String
    
    ''' <summary>
    ''' Free-text error slot in the payload, separate from ActiveStatus.
    ''' </summary>
    Private errorMessageField As String
    
    ''' <summary>
    ''' Accessors only read and write the backing fields, so assignment order between properties
    ''' does not matter.
    ''' </summary>
    Public Property ServerID() As Integer
        Get
            Return Me.serverIDField
        End Get
        Set
            Me.serverIDField = value
        End Set
    End Property
    
    Public Property ServerName() As String
        Get
            Return Me.serverNameField
        End Get
        Set
            Me.serverNameField = value
        End Set
    End Property
    
    Public Property ServerType() As String
        Get
            Return Me.serverTypeField
        End Get
        Set
            Me.serverTypeField = value
        End Set
    End Property
    
    Public Property ServerComb() As String
        Get
            Return Me.serverCombField
        End Get
        Set
            Me.serverCombField = value
        End Set
    End Property
    
    Public Property ServerIP() As String
        Get
            Return Me.serverIPField
        End Get
        Set
            Me.serverIPField = value
        End Set
    End Property
    
    Public Property ActiveStatus() As Integer
        Get
            Return Me.activeStatusField
        End Get
        Set
            Me.activeStatusField = value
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
    
    Public Property DateTimeEnrty() As Date
        Get
            Return Me.dateTimeEnrtyField
        End Get
        Set
            Me.dateTimeEnrtyField = value
        End Set
    End Property
    
    Public Property GroupLevel() As Integer
        Get
            Return Me.groupLevelField
        End Get
        Set
            Me.groupLevelField = value
        End Set
    End Property
    
    Public Property DNSServerName() As String
        Get
            Return Me.dNSServerNameField
        End Get
        Set
            Me.dNSServerNameField = value
        End Set
    End Property
    
    Public Property DomainName() As String
        Get
            Return Me.domainNameField
        End Get
        Set
            Me.domainNameField = value
        End Set
    End Property
    
    Public Property NetUserID() As String
        Get
            Return Me.netUserIDField
        End Get
        Set
            Me.netUserIDField = value
        End Set
    End Property
    
    Public Property NetPwd() As String
        Get
            Return Me.netPwdField
        End Get
        Set
            Me.netPwdField = value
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

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Partial Public Class ServersEntryInformation
    
    ''' <summary>
    ''' Wraps a single ServersEntry. It may be Nothing after deserialization when the inner element
    ''' is missing.
    ''' </summary>
    Private sponserServersEntryField As ServersEntry
    
    Public Property SponserServersEntry() As ServersEntry
        Get
            Return Me.sponserServersEntryField
        End Get
        Set
            Me.sponserServersEntryField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Partial Public Class QDMMessage
    
    ''' <summary>
    ''' Integer key that defaults to 0.
    ''' </summary>
    Private msgIDField As Integer
    
    ''' <summary>
    ''' MsgGroupID, MsgModuleID and MsgFormID are numeric keys, each stored beside an optional name
    ''' String. The pairs are not checked against each other.
    ''' </summary>
    Private msgGroupIDField As Integer
    
    Private msgGroupField As String
    
    Private msgModuleIDField As Integer
    
    Private msgModuleNameField As String
    
    ''' <summary>
    ''' ModuleStatus and MsgStatus are separate Integers. Changing one does not affect the other.
    ''' </summary>
    Private moduleStatusField As Integer
    
    Private msgFormIDField As Integer
    
    ''' <summary>
    ''' MsgKey and MsgValue form a text pair stored as given. This class enforces no uniqueness of
    ''' keys across messages.
    ''' </summary>
    Private msgKeyField As String
    
    Private msgValueField As String
    
    Private descriptionField As String
    
    ''' <summary>
    ''' Holds DateTime.MinValue until assigned, and its XML suffix depends on the value's Kind as
    ''' with the other Date fields.
    ''' </summary>
    Private msgDateTimeField As Date
    
    Private msgStatusField As Integer
    
    ''' <summary>
    ''' MsgImagePath and MsgAudioPath are plain Strings. No file existence or path format is checked
    ''' here.
    ''' </summary>
    Private msgImagePathField As String
    
    Private msgAudioPathField As String
    
    ''' <summary>
    ''' Free-text String despite the flag-like name, so any text, not just a yes/no value, passes
    ''' through.
    ''' </summary>
    Private flag1Field As String
    
    Private errorMessageField As String
    
    Public Property MsgID() As Integer
        Get
            Return Me.msgIDField
        End Get
        Set
            Me.msgIDField = value
        End Set
    End Property
    
    Public Property MsgGroupID() As Integer
        Get
            Return Me.msgGroupIDField
        End Get
        Set
            Me.msgGroupIDField = value
        End Set
    End Property
    
    Public Property MsgGroup() As String
        Get
            Return Me.msgGroupField
        End Get
        Set
            Me.msgGroupField = value
        End Set
    End Property
    
    Public Property MsgModuleID() As Integer
        Get
            Return Me.msgModuleIDField
        End Get
        Set
            Me.msgModuleIDField = value
        End Set
    End Property
    
    Public Property MsgModuleName() As String
        Get
            Return Me.msgModuleNameField
        End Get
        Set
            Me.msgModuleNameField = value
        End Set
    End Property
    
    Public Property ModuleStatus() As Integer
        Get
            Return Me.moduleStatusField
        End Get
        Set
            Me.moduleStatusField = value
        End Set
    End Property
    
    Public Property MsgFormID() As Integer
        Get
            Return Me.msgFormIDField
        End Get
        Set
            Me.msgFormIDField = value
        End Set
    End Property
    
    Public Property MsgKey() As String
        Get
            Return Me.msgKeyField
        End Get
        Set
            Me.msgKeyField = value
        End Set
    End Property
    
    Public Property MsgValue() As String
        Get
            Return Me.msgValueField
        End Get
        Set
            Me.msgValueField = value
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
    
    Public Property MsgDateTime() As Date
        Get
            Return Me.msgDateTimeField
        End Get
        Set
            Me.msgDateTimeField = value
        End Set
    End Property
    
    Public Property MsgStatus() As Integer
        Get
            Return Me.msgStatusField
        End Get
        Set
            Me.msgStatusField = value
        End Set
    End Property
    
    Public Property MsgImagePath() As String
        Get
            Return Me.msgImagePathField
        End Get
        Set
            Me.msgImagePathField = value
        End Set
    End Property
    
    Public Property MsgAudioPath() As String
        Get
            Return Me.msgAudioPathField
        End Get
        Set
            Me.msgAudioPathField = value
        End Set
    End Property
    
    Public Property Flag1() As String
        Get
            Return Me.flag1Field
        End Get
        Set
            Me.flag1Field = value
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

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Partial Public Class QDMMessageInformation
    
    ''' <summary>
    ''' Wraps one QDMMessage, giving each message its own SponserQDMMessage element inside the
    ''' wrapper.
    ''' </summary>
    Private sponserQDMMessageField As QDMMessage
    
    Public Property SponserQDMMessage() As QDMMessage
        Get
            Return Me.sponserQDMMessageField
        End Get
        Set
            Me.sponserQDMMessageField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Partial Public Class CustomReport
    
    ''' <summary>
    ''' Integer key that defaults to 0.
    ''' </summary>
    Private customReportIDField As Integer
    
    Private customReportNameField As String
    
    Private descriptionField As String
    
    ''' <summary>
    ''' Mode and CustomApplication are free-text Strings. No allowed-value list is enforced in this
    ''' class.
    ''' </summary>
    Private modeField As String
    
    Private customApplicationField As String
    
    Private customStatusField As Integer
    
    ''' <summary>
    ''' Integer reference to another report ID. Nothing here checks that it exists or that it
    ''' differs from CustomReportID, so a report can point at itself.
    ''' </summary>
    Private customParentIDField As Integer
    
    ''' <summary>
    ''' Integer rather than text, unlike OutputValue in AutopublishReport, so it carries only
    ''' numbers.
    ''' </summary>
    Private customOutputField As Integer
    
    ''' <summary>
    ''' Holds DateTime.MinValue until assigned.
    ''' </summary>
    Private customDateTimeField As Date
    
    Private customGroupLevelField As Integer
    
    Private errorMessageField As String
    
    Public Property CustomReportID() As Integer
        Get
            Return Me.customReportIDField
        End Get
        Set
            Me.customReportIDField = value
        End Set
    End Property
    
    Public Property CustomReportName() As String
        Get
            Return Me.customReportNameField
        End Get
        Set
            Me.customReportNameField = value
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
    
    Public Property Mode() As String
        Get
            Return Me.modeField
        End Get
        Set
            Me.modeField = value
        End Set
    End Property
    
    Public Property CustomApplication() As String
        Get
            Return Me.customApplicationField
        End Get
        Set
            Me.customApplicationField = value
        End Set
    End Property
    
    Public Property CustomStatus() As Integer
        Get
            Return Me.customStatusField
        End Get
        Set
            Me.customStatusField = value
        End Set
    End Property
    
    Public Property CustomParentID() As Integer
        Get
            Return Me.customParentIDField
        End Get
        Set
            Me.customParentIDField = value
        End Set
    End Property
    
    Public Property CustomOutput() As Integer
        Get
            Return Me.customOutputField
        End Get
        Set
            Me.customOutputField = value
        End Set
    End Property
    
    Public Property CustomDateTime() As Date
        Get
            Return Me.customDateTimeField
        End Get
        Set
            Me.customDateTimeField = value
        End Set
    End Property
    
    Public Property CustomGroupLevel() As Integer
        Get
            Return Me.customGroupLevelField
        End Get
        Set
            Me.customGroupLevelField = value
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

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Partial Public Class CustomReportInformation
    
    ''' <summary>
    ''' Wraps one CustomReport and may be Nothing after reading XML that lacks the inner element.
    ''' </summary>
    Private sponserCustomReportField As CustomReport
    
    Public Property SponserCustomReport() As CustomReport
        Get
            Return Me.sponserCustomReportField
        End Get
        Set
            Me.sponserCustomReportField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Partial Public Class ChildMenu
    
    ''' <summary>
    ''' MasterMenuId and ChildMenuId are Longs. The parent link is by value only, and this class
    ''' keeps no reference to a parent object.
    ''' </summary>
    Private masterMenuIdField As Long
    
    Private childMenuIdField As Long
    
    ''' <summary>
    ''' The master title is copied into each child record, so renaming a master menu means updating
    ''' every ChildMenu that carries its title.
    ''' </summary>
    Private masterMenuTitleField As String
    
    Private childMenuTitleField As String
    
    Private childMenuDescField As String
    
    ''' <summary>
    ''' The property is spelled ChidMenuUrl, and that spelling is the XML element name. The URL text
    ''' is stored without validation.
    ''' </summary>
    Private chidMenuUrlField As String
    
    Private errorMessageField As String
    
    ''' <summary>
    ''' Integer status stored as given, with no meaning attached to its values here.
    ''' </summary>
    Private statusField As Integer
    
    Private menuRecordDateField As Date
    
    ''' <summary>
    ''' Plain Integer. This class does no sorting and allows duplicate values, so any ordering by
    ''' SortOrder happens in the consuming code.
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
    
    Public Property ChildMenuId() As Long
        Get
            Return Me.childMenuIdField
        End Get
        Set
            Me.childMenuIdField = value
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
    
    Public Property ChildMenuTitle() As String
        Get
            Return Me.childMenuTitleField
        End Get
        Set
            Me.childMenuTitleField = value
        End Set
    End Property
    
    Public Property ChildMenuDesc() As String
        Get
            Return Me.childMenuDescField
        End Get
        Set
            Me.childMenuDescField = value
        End Set
    End Property
    
    Public Property ChidMenuUrl() As String
        Get
            Return Me.chidMenuUrlField
        End Get
        Set
            Me.chidMenuUrlField = value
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

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Partial Public Class ChildMenuInformation
    
    ''' <summary>
    ''' Wraps one ChildMenu and is reached through SponserChildMenu.
    ''' </summary>
    Private sponserChildMenuField As ChildMenu
    
    Public Property SponserChildMenu() As ChildMenu
        Get
            Return Me.sponserChildMenuField
        End Get
        Set
            Me.sponserChildMenuField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Partial Public Class Roles
    
    ''' <summary>
    ''' Long key that defaults to 0.
    ''' </summary>
    Private roleIdField As Long
    
    Private roleNameField As String
    
    Private statusField As Integer
    
    Private recordDateTimeField As Date
    
    ''' <summary>
    ''' Stored count, not computed from any user list in this class, so it is only as current as the
    ''' code that set it.
    ''' </summary>
    Private totalUsersField As Integer
    
    ''' <summary>
    ''' Free-text error slot carried with the role data.
    ''' </summary>
    Private errorMessageField As String
    
    Public Property RoleId() As Long
        Get
            Return Me.roleIdField
        End Get
        Set
            Me.roleIdField = value
        End Set
    End Property
    
    Public Property RoleName() As String
        Get
            Return Me.roleNameField
        End Get
        Set
            Me.roleNameField = value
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
    
    Public Property RecordDateTime() As Date
        Get
            Return Me.recordDateTimeField
        End Get
        Set
            Me.recordDateTimeField = value
        End Set
    End Property
    
    Public Property TotalUsers() As Integer
        Get
            Return Me.totalUsersField
        End Get
        Set
            Me.totalUsersField = value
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

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Partial Public Class RolesInformation
    
    ''' <summary>
    ''' Wraps one Roles entry under a SponserRoles element.
    ''' </summary>
    Private sponserRolesField As Roles
    
    Public Property SponserRoles() As Roles
        Get
            Return Me.sponserRolesField
        End Get
        Set
            Me.sponserRolesField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Partial Public Class NominalInfo
    
    ''' <summary>
    ''' FeatureID and MeasID are separate Long keys held in one flat record, so a feature with
    ''' several measurements appears as several NominalInfo objects that repeat the feature fields.
    ''' </summary>
    Private featureIDField As Long
    
    ''' <summary>
    ''' Long here, matching DataSetup.DataSetID but not the String DatasetID of AutopublishReport.
    ''' </summary>
    Private dataSetIDField As Long
    
    Private featureNameField As String
    
    Private featureTypeField As String
    
    ''' <summary>
    ''' Location and vector components are Doubles. XmlSerializer writes infinities and NaN as INF,
    ''' -INF and NaN, and those tokens read back to the same special values.
    ''' </summary>
    Private location_xField As Double
    
    Private location_yField As Double
    
    Private location_zField As Double
    
    Private featureDescriptionField As String
    
    ''' <summary>
    ''' Stored as three independent Doubles with no scaling or length check, so (0, 0, 2) is kept as
    ''' (0, 0, 2).
    ''' </summary>
    Private vector_IField As Double
    
    Private vector_JField As Double
    
    Private vector_KField As Double
    
    ''' <summary>
    ''' Free-text String stored without interpretation.
    ''' </summary>
    Private areaField As String
    
    Private measIDField As Long
    
    Private measureNameField As String
    
    Private measureTypeField As String
    
    ''' <summary>
    ''' A String while MeasureUSL and MeasureLSL are Doubles, so comparing the nominal against the
    ''' limits means parsing it first, and text that is not a number cannot be compared.
    ''' </summary>
    Private measureNominalField As String
    
    ''' <summary>
    ''' Nothing enforces MeasureLSL &lt;= MeasureUSL. An upper limit of 9.5 with a lower limit of
    ''' 10.5 is stored and serialized unchanged.
    ''' </summary>
    Private measureUSLField As Double
    
    Private measureLSLField As Double
    
    ''' <summary>
    ''' Holds a Long, unlike RecordDate which is a Date, so no date conversion happens for it.
    ''' Whatever number is set travels as-is.
    ''' </summary>
    Private lastModifiedDateField As Long
    
    ''' <summary>
    ''' Holds DateTime.MinValue until assigned, and its XML suffix follows the value's Kind.
    ''' </summary>
    Private recordDateField As Date
    
    Private measureDescriptionField As String
    
    ''' <summary>
    ''' MeanShift, its description and its timestamp are three separate fields. Setting the Double
    ''' leaves the description and date unchanged.
    ''' </summary>
    Private meanShiftField As Double
    
    Private meanShiftDesciptionField As String
    
    Private meanShiftDateTimeField As Date
    
    ''' <summary>
    ''' Integer count stored as given, not derived from the MeasureActual fields.
    ''' </summary>
    Private measCountField As Integer
    
    ''' <summary>
    ''' MeasureActual and MeasureActualLast1 to Last3 are four independent Doubles. Setting
    ''' MeasureActual does not move the old value into Last1, so any history shift must be done by
    ''' the caller in Last3, Last2, Last1 order to avoid overwriting.
    ''' </summary>
    Private measureActualField As Double
    
    Private measureActualLast1Field As Double
    
    Private measureActualLast2Field As Double
    
    Private measureActualLast3Field As Double
    
    ''' <summary>
    ''' Three independent trace Strings with no ordering or format enforced between them.
    ''' </summary>
    Private tracefieldSeq1Field As String
    
    Private tracefieldSeq2Field As String
    
    Private tracefieldSeq3Field As String
    
    ''' <summary>
    ''' URL and LRL are Strings here, not Doubles like MeasureUSL and MeasureLSL, so they carry text
    ''' exactly as given.
    ''' </summary>
    Private uRLField As String
    
    Private lRLField As String
    
    ''' <summary>
    ''' Like the ErrorMessage of the other entity classes, a plain String with no link to exception
    ''' handling in this class.
    ''' </summary>
    Private errorMessageField As String
    
    ''' <summary>
    ''' Property names again double as element names, so renaming any of these changes the XML and
    ''' breaks matching with the other side.
    ''' </summary>
    Public Property FeatureID() As Long
        Get
            Return Me.featureIDField
        End Get
        Set
            Me.featureIDField = value
        End Set
    End Property
    
    Public Property DataSetID() As Long
        Get
            Return Me.dataSetIDField
        End Get
        Set
            Me.dataSetIDField = value
        End Set
    End Property
    
    Public Property FeatureName() As String
        Get
            Return Me.featureNameField
        End Get
        Set
            Me.featureNameField = value
        End Set
    End Property
    
    Public Property FeatureType() As String
        Get
            Return Me.featureTypeField
        End Get
        Set
            Me.featureTypeField = value
        End Set
    End Property
    
    Public Property Location_x() As Double
        Get
            Return Me.location_xField
        End Get
        Set
            Me.location_xField = value
        End Set
    End Property
    
    Public Property Location_y() As Double
        Get
            Return Me.location_yField
        End Get
        Set
            Me.location_yField = value
        End Set
    End Property
    
    Public Property Location_z() As Double
        Get
            Return Me.location_zField
        End Get
        Set
            Me.location_zField = value
        End Set
    End Property
    
    Public Property FeatureDescription() As String
        Get
            Return Me.featureDescriptionField
        End Get
        Set
            Me.featureDescriptionField = value
        End Set
    End Property
    
    Public Property Vector_I() As Double
        Get
            Return Me.vector_IField
        End Get
        Set
            Me.vector_IField = value
        End Set
    End Property
    
    Public Property Vector_J() As Double
        Get
            Return Me.vector_JField
        End Get
        Set
            Me.vector_JField = value
        End Set
    End Property
    
    Public Property Vector_K() As Double
        Get
            Return Me.vector_KField
        End Get
        Set
            Me.vector_KField = value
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
    
    Public Property MeasID() As Long
        Get
            Return Me.measIDField
        End Get
        Set
            Me.measIDField = value
        End Set
    End Property
    
    Public Property MeasureName() As String
        Get
            Return Me.measureNameField
        End Get
        Set
            Me.measureNameField = value
        End Set
    End Property
    
    Public Property MeasureType() As String
        Get
            Return Me.measureTypeField
        End Get
        Set
            Me.measureTypeField = value
        End Set
    End Property
    
    Public Property MeasureNominal() As String
        Get
            Return Me.measureNominalField
        End Get
        Set
            Me.measureNominalField = value
        End Set
    End Property
    
    Public Property MeasureUSL() As Double
        Get
            Return Me.measureUSLField
        End Get
        Set
            Me.measureUSLField = value
        End Set
    End Property
    
    Public Property MeasureLSL() As Double
        Get
            Return Me.measureLSLField
        End Get
        Set
            Me.measureLSLField = value
        End Set
    End Property
    
    Public Property LastModifiedDate() As Long
        Get
            Return Me.lastModifiedDateField
        End Get
        Set
            Me.lastModifiedDateField = value
        End Set
    End Property
    
    Public Property RecordDate() As Date
        Get
            Return Me.recordDateField
        End Get
        Set
            Me.recordDateField = value
        End Set
    End Property
    
    Public Property MeasureDescription() As String
        Get
            Return Me.measureDescriptionField
        End Get
        Set
            Me.measureDescriptionField = value
        End Set
    End Property
    
    Public Property MeanShift() As Double
        Get
            Return Me.meanShiftField
        End Get
        Set
            Me.meanShiftField = value
        End Set
    End Property
    
    Public Property MeanShiftDesciption() As String
        Get
            Return Me.meanShiftDesciptionField
        End Get
        Set
            Me.meanShiftDesciptionField = value
        End Set
    End Property
    
    Public Property MeanShiftDateTime() As Date
        Get
            Return Me.meanShiftDateTimeField
        End Get
        Set
            Me.meanShiftDateTimeField = value
        End Set
    End Property
    
    Public Property MeasCount() As Integer
        Get
            Return Me.measCountField
        End Get
        Set
            Me.measCountField = value
        End Set
    End Property
    
    Public Property MeasureActual() As Double
        Get
            Return Me.measureActualField
        End Get
        Set
            Me.measureActualField = value
        End Set
    End Property
    
    Public Property MeasureActualLast1() As Double
        Get
            Return Me.measureActualLast1Field
        End Get
        Set
            Me.measureActualLast1Field = value
        End Set
    End Property
    
    Public Property MeasureActualLast2() As Double
        Get
            Return Me.measureActualLast2Field
        End Get
        Set
            Me.measureActualLast2Field = value
        End Set
    End Property
    
    Public Property MeasureActualLast3() As Double
        Get
            Return Me.measureActualLast3Field
        End Get
        Set
            Me.measureActualLast3Field = value
        End Set
    End Property
    
    Public Property TracefieldSeq1() As String
        Get
            Return Me.tracefieldSeq1Field
        End Get
        Set
            Me.tracefieldSeq1Field = value
        End Set
    End Property
    
    Public Property TracefieldSeq2() As String
        Get
            Return Me.tracefieldSeq2Field
        End Get
        Set
            Me.tracefieldSeq2Field = value
        End Set
    End Property
    
    Public Property TracefieldSeq3() As String
        Get
            Return Me.tracefieldSeq3Field
        End Get
        Set
            Me.tracefieldSeq3Field = value
        End Set
    End Property
    
    Public Property URL() As String
        Get
            Return Me.uRLField
        End Get
        Set
            Me.uRLField = value
        End Set
    End Property
    
    Public Property LRL() As String
        Get
            Return Me.lRLField
        End Get
        Set
            Me.lRLField = value
        End Set
    End Property
    
    Public Property ErrorMessage() As String
        Get
            Return Me.errorMessageField
        End Get
        Set
            ' Like every setter in this file, it stores the value with no check, so Nothing clears
            ' the message and the element is then left out of the XML.
            Me.errorMessageField = value
        End Set
    End Property
End Class
