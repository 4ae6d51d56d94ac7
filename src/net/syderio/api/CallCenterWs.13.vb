' Wraps eleven SOAP web service operations as client methods on the partial CallCenterWs proxy,
' and each one returns a System.Data.DataSet built from the response. Each operation comes in
' three forms: a blocking function that calls the inherited Invoke, a short async overload that
' passes Nothing as the user state, and a full async overload that queues the request through
' InvokeAsync. When an async request finishes, the base class calls a private handler for that
' operation. The handler wraps the InvokeCompletedEventArgs in an argument object for that
' operation and raises the matching Completed event. Each operation keeps its completion delegate
' in its own field, which the full async overload fills on first use. Every call sends the same
' four leading strings, sCorpCode, sLocationCode, sCorpUserName and sCorpPassword, before the
' operation's own values.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace net.syderio.api
    
    Partial Public Class CallCenterWs
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Blocking call. The string passed to Invoke must equal this function's own name, because
        ''' the base class looks up the SOAP metadata by method name. With wrapped literal style,
        ''' each parameter becomes a child element named after the parameter, so renaming the
        ''' function or any parameter changes or breaks the request. The action and both namespaces
        ''' in the attribute must match the service description.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/UnitContentsRetrieve", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UnitContentsRetrieve(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iLedgerID As Integer) As System.Data.DataSet
            ' Values are serialized by position against the declared parameters, so the array must
            ' follow the signature order. For iLedgerID = 42, the request carries five elements:
            ' the four strings, then 42 as an int. Invoke blocks the thread until the response
            ' arrives and throws on a SOAP fault or transport failure instead of returning.
            Dim results() As Object = Me.Invoke("UnitContentsRetrieve", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iLedgerID})
            ' Invoke puts the return value at index 0, followed by any out parameters; this
            ' operation has none. CType throws InvalidCastException if that element is not a
            ' DataSet, and yields Nothing if the element is Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts the same request with no user state. Several such calls may be pending at once,
        ''' but their completion events cannot be told apart by state.
        ''' </summary>
        Public Overloads Sub UnitContentsRetrieveAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iLedgerID As Integer)
            Me.UnitContentsRetrieveAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iLedgerID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts a non-blocking request. A non-Nothing userState comes back in the event's
        ''' UserState and identifies the pending call in the base class, which rejects a second
        ''' pending call that uses a state object already in use.
        ''' </summary>
        Public Overloads Sub UnitContentsRetrieveAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iLedgerID As Integer, ByVal userState As Object)
            ' The delegate is created on the first async call and kept in the field, so later
            ' calls reuse it instead of allocating a new one each time.
            If (Me.UnitContentsRetrieveOperationCompleted Is Nothing) Then
                Me.UnitContentsRetrieveOperationCompleted = AddressOf Me.OnUnitContentsRetrieveOperationCompleted
            End If
            ' Returns at once. The response is deserialized later and handed to
            ' OnUnitContentsRetrieveOperationCompleted through the stored delegate, and failures
            ' arrive in the event's Error rather than being thrown here.
            Me.InvokeAsync("UnitContentsRetrieve", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iLedgerID}, Me.UnitContentsRetrieveOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Run by the base class when a UnitContentsRetrieve request started by InvokeAsync
        ''' finishes, whether it succeeded, failed or was cancelled.
        ''' </summary>
        Private Sub OnUnitContentsRetrieveOperationCompleted(ByVal arg As Object)
            ' UnitContentsRetrieveCompletedEvent is the backing field Visual Basic creates for the
            ' UnitContentsRetrieveCompleted event. With no handler attached, the result and any
            ' error are dropped without notice.
            If (Not (Me.UnitContentsRetrieveCompletedEvent) Is Nothing) Then
                ' The base class passes an InvokeCompletedEventArgs to this callback as Object, so
                ' it is narrowed before its parts are read.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The results array, error, cancel flag and user state go into the argument type
                ' for this operation, so subscribers get the same four pieces of completion data
                ' through this operation's own event.
                RaiseEvent UnitContentsRetrieveCompleted(Me, New UnitContentsRetrieveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same synchronous pattern as UnitContentsRetrieve, but the operation's own values are two
        ''' free-text strings rather than an Integer.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/BulletinBoardInsert", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function BulletinBoardInsert(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sSubject As String, ByVal sBody As String) As System.Data.DataSet
            ' Six values in all. sSubject must come before sBody in the array, since swapping them
            ' compiles cleanly yet sends each text under the other's element name.
            Dim results() As Object = Me.Invoke("BulletinBoardInsert", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, sSubject, sBody})
            ' Although this operation inserts, its result is read the same way as the read
            ' operations, and an element that is not a DataSet still raises InvalidCastException.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub BulletinBoardInsertAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sSubject As String, ByVal sBody As String)
            ' Like each short overload here, it only supplies Nothing as userState and forwards
            ' every other argument unchanged.
            Me.BulletinBoardInsertAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, sSubject, sBody, Nothing)
        End Sub
        
        Public Overloads Sub BulletinBoardInsertAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sSubject As String, ByVal sBody As String, ByVal userState As Object)
            ' BulletinBoardInsertOperationCompleted is separate from the other operations'
            ' delegate fields, so each operation's callback is wired on its own first async call.
            If (Me.BulletinBoardInsertOperationCompleted Is Nothing) Then
                Me.BulletinBoardInsertOperationCompleted = AddressOf Me.OnBulletinBoardInsertOperationCompleted
            End If
            ' The array must list the same six values in the same order as the blocking call's
            ' array, or the two paths would send different requests for identical arguments.
            Me.InvokeAsync("BulletinBoardInsert", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, sSubject, sBody}, Me.BulletinBoardInsertOperationCompleted, userState)
        End Sub
        
        Private Sub OnBulletinBoardInsertOperationCompleted(ByVal arg As Object)
            ' Checks for a subscriber only at completion time, so a handler attached after the
            ' request started still receives this result.
            If (Not (Me.BulletinBoardInsertCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The argument object for this operation wraps the unmodified results array from
                ' the base class.
                RaiseEvent BulletinBoardInsertCompleted(Me, New BulletinBoardInsertCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes only the four shared strings, so the wrapper element carries no values of its own.
        ''' ChargeDescriptionsRetrieve and PromotionsRetrieve have the same shape.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/POSItemsRetrieve", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function POSItemsRetrieve(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String) As System.Data.DataSet
            ' Four values only; an extra or missing entry would not line up with the parameters
            ' found in the metadata for this method name.
            Dim results() As Object = Me.Invoke("POSItemsRetrieve", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing user state, so callers needing to match completions to requests
        ''' should use the overload below.
        ''' </summary>
        Public Overloads Sub POSItemsRetrieveAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String)
            Me.POSItemsRetrieveAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, Nothing)
        End Sub
        
        Public Overloads Sub POSItemsRetrieveAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal userState As Object)
            ' Created on the first POSItemsRetrieveAsync call and then reused for every later call
            ' on this proxy instance.
            If (Me.POSItemsRetrieveOperationCompleted Is Nothing) Then
                Me.POSItemsRetrieveOperationCompleted = AddressOf Me.OnPOSItemsRetrieveOperationCompleted
            End If
            Me.InvokeAsync("POSItemsRetrieve", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword}, Me.POSItemsRetrieveOperationCompleted, userState)
        End Sub
        
        Private Sub OnPOSItemsRetrieveOperationCompleted(ByVal arg As Object)
            ' No event is raised if nothing subscribes to POSItemsRetrieveCompleted, so the
            ' fetched DataSet is discarded in that case.
            If (Not (Me.POSItemsRetrieveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Subscribers receive the completion data under POSItemsRetrieveCompleted,
                ' separate from the events of the other operations.
                RaiseEvent POSItemsRetrieveCompleted(Me, New POSItemsRetrieveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' dcInStock is a Decimal and is sent as an xsd:decimal, so a quantity such as 12.5 keeps
        ''' its fraction exactly instead of passing through a floating-point type. ChargeDescID is
        ''' sent as an int.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/POSItemUpdateInStockQuantity", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function POSItemUpdateInStockQuantity(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal ChargeDescID As Integer, ByVal dcInStock As Decimal) As System.Data.DataSet
            ' Six values: the shared strings, then ChargeDescID, then dcInStock.
            Dim results() As Object = Me.Invoke("POSItemUpdateInStockQuantity", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, ChargeDescID, dcInStock})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub POSItemUpdateInStockQuantityAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal ChargeDescID As Integer, ByVal dcInStock As Decimal)
            ' Only adds Nothing as userState; the two operation values pass through unchanged.
            Me.POSItemUpdateInStockQuantityAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, ChargeDescID, dcInStock, Nothing)
        End Sub
        
        Public Overloads Sub POSItemUpdateInStockQuantityAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal ChargeDescID As Integer, ByVal dcInStock As Decimal, ByVal userState As Object)
            ' The field is checked before use, so the delegate is built once per proxy instance
            ' and not once per call.
            If (Me.POSItemUpdateInStockQuantityOperationCompleted Is Nothing) Then
                Me.POSItemUpdateInStockQuantityOperationCompleted = AddressOf Me.OnPOSItemUpdateInStockQuantityOperationCompleted
            End If
            ' The async request sends the same six-value array as the blocking call, and its
            ' outcome reaches OnPOSItemUpdateInStockQuantityOperationCompleted rather than the
            ' caller.
            Me.InvokeAsync("POSItemUpdateInStockQuantity", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, ChargeDescID, dcInStock}, Me.POSItemUpdateInStockQuantityOperationCompleted, userState)
        End Sub
        
        Private Sub OnPOSItemUpdateInStockQuantityOperationCompleted(ByVal arg As Object)
            ' A request made while no handler is attached completes silently, including when it
            ' fails.
            If (Not (Me.POSItemUpdateInStockQuantityCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The error and cancel flag are forwarded as received, so a subscriber must
                ' inspect them before treating the call as applied.
                RaiseEvent POSItemUpdateInStockQuantityCompleted(Me, New POSItemUpdateInStockQuantityCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Eight values: the shared strings, LedgerID, ChargeDescID, dcPricePreTax and iQuantity.
        ''' The proxy computes nothing from them, so for a price of 4.50 and a quantity of 3 the
        ''' request carries 4.50 and 3 as separate elements, not 13.50.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/POSItemAddToLedger", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function POSItemAddToLedger(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal LedgerID As Integer, ByVal ChargeDescID As Integer, ByVal dcPricePreTax As Decimal, ByVal iQuantity As Integer) As System.Data.DataSet
            ' The order LedgerID, ChargeDescID must hold, because both are Integer and a swap
            ' would compile and send each ID under the other's name.
            Dim results() As Object = Me.Invoke("POSItemAddToLedger", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, LedgerID, ChargeDescID, dcPricePreTax, iQuantity})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub POSItemAddToLedgerAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal LedgerID As Integer, ByVal ChargeDescID As Integer, ByVal dcPricePreTax As Decimal, ByVal iQuantity As Integer)
            ' Forwards all eight values plus Nothing as the user state.
            Me.POSItemAddToLedgerAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, LedgerID, ChargeDescID, dcPricePreTax, iQuantity, Nothing)
        End Sub
        
        Public Overloads Sub POSItemAddToLedgerAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal LedgerID As Integer, ByVal ChargeDescID As Integer, ByVal dcPricePreTax As Decimal, ByVal iQuantity As Integer, ByVal userState As Object)
            ' Lazily assigns the handler for this operation, so the first async ledger add on an
            ' instance creates the delegate.
            If (Me.POSItemAddToLedgerOperationCompleted Is Nothing) Then
                Me.POSItemAddToLedgerOperationCompleted = AddressOf Me.OnPOSItemAddToLedgerOperationCompleted
            End If
            ' Shares the blocking call's argument order, so a change to the signature must be
            ' mirrored in both arrays.
            Me.InvokeAsync("POSItemAddToLedger", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, LedgerID, ChargeDescID, dcPricePreTax, iQuantity}, Me.POSItemAddToLedgerOperationCompleted, userState)
        End Sub
        
        Private Sub OnPOSItemAddToLedgerOperationCompleted(ByVal arg As Object)
            ' Reads the event backing field only when the response arrives; no subscriber means
            ' the outcome is not reported anywhere.
            If (Not (Me.POSItemAddToLedgerCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The cancel flag and user state pass through as received, letting a handler match
                ' this completion to the call that used the same userState.
                RaiseEvent POSItemAddToLedgerCompleted(Me, New POSItemAddToLedgerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The widest call without a discount: seventeen values, with card number, CVV and billing
        ''' fields sent as ordinary SOAP elements next to the credentials, unchanged by the client.
        ''' dExpirationDate is a Date and goes out as a full xsd:dateTime, time part included.
        ''' iPaymentMethod, iCreditCardType and iSource are passed through without any check.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/POSItemPayment", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function POSItemPayment(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sChargeDescID As String, ByVal dcPaymentAmount As Decimal, ByVal iPaymentMethod As Integer, ByVal sCheckNum As String, ByVal iCreditCardType As Integer, ByVal sCreditCardNumber As String, ByVal sCreditCardCVV As String, ByVal dExpirationDate As Date, ByVal sBillingName As String, ByVal sBillingAddress As String, ByVal sBillingZipCode As String, ByVal iSource As Integer, ByVal bTestMode As Boolean) As System.Data.DataSet
            ' Positions 5 to 17 follow the signature, from sChargeDescID to bTestMode. Swapping
            ' sCheckNum and sCreditCardNumber, both strings, would compile and serialize without
            ' error yet send each value under the other's element name.
            Dim results() As Object = Me.Invoke("POSItemPayment", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, sChargeDescID, dcPaymentAmount, iPaymentMethod, sCheckNum, iCreditCardType, sCreditCardNumber, sCreditCardCVV, dExpirationDate, sBillingName, sBillingAddress, sBillingZipCode, iSource, bTestMode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub POSItemPaymentAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sChargeDescID As String, ByVal dcPaymentAmount As Decimal, ByVal iPaymentMethod As Integer, ByVal sCheckNum As String, ByVal iCreditCardType As Integer, ByVal sCreditCardNumber As String, ByVal sCreditCardCVV As String, ByVal dExpirationDate As Date, ByVal sBillingName As String, ByVal sBillingAddress As String, ByVal sBillingZipCode As String, ByVal iSource As Integer, ByVal bTestMode As Boolean)
            ' Forwards all seventeen payment values with Nothing as the user state.
            Me.POSItemPaymentAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, sChargeDescID, dcPaymentAmount, iPaymentMethod, sCheckNum, iCreditCardType, sCreditCardNumber, sCreditCardCVV, dExpirationDate, sBillingName, sBillingAddress, sBillingZipCode, iSource, bTestMode, Nothing)
        End Sub
        
        Public Overloads Sub POSItemPaymentAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sChargeDescID As String, ByVal dcPaymentAmount As Decimal, ByVal iPaymentMethod As Integer, ByVal sCheckNum As String, ByVal iCreditCardType As Integer, ByVal sCreditCardNumber As String, ByVal sCreditCardCVV As String, ByVal dExpirationDate As Date, ByVal sBillingName As String, ByVal sBillingAddress As String, ByVal sBillingZipCode As String, ByVal iSource As Integer, ByVal bTestMode As Boolean, ByVal userState As Object)
            ' The delegate field for this operation is filled once and reused by every later
            ' POSItemPaymentAsync call on the instance.
            If (Me.POSItemPaymentOperationCompleted Is Nothing) Then
                Me.POSItemPaymentOperationCompleted = AddressOf Me.OnPOSItemPaymentOperationCompleted
            End If
            ' Unlike the blocking call, a failure here is not thrown to the caller but reported in
            ' the completion event's Error.
            Me.InvokeAsync("POSItemPayment", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, sChargeDescID, dcPaymentAmount, iPaymentMethod, sCheckNum, iCreditCardType, sCreditCardNumber, sCreditCardCVV, dExpirationDate, sBillingName, sBillingAddress, sBillingZipCode, iSource, bTestMode}, Me.POSItemPaymentOperationCompleted, userState)
        End Sub
        
        Private Sub OnPOSItemPaymentOperationCompleted(ByVal arg As Object)
            ' A payment whose completion has no subscriber gives the caller no sign of success or
            ' failure, because nothing is raised.
            If (Not (Me.POSItemPaymentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The results array passes through untouched, so the DataSet reaches subscribers
                ' exactly as it was deserialized.
                RaiseEvent POSItemPaymentCompleted(Me, New POSItemPaymentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends the same seventeen leading values as POSItemPayment in the same order, then four
        ''' discount values, for twenty-one in all. Both dcDiscountPercent and dcDiscountFixedAmount
        ''' are always sent; neither is optional, and the proxy does not choose between them.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/POSItemPaymentWithDiscount", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function POSItemPaymentWithDiscount(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sChargeDescID As String, ByVal dcPaymentAmount As Decimal, ByVal iPaymentMethod As Integer, ByVal sCheckNum As String, ByVal iCreditCardType As Integer, ByVal sCreditCardNumber As String, ByVal sCreditCardCVV As String, ByVal dExpirationDate As Date, ByVal sBillingName As String, ByVal sBillingAddress As String, ByVal sBillingZipCode As String, ByVal iSource As Integer, ByVal bTestMode As Boolean, ByVal dcDiscountPercent As Decimal, ByVal dcDiscountFixedAmount As Decimal, ByVal sDiscountedChargeDescID As String, ByVal sDiscountMemo As String) As System.Data.DataSet
            ' Twenty-one elements. Zero-based index 16 holds bTestMode, and the discount values
            ' fill indices 17 to 20 in signature order.
            Dim results() As Object = Me.Invoke("POSItemPaymentWithDiscount", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, sChargeDescID, dcPaymentAmount, iPaymentMethod, sCheckNum, iCreditCardType, sCreditCardNumber, sCreditCardCVV, dExpirationDate, sBillingName, sBillingAddress, sBillingZipCode, iSource, bTestMode, dcDiscountPercent, dcDiscountFixedAmount, sDiscountedChargeDescID, sDiscountMemo})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub POSItemPaymentWithDiscountAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sChargeDescID As String, ByVal dcPaymentAmount As Decimal, ByVal iPaymentMethod As Integer, ByVal sCheckNum As String, ByVal iCreditCardType As Integer, ByVal sCreditCardNumber As String, ByVal sCreditCardCVV As String, ByVal dExpirationDate As Date, ByVal sBillingName As String, ByVal sBillingAddress As String, ByVal sBillingZipCode As String, ByVal iSource As Integer, ByVal bTestMode As Boolean, ByVal dcDiscountPercent As Decimal, ByVal dcDiscountFixedAmount As Decimal, ByVal sDiscountedChargeDescID As String, ByVal sDiscountMemo As String)
            ' Adds only a Nothing user state to the twenty-one forwarded values.
            Me.POSItemPaymentWithDiscountAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, sChargeDescID, dcPaymentAmount, iPaymentMethod, sCheckNum, iCreditCardType, sCreditCardNumber, sCreditCardCVV, dExpirationDate, sBillingName, sBillingAddress, sBillingZipCode, iSource, bTestMode, dcDiscountPercent, dcDiscountFixedAmount, sDiscountedChargeDescID, sDiscountMemo, Nothing)
        End Sub
        
        Public Overloads Sub POSItemPaymentWithDiscountAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sChargeDescID As String, ByVal dcPaymentAmount As Decimal, ByVal iPaymentMethod As Integer, ByVal sCheckNum As String, ByVal iCreditCardType As Integer, ByVal sCreditCardNumber As String, ByVal sCreditCardCVV As String, ByVal dExpirationDate As Date, ByVal sBillingName As String, ByVal sBillingAddress As String, ByVal sBillingZipCode As String, ByVal iSource As Integer, ByVal bTestMode As Boolean, ByVal dcDiscountPercent As Decimal, ByVal dcDiscountFixedAmount As Decimal, ByVal sDiscountedChargeDescID As String, ByVal sDiscountMemo As String, ByVal userState As Object)
            ' Each operation has its own delegate field, so this one is assigned on the first
            ' discounted payment call, whatever other async calls have already run.
            If (Me.POSItemPaymentWithDiscountOperationCompleted Is Nothing) Then
                Me.POSItemPaymentWithDiscountOperationCompleted = AddressOf Me.OnPOSItemPaymentWithDiscountOperationCompleted
            End If
            ' Any change to the discount arguments must be made in this array and the blocking
            ' one, since each builds its own list.
            Me.InvokeAsync("POSItemPaymentWithDiscount", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, sChargeDescID, dcPaymentAmount, iPaymentMethod, sCheckNum, iCreditCardType, sCreditCardNumber, sCreditCardCVV, dExpirationDate, sBillingName, sBillingAddress, sBillingZipCode, iSource, bTestMode, dcDiscountPercent, dcDiscountFixedAmount, sDiscountedChargeDescID, sDiscountMemo}, Me.POSItemPaymentWithDiscountOperationCompleted, userState)
        End Sub
        
        Private Sub OnPOSItemPaymentWithDiscountOperationCompleted(ByVal arg As Object)
            ' With no handler attached to POSItemPaymentWithDiscountCompleted, the finished call
            ' is dropped.
            If (Not (Me.POSItemPaymentWithDiscountCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Subscribers receive the error and cancel flag for the discounted payment under
                ' an event separate from the plain payment's.
                RaiseEvent POSItemPaymentWithDiscountCompleted(Me, New POSItemPaymentWithDiscountCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same five-value shape as UnitContentsRetrieve. A request for ledger 42 differs from that
        ''' operation's request only in its wrapper element name and SOAP action.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/PaidThroughDateByLedgerID", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PaidThroughDateByLedgerID(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iLedgerID As Integer) As System.Data.DataSet
            ' iLedgerID is boxed into the array and serialized as an int element named iLedgerID.
            Dim results() As Object = Me.Invoke("PaidThroughDateByLedgerID", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iLedgerID})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub PaidThroughDateByLedgerIDAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iLedgerID As Integer)
            ' Passes Nothing as the user state, leaving the ledger ID unchanged.
            Me.PaidThroughDateByLedgerIDAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iLedgerID, Nothing)
        End Sub
        
        Public Overloads Sub PaidThroughDateByLedgerIDAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iLedgerID As Integer, ByVal userState As Object)
            ' Assigned on the first call and then kept for the life of the proxy instance.
            If (Me.PaidThroughDateByLedgerIDOperationCompleted Is Nothing) Then
                Me.PaidThroughDateByLedgerIDOperationCompleted = AddressOf Me.OnPaidThroughDateByLedgerIDOperationCompleted
            End If
            ' The response goes to OnPaidThroughDateByLedgerIDOperationCompleted, not back to this
            ' method.
            Me.InvokeAsync("PaidThroughDateByLedgerID", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iLedgerID}, Me.PaidThroughDateByLedgerIDOperationCompleted, userState)
        End Sub
        
        Private Sub OnPaidThroughDateByLedgerIDOperationCompleted(ByVal arg As Object)
            ' Nothing is raised unless PaidThroughDateByLedgerIDCompleted has a subscriber when
            ' the response arrives.
            If (Not (Me.PaidThroughDateByLedgerIDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The argument type for this operation carries the raw results, from which the
                ' DataSet is taken at index 0, as in the blocking path.
                RaiseEvent PaidThroughDateByLedgerIDCompleted(Me, New PaidThroughDateByLedgerIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Needs only the four shared strings; the returned DataSet is the whole response.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/ChargeDescriptionsRetrieve", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ChargeDescriptionsRetrieve(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String) As System.Data.DataSet
            ' Uses the same four-element array as POSItemsRetrieve, so only the method name
            ' decides which operation the service runs.
            Dim results() As Object = Me.Invoke("ChargeDescriptionsRetrieve", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub ChargeDescriptionsRetrieveAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String)
            ' Forwards with no user state.
            Me.ChargeDescriptionsRetrieveAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, Nothing)
        End Sub
        
        Public Overloads Sub ChargeDescriptionsRetrieveAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal userState As Object)
            ' Lazily creates the delegate so that repeated lookups reuse one callback.
            If (Me.ChargeDescriptionsRetrieveOperationCompleted Is Nothing) Then
                Me.ChargeDescriptionsRetrieveOperationCompleted = AddressOf Me.OnChargeDescriptionsRetrieveOperationCompleted
            End If
            ' Queues the request and returns before any charge descriptions arrive.
            Me.InvokeAsync("ChargeDescriptionsRetrieve", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword}, Me.ChargeDescriptionsRetrieveOperationCompleted, userState)
        End Sub
        
        Private Sub OnChargeDescriptionsRetrieveOperationCompleted(ByVal arg As Object)
            ' A missing subscriber means the retrieved charge descriptions are discarded.
            If (Not (Me.ChargeDescriptionsRetrieveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Hands the completion data to ChargeDescriptionsRetrieveCompleted subscribers
                ' under an argument type for this operation.
                RaiseEvent ChargeDescriptionsRetrieveCompleted(Me, New ChargeDescriptionsRetrieveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The ledger parameter is named sLedgerID but typed Integer. The request follows the type
        ''' and name as they stand, sending an int element named sLedgerID.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/ChargesAndPaymentsByLedgerID", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ChargesAndPaymentsByLedgerID(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sLedgerID As Integer) As System.Data.DataSet
            ' Renaming sLedgerID to match the other ledger operations would change the element
            ' name the service receives.
            Dim results() As Object = Me.Invoke("ChargesAndPaymentsByLedgerID", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, sLedgerID})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub ChargesAndPaymentsByLedgerIDAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sLedgerID As Integer)
            ' Adds a Nothing user state and forwards the Integer ledger ID unchanged.
            Me.ChargesAndPaymentsByLedgerIDAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, sLedgerID, Nothing)
        End Sub
        
        Public Overloads Sub ChargesAndPaymentsByLedgerIDAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sLedgerID As Integer, ByVal userState As Object)
            ' Fills the delegate field for this operation once; later async calls reuse it.
            If (Me.ChargesAndPaymentsByLedgerIDOperationCompleted Is Nothing) Then
                Me.ChargesAndPaymentsByLedgerIDOperationCompleted = AddressOf Me.OnChargesAndPaymentsByLedgerIDOperationCompleted
            End If
            ' Sends the same five values as the blocking call, with the completion routed to
            ' OnChargesAndPaymentsByLedgerIDOperationCompleted.
            Me.InvokeAsync("ChargesAndPaymentsByLedgerID", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, sLedgerID}, Me.ChargesAndPaymentsByLedgerIDOperationCompleted, userState)
        End Sub
        
        Private Sub OnChargesAndPaymentsByLedgerIDOperationCompleted(ByVal arg As Object)
            ' The event backing field is read only when the response arrives, so subscribing late
            ' still works, while never subscribing drops the result.
            If (Not (Me.ChargesAndPaymentsByLedgerIDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error, cancel flag and user state are forwarded unchanged, so a handler must
                ' check Error before reading the result.
                RaiseEvent ChargesAndPaymentsByLedgerIDCompleted(Me, New ChargesAndPaymentsByLedgerIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Another operation that sends only the four shared strings and returns a DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/PromotionsRetrieve", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PromotionsRetrieve(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String) As System.Data.DataSet
            ' The string passed to Invoke must stay equal to the function name, or the base class
            ' finds no metadata for it.
            Dim results() As Object = Me.Invoke("PromotionsRetrieve", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub PromotionsRetrieveAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String)
            ' Short form with a Nothing user state.
            Me.PromotionsRetrieveAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, Nothing)
        End Sub
        
        Public Overloads Sub PromotionsRetrieveAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal userState As Object)
            ' The same one-time delegate setup as the other operations, kept in a field of its
            ' own.
            If (Me.PromotionsRetrieveOperationCompleted Is Nothing) Then
                Me.PromotionsRetrieveOperationCompleted = AddressOf Me.OnPromotionsRetrieveOperationCompleted
            End If
            ' Non-blocking; the DataSet arrives later through PromotionsRetrieveCompleted if a
            ' handler is attached.
            Me.InvokeAsync("PromotionsRetrieve", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword}, Me.PromotionsRetrieveOperationCompleted, userState)
        End Sub
        
        Private Sub OnPromotionsRetrieveOperationCompleted(ByVal arg As Object)
            ' Skips raising when PromotionsRetrieveCompleted has no subscriber.
            If (Not (Me.PromotionsRetrieveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Completes the async path for this operation by passing the results, error,
                ' cancel flag and user state to subscribers.
                RaiseEvent PromotionsRetrieveCompleted(Me, New PromotionsRetrieveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
