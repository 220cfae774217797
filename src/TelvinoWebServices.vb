' Wraps the outcome of each asynchronous operation in its own typed event-argument class, each
' deriving from AsyncCompletedEventArgs. Every class follows the same path: code in this assembly
' builds it through a Friend constructor with an Object array of results, an exception or Nothing,
' a cancelled flag and the caller's user state, and the base class keeps the last three. Reading
' Result first calls RaiseExceptionIfNecessary, so a failed or cancelled operation surfaces as an
' exception rather than a value. Only after that check is the first array element cast to the
' operation's declared return type. The classes share no state with one another; each instance
' holds only its own results array.
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' Carries the outcome of a contact-user list lookup, exposed as an array of ContactInformation.
''' DebuggerStepThrough makes the debugger step over these members rather than into them.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class GetContactUserInformationListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Raw return values in order; only index 0 is ever read, so extra elements are ignored and an
    ''' empty array makes Result throw IndexOutOfRangeException.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend keeps construction inside this assembly; exception is Nothing on success, and
    ''' exception, cancelled and userState pass unchanged to the base class, which exposes them as
    ''' Error, Cancelled and UserState.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base constructor runs first, so Error and Cancelled are already set before anyone
        ' can read Result.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As ContactInformation()
        Get
            ' Throws a TargetInvocationException wrapping Error when one was recorded, or an
            ' InvalidOperationException when Cancelled is True. It must come before indexing
            ' because a failed call may carry a Nothing results array, and reading it first would
            ' hide the real error behind a NullReferenceException.
            Me.RaiseExceptionIfNecessary
            ' Succeeds when element 0 is a ContactInformation array or Nothing, and Nothing is
            ' returned as Nothing, not as an empty array; any other type raises
            ' InvalidCastException. Example: results = {arr} with three contacts in arr returns
            ' arr itself, length 3.
            Return CType(Me.results(0),ContactInformation())
        End Get
    End Property
End Class

''' <summary>
''' Carries the outcome of a role-id list request as a single String instead of an array.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class GetRoleIdsListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' results must hold at least one element when exception is Nothing and cancelled is False, or
    ''' Result fails on the index.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' CType from Object to String uses Visual Basic conversion rather than a plain cast,
            ' so a non-string value is converted to text. For example, results = {42} yields "42",
            ' results = {True} yields "True", and results = {Nothing} yields Nothing.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Carries the String outcome of a contact-user reassignment.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class ReassignContactUserCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As String
        Get
            ' A cancelled operation throws here even when results holds a valid string, so callers
            ' that want partial data must check Cancelled and Error themselves first.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Carries the outcome of a data-source lookup as an array of DataSourceInformation.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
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
            ' An element of another array type, such as an Object array, is not converted and
            ' raises InvalidCastException.
            Return CType(Me.results(0),DataSourceInformation())
        End Get
    End Property
End Class

''' <summary>
''' Carries the outcome of a part lookup as an array of PartInformation; the same element type is
''' returned by the part dropdown class further on.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class GetPartRecordCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' userState is whatever token the caller supplied; it comes back through UserState untouched,
    ''' which lets one handler tell overlapping requests apart.
    ''' </summary>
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
''' Carries a single PartInformation from a part insert, unlike the part lookup classes, which
''' return arrays.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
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
            ' Casts element 0 to one PartInformation; an array of parts in that slot raises
            ' InvalidCastException rather than yielding its first item.
            Return CType(Me.results(0),PartInformation)
        End Get
    End Property
End Class

''' <summary>
''' Carries device dropdown entries as an array of DeviceInformation.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class GetDevicedropdownCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As DeviceInformation()
        Get
            ' Repeated reads of Result check again and throw again each time while Error is set;
            ' nothing is cached.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),DeviceInformation())
        End Get
    End Property
End Class

''' <summary>
''' Carries part dropdown entries as an array of PartInformation.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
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
            ' Returns the stored array by reference, so changes a caller makes to its elements are
            ' seen by later reads of Result on the same instance.
            Return CType(Me.results(0),PartInformation())
        End Get
    End Property
End Class

''' <summary>
''' Carries one DataSet_DeviceInformation produced by a dataset insert.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class InsertDatasetRecordCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' A failed call may pass Nothing for results; Result never reaches the index in that case,
    ''' because the exception check throws first.
    ''' </summary>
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
''' Carries one DataSet_DeviceInformation returned by a dataset update.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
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
            ' A single object is expected here; an array of DataSet_DeviceInformation in slot 0
            ' raises InvalidCastException.
            Return CType(Me.results(0),DataSet_DeviceInformation)
        End Get
    End Property
End Class

''' <summary>
''' Carries one DataSet_DeviceInformation returned when a dataset record is deactivated.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class InActivateDatasetRecordCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' cancelled True with exception Nothing still makes Result throw, so both arguments decide
    ''' whether a value can be read.
    ''' </summary>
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
''' Carries one DataSet_DeviceInformation returned when a dataset record is activated, matching the
''' deactivation class above.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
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
''' Carries a list of dataset records as an array of DataSet_DeviceInformation.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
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
            ' A zero-length array passes the cast and is returned as is, so an empty result and a
            ' Nothing result reach the caller as different values.
            Return CType(Me.results(0),DataSet_DeviceInformation())
        End Get
    End Property
End Class

''' <summary>
''' Carries dataset records chosen by selection, as an array of DataSet_DeviceInformation.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class GetDataSetRecordBySelectionsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' results, exception, cancelled and userState are taken as given, with no checks, so any fault
    ''' in them only shows when Result is read.
    ''' </summary>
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
''' Carries dataset records looked up by id, as an array of DataSet_DeviceInformation.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class GetDataSetRecordByIDCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As DataSet_DeviceInformation()
        Get
            ' When both Error and Cancelled are set, the wrapped error is the one thrown.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),DataSet_DeviceInformation())
        End Get
    End Property
End Class

''' <summary>
''' Carries template records as an array of TemplateInformation; several classes below return the
''' same type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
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
            ' Example: results = {Nothing} with no error returns Nothing, so callers must test for
            ' Nothing before taking Length.
            Return CType(Me.results(0),TemplateInformation())
        End Get
    End Property
End Class

''' <summary>
''' Carries the Gdz-excluding template list as an array of TemplateInformation.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class GetNonGdzTemplatesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Only this assembly can create instances; outside code receives them already built.
    ''' </summary>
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
''' Carries the complete Gdz-excluding template list as an array of TemplateInformation.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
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
''' Carries template dropdown entries as an array of TemplateInformation.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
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
''' Carries supplier dropdown entries as an array of SupplierInformation.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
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
            ' Element 0 must be a SupplierInformation array or Nothing; a customer or program
            ' array in that slot raises InvalidCastException.
            Return CType(Me.results(0),SupplierInformation())
        End Get
    End Property
End Class

''' <summary>
''' Carries customer dropdown entries as an array of CustomerInformation.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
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
            Return CType(Me.results(0),CustomerInformation())
        End Get
    End Property
End Class

''' <summary>
''' Carries program dropdown entries as an array of ProgramInformation.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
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
''' Carries one DataSourceInformation produced by a data-source insert.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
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
            ' Single-object result: slot 0 holds one DataSourceInformation, unlike the data-source
            ' lookup class, whose slot 0 holds an array.
            Return CType(Me.results(0),DataSourceInformation)
        End Get
    End Property
End Class

''' <summary>
''' Carries one DataSourceInformation returned by a data-source update.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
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
''' Carries one TemplateInformation produced by a template insert.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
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
            Return CType(Me.results(0),TemplateInformation)
        End Get
    End Property
End Class

''' <summary>
''' Carries the Cvs file name as a String.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class GetCvsFileNameCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Converted by Visual Basic rules, so a numeric value in slot 0 comes back as its text
            ' form rather than raising an error.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Carries the Pda file name as a String.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class GetPdaFileNameCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Carries the String outcome of the XML-file-with-XSLT request.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class GetXmlFileIntegratedXsltCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Carries the Telvino file name as a String.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class GetTelvinoFileNameCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Carries template records as an array of TemplateInformation.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class GetTemplateRecordCompletedEventArgs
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
''' Carries shared template records as an array of TemplateInformation.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class GetTemplateSharedRecordCompletedEventArgs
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
''' Carries template search results as an array of TemplateInformation.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class GetSearchTemplateRecordCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As TemplateInformation()
        Get
            Me.RaiseExceptionIfNecessary
            ' An empty search result may arrive as an empty array or as Nothing; both pass the
            ' cast, so callers should handle each.
            Return CType(Me.results(0),TemplateInformation())
        End Get
    End Property
End Class

''' <summary>
''' Carries one DataSetupInformation returned by a data-setup delete.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class DeleteDataSetupRecordCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As DataSetupInformation
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),DataSetupInformation)
        End Get
    End Property
End Class

''' <summary>
''' Carries one TemplateInformation returned by a template delete.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class DeleteTemplateRecordCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As TemplateInformation
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),TemplateInformation)
        End Get
    End Property
End Class

''' <summary>
''' Carries the String outcome of the delete check by autopublish.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class DeleteTemplateVerifyByAutopublishCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Carries the String outcome of the template-in-AP check.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class VerifyTemplateInAPCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Carries one DataSetupInformation returned by the data-setup update lookup.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class GetDataSetupUpdateRecordCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As DataSetupInformation
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),DataSetupInformation)
        End Get
    End Property
End Class

''' <summary>
''' Carries one DataSetupInformation returned after a data-setup update is written.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class UpdateDataSetupUpdateRecordCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As DataSetupInformation
        Get
            Me.RaiseExceptionIfNecessary
            ' The same single-object cast as the lookup class above, so either class can feed code
            ' that expects one DataSetupInformation.
            Return CType(Me.results(0),DataSetupInformation)
        End Get
    End Property
End Class

''' <summary>
''' Carries one ContactInformation produced by a contact insert.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class InsertContactRecordCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As ContactInformation
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),ContactInformation)
        End Get
    End Property
End Class

''' <summary>
''' Carries the String outcome of a contact import.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class ImportContactsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' results = {Nothing} with no error returns Nothing; callers that parse the text must
            ' check for Nothing first.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Carries contact records as an array of ContactInformation, the same type the contact-user list
''' class returns.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class GetContactRecordCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As ContactInformation()
        Get
            Me.RaiseExceptionIfNecessary
            ' Element 0 must be a ContactInformation array or Nothing; a single ContactInformation
            ' there raises InvalidCastException rather than being wrapped in an array.
            Return CType(Me.results(0),ContactInformation())
        End Get
    End Property
End Class
