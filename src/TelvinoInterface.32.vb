' Client-side proxy members that call remote SOAP operations for machine, building, line,
' inspection work order, dataset state and duplicate-check data. Most operations follow one
' pattern. A blocking function passes its arguments to the base class Invoke and casts element 0
' of the returned array to the declared type. A pair of Async overloads starts the same call
' without waiting, with the shorter overload supplying a Nothing user state. A private handler
' runs when an asynchronous call finishes, turns the library's InvokeCompletedEventArgs into an
' operation-specific args object, and raises the matching Completed event. The only state shared
' between calls is one cached completion delegate per operation, which the Async overloads create
' lazily.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class TelvinoInterface
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Completion callback that the InsertMachineInfo asynchronous call hands to InvokeAsync.
    ''' InvokeAsync's callback delegate takes a plain Object, so the argument arrives untyped and is
    ''' cast back to InvokeCompletedEventArgs below.
    ''' </summary>
    Private Sub OnInsertMachineInfoOperationCompleted(ByVal arg As Object)
        ' InsertMachineInfoCompletedEvent is the backing delegate that VB generates for the
        ' InsertMachineInfoCompleted event, and it stays Nothing until a handler is attached. When
        ' it is Nothing, the completed call's outcome is discarded without any error. A caller
        ' must therefore attach a handler before the call completes.
        If (Not (Me.InsertMachineInfoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are passed through unchanged. When the call
            ' failed or was cancelled, Error or Cancelled carries that outcome, and a subscriber
            ' has to check both before trusting the result.
            RaiseEvent InsertMachineInfoCompleted(Me, New InsertMachineInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Literal use with the Wrapped style sends a request body element named after the operation in
    ''' the tempuri namespace, with one child element per parameter named exactly after that
    ''' parameter. Renaming objInformation, or changing either namespace, changes the XML the
    ''' service receives. The first string is sent as the SOAPAction value.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateMachineInfo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdateMachineInfo(ByVal objInformation As MachineInformation) As MachineInformation
        ' Invoke looks this method up by the name string to find its SOAP attributes and parameter
        ' list, so the string must match the method name exactly. The array must list the
        ' arguments in declared parameter order. Transport errors and SOAP faults surface as
        ' exceptions here rather than as a return value.
        Dim results() As Object = Me.Invoke("UpdateMachineInfo", New Object() {objInformation})
        ' The service's single return value is element 0. If the deserialized object is not a
        ' MachineInformation, CType raises InvalidCastException instead of returning Nothing.
        Return CType(results(0),MachineInformation)
    End Function
    
    ''' <summary>
    ''' Convenience overload. Because it passes Nothing as userState, a Completed handler cannot
    ''' tell overlapping calls started through this overload apart.
    ''' </summary>
    Public Overloads Sub UpdateMachineInfoAsync(ByVal objInformation As MachineInformation)
        Me.UpdateMachineInfoAsync(objInformation, Nothing)
    End Sub
    
    ''' <summary>
    ''' Returns as soon as the request is queued. The outcome is delivered only through
    ''' UpdateMachineInfoCompleted, so code that needs the returned MachineInformation must read it
    ''' from the event arguments.
    ''' </summary>
    Public Overloads Sub UpdateMachineInfoAsync(ByVal objInformation As MachineInformation, ByVal userState As Object)
        ' The delegate is created on the first asynchronous call and reused by every later call on
        ' this instance. Concurrent UpdateMachineInfo calls therefore share one callback and are
        ' distinguished only by their userState.
        If (Me.UpdateMachineInfoOperationCompleted Is Nothing) Then
            Me.UpdateMachineInfoOperationCompleted = AddressOf Me.OnUpdateMachineInfoOperationCompleted
        End If
        ' Builds the same argument array as the blocking UpdateMachineInfo, so a change to one
        ' array must be made in the other. Following the event-based async pattern, the completion
        ' callback is normally posted to the synchronization context that was current here, such
        ' as a UI thread.
        Me.InvokeAsync("UpdateMachineInfo", New Object() {objInformation}, Me.UpdateMachineInfoOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs when an asynchronous UpdateMachineInfo call finishes, whether it succeeded, failed or
    ''' was cancelled. It follows the same subscriber check as the other completion handlers.
    ''' </summary>
    Private Sub OnUpdateMachineInfoOperationCompleted(ByVal arg As Object)
        If (Not (Me.UpdateMachineInfoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent UpdateMachineInfoCompleted(Me, New UpdateMachineInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' MachineId is serialized as a child element named MachineId with that exact casing. XML names
    ''' are case-sensitive, so changing only the parameter's case alters the request the service
    ''' sees.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteMachineRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DeleteMachineRecord(ByVal MachineId As Long) As MachineInformation
        ' The Long is boxed into the argument array. A Long parameter maps to an xs:long element,
        ' and an Integer parameter would map to xs:int.
        Dim results() As Object = Me.Invoke("DeleteMachineRecord", New Object() {MachineId})
        ' This operation's reply is typed as MachineInformation, so callers read the returned
        ' object rather than a success flag.
        Return CType(results(0),MachineInformation)
    End Function
    
    Public Overloads Sub DeleteMachineRecordAsync(ByVal MachineId As Long)
        Me.DeleteMachineRecordAsync(MachineId, Nothing)
    End Sub
    
    ''' <summary>
    ''' userState can later be passed to the base class CancelAsync to cancel this particular call.
    ''' If it is cancelled, the handler reports Cancelled as True.
    ''' </summary>
    Public Overloads Sub DeleteMachineRecordAsync(ByVal MachineId As Long, ByVal userState As Object)
        If (Me.DeleteMachineRecordOperationCompleted Is Nothing) Then
            Me.DeleteMachineRecordOperationCompleted = AddressOf Me.OnDeleteMachineRecordOperationCompleted
        End If
        Me.InvokeAsync("DeleteMachineRecord", New Object() {MachineId}, Me.DeleteMachineRecordOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Translates the untyped completion argument for DeleteMachineRecord into
    ''' DeleteMachineRecordCompletedEventArgs. It raises nothing when no handler is attached.
    ''' </summary>
    Private Sub OnDeleteMachineRecordOperationCompleted(ByVal arg As Object)
        If (Not (Me.DeleteMachineRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent DeleteMachineRecordCompleted(Me, New DeleteMachineRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same wrapped literal binding as the other operations, with ActivateMachineRecord as both the
    ''' SOAPAction suffix and the wrapper element name.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ActivateMachineRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ActivateMachineRecord(ByVal MachineId As Long) As MachineInformation
        Dim results() As Object = Me.Invoke("ActivateMachineRecord", New Object() {MachineId})
        Return CType(results(0),MachineInformation)
    End Function
    
    Public Overloads Sub ActivateMachineRecordAsync(ByVal MachineId As Long)
        Me.ActivateMachineRecordAsync(MachineId, Nothing)
    End Sub
    
    ''' <summary>
    ''' Follows the same lazy delegate caching as the other Async overloads. The cached field is set
    ''' once per proxy instance and never cleared.
    ''' </summary>
    Public Overloads Sub ActivateMachineRecordAsync(ByVal MachineId As Long, ByVal userState As Object)
        If (Me.ActivateMachineRecordOperationCompleted Is Nothing) Then
            Me.ActivateMachineRecordOperationCompleted = AddressOf Me.OnActivateMachineRecordOperationCompleted
        End If
        Me.InvokeAsync("ActivateMachineRecord", New Object() {MachineId}, Me.ActivateMachineRecordOperationCompleted, userState)
    End Sub
    
    Private Sub OnActivateMachineRecordOperationCompleted(ByVal arg As Object)
        If (Not (Me.ActivateMachineRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ActivateMachineRecordCompleted(Me, New ActivateMachineRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' iJobId is serialized as the child element iJobId, and the reply is an array of
    ''' DeviceInformation.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDeviceInspectionWorkOrderList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetDeviceInspectionWorkOrderList(ByVal iJobId As Long) As DeviceInformation()
        Dim results() As Object = Me.Invoke("GetDeviceInspectionWorkOrderList", New Object() {iJobId})
        ' The serializer builds the array using the declared DeviceInformation() return type,
        ' which is what lets this direct CType to a typed array succeed.
        Return CType(results(0),DeviceInformation())
    End Function
    
    Public Overloads Sub GetDeviceInspectionWorkOrderListAsync(ByVal iJobId As Long)
        Me.GetDeviceInspectionWorkOrderListAsync(iJobId, Nothing)
    End Sub
    
    ''' <summary>
    ''' The returned device array reaches the caller only through
    ''' GetDeviceInspectionWorkOrderListCompleted.
    ''' </summary>
    Public Overloads Sub GetDeviceInspectionWorkOrderListAsync(ByVal iJobId As Long, ByVal userState As Object)
        If (Me.GetDeviceInspectionWorkOrderListOperationCompleted Is Nothing) Then
            Me.GetDeviceInspectionWorkOrderListOperationCompleted = AddressOf Me.OnGetDeviceInspectionWorkOrderListOperationCompleted
        End If
        Me.InvokeAsync("GetDeviceInspectionWorkOrderList", New Object() {iJobId}, Me.GetDeviceInspectionWorkOrderListOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetDeviceInspectionWorkOrderListOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetDeviceInspectionWorkOrderListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetDeviceInspectionWorkOrderListCompleted(Me, New GetDeviceInspectionWorkOrderListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Takes a dataset id and returns a single McStatusInformation object rather than a list.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDatasetState", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetDatasetState(ByVal iDatasetId As Long) As McStatusInformation
        Dim results() As Object = Me.Invoke("GetDatasetState", New Object() {iDatasetId})
        Return CType(results(0),McStatusInformation)
    End Function
    
    Public Overloads Sub GetDatasetStateAsync(ByVal iDatasetId As Long)
        Me.GetDatasetStateAsync(iDatasetId, Nothing)
    End Sub
    
    ''' <summary>
    ''' Concurrent GetDatasetState calls share the cached GetDatasetStateOperationCompleted
    ''' delegate, so pass a distinct userState for each call whose reply must be matched to its
    ''' request.
    ''' </summary>
    Public Overloads Sub GetDatasetStateAsync(ByVal iDatasetId As Long, ByVal userState As Object)
        If (Me.GetDatasetStateOperationCompleted Is Nothing) Then
            Me.GetDatasetStateOperationCompleted = AddressOf Me.OnGetDatasetStateOperationCompleted
        End If
        Me.InvokeAsync("GetDatasetState", New Object() {iDatasetId}, Me.GetDatasetStateOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetDatasetStateOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetDatasetStateCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetDatasetStateCompleted(Me, New GetDatasetStateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The operation name GetMcMcStateByMachineId appears in the SOAPAction, the wrapper element
    ''' and the Invoke string. All three must stay identical to the service's operation name.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetMcMcStateByMachineId", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetMcMcStateByMachineId(ByVal iMachineId As Long) As McMcStateInformation
        Dim results() As Object = Me.Invoke("GetMcMcStateByMachineId", New Object() {iMachineId})
        Return CType(results(0),McMcStateInformation)
    End Function
    
    Public Overloads Sub GetMcMcStateByMachineIdAsync(ByVal iMachineId As Long)
        Me.GetMcMcStateByMachineIdAsync(iMachineId, Nothing)
    End Sub
    
    ''' <summary>
    ''' Same pattern, keyed by machine id and completing through GetMcMcStateByMachineIdCompleted.
    ''' </summary>
    Public Overloads Sub GetMcMcStateByMachineIdAsync(ByVal iMachineId As Long, ByVal userState As Object)
        If (Me.GetMcMcStateByMachineIdOperationCompleted Is Nothing) Then
            Me.GetMcMcStateByMachineIdOperationCompleted = AddressOf Me.OnGetMcMcStateByMachineIdOperationCompleted
        End If
        Me.InvokeAsync("GetMcMcStateByMachineId", New Object() {iMachineId}, Me.GetMcMcStateByMachineIdOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetMcMcStateByMachineIdOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetMcMcStateByMachineIdCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetMcMcStateByMachineIdCompleted(Me, New GetMcMcStateByMachineIdCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' iUserGroup is an Integer here, so it is sent as xs:int, unlike the Long ids used by the
    ''' other operations.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetBuildingList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetBuildingList(ByVal iUserGroup As Integer) As BuildingInformation()
        Dim results() As Object = Me.Invoke("GetBuildingList", New Object() {iUserGroup})
        Return CType(results(0),BuildingInformation())
    End Function
    
    Public Overloads Sub GetBuildingListAsync(ByVal iUserGroup As Integer)
        Me.GetBuildingListAsync(iUserGroup, Nothing)
    End Sub
    
    ''' <summary>
    ''' Starts the building list request without blocking. The array arrives later in
    ''' GetBuildingListCompletedEventArgs.
    ''' </summary>
    Public Overloads Sub GetBuildingListAsync(ByVal iUserGroup As Integer, ByVal userState As Object)
        If (Me.GetBuildingListOperationCompleted Is Nothing) Then
            Me.GetBuildingListOperationCompleted = AddressOf Me.OnGetBuildingListOperationCompleted
        End If
        Me.InvokeAsync("GetBuildingList", New Object() {iUserGroup}, Me.GetBuildingListOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetBuildingListOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetBuildingListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetBuildingListCompleted(Me, New GetBuildingListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Ten scalar and array parameters each become a child element named after the parameter.
    ''' deviceIdList is serialized as a nested sequence of long values.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/InsertInspectionWorkOrder", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function InsertInspectionWorkOrder(ByVal machineId As Long, ByVal machineStateId As Long, ByVal operatorId As Long, ByVal operationId As Long, ByVal jobId As Long, ByVal datasetId As Long, ByVal deviceIdList() As Long, ByVal stateChangeMessage As String, ByVal ssId As Long, ByVal erId As Long) As String
        ' Invoke maps array positions to the declared parameters, so the array order is what
        ' decides which element each value lands in. For example, swapping jobId and operationId
        ' in this array would send the job value inside the operationId element with no error,
        ' because both are Long. The reply is a single string.
        Dim results() As Object = Me.Invoke("InsertInspectionWorkOrder", New Object() {machineId, machineStateId, operatorId, operationId, jobId, datasetId, deviceIdList, stateChangeMessage, ssId, erId})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub InsertInspectionWorkOrderAsync(ByVal machineId As Long, ByVal machineStateId As Long, ByVal operatorId As Long, ByVal operationId As Long, ByVal jobId As Long, ByVal datasetId As Long, ByVal deviceIdList() As Long, ByVal stateChangeMessage As String, ByVal ssId As Long, ByVal erId As Long)
        ' Forwards all ten arguments unchanged and adds a Nothing user state. The argument order
        ' must match the longer overload's parameter list.
        Me.InsertInspectionWorkOrderAsync(machineId, machineStateId, operatorId, operationId, jobId, datasetId, deviceIdList, stateChangeMessage, ssId, erId, Nothing)
    End Sub
    
    Public Overloads Sub InsertInspectionWorkOrderAsync(ByVal machineId As Long, ByVal machineStateId As Long, ByVal operatorId As Long, ByVal operationId As Long, ByVal jobId As Long, ByVal datasetId As Long, ByVal deviceIdList() As Long, ByVal stateChangeMessage As String, ByVal ssId As Long, ByVal erId As Long, ByVal userState As Object)
        If (Me.InsertInspectionWorkOrderOperationCompleted Is Nothing) Then
            Me.InsertInspectionWorkOrderOperationCompleted = AddressOf Me.OnInsertInspectionWorkOrderOperationCompleted
        End If
        ' Repeats the ten-element array from the blocking InsertInspectionWorkOrder. Any parameter
        ' added or reordered there must be changed identically here.
        Me.InvokeAsync("InsertInspectionWorkOrder", New Object() {machineId, machineStateId, operatorId, operationId, jobId, datasetId, deviceIdList, stateChangeMessage, ssId, erId}, Me.InsertInspectionWorkOrderOperationCompleted, userState)
    End Sub
    
    Private Sub OnInsertInspectionWorkOrderOperationCompleted(ByVal arg As Object)
        If (Not (Me.InsertInspectionWorkOrderCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent InsertInspectionWorkOrderCompleted(Me, New InsertInspectionWorkOrderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends the table name, field name, value and status column name as strings, along with a Long
    ''' levelOfCheck. The service's Boolean answer is returned directly.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/HasDuplicateRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function HasDuplicateRecord(ByVal tableName As String, ByVal fieldName As String, ByVal value As String, ByVal statusColumnName As String, ByVal levelOfCheck As Long) As Boolean
        Dim results() As Object = Me.Invoke("HasDuplicateRecord", New Object() {tableName, fieldName, value, statusColumnName, levelOfCheck})
        ' Converting an Object that holds Nothing to Boolean yields False rather than throwing. A
        ' reply without a value therefore reads as no duplicate.
        Return CType(results(0),Boolean)
    End Function
    
    Public Overloads Sub HasDuplicateRecordAsync(ByVal tableName As String, ByVal fieldName As String, ByVal value As String, ByVal statusColumnName As String, ByVal levelOfCheck As Long)
        Me.HasDuplicateRecordAsync(tableName, fieldName, value, statusColumnName, levelOfCheck, Nothing)
    End Sub
    
    ''' <summary>
    ''' Callers that need the Boolean answer asynchronously read it from
    ''' HasDuplicateRecordCompletedEventArgs after checking Error.
    ''' </summary>
    Public Overloads Sub HasDuplicateRecordAsync(ByVal tableName As String, ByVal fieldName As String, ByVal value As String, ByVal statusColumnName As String, ByVal levelOfCheck As Long, ByVal userState As Object)
        If (Me.HasDuplicateRecordOperationCompleted Is Nothing) Then
            Me.HasDuplicateRecordOperationCompleted = AddressOf Me.OnHasDuplicateRecordOperationCompleted
        End If
        Me.InvokeAsync("HasDuplicateRecord", New Object() {tableName, fieldName, value, statusColumnName, levelOfCheck}, Me.HasDuplicateRecordOperationCompleted, userState)
    End Sub
    
    Private Sub OnHasDuplicateRecordOperationCompleted(ByVal arg As Object)
        If (Not (Me.HasDuplicateRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent HasDuplicateRecordCompleted(Me, New HasDuplicateRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetMachineStatusList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetMachineStatusList() As BuildingInformation()
        ' New Object(-1) {} is a zero-length array, because an upper bound of -1 means no
        ' elements. This matches an operation that declares no parameters.
        Dim results() As Object = Me.Invoke("GetMachineStatusList", New Object(-1) {})
        Return CType(results(0),BuildingInformation())
    End Function
    
    ''' <summary>
    ''' The parameterless form still forwards a Nothing user state to the two-argument overload.
    ''' </summary>
    Public Overloads Sub GetMachineStatusListAsync()
        Me.GetMachineStatusListAsync(Nothing)
    End Sub
    
    Public Overloads Sub GetMachineStatusListAsync(ByVal userState As Object)
        If (Me.GetMachineStatusListOperationCompleted Is Nothing) Then
            Me.GetMachineStatusListOperationCompleted = AddressOf Me.OnGetMachineStatusListOperationCompleted
        End If
        ' Passes the same empty argument array as the blocking GetMachineStatusList, so the
        ' wrapper element is sent with no children.
        Me.InvokeAsync("GetMachineStatusList", New Object(-1) {}, Me.GetMachineStatusListOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetMachineStatusListOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetMachineStatusListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetMachineStatusListCompleted(Me, New GetMachineStatusListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends a whole BuildingInformation object as the objInformation child element and returns a
    ''' BuildingInformation from the reply.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/InsertBuildingInfo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function InsertBuildingInfo(ByVal objInformation As BuildingInformation) As BuildingInformation
        Dim results() As Object = Me.Invoke("InsertBuildingInfo", New Object() {objInformation})
        Return CType(results(0),BuildingInformation)
    End Function
    
    Public Overloads Sub InsertBuildingInfoAsync(ByVal objInformation As BuildingInformation)
        Me.InsertBuildingInfoAsync(objInformation, Nothing)
    End Sub
    
    ''' <summary>
    ''' Returns immediately. The BuildingInformation produced by the service is delivered through
    ''' InsertBuildingInfoCompleted.
    ''' </summary>
    Public Overloads Sub InsertBuildingInfoAsync(ByVal objInformation As BuildingInformation, ByVal userState As Object)
        If (Me.InsertBuildingInfoOperationCompleted Is Nothing) Then
            Me.InsertBuildingInfoOperationCompleted = AddressOf Me.OnInsertBuildingInfoOperationCompleted
        End If
        Me.InvokeAsync("InsertBuildingInfo", New Object() {objInformation}, Me.InsertBuildingInfoOperationCompleted, userState)
    End Sub
    
    Private Sub OnInsertBuildingInfoOperationCompleted(ByVal arg As Object)
        If (Not (Me.InsertBuildingInfoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent InsertBuildingInfoCompleted(Me, New InsertBuildingInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same message shape as InsertBuildingInfo; only the operation name in the SOAPAction and the
    ''' wrapper element differs.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateBuildingInfo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdateBuildingInfo(ByVal objInformation As BuildingInformation) As BuildingInformation
        Dim results() As Object = Me.Invoke("UpdateBuildingInfo", New Object() {objInformation})
        Return CType(results(0),BuildingInformation)
    End Function
    
    Public Overloads Sub UpdateBuildingInfoAsync(ByVal objInformation As BuildingInformation)
        Me.UpdateBuildingInfoAsync(objInformation, Nothing)
    End Sub
    
    Public Overloads Sub UpdateBuildingInfoAsync(ByVal objInformation As BuildingInformation, ByVal userState As Object)
        If (Me.UpdateBuildingInfoOperationCompleted Is Nothing) Then
            Me.UpdateBuildingInfoOperationCompleted = AddressOf Me.OnUpdateBuildingInfoOperationCompleted
        End If
        Me.InvokeAsync("UpdateBuildingInfo", New Object() {objInformation}, Me.UpdateBuildingInfoOperationCompleted, userState)
    End Sub
    
    Private Sub OnUpdateBuildingInfoOperationCompleted(ByVal arg As Object)
        If (Not (Me.UpdateBuildingInfoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent UpdateBuildingInfoCompleted(Me, New UpdateBuildingInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' BuildingId is sent as the child element BuildingId, with that exact casing, and the reply is
    ''' typed as BuildingInformation.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteBuildingRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DeleteBuildingRecord(ByVal BuildingId As Long) As BuildingInformation
        Dim results() As Object = Me.Invoke("DeleteBuildingRecord", New Object() {BuildingId})
        Return CType(results(0),BuildingInformation)
    End Function
    
    Public Overloads Sub DeleteBuildingRecordAsync(ByVal BuildingId As Long)
        Me.DeleteBuildingRecordAsync(BuildingId, Nothing)
    End Sub
    
    ''' <summary>
    ''' The first asynchronous call caches the delegate to OnDeleteBuildingRecordOperationCompleted,
    ''' and later calls reuse it.
    ''' </summary>
    Public Overloads Sub DeleteBuildingRecordAsync(ByVal BuildingId As Long, ByVal userState As Object)
        If (Me.DeleteBuildingRecordOperationCompleted Is Nothing) Then
            Me.DeleteBuildingRecordOperationCompleted = AddressOf Me.OnDeleteBuildingRecordOperationCompleted
        End If
        Me.InvokeAsync("DeleteBuildingRecord", New Object() {BuildingId}, Me.DeleteBuildingRecordOperationCompleted, userState)
    End Sub
    
    Private Sub OnDeleteBuildingRecordOperationCompleted(ByVal arg As Object)
        If (Not (Me.DeleteBuildingRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent DeleteBuildingRecordCompleted(Me, New DeleteBuildingRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Takes only a building id and returns a BuildingInformation, mirroring ActivateMachineRecord
    ''' for machines.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ActivateBuildingRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ActivateBuildingRecord(ByVal BuildingId As Long) As BuildingInformation
        Dim results() As Object = Me.Invoke("ActivateBuildingRecord", New Object() {BuildingId})
        Return CType(results(0),BuildingInformation)
    End Function
    
    Public Overloads Sub ActivateBuildingRecordAsync(ByVal BuildingId As Long)
        Me.ActivateBuildingRecordAsync(BuildingId, Nothing)
    End Sub
    
    ''' <summary>
    ''' Activation results arrive through ActivateBuildingRecordCompleted. If no handler is
    ''' attached, the outcome is discarded.
    ''' </summary>
    Public Overloads Sub ActivateBuildingRecordAsync(ByVal BuildingId As Long, ByVal userState As Object)
        If (Me.ActivateBuildingRecordOperationCompleted Is Nothing) Then
            Me.ActivateBuildingRecordOperationCompleted = AddressOf Me.OnActivateBuildingRecordOperationCompleted
        End If
        Me.InvokeAsync("ActivateBuildingRecord", New Object() {BuildingId}, Me.ActivateBuildingRecordOperationCompleted, userState)
    End Sub
    
    Private Sub OnActivateBuildingRecordOperationCompleted(ByVal arg As Object)
        If (Not (Me.ActivateBuildingRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ActivateBuildingRecordCompleted(Me, New ActivateBuildingRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Like GetBuildingList, it sends an Integer iUserGroup (as xs:int) and casts element 0 to a
    ''' typed LineInformation array.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetLineList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetLineList(ByVal iUserGroup As Integer) As LineInformation()
        Dim results() As Object = Me.Invoke("GetLineList", New Object() {iUserGroup})
        Return CType(results(0),LineInformation())
    End Function
    
    Public Overloads Sub GetLineListAsync(ByVal iUserGroup As Integer)
        ' Forwards to the two-argument GetLineListAsync overload with a Nothing user state.
        Me.GetLineListAsync(iUserGroup, Nothing)
    End Sub
    
End Class
