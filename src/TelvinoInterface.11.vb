' Adds SOAP web-service operations to the TelvinoInterface client proxy, each offered as a
' blocking function plus two asynchronous overloads. A blocking call packs its arguments into an
' object array, passes the array and the operation name to the base Invoke, and casts the first
' element of the returned array to the declared type. An asynchronous call caches a callback
' delegate in a per-operation field on first use and starts InvokeAsync with it. When the reply
' arrives, the private handler repackages the framework's completion data into an event specific
' to that operation. The shorter async overload only forwards Nothing as user state, so both
' overloads share one path.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class TelvinoInterface
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Document/literal wrapped binding. The first argument is sent as the SOAPAction header. The
    ''' arguments become child elements of a wrapper element named after the operation in the
    ''' request namespace, and the reply is read from the response namespace. Changing any of these
    ''' values changes the wire format, which must still match the service.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AddSummaryReportType", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function AddSummaryReportType(ByVal typeInfo As SummaryReportTypeInformation) As String
        ' Invoke finds this method's SOAP metadata by the string name, so the string must equal
        ' the method's own name. It blocks until the reply arrives, and a SOAP fault surfaces as
        ' an exception rather than as a return value.
        Dim results() As Object = Me.Invoke("AddSummaryReportType", New Object() {typeInfo})
        ' The return value is element 0 of the results array. If the reply carries no value, the
        ' String result is Nothing.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Passes Nothing as user state, so the completed event cannot tell overlapping calls apart.
    ''' Use the other overload when several calls may be in flight at once.
    ''' </summary>
    Public Overloads Sub AddSummaryReportTypeAsync(ByVal typeInfo As SummaryReportTypeInformation)
        Me.AddSummaryReportTypeAsync(typeInfo, Nothing)
    End Sub
    
    Public Overloads Sub AddSummaryReportTypeAsync(ByVal typeInfo As SummaryReportTypeInformation, ByVal userState As Object)
        ' The delegate is created on the first async call and kept in the field, so later calls
        ' reuse the same callback instead of allocating a new one each time.
        If (Me.AddSummaryReportTypeOperationCompleted Is Nothing) Then
            Me.AddSummaryReportTypeOperationCompleted = AddressOf Me.OnAddSummaryReportTypeOperationCompleted
        End If
        ' Returns at once. The reply is delivered later to the cached callback, on the
        ' synchronization context that was current when this call started, such as a forms UI
        ' thread. userState travels unchanged to the completed event and is the key that
        ' CancelAsync takes to cancel this particular call.
        Me.InvokeAsync("AddSummaryReportType", New Object() {typeInfo}, Me.AddSummaryReportTypeOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs when InvokeAsync finishes, whether it succeeded, failed or was cancelled.
    ''' </summary>
    Private Sub OnAddSummaryReportTypeOperationCompleted(ByVal arg As Object)
        ' VB exposes an event's hidden backing field under the event name plus "Event". If no
        ' handler is attached, the outcome, including any error, is dropped without being seen.
        If (Not (Me.AddSummaryReportTypeCompletedEvent) Is Nothing) Then
            ' The argument arrives typed as Object because the callback is a SendOrPostCallback.
            ' The cast exposes Results, Error, Cancelled and UserState.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error and Cancelled are passed on rather than thrown here, so handlers must check
            ' them before reading the result.
            RaiseEvent AddSummaryReportTypeCompleted(Me, New AddSummaryReportTypeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeactivateSummaryReportType", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DeactivateSummaryReportType(ByVal tID As Long) As SummaryReportTypeInformation
        ' tID is boxed into the array as a Long and serialized as a 64-bit integer element.
        Dim results() As Object = Me.Invoke("DeactivateSummaryReportType", New Object() {tID})
        ' If the reply carries no element, results(0) is Nothing, and CType passes that through to
        ' the caller unchanged.
        Return CType(results(0),SummaryReportTypeInformation)
    End Function
    
    Public Overloads Sub DeactivateSummaryReportTypeAsync(ByVal tID As Long)
        Me.DeactivateSummaryReportTypeAsync(tID, Nothing)
    End Sub
    
    Public Overloads Sub DeactivateSummaryReportTypeAsync(ByVal tID As Long, ByVal userState As Object)
        ' Each operation has its own delegate field and its own event, so completions of different
        ' operations never reach each other's handlers.
        If (Me.DeactivateSummaryReportTypeOperationCompleted Is Nothing) Then
            Me.DeactivateSummaryReportTypeOperationCompleted = AddressOf Me.OnDeactivateSummaryReportTypeOperationCompleted
        End If
        ' The same one-element array as in the blocking function. A parameter change must be made
        ' in both places.
        Me.InvokeAsync("DeactivateSummaryReportType", New Object() {tID}, Me.DeactivateSummaryReportTypeOperationCompleted, userState)
    End Sub
    
    Private Sub OnDeactivateSummaryReportTypeOperationCompleted(ByVal arg As Object)
        ' Checks the event's backing field before building any event arguments, so no work is done
        ' when nobody listens.
        If (Not (Me.DeactivateSummaryReportTypeCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent DeactivateSummaryReportTypeCompleted(Me, New DeactivateSummaryReportTypeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetPrevSatelliteSession", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetPrevSatelliteSession(ByVal stationName As String) As SatelliteStationSessionInformation()
        ' stationName is sent exactly as given. Nothing on the client side checks or trims it.
        Dim results() As Object = Me.Invoke("GetPrevSatelliteSession", New Object() {stationName})
        ' The cast is to the whole array type. Callers that index the result should check for
        ' Nothing first, since CType leaves a Nothing element as Nothing.
        Return CType(results(0),SatelliteStationSessionInformation())
    End Function
    
    Public Overloads Sub GetPrevSatelliteSessionAsync(ByVal stationName As String)
        Me.GetPrevSatelliteSessionAsync(stationName, Nothing)
    End Sub
    
    Public Overloads Sub GetPrevSatelliteSessionAsync(ByVal stationName As String, ByVal userState As Object)
        If (Me.GetPrevSatelliteSessionOperationCompleted Is Nothing) Then
            Me.GetPrevSatelliteSessionOperationCompleted = AddressOf Me.OnGetPrevSatelliteSessionOperationCompleted
        End If
        Me.InvokeAsync("GetPrevSatelliteSession", New Object() {stationName}, Me.GetPrevSatelliteSessionOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetPrevSatelliteSessionOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetPrevSatelliteSessionCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetPrevSatelliteSessionCompleted(Me, New GetPrevSatelliteSessionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetAllBatchIDByDataSetID", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetAllBatchIDByDataSetID(ByVal lDataSetID As Long, ByVal lGroupId As Long) As BatchInformation()
        ' Invoke pairs array items with parameters by position. For example,
        ' GetAllBatchIDByDataSetID(12, 3) sends 12 as lDataSetID and 3 as lGroupId, and swapping
        ' the items would send each value under the other's element.
        Dim results() As Object = Me.Invoke("GetAllBatchIDByDataSetID", New Object() {lDataSetID, lGroupId})
        Return CType(results(0),BatchInformation())
    End Function
    
    Public Overloads Sub GetAllBatchIDByDataSetIDAsync(ByVal lDataSetID As Long, ByVal lGroupId As Long)
        Me.GetAllBatchIDByDataSetIDAsync(lDataSetID, lGroupId, Nothing)
    End Sub
    
    Public Overloads Sub GetAllBatchIDByDataSetIDAsync(ByVal lDataSetID As Long, ByVal lGroupId As Long, ByVal userState As Object)
        ' The field test makes delegate creation a one-time step per proxy instance.
        If (Me.GetAllBatchIDByDataSetIDOperationCompleted Is Nothing) Then
            Me.GetAllBatchIDByDataSetIDOperationCompleted = AddressOf Me.OnGetAllBatchIDByDataSetIDOperationCompleted
        End If
        ' The arguments are the same two Longs in the same order as in the blocking call, with the
        ' caller's userState added for matching the completion.
        Me.InvokeAsync("GetAllBatchIDByDataSetID", New Object() {lDataSetID, lGroupId}, Me.GetAllBatchIDByDataSetIDOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetAllBatchIDByDataSetIDOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetAllBatchIDByDataSetIDCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The event arguments class receives the raw Results array, so the typed result comes
            ' from element 0 there, as in the blocking call.
            RaiseEvent GetAllBatchIDByDataSetIDCompleted(Me, New GetAllBatchIDByDataSetIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/InsertExceptionReview", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function InsertExceptionReview(ByVal exceptionReview As ExceptionReviewInformation, ByVal iUserGroup As Integer) As Long
        ' Two arguments of different types, an ExceptionReviewInformation object and an Integer.
        ' The object is serialized field by field into the request by the XML serializer.
        Dim results() As Object = Me.Invoke("InsertExceptionReview", New Object() {exceptionReview, iUserGroup})
        ' Converting Nothing to Long with CType yields 0, so a reply without a value reads as 0
        ' rather than raising an error.
        Return CType(results(0),Long)
    End Function
    
    Public Overloads Sub InsertExceptionReviewAsync(ByVal exceptionReview As ExceptionReviewInformation, ByVal iUserGroup As Integer)
        ' Forwards to the full overload with Nothing as state. Behaviour is otherwise identical.
        Me.InsertExceptionReviewAsync(exceptionReview, iUserGroup, Nothing)
    End Sub
    
    Public Overloads Sub InsertExceptionReviewAsync(ByVal exceptionReview As ExceptionReviewInformation, ByVal iUserGroup As Integer, ByVal userState As Object)
        If (Me.InsertExceptionReviewOperationCompleted Is Nothing) Then
            Me.InsertExceptionReviewOperationCompleted = AddressOf Me.OnInsertExceptionReviewOperationCompleted
        End If
        ' The async path sends the same argument array. The Long result reaches the completed
        ' event rather than being returned here.
        Me.InvokeAsync("InsertExceptionReview", New Object() {exceptionReview, iUserGroup}, Me.InsertExceptionReviewOperationCompleted, userState)
    End Sub
    
    Private Sub OnInsertExceptionReviewOperationCompleted(ByVal arg As Object)
        If (Not (Me.InsertExceptionReviewCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent InsertExceptionReviewCompleted(Me, New InsertExceptionReviewCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetResolutionList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetResolutionList(ByVal iBuildingId As Long, ByVal iMachineId As Long, ByVal userGroup As Long) As ResolutionInformation()
        ' All three identifiers are Long, so putting them in the wrong order still compiles. Keep
        ' the array aligned with the parameter list: building, machine, then user group.
        Dim results() As Object = Me.Invoke("GetResolutionList", New Object() {iBuildingId, iMachineId, userGroup})
        Return CType(results(0),ResolutionInformation())
    End Function
    
    Public Overloads Sub GetResolutionListAsync(ByVal iBuildingId As Long, ByVal iMachineId As Long, ByVal userGroup As Long)
        Me.GetResolutionListAsync(iBuildingId, iMachineId, userGroup, Nothing)
    End Sub
    
    Public Overloads Sub GetResolutionListAsync(ByVal iBuildingId As Long, ByVal iMachineId As Long, ByVal userGroup As Long, ByVal userState As Object)
        ' Lazy setup is repeated per operation because each operation has its own completion
        ' field.
        If (Me.GetResolutionListOperationCompleted Is Nothing) Then
            Me.GetResolutionListOperationCompleted = AddressOf Me.OnGetResolutionListOperationCompleted
        End If
        ' If several GetResolutionList calls are in flight, a distinct userState per call is what
        ' lets the handler match each result to its request.
        Me.InvokeAsync("GetResolutionList", New Object() {iBuildingId, iMachineId, userGroup}, Me.GetResolutionListOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetResolutionListOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetResolutionListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetResolutionListCompleted(Me, New GetResolutionListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetBatchIDListIncludeGlobalAndByDataSetID", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetBatchIDListIncludeGlobalAndByDataSetID(ByVal lDataSetID As Long, ByVal lGroupId As Long) As BatchInformation()
        ' Same argument shape as GetAllBatchIDByDataSetID but a different operation name. The
        ' service therefore runs a separate operation, while the reply is read into the same
        ' BatchInformation array type.
        Dim results() As Object = Me.Invoke("GetBatchIDListIncludeGlobalAndByDataSetID", New Object() {lDataSetID, lGroupId})
        Return CType(results(0),BatchInformation())
    End Function
    
    Public Overloads Sub GetBatchIDListIncludeGlobalAndByDataSetIDAsync(ByVal lDataSetID As Long, ByVal lGroupId As Long)
        Me.GetBatchIDListIncludeGlobalAndByDataSetIDAsync(lDataSetID, lGroupId, Nothing)
    End Sub
    
    Public Overloads Sub GetBatchIDListIncludeGlobalAndByDataSetIDAsync(ByVal lDataSetID As Long, ByVal lGroupId As Long, ByVal userState As Object)
        If (Me.GetBatchIDListIncludeGlobalAndByDataSetIDOperationCompleted Is Nothing) Then
            Me.GetBatchIDListIncludeGlobalAndByDataSetIDOperationCompleted = AddressOf Me.OnGetBatchIDListIncludeGlobalAndByDataSetIDOperationCompleted
        End If
        ' The operation name string here must match the blocking method's name for the same
        ' metadata lookup to succeed.
        Me.InvokeAsync("GetBatchIDListIncludeGlobalAndByDataSetID", New Object() {lDataSetID, lGroupId}, Me.GetBatchIDListIncludeGlobalAndByDataSetIDOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetBatchIDListIncludeGlobalAndByDataSetIDOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetBatchIDListIncludeGlobalAndByDataSetIDCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetBatchIDListIncludeGlobalAndByDataSetIDCompleted(Me, New GetBatchIDListIncludeGlobalAndByDataSetIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetXMLDataBySQLQuery", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetXMLDataBySQLQuery(ByVal lUserID As Long, ByVal strSqlQuery As String, ByVal filepath As String) As String
        ' Sends one Long and two strings. The client only forwards strSqlQuery and filepath as
        ' text elements, and whatever is done with them happens on the server.
        Dim results() As Object = Me.Invoke("GetXMLDataBySQLQuery", New Object() {lUserID, strSqlQuery, filepath})
        ' The reply is a single string. It is Nothing if the response element is absent.
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub GetXMLDataBySQLQueryAsync(ByVal lUserID As Long, ByVal strSqlQuery As String, ByVal filepath As String)
        Me.GetXMLDataBySQLQueryAsync(lUserID, strSqlQuery, filepath, Nothing)
    End Sub
    
    Public Overloads Sub GetXMLDataBySQLQueryAsync(ByVal lUserID As Long, ByVal strSqlQuery As String, ByVal filepath As String, ByVal userState As Object)
        If (Me.GetXMLDataBySQLQueryOperationCompleted Is Nothing) Then
            Me.GetXMLDataBySQLQueryOperationCompleted = AddressOf Me.OnGetXMLDataBySQLQueryOperationCompleted
        End If
        ' The strings are captured in the array when the call starts, so later changes to the
        ' caller's variables do not affect the request.
        Me.InvokeAsync("GetXMLDataBySQLQuery", New Object() {lUserID, strSqlQuery, filepath}, Me.GetXMLDataBySQLQueryOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetXMLDataBySQLQueryOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetXMLDataBySQLQueryCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetXMLDataBySQLQueryCompleted(Me, New GetXMLDataBySQLQueryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetSearchDataSetupViewRecordNew", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSearchDataSetupViewRecordNew(ByVal lDataSourceID As Long, ByVal lPartID As Long, ByVal lDeviceID As Long, ByVal lDataSetID As Long, ByVal stDateTime As Date, ByVal endDateTime As Date) As DataSetupViewInformation()
        ' Six arguments, with the two Date values serialized as dateTime elements. An unset Date
        ' still holds a value and is sent rather than omitted, so the service always receives both
        ' range ends.
        Dim results() As Object = Me.Invoke("GetSearchDataSetupViewRecordNew", New Object() {lDataSourceID, lPartID, lDeviceID, lDataSetID, stDateTime, endDateTime})
        Return CType(results(0),DataSetupViewInformation())
    End Function
    
    Public Overloads Sub GetSearchDataSetupViewRecordNewAsync(ByVal lDataSourceID As Long, ByVal lPartID As Long, ByVal lDeviceID As Long, ByVal lDataSetID As Long, ByVal stDateTime As Date, ByVal endDateTime As Date)
        Me.GetSearchDataSetupViewRecordNewAsync(lDataSourceID, lPartID, lDeviceID, lDataSetID, stDateTime, endDateTime, Nothing)
    End Sub
    
    Public Overloads Sub GetSearchDataSetupViewRecordNewAsync(ByVal lDataSourceID As Long, ByVal lPartID As Long, ByVal lDeviceID As Long, ByVal lDataSetID As Long, ByVal stDateTime As Date, ByVal endDateTime As Date, ByVal userState As Object)
        ' The lazy setup is the same as in the other operations, with a field dedicated to this
        ' search.
        If (Me.GetSearchDataSetupViewRecordNewOperationCompleted Is Nothing) Then
            Me.GetSearchDataSetupViewRecordNewOperationCompleted = AddressOf Me.OnGetSearchDataSetupViewRecordNewOperationCompleted
        End If
        ' The argument order must match the blocking call exactly. The four Longs come first, then
        ' the start and end of the range.
        Me.InvokeAsync("GetSearchDataSetupViewRecordNew", New Object() {lDataSourceID, lPartID, lDeviceID, lDataSetID, stDateTime, endDateTime}, Me.GetSearchDataSetupViewRecordNewOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetSearchDataSetupViewRecordNewOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetSearchDataSetupViewRecordNewCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetSearchDataSetupViewRecordNewCompleted(Me, New GetSearchDataSetupViewRecordNewCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetManageMeasList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetManageMeasList(ByVal dsIDs As String, ByVal partNum As Long, ByVal dataSetId As Long, ByVal startTime As Date, ByVal endTime As Date, ByVal uID As Long) As ManageDataInformation()
        ' Positional order is dsIDs, partNum, dataSetId, startTime, endTime, uID. For example, a
        ' call with partNum 5 and dataSetId 9 places 5 at index 1 and 9 at index 2 of the array.
        Dim results() As Object = Me.Invoke("GetManageMeasList", New Object() {dsIDs, partNum, dataSetId, startTime, endTime, uID})
        ' The result is cast to a ManageDataInformation array. A reply without the element gives
        ' Nothing rather than an empty array from this code.
        Return CType(results(0),ManageDataInformation())
    End Function
    
    Public Overloads Sub GetManageMeasListAsync(ByVal dsIDs As String, ByVal partNum As Long, ByVal dataSetId As Long, ByVal startTime As Date, ByVal endTime As Date, ByVal uID As Long)
        Me.GetManageMeasListAsync(dsIDs, partNum, dataSetId, startTime, endTime, uID, Nothing)
    End Sub
    
    Public Overloads Sub GetManageMeasListAsync(ByVal dsIDs As String, ByVal partNum As Long, ByVal dataSetId As Long, ByVal startTime As Date, ByVal endTime As Date, ByVal uID As Long, ByVal userState As Object)
        If (Me.GetManageMeasListOperationCompleted Is Nothing) Then
            Me.GetManageMeasListOperationCompleted = AddressOf Me.OnGetManageMeasListOperationCompleted
        End If
        ' dsIDs is a single String sent as is. Any format it must follow is decided by the
        ' service, not checked here.
        Me.InvokeAsync("GetManageMeasList", New Object() {dsIDs, partNum, dataSetId, startTime, endTime, uID}, Me.GetManageMeasListOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetManageMeasListOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetManageMeasListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Delivers the measurement list to subscribers along with any error or cancellation
            ' flag.
            RaiseEvent GetManageMeasListCompleted(Me, New GetManageMeasListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ActivateBussinesRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ActivateBussinesRecord(ByVal BussinesId As Long) As BusUnitInformation
        ' The operation name keeps the spelling the service uses. Changing it only in this string
        ' would break the metadata lookup, and the SOAPAction in the attribute would no longer
        ' match the method.
        Dim results() As Object = Me.Invoke("ActivateBussinesRecord", New Object() {BussinesId})
        ' The reply is deserialized into a BusUnitInformation object. It is Nothing if absent.
        Return CType(results(0),BusUnitInformation)
    End Function
    
    Public Overloads Sub ActivateBussinesRecordAsync(ByVal BussinesId As Long)
        Me.ActivateBussinesRecordAsync(BussinesId, Nothing)
    End Sub
    
    Public Overloads Sub ActivateBussinesRecordAsync(ByVal BussinesId As Long, ByVal userState As Object)
        ' The first async call on this proxy creates the callback, and later calls reuse it.
        If (Me.ActivateBussinesRecordOperationCompleted Is Nothing) Then
            Me.ActivateBussinesRecordOperationCompleted = AddressOf Me.OnActivateBussinesRecordOperationCompleted
        End If
        Me.InvokeAsync("ActivateBussinesRecord", New Object() {BussinesId}, Me.ActivateBussinesRecordOperationCompleted, userState)
    End Sub
    
    Private Sub OnActivateBussinesRecordOperationCompleted(ByVal arg As Object)
        If (Not (Me.ActivateBussinesRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ActivateBussinesRecordCompleted(Me, New ActivateBussinesRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ActivateCompanyRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ActivateCompanyRecord(ByVal SupplierId As Long) As SupplierInformation
        ' In wrapped style the parameter name becomes the element name on the wire, so renaming
        ' SupplierId changes the request the service receives.
        Dim results() As Object = Me.Invoke("ActivateCompanyRecord", New Object() {SupplierId})
        ' The result type is SupplierInformation, matching the SupplierId argument.
        Return CType(results(0),SupplierInformation)
    End Function
    
    Public Overloads Sub ActivateCompanyRecordAsync(ByVal SupplierId As Long)
        Me.ActivateCompanyRecordAsync(SupplierId, Nothing)
    End Sub
    
    Public Overloads Sub ActivateCompanyRecordAsync(ByVal SupplierId As Long, ByVal userState As Object)
        If (Me.ActivateCompanyRecordOperationCompleted Is Nothing) Then
            Me.ActivateCompanyRecordOperationCompleted = AddressOf Me.OnActivateCompanyRecordOperationCompleted
        End If
        ' The single Long argument is boxed into the array, with the caller's userState carried
        ' alongside.
        Me.InvokeAsync("ActivateCompanyRecord", New Object() {SupplierId}, Me.ActivateCompanyRecordOperationCompleted, userState)
    End Sub
    
    Private Sub OnActivateCompanyRecordOperationCompleted(ByVal arg As Object)
        If (Not (Me.ActivateCompanyRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raised with the proxy as sender, so one handler can serve several proxy instances
            ' and tell them apart.
            RaiseEvent ActivateCompanyRecordCompleted(Me, New ActivateCompanyRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ActivateCustomerRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ActivateCustomerRecord(ByVal CustomerId As Long) As CustomerInformation
        ' Same single-identifier pattern as the other activate operations. Only the operation name
        ' and the result type differ.
        Dim results() As Object = Me.Invoke("ActivateCustomerRecord", New Object() {CustomerId})
        Return CType(results(0),CustomerInformation)
    End Function
    
    Public Overloads Sub ActivateCustomerRecordAsync(ByVal CustomerId As Long)
        Me.ActivateCustomerRecordAsync(CustomerId, Nothing)
    End Sub
    
    Public Overloads Sub ActivateCustomerRecordAsync(ByVal CustomerId As Long, ByVal userState As Object)
        ' Cached delegate, as with every other operation, so each async call does not allocate a
        ' new one.
        If (Me.ActivateCustomerRecordOperationCompleted Is Nothing) Then
            Me.ActivateCustomerRecordOperationCompleted = AddressOf Me.OnActivateCustomerRecordOperationCompleted
        End If
        ' A call started here can be cancelled by passing the same userState to CancelAsync. The
        ' event then reports Cancelled as True.
        Me.InvokeAsync("ActivateCustomerRecord", New Object() {CustomerId}, Me.ActivateCustomerRecordOperationCompleted, userState)
    End Sub
    
    Private Sub OnActivateCustomerRecordOperationCompleted(ByVal arg As Object)
        If (Not (Me.ActivateCustomerRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The handler receives the CustomerInformation result through the event arguments, not
            ' as a return value.
            RaiseEvent ActivateCustomerRecordCompleted(Me, New ActivateCustomerRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ActivateProgramRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ActivateProgramRecord(ByVal Programid As Long) As ProgramInformation
        ' Programid is sent under its own element name, so renaming the parameter changes the
        ' request.
        Dim results() As Object = Me.Invoke("ActivateProgramRecord", New Object() {Programid})
        ' The result is cast to ProgramInformation. It is Nothing if the service returns no
        ' element.
        Return CType(results(0),ProgramInformation)
    End Function
    
    Public Overloads Sub ActivateProgramRecordAsync(ByVal Programid As Long)
        ' Convenience overload that supplies Nothing as the user state.
        Me.ActivateProgramRecordAsync(Programid, Nothing)
    End Sub
    
    Public Overloads Sub ActivateProgramRecordAsync(ByVal Programid As Long, ByVal userState As Object)
        ' The callback field is filled once, on first use.
        If (Me.ActivateProgramRecordOperationCompleted Is Nothing) Then
            Me.ActivateProgramRecordOperationCompleted = AddressOf Me.OnActivateProgramRecordOperationCompleted
        End If
        ' Starts the request and returns at once. The outcome arrives through the cached
        ' completion callback.
        Me.InvokeAsync("ActivateProgramRecord", New Object() {Programid}, Me.ActivateProgramRecordOperationCompleted, userState)
    End Sub
    
End Class
