' Carries the outcome of asynchronous web service calls, with one event-argument class for each
' operation. Each class pairs an array of returned values with the error, cancellation flag and
' caller token kept by AsyncCompletedEventArgs. Code in the same assembly builds an instance from
' the returned values and passes it to a completion handler. The handler reads Result, which calls
' RaiseExceptionIfNecessary first, so a failed or cancelled call throws instead of producing a
' value. Result then converts element 0 of the stored array to that operation's return type. Every
' class has this same shape and differs only in that type, which may be a single record, an array
' of records, or an Integer, Long, Date or Boolean.
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' DebuggerStepThrough makes the debugger step over these members unless a breakpoint is set inside
''' them. DesignerCategory "code" makes the development environment open the file in the code editor
''' rather than a visual designer.
''' </summary>
<System.Diagnostics.DebuggerStepThrough(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Class DeleteContactRecordCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the values returned by the call, in order. Result reads only element 0, so any further
    ''' elements are never used.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend limits construction to this assembly. The array reference is stored as passed, so
    ''' later changes to that array by its creator show through Result.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' VB requires the base constructor call to come first. It records the exception,
        ' cancellation flag and caller token, which back the Error, Cancelled and UserState
        ' properties that RaiseExceptionIfNecessary checks.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As ContactInformation
        Get
            ' Throws a TargetInvocationException wrapping Error when the call failed, or an
            ' InvalidOperationException when it was cancelled. Doing this before the cast keeps a
            ' handler from reading a results array that may never have been filled.
            Me.RaiseExceptionIfNecessary
            ' CType to a class type keeps Nothing as Nothing and throws InvalidCastException if
            ' element 0 holds another type. A Nothing or empty results array makes the index
            ' itself fail.
            Return CType(Me.results(0),ContactInformation)
        End Get
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThrough(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Class GetContactUpdateRecordCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Assigned once by the constructor and never changed afterwards; Result reads only its first
    ''' slot.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base constructor has already stored the error state, so only the returned values are
        ' kept here.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As ContactInformation
        Get
            ' Error is checked before Cancelled, so a call that both failed and was cancelled
            ' surfaces as a TargetInvocationException.
            Me.RaiseExceptionIfNecessary
            ' The result is a single ContactInformation record, the same type as for the delete
            ' operation above.
            Return CType(Me.results(0),ContactInformation)
        End Get
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThrough(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Class UpdateContactUpdateRecordCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Same layout as the other contact arguments: element 0 is expected to hold one
    ''' ContactInformation.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' userState is the token the caller passed when starting the call. It lets one handler tell
    ''' overlapping calls apart, and UserState still returns it when Result throws.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As ContactInformation
        Get
            Me.RaiseExceptionIfNecessary
            ' When element 0 is Nothing the cast succeeds and Nothing is returned, so callers test
            ' the record before using it.
            Return CType(Me.results(0),ContactInformation)
        End Get
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThrough(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Class GetContactdropdownCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Receives the returned values as an Object array; the element that matters is itself an
    ''' array.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As ContactInformation()
        Get
            Me.RaiseExceptionIfNecessary
            ' For an array result, element 0 must be an array whose element type is
            ' ContactInformation or a type derived from it. An Object() that merely contains
            ' ContactInformation items throws InvalidCastException here.
            Return CType(Me.results(0),ContactInformation())
        End Get
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThrough(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Class GetRolesdropdownCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Built the same way as the contact classes; only the element type of the returned array
    ''' differs.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As RolesInformation()
        Get
            Me.RaiseExceptionIfNecessary
            ' Returns a RolesInformation() array. A zero-length array passes through unchanged, so
            ' an empty list and Nothing are separate outcomes that callers handle separately.
            Return CType(Me.results(0),RolesInformation())
        End Get
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThrough(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Class GetGroupdropdownCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Element 0 is expected to be a GroupInformation array.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As GroupInformation()
        Get
            Me.RaiseExceptionIfNecessary
            ' Returns the same array object that is held in results(0), not a copy. A handler that
            ' changes its items therefore changes what later reads of Result return.
            Return CType(Me.results(0),GroupInformation())
        End Get
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThrough(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Class GetLeveldropdownCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Takes the same arguments as every other class here; the base class owns the error and
    ''' cancellation state.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As GroupInformation()
        Get
            Me.RaiseExceptionIfNecessary
            ' Has the same GroupInformation() result type as GetGroupdropdownCompletedEventArgs,
            ' so code that handles that array type can serve the handlers for both.
            Return CType(Me.results(0),GroupInformation())
        End Get
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThrough(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Class InsertUserRecordCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Called with the returned values and the call's error state; nothing is validated at
    ''' construction, so a bad array only shows up when Result is read.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As UserInformation
        Get
            ' Reading Result in a handler for a failed insert throws here. A handler that must not
            ' throw checks Error or Cancelled first.
            Me.RaiseExceptionIfNecessary
            ' Yields one UserInformation record.
            Return CType(Me.results(0),UserInformation)
        End Get
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThrough(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Class InsertUserBuPerRecordCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Element 0 is expected to be a single BusUnitPermInformation record.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As BusUnitPermInformation
        Get
            Me.RaiseExceptionIfNecessary
            ' A record of a different type in element 0 raises InvalidCastException instead of
            ' returning Nothing, which is how CType behaves for class types as opposed to TryCast.
            Return CType(Me.results(0),BusUnitPermInformation)
        End Get
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThrough(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Class GetUserSetupRecordCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Stores the returned values without checking their count or types.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As UserInformation()
        Get
            ' The check runs on every read of Result, not once at construction, so every read of a
            ' failed call throws again.
            Me.RaiseExceptionIfNecessary
            ' Returns a UserInformation() array. No value is cached, but every read returns the
            ' same array object held in element 0.
            Return CType(Me.results(0),UserInformation())
        End Get
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThrough(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Class GetUserSearchRecordCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Same construction as the user setup arguments.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As UserInformation()
        Get
            Me.RaiseExceptionIfNecessary
            ' Returns a UserInformation() array. An empty array means the cast succeeded but holds
            ' no records.
            Return CType(Me.results(0),UserInformation())
        End Get
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThrough(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Class GetMasterMenuRecordCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Element 0 is expected to be a MasterMenuInformation array.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As MasterMenuInformation()
        Get
            Me.RaiseExceptionIfNecessary
            ' The cast requires the runtime array type to be MasterMenuInformation() or an array
            ' of a type derived from it.
            Return CType(Me.results(0),MasterMenuInformation())
        End Get
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThrough(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Class GetMasterMenuRecordListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Same pattern as the single menu lookup; only the event that delivers it differs.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As MasterMenuInformation()
        Get
            Me.RaiseExceptionIfNecessary
            ' Has the same MasterMenuInformation() result type as
            ' GetMasterMenuRecordCompletedEventArgs, so one handler routine can process either
            ' result.
            Return CType(Me.results(0),MasterMenuInformation())
        End Get
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThrough(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Class DuplicateUserRecordCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Keeps the returned values for Result and passes the error state to the base class.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As UserInformation
        Get
            Me.RaiseExceptionIfNecessary
            ' Returns a single UserInformation record, or Nothing when element 0 is Nothing.
            Return CType(Me.results(0),UserInformation)
        End Get
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThrough(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Class ChangeUserPasswordCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' The base class receives the exception before the results are stored, so Error is available
    ''' even when results is Nothing.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As UserInformation
        Get
            ' For a failed call, the original exception is available as the InnerException of what
            ' is thrown here, or directly through Error.
            Me.RaiseExceptionIfNecessary
            ' The result is a UserInformation record, not a Boolean status.
            Return CType(Me.results(0),UserInformation)
        End Get
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThrough(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Class GetContactidRecordCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Follows the same construction as the other user classes.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As UserInformation
        Get
            Me.RaiseExceptionIfNecessary
            ' Yields one UserInformation record.
            Return CType(Me.results(0),UserInformation)
        End Get
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThrough(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Class GetChildMenuRecordCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Element 0 is expected to be a ChildMenuInformation array.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As ChildMenuInformation()
        Get
            Me.RaiseExceptionIfNecessary
            ' Returns a ChildMenuInformation() array. Handlers receive the stored array itself, so
            ' they copy it before sorting or editing if other readers need the original order.
            Return CType(Me.results(0),ChildMenuInformation())
        End Get
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThrough(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Class GetRoleCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Stores the returned values for Result.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As UserInformation
        Get
            Me.RaiseExceptionIfNecessary
            ' The result is a single UserInformation record, the same type as the user lookups
            ' above, not a RolesInformation array.
            Return CType(Me.results(0),UserInformation)
        End Get
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThrough(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Class GetLicenseCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Element 0 is expected to be a single LicenseInformation record.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As LicenseInformation
        Get
            Me.RaiseExceptionIfNecessary
            ' Returns a LicenseInformation record, or Nothing when the slot is empty.
            Return CType(Me.results(0),LicenseInformation)
        End Get
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThrough(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Class LicenseExpireCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Same shape as GetLicenseCompletedEventArgs.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As LicenseInformation
        Get
            Me.RaiseExceptionIfNecessary
            ' Has the same LicenseInformation result type as the license lookup, so their handlers
            ' can share code.
            Return CType(Me.results(0),LicenseInformation)
        End Get
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThrough(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Class LicenseHeartBeatCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Passes exception, cancelled and userState to the base class unchanged and keeps only the
    ''' returned values here.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As LicenseInformation
        Get
            ' Throws for a failed or cancelled call before any cast is attempted.
            Me.RaiseExceptionIfNecessary
            ' Yields a LicenseInformation record.
            Return CType(Me.results(0),LicenseInformation)
        End Get
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThrough(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Class GetNoOfTokensCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Element 0 is expected to hold a LicenseInformation record, not a number.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As LicenseInformation
        Get
            Me.RaiseExceptionIfNecessary
            ' The result is a full LicenseInformation record rather than an Integer count, unlike
            ' the two token-count classes that follow.
            Return CType(Me.results(0),LicenseInformation)
        End Get
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThrough(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Class GetNoOfTokensByGroupLevelCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Element 0 is expected to hold a number here, not a record.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Integer
        Get
            ' Throws before the conversion, so a failed call never yields a count of 0.
            Me.RaiseExceptionIfNecessary
            ' CType from Object to Integer uses VB's runtime conversion rather than a plain unbox.
            ' A boxed Long 12 or the string "12" both give 12, Nothing gives 0, and a value
            ' outside the Integer range throws OverflowException.
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThrough(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Class GetNoOfTokensUsedByGroupLevelCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Same construction as the token count by group level.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            ' Because Nothing converts to 0, a result of 0 does not tell a stored zero from an
            ' empty slot. Only the exception check above rules out a failed call.
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThrough(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Class GetLastUpdatedTokensCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Element 0 is expected to hold a date value.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Date
        Get
            Me.RaiseExceptionIfNecessary
            ' Converts element 0 to Date. A boxed DateTime is returned as it is, a string is
            ' parsed as a date, and Nothing becomes the default Date value.
            Return CType(Me.results(0),Date)
        End Get
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThrough(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Class GetTemplateUpdateRecordCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Element 0 is expected to be a single TemplateInformation record.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As TemplateInformation
        Get
            Me.RaiseExceptionIfNecessary
            ' Returns a TemplateInformation record, or Nothing.
            Return CType(Me.results(0),TemplateInformation)
        End Get
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThrough(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Class UpdateTemplateUpdateRecordCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Same construction as the template lookup arguments.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As TemplateInformation
        Get
            Me.RaiseExceptionIfNecessary
            ' Has the same TemplateInformation result type as the lookup, so the updated record
            ' can be handled by the same code.
            Return CType(Me.results(0),TemplateInformation)
        End Get
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThrough(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Class UpdateDocumentReocrdCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Built like the template classes; element 0 is expected to be a TemplateInformation record.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As TemplateInformation
        Get
            Me.RaiseExceptionIfNecessary
            ' The result is a TemplateInformation record even though the operation works on a
            ' document, so handlers read template fields.
            Return CType(Me.results(0),TemplateInformation)
        End Get
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThrough(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Class GetPartUpdateRecordCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Element 0 is expected to be a single PartInformation record.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As PartInformation
        Get
            Me.RaiseExceptionIfNecessary
            ' Returns a PartInformation record, or Nothing when the slot is empty.
            Return CType(Me.results(0),PartInformation)
        End Get
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThrough(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Class GetPartListByPartIdCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Element 0 is expected to be a PartInformation array, not a single record.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As PartInformation()
        Get
            Me.RaiseExceptionIfNecessary
            ' Returns a PartInformation() array. An array of a type derived from PartInformation
            ' also passes, but an Object() does not.
            Return CType(Me.results(0),PartInformation())
        End Get
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThrough(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Class UpdatePartRecordCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Same construction as the part lookup arguments.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As PartInformation
        Get
            Me.RaiseExceptionIfNecessary
            ' Yields the PartInformation record returned by the update.
            Return CType(Me.results(0),PartInformation)
        End Get
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThrough(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Class GetProgramUpdateRecordCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Element 0 is expected to be a single ProgramInformation record.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As ProgramInformation
        Get
            Me.RaiseExceptionIfNecessary
            ' Returns a ProgramInformation record, or Nothing.
            Return CType(Me.results(0),ProgramInformation)
        End Get
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThrough(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Class UpdateProgramRecordCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Same construction as the program lookup arguments.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As ProgramInformation
        Get
            Me.RaiseExceptionIfNecessary
            ' Has the same ProgramInformation result type as the lookup, so both results can feed
            ' the same display code.
            Return CType(Me.results(0),ProgramInformation)
        End Get
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThrough(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Class GetPartSearchRecordCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Element 0 is expected to be one PartSearchInformation record.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As PartSearchInformation
        Get
            Me.RaiseExceptionIfNecessary
            ' Returns a single PartSearchInformation record; the list variants below return arrays
            ' instead.
            Return CType(Me.results(0),PartSearchInformation)
        End Get
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThrough(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Class GetPartSearchListRecordCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Element 0 is expected to be a PartSearchInformation array.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As PartSearchInformation()
        Get
            Me.RaiseExceptionIfNecessary
            ' Returns a PartSearchInformation() array, possibly empty.
            Return CType(Me.results(0),PartSearchInformation())
        End Get
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThrough(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Class GetPartSearchListRecordTopNCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Same construction and result type as the full search list.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As PartSearchInformation()
        Get
            Me.RaiseExceptionIfNecessary
            ' The cast checks only the array type; the number of rows returned is whatever the
            ' service put in the array.
            Return CType(Me.results(0),PartSearchInformation())
        End Get
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThrough(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Class GetPartSearchListCountCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Element 0 is expected to hold a numeric count.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Long
        Get
            Me.RaiseExceptionIfNecessary
            ' The count is a Long. A boxed Integer 250 widens to 250 through VB conversion, and
            ' Nothing gives 0, so an unset slot and a real zero look the same.
            Return CType(Me.results(0),Long)
        End Get
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThrough(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Class InActivatePartRecordCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Element 0 is expected to be a PartInformation record.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As PartInformation
        Get
            Me.RaiseExceptionIfNecessary
            ' Yields the PartInformation record returned for the part that was made inactive.
            Return CType(Me.results(0),PartInformation)
        End Get
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThrough(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Class ActivatePartRecordCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Same construction as the inactivation arguments.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As PartInformation
        Get
            Me.RaiseExceptionIfNecessary
            ' Has the same PartInformation result type as InActivatePartRecordCompletedEventArgs,
            ' so one handler can refresh the part after either change.
            Return CType(Me.results(0),PartInformation)
        End Get
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThrough(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Class DeleteDatasourceRecordCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Element 0 is expected to be a DataSourceInformation record.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As DataSourceInformation
        Get
            Me.RaiseExceptionIfNecessary
            ' Returns a DataSourceInformation record, or Nothing when element 0 is Nothing.
            Return CType(Me.results(0),DataSourceInformation)
        End Get
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThrough(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Class DeleteProgramRecordCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Same construction as the other program classes.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As ProgramInformation
        Get
            Me.RaiseExceptionIfNecessary
            ' Yields a ProgramInformation record after the delete.
            Return CType(Me.results(0),ProgramInformation)
        End Get
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThrough(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Class VerifyEligibleDeleteUserCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Element 0 is expected to hold a Boolean answer.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            ' A failed or cancelled check throws here, so callers never receive False from a call
            ' that did not complete.
            Me.RaiseExceptionIfNecessary
            ' Converts element 0 to Boolean. A boxed True passes through, a nonzero number such as
            ' 1 gives True, and Nothing gives False, so False also covers an unset slot.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class
