' Client-side proxy calls that send SOAP requests to a remote web service and return its replies,
' covering templates, custom datasets, data entry records, sequences, and roles and users. Each
' operation has a blocking function that calls the base Invoke and casts the first returned
' object. It also has a pair of Async subs that start the same request through InvokeAsync without
' waiting. For each operation, one callback delegate field is created lazily; when the reply
' arrives, the base class calls the matching private On...OperationCompleted handler, which wraps
' the outcome in typed event args and raises that operation's Completed event. The operation name
' string, the order of the object array and the SOAP attribute on each function must stay in step,
' because the base class matches them by name and position to build and read the message.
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
    ''' Runs when an asynchronous GetDBVersion request finishes. Reading the event's hidden backing
    ''' field shows whether any handler is attached. VB reads Not (x) Is Nothing as Not (x Is
    ''' Nothing) because Not binds more loosely than Is. With no subscriber, the reply and any error
    ''' it carries are dropped without notice.
    ''' </summary>
    Private Sub OnGetDBVersionOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetDBVersionCompletedEvent) Is Nothing) Then
            ' The base class hands this callback an InvokeCompletedEventArgs typed as Object, so
            ' the cast matches what InvokeAsync delivers. Results, Error, Cancelled and UserState
            ' are passed straight into the typed args without inspection.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetDBVersionCompleted(Me, New GetDBVersionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Document/literal and wrapped: the four parameters travel as child elements of one
    ''' UploadTemplate element in the request namespace, and the reply is read from the matching
    ''' response wrapper. The first string is the SOAPAction value. The base64Binary data type on
    ''' fileBytes sends the bytes as base64 text, so a 3,000-byte file becomes 4,000 characters in
    ''' the message.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UploadTemplate", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UploadTemplate(<System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal fileBytes() As Byte, ByVal fileName As String, ByVal strDataSet As String, ByVal strPid As String) As Boolean
        ' Invoke blocks until the reply arrives and matches this array to the signature by
        ' position, so the order fileBytes, fileName, strDataSet, strPid must not change. A SOAP
        ' fault or transport failure surfaces here as an exception, not as a False result.
        Dim results() As Object = Me.Invoke("UploadTemplate", New Object() {fileBytes, fileName, strDataSet, strPid})
        ' Element 0 of the returned array holds the method's return value. CType from Object to
        ' Boolean turns a Nothing element into False, so False alone does not prove the server
        ' answered False.
        Return CType(results(0),Boolean)
    End Function
    
    ''' <summary>
    ''' Forwards to the full overload with Nothing as userState, so the completion event will report
    ''' a UserState of Nothing.
    ''' </summary>
    Public Overloads Sub UploadTemplateAsync(ByVal fileBytes() As Byte, ByVal fileName As String, ByVal strDataSet As String, ByVal strPid As String)
        Me.UploadTemplateAsync(fileBytes, fileName, strDataSet, strPid, Nothing)
    End Sub
    
    Public Overloads Sub UploadTemplateAsync(ByVal fileBytes() As Byte, ByVal fileName As String, ByVal strDataSet As String, ByVal strPid As String, ByVal userState As Object)
        ' The callback delegate is built on the first async call and then kept in this field, so
        ' every later UploadTemplateAsync call on the same instance reuses it.
        If (Me.UploadTemplateOperationCompleted Is Nothing) Then
            Me.UploadTemplateOperationCompleted = AddressOf Me.OnUploadTemplateOperationCompleted
        End If
        ' InvokeAsync returns at once. When the reply arrives, the callback is posted through the
        ' synchronization context that was current at this call, so in a UI application the
        ' handler and the Completed event run on the calling thread. userState travels untouched
        ' to the event args.
        Me.InvokeAsync("UploadTemplate", New Object() {fileBytes, fileName, strDataSet, strPid}, Me.UploadTemplateOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Same pattern as the GetDBVersion handler, but raising UploadTemplateCompleted. The Boolean
    ''' reply is at Results index 0 and any failure is in Error, so subscribers need to check Error
    ''' and Cancelled before reading the result.
    ''' </summary>
    Private Sub OnUploadTemplateOperationCompleted(ByVal arg As Object)
        If (Not (Me.UploadTemplateCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent UploadTemplateCompleted(Me, New UploadTemplateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The XmlSerializer writes objInfo as a single element, so only the public fields and
    ''' read/write properties of CustomDataSetInformation reach the server.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetCustomDataSet", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SetCustomDataSet(ByVal objInfo As CustomDataSetInformation) As CustomDataSetInformation()
        Dim results() As Object = Me.Invoke("SetCustomDataSet", New Object() {objInfo})
        ' The reply is an array rather than the single object that was sent. If the deserialized
        ' value is Nothing, CType passes it through, so callers must allow for a Nothing array as
        ' well as an empty one.
        Return CType(results(0),CustomDataSetInformation())
    End Function
    
    Public Overloads Sub SetCustomDataSetAsync(ByVal objInfo As CustomDataSetInformation)
        Me.SetCustomDataSetAsync(objInfo, Nothing)
    End Sub
    
    Public Overloads Sub SetCustomDataSetAsync(ByVal objInfo As CustomDataSetInformation, ByVal userState As Object)
        If (Me.SetCustomDataSetOperationCompleted Is Nothing) Then
            Me.SetCustomDataSetOperationCompleted = AddressOf Me.OnSetCustomDataSetOperationCompleted
        End If
        ' InvokeAsync looks up the SOAP metadata of the synchronous SetCustomDataSet function by
        ' this name. Renaming that function or changing its attribute without updating the string
        ' breaks the async path as well.
        Me.InvokeAsync("SetCustomDataSet", New Object() {objInfo}, Me.SetCustomDataSetOperationCompleted, userState)
    End Sub
    
    Private Sub OnSetCustomDataSetOperationCompleted(ByVal arg As Object)
        ' The event is raised only when at least one handler is attached. Otherwise the returned
        ' array is discarded.
        If (Not (Me.SetCustomDataSetCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SetCustomDataSetCompleted(Me, New SetCustomDataSetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' lDataSetID is declared Long, so the serializer writes it as an xsd long element and the full
    ''' 64-bit range can be passed.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetCustomDataSet", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetCustomDataSet(ByVal lDataSetID As Long) As CustomDataSetInformation()
        ' The Long is boxed into the Object array because Invoke takes untyped parameters. The
        ' serializer takes the element type from the method signature, not from the boxed value.
        Dim results() As Object = Me.Invoke("GetCustomDataSet", New Object() {lDataSetID})
        Return CType(results(0),CustomDataSetInformation())
    End Function
    
    Public Overloads Sub GetCustomDataSetAsync(ByVal lDataSetID As Long)
        Me.GetCustomDataSetAsync(lDataSetID, Nothing)
    End Sub
    
    Public Overloads Sub GetCustomDataSetAsync(ByVal lDataSetID As Long, ByVal userState As Object)
        If (Me.GetCustomDataSetOperationCompleted Is Nothing) Then
            Me.GetCustomDataSetOperationCompleted = AddressOf Me.OnGetCustomDataSetOperationCompleted
        End If
        ' The delegate stored just above is the same one passed here, so every GetCustomDataSet
        ' completion goes through OnGetCustomDataSetOperationCompleted.
        Me.InvokeAsync("GetCustomDataSet", New Object() {lDataSetID}, Me.GetCustomDataSetOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetCustomDataSetOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetCustomDataSetCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetCustomDataSetCompleted(Me, New GetCustomDataSetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Although the operation is about custom datasets, the reply is deserialized as
    ''' DataSet_DeviceInformation elements, so the response XML must follow that type's shape.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetCustomDataSetList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetCustomDataSetList(ByVal pID As Long) As DataSet_DeviceInformation()
        Dim results() As Object = Me.Invoke("GetCustomDataSetList", New Object() {pID})
        ' As with the other array replies, a Nothing value passes through the cast unchanged, and
        ' callers must test for it before indexing.
        Return CType(results(0),DataSet_DeviceInformation())
    End Function
    
    Public Overloads Sub GetCustomDataSetListAsync(ByVal pID As Long)
        Me.GetCustomDataSetListAsync(pID, Nothing)
    End Sub
    
    Public Overloads Sub GetCustomDataSetListAsync(ByVal pID As Long, ByVal userState As Object)
        If (Me.GetCustomDataSetListOperationCompleted Is Nothing) Then
            Me.GetCustomDataSetListOperationCompleted = AddressOf Me.OnGetCustomDataSetListOperationCompleted
        End If
        ' pID is the only request element. The same delegate field serves every pending
        ' GetCustomDataSetList call, and only userState separates them in the handler.
        Me.InvokeAsync("GetCustomDataSetList", New Object() {pID}, Me.GetCustomDataSetListOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetCustomDataSetListOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetCustomDataSetListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetCustomDataSetListCompleted(Me, New GetCustomDataSetListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetCustomDataSetRecordByID", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetCustomDataSetRecordByID(ByVal uID As Long, ByVal dSetID As Long) As DataSet_DeviceInformation()
        ' Both identifiers are Long, so swapping uID and dSetID at a call site still compiles.
        ' However, the wrapped message names each element after its parameter, and the server
        ' would read the values under the wrong names.
        Dim results() As Object = Me.Invoke("GetCustomDataSetRecordByID", New Object() {uID, dSetID})
        Return CType(results(0),DataSet_DeviceInformation())
    End Function
    
    Public Overloads Sub GetCustomDataSetRecordByIDAsync(ByVal uID As Long, ByVal dSetID As Long)
        Me.GetCustomDataSetRecordByIDAsync(uID, dSetID, Nothing)
    End Sub
    
    Public Overloads Sub GetCustomDataSetRecordByIDAsync(ByVal uID As Long, ByVal dSetID As Long, ByVal userState As Object)
        If (Me.GetCustomDataSetRecordByIDOperationCompleted Is Nothing) Then
            Me.GetCustomDataSetRecordByIDOperationCompleted = AddressOf Me.OnGetCustomDataSetRecordByIDOperationCompleted
        End If
        ' Argument order here must match the synchronous signature exactly: uID first, then
        ' dSetID.
        Me.InvokeAsync("GetCustomDataSetRecordByID", New Object() {uID, dSetID}, Me.GetCustomDataSetRecordByIDOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetCustomDataSetRecordByIDOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetCustomDataSetRecordByIDCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetCustomDataSetRecordByIDCompleted(Me, New GetCustomDataSetRecordByIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetCustomDataSetRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetCustomDataSetRecord(ByVal uID As Long, ByVal strInspPrgName As String, ByVal strDatasourceIDs As String) As DataSet_DeviceInformation()
        ' One Long and two strings go out in signature order. The proxy passes the strings to the
        ' serializer as they are, with no trimming or validation.
        Dim results() As Object = Me.Invoke("GetCustomDataSetRecord", New Object() {uID, strInspPrgName, strDatasourceIDs})
        Return CType(results(0),DataSet_DeviceInformation())
    End Function
    
    Public Overloads Sub GetCustomDataSetRecordAsync(ByVal uID As Long, ByVal strInspPrgName As String, ByVal strDatasourceIDs As String)
        Me.GetCustomDataSetRecordAsync(uID, strInspPrgName, strDatasourceIDs, Nothing)
    End Sub
    
    Public Overloads Sub GetCustomDataSetRecordAsync(ByVal uID As Long, ByVal strInspPrgName As String, ByVal strDatasourceIDs As String, ByVal userState As Object)
        If (Me.GetCustomDataSetRecordOperationCompleted Is Nothing) Then
            Me.GetCustomDataSetRecordOperationCompleted = AddressOf Me.OnGetCustomDataSetRecordOperationCompleted
        End If
        Me.InvokeAsync("GetCustomDataSetRecord", New Object() {uID, strInspPrgName, strDatasourceIDs}, Me.GetCustomDataSetRecordOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetCustomDataSetRecordOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetCustomDataSetRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' A failed GetCustomDataSetRecord call still reaches this handler. Its exception
            ' arrives through invokeArgs.Error rather than being thrown, so a subscriber that
            ' ignores Error sees no sign of the failure.
            RaiseEvent GetCustomDataSetRecordCompleted(Me, New GetCustomDataSetRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateCustomDataSet", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdateCustomDataSet() As CustomDataSetInformation()
        ' New Object(-1) {} declares an array whose upper bound is -1, giving it length 0, because
        ' the operation takes no parameters. The request body is an empty UpdateCustomDataSet
        ' wrapper element.
        Dim results() As Object = Me.Invoke("UpdateCustomDataSet", New Object(-1) {})
        Return CType(results(0),CustomDataSetInformation())
    End Function
    
    Public Overloads Sub UpdateCustomDataSetAsync()
        ' Delegates with a Nothing userState, as the other short overloads do.
        Me.UpdateCustomDataSetAsync(Nothing)
    End Sub
    
    Public Overloads Sub UpdateCustomDataSetAsync(ByVal userState As Object)
        If (Me.UpdateCustomDataSetOperationCompleted Is Nothing) Then
            Me.UpdateCustomDataSetOperationCompleted = AddressOf Me.OnUpdateCustomDataSetOperationCompleted
        End If
        ' The parameter array is empty here too, so nothing but userState distinguishes one
        ' pending UpdateCustomDataSet call from another.
        Me.InvokeAsync("UpdateCustomDataSet", New Object(-1) {}, Me.UpdateCustomDataSetOperationCompleted, userState)
    End Sub
    
    Private Sub OnUpdateCustomDataSetOperationCompleted(ByVal arg As Object)
        If (Not (Me.UpdateCustomDataSetCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent UpdateCustomDataSetCompleted(Me, New UpdateCustomDataSetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteCustomDataSet", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DeleteCustomDataSet(ByVal dSetID As Long) As CustomDataSetInformation
        Dim results() As Object = Me.Invoke("DeleteCustomDataSet", New Object() {dSetID})
        ' Unlike the neighbouring dataset calls, this one returns a single
        ' CustomDataSetInformation, so the cast at index 0 is to the element type, not to an
        ' array.
        Return CType(results(0),CustomDataSetInformation)
    End Function
    
    Public Overloads Sub DeleteCustomDataSetAsync(ByVal dSetID As Long)
        Me.DeleteCustomDataSetAsync(dSetID, Nothing)
    End Sub
    
    Public Overloads Sub DeleteCustomDataSetAsync(ByVal dSetID As Long, ByVal userState As Object)
        If (Me.DeleteCustomDataSetOperationCompleted Is Nothing) Then
            Me.DeleteCustomDataSetOperationCompleted = AddressOf Me.OnDeleteCustomDataSetOperationCompleted
        End If
        ' dSetID is boxed into a one-element array, just as in the blocking DeleteCustomDataSet
        ' call.
        Me.InvokeAsync("DeleteCustomDataSet", New Object() {dSetID}, Me.DeleteCustomDataSetOperationCompleted, userState)
    End Sub
    
    Private Sub OnDeleteCustomDataSetOperationCompleted(ByVal arg As Object)
        If (Not (Me.DeleteCustomDataSetCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent DeleteCustomDataSetCompleted(Me, New DeleteCustomDataSetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetDataEntry", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SetDataEntry(ByVal objInformation As DataEntryInformation) As DataEntryInformation
        ' The same type goes out and comes back. The result is a new object built from the reply,
        ' so changes the server makes are seen only in the returned instance, not in
        ' objInformation.
        Dim results() As Object = Me.Invoke("SetDataEntry", New Object() {objInformation})
        Return CType(results(0),DataEntryInformation)
    End Function
    
    Public Overloads Sub SetDataEntryAsync(ByVal objInformation As DataEntryInformation)
        Me.SetDataEntryAsync(objInformation, Nothing)
    End Sub
    
    Public Overloads Sub SetDataEntryAsync(ByVal objInformation As DataEntryInformation, ByVal userState As Object)
        If (Me.SetDataEntryOperationCompleted Is Nothing) Then
            Me.SetDataEntryOperationCompleted = AddressOf Me.OnSetDataEntryOperationCompleted
        End If
        Me.InvokeAsync("SetDataEntry", New Object() {objInformation}, Me.SetDataEntryOperationCompleted, userState)
    End Sub
    
    Private Sub OnSetDataEntryOperationCompleted(ByVal arg As Object)
        If (Not (Me.SetDataEntryCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SetDataEntryCompleted(Me, New SetDataEntryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetDataEntryByRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SetDataEntryByRecord(ByVal iHeaderID As Long, ByVal iMeasID As Long, ByVal fMeasActual As Single) As String
        ' fMeasActual is a Single and is written as an xsd float, so it keeps about seven
        ' significant digits. For example, 12.3456789 at the call site has already become
        ' 12.345679 before it is sent.
        Dim results() As Object = Me.Invoke("SetDataEntryByRecord", New Object() {iHeaderID, iMeasID, fMeasActual})
        ' The reply is returned as a plain string. The proxy does not parse or check it.
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub SetDataEntryByRecordAsync(ByVal iHeaderID As Long, ByVal iMeasID As Long, ByVal fMeasActual As Single)
        Me.SetDataEntryByRecordAsync(iHeaderID, iMeasID, fMeasActual, Nothing)
    End Sub
    
    Public Overloads Sub SetDataEntryByRecordAsync(ByVal iHeaderID As Long, ByVal iMeasID As Long, ByVal fMeasActual As Single, ByVal userState As Object)
        If (Me.SetDataEntryByRecordOperationCompleted Is Nothing) Then
            Me.SetDataEntryByRecordOperationCompleted = AddressOf Me.OnSetDataEntryByRecordOperationCompleted
        End If
        ' The three values must stay in the order iHeaderID, iMeasID, fMeasActual to line up with
        ' the synchronous SetDataEntryByRecord signature.
        Me.InvokeAsync("SetDataEntryByRecord", New Object() {iHeaderID, iMeasID, fMeasActual}, Me.SetDataEntryByRecordOperationCompleted, userState)
    End Sub
    
    Private Sub OnSetDataEntryByRecordOperationCompleted(ByVal arg As Object)
        If (Not (Me.SetDataEntryByRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SetDataEntryByRecordCompleted(Me, New SetDataEntryByRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetPreviousMeasureActuals", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetPreviousMeasureActuals(ByVal DataSetID As Long, ByVal HeaderID As Long) As NominalInformation()
        ' Under the wrapped style, the parameter names DataSetID and HeaderID become the element
        ' names in the request. Renaming a parameter therefore changes the XML the server
        ' receives, even though callers compile unchanged.
        Dim results() As Object = Me.Invoke("GetPreviousMeasureActuals", New Object() {DataSetID, HeaderID})
        Return CType(results(0),NominalInformation())
    End Function
    
    Public Overloads Sub GetPreviousMeasureActualsAsync(ByVal DataSetID As Long, ByVal HeaderID As Long)
        Me.GetPreviousMeasureActualsAsync(DataSetID, HeaderID, Nothing)
    End Sub
    
    Public Overloads Sub GetPreviousMeasureActualsAsync(ByVal DataSetID As Long, ByVal HeaderID As Long, ByVal userState As Object)
        If (Me.GetPreviousMeasureActualsOperationCompleted Is Nothing) Then
            Me.GetPreviousMeasureActualsOperationCompleted = AddressOf Me.OnGetPreviousMeasureActualsOperationCompleted
        End If
        Me.InvokeAsync("GetPreviousMeasureActuals", New Object() {DataSetID, HeaderID}, Me.GetPreviousMeasureActualsOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetPreviousMeasureActualsOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetPreviousMeasureActualsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetPreviousMeasureActualsCompleted(Me, New GetPreviousMeasureActualsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDataEntryPortal", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetDataEntryPortal(ByVal DataSetID As Long, ByVal batchId As Long) As NominalInformation()
        ' This takes the same two-Long shape as GetPreviousMeasureActuals but sends batchId as the
        ' second element. The reply is again deserialized as an array of NominalInformation.
        Dim results() As Object = Me.Invoke("GetDataEntryPortal", New Object() {DataSetID, batchId})
        Return CType(results(0),NominalInformation())
    End Function
    
    Public Overloads Sub GetDataEntryPortalAsync(ByVal DataSetID As Long, ByVal batchId As Long)
        Me.GetDataEntryPortalAsync(DataSetID, batchId, Nothing)
    End Sub
    
    Public Overloads Sub GetDataEntryPortalAsync(ByVal DataSetID As Long, ByVal batchId As Long, ByVal userState As Object)
        If (Me.GetDataEntryPortalOperationCompleted Is Nothing) Then
            Me.GetDataEntryPortalOperationCompleted = AddressOf Me.OnGetDataEntryPortalOperationCompleted
        End If
        Me.InvokeAsync("GetDataEntryPortal", New Object() {DataSetID, batchId}, Me.GetDataEntryPortalOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetDataEntryPortalOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetDataEntryPortalCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetDataEntryPortalCompleted(Me, New GetDataEntryPortalCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/VerifySequence", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function VerifySequence(ByVal DataSetID As Long, ByVal JSNName As String) As Long
        Dim results() As Object = Me.Invoke("VerifySequence", New Object() {DataSetID, JSNName})
        ' CType from Object to Long turns a Nothing element into 0, so a zero result cannot be
        ' told apart from a missing value.
        Return CType(results(0),Long)
    End Function
    
    Public Overloads Sub VerifySequenceAsync(ByVal DataSetID As Long, ByVal JSNName As String)
        Me.VerifySequenceAsync(DataSetID, JSNName, Nothing)
    End Sub
    
    Public Overloads Sub VerifySequenceAsync(ByVal DataSetID As Long, ByVal JSNName As String, ByVal userState As Object)
        If (Me.VerifySequenceOperationCompleted Is Nothing) Then
            Me.VerifySequenceOperationCompleted = AddressOf Me.OnVerifySequenceOperationCompleted
        End If
        ' The call is keyed by the operation name VerifySequence. The reply is delivered later to
        ' OnVerifySequenceOperationCompleted through the cached delegate.
        Me.InvokeAsync("VerifySequence", New Object() {DataSetID, JSNName}, Me.VerifySequenceOperationCompleted, userState)
    End Sub
    
    Private Sub OnVerifySequenceOperationCompleted(ByVal arg As Object)
        If (Not (Me.VerifySequenceCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent VerifySequenceCompleted(Me, New VerifySequenceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/NewSequence", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function NewSequence(ByVal DataSetID As Long, ByVal JSNName As String, ByVal uID As Long, ByVal batchId As Long) As String
        ' Four values are sent in signature order: DataSetID, JSNName, uID, batchId. Two of them
        ' are Long and one is a String.
        Dim results() As Object = Me.Invoke("NewSequence", New Object() {DataSetID, JSNName, uID, batchId})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub NewSequenceAsync(ByVal DataSetID As Long, ByVal JSNName As String, ByVal uID As Long, ByVal batchId As Long)
        Me.NewSequenceAsync(DataSetID, JSNName, uID, batchId, Nothing)
    End Sub
    
    Public Overloads Sub NewSequenceAsync(ByVal DataSetID As Long, ByVal JSNName As String, ByVal uID As Long, ByVal batchId As Long, ByVal userState As Object)
        If (Me.NewSequenceOperationCompleted Is Nothing) Then
            Me.NewSequenceOperationCompleted = AddressOf Me.OnNewSequenceOperationCompleted
        End If
        ' The argument order must match NewSequence exactly, for the same reason as in the
        ' synchronous call above it.
        Me.InvokeAsync("NewSequence", New Object() {DataSetID, JSNName, uID, batchId}, Me.NewSequenceOperationCompleted, userState)
    End Sub
    
    Private Sub OnNewSequenceOperationCompleted(ByVal arg As Object)
        ' As in the other handlers, completion is dropped when no one is subscribed to
        ' NewSequenceCompleted.
        If (Not (Me.NewSequenceCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent NewSequenceCompleted(Me, New NewSequenceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetTelvinoRolesAndUsers", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetTelvinoRolesAndUsers() As RolesInformation()
        ' The operation takes no arguments, so an empty Object array (upper bound -1, length 0) is
        ' sent. The result at index 0 is cast to an array of RolesInformation, which may be
        ' Nothing.
        Dim results() As Object = Me.Invoke("GetTelvinoRolesAndUsers", New Object(-1) {})
        Return CType(results(0),RolesInformation())
    End Function
    
    Public Overloads Sub GetTelvinoRolesAndUsersAsync()
        ' This overload starts the call with no userState, so the completed event cannot tell
        ' this request apart from any other outstanding GetTelvinoRolesAndUsers call.
        Me.GetTelvinoRolesAndUsersAsync(Nothing)
    End Sub
    
End Class
