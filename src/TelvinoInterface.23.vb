' Calls remote SOAP operations that read and change configuration records: active-level settings,
' setup entries, groups, key values and key descriptions. It also imports a setup by file name and
' reads database version rows. Each operation has a blocking function that sends its arguments
' through the inherited Invoke and casts the first returned element. Each also has a pair of Async
' subs that queue the same request through InvokeAsync, and most have a private handler that turns
' the library's completion object into a typed event. The async path relies on per-operation
' callback fields on the instance, filled on first use. The blocking and async forms build
' identical argument arrays, so both must be changed together.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class TelvinoInterface
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' The first argument becomes the SOAPAction header the server dispatches on. With Literal use
    ''' and Wrapped style, the request body is one element named after the operation, holding one
    ''' child element per parameter, named after that parameter. Renaming objConfigActiveInfo
    ''' therefore changes the XML that is sent, even though the VB code still compiles.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateConfigActive", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function UpdateConfigActive(ByVal objConfigActiveInfo As ConfigActiveSetupInformation) As ConfigActiveSetupInformation
        ' Invoke matches this Object array to the attributed method's parameters by position and
        ' serializes it. It blocks until the response arrives and throws on a SOAP fault or a
        ' transport failure instead of returning.
        Dim results() As Object = Me.Invoke("UpdateConfigActive", New Object() {objConfigActiveInfo})
        ' Element 0 of the returned array is the operation's return value. CType on a Nothing
        ' element yields Nothing, so a reply without a result element reaches the caller as a null
        ' object rather than an exception.
        Return CType(results(0),ConfigActiveSetupInformation)
    End Function
    
    ''' <summary>
    ''' This overload starts the call with no user state, so the completion event later reports
    ''' UserState as Nothing.
    ''' </summary>
    Public Overloads Sub UpdateConfigActiveAsync(ByVal objConfigActiveInfo As ConfigActiveSetupInformation)
        Me.UpdateConfigActiveAsync(objConfigActiveInfo, Nothing)
    End Sub
    
    ''' <summary>
    ''' Starts the request without blocking; the outcome arrives through the
    ''' UpdateConfigActiveCompleted event, not a return value. userState is handed back in the event
    ''' arguments and is the key CancelAsync uses to cancel this particular call.
    ''' </summary>
    Public Overloads Sub UpdateConfigActiveAsync(ByVal objConfigActiveInfo As ConfigActiveSetupInformation, ByVal userState As Object)
        ' The callback delegate is built once per instance and then reused by every later async
        ' call of this operation; the check stops repeated calls from creating a new delegate each
        ' time.
        If (Me.UpdateConfigActiveOperationCompleted Is Nothing) Then
            Me.UpdateConfigActiveOperationCompleted = AddressOf Me.OnUpdateConfigActiveOperationCompleted
        End If
        ' InvokeAsync captures the caller's synchronization context, so the completion callback is
        ' posted back to it (for example a UI thread) when the reply, an error or a cancellation
        ' arrives.
        Me.InvokeAsync("UpdateConfigActive", New Object() {objConfigActiveInfo}, Me.UpdateConfigActiveOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' The library hands the completion data over as Object, so the cast below is needed before any
    ''' result can be read.
    ''' </summary>
    Private Sub OnUpdateConfigActiveOperationCompleted(ByVal arg As Object)
        ' UpdateConfigActiveCompletedEvent is the backing delegate VB creates for the event. When
        ' no handler is attached, the wrap-and-raise step is skipped and the result is dropped
        ' silently.
        If (Not (Me.UpdateConfigActiveCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are passed on together. A failed or
            ' cancelled call still ends here, so handlers must check Error and Cancelled before
            ' using the result.
            RaiseEvent UpdateConfigActiveCompleted(Me, New UpdateConfigActiveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' This operation takes no parameters, so its wrapped request element is sent empty.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetConfigActiveList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function GetConfigActiveList() As ConfigActiveSetupInformation()
        ' New Object(-1) {} declares an upper bound of -1, which in VB gives an array of length 0.
        ' Invoke still needs an array when there are no arguments.
        Dim results() As Object = Me.Invoke("GetConfigActiveList", New Object(-1) {})
        ' The reply is cast to an array. A missing result gives Nothing, so callers should be
        ' ready for Nothing as well as for a zero-length array.
        Return CType(results(0),ConfigActiveSetupInformation())
    End Function
    
    ''' <summary>
    ''' This overload sends no caller state, which leaves the event's UserState as Nothing.
    ''' </summary>
    Public Overloads Sub GetConfigActiveListAsync()
        Me.GetConfigActiveListAsync(Nothing)
    End Sub
    
    Public Overloads Sub GetConfigActiveListAsync(ByVal userState As Object)
        ' This field is separate from the other operations' callback fields, so list completions
        ' are routed only to OnGetConfigActiveListOperationCompleted.
        If (Me.GetConfigActiveListOperationCompleted Is Nothing) Then
            Me.GetConfigActiveListOperationCompleted = AddressOf Me.OnGetConfigActiveListOperationCompleted
        End If
        ' The zero-length array here must stay in step with the parameterless blocking form above.
        Me.InvokeAsync("GetConfigActiveList", New Object(-1) {}, Me.GetConfigActiveListOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetConfigActiveListOperationCompleted(ByVal arg As Object)
        ' Without a subscriber, nothing is raised and the fetched list is discarded.
        If (Not (Me.GetConfigActiveListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed arguments carry the list result next to any error, so a handler can tell
            ' an empty list from a failed request.
            RaiseEvent GetConfigActiveListCompleted(Me, New GetConfigActiveListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Takes a single Integer ID; in the wrapped request, the parameter name iActiveLevelID becomes
    ''' the element name.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SelectedConfigLevelActive", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function SelectedConfigLevelActive(ByVal iActiveLevelID As Integer) As ConfigActiveSetupInformation
        ' An Integer argument cannot be Nothing, so a zero ID is sent as the value 0 rather than
        ' left out of the request.
        Dim results() As Object = Me.Invoke("SelectedConfigLevelActive", New Object() {iActiveLevelID})
        Return CType(results(0),ConfigActiveSetupInformation)
    End Function
    
    Public Overloads Sub SelectedConfigLevelActiveAsync(ByVal iActiveLevelID As Integer)
        Me.SelectedConfigLevelActiveAsync(iActiveLevelID, Nothing)
    End Sub
    
    ''' <summary>
    ''' This sends the same one-element ID array as the blocking form, together with the shared
    ''' callback and the caller's state.
    ''' </summary>
    Public Overloads Sub SelectedConfigLevelActiveAsync(ByVal iActiveLevelID As Integer, ByVal userState As Object)
        If (Me.SelectedConfigLevelActiveOperationCompleted Is Nothing) Then
            Me.SelectedConfigLevelActiveOperationCompleted = AddressOf Me.OnSelectedConfigLevelActiveOperationCompleted
        End If
        Me.InvokeAsync("SelectedConfigLevelActive", New Object() {iActiveLevelID}, Me.SelectedConfigLevelActiveOperationCompleted, userState)
    End Sub
    
    Private Sub OnSelectedConfigLevelActiveOperationCompleted(ByVal arg As Object)
        ' The event is raised only if a handler is attached; otherwise the selected record is not
        ' delivered anywhere.
        If (Not (Me.SelectedConfigLevelActiveCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SelectedConfigLevelActiveCompleted(Me, New SelectedConfigLevelActiveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends a whole ConfigSetupInformation object; its serializable members form the body of the
    ''' child element, and the server's reply comes back as a second ConfigSetupInformation.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetConfigSetup", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function SetConfigSetup(ByVal objConfigSetup As ConfigSetupInformation) As ConfigSetupInformation
        Dim results() As Object = Me.Invoke("SetConfigSetup", New Object() {objConfigSetup})
        ' The returned object is separate from the argument passed in, so callers should read any
        ' server-side changes from the return value, not from objConfigSetup.
        Return CType(results(0),ConfigSetupInformation)
    End Function
    
    Public Overloads Sub SetConfigSetupAsync(ByVal objConfigSetup As ConfigSetupInformation)
        Me.SetConfigSetupAsync(objConfigSetup, Nothing)
    End Sub
    
    ''' <summary>
    ''' The request is queued with the setup object and the caller's state; the outcome arrives only
    ''' through SetConfigSetupCompleted.
    ''' </summary>
    Public Overloads Sub SetConfigSetupAsync(ByVal objConfigSetup As ConfigSetupInformation, ByVal userState As Object)
        If (Me.SetConfigSetupOperationCompleted Is Nothing) Then
            Me.SetConfigSetupOperationCompleted = AddressOf Me.OnSetConfigSetupOperationCompleted
        End If
        Me.InvokeAsync("SetConfigSetup", New Object() {objConfigSetup}, Me.SetConfigSetupOperationCompleted, userState)
    End Sub
    
    Private Sub OnSetConfigSetupOperationCompleted(ByVal arg As Object)
        ' When no handler is subscribed, the set result is not delivered to anyone.
        If (Not (Me.SetConfigSetupCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SetConfigSetupCompleted(Me, New SetConfigSetupCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The delete reply is a ConfigSetupInformation and is cast the same way as the set and update
    ''' replies.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteConfigSetup", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function DeleteConfigSetup(ByVal iConfigSetupID As Integer) As ConfigSetupInformation
        ' The single Integer ID is boxed into the array; 0 is sent as a real value, never as an
        ' absent element.
        Dim results() As Object = Me.Invoke("DeleteConfigSetup", New Object() {iConfigSetupID})
        Return CType(results(0),ConfigSetupInformation)
    End Function
    
    Public Overloads Sub DeleteConfigSetupAsync(ByVal iConfigSetupID As Integer)
        Me.DeleteConfigSetupAsync(iConfigSetupID, Nothing)
    End Sub
    
    ''' <summary>
    ''' Uses its own cached callback field, so delete completions cannot be mixed up with setup or
    ''' update completions.
    ''' </summary>
    Public Overloads Sub DeleteConfigSetupAsync(ByVal iConfigSetupID As Integer, ByVal userState As Object)
        If (Me.DeleteConfigSetupOperationCompleted Is Nothing) Then
            Me.DeleteConfigSetupOperationCompleted = AddressOf Me.OnDeleteConfigSetupOperationCompleted
        End If
        Me.InvokeAsync("DeleteConfigSetup", New Object() {iConfigSetupID}, Me.DeleteConfigSetupOperationCompleted, userState)
    End Sub
    
    Private Sub OnDeleteConfigSetupOperationCompleted(ByVal arg As Object)
        ' The typed delete arguments are built only when a handler is attached.
        If (Not (Me.DeleteConfigSetupCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent DeleteConfigSetupCompleted(Me, New DeleteConfigSetupCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Mirrors SetConfigSetup in its argument and reply types, but the different SOAPAction routes
    ''' it to a separate server operation.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateConfigSetup", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function UpdateConfigSetup(ByVal objConfigSetupInfo As ConfigSetupInformation) As ConfigSetupInformation
        Dim results() As Object = Me.Invoke("UpdateConfigSetup", New Object() {objConfigSetupInfo})
        Return CType(results(0),ConfigSetupInformation)
    End Function
    
    Public Overloads Sub UpdateConfigSetupAsync(ByVal objConfigSetupInfo As ConfigSetupInformation)
        Me.UpdateConfigSetupAsync(objConfigSetupInfo, Nothing)
    End Sub
    
    ''' <summary>
    ''' The update request is queued together with the caller's state, which is returned unchanged
    ''' in UpdateConfigSetupCompleted.
    ''' </summary>
    Public Overloads Sub UpdateConfigSetupAsync(ByVal objConfigSetupInfo As ConfigSetupInformation, ByVal userState As Object)
        If (Me.UpdateConfigSetupOperationCompleted Is Nothing) Then
            Me.UpdateConfigSetupOperationCompleted = AddressOf Me.OnUpdateConfigSetupOperationCompleted
        End If
        Me.InvokeAsync("UpdateConfigSetup", New Object() {objConfigSetupInfo}, Me.UpdateConfigSetupOperationCompleted, userState)
    End Sub
    
    Private Sub OnUpdateConfigSetupOperationCompleted(ByVal arg As Object)
        ' With no handler attached, the update outcome, including any error, is dropped.
        If (Not (Me.UpdateConfigSetupCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent UpdateConfigSetupCompleted(Me, New UpdateConfigSetupCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Takes five parameters whose names become five child elements, in this order: level, detail
    ''' ID, user ID, role ID, group ID.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetConfigSetupList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function GetConfigSetupList(ByVal iConfigLevel As Integer, ByVal iConfigDetailID As Integer, ByVal stUserId As String, ByVal iRoleId As Integer, ByVal iGroupID As Integer) As ConfigSetupInformation()
        ' Order matters here: if two Integers in this array are swapped, the code still compiles
        ' but sends each value under the wrong element. The four Integers always carry a value, at
        ' least 0, while stUserId may be Nothing.
        Dim results() As Object = Me.Invoke("GetConfigSetupList", New Object() {iConfigLevel, iConfigDetailID, stUserId, iRoleId, iGroupID})
        ' The result is an array of ConfigSetupInformation, and it may be Nothing if the reply has
        ' no list.
        Return CType(results(0),ConfigSetupInformation())
    End Function
    
    Public Overloads Sub GetConfigSetupListAsync(ByVal iConfigLevel As Integer, ByVal iConfigDetailID As Integer, ByVal stUserId As String, ByVal iRoleId As Integer, ByVal iGroupID As Integer)
        Me.GetConfigSetupListAsync(iConfigLevel, iConfigDetailID, stUserId, iRoleId, iGroupID, Nothing)
    End Sub
    
    Public Overloads Sub GetConfigSetupListAsync(ByVal iConfigLevel As Integer, ByVal iConfigDetailID As Integer, ByVal stUserId As String, ByVal iRoleId As Integer, ByVal iGroupID As Integer, ByVal userState As Object)
        If (Me.GetConfigSetupListOperationCompleted Is Nothing) Then
            Me.GetConfigSetupListOperationCompleted = AddressOf Me.OnGetConfigSetupListOperationCompleted
        End If
        ' This array must list the same five values in the same order as the blocking call above.
        Me.InvokeAsync("GetConfigSetupList", New Object() {iConfigLevel, iConfigDetailID, stUserId, iRoleId, iGroupID}, Me.GetConfigSetupListOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetConfigSetupListOperationCompleted(ByVal arg As Object)
        ' Raises GetConfigSetupListCompleted only for subscribed handlers, passing the error and
        ' cancellation state along with the list.
        If (Not (Me.GetConfigSetupListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetConfigSetupListCompleted(Me, New GetConfigSetupListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Only the file name string travels in the request; this client sends no file content, and the
    ''' String reply is returned as received, or Nothing if it is absent.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ImportConfigSetup", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function ImportConfigSetup(ByVal fileName As String) As String
        Dim results() As Object = Me.Invoke("ImportConfigSetup", New Object() {fileName})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub ImportConfigSetupAsync(ByVal fileName As String)
        Me.ImportConfigSetupAsync(fileName, Nothing)
    End Sub
    
    ''' <summary>
    ''' The import is queued with the file name and the caller's state, and its String reply arrives
    ''' later in ImportConfigSetupCompleted.
    ''' </summary>
    Public Overloads Sub ImportConfigSetupAsync(ByVal fileName As String, ByVal userState As Object)
        If (Me.ImportConfigSetupOperationCompleted Is Nothing) Then
            Me.ImportConfigSetupOperationCompleted = AddressOf Me.OnImportConfigSetupOperationCompleted
        End If
        Me.InvokeAsync("ImportConfigSetup", New Object() {fileName}, Me.ImportConfigSetupOperationCompleted, userState)
    End Sub
    
    Private Sub OnImportConfigSetupOperationCompleted(ByVal arg As Object)
        ' An unsubscribed import completion is dropped, including any fault the server reported.
        If (Not (Me.ImportConfigSetupCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ImportConfigSetupCompleted(Me, New ImportConfigSetupCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends a ConfigGroupInformation and receives one back; group operations follow the same
    ''' pattern as the setup operations, but with group types.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetConfigGroup", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function SetConfigGroup(ByVal objSetConfigGroupInfo As ConfigGroupInformation) As ConfigGroupInformation
        Dim results() As Object = Me.Invoke("SetConfigGroup", New Object() {objSetConfigGroupInfo})
        Return CType(results(0),ConfigGroupInformation)
    End Function
    
    Public Overloads Sub SetConfigGroupAsync(ByVal objSetConfigGroupInfo As ConfigGroupInformation)
        Me.SetConfigGroupAsync(objSetConfigGroupInfo, Nothing)
    End Sub
    
    ''' <summary>
    ''' Caches its own completion delegate on first use and then queues the group object with the
    ''' caller's state.
    ''' </summary>
    Public Overloads Sub SetConfigGroupAsync(ByVal objSetConfigGroupInfo As ConfigGroupInformation, ByVal userState As Object)
        If (Me.SetConfigGroupOperationCompleted Is Nothing) Then
            Me.SetConfigGroupOperationCompleted = AddressOf Me.OnSetConfigGroupOperationCompleted
        End If
        Me.InvokeAsync("SetConfigGroup", New Object() {objSetConfigGroupInfo}, Me.SetConfigGroupOperationCompleted, userState)
    End Sub
    
    Private Sub OnSetConfigGroupOperationCompleted(ByVal arg As Object)
        ' The group-set result is raised as SetConfigGroupCompleted only when a handler exists.
        If (Not (Me.SetConfigGroupCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SetConfigGroupCompleted(Me, New SetConfigGroupCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Deletes by an Integer group ID and, like DeleteConfigSetup, replies with an information
    ''' object rather than a flag.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteConfigGroup", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function DeleteConfigGroup(ByVal iConfigGroupID As Integer) As ConfigGroupInformation
        Dim results() As Object = Me.Invoke("DeleteConfigGroup", New Object() {iConfigGroupID})
        Return CType(results(0),ConfigGroupInformation)
    End Function
    
    Public Overloads Sub DeleteConfigGroupAsync(ByVal iConfigGroupID As Integer)
        Me.DeleteConfigGroupAsync(iConfigGroupID, Nothing)
    End Sub
    
    ''' <summary>
    ''' The delete request is queued without blocking, and its outcome arrives through
    ''' DeleteConfigGroupCompleted.
    ''' </summary>
    Public Overloads Sub DeleteConfigGroupAsync(ByVal iConfigGroupID As Integer, ByVal userState As Object)
        If (Me.DeleteConfigGroupOperationCompleted Is Nothing) Then
            Me.DeleteConfigGroupOperationCompleted = AddressOf Me.OnDeleteConfigGroupOperationCompleted
        End If
        Me.InvokeAsync("DeleteConfigGroup", New Object() {iConfigGroupID}, Me.DeleteConfigGroupOperationCompleted, userState)
    End Sub
    
    Private Sub OnDeleteConfigGroupOperationCompleted(ByVal arg As Object)
        ' Completion data is wrapped only when a subscriber exists.
        If (Not (Me.DeleteConfigGroupCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent DeleteConfigGroupCompleted(Me, New DeleteConfigGroupCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Its argument and reply types match SetConfigGroup; only the SOAPAction and operation name
    ''' differ.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateConfigGroup", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function UpdateConfigGroup(ByVal objConfigGroupInfo As ConfigGroupInformation) As ConfigGroupInformation
        Dim results() As Object = Me.Invoke("UpdateConfigGroup", New Object() {objConfigGroupInfo})
        Return CType(results(0),ConfigGroupInformation)
    End Function
    
    Public Overloads Sub UpdateConfigGroupAsync(ByVal objConfigGroupInfo As ConfigGroupInformation)
        Me.UpdateConfigGroupAsync(objConfigGroupInfo, Nothing)
    End Sub
    
    ''' <summary>
    ''' This first-call check means OnUpdateConfigGroupOperationCompleted is bound once for the
    ''' lifetime of the instance.
    ''' </summary>
    Public Overloads Sub UpdateConfigGroupAsync(ByVal objConfigGroupInfo As ConfigGroupInformation, ByVal userState As Object)
        If (Me.UpdateConfigGroupOperationCompleted Is Nothing) Then
            Me.UpdateConfigGroupOperationCompleted = AddressOf Me.OnUpdateConfigGroupOperationCompleted
        End If
        Me.InvokeAsync("UpdateConfigGroup", New Object() {objConfigGroupInfo}, Me.UpdateConfigGroupOperationCompleted, userState)
    End Sub
    
    Private Sub OnUpdateConfigGroupOperationCompleted(ByVal arg As Object)
        ' The update result and any error reach handlers only through UpdateConfigGroupCompleted.
        If (Not (Me.UpdateConfigGroupCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent UpdateConfigGroupCompleted(Me, New UpdateConfigGroupCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' A parameterless request that returns every group the server sends, as an array that may be
    ''' Nothing.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetConfigGroupList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function GetConfigGroupList() As ConfigGroupInformation()
        ' The zero-length array (upper bound -1) sends an empty wrapped element.
        Dim results() As Object = Me.Invoke("GetConfigGroupList", New Object(-1) {})
        Return CType(results(0),ConfigGroupInformation())
    End Function
    
    Public Overloads Sub GetConfigGroupListAsync()
        Me.GetConfigGroupListAsync(Nothing)
    End Sub
    
    ''' <summary>
    ''' Queues the parameterless list request; the returned array arrives in
    ''' GetConfigGroupListCompleted.
    ''' </summary>
    Public Overloads Sub GetConfigGroupListAsync(ByVal userState As Object)
        If (Me.GetConfigGroupListOperationCompleted Is Nothing) Then
            Me.GetConfigGroupListOperationCompleted = AddressOf Me.OnGetConfigGroupListOperationCompleted
        End If
        Me.InvokeAsync("GetConfigGroupList", New Object(-1) {}, Me.GetConfigGroupListOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetConfigGroupListOperationCompleted(ByVal arg As Object)
        ' Without a handler, the fetched group list is discarded.
        If (Not (Me.GetConfigGroupListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetConfigGroupListCompleted(Me, New GetConfigGroupListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' GetConfigKeyValue and GetConfigKeyDescription take the same four arguments in the same order
    ''' and differ only by operation name, so reading both for one key takes two separate requests.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetConfigKeyValue", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function GetConfigKeyValue(ByVal iModule As Integer, ByVal strConfigKey As String, ByVal intUserGroup As Integer, ByVal strSelectClient As String) As String
        ' The order is module, key, user group, client; strConfigKey and strSelectClient may be
        ' Nothing, while the two Integers always carry a value.
        Dim results() As Object = Me.Invoke("GetConfigKeyValue", New Object() {iModule, strConfigKey, intUserGroup, strSelectClient})
        ' The reply is returned as a String, or as Nothing when no value element comes back.
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub GetConfigKeyValueAsync(ByVal iModule As Integer, ByVal strConfigKey As String, ByVal intUserGroup As Integer, ByVal strSelectClient As String)
        Me.GetConfigKeyValueAsync(iModule, strConfigKey, intUserGroup, strSelectClient, Nothing)
    End Sub
    
    Public Overloads Sub GetConfigKeyValueAsync(ByVal iModule As Integer, ByVal strConfigKey As String, ByVal intUserGroup As Integer, ByVal strSelectClient As String, ByVal userState As Object)
        If (Me.GetConfigKeyValueOperationCompleted Is Nothing) Then
            Me.GetConfigKeyValueOperationCompleted = AddressOf Me.OnGetConfigKeyValueOperationCompleted
        End If
        ' This array must match the blocking form above element for element.
        Me.InvokeAsync("GetConfigKeyValue", New Object() {iModule, strConfigKey, intUserGroup, strSelectClient}, Me.GetConfigKeyValueOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetConfigKeyValueOperationCompleted(ByVal arg As Object)
        ' The key value is delivered only to subscribed handlers of GetConfigKeyValueCompleted.
        If (Not (Me.GetConfigKeyValueCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetConfigKeyValueCompleted(Me, New GetConfigKeyValueCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The argument list is identical to GetConfigKeyValue, but the SOAPAction selects the
    ''' description operation on the server.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetConfigKeyDescription", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function GetConfigKeyDescription(ByVal iModule As Integer, ByVal strConfigKey As String, ByVal intUserGroup As Integer, ByVal strSelectClient As String) As String
        Dim results() As Object = Me.Invoke("GetConfigKeyDescription", New Object() {iModule, strConfigKey, intUserGroup, strSelectClient})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub GetConfigKeyDescriptionAsync(ByVal iModule As Integer, ByVal strConfigKey As String, ByVal intUserGroup As Integer, ByVal strSelectClient As String)
        Me.GetConfigKeyDescriptionAsync(iModule, strConfigKey, intUserGroup, strSelectClient, Nothing)
    End Sub
    
    ''' <summary>
    ''' Caches its own callback, so description replies are never routed to the key-value handler.
    ''' </summary>
    Public Overloads Sub GetConfigKeyDescriptionAsync(ByVal iModule As Integer, ByVal strConfigKey As String, ByVal intUserGroup As Integer, ByVal strSelectClient As String, ByVal userState As Object)
        If (Me.GetConfigKeyDescriptionOperationCompleted Is Nothing) Then
            Me.GetConfigKeyDescriptionOperationCompleted = AddressOf Me.OnGetConfigKeyDescriptionOperationCompleted
        End If
        Me.InvokeAsync("GetConfigKeyDescription", New Object() {iModule, strConfigKey, intUserGroup, strSelectClient}, Me.GetConfigKeyDescriptionOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetConfigKeyDescriptionOperationCompleted(ByVal arg As Object)
        ' The description result and any error are raised only when a handler is attached.
        If (Not (Me.GetConfigKeyDescriptionCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetConfigKeyDescriptionCompleted(Me, New GetConfigKeyDescriptionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Returns an array of DBVersionInformation selected by an Integer version type; a 0 type is
    ''' still sent as a value.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDBVersion", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function GetDBVersion(ByVal iVersionType As Integer) As DBVersionInformation()
        ' The single version-type argument is sent through the same positional mapping as the
        ' other operations.
        Dim results() As Object = Me.Invoke("GetDBVersion", New Object() {iVersionType})
        Return CType(results(0),DBVersionInformation())
    End Function
    
    Public Overloads Sub GetDBVersionAsync(ByVal iVersionType As Integer)
        Me.GetDBVersionAsync(iVersionType, Nothing)
    End Sub
    
    ''' <summary>
    ''' The callback field for this operation is filled once and reused, in the same way as for the
    ''' other operations.
    ''' </summary>
    Public Overloads Sub GetDBVersionAsync(ByVal iVersionType As Integer, ByVal userState As Object)
        If (Me.GetDBVersionOperationCompleted Is Nothing) Then
            Me.GetDBVersionOperationCompleted = AddressOf Me.OnGetDBVersionOperationCompleted
        End If
        ' Queues the version request with the caller's state; rows arrive through the cached
        ' callback rather than a return value.
        Me.InvokeAsync("GetDBVersion", New Object() {iVersionType}, Me.GetDBVersionOperationCompleted, userState)
    End Sub
    
End Class
