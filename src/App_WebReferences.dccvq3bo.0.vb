' Each class below holds the outcome of one finished asynchronous web-service call so that a
' completion handler can read it. The constructor can only be called from inside this assembly. It
' passes the error, the cancellation flag and the caller's state to AsyncCompletedEventArgs, and
' keeps the returned values as an object array. The Result property is the only reader of that
' array. It first lets the base class throw if the call failed or was cancelled, and only then
' casts element 0 to the call's declared return type. A handler should check Error or Cancelled
' before touching Result, or be ready for the exception Result raises.
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols

Imports System.Xml.Serialization



''' <summary>
''' Outcome of a GetDataSourceListForEmails call. The debugger steps over its members, and designers
''' open it as code rather than as a visual surface.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Class GetDataSourceListForEmailsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Values returned by the call; only index 0 is ever read. The constructor keeps the passed
    ''' array itself, not a copy, so Result sees whatever that array holds at the moment it is read.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend, so only code in this assembly can build one. The exception, cancelled and userState
    ''' arguments go to the base class, which exposes them as Error, Cancelled and UserState. A
    ''' non-null exception or a true cancelled flag makes Result throw.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Array of DataSourceInformation taken from slot 0; if the slot holds Nothing, Nothing is
    ''' passed through unchanged.
    ''' </summary>
    Public ReadOnly Property Result() As DataSourceInformation()
        Get
            ' Must run before the index below. With Error set it throws a
            ' TargetInvocationException wrapping that error, and with Cancelled true it throws an
            ' InvalidOperationException. A failed or cancelled call therefore never reaches the
            ' cast, and the stored array is not checked for Nothing or for length anywhere in this
            ' class.
            Me.RaiseExceptionIfNecessary
            ' Slot 0 must hold a DataSourceInformation array or Nothing. Any other object throws
            ' InvalidCastException, and an empty results array throws IndexOutOfRangeException.
            Return CType(Me.results(0),DataSourceInformation())
        End Get
    End Property
End Class

''' <summary>
''' Outcome of a VerifyEmailSubscription call; its Result is a number rather than an object.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class VerifyEmailSubscriptionCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Stores all four arguments without validation, so a results array of length zero is accepted
    ''' here and only fails later when Result is read.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Integer produced from slot 0 under Visual Basic conversion rules rather than by a strict
    ''' unbox.
    ''' </summary>
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            ' Examples: a boxed 3 gives 3, and Nothing gives 0, so an empty slot cannot be told
            ' apart from a real zero. A boxed string "12" gives 12, while "abc" throws
            ' InvalidCastException.
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

''' <summary>
''' Carries a single DcsEmailInformation instead of an array; it is otherwise built and read like
''' the other classes here.
''' </summary>
<System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Class GetEmailInformationCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' userState is the object the caller supplied when starting the call, returned through
    ''' UserState so that one handler can tell apart several calls that were in flight at once.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As DcsEmailInformation
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 0 must be a DcsEmailInformation, a type derived from it, or Nothing. A handler
            ' receives Nothing as Nothing and must check for it before use.
            Return CType(Me.results(0),DcsEmailInformation)
        End Get
    End Property
End Class

''' <summary>
''' Outcome of GetQDMUserDetailsByUserID. Result is an array, and the cast passes both an empty
''' array and Nothing through, so handlers should allow for either.
''' </summary>
<System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class GetQDMUserDetailsByUserIDCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As QDMUserInformation()
        Get
            ' Reading Result on a failed call throws here. Error and Cancelled can be inspected
            ' first without raising anything.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),QDMUserInformation())
        End Get
    End Property
End Class

''' <summary>
''' Outcome of SetApFeatureClasification. It returns one ApFeatureClassificationInformation, while
''' the two Get variants below return arrays of that same type.
''' </summary>
<System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Class SetApFeatureClasificationCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As ApFeatureClassificationInformation
        Get
            Me.RaiseExceptionIfNecessary
            ' Single-object cast: an ApFeatureClassificationInformation array placed in slot 0
            ' would throw InvalidCastException here, because only the element type is accepted.
            Return CType(Me.results(0),ApFeatureClassificationInformation)
        End Get
    End Property
End Class

''' <summary>
''' Same element type as the Set variant above, but Result is an array.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Class GetApFeatureClasificationCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As ApFeatureClassificationInformation()
        Get
            Me.RaiseExceptionIfNecessary
            ' Returns the stored array object itself. Changes a handler makes to its elements are
            ' therefore seen by any other code reading Result from the same instance.
            Return CType(Me.results(0),ApFeatureClassificationInformation())
        End Get
    End Property
End Class

''' <summary>
''' Same shape as GetApFeatureClasificationCompletedEventArgs; only the call it reports on differs.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class GetApFeatureClasificationByUserIDCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As ApFeatureClassificationInformation()
        Get
            ' Throws before the cast when the call failed or was cancelled, so Nothing from Result
            ' means slot 0 held Nothing.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),ApFeatureClassificationInformation())
        End Get
    End Property
End Class

''' <summary>
''' Outcome of DeleteApFeatureClasification, reported as a Boolean.
''' </summary>
<System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class DeleteApFeatureClasificationCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Boolean taken from slot 0 using Visual Basic conversion. A boxed True gives True, Nothing
    ''' gives False, a boxed nonzero number gives True, and the string "False" gives False.
    ''' </summary>
    Public ReadOnly Property Result() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' Because Nothing becomes False, a handler cannot tell an empty slot from an explicit
            ' False through Result alone.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

''' <summary>
''' Outcome of GetApsetupParameters, with the result carried as text.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Class GetApsetupParametersCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' String taken from slot 0. Nothing stays Nothing, and a boxed non-string such as 42 is
    ''' converted to its text "42" instead of throwing.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Outcome of UpdateTracefieldsByDataModID; its result is text and is read like the other
''' String-returning classes here.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class UpdateTracefieldsByDataModIDCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Nothing here means slot 0 held Nothing, not that the call failed, because a failure
            ' throws on the line above.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Outcome of IncludeTracefieldByHeaderID, reported as a Boolean.
''' </summary>
<System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Class IncludeTracefieldByHeaderIDCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' Uses the same conversion as DeleteApFeatureClasificationCompletedEventArgs, so
            ' Nothing in slot 0 reads as False.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

''' <summary>
''' Outcome of SetEventToDataSet, carrying one DataSetEventInformation.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class SetEventToDataSetCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As DataSetEventInformation
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 0 must be a DataSetEventInformation or Nothing; a PartEventInformation here
            ' would throw InvalidCastException.
            Return CType(Me.results(0),DataSetEventInformation)
        End Get
    End Property
End Class

''' <summary>
''' Outcome of SetEventToPart, the part counterpart of SetEventToDataSetCompletedEventArgs, carrying
''' one PartEventInformation.
''' </summary>
<System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class SetEventToPartCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As PartEventInformation
        Get
            Me.RaiseExceptionIfNecessary
            ' Single-object cast; an array of PartEventInformation in slot 0 is rejected with
            ' InvalidCastException.
            Return CType(Me.results(0),PartEventInformation)
        End Get
    End Property
End Class

''' <summary>
''' Outcome of ElapsedTimeFromLastSequenceFileUpload. The elapsed time arrives as a String, and
''' turning it into a number or a TimeSpan is left to the handler.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Class ElapsedTimeFromLastSequenceFileUploadCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' A boxed numeric value in slot 0 would come back as its text form rather than fail,
            ' because String conversion accepts it.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Outcome of GetDataSetEventFlagList, returning an array of DataSetEventFlagInformation.
''' </summary>
<System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class GetDataSetEventFlagListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As DataSetEventFlagInformation()
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 0 must be a DataSetEventFlagInformation array or Nothing. An array of
            ' PartEventFlagInformation is a different type and throws InvalidCastException.
            Return CType(Me.results(0),DataSetEventFlagInformation())
        End Get
    End Property
End Class

''' <summary>
''' Outcome of GetPartEventFlagList, the part counterpart of
''' GetDataSetEventFlagListCompletedEventArgs.
''' </summary>
<System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Class GetPartEventFlagListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As PartEventFlagInformation()
        Get
            Me.RaiseExceptionIfNecessary
            ' The cast returns the stored array without copying it, so handlers that sort or edit
            ' it change what later readers see.
            Return CType(Me.results(0),PartEventFlagInformation())
        End Get
    End Property
End Class

''' <summary>
''' Outcome of GetSmsServiceProviderList, returning an array of SmsServiceProviderInformation.
''' </summary>
<System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Class GetSmsServiceProviderListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As SmsServiceProviderInformation()
        Get
            Me.RaiseExceptionIfNecessary
            ' An empty provider array and Nothing both pass through this cast, so callers must
            ' check for both before indexing the array.
            Return CType(Me.results(0),SmsServiceProviderInformation())
        End Get
    End Property
End Class

''' <summary>
''' Outcome of a QDMSms call, with the result carried as text.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class QDMSmsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' All four values are fixed at construction; nothing in this class changes them afterwards.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' String conversion of slot 0: Nothing stays Nothing, and other boxed values become
            ' their text form.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Outcome of SendSMSDPFailure, with the result carried as text.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class SendSMSDPFailureCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Reached only when Error is null and Cancelled is false; otherwise the line above
            ' throws first.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Outcome of SendBatchSMSDataSetFail, with the result carried as text.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class SendBatchSMSDataSetFailCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Same string handling as SendSMSDPFailureCompletedEventArgs: Nothing in slot 0 is
            ' returned as Nothing, not as an empty string.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Outcome of GetMcStatusList. Result is the array form of the McStatusInformation that the Delete,
''' InActivate, Update and Set variants below each return singly.
''' </summary>
<System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Class GetMcStatusListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As McStatusInformation()
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 0 must be a McStatusInformation array or Nothing; a single McStatusInformation
            ' here throws InvalidCastException.
            Return CType(Me.results(0),McStatusInformation())
        End Get
    End Property
End Class

''' <summary>
''' Outcome of DeleteMcStatus, carrying one McStatusInformation.
''' </summary>
<System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Class DeleteMcStatusCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As McStatusInformation
        Get
            Me.RaiseExceptionIfNecessary
            ' Returns Nothing when slot 0 holds Nothing, so handlers must check before reading
            ' members of the object.
            Return CType(Me.results(0),McStatusInformation)
        End Get
    End Property
End Class

''' <summary>
''' Outcome of InActivateMcStatus, carrying one McStatusInformation.
''' </summary>
<System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class InActivateMcStatusCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As McStatusInformation
        Get
            Me.RaiseExceptionIfNecessary
            ' A failed or cancelled call throws before this cast, so the cast runs only for a
            ' completed call.
            Return CType(Me.results(0),McStatusInformation)
        End Get
    End Property
End Class

''' <summary>
''' Outcome of UpdateMcStatus, carrying one McStatusInformation.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class UpdateMcStatusCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' The results array is stored by reference; changing its slot 0 after construction changes
    ''' what Result returns.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As McStatusInformation
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),McStatusInformation)
        End Get
    End Property
End Class

''' <summary>
''' Outcome of SetMcStatus, carrying one McStatusInformation.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class SetMcStatusCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As McStatusInformation
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 0 must be a McStatusInformation, a type derived from it, or Nothing; anything
            ' else throws InvalidCastException.
            Return CType(Me.results(0),McStatusInformation)
        End Get
    End Property
End Class

''' <summary>
''' Outcome of GetWfStageList. Result is the array form of the WfStageInformation that the four
''' WfStage variants below each return singly.
''' </summary>
<System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Class GetWfStageListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As WfStageInformation()
        Get
            Me.RaiseExceptionIfNecessary
            ' Both an empty array and Nothing pass through this cast, so a handler must check for
            ' both before indexing.
            Return CType(Me.results(0),WfStageInformation())
        End Get
    End Property
End Class

''' <summary>
''' Outcome of DeleteWfStage, carrying one WfStageInformation.
''' </summary>
<System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Class DeleteWfStageCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As WfStageInformation
        Get
            Me.RaiseExceptionIfNecessary
            ' Single-object cast; a WfStageInformation array in slot 0 throws
            ' InvalidCastException.
            Return CType(Me.results(0),WfStageInformation)
        End Get
    End Property
End Class

''' <summary>
''' Outcome of InActiveWfStage, carrying one WfStageInformation.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Class InActiveWfStageCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As WfStageInformation
        Get
            ' The check here guarantees that Result throws rather than returning a stale or
            ' partial value when the call failed or was cancelled.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),WfStageInformation)
        End Get
    End Property
End Class

''' <summary>
''' Outcome of UpdateWfStage, carrying one WfStageInformation.
''' </summary>
<System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Class UpdateWfStageCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As WfStageInformation
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),WfStageInformation)
        End Get
    End Property
End Class

''' <summary>
''' Outcome of SetWfStage, carrying one WfStageInformation.
''' </summary>
<System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class SetWfStageCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As WfStageInformation
        Get
            Me.RaiseExceptionIfNecessary
            ' Nothing in slot 0 is returned as Nothing; no default object is created in its place.
            Return CType(Me.results(0),WfStageInformation)
        End Get
    End Property
End Class

''' <summary>
''' Outcome of GetWfOperationsList. Result is the array form of the WfOperationsInformation that the
''' Delete, InActive, Update and Set variants each return singly.
''' </summary>
<System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Class GetWfOperationsListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As WfOperationsInformation()
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 0 must be a WfOperationsInformation array or Nothing; a single
            ' WfOperationsInformation here throws InvalidCastException.
            Return CType(Me.results(0),WfOperationsInformation())
        End Get
    End Property
End Class

''' <summary>
''' Outcome of DeleteWfOperations, carrying one WfOperationsInformation.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Class DeleteWfOperationsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As WfOperationsInformation
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),WfOperationsInformation)
        End Get
    End Property
End Class

''' <summary>
''' Outcome of InActiveWfOperations, carrying one WfOperationsInformation.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Class InActiveWfOperationsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As WfOperationsInformation
        Get
            Me.RaiseExceptionIfNecessary
            ' Reached only after the base class has confirmed there was no error and no
            ' cancellation.
            Return CType(Me.results(0),WfOperationsInformation)
        End Get
    End Property
End Class

''' <summary>
''' Outcome of UpdateWfOperations, carrying one WfOperationsInformation.
''' </summary>
<System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Class UpdateWfOperationsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As WfOperationsInformation
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),WfOperationsInformation)
        End Get
    End Property
End Class

''' <summary>
''' Outcome of SetWfOperations, carrying one WfOperationsInformation.
''' </summary>
<System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class SetWfOperationsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As WfOperationsInformation
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 0 must be a WfOperationsInformation, a type derived from it, or Nothing; any
            ' other type throws InvalidCastException.
            Return CType(Me.results(0),WfOperationsInformation)
        End Get
    End Property
End Class

''' <summary>
''' Outcome of GetWfMasterList. Result is the array form of the WfMasterInformation that the four
''' WfMaster variants below each return singly.
''' </summary>
<System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Class GetWfMasterListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As WfMasterInformation()
        Get
            Me.RaiseExceptionIfNecessary
            ' The stored array is handed out directly, so every reader of Result on this instance
            ' shares the same elements.
            Return CType(Me.results(0),WfMasterInformation())
        End Get
    End Property
End Class

''' <summary>
''' Outcome of DeleteWfMaster, carrying one WfMasterInformation.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class DeleteWfMasterCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As WfMasterInformation
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),WfMasterInformation)
        End Get
    End Property
End Class

''' <summary>
''' Outcome of InActiveWfMaster, carrying one WfMasterInformation.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class InActiveWfMasterCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As WfMasterInformation
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),WfMasterInformation)
        End Get
    End Property
End Class

''' <summary>
''' Outcome of UpdateWfMaster, carrying one WfMasterInformation.
''' </summary>
<System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class UpdateWfMasterCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As WfMasterInformation
        Get
            Me.RaiseExceptionIfNecessary
            ' Single-object cast; a WfMasterInformation array in slot 0 throws
            ' InvalidCastException.
            Return CType(Me.results(0),WfMasterInformation)
        End Get
    End Property
End Class

''' <summary>
''' Outcome of SetWfMaster, carrying one WfMasterInformation.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class SetWfMasterCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As WfMasterInformation
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),WfMasterInformation)
        End Get
    End Property
End Class

''' <summary>
''' Outcome of GetMcToolInformationList, returning an array of McToolInformation.
''' </summary>
<System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Class GetMcToolInformationListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As McToolInformation()
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 0 must be a McToolInformation array or Nothing. Nothing is passed through, and
            ' an empty results array throws IndexOutOfRangeException before the cast.
            Return CType(Me.results(0),McToolInformation())
        End Get
    End Property
End Class
