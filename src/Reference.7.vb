' Carries the results of asynchronous calls to an XML web service, with one class per operation
' and each class deriving from AsyncCompletedEventArgs. Code in the same assembly builds an
' instance from four things: the reply's object array, any error, the cancellation flag and the
' caller's state token. That instance then reaches a completion handler. A handler reads Result,
' which first rethrows a stored error or cancellation and then converts the first element of the
' array to that operation's return type. The classes share no state, and each instance keeps only
' the array reference given to it. Option Strict Off permits late binding and implicit narrowing,
' though every conversion here is written as an explicit CType.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.xml.serialization


'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetLifeCycleDataReportCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the reply values as received. Only index 0 is ever read, so any further elements are
    ''' ignored.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend scope keeps construction inside this assembly, so outside handlers can read a
    ''' completion but cannot create one.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Visual Basic requires the base constructor call before any other statement. The base
        ' class keeps the error, cancel flag and user state and exposes them as Error, Cancelled
        ' and UserState.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As LifeCycleDataInformation()
        Get
            ' Throws a TargetInvocationException wrapping Error when the call failed, or an
            ' InvalidOperationException when it was cancelled. A handler should therefore test
            ' Error and Cancelled before touching Result.
            Me.RaiseExceptionIfNecessary
            ' This is a reference cast. An element that is not a LifeCycleDataInformation array
            ' raises InvalidCastException, while Nothing passes through as Nothing.
            Return CType(Me.results(0),LifeCycleDataInformation())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetInspPrgStatusInformationListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Private, so the reply can be reached only through Result, which guards it with the error
    ''' check.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Stores the caller's array reference, not a copy, so later writes to that array show up
        ' through Result.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As InspPrgStatusInformation()
        Get
            Me.RaiseExceptionIfNecessary
            ' Result does no caching, so each read repeats both the error check and the cast.
            Return CType(Me.results(0),InspPrgStatusInformation())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetSelectTblInformationListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' A null results array is accepted here and fails only later, with NullReferenceException,
    ''' when Result indexes it.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As SelectTblInformation()
        Get
            Me.RaiseExceptionIfNecessary
            ' An empty results array passes the error check and then fails with
            ' IndexOutOfRangeException at index 0.
            Return CType(Me.results(0),SelectTblInformation())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetAreaTblInformationListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As AreaTblInformation()
        Get
            ' When a call both failed and was cancelled, the base check reports the error first,
            ' so the handler sees a TargetInvocationException rather than
            ' InvalidOperationException.
            Me.RaiseExceptionIfNecessary
            ' A reply with no rows can arrive either as Nothing or as a zero-length array, and
            ' callers iterating the result need to handle both.
            Return CType(Me.results(0),AreaTblInformation())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetSystemAuditInformationListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' The array is kept as Object elements, so the typed view exists only in Result and
        ' nothing is converted until it is read.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As SystemAuditInformation()
        Get
            ' Guards the cast below. If the base class reports an error, index 0 is never
            ' inspected, even when it holds a value.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),SystemAuditInformation())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetSystemAuditReportListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Converts index 0 to String. Nothing stays Nothing rather than becoming an empty
            ' string, and a numeric element is turned into its text by the Visual Basic runtime
            ' rather than rejected.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class SendEMailCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' This constructor has the same shape as every other constructor in this file: the reply array
    ''' first, then the three values forwarded to the base class.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' The conversion to Boolean follows Visual Basic rules: Nothing becomes False and a
            ' string such as "True" is parsed. A missing reply value therefore looks the same as a
            ' real False result.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class QDMEMailCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' userState is the token given when the call was started. It comes back unchanged through
    ''' UserState, so a handler can tell overlapping calls of the same operation apart.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' Reading Result after a failure throws instead of returning Nothing, so a handler
            ' that wants a fallback text must check Error first.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetDataIntegritySPReportDetailsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Keeps the array only after the base class has taken the status values, and no code here
        ' ever replaces it.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' On a cancelled call this throws even if a value was stored at index 0, so a
            ' cancellation can never be mistaken for an empty report.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetDataIntegrityReportDetailsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As DataIntegrityReportInformation()
        Get
            Me.RaiseExceptionIfNecessary
            ' Returns the same array instance that was stored, so two reads of Result give one
            ' shared object and changes made through one are visible through the other.
            Return CType(Me.results(0),DataIntegrityReportInformation())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetIDataReportPartDetailsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' No validation happens at construction; a wrong element type surfaces only when Result is
        ' read.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As IDataReportPartInformation()
        Get
            Me.RaiseExceptionIfNecessary
            ' The element must be an IDataReportPartInformation array. A single
            ' IDataReportPartInformation stored at index 0 would fail this cast.
            Return CType(Me.results(0),IDataReportPartInformation())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class SetConfigActiveCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Several classes below hold the same ConfigActiveSetupInformation result type. Each still
        ' keeps its own results field, so instances never share storage.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As ConfigActiveSetupInformation
        Get
            Me.RaiseExceptionIfNecessary
            ' Returns a single ConfigActiveSetupInformation, unlike
            ' GetConfigActiveListCompletedEventArgs, which casts to an array. Storing one shape
            ' where the other is expected raises InvalidCastException.
            Return CType(Me.results(0),ConfigActiveSetupInformation)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class DeleteConfigActiveCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As ConfigActiveSetupInformation
        Get
            ' The check runs on every read, so a handler that catches the exception and reads
            ' Result again gets the same exception again.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),ConfigActiveSetupInformation)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class UpdateConfigActiveCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As ConfigActiveSetupInformation
        Get
            Me.RaiseExceptionIfNecessary
            ' The cast hands back the object itself with no defensive copy, so edits made by a
            ' handler change what later readers of Result see.
            Return CType(Me.results(0),ConfigActiveSetupInformation)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetConfigActiveListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' The base class also gets the exception object as given, and Error returns that same
        ' object rather than a wrapper.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As ConfigActiveSetupInformation()
        Get
            Me.RaiseExceptionIfNecessary
            ' The only list-typed Result among the ConfigActive classes. Its element must be an
            ' array, for example one holding three entries for three active configurations.
            Return CType(Me.results(0),ConfigActiveSetupInformation())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class SelectedConfigLevelActiveCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Stored only after MyBase.New returns, so the base state is complete before this field is
        ' set.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As ConfigActiveSetupInformation
        Get
            Me.RaiseExceptionIfNecessary
            ' This cast expects a single ConfigActiveSetupInformation, and an array stored at
            ' index 0 fails here.
            Return CType(Me.results(0),ConfigActiveSetupInformation)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class SetConfigSetupCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' The three ConfigSetupInformation classes that follow share the same field and
        ' constructor pattern, and each one depends on index 0 holding a single object.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As ConfigSetupInformation
        Get
            Me.RaiseExceptionIfNecessary
            ' Calling the base check before the cast means an error reply never reaches the cast,
            ' even when index 0 holds an unrelated object.
            Return CType(Me.results(0),ConfigSetupInformation)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class DeleteConfigSetupCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Assignment copies only the reference, and this field has no other writer, so it stays
        ' fixed for the instance's lifetime.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As ConfigSetupInformation
        Get
            Me.RaiseExceptionIfNecessary
            ' A Nothing element returns Nothing without an error, so callers must tell that apart
            ' from a populated ConfigSetupInformation.
            Return CType(Me.results(0),ConfigSetupInformation)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class UpdateConfigSetupCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Nothing here checks that the array has at least one element, so a bad reply is reported
        ' only when Result is read.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As ConfigSetupInformation
        Get
            Me.RaiseExceptionIfNecessary
            ' Uses the same single-object cast as the Set and Delete variants above. The three are
            ' kept apart only by class name.
            Return CType(Me.results(0),ConfigSetupInformation)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetConfigSetupListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As ConfigSetupInformation()
        Get
            Me.RaiseExceptionIfNecessary
            ' Expects an array of ConfigSetupInformation. Each element may itself be Nothing, and
            ' this cast leaves such entries untouched.
            Return CType(Me.results(0),ConfigSetupInformation())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ImportConfigSetupCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Result is plain text here rather than a setup object, so any structure in the reply
            ' must be parsed by the handler.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class SetConfigGroupCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' The ConfigGroup classes follow the same pattern, and only the cast target distinguishes
        ' them from the ConfigSetup classes.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As ConfigGroupInformation
        Get
            Me.RaiseExceptionIfNecessary
            ' A ConfigGroupInformation array stored at index 0 would raise InvalidCastException
            ' here, because this variant expects one object.
            Return CType(Me.results(0),ConfigGroupInformation)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class DeleteConfigGroupCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As ConfigGroupInformation
        Get
            Me.RaiseExceptionIfNecessary
            ' Returns the reply object as stored. Reading Result twice yields the same reference
            ' both times.
            Return CType(Me.results(0),ConfigGroupInformation)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class UpdateConfigGroupCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As ConfigGroupInformation
        Get
            Me.RaiseExceptionIfNecessary
            ' Guarded by the check on the line above, so a failed update never returns a stale or
            ' partial ConfigGroupInformation.
            Return CType(Me.results(0),ConfigGroupInformation)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetConfigGroupListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As ConfigGroupInformation()
        Get
            Me.RaiseExceptionIfNecessary
            ' The list variant for groups. A reply with zero groups can be Nothing or an empty
            ' array depending on what was stored at index 0.
            Return CType(Me.results(0),ConfigGroupInformation())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetConfigKeyValueCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' The array is kept whole even though this class exposes a single String, so any extra
        ' reply values remain out of reach.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Under Visual Basic conversion rules, a numeric value at index 0 such as 42 comes
            ' back as the text "42" rather than raising an error.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetConfigKeyDescriptionCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' A Nothing element gives Nothing here, which a handler that concatenates the result
            ' would treat as an empty string.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetDBVersionCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As DBVersionInformation()
        Get
            Me.RaiseExceptionIfNecessary
            ' The result is an array of DBVersionInformation, so a single version record must
            ' still arrive wrapped in an array of length 1.
            Return CType(Me.results(0),DBVersionInformation())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class UploadTemplateCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' A numeric element converts by Visual Basic rules: 0 gives False, and any other
            ' number, such as 1 or -1, gives True.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class SetCustomDataSetCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As CustomDataSetInformation()
        Get
            Me.RaiseExceptionIfNecessary
            ' The Set variant returns an array of CustomDataSetInformation, while
            ' DeleteCustomDataSetCompletedEventArgs further down returns a single object.
            Return CType(Me.results(0),CustomDataSetInformation())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetCustomDataSetCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As CustomDataSetInformation()
        Get
            Me.RaiseExceptionIfNecessary
            ' Reads only index 0, so a reply carrying more than one return value would lose
            ' everything past the first.
            Return CType(Me.results(0),CustomDataSetInformation())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetCustomDataSetListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As DataSet_DeviceInformation()
        Get
            Me.RaiseExceptionIfNecessary
            ' Casts to DataSet_DeviceInformation arrays, not CustomDataSetInformation, so the
            ' list, ById and Record variants share a different result type from the Set and Get
            ' ones.
            Return CType(Me.results(0),DataSet_DeviceInformation())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetCustomDataSetRecordByIDCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As DataSet_DeviceInformation()
        Get
            Me.RaiseExceptionIfNecessary
            ' An array of the CustomDataSetInformation type at index 0 would fail here even though
            ' the operation concerns the same data set.
            Return CType(Me.results(0),DataSet_DeviceInformation())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetCustomDataSetRecordCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As DataSet_DeviceInformation()
        Get
            Me.RaiseExceptionIfNecessary
            ' This has the same cast as the two classes above, so a handler shared between these
            ' three operations can treat Result uniformly.
            Return CType(Me.results(0),DataSet_DeviceInformation())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class UpdateCustomDataSetCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Exception and cancellation are left to the base class, and this class adds no status of
        ' its own.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As CustomDataSetInformation()
        Get
            Me.RaiseExceptionIfNecessary
            ' The Update variant returns an array, matching SetCustomDataSet and GetCustomDataSet
            ' rather than DeleteCustomDataSet.
            Return CType(Me.results(0),CustomDataSetInformation())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class DeleteCustomDataSetCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As CustomDataSetInformation
        Get
            Me.RaiseExceptionIfNecessary
            ' A single CustomDataSetInformation is returned here, so storing an array at index 0
            ' raises InvalidCastException.
            Return CType(Me.results(0),CustomDataSetInformation)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class SetDataEntryCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As DataEntryInformation
        Get
            Me.RaiseExceptionIfNecessary
            ' The result is one DataEntryInformation object, and the ByRecord variant below
            ' returns String instead.
            Return CType(Me.results(0),DataEntryInformation)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class SetDataEntryByRecordCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Returns text, so any success or failure indication is carried in the string itself
            ' and has to be interpreted by the handler.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetPreviousMeasureActualsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As NominalInformation()
        Get
            Me.RaiseExceptionIfNecessary
            ' The result is an array of NominalInformation, the same element type used by
            ' GetDataEntryPortalCompletedEventArgs.
            Return CType(Me.results(0),NominalInformation())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetDataEntryPortalCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As NominalInformation()
        Get
            Me.RaiseExceptionIfNecessary
            ' Follows the same check-then-cast sequence as above. Skipping the check would let a
            ' failed call return whatever sits at index 0.
            Return CType(Me.results(0),NominalInformation())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class VerifySequenceCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Unlike the reference-typed results above, the result here is a value type, so nothing at
        ' index 0 can surface as Nothing.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Long
        Get
            Me.RaiseExceptionIfNecessary
            ' Conversion to Long follows Visual Basic rules. Nothing becomes 0, and a Double is
            ' rounded to even, so 2.5 gives 2 and 3.5 gives 4. A value outside the Long range
            ' raises OverflowException.
            Return CType(Me.results(0),Long)
        End Get
    End Property
End Class
