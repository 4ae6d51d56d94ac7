' Wraps eight payment operations of a remote SOAP service as methods on a
' SoapHttpClientProtocol-derived client. Each operation comes as a blocking call, two async
' starters and a private completion handler. A blocking call packs its arguments, in signature
' order, into an object array and hands it to Invoke under its own method name, so the framework
' can read that method's SoapDocumentMethod attribute and parameter list. It then casts the first
' returned element to a DataSet. An async call creates the operation's SendOrPostCallback once,
' caches it, and passes it to InvokeAsync; that callback later turns the framework's
' InvokeCompletedEventArgs into the operation's own typed Completed event.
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
        ''' The first attribute argument is the SOAPAction header value; the two string pieces join
        ''' into one action that ends in the operation name. Literal use with Wrapped style sends
        ''' all nine parameters as child elements of a single request element named after the
        ''' operation, in the request namespace. The reply is expected inside a matching response
        ''' element in the response namespace.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/PaymentSimpleBankTransferWithSo"& _ 
            "urce", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PaymentSimpleBankTransferWithSource(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iTenantID As Integer, ByVal iUnitID As Integer, ByVal dcPaymentAmount As Decimal, ByVal sTransferNumber As String, ByVal iSource As Integer) As System.Data.DataSet
            ' Invoke locates this method by the name passed here and reads its attribute and
            ' parameters, so the string must equal the function's name exactly. The array must
            ' list the nine arguments in signature order: swapping iUnitID and iSource, both
            ' Integer, would still compile and serialize, but each value would go out under the
            ' other's element name.
            Dim results() As Object = Me.Invoke("PaymentSimpleBankTransferWithSource", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iTenantID, iUnitID, dcPaymentAmount, sTransferNumber, iSource})
            ' Invoke returns the return value first, followed by any ByRef or out values, and this
            ' operation has none. Element 0 is therefore the service's DataSet. A SOAP fault never
            ' reaches this line, because Invoke throws it as an exception instead.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts the bank-transfer call without user state and returns at once. The outcome
        ''' arrives only through the PaymentSimpleBankTransferWithSourceCompleted event, never as a
        ''' return value.
        ''' </summary>
        Public Overloads Sub PaymentSimpleBankTransferWithSourceAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iTenantID As Integer, ByVal iUnitID As Integer, ByVal dcPaymentAmount As Decimal, ByVal sTransferNumber As String, ByVal iSource As Integer)
            ' Forwarding Nothing as userState leaves the completed event's UserState empty, so
            ' overlapping calls cannot be told apart by it.
            Me.PaymentSimpleBankTransferWithSourceAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iTenantID, iUnitID, dcPaymentAmount, sTransferNumber, iSource, Nothing)
        End Sub
        
        ''' <summary>
        ''' The userState object is carried through to the completed event's UserState, and it is
        ''' the key that CancelAsync uses to single out this call.
        ''' </summary>
        Public Overloads Sub PaymentSimpleBankTransferWithSourceAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iTenantID As Integer, ByVal iUnitID As Integer, ByVal dcPaymentAmount As Decimal, ByVal sTransferNumber As String, ByVal iSource As Integer, ByVal userState As Object)
            ' The callback delegate is built on first use and cached in
            ' PaymentSimpleBankTransferWithSourceOperationCompleted, so later async calls reuse it
            ' instead of allocating a new delegate each time.
            If (Me.PaymentSimpleBankTransferWithSourceOperationCompleted Is Nothing) Then
                Me.PaymentSimpleBankTransferWithSourceOperationCompleted = AddressOf Me.OnPaymentSimpleBankTransferWithSourceOperationCompleted
            End If
            ' This uses the same operation name and argument order as the blocking call.
            ' InvokeAsync returns immediately and later runs the cached callback, through the
            ' synchronization context current when the call started, passing an
            ' InvokeCompletedEventArgs that describes the outcome.
            Me.InvokeAsync("PaymentSimpleBankTransferWithSource", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iTenantID, iUnitID, dcPaymentAmount, sTransferNumber, iSource}, Me.PaymentSimpleBankTransferWithSourceOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Bridges the framework's untyped callback argument to the typed completed event; arg is
        ''' the InvokeCompletedEventArgs that InvokeAsync produced for this operation.
        ''' </summary>
        Private Sub OnPaymentSimpleBankTransferWithSourceOperationCompleted(ByVal arg As Object)
            ' PaymentSimpleBankTransferWithSourceCompletedEvent is the event's hidden backing
            ' delegate. Testing it first skips the cast and the allocation of new event args when
            ' nobody has subscribed.
            If (Not (Me.PaymentSimpleBankTransferWithSourceCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed through unchanged. A failed
                ' or cancelled call still raises the event, with Error or Cancelled set, so
                ' subscribers see every outcome and not just successes.
                RaiseEvent PaymentSimpleBankTransferWithSourceCompleted(Me, New PaymentSimpleBankTransferWithSourceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This uses the same binding shape as the bank-transfer operation, but the request carries
        ''' seventeen child elements: credentials, tenant, unit and amount strings, card and billing
        ''' details, a test-mode flag and the source number.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/PaymentMultipleWithSource", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PaymentMultipleWithSource(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iTenantID As Integer, ByVal sUnitIDs As String, ByVal sPaymentAmounts As String, ByVal iCreditCardType As Integer, ByVal sCreditCardNumber As String, ByVal sCreditCardCVV As String, ByVal sCCTrack2 As String, ByVal dExpirationDate As Date, ByVal sBillingName As String, ByVal sBillingAddress As String, ByVal sBillingZipCode As String, ByVal bTestMode As Boolean, ByVal iSource As Integer) As System.Data.DataSet
            ' sUnitIDs and sPaymentAmounts each go out as a single string, exactly as given. No
            ' splitting, counting or pairing of units with amounts happens on this side, so any
            ' format they must follow is enforced only by the service. The XML serializer writes
            ' dExpirationDate as an xs:dateTime, time part included.
            Dim results() As Object = Me.Invoke("PaymentMultipleWithSource", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iTenantID, sUnitIDs, sPaymentAmounts, iCreditCardType, sCreditCardNumber, sCreditCardCVV, sCCTrack2, dExpirationDate, sBillingName, sBillingAddress, sBillingZipCode, bTestMode, iSource})
            ' The DataSet is element 0 of the result array; there are no ByRef parameters to
            ' follow it.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts the multi-unit card payment without user state; completion is reported only
        ''' through PaymentMultipleWithSourceCompleted.
        ''' </summary>
        Public Overloads Sub PaymentMultipleWithSourceAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iTenantID As Integer, ByVal sUnitIDs As String, ByVal sPaymentAmounts As String, ByVal iCreditCardType As Integer, ByVal sCreditCardNumber As String, ByVal sCreditCardCVV As String, ByVal sCCTrack2 As String, ByVal dExpirationDate As Date, ByVal sBillingName As String, ByVal sBillingAddress As String, ByVal sBillingZipCode As String, ByVal bTestMode As Boolean, ByVal iSource As Integer)
            Me.PaymentMultipleWithSourceAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iTenantID, sUnitIDs, sPaymentAmounts, iCreditCardType, sCreditCardNumber, sCreditCardCVV, sCCTrack2, dExpirationDate, sBillingName, sBillingAddress, sBillingZipCode, bTestMode, iSource, Nothing)
        End Sub
        
        ''' <summary>
        ''' The caller's userState comes back in the completed args and lets CancelAsync target this
        ''' particular call among several in flight.
        ''' </summary>
        Public Overloads Sub PaymentMultipleWithSourceAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iTenantID As Integer, ByVal sUnitIDs As String, ByVal sPaymentAmounts As String, ByVal iCreditCardType As Integer, ByVal sCreditCardNumber As String, ByVal sCreditCardCVV As String, ByVal sCCTrack2 As String, ByVal dExpirationDate As Date, ByVal sBillingName As String, ByVal sBillingAddress As String, ByVal sBillingZipCode As String, ByVal bTestMode As Boolean, ByVal iSource As Integer, ByVal userState As Object)
            ' Each operation keeps its own cached delegate, so a completion is always routed to
            ' its own handler and event rather than another operation's.
            If (Me.PaymentMultipleWithSourceOperationCompleted Is Nothing) Then
                Me.PaymentMultipleWithSourceOperationCompleted = AddressOf Me.OnPaymentMultipleWithSourceOperationCompleted
            End If
            ' bTestMode and iSource are the last two elements, in that order, matching the
            ' signature. If a parameter is ever added, this array, the one in the blocking call
            ' and the forwarding overload must all change together.
            Me.InvokeAsync("PaymentMultipleWithSource", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iTenantID, sUnitIDs, sPaymentAmounts, iCreditCardType, sCreditCardNumber, sCreditCardCVV, sCCTrack2, dExpirationDate, sBillingName, sBillingAddress, sBillingZipCode, bTestMode, iSource}, Me.PaymentMultipleWithSourceOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the multi-unit card call finishes, whether it succeeded, faulted or was
        ''' cancelled.
        ''' </summary>
        Private Sub OnPaymentMultipleWithSourceOperationCompleted(ByVal arg As Object)
            ' Without subscribers the outcome is dropped silently; an error from the call is not
            ' rethrown anywhere.
            If (Not (Me.PaymentMultipleWithSourceCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args wrap the raw Results array; reading the DataSet out of it is left
                ' to PaymentMultipleWithSourceCompletedEventArgs.
                RaiseEvent PaymentMultipleWithSourceCompleted(Me, New PaymentMultipleWithSourceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This is a separate SOAP action, so callers of PaymentMultipleWithSource are unaffected.
        ''' It adds iPayMethod right after the amounts and bank-account fields (sABARoutingNum,
        ''' sAccountNum, iAccountType, sCheckNum) just before bTestMode, for twenty-two parameters
        ''' in all.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/PaymentMultipleWithSource_v2", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PaymentMultipleWithSource_v2(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iTenantID As Integer, ByVal sUnitIDs As String, ByVal sPaymentAmounts As String, ByVal iPayMethod As Integer, ByVal iCreditCardType As Integer, ByVal sCreditCardNumber As String, ByVal sCreditCardCVV As String, ByVal sCCTrack2 As String, ByVal dExpirationDate As Date, ByVal sBillingName As String, ByVal sBillingAddress As String, ByVal sBillingZipCode As String, ByVal sABARoutingNum As String, ByVal sAccountNum As String, ByVal iAccountType As Integer, ByVal sCheckNum As String, ByVal bTestMode As Boolean, ByVal iSource As Integer) As System.Data.DataSet
            ' Both the card fields and the bank-account fields are part of every request. This
            ' method does not choose between them by iPayMethod; it sends whatever the caller
            ' supplied, and the service decides which set applies.
            Dim results() As Object = Me.Invoke("PaymentMultipleWithSource_v2", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iTenantID, sUnitIDs, sPaymentAmounts, iPayMethod, iCreditCardType, sCreditCardNumber, sCreditCardCVV, sCCTrack2, dExpirationDate, sBillingName, sBillingAddress, sBillingZipCode, sABARoutingNum, sAccountNum, iAccountType, sCheckNum, bTestMode, iSource})
            ' The single returned value is cast to a DataSet. If the reply element holds something
            ' else, CType throws an InvalidCastException here rather than returning Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts the v2 call without user state; the result is delivered only by
        ''' PaymentMultipleWithSource_v2Completed.
        ''' </summary>
        Public Overloads Sub PaymentMultipleWithSource_v2Async(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iTenantID As Integer, ByVal sUnitIDs As String, ByVal sPaymentAmounts As String, ByVal iPayMethod As Integer, ByVal iCreditCardType As Integer, ByVal sCreditCardNumber As String, ByVal sCreditCardCVV As String, ByVal sCCTrack2 As String, ByVal dExpirationDate As Date, ByVal sBillingName As String, ByVal sBillingAddress As String, ByVal sBillingZipCode As String, ByVal sABARoutingNum As String, ByVal sAccountNum As String, ByVal iAccountType As Integer, ByVal sCheckNum As String, ByVal bTestMode As Boolean, ByVal iSource As Integer)
            Me.PaymentMultipleWithSource_v2Async(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iTenantID, sUnitIDs, sPaymentAmounts, iPayMethod, iCreditCardType, sCreditCardNumber, sCreditCardCVV, sCCTrack2, dExpirationDate, sBillingName, sBillingAddress, sBillingZipCode, sABARoutingNum, sAccountNum, iAccountType, sCheckNum, bTestMode, iSource, Nothing)
        End Sub
        
        ''' <summary>
        ''' This overload carries all twenty-two service arguments plus userState, which is not sent
        ''' to the service and only comes back in the completed args.
        ''' </summary>
        Public Overloads Sub PaymentMultipleWithSource_v2Async(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iTenantID As Integer, ByVal sUnitIDs As String, ByVal sPaymentAmounts As String, ByVal iPayMethod As Integer, ByVal iCreditCardType As Integer, ByVal sCreditCardNumber As String, ByVal sCreditCardCVV As String, ByVal sCCTrack2 As String, ByVal dExpirationDate As Date, ByVal sBillingName As String, ByVal sBillingAddress As String, ByVal sBillingZipCode As String, ByVal sABARoutingNum As String, ByVal sAccountNum As String, ByVal iAccountType As Integer, ByVal sCheckNum As String, ByVal bTestMode As Boolean, ByVal iSource As Integer, ByVal userState As Object)
            ' The delegate is cached per operation, so the _v2 completions never reach the handler
            ' of the older PaymentMultipleWithSource action.
            If (Me.PaymentMultipleWithSource_v2OperationCompleted Is Nothing) Then
                Me.PaymentMultipleWithSource_v2OperationCompleted = AddressOf Me.OnPaymentMultipleWithSource_v2OperationCompleted
            End If
            ' The array order must match the v2 signature element for element; iPayMethod sits
            ' eighth, directly after sPaymentAmounts.
            Me.InvokeAsync("PaymentMultipleWithSource_v2", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iTenantID, sUnitIDs, sPaymentAmounts, iPayMethod, iCreditCardType, sCreditCardNumber, sCreditCardCVV, sCCTrack2, dExpirationDate, sBillingName, sBillingAddress, sBillingZipCode, sABARoutingNum, sAccountNum, iAccountType, sCheckNum, bTestMode, iSource}, Me.PaymentMultipleWithSource_v2OperationCompleted, userState)
        End Sub
        
        Private Sub OnPaymentMultipleWithSource_v2OperationCompleted(ByVal arg As Object)
            ' The framework keeps the outcome in Error and Cancelled rather than throwing, so this
            ' guard only decides whether anyone hears about it.
            If (Not (Me.PaymentMultipleWithSource_v2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Builds PaymentMultipleWithSource_v2CompletedEventArgs from the framework's four
                ' values without inspecting or changing them.
                RaiseEvent PaymentMultipleWithSource_v2Completed(Me, New PaymentMultipleWithSource_v2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' A single-unit payment that carries both check-account and card fields, a concession ID
        ''' and a payment-method number, for twenty-two parameters. Unlike the multi-unit calls,
        ''' iSource comes before bTestMode here.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/PaymentSimpleWithPrepaidDiscount", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PaymentSimpleWithPrepaidDiscount(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iTenantID As Integer, ByVal iUnitID As Integer, ByVal dcPaymentAmount As Decimal, ByVal iPaymentMethod As Integer, ByVal sCheckAcctNum As String, ByVal sRoutingNum As String, ByVal iCreditCardType As Integer, ByVal sCreditCardNumber As String, ByVal dCCExpiration As Date, ByVal sCCHolderName As String, ByVal sCreditCardCVV As String, ByVal iConcessionID As Integer, ByVal sCCStreetAddr As String, ByVal sCCPostalCode As String, ByVal iAccountType As Integer, ByVal sCCTrack2 As String, ByVal iSource As Integer, ByVal bTestMode As Boolean) As System.Data.DataSet
            ' Positions 21 and 22 are iSource, an Integer, followed by bTestMode, a Boolean.
            ' Copying the order from PaymentMultipleWithSource_v2, where bTestMode comes first,
            ' would misalign both values with their element names and parameter types.
            Dim results() As Object = Me.Invoke("PaymentSimpleWithPrepaidDiscount", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iTenantID, iUnitID, dcPaymentAmount, iPaymentMethod, sCheckAcctNum, sRoutingNum, iCreditCardType, sCreditCardNumber, dCCExpiration, sCCHolderName, sCreditCardCVV, iConcessionID, sCCStreetAddr, sCCPostalCode, iAccountType, sCCTrack2, iSource, bTestMode})
            ' The DataSet is element 0 of the Invoke result; a SOAP fault would already have been
            ' thrown by Invoke.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts the prepaid-discount payment without user state; watch
        ''' PaymentSimpleWithPrepaidDiscountCompleted for the result.
        ''' </summary>
        Public Overloads Sub PaymentSimpleWithPrepaidDiscountAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iTenantID As Integer, ByVal iUnitID As Integer, ByVal dcPaymentAmount As Decimal, ByVal iPaymentMethod As Integer, ByVal sCheckAcctNum As String, ByVal sRoutingNum As String, ByVal iCreditCardType As Integer, ByVal sCreditCardNumber As String, ByVal dCCExpiration As Date, ByVal sCCHolderName As String, ByVal sCreditCardCVV As String, ByVal iConcessionID As Integer, ByVal sCCStreetAddr As String, ByVal sCCPostalCode As String, ByVal iAccountType As Integer, ByVal sCCTrack2 As String, ByVal iSource As Integer, ByVal bTestMode As Boolean)
            Me.PaymentSimpleWithPrepaidDiscountAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iTenantID, iUnitID, dcPaymentAmount, iPaymentMethod, sCheckAcctNum, sRoutingNum, iCreditCardType, sCreditCardNumber, dCCExpiration, sCCHolderName, sCreditCardCVV, iConcessionID, sCCStreetAddr, sCCPostalCode, iAccountType, sCCTrack2, iSource, bTestMode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same twenty-two service arguments as the blocking call, plus userState for correlation
        ''' and cancellation.
        ''' </summary>
        Public Overloads Sub PaymentSimpleWithPrepaidDiscountAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iTenantID As Integer, ByVal iUnitID As Integer, ByVal dcPaymentAmount As Decimal, ByVal iPaymentMethod As Integer, ByVal sCheckAcctNum As String, ByVal sRoutingNum As String, ByVal iCreditCardType As Integer, ByVal sCreditCardNumber As String, ByVal dCCExpiration As Date, ByVal sCCHolderName As String, ByVal sCreditCardCVV As String, ByVal iConcessionID As Integer, ByVal sCCStreetAddr As String, ByVal sCCPostalCode As String, ByVal iAccountType As Integer, ByVal sCCTrack2 As String, ByVal iSource As Integer, ByVal bTestMode As Boolean, ByVal userState As Object)
            ' The callback is created once and then reused for every later prepaid-discount async
            ' call on this instance.
            If (Me.PaymentSimpleWithPrepaidDiscountOperationCompleted Is Nothing) Then
                Me.PaymentSimpleWithPrepaidDiscountOperationCompleted = AddressOf Me.OnPaymentSimpleWithPrepaidDiscountOperationCompleted
            End If
            ' Keeps the same trailing iSource, bTestMode order as the blocking call, so both paths
            ' send identical requests for identical inputs.
            Me.InvokeAsync("PaymentSimpleWithPrepaidDiscount", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iTenantID, iUnitID, dcPaymentAmount, iPaymentMethod, sCheckAcctNum, sRoutingNum, iCreditCardType, sCreditCardNumber, dCCExpiration, sCCHolderName, sCreditCardCVV, iConcessionID, sCCStreetAddr, sCCPostalCode, iAccountType, sCCTrack2, iSource, bTestMode}, Me.PaymentSimpleWithPrepaidDiscountOperationCompleted, userState)
        End Sub
        
        Private Sub OnPaymentSimpleWithPrepaidDiscountOperationCompleted(ByVal arg As Object)
            ' The guard avoids building event args when the
            ' PaymentSimpleWithPrepaidDiscountCompleted event has no handlers.
            If (Not (Me.PaymentSimpleWithPrepaidDiscountCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error, Cancelled and UserState are forwarded as received; a subscriber that
                ' ignores Error cannot tell a failed call from a successful one.
                RaiseEvent PaymentSimpleWithPrepaidDiscountCompleted(Me, New PaymentSimpleWithPrepaidDiscountCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The smallest operation: credentials, tenant, unit and amount, seven parameters in all,
        ''' with no source number.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/PaymentSimpleCash", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PaymentSimpleCash(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iTenantID As Integer, ByVal iUnitID As Integer, ByVal dcPaymentAmount As Decimal) As System.Data.DataSet
            ' dcPaymentAmount is serialized as an xs:decimal, so its exact decimal value is sent
            ' without floating-point rounding.
            Dim results() As Object = Me.Invoke("PaymentSimpleCash", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iTenantID, iUnitID, dcPaymentAmount})
            ' Element 0 holds the service's DataSet; this operation returns nothing else.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts the cash payment without user state; only PaymentSimpleCashCompleted reports the
        ''' result.
        ''' </summary>
        Public Overloads Sub PaymentSimpleCashAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iTenantID As Integer, ByVal iUnitID As Integer, ByVal dcPaymentAmount As Decimal)
            Me.PaymentSimpleCashAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iTenantID, iUnitID, dcPaymentAmount, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState travels only inside the client and is returned with the completed event; it is
        ''' never serialized into the request.
        ''' </summary>
        Public Overloads Sub PaymentSimpleCashAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iTenantID As Integer, ByVal iUnitID As Integer, ByVal dcPaymentAmount As Decimal, ByVal userState As Object)
            ' Lazily wires OnPaymentSimpleCashOperationCompleted once per client instance.
            If (Me.PaymentSimpleCashOperationCompleted Is Nothing) Then
                Me.PaymentSimpleCashOperationCompleted = AddressOf Me.OnPaymentSimpleCashOperationCompleted
            End If
            ' Seven elements in the same order as the blocking call's array.
            Me.InvokeAsync("PaymentSimpleCash", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iTenantID, iUnitID, dcPaymentAmount}, Me.PaymentSimpleCashOperationCompleted, userState)
        End Sub
        
        Private Sub OnPaymentSimpleCashOperationCompleted(ByVal arg As Object)
            ' With no handler attached, the completion is discarded here.
            If (Not (Me.PaymentSimpleCashCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the framework outcome in PaymentSimpleCashCompletedEventArgs for
                ' subscribers.
                RaiseEvent PaymentSimpleCashCompleted(Me, New PaymentSimpleCashCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same as PaymentSimpleCash but with iSource appended as the eighth parameter, sent under
        ''' its own SOAP action.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/PaymentSimpleCashWithSource", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PaymentSimpleCashWithSource(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iTenantID As Integer, ByVal iUnitID As Integer, ByVal dcPaymentAmount As Decimal, ByVal iSource As Integer) As System.Data.DataSet
            ' iSource is the last element, matching its place at the end of the signature.
            Dim results() As Object = Me.Invoke("PaymentSimpleCashWithSource", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iTenantID, iUnitID, dcPaymentAmount, iSource})
            ' Returns the DataSet found in element 0 of the result array.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards to the full overload with Nothing as userState.
        ''' </summary>
        Public Overloads Sub PaymentSimpleCashWithSourceAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iTenantID As Integer, ByVal iUnitID As Integer, ByVal dcPaymentAmount As Decimal, ByVal iSource As Integer)
            Me.PaymentSimpleCashWithSourceAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iTenantID, iUnitID, dcPaymentAmount, iSource, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState identifies this cash-with-source call in the completed event and to
        ''' CancelAsync.
        ''' </summary>
        Public Overloads Sub PaymentSimpleCashWithSourceAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iTenantID As Integer, ByVal iUnitID As Integer, ByVal dcPaymentAmount As Decimal, ByVal iSource As Integer, ByVal userState As Object)
            ' This operation has its own cached delegate, separate from the one PaymentSimpleCash
            ' uses.
            If (Me.PaymentSimpleCashWithSourceOperationCompleted Is Nothing) Then
                Me.PaymentSimpleCashWithSourceOperationCompleted = AddressOf Me.OnPaymentSimpleCashWithSourceOperationCompleted
            End If
            ' Eight elements, matching the blocking call; the callback fires once the request has
            ' completed, failed or been cancelled.
            Me.InvokeAsync("PaymentSimpleCashWithSource", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iTenantID, iUnitID, dcPaymentAmount, iSource}, Me.PaymentSimpleCashWithSourceOperationCompleted, userState)
        End Sub
        
        Private Sub OnPaymentSimpleCashWithSourceOperationCompleted(ByVal arg As Object)
            ' Skips building event args when PaymentSimpleCashWithSourceCompleted has no
            ' subscribers.
            If (Not (Me.PaymentSimpleCashWithSourceCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the framework's Results, Error, Cancelled and UserState into the typed
                ' event args without change.
                RaiseEvent PaymentSimpleCashWithSourceCompleted(Me, New PaymentSimpleCashWithSourceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' A check payment that adds sCheckNumber, sent as a string, after the amount; eight
        ''' parameters in all.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/PaymentSimpleCheck", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PaymentSimpleCheck(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iTenantID As Integer, ByVal iUnitID As Integer, ByVal dcPaymentAmount As Decimal, ByVal sCheckNumber As String) As System.Data.DataSet
            ' sCheckNumber is the eighth element, after dcPaymentAmount, in the same order as the
            ' signature.
            Dim results() As Object = Me.Invoke("PaymentSimpleCheck", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iTenantID, iUnitID, dcPaymentAmount, sCheckNumber})
            ' The returned DataSet comes from element 0 of the result array.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts the check payment without user state; PaymentSimpleCheckCompleted delivers the
        ''' result.
        ''' </summary>
        Public Overloads Sub PaymentSimpleCheckAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iTenantID As Integer, ByVal iUnitID As Integer, ByVal dcPaymentAmount As Decimal, ByVal sCheckNumber As String)
            Me.PaymentSimpleCheckAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iTenantID, iUnitID, dcPaymentAmount, sCheckNumber, Nothing)
        End Sub
        
        ''' <summary>
        ''' The full overload that the shorter one forwards to; userState is kept for the completed
        ''' event.
        ''' </summary>
        Public Overloads Sub PaymentSimpleCheckAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iTenantID As Integer, ByVal iUnitID As Integer, ByVal dcPaymentAmount As Decimal, ByVal sCheckNumber As String, ByVal userState As Object)
            ' Caches this operation's callback on first use.
            If (Me.PaymentSimpleCheckOperationCompleted Is Nothing) Then
                Me.PaymentSimpleCheckOperationCompleted = AddressOf Me.OnPaymentSimpleCheckOperationCompleted
            End If
            ' Uses the same operation name and eight-element order as the blocking
            ' PaymentSimpleCheck.
            Me.InvokeAsync("PaymentSimpleCheck", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iTenantID, iUnitID, dcPaymentAmount, sCheckNumber}, Me.PaymentSimpleCheckOperationCompleted, userState)
        End Sub
        
        Private Sub OnPaymentSimpleCheckOperationCompleted(ByVal arg As Object)
            ' Nothing is raised, and any error is dropped, when no handler is attached.
            If (Not (Me.PaymentSimpleCheckCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Builds PaymentSimpleCheckCompletedEventArgs from the raw completion values.
                RaiseEvent PaymentSimpleCheckCompleted(Me, New PaymentSimpleCheckCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same as PaymentSimpleCheck with iSource appended last, nine parameters, under a separate
        ''' SOAP action.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/PaymentSimpleCheckWithSource", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PaymentSimpleCheckWithSource(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iTenantID As Integer, ByVal iUnitID As Integer, ByVal dcPaymentAmount As Decimal, ByVal sCheckNumber As String, ByVal iSource As Integer) As System.Data.DataSet
            ' The check number precedes iSource, so the array ends with sCheckNumber and then
            ' iSource.
            Dim results() As Object = Me.Invoke("PaymentSimpleCheckWithSource", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iTenantID, iUnitID, dcPaymentAmount, sCheckNumber, iSource})
            ' Element 0 is the DataSet returned by the service.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts the check-with-source payment without user state.
        ''' </summary>
        Public Overloads Sub PaymentSimpleCheckWithSourceAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iTenantID As Integer, ByVal iUnitID As Integer, ByVal dcPaymentAmount As Decimal, ByVal sCheckNumber As String, ByVal iSource As Integer)
            Me.PaymentSimpleCheckWithSourceAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iTenantID, iUnitID, dcPaymentAmount, sCheckNumber, iSource, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState is returned through PaymentSimpleCheckWithSourceCompleted and is the handle
        ''' CancelAsync takes.
        ''' </summary>
        Public Overloads Sub PaymentSimpleCheckWithSourceAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iTenantID As Integer, ByVal iUnitID As Integer, ByVal dcPaymentAmount As Decimal, ByVal sCheckNumber As String, ByVal iSource As Integer, ByVal userState As Object)
            ' This operation's delegate is created once and reused.
            If (Me.PaymentSimpleCheckWithSourceOperationCompleted Is Nothing) Then
                Me.PaymentSimpleCheckWithSourceOperationCompleted = AddressOf Me.OnPaymentSimpleCheckWithSourceOperationCompleted
            End If
            ' Nine elements, in the same order as the blocking call.
            Me.InvokeAsync("PaymentSimpleCheckWithSource", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iTenantID, iUnitID, dcPaymentAmount, sCheckNumber, iSource}, Me.PaymentSimpleCheckWithSourceOperationCompleted, userState)
        End Sub
        
        Private Sub OnPaymentSimpleCheckWithSourceOperationCompleted(ByVal arg As Object)
            ' Raises nothing when PaymentSimpleCheckWithSourceCompleted has no handlers.
            If (Not (Me.PaymentSimpleCheckWithSourceCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards all four completion values into the typed args.
                RaiseEvent PaymentSimpleCheckWithSourceCompleted(Me, New PaymentSimpleCheckWithSourceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' A bank-account debit. Unlike every other operation here, the sixth parameter is
        ''' iLedgerID, not a unit ID, followed by routing number, account number and account type,
        ''' for ten parameters.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/PaymentSimpleACH", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PaymentSimpleACH(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iTenantID As Integer, ByVal iLedgerID As Integer, ByVal dcPaymentAmount As Decimal, ByVal sABARoutingNum As String, ByVal sAccountNum As String, ByVal iAccountType As Integer) As System.Data.DataSet
            ' iLedgerID takes the sixth position that the other operations give to the unit ID.
            ' Passing a unit ID here would still compile, since both are Integer, but would be
            ' sent as a ledger ID.
            Dim results() As Object = Me.Invoke("PaymentSimpleACH", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iTenantID, iLedgerID, dcPaymentAmount, sABARoutingNum, sAccountNum, iAccountType})
            ' The service's DataSet is element 0 of the result array.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts the ACH payment without user state; the result arrives via
        ''' PaymentSimpleACHCompleted.
        ''' </summary>
        Public Overloads Sub PaymentSimpleACHAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iTenantID As Integer, ByVal iLedgerID As Integer, ByVal dcPaymentAmount As Decimal, ByVal sABARoutingNum As String, ByVal sAccountNum As String, ByVal iAccountType As Integer)
            Me.PaymentSimpleACHAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iTenantID, iLedgerID, dcPaymentAmount, sABARoutingNum, sAccountNum, iAccountType, Nothing)
        End Sub
        
        ''' <summary>
        ''' The full overload; userState lets overlapping ACH calls be told apart in the completed
        ''' event.
        ''' </summary>
        Public Overloads Sub PaymentSimpleACHAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iTenantID As Integer, ByVal iLedgerID As Integer, ByVal dcPaymentAmount As Decimal, ByVal sABARoutingNum As String, ByVal sAccountNum As String, ByVal iAccountType As Integer, ByVal userState As Object)
            ' The ACH callback is built on the first async ACH call and reused afterward.
            If (Me.PaymentSimpleACHOperationCompleted Is Nothing) Then
                Me.PaymentSimpleACHOperationCompleted = AddressOf Me.OnPaymentSimpleACHOperationCompleted
            End If
            ' Ten elements, matching the blocking call, with iLedgerID sixth and iAccountType
            ' last.
            Me.InvokeAsync("PaymentSimpleACH", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iTenantID, iLedgerID, dcPaymentAmount, sABARoutingNum, sAccountNum, iAccountType}, Me.PaymentSimpleACHOperationCompleted, userState)
        End Sub
        
        Private Sub OnPaymentSimpleACHOperationCompleted(ByVal arg As Object)
            ' Skips building event args when PaymentSimpleACHCompleted has no subscribers.
            If (Not (Me.PaymentSimpleACHCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the typed event with the framework's Results, Error, Cancelled and
                ' UserState unchanged.
                RaiseEvent PaymentSimpleACHCompleted(Me, New PaymentSimpleACHCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
