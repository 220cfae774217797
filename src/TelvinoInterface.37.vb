' Calls remote SOAP operations from the client side. Each operation has a blocking function that
' passes its arguments to the inherited Invoke and casts the first element of the returned array.
' It also has a pair of Async overloads that send the same request through InvokeAsync. When an
' asynchronous reply arrives, a private completion handler wraps the InvokeCompletedEventArgs in
' an operation-specific argument type and raises the matching Completed event. Each operation
' keeps its own callback delegate field, created on first asynchronous use and reused afterwards,
' and callers must attach a Completed handler before the reply comes back or the outcome is
' dropped.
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
    ''' Runs when an asynchronous GetSetupNameListBySetupID call finishes. InvokeAsync hands it the
    ''' completion arguments typed as Object, posted through the synchronization context captured
    ''' when the call started, so a caller on a UI thread receives the event on that thread.
    ''' </summary>
    Private Sub OnGetSetupNameListBySetupIDOperationCompleted(ByVal arg As Object)
        ' GetSetupNameListBySetupIDCompletedEvent is the hidden delegate field VB keeps for the
        ' event. It is Nothing when no handler is attached, and then the result, any error and the
        ' cancellation flag are discarded without notice.
        If (Not (Me.GetSetupNameListBySetupIDCompletedEvent) Is Nothing) Then
            ' The cast relies on the protocol completing with an InvokeCompletedEventArgs; any
            ' other argument type would throw InvalidCastException before a handler runs.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results is the same object array the blocking call indexes, so the return value sits
            ' at index 0. UserState lets one handler tell apart several calls started with
            ' different state objects.
            RaiseEvent GetSetupNameListBySetupIDCompleted(Me, New GetSetupNameListBySetupIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/NameUpdateAvailability", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function NameUpdateAvailability(ByVal id As Long, ByVal iTableID As Integer) As Boolean
        ' Invoke looks up the SOAP metadata of the method whose name equals this string,
        ' serializes the array items as the wrapped request parameters in the order given, and
        ' blocks until the response is read. A SOAP fault or transport failure surfaces as an
        ' exception from this line, and renaming the method or the string alone breaks the lookup.
        Dim results() As Object = Me.Invoke("NameUpdateAvailability", New Object() {id, iTableID})
        ' Element 0 of the returned array is the deserialized return value; CType turns a Nothing
        ' element into False rather than throwing, so it reads the same as a real False.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Overloads Sub NameUpdateAvailabilityAsync(ByVal id As Long, ByVal iTableID As Integer)
        ' Passes Nothing as user state, so the Completed handler receives Nothing in UserState and
        ' cannot tell this call from other state-less NameUpdateAvailability calls.
        Me.NameUpdateAvailabilityAsync(id, iTableID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub NameUpdateAvailabilityAsync(ByVal id As Long, ByVal iTableID As Integer, ByVal userState As Object)
        ' The SendOrPostCallback is built once per client instance and kept in a field, so
        ' repeated async calls reuse one delegate instead of creating a new one each time.
        If (Me.NameUpdateAvailabilityOperationCompleted Is Nothing) Then
            Me.NameUpdateAvailabilityOperationCompleted = AddressOf Me.OnNameUpdateAvailabilityOperationCompleted
        End If
        ' InvokeAsync returns at once while the request runs in the background. The stored
        ' callback later receives the outcome, and exceptions from the remote call are not thrown
        ' here but delivered through the event arguments' Error.
        Me.InvokeAsync("NameUpdateAvailability", New Object() {id, iTableID}, Me.NameUpdateAvailabilityOperationCompleted, userState)
    End Sub
    
    Private Sub OnNameUpdateAvailabilityOperationCompleted(ByVal arg As Object)
        ' Without a subscriber, a failed asynchronous NameUpdateAvailability call leaves no trace,
        ' whereas the blocking function throws.
        If (Not (Me.NameUpdateAvailabilityCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent NameUpdateAvailabilityCompleted(Me, New NameUpdateAvailabilityCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CleanupExpDetail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CleanupExpDetail(ByVal strServiceName As String) As String
        ' strServiceName is not checked here; whatever the caller passes, including Nothing, goes
        ' to the serializer as the single request parameter.
        Dim results() As Object = Me.Invoke("CleanupExpDetail", New Object() {strServiceName})
        ' CType of a Nothing element to String yields Nothing, so callers should allow for a
        ' Nothing result as well as an empty string.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub CleanupExpDetailAsync(ByVal strServiceName As String)
        ' Delegates to the three-argument overload so both entry points share one code path and
        ' one callback field.
        Me.CleanupExpDetailAsync(strServiceName, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CleanupExpDetailAsync(ByVal strServiceName As String, ByVal userState As Object)
        If (Me.CleanupExpDetailOperationCompleted Is Nothing) Then
            Me.CleanupExpDetailOperationCompleted = AddressOf Me.OnCleanupExpDetailOperationCompleted
        End If
        ' The one-element array must stay in step with the CleanupExpDetail signature, because
        ' Invoke and InvokeAsync match array items to the method's parameters by position.
        Me.InvokeAsync("CleanupExpDetail", New Object() {strServiceName}, Me.CleanupExpDetailOperationCompleted, userState)
    End Sub
    
    Private Sub OnCleanupExpDetailOperationCompleted(ByVal arg As Object)
        ' The same subscriber check as the other handlers applies; results of CleanupExpDetail
        ' calls started before a handler is attached are still delivered if a handler is attached
        ' before completion.
        If (Not (Me.CleanupExpDetailCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent CleanupExpDetailCompleted(Me, New CleanupExpDetailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/StopStartStopCleanupService", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function StopStartStopCleanupService() As String
        ' New Object(-1) {} declares an array whose upper bound is -1, which is an empty array.
        ' The wrapped request element therefore carries no parameters.
        Dim results() As Object = Me.Invoke("StopStartStopCleanupService", New Object(-1) {})
        ' The string reply comes back in results(0) like every other operation here, even though
        ' nothing was sent.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub StopStartStopCleanupServiceAsync()
        Me.StopStartStopCleanupServiceAsync(Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub StopStartStopCleanupServiceAsync(ByVal userState As Object)
        If (Me.StopStartStopCleanupServiceOperationCompleted Is Nothing) Then
            Me.StopStartStopCleanupServiceOperationCompleted = AddressOf Me.OnStopStartStopCleanupServiceOperationCompleted
        End If
        ' Uses the same empty-array form for the async path; the userState passed in comes back
        ' untouched in StopStartStopCleanupServiceCompletedEventArgs.
        Me.InvokeAsync("StopStartStopCleanupService", New Object(-1) {}, Me.StopStartStopCleanupServiceOperationCompleted, userState)
    End Sub
    
    Private Sub OnStopStartStopCleanupServiceOperationCompleted(ByVal arg As Object)
        ' Handlers attached after this check has run for a given reply do not see that reply.
        If (Not (Me.StopStartStopCleanupServiceCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent StopStartStopCleanupServiceCompleted(Me, New StopStartStopCleanupServiceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetNumberOfActiveUsers", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetNumberOfActiveUsers() As Integer
        ' Sends no parameters and reads a single Integer back.
        Dim results() As Object = Me.Invoke("GetNumberOfActiveUsers", New Object(-1) {})
        ' CType turns a Nothing element into 0, so a missing count cannot be told apart from a
        ' real count of zero.
        Return CType(results(0),Integer)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetNumberOfActiveUsersAsync()
        ' The user state is Nothing here, which is also what the completed event reports for it.
        Me.GetNumberOfActiveUsersAsync(Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetNumberOfActiveUsersAsync(ByVal userState As Object)
        If (Me.GetNumberOfActiveUsersOperationCompleted Is Nothing) Then
            Me.GetNumberOfActiveUsersOperationCompleted = AddressOf Me.OnGetNumberOfActiveUsersOperationCompleted
        End If
        ' Shares the lazily built GetNumberOfActiveUsersOperationCompleted delegate with every
        ' later asynchronous call on this instance.
        Me.InvokeAsync("GetNumberOfActiveUsers", New Object(-1) {}, Me.GetNumberOfActiveUsersOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetNumberOfActiveUsersOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetNumberOfActiveUsersCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetNumberOfActiveUsersCompleted(Me, New GetNumberOfActiveUsersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetNumberOfActiveQdmViewerUsers", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetNumberOfActiveQdmViewerUsers(ByVal iQdmViewerID As Long, ByVal verifyQdmViwer As Boolean) As Integer
        ' Both arguments are value types, so boxing them into the Object array copies their values
        ' at call time; later changes to the caller's variables do not alter the request.
        Dim results() As Object = Me.Invoke("GetNumberOfActiveQdmViewerUsers", New Object() {iQdmViewerID, verifyQdmViwer})
        Return CType(results(0),Integer)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetNumberOfActiveQdmViewerUsersAsync(ByVal iQdmViewerID As Long, ByVal verifyQdmViwer As Boolean)
        Me.GetNumberOfActiveQdmViewerUsersAsync(iQdmViewerID, verifyQdmViwer, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetNumberOfActiveQdmViewerUsersAsync(ByVal iQdmViewerID As Long, ByVal verifyQdmViwer As Boolean, ByVal userState As Object)
        If (Me.GetNumberOfActiveQdmViewerUsersOperationCompleted Is Nothing) Then
            Me.GetNumberOfActiveQdmViewerUsersOperationCompleted = AddressOf Me.OnGetNumberOfActiveQdmViewerUsersOperationCompleted
        End If
        ' Argument order here must match the synchronous call's array so that both paths send
        ' identical requests.
        Me.InvokeAsync("GetNumberOfActiveQdmViewerUsers", New Object() {iQdmViewerID, verifyQdmViwer}, Me.GetNumberOfActiveQdmViewerUsersOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetNumberOfActiveQdmViewerUsersOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetNumberOfActiveQdmViewerUsersCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers read the Integer count from the typed event arguments, which wrap the same
            ' Results array that the synchronous function indexes at 0.
            RaiseEvent GetNumberOfActiveQdmViewerUsersCompleted(Me, New GetNumberOfActiveQdmViewerUsersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetLegendList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetLegendList() As LegendListInformation()
        ' Takes no arguments and returns an array of LegendListInformation deserialized from the
        ' reply.
        Dim results() As Object = Me.Invoke("GetLegendList", New Object(-1) {})
        ' CType passes a Nothing element through unchanged, so callers must check for Nothing
        ' before iterating the returned array.
        Return CType(results(0),LegendListInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetLegendListAsync()
        Me.GetLegendListAsync(Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetLegendListAsync(ByVal userState As Object)
        If (Me.GetLegendListOperationCompleted Is Nothing) Then
            Me.GetLegendListOperationCompleted = AddressOf Me.OnGetLegendListOperationCompleted
        End If
        ' The empty parameter array mirrors the synchronous call.
        Me.InvokeAsync("GetLegendList", New Object(-1) {}, Me.GetLegendListOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetLegendListOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetLegendListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetLegendListCompleted(Me, New GetLegendListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetLegendListParameters", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SetLegendListParameters(ByVal objLLInformation As LegendListParametersInformation) As LegendListParametersInformation
        ' The LegendListParametersInformation argument is serialized into the request and the
        ' reply is deserialized into a separate object. The caller's instance is not updated, so
        ' server-side changes are visible only in the returned value.
        Dim results() As Object = Me.Invoke("SetLegendListParameters", New Object() {objLLInformation})
        Return CType(results(0),LegendListParametersInformation)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SetLegendListParametersAsync(ByVal objLLInformation As LegendListParametersInformation)
        Me.SetLegendListParametersAsync(objLLInformation, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetLegendListParametersAsync(ByVal objLLInformation As LegendListParametersInformation, ByVal userState As Object)
        If (Me.SetLegendListParametersOperationCompleted Is Nothing) Then
            Me.SetLegendListParametersOperationCompleted = AddressOf Me.OnSetLegendListParametersOperationCompleted
        End If
        ' The array holds a reference to objLLInformation rather than a copy, so the caller should
        ' leave that object unchanged until the Completed event fires.
        Me.InvokeAsync("SetLegendListParameters", New Object() {objLLInformation}, Me.SetLegendListParametersOperationCompleted, userState)
    End Sub
    
    Private Sub OnSetLegendListParametersOperationCompleted(ByVal arg As Object)
        If (Not (Me.SetLegendListParametersCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SetLegendListParametersCompleted(Me, New SetLegendListParametersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetAutopublishReportInfo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetAutopublishReportInfo(ByVal strAPReportName As String) As AutopublishReportInformation
        ' Sends one report name string and deserializes a single AutopublishReportInformation from
        ' the reply.
        Dim results() As Object = Me.Invoke("GetAutopublishReportInfo", New Object() {strAPReportName})
        ' A Nothing element stays Nothing after CType, so a caller must check the result before
        ' reading its members.
        Return CType(results(0),AutopublishReportInformation)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetAutopublishReportInfoAsync(ByVal strAPReportName As String)
        Me.GetAutopublishReportInfoAsync(strAPReportName, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetAutopublishReportInfoAsync(ByVal strAPReportName As String, ByVal userState As Object)
        If (Me.GetAutopublishReportInfoOperationCompleted Is Nothing) Then
            Me.GetAutopublishReportInfoOperationCompleted = AddressOf Me.OnGetAutopublishReportInfoOperationCompleted
        End If
        ' strAPReportName is forwarded unchanged; no trimming or null check happens on the client
        ' side.
        Me.InvokeAsync("GetAutopublishReportInfo", New Object() {strAPReportName}, Me.GetAutopublishReportInfoOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetAutopublishReportInfoOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetAutopublishReportInfoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetAutopublishReportInfoCompleted(Me, New GetAutopublishReportInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/VerifyAutopublishReportInfo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function VerifyAutopublishReportInfo(ByVal lDataSetID As Long, ByVal strAPReportName As String) As AutopublishReportInformation()
        ' lDataSetID and strAPReportName travel in that order. Unlike GetAutopublishReportInfo,
        ' the reply is an array of AutopublishReportInformation rather than a single item.
        Dim results() As Object = Me.Invoke("VerifyAutopublishReportInfo", New Object() {lDataSetID, strAPReportName})
        ' The cast yields Nothing if the reply element is Nothing, so callers should test for
        ' Nothing as well as for a zero-length array.
        Return CType(results(0),AutopublishReportInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub VerifyAutopublishReportInfoAsync(ByVal lDataSetID As Long, ByVal strAPReportName As String)
        Me.VerifyAutopublishReportInfoAsync(lDataSetID, strAPReportName, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub VerifyAutopublishReportInfoAsync(ByVal lDataSetID As Long, ByVal strAPReportName As String, ByVal userState As Object)
        If (Me.VerifyAutopublishReportInfoOperationCompleted Is Nothing) Then
            Me.VerifyAutopublishReportInfoOperationCompleted = AddressOf Me.OnVerifyAutopublishReportInfoOperationCompleted
        End If
        ' Keeps the same two-item order as the blocking call; swapping them would fail or misbind
        ' because Invoke matches by position.
        Me.InvokeAsync("VerifyAutopublishReportInfo", New Object() {lDataSetID, strAPReportName}, Me.VerifyAutopublishReportInfoOperationCompleted, userState)
    End Sub
    
    Private Sub OnVerifyAutopublishReportInfoOperationCompleted(ByVal arg As Object)
        If (Not (Me.VerifyAutopublishReportInfoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent VerifyAutopublishReportInfoCompleted(Me, New VerifyAutopublishReportInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetLegendListParameters", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetLegendListParameters(ByVal lAPReportID As Long) As LegendListParametersInformation
        ' Takes a Long report identifier and returns one LegendListParametersInformation built
        ' from the reply.
        Dim results() As Object = Me.Invoke("GetLegendListParameters", New Object() {lAPReportID})
        Return CType(results(0),LegendListParametersInformation)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetLegendListParametersAsync(ByVal lAPReportID As Long)
        Me.GetLegendListParametersAsync(lAPReportID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetLegendListParametersAsync(ByVal lAPReportID As Long, ByVal userState As Object)
        If (Me.GetLegendListParametersOperationCompleted Is Nothing) Then
            Me.GetLegendListParametersOperationCompleted = AddressOf Me.OnGetLegendListParametersOperationCompleted
        End If
        ' The Long identifier is boxed into the array, so its value is fixed at the moment this
        ' call is made.
        Me.InvokeAsync("GetLegendListParameters", New Object() {lAPReportID}, Me.GetLegendListParametersOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetLegendListParametersOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetLegendListParametersCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetLegendListParametersCompleted(Me, New GetLegendListParametersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateLegendListParameters", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdateLegendListParameters(ByVal objLLInformation As LegendListParametersInformation) As LegendListParametersInformation
        ' Same request and reply shape as SetLegendListParameters, with a different SOAP action;
        ' the returned object is new and separate from objLLInformation.
        Dim results() As Object = Me.Invoke("UpdateLegendListParameters", New Object() {objLLInformation})
        Return CType(results(0),LegendListParametersInformation)
    End Function
    
    '''<remarks/>
    Public Overloads Sub UpdateLegendListParametersAsync(ByVal objLLInformation As LegendListParametersInformation)
        Me.UpdateLegendListParametersAsync(objLLInformation, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UpdateLegendListParametersAsync(ByVal objLLInformation As LegendListParametersInformation, ByVal userState As Object)
        If (Me.UpdateLegendListParametersOperationCompleted Is Nothing) Then
            Me.UpdateLegendListParametersOperationCompleted = AddressOf Me.OnUpdateLegendListParametersOperationCompleted
        End If
        ' As with the other object-argument operations, objLLInformation is referenced, not
        ' copied, while the request is pending.
        Me.InvokeAsync("UpdateLegendListParameters", New Object() {objLLInformation}, Me.UpdateLegendListParametersOperationCompleted, userState)
    End Sub
    
    Private Sub OnUpdateLegendListParametersOperationCompleted(ByVal arg As Object)
        If (Not (Me.UpdateLegendListParametersCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent UpdateLegendListParametersCompleted(Me, New UpdateLegendListParametersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteLegendListParameters", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DeleteLegendListParameters(ByVal objLLInformation As LegendListParametersInformation) As LegendListParametersInformation
        ' Sends a whole LegendListParametersInformation rather than just an identifier, and still
        ' returns one deserialized from the reply.
        Dim results() As Object = Me.Invoke("DeleteLegendListParameters", New Object() {objLLInformation})
        ' CType leaves a Nothing element as Nothing, which callers must allow for before reading
        ' the result.
        Return CType(results(0),LegendListParametersInformation)
    End Function
    
    '''<remarks/>
    Public Overloads Sub DeleteLegendListParametersAsync(ByVal objLLInformation As LegendListParametersInformation)
        Me.DeleteLegendListParametersAsync(objLLInformation, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeleteLegendListParametersAsync(ByVal objLLInformation As LegendListParametersInformation, ByVal userState As Object)
        If (Me.DeleteLegendListParametersOperationCompleted Is Nothing) Then
            Me.DeleteLegendListParametersOperationCompleted = AddressOf Me.OnDeleteLegendListParametersOperationCompleted
        End If
        ' Completion is routed to OnDeleteLegendListParametersOperationCompleted through the
        ' stored callback field.
        Me.InvokeAsync("DeleteLegendListParameters", New Object() {objLLInformation}, Me.DeleteLegendListParametersOperationCompleted, userState)
    End Sub
    
    Private Sub OnDeleteLegendListParametersOperationCompleted(ByVal arg As Object)
        If (Not (Me.DeleteLegendListParametersCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent DeleteLegendListParametersCompleted(Me, New DeleteLegendListParametersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetGenericIDByName", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetGenericIDByName(ByVal iTableID As Integer, ByVal strName As String) As DcsGenericInformation()
        ' iTableID is sent before strName; the reply is an array of DcsGenericInformation that may
        ' be Nothing after the cast.
        Dim results() As Object = Me.Invoke("GetGenericIDByName", New Object() {iTableID, strName})
        Return CType(results(0),DcsGenericInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetGenericIDByNameAsync(ByVal iTableID As Integer, ByVal strName As String)
        Me.GetGenericIDByNameAsync(iTableID, strName, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetGenericIDByNameAsync(ByVal iTableID As Integer, ByVal strName As String, ByVal userState As Object)
        If (Me.GetGenericIDByNameOperationCompleted Is Nothing) Then
            Me.GetGenericIDByNameOperationCompleted = AddressOf Me.OnGetGenericIDByNameOperationCompleted
        End If
        ' Keeps the same iTableID, strName order as the blocking call.
        Me.InvokeAsync("GetGenericIDByName", New Object() {iTableID, strName}, Me.GetGenericIDByNameOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetGenericIDByNameOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetGenericIDByNameCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetGenericIDByNameCompleted(Me, New GetGenericIDByNameCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteRecordByID", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DeleteRecordByID(ByVal iTableID As Integer, ByVal lID As Long) As DcsGenericInformation()
        ' Takes the same two kinds of argument as GetRecordsCountByID but under a different SOAP
        ' action, and returns its own DcsGenericInformation array.
        Dim results() As Object = Me.Invoke("DeleteRecordByID", New Object() {iTableID, lID})
        Return CType(results(0),DcsGenericInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub DeleteRecordByIDAsync(ByVal iTableID As Integer, ByVal lID As Long)
        Me.DeleteRecordByIDAsync(iTableID, lID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeleteRecordByIDAsync(ByVal iTableID As Integer, ByVal lID As Long, ByVal userState As Object)
        If (Me.DeleteRecordByIDOperationCompleted Is Nothing) Then
            Me.DeleteRecordByIDOperationCompleted = AddressOf Me.OnDeleteRecordByIDOperationCompleted
        End If
        ' Boxed iTableID and lID values are copied into the array, so later changes to the
        ' caller's variables do not affect the pending request.
        Me.InvokeAsync("DeleteRecordByID", New Object() {iTableID, lID}, Me.DeleteRecordByIDOperationCompleted, userState)
    End Sub
    
    Private Sub OnDeleteRecordByIDOperationCompleted(ByVal arg As Object)
        If (Not (Me.DeleteRecordByIDCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent DeleteRecordByIDCompleted(Me, New DeleteRecordByIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetRecordsCountByID", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetRecordsCountByID(ByVal iTableID As Integer, ByVal lID As Long) As DcsGenericInformation()
        ' Returns the DcsGenericInformation array from results(0), which CType leaves as Nothing
        ' when the element is Nothing.
        Dim results() As Object = Me.Invoke("GetRecordsCountByID", New Object() {iTableID, lID})
        Return CType(results(0),DcsGenericInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetRecordsCountByIDAsync(ByVal iTableID As Integer, ByVal lID As Long)
        Me.GetRecordsCountByIDAsync(iTableID, lID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetRecordsCountByIDAsync(ByVal iTableID As Integer, ByVal lID As Long, ByVal userState As Object)
        ' Builds the callback delegate on first use, like every other Async overload here.
        If (Me.GetRecordsCountByIDOperationCompleted Is Nothing) Then
            Me.GetRecordsCountByIDOperationCompleted = AddressOf Me.OnGetRecordsCountByIDOperationCompleted
        End If
        ' Completion goes through the stored GetRecordsCountByIDOperationCompleted callback with
        ' userState attached.
        Me.InvokeAsync("GetRecordsCountByID", New Object() {iTableID, lID}, Me.GetRecordsCountByIDOperationCompleted, userState)
    End Sub
    
End Class
