' Wraps named operations of a remote SOAP web service for contacts, roles, groups, levels, users,
' business-unit permissions and menus as methods of a proxy derived from SoapHttpClientProtocol.
' Every operation has the same shape. A blocking function passes its arguments to Invoke, which
' sends a wrapped document-literal request and returns the decoded reply, and the first element of
' that reply is cast to the declared result type. Two asynchronous overloads hand the same
' arguments to InvokeAsync along with a completion delegate that is cached in a per-operation
' field. That delegate's handler repackages the outcome into an operation-specific Completed
' event. The overload without userState forwards Nothing, so callers that must tell overlapping
' calls apart need the overload that takes it.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Partial Public Class TelvinoInterface
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

    ''' <summary>
    ''' Blocking call. The attribute's first argument becomes the SOAPAction header, and Wrapped
    ''' with Literal means the body is one element named after the method, in RequestNamespace,
    ''' whose children are the parameters under their VB names. Renaming objContactInformation
    ''' therefore changes the XML the server receives.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateContactUpdateRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function UpdateContactUpdateRecord(ByVal objContactInformation As ContactInformation) As ContactInformation
        ' Invoke finds this method's SOAP metadata by the string name, so the string must stay
        ' identical to the VB method name. A SOAP fault or transport failure is thrown from here
        ' rather than returned.
        Dim results() As Object = Me.Invoke("UpdateContactUpdateRecord", New Object() {objContactInformation})
        ' results(0) holds the reply's return value. A null there comes back as Nothing, while a
        ' deserialized object of another type makes CType throw InvalidCastException.
        Return CType(results(0), ContactInformation)
    End Function

    ''' <summary>
    ''' Passing Nothing as userState means the Completed event reports UserState as Nothing, so
    ''' handlers cannot tell overlapping calls of this operation apart.
    ''' </summary>
    Public Overloads Sub UpdateContactUpdateRecordAsync(ByVal objContactInformation As ContactInformation)
        Me.UpdateContactUpdateRecordAsync(objContactInformation, Nothing)
    End Sub

    Public Overloads Sub UpdateContactUpdateRecordAsync(ByVal objContactInformation As ContactInformation, ByVal userState As Object)
        ' The delegate is created on the first asynchronous call and reused afterwards, so every
        ' later call of this operation completes through the same handler.
        If (Me.UpdateContactUpdateRecordOperationCompleted Is Nothing) Then
            Me.UpdateContactUpdateRecordOperationCompleted = AddressOf Me.OnUpdateContactUpdateRecordOperationCompleted
        End If
        ' InvokeAsync returns at once. When a reply, fault or cancellation arrives, the delegate
        ' receives an InvokeCompletedEventArgs with the results, the error, the cancel flag and
        ' this userState, posted through the synchronization context captured when the call began.
        Me.InvokeAsync("UpdateContactUpdateRecord", New Object() {objContactInformation}, Me.UpdateContactUpdateRecordOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' The cast below assumes arg was produced by InvokeAsync, which holds only while this handler
    ''' is reached solely through the cached delegate.
    ''' </summary>
    Private Sub OnUpdateContactUpdateRecordOperationCompleted(ByVal arg As Object)
        ' UpdateContactUpdateRecordCompletedEvent is the hidden backing field VB creates for the
        ' UpdateContactUpdateRecordCompleted event. It is Nothing while no handler is attached,
        ' and the outcome, including any error, is then discarded unread.
        If (Not (Me.UpdateContactUpdateRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' All four values pass through unchanged. No result cast happens here, and an error or
            ' cancellation is reported through the event instead of being thrown.
            RaiseEvent UpdateContactUpdateRecordCompleted(Me, New UpdateContactUpdateRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Sends one Integer element, iGroupID, and expects a list, so the reply is cast to an array
    ''' type rather than to a single record as the update operation does.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetContactdropdown", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function GetContactdropdown(ByVal iGroupID As Integer) As ContactInformation()
        Dim results() As Object = Me.Invoke("GetContactdropdown", New Object() {iGroupID})
        ' A reply that deserializes to a single ContactInformation instead of an array would fail
        ' this cast.
        Return CType(results(0), ContactInformation())
    End Function

    Public Overloads Sub GetContactdropdownAsync(ByVal iGroupID As Integer)
        ' Forwards Nothing as userState, exactly as the single-argument update overload does.
        Me.GetContactdropdownAsync(iGroupID, Nothing)
    End Sub

    Public Overloads Sub GetContactdropdownAsync(ByVal iGroupID As Integer, ByVal userState As Object)
        ' Each operation owns its own cached delegate field, so completions of different
        ' operations never share a handler or an event.
        If (Me.GetContactdropdownOperationCompleted Is Nothing) Then
            Me.GetContactdropdownOperationCompleted = AddressOf Me.OnGetContactdropdownOperationCompleted
        End If
        Me.InvokeAsync("GetContactdropdown", New Object() {iGroupID}, Me.GetContactdropdownOperationCompleted, userState)
    End Sub

    Private Sub OnGetContactdropdownOperationCompleted(ByVal arg As Object)
        ' With no subscriber to GetContactdropdownCompleted, the finished call leaves no trace.
        If (Not (Me.GetContactdropdownCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetContactdropdownCompleted(Me, New GetContactdropdownCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Parameterless operation, so the wrapped request element is sent with no children.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetRolesdropdown", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function GetRolesdropdown() As RolesInformation()
        ' New Object(-1) {} declares an upper bound of -1, giving a length of -1 + 1 = 0, which is
        ' how an operation with no parameters is invoked.
        Dim results() As Object = Me.Invoke("GetRolesdropdown", New Object(-1) {})
        ' The result type is a RolesInformation array, so index 0 of results is the whole array,
        ' not its first role.
        Return CType(results(0), RolesInformation())
    End Function

    Public Overloads Sub GetRolesdropdownAsync()
        Me.GetRolesdropdownAsync(Nothing)
    End Sub

    Public Overloads Sub GetRolesdropdownAsync(ByVal userState As Object)
        If (Me.GetRolesdropdownOperationCompleted Is Nothing) Then
            Me.GetRolesdropdownOperationCompleted = AddressOf Me.OnGetRolesdropdownOperationCompleted
        End If
        ' The asynchronous form sends the same empty argument array, and only userState
        ' distinguishes one pending call from another.
        Me.InvokeAsync("GetRolesdropdown", New Object(-1) {}, Me.GetRolesdropdownOperationCompleted, userState)
    End Sub

    Private Sub OnGetRolesdropdownOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetRolesdropdownCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises GetRolesdropdownCompleted with the raw Results array, Error, Cancelled flag
            ' and caller's state.
            RaiseEvent GetRolesdropdownCompleted(Me, New GetRolesdropdownCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Takes no arguments like GetRolesdropdown, but its reply is cast to a GroupInformation array.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetGroupdropdown", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function GetGroupdropdown() As GroupInformation()
        Dim results() As Object = Me.Invoke("GetGroupdropdown", New Object(-1) {})
        Return CType(results(0), GroupInformation())
    End Function

    Public Overloads Sub GetGroupdropdownAsync()
        Me.GetGroupdropdownAsync(Nothing)
    End Sub

    Public Overloads Sub GetGroupdropdownAsync(ByVal userState As Object)
        If (Me.GetGroupdropdownOperationCompleted Is Nothing) Then
            Me.GetGroupdropdownOperationCompleted = AddressOf Me.OnGetGroupdropdownOperationCompleted
        End If
        ' The empty argument array matches the blocking form, so both paths produce the same
        ' request body.
        Me.InvokeAsync("GetGroupdropdown", New Object(-1) {}, Me.GetGroupdropdownOperationCompleted, userState)
    End Sub

    Private Sub OnGetGroupdropdownOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetGroupdropdownCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetGroupdropdownCompleted(Me, New GetGroupdropdownCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Takes iGroupID and returns a GroupInformation array, the same element type as
    ''' GetGroupdropdown, so both results can be handled by the same client code.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetLeveldropdown", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function GetLeveldropdown(ByVal iGroupID As Integer) As GroupInformation()
        ' The Integer is boxed into the Object array, and its declared parameter type, not the
        ' boxed value, decides how it is serialized.
        Dim results() As Object = Me.Invoke("GetLeveldropdown", New Object() {iGroupID})
        Return CType(results(0), GroupInformation())
    End Function

    Public Overloads Sub GetLeveldropdownAsync(ByVal iGroupID As Integer)
        Me.GetLeveldropdownAsync(iGroupID, Nothing)
    End Sub

    Public Overloads Sub GetLeveldropdownAsync(ByVal iGroupID As Integer, ByVal userState As Object)
        If (Me.GetLeveldropdownOperationCompleted Is Nothing) Then
            Me.GetLeveldropdownOperationCompleted = AddressOf Me.OnGetLeveldropdownOperationCompleted
        End If
        ' The argument array must hold exactly the parameters in declared order, here just
        ' iGroupID.
        Me.InvokeAsync("GetLeveldropdown", New Object() {iGroupID}, Me.GetLeveldropdownOperationCompleted, userState)
    End Sub

    Private Sub OnGetLeveldropdownOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetLeveldropdownCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetLeveldropdownCompleted(Me, New GetLeveldropdownCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Sends a whole UserInformation object, serialized from its public members, and returns the
    ''' server's UserInformation reply.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/InsertUserRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function InsertUserRecord(ByVal objUserInformation As UserInformation) As UserInformation
        Dim results() As Object = Me.Invoke("InsertUserRecord", New Object() {objUserInformation})
        ' The returned object is a new instance built from the reply XML, not the one passed in,
        ' so any values the server fills in appear only on the return value.
        Return CType(results(0), UserInformation)
    End Function

    Public Overloads Sub InsertUserRecordAsync(ByVal objUserInformation As UserInformation)
        Me.InsertUserRecordAsync(objUserInformation, Nothing)
    End Sub

    Public Overloads Sub InsertUserRecordAsync(ByVal objUserInformation As UserInformation, ByVal userState As Object)
        If (Me.InsertUserRecordOperationCompleted Is Nothing) Then
            Me.InsertUserRecordOperationCompleted = AddressOf Me.OnInsertUserRecordOperationCompleted
        End If
        ' objUserInformation is serialized when the request is written, so changing it while the
        ' call is pending may or may not affect what is sent.
        Me.InvokeAsync("InsertUserRecord", New Object() {objUserInformation}, Me.InsertUserRecordOperationCompleted, userState)
    End Sub

    Private Sub OnInsertUserRecordOperationCompleted(ByVal arg As Object)
        If (Not (Me.InsertUserRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The result is not unwrapped here, so handlers must read it from the
            ' InsertUserRecordCompletedEventArgs.
            RaiseEvent InsertUserRecordCompleted(Me, New InsertUserRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' The parameter is named objUserInformation but typed BusUnitPermInformation. Because the
    ''' Wrapped style uses the parameter name as the child element name, that name is part of the
    ''' message contract and must match what the server expects.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/InsertUserBuPerRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function InsertUserBuPerRecord(ByVal objUserInformation As BusUnitPermInformation) As BusUnitPermInformation
        Dim results() As Object = Me.Invoke("InsertUserBuPerRecord", New Object() {objUserInformation})
        ' The reply is cast to BusUnitPermInformation, the same type that was sent.
        Return CType(results(0), BusUnitPermInformation)
    End Function

    Public Overloads Sub InsertUserBuPerRecordAsync(ByVal objUserInformation As BusUnitPermInformation)
        Me.InsertUserBuPerRecordAsync(objUserInformation, Nothing)
    End Sub

    Public Overloads Sub InsertUserBuPerRecordAsync(ByVal objUserInformation As BusUnitPermInformation, ByVal userState As Object)
        If (Me.InsertUserBuPerRecordOperationCompleted Is Nothing) Then
            Me.InsertUserBuPerRecordOperationCompleted = AddressOf Me.OnInsertUserBuPerRecordOperationCompleted
        End If
        ' Uses the same single-object argument array as the blocking call, with its own cached
        ' completion delegate.
        Me.InvokeAsync("InsertUserBuPerRecord", New Object() {objUserInformation}, Me.InsertUserBuPerRecordOperationCompleted, userState)
    End Sub

    Private Sub OnInsertUserBuPerRecordOperationCompleted(ByVal arg As Object)
        If (Not (Me.InsertUserBuPerRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent InsertUserBuPerRecordCompleted(Me, New InsertUserBuPerRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' No arguments go out, and the reply is cast to a UserInformation array, unlike
    ''' InsertUserRecord, which returns a single UserInformation.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetUserSetupRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function GetUserSetupRecord() As UserInformation()
        Dim results() As Object = Me.Invoke("GetUserSetupRecord", New Object(-1) {})
        Return CType(results(0), UserInformation())
    End Function

    Public Overloads Sub GetUserSetupRecordAsync()
        Me.GetUserSetupRecordAsync(Nothing)
    End Sub

    Public Overloads Sub GetUserSetupRecordAsync(ByVal userState As Object)
        If (Me.GetUserSetupRecordOperationCompleted Is Nothing) Then
            Me.GetUserSetupRecordOperationCompleted = AddressOf Me.OnGetUserSetupRecordOperationCompleted
        End If
        ' Same zero-length argument array as the other parameterless operations.
        Me.InvokeAsync("GetUserSetupRecord", New Object(-1) {}, Me.GetUserSetupRecordOperationCompleted, userState)
    End Sub

    Private Sub OnGetUserSetupRecordOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetUserSetupRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The array result travels inside Results unchanged until a handler reads it.
            RaiseEvent GetUserSetupRecordCompleted(Me, New GetUserSetupRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Two parameters are serialized in declared order as the children iColumn and strSearch of the
    ''' request element.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetUserSearchRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function GetUserSearchRecord(ByVal iColumn As Integer, ByVal strSearch As String) As UserInformation()
        ' Invoke pairs array positions with the method's parameters, so {iColumn, strSearch} must
        ' keep this order. Swapping them would put each value under the wrong element and fail or
        ' mis-serialize the call.
        Dim results() As Object = Me.Invoke("GetUserSearchRecord", New Object() {iColumn, strSearch})
        Return CType(results(0), UserInformation())
    End Function

    Public Overloads Sub GetUserSearchRecordAsync(ByVal iColumn As Integer, ByVal strSearch As String)
        Me.GetUserSearchRecordAsync(iColumn, strSearch, Nothing)
    End Sub

    Public Overloads Sub GetUserSearchRecordAsync(ByVal iColumn As Integer, ByVal strSearch As String, ByVal userState As Object)
        If (Me.GetUserSearchRecordOperationCompleted Is Nothing) Then
            Me.GetUserSearchRecordOperationCompleted = AddressOf Me.OnGetUserSearchRecordOperationCompleted
        End If
        ' The same two-element array in the same order, so the asynchronous request body equals
        ' the blocking one.
        Me.InvokeAsync("GetUserSearchRecord", New Object() {iColumn, strSearch}, Me.GetUserSearchRecordOperationCompleted, userState)
    End Sub

    Private Sub OnGetUserSearchRecordOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetUserSearchRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetUserSearchRecordCompleted(Me, New GetUserSearchRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Roleid is a Long, so it is serialized as a 64-bit integer. Changing it to Integer changes
    ''' the request schema type on the client side.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetMasterMenuRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function GetMasterMenuRecord(ByVal Roleid As Long) As MasterMenuInformation()
        ' The boxed Long keeps its type inside the Object array, matching the declared parameter.
        Dim results() As Object = Me.Invoke("GetMasterMenuRecord", New Object() {Roleid})
        Return CType(results(0), MasterMenuInformation())
    End Function

    Public Overloads Sub GetMasterMenuRecordAsync(ByVal Roleid As Long)
        Me.GetMasterMenuRecordAsync(Roleid, Nothing)
    End Sub

    Public Overloads Sub GetMasterMenuRecordAsync(ByVal Roleid As Long, ByVal userState As Object)
        If (Me.GetMasterMenuRecordOperationCompleted Is Nothing) Then
            Me.GetMasterMenuRecordOperationCompleted = AddressOf Me.OnGetMasterMenuRecordOperationCompleted
        End If
        ' Passes Roleid the same way as the blocking form.
        Me.InvokeAsync("GetMasterMenuRecord", New Object() {Roleid}, Me.GetMasterMenuRecordOperationCompleted, userState)
    End Sub

    Private Sub OnGetMasterMenuRecordOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetMasterMenuRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetMasterMenuRecordCompleted(Me, New GetMasterMenuRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Returns the same MasterMenuInformation array type as GetMasterMenuRecord, but without a
    ''' Roleid argument, so the request body is empty.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetMasterMenuRecordList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function GetMasterMenuRecordList() As MasterMenuInformation()
        ' Zero-length array again, because the operation declares no parameters.
        Dim results() As Object = Me.Invoke("GetMasterMenuRecordList", New Object(-1) {})
        Return CType(results(0), MasterMenuInformation())
    End Function

    Public Overloads Sub GetMasterMenuRecordListAsync()
        Me.GetMasterMenuRecordListAsync(Nothing)
    End Sub

    Public Overloads Sub GetMasterMenuRecordListAsync(ByVal userState As Object)
        If (Me.GetMasterMenuRecordListOperationCompleted Is Nothing) Then
            Me.GetMasterMenuRecordListOperationCompleted = AddressOf Me.OnGetMasterMenuRecordListOperationCompleted
        End If
        ' The completion delegate here is distinct from GetMasterMenuRecord's, so each event fires
        ' only for its own operation.
        Me.InvokeAsync("GetMasterMenuRecordList", New Object(-1) {}, Me.GetMasterMenuRecordListOperationCompleted, userState)
    End Sub

    Private Sub OnGetMasterMenuRecordListOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetMasterMenuRecordListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetMasterMenuRecordListCompleted(Me, New GetMasterMenuRecordListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Same request and reply shape as InsertUserRecord. Only the SOAPAction and the wrapper
    ''' element name differ, and those select which server operation runs.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DuplicateUserRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function DuplicateUserRecord(ByVal objUserInformation As UserInformation) As UserInformation
        Dim results() As Object = Me.Invoke("DuplicateUserRecord", New Object() {objUserInformation})
        ' Returns a fresh UserInformation built from the reply, not the argument object.
        Return CType(results(0), UserInformation)
    End Function

    Public Overloads Sub DuplicateUserRecordAsync(ByVal objUserInformation As UserInformation)
        Me.DuplicateUserRecordAsync(objUserInformation, Nothing)
    End Sub

    Public Overloads Sub DuplicateUserRecordAsync(ByVal objUserInformation As UserInformation, ByVal userState As Object)
        If (Me.DuplicateUserRecordOperationCompleted Is Nothing) Then
            Me.DuplicateUserRecordOperationCompleted = AddressOf Me.OnDuplicateUserRecordOperationCompleted
        End If
        ' userState is handed back untouched in the Completed event's UserState, so callers can
        ' attach any marker to match results to requests.
        Me.InvokeAsync("DuplicateUserRecord", New Object() {objUserInformation}, Me.DuplicateUserRecordOperationCompleted, userState)
    End Sub

    Private Sub OnDuplicateUserRecordOperationCompleted(ByVal arg As Object)
        If (Not (Me.DuplicateUserRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent DuplicateUserRecordCompleted(Me, New DuplicateUserRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Also sends and returns a UserInformation. The outcome is known only from the returned object
    ''' or a thrown fault, since nothing else is reported.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ChangeUserPassword", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function ChangeUserPassword(ByVal objUserInformation As UserInformation) As UserInformation
        Dim results() As Object = Me.Invoke("ChangeUserPassword", New Object() {objUserInformation})
        ' A Nothing result here comes from a null return element, not from a failed call, because
        ' failures throw before this line.
        Return CType(results(0), UserInformation)
    End Function

    Public Overloads Sub ChangeUserPasswordAsync(ByVal objUserInformation As UserInformation)
        Me.ChangeUserPasswordAsync(objUserInformation, Nothing)
    End Sub

    Public Overloads Sub ChangeUserPasswordAsync(ByVal objUserInformation As UserInformation, ByVal userState As Object)
        If (Me.ChangeUserPasswordOperationCompleted Is Nothing) Then
            Me.ChangeUserPasswordOperationCompleted = AddressOf Me.OnChangeUserPasswordOperationCompleted
        End If
        ' Uses the same single-object argument array as the blocking call.
        Me.InvokeAsync("ChangeUserPassword", New Object() {objUserInformation}, Me.ChangeUserPasswordOperationCompleted, userState)
    End Sub

    Private Sub OnChangeUserPasswordOperationCompleted(ByVal arg As Object)
        If (Not (Me.ChangeUserPasswordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' A failed password call is seen by async callers only through the Error carried in
            ' ChangeUserPasswordCompletedEventArgs.
            RaiseEvent ChangeUserPasswordCompleted(Me, New ChangeUserPasswordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Takes a String Username and returns a single UserInformation rather than an array.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetContactidRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function GetContactidRecord(ByVal Username As String) As UserInformation
        ' A Nothing Username is still placed in the argument array and serialized as an absent or
        ' nil element, not as an empty string.
        Dim results() As Object = Me.Invoke("GetContactidRecord", New Object() {Username})
        Return CType(results(0), UserInformation)
    End Function

    Public Overloads Sub GetContactidRecordAsync(ByVal Username As String)
        Me.GetContactidRecordAsync(Username, Nothing)
    End Sub

    Public Overloads Sub GetContactidRecordAsync(ByVal Username As String, ByVal userState As Object)
        If (Me.GetContactidRecordOperationCompleted Is Nothing) Then
            Me.GetContactidRecordOperationCompleted = AddressOf Me.OnGetContactidRecordOperationCompleted
        End If
        ' Same one-element argument array as the blocking form.
        Me.InvokeAsync("GetContactidRecord", New Object() {Username}, Me.GetContactidRecordOperationCompleted, userState)
    End Sub

    Private Sub OnGetContactidRecordOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetContactidRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetContactidRecordCompleted(Me, New GetContactidRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Takes a Long Roleid like GetMasterMenuRecord, but its reply is cast to a
    ''' ChildMenuInformation array.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetChildMenuRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function GetChildMenuRecord(ByVal Roleid As Long) As ChildMenuInformation()
        Dim results() As Object = Me.Invoke("GetChildMenuRecord", New Object() {Roleid})
        ' The array type in this cast must match the element type declared in the reply, or the
        ' conversion throws.
        Return CType(results(0), ChildMenuInformation())
    End Function

    Public Overloads Sub GetChildMenuRecordAsync(ByVal Roleid As Long)
        Me.GetChildMenuRecordAsync(Roleid, Nothing)
    End Sub

    Public Overloads Sub GetChildMenuRecordAsync(ByVal Roleid As Long, ByVal userState As Object)
        If (Me.GetChildMenuRecordOperationCompleted Is Nothing) Then
            Me.GetChildMenuRecordOperationCompleted = AddressOf Me.OnGetChildMenuRecordOperationCompleted
        End If
        ' Sends Roleid with a separately cached completion delegate.
        Me.InvokeAsync("GetChildMenuRecord", New Object() {Roleid}, Me.GetChildMenuRecordOperationCompleted, userState)
    End Sub

    Private Sub OnGetChildMenuRecordOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetChildMenuRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetChildMenuRecordCompleted(Me, New GetChildMenuRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' UserID is typed String here, not numeric, so it is sent as text, and the single
    ''' UserInformation reply is returned as is.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetRole", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function GetRole(ByVal UserID As String) As UserInformation
        ' The argument array holds just UserID, matching the single declared parameter.
        Dim results() As Object = Me.Invoke("GetRole", New Object() {UserID})
        Return CType(results(0), UserInformation)
    End Function

    Public Overloads Sub GetRoleAsync(ByVal UserID As String)
        Me.GetRoleAsync(UserID, Nothing)
    End Sub

    Public Overloads Sub GetRoleAsync(ByVal UserID As String, ByVal userState As Object)
        If (Me.GetRoleOperationCompleted Is Nothing) Then
            Me.GetRoleOperationCompleted = AddressOf Me.OnGetRoleOperationCompleted
        End If
        ' The final asynchronous form passes the same argument and the caller's userState to
        ' InvokeAsync.
        Me.InvokeAsync("GetRole", New Object() {UserID}, Me.GetRoleOperationCompleted, userState)
    End Sub

    Private Sub OnGetRoleOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetRoleCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises GetRoleCompleted only when a handler is attached, and passes the raw outcome
            ' through unchanged.
            RaiseEvent GetRoleCompleted(Me, New GetRoleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

End Class
