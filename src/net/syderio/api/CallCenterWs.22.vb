' Sends call-center operations to a remote SOAP web service and returns each reply as a DataSet.
' Each operation has a blocking form and an event-based asynchronous form. A blocking function
' packs its arguments, in declared order, into an object array and passes it to the inherited
' Invoke. Invoke serializes a wrapped literal request, sends it and returns the deserialized
' return value as element zero. An asynchronous call goes through a pair of overloads: the shorter
' forwards Nothing as userState, and the longer lazily creates a per-operation completion
' callback, then calls InvokeAsync. When the reply arrives, the base class calls a private
' handler, which raises the operation's public event with a typed argument object. Callback fields
' and events are shared by all calls of one operation on a proxy instance, so callers tell
' overlapping calls apart through userState.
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
        ''' The SOAPAction is split across two literals joined with &amp; _, so the header value is
        ''' one unbroken operation URI. That action, the request and response namespaces, the
        ''' literal use and the wrapped parameter style must all agree with the service description,
        ''' or the server will not route or parse the request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/MoveInCostRetrieveWithDiscount_28DayB"& _ 
            "illing_Reservation", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function MoveInCostRetrieveWithDiscount_28DayBilling_Reservation(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iUnitID As Integer, ByVal dMoveInDate As Date, ByVal InsuranceCoverageID As Integer, ByVal ConcessionPlanID As Integer, ByVal WaitingID As Integer) As System.Data.DataSet
            ' Invoke finds this method by the name string, so the string must equal the method's
            ' own name. The array must list all nine arguments in declared parameter order,
            ' because they are serialized by position as child elements of the wrapper element. A
            ' SOAP fault or a transport failure surfaces here as an exception, not as a result.
            Dim results() As Object = Me.Invoke("MoveInCostRetrieveWithDiscount_28DayBilling_Reservation", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iUnitID, dMoveInDate, InsuranceCoverageID, ConcessionPlanID, WaitingID})
            ' Element zero holds the deserialized return value. CType throws an
            ' InvalidCastException if that value is something other than a DataSet, and yields
            ' Nothing if the reply carries no value.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts the same request with no userState, so a handler cannot tell this call apart from
        ''' other pending calls of the same operation. The outcome arrives only through the
        ''' MoveInCostRetrieveWithDiscount_28DayBilling_ReservationCompleted event, never as a
        ''' return value.
        ''' </summary>
        Public Overloads Sub MoveInCostRetrieveWithDiscount_28DayBilling_ReservationAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iUnitID As Integer, ByVal dMoveInDate As Date, ByVal InsuranceCoverageID As Integer, ByVal ConcessionPlanID As Integer, ByVal WaitingID As Integer)
            Me.MoveInCostRetrieveWithDiscount_28DayBilling_ReservationAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iUnitID, dMoveInDate, InsuranceCoverageID, ConcessionPlanID, WaitingID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Returns as soon as the request is queued. userState comes back unchanged in the
        ''' completed event's arguments, so passing a distinct object per call lets one handler
        ''' match each reply to the request that produced it.
        ''' </summary>
        Public Overloads Sub MoveInCostRetrieveWithDiscount_28DayBilling_ReservationAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iUnitID As Integer, ByVal dMoveInDate As Date, ByVal InsuranceCoverageID As Integer, ByVal ConcessionPlanID As Integer, ByVal WaitingID As Integer, ByVal userState As Object)
            ' The delegate is created on the first asynchronous call only, then reused by every
            ' later call of this operation on the same proxy instance.
            If (Me.MoveInCostRetrieveWithDiscount_28DayBilling_ReservationOperationCompleted Is Nothing) Then
                Me.MoveInCostRetrieveWithDiscount_28DayBilling_ReservationOperationCompleted = AddressOf Me.OnMoveInCostRetrieveWithDiscount_28DayBilling_ReservationOperationCompleted
            End If
            ' Uses the same operation name and argument order as the blocking call. The base class
            ' follows the event-based asynchronous pattern and posts completion through the
            ' caller's synchronization context, so in a UI application the event normally fires on
            ' the thread that started the request.
            Me.InvokeAsync("MoveInCostRetrieveWithDiscount_28DayBilling_Reservation", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iUnitID, dMoveInDate, InsuranceCoverageID, ConcessionPlanID, WaitingID}, Me.MoveInCostRetrieveWithDiscount_28DayBilling_ReservationOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' arg is the completion object the base class builds for this call. This method only
        ''' translates it into the operation's own typed event.
        ''' </summary>
        Private Sub OnMoveInCostRetrieveWithDiscount_28DayBilling_ReservationOperationCompleted(ByVal arg As Object)
            ' The XxxCompletedEvent field is the hidden delegate VB creates behind a declared
            ' event. When no handler is attached, the reply, including any error it carries, is
            ' discarded without notice.
            If (Not (Me.MoveInCostRetrieveWithDiscount_28DayBilling_ReservationCompletedEvent) Is Nothing) Then
                ' This is a direct cast; an argument of any other type would throw here, inside
                ' the base class's completion dispatch.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed through unchanged. Handlers
                ' should check Error and Cancelled before they use the result, because a failed
                ' call still raises this event.
                RaiseEvent MoveInCostRetrieveWithDiscount_28DayBilling_ReservationCompleted(Me, New MoveInCostRetrieveWithDiscount_28DayBilling_ReservationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The signature matches the 28-day billing variant above; only the operation name and
        ''' SOAPAction differ. Switching a caller between the two changes which server operation
        ''' runs without touching its arguments.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/MoveInCostRetrieveWithDiscount_Reserv"& _ 
            "ation", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function MoveInCostRetrieveWithDiscount_Reservation(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iUnitID As Integer, ByVal dMoveInDate As Date, ByVal InsuranceCoverageID As Integer, ByVal ConcessionPlanID As Integer, ByVal WaitingID As Integer) As System.Data.DataSet
            ' Same nine arguments in the same order as the 28-day variant. Keeping the two arrays
            ' identical means a caller can switch operations without reordering values.
            Dim results() As Object = Me.Invoke("MoveInCostRetrieveWithDiscount_Reservation", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iUnitID, dMoveInDate, InsuranceCoverageID, ConcessionPlanID, WaitingID})
            ' Only the first result element is read, because a wrapped response carries exactly
            ' one return value for this operation.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards to the overload below with Nothing as userState; completion is reported only
        ''' through MoveInCostRetrieveWithDiscount_ReservationCompleted.
        ''' </summary>
        Public Overloads Sub MoveInCostRetrieveWithDiscount_ReservationAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iUnitID As Integer, ByVal dMoveInDate As Date, ByVal InsuranceCoverageID As Integer, ByVal ConcessionPlanID As Integer, ByVal WaitingID As Integer)
            Me.MoveInCostRetrieveWithDiscount_ReservationAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iUnitID, dMoveInDate, InsuranceCoverageID, ConcessionPlanID, WaitingID, Nothing)
        End Sub
        
        ''' <summary>
        ''' The nine leading parameters mirror the blocking function; the trailing userState travels
        ''' to the completed event and never goes to the server.
        ''' </summary>
        Public Overloads Sub MoveInCostRetrieveWithDiscount_ReservationAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iUnitID As Integer, ByVal dMoveInDate As Date, ByVal InsuranceCoverageID As Integer, ByVal ConcessionPlanID As Integer, ByVal WaitingID As Integer, ByVal userState As Object)
            ' Creates the callback once per proxy instance, so repeated asynchronous calls reuse
            ' one delegate instead of allocating a new one each time.
            If (Me.MoveInCostRetrieveWithDiscount_ReservationOperationCompleted Is Nothing) Then
                Me.MoveInCostRetrieveWithDiscount_ReservationOperationCompleted = AddressOf Me.OnMoveInCostRetrieveWithDiscount_ReservationOperationCompleted
            End If
            ' The operation name here must match the one in the blocking call and the method
            ' attribute, or the base class will look up a different method's metadata.
            Me.InvokeAsync("MoveInCostRetrieveWithDiscount_Reservation", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iUnitID, dMoveInDate, InsuranceCoverageID, ConcessionPlanID, WaitingID}, Me.MoveInCostRetrieveWithDiscount_ReservationOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Invoked by the base class when this operation's asynchronous request finishes, whether
        ''' it succeeded, failed or was cancelled.
        ''' </summary>
        Private Sub OnMoveInCostRetrieveWithDiscount_ReservationOperationCompleted(ByVal arg As Object)
            ' The reply is forwarded only when at least one handler is subscribed to
            ' MoveInCostRetrieveWithDiscount_ReservationCompleted.
            If (Not (Me.MoveInCostRetrieveWithDiscount_ReservationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed event arguments wrap the raw results array, so a subscriber reads the
                ' DataSet from them rather than from this proxy.
                RaiseEvent MoveInCostRetrieveWithDiscount_ReservationCompleted(Me, New MoveInCostRetrieveWithDiscount_ReservationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike the two reservation variants, this operation takes eight parameters and has no
        ''' WaitingID, so its request body has one fewer element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/MoveInCostRetrieveWithPushRate", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function MoveInCostRetrieveWithPushRate(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iUnitID As Integer, ByVal dMoveInDate As Date, ByVal InsuranceCoverageID As Integer, ByVal ConcessionPlanID As Integer) As System.Data.DataSet
            ' The array has eight elements in declared order; adding a value here without adding a
            ' matching parameter would shift every later element against the server's expected
            ' order.
            Dim results() As Object = Me.Invoke("MoveInCostRetrieveWithPushRate", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iUnitID, dMoveInDate, InsuranceCoverageID, ConcessionPlanID})
            ' The reply value is cast to DataSet just as in the other operations; a reply with no
            ' value gives Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts the push-rate request with no userState; its result arrives through
        ''' MoveInCostRetrieveWithPushRateCompleted.
        ''' </summary>
        Public Overloads Sub MoveInCostRetrieveWithPushRateAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iUnitID As Integer, ByVal dMoveInDate As Date, ByVal InsuranceCoverageID As Integer, ByVal ConcessionPlanID As Integer)
            Me.MoveInCostRetrieveWithPushRateAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iUnitID, dMoveInDate, InsuranceCoverageID, ConcessionPlanID, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState is the only value that links this request to its completed event when several
        ''' push-rate calls overlap on one proxy.
        ''' </summary>
        Public Overloads Sub MoveInCostRetrieveWithPushRateAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iUnitID As Integer, ByVal dMoveInDate As Date, ByVal InsuranceCoverageID As Integer, ByVal ConcessionPlanID As Integer, ByVal userState As Object)
            ' The callback field is filled on first use only; later calls find it already set and
            ' skip the assignment.
            If (Me.MoveInCostRetrieveWithPushRateOperationCompleted Is Nothing) Then
                Me.MoveInCostRetrieveWithPushRateOperationCompleted = AddressOf Me.OnMoveInCostRetrieveWithPushRateOperationCompleted
            End If
            ' Sends the same eight arguments as the blocking form, and then returns without
            ' waiting for the server.
            Me.InvokeAsync("MoveInCostRetrieveWithPushRate", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iUnitID, dMoveInDate, InsuranceCoverageID, ConcessionPlanID}, Me.MoveInCostRetrieveWithPushRateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the base class's generic completion object into the push-rate completed event.
        ''' </summary>
        Private Sub OnMoveInCostRetrieveWithPushRateOperationCompleted(ByVal arg As Object)
            ' Without a subscriber, the push-rate reply and any error in it are discarded.
            If (Not (Me.MoveInCostRetrieveWithPushRateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed through without inspection;
                ' no error handling happens at this layer.
                RaiseEvent MoveInCostRetrieveWithPushRateCompleted(Me, New MoveInCostRetrieveWithPushRateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes eighteen parameters: credentials and location codes, TenantID, sAccessCode and
        ''' UnitID, the start and end dates, the payment amount, card fields, billing fields and
        ''' bTestMode last. It has no WaitingID, InsuranceCoverageID or ConcessionPlanID, unlike the
        ''' reservation forms below.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/MoveIn", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function MoveIn(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal TenantID As Integer, ByVal sAccessCode As String, ByVal UnitID As Integer, ByVal dStartDate As Date, ByVal dEndDate As Date, ByVal dcPaymentAmount As Decimal, ByVal iCreditCardType As Integer, ByVal sCreditCardNumber As String, ByVal sCreditCardCVV As String, ByVal dExpirationDate As Date, ByVal sBillingName As String, ByVal sBillingAddress As String, ByVal sBillingZipCode As String, ByVal bTestMode As Boolean) As System.Data.DataSet
            ' XmlSerializer writes dcPaymentAmount as an xs:decimal and the Date arguments as
            ' xs:dateTime values. The eighteen values must stay in declared order, with bTestMode
            ' as the eighteenth element.
            Dim results() As Object = Me.Invoke("MoveIn", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, TenantID, sAccessCode, UnitID, dStartDate, dEndDate, dcPaymentAmount, iCreditCardType, sCreditCardNumber, sCreditCardCVV, dExpirationDate, sBillingName, sBillingAddress, sBillingZipCode, bTestMode})
            ' The same single-value cast as the other operations; a fault has already thrown in
            ' Invoke before this line is reached.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards all eighteen arguments plus Nothing as userState to the full asynchronous
        ''' overload.
        ''' </summary>
        Public Overloads Sub MoveInAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal TenantID As Integer, ByVal sAccessCode As String, ByVal UnitID As Integer, ByVal dStartDate As Date, ByVal dEndDate As Date, ByVal dcPaymentAmount As Decimal, ByVal iCreditCardType As Integer, ByVal sCreditCardNumber As String, ByVal sCreditCardCVV As String, ByVal dExpirationDate As Date, ByVal sBillingName As String, ByVal sBillingAddress As String, ByVal sBillingZipCode As String, ByVal bTestMode As Boolean)
            Me.MoveInAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, TenantID, sAccessCode, UnitID, dStartDate, dEndDate, dcPaymentAmount, iCreditCardType, sCreditCardNumber, sCreditCardCVV, dExpirationDate, sBillingName, sBillingAddress, sBillingZipCode, bTestMode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Returns before the server replies; the outcome arrives through MoveInCompleted with
        ''' userState echoed back.
        ''' </summary>
        Public Overloads Sub MoveInAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal TenantID As Integer, ByVal sAccessCode As String, ByVal UnitID As Integer, ByVal dStartDate As Date, ByVal dEndDate As Date, ByVal dcPaymentAmount As Decimal, ByVal iCreditCardType As Integer, ByVal sCreditCardNumber As String, ByVal sCreditCardCVV As String, ByVal dExpirationDate As Date, ByVal sBillingName As String, ByVal sBillingAddress As String, ByVal sBillingZipCode As String, ByVal bTestMode As Boolean, ByVal userState As Object)
            ' Lazily creates the MoveIn completion callback; the field stays set for the lifetime
            ' of the proxy instance.
            If (Me.MoveInOperationCompleted Is Nothing) Then
                Me.MoveInOperationCompleted = AddressOf Me.OnMoveInOperationCompleted
            End If
            ' The array order must match both the blocking MoveIn call and the parameter list,
            ' because the base class serializes by position.
            Me.InvokeAsync("MoveIn", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, TenantID, sAccessCode, UnitID, dStartDate, dEndDate, dcPaymentAmount, iCreditCardType, sCreditCardNumber, sCreditCardCVV, dExpirationDate, sBillingName, sBillingAddress, sBillingZipCode, bTestMode}, Me.MoveInOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Called by the base class when an asynchronous MoveIn request completes.
        ''' </summary>
        Private Sub OnMoveInOperationCompleted(ByVal arg As Object)
            ' A MoveIn reply with no subscribed handler is dropped, including any failure reported
            ' in it.
            If (Not (Me.MoveInCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the raw completion data in MoveInCompletedEventArgs so subscribers receive
                ' the operation's typed arguments.
                RaiseEvent MoveInCompleted(Me, New MoveInCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes twenty parameters: WaitingID comes before TenantID and UnitID, the billing fields
        ''' are followed by InsuranceCoverageID and ConcessionPlanID, and bTestMode is last. There
        ''' is no sAccessCode, so MoveIn arguments cannot be reused here positionally.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/MoveInReservation", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function MoveInReservation(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal WaitingID As Integer, ByVal TenantID As Integer, ByVal UnitID As Integer, ByVal dStartDate As Date, ByVal dEndDate As Date, ByVal dcPaymentAmount As Decimal, ByVal iCreditCardType As Integer, ByVal sCreditCardNumber As String, ByVal sCreditCardCVV As String, ByVal dExpirationDate As Date, ByVal sBillingName As String, ByVal sBillingAddress As String, ByVal sBillingZipCode As String, ByVal InsuranceCoverageID As Integer, ByVal ConcessionPlanID As Integer, ByVal bTestMode As Boolean) As System.Data.DataSet
            ' Twenty values in declared order; WaitingID is the fifth element, where MoveIn puts
            ' TenantID.
            Dim results() As Object = Me.Invoke("MoveInReservation", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, WaitingID, TenantID, UnitID, dStartDate, dEndDate, dcPaymentAmount, iCreditCardType, sCreditCardNumber, sCreditCardCVV, dExpirationDate, sBillingName, sBillingAddress, sBillingZipCode, InsuranceCoverageID, ConcessionPlanID, bTestMode})
            ' The single return value is cast to DataSet in the same way as in every other
            ' operation.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards the twenty arguments with Nothing as userState.
        ''' </summary>
        Public Overloads Sub MoveInReservationAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal WaitingID As Integer, ByVal TenantID As Integer, ByVal UnitID As Integer, ByVal dStartDate As Date, ByVal dEndDate As Date, ByVal dcPaymentAmount As Decimal, ByVal iCreditCardType As Integer, ByVal sCreditCardNumber As String, ByVal sCreditCardCVV As String, ByVal dExpirationDate As Date, ByVal sBillingName As String, ByVal sBillingAddress As String, ByVal sBillingZipCode As String, ByVal InsuranceCoverageID As Integer, ByVal ConcessionPlanID As Integer, ByVal bTestMode As Boolean)
            Me.MoveInReservationAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, WaitingID, TenantID, UnitID, dStartDate, dEndDate, dcPaymentAmount, iCreditCardType, sCreditCardNumber, sCreditCardCVV, dExpirationDate, sBillingName, sBillingAddress, sBillingZipCode, InsuranceCoverageID, ConcessionPlanID, bTestMode, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState follows the twenty server arguments and is only echoed back in
        ''' MoveInReservationCompleted.
        ''' </summary>
        Public Overloads Sub MoveInReservationAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal WaitingID As Integer, ByVal TenantID As Integer, ByVal UnitID As Integer, ByVal dStartDate As Date, ByVal dEndDate As Date, ByVal dcPaymentAmount As Decimal, ByVal iCreditCardType As Integer, ByVal sCreditCardNumber As String, ByVal sCreditCardCVV As String, ByVal dExpirationDate As Date, ByVal sBillingName As String, ByVal sBillingAddress As String, ByVal sBillingZipCode As String, ByVal InsuranceCoverageID As Integer, ByVal ConcessionPlanID As Integer, ByVal bTestMode As Boolean, ByVal userState As Object)
            ' Creates the MoveInReservation callback on first use and reuses it afterward.
            If (Me.MoveInReservationOperationCompleted Is Nothing) Then
                Me.MoveInReservationOperationCompleted = AddressOf Me.OnMoveInReservationOperationCompleted
            End If
            ' Same name and positional order as the blocking MoveInReservation call.
            Me.InvokeAsync("MoveInReservation", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, WaitingID, TenantID, UnitID, dStartDate, dEndDate, dcPaymentAmount, iCreditCardType, sCreditCardNumber, sCreditCardCVV, dExpirationDate, sBillingName, sBillingAddress, sBillingZipCode, InsuranceCoverageID, ConcessionPlanID, bTestMode}, Me.MoveInReservationOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handles the base class's completion notice for MoveInReservation.
        ''' </summary>
        Private Sub OnMoveInReservationOperationCompleted(ByVal arg As Object)
            ' The event is raised only when a handler is attached to MoveInReservationCompleted.
            If (Not (Me.MoveInReservationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the raw Results array, the error, the cancellation flag and the user
                ' state through to subscribers without changing them.
                RaiseEvent MoveInReservationCompleted(Me, New MoveInReservationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Identical to MoveInReservation except for one more Integer, iSource, appended after
        ''' bTestMode, which gives twenty-one parameters.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/MoveInReservation_v2", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function MoveInReservation_v2(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal WaitingID As Integer, ByVal TenantID As Integer, ByVal UnitID As Integer, ByVal dStartDate As Date, ByVal dEndDate As Date, ByVal dcPaymentAmount As Decimal, ByVal iCreditCardType As Integer, ByVal sCreditCardNumber As String, ByVal sCreditCardCVV As String, ByVal dExpirationDate As Date, ByVal sBillingName As String, ByVal sBillingAddress As String, ByVal sBillingZipCode As String, ByVal InsuranceCoverageID As Integer, ByVal ConcessionPlanID As Integer, ByVal bTestMode As Boolean, ByVal iSource As Integer) As System.Data.DataSet
            ' iSource is the twenty-first element, after bTestMode; the first twenty elements line
            ' up with MoveInReservation.
            Dim results() As Object = Me.Invoke("MoveInReservation_v2", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, WaitingID, TenantID, UnitID, dStartDate, dEndDate, dcPaymentAmount, iCreditCardType, sCreditCardNumber, sCreditCardCVV, dExpirationDate, sBillingName, sBillingAddress, sBillingZipCode, InsuranceCoverageID, ConcessionPlanID, bTestMode, iSource})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards the twenty-one arguments with Nothing as userState.
        ''' </summary>
        Public Overloads Sub MoveInReservation_v2Async(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal WaitingID As Integer, ByVal TenantID As Integer, ByVal UnitID As Integer, ByVal dStartDate As Date, ByVal dEndDate As Date, ByVal dcPaymentAmount As Decimal, ByVal iCreditCardType As Integer, ByVal sCreditCardNumber As String, ByVal sCreditCardCVV As String, ByVal dExpirationDate As Date, ByVal sBillingName As String, ByVal sBillingAddress As String, ByVal sBillingZipCode As String, ByVal InsuranceCoverageID As Integer, ByVal ConcessionPlanID As Integer, ByVal bTestMode As Boolean, ByVal iSource As Integer)
            Me.MoveInReservation_v2Async(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, WaitingID, TenantID, UnitID, dStartDate, dEndDate, dcPaymentAmount, iCreditCardType, sCreditCardNumber, sCreditCardCVV, dExpirationDate, sBillingName, sBillingAddress, sBillingZipCode, InsuranceCoverageID, ConcessionPlanID, bTestMode, iSource, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState follows iSource and is echoed back in MoveInReservation_v2Completed rather
        ''' than sent to the server.
        ''' </summary>
        Public Overloads Sub MoveInReservation_v2Async(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal WaitingID As Integer, ByVal TenantID As Integer, ByVal UnitID As Integer, ByVal dStartDate As Date, ByVal dEndDate As Date, ByVal dcPaymentAmount As Decimal, ByVal iCreditCardType As Integer, ByVal sCreditCardNumber As String, ByVal sCreditCardCVV As String, ByVal dExpirationDate As Date, ByVal sBillingName As String, ByVal sBillingAddress As String, ByVal sBillingZipCode As String, ByVal InsuranceCoverageID As Integer, ByVal ConcessionPlanID As Integer, ByVal bTestMode As Boolean, ByVal iSource As Integer, ByVal userState As Object)
            ' Creates the v2 callback once per proxy instance.
            If (Me.MoveInReservation_v2OperationCompleted Is Nothing) Then
                Me.MoveInReservation_v2OperationCompleted = AddressOf Me.OnMoveInReservation_v2OperationCompleted
            End If
            ' The array order must match the v2 blocking call, with iSource last.
            Me.InvokeAsync("MoveInReservation_v2", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, WaitingID, TenantID, UnitID, dStartDate, dEndDate, dcPaymentAmount, iCreditCardType, sCreditCardNumber, sCreditCardCVV, dExpirationDate, sBillingName, sBillingAddress, sBillingZipCode, InsuranceCoverageID, ConcessionPlanID, bTestMode, iSource}, Me.MoveInReservation_v2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the v2 completed event from the base class's completion data.
        ''' </summary>
        Private Sub OnMoveInReservation_v2OperationCompleted(ByVal arg As Object)
            ' If nothing subscribes to MoveInReservation_v2Completed, the reply is discarded.
            If (Not (Me.MoveInReservation_v2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the completion data in the v2 event argument type, which is distinct from
                ' the first MoveInReservation's type.
                RaiseEvent MoveInReservation_v2Completed(Me, New MoveInReservation_v2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes twenty-five parameters. After ConcessionPlanID come iPayMethod, sABARoutingNum,
        ''' sAccountNum, iAccountType and iSource, and bTestMode moves to the end. bTestMode is
        ''' therefore the twenty-fifth argument here but the twentieth in v2, so a positional
        ''' argument list copied from v2 would land values in the wrong parameters.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/MoveInReservation_v3", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function MoveInReservation_v3(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal WaitingID As Integer, ByVal TenantID As Integer, ByVal UnitID As Integer, ByVal dStartDate As Date, ByVal dEndDate As Date, ByVal dcPaymentAmount As Decimal, ByVal iCreditCardType As Integer, ByVal sCreditCardNumber As String, ByVal sCreditCardCVV As String, ByVal dExpirationDate As Date, ByVal sBillingName As String, ByVal sBillingAddress As String, ByVal sBillingZipCode As String, ByVal InsuranceCoverageID As Integer, ByVal ConcessionPlanID As Integer, ByVal iPayMethod As Integer, ByVal sABARoutingNum As String, ByVal sAccountNum As String, ByVal iAccountType As Integer, ByVal iSource As Integer, ByVal bTestMode As Boolean) As System.Data.DataSet
            ' Twenty-five values in declared order: bank-account fields are elements twenty to
            ' twenty-three, iSource is twenty-four and bTestMode is twenty-five.
            Dim results() As Object = Me.Invoke("MoveInReservation_v3", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, WaitingID, TenantID, UnitID, dStartDate, dEndDate, dcPaymentAmount, iCreditCardType, sCreditCardNumber, sCreditCardCVV, dExpirationDate, sBillingName, sBillingAddress, sBillingZipCode, InsuranceCoverageID, ConcessionPlanID, iPayMethod, sABARoutingNum, sAccountNum, iAccountType, iSource, bTestMode})
            ' Returns the reply's single value as a DataSet, in the same way as the earlier
            ' versions.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards the twenty-five arguments with Nothing as userState.
        ''' </summary>
        Public Overloads Sub MoveInReservation_v3Async(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal WaitingID As Integer, ByVal TenantID As Integer, ByVal UnitID As Integer, ByVal dStartDate As Date, ByVal dEndDate As Date, ByVal dcPaymentAmount As Decimal, ByVal iCreditCardType As Integer, ByVal sCreditCardNumber As String, ByVal sCreditCardCVV As String, ByVal dExpirationDate As Date, ByVal sBillingName As String, ByVal sBillingAddress As String, ByVal sBillingZipCode As String, ByVal InsuranceCoverageID As Integer, ByVal ConcessionPlanID As Integer, ByVal iPayMethod As Integer, ByVal sABARoutingNum As String, ByVal sAccountNum As String, ByVal iAccountType As Integer, ByVal iSource As Integer, ByVal bTestMode As Boolean)
            Me.MoveInReservation_v3Async(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, WaitingID, TenantID, UnitID, dStartDate, dEndDate, dcPaymentAmount, iCreditCardType, sCreditCardNumber, sCreditCardCVV, dExpirationDate, sBillingName, sBillingAddress, sBillingZipCode, InsuranceCoverageID, ConcessionPlanID, iPayMethod, sABARoutingNum, sAccountNum, iAccountType, iSource, bTestMode, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState is the twenty-sixth parameter and is echoed back only in
        ''' MoveInReservation_v3Completed.
        ''' </summary>
        Public Overloads Sub MoveInReservation_v3Async(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal WaitingID As Integer, ByVal TenantID As Integer, ByVal UnitID As Integer, ByVal dStartDate As Date, ByVal dEndDate As Date, ByVal dcPaymentAmount As Decimal, ByVal iCreditCardType As Integer, ByVal sCreditCardNumber As String, ByVal sCreditCardCVV As String, ByVal dExpirationDate As Date, ByVal sBillingName As String, ByVal sBillingAddress As String, ByVal sBillingZipCode As String, ByVal InsuranceCoverageID As Integer, ByVal ConcessionPlanID As Integer, ByVal iPayMethod As Integer, ByVal sABARoutingNum As String, ByVal sAccountNum As String, ByVal iAccountType As Integer, ByVal iSource As Integer, ByVal bTestMode As Boolean, ByVal userState As Object)
            ' Creates the v3 callback on first use.
            If (Me.MoveInReservation_v3OperationCompleted Is Nothing) Then
                Me.MoveInReservation_v3OperationCompleted = AddressOf Me.OnMoveInReservation_v3OperationCompleted
            End If
            ' Keeps the same order as the v3 blocking call, with bTestMode last, not iSource.
            Me.InvokeAsync("MoveInReservation_v3", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, WaitingID, TenantID, UnitID, dStartDate, dEndDate, dcPaymentAmount, iCreditCardType, sCreditCardNumber, sCreditCardCVV, dExpirationDate, sBillingName, sBillingAddress, sBillingZipCode, InsuranceCoverageID, ConcessionPlanID, iPayMethod, sABARoutingNum, sAccountNum, iAccountType, iSource, bTestMode}, Me.MoveInReservation_v3OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Translates v3 completion data into the v3 typed event.
        ''' </summary>
        Private Sub OnMoveInReservation_v3OperationCompleted(ByVal arg As Object)
            ' Without a MoveInReservation_v3Completed subscriber, the reply is dropped.
            If (Not (Me.MoveInReservation_v3CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState pass through unchanged in
                ' MoveInReservation_v3CompletedEventArgs.
                RaiseEvent MoveInReservation_v3Completed(Me, New MoveInReservation_v3CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Uses the same twenty parameters in the same order as MoveInReservation, so the two
        ''' differ only in which server operation the SOAPAction selects.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/MoveInReservation_28DayBilling", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function MoveInReservation_28DayBilling(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal WaitingID As Integer, ByVal TenantID As Integer, ByVal UnitID As Integer, ByVal dStartDate As Date, ByVal dEndDate As Date, ByVal dcPaymentAmount As Decimal, ByVal iCreditCardType As Integer, ByVal sCreditCardNumber As String, ByVal sCreditCardCVV As String, ByVal dExpirationDate As Date, ByVal sBillingName As String, ByVal sBillingAddress As String, ByVal sBillingZipCode As String, ByVal InsuranceCoverageID As Integer, ByVal ConcessionPlanID As Integer, ByVal bTestMode As Boolean) As System.Data.DataSet
            ' The array matches MoveInReservation element for element; only the operation name
            ' string differs.
            Dim results() As Object = Me.Invoke("MoveInReservation_28DayBilling", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, WaitingID, TenantID, UnitID, dStartDate, dEndDate, dcPaymentAmount, iCreditCardType, sCreditCardNumber, sCreditCardCVV, dExpirationDate, sBillingName, sBillingAddress, sBillingZipCode, InsuranceCoverageID, ConcessionPlanID, bTestMode})
            ' The one return value is cast to DataSet, as in the other operations.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards the twenty arguments with Nothing as userState to the overload below.
        ''' </summary>
        Public Overloads Sub MoveInReservation_28DayBillingAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal WaitingID As Integer, ByVal TenantID As Integer, ByVal UnitID As Integer, ByVal dStartDate As Date, ByVal dEndDate As Date, ByVal dcPaymentAmount As Decimal, ByVal iCreditCardType As Integer, ByVal sCreditCardNumber As String, ByVal sCreditCardCVV As String, ByVal dExpirationDate As Date, ByVal sBillingName As String, ByVal sBillingAddress As String, ByVal sBillingZipCode As String, ByVal InsuranceCoverageID As Integer, ByVal ConcessionPlanID As Integer, ByVal bTestMode As Boolean)
            Me.MoveInReservation_28DayBillingAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, WaitingID, TenantID, UnitID, dStartDate, dEndDate, dcPaymentAmount, iCreditCardType, sCreditCardNumber, sCreditCardCVV, dExpirationDate, sBillingName, sBillingAddress, sBillingZipCode, InsuranceCoverageID, ConcessionPlanID, bTestMode, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState trails the twenty server arguments and is returned unchanged with the
        ''' completion notice.
        ''' </summary>
        Public Overloads Sub MoveInReservation_28DayBillingAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal WaitingID As Integer, ByVal TenantID As Integer, ByVal UnitID As Integer, ByVal dStartDate As Date, ByVal dEndDate As Date, ByVal dcPaymentAmount As Decimal, ByVal iCreditCardType As Integer, ByVal sCreditCardNumber As String, ByVal sCreditCardCVV As String, ByVal dExpirationDate As Date, ByVal sBillingName As String, ByVal sBillingAddress As String, ByVal sBillingZipCode As String, ByVal InsuranceCoverageID As Integer, ByVal ConcessionPlanID As Integer, ByVal bTestMode As Boolean, ByVal userState As Object)
            ' The 28-day billing callback is created on the first asynchronous call and reused
            ' afterward.
            If (Me.MoveInReservation_28DayBillingOperationCompleted Is Nothing) Then
                Me.MoveInReservation_28DayBillingOperationCompleted = AddressOf Me.OnMoveInReservation_28DayBillingOperationCompleted
            End If
            ' The name and positional order match the blocking MoveInReservation_28DayBilling
            ' call, which the base class needs in order to serialize the request correctly.
            Me.InvokeAsync("MoveInReservation_28DayBilling", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, WaitingID, TenantID, UnitID, dStartDate, dEndDate, dcPaymentAmount, iCreditCardType, sCreditCardNumber, sCreditCardCVV, dExpirationDate, sBillingName, sBillingAddress, sBillingZipCode, InsuranceCoverageID, ConcessionPlanID, bTestMode}, Me.MoveInReservation_28DayBillingOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
