' Carries the outcome of each asynchronous web-service call to its completion handler. Every class
' pairs the base AsyncCompletedEventArgs state (Error, Cancelled, UserState) with a private Object
' array of reply values. Both are supplied through a Friend constructor, so only code in this
' assembly creates these objects and handlers only read them. Each Result property calls
' RaiseExceptionIfNecessary first and then converts element 0 of the array to that operation's
' return type. A handler must therefore check Error and Cancelled before reading Result, or be
' ready to catch what it throws. Option Strict Off lets the CType calls use the Visual Basic
' runtime conversions for Integer, Long, Boolean and String results.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols



''' <summary>
''' Completion data for the tool-list call, whose Result is an array of McToolInformation.
''' DebuggerStepThrough makes the debugger step over these members, and DesignerCategory("code")
''' keeps the class out of the visual designer.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetMcToolListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values for the call. Only index 0 is ever read, so extra entries are ignored. An empty
    ''' array makes Result throw IndexOutOfRangeException, and a Nothing array makes it throw
    ''' NullReferenceException.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend scope limits construction to this assembly. The base constructor stores exception,
    ''' cancelled and userState, which handlers read back through Error, Cancelled and UserState.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As McToolInformation()
        Get
            ' Checks Error before Cancelled. A set Error is rethrown wrapped in
            ' TargetInvocationException; otherwise Cancelled True raises
            ' InvalidOperationException. Only a clean completion reaches the cast.
            Me.RaiseExceptionIfNecessary
            ' A direct cast to the array type. An entry of any other type raises
            ' InvalidCastException, and a Nothing entry comes back as Nothing, so check it before
            ' looping over it.
            Return CType(Me.results(0),McToolInformation())
        End Get
    End Property
End Class

''' <summary>
''' Completion data for inserting a tool record. Unlike the list class above, Result is one
''' McToolInformation, not an array.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class InsertMcToolRecordCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Keeps the caller's array itself rather than a copy, so Result sees whatever the array
        ' holds at the moment the property is read.
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As McToolInformation
        Get
            ' With Error set, a handler reading Result gets a TargetInvocationException whose
            ' InnerException is that Error, not the stored value.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),McToolInformation)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for updating a tool record. Result is a single McToolInformation and can be read
''' only after a completion with no Error and Cancelled False.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class UpdateMcToolRecordCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As McToolInformation
        Get
            Me.RaiseExceptionIfNecessary
            ' Element 0 must be a McToolInformation or Nothing; anything else raises
            ' InvalidCastException.
            Return CType(Me.results(0),McToolInformation)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for deleting a tool record. It returns a McToolInformation rather than a flag,
''' taken from element 0 of the reply.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class DeleteMcToolRecordCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As McToolInformation
        Get
            ' Example: after a cancelled call, Cancelled is True and Error is Nothing, so this
            ' line throws InvalidOperationException and the return below is never reached.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),McToolInformation)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for the tool-record call named Deactiveate. Result again carries one
''' McToolInformation.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class DeactiveateMcToolRecordCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' The base class exposes userState as UserState, which a handler can use to tell apart the
    ''' completions of several calls running at once.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As McToolInformation
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),McToolInformation)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for the operator-list call. Result is an array of McOperatorInformation.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetMcOperatorListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As McOperatorInformation()
        Get
            Me.RaiseExceptionIfNecessary
            ' A Nothing entry is returned as Nothing rather than as an empty array, so a handler
            ' that loops over Result should test for it first.
            Return CType(Me.results(0),McOperatorInformation())
        End Get
    End Property
End Class

''' <summary>
''' Completion data for inserting an operator record. Result is one McOperatorInformation.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class InsertMcOperatorRecordCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As McOperatorInformation
        Get
            ' Every read of Result repeats the status check. Because the object never changes
            ' after construction, each read gives the same outcome.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),McOperatorInformation)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for updating an operator record, built the same way as its insert and delete
''' neighbours.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class UpdateMcOperatorRecordCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As McOperatorInformation
        Get
            Me.RaiseExceptionIfNecessary
            ' A cast only, with no copy: the handler receives the very McOperatorInformation
            ' object held in element 0.
            Return CType(Me.results(0),McOperatorInformation)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for deleting an operator record. Result returns the McOperatorInformation in
''' element 0.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class DeleteMcOperatorRecordCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Results are stored even when cancelled is True; the getter then throws before it uses them.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As McOperatorInformation
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),McOperatorInformation)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for the operator call named Deactiveate. It has the same single
''' McOperatorInformation result as the three classes before it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class DeactiveateMcOperatorRecordCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As McOperatorInformation
        Get
            ' Must stay ahead of the cast, so that a failed or cancelled call reports through an
            ' exception instead of through whatever element 0 holds.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),McOperatorInformation)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for looking up operators by user ID. Result is an array of
''' McOperatorInformation, so the type allows several entries or none.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetOperatorInfoFromUserIDCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As McOperatorInformation()
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),McOperatorInformation())
        End Get
    End Property
End Class

''' <summary>
''' Completion data for listing machines by line. Result is an array of MachineInformation.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetMachineListbyLineCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As MachineInformation()
        Get
            Me.RaiseExceptionIfNecessary
            ' Follows the same conversion rule as the other array results: a wrong type gives
            ' InvalidCastException, and Nothing stays Nothing.
            Return CType(Me.results(0),MachineInformation())
        End Get
    End Property
End Class

''' <summary>
''' Completion data for the machine-state-ID call. Result is an Integer.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetMachineStateIDCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            ' With Option Strict Off, converting Object to Integer goes through the Visual Basic
            ' runtime. A Nothing entry yields 0, a boxed Integer 7 yields 7, and a boxed Long
            ' above Integer.MaxValue raises OverflowException.
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for the batch-ID call. Result is an Integer, converted the same way as in the
''' class above.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetBatchIDCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            ' Since Nothing converts to 0, a handler cannot use this value alone to tell an empty
            ' reply from a genuine ID of 0.
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for the job-name-and-batch-ID lookup by data-set ID. Result is an array of
''' BatchInformation.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetJobNameAndBatchIDByDataSetIDCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As BatchInformation()
        Get
            Me.RaiseExceptionIfNecessary
            ' Returns the stored array object itself, so changes a handler makes to its elements
            ' are visible to anything else holding this event argument.
            Return CType(Me.results(0),BatchInformation())
        End Get
    End Property
End Class

''' <summary>
''' Completion data for the machine-status report call. Result is an array of
''' MachineStatusReportInformation.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetMachineStatusReportListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As MachineStatusReportInformation()
        Get
            ' Any exception passed to the constructor reaches the handler here wrapped in
            ' TargetInvocationException. Read e.Error directly to get it unwrapped.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),MachineStatusReportInformation())
        End Get
    End Property
End Class

''' <summary>
''' Completion data for the state-levels list. Result is an array of DcsGenericInformation.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetStateLevelsListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As DcsGenericInformation()
        Get
            Me.RaiseExceptionIfNecessary
            ' Only the first reply value is used; any further entries in the array stay unread.
            Return CType(Me.results(0),DcsGenericInformation())
        End Get
    End Property
End Class

''' <summary>
''' Completion data for inserting a satellite station. Result is a Long.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class InsertSatelliteStationCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Long
        Get
            Me.RaiseExceptionIfNecessary
            ' Converting Object to Long uses the runtime conversion. Nothing gives 0, a boxed
            ' Integer 42 widens to 42, and a numeric string such as "42" is parsed rather than
            ' rejected.
            Return CType(Me.results(0),Long)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for updating a satellite station's end time. Result is a Long.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class UpdateSatelliteStationEndTimeCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Long
        Get
            Me.RaiseExceptionIfNecessary
            ' A non-numeric string in element 0 raises InvalidCastException here, after the status
            ' checks have already passed.
            Return CType(Me.results(0),Long)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for listing batches with job details by job name. Result is an array of
''' BatchInformation, the same element type as the data-set lookup above.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetBatchListWithJobDetailsByJobNameCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As BatchInformation()
        Get
            Me.RaiseExceptionIfNecessary
            ' Reaching this line means Error is Nothing and Cancelled is False, so only the array
            ' access and the cast can still fail.
            Return CType(Me.results(0),BatchInformation())
        End Get
    End Property
End Class

''' <summary>
''' Completion data for the set-batch call. Its Result is the only String-typed result in these
''' classes.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class SetBatchCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Under Option Strict Off, CType to String converts rather than casts. A boxed number
            ' 5 comes back as "5", and Nothing comes back as Nothing.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for the active-machine list. Result is an array of MachineInformation, the same
''' element type as the by-line list.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetActiveMachineListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Set once by the constructor and never reassigned, so the reply stays fixed for as long as a
    ''' handler holds the object.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As MachineInformation()
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),MachineInformation())
        End Get
    End Property
End Class

''' <summary>
''' Completion data for listing the active states of a machine by ID. Result is an array of
''' McStateInformation.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetActiveMcStateListByMachineIDCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As McStateInformation()
        Get
            Me.RaiseExceptionIfNecessary
            ' An empty array in element 0 passes the cast and is returned unchanged.
            Return CType(Me.results(0),McStateInformation())
        End Get
    End Property
End Class

''' <summary>
''' Completion data for the job-inspections call. Result is an array of JobDBInspInformation.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetJobInspectionsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As JobDBInspInformation()
        Get
            ' Throws before any value is read, so a handler cannot get partial data from a failed
            ' call through Result.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),JobDBInspInformation())
        End Get
    End Property
End Class

''' <summary>
''' Completion data for finding the machine behind a data set. Result is one MachineInformation, not
''' an array.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetMachineFromDatasetCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As MachineInformation
        Get
            Me.RaiseExceptionIfNecessary
            ' A Nothing entry returns Nothing, so a handler must test it before reading its
            ' members.
            Return CType(Me.results(0),MachineInformation)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for the job-exceptions call. Result is an array of JobDBExptInformation.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetJobExceptionsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' When Result is read, exception takes priority over cancelled, because the base check looks
    ''' at Error first.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As JobDBExptInformation()
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),JobDBExptInformation())
        End Get
    End Property
End Class

''' <summary>
''' Completion data for the part dashboard status call. Result is an array of
''' PartDashBoardInformation.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetPartDashBoardStatusCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As PartDashBoardInformation()
        Get
            Me.RaiseExceptionIfNecessary
            ' Element 0 must already be a PartDashBoardInformation array; no element-by-element
            ' conversion is attempted.
            Return CType(Me.results(0),PartDashBoardInformation())
        End Get
    End Property
End Class

''' <summary>
''' Completion data for the active satellite-station list. Result is an array of
''' SatelliteStationInformation.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetActiveSatelliteStationListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As SatelliteStationInformation()
        Get
            ' Cancelled with no Error raises InvalidOperationException here, so a handler for
            ' calls that can be cancelled should check Cancelled before reading Result.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),SatelliteStationInformation())
        End Get
    End Property
End Class

''' <summary>
''' Completion data for fetching autopublish reports by ApID. Result is an array of
''' AutopublishReportInformation.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetAutopublishReportByApIDCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As AutopublishReportInformation()
        Get
            Me.RaiseExceptionIfNecessary
            ' Follows the same pattern as the other array results: the status is checked, then
            ' element 0 is cast without conversion.
            Return CType(Me.results(0),AutopublishReportInformation())
        End Get
    End Property
End Class

''' <summary>
''' Completion data for the resolve-machine-exception call. Result is a Long.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ResolveMachineExceptionCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Long
        Get
            Me.RaiseExceptionIfNecessary
            ' Nothing converts to 0. A boxed Double such as 2.5 rounds to 2 under the runtime's
            ' banker's rounding rather than raising an error.
            Return CType(Me.results(0),Long)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for inserting a resolution. Result is a Long.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class InsertResolutionCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Each read repeats both the status check and the conversion; nothing is cached, so that cost
    ''' is paid on every access.
    ''' </summary>
    Public ReadOnly Property Result() As Long
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Long)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for inserting a machine state. Result is a Long.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class InsertMachineStateCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Long
        Get
            Me.RaiseExceptionIfNecessary
            ' Under Visual Basic conversion rules, a boxed Boolean True in element 0 would convert
            ' to -1 here instead of failing.
            Return CType(Me.results(0),Long)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for the satellite-station list. Result is an array of
''' SatelliteStationSessionInformation, a different element type from the active-station list above.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetSatelliteStationListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As SatelliteStationSessionInformation()
        Get
            Me.RaiseExceptionIfNecessary
            ' Element 0 must be a SatelliteStationSessionInformation array or Nothing; anything
            ' else raises InvalidCastException.
            Return CType(Me.results(0),SatelliteStationSessionInformation())
        End Get
    End Property
End Class

''' <summary>
''' Completion data for listing customers by job ID. Result is an array of CustomerInformation.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetCustomersListByJobIDCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Private and assigned only in the constructor. Of this array, only element 0 is reachable
    ''' from outside, and only through Result.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As CustomerInformation()
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),CustomerInformation())
        End Get
    End Property
End Class

''' <summary>
''' Completion data for fetching the work order tied to a data set. Result is one
''' WorkOrderInformation.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetWorkOrderForDatasetCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As WorkOrderInformation
        Get
            Me.RaiseExceptionIfNecessary
            ' Returns Nothing when element 0 is Nothing, so callers need a Nothing check before
            ' using the value.
            Return CType(Me.results(0),WorkOrderInformation)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for the work-order submit list. Result is an array of
''' WorkOrderSubmitInformation.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class WorkOrderSubmitListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As WorkOrderSubmitInformation()
        Get
            ' Example: a call with userState "A" that is cancelled still delivers "A" in
            ' UserState, but reading Result throws.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),WorkOrderSubmitInformation())
        End Get
    End Property
End Class

''' <summary>
''' Completion data for updating a satellite station's time. Result is a Long, converted like the
''' end-time update above.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class UpdateSatelliteStationTimeCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Long
        Get
            Me.RaiseExceptionIfNecessary
            ' The Long conversion accepts any boxed numeric type, but a boxed Decimal beyond
            ' Long's range raises OverflowException.
            Return CType(Me.results(0),Long)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for creating a batch ID together with a work order. Result is a single Long.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CreateBatchIdAndWorkOrderCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Long
        Get
            Me.RaiseExceptionIfNecessary
            ' One Long is all the handler gets; any second value in the reply array is not
            ' exposed.
            Return CType(Me.results(0),Long)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for verifying a batch by job ID, McStateId and data-set ID. Result is a Boolean.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class VerifyBatchByJobIDMcStateIdDataSetIDCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' Converting Object to Boolean uses the runtime conversion. Nothing gives False, a
            ' boxed 0 gives False, any other number gives True, and the strings "True" or "False"
            ' are parsed.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for verifying a batch name by data-set ID. Result is a Boolean.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class VerifyBatchNameByDataSetIDCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' Because Nothing also converts to False, a missing value and a genuine False look the
            ' same to the handler.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for looking up a job ID by job name. Result is an Integer.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetJobIDByJobNameCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            ' The Integer conversion applies again: Nothing gives 0, a boxed Long 5 gives 5, and a
            ' boxed Long outside Integer range raises OverflowException.
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class
