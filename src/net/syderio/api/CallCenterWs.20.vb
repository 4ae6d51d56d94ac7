' Gives callers typed client methods for the call-center SOAP service, offering each operation in
' three shapes that share one path. The blocking function sends the request through Invoke and
' returns the first result as a DataSet. The Async overloads hand the same values to InvokeAsync
' together with a callback. A private handler then turns the framework's completion args into an
' operation-specific Completed event. Every call carries the corporate code, user name and
' password in its own arguments, so the class keeps no session between calls; the only shared
' state is one lazily created callback delegate per operation, reused by all its asynchronous
' calls.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace net.syderio.api
    
    Partial Public Class CallCenterWs
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Returns at once; the outcome of the add reaches the caller only through the
        ''' CallTrackingCampaignsAddCompleted event. userState comes back unchanged in the event
        ''' args, so a caller with several adds in flight can match each result to its call.
        ''' </summary>
        Public Overloads Sub CallTrackingCampaignsAddAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sCampaignName As String, ByVal sTrackingNumber As String, ByVal dStartDate As Date, ByVal dEndDate As Date, ByVal userState As Object)
            ' The callback delegate is created on first use and then kept, so every later
            ' asynchronous add reuses one instance instead of allocating a delegate per call.
            If (Me.CallTrackingCampaignsAddOperationCompleted Is Nothing) Then
                ' Binding to the private handler is what routes the framework's completion back
                ' into this class, where it is turned into the typed event.
                Me.CallTrackingCampaignsAddOperationCompleted = AddressOf Me.OnCallTrackingCampaignsAddOperationCompleted
            End If
            ' InvokeAsync finds the SOAP metadata by this name, so the string must equal the name
            ' of the synchronous method carrying the SoapDocumentMethod attribute. The array is
            ' matched to that method's parameters by position, so the eight values must stay in
            ' declaration order.
            Me.InvokeAsync("CallTrackingCampaignsAdd", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, sCampaignName, sTrackingNumber, dStartDate, dEndDate}, Me.CallTrackingCampaignsAddOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the framework finishes the asynchronous add, on the synchronization context
        ''' captured when InvokeAsync was called, such as a forms UI thread, or on a pool thread if
        ''' there was none.
        ''' </summary>
        Private Sub OnCallTrackingCampaignsAddOperationCompleted(ByVal arg As Object)
            ' CallTrackingCampaignsAddCompletedEvent is the backing field VB creates for the event
            ' and is Nothing while no handler is attached. In that case the result and any error
            ' of the call are dropped without notice.
            If (Not (Me.CallTrackingCampaignsAddCompletedEvent) Is Nothing) Then
                ' The framework passes its completion args typed as Object; the cast restores
                ' access to results, error, cancellation flag and user state.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is the raw array of return values, with the DataSet at index 0. When the
                ' call failed, the exception (a SoapException for a server fault) sits in Error
                ' instead of being thrown here.
                RaiseEvent CallTrackingCampaignsAddCompleted(Me, New CallTrackingCampaignsAddCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Literal use with Wrapped style makes the request body one element named after the
        ''' operation, in the service's namespace, with one child per parameter in declaration
        ''' order. The reply is one response element wrapping a CallTrackingCampaignsUpdateResult
        ''' element. The first string is sent as the SOAPAction header and must match what the
        ''' service expects.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/CallTrackingCampaignsUpdate", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CallTrackingCampaignsUpdate(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal CallTrackingCampaignID As Integer, ByVal sCampaignName As String, ByVal sTrackingNumber As String, ByVal dStartDate As Date, ByVal dEndDate As Date) As System.Data.DataSet
            ' Invoke blocks until the reply arrives; a SOAP fault or an HTTP failure is thrown
            ' from here rather than returned. The campaign ID goes fifth, after the four
            ' credential strings, matching its place in the parameter list.
            Dim results() As Object = Me.Invoke("CallTrackingCampaignsUpdate", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, CallTrackingCampaignID, sCampaignName, sTrackingNumber, dStartDate, dEndDate})
            ' If the reply holds no result, results(0) is Nothing and so is the returned DataSet.
            ' The conversion throws only when the element deserializes to something that is not a
            ' DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' This overload takes no user state and forwards Nothing. The Completed event of such a
        ''' call therefore cannot be told apart from other state-less updates still pending.
        ''' </summary>
        Public Overloads Sub CallTrackingCampaignsUpdateAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal CallTrackingCampaignID As Integer, ByVal sCampaignName As String, ByVal sTrackingNumber As String, ByVal dStartDate As Date, ByVal dEndDate As Date)
            Me.CallTrackingCampaignsUpdateAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, CallTrackingCampaignID, sCampaignName, sTrackingNumber, dStartDate, dEndDate, Nothing)
        End Sub
        
        ''' <summary>
        ''' Follows the same pattern as the asynchronous add, but sends nine values.
        ''' CallTrackingCampaignID, dStartDate and dEndDate are value types, so they are always
        ''' sent: an unset ID goes out as 0, and a Date left at Nothing goes out as the minimum date
        ''' rather than being omitted.
        ''' </summary>
        Public Overloads Sub CallTrackingCampaignsUpdateAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal CallTrackingCampaignID As Integer, ByVal sCampaignName As String, ByVal sTrackingNumber As String, ByVal dStartDate As Date, ByVal dEndDate As Date, ByVal userState As Object)
            ' The first update call creates the delegate; later calls, including overlapping ones,
            ' share it.
            If (Me.CallTrackingCampaignsUpdateOperationCompleted Is Nothing) Then
                Me.CallTrackingCampaignsUpdateOperationCompleted = AddressOf Me.OnCallTrackingCampaignsUpdateOperationCompleted
            End If
            ' The order here (credentials, ID, name, number, start, end) must match the
            ' synchronous CallTrackingCampaignsUpdate signature exactly. The two dates share a
            ' type, so swapping them would compile and silently invert the campaign period.
            Me.InvokeAsync("CallTrackingCampaignsUpdate", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, CallTrackingCampaignID, sCampaignName, sTrackingNumber, dStartDate, dEndDate}, Me.CallTrackingCampaignsUpdateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the finished asynchronous update and republishes it as
        ''' CallTrackingCampaignsUpdateCompleted, with the sender set to this proxy.
        ''' </summary>
        Private Sub OnCallTrackingCampaignsUpdateOperationCompleted(ByVal arg As Object)
            ' Without a subscriber a failed update goes unnoticed, since its exception lives only
            ' in the args that are never built.
            If (Not (Me.CallTrackingCampaignsUpdateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args receive the whole results array, not just the DataSet, in
                ' constructor order: results, error, cancelled, user state.
                RaiseEvent CallTrackingCampaignsUpdateCompleted(Me, New CallTrackingCampaignsUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Delete takes only the credentials and the campaign ID. The reply is still a DataSet
        ''' whose content is set by the service, not by this proxy.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/CallTrackingCampaignsDelete", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CallTrackingCampaignsDelete(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal CallTrackingCampaignID As Integer) As System.Data.DataSet
            ' Five values are sent: the four credential strings, then the ID. A Nothing string
            ' among the credentials is passed on as is, with no check in this method.
            Dim results() As Object = Me.Invoke("CallTrackingCampaignsDelete", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, CallTrackingCampaignID})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as user state to the overload below, which does the work.
        ''' </summary>
        Public Overloads Sub CallTrackingCampaignsDeleteAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal CallTrackingCampaignID As Integer)
            Me.CallTrackingCampaignsDeleteAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, CallTrackingCampaignID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Uses its own delegate field and event, so delete completions never reach handlers of the
        ''' add or update events.
        ''' </summary>
        Public Overloads Sub CallTrackingCampaignsDeleteAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal CallTrackingCampaignID As Integer, ByVal userState As Object)
            If (Me.CallTrackingCampaignsDeleteOperationCompleted Is Nothing) Then
                Me.CallTrackingCampaignsDeleteOperationCompleted = AddressOf Me.OnCallTrackingCampaignsDeleteOperationCompleted
            End If
            ' The name must stay identical to the synchronous CallTrackingCampaignsDelete
            ' function, whose attribute supplies the action and namespaces for this asynchronous
            ' request.
            Me.InvokeAsync("CallTrackingCampaignsDelete", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, CallTrackingCampaignID}, Me.CallTrackingCampaignsDeleteOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The same completion dispatch, producing CallTrackingCampaignsDeleteCompletedEventArgs
        ''' from the framework's args.
        ''' </summary>
        Private Sub OnCallTrackingCampaignsDeleteOperationCompleted(ByVal arg As Object)
            If (Not (Me.CallTrackingCampaignsDeleteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CallTrackingCampaignsDeleteCompleted(Me, New CallTrackingCampaignsDeleteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Marketing sources need no campaign dates or tracking number; an add sends only the
        ''' credentials and the description text.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/MarketingSourcesAdd", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function MarketingSourcesAdd(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sMarketingDesc As String) As System.Data.DataSet
            ' The description is the fifth and last value, after the credentials.
            Dim results() As Object = Me.Invoke("MarketingSourcesAdd", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, sMarketingDesc})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub MarketingSourcesAddAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sMarketingDesc As String)
            Me.MarketingSourcesAddAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, sMarketingDesc, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the add on a background request; the result comes back as
        ''' MarketingSourcesAddCompleted with the given userState.
        ''' </summary>
        Public Overloads Sub MarketingSourcesAddAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sMarketingDesc As String, ByVal userState As Object)
            ' Lazy creation means a handler attached to the event after this point still sees the
            ' completion, because the delegate only forwards to whatever event subscribers exist
            ' when the call ends.
            If (Me.MarketingSourcesAddOperationCompleted Is Nothing) Then
                Me.MarketingSourcesAddOperationCompleted = AddressOf Me.OnMarketingSourcesAddOperationCompleted
            End If
            Me.InvokeAsync("MarketingSourcesAdd", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, sMarketingDesc}, Me.MarketingSourcesAddOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the finished marketing-source add into its typed event, or drops it when no
        ''' handler is attached.
        ''' </summary>
        Private Sub OnMarketingSourcesAddOperationCompleted(ByVal arg As Object)
            If (Not (Me.MarketingSourcesAddCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent MarketingSourcesAddCompleted(Me, New MarketingSourcesAddCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' An update identifies the source by the Integer MarketingID and replaces its description.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/MarketingSourcesUpdate", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function MarketingSourcesUpdate(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal MarketingID As Integer, ByVal sMarketingDesc As String) As System.Data.DataSet
            ' MarketingID precedes sMarketingDesc, matching the signature. With ID 0 the value 0
            ' is still sent, because Integer cannot be Nothing.
            Dim results() As Object = Me.Invoke("MarketingSourcesUpdate", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, MarketingID, sMarketingDesc})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub MarketingSourcesUpdateAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal MarketingID As Integer, ByVal sMarketingDesc As String)
            Me.MarketingSourcesUpdateAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, MarketingID, sMarketingDesc, Nothing)
        End Sub
        
        ''' <summary>
        ''' Both update overloads end here; the shorter one passes Nothing for userState.
        ''' </summary>
        Public Overloads Sub MarketingSourcesUpdateAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal MarketingID As Integer, ByVal sMarketingDesc As String, ByVal userState As Object)
            If (Me.MarketingSourcesUpdateOperationCompleted Is Nothing) Then
                Me.MarketingSourcesUpdateOperationCompleted = AddressOf Me.OnMarketingSourcesUpdateOperationCompleted
            End If
            ' Six values go out in signature order; the userState never leaves the client and is
            ' only handed back to the event.
            Me.InvokeAsync("MarketingSourcesUpdate", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, MarketingID, sMarketingDesc}, Me.MarketingSourcesUpdateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Builds MarketingSourcesUpdateCompletedEventArgs from the framework's results, error,
        ''' cancellation flag and state.
        ''' </summary>
        Private Sub OnMarketingSourcesUpdateOperationCompleted(ByVal arg As Object)
            If (Not (Me.MarketingSourcesUpdateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent MarketingSourcesUpdateCompleted(Me, New MarketingSourcesUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Deleting a marketing source needs only its ID besides the credentials.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/MarketingSourcesDelete", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function MarketingSourcesDelete(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal MarketingID As Integer) As System.Data.DataSet
            ' Returns after the service answers, with a SoapException on a fault, so a caller can
            ' rely on the delete having been processed once this line returns normally.
            Dim results() As Object = Me.Invoke("MarketingSourcesDelete", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, MarketingID})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub MarketingSourcesDeleteAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal MarketingID As Integer)
            Me.MarketingSourcesDeleteAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, MarketingID, Nothing)
        End Sub
        
        ''' <summary>
        ''' This is the asynchronous counterpart of MarketingSourcesDelete, with its own delegate
        ''' field and event.
        ''' </summary>
        Public Overloads Sub MarketingSourcesDeleteAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal MarketingID As Integer, ByVal userState As Object)
            If (Me.MarketingSourcesDeleteOperationCompleted Is Nothing) Then
                Me.MarketingSourcesDeleteOperationCompleted = AddressOf Me.OnMarketingSourcesDeleteOperationCompleted
            End If
            Me.InvokeAsync("MarketingSourcesDelete", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, MarketingID}, Me.MarketingSourcesDeleteOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Republishes the completed delete as MarketingSourcesDeleteCompleted.
        ''' </summary>
        Private Sub OnMarketingSourcesDeleteOperationCompleted(ByVal arg As Object)
            If (Not (Me.MarketingSourcesDeleteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent MarketingSourcesDeleteCompleted(Me, New MarketingSourcesDeleteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Moves a ledger to another tenant, named by two Integer IDs.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/LedgerTransferToNewTenant", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LedgerTransferToNewTenant(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal LedgerID As Integer, ByVal TenantID As Integer) As System.Data.DataSet
            ' LedgerID must precede TenantID. Both are Integer, so swapping them would compile and
            ' send the IDs to the wrong fields, for example ledger 12 and tenant 34 would arrive
            ' as ledger 34 and tenant 12.
            Dim results() As Object = Me.Invoke("LedgerTransferToNewTenant", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, LedgerID, TenantID})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub LedgerTransferToNewTenantAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal LedgerID As Integer, ByVal TenantID As Integer)
            Me.LedgerTransferToNewTenantAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, LedgerID, TenantID, Nothing)
        End Sub
        
        ''' <summary>
        ''' The same two IDs, in the same order, followed by the caller's userState.
        ''' </summary>
        Public Overloads Sub LedgerTransferToNewTenantAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal LedgerID As Integer, ByVal TenantID As Integer, ByVal userState As Object)
            If (Me.LedgerTransferToNewTenantOperationCompleted Is Nothing) Then
                Me.LedgerTransferToNewTenantOperationCompleted = AddressOf Me.OnLedgerTransferToNewTenantOperationCompleted
            End If
            ' The array order repeats the synchronous call's and must be kept in step with it
            ' whenever the signature changes.
            Me.InvokeAsync("LedgerTransferToNewTenant", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, LedgerID, TenantID}, Me.LedgerTransferToNewTenantOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises LedgerTransferToNewTenantCompleted once the asynchronous transfer ends,
        ''' successfully or not.
        ''' </summary>
        Private Sub OnLedgerTransferToNewTenantOperationCompleted(ByVal arg As Object)
            If (Not (Me.LedgerTransferToNewTenantCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LedgerTransferToNewTenantCompleted(Me, New LedgerTransferToNewTenantCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike the other operations, these encryption calls take no location code, so the
        ''' credentials are only corporate code, user name and password.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/JavascriptEncryptionPublicKeyRetrieve", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function JavascriptEncryptionPublicKeyRetrieve(ByVal sCorpCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String) As System.Data.DataSet
            ' Only three values are sent; adding a location code here without changing the
            ' signature would break the positional match with the parameters.
            Dim results() As Object = Me.Invoke("JavascriptEncryptionPublicKeyRetrieve", New Object() {sCorpCode, sCorpUserName, sCorpPassword})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub JavascriptEncryptionPublicKeyRetrieveAsync(ByVal sCorpCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String)
            Me.JavascriptEncryptionPublicKeyRetrieveAsync(sCorpCode, sCorpUserName, sCorpPassword, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the key retrieval without blocking; the key comes back inside the DataSet of the
        ''' Completed event.
        ''' </summary>
        Public Overloads Sub JavascriptEncryptionPublicKeyRetrieveAsync(ByVal sCorpCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal userState As Object)
            If (Me.JavascriptEncryptionPublicKeyRetrieveOperationCompleted Is Nothing) Then
                Me.JavascriptEncryptionPublicKeyRetrieveOperationCompleted = AddressOf Me.OnJavascriptEncryptionPublicKeyRetrieveOperationCompleted
            End If
            ' The three-value array mirrors the synchronous call.
            Me.InvokeAsync("JavascriptEncryptionPublicKeyRetrieve", New Object() {sCorpCode, sCorpUserName, sCorpPassword}, Me.JavascriptEncryptionPublicKeyRetrieveOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Publishes the retrieved key, or the error, through
        ''' JavascriptEncryptionPublicKeyRetrieveCompleted.
        ''' </summary>
        Private Sub OnJavascriptEncryptionPublicKeyRetrieveOperationCompleted(ByVal arg As Object)
            If (Not (Me.JavascriptEncryptionPublicKeyRetrieveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent JavascriptEncryptionPublicKeyRetrieveCompleted(Me, New JavascriptEncryptionPublicKeyRetrieveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends both an encrypted string and a plain string alongside the corporate credentials;
        ''' what the service reports about them comes back in the DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/JavascriptEncryptionTest", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function JavascriptEncryptionTest(ByVal sCorpCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sEncryptedString As String, ByVal sDecryptedString As String) As System.Data.DataSet
            ' sEncryptedString comes before sDecryptedString. Both are strings, so the compiler
            ' would not catch them being swapped.
            Dim results() As Object = Me.Invoke("JavascriptEncryptionTest", New Object() {sCorpCode, sCorpUserName, sCorpPassword, sEncryptedString, sDecryptedString})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub JavascriptEncryptionTestAsync(ByVal sCorpCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sEncryptedString As String, ByVal sDecryptedString As String)
            Me.JavascriptEncryptionTestAsync(sCorpCode, sCorpUserName, sCorpPassword, sEncryptedString, sDecryptedString, Nothing)
        End Sub
        
        ''' <summary>
        ''' The asynchronous test uses the same five values plus userState.
        ''' </summary>
        Public Overloads Sub JavascriptEncryptionTestAsync(ByVal sCorpCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sEncryptedString As String, ByVal sDecryptedString As String, ByVal userState As Object)
            If (Me.JavascriptEncryptionTestOperationCompleted Is Nothing) Then
                Me.JavascriptEncryptionTestOperationCompleted = AddressOf Me.OnJavascriptEncryptionTestOperationCompleted
            End If
            Me.InvokeAsync("JavascriptEncryptionTest", New Object() {sCorpCode, sCorpUserName, sCorpPassword, sEncryptedString, sDecryptedString}, Me.JavascriptEncryptionTestOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Delivers the test outcome through JavascriptEncryptionTestCompleted.
        ''' </summary>
        Private Sub OnJavascriptEncryptionTestOperationCompleted(ByVal arg As Object)
            If (Not (Me.JavascriptEncryptionTestCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent JavascriptEncryptionTestCompleted(Me, New JavascriptEncryptionTestCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Creates a tenant from just a first and last name at the given location.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/TenantNew", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TenantNew(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sTenantFirstName As String, ByVal sTenantLastName As String) As System.Data.DataSet
            ' First name precedes last name; both are strings, so their order is checked only by
            ' this line matching the signature.
            Dim results() As Object = Me.Invoke("TenantNew", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, sTenantFirstName, sTenantLastName})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub TenantNewAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sTenantFirstName As String, ByVal sTenantLastName As String)
            Me.TenantNewAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, sTenantFirstName, sTenantLastName, Nothing)
        End Sub
        
        ''' <summary>
        ''' The asynchronous tenant creation; the new tenant's data comes back in the Completed
        ''' event's DataSet.
        ''' </summary>
        Public Overloads Sub TenantNewAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sTenantFirstName As String, ByVal sTenantLastName As String, ByVal userState As Object)
            If (Me.TenantNewOperationCompleted Is Nothing) Then
                Me.TenantNewOperationCompleted = AddressOf Me.OnTenantNewOperationCompleted
            End If
            ' Six values in signature order, as in the synchronous call.
            Me.InvokeAsync("TenantNew", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, sTenantFirstName, sTenantLastName}, Me.TenantNewOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the finished creation into TenantNewCompleted, carrying the caller's userState.
        ''' </summary>
        Private Sub OnTenantNewOperationCompleted(ByVal arg As Object)
            If (Not (Me.TenantNewCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent TenantNewCompleted(Me, New TenantNewCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes 51 values: the four credential values, a web password, then a primary block of
        ''' twelve (title, names, company, two address lines, city, region, postal code, country,
        ''' phone), an alternate block of eleven with no company, and a business block of twelve.
        ''' These are followed by fax, email, pager and mobile, two flags, birth date, note,
        ''' licence, licence region and SSN. All of them are sent on every call, so callers must
        ''' supply each one even when only a few matter.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/TenantNewDetailed", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TenantNewDetailed(ByVal sCorpCode As String, _
                    ByVal sLocationCode As String, _
                    ByVal sCorpUserName As String, _
                    ByVal sCorpPassword As String, _
                    ByVal sWebPassword As String, _
                    ByVal sMrMrs As String, _
                    ByVal sFName As String, _
                    ByVal sMI As String, _
                    ByVal sLName As String, _
                    ByVal sCompany As String, _
                    ByVal sAddr1 As String, _
                    ByVal sAddr2 As String, _
                    ByVal sCity As String, _
                    ByVal sRegion As String, _
                    ByVal sPostalCode As String, _
                    ByVal sCountry As String, _
                    ByVal sPhone As String, _
                    ByVal sMrMrsAlt As String, _
                    ByVal sFNameAlt As String, _
                    ByVal sMIAlt As String, _
                    ByVal sLNameAlt As String, _
                    ByVal sAddr1Alt As String, _
                    ByVal sAddr2Alt As String, _
                    ByVal sCityAlt As String, _
                    ByVal sRegionAlt As String, _
                    ByVal sPostalCodeAlt As String, _
                    ByVal sCountryAlt As String, _
                    ByVal sPhoneAlt As String, _
                    ByVal sMrMrsBus As String, _
                    ByVal sFNameBus As String, _
                    ByVal sMIBus As String, _
                    ByVal sLNameBus As String, _
                    ByVal sCompanyBus As String, _
                    ByVal sAddr1Bus As String, _
                    ByVal sAddr2Bus As String, _
                    ByVal sCityBus As String, _
                    ByVal sRegionBus As String, _
                    ByVal sPostalCodeBus As String, _
                    ByVal sCountryBus As String, _
                    ByVal sPhoneBus As String, _
                    ByVal sFax As String, _
                    ByVal sEmail As String, _
                    ByVal sPager As String, _
                    ByVal sMobile As String, _
                    ByVal bCommercial As Boolean, _
                    ByVal bCompanyIsTenant As Boolean, _
                    ByVal dDOB As Date, _
                    ByVal sTenNote As String, _
                    ByVal sLicense As String, _
                    ByVal sLicRegion As String, _
                    ByVal sSSN As String) As System.Data.DataSet
            ' The array must follow the signature one for one. For example, sCompany is the tenth
            ' value, sPhoneAlt the twenty-eighth because the alternate block has no company, and
            ' sCompanyBus the thirty-third. bCommercial and bCompanyIsTenant go out as False when
            ' unset, and a dDOB left at Nothing goes out as the minimum date. Most values are
            ' strings, so a misplaced one compiles and lands in the wrong field.
            Dim results() As Object = Me.Invoke("TenantNewDetailed", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, sWebPassword, sMrMrs, sFName, sMI, sLName, sCompany, sAddr1, sAddr2, sCity, sRegion, sPostalCode, sCountry, sPhone, sMrMrsAlt, sFNameAlt, sMIAlt, sLNameAlt, sAddr1Alt, sAddr2Alt, sCityAlt, sRegionAlt, sPostalCodeAlt, sCountryAlt, sPhoneAlt, sMrMrsBus, sFNameBus, sMIBus, sLNameBus, sCompanyBus, sAddr1Bus, sAddr2Bus, sCityBus, sRegionBus, sPostalCodeBus, sCountryBus, sPhoneBus, sFax, sEmail, sPager, sMobile, bCommercial, bCompanyIsTenant, dDOB, sTenNote, sLicense, sLicRegion, sSSN})
            ' As in the other operations, the DataSet is the single entry in results; the
            ' conversion yields Nothing when the reply has no result.
            Return CType(results(0), System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' The same 51 parameters as TenantNewDetailed, without userState.
        ''' </summary>
        Public Overloads Sub TenantNewDetailedAsync(ByVal sCorpCode As String, _
                    ByVal sLocationCode As String, _
                    ByVal sCorpUserName As String, _
                    ByVal sCorpPassword As String, _
                    ByVal sWebPassword As String, _
                    ByVal sMrMrs As String, _
                    ByVal sFName As String, _
                    ByVal sMI As String, _
                    ByVal sLName As String, _
                    ByVal sCompany As String, _
                    ByVal sAddr1 As String, _
                    ByVal sAddr2 As String, _
                    ByVal sCity As String, _
                    ByVal sRegion As String, _
                    ByVal sPostalCode As String, _
                    ByVal sCountry As String, _
                    ByVal sPhone As String, _
                    ByVal sMrMrsAlt As String, _
                    ByVal sFNameAlt As String, _
                    ByVal sMIAlt As String, _
                    ByVal sLNameAlt As String, _
                    ByVal sAddr1Alt As String, _
                    ByVal sAddr2Alt As String, _
                    ByVal sCityAlt As String, _
                    ByVal sRegionAlt As String, _
                    ByVal sPostalCodeAlt As String, _
                    ByVal sCountryAlt As String, _
                    ByVal sPhoneAlt As String, _
                    ByVal sMrMrsBus As String, _
                    ByVal sFNameBus As String, _
                    ByVal sMIBus As String, _
                    ByVal sLNameBus As String, _
                    ByVal sCompanyBus As String, _
                    ByVal sAddr1Bus As String, _
                    ByVal sAddr2Bus As String, _
                    ByVal sCityBus As String, _
                    ByVal sRegionBus As String, _
                    ByVal sPostalCodeBus As String, _
                    ByVal sCountryBus As String, _
                    ByVal sPhoneBus As String, _
                    ByVal sFax As String, _
                    ByVal sEmail As String, _
                    ByVal sPager As String, _
                    ByVal sMobile As String, _
                    ByVal bCommercial As Boolean, _
                    ByVal bCompanyIsTenant As Boolean, _
                    ByVal dDOB As Date, _
                    ByVal sTenNote As String, _
                    ByVal sLicense As String, _
                    ByVal sLicRegion As String, _
                    ByVal sSSN As String)
            ' Forwards all 51 values plus Nothing as user state to the overload that also takes
            ' userState. Adding or reordering a tenant field therefore means changing the
            ' synchronous function, its array, both asynchronous overloads and this argument list
            ' together.
            Me.TenantNewDetailedAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, sWebPassword, sMrMrs, sFName, sMI, sLName, sCompany, sAddr1, sAddr2, sCity, sRegion, sPostalCode, sCountry, sPhone, sMrMrsAlt, sFNameAlt, sMIAlt, sLNameAlt, sAddr1Alt, sAddr2Alt, sCityAlt, sRegionAlt, sPostalCodeAlt, sCountryAlt, sPhoneAlt, sMrMrsBus, sFNameBus, sMIBus, sLNameBus, sCompanyBus, sAddr1Bus, sAddr2Bus, sCityBus, sRegionBus, sPostalCodeBus, sCountryBus, sPhoneBus, sFax, sEmail, sPager, sMobile, bCommercial, bCompanyIsTenant, dDOB, sTenNote, sLicense, sLicRegion, sSSN, Nothing)
        End Sub
        
    End Class
    
End Namespace
