' Data shapes exchanged with an XML web service: each main class is a flat set of read/write
' properties over private fields. Each class named with Information holds exactly one instance of
' its partner, so that instance travels as one nested element. XmlSerializer creates these objects
' with their implicit parameterless constructors and fills them through the public properties, so
' callers need no particular call order. There is no shared state. Outside the wrappers, classes
' relate only through matching Long id values, and every setter stores its value unchecked.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' XmlTypeAttribute fixes the XML namespace the service expects for this type, so changing it
''' breaks matching on both directions. Serializable lets formatters that work on fields copy the
''' private backing fields directly. DebuggerStepThrough makes the debugger step over these
''' accessors. DesignerCategory("code") keeps Visual Studio from opening the file in a designer. No
''' constructor is declared, so VB supplies the public parameterless one XmlSerializer needs; adding
''' only a constructor with parameters would stop deserialization.
''' </summary>
<Serializable(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class GTRootFeat
    
    ''' <summary>
    ''' Value-type fields start at their defaults, so an id that was never set is 0 and still
    ''' serializes as 0 rather than being left out.
    ''' </summary>
    Private gTRootFeatIdField As Long
    
    Private featNameField As String
    
    Private featDescField As String
    
    Private classificationField As String
    
    ''' <summary>
    ''' Held as a String, not a number, so the element's text passes through untouched and no
    ''' numeric range applies.
    ''' </summary>
    Private countField As String
    
    Private reservedField As String
    
    ''' <summary>
    ''' Each class carries its own error text alongside its data, so one object can report a failure
    ''' without a separate result type.
    ''' </summary>
    Private errorMessageField As String
    
    ''' <summary>
    ''' The three coordinates are plain Doubles with no unit or range enforced here; an unset
    ''' coordinate reads as 0.0, the same as a real origin value.
    ''' </summary>
    Private xposField As Double
    
    Private yposField As Double
    
    Private zposField As Double
    
    ''' <summary>
    ''' No check ties these together: LSL 5 with USL 3 is stored exactly as given, and unset values
    ''' leave all three at 0.0.
    ''' </summary>
    Private nomField As Double
    
    Private uSLField As Double
    
    Private lSLField As Double
    
    ''' <summary>
    ''' A null array and an empty array differ on the wire: null leaves the element out, while an
    ''' empty array writes an empty element that reads back as zero items.
    ''' </summary>
    Private stationIdsField() As Long
    
    ''' <summary>
    ''' With no XmlElement attributes, each element name equals the property name and elements
    ''' follow declaration order, so renaming or reordering properties changes the XML the service
    ''' sees.
    ''' </summary>
    Public Property GTRootFeatId() As Long
        Get
            Return Me.gTRootFeatIdField
        End Get
        Set
            Me.gTRootFeatIdField = value
        End Set
    End Property
    
    Public Property FeatName() As String
        Get
            Return Me.featNameField
        End Get
        Set
            Me.featNameField = value
        End Set
    End Property
    
    Public Property FeatDesc() As String
        Get
            Return Me.featDescField
        End Get
        Set
            Me.featDescField = value
        End Set
    End Property
    
    Public Property Classification() As String
        Get
            Return Me.classificationField
        End Get
        Set
            Me.classificationField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Under Option Strict Off, assigning the Integer 12 here converts implicitly to the text "12".
    ''' Assigning non-numeric text to a Long property compiles but throws InvalidCastException at
    ''' run time.
    ''' </summary>
    Public Property Count() As String
        Get
            Return Me.countField
        End Get
        Set
            Me.countField = value
        End Set
    End Property
    
    Public Property Reserved() As String
        Get
            Return Me.reservedField
        End Get
        Set
            Me.reservedField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Only stored here; nothing in this class fills it, and a null value means the element is left
    ''' out of the XML.
    ''' </summary>
    Public Property ErrorMessage() As String
        Get
            Return Me.errorMessageField
        End Get
        Set
            Me.errorMessageField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Doubles serialize in invariant culture, so 1.5 goes out as "1.5" whatever the machine's
    ''' locale.
    ''' </summary>
    Public Property Xpos() As Double
        Get
            Return Me.xposField
        End Get
        Set
            Me.xposField = value
        End Set
    End Property
    
    Public Property Ypos() As Double
        Get
            Return Me.yposField
        End Get
        Set
            Me.yposField = value
        End Set
    End Property
    
    Public Property Zpos() As Double
        Get
            Return Me.zposField
        End Get
        Set
            Me.zposField = value
        End Set
    End Property
    
    Public Property Nom() As Double
        Get
            Return Me.nomField
        End Get
        Set
            Me.nomField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Returns the stored Double unchanged; no comparison with Nom or LSL is made when reading or
    ''' writing.
    ''' </summary>
    Public Property USL() As Double
        Get
            Return Me.uSLField
        End Get
        Set
            Me.uSLField = value
        End Set
    End Property
    
    Public Property LSL() As Double
        Get
            Return Me.lSLField
        End Get
        Set
            Me.lSLField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Returns the array reference itself, so a caller that changes an element of the returned
    ''' array changes this object's contents too.
    ''' </summary>
    Public Property StationIds() As Long()
        Get
            Return Me.stationIdsField
        End Get
        Set
            Me.stationIdsField = value
        End Set
    End Property
End Class

''' <summary>
''' Single-member wrapper: it lets GTRootFeat travel as a child element under this type, and the
''' child is null when the service sends none.
''' </summary>
<Serializable(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class GTRootFeatInformation
    
    ''' <summary>
    ''' Starts as Nothing, so code reading SponserGTRootFeat must handle a missing inner object
    ''' before touching its properties.
    ''' </summary>
    Private sponserGTRootFeatField As GTRootFeat
    
    ''' <summary>
    ''' The XML child element takes this exact property name, spelling included, so it must stay as
    ''' the service writes it.
    ''' </summary>
    Public Property SponserGTRootFeat() As GTRootFeat
        Get
            Return Me.sponserGTRootFeatField
        End Get
        Set
            Me.sponserGTRootFeatField = value
        End Set
    End Property
End Class

''' <summary>
''' Describes one feature on a tool. Besides its ids, it repeats program, station and tool names and
''' descriptions as plain text, so the record can be read without looking up other objects.
''' </summary>
<Serializable(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class GTProcessFeature
    
    ''' <summary>
    ''' Own id of this record; 0 when unset, since Long fields cannot be null.
    ''' </summary>
    Private gTProcessFeatureIdField As Long
    
    ''' <summary>
    ''' Points to a GTTool by matching its GTToolId value; nothing here checks that such a tool
    ''' exists.
    ''' </summary>
    Private gTToolIdField As Long
    
    ''' <summary>
    ''' Links to GTRootFeat by the same GTRootFeatId value.
    ''' </summary>
    Private gTRootFeatIdField As Long
    
    ''' <summary>
    ''' An Integer code whose meaning is not defined in this class; an unset value is 0.
    ''' </summary>
    Private statusField As Integer
    
    ''' <summary>
    ''' Date is a value type, so an unset time is DateTime.MinValue and is still written out rather
    ''' than omitted.
    ''' </summary>
    Private recordTimeField As Date
    
    ''' <summary>
    ''' Text copies of names from related records; they can drift from the records they name because
    ''' nothing keeps them in step.
    ''' </summary>
    Private rootFeatNameField As String
    
    Private programNameField As String
    
    Private programDescField As String
    
    Private stationNameField As String
    
    Private toolNameField As String
    
    Private stationDescField As String
    
    Private toolDescField As String
    
    ''' <summary>
    ''' Left null unless a caller or the service sets it, in which case the element is omitted.
    ''' </summary>
    Private errorMessageField As String
    
    Public Property GTProcessFeatureId() As Long
        Get
            Return Me.gTProcessFeatureIdField
        End Get
        Set
            Me.gTProcessFeatureIdField = value
        End Set
    End Property
    
    Public Property GTToolId() As Long
        Get
            Return Me.gTToolIdField
        End Get
        Set
            Me.gTToolIdField = value
        End Set
    End Property
    
    Public Property GTRootFeatId() As Long
        Get
            Return Me.gTRootFeatIdField
        End Get
        Set
            Me.gTRootFeatIdField = value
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
    
    ''' <summary>
    ''' Serialized as an xs:dateTime text value; an unassigned value goes out as DateTime.MinValue.
    ''' </summary>
    Public Property RecordTime() As Date
        Get
            Return Me.recordTimeField
        End Get
        Set
            Me.recordTimeField = value
        End Set
    End Property
    
    Public Property RootFeatName() As String
        Get
            Return Me.rootFeatNameField
        End Get
        Set
            Me.rootFeatNameField = value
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
    
    Public Property ProgramDesc() As String
        Get
            Return Me.programDescField
        End Get
        Set
            Me.programDescField = value
        End Set
    End Property
    
    Public Property StationName() As String
        Get
            Return Me.stationNameField
        End Get
        Set
            Me.stationNameField = value
        End Set
    End Property
    
    Public Property ToolName() As String
        Get
            Return Me.toolNameField
        End Get
        Set
            Me.toolNameField = value
        End Set
    End Property
    
    Public Property StationDesc() As String
        Get
            Return Me.stationDescField
        End Get
        Set
            Me.stationDescField = value
        End Set
    End Property
    
    Public Property ToolDesc() As String
        Get
            Return Me.toolDescField
        End Get
        Set
            Me.toolDescField = value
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
''' Single-member wrapper around GTProcessFeature, read and written as one nested child element.
''' </summary>
<Serializable(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class GTProcessFeatureInformation
    
    Private sponserGTProcessFeatureField As GTProcessFeature
    
    Public Property SponserGTProcessFeature() As GTProcessFeature
        Get
            Return Me.sponserGTProcessFeatureField
        End Get
        Set
            Me.sponserGTProcessFeatureField = value
        End Set
    End Property
End Class

''' <summary>
''' One tool record, tied to a station by GTStationId and to a user by UserId, with its own status
''' and time.
''' </summary>
<Serializable(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class GTTool
    
    ''' <summary>
    ''' Own id; other classes, such as GTProcessFeature, point here by holding the same value.
    ''' </summary>
    Private gTToolIdField As Long
    
    ''' <summary>
    ''' Parent station, matched against GTStation.GTStationId by value only.
    ''' </summary>
    Private gTStationIdField As Long
    
    ''' <summary>
    ''' Long id with no further meaning shown in this class; 0 when unset.
    ''' </summary>
    Private userIdField As Long
    
    Private statusField As Integer
    
    Private recordTimeField As Date
    
    Private toolNameField As String
    
    Private toolDescField As String
    
    Private errorMessageField As String
    
    Public Property GTToolId() As Long
        Get
            Return Me.gTToolIdField
        End Get
        Set
            Me.gTToolIdField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Element name GTStationId must match the service's casing exactly, since XML names are
    ''' case-sensitive.
    ''' </summary>
    Public Property GTStationId() As Long
        Get
            Return Me.gTStationIdField
        End Get
        Set
            Me.gTStationIdField = value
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
    
    Public Property Status() As Integer
        Get
            Return Me.statusField
        End Get
        Set
            Me.statusField = value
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
    
    Public Property ToolName() As String
        Get
            Return Me.toolNameField
        End Get
        Set
            Me.toolNameField = value
        End Set
    End Property
    
    Public Property ToolDesc() As String
        Get
            Return Me.toolDescField
        End Get
        Set
            Me.toolDescField = value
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
''' Single-member wrapper around GTTool; a missing child leaves the property Nothing.
''' </summary>
<Serializable(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class GTToolInformation
    
    Private sponserGTToolField As GTTool
    
    Public Property SponserGTTool() As GTTool
        Get
            Return Me.sponserGTToolField
        End Get
        Set
            Me.sponserGTToolField = value
        End Set
    End Property
End Class

''' <summary>
''' One station record, linked upward by two ids, GTId and GTSubProgId, both plain Long values.
''' </summary>
<Serializable(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class GTStation
    
    Private gTStationIdField As Long
    
    ''' <summary>
    ''' Matches GT.GTId by value; nothing enforces that the referenced GT exists.
    ''' </summary>
    Private gTIdField As Long
    
    ''' <summary>
    ''' Its name differs from GTSubProgram's own GTSubProgramId property, so the two match only by
    ''' the numbers they hold.
    ''' </summary>
    Private gTSubProgIdField As Long
    
    Private userIdField As Long
    
    Private statusField As Integer
    
    Private recordTimeField As Date
    
    Private stationNameField As String
    
    Private stationDescField As String
    
    Private errorMessageField As String
    
    Public Property GTStationId() As Long
        Get
            Return Me.gTStationIdField
        End Get
        Set
            Me.gTStationIdField = value
        End Set
    End Property
    
    Public Property GTId() As Long
        Get
            Return Me.gTIdField
        End Get
        Set
            Me.gTIdField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Serialized as an element named GTSubProgId, which differs from the GTSubProgramId element
    ''' used elsewhere.
    ''' </summary>
    Public Property GTSubProgId() As Long
        Get
            Return Me.gTSubProgIdField
        End Get
        Set
            Me.gTSubProgIdField = value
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
    
    Public Property Status() As Integer
        Get
            Return Me.statusField
        End Get
        Set
            Me.statusField = value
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
    
    Public Property StationName() As String
        Get
            Return Me.stationNameField
        End Get
        Set
            Me.stationNameField = value
        End Set
    End Property
    
    Public Property StationDesc() As String
        Get
            Return Me.stationDescField
        End Get
        Set
            Me.stationDescField = value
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
''' Single-member wrapper around GTStation for sending or receiving it as one nested element.
''' </summary>
<Serializable(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class GTStationInformation
    
    Private sponserGTStationField As GTStation
    
    Public Property SponserGTStation() As GTStation
        Get
            Return Me.sponserGTStationField
        End Get
        Set
            Me.sponserGTStationField = value
        End Set
    End Property
End Class

''' <summary>
''' One sub-feature record. It holds two ids of its own, carries both ids and names for its root
''' feature and sub-program, and has two Integer codes, Status and FeatMode.
''' </summary>
<Serializable(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class GTSubFeature
    
    ''' <summary>
    ''' Separate from GTSubFeatureId below; the class keeps both and does not relate them.
    ''' </summary>
    Private subFeatureRecordIdField As Long
    
    ''' <summary>
    ''' Second id for the same record; both serialize as their own elements.
    ''' </summary>
    Private gTSubFeatureIdField As Long
    
    Private rootFeatureIdField As Long
    
    Private subProgramIdField As Long
    
    Private statusField As Integer
    
    ''' <summary>
    ''' Integer code with no meaning defined here; 0 when unset, the same as an explicit 0.
    ''' </summary>
    Private featModeField As Integer
    
    Private recordTimeField As Date
    
    Private subFeatureNameField As String
    
    Private rootFeatureNameField As String
    
    Private subProgramNameField As String
    
    ''' <summary>
    ''' Free text, stored and sent unchanged.
    ''' </summary>
    Private typeField As String
    
    Private errorMessageField As String
    
    Public Property SubFeatureRecordId() As Long
        Get
            Return Me.subFeatureRecordIdField
        End Get
        Set
            Me.subFeatureRecordIdField = value
        End Set
    End Property
    
    Public Property GTSubFeatureId() As Long
        Get
            Return Me.gTSubFeatureIdField
        End Get
        Set
            Me.gTSubFeatureIdField = value
        End Set
    End Property
    
    Public Property RootFeatureId() As Long
        Get
            Return Me.rootFeatureIdField
        End Get
        Set
            Me.rootFeatureIdField = value
        End Set
    End Property
    
    Public Property SubProgramId() As Long
        Get
            Return Me.subProgramIdField
        End Get
        Set
            Me.subProgramIdField = value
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
    
    Public Property FeatMode() As Integer
        Get
            Return Me.featModeField
        End Get
        Set
            Me.featModeField = value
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
    
    Public Property SubFeatureName() As String
        Get
            Return Me.subFeatureNameField
        End Get
        Set
            Me.subFeatureNameField = value
        End Set
    End Property
    
    Public Property RootFeatureName() As String
        Get
            Return Me.rootFeatureNameField
        End Get
        Set
            Me.rootFeatureNameField = value
        End Set
    End Property
    
    Public Property SubProgramName() As String
        Get
            Return Me.subProgramNameField
        End Get
        Set
            Me.subProgramNameField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The property named Type serializes as an element named Type; VB permits the name because it
    ''' is declared as a member.
    ''' </summary>
    Public Property Type() As String
        Get
            Return Me.typeField
        End Get
        Set
            Me.typeField = value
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
''' Single-member wrapper around GTSubFeature.
''' </summary>
<Serializable(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class GTSubFeatureInformation
    
    Private sponserGTSubFeatureField As GTSubFeature
    
    Public Property SponserGTSubFeature() As GTSubFeature
        Get
            Return Me.sponserGTSubFeatureField
        End Get
        Set
            Me.sponserGTSubFeatureField = value
        End Set
    End Property
End Class

''' <summary>
''' One sub-program record, tied to a GT by GTId and carrying a data source name.
''' </summary>
<Serializable(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class GTSubProgram
    
    Private gTSubProgramIdField As Long
    
    ''' <summary>
    ''' Matches GT.GTId by value, the same link GTStation uses.
    ''' </summary>
    Private gTIdField As Long
    
    ''' <summary>
    ''' Kept apart from GTSubProgramId above; both are sent as their own elements.
    ''' </summary>
    Private subProgramIdField As Long
    
    Private statusField As Integer
    
    Private recordTimeField As Date
    
    Private subProgramNameField As String
    
    ''' <summary>
    ''' Plain text name; HLReports carries a field with the same name, but nothing links the two.
    ''' </summary>
    Private dataSourceNameField As String
    
    Private subProgramDescField As String
    
    Private errorMessageField As String
    
    Public Property GTSubProgramId() As Long
        Get
            Return Me.gTSubProgramIdField
        End Get
        Set
            Me.gTSubProgramIdField = value
        End Set
    End Property
    
    Public Property GTId() As Long
        Get
            Return Me.gTIdField
        End Get
        Set
            Me.gTIdField = value
        End Set
    End Property
    
    Public Property SubProgramId() As Long
        Get
            Return Me.subProgramIdField
        End Get
        Set
            Me.subProgramIdField = value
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
    
    Public Property RecordTime() As Date
        Get
            Return Me.recordTimeField
        End Get
        Set
            Me.recordTimeField = value
        End Set
    End Property
    
    Public Property SubProgramName() As String
        Get
            Return Me.subProgramNameField
        End Get
        Set
            Me.subProgramNameField = value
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
    
    Public Property SubProgramDesc() As String
        Get
            Return Me.subProgramDescField
        End Get
        Set
            Me.subProgramDescField = value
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
''' Single-member wrapper around GTSubProgram.
''' </summary>
<Serializable(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class GTSubProgramInformation
    
    Private sponserGTSubProgramField As GTSubProgram
    
    Public Property SponserGTSubProgram() As GTSubProgram
        Get
            Return Me.sponserGTSubProgramField
        End Get
        Set
            Me.sponserGTSubProgramField = value
        End Set
    End Property
End Class

''' <summary>
''' Top-level record that other classes point to through GTId; its ids and names are paired fields
''' whose values are filled independently.
''' </summary>
<Serializable(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class GT
    
    Private gTIdField As Long
    
    Private gTNameField As String
    
    Private gTDescField As String
    
    Private gTRootIpNameField As String
    
    Private gTRootIpDescField As String
    
    Private gTTemplateNameField As String
    
    ''' <summary>
    ''' Held as text, not a number, so no numeric ordering or range applies.
    ''' </summary>
    Private gTLevelField As String
    
    Private errorMessageField As String
    
    ''' <summary>
    ''' DateTime.MinValue when unset, and written out either way.
    ''' </summary>
    Private recordTimeField As Date
    
    ''' <summary>
    ''' Integer code, 0 by default, with no meaning defined in this class.
    ''' </summary>
    Private gTStatusField As Integer
    
    Private gTAuthorIDField As Long
    
    ''' <summary>
    ''' Numeric id paired with the text fields GTRootIpName and GTRootIpDesc; nothing keeps them
    ''' consistent.
    ''' </summary>
    Private gTRootIPField As Long
    
    Private gTCpTemplateIDField As Long
    
    Public Property GTId() As Long
        Get
            Return Me.gTIdField
        End Get
        Set
            Me.gTIdField = value
        End Set
    End Property
    
    Public Property GTName() As String
        Get
            Return Me.gTNameField
        End Get
        Set
            Me.gTNameField = value
        End Set
    End Property
    
    Public Property GTDesc() As String
        Get
            Return Me.gTDescField
        End Get
        Set
            Me.gTDescField = value
        End Set
    End Property
    
    Public Property GTRootIpName() As String
        Get
            Return Me.gTRootIpNameField
        End Get
        Set
            Me.gTRootIpNameField = value
        End Set
    End Property
    
    Public Property GTRootIpDesc() As String
        Get
            Return Me.gTRootIpDescField
        End Get
        Set
            Me.gTRootIpDescField = value
        End Set
    End Property
    
    Public Property GTTemplateName() As String
        Get
            Return Me.gTTemplateNameField
        End Get
        Set
            Me.gTTemplateNameField = value
        End Set
    End Property
    
    Public Property GTLevel() As String
        Get
            Return Me.gTLevelField
        End Get
        Set
            Me.gTLevelField = value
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
    
    Public Property RecordTime() As Date
        Get
            Return Me.recordTimeField
        End Get
        Set
            Me.recordTimeField = value
        End Set
    End Property
    
    Public Property GTStatus() As Integer
        Get
            Return Me.gTStatusField
        End Get
        Set
            Me.gTStatusField = value
        End Set
    End Property
    
    Public Property GTAuthorID() As Long
        Get
            Return Me.gTAuthorIDField
        End Get
        Set
            Me.gTAuthorIDField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The element is GTRootIP while the name field's element is GTRootIpName; the casing differs
    ''' and must match the service exactly.
    ''' </summary>
    Public Property GTRootIP() As Long
        Get
            Return Me.gTRootIPField
        End Get
        Set
            Me.gTRootIPField = value
        End Set
    End Property
    
    Public Property GTCpTemplateID() As Long
        Get
            Return Me.gTCpTemplateIDField
        End Get
        Set
            Me.gTCpTemplateIDField = value
        End Set
    End Property
End Class

''' <summary>
''' Single-member wrapper around GT; SponserGT is Nothing until set or until the service sends the
''' child.
''' </summary>
<Serializable(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class GTInformation
    
    Private sponserGTField As GT
    
    Public Property SponserGT() As GT
        Get
            Return Me.sponserGTField
        End Get
        Set
            Me.sponserGTField = value
        End Set
    End Property
End Class

''' <summary>
''' One report record with a numeric Status alongside a text SPStatus, three value/variation string
''' pairs, a file name, an image path and a use level.
''' </summary>
<Serializable(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class HLReports
    
    Private hLCReportIDField As Long
    
    Private dataSourceIDField As Long
    
    Private partIDField As Long
    
    Private dataSourceNameField As String
    
    Private statusField As Integer
    
    ''' <summary>
    ''' A String, separate from the Integer Status above; the two are stored independently.
    ''' </summary>
    Private sPStatusField As String
    
    ''' <summary>
    ''' S0 through S2 and their Variation partners are all strings, so any numbers in them are text
    ''' that this class never parses.
    ''' </summary>
    Private s0Field As String
    
    Private s0VariationField As String
    
    Private s1Field As String
    
    Private s1VariationField As String
    
    Private s2Field As String
    
    Private s2VariationField As String
    
    ''' <summary>
    ''' Same Date rule as the other records: unset means DateTime.MinValue, which is still
    ''' serialized.
    ''' </summary>
    Private lastUpdateField As Date
    
    Private fileNameField As String
    
    Private imagePathField As String
    
    ''' <summary>
    ''' Integer with no range check; 0 when unset.
    ''' </summary>
    Private useLevelField As Integer
    
    Private errorMessageField As String
    
    Public Property HLCReportID() As Long
        Get
            Return Me.hLCReportIDField
        End Get
        Set
            Me.hLCReportIDField = value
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
    
    Public Property PartID() As Long
        Get
            Return Me.partIDField
        End Get
        Set
            Me.partIDField = value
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
    
    Public Property Status() As Integer
        Get
            Return Me.statusField
        End Get
        Set
            Me.statusField = value
        End Set
    End Property
    
    Public Property SPStatus() As String
        Get
            Return Me.sPStatusField
        End Get
        Set
            Me.sPStatusField = value
        End Set
    End Property
    
    Public Property S0() As String
        Get
            Return Me.s0Field
        End Get
        Set
            Me.s0Field = value
        End Set
    End Property
    
    Public Property S0Variation() As String
        Get
            Return Me.s0VariationField
        End Get
        Set
            Me.s0VariationField = value
        End Set
    End Property
    
    Public Property S1() As String
        Get
            Return Me.s1Field
        End Get
        Set
            Me.s1Field = value
        End Set
    End Property
    
    Public Property S1Variation() As String
        Get
            Return Me.s1VariationField
        End Get
        Set
            Me.s1VariationField = value
        End Set
    End Property
    
    Public Property S2() As String
        Get
            Return Me.s2Field
        End Get
        Set
            Me.s2Field = value
        End Set
    End Property
    
    Public Property S2Variation() As String
        Get
            Return Me.s2VariationField
        End Get
        Set
            Me.s2VariationField = value
        End Set
    End Property
    
    Public Property LastUpdate() As Date
        Get
            Return Me.lastUpdateField
        End Get
        Set
            Me.lastUpdateField = value
        End Set
    End Property
    
    Public Property FileName() As String
        Get
            Return Me.fileNameField
        End Get
        Set
            Me.fileNameField = value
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
    
    Public Property UseLevel() As Integer
        Get
            Return Me.useLevelField
        End Get
        Set
            Me.useLevelField = value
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
''' Wraps one HLReports under the property name SponserHLReports, which sets the child element name.
''' </summary>
<Serializable(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class HLReportInformation
    
    Private sponserHLReportsField As HLReports
    
    Public Property SponserHLReports() As HLReports
        Get
            Return Me.sponserHLReportsField
        End Get
        Set
            Me.sponserHLReportsField = value
        End Set
    End Property
End Class

''' <summary>
''' Describes one uploaded file: dataset and author ids with their names, the name as given and the
''' name as stored, a path, two times, type, status, flag, size and two spare text fields.
''' </summary>
<Serializable(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class DataFileUpload
    
    Private fileIDField As Long
    
    Private datasetIDField As Long
    
    Private authorIDField As Long
    
    Private datasetNameField As String
    
    Private authorNameField As String
    
    ''' <summary>
    ''' The name the file arrived with; a separate field below holds the stored name, so the two can
    ''' differ.
    ''' </summary>
    Private originaNameField As String
    
    ''' <summary>
    ''' Name under which the file is kept; the class does not derive it from OriginaName or
    ''' FullPath.
    ''' </summary>
    Private storedNameField As String
    
    Private commentField As String
    
    ''' <summary>
    ''' Stored as given; no path checks or normalization happen here.
    ''' </summary>
    Private fullPathField As String
    
    ''' <summary>
    ''' Upload time and file time are separate Dates, and either one reads as DateTime.MinValue if
    ''' never set.
    ''' </summary>
    Private uploadTimeField As Date
    
    Private fileTimeField As Date
    
    Private fileTypeField As String
    
    ''' <summary>
    ''' Two independent Integer codes, each 0 by default.
    ''' </summary>
    Private fileStatusField As Integer
    
    Private fileFlagField As Integer
    
    ''' <summary>
    ''' Spare text fields sent as-is; null ones are left out of the XML.
    ''' </summary>
    Private auxField1Field As String
    
    Private auxField2Field As String
    
    ''' <summary>
    ''' A Long, so sizes above the Integer limit of about 2.1 billion fit without overflow.
    ''' </summary>
    Private fileSizeField As Long
    
    Private errorMessageField As String
    
    Public Property FileID() As Long
        Get
            Return Me.fileIDField
        End Get
        Set
            Me.fileIDField = value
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
    
    Public Property AuthorID() As Long
        Get
            Return Me.authorIDField
        End Get
        Set
            Me.authorIDField = value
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
    
    Public Property AuthorName() As String
        Get
            Return Me.authorNameField
        End Get
        Set
            Me.authorNameField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The element name follows this property name, OriginaName, exactly as spelled.
    ''' </summary>
    Public Property OriginaName() As String
        Get
            Return Me.originaNameField
        End Get
        Set
            Me.originaNameField = value
        End Set
    End Property
    
    Public Property StoredName() As String
        Get
            Return Me.storedNameField
        End Get
        Set
            Me.storedNameField = value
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
    
    Public Property FullPath() As String
        Get
            Return Me.fullPathField
        End Get
        Set
            Me.fullPathField = value
        End Set
    End Property
    
    Public Property UploadTime() As Date
        Get
            Return Me.uploadTimeField
        End Get
        Set
            Me.uploadTimeField = value
        End Set
    End Property
    
    Public Property FileTime() As Date
        Get
            Return Me.fileTimeField
        End Get
        Set
            Me.fileTimeField = value
        End Set
    End Property
    
    Public Property FileType() As String
        Get
            Return Me.fileTypeField
        End Get
        Set
            Me.fileTypeField = value
        End Set
    End Property
    
    Public Property FileStatus() As Integer
        Get
            Return Me.fileStatusField
        End Get
        Set
            Me.fileStatusField = value
        End Set
    End Property
    
    Public Property FileFlag() As Integer
        Get
            Return Me.fileFlagField
        End Get
        Set
            Me.fileFlagField = value
        End Set
    End Property
    
    Public Property AuxField1() As String
        Get
            Return Me.auxField1Field
        End Get
        Set
            Me.auxField1Field = value
        End Set
    End Property
    
    Public Property AuxField2() As String
        Get
            Return Me.auxField2Field
        End Get
        Set
            Me.auxField2Field = value
        End Set
    End Property
    
    Public Property FileSize() As Long
        Get
            Return Me.fileSizeField
        End Get
        Set
            Me.fileSizeField = value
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
''' Uses the spelling Sponsor in its member name while the other wrappers use Sponser; each element
''' name follows its own property.
''' </summary>
<Serializable(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class DataFileUploadInformation
    
    Private sponsorDataFileUploadField As DataFileUpload
    
    Public Property SponsorDataFileUpload() As DataFileUpload
        Get
            Return Me.sponsorDataFileUploadField
        End Get
        Set
            Me.sponsorDataFileUploadField = value
        End Set
    End Property
End Class

''' <summary>
''' A generic id, name and value record; the value is a String, so any typed data travels as text.
''' </summary>
<Serializable(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class DcsGeneric
    
    Private dcsGenericIdField As Long
    
    Private dcsGenericNameField As String
    
    Private dcsGenericValueField As String
    
    ''' <summary>
    ''' Named DcsGenericErrorMessage instead of ErrorMessage, so its element name differs from the
    ''' other classes.
    ''' </summary>
    Private dcsGenericErrorMessageField As String
    
    Public Property DcsGenericId() As Long
        Get
            Return Me.dcsGenericIdField
        End Get
        Set
            Me.dcsGenericIdField = value
        End Set
    End Property
    
    Public Property DcsGenericName() As String
        Get
            Return Me.dcsGenericNameField
        End Get
        Set
            Me.dcsGenericNameField = value
        End Set
    End Property
    
    Public Property DcsGenericValue() As String
        Get
            Return Me.dcsGenericValueField
        End Get
        Set
            Me.dcsGenericValueField = value
        End Set
    End Property
    
    Public Property DcsGenericErrorMessage() As String
        Get
            Return Me.dcsGenericErrorMessageField
        End Get
        Set
            Me.dcsGenericErrorMessageField = value
        End Set
    End Property
End Class

''' <summary>
''' Single-member wrapper around DcsGeneric.
''' </summary>
<Serializable(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class DcsGenericInformation
    
    Private sponserDcsGenericField As DcsGeneric
    
    ''' <summary>
    ''' Returns the held DcsGeneric, or Nothing if none was set or received.
    ''' </summary>
    Public Property SponserDcsGeneric() As DcsGeneric
        Get
            Return Me.sponserDcsGenericField
        End Get
        Set
            Me.sponserDcsGenericField = value
        End Set
    End Property
End Class
