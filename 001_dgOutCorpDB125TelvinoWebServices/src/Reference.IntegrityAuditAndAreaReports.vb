' Defines the XML-serializable data shapes for data-integrity reports, system audits, area and
' selection tables, inspection program statuses, statistics rows and life-cycle reports. Every
' class is a plain holder: a private field per value and a public property that returns or
' overwrites it, with no checks, no defaults beyond the language's own, and no cross-field logic.
' Most records have an ...Information partner whose single property wraps one instance, and
' LifeCycleDataDetailInformation and AdminAreaInspReport hold arrays of those wrappers. Data nests
' as LifeCycleData, then its DateIntInfo intervals and one LifeCycleDataDetailInformation, then
' MRStatisticsReportInformation entries, each wrapping one MRStatistics row. All types share the
' tempuri.org XML namespace through XmlTypeAttribute, so XmlSerializer reads and writes every one
' of them under that namespace.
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
Partial Public Class DataIntegrityReport
    Inherits Object
    
    ''' <summary>
    ''' DataIntegrityReport gathers one report: Long identifiers, a source name, an image path, a
    ''' start and end date, error text and two arrays of entries. Every field starts at the language
    ''' default (0, Nothing or Date.MinValue) until a setter or XmlSerializer fills it.
    ''' </summary>
    Private dataIntegrityIDField As Long
    
    ''' <summary>
    ''' Like DataIntegrityID this is a Long, so it can hold values above 2,147,483,647 that the
    ''' Integer identifiers on types such as AreaTbl or DateInterval cannot.
    ''' </summary>
    Private dataSourceIDField As Long
    
    Private dataSourceNameField As String
    
    Private imagePathField As String
    
    ''' <summary>
    ''' Date is a value type, so an unset StartDate holds Date.MinValue and is still written as a
    ''' date element. The receiver cannot tell it apart from a date deliberately set to that
    ''' minimum.
    ''' </summary>
    Private startDateField As Date
    
    ''' <summary>
    ''' Nothing ties EndDate to StartDate. A caller that sets a start later than the end gets both
    ''' values back unchanged.
    ''' </summary>
    Private endDateField As Date
    
    ''' <summary>
    ''' ErrorMessage stays Nothing unless it is set. XmlSerializer leaves a Nothing string element
    ''' out entirely, and reading XML without that element leaves the property Nothing, so readers
    ''' should test for Nothing as well as empty text.
    ''' </summary>
    Private errorMessageField As String
    
    ''' <summary>
    ''' Each DateIntInfo entry wraps one DateInterval. A Nothing array is omitted from the XML,
    ''' while an empty array writes an empty DateIntInfoListInfo element, so code looping over it
    ''' must handle both Nothing and zero length.
    ''' </summary>
    Private dateIntInfoListInfoField() As DateIntInfo
    
    ''' <summary>
    ''' Items are PartDataIntegrityInfo. The same Nothing-versus-empty rule as the interval array
    ''' applies on both writing and reading.
    ''' </summary>
    Private sponsorPartDataIntegrityListField() As PartDataIntegrityInfo
    
    ''' <summary>
    ''' This property and every one below is a straight pass-through: Get returns the backing field
    ''' and Set overwrites it, with no validation, copying or change notification.
    ''' </summary>
    Public Property DataIntegrityID() As Long
        Get
            Return Me.dataIntegrityIDField
        End Get
        Set
            Me.dataIntegrityIDField = value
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
    
    Public Property ImagePath() As String
        Get
            Return Me.imagePathField
        End Get
        Set
            Me.imagePathField = value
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
    
    Public Property ErrorMessage() As String
        Get
            Return Me.errorMessageField
        End Get
        Set
            Me.errorMessageField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The stored array reference itself is returned and stored, so a caller that replaces an
    ''' element after assignment changes this report's contents as well.
    ''' </summary>
    Public Property DateIntInfoListInfo() As DateIntInfo()
        Get
            Return Me.dateIntInfoListInfoField
        End Get
        Set
            Me.dateIntInfoListInfoField = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlSerializer takes element names from property names as written. This element is
    ''' SponsorPartDataIntegrityList, while the wrapper properties elsewhere use the spelling
    ''' Sponser, so renaming either changes the XML the other side must match.
    ''' </summary>
    Public Property SponsorPartDataIntegrityList() As PartDataIntegrityInfo()
        Get
            Return Me.sponsorPartDataIntegrityListField
        End Get
        Set
            Me.sponsorPartDataIntegrityListField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Partial Public Class DateIntInfo
    Inherits Object
    
    ''' <summary>
    ''' DateIntInfo holds one DateInterval reference. When that reference is Nothing, its element is
    ''' left out, so an interval array can contain entries that carry no interval at all.
    ''' </summary>
    Private sponserDateIntervalField As DateInterval
    
    Public Property SponserDateInterval() As DateInterval
        Get
            Return Me.sponserDateIntervalField
        End Get
        Set
            Me.sponserDateIntervalField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Partial Public Class DateInterval
    Inherits Object
    
    ''' <summary>
    ''' DateInterval pairs two Integer identifiers with a start and end date. Nothing links
    ''' IntervalIndexID to the entry's position in any containing array, and ordering comes only
    ''' from array order.
    ''' </summary>
    Private intervalIDField As Integer
    
    ''' <summary>
    ''' IntervalIndexID and IntervalID are separate values. Setting one never changes the other, and
    ''' duplicates across entries are accepted.
    ''' </summary>
    Private intervalIndexIDField As Integer
    
    ''' <summary>
    ''' Both interval dates default to Date.MinValue and, being value types, are serialized even
    ''' when never set.
    ''' </summary>
    Private intervalStartDateField As Date
    
    Private intervalEndDateField As Date
    
    Public Property IntervalID() As Integer
        Get
            Return Me.intervalIDField
        End Get
        Set
            Me.intervalIDField = value
        End Set
    End Property
    
    Public Property IntervalIndexID() As Integer
        Get
            Return Me.intervalIndexIDField
        End Get
        Set
            Me.intervalIndexIDField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The start is stored as given, with no check that it precedes IntervalEndDate. The Kind of
    ''' the assigned Date affects whether XmlSerializer writes a time-zone offset.
    ''' </summary>
    Public Property IntervalStartDate() As Date
        Get
            Return Me.intervalStartDateField
        End Get
        Set
            Me.intervalStartDateField = value
        End Set
    End Property
    
    Public Property IntervalEndDate() As Date
        Get
            Return Me.intervalEndDateField
        End Get
        Set
            Me.intervalEndDateField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Partial Public Class DataIntegrityReportInformation
    Inherits Object
    
    ''' <summary>
    ''' DataIntegrityReportInformation wraps one DataIntegrityReport. For example, it serializes as
    ''' a SponserDataIntegrityReport child whose own children are DataIntegrityID, DataSourceID and
    ''' the other report properties.
    ''' </summary>
    Private sponserDataIntegrityReportField As DataIntegrityReport
    
    Public Property SponserDataIntegrityReport() As DataIntegrityReport
        Get
            Return Me.sponserDataIntegrityReportField
        End Get
        Set
            Me.sponserDataIntegrityReportField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Partial Public Class SystemAudit
    Inherits Object
    
    ''' <summary>
    ''' SystemAudit is a snapshot of Integer counts with a Long identifier and error text. Integer
    ''' counts default to 0, and because this declaration has no Specified flags, an unset count is
    ''' written the same as a real zero.
    ''' </summary>
    Private systemAuditIDField As Long
    
    ''' <summary>
    ''' Counts are Integer, so a caller converting a larger Long total with CInt gets an
    ''' OverflowException before any value reaches this field.
    ''' </summary>
    Private bUCountField As Integer
    
    Private supCountField As Integer
    
    Private custCountField As Integer
    
    Private prgCountField As Integer
    
    Private subSystemCountField As Integer
    
    Private inspPrgCountField As Integer
    
    ''' <summary>
    ''' DocumentsCount is stored independently of the PDF, template and HTML breakdowns below. A
    ''' total of 10 with parts of 3, 4 and 2 is kept exactly as given, since nothing sums or
    ''' compares them.
    ''' </summary>
    Private documentsCountField As Integer
    
    Private documentsByPdfCountField As Integer
    
    Private documentsByTemplatesCountField As Integer
    
    Private documentsByHTMLCountField As Integer
    
    Private nominalCountField As Integer
    
    ''' <summary>
    ''' NominalCount and ActualFeatureCount are likewise unrelated fields. Neither is checked
    ''' against the other.
    ''' </summary>
    Private actualFeatureCountField As Integer
    
    Private usersCountField As Integer
    
    Private loginsCountField As Integer
    
    ''' <summary>
    ''' Error text travels in the same object as the counts. A failed audit can therefore still
    ''' carry whatever counts were set before the message.
    ''' </summary>
    Private errorMessageField As String
    
    ''' <summary>
    ''' FilesCount is independent of DocumentsCount and the other counts. Any Integer, negative
    ''' included, is accepted.
    ''' </summary>
    Private filesCountField As Integer
    
    ''' <summary>
    ''' SystemAuditID is the only Long in SystemAudit. Every count property below is Integer.
    ''' </summary>
    Public Property SystemAuditID() As Long
        Get
            Return Me.systemAuditIDField
        End Get
        Set
            Me.systemAuditIDField = value
        End Set
    End Property
    
    Public Property BUCount() As Integer
        Get
            Return Me.bUCountField
        End Get
        Set
            Me.bUCountField = value
        End Set
    End Property
    
    Public Property SupCount() As Integer
        Get
            Return Me.supCountField
        End Get
        Set
            Me.supCountField = value
        End Set
    End Property
    
    Public Property CustCount() As Integer
        Get
            Return Me.custCountField
        End Get
        Set
            Me.custCountField = value
        End Set
    End Property
    
    Public Property PrgCount() As Integer
        Get
            Return Me.prgCountField
        End Get
        Set
            Me.prgCountField = value
        End Set
    End Property
    
    Public Property SubSystemCount() As Integer
        Get
            Return Me.subSystemCountField
        End Get
        Set
            Me.subSystemCountField = value
        End Set
    End Property
    
    Public Property InspPrgCount() As Integer
        Get
            Return Me.inspPrgCountField
        End Get
        Set
            Me.inspPrgCountField = value
        End Set
    End Property
    
    Public Property DocumentsCount() As Integer
        Get
            Return Me.documentsCountField
        End Get
        Set
            Me.documentsCountField = value
        End Set
    End Property
    
    Public Property DocumentsByPdfCount() As Integer
        Get
            Return Me.documentsByPdfCountField
        End Get
        Set
            Me.documentsByPdfCountField = value
        End Set
    End Property
    
    Public Property DocumentsByTemplatesCount() As Integer
        Get
            Return Me.documentsByTemplatesCountField
        End Get
        Set
            Me.documentsByTemplatesCountField = value
        End Set
    End Property
    
    Public Property DocumentsByHTMLCount() As Integer
        Get
            Return Me.documentsByHTMLCountField
        End Get
        Set
            Me.documentsByHTMLCountField = value
        End Set
    End Property
    
    Public Property NominalCount() As Integer
        Get
            Return Me.nominalCountField
        End Get
        Set
            Me.nominalCountField = value
        End Set
    End Property
    
    Public Property ActualFeatureCount() As Integer
        Get
            Return Me.actualFeatureCountField
        End Get
        Set
            Me.actualFeatureCountField = value
        End Set
    End Property
    
    Public Property UsersCount() As Integer
        Get
            Return Me.usersCountField
        End Get
        Set
            Me.usersCountField = value
        End Set
    End Property
    
    Public Property LoginsCount() As Integer
        Get
            Return Me.loginsCountField
        End Get
        Set
            Me.loginsCountField = value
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
    
    Public Property FilesCount() As Integer
        Get
            Return Me.filesCountField
        End Get
        Set
            Me.filesCountField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Partial Public Class SystemAuditInformation
    Inherits Object
    
    ''' <summary>
    ''' SystemAuditInformation wraps one SystemAudit. If the wrapped audit is Nothing, the wrapper
    ''' serializes as an element with no SponserSystemAudit child.
    ''' </summary>
    Private sponserSystemAuditField As SystemAudit
    
    Public Property SponserSystemAudit() As SystemAudit
        Get
            Return Me.sponserSystemAuditField
        End Get
        Set
            Me.sponserSystemAuditField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Partial Public Class AreaTbl
    Inherits Object
    
    ''' <summary>
    ''' AreaTbl carries an Integer identifier and index, a name, and its own error text. Errors are
    ''' therefore reported per area entry rather than once for a whole list.
    ''' </summary>
    Private areaIDField As Integer
    
    ''' <summary>
    ''' AreaIndex is not derived from AreaID or from array position. Two areas may share an index,
    ''' and it will be stored unchanged.
    ''' </summary>
    Private areaIndexField As Integer
    
    Private areaNameField As String
    
    ''' <summary>
    ''' Area error text lives under AreaErrorMessage rather than ErrorMessage. Code that reads error
    ''' text generically across these types must special-case areas.
    ''' </summary>
    Private areaErrorMessageField As String
    
    Public Property AreaID() As Integer
        Get
            Return Me.areaIDField
        End Get
        Set
            Me.areaIDField = value
        End Set
    End Property
    
    Public Property AreaIndex() As Integer
        Get
            Return Me.areaIndexField
        End Get
        Set
            Me.areaIndexField = value
        End Set
    End Property
    
    Public Property AreaName() As String
        Get
            Return Me.areaNameField
        End Get
        Set
            Me.areaNameField = value
        End Set
    End Property
    
    Public Property AreaErrorMessage() As String
        Get
            Return Me.areaErrorMessageField
        End Get
        Set
            Me.areaErrorMessageField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Partial Public Class AreaTblInformation
    Inherits Object
    
    ''' <summary>
    ''' AreaTblInformation wraps one AreaTbl. A Nothing AreaTbl is omitted from the XML.
    ''' </summary>
    Private sponserAreaTblField As AreaTbl
    
    Public Property SponserAreaTbl() As AreaTbl
        Get
            Return Me.sponserAreaTblField
        End Get
        Set
            Me.sponserAreaTblField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Partial Public Class SelectTbl
    Inherits Object
    
    ''' <summary>
    ''' SelectTbl holds an Integer identifier, a name, a description and an Integer status.
    ''' </summary>
    Private selectionIDField As Integer
    
    Private selectionNameField As String
    
    Private descriptionField As String
    
    ''' <summary>
    ''' SelectionStatus is a bare Integer with no enumeration attached, so any value, negative
    ''' included, round-trips unchanged.
    ''' </summary>
    Private selectionStatusField As Integer
    
    Public Property SelectionID() As Integer
        Get
            Return Me.selectionIDField
        End Get
        Set
            Me.selectionIDField = value
        End Set
    End Property
    
    Public Property SelectionName() As String
        Get
            Return Me.selectionNameField
        End Get
        Set
            Me.selectionNameField = value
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
    
    Public Property SelectionStatus() As Integer
        Get
            Return Me.selectionStatusField
        End Get
        Set
            Me.selectionStatusField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Partial Public Class SelectTblInformation
    Inherits Object
    
    ''' <summary>
    ''' SelectTblInformation wraps one SelectTbl. This follows the same omit-on-Nothing rule as the
    ''' other wrappers.
    ''' </summary>
    Private sponserSelectTblField As SelectTbl
    
    Public Property SponserSelectTbl() As SelectTbl
        Get
            Return Me.sponserSelectTblField
        End Get
        Set
            Me.sponserSelectTblField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Partial Public Class InspPrgStatus
    Inherits Object
    
    ''' <summary>
    ''' InspPrgStatus holds an Integer identifier, a name and description, and two unconstrained
    ''' Integers, AccessLevel and PrgStatus.
    ''' </summary>
    Private inspPrgStatusIDField As Integer
    
    Private statusNameField As String
    
    Private descriptionField As String
    
    ''' <summary>
    ''' No range is enforced on AccessLevel. Any comparison of levels is left to the code that reads
    ''' it.
    ''' </summary>
    Private accessLevelField As Integer
    
    Private prgStatusField As Integer
    
    Public Property InspPrgStatusID() As Integer
        Get
            Return Me.inspPrgStatusIDField
        End Get
        Set
            Me.inspPrgStatusIDField = value
        End Set
    End Property
    
    Public Property StatusName() As String
        Get
            Return Me.statusNameField
        End Get
        Set
            Me.statusNameField = value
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
    
    Public Property AccessLevel() As Integer
        Get
            Return Me.accessLevelField
        End Get
        Set
            Me.accessLevelField = value
        End Set
    End Property
    
    Public Property PrgStatus() As Integer
        Get
            Return Me.prgStatusField
        End Get
        Set
            Me.prgStatusField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Partial Public Class InspPrgStatusInformation
    Inherits Object
    
    ''' <summary>
    ''' InspPrgStatusInformation wraps one InspPrgStatus. It serializes as a SponserInspPrgStatus
    ''' child element.
    ''' </summary>
    Private sponserInspPrgStatusField As InspPrgStatus
    
    Public Property SponserInspPrgStatus() As InspPrgStatus
        Get
            Return Me.sponserInspPrgStatusField
        End Get
        Set
            Me.sponserInspPrgStatusField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Partial Public Class MRStatistics
    Inherits Object
    
    ''' <summary>
    ''' MRStatistics is one flat row: a Long identifier and a date, then Long IDs each paired with a
    ''' name string, then numbered Integer groups, report-creation fields, and error text. No code
    ''' checks that a name matches its paired ID.
    ''' </summary>
    Private mRStatisticsIDField As Long
    
    ''' <summary>
    ''' MRDate defaults to Date.MinValue and is always serialized, like the other Date fields.
    ''' </summary>
    Private mRDateField As Date
    
    ''' <summary>
    ''' DataIndex is an Integer stored as given. It is not tied to any array position.
    ''' </summary>
    Private dataIndexField As Integer
    
    Private dataSourceIDField As Long
    
    Private dataSourceNameField As String
    
    Private bUIDField As Long
    
    Private bUNameField As String
    
    Private supplierIDField As Long
    
    Private supplierNameField As String
    
    Private customerIDField As Long
    
    Private customerNameField As String
    
    Private programIDField As Long
    
    Private programNameField As String
    
    Private partNumberIDField As Long
    
    Private partNumberNameField As String
    
    ''' <summary>
    ''' MRReportLevel and MRConfigID are plain Integers with no range check. They default to 0.
    ''' </summary>
    Private mRReportLevelField As Integer
    
    Private mRConfigIDField As Integer
    
    ''' <summary>
    ''' Each numbered group (MRCP, MRCPK, MRPP, MRPPK, MRSTD6, MRDEV, MRRANGE) is five separate
    ''' Integer fields, not an array. Code walking a group must name every slot, and adding a sixth
    ''' slot means adding a new field and property.
    ''' </summary>
    Private mRCP1Field As Integer
    
    Private mRCP2Field As Integer
    
    Private mRCP3Field As Integer
    
    Private mRCP4Field As Integer
    
    Private mRCP5Field As Integer
    
    ''' <summary>
    ''' The MRCPK group repeats the five-slot layout of MRCP. Slot n of one group is never derived
    ''' from slot n of another.
    ''' </summary>
    Private mRCPK1Field As Integer
    
    Private mRCPK2Field As Integer
    
    Private mRCPK3Field As Integer
    
    Private mRCPK4Field As Integer
    
    Private mRCPK5Field As Integer
    
    ''' <summary>
    ''' The MRPP slots are Integers here. LifeCycleData keeps its PP and PPK values as String, so
    ''' moving values between the two needs an explicit conversion by the caller.
    ''' </summary>
    Private mRPP1Field As Integer
    
    Private mRPP2Field As Integer
    
    Private mRPP3Field As Integer
    
    Private mRPP4Field As Integer
    
    Private mRPP5Field As Integer
    
    ''' <summary>
    ''' MRPPK slots one through five follow the same independent layout. Each defaults to 0.
    ''' </summary>
    Private mRPPK1Field As Integer
    
    Private mRPPK2Field As Integer
    
    Private mRPPK3Field As Integer
    
    Private mRPPK4Field As Integer
    
    Private mRPPK5Field As Integer
    
    ''' <summary>
    ''' This group's slots are named 61 through 65 rather than 1 through 5, so slot n lives in
    ''' MRSTD6n; for example, slot 3 is MRSTD63.
    ''' </summary>
    Private mRSTD61Field As Integer
    
    Private mRSTD62Field As Integer
    
    Private mRSTD63Field As Integer
    
    Private mRSTD64Field As Integer
    
    Private mRSTD65Field As Integer
    
    ''' <summary>
    ''' MRDEV slots one through five are plain Integers. They are set and read only individually.
    ''' </summary>
    Private mRDEV1Field As Integer
    
    Private mRDEV2Field As Integer
    
    Private mRDEV3Field As Integer
    
    Private mRDEV4Field As Integer
    
    Private mRDEV5Field As Integer
    
    ''' <summary>
    ''' MRRANGE slots one through five follow the same layout. Any Integer is accepted.
    ''' </summary>
    Private mRRANGE1Field As Integer
    
    Private mRRANGE2Field As Integer
    
    Private mRRANGE3Field As Integer
    
    Private mRRANGE4Field As Integer
    
    Private mRRANGE5Field As Integer
    
    ''' <summary>
    ''' MRVALUES and MRNOVALUES are stored separately. Nothing makes their sum match MRFEATURES or
    ''' any other count.
    ''' </summary>
    Private mRVALUESField As Integer
    
    Private mRNOVALUESField As Integer
    
    ''' <summary>
    ''' MRFEATURES, MRINSPEC and MRSTATUS are independent Integers. They default to 0, which is also
    ''' written when they are never set.
    ''' </summary>
    Private mRFEATURESField As Integer
    
    Private mRINSPECField As Integer
    
    Private mRSTATUSField As Integer
    
    ''' <summary>
    ''' The creation status is an Integer and is always written, but the message, name and type
    ''' strings after it are omitted when Nothing. A row can therefore carry a status with no
    ''' accompanying text.
    ''' </summary>
    Private mRREPORTCREATEDSTATUSField As Integer
    
    Private mRREPORTCREATEDMESSAGEField As String
    
    Private mRREPORTCREATEDNAMEField As String
    
    Private mRREPORTCREATEDTYPEField As String
    
    ''' <summary>
    ''' MRAPID is a Long paired with the MRAPName string. As with the other ID and name pairs, the
    ''' two are never cross-checked.
    ''' </summary>
    Private mRAPIDField As Long
    
    Private mRAPNameField As String
    
    ''' <summary>
    ''' MRUSELEVEL is an unconstrained Integer that defaults to 0.
    ''' </summary>
    Private mRUSELEVELField As Integer
    
    ''' <summary>
    ''' Per-row error text lets one statistics row report a problem while its siblings in the same
    ''' list carry data.
    ''' </summary>
    Private errorMessageField As String
    
    Public Property MRStatisticsID() As Long
        Get
            Return Me.mRStatisticsIDField
        End Get
        Set
            Me.mRStatisticsIDField = value
        End Set
    End Property
    
    Public Property MRDate() As Date
        Get
            Return Me.mRDateField
        End Get
        Set
            Me.mRDateField = value
        End Set
    End Property
    
    Public Property DataIndex() As Integer
        Get
            Return Me.dataIndexField
        End Get
        Set
            Me.dataIndexField = value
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
    
    Public Property BUID() As Long
        Get
            Return Me.bUIDField
        End Get
        Set
            Me.bUIDField = value
        End Set
    End Property
    
    Public Property BUName() As String
        Get
            Return Me.bUNameField
        End Get
        Set
            Me.bUNameField = value
        End Set
    End Property
    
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
    
    Public Property PartNumberID() As Long
        Get
            Return Me.partNumberIDField
        End Get
        Set
            Me.partNumberIDField = value
        End Set
    End Property
    
    Public Property PartNumberName() As String
        Get
            Return Me.partNumberNameField
        End Get
        Set
            Me.partNumberNameField = value
        End Set
    End Property
    
    Public Property MRReportLevel() As Integer
        Get
            Return Me.mRReportLevelField
        End Get
        Set
            Me.mRReportLevelField = value
        End Set
    End Property
    
    Public Property MRConfigID() As Integer
        Get
            Return Me.mRConfigIDField
        End Get
        Set
            Me.mRConfigIDField = value
        End Set
    End Property
    
    Public Property MRCP1() As Integer
        Get
            Return Me.mRCP1Field
        End Get
        Set
            Me.mRCP1Field = value
        End Set
    End Property
    
    Public Property MRCP2() As Integer
        Get
            Return Me.mRCP2Field
        End Get
        Set
            Me.mRCP2Field = value
        End Set
    End Property
    
    Public Property MRCP3() As Integer
        Get
            Return Me.mRCP3Field
        End Get
        Set
            Me.mRCP3Field = value
        End Set
    End Property
    
    Public Property MRCP4() As Integer
        Get
            Return Me.mRCP4Field
        End Get
        Set
            Me.mRCP4Field = value
        End Set
    End Property
    
    Public Property MRCP5() As Integer
        Get
            Return Me.mRCP5Field
        End Get
        Set
            Me.mRCP5Field = value
        End Set
    End Property
    
    Public Property MRCPK1() As Integer
        Get
            Return Me.mRCPK1Field
        End Get
        Set
            Me.mRCPK1Field = value
        End Set
    End Property
    
    Public Property MRCPK2() As Integer
        Get
            Return Me.mRCPK2Field
        End Get
        Set
            Me.mRCPK2Field = value
        End Set
    End Property
    
    Public Property MRCPK3() As Integer
        Get
            Return Me.mRCPK3Field
        End Get
        Set
            Me.mRCPK3Field = value
        End Set
    End Property
    
    Public Property MRCPK4() As Integer
        Get
            Return Me.mRCPK4Field
        End Get
        Set
            Me.mRCPK4Field = value
        End Set
    End Property
    
    Public Property MRCPK5() As Integer
        Get
            Return Me.mRCPK5Field
        End Get
        Set
            Me.mRCPK5Field = value
        End Set
    End Property
    
    Public Property MRPP1() As Integer
        Get
            Return Me.mRPP1Field
        End Get
        Set
            Me.mRPP1Field = value
        End Set
    End Property
    
    Public Property MRPP2() As Integer
        Get
            Return Me.mRPP2Field
        End Get
        Set
            Me.mRPP2Field = value
        End Set
    End Property
    
    Public Property MRPP3() As Integer
        Get
            Return Me.mRPP3Field
        End Get
        Set
            Me.mRPP3Field = value
        End Set
    End Property
    
    Public Property MRPP4() As Integer
        Get
            Return Me.mRPP4Field
        End Get
        Set
            Me.mRPP4Field = value
        End Set
    End Property
    
    Public Property MRPP5() As Integer
        Get
            Return Me.mRPP5Field
        End Get
        Set
            Me.mRPP5Field = value
        End Set
    End Property
    
    Public Property MRPPK1() As Integer
        Get
            Return Me.mRPPK1Field
        End Get
        Set
            Me.mRPPK1Field = value
        End Set
    End Property
    
    Public Property MRPPK2() As Integer
        Get
            Return Me.mRPPK2Field
        End Get
        Set
            Me.mRPPK2Field = value
        End Set
    End Property
    
    Public Property MRPPK3() As Integer
        Get
            Return Me.mRPPK3Field
        End Get
        Set
            Me.mRPPK3Field = value
        End Set
    End Property
    
    Public Property MRPPK4() As Integer
        Get
            Return Me.mRPPK4Field
        End Get
        Set
            Me.mRPPK4Field = value
        End Set
    End Property
    
    Public Property MRPPK5() As Integer
        Get
            Return Me.mRPPK5Field
        End Get
        Set
            Me.mRPPK5Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' This property exposes the first slot of the group numbered 61 to 65. Its neighbours follow
    ''' by replacing the last digit.
    ''' </summary>
    Public Property MRSTD61() As Integer
        Get
            Return Me.mRSTD61Field
        End Get
        Set
            Me.mRSTD61Field = value
        End Set
    End Property
    
    Public Property MRSTD62() As Integer
        Get
            Return Me.mRSTD62Field
        End Get
        Set
            Me.mRSTD62Field = value
        End Set
    End Property
    
    Public Property MRSTD63() As Integer
        Get
            Return Me.mRSTD63Field
        End Get
        Set
            Me.mRSTD63Field = value
        End Set
    End Property
    
    Public Property MRSTD64() As Integer
        Get
            Return Me.mRSTD64Field
        End Get
        Set
            Me.mRSTD64Field = value
        End Set
    End Property
    
    Public Property MRSTD65() As Integer
        Get
            Return Me.mRSTD65Field
        End Get
        Set
            Me.mRSTD65Field = value
        End Set
    End Property
    
    Public Property MRDEV1() As Integer
        Get
            Return Me.mRDEV1Field
        End Get
        Set
            Me.mRDEV1Field = value
        End Set
    End Property
    
    Public Property MRDEV2() As Integer
        Get
            Return Me.mRDEV2Field
        End Get
        Set
            Me.mRDEV2Field = value
        End Set
    End Property
    
    Public Property MRDEV3() As Integer
        Get
            Return Me.mRDEV3Field
        End Get
        Set
            Me.mRDEV3Field = value
        End Set
    End Property
    
    Public Property MRDEV4() As Integer
        Get
            Return Me.mRDEV4Field
        End Get
        Set
            Me.mRDEV4Field = value
        End Set
    End Property
    
    Public Property MRDEV5() As Integer
        Get
            Return Me.mRDEV5Field
        End Get
        Set
            Me.mRDEV5Field = value
        End Set
    End Property
    
    Public Property MRRANGE1() As Integer
        Get
            Return Me.mRRANGE1Field
        End Get
        Set
            Me.mRRANGE1Field = value
        End Set
    End Property
    
    Public Property MRRANGE2() As Integer
        Get
            Return Me.mRRANGE2Field
        End Get
        Set
            Me.mRRANGE2Field = value
        End Set
    End Property
    
    Public Property MRRANGE3() As Integer
        Get
            Return Me.mRRANGE3Field
        End Get
        Set
            Me.mRRANGE3Field = value
        End Set
    End Property
    
    Public Property MRRANGE4() As Integer
        Get
            Return Me.mRRANGE4Field
        End Get
        Set
            Me.mRRANGE4Field = value
        End Set
    End Property
    
    Public Property MRRANGE5() As Integer
        Get
            Return Me.mRRANGE5Field
        End Get
        Set
            Me.mRRANGE5Field = value
        End Set
    End Property
    
    Public Property MRVALUES() As Integer
        Get
            Return Me.mRVALUESField
        End Get
        Set
            Me.mRVALUESField = value
        End Set
    End Property
    
    Public Property MRNOVALUES() As Integer
        Get
            Return Me.mRNOVALUESField
        End Get
        Set
            Me.mRNOVALUESField = value
        End Set
    End Property
    
    Public Property MRFEATURES() As Integer
        Get
            Return Me.mRFEATURESField
        End Get
        Set
            Me.mRFEATURESField = value
        End Set
    End Property
    
    Public Property MRINSPEC() As Integer
        Get
            Return Me.mRINSPECField
        End Get
        Set
            Me.mRINSPECField = value
        End Set
    End Property
    
    Public Property MRSTATUS() As Integer
        Get
            Return Me.mRSTATUSField
        End Get
        Set
            Me.mRSTATUSField = value
        End Set
    End Property
    
    Public Property MRREPORTCREATEDSTATUS() As Integer
        Get
            Return Me.mRREPORTCREATEDSTATUSField
        End Get
        Set
            Me.mRREPORTCREATEDSTATUSField = value
        End Set
    End Property
    
    Public Property MRREPORTCREATEDMESSAGE() As String
        Get
            Return Me.mRREPORTCREATEDMESSAGEField
        End Get
        Set
            Me.mRREPORTCREATEDMESSAGEField = value
        End Set
    End Property
    
    Public Property MRREPORTCREATEDNAME() As String
        Get
            Return Me.mRREPORTCREATEDNAMEField
        End Get
        Set
            Me.mRREPORTCREATEDNAMEField = value
        End Set
    End Property
    
    Public Property MRREPORTCREATEDTYPE() As String
        Get
            Return Me.mRREPORTCREATEDTYPEField
        End Get
        Set
            Me.mRREPORTCREATEDTYPEField = value
        End Set
    End Property
    
    Public Property MRAPID() As Long
        Get
            Return Me.mRAPIDField
        End Get
        Set
            Me.mRAPIDField = value
        End Set
    End Property
    
    Public Property MRAPName() As String
        Get
            Return Me.mRAPNameField
        End Get
        Set
            Me.mRAPNameField = value
        End Set
    End Property
    
    Public Property MRUSELEVEL() As Integer
        Get
            Return Me.mRUSELEVELField
        End Get
        Set
            Me.mRUSELEVELField = value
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
Partial Public Class MRStatisticsReportInformation
    Inherits Object
    
    ''' <summary>
    ''' MRStatisticsReportInformation wraps one MRStatistics row. The XML element is named
    ''' SponserMRStatisticsReport, after the property, not MRStatistics, after the type.
    ''' </summary>
    Private sponserMRStatisticsReportField As MRStatistics
    
    Public Property SponserMRStatisticsReport() As MRStatistics
        Get
            Return Me.sponserMRStatisticsReportField
        End Get
        Set
            Me.sponserMRStatisticsReportField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Partial Public Class LifeCycleDataDetailInformation
    Inherits Object
    
    ''' <summary>
    ''' LifeCycleDataDetailInformation groups wrapped statistics rows under one Long unit identifier
    ''' with a name and image string. It carries its own error text, separate from the rows'
    ''' ErrorMessage values.
    ''' </summary>
    Private mRStatisticsReportIDField As Long
    
    Private mRStatisticsReportUnitIDField As Long
    
    Private mRStatisticsReportUnitNameField As String
    
    Private mRStatisticsReportUnitImageField As String
    
    ''' <summary>
    ''' With two rows, for example, this serializes as an MRStatisticsInformationListInfo element
    ''' holding two MRStatisticsReportInformation children. Each child holds one
    ''' SponserMRStatisticsReport, and a Nothing array drops the whole element.
    ''' </summary>
    Private mRStatisticsInformationListInfoField() As MRStatisticsReportInformation
    
    ''' <summary>
    ''' Error text sits at the group level under its own property name. Readers must check it as
    ''' well as each row's ErrorMessage.
    ''' </summary>
    Private mRStatisticsReportErrorMessageField As String
    
    Public Property MRStatisticsReportID() As Long
        Get
            Return Me.mRStatisticsReportIDField
        End Get
        Set
            Me.mRStatisticsReportIDField = value
        End Set
    End Property
    
    Public Property MRStatisticsReportUnitID() As Long
        Get
            Return Me.mRStatisticsReportUnitIDField
        End Get
        Set
            Me.mRStatisticsReportUnitIDField = value
        End Set
    End Property
    
    Public Property MRStatisticsReportUnitName() As String
        Get
            Return Me.mRStatisticsReportUnitNameField
        End Get
        Set
            Me.mRStatisticsReportUnitNameField = value
        End Set
    End Property
    
    Public Property MRStatisticsReportUnitImage() As String
        Get
            Return Me.mRStatisticsReportUnitImageField
        End Get
        Set
            Me.mRStatisticsReportUnitImageField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The same array instance is returned and stored, so rows added by replacing elements are
    ''' visible through every holder of the reference.
    ''' </summary>
    Public Property MRStatisticsInformationListInfo() As MRStatisticsReportInformation()
        Get
            Return Me.mRStatisticsInformationListInfoField
        End Get
        Set
            Me.mRStatisticsInformationListInfoField = value
        End Set
    End Property
    
    Public Property MRStatisticsReportErrorMessage() As String
        Get
            Return Me.mRStatisticsReportErrorMessageField
        End Get
        Set
            Me.mRStatisticsReportErrorMessageField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Partial Public Class LifeCycleData
    Inherits Object
    
    ''' <summary>
    ''' LifeCycleData is a report header: a Long identifier, an Integer ReportBy, name and interval
    ''' strings, three value strings, an interval array, one detail object and error text.
    ''' </summary>
    Private lifeCycleDataIDField As Long
    
    ''' <summary>
    ''' ReportBy is a bare Integer with no enumeration. Whatever value is set is serialized
    ''' unchanged.
    ''' </summary>
    Private reportByField As Integer
    
    Private reportNameField As String
    
    ''' <summary>
    ''' The interval name and value are both String. A value such as 07 round-trips as written, and
    ''' any numeric use requires the caller to parse it.
    ''' </summary>
    Private reportIntervalNameField As String
    
    Private reportIntervalValueField As String
    
    ''' <summary>
    ''' PIST, PP and PPK are held as text, unlike the Integer MRPP and MRPPK slots in MRStatistics.
    ''' Any conversion between the two forms is left to callers.
    ''' </summary>
    Private pISTField As String
    
    Private ppField As String
    
    Private pPKField As String
    
    ''' <summary>
    ''' This uses the same DateIntInfo type as DataIntegrityReport, so one built array can be
    ''' assigned to both. Both objects then share that array instance.
    ''' </summary>
    Private dateIntInfoListInfoField() As DateIntInfo
    
    ''' <summary>
    ''' There is a single detail reference, not an array. When it is Nothing, the LCDDetailsInfo
    ''' element is omitted.
    ''' </summary>
    Private lCDDetailsInfoField As LifeCycleDataDetailInformation
    
    Private errorMessageField As String
    
    Public Property LifeCycleDataID() As Long
        Get
            Return Me.lifeCycleDataIDField
        End Get
        Set
            Me.lifeCycleDataIDField = value
        End Set
    End Property
    
    Public Property ReportBy() As Integer
        Get
            Return Me.reportByField
        End Get
        Set
            Me.reportByField = value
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
    
    Public Property ReportIntervalName() As String
        Get
            Return Me.reportIntervalNameField
        End Get
        Set
            Me.reportIntervalNameField = value
        End Set
    End Property
    
    Public Property ReportIntervalValue() As String
        Get
            Return Me.reportIntervalValueField
        End Get
        Set
            Me.reportIntervalValueField = value
        End Set
    End Property
    
    Public Property PIST() As String
        Get
            Return Me.pISTField
        End Get
        Set
            Me.pISTField = value
        End Set
    End Property
    
    Public Property PP() As String
        Get
            Return Me.ppField
        End Get
        Set
            Me.ppField = value
        End Set
    End Property
    
    Public Property PPK() As String
        Get
            Return Me.pPKField
        End Get
        Set
            Me.pPKField = value
        End Set
    End Property
    
    Public Property DateIntInfoListInfo() As DateIntInfo()
        Get
            Return Me.dateIntInfoListInfoField
        End Get
        Set
            Me.dateIntInfoListInfoField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The detail object is returned by reference, so changing its row array through this property
    ''' also changes the LifeCycleData that holds it.
    ''' </summary>
    Public Property LCDDetailsInfo() As LifeCycleDataDetailInformation
        Get
            Return Me.lCDDetailsInfoField
        End Get
        Set
            Me.lCDDetailsInfoField = value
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
Partial Public Class LifeCycleDataInformation
    Inherits Object
    
    ''' <summary>
    ''' LifeCycleDataInformation wraps one LifeCycleData. A Nothing value leaves the wrapper element
    ''' with no children.
    ''' </summary>
    Private sponserLifeCycleDataField As LifeCycleData
    
    Public Property SponserLifeCycleData() As LifeCycleData
        Get
            Return Me.sponserLifeCycleDataField
        End Get
        Set
            Me.sponserLifeCycleDataField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Partial Public Class AreaReport
    Inherits Object
    
    ''' <summary>
    ''' AreaReport pairs an area name with an Integer count. The count defaults to 0 and is always
    ''' written, so an unset count reads back as 0.
    ''' </summary>
    Private areaNameField As String
    
    Private areaCountField As Integer
    
    Public Property AreaName() As String
        Get
            Return Me.areaNameField
        End Get
        Set
            Me.areaNameField = value
        End Set
    End Property
    
    Public Property AreaCount() As Integer
        Get
            Return Me.areaCountField
        End Get
        Set
            Me.areaCountField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Partial Public Class AreaReportInformation
    Inherits Object
    
    ''' <summary>
    ''' AreaReportInformation wraps one AreaReport. It is the element type used in
    ''' AdminAreaInspReport's array.
    ''' </summary>
    Private sponserAreaReportField As AreaReport
    
    Public Property SponserAreaReport() As AreaReport
        Get
            Return Me.sponserAreaReportField
        End Get
        Set
            Me.sponserAreaReportField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Partial Public Class AdminAreaInspReport
    Inherits Object
    
    ''' <summary>
    ''' AdminAreaInspReport holds a Long inspection identifier and name, an array of wrapped area
    ''' reports, and a separate Integer count.
    ''' </summary>
    Private inspIDField As Long
    
    Private inspNameField As String
    
    ''' <summary>
    ''' With three areas, for example, this serializes as an AreaReportInfo element holding three
    ''' AreaReportInformation children, each with a SponserAreaReport child.
    ''' </summary>
    Private areaReportInfoField() As AreaReportInformation
    
    ''' <summary>
    ''' NoOfTracefields is not derived from the area array. Three area entries with a value of 5 are
    ''' stored exactly as given.
    ''' </summary>
    Private noOfTracefieldsField As Integer
    
    Public Property InspID() As Long
        Get
            Return Me.inspIDField
        End Get
        Set
            Me.inspIDField = value
        End Set
    End Property
    
    Public Property InspName() As String
        Get
            Return Me.inspNameField
        End Get
        Set
            Me.inspNameField = value
        End Set
    End Property
    
    Public Property AreaReportInfo() As AreaReportInformation()
        Get
            Return Me.areaReportInfoField
        End Get
        Set
            Me.areaReportInfoField = value
        End Set
    End Property
    
    Public Property NoOfTracefields() As Integer
        Get
            Return Me.noOfTracefieldsField
        End Get
        Set
            Me.noOfTracefieldsField = value
        End Set
    End Property
End Class
