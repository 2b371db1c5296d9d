' Holds plain data shapes for XML serialization: twelve record classes and twelve wrapper classes.
' Each record is a set of private fields behind public read/write properties, and each ends with
' an ErrorMessage string. Each wrapper holds exactly one record in a single property whose name
' starts with Sponser. Data moves only through getters and setters; there are no methods, no
' validation, no shared or static state and no required call order. By default an XmlSerializer
' writes each public read/write property as a child element named after it, so property names,
' class names and the XmlType namespace together make up the wire format.
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' Record for one Wf stage. Serializable lets runtime serializers copy the private fields by name,
''' so renaming a field breaks data stored that way. DebuggerStepThrough makes the debugger step
''' over these accessors. XmlType places the type in the namespace given there, while the class name
''' itself becomes the XML type name. The implicit parameterless constructor is what the XML
''' serializer uses to create instances, so adding only constructors with parameters would stop
''' deserialization.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class WfStage
    Inherits Object
    
    ''' <summary>
    ''' Starts at 0 until set. Long is a value type, so an ID that was never set cannot be told
    ''' apart from a real 0, and the XML serializer still writes it out.
    ''' </summary>
    Private wfStageIDField As Long
    
    Private wfStageNameField As String
    
    Private wfStageDescriptionField As String
    
    Private wfStageStatusField As Integer
    
    Private wfStageImageField As String
    
    ''' <summary>
    ''' Defaults to Date.MinValue. A stage whose time was never set still serializes a timestamp, so
    ''' a reader cannot tell a missing time from that value without checking for Date.MinValue.
    ''' </summary>
    Private wfStageRecordDateTimeField As Date
    
    Private wfStageShareFlagField As Integer
    
    ''' <summary>
    ''' WfID is a separate Long from WfStageID, and nothing in this class checks that it matches any
    ''' other record.
    ''' </summary>
    Private wfIDField As Long
    
    ''' <summary>
    ''' Only a storage slot: no code in this file fills it. While it is Nothing, the serializer
    ''' leaves the element out rather than writing an empty one.
    ''' </summary>
    Private errorMessageField As String
    
    ''' <summary>
    ''' Get/set pairs like this are the only access path to the fields. The XML serializer needs
    ''' both accessors, so removing the setter would make it skip the property when reading and when
    ''' writing.
    ''' </summary>
    Public Property WfStageID() As Long
        Get
            ' Returns the stored field directly. No getter in this file computes, caches or loads
            ' anything.
            Return Me.wfStageIDField
        End Get
        Set
            ' Stores any value as given, including 0 and negatives. No range check exists anywhere
            ' in these classes, so range rules have to be applied by callers.
            Me.wfStageIDField = value
        End Set
    End Property
    
    Public Property WfStageName() As String
        Get
            Return Me.wfStageNameField
        End Get
        Set
            Me.wfStageNameField = value
        End Set
    End Property
    
    Public Property WfStageDescription() As String
        Get
            Return Me.wfStageDescriptionField
        End Get
        Set
            Me.wfStageDescriptionField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Integer status code with no enumeration attached. Any Int32 value round-trips unchanged, and
    ''' this class gives the codes no meaning.
    ''' </summary>
    Public Property WfStageStatus() As Integer
        Get
            Return Me.wfStageStatusField
        End Get
        Set
            Me.wfStageStatusField = value
        End Set
    End Property
    
    Public Property WfStageImage() As String
        Get
            Return Me.wfStageImageField
        End Get
        Set
            Me.wfStageImageField = value
        End Set
    End Property
    
    Public Property WfStageRecordDateTime() As Date
        Get
            Return Me.wfStageRecordDateTimeField
        End Get
        Set
            Me.wfStageRecordDateTimeField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The share flag is an Integer rather than a Boolean, so values other than 0 and 1 are
    ''' accepted and serialized unchanged.
    ''' </summary>
    Public Property WfStageShareFlag() As Integer
        Get
            Return Me.wfStageShareFlagField
        End Get
        Set
            Me.wfStageShareFlagField = value
        End Set
    End Property
    
    Public Property WfID() As Long
        Get
            Return Me.wfIDField
        End Get
        Set
            Me.wfIDField = value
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
''' Wrapper around one WfStage. It adds no fields of its own, so its XML is a single element named
''' SponserWfStage that contains the stage's properties.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class WfStageInformation
    Inherits Object
    
    ''' <summary>
    ''' Nothing until assigned. While it is Nothing, the serializer omits the element, and an
    ''' expression such as SponserWfStage.WfStageID throws NullReferenceException.
    ''' </summary>
    Private sponserWfStageField As WfStage
    
    ''' <summary>
    ''' This spelling is what appears on the wire, so it has to stay exactly as written to match XML
    ''' produced or read elsewhere.
    ''' </summary>
    Public Property SponserWfStage() As WfStage
        Get
            Return Me.sponserWfStageField
        End Get
        Set
            ' Stores the reference, not a copy, because WfStage is a class. Later changes to the
            ' assigned stage object show through this wrapper.
            Me.sponserWfStageField = value
        End Set
    End Property
End Class

''' <summary>
''' Record for one Mc status plus the group it belongs to. The status carries its own ID, text
''' fields, flags and timestamp, and the group part carries an ID, a name and a type.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class McStatus
    Inherits Object
    
    Private mcStatusIDField As Long
    
    Private mcStatusNameField As String
    
    Private mcStatusDescriptionField As String
    
    ''' <summary>
    ''' The level is a String, so ordering by it is textual. An ordinal comparison puts "10" before
    ''' "9".
    ''' </summary>
    Private mcStatusLevelField As String
    
    ''' <summary>
    ''' The colour is free text with no format check. Nothing, an empty string or any other string
    ''' is kept as is.
    ''' </summary>
    Private mcStatusColorField As String
    
    ''' <summary>
    ''' Active is an Integer, not a Boolean. The class accepts any value and gives none of them a
    ''' meaning.
    ''' </summary>
    Private mcStatusActiveField As Integer
    
    Private mcStatusRecordDateTimeField As Date
    
    Private mcStatusShareFlagField As Integer
    
    ''' <summary>
    ''' McStateStatus and McStateGroupType say State where their neighbours say Status. They are
    ''' separate Integer fields, and their XML element names follow these spellings exactly.
    ''' </summary>
    Private mcStateStatusField As Integer
    
    ''' <summary>
    ''' The group ID is Long while the group type below is Integer. Copying this ID into an Integer
    ''' narrows it, and a value of 2,147,483,648 overflows.
    ''' </summary>
    Private mcStatusGroupIDField As Long
    
    Private mcStatusGroupNameField As String
    
    Private mcStateGroupTypeField As Integer
    
    ''' <summary>
    ''' As in every record here, this is the only text slot for a failure message. A Nothing value
    ''' is simply not serialized.
    ''' </summary>
    Private errorMessageField As String
    
    Public Property McStatusID() As Long
        Get
            Return Me.mcStatusIDField
        End Get
        Set
            Me.mcStatusIDField = value
        End Set
    End Property
    
    Public Property McStatusName() As String
        Get
            Return Me.mcStatusNameField
        End Get
        Set
            Me.mcStatusNameField = value
        End Set
    End Property
    
    Public Property McStatusDescription() As String
        Get
            Return Me.mcStatusDescriptionField
        End Get
        Set
            Me.mcStatusDescriptionField = value
        End Set
    End Property
    
    Public Property McStatusLevel() As String
        Get
            Return Me.mcStatusLevelField
        End Get
        Set
            Me.mcStatusLevelField = value
        End Set
    End Property
    
    Public Property McStatusColor() As String
        Get
            Return Me.mcStatusColorField
        End Get
        Set
            Me.mcStatusColorField = value
        End Set
    End Property
    
    Public Property McStatusActive() As Integer
        Get
            Return Me.mcStatusActiveField
        End Get
        Set
            Me.mcStatusActiveField = value
        End Set
    End Property
    
    Public Property McStatusRecordDateTime() As Date
        Get
            Return Me.mcStatusRecordDateTimeField
        End Get
        Set
            Me.mcStatusRecordDateTimeField = value
        End Set
    End Property
    
    Public Property McStatusShareFlag() As Integer
        Get
            Return Me.mcStatusShareFlagField
        End Get
        Set
            Me.mcStatusShareFlagField = value
        End Set
    End Property
    
    Public Property McStateStatus() As Integer
        Get
            Return Me.mcStateStatusField
        End Get
        Set
            Me.mcStateStatusField = value
        End Set
    End Property
    
    Public Property McStatusGroupID() As Long
        Get
            Return Me.mcStatusGroupIDField
        End Get
        Set
            Me.mcStatusGroupIDField = value
        End Set
    End Property
    
    Public Property McStatusGroupName() As String
        Get
            Return Me.mcStatusGroupNameField
        End Get
        Set
            Me.mcStatusGroupNameField = value
        End Set
    End Property
    
    Public Property McStateGroupType() As Integer
        Get
            Return Me.mcStateGroupTypeField
        End Get
        Set
            Me.mcStateGroupTypeField = value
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
''' Wrapper around one McStatus, with the same single-property shape as every other wrapper in this
''' file.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class McStatusInformation
    Inherits Object
    
    ''' <summary>
    ''' Nothing until assigned. Callers reading through SponserMcStatus must check for Nothing
    ''' first, or a NullReferenceException follows.
    ''' </summary>
    Private sponserMcStatusField As McStatus
    
    Public Property SponserMcStatus() As McStatus
        Get
            Return Me.sponserMcStatusField
        End Get
        Set
            Me.sponserMcStatusField = value
        End Set
    End Property
End Class

''' <summary>
''' Record for one SMS service provider: an ID, carrier, country and gateway text, a port ID, a
''' status and the error slot.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class SmsServiceProvider
    Inherits Object
    
    ''' <summary>
    ''' Unlike most IDs in this file, this one is an Integer, so it holds values only up to
    ''' 2,147,483,647.
    ''' </summary>
    Private smsServiceProviderIDField As Integer
    
    Private smsServiceProviderCarrierField As String
    
    Private smsServiceProviderCountryField As String
    
    ''' <summary>
    ''' The gateway text is stored verbatim. Nothing here parses or checks its format.
    ''' </summary>
    Private smsServiceProviderGatewayField As String
    
    ''' <summary>
    ''' PortID is an Integer that no range check limits, so negative numbers and very large values
    ''' are stored and serialized as given.
    ''' </summary>
    Private portIDField As Integer
    
    ''' <summary>
    ''' Named just Status here, whereas the other records prefix their status with the type name.
    ''' The XML element is therefore just Status.
    ''' </summary>
    Private statusField As Integer
    
    Private errorMessageField As String
    
    Public Property SmsServiceProviderID() As Integer
        Get
            Return Me.smsServiceProviderIDField
        End Get
        Set
            Me.smsServiceProviderIDField = value
        End Set
    End Property
    
    Public Property SmsServiceProviderCarrier() As String
        Get
            Return Me.smsServiceProviderCarrierField
        End Get
        Set
            Me.smsServiceProviderCarrierField = value
        End Set
    End Property
    
    Public Property SmsServiceProviderCountry() As String
        Get
            Return Me.smsServiceProviderCountryField
        End Get
        Set
            Me.smsServiceProviderCountryField = value
        End Set
    End Property
    
    Public Property SmsServiceProviderGateway() As String
        Get
            Return Me.smsServiceProviderGatewayField
        End Get
        Set
            Me.smsServiceProviderGatewayField = value
        End Set
    End Property
    
    Public Property PortID() As Integer
        Get
            Return Me.portIDField
        End Get
        Set
            Me.portIDField = value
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
''' Wrapper around one SmsServiceProvider. Its element name comes from the SponserSmsServiceProvider
''' property.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class SmsServiceProviderInformation
    Inherits Object
    
    Private sponserSmsServiceProviderField As SmsServiceProvider
    
    Public Property SponserSmsServiceProvider() As SmsServiceProvider
        Get
            Return Me.sponserSmsServiceProviderField
        End Get
        Set
            Me.sponserSmsServiceProviderField = value
        End Set
    End Property
End Class

''' <summary>
''' Defines one kind of part event flag. PartEvent has a property with the same name and type as
''' PartEventFlagID, but nothing in these classes links the two values.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class PartEventFlag
    Inherits Object
    
    Private partEventFlagIDField As Integer
    
    Private partEventFlagNameField As String
    
    ''' <summary>
    ''' Named PartEventDescription rather than PartEventFlagDescription, unlike the matching member
    ''' of DataSetEventFlag. The XML element uses this name.
    ''' </summary>
    Private partEventDescriptionField As String
    
    ''' <summary>
    ''' The group ID is Long although the flag's own ID is Integer, so the two cannot be swapped
    ''' without a narrowing conversion.
    ''' </summary>
    Private groupIDField As Long
    
    Private partEventFlagDateTimeField As Date
    
    ''' <summary>
    ''' Integer status with no meaning attached here. Any value, including 0 when never set, is
    ''' serialized.
    ''' </summary>
    Private partEventFlagStatusField As Integer
    
    Private errorMessageField As String
    
    Public Property PartEventFlagID() As Integer
        Get
            Return Me.partEventFlagIDField
        End Get
        Set
            Me.partEventFlagIDField = value
        End Set
    End Property
    
    Public Property PartEventFlagName() As String
        Get
            Return Me.partEventFlagNameField
        End Get
        Set
            Me.partEventFlagNameField = value
        End Set
    End Property
    
    Public Property PartEventDescription() As String
        Get
            Return Me.partEventDescriptionField
        End Get
        Set
            Me.partEventDescriptionField = value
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
    
    Public Property PartEventFlagDateTime() As Date
        Get
            Return Me.partEventFlagDateTimeField
        End Get
        Set
            Me.partEventFlagDateTimeField = value
        End Set
    End Property
    
    Public Property PartEventFlagStatus() As Integer
        Get
            Return Me.partEventFlagStatusField
        End Get
        Set
            Me.partEventFlagStatusField = value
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
''' Wrapper around one PartEventFlag. While its property is Nothing, no flag element is written.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class PartEventFlagInformation
    Inherits Object
    
    Private sponserPartEventFlagField As PartEventFlag
    
    Public Property SponserPartEventFlag() As PartEventFlag
        Get
            Return Me.sponserPartEventFlagField
        End Get
        Set
            Me.sponserPartEventFlagField = value
        End Set
    End Property
End Class

''' <summary>
''' Has the same field types and order as PartEventFlag and differs only in names. Because the
''' element names differ, XML written from one type does not fill the other type's properties.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class DataSetEventFlag
    Inherits Object
    
    Private dataSetEventFlagIDField As Integer
    
    Private dataSetEventFlagNameField As String
    
    Private dataSetEventFlagDescriptionField As String
    
    Private groupIDField As Long
    
    Private dataSetEventFlagDateTimeField As Date
    
    Private dataSetEventFlagStatusField As Integer
    
    Private errorMessageField As String
    
    Public Property DataSetEventFlagID() As Integer
        Get
            Return Me.dataSetEventFlagIDField
        End Get
        Set
            Me.dataSetEventFlagIDField = value
        End Set
    End Property
    
    Public Property DataSetEventFlagName() As String
        Get
            Return Me.dataSetEventFlagNameField
        End Get
        Set
            Me.dataSetEventFlagNameField = value
        End Set
    End Property
    
    Public Property DataSetEventFlagDescription() As String
        Get
            Return Me.dataSetEventFlagDescriptionField
        End Get
        Set
            Me.dataSetEventFlagDescriptionField = value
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
    
    Public Property DataSetEventFlagDateTime() As Date
        Get
            Return Me.dataSetEventFlagDateTimeField
        End Get
        Set
            Me.dataSetEventFlagDateTimeField = value
        End Set
    End Property
    
    Public Property DataSetEventFlagStatus() As Integer
        Get
            Return Me.dataSetEventFlagStatusField
        End Get
        Set
            Me.dataSetEventFlagStatusField = value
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
''' Wrapper around one DataSetEventFlag, following the same single-property pattern.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class DataSetEventFlagInformation
    Inherits Object
    
    Private sponserDataSetEventFlagField As DataSetEventFlag
    
    Public Property SponserDataSetEventFlag() As DataSetEventFlag
        Get
            Return Me.sponserDataSetEventFlagField
        End Get
        Set
            Me.sponserDataSetEventFlagField = value
        End Set
    End Property
End Class

''' <summary>
''' Record of one event on a part number. It ties a part number ID, a flag ID and a web user ID to a
''' comment, a time and a status.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class PartEvent
    Inherits Object
    
    Private partEventIDField As Long
    
    Private partNumberIDField As Long
    
    ''' <summary>
    ''' An Integer, while the event and part number IDs are Long. Converting a Long of 3,000,000,000
    ''' into this property throws OverflowException under Option Strict Off, and the same conversion
    ''' needs an explicit CInt, which also throws, under Option Strict On.
    ''' </summary>
    Private partEventFlagIDField As Integer
    
    ''' <summary>
    ''' A free-text comment. Nothing means no element is written, and an empty string is written as
    ''' an empty element.
    ''' </summary>
    Private partEventCommentField As String
    
    ''' <summary>
    ''' Same Long type as the user IDs in User and QDMUser, so those values copy across without
    ''' narrowing.
    ''' </summary>
    Private webUserIDField As Long
    
    ''' <summary>
    ''' Defaults to Date.MinValue when unset, and is always serialized because Date is a value type.
    ''' </summary>
    Private partEventDateTimeField As Date
    
    Private partEventStatusField As Integer
    
    Private errorMessageField As String
    
    Public Property PartEventID() As Long
        Get
            Return Me.partEventIDField
        End Get
        Set
            Me.partEventIDField = value
        End Set
    End Property
    
    Public Property PartNumberID() As Long
        Get
            Return Me.partNumberIDField
        End Get
        Set
            Me.partNumberIDField = value
        End Set
    End Property
    
    Public Property PartEventFlagID() As Integer
        Get
            Return Me.partEventFlagIDField
        End Get
        Set
            Me.partEventFlagIDField = value
        End Set
    End Property
    
    Public Property PartEventComment() As String
        Get
            Return Me.partEventCommentField
        End Get
        Set
            Me.partEventCommentField = value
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
    
    Public Property PartEventDateTime() As Date
        Get
            Return Me.partEventDateTimeField
        End Get
        Set
            Me.partEventDateTimeField = value
        End Set
    End Property
    
    Public Property PartEventStatus() As Integer
        Get
            Return Me.partEventStatusField
        End Get
        Set
            Me.partEventStatusField = value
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
''' Wrapper around one PartEvent. Reading SponserPartEvent before assignment yields Nothing.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class PartEventInformation
    Inherits Object
    
    Private sponserPartEventField As PartEvent
    
    Public Property SponserPartEvent() As PartEvent
        Get
            Return Me.sponserPartEventField
        End Get
        Set
            Me.sponserPartEventField = value
        End Set
    End Property
End Class

''' <summary>
''' Record of one event on a data set, with the same field types and order as PartEvent.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class DataSetEvent
    Inherits Object
    
    Private dataSetEventIDField As Long
    
    ''' <summary>
    ''' DatasetID has a lowercase s, unlike DataSetEventID. XML element names are case-sensitive, so
    ''' changing the casing would change the element name.
    ''' </summary>
    Private datasetIDField As Long
    
    Private dataSetEventFlagIDField As Integer
    
    ''' <summary>
    ''' DataEventComment and DataEventDateTime leave out the Set found in the other member names.
    ''' They have to be kept as written, because the element names come from them.
    ''' </summary>
    Private dataEventCommentField As String
    
    Private webUserIDField As Long
    
    Private dataEventDateTimeField As Date
    
    ''' <summary>
    ''' Integer status that is stored and serialized unchanged; no values are defined here.
    ''' </summary>
    Private dataSetEventStatusField As Integer
    
    Private errorMessageField As String
    
    Public Property DataSetEventID() As Long
        Get
            Return Me.dataSetEventIDField
        End Get
        Set
            Me.dataSetEventIDField = value
        End Set
    End Property
    
    Public Property DatasetID() As Long
        Get
            Return Me.datasetIDField
        End Get
        Set
            Me.datasetIDField = value
        End Set
    End Property
    
    Public Property DataSetEventFlagID() As Integer
        Get
            Return Me.dataSetEventFlagIDField
        End Get
        Set
            Me.dataSetEventFlagIDField = value
        End Set
    End Property
    
    Public Property DataEventComment() As String
        Get
            Return Me.dataEventCommentField
        End Get
        Set
            Me.dataEventCommentField = value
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
    
    Public Property DataEventDateTime() As Date
        Get
            Return Me.dataEventDateTimeField
        End Get
        Set
            Me.dataEventDateTimeField = value
        End Set
    End Property
    
    Public Property DataSetEventStatus() As Integer
        Get
            Return Me.dataSetEventStatusField
        End Get
        Set
            Me.dataSetEventStatusField = value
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
''' Wrapper around one DataSetEvent, using the same single-property pattern.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class DataSetEventInformation
    Inherits Object
    
    Private sponserDataSetEventField As DataSetEvent
    
    Public Property SponserDataSetEvent() As DataSetEvent
        Get
            Return Me.sponserDataSetEventField
        End Get
        Set
            Me.sponserDataSetEventField = value
        End Set
    End Property
End Class

''' <summary>
''' Record for one setup. It pairs a Long setup ID with names, a template ID, a description, a date,
''' a status, a group, a free-form data string, two Integer flags, an owning web user and a count.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class FeatureClassification
    Inherits Object
    
    Private setupIDField As Long
    
    Private setupNameField As String
    
    Private reportNameField As String
    
    ''' <summary>
    ''' TemplateId and the other Id members here use a lowercase d, and their element names keep
    ''' that casing.
    ''' </summary>
    Private templateIdField As Long
    
    Private setupDescField As String
    
    ''' <summary>
    ''' SetupDate is a Date that defaults to Date.MinValue and is written even when it was never
    ''' set.
    ''' </summary>
    Private setupDateField As Date
    
    Private setupStatusField As Integer
    
    Private groupIdField As Long
    
    ''' <summary>
    ''' Stored as one string. Whatever structure it carries is not parsed or checked in this class.
    ''' </summary>
    Private setupDataField As String
    
    Private setupFlagField As Integer
    
    Private shareFlagField As Integer
    
    Private webUserIdField As Long
    
    ''' <summary>
    ''' A count kept in a plain field rather than computed from any collection here, so nothing
    ''' keeps it in step with what it counts.
    ''' </summary>
    Private noOfApsetupsField As Integer
    
    Private errorMessageField As String
    
    Public Property SetupID() As Long
        Get
            Return Me.setupIDField
        End Get
        Set
            Me.setupIDField = value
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
    
    Public Property ReportName() As String
        Get
            Return Me.reportNameField
        End Get
        Set
            Me.reportNameField = value
        End Set
    End Property
    
    Public Property TemplateId() As Long
        Get
            Return Me.templateIdField
        End Get
        Set
            Me.templateIdField = value
        End Set
    End Property
    
    Public Property SetupDesc() As String
        Get
            Return Me.setupDescField
        End Get
        Set
            Me.setupDescField = value
        End Set
    End Property
    
    Public Property SetupDate() As Date
        Get
            Return Me.setupDateField
        End Get
        Set
            Me.setupDateField = value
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
    
    Public Property GroupId() As Long
        Get
            Return Me.groupIdField
        End Get
        Set
            Me.groupIdField = value
        End Set
    End Property
    
    Public Property SetupData() As String
        Get
            Return Me.setupDataField
        End Get
        Set
            Me.setupDataField = value
        End Set
    End Property
    
    Public Property SetupFlag() As Integer
        Get
            Return Me.setupFlagField
        End Get
        Set
            Me.setupFlagField = value
        End Set
    End Property
    
    Public Property ShareFlag() As Integer
        Get
            Return Me.shareFlagField
        End Get
        Set
            Me.shareFlagField = value
        End Set
    End Property
    
    Public Property WebUserId() As Long
        Get
            Return Me.webUserIdField
        End Get
        Set
            Me.webUserIdField = value
        End Set
    End Property
    
    Public Property NoOfApsetups() As Integer
        Get
            Return Me.noOfApsetupsField
        End Get
        Set
            Me.noOfApsetupsField = value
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
''' The wrapper's name adds an Ap prefix, and its property spells Clasification with one s. Both
''' names go on the wire as written, and the property holds a FeatureClassification.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class ApFeatureClassificationInformation
    Inherits Object
    
    ''' <summary>
    ''' Nothing until assigned. The serializer omits the element while it stays Nothing.
    ''' </summary>
    Private sponserApFeatureClasificationField As FeatureClassification
    
    Public Property SponserApFeatureClasification() As FeatureClassification
        Get
            Return Me.sponserApFeatureClasificationField
        End Get
        Set
            Me.sponserApFeatureClasificationField = value
        End Set
    End Property
End Class

''' <summary>
''' User record with contact, role, group, level, email, two short-named Integer fields and two
''' Integer alert settings.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class QDMUser
    Inherits Object
    
    ''' <summary>
    ''' UserId is Long here, while DcsEmail's RoleID is Integer, so copying role values between
    ''' these records needs care: a Long of 2,147,483,648 does not fit.
    ''' </summary>
    Private userIdField As Long
    
    ''' <summary>
    ''' Named WebUserName here, whereas User and DcsEmail use UserName. The element name differs
    ''' accordingly.
    ''' </summary>
    Private webUserNameField As String
    
    ''' <summary>
    ''' Held as an ordinary string and written to XML like any other string whenever it is not
    ''' Nothing.
    ''' </summary>
    Private passwordField As String
    
    Private contactNameField As String
    
    Private contactIdField As Long
    
    Private commentField As String
    
    Private roleIdField As Long
    
    Private roleNameField As String
    
    Private groupIdField As Long
    
    Private groupNameField As String
    
    Private userLevelField As Integer
    
    Private emailField As String
    
    ''' <summary>
    ''' LID and SPID are Integer fields used under these names as they stand, and their XML element
    ''' names are exactly LID and SPID.
    ''' </summary>
    Private lIDField As Integer
    
    Private sPIDField As Integer
    
    ''' <summary>
    ''' PhoneAlert and EmailAlert are Integers, not Booleans, so any value is accepted and
    ''' round-trips.
    ''' </summary>
    Private phoneAlertField As Integer
    
    Private emailAlertField As Integer
    
    Private errorMessageField As String
    
    Public Property UserId() As Long
        Get
            Return Me.userIdField
        End Get
        Set
            Me.userIdField = value
        End Set
    End Property
    
    Public Property WebUserName() As String
        Get
            Return Me.webUserNameField
        End Get
        Set
            Me.webUserNameField = value
        End Set
    End Property
    
    Public Property Password() As String
        Get
            Return Me.passwordField
        End Get
        Set
            Me.passwordField = value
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
    
    Public Property ContactId() As Long
        Get
            Return Me.contactIdField
        End Get
        Set
            Me.contactIdField = value
        End Set
    End Property
    
    Public Property Comment() As String
        Get
            Return Me.commentField
        End Get
        Set
            Me.commentField = value
        End Set
    End Property
    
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
    
    Public Property GroupId() As Long
        Get
            Return Me.groupIdField
        End Get
        Set
            Me.groupIdField = value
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
    
    Public Property UserLevel() As Integer
        Get
            Return Me.userLevelField
        End Get
        Set
            Me.userLevelField = value
        End Set
    End Property
    
    Public Property Email() As String
        Get
            Return Me.emailField
        End Get
        Set
            Me.emailField = value
        End Set
    End Property
    
    Public Property LID() As Integer
        Get
            Return Me.lIDField
        End Get
        Set
            Me.lIDField = value
        End Set
    End Property
    
    Public Property SPID() As Integer
        Get
            Return Me.sPIDField
        End Get
        Set
            Me.sPIDField = value
        End Set
    End Property
    
    Public Property PhoneAlert() As Integer
        Get
            Return Me.phoneAlertField
        End Get
        Set
            Me.phoneAlertField = value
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
''' Wrapper around one QDMUser, using the same single-property pattern.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class QDMUserInformation
    Inherits Object
    
    Private sponserQDMUserField As QDMUser
    
    Public Property SponserQDMUser() As QDMUser
        Get
            Return Me.sponserQDMUserField
        End Get
        Set
            Me.sponserQDMUserField = value
        End Set
    End Property
End Class

''' <summary>
''' Record pairing a user, contact and group with level, role and name text. The role ID is Integer,
''' while the role IDs in QDMUser and User are Long.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class DcsEmail
    Inherits Object
    
    Private userIDField As Long
    
    Private contactIDField As Long
    
    Private groupIDField As Long
    
    Private userLevelField As Integer
    
    ''' <summary>
    ''' Integer, so a Long role ID above 2,147,483,647 taken from QDMUser or User cannot be stored
    ''' here without overflow.
    ''' </summary>
    Private roleIDField As Integer
    
    Private userNameField As String
    
    Private nameField As String
    
    Private groupNameField As String
    
    ''' <summary>
    ''' AccessLevel is text, while UserLevel above is an Integer. Nothing in this class keeps the
    ''' two consistent.
    ''' </summary>
    Private accessLevelField As String
    
    Private roleNameField As String
    
    Private errorMessageField As String
    
    Public Property UserID() As Long
        Get
            Return Me.userIDField
        End Get
        Set
            Me.userIDField = value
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
    
    Public Property GroupID() As Long
        Get
            Return Me.groupIDField
        End Get
        Set
            Me.groupIDField = value
        End Set
    End Property
    
    Public Property UserLevel() As Integer
        Get
            Return Me.userLevelField
        End Get
        Set
            Me.userLevelField = value
        End Set
    End Property
    
    Public Property RoleID() As Integer
        Get
            Return Me.roleIDField
        End Get
        Set
            Me.roleIDField = value
        End Set
    End Property
    
    Public Property UserName() As String
        Get
            Return Me.userNameField
        End Get
        Set
            Me.userNameField = value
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
    
    Public Property GroupName() As String
        Get
            Return Me.groupNameField
        End Get
        Set
            Me.groupNameField = value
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
    
    Public Property RoleName() As String
        Get
            Return Me.roleNameField
        End Get
        Set
            Me.roleNameField = value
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
''' Wrapper around one DcsEmail, using the same single-property pattern.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class DcsEmailInformation
    Inherits Object
    
    Private sponserDcsEmailField As DcsEmail
    
    Public Property SponserDcsEmail() As DcsEmail
        Get
            Return Me.sponserDcsEmailField
        End Get
        Set
            Me.sponserDcsEmailField = value
        End Set
    End Property
End Class

''' <summary>
''' Record for one measured value. It carries data, header and measure IDs, the actual value, a
''' time, a sequence, a source file name and a name.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class MeasureValuesByMeasureID
    Inherits Object
    
    Private measDataIDField As Long
    
    Private headerIDField As Long
    
    Private measIDField As Long
    
    ''' <summary>
    ''' A Double that defaults to 0, so an unset value cannot be told apart from a measured zero.
    ''' NaN and infinities are stored too, and XML serialization writes them as NaN, INF and -INF.
    ''' </summary>
    Private measActualField As Double
    
    ''' <summary>
    ''' Defaults to Date.MinValue and is always serialized, even when no measurement time was set.
    ''' </summary>
    Private measDateTimeField As Date
    
    ''' <summary>
    ''' The sequence is text, so sorting by it is textual. Ordinal order puts "10" before "9", so
    ''' numeric ordering needs parsing first.
    ''' </summary>
    Private sequenceField As String
    
    ''' <summary>
    ''' Only the file name text is kept here; no file is opened or checked by this class.
    ''' </summary>
    Private sourceFileNameField As String
    
    Private nameField As String
    
    Private errorMessageField As String
    
    Public Property MeasDataID() As Long
        Get
            Return Me.measDataIDField
        End Get
        Set
            Me.measDataIDField = value
        End Set
    End Property
    
    Public Property HeaderID() As Long
        Get
            Return Me.headerIDField
        End Get
        Set
            Me.headerIDField = value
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
    
    Public Property MeasActual() As Double
        Get
            Return Me.measActualField
        End Get
        Set
            Me.measActualField = value
        End Set
    End Property
    
    Public Property MeasDateTime() As Date
        Get
            Return Me.measDateTimeField
        End Get
        Set
            Me.measDateTimeField = value
        End Set
    End Property
    
    Public Property Sequence() As String
        Get
            Return Me.sequenceField
        End Get
        Set
            Me.sequenceField = value
        End Set
    End Property
    
    Public Property SourceFileName() As String
        Get
            Return Me.sourceFileNameField
        End Get
        Set
            Me.sourceFileNameField = value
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
''' The wrapper's property is named SponserMeasureNominalInfo although it holds a
''' MeasureValuesByMeasureID. That name is the element name, so it must stay as is.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class MeasureValuesInformation
    Inherits Object
    
    Private sponserMeasureNominalInfoField As MeasureValuesByMeasureID
    
    Public Property SponserMeasureNominalInfo() As MeasureValuesByMeasureID
        Get
            Return Me.sponserMeasureNominalInfoField
        End Get
        Set
            Me.sponserMeasureNominalInfoField = value
        End Set
    End Property
End Class

''' <summary>
''' The widest user record in this file. Beyond the QDMUser-like fields, it adds a subscription
''' setting, a data source count, an untyped BusId array, a data source selection, an access level
''' name and a record time.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class User
    Inherits Object
    
    Private userIdField As Long
    
    ''' <summary>
    ''' An Integer subscription setting, not a Boolean, so any value is accepted.
    ''' </summary>
    Private emailSubscriptionField As Integer
    
    ''' <summary>
    ''' A stored count, not computed from BusId or any other member, so it can disagree with them.
    ''' </summary>
    Private numDatasourceField As Integer
    
    Private userNameField As String
    
    Private passwordField As String
    
    Private contactNameField As String
    
    Private contactIdField As Long
    
    Private commentField As String
    
    Private roleIdField As Long
    
    Private roleNameField As String
    
    Private groupIdField As Long
    
    Private groupNameField As String
    
    ''' <summary>
    ''' An array declared as Object, so each item can be of any type. It starts as Nothing, not as
    ''' an empty array.
    ''' </summary>
    Private busIdField() As Object
    
    Private userLevelField As Integer
    
    Private userDSSelectField As Integer
    
    ''' <summary>
    ''' Access level text sits beside the Integer UserLevel. Nothing here derives one from the other
    ''' or checks that they match.
    ''' </summary>
    Private accessLevelNameField As String
    
    ''' <summary>
    ''' Defaults to Date.MinValue and is always written, even when unset.
    ''' </summary>
    Private recordDateTimeField As Date
    
    Private emailField As String
    
    Private errorMessageField As String
    
    Public Property UserId() As Long
        Get
            Return Me.userIdField
        End Get
        Set
            Me.userIdField = value
        End Set
    End Property
    
    Public Property EmailSubscription() As Integer
        Get
            Return Me.emailSubscriptionField
        End Get
        Set
            Me.emailSubscriptionField = value
        End Set
    End Property
    
    Public Property NumDatasource() As Integer
        Get
            Return Me.numDatasourceField
        End Get
        Set
            Me.numDatasourceField = value
        End Set
    End Property
    
    Public Property UserName() As String
        Get
            Return Me.userNameField
        End Get
        Set
            Me.userNameField = value
        End Set
    End Property
    
    Public Property Password() As String
        Get
            Return Me.passwordField
        End Get
        Set
            Me.passwordField = value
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
    
    Public Property ContactId() As Long
        Get
            Return Me.contactIdField
        End Get
        Set
            Me.contactIdField = value
        End Set
    End Property
    
    Public Property Comment() As String
        Get
            Return Me.commentField
        End Get
        Set
            Me.commentField = value
        End Set
    End Property
    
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
    
    Public Property GroupId() As Long
        Get
            Return Me.groupIdField
        End Get
        Set
            Me.groupIdField = value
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
    
    ''' <summary>
    ''' Nothing and an empty array differ on the wire: Nothing is omitted, while an empty array
    ''' gives an empty element. The items come back typed as Object, so callers must test each
    ''' item's runtime type before casting.
    ''' </summary>
    Public Property BusId() As Object()
        Get
            Return Me.busIdField
        End Get
        Set
            ' Stores the array reference itself. Later writes to the caller's array elements show
            ' up through this property, and the next serialization writes them too.
            Me.busIdField = value
        End Set
    End Property
    
    Public Property UserLevel() As Integer
        Get
            Return Me.userLevelField
        End Get
        Set
            Me.userLevelField = value
        End Set
    End Property
    
    Public Property UserDSSelect() As Integer
        Get
            Return Me.userDSSelectField
        End Get
        Set
            Me.userDSSelectField = value
        End Set
    End Property
    
    Public Property AccessLevelName() As String
        Get
            Return Me.accessLevelNameField
        End Get
        Set
            Me.accessLevelNameField = value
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
    
    Public Property Email() As String
        Get
            Return Me.emailField
        End Get
        Set
            Me.emailField = value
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
''' Wrapper around one User. Its SponserUser property is Nothing until it is assigned.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class UserInformation
    Inherits Object
    
    ''' <summary>
    ''' Nothing until assigned. Callers must check it before reading any User property through it,
    ''' or a NullReferenceException follows.
    ''' </summary>
    Private sponserUserField As User
    
    Public Property SponserUser() As User
        Get
            Return Me.sponserUserField
        End Get
        Set
            Me.sponserUserField = value
        End Set
    End Property
End Class
