' Calls a SOAP web service for template lists, dropdown lists, data-source and template record
' writes, and file-name and XSLT lookups, with each remote operation reachable as a blocking call
' and as an event-based call. A blocking call packs its arguments into an object array in
' parameter order, passes it with the operation name to the base class Invoke, and casts element 0
' of the reply to the declared return type. An asynchronous call stores a completion callback in a
' per-operation field on first use, then passes the same array plus caller state to InvokeAsync.
' When the request finishes, the matching handler wraps the base completion data in a typed event
' argument and raises that operation's Completed event. The option lines permit implicit narrowing
' conversions and late binding but still require declared variables.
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
    ''' Runs as the InvokeAsync callback for the data-set-record-by-ID request; the base class hands
    ''' over its completion data typed as Object, so it is cast before any field is read.
    ''' </summary>
    Private Sub OnGetDataSetRecordByIDOperationCompleted(ByVal arg As Object)
        ' The event's delegate, named as the event plus Event, is Nothing when no handler is
        ' attached; in that case no event args are built and the reply is dropped.
        If (Not (Me.GetDataSetRecordByIDCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are copied across unchanged, so a failed or
            ' cancelled request still raises the event and handlers must look at Error and
            ' Cancelled before using the result.
            RaiseEvent GetDataSetRecordByIDCompleted(Me, New GetDataSetRecordByIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetTemplates", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function GetTemplates(ByVal dsID As Long, ByVal Templatepath As String, ByVal Templatefilepath As String, ByVal Templatetype As String, ByVal lUserID As Long, ByVal lContactID As Long) As TemplateInformation()
        ' Invoke blocks until the reply arrives and uses the name string to find this method's
        ' SOAP attribute, so the string must match the method name exactly; the six values are
        ' serialized by position, and a server fault comes back as an exception instead of a
        ' return value.
        Dim results() As Object = Me.Invoke("GetTemplates", New Object() {dsID, Templatepath, Templatefilepath, Templatetype, lUserID, lContactID})
        ' With a wrapped response the return value sits at index 0; the cast turns it into the
        ' template array, and if the reply carries no array the caller gets Nothing rather than an
        ' empty array.
        Return CType(results(0), TemplateInformation())
    End Function

    '''<remarks/>
    Public Overloads Sub GetTemplatesAsync(ByVal dsID As Long, ByVal Templatepath As String, ByVal Templatefilepath As String, ByVal Templatetype As String, ByVal lUserID As Long, ByVal lContactID As Long)
        ' Forwards with Nothing as userState, so completions started through this overload can't
        ' be told apart by their state object.
        Me.GetTemplatesAsync(dsID, Templatepath, Templatefilepath, Templatetype, lUserID, lContactID, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub GetTemplatesAsync(ByVal dsID As Long, ByVal Templatepath As String, ByVal Templatefilepath As String, ByVal Templatetype As String, ByVal lUserID As Long, ByVal lContactID As Long, ByVal userState As Object)
        ' The callback delegate is created on the first async request and kept in the field, so
        ' later GetTemplates requests reuse the same instance.
        If (Me.GetTemplatesOperationCompleted Is Nothing) Then
            Me.GetTemplatesOperationCompleted = AddressOf Me.OnGetTemplatesOperationCompleted
        End If
        ' Returns at once; the outcome arrives later through OnGetTemplatesOperationCompleted,
        ' with userState handed back unchanged in the event args.
        Me.InvokeAsync("GetTemplates", New Object() {dsID, Templatepath, Templatefilepath, Templatetype, lUserID, lContactID}, Me.GetTemplatesOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Only InvokeAsync registers this handler, and it passes InvokeCompletedEventArgs as arg,
    ''' which is what the CType below relies on.
    ''' </summary>
    Private Sub OnGetTemplatesOperationCompleted(ByVal arg As Object)
        ' With no subscriber to GetTemplatesCompleted, the finished request has no further effect.
        If (Not (Me.GetTemplatesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed args carry the raw Results array; the template array returned by the
            ' server is its first element, as in the blocking GetTemplates.
            RaiseEvent GetTemplatesCompleted(Me, New GetTemplatesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetNonGdzTemplates", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function GetNonGdzTemplates(ByVal dsID As Long, ByVal Templatepath As String, ByVal Templatefilepath As String, ByVal Templatetype As String, ByVal lUserID As Long, ByVal lContactID As Long, ByVal iRecordCount As Integer) As TemplateInformation()
        ' Same argument layout as GetTemplates with iRecordCount appended as the seventh element;
        ' adding or reordering parameters means changing this array in step, because values are
        ' matched to parameters by position.
        Dim results() As Object = Me.Invoke("GetNonGdzTemplates", New Object() {dsID, Templatepath, Templatefilepath, Templatetype, lUserID, lContactID, iRecordCount})
        ' Element 0 of the reply holds the template array; nothing here limits or checks its
        ' length against iRecordCount.
        Return CType(results(0), TemplateInformation())
    End Function

    '''<remarks/>
    Public Overloads Sub GetNonGdzTemplatesAsync(ByVal dsID As Long, ByVal Templatepath As String, ByVal Templatefilepath As String, ByVal Templatetype As String, ByVal lUserID As Long, ByVal lContactID As Long, ByVal iRecordCount As Integer)
        ' Passes Nothing as userState; callers needing to match a reply to its request must use
        ' the overload that takes a state object.
        Me.GetNonGdzTemplatesAsync(dsID, Templatepath, Templatefilepath, Templatetype, lUserID, lContactID, iRecordCount, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub GetNonGdzTemplatesAsync(ByVal dsID As Long, ByVal Templatepath As String, ByVal Templatefilepath As String, ByVal Templatetype As String, ByVal lUserID As Long, ByVal lContactID As Long, ByVal iRecordCount As Integer, ByVal userState As Object)
        ' The delegate field starts as Nothing, so the first async call of this operation assigns
        ' it and every later call skips the assignment.
        If (Me.GetNonGdzTemplatesOperationCompleted Is Nothing) Then
            Me.GetNonGdzTemplatesOperationCompleted = AddressOf Me.OnGetNonGdzTemplatesOperationCompleted
        End If
        ' The seven values go out in the same order as the blocking call, and the registered
        ' callback fires once the request finishes, fails or is cancelled.
        Me.InvokeAsync("GetNonGdzTemplates", New Object() {dsID, Templatepath, Templatefilepath, Templatetype, lUserID, lContactID, iRecordCount}, Me.GetNonGdzTemplatesOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Completion handler for GetNonGdzTemplates requests.
    ''' </summary>
    Private Sub OnGetNonGdzTemplatesOperationCompleted(ByVal arg As Object)
        ' Skips building the event args when nothing is subscribed to GetNonGdzTemplatesCompleted.
        If (Not (Me.GetNonGdzTemplatesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error and Cancelled are passed through, so a handler sees the failure instead of it
            ' being thrown on the calling thread.
            RaiseEvent GetNonGdzTemplatesCompleted(Me, New GetNonGdzTemplatesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetNonGdzTemplatesCompleteList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function GetNonGdzTemplatesCompleteList(ByVal dsID As Long, ByVal Templatepath As String, ByVal Templatefilepath As String, ByVal Templatetype As String, ByVal lUserID As Long, ByVal lContactID As Long) As TemplateInformation()
        ' Takes the six GetTemplates parameters but no record count, and calls the separate
        ' GetNonGdzTemplatesCompleteList operation by name.
        Dim results() As Object = Me.Invoke("GetNonGdzTemplatesCompleteList", New Object() {dsID, Templatepath, Templatefilepath, Templatetype, lUserID, lContactID})
        ' The cast expects a template array at index 0, matching the other template-list
        ' operations.
        Return CType(results(0), TemplateInformation())
    End Function

    '''<remarks/>
    Public Overloads Sub GetNonGdzTemplatesCompleteListAsync(ByVal dsID As Long, ByVal Templatepath As String, ByVal Templatefilepath As String, ByVal Templatetype As String, ByVal lUserID As Long, ByVal lContactID As Long)
        ' Delegates to the state-taking overload with userState set to Nothing.
        Me.GetNonGdzTemplatesCompleteListAsync(dsID, Templatepath, Templatefilepath, Templatetype, lUserID, lContactID, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub GetNonGdzTemplatesCompleteListAsync(ByVal dsID As Long, ByVal Templatepath As String, ByVal Templatefilepath As String, ByVal Templatetype As String, ByVal lUserID As Long, ByVal lContactID As Long, ByVal userState As Object)
        ' Creates the completion delegate lazily; a reference to
        ' OnGetNonGdzTemplatesCompleteListOperationCompleted is stored once and reused.
        If (Me.GetNonGdzTemplatesCompleteListOperationCompleted Is Nothing) Then
            Me.GetNonGdzTemplatesCompleteListOperationCompleted = AddressOf Me.OnGetNonGdzTemplatesCompleteListOperationCompleted
        End If
        ' Non-blocking; the completion handler below raises
        ' GetNonGdzTemplatesCompleteListCompleted when the reply is in.
        Me.InvokeAsync("GetNonGdzTemplatesCompleteList", New Object() {dsID, Templatepath, Templatefilepath, Templatetype, lUserID, lContactID}, Me.GetNonGdzTemplatesCompleteListOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Called by the base class when an asynchronous GetNonGdzTemplatesCompleteList request
    ''' completes.
    ''' </summary>
    Private Sub OnGetNonGdzTemplatesCompleteListOperationCompleted(ByVal arg As Object)
        ' Nothing here means no handler is attached, so the result is discarded.
        If (Not (Me.GetNonGdzTemplatesCompleteListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' All four completion values are forwarded, keeping the caller's userState for
            ' correlation.
            RaiseEvent GetNonGdzTemplatesCompleteListCompleted(Me, New GetNonGdzTemplatesCompleteListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetTemplatedropdown", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function GetTemplatedropdown(ByVal dsID As Long) As TemplateInformation()
        ' The single dsID is the only value sent, so the array has exactly one element.
        Dim results() As Object = Me.Invoke("GetTemplatedropdown", New Object() {dsID})
        ' Index 0 of the reply is cast to a template array; a reply without that element produces
        ' Nothing for the caller.
        Return CType(results(0), TemplateInformation())
    End Function

    '''<remarks/>
    Public Overloads Sub GetTemplatedropdownAsync(ByVal dsID As Long)
        ' Forwards with Nothing as userState.
        Me.GetTemplatedropdownAsync(dsID, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub GetTemplatedropdownAsync(ByVal dsID As Long, ByVal userState As Object)
        ' The delegate is built once per proxy instance and kept in the field for later calls.
        If (Me.GetTemplatedropdownOperationCompleted Is Nothing) Then
            Me.GetTemplatedropdownOperationCompleted = AddressOf Me.OnGetTemplatedropdownOperationCompleted
        End If
        ' Starts the request without blocking; the one-element array mirrors the synchronous call.
        Me.InvokeAsync("GetTemplatedropdown", New Object() {dsID}, Me.GetTemplatedropdownOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Completion handler for GetTemplatedropdown; arg is the base class's
    ''' InvokeCompletedEventArgs.
    ''' </summary>
    Private Sub OnGetTemplatedropdownOperationCompleted(ByVal arg As Object)
        ' Nothing when no handler is attached, in which case nothing is raised.
        If (Not (Me.GetTemplatedropdownCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the base results in the typed args that subscribers to
            ' GetTemplatedropdownCompleted receive.
            RaiseEvent GetTemplatedropdownCompleted(Me, New GetTemplatedropdownCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetSupplierdropdown", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function GetSupplierdropdown() As SupplierInformation()
        ' New Object(-1) {} is a zero-element array, since a VB array with upper bound -1 has no
        ' slots; the operation takes no parameters.
        Dim results() As Object = Me.Invoke("GetSupplierdropdown", New Object(-1) {})
        ' The supplier array is taken from index 0 of the reply and cast to SupplierInformation().
        Return CType(results(0), SupplierInformation())
    End Function

    '''<remarks/>
    Public Overloads Sub GetSupplierdropdownAsync()
        ' The parameterless overload passes Nothing as the caller state.
        Me.GetSupplierdropdownAsync(Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub GetSupplierdropdownAsync(ByVal userState As Object)
        ' First async call stores the handler reference; later calls skip this and reuse it.
        If (Me.GetSupplierdropdownOperationCompleted Is Nothing) Then
            Me.GetSupplierdropdownOperationCompleted = AddressOf Me.OnGetSupplierdropdownOperationCompleted
        End If
        ' Sends the same empty argument array as the blocking call.
        Me.InvokeAsync("GetSupplierdropdown", New Object(-1) {}, Me.GetSupplierdropdownOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Handles completion of an asynchronous GetSupplierdropdown request.
    ''' </summary>
    Private Sub OnGetSupplierdropdownOperationCompleted(ByVal arg As Object)
        ' Checks for subscribers before casting, so nothing is built when
        ' GetSupplierdropdownCompleted has no handler.
        If (Not (Me.GetSupplierdropdownCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Passes Results, Error, Cancelled and UserState into the typed event args.
            RaiseEvent GetSupplierdropdownCompleted(Me, New GetSupplierdropdownCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetCustomerdropdown", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function GetCustomerdropdown() As CustomerInformation()
        ' Takes no parameters, so an empty array is sent.
        Dim results() As Object = Me.Invoke("GetCustomerdropdown", New Object(-1) {})
        ' The reply element at index 0 becomes the customer array.
        Return CType(results(0), CustomerInformation())
    End Function

    '''<remarks/>
    Public Overloads Sub GetCustomerdropdownAsync()
        ' Uses Nothing for userState.
        Me.GetCustomerdropdownAsync(Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub GetCustomerdropdownAsync(ByVal userState As Object)
        ' Lazily assigns the callback for GetCustomerdropdown requests.
        If (Me.GetCustomerdropdownOperationCompleted Is Nothing) Then
            Me.GetCustomerdropdownOperationCompleted = AddressOf Me.OnGetCustomerdropdownOperationCompleted
        End If
        ' Non-blocking counterpart of GetCustomerdropdown; the outcome is reported through
        ' GetCustomerdropdownCompleted.
        Me.InvokeAsync("GetCustomerdropdown", New Object(-1) {}, Me.GetCustomerdropdownOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Invoked by the base class when the customer dropdown request ends, whether it succeeded,
    ''' failed or was cancelled.
    ''' </summary>
    Private Sub OnGetCustomerdropdownOperationCompleted(ByVal arg As Object)
        ' No handler attached means the reply is ignored.
        If (Not (Me.GetCustomerdropdownCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed args carry the base Results array with the customer array as its first
            ' element.
            RaiseEvent GetCustomerdropdownCompleted(Me, New GetCustomerdropdownCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetProgramdropdown", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function GetProgramdropdown() As ProgramInformation()
        ' Parameterless call; the empty array tells Invoke there is nothing to serialize.
        Dim results() As Object = Me.Invoke("GetProgramdropdown", New Object(-1) {})
        ' Casts element 0 to ProgramInformation().
        Return CType(results(0), ProgramInformation())
    End Function

    '''<remarks/>
    Public Overloads Sub GetProgramdropdownAsync()
        ' Forwards with Nothing as the state object.
        Me.GetProgramdropdownAsync(Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub GetProgramdropdownAsync(ByVal userState As Object)
        ' The callback field is filled on first use so every later GetProgramdropdown request
        ' shares it.
        If (Me.GetProgramdropdownOperationCompleted Is Nothing) Then
            Me.GetProgramdropdownOperationCompleted = AddressOf Me.OnGetProgramdropdownOperationCompleted
        End If
        ' Starts the request and returns; GetProgramdropdownCompleted reports the result.
        Me.InvokeAsync("GetProgramdropdown", New Object(-1) {}, Me.GetProgramdropdownOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Completion handler for GetProgramdropdown requests.
    ''' </summary>
    Private Sub OnGetProgramdropdownOperationCompleted(ByVal arg As Object)
        ' Raises nothing when no one is subscribed.
        If (Not (Me.GetProgramdropdownCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Forwards Error and Cancelled so handlers can tell failure from success.
            RaiseEvent GetProgramdropdownCompleted(Me, New GetProgramdropdownCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/InsertDatasourceRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function InsertDatasourceRecord(ByVal objDataSourceInformation As DataSourceInformation) As brisaDex.TelvinoWebServices.DataSourceInformation
        ' The record object is serialized into the request, so the server works on a copy; the
        ' object passed in is not changed by this call.
        Dim results() As Object = Me.Invoke("InsertDatasourceRecord", New Object() {objDataSourceInformation})
        ' The returned DataSourceInformation is a new object built from the reply, so any values
        ' the server set appear only in it and not in objDataSourceInformation.
        Return CType(results(0), DataSourceInformation)
    End Function

    '''<remarks/>
    Public Overloads Sub InsertDatasourceRecordAsync(ByVal objDataSourceInformation As DataSourceInformation)
        ' Passes Nothing as userState to the full overload.
        Me.InsertDatasourceRecordAsync(objDataSourceInformation, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub InsertDatasourceRecordAsync(ByVal objDataSourceInformation As DataSourceInformation, ByVal userState As Object)
        ' Assigns the insert callback once and keeps it for later inserts.
        If (Me.InsertDatasourceRecordOperationCompleted Is Nothing) Then
            Me.InsertDatasourceRecordOperationCompleted = AddressOf Me.OnInsertDatasourceRecordOperationCompleted
        End If
        ' The record is serialized when the request is sent, not when the reply arrives.
        Me.InvokeAsync("InsertDatasourceRecord", New Object() {objDataSourceInformation}, Me.InsertDatasourceRecordOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Handles completion of an asynchronous InsertDatasourceRecord request.
    ''' </summary>
    Private Sub OnInsertDatasourceRecordOperationCompleted(ByVal arg As Object)
        ' Skips work when InsertDatasourceRecordCompleted has no subscriber.
        If (Not (Me.InsertDatasourceRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The record returned by the server is carried in the forwarded Results array,
            ' alongside the caller's userState.
            RaiseEvent InsertDatasourceRecordCompleted(Me, New InsertDatasourceRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateDatasourceRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function UpdateDatasourceRecord(ByVal objDataSourceInformation As DataSourceInformation) As DataSourceInformation
        ' Same one-argument shape as the insert call but targets the UpdateDatasourceRecord
        ' operation; the name string decides which remote operation runs.
        Dim results() As Object = Me.Invoke("UpdateDatasourceRecord", New Object() {objDataSourceInformation})
        ' Returns the record as deserialized from the reply, a separate instance from the
        ' argument.
        Return CType(results(0), DataSourceInformation)
    End Function

    '''<remarks/>
    Public Overloads Sub UpdateDatasourceRecordAsync(ByVal objDataSourceInformation As DataSourceInformation)
        ' Uses Nothing as the caller state.
        Me.UpdateDatasourceRecordAsync(objDataSourceInformation, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub UpdateDatasourceRecordAsync(ByVal objDataSourceInformation As DataSourceInformation, ByVal userState As Object)
        ' The update callback is created once and reused for every later update request.
        If (Me.UpdateDatasourceRecordOperationCompleted Is Nothing) Then
            Me.UpdateDatasourceRecordOperationCompleted = AddressOf Me.OnUpdateDatasourceRecordOperationCompleted
        End If
        ' Returns before the server answers; UpdateDatasourceRecordCompleted delivers the outcome.
        Me.InvokeAsync("UpdateDatasourceRecord", New Object() {objDataSourceInformation}, Me.UpdateDatasourceRecordOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Completion handler for UpdateDatasourceRecord requests.
    ''' </summary>
    Private Sub OnUpdateDatasourceRecordOperationCompleted(ByVal arg As Object)
        ' No event is raised when no handler is attached.
        If (Not (Me.UpdateDatasourceRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the base completion data for UpdateDatasourceRecordCompleted subscribers.
            RaiseEvent UpdateDatasourceRecordCompleted(Me, New UpdateDatasourceRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/InsertTemplateRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function InsertTemplateRecord(ByVal objTemplateInformation As TemplateInformation) As TemplateInformation
        ' Sends a single template record; like the data-source calls, the argument is serialized
        ' and not modified here.
        Dim results() As Object = Me.Invoke("InsertTemplateRecord", New Object() {objTemplateInformation})
        ' The server's version of the template comes back at index 0 as a new TemplateInformation
        ' instance.
        Return CType(results(0), TemplateInformation)
    End Function

    '''<remarks/>
    Public Overloads Sub InsertTemplateRecordAsync(ByVal objTemplateInformation As TemplateInformation)
        ' Forwards with Nothing as userState.
        Me.InsertTemplateRecordAsync(objTemplateInformation, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub InsertTemplateRecordAsync(ByVal objTemplateInformation As TemplateInformation, ByVal userState As Object)
        ' Stores the insert-template callback the first time it is needed.
        If (Me.InsertTemplateRecordOperationCompleted Is Nothing) Then
            Me.InsertTemplateRecordOperationCompleted = AddressOf Me.OnInsertTemplateRecordOperationCompleted
        End If
        ' Non-blocking insert; the reply is reported through InsertTemplateRecordCompleted.
        Me.InvokeAsync("InsertTemplateRecord", New Object() {objTemplateInformation}, Me.InsertTemplateRecordOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Runs when an asynchronous InsertTemplateRecord request finishes.
    ''' </summary>
    Private Sub OnInsertTemplateRecordOperationCompleted(ByVal arg As Object)
        ' Without a subscriber the reply is discarded.
        If (Not (Me.InsertTemplateRecordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Copies all four completion values into the typed args.
            RaiseEvent InsertTemplateRecordCompleted(Me, New InsertTemplateRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetCvsFileName", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function GetCvsFileName(ByVal CvsFileid As String, ByVal DirectoryPath As String) As String
        ' Both strings go out unchecked and in the order CvsFileid, DirectoryPath; swapping them
        ' would still compile because both are strings.
        Dim results() As Object = Me.Invoke("GetCvsFileName", New Object() {CvsFileid, DirectoryPath})
        ' The file name string is taken from index 0 of the reply; a reply without it gives
        ' Nothing.
        Return CType(results(0), String)
    End Function

    '''<remarks/>
    Public Overloads Sub GetCvsFileNameAsync(ByVal CvsFileid As String, ByVal DirectoryPath As String)
        ' Passes Nothing as the caller state.
        Me.GetCvsFileNameAsync(CvsFileid, DirectoryPath, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub GetCvsFileNameAsync(ByVal CvsFileid As String, ByVal DirectoryPath As String, ByVal userState As Object)
        ' The GetCvsFileName callback is created once per proxy instance.
        If (Me.GetCvsFileNameOperationCompleted Is Nothing) Then
            Me.GetCvsFileNameOperationCompleted = AddressOf Me.OnGetCvsFileNameOperationCompleted
        End If
        ' Same two-string array as the blocking call, sent without waiting for the reply.
        Me.InvokeAsync("GetCvsFileName", New Object() {CvsFileid, DirectoryPath}, Me.GetCvsFileNameOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Completion handler for GetCvsFileName requests.
    ''' </summary>
    Private Sub OnGetCvsFileNameOperationCompleted(ByVal arg As Object)
        ' Only raises the event when a handler is attached.
        If (Not (Me.GetCvsFileNameCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Forwards the results and status into GetCvsFileNameCompletedEventArgs.
            RaiseEvent GetCvsFileNameCompleted(Me, New GetCvsFileNameCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetPdaFileName", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function GetPdaFileName(ByVal CvsFileid As String, ByVal DirectoryPath As String) As String
        ' Uses the same two-string parameter layout as GetCvsFileName but calls the GetPdaFileName
        ' operation.
        Dim results() As Object = Me.Invoke("GetPdaFileName", New Object() {CvsFileid, DirectoryPath})
        ' Returns the string at index 0 of the reply.
        Return CType(results(0), String)
    End Function

    '''<remarks/>
    Public Overloads Sub GetPdaFileNameAsync(ByVal CvsFileid As String, ByVal DirectoryPath As String)
        ' Uses Nothing for userState.
        Me.GetPdaFileNameAsync(CvsFileid, DirectoryPath, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub GetPdaFileNameAsync(ByVal CvsFileid As String, ByVal DirectoryPath As String, ByVal userState As Object)
        ' Assigns the callback on first use only.
        If (Me.GetPdaFileNameOperationCompleted Is Nothing) Then
            Me.GetPdaFileNameOperationCompleted = AddressOf Me.OnGetPdaFileNameOperationCompleted
        End If
        ' Starts the request and returns; GetPdaFileNameCompleted carries the answer.
        Me.InvokeAsync("GetPdaFileName", New Object() {CvsFileid, DirectoryPath}, Me.GetPdaFileNameOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Handles completion of an asynchronous GetPdaFileName request.
    ''' </summary>
    Private Sub OnGetPdaFileNameOperationCompleted(ByVal arg As Object)
        ' Nothing subscribed means nothing is raised.
        If (Not (Me.GetPdaFileNameCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Passes Results, Error, Cancelled and UserState through unchanged.
            RaiseEvent GetPdaFileNameCompleted(Me, New GetPdaFileNameCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetXmlFileIntegratedXslt", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function GetXmlFileIntegratedXslt(ByVal xsltName As String, ByVal xmlName As String, ByVal directoryPath As String, ByVal outputDirectoryPath As String) As String
        ' Four strings are sent in the order xsltName, xmlName, directoryPath,
        ' outputDirectoryPath; all share one type, so a mix-up in order is not caught at compile
        ' time.
        Dim results() As Object = Me.Invoke("GetXmlFileIntegratedXslt", New Object() {xsltName, xmlName, directoryPath, outputDirectoryPath})
        ' The single string result is cast from index 0 of the reply.
        Return CType(results(0), String)
    End Function

    '''<remarks/>
    Public Overloads Sub GetXmlFileIntegratedXsltAsync(ByVal xsltName As String, ByVal xmlName As String, ByVal directoryPath As String, ByVal outputDirectoryPath As String)
        ' Forwards with Nothing as userState.
        Me.GetXmlFileIntegratedXsltAsync(xsltName, xmlName, directoryPath, outputDirectoryPath, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub GetXmlFileIntegratedXsltAsync(ByVal xsltName As String, ByVal xmlName As String, ByVal directoryPath As String, ByVal outputDirectoryPath As String, ByVal userState As Object)
        ' The callback for this operation is built once and reused.
        If (Me.GetXmlFileIntegratedXsltOperationCompleted Is Nothing) Then
            Me.GetXmlFileIntegratedXsltOperationCompleted = AddressOf Me.OnGetXmlFileIntegratedXsltOperationCompleted
        End If
        ' The four values go in the same order as the blocking call.
        Me.InvokeAsync("GetXmlFileIntegratedXslt", New Object() {xsltName, xmlName, directoryPath, outputDirectoryPath}, Me.GetXmlFileIntegratedXsltOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Completion handler for GetXmlFileIntegratedXslt requests.
    ''' </summary>
    Private Sub OnGetXmlFileIntegratedXsltOperationCompleted(ByVal arg As Object)
        ' Skips the event when no handler is attached.
        If (Not (Me.GetXmlFileIntegratedXsltCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the base completion data for GetXmlFileIntegratedXsltCompleted subscribers.
            RaiseEvent GetXmlFileIntegratedXsltCompleted(Me, New GetXmlFileIntegratedXsltCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetTelvinoFileName", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function GetTelvinoFileName(ByVal CvsFileid As String, ByVal DirectoryPath As String) As String
        ' Same two-string layout as the other file-name lookups, sent to the GetTelvinoFileName
        ' operation.
        Dim results() As Object = Me.Invoke("GetTelvinoFileName", New Object() {CvsFileid, DirectoryPath})
        ' The returned string comes from index 0 of the reply.
        Return CType(results(0), String)
    End Function

    '''<remarks/>
    Public Overloads Sub GetTelvinoFileNameAsync(ByVal CvsFileid As String, ByVal DirectoryPath As String)
        ' Passes Nothing as the caller state.
        Me.GetTelvinoFileNameAsync(CvsFileid, DirectoryPath, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub GetTelvinoFileNameAsync(ByVal CvsFileid As String, ByVal DirectoryPath As String, ByVal userState As Object)
        ' Creates the callback pointing at OnGetTelvinoFileNameOperationCompleted on the first
        ' asynchronous call.
        If (Me.GetTelvinoFileNameOperationCompleted Is Nothing) Then
            Me.GetTelvinoFileNameOperationCompleted = AddressOf Me.OnGetTelvinoFileNameOperationCompleted
        End If
        ' Returns at once; the registered callback receives the outcome together with the given
        ' userState.
        Me.InvokeAsync("GetTelvinoFileName", New Object() {CvsFileid, DirectoryPath}, Me.GetTelvinoFileNameOperationCompleted, userState)
    End Sub

End Class
