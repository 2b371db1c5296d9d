' Carries the outcome of asynchronous web service calls to their completion handlers. Each class
' pairs a raw results array with the error, cancellation flag and user state that
' AsyncCompletedEventArgs keeps. Code in the same assembly builds an instance through the Friend
' constructor once a call finishes, passing the response values in order. A handler then reads
' Result, which first calls RaiseExceptionIfNecessary so that a failed or cancelled call throws
' instead of yielding a value. Only after that check does Result convert the first array element
' to the operation's return type; the classes share this shape and differ only in that type.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class SendSMSDPFailureCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the response values in the order the completed call produced them. Result reads only
    ''' index 0, so any further elements are kept but never exposed.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend scope means only code in this assembly can build these arguments. exception and
    ''' cancelled become the base class's Error and Cancelled, which Result checks before it touches
    ''' results.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' Must run before the cast. On a cancelled call it throws InvalidOperationException,
            ' and when Error is set it throws TargetInvocationException wrapping that error, so a
            ' handler never reads a value from a failed send.
            Me.RaiseExceptionIfNecessary
            ' CType from Object to String goes through the Visual Basic string conversion. A boxed
            ' Integer 7 in the first slot comes back as "7", and Nothing stays Nothing.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class SendBatchSMSDataSetFailCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Set once by the constructor and never replaced, so Result reads the same element on every
    ''' access.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' The check runs on every read of Result, not once. Reading Result twice after a
            ' cancelled call throws both times, so a handler that wants to tolerate cancellation
            ' should test Cancelled first rather than catch.
            Me.RaiseExceptionIfNecessary
            ' An empty results array makes this index throw IndexOutOfRangeException, and a
            ' Nothing array throws NullReferenceException. Either happens only after the error
            ' check above has passed.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetMcStatusListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' userState is handed to the base class unchanged, so a handler can tell which of several
    ''' overlapping list requests this completion belongs to.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As McStatusInformation()
        Get
            Me.RaiseExceptionIfNecessary
            ' This is a reference cast to McStatusInformation(). A Nothing first element returns
            ' Nothing rather than an empty array, so loops over the list should check for Nothing
            ' first; an element of any other type throws InvalidCastException.
            Return CType(Me.results(0),McStatusInformation())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class DeleteMcStatusCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' The base constructor must receive the three status arguments before results is stored.
    ''' Result depends on Error and Cancelled being in place.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As McStatusInformation
        Get
            Me.RaiseExceptionIfNecessary
            ' Returns one McStatusInformation rather than an array. Nothing passes through
            ' unchanged, and an object of another type in the first slot throws
            ' InvalidCastException here rather than at the caller.
            Return CType(Me.results(0),McStatusInformation)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class InActivateMcStatusCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Only the first element matters to Result. A results array of length 1 is enough, and length
    ''' 0 fails on read.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As McStatusInformation
        Get
            ' Suppose the call failed with a SoapException. Result then throws
            ' TargetInvocationException whose InnerException is that SoapException, and the cast
            ' below is never reached.
            Me.RaiseExceptionIfNecessary
            ' Same single-object cast as the other McStatusInformation results: Nothing is
            ' returned as Nothing, and any other type throws InvalidCastException.
            Return CType(Me.results(0),McStatusInformation)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class UpdateMcStatusCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Stores the caller-supplied array reference itself. Any later change to that array through
    ''' another reference would show up in Result.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As McStatusInformation
        Get
            ' Guards the read. On a call that ended with Error set, no McStatusInformation is
            ' returned; the wrapped error is thrown instead.
            Me.RaiseExceptionIfNecessary
            ' Reads index 0 and casts it to a single McStatusInformation. An empty array throws
            ' IndexOutOfRangeException even when the call succeeded.
            Return CType(Me.results(0),McStatusInformation)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class SetMcStatusCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Shared by the constructor and Result. Nothing else in this class reads or writes it.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As McStatusInformation
        Get
            ' Also throws when Cancelled is True, even if results already holds an element.
            ' Cancellation takes precedence over any value.
            Me.RaiseExceptionIfNecessary
            ' Reference cast. A McStatusInformation subclass instance in slot 0 is accepted and
            ' returned as the base type.
            Return CType(Me.results(0),McStatusInformation)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetWfStageListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' The returned list sits whole in element 0 as one array object, not spread across results.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' All four arguments are required; a missing error is passed as Nothing, which leaves Error
    ''' empty so Result can proceed to the cast.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As WfStageInformation()
        Get
            Me.RaiseExceptionIfNecessary
            ' Casts element 0 to WfStageInformation(). A Nothing element yields Nothing, not a
            ' zero-length array, so Length or For Each on the result needs a Nothing check first.
            Return CType(Me.results(0),WfStageInformation())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class DeleteWfStageCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Builds the completion arguments for a delete; cancelled True makes every later Result read
    ''' throw.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As WfStageInformation
        Get
            ' Prevents a cancelled or failed delete from being mistaken for a successful one that
            ' returned an object.
            Me.RaiseExceptionIfNecessary
            ' Returns a single WfStageInformation. An object of another type in the first slot
            ' throws InvalidCastException.
            Return CType(Me.results(0),WfStageInformation)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class InActiveWfStageCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Error, Cancelled and UserState all come from the base class after this call; the derived
    ''' class adds only the results array.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As WfStageInformation
        Get
            ' A failed call surfaces here as TargetInvocationException, so handlers catching the
            ' original exception type must inspect InnerException.
            Me.RaiseExceptionIfNecessary
            ' Single-object cast of the first element to WfStageInformation; Nothing passes
            ' through.
            Return CType(Me.results(0),WfStageInformation)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class UpdateWfStageCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' The constructor does not check results for Nothing or length. Problems with it appear only
    ''' when Result is read.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As WfStageInformation
        Get
            ' Runs the error and cancel check each time Result is read, before the element is
            ' examined.
            Me.RaiseExceptionIfNecessary
            ' The first element becomes a WfStageInformation. A value of another type throws
            ' InvalidCastException.
            Return CType(Me.results(0),WfStageInformation)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class SetWfStageCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Friend, so handlers receive instances but cannot create them from another assembly.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As WfStageInformation
        Get
            ' If both Error is set and Cancelled is True, the base class reports cancellation with
            ' InvalidOperationException.
            Me.RaiseExceptionIfNecessary
            ' Returns element 0 as WfStageInformation; an empty array fails with
            ' IndexOutOfRangeException after the check passes.
            Return CType(Me.results(0),WfStageInformation)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetWfOperationsListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' The full operations list is expected as one array at index 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' userState lets one handler serve several list requests issued with different state objects.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As WfOperationsInformation()
        Get
            ' The list is only read after the call is known to have neither failed nor been
            ' cancelled.
            Me.RaiseExceptionIfNecessary
            ' Casts to WfOperationsInformation(). An element typed as Object() is not this array
            ' type and throws InvalidCastException. Nothing returns Nothing.
            Return CType(Me.results(0),WfOperationsInformation())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class DeleteWfOperationsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Keeps the response array alongside the base completion state for a delete of a
    ''' WfOperationsInformation.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As WfOperationsInformation
        Get
            ' A delete that raised on the server throws here wrapped in TargetInvocationException,
            ' never returning an object.
            Me.RaiseExceptionIfNecessary
            ' Single WfOperationsInformation from the first slot; other types throw
            ' InvalidCastException.
            Return CType(Me.results(0),WfOperationsInformation)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class InActiveWfOperationsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Same construction order as elsewhere: base state first, then the results array.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As WfOperationsInformation
        Get
            ' Throwing here keeps the cast below from running on a response that was never filled.
            Me.RaiseExceptionIfNecessary
            ' Returns a single WfOperationsInformation; Nothing is returned unchanged.
            Return CType(Me.results(0),WfOperationsInformation)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class UpdateWfOperationsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' No copy is taken of results; the instance holds the same array object it was given.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As WfOperationsInformation
        Get
            ' Checked on every read, so caching Result in a local avoids repeating the exception
            ' path.
            Me.RaiseExceptionIfNecessary
            ' First element cast to WfOperationsInformation; an empty array throws
            ' IndexOutOfRangeException.
            Return CType(Me.results(0),WfOperationsInformation)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class SetWfOperationsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Passes completion state to the base and keeps results for the single-object read below.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As WfOperationsInformation
        Get
            ' Cancellation is reported as InvalidOperationException here rather than as a Nothing
            ' result.
            Me.RaiseExceptionIfNecessary
            ' Single WfOperationsInformation cast of slot 0.
            Return CType(Me.results(0),WfOperationsInformation)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetWfMasterListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the master list as one array in element 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Constructed once per completed call; its state does not change afterwards.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As WfMasterInformation()
        Get
            ' The list is read only after confirming the call finished without error or
            ' cancellation.
            Me.RaiseExceptionIfNecessary
            ' Casts to WfMasterInformation(). Nothing comes back as Nothing rather than an empty
            ' list.
            Return CType(Me.results(0),WfMasterInformation())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class DeleteWfMasterCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Receives the delete's completion state; cancelled True makes Result unusable.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As WfMasterInformation
        Get
            ' A failed delete throws here instead of returning a WfMasterInformation.
            Me.RaiseExceptionIfNecessary
            ' Single-object cast; an unexpected type in slot 0 throws InvalidCastException.
            Return CType(Me.results(0),WfMasterInformation)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class InActiveWfMasterCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Base completion state is set first so that Result can check it.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As WfMasterInformation
        Get
            ' Raises InvalidOperationException for a cancelled call, TargetInvocationException for
            ' one with Error set.
            Me.RaiseExceptionIfNecessary
            ' Returns the first element as one WfMasterInformation.
            Return CType(Me.results(0),WfMasterInformation)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class UpdateWfMasterCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Holds the response for an update of a WfMasterInformation; index 0 is the only slot read.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As WfMasterInformation
        Get
            ' Guards the read of the updated object against failure or cancellation.
            Me.RaiseExceptionIfNecessary
            ' An empty array fails here with IndexOutOfRangeException, even after a successful
            ' call.
            Return CType(Me.results(0),WfMasterInformation)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class SetWfMasterCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Takes the array as given, without checking its length or contents.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As WfMasterInformation
        Get
            ' Runs before every read, so a failed call cannot return a partly filled value.
            Me.RaiseExceptionIfNecessary
            ' Reference cast to WfMasterInformation; Nothing passes through.
            Return CType(Me.results(0),WfMasterInformation)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetMcToolInformationListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' The tool information list is carried as one McToolInformation() in element 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' userState is kept so a handler can match this completion to its request.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As McToolInformation()
        Get
            ' The check runs first, so a list from a failed call is never handed out.
            Me.RaiseExceptionIfNecessary
            ' Casts to McToolInformation(). Nothing is returned as Nothing, so check it before
            ' looping.
            Return CType(Me.results(0),McToolInformation())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetMcToolListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Same element layout as the other tool list: one array at index 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Builds completion arguments for the tool list call; results is stored after the base state.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As McToolInformation()
        Get
            ' Throws for cancellation or error before the list is read.
            Me.RaiseExceptionIfNecessary
            ' A Nothing first element yields Nothing; an array of another element type throws
            ' InvalidCastException.
            Return CType(Me.results(0),McToolInformation())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class InsertMcToolRecordCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Stores the response of an insert; the inserted McToolInformation is expected in slot 0.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As McToolInformation
        Get
            ' A failed insert surfaces as TargetInvocationException whose InnerException carries
            ' the original error.
            Me.RaiseExceptionIfNecessary
            ' Returns one McToolInformation; any other type throws InvalidCastException.
            Return CType(Me.results(0),McToolInformation)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class UpdateMcToolRecordCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Completion arguments for a tool update; Friend keeps construction inside the assembly.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As McToolInformation
        Get
            ' Evaluated on each access of Result, ahead of the cast.
            Me.RaiseExceptionIfNecessary
            ' Single McToolInformation from index 0; an empty array throws
            ' IndexOutOfRangeException.
            Return CType(Me.results(0),McToolInformation)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class DeleteMcToolRecordCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Keeps results for a tool delete alongside Error, Cancelled and UserState.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As McToolInformation
        Get
            ' A cancelled delete throws InvalidOperationException here rather than returning
            ' Nothing.
            Me.RaiseExceptionIfNecessary
            ' Casts the first element to McToolInformation; Nothing passes through.
            Return CType(Me.results(0),McToolInformation)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class DeactiveateMcToolRecordCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' The class name is spelled as declared, and the matching operation name must match that
    ''' spelling exactly.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As McToolInformation
        Get
            ' Blocks the read when the call failed or was cancelled.
            Me.RaiseExceptionIfNecessary
            ' Single McToolInformation cast of slot 0.
            Return CType(Me.results(0),McToolInformation)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetMcOperatorListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' The operator list arrives as one McOperatorInformation() at index 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Base state first, then results, as in the rest of this file.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As McOperatorInformation()
        Get
            ' Prevents reading an operator list from a call that ended with an error.
            Me.RaiseExceptionIfNecessary
            ' Nothing returns Nothing rather than an empty McOperatorInformation array.
            Return CType(Me.results(0),McOperatorInformation())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class InsertMcOperatorRecordCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Completion arguments for an operator insert; slot 0 is expected to hold the returned record.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As McOperatorInformation
        Get
            ' Wraps any server error in TargetInvocationException before the result is touched.
            Me.RaiseExceptionIfNecessary
            ' Returns one McOperatorInformation; an unexpected type throws InvalidCastException.
            Return CType(Me.results(0),McOperatorInformation)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class UpdateMcOperatorRecordCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Holds the response of an operator update without validating it.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As McOperatorInformation
        Get
            ' Runs on every read of Result, so each access can throw again for a failed update.
            Me.RaiseExceptionIfNecessary
            ' First element as McOperatorInformation; an empty array throws
            ' IndexOutOfRangeException.
            Return CType(Me.results(0),McOperatorInformation)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class DeleteMcOperatorRecordCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Completion arguments for an operator delete.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As McOperatorInformation
        Get
            ' A cancelled delete cannot yield a value; InvalidOperationException is thrown
            ' instead.
            Me.RaiseExceptionIfNecessary
            ' Single McOperatorInformation cast; Nothing passes through unchanged.
            Return CType(Me.results(0),McOperatorInformation)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class DeactiveateMcOperatorRecordCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Name spelled as declared, matching the tool variant above.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As McOperatorInformation
        Get
            ' Error and cancel check ahead of the cast.
            Me.RaiseExceptionIfNecessary
            ' Returns the first element as one McOperatorInformation.
            Return CType(Me.results(0),McOperatorInformation)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetOperatorInfoFromUserIDCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Although the lookup takes a single user ID, the result is an array, so zero, one or many
    ''' records can come back.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' userState distinguishes overlapping lookups for different users.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As McOperatorInformation()
        Get
            ' A failed lookup throws here instead of returning an empty list.
            Me.RaiseExceptionIfNecessary
            ' Casts to McOperatorInformation(). A Nothing first element returns Nothing, which
            ' callers must tell apart from an empty array.
            Return CType(Me.results(0),McOperatorInformation())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetMachineListbyLineCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' The machine list is carried as one MachineInformation() at index 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Stores the response for the by-line machine list.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As MachineInformation()
        Get
            ' The list is exposed only after the call is known to have succeeded.
            Me.RaiseExceptionIfNecessary
            ' Nothing returns Nothing; an element of another array type throws
            ' InvalidCastException.
            Return CType(Me.results(0),MachineInformation())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetMachineStateIDCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Unlike the object results above, slot 0 here holds a value that is converted to Integer.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Completion arguments for an Integer-valued call.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Integer
        Get
            ' Without this check a failed call whose results slot is Nothing would silently read
            ' as 0 below.
            Me.RaiseExceptionIfNecessary
            ' CType from Object to Integer uses the Visual Basic numeric conversion. Nothing
            ' becomes 0, the string "12" becomes 12, and a boxed Long 3000000000 exceeds
            ' 2147483647 and throws OverflowException.
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetBatchIDCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Integer result held as a boxed value in element 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Base state, then results, so the check in Result has the error available.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Integer
        Get
            ' Ensures a returned 0 comes from a completed call, not from a failure.
            Me.RaiseExceptionIfNecessary
            ' A Nothing first element converts to 0, which cannot be told apart from a real zero
            ' ID.
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetJobNameAndBatchIDByDataSetIDCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' The combined job-name and batch-ID response is one BatchInformation() array at index 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Completion arguments for the lookup by data set ID.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As BatchInformation()
        Get
            ' Throws on cancellation or error before the array is read.
            Me.RaiseExceptionIfNecessary
            ' Casts to BatchInformation(); Nothing returns Nothing rather than an empty array.
            Return CType(Me.results(0),BatchInformation())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetMachineStatusReportListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' The status report rows are one MachineStatusReportInformation() at index 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' userState lets a handler match this report to the request that asked for it.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As MachineStatusReportInformation()
        Get
            ' A report from a failed call is never returned; the wrapped error is thrown.
            Me.RaiseExceptionIfNecessary
            ' Nothing passes through as Nothing; check it before iterating the rows.
            Return CType(Me.results(0),MachineStatusReportInformation())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetStateLevelsListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' The levels list arrives as one DcsGenericInformation() in element 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Completion arguments for the state levels list.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As DcsGenericInformation()
        Get
            ' Guards the list read against error or cancellation.
            Me.RaiseExceptionIfNecessary
            ' Casts to DcsGenericInformation(); an array of another element type throws
            ' InvalidCastException.
            Return CType(Me.results(0),DcsGenericInformation())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class InsertSatelliteStationCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 holds a value that Result converts to Long.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Completion arguments for the insert, which yields a Long.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Long
        Get
            ' Prevents a failed insert from reading as the Long 0 below.
            Me.RaiseExceptionIfNecessary
            ' CType from Object to Long widens a boxed Integer 42 to 42L, and turns Nothing into
            ' 0.
            Return CType(Me.results(0),Long)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class UpdateSatelliteStationEndTimeCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Long-valued response held at index 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Base state is stored first so that Result can check it.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Long
        Get
            ' Runs before the conversion on every read of Result.
            Me.RaiseExceptionIfNecessary
            ' Nothing converts to 0, and a string such as "5" converts to 5; a non-numeric string
            ' throws InvalidCastException.
            Return CType(Me.results(0),Long)
        End Get
    End Property
End Class
