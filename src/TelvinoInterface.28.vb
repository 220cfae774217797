' Exposes each operation of a SOAP web service as a blocking function plus a pair of event-based
' asynchronous overloads, built on the inherited SoapHttpClientProtocol. A blocking call packs its
' arguments, in parameter order, into an object array for Invoke, which serializes them into a
' wrapped literal document request and returns the decoded response parts; element zero is always
' the return value. An asynchronous call first creates and caches a per-operation completion
' delegate, then starts InvokeAsync. When the request ends, the private completion handler wraps
' the library's InvokeCompletedEventArgs into an operation-specific args object and raises the
' matching Completed event. Subscribe to that event before the call finishes, or the outcome is
' dropped, errors included.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Partial Public Class TelvinoInterface
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

    ''' <summary>
    ''' Passes Nothing as the user state, so the completed event carries no token that ties it to
    ''' this particular call.
    ''' </summary>
    Public Overloads Sub AuthenticatedUserLoginAsync(ByVal userId As String, ByVal password As String)
        Me.AuthenticatedUserLoginAsync(userId, password, Nothing)
    End Sub

    Public Overloads Sub AuthenticatedUserLoginAsync(ByVal userId As String, ByVal password As String, ByVal userState As Object)
        ' The delegate is built on the first call only and then reused by every later call of this
        ' operation on the same proxy instance. There is no locking, so two threads racing here
        ' can only build two equivalent delegates.
        If (Me.AuthenticatedUserLoginOperationCompleted Is Nothing) Then
            Me.AuthenticatedUserLoginOperationCompleted = AddressOf Me.OnAuthenticatedUserLoginOperationCompleted
        End If
        ' InvokeAsync finds the proxy method by this exact name to read its SOAP attributes, so
        ' the string must match a method on this class. The array must follow that method's
        ' parameter order. userState reaches the completed event unchanged, and the library
        ' refuses to start a second call while another pending call uses the same non-null state
        ' object.
        Me.InvokeAsync("AuthenticatedUserLogin", New Object() {userId, password}, Me.AuthenticatedUserLoginOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Runs once per request, whether it succeeded, failed or was cancelled. InvokeAsync posts it
    ''' through the synchronization context captured at the start, so in a UI application handlers
    ''' run on the thread that began the call.
    ''' </summary>
    Private Sub OnAuthenticatedUserLoginOperationCompleted(ByVal arg As Object)
        ' Tests the event's hidden backing delegate. With no subscribers, the results and any
        ' exception are discarded rather than thrown.
        If (Not (Me.AuthenticatedUserLoginCompletedEvent) Is Nothing) Then
            ' The delegate signature types the argument as Object, so it is narrowed here. Results
            ' is the same decoded array that the blocking call would index.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error, Cancelled and UserState pass through untouched, so a handler should check
            ' Error and Cancelled before reading the result.
            RaiseEvent AuthenticatedUserLoginCompleted(Me, New AuthenticatedUserLoginCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' The attribute supplies the SOAPAction header and both XML namespaces. Wrapped sends userId
    ''' and password as child elements of a single element named after the operation. Literal
    ''' serializes them with the XML serializer instead of SOAP encoding.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AuthenticatedEncodedUserLogin", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function AuthenticatedEncodedUserLogin(ByVal userId As String, ByVal password As String) As DCSUserInformation
        ' Invoke blocks until the response arrives. A server fault is thrown here as a
        ' SoapException and a transport failure as a WebException.
        Dim results() As Object = Me.Invoke("AuthenticatedEncodedUserLogin", New Object() {userId, password})
        ' CType passes Nothing through for a reference type, so a response with no user element
        ' returns Nothing instead of failing.
        Return CType(results(0), DCSUserInformation)
    End Function

    ''' <summary>
    ''' Same operation as the blocking function above, without blocking. The result arrives only
    ''' through AuthenticatedEncodedUserLoginCompleted.
    ''' </summary>
    Public Overloads Sub AuthenticatedEncodedUserLoginAsync(ByVal userId As String, ByVal password As String)
        Me.AuthenticatedEncodedUserLoginAsync(userId, password, Nothing)
    End Sub

    Public Overloads Sub AuthenticatedEncodedUserLoginAsync(ByVal userId As String, ByVal password As String, ByVal userState As Object)
        ' This operation caches its delegate in its own field, so completions of different
        ' operations never share a handler.
        If (Me.AuthenticatedEncodedUserLoginOperationCompleted Is Nothing) Then
            Me.AuthenticatedEncodedUserLoginOperationCompleted = AddressOf Me.OnAuthenticatedEncodedUserLoginOperationCompleted
        End If
        ' The operation name and argument order must stay in step with the blocking
        ' AuthenticatedEncodedUserLogin, because both paths serialize against the same method
        ' description.
        Me.InvokeAsync("AuthenticatedEncodedUserLogin", New Object() {userId, password}, Me.AuthenticatedEncodedUserLoginOperationCompleted, userState)
    End Sub

    Private Sub OnAuthenticatedEncodedUserLoginOperationCompleted(ByVal arg As Object)
        ' No subscribers means a failed login raised here is never seen by anyone.
        If (Not (Me.AuthenticatedEncodedUserLoginCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The args class receives the raw Results array and is what turns element zero into a
            ' typed result.
            RaiseEvent AuthenticatedEncodedUserLoginCompleted(Me, New AuthenticatedEncodedUserLoginCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' XmlSerializer writes the Date arguments as xs:dateTime. The Kind of each value decides
    ''' whether a UTC marker, a local offset or no zone is written, so local and UTC inputs produce
    ''' different request text.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetChartDataByType", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function GetChartDataByType(ByVal stDateTime As Date, ByVal endDataTime As Date, ByVal iTopCount As Integer, ByVal iType As Integer, ByVal param1 As Integer, ByVal strParam As String) As QDMWebChartInformation()
        ' Invoke maps array position i to parameter i. Swapping iTopCount and iType would still
        ' compile and send, but each value would go under the other's element name.
        Dim results() As Object = Me.Invoke("GetChartDataByType", New Object() {stDateTime, endDataTime, iTopCount, iType, param1, strParam})
        ' The cast needs the deserialized object to be an array of exactly this element type. An
        ' empty list may come back as an empty array or as Nothing, so callers should handle both.
        Return CType(results(0), QDMWebChartInformation())
    End Function

    Public Overloads Sub GetChartDataByTypeAsync(ByVal stDateTime As Date, ByVal endDataTime As Date, ByVal iTopCount As Integer, ByVal iType As Integer, ByVal param1 As Integer, ByVal strParam As String)
        ' Forwards all six arguments in the same order and adds a Nothing user state.
        Me.GetChartDataByTypeAsync(stDateTime, endDataTime, iTopCount, iType, param1, strParam, Nothing)
    End Sub

    Public Overloads Sub GetChartDataByTypeAsync(ByVal stDateTime As Date, ByVal endDataTime As Date, ByVal iTopCount As Integer, ByVal iType As Integer, ByVal param1 As Integer, ByVal strParam As String, ByVal userState As Object)
        ' Checking the cached delegate keeps repeated chart requests from allocating a new
        ' delegate each time.
        If (Me.GetChartDataByTypeOperationCompleted Is Nothing) Then
            Me.GetChartDataByTypeOperationCompleted = AddressOf Me.OnGetChartDataByTypeOperationCompleted
        End If
        ' The six arguments must be listed in the same order as in the blocking call. If they
        ' differ, async and sync requests send different XML for the same inputs.
        Me.InvokeAsync("GetChartDataByType", New Object() {stDateTime, endDataTime, iTopCount, iType, param1, strParam}, Me.GetChartDataByTypeOperationCompleted, userState)
    End Sub

    Private Sub OnGetChartDataByTypeOperationCompleted(ByVal arg As Object)
        ' If nobody handles the chart event, a failed or cancelled request passes silently.
        If (Not (Me.GetChartDataByTypeCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Cancelled is set when CancelAsync was called with this call's user state. A handler
            ' should check it before reading chart data.
            RaiseEvent GetChartDataByTypeCompleted(Me, New GetChartDataByTypeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' One integer argument, wrapped in an element named after the operation.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ServerGroupList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function ServerGroupList(ByVal iGroupId As Integer) As ServerGroupInformation()
        Dim results() As Object = Me.Invoke("ServerGroupList", New Object() {iGroupId})
        ' Returns whatever array the service sends. No filtering by iGroupId happens on this side.
        Return CType(results(0), ServerGroupInformation())
    End Function

    Public Overloads Sub ServerGroupListAsync(ByVal iGroupId As Integer)
        ' Without a user state, concurrent ServerGroupList calls cannot be matched to their
        ' completions.
        Me.ServerGroupListAsync(iGroupId, Nothing)
    End Sub

    Public Overloads Sub ServerGroupListAsync(ByVal iGroupId As Integer, ByVal userState As Object)
        If (Me.ServerGroupListOperationCompleted Is Nothing) Then
            ' The handler is bound once per proxy instance and reused afterwards.
            Me.ServerGroupListOperationCompleted = AddressOf Me.OnServerGroupListOperationCompleted
        End If
        ' Uses the same name and argument order as the blocking ServerGroupList call.
        Me.InvokeAsync("ServerGroupList", New Object() {iGroupId}, Me.ServerGroupListOperationCompleted, userState)
    End Sub

    Private Sub OnServerGroupListOperationCompleted(ByVal arg As Object)
        ' Results are dropped unless ServerGroupListCompleted has at least one handler.
        If (Not (Me.ServerGroupListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Builds a ServerGroupListCompletedEventArgs from the library's completion data.
            RaiseEvent ServerGroupListCompleted(Me, New ServerGroupListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Takes the same argument shape and returns the same element type as ServerGroupList, but it
    ''' is a separate SOAP action, so the two calls cannot be swapped.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ServerGroupAllocatedList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function ServerGroupAllocatedList(ByVal iGroupId As Integer) As ServerGroupInformation()
        Dim results() As Object = Me.Invoke("ServerGroupAllocatedList", New Object() {iGroupId})
        ' A mismatch between the response and ServerGroupInformation() surfaces here as an
        ' InvalidCastException, after the network call has already completed.
        Return CType(results(0), ServerGroupInformation())
    End Function

    Public Overloads Sub ServerGroupAllocatedListAsync(ByVal iGroupId As Integer)
        ' Supplies Nothing as the state and delegates to the three-argument form.
        Me.ServerGroupAllocatedListAsync(iGroupId, Nothing)
    End Sub

    Public Overloads Sub ServerGroupAllocatedListAsync(ByVal iGroupId As Integer, ByVal userState As Object)
        If (Me.ServerGroupAllocatedListOperationCompleted Is Nothing) Then
            ' Has its own cached delegate, separate from ServerGroupList's, even though both
            ' return the same element type.
            Me.ServerGroupAllocatedListOperationCompleted = AddressOf Me.OnServerGroupAllocatedListOperationCompleted
        End If
        ' The operation string must name ServerGroupAllocatedList, not ServerGroupList, or the
        ' other action would be invoked.
        Me.InvokeAsync("ServerGroupAllocatedList", New Object() {iGroupId}, Me.ServerGroupAllocatedListOperationCompleted, userState)
    End Sub

    Private Sub OnServerGroupAllocatedListOperationCompleted(ByVal arg As Object)
        ' With no subscribers, the completion handler does nothing.
        If (Not (Me.ServerGroupAllocatedListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Uses its own args type, so handlers for the two group-list events are not
            ' interchangeable.
            RaiseEvent ServerGroupAllocatedListCompleted(Me, New ServerGroupAllocatedListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' objServerGroup is serialized by XmlSerializer, so only its public read/write members reach
    ''' the service.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ServerGroupSetup", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function ServerGroupSetup(ByVal objServerGroup As TelvinoServerGroup) As Boolean
        Dim results() As Object = Me.Invoke("ServerGroupSetup", New Object() {objServerGroup})
        ' Converting Nothing to Boolean yields False, so a missing result is indistinguishable
        ' from a False reply.
        Return CType(results(0), Boolean)
    End Function

    Public Overloads Sub ServerGroupSetupAsync(ByVal objServerGroup As TelvinoServerGroup)
        ' A Nothing user state is acceptable, provided no other Nothing-state setup call must be
        ' told apart from this one.
        Me.ServerGroupSetupAsync(objServerGroup, Nothing)
    End Sub

    Public Overloads Sub ServerGroupSetupAsync(ByVal objServerGroup As TelvinoServerGroup, ByVal userState As Object)
        If (Me.ServerGroupSetupOperationCompleted Is Nothing) Then
            ' The delegate is created lazily the first time ServerGroupSetupAsync runs.
            Me.ServerGroupSetupOperationCompleted = AddressOf Me.OnServerGroupSetupOperationCompleted
        End If
        ' The object is serialized when the request is sent. Changes made to it before then may
        ' appear in the request.
        Me.InvokeAsync("ServerGroupSetup", New Object() {objServerGroup}, Me.ServerGroupSetupOperationCompleted, userState)
    End Sub

    Private Sub OnServerGroupSetupOperationCompleted(ByVal arg As Object)
        ' If ServerGroupSetupCompleted has no handlers, the Boolean outcome is lost.
        If (Not (Me.ServerGroupSetupCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers should test Error before reading the Boolean, because a failed call has no
            ' meaningful result.
            RaiseEvent ServerGroupSetupCompleted(Me, New ServerGroupSetupCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Takes a single server id and returns a Boolean.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteGroupServersEntry", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function DeleteGroupServersEntry(ByVal iServerID As Integer) As Boolean
        Dim results() As Object = Me.Invoke("DeleteGroupServersEntry", New Object() {iServerID})
        ' As with ServerGroupSetup, a Nothing response element converts to False.
        Return CType(results(0), Boolean)
    End Function

    Public Overloads Sub DeleteGroupServersEntryAsync(ByVal iServerID As Integer)
        ' Forwards to the three-argument overload with no user state.
        Me.DeleteGroupServersEntryAsync(iServerID, Nothing)
    End Sub

    Public Overloads Sub DeleteGroupServersEntryAsync(ByVal iServerID As Integer, ByVal userState As Object)
        If (Me.DeleteGroupServersEntryOperationCompleted Is Nothing) Then
            ' Each operation owns its own delegate field, which is why this check repeats for
            ' every method.
            Me.DeleteGroupServersEntryOperationCompleted = AddressOf Me.OnDeleteGroupServersEntryOperationCompleted
        End If
        ' iServerID is boxed into the argument array and serialized as an xs:int element.
        Me.InvokeAsync("DeleteGroupServersEntry", New Object() {iServerID}, Me.DeleteGroupServersEntryOperationCompleted, userState)
    End Sub

    Private Sub OnDeleteGroupServersEntryOperationCompleted(ByVal arg As Object)
        ' Deletion errors are raised only through the event. Without a handler they vanish.
        If (Not (Me.DeleteGroupServersEntryCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The completed args carry the raw Results, so the Boolean is read from element zero
            ' there.
            RaiseEvent DeleteGroupServersEntryCompleted(Me, New DeleteGroupServersEntryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' The request and the response both carry an ActiveUserSessionsInformation.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetActiveUserSessions", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function SetActiveUserSessions(ByVal objActiveUserSessionsInformation As ActiveUserSessionsInformation) As ActiveUserSessionsInformation
        Dim results() As Object = Me.Invoke("SetActiveUserSessions", New Object() {objActiveUserSessionsInformation})
        ' The returned value is a new instance built from the response, not the argument. Any
        ' values the service changes are visible only in the returned object.
        Return CType(results(0), ActiveUserSessionsInformation)
    End Function

    Public Overloads Sub SetActiveUserSessionsAsync(ByVal objActiveUserSessionsInformation As ActiveUserSessionsInformation)
        ' No state token is supplied, so overlapping session-set calls cannot be correlated.
        Me.SetActiveUserSessionsAsync(objActiveUserSessionsInformation, Nothing)
    End Sub

    Public Overloads Sub SetActiveUserSessionsAsync(ByVal objActiveUserSessionsInformation As ActiveUserSessionsInformation, ByVal userState As Object)
        If (Me.SetActiveUserSessionsOperationCompleted Is Nothing) Then
            ' The delegate is cached per proxy, so re-entering this overload costs no extra
            ' allocation.
            Me.SetActiveUserSessionsOperationCompleted = AddressOf Me.OnSetActiveUserSessionsOperationCompleted
        End If
        ' The argument is boxed once into the array and serialized on the send path.
        Me.InvokeAsync("SetActiveUserSessions", New Object() {objActiveUserSessionsInformation}, Me.SetActiveUserSessionsOperationCompleted, userState)
    End Sub

    Private Sub OnSetActiveUserSessionsOperationCompleted(ByVal arg As Object)
        ' Session results that nobody is listening for are discarded.
        If (Not (Me.SetActiveUserSessionsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps results and status for SetActiveUserSessionsCompleted subscribers.
            RaiseEvent SetActiveUserSessionsCompleted(Me, New SetActiveUserSessionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Returns a Long instead of an information object.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/StopActiveUserSession", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function StopActiveUserSession(ByVal objActiveUserSessionsInformation As ActiveUserSessionsInformation) As Long
        Dim results() As Object = Me.Invoke("StopActiveUserSession", New Object() {objActiveUserSessionsInformation})
        ' CType converts a Nothing element to 0, so a zero return cannot by itself show that the
        ' service answered.
        Return CType(results(0), Long)
    End Function

    Public Overloads Sub StopActiveUserSessionAsync(ByVal objActiveUserSessionsInformation As ActiveUserSessionsInformation)
        ' Delegates with a Nothing user state.
        Me.StopActiveUserSessionAsync(objActiveUserSessionsInformation, Nothing)
    End Sub

    Public Overloads Sub StopActiveUserSessionAsync(ByVal objActiveUserSessionsInformation As ActiveUserSessionsInformation, ByVal userState As Object)
        If (Me.StopActiveUserSessionOperationCompleted Is Nothing) Then
            ' Binds the completion handler on the first asynchronous stop request.
            Me.StopActiveUserSessionOperationCompleted = AddressOf Me.OnStopActiveUserSessionOperationCompleted
        End If
        ' Must keep the same argument and operation name as StopActiveUserSession.
        Me.InvokeAsync("StopActiveUserSession", New Object() {objActiveUserSessionsInformation}, Me.StopActiveUserSessionOperationCompleted, userState)
    End Sub

    Private Sub OnStopActiveUserSessionOperationCompleted(ByVal arg As Object)
        ' Skips event dispatch when StopActiveUserSessionCompleted has no handler.
        If (Not (Me.StopActiveUserSessionCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers read the Long from the args object, which converts element zero.
            RaiseEvent StopActiveUserSessionCompleted(Me, New StopActiveUserSessionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Same in/out shape as SetActiveUserSessions but a distinct SOAP action.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateActiveUserSessions", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function UpdateActiveUserSessions(ByVal objActiveUserSessionsInformation As ActiveUserSessionsInformation) As ActiveUserSessionsInformation
        Dim results() As Object = Me.Invoke("UpdateActiveUserSessions", New Object() {objActiveUserSessionsInformation})
        ' Like the set call, this returns a deserialized copy, not the instance that was passed
        ' in.
        Return CType(results(0), ActiveUserSessionsInformation)
    End Function

    Public Overloads Sub UpdateActiveUserSessionsAsync(ByVal objActiveUserSessionsInformation As ActiveUserSessionsInformation)
        Me.UpdateActiveUserSessionsAsync(objActiveUserSessionsInformation, Nothing)
    End Sub

    Public Overloads Sub UpdateActiveUserSessionsAsync(ByVal objActiveUserSessionsInformation As ActiveUserSessionsInformation, ByVal userState As Object)
        ' This operation gets its own cached delegate, separate from the set call's.
        If (Me.UpdateActiveUserSessionsOperationCompleted Is Nothing) Then
            Me.UpdateActiveUserSessionsOperationCompleted = AddressOf Me.OnUpdateActiveUserSessionsOperationCompleted
        End If
        ' Queues the update request and returns at once.
        Me.InvokeAsync("UpdateActiveUserSessions", New Object() {objActiveUserSessionsInformation}, Me.UpdateActiveUserSessionsOperationCompleted, userState)
    End Sub

    Private Sub OnUpdateActiveUserSessionsOperationCompleted(ByVal arg As Object)
        ' The update outcome reaches only subscribers of UpdateActiveUserSessionsCompleted.
        If (Not (Me.UpdateActiveUserSessionsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent UpdateActiveUserSessionsCompleted(Me, New UpdateActiveUserSessionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' lUserID is a Long and iGroupID an Integer, so they serialize as xs:long and xs:int.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetActiveUserSessionsList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function GetActiveUserSessionsList(ByVal lUserID As Long, ByVal iGroupID As Integer) As ActiveUserSessionsInformation()
        ' The Long is placed first and the Integer second, matching the parameter order.
        Dim results() As Object = Me.Invoke("GetActiveUserSessionsList", New Object() {lUserID, iGroupID})
        ' The array may be empty or Nothing when there are no sessions.
        Return CType(results(0), ActiveUserSessionsInformation())
    End Function

    Public Overloads Sub GetActiveUserSessionsListAsync(ByVal lUserID As Long, ByVal iGroupID As Integer)
        Me.GetActiveUserSessionsListAsync(lUserID, iGroupID, Nothing)
    End Sub

    Public Overloads Sub GetActiveUserSessionsListAsync(ByVal lUserID As Long, ByVal iGroupID As Integer, ByVal userState As Object)
        ' Creates the delegate once on the first call.
        If (Me.GetActiveUserSessionsListOperationCompleted Is Nothing) Then
            Me.GetActiveUserSessionsListOperationCompleted = AddressOf Me.OnGetActiveUserSessionsListOperationCompleted
        End If
        ' The argument order must match the blocking call.
        Me.InvokeAsync("GetActiveUserSessionsList", New Object() {lUserID, iGroupID}, Me.GetActiveUserSessionsListOperationCompleted, userState)
    End Sub

    Private Sub OnGetActiveUserSessionsListOperationCompleted(ByVal arg As Object)
        ' Without handlers, the list result is discarded.
        If (Not (Me.GetActiveUserSessionsListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetActiveUserSessionsListCompleted(Me, New GetActiveUserSessionsListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Takes the same two arguments as the list call but returns a single information object.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteActiveUserSessions", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function DeleteActiveUserSessions(ByVal lUserID As Long, ByVal iGroupID As Integer) As ActiveUserSessionsInformation
        Dim results() As Object = Me.Invoke("DeleteActiveUserSessions", New Object() {lUserID, iGroupID})
        ' May return Nothing if the response has no result element.
        Return CType(results(0), ActiveUserSessionsInformation)
    End Function

    Public Overloads Sub DeleteActiveUserSessionsAsync(ByVal lUserID As Long, ByVal iGroupID As Integer)
        Me.DeleteActiveUserSessionsAsync(lUserID, iGroupID, Nothing)
    End Sub

    Public Overloads Sub DeleteActiveUserSessionsAsync(ByVal lUserID As Long, ByVal iGroupID As Integer, ByVal userState As Object)
        If (Me.DeleteActiveUserSessionsOperationCompleted Is Nothing) Then
            ' Caches the handler for the delete operation.
            Me.DeleteActiveUserSessionsOperationCompleted = AddressOf Me.OnDeleteActiveUserSessionsOperationCompleted
        End If
        ' Starts the deletion asynchronously and returns at once.
        Me.InvokeAsync("DeleteActiveUserSessions", New Object() {lUserID, iGroupID}, Me.DeleteActiveUserSessionsOperationCompleted, userState)
    End Sub

    Private Sub OnDeleteActiveUserSessionsOperationCompleted(ByVal arg As Object)
        ' Deletion errors are reported only if someone handles the event.
        If (Not (Me.DeleteActiveUserSessionsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent DeleteActiveUserSessionsCompleted(Me, New DeleteActiveUserSessionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Returns a plain String, which may be Nothing.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetUserSessionsData", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function GetUserSessionsData(ByVal directoryPath As String, ByVal iGroupId As Integer) As String
        ' directoryPath is sent as element text, exactly as given.
        Dim results() As Object = Me.Invoke("GetUserSessionsData", New Object() {directoryPath, iGroupId})
        Return CType(results(0), String)
    End Function

    Public Overloads Sub GetUserSessionsDataAsync(ByVal directoryPath As String, ByVal iGroupId As Integer)
        Me.GetUserSessionsDataAsync(directoryPath, iGroupId, Nothing)
    End Sub

    Public Overloads Sub GetUserSessionsDataAsync(ByVal directoryPath As String, ByVal iGroupId As Integer, ByVal userState As Object)
        ' The delegate is set the first time only.
        If (Me.GetUserSessionsDataOperationCompleted Is Nothing) Then
            Me.GetUserSessionsDataOperationCompleted = AddressOf Me.OnGetUserSessionsDataOperationCompleted
        End If
        ' Keep the same argument order as GetUserSessionsData.
        Me.InvokeAsync("GetUserSessionsData", New Object() {directoryPath, iGroupId}, Me.GetUserSessionsDataOperationCompleted, userState)
    End Sub

    Private Sub OnGetUserSessionsDataOperationCompleted(ByVal arg As Object)
        ' If the event has no handler, the returned string is dropped.
        If (Not (Me.GetUserSessionsDataCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetUserSessionsDataCompleted(Me, New GetUserSessionsDataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' iDatasourceID and iPartID are Long and iAreaID is Integer, despite the shared prefix. Their
    ''' XML types follow the declared types, not the names.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetHLCDataSetReport", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function GetHLCDataSetReport(ByVal iDatasourceID As Long, ByVal iPartID As Long, ByVal iAreaID As Integer) As HLDataSetReportInformation()
        ' The mixed Long and Integer values must stay in this order.
        Dim results() As Object = Me.Invoke("GetHLCDataSetReport", New Object() {iDatasourceID, iPartID, iAreaID})
        Return CType(results(0), HLDataSetReportInformation())
    End Function

    ''' <summary>
    ''' Calls the four-argument overload with Nothing as the state.
    ''' </summary>
    Public Overloads Sub GetHLCDataSetReportAsync(ByVal iDatasourceID As Long, ByVal iPartID As Long, ByVal iAreaID As Integer)
        Me.GetHLCDataSetReportAsync(iDatasourceID, iPartID, iAreaID, Nothing)
    End Sub

    Public Overloads Sub GetHLCDataSetReportAsync(ByVal iDatasourceID As Long, ByVal iPartID As Long, ByVal iAreaID As Integer, ByVal userState As Object)
        If (Me.GetHLCDataSetReportOperationCompleted Is Nothing) Then
            ' Creates the report completion delegate once per proxy.
            Me.GetHLCDataSetReportOperationCompleted = AddressOf Me.OnGetHLCDataSetReportOperationCompleted
        End If
        ' Each boxed value keeps its declared type in the request.
        Me.InvokeAsync("GetHLCDataSetReport", New Object() {iDatasourceID, iPartID, iAreaID}, Me.GetHLCDataSetReportOperationCompleted, userState)
    End Sub

    Private Sub OnGetHLCDataSetReportOperationCompleted(ByVal arg As Object)
        ' With no subscriber, the report is lost.
        If (Not (Me.GetHLCDataSetReportCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetHLCDataSetReportCompleted(Me, New GetHLCDataSetReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Sends one report object and receives an array back.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetSSReport", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function SetSSReport(ByVal objInfo As SatelliteStationReportInformation) As SatelliteStationReportInformation()
        Dim results() As Object = Me.Invoke("SetSSReport", New Object() {objInfo})
        ' The returned array is built from the response and is not tied to objInfo.
        Return CType(results(0), SatelliteStationReportInformation())
    End Function

    ''' <summary>
    ''' Forwards to the overload that takes a user state, passing Nothing.
    ''' </summary>
    Public Overloads Sub SetSSReportAsync(ByVal objInfo As SatelliteStationReportInformation)
        Me.SetSSReportAsync(objInfo, Nothing)
    End Sub

End Class
