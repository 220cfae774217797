' Carries the outcome of each finished asynchronous web-service call to its completion handlers,
' with one class per operation, each wrapping the raw result array alongside the error,
' cancellation flag and caller state kept by AsyncCompletedEventArgs. Code in the same assembly
' builds an instance through the Friend constructor once a call ends and passes in the values that
' call produced. A handler then reads Result, which first raises any stored failure or
' cancellation and only then converts element 0 of the array to the type that operation returns.
' The array reference is the only state each class adds, and it is set once in the constructor.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' Hands the outcome of one finished call to its handlers. The attributes make the debugger step
''' over these members and tell designers to open the class as code rather than as a visual
''' component.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class SetActivityUserCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the values the call produced. Only element 0 is ever read, and the constructor stores
    ''' the reference it receives, so later changes that the array's owner makes to it show through
    ''' Result.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend, so only code in this assembly can build one. The exception, cancelled and userState
    ''' arguments go to the base class, which exposes them as Error, Cancelled and UserState.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base state must exist before anything reads it, and Visual Basic requires this call
        ' to be the constructor's first statement.
        MyBase.New(exception, cancelled, userState)
        ' A Nothing or empty array is accepted here without complaint. The fault only appears when
        ' Result indexes element 0, as a NullReferenceException or an IndexOutOfRangeException.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Gives the single object the call yielded, typed as ActivityUserInformation.
    ''' </summary>
    Public ReadOnly Property Result() As ActivityUserInformation
        Get
            ' Throws a TargetInvocationException wrapping Error if the call failed, or an
            ' InvalidOperationException if it was cancelled. Error is checked before Cancelled, so
            ' no value from a broken call is ever read.
            Me.RaiseExceptionIfNecessary
            ' For a class type, CType acts as a cast: a Nothing element yields Nothing, and an
            ' element of any other type throws InvalidCastException.
            Return CType(Me.results(0),ActivityUserInformation)
        End Get
    End Property
End Class

''' <summary>
''' Completion arguments for an operation whose single result is text.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class SLErrorLogfileCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Each read repeats the failure check, so reading Result twice after a failed call throws
    ''' twice.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' CType to String goes through the Visual Basic conversion runtime rather than a plain
            ' cast. A boxed number 5 comes back as "5", and Nothing stays Nothing.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Completion arguments for an operation that returns a list of business units.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class FindAvailableBusinessUnitsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Returns the array object itself, not a copy, so a handler that edits its elements changes
    ''' what every later reader of this instance sees.
    ''' </summary>
    Public ReadOnly Property Result() As BusUnitInformation()
        Get
            Me.RaiseExceptionIfNecessary
            ' The cast lets Nothing through unchanged, so a handler that loops over Result without
            ' a null test fails when element 0 is Nothing.
            Return CType(Me.results(0),BusUnitInformation())
        End Get
    End Property
End Class

''' <summary>
''' Same result type as GetDataSourcedropdownCompletedEventArgs and
''' GetDataSourcedropdownFilterListCompletedEventArgs, but kept as a separate class so each
''' operation's completed event has its own argument type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class GetAccessibleDataSourceCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' A cancelled call throws here even if results holds data, because the check runs before the
    ''' array is touched.
    ''' </summary>
    Public ReadOnly Property Result() As DataSourceInformation()
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),DataSourceInformation())
        End Get
    End Property
End Class

''' <summary>
''' Completion arguments for an operation returning PartInformation records.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class GetPartInformationListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' An empty array (Length 0) and Nothing are both possible outcomes of the cast, and only the
    ''' former can be looped over safely.
    ''' </summary>
    Public ReadOnly Property Result() As PartInformation()
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),PartInformation())
        End Get
    End Property
End Class

''' <summary>
''' Element type matches GetDataSetInformationListCompletedEventArgs. The two classes differ only in
''' which operation's event they serve.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class GetDataSetDeviceInformationListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Read Result only inside a handler or after completion, because the array arrives through the
    ''' constructor and never changes afterwards.
    ''' </summary>
    Public ReadOnly Property Result() As DataSet_DeviceInformation()
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),DataSet_DeviceInformation())
        End Get
    End Property
End Class

''' <summary>
''' Completion arguments for an operation that returns a 64-bit count.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class GetNumberOfRecordsInBetweenDatesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' A value type, so unlike the array results above, no Nothing can come back from this
    ''' property.
    ''' </summary>
    Public ReadOnly Property Result() As Long
        Get
            Me.RaiseExceptionIfNecessary
            ' CType from Object to Long uses the Visual Basic runtime: a boxed Integer 42 becomes
            ' 42, the string "17" becomes 17, a non-numeric string throws InvalidCastException,
            ' and Nothing becomes 0. A zero result therefore cannot be told apart from a missing
            ' element.
            Return CType(Me.results(0),Long)
        End Get
    End Property
End Class

''' <summary>
''' Completion arguments for an operation whose result is raw bytes.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class GetExportDataCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Gives the byte array as received, without a copy, so writes into it are visible to any other
    ''' handler holding this instance.
    ''' </summary>
    Public ReadOnly Property Result() As Byte()
        Get
            Me.RaiseExceptionIfNecessary
            ' Array cast: Nothing passes through, and an element that is not a Byte array throws
            ' InvalidCastException rather than being converted.
            Return CType(Me.results(0),Byte())
        End Get
    End Property
End Class

''' <summary>
''' Same byte-array shape as GetExportDataCompletedEventArgs, serving a different operation's
''' completed event.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class GetExportDataByJobCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Callers should test for Nothing as well as for Length 0 before decoding these bytes, since
    ''' the cast permits both.
    ''' </summary>
    Public ReadOnly Property Result() As Byte()
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Byte())
        End Get
    End Property
End Class

''' <summary>
''' Byte-array completion arguments, selected by the operation that raised the event rather than by
''' any field here.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class GetExportTemplateDataByIDCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' If Error is set, this throws before results is read, so a Nothing array from a failed call
    ''' never causes a NullReferenceException here.
    ''' </summary>
    Public ReadOnly Property Result() As Byte()
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Byte())
        End Get
    End Property
End Class

''' <summary>
''' Another byte-array result, kept distinct so its completed event has its own argument type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class GetExportXMLDataInByteCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Returns the stored Byte array unchanged. Interpreting its contents is up to the handler.
    ''' </summary>
    Public ReadOnly Property Result() As Byte()
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Byte())
        End Get
    End Property
End Class

''' <summary>
''' Completion arguments for an operation whose single result is a string.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class GetExportDataFileNameCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Conversion rules match SLErrorLogfileCompletedEventArgs.Result: a non-string element is
    ''' converted to text instead of raising InvalidCastException.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' String result for its own operation's completed event.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class GetExportDataMeasureddateCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' An empty string and Nothing are both possible here and are distinct values, so a test with
    ''' String.IsNullOrEmpty covers both.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Completion arguments carrying a Long count.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class GetExportDataFeaturesMeasuredCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Nothing in element 0 converts to 0, and a Double 3.6 would round to 4 under the runtime's
    ''' Long conversion.
    ''' </summary>
    Public ReadOnly Property Result() As Long
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Long)
        End Get
    End Property
End Class

''' <summary>
''' Long count result for this operation's completed event.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class GetExportDataMeasurementsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' A String element in a numeric format parses, for example "250" gives 250, while text such as
    ''' "n/a" throws InvalidCastException after the failure check has already passed.
    ''' </summary>
    Public ReadOnly Property Result() As Long
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Long)
        End Get
    End Property
End Class

''' <summary>
''' Long count result, shaped the same way as the other count classes.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class GetCustomMeasurementsCountCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' A value outside the Long range, such as a Decimal larger than Long.MaxValue, throws
    ''' OverflowException during the conversion.
    ''' </summary>
    Public ReadOnly Property Result() As Long
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Long)
        End Get
    End Property
End Class

''' <summary>
''' Long count result for its own completed event.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class GetExportDataFeaturesInspecCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' As with every Result here, the error and cancel checks run on each read, and no value is
    ''' cached between reads.
    ''' </summary>
    Public ReadOnly Property Result() As Long
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Long)
        End Get
    End Property
End Class

''' <summary>
''' Long count result for its own completed event.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class GetExportDataCountCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Reading this after a cancellation throws InvalidOperationException, so read Cancelled first
    ''' when a cancelled call is an expected outcome.
    ''' </summary>
    Public ReadOnly Property Result() As Long
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Long)
        End Get
    End Property
End Class

''' <summary>
''' Completion arguments for an operation whose result is a 32-bit Integer.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class IsCustomDataSetCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Integer, not Boolean, so callers compare the number themselves. The property does not reduce
    ''' it to true or false.
    ''' </summary>
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            ' Runtime conversion to Integer: a boxed Boolean True becomes -1 and False becomes 0,
            ' Nothing becomes 0, and a Long beyond Integer range, such as 3000000000, throws
            ' OverflowException.
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

''' <summary>
''' Completion arguments for an operation that returns one ProgramInformation object.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class InsertProgramRecordCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' One object, not an array. Compare GetProgramRecordCompletedEventArgs, whose Result is an
    ''' array of the same type.
    ''' </summary>
    Public ReadOnly Property Result() As ProgramInformation
        Get
            Me.RaiseExceptionIfNecessary
            ' A Nothing element gives Nothing, so check it before reading members of the returned
            ' object.
            Return CType(Me.results(0),ProgramInformation)
        End Get
    End Property
End Class

''' <summary>
''' Completion arguments for an operation returning a ProgramInformation array.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class GetProgramRecordCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Returns the same array reference each time it is read, so two handlers see each other's
    ''' element edits.
    ''' </summary>
    Public ReadOnly Property Result() As ProgramInformation()
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),ProgramInformation())
        End Get
    End Property
End Class

''' <summary>
''' Completion arguments for an operation returning one DataSetupInformation object.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class InsertDataSetupRecordCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Single-object counterpart of GetDataSetupRecordCompletedEventArgs.Result.
    ''' </summary>
    Public ReadOnly Property Result() As DataSetupInformation
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),DataSetupInformation)
        End Get
    End Property
End Class

''' <summary>
''' Completion arguments for an operation returning a DataSetupInformation array.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class GetDataSetupRecordCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Cast rules as for the other array results: Nothing passes, and a mismatched element type
    ''' throws InvalidCastException.
    ''' </summary>
    Public ReadOnly Property Result() As DataSetupInformation()
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),DataSetupInformation())
        End Get
    End Property
End Class

''' <summary>
''' Completion arguments for an operation returning DataSetupViewInformation records.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class GetDataSetupViewRecordCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Array form. GetDataSetupViewParentRecordCompletedEventArgs returns a single object of this
    ''' same element type.
    ''' </summary>
    Public ReadOnly Property Result() As DataSetupViewInformation()
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),DataSetupViewInformation())
        End Get
    End Property
End Class

''' <summary>
''' Completion arguments for an operation returning DataSetupViewChildInformation records.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class GetDataSetupViewChildRecordCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Only element 0 of results is used. Any further elements the constructor received are
    ''' ignored.
    ''' </summary>
    Public ReadOnly Property Result() As DataSetupViewChildInformation()
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),DataSetupViewChildInformation())
        End Get
    End Property
End Class

''' <summary>
''' Completion arguments for an operation returning a single DataSetupViewInformation object.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class GetDataSetupViewParentRecordCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Returns one object, so an element holding a DataSetupViewInformation array would throw
    ''' InvalidCastException rather than yield its first item.
    ''' </summary>
    Public ReadOnly Property Result() As DataSetupViewInformation
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),DataSetupViewInformation)
        End Get
    End Property
End Class

''' <summary>
''' Completion arguments whose Result shares its type with
''' GetAccessibleDataSourceCompletedEventArgs.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class GetDataSourcedropdownCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' The failure check precedes the cast, so a cancelled call never reaches the indexing step.
    ''' </summary>
    Public ReadOnly Property Result() As DataSourceInformation()
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),DataSourceInformation())
        End Get
    End Property
End Class

''' <summary>
''' Completion arguments for a filtered variant returning the same DataSourceInformation array type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class GetDataSourcedropdownFilterListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Result type is identical to GetDataSourcedropdownCompletedEventArgs. Handlers tell the two
    ''' apart only by which event raised them.
    ''' </summary>
    Public ReadOnly Property Result() As DataSourceInformation()
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),DataSourceInformation())
        End Get
    End Property
End Class

''' <summary>
''' Completion arguments for an operation returning a DeviceInformation array.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class GetDeviceInformationListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Same type as GetDeviceListCompletedEventArgs.Result, but raised by a different operation's
    ''' event.
    ''' </summary>
    Public ReadOnly Property Result() As DeviceInformation()
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),DeviceInformation())
        End Get
    End Property
End Class

''' <summary>
''' Completion arguments returning a DeviceInformation array for its own operation.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class GetDeviceListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Returns the stored array reference, so sorting it in one handler reorders it for every other
    ''' reader.
    ''' </summary>
    Public ReadOnly Property Result() As DeviceInformation()
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),DeviceInformation())
        End Get
    End Property
End Class

''' <summary>
''' Completion arguments for an operation returning one DeviceInformation object.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class InsertDeviceRecordCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Single-object result, shaped the same as the update and delete variants that follow.
    ''' </summary>
    Public ReadOnly Property Result() As DeviceInformation
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),DeviceInformation)
        End Get
    End Property
End Class

''' <summary>
''' Completion arguments returning one DeviceInformation object for its own operation.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class UpdateDeviceRecordCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Nothing is a possible value here, so test for it before reading fields of the returned
    ''' object.
    ''' </summary>
    Public ReadOnly Property Result() As DeviceInformation
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),DeviceInformation)
        End Get
    End Property
End Class

''' <summary>
''' Completion arguments returning one DeviceInformation object for its own operation.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class DeleteDeviceRecordCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' A failed call throws TargetInvocationException here, and the original exception is its
    ''' InnerException.
    ''' </summary>
    Public ReadOnly Property Result() As DeviceInformation
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),DeviceInformation)
        End Get
    End Property
End Class

''' <summary>
''' Completion arguments sharing their result type with
''' GetDataSetDeviceInformationListCompletedEventArgs.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class GetDataSetInformationListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' The cast neither copies nor validates elements. Individual entries in the returned array may
    ''' be Nothing.
    ''' </summary>
    Public ReadOnly Property Result() As DataSet_DeviceInformation()
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),DataSet_DeviceInformation())
        End Get
    End Property
End Class

''' <summary>
''' Completion arguments for an operation returning a TranslatorInformation array.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class GetTranslatorInformationListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Array form. GetTranslatorInfoCompletedEventArgs returns a single object of this element
    ''' type.
    ''' </summary>
    Public ReadOnly Property Result() As TranslatorInformation()
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),TranslatorInformation())
        End Get
    End Property
End Class

''' <summary>
''' Completion arguments for an operation whose single result is a string.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class UpdateTranslatorInfoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Converted through the runtime, so a non-string element becomes its text form, and Nothing
    ''' stays Nothing.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Completion arguments for an operation returning one TranslatorInformation object.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class GetTranslatorInfoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' A class-type cast, so an element holding an array of TranslatorInformation throws
    ''' InvalidCastException.
    ''' </summary>
    Public ReadOnly Property Result() As TranslatorInformation
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),TranslatorInformation)
        End Get
    End Property
End Class

''' <summary>
''' Completion arguments returning a TranslatorInformation array for its own operation.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class FindTranslatorListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Same element type as GetTranslatorInformationListCompletedEventArgs. Only the raising event
    ''' differs.
    ''' </summary>
    Public ReadOnly Property Result() As TranslatorInformation()
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),TranslatorInformation())
        End Get
    End Property
End Class

''' <summary>
''' Completion arguments for an operation returning one TranslatorInformation object.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class ActiveDeactiveDcsTranslatorCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' The cancel check runs on every read, so UserState and Cancelled stay readable after
    ''' cancellation even though this property throws.
    ''' </summary>
    Public ReadOnly Property Result() As TranslatorInformation
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),TranslatorInformation)
        End Get
    End Property
End Class

''' <summary>
''' Completion arguments for an operation whose single result is a string.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class GetTranslatorextInformationCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' The string is returned as received after conversion. Any parsing of its contents is left to
    ''' the handler.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Completion arguments for an operation returning a ContactInformation array.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class GetContactInformationListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Like every array result here, the reference is returned as is, so handlers should not assume
    ''' exclusive ownership of it.
    ''' </summary>
    Public ReadOnly Property Result() As ContactInformation()
        Get
            Me.RaiseExceptionIfNecessary
            ' Element 0 must hold a ContactInformation array or Nothing. Any other type throws
            ' InvalidCastException here.
            Return CType(Me.results(0),ContactInformation())
        End Get
    End Property
End Class
