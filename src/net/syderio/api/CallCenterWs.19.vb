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
        ''' SOAP action and both namespaces must match the service contract exactly; a mismatch
        ''' shows up only at run time, as a SOAP fault or an empty result.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/RefundPaymentCash", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RefundPaymentCash(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal tenantId As Integer, ByVal unitId As Integer, ByVal sReason As String) As System.Data.DataSet
            ' With wrapped literal style, each parameter name becomes an XML element name and the
            ' array is read by position against this signature, so renaming or reordering
            ' parameters breaks the request even though it still compiles.
            Dim results() As Object = Me.Invoke("RefundPaymentCash", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, tenantId, unitId, sReason})
            ' The returned DataSet comes from results(0). A service fault is thrown from Invoke as
            ' a SoapException rather than returned, and an empty response becomes Nothing, so
            ' callers must check for Nothing before reading tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState, so concurrent calls started through this overload cannot be
        ''' told apart in the completed event.
        ''' </summary>
        Public Overloads Sub RefundPaymentCashAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal tenantId As Integer, ByVal unitId As Integer, ByVal sReason As String)
            ' Forwards all seven values in their declared order to the overload below. Because
            ' userState is Nothing, there is no per-call token to pass later to CancelAsync for
            ' this particular refund.
            Me.RefundPaymentCashAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, tenantId, unitId, sReason, Nothing)
        End Sub
        
        ''' <summary>
        ''' Returns once the request has started, not when the refund is done. The DataSet arrives
        ''' later through RefundPaymentCashCompleted. The userState given here is also the value
        ''' that CancelAsync, inherited from the protocol base class, takes to cancel just this
        ''' call.
        ''' </summary>
        Public Overloads Sub RefundPaymentCashAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal tenantId As Integer, ByVal unitId As Integer, ByVal sReason As String, ByVal userState As Object)
            ' The callback delegate is created on the first asynchronous call and reused for every
            ' later one, so all RefundPaymentCash completions go through one handler.
            If (Me.RefundPaymentCashOperationCompleted Is Nothing) Then
                ' AddressOf binds the handler to this proxy instance, so completions are raised as
                ' events on the same object that started the call. InvokeAsync posts the callback
                ' through the synchronization context captured when the call starts, so in a UI
                ' application the handler runs on that UI thread.
                Me.RefundPaymentCashOperationCompleted = AddressOf Me.OnRefundPaymentCashOperationCompleted
            End If
            ' userState is handed back unchanged in the completed event args, so passing a
            ' distinct object per call is how a handler tells overlapping calls apart.
            Me.InvokeAsync("RefundPaymentCash", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, tenantId, unitId, sReason}, Me.RefundPaymentCashOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Every other operation below follows this same completion pattern.
        ''' </summary>
        Private Sub OnRefundPaymentCashOperationCompleted(ByVal arg As Object)
            ' With no subscriber the completion is dropped, including any error, so subscribe
            ' before starting the call or failures go unnoticed.
            If (Not (Me.RefundPaymentCashCompletedEvent) Is Nothing) Then
                ' Cancelled and Error come straight from the invoke args; when either is set, the
                ' Result on the derived args should not be read.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Unlike the synchronous call, a failure here arrives in the event args and is not
                ' thrown, so the handler must check Error itself.
                RaiseEvent RefundPaymentCashCompleted(Me, New RefundPaymentCashCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' checkNumber is a string, so leading zeros and non-numeric cheque numbers are sent
        ''' unchanged.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/RefundPaymentCheck", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RefundPaymentCheck(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal tenantId As Integer, ByVal unitId As Integer, ByVal sReason As String, ByVal checkNumber As String) As System.Data.DataSet
            ' Same positional rule as RefundPaymentCash, with checkNumber last.
            Dim results() As Object = Me.Invoke("RefundPaymentCheck", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, tenantId, unitId, sReason, checkNumber})
            ' This operation returns a value and has no ByRef parameters, so results holds one
            ' element, and index 0 is that returned value.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' This has the same shape as the cash refund pair, but checkNumber sits just before the
        ''' optional userState. The two overloads therefore differ by exactly one trailing argument:
        ''' eight values here, nine below.
        ''' </summary>
        Public Overloads Sub RefundPaymentCheckAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal tenantId As Integer, ByVal unitId As Integer, ByVal sReason As String, ByVal checkNumber As String)
            ' checkNumber must stay the last value before Nothing. Writing Nothing first and
            ' checkNumber after it would still compile, sending no cheque number and binding the
            ' string to userState as an Object.
            Me.RefundPaymentCheckAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, tenantId, unitId, sReason, checkNumber, Nothing)
        End Sub
        
        ''' <summary>
        ''' This overload keeps its own cached callback, separate from the cash refund's, so a
        ''' handler subscribed to RefundPaymentCashCompleted never sees cheque refund results, and
        ''' the reverse also holds.
        ''' </summary>
        Public Overloads Sub RefundPaymentCheckAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal tenantId As Integer, ByVal unitId As Integer, ByVal sReason As String, ByVal checkNumber As String, ByVal userState As Object)
            If (Me.RefundPaymentCheckOperationCompleted Is Nothing) Then
                Me.RefundPaymentCheckOperationCompleted = AddressOf Me.OnRefundPaymentCheckOperationCompleted
            End If
            ' The eight-element array puts checkNumber at index 7, right after sReason at index 6.
            ' These indexes match the synchronous RefundPaymentCheck array element for element.
            Me.InvokeAsync("RefundPaymentCheck", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, tenantId, unitId, sReason, checkNumber}, Me.RefundPaymentCheckOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' arg is typed as Object because this method is the target of the SendOrPostCallback that
        ''' InvokeAsync takes. The cast below recovers the InvokeCompletedEventArgs from it.
        ''' </summary>
        Private Sub OnRefundPaymentCheckOperationCompleted(ByVal arg As Object)
            ' In VB, Not binds more loosely than Is, so this reads as Not
            ' (RefundPaymentCheckCompletedEvent Is Nothing). RefundPaymentCheckCompletedEvent is
            ' the hidden delegate field that VB creates behind the RefundPaymentCheckCompleted
            ' event.
            If (Not (Me.RefundPaymentCheckCompletedEvent) Is Nothing) Then
                ' CType to a class throws InvalidCastException if the object is of another type,
                ' so this delegate must only be handed to InvokeAsync, which supplies
                ' InvokeCompletedEventArgs.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The cheque-specific args are built from the four invoke values in the order
                ' Results, Error, Cancelled, UserState. The sender is Me, so one handler attached
                ' to several proxies can tell them apart by sender.
                RaiseEvent RefundPaymentCheckCompleted(Me, New RefundPaymentCheckCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Card number and CVV are strings, so leading zeros survive and long numbers do not
        ''' overflow an Integer. The expiration is a full Date even though cards carry only a month
        ''' and year.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/RefundPaymentCreditCard", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RefundPaymentCreditCard(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal tenantId As Integer, ByVal unitId As Integer, ByVal sReason As String, ByVal iCreditCardType As Integer, ByVal sCreditCardNumber As String, ByVal sCreditCardCVV As String, ByVal dExpirationDate As Date, ByVal sBillingName As String, ByVal sBillingAddress As String, ByVal sBillingZipCode As String) As System.Data.DataSet
            ' The array order must follow the signature exactly. The billing fields come after the
            ' card fields, and swapping any two string values still compiles but sends the wrong
            ' data.
            Dim results() As Object = Me.Invoke("RefundPaymentCreditCard", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, tenantId, unitId, sReason, iCreditCardType, sCreditCardNumber, sCreditCardCVV, dExpirationDate, sBillingName, sBillingAddress, sBillingZipCode})
            ' Only results(0) is read back. The card and billing values were passed through
            ' exactly as the caller gave them, with no client-side formatting or checks.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Option Strict Off lets a caller pass a String for dExpirationDate. It is converted to
        ''' Date with the current culture before the call, so the same text can read as a different
        ''' day and month on another machine.
        ''' </summary>
        Public Overloads Sub RefundPaymentCreditCardAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal tenantId As Integer, ByVal unitId As Integer, ByVal sReason As String, ByVal iCreditCardType As Integer, ByVal sCreditCardNumber As String, ByVal sCreditCardCVV As String, ByVal dExpirationDate As Date, ByVal sBillingName As String, ByVal sBillingAddress As String, ByVal sBillingZipCode As String)
            ' Forwards the fourteen card and billing values unchanged and adds Nothing as the
            ' fifteenth, userState.
            Me.RefundPaymentCreditCardAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, tenantId, unitId, sReason, iCreditCardType, sCreditCardNumber, sCreditCardCVV, dExpirationDate, sBillingName, sBillingAddress, sBillingZipCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' iCreditCardType is an Integer code whose meaning is set by the service, not by this
        ''' class. A caller passing Nothing for it sends 0, because Nothing converts to 0 for
        ''' Integer.
        ''' </summary>
        Public Overloads Sub RefundPaymentCreditCardAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal tenantId As Integer, ByVal unitId As Integer, ByVal sReason As String, ByVal iCreditCardType As Integer, ByVal sCreditCardNumber As String, ByVal sCreditCardCVV As String, ByVal dExpirationDate As Date, ByVal sBillingName As String, ByVal sBillingAddress As String, ByVal sBillingZipCode As String, ByVal userState As Object)
            If (Me.RefundPaymentCreditCardOperationCompleted Is Nothing) Then
                Me.RefundPaymentCreditCardOperationCompleted = AddressOf Me.OnRefundPaymentCreditCardOperationCompleted
            End If
            ' The array has 14 elements. Indexes 7 to 10 hold card type, number, CVV and
            ' expiration, and indexes 11 to 13 hold billing name, address and zip code, matching
            ' the synchronous call element for element.
            Me.InvokeAsync("RefundPaymentCreditCard", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, tenantId, unitId, sReason, iCreditCardType, sCreditCardNumber, sCreditCardCVV, dExpirationDate, sBillingName, sBillingAddress, sBillingZipCode}, Me.RefundPaymentCreditCardOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handles card refunds only. Each operation has its own handler and event, so a card
        ''' refund's DataSet never reaches another operation's completed event.
        ''' </summary>
        Private Sub OnRefundPaymentCreditCardOperationCompleted(ByVal arg As Object)
            If (Not (Me.RefundPaymentCreditCardCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' invokeArgs.Results is passed whole. Its first element corresponds to results(0)
                ' in the synchronous RefundPaymentCreditCard.
                RaiseEvent RefundPaymentCreditCardCompleted(Me, New RefundPaymentCreditCardCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' ledgerIdApplyTo names the target ledger, while tenantId and unitId name the source of
        ''' the refunded payment. Mixing them up moves money the wrong way.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/RefundPaymentApplyToDifferentUnit", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RefundPaymentApplyToDifferentUnit(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal tenantId As Integer, ByVal unitId As Integer, ByVal sReason As String, ByVal ledgerIdApplyTo As Integer) As System.Data.DataSet
            ' ledgerIdApplyTo is last in the array, matching its place in the signature.
            Dim results() As Object = Me.Invoke("RefundPaymentApplyToDifferentUnit", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, tenantId, unitId, sReason, ledgerIdApplyTo})
            ' The result of applying the refunded payment elsewhere comes back only inside this
            ' DataSet. Nothing here inspects it, so table and row checks are left to the caller.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' tenantId, unitId and ledgerIdApplyTo are all Integer. Swapping any two of them in a call
        ''' still compiles and sends the values to the wrong elements.
        ''' </summary>
        Public Overloads Sub RefundPaymentApplyToDifferentUnitAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal tenantId As Integer, ByVal unitId As Integer, ByVal sReason As String, ByVal ledgerIdApplyTo As Integer)
            ' Forwards the eight values in order and adds Nothing as userState.
            Me.RefundPaymentApplyToDifferentUnitAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, tenantId, unitId, sReason, ledgerIdApplyTo, Nothing)
        End Sub
        
        ''' <summary>
        ''' Passing Nothing for any of the three Integer parameters sends 0 rather than leaving the
        ''' element out, because Nothing converts to 0 for Integer.
        ''' </summary>
        Public Overloads Sub RefundPaymentApplyToDifferentUnitAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal tenantId As Integer, ByVal unitId As Integer, ByVal sReason As String, ByVal ledgerIdApplyTo As Integer, ByVal userState As Object)
            If (Me.RefundPaymentApplyToDifferentUnitOperationCompleted Is Nothing) Then
                Me.RefundPaymentApplyToDifferentUnitOperationCompleted = AddressOf Me.OnRefundPaymentApplyToDifferentUnitOperationCompleted
            End If
            ' For example, a refund from tenantId 12 and unitId 34 applied to ledger 56 puts 12 at
            ' index 4, 34 at index 5 and 56 at index 7, with sReason at index 6 between them.
            Me.InvokeAsync("RefundPaymentApplyToDifferentUnit", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, tenantId, unitId, sReason, ledgerIdApplyTo}, Me.RefundPaymentApplyToDifferentUnitOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Fires only RefundPaymentApplyToDifferentUnitCompleted, so subscribers to the plain
        ''' refund events are not told about refunds moved to another unit.
        ''' </summary>
        Private Sub OnRefundPaymentApplyToDifferentUnitOperationCompleted(ByVal arg As Object)
            If (Not (Me.RefundPaymentApplyToDifferentUnitCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The operation name appears in four linked places: the name string passed to
                ' Invoke and InvokeAsync, the cached callback field, this handler, and the args
                ' type. All must change together if the service renames the operation.
                RaiseEvent RefundPaymentApplyToDifferentUnitCompleted(Me, New RefundPaymentApplyToDifferentUnitCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes only a ledger ID. No tenant or unit is sent, so the charges returned depend on
        ''' that ID alone within the given location.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/ChargesAllByLedgerID", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ChargesAllByLedgerID(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal ledgerId As Integer) As System.Data.DataSet
            ' ledgerId is at index 4 of this five-element array, directly after the four
            ' credential and location values that open every operation here.
            Dim results() As Object = Me.Invoke("ChargesAllByLedgerID", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, ledgerId})
            ' The charges come back as a DataSet whose tables are not examined here. Callers
            ' decide what an empty table or missing table means.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Takes five values; the overload below adds a sixth, userState.
        ''' </summary>
        Public Overloads Sub ChargesAllByLedgerIDAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal ledgerId As Integer)
            Me.ChargesAllByLedgerIDAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, ledgerId, Nothing)
        End Sub
        
        ''' <summary>
        ''' Under Option Strict Off, a String such as "0042" passed for ledgerId converts to 42
        ''' before the call. A non-numeric string throws InvalidCastException in the caller, before
        ''' any request is sent.
        ''' </summary>
        Public Overloads Sub ChargesAllByLedgerIDAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal ledgerId As Integer, ByVal userState As Object)
            If (Me.ChargesAllByLedgerIDOperationCompleted Is Nothing) Then
                Me.ChargesAllByLedgerIDOperationCompleted = AddressOf Me.OnChargesAllByLedgerIDOperationCompleted
            End If
            ' Sends the same five values, in the same order, as the synchronous
            ' ChargesAllByLedgerID array.
            Me.InvokeAsync("ChargesAllByLedgerID", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, ledgerId}, Me.ChargesAllByLedgerIDOperationCompleted, userState)
        End Sub
        
        Private Sub OnChargesAllByLedgerIDOperationCompleted(ByVal arg As Object)
            If (Not (Me.ChargesAllByLedgerIDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' invokeArgs.Results is handed over whole. Its first element corresponds to
                ' results(0) in the synchronous call, so a handler reads the charges from there
                ' once Error and Cancelled are clear.
                RaiseEvent ChargesAllByLedgerIDCompleted(Me, New ChargesAllByLedgerIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends both ledgerId and chargeId, so a charge ID used with the wrong ledger is passed
        ''' through as is. dStart and dEnd go out as XML dateTime values with their DateTimeKind,
        ''' and no start-before-end check is made here.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/ChargeDateUpdate", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ChargeDateUpdate(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal ledgerId As Integer, ByVal chargeId As Integer, ByVal dStart As Date, ByVal dEnd As Date) As System.Data.DataSet
            ' dStart must come before dEnd in the array, as in the signature. Swapping the two
            ' compiles fine but sends the dates reversed.
            Dim results() As Object = Me.Invoke("ChargeDateUpdate", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, ledgerId, chargeId, dStart, dEnd})
            ' Whatever the service reports about the date change comes back in this DataSet.
            ' Neither the dates nor the reply are compared here.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' ledgerId and chargeId are adjacent Integers, and dStart and dEnd are adjacent Dates. A
        ''' swap within either pair compiles and is caught, if at all, only by the service.
        ''' </summary>
        Public Overloads Sub ChargeDateUpdateAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal ledgerId As Integer, ByVal chargeId As Integer, ByVal dStart As Date, ByVal dEnd As Date)
            Me.ChargeDateUpdateAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, ledgerId, chargeId, dStart, dEnd, Nothing)
        End Sub
        
        ''' <summary>
        ''' Under Option Strict Off, a String passed for dStart or dEnd is converted to Date with
        ''' the current culture before this method runs. Text that parses day-first on one machine
        ''' can parse month-first on another.
        ''' </summary>
        Public Overloads Sub ChargeDateUpdateAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal ledgerId As Integer, ByVal chargeId As Integer, ByVal dStart As Date, ByVal dEnd As Date, ByVal userState As Object)
            If (Me.ChargeDateUpdateOperationCompleted Is Nothing) Then
                Me.ChargeDateUpdateOperationCompleted = AddressOf Me.OnChargeDateUpdateOperationCompleted
            End If
            ' The indexes are ledgerId 4, chargeId 5, dStart 6 and dEnd 7, the same eight-element
            ' layout as the synchronous call.
            Me.InvokeAsync("ChargeDateUpdate", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, ledgerId, chargeId, dStart, dEnd}, Me.ChargeDateUpdateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Shares nothing with the other handlers except this proxy instance, and calls only
        ''' ChargeDateUpdateCompleted subscribers.
        ''' </summary>
        Private Sub OnChargeDateUpdateOperationCompleted(ByVal arg As Object)
            If (Not (Me.ChargeDateUpdateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The date-update args receive Error and Cancelled unchanged, so a handler can
                ' tell a cancelled update from a failed one before touching the result.
                RaiseEvent ChargeDateUpdateCompleted(Me, New ChargeDateUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' amount is a Decimal and is serialized as XML decimal without rounding, so a value like
        ''' 49.995 reaches the service with all its places.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/ChargePriceUpdate", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ChargePriceUpdate(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal ledgerId As Integer, ByVal chargeId As Integer, ByVal amount As Decimal) As System.Data.DataSet
            ' amount is index 6 of seven values, after ledgerId at 4 and chargeId at 5.
            Dim results() As Object = Me.Invoke("ChargePriceUpdate", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, ledgerId, chargeId, amount})
            ' The reply to the price change is returned as is; this line only casts results(0).
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' With Option Strict Off, a Double such as 49.995 passed as amount is converted to Decimal
        ''' at the call site. The value sent is that converted Decimal, and a value too large for
        ''' Decimal throws OverflowException before any request.
        ''' </summary>
        Public Overloads Sub ChargePriceUpdateAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal ledgerId As Integer, ByVal chargeId As Integer, ByVal amount As Decimal)
            Me.ChargePriceUpdateAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, ledgerId, chargeId, amount, Nothing)
        End Sub
        
        ''' <summary>
        ''' amount is a value type passed ByVal, so the array holds its own copy. Later changes to
        ''' the caller's variable do not alter a request that is already started.
        ''' </summary>
        Public Overloads Sub ChargePriceUpdateAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal ledgerId As Integer, ByVal chargeId As Integer, ByVal amount As Decimal, ByVal userState As Object)
            If (Me.ChargePriceUpdateOperationCompleted Is Nothing) Then
                Me.ChargePriceUpdateOperationCompleted = AddressOf Me.OnChargePriceUpdateOperationCompleted
            End If
            ' Sends seven values, amount last at index 6, the same layout as the synchronous
            ' ChargePriceUpdate.
            Me.InvokeAsync("ChargePriceUpdate", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, ledgerId, chargeId, amount}, Me.ChargePriceUpdateOperationCompleted, userState)
        End Sub
        
        Private Sub OnChargePriceUpdateOperationCompleted(ByVal arg As Object)
            If (Not (Me.ChargePriceUpdateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Only ChargePriceUpdateCompleted subscribers see this result, even though
                ' ApplyCredit sends the same ledger, charge and amount values.
                RaiseEvent ChargePriceUpdateCompleted(Me, New ChargePriceUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same identifiers as ChargePriceUpdate, plus a free-text reason. No sign or range check
        ''' is made on amount before sending.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/ApplyCredit", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ApplyCredit(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal ledgerId As Integer, ByVal chargeId As Integer, ByVal amount As Decimal, ByVal creditReason As String) As System.Data.DataSet
            ' ApplyCredit shares the ledgerId, chargeId, amount layout of ChargePriceUpdate at
            ' indexes 4 to 6 and adds creditReason at index 7. An array built for a price update
            ' is one element short here.
            Dim results() As Object = Me.Invoke("ApplyCredit", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, ledgerId, chargeId, amount, creditReason})
            ' The credit's outcome comes back only in this DataSet, cast from results(0).
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' If amount and creditReason are swapped in a call, it still compiles under Option Strict
        ''' Off. The Decimal converts to text, and the reason converts to Decimal, throwing
        ''' InvalidCastException in the caller when it is not numeric.
        ''' </summary>
        Public Overloads Sub ApplyCreditAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal ledgerId As Integer, ByVal chargeId As Integer, ByVal amount As Decimal, ByVal creditReason As String)
            Me.ApplyCreditAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, ledgerId, chargeId, amount, creditReason, Nothing)
        End Sub
        
        ''' <summary>
        ''' Of the asynchronous overloads for ledger charges, only this one carries free text;
        ''' creditReason is sent exactly as given.
        ''' </summary>
        Public Overloads Sub ApplyCreditAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal ledgerId As Integer, ByVal chargeId As Integer, ByVal amount As Decimal, ByVal creditReason As String, ByVal userState As Object)
            If (Me.ApplyCreditOperationCompleted Is Nothing) Then
                Me.ApplyCreditOperationCompleted = AddressOf Me.OnApplyCreditOperationCompleted
            End If
            ' Sends eight values with creditReason last at index 7, matching the synchronous
            ' ApplyCredit array.
            Me.InvokeAsync("ApplyCredit", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, ledgerId, chargeId, amount, creditReason}, Me.ApplyCreditOperationCompleted, userState)
        End Sub
        
        Private Sub OnApplyCreditOperationCompleted(ByVal arg As Object)
            If (Not (Me.ApplyCreditCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised only for ApplyCredit calls, so a price update and a credit on the same
                ' charge report through separate events.
                RaiseEvent ApplyCreditCompleted(Me, New ApplyCreditCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Keyed by iUnitID alone. The link comes back inside the returned DataSet, not as a
        ''' string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/SiteLinkeSignPreviewLeaseURL", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SiteLinkeSignPreviewLeaseURL(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iUnitID As Integer) As System.Data.DataSet
            ' iUnitID is index 4 of five values. This synchronous call blocks until the service
            ' has produced the preview data.
            Dim results() As Object = Me.Invoke("SiteLinkeSignPreviewLeaseURL", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iUnitID})
            ' The preview link is read by the caller from the DataSet's tables; this line only
            ' casts results(0).
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards the five values with Nothing as userState.
        ''' </summary>
        Public Overloads Sub SiteLinkeSignPreviewLeaseURLAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iUnitID As Integer)
            Me.SiteLinkeSignPreviewLeaseURLAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iUnitID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Passing Nothing for iUnitID sends 0, because Nothing converts to 0 for Integer.
        ''' </summary>
        Public Overloads Sub SiteLinkeSignPreviewLeaseURLAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iUnitID As Integer, ByVal userState As Object)
            If (Me.SiteLinkeSignPreviewLeaseURLOperationCompleted Is Nothing) Then
                Me.SiteLinkeSignPreviewLeaseURLOperationCompleted = AddressOf Me.OnSiteLinkeSignPreviewLeaseURLOperationCompleted
            End If
            ' Sends the same five values in the same order as the synchronous lease preview call.
            Me.InvokeAsync("SiteLinkeSignPreviewLeaseURL", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iUnitID}, Me.SiteLinkeSignPreviewLeaseURLOperationCompleted, userState)
        End Sub
        
        Private Sub OnSiteLinkeSignPreviewLeaseURLOperationCompleted(ByVal arg As Object)
            If (Not (Me.SiteLinkeSignPreviewLeaseURLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The lease preview result reaches only SiteLinkeSignPreviewLeaseURLCompleted
                ' subscribers, never the document preview event.
                RaiseEvent SiteLinkeSignPreviewLeaseURLCompleted(Me, New SiteLinkeSignPreviewLeaseURLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Keyed by iFormID, not a unit. The link again comes back inside the returned DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/SiteLinkeSignPreviewDocumentURL", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SiteLinkeSignPreviewDocumentURL(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iFormID As Integer) As System.Data.DataSet
            ' iFormID sits at index 4 of five values, the place iUnitID has in the lease preview
            ' call. The two calls differ only in operation name and in what that Integer
            ' identifies.
            Dim results() As Object = Me.Invoke("SiteLinkeSignPreviewDocumentURL", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iFormID})
            ' Casts results(0), the DataSet carrying the document preview data.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards the five values with Nothing as userState.
        ''' </summary>
        Public Overloads Sub SiteLinkeSignPreviewDocumentURLAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iFormID As Integer)
            Me.SiteLinkeSignPreviewDocumentURLAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iFormID, Nothing)
        End Sub
        
        ''' <summary>
        ''' The document and lease preview overloads take the same types in the same order, so
        ''' calling the wrong one with a form ID compiles and sends it as a unit ID.
        ''' </summary>
        Public Overloads Sub SiteLinkeSignPreviewDocumentURLAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iFormID As Integer, ByVal userState As Object)
            If (Me.SiteLinkeSignPreviewDocumentURLOperationCompleted Is Nothing) Then
                Me.SiteLinkeSignPreviewDocumentURLOperationCompleted = AddressOf Me.OnSiteLinkeSignPreviewDocumentURLOperationCompleted
            End If
            ' Sends the same five values in the same order as the synchronous document preview
            ' call.
            Me.InvokeAsync("SiteLinkeSignPreviewDocumentURL", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iFormID}, Me.SiteLinkeSignPreviewDocumentURLOperationCompleted, userState)
        End Sub
        
        Private Sub OnSiteLinkeSignPreviewDocumentURLOperationCompleted(ByVal arg As Object)
            If (Not (Me.SiteLinkeSignPreviewDocumentURLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises only SiteLinkeSignPreviewDocumentURLCompleted, keeping document preview
                ' results apart from lease preview results.
                RaiseEvent SiteLinkeSignPreviewDocumentURLCompleted(Me, New SiteLinkeSignPreviewDocumentURLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The only operation here that takes nothing beyond the four credential and location
        ''' values.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/CallTrackingCampaignsRetrieve", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CallTrackingCampaignsRetrieve(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String) As System.Data.DataSet
            ' Sends only the four shared values, at indexes 0 to 3.
            Dim results() As Object = Me.Invoke("CallTrackingCampaignsRetrieve", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword})
            ' The campaign list comes back as a DataSet that is returned without inspection.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' With only four inputs, every retrieval started through this overload looks the same in
        ''' the completed event, since userState is Nothing.
        ''' </summary>
        Public Overloads Sub CallTrackingCampaignsRetrieveAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String)
            Me.CallTrackingCampaignsRetrieveAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, Nothing)
        End Sub
        
        ''' <summary>
        ''' Passing a distinct userState is the sole thing that separates two overlapping campaign
        ''' retrievals on this proxy.
        ''' </summary>
        Public Overloads Sub CallTrackingCampaignsRetrieveAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal userState As Object)
            If (Me.CallTrackingCampaignsRetrieveOperationCompleted Is Nothing) Then
                Me.CallTrackingCampaignsRetrieveOperationCompleted = AddressOf Me.OnCallTrackingCampaignsRetrieveOperationCompleted
            End If
            ' Sends the same four values as the synchronous retrieval, with no operation-specific
            ' data.
            Me.InvokeAsync("CallTrackingCampaignsRetrieve", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword}, Me.CallTrackingCampaignsRetrieveOperationCompleted, userState)
        End Sub
        
        Private Sub OnCallTrackingCampaignsRetrieveOperationCompleted(ByVal arg As Object)
            If (Not (Me.CallTrackingCampaignsRetrieveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises CallTrackingCampaignsRetrieveCompleted with the invoke values in the
                ' order Results, Error, Cancelled, UserState, as the other handlers do.
                RaiseEvent CallTrackingCampaignsRetrieveCompleted(Me, New CallTrackingCampaignsRetrieveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The date range and tracking number are sent unchecked. dStartDate and dEndDate go out as
        ''' XML dateTime values with their DateTimeKind.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/CallTrackingCampaignsAdd", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CallTrackingCampaignsAdd(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sCampaignName As String, ByVal sTrackingNumber As String, ByVal dStartDate As Date, ByVal dEndDate As Date) As System.Data.DataSet
            ' sCampaignName and sTrackingNumber are adjacent strings at indexes 4 and 5, with
            ' dStartDate and dEndDate following at 6 and 7. A swap within either pair compiles and
            ' sends the values to the wrong elements.
            Dim results() As Object = Me.Invoke("CallTrackingCampaignsAdd", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, sCampaignName, sTrackingNumber, dStartDate, dEndDate})
            ' The service's answer about the new campaign comes back in this DataSet, and nothing
            ' here reads it.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState to the overload that takes one.
        ''' </summary>
        Public Overloads Sub CallTrackingCampaignsAddAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sCampaignName As String, ByVal sTrackingNumber As String, ByVal dStartDate As Date, ByVal dEndDate As Date)
            ' Arguments are forwarded in declaration order with Nothing last, so the receiving
            ' overload must take these same eight values followed by userState.
            Me.CallTrackingCampaignsAddAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, sCampaignName, sTrackingNumber, dStartDate, dEndDate, Nothing)
        End Sub
        
    End Class
    
End Namespace
