' Declares plain data records and matching wrapper classes that are exchanged as XML with a web
' service. The records cover measurement and feature nominals, event types and events, error-log
' entries, station and data-set report rows, active user sessions, server groups, a login user and
' chart values. Each record keeps private backing fields behind get/set properties that only store
' and return, and XmlSerializer writes each public property as an element named after it, in
' declaration order, in the namespace set by XmlTypeAttribute. Every record class except
' TelvinoServerGroup has a companion ...Information class that holds one instance in a single
' Sponser... property, so a message can carry one record or none. All records but DCSUser expose
' an ErrorMessage string next to their data, and instances share no state and need no call order
' beyond setting properties before serialization.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' MeasureNominal describes one measurement's nominal: its IDs, name and type, the nominal value as
''' text, two pairs of Double limits, timestamps, a description and mean-shift details.
''' SerializableAttribute lets runtime serializers copy the private fields by name, so renaming a
''' field breaks data saved that way. XmlTypeAttribute places the type in the service namespace, and
''' elements arriving in another namespace are skipped as unknown, which leaves properties at their
''' defaults instead of raising an error.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class MeasureNominal
    
    ''' <summary>
    ''' Long IDs are value types, so XmlSerializer always writes them; an instance whose MeasID was
    ''' never set goes out as 0, which a receiver cannot tell apart from a real ID of 0.
    ''' </summary>
    Private measIDField As Long
    
    ''' <summary>
    ''' Has the same name and type as FeatureNominal.FeatureID, but nothing in these classes checks
    ''' that a measure's FeatureID refers to an existing feature.
    ''' </summary>
    Private featureIDField As Long
    
    ''' <summary>
    ''' String members start as Nothing, and XmlSerializer omits the element for Nothing; on
    ''' reading, an absent element leaves Nothing while an empty element yields an empty string, so
    ''' callers meet both.
    ''' </summary>
    Private measureNameField As String
    
    ''' <summary>
    ''' Free text; no set of allowed type values is enforced here, so any string round-trips
    ''' unchanged.
    ''' </summary>
    Private measureTypeField As String
    
    ''' <summary>
    ''' The nominal is a String while the limits below are Double, so it crosses the wire as text
    ''' and any numeric use needs an explicit parse by the caller.
    ''' </summary>
    Private measNominalField As String
    
    ''' <summary>
    ''' Like every Double here it defaults to 0.0 and is written even when unset; NaN and infinities
    ''' serialize as NaN, INF and -INF and are read back as the same values.
    ''' </summary>
    Private measureUSLField As Double
    
    ''' <summary>
    ''' Nothing orders the limits: MeasureLSL may be set above MeasureUSL, for example 5.0 against
    ''' 2.0, and both are stored and sent as given.
    ''' </summary>
    Private measureLSLField As Double
    
    ''' <summary>
    ''' A second pair of Double limits kept apart from USL and LSL; no relation between the two
    ''' pairs is checked or computed in this class.
    ''' </summary>
    Private measureURLField As Double
    
    ''' <summary>
    ''' Defaults to 0.0 like its partner MeasureURL, so a pair that was never set reads as the
    ''' zero-width range from 0 to 0.
    ''' </summary>
    Private measureLRLField As Double
    
    ''' <summary>
    ''' Although named as a date, this is a Long and is written as integer text, not as xs:dateTime;
    ''' how the number encodes a time is decided outside this class.
    ''' </summary>
    Private lastModifiedDateField As Long
    
    ''' <summary>
    ''' A Date left unset holds Date.MinValue and serializes as 0001-01-01T00:00:00; for set values
    ''' the DateTime Kind decides whether a Z or an offset is appended, which changes how a receiver
    ''' in another zone reads the time.
    ''' </summary>
    Private recordDateField As Date
    
    ''' <summary>
    ''' Optional text; left out of the XML while it is Nothing.
    ''' </summary>
    Private measureDescriptionField As String
    
    ''' <summary>
    ''' Stored exactly as assigned; no mean or shift is calculated from other fields, so MeanShift
    ''' and the limits can disagree without any error.
    ''' </summary>
    Private meanShiftField As Double
    
    ''' <summary>
    ''' The element name follows the property spelling MeanShiftDesciption exactly; changing the
    ''' property name changes the element name and it would no longer match what the service sends.
    ''' </summary>
    Private meanShiftDesciptionField As String
    
    ''' <summary>
    ''' Independent of RecordDate; nothing requires the shift time to fall after the record time.
    ''' </summary>
    Private meanShiftDateTimeField As Date
    
    ''' <summary>
    ''' ErrorMessage is an ordinary string element carried beside the data; nothing in this class
    ''' sets it or clears the other fields when it is filled, so one record can hold both values and
    ''' a message.
    ''' </summary>
    Private errorMessageField As String
    
    '''<remarks/>
    Public Property MeasID() As Long
        Get
            ' Accessors in these classes only read or write their backing field; XmlSerializer
            ' calls the getter when writing and the setter when reading, so any logic added to an
            ' accessor would run during serialization.
            Return Me.measIDField
        End Get
        Set
            ' No validation: negative or zero IDs are accepted and stored.
            Me.measIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property FeatureID() As Long
        Get
            Return Me.featureIDField
        End Get
        Set
            Me.featureIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property MeasureName() As String
        Get
            Return Me.measureNameField
        End Get
        Set
            Me.measureNameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property MeasureType() As String
        Get
            Return Me.measureTypeField
        End Get
        Set
            Me.measureTypeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property MeasNominal() As String
        Get
            Return Me.measNominalField
        End Get
        Set
            Me.measNominalField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property MeasureUSL() As Double
        Get
            Return Me.measureUSLField
        End Get
        Set
            Me.measureUSLField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property MeasureLSL() As Double
        Get
            Return Me.measureLSLField
        End Get
        Set
            Me.measureLSLField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property MeasureURL() As Double
        Get
            Return Me.measureURLField
        End Get
        Set
            Me.measureURLField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property MeasureLRL() As Double
        Get
            Return Me.measureLRLField
        End Get
        Set
            Me.measureLRLField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property LastModifiedDate() As Long
        Get
            Return Me.lastModifiedDateField
        End Get
        Set
            Me.lastModifiedDateField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property RecordDate() As Date
        Get
            Return Me.recordDateField
        End Get
        Set
            Me.recordDateField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property MeasureDescription() As String
        Get
            Return Me.measureDescriptionField
        End Get
        Set
            Me.measureDescriptionField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property MeanShift() As Double
        Get
            Return Me.meanShiftField
        End Get
        Set
            Me.meanShiftField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property MeanShiftDesciption() As String
        Get
            Return Me.meanShiftDesciptionField
        End Get
        Set
            Me.meanShiftDesciptionField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property MeanShiftDateTime() As Date
        Get
            Return Me.meanShiftDateTimeField
        End Get
        Set
            Me.meanShiftDateTimeField = value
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
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class MeasureNominalInformation
    
    ''' <summary>
    ''' MeasureNominalInformation holds at most one MeasureNominal; the field starts as Nothing, in
    ''' which case the nested element is left out of the XML and a reader gets Nothing back, so
    ''' check it before touching its members.
    ''' </summary>
    Private sponserMeasureNominalInfoField As MeasureNominal
    
    '''<remarks/>
    Public Property SponserMeasureNominalInfo() As MeasureNominal
        Get
            ' Returns the stored reference itself, so changes made through the returned
            ' MeasureNominal are visible through this wrapper and through any other holder of that
            ' object.
            Return Me.sponserMeasureNominalInfoField
        End Get
        Set
            ' Assigning Nothing drops the nested element from the next serialization; assigning an
            ' object already held by another wrapper makes both wrappers point at the same
            ' instance.
            Me.sponserMeasureNominalInfoField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class FeatureNominal
    
    ''' <summary>
    ''' FeatureNominal places a feature: IDs tying it to a data set, a name and type, a point as
    ''' three Double coordinates, a direction as three Double components, a description and an area
    ''' label.
    ''' </summary>
    Private featureIDField As Long
    
    ''' <summary>
    ''' DataSetID is a Long like the other record IDs; zero is both its default and a storable
    ''' value.
    ''' </summary>
    Private dataSetIDField As Long
    
    Private featureNameField As String
    
    Private featureTypeField As String
    
    ''' <summary>
    ''' Location_x, Location_y and Location_z are three independent Doubles with no unit or frame
    ''' stored; unset ones read as 0.0, so an untouched feature sits at the origin.
    ''' </summary>
    Private location_xField As Double
    
    Private location_yField As Double
    
    Private location_zField As Double
    
    Private featureDescriptionField As String
    
    ''' <summary>
    ''' The vector components are not normalised: setting 3, 4 and 0 keeps 3, 4 and 0 rather than
    ''' 0.6, 0.8 and 0, and an all-zero vector is accepted.
    ''' </summary>
    Private vector_IField As Double
    
    Private vector_JField As Double
    
    Private vector_KField As Double
    
    ''' <summary>
    ''' Area is a String, not a number, so it holds whatever label the sender supplies.
    ''' </summary>
    Private areaField As String
    
    Private errorMessageField As String
    
    '''<remarks/>
    Public Property FeatureID() As Long
        Get
            Return Me.featureIDField
        End Get
        Set
            Me.featureIDField = value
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
    Public Property FeatureName() As String
        Get
            Return Me.featureNameField
        End Get
        Set
            Me.featureNameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property FeatureType() As String
        Get
            Return Me.featureTypeField
        End Get
        Set
            Me.featureTypeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Location_x() As Double
        Get
            ' Element names match property names as written, so the XML must use Location_x with
            ' this casing and underscore; an element named location_X is treated as unknown and
            ' ignored.
            Return Me.location_xField
        End Get
        Set
            Me.location_xField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Location_y() As Double
        Get
            Return Me.location_yField
        End Get
        Set
            Me.location_yField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Location_z() As Double
        Get
            Return Me.location_zField
        End Get
        Set
            Me.location_zField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property FeatureDescription() As String
        Get
            Return Me.featureDescriptionField
        End Get
        Set
            Me.featureDescriptionField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Vector_I() As Double
        Get
            Return Me.vector_IField
        End Get
        Set
            Me.vector_IField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Vector_J() As Double
        Get
            Return Me.vector_JField
        End Get
        Set
            Me.vector_JField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Vector_K() As Double
        Get
            Return Me.vector_KField
        End Get
        Set
            Me.vector_KField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Area() As String
        Get
            Return Me.areaField
        End Get
        Set
            Me.areaField = value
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
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class FeatureNominalInformation
    
    ''' <summary>
    ''' FeatureNominalInformation wraps one FeatureNominal in the same single slot as the other
    ''' wrapper classes, Nothing until assigned.
    ''' </summary>
    Private sponserFeatureNominalInfoField As FeatureNominal
    
    '''<remarks/>
    Public Property SponserFeatureNominalInfo() As FeatureNominal
        Get
            Return Me.sponserFeatureNominalInfoField
        End Get
        Set
            Me.sponserFeatureNominalInfoField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class EventType
    
    ''' <summary>
    ''' EventType pairs an Integer type ID with a description and an Integer status;
    ''' EventInfo.EventTypeID is also Integer, so values copy across without conversion.
    ''' </summary>
    Private eventTypeIDField As Integer
    
    ''' <summary>
    ''' The element name keeps the spelling EventDesctiption, shared with EventInfo; renaming either
    ''' property changes that class's XML element.
    ''' </summary>
    Private eventDesctiptionField As String
    
    ''' <summary>
    ''' Status codes are plain integers with no meaning defined here; the default 0 looks the same
    ''' as an explicit 0.
    ''' </summary>
    Private statusField As Integer
    
    Private errorMessageField As String
    
    '''<remarks/>
    Public Property EventTypeID() As Integer
        Get
            Return Me.eventTypeIDField
        End Get
        Set
            Me.eventTypeIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property EventDesctiption() As String
        Get
            Return Me.eventDesctiptionField
        End Get
        Set
            Me.eventDesctiptionField = value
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
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class EventTypeInformation
    
    ''' <summary>
    ''' EventTypeInformation wraps one EventType; when the slot is empty the element is absent and
    ''' reading gives Nothing.
    ''' </summary>
    Private sponserEventTypeField As EventType
    
    '''<remarks/>
    Public Property SponserEventType() As EventType
        Get
            Return Me.sponserEventTypeField
        End Get
        Set
            Me.sponserEventTypeField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class EventInfo
    
    ''' <summary>
    ''' EventInfo records one event against a data set, a measure and a header, with the user who
    ''' raised it, its type, scope, status and date.
    ''' </summary>
    Private eventIDField As Long
    
    ''' <summary>
    ''' DataSetID, MeasID and HeaderID are independent Longs; none is checked against IDs held by
    ''' the other classes.
    ''' </summary>
    Private dataSetIDField As Long
    
    Private measIDField As Long
    
    Private headerIDField As Long
    
    Private eventDesctiptionField As String
    
    ''' <summary>
    ''' WebUserID is a Long here and in ActiveUserSessions, while DCSUser keeps UserID as a String,
    ''' so matching users across them needs a conversion by the caller.
    ''' </summary>
    Private webUserIDField As Long
    
    ''' <summary>
    ''' Integer, while the other IDs in this class are Long: assigning a Long such as 2147483648
    ''' here throws OverflowException, because Visual Basic checks narrowing conversions by default.
    ''' </summary>
    Private eventTypeIDField As Integer
    
    ''' <summary>
    ''' EventScope is another bare Integer; no range is enforced.
    ''' </summary>
    Private eventScopeField As Integer
    
    Private statusField As Integer
    
    ''' <summary>
    ''' Unset it stays Date.MinValue and is still serialized, so an event built without a date goes
    ''' out dated 0001-01-01 rather than without a date.
    ''' </summary>
    Private eventDateField As Date
    
    Private errorMessageField As String
    
    '''<remarks/>
    Public Property EventID() As Long
        Get
            Return Me.eventIDField
        End Get
        Set
            Me.eventIDField = value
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
    Public Property MeasID() As Long
        Get
            Return Me.measIDField
        End Get
        Set
            Me.measIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property HeaderID() As Long
        Get
            Return Me.headerIDField
        End Get
        Set
            Me.headerIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property EventDesctiption() As String
        Get
            Return Me.eventDesctiptionField
        End Get
        Set
            Me.eventDesctiptionField = value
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
    Public Property EventTypeID() As Integer
        Get
            Return Me.eventTypeIDField
        End Get
        Set
            Me.eventTypeIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property EventScope() As Integer
        Get
            Return Me.eventScopeField
        End Get
        Set
            Me.eventScopeField = value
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
    Public Property EventDate() As Date
        Get
            Return Me.eventDateField
        End Get
        Set
            Me.eventDateField = value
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
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class EventInformation
    
    ''' <summary>
    ''' EventInformation wraps an EventInfo; the wrapper ends in Information and the record in Info,
    ''' which makes the two names easy to confuse.
    ''' </summary>
    Private sponserEventInfoField As EventInfo
    
    '''<remarks/>
    Public Property SponserEventInfo() As EventInfo
        Get
            Return Me.sponserEventInfoField
        End Get
        Set
            Me.sponserEventInfoField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class ErrorCode
    
    ''' <summary>
    ''' ErrorCode is one error-log entry: a Long ID, a code string, the message, when and by whom it
    ''' was logged, its type, the action taken with who took it and when, the group and module
    ''' involved, a flag and a second message.
    ''' </summary>
    Private errorIDField As Long
    
    ''' <summary>
    ''' ECode is text, so a code such as 007 keeps its leading zeros instead of becoming 7.
    ''' </summary>
    Private eCodeField As String
    
    ''' <summary>
    ''' Here ErrorMessage is the logged error text itself; GMessage is stored separately and the two
    ''' are never merged or copied into each other.
    ''' </summary>
    Private errorMessageField As String
    
    ''' <summary>
    ''' ElogTime and EActionTime are separate Dates; no ordering between logging and action is
    ''' enforced.
    ''' </summary>
    Private elogTimeField As Date
    
    Private eLogUserField As String
    
    ''' <summary>
    ''' ELogUserID is a Long and ELogUser a String; nothing keeps the two consistent.
    ''' </summary>
    Private eLogUserIDField As Long
    
    Private eTypeField As String
    
    Private eActionField As String
    
    Private eActionTakenByField As String
    
    ''' <summary>
    ''' An entry with no action yet still sends EActionTime as Date.MinValue, since Date is a value
    ''' type that XmlSerializer always writes.
    ''' </summary>
    Private eActionTimeField As Date
    
    ''' <summary>
    ''' GroupID and ModuleID are Integer while ErrorID and ELogUserID are Long.
    ''' </summary>
    Private groupIDField As Integer
    
    Private groupNameField As String
    
    Private moduleIDField As Integer
    
    Private moduleNameField As String
    
    ''' <summary>
    ''' EFlag is free text; no values are defined for it here.
    ''' </summary>
    Private eFlagField As String
    
    Private gMessageField As String
    
    '''<remarks/>
    Public Property ErrorID() As Long
        Get
            Return Me.errorIDField
        End Get
        Set
            Me.errorIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ECode() As String
        Get
            Return Me.eCodeField
        End Get
        Set
            Me.eCodeField = value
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
    Public Property ElogTime() As Date
        Get
            Return Me.elogTimeField
        End Get
        Set
            Me.elogTimeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ELogUser() As String
        Get
            Return Me.eLogUserField
        End Get
        Set
            Me.eLogUserField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ELogUserID() As Long
        Get
            Return Me.eLogUserIDField
        End Get
        Set
            Me.eLogUserIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property EType() As String
        Get
            Return Me.eTypeField
        End Get
        Set
            Me.eTypeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property EAction() As String
        Get
            Return Me.eActionField
        End Get
        Set
            Me.eActionField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property EActionTakenBy() As String
        Get
            Return Me.eActionTakenByField
        End Get
        Set
            Me.eActionTakenByField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property EActionTime() As Date
        Get
            Return Me.eActionTimeField
        End Get
        Set
            Me.eActionTimeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property GroupID() As Integer
        Get
            Return Me.groupIDField
        End Get
        Set
            Me.groupIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property GroupName() As String
        Get
            Return Me.groupNameField
        End Get
        Set
            Me.groupNameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ModuleID() As Integer
        Get
            Return Me.moduleIDField
        End Get
        Set
            Me.moduleIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ModuleName() As String
        Get
            Return Me.moduleNameField
        End Get
        Set
            Me.moduleNameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property EFlag() As String
        Get
            Return Me.eFlagField
        End Get
        Set
            Me.eFlagField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property GMessage() As String
        Get
            Return Me.gMessageField
        End Get
        Set
            Me.gMessageField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class ErrorCodeInformation
    
    ''' <summary>
    ''' ErrorCodeInformation holds one whole ErrorCode record, not a code string; Nothing means no
    ''' element was sent.
    ''' </summary>
    Private sponserErrorCodeField As ErrorCode
    
    '''<remarks/>
    Public Property SponserErrorCode() As ErrorCode
        Get
            Return Me.sponserErrorCodeField
        End Get
        Set
            Me.sponserErrorCodeField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class SatelliteStationHLC
    
    ''' <summary>
    ''' SatelliteStationHLC holds one station summary entry: its summary and HLC IDs, who approved
    ''' it by ID and by name, an assigned cause, an error code and level, a message and a flag.
    ''' </summary>
    Private stationSummaryIDField As Long
    
    Private hlcIDField As Long
    
    ''' <summary>
    ''' ApprovedBy is a numeric ID and ApprovedName the display text; both are set independently.
    ''' </summary>
    Private approvedByField As Long
    
    Private assignCauseField As String
    
    ''' <summary>
    ''' The property backed by this field is named ErrorCode, the same as the ErrorCode class;
    ''' inside this class that name resolves to the String property, so referring to the class here
    ''' needs qualification.
    ''' </summary>
    Private errorCodeField As String
    
    ''' <summary>
    ''' ErrorLevel is a Long with no range check; 0 is both the default and a valid stored level.
    ''' </summary>
    Private errorLevelField As Long
    
    Private approvedNameField As String
    
    Private errorMessageField As String
    
    ''' <summary>
    ''' Flag1 is an untyped string slot, also present on ActiveUserSessions; nothing here gives it a
    ''' meaning.
    ''' </summary>
    Private flag1Field As String
    
    '''<remarks/>
    Public Property StationSummaryID() As Long
        Get
            Return Me.stationSummaryIDField
        End Get
        Set
            Me.stationSummaryIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property HlcID() As Long
        Get
            Return Me.hlcIDField
        End Get
        Set
            Me.hlcIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ApprovedBy() As Long
        Get
            Return Me.approvedByField
        End Get
        Set
            Me.approvedByField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property AssignCause() As String
        Get
            Return Me.assignCauseField
        End Get
        Set
            Me.assignCauseField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ErrorCode() As String
        Get
            Return Me.errorCodeField
        End Get
        Set
            Me.errorCodeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ErrorLevel() As Long
        Get
            Return Me.errorLevelField
        End Get
        Set
            Me.errorLevelField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ApprovedName() As String
        Get
            Return Me.approvedNameField
        End Get
        Set
            Me.approvedNameField = value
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
    Public Property Flag1() As String
        Get
            Return Me.flag1Field
        End Get
        Set
            Me.flag1Field = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class SatelliteStationReportInformation
    
    ''' <summary>
    ''' The wrapper's name differs from the type it holds; XmlSerializer only requires an element
    ''' named SponserSatelliteStation whose content fits SatelliteStationHLC.
    ''' </summary>
    Private sponserSatelliteStationField As SatelliteStationHLC
    
    '''<remarks/>
    Public Property SponserSatelliteStation() As SatelliteStationHLC
        Get
            Return Me.sponserSatelliteStationField
        End Get
        Set
            Me.sponserSatelliteStationField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class HLDataSetReports
    
    ''' <summary>
    ''' HLDataSetReports describes one data-set report row despite the plural name: IDs, name and
    ''' image, a status with a value, approval details, data source and part, three S values each
    ''' with a variation, last update, file and image paths, and a use level.
    ''' </summary>
    Private hLCDatasetReportIDField As Long
    
    Private hLCDataSetIDField As Long
    
    Private hLCDataSetNameField As String
    
    ''' <summary>
    ''' HLCDataSetImage, FileName and ImagePath are three separate strings; none is derived from
    ''' another.
    ''' </summary>
    Private hLCDataSetImageField As String
    
    ''' <summary>
    ''' PistStatus is an Integer and PistValue a Double; they are stored independently, so a status
    ''' need not agree with its value.
    ''' </summary>
    Private pistStatusField As Integer
    
    Private approvedByField As Long
    
    Private approvedNameField As String
    
    Private assignCauseField As String
    
    Private pistValueField As Double
    
    ''' <summary>
    ''' DataSourceID and PartID are Longs; DataSourceName is kept alongside as text and is not
    ''' looked up from the ID.
    ''' </summary>
    Private dataSourceIDField As Long
    
    Private partIDField As Long
    
    Private dataSourceNameField As String
    
    ''' <summary>
    ''' Status is an Integer while SPStatus is a String; both travel and neither is computed from
    ''' the other.
    ''' </summary>
    Private statusField As Integer
    
    Private sPStatusField As String
    
    ''' <summary>
    ''' S0 to S2 and their variations are Strings, so numbers in them are text; a receiver that
    ''' converts them with Double.Parse under en-US reads 1,5 as 15, because the comma is taken as a
    ''' group separator.
    ''' </summary>
    Private s0Field As String
    
    Private s0VariationField As String
    
    Private s1Field As String
    
    Private s1VariationField As String
    
    Private s2Field As String
    
    Private s2VariationField As String
    
    ''' <summary>
    ''' LastUpdate defaults to Date.MinValue when not set and is always written.
    ''' </summary>
    Private lastUpdateField As Date
    
    Private fileNameField As String
    
    Private imagePathField As String
    
    ''' <summary>
    ''' UseLevel is an Integer without range checks.
    ''' </summary>
    Private useLevelField As Integer
    
    Private errorMessageField As String
    
    '''<remarks/>
    Public Property HLCDatasetReportID() As Long
        Get
            Return Me.hLCDatasetReportIDField
        End Get
        Set
            Me.hLCDatasetReportIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property HLCDataSetID() As Long
        Get
            Return Me.hLCDataSetIDField
        End Get
        Set
            Me.hLCDataSetIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property HLCDataSetName() As String
        Get
            Return Me.hLCDataSetNameField
        End Get
        Set
            Me.hLCDataSetNameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property HLCDataSetImage() As String
        Get
            Return Me.hLCDataSetImageField
        End Get
        Set
            Me.hLCDataSetImageField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property PistStatus() As Integer
        Get
            Return Me.pistStatusField
        End Get
        Set
            Me.pistStatusField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ApprovedBy() As Long
        Get
            Return Me.approvedByField
        End Get
        Set
            Me.approvedByField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ApprovedName() As String
        Get
            Return Me.approvedNameField
        End Get
        Set
            Me.approvedNameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property AssignCause() As String
        Get
            Return Me.assignCauseField
        End Get
        Set
            Me.assignCauseField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property PistValue() As Double
        Get
            Return Me.pistValueField
        End Get
        Set
            Me.pistValueField = value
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
    Public Property PartID() As Long
        Get
            Return Me.partIDField
        End Get
        Set
            Me.partIDField = value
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
    Public Property Status() As Integer
        Get
            Return Me.statusField
        End Get
        Set
            Me.statusField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property SPStatus() As String
        Get
            Return Me.sPStatusField
        End Get
        Set
            Me.sPStatusField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property S0() As String
        Get
            Return Me.s0Field
        End Get
        Set
            Me.s0Field = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property S0Variation() As String
        Get
            Return Me.s0VariationField
        End Get
        Set
            Me.s0VariationField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property S1() As String
        Get
            Return Me.s1Field
        End Get
        Set
            Me.s1Field = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property S1Variation() As String
        Get
            Return Me.s1VariationField
        End Get
        Set
            Me.s1VariationField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property S2() As String
        Get
            Return Me.s2Field
        End Get
        Set
            Me.s2Field = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property S2Variation() As String
        Get
            Return Me.s2VariationField
        End Get
        Set
            Me.s2VariationField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property LastUpdate() As Date
        Get
            Return Me.lastUpdateField
        End Get
        Set
            Me.lastUpdateField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property FileName() As String
        Get
            Return Me.fileNameField
        End Get
        Set
            Me.fileNameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ImagePath() As String
        Get
            Return Me.imagePathField
        End Get
        Set
            Me.imagePathField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property UseLevel() As Integer
        Get
            Return Me.useLevelField
        End Get
        Set
            Me.useLevelField = value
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
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class HLDataSetReportInformation
    
    ''' <summary>
    ''' HLDataSetReportInformation holds one HLDataSetReports row or Nothing, following the same
    ''' wrapper pattern.
    ''' </summary>
    Private sponserHLDataSetReportsField As HLDataSetReports
    
    '''<remarks/>
    Public Property SponserHLDataSetReports() As HLDataSetReports
        Get
            Return Me.sponserHLDataSetReportsField
        End Get
        Set
            Me.sponserHLDataSetReportsField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class ActiveUserSessions
    
    ''' <summary>
    ''' ActiveUserSessions describes one session: its own Long ID, the user's numeric and login IDs,
    ''' a session ID string, the user name, start and last-active times, the login machine, group, a
    ''' flag and an e-mail.
    ''' </summary>
    Private ausIDField As Long
    
    Private webUserIDField As Long
    
    Private webUserLoginIDField As String
    
    ''' <summary>
    ''' SessionID is a String and is not tied to AusID, so one object carries both a numeric and a
    ''' textual key that are set separately.
    ''' </summary>
    Private sessionIDField As String
    
    Private userNameField As String
    
    ''' <summary>
    ''' Nothing orders the two times: with SessionStartTime at 10:30 and LastActiveTime at 10:00,
    ''' LastActiveTime minus SessionStartTime gives minus 30 minutes.
    ''' </summary>
    Private sessionStartTimeField As Date
    
    Private lastActiveTimeField As Date
    
    ''' <summary>
    ''' LoginMachine is free text as supplied by the sender.
    ''' </summary>
    Private loginMachineField As String
    
    ''' <summary>
    ''' GroupID and GroupName repeat the pair found in ErrorCode and ServerGroup; each class holds
    ''' its own copy with no shared source.
    ''' </summary>
    Private groupIDField As Integer
    
    Private groupNameField As String
    
    Private flag1Field As String
    
    ''' <summary>
    ''' Email is carried as given; no format check is made.
    ''' </summary>
    Private emailField As String
    
    Private errorMessageField As String
    
    '''<remarks/>
    Public Property AusID() As Long
        Get
            Return Me.ausIDField
        End Get
        Set
            Me.ausIDField = value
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
    Public Property WebUserLoginID() As String
        Get
            Return Me.webUserLoginIDField
        End Get
        Set
            Me.webUserLoginIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property SessionID() As String
        Get
            Return Me.sessionIDField
        End Get
        Set
            Me.sessionIDField = value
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
    Public Property SessionStartTime() As Date
        Get
            Return Me.sessionStartTimeField
        End Get
        Set
            Me.sessionStartTimeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property LastActiveTime() As Date
        Get
            Return Me.lastActiveTimeField
        End Get
        Set
            Me.lastActiveTimeField = value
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
    Public Property GroupID() As Integer
        Get
            Return Me.groupIDField
        End Get
        Set
            Me.groupIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property GroupName() As String
        Get
            Return Me.groupNameField
        End Get
        Set
            Me.groupNameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Flag1() As String
        Get
            Return Me.flag1Field
        End Get
        Set
            Me.flag1Field = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Email() As String
        Get
            Return Me.emailField
        End Get
        Set
            Me.emailField = value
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
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class ActiveUserSessionsInformation
    
    ''' <summary>
    ''' ActiveUserSessionsInformation holds one ActiveUserSessions record; a list of sessions would
    ''' need several wrappers, since this slot takes only one.
    ''' </summary>
    Private sponserActiveUserSessionsField As ActiveUserSessions
    
    '''<remarks/>
    Public Property SponserActiveUserSessions() As ActiveUserSessions
        Get
            Return Me.sponserActiveUserSessionsField
        End Get
        Set
            Me.sponserActiveUserSessionsField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/"),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TelvinoServerGroup))>  _
Public Class ServerGroup
    
    ''' <summary>
    ''' XmlIncludeAttribute on ServerGroup lets the serializer accept a TelvinoServerGroup wherever
    ''' a ServerGroup is declared, written with an xsi:type marker. Without it, serializing that
    ''' subtype throws InvalidOperationException because the type was not expected. When
    ''' reading, such an element comes back as a TelvinoServerGroup, so test it with TypeOf, not by
    ''' comparing GetType with ServerGroup.
    ''' </summary>
    Private serverGroupIDField As Integer
    
    ''' <summary>
    ''' ServerGroup declares every member that TelvinoServerGroup exposes, since the subclass adds
    ''' none, so a property added here becomes an element of both.
    ''' </summary>
    Private serverGroupNameField As String
    
    Private groupIDField As Integer
    
    Private groupNameField As String
    
    ''' <summary>
    ''' ServerID and ServerGroupID are Integer, unlike the Long IDs used by most other records here.
    ''' </summary>
    Private serverIDField As Integer
    
    Private serverNameField As String
    
    ''' <summary>
    ''' IsActive is an Integer, not a Boolean, so it serializes as a number such as 1 rather than
    ''' true; any integer, including 2 or -1, is accepted.
    ''' </summary>
    Private isActiveField As Integer
    
    ''' <summary>
    ''' CreatedBy and UpdatedBy are Integer user IDs while UserName holds a single name; nothing
    ''' links the name to either ID.
    ''' </summary>
    Private createdByField As Integer
    
    Private userNameField As String
    
    ''' <summary>
    ''' CreatedDateTime and UpdatedDateTime default to Date.MinValue and are always written; no
    ''' order between them is enforced.
    ''' </summary>
    Private createdDateTimeField As Date
    
    Private updatedByField As Integer
    
    Private updatedDateTimeField As Date
    
    ''' <summary>
    ''' Description is optional text and is omitted from the XML while Nothing.
    ''' </summary>
    Private descriptionField As String
    
    Private errorMessageField As String
    
    '''<remarks/>
    Public Property ServerGroupID() As Integer
        Get
            Return Me.serverGroupIDField
        End Get
        Set
            Me.serverGroupIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ServerGroupName() As String
        Get
            Return Me.serverGroupNameField
        End Get
        Set
            Me.serverGroupNameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property GroupID() As Integer
        Get
            Return Me.groupIDField
        End Get
        Set
            Me.groupIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property GroupName() As String
        Get
            Return Me.groupNameField
        End Get
        Set
            Me.groupNameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ServerID() As Integer
        Get
            Return Me.serverIDField
        End Get
        Set
            Me.serverIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ServerName() As String
        Get
            Return Me.serverNameField
        End Get
        Set
            Me.serverNameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property IsActive() As Integer
        Get
            Return Me.isActiveField
        End Get
        Set
            Me.isActiveField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property CreatedBy() As Integer
        Get
            Return Me.createdByField
        End Get
        Set
            Me.createdByField = value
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
    Public Property CreatedDateTime() As Date
        Get
            Return Me.createdDateTimeField
        End Get
        Set
            Me.createdDateTimeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property UpdatedBy() As Integer
        Get
            Return Me.updatedByField
        End Get
        Set
            Me.updatedByField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property UpdatedDateTime() As Date
        Get
            Return Me.updatedDateTimeField
        End Get
        Set
            Me.updatedDateTimeField = value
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
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class TelvinoServerGroup
    Inherits ServerGroup
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class ServerGroupInformation
    
    ''' <summary>
    ''' SponserServerGroup can hold either a ServerGroup or a TelvinoServerGroup; the serializer
    ''' handles both because of the XmlInclude on ServerGroup.
    ''' </summary>
    Private sponserServerGroupField As ServerGroup
    
    '''<remarks/>
    Public Property SponserServerGroup() As ServerGroup
        Get
            ' The declared type is ServerGroup; DirectCast of the result to TelvinoServerGroup
            ' throws InvalidCastException when a plain ServerGroup is stored, while TryCast
            ' returns Nothing instead.
            Return Me.sponserServerGroupField
        End Get
        Set
            ' Accepts either type; the runtime type of the assigned object, not this declaration,
            ' decides how it is written.
            Me.sponserServerGroupField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class DCSUser
    
    ''' <summary>
    ''' DCSUser carries a user's identity and login outcome: string IDs, credentials and name, a
    ''' role as text and as a number, group and user levels, and a Boolean status; it has LoginError
    ''' in place of the ErrorMessage used by the other records.
    ''' </summary>
    Private userIDField As String
    
    Private passwordField As String
    
    Private userNameField As String
    
    ''' <summary>
    ''' UserRole text and RoleID are set independently; nothing here keeps them in step.
    ''' </summary>
    Private userRoleField As String
    
    ''' <summary>
    ''' The element name keeps the spelling ConatctID exactly, and it is a String rather than a
    ''' numeric ID.
    ''' </summary>
    Private conatctIDField As String
    
    ''' <summary>
    ''' LoginError is a plain string; it is not cleared when LoginStatus becomes True.
    ''' </summary>
    Private loginErrorField As String
    
    Private roleIDField As Integer
    
    ''' <summary>
    ''' GroupLevel and UserLevel are bare Integers; any comparison of levels happens outside this
    ''' class.
    ''' </summary>
    Private groupLevelField As Integer
    
    Private userLevelField As Integer
    
    ''' <summary>
    ''' Serialized as true or false; its default is False, so an instance that was never filled
    ''' reads as not logged in.
    ''' </summary>
    Private loginStatusField As Boolean
    
    '''<remarks/>
    Public Property UserID() As String
        Get
            Return Me.userIDField
        End Get
        Set
            Me.userIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Password() As String
        Get
            Return Me.passwordField
        End Get
        Set
            Me.passwordField = value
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
    Public Property UserRole() As String
        Get
            Return Me.userRoleField
        End Get
        Set
            Me.userRoleField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ConatctID() As String
        Get
            Return Me.conatctIDField
        End Get
        Set
            Me.conatctIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property LoginError() As String
        Get
            Return Me.loginErrorField
        End Get
        Set
            Me.loginErrorField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property RoleID() As Integer
        Get
            Return Me.roleIDField
        End Get
        Set
            Me.roleIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property GroupLevel() As Integer
        Get
            Return Me.groupLevelField
        End Get
        Set
            Me.groupLevelField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property UserLevel() As Integer
        Get
            Return Me.userLevelField
        End Get
        Set
            Me.userLevelField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property LoginStatus() As Boolean
        Get
            Return Me.loginStatusField
        End Get
        Set
            Me.loginStatusField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class DCSUserInformation
    
    ''' <summary>
    ''' Holds whichever DCSUser is assigned; the wrapper does not inspect LoginStatus, so a user
    ''' whose login failed can sit here as well.
    ''' </summary>
    Private sponserAuthenticatedUserField As DCSUser
    
    '''<remarks/>
    Public Property SponserAuthenticatedUser() As DCSUser
        Get
            Return Me.sponserAuthenticatedUserField
        End Get
        Set
            Me.sponserAuthenticatedUserField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class QDMWebChart
    
    ''' <summary>
    ''' QDMWebChart holds a chart ID plus two pairs of X and Y values, all four values as Strings.
    ''' </summary>
    Private chartIDField As Long
    
    ''' <summary>
    ''' The values stay text, so their numeric format is whatever the sender wrote and any parsing
    ''' is left to the caller.
    ''' </summary>
    Private dPXValueField As String
    
    Private dPYValueField As String
    
    ''' <summary>
    ''' The second pair is independent of the first; nothing requires both pairs to be filled, and
    ''' an unset one is Nothing and left out of the XML.
    ''' </summary>
    Private dP2XValueField As String
    
    Private dP2YValueField As String
    
    Private errorMessageField As String
    
    '''<remarks/>
    Public Property ChartID() As Long
        Get
            Return Me.chartIDField
        End Get
        Set
            Me.chartIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property DPXValue() As String
        Get
            Return Me.dPXValueField
        End Get
        Set
            Me.dPXValueField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property DPYValue() As String
        Get
            Return Me.dPYValueField
        End Get
        Set
            Me.dPYValueField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property DP2XValue() As String
        Get
            Return Me.dP2XValueField
        End Get
        Set
            Me.dP2XValueField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property DP2YValue() As String
        Get
            Return Me.dP2YValueField
        End Get
        Set
            Me.dP2YValueField = value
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
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class QDMWebChartInformation
    
    ''' <summary>
    ''' QDMWebChartInformation follows the same single-slot wrapper pattern: one QDMWebChart or
    ''' Nothing.
    ''' </summary>
    Private sponserQDMWebChartField As QDMWebChart
    
    '''<remarks/>
    Public Property SponserQDMWebChart() As QDMWebChart
        Get
            Return Me.sponserQDMWebChartField
        End Get
        Set
            Me.sponserQDMWebChartField = value
        End Set
    End Property
End Class
