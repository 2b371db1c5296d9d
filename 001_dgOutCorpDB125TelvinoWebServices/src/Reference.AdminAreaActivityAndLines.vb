' Defines data classes that XmlSerializer maps to and from XML in one fixed namespace, for the XML
' web-service messages these imports support. Each class keeps private backing fields behind
' public read/write properties that have no logic, so every value passes through unchanged in both
' directions. Several *Information classes only wrap one record in a single property, which adds
' one level of XML nesting. Report and list classes hold arrays of those wrappers, giving chains
' such as AdminAreaReport to AdminAreaPartInformation to AdminAreaPartReport to
' AdminAreaInspReportInformation. No method calls another and no call order is needed; all state
' lives in each instance's own fields.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
 System.SerializableAttribute()>  _
Public Class AdminAreaInspReportInformation

    ''' <summary>
    ''' Holds the one wrapped record. If it is Nothing, no SponserAdminAreaInspReport element is
    ''' written. Reading XML that lacks that child also leaves it Nothing, so code walking InspList
    ''' entries must check it before use.
    ''' </summary>
    Private sponserAdminAreaInspReportField As AdminAreaInspReport

    '''<remarks/>
    Public Property SponserAdminAreaInspReport() As AdminAreaInspReport
        Get
            ' Returns the stored reference itself, not a copy. Changes made through the returned
            ' object show up in this wrapper and in anything serialized from it later.
            Return Me.sponserAdminAreaInspReportField
        End Get
        Set
            ' Accepts any value, Nothing included, with no check. XmlSerializer calls this same
            ' setter while reading XML, so any logic added here would also run during
            ' deserialization.
            Me.sponserAdminAreaInspReportField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
 System.SerializableAttribute()>  _
Public Class AdminAreaPartReport

    ''' <summary>
    ''' XmlSerializer writes value-type members such as this Long on every serialization, so a part
    ''' with no ID set goes out as 0. An incoming message that lacks the element also leaves 0, and
    ''' the two cases cannot be told apart. The class carries SerializableAttribute, so runtime
    ''' formatters store private fields by name. Renaming this field changes that form, even though
    ''' the XML, which uses property names, stays the same.
    ''' </summary>
    Private partIDField As Long

    ''' <summary>
    ''' Nothing writes no PartName element at all. An empty string writes an empty element, which
    ''' reads back as an empty string rather than Nothing.
    ''' </summary>
    Private partNameField As String

    ''' <summary>
    ''' Holds an array of wrappers, not of bare records. With one entry the XML nests as InspList,
    ''' then AdminAreaInspReportInformation, then SponserAdminAreaInspReport. A Nothing array writes
    ''' no InspList element and stays Nothing when such a message is read. A zero-length array
    ''' writes an empty InspList element. Callers that loop over it should handle both cases.
    ''' </summary>
    Private inspListField() As AdminAreaInspReportInformation

    '''<remarks/>
    Public Property PartID() As Long
        Get
            ' Long holds the full 64-bit range. An incoming text that does not parse as a 64-bit
            ' integer makes XmlSerializer throw instead of storing a value.
            Return Me.partIDField
        End Get
        Set
            ' There is no range or sign check, so 0 and negative IDs are stored exactly as given.
            Me.partIDField = value
        End Set
    End Property

    '''<remarks/>
    Public Property PartName() As String
        Get
            Return Me.partNameField
        End Get
        Set
            Me.partNameField = value
        End Set
    End Property

    '''<remarks/>
    Public Property InspList() As AdminAreaInspReportInformation()
        Get
            ' Hands back the live array. Assigning an element through it edits this report in
            ' place; replacing the whole list needs the setter.
            Return Me.inspListField
        End Get
        Set
            ' Stores the caller's array reference. Nothing copies it, so later changes the caller
            ' makes to that array are seen here too.
            Me.inspListField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
 System.SerializableAttribute()>  _
Public Class AdminAreaPartInformation

    ''' <summary>
    ''' Single-member wrapper that puts one AdminAreaPartReport under a SponserAdminAreaPartReport
    ''' element. It is the element type of AdminAreaReport.PartReportInfo, so each part entry there
    ''' is reached through this property, which may be Nothing.
    ''' </summary>
    Private sponserAdminAreaPartReportField As AdminAreaPartReport

    '''<remarks/>
    Public Property SponserAdminAreaPartReport() As AdminAreaPartReport
        Get
            Return Me.sponserAdminAreaPartReportField
        End Get
        Set
            Me.sponserAdminAreaPartReportField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
 System.SerializableAttribute()>  _
Public Class AdminAreaReport

    ''' <summary>
    ''' Top of the admin-area chain: a report ID and a DsID/DsName pair sit beside an array of part
    ''' wrappers. Each wrapper holds a part report, which in turn holds its own array of
    ''' AdminAreaInspReport wrappers. For example, one part with two entries in its InspList gives a
    ''' PartReportInfo element with one child, and that child's InspList has two children.
    ''' </summary>
    Private adminAreaReportIDField As Long

    ''' <summary>
    ''' DsID and DsName are independent fields. Nothing here keeps them consistent, so setting one
    ''' does not update the other.
    ''' </summary>
    Private dsIDField As Long

    Private dsNameField As String

    ''' <summary>
    ''' Follows the same array rules as InspList. Nothing means no PartReportInfo element and a
    ''' Nothing value after reading; an empty array yields an empty element.
    ''' </summary>
    Private partReportInfoField() As AdminAreaPartInformation

    '''<remarks/>
    Public Property AdminAreaReportID() As Long
        Get
            Return Me.adminAreaReportIDField
        End Get
        Set
            ' Stored as given. Like every Long ID here, a missing element on input leaves 0.
            Me.adminAreaReportIDField = value
        End Set
    End Property

    '''<remarks/>
    Public Property DsID() As Long
        Get
            Return Me.dsIDField
        End Get
        Set
            Me.dsIDField = value
        End Set
    End Property

    '''<remarks/>
    Public Property DsName() As String
        Get
            Return Me.dsNameField
        End Get
        Set
            Me.dsNameField = value
        End Set
    End Property

    '''<remarks/>
    Public Property PartReportInfo() As AdminAreaPartInformation()
        Get
            ' Returns the live array, so per-part edits made by a caller through it land directly
            ' in this report.
            Return Me.partReportInfoField
        End Get
        Set
            Me.partReportInfoField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
 System.SerializableAttribute()>  _
Public Class AdminAreaReportInformation

    ''' <summary>
    ''' Wraps one AdminAreaReport under a SponserAdminAreaReport element. The same Nothing rules
    ''' apply as for the other single-member wrappers.
    ''' </summary>
    Private sponserAdminAreaReportField As AdminAreaReport

    '''<remarks/>
    Public Property SponserAdminAreaReport() As AdminAreaReport
        Get
            Return Me.sponserAdminAreaReportField
        End Get
        Set
            Me.sponserAdminAreaReportField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
 System.SerializableAttribute()>  _
Public Class DailyUserInformation

    ''' <summary>
    ''' Per-user summary: identity fields sit beside an array of ActivityUserInformation wrappers,
    ''' each holding one ActivityUser. The UserID, UserLoginID and UserName here are separate values
    ''' from the WebUser fields inside each ActivityUser; nothing links or checks them against each
    ''' other.
    ''' </summary>
    Private userIDField As Long

    Private userLoginIDField As String

    Private userNameField As String

    ''' <summary>
    ''' Plain text with no logic attached. This class neither sets nor reads it, so whether a record
    ''' carries an error depends only on whoever fills the field.
    ''' </summary>
    Private errorMessageField As String

    ''' <summary>
    ''' The property name is singular but it holds an array. In XML it becomes a SponserActivityUser
    ''' element that wraps one ActivityUserInformation element per entry. Each of those again
    ''' contains a SponserActivityUser element, this time holding a single ActivityUser.
    ''' </summary>
    Private sponserActivityUserField() As ActivityUserInformation

    '''<remarks/>
    Public Property UserID() As Long
        Get
            Return Me.userIDField
        End Get
        Set
            Me.userIDField = value
        End Set
    End Property

    '''<remarks/>
    Public Property UserLoginID() As String
        Get
            Return Me.userLoginIDField
        End Get
        Set
            Me.userLoginIDField = value
        End Set
    End Property

    '''<remarks/>
    Public Property UserName() As String
        Get
            Return Me.userNameField
        End Get
        Set
            Me.userNameField = value
        End Set
    End Property

    '''<remarks/>
    Public Property ErrorMessage() As String
        Get
            Return Me.errorMessageField
        End Get
        Set
            Me.errorMessageField = value
        End Set
    End Property

    '''<remarks/>
    Public Property SponserActivityUser() As ActivityUserInformation()
        Get
            ' Returns the array itself. A Nothing result and a zero-length result mean different
            ' things on the wire: the first writes no element, the second writes an empty one.
            Return Me.sponserActivityUserField
        End Get
        Set
            Me.sponserActivityUserField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
 System.SerializableAttribute()>  _
Public Class ActivityUserInformation

    ''' <summary>
    ''' Has the same name as the array property one level up but is typed as a single ActivityUser.
    ''' The two are told apart only by the type that contains them.
    ''' </summary>
    Private sponserActivityUserField As ActivityUser

    '''<remarks/>
    Public Property SponserActivityUser() As ActivityUser
        Get
            Return Me.sponserActivityUserField
        End Get
        Set
            Me.sponserActivityUserField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
 System.SerializableAttribute()>  _
Public Class ActivityUser

    ''' <summary>
    ''' Flat record of one activity. It carries the acting web user's ID, name, login and email, the
    ''' activity type and time, the machine, numeric status and level codes, and several free-text
    ''' fields. No member reads or derives from another.
    ''' </summary>
    Private activityIDField As Long

    Private webUserIDField As Long

    Private webUserNameField As String

    Private webUserLoginIDField As String

    Private activityTypeField As String

    ''' <summary>
    ''' XmlSerializer writes this Date as an xs:dateTime whose offset depends on its Kind. Local
    ''' time gets the machine's offset, UTC gets Z, and unspecified gets none. An unset value still
    ''' goes out, as 0001-01-01T00:00:00, rather than being left out.
    ''' </summary>
    Private activityDateTimeField As Date

    Private loginMachineField As String

    ''' <summary>
    ''' An Integer code with no enumeration behind it here. Any 32-bit value is accepted, and 0 is
    ''' also what a missing element leaves, so 0 cannot serve as a distinct meaning.
    ''' </summary>
    Private activityStatusField As Integer

    Private activityStringField As String

    ''' <summary>
    ''' Same rules as ActivityStatus: any 32-bit value is accepted, and input beyond the Integer
    ''' range makes deserialization throw.
    ''' </summary>
    Private activityLevelField As Integer

    Private descriptionField As String

    Private errorMessageField As String

    ''' <summary>
    ''' Opaque text to this class; nothing here parses or checks it.
    ''' </summary>
    Private keyStringField As String

    ''' <summary>
    ''' Stored as given, with no format check.
    ''' </summary>
    Private userEmailField As String

    '''<remarks/>
    Public Property ActivityID() As Long
        Get
            Return Me.activityIDField
        End Get
        Set
            Me.activityIDField = value
        End Set
    End Property

    '''<remarks/>
    Public Property WebUserID() As Long
        Get
            Return Me.webUserIDField
        End Get
        Set
            Me.webUserIDField = value
        End Set
    End Property

    '''<remarks/>
    Public Property WebUserName() As String
        Get
            Return Me.webUserNameField
        End Get
        Set
            Me.webUserNameField = value
        End Set
    End Property

    '''<remarks/>
    Public Property WebUserLoginID() As String
        Get
            Return Me.webUserLoginIDField
        End Get
        Set
            Me.webUserLoginIDField = value
        End Set
    End Property

    '''<remarks/>
    Public Property ActivityType() As String
        Get
            Return Me.activityTypeField
        End Get
        Set
            Me.activityTypeField = value
        End Set
    End Property

    '''<remarks/>
    Public Property ActivityDateTime() As Date
        Get
            Return Me.activityDateTimeField
        End Get
        Set
            ' No conversion between time zones happens here; the stored Kind travels with the
            ' value into the XML offset.
            Me.activityDateTimeField = value
        End Set
    End Property

    '''<remarks/>
    Public Property LoginMachine() As String
        Get
            Return Me.loginMachineField
        End Get
        Set
            Me.loginMachineField = value
        End Set
    End Property

    '''<remarks/>
    Public Property ActivityStatus() As Integer
        Get
            Return Me.activityStatusField
        End Get
        Set
            Me.activityStatusField = value
        End Set
    End Property

    '''<remarks/>
    Public Property ActivityString() As String
        Get
            Return Me.activityStringField
        End Get
        Set
            Me.activityStringField = value
        End Set
    End Property

    '''<remarks/>
    Public Property ActivityLevel() As Integer
        Get
            Return Me.activityLevelField
        End Get
        Set
            Me.activityLevelField = value
        End Set
    End Property

    '''<remarks/>
    Public Property Description() As String
        Get
            Return Me.descriptionField
        End Get
        Set
            Me.descriptionField = value
        End Set
    End Property

    '''<remarks/>
    Public Property ErrorMessage() As String
        Get
            Return Me.errorMessageField
        End Get
        Set
            Me.errorMessageField = value
        End Set
    End Property

    '''<remarks/>
    Public Property KeyString() As String
        Get
            Return Me.keyStringField
        End Get
        Set
            Me.keyStringField = value
        End Set
    End Property

    '''<remarks/>
    Public Property UserEmail() As String
        Get
            Return Me.userEmailField
        End Get
        Set
            Me.userEmailField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
 System.SerializableAttribute()>  _
Public Class DailyUserActivityInformation

    ''' <summary>
    ''' Wraps one DailyUserInformation. A full chain reads DailyUserActivityInformation,
    ''' DailySponserActivityUser, DailyUserInformation, the SponserActivityUser array,
    ''' ActivityUserInformation, SponserActivityUser, ActivityUser. Any link may be Nothing and
    ''' should be checked while walking it.
    ''' </summary>
    Private dailySponserActivityUserField As DailyUserInformation

    '''<remarks/>
    Public Property DailySponserActivityUser() As DailyUserInformation
        Get
            Return Me.dailySponserActivityUserField
        End Get
        Set
            Me.dailySponserActivityUserField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
 System.SerializableAttribute()>  _
Public Class EmailActivity

    ''' <summary>
    ''' Record of one e-mail send: module, sender name and address, receivers, subject, dispatch
    ''' status, date and error text. DispatchStatus is a String, unlike the Integer status codes in
    ''' other classes, so any test on it is a string comparison.
    ''' </summary>
    Private emailActivityIDField As Long

    Private activityModuleField As String

    Private senderNameField As String

    Private senderEmailIDField As String

    ''' <summary>
    ''' Held as one String, not an array, so any list of addresses travels as a single text value
    ''' that this class never splits.
    ''' </summary>
    Private receiverEmailsField As String

    Private activitySubjectField As String

    Private dispatchStatusField As String

    ''' <summary>
    ''' When unset, this holds Date.MinValue and is still serialized, so a caller cannot tell an
    ''' unset date from that value.
    ''' </summary>
    Private activityDateField As Date

    Private errorMessageField As String

    '''<remarks/>
    Public Property EmailActivityID() As Long
        Get
            Return Me.emailActivityIDField
        End Get
        Set
            Me.emailActivityIDField = value
        End Set
    End Property

    '''<remarks/>
    Public Property ActivityModule() As String
        Get
            Return Me.activityModuleField
        End Get
        Set
            Me.activityModuleField = value
        End Set
    End Property

    '''<remarks/>
    Public Property SenderName() As String
        Get
            Return Me.senderNameField
        End Get
        Set
            Me.senderNameField = value
        End Set
    End Property

    '''<remarks/>
    Public Property SenderEmailID() As String
        Get
            Return Me.senderEmailIDField
        End Get
        Set
            Me.senderEmailIDField = value
        End Set
    End Property

    '''<remarks/>
    Public Property ReceiverEmails() As String
        Get
            Return Me.receiverEmailsField
        End Get
        Set
            Me.receiverEmailsField = value
        End Set
    End Property

    '''<remarks/>
    Public Property ActivitySubject() As String
        Get
            Return Me.activitySubjectField
        End Get
        Set
            Me.activitySubjectField = value
        End Set
    End Property

    '''<remarks/>
    Public Property DispatchStatus() As String
        Get
            Return Me.dispatchStatusField
        End Get
        Set
            ' Accepts any text. Case and spelling are kept exactly, which matters to string
            ' comparisons made on it.
            Me.dispatchStatusField = value
        End Set
    End Property

    '''<remarks/>
    Public Property ActivityDate() As Date
        Get
            Return Me.activityDateField
        End Get
        Set
            Me.activityDateField = value
        End Set
    End Property

    '''<remarks/>
    Public Property ErrorMessage() As String
        Get
            Return Me.errorMessageField
        End Get
        Set
            Me.errorMessageField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
 System.SerializableAttribute()>  _
Public Class EmailActivityInformation

    ''' <summary>
    ''' Single-member wrapper that puts one EmailActivity under a SponserEmailActivity element; the
    ''' wrapped value may be Nothing.
    ''' </summary>
    Private sponserEmailActivityField As EmailActivity

    '''<remarks/>
    Public Property SponserEmailActivity() As EmailActivity
        Get
            Return Me.sponserEmailActivityField
        End Get
        Set
            Me.sponserEmailActivityField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
 System.SerializableAttribute()>  _
Public Class ResolutionType

    ''' <summary>
    ''' The ID is Integer, not Long as in most other records here. Incoming values above
    ''' 2,147,483,647 therefore make deserialization fail rather than being stored.
    ''' </summary>
    Private resTypeIDField As Integer

    Private resTypeNameField As String

    ''' <summary>
    ''' Property and element are spelled ResTypeDesctiption. The XML element name comes from the
    ''' property name, so correcting the spelling would stop this class matching messages that use
    ''' the current name.
    ''' </summary>
    Private resTypeDesctiptionField As String

    Private resTypeLevelField As Integer

    Private resTypeStatusField As Integer

    ''' <summary>
    ''' Same Date rules as elsewhere: always written, MinValue when unset, and the offset follows
    ''' the value's Kind.
    ''' </summary>
    Private resTypeRecDateTimeField As Date

    Private errorMessageField As String

    '''<remarks/>
    Public Property ResTypeID() As Integer
        Get
            Return Me.resTypeIDField
        End Get
        Set
            Me.resTypeIDField = value
        End Set
    End Property

    '''<remarks/>
    Public Property ResTypeName() As String
        Get
            Return Me.resTypeNameField
        End Get
        Set
            Me.resTypeNameField = value
        End Set
    End Property

    '''<remarks/>
    Public Property ResTypeDesctiption() As String
        Get
            Return Me.resTypeDesctiptionField
        End Get
        Set
            Me.resTypeDesctiptionField = value
        End Set
    End Property

    '''<remarks/>
    Public Property ResTypeLevel() As Integer
        Get
            Return Me.resTypeLevelField
        End Get
        Set
            Me.resTypeLevelField = value
        End Set
    End Property

    '''<remarks/>
    Public Property ResTypeStatus() As Integer
        Get
            Return Me.resTypeStatusField
        End Get
        Set
            Me.resTypeStatusField = value
        End Set
    End Property

    '''<remarks/>
    Public Property ResTypeRecDateTime() As Date
        Get
            Return Me.resTypeRecDateTimeField
        End Get
        Set
            Me.resTypeRecDateTimeField = value
        End Set
    End Property

    '''<remarks/>
    Public Property ErrorMessage() As String
        Get
            Return Me.errorMessageField
        End Get
        Set
            ' No logic reads this; setting it has no effect on the other fields.
            Me.errorMessageField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
 System.SerializableAttribute()>  _
Public Class ResolutionTypeInformation

    ''' <summary>
    ''' Wraps one ResolutionType under a SponserResolutionType element; the wrapped value may be
    ''' Nothing.
    ''' </summary>
    Private sponserResolutionTypeField As ResolutionType

    '''<remarks/>
    Public Property SponserResolutionType() As ResolutionType
        Get
            Return Me.sponserResolutionTypeField
        End Get
        Set
            Me.sponserResolutionTypeField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
 System.SerializableAttribute()>  _
Public Class MachineShopReportType

    ''' <summary>
    ''' Has the same shape as ResolutionType with a title added: an Integer ID, a name, a
    ''' description, a title, a record time, status and level. Element names keep the capitalisation
    ''' of the properties, for example MSRepID, so renaming or recasing a property changes the XML
    ''' it reads and writes.
    ''' </summary>
    Private mSRepIDField As Integer

    Private mSRepNameField As String

    Private mSRepDescriptionField As String

    Private mSRepTitleField As String

    ''' <summary>
    ''' The field is named RecordDateTime here instead of following the MSRep prefix. The element
    ''' name is RecordDateTime, and it has the usual Date default of MinValue.
    ''' </summary>
    Private recordDateTimeField As Date

    Private mSRepStatusField As Integer

    Private mSRepLevelField As Integer

    Private errorMessageField As String

    '''<remarks/>
    Public Property MSRepID() As Integer
        Get
            Return Me.mSRepIDField
        End Get
        Set
            Me.mSRepIDField = value
        End Set
    End Property

    '''<remarks/>
    Public Property MSRepName() As String
        Get
            Return Me.mSRepNameField
        End Get
        Set
            Me.mSRepNameField = value
        End Set
    End Property

    '''<remarks/>
    Public Property MSRepDescription() As String
        Get
            Return Me.mSRepDescriptionField
        End Get
        Set
            Me.mSRepDescriptionField = value
        End Set
    End Property

    '''<remarks/>
    Public Property MSRepTitle() As String
        Get
            Return Me.mSRepTitleField
        End Get
        Set
            Me.mSRepTitleField = value
        End Set
    End Property

    '''<remarks/>
    Public Property RecordDateTime() As Date
        Get
            Return Me.recordDateTimeField
        End Get
        Set
            Me.recordDateTimeField = value
        End Set
    End Property

    '''<remarks/>
    Public Property MSRepStatus() As Integer
        Get
            Return Me.mSRepStatusField
        End Get
        Set
            Me.mSRepStatusField = value
        End Set
    End Property

    '''<remarks/>
    Public Property MSRepLevel() As Integer
        Get
            Return Me.mSRepLevelField
        End Get
        Set
            Me.mSRepLevelField = value
        End Set
    End Property

    '''<remarks/>
    Public Property ErrorMessage() As String
        Get
            Return Me.errorMessageField
        End Get
        Set
            Me.errorMessageField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
 System.SerializableAttribute()>  _
Public Class MShopReportTypeInformation

    ''' <summary>
    ''' The wrapper's class name is abbreviated differently from its property,
    ''' SponserMachineShopReportType. The child element takes the property name, so only that name
    ''' has to match incoming XML at this level.
    ''' </summary>
    Private sponserMachineShopReportTypeField As MachineShopReportType

    '''<remarks/>
    Public Property SponserMachineShopReportType() As MachineShopReportType
        Get
            Return Me.sponserMachineShopReportTypeField
        End Get
        Set
            Me.sponserMachineShopReportTypeField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
 System.SerializableAttribute()>  _
Public Class Line

    ''' <summary>
    ''' Line record. It combines the line's own ID, name, type, description, location and image text
    ''' with an Integer status, the building and state it belongs to (each as an ID plus a name),
    ''' and a machine count.
    ''' </summary>
    Private lineIdField As Long

    Private lineNameField As String

    Private lineTypeField As String

    Private lineDescField As String

    Private lineLocationField As String

    ''' <summary>
    ''' The image is held as a String, not as bytes, so whatever form it takes travels as text with
    ''' no encoding applied here.
    ''' </summary>
    Private lineImageField As String

    Private statusField As Integer

    Private buildingIdField As Long

    Private errorMessageField As String

    ''' <summary>
    ''' StateId and StateName, like BuildingId and BuildingName, are stored separately. Nothing
    ''' checks that a name matches its ID.
    ''' </summary>
    Private stateIdField As Long

    Private buildingNameField As String

    Private stateNameField As String

    ''' <summary>
    ''' A separate Integer. Nothing ties it to the length of LineInformation.MachineList, so the two
    ''' can differ.
    ''' </summary>
    Private noOfMachinesField As Integer

    '''<remarks/>
    Public Property LineId() As Long
        Get
            Return Me.lineIdField
        End Get
        Set
            Me.lineIdField = value
        End Set
    End Property

    '''<remarks/>
    Public Property LineName() As String
        Get
            Return Me.lineNameField
        End Get
        Set
            Me.lineNameField = value
        End Set
    End Property

    '''<remarks/>
    Public Property LineType() As String
        Get
            Return Me.lineTypeField
        End Get
        Set
            Me.lineTypeField = value
        End Set
    End Property

    '''<remarks/>
    Public Property LineDesc() As String
        Get
            Return Me.lineDescField
        End Get
        Set
            Me.lineDescField = value
        End Set
    End Property

    '''<remarks/>
    Public Property LineLocation() As String
        Get
            Return Me.lineLocationField
        End Get
        Set
            Me.lineLocationField = value
        End Set
    End Property

    '''<remarks/>
    Public Property LineImage() As String
        Get
            Return Me.lineImageField
        End Get
        Set
            Me.lineImageField = value
        End Set
    End Property

    '''<remarks/>
    Public Property Status() As Integer
        Get
            Return Me.statusField
        End Get
        Set
            Me.statusField = value
        End Set
    End Property

    '''<remarks/>
    Public Property BuildingId() As Long
        Get
            Return Me.buildingIdField
        End Get
        Set
            Me.buildingIdField = value
        End Set
    End Property

    '''<remarks/>
    Public Property ErrorMessage() As String
        Get
            Return Me.errorMessageField
        End Get
        Set
            Me.errorMessageField = value
        End Set
    End Property

    '''<remarks/>
    Public Property StateId() As Long
        Get
            Return Me.stateIdField
        End Get
        Set
            Me.stateIdField = value
        End Set
    End Property

    '''<remarks/>
    Public Property BuildingName() As String
        Get
            Return Me.buildingNameField
        End Get
        Set
            Me.buildingNameField = value
        End Set
    End Property

    '''<remarks/>
    Public Property StateName() As String
        Get
            Return Me.stateNameField
        End Get
        Set
            Me.stateNameField = value
        End Set
    End Property

    '''<remarks/>
    Public Property NoOfMachines() As Integer
        Get
            Return Me.noOfMachinesField
        End Get
        Set
            Me.noOfMachinesField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
 System.SerializableAttribute()>  _
Public Class LineInformation

    ''' <summary>
    ''' Unlike the single-member wrappers, this one carries two members: the Line and its Machine
    ''' array. For example, a line with three machines gives a SponserLine element followed by a
    ''' MachineList element containing three Machine elements.
    ''' </summary>
    Private sponserLineField As Line

    ''' <summary>
    ''' Nothing writes no MachineList element and stays Nothing when read back; an empty array
    ''' writes an empty MachineList. Code that counts machines should treat both as zero.
    ''' </summary>
    Private machineListField() As Machine

    '''<remarks/>
    Public Property SponserLine() As Line
        Get
            Return Me.sponserLineField
        End Get
        Set
            Me.sponserLineField = value
        End Set
    End Property

    '''<remarks/>
    Public Property MachineList() As Machine()
        Get
            Return Me.machineListField
        End Get
        Set
            Me.machineListField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
 System.SerializableAttribute()>  _
Public Class HLCStatistics

    ''' <summary>
    ''' Flat statistics row. It has ID-and-name pairs for data source, part number, device, data set
    ''' and AP, plus a date. Then come five numbered Integer slots in each group CP, CPK, PP, PPK,
    ''' STD6, DEV and RANGE, followed by single Integer counts, a status, a use level, a text value
    ''' and error text.
    ''' </summary>
    Private hLCStatisticsIDField As Long

    Private hLCDateField As Date

    Private dataSourceIDField As Long

    Private dataSourceNameField As String

    Private partNumberIDField As Long

    Private partNumberNameField As String

    Private deviceIDField As Long

    Private deviceNameField As String

    Private dataSetIDField As Long

    Private dataSetNameField As String

    ''' <summary>
    ''' Every numbered slot is Integer, so only whole numbers fit. An XML value with a fractional
    ''' part, such as 1.33, makes XmlSerializer throw rather than round.
    ''' </summary>
    Private hLCCP1Field As Integer

    Private hLCCP2Field As Integer

    Private hLCCP3Field As Integer

    Private hLCCP4Field As Integer

    Private hLCCP5Field As Integer

    Private hLCCPK1Field As Integer

    Private hLCCPK2Field As Integer

    Private hLCCPK3Field As Integer

    Private hLCCPK4Field As Integer

    Private hLCCPK5Field As Integer

    Private hLCPP1Field As Integer

    Private hLCPP2Field As Integer

    Private hLCPP3Field As Integer

    Private hLCPP4Field As Integer

    Private hLCPP5Field As Integer

    Private hLCPPK1Field As Integer

    Private hLCPPK2Field As Integer

    Private hLCPPK3Field As Integer

    Private hLCPPK4Field As Integer

    Private hLCPPK5Field As Integer

    ''' <summary>
    ''' The STD6 group follows the same five-slot pattern. Slot n in one group is not linked by any
    ''' code to slot n in another.
    ''' </summary>
    Private hLCSTD61Field As Integer

    Private hLCSTD62Field As Integer

    Private hLCSTD63Field As Integer

    Private hLCSTD64Field As Integer

    Private hLCSTD65Field As Integer

    Private hLCDEV1Field As Integer

    Private hLCDEV2Field As Integer

    Private hLCDEV3Field As Integer

    Private hLCDEV4Field As Integer

    Private hLCDEV5Field As Integer

    ''' <summary>
    ''' The RANGE slots are plain Integers; nothing here computes them from other fields.
    ''' </summary>
    Private hLCRANGE1Field As Integer

    Private hLCRANGE2Field As Integer

    Private hLCRANGE3Field As Integer

    Private hLCRANGE4Field As Integer

    Private hLCRANGE5Field As Integer

    ''' <summary>
    ''' HLCVALUES and HLCNOVALUES are independent counts; no code checks one against the other or
    ''' against HLCFEATURES.
    ''' </summary>
    Private hLCVALUESField As Integer

    Private hLCNOVALUESField As Integer

    Private hLCFEATURESField As Integer

    Private hLCINSPECField As Integer

    Private hLCSTATUSField As Integer

    Private aPIDField As Long

    Private aPNameField As String

    Private uSELEVELField As Integer

    ''' <summary>
    ''' PISTVALUE is the only String measure in this row. Unlike the Integer slots, it can hold any
    ''' text, including fractional numbers, with no parsing here.
    ''' </summary>
    Private pISTVALUEField As String

    Private errorMessageField As String

    '''<remarks/>
    Public Property HLCStatisticsID() As Long
        Get
            Return Me.hLCStatisticsIDField
        End Get
        Set
            Me.hLCStatisticsIDField = value
        End Set
    End Property

    '''<remarks/>
    Public Property HLCDate() As Date
        Get
            ' Returns the stored Date unchanged. When unset, it is Date.MinValue, which is also
            ' what gets serialized.
            Return Me.hLCDateField
        End Get
        Set
            Me.hLCDateField = value
        End Set
    End Property

    '''<remarks/>
    Public Property DataSourceID() As Long
        Get
            Return Me.dataSourceIDField
        End Get
        Set
            Me.dataSourceIDField = value
        End Set
    End Property

    '''<remarks/>
    Public Property DataSourceName() As String
        Get
            Return Me.dataSourceNameField
        End Get
        Set
            Me.dataSourceNameField = value
        End Set
    End Property

    '''<remarks/>
    Public Property PartNumberID() As Long
        Get
            Return Me.partNumberIDField
        End Get
        Set
            Me.partNumberIDField = value
        End Set
    End Property

    '''<remarks/>
    Public Property PartNumberName() As String
        Get
            Return Me.partNumberNameField
        End Get
        Set
            Me.partNumberNameField = value
        End Set
    End Property

    '''<remarks/>
    Public Property DeviceID() As Long
        Get
            Return Me.deviceIDField
        End Get
        Set
            Me.deviceIDField = value
        End Set
    End Property

    '''<remarks/>
    Public Property DeviceName() As String
        Get
            Return Me.deviceNameField
        End Get
        Set
            Me.deviceNameField = value
        End Set
    End Property

    '''<remarks/>
    Public Property DataSetID() As Long
        Get
            Return Me.dataSetIDField
        End Get
        Set
            Me.dataSetIDField = value
        End Set
    End Property

    '''<remarks/>
    Public Property DataSetName() As String
        Get
            Return Me.dataSetNameField
        End Get
        Set
            Me.dataSetNameField = value
        End Set
    End Property

    '''<remarks/>
    Public Property HLCCP1() As Integer
        Get
            Return Me.hLCCP1Field
        End Get
        Set
            Me.hLCCP1Field = value
        End Set
    End Property

    '''<remarks/>
    Public Property HLCCP2() As Integer
        Get
            Return Me.hLCCP2Field
        End Get
        Set
            Me.hLCCP2Field = value
        End Set
    End Property

    '''<remarks/>
    Public Property HLCCP3() As Integer
        Get
            Return Me.hLCCP3Field
        End Get
        Set
            Me.hLCCP3Field = value
        End Set
    End Property

    '''<remarks/>
    Public Property HLCCP4() As Integer
        Get
            Return Me.hLCCP4Field
        End Get
        Set
            Me.hLCCP4Field = value
        End Set
    End Property

    '''<remarks/>
    Public Property HLCCP5() As Integer
        Get
            Return Me.hLCCP5Field
        End Get
        Set
            Me.hLCCP5Field = value
        End Set
    End Property

    '''<remarks/>
    Public Property HLCCPK1() As Integer
        Get
            Return Me.hLCCPK1Field
        End Get
        Set
            Me.hLCCPK1Field = value
        End Set
    End Property

    '''<remarks/>
    Public Property HLCCPK2() As Integer
        Get
            Return Me.hLCCPK2Field
        End Get
        Set
            Me.hLCCPK2Field = value
        End Set
    End Property

    '''<remarks/>
    Public Property HLCCPK3() As Integer
        Get
            Return Me.hLCCPK3Field
        End Get
        Set
            Me.hLCCPK3Field = value
        End Set
    End Property

    '''<remarks/>
    Public Property HLCCPK4() As Integer
        Get
            Return Me.hLCCPK4Field
        End Get
        Set
            Me.hLCCPK4Field = value
        End Set
    End Property

    '''<remarks/>
    Public Property HLCCPK5() As Integer
        Get
            Return Me.hLCCPK5Field
        End Get
        Set
            Me.hLCCPK5Field = value
        End Set
    End Property

    '''<remarks/>
    Public Property HLCPP1() As Integer
        Get
            Return Me.hLCPP1Field
        End Get
        Set
            Me.hLCPP1Field = value
        End Set
    End Property

    '''<remarks/>
    Public Property HLCPP2() As Integer
        Get
            Return Me.hLCPP2Field
        End Get
        Set
            Me.hLCPP2Field = value
        End Set
    End Property

    '''<remarks/>
    Public Property HLCPP3() As Integer
        Get
            Return Me.hLCPP3Field
        End Get
        Set
            Me.hLCPP3Field = value
        End Set
    End Property

    '''<remarks/>
    Public Property HLCPP4() As Integer
        Get
            Return Me.hLCPP4Field
        End Get
        Set
            Me.hLCPP4Field = value
        End Set
    End Property

    '''<remarks/>
    Public Property HLCPP5() As Integer
        Get
            Return Me.hLCPP5Field
        End Get
        Set
            Me.hLCPP5Field = value
        End Set
    End Property

    '''<remarks/>
    Public Property HLCPPK1() As Integer
        Get
            Return Me.hLCPPK1Field
        End Get
        Set
            Me.hLCPPK1Field = value
        End Set
    End Property

    '''<remarks/>
    Public Property HLCPPK2() As Integer
        Get
            Return Me.hLCPPK2Field
        End Get
        Set
            Me.hLCPPK2Field = value
        End Set
    End Property

    '''<remarks/>
    Public Property HLCPPK3() As Integer
        Get
            Return Me.hLCPPK3Field
        End Get
        Set
            Me.hLCPPK3Field = value
        End Set
    End Property

    '''<remarks/>
    Public Property HLCPPK4() As Integer
        Get
            Return Me.hLCPPK4Field
        End Get
        Set
            Me.hLCPPK4Field = value
        End Set
    End Property

    '''<remarks/>
    Public Property HLCPPK5() As Integer
        Get
            Return Me.hLCPPK5Field
        End Get
        Set
            Me.hLCPPK5Field = value
        End Set
    End Property

    '''<remarks/>
    Public Property HLCSTD61() As Integer
        Get
            Return Me.hLCSTD61Field
        End Get
        Set
            Me.hLCSTD61Field = value
        End Set
    End Property

    '''<remarks/>
    Public Property HLCSTD62() As Integer
        Get
            Return Me.hLCSTD62Field
        End Get
        Set
            Me.hLCSTD62Field = value
        End Set
    End Property

    '''<remarks/>
    Public Property HLCSTD63() As Integer
        Get
            Return Me.hLCSTD63Field
        End Get
        Set
            Me.hLCSTD63Field = value
        End Set
    End Property

    '''<remarks/>
    Public Property HLCSTD64() As Integer
        Get
            Return Me.hLCSTD64Field
        End Get
        Set
            Me.hLCSTD64Field = value
        End Set
    End Property

    '''<remarks/>
    Public Property HLCSTD65() As Integer
        Get
            Return Me.hLCSTD65Field
        End Get
        Set
            Me.hLCSTD65Field = value
        End Set
    End Property

    '''<remarks/>
    Public Property HLCDEV1() As Integer
        Get
            Return Me.hLCDEV1Field
        End Get
        Set
            Me.hLCDEV1Field = value
        End Set
    End Property

    '''<remarks/>
    Public Property HLCDEV2() As Integer
        Get
            Return Me.hLCDEV2Field
        End Get
        Set
            Me.hLCDEV2Field = value
        End Set
    End Property

    '''<remarks/>
    Public Property HLCDEV3() As Integer
        Get
            Return Me.hLCDEV3Field
        End Get
        Set
            Me.hLCDEV3Field = value
        End Set
    End Property

    '''<remarks/>
    Public Property HLCDEV4() As Integer
        Get
            Return Me.hLCDEV4Field
        End Get
        Set
            Me.hLCDEV4Field = value
        End Set
    End Property

    '''<remarks/>
    Public Property HLCDEV5() As Integer
        Get
            Return Me.hLCDEV5Field
        End Get
        Set
            Me.hLCDEV5Field = value
        End Set
    End Property

    '''<remarks/>
    Public Property HLCRANGE1() As Integer
        Get
            Return Me.hLCRANGE1Field
        End Get
        Set
            Me.hLCRANGE1Field = value
        End Set
    End Property

    '''<remarks/>
    Public Property HLCRANGE2() As Integer
        Get
            Return Me.hLCRANGE2Field
        End Get
        Set
            Me.hLCRANGE2Field = value
        End Set
    End Property

    '''<remarks/>
    Public Property HLCRANGE3() As Integer
        Get
            Return Me.hLCRANGE3Field
        End Get
        Set
            Me.hLCRANGE3Field = value
        End Set
    End Property

    '''<remarks/>
    Public Property HLCRANGE4() As Integer
        Get
            Return Me.hLCRANGE4Field
        End Get
        Set
            Me.hLCRANGE4Field = value
        End Set
    End Property

    '''<remarks/>
    Public Property HLCRANGE5() As Integer
        Get
            Return Me.hLCRANGE5Field
        End Get
        Set
            Me.hLCRANGE5Field = value
        End Set
    End Property

    '''<remarks/>
    Public Property HLCVALUES() As Integer
        Get
            Return Me.hLCVALUESField
        End Get
        Set
            Me.hLCVALUESField = value
        End Set
    End Property

    '''<remarks/>
    Public Property HLCNOVALUES() As Integer
        Get
            Return Me.hLCNOVALUESField
        End Get
        Set
            Me.hLCNOVALUESField = value
        End Set
    End Property

    '''<remarks/>
    Public Property HLCFEATURES() As Integer
        Get
            Return Me.hLCFEATURESField
        End Get
        Set
            Me.hLCFEATURESField = value
        End Set
    End Property

    '''<remarks/>
    Public Property HLCINSPEC() As Integer
        Get
            Return Me.hLCINSPECField
        End Get
        Set
            Me.hLCINSPECField = value
        End Set
    End Property

    '''<remarks/>
    Public Property HLCSTATUS() As Integer
        Get
            Return Me.hLCSTATUSField
        End Get
        Set
            Me.hLCSTATUSField = value
        End Set
    End Property

    '''<remarks/>
    Public Property APID() As Long
        Get
            ' APID is a Long, while the numbered slots are Integers, so it accepts the full 64-bit
            ' range.
            Return Me.aPIDField
        End Get
        Set
            Me.aPIDField = value
        End Set
    End Property

    '''<remarks/>
    Public Property APName() As String
        Get
            Return Me.aPNameField
        End Get
        Set
            Me.aPNameField = value
        End Set
    End Property

    '''<remarks/>
    Public Property USELEVEL() As Integer
        Get
            Return Me.uSELEVELField
        End Get
        Set
            Me.uSELEVELField = value
        End Set
    End Property

    '''<remarks/>
    Public Property PISTVALUE() As String
        Get
            Return Me.pISTVALUEField
        End Get
        Set
            Me.pISTVALUEField = value
        End Set
    End Property

    '''<remarks/>
    Public Property ErrorMessage() As String
        Get
            Return Me.errorMessageField
        End Get
        Set
            Me.errorMessageField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
 System.SerializableAttribute()>  _
Public Class HLCStatisticsInformation

    ''' <summary>
    ''' Wraps one HLCStatistics under a SponserHLCStatistics element; the wrapped value may be
    ''' Nothing.
    ''' </summary>
    Private sponserHLCStatisticsField As HLCStatistics

    '''<remarks/>
    Public Property SponserHLCStatistics() As HLCStatistics
        Get
            Return Me.sponserHLCStatisticsField
        End Get
        Set
            Me.sponserHLCStatisticsField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
 System.SerializableAttribute()>  _
Public Class WorkOrderSubmit

    ''' <summary>
    ''' Work-order row. It pairs a data set ID and name, an SS ID and name, a machine name and a
    ''' device name with two Date values, two text time fields and a Long Color value.
    ''' </summary>
    Private datasetIdField As Long

    Private datasetNameField As String

    ''' <summary>
    ''' Held as text, so no interval parsing or arithmetic happens here, and any format the sender
    ''' uses passes through.
    ''' </summary>
    Private intervalTimeField As String

    Private workOrderTimeField As Date

    ''' <summary>
    ''' ElaspedTime is held as text and spelled that way in the element name. Nothing here computes
    ''' it from WorkOrderTime or LastMeasTime, so it can disagree with them.
    ''' </summary>
    Private elaspedTimeField As String

    ''' <summary>
    ''' Both Date fields are always written. A row with no recorded measurement still carries
    ''' 0001-01-01T00:00:00 here.
    ''' </summary>
    Private lastMeasTimeField As Date

    Private machineNameField As String

    ''' <summary>
    ''' Stored as a plain Long with no conversion, so any 64-bit number is accepted.
    ''' </summary>
    Private colorField As Long

    Private ssIdField As Long

    Private ssNameField As String

    Private errorMessageField As String

    Private deviceNameField As String

    '''<remarks/>
    Public Property DatasetId() As Long
        Get
            Return Me.datasetIdField
        End Get
        Set
            Me.datasetIdField = value
        End Set
    End Property

    '''<remarks/>
    Public Property DatasetName() As String
        Get
            Return Me.datasetNameField
        End Get
        Set
            Me.datasetNameField = value
        End Set
    End Property

    '''<remarks/>
    Public Property IntervalTime() As String
        Get
            Return Me.intervalTimeField
        End Get
        Set
            Me.intervalTimeField = value
        End Set
    End Property

    '''<remarks/>
    Public Property WorkOrderTime() As Date
        Get
            Return Me.workOrderTimeField
        End Get
        Set
            Me.workOrderTimeField = value
        End Set
    End Property

    '''<remarks/>
    Public Property ElaspedTime() As String
        Get
            Return Me.elaspedTimeField
        End Get
        Set
            Me.elaspedTimeField = value
        End Set
    End Property

    '''<remarks/>
    Public Property LastMeasTime() As Date
        Get
            Return Me.lastMeasTimeField
        End Get
        Set
            Me.lastMeasTimeField = value
        End Set
    End Property

    '''<remarks/>
    Public Property MachineName() As String
        Get
            Return Me.machineNameField
        End Get
        Set
            Me.machineNameField = value
        End Set
    End Property

    '''<remarks/>
    Public Property Color() As Long
        Get
            Return Me.colorField
        End Get
        Set
            Me.colorField = value
        End Set
    End Property

    '''<remarks/>
    Public Property SsId() As Long
        Get
            Return Me.ssIdField
        End Get
        Set
            Me.ssIdField = value
        End Set
    End Property

    '''<remarks/>
    Public Property SsName() As String
        Get
            Return Me.ssNameField
        End Get
        Set
            Me.ssNameField = value
        End Set
    End Property

    '''<remarks/>
    Public Property ErrorMessage() As String
        Get
            Return Me.errorMessageField
        End Get
        Set
            Me.errorMessageField = value
        End Set
    End Property

    '''<remarks/>
    Public Property DeviceName() As String
        Get
            Return Me.deviceNameField
        End Get
        Set
            Me.deviceNameField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
 System.SerializableAttribute()>  _
Public Class WorkOrderSubmitInformation

    ''' <summary>
    ''' Wraps one WorkOrderSubmit under a SponserWorkOrderSubmit element; the wrapped value may be
    ''' Nothing and should be checked.
    ''' </summary>
    Private sponserWorkOrderSubmitField As WorkOrderSubmit

    '''<remarks/>
    Public Property SponserWorkOrderSubmit() As WorkOrderSubmit
        Get
            Return Me.sponserWorkOrderSubmitField
        End Get
        Set
            Me.sponserWorkOrderSubmitField = value
        End Set
    End Property
End Class
