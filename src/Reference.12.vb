' Wraps the outcome of asynchronous web service calls so that completion handlers can read a typed
' value. Every class here has the same shape. A Friend constructor passes the exception, the
' cancellation flag and the user state to AsyncCompletedEventArgs and keeps the raw results array.
' A read-only Result property first lets the base class throw for a failed or cancelled call, then
' converts element zero of that array to the class's return type. The classes differ only in that
' type: several information arrays, single information objects, String, Long, Integer and Boolean.
' No instance shares state with another, and only code in the same assembly can build one.
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' Completion data for an asynchronous call whose Result is an array of TelvinoLastNInformation.
''' DebuggerStepThrough makes the debugger step over these members instead of into them.
''' DesignerCategory("code") opens the file in the code editor instead of a designer.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetLastNReportTypeCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the raw values of the completed call. This is the very array passed to the
    ''' constructor, not a copy. Only element zero is ever read, so any further elements are
    ''' ignored.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Because the constructor is Friend, only code in this assembly can create these arguments.
    ''' The results array may be Nothing when exception is set or cancelled is True, because Result
    ''' never indexes it in those cases.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base class keeps these three values and exposes them as Error, Cancelled and
        ' UserState. Result depends on the first two through RaiseExceptionIfNecessary.
        MyBase.New(exception, cancelled, userState)
        ' Every later read of Result indexes this stored reference, so replacing the field would
        ' change what every Result read returns.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Each read repeats the check and the cast and returns the same array reference. Changes a
    ''' caller makes to the array's elements are therefore seen by later reads.
    ''' </summary>
    Public ReadOnly Property Result() As TelvinoLastNInformation()
        Get
            ' This call must come before the index below. It throws a TargetInvocationException
            ' wrapping Error when the call failed, and an InvalidOperationException when it was
            ' cancelled. A failed call therefore surfaces its own error rather than a
            ' NullReferenceException from a missing results array.
            Me.RaiseExceptionIfNecessary
            ' This is a reference conversion. If element zero is Nothing, Result returns Nothing;
            ' if it holds any other type, an InvalidCastException is thrown. Example: results =
            ' {arr}, where arr holds three TelvinoLastNInformation items, returns arr itself,
            ' three items long.
            Return CType(Me.results(0),TelvinoLastNInformation())
        End Get
    End Property
End Class

''' <summary>
''' Follows the same pattern as the class above, except that Result yields a FavoriteInformation
''' array.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class AddFavoritesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Only index zero of this array matters to Result.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The results array may be Nothing on a failed or cancelled call, since Result throws before
    ''' indexing it.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Each read checks the outcome again before casting, so reading Result after a cancellation
    ''' always throws, never returns Nothing.
    ''' </summary>
    Public ReadOnly Property Result() As FavoriteInformation()
        Get
            Me.RaiseExceptionIfNecessary
            ' An empty results array throws IndexOutOfRangeException here, and a wrong element
            ' type throws InvalidCastException.
            Return CType(Me.results(0),FavoriteInformation())
        End Get
    End Property
End Class

''' <summary>
''' Its Result type and behaviour match AddFavoritesCompletedEventArgs exactly; only the class name
''' differs.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class DeleteFavoritesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' The stored reference is kept as given, so later changes to the caller's array show through
    ''' Result.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Result yields Nothing when element zero is Nothing, and yields an empty array when the call
    ''' returned zero favorites.
    ''' </summary>
    Public ReadOnly Property Result() As FavoriteInformation()
        Get
            ' Throws first for Error or Cancelled, so the index below runs only for a successful
            ' call.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),FavoriteInformation())
        End Get
    End Property
End Class

''' <summary>
''' This is the third class returning a FavoriteInformation array. Result works the same way here as
''' in the two classes above.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ChangeEmailAlertCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Passes the exception, the cancellation flag and the user state straight to the base class
    ''' unchanged.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As FavoriteInformation()
        Get
            Me.RaiseExceptionIfNecessary
            ' Returns the element itself, not a copy, so two reads give the same array instance.
            Return CType(Me.results(0),FavoriteInformation())
        End Get
    End Property
End Class

''' <summary>
''' Result yields an HLReportInformation array taken from element zero of the stored results.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetHLLevel2ReportCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' This array is read, never written after construction.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' A successful call whose element zero holds an HLReportInformation array of length five
    ''' returns exactly that five-item array.
    ''' </summary>
    Public ReadOnly Property Result() As HLReportInformation()
        Get
            ' For a cancelled call this throws InvalidOperationException even when the results
            ' array is filled.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),HLReportInformation())
        End Get
    End Property
End Class

''' <summary>
''' Its shape and Result type match GetHLLevel2ReportCompletedEventArgs.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetHLLevel3ReportCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Results may be Nothing when an exception is supplied, because Result never reaches the index
    ''' in that case.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As HLReportInformation()
        Get
            Me.RaiseExceptionIfNecessary
            ' The conversion fails with InvalidCastException if element zero holds a single
            ' HLReportInformation rather than an array of them.
            Return CType(Me.results(0),HLReportInformation())
        End Get
    End Property
End Class

''' <summary>
''' Result yields a PartSearchInformation array.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetFavoritesListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Keeps the caller's array reference; Result reads only position zero.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Checks the outcome on every read, then casts element zero.
    ''' </summary>
    Public ReadOnly Property Result() As PartSearchInformation()
        Get
            Me.RaiseExceptionIfNecessary
            ' Nothing in element zero comes back as Nothing; callers must test for it before using
            ' Length.
            Return CType(Me.results(0),PartSearchInformation())
        End Get
    End Property
End Class

''' <summary>
''' Its shape and Result type match GetFavoritesListCompletedEventArgs; Result also yields a
''' PartSearchInformation array.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetFavoritesListTopNCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Error, Cancelled and UserState are stored by the base class, while this class stores only
    ''' the results.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As PartSearchInformation()
        Get
            ' Throws TargetInvocationException wrapping Error when the call failed, before any
            ' indexing happens.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),PartSearchInformation())
        End Get
    End Property
End Class

''' <summary>
''' Result yields an HLReportInformation array.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetManagementReportListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' The cancelled flag set here decides whether Result throws InvalidOperationException.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As HLReportInformation()
        Get
            Me.RaiseExceptionIfNecessary
            ' Returns the array found at index zero as is; an extra second element, if present, is
            ' never looked at.
            Return CType(Me.results(0),HLReportInformation())
        End Get
    End Property
End Class

''' <summary>
''' Its Result type, an HLReportInformation array, is the same as in
''' GetManagementReportListCompletedEventArgs.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetManagementReportListByIDCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' This is the sole storage of the call's values in this class.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As HLReportInformation()
        Get
            ' The check must stay ahead of the index so that a failed call with no results reports
            ' its real error.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),HLReportInformation())
        End Get
    End Property
End Class

''' <summary>
''' Result yields an HLReportInformation array from element zero.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetHighLevelReportWithPistPpPpkCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Passing cancelled as True makes every later Result read throw.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As HLReportInformation()
        Get
            Me.RaiseExceptionIfNecessary
            ' Element zero must be an HLReportInformation array or Nothing; anything else raises
            ' InvalidCastException.
            Return CType(Me.results(0),HLReportInformation())
        End Get
    End Property
End Class

''' <summary>
''' Result yields an array of HLCLevelOneInformaion, the type name as declared elsewhere.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetLevelOneInformationCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Element zero of this array becomes Result; the rest is ignored.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Each read validates and casts again, returning the same instance every time.
    ''' </summary>
    Public ReadOnly Property Result() As HLCLevelOneInformaion()
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),HLCLevelOneInformaion())
        End Get
    End Property
End Class

''' <summary>
''' Shares its Result type with GetLevelOneInformationCompletedEventArgs and
''' GetConfigNameListCompletedEventArgs.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetLevelOneInformationByConfigIDCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Results may be Nothing whenever exception is non-Nothing, since Result throws before the
    ''' index.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As HLCLevelOneInformaion()
        Get
            Me.RaiseExceptionIfNecessary
            ' An empty results array raises IndexOutOfRangeException here, even though the call
            ' itself succeeded.
            Return CType(Me.results(0),HLCLevelOneInformaion())
        End Get
    End Property
End Class

''' <summary>
''' Result yields an HLCStatisticsInformation array.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetHLCStatisticsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Stores the caller's reference without copying it.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As HLCStatisticsInformation()
        Get
            ' Both the failed case and the cancelled case end here with an exception; only success
            ' proceeds.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),HLCStatisticsInformation())
        End Get
    End Property
End Class

''' <summary>
''' Result yields a DataSourceInformation array.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetHLCDataSourcedropdownCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' The userState given here is returned unchanged through the base UserState property, so a
    ''' handler can match this completion to its request.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As DataSourceInformation()
        Get
            Me.RaiseExceptionIfNecessary
            ' If element zero is Nothing, the handler receives Nothing rather than an empty array.
            Return CType(Me.results(0),DataSourceInformation())
        End Get
    End Property
End Class

''' <summary>
''' Its Result type, a DataSourceInformation array, is the same as in the class above.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetHLCLevel1DataSourcedropdownCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Only the base class checks exception and cancelled; this constructor stores results without
    ''' inspecting them.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As DataSourceInformation()
        Get
            Me.RaiseExceptionIfNecessary
            ' The cast happens on every read; it does not convert element by element, it
            ' reinterprets the whole array reference.
            Return CType(Me.results(0),DataSourceInformation())
        End Get
    End Property
End Class

''' <summary>
''' Result is a String here. The String conversion differs from the array casts above, because it
''' can turn non-string values into text.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class InsertLevelOneInformationCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' For this class, element zero is expected to be a String.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Reads check the outcome first and then convert element zero to text.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Converting Object to String in Visual Basic returns Nothing for Nothing and formats
            ' other values as text. For example, a boxed Integer 7 becomes "7" and a boxed Boolean
            ' True becomes "True".
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Result is a String, converted the same way as in InsertLevelOneInformationCompletedEventArgs.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class InsertLevelTwoInformationCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' A failed call may supply Nothing for results without harm, since Result throws first.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Element zero is Nothing gives Nothing, and a String in element zero comes back
            ' unchanged.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Result is a String.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class UpdateLevelTwoInformationCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' The three base values go to AsyncCompletedEventArgs exactly as received.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' A non-string value in element zero is turned into text rather than rejected; for
            ' example, a boxed Long 12 yields "12".
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Result is a String, obtained by converting element zero.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class DeleteHLCCongurationCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' The cancelled flag passed here overrides any results: Result throws
    ''' InvalidOperationException even if element zero is set.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Returns Nothing when element zero is Nothing, so callers cannot rely on getting an
            ' empty string.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Result yields an array of HLCLevelOneInformaion, like the two GetLevelOneInformation classes.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetConfigNameListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Stores results for the single read path in Result.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As HLCLevelOneInformaion()
        Get
            Me.RaiseExceptionIfNecessary
            ' This is a reference cast of element zero; a mismatched element type throws
            ' InvalidCastException.
            Return CType(Me.results(0),HLCLevelOneInformaion())
        End Get
    End Property
End Class

''' <summary>
''' Result is a Long. Visual Basic's numeric conversion applies here, so the value need not be boxed
''' as a Long.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class InsertSetupNameCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Element zero is expected to hold the numeric outcome of the call.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Because Long is a value type, Result can never be Nothing; any missing value shows up as
    ''' zero instead.
    ''' </summary>
    Public ReadOnly Property Result() As Long
        Get
            Me.RaiseExceptionIfNecessary
            ' Nothing converts to 0, and a numeric string such as "42" parses to 42. A boxed
            ' Double rounds half to even, so 2.5 gives 2 and 3.5 gives 4. Non-numeric text throws
            ' InvalidCastException.
            Return CType(Me.results(0),Long)
        End Get
    End Property
End Class

''' <summary>
''' Result yields an HLCSetupInformation array.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetSetupNameListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' The array is held exactly as passed; only index zero is consulted.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As HLCSetupInformation()
        Get
            Me.RaiseExceptionIfNecessary
            ' Nothing in element zero is returned as Nothing rather than as an empty array.
            Return CType(Me.results(0),HLCSetupInformation())
        End Get
    End Property
End Class

''' <summary>
''' Its shape and Result type match GetSetupNameListCompletedEventArgs.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetSetupNameListBySetupIDCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Results may be Nothing when the call failed or was cancelled.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As HLCSetupInformation()
        Get
            Me.RaiseExceptionIfNecessary
            ' Returns the same array instance on every successful read.
            Return CType(Me.results(0),HLCSetupInformation())
        End Get
    End Property
End Class

''' <summary>
''' Result is a Boolean, converted from element zero with Visual Basic's Boolean conversion.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class NameUpdateAvailabilityCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Element zero is expected to carry the Boolean outcome.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' As a value type, Result cannot be Nothing. A missing value reads as False, which is
    ''' indistinguishable from a real False.
    ''' </summary>
    Public ReadOnly Property Result() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' Nothing converts to False. A boxed number converts to False when zero and True
            ' otherwise, and the text "True" or "False" parses to the matching value.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

''' <summary>
''' Result is a String.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CleanupExpDetailCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' The base class records the exception; this class never inspects it directly.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Non-string values in element zero are formatted as text; Nothing stays Nothing.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Result is a String, converted from element zero in the same way as the other String classes.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class StopStartStopCleanupServiceCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Every argument is forwarded or stored unchanged.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' An empty results array raises IndexOutOfRangeException here after a successful call.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Result is an Integer, produced by Visual Basic's numeric conversion of element zero.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetNumberOfActiveUsersCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Element zero is expected to hold a count.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Result cannot be Nothing; a missing element zero reads as 0.
    ''' </summary>
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            ' Nothing gives 0. A boxed Long within the Integer range converts normally, but a
            ' boxed Long of 3000000000 throws OverflowException, since it exceeds
            ' Integer.MaxValue.
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

''' <summary>
''' Result is an Integer, converted the same way as in GetNumberOfActiveUsersCompletedEventArgs.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetNumberOfActiveQdmViewerUsersCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Results may be Nothing for a failed or cancelled call.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            ' A numeric string such as "15" parses to 15, while text that is not a number throws
            ' InvalidCastException.
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

''' <summary>
''' Result yields a LegendListInformation array.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetLegendListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Keeps the caller's array; only index zero feeds Result.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As LegendListInformation()
        Get
            Me.RaiseExceptionIfNecessary
            ' Reference cast: Nothing passes through, and any other type throws
            ' InvalidCastException.
            Return CType(Me.results(0),LegendListInformation())
        End Get
    End Property
End Class

''' <summary>
''' Result is a single LegendListParametersInformation object, not an array.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class SetLegendListParametersCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Element zero should hold one LegendListParametersInformation instance.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Returns the same object on each read, so changes a caller makes to it persist across reads.
    ''' </summary>
    Public ReadOnly Property Result() As LegendListParametersInformation
        Get
            Me.RaiseExceptionIfNecessary
            ' An array of LegendListParametersInformation in element zero would fail this cast,
            ' because the expected type is a single instance.
            Return CType(Me.results(0),LegendListParametersInformation)
        End Get
    End Property
End Class

''' <summary>
''' Result is a single AutopublishReportInformation object.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetAutopublishReportInfoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' A failed call may pass Nothing for results; Result raises the stored error before indexing.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As AutopublishReportInformation
        Get
            Me.RaiseExceptionIfNecessary
            ' Element zero Nothing gives Nothing, so callers must check before using the object's
            ' members.
            Return CType(Me.results(0),AutopublishReportInformation)
        End Get
    End Property
End Class

''' <summary>
''' Result is an array of AutopublishReportInformation, unlike the single object returned by
''' GetAutopublishReportInfoCompletedEventArgs.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class VerifyAutopublishReportInfoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' All three base values are forwarded unchanged to AsyncCompletedEventArgs.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As AutopublishReportInformation()
        Get
            Me.RaiseExceptionIfNecessary
            ' A single AutopublishReportInformation in element zero throws InvalidCastException
            ' here, because an array is required.
            Return CType(Me.results(0),AutopublishReportInformation())
        End Get
    End Property
End Class

''' <summary>
''' Result is a single LegendListParametersInformation object, as in
''' SetLegendListParametersCompletedEventArgs.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetLegendListParametersCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Stores the raw results for the later cast.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As LegendListParametersInformation
        Get
            Me.RaiseExceptionIfNecessary
            ' Returns element zero as is after the outcome check.
            Return CType(Me.results(0),LegendListParametersInformation)
        End Get
    End Property
End Class

''' <summary>
''' Its Result type, a single LegendListParametersInformation object, matches the Get and Set legend
''' parameter classes.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class UpdateLegendListParametersCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' The results array is not validated on construction; problems appear only when Result is
    ''' read.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As LegendListParametersInformation
        Get
            Me.RaiseExceptionIfNecessary
            ' A wrong element type surfaces here as InvalidCastException at the first read, not
            ' when the arguments are created.
            Return CType(Me.results(0),LegendListParametersInformation)
        End Get
    End Property
End Class

''' <summary>
''' Result is a single LegendListParametersInformation object.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class DeleteLegendListParametersCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Passing cancelled as True makes Result throw no matter what results holds.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As LegendListParametersInformation
        Get
            Me.RaiseExceptionIfNecessary
            ' Nothing in element zero is returned as Nothing.
            Return CType(Me.results(0),LegendListParametersInformation)
        End Get
    End Property
End Class

''' <summary>
''' Result yields a DcsGenericInformation array. The four classes after this one share that return
''' type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetGenericIDByNameCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Only the first element of this array is used.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As DcsGenericInformation()
        Get
            Me.RaiseExceptionIfNecessary
            ' Reference cast of element zero; an empty results array throws
            ' IndexOutOfRangeException.
            Return CType(Me.results(0),DcsGenericInformation())
        End Get
    End Property
End Class

''' <summary>
''' Result yields a DcsGenericInformation array.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class DeleteRecordByIDCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Results may be Nothing whenever an exception is passed.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As DcsGenericInformation()
        Get
            Me.RaiseExceptionIfNecessary
            ' Returns the stored array instance itself on each read.
            Return CType(Me.results(0),DcsGenericInformation())
        End Get
    End Property
End Class

''' <summary>
''' Result yields a DcsGenericInformation array, even though the name suggests a count.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetRecordsCountByIDCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Forwards the three status values and keeps results.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As DcsGenericInformation()
        Get
            Me.RaiseExceptionIfNecessary
            ' Element zero must be a DcsGenericInformation array or Nothing; otherwise
            ' InvalidCastException is thrown.
            Return CType(Me.results(0),DcsGenericInformation())
        End Get
    End Property
End Class

''' <summary>
''' Result yields a DcsGenericInformation array.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetGenericNameByIDCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' The userState given here returns unchanged through UserState for matching requests to
    ''' completions.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As DcsGenericInformation()
        Get
            Me.RaiseExceptionIfNecessary
            ' Nothing in element zero is returned as Nothing rather than as an empty array.
            Return CType(Me.results(0),DcsGenericInformation())
        End Get
    End Property
End Class

''' <summary>
''' Result yields a DcsGenericInformation array, the last of the classes sharing that type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetStatisticsValuesByUserIDCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Stores results exactly as passed; the base class holds the rest.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As DcsGenericInformation()
        Get
            ' Throws for Error or Cancelled before the index below, so a failed call reports its
            ' own exception.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),DcsGenericInformation())
        End Get
    End Property
End Class
