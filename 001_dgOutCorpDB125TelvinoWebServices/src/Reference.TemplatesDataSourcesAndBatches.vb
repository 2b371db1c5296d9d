' Defines the records exchanged with an XML web service: templates, data sources, data set and
' device links, export requests, data setup views, resolutions, exception reviews and batches,
' plus one-property wrapper types that each nest a single record. Every type only holds private
' fields behind get/set properties, with no logic, so XML serialization maps each public property
' to an element of the same name in the namespace set by XmlTypeAttribute. Values enter when a
' response is deserialized and leave when whatever the caller assigned is serialized; no call
' order is required and instances share no state. Option Strict Off lets callers assign across the
' mixed numeric and string properties with implicit conversions that are checked only at run time.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' Holds a template together with the part, data set, author, contact and data source it belongs
''' to, plus report settings and status codes. The attribute list is repeated on every class in this
''' file. SerializableAttribute lets runtime serializers copy the private fields.
''' DebuggerStepThrough makes the debugger step over the accessors. DesignerCategory("code") keeps
''' the IDE in code view. XmlTypeAttribute places the type in the service namespace, so the element
''' names below must match that schema exactly.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class Template
    
    ''' <summary>
    ''' The backing fields hold values directly, with no validation or change tracking. Numeric
    ''' fields start at 0 and strings at Nothing. They keep those defaults when the matching XML
    ''' element is absent, so a 0 ID cannot be told apart from a missing one.
    ''' </summary>
    Private templateIDField As Long
    
    Private templateNameField As String
    
    Private templateDescField As String
    
    Private partidField As Long
    
    Private partNumberField As String
    
    Private datasetidField As Long
    
    Private datasetNameField As String
    
    Private gdzFileField As String
    
    Private nomFileField As String
    
    Private templateImagePathField As String
    
    ''' <summary>
    ''' ZeroBased and MultiPath are Short (16-bit), so only -32768 to 32767 fits; a larger number in
    ''' the incoming XML cannot be read into them and deserialization fails.
    ''' </summary>
    Private zeroBasedField As Short
    
    Private authoridField As Long
    
    Private multiPathField As Short
    
    Private authornameField As String
    
    Private contactidField As Long
    
    Private contactnameField As String
    
    Private datasourceidField As Long
    
    Private datasourcenameField As String
    
    Private reportShareLevelField As Short
    
    ''' <summary>
    ''' Date and Global.System.DateTime are the same .NET type, so the two spellings used in this
    ''' class serialize identically. An unset value is DateTime.MinValue.
    ''' </summary>
    Private templateExpiryDateField As Date
    
    Private uploadDateField As Global.System.DateTime
    
    Private recordDateTimeField As Global.System.DateTime
    
    Private templatePathField As String
    
    ''' <summary>
    ''' LastUpdated is a String, not a date, so no date parsing or format check happens on it; the
    ''' text is kept exactly as received or assigned.
    ''' </summary>
    Private lastUpdatedField As String
    
    ''' <summary>
    ''' MeanShift, ShowDoc, Action and Status are plain Integer codes. No meaning for any number is
    ''' defined in this file, so compare them only against values agreed with the service.
    ''' </summary>
    Private meanShiftField As Integer
    
    Private showDocField As Integer
    
    Private actionField As Integer
    
    Private statusField As Integer
    
    Private actionNameField As String
    
    Private reportShareTypeField As String
    
    Private reportTypeField As String
    
    ''' <summary>
    ''' The ReportAp and ReportGdz strings are carried as free text; nothing here checks, trims or
    ''' parses them.
    ''' </summary>
    Private reportApQueryField As String
    
    Private reportApCriteriaField As String
    
    Private reportApTriggerField As String
    
    Private reportGdzNameField As String
    
    Private reportApDescritionField As String
    
    Private reportGdzUploadedDateField As Date
    
    ''' <summary>
    ''' ErrorMessage is serialized like any other property. Nothing in this class sets it, so it
    ''' holds only what the service or the caller put there.
    ''' </summary>
    Private errorMessageField As String
    
    ''' <summary>
    ''' Each property passes straight through to its field. No XmlElementAttribute renames it, so
    ''' the property name itself is the XML element name. Renaming TemplateID, even by changing only
    ''' its case, would stop it matching the element the service sends, and the value would silently
    ''' stay at its default.
    ''' </summary>
    Public Property TemplateID() As Long
        Get
            Return Me.templateIDField
        End Get
        Set
            Me.templateIDField = value
        End Set
    End Property
    
    Public Property TemplateName() As String
        Get
            Return Me.templateNameField
        End Get
        Set
            Me.templateNameField = value
        End Set
    End Property
    
    Public Property TemplateDesc() As String
        Get
            Return Me.templateDescField
        End Get
        Set
            Me.templateDescField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Partid and the other mixed-case names must keep this exact casing because XML names are case
    ''' sensitive. Partid here and PartID in DataSetupView are different element names.
    ''' </summary>
    Public Property Partid() As Long
        Get
            Return Me.partidField
        End Get
        Set
            Me.partidField = value
        End Set
    End Property
    
    Public Property PartNumber() As String
        Get
            Return Me.partNumberField
        End Get
        Set
            Me.partNumberField = value
        End Set
    End Property
    
    Public Property Datasetid() As Long
        Get
            Return Me.datasetidField
        End Get
        Set
            Me.datasetidField = value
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
    
    ''' <summary>
    ''' GdzFile and NomFile hold names as strings only; no file is opened, located or checked by
    ''' this class.
    ''' </summary>
    Public Property GdzFile() As String
        Get
            Return Me.gdzFileField
        End Get
        Set
            Me.gdzFileField = value
        End Set
    End Property
    
    Public Property NomFile() As String
        Get
            Return Me.nomFileField
        End Get
        Set
            Me.nomFileField = value
        End Set
    End Property
    
    ''' <summary>
    ''' TemplateImagePath is path text only; nothing here confirms that the path exists.
    ''' </summary>
    Public Property TemplateImagePath() As String
        Get
            Return Me.templateImagePathField
        End Get
        Set
            Me.templateImagePathField = value
        End Set
    End Property
    
    ''' <summary>
    ''' ZeroBased is a Short rather than a Boolean, so it serializes as a number and accepts any
    ''' value in range, not just 0 and 1.
    ''' </summary>
    Public Property ZeroBased() As Short
        Get
            Return Me.zeroBasedField
        End Get
        Set
            Me.zeroBasedField = value
        End Set
    End Property
    
    Public Property Authorid() As Long
        Get
            Return Me.authoridField
        End Get
        Set
            Me.authoridField = value
        End Set
    End Property
    
    Public Property MultiPath() As Short
        Get
            Return Me.multiPathField
        End Get
        Set
            Me.multiPathField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Authorname and Contactname are independent of Authorid and Contactid. Setting an ID does not
    ''' update its name, so callers sending both must set both.
    ''' </summary>
    Public Property Authorname() As String
        Get
            Return Me.authornameField
        End Get
        Set
            Me.authornameField = value
        End Set
    End Property
    
    Public Property Contactid() As Long
        Get
            Return Me.contactidField
        End Get
        Set
            Me.contactidField = value
        End Set
    End Property
    
    Public Property Contactname() As String
        Get
            Return Me.contactnameField
        End Get
        Set
            Me.contactnameField = value
        End Set
    End Property
    
    Public Property Datasourceid() As Long
        Get
            Return Me.datasourceidField
        End Get
        Set
            Me.datasourceidField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Datasourcename and Datasourceid are likewise stored separately, and no code keeps them
    ''' consistent.
    ''' </summary>
    Public Property Datasourcename() As String
        Get
            Return Me.datasourcenameField
        End Get
        Set
            Me.datasourcenameField = value
        End Set
    End Property
    
    ''' <summary>
    ''' ReportShareLevel (Short) and ReportShareType (String) are kept independently; nothing ties
    ''' one to the other.
    ''' </summary>
    Public Property ReportShareLevel() As Short
        Get
            Return Me.reportShareLevelField
        End Get
        Set
            Me.reportShareLevelField = value
        End Set
    End Property
    
    ''' <summary>
    ''' TemplateExpiryDate is a value type and can never be Nothing. When the element is missing it
    ''' stays DateTime.MinValue, so code that tests for an absent expiry must compare against that
    ''' value rather than Nothing.
    ''' </summary>
    Public Property TemplateExpiryDate() As Date
        Get
            Return Me.templateExpiryDateField
        End Get
        Set
            Me.templateExpiryDateField = value
        End Set
    End Property
    
    ''' <summary>
    ''' UploadDate and RecordDateTime serialize as full date-and-time values. The DateTime Kind
    ''' decides how the time zone is written: Utc values get a Z suffix, Local values get the
    ''' machine offset, and Unspecified values get no zone marker.
    ''' </summary>
    Public Property UploadDate() As Global.System.DateTime
        Get
            Return Me.uploadDateField
        End Get
        Set
            Me.uploadDateField = value
        End Set
    End Property
    
    Public Property RecordDateTime() As Global.System.DateTime
        Get
            Return Me.recordDateTimeField
        End Get
        Set
            Me.recordDateTimeField = value
        End Set
    End Property
    
    Public Property TemplatePath() As String
        Get
            Return Me.templatePathField
        End Get
        Set
            Me.templatePathField = value
        End Set
    End Property
    
    ''' <summary>
    ''' LastUpdated is text rather than a DateTime, unlike UploadDate, so the two cannot be compared
    ''' without parsing LastUpdated first.
    ''' </summary>
    Public Property LastUpdated() As String
        Get
            Return Me.lastUpdatedField
        End Get
        Set
            Me.lastUpdatedField = value
        End Set
    End Property
    
    Public Property MeanShift() As Integer
        Get
            Return Me.meanShiftField
        End Get
        Set
            Me.meanShiftField = value
        End Set
    End Property
    
    Public Property ShowDoc() As Integer
        Get
            Return Me.showDocField
        End Get
        Set
            Me.showDocField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Action and ActionName are separate values. Setting Action does not change ActionName, so a
    ''' caller sending both must keep them in step itself.
    ''' </summary>
    Public Property Action() As Integer
        Get
            Return Me.actionField
        End Get
        Set
            Me.actionField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Status is an Integer code stored as given; no range is enforced here.
    ''' </summary>
    Public Property Status() As Integer
        Get
            Return Me.statusField
        End Get
        Set
            Me.statusField = value
        End Set
    End Property
    
    Public Property ActionName() As String
        Get
            Return Me.actionNameField
        End Get
        Set
            Me.actionNameField = value
        End Set
    End Property
    
    Public Property ReportShareType() As String
        Get
            Return Me.reportShareTypeField
        End Get
        Set
            Me.reportShareTypeField = value
        End Set
    End Property
    
    Public Property ReportType() As String
        Get
            Return Me.reportTypeField
        End Get
        Set
            Me.reportTypeField = value
        End Set
    End Property
    
    ''' <summary>
    ''' ReportApQuery holds query text as an opaque string. XML serialization escapes characters
    ''' such as &lt; and &amp; on writing and restores them on reading, so the text arrives
    ''' unchanged; nothing else is applied to it.
    ''' </summary>
    Public Property ReportApQuery() As String
        Get
            Return Me.reportApQueryField
        End Get
        Set
            Me.reportApQueryField = value
        End Set
    End Property
    
    Public Property ReportApCriteria() As String
        Get
            Return Me.reportApCriteriaField
        End Get
        Set
            Me.reportApCriteriaField = value
        End Set
    End Property
    
    ''' <summary>
    ''' ReportApCriteria and ReportApTrigger are free text like ReportApQuery, with the same
    ''' escaping on the wire.
    ''' </summary>
    Public Property ReportApTrigger() As String
        Get
            Return Me.reportApTriggerField
        End Get
        Set
            Me.reportApTriggerField = value
        End Set
    End Property
    
    Public Property ReportGdzName() As String
        Get
            Return Me.reportGdzNameField
        End Get
        Set
            Me.reportGdzNameField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The element is named ReportApDescrition exactly as written here, and the serializer matches
    ''' that name character for character.
    ''' </summary>
    Public Property ReportApDescrition() As String
        Get
            Return Me.reportApDescritionField
        End Get
        Set
            Me.reportApDescritionField = value
        End Set
    End Property
    
    ''' <summary>
    ''' ReportGdzUploadedDate follows the same DateTime rules as UploadDate and defaults to
    ''' DateTime.MinValue when absent.
    ''' </summary>
    Public Property ReportGdzUploadedDate() As Date
        Get
            Return Me.reportGdzUploadedDateField
        End Get
        Set
            Me.reportGdzUploadedDateField = value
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
''' Wraps one Template under SponserTemplate, so the XML has an outer element containing a nested
''' SponserTemplate element with the Template members inside. When the property is Nothing,
''' serialization leaves out the nested element. Reading XML without that element leaves the
''' property Nothing, so callers must check for Nothing before reading its members.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class TemplateInformation
    
    Private sponserTemplateField As Template
    
    ''' <summary>
    ''' The setter stores the reference it is given, so later changes to that Template object are
    ''' visible through this wrapper too.
    ''' </summary>
    Public Property SponserTemplate() As Template
        Get
            Return Me.sponserTemplateField
        End Get
        Set
            Me.sponserTemplateField = value
        End Set
    End Property
End Class

''' <summary>
''' Describes a data source and the business unit, supplier, customer and program it is tied to.
''' Each of those is given by an ID, a name and an image path, alongside Status and ErrorMessage.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class DataSourceInfo
    
    ''' <summary>
    ''' The ID fields are Long (64-bit), so any Int64 value fits. An absent element leaves 0.
    ''' </summary>
    Private dataSourceIdField As Long
    
    Private buIdField As Long
    
    Private supplierIdField As Long
    
    Private customerIdField As Long
    
    Private programIdField As Long
    
    ''' <summary>
    ''' DSName and DSDesc are plain strings with no length or content checks.
    ''' </summary>
    Private dSNameField As String
    
    Private imagePathField As String
    
    Private customerNameField As String
    
    Private supplierNameField As String
    
    Private programNameField As String
    
    Private businessUnitField As String
    
    Private dSDescField As String
    
    ''' <summary>
    ''' The four image-path fields sit beside the four IDs but are independent strings. Changing
    ''' BuId does not change BuIdImagePath.
    ''' </summary>
    Private buIdImagePathField As String
    
    Private supplierIdImagePathField As String
    
    Private customerIdImagePathField As String
    
    Private statusField As Integer
    
    Private programIdImagePathField As String
    
    Private errorMessageField As String
    
    ''' <summary>
    ''' As in Template, the property name is the XML element name, so DataSourceId must keep its
    ''' exact spelling and casing to match the service.
    ''' </summary>
    Public Property DataSourceId() As Long
        Get
            Return Me.dataSourceIdField
        End Get
        Set
            Me.dataSourceIdField = value
        End Set
    End Property
    
    Public Property BuId() As Long
        Get
            Return Me.buIdField
        End Get
        Set
            Me.buIdField = value
        End Set
    End Property
    
    Public Property SupplierId() As Long
        Get
            Return Me.supplierIdField
        End Get
        Set
            Me.supplierIdField = value
        End Set
    End Property
    
    Public Property CustomerId() As Long
        Get
            Return Me.customerIdField
        End Get
        Set
            Me.customerIdField = value
        End Set
    End Property
    
    Public Property ProgramId() As Long
        Get
            Return Me.programIdField
        End Get
        Set
            Me.programIdField = value
        End Set
    End Property
    
    Public Property DSName() As String
        Get
            Return Me.dSNameField
        End Get
        Set
            Me.dSNameField = value
        End Set
    End Property
    
    Public Property ImagePath() As String
        Get
            Return Me.imagePathField
        End Get
        Set
            Me.imagePathField = value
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
    
    Public Property SupplierName() As String
        Get
            Return Me.supplierNameField
        End Get
        Set
            Me.supplierNameField = value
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
    
    Public Property BusinessUnit() As String
        Get
            Return Me.businessUnitField
        End Get
        Set
            Me.businessUnitField = value
        End Set
    End Property
    
    Public Property DSDesc() As String
        Get
            Return Me.dSDescField
        End Get
        Set
            Me.dSDescField = value
        End Set
    End Property
    
    Public Property BuIdImagePath() As String
        Get
            Return Me.buIdImagePathField
        End Get
        Set
            Me.buIdImagePathField = value
        End Set
    End Property
    
    Public Property SupplierIdImagePath() As String
        Get
            Return Me.supplierIdImagePathField
        End Get
        Set
            Me.supplierIdImagePathField = value
        End Set
    End Property
    
    Public Property CustomerIdImagePath() As String
        Get
            Return Me.customerIdImagePathField
        End Get
        Set
            Me.customerIdImagePathField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The serializer takes property order from reflection, which in practice is declaration order.
    ''' Moving a property such as Status can therefore change the element order in outgoing XML, and
    ''' schemas built on ordered sequences are sensitive to that.
    ''' </summary>
    Public Property Status() As Integer
        Get
            Return Me.statusField
        End Get
        Set
            Me.statusField = value
        End Set
    End Property
    
    Public Property ProgramIdImagePath() As String
        Get
            Return Me.programIdImagePathField
        End Get
        Set
            Me.programIdImagePathField = value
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
''' Wraps one DataSourceInfo under SponserDataSourceInfo, with the same nesting and Nothing handling
''' as TemplateInformation.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class DataSourceInformation
    
    Private sponserDataSourceInfoField As DataSourceInfo
    
    Public Property SponserDataSourceInfo() As DataSourceInfo
        Get
            Return Me.sponserDataSourceInfoField
        End Get
        Set
            Me.sponserDataSourceInfoField = value
        End Set
    End Property
End Class

''' <summary>
''' Links a data set to a device, part number and data source by ID and name, with inspection
''' status, grouping flags, last-measure text, sample count and upload text. The underscore is part
''' of the type name and so of the XML type name.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class DataSet_Device
    
    Private partnumberIDField As Long
    
    Private dataSetIDField As Long
    
    Private deviceIDField As Long
    
    Private datasourceIDField As Long
    
    ''' <summary>
    ''' InspPrgStatus is an Integer and InspStatus a String; no code ties them together or derives
    ''' one from the other.
    ''' </summary>
    Private inspPrgStatusField As Integer
    
    Private inspStatusField As String
    
    Private dataSetNameField As String
    
    Private deviceNameField As String
    
    Private partnumberField As String
    
    Private imagepathField As String
    
    Private dataSetDescField As String
    
    ''' <summary>
    ''' IsGroup and ShowForAll are Integer flags rather than Boolean, so they serialize as numbers
    ''' and accept any Int32, not only 0 and 1.
    ''' </summary>
    Private isGroupField As Integer
    
    Private showForAllField As Integer
    
    ''' <summary>
    ''' LastMeasure and LastTemplateUpload are strings, and DateFormat is a separate string. Nothing
    ''' here applies DateFormat to them, so code that wants real dates must parse the text itself.
    ''' </summary>
    Private lastMeasureField As String
    
    ''' <summary>
    ''' NumSamples is an Integer (32-bit): a count above 2,147,483,647 cannot be read, whereas
    ''' DataSetupView keeps its sample counts in Long.
    ''' </summary>
    Private numSamplesField As Integer
    
    Private lastTemplateUploadField As String
    
    Private dateFormatField As String
    
    Private dataSourceNameField As String
    
    Private authNameField As String
    
    Private errorMessageField As String
    
    ''' <summary>
    ''' PartnumberID and the other IDs are Long. When the element is missing they stay 0, the same
    ''' value an unset caller-side object sends.
    ''' </summary>
    Public Property PartnumberID() As Long
        Get
            Return Me.partnumberIDField
        End Get
        Set
            Me.partnumberIDField = value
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
    
    Public Property DeviceID() As Long
        Get
            Return Me.deviceIDField
        End Get
        Set
            Me.deviceIDField = value
        End Set
    End Property
    
    Public Property DatasourceID() As Long
        Get
            Return Me.datasourceIDField
        End Get
        Set
            Me.datasourceIDField = value
        End Set
    End Property
    
    Public Property InspPrgStatus() As Integer
        Get
            Return Me.inspPrgStatusField
        End Get
        Set
            Me.inspPrgStatusField = value
        End Set
    End Property
    
    Public Property InspStatus() As String
        Get
            Return Me.inspStatusField
        End Get
        Set
            Me.inspStatusField = value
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
    
    Public Property DeviceName() As String
        Get
            Return Me.deviceNameField
        End Get
        Set
            Me.deviceNameField = value
        End Set
    End Property
    
    Public Property Partnumber() As String
        Get
            Return Me.partnumberField
        End Get
        Set
            Me.partnumberField = value
        End Set
    End Property
    
    Public Property Imagepath() As String
        Get
            Return Me.imagepathField
        End Get
        Set
            Me.imagepathField = value
        End Set
    End Property
    
    Public Property DataSetDesc() As String
        Get
            Return Me.dataSetDescField
        End Get
        Set
            Me.dataSetDescField = value
        End Set
    End Property
    
    Public Property IsGroup() As Integer
        Get
            Return Me.isGroupField
        End Get
        Set
            Me.isGroupField = value
        End Set
    End Property
    
    Public Property ShowForAll() As Integer
        Get
            Return Me.showForAllField
        End Get
        Set
            Me.showForAllField = value
        End Set
    End Property
    
    Public Property LastMeasure() As String
        Get
            Return Me.lastMeasureField
        End Get
        Set
            Me.lastMeasureField = value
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
    
    Public Property LastTemplateUpload() As String
        Get
            Return Me.lastTemplateUploadField
        End Get
        Set
            Me.lastTemplateUploadField = value
        End Set
    End Property
    
    Public Property DateFormat() As String
        Get
            Return Me.dateFormatField
        End Get
        Set
            Me.dateFormatField = value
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
    
    Public Property AuthName() As String
        Get
            Return Me.authNameField
        End Get
        Set
            Me.authNameField = value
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
''' Wraps one DataSet_Device under SponsorDataSet_Device. That member name is spelled Sponsor, while
''' the other wrappers here use Sponser, and each spelling must stay as it is to match its element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class DataSet_DeviceInformation
    
    Private sponsorDataSet_DeviceField As DataSet_Device
    
    Public Property SponsorDataSet_Device() As DataSet_Device
        Get
            Return Me.sponsorDataSet_DeviceField
        End Get
        Set
            Me.sponsorDataSet_DeviceField = value
        End Set
    End Property
End Class

''' <summary>
''' Carries the parameters of an export request. These cover which data source and set to use, a
''' date range, a filter, a record limit, a date format code, options, a return file name, sequence
''' search, a batch, four level names, data set and device names, and user and measurement IDs.
''' Unlike the record types here, it has no ErrorMessage property and no wrapper class.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class TelvinoExportDataInformation
    
    ''' <summary>
    ''' DataSourceId and SetId are Long. A request that never sets them sends 0.
    ''' </summary>
    Private dataSourceIdField As Long
    
    Private setIdField As Long
    
    ''' <summary>
    ''' StartDate and EndDate are strings, and the range is not checked here. An EndDate earlier
    ''' than StartDate, or text that is not a date, passes through unchanged.
    ''' </summary>
    Private startDateField As String
    
    Private endDateField As String
    
    Private auxtitleField As String
    
    Private filterNameField As String
    
    ''' <summary>
    ''' LastNrecords is a String, not a number. Under Option Strict Off, assigning the Integer 10
    ''' compiles and stores "10", and nothing here checks that the text is numeric.
    ''' </summary>
    Private lastNrecordsField As String
    
    ''' <summary>
    ''' SPDateFormat is an Integer code while the date fields are text; nothing here links the code
    ''' to the format of StartDate or EndDate.
    ''' </summary>
    Private sPDateFormatField As Integer
    
    Private optionsField As String
    
    ''' <summary>
    ''' RetFileName is only a string value in the request; this class neither creates nor reads any
    ''' file.
    ''' </summary>
    Private retFileNameField As String
    
    Private searchBySequenceField As String
    
    ''' <summary>
    ''' ExcludeDataMod is an Integer flag and accepts any Int32 value.
    ''' </summary>
    Private excludeDataModField As Integer
    
    Private batchIDField As Long
    
    ''' <summary>
    ''' Level1Name through Level4Name are four independent strings, and none is required. Any left
    ''' as Nothing is simply left out of the serialized XML.
    ''' </summary>
    Private level1NameField As String
    
    Private level2NameField As String
    
    Private level3NameField As String
    
    Private level4NameField As String
    
    Private datasetNameField As String
    
    Private deviceNameField As String
    
    ''' <summary>
    ''' UserID and MeasID are Long, like BatchID, so they accept any Int64 and default to 0.
    ''' </summary>
    Private userIDField As Long
    
    Private measIDField As Long
    
    Public Property DataSourceId() As Long
        Get
            Return Me.dataSourceIdField
        End Get
        Set
            Me.dataSourceIdField = value
        End Set
    End Property
    
    Public Property SetId() As Long
        Get
            Return Me.setIdField
        End Get
        Set
            Me.setIdField = value
        End Set
    End Property
    
    Public Property StartDate() As String
        Get
            Return Me.startDateField
        End Get
        Set
            Me.startDateField = value
        End Set
    End Property
    
    Public Property EndDate() As String
        Get
            Return Me.endDateField
        End Get
        Set
            Me.endDateField = value
        End Set
    End Property
    
    Public Property Auxtitle() As String
        Get
            Return Me.auxtitleField
        End Get
        Set
            Me.auxtitleField = value
        End Set
    End Property
    
    Public Property FilterName() As String
        Get
            Return Me.filterNameField
        End Get
        Set
            Me.filterNameField = value
        End Set
    End Property
    
    Public Property LastNrecords() As String
        Get
            Return Me.lastNrecordsField
        End Get
        Set
            Me.lastNrecordsField = value
        End Set
    End Property
    
    Public Property SPDateFormat() As Integer
        Get
            Return Me.sPDateFormatField
        End Get
        Set
            Me.sPDateFormatField = value
        End Set
    End Property
    
    Public Property Options() As String
        Get
            Return Me.optionsField
        End Get
        Set
            Me.optionsField = value
        End Set
    End Property
    
    Public Property RetFileName() As String
        Get
            Return Me.retFileNameField
        End Get
        Set
            Me.retFileNameField = value
        End Set
    End Property
    
    Public Property SearchBySequence() As String
        Get
            Return Me.searchBySequenceField
        End Get
        Set
            Me.searchBySequenceField = value
        End Set
    End Property
    
    Public Property ExcludeDataMod() As Integer
        Get
            Return Me.excludeDataModField
        End Get
        Set
            Me.excludeDataModField = value
        End Set
    End Property
    
    ''' <summary>
    ''' BatchID here is Long, as in DataSetupView and Batch, so batch IDs copy between these types
    ''' without conversion.
    ''' </summary>
    Public Property BatchID() As Long
        Get
            Return Me.batchIDField
        End Get
        Set
            Me.batchIDField = value
        End Set
    End Property
    
    Public Property Level1Name() As String
        Get
            Return Me.level1NameField
        End Get
        Set
            Me.level1NameField = value
        End Set
    End Property
    
    Public Property Level2Name() As String
        Get
            Return Me.level2NameField
        End Get
        Set
            Me.level2NameField = value
        End Set
    End Property
    
    Public Property Level3Name() As String
        Get
            Return Me.level3NameField
        End Get
        Set
            Me.level3NameField = value
        End Set
    End Property
    
    Public Property Level4Name() As String
        Get
            Return Me.level4NameField
        End Get
        Set
            Me.level4NameField = value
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
    
    Public Property DeviceName() As String
        Get
            Return Me.deviceNameField
        End Get
        Set
            Me.deviceNameField = value
        End Set
    End Property
    
    Public Property UserID() As Long
        Get
            Return Me.userIDField
        End Get
        Set
            Me.userIDField = value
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
End Class

''' <summary>
''' Wraps a DataSetupView under SponserDataSetupView. DataSetupViewInformation has the identical
''' member, and the two differ only in type name, which sets the XML type name. The same
''' DataSetupView instance can be placed in either.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class ManageDataInformation
    
    Private sponserDataSetupViewField As DataSetupView
    
    Public Property SponserDataSetupView() As DataSetupView
        Get
            Return Me.sponserDataSetupViewField
        End Get
        Set
            Me.sponserDataSetupViewField = value
        End Set
    End Property
End Class

''' <summary>
''' Describes a data setup together with its data source, part, device and data set. It also holds
''' the last session start and end, file and sample counters, the folder structure, data-mod and
''' batch links, a sequence file name, an auxiliary value, and server, domain and network account
''' fields.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class DataSetupView
    
    ''' <summary>
    ''' DataSetupViewID and DataSetupID are separate Long values; neither is derived from the other.
    ''' </summary>
    Private dataSetupViewIDField As Long
    
    Private dataSetupIDField As Long
    
    Private dataSetupNameField As String
    
    Private dataSourceIDField As Long
    
    Private dataSourceNameField As String
    
    Private partIDField As Long
    
    Private partNameField As String
    
    Private deviceIDField As Long
    
    Private deviceNameField As String
    
    Private dataSetIDField As Long
    
    Private dataSetNameField As String
    
    ''' <summary>
    ''' LastsessionSdate and LastsessionEdate are DateTime values that default to DateTime.MinValue.
    ''' No check makes the end fall on or after the start.
    ''' </summary>
    Private lastsessionSdateField As Date
    
    Private lastsessionEdateField As Date
    
    ''' <summary>
    ''' The counters are Long and none is computed from the others. For example, NoofsamplesPassed
    ''' 40 and NoofsamplesProcessed 50 are stored as given, and TotalSamples is not derived from
    ''' them.
    ''' </summary>
    Private noofProcessFilesField As Long
    
    Private noofsamplesProcessedField As Long
    
    Private noofsamplesPassedField As Long
    
    Private totalSamplesField As Long
    
    ''' <summary>
    ''' FolderStructure is plain text; nothing here splits it into folders or checks that any path
    ''' exists.
    ''' </summary>
    Private folderStructureField As String
    
    ''' <summary>
    ''' NooffilesPassed is a String while NoofProcessFiles is a Long. With Option Strict Off,
    ''' assigning 12 stores "12", and reading it into a Long converts back. Empty or non-numeric
    ''' text makes that conversion throw InvalidCastException at run time.
    ''' </summary>
    Private nooffilesPassedField As String
    
    ''' <summary>
    ''' DataModID and BatchID are Long links. BatchName and DataModDesc are independent text that no
    ''' code keeps in step with those IDs.
    ''' </summary>
    Private dataModIDField As Long
    
    Private batchIDField As Long
    
    Private batchNameField As String
    
    Private dataModDescField As String
    
    ''' <summary>
    ''' SeqFileName and AuxVal are carried as text without interpretation.
    ''' </summary>
    Private seqFileNameField As String
    
    Private auxValField As String
    
    ''' <summary>
    ''' ServerID is an Integer, unlike the Long IDs elsewhere in this class, so only values up to
    ''' 2,147,483,647 fit.
    ''' </summary>
    Private serverIDField As Integer
    
    ''' <summary>
    ''' DNSServerName, DomainName and NetUserID are independent strings, stored and sent exactly as
    ''' assigned.
    ''' </summary>
    Private dNSServerNameField As String
    
    Private domainNameField As String
    
    Private netUserIDField As String
    
    Private netPwdField As String
    
    Private errorMessageField As String
    
    Public Property DataSetupViewID() As Long
        Get
            Return Me.dataSetupViewIDField
        End Get
        Set
            Me.dataSetupViewIDField = value
        End Set
    End Property
    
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
    
    Public Property LastsessionSdate() As Date
        Get
            Return Me.lastsessionSdateField
        End Get
        Set
            Me.lastsessionSdateField = value
        End Set
    End Property
    
    Public Property LastsessionEdate() As Date
        Get
            Return Me.lastsessionEdateField
        End Get
        Set
            Me.lastsessionEdateField = value
        End Set
    End Property
    
    Public Property NoofProcessFiles() As Long
        Get
            Return Me.noofProcessFilesField
        End Get
        Set
            Me.noofProcessFilesField = value
        End Set
    End Property
    
    Public Property NoofsamplesProcessed() As Long
        Get
            Return Me.noofsamplesProcessedField
        End Get
        Set
            Me.noofsamplesProcessedField = value
        End Set
    End Property
    
    Public Property NoofsamplesPassed() As Long
        Get
            Return Me.noofsamplesPassedField
        End Get
        Set
            Me.noofsamplesPassedField = value
        End Set
    End Property
    
    Public Property TotalSamples() As Long
        Get
            Return Me.totalSamplesField
        End Get
        Set
            Me.totalSamplesField = value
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
    
    Public Property NooffilesPassed() As String
        Get
            Return Me.nooffilesPassedField
        End Get
        Set
            Me.nooffilesPassedField = value
        End Set
    End Property
    
    Public Property DataModID() As Long
        Get
            Return Me.dataModIDField
        End Get
        Set
            Me.dataModIDField = value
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
    
    Public Property BatchName() As String
        Get
            Return Me.batchNameField
        End Get
        Set
            Me.batchNameField = value
        End Set
    End Property
    
    Public Property DataModDesc() As String
        Get
            Return Me.dataModDescField
        End Get
        Set
            Me.dataModDescField = value
        End Set
    End Property
    
    Public Property SeqFileName() As String
        Get
            Return Me.seqFileNameField
        End Get
        Set
            Me.seqFileNameField = value
        End Set
    End Property
    
    Public Property AuxVal() As String
        Get
            Return Me.auxValField
        End Get
        Set
            Me.auxValField = value
        End Set
    End Property
    
    Public Property ServerID() As Integer
        Get
            Return Me.serverIDField
        End Get
        Set
            Me.serverIDField = value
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

''' <summary>
''' Wraps a DataSetupView under SponserDataSetupView, with the same member as ManageDataInformation.
''' When the member is Nothing, the nested element is left out on serialization.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class DataSetupViewInformation
    
    Private sponserDataSetupViewField As DataSetupView
    
    Public Property SponserDataSetupView() As DataSetupView
        Get
            Return Me.sponserDataSetupViewField
        End Get
        Set
            Me.sponserDataSetupViewField = value
        End Set
    End Property
End Class

''' <summary>
''' Records a resolution that moves from a source state to a new state. It holds both state IDs and
''' names, a description, machine and building names, a type code and name, a status, a record time
''' and an author name.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class Resolution
    
    ''' <summary>
    ''' ResID is an Integer while the state IDs are Long, so an ID above 2,147,483,647 fits the
    ''' state IDs but not ResID.
    ''' </summary>
    Private resIDField As Integer
    
    ''' <summary>
    ''' ResSourceStateId and ResNewStateId are stored independently of SourceStateName and
    ''' NewStateName, and nothing keeps a name matched to its ID.
    ''' </summary>
    Private resSourceStateIdField As Long
    
    Private resNewStateIdField As Long
    
    Private sourceStateNameField As String
    
    Private newStateNameField As String
    
    Private resDesctiptionField As String
    
    Private machineNameField As String
    
    Private buildingNameField As String
    
    Private resTypeNameField As String
    
    Private resStatusField As Integer
    
    ''' <summary>
    ''' ResRecDateTime follows the usual DateTime rules: DateTime.MinValue when absent, and time
    ''' zone output that depends on the value's Kind.
    ''' </summary>
    Private resRecDateTimeField As Global.System.DateTime
    
    ''' <summary>
    ''' ResType is an Integer code and ResTypeName separate text; setting one does not change the
    ''' other.
    ''' </summary>
    Private resTypeField As Integer
    
    Private resAuthorNameField As String
    
    Private errorMessageField As String
    
    Public Property ResID() As Integer
        Get
            Return Me.resIDField
        End Get
        Set
            Me.resIDField = value
        End Set
    End Property
    
    Public Property ResSourceStateId() As Long
        Get
            Return Me.resSourceStateIdField
        End Get
        Set
            Me.resSourceStateIdField = value
        End Set
    End Property
    
    Public Property ResNewStateId() As Long
        Get
            Return Me.resNewStateIdField
        End Get
        Set
            Me.resNewStateIdField = value
        End Set
    End Property
    
    Public Property SourceStateName() As String
        Get
            Return Me.sourceStateNameField
        End Get
        Set
            Me.sourceStateNameField = value
        End Set
    End Property
    
    Public Property NewStateName() As String
        Get
            Return Me.newStateNameField
        End Get
        Set
            Me.newStateNameField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The element name is ResDesctiption exactly as written; keep it unchanged so it still matches
    ''' what the service sends.
    ''' </summary>
    Public Property ResDesctiption() As String
        Get
            Return Me.resDesctiptionField
        End Get
        Set
            Me.resDesctiptionField = value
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
    
    Public Property BuildingName() As String
        Get
            Return Me.buildingNameField
        End Get
        Set
            Me.buildingNameField = value
        End Set
    End Property
    
    Public Property ResTypeName() As String
        Get
            Return Me.resTypeNameField
        End Get
        Set
            Me.resTypeNameField = value
        End Set
    End Property
    
    Public Property ResStatus() As Integer
        Get
            Return Me.resStatusField
        End Get
        Set
            Me.resStatusField = value
        End Set
    End Property
    
    Public Property ResRecDateTime() As Global.System.DateTime
        Get
            Return Me.resRecDateTimeField
        End Get
        Set
            Me.resRecDateTimeField = value
        End Set
    End Property
    
    Public Property ResType() As Integer
        Get
            Return Me.resTypeField
        End Get
        Set
            Me.resTypeField = value
        End Set
    End Property
    
    Public Property ResAuthorName() As String
        Get
            Return Me.resAuthorNameField
        End Get
        Set
            Me.resAuthorNameField = value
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
''' Wraps one Resolution under SponserResolution. A missing nested element leaves the property
''' Nothing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class ResolutionInformation
    
    Private sponserResolutionField As Resolution
    
    Public Property SponserResolution() As Resolution
        Get
            Return Me.sponserResolutionField
        End Get
        Set
            Me.sponserResolutionField = value
        End Set
    End Property
End Class

''' <summary>
''' Records an exception review entry: its own ID, a job ID, an SSId, LastJsn text, the last sample
''' time, the exception time, a status and an error message.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class ExceptionReview
    
    Private exceptionReviewIdField As Long
    
    Private jobIdField As Long
    
    Private sSIdField As Long
    
    Private lastJsnField As String
    
    ''' <summary>
    ''' LastSampleTime and ExceptionTime are both DateTime and default to DateTime.MinValue. No
    ''' ordering between them is enforced.
    ''' </summary>
    Private lastSampleTimeField As Global.System.DateTime
    
    Private exceptionTimeField As Global.System.DateTime
    
    Private statusField As Integer
    
    Private errorMessageField As String
    
    Public Property ExceptionReviewId() As Long
        Get
            Return Me.exceptionReviewIdField
        End Get
        Set
            Me.exceptionReviewIdField = value
        End Set
    End Property
    
    Public Property JobId() As Long
        Get
            Return Me.jobIdField
        End Get
        Set
            Me.jobIdField = value
        End Set
    End Property
    
    Public Property SSId() As Long
        Get
            Return Me.sSIdField
        End Get
        Set
            Me.sSIdField = value
        End Set
    End Property
    
    ''' <summary>
    ''' LastJsn is a String and is stored without parsing.
    ''' </summary>
    Public Property LastJsn() As String
        Get
            Return Me.lastJsnField
        End Get
        Set
            Me.lastJsnField = value
        End Set
    End Property
    
    Public Property LastSampleTime() As Global.System.DateTime
        Get
            Return Me.lastSampleTimeField
        End Get
        Set
            Me.lastSampleTimeField = value
        End Set
    End Property
    
    Public Property ExceptionTime() As Global.System.DateTime
        Get
            Return Me.exceptionTimeField
        End Get
        Set
            Me.exceptionTimeField = value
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
''' Wraps one ExceptionReview under SponserExceptionReview, with the same Nothing handling as the
''' other wrappers.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class ExceptionReviewInformation
    
    Private sponserExceptionReviewField As ExceptionReview
    
    Public Property SponserExceptionReview() As ExceptionReview
        Get
            Return Me.sponserExceptionReviewField
        End Get
        Set
            Me.sponserExceptionReviewField = value
        End Set
    End Property
End Class

''' <summary>
''' Describes a batch: its ID and name, the current job and MC state, record time, status, job name,
''' state description, data set, McNameMcStateID text, WfOperationName, and user and group IDs.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class Batch
    
    Private batchIDField As Long
    
    Private batchNameField As String
    
    ''' <summary>
    ''' CurrentJobID and CurrentMCStateID are Integer, while ExceptionReview.JobId is Long. Copying
    ''' a JobId into CurrentJobID compiles under Option Strict Off but throws OverflowException for
    ''' values above 2,147,483,647.
    ''' </summary>
    Private currentJobIDField As Integer
    
    Private currentMCStateIDField As Integer
    
    ''' <summary>
    ''' BatchRecordDateTime defaults to DateTime.MinValue when the element is missing.
    ''' </summary>
    Private batchRecordDateTimeField As Global.System.DateTime
    
    ''' <summary>
    ''' BatchStatus is an Integer code stored as given, with no range check.
    ''' </summary>
    Private batchStatusField As Integer
    
    Private jobNameField As String
    
    Private mcStateDescriptionField As String
    
    Private dataSetIDField As Long
    
    Private dataSetNameField As String
    
    ''' <summary>
    ''' McNameMcStateID is a String even though its name ends in ID, so it is kept as text and never
    ''' parsed into a number.
    ''' </summary>
    Private mcNameMcStateIDField As String
    
    Private wfOperationNameField As String
    
    Private userIDField As Long
    
    Private groupIDField As Long
    
    Private errorMessageField As String
    
    ''' <summary>
    ''' BatchID is Long here, as in TelvinoExportDataInformation and DataSetupView.
    ''' </summary>
    Public Property BatchID() As Long
        Get
            Return Me.batchIDField
        End Get
        Set
            Me.batchIDField = value
        End Set
    End Property
    
    Public Property BatchName() As String
        Get
            Return Me.batchNameField
        End Get
        Set
            Me.batchNameField = value
        End Set
    End Property
    
    Public Property CurrentJobID() As Integer
        Get
            Return Me.currentJobIDField
        End Get
        Set
            Me.currentJobIDField = value
        End Set
    End Property
    
    Public Property CurrentMCStateID() As Integer
        Get
            Return Me.currentMCStateIDField
        End Get
        Set
            Me.currentMCStateIDField = value
        End Set
    End Property
    
    Public Property BatchRecordDateTime() As Global.System.DateTime
        Get
            Return Me.batchRecordDateTimeField
        End Get
        Set
            Me.batchRecordDateTimeField = value
        End Set
    End Property
    
    Public Property BatchStatus() As Integer
        Get
            Return Me.batchStatusField
        End Get
        Set
            Me.batchStatusField = value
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
    
    Public Property McStateDescription() As String
        Get
            Return Me.mcStateDescriptionField
        End Get
        Set
            Me.mcStateDescriptionField = value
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
    
    Public Property McNameMcStateID() As String
        Get
            Return Me.mcNameMcStateIDField
        End Get
        Set
            Me.mcNameMcStateIDField = value
        End Set
    End Property
    
    Public Property WfOperationName() As String
        Get
            Return Me.wfOperationNameField
        End Get
        Set
            Me.wfOperationNameField = value
        End Set
    End Property
    
    ''' <summary>
    ''' UserID and GroupID are Long and default to 0 when not supplied.
    ''' </summary>
    Public Property UserID() As Long
        Get
            Return Me.userIDField
        End Get
        Set
            Me.userIDField = value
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
    
    ''' <summary>
    ''' ErrorMessage closes the class and, like every other member, is only stored and serialized.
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
