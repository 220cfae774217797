' Client-side SOAP proxy methods for a remote web service: each remote operation gets one blocking
' call, two asynchronous overloads and usually a private completion handler that turns the base
' class's result into a typed Completed event. The blocking path packs the arguments into an
' object array in declaration order, passes it with the operation name to the inherited Invoke,
' and casts element 0 of the returned array to the declared return type. The asynchronous path
' builds one callback delegate per operation on first use and keeps it in a field, then starts the
' request with InvokeAsync. When the request finishes, the base class calls that delegate, and it
' raises the event only if a handler is attached. The operation name string, the attribute on the
' blocking method and the parameter names must stay in step, because the base class finds the
' serialization metadata by that name and writes each parameter as an XML element named after it.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class TelvinoInterface
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' The attribute sets the SOAPAction and the request and response namespaces. Literal with
    ''' Wrapped means the body is a single element named after the method, with one child element
    ''' per parameter, each named exactly as the parameter. Renaming strDNSName or any other
    ''' argument therefore changes the XML the server receives.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDPSessionFile", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetDPSessionFile(ByVal strDNSName As String, ByVal fileName As String, ByVal strPath As String, ByVal strSaveLocation As String) As String
        ' Invoke blocks until the response arrives and throws on a SOAP fault or transport error
        ' instead of returning a value. Each array slot is serialized against the parameter in the
        ' same position, so the array order must match the declared parameter order.
        Dim results() As Object = Me.Invoke("GetDPSessionFile", New Object() {strDNSName, fileName, strPath, strSaveLocation})
        ' Invoke returns the return value at index 0, followed by any out parameters. There are
        ' none here, so only index 0 is read, and if it is Nothing the caller gets Nothing.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' This overload passes Nothing as userState, so handlers of the completion event cannot use
    ''' state to tell concurrent calls of this operation apart.
    ''' </summary>
    Public Overloads Sub GetDPSessionFileAsync(ByVal strDNSName As String, ByVal fileName As String, ByVal strPath As String, ByVal strSaveLocation As String)
        Me.GetDPSessionFileAsync(strDNSName, fileName, strPath, strSaveLocation, Nothing)
    End Sub
    
    Public Overloads Sub GetDPSessionFileAsync(ByVal strDNSName As String, ByVal fileName As String, ByVal strPath As String, ByVal strSaveLocation As String, ByVal userState As Object)
        ' The delegate is created only while the field is still Nothing. Later async calls reuse
        ' the same callback instead of building a new one each time.
        If (Me.GetDPSessionFileOperationCompleted Is Nothing) Then
            Me.GetDPSessionFileOperationCompleted = AddressOf Me.OnGetDPSessionFileOperationCompleted
        End If
        ' InvokeAsync returns at once. The name must match GetDPSessionFile because the base class
        ' reads the SOAP metadata from that method's attribute. userState travels with the call,
        ' so CancelAsync and the completion event can identify it.
        Me.InvokeAsync("GetDPSessionFile", New Object() {strDNSName, fileName, strPath, strSaveLocation}, Me.GetDPSessionFileOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' The base class calls this once the asynchronous request ends, whether it succeeded, failed
    ''' or was cancelled. arg is typed Object because the callback delegate takes a single Object.
    ''' </summary>
    Private Sub OnGetDPSessionFileOperationCompleted(ByVal arg As Object)
        ' GetDPSessionFileCompletedEvent is the event's backing field. When no handler has
        ' subscribed, the outcome, including any error or cancellation, is dropped without notice.
        If (Not (Me.GetDPSessionFileCompletedEvent) Is Nothing) Then
            ' InvokeAsync hands its own InvokeCompletedEventArgs to this callback, which is why
            ' the cast holds.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The raw Results array, the Error, the Cancelled flag and the caller's userState are
            ' passed into the operation-specific event args, and the event is raised with this
            ' proxy as sender.
            RaiseEvent GetDPSessionFileCompleted(Me, New GetDPSessionFileCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The wrapped request has one child element, named Datasetid with that exact spelling and
    ''' case, since XML element names are case-sensitive.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/IsDatasetUsedInHlc", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function IsDatasetUsedInHlc(ByVal Datasetid As Long) As String
        ' Even a single Long argument must go into an object array, because Invoke always takes
        ' one. It is written as an xs:long value.
        Dim results() As Object = Me.Invoke("IsDatasetUsedInHlc", New Object() {Datasetid})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' This overload forwards with Nothing as userState, just like the other single-argument async
    ''' overloads.
    ''' </summary>
    Public Overloads Sub IsDatasetUsedInHlcAsync(ByVal Datasetid As Long)
        Me.IsDatasetUsedInHlcAsync(Datasetid, Nothing)
    End Sub
    
    Public Overloads Sub IsDatasetUsedInHlcAsync(ByVal Datasetid As Long, ByVal userState As Object)
        If (Me.IsDatasetUsedInHlcOperationCompleted Is Nothing) Then
            Me.IsDatasetUsedInHlcOperationCompleted = AddressOf Me.OnIsDatasetUsedInHlcOperationCompleted
        End If
        ' The same Datasetid value is sent as in the blocking call. Only the way the result is
        ' delivered differs.
        Me.InvokeAsync("IsDatasetUsedInHlc", New Object() {Datasetid}, Me.IsDatasetUsedInHlcOperationCompleted, userState)
    End Sub
    
    Private Sub OnIsDatasetUsedInHlcOperationCompleted(ByVal arg As Object)
        ' The result is discarded when nothing is subscribed to IsDatasetUsedInHlcCompleted.
        If (Not (Me.IsDatasetUsedInHlcCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent IsDatasetUsedInHlcCompleted(Me, New IsDatasetUsedInHlcCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The layout matches IsDatasetUsedInHlc: one Long parameter named Datasetid and a String
    ''' result. The operations differ only in the operation name inside the attribute and the Invoke
    ''' strings.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/IsDatasetUsedInSummaryStats", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function IsDatasetUsedInSummaryStats(ByVal Datasetid As Long) As String
        ' The string must equal the method name IsDatasetUsedInSummaryStats, or the base class
        ' cannot find the metadata for the request.
        Dim results() As Object = Me.Invoke("IsDatasetUsedInSummaryStats", New Object() {Datasetid})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub IsDatasetUsedInSummaryStatsAsync(ByVal Datasetid As Long)
        Me.IsDatasetUsedInSummaryStatsAsync(Datasetid, Nothing)
    End Sub
    
    ''' <summary>
    ''' The cached callback field is separate for each operation, so the handlers for
    ''' IsDatasetUsedInHlc and this operation never mix.
    ''' </summary>
    Public Overloads Sub IsDatasetUsedInSummaryStatsAsync(ByVal Datasetid As Long, ByVal userState As Object)
        If (Me.IsDatasetUsedInSummaryStatsOperationCompleted Is Nothing) Then
            Me.IsDatasetUsedInSummaryStatsOperationCompleted = AddressOf Me.OnIsDatasetUsedInSummaryStatsOperationCompleted
        End If
        Me.InvokeAsync("IsDatasetUsedInSummaryStats", New Object() {Datasetid}, Me.IsDatasetUsedInSummaryStatsOperationCompleted, userState)
    End Sub
    
    Private Sub OnIsDatasetUsedInSummaryStatsOperationCompleted(ByVal arg As Object)
        ' With no subscriber, the completion is ignored, as in the other handlers.
        If (Not (Me.IsDatasetUsedInSummaryStatsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent IsDatasetUsedInSummaryStatsCompleted(Me, New IsDatasetUsedInSummaryStatsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Four parameters are sent as child elements fileUploadID, bccFlag, strSubject and
    ''' bodyMessage, in that order. bccFlag is an Integer passed through unchanged, and the proxy
    ''' gives it no meaning of its own.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SendEmailForFileUpload", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SendEmailForFileUpload(ByVal fileUploadID As Long, ByVal bccFlag As Integer, ByVal strSubject As String, ByVal bodyMessage As String) As String
        ' The strings strSubject and bodyMessage are serialized as element text. The proxy does no
        ' escaping or length check of its own.
        Dim results() As Object = Me.Invoke("SendEmailForFileUpload", New Object() {fileUploadID, bccFlag, strSubject, bodyMessage})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' This forwards all four arguments unchanged and adds Nothing as userState.
    ''' </summary>
    Public Overloads Sub SendEmailForFileUploadAsync(ByVal fileUploadID As Long, ByVal bccFlag As Integer, ByVal strSubject As String, ByVal bodyMessage As String)
        Me.SendEmailForFileUploadAsync(fileUploadID, bccFlag, strSubject, bodyMessage, Nothing)
    End Sub
    
    Public Overloads Sub SendEmailForFileUploadAsync(ByVal fileUploadID As Long, ByVal bccFlag As Integer, ByVal strSubject As String, ByVal bodyMessage As String, ByVal userState As Object)
        If (Me.SendEmailForFileUploadOperationCompleted Is Nothing) Then
            Me.SendEmailForFileUploadOperationCompleted = AddressOf Me.OnSendEmailForFileUploadOperationCompleted
        End If
        ' The argument array is built in the same order as in the blocking call. Reordering one
        ' but not the other would make the two paths send different XML for the same arguments.
        Me.InvokeAsync("SendEmailForFileUpload", New Object() {fileUploadID, bccFlag, strSubject, bodyMessage}, Me.SendEmailForFileUploadOperationCompleted, userState)
    End Sub
    
    Private Sub OnSendEmailForFileUploadOperationCompleted(ByVal arg As Object)
        ' SendEmailForFileUploadCompletedEvent is checked before the cast, so an unobserved call
        ' does no extra work here.
        If (Not (Me.SendEmailForFileUploadCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SendEmailForFileUploadCompleted(Me, New SendEmailForFileUploadCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The signature is identical to SendEmailForFileUpload. Only the operation name differs, and
    ''' it appears in three places that must agree: the attribute, the Invoke string and the
    ''' InvokeAsync string.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SendSMSForFileUpload", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SendSMSForFileUpload(ByVal fileUploadID As Long, ByVal bccFlag As Integer, ByVal strSubject As String, ByVal bodyMessage As String) As String
        ' A fault returned by the service surfaces here as an exception, not as a String result.
        Dim results() As Object = Me.Invoke("SendSMSForFileUpload", New Object() {fileUploadID, bccFlag, strSubject, bodyMessage})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub SendSMSForFileUploadAsync(ByVal fileUploadID As Long, ByVal bccFlag As Integer, ByVal strSubject As String, ByVal bodyMessage As String)
        Me.SendSMSForFileUploadAsync(fileUploadID, bccFlag, strSubject, bodyMessage, Nothing)
    End Sub
    
    ''' <summary>
    ''' userState can be any object the caller wants back in the SendSMSForFileUploadCompleted
    ''' event, for example a row key for a grid that shows the send status.
    ''' </summary>
    Public Overloads Sub SendSMSForFileUploadAsync(ByVal fileUploadID As Long, ByVal bccFlag As Integer, ByVal strSubject As String, ByVal bodyMessage As String, ByVal userState As Object)
        If (Me.SendSMSForFileUploadOperationCompleted Is Nothing) Then
            Me.SendSMSForFileUploadOperationCompleted = AddressOf Me.OnSendSMSForFileUploadOperationCompleted
        End If
        Me.InvokeAsync("SendSMSForFileUpload", New Object() {fileUploadID, bccFlag, strSubject, bodyMessage}, Me.SendSMSForFileUploadOperationCompleted, userState)
    End Sub
    
    Private Sub OnSendSMSForFileUploadOperationCompleted(ByVal arg As Object)
        ' As in every handler, the event args are built only when a handler is attached.
        If (Not (Me.SendSMSForFileUploadCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SendSMSForFileUploadCompleted(Me, New SendSMSForFileUploadCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The first parameter is named DataSetupID, and that spelling becomes the element name in the
    ''' request. The other three parameters match the two file-upload notification operations.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SendEmailDPFailure", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SendEmailDPFailure(ByVal DataSetupID As Long, ByVal bccFlag As Integer, ByVal strSubject As String, ByVal bodyMessage As String) As String
        ' The four values are positional: DataSetupID in slot 0, then bccFlag, strSubject and
        ' bodyMessage.
        Dim results() As Object = Me.Invoke("SendEmailDPFailure", New Object() {DataSetupID, bccFlag, strSubject, bodyMessage})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub SendEmailDPFailureAsync(ByVal DataSetupID As Long, ByVal bccFlag As Integer, ByVal strSubject As String, ByVal bodyMessage As String)
        Me.SendEmailDPFailureAsync(DataSetupID, bccFlag, strSubject, bodyMessage, Nothing)
    End Sub
    
    ''' <summary>
    ''' This reuses the cached SendEmailDPFailureOperationCompleted delegate after the first call.
    ''' </summary>
    Public Overloads Sub SendEmailDPFailureAsync(ByVal DataSetupID As Long, ByVal bccFlag As Integer, ByVal strSubject As String, ByVal bodyMessage As String, ByVal userState As Object)
        If (Me.SendEmailDPFailureOperationCompleted Is Nothing) Then
            Me.SendEmailDPFailureOperationCompleted = AddressOf Me.OnSendEmailDPFailureOperationCompleted
        End If
        Me.InvokeAsync("SendEmailDPFailure", New Object() {DataSetupID, bccFlag, strSubject, bodyMessage}, Me.SendEmailDPFailureOperationCompleted, userState)
    End Sub
    
    Private Sub OnSendEmailDPFailureOperationCompleted(ByVal arg As Object)
        ' The result is delivered only through SendEmailDPFailureCompleted. Nothing is returned to
        ' the code that started the call.
        If (Not (Me.SendEmailDPFailureCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SendEmailDPFailureCompleted(Me, New SendEmailDPFailureCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' This returns a Boolean, so the response element must hold an xs:boolean value that the base
    ''' class can deserialize.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/IsPendingFiles", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function IsPendingFiles(ByVal datasetupId As Long, ByVal uploadType As Integer) As Boolean
        ' datasetupId is a Long and uploadType an Integer. The element name datasetupId is
        ' lowercase-s here, unlike DataSetupID in SendEmailDPFailure.
        Dim results() As Object = Me.Invoke("IsPendingFiles", New Object() {datasetupId, uploadType})
        ' CType of Nothing to Boolean yields False in Visual Basic, so if results(0) were Nothing
        ' the caller would see False rather than an exception.
        Return CType(results(0),Boolean)
    End Function
    
    Public Overloads Sub IsPendingFilesAsync(ByVal datasetupId As Long, ByVal uploadType As Integer)
        Me.IsPendingFilesAsync(datasetupId, uploadType, Nothing)
    End Sub
    
    ''' <summary>
    ''' Both arguments and userState go to InvokeAsync. The Boolean answer arrives later in the
    ''' IsPendingFilesCompleted event.
    ''' </summary>
    Public Overloads Sub IsPendingFilesAsync(ByVal datasetupId As Long, ByVal uploadType As Integer, ByVal userState As Object)
        If (Me.IsPendingFilesOperationCompleted Is Nothing) Then
            Me.IsPendingFilesOperationCompleted = AddressOf Me.OnIsPendingFilesOperationCompleted
        End If
        Me.InvokeAsync("IsPendingFiles", New Object() {datasetupId, uploadType}, Me.IsPendingFilesOperationCompleted, userState)
    End Sub
    
    Private Sub OnIsPendingFilesOperationCompleted(ByVal arg As Object)
        ' Without a subscriber, the Boolean outcome is lost, because this handler is the only
        ' place it surfaces in async mode.
        If (Not (Me.IsPendingFilesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent IsPendingFilesCompleted(Me, New IsPendingFilesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' This takes six parameters: fileName, then four numeric IDs and uploadType, with lBatchID
    ''' last. The element names follow these exact spellings.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AddFileUpload", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function AddFileUpload(ByVal fileName As String, ByVal userId As Long, ByVal datasetId As Long, ByVal datapullId As Long, ByVal uploadType As Integer, ByVal lBatchID As Long) As Boolean
        ' The six values must stay in declared order. For example, swapping datasetId and
        ' datapullId here would send each value under the other's element name.
        Dim results() As Object = Me.Invoke("AddFileUpload", New Object() {fileName, userId, datasetId, datapullId, uploadType, lBatchID})
        ' The Boolean result follows the same Nothing-to-False conversion rule as IsPendingFiles.
        Return CType(results(0),Boolean)
    End Function
    
    Public Overloads Sub AddFileUploadAsync(ByVal fileName As String, ByVal userId As Long, ByVal datasetId As Long, ByVal datapullId As Long, ByVal uploadType As Integer, ByVal lBatchID As Long)
        Me.AddFileUploadAsync(fileName, userId, datasetId, datapullId, uploadType, lBatchID, Nothing)
    End Sub
    
    ''' <summary>
    ''' The seven-argument overload is the one the shorter overload forwards to, with userState set
    ''' to Nothing.
    ''' </summary>
    Public Overloads Sub AddFileUploadAsync(ByVal fileName As String, ByVal userId As Long, ByVal datasetId As Long, ByVal datapullId As Long, ByVal uploadType As Integer, ByVal lBatchID As Long, ByVal userState As Object)
        If (Me.AddFileUploadOperationCompleted Is Nothing) Then
            Me.AddFileUploadOperationCompleted = AddressOf Me.OnAddFileUploadOperationCompleted
        End If
        ' The argument array here mirrors AddFileUpload's so that both paths produce the same
        ' request.
        Me.InvokeAsync("AddFileUpload", New Object() {fileName, userId, datasetId, datapullId, uploadType, lBatchID}, Me.AddFileUploadOperationCompleted, userState)
    End Sub
    
    Private Sub OnAddFileUploadOperationCompleted(ByVal arg As Object)
        ' The check uses the backing field AddFileUploadCompletedEvent.
        If (Not (Me.AddFileUploadCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent AddFileUploadCompleted(Me, New AddFileUploadCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Two Date parameters and an Integer are sent, and the result is an Integer. The second
    ''' parameter is spelled endDataTime, and that spelling is the element name on the wire.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetErrorCountBetweenInterval", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetErrorCountBetweenInterval(ByVal stDateTime As Date, ByVal endDataTime As Date, ByVal iGroup As Integer) As Integer
        ' Date values are written as xs:dateTime. The DateTime Kind decides whether a zone offset,
        ' Z or no offset is written, so Local and Unspecified values for the same clock time
        ' serialize differently.
        Dim results() As Object = Me.Invoke("GetErrorCountBetweenInterval", New Object() {stDateTime, endDataTime, iGroup})
        ' CType of Nothing to Integer yields 0, so a missing value would read as a count of zero.
        Return CType(results(0),Integer)
    End Function
    
    Public Overloads Sub GetErrorCountBetweenIntervalAsync(ByVal stDateTime As Date, ByVal endDataTime As Date, ByVal iGroup As Integer)
        Me.GetErrorCountBetweenIntervalAsync(stDateTime, endDataTime, iGroup, Nothing)
    End Sub
    
    ''' <summary>
    ''' The interval bounds are sent in the order stDateTime, endDataTime. The proxy does not check
    ''' that the start precedes the end.
    ''' </summary>
    Public Overloads Sub GetErrorCountBetweenIntervalAsync(ByVal stDateTime As Date, ByVal endDataTime As Date, ByVal iGroup As Integer, ByVal userState As Object)
        If (Me.GetErrorCountBetweenIntervalOperationCompleted Is Nothing) Then
            Me.GetErrorCountBetweenIntervalOperationCompleted = AddressOf Me.OnGetErrorCountBetweenIntervalOperationCompleted
        End If
        ' This is the same three-slot array as the blocking call, followed by the cached callback
        ' and the caller's state.
        Me.InvokeAsync("GetErrorCountBetweenInterval", New Object() {stDateTime, endDataTime, iGroup}, Me.GetErrorCountBetweenIntervalOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetErrorCountBetweenIntervalOperationCompleted(ByVal arg As Object)
        ' With no subscriber, the count is discarded.
        If (Not (Me.GetErrorCountBetweenIntervalCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetErrorCountBetweenIntervalCompleted(Me, New GetErrorCountBetweenIntervalCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The result is an Integer array. The response carries a sequence of xs:int elements that the
    ''' base class collects into the array.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetLicenseNumOfTokens", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetLicenseNumOfTokens(ByVal level As Integer) As Integer()
        ' level is the only argument and is sent as an xs:int.
        Dim results() As Object = Me.Invoke("GetLicenseNumOfTokens", New Object() {level})
        ' CType here converts the reference only; it does not convert the elements. A Nothing
        ' result comes back as Nothing, which is different from an empty array, so callers that
        ' loop over it should test for Nothing first.
        Return CType(results(0),Integer())
    End Function
    
    Public Overloads Sub GetLicenseNumOfTokensAsync(ByVal level As Integer)
        Me.GetLicenseNumOfTokensAsync(level, Nothing)
    End Sub
    
    ''' <summary>
    ''' The delegate is created once and stored in GetLicenseNumOfTokensOperationCompleted for later
    ''' calls.
    ''' </summary>
    Public Overloads Sub GetLicenseNumOfTokensAsync(ByVal level As Integer, ByVal userState As Object)
        If (Me.GetLicenseNumOfTokensOperationCompleted Is Nothing) Then
            Me.GetLicenseNumOfTokensOperationCompleted = AddressOf Me.OnGetLicenseNumOfTokensOperationCompleted
        End If
        Me.InvokeAsync("GetLicenseNumOfTokens", New Object() {level}, Me.GetLicenseNumOfTokensOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetLicenseNumOfTokensOperationCompleted(ByVal arg As Object)
        ' The event is raised only when GetLicenseNumOfTokensCompleted has a subscriber.
        If (Not (Me.GetLicenseNumOfTokensCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetLicenseNumOfTokensCompleted(Me, New GetLicenseNumOfTokensCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Userid (Long) and iDays (Integer) go out as two child elements with exactly those names, and
    ''' the reply is a Boolean.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/VerifyEligibleActivateUser", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function VerifyEligibleActivateUser(ByVal Userid As Long, ByVal iDays As Integer) As Boolean
        ' The argument array holds Userid and iDays in declared order.
        Dim results() As Object = Me.Invoke("VerifyEligibleActivateUser", New Object() {Userid, iDays})
        ' A Nothing result converts to False under Visual Basic rules.
        Return CType(results(0),Boolean)
    End Function
    
    Public Overloads Sub VerifyEligibleActivateUserAsync(ByVal Userid As Long, ByVal iDays As Integer)
        Me.VerifyEligibleActivateUserAsync(Userid, iDays, Nothing)
    End Sub
    
    ''' <summary>
    ''' The Boolean answer arrives in VerifyEligibleActivateUserCompleted, together with the
    ''' caller's userState.
    ''' </summary>
    Public Overloads Sub VerifyEligibleActivateUserAsync(ByVal Userid As Long, ByVal iDays As Integer, ByVal userState As Object)
        If (Me.VerifyEligibleActivateUserOperationCompleted Is Nothing) Then
            Me.VerifyEligibleActivateUserOperationCompleted = AddressOf Me.OnVerifyEligibleActivateUserOperationCompleted
        End If
        Me.InvokeAsync("VerifyEligibleActivateUser", New Object() {Userid, iDays}, Me.VerifyEligibleActivateUserOperationCompleted, userState)
    End Sub
    
    Private Sub OnVerifyEligibleActivateUserOperationCompleted(ByVal arg As Object)
        ' With no handler, the result and any error are discarded.
        If (Not (Me.VerifyEligibleActivateUserCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent VerifyEligibleActivateUserCompleted(Me, New VerifyEligibleActivateUserCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' This returns a single UserInformation object, which the base class builds from the response
    ''' XML using that type's serialization layout.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ActivateUserRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ActivateUserRecord(ByVal Userid As Long) As brisaDex.TelvinoWebServices.UserInformation
        ' Userid is the only argument, sent as an xs:long.
        Dim results() As Object = Me.Invoke("ActivateUserRecord", New Object() {Userid})
        ' The cast succeeds for a deserialized UserInformation or for Nothing, so callers should
        ' test for Nothing before reading fields.
        Return CType(results(0),brisaDex.TelvinoWebServices.UserInformation)
    End Function
    
    Public Overloads Sub ActivateUserRecordAsync(ByVal Userid As Long)
        Me.ActivateUserRecordAsync(Userid, Nothing)
    End Sub
    
    ''' <summary>
    ''' The delegate is created on the first call and reused for later calls.
    ''' </summary>
    Public Overloads Sub ActivateUserRecordAsync(ByVal Userid As Long, ByVal userState As Object)
        If (Me.ActivateUserRecordOperationCompleted Is Nothing) Then
            Me.ActivateUserRecordOperationCompleted = AddressOf Me.OnActivateUserRecordOperationCompleted
        End If
        ' The operation name here must match ActivateUserRecord, just as in the blocking call.
        Me.InvokeAsync("ActivateUserRecord", New Object() {Userid}, Me.ActivateUserRecordOperationCompleted, userState)
    End Sub
    
    Private Sub OnActivateUserRecordOperationCompleted(ByVal arg As Object)
        ' The event args receive the raw Results array. The typed UserInformation is not extracted
        ' in this handler.
        If (Not (Me.ActivateUserRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ActivateUserRecordCompleted(Me, New ActivateUserRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The operation takes no parameters, so the wrapped request element is empty, and it returns
    ''' an array of UserInformation.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDeactivatedUserSetupRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetDeactivatedUserSetupRecord() As brisaDex.TelvinoWebServices.UserInformation()
        ' New Object(-1) {} declares an array with upper bound -1, which means zero elements.
        ' Invoke still needs an array even when there are no parameters.
        Dim results() As Object = Me.Invoke("GetDeactivatedUserSetupRecord", New Object(-1) {})
        ' As with the other array results, the cast converts the reference only, and the result
        ' can be Nothing instead of an empty array.
        Return CType(results(0),brisaDex.TelvinoWebServices.UserInformation())
    End Function
    
    Public Overloads Sub GetDeactivatedUserSetupRecordAsync()
        Me.GetDeactivatedUserSetupRecordAsync(Nothing)
    End Sub
    
    ''' <summary>
    ''' This takes only userState, because the operation itself has no arguments.
    ''' </summary>
    Public Overloads Sub GetDeactivatedUserSetupRecordAsync(ByVal userState As Object)
        If (Me.GetDeactivatedUserSetupRecordOperationCompleted Is Nothing) Then
            Me.GetDeactivatedUserSetupRecordOperationCompleted = AddressOf Me.OnGetDeactivatedUserSetupRecordOperationCompleted
        End If
        ' The empty argument array is passed to InvokeAsync for the same reason as in the blocking
        ' call.
        Me.InvokeAsync("GetDeactivatedUserSetupRecord", New Object(-1) {}, Me.GetDeactivatedUserSetupRecordOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetDeactivatedUserSetupRecordOperationCompleted(ByVal arg As Object)
        ' When no handler is attached, the returned records are discarded.
        If (Not (Me.GetDeactivatedUserSetupRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetDeactivatedUserSetupRecordCompleted(Me, New GetDeactivatedUserSetupRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' iColumn and strSearch are sent as two elements with exactly those names. The proxy passes
    ''' both through without validating them.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetUserSearchDeactivatedRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetUserSearchDeactivatedRecord(ByVal iColumn As Integer, ByVal strSearch As String) As brisaDex.TelvinoWebServices.UserInformation()
        ' The argument order is fixed as iColumn first, then strSearch.
        Dim results() As Object = Me.Invoke("GetUserSearchDeactivatedRecord", New Object() {iColumn, strSearch})
        ' The result is an array of UserInformation. Nothing and an empty array are distinct
        ' outcomes here.
        Return CType(results(0),brisaDex.TelvinoWebServices.UserInformation())
    End Function
    
    Public Overloads Sub GetUserSearchDeactivatedRecordAsync(ByVal iColumn As Integer, ByVal strSearch As String)
        Me.GetUserSearchDeactivatedRecordAsync(iColumn, strSearch, Nothing)
    End Sub
    
    ''' <summary>
    ''' The callback field is filled on first use with
    ''' OnGetUserSearchDeactivatedRecordOperationCompleted, and later calls reuse it.
    ''' </summary>
    Public Overloads Sub GetUserSearchDeactivatedRecordAsync(ByVal iColumn As Integer, ByVal strSearch As String, ByVal userState As Object)
        If (Me.GetUserSearchDeactivatedRecordOperationCompleted Is Nothing) Then
            Me.GetUserSearchDeactivatedRecordOperationCompleted = AddressOf Me.OnGetUserSearchDeactivatedRecordOperationCompleted
        End If
        ' InvokeAsync returns immediately. The result is delivered through the callback stored in
        ' GetUserSearchDeactivatedRecordOperationCompleted.
        Me.InvokeAsync("GetUserSearchDeactivatedRecord", New Object() {iColumn, strSearch}, Me.GetUserSearchDeactivatedRecordOperationCompleted, userState)
    End Sub
    
End Class
