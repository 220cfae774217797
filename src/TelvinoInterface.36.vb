' Client-side SOAP proxy members that send report, level-one and level-two configuration,
' data-source and setup-name requests to a remote web service through the SoapHttpClientProtocol
' base class. Each operation has a blocking function that calls Invoke and casts the first
' returned value, plus a pair of Async overloads that call InvokeAsync with a completion delegate
' created on first use and kept in a per-operation field. When an asynchronous call finishes, the
' base class hands an InvokeCompletedEventArgs to the matching private On...Completed method,
' which wraps it in an operation-specific args object and raises that operation's Completed event.
' The name string passed to Invoke or InvokeAsync must match a proxy method carrying the
' SoapDocumentMethod attribute. The argument array must list values in that method's parameter
' order.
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
    ''' Starts the GetManagementReportListByID request without blocking and returns at once. The
    ''' reply arrives later through OnGetManagementReportListByIDOperationCompleted. The userState
    ''' object comes back unchanged in the completed event args, so a handler can tell overlapping
    ''' calls of this operation apart.
    ''' </summary>
    Public Overloads Sub GetManagementReportListByIDAsync(ByVal wUserID As Long, ByVal reportBy As Integer, ByVal ID As Long, ByVal iAreaID As Integer, ByVal userState As Object)
        ' The completion delegate is built only on the first asynchronous call through this proxy
        ' instance and then reused. Every later call of this operation therefore shares the same
        ' field and callback.
        If (Me.GetManagementReportListByIDOperationCompleted Is Nothing) Then
            Me.GetManagementReportListByIDOperationCompleted = AddressOf Me.OnGetManagementReportListByIDOperationCompleted
        End If
        ' The four values are bound by position to the parameters of the
        ' GetManagementReportListByID proxy method. Reordering the array would put wUserID's value
        ' into another parameter's element of the request.
        Me.InvokeAsync("GetManagementReportListByID", New Object() {wUserID, reportBy, ID, iAreaID}, Me.GetManagementReportListByIDOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Receives the base class's completion notice. arg is typed as Object because the delegate
    ''' signature is general, and it is cast below to InvokeCompletedEventArgs.
    ''' </summary>
    Private Sub OnGetManagementReportListByIDOperationCompleted(ByVal arg As Object)
        ' GetManagementReportListByIDCompletedEvent is the hidden backing field Visual Basic
        ' creates for the event. When nobody has subscribed, it is Nothing and the finished call's
        ' results, including any error, are dropped without notice.
        If (Not (Me.GetManagementReportListByIDCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are passed on exactly as the base class
            ' reports them. Subscribers must check Error and Cancelled before using the result.
            RaiseEvent GetManagementReportListByIDCompleted(Me, New GetManagementReportListByIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Marks the method as a document/literal SOAP operation. The first argument becomes the
    ''' SOAPAction header, and request and response bodies use the given namespace. The Wrapped
    ''' style puts all parameters inside one element named after the operation.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetHighLevelReportWithPistPpPpk", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetHighLevelReportWithPistPpPpk(ByVal wUserID As Long, ByVal reportBy As Integer, ByVal ID As Long, ByVal iAreaID As Integer) As HLReportInformation()
        ' Invoke serializes the request, sends it over HTTP and blocks the calling thread until
        ' the reply is parsed. A SOAP fault from the server surfaces here as a SoapException
        ' rather than as a return value.
        Dim results() As Object = Me.Invoke("GetHighLevelReportWithPistPpPpk", New Object() {wUserID, reportBy, ID, iAreaID})
        ' The wrapped response has one return value, so index 0 holds the whole
        ' HLReportInformation array. If the reply carries no array, the cast gives Nothing rather
        ' than an empty array, so callers should test for Nothing before looping.
        Return CType(results(0),HLReportInformation())
    End Function
    
    ''' <summary>
    ''' Convenience overload that passes Nothing as userState. Without a state object, a handler
    ''' cannot tell the results of two overlapping calls of this operation apart.
    ''' </summary>
    Public Overloads Sub GetHighLevelReportWithPistPpPpkAsync(ByVal wUserID As Long, ByVal reportBy As Integer, ByVal ID As Long, ByVal iAreaID As Integer)
        Me.GetHighLevelReportWithPistPpPpkAsync(wUserID, reportBy, ID, iAreaID, Nothing)
    End Sub
    
    Public Overloads Sub GetHighLevelReportWithPistPpPpkAsync(ByVal wUserID As Long, ByVal reportBy As Integer, ByVal ID As Long, ByVal iAreaID As Integer, ByVal userState As Object)
        ' Same lazy setup as for the other operations: the field is tested for Nothing so that
        ' AddressOf runs only once per proxy instance.
        If (Me.GetHighLevelReportWithPistPpPpkOperationCompleted Is Nothing) Then
            Me.GetHighLevelReportWithPistPpPpkOperationCompleted = AddressOf Me.OnGetHighLevelReportWithPistPpPpkOperationCompleted
        End If
        ' For example, wUserID 7, reportBy 1, ID 42 and iAreaID 3 travel in that order as four
        ' child elements of the wrapped request. They reach the service exactly as they would
        ' through the synchronous function above.
        Me.InvokeAsync("GetHighLevelReportWithPistPpPpk", New Object() {wUserID, reportBy, ID, iAreaID}, Me.GetHighLevelReportWithPistPpPpkOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetHighLevelReportWithPistPpPpkOperationCompleted(ByVal arg As Object)
        ' Does nothing when no handler is attached to GetHighLevelReportWithPistPpPpkCompleted.
        ' Subscribe before calling the Async overload, because a handler added after completion
        ' never sees that result.
        If (Not (Me.GetHighLevelReportWithPistPpPpkCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the base class data in this operation's own args class, so subscribers receive
            ' the outcome through GetHighLevelReportWithPistPpPpkCompletedEventArgs rather than
            ' the raw Object array.
            RaiseEvent GetHighLevelReportWithPistPpPpkCompleted(Me, New GetHighLevelReportWithPistPpPpkCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetLevelOneInformation", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetLevelOneInformation(ByVal wUserID As Long) As HLCLevelOneInformaion()
        ' The single Long is the only parameter. Visual Basic Long is 64-bit, so it is serialized
        ' as an XML long value.
        Dim results() As Object = Me.Invoke("GetLevelOneInformation", New Object() {wUserID})
        ' The reply is deserialized into the declared return type inside Invoke. A response of
        ' another shape therefore fails there, and this cast only unboxes the
        ' HLCLevelOneInformaion array.
        Return CType(results(0),HLCLevelOneInformaion())
    End Function
    
    Public Overloads Sub GetLevelOneInformationAsync(ByVal wUserID As Long)
        ' Forwards to the overload below with Nothing as the state object.
        Me.GetLevelOneInformationAsync(wUserID, Nothing)
    End Sub
    
    ''' <summary>
    ''' Under the event-based asynchronous pattern, the Completed event is raised through the
    ''' synchronization context that was current when this method was called. In a UI application,
    ''' that lets handlers touch controls directly.
    ''' </summary>
    Public Overloads Sub GetLevelOneInformationAsync(ByVal wUserID As Long, ByVal userState As Object)
        If (Me.GetLevelOneInformationOperationCompleted Is Nothing) Then
            Me.GetLevelOneInformationOperationCompleted = AddressOf Me.OnGetLevelOneInformationOperationCompleted
        End If
        ' Only wUserID is sent. The delegate passed here is the one set up above, and the base
        ' class calls it once the call completes, fails or is cancelled.
        Me.InvokeAsync("GetLevelOneInformation", New Object() {wUserID}, Me.GetLevelOneInformationOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetLevelOneInformationOperationCompleted(ByVal arg As Object)
        ' If no handler is attached to GetLevelOneInformationCompleted, the reply is discarded
        ' after the request has already been paid for.
        If (Not (Me.GetLevelOneInformationCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Builds GetLevelOneInformationCompletedEventArgs from the four values the base class
            ' supplies, and raises the event with this proxy as the sender.
            RaiseEvent GetLevelOneInformationCompleted(Me, New GetLevelOneInformationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same SOAP settings as the other operations; only the action and the wrapper element name
    ''' differ. Both must keep matching the service contract, or the server will reject or misroute
    ''' the request.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetLevelOneInformationByConfigID", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetLevelOneInformationByConfigID(ByVal wUserID As Long, ByVal lConfigID As Long) As HLCLevelOneInformaion()
        ' wUserID goes first and lConfigID second, matching this method's parameter order. Both
        ' are Long and travel as XML long values.
        Dim results() As Object = Me.Invoke("GetLevelOneInformationByConfigID", New Object() {wUserID, lConfigID})
        ' Returns the same HLCLevelOneInformaion array type as GetLevelOneInformation. The
        ' configuration ID is only forwarded to the service and is not applied on the client.
        Return CType(results(0),HLCLevelOneInformaion())
    End Function
    
    Public Overloads Sub GetLevelOneInformationByConfigIDAsync(ByVal wUserID As Long, ByVal lConfigID As Long)
        ' Convenience overload with Nothing as userState.
        Me.GetLevelOneInformationByConfigIDAsync(wUserID, lConfigID, Nothing)
    End Sub
    
    Public Overloads Sub GetLevelOneInformationByConfigIDAsync(ByVal wUserID As Long, ByVal lConfigID As Long, ByVal userState As Object)
        If (Me.GetLevelOneInformationByConfigIDOperationCompleted Is Nothing) Then
            Me.GetLevelOneInformationByConfigIDOperationCompleted = AddressOf Me.OnGetLevelOneInformationByConfigIDOperationCompleted
        End If
        ' The two IDs are sent in the same order as in the synchronous call above. The reply
        ' reaches subscribers of GetLevelOneInformationByConfigIDCompleted.
        Me.InvokeAsync("GetLevelOneInformationByConfigID", New Object() {wUserID, lConfigID}, Me.GetLevelOneInformationByConfigIDOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetLevelOneInformationByConfigIDOperationCompleted(ByVal arg As Object)
        ' No subscriber means no event and no error report for this operation.
        If (Not (Me.GetLevelOneInformationByConfigIDCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Cancelled is set when the call was stopped through the base class's CancelAsync with
            ' the same userState. In that case no usable result accompanies the event.
            RaiseEvent GetLevelOneInformationByConfigIDCompleted(Me, New GetLevelOneInformationByConfigIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetHLCStatistics", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetHLCStatistics(ByVal dsID As Long) As HLCStatisticsInformation()
        ' dsID is the only value sent, and the client does not check it. A zero or negative ID
        ' reaches the service unchanged.
        Dim results() As Object = Me.Invoke("GetHLCStatistics", New Object() {dsID})
        ' Index 0 of the results holds the deserialized HLCStatisticsInformation array, or Nothing
        ' when the reply carries none.
        Return CType(results(0),HLCStatisticsInformation())
    End Function
    
    Public Overloads Sub GetHLCStatisticsAsync(ByVal dsID As Long)
        ' Convenience overload that passes Nothing as userState.
        Me.GetHLCStatisticsAsync(dsID, Nothing)
    End Sub
    
    Public Overloads Sub GetHLCStatisticsAsync(ByVal dsID As Long, ByVal userState As Object)
        If (Me.GetHLCStatisticsOperationCompleted Is Nothing) Then
            Me.GetHLCStatisticsOperationCompleted = AddressOf Me.OnGetHLCStatisticsOperationCompleted
        End If
        ' Sends only dsID, like the synchronous call. The result array reaches subscribers through
        ' GetHLCStatisticsCompletedEventArgs.
        Me.InvokeAsync("GetHLCStatistics", New Object() {dsID}, Me.GetHLCStatisticsOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetHLCStatisticsOperationCompleted(ByVal arg As Object)
        ' The event field test prevents the cast and the args allocation when no one listens.
        If (Not (Me.GetHLCStatisticsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetHLCStatisticsCompleted(Me, New GetHLCStatisticsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetHLCDataSourcedropdown", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetHLCDataSourcedropdown(ByVal uID As Long) As DataSourceInformation()
        ' uID is the sole parameter, and the reply is read as a DataSourceInformation array.
        Dim results() As Object = Me.Invoke("GetHLCDataSourcedropdown", New Object() {uID})
        ' Returns Nothing, not an empty array, when the service sends no items.
        Return CType(results(0),DataSourceInformation())
    End Function
    
    Public Overloads Sub GetHLCDataSourcedropdownAsync(ByVal uID As Long)
        Me.GetHLCDataSourcedropdownAsync(uID, Nothing)
    End Sub
    
    Public Overloads Sub GetHLCDataSourcedropdownAsync(ByVal uID As Long, ByVal userState As Object)
        If (Me.GetHLCDataSourcedropdownOperationCompleted Is Nothing) Then
            Me.GetHLCDataSourcedropdownOperationCompleted = AddressOf Me.OnGetHLCDataSourcedropdownOperationCompleted
        End If
        ' Same request as GetHLCDataSourcedropdown, but it returns without waiting. The array
        ' arrives later in GetHLCDataSourcedropdownCompletedEventArgs.
        Me.InvokeAsync("GetHLCDataSourcedropdown", New Object() {uID}, Me.GetHLCDataSourcedropdownOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetHLCDataSourcedropdownOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetHLCDataSourcedropdownCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The user state passed to the Async overload comes back here so the handler can match
            ' this reply to its request.
            RaiseEvent GetHLCDataSourcedropdownCompleted(Me, New GetHLCDataSourcedropdownCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetHLCLevel1DataSourcedropdown", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetHLCLevel1DataSourcedropdown(ByVal uID As Long) As DataSourceInformation()
        ' Differs from GetHLCDataSourcedropdown only in the operation name it sends. Both take one
        ' Long and return a DataSourceInformation array, so confusing the two still compiles and
        ' runs but calls a different server operation.
        Dim results() As Object = Me.Invoke("GetHLCLevel1DataSourcedropdown", New Object() {uID})
        Return CType(results(0),DataSourceInformation())
    End Function
    
    Public Overloads Sub GetHLCLevel1DataSourcedropdownAsync(ByVal uID As Long)
        Me.GetHLCLevel1DataSourcedropdownAsync(uID, Nothing)
    End Sub
    
    Public Overloads Sub GetHLCLevel1DataSourcedropdownAsync(ByVal uID As Long, ByVal userState As Object)
        If (Me.GetHLCLevel1DataSourcedropdownOperationCompleted Is Nothing) Then
            Me.GetHLCLevel1DataSourcedropdownOperationCompleted = AddressOf Me.OnGetHLCLevel1DataSourcedropdownOperationCompleted
        End If
        ' The name string here must stay identical to the one in the synchronous function, because
        ' the base class uses it to find the method's SOAP metadata.
        Me.InvokeAsync("GetHLCLevel1DataSourcedropdown", New Object() {uID}, Me.GetHLCLevel1DataSourcedropdownOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetHLCLevel1DataSourcedropdownOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetHLCLevel1DataSourcedropdownCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetHLCLevel1DataSourcedropdownCompleted(Me, New GetHLCLevel1DataSourcedropdownCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/InsertLevelOneInformation", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function InsertLevelOneInformation(ByVal hlcInfo As HLCLevelOneInformaion) As String
        ' The whole HLCLevelOneInformaion object is serialized by the XML serializer as a single
        ' parameter element named hlcInfo. Passing Nothing sends that element without content.
        Dim results() As Object = Me.Invoke("InsertLevelOneInformation", New Object() {hlcInfo})
        ' The String returned is whatever the service sends back; the proxy does not interpret or
        ' check it.
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub InsertLevelOneInformationAsync(ByVal hlcInfo As HLCLevelOneInformaion)
        Me.InsertLevelOneInformationAsync(hlcInfo, Nothing)
    End Sub
    
    Public Overloads Sub InsertLevelOneInformationAsync(ByVal hlcInfo As HLCLevelOneInformaion, ByVal userState As Object)
        If (Me.InsertLevelOneInformationOperationCompleted Is Nothing) Then
            Me.InsertLevelOneInformationOperationCompleted = AddressOf Me.OnInsertLevelOneInformationOperationCompleted
        End If
        ' The object reference is captured in the argument array when this call starts. Changing
        ' hlcInfo before the request is serialized in the background may therefore change what is
        ' sent.
        Me.InvokeAsync("InsertLevelOneInformation", New Object() {hlcInfo}, Me.InsertLevelOneInformationOperationCompleted, userState)
    End Sub
    
    Private Sub OnInsertLevelOneInformationOperationCompleted(ByVal arg As Object)
        If (Not (Me.InsertLevelOneInformationCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent InsertLevelOneInformationCompleted(Me, New InsertLevelOneInformationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/InsertLevelTwoInformation", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function InsertLevelTwoInformation(ByVal hlcInfo As HLCLevelOneInformaion) As String
        ' Takes the same HLCLevelOneInformaion type as InsertLevelOneInformation; only the
        ' operation name in the request differs.
        Dim results() As Object = Me.Invoke("InsertLevelTwoInformation", New Object() {hlcInfo})
        ' As with the other insert, the String result is passed back to the caller without
        ' inspection.
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub InsertLevelTwoInformationAsync(ByVal hlcInfo As HLCLevelOneInformaion)
        Me.InsertLevelTwoInformationAsync(hlcInfo, Nothing)
    End Sub
    
    Public Overloads Sub InsertLevelTwoInformationAsync(ByVal hlcInfo As HLCLevelOneInformaion, ByVal userState As Object)
        If (Me.InsertLevelTwoInformationOperationCompleted Is Nothing) Then
            Me.InsertLevelTwoInformationOperationCompleted = AddressOf Me.OnInsertLevelTwoInformationOperationCompleted
        End If
        ' Sends hlcInfo under the InsertLevelTwoInformation operation. The String result arrives
        ' through InsertLevelTwoInformationCompletedEventArgs.
        Me.InvokeAsync("InsertLevelTwoInformation", New Object() {hlcInfo}, Me.InsertLevelTwoInformationOperationCompleted, userState)
    End Sub
    
    Private Sub OnInsertLevelTwoInformationOperationCompleted(ByVal arg As Object)
        If (Not (Me.InsertLevelTwoInformationCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent InsertLevelTwoInformationCompleted(Me, New InsertLevelTwoInformationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateLevelTwoInformation", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdateLevelTwoInformation(ByVal hlcInfo As HLCLevelOneInformaion) As String
        ' Sends the same object type as the two insert operations, so the server's handling of the
        ' operation name is the only thing separating an update from an insert.
        Dim results() As Object = Me.Invoke("UpdateLevelTwoInformation", New Object() {hlcInfo})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub UpdateLevelTwoInformationAsync(ByVal hlcInfo As HLCLevelOneInformaion)
        Me.UpdateLevelTwoInformationAsync(hlcInfo, Nothing)
    End Sub
    
    Public Overloads Sub UpdateLevelTwoInformationAsync(ByVal hlcInfo As HLCLevelOneInformaion, ByVal userState As Object)
        If (Me.UpdateLevelTwoInformationOperationCompleted Is Nothing) Then
            Me.UpdateLevelTwoInformationOperationCompleted = AddressOf Me.OnUpdateLevelTwoInformationOperationCompleted
        End If
        ' Non-blocking form of the update. Any server-side failure appears in the Error property
        ' of the completed event args rather than as an exception here.
        Me.InvokeAsync("UpdateLevelTwoInformation", New Object() {hlcInfo}, Me.UpdateLevelTwoInformationOperationCompleted, userState)
    End Sub
    
    Private Sub OnUpdateLevelTwoInformationOperationCompleted(ByVal arg As Object)
        If (Not (Me.UpdateLevelTwoInformationCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent UpdateLevelTwoInformationCompleted(Me, New UpdateLevelTwoInformationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteHLCConguration", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DeleteHLCConguration(ByVal iConfigId As Integer, ByVal iLevelId As Integer) As String
        ' Both IDs are Integer, so they travel as 32-bit int values, unlike the Long IDs of most
        ' other operations here. iConfigId comes first and iLevelId second.
        Dim results() As Object = Me.Invoke("DeleteHLCConguration", New Object() {iConfigId, iLevelId})
        ' If the reply holds no string, the cast yields Nothing.
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub DeleteHLCCongurationAsync(ByVal iConfigId As Integer, ByVal iLevelId As Integer)
        Me.DeleteHLCCongurationAsync(iConfigId, iLevelId, Nothing)
    End Sub
    
    Public Overloads Sub DeleteHLCCongurationAsync(ByVal iConfigId As Integer, ByVal iLevelId As Integer, ByVal userState As Object)
        If (Me.DeleteHLCCongurationOperationCompleted Is Nothing) Then
            Me.DeleteHLCCongurationOperationCompleted = AddressOf Me.OnDeleteHLCCongurationOperationCompleted
        End If
        ' The delete runs in the background. Calling it twice at the same time with the same
        ' non-Nothing userState is not supported by the base class's asynchronous bookkeeping.
        Me.InvokeAsync("DeleteHLCConguration", New Object() {iConfigId, iLevelId}, Me.DeleteHLCCongurationOperationCompleted, userState)
    End Sub
    
    Private Sub OnDeleteHLCCongurationOperationCompleted(ByVal arg As Object)
        If (Not (Me.DeleteHLCCongurationCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent DeleteHLCCongurationCompleted(Me, New DeleteHLCCongurationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetConfigNameList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetConfigNameList(ByVal intSetupID As Long) As HLCLevelOneInformaion()
        ' intSetupID is a Long and is sent as the only parameter. The reply reuses the
        ' HLCLevelOneInformaion array type.
        Dim results() As Object = Me.Invoke("GetConfigNameList", New Object() {intSetupID})
        Return CType(results(0),HLCLevelOneInformaion())
    End Function
    
    Public Overloads Sub GetConfigNameListAsync(ByVal intSetupID As Long)
        Me.GetConfigNameListAsync(intSetupID, Nothing)
    End Sub
    
    Public Overloads Sub GetConfigNameListAsync(ByVal intSetupID As Long, ByVal userState As Object)
        If (Me.GetConfigNameListOperationCompleted Is Nothing) Then
            Me.GetConfigNameListOperationCompleted = AddressOf Me.OnGetConfigNameListOperationCompleted
        End If
        ' Forwards intSetupID and the state object. The array reaches subscribers of
        ' GetConfigNameListCompleted.
        Me.InvokeAsync("GetConfigNameList", New Object() {intSetupID}, Me.GetConfigNameListOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetConfigNameListOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetConfigNameListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetConfigNameListCompleted(Me, New GetConfigNameListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/InsertSetupName", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function InsertSetupName(ByVal strSetupName As String) As Long
        ' strSetupName is sent as a string element. Nothing is serialized as an empty or missing
        ' element rather than raising an error on the client.
        Dim results() As Object = Me.Invoke("InsertSetupName", New Object() {strSetupName})
        ' CType unboxes the reply to Long. Should results(0) be Nothing, Visual Basic converts it
        ' to 0, so a zero result cannot be told apart from a missing one at this point.
        Return CType(results(0),Long)
    End Function
    
    Public Overloads Sub InsertSetupNameAsync(ByVal strSetupName As String)
        Me.InsertSetupNameAsync(strSetupName, Nothing)
    End Sub
    
    Public Overloads Sub InsertSetupNameAsync(ByVal strSetupName As String, ByVal userState As Object)
        If (Me.InsertSetupNameOperationCompleted Is Nothing) Then
            Me.InsertSetupNameOperationCompleted = AddressOf Me.OnInsertSetupNameOperationCompleted
        End If
        ' Asynchronous form of InsertSetupName. The Long result is delivered through
        ' InsertSetupNameCompletedEventArgs.
        Me.InvokeAsync("InsertSetupName", New Object() {strSetupName}, Me.InsertSetupNameOperationCompleted, userState)
    End Sub
    
    Private Sub OnInsertSetupNameOperationCompleted(ByVal arg As Object)
        If (Not (Me.InsertSetupNameCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent InsertSetupNameCompleted(Me, New InsertSetupNameCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetSetupNameList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSetupNameList(ByVal iLevel As Integer) As HLCSetupInformation()
        ' iLevel is an Integer and travels as a 32-bit int element. The reply is an
        ' HLCSetupInformation array.
        Dim results() As Object = Me.Invoke("GetSetupNameList", New Object() {iLevel})
        ' Returns Nothing when the service sends no setup entries.
        Return CType(results(0),HLCSetupInformation())
    End Function
    
    Public Overloads Sub GetSetupNameListAsync(ByVal iLevel As Integer)
        Me.GetSetupNameListAsync(iLevel, Nothing)
    End Sub
    
    Public Overloads Sub GetSetupNameListAsync(ByVal iLevel As Integer, ByVal userState As Object)
        If (Me.GetSetupNameListOperationCompleted Is Nothing) Then
            Me.GetSetupNameListOperationCompleted = AddressOf Me.OnGetSetupNameListOperationCompleted
        End If
        ' Sends iLevel alone. The setup list arrives later through
        ' GetSetupNameListCompletedEventArgs.
        Me.InvokeAsync("GetSetupNameList", New Object() {iLevel}, Me.GetSetupNameListOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetSetupNameListOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetSetupNameListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetSetupNameListCompleted(Me, New GetSetupNameListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetSetupNameListBySetupID", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSetupNameListBySetupID(ByVal iLevel As Integer, ByVal iSetupID As Integer) As HLCSetupInformation()
        ' iLevel is sent before iSetupID. Values are bound by position, so the array order must
        ' follow the parameter list.
        Dim results() As Object = Me.Invoke("GetSetupNameListBySetupID", New Object() {iLevel, iSetupID})
        ' Uses the same return type as GetSetupNameList; only the extra iSetupID argument differs
        ' in the request.
        Return CType(results(0),HLCSetupInformation())
    End Function
    
    Public Overloads Sub GetSetupNameListBySetupIDAsync(ByVal iLevel As Integer, ByVal iSetupID As Integer)
        ' Convenience overload that supplies Nothing as userState.
        Me.GetSetupNameListBySetupIDAsync(iLevel, iSetupID, Nothing)
    End Sub
    
    Public Overloads Sub GetSetupNameListBySetupIDAsync(ByVal iLevel As Integer, ByVal iSetupID As Integer, ByVal userState As Object)
        ' Creates the completion delegate once, as every other asynchronous starter in this class
        ' does.
        If (Me.GetSetupNameListBySetupIDOperationCompleted Is Nothing) Then
            Me.GetSetupNameListBySetupIDOperationCompleted = AddressOf Me.OnGetSetupNameListBySetupIDOperationCompleted
        End If
        ' For example, iLevel 2 and iSetupID 15 go out as two int elements in that order.
        ' Completion is reported through the delegate stored in
        ' GetSetupNameListBySetupIDOperationCompleted.
        Me.InvokeAsync("GetSetupNameListBySetupID", New Object() {iLevel, iSetupID}, Me.GetSetupNameListBySetupIDOperationCompleted, userState)
    End Sub
    
End Class
