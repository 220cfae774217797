' Client-side SOAP calls to a remote web service over HTTP, covering group-scoped lookups of
' business units, suppliers, customers, programs and contacts, an expiry date query, configuration
' checks and updates, and summary report type reads and writes. Each operation has three entry
' points: a blocking function that calls Invoke and casts element 0 of the returned array, a short
' Async overload that forwards Nothing as userState, and a full Async overload that caches a
' completion callback and calls InvokeAsync. When an asynchronous call ends, the matching private
' On...OperationCompleted method wraps the InvokeCompletedEventArgs in an operation-specific args
' object and raises the public Completed event. The shared state is the cached callback delegates
' and the endpoint settings inherited from SoapHttpClientProtocol. Option Strict Off allows
' implicit narrowing and late binding throughout.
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
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetBusinessIdExpDate", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetBusinessIdExpDate(ByVal iGroup As Integer, ByVal iLevel As Integer) As Date
        ' Invoke looks up this operation's SOAP metadata by the name string, so the string must
        ' match this function's name. The array is serialized in order as the children of the
        ' wrapped request element, and each child is named after its parameter. Renaming or
        ' reordering iGroup and iLevel therefore changes the message on the wire.
        Dim results() As Object = Me.Invoke("GetBusinessIdExpDate", New Object() {iGroup, iLevel})
        ' Element 0 of the results array holds the return value. A SOAP fault is thrown by Invoke
        ' before this line runs. If results(0) were Nothing, CType would give the default Date
        ' instead of throwing.
        Return CType(results(0),Date)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetBusinessIdExpDateAsync(ByVal iGroup As Integer, ByVal iLevel As Integer)
        ' Because userState is Nothing, the completed event's UserState is Nothing too.
        ' Overlapping calls started through this overload cannot be told apart by their handlers.
        Me.GetBusinessIdExpDateAsync(iGroup, iLevel, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetBusinessIdExpDateAsync(ByVal iGroup As Integer, ByVal iLevel As Integer, ByVal userState As Object)
        ' The callback delegate is created on first use and stored in a field. Every later
        ' asynchronous call of this operation reuses the same SendOrPostCallback instead of
        ' allocating a new one.
        If (Me.GetBusinessIdExpDateOperationCompleted Is Nothing) Then
            ' AddressOf binds to this instance, so the cached delegate always routes completions
            ' back to this proxy object's event.
            Me.GetBusinessIdExpDateOperationCompleted = AddressOf Me.OnGetBusinessIdExpDateOperationCompleted
        End If
        ' InvokeAsync returns at once. When the call finishes, the callback receives an
        ' InvokeCompletedEventArgs carrying the results array, any error, the cancelled flag and
        ' this userState. Under the event-based async pattern, the callback is posted to the
        ' synchronization context that was current when the call started.
        Me.InvokeAsync("GetBusinessIdExpDate", New Object() {iGroup, iLevel}, Me.GetBusinessIdExpDateOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs when the asynchronous call ends, whether it succeeded, failed or was cancelled. The
    ''' parameter is typed Object because SendOrPostCallback passes a single Object.
    ''' </summary>
    Private Sub OnGetBusinessIdExpDateOperationCompleted(ByVal arg As Object)
        ' GetBusinessIdExpDateCompletedEvent is the hidden backing field that VB creates for the
        ' GetBusinessIdExpDateCompleted event. With no handler attached it is Nothing, so the
        ' outcome, including any error, is dropped without building event args.
        If (Not (Me.GetBusinessIdExpDateCompletedEvent) Is Nothing) Then
            ' InvokeAsync hands its callback an InvokeCompletedEventArgs, so this cast matches
            ' what arrives in arg.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results is forwarded unread, and the typed result is extracted later by the args
            ' class. Handlers should check Error and Cancelled before using it.
            RaiseEvent GetBusinessIdExpDateCompleted(Me, New GetBusinessIdExpDateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetBussinesListByGroupID", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetBussinesListByGroupID(ByVal iGroupID As Integer) As BusUnitInformation()
        ' The single Integer goes out as an xs:int element named iGroupID inside the request
        ' wrapper. The name string must still equal this function's name for Invoke to find the
        ' operation.
        Dim results() As Object = Me.Invoke("GetBussinesListByGroupID", New Object() {iGroupID})
        ' The response is deserialized into a BusUnitInformation array. If results(0) is Nothing,
        ' CType returns Nothing rather than an empty array, so callers should test for Nothing
        ' before looping.
        Return CType(results(0),BusUnitInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetBussinesListByGroupIDAsync(ByVal iGroupID As Integer)
        ' Forwards Nothing as userState, which the completion handler then sees in UserState.
        Me.GetBussinesListByGroupIDAsync(iGroupID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetBussinesListByGroupIDAsync(ByVal iGroupID As Integer, ByVal userState As Object)
        ' This uses the same lazy caching as the other operations. Each operation has its own
        ' field, so its callback raises only its own Completed event.
        If (Me.GetBussinesListByGroupIDOperationCompleted Is Nothing) Then
            Me.GetBussinesListByGroupIDOperationCompleted = AddressOf Me.OnGetBussinesListByGroupIDOperationCompleted
        End If
        ' The argument array must list values in the same order as the synchronous call, or the
        ' request would differ between the two paths.
        Me.InvokeAsync("GetBussinesListByGroupID", New Object() {iGroupID}, Me.GetBussinesListByGroupIDOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion path for the business unit list. It follows the same steps as the other handlers
    ''' but builds GetBussinesListByGroupIDCompletedEventArgs.
    ''' </summary>
    Private Sub OnGetBussinesListByGroupIDOperationCompleted(ByVal arg As Object)
        ' Skips all work when no handler is subscribed to GetBussinesListByGroupIDCompleted.
        If (Not (Me.GetBussinesListByGroupIDCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The object passed as sender is this proxy, so one handler can serve several proxy
            ' instances and tell them apart.
            RaiseEvent GetBussinesListByGroupIDCompleted(Me, New GetBussinesListByGroupIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetSupplierListByGroupID", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSupplierListByGroupID(ByVal iGroupID As Integer) As SupplierInformation()
        ' Same single-parameter wrapped request as the business unit lookup, sent under the
        ' GetSupplierListByGroupID operation.
        Dim results() As Object = Me.Invoke("GetSupplierListByGroupID", New Object() {iGroupID})
        ' A missing result yields Nothing here, not a zero-length SupplierInformation array.
        Return CType(results(0),SupplierInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetSupplierListByGroupIDAsync(ByVal iGroupID As Integer)
        ' Convenience overload with no caller state.
        Me.GetSupplierListByGroupIDAsync(iGroupID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetSupplierListByGroupIDAsync(ByVal iGroupID As Integer, ByVal userState As Object)
        ' The delegate is created only when the field is still Nothing, so repeated calls do not
        ' replace it.
        If (Me.GetSupplierListByGroupIDOperationCompleted Is Nothing) Then
            Me.GetSupplierListByGroupIDOperationCompleted = AddressOf Me.OnGetSupplierListByGroupIDOperationCompleted
        End If
        ' Completion is signalled through OnGetSupplierListByGroupIDOperationCompleted via the
        ' cached delegate.
        Me.InvokeAsync("GetSupplierListByGroupID", New Object() {iGroupID}, Me.GetSupplierListByGroupIDOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetSupplierListByGroupIDOperationCompleted(ByVal arg As Object)
        ' With no subscriber, a finished supplier request is discarded, and any error goes
        ' unobserved.
        If (Not (Me.GetSupplierListByGroupIDCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The four parts of invokeArgs are copied in the order that the
            ' GetSupplierListByGroupIDCompletedEventArgs constructor takes them: results, error,
            ' cancelled, state.
            RaiseEvent GetSupplierListByGroupIDCompleted(Me, New GetSupplierListByGroupIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetCustomerListByGroupID", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetCustomerListByGroupID(ByVal iGroupID As Integer) As CustomerInformation()
        ' Request for customer records of one group, keyed by the xs:int element iGroupID.
        Dim results() As Object = Me.Invoke("GetCustomerListByGroupID", New Object() {iGroupID})
        ' The cast succeeds only if the serializer produced a CustomerInformation array or
        ' Nothing. Any other shape throws InvalidCastException here.
        Return CType(results(0),CustomerInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetCustomerListByGroupIDAsync(ByVal iGroupID As Integer)
        ' Delegates to the full overload with Nothing as userState.
        Me.GetCustomerListByGroupIDAsync(iGroupID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetCustomerListByGroupIDAsync(ByVal iGroupID As Integer, ByVal userState As Object)
        ' The callback for customer lists is cached on first asynchronous use.
        If (Me.GetCustomerListByGroupIDOperationCompleted Is Nothing) Then
            Me.GetCustomerListByGroupIDOperationCompleted = AddressOf Me.OnGetCustomerListByGroupIDOperationCompleted
        End If
        ' The same argument order is used as in the blocking GetCustomerListByGroupID.
        Me.InvokeAsync("GetCustomerListByGroupID", New Object() {iGroupID}, Me.GetCustomerListByGroupIDOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetCustomerListByGroupIDOperationCompleted(ByVal arg As Object)
        ' The customer-list result is only surfaced when GetCustomerListByGroupIDCompleted has a
        ' handler.
        If (Not (Me.GetCustomerListByGroupIDCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the raw results for handlers of GetCustomerListByGroupIDCompleted.
            RaiseEvent GetCustomerListByGroupIDCompleted(Me, New GetCustomerListByGroupIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetProgramListByGroupID", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetProgramListByGroupID(ByVal iGroupID As Integer) As ProgramInformation()
        ' Program records are requested for one group id with the same wrapped literal encoding as
        ' the other list calls.
        Dim results() As Object = Me.Invoke("GetProgramListByGroupID", New Object() {iGroupID})
        ' Returns the deserialized ProgramInformation array, or Nothing when results(0) is
        ' Nothing.
        Return CType(results(0),ProgramInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetProgramListByGroupIDAsync(ByVal iGroupID As Integer)
        ' Nothing as userState leaves handlers without a way to match this call.
        Me.GetProgramListByGroupIDAsync(iGroupID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetProgramListByGroupIDAsync(ByVal iGroupID As Integer, ByVal userState As Object)
        ' Lazy creation of the program-list callback, shared by all later asynchronous program
        ' requests on this proxy.
        If (Me.GetProgramListByGroupIDOperationCompleted Is Nothing) Then
            Me.GetProgramListByGroupIDOperationCompleted = AddressOf Me.OnGetProgramListByGroupIDOperationCompleted
        End If
        ' Starts the program-list call without blocking the caller.
        Me.InvokeAsync("GetProgramListByGroupID", New Object() {iGroupID}, Me.GetProgramListByGroupIDOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetProgramListByGroupIDOperationCompleted(ByVal arg As Object)
        ' Nothing is raised if no code listens to GetProgramListByGroupIDCompleted.
        If (Not (Me.GetProgramListByGroupIDCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Builds GetProgramListByGroupIDCompletedEventArgs from the completed call and raises
            ' the event.
            RaiseEvent GetProgramListByGroupIDCompleted(Me, New GetProgramListByGroupIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CheckCustomHlcSetupForDatasource", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CheckCustomHlcSetupForDatasource(ByVal dsID As Long) As Boolean
        ' dsID is a Long, so it goes on the wire as xs:long, a 64-bit value. Values beyond Integer
        ' range pass through unchanged.
        Dim results() As Object = Me.Invoke("CheckCustomHlcSetupForDatasource", New Object() {dsID})
        ' CType of Nothing to Boolean gives False, so an empty result reads as False instead of
        ' raising an error.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Overloads Sub CheckCustomHlcSetupForDatasourceAsync(ByVal dsID As Long)
        ' Forwards with no user state.
        Me.CheckCustomHlcSetupForDatasourceAsync(dsID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CheckCustomHlcSetupForDatasourceAsync(ByVal dsID As Long, ByVal userState As Object)
        ' Caches the callback for CheckCustomHlcSetupForDatasource on first use.
        If (Me.CheckCustomHlcSetupForDatasourceOperationCompleted Is Nothing) Then
            Me.CheckCustomHlcSetupForDatasourceOperationCompleted = AddressOf Me.OnCheckCustomHlcSetupForDatasourceOperationCompleted
        End If
        ' Sends the same single xs:long argument as the blocking version.
        Me.InvokeAsync("CheckCustomHlcSetupForDatasource", New Object() {dsID}, Me.CheckCustomHlcSetupForDatasourceOperationCompleted, userState)
    End Sub
    
    Private Sub OnCheckCustomHlcSetupForDatasourceOperationCompleted(ByVal arg As Object)
        ' Checks the hidden event field so that args are only built when a handler exists.
        If (Not (Me.CheckCustomHlcSetupForDatasourceCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers receive the Boolean result wrapped in
            ' CheckCustomHlcSetupForDatasourceCompletedEventArgs along with error and cancellation
            ' status.
            RaiseEvent CheckCustomHlcSetupForDatasourceCompleted(Me, New CheckCustomHlcSetupForDatasourceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateHlcStdConfig", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdateHlcStdConfig(ByVal info As HLCLevelOneInformaion) As String
        ' The HLCLevelOneInformaion object is serialized by XmlSerializer as the info element. Its
        ' public fields and properties become child elements, so changing that type's members
        ' changes the request.
        Dim results() As Object = Me.Invoke("UpdateHlcStdConfig", New Object() {info})
        ' The service's reply is returned as a String with no parsing or checking.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub UpdateHlcStdConfigAsync(ByVal info As HLCLevelOneInformaion)
        ' Overload without user state.
        Me.UpdateHlcStdConfigAsync(info, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UpdateHlcStdConfigAsync(ByVal info As HLCLevelOneInformaion, ByVal userState As Object)
        ' The update callback is created once and kept for reuse.
        If (Me.UpdateHlcStdConfigOperationCompleted Is Nothing) Then
            Me.UpdateHlcStdConfigOperationCompleted = AddressOf Me.OnUpdateHlcStdConfigOperationCompleted
        End If
        ' The info object is serialized when the request is written, so changes to it before the
        ' call is sent may be included.
        Me.InvokeAsync("UpdateHlcStdConfig", New Object() {info}, Me.UpdateHlcStdConfigOperationCompleted, userState)
    End Sub
    
    Private Sub OnUpdateHlcStdConfigOperationCompleted(ByVal arg As Object)
        ' Without a subscriber, the outcome of the asynchronous update, including a failure, is
        ' never reported.
        If (Not (Me.UpdateHlcStdConfigCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises UpdateHlcStdConfigCompleted with the wrapped results.
            RaiseEvent UpdateHlcStdConfigCompleted(Me, New UpdateHlcStdConfigCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/IsStdHlcIncluded", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function IsStdHlcIncluded(ByVal dsID As Long, ByVal partID As Long, ByVal datasetID As Long) As String
        ' Three xs:long values are sent in the order dsID, partID, datasetID. Swapping two Long
        ' arguments compiles fine but sends different values.
        Dim results() As Object = Me.Invoke("IsStdHlcIncluded", New Object() {dsID, partID, datasetID})
        ' The answer comes back as a String and is returned as is, so callers must interpret its
        ' text themselves.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub IsStdHlcIncludedAsync(ByVal dsID As Long, ByVal partID As Long, ByVal datasetID As Long)
        ' Passes Nothing as the fourth argument, userState.
        Me.IsStdHlcIncludedAsync(dsID, partID, datasetID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub IsStdHlcIncludedAsync(ByVal dsID As Long, ByVal partID As Long, ByVal datasetID As Long, ByVal userState As Object)
        ' Caches the completion callback for IsStdHlcIncluded.
        If (Me.IsStdHlcIncludedOperationCompleted Is Nothing) Then
            Me.IsStdHlcIncludedOperationCompleted = AddressOf Me.OnIsStdHlcIncludedOperationCompleted
        End If
        ' The three values keep the same order as in the blocking call.
        Me.InvokeAsync("IsStdHlcIncluded", New Object() {dsID, partID, datasetID}, Me.IsStdHlcIncludedOperationCompleted, userState)
    End Sub
    
    Private Sub OnIsStdHlcIncludedOperationCompleted(ByVal arg As Object)
        ' Skips raising the event when IsStdHlcIncludedCompleted has no handlers.
        If (Not (Me.IsStdHlcIncludedCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Packs the String result and status into IsStdHlcIncludedCompletedEventArgs.
            RaiseEvent IsStdHlcIncludedCompleted(Me, New IsStdHlcIncludedCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateContactByGroupID", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdateContactByGroupID(ByVal lContactID As Long, ByVal iGroupID As Integer) As ContactInformation
        ' lContactID goes out as xs:long and iGroupID as xs:int, in that order.
        Dim results() As Object = Me.Invoke("UpdateContactByGroupID", New Object() {lContactID, iGroupID})
        ' A single ContactInformation is returned, not an array. If results(0) is Nothing, the
        ' result is Nothing.
        Return CType(results(0),ContactInformation)
    End Function
    
    '''<remarks/>
    Public Overloads Sub UpdateContactByGroupIDAsync(ByVal lContactID As Long, ByVal iGroupID As Integer)
        ' Short overload without caller state.
        Me.UpdateContactByGroupIDAsync(lContactID, iGroupID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UpdateContactByGroupIDAsync(ByVal lContactID As Long, ByVal iGroupID As Integer, ByVal userState As Object)
        ' Lazy one-time creation of the contact update callback.
        If (Me.UpdateContactByGroupIDOperationCompleted Is Nothing) Then
            Me.UpdateContactByGroupIDOperationCompleted = AddressOf Me.OnUpdateContactByGroupIDOperationCompleted
        End If
        ' Starts the contact update without blocking the caller.
        Me.InvokeAsync("UpdateContactByGroupID", New Object() {lContactID, iGroupID}, Me.UpdateContactByGroupIDOperationCompleted, userState)
    End Sub
    
    Private Sub OnUpdateContactByGroupIDOperationCompleted(ByVal arg As Object)
        ' Results of the contact update are dropped if no handler is attached.
        If (Not (Me.UpdateContactByGroupIDCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the results for UpdateContactByGroupIDCompleted handlers.
            RaiseEvent UpdateContactByGroupIDCompleted(Me, New UpdateContactByGroupIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetContactListByGroup", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetContactListByGroup(ByVal groupId As Integer, ByVal iColumn As Integer, ByVal strSearch As String) As ContactInformation()
        ' Sends groupId, iColumn and strSearch as child elements named after these parameters. The
        ' service decides how iColumn and strSearch filter the list.
        Dim results() As Object = Me.Invoke("GetContactListByGroup", New Object() {groupId, iColumn, strSearch})
        ' The cast yields a ContactInformation array, or Nothing if the response carried none.
        Return CType(results(0),ContactInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetContactListByGroupAsync(ByVal groupId As Integer, ByVal iColumn As Integer, ByVal strSearch As String)
        ' Forwards all three search values with Nothing as userState.
        Me.GetContactListByGroupAsync(groupId, iColumn, strSearch, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetContactListByGroupAsync(ByVal groupId As Integer, ByVal iColumn As Integer, ByVal strSearch As String, ByVal userState As Object)
        ' The contact-list callback is created once per proxy instance.
        If (Me.GetContactListByGroupOperationCompleted Is Nothing) Then
            Me.GetContactListByGroupOperationCompleted = AddressOf Me.OnGetContactListByGroupOperationCompleted
        End If
        ' The three-value argument array must keep the same order as the synchronous call.
        Me.InvokeAsync("GetContactListByGroup", New Object() {groupId, iColumn, strSearch}, Me.GetContactListByGroupOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetContactListByGroupOperationCompleted(ByVal arg As Object)
        ' No event args are built unless GetContactListByGroupCompleted has a subscriber.
        If (Not (Me.GetContactListByGroupCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises GetContactListByGroupCompleted with the raw results and status.
            RaiseEvent GetContactListByGroupCompleted(Me, New GetContactListByGroupCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetSummaryReportTypeList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSummaryReportTypeList(ByVal iTypeId As Long) As SummaryReportTypeInformation()
        ' iTypeId is declared Long, so it is sent as xs:long despite its prefix.
        Dim results() As Object = Me.Invoke("GetSummaryReportTypeList", New Object() {iTypeId})
        ' Returns a SummaryReportTypeInformation array, or Nothing when results(0) is Nothing.
        Return CType(results(0),SummaryReportTypeInformation())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetSummaryReportTypeListAsync(ByVal iTypeId As Long)
        ' Overload that supplies no user state.
        Me.GetSummaryReportTypeListAsync(iTypeId, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetSummaryReportTypeListAsync(ByVal iTypeId As Long, ByVal userState As Object)
        ' Caches the callback for report type list completions.
        If (Me.GetSummaryReportTypeListOperationCompleted Is Nothing) Then
            Me.GetSummaryReportTypeListOperationCompleted = AddressOf Me.OnGetSummaryReportTypeListOperationCompleted
        End If
        ' Sends the same single xs:long argument as the blocking call.
        Me.InvokeAsync("GetSummaryReportTypeList", New Object() {iTypeId}, Me.GetSummaryReportTypeListOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetSummaryReportTypeListOperationCompleted(ByVal arg As Object)
        ' Completion is ignored without a GetSummaryReportTypeListCompleted handler.
        If (Not (Me.GetSummaryReportTypeListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Builds GetSummaryReportTypeListCompletedEventArgs and raises the event.
            RaiseEvent GetSummaryReportTypeListCompleted(Me, New GetSummaryReportTypeListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateSummaryReportType", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdateSummaryReportType(ByVal typeInfo As SummaryReportTypeInformation) As String
        ' The typeInfo object is serialized in full by XmlSerializer as the typeInfo element of
        ' the request.
        Dim results() As Object = Me.Invoke("UpdateSummaryReportType", New Object() {typeInfo})
        ' The service's String reply is returned without interpretation.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub UpdateSummaryReportTypeAsync(ByVal typeInfo As SummaryReportTypeInformation)
        ' Forwards with Nothing as userState.
        Me.UpdateSummaryReportTypeAsync(typeInfo, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UpdateSummaryReportTypeAsync(ByVal typeInfo As SummaryReportTypeInformation, ByVal userState As Object)
        ' One cached callback serves every asynchronous report type update.
        If (Me.UpdateSummaryReportTypeOperationCompleted Is Nothing) Then
            Me.UpdateSummaryReportTypeOperationCompleted = AddressOf Me.OnUpdateSummaryReportTypeOperationCompleted
        End If
        ' Starts the report type update without blocking the caller.
        Me.InvokeAsync("UpdateSummaryReportType", New Object() {typeInfo}, Me.UpdateSummaryReportTypeOperationCompleted, userState)
    End Sub
    
    Private Sub OnUpdateSummaryReportTypeOperationCompleted(ByVal arg As Object)
        ' When UpdateSummaryReportTypeCompleted has no handler, the update result and any error
        ' are discarded.
        If (Not (Me.UpdateSummaryReportTypeCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises UpdateSummaryReportTypeCompleted with results, error, cancellation flag and
            ' user state.
            RaiseEvent UpdateSummaryReportTypeCompleted(Me, New UpdateSummaryReportTypeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

End Class
