' Carries the results of asynchronous web service calls to their completion handlers. Each class
' pairs an object array from a finished call with the error, cancellation flag and user state kept
' by AsyncCompletedEventArgs, and exposes only slot 0 of that array, cast to one type, as Result.
' Reading Result runs the base class check first, so a handler must test Error and Cancelled
' before touching Result or the getter throws. The classes share no state; each instance holds
' only its own array reference. Option Strict Off lets the casts to String, Boolean and Integer
' use Visual Basic's loose conversion rules.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' Event data for a call whose payload is an array of BatchInformation. DebuggerStepThrough makes
''' the debugger step over these members, and DesignerCategory "code" makes the designer open the
''' class as code rather than as a visual surface.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Class GetBatchIDListIncludeGlobalAndByDataSetIDCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Raw return values of the call; only index 0 is ever read, so any further slots are ignored.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend, so only code in the same assembly can build one; the four arguments mirror what a
    ''' completed call hands back.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base constructor stores the exception, cancellation flag and user state that
        ' RaiseExceptionIfNecessary later checks, so these must reach the base unchanged.
        MyBase.New(exception, cancelled, userState)
        ' The array is kept by reference, not copied, so a later change to its slot 0 by whoever
        ' built it changes what Result returns.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Returns the BatchInformation array in slot 0, or Nothing if that slot is Nothing; a slot
    ''' holding any other type makes the cast throw InvalidCastException.
    ''' </summary>
    Public ReadOnly Property Result() As BatchInformation()
        Get
            ' Throws a TargetInvocationException wrapping Error when Error is set, or an
            ' InvalidOperationException when Cancelled is True, so a failed call never yields a
            ' result here.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),BatchInformation())
        End Get
    End Property
End Class

''' <summary>
''' Event data for a call whose payload is a single String.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Class GetXMLDataBySQLQueryCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Same shape as in the other classes: slot 0 carries the value and nothing else is read.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' With Option Strict Off the cast goes through Visual Basic string conversion, so a boxed
    ''' Integer 42 in slot 0 comes back as "42" instead of throwing.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            ' Must run before the cast; if it were skipped, a failed call with an empty or Nothing
            ' array would fail with an index or null error rather than the real one.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Event data for a call whose payload is an array of DataSetupViewInformation.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Class GetSearchDataSetupViewRecordNewCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Accepts a Nothing results array; that only fails later, when Result indexes it.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' An array cast, not a conversion: the slot must already hold a DataSetupViewInformation array
    ''' or the cast throws.
    ''' </summary>
    Public ReadOnly Property Result() As DataSetupViewInformation()
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),DataSetupViewInformation())
        End Get
    End Property
End Class

''' <summary>
''' Event data for a call whose payload is an array of ManageDataInformation.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Class GetManageMeasListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' An empty array in slot 0 comes back as an empty array, while Nothing in slot 0 comes back as
    ''' Nothing, so callers should check for both.
    ''' </summary>
    Public ReadOnly Property Result() As ManageDataInformation()
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),ManageDataInformation())
        End Get
    End Property
End Class

''' <summary>
''' Event data for a call whose payload is a single BusUnitInformation object.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Class ActivateBussinesRecordCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' A reference cast: a matching object is returned as it is, and Nothing passes through as
    ''' Nothing.
    ''' </summary>
    Public ReadOnly Property Result() As BusUnitInformation
        Get
            ' Reading Result a second time repeats this check, so it throws again for the same
            ' failed call.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),BusUnitInformation)
        End Get
    End Property
End Class

''' <summary>
''' Event data for a call whose payload is a single SupplierInformation object, despite the company
''' wording in the class name.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Class ActivateCompanyRecordCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Returns a SupplierInformation object, so handlers get supplier data here rather than a
    ''' separate company type.
    ''' </summary>
    Public ReadOnly Property Result() As SupplierInformation
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),SupplierInformation)
        End Get
    End Property
End Class

''' <summary>
''' Event data for a call whose payload is a single CustomerInformation object.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Class ActivateCustomerRecordCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' The cast throws InvalidCastException if slot 0 holds an object of a different class.
    ''' </summary>
    Public ReadOnly Property Result() As CustomerInformation
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),CustomerInformation)
        End Get
    End Property
End Class

''' <summary>
''' Event data for a call whose payload is a single ProgramInformation object.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Class ActivateProgramRecordCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' The userState argument is passed through untouched, so a handler can read UserState to match
    ''' this completion to the call that started it.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As ProgramInformation
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),ProgramInformation)
        End Get
    End Property
End Class

''' <summary>
''' Event data for a call whose payload is a single DataSetupInformation object.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Class ActivateDataSetupRecordCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Reads only the first array element; a results array of length 0 makes this throw
    ''' IndexOutOfRangeException after the error check passes.
    ''' </summary>
    Public ReadOnly Property Result() As DataSetupInformation
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),DataSetupInformation)
        End Get
    End Property
End Class

''' <summary>
''' Event data for a call whose payload is a single String.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Class DeleteNominalForDatasetCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Under loose conversion, Nothing in slot 0 stays Nothing rather than becoming an empty
    ''' string.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Event data for a call whose payload is a byte array.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Class GetExportDataBatchDownLoadCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' An array cast with no conversion: slot 0 must hold a Byte array, and Nothing passes through
    ''' as Nothing, not as a zero-length array.
    ''' </summary>
    Public ReadOnly Property Result() As Byte()
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Byte())
        End Get
    End Property
End Class

''' <summary>
''' Event data for a call whose payload is a single String.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Class UpdateDataSourcePermForDataSourceCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' A boxed Boolean True in slot 0 would be converted to the text "True" here rather than
    ''' rejected.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Event data for a call whose payload is an array of DataSet_DeviceInformation.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Class GetDataSetDeviceDetailInformationListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Slot 0 must hold exactly a DataSet_DeviceInformation array; a general Object array with the
    ''' same items still fails the cast.
    ''' </summary>
    Public ReadOnly Property Result() As DataSet_DeviceInformation()
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),DataSet_DeviceInformation())
        End Get
    End Property
End Class

''' <summary>
''' Event data for a call whose payload is a single Boolean.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Class SetDatapullSessionsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Loose conversion applies: Nothing in slot 0 gives False, and a String "True" gives True,
    ''' while a String such as "yes" throws InvalidCastException.
    ''' </summary>
    Public ReadOnly Property Result() As Boolean
        Get
            ' Runs before the conversion, so a cancelled call throws instead of reporting False.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

''' <summary>
''' Event data for a call whose payload is a single String.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Class GetAtransLogReportCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Under loose conversion a boxed Double 1.5 in slot 0 comes back as "1.5".
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Event data for a call whose payload is a single DataSourceInformation object.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Class ActivateDatasourceRecordCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' A reference cast with no conversion step; only a DataSourceInformation object or Nothing
    ''' passes.
    ''' </summary>
    Public ReadOnly Property Result() As DataSourceInformation
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),DataSourceInformation)
        End Get
    End Property
End Class

''' <summary>
''' Event data for a call whose payload is a single TemplateInformation object.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Class ActivateTemplateRecordCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Stores the four values but checks none of them; all validation happens when Result is read.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Returns slot 0 as TemplateInformation after the error check.
    ''' </summary>
    Public ReadOnly Property Result() As TemplateInformation
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),TemplateInformation)
        End Get
    End Property
End Class

''' <summary>
''' Event data for a call whose payload is an array of DcsGenericInformation.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Class GetAuxListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Same element type as the next class, so the two differ only in which call fills them.
    ''' </summary>
    Public ReadOnly Property Result() As DcsGenericInformation()
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),DcsGenericInformation())
        End Get
    End Property
End Class

''' <summary>
''' Event data for a call whose payload is an array of DcsGenericInformation.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Class GetAuxValuesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' A handler that never reads Result never triggers the error check here, so it must test Error
    ''' itself.
    ''' </summary>
    Public ReadOnly Property Result() As DcsGenericInformation()
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),DcsGenericInformation())
        End Get
    End Property
End Class

''' <summary>
''' Event data for a call whose payload is a single String.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Class SendGroupEmailCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Returns the text in slot 0; what that text means is set by the remote call, not checked
    ''' here.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Event data for a call whose payload is a byte array.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Class GetExportDataByMeasXMLCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' The returned array is the one stored in slot 0, so writes to it by a handler change what
    ''' later reads of Result see.
    ''' </summary>
    Public ReadOnly Property Result() As Byte()
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Byte())
        End Get
    End Property
End Class

''' <summary>
''' Event data for a call whose payload is a single String.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Class GetBinCreationCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Loose conversion: a Char "A" in slot 0 would come back as the String "A".
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Event data for a call whose payload is a single String.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Class GetDPSessionFileCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Slot 0 is converted, not checked, so any value with a Visual Basic string conversion is
    ''' accepted.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Event data for a call whose payload is a String, not a Boolean, even though the name reads like
''' a yes-or-no question.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Class IsDatasetUsedInHlcCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Callers get text back and must compare it themselves; no Boolean conversion happens here.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Event data for a call whose payload is a String, not a Boolean, despite the question-style name.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Class IsDatasetUsedInSummaryStatsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Like the previous class, the answer arrives as text in slot 0 and is returned without
    ''' interpretation.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Event data for a call whose payload is a single String.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Class SendEmailForFileUploadCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Returns slot 0 as text after the error check.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Event data for a call whose payload is a single String.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Class SendSMSForFileUploadCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' A failed call throws from the getter and never yields this text.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Event data for a call whose payload is a single String.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Class SendEmailDPFailureCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Nothing in slot 0 returns Nothing, so handlers that call string methods on the result should
    ''' test for it.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Event data for a call whose payload is a single Boolean.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Class IsPendingFilesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Loose conversion: a boxed Integer 0 in slot 0 gives False, and any nonzero number, such as
    ''' 3, gives True.
    ''' </summary>
    Public ReadOnly Property Result() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

''' <summary>
''' Event data for a call whose payload is a single Boolean.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Class AddFileUploadCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Nothing in slot 0 reads as False, so a missing value and a real False look the same to the
    ''' caller.
    ''' </summary>
    Public ReadOnly Property Result() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

''' <summary>
''' Event data for a call whose payload is a single Integer.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Class GetErrorCountBetweenIntervalCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Loose conversion: Nothing gives 0, the String "7" gives 7, and a Double 2.5 gives 2 because
    ''' rounding goes to the nearest even number; a value beyond the Integer range throws
    ''' OverflowException.
    ''' </summary>
    Public ReadOnly Property Result() As Integer
        Get
            ' Runs first, so a failed call throws rather than returning 0.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

''' <summary>
''' Event data for a call whose payload is an Integer array.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Class GetLicenseNumOfTokensCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' An array cast, not an element-by-element conversion: a Long array or an Object array of
    ''' numbers in slot 0 throws InvalidCastException.
    ''' </summary>
    Public ReadOnly Property Result() As Integer()
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Integer())
        End Get
    End Property
End Class

''' <summary>
''' Event data for a call whose payload is a single Boolean.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Class VerifyEligibleActivateUserCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Returns the converted slot 0 value after the error check; a Nothing value reads as False.
    ''' </summary>
    Public ReadOnly Property Result() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

''' <summary>
''' Event data for a call whose payload is a single UserInformation object.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Class ActivateUserRecordCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Nothing in slot 0 passes through as Nothing, so callers cannot assume an object is present.
    ''' </summary>
    Public ReadOnly Property Result() As UserInformation
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),UserInformation)
        End Get
    End Property
End Class

''' <summary>
''' Event data for a call whose payload is an array of UserInformation.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Class GetDeactivatedUserSetupRecordCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Returns slot 0 as a UserInformation array; no filtering or copying happens here.
    ''' </summary>
    Public ReadOnly Property Result() As UserInformation()
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),UserInformation())
        End Get
    End Property
End Class

''' <summary>
''' Event data for a call whose payload is an array of UserInformation, the same type as the
''' previous class.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Class GetUserSearchDeactivatedRecordCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Returns slot 0 as a UserInformation array, so code built for the previous class's Result
    ''' works on this one unchanged.
    ''' </summary>
    Public ReadOnly Property Result() As UserInformation()
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),UserInformation())
        End Get
    End Property
End Class

''' <summary>
''' Event data for a call whose payload is an array of MeasureValuesInformation.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Class GetMeasureDataLastNCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' How many elements come back is decided by the remote call; this getter returns whatever
    ''' array slot 0 holds.
    ''' </summary>
    Public ReadOnly Property Result() As MeasureValuesInformation()
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),MeasureValuesInformation())
        End Get
    End Property
End Class

''' <summary>
''' Event data for a call whose payload is a single Boolean.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Class VerifyEncryptTokenCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' A String "False" in slot 0 converts to False and "True" to True; other text throws
    ''' InvalidCastException under loose conversion.
    ''' </summary>
    Public ReadOnly Property Result() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

''' <summary>
''' Event data for a call whose payload is a single Boolean.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Class UpdateEncryptTokenCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Returns the converted slot 0 value only when the call neither failed nor was cancelled.
    ''' </summary>
    Public ReadOnly Property Result() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

''' <summary>
''' Event data for a call whose payload is a single Boolean.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Class SetBusinessIDsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Boxed numbers convert by zero test: 0 gives False, and 1 or -1 gives True.
    ''' </summary>
    Public ReadOnly Property Result() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

''' <summary>
''' Event data for a call whose payload is an array of DataSourceInformation.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
Public Class GetDataSourceListByCompanyCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Like every constructor here, it passes the error, cancellation flag and state to the base
    ''' and keeps the array for Result.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Slot 0 must hold a DataSourceInformation array; an array of a different element type makes
    ''' the cast throw.
    ''' </summary>
    Public ReadOnly Property Result() As DataSourceInformation()
        Get
            ' The last class follows the same order as the rest: the error check before the cast,
            ' so failures surface as the call's own exception.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),DataSourceInformation())
        End Get
    End Property
End Class
