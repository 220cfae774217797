' Calls a remote SOAP web service, giving each service operation a blocking method, two
' asynchronous overloads and a private completion handler. The blocking method packs its arguments
' into an object array in parameter order and passes it to the inherited Invoke. It then casts the
' first element of the reply array to the declared return type. The asynchronous path stores a
' callback delegate in a per-operation field the first time it runs and starts InvokeAsync with
' it. When the call finishes, the handler wraps the framework's completion arguments in an
' operation-specific event args object and raises the matching Completed event. State shared
' between calls is limited to those delegate fields and the handler lists of the events on this
' instance.
Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class TelvinoInterface
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' The attribute fixes the SOAP action and the request and response namespaces. Literal use
    ''' with Wrapped parameters sends the arguments as child elements of a single element named
    ''' after the operation. XmlSerializer writes them from the declared .NET types, so renaming or
    ''' reordering parameters changes the message the service receives.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetMachineStateID", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetMachineStateID(ByVal dtDaetTime As Date, ByVal strMachineName As String) As Integer
        ' Invoke looks up this method's attribute metadata by the name string, so the string must
        ' match the method name exactly. The array must list arguments in declared order: a call
        ' with a date and "PRESS1" becomes {date, "PRESS1"}. A SOAP fault or transport failure
        ' surfaces here as an exception rather than as a return value.
        Dim results() As Object = Me.Invoke("GetMachineStateID", New Object() {dtDaetTime, strMachineName})
        ' Element 0 of the reply array holds the operation's return value. This operation has no
        ' ByRef parameters, so only index 0 is read before the cast to Integer.
        Return CType(results(0),Integer)
    End Function
    
    ''' <summary>
    ''' Forwards to the full overload with Nothing as userState, so the completed event's UserState
    ''' will be Nothing for this call.
    ''' </summary>
    Public Overloads Sub GetMachineStateIDAsync(ByVal dtDaetTime As Date, ByVal strMachineName As String)
        Me.GetMachineStateIDAsync(dtDaetTime, strMachineName, Nothing)
    End Sub
    
    ''' <summary>
    ''' userState is not inspected here. It travels to the completion handler and comes back as
    ''' UserState on the event args. The inherited CancelAsync also takes this object to identify
    ''' the call to cancel, so callers running several calls at once should give each call its own
    ''' object.
    ''' </summary>
    Public Overloads Sub GetMachineStateIDAsync(ByVal dtDaetTime As Date, ByVal strMachineName As String, ByVal userState As Object)
        ' The delegate is created on the first asynchronous call and then reused from the field.
        ' Every later call on this instance goes through the same private handler.
        If (Me.GetMachineStateIDOperationCompleted Is Nothing) Then
            Me.GetMachineStateIDOperationCompleted = AddressOf Me.OnGetMachineStateIDOperationCompleted
        End If
        ' InvokeAsync returns at once and the reply is read in the background. The stored delegate
        ' is then called with an InvokeCompletedEventArgs through the synchronization context that
        ' was current when the call started. If the field were still Nothing at this point, no
        ' callback would run and the Completed event would never fire.
        Me.InvokeAsync("GetMachineStateID", New Object() {dtDaetTime, strMachineName}, Me.GetMachineStateIDOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' The parameter is typed Object because InvokeAsync takes a SendOrPostCallback, whose single
    ''' argument is Object. The cast below relies on InvokeAsync supplying InvokeCompletedEventArgs.
    ''' </summary>
    Private Sub OnGetMachineStateIDOperationCompleted(ByVal arg As Object)
        ' GetMachineStateIDCompletedEvent is the hidden backing delegate that Visual Basic creates
        ' for the GetMachineStateIDCompleted event. It is Nothing while no handler is attached, so
        ' this test avoids building event args that nobody would receive.
        If (Not (Me.GetMachineStateIDCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState pass through unchanged. A failed or
            ' cancelled call still raises the event, with Error or Cancelled set in place of a
            ' usable result, so handlers should check those first.
            RaiseEvent GetMachineStateIDCompleted(Me, New GetMachineStateIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same wrapped literal binding, with three child elements in the order strJobNum,
    ''' iMachineStateID, lDataSetID. Integer is written as xs:int and Long as xs:long, so the
    ''' service must accept those widths.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetBatchID", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetBatchID(ByVal strJobNum As String, ByVal iMachineStateID As Integer, ByVal lDataSetID As Long) As Integer
        ' Example: GetBatchID("J100", 7, 123456789012) sends {"J100", 7, 123456789012L}. The
        ' dataset ID is a Long, so values above 2147483647 such as this one pass without overflow.
        Dim results() As Object = Me.Invoke("GetBatchID", New Object() {strJobNum, iMachineStateID, lDataSetID})
        ' Only the Integer at index 0 is read; the cast unboxes the value that the XmlSerializer
        ' has already converted from the reply.
        Return CType(results(0),Integer)
    End Function
    
    Public Overloads Sub GetBatchIDAsync(ByVal strJobNum As String, ByVal iMachineStateID As Integer, ByVal lDataSetID As Long)
        ' Forwards with Nothing as userState; the completed event reports UserState as Nothing.
        Me.GetBatchIDAsync(strJobNum, iMachineStateID, lDataSetID, Nothing)
    End Sub
    
    Public Overloads Sub GetBatchIDAsync(ByVal strJobNum As String, ByVal iMachineStateID As Integer, ByVal lDataSetID As Long, ByVal userState As Object)
        ' The handler is created once per instance and then reused, as for the other operations.
        If (Me.GetBatchIDOperationCompleted Is Nothing) Then
            Me.GetBatchIDOperationCompleted = AddressOf Me.OnGetBatchIDOperationCompleted
        End If
        ' The argument array must match the order used by the blocking GetBatchID call, because
        ' the framework maps elements to parameters by position.
        Me.InvokeAsync("GetBatchID", New Object() {strJobNum, iMachineStateID, lDataSetID}, Me.GetBatchIDOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetBatchIDOperationCompleted(ByVal arg As Object)
        ' Skips building GetBatchIDCompletedEventArgs while no handler is attached to
        ' GetBatchIDCompleted.
        If (Not (Me.GetBatchIDCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetBatchIDCompleted(Me, New GetBatchIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Takes one Long and returns an array of BatchInformation. The reply's repeated elements are
    ''' rebuilt into that array by XmlSerializer during Invoke.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetJobNameAndBatchIDByDataSetID", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetJobNameAndBatchIDByDataSetID(ByVal lDataSetID As Long) As BatchInformation()
        Dim results() As Object = Me.Invoke("GetJobNameAndBatchIDByDataSetID", New Object() {lDataSetID})
        ' The cast changes only the static type. A mismatch between the service's reply schema and
        ' BatchInformation is raised as an exception inside Invoke, before this line.
        Return CType(results(0),BatchInformation())
    End Function
    
    Public Overloads Sub GetJobNameAndBatchIDByDataSetIDAsync(ByVal lDataSetID As Long)
        Me.GetJobNameAndBatchIDByDataSetIDAsync(lDataSetID, Nothing)
    End Sub
    
    Public Overloads Sub GetJobNameAndBatchIDByDataSetIDAsync(ByVal lDataSetID As Long, ByVal userState As Object)
        If (Me.GetJobNameAndBatchIDByDataSetIDOperationCompleted Is Nothing) Then
            Me.GetJobNameAndBatchIDByDataSetIDOperationCompleted = AddressOf Me.OnGetJobNameAndBatchIDByDataSetIDOperationCompleted
        End If
        ' One-element array holding the dataset ID; the completion is routed to
        ' OnGetJobNameAndBatchIDByDataSetIDOperationCompleted through the stored delegate.
        Me.InvokeAsync("GetJobNameAndBatchIDByDataSetID", New Object() {lDataSetID}, Me.GetJobNameAndBatchIDByDataSetIDOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetJobNameAndBatchIDByDataSetIDOperationCompleted(ByVal arg As Object)
        ' Builds the typed event args only when GetJobNameAndBatchIDByDataSetIDCompleted has a
        ' subscriber.
        If (Not (Me.GetJobNameAndBatchIDByDataSetIDCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetJobNameAndBatchIDByDataSetIDCompleted(Me, New GetJobNameAndBatchIDByDataSetIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Seven parameters are serialized as seven child elements in declared order. Reordering the
    ''' parameters or the array below would send values under the wrong element names.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetMachineStatusReportList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetMachineStatusReportList(ByVal strJobNum As String, ByVal iLevel As Integer, ByVal iSortID As Integer, ByVal iBuildingID As Integer, ByVal iLastNDays As Integer, ByVal strMachineName As String, ByVal userGroupID As Integer) As MachineStatusReportInformation()
        ' Positions run from strJobNum at index 0 to userGroupID at index 6. For example, ("J1",
        ' 2, 1, 5, 30, "M7", 3) fills them in exactly that sequence.
        Dim results() As Object = Me.Invoke("GetMachineStatusReportList", New Object() {strJobNum, iLevel, iSortID, iBuildingID, iLastNDays, strMachineName, userGroupID})
        Return CType(results(0),MachineStatusReportInformation())
    End Function
    
    Public Overloads Sub GetMachineStatusReportListAsync(ByVal strJobNum As String, ByVal iLevel As Integer, ByVal iSortID As Integer, ByVal iBuildingID As Integer, ByVal iLastNDays As Integer, ByVal strMachineName As String, ByVal userGroupID As Integer)
        Me.GetMachineStatusReportListAsync(strJobNum, iLevel, iSortID, iBuildingID, iLastNDays, strMachineName, userGroupID, Nothing)
    End Sub
    
    ''' <summary>
    ''' The eight-parameter overload adds userState after the seven service arguments. The service
    ''' never sees userState; only the completion handler gets it back.
    ''' </summary>
    Public Overloads Sub GetMachineStatusReportListAsync(ByVal strJobNum As String, ByVal iLevel As Integer, ByVal iSortID As Integer, ByVal iBuildingID As Integer, ByVal iLastNDays As Integer, ByVal strMachineName As String, ByVal userGroupID As Integer, ByVal userState As Object)
        If (Me.GetMachineStatusReportListOperationCompleted Is Nothing) Then
            Me.GetMachineStatusReportListOperationCompleted = AddressOf Me.OnGetMachineStatusReportListOperationCompleted
        End If
        ' The array must match the one built in GetMachineStatusReportList, or the asynchronous
        ' and blocking calls would send different requests.
        Me.InvokeAsync("GetMachineStatusReportList", New Object() {strJobNum, iLevel, iSortID, iBuildingID, iLastNDays, strMachineName, userGroupID}, Me.GetMachineStatusReportListOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetMachineStatusReportListOperationCompleted(ByVal arg As Object)
        ' Raises GetMachineStatusReportListCompleted only when at least one handler is attached.
        If (Not (Me.GetMachineStatusReportListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetMachineStatusReportListCompleted(Me, New GetMachineStatusReportListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Takes no arguments, so the request wrapper element carries no children.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetStateLevelsList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetStateLevelsList() As DcsGenericInformation()
        ' New Object(-1) {} has an upper bound of -1, which gives an array with zero elements.
        ' That matches the operation's empty parameter list.
        Dim results() As Object = Me.Invoke("GetStateLevelsList", New Object(-1) {})
        Return CType(results(0),DcsGenericInformation())
    End Function
    
    Public Overloads Sub GetStateLevelsListAsync()
        ' The only public shortcut for this operation, passing Nothing as userState.
        Me.GetStateLevelsListAsync(Nothing)
    End Sub
    
    Public Overloads Sub GetStateLevelsListAsync(ByVal userState As Object)
        If (Me.GetStateLevelsListOperationCompleted Is Nothing) Then
            Me.GetStateLevelsListOperationCompleted = AddressOf Me.OnGetStateLevelsListOperationCompleted
        End If
        ' Also passes a zero-length argument array, keeping the asynchronous request identical to
        ' the blocking one.
        Me.InvokeAsync("GetStateLevelsList", New Object(-1) {}, Me.GetStateLevelsListOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetStateLevelsListOperationCompleted(ByVal arg As Object)
        ' Skips the GetStateLevelsListCompletedEventArgs allocation while no handler is attached.
        If (Not (Me.GetStateLevelsListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetStateLevelsListCompleted(Me, New GetStateLevelsListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Eight parameters mix Long, Integer and String values. Each one becomes its own child element
    ''' in the order shown, with Long written as xs:long.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/InsertSatelliteStation", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function InsertSatelliteStation(ByVal apId As Long, ByVal datasetId As Long, ByVal userId As Long, ByVal loadInterval As Integer, ByVal loadPage As Integer, ByVal numSamples As Integer, ByVal ssName As String, ByVal byJob As Integer) As Long
        ' Positions: apId 0, datasetId 1, userId 2, loadInterval 3, loadPage 4, numSamples 5,
        ' ssName 6, byJob 7. The three IDs are boxed as Long and the counts as Integer.
        Dim results() As Object = Me.Invoke("InsertSatelliteStation", New Object() {apId, datasetId, userId, loadInterval, loadPage, numSamples, ssName, byJob})
        ' The reply value is a Long, read from index 0.
        Return CType(results(0),Long)
    End Function
    
    Public Overloads Sub InsertSatelliteStationAsync(ByVal apId As Long, ByVal datasetId As Long, ByVal userId As Long, ByVal loadInterval As Integer, ByVal loadPage As Integer, ByVal numSamples As Integer, ByVal ssName As String, ByVal byJob As Integer)
        Me.InsertSatelliteStationAsync(apId, datasetId, userId, loadInterval, loadPage, numSamples, ssName, byJob, Nothing)
    End Sub
    
    Public Overloads Sub InsertSatelliteStationAsync(ByVal apId As Long, ByVal datasetId As Long, ByVal userId As Long, ByVal loadInterval As Integer, ByVal loadPage As Integer, ByVal numSamples As Integer, ByVal ssName As String, ByVal byJob As Integer, ByVal userState As Object)
        If (Me.InsertSatelliteStationOperationCompleted Is Nothing) Then
            Me.InsertSatelliteStationOperationCompleted = AddressOf Me.OnInsertSatelliteStationOperationCompleted
        End If
        ' Sends the same eight-element array as the blocking call. The Long result arrives later
        ' on InsertSatelliteStationCompletedEventArgs instead of being returned.
        Me.InvokeAsync("InsertSatelliteStation", New Object() {apId, datasetId, userId, loadInterval, loadPage, numSamples, ssName, byJob}, Me.InsertSatelliteStationOperationCompleted, userState)
    End Sub
    
    Private Sub OnInsertSatelliteStationOperationCompleted(ByVal arg As Object)
        ' The event is raised only when InsertSatelliteStationCompleted has handlers.
        If (Not (Me.InsertSatelliteStationCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent InsertSatelliteStationCompleted(Me, New InsertSatelliteStationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Takes one Long and returns a Long, both sent and read as xs:long.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateSatelliteStationEndTime", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdateSatelliteStationEndTime(ByVal ssId As Long) As Long
        ' A one-element array holding ssId.
        Dim results() As Object = Me.Invoke("UpdateSatelliteStationEndTime", New Object() {ssId})
        Return CType(results(0),Long)
    End Function
    
    Public Overloads Sub UpdateSatelliteStationEndTimeAsync(ByVal ssId As Long)
        Me.UpdateSatelliteStationEndTimeAsync(ssId, Nothing)
    End Sub
    
    Public Overloads Sub UpdateSatelliteStationEndTimeAsync(ByVal ssId As Long, ByVal userState As Object)
        If (Me.UpdateSatelliteStationEndTimeOperationCompleted Is Nothing) Then
            Me.UpdateSatelliteStationEndTimeOperationCompleted = AddressOf Me.OnUpdateSatelliteStationEndTimeOperationCompleted
        End If
        ' Completion goes to OnUpdateSatelliteStationEndTimeOperationCompleted, which the field
        ' above points to from the first call onward.
        Me.InvokeAsync("UpdateSatelliteStationEndTime", New Object() {ssId}, Me.UpdateSatelliteStationEndTimeOperationCompleted, userState)
    End Sub
    
    Private Sub OnUpdateSatelliteStationEndTimeOperationCompleted(ByVal arg As Object)
        If (Not (Me.UpdateSatelliteStationEndTimeCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent UpdateSatelliteStationEndTimeCompleted(Me, New UpdateSatelliteStationEndTimeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Takes a single String and returns a BatchInformation array. A Nothing string is still passed
    ''' to the serializer as the single argument.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetBatchListWithJobDetailsByJobName", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetBatchListWithJobDetailsByJobName(ByVal strJobName As String) As BatchInformation()
        ' The single argument goes at index 0 under the name strJobName.
        Dim results() As Object = Me.Invoke("GetBatchListWithJobDetailsByJobName", New Object() {strJobName})
        Return CType(results(0),BatchInformation())
    End Function
    
    Public Overloads Sub GetBatchListWithJobDetailsByJobNameAsync(ByVal strJobName As String)
        Me.GetBatchListWithJobDetailsByJobNameAsync(strJobName, Nothing)
    End Sub
    
    Public Overloads Sub GetBatchListWithJobDetailsByJobNameAsync(ByVal strJobName As String, ByVal userState As Object)
        If (Me.GetBatchListWithJobDetailsByJobNameOperationCompleted Is Nothing) Then
            Me.GetBatchListWithJobDetailsByJobNameOperationCompleted = AddressOf Me.OnGetBatchListWithJobDetailsByJobNameOperationCompleted
        End If
        ' The same one-element array is sent asynchronously; the array result is delivered through
        ' GetBatchListWithJobDetailsByJobNameCompletedEventArgs.
        Me.InvokeAsync("GetBatchListWithJobDetailsByJobName", New Object() {strJobName}, Me.GetBatchListWithJobDetailsByJobNameOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetBatchListWithJobDetailsByJobNameOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetBatchListWithJobDetailsByJobNameCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetBatchListWithJobDetailsByJobNameCompleted(Me, New GetBatchListWithJobDetailsByJobNameCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends a whole BatchInformation object. XmlSerializer writes its serializable public members
    ''' as nested elements, and the reply is a String.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetBatch", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SetBatch(ByVal objInfo As BatchInformation) As String
        ' objInfo is placed in the array as a reference; serialization happens inside Invoke, so
        ' changes made to objInfo before this call returns affect what is sent.
        Dim results() As Object = Me.Invoke("SetBatch", New Object() {objInfo})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub SetBatchAsync(ByVal objInfo As BatchInformation)
        Me.SetBatchAsync(objInfo, Nothing)
    End Sub
    
    Public Overloads Sub SetBatchAsync(ByVal objInfo As BatchInformation, ByVal userState As Object)
        If (Me.SetBatchOperationCompleted Is Nothing) Then
            Me.SetBatchOperationCompleted = AddressOf Me.OnSetBatchOperationCompleted
        End If
        ' For the asynchronous path the object is serialized after InvokeAsync has started. The
        ' caller should not change objInfo until SetBatchCompleted fires.
        Me.InvokeAsync("SetBatch", New Object() {objInfo}, Me.SetBatchOperationCompleted, userState)
    End Sub
    
    Private Sub OnSetBatchOperationCompleted(ByVal arg As Object)
        ' Raises SetBatchCompleted only when a handler is attached.
        If (Not (Me.SetBatchCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SetBatchCompleted(Me, New SetBatchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Takes no parameters and returns an array of MachineInformation.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetActiveMachineList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetActiveMachineList() As MachineInformation()
        ' Uses the zero-length array form, the same as GetStateLevelsList.
        Dim results() As Object = Me.Invoke("GetActiveMachineList", New Object(-1) {})
        Return CType(results(0),MachineInformation())
    End Function
    
    Public Overloads Sub GetActiveMachineListAsync()
        Me.GetActiveMachineListAsync(Nothing)
    End Sub
    
    Public Overloads Sub GetActiveMachineListAsync(ByVal userState As Object)
        If (Me.GetActiveMachineListOperationCompleted Is Nothing) Then
            Me.GetActiveMachineListOperationCompleted = AddressOf Me.OnGetActiveMachineListOperationCompleted
        End If
        ' Starts the parameterless asynchronous request with the lazily stored delegate.
        Me.InvokeAsync("GetActiveMachineList", New Object(-1) {}, Me.GetActiveMachineListOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetActiveMachineListOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetActiveMachineListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetActiveMachineListCompleted(Me, New GetActiveMachineListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Takes one Integer and returns an McStateInformation array.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetActiveMcStateListByMachineID", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetActiveMcStateListByMachineID(ByVal iMachineID As Integer) As McStateInformation()
        ' iMachineID is boxed as Integer at index 0 and written as xs:int.
        Dim results() As Object = Me.Invoke("GetActiveMcStateListByMachineID", New Object() {iMachineID})
        Return CType(results(0),McStateInformation())
    End Function
    
    Public Overloads Sub GetActiveMcStateListByMachineIDAsync(ByVal iMachineID As Integer)
        Me.GetActiveMcStateListByMachineIDAsync(iMachineID, Nothing)
    End Sub
    
    Public Overloads Sub GetActiveMcStateListByMachineIDAsync(ByVal iMachineID As Integer, ByVal userState As Object)
        If (Me.GetActiveMcStateListByMachineIDOperationCompleted Is Nothing) Then
            Me.GetActiveMcStateListByMachineIDOperationCompleted = AddressOf Me.OnGetActiveMcStateListByMachineIDOperationCompleted
        End If
        ' Asynchronous form of the same single-argument request.
        Me.InvokeAsync("GetActiveMcStateListByMachineID", New Object() {iMachineID}, Me.GetActiveMcStateListByMachineIDOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetActiveMcStateListByMachineIDOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetActiveMcStateListByMachineIDCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetActiveMcStateListByMachineIDCompleted(Me, New GetActiveMcStateListByMachineIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Takes two Long IDs and returns a JobDBInspInformation array.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetJobInspections", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetJobInspections(ByVal JobID As Long, ByVal PartID As Long) As JobDBInspInformation()
        ' JobID is at index 0 and PartID at index 1. Swapping them would send each value under the
        ' other's element name.
        Dim results() As Object = Me.Invoke("GetJobInspections", New Object() {JobID, PartID})
        Return CType(results(0),JobDBInspInformation())
    End Function
    
    Public Overloads Sub GetJobInspectionsAsync(ByVal JobID As Long, ByVal PartID As Long)
        Me.GetJobInspectionsAsync(JobID, PartID, Nothing)
    End Sub
    
    Public Overloads Sub GetJobInspectionsAsync(ByVal JobID As Long, ByVal PartID As Long, ByVal userState As Object)
        If (Me.GetJobInspectionsOperationCompleted Is Nothing) Then
            Me.GetJobInspectionsOperationCompleted = AddressOf Me.OnGetJobInspectionsOperationCompleted
        End If
        ' Same two-element array, delivered through OnGetJobInspectionsOperationCompleted.
        Me.InvokeAsync("GetJobInspections", New Object() {JobID, PartID}, Me.GetJobInspectionsOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetJobInspectionsOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetJobInspectionsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetJobInspectionsCompleted(Me, New GetJobInspectionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Unlike GetActiveMachineList, this operation returns a single MachineInformation, not an
    ''' array.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetMachineFromDataset", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetMachineFromDataset(ByVal iDatasetId As Long) As MachineInformation
        Dim results() As Object = Me.Invoke("GetMachineFromDataset", New Object() {iDatasetId})
        ' The cast targets a single object, so changing the return type to an array here would
        ' fail at run time.
        Return CType(results(0),MachineInformation)
    End Function
    
    Public Overloads Sub GetMachineFromDatasetAsync(ByVal iDatasetId As Long)
        Me.GetMachineFromDatasetAsync(iDatasetId, Nothing)
    End Sub
    
    Public Overloads Sub GetMachineFromDatasetAsync(ByVal iDatasetId As Long, ByVal userState As Object)
        If (Me.GetMachineFromDatasetOperationCompleted Is Nothing) Then
            Me.GetMachineFromDatasetOperationCompleted = AddressOf Me.OnGetMachineFromDatasetOperationCompleted
        End If
        ' The single MachineInformation result reaches handlers through
        ' GetMachineFromDatasetCompletedEventArgs.
        Me.InvokeAsync("GetMachineFromDataset", New Object() {iDatasetId}, Me.GetMachineFromDatasetOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetMachineFromDatasetOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetMachineFromDatasetCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetMachineFromDatasetCompleted(Me, New GetMachineFromDatasetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Takes one Long and returns a JobDBExptInformation array.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetJobExceptions", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetJobExceptions(ByVal JobID As Long) As JobDBExptInformation()
        ' A one-element array holding JobID as a boxed Long.
        Dim results() As Object = Me.Invoke("GetJobExceptions", New Object() {JobID})
        Return CType(results(0),JobDBExptInformation())
    End Function
    
    Public Overloads Sub GetJobExceptionsAsync(ByVal JobID As Long)
        Me.GetJobExceptionsAsync(JobID, Nothing)
    End Sub
    
    Public Overloads Sub GetJobExceptionsAsync(ByVal JobID As Long, ByVal userState As Object)
        If (Me.GetJobExceptionsOperationCompleted Is Nothing) Then
            Me.GetJobExceptionsOperationCompleted = AddressOf Me.OnGetJobExceptionsOperationCompleted
        End If
        ' Starts the asynchronous request; completion is routed through the stored
        ' GetJobExceptionsOperationCompleted delegate.
        Me.InvokeAsync("GetJobExceptions", New Object() {JobID}, Me.GetJobExceptionsOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetJobExceptionsOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetJobExceptionsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetJobExceptionsCompleted(Me, New GetJobExceptionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Takes two Strings and an Integer group ID, and returns a PartDashBoardInformation array.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetPartDashBoardStatus", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetPartDashBoardStatus(ByVal strPartNumber As String, ByVal strPartName As String, ByVal userGroupID As Integer) As PartDashBoardInformation()
        ' Order is strPartNumber at 0, strPartName at 1 and userGroupID at 2, matching the
        ' declared parameters.
        Dim results() As Object = Me.Invoke("GetPartDashBoardStatus", New Object() {strPartNumber, strPartName, userGroupID})
        ' Element 0 is cast to the PartDashBoardInformation array that the serializer built from
        ' the reply.
        Return CType(results(0),PartDashBoardInformation())
    End Function
    
End Class
