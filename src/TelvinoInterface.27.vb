' Wraps a SOAP web service so that each remote operation can be called either as a blocking
' function or as an event-based background call. Every operation follows one pattern. The
' synchronous function packs its arguments, in parameter order, into an Object array, sends it
' with Invoke and casts the first result to the declared return type. The short async overload
' forwards to the long one with a Nothing userState. The long one creates its completion callback
' in a per-operation delegate field on first use and starts the call with InvokeAsync; that
' callback turns the base-class completion data into typed event arguments and raises the matching
' Completed event. Callers should attach the event handler before starting an async call, because
' a result that finishes with no handler attached is dropped.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols


Partial Public Class TelvinoInterface
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Starts the form-key lookup without blocking. The three values go into the array in the same
    ''' order as the parameters, because the base class matches them by position against the proxy
    ''' method named in the first argument. userState comes back unchanged in the completion event,
    ''' so a caller can tell apart several pending calls. The base class rejects a userState that a
    ''' still-pending call is already using.
    ''' </summary>
    Public Overloads Sub GetQDMMessageByFormKeyAsync(ByVal iGroupID As Integer, ByVal iModuleID As Integer, ByVal strFormKey As String, ByVal userState As Object)
        ' The callback delegate is built only on the first async call and stored in a field, so
        ' later calls of this operation reuse the same delegate instead of creating a new one each
        ' time.
        If (Me.GetQDMMessageByFormKeyOperationCompleted Is Nothing) Then
            Me.GetQDMMessageByFormKeyOperationCompleted = AddressOf Me.OnGetQDMMessageByFormKeyOperationCompleted
        End If
        ' InvokeAsync returns at once. When the response, a fault or a cancellation arrives, the
        ' base class calls the stored callback, posting it through the synchronization context
        ' that was current when the call started, such as a UI thread.
        Me.InvokeAsync("GetQDMMessageByFormKey", New Object() {iGroupID, iModuleID, strFormKey}, Me.GetQDMMessageByFormKeyOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Receives the InvokeCompletedEventArgs as a plain Object because it is the target of a
    ''' SendOrPostCallback; it runs once for each finished async call of this operation.
    ''' </summary>
    Private Sub OnGetQDMMessageByFormKeyOperationCompleted(ByVal arg As Object)
        ' GetQDMMessageByFormKeyCompletedEvent is the backing field that Visual Basic generates
        ' for the event. Nothing here means no handler is attached, so the outcome is discarded
        ' without building event arguments.
        If (Not (Me.GetQDMMessageByFormKeyCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are copied unchanged into the typed
            ' arguments. When the call failed, Error is set, so handlers should check Error and
            ' Cancelled before reading the result.
            RaiseEvent GetQDMMessageByFormKeyCompleted(Me, New GetQDMMessageByFormKeyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sets the SOAPAction header and namespaces and selects literal, wrapped encoding. The request
    ''' body is one element named after the operation, with a child element named after each
    ''' parameter, so renaming objInfo changes the XML the service receives.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetQDMMessage", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SetQDMMessage(ByVal objInfo As QDMMessageInformation) As QDMMessageInformation
        ' Invoke blocks until the service answers. A SOAP fault surfaces as a SoapException and a
        ' transport failure as a WebException, not as a return value.
        Dim results() As Object = Me.Invoke("SetQDMMessage", New Object() {objInfo})
        ' results(0) holds the deserialized return element. If the response carries no such
        ' element, it is Nothing and the cast passes Nothing through to the caller.
        Return CType(results(0),QDMMessageInformation)
    End Function
    
    ''' <summary>
    ''' Convenience overload: a Nothing userState means the completion event cannot be matched to a
    ''' specific call when several calls are pending.
    ''' </summary>
    Public Overloads Sub SetQDMMessageAsync(ByVal objInfo As QDMMessageInformation)
        Me.SetQDMMessageAsync(objInfo, Nothing)
    End Sub
    
    ''' <summary>
    ''' Same lazy-callback pattern as the other async starters; objInfo is serialized when the
    ''' request is written, so changes made to it after this call may or may not be sent.
    ''' </summary>
    Public Overloads Sub SetQDMMessageAsync(ByVal objInfo As QDMMessageInformation, ByVal userState As Object)
        If (Me.SetQDMMessageOperationCompleted Is Nothing) Then
            Me.SetQDMMessageOperationCompleted = AddressOf Me.OnSetQDMMessageOperationCompleted
        End If
        ' The array holds only objInfo; its position must match the single parameter of
        ' SetQDMMessage.
        Me.InvokeAsync("SetQDMMessage", New Object() {objInfo}, Me.SetQDMMessageOperationCompleted, userState)
    End Sub
    
    Private Sub OnSetQDMMessageOperationCompleted(ByVal arg As Object)
        ' If no handler is attached, the saved result is lost, because nothing else keeps it.
        If (Not (Me.SetQDMMessageCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' SetQDMMessageCompletedEventArgs receives the raw Results array and is expected to
            ' expose its first element as the result.
            RaiseEvent SetQDMMessageCompleted(Me, New SetQDMMessageCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Fetches one message by its numeric id; iMessID is sent as the child element named iMessID.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetQDMMessageByMessID", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetQDMMessageByMessID(ByVal iMessID As Integer) As QDMMessageInformation
        Dim results() As Object = Me.Invoke("GetQDMMessageByMessID", New Object() {iMessID})
        ' A missing result element yields Nothing, so callers must test for Nothing before using
        ' the message.
        Return CType(results(0),QDMMessageInformation)
    End Function
    
    ''' <summary>
    ''' Forwards with a Nothing userState.
    ''' </summary>
    Public Overloads Sub GetQDMMessageByMessIDAsync(ByVal iMessID As Integer)
        Me.GetQDMMessageByMessIDAsync(iMessID, Nothing)
    End Sub
    
    ''' <summary>
    ''' The single Integer travels in a one-element array; the callback field is bound on first use
    ''' only.
    ''' </summary>
    Public Overloads Sub GetQDMMessageByMessIDAsync(ByVal iMessID As Integer, ByVal userState As Object)
        If (Me.GetQDMMessageByMessIDOperationCompleted Is Nothing) Then
            Me.GetQDMMessageByMessIDOperationCompleted = AddressOf Me.OnGetQDMMessageByMessIDOperationCompleted
        End If
        Me.InvokeAsync("GetQDMMessageByMessID", New Object() {iMessID}, Me.GetQDMMessageByMessIDOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetQDMMessageByMessIDOperationCompleted(ByVal arg As Object)
        ' The event is checked through its backing field so that no event-argument object is
        ' allocated when no one listens.
        If (Not (Me.GetQDMMessageByMessIDCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetQDMMessageByMessIDCompleted(Me, New GetQDMMessageByMessIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The delete operation returns a QDMMessageInformation rather than a status flag; its content
    ''' is whatever the service sends back.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteQDMMessageByMessID", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DeleteQDMMessageByMessID(ByVal iMessID As Integer) As QDMMessageInformation
        ' The call blocks until the service replies; any fault is thrown, so a returned value
        ' means the service answered without a fault.
        Dim results() As Object = Me.Invoke("DeleteQDMMessageByMessID", New Object() {iMessID})
        Return CType(results(0),QDMMessageInformation)
    End Function
    
    ''' <summary>
    ''' Forwards with a Nothing userState.
    ''' </summary>
    Public Overloads Sub DeleteQDMMessageByMessIDAsync(ByVal iMessID As Integer)
        Me.DeleteQDMMessageByMessIDAsync(iMessID, Nothing)
    End Sub
    
    ''' <summary>
    ''' The delete is started in the background; its outcome is reported only through
    ''' DeleteQDMMessageByMessIDCompleted.
    ''' </summary>
    Public Overloads Sub DeleteQDMMessageByMessIDAsync(ByVal iMessID As Integer, ByVal userState As Object)
        If (Me.DeleteQDMMessageByMessIDOperationCompleted Is Nothing) Then
            Me.DeleteQDMMessageByMessIDOperationCompleted = AddressOf Me.OnDeleteQDMMessageByMessIDOperationCompleted
        End If
        Me.InvokeAsync("DeleteQDMMessageByMessID", New Object() {iMessID}, Me.DeleteQDMMessageByMessIDOperationCompleted, userState)
    End Sub
    
    Private Sub OnDeleteQDMMessageByMessIDOperationCompleted(ByVal arg As Object)
        ' Without a handler, the caller never learns whether the background delete succeeded.
        If (Not (Me.DeleteQDMMessageByMessIDCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent DeleteQDMMessageByMessIDCompleted(Me, New DeleteQDMMessageByMessIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Update has the same wire shape as SetQDMMessage, one wrapped objInfo element, but a
    ''' different SOAPAction, so the service routes it to a different operation.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateQDMMessage", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdateQDMMessage(ByVal objInfo As QDMMessageInformation) As QDMMessageInformation
        ' objInfo is serialized as a whole; the service receives every field that the serializer
        ' writes, not only changed ones.
        Dim results() As Object = Me.Invoke("UpdateQDMMessage", New Object() {objInfo})
        Return CType(results(0),QDMMessageInformation)
    End Function
    
    Public Overloads Sub UpdateQDMMessageAsync(ByVal objInfo As QDMMessageInformation)
        Me.UpdateQDMMessageAsync(objInfo, Nothing)
    End Sub
    
    ''' <summary>
    ''' Binds the completion callback on first use, then queues the update.
    ''' </summary>
    Public Overloads Sub UpdateQDMMessageAsync(ByVal objInfo As QDMMessageInformation, ByVal userState As Object)
        If (Me.UpdateQDMMessageOperationCompleted Is Nothing) Then
            Me.UpdateQDMMessageOperationCompleted = AddressOf Me.OnUpdateQDMMessageOperationCompleted
        End If
        Me.InvokeAsync("UpdateQDMMessage", New Object() {objInfo}, Me.UpdateQDMMessageOperationCompleted, userState)
    End Sub
    
    Private Sub OnUpdateQDMMessageOperationCompleted(ByVal arg As Object)
        ' Same listener test as the other handlers; no handler means the result is dropped.
        If (Not (Me.UpdateQDMMessageCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent UpdateQDMMessageCompleted(Me, New UpdateQDMMessageCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Both Date values are written as xs:dateTime. The Kind of each Date decides whether a
    ''' time-zone offset is written, so local, UTC and unspecified values can reach the service as
    ''' different instants.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetChartData", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetChartData(ByVal stDateTime As Date, ByVal endDataTime As Date, ByVal iTopCount As Integer) As QDMWebChartInformation()
        ' iTopCount is passed through unchanged; nothing here checks its range, so zero or
        ' negative values reach the service as given.
        Dim results() As Object = Me.Invoke("GetChartData", New Object() {stDateTime, endDataTime, iTopCount})
        ' The first result is cast straight to an array; an absent result gives Nothing, which
        ' callers must handle separately from an empty array.
        Return CType(results(0),QDMWebChartInformation())
    End Function
    
    ''' <summary>
    ''' Forwards with a Nothing userState.
    ''' </summary>
    Public Overloads Sub GetChartDataAsync(ByVal stDateTime As Date, ByVal endDataTime As Date, ByVal iTopCount As Integer)
        Me.GetChartDataAsync(stDateTime, endDataTime, iTopCount, Nothing)
    End Sub
    
    ''' <summary>
    ''' The array order is start date, end date, count, matching the parameter order that the base
    ''' class expects.
    ''' </summary>
    Public Overloads Sub GetChartDataAsync(ByVal stDateTime As Date, ByVal endDataTime As Date, ByVal iTopCount As Integer, ByVal userState As Object)
        If (Me.GetChartDataOperationCompleted Is Nothing) Then
            Me.GetChartDataOperationCompleted = AddressOf Me.OnGetChartDataOperationCompleted
        End If
        Me.InvokeAsync("GetChartData", New Object() {stDateTime, endDataTime, iTopCount}, Me.GetChartDataOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetChartDataOperationCompleted(ByVal arg As Object)
        ' The result is discarded when no GetChartDataCompleted handler is attached.
        If (Not (Me.GetChartDataCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetChartDataCompleted(Me, New GetChartDataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same date range as GetChartData but without a count, so the size of the returned array is
    ''' decided only by the service.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetRealChartData", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetRealChartData(ByVal stDateTime As Date, ByVal endDataTime As Date) As QDMWebChartInformation()
        ' Two-element argument array; adding a parameter here would also require adding it to the
        ' method signature, or the arrays would no longer line up.
        Dim results() As Object = Me.Invoke("GetRealChartData", New Object() {stDateTime, endDataTime})
        Return CType(results(0),QDMWebChartInformation())
    End Function
    
    ''' <summary>
    ''' Forwards with a Nothing userState.
    ''' </summary>
    Public Overloads Sub GetRealChartDataAsync(ByVal stDateTime As Date, ByVal endDataTime As Date)
        Me.GetRealChartDataAsync(stDateTime, endDataTime, Nothing)
    End Sub
    
    ''' <summary>
    ''' Lazily binds the callback, then queues the two-date request.
    ''' </summary>
    Public Overloads Sub GetRealChartDataAsync(ByVal stDateTime As Date, ByVal endDataTime As Date, ByVal userState As Object)
        If (Me.GetRealChartDataOperationCompleted Is Nothing) Then
            Me.GetRealChartDataOperationCompleted = AddressOf Me.OnGetRealChartDataOperationCompleted
        End If
        Me.InvokeAsync("GetRealChartData", New Object() {stDateTime, endDataTime}, Me.GetRealChartDataOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetRealChartDataOperationCompleted(ByVal arg As Object)
        ' The handler fires only when a listener exists; the typed args wrap the raw Results.
        If (Not (Me.GetRealChartDataCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetRealChartDataCompleted(Me, New GetRealChartDataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same three-parameter shape as GetChartData but with its own SOAPAction, so it reaches a
    ''' separate service operation.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetApLogSessionChartData", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetApLogSessionChartData(ByVal stDateTime As Date, ByVal endDataTime As Date, ByVal iTopCount As Integer) As QDMWebChartInformation()
        ' The arguments are packed in declared order: start date, end date, count.
        Dim results() As Object = Me.Invoke("GetApLogSessionChartData", New Object() {stDateTime, endDataTime, iTopCount})
        Return CType(results(0),QDMWebChartInformation())
    End Function
    
    ''' <summary>
    ''' Forwards with a Nothing userState.
    ''' </summary>
    Public Overloads Sub GetApLogSessionChartDataAsync(ByVal stDateTime As Date, ByVal endDataTime As Date, ByVal iTopCount As Integer)
        Me.GetApLogSessionChartDataAsync(stDateTime, endDataTime, iTopCount, Nothing)
    End Sub
    
    ''' <summary>
    ''' The callback field is shared by every async call of this operation, so userState is the only
    ''' way to tell their completions apart.
    ''' </summary>
    Public Overloads Sub GetApLogSessionChartDataAsync(ByVal stDateTime As Date, ByVal endDataTime As Date, ByVal iTopCount As Integer, ByVal userState As Object)
        If (Me.GetApLogSessionChartDataOperationCompleted Is Nothing) Then
            Me.GetApLogSessionChartDataOperationCompleted = AddressOf Me.OnGetApLogSessionChartDataOperationCompleted
        End If
        Me.InvokeAsync("GetApLogSessionChartData", New Object() {stDateTime, endDataTime, iTopCount}, Me.GetApLogSessionChartDataOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetApLogSessionChartDataOperationCompleted(ByVal arg As Object)
        ' The result is discarded when no handler is attached.
        If (Not (Me.GetApLogSessionChartDataCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetApLogSessionChartDataCompleted(Me, New GetApLogSessionChartDataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' inspID is a Long and is sent as xs:long, in a child element named inspID.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetJSNSCountByDataSetID", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetJSNSCountByDataSetID(ByVal inspID As Long) As Integer
        ' Blocks until the count arrives; faults are thrown.
        Dim results() As Object = Me.Invoke("GetJSNSCountByDataSetID", New Object() {inspID})
        ' Converting a Nothing Object to Integer yields 0 in Visual Basic, so a missing result
        ' reads as a count of zero and cannot be told apart from a real zero.
        Return CType(results(0),Integer)
    End Function
    
    ''' <summary>
    ''' Forwards with a Nothing userState.
    ''' </summary>
    Public Overloads Sub GetJSNSCountByDataSetIDAsync(ByVal inspID As Long)
        Me.GetJSNSCountByDataSetIDAsync(inspID, Nothing)
    End Sub
    
    ''' <summary>
    ''' Queues the count request; the result is delivered only through the completion event.
    ''' </summary>
    Public Overloads Sub GetJSNSCountByDataSetIDAsync(ByVal inspID As Long, ByVal userState As Object)
        If (Me.GetJSNSCountByDataSetIDOperationCompleted Is Nothing) Then
            Me.GetJSNSCountByDataSetIDOperationCompleted = AddressOf Me.OnGetJSNSCountByDataSetIDOperationCompleted
        End If
        Me.InvokeAsync("GetJSNSCountByDataSetID", New Object() {inspID}, Me.GetJSNSCountByDataSetIDOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetJSNSCountByDataSetIDOperationCompleted(ByVal arg As Object)
        ' No handler means the count is discarded.
        If (Not (Me.GetJSNSCountByDataSetIDCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetJSNSCountByDataSetIDCompleted(Me, New GetJSNSCountByDataSetIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' strData is sent as element text, and the serializer escapes markup characters in it, so the
    ''' service receives it as text, not as embedded XML nodes.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/QDMImportDataService", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function QDMImportDataService(ByVal lDatasetID As Long, ByVal strJSNName As String, ByVal strData As String) As String
        ' The argument order is dataset id, name, data; swapping the two strings would compile but
        ' send them in the wrong elements.
        Dim results() As Object = Me.Invoke("QDMImportDataService", New Object() {lDatasetID, strJSNName, strData})
        ' Returns whatever string the service sends back, or Nothing if the result element is
        ' absent.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Forwards with a Nothing userState.
    ''' </summary>
    Public Overloads Sub QDMImportDataServiceAsync(ByVal lDatasetID As Long, ByVal strJSNName As String, ByVal strData As String)
        Me.QDMImportDataServiceAsync(lDatasetID, strJSNName, strData, Nothing)
    End Sub
    
    ''' <summary>
    ''' Large strData values are held in the request until it is written in the background.
    ''' </summary>
    Public Overloads Sub QDMImportDataServiceAsync(ByVal lDatasetID As Long, ByVal strJSNName As String, ByVal strData As String, ByVal userState As Object)
        If (Me.QDMImportDataServiceOperationCompleted Is Nothing) Then
            Me.QDMImportDataServiceOperationCompleted = AddressOf Me.OnQDMImportDataServiceOperationCompleted
        End If
        Me.InvokeAsync("QDMImportDataService", New Object() {lDatasetID, strJSNName, strData}, Me.QDMImportDataServiceOperationCompleted, userState)
    End Sub
    
    Private Sub OnQDMImportDataServiceOperationCompleted(ByVal arg As Object)
        ' The result string is discarded when no listener is attached.
        If (Not (Me.QDMImportDataServiceCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent QDMImportDataServiceCompleted(Me, New QDMImportDataServiceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Looks up message text by group, module, key and language; the returned value is a single
    ''' string rather than a message object.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetQDMMessageByIDs", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetQDMMessageByIDs(ByVal iGroupID As Integer, ByVal iModuleID As Integer, ByVal strKey As String, ByVal strLang As String) As String
        ' Four arguments are packed in declared order; strKey and strLang are both strings, so
        ' their order matters.
        Dim results() As Object = Me.Invoke("GetQDMMessageByIDs", New Object() {iGroupID, iModuleID, strKey, strLang})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Forwards with a Nothing userState.
    ''' </summary>
    Public Overloads Sub GetQDMMessageByIDsAsync(ByVal iGroupID As Integer, ByVal iModuleID As Integer, ByVal strKey As String, ByVal strLang As String)
        Me.GetQDMMessageByIDsAsync(iGroupID, iModuleID, strKey, strLang, Nothing)
    End Sub
    
    ''' <summary>
    ''' Binds the callback once, then queues the four-argument lookup.
    ''' </summary>
    Public Overloads Sub GetQDMMessageByIDsAsync(ByVal iGroupID As Integer, ByVal iModuleID As Integer, ByVal strKey As String, ByVal strLang As String, ByVal userState As Object)
        If (Me.GetQDMMessageByIDsOperationCompleted Is Nothing) Then
            Me.GetQDMMessageByIDsOperationCompleted = AddressOf Me.OnGetQDMMessageByIDsOperationCompleted
        End If
        Me.InvokeAsync("GetQDMMessageByIDs", New Object() {iGroupID, iModuleID, strKey, strLang}, Me.GetQDMMessageByIDsOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetQDMMessageByIDsOperationCompleted(ByVal arg As Object)
        ' Skipped when no handler exists.
        If (Not (Me.GetQDMMessageByIDsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetQDMMessageByIDsCompleted(Me, New GetQDMMessageByIDsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same parameters and return type as GetQDMMessageByIDs but a different SOAPAction, so the
    ''' service answers from a different operation.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetMenuMessageByIDs", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetMenuMessageByIDs(ByVal iGroupID As Integer, ByVal iModuleID As Integer, ByVal strKey As String, ByVal strLang As String) As String
        ' Argument order is group, module, key, language.
        Dim results() As Object = Me.Invoke("GetMenuMessageByIDs", New Object() {iGroupID, iModuleID, strKey, strLang})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Forwards with a Nothing userState.
    ''' </summary>
    Public Overloads Sub GetMenuMessageByIDsAsync(ByVal iGroupID As Integer, ByVal iModuleID As Integer, ByVal strKey As String, ByVal strLang As String)
        Me.GetMenuMessageByIDsAsync(iGroupID, iModuleID, strKey, strLang, Nothing)
    End Sub
    
    ''' <summary>
    ''' Queues the menu-text lookup; the callback is bound on first use only.
    ''' </summary>
    Public Overloads Sub GetMenuMessageByIDsAsync(ByVal iGroupID As Integer, ByVal iModuleID As Integer, ByVal strKey As String, ByVal strLang As String, ByVal userState As Object)
        If (Me.GetMenuMessageByIDsOperationCompleted Is Nothing) Then
            Me.GetMenuMessageByIDsOperationCompleted = AddressOf Me.OnGetMenuMessageByIDsOperationCompleted
        End If
        Me.InvokeAsync("GetMenuMessageByIDs", New Object() {iGroupID, iModuleID, strKey, strLang}, Me.GetMenuMessageByIDsOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetMenuMessageByIDsOperationCompleted(ByVal arg As Object)
        ' The result string is dropped when no handler is attached.
        If (Not (Me.GetMenuMessageByIDsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetMenuMessageByIDsCompleted(Me, New GetMenuMessageByIDsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Takes a Long business-unit id and returns a BusUnitInformation built from the service reply.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteBussinesRecordPermanently", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DeleteBussinesRecordPermanently(ByVal buId As Long) As BusUnitInformation
        ' Blocks for the whole delete; a fault arrives as an exception.
        Dim results() As Object = Me.Invoke("DeleteBussinesRecordPermanently", New Object() {buId})
        Return CType(results(0),BusUnitInformation)
    End Function
    
    ''' <summary>
    ''' Forwards with a Nothing userState.
    ''' </summary>
    Public Overloads Sub DeleteBussinesRecordPermanentlyAsync(ByVal buId As Long)
        Me.DeleteBussinesRecordPermanentlyAsync(buId, Nothing)
    End Sub
    
    ''' <summary>
    ''' Queues the permanent delete; its outcome is reported only through the completion event.
    ''' </summary>
    Public Overloads Sub DeleteBussinesRecordPermanentlyAsync(ByVal buId As Long, ByVal userState As Object)
        If (Me.DeleteBussinesRecordPermanentlyOperationCompleted Is Nothing) Then
            Me.DeleteBussinesRecordPermanentlyOperationCompleted = AddressOf Me.OnDeleteBussinesRecordPermanentlyOperationCompleted
        End If
        Me.InvokeAsync("DeleteBussinesRecordPermanently", New Object() {buId}, Me.DeleteBussinesRecordPermanentlyOperationCompleted, userState)
    End Sub
    
    Private Sub OnDeleteBussinesRecordPermanentlyOperationCompleted(ByVal arg As Object)
        ' Without a handler, the result of the background delete is not observed.
        If (Not (Me.DeleteBussinesRecordPermanentlyCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent DeleteBussinesRecordPermanentlyCompleted(Me, New DeleteBussinesRecordPermanentlyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Six parameters are sent as six wrapped child elements named after them; four are strings, so
    ''' argument order is the only thing that keeps subject, message text, sender address and sender
    ''' name apart.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetStationMessageEMail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SetStationMessageEMail(ByVal iStationID As Integer, ByVal iTemplateID As Integer, ByVal strSubject As String, ByVal strStationMessage As String, ByVal senderEmail As String, ByVal senderName As String) As String
        ' The array order must stay identical to the parameter list above.
        Dim results() As Object = Me.Invoke("SetStationMessageEMail", New Object() {iStationID, iTemplateID, strSubject, strStationMessage, senderEmail, senderName})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Forwards all six values plus a Nothing userState.
    ''' </summary>
    Public Overloads Sub SetStationMessageEMailAsync(ByVal iStationID As Integer, ByVal iTemplateID As Integer, ByVal strSubject As String, ByVal strStationMessage As String, ByVal senderEmail As String, ByVal senderName As String)
        Me.SetStationMessageEMailAsync(iStationID, iTemplateID, strSubject, strStationMessage, senderEmail, senderName, Nothing)
    End Sub
    
    ''' <summary>
    ''' Binds the callback on first use, then queues the request with the same six values in the
    ''' same order.
    ''' </summary>
    Public Overloads Sub SetStationMessageEMailAsync(ByVal iStationID As Integer, ByVal iTemplateID As Integer, ByVal strSubject As String, ByVal strStationMessage As String, ByVal senderEmail As String, ByVal senderName As String, ByVal userState As Object)
        If (Me.SetStationMessageEMailOperationCompleted Is Nothing) Then
            Me.SetStationMessageEMailOperationCompleted = AddressOf Me.OnSetStationMessageEMailOperationCompleted
        End If
        Me.InvokeAsync("SetStationMessageEMail", New Object() {iStationID, iTemplateID, strSubject, strStationMessage, senderEmail, senderName}, Me.SetStationMessageEMailOperationCompleted, userState)
    End Sub
    
    Private Sub OnSetStationMessageEMailOperationCompleted(ByVal arg As Object)
        ' The returned string is discarded if no handler is attached.
        If (Not (Me.SetStationMessageEMailCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SetStationMessageEMailCompleted(Me, New SetStationMessageEMailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Sends the user id and password as plain element text inside the SOAP body, so how well they
    ''' are protected in transit depends on the transport scheme of the proxy's Url.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AuthenticatedUserLogin", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function AuthenticatedUserLogin(ByVal userId As String, ByVal password As String) As DCSUserInformation
        ' Blocks until the service replies; a rejected login may arrive either as a fault
        ' exception or as a returned value, depending on the service.
        Dim results() As Object = Me.Invoke("AuthenticatedUserLogin", New Object() {userId, password})
        ' If the reply has no result element, this returns Nothing, so callers must check for
        ' Nothing before reading user details.
        Return CType(results(0),DCSUserInformation)
    End Function
    
End Class
