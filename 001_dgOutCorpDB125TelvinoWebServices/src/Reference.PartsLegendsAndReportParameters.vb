' Defines data-carrier classes that are read and written as XML. Each entity class (parts, part
' searches, legend lists and their parameters, setups, favorites, data-source permissions, report,
' trigger and output parameter types, data-setup rows) keeps private backing fields behind
' pass-through read/write properties. Each class whose name ends in Information wraps exactly one
' entity instance in a single property. Nothing here computes, validates or calls other code: data
' enters when a caller sets properties or XmlSerializer fills them, and leaves when the object is
' serialized. No state is shared between instances, and a wrapper's inner reference stays Nothing
' until it is assigned.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

''' <summary>
''' Wraps one Translator in a single property. The XmlType attribute here, and the identical one on
''' every class below, places the type in one shared XML namespace, so changing it on one class
''' alone would make that type's qualified name stop matching what the other side of the exchange
''' expects.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class TranslatorInformation

    ''' <summary>
    ''' Starts as Nothing. XmlSerializer leaves it that way when the incoming XML has no
    ''' SponserTranslator element, so readers must check for Nothing before dereferencing.
    ''' </summary>
    Private sponserTranslatorField As Translator

    ''' <summary>
    ''' The property name becomes the XML element name, so renaming it (spelling included) breaks
    ''' round-tripping with any peer that uses the current name.
    ''' </summary>
    Public Property SponserTranslator() As Translator
        Get
            Return Me.sponserTranslatorField
        End Get
        Set
            Me.sponserTranslatorField = value
        End Set
    End Property
End Class

''' <summary>
''' Flat record of one child row of a data setup: identifiers, dates, counters and status text. The
''' setters only store values, so any combination the caller supplies is kept as is, including end
''' dates before start dates or loaded counts above read counts.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class DataSetupViewChild

    ''' <summary>
    ''' Long, so XML values up to the Int64 range deserialize; an unset instance serializes 0
    ''' because value types cannot be Nothing.
    ''' </summary>
    Private dataSetupChildIDField As Long

    ''' <summary>
    ''' Free text with no allowed-value list enforced here. A Nothing string is left out of the XML
    ''' output rather than written as an empty element.
    ''' </summary>
    Private loadtypeField As String

    Private fileFormatValidityField As String

    ''' <summary>
    ''' Held as a String, not a number, so leading zeros or non-digit characters survive
    ''' round-tripping, and ordering by this value is textual: "10" sorts before "9".
    ''' </summary>
    Private sequenceNumberField As String

    ''' <summary>
    ''' An unset Date holds Date.MinValue and is still written to XML, so a reader cannot tell "not
    ''' set" from a real value except by comparing against Date.MinValue.
    ''' </summary>
    Private sdateField As Date

    ''' <summary>
    ''' Nothing ties this to TranslationSdate. XmlSerializer writes the DateTime with its Kind, so a
    ''' Local value carries an offset, a Utc value ends in Z, and an Unspecified value has neither,
    ''' which affects comparisons after transfer.
    ''' </summary>
    Private translationEdateField As Date

    Private translationSdateField As Date

    Private loadEdateField As Date

    ''' <summary>
    ''' Integer counter; an XML value outside the Int32 range makes deserialization throw
    ''' (XmlSerializer reports it as an InvalidOperationException) instead of truncating.
    ''' </summary>
    Private featuresReadField As Integer

    Private featuresLoadedField As Integer

    ''' <summary>
    ''' Integer, so a fractional value cannot be carried: assigning 87.6 with VB's implicit
    ''' conversion stores 88 by banker's rounding, and 87.5 stores 88 while 86.5 stores 86.
    ''' </summary>
    Private perFeaturesMatchedField As Integer

    Private perProximityMatchedField As Integer

    ''' <summary>
    ''' Plain strings follow the same rule as the others: Nothing is omitted from output, and an
    ''' absent element deserializes back to Nothing rather than an empty string.
    ''' </summary>
    Private fileMoveField As String

    Private reportstatusField As String

    Private fileLocationField As String

    ''' <summary>
    ''' Stored independently of every other field; setting it does not clear or change the counters,
    ''' dates or status.
    ''' </summary>
    Private errorMessageField As String

    ''' <summary>
    ''' Every accessor in these classes only reads or writes its backing field with no checks or
    ''' side effects, so the value read back is always exactly the last value assigned or
    ''' deserialized.
    ''' </summary>
    Public Property DataSetupChildID() As Long
        Get
            Return Me.dataSetupChildIDField
        End Get
        Set
            Me.dataSetupChildIDField = value
        End Set
    End Property

    Public Property Loadtype() As String
        Get
            Return Me.loadtypeField
        End Get
        Set
            Me.loadtypeField = value
        End Set
    End Property

    Public Property FileFormatValidity() As String
        Get
            Return Me.fileFormatValidityField
        End Get
        Set
            Me.fileFormatValidityField = value
        End Set
    End Property

    Public Property SequenceNumber() As String
        Get
            Return Me.sequenceNumberField
        End Get
        Set
            Me.sequenceNumberField = value
        End Set
    End Property

    Public Property Sdate() As Date
        Get
            Return Me.sdateField
        End Get
        Set
            Me.sdateField = value
        End Set
    End Property

    Public Property TranslationEdate() As Date
        Get
            Return Me.translationEdateField
        End Get
        Set
            Me.translationEdateField = value
        End Set
    End Property

    Public Property TranslationSdate() As Date
        Get
            Return Me.translationSdateField
        End Get
        Set
            Me.translationSdateField = value
        End Set
    End Property

    Public Property LoadEdate() As Date
        Get
            Return Me.loadEdateField
        End Get
        Set
            Me.loadEdateField = value
        End Set
    End Property

    Public Property FeaturesRead() As Integer
        Get
            Return Me.featuresReadField
        End Get
        Set
            Me.featuresReadField = value
        End Set
    End Property

    Public Property FeaturesLoaded() As Integer
        Get
            Return Me.featuresLoadedField
        End Get
        Set
            Me.featuresLoadedField = value
        End Set
    End Property

    Public Property PerFeaturesMatched() As Integer
        Get
            Return Me.perFeaturesMatchedField
        End Get
        Set
            Me.perFeaturesMatchedField = value
        End Set
    End Property

    Public Property PerProximityMatched() As Integer
        Get
            Return Me.perProximityMatchedField
        End Get
        Set
            Me.perProximityMatchedField = value
        End Set
    End Property

    Public Property FileMove() As String
        Get
            Return Me.fileMoveField
        End Get
        Set
            Me.fileMoveField = value
        End Set
    End Property

    Public Property Reportstatus() As String
        Get
            Return Me.reportstatusField
        End Get
        Set
            Me.reportstatusField = value
        End Set
    End Property

    Public Property FileLocation() As String
        Get
            Return Me.fileLocationField
        End Get
        Set
            Me.fileLocationField = value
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
''' Wraps one DataSetupViewChild so it travels as a single nested element named
''' SponserDataSetupViewChild.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class DataSetupViewChildInformation

    ''' <summary>
    ''' Nothing until assigned; serializing the wrapper while it is Nothing omits the nested element
    ''' entirely.
    ''' </summary>
    Private sponserDataSetupViewChildField As DataSetupViewChild

    Public Property SponserDataSetupViewChild() As DataSetupViewChild
        Get
            Return Me.sponserDataSetupViewChildField
        End Get
        Set
            Me.sponserDataSetupViewChildField = value
        End Set
    End Property
End Class

''' <summary>
''' Flat description of a part: two Long identifiers followed by descriptive strings and file-path
''' strings. No field is required by this class, and paths are stored as given without checking that
''' they exist.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class Part

    ''' <summary>
    ''' Long identifiers default to 0 when unset, so 0 cannot be told apart from "not supplied" once
    ''' serialized.
    ''' </summary>
    Private partNumberIdField As Long

    ''' <summary>
    ''' Nothing here links this number to DataSourceName; a caller can set either one without the
    ''' other.
    ''' </summary>
    Private dataSourceIdField As Long

    Private partNumberField As String

    Private partDescriptionField As String

    Private partTypeField As String

    ''' <summary>
    ''' Kept as text, so revision values such as "A" or "01" keep their exact form.
    ''' </summary>
    Private revLevelField As String

    Private drawingField As String

    Private cadNameField As String

    Private cadLocationField As String

    ''' <summary>
    ''' A path string only; this class never opens or validates the file.
    ''' </summary>
    Private partImagePathField As String

    Private dataSourceNameField As String

    Private errorMessageField As String

    ''' <summary>
    ''' Element order in the XML follows declaration order, so moving properties around changes the
    ''' output sequence, which a schema-strict peer may reject.
    ''' </summary>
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
End Class

''' <summary>
''' Wraps one Part. Unlike the other wrappers, its property is named PartData, and that name is the
''' nested element name in XML.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class PartInformation

    ''' <summary>
    ''' Nothing by default; readers of PartData must handle an absent part.
    ''' </summary>
    Private partDataField As Part

    Public Property PartData() As Part
        Get
            Return Me.partDataField
        End Get
        Set
            Me.partDataField = value
        End Set
    End Property
End Class

''' <summary>
''' Settings record for a legend list entry, mixing Integer switches, Double thresholds and a
''' timestamp. The Show and flag-like members are Integer rather than Boolean, so any integer value
''' is accepted and kept; nothing restricts them to 0 and 1.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class LegendListParameters

    ''' <summary>
    ''' Integer while AutopublishReportID is Long. Converting a Long such as 3000000000 into this
    ''' property with CInt or implicit conversion throws an OverflowException, since Int32 tops out
    ''' at 2147483647.
    ''' </summary>
    Private lLParametersIDField As Integer

    ''' <summary>
    ''' Long identifier; it defaults to 0 and is written to XML even when never set.
    ''' </summary>
    Private autopublishReportIDField As Long

    ''' <summary>
    ''' Same Integer type as LegendList.LegendListID, so values copy between the two without
    ''' conversion, though nothing here enforces that they match.
    ''' </summary>
    Private legendListIDField As Integer

    Private descriptionField As String

    ''' <summary>
    ''' ShowRed, ShowYellow and ShowGreen are independent fields; setting one never changes another,
    ''' so all three can be nonzero at once.
    ''' </summary>
    Private showRedField As Integer

    Private showYellowField As Integer

    Private showGreenField As Integer

    ''' <summary>
    ''' SixSTD is an Integer kept separate from the Double SixSTDValue below; each is stored on its
    ''' own, and neither is derived from or checked against the other.
    ''' </summary>
    Private sixSTDField As Integer

    ''' <summary>
    ''' A Double, so XmlSerializer writes special values as NaN, INF or -INF, and the receiving side
    ''' must accept those spellings.
    ''' </summary>
    Private sixSTDValueField As Double

    Private showWhiteField As Integer

    ''' <summary>
    ''' MeanShift, Base, Flag and Status are plain integers stored as given; no range or combination
    ''' rule is applied.
    ''' </summary>
    Private meanShiftField As Integer

    Private baseField As Integer

    Private flagField As Integer

    Private statusField As Integer

    ''' <summary>
    ''' EmailAlert and EmailPercentLimit are separate: the limit is kept even when EmailAlert is 0,
    ''' and nothing here compares any value against it.
    ''' </summary>
    Private emailAlertField As Integer

    ''' <summary>
    ''' No range check, so negative values or values above 100 are stored unchanged.
    ''' </summary>
    Private emailPercentLimitField As Double

    ''' <summary>
    ''' Date.MinValue when unset, and the value is serialized with its DateTimeKind as described for
    ''' the other Date fields.
    ''' </summary>
    Private lLParametersDateTimeField As Date

    Private errorMessageField As String

    ''' <summary>
    ''' The accessors below all pass straight through; validation, if any, has to happen in the code
    ''' that fills this object.
    ''' </summary>
    Public Property LLParametersID() As Integer
        Get
            Return Me.lLParametersIDField
        End Get
        Set
            Me.lLParametersIDField = value
        End Set
    End Property

    Public Property AutopublishReportID() As Long
        Get
            Return Me.autopublishReportIDField
        End Get
        Set
            Me.autopublishReportIDField = value
        End Set
    End Property

    Public Property LegendListID() As Integer
        Get
            Return Me.legendListIDField
        End Get
        Set
            Me.legendListIDField = value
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

    Public Property ShowRed() As Integer
        Get
            Return Me.showRedField
        End Get
        Set
            Me.showRedField = value
        End Set
    End Property

    Public Property ShowYellow() As Integer
        Get
            Return Me.showYellowField
        End Get
        Set
            Me.showYellowField = value
        End Set
    End Property

    Public Property ShowGreen() As Integer
        Get
            Return Me.showGreenField
        End Get
        Set
            Me.showGreenField = value
        End Set
    End Property

    Public Property SixSTD() As Integer
        Get
            Return Me.sixSTDField
        End Get
        Set
            Me.sixSTDField = value
        End Set
    End Property

    Public Property SixSTDValue() As Double
        Get
            Return Me.sixSTDValueField
        End Get
        Set
            Me.sixSTDValueField = value
        End Set
    End Property

    Public Property ShowWhite() As Integer
        Get
            Return Me.showWhiteField
        End Get
        Set
            Me.showWhiteField = value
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

    Public Property Base() As Integer
        Get
            Return Me.baseField
        End Get
        Set
            Me.baseField = value
        End Set
    End Property

    Public Property Flag() As Integer
        Get
            Return Me.flagField
        End Get
        Set
            Me.flagField = value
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

    Public Property EmailAlert() As Integer
        Get
            Return Me.emailAlertField
        End Get
        Set
            Me.emailAlertField = value
        End Set
    End Property

    Public Property EmailPercentLimit() As Double
        Get
            Return Me.emailPercentLimitField
        End Get
        Set
            Me.emailPercentLimitField = value
        End Set
    End Property

    Public Property LLParametersDateTime() As Date
        Get
            Return Me.lLParametersDateTimeField
        End Get
        Set
            Me.lLParametersDateTimeField = value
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
''' Wraps one LegendListParameters under the element SponserLegendListParameters.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class LegendListParametersInformation

    ''' <summary>
    ''' Nothing until assigned.
    ''' </summary>
    Private sponserLegendListParametersField As LegendListParameters

    Public Property SponserLegendListParameters() As LegendListParameters
        Get
            Return Me.sponserLegendListParametersField
        End Get
        Set
            Me.sponserLegendListParametersField = value
        End Set
    End Property
End Class

''' <summary>
''' Header record for a legend list: Integer id, name, description, timestamp, Integer status and a
''' message string.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class LegendList

    ''' <summary>
    ''' Integer identifier; an XML value above the Int32 range fails deserialization instead of
    ''' wrapping around.
    ''' </summary>
    Private legendListIDField As Integer

    Private legendListNameField As String

    Private legendListDescField As String

    Private legendListDateTimeField As Date

    ''' <summary>
    ''' Integer status with no allowed-value set defined in this class.
    ''' </summary>
    Private legendListStatusField As Integer

    Private errorMessageField As String

    Public Property LegendListID() As Integer
        Get
            Return Me.legendListIDField
        End Get
        Set
            Me.legendListIDField = value
        End Set
    End Property

    Public Property LegendListName() As String
        Get
            Return Me.legendListNameField
        End Get
        Set
            Me.legendListNameField = value
        End Set
    End Property

    Public Property LegendListDesc() As String
        Get
            Return Me.legendListDescField
        End Get
        Set
            Me.legendListDescField = value
        End Set
    End Property

    Public Property LegendListDateTime() As Date
        Get
            Return Me.legendListDateTimeField
        End Get
        Set
            Me.legendListDateTimeField = value
        End Set
    End Property

    Public Property LegendListStatus() As Integer
        Get
            Return Me.legendListStatusField
        End Get
        Set
            Me.legendListStatusField = value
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
''' Wraps one LegendList under the element SponserLegendList; the inner reference is Nothing by
''' default.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class LegendListInformation

    Private sponserLegendListField As LegendList

    Public Property SponserLegendList() As LegendList
        Get
            Return Me.sponserLegendListField
        End Get
        Set
            Me.sponserLegendListField = value
        End Set
    End Property
End Class

''' <summary>
''' Setup record with identity, titles, descriptive text, several Integer run settings, a last-run
''' timestamp and message, and a log file path. All members are independent stored values: updating
''' SetupLastRunTime does not touch LastRunMessage, and the reverse holds too.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class HLCSetup

    ''' <summary>
    ''' Long key; 0 when unset.
    ''' </summary>
    Private hLCSetupIDField As Long

    Private setupNameField As String

    Private setupTitleField As String

    Private setupSubTitleField As String

    Private setupDescriptionField As String

    Private setupDateTimeField As Date

    ''' <summary>
    ''' SetupStatus, SetupRunType, SetupRunLevel and SetupActive are plain Integers. Any value is
    ''' kept, so callers must agree on the meaning of each number outside this class.
    ''' </summary>
    Private setupStatusField As Integer

    Private setupRunTypeField As Integer

    Private setupRunLevelField As Integer

    Private setupActiveField As Integer

    ''' <summary>
    ''' Date.MinValue until set, which is the only way to tell a setup that has no recorded run,
    ''' since the field cannot be Nothing.
    ''' </summary>
    Private setupLastRunTimeField As Date

    Private lastRunMessageField As String

    ''' <summary>
    ''' Path text only; nothing here creates or checks the file.
    ''' </summary>
    Private logFilePathField As String

    Private errorMessageField As String

    Public Property HLCSetupID() As Long
        Get
            Return Me.hLCSetupIDField
        End Get
        Set
            Me.hLCSetupIDField = value
        End Set
    End Property

    Public Property SetupName() As String
        Get
            Return Me.setupNameField
        End Get
        Set
            Me.setupNameField = value
        End Set
    End Property

    Public Property SetupTitle() As String
        Get
            Return Me.setupTitleField
        End Get
        Set
            Me.setupTitleField = value
        End Set
    End Property

    Public Property SetupSubTitle() As String
        Get
            Return Me.setupSubTitleField
        End Get
        Set
            Me.setupSubTitleField = value
        End Set
    End Property

    Public Property SetupDescription() As String
        Get
            Return Me.setupDescriptionField
        End Get
        Set
            Me.setupDescriptionField = value
        End Set
    End Property

    Public Property SetupDateTime() As Date
        Get
            Return Me.setupDateTimeField
        End Get
        Set
            Me.setupDateTimeField = value
        End Set
    End Property

    Public Property SetupStatus() As Integer
        Get
            Return Me.setupStatusField
        End Get
        Set
            Me.setupStatusField = value
        End Set
    End Property

    Public Property SetupRunType() As Integer
        Get
            Return Me.setupRunTypeField
        End Get
        Set
            Me.setupRunTypeField = value
        End Set
    End Property

    Public Property SetupRunLevel() As Integer
        Get
            Return Me.setupRunLevelField
        End Get
        Set
            Me.setupRunLevelField = value
        End Set
    End Property

    Public Property SetupActive() As Integer
        Get
            Return Me.setupActiveField
        End Get
        Set
            Me.setupActiveField = value
        End Set
    End Property

    Public Property SetupLastRunTime() As Date
        Get
            Return Me.setupLastRunTimeField
        End Get
        Set
            Me.setupLastRunTimeField = value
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

    Public Property LogFilePath() As String
        Get
            Return Me.logFilePathField
        End Get
        Set
            Me.logFilePathField = value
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
''' Wraps one HLCSetup under the element SponserHLCSetup.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class HLCSetupInformation

    ''' <summary>
    ''' Nothing until assigned; omitted from XML while Nothing.
    ''' </summary>
    Private sponserHLCSetupField As HLCSetup

    Public Property SponserHLCSetup() As HLCSetup
        Get
            Return Me.sponserHLCSetupField
        End Get
        Set
            Me.sponserHLCSetupField = value
        End Set
    End Property
End Class

''' <summary>
''' Wide flat row for part search results: eight Long identifiers, matching name strings, image
''' strings, capability figures held both as one combined string and as separate Doubles, a color
''' code, an email flag and an expected-sample text. No member is computed from another.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class PartSearch

    ''' <summary>
    ''' The eight Long ids default to 0 and are always serialized, so an unset id reads back as 0,
    ''' not as missing.
    ''' </summary>
    Private partNumberIdField As Long

    Private dataSourceIdField As Long

    Private busUnitIdField As Long

    Private supplierIdField As Long

    Private customerIdField As Long

    Private programIdField As Long

    Private deviceIdField As Long

    Private datasetIdField As Long

    ''' <summary>
    ''' Each name string is independent of its id; setting DeviceId does not fill DeviceName, for
    ''' example.
    ''' </summary>
    Private partNumberField As String

    Private dataSourceNameField As String

    Private busUnitNameField As String

    Private supplierNameField As String

    Private customerNameField As String

    Private programNameField As String

    Private deviceNameField As String

    Private datasetNameField As String

    ''' <summary>
    ''' The underscore is part of the property name and so also part of the XML element name,
    ''' Dataset_DeviceName; removing it changes the element.
    ''' </summary>
    Private dataset_DeviceNameField As String

    Private errorMessageField As String

    ''' <summary>
    ''' PartImage, DataSourceImage and InspImage are strings holding whatever the caller assigns; no
    ''' format or existence check is made.
    ''' </summary>
    Private partImageField As String

    Private dataSourceImageField As String

    Private inspImageField As String

    ''' <summary>
    ''' Text form stored separately from the Pist, Pp and Ppk Doubles; changing one side never
    ''' updates the other, so the two can disagree.
    ''' </summary>
    Private pistPpPpkField As String

    Private lMDwithSamplesField As String

    Private aPNameField As String

    ''' <summary>
    ''' Integer code with no enumeration behind it in this class; any value is accepted.
    ''' </summary>
    Private colorCodeField As Integer

    ''' <summary>
    ''' Doubles default to 0.0 and are serialized even when unset, so 0.0 is indistinguishable from
    ''' "not computed" on the receiving side.
    ''' </summary>
    Private pistField As Double

    Private ppField As Double

    Private ppkField As Double

    ''' <summary>
    ''' Integer rather than Boolean, so values other than 0 and 1 are kept as given.
    ''' </summary>
    Private emailFlagField As Integer

    ''' <summary>
    ''' A String, not a number, so non-numeric text passes through unchanged.
    ''' </summary>
    Private expectedSamplesField As String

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

    Public Property BusUnitId() As Long
        Get
            Return Me.busUnitIdField
        End Get
        Set
            Me.busUnitIdField = value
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

    Public Property DeviceId() As Long
        Get
            Return Me.deviceIdField
        End Get
        Set
            Me.deviceIdField = value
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

    Public Property PartNumber() As String
        Get
            Return Me.partNumberField
        End Get
        Set
            Me.partNumberField = value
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

    Public Property BusUnitName() As String
        Get
            Return Me.busUnitNameField
        End Get
        Set
            Me.busUnitNameField = value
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

    Public Property CustomerName() As String
        Get
            Return Me.customerNameField
        End Get
        Set
            Me.customerNameField = value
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

    Public Property DeviceName() As String
        Get
            Return Me.deviceNameField
        End Get
        Set
            Me.deviceNameField = value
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

    Public Property Dataset_DeviceName() As String
        Get
            Return Me.dataset_DeviceNameField
        End Get
        Set
            Me.dataset_DeviceNameField = value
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

    Public Property PartImage() As String
        Get
            Return Me.partImageField
        End Get
        Set
            Me.partImageField = value
        End Set
    End Property

    Public Property DataSourceImage() As String
        Get
            Return Me.dataSourceImageField
        End Get
        Set
            Me.dataSourceImageField = value
        End Set
    End Property

    Public Property InspImage() As String
        Get
            Return Me.inspImageField
        End Get
        Set
            Me.inspImageField = value
        End Set
    End Property

    Public Property PistPpPpk() As String
        Get
            Return Me.pistPpPpkField
        End Get
        Set
            Me.pistPpPpkField = value
        End Set
    End Property

    Public Property LMDwithSamples() As String
        Get
            Return Me.lMDwithSamplesField
        End Get
        Set
            Me.lMDwithSamplesField = value
        End Set
    End Property

    Public Property APName() As String
        Get
            Return Me.aPNameField
        End Get
        Set
            Me.aPNameField = value
        End Set
    End Property

    Public Property ColorCode() As Integer
        Get
            Return Me.colorCodeField
        End Get
        Set
            Me.colorCodeField = value
        End Set
    End Property

    Public Property Pist() As Double
        Get
            Return Me.pistField
        End Get
        Set
            Me.pistField = value
        End Set
    End Property

    Public Property Pp() As Double
        Get
            Return Me.ppField
        End Get
        Set
            Me.ppField = value
        End Set
    End Property

    Public Property Ppk() As Double
        Get
            Return Me.ppkField
        End Get
        Set
            Me.ppkField = value
        End Set
    End Property

    Public Property EmailFlag() As Integer
        Get
            Return Me.emailFlagField
        End Get
        Set
            Me.emailFlagField = value
        End Set
    End Property

    Public Property ExpectedSamples() As String
        Get
            Return Me.expectedSamplesField
        End Get
        Set
            Me.expectedSamplesField = value
        End Set
    End Property
End Class

''' <summary>
''' Wraps one PartSearch under the element SponserPartSearch; the inner reference is Nothing by
''' default.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class PartSearchInformation

    Private sponserPartSearchField As PartSearch

    Public Property SponserPartSearch() As PartSearch
        Get
            Return Me.sponserPartSearchField
        End Get
        Set
            Me.sponserPartSearchField = value
        End Set
    End Property
End Class

''' <summary>
''' Record linking a user id to a data set id, with a record timestamp, an Integer status and a
''' message string. Nothing here stops two instances from holding the same user and data set pair.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class Favorite

    ''' <summary>
    ''' Long key, 0 until set.
    ''' </summary>
    Private favoriteIDField As Long

    Private userIdField As Long

    Private dataSetIDField As Long

    ''' <summary>
    ''' Date.MinValue when unset; serialized with its DateTimeKind.
    ''' </summary>
    Private recordDateField As Date

    ''' <summary>
    ''' Integer status; no allowed values are defined here.
    ''' </summary>
    Private statusField As Integer

    Private errorMessageField As String

    Public Property FavoriteID() As Long
        Get
            Return Me.favoriteIDField
        End Get
        Set
            Me.favoriteIDField = value
        End Set
    End Property

    Public Property UserId() As Long
        Get
            Return Me.userIdField
        End Get
        Set
            Me.userIdField = value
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

    Public Property RecordDate() As Date
        Get
            Return Me.recordDateField
        End Get
        Set
            Me.recordDateField = value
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
''' Wraps one Favorite. Its property is named SponserFavoriteInformation even though it holds a
''' Favorite, and that name is what appears in the XML.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class FavoriteInformation

    ''' <summary>
    ''' Nothing until assigned.
    ''' </summary>
    Private sponserFavoriteInformationField As Favorite

    Public Property SponserFavoriteInformation() As Favorite
        Get
            Return Me.sponserFavoriteInformationField
        End Get
        Set
            Me.sponserFavoriteInformationField = value
        End Set
    End Property
End Class

''' <summary>
''' Carries a single count value, a name string for it, and a message string.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class LastNReports

    ''' <summary>
    ''' Declared Double, not Integer, so fractional values such as 2.5 are carried and a whole count
    ''' like 10 may serialize as "10".
    ''' </summary>
    Private dBRCountField As Double

    Private dBRCountNameField As String

    Private errorMessageField As String

    Public Property DBRCount() As Double
        Get
            Return Me.dBRCountField
        End Get
        Set
            Me.dBRCountField = value
        End Set
    End Property

    Public Property DBRCountName() As String
        Get
            Return Me.dBRCountNameField
        End Get
        Set
            Me.dBRCountNameField = value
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
''' Wraps one LastNReports. The wrapper, property and element names (TelvinoLastNInformation,
''' SponserReportByLastN) differ from the inner type's name, so lookups by element name must use
''' SponserReportByLastN.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class TelvinoLastNInformation

    ''' <summary>
    ''' Nothing until assigned.
    ''' </summary>
    Private sponserReportByLastNField As LastNReports

    Public Property SponserReportByLastN() As LastNReports
        Get
            Return Me.sponserReportByLastNField
        End Get
        Set
            Me.sponserReportByLastNField = value
        End Set
    End Property
End Class

''' <summary>
''' Permission record: a Long key, a Long user id, an untyped array of data-source entries, a
''' message string and an Integer level.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class DataSourcePerm

    Private dsPermIdField As Long

    Private useridField As Long

    ''' <summary>
    ''' Object array, so XmlSerializer writes each element with an xsi:type marker describing its
    ''' runtime type. Nothing by default, which differs from an empty array: Nothing omits the
    ''' element, while an empty array writes an empty one.
    ''' </summary>
    Private dsIdField() As Object

    Private errorMessageField As String

    ''' <summary>
    ''' Integer level with no range limit applied.
    ''' </summary>
    Private levelField As Integer

    Public Property DsPermId() As Long
        Get
            Return Me.dsPermIdField
        End Get
        Set
            Me.dsPermIdField = value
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
    ''' The getter returns the stored array itself, not a copy, so a caller that changes an element
    ''' through it changes this object's contents too.
    ''' </summary>
    Public Property DsId() As Object()
        Get
            Return Me.dsIdField
        End Get
        Set
            Me.dsIdField = value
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

    Public Property Level() As Integer
        Get
            Return Me.levelField
        End Get
        Set
            Me.levelField = value
        End Set
    End Property
End Class

''' <summary>
''' Wraps one DataSourcePerm under the element SponserDataSourcePerm; the inner reference is Nothing
''' by default.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class DataSourcePermInformation

    Private sponserDataSourcePermField As DataSourcePerm

    Public Property SponserDataSourcePerm() As DataSourcePerm
        Get
            Return Me.sponserDataSourcePermField
        End Get
        Set
            Me.sponserDataSourcePermField = value
        End Set
    End Property
End Class

''' <summary>
''' Lookup-style row with an Integer id, a name, a description, an Integer status and a message;
''' shaped like TriggerParameters and ReportTypes but serialized under different type and element
''' names, so the three are not interchangeable in XML.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class OutputParameters

    Private parameterIDField As Integer

    Private parameterNameField As String

    Private parameterDescField As String

    ''' <summary>
    ''' Integer status stored as given.
    ''' </summary>
    Private parameterStatusField As Integer

    Private errorMessageField As String

    Public Property ParameterID() As Integer
        Get
            Return Me.parameterIDField
        End Get
        Set
            Me.parameterIDField = value
        End Set
    End Property

    Public Property ParameterName() As String
        Get
            Return Me.parameterNameField
        End Get
        Set
            Me.parameterNameField = value
        End Set
    End Property

    Public Property ParameterDesc() As String
        Get
            Return Me.parameterDescField
        End Get
        Set
            Me.parameterDescField = value
        End Set
    End Property

    Public Property ParameterStatus() As Integer
        Get
            Return Me.parameterStatusField
        End Get
        Set
            Me.parameterStatusField = value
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
''' Wraps one OutputParameters under the element SponserOutputParameters.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class OutputParameterInformation

    Private sponserOutputParametersField As OutputParameters

    Public Property SponserOutputParameters() As OutputParameters
        Get
            Return Me.sponserOutputParametersField
        End Get
        Set
            Me.sponserOutputParametersField = value
        End Set
    End Property
End Class

''' <summary>
''' Same field layout as OutputParameters with Trigger-prefixed names; values are stored as given
''' with no cross-field rules.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class TriggerParameters

    Private triggerIDField As Integer

    Private triggerNameField As String

    Private triggerDescField As String

    Private triggerStatusField As Integer

    Private errorMessageField As String

    Public Property TriggerID() As Integer
        Get
            Return Me.triggerIDField
        End Get
        Set
            Me.triggerIDField = value
        End Set
    End Property

    Public Property TriggerName() As String
        Get
            Return Me.triggerNameField
        End Get
        Set
            Me.triggerNameField = value
        End Set
    End Property

    Public Property TriggerDesc() As String
        Get
            Return Me.triggerDescField
        End Get
        Set
            Me.triggerDescField = value
        End Set
    End Property

    Public Property TriggerStatus() As Integer
        Get
            Return Me.triggerStatusField
        End Get
        Set
            Me.triggerStatusField = value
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
''' Wraps one TriggerParameters under the element SponserTriggerParameters; the inner reference is
''' Nothing by default.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class TriggerParameterInformation

    Private sponserTriggerParametersField As TriggerParameters

    Public Property SponserTriggerParameters() As TriggerParameters
        Get
            Return Me.sponserTriggerParametersField
        End Get
        Set
            Me.sponserTriggerParametersField = value
        End Set
    End Property
End Class

''' <summary>
''' Same layout again with Report-prefixed names; ReportID is Integer, so values beyond the Int32
''' range cannot be represented.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class ReportTypes

    Private reportIDField As Integer

    Private reportNameField As String

    Private reportDescField As String

    Private reportStatusField As Integer

    Private errorMessageField As String

    Public Property ReportID() As Integer
        Get
            Return Me.reportIDField
        End Get
        Set
            Me.reportIDField = value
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

    Public Property ReportDesc() As String
        Get
            Return Me.reportDescField
        End Get
        Set
            Me.reportDescField = value
        End Set
    End Property

    Public Property ReportStatus() As Integer
        Get
            Return Me.reportStatusField
        End Get
        Set
            Me.reportStatusField = value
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
''' Wraps one ReportTypes under the element SponserReportTypes. The wrapper's name does not follow
''' the inner type's name, which matters only when matching types by name.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class TypeOfReportInformation

    Private sponserReportTypesField As ReportTypes

    Public Property SponserReportTypes() As ReportTypes
        Get
            Return Me.sponserReportTypesField
        End Get
        Set
            Me.sponserReportTypesField = value
        End Set
    End Property
End Class
