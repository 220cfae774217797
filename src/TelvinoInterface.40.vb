' Acts as a SOAP client for a remote web service, turning local calls into XML requests and the
' replies back into typed objects such as device, data source, translator and contact records.
' Each operation comes as a blocking function that calls the inherited Invoke and casts the first
' result, plus a pair of Async subs that pass the same name and argument array to InvokeAsync. A
' completion callback is kept in a per-operation delegate field, created on first async use, and
' raises the matching Completed event with the outcome. The operation name string, argument order
' and parameter names must stay in step with the SoapDocumentMethod attribute and the service
' contract. The base class looks the method up by that name and serializes the arguments in
' wrapped literal style.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class TelvinoInterface
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDataSourcedropdown", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetDataSourcedropdown(ByVal uID As Long) As DataSourceInformation()
        ' Invoke finds this method's SOAP metadata by the name "GetDataSourcedropdown", so the
        ' string must match the function name exactly. The argument array is matched to the
        ' declared parameters by position. In wrapped style the parameter name uID becomes the XML
        ' element name, so renaming it changes the request. A SOAP fault or transport error
        ' surfaces here as an exception, not as a return value.
        Dim results() As Object = Me.Invoke("GetDataSourcedropdown", New Object() {uID})
        ' Invoke returns the response values with the return value in slot 0, and the cast turns
        ' it into the typed array. A missing or nil result element arrives as Nothing rather than
        ' an empty array, so callers should be ready for both.
        Return CType(results(0),DataSourceInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetDataSourcedropdownAsync(ByVal uID As Long)
        ' Passing Nothing as userState means the Completed event carries no token, so a handler
        ' cannot tell two overlapping calls of this operation apart.
        Me.GetDataSourcedropdownAsync(uID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetDataSourcedropdownAsync(ByVal uID As Long, ByVal userState As Object)
        ' The callback delegate is built on the first async call and stored on the instance. Later
        ' calls reuse it, so the check only avoids creating a new delegate each time.
        If (Me.GetDataSourcedropdownOperationCompleted Is Nothing) Then
            ' AddressOf wraps the private handler in a delegate taking a single Object, which is
            ' the shape InvokeAsync calls back with.
            Me.GetDataSourcedropdownOperationCompleted = AddressOf Me.OnGetDataSourcedropdownOperationCompleted
        End If
        ' InvokeAsync returns at once while the request runs in the background. Later the base
        ' class calls the stored callback through the synchronization context captured now, so a
        ' UI thread that starts the call receives the event on that thread. userState travels
        ' unchanged to the event's UserState.
        Me.InvokeAsync("GetDataSourcedropdown", New Object() {uID}, Me.GetDataSourcedropdownOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs when the background request finishes, whether it succeeded, failed or was cancelled. A
    ''' failure arrives in invokeArgs.Error instead of being thrown.
    ''' </summary>
    Private Sub OnGetDataSourcedropdownOperationCompleted(ByVal arg As Object)
        ' GetDataSourcedropdownCompletedEvent is the hidden delegate field Visual Basic generates
        ' for the GetDataSourcedropdownCompleted event. With no handler attached it is Nothing,
        ' and the outcome is dropped without building event arguments.
        If (Not (Me.GetDataSourcedropdownCompletedEvent) Is Nothing) Then
            ' The cast is needed because the callback receives a plain Object, though the base
            ' class hands in an InvokeCompletedEventArgs.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results is the raw object array from the response, with the returned
            ' DataSourceInformation array in slot 0. Error, Cancelled and UserState are passed on
            ' so a handler can check for a fault or cancellation before touching the result.
            RaiseEvent GetDataSourcedropdownCompleted(Me, New GetDataSourcedropdownCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDataSourcedropdownFilterList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetDataSourcedropdownFilterList(ByVal uID As Long) As DataSourceInformation()
        ' Same request and reply shapes as GetDataSourcedropdown, but sent under the action and
        ' element name GetDataSourcedropdownFilterList. Since both return the same type, only this
        ' name decides which server operation answers.
        Dim results() As Object = Me.Invoke("GetDataSourcedropdownFilterList", New Object() {uID})
        Return CType(results(0),DataSourceInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetDataSourcedropdownFilterListAsync(ByVal uID As Long)
        Me.GetDataSourcedropdownFilterListAsync(uID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetDataSourcedropdownFilterListAsync(ByVal uID As Long, ByVal userState As Object)
        If (Me.GetDataSourcedropdownFilterListOperationCompleted Is Nothing) Then
            ' This operation has its own delegate field and handler, so its completion raises only
            ' GetDataSourcedropdownFilterListCompleted, never the unfiltered dropdown event.
            Me.GetDataSourcedropdownFilterListOperationCompleted = AddressOf Me.OnGetDataSourcedropdownFilterListOperationCompleted
        End If
        Me.InvokeAsync("GetDataSourcedropdownFilterList", New Object() {uID}, Me.GetDataSourcedropdownFilterListOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetDataSourcedropdownFilterListOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetDataSourcedropdownFilterListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetDataSourcedropdownFilterListCompleted(Me, New GetDataSourcedropdownFilterListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDeviceInformationList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetDeviceInformationList(ByVal PARTID As Long) As DeviceInformation()
        ' PARTID is sent as an XML element named PARTID inside the wrapper, so its exact spelling,
        ' case included, is part of the wire contract. Long maps to the XML schema long type.
        Dim results() As Object = Me.Invoke("GetDeviceInformationList", New Object() {PARTID})
        Return CType(results(0),DeviceInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetDeviceInformationListAsync(ByVal PARTID As Long)
        Me.GetDeviceInformationListAsync(PARTID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetDeviceInformationListAsync(ByVal PARTID As Long, ByVal userState As Object)
        If (Me.GetDeviceInformationListOperationCompleted Is Nothing) Then
            Me.GetDeviceInformationListOperationCompleted = AddressOf Me.OnGetDeviceInformationListOperationCompleted
        End If
        ' The array must list PARTID just as the synchronous call does, because both paths
        ' serialize through the same method metadata.
        Me.InvokeAsync("GetDeviceInformationList", New Object() {PARTID}, Me.GetDeviceInformationListOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetDeviceInformationListOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetDeviceInformationListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetDeviceInformationListCompleted(Me, New GetDeviceInformationListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDeviceList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetDeviceList(ByVal lDeviceID As Long, ByVal lUserID As Long, ByVal lGroupID As Integer) As DeviceInformation()
        ' The values go in declared order: lDeviceID, lUserID, lGroupID. Mapping is by position,
        ' so reordering the array would send values under the wrong element names. lGroupID is an
        ' Integer while the two ids before it are Long.
        Dim results() As Object = Me.Invoke("GetDeviceList", New Object() {lDeviceID, lUserID, lGroupID})
        Return CType(results(0),DeviceInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetDeviceListAsync(ByVal lDeviceID As Long, ByVal lUserID As Long, ByVal lGroupID As Integer)
        ' Both overloads end in the same InvokeAsync call, so they differ only in the UserState
        ' the handler sees.
        Me.GetDeviceListAsync(lDeviceID, lUserID, lGroupID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetDeviceListAsync(ByVal lDeviceID As Long, ByVal lUserID As Long, ByVal lGroupID As Integer, ByVal userState As Object)
        If (Me.GetDeviceListOperationCompleted Is Nothing) Then
            Me.GetDeviceListOperationCompleted = AddressOf Me.OnGetDeviceListOperationCompleted
        End If
        ' The argument array repeats the synchronous order. A change to the parameter list has to
        ' be made in both places and in both Async overloads.
        Me.InvokeAsync("GetDeviceList", New Object() {lDeviceID, lUserID, lGroupID}, Me.GetDeviceListOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetDeviceListOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetDeviceListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetDeviceListCompleted(Me, New GetDeviceListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/InsertDeviceRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function InsertDeviceRecord(ByVal deviceInfo As DeviceInformation) As DeviceInformation
        ' The whole DeviceInformation object is serialized into the request, so any public member
        ' added to that class is sent as well.
        Dim results() As Object = Me.Invoke("InsertDeviceRecord", New Object() {deviceInfo})
        ' The reply is a single object, not an array. It is deserialized into a new
        ' DeviceInformation instance, so deviceInfo is left as it was, and callers wanting the
        ' server's copy must use this return value.
        Return CType(results(0),DeviceInformation)
    End Function
    
    '''<remarks/>
    Public Overloads Sub InsertDeviceRecordAsync(ByVal deviceInfo As DeviceInformation)
        Me.InsertDeviceRecordAsync(deviceInfo, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub InsertDeviceRecordAsync(ByVal deviceInfo As DeviceInformation, ByVal userState As Object)
        If (Me.InsertDeviceRecordOperationCompleted Is Nothing) Then
            Me.InsertDeviceRecordOperationCompleted = AddressOf Me.OnInsertDeviceRecordOperationCompleted
        End If
        Me.InvokeAsync("InsertDeviceRecord", New Object() {deviceInfo}, Me.InsertDeviceRecordOperationCompleted, userState)
    End Sub
    
    Private Sub OnInsertDeviceRecordOperationCompleted(ByVal arg As Object)
        If (Not (Me.InsertDeviceRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The handler finds the deserialized DeviceInformation in slot 0 of Results, or
            ' Nothing in that slot when Error is set.
            RaiseEvent InsertDeviceRecordCompleted(Me, New InsertDeviceRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateDeviceRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdateDeviceRecord(ByVal deviceInfo As DeviceInformation) As DeviceInformation
        ' Same request and reply shapes as InsertDeviceRecord; only the operation name separates
        ' an update from an insert. Copying one method into the other without changing both the
        ' attribute and the Invoke string would call the wrong server operation.
        Dim results() As Object = Me.Invoke("UpdateDeviceRecord", New Object() {deviceInfo})
        Return CType(results(0),DeviceInformation)
    End Function
    
    '''<remarks/>
    Public Overloads Sub UpdateDeviceRecordAsync(ByVal deviceInfo As DeviceInformation)
        Me.UpdateDeviceRecordAsync(deviceInfo, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UpdateDeviceRecordAsync(ByVal deviceInfo As DeviceInformation, ByVal userState As Object)
        If (Me.UpdateDeviceRecordOperationCompleted Is Nothing) Then
            Me.UpdateDeviceRecordOperationCompleted = AddressOf Me.OnUpdateDeviceRecordOperationCompleted
        End If
        ' The update has its own callback field, so insert and update completions raise separate
        ' events even when started back to back.
        Me.InvokeAsync("UpdateDeviceRecord", New Object() {deviceInfo}, Me.UpdateDeviceRecordOperationCompleted, userState)
    End Sub
    
    Private Sub OnUpdateDeviceRecordOperationCompleted(ByVal arg As Object)
        If (Not (Me.UpdateDeviceRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent UpdateDeviceRecordCompleted(Me, New UpdateDeviceRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteDeviceRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DeleteDeviceRecord(ByVal lDeviceID As Long) As DeviceInformation
        ' Takes only the id yet still returns a DeviceInformation, so the reply is a record, not a
        ' success flag. What that record holds is up to the service.
        Dim results() As Object = Me.Invoke("DeleteDeviceRecord", New Object() {lDeviceID})
        Return CType(results(0),DeviceInformation)
    End Function
    
    '''<remarks/>
    Public Overloads Sub DeleteDeviceRecordAsync(ByVal lDeviceID As Long)
        Me.DeleteDeviceRecordAsync(lDeviceID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeleteDeviceRecordAsync(ByVal lDeviceID As Long, ByVal userState As Object)
        If (Me.DeleteDeviceRecordOperationCompleted Is Nothing) Then
            Me.DeleteDeviceRecordOperationCompleted = AddressOf Me.OnDeleteDeviceRecordOperationCompleted
        End If
        Me.InvokeAsync("DeleteDeviceRecord", New Object() {lDeviceID}, Me.DeleteDeviceRecordOperationCompleted, userState)
    End Sub
    
    Private Sub OnDeleteDeviceRecordOperationCompleted(ByVal arg As Object)
        If (Not (Me.DeleteDeviceRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' When no handler is attached, the delete's outcome, including any error, is discarded
            ' by the check above, and nothing reports a failed async delete.
            RaiseEvent DeleteDeviceRecordCompleted(Me, New DeleteDeviceRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDataSetInformationList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetDataSetInformationList(ByVal pID As Long, ByVal dID As Long) As DataSet_DeviceInformation()
        ' pID and dID are sent in that order under those element names. The cast targets an array
        ' of DataSet_DeviceInformation, a separate type from the DeviceInformation arrays returned
        ' by the device calls.
        Dim results() As Object = Me.Invoke("GetDataSetInformationList", New Object() {pID, dID})
        Return CType(results(0),DataSet_DeviceInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetDataSetInformationListAsync(ByVal pID As Long, ByVal dID As Long)
        Me.GetDataSetInformationListAsync(pID, dID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetDataSetInformationListAsync(ByVal pID As Long, ByVal dID As Long, ByVal userState As Object)
        If (Me.GetDataSetInformationListOperationCompleted Is Nothing) Then
            Me.GetDataSetInformationListOperationCompleted = AddressOf Me.OnGetDataSetInformationListOperationCompleted
        End If
        Me.InvokeAsync("GetDataSetInformationList", New Object() {pID, dID}, Me.GetDataSetInformationListOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetDataSetInformationListOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetDataSetInformationListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Slot 0 of Results holds the DataSet_DeviceInformation array for the handler.
            RaiseEvent GetDataSetInformationListCompleted(Me, New GetDataSetInformationListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetTranslatorInformationList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetTranslatorInformationList() As TranslatorInformation()
        ' New Object(-1) {} builds a zero-length array, since -1 is the upper bound. The operation
        ' has no parameters, so the request carries only the empty wrapper element.
        Dim results() As Object = Me.Invoke("GetTranslatorInformationList", New Object(-1) {})
        Return CType(results(0),TranslatorInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetTranslatorInformationListAsync()
        Me.GetTranslatorInformationListAsync(Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetTranslatorInformationListAsync(ByVal userState As Object)
        If (Me.GetTranslatorInformationListOperationCompleted Is Nothing) Then
            Me.GetTranslatorInformationListOperationCompleted = AddressOf Me.OnGetTranslatorInformationListOperationCompleted
        End If
        ' The async path passes the same empty array, leaving userState as the only thing that
        ' sets one call apart from another.
        Me.InvokeAsync("GetTranslatorInformationList", New Object(-1) {}, Me.GetTranslatorInformationListOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetTranslatorInformationListOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetTranslatorInformationListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Slot 0 of Results holds the TranslatorInformation array.
            RaiseEvent GetTranslatorInformationListCompleted(Me, New GetTranslatorInformationListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateTranslatorInfo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdateTranslatorInfo(ByVal objTranslator As TranslatorInformation) As String
        Dim results() As Object = Me.Invoke("UpdateTranslatorInfo", New Object() {objTranslator})
        ' The reply is a plain string, so the update's outcome comes back as text rather than as a
        ' TranslatorInformation. A nil result element casts to Nothing.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub UpdateTranslatorInfoAsync(ByVal objTranslator As TranslatorInformation)
        Me.UpdateTranslatorInfoAsync(objTranslator, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UpdateTranslatorInfoAsync(ByVal objTranslator As TranslatorInformation, ByVal userState As Object)
        If (Me.UpdateTranslatorInfoOperationCompleted Is Nothing) Then
            Me.UpdateTranslatorInfoOperationCompleted = AddressOf Me.OnUpdateTranslatorInfoOperationCompleted
        End If
        Me.InvokeAsync("UpdateTranslatorInfo", New Object() {objTranslator}, Me.UpdateTranslatorInfoOperationCompleted, userState)
    End Sub
    
    Private Sub OnUpdateTranslatorInfoOperationCompleted(ByVal arg As Object)
        If (Not (Me.UpdateTranslatorInfoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The handler reads the reply string from slot 0 of Results.
            RaiseEvent UpdateTranslatorInfoCompleted(Me, New UpdateTranslatorInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetTranslatorInfo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetTranslatorInfo(ByVal TransID As Integer) As TranslatorInformation
        ' TransID is an Integer, unlike the Long tID and lGroupID taken by the other translator
        ' calls, so it is serialized as the XML schema int type. Ids outside the Integer range
        ' cannot be passed here.
        Dim results() As Object = Me.Invoke("GetTranslatorInfo", New Object() {TransID})
        Return CType(results(0),TranslatorInformation)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetTranslatorInfoAsync(ByVal TransID As Integer)
        Me.GetTranslatorInfoAsync(TransID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetTranslatorInfoAsync(ByVal TransID As Integer, ByVal userState As Object)
        If (Me.GetTranslatorInfoOperationCompleted Is Nothing) Then
            Me.GetTranslatorInfoOperationCompleted = AddressOf Me.OnGetTranslatorInfoOperationCompleted
        End If
        Me.InvokeAsync("GetTranslatorInfo", New Object() {TransID}, Me.GetTranslatorInfoOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetTranslatorInfoOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetTranslatorInfoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetTranslatorInfoCompleted(Me, New GetTranslatorInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/FindTranslatorList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function FindTranslatorList(ByVal lGroupID As Long) As TranslatorInformation()
        ' lGroupID is a Long here, while GetDeviceList takes a group id of the same name as an
        ' Integer. A group id passed to both must fit the Integer range for the device call.
        Dim results() As Object = Me.Invoke("FindTranslatorList", New Object() {lGroupID})
        Return CType(results(0),TranslatorInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub FindTranslatorListAsync(ByVal lGroupID As Long)
        Me.FindTranslatorListAsync(lGroupID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub FindTranslatorListAsync(ByVal lGroupID As Long, ByVal userState As Object)
        If (Me.FindTranslatorListOperationCompleted Is Nothing) Then
            Me.FindTranslatorListOperationCompleted = AddressOf Me.OnFindTranslatorListOperationCompleted
        End If
        Me.InvokeAsync("FindTranslatorList", New Object() {lGroupID}, Me.FindTranslatorListOperationCompleted, userState)
    End Sub
    
    Private Sub OnFindTranslatorListOperationCompleted(ByVal arg As Object)
        If (Not (Me.FindTranslatorListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent FindTranslatorListCompleted(Me, New FindTranslatorListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ActiveDeactiveDcsTranslator", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ActiveDeactiveDcsTranslator(ByVal tID As Long, ByVal iActive As Integer) As TranslatorInformation
        ' tID and iActive are sent in that order. iActive is an Integer whose accepted values are
        ' defined by the service, and the reply is a TranslatorInformation record.
        Dim results() As Object = Me.Invoke("ActiveDeactiveDcsTranslator", New Object() {tID, iActive})
        Return CType(results(0),TranslatorInformation)
    End Function
    
    '''<remarks/>
    Public Overloads Sub ActiveDeactiveDcsTranslatorAsync(ByVal tID As Long, ByVal iActive As Integer)
        Me.ActiveDeactiveDcsTranslatorAsync(tID, iActive, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ActiveDeactiveDcsTranslatorAsync(ByVal tID As Long, ByVal iActive As Integer, ByVal userState As Object)
        If (Me.ActiveDeactiveDcsTranslatorOperationCompleted Is Nothing) Then
            Me.ActiveDeactiveDcsTranslatorOperationCompleted = AddressOf Me.OnActiveDeactiveDcsTranslatorOperationCompleted
        End If
        ' The argument array keeps tID before iActive. Swapping them would send each value under
        ' the other's element name.
        Me.InvokeAsync("ActiveDeactiveDcsTranslator", New Object() {tID, iActive}, Me.ActiveDeactiveDcsTranslatorOperationCompleted, userState)
    End Sub
    
    Private Sub OnActiveDeactiveDcsTranslatorOperationCompleted(ByVal arg As Object)
        If (Not (Me.ActiveDeactiveDcsTranslatorCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ActiveDeactiveDcsTranslatorCompleted(Me, New ActiveDeactiveDcsTranslatorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetTranslatorextInformation", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetTranslatorextInformation(ByVal tID As Long) As String
        ' Returns the raw string for the given translator id. This client does nothing to it
        ' beyond the cast, so any structure inside it is left to the caller.
        Dim results() As Object = Me.Invoke("GetTranslatorextInformation", New Object() {tID})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetTranslatorextInformationAsync(ByVal tID As Long)
        Me.GetTranslatorextInformationAsync(tID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetTranslatorextInformationAsync(ByVal tID As Long, ByVal userState As Object)
        If (Me.GetTranslatorextInformationOperationCompleted Is Nothing) Then
            Me.GetTranslatorextInformationOperationCompleted = AddressOf Me.OnGetTranslatorextInformationOperationCompleted
        End If
        Me.InvokeAsync("GetTranslatorextInformation", New Object() {tID}, Me.GetTranslatorextInformationOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetTranslatorextInformationOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetTranslatorextInformationCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Slot 0 of Results holds that string as the service sent it.
            RaiseEvent GetTranslatorextInformationCompleted(Me, New GetTranslatorextInformationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetContactInformationList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetContactInformationList(ByVal strIds As String, ByVal iLookupTbl As Integer) As ContactInformation()
        ' strIds is a single string, so a list of ids has to be packed into it before the call, in
        ' whatever form the service accepts. iLookupTbl goes second as an Integer element.
        Dim results() As Object = Me.Invoke("GetContactInformationList", New Object() {strIds, iLookupTbl})
        Return CType(results(0),ContactInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetContactInformationListAsync(ByVal strIds As String, ByVal iLookupTbl As Integer)
        Me.GetContactInformationListAsync(strIds, iLookupTbl, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetContactInformationListAsync(ByVal strIds As String, ByVal iLookupTbl As Integer, ByVal userState As Object)
        If (Me.GetContactInformationListOperationCompleted Is Nothing) Then
            Me.GetContactInformationListOperationCompleted = AddressOf Me.OnGetContactInformationListOperationCompleted
        End If
        ' The array mirrors the synchronous order, strIds then iLookupTbl. The two have different
        ' types, so a swap here would not line up with the declared parameters.
        Me.InvokeAsync("GetContactInformationList", New Object() {strIds, iLookupTbl}, Me.GetContactInformationListOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetContactInformationListOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetContactInformationListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Slot 0 of Results holds the ContactInformation array, or Nothing when the call
            ' failed or was cancelled.
            RaiseEvent GetContactInformationListCompleted(Me, New GetContactInformationListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
