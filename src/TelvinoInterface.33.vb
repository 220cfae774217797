' Calls a remote SOAP service on behalf of the client, inheriting the HTTP and SOAP work from
' SoapHttpClientProtocol, for operations on lines, jobs and business units, a user-name check and
' two lookup lists. Each operation has a blocking function that calls Invoke and casts the first
' element of the returned array. Each operation also has an Async overload pair that calls
' InvokeAsync and reports back later through a Completed event. The async path runs in a fixed
' order: the overload without state forwards Nothing as userState, the two-argument overload
' lazily creates and caches one completion delegate per operation, and that delegate's handler
' wraps the InvokeCompletedEventArgs in an operation-specific args object and raises the event.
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
    ''' Starts GetLineList without blocking: iUserGroup is boxed into a one-element argument array.
    ''' userState comes back unchanged in the completion event, so a caller with several calls in
    ''' flight can tell them apart.
    ''' </summary>
    Public Overloads Sub GetLineListAsync(ByVal iUserGroup As Integer, ByVal userState As Object)
        ' The delegate is built only on the first async call and reused afterwards, so every
        ' GetLineList async call on this instance ends in the same handler.
        If (Me.GetLineListOperationCompleted Is Nothing) Then
            Me.GetLineListOperationCompleted = AddressOf Me.OnGetLineListOperationCompleted
        End If
        ' InvokeAsync returns at once, so the result or any fault arrives later through the
        ' delegate, not as a return value or an exception thrown here. The string must equal this
        ' class's method name, because the base class finds the operation's SOAP metadata by that
        ' name.
        Me.InvokeAsync("GetLineList", New Object() {iUserGroup}, Me.GetLineListOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' This callback is handed to InvokeAsync, and arg carries the raw results array, the error,
    ''' the cancelled flag and the userState given when the call started.
    ''' </summary>
    Private Sub OnGetLineListOperationCompleted(ByVal arg As Object)
        ' GetLineListCompletedEvent is the delegate field that Visual Basic keeps behind the
        ' GetLineListCompleted event. It is Nothing while no handler is attached, and then the
        ' outcome of the call, error included, is dropped without any notice.
        If (Not (Me.GetLineListCompletedEvent) Is Nothing) Then
            ' The cast has no TypeOf test before it, and it relies on the base class passing an
            ' InvokeCompletedEventArgs as the callback argument.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The sender is this proxy, so one handler can serve several proxy instances and still
            ' tell which one finished.
            RaiseEvent GetLineListCompleted(Me, New GetLineListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The binding is document/literal and wrapped: the request body is one element named after the
    ''' operation, with a child per parameter. Renaming objInformation therefore changes the XML the
    ''' service receives. The first string is sent as the SOAPAction header.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/InsertLineInfo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function InsertLineInfo(ByVal objInformation As LineInformation) As LineInformation
        ' Invoke blocks until the response arrives. It throws SoapException for a SOAP fault and
        ' WebException for transport failures, so callers of this synchronous form must handle
        ' both.
        Dim results() As Object = Me.Invoke("InsertLineInfo", New Object() {objInformation})
        ' results(0) holds the deserialized return value. If it is Nothing, CType returns Nothing
        ' instead of failing, so callers must test for it.
        Return CType(results(0),LineInformation)
    End Function
    
    ''' <summary>
    ''' This convenience overload forwards Nothing as userState, and completion is still reported
    ''' only through InsertLineInfoCompleted.
    ''' </summary>
    Public Overloads Sub InsertLineInfoAsync(ByVal objInformation As LineInformation)
        Me.InsertLineInfoAsync(objInformation, Nothing)
    End Sub
    
    ''' <summary>
    ''' userState is also the key that the inherited CancelAsync takes to cancel this pending call,
    ''' so pass a distinct object if cancellation is needed.
    ''' </summary>
    Public Overloads Sub InsertLineInfoAsync(ByVal objInformation As LineInformation, ByVal userState As Object)
        If (Me.InsertLineInfoOperationCompleted Is Nothing) Then
            Me.InsertLineInfoOperationCompleted = AddressOf Me.OnInsertLineInfoOperationCompleted
        End If
        ' The single LineInformation is serialized as the only child of the wrapped request
        ' element.
        Me.InvokeAsync("InsertLineInfo", New Object() {objInformation}, Me.InsertLineInfoOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' This works like the GetLineList handler, but the args type is the one matching
    ''' InsertLineInfo, so handlers of the two events are not interchangeable.
    ''' </summary>
    Private Sub OnInsertLineInfoOperationCompleted(ByVal arg As Object)
        ' With no subscriber the result is never surfaced, so attach the handler before calling
        ' InsertLineInfoAsync.
        If (Not (Me.InsertLineInfoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent InsertLineInfoCompleted(Me, New InsertLineInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' This takes and returns a LineInformation, the same as InsertLineInfo.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateLineInfo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdateLineInfo(ByVal objInformation As LineInformation) As LineInformation
        ' The object returned is a fresh deserialized instance, not objInformation itself, so
        ' callers must use the return value to see any values the service filled in or changed.
        Dim results() As Object = Me.Invoke("UpdateLineInfo", New Object() {objInformation})
        Return CType(results(0),LineInformation)
    End Function
    
    ''' <summary>
    ''' This forwards to the userState overload with Nothing.
    ''' </summary>
    Public Overloads Sub UpdateLineInfoAsync(ByVal objInformation As LineInformation)
        Me.UpdateLineInfoAsync(objInformation, Nothing)
    End Sub
    
    ''' <summary>
    ''' The update gets its own cached delegate and its own event, separate from the insert, so
    ''' their completions never mix.
    ''' </summary>
    Public Overloads Sub UpdateLineInfoAsync(ByVal objInformation As LineInformation, ByVal userState As Object)
        If (Me.UpdateLineInfoOperationCompleted Is Nothing) Then
            Me.UpdateLineInfoOperationCompleted = AddressOf Me.OnUpdateLineInfoOperationCompleted
        End If
        Me.InvokeAsync("UpdateLineInfo", New Object() {objInformation}, Me.UpdateLineInfoOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' This wraps the base-class completion data in UpdateLineInfoCompletedEventArgs.
    ''' </summary>
    Private Sub OnUpdateLineInfoOperationCompleted(ByVal arg As Object)
        If (Not (Me.UpdateLineInfoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent UpdateLineInfoCompleted(Me, New UpdateLineInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Only the Long id is sent, and the service replies with a LineInformation rather than a
    ''' success flag.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteLineRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DeleteLineRecord(ByVal LineId As Long) As LineInformation
        ' LineId is boxed to Object in the argument array and serialized as an XML long, so ids
        ' over the Integer range pass intact.
        Dim results() As Object = Me.Invoke("DeleteLineRecord", New Object() {LineId})
        ' A Nothing reply is passed through unchanged by CType, so callers cannot assume a record
        ' object comes back.
        Return CType(results(0),LineInformation)
    End Function
    
    ''' <summary>
    ''' This forwards Nothing as userState.
    ''' </summary>
    Public Overloads Sub DeleteLineRecordAsync(ByVal LineId As Long)
        Me.DeleteLineRecordAsync(LineId, Nothing)
    End Sub
    
    ''' <summary>
    ''' This follows the same lazy-delegate and InvokeAsync sequence as the other async starters,
    ''' keyed to DeleteLineRecord.
    ''' </summary>
    Public Overloads Sub DeleteLineRecordAsync(ByVal LineId As Long, ByVal userState As Object)
        If (Me.DeleteLineRecordOperationCompleted Is Nothing) Then
            Me.DeleteLineRecordOperationCompleted = AddressOf Me.OnDeleteLineRecordOperationCompleted
        End If
        Me.InvokeAsync("DeleteLineRecord", New Object() {LineId}, Me.DeleteLineRecordOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises DeleteLineRecordCompleted only when a handler is attached at the moment the call
    ''' finishes.
    ''' </summary>
    Private Sub OnDeleteLineRecordOperationCompleted(ByVal arg As Object)
        If (Not (Me.DeleteLineRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent DeleteLineRecordCompleted(Me, New DeleteLineRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' This has the same shape as DeleteLineRecord, with a Long id in and a LineInformation out,
    ''' but it goes to a different operation and SOAPAction.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ActivateLineRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ActivateLineRecord(ByVal LineId As Long) As LineInformation
        ' The operation name string and the method name must change together, or the base class
        ' cannot find the matching metadata.
        Dim results() As Object = Me.Invoke("ActivateLineRecord", New Object() {LineId})
        Return CType(results(0),LineInformation)
    End Function
    
    Public Overloads Sub ActivateLineRecordAsync(ByVal LineId As Long)
        Me.ActivateLineRecordAsync(LineId, Nothing)
    End Sub
    
    ''' <summary>
    ''' The cached delegate field is reused by later ActivateLineRecord async calls on this
    ''' instance.
    ''' </summary>
    Public Overloads Sub ActivateLineRecordAsync(ByVal LineId As Long, ByVal userState As Object)
        If (Me.ActivateLineRecordOperationCompleted Is Nothing) Then
            Me.ActivateLineRecordOperationCompleted = AddressOf Me.OnActivateLineRecordOperationCompleted
        End If
        Me.InvokeAsync("ActivateLineRecord", New Object() {LineId}, Me.ActivateLineRecordOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Activation results reach the caller only through ActivateLineRecordCompleted.
    ''' </summary>
    Private Sub OnActivateLineRecordOperationCompleted(ByVal arg As Object)
        If (Not (Me.ActivateLineRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ActivateLineRecordCompleted(Me, New ActivateLineRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Returns an array. An Integer group id selects the jobs, mirroring the line list's Integer
    ''' parameter.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetJobList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetJobList(ByVal userGroupId As Integer) As JobInformation()
        ' The Integer is boxed into the argument array, and the array reply is deserialized in
        ' full before Invoke returns.
        Dim results() As Object = Me.Invoke("GetJobList", New Object() {userGroupId})
        ' CType only converts the Object reference to JobInformation(), with no element copy. If
        ' results(0) is Nothing, callers get Nothing rather than an empty array.
        Return CType(results(0),JobInformation())
    End Function
    
    ''' <summary>
    ''' This forwards Nothing as userState.
    ''' </summary>
    Public Overloads Sub GetJobListAsync(ByVal userGroupId As Integer)
        Me.GetJobListAsync(userGroupId, Nothing)
    End Sub
    
    ''' <summary>
    ''' The job list shares no delegate or event with the line list, even though both take a group
    ''' id.
    ''' </summary>
    Public Overloads Sub GetJobListAsync(ByVal userGroupId As Integer, ByVal userState As Object)
        If (Me.GetJobListOperationCompleted Is Nothing) Then
            Me.GetJobListOperationCompleted = AddressOf Me.OnGetJobListOperationCompleted
        End If
        Me.InvokeAsync("GetJobList", New Object() {userGroupId}, Me.GetJobListOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' The GetJobListCompletedEventArgs built here carries the raw results array, not a typed
    ''' array, until its own members read it.
    ''' </summary>
    Private Sub OnGetJobListOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetJobListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetJobListCompleted(Me, New GetJobListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' This inserts a JobInformation and gets one back, following the same wrapped request layout
    ''' as the line insert.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/InsertJobInfo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function InsertJobInfo(ByVal objInformation As JobInformation) As JobInformation
        ' The one-element array holds the caller's object reference, which is then serialized, and
        ' the reply arrives as a separate object.
        Dim results() As Object = Me.Invoke("InsertJobInfo", New Object() {objInformation})
        Return CType(results(0),JobInformation)
    End Function
    
    Public Overloads Sub InsertJobInfoAsync(ByVal objInformation As JobInformation)
        Me.InsertJobInfoAsync(objInformation, Nothing)
    End Sub
    
    ''' <summary>
    ''' This starts the job insert asynchronously, and the reply is delivered through
    ''' InsertJobInfoCompleted.
    ''' </summary>
    Public Overloads Sub InsertJobInfoAsync(ByVal objInformation As JobInformation, ByVal userState As Object)
        If (Me.InsertJobInfoOperationCompleted Is Nothing) Then
            Me.InsertJobInfoOperationCompleted = AddressOf Me.OnInsertJobInfoOperationCompleted
        End If
        Me.InvokeAsync("InsertJobInfo", New Object() {objInformation}, Me.InsertJobInfoOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Without a subscriber the inserted job returned by the service is not seen by anyone.
    ''' </summary>
    Private Sub OnInsertJobInfoOperationCompleted(ByVal arg As Object)
        If (Not (Me.InsertJobInfoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent InsertJobInfoCompleted(Me, New InsertJobInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' This updates a job, and the returned JobInformation reflects the service's reply, not the
    ''' argument.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateJobInfo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdateJobInfo(ByVal objInformation As JobInformation) As JobInformation
        ' This blocks the calling thread for the whole round trip, so UI code should prefer
        ' UpdateJobInfoAsync.
        Dim results() As Object = Me.Invoke("UpdateJobInfo", New Object() {objInformation})
        Return CType(results(0),JobInformation)
    End Function
    
    Public Overloads Sub UpdateJobInfoAsync(ByVal objInformation As JobInformation)
        Me.UpdateJobInfoAsync(objInformation, Nothing)
    End Sub
    
    ''' <summary>
    ''' This caches the update delegate on first use and then calls InvokeAsync with the job and
    ''' userState.
    ''' </summary>
    Public Overloads Sub UpdateJobInfoAsync(ByVal objInformation As JobInformation, ByVal userState As Object)
        If (Me.UpdateJobInfoOperationCompleted Is Nothing) Then
            Me.UpdateJobInfoOperationCompleted = AddressOf Me.OnUpdateJobInfoOperationCompleted
        End If
        Me.InvokeAsync("UpdateJobInfo", New Object() {objInformation}, Me.UpdateJobInfoOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises UpdateJobInfoCompleted with the results, error, cancelled flag and userState.
    ''' </summary>
    Private Sub OnUpdateJobInfoOperationCompleted(ByVal arg As Object)
        If (Not (Me.UpdateJobInfoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent UpdateJobInfoCompleted(Me, New UpdateJobInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' This deletes a job by its Long id, and the reply is a JobInformation.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteJobRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DeleteJobRecord(ByVal JobId As Long) As JobInformation
        ' JobId is boxed into the argument array and serialized as an XML long.
        Dim results() As Object = Me.Invoke("DeleteJobRecord", New Object() {JobId})
        Return CType(results(0),JobInformation)
    End Function
    
    Public Overloads Sub DeleteJobRecordAsync(ByVal JobId As Long)
        Me.DeleteJobRecordAsync(JobId, Nothing)
    End Sub
    
    ''' <summary>
    ''' The delete job call has its own delegate and event, distinct from the delete line ones.
    ''' </summary>
    Public Overloads Sub DeleteJobRecordAsync(ByVal JobId As Long, ByVal userState As Object)
        If (Me.DeleteJobRecordOperationCompleted Is Nothing) Then
            Me.DeleteJobRecordOperationCompleted = AddressOf Me.OnDeleteJobRecordOperationCompleted
        End If
        Me.InvokeAsync("DeleteJobRecord", New Object() {JobId}, Me.DeleteJobRecordOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' The outcome is reported only if DeleteJobRecordCompleted has a handler attached.
    ''' </summary>
    Private Sub OnDeleteJobRecordOperationCompleted(ByVal arg As Object)
        If (Not (Me.DeleteJobRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent DeleteJobRecordCompleted(Me, New DeleteJobRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' This activates a job by id, following the same request and response shape as the delete job
    ''' operation.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ActivateJobRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ActivateJobRecord(ByVal JobId As Long) As JobInformation
        ' The operation name string must match ActivateJobRecord exactly.
        Dim results() As Object = Me.Invoke("ActivateJobRecord", New Object() {JobId})
        Return CType(results(0),JobInformation)
    End Function
    
    Public Overloads Sub ActivateJobRecordAsync(ByVal JobId As Long)
        Me.ActivateJobRecordAsync(JobId, Nothing)
    End Sub
    
    ''' <summary>
    ''' This creates the completion delegate only once per instance, then starts the call.
    ''' </summary>
    Public Overloads Sub ActivateJobRecordAsync(ByVal JobId As Long, ByVal userState As Object)
        If (Me.ActivateJobRecordOperationCompleted Is Nothing) Then
            Me.ActivateJobRecordOperationCompleted = AddressOf Me.OnActivateJobRecordOperationCompleted
        End If
        Me.InvokeAsync("ActivateJobRecord", New Object() {JobId}, Me.ActivateJobRecordOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' This wraps the completion in ActivateJobRecordCompletedEventArgs for subscribers.
    ''' </summary>
    Private Sub OnActivateJobRecordOperationCompleted(ByVal arg As Object)
        If (Not (Me.ActivateJobRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ActivateJobRecordCompleted(Me, New ActivateJobRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' This sends a BusUnitInformation and receives one back. The operation name, SOAPAction and
    ''' element names must match the service character for character, spelling included.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/InsertBussinesInfo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function InsertBussinesInfo(ByVal objBusUnitInformation As BusUnitInformation) As BusUnitInformation
        ' The parameter name objBusUnitInformation becomes the child element name inside the
        ' wrapped request.
        Dim results() As Object = Me.Invoke("InsertBussinesInfo", New Object() {objBusUnitInformation})
        Return CType(results(0),BusUnitInformation)
    End Function
    
    Public Overloads Sub InsertBussinesInfoAsync(ByVal objBusUnitInformation As BusUnitInformation)
        Me.InsertBussinesInfoAsync(objBusUnitInformation, Nothing)
    End Sub
    
    ''' <summary>
    ''' This starts the business insert without blocking, and the result comes through
    ''' InsertBussinesInfoCompleted.
    ''' </summary>
    Public Overloads Sub InsertBussinesInfoAsync(ByVal objBusUnitInformation As BusUnitInformation, ByVal userState As Object)
        If (Me.InsertBussinesInfoOperationCompleted Is Nothing) Then
            Me.InsertBussinesInfoOperationCompleted = AddressOf Me.OnInsertBussinesInfoOperationCompleted
        End If
        Me.InvokeAsync("InsertBussinesInfo", New Object() {objBusUnitInformation}, Me.InsertBussinesInfoOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Nothing is raised when no handler is attached.
    ''' </summary>
    Private Sub OnInsertBussinesInfoOperationCompleted(ByVal arg As Object)
        If (Not (Me.InsertBussinesInfoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent InsertBussinesInfoCompleted(Me, New InsertBussinesInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' This updates a business unit, and the returned BusUnitInformation is a new deserialized
    ''' object.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateBussinesInfo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdateBussinesInfo(ByVal objBusUnitInformation As BusUnitInformation) As BusUnitInformation
        ' This blocks until the service replies or a fault is thrown.
        Dim results() As Object = Me.Invoke("UpdateBussinesInfo", New Object() {objBusUnitInformation})
        Return CType(results(0),BusUnitInformation)
    End Function
    
    Public Overloads Sub UpdateBussinesInfoAsync(ByVal objBusUnitInformation As BusUnitInformation)
        Me.UpdateBussinesInfoAsync(objBusUnitInformation, Nothing)
    End Sub
    
    ''' <summary>
    ''' This caches UpdateBussinesInfoOperationCompleted on first use and reuses it on later calls.
    ''' </summary>
    Public Overloads Sub UpdateBussinesInfoAsync(ByVal objBusUnitInformation As BusUnitInformation, ByVal userState As Object)
        If (Me.UpdateBussinesInfoOperationCompleted Is Nothing) Then
            Me.UpdateBussinesInfoOperationCompleted = AddressOf Me.OnUpdateBussinesInfoOperationCompleted
        End If
        Me.InvokeAsync("UpdateBussinesInfo", New Object() {objBusUnitInformation}, Me.UpdateBussinesInfoOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Subscribers receive UpdateBussinesInfoCompletedEventArgs built from the base-class
    ''' completion data.
    ''' </summary>
    Private Sub OnUpdateBussinesInfoOperationCompleted(ByVal arg As Object)
        If (Not (Me.UpdateBussinesInfoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent UpdateBussinesInfoCompleted(Me, New UpdateBussinesInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' This deletes a business unit by its Long id, and the reply is a BusUnitInformation.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteBussinesRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DeleteBussinesRecord(ByVal BussinesId As Long) As BusUnitInformation
        ' BussinesId is boxed and serialized as an XML long inside the wrapped request.
        Dim results() As Object = Me.Invoke("DeleteBussinesRecord", New Object() {BussinesId})
        Return CType(results(0),BusUnitInformation)
    End Function
    
    Public Overloads Sub DeleteBussinesRecordAsync(ByVal BussinesId As Long)
        Me.DeleteBussinesRecordAsync(BussinesId, Nothing)
    End Sub
    
    ''' <summary>
    ''' This follows the same lazy delegate, then InvokeAsync, sequence as every other async starter
    ''' here.
    ''' </summary>
    Public Overloads Sub DeleteBussinesRecordAsync(ByVal BussinesId As Long, ByVal userState As Object)
        If (Me.DeleteBussinesRecordOperationCompleted Is Nothing) Then
            Me.DeleteBussinesRecordOperationCompleted = AddressOf Me.OnDeleteBussinesRecordOperationCompleted
        End If
        Me.InvokeAsync("DeleteBussinesRecord", New Object() {BussinesId}, Me.DeleteBussinesRecordOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' The outcome is raised only when DeleteBussinesRecordCompleted has a handler.
    ''' </summary>
    Private Sub OnDeleteBussinesRecordOperationCompleted(ByVal arg As Object)
        If (Not (Me.DeleteBussinesRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent DeleteBussinesRecordCompleted(Me, New DeleteBussinesRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' This sends a user name string and returns whatever string the service sends back, and this
    ''' code gives that string no meaning.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetCurrentUserWindowsLoginValidation", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetCurrentUserWindowsLoginValidation(ByVal userName As String) As String
        ' userName is placed in the argument array as given, even when it is Nothing or empty.
        Dim results() As Object = Me.Invoke("GetCurrentUserWindowsLoginValidation", New Object() {userName})
        ' CType of a Nothing result to String gives Nothing, so callers should not assume a
        ' non-empty reply.
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub GetCurrentUserWindowsLoginValidationAsync(ByVal userName As String)
        Me.GetCurrentUserWindowsLoginValidationAsync(userName, Nothing)
    End Sub
    
    ''' <summary>
    ''' This starts the user-name check asynchronously, and the string result arrives in
    ''' GetCurrentUserWindowsLoginValidationCompleted.
    ''' </summary>
    Public Overloads Sub GetCurrentUserWindowsLoginValidationAsync(ByVal userName As String, ByVal userState As Object)
        If (Me.GetCurrentUserWindowsLoginValidationOperationCompleted Is Nothing) Then
            Me.GetCurrentUserWindowsLoginValidationOperationCompleted = AddressOf Me.OnGetCurrentUserWindowsLoginValidationOperationCompleted
        End If
        Me.InvokeAsync("GetCurrentUserWindowsLoginValidation", New Object() {userName}, Me.GetCurrentUserWindowsLoginValidationOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' This builds the operation-specific args only when a handler exists.
    ''' </summary>
    Private Sub OnGetCurrentUserWindowsLoginValidationOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetCurrentUserWindowsLoginValidationCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetCurrentUserWindowsLoginValidationCompleted(Me, New GetCurrentUserWindowsLoginValidationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' This takes no parameters and returns an array of DatasetFilterQueryInformation.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDatasetFilterQueryInformationList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetDatasetFilterQueryInformationList() As DatasetFilterQueryInformation()
        ' In Visual Basic, New Object(-1) {} declares an upper bound of -1, so the array has
        ' length 0. That matches an operation with no parameters, and the request body is just the
        ' empty wrapper element.
        Dim results() As Object = Me.Invoke("GetDatasetFilterQueryInformationList", New Object(-1) {})
        ' If the service sends no list element, results(0) is Nothing and so is the returned
        ' array.
        Return CType(results(0),DatasetFilterQueryInformation())
    End Function
    
    ''' <summary>
    ''' This forwards Nothing as userState to the single-argument overload.
    ''' </summary>
    Public Overloads Sub GetDatasetFilterQueryInformationListAsync()
        Me.GetDatasetFilterQueryInformationListAsync(Nothing)
    End Sub
    
    ''' <summary>
    ''' Here userState is the only argument, because the operation itself takes no input.
    ''' </summary>
    Public Overloads Sub GetDatasetFilterQueryInformationListAsync(ByVal userState As Object)
        If (Me.GetDatasetFilterQueryInformationListOperationCompleted Is Nothing) Then
            Me.GetDatasetFilterQueryInformationListOperationCompleted = AddressOf Me.OnGetDatasetFilterQueryInformationListOperationCompleted
        End If
        ' The empty argument array is passed again, since the async path needs the same parameter
        ' count as the synchronous one.
        Me.InvokeAsync("GetDatasetFilterQueryInformationList", New Object(-1) {}, Me.GetDatasetFilterQueryInformationListOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' This wraps the completion data for GetDatasetFilterQueryInformationListCompleted
    ''' subscribers.
    ''' </summary>
    Private Sub OnGetDatasetFilterQueryInformationListOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetDatasetFilterQueryInformationListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetDatasetFilterQueryInformationListCompleted(Me, New GetDatasetFilterQueryInformationListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' This fetches the report-type list with no parameters, in the same way as the dataset filter
    ''' list.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetTypeOfReportInformationList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetTypeOfReportInformationList() As TypeOfReportInformation()
        ' A zero-length argument array is sent, because Object(-1) has upper bound -1 and so no
        ' elements.
        Dim results() As Object = Me.Invoke("GetTypeOfReportInformationList", New Object(-1) {})
        ' The reply is cast to a TypeOfReportInformation array, and a Nothing reply stays Nothing.
        Return CType(results(0),TypeOfReportInformation())
    End Function
    
    Public Overloads Sub GetTypeOfReportInformationListAsync()
        Me.GetTypeOfReportInformationListAsync(Nothing)
    End Sub
    
    ''' <summary>
    ''' This caches the delegate and starts the parameterless call, with the caller's userState
    ''' passed through to the event.
    ''' </summary>
    Public Overloads Sub GetTypeOfReportInformationListAsync(ByVal userState As Object)
        If (Me.GetTypeOfReportInformationListOperationCompleted Is Nothing) Then
            Me.GetTypeOfReportInformationListOperationCompleted = AddressOf Me.OnGetTypeOfReportInformationListOperationCompleted
        End If
        Me.InvokeAsync("GetTypeOfReportInformationList", New Object(-1) {}, Me.GetTypeOfReportInformationListOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' This is the last completion handler, and it raises GetTypeOfReportInformationListCompleted
    ''' only when a handler is attached.
    ''' </summary>
    Private Sub OnGetTypeOfReportInformationListOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetTypeOfReportInformationListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are passed through unchanged into the new
            ' args object.
            RaiseEvent GetTypeOfReportInformationListCompleted(Me, New GetTypeOfReportInformationListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
