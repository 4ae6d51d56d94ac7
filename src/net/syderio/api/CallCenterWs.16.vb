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
        
        '''<remarks/>
        Public Overloads Sub CCProcessorSiteCurrentTypeAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String)
            ' Passing Nothing as the user state makes this call untracked, so CancelAsync cannot
            ' single it out later; use the overload with a userState to get a handle for
            ' correlation or cancellation.
            Me.CCProcessorSiteCurrentTypeAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CCProcessorSiteCurrentTypeAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal userState As Object)
            ' The callback delegate is built on first use and then kept in the field, so every
            ' later call on this instance reuses the same delegate instead of allocating one per
            ' request.
            If (Me.CCProcessorSiteCurrentTypeOperationCompleted Is Nothing) Then
                ' Without this assignment the field would stay Nothing and InvokeAsync would have
                ' no completion callback, so CCProcessorSiteCurrentTypeCompleted would never be
                ' raised.
                Me.CCProcessorSiteCurrentTypeOperationCompleted = AddressOf Me.OnCCProcessorSiteCurrentTypeOperationCompleted
            End If
            ' InvokeAsync returns at once; the SOAP request runs in the background and the
            ' callback is posted through the synchronization context captured at call time, so on
            ' a UI thread the completion arrives on that same thread. A non-Nothing userState must
            ' not already belong to another pending call on this proxy.
            Me.InvokeAsync("CCProcessorSiteCurrentType", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword}, Me.CCProcessorSiteCurrentTypeOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the InvokeCompletedEventArgs that the base class builds when the asynchronous
        ''' CCProcessorSiteCurrentType call ends, whether it succeeded, failed or was cancelled.
        ''' </summary>
        Private Sub OnCCProcessorSiteCurrentTypeOperationCompleted(ByVal arg As Object)
            ' Operator precedence makes this Not (X Is Nothing), so the block runs only when at
            ' least one handler is attached to the event's hidden backing field; with no handlers
            ' the result, including any error, is dropped silently.
            If (Not (Me.CCProcessorSiteCurrentTypeCompletedEvent) Is Nothing) Then
                ' The base class always hands an InvokeCompletedEventArgs to this callback, so the
                ' cast does not fail for callbacks raised by InvokeAsync.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied into the typed event args;
                ' when Error is set, reading the typed result there throws instead of returning a
                ' partial value.
                RaiseEvent CCProcessorSiteCurrentTypeCompleted(Me, New CCProcessorSiteCurrentTypeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/ACHProcessorSiteCurrentType", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function [ACHProcessorSiteCurrentType](ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String) As System.Data.DataSet
            ' Invoke blocks until the reply arrives and throws on a SOAP fault or transport error.
            ' The four values are serialized in array order, which must match the parameter order
            ' of this method, because the serializer maps them by position.
            Dim results() As Object = Me.Invoke("ACHProcessorSiteCurrentType", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword})
            ' Invoke returns the return value at index 0 followed by any out parameters; this
            ' operation has none, so the array holds one element. If the reply's result element is
            ' empty, CType of Nothing yields Nothing rather than an exception.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ACHProcessorSiteCurrentTypeAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String)
            ' Delegates to the five-argument overload with no user state, so completion still
            ' raises ACHProcessorSiteCurrentTypeCompleted but with UserState set to Nothing.
            Me.ACHProcessorSiteCurrentTypeAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ACHProcessorSiteCurrentTypeAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal userState As Object)
            ' Same lazy setup as the other operations: one delegate per proxy instance for this
            ' operation, created the first time any ACHProcessorSiteCurrentTypeAsync overload
            ' runs.
            If (Me.ACHProcessorSiteCurrentTypeOperationCompleted Is Nothing) Then
                Me.ACHProcessorSiteCurrentTypeOperationCompleted = AddressOf Me.OnACHProcessorSiteCurrentTypeOperationCompleted
            End If
            ' The operation name string must match this class's method name
            ' ACHProcessorSiteCurrentType exactly, since the base class uses it to find the SOAP
            ' metadata from the attribute on that method.
            Me.InvokeAsync("ACHProcessorSiteCurrentType", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword}, Me.ACHProcessorSiteCurrentTypeOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Bridges the untyped SendOrPostCallback signature to the typed
        ''' ACHProcessorSiteCurrentTypeCompleted event.
        ''' </summary>
        Private Sub OnACHProcessorSiteCurrentTypeOperationCompleted(ByVal arg As Object)
            ' Skips all work when nobody subscribed, so a fire-and-forget call that fails goes
            ' unnoticed.
            If (Not (Me.ACHProcessorSiteCurrentTypeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event args wrap the raw object array; the typed result is taken from index 0
                ' of Results in the same way as the synchronous method.
                RaiseEvent ACHProcessorSiteCurrentTypeCompleted(Me, New ACHProcessorSiteCurrentTypeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/ReservationBillingInfoUpdate", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function [ReservationBillingInfoUpdate](ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iWaitingID As Integer, ByVal iCreditCardTypeID As Integer, ByVal sCreditCardNum As String, ByVal dCredtiCardExpir As Date, ByVal sCreditCardHolderName As String, ByVal sCreditCardStreet As String, ByVal sCreditCardZip As String) As System.Data.DataSet
            ' Eleven values go into the array in declaration order: index 0 to 3 are the corporate
            ' and credential strings, index 4 is iWaitingID, 5 is iCreditCardTypeID, 6 is the card
            ' number, 7 the expiry Date, and 8 to 10 the holder name, street and zip. Swapping two
            ' entries of the same type would still compile and would send the values under the
            ' wrong element names.
            Dim results() As Object = Me.Invoke("ReservationBillingInfoUpdate", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iWaitingID, iCreditCardTypeID, sCreditCardNum, dCredtiCardExpir, sCreditCardHolderName, sCreditCardStreet, sCreditCardZip})
            ' The reply is expected to carry a DataSet at index 0; any other type there fails this
            ' cast with an InvalidCastException.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ReservationBillingInfoUpdateAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iWaitingID As Integer, ByVal iCreditCardTypeID As Integer, ByVal sCreditCardNum As String, ByVal dCredtiCardExpir As Date, ByVal sCreditCardHolderName As String, ByVal sCreditCardStreet As String, ByVal sCreditCardZip As String)
            ' Forwards all eleven arguments unchanged and adds Nothing as userState as the
            ' twelfth.
            Me.ReservationBillingInfoUpdateAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iWaitingID, iCreditCardTypeID, sCreditCardNum, dCredtiCardExpir, sCreditCardHolderName, sCreditCardStreet, sCreditCardZip, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ReservationBillingInfoUpdateAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iWaitingID As Integer, ByVal iCreditCardTypeID As Integer, ByVal sCreditCardNum As String, ByVal dCredtiCardExpir As Date, ByVal sCreditCardHolderName As String, ByVal sCreditCardStreet As String, ByVal sCreditCardZip As String, ByVal userState As Object)
            ' Reuses the delegate stored in this field across calls, so only the first
            ' ReservationBillingInfoUpdateAsync call on a proxy pays for creating it.
            If (Me.ReservationBillingInfoUpdateOperationCompleted Is Nothing) Then
                Me.ReservationBillingInfoUpdateOperationCompleted = AddressOf Me.OnReservationBillingInfoUpdateOperationCompleted
            End If
            ' The array here must list the same eleven values in the same order as the synchronous
            ' ReservationBillingInfoUpdate, since both go through the same SOAP method metadata.
            Me.InvokeAsync("ReservationBillingInfoUpdate", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iWaitingID, iCreditCardTypeID, sCreditCardNum, dCredtiCardExpir, sCreditCardHolderName, sCreditCardStreet, sCreditCardZip}, Me.ReservationBillingInfoUpdateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once per completed asynchronous ReservationBillingInfoUpdate call, on the context
        ''' that was current when the call started.
        ''' </summary>
        Private Sub OnReservationBillingInfoUpdateOperationCompleted(ByVal arg As Object)
            ' With no subscriber attached, the returned DataSet and any error are discarded.
            If (Not (Me.ReservationBillingInfoUpdateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Subscribers must check Error and Cancelled before reading the result, because
                ' both are passed through unchanged from the base class.
                RaiseEvent ReservationBillingInfoUpdateCompleted(Me, New ReservationBillingInfoUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/ReservationBillingInfoByTenantID", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function [ReservationBillingInfoByTenantID](ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iTenantID As Integer) As System.Data.DataSet
            ' Five values are sent: the four shared corporate and credential strings, then
            ' iTenantID at index 4, serialized as an XML integer.
            Dim results() As Object = Me.Invoke("ReservationBillingInfoByTenantID", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iTenantID})
            ' Returns the first reply element as a DataSet; a null reply element becomes Nothing
            ' for the caller.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ReservationBillingInfoByTenantIDAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iTenantID As Integer)
            ' Convenience overload that leaves the call untracked by passing Nothing as userState.
            Me.ReservationBillingInfoByTenantIDAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iTenantID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ReservationBillingInfoByTenantIDAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iTenantID As Integer, ByVal userState As Object)
            ' Created once and cached, which keeps the callback identical for every
            ' ReservationBillingInfoByTenantIDAsync call on this instance.
            If (Me.ReservationBillingInfoByTenantIDOperationCompleted Is Nothing) Then
                Me.ReservationBillingInfoByTenantIDOperationCompleted = AddressOf Me.OnReservationBillingInfoByTenantIDOperationCompleted
            End If
            ' Starts the call and returns at once; any exception from the server arrives later in
            ' the Error property of the completion args and is not thrown here.
            Me.InvokeAsync("ReservationBillingInfoByTenantID", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iTenantID}, Me.ReservationBillingInfoByTenantIDOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for ReservationBillingInfoByTenantID, wired by the lazy assignment
        ''' in the five-argument async overload.
        ''' </summary>
        Private Sub OnReservationBillingInfoByTenantIDOperationCompleted(ByVal arg As Object)
            ' Checks the event's backing field so that building the typed args is skipped when
            ' nobody is listening.
            If (Not (Me.ReservationBillingInfoByTenantIDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The sender passed to handlers is this proxy instance, which lets one handler
                ' tell apart calls made on several proxies.
                RaiseEvent ReservationBillingInfoByTenantIDCompleted(Me, New ReservationBillingInfoByTenantIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/ScheduleMoveOut", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function [ScheduleMoveOut](ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iLedgerID As Integer, ByVal dScheduledOut As Date) As System.Data.DataSet
            ' dScheduledOut is a Date and the XML serializer sends it as an xsd:dateTime value, so
            ' its Kind (local, UTC or unspecified) affects the offset written into the request.
            Dim results() As Object = Me.Invoke("ScheduleMoveOut", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iLedgerID, dScheduledOut})
            ' The reply's first element is returned as a DataSet, in the same way as every other
            ' synchronous operation in this class.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ScheduleMoveOutAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iLedgerID As Integer, ByVal dScheduledOut As Date)
            ' Adds Nothing as the seventh argument so completion reports no user state.
            Me.ScheduleMoveOutAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iLedgerID, dScheduledOut, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ScheduleMoveOutAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iLedgerID As Integer, ByVal dScheduledOut As Date, ByVal userState As Object)
            ' Lazy, per-instance creation of the ScheduleMoveOut completion delegate.
            If (Me.ScheduleMoveOutOperationCompleted Is Nothing) Then
                Me.ScheduleMoveOutOperationCompleted = AddressOf Me.OnScheduleMoveOutOperationCompleted
            End If
            ' iLedgerID at index 4 and dScheduledOut at index 5 follow the four shared strings,
            ' the same layout the synchronous ScheduleMoveOut sends.
            Me.InvokeAsync("ScheduleMoveOut", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iLedgerID, dScheduledOut}, Me.ScheduleMoveOutOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the finished ScheduleMoveOut call from the base class and turns it into the
        ''' typed event.
        ''' </summary>
        Private Sub OnScheduleMoveOutOperationCompleted(ByVal arg As Object)
            ' No handlers means the outcome of the scheduled call is never seen by the caller.
            If (Not (Me.ScheduleMoveOutCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' UserState is handed back unchanged, so a caller that passed its own object can
                ' match this completion to the request that started it.
                RaiseEvent ScheduleMoveOutCompleted(Me, New ScheduleMoveOutCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/PhoneIntegrationPushCallInformation", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function [PhoneIntegrationPushCallInformation](ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sUsagePassword As String, ByVal iCallTrackingProvider As Integer, ByVal sIdentifier As String, ByVal sCallData As String) As System.Data.DataSet
            ' Unlike the other operations in this class, this one sends three credential-style
            ' values (sCorpCode, sLocationCode, sUsagePassword) rather than four, so
            ' iCallTrackingProvider sits at index 3 and the two strings sIdentifier and sCallData
            ' at 4 and 5.
            Dim results() As Object = Me.Invoke("PhoneIntegrationPushCallInformation", New Object() {sCorpCode, sLocationCode, sUsagePassword, iCallTrackingProvider, sIdentifier, sCallData})
            ' The result is read from index 0 and cast to DataSet, so the reply must hold a
            ' DataSet or nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub PhoneIntegrationPushCallInformationAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sUsagePassword As String, ByVal iCallTrackingProvider As Integer, ByVal sIdentifier As String, ByVal sCallData As String)
            ' Appends Nothing as userState to the six call arguments.
            Me.PhoneIntegrationPushCallInformationAsync(sCorpCode, sLocationCode, sUsagePassword, iCallTrackingProvider, sIdentifier, sCallData, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub PhoneIntegrationPushCallInformationAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sUsagePassword As String, ByVal iCallTrackingProvider As Integer, ByVal sIdentifier As String, ByVal sCallData As String, ByVal userState As Object)
            ' First use stores the delegate; later calls find it already set and skip the
            ' assignment.
            If (Me.PhoneIntegrationPushCallInformationOperationCompleted Is Nothing) Then
                Me.PhoneIntegrationPushCallInformationOperationCompleted = AddressOf Me.OnPhoneIntegrationPushCallInformationOperationCompleted
            End If
            ' The six-element array mirrors the synchronous PhoneIntegrationPushCallInformation
            ' exactly; a change to one must be made to both.
            Me.InvokeAsync("PhoneIntegrationPushCallInformation", New Object() {sCorpCode, sLocationCode, sUsagePassword, iCallTrackingProvider, sIdentifier, sCallData}, Me.PhoneIntegrationPushCallInformationOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Callback invoked by the base class when the PhoneIntegrationPushCallInformation request
        ''' ends.
        ''' </summary>
        Private Sub OnPhoneIntegrationPushCallInformationOperationCompleted(ByVal arg As Object)
            ' The typed event is raised only if a handler is attached at completion time, not at
            ' the moment the call started.
            If (Not (Me.PhoneIntegrationPushCallInformationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Errors from the call surface only through the Error property here, never as an
                ' exception on the calling thread.
                RaiseEvent PhoneIntegrationPushCallInformationCompleted(Me, New PhoneIntegrationPushCallInformationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/CompetitorTrackingList", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function [CompetitorTrackingList](ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String) As System.Data.DataSet
            ' Sends only the four shared strings and expects the whole result as a DataSet in the
            ' first reply element.
            Dim results() As Object = Me.Invoke("CompetitorTrackingList", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword})
            ' The cast does not check the DataSet's shape; callers must check the tables and
            ' columns they read.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CompetitorTrackingListAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String)
            ' Overload without userState, leaving the call untracked for cancellation.
            Me.CompetitorTrackingListAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CompetitorTrackingListAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal userState As Object)
            ' Keeps one CompetitorTrackingList callback delegate per proxy instance.
            If (Me.CompetitorTrackingListOperationCompleted Is Nothing) Then
                Me.CompetitorTrackingListOperationCompleted = AddressOf Me.OnCompetitorTrackingListOperationCompleted
            End If
            ' Because InvokeAsync returns before the reply, the caller must subscribe to
            ' CompetitorTrackingListCompleted beforehand to receive the list.
            Me.InvokeAsync("CompetitorTrackingList", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword}, Me.CompetitorTrackingListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion path for CompetitorTrackingList calls started through InvokeAsync.
        ''' </summary>
        Private Sub OnCompetitorTrackingListOperationCompleted(ByVal arg As Object)
            ' Handler presence is tested through the backing field that VB generates for the
            ' event.
            If (Not (Me.CompetitorTrackingListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is passed as the whole object array, so the DataSet is at index 0 inside
                ' the typed args.
                RaiseEvent CompetitorTrackingListCompleted(Me, New CompetitorTrackingListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/CompetitorTrackingAdd", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function [CompetitorTrackingAdd](ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iCompetitorID As Integer, ByVal dcArea As Decimal, ByVal dcRate As Decimal, ByVal iFloor As Integer, ByVal bPower As Boolean, ByVal bRVParking As Boolean, ByVal bClimate As Boolean, ByVal iCustAccess As Integer, ByVal sComment As String) As System.Data.DataSet
            ' Thirteen values: index 4 is iCompetitorID, 5 and 6 are the Decimal area and rate, 7
            ' iFloor, 8 to 10 the three Boolean flags in the order power, RV parking, climate, 11
            ' iCustAccess, and 12 sComment. The three adjacent Booleans are easy to swap
            ' unnoticed.
            Dim results() As Object = Me.Invoke("CompetitorTrackingAdd", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iCompetitorID, dcArea, dcRate, iFloor, bPower, bRVParking, bClimate, iCustAccess, sComment})
            ' The reply's first element is returned as a DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CompetitorTrackingAddAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iCompetitorID As Integer, ByVal dcArea As Decimal, ByVal dcRate As Decimal, ByVal iFloor As Integer, ByVal bPower As Boolean, ByVal bRVParking As Boolean, ByVal bClimate As Boolean, ByVal iCustAccess As Integer, ByVal sComment As String)
            ' Forwards the thirteen values and adds Nothing as the fourteenth, the userState.
            Me.CompetitorTrackingAddAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iCompetitorID, dcArea, dcRate, iFloor, bPower, bRVParking, bClimate, iCustAccess, sComment, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CompetitorTrackingAddAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iCompetitorID As Integer, ByVal dcArea As Decimal, ByVal dcRate As Decimal, ByVal iFloor As Integer, ByVal bPower As Boolean, ByVal bRVParking As Boolean, ByVal bClimate As Boolean, ByVal iCustAccess As Integer, ByVal sComment As String, ByVal userState As Object)
            ' The cached delegate is set only once per proxy instance.
            If (Me.CompetitorTrackingAddOperationCompleted Is Nothing) Then
                Me.CompetitorTrackingAddOperationCompleted = AddressOf Me.OnCompetitorTrackingAddOperationCompleted
            End If
            ' The array order must equal the synchronous CompetitorTrackingAdd order, index for
            ' index.
            Me.InvokeAsync("CompetitorTrackingAdd", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iCompetitorID, dcArea, dcRate, iFloor, bPower, bRVParking, bClimate, iCustAccess, sComment}, Me.CompetitorTrackingAddOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises CompetitorTrackingAddCompleted when the asynchronous add finishes.
        ''' </summary>
        Private Sub OnCompetitorTrackingAddOperationCompleted(ByVal arg As Object)
            ' When nothing is subscribed, the add may still have reached the server, but its
            ' result is lost.
            If (Not (Me.CompetitorTrackingAddCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args carry the same Results, Error, Cancelled and UserState that
                ' InvokeAsync produced.
                RaiseEvent CompetitorTrackingAddCompleted(Me, New CompetitorTrackingAddCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/CompetitorTrackingUpdate", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function [CompetitorTrackingUpdate](ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iCompetitorRateID As Integer, ByVal dcArea As Decimal, ByVal dcRate As Decimal, ByVal iFloor As Integer, ByVal bPower As Boolean, ByVal bRVParking As Boolean, ByVal bClimate As Boolean, ByVal iCustAccess As Integer, ByVal sComment As String) As System.Data.DataSet
            ' Same thirteen-value layout as CompetitorTrackingAdd, except that index 4 carries
            ' iCompetitorRateID in place of iCompetitorID; the two have the same type, so passing
            ' the wrong one would compile.
            Dim results() As Object = Me.Invoke("CompetitorTrackingUpdate", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iCompetitorRateID, dcArea, dcRate, iFloor, bPower, bRVParking, bClimate, iCustAccess, sComment})
            ' Returns index 0 of the reply as a DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CompetitorTrackingUpdateAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iCompetitorRateID As Integer, ByVal dcArea As Decimal, ByVal dcRate As Decimal, ByVal iFloor As Integer, ByVal bPower As Boolean, ByVal bRVParking As Boolean, ByVal bClimate As Boolean, ByVal iCustAccess As Integer, ByVal sComment As String)
            ' Adds Nothing as userState after the thirteen update values.
            Me.CompetitorTrackingUpdateAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iCompetitorRateID, dcArea, dcRate, iFloor, bPower, bRVParking, bClimate, iCustAccess, sComment, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CompetitorTrackingUpdateAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iCompetitorRateID As Integer, ByVal dcArea As Decimal, ByVal dcRate As Decimal, ByVal iFloor As Integer, ByVal bPower As Boolean, ByVal bRVParking As Boolean, ByVal bClimate As Boolean, ByVal iCustAccess As Integer, ByVal sComment As String, ByVal userState As Object)
            ' One delegate per instance for CompetitorTrackingUpdate, created on the first
            ' asynchronous call.
            If (Me.CompetitorTrackingUpdateOperationCompleted Is Nothing) Then
                Me.CompetitorTrackingUpdateOperationCompleted = AddressOf Me.OnCompetitorTrackingUpdateOperationCompleted
            End If
            ' Sends the same array that the synchronous update would send, with the callback and
            ' userState added.
            Me.InvokeAsync("CompetitorTrackingUpdate", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iCompetitorRateID, dcArea, dcRate, iFloor, bPower, bRVParking, bClimate, iCustAccess, sComment}, Me.CompetitorTrackingUpdateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the asynchronous CompetitorTrackingUpdate call.
        ''' </summary>
        Private Sub OnCompetitorTrackingUpdateOperationCompleted(ByVal arg As Object)
            ' Skips creating the event args when the event has no subscribers.
            If (Not (Me.CompetitorTrackingUpdateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The proxy raises the event with itself as sender and the copied completion data.
                RaiseEvent CompetitorTrackingUpdateCompleted(Me, New CompetitorTrackingUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/CompetitorAdd", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function [CompetitorAdd](ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sName As String, ByVal sAddress1 As String, ByVal sAddress2 As String, ByVal sCity As String, ByVal sRegion As String, ByVal sPostalCode As String, ByVal sCountry As String, ByVal sPhone As String, ByVal sWebSiteURL As String, ByVal dcLongitude As Decimal, ByVal dcLatitude As Decimal, ByVal dcDistanceMiles As Decimal, ByVal dcRateScaleFactor As Decimal, ByVal iTotalUnits As Integer, ByVal iTotalArea As Integer, ByVal dcAdminFee As Decimal, ByVal bResidentManager As Boolean, ByVal bFence As Boolean, ByVal bClimateControl As Boolean, ByVal bMerchandise As Boolean, ByVal bInsuranceOffered As Boolean, ByVal bInsuranceRequired As Boolean, ByVal bAdminFeeRequired As Boolean, ByVal bSecDepRequired As Boolean, ByVal sComment As String) As System.Data.DataSet
            ' Twenty-nine values in fixed order: four shared strings, nine address and contact
            ' strings (index 4 to 12), four Decimals for longitude, latitude, distance and rate
            ' scale factor (13 to 16), two Integers (17, 18), the admin fee Decimal (19), eight
            ' Booleans (20 to 27), and sComment at 28. Note longitude comes before latitude.
            Dim results() As Object = Me.Invoke("CompetitorAdd", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, sName, sAddress1, sAddress2, sCity, sRegion, sPostalCode, sCountry, sPhone, sWebSiteURL, dcLongitude, dcLatitude, dcDistanceMiles, dcRateScaleFactor, iTotalUnits, iTotalArea, dcAdminFee, bResidentManager, bFence, bClimateControl, bMerchandise, bInsuranceOffered, bInsuranceRequired, bAdminFeeRequired, bSecDepRequired, sComment})
            ' The first element of the reply becomes the returned DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CompetitorAddAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sName As String, ByVal sAddress1 As String, ByVal sAddress2 As String, ByVal sCity As String, ByVal sRegion As String, ByVal sPostalCode As String, ByVal sCountry As String, ByVal sPhone As String, ByVal sWebSiteURL As String, ByVal dcLongitude As Decimal, ByVal dcLatitude As Decimal, ByVal dcDistanceMiles As Decimal, ByVal dcRateScaleFactor As Decimal, ByVal iTotalUnits As Integer, ByVal iTotalArea As Integer, ByVal dcAdminFee As Decimal, ByVal bResidentManager As Boolean, ByVal bFence As Boolean, ByVal bClimateControl As Boolean, ByVal bMerchandise As Boolean, ByVal bInsuranceOffered As Boolean, ByVal bInsuranceRequired As Boolean, ByVal bAdminFeeRequired As Boolean, ByVal bSecDepRequired As Boolean, ByVal sComment As String)
            ' Passes all twenty-nine values on and appends Nothing, giving thirty arguments to the
            ' full overload.
            Me.CompetitorAddAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, sName, sAddress1, sAddress2, sCity, sRegion, sPostalCode, sCountry, sPhone, sWebSiteURL, dcLongitude, dcLatitude, dcDistanceMiles, dcRateScaleFactor, iTotalUnits, iTotalArea, dcAdminFee, bResidentManager, bFence, bClimateControl, bMerchandise, bInsuranceOffered, bInsuranceRequired, bAdminFeeRequired, bSecDepRequired, sComment, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CompetitorAddAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sName As String, ByVal sAddress1 As String, ByVal sAddress2 As String, ByVal sCity As String, ByVal sRegion As String, ByVal sPostalCode As String, ByVal sCountry As String, ByVal sPhone As String, ByVal sWebSiteURL As String, ByVal dcLongitude As Decimal, ByVal dcLatitude As Decimal, ByVal dcDistanceMiles As Decimal, ByVal dcRateScaleFactor As Decimal, ByVal iTotalUnits As Integer, ByVal iTotalArea As Integer, ByVal dcAdminFee As Decimal, ByVal bResidentManager As Boolean, ByVal bFence As Boolean, ByVal bClimateControl As Boolean, ByVal bMerchandise As Boolean, ByVal bInsuranceOffered As Boolean, ByVal bInsuranceRequired As Boolean, ByVal bAdminFeeRequired As Boolean, ByVal bSecDepRequired As Boolean, ByVal sComment As String, ByVal userState As Object)
            ' Lazily stores the CompetitorAdd completion delegate for reuse by later calls on this
            ' instance.
            If (Me.CompetitorAddOperationCompleted Is Nothing) Then
                Me.CompetitorAddOperationCompleted = AddressOf Me.OnCompetitorAddOperationCompleted
            End If
            ' The eight Booleans at index 20 to 27 must stay in the same order as the synchronous
            ' CompetitorAdd, because they are matched by position, not by name.
            Me.InvokeAsync("CompetitorAdd", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, sName, sAddress1, sAddress2, sCity, sRegion, sPostalCode, sCountry, sPhone, sWebSiteURL, dcLongitude, dcLatitude, dcDistanceMiles, dcRateScaleFactor, iTotalUnits, iTotalArea, dcAdminFee, bResidentManager, bFence, bClimateControl, bMerchandise, bInsuranceOffered, bInsuranceRequired, bAdminFeeRequired, bSecDepRequired, sComment}, Me.CompetitorAddOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the finished CompetitorAdd call and forwards it to subscribers.
        ''' </summary>
        Private Sub OnCompetitorAddOperationCompleted(ByVal arg As Object)
            ' No subscriber means no way to learn whether the add succeeded.
            If (Not (Me.CompetitorAddCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Any server fault is passed to subscribers through the Error property of the
                ' typed args.
                RaiseEvent CompetitorAddCompleted(Me, New CompetitorAddCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/CompetitorUpdate", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function [CompetitorUpdate](ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal CompetitorID As Integer, ByVal sName As String, ByVal sAddress1 As String, ByVal sAddress2 As String, ByVal sCity As String, ByVal sRegion As String, ByVal sPostalCode As String, ByVal sCountry As String, ByVal sPhone As String, ByVal sWebSiteURL As String, ByVal dcLongitude As Decimal, ByVal dcLatitude As Decimal, ByVal dcDistanceMiles As Decimal, ByVal dcRateScaleFactor As Decimal, ByVal iTotalUnits As Integer, ByVal iTotalArea As Integer, ByVal dcAdminFee As Decimal, ByVal bResidentManager As Boolean, ByVal bFence As Boolean, ByVal bClimateControl As Boolean, ByVal bMerchandise As Boolean, ByVal bInsuranceOffered As Boolean, ByVal bInsuranceRequired As Boolean, ByVal bAdminFeeRequired As Boolean, ByVal bSecDepRequired As Boolean, ByVal sComment As String) As System.Data.DataSet
            ' Thirty values: CompetitorID is inserted at index 4, so every field from sName onward
            ' sits one position later than in CompetitorAdd. For example, dcLongitude moves from
            ' index 13 to 14 and sComment from 28 to 29.
            Dim results() As Object = Me.Invoke("CompetitorUpdate", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, CompetitorID, sName, sAddress1, sAddress2, sCity, sRegion, sPostalCode, sCountry, sPhone, sWebSiteURL, dcLongitude, dcLatitude, dcDistanceMiles, dcRateScaleFactor, iTotalUnits, iTotalArea, dcAdminFee, bResidentManager, bFence, bClimateControl, bMerchandise, bInsuranceOffered, bInsuranceRequired, bAdminFeeRequired, bSecDepRequired, sComment})
            ' Casts the first reply element to DataSet, as in every other synchronous call in this
            ' class.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
    End Class
    
End Namespace
