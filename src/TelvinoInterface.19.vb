' Exposes a set of remote SOAP operations, each usable either as a blocking call or as a
' background call that reports back through an event. Each blocking function packs its arguments
' into an object array in parameter order and passes it to the inherited Invoke. Invoke sends the
' request, waits for the reply, and returns the response values; element zero is then cast to the
' declared return type. The longer Async overload binds a per-operation callback field to a
' private handler on first use and passes that callback to InvokeAsync. When the call ends, the
' handler wraps the base-class completion data in an operation-specific event args object and
' raises the matching Completed event. With Option Strict Off, implicit narrowing would compile,
' but every result here is still converted with an explicit CType, which throws
' InvalidCastException if the value can't convert.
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
    ''' This overload is for callers that need no correlation object. It forwards Nothing as the
    ''' user state, so the completion event's UserState is Nothing and the call can't be picked out
    ''' by state later.
    ''' </summary>
    Public Overloads Sub GetPartDashBoardStatusAsync(ByVal strPartNumber As String, ByVal strPartName As String, ByVal userGroupID As Integer)
        Me.GetPartDashBoardStatusAsync(strPartNumber, strPartName, userGroupID, Nothing)
    End Sub
    
    Public Overloads Sub GetPartDashBoardStatusAsync(ByVal strPartNumber As String, ByVal strPartName As String, ByVal userGroupID As Integer, ByVal userState As Object)
        ' The delegate is created only on the first asynchronous call and is reused afterwards.
        ' The field belongs to this instance, so every pending GetPartDashBoardStatus call on this
        ' object completes through the same handler.
        If (Me.GetPartDashBoardStatusOperationCompleted Is Nothing) Then
            Me.GetPartDashBoardStatusOperationCompleted = AddressOf Me.OnGetPartDashBoardStatusOperationCompleted
        End If
        ' InvokeAsync returns at once and runs the request in the background. The callback is
        ' posted through the synchronization context captured when the call starts, so a call made
        ' on a UI thread raises its event on that thread. The userState object is also the key
        ' that CancelAsync uses to find this call.
        Me.InvokeAsync("GetPartDashBoardStatus", New Object() {strPartNumber, strPartName, userGroupID}, Me.GetPartDashBoardStatusOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' This runs once for each finished GetPartDashBoardStatus call. arg is the base class's
    ''' InvokeCompletedEventArgs, which carries the response values, any exception, the cancel flag
    ''' and the caller's state.
    ''' </summary>
    Private Sub OnGetPartDashBoardStatusOperationCompleted(ByVal arg As Object)
        ' Visual Basic gives each event a hidden backing delegate named with the Event suffix.
        ' That delegate is Nothing while no handler is attached; in that case the outcome,
        ' including any error, is dropped without notice.
        If (Not (Me.GetPartDashBoardStatusCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The raw Results array is handed over unchanged, together with Error and Cancelled,
            ' so a handler sees the failure or cancellation next to whatever response arrived.
            RaiseEvent GetPartDashBoardStatusCompleted(Me, New GetPartDashBoardStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Document/literal wrapped style: the request body is one element named after the operation,
    ''' with one child element per parameter. The first argument is the SOAPAction value sent with
    ''' the request.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetActiveSatelliteStationList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetActiveSatelliteStationList(ByVal lSSID As Long) As SatelliteStationInformation()
        ' Invoke blocks until the reply arrives and throws on a SOAP fault or transport failure,
        ' so no partial result comes back. The string must match this method's own name, because
        ' the base class looks up the method's attributes and parameter list by that name.
        Dim results() As Object = Me.Invoke("GetActiveSatelliteStationList", New Object() {lSSID})
        ' Element zero holds the deserialized return value. This is a reference-type array cast,
        ' so a Nothing value passes through as Nothing instead of an empty array.
        Return CType(results(0),SatelliteStationInformation())
    End Function
    
    Public Overloads Sub GetActiveSatelliteStationListAsync(ByVal lSSID As Long)
        ' This passes Nothing as the state, so only one such call can be told apart by state at a
        ' time.
        Me.GetActiveSatelliteStationListAsync(lSSID, Nothing)
    End Sub
    
    Public Overloads Sub GetActiveSatelliteStationListAsync(ByVal lSSID As Long, ByVal userState As Object)
        ' The callback field is bound lazily, so an instance that only ever makes blocking calls
        ' never creates the delegate.
        If (Me.GetActiveSatelliteStationListOperationCompleted Is Nothing) Then
            Me.GetActiveSatelliteStationListOperationCompleted = AddressOf Me.OnGetActiveSatelliteStationListOperationCompleted
        End If
        ' lSSID travels as the only element; it must keep the position and Long type of the
        ' blocking method's parameter, since the request is built from that method's signature.
        Me.InvokeAsync("GetActiveSatelliteStationList", New Object() {lSSID}, Me.GetActiveSatelliteStationListOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetActiveSatelliteStationListOperationCompleted(ByVal arg As Object)
        ' If no handler is subscribed, the finished call leaves no trace, even when it failed.
        If (Not (Me.GetActiveSatelliteStationListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Cancelled is true only when the call was stopped with CancelAsync using the same
            ' user state passed when the call started.
            RaiseEvent GetActiveSatelliteStationListCompleted(Me, New GetActiveSatelliteStationListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetAutopublishReportByApID", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetAutopublishReportByApID(ByVal lAPID As Long) As AutopublishReportInformation()
        ' A single Long identifier is sent. Any server error surfaces here as an exception rather
        ' than as an empty result.
        Dim results() As Object = Me.Invoke("GetAutopublishReportByApID", New Object() {lAPID})
        ' The reply is read as an array of AutopublishReportInformation; the cast fails with
        ' InvalidCastException if element zero is of another type.
        Return CType(results(0),AutopublishReportInformation())
    End Function
    
    Public Overloads Sub GetAutopublishReportByApIDAsync(ByVal lAPID As Long)
        ' This is the same as passing Nothing for userState.
        Me.GetAutopublishReportByApIDAsync(lAPID, Nothing)
    End Sub
    
    Public Overloads Sub GetAutopublishReportByApIDAsync(ByVal lAPID As Long, ByVal userState As Object)
        ' This uses the same lazy binding as the other operations. Each operation keeps its own
        ' callback field, so completions of different operations never share a handler.
        If (Me.GetAutopublishReportByApIDOperationCompleted Is Nothing) Then
            Me.GetAutopublishReportByApIDOperationCompleted = AddressOf Me.OnGetAutopublishReportByApIDOperationCompleted
        End If
        ' This returns before the server answers; the result reaches the caller only through
        ' GetAutopublishReportByApIDCompleted.
        Me.InvokeAsync("GetAutopublishReportByApID", New Object() {lAPID}, Me.GetAutopublishReportByApIDOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetAutopublishReportByApIDOperationCompleted(ByVal arg As Object)
        ' The check prevents raising an event with no subscribers.
        If (Not (Me.GetAutopublishReportByApIDCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are copied in that order into the
            ' operation-specific args.
            RaiseEvent GetAutopublishReportByApIDCompleted(Me, New GetAutopublishReportByApIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ResolveMachineException", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ResolveMachineException(ByVal mcStateId As Long) As Long
        ' mcStateId is sent as the only value, and the call blocks until the server replies.
        Dim results() As Object = Me.Invoke("ResolveMachineException", New Object() {mcStateId})
        ' CType unboxes the value into Long. Because Long is a value type, a Nothing in element
        ' zero would become 0 instead of raising, so a 0 result can't be told apart from a missing
        ' one.
        Return CType(results(0),Long)
    End Function
    
    Public Overloads Sub ResolveMachineExceptionAsync(ByVal mcStateId As Long)
        ' This overload supplies Nothing as the user state.
        Me.ResolveMachineExceptionAsync(mcStateId, Nothing)
    End Sub
    
    Public Overloads Sub ResolveMachineExceptionAsync(ByVal mcStateId As Long, ByVal userState As Object)
        If (Me.ResolveMachineExceptionOperationCompleted Is Nothing) Then
            Me.ResolveMachineExceptionOperationCompleted = AddressOf Me.OnResolveMachineExceptionOperationCompleted
        End If
        ' Reusing one userState object while an earlier call with it is still pending is not
        ' allowed by the base class, so concurrent calls need distinct state objects or Nothing.
        Me.InvokeAsync("ResolveMachineException", New Object() {mcStateId}, Me.ResolveMachineExceptionOperationCompleted, userState)
    End Sub
    
    Private Sub OnResolveMachineExceptionOperationCompleted(ByVal arg As Object)
        ' An unsubscribed event means the Long result of this call is discarded.
        If (Not (Me.ResolveMachineExceptionCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed Long result is left inside the Results array held by the event args.
            RaiseEvent ResolveMachineExceptionCompleted(Me, New ResolveMachineExceptionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/InsertResolution", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function InsertResolution(ByVal sourceId As Long, ByVal newId As Long, ByVal userId As Long, ByVal type As Long, ByVal desc As String, ByVal status As Integer) As Long
        ' The six values go in parameter order. For example, InsertResolution(5, 9, 2, 1, "text",
        ' 0) builds {5, 9, 2, 1, "text", 0}, and the base class pairs element n with parameter n.
        ' Swapping two Long arguments compiles fine but sends the values under the wrong element
        ' names.
        Dim results() As Object = Me.Invoke("InsertResolution", New Object() {sourceId, newId, userId, type, desc, status})
        ' The server's Long reply is unboxed from element zero; a Nothing there gives 0.
        Return CType(results(0),Long)
    End Function
    
    Public Overloads Sub InsertResolutionAsync(ByVal sourceId As Long, ByVal newId As Long, ByVal userId As Long, ByVal type As Long, ByVal desc As String, ByVal status As Integer)
        ' This forwards all six values unchanged and adds Nothing as the state.
        Me.InsertResolutionAsync(sourceId, newId, userId, type, desc, status, Nothing)
    End Sub
    
    Public Overloads Sub InsertResolutionAsync(ByVal sourceId As Long, ByVal newId As Long, ByVal userId As Long, ByVal type As Long, ByVal desc As String, ByVal status As Integer, ByVal userState As Object)
        ' The delegate is bound once per instance; later calls reuse it.
        If (Me.InsertResolutionOperationCompleted Is Nothing) Then
            Me.InsertResolutionOperationCompleted = AddressOf Me.OnInsertResolutionOperationCompleted
        End If
        ' The array must match the blocking method's parameter order exactly: sourceId, newId,
        ' userId, type, desc, status.
        Me.InvokeAsync("InsertResolution", New Object() {sourceId, newId, userId, type, desc, status}, Me.InsertResolutionOperationCompleted, userState)
    End Sub
    
    Private Sub OnInsertResolutionOperationCompleted(ByVal arg As Object)
        ' The handler does nothing unless InsertResolutionCompleted has at least one subscriber.
        If (Not (Me.InsertResolutionCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent InsertResolutionCompleted(Me, New InsertResolutionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/InsertMachineState", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function InsertMachineState(ByVal machineId As Long, ByVal machineStateId As Long, ByVal operatorId As Long, ByVal operationId As Long, ByVal datasetId As Long, ByVal stateChangeMessage As String, ByVal ssId As Long) As Long
        ' Seven values are sent. stateChangeMessage is the only string and sits sixth, before
        ' ssId; a Nothing string is passed on as Nothing.
        Dim results() As Object = Me.Invoke("InsertMachineState", New Object() {machineId, machineStateId, operatorId, operationId, datasetId, stateChangeMessage, ssId})
        ' The Long result is unboxed; an absent value would read as 0.
        Return CType(results(0),Long)
    End Function
    
    Public Overloads Sub InsertMachineStateAsync(ByVal machineId As Long, ByVal machineStateId As Long, ByVal operatorId As Long, ByVal operationId As Long, ByVal datasetId As Long, ByVal stateChangeMessage As String, ByVal ssId As Long)
        ' This appends Nothing as the user state and defers to the full overload.
        Me.InsertMachineStateAsync(machineId, machineStateId, operatorId, operationId, datasetId, stateChangeMessage, ssId, Nothing)
    End Sub
    
    Public Overloads Sub InsertMachineStateAsync(ByVal machineId As Long, ByVal machineStateId As Long, ByVal operatorId As Long, ByVal operationId As Long, ByVal datasetId As Long, ByVal stateChangeMessage As String, ByVal ssId As Long, ByVal userState As Object)
        If (Me.InsertMachineStateOperationCompleted Is Nothing) Then
            Me.InsertMachineStateOperationCompleted = AddressOf Me.OnInsertMachineStateOperationCompleted
        End If
        ' This uses the same seven-element array as the blocking call, so any change to the
        ' parameter list has to be made in both places.
        Me.InvokeAsync("InsertMachineState", New Object() {machineId, machineStateId, operatorId, operationId, datasetId, stateChangeMessage, ssId}, Me.InsertMachineStateOperationCompleted, userState)
    End Sub
    
    Private Sub OnInsertMachineStateOperationCompleted(ByVal arg As Object)
        ' Without a subscriber, the outcome of the insert is not reported anywhere.
        If (Not (Me.InsertMachineStateCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' UserState lets a handler match this completion to the InsertMachineStateAsync call
            ' that started it.
            RaiseEvent InsertMachineStateCompleted(Me, New InsertMachineStateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetSatelliteStationList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSatelliteStationList(ByVal userGroupID As Integer) As SatelliteStationSessionInformation()
        ' userGroupID is an Integer, so it is serialized as a 32-bit value, unlike the Long
        ' identifiers used by most other operations.
        Dim results() As Object = Me.Invoke("GetSatelliteStationList", New Object() {userGroupID})
        ' The returned element is cast to an array of SatelliteStationSessionInformation; a
        ' Nothing result stays Nothing.
        Return CType(results(0),SatelliteStationSessionInformation())
    End Function
    
    Public Overloads Sub GetSatelliteStationListAsync(ByVal userGroupID As Integer)
        ' This overload defaults the state to Nothing.
        Me.GetSatelliteStationListAsync(userGroupID, Nothing)
    End Sub
    
    Public Overloads Sub GetSatelliteStationListAsync(ByVal userGroupID As Integer, ByVal userState As Object)
        If (Me.GetSatelliteStationListOperationCompleted Is Nothing) Then
            Me.GetSatelliteStationListOperationCompleted = AddressOf Me.OnGetSatelliteStationListOperationCompleted
        End If
        ' This starts the background request and returns immediately.
        Me.InvokeAsync("GetSatelliteStationList", New Object() {userGroupID}, Me.GetSatelliteStationListOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetSatelliteStationListOperationCompleted(ByVal arg As Object)
        ' Completion is reported only to attached handlers.
        If (Not (Me.GetSatelliteStationListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetSatelliteStationListCompleted(Me, New GetSatelliteStationListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetCustomersListByJobID", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetCustomersListByJobID(ByVal lJobID As Long) As CustomerInformation()
        ' lJobID is the single value sent; the call blocks until the customer array or a fault
        ' comes back.
        Dim results() As Object = Me.Invoke("GetCustomersListByJobID", New Object() {lJobID})
        ' Element zero is cast to CustomerInformation(); callers should allow for Nothing.
        Return CType(results(0),CustomerInformation())
    End Function
    
    Public Overloads Sub GetCustomersListByJobIDAsync(ByVal lJobID As Long)
        ' This overload supplies Nothing as the state.
        Me.GetCustomersListByJobIDAsync(lJobID, Nothing)
    End Sub
    
    Public Overloads Sub GetCustomersListByJobIDAsync(ByVal lJobID As Long, ByVal userState As Object)
        If (Me.GetCustomersListByJobIDOperationCompleted Is Nothing) Then
            Me.GetCustomersListByJobIDOperationCompleted = AddressOf Me.OnGetCustomersListByJobIDOperationCompleted
        End If
        ' The result arrives later through GetCustomersListByJobIDCompleted.
        Me.InvokeAsync("GetCustomersListByJobID", New Object() {lJobID}, Me.GetCustomersListByJobIDOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetCustomersListByJobIDOperationCompleted(ByVal arg As Object)
        ' If no handler is attached, the list that was fetched is discarded.
        If (Not (Me.GetCustomersListByJobIDCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetCustomersListByJobIDCompleted(Me, New GetCustomersListByJobIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetWorkOrderForDataset", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetWorkOrderForDataset(ByVal iDatasetId As Long) As WorkOrderInformation
        ' Unlike the list operations, this one returns a single object rather than an array.
        Dim results() As Object = Me.Invoke("GetWorkOrderForDataset", New Object() {iDatasetId})
        ' This is a reference cast, so a missing work order comes back as Nothing rather than
        ' throwing.
        Return CType(results(0),WorkOrderInformation)
    End Function
    
    Public Overloads Sub GetWorkOrderForDatasetAsync(ByVal iDatasetId As Long)
        ' This forwards to the full overload with Nothing as the state.
        Me.GetWorkOrderForDatasetAsync(iDatasetId, Nothing)
    End Sub
    
    Public Overloads Sub GetWorkOrderForDatasetAsync(ByVal iDatasetId As Long, ByVal userState As Object)
        ' The callback is bound once and reused for every later call.
        If (Me.GetWorkOrderForDatasetOperationCompleted Is Nothing) Then
            Me.GetWorkOrderForDatasetOperationCompleted = AddressOf Me.OnGetWorkOrderForDatasetOperationCompleted
        End If
        Me.InvokeAsync("GetWorkOrderForDataset", New Object() {iDatasetId}, Me.GetWorkOrderForDatasetOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetWorkOrderForDatasetOperationCompleted(ByVal arg As Object)
        ' No subscriber means no notification.
        If (Not (Me.GetWorkOrderForDatasetCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetWorkOrderForDatasetCompleted(Me, New GetWorkOrderForDatasetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WorkOrderSubmitList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function WorkOrderSubmitList(ByVal iDatasetId As Long, ByVal l_wUserID As Long) As WorkOrderSubmitInformation()
        ' Two Long values are sent in the order iDatasetId, l_wUserID.
        Dim results() As Object = Me.Invoke("WorkOrderSubmitList", New Object() {iDatasetId, l_wUserID})
        ' The reply is read as an array of WorkOrderSubmitInformation.
        Return CType(results(0),WorkOrderSubmitInformation())
    End Function
    
    Public Overloads Sub WorkOrderSubmitListAsync(ByVal iDatasetId As Long, ByVal l_wUserID As Long)
        ' This overload passes Nothing for userState.
        Me.WorkOrderSubmitListAsync(iDatasetId, l_wUserID, Nothing)
    End Sub
    
    Public Overloads Sub WorkOrderSubmitListAsync(ByVal iDatasetId As Long, ByVal l_wUserID As Long, ByVal userState As Object)
        If (Me.WorkOrderSubmitListOperationCompleted Is Nothing) Then
            Me.WorkOrderSubmitListOperationCompleted = AddressOf Me.OnWorkOrderSubmitListOperationCompleted
        End If
        ' Both values keep the same positions as in the blocking call.
        Me.InvokeAsync("WorkOrderSubmitList", New Object() {iDatasetId, l_wUserID}, Me.WorkOrderSubmitListOperationCompleted, userState)
    End Sub
    
    Private Sub OnWorkOrderSubmitListOperationCompleted(ByVal arg As Object)
        ' Nothing is raised when the event has no handlers.
        If (Not (Me.WorkOrderSubmitListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent WorkOrderSubmitListCompleted(Me, New WorkOrderSubmitListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateSatelliteStationTime", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdateSatelliteStationTime(ByVal ssId As Long) As Long
        ' ssId is the only value sent.
        Dim results() As Object = Me.Invoke("UpdateSatelliteStationTime", New Object() {ssId})
        ' The Long reply is unboxed; a Nothing value would yield 0.
        Return CType(results(0),Long)
    End Function
    
    Public Overloads Sub UpdateSatelliteStationTimeAsync(ByVal ssId As Long)
        ' This adds Nothing as the state.
        Me.UpdateSatelliteStationTimeAsync(ssId, Nothing)
    End Sub
    
    Public Overloads Sub UpdateSatelliteStationTimeAsync(ByVal ssId As Long, ByVal userState As Object)
        If (Me.UpdateSatelliteStationTimeOperationCompleted Is Nothing) Then
            Me.UpdateSatelliteStationTimeOperationCompleted = AddressOf Me.OnUpdateSatelliteStationTimeOperationCompleted
        End If
        ' This starts the update in the background; the reply comes back through
        ' UpdateSatelliteStationTimeCompleted.
        Me.InvokeAsync("UpdateSatelliteStationTime", New Object() {ssId}, Me.UpdateSatelliteStationTimeOperationCompleted, userState)
    End Sub
    
    Private Sub OnUpdateSatelliteStationTimeOperationCompleted(ByVal arg As Object)
        ' A completed update is reported only to subscribers.
        If (Not (Me.UpdateSatelliteStationTimeCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent UpdateSatelliteStationTimeCompleted(Me, New UpdateSatelliteStationTimeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CreateBatchIdAndWorkOrder", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CreateBatchIdAndWorkOrder(ByVal strJobNum As String, ByVal iMachineStateID As Integer, ByVal lDataSetID As Long, ByVal fileName As String) As Long
        ' The values mix types: strJobNum and fileName are strings, iMachineStateID is an Integer
        ' and lDataSetID is a Long. Each is serialized under the schema type of its parameter, so
        ' changing Integer to Long here alters the request.
        Dim results() As Object = Me.Invoke("CreateBatchIdAndWorkOrder", New Object() {strJobNum, iMachineStateID, lDataSetID, fileName})
        ' The Long result is unboxed from element zero; Nothing becomes 0.
        Return CType(results(0),Long)
    End Function
    
    Public Overloads Sub CreateBatchIdAndWorkOrderAsync(ByVal strJobNum As String, ByVal iMachineStateID As Integer, ByVal lDataSetID As Long, ByVal fileName As String)
        ' This forwards the four values with Nothing as the state.
        Me.CreateBatchIdAndWorkOrderAsync(strJobNum, iMachineStateID, lDataSetID, fileName, Nothing)
    End Sub
    
    Public Overloads Sub CreateBatchIdAndWorkOrderAsync(ByVal strJobNum As String, ByVal iMachineStateID As Integer, ByVal lDataSetID As Long, ByVal fileName As String, ByVal userState As Object)
        If (Me.CreateBatchIdAndWorkOrderOperationCompleted Is Nothing) Then
            Me.CreateBatchIdAndWorkOrderOperationCompleted = AddressOf Me.OnCreateBatchIdAndWorkOrderOperationCompleted
        End If
        ' The array order must stay strJobNum, iMachineStateID, lDataSetID, fileName to match the
        ' parameters.
        Me.InvokeAsync("CreateBatchIdAndWorkOrder", New Object() {strJobNum, iMachineStateID, lDataSetID, fileName}, Me.CreateBatchIdAndWorkOrderOperationCompleted, userState)
    End Sub
    
    Private Sub OnCreateBatchIdAndWorkOrderOperationCompleted(ByVal arg As Object)
        ' The handler is skipped when no one listens.
        If (Not (Me.CreateBatchIdAndWorkOrderCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent CreateBatchIdAndWorkOrderCompleted(Me, New CreateBatchIdAndWorkOrderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/VerifyBatchByJobIDMcStateIdDataSetID", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function VerifyBatchByJobIDMcStateIdDataSetID(ByVal lJobID As Integer, ByVal lMcStateID As Integer, ByVal lDataSetID As Long) As Boolean
        ' The two identifiers are Integers while lDataSetID is a Long, so each is serialized with
        ' its own width.
        Dim results() As Object = Me.Invoke("VerifyBatchByJobIDMcStateIdDataSetID", New Object() {lJobID, lMcStateID, lDataSetID})
        ' CType to Boolean unboxes the reply. A Nothing value would become False, so a missing
        ' answer reads the same as a negative one.
        Return CType(results(0), Boolean)
    End Function

    Public Overloads Sub VerifyBatchByJobIDMcStateIdDataSetIDAsync(ByVal lJobID As Integer, ByVal lMcStateID As Integer, ByVal lDataSetID As Long)
        ' This defaults the state to Nothing.
        Me.VerifyBatchByJobIDMcStateIdDataSetIDAsync(lJobID, lMcStateID, lDataSetID, Nothing)
    End Sub

    Public Overloads Sub VerifyBatchByJobIDMcStateIdDataSetIDAsync(ByVal lJobID As Integer, ByVal lMcStateID As Integer, ByVal lDataSetID As Long, ByVal userState As Object)
        If (Me.VerifyBatchByJobIDMcStateIdDataSetIDOperationCompleted Is Nothing) Then
            Me.VerifyBatchByJobIDMcStateIdDataSetIDOperationCompleted = AddressOf Me.OnVerifyBatchByJobIDMcStateIdDataSetIDOperationCompleted
        End If
        ' This starts the check in the background and returns at once.
        Me.InvokeAsync("VerifyBatchByJobIDMcStateIdDataSetID", New Object() {lJobID, lMcStateID, lDataSetID}, Me.VerifyBatchByJobIDMcStateIdDataSetIDOperationCompleted, userState)
    End Sub

    Private Sub OnVerifyBatchByJobIDMcStateIdDataSetIDOperationCompleted(ByVal arg As Object)
        ' Results are delivered only when a handler is attached.
        If (Not (Me.VerifyBatchByJobIDMcStateIdDataSetIDCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent VerifyBatchByJobIDMcStateIdDataSetIDCompleted(Me, New VerifyBatchByJobIDMcStateIdDataSetIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/VerifyBatchNameByDataSetID", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function VerifyBatchNameByDataSetID(ByVal strBatchName As String, ByVal lDataSetID As Long) As Boolean
        ' strBatchName is sent first and lDataSetID second; a Nothing name is passed on as
        ' Nothing.
        Dim results() As Object = Me.Invoke("VerifyBatchNameByDataSetID", New Object() {strBatchName, lDataSetID})
        ' The Boolean is unboxed; an absent value gives False.
        Return CType(results(0), Boolean)
    End Function

    Public Overloads Sub VerifyBatchNameByDataSetIDAsync(ByVal strBatchName As String, ByVal lDataSetID As Long)
        ' This overload supplies Nothing as the state.
        Me.VerifyBatchNameByDataSetIDAsync(strBatchName, lDataSetID, Nothing)
    End Sub

    Public Overloads Sub VerifyBatchNameByDataSetIDAsync(ByVal strBatchName As String, ByVal lDataSetID As Long, ByVal userState As Object)
        If (Me.VerifyBatchNameByDataSetIDOperationCompleted Is Nothing) Then
            Me.VerifyBatchNameByDataSetIDOperationCompleted = AddressOf Me.OnVerifyBatchNameByDataSetIDOperationCompleted
        End If
        ' The call runs in the background; the answer arrives through
        ' VerifyBatchNameByDataSetIDCompleted.
        Me.InvokeAsync("VerifyBatchNameByDataSetID", New Object() {strBatchName, lDataSetID}, Me.VerifyBatchNameByDataSetIDOperationCompleted, userState)
    End Sub

    Private Sub OnVerifyBatchNameByDataSetIDOperationCompleted(ByVal arg As Object)
        ' Without a subscriber, the result of the check is lost.
        If (Not (Me.VerifyBatchNameByDataSetIDCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The Boolean result stays inside the Results array passed to the args.
            RaiseEvent VerifyBatchNameByDataSetIDCompleted(Me, New VerifyBatchNameByDataSetIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

End Class
