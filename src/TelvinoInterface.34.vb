' Calls a remote SOAP service over HTTP, giving each remote operation three entry points: a
' blocking function and two Async overloads that return at once and report back through a
' Completed event. The blocking functions pass the operation name and an array of boxed arguments
' to the inherited Invoke. Invoke serializes the request, waits for the reply and returns its
' values, and element 0 is cast to the declared return type. For each operation, the Async
' overloads share one callback delegate field, created on first use, which InvokeAsync calls when
' the reply arrives. That handler wraps the framework's InvokeCompletedEventArgs in an
' operation-specific args object and raises the event.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class TelvinoInterface
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetTriggerParameterInformationList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetTriggerParameterInformationList() As TriggerParameterInformation()
        ' New Object(-1) {} is a zero-length array because an upper bound of -1 gives no elements,
        ' so the request carries no parameters. The string passed to Invoke must equal this
        ' function's own name, because the inherited Invoke finds the method by that name to read
        ' its SOAP attribute. Renaming one without the other fails at run time. Transport errors
        ' and SOAP faults are thrown from Invoke straight to the caller.
        Dim results() As Object = Me.Invoke("GetTriggerParameterInformationList", New Object(-1) {})
        ' Invoke returns the reply's return value at index 0. If the reply has no list element,
        ' results(0) is Nothing, and CType then returns Nothing instead of an empty array, so
        ' callers should handle both Nothing and a zero-length array.
        Return CType(results(0),TriggerParameterInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetTriggerParameterInformationListAsync()
        ' With Nothing as userState, the completed event has no state to tell this call apart from
        ' other pending calls of the same operation.
        Me.GetTriggerParameterInformationListAsync(Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetTriggerParameterInformationListAsync(ByVal userState As Object)
        ' The callback delegate is built only on the first async call and is then kept on this
        ' proxy instance, so every later call of this operation reuses it.
        If (Me.GetTriggerParameterInformationListOperationCompleted Is Nothing) Then
            Me.GetTriggerParameterInformationListOperationCompleted = AddressOf Me.OnGetTriggerParameterInformationListOperationCompleted
        End If
        ' InvokeAsync returns at once. When the reply or a failure arrives, the callback runs on
        ' the synchronization context that was current at this call, so handlers started from a UI
        ' thread can update controls. userState comes back unchanged in the completed event args.
        Me.InvokeAsync("GetTriggerParameterInformationList", New Object(-1) {}, Me.GetTriggerParameterInformationListOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Turns the framework's completion callback into the typed
    ''' GetTriggerParameterInformationListCompleted event.
    ''' </summary>
    Private Sub OnGetTriggerParameterInformationListOperationCompleted(ByVal arg As Object)
        ' The field with the Event suffix is the delegate VB keeps behind the event. Testing it
        ' avoids the cast and the args allocation when no handler is attached, since RaiseEvent
        ' would do nothing then anyway.
        If (Not (Me.GetTriggerParameterInformationListCompletedEvent) Is Nothing) Then
            ' arg is the InvokeCompletedEventArgs that InvokeAsync hands to its callback; any
            ' other object here would make CType throw InvalidCastException.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' All four values pass through unchanged. Results still holds the raw reply array, and
            ' a fault arrives in Error instead of being thrown here, so a handler must check Error
            ' and Cancelled before using the result.
            RaiseEvent GetTriggerParameterInformationListCompleted(Me, New GetTriggerParameterInformationListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetOutputParameterInformationList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetOutputParameterInformationList(ByVal strFormType As String) As OutputParameterInformation()
        ' strFormType is boxed into a one-element array and sent as given; nothing here checks it
        ' for Nothing or an empty string before the call.
        Dim results() As Object = Me.Invoke("GetOutputParameterInformationList", New Object() {strFormType})
        ' CType is a reference conversion of the deserialized array, so the caller gets the
        ' service's list in reply order, with no filtering on the client side.
        Return CType(results(0),OutputParameterInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetOutputParameterInformationListAsync(ByVal strFormType As String)
        ' Same as the two-argument overload, with no user state.
        Me.GetOutputParameterInformationListAsync(strFormType, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetOutputParameterInformationListAsync(ByVal strFormType As String, ByVal userState As Object)
        ' The field belongs to this proxy instance, so two proxies each build and keep their own
        ' delegate.
        If (Me.GetOutputParameterInformationListOperationCompleted Is Nothing) Then
            Me.GetOutputParameterInformationListOperationCompleted = AddressOf Me.OnGetOutputParameterInformationListOperationCompleted
        End If
        ' This array must list the same values in the same order as the blocking
        ' GetOutputParameterInformationList builds. A change to one call's parameters means
        ' changing both arrays.
        Me.InvokeAsync("GetOutputParameterInformationList", New Object() {strFormType}, Me.GetOutputParameterInformationListOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises GetOutputParameterInformationListCompleted once per finished call, whether the call
    ''' succeeded, failed or was cancelled.
    ''' </summary>
    Private Sub OnGetOutputParameterInformationListOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetOutputParameterInformationListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetOutputParameterInformationListCompleted(Me, New GetOutputParameterInformationListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetAutopublishReport", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SetAutopublishReport(ByVal objSetAutopublishReport As AutopublishReportInformation) As AutopublishReportInformation
        ' The whole AutopublishReportInformation object is serialized into the request as one
        ' wrapped element. The result is a new instance built from the reply, not the object
        ' passed in, so any values the service sets appear only on the returned object.
        Dim results() As Object = Me.Invoke("SetAutopublishReport", New Object() {objSetAutopublishReport})
        ' A reply with no result element yields Nothing rather than an empty object, so callers
        ' should test before reading its members.
        Return CType(results(0),AutopublishReportInformation)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SetAutopublishReportAsync(ByVal objSetAutopublishReport As AutopublishReportInformation)
        ' Starts the call with no user state, so a handler can't match the completion to a
        ' particular request by state.
        Me.SetAutopublishReportAsync(objSetAutopublishReport, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetAutopublishReportAsync(ByVal objSetAutopublishReport As AutopublishReportInformation, ByVal userState As Object)
        ' Delegate creation happens once per proxy instance and is reused for every later
        ' SetAutopublishReportAsync call.
        If (Me.SetAutopublishReportOperationCompleted Is Nothing) Then
            Me.SetAutopublishReportOperationCompleted = AddressOf Me.OnSetAutopublishReportOperationCompleted
        End If
        ' The argument object is serialized when the request is sent, so changing it after this
        ' call returns but before sending finishes can change what goes out.
        Me.InvokeAsync("SetAutopublishReport", New Object() {objSetAutopublishReport}, Me.SetAutopublishReportOperationCompleted, userState)
    End Sub
    
    Private Sub OnSetAutopublishReportOperationCompleted(ByVal arg As Object)
        ' With no SetAutopublishReportCompleted handler, the reply is still received, but nothing
        ' is raised and the result is dropped.
        If (Not (Me.SetAutopublishReportCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SetAutopublishReportCompleted(Me, New SetAutopublishReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateAutopublishReport", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdateAutopublishReport(ByVal objSetAutopublishReport As AutopublishReportInformation) As AutopublishReportInformation
        ' Sends the same argument type as SetAutopublishReport under a different operation name.
        ' On the client side the two calls differ only in that name; what each does with the
        ' object is up to the service.
        Dim results() As Object = Me.Invoke("UpdateAutopublishReport", New Object() {objSetAutopublishReport})
        ' Returns a fresh object deserialized from the reply, or Nothing when the reply has no
        ' result element.
        Return CType(results(0),AutopublishReportInformation)
    End Function
    
    '''<remarks/>
    Public Overloads Sub UpdateAutopublishReportAsync(ByVal objSetAutopublishReport As AutopublishReportInformation)
        Me.UpdateAutopublishReportAsync(objSetAutopublishReport, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UpdateAutopublishReportAsync(ByVal objSetAutopublishReport As AutopublishReportInformation, ByVal userState As Object)
        ' Same lazy, per-instance delegate setup as the other operations.
        If (Me.UpdateAutopublishReportOperationCompleted Is Nothing) Then
            Me.UpdateAutopublishReportOperationCompleted = AddressOf Me.OnUpdateAutopublishReportOperationCompleted
        End If
        ' The operation name string here must match both the blocking function's name and the SOAP
        ' attribute on it.
        Me.InvokeAsync("UpdateAutopublishReport", New Object() {objSetAutopublishReport}, Me.UpdateAutopublishReportOperationCompleted, userState)
    End Sub
    
    Private Sub OnUpdateAutopublishReportOperationCompleted(ByVal arg As Object)
        ' Skips building the event args when nobody subscribes to
        ' UpdateAutopublishReportCompleted.
        If (Not (Me.UpdateAutopublishReportCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent UpdateAutopublishReportCompleted(Me, New UpdateAutopublishReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteAutopublishReportInformation", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DeleteAutopublishReportInformation(ByVal autopublishID As Long) As AutopublishReportInformation
        ' autopublishID is a Long, sent as a 64-bit integer, so identifiers above
        ' Integer.MaxValue, for example 3000000000, go out unchanged.
        Dim results() As Object = Me.Invoke("DeleteAutopublishReportInformation", New Object() {autopublishID})
        ' The return type is AutopublishReportInformation even though the operation removes a
        ' record. Its contents are whatever the service puts in the reply, and may be Nothing.
        Return CType(results(0),AutopublishReportInformation)
    End Function
    
    '''<remarks/>
    Public Overloads Sub DeleteAutopublishReportInformationAsync(ByVal autopublishID As Long)
        ' Forwards with Nothing as userState.
        Me.DeleteAutopublishReportInformationAsync(autopublishID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeleteAutopublishReportInformationAsync(ByVal autopublishID As Long, ByVal userState As Object)
        If (Me.DeleteAutopublishReportInformationOperationCompleted Is Nothing) Then
            Me.DeleteAutopublishReportInformationOperationCompleted = AddressOf Me.OnDeleteAutopublishReportInformationOperationCompleted
        End If
        ' The Long identifier is boxed into the array and unboxed by the serializer when the
        ' request is written.
        Me.InvokeAsync("DeleteAutopublishReportInformation", New Object() {autopublishID}, Me.DeleteAutopublishReportInformationOperationCompleted, userState)
    End Sub
    
    Private Sub OnDeleteAutopublishReportInformationOperationCompleted(ByVal arg As Object)
        ' Runs only when a DeleteAutopublishReportInformationCompleted handler exists. Otherwise
        ' the completed call is dropped silently, including any error it carried.
        If (Not (Me.DeleteAutopublishReportInformationCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent DeleteAutopublishReportInformationCompleted(Me, New DeleteAutopublishReportInformationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ActivateAutopublishReportInformation", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ActivateAutopublishReportInformation(ByVal autopublishID As Long) As AutopublishReportInformation
        ' Same shape as DeleteAutopublishReportInformation: one Long in and one
        ' AutopublishReportInformation out, with only the operation name differing.
        Dim results() As Object = Me.Invoke("ActivateAutopublishReportInformation", New Object() {autopublishID})
        Return CType(results(0),AutopublishReportInformation)
    End Function
    
    '''<remarks/>
    Public Overloads Sub ActivateAutopublishReportInformationAsync(ByVal autopublishID As Long)
        Me.ActivateAutopublishReportInformationAsync(autopublishID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ActivateAutopublishReportInformationAsync(ByVal autopublishID As Long, ByVal userState As Object)
        If (Me.ActivateAutopublishReportInformationOperationCompleted Is Nothing) Then
            Me.ActivateAutopublishReportInformationOperationCompleted = AddressOf Me.OnActivateAutopublishReportInformationOperationCompleted
        End If
        ' The callback field set just above is passed on every call, so all pending activation
        ' calls finish through the same handler.
        Me.InvokeAsync("ActivateAutopublishReportInformation", New Object() {autopublishID}, Me.ActivateAutopublishReportInformationOperationCompleted, userState)
    End Sub
    
    Private Sub OnActivateAutopublishReportInformationOperationCompleted(ByVal arg As Object)
        If (Not (Me.ActivateAutopublishReportInformationCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The handler gets the raw results; the typed result is read through the
            ' operation-specific args class.
            RaiseEvent ActivateAutopublishReportInformationCompleted(Me, New ActivateAutopublishReportInformationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/VerifyLinkRecords", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function VerifyLinkRecords(ByVal recID As Long, ByVal tblCode As Integer) As String
        ' recID and tblCode go out in this order as named elements. Under Option Strict Off,
        ' passing a Long as tblCode compiles with an implicit narrowing that throws
        ' OverflowException only when the value is outside Integer range, for example 3000000000.
        Dim results() As Object = Me.Invoke("VerifyLinkRecords", New Object() {recID, tblCode})
        ' The reply is one string that the client does not parse, so its meaning is set by the
        ' service. A missing element gives Nothing.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub VerifyLinkRecordsAsync(ByVal recID As Long, ByVal tblCode As Integer)
        Me.VerifyLinkRecordsAsync(recID, tblCode, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub VerifyLinkRecordsAsync(ByVal recID As Long, ByVal tblCode As Integer, ByVal userState As Object)
        If (Me.VerifyLinkRecordsOperationCompleted Is Nothing) Then
            Me.VerifyLinkRecordsOperationCompleted = AddressOf Me.OnVerifyLinkRecordsOperationCompleted
        End If
        ' Keeps the same argument order as the blocking VerifyLinkRecords.
        Me.InvokeAsync("VerifyLinkRecords", New Object() {recID, tblCode}, Me.VerifyLinkRecordsOperationCompleted, userState)
    End Sub
    
    Private Sub OnVerifyLinkRecordsOperationCompleted(ByVal arg As Object)
        If (Not (Me.VerifyLinkRecordsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent VerifyLinkRecordsCompleted(Me, New VerifyLinkRecordsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteIndependentRecordsByID", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DeleteIndependentRecordsByID(ByVal recID As Long, ByVal tblCode As Integer) As String
        ' Takes the same two arguments in the same order as VerifyLinkRecords, so a caller could
        ' run that check before this deletion. The two calls are independent, and nothing here
        ' links them.
        Dim results() As Object = Me.Invoke("DeleteIndependentRecordsByID", New Object() {recID, tblCode})
        ' The string result comes back as the service sent it, with no checks on the client side.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub DeleteIndependentRecordsByIDAsync(ByVal recID As Long, ByVal tblCode As Integer)
        Me.DeleteIndependentRecordsByIDAsync(recID, tblCode, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeleteIndependentRecordsByIDAsync(ByVal recID As Long, ByVal tblCode As Integer, ByVal userState As Object)
        If (Me.DeleteIndependentRecordsByIDOperationCompleted Is Nothing) Then
            Me.DeleteIndependentRecordsByIDOperationCompleted = AddressOf Me.OnDeleteIndependentRecordsByIDOperationCompleted
        End If
        ' Shares no state with other operations except the proxy instance itself. Each operation
        ' has its own callback field and event.
        Me.InvokeAsync("DeleteIndependentRecordsByID", New Object() {recID, tblCode}, Me.DeleteIndependentRecordsByIDOperationCompleted, userState)
    End Sub
    
    Private Sub OnDeleteIndependentRecordsByIDOperationCompleted(ByVal arg As Object)
        If (Not (Me.DeleteIndependentRecordsByIDCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent DeleteIndependentRecordsByIDCompleted(Me, New DeleteIndependentRecordsByIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetAutopublishReportList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetAutopublishReportList(ByVal uID As Long, ByVal SearchBy As Integer, ByVal strSearch As String, ByVal IsUpdateStatusReports As Integer, ByVal DataSetID As Long) As AutopublishReportInformation()
        ' Five values go out in this order: uID, SearchBy, strSearch, IsUpdateStatusReports,
        ' DataSetID. IsUpdateStatusReports is an Integer rather than a Boolean, so any whole
        ' number is sent as given; for example 0 goes out as 0 and 2 as 2, and nothing here limits
        ' it to 0 and 1.
        Dim results() As Object = Me.Invoke("GetAutopublishReportList", New Object() {uID, SearchBy, strSearch, IsUpdateStatusReports, DataSetID})
        ' Nothing in results(0) comes back as Nothing, so an empty search may give either Nothing
        ' or a zero-length array, depending on the reply.
        Return CType(results(0),AutopublishReportInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetAutopublishReportListAsync(ByVal uID As Long, ByVal SearchBy As Integer, ByVal strSearch As String, ByVal IsUpdateStatusReports As Integer, ByVal DataSetID As Long)
        ' Passes all five search values through unchanged, with no user state.
        Me.GetAutopublishReportListAsync(uID, SearchBy, strSearch, IsUpdateStatusReports, DataSetID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetAutopublishReportListAsync(ByVal uID As Long, ByVal SearchBy As Integer, ByVal strSearch As String, ByVal IsUpdateStatusReports As Integer, ByVal DataSetID As Long, ByVal userState As Object)
        If (Me.GetAutopublishReportListOperationCompleted Is Nothing) Then
            Me.GetAutopublishReportListOperationCompleted = AddressOf Me.OnGetAutopublishReportListOperationCompleted
        End If
        ' Must mirror the blocking version's array. Adding a parameter means updating both arrays
        ' and both Async overloads.
        Me.InvokeAsync("GetAutopublishReportList", New Object() {uID, SearchBy, strSearch, IsUpdateStatusReports, DataSetID}, Me.GetAutopublishReportListOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetAutopublishReportListOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetAutopublishReportListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The args object wraps the raw results; Error is set instead of thrown when the
            ' search fails.
            RaiseEvent GetAutopublishReportListCompleted(Me, New GetAutopublishReportListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/InvokeAutopublishReport", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function InvokeAutopublishReport(ByVal intDocumentID As Integer) As Boolean
        ' intDocumentID is an Integer here, while most identifiers sent by this class are Long.
        Dim results() As Object = Me.Invoke("InvokeAutopublishReport", New Object() {intDocumentID})
        ' CType of a Nothing Object to Boolean gives False, so a reply with no value reads the
        ' same as a service that returned False.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Overloads Sub InvokeAutopublishReportAsync(ByVal intDocumentID As Integer)
        Me.InvokeAutopublishReportAsync(intDocumentID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub InvokeAutopublishReportAsync(ByVal intDocumentID As Integer, ByVal userState As Object)
        If (Me.InvokeAutopublishReportOperationCompleted Is Nothing) Then
            Me.InvokeAutopublishReportOperationCompleted = AddressOf Me.OnInvokeAutopublishReportOperationCompleted
        End If
        ' Completion carries the Boolean back in the event args rather than as a return value.
        Me.InvokeAsync("InvokeAutopublishReport", New Object() {intDocumentID}, Me.InvokeAutopublishReportOperationCompleted, userState)
    End Sub
    
    Private Sub OnInvokeAutopublishReportOperationCompleted(ByVal arg As Object)
        If (Not (Me.InvokeAutopublishReportCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent InvokeAutopublishReportCompleted(Me, New InvokeAutopublishReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/InsertUserDataSourcePermRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function InsertUserDataSourcePermRecord(ByVal objDSPermInformation As DataSourcePermInformation) As DataSourcePermInformation
        ' The permission object is serialized whole. The returned object comes from the reply and
        ' is a separate instance from the one passed in.
        Dim results() As Object = Me.Invoke("InsertUserDataSourcePermRecord", New Object() {objDSPermInformation})
        Return CType(results(0),DataSourcePermInformation)
    End Function
    
    '''<remarks/>
    Public Overloads Sub InsertUserDataSourcePermRecordAsync(ByVal objDSPermInformation As DataSourcePermInformation)
        Me.InsertUserDataSourcePermRecordAsync(objDSPermInformation, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub InsertUserDataSourcePermRecordAsync(ByVal objDSPermInformation As DataSourcePermInformation, ByVal userState As Object)
        If (Me.InsertUserDataSourcePermRecordOperationCompleted Is Nothing) Then
            Me.InsertUserDataSourcePermRecordOperationCompleted = AddressOf Me.OnInsertUserDataSourcePermRecordOperationCompleted
        End If
        ' Uses the per-instance callback field, so overlapping insert calls all complete through
        ' OnInsertUserDataSourcePermRecordOperationCompleted.
        Me.InvokeAsync("InsertUserDataSourcePermRecord", New Object() {objDSPermInformation}, Me.InsertUserDataSourcePermRecordOperationCompleted, userState)
    End Sub
    
    Private Sub OnInsertUserDataSourcePermRecordOperationCompleted(ByVal arg As Object)
        If (Not (Me.InsertUserDataSourcePermRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent InsertUserDataSourcePermRecordCompleted(Me, New InsertUserDataSourcePermRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateDataSourcePermRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdateDataSourcePermRecord(ByVal DataSourceid As Long, ByVal Userid As Long, ByVal enable As Boolean) As DataSourcePermInformation
        ' Three values go out in the order DataSourceid, Userid, enable. enable is written as an
        ' XML boolean, true or false.
        Dim results() As Object = Me.Invoke("UpdateDataSourcePermRecord", New Object() {DataSourceid, Userid, enable})
        ' Returns whatever permission record the service sends back, or Nothing when the reply has
        ' none.
        Return CType(results(0),DataSourcePermInformation)
    End Function
    
    '''<remarks/>
    Public Overloads Sub UpdateDataSourcePermRecordAsync(ByVal DataSourceid As Long, ByVal Userid As Long, ByVal enable As Boolean)
        Me.UpdateDataSourcePermRecordAsync(DataSourceid, Userid, enable, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UpdateDataSourcePermRecordAsync(ByVal DataSourceid As Long, ByVal Userid As Long, ByVal enable As Boolean, ByVal userState As Object)
        If (Me.UpdateDataSourcePermRecordOperationCompleted Is Nothing) Then
            Me.UpdateDataSourcePermRecordOperationCompleted = AddressOf Me.OnUpdateDataSourcePermRecordOperationCompleted
        End If
        ' Argument order must stay DataSourceid, Userid, enable to match the blocking call.
        Me.InvokeAsync("UpdateDataSourcePermRecord", New Object() {DataSourceid, Userid, enable}, Me.UpdateDataSourcePermRecordOperationCompleted, userState)
    End Sub
    
    Private Sub OnUpdateDataSourcePermRecordOperationCompleted(ByVal arg As Object)
        If (Not (Me.UpdateDataSourcePermRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent UpdateDataSourcePermRecordCompleted(Me, New UpdateDataSourcePermRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SpUpdateDataSourcePermRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SpUpdateDataSourcePermRecord(ByVal UserID As Long, ByVal strDataSourceList As String) As String
        ' strDataSourceList is sent as a single string value. The client neither splits nor
        ' validates it, so its format is whatever the service parses.
        Dim results() As Object = Me.Invoke("SpUpdateDataSourcePermRecord", New Object() {UserID, strDataSourceList})
        ' The result is another plain string, passed back uncast beyond String.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SpUpdateDataSourcePermRecordAsync(ByVal UserID As Long, ByVal strDataSourceList As String)
        Me.SpUpdateDataSourcePermRecordAsync(UserID, strDataSourceList, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SpUpdateDataSourcePermRecordAsync(ByVal UserID As Long, ByVal strDataSourceList As String, ByVal userState As Object)
        If (Me.SpUpdateDataSourcePermRecordOperationCompleted Is Nothing) Then
            Me.SpUpdateDataSourcePermRecordOperationCompleted = AddressOf Me.OnSpUpdateDataSourcePermRecordOperationCompleted
        End If
        ' Keeps UserID first and the list second, matching the blocking version.
        Me.InvokeAsync("SpUpdateDataSourcePermRecord", New Object() {UserID, strDataSourceList}, Me.SpUpdateDataSourcePermRecordOperationCompleted, userState)
    End Sub
    
    Private Sub OnSpUpdateDataSourcePermRecordOperationCompleted(ByVal arg As Object)
        If (Not (Me.SpUpdateDataSourcePermRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SpUpdateDataSourcePermRecordCompleted(Me, New SpUpdateDataSourcePermRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteUserIdsDSPermission", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DeleteUserIdsDSPermission(ByVal Userid As Long) As UserInformation
        ' Sends a single Long user identifier and expects a UserInformation back rather than a
        ' permission record, cast straight from element 0.
        Dim results() As Object = Me.Invoke("DeleteUserIdsDSPermission", New Object() {Userid})
        Return CType(results(0),UserInformation)
    End Function
    
    '''<remarks/>
    Public Overloads Sub DeleteUserIdsDSPermissionAsync(ByVal Userid As Long)
        Me.DeleteUserIdsDSPermissionAsync(Userid, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeleteUserIdsDSPermissionAsync(ByVal Userid As Long, ByVal userState As Object)
        ' Created once and reused, as for every other operation here.
        If (Me.DeleteUserIdsDSPermissionOperationCompleted Is Nothing) Then
            Me.DeleteUserIdsDSPermissionOperationCompleted = AddressOf Me.OnDeleteUserIdsDSPermissionOperationCompleted
        End If
        Me.InvokeAsync("DeleteUserIdsDSPermission", New Object() {Userid}, Me.DeleteUserIdsDSPermissionOperationCompleted, userState)
    End Sub
    
    Private Sub OnDeleteUserIdsDSPermissionOperationCompleted(ByVal arg As Object)
        ' No handler means the result and any error of this call are discarded once the reply
        ' arrives.
        If (Not (Me.DeleteUserIdsDSPermissionCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent DeleteUserIdsDSPermissionCompleted(Me, New DeleteUserIdsDSPermissionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
