' Calls remote SOAP operations over HTTP, each offered as a blocking method and as a pair of
' event-based asynchronous overloads. A blocking method boxes its arguments into an object array
' in parameter order, passes it to Invoke under the operation's name, and casts element 0 of the
' reply to its declared return type. The short asynchronous overload forwards to the full one with
' a Nothing userState. The full overload builds a completion delegate once, keeps it in a field
' for that operation, and hands it to InvokeAsync. When the reply arrives, the matching
' On...Completed handler repackages the generic completion data and raises that operation's
' Completed event, but only if a handler is attached.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class TelvinoInterface
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Starts the parameterless GetTelvinoRolesAndUsers call without blocking. The userState value
    ''' comes back unchanged in the completion event arguments, so a caller with several overlapping
    ''' calls can match each result to its request.
    ''' </summary>
    Public Overloads Sub GetTelvinoRolesAndUsersAsync(ByVal userState As Object)
        ' The delegate is created on the first asynchronous call and stored in the field. Later
        ' calls reuse that same instance instead of allocating a new one each time.
        If (Me.GetTelvinoRolesAndUsersOperationCompleted Is Nothing) Then
            Me.GetTelvinoRolesAndUsersOperationCompleted = AddressOf Me.OnGetTelvinoRolesAndUsersOperationCompleted
        End If
        ' New Object(-1) {} has an upper bound of -1, which means zero elements, so the request
        ' carries no parameters. InvokeAsync returns at once, and the stored delegate runs when
        ' the exchange finishes.
        Me.InvokeAsync("GetTelvinoRolesAndUsers", New Object(-1) {}, Me.GetTelvinoRolesAndUsersOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion callback for the call above. It turns the library's generic completion argument
    ''' into this operation's own event.
    ''' </summary>
    Private Sub OnGetTelvinoRolesAndUsersOperationCompleted(ByVal arg As Object)
        ' If no handler is attached to GetTelvinoRolesAndUsersCompleted, the reply is dropped
        ' without notice, including any Error it carries.
        If (Not (Me.GetTelvinoRolesAndUsersCompletedEvent) Is Nothing) Then
            ' The callback receives its argument typed as Object. The cast recovers the Results,
            ' Error, Cancelled and UserState values that InvokeAsync collected.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results is forwarded as the raw object array. Error and Cancelled are passed along
            ' so that a subscriber can tell a failed or cancelled call from a completed one.
            RaiseEvent GetTelvinoRolesAndUsersCompleted(Me, New GetTelvinoRolesAndUsersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetTelvinoRolesByLevelID", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetTelvinoRolesByLevelID(ByVal iLevelID As Integer, ByVal iGroupID As Integer) As RolesInformation()
        ' Invoke uses the name string to find this method's SOAP attribute and parameter list, so
        ' the string must match the method's own name. Values are matched to parameters by
        ' position, so the array order must follow the signature. The call blocks until the reply
        ' arrives and throws on a SOAP fault or a transport failure.
        Dim results() As Object = Me.Invoke("GetTelvinoRolesByLevelID", New Object() {iLevelID, iGroupID})
        ' Element 0 of the reply holds the return value; later elements would carry
        ' out-parameters, and this operation has none. If that element is Nothing, the caller gets
        ' Nothing rather than an empty array.
        Return CType(results(0),RolesInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetTelvinoRolesByLevelIDAsync(ByVal iLevelID As Integer, ByVal iGroupID As Integer)
        ' Passes Nothing as userState, so the completion event carries no caller token to tell
        ' this call apart from others.
        Me.GetTelvinoRolesByLevelIDAsync(iLevelID, iGroupID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetTelvinoRolesByLevelIDAsync(ByVal iLevelID As Integer, ByVal iGroupID As Integer, ByVal userState As Object)
        ' Each operation has its own delegate field, so this operation's replies raise only
        ' GetTelvinoRolesByLevelIDCompleted.
        If (Me.GetTelvinoRolesByLevelIDOperationCompleted Is Nothing) Then
            Me.GetTelvinoRolesByLevelIDOperationCompleted = AddressOf Me.OnGetTelvinoRolesByLevelIDOperationCompleted
        End If
        ' The arguments are boxed in the same order the blocking version uses. If the two orders
        ' differed, the same logical call would send different requests.
        Me.InvokeAsync("GetTelvinoRolesByLevelID", New Object() {iLevelID, iGroupID}, Me.GetTelvinoRolesByLevelIDOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetTelvinoRolesByLevelIDOperationCompleted(ByVal arg As Object)
        ' The event's backing field is tested directly. With no subscriber, the handler does
        ' nothing.
        If (Not (Me.GetTelvinoRolesByLevelIDCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Example: GetTelvinoRolesByLevelIDAsync(3, 7, token) reaches subscribers with
            ' UserState set to token. If the server faulted, Error is set in place of a usable
            ' result.
            RaiseEvent GetTelvinoRolesByLevelIDCompleted(Me, New GetTelvinoRolesByLevelIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetAllChildMenuRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetAllChildMenuRecord(ByVal Roleid As Long, ByVal iGroupID As Integer, ByVal iLevelAccessID As Integer) As ChildMenuInformation()
        ' Roleid is a Long while the other two values are Integer. The boxed types match the
        ' declared parameters, and those declarations decide how each value is written into the
        ' request.
        Dim results() As Object = Me.Invoke("GetAllChildMenuRecord", New Object() {Roleid, iGroupID, iLevelAccessID})
        ' The result is an array cast straight from element 0. There is no copying or checking of
        ' its entries here.
        Return CType(results(0),ChildMenuInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetAllChildMenuRecordAsync(ByVal Roleid As Long, ByVal iGroupID As Integer, ByVal iLevelAccessID As Integer)
        ' Same three arguments in the same order as the blocking call, with no caller token.
        Me.GetAllChildMenuRecordAsync(Roleid, iGroupID, iLevelAccessID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetAllChildMenuRecordAsync(ByVal Roleid As Long, ByVal iGroupID As Integer, ByVal iLevelAccessID As Integer, ByVal userState As Object)
        ' The delegate is created only once per client instance; later asynchronous calls of this
        ' operation skip the assignment.
        If (Me.GetAllChildMenuRecordOperationCompleted Is Nothing) Then
            Me.GetAllChildMenuRecordOperationCompleted = AddressOf Me.OnGetAllChildMenuRecordOperationCompleted
        End If
        ' The Long Roleid stays boxed as a Long here, matching the blocking version, so both paths
        ' send the same request shape.
        Me.InvokeAsync("GetAllChildMenuRecord", New Object() {Roleid, iGroupID, iLevelAccessID}, Me.GetAllChildMenuRecordOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetAllChildMenuRecordOperationCompleted(ByVal arg As Object)
        ' Without a subscriber, both successful results and errors from this operation are
        ' discarded.
        If (Not (Me.GetAllChildMenuRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The raw Results array is passed through unconverted, together with the error,
            ' cancellation flag and caller token.
            RaiseEvent GetAllChildMenuRecordCompleted(Me, New GetAllChildMenuRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetChildMenuToRoles", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SetChildMenuToRoles(ByVal objList() As ChildMenuInformation, ByVal lRoleID As Long) As ChildMenuInformation
        ' The whole objList array is sent as one parameter alongside lRoleID. A Nothing array is
        ' boxed as Nothing, not as an empty list.
        Dim results() As Object = Me.Invoke("SetChildMenuToRoles", New Object() {objList, lRoleID})
        ' Unlike the fetch above, this operation returns a single ChildMenuInformation, not an
        ' array.
        Return CType(results(0),ChildMenuInformation)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SetChildMenuToRolesAsync(ByVal objList() As ChildMenuInformation, ByVal lRoleID As Long)
        ' Forwards to the full overload with a Nothing userState.
        Me.SetChildMenuToRolesAsync(objList, lRoleID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetChildMenuToRolesAsync(ByVal objList() As ChildMenuInformation, ByVal lRoleID As Long, ByVal userState As Object)
        If (Me.SetChildMenuToRolesOperationCompleted Is Nothing) Then
            Me.SetChildMenuToRolesOperationCompleted = AddressOf Me.OnSetChildMenuToRolesOperationCompleted
        End If
        ' objList is boxed as a reference, so changing its entries after this call returns but
        ' before serialization finishes could change what is sent.
        Me.InvokeAsync("SetChildMenuToRoles", New Object() {objList, lRoleID}, Me.SetChildMenuToRolesOperationCompleted, userState)
    End Sub
    
    Private Sub OnSetChildMenuToRolesOperationCompleted(ByVal arg As Object)
        ' Only attached handlers learn the outcome of the asynchronous save.
        If (Not (Me.SetChildMenuToRolesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SetChildMenuToRolesCompleted(Me, New SetChildMenuToRolesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetNewRole", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SetNewRole(ByVal strStrRoleName As String, ByVal iStatus As Integer, ByVal iGroupID As Integer, ByVal iLevelID As Integer) As String
        ' The four values go out in signature order: name, status, group, level. Swapping iGroupID
        ' and iLevelID would still compile, because both are Integer, but would send the wrong
        ' values.
        Dim results() As Object = Me.Invoke("SetNewRole", New Object() {strStrRoleName, iStatus, iGroupID, iLevelID})
        ' The server's String answer is returned unchanged. Any interpretation of its content is
        ' left to the caller.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SetNewRoleAsync(ByVal strStrRoleName As String, ByVal iStatus As Integer, ByVal iGroupID As Integer, ByVal iLevelID As Integer)
        ' Same argument order as the blocking call, with no caller token attached.
        Me.SetNewRoleAsync(strStrRoleName, iStatus, iGroupID, iLevelID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetNewRoleAsync(ByVal strStrRoleName As String, ByVal iStatus As Integer, ByVal iGroupID As Integer, ByVal iLevelID As Integer, ByVal userState As Object)
        If (Me.SetNewRoleOperationCompleted Is Nothing) Then
            Me.SetNewRoleOperationCompleted = AddressOf Me.OnSetNewRoleOperationCompleted
        End If
        ' The request is started on the same client instance. The reply comes back through the
        ' delegate stored just above.
        Me.InvokeAsync("SetNewRole", New Object() {strStrRoleName, iStatus, iGroupID, iLevelID}, Me.SetNewRoleOperationCompleted, userState)
    End Sub
    
    Private Sub OnSetNewRoleOperationCompleted(ByVal arg As Object)
        If (Not (Me.SetNewRoleCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Subscribers receive the raw results array and must read the String answer from it
            ' themselves.
            RaiseEvent SetNewRoleCompleted(Me, New SetNewRoleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/VerifyRoleName", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function VerifyRoleName(ByVal strRoleName As String) As Long
        ' A single string argument. A Nothing strRoleName is boxed as Nothing and still sent.
        Dim results() As Object = Me.Invoke("VerifyRoleName", New Object() {strRoleName})
        ' In Visual Basic, CType(Nothing, Long) gives 0. So a reply element of Nothing would come
        ' back as 0 rather than raising an error.
        Return CType(results(0),Long)
    End Function
    
    '''<remarks/>
    Public Overloads Sub VerifyRoleNameAsync(ByVal strRoleName As String)
        ' Passes Nothing as userState.
        Me.VerifyRoleNameAsync(strRoleName, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub VerifyRoleNameAsync(ByVal strRoleName As String, ByVal userState As Object)
        If (Me.VerifyRoleNameOperationCompleted Is Nothing) Then
            Me.VerifyRoleNameOperationCompleted = AddressOf Me.OnVerifyRoleNameOperationCompleted
        End If
        ' Returns immediately. The Long result reaches subscribers only through
        ' VerifyRoleNameCompleted.
        Me.InvokeAsync("VerifyRoleName", New Object() {strRoleName}, Me.VerifyRoleNameOperationCompleted, userState)
    End Sub
    
    Private Sub OnVerifyRoleNameOperationCompleted(ByVal arg As Object)
        If (Not (Me.VerifyRoleNameCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The event arguments carry the reply as the untyped Results array.
            RaiseEvent VerifyRoleNameCompleted(Me, New VerifyRoleNameCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateRoleIdDcsAccess", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdateRoleIdDcsAccess(ByVal iGroupId As Integer, ByVal iLevelId As Integer, ByVal iRoleId As Integer) As String
        ' Here iRoleId is an Integer, while UpdateRoleName takes a Long role id. Role ids above
        ' 2147483647 therefore cannot be passed to this operation.
        Dim results() As Object = Me.Invoke("UpdateRoleIdDcsAccess", New Object() {iGroupId, iLevelId, iRoleId})
        ' The String reply is returned as is, with no parsing or checking.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub UpdateRoleIdDcsAccessAsync(ByVal iGroupId As Integer, ByVal iLevelId As Integer, ByVal iRoleId As Integer)
        ' Keeps group, level, role in the same order as the blocking call.
        Me.UpdateRoleIdDcsAccessAsync(iGroupId, iLevelId, iRoleId, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UpdateRoleIdDcsAccessAsync(ByVal iGroupId As Integer, ByVal iLevelId As Integer, ByVal iRoleId As Integer, ByVal userState As Object)
        If (Me.UpdateRoleIdDcsAccessOperationCompleted Is Nothing) Then
            Me.UpdateRoleIdDcsAccessOperationCompleted = AddressOf Me.OnUpdateRoleIdDcsAccessOperationCompleted
        End If
        ' The delegate field set above is reused for every later asynchronous call of this
        ' operation.
        Me.InvokeAsync("UpdateRoleIdDcsAccess", New Object() {iGroupId, iLevelId, iRoleId}, Me.UpdateRoleIdDcsAccessOperationCompleted, userState)
    End Sub
    
    Private Sub OnUpdateRoleIdDcsAccessOperationCompleted(ByVal arg As Object)
        If (Not (Me.UpdateRoleIdDcsAccessCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The caller's userState is handed back unchanged so that results can be matched to
            ' calls.
            RaiseEvent UpdateRoleIdDcsAccessCompleted(Me, New UpdateRoleIdDcsAccessCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetGroupAndLevelIds", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetGroupAndLevelIds(ByVal iRoleId As Integer) As String
        ' The only argument is the Integer role id.
        Dim results() As Object = Me.Invoke("GetGroupAndLevelIds", New Object() {iRoleId})
        ' The reply comes back as one String. Any separate group and level values would have to be
        ' taken apart by the caller.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetGroupAndLevelIdsAsync(ByVal iRoleId As Integer)
        ' Forwards with a Nothing userState.
        Me.GetGroupAndLevelIdsAsync(iRoleId, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetGroupAndLevelIdsAsync(ByVal iRoleId As Integer, ByVal userState As Object)
        If (Me.GetGroupAndLevelIdsOperationCompleted Is Nothing) Then
            Me.GetGroupAndLevelIdsOperationCompleted = AddressOf Me.OnGetGroupAndLevelIdsOperationCompleted
        End If
        ' Starts the request and returns at once, before any reply exists.
        Me.InvokeAsync("GetGroupAndLevelIds", New Object() {iRoleId}, Me.GetGroupAndLevelIdsOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetGroupAndLevelIdsOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetGroupAndLevelIdsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error is forwarded rather than thrown, so a failure appears only to subscribers of
            ' GetGroupAndLevelIdsCompleted.
            RaiseEvent GetGroupAndLevelIdsCompleted(Me, New GetGroupAndLevelIdsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateRoleName", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdateRoleName(ByVal lRoleID As Long, ByVal strRoleName As String, ByVal iStatus As Integer) As String
        ' lRoleID is a Long, strRoleName a String and iStatus an Integer, sent in that order.
        Dim results() As Object = Me.Invoke("UpdateRoleName", New Object() {lRoleID, strRoleName, iStatus})
        ' The String answer is passed back unchanged.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub UpdateRoleNameAsync(ByVal lRoleID As Long, ByVal strRoleName As String, ByVal iStatus As Integer)
        ' Same argument order with no caller token.
        Me.UpdateRoleNameAsync(lRoleID, strRoleName, iStatus, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UpdateRoleNameAsync(ByVal lRoleID As Long, ByVal strRoleName As String, ByVal iStatus As Integer, ByVal userState As Object)
        If (Me.UpdateRoleNameOperationCompleted Is Nothing) Then
            Me.UpdateRoleNameOperationCompleted = AddressOf Me.OnUpdateRoleNameOperationCompleted
        End If
        ' Arguments are boxed in the same order as the blocking method's signature.
        Me.InvokeAsync("UpdateRoleName", New Object() {lRoleID, strRoleName, iStatus}, Me.UpdateRoleNameOperationCompleted, userState)
    End Sub
    
    Private Sub OnUpdateRoleNameOperationCompleted(ByVal arg As Object)
        If (Not (Me.UpdateRoleNameCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The raw results, error, cancellation flag and token are all forwarded to
            ' subscribers.
            RaiseEvent UpdateRoleNameCompleted(Me, New UpdateRoleNameCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetCustomReportList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetCustomReportList(ByVal iGroupLevel As Integer, ByVal iReportID As Integer) As CustomReportInformation()
        ' Two Integer arguments, iGroupLevel then iReportID. Because both are Integer, the
        ' compiler cannot catch them being swapped.
        Dim results() As Object = Me.Invoke("GetCustomReportList", New Object() {iGroupLevel, iReportID})
        ' A Nothing element here gives the caller Nothing, not an empty array.
        Return CType(results(0),CustomReportInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetCustomReportListAsync(ByVal iGroupLevel As Integer, ByVal iReportID As Integer)
        ' Forwards with a Nothing userState.
        Me.GetCustomReportListAsync(iGroupLevel, iReportID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetCustomReportListAsync(ByVal iGroupLevel As Integer, ByVal iReportID As Integer, ByVal userState As Object)
        If (Me.GetCustomReportListOperationCompleted Is Nothing) Then
            Me.GetCustomReportListOperationCompleted = AddressOf Me.OnGetCustomReportListOperationCompleted
        End If
        ' Returns immediately. The array result arrives only through GetCustomReportListCompleted.
        Me.InvokeAsync("GetCustomReportList", New Object() {iGroupLevel, iReportID}, Me.GetCustomReportListOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetCustomReportListOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetCustomReportListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Subscribers get the raw Results array and must read the report list from it.
            RaiseEvent GetCustomReportListCompleted(Me, New GetCustomReportListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteCustomReport", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DeleteCustomReport(ByVal iCustomReportID As Integer) As Boolean
        ' The only value sent is the Integer report id.
        Dim results() As Object = Me.Invoke("DeleteCustomReport", New Object() {iCustomReportID})
        ' In Visual Basic, CType(Nothing, Boolean) gives False. A Nothing reply element and an
        ' explicit False would therefore look the same to the caller.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Overloads Sub DeleteCustomReportAsync(ByVal iCustomReportID As Integer)
        ' Passes Nothing as userState.
        Me.DeleteCustomReportAsync(iCustomReportID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeleteCustomReportAsync(ByVal iCustomReportID As Integer, ByVal userState As Object)
        If (Me.DeleteCustomReportOperationCompleted Is Nothing) Then
            Me.DeleteCustomReportOperationCompleted = AddressOf Me.OnDeleteCustomReportOperationCompleted
        End If
        ' The delegate stored above receives the reply when the call completes.
        Me.InvokeAsync("DeleteCustomReport", New Object() {iCustomReportID}, Me.DeleteCustomReportOperationCompleted, userState)
    End Sub
    
    Private Sub OnDeleteCustomReportOperationCompleted(ByVal arg As Object)
        If (Not (Me.DeleteCustomReportCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The Boolean outcome reaches subscribers inside the raw Results array, and any
            ' failure arrives in Error.
            RaiseEvent DeleteCustomReportCompleted(Me, New DeleteCustomReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AddCustomReport", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function AddCustomReport(ByVal objCustomReport As CustomReportInformation) As Boolean
        ' objCustomReport is sent as a single serialized object. AddCustomReport and
        ' UpdateCustomReport send the same argument shape and differ only in operation name.
        Dim results() As Object = Me.Invoke("AddCustomReport", New Object() {objCustomReport})
        ' As with DeleteCustomReport, a Nothing reply element would become False.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Overloads Sub AddCustomReportAsync(ByVal objCustomReport As CustomReportInformation)
        ' Forwards with no caller token.
        Me.AddCustomReportAsync(objCustomReport, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub AddCustomReportAsync(ByVal objCustomReport As CustomReportInformation, ByVal userState As Object)
        If (Me.AddCustomReportOperationCompleted Is Nothing) Then
            Me.AddCustomReportOperationCompleted = AddressOf Me.OnAddCustomReportOperationCompleted
        End If
        ' The report object is boxed as a reference, not copied. Changes made to it before
        ' serialization runs could change what is sent.
        Me.InvokeAsync("AddCustomReport", New Object() {objCustomReport}, Me.AddCustomReportOperationCompleted, userState)
    End Sub
    
    Private Sub OnAddCustomReportOperationCompleted(ByVal arg As Object)
        If (Not (Me.AddCustomReportCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Without a subscriber, the Boolean outcome and any error are discarded.
            RaiseEvent AddCustomReportCompleted(Me, New AddCustomReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateCustomReport", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdateCustomReport(ByVal objCustomReport As CustomReportInformation) As Boolean
        ' Same argument shape as AddCustomReport. Only the operation name in the string and the
        ' attribute selects which server operation runs.
        Dim results() As Object = Me.Invoke("UpdateCustomReport", New Object() {objCustomReport})
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Overloads Sub UpdateCustomReportAsync(ByVal objCustomReport As CustomReportInformation)
        ' Passes Nothing as userState.
        Me.UpdateCustomReportAsync(objCustomReport, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UpdateCustomReportAsync(ByVal objCustomReport As CustomReportInformation, ByVal userState As Object)
        If (Me.UpdateCustomReportOperationCompleted Is Nothing) Then
            Me.UpdateCustomReportOperationCompleted = AddressOf Me.OnUpdateCustomReportOperationCompleted
        End If
        ' Returns at once. The outcome is reported later through UpdateCustomReportCompleted.
        Me.InvokeAsync("UpdateCustomReport", New Object() {objCustomReport}, Me.UpdateCustomReportOperationCompleted, userState)
    End Sub
    
    Private Sub OnUpdateCustomReportOperationCompleted(ByVal arg As Object)
        If (Not (Me.UpdateCustomReportCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Forwards the raw Results array and the error, cancellation flag and token unchanged.
            RaiseEvent UpdateCustomReportCompleted(Me, New UpdateCustomReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetStagingBinCreation", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SetStagingBinCreation(ByVal strFileLocation As String, ByVal Userid As Long) As String
        ' Only the strFileLocation string and Userid travel in the request. This method does not
        ' read or send any file contents.
        Dim results() As Object = Me.Invoke("SetStagingBinCreation", New Object() {strFileLocation, Userid})
        ' The String answer is returned without interpretation.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SetStagingBinCreationAsync(ByVal strFileLocation As String, ByVal Userid As Long)
        ' Forwards with a Nothing userState.
        Me.SetStagingBinCreationAsync(strFileLocation, Userid, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetStagingBinCreationAsync(ByVal strFileLocation As String, ByVal Userid As Long, ByVal userState As Object)
        If (Me.SetStagingBinCreationOperationCompleted Is Nothing) Then
            Me.SetStagingBinCreationOperationCompleted = AddressOf Me.OnSetStagingBinCreationOperationCompleted
        End If
        ' Boxes the arguments in the same order as the blocking call, then returns immediately.
        Me.InvokeAsync("SetStagingBinCreation", New Object() {strFileLocation, Userid}, Me.SetStagingBinCreationOperationCompleted, userState)
    End Sub
    
    Private Sub OnSetStagingBinCreationOperationCompleted(ByVal arg As Object)
        If (Not (Me.SetStagingBinCreationCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Subscribers get the raw results together with any error or cancellation.
            RaiseEvent SetStagingBinCreationCompleted(Me, New SetStagingBinCreationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetQDMMessages", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SetQDMMessages(ByVal strFileLocation As String, ByVal iGroup As Integer) As String
        ' Like SetStagingBinCreation, this sends a location string, here paired with an Integer
        ' group instead of a Long user id.
        Dim results() As Object = Me.Invoke("SetQDMMessages", New Object() {strFileLocation, iGroup})
        ' The String reply is returned unchanged.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SetQDMMessagesAsync(ByVal strFileLocation As String, ByVal iGroup As Integer)
        ' Forwards with no caller token.
        Me.SetQDMMessagesAsync(strFileLocation, iGroup, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetQDMMessagesAsync(ByVal strFileLocation As String, ByVal iGroup As Integer, ByVal userState As Object)
        ' The delegate is created once and then reused for every later asynchronous call of this
        ' operation.
        If (Me.SetQDMMessagesOperationCompleted Is Nothing) Then
            Me.SetQDMMessagesOperationCompleted = AddressOf Me.OnSetQDMMessagesOperationCompleted
        End If
        ' Starts the request and returns. The reply is routed to the delegate held in
        ' SetQDMMessagesOperationCompleted.
        Me.InvokeAsync("SetQDMMessages", New Object() {strFileLocation, iGroup}, Me.SetQDMMessagesOperationCompleted, userState)
    End Sub
    
End Class
