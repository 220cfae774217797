' Calls a remote SOAP service, exposing each of its thirteen operations as one blocking function
' and two asynchronous overloads. A blocking function packs its arguments into an object array in
' parameter order. It passes that array, with its own method name, to the inherited Invoke and
' converts the first element of the returned array to its declared type. The asynchronous overload
' that takes user state creates its completion callback on first use, starts InvokeAsync, and
' relies on that callback to raise the matching Completed event when a handler is attached. The
' shorter overload forwards Nothing as the state.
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
    ''' The first argument is the SOAPAction header value, and the two namespaces qualify the
    ''' request and response wrapper elements. With Literal use and the Wrapped style, the body is
    ''' one element named after the operation, and its children take the parameter names. Renaming
    ''' strJobName or userGroupId therefore changes the XML the service receives.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetJobIDByJobName", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetJobIDByJobName(ByVal strJobName As String, ByVal userGroupId As Integer) As Integer
        ' Invoke looks this method up by the name string to read its attribute and parameter
        ' metadata, so the string must stay identical to the function name. Server faults surface
        ' as a thrown SoapException and transport failures as a WebException, both raised here to
        ' the caller.
        Dim results() As Object = Me.Invoke("GetJobIDByJobName", New Object() {strJobName, userGroupId})
        ' results(0) holds the deserialized return value. If it is Nothing, CType to Integer
        ' yields 0, so a caller receives 0 rather than an exception.
        Return CType(results(0),Integer)
    End Function
    
    ''' <summary>
    ''' Passes Nothing as user state, so a Completed handler sees a null UserState for requests
    ''' started this way.
    ''' </summary>
    Public Overloads Sub GetJobIDByJobNameAsync(ByVal strJobName As String, ByVal userGroupId As Integer)
        Me.GetJobIDByJobNameAsync(strJobName, userGroupId, Nothing)
    End Sub
    
    ''' <summary>
    ''' InvokeAsync returns at once and the outcome arrives later through the callback. userState is
    ''' carried through unchanged to the event args, so a caller with several requests in flight can
    ''' tell which one finished.
    ''' </summary>
    Public Overloads Sub GetJobIDByJobNameAsync(ByVal strJobName As String, ByVal userGroupId As Integer, ByVal userState As Object)
        ' The callback delegate is created only on the first asynchronous call and then kept in
        ' the field, so every later call reuses the same instance.
        If (Me.GetJobIDByJobNameOperationCompleted Is Nothing) Then
            Me.GetJobIDByJobNameOperationCompleted = AddressOf Me.OnGetJobIDByJobNameOperationCompleted
        End If
        ' The argument array matches the blocking version exactly. InvokeAsync captures the
        ' caller's synchronization context, so on a UI thread the callback, and therefore the
        ' event, run back on that thread.
        Me.InvokeAsync("GetJobIDByJobName", New Object() {strJobName, userGroupId}, Me.GetJobIDByJobNameOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Called by the base class once per request, whether it completed, failed or was cancelled;
    ''' arg is the InvokeCompletedEventArgs it built.
    ''' </summary>
    Private Sub OnGetJobIDByJobNameOperationCompleted(ByVal arg As Object)
        ' When nothing has subscribed, the outcome, including any error, is dropped without an
        ' exception. This check also skips building the args object that RaiseEvent would not use.
        If (Not (Me.GetJobIDByJobNameCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' An exception from the remote call is not thrown here; it travels in Error, alongside
            ' Cancelled, for the handler to inspect before reading Results.
            RaiseEvent GetJobIDByJobNameCompleted(Me, New GetJobIDByJobNameCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Both Long parameters are serialized as xs:long. Changing either to Integer would change the
    ''' schema type on the wire even if the values still fit.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateTracefieldsBatchID", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdateTracefieldsBatchID(ByVal strHeaderIDs As String, ByVal iBatchId As Long, ByVal lWebUserID As Long) As String
        ' strHeaderIDs travels as a single string. Whatever list format it holds is passed through
        ' as is, because this method neither splits nor checks it.
        Dim results() As Object = Me.Invoke("UpdateTracefieldsBatchID", New Object() {strHeaderIDs, iBatchId, lWebUserID})
        ' A String result stays Nothing when the service sends no value. Callers reading the
        ' returned text must allow for that, since no default string is substituted.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Short form with no user state; it delegates to the overload below.
    ''' </summary>
    Public Overloads Sub UpdateTracefieldsBatchIDAsync(ByVal strHeaderIDs As String, ByVal iBatchId As Long, ByVal lWebUserID As Long)
        Me.UpdateTracefieldsBatchIDAsync(strHeaderIDs, iBatchId, lWebUserID, Nothing)
    End Sub
    
    ''' <summary>
    ''' The three values are placed in the array in the same order as in the blocking call, so the
    ''' serializer's parameter metadata lines up.
    ''' </summary>
    Public Overloads Sub UpdateTracefieldsBatchIDAsync(ByVal strHeaderIDs As String, ByVal iBatchId As Long, ByVal lWebUserID As Long, ByVal userState As Object)
        ' The check-then-assign is not synchronized. Two threads starting the first request
        ' together could each assign a delegate, and both delegates point at the same handler.
        If (Me.UpdateTracefieldsBatchIDOperationCompleted Is Nothing) Then
            Me.UpdateTracefieldsBatchIDOperationCompleted = AddressOf Me.OnUpdateTracefieldsBatchIDOperationCompleted
        End If
        ' A second call before the first finishes starts an independent request. Both share one
        ' callback and raise the same event, so only userState tells them apart.
        Me.InvokeAsync("UpdateTracefieldsBatchID", New Object() {strHeaderIDs, iBatchId, lWebUserID}, Me.UpdateTracefieldsBatchIDOperationCompleted, userState)
    End Sub
    
    Private Sub OnUpdateTracefieldsBatchIDOperationCompleted(ByVal arg As Object)
        ' RaiseEvent alone would already do nothing without handlers. The guard matters only
        ' because it avoids the cast and the args construction.
        If (Not (Me.UpdateTracefieldsBatchIDCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent UpdateTracefieldsBatchIDCompleted(Me, New UpdateTracefieldsBatchIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The return type is an array whose elements the XML serializer builds from the response.
    ''' BatchInformation's public members must therefore line up with the element names the service
    ''' sends.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetBatchNameByDataSetID", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetBatchNameByDataSetID(ByVal lDataSetID As Long) As BatchInformation()
        ' lDataSetID is boxed into the array as a Long and appears in the request as an element of
        ' the same name.
        Dim results() As Object = Me.Invoke("GetBatchNameByDataSetID", New Object() {lDataSetID})
        ' When the response has no array element the result is Nothing, not an empty array. A
        ' caller that loops over it must check for Nothing first.
        Return CType(results(0),BatchInformation())
    End Function
    
    Public Overloads Sub GetBatchNameByDataSetIDAsync(ByVal lDataSetID As Long)
        Me.GetBatchNameByDataSetIDAsync(lDataSetID, Nothing)
    End Sub
    
    ''' <summary>
    ''' The completion event for this operation carries the BatchInformation array in its args
    ''' object once the request ends.
    ''' </summary>
    Public Overloads Sub GetBatchNameByDataSetIDAsync(ByVal lDataSetID As Long, ByVal userState As Object)
        If (Me.GetBatchNameByDataSetIDOperationCompleted Is Nothing) Then
            Me.GetBatchNameByDataSetIDOperationCompleted = AddressOf Me.OnGetBatchNameByDataSetIDOperationCompleted
        End If
        ' A single-element argument array still needs the braces, because InvokeAsync always takes
        ' an object array of parameters.
        Me.InvokeAsync("GetBatchNameByDataSetID", New Object() {lDataSetID}, Me.GetBatchNameByDataSetIDOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetBatchNameByDataSetIDOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetBatchNameByDataSetIDCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results is the same object array that Invoke would return; the event args class
            ' receives it whole.
            RaiseEvent GetBatchNameByDataSetIDCompleted(Me, New GetBatchNameByDataSetIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' This operation takes a Long dataset ID but returns an Integer, so the two ID kinds use
    ''' different widths on the wire.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetBatchIDByName", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetBatchIDByName(ByVal batchName As String, ByVal lDataSetID As Long) As Integer
        ' The array is ordered batchName then lDataSetID to match the signature. Invoke pairs
        ' array slots with the parameter metadata by position, so a swapped order would not fit
        ' the declared types.
        Dim results() As Object = Me.Invoke("GetBatchIDByName", New Object() {batchName, lDataSetID})
        ' A missing value again converts to 0 here.
        Return CType(results(0),Integer)
    End Function
    
    Public Overloads Sub GetBatchIDByNameAsync(ByVal batchName As String, ByVal lDataSetID As Long)
        Me.GetBatchIDByNameAsync(batchName, lDataSetID, Nothing)
    End Sub
    
    ''' <summary>
    ''' Same pattern as the other operations; only the operation name string and the argument array
    ''' differ.
    ''' </summary>
    Public Overloads Sub GetBatchIDByNameAsync(ByVal batchName As String, ByVal lDataSetID As Long, ByVal userState As Object)
        If (Me.GetBatchIDByNameOperationCompleted Is Nothing) Then
            Me.GetBatchIDByNameOperationCompleted = AddressOf Me.OnGetBatchIDByNameOperationCompleted
        End If
        ' The operation name passed here must match the blocking function's name for InvokeAsync
        ' to find its SOAP metadata.
        Me.InvokeAsync("GetBatchIDByName", New Object() {batchName, lDataSetID}, Me.GetBatchIDByNameOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetBatchIDByNameOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetBatchIDByNameCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetBatchIDByNameCompleted(Me, New GetBatchIDByNameCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' l_wUserID is used as written; the element in the request is named exactly l_wUserID.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetWorkOrderSubmitForDataset", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetWorkOrderSubmitForDataset(ByVal iDatasetId As Long, ByVal l_wUserID As Long) As WorkOrderSubmitInformation()
        ' Two Long values are sent: the dataset ID first, then the user ID.
        Dim results() As Object = Me.Invoke("GetWorkOrderSubmitForDataset", New Object() {iDatasetId, l_wUserID})
        ' The cast succeeds only because the serializer already produced a
        ' WorkOrderSubmitInformation array for results(0). A mismatched return type in this
        ' signature would fail at deserialization rather than at this line.
        Return CType(results(0),WorkOrderSubmitInformation())
    End Function
    
    Public Overloads Sub GetWorkOrderSubmitForDatasetAsync(ByVal iDatasetId As Long, ByVal l_wUserID As Long)
        Me.GetWorkOrderSubmitForDatasetAsync(iDatasetId, l_wUserID, Nothing)
    End Sub
    
    ''' <summary>
    ''' The state object is not inspected here; it only rides along to the completion event.
    ''' </summary>
    Public Overloads Sub GetWorkOrderSubmitForDatasetAsync(ByVal iDatasetId As Long, ByVal l_wUserID As Long, ByVal userState As Object)
        If (Me.GetWorkOrderSubmitForDatasetOperationCompleted Is Nothing) Then
            Me.GetWorkOrderSubmitForDatasetOperationCompleted = AddressOf Me.OnGetWorkOrderSubmitForDatasetOperationCompleted
        End If
        Me.InvokeAsync("GetWorkOrderSubmitForDataset", New Object() {iDatasetId, l_wUserID}, Me.GetWorkOrderSubmitForDatasetOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetWorkOrderSubmitForDatasetOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetWorkOrderSubmitForDatasetCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetWorkOrderSubmitForDatasetCompleted(Me, New GetWorkOrderSubmitForDatasetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The result is a String, not a Boolean. Any meaning of the returned text is decided by the
    ''' service and the caller, not by this method.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/IsSatelliteAlreadyRunning", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function IsSatelliteAlreadyRunning(ByVal dataSetId As Long) As String
        ' Invoke blocks the calling thread until the service answers or the request times out. A
        ' UI caller wanting to stay responsive should use the Async overloads instead.
        Dim results() As Object = Me.Invoke("IsSatelliteAlreadyRunning", New Object() {dataSetId})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub IsSatelliteAlreadyRunningAsync(ByVal dataSetId As Long)
        Me.IsSatelliteAlreadyRunningAsync(dataSetId, Nothing)
    End Sub
    
    ''' <summary>
    ''' Starting this check asynchronously lets the caller continue. The answer is only known once
    ''' IsSatelliteAlreadyRunningCompleted fires.
    ''' </summary>
    Public Overloads Sub IsSatelliteAlreadyRunningAsync(ByVal dataSetId As Long, ByVal userState As Object)
        If (Me.IsSatelliteAlreadyRunningOperationCompleted Is Nothing) Then
            Me.IsSatelliteAlreadyRunningOperationCompleted = AddressOf Me.OnIsSatelliteAlreadyRunningOperationCompleted
        End If
        Me.InvokeAsync("IsSatelliteAlreadyRunning", New Object() {dataSetId}, Me.IsSatelliteAlreadyRunningOperationCompleted, userState)
    End Sub
    
    Private Sub OnIsSatelliteAlreadyRunningOperationCompleted(ByVal arg As Object)
        If (Not (Me.IsSatelliteAlreadyRunningCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent IsSatelliteAlreadyRunningCompleted(Me, New IsSatelliteAlreadyRunningCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' XML element names are case-sensitive, so the capitalized parameter name JobID is what the
    ''' service sees.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetJobHistory", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetJobHistory(ByVal JobID As Long) As JobDBExptInformation()
        ' The single JobID argument goes into a one-element array.
        Dim results() As Object = Me.Invoke("GetJobHistory", New Object() {JobID})
        ' The deserialized array of JobDBExptInformation is returned as is, with no sorting or
        ' filtering applied here.
        Return CType(results(0),JobDBExptInformation())
    End Function
    
    Public Overloads Sub GetJobHistoryAsync(ByVal JobID As Long)
        Me.GetJobHistoryAsync(JobID, Nothing)
    End Sub
    
    Public Overloads Sub GetJobHistoryAsync(ByVal JobID As Long, ByVal userState As Object)
        ' Each operation has its own callback field, so the completion of one operation never
        ' raises another operation's event.
        If (Me.GetJobHistoryOperationCompleted Is Nothing) Then
            Me.GetJobHistoryOperationCompleted = AddressOf Me.OnGetJobHistoryOperationCompleted
        End If
        Me.InvokeAsync("GetJobHistory", New Object() {JobID}, Me.GetJobHistoryOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetJobHistoryOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetJobHistoryCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetJobHistoryCompleted(Me, New GetJobHistoryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The partNumID Long is sent as xs:long; the response is an array of HLCStatisticsInformation
    ''' records.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetSummaryStatistics", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSummaryStatistics(ByVal partNumID As Long) As HLCStatisticsInformation()
        Dim results() As Object = Me.Invoke("GetSummaryStatistics", New Object() {partNumID})
        Return CType(results(0),HLCStatisticsInformation())
    End Function
    
    Public Overloads Sub GetSummaryStatisticsAsync(ByVal partNumID As Long)
        Me.GetSummaryStatisticsAsync(partNumID, Nothing)
    End Sub
    
    ''' <summary>
    ''' The signature mirrors the blocking form with userState appended as the last parameter.
    ''' </summary>
    Public Overloads Sub GetSummaryStatisticsAsync(ByVal partNumID As Long, ByVal userState As Object)
        If (Me.GetSummaryStatisticsOperationCompleted Is Nothing) Then
            Me.GetSummaryStatisticsOperationCompleted = AddressOf Me.OnGetSummaryStatisticsOperationCompleted
        End If
        Me.InvokeAsync("GetSummaryStatistics", New Object() {partNumID}, Me.GetSummaryStatisticsOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetSummaryStatisticsOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetSummaryStatisticsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetSummaryStatisticsCompleted(Me, New GetSummaryStatisticsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Nine parameters mix String, Long and Integer. Each one's .NET type fixes its XML schema
    ''' type, so status and iAccessLevel go as xs:int while userID, numSessions and reportType go as
    ''' xs:long.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/InsertSummaryDashboardSetup", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function InsertSummaryDashboardSetup(ByVal ssdName As String, ByVal ssdTitle As String, ByVal ssdDesc As String, ByVal apIds As String, ByVal userID As Long, ByVal status As Integer, ByVal numSessions As Long, ByVal reportType As Long, ByVal iAccessLevel As Integer) As String
        ' Adding or removing a parameter means changing the signature, this array and the two
        ' Async overloads together, keeping every position aligned.
        Dim results() As Object = Me.Invoke("InsertSummaryDashboardSetup", New Object() {ssdName, ssdTitle, ssdDesc, apIds, userID, status, numSessions, reportType, iAccessLevel})
        ' Whatever text the service returns for the insert is passed back unchanged.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Forwards all nine values plus Nothing to the overload below.
    ''' </summary>
    Public Overloads Sub InsertSummaryDashboardSetupAsync(ByVal ssdName As String, ByVal ssdTitle As String, ByVal ssdDesc As String, ByVal apIds As String, ByVal userID As Long, ByVal status As Integer, ByVal numSessions As Long, ByVal reportType As Long, ByVal iAccessLevel As Integer)
        Me.InsertSummaryDashboardSetupAsync(ssdName, ssdTitle, ssdDesc, apIds, userID, status, numSessions, reportType, iAccessLevel, Nothing)
    End Sub
    
    ''' <summary>
    ''' The argument list here must stay the same as the blocking function's, with userState added
    ''' only at the end.
    ''' </summary>
    Public Overloads Sub InsertSummaryDashboardSetupAsync(ByVal ssdName As String, ByVal ssdTitle As String, ByVal ssdDesc As String, ByVal apIds As String, ByVal userID As Long, ByVal status As Integer, ByVal numSessions As Long, ByVal reportType As Long, ByVal iAccessLevel As Integer, ByVal userState As Object)
        If (Me.InsertSummaryDashboardSetupOperationCompleted Is Nothing) Then
            Me.InsertSummaryDashboardSetupOperationCompleted = AddressOf Me.OnInsertSummaryDashboardSetupOperationCompleted
        End If
        ' The array repeats the nine values in signature order, exactly as in the blocking call.
        Me.InvokeAsync("InsertSummaryDashboardSetup", New Object() {ssdName, ssdTitle, ssdDesc, apIds, userID, status, numSessions, reportType, iAccessLevel}, Me.InsertSummaryDashboardSetupOperationCompleted, userState)
    End Sub
    
    Private Sub OnInsertSummaryDashboardSetupOperationCompleted(ByVal arg As Object)
        If (Not (Me.InsertSummaryDashboardSetupCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent InsertSummaryDashboardSetupCompleted(Me, New InsertSummaryDashboardSetupCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Takes ssdId first, followed by the same nine values as the insert operation in the same
    ''' order and with the same names and types.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateSummaryDashboardSetup", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdateSummaryDashboardSetup(ByVal ssdId As Long, ByVal ssdName As String, ByVal ssdTitle As String, ByVal ssdDesc As String, ByVal apIds As String, ByVal userID As Long, ByVal status As Integer, ByVal numSessions As Long, ByVal reportType As Long, ByVal iAccessLevel As Integer) As String
        ' ssdId occupies slot 0, so every other value sits one position later than in the insert
        ' call.
        Dim results() As Object = Me.Invoke("UpdateSummaryDashboardSetup", New Object() {ssdId, ssdName, ssdTitle, ssdDesc, apIds, userID, status, numSessions, reportType, iAccessLevel})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub UpdateSummaryDashboardSetupAsync(ByVal ssdId As Long, ByVal ssdName As String, ByVal ssdTitle As String, ByVal ssdDesc As String, ByVal apIds As String, ByVal userID As Long, ByVal status As Integer, ByVal numSessions As Long, ByVal reportType As Long, ByVal iAccessLevel As Integer)
        Me.UpdateSummaryDashboardSetupAsync(ssdId, ssdName, ssdTitle, ssdDesc, apIds, userID, status, numSessions, reportType, iAccessLevel, Nothing)
    End Sub
    
    ''' <summary>
    ''' Eleven parameters: ssdId, the nine fields and userState.
    ''' </summary>
    Public Overloads Sub UpdateSummaryDashboardSetupAsync(ByVal ssdId As Long, ByVal ssdName As String, ByVal ssdTitle As String, ByVal ssdDesc As String, ByVal apIds As String, ByVal userID As Long, ByVal status As Integer, ByVal numSessions As Long, ByVal reportType As Long, ByVal iAccessLevel As Integer, ByVal userState As Object)
        If (Me.UpdateSummaryDashboardSetupOperationCompleted Is Nothing) Then
            Me.UpdateSummaryDashboardSetupOperationCompleted = AddressOf Me.OnUpdateSummaryDashboardSetupOperationCompleted
        End If
        ' The ten-value array must match the blocking version so both paths send the same request.
        Me.InvokeAsync("UpdateSummaryDashboardSetup", New Object() {ssdId, ssdName, ssdTitle, ssdDesc, apIds, userID, status, numSessions, reportType, iAccessLevel}, Me.UpdateSummaryDashboardSetupOperationCompleted, userState)
    End Sub
    
    Private Sub OnUpdateSummaryDashboardSetupOperationCompleted(ByVal arg As Object)
        If (Not (Me.UpdateSummaryDashboardSetupCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent UpdateSummaryDashboardSetupCompleted(Me, New UpdateSummaryDashboardSetupCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The return type name HLCLevelOneInformaion is used as spelled, and the response is
    ''' deserialized into an array of it.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetSummaryDashboardSetupList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSummaryDashboardSetupList(ByVal wUserID As Long) As HLCLevelOneInformaion()
        Dim results() As Object = Me.Invoke("GetSummaryDashboardSetupList", New Object() {wUserID})
        ' The result is Nothing when the response carries no array element.
        Return CType(results(0),HLCLevelOneInformaion())
    End Function
    
    Public Overloads Sub GetSummaryDashboardSetupListAsync(ByVal wUserID As Long)
        Me.GetSummaryDashboardSetupListAsync(wUserID, Nothing)
    End Sub
    
    Public Overloads Sub GetSummaryDashboardSetupListAsync(ByVal wUserID As Long, ByVal userState As Object)
        If (Me.GetSummaryDashboardSetupListOperationCompleted Is Nothing) Then
            Me.GetSummaryDashboardSetupListOperationCompleted = AddressOf Me.OnGetSummaryDashboardSetupListOperationCompleted
        End If
        Me.InvokeAsync("GetSummaryDashboardSetupList", New Object() {wUserID}, Me.GetSummaryDashboardSetupListOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetSummaryDashboardSetupListOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetSummaryDashboardSetupListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetSummaryDashboardSetupListCompleted(Me, New GetSummaryDashboardSetupListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' A complex object is sent as a nested element whose children come from its public members.
    ''' strXml is a plain string and is escaped by the serializer rather than inserted as markup.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetSummaryStatsReportXml", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSummaryStatsReportXml(ByVal summStats As HLCLevelOneInformaion, ByVal strXml As String) As String
        ' summStats goes into slot 0 and strXml into slot 1, matching the parameter order.
        Dim results() As Object = Me.Invoke("GetSummaryStatsReportXml", New Object() {summStats, strXml})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub GetSummaryStatsReportXmlAsync(ByVal summStats As HLCLevelOneInformaion, ByVal strXml As String)
        Me.GetSummaryStatsReportXmlAsync(summStats, strXml, Nothing)
    End Sub
    
    ''' <summary>
    ''' The passed summStats instance is referenced by the argument array until the request is
    ''' serialized, so changing it from another thread meanwhile could alter what is sent.
    ''' </summary>
    Public Overloads Sub GetSummaryStatsReportXmlAsync(ByVal summStats As HLCLevelOneInformaion, ByVal strXml As String, ByVal userState As Object)
        If (Me.GetSummaryStatsReportXmlOperationCompleted Is Nothing) Then
            Me.GetSummaryStatsReportXmlOperationCompleted = AddressOf Me.OnGetSummaryStatsReportXmlOperationCompleted
        End If
        Me.InvokeAsync("GetSummaryStatsReportXml", New Object() {summStats, strXml}, Me.GetSummaryStatsReportXmlOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetSummaryStatsReportXmlOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetSummaryStatsReportXmlCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetSummaryStatsReportXmlCompleted(Me, New GetSummaryStatsReportXmlCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Both Date parameters are written as xs:dateTime. Nothing here checks that dtStartDate comes
    ''' before dtEndDate.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetMachineUtilizationXml", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetMachineUtilizationXml(ByVal strXml As String, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal iDeviceId As Long, ByVal iUserId As Long, ByVal iGroupId As Long) As String
        ' Six values are passed in signature order: strXml, the two dates, then the three Long
        ' IDs.
        Dim results() As Object = Me.Invoke("GetMachineUtilizationXml", New Object() {strXml, dtStartDate, dtEndDate, iDeviceId, iUserId, iGroupId})
        ' The returned XML text is handed back as a plain string without parsing.
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub GetMachineUtilizationXmlAsync(ByVal strXml As String, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal iDeviceId As Long, ByVal iUserId As Long, ByVal iGroupId As Long)
        Me.GetMachineUtilizationXmlAsync(strXml, dtStartDate, dtEndDate, iDeviceId, iUserId, iGroupId, Nothing)
    End Sub
    
    ''' <summary>
    ''' Same six arguments with userState appended as the seventh.
    ''' </summary>
    Public Overloads Sub GetMachineUtilizationXmlAsync(ByVal strXml As String, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal iDeviceId As Long, ByVal iUserId As Long, ByVal iGroupId As Long, ByVal userState As Object)
        If (Me.GetMachineUtilizationXmlOperationCompleted Is Nothing) Then
            Me.GetMachineUtilizationXmlOperationCompleted = AddressOf Me.OnGetMachineUtilizationXmlOperationCompleted
        End If
        ' The dates are serialized when the request is built, not at this call. They are value
        ' types, though, so later changes by the caller cannot affect them.
        Me.InvokeAsync("GetMachineUtilizationXml", New Object() {strXml, dtStartDate, dtEndDate, iDeviceId, iUserId, iGroupId}, Me.GetMachineUtilizationXmlOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetMachineUtilizationXmlOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetMachineUtilizationXmlCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Like every other completion path, this one raises only its own event,
            ' GetMachineUtilizationXmlCompleted, with the sender set to this client instance.
            RaiseEvent GetMachineUtilizationXmlCompleted(Me, New GetMachineUtilizationXmlCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
