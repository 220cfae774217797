' Hands the outcome of asynchronous service calls to completion handlers, with one event-argument
' class per operation. Each class receives the raw results array along with any error, the
' cancellation flag and the caller's user state. The last three go to the AsyncCompletedEventArgs
' base, and the array is kept privately. When Result is read, the base first throws if the call
' failed or was cancelled, and only after that is element 0 cast to the operation's return type.
' Option Strict Off lets those casts from Object follow Visual Basic's loose conversion rules.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' Completion data for an operation whose answer comes back as a Boolean in the first slot of the
''' results array. The two attributes below make the debugger step over this class and make
''' designers open it as code.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class HasDuplicateRecordCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the reference passed to the constructor, not a copy of the array. If the sender
    ''' changes that array after construction, the change shows up in Result.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend limits construction to code in the same assembly. The exception, cancelled and
    ''' userState values go to the base class, so Error, Cancelled and UserState report them
    ''' unchanged.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Boolean
        Get
            ' Throws a TargetInvocationException wrapping Error when the call failed, or an
            ' InvalidOperationException when it was cancelled. The error is checked before the
            ' cancellation, so the cast below runs only for a call that completed normally.
            Me.RaiseExceptionIfNecessary
            ' Under Option Strict Off, a Nothing in slot 0 converts to False rather than failing.
            ' A Nothing or empty results array throws on the index before any conversion takes
            ' place.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for a call that returns an array of BuildingInformation. Only the first element
''' of the results array is read.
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
    
    ''' <summary>
    ''' Result is an array, so CType here is a reference cast with no element-by-element conversion.
    ''' If slot 0 is Nothing, Result is Nothing rather than an empty array, and handlers that loop
    ''' over it must test for that.
    ''' </summary>
    Public ReadOnly Property Result() As BuildingInformation()
        Get
            Me.RaiseExceptionIfNecessary
            ' If slot 0 holds some other kind of array, this cast throws an InvalidCastException.
            ' That happens only after the error and cancellation checks above have passed.
            Return CType(Me.results(0),BuildingInformation())
        End Get
    End Property
End Class

''' <summary>
''' Completion data for a call returning a single BuildingInformation. It follows the same
''' store-then-check-then-cast order as every class here.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class InsertBuildingInfoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Reading Result in a handler for a failed call does not return Nothing; it throws. Handlers
    ''' that want to branch on failure should test Error or Cancelled before touching this property.
    ''' </summary>
    Public ReadOnly Property Result() As BuildingInformation
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),BuildingInformation)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for a call returning one BuildingInformation. Its shape matches the insert
''' variant above, so both can be handled by code written against the base class plus a typed
''' Result.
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
    
    ''' <summary>
    ''' The value in slot 0 is returned by reference. Changes a handler makes to the returned object
    ''' are visible to anything else holding the same results array.
    ''' </summary>
    Public ReadOnly Property Result() As BuildingInformation
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),BuildingInformation)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for a call returning one BuildingInformation. The constructor parameters arrive
''' in the order results, error, cancelled, state, and the base receives the last three in that same
''' order.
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
            ' The base check must come first. Without it, a failed call with an empty or Nothing
            ' results array would surface as an index or null error instead of the real exception
            ' wrapped in TargetInvocationException.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),BuildingInformation)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for a call returning one BuildingInformation. Apart from the class name, nothing
''' distinguishes it from the update and delete variants above.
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
    
    ''' <summary>
    ''' Result has no setter. The only way to supply a value is through the Friend constructor,
    ''' which fixes it for the lifetime of the object.
    ''' </summary>
    Public ReadOnly Property Result() As BuildingInformation
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),BuildingInformation)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for a call returning an array of LineInformation. An array of zero length in
''' slot 0 is passed through as is.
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
            ' A cast of an array reference keeps identity. The handler receives the exact array
            ' object that was placed in slot 0, so mutating it mutates the shared copy.
            Return CType(Me.results(0),LineInformation())
        End Get
    End Property
End Class

''' <summary>
''' Completion data for a call returning a single LineInformation. It is built once per completed
''' call and handed to the completion event.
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
    ''' Each read of Result repeats the error and cancellation check and the cast. The cost is
    ''' small, but a handler reading it in a loop can store it in a local variable instead.
    ''' </summary>
    Public ReadOnly Property Result() As LineInformation
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),LineInformation)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for a call returning one LineInformation. The results array may hold more than
''' one element, but only index 0 is ever read.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class UpdateLineInfoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Stores the array without checking its length. An empty array is accepted here and only
        ' fails later, when Result indexes slot 0.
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
''' Completion data for a call returning one LineInformation. UserState from the base lets a handler
''' tell apart several outstanding calls that share this event type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class DeleteLineRecordCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As LineInformation
        Get
            Me.RaiseExceptionIfNecessary
            ' A slot 0 holding an object of an unrelated type throws an InvalidCastException here.
            ' A slot 0 holding Nothing returns Nothing.
            Return CType(Me.results(0),LineInformation)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for a call returning one LineInformation. Error, Cancelled and UserState come
''' from the base and stay readable even when Result would throw.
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
    
    ''' <summary>
    ''' Returns the typed object only when both Error is Nothing and Cancelled is False. Any other
    ''' combination throws from the line below.
    ''' </summary>
    Public ReadOnly Property Result() As LineInformation
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),LineInformation)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for a call returning an array of JobInformation. As with the other list results,
''' a handler should expect Nothing as well as an empty array.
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
            ' For a cancelled call with no error, this line throws an InvalidOperationException. A
            ' handler that catches only TargetInvocationException would miss it.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),JobInformation())
        End Get
    End Property
End Class

''' <summary>
''' Completion data for a call returning a single JobInformation. The same private-array,
''' typed-Result pattern as above applies.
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
    
    ''' <summary>
    ''' Narrowing from Object needs no explicit conversion because Option Strict is Off. The CType
    ''' still checks the runtime type and throws when it does not fit.
    ''' </summary>
    Public ReadOnly Property Result() As JobInformation
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),JobInformation)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for a call returning one JobInformation. It has one private field and one
''' read-only property on top of the base members.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class UpdateJobInfoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Keeps only the array. The other three constructor arguments are not stored here because
        ' the base already exposes them.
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
''' Completion data for a call returning one JobInformation. Constructing it never throws for a bad
''' results array; any problem shows up only when Result is read.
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
            ' If Error is set, its exception becomes the InnerException of the
            ' TargetInvocationException thrown one line above. Handlers should unwrap it to see
            ' the original failure.
            Return CType(Me.results(0),JobInformation)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for a call returning one JobInformation. It follows the same construction and
''' read order as the other single-record classes.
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
    
    ''' <summary>
    ''' The return type is fixed at compile time. A change to the service's reply type must also be
    ''' made in this property and its cast to keep them in agreement.
    ''' </summary>
    Public ReadOnly Property Result() As JobInformation
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),JobInformation)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for a call returning a single BusUnitInformation. Only slot 0 of the results
''' array carries the reply.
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
            ' Example: with Error Nothing, Cancelled False and slot 0 holding a
            ' BusUnitInformation, the check passes and that same object is returned. With
            ' Cancelled True, the line above throws instead.
            Return CType(Me.results(0),BusUnitInformation)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for a call returning one BusUnitInformation. The base's UserState is whatever
''' object the caller supplied when starting the call, and Nothing if none was given.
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
    
    ''' <summary>
    ''' The property body is identical to the insert variant above. The two classes differ only in
    ''' which event they accompany.
    ''' </summary>
    Public ReadOnly Property Result() As BusUnitInformation
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),BusUnitInformation)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for a call returning one BusUnitInformation. As with every class here, the
''' results array is trusted to hold the right type at index 0.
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
    
    ''' <summary>
    ''' Result throws rather than returning a default when the call did not finish normally. A
    ''' deleted-record reply is therefore available only after a successful call.
    ''' </summary>
    Public ReadOnly Property Result() As BusUnitInformation
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),BusUnitInformation)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for a call whose reply is a String. Under Option Strict Off, the conversion from
''' Object follows Visual Basic string conversion rules.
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
            ' A Nothing in slot 0 gives Nothing here, not an empty string. Callers comparing the
            ' result should allow for both.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for a call returning an array of DatasetFilterQueryInformation. It is shaped
''' like the other list results.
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
            ' A reference cast of the whole array. If slot 0 held an array of some other element
            ' type, this would throw an InvalidCastException.
            Return CType(Me.results(0),DatasetFilterQueryInformation())
        End Get
    End Property
End Class

''' <summary>
''' Completion data for a call returning an array of TypeOfReportInformation. The error and
''' cancellation checks apply before the array is handed out.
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
    
    ''' <summary>
    ''' Like the other array results, this returns the stored array object itself. Sorting or
    ''' editing it in one handler affects anything else reading the same event data.
    ''' </summary>
    Public ReadOnly Property Result() As TypeOfReportInformation()
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),TypeOfReportInformation())
        End Get
    End Property
End Class

''' <summary>
''' Completion data for a call returning an array of TriggerParameterInformation. Construction
''' stores the raw array without touching its contents.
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
            ' Nothing in slot 0 passes through as Nothing. Iterating the result with For Each
            ' without a check would then throw a NullReferenceException.
            Return CType(Me.results(0),TriggerParameterInformation())
        End Get
    End Property
End Class

''' <summary>
''' Completion data for a call returning an array of OutputParameterInformation. Its read path is
''' the same as the list classes above.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetOutputParameterInformationListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As OutputParameterInformation()
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 0 must hold the whole array; the elements of results beyond index 0 are not
            ' gathered into this return value.
            Return CType(Me.results(0),OutputParameterInformation())
        End Get
    End Property
End Class

''' <summary>
''' Completion data for a call returning a single AutopublishReportInformation.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class SetAutopublishReportCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Reading this property on a failed call throws a TargetInvocationException. This is the same
    ''' rule as every other Result in the file.
    ''' </summary>
    Public ReadOnly Property Result() As AutopublishReportInformation
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),AutopublishReportInformation)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for a call returning one AutopublishReportInformation. It is constructed by
''' same-assembly code once the call has ended.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class UpdateAutopublishReportCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As AutopublishReportInformation
        Get
            ' Order matters here: the check must precede the cast. Otherwise a failed call with a
            ' partly filled array could hand back a stale or wrong object.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),AutopublishReportInformation)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for a call returning one AutopublishReportInformation. Its reply type matches
''' that of the set and update variants above.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class DeleteAutopublishReportInformationCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' The property is read-only and has no cache. Each read indexes the stored array afresh.
    ''' </summary>
    Public ReadOnly Property Result() As AutopublishReportInformation
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),AutopublishReportInformation)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for a call returning one AutopublishReportInformation. Error and Cancelled come
''' from the base and can be read without triggering any throw.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ActivateAutopublishReportInformationCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As AutopublishReportInformation
        Get
            Me.RaiseExceptionIfNecessary
            ' Returns Nothing when slot 0 is Nothing. It throws an InvalidCastException when slot
            ' 0 holds an object not compatible with AutopublishReportInformation.
            Return CType(Me.results(0),AutopublishReportInformation)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for a call whose reply is a String. That String is all a handler gets as the
''' call's answer, besides the base's Error.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class VerifyLinkRecordsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Conversion goes through Visual Basic's Object-to-String rules because Option Strict
            ' is Off. A boxed value of another simple type is therefore turned into text rather
            ' than rejected.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for a call replying with a String. It stores the results array in the same way
''' as the other classes here.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class DeleteIndependentRecordsByIDCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' A handler must not read this property for a cancelled call. Doing so throws an
    ''' InvalidOperationException instead of returning an empty string.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for a call returning an array of AutopublishReportInformation. It is the list
''' counterpart of the single-record classes above.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetAutopublishReportListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As AutopublishReportInformation()
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 0 is expected to be the entire array. An array with zero elements is returned
            ' unchanged, while Nothing is returned as Nothing.
            Return CType(Me.results(0),AutopublishReportInformation())
        End Get
    End Property
End Class

''' <summary>
''' Completion data for a call whose reply is a Boolean. As in the first class, a missing value
''' converts to False.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class InvokeAutopublishReportCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' A boxed Boolean unboxes directly here. Under Option Strict Off, a String such as
            ' "True" in slot 0 would also be converted rather than rejected.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for a call returning a single DataSourcePermInformation.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class InsertUserDataSourcePermRecordCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As DataSourcePermInformation
        Get
            Me.RaiseExceptionIfNecessary
            ' The cast runs only after the base check has passed. A failed call never exposes a
            ' partially built DataSourcePermInformation.
            Return CType(Me.results(0),DataSourcePermInformation)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for a call returning one DataSourcePermInformation. It is the same shape as the
''' insert variant just above.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class UpdateDataSourcePermRecordCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' There is no setter, so a handler cannot replace the reply. It can only change the returned
    ''' object's own members.
    ''' </summary>
    Public ReadOnly Property Result() As DataSourcePermInformation
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),DataSourcePermInformation)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for a call replying with a String. It is unlike the neighbouring permission
''' classes, which return a DataSourcePermInformation.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class SpUpdateDataSourcePermRecordCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' A Nothing reply stays Nothing after this CType. A handler that calls string methods
            ' on it without a check would throw.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for a call returning a single UserInformation.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class DeleteUserIdsDSPermissionCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As UserInformation
        Get
            Me.RaiseExceptionIfNecessary
            ' The check above throws before this line on error or cancellation. Handlers in doubt
            ' can read Error and Cancelled first, since those never throw.
            Return CType(Me.results(0),UserInformation)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for a call returning a single DataSourcePermInformation rather than an array,
''' despite handling a per-ID lookup.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetUserDataSourceListByIDCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As DataSourcePermInformation
        Get
            Me.RaiseExceptionIfNecessary
            ' The reply is one object. If the service ever filled slot 0 with an array, this cast
            ' would throw an InvalidCastException.
            Return CType(Me.results(0),DataSourcePermInformation)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for a call replying with a Boolean. A handler can treat that Boolean as a yes or
''' no answer once the call has finished.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetDataSourceAccessPermissionCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' A Nothing in slot 0 reads as False. A handler therefore cannot tell an explicit
            ' False from a missing value through Result alone.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for a call returning an array of Date values.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetEarliestLatestDatesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Date()
        Get
            Me.RaiseExceptionIfNecessary
            ' The array is cast as a whole, so each element keeps its stored value. If slot 0 is
            ' Nothing, Result is Nothing, and indexing the pair of dates would then throw.
            Return CType(Me.results(0),Date())
        End Get
    End Property
End Class

''' <summary>
''' Completion data for a call returning an array of Date values. It has the same read path as the
''' class just above.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetSampleDatesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Date()
        Get
            Me.RaiseExceptionIfNecessary
            ' An empty Date array passes through unchanged. Callers needing at least one date must
            ' check Length themselves.
            Return CType(Me.results(0),Date())
        End Get
    End Property
End Class

''' <summary>
''' Completion data for a call returning an array of DcsGenericInformation, handled like the other
''' list results.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetGenericIDwithValuesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As DcsGenericInformation()
        Get
            Me.RaiseExceptionIfNecessary
            ' The last list result follows the same rule as the rest. The base throws on error or
            ' cancellation, and then slot 0 is returned as the typed array, or Nothing if it held
            ' Nothing.
            Return CType(Me.results(0),DcsGenericInformation())
        End Get
    End Property
End Class
