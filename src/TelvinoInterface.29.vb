' Wraps a set of remote SOAP operations so a caller can run each one either blocking or in the
' background. Each blocking method packs its arguments, in declared order, into an object array.
' It passes that array to the inherited Invoke with its own name and casts element 0 of the reply
' to the declared result type. Each background method creates its completion delegate once, starts
' InvokeAsync with the same argument array and the caller's userState, and the matching private
' handler later raises a typed completion event. The shorter Async overloads just forward with
' Nothing as userState.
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
    ''' Starts SetSSReport without blocking the caller. The completion delegate is created only on
    ''' the first call and reused afterwards, so repeated calls do not build a new delegate.
    ''' userState is handed back unchanged in the completion event, which lets a caller match each
    ''' result to its request.
    ''' </summary>
    Public Overloads Sub SetSSReportAsync(ByVal objInfo As SatelliteStationReportInformation, ByVal userState As Object)
        ' The Nothing test makes the assignment below a one-time lazy initialization. Every later
        ' call to this operation shares the same cached delegate.
        If (Me.SetSSReportOperationCompleted Is Nothing) Then
            Me.SetSSReportOperationCompleted = AddressOf Me.OnSetSSReportOperationCompleted
        End If
        ' InvokeAsync returns at once. The base class later calls the cached delegate through the
        ' synchronization context captured here, so handlers started from a UI thread run back on
        ' that thread. When userState is not Nothing, give each pending call a distinct object,
        ' because the base class tracks outstanding operations by it and CancelAsync takes the
        ' same object.
        Me.InvokeAsync("SetSSReport", New Object() {objInfo}, Me.SetSSReportOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Called once for each finished SetSSReport call. arg is the InvokeCompletedEventArgs that the
    ''' base class supplies, which is why it is cast directly instead of type-tested.
    ''' </summary>
    Private Sub OnSetSSReportOperationCompleted(ByVal arg As Object)
        ' SetSSReportCompletedEvent is the hidden backing delegate that VB creates for the event,
        ' and it is Nothing when no handler is attached. In that case the result, any error and
        ' the cancellation flag are all dropped without notice.
        If (Not (Me.SetSSReportCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are passed straight into the typed args.
            ' Handlers should check Error and Cancelled before reading a result.
            RaiseEvent SetSSReportCompleted(Me, New SetSSReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The attribute sets the SOAPAction header, the request and response namespace, literal use
    ''' and wrapped style. With wrapped style, the six arguments travel as child elements of one
    ''' element named after the operation.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/HLCSummaryReport", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function HLCSummaryReport(ByVal lDataSetID As Long, ByVal dtSessionStart As Date, ByVal dtSessionEnd As Date, ByVal iLastN As Integer, ByVal directoryPath As String, ByVal lHlcStatisticsId As Long) As String
        ' Invoke looks up this method by the name string and uses its parameter list to serialize
        ' the array. The string, the parameter order and the array order must therefore all agree.
        ' A SOAP fault or a transport failure surfaces as an exception thrown from Invoke.
        Dim results() As Object = Me.Invoke("HLCSummaryReport", New Object() {lDataSetID, dtSessionStart, dtSessionEnd, iLastN, directoryPath, lHlcStatisticsId})
        ' Element 0 holds the operation's return value. If the reply carries no value, CType of
        ' Nothing to String gives Nothing.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Forwards with Nothing as userState, so completions of overlapping calls made this way cannot
    ''' be told apart by their state.
    ''' </summary>
    Public Overloads Sub HLCSummaryReportAsync(ByVal lDataSetID As Long, ByVal dtSessionStart As Date, ByVal dtSessionEnd As Date, ByVal iLastN As Integer, ByVal directoryPath As String, ByVal lHlcStatisticsId As Long)
        Me.HLCSummaryReportAsync(lDataSetID, dtSessionStart, dtSessionEnd, iLastN, directoryPath, lHlcStatisticsId, Nothing)
    End Sub
    
    ''' <summary>
    ''' The argument array must keep the same order as in HLCSummaryReport, because both send the
    ''' same operation.
    ''' </summary>
    Public Overloads Sub HLCSummaryReportAsync(ByVal lDataSetID As Long, ByVal dtSessionStart As Date, ByVal dtSessionEnd As Date, ByVal iLastN As Integer, ByVal directoryPath As String, ByVal lHlcStatisticsId As Long, ByVal userState As Object)
        If (Me.HLCSummaryReportOperationCompleted Is Nothing) Then
            Me.HLCSummaryReportOperationCompleted = AddressOf Me.OnHLCSummaryReportOperationCompleted
        End If
        ' Example: a call with lDataSetID 7 and iLastN 10 sends 7 at index 0 and 10 at index 3,
        ' the same positions the blocking call uses.
        Me.InvokeAsync("HLCSummaryReport", New Object() {lDataSetID, dtSessionStart, dtSessionEnd, iLastN, directoryPath, lHlcStatisticsId}, Me.HLCSummaryReportOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Invoked from the base class's completion path. With no HLCSummaryReportCompleted handler
    ''' attached, the outcome is discarded.
    ''' </summary>
    Private Sub OnHLCSummaryReportOperationCompleted(ByVal arg As Object)
        If (Not (Me.HLCSummaryReportCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent HLCSummaryReportCompleted(Me, New HLCSummaryReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' strStationMessage is a byte array that travels as base64 text inside its XML element, while
    ''' the other parameters are sent as plain elements. Example: three bytes become four base64
    ''' characters on the wire.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SendGroupEmailMsg", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SendGroupEmailMsg(ByVal iStationID As Integer, ByVal iTemplateID As Integer, ByVal strSubject As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal strStationMessage() As Byte, ByVal senderEmail As String, ByVal senderName As String) As String
        ' The six values go in signature order, with the byte array at index 3. A change to the
        ' signature must be mirrored here and in both Async overloads.
        Dim results() As Object = Me.Invoke("SendGroupEmailMsg", New Object() {iStationID, iTemplateID, strSubject, strStationMessage, senderEmail, senderName})
        ' The reply is read as a String. An absent value comes back as Nothing, not as an empty
        ' string.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' The byte array passes through without the base64 attribute here. Serialization still follows
    ''' the attribute on SendGroupEmailMsg, because InvokeAsync uses the same operation description
    ''' by name.
    ''' </summary>
    Public Overloads Sub SendGroupEmailMsgAsync(ByVal iStationID As Integer, ByVal iTemplateID As Integer, ByVal strSubject As String, ByVal strStationMessage() As Byte, ByVal senderEmail As String, ByVal senderName As String)
        Me.SendGroupEmailMsgAsync(iStationID, iTemplateID, strSubject, strStationMessage, senderEmail, senderName, Nothing)
    End Sub
    
    ''' <summary>
    ''' Creates the shared completion delegate on first use, then starts the call with the caller's
    ''' userState.
    ''' </summary>
    Public Overloads Sub SendGroupEmailMsgAsync(ByVal iStationID As Integer, ByVal iTemplateID As Integer, ByVal strSubject As String, ByVal strStationMessage() As Byte, ByVal senderEmail As String, ByVal senderName As String, ByVal userState As Object)
        If (Me.SendGroupEmailMsgOperationCompleted Is Nothing) Then
            Me.SendGroupEmailMsgOperationCompleted = AddressOf Me.OnSendGroupEmailMsgOperationCompleted
        End If
        ' The array order matches SendGroupEmailMsg exactly. Both must change together.
        Me.InvokeAsync("SendGroupEmailMsg", New Object() {iStationID, iTemplateID, strSubject, strStationMessage, senderEmail, senderName}, Me.SendGroupEmailMsgOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises SendGroupEmailMsgCompleted only if at least one handler is attached.
    ''' </summary>
    Private Sub OnSendGroupEmailMsgOperationCompleted(ByVal arg As Object)
        If (Not (Me.SendGroupEmailMsgCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SendGroupEmailMsgCompleted(Me, New SendGroupEmailMsgCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same parameter list and wire shape as SendGroupEmailMsg, but with a different SOAPAction and
    ''' operation name. The two are separate server calls even though the client code is identical,
    ''' so copying a call site between them changes which operation runs.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetStationMessageEMailXmlFormat", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SetStationMessageEMailXmlFormat(ByVal iStationID As Integer, ByVal iTemplateID As Integer, ByVal strSubject As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal strStationMessage() As Byte, ByVal senderEmail As String, ByVal senderName As String) As String
        ' The name string must match this method's name exactly for Invoke to find its attribute
        ' and parameters.
        Dim results() As Object = Me.Invoke("SetStationMessageEMailXmlFormat", New Object() {iStationID, iTemplateID, strSubject, strStationMessage, senderEmail, senderName})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Forwards with Nothing as userState to the full overload.
    ''' </summary>
    Public Overloads Sub SetStationMessageEMailXmlFormatAsync(ByVal iStationID As Integer, ByVal iTemplateID As Integer, ByVal strSubject As String, ByVal strStationMessage() As Byte, ByVal senderEmail As String, ByVal senderName As String)
        Me.SetStationMessageEMailXmlFormatAsync(iStationID, iTemplateID, strSubject, strStationMessage, senderEmail, senderName, Nothing)
    End Sub
    
    ''' <summary>
    ''' Caches the completion delegate once per proxy instance and reuses it for later calls.
    ''' </summary>
    Public Overloads Sub SetStationMessageEMailXmlFormatAsync(ByVal iStationID As Integer, ByVal iTemplateID As Integer, ByVal strSubject As String, ByVal strStationMessage() As Byte, ByVal senderEmail As String, ByVal senderName As String, ByVal userState As Object)
        If (Me.SetStationMessageEMailXmlFormatOperationCompleted Is Nothing) Then
            Me.SetStationMessageEMailXmlFormatOperationCompleted = AddressOf Me.OnSetStationMessageEMailXmlFormatOperationCompleted
        End If
        Me.InvokeAsync("SetStationMessageEMailXmlFormat", New Object() {iStationID, iTemplateID, strSubject, strStationMessage, senderEmail, senderName}, Me.SetStationMessageEMailXmlFormatOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Converts the base-class completion data into
    ''' SetStationMessageEMailXmlFormatCompletedEventArgs and raises the event, if a handler exists.
    ''' </summary>
    Private Sub OnSetStationMessageEMailXmlFormatOperationCompleted(ByVal arg As Object)
        If (Not (Me.SetStationMessageEMailXmlFormatCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SetStationMessageEMailXmlFormatCompleted(Me, New SetStationMessageEMailXmlFormatCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Returns a Long taken from the first element of the reply.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/IsNewDataAvailable", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function IsNewDataAvailable(ByVal lDataSetID As Long, ByVal startDateTime As Date) As Long
        ' Example: IsNewDataAvailable(42, d) sends the array {42L, d}. The Date is serialized as
        ' an XML dateTime element.
        Dim results() As Object = Me.Invoke("IsNewDataAvailable", New Object() {lDataSetID, startDateTime})
        ' Under VB conversion rules, CType of Nothing to Long gives 0, so a reply without a value
        ' looks the same as a real zero.
        Return CType(results(0),Long)
    End Function
    
    ''' <summary>
    ''' Forwards with Nothing as userState.
    ''' </summary>
    Public Overloads Sub IsNewDataAvailableAsync(ByVal lDataSetID As Long, ByVal startDateTime As Date)
        Me.IsNewDataAvailableAsync(lDataSetID, startDateTime, Nothing)
    End Sub
    
    ''' <summary>
    ''' The two-element array mirrors the blocking call's order: data-set id first, then start time.
    ''' </summary>
    Public Overloads Sub IsNewDataAvailableAsync(ByVal lDataSetID As Long, ByVal startDateTime As Date, ByVal userState As Object)
        If (Me.IsNewDataAvailableOperationCompleted Is Nothing) Then
            Me.IsNewDataAvailableOperationCompleted = AddressOf Me.OnIsNewDataAvailableOperationCompleted
        End If
        Me.InvokeAsync("IsNewDataAvailable", New Object() {lDataSetID, startDateTime}, Me.IsNewDataAvailableOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Hands the raw Results array to IsNewDataAvailableCompletedEventArgs. Its element 0 carries
    ''' the Long result.
    ''' </summary>
    Private Sub OnIsNewDataAvailableOperationCompleted(ByVal arg As Object)
        If (Not (Me.IsNewDataAvailableCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent IsNewDataAvailableCompleted(Me, New IsNewDataAvailableCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The server receives a serialized copy of objErrorCodeInformation and replies with a newly
    ''' deserialized instance. Any change the server makes shows up only in the returned object, not
    ''' in the one passed in.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetErrorCode", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SetErrorCode(ByVal objErrorCodeInformation As ErrorCodeInformation) As ErrorCodeInformation
        ' The single argument is wrapped in a one-element array. Passing the object itself instead
        ' of an array would not match Invoke's parameter list.
        Dim results() As Object = Me.Invoke("SetErrorCode", New Object() {objErrorCodeInformation})
        ' The cast yields Nothing if the reply holds no ErrorCodeInformation element.
        Return CType(results(0),ErrorCodeInformation)
    End Function
    
    ''' <summary>
    ''' Forwards with Nothing as userState.
    ''' </summary>
    Public Overloads Sub SetErrorCodeAsync(ByVal objErrorCodeInformation As ErrorCodeInformation)
        Me.SetErrorCodeAsync(objErrorCodeInformation, Nothing)
    End Sub
    
    ''' <summary>
    ''' Lazily caches the completion delegate, then starts the call in the background.
    ''' </summary>
    Public Overloads Sub SetErrorCodeAsync(ByVal objErrorCodeInformation As ErrorCodeInformation, ByVal userState As Object)
        If (Me.SetErrorCodeOperationCompleted Is Nothing) Then
            Me.SetErrorCodeOperationCompleted = AddressOf Me.OnSetErrorCodeOperationCompleted
        End If
        Me.InvokeAsync("SetErrorCode", New Object() {objErrorCodeInformation}, Me.SetErrorCodeOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises SetErrorCodeCompleted only when it has subscribers. Otherwise the returned record and
    ''' any error are lost.
    ''' </summary>
    Private Sub OnSetErrorCodeOperationCompleted(ByVal arg As Object)
        If (Not (Me.SetErrorCodeCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SetErrorCodeCompleted(Me, New SetErrorCodeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Returns an array of records. Callers should be ready for Nothing when the reply holds no
    ''' array element, not only for a zero-length array.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GeErrorCodeListByGroupID", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GeErrorCodeListByGroupID(ByVal iGroupID As Integer) As ErrorCodeInformation()
        ' iGroupID is the only argument, at index 0.
        Dim results() As Object = Me.Invoke("GeErrorCodeListByGroupID", New Object() {iGroupID})
        ' CType to ErrorCodeInformation() requires that element 0 was deserialized as that array
        ' type, which the operation description ensures.
        Return CType(results(0),ErrorCodeInformation())
    End Function
    
    ''' <summary>
    ''' Forwards with Nothing as userState.
    ''' </summary>
    Public Overloads Sub GeErrorCodeListByGroupIDAsync(ByVal iGroupID As Integer)
        Me.GeErrorCodeListByGroupIDAsync(iGroupID, Nothing)
    End Sub
    
    ''' <summary>
    ''' Uses the same operation name string as the blocking call. The spelling must match the method
    ''' name exactly.
    ''' </summary>
    Public Overloads Sub GeErrorCodeListByGroupIDAsync(ByVal iGroupID As Integer, ByVal userState As Object)
        If (Me.GeErrorCodeListByGroupIDOperationCompleted Is Nothing) Then
            Me.GeErrorCodeListByGroupIDOperationCompleted = AddressOf Me.OnGeErrorCodeListByGroupIDOperationCompleted
        End If
        Me.InvokeAsync("GeErrorCodeListByGroupID", New Object() {iGroupID}, Me.GeErrorCodeListByGroupIDOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises GeErrorCodeListByGroupIDCompleted with the raw results when a handler exists.
    ''' </summary>
    Private Sub OnGeErrorCodeListByGroupIDOperationCompleted(ByVal arg As Object)
        If (Not (Me.GeErrorCodeListByGroupIDCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GeErrorCodeListByGroupIDCompleted(Me, New GeErrorCodeListByGroupIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Takes eleven arguments. In wrapped literal style, each parameter name also becomes its XML
    ''' element name, so renaming a parameter changes the request the server sees.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/OnDemandHLC", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function OnDemandHLC(ByVal iLevelID As Integer, ByVal lRecordID As Long, ByVal iHlcLookupLevel As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal strReportDir As String, ByVal iL1_L4 As Integer, ByVal lDsId As Long, ByVal lPartID As Long, ByVal dateType As Integer, ByVal ReportStyleType As Integer) As String
        ' Order trace: iLevelID at index 0, dtStartDate at 3, strReportDir at 5, lDsId at 7,
        ' ReportStyleType at 10. Adding a parameter needs the same insertion here and in both
        ' Async overloads.
        Dim results() As Object = Me.Invoke("OnDemandHLC", New Object() {iLevelID, lRecordID, iHlcLookupLevel, dtStartDate, dtEndDate, strReportDir, iL1_L4, lDsId, lPartID, dateType, ReportStyleType})
        ' The String result is taken from element 0.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Forwards all eleven values with Nothing as userState. Several neighboring parameters share a
    ''' type, so swapped arguments compile without warning.
    ''' </summary>
    Public Overloads Sub OnDemandHLCAsync(ByVal iLevelID As Integer, ByVal lRecordID As Long, ByVal iHlcLookupLevel As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal strReportDir As String, ByVal iL1_L4 As Integer, ByVal lDsId As Long, ByVal lPartID As Long, ByVal dateType As Integer, ByVal ReportStyleType As Integer)
        Me.OnDemandHLCAsync(iLevelID, lRecordID, iHlcLookupLevel, dtStartDate, dtEndDate, strReportDir, iL1_L4, lDsId, lPartID, dateType, ReportStyleType, Nothing)
    End Sub
    
    ''' <summary>
    ''' Creates the completion delegate once, then starts the background call.
    ''' </summary>
    Public Overloads Sub OnDemandHLCAsync(ByVal iLevelID As Integer, ByVal lRecordID As Long, ByVal iHlcLookupLevel As Integer, ByVal dtStartDate As Date, ByVal dtEndDate As Date, ByVal strReportDir As String, ByVal iL1_L4 As Integer, ByVal lDsId As Long, ByVal lPartID As Long, ByVal dateType As Integer, ByVal ReportStyleType As Integer, ByVal userState As Object)
        If (Me.OnDemandHLCOperationCompleted Is Nothing) Then
            Me.OnDemandHLCOperationCompleted = AddressOf Me.OnOnDemandHLCOperationCompleted
        End If
        ' Must list the same eleven values in the same order as OnDemandHLC.
        Me.InvokeAsync("OnDemandHLC", New Object() {iLevelID, lRecordID, iHlcLookupLevel, dtStartDate, dtEndDate, strReportDir, iL1_L4, lDsId, lPartID, dateType, ReportStyleType}, Me.OnDemandHLCOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises OnDemandHLCCompleted with the outcome, only when handlers are attached.
    ''' </summary>
    Private Sub OnOnDemandHLCOperationCompleted(ByVal arg As Object)
        If (Not (Me.OnDemandHLCCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent OnDemandHLCCompleted(Me, New OnDemandHLCCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Returns an array of HLReportInformation built from the reply.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetHLLevel1Report", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetHLLevel1Report(ByVal datasourceID As Long, ByVal partID As Long, ByVal iAreaID As Integer) As HLReportInformation()
        ' datasourceID, partID and iAreaID go at indexes 0, 1 and 2. The two Long values could be
        ' swapped at a call site without a compile error.
        Dim results() As Object = Me.Invoke("GetHLLevel1Report", New Object() {datasourceID, partID, iAreaID})
        ' Gives Nothing if the reply contains no array.
        Return CType(results(0),HLReportInformation())
    End Function
    
    ''' <summary>
    ''' Forwards with Nothing as userState.
    ''' </summary>
    Public Overloads Sub GetHLLevel1ReportAsync(ByVal datasourceID As Long, ByVal partID As Long, ByVal iAreaID As Integer)
        Me.GetHLLevel1ReportAsync(datasourceID, partID, iAreaID, Nothing)
    End Sub
    
    ''' <summary>
    ''' Lazily sets up the shared completion delegate, then calls InvokeAsync.
    ''' </summary>
    Public Overloads Sub GetHLLevel1ReportAsync(ByVal datasourceID As Long, ByVal partID As Long, ByVal iAreaID As Integer, ByVal userState As Object)
        If (Me.GetHLLevel1ReportOperationCompleted Is Nothing) Then
            Me.GetHLLevel1ReportOperationCompleted = AddressOf Me.OnGetHLLevel1ReportOperationCompleted
        End If
        Me.InvokeAsync("GetHLLevel1Report", New Object() {datasourceID, partID, iAreaID}, Me.GetHLLevel1ReportOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises GetHLLevel1ReportCompleted when a handler is present. Otherwise the results are
    ''' discarded.
    ''' </summary>
    Private Sub OnGetHLLevel1ReportOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetHLLevel1ReportCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetHLLevel1ReportCompleted(Me, New GetHLLevel1ReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' iId is declared as Long, so it is serialized as a 64-bit integer element.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetSearchByList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSearchByList(ByVal iId As Long) As DcsGenericInformation()
        ' The single Long value goes in a one-element array.
        Dim results() As Object = Me.Invoke("GetSearchByList", New Object() {iId})
        ' The cast expects a DcsGenericInformation array. An empty reply yields Nothing.
        Return CType(results(0),DcsGenericInformation())
    End Function
    
    ''' <summary>
    ''' Forwards with Nothing as userState.
    ''' </summary>
    Public Overloads Sub GetSearchByListAsync(ByVal iId As Long)
        Me.GetSearchByListAsync(iId, Nothing)
    End Sub
    
    ''' <summary>
    ''' Caches the completion delegate on first use.
    ''' </summary>
    Public Overloads Sub GetSearchByListAsync(ByVal iId As Long, ByVal userState As Object)
        If (Me.GetSearchByListOperationCompleted Is Nothing) Then
            Me.GetSearchByListOperationCompleted = AddressOf Me.OnGetSearchByListOperationCompleted
        End If
        Me.InvokeAsync("GetSearchByList", New Object() {iId}, Me.GetSearchByListOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises GetSearchByListCompleted with the base class's results when subscribed.
    ''' </summary>
    Private Sub OnGetSearchByListOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetSearchByListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetSearchByListCompleted(Me, New GetSearchByListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Takes four Long identifiers in a fixed order. Because they all share one type, swapped
    ''' arguments at a call site compile without error, so the order here and in the array below
    ''' carries the meaning.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDataSetupRecordForDirectLoad", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetDataSetupRecordForDirectLoad(ByVal dsId As Long, ByVal partId As Long, ByVal deviceId As Long, ByVal datasetId As Long) As DataSetupInformation
        ' dsId, partId, deviceId and datasetId go at indexes 0 through 3.
        Dim results() As Object = Me.Invoke("GetDataSetupRecordForDirectLoad", New Object() {dsId, partId, deviceId, datasetId})
        ' Returns a single record, or Nothing if the reply carries none.
        Return CType(results(0),DataSetupInformation)
    End Function
    
    ''' <summary>
    ''' Forwards with Nothing as userState.
    ''' </summary>
    Public Overloads Sub GetDataSetupRecordForDirectLoadAsync(ByVal dsId As Long, ByVal partId As Long, ByVal deviceId As Long, ByVal datasetId As Long)
        Me.GetDataSetupRecordForDirectLoadAsync(dsId, partId, deviceId, datasetId, Nothing)
    End Sub
    
    ''' <summary>
    ''' Creates the completion delegate once, then starts the call.
    ''' </summary>
    Public Overloads Sub GetDataSetupRecordForDirectLoadAsync(ByVal dsId As Long, ByVal partId As Long, ByVal deviceId As Long, ByVal datasetId As Long, ByVal userState As Object)
        If (Me.GetDataSetupRecordForDirectLoadOperationCompleted Is Nothing) Then
            Me.GetDataSetupRecordForDirectLoadOperationCompleted = AddressOf Me.OnGetDataSetupRecordForDirectLoadOperationCompleted
        End If
        Me.InvokeAsync("GetDataSetupRecordForDirectLoad", New Object() {dsId, partId, deviceId, datasetId}, Me.GetDataSetupRecordForDirectLoadOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises GetDataSetupRecordForDirectLoadCompleted only when handlers exist.
    ''' </summary>
    Private Sub OnGetDataSetupRecordForDirectLoadOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetDataSetupRecordForDirectLoadCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetDataSetupRecordForDirectLoadCompleted(Me, New GetDataSetupRecordForDirectLoadCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Takes no arguments. The wrapped request element for this operation has no children.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetLanguageList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetLanguageList() As DcsGenericInformation()
        ' New Object(-1) {} builds an empty array with upper bound -1 and zero elements. Invoke
        ' needs an array even when there are no parameters.
        Dim results() As Object = Me.Invoke("GetLanguageList", New Object(-1) {})
        ' Casts element 0 to a DcsGenericInformation array. It may be Nothing.
        Return CType(results(0),DcsGenericInformation())
    End Function
    
    ''' <summary>
    ''' Forwards with Nothing as userState.
    ''' </summary>
    Public Overloads Sub GetLanguageListAsync()
        Me.GetLanguageListAsync(Nothing)
    End Sub
    
    ''' <summary>
    ''' Lazily caches the completion delegate before starting.
    ''' </summary>
    Public Overloads Sub GetLanguageListAsync(ByVal userState As Object)
        If (Me.GetLanguageListOperationCompleted Is Nothing) Then
            Me.GetLanguageListOperationCompleted = AddressOf Me.OnGetLanguageListOperationCompleted
        End If
        ' Passes an empty argument array, matching the blocking call.
        Me.InvokeAsync("GetLanguageList", New Object(-1) {}, Me.GetLanguageListOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises GetLanguageListCompleted when a handler is attached.
    ''' </summary>
    Private Sub OnGetLanguageListOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetLanguageListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetLanguageListCompleted(Me, New GetLanguageListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' lContactID is sent as a 64-bit integer, and a String is returned.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetUserLanguage", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetUserLanguage(ByVal lContactID As Long) As String
        ' One-element array holding lContactID.
        Dim results() As Object = Me.Invoke("GetUserLanguage", New Object() {lContactID})
        ' An absent value returns Nothing.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Forwards with Nothing as userState.
    ''' </summary>
    Public Overloads Sub GetUserLanguageAsync(ByVal lContactID As Long)
        Me.GetUserLanguageAsync(lContactID, Nothing)
    End Sub
    
    ''' <summary>
    ''' Caches the completion delegate, then calls InvokeAsync with the same one-element array.
    ''' </summary>
    Public Overloads Sub GetUserLanguageAsync(ByVal lContactID As Long, ByVal userState As Object)
        If (Me.GetUserLanguageOperationCompleted Is Nothing) Then
            Me.GetUserLanguageOperationCompleted = AddressOf Me.OnGetUserLanguageOperationCompleted
        End If
        Me.InvokeAsync("GetUserLanguage", New Object() {lContactID}, Me.GetUserLanguageOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises GetUserLanguageCompleted only when subscribed.
    ''' </summary>
    Private Sub OnGetUserLanguageOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetUserLanguageCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetUserLanguageCompleted(Me, New GetUserLanguageCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends four values and reads a Boolean reply.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateDcsToken", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdateDcsToken(ByVal iGroupId As Integer, ByVal iLevelId As Integer, ByVal iNumTokens As Integer, ByVal expDate As Date) As Boolean
        ' The array order is iGroupId, iLevelId, iNumTokens, expDate, matching the signature.
        Dim results() As Object = Me.Invoke("UpdateDcsToken", New Object() {iGroupId, iLevelId, iNumTokens, expDate})
        ' Under VB rules, CType of Nothing to Boolean gives False, so a reply with no value reads
        ' as False.
        Return CType(results(0),Boolean)
    End Function
    
    ''' <summary>
    ''' Forwards with Nothing as userState to the overload that takes a userState argument.
    ''' </summary>
    Public Overloads Sub UpdateDcsTokenAsync(ByVal iGroupId As Integer, ByVal iLevelId As Integer, ByVal iNumTokens As Integer, ByVal expDate As Date)
        Me.UpdateDcsTokenAsync(iGroupId, iLevelId, iNumTokens, expDate, Nothing)
    End Sub
    
End Class
