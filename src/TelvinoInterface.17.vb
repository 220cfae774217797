' Exposes remote SOAP operations as ordinary methods of a client proxy built on
' SoapHttpClientProtocol, each usable either blocking or in the background. Every operation
' follows one pattern: a blocking function packs its arguments into an object array for Invoke and
' casts the first returned element to the declared type. An Async overload without userState
' forwards Nothing to the overload that takes one, which lazily creates a cached completion
' callback and passes it to InvokeAsync. The private completion handler turns the library's
' InvokeCompletedEventArgs into an operation-specific args object and raises the matching event.
' State shared across calls is one callback field per operation, set on first async use and reused
' afterwards, so event handlers must be attached before starting a call for its outcome to be
' seen.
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
    Public Overloads Sub UpdateWfMasterAsync(ByVal objWfMaster As WfMasterInformation, ByVal userState As Object)
        ' The callback delegate is created only on the first async call and then kept in the
        ' field, so every later UpdateWfMaster call reuses the same callback instead of allocating
        ' a new one.
        If (Me.UpdateWfMasterOperationCompleted Is Nothing) Then
            ' The callback points at the private handler below; InvokeAsync calls it when the
            ' request finishes, fails or is cancelled, passing an InvokeCompletedEventArgs boxed
            ' as Object.
            Me.UpdateWfMasterOperationCompleted = AddressOf Me.OnUpdateWfMasterOperationCompleted
        End If
        ' The string must match the name of a proxy method that carries the SOAP attribute,
        ' because the base class looks up the operation's serialization details by that name. The
        ' single-element array supplies the request's only parameter. userState comes back
        ' unchanged in the completion event and also identifies the call for CancelAsync, so while
        ' calls are pending a non-Nothing userState should not be reused.
        Me.InvokeAsync("UpdateWfMaster", New Object() {objWfMaster}, Me.UpdateWfMasterOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs when the background call completes. Its only job is to repackage the library's generic
    ''' completion data into the typed args that subscribers of UpdateWfMasterCompleted expect.
    ''' </summary>
    Private Sub OnUpdateWfMasterOperationCompleted(ByVal arg As Object)
        ' UpdateWfMasterCompletedEvent is the hidden delegate field Visual Basic generates for the
        ' UpdateWfMasterCompleted event. When it is Nothing nobody has subscribed, so the cast and
        ' the allocation of event args are skipped and the result is dropped.
        If (Not (Me.UpdateWfMasterCompletedEvent) Is Nothing) Then
            ' The cast cannot fail here, because the base class always passes this type to
            ' callbacks registered through InvokeAsync.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are passed through unchanged. When Error is
            ' set or Cancelled is True, Results holds no usable value, so handlers must check
            ' those first.
            RaiseEvent UpdateWfMasterCompleted(Me, New UpdateWfMasterCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetWfMaster", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SetWfMaster(ByVal objWfMaster As WfMasterInformation) As WfMasterInformation
        ' Invoke serializes the argument as a document/literal wrapped request, sends it and waits
        ' for the reply. A SOAP fault or transport error surfaces as an exception from this line,
        ' so nothing below runs in that case.
        Dim results() As Object = Me.Invoke("SetWfMaster", New Object() {objWfMaster})
        ' The reply is a single wrapped value, so the returned array holds it at index 0. If that
        ' element is Nothing, CType passes Nothing through to the caller rather than throwing.
        Return CType(results(0),WfMasterInformation)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SetWfMasterAsync(ByVal objWfMaster As WfMasterInformation)
        ' A convenience overload: passing Nothing as userState means the completion event cannot
        ' tell this call apart from other calls started the same way.
        Me.SetWfMasterAsync(objWfMaster, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetWfMasterAsync(ByVal objWfMaster As WfMasterInformation, ByVal userState As Object)
        ' The same lazy, create-once pattern as the other operations. Each operation keeps its own
        ' field, so the callbacks never route one operation's completion to another operation's
        ' event.
        If (Me.SetWfMasterOperationCompleted Is Nothing) Then
            Me.SetWfMasterOperationCompleted = AddressOf Me.OnSetWfMasterOperationCompleted
        End If
        ' Returns right after queuing the request. The result is delivered only through
        ' SetWfMasterCompleted, never through a return value.
        Me.InvokeAsync("SetWfMaster", New Object() {objWfMaster}, Me.SetWfMasterOperationCompleted, userState)
    End Sub
    
    Private Sub OnSetWfMasterOperationCompleted(ByVal arg As Object)
        ' If SetWfMasterCompleted has no subscribers when the reply arrives, the outcome is
        ' discarded silently, including any error. Subscribe before calling SetWfMasterAsync.
        If (Not (Me.SetWfMasterCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The args object carries the raw Results array. The typed result is presumably taken
            ' from its first element, matching the cast in the blocking SetWfMaster.
            RaiseEvent SetWfMasterCompleted(Me, New SetWfMasterCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetMcToolInformationList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetMcToolInformationList(ByVal userGroup As Integer) As McToolInformation()
        ' The Integer is boxed into the argument array and serialized as the single child element
        ' of the wrapped GetMcToolInformationList request.
        Dim results() As Object = Me.Invoke("GetMcToolInformationList", New Object() {userGroup})
        ' The whole tool list arrives as one array in results(0), so the cast targets the array
        ' type. An empty list and a Nothing result are different outcomes that callers may need to
        ' handle separately.
        Return CType(results(0),McToolInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetMcToolInformationListAsync(ByVal userGroup As Integer)
        ' Forwards to the three-argument overload with no user state, so there is only one code
        ' path that actually starts the request.
        Me.GetMcToolInformationListAsync(userGroup, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetMcToolInformationListAsync(ByVal userGroup As Integer, ByVal userState As Object)
        ' Lazy initialization of this operation's cached completion callback, so repeated list
        ' requests share one delegate.
        If (Me.GetMcToolInformationListOperationCompleted Is Nothing) Then
            Me.GetMcToolInformationListOperationCompleted = AddressOf Me.OnGetMcToolInformationListOperationCompleted
        End If
        ' Concurrent calls are allowed. Each completion raises GetMcToolInformationListCompleted
        ' separately, and the userState passed here is the only way a handler can match a reply to
        ' its request.
        Me.InvokeAsync("GetMcToolInformationList", New Object() {userGroup}, Me.GetMcToolInformationListOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetMcToolInformationListOperationCompleted(ByVal arg As Object)
        ' Skips all work when the GetMcToolInformationListCompleted event has no handlers.
        If (Not (Me.GetMcToolInformationListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Builds the typed args from the generic completion data without touching Results, so
            ' a failed call does not throw inside this handler.
            RaiseEvent GetMcToolInformationListCompleted(Me, New GetMcToolInformationListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetMcToolList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetMcToolList(ByVal lMcToolID As Long, ByVal userGroup As Integer) As McToolInformation()
        ' Arguments are placed in declaration order. With wrapped literal encoding they map to
        ' request elements by position and name, so for example GetMcToolList(5, 2) sends 5 as
        ' lMcToolID and 2 as userGroup. Reordering the array would send the values under the wrong
        ' names.
        Dim results() As Object = Me.Invoke("GetMcToolList", New Object() {lMcToolID, userGroup})
        ' The reply is an array even though an ID is supplied, so a single-record lookup still
        ' returns an array that callers must index.
        Return CType(results(0),McToolInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetMcToolListAsync(ByVal lMcToolID As Long, ByVal userGroup As Integer)
        ' Delegates with userState Nothing, keeping the two-parameter signature in step with the
        ' blocking GetMcToolList.
        Me.GetMcToolListAsync(lMcToolID, userGroup, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetMcToolListAsync(ByVal lMcToolID As Long, ByVal userGroup As Integer, ByVal userState As Object)
        If (Me.GetMcToolListOperationCompleted Is Nothing) Then
            Me.GetMcToolListOperationCompleted = AddressOf Me.OnGetMcToolListOperationCompleted
        End If
        ' The argument array must match the blocking call's array exactly, or the same operation
        ' would be serialized differently depending on which path was used.
        Me.InvokeAsync("GetMcToolList", New Object() {lMcToolID, userGroup}, Me.GetMcToolListOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetMcToolListOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetMcToolListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises GetMcToolListCompleted with the raw completion values, on whatever context
            ' InvokeAsync captured when the call started.
            RaiseEvent GetMcToolListCompleted(Me, New GetMcToolListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/InsertMcToolRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function InsertMcToolRecord(ByVal mcToolInfo As McToolInformation) As McToolInformation
        ' Sends the whole McToolInformation object, which the serializer writes as a nested
        ' element. The reply is another McToolInformation, so any server-side changes reach the
        ' caller only through the return value, not through the argument.
        Dim results() As Object = Me.Invoke("InsertMcToolRecord", New Object() {mcToolInfo})
        ' A Nothing reply comes back as Nothing here, so callers should not assume an inserted
        ' record is always returned.
        Return CType(results(0),McToolInformation)
    End Function
    
    '''<remarks/>
    Public Overloads Sub InsertMcToolRecordAsync(ByVal mcToolInfo As McToolInformation)
        ' Single entry point wrapper: all async insert requests go through the userState overload
        ' below.
        Me.InsertMcToolRecordAsync(mcToolInfo, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub InsertMcToolRecordAsync(ByVal mcToolInfo As McToolInformation, ByVal userState As Object)
        If (Me.InsertMcToolRecordOperationCompleted Is Nothing) Then
            Me.InsertMcToolRecordOperationCompleted = AddressOf Me.OnInsertMcToolRecordOperationCompleted
        End If
        ' Queues the insert and returns immediately. The outcome, including a server error,
        ' reaches the caller only through InsertMcToolRecordCompleted.
        Me.InvokeAsync("InsertMcToolRecord", New Object() {mcToolInfo}, Me.InsertMcToolRecordOperationCompleted, userState)
    End Sub
    
    Private Sub OnInsertMcToolRecordOperationCompleted(ByVal arg As Object)
        If (Not (Me.InsertMcToolRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Packages the completion data for subscribers of InsertMcToolRecordCompleted.
            ' Handlers should read Error before the result.
            RaiseEvent InsertMcToolRecordCompleted(Me, New InsertMcToolRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateMcToolRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdateMcToolRecord(ByVal mcToolInfo As McToolInformation) As McToolInformation
        ' The same request shape as the insert, so the operation name string is the only thing
        ' that tells the server which action to take.
        Dim results() As Object = Me.Invoke("UpdateMcToolRecord", New Object() {mcToolInfo})
        ' The cast assumes the reply's first element is a McToolInformation or Nothing. Any other
        ' type would raise an InvalidCastException here.
        Return CType(results(0),McToolInformation)
    End Function
    
    '''<remarks/>
    Public Overloads Sub UpdateMcToolRecordAsync(ByVal mcToolInfo As McToolInformation)
        ' Forwards with no user state.
        Me.UpdateMcToolRecordAsync(mcToolInfo, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UpdateMcToolRecordAsync(ByVal mcToolInfo As McToolInformation, ByVal userState As Object)
        If (Me.UpdateMcToolRecordOperationCompleted Is Nothing) Then
            Me.UpdateMcToolRecordOperationCompleted = AddressOf Me.OnUpdateMcToolRecordOperationCompleted
        End If
        ' The operation name and argument array mirror UpdateMcToolRecord. Changing one without
        ' the other makes the two paths call the server differently.
        Me.InvokeAsync("UpdateMcToolRecord", New Object() {mcToolInfo}, Me.UpdateMcToolRecordOperationCompleted, userState)
    End Sub
    
    Private Sub OnUpdateMcToolRecordOperationCompleted(ByVal arg As Object)
        If (Not (Me.UpdateMcToolRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises UpdateMcToolRecordCompleted only when the subscriber check above found a
            ' handler.
            RaiseEvent UpdateMcToolRecordCompleted(Me, New UpdateMcToolRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteMcToolRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DeleteMcToolRecord(ByVal lMcToolID As Long) As McToolInformation
        ' Only the Long ID is sent. The returned McToolInformation is whatever the server sends
        ' back for the deleted record, cast below.
        Dim results() As Object = Me.Invoke("DeleteMcToolRecord", New Object() {lMcToolID})
        ' Nothing is passed through unchanged if the reply has no value, so callers checking the
        ' outcome should test for Nothing.
        Return CType(results(0),McToolInformation)
    End Function
    
    '''<remarks/>
    Public Overloads Sub DeleteMcToolRecordAsync(ByVal lMcToolID As Long)
        ' Convenience overload that supplies no user state.
        Me.DeleteMcToolRecordAsync(lMcToolID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeleteMcToolRecordAsync(ByVal lMcToolID As Long, ByVal userState As Object)
        If (Me.DeleteMcToolRecordOperationCompleted Is Nothing) Then
            Me.DeleteMcToolRecordOperationCompleted = AddressOf Me.OnDeleteMcToolRecordOperationCompleted
        End If
        ' Boxes the ID into a one-element array, the same layout the blocking DeleteMcToolRecord
        ' uses.
        Me.InvokeAsync("DeleteMcToolRecord", New Object() {lMcToolID}, Me.DeleteMcToolRecordOperationCompleted, userState)
    End Sub
    
    Private Sub OnDeleteMcToolRecordOperationCompleted(ByVal arg As Object)
        If (Not (Me.DeleteMcToolRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Delivers the delete outcome through DeleteMcToolRecordCompleted. Without a
            ' subscriber, an error from the server goes unnoticed.
            RaiseEvent DeleteMcToolRecordCompleted(Me, New DeleteMcToolRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeactiveateMcToolRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DeactiveateMcToolRecord(ByVal lMcToolID As Long) As McToolInformation
        ' The operation name is spelled exactly as the proxy method and the SOAP action string,
        ' and all three must stay identical for the call to work. Renaming any one of them alone
        ' would break it.
        Dim results() As Object = Me.Invoke("DeactiveateMcToolRecord", New Object() {lMcToolID})
        ' Casts the single wrapped reply value to the record type.
        Return CType(results(0),McToolInformation)
    End Function
    
    '''<remarks/>
    Public Overloads Sub DeactiveateMcToolRecordAsync(ByVal lMcToolID As Long)
        ' Forwards with userState Nothing to the full overload.
        Me.DeactiveateMcToolRecordAsync(lMcToolID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeactiveateMcToolRecordAsync(ByVal lMcToolID As Long, ByVal userState As Object)
        If (Me.DeactiveateMcToolRecordOperationCompleted Is Nothing) Then
            Me.DeactiveateMcToolRecordOperationCompleted = AddressOf Me.OnDeactiveateMcToolRecordOperationCompleted
        End If
        ' The string here must keep the same spelling as the blocking method so both paths reach
        ' the same remote operation.
        Me.InvokeAsync("DeactiveateMcToolRecord", New Object() {lMcToolID}, Me.DeactiveateMcToolRecordOperationCompleted, userState)
    End Sub
    
    Private Sub OnDeactiveateMcToolRecordOperationCompleted(ByVal arg As Object)
        If (Not (Me.DeactiveateMcToolRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises DeactiveateMcToolRecordCompleted with unmodified completion values.
            RaiseEvent DeactiveateMcToolRecordCompleted(Me, New DeactiveateMcToolRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetMcOperatorList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetMcOperatorList(ByVal lMcOperatorID As Long, ByVal userGroup As Integer) As McOperatorInformation()
        ' Two parameters are sent in declaration order: the Long ID first, then the Integer group.
        Dim results() As Object = Me.Invoke("GetMcOperatorList", New Object() {lMcOperatorID, userGroup})
        ' Returns an array even for a lookup by ID, the same as GetMcToolList.
        Return CType(results(0),McOperatorInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetMcOperatorListAsync(ByVal lMcOperatorID As Long, ByVal userGroup As Integer)
        ' Delegates with no user state.
        Me.GetMcOperatorListAsync(lMcOperatorID, userGroup, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetMcOperatorListAsync(ByVal lMcOperatorID As Long, ByVal userGroup As Integer, ByVal userState As Object)
        If (Me.GetMcOperatorListOperationCompleted Is Nothing) Then
            Me.GetMcOperatorListOperationCompleted = AddressOf Me.OnGetMcOperatorListOperationCompleted
        End If
        ' The argument array order must match the blocking call's order, lMcOperatorID then
        ' userGroup.
        Me.InvokeAsync("GetMcOperatorList", New Object() {lMcOperatorID, userGroup}, Me.GetMcOperatorListOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetMcOperatorListOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetMcOperatorListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Typed args for GetMcOperatorListCompleted are built only after the subscriber check
            ' has passed.
            RaiseEvent GetMcOperatorListCompleted(Me, New GetMcOperatorListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/InsertMcOperatorRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function InsertMcOperatorRecord(ByVal mcOperatorInfo As McOperatorInformation) As McOperatorInformation
        ' Serializes the whole operator object as the request's single wrapped element and blocks
        ' until the reply arrives.
        Dim results() As Object = Me.Invoke("InsertMcOperatorRecord", New Object() {mcOperatorInfo})
        ' The returned operator object is a fresh deserialized instance, separate from the
        ' argument passed in.
        Return CType(results(0),McOperatorInformation)
    End Function
    
    '''<remarks/>
    Public Overloads Sub InsertMcOperatorRecordAsync(ByVal mcOperatorInfo As McOperatorInformation)
        ' Forwards with no user state.
        Me.InsertMcOperatorRecordAsync(mcOperatorInfo, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub InsertMcOperatorRecordAsync(ByVal mcOperatorInfo As McOperatorInformation, ByVal userState As Object)
        If (Me.InsertMcOperatorRecordOperationCompleted Is Nothing) Then
            Me.InsertMcOperatorRecordOperationCompleted = AddressOf Me.OnInsertMcOperatorRecordOperationCompleted
        End If
        ' Returns at once. The inserted operator record becomes available only in the
        ' InsertMcOperatorRecordCompleted handler.
        Me.InvokeAsync("InsertMcOperatorRecord", New Object() {mcOperatorInfo}, Me.InsertMcOperatorRecordOperationCompleted, userState)
    End Sub
    
    Private Sub OnInsertMcOperatorRecordOperationCompleted(ByVal arg As Object)
        If (Not (Me.InsertMcOperatorRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps Results, Error, Cancelled and UserState for InsertMcOperatorRecordCompleted
            ' handlers.
            RaiseEvent InsertMcOperatorRecordCompleted(Me, New InsertMcOperatorRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateMcOperatorRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdateMcOperatorRecord(ByVal mcOperatorInfo As McOperatorInformation) As McOperatorInformation
        ' Same request shape as the insert; only the operation name and SOAP action differ.
        Dim results() As Object = Me.Invoke("UpdateMcOperatorRecord", New Object() {mcOperatorInfo})
        ' Casts the first reply element. Nothing is passed back as Nothing.
        Return CType(results(0),McOperatorInformation)
    End Function
    
    '''<remarks/>
    Public Overloads Sub UpdateMcOperatorRecordAsync(ByVal mcOperatorInfo As McOperatorInformation)
        ' Delegates with userState Nothing.
        Me.UpdateMcOperatorRecordAsync(mcOperatorInfo, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UpdateMcOperatorRecordAsync(ByVal mcOperatorInfo As McOperatorInformation, ByVal userState As Object)
        If (Me.UpdateMcOperatorRecordOperationCompleted Is Nothing) Then
            Me.UpdateMcOperatorRecordOperationCompleted = AddressOf Me.OnUpdateMcOperatorRecordOperationCompleted
        End If
        ' Queues the update using this operation's own cached callback.
        Me.InvokeAsync("UpdateMcOperatorRecord", New Object() {mcOperatorInfo}, Me.UpdateMcOperatorRecordOperationCompleted, userState)
    End Sub
    
    Private Sub OnUpdateMcOperatorRecordOperationCompleted(ByVal arg As Object)
        If (Not (Me.UpdateMcOperatorRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises UpdateMcOperatorRecordCompleted with the raw completion data.
            RaiseEvent UpdateMcOperatorRecordCompleted(Me, New UpdateMcOperatorRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteMcOperatorRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DeleteMcOperatorRecord(ByVal lMcOperatorID As Long) As McOperatorInformation
        ' Sends only the operator ID and blocks for the reply.
        Dim results() As Object = Me.Invoke("DeleteMcOperatorRecord", New Object() {lMcOperatorID})
        ' Casts the single reply value to McOperatorInformation.
        Return CType(results(0),McOperatorInformation)
    End Function
    
    '''<remarks/>
    Public Overloads Sub DeleteMcOperatorRecordAsync(ByVal lMcOperatorID As Long)
        ' Forwards with no user state.
        Me.DeleteMcOperatorRecordAsync(lMcOperatorID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeleteMcOperatorRecordAsync(ByVal lMcOperatorID As Long, ByVal userState As Object)
        If (Me.DeleteMcOperatorRecordOperationCompleted Is Nothing) Then
            Me.DeleteMcOperatorRecordOperationCompleted = AddressOf Me.OnDeleteMcOperatorRecordOperationCompleted
        End If
        ' The one-element argument array matches the blocking DeleteMcOperatorRecord.
        Me.InvokeAsync("DeleteMcOperatorRecord", New Object() {lMcOperatorID}, Me.DeleteMcOperatorRecordOperationCompleted, userState)
    End Sub
    
    Private Sub OnDeleteMcOperatorRecordOperationCompleted(ByVal arg As Object)
        If (Not (Me.DeleteMcOperatorRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Without a subscriber to DeleteMcOperatorRecordCompleted, the delete outcome,
            ' including any error, is discarded.
            RaiseEvent DeleteMcOperatorRecordCompleted(Me, New DeleteMcOperatorRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeactiveateMcOperatorRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DeactiveateMcOperatorRecord(ByVal lMcOperatorID As Long) As McOperatorInformation
        ' The operation name keeps the same spelling as the method and the SOAP action string, and
        ' all three must stay in step.
        Dim results() As Object = Me.Invoke("DeactiveateMcOperatorRecord", New Object() {lMcOperatorID})
        ' Casts the wrapped reply to the operator record type.
        Return CType(results(0),McOperatorInformation)
    End Function
    
    '''<remarks/>
    Public Overloads Sub DeactiveateMcOperatorRecordAsync(ByVal lMcOperatorID As Long)
        ' Delegates to the full overload with userState Nothing.
        Me.DeactiveateMcOperatorRecordAsync(lMcOperatorID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeactiveateMcOperatorRecordAsync(ByVal lMcOperatorID As Long, ByVal userState As Object)
        If (Me.DeactiveateMcOperatorRecordOperationCompleted Is Nothing) Then
            Me.DeactiveateMcOperatorRecordOperationCompleted = AddressOf Me.OnDeactiveateMcOperatorRecordOperationCompleted
        End If
        ' The name string and arguments mirror DeactiveateMcOperatorRecord exactly.
        Me.InvokeAsync("DeactiveateMcOperatorRecord", New Object() {lMcOperatorID}, Me.DeactiveateMcOperatorRecordOperationCompleted, userState)
    End Sub
    
    Private Sub OnDeactiveateMcOperatorRecordOperationCompleted(ByVal arg As Object)
        If (Not (Me.DeactiveateMcOperatorRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises DeactiveateMcOperatorRecordCompleted only when a handler is attached.
            RaiseEvent DeactiveateMcOperatorRecordCompleted(Me, New DeactiveateMcOperatorRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetOperatorInfoFromUserID", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetOperatorInfoFromUserID(ByVal lUserID As Long) As McOperatorInformation()
        ' Looks operators up by a Long user ID. The reply is an array, so one ID can yield zero,
        ' one or several records.
        Dim results() As Object = Me.Invoke("GetOperatorInfoFromUserID", New Object() {lUserID})
        ' Callers should handle both Nothing and an empty array, since the cast passes either
        ' through unchanged.
        Return CType(results(0),McOperatorInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetOperatorInfoFromUserIDAsync(ByVal lUserID As Long)
        ' Forwards with no user state.
        Me.GetOperatorInfoFromUserIDAsync(lUserID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetOperatorInfoFromUserIDAsync(ByVal lUserID As Long, ByVal userState As Object)
        If (Me.GetOperatorInfoFromUserIDOperationCompleted Is Nothing) Then
            Me.GetOperatorInfoFromUserIDOperationCompleted = AddressOf Me.OnGetOperatorInfoFromUserIDOperationCompleted
        End If
        ' Queues the lookup. Its results arrive only through GetOperatorInfoFromUserIDCompleted.
        Me.InvokeAsync("GetOperatorInfoFromUserID", New Object() {lUserID}, Me.GetOperatorInfoFromUserIDOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetOperatorInfoFromUserIDOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetOperatorInfoFromUserIDCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Builds the typed args for GetOperatorInfoFromUserIDCompleted without reading
            ' Results, so errors reach the handler rather than throwing here.
            RaiseEvent GetOperatorInfoFromUserIDCompleted(Me, New GetOperatorInfoFromUserIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetMachineListbyLine", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetMachineListbyLine(ByVal iLineID As Integer) As MachineInformation()
        ' Sends the Integer line ID as the single wrapped parameter and blocks until the reply
        ' arrives.
        Dim results() As Object = Me.Invoke("GetMachineListbyLine", New Object() {iLineID})
        ' Returns the machine records as an array taken from results(0).
        Return CType(results(0),MachineInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetMachineListbyLineAsync(ByVal iLineID As Integer)
        ' Delegates with userState Nothing.
        Me.GetMachineListbyLineAsync(iLineID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetMachineListbyLineAsync(ByVal iLineID As Integer, ByVal userState As Object)
        If (Me.GetMachineListbyLineOperationCompleted Is Nothing) Then
            Me.GetMachineListbyLineOperationCompleted = AddressOf Me.OnGetMachineListbyLineOperationCompleted
        End If
        ' Queues the request with the cached callback. Concurrent calls are told apart only by
        ' their userState.
        Me.InvokeAsync("GetMachineListbyLine", New Object() {iLineID}, Me.GetMachineListbyLineOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetMachineListbyLineOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetMachineListbyLineCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises GetMachineListbyLineCompleted with the unmodified completion values.
            RaiseEvent GetMachineListbyLineCompleted(Me, New GetMachineListbyLineCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
