' Exposes remote SOAP operations for ACH payments, reservation fees, ledger charges, convenience
' fees and ledger, payment and balance lookups as Visual Basic methods on a SoapHttpClientProtocol
' subclass. Each operation comes in three forms: a blocking function that calls Invoke and casts
' the first result to a DataSet, a short async overload that forwards with a Nothing user state,
' and a full async overload that binds a completion callback once and calls InvokeAsync. When an
' async call ends, the base class runs the private handler for that operation, which repacks the
' InvokeCompletedEventArgs into operation-specific event args and raises the matching Completed
' event. Every operation sends corporate code, location code, user name and password first, and
' each object array must follow the declared parameter order.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace net.syderio.api
    
    Partial Public Class CallCenterWs
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/PaymentSimpleACHWithSource", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PaymentSimpleACHWithSource(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iTenantID As Integer, ByVal iLedgerID As Integer, ByVal dcPaymentAmount As Decimal, ByVal sABARoutingNum As String, ByVal sAccountNum As String, ByVal iAccountType As Integer, ByVal iSource As Integer) As System.Data.DataSet
            ' Invoke uses the name given here to find the SoapDocumentMethodAttribute on this
            ' function. It writes the array elements by position into the wrapped request element,
            ' posts it to the proxy's Url and blocks until the response arrives. The array order
            ' must match the parameter list. Swapping two values of the same type, such as
            ' iTenantID and iLedgerID, still compiles, but each value is then sent under the
            ' other's element name. A SOAP fault is thrown here as a SoapException and a transport
            ' failure as a WebException.
            Dim results() As Object = Me.Invoke("PaymentSimpleACHWithSource", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iTenantID, iLedgerID, dcPaymentAmount, sABARoutingNum, sAccountNum, iAccountType, iSource})
            ' The wrapped response carries one return value, so results has one element. The cast
            ' turns a Nothing element into Nothing and throws InvalidCastException if the element
            ' was read as another type.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub PaymentSimpleACHWithSourceAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iTenantID As Integer, ByVal iLedgerID As Integer, ByVal dcPaymentAmount As Decimal, ByVal sABARoutingNum As String, ByVal sAccountNum As String, ByVal iAccountType As Integer, ByVal iSource As Integer)
            ' Forwards with Nothing as userState, so the completed event reports UserState as
            ' Nothing. A caller that needs to match completions to requests, or to pass a state to
            ' CancelAsync, must use the longer overload.
            Me.PaymentSimpleACHWithSourceAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iTenantID, iLedgerID, dcPaymentAmount, sABARoutingNum, sAccountNum, iAccountType, iSource, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub PaymentSimpleACHWithSourceAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iTenantID As Integer, ByVal iLedgerID As Integer, ByVal dcPaymentAmount As Decimal, ByVal sABARoutingNum As String, ByVal sAccountNum As String, ByVal iAccountType As Integer, ByVal iSource As Integer, ByVal userState As Object)
            ' The callback delegate is created on first use and kept in a field of the class, so
            ' later calls reuse it. The check is not locked, but two threads racing here can only
            ' assign delegates to the same method.
            If (Me.PaymentSimpleACHWithSourceOperationCompleted Is Nothing) Then
                Me.PaymentSimpleACHWithSourceOperationCompleted = AddressOf Me.OnPaymentSimpleACHWithSourceOperationCompleted
            End If
            ' InvokeAsync starts the same request as the blocking function and returns at once.
            ' When the request finishes, the base class posts the stored callback through the
            ' synchronization context captured at this call, so in a UI application the handler
            ' below runs on the thread that started the request. userState is passed through
            ' unchanged to the completed event.
            Me.InvokeAsync("PaymentSimpleACHWithSource", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iTenantID, iLedgerID, dcPaymentAmount, sABARoutingNum, sAccountNum, iAccountType, iSource}, Me.PaymentSimpleACHWithSourceOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The base class calls this once for each finished asynchronous request, whether it
        ''' succeeded, failed or was cancelled. arg is the InvokeCompletedEventArgs built by
        ''' InvokeAsync.
        ''' </summary>
        Private Sub OnPaymentSimpleACHWithSourceOperationCompleted(ByVal arg As Object)
            ' PaymentSimpleACHWithSourceCompletedEvent is the delegate field that Visual Basic
            ' keeps behind the PaymentSimpleACHWithSourceCompleted event. With no subscribers it
            ' is Nothing, and the response, including any error, is dropped without notice.
            If (Not (Me.PaymentSimpleACHWithSourceCompletedEvent) Is Nothing) Then
                ' The cast throws InvalidCastException if this handler is ever given anything
                ' other than the InvokeCompletedEventArgs that InvokeAsync supplies.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied into the operation's own args
                ' type. Subscribers should look at Error and Cancelled before reading the result,
                ' because a failed or cancelled request has no DataSet to return.
                RaiseEvent PaymentSimpleACHWithSourceCompleted(Me, New PaymentSimpleACHWithSourceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/ReservationFeeAdd", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReservationFeeAdd(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iTenantID As Integer, ByVal iWaitingListID As Integer, ByVal iCreditCardType As Integer, ByVal sCreditCardNumber As String, ByVal sCreditCardCVV As String, ByVal dExpirationDate As Date, ByVal sBillingName As String, ByVal sBillingAddress As String, ByVal sBillingZipCode As String, ByVal bTestMode As Boolean) As System.Data.DataSet
            ' The fourteen values follow the declared order exactly. dExpirationDate is written as
            ' an XML dateTime, which includes its time of day, and bTestMode is written as the
            ' literal true or false.
            Dim results() As Object = Me.Invoke("ReservationFeeAdd", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iTenantID, iWaitingListID, iCreditCardType, sCreditCardNumber, sCreditCardCVV, dExpirationDate, sBillingName, sBillingAddress, sBillingZipCode, bTestMode})
            ' Only one return value comes back, so results(0) is the whole reply. A reply that is
            ' not a DataSet makes this cast throw, not return Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ReservationFeeAddAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iTenantID As Integer, ByVal iWaitingListID As Integer, ByVal iCreditCardType As Integer, ByVal sCreditCardNumber As String, ByVal sCreditCardCVV As String, ByVal dExpirationDate As Date, ByVal sBillingName As String, ByVal sBillingAddress As String, ByVal sBillingZipCode As String, ByVal bTestMode As Boolean)
            ' Passing Nothing here means that a ReservationFeeAddCompleted subscriber sees Nothing
            ' as UserState and cannot tell overlapping calls apart.
            Me.ReservationFeeAddAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iTenantID, iWaitingListID, iCreditCardType, sCreditCardNumber, sCreditCardCVV, dExpirationDate, sBillingName, sBillingAddress, sBillingZipCode, bTestMode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ReservationFeeAddAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iTenantID As Integer, ByVal iWaitingListID As Integer, ByVal iCreditCardType As Integer, ByVal sCreditCardNumber As String, ByVal sCreditCardCVV As String, ByVal dExpirationDate As Date, ByVal sBillingName As String, ByVal sBillingAddress As String, ByVal sBillingZipCode As String, ByVal bTestMode As Boolean, ByVal userState As Object)
            ' Each operation has its own callback field. A ReservationFeeAdd completion therefore
            ' always reaches OnReservationFeeAddOperationCompleted and never another operation's
            ' handler.
            If (Me.ReservationFeeAddOperationCompleted Is Nothing) Then
                Me.ReservationFeeAddOperationCompleted = AddressOf Me.OnReservationFeeAddOperationCompleted
            End If
            ' InvokeAsync looks up the ReservationFeeAdd method description by name. This array
            ' must therefore match that function's parameter list in count, order and type, or the
            ' asynchronous request fails or sends values under the wrong element names.
            Me.InvokeAsync("ReservationFeeAdd", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iTenantID, iWaitingListID, iCreditCardType, sCreditCardNumber, sCreditCardCVV, dExpirationDate, sBillingName, sBillingAddress, sBillingZipCode, bTestMode}, Me.ReservationFeeAddOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs on the context captured by ReservationFeeAddAsync and turns the generic completion
        ''' data into ReservationFeeAddCompletedEventArgs.
        ''' </summary>
        Private Sub OnReservationFeeAddOperationCompleted(ByVal arg As Object)
            ' If nobody has subscribed to ReservationFeeAddCompleted, the finished call is
            ' ignored, so an error from the service is lost.
            If (Not (Me.ReservationFeeAddCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled travel alongside Results, so subscribers must check them
                ' before they rely on the reply.
                RaiseEvent ReservationFeeAddCompleted(Me, New ReservationFeeAddCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/ReservationFeeAddWithSource", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReservationFeeAddWithSource(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iTenantID As Integer, ByVal iWaitingListID As Integer, ByVal iCreditCardType As Integer, ByVal sCreditCardNumber As String, ByVal sCreditCardCVV As String, ByVal dExpirationDate As Date, ByVal sBillingName As String, ByVal sBillingAddress As String, ByVal sBillingZipCode As String, ByVal bTestMode As Boolean, ByVal iSource As Integer) As System.Data.DataSet
            ' The request carries the same fourteen values as ReservationFeeAdd, with iSource
            ' added as a fifteenth. The action URI in the attribute differs, so the service
            ' receives a separate operation, and the two methods must not be merged by dropping
            ' iSource.
            Dim results() As Object = Me.Invoke("ReservationFeeAddWithSource", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iTenantID, iWaitingListID, iCreditCardType, sCreditCardNumber, sCreditCardCVV, dExpirationDate, sBillingName, sBillingAddress, sBillingZipCode, bTestMode, iSource})
            ' As with the other operations, the single return value is cast to a DataSet. Nothing
            ' comes back as Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ReservationFeeAddWithSourceAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iTenantID As Integer, ByVal iWaitingListID As Integer, ByVal iCreditCardType As Integer, ByVal sCreditCardNumber As String, ByVal sCreditCardCVV As String, ByVal dExpirationDate As Date, ByVal sBillingName As String, ByVal sBillingAddress As String, ByVal sBillingZipCode As String, ByVal bTestMode As Boolean, ByVal iSource As Integer)
            ' Forwards every argument, iSource included, and adds a Nothing user state.
            Me.ReservationFeeAddWithSourceAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iTenantID, iWaitingListID, iCreditCardType, sCreditCardNumber, sCreditCardCVV, dExpirationDate, sBillingName, sBillingAddress, sBillingZipCode, bTestMode, iSource, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ReservationFeeAddWithSourceAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iTenantID As Integer, ByVal iWaitingListID As Integer, ByVal iCreditCardType As Integer, ByVal sCreditCardNumber As String, ByVal sCreditCardCVV As String, ByVal dExpirationDate As Date, ByVal sBillingName As String, ByVal sBillingAddress As String, ByVal sBillingZipCode As String, ByVal bTestMode As Boolean, ByVal iSource As Integer, ByVal userState As Object)
            ' Binds OnReservationFeeAddWithSourceOperationCompleted on the first asynchronous call
            ' only. Later calls pass the same delegate.
            If (Me.ReservationFeeAddWithSourceOperationCompleted Is Nothing) Then
                Me.ReservationFeeAddWithSourceOperationCompleted = AddressOf Me.OnReservationFeeAddWithSourceOperationCompleted
            End If
            ' The array matches ReservationFeeAddWithSource, fifteen values ending in iSource.
            ' Leaving out iSource would no longer match the method description that InvokeAsync
            ' finds by name.
            Me.InvokeAsync("ReservationFeeAddWithSource", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iTenantID, iWaitingListID, iCreditCardType, sCreditCardNumber, sCreditCardCVV, dExpirationDate, sBillingName, sBillingAddress, sBillingZipCode, bTestMode, iSource}, Me.ReservationFeeAddWithSourceOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Called once per finished ReservationFeeAddWithSource request, on the context captured
        ''' when the call started.
        ''' </summary>
        Private Sub OnReservationFeeAddWithSourceOperationCompleted(ByVal arg As Object)
            ' Skips all work when ReservationFeeAddWithSourceCompleted has no handlers, so the
            ' reply and any error are discarded.
            If (Not (Me.ReservationFeeAddWithSourceCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' userState is handed back unchanged, which lets a caller with several requests in
                ' flight tell which one ended.
                RaiseEvent ReservationFeeAddWithSourceCompleted(Me, New ReservationFeeAddWithSourceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/ChargeAddToLedger", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ChargeAddToLedger(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal LedgerID As Integer, ByVal ChargeDescID As Integer, ByVal dcAmtPreTax As Decimal) As System.Data.DataSet
            ' For example, LedgerID 42, ChargeDescID 7 and dcAmtPreTax 19.99 give a seven-element
            ' array ending with 42, 7 and 19.99D. In wrapped style these are written as elements
            ' named LedgerID, ChargeDescID and dcAmtPreTax, so renaming a parameter changes what
            ' the service receives.
            Dim results() As Object = Me.Invoke("ChargeAddToLedger", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, LedgerID, ChargeDescID, dcAmtPreTax})
            ' The charge reply comes back as the single wrapped return value, cast here to a
            ' DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ChargeAddToLedgerAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal LedgerID As Integer, ByVal ChargeDescID As Integer, ByVal dcAmtPreTax As Decimal)
            ' Adds Nothing as the user state and otherwise forwards the seven values in order.
            Me.ChargeAddToLedgerAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, LedgerID, ChargeDescID, dcAmtPreTax, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ChargeAddToLedgerAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal LedgerID As Integer, ByVal ChargeDescID As Integer, ByVal dcAmtPreTax As Decimal, ByVal userState As Object)
            ' Creates the ChargeAddToLedger callback delegate only when the field is still empty.
            If (Me.ChargeAddToLedgerOperationCompleted Is Nothing) Then
                Me.ChargeAddToLedgerOperationCompleted = AddressOf Me.OnChargeAddToLedgerOperationCompleted
            End If
            ' The array must stay identical to the one in ChargeAddToLedger. Both forms send the
            ' same request, and only the way the reply is delivered differs.
            Me.InvokeAsync("ChargeAddToLedger", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, LedgerID, ChargeDescID, dcAmtPreTax}, Me.ChargeAddToLedgerOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the InvokeCompletedEventArgs for a finished ChargeAddToLedger request and
        ''' rewraps it as ChargeAddToLedgerCompletedEventArgs.
        ''' </summary>
        Private Sub OnChargeAddToLedgerOperationCompleted(ByVal arg As Object)
            ' Without a subscriber, a completed charge request produces no event, and any fault it
            ' returned is not reported anywhere.
            If (Not (Me.ChargeAddToLedgerCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Subscribers must check Error and Cancelled on the args before using the reply.
                RaiseEvent ChargeAddToLedgerCompleted(Me, New ChargeAddToLedgerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/ConvenienceFeeRetrieve", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ConvenienceFeeRetrieve(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String) As System.Data.DataSet
            ' Only the four credential values are sent. The reply DataSet depends on the corporate
            ' and location codes alone.
            Dim results() As Object = Me.Invoke("ConvenienceFeeRetrieve", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword})
            ' One return value, cast to a DataSet. A reply of another type throws
            ' InvalidCastException.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ConvenienceFeeRetrieveAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String)
            ' Short form with Nothing as user state, for callers that never run two retrievals at
            ' once.
            Me.ConvenienceFeeRetrieveAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ConvenienceFeeRetrieveAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal userState As Object)
            ' The ConvenienceFeeRetrieve callback field is filled once and reused by later calls.
            If (Me.ConvenienceFeeRetrieveOperationCompleted Is Nothing) Then
                Me.ConvenienceFeeRetrieveOperationCompleted = AddressOf Me.OnConvenienceFeeRetrieveOperationCompleted
            End If
            ' Sends the same four values as the blocking form, in the same order.
            Me.InvokeAsync("ConvenienceFeeRetrieve", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword}, Me.ConvenienceFeeRetrieveOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs after each asynchronous ConvenienceFeeRetrieve request ends.
        ''' </summary>
        Private Sub OnConvenienceFeeRetrieveOperationCompleted(ByVal arg As Object)
            ' When ConvenienceFeeRetrieveCompleted has no handlers, the completion is dropped.
            If (Not (Me.ConvenienceFeeRetrieveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are forwarded unchanged into
                ' ConvenienceFeeRetrieveCompletedEventArgs.
                RaiseEvent ConvenienceFeeRetrieveCompleted(Me, New ConvenienceFeeRetrieveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/ConvenienceFeeAdd", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ConvenienceFeeAdd(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal LedgerID As Integer, ByVal dcAmtPreTax As Decimal) As System.Data.DataSet
            ' LedgerID and dcAmtPreTax follow the credentials. The Decimal is written as an XML
            ' decimal, so 5.00D is sent with its scale as 5.00, not rounded through a Double.
            Dim results() As Object = Me.Invoke("ConvenienceFeeAdd", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, LedgerID, dcAmtPreTax})
            ' The reply to the add request comes back as the single return value, cast to a
            ' DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ConvenienceFeeAddAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal LedgerID As Integer, ByVal dcAmtPreTax As Decimal)
            ' Forwards LedgerID and dcAmtPreTax unchanged and adds a Nothing user state.
            Me.ConvenienceFeeAddAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, LedgerID, dcAmtPreTax, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ConvenienceFeeAddAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal LedgerID As Integer, ByVal dcAmtPreTax As Decimal, ByVal userState As Object)
            ' The callback for ConvenienceFeeAdd is bound lazily, like the other operations.
            If (Me.ConvenienceFeeAddOperationCompleted Is Nothing) Then
                Me.ConvenienceFeeAddOperationCompleted = AddressOf Me.OnConvenienceFeeAddOperationCompleted
            End If
            ' Same six-value array as ConvenienceFeeAdd. The order LedgerID then dcAmtPreTax must
            ' match the function signature.
            Me.InvokeAsync("ConvenienceFeeAdd", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, LedgerID, dcAmtPreTax}, Me.ConvenienceFeeAddOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Called once per finished ConvenienceFeeAdd request on the captured context.
        ''' </summary>
        Private Sub OnConvenienceFeeAddOperationCompleted(ByVal arg As Object)
            ' Without subscribers the reply is ignored.
            If (Not (Me.ConvenienceFeeAddCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled reach subscribers next to Results and should be checked
                ' first.
                RaiseEvent ConvenienceFeeAddCompleted(Me, New ConvenienceFeeAddCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/ConvenienceFeeRemove", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ConvenienceFeeRemove(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal LedgerID As Integer) As System.Data.DataSet
            ' Only LedgerID follows the credentials. No amount is sent, so the DataSet the service
            ' returns is the whole outcome.
            Dim results() As Object = Me.Invoke("ConvenienceFeeRemove", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, LedgerID})
            ' The single return value is cast to a DataSet, and Nothing is passed through as
            ' Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ConvenienceFeeRemoveAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal LedgerID As Integer)
            ' Short overload with Nothing as user state.
            Me.ConvenienceFeeRemoveAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, LedgerID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ConvenienceFeeRemoveAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal LedgerID As Integer, ByVal userState As Object)
            ' Fills the ConvenienceFeeRemove callback field on first use.
            If (Me.ConvenienceFeeRemoveOperationCompleted Is Nothing) Then
                Me.ConvenienceFeeRemoveOperationCompleted = AddressOf Me.OnConvenienceFeeRemoveOperationCompleted
            End If
            ' The array matches ConvenienceFeeRemove: four credentials then LedgerID.
            Me.InvokeAsync("ConvenienceFeeRemove", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, LedgerID}, Me.ConvenienceFeeRemoveOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handles the end of each asynchronous ConvenienceFeeRemove request.
        ''' </summary>
        Private Sub OnConvenienceFeeRemoveOperationCompleted(ByVal arg As Object)
            ' No event is raised, and any error is lost, when ConvenienceFeeRemoveCompleted has no
            ' handlers.
            If (Not (Me.ConvenienceFeeRemoveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The completion data is copied into ConvenienceFeeRemoveCompletedEventArgs with
                ' userState preserved.
                RaiseEvent ConvenienceFeeRemoveCompleted(Me, New ConvenienceFeeRemoveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/LedgersByTenantID", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LedgersByTenantID(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sTenantID As String) As System.Data.DataSet
            ' The tenant ID is declared as a String here, so it is written as XML text, not as an
            ' int. Callers holding an Integer tenant ID must convert it themselves, for example
            ' 1234 becomes "1234".
            Dim results() As Object = Me.Invoke("LedgersByTenantID", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, sTenantID})
            ' The single wrapped return value is cast to a DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub LedgersByTenantIDAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sTenantID As String)
            ' Forwards sTenantID as given, with Nothing as the user state.
            Me.LedgersByTenantIDAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, sTenantID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub LedgersByTenantIDAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sTenantID As String, ByVal userState As Object)
            ' The LedgersByTenantID callback delegate is created once and reused.
            If (Me.LedgersByTenantIDOperationCompleted Is Nothing) Then
                Me.LedgersByTenantIDOperationCompleted = AddressOf Me.OnLedgersByTenantIDOperationCompleted
            End If
            ' Sends the same five values as LedgersByTenantID, with the tenant ID still as a
            ' String.
            Me.InvokeAsync("LedgersByTenantID", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, sTenantID}, Me.LedgersByTenantIDOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the completion data for a finished LedgersByTenantID request.
        ''' </summary>
        Private Sub OnLedgersByTenantIDOperationCompleted(ByVal arg As Object)
            ' With no subscribers the lookup result is thrown away.
            If (Not (Me.LedgersByTenantIDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Subscribers get Results together with Error and Cancelled and should check the
                ' latter before reading the ledgers.
                RaiseEvent LedgersByTenantIDCompleted(Me, New LedgersByTenantIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/PaymentsByLedgerID", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PaymentsByLedgerID(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sLedgerID As Integer) As System.Data.DataSet
            ' Despite its s prefix, sLedgerID is an Integer here and is written as an XML int.
            ' LedgerStatementByLedgerID below takes the same parameter name as a String.
            Dim results() As Object = Me.Invoke("PaymentsByLedgerID", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, sLedgerID})
            ' Cast of the one return value to a DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub PaymentsByLedgerIDAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sLedgerID As Integer)
            ' Short overload with Nothing as user state. The Integer ledger ID is forwarded
            ' unchanged.
            Me.PaymentsByLedgerIDAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, sLedgerID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub PaymentsByLedgerIDAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sLedgerID As Integer, ByVal userState As Object)
            ' Binds OnPaymentsByLedgerIDOperationCompleted the first time an asynchronous
            ' PaymentsByLedgerID call is made.
            If (Me.PaymentsByLedgerIDOperationCompleted Is Nothing) Then
                Me.PaymentsByLedgerIDOperationCompleted = AddressOf Me.OnPaymentsByLedgerIDOperationCompleted
            End If
            ' The array mirrors PaymentsByLedgerID, and the ledger ID is still sent as an Integer.
            Me.InvokeAsync("PaymentsByLedgerID", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, sLedgerID}, Me.PaymentsByLedgerIDOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once per finished asynchronous PaymentsByLedgerID request.
        ''' </summary>
        Private Sub OnPaymentsByLedgerIDOperationCompleted(ByVal arg As Object)
            ' If PaymentsByLedgerIDCompleted has no handlers, the reply is not delivered.
            If (Not (Me.PaymentsByLedgerIDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Results, Error, Cancelled and UserState of the finished request are wrapped
                ' in PaymentsByLedgerIDCompletedEventArgs.
                RaiseEvent PaymentsByLedgerIDCompleted(Me, New PaymentsByLedgerIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/LedgerStatementByLedgerID", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LedgerStatementByLedgerID(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sLedgerID As String) As System.Data.DataSet
            ' Here sLedgerID is a String and is written as XML text, so a caller holding ledger 42
            ' as an Integer must pass "42".
            Dim results() As Object = Me.Invoke("LedgerStatementByLedgerID", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, sLedgerID})
            ' The statement reply is the one return value, cast to a DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub LedgerStatementByLedgerIDAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sLedgerID As String)
            ' Forwards the String ledger ID and adds a Nothing user state.
            Me.LedgerStatementByLedgerIDAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, sLedgerID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub LedgerStatementByLedgerIDAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sLedgerID As String, ByVal userState As Object)
            ' Creates the LedgerStatementByLedgerID callback on first use only.
            If (Me.LedgerStatementByLedgerIDOperationCompleted Is Nothing) Then
                Me.LedgerStatementByLedgerIDOperationCompleted = AddressOf Me.OnLedgerStatementByLedgerIDOperationCompleted
            End If
            ' Same five values as LedgerStatementByLedgerID, in the same order.
            Me.InvokeAsync("LedgerStatementByLedgerID", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, sLedgerID}, Me.LedgerStatementByLedgerIDOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handles the completion of each asynchronous LedgerStatementByLedgerID request.
        ''' </summary>
        Private Sub OnLedgerStatementByLedgerIDOperationCompleted(ByVal arg As Object)
            ' Nothing is raised when no handler is attached, so a failed statement request goes
            ' unreported.
            If (Not (Me.LedgerStatementByLedgerIDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Subscribers should test Error and Cancelled on these args before they use the
                ' statement.
                RaiseEvent LedgerStatementByLedgerIDCompleted(Me, New LedgerStatementByLedgerIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/CustomerAccountsBalanceDetails", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CustomerAccountsBalanceDetails(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iTenantID As Integer) As System.Data.DataSet
            ' Unlike LedgersByTenantID, this operation takes the tenant ID as an Integer, written
            ' as an XML int.
            Dim results() As Object = Me.Invoke("CustomerAccountsBalanceDetails", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iTenantID})
            ' The balance details come back as the single return value, cast to a DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CustomerAccountsBalanceDetailsAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iTenantID As Integer)
            ' Short overload. iTenantID is forwarded and the user state is Nothing.
            Me.CustomerAccountsBalanceDetailsAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iTenantID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CustomerAccountsBalanceDetailsAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iTenantID As Integer, ByVal userState As Object)
            ' The CustomerAccountsBalanceDetails callback field is filled once and reused by later
            ' calls.
            If (Me.CustomerAccountsBalanceDetailsOperationCompleted Is Nothing) Then
                Me.CustomerAccountsBalanceDetailsOperationCompleted = AddressOf Me.OnCustomerAccountsBalanceDetailsOperationCompleted
            End If
            ' The array must match CustomerAccountsBalanceDetails in count, order and type,
            ' because InvokeAsync finds that method description by name.
            Me.InvokeAsync("CustomerAccountsBalanceDetails", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iTenantID}, Me.CustomerAccountsBalanceDetailsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Called once per finished asynchronous CustomerAccountsBalanceDetails request, on the
        ''' context captured when the call started.
        ''' </summary>
        Private Sub OnCustomerAccountsBalanceDetailsOperationCompleted(ByVal arg As Object)
            ' No subscribers means the balance reply, and any error in it, is discarded.
            If (Not (Me.CustomerAccountsBalanceDetailsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The completion data, with userState unchanged, is wrapped in
                ' CustomerAccountsBalanceDetailsCompletedEventArgs for subscribers.
                RaiseEvent CustomerAccountsBalanceDetailsCompleted(Me, New CustomerAccountsBalanceDetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
