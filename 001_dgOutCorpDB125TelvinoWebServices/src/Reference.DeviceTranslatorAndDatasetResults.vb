' Each class here carries the outcome of one asynchronous web service call, packaged as a
' completed-event argument derived from AsyncCompletedEventArgs. The calling side builds an
' instance from four things: the raw reply array, any exception, the cancellation flag and the
' caller's user state. The base class keeps the last three, and the instance keeps the array.
' Reading Result first calls RaiseExceptionIfNecessary, so a failed or cancelled call throws
' instead of yielding data, and only after that is element zero cast to the operation's return
' type. Handlers should therefore test Error and Cancelled before reading Result. No state is
' shared between instances or between classes.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

''' <summary>
''' Result is an array of DataSetupViewChildInformation, so a handler receives every child record of
''' one reply at once. The attributes make the debugger step over these members and have designers
''' open the class as code.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetDataSetupViewChildRecordCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Holds the reply values in reply order; only index zero is ever read, and the array reference
    ''' is stored as passed, not copied.
    ''' </summary>
    Private results() As Object

    ''' <summary>
    ''' Friend, so only code in this assembly can construct the argument; the exception and
    ''' cancelled values decide whether Result later throws.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base class keeps exception, cancelled and userState and exposes them as Error,
        ' Cancelled and UserState.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As DataSetupViewChildInformation()
        Get
            ' Throws an InvalidOperationException for a cancelled call, or a
            ' TargetInvocationException wrapping Error for a failed one, so the cast below never
            ' runs on a failed reply.
            Me.RaiseExceptionIfNecessary
            ' Example: for results = {children}, where children holds two records, this returns
            ' that same two-element array; a Nothing at index zero comes back as Nothing.
            Return CType(Me.results(0),DataSetupViewChildInformation())
        End Get
    End Property
End Class

''' <summary>
''' Unlike the child variant above, Result is a single DataSetupViewInformation rather than an
''' array.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetDataSetupViewParentRecordCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    ''' <summary>
    ''' The property can be read at any time, but on a failed or cancelled call it throws, so
    ''' handlers normally check Error and Cancelled first.
    ''' </summary>
    Public ReadOnly Property Result() As DataSetupViewInformation
        Get
            Me.RaiseExceptionIfNecessary
            ' CType raises an InvalidCastException if element zero holds some other type, such as
            ' an array of the same class.
            Return CType(Me.results(0),DataSetupViewInformation)
        End Get
    End Property
End Class

''' <summary>
''' Result is a DataSourceInformation array; the filter-list and record variants further down share
''' that same return type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetDataSourcedropdownCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    ''' <summary>
    ''' results may hold more than one element, but only the first is surfaced through Result.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As DataSourceInformation()
        Get
            Me.RaiseExceptionIfNecessary
            ' This relies on results having at least one element; with an empty array, indexing
            ' zero raises an IndexOutOfRangeException after the exception check has passed.
            Return CType(Me.results(0),DataSourceInformation())
        End Get
    End Property
End Class

''' <summary>
''' Result has the same DataSourceInformation array shape as the plain dropdown reply above; only
''' the class differs.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetDataSourcedropdownFilterListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As DataSourceInformation()
        Get
            ' Reading Result twice repeats the check and the cast and returns the same array
            ' reference both times.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),DataSourceInformation())
        End Get
    End Property
End Class

''' <summary>
''' Result is an array of DeviceInformation. GetDeviceList and GetDevicedropdown below use the same
''' type, so code that consumes one can consume the others.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetDeviceInformationListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    ''' <summary>
    ''' userState is passed through untouched, so a caller that starts several calls can tell their
    ''' completions apart by it.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As DeviceInformation()
        Get
            Me.RaiseExceptionIfNecessary
            ' An empty reply array element still casts cleanly and gives a zero-length
            ' DeviceInformation array, not Nothing.
            Return CType(Me.results(0),DeviceInformation())
        End Get
    End Property
End Class

''' <summary>
''' Result is again a DeviceInformation array, as in GetDeviceInformationList above.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetDeviceListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As DeviceInformation()
        Get
            ' If both an exception and cancellation were recorded, this still throws before any
            ' data is returned.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),DeviceInformation())
        End Get
    End Property
End Class

''' <summary>
''' Result is one DeviceInformation object, not a list; the update and delete variants below have
''' the same single-object shape.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class InsertDeviceRecordCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    ''' <summary>
    ''' cancelled set to True makes every later read of Result throw, even if results holds data.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As DeviceInformation
        Get
            Me.RaiseExceptionIfNecessary
            ' When element zero is Nothing, Result is Nothing, so callers must allow for a missing
            ' record.
            Return CType(Me.results(0),DeviceInformation)
        End Get
    End Property
End Class

''' <summary>
''' Result is a single DeviceInformation, as for the insert reply above.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class UpdateDeviceRecordCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As DeviceInformation
        Get
            Me.RaiseExceptionIfNecessary
            ' The cast is a reference conversion, so the handler receives the very object held in
            ' the reply array.
            Return CType(Me.results(0),DeviceInformation)
        End Get
    End Property
End Class

''' <summary>
''' Result is a single DeviceInformation, the same shape as the insert and update replies.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class DeleteDeviceRecordCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As DeviceInformation
        Get
            ' The check runs on each read, so a handler that catches the exception and reads again
            ' gets the same exception again.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),DeviceInformation)
        End Get
    End Property
End Class

''' <summary>
''' Result is an array of DataSet_DeviceInformation; GetDataSetRecord and its variants below return
''' the same array type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetDataSetInformationListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As DataSet_DeviceInformation()
        Get
            Me.RaiseExceptionIfNecessary
            ' Example: results = {arr} with arr holding five entries yields those five entries in
            ' their reply order.
            Return CType(Me.results(0),DataSet_DeviceInformation())
        End Get
    End Property
End Class

''' <summary>
''' Result is an array of TranslatorInformation, the same type FindTranslatorList returns below.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetTranslatorInformationListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As TranslatorInformation()
        Get
            Me.RaiseExceptionIfNecessary
            ' A Nothing at index zero produces a Nothing array, which differs from an empty array
            ' when a handler reads Length.
            Return CType(Me.results(0),TranslatorInformation())
        End Get
    End Property
End Class

''' <summary>
''' Result is a plain String rather than a record type; GetTranslatorextInformation, GetRoleIdsList
''' and ReassignContactUser do the same.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class UpdateTranslatorInfoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Converting Object to String follows Visual Basic rules: a Nothing element gives
            ' Nothing, and a boxed Integer 5 would give "5" rather than failing.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Result is one TranslatorInformation, the single-object counterpart of the list replies around
''' it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetTranslatorInfoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As TranslatorInformation
        Get
            Me.RaiseExceptionIfNecessary
            ' An array stored at index zero would fail here with an InvalidCastException, because
            ' the single and array types do not convert.
            Return CType(Me.results(0),TranslatorInformation)
        End Get
    End Property
End Class

''' <summary>
''' Result is a TranslatorInformation array, as in GetTranslatorInformationList.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class FindTranslatorListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As TranslatorInformation()
        Get
            Me.RaiseExceptionIfNecessary
            ' The returned array is the one held in results, so changes made by one handler are
            ' seen by any other code holding the same argument.
            Return CType(Me.results(0),TranslatorInformation())
        End Get
    End Property
End Class

''' <summary>
''' Result is a single TranslatorInformation, the same shape as GetTranslatorInfo.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ActiveDeactiveRalnezoTranslatorCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As TranslatorInformation
        Get
            Me.RaiseExceptionIfNecessary
            ' The call is cancelled or failed exactly when RaiseExceptionIfNecessary throws;
            ' otherwise element zero is returned even if it is Nothing.
            Return CType(Me.results(0),TranslatorInformation)
        End Get
    End Property
End Class

''' <summary>
''' Result is a String, so any structure in the reply has to be parsed by the caller.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetTranslatorextInformationCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' An empty string and Nothing both pass through unchanged; the caller must tell them
            ' apart if that matters.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Result is an array of ContactInformation; GetContactUserInformationList below returns the same
''' type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetContactInformationListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As ContactInformation()
        Get
            Me.RaiseExceptionIfNecessary
            ' Example: a reply with no contacts but a valid empty array yields Length 0, and a For
            ' Each over it runs no iterations.
            Return CType(Me.results(0),ContactInformation())
        End Get
    End Property
End Class

''' <summary>
''' Result is a ContactInformation array, the same type as the plain contact list.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetContactUserInformationListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As ContactInformation()
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),ContactInformation())
        End Get
    End Property
End Class

''' <summary>
''' Result is a single String, not an array of ids, so the caller has to split it into individual
''' ids itself.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetRoleIdsListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' No trimming or splitting happens here; the text arrives exactly as held at index
            ' zero.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Result is a String status or message value instead of a contact record.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ReassignContactUserCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' A failed call never reaches this cast, so a non-Nothing string here always comes
            ' from a reply that completed.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Result is a DataSourceInformation array even though a single record is asked for, so handlers
''' take element zero of that array.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetDataSourceRecordCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As DataSourceInformation()
        Get
            Me.RaiseExceptionIfNecessary
            ' An empty array here means no match, and must be checked before indexing the result.
            Return CType(Me.results(0),DataSourceInformation())
        End Get
    End Property
End Class

''' <summary>
''' Result is a PartInformation array, the same type GetPartdropdown returns below.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetPartRecordCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As PartInformation()
        Get
            Me.RaiseExceptionIfNecessary
            ' Only element zero of the reply is used; any further values in results stay
            ' unreachable through this class.
            Return CType(Me.results(0),PartInformation())
        End Get
    End Property
End Class

''' <summary>
''' Result is one PartInformation object, the single counterpart of the part list replies.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class InsertPartRecordCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As PartInformation
        Get
            Me.RaiseExceptionIfNecessary
            ' With a Nothing reply element, Result is Nothing instead of an empty record, so
            ' callers must test for it.
            Return CType(Me.results(0),PartInformation)
        End Get
    End Property
End Class

''' <summary>
''' Result is a DeviceInformation array, interchangeable in type with GetDeviceList.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetDevicedropdownCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As DeviceInformation()
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),DeviceInformation())
        End Get
    End Property
End Class

''' <summary>
''' Result is a PartInformation array, the same as GetPartRecord.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetPartdropdownCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As PartInformation()
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),PartInformation())
        End Get
    End Property
End Class

''' <summary>
''' Result is a single DataSet_DeviceInformation; the update, InActivate and Activate replies below
''' share this shape.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class InsertDatasetRecordCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As DataSet_DeviceInformation
        Get
            Me.RaiseExceptionIfNecessary
            ' CType returns the reference held in the array, so no new DataSet_DeviceInformation
            ' is created here.
            Return CType(Me.results(0),DataSet_DeviceInformation)
        End Get
    End Property
End Class

''' <summary>
''' Result is a single DataSet_DeviceInformation, as for the insert reply above.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class UpdateDatasetRecordCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As DataSet_DeviceInformation
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),DataSet_DeviceInformation)
        End Get
    End Property
End Class

''' <summary>
''' Result is a single DataSet_DeviceInformation, the same shape as ActivateDatasetRecord below.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class InActivateDatasetRecordCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As DataSet_DeviceInformation
        Get
            Me.RaiseExceptionIfNecessary
            ' On cancellation the base check throws an InvalidOperationException here before the
            ' reply is inspected.
            Return CType(Me.results(0),DataSet_DeviceInformation)
        End Get
    End Property
End Class

''' <summary>
''' Result is a single DataSet_DeviceInformation, mirroring the InActivate reply.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ActivateDatasetRecordCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As DataSet_DeviceInformation
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),DataSet_DeviceInformation)
        End Get
    End Property
End Class

''' <summary>
''' Result is a DataSet_DeviceInformation array, the type shared with the BySelections and ByID
''' lookups below.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetDataSetRecordCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As DataSet_DeviceInformation()
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),DataSet_DeviceInformation())
        End Get
    End Property
End Class

''' <summary>
''' Result is a DataSet_DeviceInformation array, as in GetDataSetRecord.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetDataSetRecordBySelectionsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As DataSet_DeviceInformation()
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),DataSet_DeviceInformation())
        End Get
    End Property
End Class

''' <summary>
''' Result is still an array despite the lookup being by one ID, so a handler reads element zero and
''' must allow for zero elements.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetDataSetRecordByIDCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As DataSet_DeviceInformation()
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),DataSet_DeviceInformation())
        End Get
    End Property
End Class

''' <summary>
''' Result is a TemplateInformation array; the next three template replies use the same array type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetTemplatesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As TemplateInformation()
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),TemplateInformation())
        End Get
    End Property
End Class

''' <summary>
''' Result is a TemplateInformation array, the same type as GetTemplates.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetNonGdzTemplatesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As TemplateInformation()
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),TemplateInformation())
        End Get
    End Property
End Class

''' <summary>
''' Result is a TemplateInformation array, like GetNonGdzTemplates; the two differ only in class.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetNonGdzTemplatesCompleteListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As TemplateInformation()
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),TemplateInformation())
        End Get
    End Property
End Class

''' <summary>
''' Result is a TemplateInformation array, matching the other template replies.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetTemplatedropdownCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As TemplateInformation()
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),TemplateInformation())
        End Get
    End Property
End Class

''' <summary>
''' Result is a SupplierInformation array.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetSupplierdropdownCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As SupplierInformation()
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),SupplierInformation())
        End Get
    End Property
End Class

''' <summary>
''' Result is a CustomerInformation array.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetCustomerdropdownCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As CustomerInformation()
        Get
            Me.RaiseExceptionIfNecessary
            ' Example: results = {Nothing} gives a Nothing Result, so a binding step that reads
            ' its Length would raise a NullReferenceException.
            Return CType(Me.results(0),CustomerInformation())
        End Get
    End Property
End Class

''' <summary>
''' Result is a ProgramInformation array.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetProgramdropdownCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As ProgramInformation()
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),ProgramInformation())
        End Get
    End Property
End Class

''' <summary>
''' Result is one DataSourceInformation object; the update reply below has the same shape.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class InsertDatasourceRecordCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As DataSourceInformation
        Get
            Me.RaiseExceptionIfNecessary
            ' An array of DataSourceInformation at index zero would not convert, so this cast
            ' throws InvalidCastException in that case.
            Return CType(Me.results(0),DataSourceInformation)
        End Get
    End Property
End Class

''' <summary>
''' Result is a single DataSourceInformation, as for the insert reply.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class UpdateDatasourceRecordCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As DataSourceInformation
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),DataSourceInformation)
        End Get
    End Property
End Class

''' <summary>
''' Result is a single TemplateInformation, the one-object counterpart of the template list replies.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class InsertTemplateRecordCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As TemplateInformation
        Get
            Me.RaiseExceptionIfNecessary
            ' As in every class here, Result is reached only when the call was neither cancelled
            ' nor failed, and a Nothing reply value comes back as Nothing.
            Return CType(Me.results(0),TemplateInformation)
        End Get
    End Property
End Class
