' Wraps remote SOAP operations as a client proxy, and offers each operation in three forms: a
' blocking function, a pair of asynchronous overloads, and a private completion callback that
' raises a typed event. Caller arguments are packed into an Object array and handed to the base
' class's Invoke or InvokeAsync. They come back either as the first element of a results array or
' as event arguments that carry results, error, cancellation flag and caller state. Each operation
' keeps its own callback delegate field, created on its first asynchronous call and reused by
' every later call on the same instance. URL, timeout and credentials come from the inherited
' SoapHttpClientProtocol members.
Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class TelvinoInterface
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateTracefieldsByDataModID", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdateTracefieldsByDataModID(ByVal strHeaderIDs As String, ByVal strDataModDesc As String, ByVal lWebUserID As Long) As String
        ' Invoke blocks the calling thread until the response arrives. The name string must match
        ' this method's own name, because the base class finds the method's SoapDocumentMethod
        ' attribute by that name to build the request. The array elements are serialized by
        ' position into the wrapped request element, so they must follow the declared parameter
        ' order. A server fault is thrown here as a SoapException instead of being returned.
        Dim results() As Object = Me.Invoke("UpdateTracefieldsByDataModID", New Object() {strHeaderIDs, strDataModDesc, lWebUserID})
        ' Element 0 of the results array holds the operation's return value; ByRef or out values,
        ' if an operation had any, would follow it. If the response carries no value, results(0)
        ' is Nothing, and CType leaves it Nothing for a String.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub UpdateTracefieldsByDataModIDAsync(ByVal strHeaderIDs As String, ByVal strDataModDesc As String, ByVal lWebUserID As Long)
        ' The handler will see Nothing as UserState. A caller running several of these requests at
        ' once should use the overload below with a distinct state object for each, so the
        ' completions can be told apart.
        Me.UpdateTracefieldsByDataModIDAsync(strHeaderIDs, strDataModDesc, lWebUserID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UpdateTracefieldsByDataModIDAsync(ByVal strHeaderIDs As String, ByVal strDataModDesc As String, ByVal lWebUserID As Long, ByVal userState As Object)
        ' The delegate is built only on the first asynchronous call and then kept in the field, so
        ' repeated calls reuse one delegate instead of allocating a new one each time.
        If (Me.UpdateTracefieldsByDataModIDOperationCompleted Is Nothing) Then
            ' AddressOf binds the completion method of this instance. InvokeAsync calls it once
            ' the request ends, whether it succeeded, failed or was cancelled.
            Me.UpdateTracefieldsByDataModIDOperationCompleted = AddressOf Me.OnUpdateTracefieldsByDataModIDOperationCompleted
        End If
        ' InvokeAsync returns at once and the request runs in the background. The callback is
        ' posted through the synchronization context captured at the start of the call, so when
        ' started on a UI thread the completion event is raised back on that thread. userState
        ' travels unchanged to the event arguments.
        Me.InvokeAsync("UpdateTracefieldsByDataModID", New Object() {strHeaderIDs, strDataModDesc, lWebUserID}, Me.UpdateTracefieldsByDataModIDOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' The callback delegate type takes a single Object parameter, so the completion data arrives
    ''' boxed and is cast below.
    ''' </summary>
    Private Sub OnUpdateTracefieldsByDataModIDOperationCompleted(ByVal arg As Object)
        ' The hidden backing field of the event is Nothing while no handler is attached. The check
        ' skips building event arguments that nobody would read.
        If (Not (Me.UpdateTracefieldsByDataModIDCompletedEvent) Is Nothing) Then
            ' The base class passes an InvokeCompletedEventArgs here. Its Results array has the
            ' same layout as the synchronous results, with the return value first.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are forwarded unchanged. A server fault or
            ' transport failure therefore reaches handlers through Error instead of being thrown,
            ' so Results is meaningful only when Error is Nothing and Cancelled is False.
            RaiseEvent UpdateTracefieldsByDataModIDCompleted(Me, New UpdateTracefieldsByDataModIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/IncludeTracefieldByHeaderID", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function IncludeTracefieldByHeaderID(ByVal lHeaderID As Long) As Boolean
        ' The single Long argument is wrapped in a one-element array and sent with the same
        ' blocking call as the string operations.
        Dim results() As Object = Me.Invoke("IncludeTracefieldByHeaderID", New Object() {lHeaderID})
        ' CType unboxes the Boolean return value. Under Visual Basic conversion rules a Nothing
        ' element would become False rather than raise an error.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Overloads Sub IncludeTracefieldByHeaderIDAsync(ByVal lHeaderID As Long)
        ' Forwards to the two-argument overload with no state object.
        Me.IncludeTracefieldByHeaderIDAsync(lHeaderID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub IncludeTracefieldByHeaderIDAsync(ByVal lHeaderID As Long, ByVal userState As Object)
        ' Each operation has its own delegate field, so completions of different operations never
        ' share a callback, even when they run at the same time on one instance.
        If (Me.IncludeTracefieldByHeaderIDOperationCompleted Is Nothing) Then
            Me.IncludeTracefieldByHeaderIDOperationCompleted = AddressOf Me.OnIncludeTracefieldByHeaderIDOperationCompleted
        End If
        ' The header ID is sent as the only wrapped parameter. The outcome reaches subscribers
        ' only through the completion event; nothing is returned from this Sub.
        Me.InvokeAsync("IncludeTracefieldByHeaderID", New Object() {lHeaderID}, Me.IncludeTracefieldByHeaderIDOperationCompleted, userState)
    End Sub
    
    Private Sub OnIncludeTracefieldByHeaderIDOperationCompleted(ByVal arg As Object)
        ' With no subscriber, the result of this asynchronous call is discarded without being
        ' read.
        If (Not (Me.IncludeTracefieldByHeaderIDCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The Boolean stays boxed inside invokeArgs.Results; it is not unboxed here.
            RaiseEvent IncludeTracefieldByHeaderIDCompleted(Me, New IncludeTracefieldByHeaderIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetEventToDataSet", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SetEventToDataSet(ByVal objDataSetEventInformation As DataSetEventInformation) As DataSetEventInformation
        ' XmlSerializer writes the whole DataSetEventInformation object into the request, so only
        ' its public fields and read/write properties reach the server.
        Dim results() As Object = Me.Invoke("SetEventToDataSet", New Object() {objDataSetEventInformation})
        ' The returned object is a new instance deserialized from the response, not the argument
        ' passed in. Any changes made on the server appear only in this return value.
        Return CType(results(0),DataSetEventInformation)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SetEventToDataSetAsync(ByVal objDataSetEventInformation As DataSetEventInformation)
        ' Same forwarding pattern, with Nothing supplied as the state object.
        Me.SetEventToDataSetAsync(objDataSetEventInformation, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetEventToDataSetAsync(ByVal objDataSetEventInformation As DataSetEventInformation, ByVal userState As Object)
        If (Me.SetEventToDataSetOperationCompleted Is Nothing) Then
            ' Lazily bound, like the other operations' fields; after this line the field keeps
            ' pointing at this instance's method for the rest of the proxy's life.
            Me.SetEventToDataSetOperationCompleted = AddressOf Me.OnSetEventToDataSetOperationCompleted
        End If
        ' The object reference is placed in the array now, but it is serialized later on the
        ' background request. Changing the object before completion may therefore change what is
        ' sent.
        Me.InvokeAsync("SetEventToDataSet", New Object() {objDataSetEventInformation}, Me.SetEventToDataSetOperationCompleted, userState)
    End Sub
    
    Private Sub OnSetEventToDataSetOperationCompleted(ByVal arg As Object)
        If (Not (Me.SetEventToDataSetCompletedEvent) Is Nothing) Then
            ' The cast mirrors the synchronous path; the deserialized DataSetEventInformation sits
            ' at index 0 of Results.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers run on the context captured when SetEventToDataSetAsync was called, not on
            ' the thread that received the response.
            RaiseEvent SetEventToDataSetCompleted(Me, New SetEventToDataSetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetEventToPart", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SetEventToPart(ByVal objPartEventInformation As PartEventInformation) As PartEventInformation
        ' Same request and response shape as SetEventToDataSet, but with a PartEventInformation
        ' object in place of the dataset one.
        Dim results() As Object = Me.Invoke("SetEventToPart", New Object() {objPartEventInformation})
        ' A fresh PartEventInformation deserialized from the reply; the caller's argument object
        ' is left as it was.
        Return CType(results(0),PartEventInformation)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SetEventToPartAsync(ByVal objPartEventInformation As PartEventInformation)
        ' Forwards with no state object, so handlers cannot match this completion to a particular
        ' call except by order.
        Me.SetEventToPartAsync(objPartEventInformation, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetEventToPartAsync(ByVal objPartEventInformation As PartEventInformation, ByVal userState As Object)
        If (Me.SetEventToPartOperationCompleted Is Nothing) Then
            ' Bound once; later calls find the field set and skip straight to InvokeAsync.
            Me.SetEventToPartOperationCompleted = AddressOf Me.OnSetEventToPartOperationCompleted
        End If
        ' Each overlapping call needs its own userState value if the handler has to tell them
        ' apart or cancel one by its state.
        Me.InvokeAsync("SetEventToPart", New Object() {objPartEventInformation}, Me.SetEventToPartOperationCompleted, userState)
    End Sub
    
    Private Sub OnSetEventToPartOperationCompleted(ByVal arg As Object)
        ' The event's backing field is checked rather than the event itself, since Visual Basic
        ' exposes an event's delegate only through that hidden field.
        If (Not (Me.SetEventToPartCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error and Cancelled come from the base class; this method adds no checks of its own
            ' before raising the event.
            RaiseEvent SetEventToPartCompleted(Me, New SetEventToPartCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ElapsedTimeFromLastSequenceFileUpload", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ElapsedTimeFromLastSequenceFileUpload(ByVal lDataSetID As Long) As String
        ' The Long dataset ID is the only parameter. The reply is taken as a plain string, and the
        ' client does no parsing, so its format is whatever the server sends.
        Dim results() As Object = Me.Invoke("ElapsedTimeFromLastSequenceFileUpload", New Object() {lDataSetID})
        ' No conversion is applied beyond the cast; any number or duration inside the text must be
        ' parsed by the caller.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub ElapsedTimeFromLastSequenceFileUploadAsync(ByVal lDataSetID As Long)
        ' Forwards with Nothing as the state object.
        Me.ElapsedTimeFromLastSequenceFileUploadAsync(lDataSetID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ElapsedTimeFromLastSequenceFileUploadAsync(ByVal lDataSetID As Long, ByVal userState As Object)
        If (Me.ElapsedTimeFromLastSequenceFileUploadOperationCompleted Is Nothing) Then
            ' Bound on the first asynchronous call of this operation only.
            Me.ElapsedTimeFromLastSequenceFileUploadOperationCompleted = AddressOf Me.OnElapsedTimeFromLastSequenceFileUploadOperationCompleted
        End If
        ' Same single-argument array as the synchronous call, so both paths send identical
        ' requests.
        Me.InvokeAsync("ElapsedTimeFromLastSequenceFileUpload", New Object() {lDataSetID}, Me.ElapsedTimeFromLastSequenceFileUploadOperationCompleted, userState)
    End Sub
    
    Private Sub OnElapsedTimeFromLastSequenceFileUploadOperationCompleted(ByVal arg As Object)
        If (Not (Me.ElapsedTimeFromLastSequenceFileUploadCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers receive the string still inside Results, together with any Error from the
            ' request.
            RaiseEvent ElapsedTimeFromLastSequenceFileUploadCompleted(Me, New ElapsedTimeFromLastSequenceFileUploadCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDataSetEventFlagList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetDataSetEventFlagList(ByVal lGroupID As Long) As DataSetEventFlagInformation()
        ' The group ID is sent as a Long, matching the wrapped request element the attribute
        ' describes.
        Dim results() As Object = Me.Invoke("GetDataSetEventFlagList", New Object() {lGroupID})
        ' The cast expects an array. A reply with an empty list element gives a zero-length array,
        ' while a reply without the element gives Nothing, so callers should handle both.
        Return CType(results(0),DataSetEventFlagInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetDataSetEventFlagListAsync(ByVal lGroupID As Long)
        ' Forwards with no state object.
        Me.GetDataSetEventFlagListAsync(lGroupID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetDataSetEventFlagListAsync(ByVal lGroupID As Long, ByVal userState As Object)
        If (Me.GetDataSetEventFlagListOperationCompleted Is Nothing) Then
            ' Same lazy delegate binding as the other list operations.
            Me.GetDataSetEventFlagListOperationCompleted = AddressOf Me.OnGetDataSetEventFlagListOperationCompleted
        End If
        ' Only the group ID travels in the request; the array comes back through the completion
        ' event.
        Me.InvokeAsync("GetDataSetEventFlagList", New Object() {lGroupID}, Me.GetDataSetEventFlagListOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetDataSetEventFlagListOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetDataSetEventFlagListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The array is forwarded untouched inside Results; elements are neither copied nor
            ' filtered here.
            RaiseEvent GetDataSetEventFlagListCompleted(Me, New GetDataSetEventFlagListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetPartEventFlagList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetPartEventFlagList(ByVal lGroupID As Long) As PartEventFlagInformation()
        ' Same shape as GetDataSetEventFlagList, but for part flags; the Long group ID is again
        ' the only parameter.
        Dim results() As Object = Me.Invoke("GetPartEventFlagList", New Object() {lGroupID})
        ' The same empty-versus-Nothing rule applies to this array as to the dataset flag list.
        Return CType(results(0),PartEventFlagInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetPartEventFlagListAsync(ByVal lGroupID As Long)
        ' Forwards with Nothing as the state object.
        Me.GetPartEventFlagListAsync(lGroupID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetPartEventFlagListAsync(ByVal lGroupID As Long, ByVal userState As Object)
        If (Me.GetPartEventFlagListOperationCompleted Is Nothing) Then
            ' Bound once per proxy instance.
            Me.GetPartEventFlagListOperationCompleted = AddressOf Me.OnGetPartEventFlagListOperationCompleted
        End If
        ' Asynchronous twin of the call above; the request content is identical.
        Me.InvokeAsync("GetPartEventFlagList", New Object() {lGroupID}, Me.GetPartEventFlagListOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetPartEventFlagListOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetPartEventFlagListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Subscribers see the result, error, cancellation flag and state exactly as the base
            ' class reported them.
            RaiseEvent GetPartEventFlagListCompleted(Me, New GetPartEventFlagListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetSmsServiceProviderList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSmsServiceProviderList() As SmsServiceProviderInformation()
        ' New Object(-1) {} creates a zero-length array, because -1 is the upper bound. The
        ' wrapped request element is therefore sent with no child parameters.
        Dim results() As Object = Me.Invoke("GetSmsServiceProviderList", New Object(-1) {})
        ' The provider list is cast from element 0, with the same empty or Nothing cases as the
        ' other array results.
        Return CType(results(0),SmsServiceProviderInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetSmsServiceProviderListAsync()
        ' With no parameters, the only argument forwarded is the empty state object.
        Me.GetSmsServiceProviderListAsync(Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetSmsServiceProviderListAsync(ByVal userState As Object)
        If (Me.GetSmsServiceProviderListOperationCompleted Is Nothing) Then
            ' Bound lazily like every other operation's callback.
            Me.GetSmsServiceProviderListOperationCompleted = AddressOf Me.OnGetSmsServiceProviderListOperationCompleted
        End If
        ' The same empty parameter array as the blocking call: this operation takes no inputs,
        ' only the optional state.
        Me.InvokeAsync("GetSmsServiceProviderList", New Object(-1) {}, Me.GetSmsServiceProviderListOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetSmsServiceProviderListOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetSmsServiceProviderListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The array result stays inside Results and is not unboxed here.
            RaiseEvent GetSmsServiceProviderListCompleted(Me, New GetSmsServiceProviderListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/QDMSms", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function QDMSms(ByVal lWuID As Long, ByVal iccFlag As Integer, ByVal ibccFlag As Integer, ByVal strSubject As String, ByVal strBody As String, ByVal strAttachment As String) As String
        ' Six values are sent in declaration order: a Long ID, two Integer flags, subject, body
        ' and attachment. Swapping two values of the same type would still compile but would send
        ' them to the wrong elements.
        Dim results() As Object = Me.Invoke("QDMSms", New Object() {lWuID, iccFlag, ibccFlag, strSubject, strBody, strAttachment})
        ' The service's reply string is returned as is; no status is interpreted on the client.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub QDMSmsAsync(ByVal lWuID As Long, ByVal iccFlag As Integer, ByVal ibccFlag As Integer, ByVal strSubject As String, ByVal strBody As String, ByVal strAttachment As String)
        ' Forwards all six values plus Nothing for state, keeping their order.
        Me.QDMSmsAsync(lWuID, iccFlag, ibccFlag, strSubject, strBody, strAttachment, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub QDMSmsAsync(ByVal lWuID As Long, ByVal iccFlag As Integer, ByVal ibccFlag As Integer, ByVal strSubject As String, ByVal strBody As String, ByVal strAttachment As String, ByVal userState As Object)
        If (Me.QDMSmsOperationCompleted Is Nothing) Then
            ' Bound on the first asynchronous QDMSms call only.
            Me.QDMSmsOperationCompleted = AddressOf Me.OnQDMSmsOperationCompleted
        End If
        ' The argument array must match the order used by the blocking QDMSms call, or the two
        ' paths would send different requests.
        Me.InvokeAsync("QDMSms", New Object() {lWuID, iccFlag, ibccFlag, strSubject, strBody, strAttachment}, Me.QDMSmsOperationCompleted, userState)
    End Sub
    
    Private Sub OnQDMSmsOperationCompleted(ByVal arg As Object)
        If (Not (Me.QDMSmsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The reply string and any send error both reach handlers only through these event
            ' arguments.
            RaiseEvent QDMSmsCompleted(Me, New QDMSmsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SendSMSDPFailure", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SendSMSDPFailure(ByVal DataSetupID As Long, ByVal bccFlag As Integer, ByVal strSubject As String, ByVal bodyMessage As String) As String
        ' Four values in order: a Long setup ID, an Integer flag, subject and body.
        Dim results() As Object = Me.Invoke("SendSMSDPFailure", New Object() {DataSetupID, bccFlag, strSubject, bodyMessage})
        ' As with the other string replies, the text is passed back unparsed.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SendSMSDPFailureAsync(ByVal DataSetupID As Long, ByVal bccFlag As Integer, ByVal strSubject As String, ByVal bodyMessage As String)
        ' Forwards with Nothing as the state object.
        Me.SendSMSDPFailureAsync(DataSetupID, bccFlag, strSubject, bodyMessage, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SendSMSDPFailureAsync(ByVal DataSetupID As Long, ByVal bccFlag As Integer, ByVal strSubject As String, ByVal bodyMessage As String, ByVal userState As Object)
        If (Me.SendSMSDPFailureOperationCompleted Is Nothing) Then
            ' Bound once per instance.
            Me.SendSMSDPFailureOperationCompleted = AddressOf Me.OnSendSMSDPFailureOperationCompleted
        End If
        ' The four arguments are queued in the same order as the synchronous call.
        Me.InvokeAsync("SendSMSDPFailure", New Object() {DataSetupID, bccFlag, strSubject, bodyMessage}, Me.SendSMSDPFailureOperationCompleted, userState)
    End Sub
    
    Private Sub OnSendSMSDPFailureOperationCompleted(ByVal arg As Object)
        If (Not (Me.SendSMSDPFailureCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Errors from the background request reach handlers through Error and are not thrown.
            RaiseEvent SendSMSDPFailureCompleted(Me, New SendSMSDPFailureCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SendBatchSMSDataSetFail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SendBatchSMSDataSetFail(ByVal DataSetID As Long, ByVal bccFlag As Integer, ByVal strSubject As String, ByVal bodyMessage As String) As String
        ' Same parameter layout as SendSMSDPFailure; only the operation name and the meaning of
        ' the leading Long ID differ in what the server receives.
        Dim results() As Object = Me.Invoke("SendBatchSMSDataSetFail", New Object() {DataSetID, bccFlag, strSubject, bodyMessage})
        ' The reply string is returned without checks.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SendBatchSMSDataSetFailAsync(ByVal DataSetID As Long, ByVal bccFlag As Integer, ByVal strSubject As String, ByVal bodyMessage As String)
        ' Forwards with no state object.
        Me.SendBatchSMSDataSetFailAsync(DataSetID, bccFlag, strSubject, bodyMessage, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SendBatchSMSDataSetFailAsync(ByVal DataSetID As Long, ByVal bccFlag As Integer, ByVal strSubject As String, ByVal bodyMessage As String, ByVal userState As Object)
        If (Me.SendBatchSMSDataSetFailOperationCompleted Is Nothing) Then
            ' Lazily bound, like the other operations' delegates.
            Me.SendBatchSMSDataSetFailOperationCompleted = AddressOf Me.OnSendBatchSMSDataSetFailOperationCompleted
        End If
        ' Same argument order as the blocking SendBatchSMSDataSetFail call.
        Me.InvokeAsync("SendBatchSMSDataSetFail", New Object() {DataSetID, bccFlag, strSubject, bodyMessage}, Me.SendBatchSMSDataSetFailOperationCompleted, userState)
    End Sub
    
    Private Sub OnSendBatchSMSDataSetFailOperationCompleted(ByVal arg As Object)
        If (Not (Me.SendBatchSMSDataSetFailCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Forwarded unchanged, like every other completion.
            RaiseEvent SendBatchSMSDataSetFailCompleted(Me, New SendBatchSMSDataSetFailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetMcStatusList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetMcStatusList(ByVal lMcStatusID As Long, ByVal iUserGroupId As Integer) As McStatusInformation()
        ' A Long and then an Integer. The serializer writes each at its declared width, so
        ' widening the Integer here would change the request and no longer match the service's
        ' declared parameter type.
        Dim results() As Object = Me.Invoke("GetMcStatusList", New Object() {lMcStatusID, iUserGroupId})
        ' The status list is cast from element 0; an absent list yields Nothing, not an empty
        ' array.
        Return CType(results(0),McStatusInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetMcStatusListAsync(ByVal lMcStatusID As Long, ByVal iUserGroupId As Integer)
        ' Forwards both values with Nothing as the state object.
        Me.GetMcStatusListAsync(lMcStatusID, iUserGroupId, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetMcStatusListAsync(ByVal lMcStatusID As Long, ByVal iUserGroupId As Integer, ByVal userState As Object)
        If (Me.GetMcStatusListOperationCompleted Is Nothing) Then
            ' Bound on this operation's first asynchronous call.
            Me.GetMcStatusListOperationCompleted = AddressOf Me.OnGetMcStatusListOperationCompleted
        End If
        ' Both IDs are queued in the same order as in the blocking call.
        Me.InvokeAsync("GetMcStatusList", New Object() {lMcStatusID, iUserGroupId}, Me.GetMcStatusListOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetMcStatusListOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetMcStatusListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The array result travels inside Results to the handler.
            RaiseEvent GetMcStatusListCompleted(Me, New GetMcStatusListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteMcStatus", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DeleteMcStatus(ByVal lMcStatusID As Long) As McStatusInformation
        ' The ID is the only request value; the reply is a single McStatusInformation rather than
        ' a status code.
        Dim results() As Object = Me.Invoke("DeleteMcStatus", New Object() {lMcStatusID})
        ' The returned object is deserialized from the reply and is Nothing if the response
        ' carries no element.
        Return CType(results(0),McStatusInformation)
    End Function
    
    '''<remarks/>
    Public Overloads Sub DeleteMcStatusAsync(ByVal lMcStatusID As Long)
        ' Forwards with Nothing as the state object.
        Me.DeleteMcStatusAsync(lMcStatusID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeleteMcStatusAsync(ByVal lMcStatusID As Long, ByVal userState As Object)
        If (Me.DeleteMcStatusOperationCompleted Is Nothing) Then
            ' Bound once per instance.
            Me.DeleteMcStatusOperationCompleted = AddressOf Me.OnDeleteMcStatusOperationCompleted
        End If
        ' Same single-ID array as the blocking DeleteMcStatus call.
        Me.InvokeAsync("DeleteMcStatus", New Object() {lMcStatusID}, Me.DeleteMcStatusOperationCompleted, userState)
    End Sub
    
    Private Sub OnDeleteMcStatusOperationCompleted(ByVal arg As Object)
        If (Not (Me.DeleteMcStatusCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers must check Error and Cancelled before reading the returned
            ' McStatusInformation from Results.
            RaiseEvent DeleteMcStatusCompleted(Me, New DeleteMcStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/InActivateMcStatus", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function InActivateMcStatus(ByVal lMcStatusID As Long) As McStatusInformation
        ' Same request and reply shape as DeleteMcStatus, but sent under the InActivateMcStatus
        ' operation name.
        Dim results() As Object = Me.Invoke("InActivateMcStatus", New Object() {lMcStatusID})
        ' The returned McStatusInformation is a new object deserialized from the reply.
        Return CType(results(0),McStatusInformation)
    End Function
    
    '''<remarks/>
    Public Overloads Sub InActivateMcStatusAsync(ByVal lMcStatusID As Long)
        ' Forwards with no state object.
        Me.InActivateMcStatusAsync(lMcStatusID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub InActivateMcStatusAsync(ByVal lMcStatusID As Long, ByVal userState As Object)
        If (Me.InActivateMcStatusOperationCompleted Is Nothing) Then
            ' Bound on the first asynchronous call and reused afterwards.
            Me.InActivateMcStatusOperationCompleted = AddressOf Me.OnInActivateMcStatusOperationCompleted
        End If
        ' The single-ID array matches the blocking call's argument array.
        Me.InvokeAsync("InActivateMcStatus", New Object() {lMcStatusID}, Me.InActivateMcStatusOperationCompleted, userState)
    End Sub
    
    Private Sub OnInActivateMcStatusOperationCompleted(ByVal arg As Object)
        If (Not (Me.InActivateMcStatusCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The last completion follows the same forwarding as the others: the results, error,
            ' cancellation flag and state from the base class, without changes.
            RaiseEvent InActivateMcStatusCompleted(Me, New InActivateMcStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
