' Exposes a set of remote SOAP operations as methods of a web service client, each offered both as
' a blocking call and as an event-based asynchronous call. For each operation, the blocking
' function passes the operation name and an argument array to Invoke and casts the first entry of
' the returned array to the declared result type. The two asynchronous overloads funnel into one
' method that lazily stores a completion callback in a per-operation field and hands it to
' InvokeAsync together with the caller's userState. When the call ends, that callback wraps the
' InvokeCompletedEventArgs in an operation-specific event args object and raises the matching
' Completed event, but only while a handler is attached. The operations share no state with one
' another beyond these cached callbacks.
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
    ''' Completion callback for the ActivateProgramRecord operation, reached from InvokeAsync once
    ''' the response, a fault or a cancellation is known. It is where results produced on the
    ''' request side reach subscribers of ActivateProgramRecordCompleted.
    ''' </summary>
    Private Sub OnActivateProgramRecordOperationCompleted(ByVal arg As Object)
        ' ActivateProgramRecordCompletedEvent is the hidden field Visual Basic keeps behind the
        ' ActivateProgramRecordCompleted event. It stays Nothing while no handler is attached, so
        ' the args object below is only built when someone listens.
        If (Not (Me.ActivateProgramRecordCompletedEvent) Is Nothing) Then
            ' The parameter is typed Object because the callback has the SendOrPostCallback shape,
            ' but InvokeAsync always hands it an InvokeCompletedEventArgs, so this cast holds for
            ' every call started through InvokeAsync.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are forwarded unchanged, with Me as the
            ' sender, so a handler can match the completion to the userState it passed when
            ' starting the call.
            RaiseEvent ActivateProgramRecordCompleted(Me, New ActivateProgramRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' With Literal use and the Wrapped parameter style, the request body is one element named
    ''' after the operation in the given namespace, holding one child per parameter named after that
    ''' parameter. Renaming Datasetupid would therefore change the XML the service receives.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ActivateDataSetupRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function ActivateDataSetupRecord(ByVal Datasetupid As Long) As DataSetupInformation
        ' Invoke looks up this method's metadata by the name given, so the string must match the
        ' method name exactly. It blocks until the response arrives, and a SOAP fault returned by
        ' the service is thrown as a SoapException.
        Dim results() As Object = Me.Invoke("ActivateDataSetupRecord", New Object() {Datasetupid})
        ' Index 0 of the results array holds the operation's return value. If the response carries
        ' no value, the cast yields Nothing rather than an exception.
        Return CType(results(0), DataSetupInformation)
    End Function

    Public Overloads Sub ActivateDataSetupRecordAsync(ByVal Datasetupid As Long)
        ' Delegates with a userState of Nothing. Because CancelAsync takes the userState as its
        ' key, a call started this way cannot be singled out for cancellation.
        Me.ActivateDataSetupRecordAsync(Datasetupid, Nothing)
    End Sub

    Public Overloads Sub ActivateDataSetupRecordAsync(ByVal Datasetupid As Long, ByVal userState As Object)
        ' The callback delegate is created on first use and kept in this field, so later
        ' asynchronous calls reuse the same instance instead of allocating a new one each time.
        If (Me.ActivateDataSetupRecordOperationCompleted Is Nothing) Then
            Me.ActivateDataSetupRecordOperationCompleted = AddressOf Me.OnActivateDataSetupRecordOperationCompleted
        End If
        ' InvokeAsync returns at once. The completion callback is posted back through the
        ' synchronization context current at this call, so on a UI thread the Completed event is
        ' raised on that thread.
        Me.InvokeAsync("ActivateDataSetupRecord", New Object() {Datasetupid}, Me.ActivateDataSetupRecordOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Completion callback for ActivateDataSetupRecord. It raises the
    ''' ActivateDataSetupRecordCompleted event once the response, a fault or a cancellation is
    ''' known.
    ''' </summary>
    Private Sub OnActivateDataSetupRecordOperationCompleted(ByVal arg As Object)
        ' Skips building the args object when no handler is subscribed, so the result of the call
        ' is discarded in that case.
        If (Not (Me.ActivateDataSetupRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ActivateDataSetupRecordCompleted(Me, New ActivateDataSetupRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Same Literal, Wrapped binding as the other operations. Only the SOAPAction value and the
    ''' wrapper element name differ, and both must agree with what the service declares for
    ''' DeleteNominalForDataset.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteNominalForDataset", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function DeleteNominalForDataset(ByVal datasetId As Long) As String
        ' The single Long is serialized as a child element named datasetId inside the wrapper
        ' element.
        Dim results() As Object = Me.Invoke("DeleteNominalForDataset", New Object() {datasetId})
        ' The service's reply is passed to the caller as text, unchanged. A missing value comes
        ' back as Nothing, not as an empty string.
        Return CType(results(0), String)
    End Function

    Public Overloads Sub DeleteNominalForDatasetAsync(ByVal datasetId As Long)
        Me.DeleteNominalForDatasetAsync(datasetId, Nothing)
    End Sub

    ''' <summary>
    ''' Each operation keeps its own callback field, so completions of DeleteNominalForDataset never
    ''' reach the handlers of another operation.
    ''' </summary>
    Public Overloads Sub DeleteNominalForDatasetAsync(ByVal datasetId As Long, ByVal userState As Object)
        If (Me.DeleteNominalForDatasetOperationCompleted Is Nothing) Then
            Me.DeleteNominalForDatasetOperationCompleted = AddressOf Me.OnDeleteNominalForDatasetOperationCompleted
        End If
        Me.InvokeAsync("DeleteNominalForDataset", New Object() {datasetId}, Me.DeleteNominalForDatasetOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Raises DeleteNominalForDatasetCompleted with the string result still wrapped in the Results
    ''' array the completion args carry.
    ''' </summary>
    Private Sub OnDeleteNominalForDatasetOperationCompleted(ByVal arg As Object)
        If (Not (Me.DeleteNominalForDatasetCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent DeleteNominalForDatasetCompleted(Me, New DeleteNominalForDatasetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' The XmlElement attribute on the return type declares the response element as base64Binary.
    ''' XmlSerializer then decodes its text into the Byte array this function returns.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetExportDataBatchDownLoad", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function GetExportDataBatchDownLoad(ByVal objExportDataInfo As TelvinoExportDataInformation) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
        ' objExportDataInfo is serialized by XmlSerializer as a nested element, so every public
        ' member of TelvinoExportDataInformation that serializes travels in the request.
        Dim results() As Object = Me.Invoke("GetExportDataBatchDownLoad", New Object() {objExportDataInfo})
        ' The decoded array is about three quarters the length of the base64 text. For example,
        ' 4,000,000 characters of base64 decode to 3,000,000 bytes.
        Return CType(results(0), Byte())
    End Function

    Public Overloads Sub GetExportDataBatchDownLoadAsync(ByVal objExportDataInfo As TelvinoExportDataInformation)
        Me.GetExportDataBatchDownLoadAsync(objExportDataInfo, Nothing)
    End Sub

    ''' <summary>
    ''' The request object is captured in the argument array when InvokeAsync is called. Changing
    ''' objExportDataInfo afterwards may still affect what is sent if serialization happens later on
    ''' a worker thread.
    ''' </summary>
    Public Overloads Sub GetExportDataBatchDownLoadAsync(ByVal objExportDataInfo As TelvinoExportDataInformation, ByVal userState As Object)
        If (Me.GetExportDataBatchDownLoadOperationCompleted Is Nothing) Then
            Me.GetExportDataBatchDownLoadOperationCompleted = AddressOf Me.OnGetExportDataBatchDownLoadOperationCompleted
        End If
        Me.InvokeAsync("GetExportDataBatchDownLoad", New Object() {objExportDataInfo}, Me.GetExportDataBatchDownLoadOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Completion callback for the batch export download. The Byte array result reaches handlers
    ''' through the Results array wrapped by GetExportDataBatchDownLoadCompletedEventArgs.
    ''' </summary>
    Private Sub OnGetExportDataBatchDownLoadOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetExportDataBatchDownLoadCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetExportDataBatchDownLoadCompleted(Me, New GetExportDataBatchDownLoadCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Two parameters are wrapped as two child elements, dsID and strUserList, in the order the
    ''' function declares them.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateDataSourcePermForDataSource", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function UpdateDataSourcePermForDataSource(ByVal dsID As Long, ByVal strUserList As String) As String
        ' Invoke pairs each array slot with the parameter at the same position, so the array order
        ' must match the declaration order. Swapping the two entries would send each value under
        ' the other parameter's element name.
        Dim results() As Object = Me.Invoke("UpdateDataSourcePermForDataSource", New Object() {dsID, strUserList})
        Return CType(results(0), String)
    End Function

    Public Overloads Sub UpdateDataSourcePermForDataSourceAsync(ByVal dsID As Long, ByVal strUserList As String)
        Me.UpdateDataSourcePermForDataSourceAsync(dsID, strUserList, Nothing)
    End Sub

    ''' <summary>
    ''' The three-argument overload is the only one that starts the call. The two-argument overload
    ''' forwards here with Nothing as the state.
    ''' </summary>
    Public Overloads Sub UpdateDataSourcePermForDataSourceAsync(ByVal dsID As Long, ByVal strUserList As String, ByVal userState As Object)
        If (Me.UpdateDataSourcePermForDataSourceOperationCompleted Is Nothing) Then
            Me.UpdateDataSourcePermForDataSourceOperationCompleted = AddressOf Me.OnUpdateDataSourcePermForDataSourceOperationCompleted
        End If
        Me.InvokeAsync("UpdateDataSourcePermForDataSource", New Object() {dsID, strUserList}, Me.UpdateDataSourcePermForDataSourceOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Raises UpdateDataSourcePermForDataSourceCompleted only when a handler is attached. Otherwise
    ''' the service's string reply is dropped.
    ''' </summary>
    Private Sub OnUpdateDataSourcePermForDataSourceOperationCompleted(ByVal arg As Object)
        If (Not (Me.UpdateDataSourcePermForDataSourceCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent UpdateDataSourcePermForDataSourceCompleted(Me, New UpdateDataSourcePermForDataSourceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' The response wraps an array of DataSet_DeviceInformation elements, which XmlSerializer
    ''' rebuilds as a .NET array before Invoke returns.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDataSetDeviceDetailInformationList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function GetDataSetDeviceDetailInformationList(ByVal pID As Long, ByVal uID As Long) As DataSet_DeviceInformation()
        ' pID and uID are sent in that order as Long values. Both are required, since Long cannot
        ' be Nothing.
        Dim results() As Object = Me.Invoke("GetDataSetDeviceDetailInformationList", New Object() {pID, uID})
        ' The cast goes to the array type itself, so results(0) must already be a
        ' DataSet_DeviceInformation array, not some other collection.
        Return CType(results(0), DataSet_DeviceInformation())
    End Function

    Public Overloads Sub GetDataSetDeviceDetailInformationListAsync(ByVal pID As Long, ByVal uID As Long)
        Me.GetDataSetDeviceDetailInformationListAsync(pID, uID, Nothing)
    End Sub

    Public Overloads Sub GetDataSetDeviceDetailInformationListAsync(ByVal pID As Long, ByVal uID As Long, ByVal userState As Object)
        If (Me.GetDataSetDeviceDetailInformationListOperationCompleted Is Nothing) Then
            Me.GetDataSetDeviceDetailInformationListOperationCompleted = AddressOf Me.OnGetDataSetDeviceDetailInformationListOperationCompleted
        End If
        Me.InvokeAsync("GetDataSetDeviceDetailInformationList", New Object() {pID, uID}, Me.GetDataSetDeviceDetailInformationListOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Completion callback for the device detail list. The array reaches subscribers inside
    ''' GetDataSetDeviceDetailInformationListCompletedEventArgs.
    ''' </summary>
    Private Sub OnGetDataSetDeviceDetailInformationListOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetDataSetDeviceDetailInformationListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetDataSetDeviceDetailInformationListCompleted(Me, New GetDataSetDeviceDetailInformationListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Returns the service's Boolean reply for SetDatapullSessions, sent with the same Literal,
    ''' Wrapped binding as the other operations.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetDatapullSessions", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function SetDatapullSessions(ByVal lDpSessionChildID As Long, ByVal strData As String) As Boolean
        ' strData is sent as plain element text. XmlSerializer escapes characters such as the
        ' less-than sign, so the string arrives unchanged.
        Dim results() As Object = Me.Invoke("SetDatapullSessions", New Object() {lDpSessionChildID, strData})
        ' CType turns a Nothing into False, so the function never returns Nothing even when
        ' results(0) holds no value.
        Return CType(results(0), Boolean)
    End Function

    Public Overloads Sub SetDatapullSessionsAsync(ByVal lDpSessionChildID As Long, ByVal strData As String)
        Me.SetDatapullSessionsAsync(lDpSessionChildID, strData, Nothing)
    End Sub

    ''' <summary>
    ''' userState is stored by the base class until completion and comes back as UserState in
    ''' SetDatapullSessionsCompletedEventArgs.
    ''' </summary>
    Public Overloads Sub SetDatapullSessionsAsync(ByVal lDpSessionChildID As Long, ByVal strData As String, ByVal userState As Object)
        If (Me.SetDatapullSessionsOperationCompleted Is Nothing) Then
            Me.SetDatapullSessionsOperationCompleted = AddressOf Me.OnSetDatapullSessionsOperationCompleted
        End If
        Me.InvokeAsync("SetDatapullSessions", New Object() {lDpSessionChildID, strData}, Me.SetDatapullSessionsOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Completion callback for SetDatapullSessions, with the same guard on the event's backing
    ''' field as every other handler here.
    ''' </summary>
    Private Sub OnSetDatapullSessionsOperationCompleted(ByVal arg As Object)
        If (Not (Me.SetDatapullSessionsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SetDatapullSessionsCompleted(Me, New SetDatapullSessionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' The one Long parameter becomes the child element lDPChildID. Its name must match the
    ''' service's parameter name under the Wrapped style.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetAtransLogReport", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function GetAtransLogReport(ByVal lDPChildID As Long) As String
        Dim results() As Object = Me.Invoke("GetAtransLogReport", New Object() {lDPChildID})
        ' The report comes back as a single string. Its whole length is held in memory once the
        ' response has been read.
        Return CType(results(0), String)
    End Function

    Public Overloads Sub GetAtransLogReportAsync(ByVal lDPChildID As Long)
        Me.GetAtransLogReportAsync(lDPChildID, Nothing)
    End Sub

    ''' <summary>
    ''' As with every operation here, the callback is cached on first use and passed to InvokeAsync
    ''' with the caller's state.
    ''' </summary>
    Public Overloads Sub GetAtransLogReportAsync(ByVal lDPChildID As Long, ByVal userState As Object)
        If (Me.GetAtransLogReportOperationCompleted Is Nothing) Then
            Me.GetAtransLogReportOperationCompleted = AddressOf Me.OnGetAtransLogReportOperationCompleted
        End If
        Me.InvokeAsync("GetAtransLogReport", New Object() {lDPChildID}, Me.GetAtransLogReportOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Raises GetAtransLogReportCompleted, wrapping the string result together with any error or
    ''' cancellation flag.
    ''' </summary>
    Private Sub OnGetAtransLogReportOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetAtransLogReportCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetAtransLogReportCompleted(Me, New GetAtransLogReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Returns a DataSourceInformation object that XmlSerializer builds from the response, so only
    ''' its serializable members carry data from the service.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ActivateDatasourceRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function ActivateDatasourceRecord(ByVal Datasourceid As Long) As DataSourceInformation
        Dim results() As Object = Me.Invoke("ActivateDatasourceRecord", New Object() {Datasourceid})
        ' A response without a value element yields Nothing here, so callers should check the
        ' result before using it.
        Return CType(results(0), DataSourceInformation)
    End Function

    Public Overloads Sub ActivateDatasourceRecordAsync(ByVal Datasourceid As Long)
        Me.ActivateDatasourceRecordAsync(Datasourceid, Nothing)
    End Sub

    ''' <summary>
    ''' Starts ActivateDatasourceRecord without blocking. The reply reaches
    ''' ActivateDatasourceRecordCompleted handlers through the cached callback.
    ''' </summary>
    Public Overloads Sub ActivateDatasourceRecordAsync(ByVal Datasourceid As Long, ByVal userState As Object)
        If (Me.ActivateDatasourceRecordOperationCompleted Is Nothing) Then
            Me.ActivateDatasourceRecordOperationCompleted = AddressOf Me.OnActivateDatasourceRecordOperationCompleted
        End If
        Me.InvokeAsync("ActivateDatasourceRecord", New Object() {Datasourceid}, Me.ActivateDatasourceRecordOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Completion callback for ActivateDatasourceRecord, wrapping the DataSourceInformation result
    ''' in its operation-specific args.
    ''' </summary>
    Private Sub OnActivateDatasourceRecordOperationCompleted(ByVal arg As Object)
        If (Not (Me.ActivateDatasourceRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ActivateDatasourceRecordCompleted(Me, New ActivateDatasourceRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Returns a TemplateInformation object deserialized from the response, in the same way as the
    ''' other activate operations.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ActivateTemplateRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function ActivateTemplateRecord(ByVal Templateid As Long) As TemplateInformation
        ' Templateid is boxed into the Object array. Invoke unboxes it again through the parameter
        ' metadata of this method.
        Dim results() As Object = Me.Invoke("ActivateTemplateRecord", New Object() {Templateid})
        Return CType(results(0), TemplateInformation)
    End Function

    Public Overloads Sub ActivateTemplateRecordAsync(ByVal Templateid As Long)
        Me.ActivateTemplateRecordAsync(Templateid, Nothing)
    End Sub

    ''' <summary>
    ''' Mirrors the other async starters. Only the operation name, the argument array and the
    ''' callback field differ.
    ''' </summary>
    Public Overloads Sub ActivateTemplateRecordAsync(ByVal Templateid As Long, ByVal userState As Object)
        If (Me.ActivateTemplateRecordOperationCompleted Is Nothing) Then
            Me.ActivateTemplateRecordOperationCompleted = AddressOf Me.OnActivateTemplateRecordOperationCompleted
        End If
        Me.InvokeAsync("ActivateTemplateRecord", New Object() {Templateid}, Me.ActivateTemplateRecordOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Completion callback for ActivateTemplateRecord. It forwards Error, so a fault from the
    ''' service surfaces in the args rather than being thrown on the calling thread.
    ''' </summary>
    Private Sub OnActivateTemplateRecordOperationCompleted(ByVal arg As Object)
        If (Not (Me.ActivateTemplateRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ActivateTemplateRecordCompleted(Me, New ActivateTemplateRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' dSetID is typed String, unlike the Long identifiers elsewhere, so it is sent as a string
    ''' element. A value of Nothing is sent as whatever XmlSerializer emits for a null string.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetAuxList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function GetAuxList(ByVal dSetID As String) As DcsGenericInformation()
        Dim results() As Object = Me.Invoke("GetAuxList", New Object() {dSetID})
        ' Result is an array of DcsGenericInformation, the same element type GetAuxValues returns.
        Return CType(results(0), DcsGenericInformation())
    End Function

    Public Overloads Sub GetAuxListAsync(ByVal dSetID As String)
        Me.GetAuxListAsync(dSetID, Nothing)
    End Sub

    ''' <summary>
    ''' Starts GetAuxList asynchronously. Its callback field is separate from that of GetAuxValues,
    ''' even though both return the same type.
    ''' </summary>
    Public Overloads Sub GetAuxListAsync(ByVal dSetID As String, ByVal userState As Object)
        If (Me.GetAuxListOperationCompleted Is Nothing) Then
            Me.GetAuxListOperationCompleted = AddressOf Me.OnGetAuxListOperationCompleted
        End If
        Me.InvokeAsync("GetAuxList", New Object() {dSetID}, Me.GetAuxListOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Raises GetAuxListCompleted with the array still inside the Results array.
    ''' </summary>
    Private Sub OnGetAuxListOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetAuxListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetAuxListCompleted(Me, New GetAuxListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Takes a Long sampleHeaderIndex where GetAuxList takes a String identifier, although both
    ''' return DcsGenericInformation arrays.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetAuxValues", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function GetAuxValues(ByVal sampleHeaderIndex As Long) As DcsGenericInformation()
        Dim results() As Object = Me.Invoke("GetAuxValues", New Object() {sampleHeaderIndex})
        ' The cast fails with InvalidCastException if the service returns some type other than a
        ' DcsGenericInformation array.
        Return CType(results(0), DcsGenericInformation())
    End Function

    Public Overloads Sub GetAuxValuesAsync(ByVal sampleHeaderIndex As Long)
        Me.GetAuxValuesAsync(sampleHeaderIndex, Nothing)
    End Sub

    Public Overloads Sub GetAuxValuesAsync(ByVal sampleHeaderIndex As Long, ByVal userState As Object)
        If (Me.GetAuxValuesOperationCompleted Is Nothing) Then
            Me.GetAuxValuesOperationCompleted = AddressOf Me.OnGetAuxValuesOperationCompleted
        End If
        Me.InvokeAsync("GetAuxValues", New Object() {sampleHeaderIndex}, Me.GetAuxValuesOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Completion callback for GetAuxValues, guarded by the event's backing field like the others.
    ''' </summary>
    Private Sub OnGetAuxValuesOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetAuxValuesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetAuxValuesCompleted(Me, New GetAuxValuesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Six parameters become six child elements in the order declared. The four Integer values
    ''' precede the subject and message text.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SendGroupEmail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function SendGroupEmail(ByVal iGroup As Integer, ByVal iAdmin As Integer, ByVal iClient As Integer, ByVal iViewer As Integer, ByVal strSubject As String, ByVal strMessage As String) As String
        ' The array holds the same six values in declaration order. Inserting or reordering a
        ' parameter requires the array to change in the same way.
        Dim results() As Object = Me.Invoke("SendGroupEmail", New Object() {iGroup, iAdmin, iClient, iViewer, strSubject, strMessage})
        Return CType(results(0), String)
    End Function

    Public Overloads Sub SendGroupEmailAsync(ByVal iGroup As Integer, ByVal iAdmin As Integer, ByVal iClient As Integer, ByVal iViewer As Integer, ByVal strSubject As String, ByVal strMessage As String)
        Me.SendGroupEmailAsync(iGroup, iAdmin, iClient, iViewer, strSubject, strMessage, Nothing)
    End Sub

    ''' <summary>
    ''' All six values and userState are captured when the call starts. The string result arrives
    ''' later through SendGroupEmailCompleted.
    ''' </summary>
    Public Overloads Sub SendGroupEmailAsync(ByVal iGroup As Integer, ByVal iAdmin As Integer, ByVal iClient As Integer, ByVal iViewer As Integer, ByVal strSubject As String, ByVal strMessage As String, ByVal userState As Object)
        If (Me.SendGroupEmailOperationCompleted Is Nothing) Then
            Me.SendGroupEmailOperationCompleted = AddressOf Me.OnSendGroupEmailOperationCompleted
        End If
        Me.InvokeAsync("SendGroupEmail", New Object() {iGroup, iAdmin, iClient, iViewer, strSubject, strMessage}, Me.SendGroupEmailOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Completion callback for SendGroupEmail, forwarding the reply, error, cancellation flag and
    ''' userState.
    ''' </summary>
    Private Sub OnSendGroupEmailOperationCompleted(ByVal arg As Object)
        If (Not (Me.SendGroupEmailCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SendGroupEmailCompleted(Me, New SendGroupEmailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' This decodes into one Byte array just like GetExportDataBatchDownLoad, so the full
    ''' export is held in memory. The same TelvinoExportDataInformation shape is sent.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetExportDataByMeasXML", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function GetExportDataByMeasXML(ByVal objExportDataInfo As TelvinoExportDataInformation) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
        ' Uses the same request type as the batch download but a different operation name and
        ' SOAPAction, so the service can tell the two apart.
        Dim results() As Object = Me.Invoke("GetExportDataByMeasXML", New Object() {objExportDataInfo})
        Return CType(results(0), Byte())
    End Function

    Public Overloads Sub GetExportDataByMeasXMLAsync(ByVal objExportDataInfo As TelvinoExportDataInformation)
        Me.GetExportDataByMeasXMLAsync(objExportDataInfo, Nothing)
    End Sub

    ''' <summary>
    ''' Starts the measurement export without blocking. Handlers of GetExportDataByMeasXMLCompleted
    ''' receive the decoded bytes through Results.
    ''' </summary>
    Public Overloads Sub GetExportDataByMeasXMLAsync(ByVal objExportDataInfo As TelvinoExportDataInformation, ByVal userState As Object)
        If (Me.GetExportDataByMeasXMLOperationCompleted Is Nothing) Then
            Me.GetExportDataByMeasXMLOperationCompleted = AddressOf Me.OnGetExportDataByMeasXMLOperationCompleted
        End If
        Me.InvokeAsync("GetExportDataByMeasXML", New Object() {objExportDataInfo}, Me.GetExportDataByMeasXMLOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Completion callback for GetExportDataByMeasXML, built the same way as the batch download's
    ''' handler.
    ''' </summary>
    Private Sub OnGetExportDataByMeasXMLOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetExportDataByMeasXMLCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetExportDataByMeasXMLCompleted(Me, New GetExportDataByMeasXMLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Both arguments are strings passed to the service as element text. This client does not
    ''' inspect or validate either one.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetBinCreation", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function GetBinCreation(ByVal strFileLocation As String, ByVal strDSIDs As String) As String
        ' strFileLocation goes first and strDSIDs second, matching the declared parameter order
        ' that Invoke relies on.
        Dim results() As Object = Me.Invoke("GetBinCreation", New Object() {strFileLocation, strDSIDs})
        Return CType(results(0), String)
    End Function

    Public Overloads Sub GetBinCreationAsync(ByVal strFileLocation As String, ByVal strDSIDs As String)
        Me.GetBinCreationAsync(strFileLocation, strDSIDs, Nothing)
    End Sub

    ''' <summary>
    ''' Starts GetBinCreation asynchronously with its own cached callback.
    ''' </summary>
    Public Overloads Sub GetBinCreationAsync(ByVal strFileLocation As String, ByVal strDSIDs As String, ByVal userState As Object)
        If (Me.GetBinCreationOperationCompleted Is Nothing) Then
            Me.GetBinCreationOperationCompleted = AddressOf Me.OnGetBinCreationOperationCompleted
        End If
        Me.InvokeAsync("GetBinCreation", New Object() {strFileLocation, strDSIDs}, Me.GetBinCreationOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Completion callback for GetBinCreation. Its string result reaches handlers wrapped in
    ''' GetBinCreationCompletedEventArgs.
    ''' </summary>
    Private Sub OnGetBinCreationOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetBinCreationCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetBinCreationCompleted(Me, New GetBinCreationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

End Class
