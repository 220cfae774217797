' Client-side proxy operations that call a remote SOAP service over HTTP, each offered as a
' blocking call and as an event-based asynchronous call. A blocking call packs its arguments into
' an object array in parameter order, passes it with the operation name to the inherited Invoke,
' and casts the first element of the returned array to the declared result type. An asynchronous
' call creates a completion callback on first use, keeps it in a per-operation field, and hands
' the same arguments to InvokeAsync. When that call finishes, the callback wraps the inherited
' completion data in an operation-specific event argument and raises the matching event. The
' cached callbacks and the events belong to the instance and are shared by every call made on it,
' so a handler must be attached before a call completes to see that call's outcome.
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
    ''' Completion callback for the SetQDMMessages asynchronous call. It turns the generic
    ''' completion data from InvokeAsync into the operation-specific event argument and raises the
    ''' event.
    ''' </summary>
    Private Sub OnSetQDMMessagesOperationCompleted(ByVal arg As Object)
        ' SetQDMMessagesCompletedEvent is the backing delegate that Visual Basic generates for the
        ' SetQDMMessagesCompleted event. It is Nothing while no handler is attached, and in that
        ' case the result, any error and the user state are dropped without notice.
        If (Not (Me.SetQDMMessagesCompletedEvent) Is Nothing) Then
            ' The argument is typed as Object because it arrives through a generic callback
            ' delegate. The cast relies on InvokeAsync passing an InvokeCompletedEventArgs to the
            ' callback it was given.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are handed on in that order. A failed call
            ' is reported through Error instead of being thrown, so handlers must check Error
            ' before using the results.
            RaiseEvent SetQDMMessagesCompleted(Me, New SetQDMMessagesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetQDMMessages", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetQDMMessages(ByVal iGroup As Integer) As QDMMessageInformation()
        ' Invoke serializes the array items by position as the request parameters, sends the
        ' request, blocks until the response arrives, and returns the deserialized values with the
        ' return value at index 0. A SOAP fault surfaces here as an exception. The name string
        ' must match this method's name, because Invoke uses it to find the serialization
        ' metadata, including the attribute above.
        Dim results() As Object = Me.Invoke("GetQDMMessages", New Object() {iGroup})
        ' Index 0 holds the return value. The cast does not copy the elements, so the caller gets
        ' the array that the deserializer produced.
        Return CType(results(0),QDMMessageInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetQDMMessagesAsync(ByVal iGroup As Integer)
        ' Convenience overload that forwards with a Nothing user state. Completions from several
        ' calls made this way cannot be told apart by UserState in the event handler.
        Me.GetQDMMessagesAsync(iGroup, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetQDMMessagesAsync(ByVal iGroup As Integer, ByVal userState As Object)
        ' The callback delegate is created on the first asynchronous call and reused by every
        ' later call on this instance. This check keeps the field from being rebuilt on each call.
        If (Me.GetQDMMessagesOperationCompleted Is Nothing) Then
            Me.GetQDMMessagesOperationCompleted = AddressOf Me.OnGetQDMMessagesOperationCompleted
        End If
        ' Returns at once without waiting for the response. The argument array has the same
        ' positional layout as in the blocking form. The cached callback receives the outcome, and
        ' userState is passed through unchanged so a handler can match the completion to this
        ' request.
        Me.InvokeAsync("GetQDMMessages", New Object() {iGroup}, Me.GetQDMMessagesOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion callback for GetQDMMessages. It follows the same pattern as the other callbacks:
    ''' it does nothing unless the matching event has a handler.
    ''' </summary>
    Private Sub OnGetQDMMessagesOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetQDMMessagesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The handler receives the raw results array inside the event argument. A failure or
            ' cancellation is reported through the Error and Cancelled values, not thrown.
            RaiseEvent GetQDMMessagesCompleted(Me, New GetQDMMessagesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/BinCreation", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function BinCreation() As String
        ' New Object(-1) {} builds an array whose upper bound is -1, which means zero elements,
        ' because this operation takes no parameters.
        Dim results() As Object = Me.Invoke("BinCreation", New Object(-1) {})
        ' The single return value is read from index 0 and cast to String.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub BinCreationAsync()
        ' Forwards with a Nothing user state, the same as the other single-argument convenience
        ' overloads.
        Me.BinCreationAsync(Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub BinCreationAsync(ByVal userState As Object)
        ' The completion delegate is cached on first use and reused by all later BinCreation
        ' asynchronous calls on this instance.
        If (Me.BinCreationOperationCompleted Is Nothing) Then
            Me.BinCreationOperationCompleted = AddressOf Me.OnBinCreationOperationCompleted
        End If
        ' Sends the same empty argument array as the blocking form. The outcome arrives later
        ' through OnBinCreationOperationCompleted.
        Me.InvokeAsync("BinCreation", New Object(-1) {}, Me.BinCreationOperationCompleted, userState)
    End Sub
    
    Private Sub OnBinCreationOperationCompleted(ByVal arg As Object)
        ' Does nothing when BinCreationCompleted has no handler.
        If (Not (Me.BinCreationCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent BinCreationCompleted(Me, New BinCreationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetServersEntry", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SetServersEntry(ByVal objInformation As ServersEntryInformation) As Boolean
        ' The whole objInformation object is sent as the only parameter and is serialized by its
        ' public members into the request body.
        Dim results() As Object = Me.Invoke("SetServersEntry", New Object() {objInformation})
        ' If the first element were Nothing, CType would turn it into False in Visual Basic. An
        ' empty value and an explicit False would then look the same to the caller.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SetServersEntryAsync(ByVal objInformation As ServersEntryInformation)
        ' Forwards with a Nothing user state.
        Me.SetServersEntryAsync(objInformation, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetServersEntryAsync(ByVal objInformation As ServersEntryInformation, ByVal userState As Object)
        ' Lazily caches the completion delegate for SetServersEntry, the same way as the other
        ' asynchronous members.
        If (Me.SetServersEntryOperationCompleted Is Nothing) Then
            Me.SetServersEntryOperationCompleted = AddressOf Me.OnSetServersEntryOperationCompleted
        End If
        ' The argument array matches the blocking form. The outcome is reported through
        ' SetServersEntryCompleted and not returned here.
        Me.InvokeAsync("SetServersEntry", New Object() {objInformation}, Me.SetServersEntryOperationCompleted, userState)
    End Sub
    
    Private Sub OnSetServersEntryOperationCompleted(ByVal arg As Object)
        ' Skips raising the event when no handler is attached.
        If (Not (Me.SetServersEntryCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SetServersEntryCompleted(Me, New SetServersEntryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateServersEntry", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdateServersEntry(ByVal objInformation As ServersEntryInformation) As Boolean
        ' Same parameter shape as SetServersEntry but a separate remote operation. The name string
        ' decides which operation is called, so mixing up the two names would silently run the
        ' other action.
        Dim results() As Object = Me.Invoke("UpdateServersEntry", New Object() {objInformation})
        ' Boolean result from index 0. A Nothing element would become False, as in
        ' SetServersEntry.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Overloads Sub UpdateServersEntryAsync(ByVal objInformation As ServersEntryInformation)
        ' Forwards with a Nothing user state.
        Me.UpdateServersEntryAsync(objInformation, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UpdateServersEntryAsync(ByVal objInformation As ServersEntryInformation, ByVal userState As Object)
        ' Caches the completion delegate on the first asynchronous call.
        If (Me.UpdateServersEntryOperationCompleted Is Nothing) Then
            Me.UpdateServersEntryOperationCompleted = AddressOf Me.OnUpdateServersEntryOperationCompleted
        End If
        ' Starts the update without blocking. The outcome is reported through
        ' UpdateServersEntryCompleted.
        Me.InvokeAsync("UpdateServersEntry", New Object() {objInformation}, Me.UpdateServersEntryOperationCompleted, userState)
    End Sub
    
    Private Sub OnUpdateServersEntryOperationCompleted(ByVal arg As Object)
        ' Skips raising the event when no handler is attached.
        If (Not (Me.UpdateServersEntryCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent UpdateServersEntryCompleted(Me, New UpdateServersEntryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteServersEntry", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DeleteServersEntry(ByVal iServerID As Integer) As Boolean
        ' Only the integer server ID is sent. The Boolean outcome is whatever the service returns
        ' at index 0.
        Dim results() As Object = Me.Invoke("DeleteServersEntry", New Object() {iServerID})
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Overloads Sub DeleteServersEntryAsync(ByVal iServerID As Integer)
        ' Forwards with a Nothing user state.
        Me.DeleteServersEntryAsync(iServerID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeleteServersEntryAsync(ByVal iServerID As Integer, ByVal userState As Object)
        ' Caches the completion delegate on the first asynchronous call.
        If (Me.DeleteServersEntryOperationCompleted Is Nothing) Then
            Me.DeleteServersEntryOperationCompleted = AddressOf Me.OnDeleteServersEntryOperationCompleted
        End If
        ' Starts the delete without blocking. The outcome is reported through
        ' DeleteServersEntryCompleted.
        Me.InvokeAsync("DeleteServersEntry", New Object() {iServerID}, Me.DeleteServersEntryOperationCompleted, userState)
    End Sub
    
    Private Sub OnDeleteServersEntryOperationCompleted(ByVal arg As Object)
        ' Skips raising the event when no handler is attached.
        If (Not (Me.DeleteServersEntryCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent DeleteServersEntryCompleted(Me, New DeleteServersEntryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ServersList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ServersList(ByVal iGroupLevel As Integer, ByVal iServerID As Integer, ByVal iUserRole As Integer) As ServersEntryInformation()
        ' The three integers are matched to the remote parameters by position: group level, server
        ' ID, user role. Swapping two of them would still compile, because all three are Integer,
        ' but the wrong values would be sent.
        Dim results() As Object = Me.Invoke("ServersList", New Object() {iGroupLevel, iServerID, iUserRole})
        ' Casts the first result element to an array of ServersEntryInformation.
        Return CType(results(0),ServersEntryInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub ServersListAsync(ByVal iGroupLevel As Integer, ByVal iServerID As Integer, ByVal iUserRole As Integer)
        ' Forwards with a Nothing user state.
        Me.ServersListAsync(iGroupLevel, iServerID, iUserRole, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ServersListAsync(ByVal iGroupLevel As Integer, ByVal iServerID As Integer, ByVal iUserRole As Integer, ByVal userState As Object)
        ' Caches the completion delegate on the first asynchronous call.
        If (Me.ServersListOperationCompleted Is Nothing) Then
            Me.ServersListOperationCompleted = AddressOf Me.OnServersListOperationCompleted
        End If
        ' Uses the same argument order as the blocking form: group level, server ID, user role.
        Me.InvokeAsync("ServersList", New Object() {iGroupLevel, iServerID, iUserRole}, Me.ServersListOperationCompleted, userState)
    End Sub
    
    Private Sub OnServersListOperationCompleted(ByVal arg As Object)
        ' Skips raising the event when no handler is attached.
        If (Not (Me.ServersListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ServersListCompleted(Me, New ServersListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LogServersList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function LogServersList(ByVal iGroupLevel As Integer, ByVal iUserRole As Integer, ByVal iLogTable As Integer) As ServersEntryInformation()
        ' The order here differs from ServersList: group level, user role, then the log table
        ' value. Copying the argument list from ServersList would send the values to the wrong
        ' parameters.
        Dim results() As Object = Me.Invoke("LogServersList", New Object() {iGroupLevel, iUserRole, iLogTable})
        ' Returns the same array type as ServersList.
        Return CType(results(0),ServersEntryInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub LogServersListAsync(ByVal iGroupLevel As Integer, ByVal iUserRole As Integer, ByVal iLogTable As Integer)
        ' Forwards with a Nothing user state.
        Me.LogServersListAsync(iGroupLevel, iUserRole, iLogTable, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub LogServersListAsync(ByVal iGroupLevel As Integer, ByVal iUserRole As Integer, ByVal iLogTable As Integer, ByVal userState As Object)
        ' Caches the completion delegate on the first asynchronous call.
        If (Me.LogServersListOperationCompleted Is Nothing) Then
            Me.LogServersListOperationCompleted = AddressOf Me.OnLogServersListOperationCompleted
        End If
        ' Must keep the same order as the blocking form: group level, user role, log table.
        Me.InvokeAsync("LogServersList", New Object() {iGroupLevel, iUserRole, iLogTable}, Me.LogServersListOperationCompleted, userState)
    End Sub
    
    Private Sub OnLogServersListOperationCompleted(ByVal arg As Object)
        ' Skips raising the event when no handler is attached.
        If (Not (Me.LogServersListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent LogServersListCompleted(Me, New LogServersListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ServersListAll", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ServersListAll() As ServersEntryInformation()
        ' Sends an empty, zero-element argument array because the operation takes no parameters.
        Dim results() As Object = Me.Invoke("ServersListAll", New Object(-1) {})
        Return CType(results(0),ServersEntryInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub ServersListAllAsync()
        ' Forwards with a Nothing user state.
        Me.ServersListAllAsync(Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ServersListAllAsync(ByVal userState As Object)
        ' Caches the completion delegate on the first asynchronous call.
        If (Me.ServersListAllOperationCompleted Is Nothing) Then
            Me.ServersListAllOperationCompleted = AddressOf Me.OnServersListAllOperationCompleted
        End If
        ' Starts the call without blocking. The outcome is reported through
        ' ServersListAllCompleted.
        Me.InvokeAsync("ServersListAll", New Object(-1) {}, Me.ServersListAllOperationCompleted, userState)
    End Sub
    
    Private Sub OnServersListAllOperationCompleted(ByVal arg As Object)
        ' Skips raising the event when no handler is attached.
        If (Not (Me.ServersListAllCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ServersListAllCompleted(Me, New ServersListAllCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetTableName", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetTableName() As DcsGenericInformation()
        ' Sends no parameters and returns an array of DcsGenericInformation.
        Dim results() As Object = Me.Invoke("GetTableName", New Object(-1) {})
        Return CType(results(0),DcsGenericInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetTableNameAsync()
        ' Forwards with a Nothing user state.
        Me.GetTableNameAsync(Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetTableNameAsync(ByVal userState As Object)
        ' Caches the completion delegate on the first asynchronous call.
        If (Me.GetTableNameOperationCompleted Is Nothing) Then
            Me.GetTableNameOperationCompleted = AddressOf Me.OnGetTableNameOperationCompleted
        End If
        ' Starts the call without blocking. The outcome is reported through GetTableNameCompleted.
        Me.InvokeAsync("GetTableName", New Object(-1) {}, Me.GetTableNameOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetTableNameOperationCompleted(ByVal arg As Object)
        ' Skips raising the event when no handler is attached.
        If (Not (Me.GetTableNameCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetTableNameCompleted(Me, New GetTableNameCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetColumnName", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetColumnName(ByVal strTblName As String) As DcsGenericInformation()
        ' strTblName is sent as given. This code does not check it for Nothing or empty input, so
        ' the service decides how to handle those values.
        Dim results() As Object = Me.Invoke("GetColumnName", New Object() {strTblName})
        Return CType(results(0),DcsGenericInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetColumnNameAsync(ByVal strTblName As String)
        ' Forwards with a Nothing user state.
        Me.GetColumnNameAsync(strTblName, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetColumnNameAsync(ByVal strTblName As String, ByVal userState As Object)
        ' Caches the completion delegate on the first asynchronous call.
        If (Me.GetColumnNameOperationCompleted Is Nothing) Then
            Me.GetColumnNameOperationCompleted = AddressOf Me.OnGetColumnNameOperationCompleted
        End If
        ' Starts the call without blocking. The outcome is reported through
        ' GetColumnNameCompleted.
        Me.InvokeAsync("GetColumnName", New Object() {strTblName}, Me.GetColumnNameOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetColumnNameOperationCompleted(ByVal arg As Object)
        ' Skips raising the event when no handler is attached.
        If (Not (Me.GetColumnNameCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetColumnNameCompleted(Me, New GetColumnNameCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetXmlData", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetXmlData(ByVal strTblName As String, ByVal strTblColumn As String, ByVal lLastN As Long, ByVal directoryPath As String, ByVal strSearchOption As String) As String
        ' Five values are sent in order: table name, column, lLastN, directory path, search
        ' option. lLastN is a Long and is serialized as a 64-bit integer. The three string
        ' parameters next to each other would not catch a swapped argument at compile time.
        Dim results() As Object = Me.Invoke("GetXmlData", New Object() {strTblName, strTblColumn, lLastN, directoryPath, strSearchOption})
        ' The reply is returned as one String and is not parsed here.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetXmlDataAsync(ByVal strTblName As String, ByVal strTblColumn As String, ByVal lLastN As Long, ByVal directoryPath As String, ByVal strSearchOption As String)
        ' Forwards with a Nothing user state.
        Me.GetXmlDataAsync(strTblName, strTblColumn, lLastN, directoryPath, strSearchOption, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetXmlDataAsync(ByVal strTblName As String, ByVal strTblColumn As String, ByVal lLastN As Long, ByVal directoryPath As String, ByVal strSearchOption As String, ByVal userState As Object)
        ' Caches the completion delegate on the first asynchronous call.
        If (Me.GetXmlDataOperationCompleted Is Nothing) Then
            Me.GetXmlDataOperationCompleted = AddressOf Me.OnGetXmlDataOperationCompleted
        End If
        ' Uses the same five-argument order as the blocking form.
        Me.InvokeAsync("GetXmlData", New Object() {strTblName, strTblColumn, lLastN, directoryPath, strSearchOption}, Me.GetXmlDataOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetXmlDataOperationCompleted(ByVal arg As Object)
        ' Skips raising the event when no handler is attached.
        If (Not (Me.GetXmlDataCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetXmlDataCompleted(Me, New GetXmlDataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDataSetupRecordWithRange", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetDataSetupRecordWithRange(ByVal uID As Long, ByVal strDataPullName As String, ByVal strDatasourceIDs As String, ByVal datasetID As Long, ByVal startIndex As Integer, ByVal endIndex As Integer, ByVal iTransID As Integer, ByVal status As Integer) As DataSetupInformationRange
        ' Eight values are sent by position: uID, name, data source IDs, datasetID, startIndex,
        ' endIndex, iTransID, status. startIndex and endIndex pass through without any range check
        ' here. For example, 10 and 5 would be sent as they are, and the service decides how to
        ' handle them.
        Dim results() As Object = Me.Invoke("GetDataSetupRecordWithRange", New Object() {uID, strDataPullName, strDatasourceIDs, datasetID, startIndex, endIndex, iTransID, status})
        ' The result is a single DataSetupInformationRange object, not an array.
        Return CType(results(0),DataSetupInformationRange)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetDataSetupRecordWithRangeAsync(ByVal uID As Long, ByVal strDataPullName As String, ByVal strDatasourceIDs As String, ByVal datasetID As Long, ByVal startIndex As Integer, ByVal endIndex As Integer, ByVal iTransID As Integer, ByVal status As Integer)
        ' Forwards with a Nothing user state.
        Me.GetDataSetupRecordWithRangeAsync(uID, strDataPullName, strDatasourceIDs, datasetID, startIndex, endIndex, iTransID, status, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetDataSetupRecordWithRangeAsync(ByVal uID As Long, ByVal strDataPullName As String, ByVal strDatasourceIDs As String, ByVal datasetID As Long, ByVal startIndex As Integer, ByVal endIndex As Integer, ByVal iTransID As Integer, ByVal status As Integer, ByVal userState As Object)
        ' Caches the completion delegate on the first asynchronous call.
        If (Me.GetDataSetupRecordWithRangeOperationCompleted Is Nothing) Then
            Me.GetDataSetupRecordWithRangeOperationCompleted = AddressOf Me.OnGetDataSetupRecordWithRangeOperationCompleted
        End If
        ' Must keep the same eight-argument order as the blocking form.
        Me.InvokeAsync("GetDataSetupRecordWithRange", New Object() {uID, strDataPullName, strDatasourceIDs, datasetID, startIndex, endIndex, iTransID, status}, Me.GetDataSetupRecordWithRangeOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetDataSetupRecordWithRangeOperationCompleted(ByVal arg As Object)
        ' Skips raising the event when no handler is attached.
        If (Not (Me.GetDataSetupRecordWithRangeCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetDataSetupRecordWithRangeCompleted(Me, New GetDataSetupRecordWithRangeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetAutopublishReportListWithRange", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetAutopublishReportListWithRange(ByVal uID As Long, ByVal DataSourceID As Long, ByVal PartID As Long, ByVal InspProgramID As Long, ByVal strSearch As String, ByVal IsUpdateStatusReports As Integer, ByVal startIndex As Integer, ByVal numberRecord As Integer, ByVal iActive As Integer, ByVal iLastRunResult As Integer) As AutopublishReportInformationRange
        ' Ten values are sent by position. The first four are Long and the rest are a String
        ' followed by five Integers. Several neighbouring parameters share a type, so a reordering
        ' would compile but send the wrong values.
        Dim results() As Object = Me.Invoke("GetAutopublishReportListWithRange", New Object() {uID, DataSourceID, PartID, InspProgramID, strSearch, IsUpdateStatusReports, startIndex, numberRecord, iActive, iLastRunResult})
        ' The result is a single AutopublishReportInformationRange object.
        Return CType(results(0),AutopublishReportInformationRange)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetAutopublishReportListWithRangeAsync(ByVal uID As Long, ByVal DataSourceID As Long, ByVal PartID As Long, ByVal InspProgramID As Long, ByVal strSearch As String, ByVal IsUpdateStatusReports As Integer, ByVal startIndex As Integer, ByVal numberRecord As Integer, ByVal iActive As Integer, ByVal iLastRunResult As Integer)
        ' Forwards with a Nothing user state.
        Me.GetAutopublishReportListWithRangeAsync(uID, DataSourceID, PartID, InspProgramID, strSearch, IsUpdateStatusReports, startIndex, numberRecord, iActive, iLastRunResult, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetAutopublishReportListWithRangeAsync(ByVal uID As Long, ByVal DataSourceID As Long, ByVal PartID As Long, ByVal InspProgramID As Long, ByVal strSearch As String, ByVal IsUpdateStatusReports As Integer, ByVal startIndex As Integer, ByVal numberRecord As Integer, ByVal iActive As Integer, ByVal iLastRunResult As Integer, ByVal userState As Object)
        ' Caches the completion delegate on the first asynchronous call.
        If (Me.GetAutopublishReportListWithRangeOperationCompleted Is Nothing) Then
            Me.GetAutopublishReportListWithRangeOperationCompleted = AddressOf Me.OnGetAutopublishReportListWithRangeOperationCompleted
        End If
        ' Uses the same ten-argument order as the blocking form.
        Me.InvokeAsync("GetAutopublishReportListWithRange", New Object() {uID, DataSourceID, PartID, InspProgramID, strSearch, IsUpdateStatusReports, startIndex, numberRecord, iActive, iLastRunResult}, Me.GetAutopublishReportListWithRangeOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetAutopublishReportListWithRangeOperationCompleted(ByVal arg As Object)
        ' Skips raising the event when no handler is attached.
        If (Not (Me.GetAutopublishReportListWithRangeCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetAutopublishReportListWithRangeCompleted(Me, New GetAutopublishReportListWithRangeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetQDMMessageList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetQDMMessageList(ByVal iGroupLevel As Integer, ByVal iGroupID As Integer) As QDMMessageInformation()
        ' Sends group level, then group ID. Both are Integer, so the order is not checked at
        ' compile time.
        Dim results() As Object = Me.Invoke("GetQDMMessageList", New Object() {iGroupLevel, iGroupID})
        ' Returns the same element type as GetQDMMessages.
        Return CType(results(0),QDMMessageInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetQDMMessageListAsync(ByVal iGroupLevel As Integer, ByVal iGroupID As Integer)
        ' Forwards with a Nothing user state.
        Me.GetQDMMessageListAsync(iGroupLevel, iGroupID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetQDMMessageListAsync(ByVal iGroupLevel As Integer, ByVal iGroupID As Integer, ByVal userState As Object)
        ' Caches the completion delegate on the first asynchronous call.
        If (Me.GetQDMMessageListOperationCompleted Is Nothing) Then
            Me.GetQDMMessageListOperationCompleted = AddressOf Me.OnGetQDMMessageListOperationCompleted
        End If
        ' Starts the call without blocking. The outcome is reported through
        ' GetQDMMessageListCompleted.
        Me.InvokeAsync("GetQDMMessageList", New Object() {iGroupLevel, iGroupID}, Me.GetQDMMessageListOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetQDMMessageListOperationCompleted(ByVal arg As Object)
        ' Skips raising the event when no handler is attached.
        If (Not (Me.GetQDMMessageListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetQDMMessageListCompleted(Me, New GetQDMMessageListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetQDMMessageByFormKey", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetQDMMessageByFormKey(ByVal iGroupID As Integer, ByVal iModuleID As Integer, ByVal strFormKey As String) As QDMMessageInformation()
        ' Sends group ID, module ID and the form key string by position, and returns the
        ' QDMMessageInformation array from index 0.
        Dim results() As Object = Me.Invoke("GetQDMMessageByFormKey", New Object() {iGroupID, iModuleID, strFormKey})
        Return CType(results(0),QDMMessageInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetQDMMessageByFormKeyAsync(ByVal iGroupID As Integer, ByVal iModuleID As Integer, ByVal strFormKey As String)
        ' Forwards to the overload that takes a user state, passing Nothing. A handler of the
        ' completion event therefore sees no UserState for calls made through this overload.
        Me.GetQDMMessageByFormKeyAsync(iGroupID, iModuleID, strFormKey, Nothing)
    End Sub
    
End Class
