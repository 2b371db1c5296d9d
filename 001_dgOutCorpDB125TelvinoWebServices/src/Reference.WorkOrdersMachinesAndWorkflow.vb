' Holds the XML data shapes for work orders, satellite stations, part and job dashboards, machine
' states and status reports, operators, tools and Wf records. Each class keeps private fields
' behind read/write properties, and XmlSerializer maps those properties to elements in the
' namespace set by the class's XmlType attribute. Each entity class has an ...Information partner
' that holds exactly one instance of it in a Sponser... property, so data arrives wrapped one
' level deep and must be unwrapped, with a Nothing check, before use. No accessor validates or
' converts anything, and every entity carries an ErrorMessage string beside its data.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' Serializable lets runtime serializers store the private fields under their own names.
''' DebuggerStepThrough makes the debugger pass over these accessors when stepping.
''' DesignerCategory("code") makes the IDE open the file as code rather than in a component
''' designer. XmlType gives no TypeName, so the XML type name is the class name, and renaming
''' WorkOrder renames its XML type too.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")>  _
Public Class WorkOrder
    
    ''' <summary>
    ''' Every identifier and Status in WorkOrder is a Long, and an unset one reads 0. XmlSerializer
    ''' never omits a value-type property, so an unset id is still written as an element containing
    ''' 0, and a receiver cannot tell it apart from a real id of 0.
    ''' </summary>
    Private workOrderIdField As Long
    
    ''' <summary>
    ''' Status is an open Long with no list of allowed values enforced. Whatever number arrives is
    ''' stored and returned unchanged, including negatives.
    ''' </summary>
    Private statusField As Long
    
    Private deviceIdField As Long
    
    Private machineIdField As Long
    
    ''' <summary>
    ''' This field backs McStateId, which ends in a lower-case d, while McState and JobDBExceptions
    ''' use names ending in ID. XML element names are case-sensitive, so values do not move between
    ''' these classes by element name alone; they must be copied property by property.
    ''' </summary>
    Private mcStateIdField As Long
    
    Private jobIdField As Long
    
    Private datasetIdField As Long
    
    Private operatorIdField As Long
    
    Private operationIdField As Long
    
    ''' <summary>
    ''' Desc, Datatime and ErrorMessage start as Nothing. XmlSerializer leaves a Nothing string out
    ''' of the output entirely but writes an empty string as an empty element, so the two cases read
    ''' back differently on the other side.
    ''' </summary>
    Private descField As String
    
    ''' <summary>
    ''' Datatime is kept as a String, not a Date, so no parsing or format check happens in this
    ''' class. Unlike a Date property, an unset value stays Nothing and is dropped from the XML
    ''' rather than written as DateTime.MinValue.
    ''' </summary>
    Private datatimeField As String
    
    Private errorMessageField As String
    
    ''' <summary>
    ''' The XML element name is taken from the property name letter for letter. WorkOrderId must
    ''' keep this exact spelling and casing to bind to incoming XML, and the same holds for every
    ''' property in the file.
    ''' </summary>
    Public Property WorkOrderId() As Long
        Get
            ' Returns the stored value directly, with no lookup or caching. Before the first Set
            ' this is the Long default of 0.
            Return Me.workOrderIdField
        End Get
        Set
            ' Accepts any Long, zero and negatives included, and overwrites the previous value
            ' without keeping it.
            Me.workOrderIdField = value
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
    
    Public Property DeviceId() As Long
        Get
            Return Me.deviceIdField
        End Get
        Set
            Me.deviceIdField = value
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
    
    Public Property McStateId() As Long
        Get
            Return Me.mcStateIdField
        End Get
        Set
            Me.mcStateIdField = value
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
    
    Public Property DatasetId() As Long
        Get
            Return Me.datasetIdField
        End Get
        Set
            Me.datasetIdField = value
        End Set
    End Property
    
    Public Property OperatorId() As Long
        Get
            Return Me.operatorIdField
        End Get
        Set
            Me.operatorIdField = value
        End Set
    End Property
    
    Public Property OperationId() As Long
        Get
            Return Me.operationIdField
        End Get
        Set
            Me.operationIdField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Desc is passed through untouched, with no trimming and no length limit. Whatever text the
    ''' sender wrote, including whitespace, is what a reader gets back.
    ''' </summary>
    Public Property Desc() As String
        Get
            Return Me.descField
        End Get
        Set
            Me.descField = value
        End Set
    End Property
    
    ''' <summary>
    ''' A caller who needs a Date must parse this text itself, using whatever format the sender
    ''' chose. DateTime.Parse on text it cannot read throws FormatException, and on Nothing it
    ''' throws ArgumentNullException.
    ''' </summary>
    Public Property Datatime() As String
        Get
            Return Me.datatimeField
        End Get
        Set
            Me.datatimeField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Nothing in WorkOrder sets or reads ErrorMessage. It travels as one more element, so any
    ''' caller that relies on it has to check it explicitly after receiving a record.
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
''' Wrapper around a single WorkOrder. Its field starts as Nothing, so when the XML holds no inner
''' SponserWorkOrder element, the property stays Nothing, and reading SponserWorkOrder.WorkOrderId
''' then throws NullReferenceException.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")>  _
Public Class WorkOrderInformation
    
    ''' <summary>
    ''' Holds a reference, not a copy. Assigning a WorkOrder here and then changing that WorkOrder's
    ''' properties changes what this wrapper returns.
    ''' </summary>
    Private sponserWorkOrderField As WorkOrder
    
    ''' <summary>
    ''' Get hands back the same instance that was set, so edits made through the returned object
    ''' show up in the wrapper and in anything else that holds that instance.
    ''' </summary>
    Public Property SponserWorkOrder() As WorkOrder
        Get
            Return Me.sponserWorkOrderField
        End Get
        Set
            Me.sponserWorkOrderField = value
        End Set
    End Property
End Class

''' <summary>
''' Satellite station record mixing Long identifiers, an Integer sample count, a Date end time and
''' the usual ErrorMessage text. Like every class here, it only stores what it is given.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")>  _
Public Class SatelliteStation
    
    ''' <summary>
    ''' SSID, AutopublihID, DataSetID and WebUserID are Long, and each reads 0 until set. The class
    ''' does not check that any of them refers to an existing record.
    ''' </summary>
    Private sSIDField As Long
    
    ''' <summary>
    ''' The property this field backs, AutopublihID, is also the element name. It must stay exactly
    ''' as written for incoming values to land in this field.
    ''' </summary>
    Private autopublihIDField As Long
    
    Private dataSetIDField As Long
    
    Private webUserIDField As Long
    
    ''' <summary>
    ''' NumberOfSamples is an Integer, so its range tops out at 2147483647. With Option Strict Off,
    ''' assigning a Long to it compiles, but a value such as 3000000000 raises OverflowException at
    ''' run time instead of being truncated.
    ''' </summary>
    Private numberOfSamplesField As Integer
    
    Private errorMessageField As String
    
    ''' <summary>
    ''' EndTime is a value type and can never be Nothing. Unset, it holds DateTime.MinValue, and
    ''' XmlSerializer still writes that value, so a missing end time and the minimum date look the
    ''' same to a reader.
    ''' </summary>
    Private endTimeField As Date
    
    Public Property SSID() As Long
        Get
            Return Me.sSIDField
        End Get
        Set
            Me.sSIDField = value
        End Set
    End Property
    
    Public Property AutopublihID() As Long
        Get
            Return Me.autopublihIDField
        End Get
        Set
            Me.autopublihIDField = value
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
    
    Public Property WebUserID() As Long
        Get
            Return Me.webUserIDField
        End Get
        Set
            Me.webUserIDField = value
        End Set
    End Property
    
    ''' <summary>
    ''' No lower bound is applied here, so a negative sample count is stored as readily as a
    ''' positive one. Zero is also the value seen when the element was absent.
    ''' </summary>
    Public Property NumberOfSamples() As Integer
        Get
            Return Me.numberOfSamplesField
        End Get
        Set
            Me.numberOfSamplesField = value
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
    ''' The only way to spot an unset EndTime is to compare it with DateTime.MinValue, because a
    ''' Date property cannot hold Nothing.
    ''' </summary>
    Public Property EndTime() As Date
        Get
            Return Me.endTimeField
        End Get
        Set
            Me.endTimeField = value
        End Set
    End Property
End Class

''' <summary>
''' Same one-field wrapper pattern as WorkOrderInformation, here around a SatelliteStation. The
''' SponserSatelliteStation property name is the element the wrapped station is read from.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")>  _
Public Class SatelliteStationInformation
    
    ''' <summary>
    ''' Starts as Nothing, and it stays Nothing if the payload carried no inner station element.
    ''' </summary>
    Private sponserSatelliteStationField As SatelliteStation
    
    Public Property SponserSatelliteStation() As SatelliteStation
        Get
            Return Me.sponserSatelliteStationField
        End Get
        Set
            Me.sponserSatelliteStationField = value
        End Set
    End Property
End Class

''' <summary>
''' Dashboard row for a part. Only JobID and PartID are numeric and LastMeasured is a Date; every
''' other field is free text, with no fixed set of values enforced for CurrentStatus or the state
''' names.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")>  _
Public Class PartDashBoard
    
    ''' <summary>
    ''' JobID is Long here and in JobDBInspections, but JobId in MachineStatusReport is an Integer.
    ''' Any JobID above 2147483647 overflows when copied into that report.
    ''' </summary>
    Private jobIDField As Long
    
    Private jobNameField As String
    
    Private lastMachineField As String
    
    ''' <summary>
    ''' LastMeasured defaults to DateTime.MinValue when unset, and that value is still serialized.
    ''' Compare against DateTime.MinValue before sorting or displaying it.
    ''' </summary>
    Private lastMeasuredField As Date
    
    ''' <summary>
    ''' McStateNameAtMeas and McStateName are two separate strings. Nothing here ties one to the
    ''' other or keeps them equal, so each has to be set on its own.
    ''' </summary>
    Private mcStateNameAtMeasField As String
    
    Private mcStateNameField As String
    
    Private dataSetNameField As String
    
    ''' <summary>
    ''' CurrentStatus is text here, whereas WorkOrder.Status is a Long. Moving a status between the
    ''' two needs an explicit mapping that this class does not provide.
    ''' </summary>
    Private currentStatusField As String
    
    Private partIDField As Long
    
    Private partNameField As String
    
    Private errorMessageField As String
    
    ''' <summary>
    ''' DeviceName, Operation and GroupName carry names only; PartDashBoard has no device or group
    ''' id field. Callers that need to relate a row to other records must match on these strings.
    ''' </summary>
    Private deviceNameField As String
    
    Private operationField As String
    
    Private groupNameField As String
    
    Public Property JobID() As Long
        Get
            Return Me.jobIDField
        End Get
        Set
            Me.jobIDField = value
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
    
    Public Property LastMachine() As String
        Get
            Return Me.lastMachineField
        End Get
        Set
            Me.lastMachineField = value
        End Set
    End Property
    
    Public Property LastMeasured() As Date
        Get
            Return Me.lastMeasuredField
        End Get
        Set
            Me.lastMeasuredField = value
        End Set
    End Property
    
    Public Property McStateNameAtMeas() As String
        Get
            Return Me.mcStateNameAtMeasField
        End Get
        Set
            Me.mcStateNameAtMeasField = value
        End Set
    End Property
    
    Public Property McStateName() As String
        Get
            Return Me.mcStateNameField
        End Get
        Set
            Me.mcStateNameField = value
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
    
    Public Property CurrentStatus() As String
        Get
            Return Me.currentStatusField
        End Get
        Set
            Me.currentStatusField = value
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
    
    ''' <summary>
    ''' Every entity in this file has its own ErrorMessage. The wrapper classes have none, so this
    ''' value is only reachable after unwrapping.
    ''' </summary>
    Public Property ErrorMessage() As String
        Get
            Return Me.errorMessageField
        End Get
        Set
            Me.errorMessageField = value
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
    
    Public Property Operation() As String
        Get
            Return Me.operationField
        End Get
        Set
            Me.operationField = value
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
''' Wraps one PartDashBoard in SponserPartDashBoard. A Nothing check is needed before reading the
''' row's fields.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")>  _
Public Class PartDashBoardInformation
    
    ''' <summary>
    ''' The wrapper stores the reference it is given, so sharing one PartDashBoard between two
    ''' wrappers makes edits through either visible in both.
    ''' </summary>
    Private sponserPartDashBoardField As PartDashBoard
    
    Public Property SponserPartDashBoard() As PartDashBoard
        Get
            Return Me.sponserPartDashBoardField
        End Get
        Set
            Me.sponserPartDashBoardField = value
        End Set
    End Property
End Class

''' <summary>
''' The widest record in the file, with twenty backing fields mixing Long identifiers, name strings,
''' a Date and free text. Name and id pairs such as MachineID and MachineName are separate fields,
''' and setting one never fills in the other.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")>  _
Public Class JobDBExceptions
    
    Private machineIDField As Long
    
    Private machineNameField As String
    
    Private dataSetIDField As Long
    
    Private datasetNameField As String
    
    Private deviceIDField As Long
    
    Private deviceNameField As String
    
    ''' <summary>
    ''' MachineStateID and McMcStateID are two independent Long fields. The class neither derives
    ''' one from the other nor checks that they agree.
    ''' </summary>
    Private machineStateIDField As Long
    
    Private mcStateNameField As String
    
    ''' <summary>
    ''' ExceptionMessage is distinct from ErrorMessage further down; both are plain strings, and
    ''' neither is copied into the other here.
    ''' </summary>
    Private exceptionMessageField As String
    
    ''' <summary>
    ''' ExceptionDateTime is a Date, so it reads DateTime.MinValue when unset and is always
    ''' serialized, never left out.
    ''' </summary>
    Private exceptionDateTimeField As Date
    
    ''' <summary>
    ''' SSID and WebUserID have the same Long type as in SatelliteStation, so values copy between
    ''' the two classes without conversion.
    ''' </summary>
    Private sSIDField As Long
    
    Private releaseAuthorField As String
    
    Private webUserIDField As Long
    
    Private activeIDField As Long
    
    Private mcMcStateIDField As Long
    
    Private buildingIDField As Long
    
    ''' <summary>
    ''' Sequence is text, so an ordinal string sort orders it by characters: "10" comes before "9".
    ''' Numeric ordering needs each value parsed first.
    ''' </summary>
    Private sequenceField As String
    
    ''' <summary>
    ''' Operation is a name string here, while WorkOrder carries OperationId as a Long. Neither
    ''' class holds the other's form.
    ''' </summary>
    Private operationField As String
    
    Private jobIDField As Long
    
    Private errorMessageField As String
    
    Public Property MachineID() As Long
        Get
            Return Me.machineIDField
        End Get
        Set
            Me.machineIDField = value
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
    
    Public Property DataSetID() As Long
        Get
            Return Me.dataSetIDField
        End Get
        Set
            Me.dataSetIDField = value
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
    
    Public Property MachineStateID() As Long
        Get
            Return Me.machineStateIDField
        End Get
        Set
            Me.machineStateIDField = value
        End Set
    End Property
    
    Public Property McStateName() As String
        Get
            Return Me.mcStateNameField
        End Get
        Set
            Me.mcStateNameField = value
        End Set
    End Property
    
    Public Property ExceptionMessage() As String
        Get
            Return Me.exceptionMessageField
        End Get
        Set
            Me.exceptionMessageField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Set stores the Date exactly as given, including its Kind. No conversion to local or
    ''' universal time is made before serialization.
    ''' </summary>
    Public Property ExceptionDateTime() As Date
        Get
            Return Me.exceptionDateTimeField
        End Get
        Set
            Me.exceptionDateTimeField = value
        End Set
    End Property
    
    Public Property SSID() As Long
        Get
            Return Me.sSIDField
        End Get
        Set
            Me.sSIDField = value
        End Set
    End Property
    
    Public Property ReleaseAuthor() As String
        Get
            Return Me.releaseAuthorField
        End Get
        Set
            Me.releaseAuthorField = value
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
    
    Public Property ActiveID() As Long
        Get
            Return Me.activeIDField
        End Get
        Set
            Me.activeIDField = value
        End Set
    End Property
    
    Public Property McMcStateID() As Long
        Get
            Return Me.mcMcStateIDField
        End Get
        Set
            Me.mcMcStateIDField = value
        End Set
    End Property
    
    Public Property BuildingID() As Long
        Get
            Return Me.buildingIDField
        End Get
        Set
            Me.buildingIDField = value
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
    
    Public Property Operation() As String
        Get
            Return Me.operationField
        End Get
        Set
            Me.operationField = value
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
''' The wrapper's class name is shortened, while its property spells out the wrapped type in full.
''' The class name is the XML type name and the property name is the element name, so changing
''' either one alone breaks binding.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")>  _
Public Class JobDBExptInformation
    
    ''' <summary>
    ''' Starts as Nothing. A response with no inner SponserJobDBExceptions element leaves it that
    ''' way.
    ''' </summary>
    Private sponserJobDBExceptionsField As JobDBExceptions
    
    Public Property SponserJobDBExceptions() As JobDBExceptions
        Get
            Return Me.sponserJobDBExceptionsField
        End Get
        Set
            Me.sponserJobDBExceptionsField = value
        End Set
    End Property
End Class

''' <summary>
''' Inspection summary per job and device. It carries numeric job, dataset and device ids alongside
''' their names, a text count, a Date for the last measurement, and a text status.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")>  _
Public Class JobDBInspections
    
    Private jobIDField As Long
    
    Private jobNameField As String
    
    Private machineNameField As String
    
    Private dataSetIDField As Long
    
    Private datasetNameField As String
    
    Private deviceIDField As Long
    
    Private deviceNameField As String
    
    ''' <summary>
    ''' NumberInspected is a String, so arithmetic needs a parse first. Under VB, "12" + "3" with
    ''' both operands as strings concatenates to "123" rather than summing to 15.
    ''' </summary>
    Private numberInspectedField As String
    
    ''' <summary>
    ''' Unset, this holds DateTime.MinValue, which sorts before every real measurement time if rows
    ''' are ordered by it.
    ''' </summary>
    Private lastMeasuredField As Date
    
    Private currentStatusField As String
    
    Private errorMessageField As String
    
    Public Property JobID() As Long
        Get
            Return Me.jobIDField
        End Get
        Set
            Me.jobIDField = value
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
    
    Public Property MachineName() As String
        Get
            Return Me.machineNameField
        End Get
        Set
            Me.machineNameField = value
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
    
    Public Property DatasetName() As String
        Get
            Return Me.datasetNameField
        End Get
        Set
            Me.datasetNameField = value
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
    
    Public Property NumberInspected() As String
        Get
            Return Me.numberInspectedField
        End Get
        Set
            Me.numberInspectedField = value
        End Set
    End Property
    
    Public Property LastMeasured() As Date
        Get
            Return Me.lastMeasuredField
        End Get
        Set
            Me.lastMeasuredField = value
        End Set
    End Property
    
    Public Property CurrentStatus() As String
        Get
            Return Me.currentStatusField
        End Get
        Set
            Me.currentStatusField = value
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
''' Wraps one JobDBInspections in SponserJobDBInspections. Its field is Nothing until a value is
''' assigned or deserialized.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")>  _
Public Class JobDBInspInformation
    
    Private sponserJobDBInspectionsField As JobDBInspections
    
    Public Property SponserJobDBInspections() As JobDBInspections
        Get
            Return Me.sponserJobDBInspectionsField
        End Get
        Set
            Me.sponserJobDBInspectionsField = value
        End Set
    End Property
End Class

''' <summary>
''' Machine state record. McStateID, McID and the tool, operation and operator ids are Long; the
''' monitor count and status are Integer; and the record time is a Date.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")>  _
Public Class McState
    
    Private mcStateIDField As Long
    
    Private mcIDField As Long
    
    Private mCStateDescriptionField As String
    
    ''' <summary>
    ''' MCCurrentStateID is Long here but Integer in MachineStatusReport. Copying 2147483648 from
    ''' here into the report raises OverflowException, while values up to 2147483647 copy unchanged.
    ''' </summary>
    Private mCCurrentStateIDField As Long
    
    Private mCStateChangeMessageField As String
    
    ''' <summary>
    ''' MCToolID and MCOperatorID use the same Long type as McTool.McToolID and
    ''' McOperator.McOperatorID, so values carry across without conversion. Nothing here checks that
    ''' they match an existing tool or operator.
    ''' </summary>
    Private mCToolIDField As Long
    
    Private mCOperationIDField As Long
    
    Private mCOperatorIDField As Long
    
    ''' <summary>
    ''' MCMonitorCount is an Integer with no range check, so negative values are stored as given.
    ''' </summary>
    Private mCMonitorCountField As Integer
    
    ''' <summary>
    ''' MCMCStateStatus is an Integer, while WorkOrder.Status is a Long. Any status wider than 32
    ''' bits cannot be held here.
    ''' </summary>
    Private mCMCStateStatusField As Integer
    
    Private mCMCStateRecordDateTimeField As Date
    
    Private errorMessageField As String
    
    Public Property McStateID() As Long
        Get
            Return Me.mcStateIDField
        End Get
        Set
            Me.mcStateIDField = value
        End Set
    End Property
    
    Public Property McID() As Long
        Get
            Return Me.mcIDField
        End Get
        Set
            Me.mcIDField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The description and the change message are unrelated strings, and either one can be Nothing,
    ''' in which case it is omitted from the XML.
    ''' </summary>
    Public Property MCStateDescription() As String
        Get
            Return Me.mCStateDescriptionField
        End Get
        Set
            Me.mCStateDescriptionField = value
        End Set
    End Property
    
    Public Property MCCurrentStateID() As Long
        Get
            Return Me.mCCurrentStateIDField
        End Get
        Set
            Me.mCCurrentStateIDField = value
        End Set
    End Property
    
    Public Property MCStateChangeMessage() As String
        Get
            Return Me.mCStateChangeMessageField
        End Get
        Set
            Me.mCStateChangeMessageField = value
        End Set
    End Property
    
    Public Property MCToolID() As Long
        Get
            Return Me.mCToolIDField
        End Get
        Set
            Me.mCToolIDField = value
        End Set
    End Property
    
    Public Property MCOperationID() As Long
        Get
            Return Me.mCOperationIDField
        End Get
        Set
            Me.mCOperationIDField = value
        End Set
    End Property
    
    Public Property MCOperatorID() As Long
        Get
            Return Me.mCOperatorIDField
        End Get
        Set
            Me.mCOperatorIDField = value
        End Set
    End Property
    
    Public Property MCMonitorCount() As Integer
        Get
            Return Me.mCMonitorCountField
        End Get
        Set
            Me.mCMonitorCountField = value
        End Set
    End Property
    
    Public Property MCMCStateStatus() As Integer
        Get
            Return Me.mCMCStateStatusField
        End Get
        Set
            Me.mCMCStateStatusField = value
        End Set
    End Property
    
    Public Property MCMCStateRecordDateTime() As Date
        Get
            Return Me.mCMCStateRecordDateTimeField
        End Get
        Set
            Me.mCMCStateRecordDateTimeField = value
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
''' Wraps one McState. Code reading McStateInformation.SponserMcState must allow for Nothing when
''' the payload had no inner state element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")>  _
Public Class McStateInformation
    
    Private sponserMcStateField As McState
    
    Public Property SponserMcState() As McState
        Get
            Return Me.sponserMcStateField
        End Get
        Set
            Me.sponserMcStateField = value
        End Set
    End Property
End Class

''' <summary>
''' Machine status report row. Unlike the other records, every identifier here (machine, status,
''' state level, current state, job, building, line) is an Integer rather than a Long.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")>  _
Public Class MachineStatusReport
    
    ''' <summary>
    ''' Because Option Strict is Off, assigning JobDBExceptions.MachineID, a Long, to this Integer
    ''' compiles without a cast. A value of 5000000000 then fails at run time with
    ''' OverflowException.
    ''' </summary>
    Private machineIDField As Integer
    
    Private machineNameField As String
    
    Private descriptionField As String
    
    ''' <summary>
    ''' Status here is an Integer, while WorkOrder.Status is a Long; the same narrowing limit
    ''' applies when moving a value across.
    ''' </summary>
    Private statusField As Integer
    
    Private lastUpdatedTimeField As Date
    
    Private mcStateNameField As String
    
    ''' <summary>
    ''' McStateLevel accepts any Integer. The class imposes no ordering or range on levels.
    ''' </summary>
    Private mcStateLevelField As Integer
    
    Private mCCurrentStateIDField As Integer
    
    Private jobIdField As Integer
    
    Private jobNameField As String
    
    Private buildingIdField As Integer
    
    Private buildingNameField As String
    
    Private lineIdField As Integer
    
    Private lineNameField As String
    
    Private customerNameField As String
    
    Private supplierNameField As String
    
    Private stateGroupNameField As String
    
    ''' <summary>
    ''' LastMeasTime is text, while LastUpdatedTime above is a Date. Comparing or sorting the two
    ''' together requires parsing this string first.
    ''' </summary>
    Private lastMeasTimeField As String
    
    Private errorMessageField As String
    
    Public Property MachineID() As Integer
        Get
            Return Me.machineIDField
        End Get
        Set
            Me.machineIDField = value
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
    
    Public Property Description() As String
        Get
            Return Me.descriptionField
        End Get
        Set
            Me.descriptionField = value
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
    ''' An unset LastUpdatedTime serializes as DateTime.MinValue, not as an absent element.
    ''' </summary>
    Public Property LastUpdatedTime() As Date
        Get
            Return Me.lastUpdatedTimeField
        End Get
        Set
            Me.lastUpdatedTimeField = value
        End Set
    End Property
    
    Public Property McStateName() As String
        Get
            Return Me.mcStateNameField
        End Get
        Set
            Me.mcStateNameField = value
        End Set
    End Property
    
    Public Property McStateLevel() As Integer
        Get
            Return Me.mcStateLevelField
        End Get
        Set
            Me.mcStateLevelField = value
        End Set
    End Property
    
    Public Property MCCurrentStateID() As Integer
        Get
            Return Me.mCCurrentStateIDField
        End Get
        Set
            Me.mCCurrentStateIDField = value
        End Set
    End Property
    
    Public Property JobId() As Integer
        Get
            Return Me.jobIdField
        End Get
        Set
            Me.jobIdField = value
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
    
    Public Property BuildingId() As Integer
        Get
            Return Me.buildingIdField
        End Get
        Set
            Me.buildingIdField = value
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
    
    Public Property LineId() As Integer
        Get
            Return Me.lineIdField
        End Get
        Set
            Me.lineIdField = value
        End Set
    End Property
    
    Public Property LineName() As String
        Get
            Return Me.lineNameField
        End Get
        Set
            Me.lineNameField = value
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
    
    Public Property StateGroupName() As String
        Get
            Return Me.stateGroupNameField
        End Get
        Set
            Me.stateGroupNameField = value
        End Set
    End Property
    
    Public Property LastMeasTime() As String
        Get
            Return Me.lastMeasTimeField
        End Get
        Set
            Me.lastMeasTimeField = value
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
''' Wraps one MachineStatusReport in SponserMachineStatusReport. Its field starts as Nothing and is
''' never filled automatically.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")>  _
Public Class MachineStatusReportInformation
    
    Private sponserMachineStatusReportField As MachineStatusReport
    
    Public Property SponserMachineStatusReport() As MachineStatusReport
        Get
            Return Me.sponserMachineStatusReportField
        End Get
        Set
            Me.sponserMachineStatusReportField = value
        End Set
    End Property
End Class

''' <summary>
''' Operator record. The numeric McOperatorState and its text McOperatorState_NAME are stored
''' separately, and nothing here keeps them in step when one changes.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")>  _
Public Class McOperator
    
    Private mcOperatorIDField As Long
    
    Private mcOperatorNameField As String
    
    ''' <summary>
    ''' McOperatorInitials has no length or character check; any string, including an empty one, is
    ''' kept as given.
    ''' </summary>
    Private mcOperatorInitialsField As String
    
    ''' <summary>
    ''' McOperatorRecordDateTime is DateTime.MinValue until set, and it is always written out, never
    ''' omitted.
    ''' </summary>
    Private mcOperatorRecordDateTimeField As Date
    
    ''' <summary>
    ''' McOperatorStatus and McOperatorState are two distinct Long fields, and neither is derived
    ''' from the other here.
    ''' </summary>
    Private mcOperatorStatusField As Long
    
    Private errorMessageField As String
    
    ''' <summary>
    ''' ContactID is a bare Long, with no lookup or existence check in this class; 0 is both the
    ''' default and a storable value.
    ''' </summary>
    Private contactIDField As Long
    
    Private mcOperatorStateField As Long
    
    Private mcOperatorState_NAMEField As String
    
    Public Property McOperatorID() As Long
        Get
            Return Me.mcOperatorIDField
        End Get
        Set
            Me.mcOperatorIDField = value
        End Set
    End Property
    
    Public Property McOperatorName() As String
        Get
            Return Me.mcOperatorNameField
        End Get
        Set
            Me.mcOperatorNameField = value
        End Set
    End Property
    
    Public Property McOperatorInitials() As String
        Get
            Return Me.mcOperatorInitialsField
        End Get
        Set
            Me.mcOperatorInitialsField = value
        End Set
    End Property
    
    Public Property McOperatorRecordDateTime() As Date
        Get
            Return Me.mcOperatorRecordDateTimeField
        End Get
        Set
            Me.mcOperatorRecordDateTimeField = value
        End Set
    End Property
    
    Public Property McOperatorStatus() As Long
        Get
            Return Me.mcOperatorStatusField
        End Get
        Set
            Me.mcOperatorStatusField = value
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
    
    Public Property ContactID() As Long
        Get
            Return Me.contactIDField
        End Get
        Set
            Me.contactIDField = value
        End Set
    End Property
    
    Public Property McOperatorState() As Long
        Get
            Return Me.mcOperatorStateField
        End Get
        Set
            Me.mcOperatorStateField = value
        End Set
    End Property
    
    Public Property McOperatorState_NAME() As String
        Get
            Return Me.mcOperatorState_NAMEField
        End Get
        Set
            Me.mcOperatorState_NAMEField = value
        End Set
    End Property
End Class

''' <summary>
''' Wraps one McOperator. Its Sponser property is Nothing until a value is assigned or read from
''' XML.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")>  _
Public Class McOperatorInformation
    
    Private sponserMcOperatorField As McOperator
    
    Public Property SponserMcOperator() As McOperator
        Get
            Return Me.sponserMcOperatorField
        End Get
        Set
            Me.sponserMcOperatorField = value
        End Set
    End Property
End Class

''' <summary>
''' Tool record following the same layout as McOperator: Long ids, a numeric state with a separate
''' _NAME string, a Date record time, and several text fields.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")>  _
Public Class McTool
    
    Private mcToolIDField As Long
    
    Private mcToolNameField As String
    
    ''' <summary>
    ''' McToolType is a free-form String, so no fixed list of types is enforced.
    ''' </summary>
    Private mcToolTypeField As String
    
    Private mcToolDescriptionField As String
    
    ''' <summary>
    ''' McToolLevel is a Long, wider than MachineStatusReport.McStateLevel, which is an Integer.
    ''' </summary>
    Private mcToolLevelField As Long
    
    Private mcToolRecordDateTimeField As Date
    
    Private mcToolStatusField As Long
    
    Private errorMessageField As String
    
    ''' <summary>
    ''' McToolImage is held as plain text. This class does not interpret, load or check its
    ''' contents.
    ''' </summary>
    Private mcToolImageField As String
    
    Private mcToolStateField As Long
    
    ''' <summary>
    ''' McToolState_NAME is not updated when McToolState changes; callers that set one must set the
    ''' other themselves.
    ''' </summary>
    Private mcToolState_NAMEField As String
    
    Public Property McToolID() As Long
        Get
            Return Me.mcToolIDField
        End Get
        Set
            Me.mcToolIDField = value
        End Set
    End Property
    
    Public Property McToolName() As String
        Get
            Return Me.mcToolNameField
        End Get
        Set
            Me.mcToolNameField = value
        End Set
    End Property
    
    Public Property McToolType() As String
        Get
            Return Me.mcToolTypeField
        End Get
        Set
            Me.mcToolTypeField = value
        End Set
    End Property
    
    Public Property McToolDescription() As String
        Get
            Return Me.mcToolDescriptionField
        End Get
        Set
            Me.mcToolDescriptionField = value
        End Set
    End Property
    
    Public Property McToolLevel() As Long
        Get
            Return Me.mcToolLevelField
        End Get
        Set
            Me.mcToolLevelField = value
        End Set
    End Property
    
    Public Property McToolRecordDateTime() As Date
        Get
            Return Me.mcToolRecordDateTimeField
        End Get
        Set
            Me.mcToolRecordDateTimeField = value
        End Set
    End Property
    
    Public Property McToolStatus() As Long
        Get
            Return Me.mcToolStatusField
        End Get
        Set
            Me.mcToolStatusField = value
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
    
    Public Property McToolImage() As String
        Get
            Return Me.mcToolImageField
        End Get
        Set
            Me.mcToolImageField = value
        End Set
    End Property
    
    Public Property McToolState() As Long
        Get
            Return Me.mcToolStateField
        End Get
        Set
            Me.mcToolStateField = value
        End Set
    End Property
    
    Public Property McToolState_NAME() As String
        Get
            Return Me.mcToolState_NAMEField
        End Get
        Set
            Me.mcToolState_NAMEField = value
        End Set
    End Property
End Class

''' <summary>
''' Wraps one McTool in SponserMcTool. Check for Nothing before reading the tool's fields.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")>  _
Public Class McToolInformation
    
    Private sponserMcToolField As McTool
    
    Public Property SponserMcTool() As McTool
        Get
            Return Me.sponserMcToolField
        End Get
        Set
            Me.sponserMcToolField = value
        End Set
    End Property
End Class

''' <summary>
''' Wf master record with a Long id, Integer status, share flag and group id, name and description
''' text, an image string and a Date record time.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")>  _
Public Class WfMaster
    
    Private wfMasterIDField As Long
    
    Private wfMasterNameField As String
    
    Private wfMasterDescriptionField As String
    
    ''' <summary>
    ''' WfMasterStatus is an Integer, and no particular values are enforced.
    ''' </summary>
    Private wfMasterStatusField As Integer
    
    Private wfMasterImageField As String
    
    Private wfMasterRecordDateTimeField As Date
    
    ''' <summary>
    ''' The share flag is an Integer, not a Boolean, so any Integer is accepted, not only 0 and 1.
    ''' Callers testing it should not assume just two values.
    ''' </summary>
    Private wfMasterShareFlagField As Integer
    
    ''' <summary>
    ''' WfGroupID is an Integer, while WfMasterID is a Long. A Long group id from elsewhere above
    ''' 2147483647 cannot be stored here.
    ''' </summary>
    Private wfGroupIDField As Integer
    
    Private errorMessageField As String
    
    Public Property WfMasterID() As Long
        Get
            Return Me.wfMasterIDField
        End Get
        Set
            Me.wfMasterIDField = value
        End Set
    End Property
    
    Public Property WfMasterName() As String
        Get
            Return Me.wfMasterNameField
        End Get
        Set
            Me.wfMasterNameField = value
        End Set
    End Property
    
    Public Property WfMasterDescription() As String
        Get
            Return Me.wfMasterDescriptionField
        End Get
        Set
            Me.wfMasterDescriptionField = value
        End Set
    End Property
    
    Public Property WfMasterStatus() As Integer
        Get
            Return Me.wfMasterStatusField
        End Get
        Set
            Me.wfMasterStatusField = value
        End Set
    End Property
    
    Public Property WfMasterImage() As String
        Get
            Return Me.wfMasterImageField
        End Get
        Set
            Me.wfMasterImageField = value
        End Set
    End Property
    
    Public Property WfMasterRecordDateTime() As Date
        Get
            Return Me.wfMasterRecordDateTimeField
        End Get
        Set
            Me.wfMasterRecordDateTimeField = value
        End Set
    End Property
    
    Public Property WfMasterShareFlag() As Integer
        Get
            Return Me.wfMasterShareFlagField
        End Get
        Set
            Me.wfMasterShareFlagField = value
        End Set
    End Property
    
    Public Property WfGroupID() As Integer
        Get
            Return Me.wfGroupIDField
        End Get
        Set
            Me.wfGroupIDField = value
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
''' Wraps one WfMaster. SponserWfMaster is Nothing until assigned, so unwrap it with a check before
''' use.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")>  _
Public Class WfMasterInformation
    
    Private sponserWfMasterField As WfMaster
    
    Public Property SponserWfMaster() As WfMaster
        Get
            Return Me.sponserWfMasterField
        End Get
        Set
            Me.sponserWfMasterField = value
        End Set
    End Property
End Class

''' <summary>
''' Wf operation record with the same layout as WfMaster, except that a Long WfStageID takes the
''' place of WfMaster's Integer WfGroupID.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")>  _
Public Class WfOperations
    
    Private wfOperationIDField As Long
    
    Private wfOperationNameField As String
    
    Private wfOperationDescriptionField As String
    
    Private wfOperationStatusField As Integer
    
    Private wfOperationImageField As String
    
    Private wfOperationRecordDateTimeField As Date
    
    ''' <summary>
    ''' As with WfMaster, the share flag is an unconstrained Integer rather than a Boolean.
    ''' </summary>
    Private wfOperationShareFlagField As Integer
    
    ''' <summary>
    ''' WfStageID is a Long, so stage ids keep the full 64-bit range, unlike the Integer WfGroupID
    ''' in WfMaster.
    ''' </summary>
    Private wfStageIDField As Long
    
    ''' <summary>
    ''' The same ErrorMessage pattern as every other entity: a string element that is omitted when
    ''' Nothing and never set by this class.
    ''' </summary>
    Private errorMessageField As String
    
    Public Property WfOperationID() As Long
        Get
            Return Me.wfOperationIDField
        End Get
        Set
            Me.wfOperationIDField = value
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
    
    Public Property WfOperationDescription() As String
        Get
            Return Me.wfOperationDescriptionField
        End Get
        Set
            Me.wfOperationDescriptionField = value
        End Set
    End Property
    
    Public Property WfOperationStatus() As Integer
        Get
            Return Me.wfOperationStatusField
        End Get
        Set
            Me.wfOperationStatusField = value
        End Set
    End Property
    
    Public Property WfOperationImage() As String
        Get
            Return Me.wfOperationImageField
        End Get
        Set
            Me.wfOperationImageField = value
        End Set
    End Property
    
    Public Property WfOperationRecordDateTime() As Date
        Get
            Return Me.wfOperationRecordDateTimeField
        End Get
        Set
            Me.wfOperationRecordDateTimeField = value
        End Set
    End Property
    
    Public Property WfOperationShareFlag() As Integer
        Get
            Return Me.wfOperationShareFlagField
        End Get
        Set
            Me.wfOperationShareFlagField = value
        End Set
    End Property
    
    Public Property WfStageID() As Long
        Get
            Return Me.wfStageIDField
        End Get
        Set
            Me.wfStageIDField = value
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
''' Wraps one WfOperations in SponserWfOperations, following the same single-field pattern as every
''' other ...Information class.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://tempuri.org/")>  _
Public Class WfOperationsInformation
    
    ''' <summary>
    ''' Holds a reference to the wrapped WfOperations and starts as Nothing, so a payload without
    ''' the inner element leaves it unset.
    ''' </summary>
    Private sponserWfOperationsField As WfOperations
    
    ''' <summary>
    ''' Get and Set pass the reference straight through, so the object read back is the very
    ''' instance that was assigned.
    ''' </summary>
    Public Property SponserWfOperations() As WfOperations
        Get
            Return Me.sponserWfOperationsField
        End Get
        Set
            Me.sponserWfOperationsField = value
        End Set
    End Property
End Class
