' Holds the completion data for a set of asynchronous XML web-service calls, one class per
' operation. Each class has the same shape. A Friend constructor receives the call's raw results
' array together with the error, the cancellation flag and the caller's state. It passes the last
' three to AsyncCompletedEventArgs and keeps the array in a private field. Its Result property
' first calls RaiseExceptionIfNecessary, so a failed or cancelled call throws instead of yielding
' data, and only then casts element 0 of the array to the operation's return type: a record, a
' record array, a String or a Boolean. A handler should therefore test Error and Cancelled before
' reading Result.
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' The attributes tell the designer to treat the type as plain code and make the debugger step over
''' its members rather than into them. This class reports the end of the GetCompanyList call, and
''' its Result is an array of SupplierInformation.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetCompanyListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Raw return values of the call as an Object array; Result reads only element 0, so any later
    ''' elements are ignored.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend, so only code in this assembly can create it. The exception, cancelled and userState
    ''' arguments back the inherited Error, Cancelled and UserState properties that Result consults.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As SupplierInformation()
        Get
            ' Throws TargetInvocationException wrapping Error when the call failed, or
            ' InvalidOperationException when it was cancelled. This runs before the array is
            ' indexed so that the real failure surfaces instead of an indexing error.
            Me.RaiseExceptionIfNecessary
            ' Casting Object to an array type is a reference conversion: a Nothing element comes
            ' back as Nothing, and an element of any other type raises InvalidCastException.
            Return CType(Me.results(0),SupplierInformation())
        End Get
    End Property
End Class

''' <summary>
''' Completion data for InsertCompany; unlike the list call, Result here is a single
''' SupplierInformation rather than an array.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class InsertCompanyCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Reading this from a completion handler after a failed call throws, so test Error and
    ''' Cancelled first when an exception is not wanted.
    ''' </summary>
    Public ReadOnly Property Result() As SupplierInformation
        Get
            Me.RaiseExceptionIfNecessary
            ' If element 0 is Nothing, Result is Nothing, so callers must check the returned
            ' record before touching its members.
            Return CType(Me.results(0),SupplierInformation)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for UpdateCompany, shaped like the insert, with a single SupplierInformation as
''' Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class UpdateCompanyCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' The array reference is stored as given, with no length check. An empty array makes every
        ' later read of Result throw IndexOutOfRangeException, and a Nothing array makes it throw
        ' NullReferenceException, unless the error or cancel check throws first.
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As SupplierInformation
        Get
            ' Error takes precedence here: if both an exception and cancellation were passed in,
            ' the TargetInvocationException is raised, not the InvalidOperationException.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),SupplierInformation)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for DeleteCompanyRecord; Result is again typed as a single SupplierInformation.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class DeleteCompanyRecordCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As SupplierInformation
        Get
            ' A cancelled call makes this throw InvalidOperationException even when the results
            ' array holds data, because the check runs before any element is read.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),SupplierInformation)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for the GetBussinesList call, whose Result is an array of BusUnitInformation.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetBussinesListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Set once by the constructor and never reassigned, so every read of Result sees the same
    ''' element 0.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As BusUnitInformation()
        Get
            Me.RaiseExceptionIfNecessary
            ' A Nothing element yields Nothing, not a zero-length array, so a loop over Result
            ' needs a null guard.
            Return CType(Me.results(0),BusUnitInformation())
        End Get
    End Property
End Class

''' <summary>
''' Completion data for GetStatusGroupList; Result is an array of StatusGroupInformation.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetStatusGroupListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' userState is kept by the base class and returned unchanged through UserState. A handler can
    ''' use it to match this completion to the call that started it.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As StatusGroupInformation()
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),StatusGroupInformation())
        End Get
    End Property
End Class

''' <summary>
''' Completion data for InsertStatusGroupInfo; Result is one StatusGroupInformation.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class InsertStatusGroupInfoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Each read repeats the error check, so every access throws on a failed call, not only the
    ''' first one.
    ''' </summary>
    Public ReadOnly Property Result() As StatusGroupInformation
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),StatusGroupInformation)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for UpdateStatusGroupInfo, typed like the insert.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class UpdateStatusGroupInfoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As StatusGroupInformation
        Get
            Me.RaiseExceptionIfNecessary
            ' An element of the wrong type still throws InvalidCastException here even though
            ' Error is Nothing. The check before it covers only the error and cancel state, not
            ' the contents of results.
            Return CType(Me.results(0),StatusGroupInformation)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for DeleteStatusGroupRecord; Result is a single StatusGroupInformation.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class DeleteStatusGroupRecordCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Parameter order is results, exception, cancelled, userState; the base constructor takes the
    ''' last three in that same order.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As StatusGroupInformation
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),StatusGroupInformation)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for ActivateStatusGroupRecord, with the same single-record Result as the delete.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ActivateStatusGroupRecordCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As StatusGroupInformation
        Get
            ' On failure the original exception sits in the InnerException of the
            ' TargetInvocationException thrown here, so a catch block must unwrap it to see the
            ' service fault.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),StatusGroupInformation)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for GetMachineList; Result is an array of MachineInformation.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetMachineListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As MachineInformation()
        Get
            Me.RaiseExceptionIfNecessary
            ' The cast returns the very array object held in results, so changing its elements
            ' changes what later reads of Result see.
            Return CType(Me.results(0),MachineInformation())
        End Get
    End Property
End Class

''' <summary>
''' Completion data for InsertMachineInfo; Result is one MachineInformation.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class InsertMachineInfoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Read-only, with no setter, so the outcome cannot be replaced after construction; the only
    ''' input is the constructor's array.
    ''' </summary>
    Public ReadOnly Property Result() As MachineInformation
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),MachineInformation)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for UpdateMachineInfo; Result is one MachineInformation.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class UpdateMachineInfoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As MachineInformation
        Get
            ' Because DebuggerStepThrough applies to the whole class, stepping into this getter in
            ' the debugger passes over it, and the exception appears at the caller's line.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),MachineInformation)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for DeleteMachineRecord, typed like the update.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class DeleteMachineRecordCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As MachineInformation
        Get
            Me.RaiseExceptionIfNecessary
            ' For example, results = {Nothing} with no error and no cancel yields Nothing rather
            ' than an exception.
            Return CType(Me.results(0),MachineInformation)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for ActivateMachineRecord; Result is one MachineInformation.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ActivateMachineRecordCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As MachineInformation
        Get
            ' A cancelled activation throws InvalidOperationException here, which is distinct from
            ' the TargetInvocationException of a failed one, so callers can catch the two
            ' separately.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),MachineInformation)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for GetDeviceInspectionWorkOrderList; Result is an array of DeviceInformation.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetDeviceInspectionWorkOrderListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As DeviceInformation()
        Get
            Me.RaiseExceptionIfNecessary
            ' A Nothing element gives Nothing; any other element must be a DeviceInformation array
            ' or InvalidCastException follows.
            Return CType(Me.results(0),DeviceInformation())
        End Get
    End Property
End Class

''' <summary>
''' Completion data for GetDatasetState; Result is a single McStatusInformation.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetDatasetStateCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As McStatusInformation
        Get
            Me.RaiseExceptionIfNecessary
            ' The cast is by reference, so the object returned is the same instance stored in
            ' results on every read.
            Return CType(Me.results(0),McStatusInformation)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for GetMcMcStateByMachineId; Result is a single McMcStateInformation.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetMcMcStateByMachineIdCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As McMcStateInformation
        Get
            ' The check comes first so that a failed lookup never returns a stale or Nothing
            ' record as if it had succeeded.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),McMcStateInformation)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for GetBuildingList; Result is an array of BuildingInformation.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetBuildingListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As BuildingInformation()
        Get
            Me.RaiseExceptionIfNecessary
            ' Only element 0 of results is read; the array is the whole list.
            Return CType(Me.results(0),BuildingInformation())
        End Get
    End Property
End Class

''' <summary>
''' Completion data for InsertInspectionWorkOrder; unlike most inserts here, Result is a String, not
''' a record.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class InsertInspectionWorkOrderCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' CType to String uses VB conversion rather than a plain cast. Nothing gives Nothing,
            ' and an element holding a number such as 42 comes back as the text "42" instead of
            ' raising InvalidCastException.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for HasDuplicateRecord; Result is a Boolean.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class HasDuplicateRecordCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' CType to Boolean uses VB conversion: a Nothing element gives False, 0 gives False,
            ' any other number gives True, and a string such as "True" is parsed. A Nothing
            ' element therefore reads the same as a False answer.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for GetMachineStatusList; its Result is typed as an array of
''' BuildingInformation.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetMachineStatusListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As BuildingInformation()
        Get
            Me.RaiseExceptionIfNecessary
            ' An element that is not a BuildingInformation array raises InvalidCastException after
            ' the error check has passed.
            Return CType(Me.results(0),BuildingInformation())
        End Get
    End Property
End Class

''' <summary>
''' Completion data for InsertBuildingInfo; Result is one BuildingInformation.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class InsertBuildingInfoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' No copy is made, so the same array stays reachable through any other reference the
        ' creator holds.
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As BuildingInformation
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),BuildingInformation)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for UpdateBuildingInfo; Result is one BuildingInformation.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class UpdateBuildingInfoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As BuildingInformation
        Get
            ' Throws before indexing, so an empty results array on a failed call reports the
            ' service error, not IndexOutOfRangeException.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),BuildingInformation)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for DeleteBuildingRecord, typed like the update.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class DeleteBuildingRecordCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As BuildingInformation
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),BuildingInformation)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for ActivateBuildingRecord; Result is one BuildingInformation.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ActivateBuildingRecordCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As BuildingInformation
        Get
            ' Error is checked before Cancelled, so a call that both failed and was cancelled
            ' reports the failure.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),BuildingInformation)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for GetLineList; Result is an array of LineInformation.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetLineListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As LineInformation()
        Get
            Me.RaiseExceptionIfNecessary
            ' Returns Nothing when element 0 is Nothing, so a caller expecting a possibly empty
            ' list must handle both Nothing and a zero-length array.
            Return CType(Me.results(0),LineInformation())
        End Get
    End Property
End Class

''' <summary>
''' Completion data for InsertLineInfo; Result is one LineInformation.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class InsertLineInfoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Safe to read only after checking Error and Cancelled; otherwise wrap the read in a handler
    ''' for TargetInvocationException and InvalidOperationException.
    ''' </summary>
    Public ReadOnly Property Result() As LineInformation
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),LineInformation)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for UpdateLineInfo; Result is one LineInformation.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class UpdateLineInfoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As LineInformation
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),LineInformation)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for DeleteLineRecord, typed like the update.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class DeleteLineRecordCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' The base class keeps the error and cancel state; this class adds only the results array, and
    ''' Result is what reads it.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As LineInformation
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),LineInformation)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for ActivateLineRecord; Result is one LineInformation.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ActivateLineRecordCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As LineInformation
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),LineInformation)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for GetJobList; Result is an array of JobInformation.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetJobListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As JobInformation()
        Get
            ' Repeated reads each repeat this check and the cast; neither the value nor the
            ' exception is cached.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),JobInformation())
        End Get
    End Property
End Class

''' <summary>
''' Completion data for InsertJobInfo; Result is one JobInformation.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class InsertJobInfoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As JobInformation
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),JobInformation)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for UpdateJobInfo; Result is one JobInformation.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class UpdateJobInfoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As JobInformation
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),JobInformation)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for DeleteJobRecord, typed like the update.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class DeleteJobRecordCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As JobInformation
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),JobInformation)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for ActivateJobRecord; Result is one JobInformation.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ActivateJobRecordCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As JobInformation
        Get
            ' The error and cancel state come from the base constructor call, so they are fixed
            ' for the life of this object, like the results array.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),JobInformation)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for InsertBussinesInfo; Result is one BusUnitInformation, matching the element
''' type of the GetBussinesList array.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class InsertBussinesInfoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As BusUnitInformation
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),BusUnitInformation)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for UpdateBussinesInfo; Result is one BusUnitInformation.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class UpdateBussinesInfoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As BusUnitInformation
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),BusUnitInformation)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for DeleteBussinesRecord; Result is one BusUnitInformation.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class DeleteBussinesRecordCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As BusUnitInformation
        Get
            Me.RaiseExceptionIfNecessary
            ' A Nothing element gives Nothing and any other type raises InvalidCastException; no
            ' conversion is attempted for this class type.
            Return CType(Me.results(0),BusUnitInformation)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for GetCurrentUserWindowsLoginValidation; Result is a String.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetCurrentUserWindowsLoginValidationCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' String conversion here returns Nothing for a Nothing element, so an empty text and a
            ' missing value are not the same result.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for GetDatasetFilterQueryInformationList; Result is an array of
''' DatasetFilterQueryInformation.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetDatasetFilterQueryInformationListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As DatasetFilterQueryInformation()
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),DatasetFilterQueryInformation())
        End Get
    End Property
End Class

''' <summary>
''' Completion data for GetTypeOfReportInformationList; Result is an array of
''' TypeOfReportInformation.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetTypeOfReportInformationListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As TypeOfReportInformation()
        Get
            ' The same gate as every Result here: the error first, then the cancel flag, and only
            ' then element 0 of results.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),TypeOfReportInformation())
        End Get
    End Property
End Class

''' <summary>
''' Completion data for GetTriggerParameterInformationList; Result is an array of
''' TriggerParameterInformation.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetTriggerParameterInformationListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As TriggerParameterInformation()
        Get
            Me.RaiseExceptionIfNecessary
            ' The cast succeeds only for Nothing or a TriggerParameterInformation array; any other
            ' element raises InvalidCastException.
            Return CType(Me.results(0),TriggerParameterInformation())
        End Get
    End Property
End Class
