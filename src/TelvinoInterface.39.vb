' Client-side SOAP proxy calls for export-data, dataset, program and data-setup operations, built
' on SoapHttpClientProtocol. Each operation has a blocking function, which packs its arguments
' into an object array, calls Invoke and casts element 0 of the reply, and a pair of Async
' overloads that call InvokeAsync instead. On the async path, each operation's completion delegate
' field is created lazily and routes the finished call to a private handler. That handler
' repackages the InvokeCompletedEventArgs into an operation-specific args object and raises the
' matching Completed event. The operation name string, argument order and parameter names must
' stay in step with the attribute and the service contract.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Partial Public Class TelvinoInterface
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

    ''' <summary>
    ''' This attribute supplies the SOAP action and the wrapper namespace. With Wrapped style, the
    ''' request body is one element named after the operation, and its child elements carry the
    ''' parameter names exactly as declared here, so renaming Datasetid, iGroupID or lUserID changes
    ''' the XML the service receives. Literal use means XmlSerializer writes the elements by schema
    ''' rules rather than by SOAP encoding.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetExportDataMeasureddate", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function GetExportDataMeasureddate(ByVal Datasetid As Long, ByVal iGroupID As Integer, ByVal lUserID As Long) As String
        ' Invoke blocks the calling thread until the reply has been received and parsed, and a
        ' SOAP fault surfaces here as an exception. The name string must equal this function's own
        ' name because Invoke looks up the method's attribute metadata by that name. The array
        ' order must follow the parameter list.
        Dim results() As Object = Me.Invoke("GetExportDataMeasureddate", New Object() {Datasetid, iGroupID, lUserID})
        ' Element 0 of the reply holds the return value. CType leaves a Nothing string as Nothing,
        ' so callers should not assume text comes back.
        Return CType(results(0), String)
    End Function

    ''' <summary>
    ''' Passing Nothing as userState leaves the Completed event with no tag to tell this call apart
    ''' from other concurrent calls of the same operation.
    ''' </summary>
    Public Overloads Sub GetExportDataMeasureddateAsync(ByVal Datasetid As Long, ByVal iGroupID As Integer, ByVal lUserID As Long)
        Me.GetExportDataMeasureddateAsync(Datasetid, iGroupID, lUserID, Nothing)
    End Sub

    ''' <summary>
    ''' Routes the reply to GetExportDataMeasureddateCompleted instead of returning it; the caller's
    ''' thread is not held while the request runs.
    ''' </summary>
    Public Overloads Sub GetExportDataMeasureddateAsync(ByVal Datasetid As Long, ByVal iGroupID As Integer, ByVal lUserID As Long, ByVal userState As Object)
        ' The delegate is built once per proxy instance on first use and then reused, so every
        ' call hands InvokeAsync the same callback.
        If (Me.GetExportDataMeasureddateOperationCompleted Is Nothing) Then
            Me.GetExportDataMeasureddateOperationCompleted = AddressOf Me.OnGetExportDataMeasureddateOperationCompleted
        End If
        ' InvokeAsync returns at once. When the request finishes, fails or is cancelled, the
        ' callback receives the results, the error, the cancel flag and this userState, which is
        ' also the token CancelAsync uses to find the call.
        Me.InvokeAsync("GetExportDataMeasureddate", New Object() {Datasetid, iGroupID, lUserID}, Me.GetExportDataMeasureddateOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Runs once per finished async call of this operation; arg is the completion object produced
    ''' by InvokeAsync.
    ''' </summary>
    Private Sub OnGetExportDataMeasureddateOperationCompleted(ByVal arg As Object)
        ' GetExportDataMeasureddateCompletedEvent is the hidden delegate field VB generates for
        ' the event. Testing it skips the cast and the allocation when nobody has subscribed, and
        ' in that case the result is dropped.
        If (Not (Me.GetExportDataMeasureddateCompletedEvent) Is Nothing) Then
            ' The cast relies on InvokeAsync passing InvokeCompletedEventArgs to callbacks
            ' registered with it.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error and Cancelled are passed through unchanged, so a server fault reaches
            ' subscribers inside the event args instead of being thrown on this thread.
            RaiseEvent GetExportDataMeasureddateCompleted(Me, New GetExportDataMeasureddateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Same wrapped literal layout; the single child element is named objExportDataInfo and holds
    ''' the serialized export settings.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetExportDataFeaturesMeasured", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function GetExportDataFeaturesMeasured(ByVal objExportDataInfo As TelvinoExportDataInformation) As Long
        ' The whole TelvinoExportDataInformation object is serialized by XmlSerializer. Its public
        ' fields and properties make up the request, and a member added on one side only is
        ' ignored by the other.
        Dim results() As Object = Me.Invoke("GetExportDataFeaturesMeasured", New Object() {objExportDataInfo})
        ' CType unboxes the Long from element 0; the reply has no ByRef parameters to read back.
        Return CType(results(0), Long)
    End Function

    ''' <summary>
    ''' Convenience overload; all the real work happens in the userState overload below.
    ''' </summary>
    Public Overloads Sub GetExportDataFeaturesMeasuredAsync(ByVal objExportDataInfo As TelvinoExportDataInformation)
        Me.GetExportDataFeaturesMeasuredAsync(objExportDataInfo, Nothing)
    End Sub

    Public Overloads Sub GetExportDataFeaturesMeasuredAsync(ByVal objExportDataInfo As TelvinoExportDataInformation, ByVal userState As Object)
        ' Each operation keeps its own completion delegate field, so this call's result never
        ' reaches another operation's Completed event.
        If (Me.GetExportDataFeaturesMeasuredOperationCompleted Is Nothing) Then
            Me.GetExportDataFeaturesMeasuredOperationCompleted = AddressOf Me.OnGetExportDataFeaturesMeasuredOperationCompleted
        End If
        ' A fresh argument array is built for each call; the shared delegate and the userState
        ' decide where the result is reported and with which tag.
        Me.InvokeAsync("GetExportDataFeaturesMeasured", New Object() {objExportDataInfo}, Me.GetExportDataFeaturesMeasuredOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Mirrors the other completion handlers; only the event and args type differ.
    ''' </summary>
    Private Sub OnGetExportDataFeaturesMeasuredOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetExportDataFeaturesMeasuredCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Subscribers get the four completion values wrapped in
            ' GetExportDataFeaturesMeasuredCompletedEventArgs.
            RaiseEvent GetExportDataFeaturesMeasuredCompleted(Me, New GetExportDataFeaturesMeasuredCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' The wrapper element gets one child, Datasetid, named after the parameter below.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetExportDataMeasurements", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function GetExportDataMeasurements(ByVal Datasetid As Long) As Long
        ' Takes only the dataset id, unlike the counts that take a TelvinoExportDataInformation.
        Dim results() As Object = Me.Invoke("GetExportDataMeasurements", New Object() {Datasetid})
        ' Under VB conversion rules, a Nothing in element 0 would become 0 on this Long path
        ' rather than raising an error.
        Return CType(results(0), Long)
    End Function

    ''' <summary>
    ''' Supplies Nothing as userState, the same as the other single-argument convenience overloads.
    ''' </summary>
    Public Overloads Sub GetExportDataMeasurementsAsync(ByVal Datasetid As Long)
        Me.GetExportDataMeasurementsAsync(Datasetid, Nothing)
    End Sub

    Public Overloads Sub GetExportDataMeasurementsAsync(ByVal Datasetid As Long, ByVal userState As Object)
        ' The delegate is created lazily on first use, the same as for the other operations, and
        ' kept for the proxy's lifetime.
        If (Me.GetExportDataMeasurementsOperationCompleted Is Nothing) Then
            Me.GetExportDataMeasurementsOperationCompleted = AddressOf Me.OnGetExportDataMeasurementsOperationCompleted
        End If
        ' The argument array holds only the dataset id, matching the synchronous call.
        Me.InvokeAsync("GetExportDataMeasurements", New Object() {Datasetid}, Me.GetExportDataMeasurementsOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Completion handler for GetExportDataMeasurementsAsync.
    ''' </summary>
    Private Sub OnGetExportDataMeasurementsOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetExportDataMeasurementsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raised on whatever thread InvokeAsync used to deliver the completion; handlers
            ' should not assume a particular thread beyond that.
            RaiseEvent GetExportDataMeasurementsCompleted(Me, New GetExportDataMeasurementsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' SOAP action and wrapper element are both named GetCustomMeasurementsCount; the child element
    ''' is Datasetid.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetCustomMeasurementsCount", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function GetCustomMeasurementsCount(ByVal Datasetid As Long) As Long
        ' Takes the same single Long as GetExportDataMeasurements, but under a different operation
        ' name.
        Dim results() As Object = Me.Invoke("GetCustomMeasurementsCount", New Object() {Datasetid})
        ' Unboxes the Long count returned by the service.
        Return CType(results(0), Long)
    End Function

    Public Overloads Sub GetCustomMeasurementsCountAsync(ByVal Datasetid As Long)
        ' Delegates with Nothing as userState, so CancelAsync has no token it can match to this
        ' call.
        Me.GetCustomMeasurementsCountAsync(Datasetid, Nothing)
    End Sub

    Public Overloads Sub GetCustomMeasurementsCountAsync(ByVal Datasetid As Long, ByVal userState As Object)
        If (Me.GetCustomMeasurementsCountOperationCompleted Is Nothing) Then
            ' Lazy one-time delegate creation, shared by every async call of this operation on
            ' this instance.
            Me.GetCustomMeasurementsCountOperationCompleted = AddressOf Me.OnGetCustomMeasurementsCountOperationCompleted
        End If
        ' Starts the request without waiting; the outcome arrives only through
        ' GetCustomMeasurementsCountCompleted.
        Me.InvokeAsync("GetCustomMeasurementsCount", New Object() {Datasetid}, Me.GetCustomMeasurementsCountOperationCompleted, userState)
    End Sub

    Private Sub OnGetCustomMeasurementsCountOperationCompleted(ByVal arg As Object)
        ' No subscribers means nothing is raised and the result is discarded.
        If (Not (Me.GetCustomMeasurementsCountCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Passes the raw results array on, and the event args object reads the count from it.
            RaiseEvent GetCustomMeasurementsCountCompleted(Me, New GetCustomMeasurementsCountCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Same wrapped literal shape as GetExportDataFeaturesMeasured, with objExportDataInfo as the
    ''' only child element.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetExportDataFeaturesInspec", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function GetExportDataFeaturesInspec(ByVal objExportDataInfo As TelvinoExportDataInformation) As Long
        ' Takes the same TelvinoExportDataInformation argument as GetExportDataFeaturesMeasured,
        ' but targets a separate operation.
        Dim results() As Object = Me.Invoke("GetExportDataFeaturesInspec", New Object() {objExportDataInfo})
        ' The result is a Long unboxed from element 0.
        Return CType(results(0), Long)
    End Function

    Public Overloads Sub GetExportDataFeaturesInspecAsync(ByVal objExportDataInfo As TelvinoExportDataInformation)
        ' The Nothing userState means completions of overlapping calls cannot be told apart by
        ' their tag.
        Me.GetExportDataFeaturesInspecAsync(objExportDataInfo, Nothing)
    End Sub

    Public Overloads Sub GetExportDataFeaturesInspecAsync(ByVal objExportDataInfo As TelvinoExportDataInformation, ByVal userState As Object)
        If (Me.GetExportDataFeaturesInspecOperationCompleted Is Nothing) Then
            ' The delegate points at OnGetExportDataFeaturesInspecOperationCompleted and is
            ' created only on first use.
            Me.GetExportDataFeaturesInspecOperationCompleted = AddressOf Me.OnGetExportDataFeaturesInspecOperationCompleted
        End If
        ' The array holds the one settings object, in the same position as in the synchronous
        ' call.
        Me.InvokeAsync("GetExportDataFeaturesInspec", New Object() {objExportDataInfo}, Me.GetExportDataFeaturesInspecOperationCompleted, userState)
    End Sub

    Private Sub OnGetExportDataFeaturesInspecOperationCompleted(ByVal arg As Object)
        ' Skips all work when GetExportDataFeaturesInspecCompleted has no handlers.
        If (Not (Me.GetExportDataFeaturesInspecCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error, Cancelled and UserState travel with the results to the subscriber unchanged.
            RaiseEvent GetExportDataFeaturesInspecCompleted(Me, New GetExportDataFeaturesInspecCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Two child elements, objExportDataInfo then retCount; both names must match what the service
    ''' expects.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetExportDataCount", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function GetExportDataCount(ByVal objExportDataInfo As TelvinoExportDataInformation, ByVal retCount As Integer) As Long
        ' retCount is passed ByVal and sent only toward the service. Nothing in the reply is
        ' written back to it, because only results(0) is read.
        Dim results() As Object = Me.Invoke("GetExportDataCount", New Object() {objExportDataInfo, retCount})
        ' The returned Long comes solely from element 0, independent of the retCount argument sent
        ' in the request.
        Return CType(results(0), Long)
    End Function

    Public Overloads Sub GetExportDataCountAsync(ByVal objExportDataInfo As TelvinoExportDataInformation, ByVal retCount As Integer)
        ' Forwards both arguments unchanged, with Nothing as userState.
        Me.GetExportDataCountAsync(objExportDataInfo, retCount, Nothing)
    End Sub

    Public Overloads Sub GetExportDataCountAsync(ByVal objExportDataInfo As TelvinoExportDataInformation, ByVal retCount As Integer, ByVal userState As Object)
        If (Me.GetExportDataCountOperationCompleted Is Nothing) Then
            ' The one-time delegate creation shared with the other operations.
            Me.GetExportDataCountOperationCompleted = AddressOf Me.OnGetExportDataCountOperationCompleted
        End If
        ' Argument order in the array must stay objExportDataInfo, retCount, matching the
        ' parameter list.
        Me.InvokeAsync("GetExportDataCount", New Object() {objExportDataInfo, retCount}, Me.GetExportDataCountOperationCompleted, userState)
    End Sub

    Private Sub OnGetExportDataCountOperationCompleted(ByVal arg As Object)
        ' The event is raised only when at least one handler is attached.
        If (Not (Me.GetExportDataCountCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Builds GetExportDataCountCompletedEventArgs from the four completion values.
            RaiseEvent GetExportDataCountCompleted(Me, New GetExportDataCountCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' The single child element is lDataSetID; its casing differs from the Datasetid used elsewhere
    ''' and must stay as written.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/IsCustomDataSet", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function IsCustomDataSet(ByVal lDataSetID As Long) As Integer
        ' The dataset id is sent as a Long, the same as in the other dataset calls.
        Dim results() As Object = Me.Invoke("IsCustomDataSet", New Object() {lDataSetID})
        ' The reply is an Integer, not a Boolean; this code gives no meaning to particular values.
        Return CType(results(0), Integer)
    End Function

    Public Overloads Sub IsCustomDataSetAsync(ByVal lDataSetID As Long)
        ' Forwards the id with no userState.
        Me.IsCustomDataSetAsync(lDataSetID, Nothing)
    End Sub

    Public Overloads Sub IsCustomDataSetAsync(ByVal lDataSetID As Long, ByVal userState As Object)
        If (Me.IsCustomDataSetOperationCompleted Is Nothing) Then
            ' Assigned once and then reused for every later IsCustomDataSetAsync call.
            Me.IsCustomDataSetOperationCompleted = AddressOf Me.OnIsCustomDataSetOperationCompleted
        End If
        ' The result reaches callers only through IsCustomDataSetCompleted.
        Me.InvokeAsync("IsCustomDataSet", New Object() {lDataSetID}, Me.IsCustomDataSetOperationCompleted, userState)
    End Sub

    Private Sub OnIsCustomDataSetOperationCompleted(ByVal arg As Object)
        ' Without subscribers, the integer result is lost.
        If (Not (Me.IsCustomDataSetCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the completion values for IsCustomDataSetCompleted subscribers.
            RaiseEvent IsCustomDataSetCompleted(Me, New IsCustomDataSetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Sends one ProgramInformation element and expects a ProgramInformation back.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/InsertProgramRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function InsertProgramRecord(ByVal objProgramInformation As ProgramInformation) As ProgramInformation
        ' The whole objProgramInformation object is serialized into the request body.
        Dim results() As Object = Me.Invoke("InsertProgramRecord", New Object() {objProgramInformation})
        ' The returned ProgramInformation is a new instance built by deserializing the reply, not
        ' the argument object, so values the service fills in appear only on the return value.
        Return CType(results(0), ProgramInformation)
    End Function

    Public Overloads Sub InsertProgramRecordAsync(ByVal objProgramInformation As ProgramInformation)
        ' Forwards with Nothing as userState.
        Me.InsertProgramRecordAsync(objProgramInformation, Nothing)
    End Sub

    Public Overloads Sub InsertProgramRecordAsync(ByVal objProgramInformation As ProgramInformation, ByVal userState As Object)
        If (Me.InsertProgramRecordOperationCompleted Is Nothing) Then
            ' Created on first use only.
            Me.InsertProgramRecordOperationCompleted = AddressOf Me.OnInsertProgramRecordOperationCompleted
        End If
        ' The caller gets the inserted record later through InsertProgramRecordCompleted, not
        ' through a return value.
        Me.InvokeAsync("InsertProgramRecord", New Object() {objProgramInformation}, Me.InsertProgramRecordOperationCompleted, userState)
    End Sub

    Private Sub OnInsertProgramRecordOperationCompleted(ByVal arg As Object)
        ' The event is raised only when it has handlers.
        If (Not (Me.InsertProgramRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The deserialized record travels inside invokeArgs.Results.
            RaiseEvent InsertProgramRecordCompleted(Me, New InsertProgramRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Two child elements, uID and iGroupID, in that order.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetProgramRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function GetProgramRecord(ByVal uID As Long, ByVal iGroupID As Integer) As ProgramInformation()
        ' uID goes as a Long and iGroupID as an Integer; the array must keep that order.
        Dim results() As Object = Me.Invoke("GetProgramRecord", New Object() {uID, iGroupID})
        ' The reply is an array; callers should guard against Nothing as well as zero length
        ' before indexing.
        Return CType(results(0), ProgramInformation())
    End Function

    Public Overloads Sub GetProgramRecordAsync(ByVal uID As Long, ByVal iGroupID As Integer)
        ' Convenience overload with no userState.
        Me.GetProgramRecordAsync(uID, iGroupID, Nothing)
    End Sub

    Public Overloads Sub GetProgramRecordAsync(ByVal uID As Long, ByVal iGroupID As Integer, ByVal userState As Object)
        If (Me.GetProgramRecordOperationCompleted Is Nothing) Then
            ' Lazy one-time delegate setup for GetProgramRecord.
            Me.GetProgramRecordOperationCompleted = AddressOf Me.OnGetProgramRecordOperationCompleted
        End If
        ' Passes the same two arguments as the synchronous call.
        Me.InvokeAsync("GetProgramRecord", New Object() {uID, iGroupID}, Me.GetProgramRecordOperationCompleted, userState)
    End Sub

    Private Sub OnGetProgramRecordOperationCompleted(ByVal arg As Object)
        ' Without subscribers the returned array is discarded.
        If (Not (Me.GetProgramRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises GetProgramRecordCompleted with the results array and the completion status.
            RaiseEvent GetProgramRecordCompleted(Me, New GetProgramRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' One child element, objDataSetupInformation, carrying the whole setup object.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/InsertDataSetupRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function InsertDataSetupRecord(ByVal objDataSetupInformation As DataSetupInformation) As DataSetupInformation
        ' Serializes the complete DataSetupInformation object as the request.
        Dim results() As Object = Me.Invoke("InsertDataSetupRecord", New Object() {objDataSetupInformation})
        ' Returns the record as deserialized from the reply, a separate instance from the
        ' argument.
        Return CType(results(0), DataSetupInformation)
    End Function

    Public Overloads Sub InsertDataSetupRecordAsync(ByVal objDataSetupInformation As DataSetupInformation)
        ' Forwards with Nothing as userState.
        Me.InsertDataSetupRecordAsync(objDataSetupInformation, Nothing)
    End Sub

    Public Overloads Sub InsertDataSetupRecordAsync(ByVal objDataSetupInformation As DataSetupInformation, ByVal userState As Object)
        If (Me.InsertDataSetupRecordOperationCompleted Is Nothing) Then
            ' The delegate is created only once per proxy instance.
            Me.InsertDataSetupRecordOperationCompleted = AddressOf Me.OnInsertDataSetupRecordOperationCompleted
        End If
        ' The outcome is reported through InsertDataSetupRecordCompleted.
        Me.InvokeAsync("InsertDataSetupRecord", New Object() {objDataSetupInformation}, Me.InsertDataSetupRecordOperationCompleted, userState)
    End Sub

    Private Sub OnInsertDataSetupRecordOperationCompleted(ByVal arg As Object)
        ' Skips raising the event when no one listens.
        If (Not (Me.InsertDataSetupRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the four completion values for subscribers.
            RaiseEvent InsertDataSetupRecordCompleted(Me, New InsertDataSetupRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Four child elements named uID, strDataPullName, strDatasourceIDs and datasetID.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDataSetupRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function GetDataSetupRecord(ByVal uID As Long, ByVal strDataPullName As String, ByVal strDatasourceIDs As String, ByVal datasetID As Long) As DataSetupInformation()
        ' The array is typed Object, so swapping uID and datasetID here would still compile yet
        ' send each value under the other's element name.
        Dim results() As Object = Me.Invoke("GetDataSetupRecord", New Object() {uID, strDataPullName, strDatasourceIDs, datasetID})
        ' Casts the reply to a DataSetupInformation array, which may be empty or Nothing.
        Return CType(results(0), DataSetupInformation())
    End Function

    Public Overloads Sub GetDataSetupRecordAsync(ByVal uID As Long, ByVal strDataPullName As String, ByVal strDatasourceIDs As String, ByVal datasetID As Long)
        ' Forwards all four values in the same order, with no userState.
        Me.GetDataSetupRecordAsync(uID, strDataPullName, strDatasourceIDs, datasetID, Nothing)
    End Sub

    Public Overloads Sub GetDataSetupRecordAsync(ByVal uID As Long, ByVal strDataPullName As String, ByVal strDatasourceIDs As String, ByVal datasetID As Long, ByVal userState As Object)
        If (Me.GetDataSetupRecordOperationCompleted Is Nothing) Then
            ' One-time creation of the completion delegate for GetDataSetupRecord.
            Me.GetDataSetupRecordOperationCompleted = AddressOf Me.OnGetDataSetupRecordOperationCompleted
        End If
        ' Keeps the same argument order as the synchronous call.
        Me.InvokeAsync("GetDataSetupRecord", New Object() {uID, strDataPullName, strDatasourceIDs, datasetID}, Me.GetDataSetupRecordOperationCompleted, userState)
    End Sub

    Private Sub OnGetDataSetupRecordOperationCompleted(ByVal arg As Object)
        ' The event is raised only when handlers exist.
        If (Not (Me.GetDataSetupRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Delivers the array result inside GetDataSetupRecordCompletedEventArgs.
            RaiseEvent GetDataSetupRecordCompleted(Me, New GetDataSetupRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' One child element, BusUnits, sent as a string.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDataSetupViewRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function GetDataSetupViewRecord(ByVal BusUnits As String) As DataSetupViewInformation()
        ' BusUnits is the only input.
        Dim results() As Object = Me.Invoke("GetDataSetupViewRecord", New Object() {BusUnits})
        ' Returns an array of DataSetupViewInformation.
        Return CType(results(0), DataSetupViewInformation())
    End Function

    Public Overloads Sub GetDataSetupViewRecordAsync(ByVal BusUnits As String)
        ' Convenience overload with Nothing as userState.
        Me.GetDataSetupViewRecordAsync(BusUnits, Nothing)
    End Sub

    Public Overloads Sub GetDataSetupViewRecordAsync(ByVal BusUnits As String, ByVal userState As Object)
        If (Me.GetDataSetupViewRecordOperationCompleted Is Nothing) Then
            ' The delegate is assigned on first use and reused afterwards.
            Me.GetDataSetupViewRecordOperationCompleted = AddressOf Me.OnGetDataSetupViewRecordOperationCompleted
        End If
        ' The reply reaches callers through GetDataSetupViewRecordCompleted.
        Me.InvokeAsync("GetDataSetupViewRecord", New Object() {BusUnits}, Me.GetDataSetupViewRecordOperationCompleted, userState)
    End Sub

    Private Sub OnGetDataSetupViewRecordOperationCompleted(ByVal arg As Object)
        ' Does nothing when there are no handlers.
        If (Not (Me.GetDataSetupViewRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Passes the results and the completion status through.
            RaiseEvent GetDataSetupViewRecordCompleted(Me, New GetDataSetupViewRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Two child elements, DatapullSesParentid then typeOfList.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDataSetupViewChildRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function GetDataSetupViewChildRecord(ByVal DatapullSesParentid As Long, ByVal typeOfList As Integer) As DataSetupViewChildInformation()
        ' The parent id is sent as a Long and typeOfList as an Integer; this code gives no meaning
        ' to particular typeOfList values.
        Dim results() As Object = Me.Invoke("GetDataSetupViewChildRecord", New Object() {DatapullSesParentid, typeOfList})
        ' Returns an array of DataSetupViewChildInformation.
        Return CType(results(0), DataSetupViewChildInformation())
    End Function

    Public Overloads Sub GetDataSetupViewChildRecordAsync(ByVal DatapullSesParentid As Long, ByVal typeOfList As Integer)
        ' Forwards both values with no userState.
        Me.GetDataSetupViewChildRecordAsync(DatapullSesParentid, typeOfList, Nothing)
    End Sub

    Public Overloads Sub GetDataSetupViewChildRecordAsync(ByVal DatapullSesParentid As Long, ByVal typeOfList As Integer, ByVal userState As Object)
        If (Me.GetDataSetupViewChildRecordOperationCompleted Is Nothing) Then
            ' Lazy one-time delegate creation.
            Me.GetDataSetupViewChildRecordOperationCompleted = AddressOf Me.OnGetDataSetupViewChildRecordOperationCompleted
        End If
        ' Same argument order as the synchronous call.
        Me.InvokeAsync("GetDataSetupViewChildRecord", New Object() {DatapullSesParentid, typeOfList}, Me.GetDataSetupViewChildRecordOperationCompleted, userState)
    End Sub

    Private Sub OnGetDataSetupViewChildRecordOperationCompleted(ByVal arg As Object)
        ' Raises the event only when it has handlers.
        If (Not (Me.GetDataSetupViewChildRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Subscribers receive the child array and the completion status.
            RaiseEvent GetDataSetupViewChildRecordCompleted(Me, New GetDataSetupViewChildRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Uses the same DatapullSesParentid element name as GetDataSetupViewChildRecord.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDataSetupViewParentRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function GetDataSetupViewParentRecord(ByVal DatapullSesParentid As Long) As DataSetupViewInformation
        ' Takes the same parent id that GetDataSetupViewChildRecord takes as its first argument.
        Dim results() As Object = Me.Invoke("GetDataSetupViewParentRecord", New Object() {DatapullSesParentid})
        ' Returns a single DataSetupViewInformation rather than the array GetDataSetupViewRecord
        ' returns; CType passes a Nothing result through unchanged.
        Return CType(results(0), DataSetupViewInformation)
    End Function

    Public Overloads Sub GetDataSetupViewParentRecordAsync(ByVal DatapullSesParentid As Long)
        ' Convenience overload with Nothing as userState.
        Me.GetDataSetupViewParentRecordAsync(DatapullSesParentid, Nothing)
    End Sub

    Public Overloads Sub GetDataSetupViewParentRecordAsync(ByVal DatapullSesParentid As Long, ByVal userState As Object)
        If (Me.GetDataSetupViewParentRecordOperationCompleted Is Nothing) Then
            ' Created once per proxy instance.
            Me.GetDataSetupViewParentRecordOperationCompleted = AddressOf Me.OnGetDataSetupViewParentRecordOperationCompleted
        End If
        ' The reply arrives through GetDataSetupViewParentRecordCompleted.
        Me.InvokeAsync("GetDataSetupViewParentRecord", New Object() {DatapullSesParentid}, Me.GetDataSetupViewParentRecordOperationCompleted, userState)
    End Sub

    Private Sub OnGetDataSetupViewParentRecordOperationCompleted(ByVal arg As Object)
        ' The event is raised only when handlers are attached.
        If (Not (Me.GetDataSetupViewParentRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the single parent record and the completion status for subscribers.
            RaiseEvent GetDataSetupViewParentRecordCompleted(Me, New GetDataSetupViewParentRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

End Class
