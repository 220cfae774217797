' Each class carries the outcome of one asynchronous call to an event handler. The constructor
' takes the reply as an object array, plus any error, a cancel flag and the caller's token, and
' exposes element 0 as a typed Result. The error, flag and token go to AsyncCompletedEventArgs,
' and Result always calls RaiseExceptionIfNecessary before it reads the array, so a failed or
' cancelled call throws instead of yielding a value. The classes share no state and differ only in
' the type Result converts to.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' The attributes affect only tooling: DebuggerStepThrough makes the debugger step over these
''' members, and DesignerCategory "code" stops designers from treating the class as a visual
''' component. Every class below repeats this shape with a different Result type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class GetMenuMessageByIDsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the reply values handed to the constructor; Result reads only index 0, so any further
    ''' elements are kept but never exposed.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend, so only code in this assembly creates instances, and handlers receive them already
    ''' built. exception is non-null on failure, cancelled is True when the call was aborted, and
    ''' userState is the caller's token, returned unchanged through UserState.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base class must receive the error and cancel flag, because RaiseExceptionIfNecessary
        ' in Result reads them from there, not from this class.
        MyBase.New(exception, cancelled, userState)
        ' Stores the array reference, not a copy, so later writes to that array by its owner show
        ' through Result.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' Must run before the array is read: if Error is set it throws a
            ' TargetInvocationException wrapping that error, and if Cancelled is True it throws
            ' InvalidOperationException. A failed or cancelled call therefore never reaches the
            ' index below.
            Me.RaiseExceptionIfNecessary
            ' With Option Strict Off, CType converts at run time: a String element passes through,
            ' Nothing stays Nothing, and a convertible value is turned into text, e.g. a boxed
            ' Integer 5 becomes "5". An empty array throws IndexOutOfRangeException here.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class DeleteBussinesRecordPermanentlyCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Element 0 must hold a BusUnitInformation or Nothing for Result to succeed.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Same ownership as the other classes: the reference is kept as given and nothing is
        ' validated until Result is read.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As BusUnitInformation
        Get
            Me.RaiseExceptionIfNecessary
            ' CType from Object to a class type acts as a reference cast: a BusUnitInformation
            ' instance passes, Nothing passes as Nothing, and any other type throws
            ' InvalidCastException.
            Return CType(Me.results(0),BusUnitInformation)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class SetStationMessageEMailCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' No check is made here that results has any elements; an empty or Nothing array is only
        ' noticed when Result indexes it.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' Result throws again on every read of a failed call, so a handler that wants to
            ' branch rather than catch should test Error and Cancelled before touching Result.
            Me.RaiseExceptionIfNecessary
            ' The value is returned as sent, with no trimming or empty-string check, so handlers
            ' must treat Nothing and "" as distinct cases.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class AuthenticatedUserLoginCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Keeps the reply array for the login result. No copy is taken, matching every other
        ' class.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As DCSUserInformation
        Get
            Me.RaiseExceptionIfNecessary
            ' Gives the DCSUserInformation instance in element 0; if the reply carried Nothing,
            ' Result is Nothing rather than an exception, so handlers must test for it before
            ' reading members.
            Return CType(Me.results(0),DCSUserInformation)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class AuthenticatedEncodedUserLoginCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Keeps the reference as given; the cast to DCSUserInformation is deferred to Result.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As DCSUserInformation
        Get
            Me.RaiseExceptionIfNecessary
            ' Same conversion as in AuthenticatedUserLoginCompletedEventArgs: a
            ' non-DCSUserInformation element throws InvalidCastException, and Nothing passes
            ' through.
            Return CType(Me.results(0),DCSUserInformation)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetChartDataByTypeCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' The array stored here is the outer reply array; the chart array itself is its first
        ' element.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As QDMWebChartInformation()
        Get
            Me.RaiseExceptionIfNecessary
            ' Casts element 0 to an array type: a QDMWebChartInformation array passes, and through
            ' array covariance so does an array of a derived class. Nothing yields Nothing, so a
            ' handler must check before looping, while an empty array simply loops zero times.
            Return CType(Me.results(0),QDMWebChartInformation())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ServerGroupListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Holds the reply array; its element 0 is itself an array of ServerGroupInformation.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As ServerGroupInformation()
        Get
            Me.RaiseExceptionIfNecessary
            ' Returns the inner array itself, so a handler that sorts or edits it changes the same
            ' array held in element 0.
            Return CType(Me.results(0),ServerGroupInformation())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ServerGroupAllocatedListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Same storage rule as ServerGroupListCompletedEventArgs; both expose
        ' ServerGroupInformation arrays.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As ServerGroupInformation()
        Get
            Me.RaiseExceptionIfNecessary
            ' Nothing and an empty array are distinct results here: the first returns Nothing, the
            ' second a zero-length array.
            Return CType(Me.results(0),ServerGroupInformation())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ServerGroupSetupCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' The flag is not computed here; it is read from element 0 when Result is called.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' CType to Boolean converts rather than casts: a boxed Boolean unboxes, Nothing gives
            ' False, and a String such as "True" converts to True. A Nothing reply therefore
            ' cannot be told apart from a real False.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class DeleteGroupServersEntryCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Keeps the reply for the delete result; no value is read until Result runs.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' As in ServerGroupSetupCompletedEventArgs, a missing element reads as False, and text
            ' that VB cannot parse as a Boolean throws InvalidCastException.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class SetActiveUserSessionsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Stores the reply for a single ActiveUserSessionsInformation result.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As ActiveUserSessionsInformation
        Get
            Me.RaiseExceptionIfNecessary
            ' A reference cast: an ActiveUserSessionsInformation instance or Nothing passes, any
            ' other type throws InvalidCastException.
            Return CType(Me.results(0),ActiveUserSessionsInformation)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class StopActiveUserSessionCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' The reply is kept as given; the numeric conversion happens only in Result.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Long
        Get
            Me.RaiseExceptionIfNecessary
            ' CType to Long: Nothing gives 0, an Integer widens, a Double is rounded to the
            ' nearest whole number with ties to even (2.5 becomes 2, 3.5 becomes 4), and a value
            ' outside the Long range throws OverflowException.
            Return CType(Me.results(0),Long)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class UpdateActiveUserSessionsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Same storage as SetActiveUserSessionsCompletedEventArgs; both Results are typed
        ' ActiveUserSessionsInformation.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As ActiveUserSessionsInformation
        Get
            Me.RaiseExceptionIfNecessary
            ' Returns the instance from element 0 itself, not a copy, so changes made by one
            ' handler are seen by others reading the same event args.
            Return CType(Me.results(0),ActiveUserSessionsInformation)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetActiveUserSessionsListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Element 0 is expected to be an ActiveUserSessionsInformation array, one entry per
        ' session.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As ActiveUserSessionsInformation()
        Get
            Me.RaiseExceptionIfNecessary
            ' An array of another element type, such as Object(), fails the cast with
            ' InvalidCastException even when each element is an ActiveUserSessionsInformation,
            ' since array casts check the array's own type.
            Return CType(Me.results(0),ActiveUserSessionsInformation())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class DeleteActiveUserSessionsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Keeps the reply for the delete call; as elsewhere no check is made on its length.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As ActiveUserSessionsInformation
        Get
            Me.RaiseExceptionIfNecessary
            ' Nothing passes through as Nothing; handlers must not assume an instance is returned.
            Return CType(Me.results(0),ActiveUserSessionsInformation)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetUserSessionsDataCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Holds the reply, whose element 0 is read as text.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' The returned text is passed on as is; this class parses none of it.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetHLCDataSetReportCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' The reply's element 0 is read as an HLDataSetReportInformation array, not one named
        ' after this class.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As HLDataSetReportInformation()
        Get
            Me.RaiseExceptionIfNecessary
            ' Cast to HLDataSetReportInformation(); Nothing gives Nothing and a mismatched array
            ' type throws InvalidCastException.
            Return CType(Me.results(0),HLDataSetReportInformation())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class SetSSReportCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Reply array for the SatelliteStationReportInformation list.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As SatelliteStationReportInformation()
        Get
            Me.RaiseExceptionIfNecessary
            ' Result hands back the inner array itself, so repeated reads give the same array
            ' instance.
            Return CType(Me.results(0),SatelliteStationReportInformation())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class HLCSummaryReportCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Holds the reply; Result converts element 0 to String.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Follows the String rule of GetMenuMessageByIDsCompletedEventArgs: Nothing stays
            ' Nothing and convertible values become text.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class SendGroupEmailMsgCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Reply kept as given; the text in element 0 is not examined here.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Reading Result after a cancelled send throws InvalidOperationException rather than
            ' returning an empty string.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class SetStationMessageEMailXmlFormatCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Keeps the reply for the XML-format variant; storage matches
        ' SetStationMessageEMailCompletedEventArgs.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Returned as a String; any XML in it is not parsed or checked by this class.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class IsNewDataAvailableCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Holds the reply whose element 0 is converted to Long.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Long
        Get
            Me.RaiseExceptionIfNecessary
            ' Same Long conversion as StopActiveUserSessionCompletedEventArgs: Nothing reads as 0,
            ' so a missing value looks like a real zero.
            Return CType(Me.results(0),Long)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class SetErrorCodeCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Reply for a single ErrorCodeInformation result.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As ErrorCodeInformation
        Get
            Me.RaiseExceptionIfNecessary
            ' A reference cast to ErrorCodeInformation; an ErrorCodeInformation array in element 0
            ' would throw InvalidCastException, because only single instances pass.
            Return CType(Me.results(0),ErrorCodeInformation)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GeErrorCodeListByGroupIDCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Element 0 is expected to be an ErrorCodeInformation array, the list form of
        ' SetErrorCodeCompletedEventArgs.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As ErrorCodeInformation()
        Get
            Me.RaiseExceptionIfNecessary
            ' An empty list comes back as a zero-length array and a missing one as Nothing;
            ' handlers that loop should check for Nothing first.
            Return CType(Me.results(0),ErrorCodeInformation())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class OnDemandHLCCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Holds the reply whose element 0 is read as String.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Error and Cancelled are checked before the text is read, as in every class here.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetHLLevel1ReportCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Element 0 holds an HLReportInformation array.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As HLReportInformation()
        Get
            Me.RaiseExceptionIfNecessary
            ' The array type must match exactly or be covariant; otherwise the cast throws
            ' InvalidCastException.
            Return CType(Me.results(0),HLReportInformation())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetSearchByListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Keeps the reply holding a DcsGenericInformation array.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As DcsGenericInformation()
        Get
            Me.RaiseExceptionIfNecessary
            ' Same element type as GetLanguageListCompletedEventArgs, so code that handles
            ' DcsGenericInformation arrays can serve both Results.
            Return CType(Me.results(0),DcsGenericInformation())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetDataSetupRecordForDirectLoadCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Reply for a single DataSetupInformation result.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As DataSetupInformation
        Get
            Me.RaiseExceptionIfNecessary
            ' Nothing passes through; any other type than DataSetupInformation throws
            ' InvalidCastException.
            Return CType(Me.results(0),DataSetupInformation)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetLanguageListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Holds the reply whose element 0 is a DcsGenericInformation array.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As DcsGenericInformation()
        Get
            Me.RaiseExceptionIfNecessary
            ' The array returned is the one inside element 0, so changes to it are shared by every
            ' reader of this instance.
            Return CType(Me.results(0),DcsGenericInformation())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetUserLanguageCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Reply kept as given; element 0 is read as text.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Nothing is returned when the reply carried no value; "" is a separate case.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class UpdateDcsTokenCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Holds the reply whose element 0 is converted to Boolean.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' Nothing reads as False, as in ServerGroupSetupCompletedEventArgs.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class EncodeBase64CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Keeps the reply; the text in element 0 is passed on without change.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' This class does no encoding itself; Result only converts element 0 to String after
            ' the error check.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class DecodeBase64CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Keeps the reply; no decoding happens in this class.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Returns element 0 as text after the error check; a failed call throws rather than
            ' giving Nothing.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class SetDummyTemplateCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Holds the reply whose element 0 is read as String.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Follows the same String conversion and error check as the other String results here.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class SetEventRecordCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Reply for a single EventInformation result.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As EventInformation
        Get
            Me.RaiseExceptionIfNecessary
            ' A reference cast: EventInformation or Nothing passes, other types throw
            ' InvalidCastException.
            Return CType(Me.results(0),EventInformation)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class SetEventRecordListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Element 0 is read as one EventInformation, like SetEventRecordCompletedEventArgs.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As EventInformation
        Get
            Me.RaiseExceptionIfNecessary
            ' Result is a single EventInformation, not an array, so an array in element 0 fails
            ' the cast with InvalidCastException.
            Return CType(Me.results(0),EventInformation)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetEventTypesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Holds the reply whose element 0 is an EventTypeInformation array.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As EventTypeInformation()
        Get
            Me.RaiseExceptionIfNecessary
            ' Nothing gives Nothing; an empty array gives a zero-length list of event types.
            Return CType(Me.results(0),EventTypeInformation())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class SendBatchEmailDataSetFailCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Reply kept as given; element 0 is read as text.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' A cancelled or failed call throws here before any text is returned.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class DeleteBuRecordCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Holds the reply whose element 0 is read as a UserInformation.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As UserInformation
        Get
            Me.RaiseExceptionIfNecessary
            ' A reference cast to UserInformation; a DCSUserInformation or other unrelated type in
            ' element 0 throws InvalidCastException unless it derives from UserInformation.
            Return CType(Me.results(0),UserInformation)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ResetPasswordCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Same storage and Result type as DeleteBuRecordCompletedEventArgs.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As UserInformation
        Get
            Me.RaiseExceptionIfNecessary
            ' Nothing passes through, so handlers must test the returned UserInformation before
            ' reading members.
            Return CType(Me.results(0),UserInformation)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetExportGenericstringCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Holds the reply whose element 0 is read as String.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Same String conversion as the other text results: Nothing stays Nothing, convertible
            ' values become text, and an empty array throws IndexOutOfRangeException.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class
