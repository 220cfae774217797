' Client proxy methods that call remote SOAP operations over HTTP for status records and for
' workflow stage, operation and master records, offering each operation as a blocking call and as
' an event-based asynchronous call. A blocking method packs its arguments into an object array in
' parameter order, passes them with the operation name to the inherited Invoke, and casts the
' first returned element to the declared result type. An asynchronous method caches a completion
' callback in a per-operation field on first use and starts the request through InvokeAsync. The
' matching private handler later turns the InvokeCompletedEventArgs into a typed completed event,
' but only when that event has handlers. The attribute on each blocking method fixes the SOAP
' action, namespaces and literal wrapped encoding, and the asynchronous variants reach that same
' metadata through the shared operation name string.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class TelvinoInterface
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateMcStatus", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdateMcStatus(ByVal objMcStatus As McStatusInformation) As McStatusInformation
        ' Invoke finds the serialization metadata by the method name string, so this text must
        ' stay identical to the function name if either is renamed. The array elements are matched
        ' to the parameters by position, not by name.
        Dim results() As Object = Me.Invoke("UpdateMcStatus", New Object() {objMcStatus})
        ' Element zero of the result array holds the return value. A response carrying no value
        ' leaves it Nothing, and CType then returns Nothing rather than throwing, so callers must
        ' check for Nothing themselves. A SOAP fault surfaces as an exception from Invoke before
        ' this line runs.
        Return CType(results(0),McStatusInformation)
    End Function
    
    '''<remarks/>
    Public Overloads Sub UpdateMcStatusAsync(ByVal objMcStatus As McStatusInformation)
        ' Forwards with a Nothing user state, so the completed event reports Nothing in UserState
        ' and the caller cannot tell overlapping calls of this operation apart by that value.
        Me.UpdateMcStatusAsync(objMcStatus, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UpdateMcStatusAsync(ByVal objMcStatus As McStatusInformation, ByVal userState As Object)
        ' The callback delegate is built only on the first asynchronous call and is then reused
        ' for every later call on this instance, so repeated calls allocate no new delegate.
        If (Me.UpdateMcStatusOperationCompleted Is Nothing) Then
            Me.UpdateMcStatusOperationCompleted = AddressOf Me.OnUpdateMcStatusOperationCompleted
        End If
        ' InvokeAsync returns at once without waiting for the server. The cached callback receives
        ' the outcome later, and userState travels through unchanged so the caller can match the
        ' completion to this request.
        Me.InvokeAsync("UpdateMcStatus", New Object() {objMcStatus}, Me.UpdateMcStatusOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion target for the asynchronous status update, receiving from the base class an
    ''' InvokeCompletedEventArgs that carries results, error, cancellation flag and user state.
    ''' </summary>
    Private Sub OnUpdateMcStatusOperationCompleted(ByVal arg As Object)
        ' UpdateMcStatusCompletedEvent is the hidden backing delegate that Visual Basic creates
        ' for the UpdateMcStatusCompleted event, and it is Nothing while no handler is attached.
        ' In that case nothing is raised, and any result or error from the call is dropped without
        ' notice.
        If (Not (Me.UpdateMcStatusCompletedEvent) Is Nothing) Then
            ' The cast holds because the base class always hands this callback an
            ' InvokeCompletedEventArgs. Widening it to a more specific type here would fail at run
            ' time.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The four values are copied into the typed event arguments. The server result stays
            ' an untyped array until a handler reads it, and that read comes after any Error or
            ' Cancelled check the argument type applies.
            RaiseEvent UpdateMcStatusCompleted(Me, New UpdateMcStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetMcStatus", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SetMcStatus(ByVal objMcStatus As McStatusInformation) As McStatusInformation
        ' Sends the same argument type as UpdateMcStatus and returns the same type; only the
        ' operation name and SOAP action tell the server which operation to run.
        Dim results() As Object = Me.Invoke("SetMcStatus", New Object() {objMcStatus})
        ' As in the other blocking calls, a missing response value becomes Nothing here instead of
        ' an exception.
        Return CType(results(0),McStatusInformation)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SetMcStatusAsync(ByVal objMcStatus As McStatusInformation)
        ' Forwards with a Nothing user state, so handlers of SetMcStatusCompleted see Nothing in
        ' UserState for calls started this way.
        Me.SetMcStatusAsync(objMcStatus, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetMcStatusAsync(ByVal objMcStatus As McStatusInformation, ByVal userState As Object)
        ' The delegate is created once per instance on first use and then shared by all later
        ' asynchronous SetMcStatus calls.
        If (Me.SetMcStatusOperationCompleted Is Nothing) Then
            Me.SetMcStatusOperationCompleted = AddressOf Me.OnSetMcStatusOperationCompleted
        End If
        ' The operation name string must equal the name of the attributed SetMcStatus function,
        ' because InvokeAsync looks up the request metadata by that name.
        Me.InvokeAsync("SetMcStatus", New Object() {objMcStatus}, Me.SetMcStatusOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Turns the untyped completion from the base class into the typed SetMcStatusCompleted event.
    ''' </summary>
    Private Sub OnSetMcStatusOperationCompleted(ByVal arg As Object)
        ' When no handler is attached the completion is dropped, including any error the call
        ' produced.
        If (Not (Me.SetMcStatusCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are passed through unchanged; handlers must
            ' check Error and Cancelled before using the result.
            RaiseEvent SetMcStatusCompleted(Me, New SetMcStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetWfStageList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetWfStageList(ByVal lWfStageID As Long, ByVal iUserGroup As Integer) As WfStageInformation()
        ' The two values are boxed in parameter order, Long first and Integer second. For example
        ' GetWfStageList(12, 3) sends the array {12L, 3}, and swapping them would bind each value
        ' to the wrong request element.
        Dim results() As Object = Me.Invoke("GetWfStageList", New Object() {lWfStageID, iUserGroup})
        ' The result is cast to an array of records rather than a single record. A response with
        ' no list yields Nothing, which is distinct from an empty array, so callers should test
        ' for both.
        Return CType(results(0),WfStageInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetWfStageListAsync(ByVal lWfStageID As Long, ByVal iUserGroup As Integer)
        ' Forwards both values unchanged with a Nothing user state.
        Me.GetWfStageListAsync(lWfStageID, iUserGroup, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetWfStageListAsync(ByVal lWfStageID As Long, ByVal iUserGroup As Integer, ByVal userState As Object)
        ' The callback field is filled once per instance and reused for every later list request.
        If (Me.GetWfStageListOperationCompleted Is Nothing) Then
            Me.GetWfStageListOperationCompleted = AddressOf Me.OnGetWfStageListOperationCompleted
        End If
        ' The argument array must keep the same order as in the blocking GetWfStageList, since
        ' both are serialized against the same attributed method.
        Me.InvokeAsync("GetWfStageList", New Object() {lWfStageID, iUserGroup}, Me.GetWfStageListOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises GetWfStageListCompleted once the asynchronous list request finishes, whether it
    ''' succeeded, failed or was cancelled.
    ''' </summary>
    Private Sub OnGetWfStageListOperationCompleted(ByVal arg As Object)
        ' Skips raising the event when no handler is attached, so the returned list or error is
        ' discarded.
        If (Not (Me.GetWfStageListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed arguments keep the untyped results; handlers read the list through them
            ' after checking for an error.
            RaiseEvent GetWfStageListCompleted(Me, New GetWfStageListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteWfStage", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DeleteWfStage(ByVal lWfStageID As Long) As WfStageInformation
        ' Only the identifier is sent. The server answers with a whole record, and the cast below
        ' yields Nothing if the response carries none.
        Dim results() As Object = Me.Invoke("DeleteWfStage", New Object() {lWfStageID})
        ' The returned record comes from the response rather than from any local state, because
        ' this proxy keeps no copy of stage records.
        Return CType(results(0),WfStageInformation)
    End Function
    
    '''<remarks/>
    Public Overloads Sub DeleteWfStageAsync(ByVal lWfStageID As Long)
        ' Forwards with a Nothing user state.
        Me.DeleteWfStageAsync(lWfStageID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeleteWfStageAsync(ByVal lWfStageID As Long, ByVal userState As Object)
        ' The callback delegate is created on first use and shared by all later asynchronous calls
        ' of this operation.
        If (Me.DeleteWfStageOperationCompleted Is Nothing) Then
            Me.DeleteWfStageOperationCompleted = AddressOf Me.OnDeleteWfStageOperationCompleted
        End If
        ' The identifier is the only request value, boxed as a Long in a one-element array.
        Me.InvokeAsync("DeleteWfStage", New Object() {lWfStageID}, Me.DeleteWfStageOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Relays the completion of an asynchronous DeleteWfStage call to its typed event.
    ''' </summary>
    Private Sub OnDeleteWfStageOperationCompleted(ByVal arg As Object)
        ' With no handler attached the outcome, including any server error, is not reported
        ' anywhere.
        If (Not (Me.DeleteWfStageCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The user state given to DeleteWfStageAsync comes back here unchanged, which lets a
            ' caller with several deletes in flight tell which one finished.
            RaiseEvent DeleteWfStageCompleted(Me, New DeleteWfStageCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/InActiveWfStage", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function InActiveWfStage(ByVal lWfStageID As Long) As WfStageInformation
        ' Shares its argument and result shape with DeleteWfStage, so the operation name string
        ' alone selects which server operation runs.
        Dim results() As Object = Me.Invoke("InActiveWfStage", New Object() {lWfStageID})
        ' A response without a record gives Nothing here.
        Return CType(results(0),WfStageInformation)
    End Function
    
    '''<remarks/>
    Public Overloads Sub InActiveWfStageAsync(ByVal lWfStageID As Long)
        ' Forwards with a Nothing user state.
        Me.InActiveWfStageAsync(lWfStageID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub InActiveWfStageAsync(ByVal lWfStageID As Long, ByVal userState As Object)
        ' The delegate is cached per instance so repeated calls reuse one callback.
        If (Me.InActiveWfStageOperationCompleted Is Nothing) Then
            Me.InActiveWfStageOperationCompleted = AddressOf Me.OnInActiveWfStageOperationCompleted
        End If
        ' The name passed here must match the attributed InActiveWfStage function exactly.
        Me.InvokeAsync("InActiveWfStage", New Object() {lWfStageID}, Me.InActiveWfStageOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Relays the completion of InActiveWfStageAsync to its typed event.
    ''' </summary>
    Private Sub OnInActiveWfStageOperationCompleted(ByVal arg As Object)
        ' Nothing is raised and the outcome is lost when no handler is attached.
        If (Not (Me.InActiveWfStageCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent InActiveWfStageCompleted(Me, New InActiveWfStageCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateWfStage", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdateWfStage(ByVal objWfStage As WfStageInformation) As WfStageInformation
        ' Sends a whole record and receives a record back. The returned object is rebuilt from the
        ' response, so changes the server made appear only in it, not in objWfStage.
        Dim results() As Object = Me.Invoke("UpdateWfStage", New Object() {objWfStage})
        ' A missing response value yields Nothing, so callers should not assume the returned
        ' record exists.
        Return CType(results(0),WfStageInformation)
    End Function
    
    '''<remarks/>
    Public Overloads Sub UpdateWfStageAsync(ByVal objWfStage As WfStageInformation)
        ' Forwards with a Nothing user state.
        Me.UpdateWfStageAsync(objWfStage, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UpdateWfStageAsync(ByVal objWfStage As WfStageInformation, ByVal userState As Object)
        ' The callback is created on the first asynchronous update and reused afterwards.
        If (Me.UpdateWfStageOperationCompleted Is Nothing) Then
            Me.UpdateWfStageOperationCompleted = AddressOf Me.OnUpdateWfStageOperationCompleted
        End If
        ' The record is serialized when the request is sent, so changing objWfStage after this
        ' call may change what is sent.
        Me.InvokeAsync("UpdateWfStage", New Object() {objWfStage}, Me.UpdateWfStageOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Relays the completion of UpdateWfStageAsync to its typed event.
    ''' </summary>
    Private Sub OnUpdateWfStageOperationCompleted(ByVal arg As Object)
        If (Not (Me.UpdateWfStageCompletedEvent) Is Nothing) Then
            ' The cast holds because the base class always passes InvokeCompletedEventArgs to this
            ' callback.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent UpdateWfStageCompleted(Me, New UpdateWfStageCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetWfStage", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SetWfStage(ByVal objWfStage As WfStageInformation) As WfStageInformation
        ' Same shape as UpdateWfStage; the SOAP action and operation name are the only things that
        ' differ on the wire.
        Dim results() As Object = Me.Invoke("SetWfStage", New Object() {objWfStage})
        Return CType(results(0),WfStageInformation)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SetWfStageAsync(ByVal objWfStage As WfStageInformation)
        ' Forwards with a Nothing user state.
        Me.SetWfStageAsync(objWfStage, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetWfStageAsync(ByVal objWfStage As WfStageInformation, ByVal userState As Object)
        ' Delegate caching works as in the other operations: it is built once and then reused.
        If (Me.SetWfStageOperationCompleted Is Nothing) Then
            Me.SetWfStageOperationCompleted = AddressOf Me.OnSetWfStageOperationCompleted
        End If
        Me.InvokeAsync("SetWfStage", New Object() {objWfStage}, Me.SetWfStageOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Relays the completion of SetWfStageAsync to its typed event, and only when that event has
    ''' handlers.
    ''' </summary>
    Private Sub OnSetWfStageOperationCompleted(ByVal arg As Object)
        If (Not (Me.SetWfStageCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SetWfStageCompleted(Me, New SetWfStageCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetWfOperationsList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetWfOperationsList(ByVal lWfOperationID As Long, ByVal iUserGroup As Integer) As WfOperationsInformation()
        ' Values are boxed Long first, then Integer. GetWfOperationsList(7, 1) sends {7L, 1}.
        Dim results() As Object = Me.Invoke("GetWfOperationsList", New Object() {lWfOperationID, iUserGroup})
        ' The result is an array; a response with no list yields Nothing, not an empty array.
        Return CType(results(0),WfOperationsInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetWfOperationsListAsync(ByVal lWfOperationID As Long, ByVal iUserGroup As Integer)
        ' Forwards both values with a Nothing user state.
        Me.GetWfOperationsListAsync(lWfOperationID, iUserGroup, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetWfOperationsListAsync(ByVal lWfOperationID As Long, ByVal iUserGroup As Integer, ByVal userState As Object)
        ' The callback is built once per instance and reused for every later list request.
        If (Me.GetWfOperationsListOperationCompleted Is Nothing) Then
            Me.GetWfOperationsListOperationCompleted = AddressOf Me.OnGetWfOperationsListOperationCompleted
        End If
        ' Argument order must match the blocking method, because both serialize against the same
        ' attributed definition.
        Me.InvokeAsync("GetWfOperationsList", New Object() {lWfOperationID, iUserGroup}, Me.GetWfOperationsListOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises GetWfOperationsListCompleted once the asynchronous list request ends.
    ''' </summary>
    Private Sub OnGetWfOperationsListOperationCompleted(ByVal arg As Object)
        ' Without a handler, the list and any error are discarded.
        If (Not (Me.GetWfOperationsListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetWfOperationsListCompleted(Me, New GetWfOperationsListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteWfOperations", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DeleteWfOperations(ByVal lWfOperationID As Long) As WfOperationsInformation
        ' Only the identifier is sent, and a full record comes back.
        Dim results() As Object = Me.Invoke("DeleteWfOperations", New Object() {lWfOperationID})
        Return CType(results(0),WfOperationsInformation)
    End Function
    
    '''<remarks/>
    Public Overloads Sub DeleteWfOperationsAsync(ByVal lWfOperationID As Long)
        ' Forwards with a Nothing user state.
        Me.DeleteWfOperationsAsync(lWfOperationID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeleteWfOperationsAsync(ByVal lWfOperationID As Long, ByVal userState As Object)
        ' The delegate is cached on first use.
        If (Me.DeleteWfOperationsOperationCompleted Is Nothing) Then
            Me.DeleteWfOperationsOperationCompleted = AddressOf Me.OnDeleteWfOperationsOperationCompleted
        End If
        Me.InvokeAsync("DeleteWfOperations", New Object() {lWfOperationID}, Me.DeleteWfOperationsOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Relays the completion of DeleteWfOperationsAsync to its typed event.
    ''' </summary>
    Private Sub OnDeleteWfOperationsOperationCompleted(ByVal arg As Object)
        ' The outcome goes unreported when no handler is attached.
        If (Not (Me.DeleteWfOperationsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent DeleteWfOperationsCompleted(Me, New DeleteWfOperationsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/InActiveWfOperations", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function InActiveWfOperations(ByVal lWfOperationID As Long) As WfOperationsInformation
        ' Shares its shape with DeleteWfOperations; the operation name selects the server
        ' operation.
        Dim results() As Object = Me.Invoke("InActiveWfOperations", New Object() {lWfOperationID})
        Return CType(results(0),WfOperationsInformation)
    End Function
    
    '''<remarks/>
    Public Overloads Sub InActiveWfOperationsAsync(ByVal lWfOperationID As Long)
        ' Forwards with a Nothing user state.
        Me.InActiveWfOperationsAsync(lWfOperationID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub InActiveWfOperationsAsync(ByVal lWfOperationID As Long, ByVal userState As Object)
        ' The callback is created once and reused.
        If (Me.InActiveWfOperationsOperationCompleted Is Nothing) Then
            Me.InActiveWfOperationsOperationCompleted = AddressOf Me.OnInActiveWfOperationsOperationCompleted
        End If
        Me.InvokeAsync("InActiveWfOperations", New Object() {lWfOperationID}, Me.InActiveWfOperationsOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Relays the completion of InActiveWfOperationsAsync to its typed event.
    ''' </summary>
    Private Sub OnInActiveWfOperationsOperationCompleted(ByVal arg As Object)
        If (Not (Me.InActiveWfOperationsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent InActiveWfOperationsCompleted(Me, New InActiveWfOperationsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateWfOperations", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdateWfOperations(ByVal objWfOperations As WfOperationsInformation) As WfOperationsInformation
        ' The record is sent whole, and the server's version comes back as a separate object.
        Dim results() As Object = Me.Invoke("UpdateWfOperations", New Object() {objWfOperations})
        Return CType(results(0),WfOperationsInformation)
    End Function
    
    '''<remarks/>
    Public Overloads Sub UpdateWfOperationsAsync(ByVal objWfOperations As WfOperationsInformation)
        ' Forwards with a Nothing user state.
        Me.UpdateWfOperationsAsync(objWfOperations, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UpdateWfOperationsAsync(ByVal objWfOperations As WfOperationsInformation, ByVal userState As Object)
        ' The delegate is cached per instance on the first asynchronous update.
        If (Me.UpdateWfOperationsOperationCompleted Is Nothing) Then
            Me.UpdateWfOperationsOperationCompleted = AddressOf Me.OnUpdateWfOperationsOperationCompleted
        End If
        Me.InvokeAsync("UpdateWfOperations", New Object() {objWfOperations}, Me.UpdateWfOperationsOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Relays the completion of UpdateWfOperationsAsync to its typed event when handlers exist.
    ''' </summary>
    Private Sub OnUpdateWfOperationsOperationCompleted(ByVal arg As Object)
        If (Not (Me.UpdateWfOperationsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent UpdateWfOperationsCompleted(Me, New UpdateWfOperationsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetWfOperations", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SetWfOperations(ByVal objWfOperations As WfOperationsInformation) As WfOperationsInformation
        ' Same argument and result types as UpdateWfOperations; only the operation name differs.
        Dim results() As Object = Me.Invoke("SetWfOperations", New Object() {objWfOperations})
        Return CType(results(0),WfOperationsInformation)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SetWfOperationsAsync(ByVal objWfOperations As WfOperationsInformation)
        ' Forwards with a Nothing user state.
        Me.SetWfOperationsAsync(objWfOperations, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetWfOperationsAsync(ByVal objWfOperations As WfOperationsInformation, ByVal userState As Object)
        ' The callback is created once and shared by later calls.
        If (Me.SetWfOperationsOperationCompleted Is Nothing) Then
            Me.SetWfOperationsOperationCompleted = AddressOf Me.OnSetWfOperationsOperationCompleted
        End If
        Me.InvokeAsync("SetWfOperations", New Object() {objWfOperations}, Me.SetWfOperationsOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Relays the completion of SetWfOperationsAsync to its typed event.
    ''' </summary>
    Private Sub OnSetWfOperationsOperationCompleted(ByVal arg As Object)
        If (Not (Me.SetWfOperationsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SetWfOperationsCompleted(Me, New SetWfOperationsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetWfMasterList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetWfMasterList(ByVal lWfMasterID As Long, ByVal iUserGroup As Integer) As WfMasterInformation()
        ' Values are boxed in parameter order: GetWfMasterList(4, 2) sends {4L, 2}.
        Dim results() As Object = Me.Invoke("GetWfMasterList", New Object() {lWfMasterID, iUserGroup})
        ' A response with no list gives Nothing rather than an empty array.
        Return CType(results(0),WfMasterInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetWfMasterListAsync(ByVal lWfMasterID As Long, ByVal iUserGroup As Integer)
        ' Forwards both values with a Nothing user state.
        Me.GetWfMasterListAsync(lWfMasterID, iUserGroup, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetWfMasterListAsync(ByVal lWfMasterID As Long, ByVal iUserGroup As Integer, ByVal userState As Object)
        ' The delegate is built on the first call and reused afterwards.
        If (Me.GetWfMasterListOperationCompleted Is Nothing) Then
            Me.GetWfMasterListOperationCompleted = AddressOf Me.OnGetWfMasterListOperationCompleted
        End If
        Me.InvokeAsync("GetWfMasterList", New Object() {lWfMasterID, iUserGroup}, Me.GetWfMasterListOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises GetWfMasterListCompleted when the asynchronous request ends.
    ''' </summary>
    Private Sub OnGetWfMasterListOperationCompleted(ByVal arg As Object)
        ' Without handlers the returned list and any error are discarded.
        If (Not (Me.GetWfMasterListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetWfMasterListCompleted(Me, New GetWfMasterListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteWfMaster", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DeleteWfMaster(ByVal lWfMasterID As Long) As WfMasterInformation
        ' Only the identifier is sent; the response record is cast below and is Nothing if absent.
        Dim results() As Object = Me.Invoke("DeleteWfMaster", New Object() {lWfMasterID})
        Return CType(results(0),WfMasterInformation)
    End Function
    
    '''<remarks/>
    Public Overloads Sub DeleteWfMasterAsync(ByVal lWfMasterID As Long)
        ' Forwards with a Nothing user state.
        Me.DeleteWfMasterAsync(lWfMasterID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeleteWfMasterAsync(ByVal lWfMasterID As Long, ByVal userState As Object)
        ' The callback is cached once per instance.
        If (Me.DeleteWfMasterOperationCompleted Is Nothing) Then
            Me.DeleteWfMasterOperationCompleted = AddressOf Me.OnDeleteWfMasterOperationCompleted
        End If
        Me.InvokeAsync("DeleteWfMaster", New Object() {lWfMasterID}, Me.DeleteWfMasterOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Relays the completion of DeleteWfMasterAsync to its typed event.
    ''' </summary>
    Private Sub OnDeleteWfMasterOperationCompleted(ByVal arg As Object)
        If (Not (Me.DeleteWfMasterCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent DeleteWfMasterCompleted(Me, New DeleteWfMasterCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/InActiveWfMaster", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function InActiveWfMaster(ByVal lWfMasterID As Long) As WfMasterInformation
        ' Same shape as DeleteWfMaster; the operation name alone selects the server operation.
        Dim results() As Object = Me.Invoke("InActiveWfMaster", New Object() {lWfMasterID})
        Return CType(results(0),WfMasterInformation)
    End Function
    
    '''<remarks/>
    Public Overloads Sub InActiveWfMasterAsync(ByVal lWfMasterID As Long)
        ' Forwards with a Nothing user state.
        Me.InActiveWfMasterAsync(lWfMasterID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub InActiveWfMasterAsync(ByVal lWfMasterID As Long, ByVal userState As Object)
        ' The delegate is created on first use and then reused.
        If (Me.InActiveWfMasterOperationCompleted Is Nothing) Then
            Me.InActiveWfMasterOperationCompleted = AddressOf Me.OnInActiveWfMasterOperationCompleted
        End If
        Me.InvokeAsync("InActiveWfMaster", New Object() {lWfMasterID}, Me.InActiveWfMasterOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Relays the completion of InActiveWfMasterAsync to its typed event when it has handlers.
    ''' </summary>
    Private Sub OnInActiveWfMasterOperationCompleted(ByVal arg As Object)
        If (Not (Me.InActiveWfMasterCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent InActiveWfMasterCompleted(Me, New InActiveWfMasterCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateWfMaster", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdateWfMaster(ByVal objWfMaster As WfMasterInformation) As WfMasterInformation
        ' The whole record is sent, and the server's returned copy is a new object, separate from
        ' objWfMaster.
        Dim results() As Object = Me.Invoke("UpdateWfMaster", New Object() {objWfMaster})
        ' Nothing is returned when the response carries no record.
        Return CType(results(0),WfMasterInformation)
    End Function
    
    '''<remarks/>
    Public Overloads Sub UpdateWfMasterAsync(ByVal objWfMaster As WfMasterInformation)
        ' Forwards with a Nothing user state, so the completed event's UserState is Nothing for
        ' calls made through this overload.
        Me.UpdateWfMasterAsync(objWfMaster, Nothing)
    End Sub
    
End Class
