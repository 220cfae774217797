' Client-side proxy calls that send each operation to a SOAP web service through the inherited
' SoapHttpClientProtocol machinery. Most operations have four parts. A blocking function packs its
' arguments into an object array, calls Invoke and casts the first returned element. An Async
' overload without userState forwards Nothing. An Async overload with userState lazily creates a
' completion delegate and calls InvokeAsync. A private handler wraps the base class's
' InvokeCompletedEventArgs in an operation-specific args object and raises the matching Completed
' event. The order of values in every argument array must match the parameter order of the method
' named in the call.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class TelvinoInterface
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Starts the call without blocking. The values go into the array in the order iGroupId,
    ''' iLevelId, iNumTokens, expDate, and the base class serializes them by position. userState
    ''' comes back unchanged in the completion event so callers can tell concurrent calls apart. The
    ''' base class rejects a second pending call that reuses a userState still in flight.
    ''' </summary>
    Public Overloads Sub UpdateDcsTokenAsync(ByVal iGroupId As Integer, ByVal iLevelId As Integer, ByVal iNumTokens As Integer, ByVal expDate As Date, ByVal userState As Object)
        ' The delegate is created on the first async call only and then reused by every later
        ' UpdateDcsToken call on this instance, so all completions route through the one handler
        ' below.
        If (Me.UpdateDcsTokenOperationCompleted Is Nothing) Then
            Me.UpdateDcsTokenOperationCompleted = AddressOf Me.OnUpdateDcsTokenOperationCompleted
        End If
        Me.InvokeAsync("UpdateDcsToken", New Object() {iGroupId, iLevelId, iNumTokens, expDate}, Me.UpdateDcsTokenOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Called by the base class when the request finishes. InvokeAsync captures the caller's
    ''' synchronization context, so in a forms application this runs on the thread that started the
    ''' call.
    ''' </summary>
    Private Sub OnUpdateDcsTokenOperationCompleted(ByVal arg As Object)
        ' UpdateDcsTokenCompletedEvent is the hidden backing field Visual Basic generates for the
        ' UpdateDcsTokenCompleted event. It is Nothing when no handler is attached, and then the
        ' result, including any error, is dropped without notice.
        If (Not (Me.UpdateDcsTokenCompletedEvent) Is Nothing) Then
            ' The callback argument is the base class's InvokeCompletedEventArgs. Results holds
            ' the decoded response values, Error holds any exception from the call, and Cancelled
            ' is set when CancelAsync stopped it.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent UpdateDcsTokenCompleted(Me, New UpdateDcsTokenCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Document/literal wrapped binding: the request body is one element named after the operation,
    ''' with one child per parameter in the request namespace. The first argument becomes the
    ''' SOAPAction header, so changing either string changes what the server must accept.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/EncodeBase64", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function EncodeBase64(ByVal text As String) As String
        ' Invoke blocks until the response arrives. It throws a SoapException when the server
        ' returns a fault and a WebException on transport failure, so no result is returned in
        ' those cases.
        Dim results() As Object = Me.Invoke("EncodeBase64", New Object() {text})
        ' Element 0 is the return value. A nil or absent response element arrives as Nothing,
        ' which CType passes through as a Nothing string rather than an empty one.
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub EncodeBase64Async(ByVal text As String)
        ' Forwards Nothing as userState, so callers that need to match completions to requests
        ' should use the two-argument overload instead.
        Me.EncodeBase64Async(text, Nothing)
    End Sub
    
    Public Overloads Sub EncodeBase64Async(ByVal text As String, ByVal userState As Object)
        ' The delegate is built once and kept, so repeated EncodeBase64Async calls do not allocate
        ' a new callback each time.
        If (Me.EncodeBase64OperationCompleted Is Nothing) Then
            Me.EncodeBase64OperationCompleted = AddressOf Me.OnEncodeBase64OperationCompleted
        End If
        Me.InvokeAsync("EncodeBase64", New Object() {text}, Me.EncodeBase64OperationCompleted, userState)
    End Sub
    
    Private Sub OnEncodeBase64OperationCompleted(ByVal arg As Object)
        ' With no EncodeBase64Completed handler attached, the completion and any Error it carries
        ' are ignored.
        If (Not (Me.EncodeBase64CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent EncodeBase64Completed(Me, New EncodeBase64CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DecodeBase64", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DecodeBase64(ByVal encodedText As String) As String
        ' Same shape as EncodeBase64: one string goes out and one string comes back. The decoding
        ' is done by the service, not by this proxy.
        Dim results() As Object = Me.Invoke("DecodeBase64", New Object() {encodedText})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub DecodeBase64Async(ByVal encodedText As String)
        ' Forwards Nothing as userState, leaving completions of this overload indistinguishable
        ' from one another by state.
        Me.DecodeBase64Async(encodedText, Nothing)
    End Sub
    
    Public Overloads Sub DecodeBase64Async(ByVal encodedText As String, ByVal userState As Object)
        If (Me.DecodeBase64OperationCompleted Is Nothing) Then
            Me.DecodeBase64OperationCompleted = AddressOf Me.OnDecodeBase64OperationCompleted
        End If
        ' encodedText is sent as given. Invalid input is handled on the service side and surfaces
        ' as Error in the completion args rather than as an exception here.
        Me.InvokeAsync("DecodeBase64", New Object() {encodedText}, Me.DecodeBase64OperationCompleted, userState)
    End Sub
    
    Private Sub OnDecodeBase64OperationCompleted(ByVal arg As Object)
        ' As with the other handlers, an unsubscribed event means the outcome of the asynchronous
        ' call is never observed.
        If (Not (Me.DecodeBase64CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent DecodeBase64Completed(Me, New DecodeBase64CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetDummyTemplate", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SetDummyTemplate() As String
        ' New Object(-1) {} is a zero-length array, because an upper bound of -1 means no
        ' elements; this matches an operation with no parameters. For comparison, New Object(0) {}
        ' would hold one element.
        Dim results() As Object = Me.Invoke("SetDummyTemplate", New Object(-1) {})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub SetDummyTemplateAsync()
        ' Passes Nothing as userState, so only one such call without state can be told apart in
        ' the completion handler.
        Me.SetDummyTemplateAsync(Nothing)
    End Sub
    
    Public Overloads Sub SetDummyTemplateAsync(ByVal userState As Object)
        If (Me.SetDummyTemplateOperationCompleted Is Nothing) Then
            Me.SetDummyTemplateOperationCompleted = AddressOf Me.OnSetDummyTemplateOperationCompleted
        End If
        ' The same empty argument array as the blocking call is used, so the request wrapper
        ' element has no children.
        Me.InvokeAsync("SetDummyTemplate", New Object(-1) {}, Me.SetDummyTemplateOperationCompleted, userState)
    End Sub
    
    Private Sub OnSetDummyTemplateOperationCompleted(ByVal arg As Object)
        ' Raises SetDummyTemplateCompleted only when at least one handler is attached.
        If (Not (Me.SetDummyTemplateCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SetDummyTemplateCompleted(Me, New SetDummyTemplateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' EncodeBase64 and DecodeBase64 handle strings; this operation sends a complex type instead,
    ''' serialized by XmlSerializer.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetEventRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SetEventRecord(ByVal objEventInfo As EventInformation) As EventInformation
        ' Only public read/write fields and properties of EventInformation travel in the request.
        Dim results() As Object = Me.Invoke("SetEventRecord", New Object() {objEventInfo})
        ' The returned EventInformation is a new object deserialized from the response, not
        ' objEventInfo itself, so changes the server made must be read from this return value.
        Return CType(results(0),EventInformation)
    End Function
    
    Public Overloads Sub SetEventRecordAsync(ByVal objEventInfo As EventInformation)
        ' Forwards Nothing as userState.
        Me.SetEventRecordAsync(objEventInfo, Nothing)
    End Sub
    
    Public Overloads Sub SetEventRecordAsync(ByVal objEventInfo As EventInformation, ByVal userState As Object)
        If (Me.SetEventRecordOperationCompleted Is Nothing) Then
            Me.SetEventRecordOperationCompleted = AddressOf Me.OnSetEventRecordOperationCompleted
        End If
        ' objEventInfo is captured in the argument array at this point, and serialization happens
        ' later on the base class's worker. Changing the object after this call and before
        ' completion can therefore affect what is sent.
        Me.InvokeAsync("SetEventRecord", New Object() {objEventInfo}, Me.SetEventRecordOperationCompleted, userState)
    End Sub
    
    Private Sub OnSetEventRecordOperationCompleted(ByVal arg As Object)
        If (Not (Me.SetEventRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SetEventRecordCompleted(Me, New SetEventRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Takes an array of EventInformation but returns a single EventInformation, cast from element
    ''' 0 of the response.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetEventRecordList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SetEventRecordList(ByVal objEventInfoList() As EventInformation) As EventInformation
        ' The array is placed as one element of the argument array rather than spread out, because
        ' the operation has one parameter. For example, three records give New Object() {array of
        ' 3}, which has a length of 1.
        Dim results() As Object = Me.Invoke("SetEventRecordList", New Object() {objEventInfoList})
        Return CType(results(0),EventInformation)
    End Function
    
    Public Overloads Sub SetEventRecordListAsync(ByVal objEventInfoList() As EventInformation)
        Me.SetEventRecordListAsync(objEventInfoList, Nothing)
    End Sub
    
    Public Overloads Sub SetEventRecordListAsync(ByVal objEventInfoList() As EventInformation, ByVal userState As Object)
        If (Me.SetEventRecordListOperationCompleted Is Nothing) Then
            Me.SetEventRecordListOperationCompleted = AddressOf Me.OnSetEventRecordListOperationCompleted
        End If
        ' The same single-element wrapping as the blocking call applies here. Passing the array
        ' directly as the argument list would send the wrong number of parameters.
        Me.InvokeAsync("SetEventRecordList", New Object() {objEventInfoList}, Me.SetEventRecordListOperationCompleted, userState)
    End Sub
    
    Private Sub OnSetEventRecordListOperationCompleted(ByVal arg As Object)
        ' Fires SetEventRecordListCompleted only when a handler is attached.
        If (Not (Me.SetEventRecordListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SetEventRecordListCompleted(Me, New SetEventRecordListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetEventTypes", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetEventTypes() As EventTypeInformation()
        ' No parameters are sent; the empty array matches the operation's signature.
        Dim results() As Object = Me.Invoke("GetEventTypes", New Object(-1) {})
        ' The cast is to an array type. XmlSerializer yields Nothing when the result element is
        ' absent and a zero-length array when it is present but empty, so callers should test for
        ' Nothing before looping.
        Return CType(results(0),EventTypeInformation())
    End Function
    
    Public Overloads Sub GetEventTypesAsync()
        Me.GetEventTypesAsync(Nothing)
    End Sub
    
    Public Overloads Sub GetEventTypesAsync(ByVal userState As Object)
        If (Me.GetEventTypesOperationCompleted Is Nothing) Then
            Me.GetEventTypesOperationCompleted = AddressOf Me.OnGetEventTypesOperationCompleted
        End If
        ' Several GetEventTypesAsync calls may be pending at once only if each has its own
        ' userState.
        Me.InvokeAsync("GetEventTypes", New Object(-1) {}, Me.GetEventTypesOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetEventTypesOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetEventTypesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetEventTypesCompleted(Me, New GetEventTypesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SendBatchEmailDataSetFail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SendBatchEmailDataSetFail(ByVal DataSetID As Long, ByVal bccFlag As Integer, ByVal strSubject As String, ByVal bodyMessage As String) As String
        ' DataSetID is boxed as a Long and bccFlag as an Integer, and they are serialized against
        ' the declared parameter types by position. Swapping them in the array would make
        ' serialization fail.
        Dim results() As Object = Me.Invoke("SendBatchEmailDataSetFail", New Object() {DataSetID, bccFlag, strSubject, bodyMessage})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub SendBatchEmailDataSetFailAsync(ByVal DataSetID As Long, ByVal bccFlag As Integer, ByVal strSubject As String, ByVal bodyMessage As String)
        ' Forwards Nothing as userState after the four message arguments.
        Me.SendBatchEmailDataSetFailAsync(DataSetID, bccFlag, strSubject, bodyMessage, Nothing)
    End Sub
    
    Public Overloads Sub SendBatchEmailDataSetFailAsync(ByVal DataSetID As Long, ByVal bccFlag As Integer, ByVal strSubject As String, ByVal bodyMessage As String, ByVal userState As Object)
        If (Me.SendBatchEmailDataSetFailOperationCompleted Is Nothing) Then
            Me.SendBatchEmailDataSetFailOperationCompleted = AddressOf Me.OnSendBatchEmailDataSetFailOperationCompleted
        End If
        ' The argument order DataSetID, bccFlag, strSubject, bodyMessage must stay identical to
        ' the blocking version.
        Me.InvokeAsync("SendBatchEmailDataSetFail", New Object() {DataSetID, bccFlag, strSubject, bodyMessage}, Me.SendBatchEmailDataSetFailOperationCompleted, userState)
    End Sub
    
    Private Sub OnSendBatchEmailDataSetFailOperationCompleted(ByVal arg As Object)
        ' Without a handler, any failure reported by the service for this batch call goes
        ' unnoticed.
        If (Not (Me.SendBatchEmailDataSetFailCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SendBatchEmailDataSetFailCompleted(Me, New SendBatchEmailDataSetFailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteBuRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DeleteBuRecord(ByVal Userid As Long) As UserInformation
        ' Userid goes out as a single Long. The response carries a UserInformation, which is
        ' Nothing when the server returns no element.
        Dim results() As Object = Me.Invoke("DeleteBuRecord", New Object() {Userid})
        Return CType(results(0),UserInformation)
    End Function
    
    Public Overloads Sub DeleteBuRecordAsync(ByVal Userid As Long)
        Me.DeleteBuRecordAsync(Userid, Nothing)
    End Sub
    
    ''' <summary>
    ''' userState is opaque to the proxy and is handed back only through
    ''' DeleteBuRecordCompletedEventArgs.
    ''' </summary>
    Public Overloads Sub DeleteBuRecordAsync(ByVal Userid As Long, ByVal userState As Object)
        If (Me.DeleteBuRecordOperationCompleted Is Nothing) Then
            Me.DeleteBuRecordOperationCompleted = AddressOf Me.OnDeleteBuRecordOperationCompleted
        End If
        Me.InvokeAsync("DeleteBuRecord", New Object() {Userid}, Me.DeleteBuRecordOperationCompleted, userState)
    End Sub
    
    Private Sub OnDeleteBuRecordOperationCompleted(ByVal arg As Object)
        ' Raises DeleteBuRecordCompleted only when subscribed.
        If (Not (Me.DeleteBuRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent DeleteBuRecordCompleted(Me, New DeleteBuRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ResetPassword", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ResetPassword(ByVal objUserInformation As UserInformation) As UserInformation
        ' The whole UserInformation object is serialized and sent, and the reply is deserialized
        ' into a fresh UserInformation. Callers should use the returned object, not
        ' objUserInformation, to see the server's result.
        Dim results() As Object = Me.Invoke("ResetPassword", New Object() {objUserInformation})
        Return CType(results(0),UserInformation)
    End Function
    
    Public Overloads Sub ResetPasswordAsync(ByVal objUserInformation As UserInformation)
        Me.ResetPasswordAsync(objUserInformation, Nothing)
    End Sub
    
    Public Overloads Sub ResetPasswordAsync(ByVal objUserInformation As UserInformation, ByVal userState As Object)
        If (Me.ResetPasswordOperationCompleted Is Nothing) Then
            Me.ResetPasswordOperationCompleted = AddressOf Me.OnResetPasswordOperationCompleted
        End If
        ' Same single-object argument array as the blocking call.
        Me.InvokeAsync("ResetPassword", New Object() {objUserInformation}, Me.ResetPasswordOperationCompleted, userState)
    End Sub
    
    Private Sub OnResetPasswordOperationCompleted(ByVal arg As Object)
        ' The handler passes Error through, so a fault from the service reaches subscribers as
        ' ResetPasswordCompletedEventArgs.Error rather than as a thrown exception.
        If (Not (Me.ResetPasswordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ResetPasswordCompleted(Me, New ResetPasswordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetExportGenericstring", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetExportGenericstring(ByVal str As String) As String
        ' Sends one string and returns the string in element 0 of the response; the proxy does not
        ' interpret either.
        Dim results() As Object = Me.Invoke("GetExportGenericstring", New Object() {str})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub GetExportGenericstringAsync(ByVal str As String)
        Me.GetExportGenericstringAsync(str, Nothing)
    End Sub
    
    Public Overloads Sub GetExportGenericstringAsync(ByVal str As String, ByVal userState As Object)
        If (Me.GetExportGenericstringOperationCompleted Is Nothing) Then
            Me.GetExportGenericstringOperationCompleted = AddressOf Me.OnGetExportGenericstringOperationCompleted
        End If
        ' Queues the request and returns immediately. The result is read only from the completion
        ' event's args.
        Me.InvokeAsync("GetExportGenericstring", New Object() {str}, Me.GetExportGenericstringOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetExportGenericstringOperationCompleted(ByVal arg As Object)
        ' Drops the completion when no handler is attached.
        If (Not (Me.GetExportGenericstringCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetExportGenericstringCompleted(Me, New GetExportGenericstringCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetSearchDataSetupViewRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSearchDataSetupViewRecord(ByVal DsvSearchBU As String, ByVal DsvSearchtext As String, ByVal bDateSearch As Boolean, ByVal stDateTime As Date, ByVal endDateTime As Date) As DataSetupViewInformation()
        ' The five values sit at fixed positions 0 to 4: DsvSearchBU, DsvSearchtext, bDateSearch,
        ' stDateTime, endDateTime. Date is a value type, so passing Nothing for either date sends
        ' Date.MinValue rather than omitting it.
        Dim results() As Object = Me.Invoke("GetSearchDataSetupViewRecord", New Object() {DsvSearchBU, DsvSearchtext, bDateSearch, stDateTime, endDateTime})
        ' The cast is to DataSetupViewInformation(). An absent result gives Nothing, and an empty
        ' result gives a zero-length array.
        Return CType(results(0),DataSetupViewInformation())
    End Function
    
    Public Overloads Sub GetSearchDataSetupViewRecordAsync(ByVal DsvSearchBU As String, ByVal DsvSearchtext As String, ByVal bDateSearch As Boolean, ByVal stDateTime As Date, ByVal endDateTime As Date)
        ' Forwards all five search values unchanged and adds Nothing as userState.
        Me.GetSearchDataSetupViewRecordAsync(DsvSearchBU, DsvSearchtext, bDateSearch, stDateTime, endDateTime, Nothing)
    End Sub
    
    Public Overloads Sub GetSearchDataSetupViewRecordAsync(ByVal DsvSearchBU As String, ByVal DsvSearchtext As String, ByVal bDateSearch As Boolean, ByVal stDateTime As Date, ByVal endDateTime As Date, ByVal userState As Object)
        If (Me.GetSearchDataSetupViewRecordOperationCompleted Is Nothing) Then
            Me.GetSearchDataSetupViewRecordOperationCompleted = AddressOf Me.OnGetSearchDataSetupViewRecordOperationCompleted
        End If
        ' Keeps the same five-value order as the blocking call. Reordering stDateTime and
        ' endDateTime would still serialize but would send the range reversed.
        Me.InvokeAsync("GetSearchDataSetupViewRecord", New Object() {DsvSearchBU, DsvSearchtext, bDateSearch, stDateTime, endDateTime}, Me.GetSearchDataSetupViewRecordOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetSearchDataSetupViewRecordOperationCompleted(ByVal arg As Object)
        ' Raises GetSearchDataSetupViewRecordCompleted only when a handler exists.
        If (Not (Me.GetSearchDataSetupViewRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetSearchDataSetupViewRecordCompleted(Me, New GetSearchDataSetupViewRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetUserBusinessUnits", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetUserBusinessUnits(ByVal UserID As Long) As BusUnitInformation()
        ' UserID is sent as a Long, and the response is cast to BusUnitInformation(), which may be
        ' Nothing.
        Dim results() As Object = Me.Invoke("GetUserBusinessUnits", New Object() {UserID})
        Return CType(results(0),BusUnitInformation())
    End Function
    
    Public Overloads Sub GetUserBusinessUnitsAsync(ByVal UserID As Long)
        Me.GetUserBusinessUnitsAsync(UserID, Nothing)
    End Sub
    
    Public Overloads Sub GetUserBusinessUnitsAsync(ByVal UserID As Long, ByVal userState As Object)
        If (Me.GetUserBusinessUnitsOperationCompleted Is Nothing) Then
            Me.GetUserBusinessUnitsOperationCompleted = AddressOf Me.OnGetUserBusinessUnitsOperationCompleted
        End If
        ' Each concurrent lookup for a different user needs its own userState to be distinguished
        ' when its completion arrives.
        Me.InvokeAsync("GetUserBusinessUnits", New Object() {UserID}, Me.GetUserBusinessUnitsOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetUserBusinessUnitsOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetUserBusinessUnitsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetUserBusinessUnitsCompleted(Me, New GetUserBusinessUnitsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetNominalInformation", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetNominalInformation(ByVal DataSetID As Long, ByVal iFilterLevel As Integer, ByVal iSortDt As Integer, ByVal strFname As String, ByVal strArea As String, ByVal iDataFlag As Integer, ByVal iShiftFlag As Integer) As NominalInformation()
        ' Seven values at positions 0 to 6: DataSetID at 0, iFilterLevel at 1, iSortDt at 2,
        ' strFname at 3, strArea at 4, iDataFlag at 5 and iShiftFlag at 6. The five Integer values
        ' can be swapped without any type error, so order must be kept by hand.
        Dim results() As Object = Me.Invoke("GetNominalInformation", New Object() {DataSetID, iFilterLevel, iSortDt, strFname, strArea, iDataFlag, iShiftFlag})
        Return CType(results(0),NominalInformation())
    End Function
    
    Public Overloads Sub GetNominalInformationAsync(ByVal DataSetID As Long, ByVal iFilterLevel As Integer, ByVal iSortDt As Integer, ByVal strFname As String, ByVal strArea As String, ByVal iDataFlag As Integer, ByVal iShiftFlag As Integer)
        ' Adds Nothing as the eighth argument, selecting the userState overload.
        Me.GetNominalInformationAsync(DataSetID, iFilterLevel, iSortDt, strFname, strArea, iDataFlag, iShiftFlag, Nothing)
    End Sub
    
    Public Overloads Sub GetNominalInformationAsync(ByVal DataSetID As Long, ByVal iFilterLevel As Integer, ByVal iSortDt As Integer, ByVal strFname As String, ByVal strArea As String, ByVal iDataFlag As Integer, ByVal iShiftFlag As Integer, ByVal userState As Object)
        If (Me.GetNominalInformationOperationCompleted Is Nothing) Then
            Me.GetNominalInformationOperationCompleted = AddressOf Me.OnGetNominalInformationOperationCompleted
        End If
        ' The seven-value array must mirror the blocking call exactly, because mistakes among the
        ' Integer positions are not caught at serialization.
        Me.InvokeAsync("GetNominalInformation", New Object() {DataSetID, iFilterLevel, iSortDt, strFname, strArea, iDataFlag, iShiftFlag}, Me.GetNominalInformationOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetNominalInformationOperationCompleted(ByVal arg As Object)
        ' Raises GetNominalInformationCompleted only when subscribed.
        If (Not (Me.GetNominalInformationCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetNominalInformationCompleted(Me, New GetNominalInformationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateFeatureNominalInformation", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdateFeatureNominalInformation(ByVal objFeatureNominalInformation As FeatureNominalInformation) As String
        ' Sends one FeatureNominalInformation object and returns the string in element 0.
        Dim results() As Object = Me.Invoke("UpdateFeatureNominalInformation", New Object() {objFeatureNominalInformation})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub UpdateFeatureNominalInformationAsync(ByVal objFeatureNominalInformation As FeatureNominalInformation)
        Me.UpdateFeatureNominalInformationAsync(objFeatureNominalInformation, Nothing)
    End Sub
    
    Public Overloads Sub UpdateFeatureNominalInformationAsync(ByVal objFeatureNominalInformation As FeatureNominalInformation, ByVal userState As Object)
        If (Me.UpdateFeatureNominalInformationOperationCompleted Is Nothing) Then
            Me.UpdateFeatureNominalInformationOperationCompleted = AddressOf Me.OnUpdateFeatureNominalInformationOperationCompleted
        End If
        ' The object is captured in the argument array and serialized later, so it should not be
        ' changed until completion.
        Me.InvokeAsync("UpdateFeatureNominalInformation", New Object() {objFeatureNominalInformation}, Me.UpdateFeatureNominalInformationOperationCompleted, userState)
    End Sub
    
    Private Sub OnUpdateFeatureNominalInformationOperationCompleted(ByVal arg As Object)
        ' An unsubscribed UpdateFeatureNominalInformationCompleted event means the returned string
        ' and any Error are discarded.
        If (Not (Me.UpdateFeatureNominalInformationCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent UpdateFeatureNominalInformationCompleted(Me, New UpdateFeatureNominalInformationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
