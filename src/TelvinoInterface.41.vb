' Sends document/literal SOAP requests for contact, role, part, device, data source and device
' data set records, and relies on SoapHttpClientProtocol for the HTTP transport and for XML
' serialization of the argument and result types. Every operation has a blocking function that
' calls Invoke and casts the first element of the returned array, plus two Async subs, the shorter
' of which forwards Nothing as userState to the longer. The longer sub creates its completion
' delegate on first use, stores it in a per-operation field and passes it to InvokeAsync. The
' handler that delegate points to wraps the framework's InvokeCompletedEventArgs in an
' operation-specific args object and raises the matching Completed event, but only when someone
' has subscribed. The operation name string and the order of values in each argument array must
' stay in step with the attributed function they belong to, because Invoke finds that method by
' name and serializes the array by position against its parameters.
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
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetContactUserInformationList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetContactUserInformationList(ByVal strIds As String, ByVal iLookupTbl As Integer) As ContactInformation()
        ' Invoke writes strIds and then iLookupTbl as child elements of a wrapper element named
        ' after the operation, blocks until the reply arrives, and returns the deserialized return
        ' value in an object array. A SOAP fault from the server is thrown here as a
        ' SoapException, so no result is returned in that case.
        Dim results() As Object = Me.Invoke("GetContactUserInformationList", New Object() {strIds, iLookupTbl})
        ' With no ByRef parameters the array holds only the return value, at index 0. If the reply
        ' carries no array element, the cast yields Nothing rather than an empty array, so callers
        ' must test for Nothing before reading Length.
        Return CType(results(0),ContactInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetContactUserInformationListAsync(ByVal strIds As String, ByVal iLookupTbl As Integer)
        ' Passing Nothing as userState means handlers cannot tell overlapping calls of this
        ' operation apart by their UserState.
        Me.GetContactUserInformationListAsync(strIds, iLookupTbl, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetContactUserInformationListAsync(ByVal strIds As String, ByVal iLookupTbl As Integer, ByVal userState As Object)
        ' The delegate is built once per proxy instance, on the first asynchronous call, and
        ' reused by every later call of this operation.
        If (Me.GetContactUserInformationListOperationCompleted Is Nothing) Then
            Me.GetContactUserInformationListOperationCompleted = AddressOf Me.OnGetContactUserInformationListOperationCompleted
        End If
        ' InvokeAsync returns at once. The completion handler runs later on the synchronization
        ' context captured when this call started, which is the UI thread in a forms client, and
        ' userState comes back unchanged on the event args.
        Me.InvokeAsync("GetContactUserInformationList", New Object() {strIds, iLookupTbl}, Me.GetContactUserInformationListOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' The argument arrives typed as Object because the callback is a SendOrPostCallback. The cast
    ''' below holds because this handler is only handed to InvokeAsync.
    ''' </summary>
    Private Sub OnGetContactUserInformationListOperationCompleted(ByVal arg As Object)
        ' Tests the hidden backing field of the event so that no args object is built when nobody
        ' has subscribed. In that case the result, including any error or cancellation, is dropped
        ' without notice.
        If (Not (Me.GetContactUserInformationListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are passed in that constructor order. A
            ' failed call reaches the subscriber as an exception in Error instead of being thrown
            ' on this thread.
            RaiseEvent GetContactUserInformationListCompleted(Me, New GetContactUserInformationListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetRoleIdsList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetRoleIdsList() As String
        ' New Object(-1) {} is a zero-length array (upper bound -1), which matches an operation
        ' that takes no parameters.
        Dim results() As Object = Me.Invoke("GetRoleIdsList", New Object(-1) {})
        ' Unlike most operations here, the result is a single string rather than an array. A nil
        ' or absent element casts to Nothing.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetRoleIdsListAsync()
        ' The one-argument overload does the work. This form only supplies Nothing for userState.
        Me.GetRoleIdsListAsync(Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetRoleIdsListAsync(ByVal userState As Object)
        If (Me.GetRoleIdsListOperationCompleted Is Nothing) Then
            Me.GetRoleIdsListOperationCompleted = AddressOf Me.OnGetRoleIdsListOperationCompleted
        End If
        ' Uses the same empty argument array as the blocking call. The cached delegate is shared
        ' by every pending role-id request on this instance.
        Me.InvokeAsync("GetRoleIdsList", New Object(-1) {}, Me.GetRoleIdsListOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetRoleIdsListOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetRoleIdsListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raised on the captured context, so subscribers may touch UI controls directly.
            RaiseEvent GetRoleIdsListCompleted(Me, New GetRoleIdsListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ReassignContactUser", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ReassignContactUser(ByVal iOldUserID As Integer, ByVal iNewUserID As Integer, ByVal strMachineName As String) As String
        ' The values are sent in the order old user id, new user id, machine name. Swapping the
        ' two Integers would still compile and serialize, yet each value would be sent under the
        ' other's element name.
        Dim results() As Object = Me.Invoke("ReassignContactUser", New Object() {iOldUserID, iNewUserID, strMachineName})
        ' The reply string is returned without inspection. A failure that the server reports as
        ' text rather than as a fault therefore returns normally.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub ReassignContactUserAsync(ByVal iOldUserID As Integer, ByVal iNewUserID As Integer, ByVal strMachineName As String)
        ' Forwards with Nothing as userState, like the other short overloads.
        Me.ReassignContactUserAsync(iOldUserID, iNewUserID, strMachineName, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ReassignContactUserAsync(ByVal iOldUserID As Integer, ByVal iNewUserID As Integer, ByVal strMachineName As String, ByVal userState As Object)
        If (Me.ReassignContactUserOperationCompleted Is Nothing) Then
            Me.ReassignContactUserOperationCompleted = AddressOf Me.OnReassignContactUserOperationCompleted
        End If
        ' The three values must appear in the same order as in the blocking ReassignContactUser
        ' call, since both resolve to the same attributed method.
        Me.InvokeAsync("ReassignContactUser", New Object() {iOldUserID, iNewUserID, strMachineName}, Me.ReassignContactUserOperationCompleted, userState)
    End Sub
    
    Private Sub OnReassignContactUserOperationCompleted(ByVal arg As Object)
        If (Not (Me.ReassignContactUserCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Subscribers receive the server's reply string through the args type built here.
            RaiseEvent ReassignContactUserCompleted(Me, New ReassignContactUserCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDataSourceRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetDataSourceRecord(ByVal uID As Long, ByVal dsID As Long) As DataSourceInformation()
        ' uID and dsID are Long, so XmlSerializer writes them as 64-bit integer values in the
        ' request.
        Dim results() As Object = Me.Invoke("GetDataSourceRecord", New Object() {uID, dsID})
        ' The result is an array even though one record is requested by id. A caller wanting one
        ' record must check for Nothing and for zero length before indexing element 0.
        Return CType(results(0),DataSourceInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetDataSourceRecordAsync(ByVal uID As Long, ByVal dsID As Long)
        ' Same forwarding pattern. The Long arguments pass through unchanged.
        Me.GetDataSourceRecordAsync(uID, dsID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetDataSourceRecordAsync(ByVal uID As Long, ByVal dsID As Long, ByVal userState As Object)
        If (Me.GetDataSourceRecordOperationCompleted Is Nothing) Then
            Me.GetDataSourceRecordOperationCompleted = AddressOf Me.OnGetDataSourceRecordOperationCompleted
        End If
        ' Arguments are boxed into the array in the same order as the blocking call.
        Me.InvokeAsync("GetDataSourceRecord", New Object() {uID, dsID}, Me.GetDataSourceRecordOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetDataSourceRecordOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetDataSourceRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Only the args object passed here reaches subscribers. Nothing is stored on the
            ' proxy.
            RaiseEvent GetDataSourceRecordCompleted(Me, New GetDataSourceRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetPartRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetPartRecord(ByVal uID As Long, ByVal strPartName As String, ByVal strDatasourceIDs As String, ByVal bIsActivePartList As Boolean) As PartInformation()
        ' The four values are serialized in signature order. bIsActivePartList becomes an XML
        ' boolean, and strDatasourceIDs travels as one string rather than as a list.
        Dim results() As Object = Me.Invoke("GetPartRecord", New Object() {uID, strPartName, strDatasourceIDs, bIsActivePartList})
        ' Returns whatever PartInformation array the server produced. An empty match and a missing
        ' element are different cases: a zero-length array versus Nothing.
        Return CType(results(0),PartInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetPartRecordAsync(ByVal uID As Long, ByVal strPartName As String, ByVal strDatasourceIDs As String, ByVal bIsActivePartList As Boolean)
        ' Passes Nothing as userState. The four filter values are forwarded untouched.
        Me.GetPartRecordAsync(uID, strPartName, strDatasourceIDs, bIsActivePartList, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetPartRecordAsync(ByVal uID As Long, ByVal strPartName As String, ByVal strDatasourceIDs As String, ByVal bIsActivePartList As Boolean, ByVal userState As Object)
        If (Me.GetPartRecordOperationCompleted Is Nothing) Then
            Me.GetPartRecordOperationCompleted = AddressOf Me.OnGetPartRecordOperationCompleted
        End If
        ' The argument array mirrors GetPartRecord position for position.
        Me.InvokeAsync("GetPartRecord", New Object() {uID, strPartName, strDatasourceIDs, bIsActivePartList}, Me.GetPartRecordOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetPartRecordOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetPartRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handler for the part query. It fires only when GetPartRecordCompleted has a
            ' subscriber.
            RaiseEvent GetPartRecordCompleted(Me, New GetPartRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/InsertPartRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function InsertPartRecord(ByVal objPartInformation As PartInformation) As PartInformation
        ' The whole PartInformation object is serialized, so only its public read/write members
        ' cross the wire. The value returned is a new instance deserialized from the reply, not
        ' the object passed in, so changes the server made show up only on the return value.
        Dim results() As Object = Me.Invoke("InsertPartRecord", New Object() {objPartInformation})
        Return CType(results(0),PartInformation)
    End Function
    
    '''<remarks/>
    Public Overloads Sub InsertPartRecordAsync(ByVal objPartInformation As PartInformation)
        ' Forwards the same object reference with Nothing as userState.
        Me.InsertPartRecordAsync(objPartInformation, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub InsertPartRecordAsync(ByVal objPartInformation As PartInformation, ByVal userState As Object)
        If (Me.InsertPartRecordOperationCompleted Is Nothing) Then
            Me.InsertPartRecordOperationCompleted = AddressOf Me.OnInsertPartRecordOperationCompleted
        End If
        ' The object is held by reference in the argument array, so it should not be changed until
        ' the completed event fires.
        Me.InvokeAsync("InsertPartRecord", New Object() {objPartInformation}, Me.InsertPartRecordOperationCompleted, userState)
    End Sub
    
    Private Sub OnInsertPartRecordOperationCompleted(ByVal arg As Object)
        If (Not (Me.InsertPartRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The inserted record comes back inside the args object built here.
            RaiseEvent InsertPartRecordCompleted(Me, New InsertPartRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDevicedropdown", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetDevicedropdown() As DeviceInformation()
        ' Fetches the full DeviceInformation list with no filter arguments. Nothing is cached, so
        ' every call makes a round trip.
        Dim results() As Object = Me.Invoke("GetDevicedropdown", New Object(-1) {})
        Return CType(results(0),DeviceInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetDevicedropdownAsync()
        ' The parameterless overload simply supplies Nothing for userState.
        Me.GetDevicedropdownAsync(Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetDevicedropdownAsync(ByVal userState As Object)
        If (Me.GetDevicedropdownOperationCompleted Is Nothing) Then
            Me.GetDevicedropdownOperationCompleted = AddressOf Me.OnGetDevicedropdownOperationCompleted
        End If
        ' Sends the same zero-length argument array as the blocking call.
        Me.InvokeAsync("GetDevicedropdown", New Object(-1) {}, Me.GetDevicedropdownOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetDevicedropdownOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetDevicedropdownCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetDevicedropdownCompleted(Me, New GetDevicedropdownCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetPartdropdown", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetPartdropdown() As PartInformation()
        ' The unfiltered counterpart of GetPartRecord. It returns every PartInformation the server
        ' sends, or Nothing if the element is absent.
        Dim results() As Object = Me.Invoke("GetPartdropdown", New Object(-1) {})
        Return CType(results(0),PartInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetPartdropdownAsync()
        ' Forwards with Nothing as userState.
        Me.GetPartdropdownAsync(Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetPartdropdownAsync(ByVal userState As Object)
        If (Me.GetPartdropdownOperationCompleted Is Nothing) Then
            Me.GetPartdropdownOperationCompleted = AddressOf Me.OnGetPartdropdownOperationCompleted
        End If
        ' Reuses the cached delegate, so repeated calls add no allocations beyond the request
        ' itself.
        Me.InvokeAsync("GetPartdropdown", New Object(-1) {}, Me.GetPartdropdownOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetPartdropdownOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetPartdropdownCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetPartdropdownCompleted(Me, New GetPartdropdownCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/InsertDatasetRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function InsertDatasetRecord(ByVal objDataSetInformation As DataSet_DeviceInformation) As DataSet_DeviceInformation
        ' The argument and return types are the same as in UpdateDatasetRecord, so only the
        ' operation name string decides which server action runs.
        Dim results() As Object = Me.Invoke("InsertDatasetRecord", New Object() {objDataSetInformation})
        Return CType(results(0),DataSet_DeviceInformation)
    End Function
    
    '''<remarks/>
    Public Overloads Sub InsertDatasetRecordAsync(ByVal objDataSetInformation As DataSet_DeviceInformation)
        ' Forwards the same object reference with Nothing as userState.
        Me.InsertDatasetRecordAsync(objDataSetInformation, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub InsertDatasetRecordAsync(ByVal objDataSetInformation As DataSet_DeviceInformation, ByVal userState As Object)
        If (Me.InsertDatasetRecordOperationCompleted Is Nothing) Then
            Me.InsertDatasetRecordOperationCompleted = AddressOf Me.OnInsertDatasetRecordOperationCompleted
        End If
        ' Do not change objDataSetInformation while this request is pending.
        Me.InvokeAsync("InsertDatasetRecord", New Object() {objDataSetInformation}, Me.InsertDatasetRecordOperationCompleted, userState)
    End Sub
    
    Private Sub OnInsertDatasetRecordOperationCompleted(ByVal arg As Object)
        If (Not (Me.InsertDatasetRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The inserted data set record reaches subscribers through the args object built here.
            RaiseEvent InsertDatasetRecordCompleted(Me, New InsertDatasetRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateDatasetRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdateDatasetRecord(ByVal objDataSetInformation As DataSet_DeviceInformation) As DataSet_DeviceInformation
        ' The string passed to Invoke must match this function's name exactly. Reusing the insert
        ' string here would compile, but Invoke would then send the insert operation instead.
        Dim results() As Object = Me.Invoke("UpdateDatasetRecord", New Object() {objDataSetInformation})
        ' The updated record is a fresh deserialized instance, not the argument object.
        Return CType(results(0),DataSet_DeviceInformation)
    End Function
    
    '''<remarks/>
    Public Overloads Sub UpdateDatasetRecordAsync(ByVal objDataSetInformation As DataSet_DeviceInformation)
        Me.UpdateDatasetRecordAsync(objDataSetInformation, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UpdateDatasetRecordAsync(ByVal objDataSetInformation As DataSet_DeviceInformation, ByVal userState As Object)
        If (Me.UpdateDatasetRecordOperationCompleted Is Nothing) Then
            Me.UpdateDatasetRecordOperationCompleted = AddressOf Me.OnUpdateDatasetRecordOperationCompleted
        End If
        ' Same argument array and ordering as the blocking update.
        Me.InvokeAsync("UpdateDatasetRecord", New Object() {objDataSetInformation}, Me.UpdateDatasetRecordOperationCompleted, userState)
    End Sub
    
    Private Sub OnUpdateDatasetRecordOperationCompleted(ByVal arg As Object)
        If (Not (Me.UpdateDatasetRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent UpdateDatasetRecordCompleted(Me, New UpdateDatasetRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/InActivateDatasetRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function InActivateDatasetRecord(ByVal Datasetid As Long) As DataSet_DeviceInformation
        ' Only the id is sent, as a 64-bit value. The full record comes back, so a caller can
        ' refresh its copy from the return value.
        Dim results() As Object = Me.Invoke("InActivateDatasetRecord", New Object() {Datasetid})
        Return CType(results(0),DataSet_DeviceInformation)
    End Function
    
    '''<remarks/>
    Public Overloads Sub InActivateDatasetRecordAsync(ByVal Datasetid As Long)
        ' Forwards with Nothing as userState.
        Me.InActivateDatasetRecordAsync(Datasetid, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub InActivateDatasetRecordAsync(ByVal Datasetid As Long, ByVal userState As Object)
        If (Me.InActivateDatasetRecordOperationCompleted Is Nothing) Then
            Me.InActivateDatasetRecordOperationCompleted = AddressOf Me.OnInActivateDatasetRecordOperationCompleted
        End If
        ' The id is boxed into a single-element array.
        Me.InvokeAsync("InActivateDatasetRecord", New Object() {Datasetid}, Me.InActivateDatasetRecordOperationCompleted, userState)
    End Sub
    
    Private Sub OnInActivateDatasetRecordOperationCompleted(ByVal arg As Object)
        If (Not (Me.InActivateDatasetRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent InActivateDatasetRecordCompleted(Me, New InActivateDatasetRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ActivateDatasetRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ActivateDatasetRecord(ByVal Datasetid As Long) As DataSet_DeviceInformation
        ' Mirrors InActivateDatasetRecord with the same argument and return types. Only the
        ' operation name differs.
        Dim results() As Object = Me.Invoke("ActivateDatasetRecord", New Object() {Datasetid})
        Return CType(results(0),DataSet_DeviceInformation)
    End Function
    
    '''<remarks/>
    Public Overloads Sub ActivateDatasetRecordAsync(ByVal Datasetid As Long)
        Me.ActivateDatasetRecordAsync(Datasetid, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ActivateDatasetRecordAsync(ByVal Datasetid As Long, ByVal userState As Object)
        If (Me.ActivateDatasetRecordOperationCompleted Is Nothing) Then
            Me.ActivateDatasetRecordOperationCompleted = AddressOf Me.OnActivateDatasetRecordOperationCompleted
        End If
        ' A separate cached delegate and event are used, so activate and inactivate completions
        ' never reach each other's subscribers.
        Me.InvokeAsync("ActivateDatasetRecord", New Object() {Datasetid}, Me.ActivateDatasetRecordOperationCompleted, userState)
    End Sub
    
    Private Sub OnActivateDatasetRecordOperationCompleted(ByVal arg As Object)
        If (Not (Me.ActivateDatasetRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ActivateDatasetRecordCompleted(Me, New ActivateDatasetRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDataSetRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetDataSetRecord(ByVal uID As Long, ByVal strInspPrgName As String, ByVal strDatasourceIDs As String, ByVal bValue As Boolean) As DataSet_DeviceInformation()
        ' strInspPrgName, strDatasourceIDs and bValue are sent in this order under element names
        ' taken from this function's parameter names. Renaming a parameter therefore changes the
        ' request XML the server receives.
        Dim results() As Object = Me.Invoke("GetDataSetRecord", New Object() {uID, strInspPrgName, strDatasourceIDs, bValue})
        ' A query that matches nothing may come back as an empty array or as Nothing, depending on
        ' what the server returns.
        Return CType(results(0),DataSet_DeviceInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetDataSetRecordAsync(ByVal uID As Long, ByVal strInspPrgName As String, ByVal strDatasourceIDs As String, ByVal bValue As Boolean)
        Me.GetDataSetRecordAsync(uID, strInspPrgName, strDatasourceIDs, bValue, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetDataSetRecordAsync(ByVal uID As Long, ByVal strInspPrgName As String, ByVal strDatasourceIDs As String, ByVal bValue As Boolean, ByVal userState As Object)
        If (Me.GetDataSetRecordOperationCompleted Is Nothing) Then
            Me.GetDataSetRecordOperationCompleted = AddressOf Me.OnGetDataSetRecordOperationCompleted
        End If
        ' The same four values are in the same order as the blocking query.
        Me.InvokeAsync("GetDataSetRecord", New Object() {uID, strInspPrgName, strDatasourceIDs, bValue}, Me.GetDataSetRecordOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetDataSetRecordOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetDataSetRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetDataSetRecordCompleted(Me, New GetDataSetRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDataSetRecordBySelections", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetDataSetRecordBySelections(ByVal uID As Long, ByVal SelectionID As Integer, ByVal SelectionValue As Integer, ByVal bIsActiveDataSetList As Boolean) As DataSet_DeviceInformation()
        ' uID is sent as a 64-bit value, while SelectionID and SelectionValue are 32-bit Integers.
        ' Their order in the array must match the signature, because the two Integers cannot be
        ' told apart by type.
        Dim results() As Object = Me.Invoke("GetDataSetRecordBySelections", New Object() {uID, SelectionID, SelectionValue, bIsActiveDataSetList})
        Return CType(results(0),DataSet_DeviceInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetDataSetRecordBySelectionsAsync(ByVal uID As Long, ByVal SelectionID As Integer, ByVal SelectionValue As Integer, ByVal bIsActiveDataSetList As Boolean)
        ' Forwards all four filter values with Nothing as userState.
        Me.GetDataSetRecordBySelectionsAsync(uID, SelectionID, SelectionValue, bIsActiveDataSetList, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetDataSetRecordBySelectionsAsync(ByVal uID As Long, ByVal SelectionID As Integer, ByVal SelectionValue As Integer, ByVal bIsActiveDataSetList As Boolean, ByVal userState As Object)
        If (Me.GetDataSetRecordBySelectionsOperationCompleted Is Nothing) Then
            Me.GetDataSetRecordBySelectionsOperationCompleted = AddressOf Me.OnGetDataSetRecordBySelectionsOperationCompleted
        End If
        ' Argument positions match GetDataSetRecordBySelections exactly.
        Me.InvokeAsync("GetDataSetRecordBySelections", New Object() {uID, SelectionID, SelectionValue, bIsActiveDataSetList}, Me.GetDataSetRecordBySelectionsOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetDataSetRecordBySelectionsOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetDataSetRecordBySelectionsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Subscribers receive the filtered data set array through the args object built here.
            RaiseEvent GetDataSetRecordBySelectionsCompleted(Me, New GetDataSetRecordBySelectionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDataSetRecordByID", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetDataSetRecordByID(ByVal uID As Long, ByVal dSetID As Long) As DataSet_DeviceInformation()
        ' Looks up a data set by id but still returns an array. Check for Nothing and zero length
        ' before taking element 0.
        Dim results() As Object = Me.Invoke("GetDataSetRecordByID", New Object() {uID, dSetID})
        Return CType(results(0),DataSet_DeviceInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetDataSetRecordByIDAsync(ByVal uID As Long, ByVal dSetID As Long)
        ' Forwards with Nothing as userState.
        Me.GetDataSetRecordByIDAsync(uID, dSetID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetDataSetRecordByIDAsync(ByVal uID As Long, ByVal dSetID As Long, ByVal userState As Object)
        ' As with the other operations, the delegate is created only once per proxy instance.
        If (Me.GetDataSetRecordByIDOperationCompleted Is Nothing) Then
            Me.GetDataSetRecordByIDOperationCompleted = AddressOf Me.OnGetDataSetRecordByIDOperationCompleted
        End If
        ' Returns immediately. The result is delivered later through the handler stored in
        ' GetDataSetRecordByIDOperationCompleted.
        Me.InvokeAsync("GetDataSetRecordByID", New Object() {uID, dSetID}, Me.GetDataSetRecordByIDOperationCompleted, userState)
    End Sub
    
End Class
