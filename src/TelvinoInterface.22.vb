' Client-side SOAP proxy calls for a set of remote operations, each following the same pattern. A
' blocking function calls Invoke and casts element 0 of the result array. Two Async overloads
' start the same request through InvokeAsync. A private callback turns the library's
' InvokeCompletedEventArgs into an operation-specific Completed event. On the async path the short
' overload forwards Nothing as userState, and the full overload creates and caches a callback
' delegate on first use. It then starts the request, and the callback raises the event only if a
' handler is attached. The cached delegates and events are per-instance state shared by every call
' of the same operation on one proxy object.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class TelvinoInterface
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' The first attribute argument becomes the SOAPAction header. With Literal use and Wrapped
    ''' style, the twelve arguments are written in declaration order as child elements of a wrapper
    ''' element named after the operation in the request namespace, without SOAP encoding type
    ''' attributes.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetLifeCycleDataReport", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetLifeCycleDataReport(ByVal reportBy As Integer, ByVal strUnitIDs As String, ByVal startDate As Date, ByVal endDate As Date, ByVal strRptInterval As String, ByVal strRptIntervalValue As String, ByVal strCompanyIds As String, ByVal strProductIds As String, ByVal strPlantIds As String, ByVal strModelIds As String, ByVal useNewMethod As Integer, ByVal iAreaID As Integer) As LifeCycleDataInformation()
        ' Invoke finds this method's SOAP metadata by the name string, so the string must match
        ' the method's own name. Arguments go into the array by position: swapping two entries
        ' sends each value under the other parameter's element name. The call blocks until the
        ' response arrives, and a SOAP fault is thrown as an exception rather than returned.
        Dim results() As Object = Me.Invoke("GetLifeCycleDataReport", New Object() {reportBy, strUnitIDs, startDate, endDate, strRptInterval, strRptIntervalValue, strCompanyIds, strProductIds, strPlantIds, strModelIds, useNewMethod, iAreaID})
        ' Element 0 of the results is the return value. If the response carries no array the cast
        ' yields Nothing, so callers must handle Nothing as well as an empty array.
        Return CType(results(0),LifeCycleDataInformation())
    End Function
    
    ''' <summary>
    ''' Passing Nothing as userState means the completion event cannot tell this call apart from
    ''' other calls started without a state object.
    ''' </summary>
    Public Overloads Sub GetLifeCycleDataReportAsync(ByVal reportBy As Integer, ByVal strUnitIDs As String, ByVal startDate As Date, ByVal endDate As Date, ByVal strRptInterval As String, ByVal strRptIntervalValue As String, ByVal strCompanyIds As String, ByVal strProductIds As String, ByVal strPlantIds As String, ByVal strModelIds As String, ByVal useNewMethod As Integer, ByVal iAreaID As Integer)
        ' All arguments are forwarded unchanged, so both overloads put the same values in the
        ' request.
        Me.GetLifeCycleDataReportAsync(reportBy, strUnitIDs, startDate, endDate, strRptInterval, strRptIntervalValue, strCompanyIds, strProductIds, strPlantIds, strModelIds, useNewMethod, iAreaID, Nothing)
    End Sub
    
    ''' <summary>
    ''' userState is the key for the outstanding call. A non-Nothing value still in use by another
    ''' pending call on this proxy makes InvokeAsync throw. The same value comes back in the event
    ''' args and can be passed to CancelAsync.
    ''' </summary>
    Public Overloads Sub GetLifeCycleDataReportAsync(ByVal reportBy As Integer, ByVal strUnitIDs As String, ByVal startDate As Date, ByVal endDate As Date, ByVal strRptInterval As String, ByVal strRptIntervalValue As String, ByVal strCompanyIds As String, ByVal strProductIds As String, ByVal strPlantIds As String, ByVal strModelIds As String, ByVal useNewMethod As Integer, ByVal iAreaID As Integer, ByVal userState As Object)
        ' The callback delegate is created only on first use and then reused by every later
        ' asynchronous call of this operation.
        If (Me.GetLifeCycleDataReportOperationCompleted Is Nothing) Then
            Me.GetLifeCycleDataReportOperationCompleted = AddressOf Me.OnGetLifeCycleDataReportOperationCompleted
        End If
        ' Returns at once. The response is later delivered to the cached callback, posted through
        ' the synchronization context that was current when this call was made, so a UI caller
        ' gets the event on its own thread.
        Me.InvokeAsync("GetLifeCycleDataReport", New Object() {reportBy, strUnitIDs, startDate, endDate, strRptInterval, strRptIntervalValue, strCompanyIds, strProductIds, strPlantIds, strModelIds, useNewMethod, iAreaID}, Me.GetLifeCycleDataReportOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' arg comes from InvokeAsync and is therefore an InvokeCompletedEventArgs. Results, Error,
    ''' Cancelled and UserState are rewrapped into the typed event args that handlers read.
    ''' </summary>
    Private Sub OnGetLifeCycleDataReportOperationCompleted(ByVal arg As Object)
        ' GetLifeCycleDataReportCompletedEvent is the backing field Visual Basic generates for the
        ' event. It is Nothing while no handler is attached, and in that case the completed result
        ' is discarded without raising anything.
        If (Not (Me.GetLifeCycleDataReportCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' When Error is set or Cancelled is True the results may be unusable, so handlers
            ' should test those two values before reading a result.
            RaiseEvent GetLifeCycleDataReportCompleted(Me, New GetLifeCycleDataReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' This operation takes no parameters, so the wrapped request element is sent with no children.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetInspPrgStatusInformationList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetInspPrgStatusInformationList() As InspPrgStatusInformation()
        ' New Object(-1) {} has upper bound -1, which makes a zero-length argument array matching
        ' the operation's empty parameter list.
        Dim results() As Object = Me.Invoke("GetInspPrgStatusInformationList", New Object(-1) {})
        ' The result is cast to the typed array the same way as the report call, so Nothing is
        ' possible when the response holds no array.
        Return CType(results(0),InspPrgStatusInformation())
    End Function
    
    ''' <summary>
    ''' Forwards Nothing as userState, like every short Async overload in this class.
    ''' </summary>
    Public Overloads Sub GetInspPrgStatusInformationListAsync()
        Me.GetInspPrgStatusInformationListAsync(Nothing)
    End Sub
    
    ''' <summary>
    ''' Follows the same sequence as the report call: delegate cached on first use, then InvokeAsync
    ''' with an empty argument array.
    ''' </summary>
    Public Overloads Sub GetInspPrgStatusInformationListAsync(ByVal userState As Object)
        If (Me.GetInspPrgStatusInformationListOperationCompleted Is Nothing) Then
            Me.GetInspPrgStatusInformationListOperationCompleted = AddressOf Me.OnGetInspPrgStatusInformationListOperationCompleted
        End If
        Me.InvokeAsync("GetInspPrgStatusInformationList", New Object(-1) {}, Me.GetInspPrgStatusInformationListOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises the typed event only when a handler is subscribed; otherwise the completion is
    ''' dropped silently.
    ''' </summary>
    Private Sub OnGetInspPrgStatusInformationListOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetInspPrgStatusInformationListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetInspPrgStatusInformationListCompleted(Me, New GetInspPrgStatusInformationListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Parameterless operation; only the SOAPAction and wrapper element name differ from the status
    ''' list call above.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetSelectTblInformationList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSelectTblInformationList() As SelectTblInformation()
        ' The empty array must stay empty. Adding an element would give Invoke more values than
        ' the method has parameters.
        Dim results() As Object = Me.Invoke("GetSelectTblInformationList", New Object(-1) {})
        ' A cast failure here would mean the response deserialized to a different type than this
        ' signature declares.
        Return CType(results(0),SelectTblInformation())
    End Function
    
    Public Overloads Sub GetSelectTblInformationListAsync()
        Me.GetSelectTblInformationListAsync(Nothing)
    End Sub
    
    ''' <summary>
    ''' As with every operation, concurrent calls with the same non-Nothing userState cannot both be
    ''' outstanding.
    ''' </summary>
    Public Overloads Sub GetSelectTblInformationListAsync(ByVal userState As Object)
        If (Me.GetSelectTblInformationListOperationCompleted Is Nothing) Then
            Me.GetSelectTblInformationListOperationCompleted = AddressOf Me.OnGetSelectTblInformationListOperationCompleted
        End If
        Me.InvokeAsync("GetSelectTblInformationList", New Object(-1) {}, Me.GetSelectTblInformationListOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' The event args constructor receives the raw results array; the typed result is taken from it
    ''' inside that class.
    ''' </summary>
    Private Sub OnGetSelectTblInformationListOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetSelectTblInformationListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetSelectTblInformationListCompleted(Me, New GetSelectTblInformationListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Parameterless operation returning a typed array, built like the two list calls before it.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetAreaTblInformationList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetAreaTblInformationList() As AreaTblInformation()
        ' Zero-length argument array, matching the empty parameter list.
        Dim results() As Object = Me.Invoke("GetAreaTblInformationList", New Object(-1) {})
        Return CType(results(0),AreaTblInformation())
    End Function
    
    Public Overloads Sub GetAreaTblInformationListAsync()
        Me.GetAreaTblInformationListAsync(Nothing)
    End Sub
    
    ''' <summary>
    ''' The delegate field is checked for Nothing every time, but assigned only once per proxy
    ''' instance.
    ''' </summary>
    Public Overloads Sub GetAreaTblInformationListAsync(ByVal userState As Object)
        If (Me.GetAreaTblInformationListOperationCompleted Is Nothing) Then
            Me.GetAreaTblInformationListOperationCompleted = AddressOf Me.OnGetAreaTblInformationListOperationCompleted
        End If
        Me.InvokeAsync("GetAreaTblInformationList", New Object(-1) {}, Me.GetAreaTblInformationListOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion callback for the area list. It follows the same null-handler rule as the others,
    ''' so unsubscribed completions are discarded.
    ''' </summary>
    Private Sub OnGetAreaTblInformationListOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetAreaTblInformationListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetAreaTblInformationListCompleted(Me, New GetAreaTblInformationListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Two Date parameters are sent as dateTime elements, startDate first and endDate second,
    ''' inside the wrapper element.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetSystemAuditInformationList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSystemAuditInformationList(ByVal startDate As Date, ByVal endDate As Date) As SystemAuditInformation()
        ' The array order startDate, endDate must match the parameter order. Reversing it would
        ' send the range with its ends swapped under the element names.
        Dim results() As Object = Me.Invoke("GetSystemAuditInformationList", New Object() {startDate, endDate})
        Return CType(results(0),SystemAuditInformation())
    End Function
    
    Public Overloads Sub GetSystemAuditInformationListAsync(ByVal startDate As Date, ByVal endDate As Date)
        Me.GetSystemAuditInformationListAsync(startDate, endDate, Nothing)
    End Sub
    
    ''' <summary>
    ''' The date pair goes into a fresh array for each call, so later changes by the caller do not
    ''' affect a request already started.
    ''' </summary>
    Public Overloads Sub GetSystemAuditInformationListAsync(ByVal startDate As Date, ByVal endDate As Date, ByVal userState As Object)
        If (Me.GetSystemAuditInformationListOperationCompleted Is Nothing) Then
            Me.GetSystemAuditInformationListOperationCompleted = AddressOf Me.OnGetSystemAuditInformationListOperationCompleted
        End If
        Me.InvokeAsync("GetSystemAuditInformationList", New Object() {startDate, endDate}, Me.GetSystemAuditInformationListOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetSystemAuditInformationListOperationCompleted(ByVal arg As Object)
        ' No handler means no event, even when the call failed, so an error on this path goes
        ' unnoticed unless a handler is attached.
        If (Not (Me.GetSystemAuditInformationListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetSystemAuditInformationListCompleted(Me, New GetSystemAuditInformationListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Five parameters are sent in order: two dates, auditType, directoryPath and groupId. The
    ''' operation returns a single string rather than an array.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetSystemAuditReportList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSystemAuditReportList(ByVal startDate As Date, ByVal endDate As Date, ByVal auditType As Integer, ByVal directoryPath As String, ByVal groupId As Integer) As String
        ' directoryPath may be Nothing; the serializer then writes the element as absent or nil
        ' instead of throwing here.
        Dim results() As Object = Me.Invoke("GetSystemAuditReportList", New Object() {startDate, endDate, auditType, directoryPath, groupId})
        ' The String cast yields Nothing if the response element carried no value, so callers
        ' should not assume a non-empty string.
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub GetSystemAuditReportListAsync(ByVal startDate As Date, ByVal endDate As Date, ByVal auditType As Integer, ByVal directoryPath As String, ByVal groupId As Integer)
        Me.GetSystemAuditReportListAsync(startDate, endDate, auditType, directoryPath, groupId, Nothing)
    End Sub
    
    ''' <summary>
    ''' Five arguments plus userState; the array built here must list them in the same order as the
    ''' blocking function's array.
    ''' </summary>
    Public Overloads Sub GetSystemAuditReportListAsync(ByVal startDate As Date, ByVal endDate As Date, ByVal auditType As Integer, ByVal directoryPath As String, ByVal groupId As Integer, ByVal userState As Object)
        If (Me.GetSystemAuditReportListOperationCompleted Is Nothing) Then
            Me.GetSystemAuditReportListOperationCompleted = AddressOf Me.OnGetSystemAuditReportListOperationCompleted
        End If
        Me.InvokeAsync("GetSystemAuditReportList", New Object() {startDate, endDate, auditType, directoryPath, groupId}, Me.GetSystemAuditReportListOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetSystemAuditReportListOperationCompleted(ByVal arg As Object)
        ' Same handler check as the other callbacks; the raised args carry the string result
        ' inside their results array.
        If (Not (Me.GetSystemAuditReportListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetSystemAuditReportListCompleted(Me, New GetSystemAuditReportListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Ten string parameters are sent in declaration order. The return type is a Boolean decided by
    ''' the service.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SendEMail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SendEMail(ByVal strModuleName As String, ByVal strToName As String, ByVal toEmail As String, ByVal ccEmail As String, ByVal bccEmail As String, ByVal senderEmail As String, ByVal senderName As String, ByVal strSubject As String, ByVal strBody As String, ByVal strAttachment As String) As Boolean
        ' Every argument is a string, so a misplaced entry in this array still compiles and
        ' serializes. It just puts one value under another parameter's element name, such as
        ' toEmail and ccEmail swapped.
        Dim results() As Object = Me.Invoke("SendEMail", New Object() {strModuleName, strToName, toEmail, ccEmail, bccEmail, senderEmail, senderName, strSubject, strBody, strAttachment})
        ' Under Visual Basic conversion rules CType(Nothing, Boolean) gives False, so a missing
        ' return value reads as False rather than failing.
        Return CType(results(0),Boolean)
    End Function
    
    Public Overloads Sub SendEMailAsync(ByVal strModuleName As String, ByVal strToName As String, ByVal toEmail As String, ByVal ccEmail As String, ByVal bccEmail As String, ByVal senderEmail As String, ByVal senderName As String, ByVal strSubject As String, ByVal strBody As String, ByVal strAttachment As String)
        Me.SendEMailAsync(strModuleName, strToName, toEmail, ccEmail, bccEmail, senderEmail, senderName, strSubject, strBody, strAttachment, Nothing)
    End Sub
    
    ''' <summary>
    ''' The userState overload is the only way to match a completion back to a particular send when
    ''' several are in flight.
    ''' </summary>
    Public Overloads Sub SendEMailAsync(ByVal strModuleName As String, ByVal strToName As String, ByVal toEmail As String, ByVal ccEmail As String, ByVal bccEmail As String, ByVal senderEmail As String, ByVal senderName As String, ByVal strSubject As String, ByVal strBody As String, ByVal strAttachment As String, ByVal userState As Object)
        If (Me.SendEMailOperationCompleted Is Nothing) Then
            Me.SendEMailOperationCompleted = AddressOf Me.OnSendEMailOperationCompleted
        End If
        Me.InvokeAsync("SendEMail", New Object() {strModuleName, strToName, toEmail, ccEmail, bccEmail, senderEmail, senderName, strSubject, strBody, strAttachment}, Me.SendEMailOperationCompleted, userState)
    End Sub
    
    Private Sub OnSendEMailOperationCompleted(ByVal arg As Object)
        ' SendEMailCompletedEvent is Nothing until a handler is added, so fire-and-forget sends
        ' raise nothing on completion.
        If (Not (Me.SendEMailCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SendEMailCompleted(Me, New SendEMailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' lWuID is a Long and is sent as a 64-bit value. The two flag parameters are Integers passed
    ''' through unchanged, so the service defines what values it accepts.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/QDMEMail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function QDMEMail(ByVal lWuID As Long, ByVal iccFlag As Integer, ByVal ibccFlag As Integer, ByVal strSubject As String, ByVal strBody As String, ByVal strAttachment As String) As String
        ' The six arguments follow parameter order: the id, the two flags, then subject, body and
        ' attachment strings.
        Dim results() As Object = Me.Invoke("QDMEMail", New Object() {lWuID, iccFlag, ibccFlag, strSubject, strBody, strAttachment})
        ' A string result; Nothing is possible when the response element is empty.
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub QDMEMailAsync(ByVal lWuID As Long, ByVal iccFlag As Integer, ByVal ibccFlag As Integer, ByVal strSubject As String, ByVal strBody As String, ByVal strAttachment As String)
        Me.QDMEMailAsync(lWuID, iccFlag, ibccFlag, strSubject, strBody, strAttachment, Nothing)
    End Sub
    
    ''' <summary>
    ''' Mirrors the blocking call's argument array, with userState passed separately to InvokeAsync
    ''' rather than inside the array.
    ''' </summary>
    Public Overloads Sub QDMEMailAsync(ByVal lWuID As Long, ByVal iccFlag As Integer, ByVal ibccFlag As Integer, ByVal strSubject As String, ByVal strBody As String, ByVal strAttachment As String, ByVal userState As Object)
        If (Me.QDMEMailOperationCompleted Is Nothing) Then
            Me.QDMEMailOperationCompleted = AddressOf Me.OnQDMEMailOperationCompleted
        End If
        Me.InvokeAsync("QDMEMail", New Object() {lWuID, iccFlag, ibccFlag, strSubject, strBody, strAttachment}, Me.QDMEMailOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Rewraps the completion for QDMEMail subscribers, with the same error and cancellation fields
    ''' as every other callback here.
    ''' </summary>
    Private Sub OnQDMEMailOperationCompleted(ByVal arg As Object)
        If (Not (Me.QDMEMailCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent QDMEMailCompleted(Me, New QDMEMailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Parameter names here start with capitals, but only their order and these names as declared
    ''' determine the element names written into the request.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDataIntegritySPReportDetails", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetDataIntegritySPReportDetails(ByVal l_wUserID As Long, ByVal DatasourceID As Long, ByVal StartDate As Date, ByVal EndDate As Date, ByVal DirectoryPath As String) As String
        ' Two Long ids, two Dates and a path string, in that order.
        Dim results() As Object = Me.Invoke("GetDataIntegritySPReportDetails", New Object() {l_wUserID, DatasourceID, StartDate, EndDate, DirectoryPath})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Short overload forwarding Nothing; the five data arguments keep their order.
    ''' </summary>
    Public Overloads Sub GetDataIntegritySPReportDetailsAsync(ByVal l_wUserID As Long, ByVal DatasourceID As Long, ByVal StartDate As Date, ByVal EndDate As Date, ByVal DirectoryPath As String)
        Me.GetDataIntegritySPReportDetailsAsync(l_wUserID, DatasourceID, StartDate, EndDate, DirectoryPath, Nothing)
    End Sub
    
    Public Overloads Sub GetDataIntegritySPReportDetailsAsync(ByVal l_wUserID As Long, ByVal DatasourceID As Long, ByVal StartDate As Date, ByVal EndDate As Date, ByVal DirectoryPath As String, ByVal userState As Object)
        If (Me.GetDataIntegritySPReportDetailsOperationCompleted Is Nothing) Then
            Me.GetDataIntegritySPReportDetailsOperationCompleted = AddressOf Me.OnGetDataIntegritySPReportDetailsOperationCompleted
        End If
        Me.InvokeAsync("GetDataIntegritySPReportDetails", New Object() {l_wUserID, DatasourceID, StartDate, EndDate, DirectoryPath}, Me.GetDataIntegritySPReportDetailsOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetDataIntegritySPReportDetailsOperationCompleted(ByVal arg As Object)
        ' Skipped when no handler is attached, like every completion callback in this class.
        If (Not (Me.GetDataIntegritySPReportDetailsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetDataIntegritySPReportDetailsCompleted(Me, New GetDataIntegritySPReportDetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same first four parameters as the SP report operation but without the directory path, and it
    ''' returns a typed array instead of a string.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDataIntegrityReportDetails", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetDataIntegrityReportDetails(ByVal l_wUserID As Long, ByVal DatasourceID As Long, ByVal StartDate As Date, ByVal EndDate As Date) As DataIntegrityReportInformation()
        ' Four-element argument array; omitting the path keeps it aligned with this signature's
        ' four parameters.
        Dim results() As Object = Me.Invoke("GetDataIntegrityReportDetails", New Object() {l_wUserID, DatasourceID, StartDate, EndDate})
        ' The cast to DataIntegrityReportInformation() yields Nothing when the response has no
        ' array.
        Return CType(results(0),DataIntegrityReportInformation())
    End Function
    
    Public Overloads Sub GetDataIntegrityReportDetailsAsync(ByVal l_wUserID As Long, ByVal DatasourceID As Long, ByVal StartDate As Date, ByVal EndDate As Date)
        Me.GetDataIntegrityReportDetailsAsync(l_wUserID, DatasourceID, StartDate, EndDate, Nothing)
    End Sub
    
    Public Overloads Sub GetDataIntegrityReportDetailsAsync(ByVal l_wUserID As Long, ByVal DatasourceID As Long, ByVal StartDate As Date, ByVal EndDate As Date, ByVal userState As Object)
        If (Me.GetDataIntegrityReportDetailsOperationCompleted Is Nothing) Then
            Me.GetDataIntegrityReportDetailsOperationCompleted = AddressOf Me.OnGetDataIntegrityReportDetailsOperationCompleted
        End If
        Me.InvokeAsync("GetDataIntegrityReportDetails", New Object() {l_wUserID, DatasourceID, StartDate, EndDate}, Me.GetDataIntegrityReportDetailsOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetDataIntegrityReportDetailsOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetDataIntegrityReportDetailsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetDataIntegrityReportDetailsCompleted(Me, New GetDataIntegrityReportDetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' DatasourceID is sent as a Long and ActiveOnly as an xsd boolean, true or false.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetIDataReportPartDetails", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetIDataReportPartDetails(ByVal DatasourceID As Long, ByVal ActiveOnly As Boolean) As IDataReportPartInformation()
        ' The argument order must stay DatasourceID then ActiveOnly to match the declared
        ' parameters.
        Dim results() As Object = Me.Invoke("GetIDataReportPartDetails", New Object() {DatasourceID, ActiveOnly})
        Return CType(results(0),IDataReportPartInformation())
    End Function
    
    Public Overloads Sub GetIDataReportPartDetailsAsync(ByVal DatasourceID As Long, ByVal ActiveOnly As Boolean)
        Me.GetIDataReportPartDetailsAsync(DatasourceID, ActiveOnly, Nothing)
    End Sub
    
    ''' <summary>
    ''' One cached delegate serves all overlapping calls of this operation; calls are told apart
    ''' only by userState.
    ''' </summary>
    Public Overloads Sub GetIDataReportPartDetailsAsync(ByVal DatasourceID As Long, ByVal ActiveOnly As Boolean, ByVal userState As Object)
        If (Me.GetIDataReportPartDetailsOperationCompleted Is Nothing) Then
            Me.GetIDataReportPartDetailsOperationCompleted = AddressOf Me.OnGetIDataReportPartDetailsOperationCompleted
        End If
        Me.InvokeAsync("GetIDataReportPartDetails", New Object() {DatasourceID, ActiveOnly}, Me.GetIDataReportPartDetailsOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetIDataReportPartDetailsOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetIDataReportPartDetailsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetIDataReportPartDetailsCompleted(Me, New GetIDataReportPartDetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' A whole object is passed. The XML serializer writes its public members into the request, and
    ''' the object returned is a new instance read from the response, not the argument.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetConfigActive", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SetConfigActive(ByVal objSetConfigInfo As ConfigActiveSetupInformation) As ConfigActiveSetupInformation
        ' The single-element array holds the object reference, which is serialized when the
        ' request is written.
        Dim results() As Object = Me.Invoke("SetConfigActive", New Object() {objSetConfigInfo})
        ' Callers wanting the service's view of the setup must use this returned object, because
        ' the argument is not updated in place.
        Return CType(results(0),ConfigActiveSetupInformation)
    End Function
    
    Public Overloads Sub SetConfigActiveAsync(ByVal objSetConfigInfo As ConfigActiveSetupInformation)
        Me.SetConfigActiveAsync(objSetConfigInfo, Nothing)
    End Sub
    
    ''' <summary>
    ''' The asynchronous form serializes the same object, so the caller should not change it while
    ''' the request is still outstanding.
    ''' </summary>
    Public Overloads Sub SetConfigActiveAsync(ByVal objSetConfigInfo As ConfigActiveSetupInformation, ByVal userState As Object)
        If (Me.SetConfigActiveOperationCompleted Is Nothing) Then
            Me.SetConfigActiveOperationCompleted = AddressOf Me.OnSetConfigActiveOperationCompleted
        End If
        Me.InvokeAsync("SetConfigActive", New Object() {objSetConfigInfo}, Me.SetConfigActiveOperationCompleted, userState)
    End Sub
    
    Private Sub OnSetConfigActiveOperationCompleted(ByVal arg As Object)
        If (Not (Me.SetConfigActiveCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SetConfigActiveCompleted(Me, New SetConfigActiveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Takes only an Integer id yet returns a full ConfigActiveSetupInformation read from the
    ''' response.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteConfigActive", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DeleteConfigActive(ByVal iConfigActiveID As Integer) As ConfigActiveSetupInformation
        ' One-element array holding the id.
        Dim results() As Object = Me.Invoke("DeleteConfigActive", New Object() {iConfigActiveID})
        ' The returned object may be Nothing if the response element is empty.
        Return CType(results(0),ConfigActiveSetupInformation)
    End Function
    
    Public Overloads Sub DeleteConfigActiveAsync(ByVal iConfigActiveID As Integer)
        Me.DeleteConfigActiveAsync(iConfigActiveID, Nothing)
    End Sub
    
    ''' <summary>
    ''' Lazy delegate creation and InvokeAsync follow the same order as every other operation.
    ''' </summary>
    Public Overloads Sub DeleteConfigActiveAsync(ByVal iConfigActiveID As Integer, ByVal userState As Object)
        If (Me.DeleteConfigActiveOperationCompleted Is Nothing) Then
            Me.DeleteConfigActiveOperationCompleted = AddressOf Me.OnDeleteConfigActiveOperationCompleted
        End If
        Me.InvokeAsync("DeleteConfigActive", New Object() {iConfigActiveID}, Me.DeleteConfigActiveOperationCompleted, userState)
    End Sub
    
    Private Sub OnDeleteConfigActiveOperationCompleted(ByVal arg As Object)
        ' Last completion callback. It raises DeleteConfigActiveCompleted only when a handler is
        ' attached, passing through error, cancellation and user state.
        If (Not (Me.DeleteConfigActiveCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent DeleteConfigActiveCompleted(Me, New DeleteConfigActiveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
