' Exposes a set of SOAP web-service operations as client methods on a SoapHttpClientProtocol
' subclass, each with a blocking call, two asynchronous start overloads and a private completion
' handler. The blocking function passes the operation name and a positional argument array to
' Invoke, then casts the first element of the returned array to the declared type. The
' asynchronous overloads create a callback delegate once, store it in a field for that operation,
' and pass it to InvokeAsync with the same name, the same arguments and a caller-supplied state
' object. When the call ends, the base class runs the stored handler, which copies the result,
' error, cancel flag and state into operation-specific event arguments and raises the matching
' Completed event only if a handler is attached.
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
    ''' Runs when an asynchronous GetContactEmailList call finishes. The base class hands over an
    ''' InvokeCompletedEventArgs typed as Object, which is why the cast below is needed. Every
    ''' handler in this class has this same shape, so a change to one should be made to all of them.
    ''' </summary>
    Private Sub OnGetContactEmailListOperationCompleted(ByVal arg As Object)
        ' GetContactEmailListCompletedEvent is the hidden backing delegate that Visual Basic
        ' creates for the event. It is Nothing while no handler is attached, so this check avoids
        ' building event arguments that no one would receive.
        If (Not (Me.GetContactEmailListCompletedEvent) Is Nothing) Then
            ' This is a plain cast, so any argument that is not an InvokeCompletedEventArgs would
            ' throw InvalidCastException here, on the thread that delivers the completion.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' All four values pass through unchanged, so the subscriber gets back the exact
            ' UserState object given to the start method and can use it to match the reply to its
            ' request.
            RaiseEvent GetContactEmailListCompleted(Me, New GetContactEmailListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The attribute sets the SOAPAction value and the request and response namespaces. With
    ''' Literal use and Wrapped style, parameters travel as child elements of an element named after
    ''' the operation, so renaming a parameter changes the message on the wire.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetEmailModuleList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function GetEmailModuleList() As DcsGenericInformation()
        ' Invoke looks up this method's SOAP metadata by the name string, so the string must match
        ' the function's own name exactly. New Object(-1) {} has an upper bound of -1, which means
        ' zero elements, because the operation takes no parameters.
        Dim results() As Object = Me.Invoke("GetEmailModuleList", New Object(-1) {})
        ' Invoke returns the return value first, followed by any out parameters. With none here,
        ' index 0 is the only element. Under Option Strict Off this CType is a runtime conversion,
        ' so a reply with no array comes back as Nothing, not as an empty array.
        Return CType(results(0),DcsGenericInformation())
    End Function
    
    ''' <summary>
    ''' Starts the call with no state object. The result is reported only through the
    ''' GetEmailModuleListCompleted event.
    ''' </summary>
    Public Overloads Sub GetEmailModuleListAsync()
        Me.GetEmailModuleListAsync(Nothing)
    End Sub
    
    ''' <summary>
    ''' Returns at once; the reply arrives later through OnGetEmailModuleListOperationCompleted. The
    ''' base class tracks outstanding calls by userState, so reusing a non-null state object while
    ''' its earlier call is still running is rejected.
    ''' </summary>
    Public Overloads Sub GetEmailModuleListAsync(ByVal userState As Object)
        ' The delegate is built on first use and stored in the field, so later calls reuse one
        ' callback instead of creating a new one each time.
        If (Me.GetEmailModuleListOperationCompleted Is Nothing) Then
            Me.GetEmailModuleListOperationCompleted = AddressOf Me.OnGetEmailModuleListOperationCompleted
        End If
        ' InvokeAsync captures the synchronization context that is current at this call and posts
        ' the callback through it. In a forms or page context, the handler therefore runs on that
        ' context, not on a network thread.
        Me.InvokeAsync("GetEmailModuleList", New Object(-1) {}, Me.GetEmailModuleListOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Same pattern as the handler above. The deserialized reply array is carried in Results into
    ''' GetEmailModuleListCompletedEventArgs.
    ''' </summary>
    Private Sub OnGetEmailModuleListOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetEmailModuleListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetEmailModuleListCompleted(Me, New GetEmailModuleListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Because the binding is wrapped literal, machineID is sent as a child element named
    ''' machineID, so the parameter name is part of the contract with the server.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetMachineStateByMachineID", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function GetMachineStateByMachineID(ByVal machineID As Long) As Long
        ' The Long is boxed into the Object array. Invoke maps array elements to the declared
        ' parameters by position, so the order here must follow the function's parameter list.
        Dim results() As Object = Me.Invoke("GetMachineStateByMachineID", New Object() {machineID})
        ' Blocks until the server replies or the request times out under the base class Timeout. A
        ' SOAP fault is raised from Invoke as an exception, so this line is reached only on a
        ' normal reply.
        Return CType(results(0),Long)
    End Function
    
    ''' <summary>
    ''' Passes Nothing as userState, so overlapping calls started through this overload cannot be
    ''' told apart in the Completed handler.
    ''' </summary>
    Public Overloads Sub GetMachineStateByMachineIDAsync(ByVal machineID As Long)
        Me.GetMachineStateByMachineIDAsync(machineID, Nothing)
    End Sub
    
    ''' <summary>
    ''' The same machineID array layout as the blocking call is used, so both paths send identical
    ''' request bodies.
    ''' </summary>
    Public Overloads Sub GetMachineStateByMachineIDAsync(ByVal machineID As Long, ByVal userState As Object)
        If (Me.GetMachineStateByMachineIDOperationCompleted Is Nothing) Then
            Me.GetMachineStateByMachineIDOperationCompleted = AddressOf Me.OnGetMachineStateByMachineIDOperationCompleted
        End If
        Me.InvokeAsync("GetMachineStateByMachineID", New Object() {machineID}, Me.GetMachineStateByMachineIDOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Repackages the result into GetMachineStateByMachineIDCompletedEventArgs; the Long value
    ''' travels inside Results.
    ''' </summary>
    Private Sub OnGetMachineStateByMachineIDOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetMachineStateByMachineIDCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetMachineStateByMachineIDCompleted(Me, New GetMachineStateByMachineIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The permission decision is made entirely on the server. This function adds no local check or
    ''' caching, so every call costs one network round trip.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CheckTemplateUserPermission", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function CheckTemplateUserPermission(ByVal templateID As Long, ByVal userID As Long) As Boolean
        ' templateID comes first and userID second. Swapping them would still compile, because
        ' both are Long, but it would send the IDs to the wrong parameters.
        Dim results() As Object = Me.Invoke("CheckTemplateUserPermission", New Object() {templateID, userID})
        ' A False here means the server answered False, because a fault would already have thrown
        ' out of Invoke before this line.
        Return CType(results(0),Boolean)
    End Function
    
    Public Overloads Sub CheckTemplateUserPermissionAsync(ByVal templateID As Long, ByVal userID As Long)
        Me.CheckTemplateUserPermissionAsync(templateID, userID, Nothing)
    End Sub
    
    ''' <summary>
    ''' Mirrors the blocking call's argument order; the Boolean answer reaches subscribers only
    ''' through CheckTemplateUserPermissionCompleted.
    ''' </summary>
    Public Overloads Sub CheckTemplateUserPermissionAsync(ByVal templateID As Long, ByVal userID As Long, ByVal userState As Object)
        If (Me.CheckTemplateUserPermissionOperationCompleted Is Nothing) Then
            Me.CheckTemplateUserPermissionOperationCompleted = AddressOf Me.OnCheckTemplateUserPermissionOperationCompleted
        End If
        Me.InvokeAsync("CheckTemplateUserPermission", New Object() {templateID, userID}, Me.CheckTemplateUserPermissionOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs on the captured context once the permission call ends, whether it succeeded, failed or
    ''' was cancelled. All three outcomes are passed on in the event arguments.
    ''' </summary>
    Private Sub OnCheckTemplateUserPermissionOperationCompleted(ByVal arg As Object)
        If (Not (Me.CheckTemplateUserPermissionCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent CheckTemplateUserPermissionCompleted(Me, New CheckTemplateUserPermissionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Like CheckTemplateUserPermission, but it sends two strings alongside the numeric user ID.
    ''' The access decision is made wholly by the server.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/VerifyUserLevelAccess", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function VerifyUserLevelAccess(ByVal lUserID As Long, ByVal strWebUserID As String, ByVal strWebFormName As String) As Boolean
        ' The order lUserID, strWebUserID, strWebFormName must match the parameter list. The two
        ' strings are adjacent and have the same type, so swapping them would not be caught at
        ' compile time.
        Dim results() As Object = Me.Invoke("VerifyUserLevelAccess", New Object() {lUserID, strWebUserID, strWebFormName})
        Return CType(results(0),Boolean)
    End Function
    
    Public Overloads Sub VerifyUserLevelAccessAsync(ByVal lUserID As Long, ByVal strWebUserID As String, ByVal strWebFormName As String)
        Me.VerifyUserLevelAccessAsync(lUserID, strWebUserID, strWebFormName, Nothing)
    End Sub
    
    ''' <summary>
    ''' userState is passed untouched into VerifyUserLevelAccessCompletedEventArgs through the
    ''' handler below.
    ''' </summary>
    Public Overloads Sub VerifyUserLevelAccessAsync(ByVal lUserID As Long, ByVal strWebUserID As String, ByVal strWebFormName As String, ByVal userState As Object)
        If (Me.VerifyUserLevelAccessOperationCompleted Is Nothing) Then
            Me.VerifyUserLevelAccessOperationCompleted = AddressOf Me.OnVerifyUserLevelAccessOperationCompleted
        End If
        Me.InvokeAsync("VerifyUserLevelAccess", New Object() {lUserID, strWebUserID, strWebFormName}, Me.VerifyUserLevelAccessOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises VerifyUserLevelAccessCompleted only when a subscriber exists. Without one, the
    ''' finished call's result is simply dropped.
    ''' </summary>
    Private Sub OnVerifyUserLevelAccessOperationCompleted(ByVal arg As Object)
        If (Not (Me.VerifyUserLevelAccessCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent VerifyUserLevelAccessCompleted(Me, New VerifyUserLevelAccessCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The reply is deserialized as an array of MachineInformation, chosen by the single userGroup
    ''' value.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetSummaryStatsReportTypeList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function GetSummaryStatsReportTypeList(ByVal userGroup As Long) As MachineInformation()
        Dim results() As Object = Me.Invoke("GetSummaryStatsReportTypeList", New Object() {userGroup})
        ' The cast takes the array reference from the first result slot. Callers should allow for
        ' Nothing as well as for an empty array.
        Return CType(results(0),MachineInformation())
    End Function
    
    Public Overloads Sub GetSummaryStatsReportTypeListAsync(ByVal userGroup As Long)
        Me.GetSummaryStatsReportTypeListAsync(userGroup, Nothing)
    End Sub
    
    ''' <summary>
    ''' The same userGroup argument and callback pattern as the other operations; the result arrives
    ''' in GetSummaryStatsReportTypeListCompletedEventArgs.
    ''' </summary>
    Public Overloads Sub GetSummaryStatsReportTypeListAsync(ByVal userGroup As Long, ByVal userState As Object)
        If (Me.GetSummaryStatsReportTypeListOperationCompleted Is Nothing) Then
            Me.GetSummaryStatsReportTypeListOperationCompleted = AddressOf Me.OnGetSummaryStatsReportTypeListOperationCompleted
        End If
        Me.InvokeAsync("GetSummaryStatsReportTypeList", New Object() {userGroup}, Me.GetSummaryStatsReportTypeListOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetSummaryStatsReportTypeListOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetSummaryStatsReportTypeListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetSummaryStatsReportTypeListCompleted(Me, New GetSummaryStatsReportTypeListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' startDate and endDate are sent as date-time values exactly as given. Nothing here checks
    ''' that startDate precedes endDate, so range handling rests with the server. groupId is
    ''' declared Integer, unlike the Long IDs elsewhere, and is serialized as that type.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetUserListFromActivity", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function GetUserListFromActivity(ByVal startDate As Date, ByVal endDate As Date, ByVal groupId As Integer) As ActivityUserInformation()
        ' Three positional arguments in the order start, end, group. The two Date values sit next
        ' to each other, so swapping them still compiles.
        Dim results() As Object = Me.Invoke("GetUserListFromActivity", New Object() {startDate, endDate, groupId})
        Return CType(results(0),ActivityUserInformation())
    End Function
    
    Public Overloads Sub GetUserListFromActivityAsync(ByVal startDate As Date, ByVal endDate As Date, ByVal groupId As Integer)
        Me.GetUserListFromActivityAsync(startDate, endDate, groupId, Nothing)
    End Sub
    
    ''' <summary>
    ''' Starts the date-range query in the background; the ActivityUserInformation array is
    ''' delivered through GetUserListFromActivityCompleted.
    ''' </summary>
    Public Overloads Sub GetUserListFromActivityAsync(ByVal startDate As Date, ByVal endDate As Date, ByVal groupId As Integer, ByVal userState As Object)
        If (Me.GetUserListFromActivityOperationCompleted Is Nothing) Then
            Me.GetUserListFromActivityOperationCompleted = AddressOf Me.OnGetUserListFromActivityOperationCompleted
        End If
        Me.InvokeAsync("GetUserListFromActivity", New Object() {startDate, endDate, groupId}, Me.GetUserListFromActivityOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetUserListFromActivityOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetUserListFromActivityCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetUserListFromActivityCompleted(Me, New GetUserListFromActivityCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Four arguments: a Long user ID, two dates and strKeyActive, which is passed through as a
    ''' string without any local interpretation.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetActivityListInXmlReport", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function GetActivityListInXmlReport(ByVal l_UserID As Long, ByVal startDate As Date, ByVal endDate As Date, ByVal strKeyActive As String) As DailyUserActivityInformation()
        ' The array order l_UserID, startDate, endDate, strKeyActive must match the parameter list
        ' for the position-based mapping in Invoke.
        Dim results() As Object = Me.Invoke("GetActivityListInXmlReport", New Object() {l_UserID, startDate, endDate, strKeyActive})
        Return CType(results(0),DailyUserActivityInformation())
    End Function
    
    Public Overloads Sub GetActivityListInXmlReportAsync(ByVal l_UserID As Long, ByVal startDate As Date, ByVal endDate As Date, ByVal strKeyActive As String)
        Me.GetActivityListInXmlReportAsync(l_UserID, startDate, endDate, strKeyActive, Nothing)
    End Sub
    
    ''' <summary>
    ''' The state object and the four arguments are handed to InvokeAsync together; the handler
    ''' receives only the state back, not the arguments.
    ''' </summary>
    Public Overloads Sub GetActivityListInXmlReportAsync(ByVal l_UserID As Long, ByVal startDate As Date, ByVal endDate As Date, ByVal strKeyActive As String, ByVal userState As Object)
        If (Me.GetActivityListInXmlReportOperationCompleted Is Nothing) Then
            Me.GetActivityListInXmlReportOperationCompleted = AddressOf Me.OnGetActivityListInXmlReportOperationCompleted
        End If
        Me.InvokeAsync("GetActivityListInXmlReport", New Object() {l_UserID, startDate, endDate, strKeyActive}, Me.GetActivityListInXmlReportOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetActivityListInXmlReportOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetActivityListInXmlReportCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetActivityListInXmlReportCompleted(Me, New GetActivityListInXmlReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Returns the same DailyUserActivityInformation element type as GetActivityListInXmlReport. It
    ''' takes a group ID instead of a user ID, and the string comes before the group ID.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetUserActivityReport", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function GetUserActivityReport(ByVal startDate As Date, ByVal endDate As Date, ByVal strKeyActive As String, ByVal groupId As Integer) As DailyUserActivityInformation()
        ' The order here differs from GetActivityListInXmlReport: the dates come first, then
        ' strKeyActive, then groupId. Copying an argument array between the two would misplace
        ' values.
        Dim results() As Object = Me.Invoke("GetUserActivityReport", New Object() {startDate, endDate, strKeyActive, groupId})
        Return CType(results(0),DailyUserActivityInformation())
    End Function
    
    Public Overloads Sub GetUserActivityReportAsync(ByVal startDate As Date, ByVal endDate As Date, ByVal strKeyActive As String, ByVal groupId As Integer)
        Me.GetUserActivityReportAsync(startDate, endDate, strKeyActive, groupId, Nothing)
    End Sub
    
    ''' <summary>
    ''' Same start pattern as the other operations; the result is reported through
    ''' GetUserActivityReportCompleted.
    ''' </summary>
    Public Overloads Sub GetUserActivityReportAsync(ByVal startDate As Date, ByVal endDate As Date, ByVal strKeyActive As String, ByVal groupId As Integer, ByVal userState As Object)
        If (Me.GetUserActivityReportOperationCompleted Is Nothing) Then
            Me.GetUserActivityReportOperationCompleted = AddressOf Me.OnGetUserActivityReportOperationCompleted
        End If
        Me.InvokeAsync("GetUserActivityReport", New Object() {startDate, endDate, strKeyActive, groupId}, Me.GetUserActivityReportOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetUserActivityReportOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetUserActivityReportCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetUserActivityReportCompleted(Me, New GetUserActivityReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Selects by a Long uID within the date range and returns the same
    ''' DailyUserActivityInformation array type as the two reports above.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetUserKeyActivityReport", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function GetUserKeyActivityReport(ByVal startDate As Date, ByVal endDate As Date, ByVal uID As Long) As DailyUserActivityInformation()
        ' Here the dates come before uID, the reverse of GetActivityListInXmlReport, where the
        ' user ID leads.
        Dim results() As Object = Me.Invoke("GetUserKeyActivityReport", New Object() {startDate, endDate, uID})
        Return CType(results(0),DailyUserActivityInformation())
    End Function
    
    Public Overloads Sub GetUserKeyActivityReportAsync(ByVal startDate As Date, ByVal endDate As Date, ByVal uID As Long)
        Me.GetUserKeyActivityReportAsync(startDate, endDate, uID, Nothing)
    End Sub
    
    ''' <summary>
    ''' Starts the per-user query without blocking; the result is raised through
    ''' GetUserKeyActivityReportCompleted.
    ''' </summary>
    Public Overloads Sub GetUserKeyActivityReportAsync(ByVal startDate As Date, ByVal endDate As Date, ByVal uID As Long, ByVal userState As Object)
        If (Me.GetUserKeyActivityReportOperationCompleted Is Nothing) Then
            Me.GetUserKeyActivityReportOperationCompleted = AddressOf Me.OnGetUserKeyActivityReportOperationCompleted
        End If
        Me.InvokeAsync("GetUserKeyActivityReport", New Object() {startDate, endDate, uID}, Me.GetUserKeyActivityReportOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetUserKeyActivityReportOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetUserKeyActivityReportCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetUserKeyActivityReportCompleted(Me, New GetUserKeyActivityReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' strSessionType is declared Integer, so it is serialized as a number whatever its prefix
    ''' suggests. The client never touches the file system; directoryPath is only sent to the server
    ''' along with the other values.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AutoPublishSessionLogReport", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function AutoPublishSessionLogReport(ByVal strSessionType As Integer, ByVal iServerID As Integer, ByVal dtSessionStart As Date, ByVal dtSessionEnd As Date, ByVal iLastN As Integer, ByVal directoryPath As String) As String
        ' Six arguments in declared order. The two Integer values iServerID and iLastN, and the
        ' two Date values, could each be swapped unnoticed by the compiler.
        Dim results() As Object = Me.Invoke("AutoPublishSessionLogReport", New Object() {strSessionType, iServerID, dtSessionStart, dtSessionEnd, iLastN, directoryPath})
        ' The String result is passed back exactly as the server produced it, with no parsing on
        ' the client.
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub AutoPublishSessionLogReportAsync(ByVal strSessionType As Integer, ByVal iServerID As Integer, ByVal dtSessionStart As Date, ByVal dtSessionEnd As Date, ByVal iLastN As Integer, ByVal directoryPath As String)
        Me.AutoPublishSessionLogReportAsync(strSessionType, iServerID, dtSessionStart, dtSessionEnd, iLastN, directoryPath, Nothing)
    End Sub
    
    ''' <summary>
    ''' Starts the report call; the string result reaches subscribers through
    ''' AutoPublishSessionLogReportCompleted.
    ''' </summary>
    Public Overloads Sub AutoPublishSessionLogReportAsync(ByVal strSessionType As Integer, ByVal iServerID As Integer, ByVal dtSessionStart As Date, ByVal dtSessionEnd As Date, ByVal iLastN As Integer, ByVal directoryPath As String, ByVal userState As Object)
        If (Me.AutoPublishSessionLogReportOperationCompleted Is Nothing) Then
            Me.AutoPublishSessionLogReportOperationCompleted = AddressOf Me.OnAutoPublishSessionLogReportOperationCompleted
        End If
        Me.InvokeAsync("AutoPublishSessionLogReport", New Object() {strSessionType, iServerID, dtSessionStart, dtSessionEnd, iLastN, directoryPath}, Me.AutoPublishSessionLogReportOperationCompleted, userState)
    End Sub
    
    Private Sub OnAutoPublishSessionLogReportOperationCompleted(ByVal arg As Object)
        If (Not (Me.AutoPublishSessionLogReportCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent AutoPublishSessionLogReportCompleted(Me, New AutoPublishSessionLogReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Has the same shape as AutoPublishSessionLogReport without the session-type argument, so its
    ''' argument array holds five elements, not six.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DCSATransSessionLogReport", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function DCSATransSessionLogReport(ByVal iServerID As Integer, ByVal dtSessionStart As Date, ByVal dtSessionEnd As Date, ByVal iLastN As Integer, ByVal directoryPath As String) As String
        ' iServerID comes first here, whereas in AutoPublishSessionLogReport it is second, after
        ' the session type.
        Dim results() As Object = Me.Invoke("DCSATransSessionLogReport", New Object() {iServerID, dtSessionStart, dtSessionEnd, iLastN, directoryPath})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub DCSATransSessionLogReportAsync(ByVal iServerID As Integer, ByVal dtSessionStart As Date, ByVal dtSessionEnd As Date, ByVal iLastN As Integer, ByVal directoryPath As String)
        Me.DCSATransSessionLogReportAsync(iServerID, dtSessionStart, dtSessionEnd, iLastN, directoryPath, Nothing)
    End Sub
    
    ''' <summary>
    ''' Same pattern: the callback is stored on first use, then the five arguments and the state are
    ''' passed to InvokeAsync.
    ''' </summary>
    Public Overloads Sub DCSATransSessionLogReportAsync(ByVal iServerID As Integer, ByVal dtSessionStart As Date, ByVal dtSessionEnd As Date, ByVal iLastN As Integer, ByVal directoryPath As String, ByVal userState As Object)
        If (Me.DCSATransSessionLogReportOperationCompleted Is Nothing) Then
            Me.DCSATransSessionLogReportOperationCompleted = AddressOf Me.OnDCSATransSessionLogReportOperationCompleted
        End If
        Me.InvokeAsync("DCSATransSessionLogReport", New Object() {iServerID, dtSessionStart, dtSessionEnd, iLastN, directoryPath}, Me.DCSATransSessionLogReportOperationCompleted, userState)
    End Sub
    
    Private Sub OnDCSATransSessionLogReportOperationCompleted(ByVal arg As Object)
        If (Not (Me.DCSATransSessionLogReportCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent DCSATransSessionLogReportCompleted(Me, New DCSATransSessionLogReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Takes seven positional arguments: five Integer selectors and two dates. Because the five
    ''' Integers are adjacent, any reordering compiles but sends values to the wrong parameters.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LogCount", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function LogCount(ByVal iGroupLevel As Integer, ByVal iUserRole As Integer, ByVal iLogTable As Integer, ByVal iSessionType As Integer, ByVal iServerID As Integer, ByVal stDate As Date, ByVal endDate As Date) As Long
        ' The array order must stay identical to both the parameter list and the InvokeAsync array
        ' below, or the two paths would send different requests for the same call.
        Dim results() As Object = Me.Invoke("LogCount", New Object() {iGroupLevel, iUserRole, iLogTable, iSessionType, iServerID, stDate, endDate})
        ' Blocks until the count arrives; a SOAP fault is raised from Invoke, not returned as a
        ' sentinel count.
        Return CType(results(0),Long)
    End Function
    
    Public Overloads Sub LogCountAsync(ByVal iGroupLevel As Integer, ByVal iUserRole As Integer, ByVal iLogTable As Integer, ByVal iSessionType As Integer, ByVal iServerID As Integer, ByVal stDate As Date, ByVal endDate As Date)
        Me.LogCountAsync(iGroupLevel, iUserRole, iLogTable, iSessionType, iServerID, stDate, endDate, Nothing)
    End Sub
    
    ''' <summary>
    ''' The argument array here must stay in step with the one in the blocking LogCount.
    ''' </summary>
    Public Overloads Sub LogCountAsync(ByVal iGroupLevel As Integer, ByVal iUserRole As Integer, ByVal iLogTable As Integer, ByVal iSessionType As Integer, ByVal iServerID As Integer, ByVal stDate As Date, ByVal endDate As Date, ByVal userState As Object)
        If (Me.LogCountOperationCompleted Is Nothing) Then
            Me.LogCountOperationCompleted = AddressOf Me.OnLogCountOperationCompleted
        End If
        Me.InvokeAsync("LogCount", New Object() {iGroupLevel, iUserRole, iLogTable, iSessionType, iServerID, stDate, endDate}, Me.LogCountOperationCompleted, userState)
    End Sub
    
    Private Sub OnLogCountOperationCompleted(ByVal arg As Object)
        If (Not (Me.LogCountCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent LogCountCompleted(Me, New LogCountCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' dataSourceIds is a single string, so any set of IDs must be packed into it by the caller in
    ''' whatever form the server expects.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetAreaReport", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function GetAreaReport(ByVal dataSourceIds As String) As AdminAreaReportInformation()
        ' One string element is sent; the reply is an AdminAreaReportInformation array taken from
        ' the first result slot.
        Dim results() As Object = Me.Invoke("GetAreaReport", New Object() {dataSourceIds})
        Return CType(results(0),AdminAreaReportInformation())
    End Function
    
    Public Overloads Sub GetAreaReportAsync(ByVal dataSourceIds As String)
        Me.GetAreaReportAsync(dataSourceIds, Nothing)
    End Sub
    
    ''' <summary>
    ''' Starts the area report in the background; the result arrives through GetAreaReportCompleted.
    ''' </summary>
    Public Overloads Sub GetAreaReportAsync(ByVal dataSourceIds As String, ByVal userState As Object)
        If (Me.GetAreaReportOperationCompleted Is Nothing) Then
            Me.GetAreaReportOperationCompleted = AddressOf Me.OnGetAreaReportOperationCompleted
        End If
        Me.InvokeAsync("GetAreaReport", New Object() {dataSourceIds}, Me.GetAreaReportOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Handler for the last operation. Like the others, it does nothing when no subscriber is
    ''' attached to GetAreaReportCompleted.
    ''' </summary>
    Private Sub OnGetAreaReportOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetAreaReportCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetAreaReportCompleted(Me, New GetAreaReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
