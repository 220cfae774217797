' Wraps a remote SOAP web service as a client proxy that sends requests over HTTP through the
' SoapHttpClientProtocol base class. Each operation comes as a blocking function that calls Invoke
' and casts element zero of the reply, plus two async overloads: the shorter one forwards Nothing
' as userState, and the longer one creates a per-operation callback field on first use and calls
' InvokeAsync. When the request finishes, the private On...Completed method unwraps
' InvokeCompletedEventArgs and raises that operation's Completed event. Handlers must be attached
' before an async call starts, because a completion with no subscriber is dropped. Option Strict
' Off lets implicit narrowing conversions in this file compile and be checked only at run time.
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
    ''' The SOAP action and the request and response namespaces must match the service's
    ''' contract exactly. In wrapped literal style the body is an element named after the
    ''' operation, in that namespace, with one child element per parameter, named after the
    ''' parameter.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetUserDataSourceListByID", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetUserDataSourceListByID(ByVal Userid As Long) As DataSourcePermInformation
        ' Invoke looks up this method's SOAP attribute by the name string, so the string must
        ' stay equal to the method name. The object array must list the arguments in the order
        ' the method declares them, because they are serialized by position.
        Dim results() As Object = Me.Invoke("GetUserDataSourceListByID", New Object() {Userid})
        ' The return value is always element zero of the results array.
        Return CType(results(0),DataSourcePermInformation)
    End Function
    
    ''' <summary>
    ''' Passing Nothing as userState leaves this call without a key for cancelling it on its
    ''' own.
    ''' </summary>
    Public Overloads Sub GetUserDataSourceListByIDAsync(ByVal Userid As Long)
        ' Forwarding keeps a single code path, so the delegate setup and the InvokeAsync call live
        ' only in the two-argument overload.
        Me.GetUserDataSourceListByIDAsync(Userid, Nothing)
    End Sub
    
    ''' <summary>
    ''' Several calls may run at once on one instance, and each of them raises the same Completed
    ''' event, so handlers tell the calls apart by the UserState they get back.
    ''' </summary>
    Public Overloads Sub GetUserDataSourceListByIDAsync(ByVal Userid As Long, ByVal userState As Object)
        ' The callback delegate is created on first use and then reused by every later call to
        ' this operation on the same instance.
        If (Me.GetUserDataSourceListByIDOperationCompleted Is Nothing) Then
            ' The field outlives the call, so in normal use this assignment runs once per instance
            ' and later calls reuse the same delegate object.
            Me.GetUserDataSourceListByIDOperationCompleted = AddressOf Me.OnGetUserDataSourceListByIDOperationCompleted
        End If
        ' Returns at once, and the outcome arrives through GetUserDataSourceListByIDCompleted.
        ' userState marks this call for CancelAsync, and InvokeAsync rejects a value already
        ' held by another running call on this instance.
        Me.InvokeAsync("GetUserDataSourceListByID", New Object() {Userid}, Me.GetUserDataSourceListByIDOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs when the background call ends, on the synchronization context captured when
    ''' InvokeAsync started. A UI caller therefore receives the event on its own thread.
    ''' </summary>
    Private Sub OnGetUserDataSourceListByIDOperationCompleted(ByVal arg As Object)
        ' GetUserDataSourceListByIDCompletedEvent is the hidden delegate field VB creates
        ' behind the event. It is Nothing when no handler is attached, and then the result,
        ' including any error, is dropped without notice.
        If (Not (Me.GetUserDataSourceListByIDCompletedEvent) Is Nothing) Then
            ' arg is always the InvokeCompletedEventArgs that InvokeAsync hands to its
            ' callback.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Errors and cancellation reach the handler inside the event arguments instead of
            ' being thrown here.
            RaiseEvent GetUserDataSourceListByIDCompleted(Me, New GetUserDataSourceListByIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The first argument is the SOAPAction header value the service routes on, and it must match
    ''' the operation name used in the Invoke calls below.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDataSourceAccessPermission", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetDataSourceAccessPermission(ByVal UserId As Long, ByVal DsId As Long) As Boolean
        ' UserId and DsId go out as elements with those exact names, in this order.
        Dim results() As Object = Me.Invoke("GetDataSourceAccessPermission", New Object() {UserId, DsId})
        ' CType turns a Nothing result into False, so a missing value reads as no permission.
        Return CType(results(0),Boolean)
    End Function
    
    ''' <summary>
    ''' Adds no behaviour beyond forwarding, so a call made here cannot be cancelled on its own.
    ''' </summary>
    Public Overloads Sub GetDataSourceAccessPermissionAsync(ByVal UserId As Long, ByVal DsId As Long)
        Me.GetDataSourceAccessPermissionAsync(UserId, DsId, Nothing)
    End Sub
    
    ''' <summary>
    ''' For example, GetDataSourceAccessPermissionAsync(5, 12, token) sends UserId 5 and DsId 12,
    ''' and later raises GetDataSourceAccessPermissionCompleted with token as its UserState.
    ''' </summary>
    Public Overloads Sub GetDataSourceAccessPermissionAsync(ByVal UserId As Long, ByVal DsId As Long, ByVal userState As Object)
        If (Me.GetDataSourceAccessPermissionOperationCompleted Is Nothing) Then
            ' Bound once per instance, so every permission check made on this proxy completes
            ' through the same callback.
            Me.GetDataSourceAccessPermissionOperationCompleted = AddressOf Me.OnGetDataSourceAccessPermissionOperationCompleted
        End If
        ' Both values are Long, so swapping them here would still compile and would send 12 as
        ' UserId and 5 as DsId without any error.
        Me.InvokeAsync("GetDataSourceAccessPermission", New Object() {UserId, DsId}, Me.GetDataSourceAccessPermissionOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Hands the raw Results array to the event args instead of the Boolean, so no conversion of
    ''' the reply happens on this path.
    ''' </summary>
    Private Sub OnGetDataSourceAccessPermissionOperationCompleted(ByVal arg As Object)
        ' Without a subscriber, even a failed permission check leaves no trace for the caller.
        If (Not (Me.GetDataSourceAccessPermissionCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetDataSourceAccessPermissionCompleted(Me, New GetDataSourceAccessPermissionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Uses the same wrapped literal binding as the other operations, but here the reply element
    ''' holds an array of dates.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetEarliestLatestDates", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetEarliestLatestDates(ByVal dsID As Long, ByVal strSequenec As String) As Date()
        ' strSequenec is sent under exactly that spelling. Renaming the parameter would change
        ' the element name the service receives, and XML names are case sensitive.
        Dim results() As Object = Me.Invoke("GetEarliestLatestDates", New Object() {dsID, strSequenec})
        ' The service decides the array's length. The cast passes Nothing through unchanged,
        ' so callers must check for Nothing and for too few elements before indexing.
        Return CType(results(0),Date())
    End Function
    
    ''' <summary>
    ''' The signature accepts Nothing for strSequenec, and the service decides how it treats a
    ''' missing sequence.
    ''' </summary>
    Public Overloads Sub GetEarliestLatestDatesAsync(ByVal dsID As Long, ByVal strSequenec As String)
        Me.GetEarliestLatestDatesAsync(dsID, strSequenec, Nothing)
    End Sub
    
    ''' <summary>
    ''' dsID and strSequenec are copied into the argument array when the call starts, so changing
    ''' the caller's variables afterwards does not alter the request.
    ''' </summary>
    Public Overloads Sub GetEarliestLatestDatesAsync(ByVal dsID As Long, ByVal strSequenec As String, ByVal userState As Object)
        If (Me.GetEarliestLatestDatesOperationCompleted Is Nothing) Then
            Me.GetEarliestLatestDatesOperationCompleted = AddressOf Me.OnGetEarliestLatestDatesOperationCompleted
        End If
        ' Must list the same two values in the same order as the synchronous
        ' GetEarliestLatestDates call, or the service receives them under the wrong element names.
        Me.InvokeAsync("GetEarliestLatestDates", New Object() {dsID, strSequenec}, Me.GetEarliestLatestDatesOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetEarliestLatestDatesOperationCompleted(ByVal arg As Object)
        ' With no handler attached, the dates returned by the service are discarded.
        If (Not (Me.GetEarliestLatestDatesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The Date array stays inside Results and is not cast here, so a handler finds it only
            ' through the event args class.
            RaiseEvent GetEarliestLatestDatesCompleted(Me, New GetEarliestLatestDatesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetSampleDates", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSampleDates(ByVal dsID As Long) As Date()
        ' A SOAP fault from the service surfaces here as a SoapException and a transport failure
        ' as a WebException, both before the cast below runs.
        Dim results() As Object = Me.Invoke("GetSampleDates", New Object() {dsID})
        ' The result may be Nothing or empty. Callers must handle both before reading any
        ' date.
        Return CType(results(0),Date())
    End Function
    
    Public Overloads Sub GetSampleDatesAsync(ByVal dsID As Long)
        ' Goes through the same callback field as every other GetSampleDates call on this
        ' instance.
        Me.GetSampleDatesAsync(dsID, Nothing)
    End Sub
    
    Public Overloads Sub GetSampleDatesAsync(ByVal dsID As Long, ByVal userState As Object)
        If (Me.GetSampleDatesOperationCompleted Is Nothing) Then
            ' Created lazily, so a proxy that never calls GetSampleDatesAsync never allocates this
            ' delegate.
            Me.GetSampleDatesOperationCompleted = AddressOf Me.OnGetSampleDatesOperationCompleted
        End If
        ' Builds a fresh argument array on each call, so overlapping requests never share argument
        ' state.
        Me.InvokeAsync("GetSampleDates", New Object() {dsID}, Me.GetSampleDatesOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetSampleDatesOperationCompleted(ByVal arg As Object)
        ' Cancelled and failed calls take this path too, so a handler must check Error and
        ' Cancelled before reading the result.
        If (Not (Me.GetSampleDatesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetSampleDatesCompleted(Me, New GetSampleDatesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' ColumnName and TableName travel as plain strings, and this proxy runs no checks on them, so
    ''' any checking of these names happens only on the service side.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetGenericIDwithValues", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetGenericIDwithValues(ByVal ColumnName As String, ByVal TableName As String) As DcsGenericInformation()
        ' Blocks the calling thread until the reply is parsed or the proxy's Timeout elapses.
        Dim results() As Object = Me.Invoke("GetGenericIDwithValues", New Object() {ColumnName, TableName})
        ' Each element is a DcsGenericInformation; an empty array and Nothing both mean no
        ' rows came back.
        Return CType(results(0),DcsGenericInformation())
    End Function
    
    Public Overloads Sub GetGenericIDwithValuesAsync(ByVal ColumnName As String, ByVal TableName As String)
        ' Forwards with Nothing, so this request shares no cancellation key with any other.
        Me.GetGenericIDwithValuesAsync(ColumnName, TableName, Nothing)
    End Sub
    
    Public Overloads Sub GetGenericIDwithValuesAsync(ByVal ColumnName As String, ByVal TableName As String, ByVal userState As Object)
        If (Me.GetGenericIDwithValuesOperationCompleted Is Nothing) Then
            ' Bound once and reused for every later lookup made through this proxy.
            Me.GetGenericIDwithValuesOperationCompleted = AddressOf Me.OnGetGenericIDwithValuesOperationCompleted
        End If
        ' Sends ColumnName first and TableName second, the same order as the synchronous call, so
        ' the service receives each value under the right element name.
        Me.InvokeAsync("GetGenericIDwithValues", New Object() {ColumnName, TableName}, Me.GetGenericIDwithValuesOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetGenericIDwithValuesOperationCompleted(ByVal arg As Object)
        ' If no handler is attached, the returned rows and any error both go unreported.
        If (Not (Me.GetGenericIDwithValuesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetGenericIDwithValuesCompleted(Me, New GetGenericIDwithValuesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Unlike most operations here, the single parameter is an Integer, so it goes out as xs:int
    ''' rather than xs:long.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetLastNReportType", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetLastNReportType(ByVal iReportID As Integer) As TelvinoLastNInformation()
        ' Invoke reads the return type declared on this method when it deserializes the reply, so
        ' the cast below matches as long as the signature and the cast are changed together.
        Dim results() As Object = Me.Invoke("GetLastNReportType", New Object() {iReportID})
        ' The result is Nothing or an array whose length the service chooses, so callers must
        ' check both before they index it.
        Return CType(results(0),TelvinoLastNInformation())
    End Function
    
    Public Overloads Sub GetLastNReportTypeAsync(ByVal iReportID As Integer)
        ' Nothing as userState means this call cannot be picked out by CancelAsync.
        Me.GetLastNReportTypeAsync(iReportID, Nothing)
    End Sub
    
    ''' <summary>
    ''' The same lazy creation of the delegate applies here; all report type calls on this
    ''' instance share one callback.
    ''' </summary>
    Public Overloads Sub GetLastNReportTypeAsync(ByVal iReportID As Integer, ByVal userState As Object)
        If (Me.GetLastNReportTypeOperationCompleted Is Nothing) Then
            Me.GetLastNReportTypeOperationCompleted = AddressOf Me.OnGetLastNReportTypeOperationCompleted
        End If
        ' iReportID is boxed into the argument array and sent as an xs:int element named
        ' iReportID.
        Me.InvokeAsync("GetLastNReportType", New Object() {iReportID}, Me.GetLastNReportTypeOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetLastNReportTypeOperationCompleted(ByVal arg As Object)
        ' Same unwrapping as the other callbacks; the TelvinoLastNInformation array reaches the
        ' handler inside Results.
        If (Not (Me.GetLastNReportTypeCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetLastNReportTypeCompleted(Me, New GetLastNReportTypeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The SOAP action and both namespaces must stay in step with the service's contract, as for
    ''' every operation in this class.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AddFavorites", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function AddFavorites(ByVal userID As Long, ByVal datasetID As Long, ByVal partID As Long, ByVal datasourceID As Long) As FavoriteInformation()
        ' For example, AddFavorites(7, 40, 3, 2) sends userID 7, datasetID 40, partID 3 and
        ' datasourceID 2 in that order; all four are Long, so a reordering here would compile and
        ' silently send the wrong IDs.
        Dim results() As Object = Me.Invoke("AddFavorites", New Object() {userID, datasetID, partID, datasourceID})
        ' The service returns a FavoriteInformation array after the add, and the caller must
        ' read it for the resulting state.
        Return CType(results(0),FavoriteInformation())
    End Function
    
    Public Overloads Sub AddFavoritesAsync(ByVal userID As Long, ByVal datasetID As Long, ByVal partID As Long, ByVal datasourceID As Long)
        ' Four IDs plus Nothing, which matches the five parameters of the full overload in the
        ' same order.
        Me.AddFavoritesAsync(userID, datasetID, partID, datasourceID, Nothing)
    End Sub
    
    Public Overloads Sub AddFavoritesAsync(ByVal userID As Long, ByVal datasetID As Long, ByVal partID As Long, ByVal datasourceID As Long, ByVal userState As Object)
        If (Me.AddFavoritesOperationCompleted Is Nothing) Then
            ' Each favorites operation keeps its own callback field, so completions of add, delete
            ' and alert changes never cross over.
            Me.AddFavoritesOperationCompleted = AddressOf Me.OnAddFavoritesOperationCompleted
        End If
        ' The argument array must mirror the one in the synchronous AddFavorites call, position by
        ' position.
        Me.InvokeAsync("AddFavorites", New Object() {userID, datasetID, partID, datasourceID}, Me.AddFavoritesOperationCompleted, userState)
    End Sub
    
    Private Sub OnAddFavoritesOperationCompleted(ByVal arg As Object)
        ' Any failure of the add reaches the caller only through this event, and only when a
        ' handler is attached.
        If (Not (Me.AddFavoritesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent AddFavoritesCompleted(Me, New AddFavoritesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteFavorites", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DeleteFavorites(ByVal userID As Long, ByVal datasetID As Long) As FavoriteInformation()
        ' Sends only userID and datasetID; unlike AddFavorites, no part or data source is named in
        ' this request.
        Dim results() As Object = Me.Invoke("DeleteFavorites", New Object() {userID, datasetID})
        ' Returns the same FavoriteInformation array type as AddFavorites and ChangeEmailAlert, so
        ' one handler shape can process all three replies.
        Return CType(results(0),FavoriteInformation())
    End Function
    
    Public Overloads Sub DeleteFavoritesAsync(ByVal userID As Long, ByVal datasetID As Long)
        Me.DeleteFavoritesAsync(userID, datasetID, Nothing)
    End Sub
    
    ''' <summary>
    ''' Starting a delete does not block the caller; the list that remains after the delete arrives
    ''' later through DeleteFavoritesCompleted.
    ''' </summary>
    Public Overloads Sub DeleteFavoritesAsync(ByVal userID As Long, ByVal datasetID As Long, ByVal userState As Object)
        If (Me.DeleteFavoritesOperationCompleted Is Nothing) Then
            Me.DeleteFavoritesOperationCompleted = AddressOf Me.OnDeleteFavoritesOperationCompleted
        End If
        Me.InvokeAsync("DeleteFavorites", New Object() {userID, datasetID}, Me.DeleteFavoritesOperationCompleted, userState)
    End Sub
    
    Private Sub OnDeleteFavoritesOperationCompleted(ByVal arg As Object)
        ' With no handler attached, the list returned after the delete is discarded.
        If (Not (Me.DeleteFavoritesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent DeleteFavoritesCompleted(Me, New DeleteFavoritesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ChangeEmailAlert", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ChangeEmailAlert(ByVal userID As Long, ByVal datasetID As Long, ByVal emailAlert As Integer) As FavoriteInformation()
        ' emailAlert is an Integer sent as xs:int, and the meaning of its values is defined by the
        ' service, not by this proxy.
        Dim results() As Object = Me.Invoke("ChangeEmailAlert", New Object() {userID, datasetID, emailAlert})
        Return CType(results(0),FavoriteInformation())
    End Function
    
    Public Overloads Sub ChangeEmailAlertAsync(ByVal userID As Long, ByVal datasetID As Long, ByVal emailAlert As Integer)
        ' Three values plus Nothing, which matches the four parameters of the full overload in the
        ' same order.
        Me.ChangeEmailAlertAsync(userID, datasetID, emailAlert, Nothing)
    End Sub
    
    Public Overloads Sub ChangeEmailAlertAsync(ByVal userID As Long, ByVal datasetID As Long, ByVal emailAlert As Integer, ByVal userState As Object)
        If (Me.ChangeEmailAlertOperationCompleted Is Nothing) Then
            Me.ChangeEmailAlertOperationCompleted = AddressOf Me.OnChangeEmailAlertOperationCompleted
        End If
        ' userID and datasetID come first, then emailAlert, the same order as the synchronous
        ' ChangeEmailAlert call.
        Me.InvokeAsync("ChangeEmailAlert", New Object() {userID, datasetID, emailAlert}, Me.ChangeEmailAlertOperationCompleted, userState)
    End Sub
    
    Private Sub OnChangeEmailAlertOperationCompleted(ByVal arg As Object)
        ' Errors from the alert change reach the handler inside the event args and are not thrown
        ' on the caller's thread.
        If (Not (Me.ChangeEmailAlertCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ChangeEmailAlertCompleted(Me, New ChangeEmailAlertCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetHLLevel2Report", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetHLLevel2Report(ByVal datasourceID As Long, ByVal iAreaID As Integer) As HLReportInformation()
        ' datasourceID goes out as xs:long and iAreaID as xs:int, under exactly those element
        ' names.
        Dim results() As Object = Me.Invoke("GetHLLevel2Report", New Object() {datasourceID, iAreaID})
        Return CType(results(0),HLReportInformation())
    End Function
    
    Public Overloads Sub GetHLLevel2ReportAsync(ByVal datasourceID As Long, ByVal iAreaID As Integer)
        ' Two IDs plus Nothing, passed on without being changed.
        Me.GetHLLevel2ReportAsync(datasourceID, iAreaID, Nothing)
    End Sub
    
    Public Overloads Sub GetHLLevel2ReportAsync(ByVal datasourceID As Long, ByVal iAreaID As Integer, ByVal userState As Object)
        If (Me.GetHLLevel2ReportOperationCompleted Is Nothing) Then
            Me.GetHLLevel2ReportOperationCompleted = AddressOf Me.OnGetHLLevel2ReportOperationCompleted
        End If
        ' Completion arrives through GetHLLevel2ReportCompleted on the context captured when the
        ' call started.
        Me.InvokeAsync("GetHLLevel2Report", New Object() {datasourceID, iAreaID}, Me.GetHLLevel2ReportOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetHLLevel2ReportOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetHLLevel2ReportCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetHLLevel2ReportCompleted(Me, New GetHLLevel2ReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetHLLevel3Report", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetHLLevel3Report(ByVal userID As Long, ByVal ID As Long, ByVal reportType As Integer, ByVal iAreaID As Integer) As HLReportInformation()
        ' ID is the element name on the wire, so renaming the parameter to something clearer would
        ' change the request the service receives.
        Dim results() As Object = Me.Invoke("GetHLLevel3Report", New Object() {userID, ID, reportType, iAreaID})
        Return CType(results(0),HLReportInformation())
    End Function
    
    Public Overloads Sub GetHLLevel3ReportAsync(ByVal userID As Long, ByVal ID As Long, ByVal reportType As Integer, ByVal iAreaID As Integer)
        ' Four values plus Nothing; the full overload sends them in the same order.
        Me.GetHLLevel3ReportAsync(userID, ID, reportType, iAreaID, Nothing)
    End Sub
    
    Public Overloads Sub GetHLLevel3ReportAsync(ByVal userID As Long, ByVal ID As Long, ByVal reportType As Integer, ByVal iAreaID As Integer, ByVal userState As Object)
        If (Me.GetHLLevel3ReportOperationCompleted Is Nothing) Then
            Me.GetHLLevel3ReportOperationCompleted = AddressOf Me.OnGetHLLevel3ReportOperationCompleted
        End If
        ' Two Long values lead and two Integer values follow; an Integer moved into a Long slot
        ' would still compile here, so keep this order equal to the signature.
        Me.InvokeAsync("GetHLLevel3Report", New Object() {userID, ID, reportType, iAreaID}, Me.GetHLLevel3ReportOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetHLLevel3ReportOperationCompleted(ByVal arg As Object)
        ' Reports the HLReportInformation array, or the error, only to handlers that are already
        ' attached.
        If (Not (Me.GetHLLevel3ReportCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetHLLevel3ReportCompleted(Me, New GetHLLevel3ReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetFavoritesList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetFavoritesList(ByVal wUserID As Long) As PartSearchInformation()
        ' The parameter is sent as wUserID, unlike the userID used by the favorites add, delete
        ' and alert calls; each operation must keep its own element name.
        Dim results() As Object = Me.Invoke("GetFavoritesList", New Object() {wUserID})
        Return CType(results(0),PartSearchInformation())
    End Function
    
    Public Overloads Sub GetFavoritesListAsync(ByVal wUserID As Long)
        Me.GetFavoritesListAsync(wUserID, Nothing)
    End Sub
    
    Public Overloads Sub GetFavoritesListAsync(ByVal wUserID As Long, ByVal userState As Object)
        If (Me.GetFavoritesListOperationCompleted Is Nothing) Then
            Me.GetFavoritesListOperationCompleted = AddressOf Me.OnGetFavoritesListOperationCompleted
        End If
        ' Lists of favorites requested in quick succession may complete in any order, so handlers
        ' should rely on UserState rather than on arrival order.
        Me.InvokeAsync("GetFavoritesList", New Object() {wUserID}, Me.GetFavoritesListOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetFavoritesListOperationCompleted(ByVal arg As Object)
        ' Same drop-on-no-handler rule as every callback in this class.
        If (Not (Me.GetFavoritesListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetFavoritesListCompleted(Me, New GetFavoritesListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetFavoritesListTopN", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetFavoritesListTopN(ByVal wUserID As Long) As PartSearchInformation()
        ' Sends the same single argument as GetFavoritesList; no count travels in the request, so
        ' any limit on the number of entries is applied by the service.
        Dim results() As Object = Me.Invoke("GetFavoritesListTopN", New Object() {wUserID})
        ' Shares the PartSearchInformation array type with GetFavoritesList, so both replies can
        ' feed the same display code.
        Return CType(results(0),PartSearchInformation())
    End Function
    
    Public Overloads Sub GetFavoritesListTopNAsync(ByVal wUserID As Long)
        Me.GetFavoritesListTopNAsync(wUserID, Nothing)
    End Sub
    
    Public Overloads Sub GetFavoritesListTopNAsync(ByVal wUserID As Long, ByVal userState As Object)
        If (Me.GetFavoritesListTopNOperationCompleted Is Nothing) Then
            ' Kept separate from the GetFavoritesList callback field, so the two list calls raise
            ' different events.
            Me.GetFavoritesListTopNOperationCompleted = AddressOf Me.OnGetFavoritesListTopNOperationCompleted
        End If
        Me.InvokeAsync("GetFavoritesListTopN", New Object() {wUserID}, Me.GetFavoritesListTopNOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetFavoritesListTopNOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetFavoritesListTopNCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetFavoritesListTopNCompleted(Me, New GetFavoritesListTopNCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetManagementReportList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetManagementReportList(ByVal wUserID As Long, ByVal reportBy As Integer, ByVal iAreaID As Integer, ByVal frmID As String, ByVal iLastNDays As Integer) As HLReportInformation()
        ' For example, wUserID 9, reportBy 1, iAreaID 4, frmID and iLastNDays 30 go out as five
        ' elements in this order, and frmID is the only String among them.
        Dim results() As Object = Me.Invoke("GetManagementReportList", New Object() {wUserID, reportBy, iAreaID, frmID, iLastNDays})
        ' Shares the HLReportInformation result type with the level 2 and level 3 report
        ' calls.
        Return CType(results(0),HLReportInformation())
    End Function
    
    Public Overloads Sub GetManagementReportListAsync(ByVal wUserID As Long, ByVal reportBy As Integer, ByVal iAreaID As Integer, ByVal frmID As String, ByVal iLastNDays As Integer)
        ' Five values plus Nothing, matching the full overload's six parameters position by
        ' position.
        Me.GetManagementReportListAsync(wUserID, reportBy, iAreaID, frmID, iLastNDays, Nothing)
    End Sub
    
    Public Overloads Sub GetManagementReportListAsync(ByVal wUserID As Long, ByVal reportBy As Integer, ByVal iAreaID As Integer, ByVal frmID As String, ByVal iLastNDays As Integer, ByVal userState As Object)
        If (Me.GetManagementReportListOperationCompleted Is Nothing) Then
            Me.GetManagementReportListOperationCompleted = AddressOf Me.OnGetManagementReportListOperationCompleted
        End If
        ' Any change to the parameter list must be made both here and in the synchronous call, or
        ' the two paths send different requests.
        Me.InvokeAsync("GetManagementReportList", New Object() {wUserID, reportBy, iAreaID, frmID, iLastNDays}, Me.GetManagementReportListOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetManagementReportListOperationCompleted(ByVal arg As Object)
        ' Delivers the HLReportInformation array through GetManagementReportListCompleted, the
        ' same shape the level 2 and level 3 report events carry.
        If (Not (Me.GetManagementReportListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetManagementReportListCompleted(Me, New GetManagementReportListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetManagementReportListByID", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetManagementReportListByID(ByVal wUserID As Long, ByVal reportBy As Integer, ByVal ID As Long, ByVal iAreaID As Integer) As HLReportInformation()
        ' Like GetManagementReportList, but ID replaces frmID and iLastNDays; here ID is a Long
        ' and comes third, after reportBy.
        Dim results() As Object = Me.Invoke("GetManagementReportListByID", New Object() {wUserID, reportBy, ID, iAreaID})
        ' Read as an HLReportInformation array like the other report calls, so Nothing and empty
        ' results need the same checks.
        Return CType(results(0),HLReportInformation())
    End Function
    
    ''' <summary>
    ''' A call made through this overload carries no key, so CancelAsync cannot pick it out from
    ''' other running calls.
    ''' </summary>
    Public Overloads Sub GetManagementReportListByIDAsync(ByVal wUserID As Long, ByVal reportBy As Integer, ByVal ID As Long, ByVal iAreaID As Integer)
        ' Delegates to the overload that also takes userState, passing Nothing.
        Me.GetManagementReportListByIDAsync(wUserID, reportBy, ID, iAreaID, Nothing)
    End Sub
    
End Class
