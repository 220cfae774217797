' Wraps remote SOAP operations as methods of a client proxy built on SoapHttpClientProtocol. Each
' operation comes in three forms: a blocking function, a short async overload and a full async
' overload. The blocking function packs its arguments into an object array, calls Invoke and casts
' the first result element to the declared return type. The short async overload forwards with a
' Nothing user state. The full async overload creates a cached completion callback on first use
' and calls InvokeAsync, and the base class later runs the matching private
' On...OperationCompleted handler, which raises the ...Completed event only when a handler is
' attached. The name string passed to Invoke and InvokeAsync must equal the blocking method's
' name, because the base class reads that method's SOAP attribute and parameter list to build the
' message for both the blocking and async paths.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class TelvinoInterface
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateMeasureNominalInformation", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdateMeasureNominalInformation(ByVal objMeasureNominalInformation As MeasureNominalInformation, ByVal shiftFlag As Integer) As String
        ' Invoke blocks until the reply arrives and maps the array elements to this method's
        ' parameters by position, so the array must stay in the same order as the signature. A
        ' SOAP fault returned by the service is thrown here as a SoapException instead of coming
        ' back as a return value.
        Dim results() As Object = Me.Invoke("UpdateMeasureNominalInformation", New Object() {objMeasureNominalInformation, shiftFlag})
        ' With the wrapped document style the return value is the first element of the results
        ' array, and here that string is handed back unchanged.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub UpdateMeasureNominalInformationAsync(ByVal objMeasureNominalInformation As MeasureNominalInformation, ByVal shiftFlag As Integer)
        ' Passing Nothing means every call started through this overload carries the same
        ' UserState. A subscriber to the completed event therefore cannot tell these calls apart.
        Me.UpdateMeasureNominalInformationAsync(objMeasureNominalInformation, shiftFlag, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UpdateMeasureNominalInformationAsync(ByVal objMeasureNominalInformation As MeasureNominalInformation, ByVal shiftFlag As Integer, ByVal userState As Object)
        ' The callback delegate is built on the first asynchronous call and kept in a field, so
        ' later calls reuse it instead of allocating a new delegate each time.
        If (Me.UpdateMeasureNominalInformationOperationCompleted Is Nothing) Then
            ' AddressOf binds to this instance, so completions are routed back to the proxy object
            ' that started the call.
            Me.UpdateMeasureNominalInformationOperationCompleted = AddressOf Me.OnUpdateMeasureNominalInformationOperationCompleted
        End If
        ' InvokeAsync returns at once. The base class captures the current synchronization context
        ' and runs the completion callback on it, for example a UI thread, rather than on an
        ' arbitrary pool thread. The base class also uses userState to track and cancel
        ' outstanding calls, so a non-Nothing token should not be reused while an earlier call
        ' with it is still running.
        Me.InvokeAsync("UpdateMeasureNominalInformation", New Object() {objMeasureNominalInformation, shiftFlag}, Me.UpdateMeasureNominalInformationOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' The completion arrives as a plain Object because the SendOrPostCallback delegate taken by
    ''' InvokeAsync has a single untyped parameter.
    ''' </summary>
    Private Sub OnUpdateMeasureNominalInformationOperationCompleted(ByVal arg As Object)
        ' Checks the event's delegate field directly. With no handler attached, the outcome of the
        ' call is dropped and no event args object is built.
        If (Not (Me.UpdateMeasureNominalInformationCompletedEvent) Is Nothing) Then
            ' The base class hands this callback an InvokeCompletedEventArgs, so the cast holds
            ' for calls started by the async overload above.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are copied into a typed args object. A
            ' failed call still raises the event with the exception in Error instead of throwing,
            ' so subscribers must check Error and Cancelled before reading a result.
            RaiseEvent UpdateMeasureNominalInformationCompleted(Me, New UpdateMeasureNominalInformationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AddNominalInformation", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function AddNominalInformation(ByVal objNominalInformation As NominalInformation) As String
        ' The single complex argument is written by XmlSerializer from its public fields and
        ' properties, so only those members reach the service.
        Dim results() As Object = Me.Invoke("AddNominalInformation", New Object() {objNominalInformation})
        ' The meaning of the returned string is decided by the service; this method does no
        ' checking of its own.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub AddNominalInformationAsync(ByVal objNominalInformation As NominalInformation)
        Me.AddNominalInformationAsync(objNominalInformation, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub AddNominalInformationAsync(ByVal objNominalInformation As NominalInformation, ByVal userState As Object)
        If (Me.AddNominalInformationOperationCompleted Is Nothing) Then
            Me.AddNominalInformationOperationCompleted = AddressOf Me.OnAddNominalInformationOperationCompleted
        End If
        ' The argument array built here matches the one in AddNominalInformation, so the blocking
        ' and async paths send an identical message.
        Me.InvokeAsync("AddNominalInformation", New Object() {objNominalInformation}, Me.AddNominalInformationOperationCompleted, userState)
    End Sub
    
    Private Sub OnAddNominalInformationOperationCompleted(ByVal arg As Object)
        ' Without a subscriber, every AddNominalInformationAsync completion goes unobserved,
        ' including any error it carried.
        If (Not (Me.AddNominalInformationCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed args object is built only here, after the subscriber check, so its cost is
            ' paid only when someone is listening.
            RaiseEvent AddNominalInformationCompleted(Me, New AddNominalInformationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetManageDataSetupList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetManageDataSetupList(ByVal bUnitID As String, ByVal pNumber As String, ByVal uID As Long) As ManageDataInformation()
        ' bUnitID and pNumber are strings and may be Nothing, whereas uID is a Long value and is
        ' always sent as a number, 0 when left at its default.
        Dim results() As Object = Me.Invoke("GetManageDataSetupList", New Object() {bUnitID, pNumber, uID})
        ' The reply has already been deserialized into a new ManageDataInformation array. The cast
        ' only retypes it and would throw InvalidCastException if results(0) held a different
        ' type.
        Return CType(results(0),ManageDataInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetManageDataSetupListAsync(ByVal bUnitID As String, ByVal pNumber As String, ByVal uID As Long)
        ' The short overload adds only the Nothing user state; all three request arguments pass
        ' through in their original order.
        Me.GetManageDataSetupListAsync(bUnitID, pNumber, uID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetManageDataSetupListAsync(ByVal bUnitID As String, ByVal pNumber As String, ByVal uID As Long, ByVal userState As Object)
        If (Me.GetManageDataSetupListOperationCompleted Is Nothing) Then
            Me.GetManageDataSetupListOperationCompleted = AddressOf Me.OnGetManageDataSetupListOperationCompleted
        End If
        ' The three arguments here must stay in the same order as in GetManageDataSetupList,
        ' because both calls are resolved through that method's parameter list.
        Me.InvokeAsync("GetManageDataSetupList", New Object() {bUnitID, pNumber, uID}, Me.GetManageDataSetupListOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetManageDataSetupListOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetManageDataSetupListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Subscribers receive the array through the event args built from invokeArgs.Results
            ' rather than through a return value.
            RaiseEvent GetManageDataSetupListCompleted(Me, New GetManageDataSetupListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetManageDataTracefieldsList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetManageDataTracefieldsList(ByVal dSetID As String, ByVal nOfRecords As Long, ByVal iDateOptional As Integer, ByVal startDate As Date, ByVal endDate As Date, ByVal strSequence As String, ByVal iBatchId As Long, ByVal iInfoID As Integer) As ManageDataInformation()
        ' Eight arguments are passed by position. Date is a value type, so startDate and endDate
        ' are always transmitted; the signature gives no way to leave them out.
        Dim results() As Object = Me.Invoke("GetManageDataTracefieldsList", New Object() {dSetID, nOfRecords, iDateOptional, startDate, endDate, strSequence, iBatchId, iInfoID})
        ' Same array result type as GetManageDataSetupList, so callers of either operation can
        ' share the same ManageDataInformation handling.
        Return CType(results(0),ManageDataInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetManageDataTracefieldsListAsync(ByVal dSetID As String, ByVal nOfRecords As Long, ByVal iDateOptional As Integer, ByVal startDate As Date, ByVal endDate As Date, ByVal strSequence As String, ByVal iBatchId As Long, ByVal iInfoID As Integer)
        ' Forwards all eight arguments unchanged and adds Nothing as the user state.
        Me.GetManageDataTracefieldsListAsync(dSetID, nOfRecords, iDateOptional, startDate, endDate, strSequence, iBatchId, iInfoID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetManageDataTracefieldsListAsync(ByVal dSetID As String, ByVal nOfRecords As Long, ByVal iDateOptional As Integer, ByVal startDate As Date, ByVal endDate As Date, ByVal strSequence As String, ByVal iBatchId As Long, ByVal iInfoID As Integer, ByVal userState As Object)
        If (Me.GetManageDataTracefieldsListOperationCompleted Is Nothing) Then
            Me.GetManageDataTracefieldsListOperationCompleted = AddressOf Me.OnGetManageDataTracefieldsListOperationCompleted
        End If
        ' This is the longest argument list in the class. If a parameter is added or moved, this
        ' array and the one in the blocking method must change together.
        Me.InvokeAsync("GetManageDataTracefieldsList", New Object() {dSetID, nOfRecords, iDateOptional, startDate, endDate, strSequence, iBatchId, iInfoID}, Me.GetManageDataTracefieldsListOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetManageDataTracefieldsListOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetManageDataTracefieldsListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The event is raised from the context captured when GetManageDataTracefieldsListAsync
            ' was called.
            RaiseEvent GetManageDataTracefieldsListCompleted(Me, New GetManageDataTracefieldsListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetManageDataValuesList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetManageDataValuesList(ByVal lHeaderID As Long, ByVal lFeatureID As Long) As MeasValuesInformation()
        ' Both identifiers are Long values, so neither can be omitted; each is sent even when it
        ' is 0.
        Dim results() As Object = Me.Invoke("GetManageDataValuesList", New Object() {lHeaderID, lFeatureID})
        ' Returns an array of MeasValuesInformation, unlike UpdateManageActualValue, which returns
        ' a single object of that type.
        Return CType(results(0),MeasValuesInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetManageDataValuesListAsync(ByVal lHeaderID As Long, ByVal lFeatureID As Long)
        ' Forwards the two identifiers with Nothing as the user state.
        Me.GetManageDataValuesListAsync(lHeaderID, lFeatureID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetManageDataValuesListAsync(ByVal lHeaderID As Long, ByVal lFeatureID As Long, ByVal userState As Object)
        If (Me.GetManageDataValuesListOperationCompleted Is Nothing) Then
            Me.GetManageDataValuesListOperationCompleted = AddressOf Me.OnGetManageDataValuesListOperationCompleted
        End If
        ' The name string must match GetManageDataValuesList exactly, or the base class cannot
        ' find the method metadata it needs to serialize the request.
        Me.InvokeAsync("GetManageDataValuesList", New Object() {lHeaderID, lFeatureID}, Me.GetManageDataValuesListOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetManageDataValuesListOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetManageDataValuesListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Cancelled is set when the call was stopped through the base class's CancelAsync with
            ' this call's user state.
            RaiseEvent GetManageDataValuesListCompleted(Me, New GetManageDataValuesListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteManageDataValueByID", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DeleteManageDataValueByID(ByVal lMeasDataID As Long) As Integer
        ' Sends one Long identifier and waits for the integer the service returns.
        Dim results() As Object = Me.Invoke("DeleteManageDataValueByID", New Object() {lMeasDataID})
        ' results(0) holds a boxed Integer, and CType unboxes it. What the number signifies is set
        ' by the service.
        Return CType(results(0),Integer)
    End Function
    
    '''<remarks/>
    Public Overloads Sub DeleteManageDataValueByIDAsync(ByVal lMeasDataID As Long)
        ' Forwards the single identifier with no user state.
        Me.DeleteManageDataValueByIDAsync(lMeasDataID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeleteManageDataValueByIDAsync(ByVal lMeasDataID As Long, ByVal userState As Object)
        If (Me.DeleteManageDataValueByIDOperationCompleted Is Nothing) Then
            Me.DeleteManageDataValueByIDOperationCompleted = AddressOf Me.OnDeleteManageDataValueByIDOperationCompleted
        End If
        ' Uses the same one-element array layout as DeleteManageDataValueByID.
        Me.InvokeAsync("DeleteManageDataValueByID", New Object() {lMeasDataID}, Me.DeleteManageDataValueByIDOperationCompleted, userState)
    End Sub
    
    Private Sub OnDeleteManageDataValueByIDOperationCompleted(ByVal arg As Object)
        If (Not (Me.DeleteManageDataValueByIDCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' A failed delete is reported through the Error property of the event args, not by an
            ' exception on this thread.
            RaiseEvent DeleteManageDataValueByIDCompleted(Me, New DeleteManageDataValueByIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateManageActualValue", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdateManageActualValue(ByVal lMeasDataID As Long, ByVal dActualValue As Double) As MeasValuesInformation
        ' dActualValue is sent as an XML double; values such as NaN or infinity are written in
        ' their XML schema text forms rather than rejected here.
        Dim results() As Object = Me.Invoke("UpdateManageActualValue", New Object() {lMeasDataID, dActualValue})
        ' The reply is a single MeasValuesInformation object, deserialized as a new instance.
        Return CType(results(0),MeasValuesInformation)
    End Function
    
    '''<remarks/>
    Public Overloads Sub UpdateManageActualValueAsync(ByVal lMeasDataID As Long, ByVal dActualValue As Double)
        ' Passes both arguments through with Nothing as the user state.
        Me.UpdateManageActualValueAsync(lMeasDataID, dActualValue, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UpdateManageActualValueAsync(ByVal lMeasDataID As Long, ByVal dActualValue As Double, ByVal userState As Object)
        If (Me.UpdateManageActualValueOperationCompleted Is Nothing) Then
            Me.UpdateManageActualValueOperationCompleted = AddressOf Me.OnUpdateManageActualValueOperationCompleted
        End If
        ' The argument pair here must stay in the same order as the signature of
        ' UpdateManageActualValue.
        Me.InvokeAsync("UpdateManageActualValue", New Object() {lMeasDataID, dActualValue}, Me.UpdateManageActualValueOperationCompleted, userState)
    End Sub
    
    Private Sub OnUpdateManageActualValueOperationCompleted(ByVal arg As Object)
        If (Not (Me.UpdateManageActualValueCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Subscribers receive the updated object only through the event args, since the async
            ' overloads return nothing.
            RaiseEvent UpdateManageActualValueCompleted(Me, New UpdateManageActualValueCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetManageDataCount", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetManageDataCount(ByVal objInfo As DeleteTracefieldInformation) As DeleteTracefieldInformation
        ' The same type is used for the request and the reply. The object passed in is serialized
        ' and is not updated in place.
        Dim results() As Object = Me.Invoke("GetManageDataCount", New Object() {objInfo})
        ' The returned DeleteTracefieldInformation is a separate instance built from the reply, so
        ' callers must use it instead of expecting changes on objInfo.
        Return CType(results(0),DeleteTracefieldInformation)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetManageDataCountAsync(ByVal objInfo As DeleteTracefieldInformation)
        ' Forwards objInfo with Nothing as the user state.
        Me.GetManageDataCountAsync(objInfo, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetManageDataCountAsync(ByVal objInfo As DeleteTracefieldInformation, ByVal userState As Object)
        If (Me.GetManageDataCountOperationCompleted Is Nothing) Then
            Me.GetManageDataCountOperationCompleted = AddressOf Me.OnGetManageDataCountOperationCompleted
        End If
        ' Because objInfo is sent by serialization, the completed event's result is again a new
        ' object rather than the one passed in here.
        Me.InvokeAsync("GetManageDataCount", New Object() {objInfo}, Me.GetManageDataCountOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetManageDataCountOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetManageDataCountCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Both the request object and the reply type are DeleteTracefieldInformation, but only
            ' the reply arrives in the event args.
            RaiseEvent GetManageDataCountCompleted(Me, New GetManageDataCountCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateTracefields", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdateTracefields(ByVal dHeaderID As Long, ByVal dDataSetID As Long) As Short
        ' Both identifiers are Long values and are serialized in the order shown.
        Dim results() As Object = Me.Invoke("UpdateTracefields", New Object() {dHeaderID, dDataSetID})
        ' The reply is a boxed Short, so the cast must match that width exactly to unbox without
        ' conversion.
        Return CType(results(0),Short)
    End Function
    
    '''<remarks/>
    Public Overloads Sub UpdateTracefieldsAsync(ByVal dHeaderID As Long, ByVal dDataSetID As Long)
        ' Forwards both identifiers with Nothing as the user state.
        Me.UpdateTracefieldsAsync(dHeaderID, dDataSetID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UpdateTracefieldsAsync(ByVal dHeaderID As Long, ByVal dDataSetID As Long, ByVal userState As Object)
        If (Me.UpdateTracefieldsOperationCompleted Is Nothing) Then
            Me.UpdateTracefieldsOperationCompleted = AddressOf Me.OnUpdateTracefieldsOperationCompleted
        End If
        ' Keep this array in step with the UpdateTracefields signature if either parameter
        ' changes.
        Me.InvokeAsync("UpdateTracefields", New Object() {dHeaderID, dDataSetID}, Me.UpdateTracefieldsOperationCompleted, userState)
    End Sub
    
    Private Sub OnUpdateTracefieldsOperationCompleted(ByVal arg As Object)
        If (Not (Me.UpdateTracefieldsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The Short result reaches subscribers through the event args built from
            ' invokeArgs.Results.
            RaiseEvent UpdateTracefieldsCompleted(Me, New UpdateTracefieldsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CopyTemplates", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CopyTemplates(ByVal strGDZ As String, ByVal strNOM As String, ByVal strJPG As String, ByVal strDataSet As String, ByVal strPid As String, ByVal strReportName As String) As String
        ' All six parameters are strings, so the compiler cannot catch two arguments swapped at a
        ' call site; only their position decides which value the service receives.
        Dim results() As Object = Me.Invoke("CopyTemplates", New Object() {strGDZ, strNOM, strJPG, strDataSet, strPid, strReportName})
        ' The string reply comes back unchanged; its content is defined by the service.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub CopyTemplatesAsync(ByVal strGDZ As String, ByVal strNOM As String, ByVal strJPG As String, ByVal strDataSet As String, ByVal strPid As String, ByVal strReportName As String)
        ' Passes all six strings through in order, adding Nothing as the user state.
        Me.CopyTemplatesAsync(strGDZ, strNOM, strJPG, strDataSet, strPid, strReportName, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CopyTemplatesAsync(ByVal strGDZ As String, ByVal strNOM As String, ByVal strJPG As String, ByVal strDataSet As String, ByVal strPid As String, ByVal strReportName As String, ByVal userState As Object)
        If (Me.CopyTemplatesOperationCompleted Is Nothing) Then
            Me.CopyTemplatesOperationCompleted = AddressOf Me.OnCopyTemplatesOperationCompleted
        End If
        ' The six-element array here must list the strings in exactly the same order as in
        ' CopyTemplates.
        Me.InvokeAsync("CopyTemplates", New Object() {strGDZ, strNOM, strJPG, strDataSet, strPid, strReportName}, Me.CopyTemplatesOperationCompleted, userState)
    End Sub
    
    Private Sub OnCopyTemplatesOperationCompleted(ByVal arg As Object)
        If (Not (Me.CopyTemplatesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Any failure of the remote copy is carried in Error rather than thrown here.
            RaiseEvent CopyTemplatesCompleted(Me, New CopyTemplatesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CopyData", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CopyData(ByVal strCSV As String, ByVal strPartName As String, ByVal strDataSetName As String) As String
        ' Three string parameters of the same type are passed by position, so their order at every
        ' call site matters.
        Dim results() As Object = Me.Invoke("CopyData", New Object() {strCSV, strPartName, strDataSetName})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub CopyDataAsync(ByVal strCSV As String, ByVal strPartName As String, ByVal strDataSetName As String)
        ' Forwards the three strings with Nothing as the user state.
        Me.CopyDataAsync(strCSV, strPartName, strDataSetName, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CopyDataAsync(ByVal strCSV As String, ByVal strPartName As String, ByVal strDataSetName As String, ByVal userState As Object)
        If (Me.CopyDataOperationCompleted Is Nothing) Then
            Me.CopyDataOperationCompleted = AddressOf Me.OnCopyDataOperationCompleted
        End If
        ' Uses the same three-element layout as CopyData, so both paths send the same message.
        Me.InvokeAsync("CopyData", New Object() {strCSV, strPartName, strDataSetName}, Me.CopyDataOperationCompleted, userState)
    End Sub
    
    Private Sub OnCopyDataOperationCompleted(ByVal arg As Object)
        If (Not (Me.CopyDataCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Subscribers get the reply string through the event args built from
            ' invokeArgs.Results.
            RaiseEvent CopyDataCompleted(Me, New CopyDataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDashboardReportInfo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetDashboardReportInfo() As ReportInformation()
        ' New Object(-1) {} declares an upper bound of -1, which makes an empty array and matches
        ' the empty parameter list of this operation.
        Dim results() As Object = Me.Invoke("GetDashboardReportInfo", New Object(-1) {})
        ' The reply is cast to a ReportInformation array.
        Return CType(results(0),ReportInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetDashboardReportInfoAsync()
        ' With no request parameters, the two async overloads differ only in whether a user state
        ' is supplied.
        Me.GetDashboardReportInfoAsync(Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetDashboardReportInfoAsync(ByVal userState As Object)
        If (Me.GetDashboardReportInfoOperationCompleted Is Nothing) Then
            Me.GetDashboardReportInfoOperationCompleted = AddressOf Me.OnGetDashboardReportInfoOperationCompleted
        End If
        ' An empty argument array is used here too, matching GetDashboardReportInfo.
        Me.InvokeAsync("GetDashboardReportInfo", New Object(-1) {}, Me.GetDashboardReportInfoOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetDashboardReportInfoOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetDashboardReportInfoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The array result reaches subscribers through the event args, since the async
            ' overloads return nothing.
            RaiseEvent GetDashboardReportInfoCompleted(Me, New GetDashboardReportInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetReportType", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetReportType(ByVal intReportID As Integer) As ReportTypeInformation()
        ' Sends one Integer identifier; as a value type it is always transmitted.
        Dim results() As Object = Me.Invoke("GetReportType", New Object() {intReportID})
        ' The reply is an array of ReportTypeInformation rather than a single object.
        Return CType(results(0),ReportTypeInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetReportTypeAsync(ByVal intReportID As Integer)
        ' Forwards intReportID with Nothing as the user state.
        Me.GetReportTypeAsync(intReportID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetReportTypeAsync(ByVal intReportID As Integer, ByVal userState As Object)
        If (Me.GetReportTypeOperationCompleted Is Nothing) Then
            Me.GetReportTypeOperationCompleted = AddressOf Me.OnGetReportTypeOperationCompleted
        End If
        ' The one-element array matches the parameter list of GetReportType.
        Me.InvokeAsync("GetReportType", New Object() {intReportID}, Me.GetReportTypeOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetReportTypeOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetReportTypeCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Errors from this lookup arrive in the event args rather than being thrown on the
            ' caller's thread.
            RaiseEvent GetReportTypeCompleted(Me, New GetReportTypeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetDashboardReportParameters", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SetDashboardReportParameters(ByVal objDBRInfo As DBReportInformation) As String
        ' The DBReportInformation argument is serialized from its public members into the request
        ' body.
        Dim results() As Object = Me.Invoke("SetDashboardReportParameters", New Object() {objDBRInfo})
        ' A string reply is returned as is; its content is set by the service.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SetDashboardReportParametersAsync(ByVal objDBRInfo As DBReportInformation)
        ' Forwards objDBRInfo with Nothing as the user state.
        Me.SetDashboardReportParametersAsync(objDBRInfo, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetDashboardReportParametersAsync(ByVal objDBRInfo As DBReportInformation, ByVal userState As Object)
        If (Me.SetDashboardReportParametersOperationCompleted Is Nothing) Then
            Me.SetDashboardReportParametersOperationCompleted = AddressOf Me.OnSetDashboardReportParametersOperationCompleted
        End If
        ' Shares the request layout of SetDashboardReportParameters, so the blocking and async
        ' forms reach the service identically.
        Me.InvokeAsync("SetDashboardReportParameters", New Object() {objDBRInfo}, Me.SetDashboardReportParametersOperationCompleted, userState)
    End Sub
    
    Private Sub OnSetDashboardReportParametersOperationCompleted(ByVal arg As Object)
        If (Not (Me.SetDashboardReportParametersCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' As with every completion handler in this class, the event is raised only when a
            ' subscriber is attached; otherwise the outcome is dropped.
            RaiseEvent SetDashboardReportParametersCompleted(Me, New SetDashboardReportParametersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
