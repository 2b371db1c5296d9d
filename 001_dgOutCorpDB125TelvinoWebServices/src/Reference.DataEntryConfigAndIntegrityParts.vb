Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' Wrapper that holds one NominalInfo record under the element SponserNominalInfo. When the
''' property is Nothing, XmlSerializer leaves the element out, and reading XML that lacks the
''' element leaves the property Nothing, so readers must check before using it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class NominalInformation
    
    ''' <summary>
    ''' Backing field. It starts as Nothing, and nothing in this class ever creates a NominalInfo
    ''' for it.
    ''' </summary>
    Private sponserNominalInfoField As NominalInfo
    
    Public Property SponserNominalInfo() As NominalInfo
        Get
            ' Returns the stored reference itself rather than a copy, so changes made through the
            ' returned object show up in this wrapper.
            Return Me.sponserNominalInfoField
        End Get
        Set
            Me.sponserNominalInfoField = value
        End Set
    End Property
End Class

''' <summary>
''' One measurement's actual value keyed by MeasID, plus any error text for that measurement. The
''' value is kept as a String, so it stays in whatever text form the sender used; numeric parsing
''' and culture handling belong to the caller.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class DataEntryMeasActual
    
    ''' <summary>
    ''' Long with a default of 0. When the MeasID element is missing from incoming XML, the property
    ''' stays 0, so a real ID of 0 cannot be told apart from an absent one.
    ''' </summary>
    Private measIDField As Long
    
    ''' <summary>
    ''' Nothing when the element is absent and an empty string when the element is present but
    ''' empty. Code that converts this to a number must handle both cases, since under Option Strict
    ''' Off an implicit conversion of an empty string to Double throws InvalidCastException.
    ''' </summary>
    Private measActualField As String
    
    ''' <summary>
    ''' Error text attached to this one measurement. The class does not interpret it, so the caller
    ''' decides whether a non-empty value means the measurement was rejected.
    ''' </summary>
    Private errorMessageField As String
    
    ''' <summary>
    ''' Serialized as the MeasID element. XmlSerializer picks up only public read/write properties,
    ''' so the private fields above never appear in the XML directly.
    ''' </summary>
    Public Property MeasID() As Long
        Get
            Return Me.measIDField
        End Get
        Set
            Me.measIDField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The setter stores whatever string it is given, including Nothing or text that is not a
    ''' number.
    ''' </summary>
    Public Property MeasActual() As String
        Get
            Return Me.measActualField
        End Get
        Set
            Me.measActualField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Serialized as ErrorMessage, the same element name used by most other record classes in this
    ''' file.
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

''' <summary>
''' Wrapper for a single DataEntryMeasActual. Within DataEntry.ActualValueList, each array slot is
''' one of these wrappers, and the wrapper in turn holds the measurement.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class DataEntryMeasActualInformation
    
    ''' <summary>
    ''' Starts as Nothing, and this class never fills it. An array slot can therefore hold a wrapper
    ''' whose measurement is missing.
    ''' </summary>
    Private sponserDataEntryMeasActualField As DataEntryMeasActual
    
    Public Property SponserDataEntryMeasActual() As DataEntryMeasActual
        Get
            ' Returns the measurement object itself, so edits through it change what this wrapper
            ' will serialize.
            Return Me.sponserDataEntryMeasActualField
        End Get
        Set
            Me.sponserDataEntryMeasActualField = value
        End Set
    End Property
End Class

''' <summary>
''' One data entry identified by JSNID and JSNName, carrying actual values twice: as a single text
''' field, ActualList, and as an array of wrapped measurements, ActualValueList. Nothing here keeps
''' the two forms in step; each is stored exactly as set.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class DataEntry
    
    ''' <summary>
    ''' Long with a default of 0 when the element is absent, the same rule as the other Long IDs in
    ''' this file.
    ''' </summary>
    Private jSNIDField As Long
    
    Private jSNNameField As String
    
    ''' <summary>
    ''' Plain text. Its internal format is not defined or checked here, so any splitting or parsing
    ''' is up to the caller.
    ''' </summary>
    Private actualListField As String
    
    ''' <summary>
    ''' Array of wrappers, Nothing until it is assigned. Looping over it with For Each while it is
    ''' Nothing throws NullReferenceException, so readers should test for Nothing first.
    ''' </summary>
    Private actualValueListField() As DataEntryMeasActualInformation
    
    ''' <summary>
    ''' Error text for the whole entry, separate from the ErrorMessage carried by each measurement
    ''' in ActualValueList.
    ''' </summary>
    Private errorMessageField As String
    
    Public Property JSNID() As Long
        Get
            Return Me.jSNIDField
        End Get
        Set
            Me.jSNIDField = value
        End Set
    End Property
    
    Public Property JSNName() As String
        Get
            Return Me.jSNNameField
        End Get
        Set
            Me.jSNNameField = value
        End Set
    End Property
    
    Public Property ActualList() As String
        Get
            Return Me.actualListField
        End Get
        Set
            Me.actualListField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Serialized as an ActualValueList element that contains one DataEntryMeasActualInformation
    ''' child element per array item. A Nothing array writes no element at all.
    ''' </summary>
    Public Property ActualValueList() As DataEntryMeasActualInformation()
        Get
            ' Returns the stored array itself rather than a copy. Replacing an element of the
            ' returned array changes this DataEntry directly.
            Return Me.actualValueListField
        End Get
        Set
            ' Stores the caller's array reference as is. If the caller later edits that array,
            ' those edits also show up in this object.
            Me.actualValueListField = value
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
''' Wrapper that holds one DataEntry under the element SponserDataEntry. Nothing means no entry, and
''' the element is then left out of the XML.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class DataEntryInformation
    
    ''' <summary>
    ''' Starts as Nothing, and this class never fills it.
    ''' </summary>
    Private sponserDataEntryField As DataEntry
    
    Public Property SponserDataEntry() As DataEntry
        Get
            Return Me.sponserDataEntryField
        End Get
        Set
            Me.sponserDataEntryField = value
        End Set
    End Property
End Class

''' <summary>
''' Flat description of a custom data set. It pairs a numeric ID with a text name for the device,
''' part, data source, feature and measurement, and adds a nominal value, image location, status
''' flags and audit fields. The IDs and their names are independent properties, so nothing checks
''' that a name matches its ID.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class CustomDataSet
    
    ''' <summary>
    ''' Long with a default of 0 when the element is absent, so a zero here may mean the data set ID
    ''' was never sent.
    ''' </summary>
    Private dataSetIDField As Long
    
    Private dataSetNameField As String
    
    Private deviceIDField As Long
    
    Private deviceNameField As String
    
    Private partIDField As Long
    
    Private partNameField As String
    
    Private dataSourceIDField As Long
    
    Private datasourceNameField As String
    
    Private descriptionField As String
    
    Private featureIDField As Long
    
    Private featureNameField As String
    
    Private measIDField As Long
    
    Private measNameField As String
    
    ''' <summary>
    ''' Stored as given. This class does not count anything itself, so it is not derived from
    ''' MeasIDList or from any other field.
    ''' </summary>
    Private measDataCountField As Long
    
    ''' <summary>
    ''' Text type label. The set of allowed values is not enforced here.
    ''' </summary>
    Private measTypeField As String
    
    ''' <summary>
    ''' Double with a default of 0. XmlSerializer writes doubles in culture-invariant form, so a
    ''' value like 12.5 travels as 12.5 regardless of the machine's locale.
    ''' </summary>
    Private measNominalField As Double
    
    Private imageFileField As String
    
    ''' <summary>
    ''' Path text stored without any check that a file exists there. ImageFile and ImagePath are
    ''' kept as separate values, and nothing here joins them.
    ''' </summary>
    Private imagePathField As String
    
    Private accessLevelField As String
    
    ''' <summary>
    ''' Integer status code whose meaning is not defined in this class. It defaults to 0 when the
    ''' element is absent.
    ''' </summary>
    Private statusField As Integer
    
    Private lastModByField As Long
    
    ''' <summary>
    ''' Date is a value type, so a missing element leaves Date.MinValue rather than Nothing. Callers
    ''' that need to detect "not set" should compare against Date.MinValue.
    ''' </summary>
    Private datasetDateTimeField As Date
    
    Private contactIDField As Long
    
    Private inspPrgStatusField As Integer
    
    ''' <summary>
    ''' Integer, not Boolean. Under Option Strict Off, assigning True here compiles and stores -1,
    ''' which is VB's integer value for True, not 1. Code that tests for 1 would then miss it.
    ''' </summary>
    Private isGroupField As Integer
    
    Private webUserIDField As Long
    
    ''' <summary>
    ''' Integer flag with the same Boolean caveat as IsGroup: True assigns -1 and False assigns 0.
    ''' </summary>
    Private showForAllField As Integer
    
    ''' <summary>
    ''' Measurement IDs carried as one string. Its separator and layout are not defined here, so
    ''' parsing is left to the caller.
    ''' </summary>
    Private measIDListField As String
    
    ''' <summary>
    ''' The property built on this field is spelled ErrrorMessage, so its XML element name differs
    ''' from the ErrorMessage used by the other classes in this file. XML or code that looks for
    ''' ErrorMessage will not match it here.
    ''' </summary>
    Private errrorMessageField As String
    
    ''' <summary>
    ''' Serialized as the DataSetID element. The property name, as spelled, is the element name.
    ''' </summary>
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
    
    Public Property DataSourceID() As Long
        Get
            Return Me.dataSourceIDField
        End Get
        Set
            Me.dataSourceIDField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The element is named DatasourceName, with a lowercase s, while DataIntegrityPart uses
    ''' DataSourceName. XML element names are case-sensitive, so these two are distinct names.
    ''' </summary>
    Public Property DatasourceName() As String
        Get
            Return Me.datasourceNameField
        End Get
        Set
            Me.datasourceNameField = value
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
    
    Public Property FeatureID() As Long
        Get
            Return Me.featureIDField
        End Get
        Set
            Me.featureIDField = value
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
    
    Public Property MeasID() As Long
        Get
            Return Me.measIDField
        End Get
        Set
            Me.measIDField = value
        End Set
    End Property
    
    Public Property MeasName() As String
        Get
            Return Me.measNameField
        End Get
        Set
            Me.measNameField = value
        End Set
    End Property
    
    Public Property MeasDataCount() As Long
        Get
            Return Me.measDataCountField
        End Get
        Set
            Me.measDataCountField = value
        End Set
    End Property
    
    Public Property MeasType() As String
        Get
            Return Me.measTypeField
        End Get
        Set
            Me.measTypeField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Read and written without rounding. Any tolerance logic applied against this nominal value
    ''' lives outside this class.
    ''' </summary>
    Public Property MeasNominal() As Double
        Get
            Return Me.measNominalField
        End Get
        Set
            Me.measNominalField = value
        End Set
    End Property
    
    Public Property ImageFile() As String
        Get
            Return Me.imageFileField
        End Get
        Set
            Me.imageFileField = value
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
    
    Public Property AccessLevel() As String
        Get
            Return Me.accessLevelField
        End Get
        Set
            Me.accessLevelField = value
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
    
    Public Property LastModBy() As Long
        Get
            Return Me.lastModByField
        End Get
        Set
            Me.lastModByField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Returns the stored Date as is. Its Kind (local, UTC or unspecified) is whatever the setter
    ''' or deserializer gave it.
    ''' </summary>
    Public Property DatasetDateTime() As Date
        Get
            Return Me.datasetDateTimeField
        End Get
        Set
            Me.datasetDateTimeField = value
        End Set
    End Property
    
    Public Property ContactID() As Long
        Get
            Return Me.contactIDField
        End Get
        Set
            Me.contactIDField = value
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
    
    Public Property IsGroup() As Integer
        Get
            Return Me.isGroupField
        End Get
        Set
            Me.isGroupField = value
        End Set
    End Property
    
    Public Property WebUserID() As Long
        Get
            Return Me.webUserIDField
        End Get
        Set
            Me.webUserIDField = value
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
    
    Public Property MeasIDList() As String
        Get
            Return Me.measIDListField
        End Get
        Set
            Me.measIDListField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Serialized under the element name ErrrorMessage, exactly as spelled.
    ''' </summary>
    Public Property ErrrorMessage() As String
        Get
            Return Me.errrorMessageField
        End Get
        Set
            Me.errrorMessageField = value
        End Set
    End Property
End Class

''' <summary>
''' Wrapper that holds one CustomDataSet under the element SponserCustomDataSet.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class CustomDataSetInformation
    
    ''' <summary>
    ''' Starts as Nothing, and this class never fills it.
    ''' </summary>
    Private sponserCustomDataSetField As CustomDataSet
    
    Public Property SponserCustomDataSet() As CustomDataSet
        Get
            Return Me.sponserCustomDataSetField
        End Get
        Set
            Me.sponserCustomDataSetField = value
        End Set
    End Property
End Class

''' <summary>
''' One database version row: an Integer ID, a free-text note, a timestamp and error text.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class DBVersion
    
    ''' <summary>
    ''' Integer, so values above 2,147,483,647 do not fit. Under Option Strict Off, assigning a Long
    ''' such as 3,000,000,000 compiles but throws OverflowException at run time.
    ''' </summary>
    Private dBVersionIDField As Integer
    
    Private dBVersionNoteField As String
    
    ''' <summary>
    ''' Defaults to Date.MinValue when absent, the same as the other Date fields in this file.
    ''' </summary>
    Private dBVersionDateTimeField As Date
    
    Private errorMessageField As String
    
    ''' <summary>
    ''' Serialized as DBVersionID. Note the capital B in the name.
    ''' </summary>
    Public Property DBVersionID() As Integer
        Get
            Return Me.dBVersionIDField
        End Get
        Set
            Me.dBVersionIDField = value
        End Set
    End Property
    
    Public Property DBVersionNote() As String
        Get
            Return Me.dBVersionNoteField
        End Get
        Set
            Me.dBVersionNoteField = value
        End Set
    End Property
    
    Public Property DBVersionDateTime() As Date
        Get
            Return Me.dBVersionDateTimeField
        End Get
        Set
            Me.dBVersionDateTimeField = value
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
''' Wrapper that holds one DBVersion under the element SponserDBVersion.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class DBVersionInformation
    
    ''' <summary>
    ''' Starts as Nothing, and this class never fills it.
    ''' </summary>
    Private sponserDBVersionField As DBVersion
    
    Public Property SponserDBVersion() As DBVersion
        Get
            Return Me.sponserDBVersionField
        End Get
        Set
            Me.sponserDBVersionField = value
        End Set
    End Property
End Class

''' <summary>
''' Describes one configuration group: its ID, a level given both as an ID and as a name, an Integer
''' status, a timestamp and a description.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class ConfigGroupSetup
    
    Private configGroupIDField As Integer
    
    ''' <summary>
    ''' The level ID and level name are set separately, so nothing here keeps them consistent with
    ''' each other.
    ''' </summary>
    Private configGroupLevelIDField As Integer
    
    Private configGroupLevelIDNameField As String
    
    ''' <summary>
    ''' Integer status whose values are not defined here. It defaults to 0 when absent.
    ''' </summary>
    Private groupStatusField As Integer
    
    Private configGroupDateTimeField As Date
    
    Private configGroupDescField As String
    
    Private errorMessageField As String
    
    ''' <summary>
    ''' Serialized as ConfigGroupID. The same element name and type appear on ConfigSetup.
    ''' </summary>
    Public Property ConfigGroupID() As Integer
        Get
            Return Me.configGroupIDField
        End Get
        Set
            Me.configGroupIDField = value
        End Set
    End Property
    
    Public Property ConfigGroupLevelID() As Integer
        Get
            Return Me.configGroupLevelIDField
        End Get
        Set
            Me.configGroupLevelIDField = value
        End Set
    End Property
    
    Public Property ConfigGroupLevelIDName() As String
        Get
            Return Me.configGroupLevelIDNameField
        End Get
        Set
            Me.configGroupLevelIDNameField = value
        End Set
    End Property
    
    Public Property GroupStatus() As Integer
        Get
            Return Me.groupStatusField
        End Get
        Set
            Me.groupStatusField = value
        End Set
    End Property
    
    Public Property ConfigGroupDateTime() As Date
        Get
            Return Me.configGroupDateTimeField
        End Get
        Set
            Me.configGroupDateTimeField = value
        End Set
    End Property
    
    Public Property ConfigGroupDesc() As String
        Get
            Return Me.configGroupDescField
        End Get
        Set
            Me.configGroupDescField = value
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
''' Wrapper whose property SponserConfigGroup holds a ConfigGroupSetup. The element name comes from
''' the property, not from the type name.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class ConfigGroupInformation
    
    ''' <summary>
    ''' Starts as Nothing, and this class never fills it.
    ''' </summary>
    Private sponserConfigGroupField As ConfigGroupSetup
    
    Public Property SponserConfigGroup() As ConfigGroupSetup
        Get
            Return Me.sponserConfigGroupField
        End Get
        Set
            Me.sponserConfigGroupField = value
        End Set
    End Property
End Class

''' <summary>
''' One configuration entry with a key and a value. It references a group through ConfigGroupID and
''' also carries that group's name as separate text, which is not checked against the ID. It also
''' has its own level ID and name, two status codes and a timestamp.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class ConfigSetup
    
    ''' <summary>
    ''' Integer ID of this configuration detail row, 0 when absent.
    ''' </summary>
    Private configDetailIDField As Integer
    
    Private configLevelIDField As Integer
    
    Private configNameField As String
    
    ''' <summary>
    ''' Same Integer type as ConfigGroupSetup.ConfigGroupID. Any link between the two is made by
    ''' calling code, not by this class.
    ''' </summary>
    Private configGroupIDField As Integer
    
    Private groupNameField As String
    
    ''' <summary>
    ''' Key text stored as given. Nothing here prevents two ConfigSetup objects from carrying the
    ''' same key.
    ''' </summary>
    Private configKeyField As String
    
    ''' <summary>
    ''' Every configuration value is carried as a String, whatever its meaning. A setting such as a
    ''' count must be converted by the reader; for example, CInt("") under Option Strict Off throws
    ''' InvalidCastException.
    ''' </summary>
    Private configValueField As String
    
    Private configDescField As String
    
    ''' <summary>
    ''' Status of this entry itself, kept separate from ConfigLevelStatus. Both are plain Integers
    ''' with no defined range.
    ''' </summary>
    Private configStatusField As Integer
    
    ''' <summary>
    ''' Status tied to the entry's level. This class never combines it with ConfigStatus.
    ''' </summary>
    Private configLevelStatusField As Integer
    
    Private configDateTimeField As Date
    
    Private errorMessageField As String
    
    Public Property ConfigDetailID() As Integer
        Get
            Return Me.configDetailIDField
        End Get
        Set
            Me.configDetailIDField = value
        End Set
    End Property
    
    Public Property ConfigLevelID() As Integer
        Get
            Return Me.configLevelIDField
        End Get
        Set
            Me.configLevelIDField = value
        End Set
    End Property
    
    Public Property ConfigName() As String
        Get
            Return Me.configNameField
        End Get
        Set
            Me.configNameField = value
        End Set
    End Property
    
    Public Property ConfigGroupID() As Integer
        Get
            Return Me.configGroupIDField
        End Get
        Set
            Me.configGroupIDField = value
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
    
    Public Property ConfigKey() As String
        Get
            Return Me.configKeyField
        End Get
        Set
            Me.configKeyField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The setter does not trim or validate, so surrounding whitespace in the value is preserved.
    ''' </summary>
    Public Property ConfigValue() As String
        Get
            Return Me.configValueField
        End Get
        Set
            Me.configValueField = value
        End Set
    End Property
    
    Public Property ConfigDesc() As String
        Get
            Return Me.configDescField
        End Get
        Set
            Me.configDescField = value
        End Set
    End Property
    
    Public Property ConfigStatus() As Integer
        Get
            Return Me.configStatusField
        End Get
        Set
            Me.configStatusField = value
        End Set
    End Property
    
    Public Property ConfigLevelStatus() As Integer
        Get
            Return Me.configLevelStatusField
        End Get
        Set
            Me.configLevelStatusField = value
        End Set
    End Property
    
    Public Property ConfigDateTime() As Date
        Get
            Return Me.configDateTimeField
        End Get
        Set
            Me.configDateTimeField = value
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
Public Class ConfigSetupInformation
    
    Private sponserConfigSetupField As ConfigSetup
    
    Public Property SponserConfigSetup() As ConfigSetup
        Get
            Return Me.sponserConfigSetupField
        End Get
        Set
            Me.sponserConfigSetupField = value
        End Set
    End Property
End Class

''' <summary>
''' An active configuration setup record. Its fields mirror ConfigGroupSetup's pattern: an ID, a
''' level ID with a level name, an Integer status, a timestamp, a description and error text.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class ConfigActiveSetup
    
    ''' <summary>
    ''' Integer ID, 0 when the element is absent.
    ''' </summary>
    Private configSetupIDField As Integer
    
    Private configSetupLevelIDField As Integer
    
    Private configSetupLevelIDNameField As String
    
    ''' <summary>
    ''' Uses the element name ConfigStatus, the same name as the property on ConfigSetup, but it is
    ''' a separate value on a separate type.
    ''' </summary>
    Private configStatusField As Integer
    
    Private configSetupDateTimeField As Date
    
    Private configSetupDescField As String
    
    Private errorMessageField As String
    
    ''' <summary>
    ''' Serialized as ConfigSetupID.
    ''' </summary>
    Public Property ConfigSetupID() As Integer
        Get
            Return Me.configSetupIDField
        End Get
        Set
            Me.configSetupIDField = value
        End Set
    End Property
    
    Public Property ConfigSetupLevelID() As Integer
        Get
            Return Me.configSetupLevelIDField
        End Get
        Set
            Me.configSetupLevelIDField = value
        End Set
    End Property
    
    Public Property ConfigSetupLevelIDName() As String
        Get
            Return Me.configSetupLevelIDNameField
        End Get
        Set
            Me.configSetupLevelIDNameField = value
        End Set
    End Property
    
    Public Property ConfigStatus() As Integer
        Get
            Return Me.configStatusField
        End Get
        Set
            Me.configStatusField = value
        End Set
    End Property
    
    Public Property ConfigSetupDateTime() As Date
        Get
            Return Me.configSetupDateTimeField
        End Get
        Set
            Me.configSetupDateTimeField = value
        End Set
    End Property
    
    Public Property ConfigSetupDesc() As String
        Get
            Return Me.configSetupDescField
        End Get
        Set
            Me.configSetupDescField = value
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
''' Wrapper that holds one ConfigActiveSetup under the element SponserConfigActiveSetup.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class ConfigActiveSetupInformation
    
    ''' <summary>
    ''' Starts as Nothing, and this class never fills it.
    ''' </summary>
    Private sponserConfigActiveSetupField As ConfigActiveSetup
    
    Public Property SponserConfigActiveSetup() As ConfigActiveSetup
        Get
            Return Me.sponserConfigActiveSetupField
        End Get
        Set
            Me.sponserConfigActiveSetupField = value
        End Set
    End Property
End Class

''' <summary>
''' Summary row for one report data set. Every field is a String, including the IDs, dates, counts,
''' statuses and pending indicators. Values pass through exactly as text, and any number or date
''' handling is the caller's job.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class IDReportDataSet
    
    ''' <summary>
    ''' String ID, so "7" and "07" are different values here. Comparing IDs as text can give
    ''' different results than comparing them as numbers.
    ''' </summary>
    Private iDReportDataSetIDField As String
    
    Private iDReportDataSetupIDField As String
    
    ''' <summary>
    ''' Date carried as text in whatever format the sender chose. Nothing here parses or validates
    ''' it.
    ''' </summary>
    Private iDReportLastNomDateField As String
    
    Private iDReportLastActDateField As String
    
    Private iDReportNumTelvinoTemplateField As String
    
    Private iDReportDataSetNameField As String
    
    Private samplesField As String
    
    Private datasetStatusField As String
    
    Private datasetupStatusField As String
    
    Private dataPullNomStatusField As String
    
    Private dataPullActStatusField As String
    
    ''' <summary>
    ''' Counts are text. To sum NoOfTemplates "3" and NoOfUpload "2", the caller must convert both
    ''' first; adding the strings with &amp; yields "32".
    ''' </summary>
    Private noOfTemplatesField As String
    
    Private noOfUploadField As String
    
    Private noOfAutopublishesField As String
    
    Private noOfUpdateStatsField As String
    
    Private noOfSumStatsField As String
    
    Private noOfNominalsField As String
    
    ''' <summary>
    ''' Error text for the data set. Its property is named DataSetErrorMessage rather than
    ''' ErrorMessage, so its element name differs from the other classes.
    ''' </summary>
    Private dataSetErrorMessageField As String
    
    Private deviceNameField As String
    
    Private numUpdateStatsRunsField As String
    
    Private translatorField As String
    
    ''' <summary>
    ''' Pending indicator kept as text. Its allowed values are not defined in this class.
    ''' </summary>
    Private nominalPendingField As String
    
    Private actualPendingField As String
    
    ''' <summary>
    ''' Serialized as IDReportDataSetID. It is Nothing when the element is absent and an empty
    ''' string when the element is present but empty.
    ''' </summary>
    Public Property IDReportDataSetID() As String
        Get
            Return Me.iDReportDataSetIDField
        End Get
        Set
            Me.iDReportDataSetIDField = value
        End Set
    End Property
    
    Public Property IDReportDataSetupID() As String
        Get
            Return Me.iDReportDataSetupIDField
        End Get
        Set
            Me.iDReportDataSetupIDField = value
        End Set
    End Property
    
    Public Property IDReportLastNomDate() As String
        Get
            Return Me.iDReportLastNomDateField
        End Get
        Set
            Me.iDReportLastNomDateField = value
        End Set
    End Property
    
    Public Property IDReportLastActDate() As String
        Get
            Return Me.iDReportLastActDateField
        End Get
        Set
            Me.iDReportLastActDateField = value
        End Set
    End Property
    
    Public Property IDReportNumTelvinoTemplate() As String
        Get
            Return Me.iDReportNumTelvinoTemplateField
        End Get
        Set
            Me.iDReportNumTelvinoTemplateField = value
        End Set
    End Property
    
    Public Property IDReportDataSetName() As String
        Get
            Return Me.iDReportDataSetNameField
        End Get
        Set
            Me.iDReportDataSetNameField = value
        End Set
    End Property
    
    Public Property Samples() As String
        Get
            Return Me.samplesField
        End Get
        Set
            Me.samplesField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Both DatasetStatus and DatasetupStatus are stored as strings. Any comparison against
    ''' expected values is case- and whitespace-sensitive unless the caller normalizes them.
    ''' </summary>
    Public Property DatasetStatus() As String
        Get
            Return Me.datasetStatusField
        End Get
        Set
            Me.datasetStatusField = value
        End Set
    End Property
    
    Public Property DatasetupStatus() As String
        Get
            Return Me.datasetupStatusField
        End Get
        Set
            Me.datasetupStatusField = value
        End Set
    End Property
    
    Public Property DataPullNomStatus() As String
        Get
            Return Me.dataPullNomStatusField
        End Get
        Set
            Me.dataPullNomStatusField = value
        End Set
    End Property
    
    Public Property DataPullActStatus() As String
        Get
            Return Me.dataPullActStatusField
        End Get
        Set
            Me.dataPullActStatusField = value
        End Set
    End Property
    
    Public Property NoOfTemplates() As String
        Get
            Return Me.noOfTemplatesField
        End Get
        Set
            Me.noOfTemplatesField = value
        End Set
    End Property
    
    Public Property NoOfUpload() As String
        Get
            Return Me.noOfUploadField
        End Get
        Set
            Me.noOfUploadField = value
        End Set
    End Property
    
    Public Property NoOfAutopublishes() As String
        Get
            Return Me.noOfAutopublishesField
        End Get
        Set
            Me.noOfAutopublishesField = value
        End Set
    End Property
    
    Public Property NoOfUpdateStats() As String
        Get
            Return Me.noOfUpdateStatsField
        End Get
        Set
            Me.noOfUpdateStatsField = value
        End Set
    End Property
    
    Public Property NoOfSumStats() As String
        Get
            Return Me.noOfSumStatsField
        End Get
        Set
            Me.noOfSumStatsField = value
        End Set
    End Property
    
    Public Property NoOfNominals() As String
        Get
            Return Me.noOfNominalsField
        End Get
        Set
            Me.noOfNominalsField = value
        End Set
    End Property
    
    Public Property DataSetErrorMessage() As String
        Get
            Return Me.dataSetErrorMessageField
        End Get
        Set
            Me.dataSetErrorMessageField = value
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
    
    Public Property NumUpdateStatsRuns() As String
        Get
            Return Me.numUpdateStatsRunsField
        End Get
        Set
            Me.numUpdateStatsRunsField = value
        End Set
    End Property
    
    Public Property Translator() As String
        Get
            Return Me.translatorField
        End Get
        Set
            Me.translatorField = value
        End Set
    End Property
    
    Public Property NominalPending() As String
        Get
            Return Me.nominalPendingField
        End Get
        Set
            Me.nominalPendingField = value
        End Set
    End Property
    
    Public Property ActualPending() As String
        Get
            Return Me.actualPendingField
        End Get
        Set
            Me.actualPendingField = value
        End Set
    End Property
End Class

''' <summary>
''' Wrapper that holds one IDReportDataSet. An array of these wrappers makes up
''' IDReportPart.DataSetList.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class IDReportDataSetInformation
    
    ''' <summary>
    ''' Starts as Nothing, and this class never fills it. A list slot can therefore hold a wrapper
    ''' whose data set is missing.
    ''' </summary>
    Private sponserIDReportDataSetField As IDReportDataSet
    
    Public Property SponserIDReportDataSet() As IDReportDataSet
        Get
            Return Me.sponserIDReportDataSetField
        End Get
        Set
            Me.sponserIDReportDataSetField = value
        End Set
    End Property
End Class

''' <summary>
''' One report part, identified by a report ID, a part ID and a part name, with the list of data
''' sets that belong to it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class IDReportPart
    
    ''' <summary>
    ''' Long IDs default to 0 when absent. Unlike IDReportDataSet, whose IDs are strings, these are
    ''' numeric.
    ''' </summary>
    Private iDReportIDField As Long
    
    Private iDReportPartIDField As Long
    
    Private iDReportPartNameField As String
    
    Private errorMessageField As String
    
    ''' <summary>
    ''' Array of wrapped data sets, Nothing until it is assigned. Check for Nothing before indexing
    ''' or looping over it.
    ''' </summary>
    Private dataSetListField() As IDReportDataSetInformation
    
    Public Property IDReportID() As Long
        Get
            Return Me.iDReportIDField
        End Get
        Set
            Me.iDReportIDField = value
        End Set
    End Property
    
    Public Property IDReportPartID() As Long
        Get
            Return Me.iDReportPartIDField
        End Get
        Set
            Me.iDReportPartIDField = value
        End Set
    End Property
    
    Public Property IDReportPartName() As String
        Get
            Return Me.iDReportPartNameField
        End Get
        Set
            Me.iDReportPartNameField = value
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
    
    ''' <summary>
    ''' Serialized as a DataSetList element with one IDReportDataSetInformation child element per
    ''' item. An empty array writes an empty DataSetList element.
    ''' </summary>
    Public Property DataSetList() As IDReportDataSetInformation()
        Get
            ' Returns the stored array itself, not a copy.
            Return Me.dataSetListField
        End Get
        Set
            Me.dataSetListField = value
        End Set
    End Property
End Class

''' <summary>
''' Wrapper that holds one IDReportPart under the element SponserIDReportPart. The class name
''' differs from the property and type names, but only the property name appears as the element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class IDataReportPartInformation
    
    ''' <summary>
    ''' Starts as Nothing, and this class never fills it.
    ''' </summary>
    Private sponserIDReportPartField As IDReportPart
    
    Public Property SponserIDReportPart() As IDReportPart
        Get
            Return Me.sponserIDReportPartField
        End Get
        Set
            Me.sponserIDReportPartField = value
        End Set
    End Property
End Class

''' <summary>
''' One weekly performance row with an ID, a week number and name, Pist, Pp and Ppk values stored as
''' text, two counts stored as text, and a start and end date.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class PistPpPpkPerformance
    
    Private pistPpPpkPerformanceIDField As Long
    
    ''' <summary>
    ''' Both WeekID and WeekName are Integers, so the week name travels as a number, not as text.
    ''' </summary>
    Private weekIDField As Integer
    
    Private weekNameField As Integer
    
    ''' <summary>
    ''' Pist, Pp and Ppk are Strings, so they keep whatever text the sender supplied, which may not
    ''' be a number at all. The caller must parse them before doing any arithmetic.
    ''' </summary>
    Private pistField As String
    
    Private ppField As String
    
    Private ppkField As String
    
    ''' <summary>
    ''' The counts are text, just like the values above them, and need conversion before they can be
    ''' summed or compared numerically.
    ''' </summary>
    Private outputCountField As String
    
    Private noValuesCountField As String
    
    ''' <summary>
    ''' StartDate and EndDate are set independently, so nothing ensures StartDate comes before
    ''' EndDate. Either one stays Date.MinValue when its element is missing.
    ''' </summary>
    Private startDateField As Date
    
    Private endDateField As Date
    
    ''' <summary>
    ''' Long ID serialized as PistPpPpkPerformanceID, 0 when absent.
    ''' </summary>
    Public Property PistPpPpkPerformanceID() As Long
        Get
            Return Me.pistPpPpkPerformanceIDField
        End Get
        Set
            Me.pistPpPpkPerformanceIDField = value
        End Set
    End Property
    
    Public Property WeekID() As Integer
        Get
            Return Me.weekIDField
        End Get
        Set
            Me.weekIDField = value
        End Set
    End Property
    
    Public Property WeekName() As Integer
        Get
            Return Me.weekNameField
        End Get
        Set
            Me.weekNameField = value
        End Set
    End Property
    
    Public Property Pist() As String
        Get
            Return Me.pistField
        End Get
        Set
            Me.pistField = value
        End Set
    End Property
    
    Public Property Pp() As String
        Get
            Return Me.ppField
        End Get
        Set
            Me.ppField = value
        End Set
    End Property
    
    Public Property Ppk() As String
        Get
            Return Me.ppkField
        End Get
        Set
            Me.ppkField = value
        End Set
    End Property
    
    Public Property OutputCount() As String
        Get
            Return Me.outputCountField
        End Get
        Set
            Me.outputCountField = value
        End Set
    End Property
    
    Public Property NoValuesCount() As String
        Get
            Return Me.noValuesCountField
        End Get
        Set
            Me.noValuesCountField = value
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
End Class

''' <summary>
''' Wrapper that holds one PistPpPpkPerformance. An array of these wrappers makes up
''' DataIntegrityPart.SponsorPistPpPpkList.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class PistPpPpkPerformanceInfo
    
    ''' <summary>
    ''' Starts as Nothing, and this class never fills it.
    ''' </summary>
    Private sponserPistPpPpkPerformanceField As PistPpPpkPerformance
    
    Public Property SponserPistPpPpkPerformance() As PistPpPpkPerformance
        Get
            Return Me.sponserPistPpPpkPerformanceField
        End Get
        Set
            Me.sponserPistPpPpkPerformanceField = value
        End Set
    End Property
End Class

''' <summary>
''' Data-integrity view of one part: IDs for the part and its data source, descriptive text, drawing
''' and CAD references, an image path, error text, a list of weekly performance rows and a
''' mean-shift count.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class DataIntegrityPart
    
    ''' <summary>
    ''' Long ID with a lowercase "d" in the name. The element is PartNumberId, which does not match
    ''' the "ID" casing used by most other classes here.
    ''' </summary>
    Private partNumberIdField As Long
    
    Private dataSourceIdField As Long
    
    Private partNumberField As String
    
    Private partDescriptionField As String
    
    Private partTypeField As String
    
    ''' <summary>
    ''' Revision text is stored as given. It is not compared or ordered here, so "10" sorts before
    ''' "9" if compared as strings.
    ''' </summary>
    Private revLevelField As String
    
    Private drawingField As String
    
    Private cadNameField As String
    
    ''' <summary>
    ''' Location text stored without checking that anything exists there.
    ''' </summary>
    Private cadLocationField As String
    
    Private partImagePathField As String
    
    Private dataSourceNameField As String
    
    Private errorMessageField As String
    
    ''' <summary>
    ''' The property built on this field is spelled SponsorPistPpPpkList, with an "o", while the
    ''' wrapper classes use Sponser, with an "e". Each element name follows its own spelling.
    ''' </summary>
    Private sponsorPistPpPpkListField() As PistPpPpkPerformanceInfo
    
    ''' <summary>
    ''' Integer stored as given. It is not computed from SponsorPistPpPpkList, so it can disagree
    ''' with the rows in that list.
    ''' </summary>
    Private meanShiftCountField As Integer
    
    Public Property PartNumberId() As Long
        Get
            Return Me.partNumberIdField
        End Get
        Set
            Me.partNumberIdField = value
        End Set
    End Property
    
    Public Property DataSourceId() As Long
        Get
            Return Me.dataSourceIdField
        End Get
        Set
            Me.dataSourceIdField = value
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
    
    Public Property PartDescription() As String
        Get
            Return Me.partDescriptionField
        End Get
        Set
            Me.partDescriptionField = value
        End Set
    End Property
    
    Public Property PartType() As String
        Get
            Return Me.partTypeField
        End Get
        Set
            Me.partTypeField = value
        End Set
    End Property
    
    Public Property RevLevel() As String
        Get
            Return Me.revLevelField
        End Get
        Set
            Me.revLevelField = value
        End Set
    End Property
    
    Public Property Drawing() As String
        Get
            Return Me.drawingField
        End Get
        Set
            Me.drawingField = value
        End Set
    End Property
    
    Public Property CadName() As String
        Get
            Return Me.cadNameField
        End Get
        Set
            Me.cadNameField = value
        End Set
    End Property
    
    Public Property CadLocation() As String
        Get
            Return Me.cadLocationField
        End Get
        Set
            Me.cadLocationField = value
        End Set
    End Property
    
    Public Property PartImagePath() As String
        Get
            Return Me.partImagePathField
        End Get
        Set
            Me.partImagePathField = value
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
    
    Public Property ErrorMessage() As String
        Get
            Return Me.errorMessageField
        End Get
        Set
            Me.errorMessageField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Serialized as a SponsorPistPpPpkList element with one PistPpPpkPerformanceInfo child element
    ''' per item. It is Nothing when the element is absent.
    ''' </summary>
    Public Property SponsorPistPpPpkList() As PistPpPpkPerformanceInfo()
        Get
            ' Returns the stored array itself. Changes to its items affect this part directly.
            Return Me.sponsorPistPpPpkListField
        End Get
        Set
            Me.sponsorPistPpPpkListField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Defaults to 0 when absent, so a zero cannot be told apart from a count that was never sent.
    ''' </summary>
    Public Property MeanShiftCount() As Integer
        Get
            Return Me.meanShiftCountField
        End Get
        Set
            Me.meanShiftCountField = value
        End Set
    End Property
End Class

''' <summary>
''' Wrapper that holds one DataIntegrityPart under the element SponserDataIntegrityPart. Nothing
''' means no part, and the element is then left out of the XML.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class PartDataIntegrityInfo
    
    ''' <summary>
    ''' Starts as Nothing, and this class never fills it.
    ''' </summary>
    Private sponserDataIntegrityPartField As DataIntegrityPart
    
    Public Property SponserDataIntegrityPart() As DataIntegrityPart
        Get
            ' Returns the part object itself, not a copy, so edits made through it change what
            ' this wrapper serializes.
            Return Me.sponserDataIntegrityPartField
        End Get
        Set
            Me.sponserDataIntegrityPartField = value
        End Set
    End Property
End Class
