' Exposes remote SOAP operations on parts, data sources, programs, users and templates as ordinary
' methods. Each operation has a blocking function that hands its arguments to the base class's
' Invoke and casts the first returned value. A pair of Async overloads starts the same call
' through InvokeAsync. A private completion handler repackages the base InvokeCompletedEventArgs
' into an operation-specific argument object and raises the matching Completed event. Completion
' delegates are created on first use and then reused, and CancelAsync stops a pending asynchronous
' call by its userState.
Option Strict Off
Option Explicit On

Imports brisaDex.ErrorsAndEvents
Imports dgBASE_TRANS
Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class TelvinoInterface
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Completion callback for the asynchronous program update. The base class passes it an
    ''' InvokeCompletedEventArgs typed as Object once the SOAP exchange ends, whether it succeeded,
    ''' failed or was cancelled.
    ''' </summary>
    Private Sub OnUpdateProgramRecordOperationCompleted(ByVal arg As Object)
        ' UpdateProgramRecordCompletedEvent is the hidden field behind the event. Testing it first
        ' skips building argument objects when nobody listens, so an unobserved call ends
        ' silently, even if it failed.
        If (Not (Me.UpdateProgramRecordCompletedEvent) Is Nothing) Then
            ' The base class hands InvokeAsync callbacks this type boxed as Object, so the cast is
            ' needed to reach Results, Error, Cancelled and UserState.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' All four values are forwarded unchanged. A server fault arrives in Error rather than
            ' being thrown, so handlers should check Error and Cancelled before reading the typed
            ' result.
            RaiseEvent UpdateProgramRecordCompleted(Me, New UpdateProgramRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetPartSearchRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetPartSearchRecord(ByVal Partid As Long, ByVal Datasetid As Long) As PartSearchInformation
        ' Invoke blocks until the reply arrives and throws on a SOAP fault. The string must equal
        ' this method's name, because the base class looks up the attribute above by it. The array
        ' order must match the wrapped request's parameters, here Partid then Datasetid.
        Dim results() As Object = Me.Invoke("GetPartSearchRecord", New Object() {Partid, Datasetid})
        ' results holds the return value first, followed by any out parameters. This operation has
        ' none, so only index 0 is read and cast to PartSearchInformation.
        Return CType(results(0),PartSearchInformation)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetPartSearchRecordAsync(ByVal Partid As Long, ByVal Datasetid As Long)
        ' Passing Nothing as userState leaves the call indistinguishable from other calls that
        ' also passed Nothing, both for CancelAsync and in completion handlers.
        Me.GetPartSearchRecordAsync(Partid, Datasetid, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetPartSearchRecordAsync(ByVal Partid As Long, ByVal Datasetid As Long, ByVal userState As Object)
        ' The completion delegate is created on first use and kept in a field, so later requests
        ' reuse one instance instead of allocating a delegate per call.
        If (Me.GetPartSearchRecordOperationCompleted Is Nothing) Then
            ' AddressOf binds to this instance's handler, so the Completed event is raised on the
            ' same proxy object that started the call.
            Me.GetPartSearchRecordOperationCompleted = AddressOf Me.OnGetPartSearchRecordOperationCompleted
        End If
        ' Returns at once without a result. userState travels untouched into the event argument,
        ' so a caller issuing several searches can match each reply to its request.
        Me.InvokeAsync("GetPartSearchRecord", New Object() {Partid, Datasetid}, Me.GetPartSearchRecordOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs when an asynchronous single-part search finishes. It is the only path by which that
    ''' result reaches callers of GetPartSearchRecordAsync.
    ''' </summary>
    Private Sub OnGetPartSearchRecordOperationCompleted(ByVal arg As Object)
        ' With no subscriber nothing happens, and the PartSearchInformation result, or any error,
        ' is discarded.
        If (Not (Me.GetPartSearchRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' GetPartSearchRecordCompletedEventArgs receives the raw Results array. The typed
            ' result is taken from it later, not here.
            RaiseEvent GetPartSearchRecordCompleted(Me, New GetPartSearchRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetPartSearchListRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetPartSearchListRecord(ByVal Partid As String, ByVal wUserID As Long, ByVal DataSourceID As Long, ByVal partialPartID As Integer, ByVal iAreaID As Integer) As PartSearchInformation()
        ' Five values go out in signature order. For example, Partid "A12", wUserID 7,
        ' DataSourceID 3, partialPartID 1 and iAreaID 2 become {"A12", 7, 3, 1, 2}. Reordering the
        ' array would send values under the wrong parameter names.
        Dim results() As Object = Me.Invoke("GetPartSearchListRecord", New Object() {Partid, wUserID, DataSourceID, partialPartID, iAreaID})
        ' The reply is cast to an array of PartSearchInformation, so one call can return many
        ' matches, unlike the single-record lookup above.
        Return CType(results(0),PartSearchInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetPartSearchListRecordAsync(ByVal Partid As String, ByVal wUserID As Long, ByVal DataSourceID As Long, ByVal partialPartID As Integer, ByVal iAreaID As Integer)
        ' Delegates to the six-argument overload with Nothing as userState. The argument order is
        ' the same as the blocking call.
        Me.GetPartSearchListRecordAsync(Partid, wUserID, DataSourceID, partialPartID, iAreaID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetPartSearchListRecordAsync(ByVal Partid As String, ByVal wUserID As Long, ByVal DataSourceID As Long, ByVal partialPartID As Integer, ByVal iAreaID As Integer, ByVal userState As Object)
        ' This is the same lazy caching as the other operations, but with its own field, so
        ' completions of different operations never share a handler.
        If (Me.GetPartSearchListRecordOperationCompleted Is Nothing) Then
            Me.GetPartSearchListRecordOperationCompleted = AddressOf Me.OnGetPartSearchListRecordOperationCompleted
        End If
        ' The argument list must stay identical to the blocking version, so both paths send the
        ' same request shape.
        Me.InvokeAsync("GetPartSearchListRecord", New Object() {Partid, wUserID, DataSourceID, partialPartID, iAreaID}, Me.GetPartSearchListRecordOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetPartSearchListRecordOperationCompleted(ByVal arg As Object)
        ' The handler is skipped entirely when GetPartSearchListRecordCompleted has no
        ' subscribers.
        If (Not (Me.GetPartSearchListRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results still holds the array reply and is wrapped, not cast, at this point.
            RaiseEvent GetPartSearchListRecordCompleted(Me, New GetPartSearchListRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetPartSearchListRecordTopN", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetPartSearchListRecordTopN(ByVal Partid As String, ByVal wUserID As Long, ByVal DataSourceID As Long, ByVal partialPartID As Integer, ByVal iAreaID As Integer) As PartSearchInformation()
        ' Takes exactly the same five arguments as GetPartSearchListRecord. Only the operation
        ' name differs, so the server decides how the two results differ.
        Dim results() As Object = Me.Invoke("GetPartSearchListRecordTopN", New Object() {Partid, wUserID, DataSourceID, partialPartID, iAreaID})
        ' Like the plain list search, index 0 is cast to an array of PartSearchInformation.
        Return CType(results(0),PartSearchInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetPartSearchListRecordTopNAsync(ByVal Partid As String, ByVal wUserID As Long, ByVal DataSourceID As Long, ByVal partialPartID As Integer, ByVal iAreaID As Integer)
        Me.GetPartSearchListRecordTopNAsync(Partid, wUserID, DataSourceID, partialPartID, iAreaID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetPartSearchListRecordTopNAsync(ByVal Partid As String, ByVal wUserID As Long, ByVal DataSourceID As Long, ByVal partialPartID As Integer, ByVal iAreaID As Integer, ByVal userState As Object)
        ' The cached delegate is kept separate from the plain list search's delegate.
        If (Me.GetPartSearchListRecordTopNOperationCompleted Is Nothing) Then
            Me.GetPartSearchListRecordTopNOperationCompleted = AddressOf Me.OnGetPartSearchListRecordTopNOperationCompleted
        End If
        ' The name string must match the blocking function's name, or the base class cannot find
        ' the SOAP metadata for the request.
        Me.InvokeAsync("GetPartSearchListRecordTopN", New Object() {Partid, wUserID, DataSourceID, partialPartID, iAreaID}, Me.GetPartSearchListRecordTopNOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetPartSearchListRecordTopNOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetPartSearchListRecordTopNCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raised on completion, with the same four values carried over from the base class
            ' arguments.
            RaiseEvent GetPartSearchListRecordTopNCompleted(Me, New GetPartSearchListRecordTopNCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetPartSearchListCount", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetPartSearchListCount(ByVal Partid As String, ByVal wUserID As Long, ByVal DataSourceID As Long, ByVal partialPartID As Integer, ByVal iAreaID As Integer) As Long
        ' Sends the same five arguments as the list searches. A caller can therefore pair a count
        ' with a list request by reusing one set of values.
        Dim results() As Object = Me.Invoke("GetPartSearchListCount", New Object() {Partid, wUserID, DataSourceID, partialPartID, iAreaID})
        ' results(0) is a boxed Long that CType unboxes. For example, a reply of 42 returns 42L. A
        ' Nothing value would convert to 0.
        Return CType(results(0),Long)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetPartSearchListCountAsync(ByVal Partid As String, ByVal wUserID As Long, ByVal DataSourceID As Long, ByVal partialPartID As Integer, ByVal iAreaID As Integer)
        ' Uses the same argument order as the blocking count, with a Nothing userState.
        Me.GetPartSearchListCountAsync(Partid, wUserID, DataSourceID, partialPartID, iAreaID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetPartSearchListCountAsync(ByVal Partid As String, ByVal wUserID As Long, ByVal DataSourceID As Long, ByVal partialPartID As Integer, ByVal iAreaID As Integer, ByVal userState As Object)
        ' The delegate for count completions is created once per proxy instance.
        If (Me.GetPartSearchListCountOperationCompleted Is Nothing) Then
            Me.GetPartSearchListCountOperationCompleted = AddressOf Me.OnGetPartSearchListCountOperationCompleted
        End If
        ' Because the call returns immediately, the count arrives only through
        ' GetPartSearchListCountCompleted.
        Me.InvokeAsync("GetPartSearchListCount", New Object() {Partid, wUserID, DataSourceID, partialPartID, iAreaID}, Me.GetPartSearchListCountOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetPartSearchListCountOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetPartSearchListCountCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' GetPartSearchListCountCompletedEventArgs receives the boxed Long inside Results, not
            ' an unboxed value.
            RaiseEvent GetPartSearchListCountCompleted(Me, New GetPartSearchListCountCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/InActivatePartRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function InActivatePartRecord(ByVal Partid As Long) As PartInformation
        ' Sends a single Long. The reply is a PartInformation object deserialized fresh from the
        ' response, not an object held by the caller.
        Dim results() As Object = Me.Invoke("InActivatePartRecord", New Object() {Partid})
        ' The result is cast to PartInformation. The activate operation below returns the same
        ' type.
        Return CType(results(0),PartInformation)
    End Function
    
    '''<remarks/>
    Public Overloads Sub InActivatePartRecordAsync(ByVal Partid As Long)
        ' Uses Nothing as userState, so a CancelAsync aimed at this call also matches any other
        ' call that passed Nothing.
        Me.InActivatePartRecordAsync(Partid, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub InActivatePartRecordAsync(ByVal Partid As Long, ByVal userState As Object)
        ' The delegate is cached separately from the activate delegate, even though both
        ' operations share a signature.
        If (Me.InActivatePartRecordOperationCompleted Is Nothing) Then
            Me.InActivatePartRecordOperationCompleted = AddressOf Me.OnInActivatePartRecordOperationCompleted
        End If
        ' This is one request with one Long argument, and the outcome is reported only through the
        ' Completed event.
        Me.InvokeAsync("InActivatePartRecord", New Object() {Partid}, Me.InActivatePartRecordOperationCompleted, userState)
    End Sub
    
    Private Sub OnInActivatePartRecordOperationCompleted(ByVal arg As Object)
        If (Not (Me.InActivatePartRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers receive the reply's Results together with Error and Cancelled, and should
            ' check those two first.
            RaiseEvent InActivatePartRecordCompleted(Me, New InActivatePartRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ActivatePartRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ActivatePartRecord(ByVal Partid As Long) As PartInformation
        ' This mirrors InActivatePartRecord in shape; only the operation name sent to the server
        ' differs.
        Dim results() As Object = Me.Invoke("ActivatePartRecord", New Object() {Partid})
        ' index 0 is cast to PartInformation.
        Return CType(results(0),PartInformation)
    End Function
    
    '''<remarks/>
    Public Overloads Sub ActivatePartRecordAsync(ByVal Partid As Long)
        Me.ActivatePartRecordAsync(Partid, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ActivatePartRecordAsync(ByVal Partid As Long, ByVal userState As Object)
        ' Lazily creates the activate completion delegate on the first asynchronous activation.
        If (Me.ActivatePartRecordOperationCompleted Is Nothing) Then
            Me.ActivatePartRecordOperationCompleted = AddressOf Me.OnActivatePartRecordOperationCompleted
        End If
        ' The name string and the argument array must stay in step with ActivatePartRecord above.
        Me.InvokeAsync("ActivatePartRecord", New Object() {Partid}, Me.ActivatePartRecordOperationCompleted, userState)
    End Sub
    
    Private Sub OnActivatePartRecordOperationCompleted(ByVal arg As Object)
        If (Not (Me.ActivatePartRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raised once per completed asynchronous activation, carrying the caller's userState.
            RaiseEvent ActivatePartRecordCompleted(Me, New ActivatePartRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteDatasourceRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DeleteDatasourceRecord(ByVal Datasourceid As Long) As DataSourceInformation
        ' Sends the data source identifier and returns the server's DataSourceInformation for it,
        ' deserialized from the reply.
        Dim results() As Object = Me.Invoke("DeleteDatasourceRecord", New Object() {Datasourceid})
        ' The result is read from index 0, because the operation declares no out parameters.
        Return CType(results(0),DataSourceInformation)
    End Function
    
    '''<remarks/>
    Public Overloads Sub DeleteDatasourceRecordAsync(ByVal Datasourceid As Long)
        Me.DeleteDatasourceRecordAsync(Datasourceid, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeleteDatasourceRecordAsync(ByVal Datasourceid As Long, ByVal userState As Object)
        ' Creates the delete-data-source completion delegate once and reuses it afterwards.
        If (Me.DeleteDatasourceRecordOperationCompleted Is Nothing) Then
            Me.DeleteDatasourceRecordOperationCompleted = AddressOf Me.OnDeleteDatasourceRecordOperationCompleted
        End If
        ' The delete request starts and control returns to the caller before the server responds.
        Me.InvokeAsync("DeleteDatasourceRecord", New Object() {Datasourceid}, Me.DeleteDatasourceRecordOperationCompleted, userState)
    End Sub
    
    Private Sub OnDeleteDatasourceRecordOperationCompleted(ByVal arg As Object)
        If (Not (Me.DeleteDatasourceRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Delete failures come through invokeArgs.Error, not as exceptions, when the
            ' asynchronous path is used.
            RaiseEvent DeleteDatasourceRecordCompleted(Me, New DeleteDatasourceRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteProgramRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DeleteProgramRecord(ByVal Programid As Long) As ProgramInformation
        ' Sends the program identifier and returns the ProgramInformation the server replies with.
        Dim results() As Object = Me.Invoke("DeleteProgramRecord", New Object() {Programid})
        Return CType(results(0),ProgramInformation)
    End Function
    
    '''<remarks/>
    Public Overloads Sub DeleteProgramRecordAsync(ByVal Programid As Long)
        Me.DeleteProgramRecordAsync(Programid, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeleteProgramRecordAsync(ByVal Programid As Long, ByVal userState As Object)
        ' The program-delete delegate is separate from UpdateProgramRecord's delegate, so their
        ' events never cross.
        If (Me.DeleteProgramRecordOperationCompleted Is Nothing) Then
            Me.DeleteProgramRecordOperationCompleted = AddressOf Me.OnDeleteProgramRecordOperationCompleted
        End If
        ' The request carries only Programid, and userState is passed through for the caller's own
        ' matching.
        Me.InvokeAsync("DeleteProgramRecord", New Object() {Programid}, Me.DeleteProgramRecordOperationCompleted, userState)
    End Sub
    
    Private Sub OnDeleteProgramRecordOperationCompleted(ByVal arg As Object)
        If (Not (Me.DeleteProgramRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' DeleteProgramRecordCompletedEventArgs wraps the raw results for handlers.
            RaiseEvent DeleteProgramRecordCompleted(Me, New DeleteProgramRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/VerifyEligibleDeleteUser", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function VerifyEligibleDeleteUser(ByVal Userid As Long, ByVal iDays As Integer) As Boolean
        ' Sends a Long and an Integer in that order, for example Userid 15 and iDays 30 become
        ' {15, 30}.
        Dim results() As Object = Me.Invoke("VerifyEligibleDeleteUser", New Object() {Userid, iDays})
        ' The Boolean comes from results(0). With CType, a Nothing value would convert to False.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Overloads Sub VerifyEligibleDeleteUserAsync(ByVal Userid As Long, ByVal iDays As Integer)
        ' Forwards with Nothing as userState, keeping Userid and iDays in the same order.
        Me.VerifyEligibleDeleteUserAsync(Userid, iDays, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub VerifyEligibleDeleteUserAsync(ByVal Userid As Long, ByVal iDays As Integer, ByVal userState As Object)
        ' The verification delegate is cached on first asynchronous use.
        If (Me.VerifyEligibleDeleteUserOperationCompleted Is Nothing) Then
            Me.VerifyEligibleDeleteUserOperationCompleted = AddressOf Me.OnVerifyEligibleDeleteUserOperationCompleted
        End If
        ' The Boolean answer is available only in the Completed event, so a caller cannot act on
        ' it right after this returns.
        Me.InvokeAsync("VerifyEligibleDeleteUser", New Object() {Userid, iDays}, Me.VerifyEligibleDeleteUserOperationCompleted, userState)
    End Sub
    
    Private Sub OnVerifyEligibleDeleteUserOperationCompleted(ByVal arg As Object)
        If (Not (Me.VerifyEligibleDeleteUserCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The event argument carries the Boolean inside Results, alongside any Error.
            RaiseEvent VerifyEligibleDeleteUserCompleted(Me, New VerifyEligibleDeleteUserCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteUserRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DeleteUserRecord(ByVal Userid As Long) As UserInformation
        ' Returns a UserInformation built from the reply. The caller decides whether to call
        ' VerifyEligibleDeleteUser first, since this method does not.
        Dim results() As Object = Me.Invoke("DeleteUserRecord", New Object() {Userid})
        Return CType(results(0),UserInformation)
    End Function
    
    '''<remarks/>
    Public Overloads Sub DeleteUserRecordAsync(ByVal Userid As Long)
        Me.DeleteUserRecordAsync(Userid, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeleteUserRecordAsync(ByVal Userid As Long, ByVal userState As Object)
        ' Lazily creates the delete-user completion delegate.
        If (Me.DeleteUserRecordOperationCompleted Is Nothing) Then
            Me.DeleteUserRecordOperationCompleted = AddressOf Me.OnDeleteUserRecordOperationCompleted
        End If
        ' This starts the delete and returns; the outcome arrives through
        ' DeleteUserRecordCompleted.
        Me.InvokeAsync("DeleteUserRecord", New Object() {Userid}, Me.DeleteUserRecordOperationCompleted, userState)
    End Sub
    
    Private Sub OnDeleteUserRecordOperationCompleted(ByVal arg As Object)
        If (Not (Me.DeleteUserRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent DeleteUserRecordCompleted(Me, New DeleteUserRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DuplicateTemplateRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DuplicateTemplateRecord(ByVal objTemplateInformation As TemplateInformation) As Boolean
        ' objTemplateInformation is serialized into the request body, so only its serializable
        ' public members reach the server.
        Dim results() As Object = Me.Invoke("DuplicateTemplateRecord", New Object() {objTemplateInformation})
        ' Returns the Boolean from index 0, where a Nothing value converts to False.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Overloads Sub DuplicateTemplateRecordAsync(ByVal objTemplateInformation As TemplateInformation)
        Me.DuplicateTemplateRecordAsync(objTemplateInformation, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DuplicateTemplateRecordAsync(ByVal objTemplateInformation As TemplateInformation, ByVal userState As Object)
        ' The template-duplication delegate is created once per proxy.
        If (Me.DuplicateTemplateRecordOperationCompleted Is Nothing) Then
            Me.DuplicateTemplateRecordOperationCompleted = AddressOf Me.OnDuplicateTemplateRecordOperationCompleted
        End If
        ' The same template object is sent as the single array element, as in the blocking call.
        Me.InvokeAsync("DuplicateTemplateRecord", New Object() {objTemplateInformation}, Me.DuplicateTemplateRecordOperationCompleted, userState)
    End Sub
    
    Private Sub OnDuplicateTemplateRecordOperationCompleted(ByVal arg As Object)
        If (Not (Me.DuplicateTemplateRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers get the Boolean outcome inside Results.
            RaiseEvent DuplicateTemplateRecordCompleted(Me, New DuplicateTemplateRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetUserUpdateRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetUserUpdateRecord(ByVal Userid As Long) As UserInformation
        ' Fetches the UserInformation for one user, using the same one-Long shape as
        ' DeleteUserRecord.
        Dim results() As Object = Me.Invoke("GetUserUpdateRecord", New Object() {Userid})
        Return CType(results(0),UserInformation)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetUserUpdateRecordAsync(ByVal Userid As Long)
        Me.GetUserUpdateRecordAsync(Userid, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetUserUpdateRecordAsync(ByVal Userid As Long, ByVal userState As Object)
        ' The fetch delegate is separate from the delete delegate, even though both operations
        ' take one Userid.
        If (Me.GetUserUpdateRecordOperationCompleted Is Nothing) Then
            Me.GetUserUpdateRecordOperationCompleted = AddressOf Me.OnGetUserUpdateRecordOperationCompleted
        End If
        ' Returns immediately; the user record arrives only through GetUserUpdateRecordCompleted.
        Me.InvokeAsync("GetUserUpdateRecord", New Object() {Userid}, Me.GetUserUpdateRecordOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetUserUpdateRecordOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetUserUpdateRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetUserUpdateRecordCompleted(Me, New GetUserUpdateRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetUserBusUnitUpdateRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetUserBusUnitUpdateRecord(ByVal Userid As Long) As BusUnitPermInformation
        ' Sends the user identifier and returns a BusUnitPermInformation instead of a
        ' UserInformation.
        Dim results() As Object = Me.Invoke("GetUserBusUnitUpdateRecord", New Object() {Userid})
        ' index 0 is cast to BusUnitPermInformation.
        Return CType(results(0),BusUnitPermInformation)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetUserBusUnitUpdateRecordAsync(ByVal Userid As Long)
        Me.GetUserBusUnitUpdateRecordAsync(Userid, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetUserBusUnitUpdateRecordAsync(ByVal Userid As Long, ByVal userState As Object)
        ' Lazily creates the completion delegate for this permission lookup.
        If (Me.GetUserBusUnitUpdateRecordOperationCompleted Is Nothing) Then
            Me.GetUserBusUnitUpdateRecordOperationCompleted = AddressOf Me.OnGetUserBusUnitUpdateRecordOperationCompleted
        End If
        ' The reply, or its error, is delivered through GetUserBusUnitUpdateRecordCompleted.
        Me.InvokeAsync("GetUserBusUnitUpdateRecord", New Object() {Userid}, Me.GetUserBusUnitUpdateRecordOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetUserBusUnitUpdateRecordOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetUserBusUnitUpdateRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetUserBusUnitUpdateRecordCompleted(Me, New GetUserBusUnitUpdateRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateUserRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdateUserRecord(ByVal objUserInformation As UserInformation) As UserInformation
        ' Sends the whole UserInformation and returns a new instance deserialized from the reply.
        ' The caller's object is not changed, so the returned instance should be used afterwards.
        Dim results() As Object = Me.Invoke("UpdateUserRecord", New Object() {objUserInformation})
        ' The cast is to UserInformation, the same type that was sent.
        Return CType(results(0),UserInformation)
    End Function
    
    '''<remarks/>
    Public Overloads Sub UpdateUserRecordAsync(ByVal objUserInformation As UserInformation)
        Me.UpdateUserRecordAsync(objUserInformation, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UpdateUserRecordAsync(ByVal objUserInformation As UserInformation, ByVal userState As Object)
        ' The user-update delegate is created once and reused.
        If (Me.UpdateUserRecordOperationCompleted Is Nothing) Then
            Me.UpdateUserRecordOperationCompleted = AddressOf Me.OnUpdateUserRecordOperationCompleted
        End If
        ' The object is passed as the single request element, in the same shape as the blocking
        ' call.
        Me.InvokeAsync("UpdateUserRecord", New Object() {objUserInformation}, Me.UpdateUserRecordOperationCompleted, userState)
    End Sub
    
    Private Sub OnUpdateUserRecordOperationCompleted(ByVal arg As Object)
        If (Not (Me.UpdateUserRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers read the updated UserInformation from the wrapped Results.
            RaiseEvent UpdateUserRecordCompleted(Me, New UpdateUserRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Shadows hides the base CancelAsync under the same signature and simply forwards to it. A
    ''' pending call started with an equal userState is cancelled, and its completion reports
    ''' Cancelled as True.
    ''' </summary>
    Public Shadows Sub CancelAsync(ByVal userState As Object)
        MyBase.CancelAsync(userState)
    End Sub
End Class
