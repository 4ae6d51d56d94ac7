' Client-side proxy calls for a SOAP web service covering move-ins with a discount (a plain form,
' a 28-day-billing form and three later forms with added parameters), move-outs and tenant detail
' updates, each returning a DataSet. Each operation follows one pattern: a blocking function sends
' its arguments through Invoke and casts the first result to a DataSet. A pair of Async overloads
' sends the same argument array through InvokeAsync. A private completion handler turns the
' framework's completion data into a typed Completed event. The async path relies on a
' per-operation callback field that is filled on first use and then reused for every later call.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace net.syderio.api
    
    Partial Public Class CallCenterWs
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Completion callback for the asynchronous 28-day-billing reservation move-in. InvokeAsync
        ''' calls it through the operation's callback delegate once the reply arrives, fails or is
        ''' cancelled.
        ''' </summary>
        Private Sub OnMoveInReservation_28DayBillingOperationCompleted(ByVal arg As Object)
            ' The hidden backing field of the event is Nothing when no handler is attached. In
            ' that case the completion is dropped without a trace, including any error, so callers
            ' must subscribe before starting the call to learn the outcome.
            If (Not (Me.MoveInReservation_28DayBillingCompletedEvent) Is Nothing) Then
                ' InvokeAsync always hands this callback an InvokeCompletedEventArgs boxed as
                ' Object, so the cast only recovers the type the framework already supplied.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied as they stand into the typed
                ' args. The caller's userState is what lets a handler tell several outstanding
                ' calls apart.
                RaiseEvent MoveInReservation_28DayBillingCompleted(Me, New MoveInReservation_28DayBillingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/MoveInWithDiscount", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function MoveInWithDiscount(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal TenantID As Integer, ByVal sAccessCode As String, ByVal UnitID As Integer, ByVal dStartDate As Date, ByVal dEndDate As Date, ByVal dcPaymentAmount As Decimal, ByVal iCreditCardType As Integer, ByVal sCreditCardNumber As String, ByVal sCreditCardCVV As String, ByVal dExpirationDate As Date, ByVal sBillingName As String, ByVal sBillingAddress As String, ByVal sBillingZipCode As String, ByVal InsuranceCoverageID As Integer, ByVal ConcessionPlanID As Integer, ByVal bTestMode As Boolean) As System.Data.DataSet
            ' Invoke finds the operation's SOAP metadata by the .NET method name given here, so
            ' the string must equal this function's name exactly. The array must list the
            ' arguments in the declared parameter order, twenty in all with bTestMode last,
            ' because the wrapped literal request is built from them by position. A SOAP fault or
            ' transport error surfaces here as an exception rather than as a return value.
            Dim results() As Object = Me.Invoke("MoveInWithDiscount", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, TenantID, sAccessCode, UnitID, dStartDate, dEndDate, dcPaymentAmount, iCreditCardType, sCreditCardNumber, sCreditCardCVV, dExpirationDate, sBillingName, sBillingAddress, sBillingZipCode, InsuranceCoverageID, ConcessionPlanID, bTestMode})
            ' With a wrapped response, the single return element comes back as element 0. An empty
            ' return element yields Nothing rather than an empty DataSet, and any other type
            ' raises InvalidCastException.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub MoveInWithDiscountAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal TenantID As Integer, ByVal sAccessCode As String, ByVal UnitID As Integer, ByVal dStartDate As Date, ByVal dEndDate As Date, ByVal dcPaymentAmount As Decimal, ByVal iCreditCardType As Integer, ByVal sCreditCardNumber As String, ByVal sCreditCardCVV As String, ByVal dExpirationDate As Date, ByVal sBillingName As String, ByVal sBillingAddress As String, ByVal sBillingZipCode As String, ByVal InsuranceCoverageID As Integer, ByVal ConcessionPlanID As Integer, ByVal bTestMode As Boolean)
            ' Convenience overload that passes Nothing as the userState. Because of that, two of
            ' these calls left outstanding on one proxy instance collide, since InvokeAsync needs
            ' a distinct state object for each pending call.
            Me.MoveInWithDiscountAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, TenantID, sAccessCode, UnitID, dStartDate, dEndDate, dcPaymentAmount, iCreditCardType, sCreditCardNumber, sCreditCardCVV, dExpirationDate, sBillingName, sBillingAddress, sBillingZipCode, InsuranceCoverageID, ConcessionPlanID, bTestMode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub MoveInWithDiscountAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal TenantID As Integer, ByVal sAccessCode As String, ByVal UnitID As Integer, ByVal dStartDate As Date, ByVal dEndDate As Date, ByVal dcPaymentAmount As Decimal, ByVal iCreditCardType As Integer, ByVal sCreditCardNumber As String, ByVal sCreditCardCVV As String, ByVal dExpirationDate As Date, ByVal sBillingName As String, ByVal sBillingAddress As String, ByVal sBillingZipCode As String, ByVal InsuranceCoverageID As Integer, ByVal ConcessionPlanID As Integer, ByVal bTestMode As Boolean, ByVal userState As Object)
            ' The callback delegate is built once and kept in the field, so every later async call
            ' of this operation reuses the same SendOrPostCallback instead of allocating a new
            ' one.
            If (Me.MoveInWithDiscountOperationCompleted Is Nothing) Then
                ' The field must point at the private handler below, or the typed Completed event
                ' would never be raised for this operation.
                Me.MoveInWithDiscountOperationCompleted = AddressOf Me.OnMoveInWithDiscountOperationCompleted
            End If
            ' Uses the same operation name and argument order as the blocking MoveInWithDiscount,
            ' so both paths share one set of SOAP metadata. The call returns at once. The
            ' completion callback is later posted through the synchronization context captured
            ' when this call is made, such as the UI thread in a forms application. Reusing a
            ' userState that is still pending throws instead of starting a second request.
            Me.InvokeAsync("MoveInWithDiscount", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, TenantID, sAccessCode, UnitID, dStartDate, dEndDate, dcPaymentAmount, iCreditCardType, sCreditCardNumber, sCreditCardCVV, dExpirationDate, sBillingName, sBillingAddress, sBillingZipCode, InsuranceCoverageID, ConcessionPlanID, bTestMode}, Me.MoveInWithDiscountOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for MoveInWithDiscountAsync. It is reached only through the delegate
        ''' stored in the operation's callback field.
        ''' </summary>
        Private Sub OnMoveInWithDiscountOperationCompleted(ByVal arg As Object)
            ' Skipping the raise when nobody subscribed also means an error from the service goes
            ' unseen on this path.
            If (Not (Me.MoveInWithDiscountCompletedEvent) Is Nothing) Then
                ' The boxed argument is the framework's InvokeCompletedEventArgs for this request.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The raw Results array is passed on unopened. The typed event args class decides
                ' how the DataSet is read from it and how Error and Cancelled affect that.
                RaiseEvent MoveInWithDiscountCompleted(Me, New MoveInWithDiscountCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/MoveInWithDiscount_28DayBilling", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function MoveInWithDiscount_28DayBilling(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal TenantID As Integer, ByVal sAccessCode As String, ByVal UnitID As Integer, ByVal dStartDate As Date, ByVal dEndDate As Date, ByVal dcPaymentAmount As Decimal, ByVal iCreditCardType As Integer, ByVal sCreditCardNumber As String, ByVal sCreditCardCVV As String, ByVal dExpirationDate As Date, ByVal sBillingName As String, ByVal sBillingAddress As String, ByVal sBillingZipCode As String, ByVal InsuranceCoverageID As Integer, ByVal ConcessionPlanID As Integer, ByVal bTestMode As Boolean) As System.Data.DataSet
            ' Same twenty-element layout as MoveInWithDiscount, ending in bTestMode, but bound by
            ' name to the 28-day-billing operation. Copying the array from the plain form without
            ' changing the name string would silently call the other operation.
            Dim results() As Object = Me.Invoke("MoveInWithDiscount_28DayBilling", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, TenantID, sAccessCode, UnitID, dStartDate, dEndDate, dcPaymentAmount, iCreditCardType, sCreditCardNumber, sCreditCardCVV, dExpirationDate, sBillingName, sBillingAddress, sBillingZipCode, InsuranceCoverageID, ConcessionPlanID, bTestMode})
            ' Element 0 is the wrapped return value. It is Nothing when the reply carries no
            ' DataSet, and a non-DataSet value fails the cast.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub MoveInWithDiscount_28DayBillingAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal TenantID As Integer, ByVal sAccessCode As String, ByVal UnitID As Integer, ByVal dStartDate As Date, ByVal dEndDate As Date, ByVal dcPaymentAmount As Decimal, ByVal iCreditCardType As Integer, ByVal sCreditCardNumber As String, ByVal sCreditCardCVV As String, ByVal dExpirationDate As Date, ByVal sBillingName As String, ByVal sBillingAddress As String, ByVal sBillingZipCode As String, ByVal InsuranceCoverageID As Integer, ByVal ConcessionPlanID As Integer, ByVal bTestMode As Boolean)
            ' Forwards with a Nothing userState, so only one such call may be pending at a time on
            ' this proxy unless the other overload is given distinct state objects.
            Me.MoveInWithDiscount_28DayBillingAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, TenantID, sAccessCode, UnitID, dStartDate, dEndDate, dcPaymentAmount, iCreditCardType, sCreditCardNumber, sCreditCardCVV, dExpirationDate, sBillingName, sBillingAddress, sBillingZipCode, InsuranceCoverageID, ConcessionPlanID, bTestMode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub MoveInWithDiscount_28DayBillingAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal TenantID As Integer, ByVal sAccessCode As String, ByVal UnitID As Integer, ByVal dStartDate As Date, ByVal dEndDate As Date, ByVal dcPaymentAmount As Decimal, ByVal iCreditCardType As Integer, ByVal sCreditCardNumber As String, ByVal sCreditCardCVV As String, ByVal dExpirationDate As Date, ByVal sBillingName As String, ByVal sBillingAddress As String, ByVal sBillingZipCode As String, ByVal InsuranceCoverageID As Integer, ByVal ConcessionPlanID As Integer, ByVal bTestMode As Boolean, ByVal userState As Object)
            ' Lazy one-time setup of the shared callback delegate for this operation. Later calls
            ' find it set and skip straight to InvokeAsync.
            If (Me.MoveInWithDiscount_28DayBillingOperationCompleted Is Nothing) Then
                ' The delegate is bound to this proxy instance, so completions are always
                ' delivered back to the object that started the call.
                Me.MoveInWithDiscount_28DayBillingOperationCompleted = AddressOf Me.OnMoveInWithDiscount_28DayBillingOperationCompleted
            End If
            ' Argument order mirrors the blocking 28-day-billing function exactly. Any change to
            ' one array has to be made to the other, or the two paths would send different
            ' requests for the same parameters.
            Me.InvokeAsync("MoveInWithDiscount_28DayBilling", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, TenantID, sAccessCode, UnitID, dStartDate, dEndDate, dcPaymentAmount, iCreditCardType, sCreditCardNumber, sCreditCardCVV, dExpirationDate, sBillingName, sBillingAddress, sBillingZipCode, InsuranceCoverageID, ConcessionPlanID, bTestMode}, Me.MoveInWithDiscount_28DayBillingOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the 28-day-billing move-in with discount. It runs on the context
        ''' captured when the async call began.
        ''' </summary>
        Private Sub OnMoveInWithDiscount_28DayBillingOperationCompleted(ByVal arg As Object)
            ' Without subscribers the result and any exception are dropped. That is why the event
            ' has to be hooked before MoveInWithDiscount_28DayBillingAsync is called.
            If (Not (Me.MoveInWithDiscount_28DayBillingCompletedEvent) Is Nothing) Then
                ' Recovers the framework's completion data from the untyped callback argument.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the raw outcome in the operation-specific args type, keeping the userState
                ' so concurrent callers can match replies to requests.
                RaiseEvent MoveInWithDiscount_28DayBillingCompleted(Me, New MoveInWithDiscount_28DayBillingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/MoveInWithDiscount_v2", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function MoveInWithDiscount_v2(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal TenantID As Integer, ByVal sAccessCode As String, ByVal UnitID As Integer, ByVal dStartDate As Date, ByVal dEndDate As Date, ByVal dcPaymentAmount As Decimal, ByVal iCreditCardType As Integer, ByVal sCreditCardNumber As String, ByVal sCreditCardCVV As String, ByVal dExpirationDate As Date, ByVal sBillingName As String, ByVal sBillingAddress As String, ByVal sBillingZipCode As String, ByVal InsuranceCoverageID As Integer, ByVal ConcessionPlanID As Integer, ByVal iSource As Integer, ByVal sSource As String, ByVal bUsePushRate As Boolean, ByVal bTestMode As Boolean) As System.Data.DataSet
            ' The v2 form inserts iSource, sSource and bUsePushRate between ConcessionPlanID and
            ' bTestMode, so the array has twenty-three elements. For example, bTestMode moves from
            ' index 19 in the plain form to index 22 here. Order must match the declared
            ' parameters because the request elements are built by position.
            Dim results() As Object = Me.Invoke("MoveInWithDiscount_v2", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, TenantID, sAccessCode, UnitID, dStartDate, dEndDate, dcPaymentAmount, iCreditCardType, sCreditCardNumber, sCreditCardCVV, dExpirationDate, sBillingName, sBillingAddress, sBillingZipCode, InsuranceCoverageID, ConcessionPlanID, iSource, sSource, bUsePushRate, bTestMode})
            ' The first element of the wrapped reply is cast to DataSet. Nothing passes through
            ' unchanged, and a mismatched type throws.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub MoveInWithDiscount_v2Async(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal TenantID As Integer, ByVal sAccessCode As String, ByVal UnitID As Integer, ByVal dStartDate As Date, ByVal dEndDate As Date, ByVal dcPaymentAmount As Decimal, ByVal iCreditCardType As Integer, ByVal sCreditCardNumber As String, ByVal sCreditCardCVV As String, ByVal dExpirationDate As Date, ByVal sBillingName As String, ByVal sBillingAddress As String, ByVal sBillingZipCode As String, ByVal InsuranceCoverageID As Integer, ByVal ConcessionPlanID As Integer, ByVal iSource As Integer, ByVal sSource As String, ByVal bUsePushRate As Boolean, ByVal bTestMode As Boolean)
            ' Overload without state. It forwards all twenty-three arguments in the same order and
            ' supplies Nothing as the userState.
            Me.MoveInWithDiscount_v2Async(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, TenantID, sAccessCode, UnitID, dStartDate, dEndDate, dcPaymentAmount, iCreditCardType, sCreditCardNumber, sCreditCardCVV, dExpirationDate, sBillingName, sBillingAddress, sBillingZipCode, InsuranceCoverageID, ConcessionPlanID, iSource, sSource, bUsePushRate, bTestMode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub MoveInWithDiscount_v2Async(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal TenantID As Integer, ByVal sAccessCode As String, ByVal UnitID As Integer, ByVal dStartDate As Date, ByVal dEndDate As Date, ByVal dcPaymentAmount As Decimal, ByVal iCreditCardType As Integer, ByVal sCreditCardNumber As String, ByVal sCreditCardCVV As String, ByVal dExpirationDate As Date, ByVal sBillingName As String, ByVal sBillingAddress As String, ByVal sBillingZipCode As String, ByVal InsuranceCoverageID As Integer, ByVal ConcessionPlanID As Integer, ByVal iSource As Integer, ByVal sSource As String, ByVal bUsePushRate As Boolean, ByVal bTestMode As Boolean, ByVal userState As Object)
            ' Creates the v2 callback delegate only on the first async call. After that, the
            ' stored instance is handed to every InvokeAsync for this operation.
            If (Me.MoveInWithDiscount_v2OperationCompleted Is Nothing) Then
                ' Binding to OnMoveInWithDiscount_v2OperationCompleted is what links the
                ' framework's completion to the public v2 Completed event.
                Me.MoveInWithDiscount_v2OperationCompleted = AddressOf Me.OnMoveInWithDiscount_v2OperationCompleted
            End If
            ' Same operation name and argument layout as the blocking v2 function. Any exception
            ' from the service is not thrown here; it arrives later in the completion args' Error.
            Me.InvokeAsync("MoveInWithDiscount_v2", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, TenantID, sAccessCode, UnitID, dStartDate, dEndDate, dcPaymentAmount, iCreditCardType, sCreditCardNumber, sCreditCardCVV, dExpirationDate, sBillingName, sBillingAddress, sBillingZipCode, InsuranceCoverageID, ConcessionPlanID, iSource, sSource, bUsePushRate, bTestMode}, Me.MoveInWithDiscount_v2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the v2 async move-in, invoked by the framework through the stored
        ''' delegate.
        ''' </summary>
        Private Sub OnMoveInWithDiscount_v2OperationCompleted(ByVal arg As Object)
            ' The raise is skipped when the event has no handlers, so a v2 failure is only
            ' observable to subscribers.
            If (Not (Me.MoveInWithDiscount_v2CompletedEvent) Is Nothing) Then
                ' The framework's completion data, boxed as Object by the SendOrPostCallback
                ' signature.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the raw Results array, Error, Cancelled flag and caller state unchanged
                ' into the v2-specific args.
                RaiseEvent MoveInWithDiscount_v2Completed(Me, New MoveInWithDiscount_v2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/MoveInWithDiscount_v3", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function MoveInWithDiscount_v3(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal TenantID As Integer, ByVal sAccessCode As String, ByVal UnitID As Integer, ByVal dStartDate As Date, ByVal dEndDate As Date, ByVal dcPaymentAmount As Decimal, ByVal iCreditCardType As Integer, ByVal sCreditCardNumber As String, ByVal sCreditCardCVV As String, ByVal dExpirationDate As Date, ByVal sBillingName As String, ByVal sBillingAddress As String, ByVal sBillingZipCode As String, ByVal InsuranceCoverageID As Integer, ByVal ConcessionPlanID As Integer, ByVal iSource As Integer, ByVal sSource As String, ByVal bUsePushRate As Boolean, ByVal iPayMethod As Integer, ByVal sABARoutingNum As String, ByVal sAccountNum As String, ByVal iAccountType As Integer, ByVal bTestMode As Boolean) As System.Data.DataSet
            ' The v3 form adds iPayMethod, sABARoutingNum, sAccountNum and iAccountType after
            ' bUsePushRate, giving twenty-seven elements with bTestMode last at index 26. The
            ' three card fields and the four account fields are all sent on every call, whatever
            ' value iPayMethod holds.
            Dim results() As Object = Me.Invoke("MoveInWithDiscount_v3", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, TenantID, sAccessCode, UnitID, dStartDate, dEndDate, dcPaymentAmount, iCreditCardType, sCreditCardNumber, sCreditCardCVV, dExpirationDate, sBillingName, sBillingAddress, sBillingZipCode, InsuranceCoverageID, ConcessionPlanID, iSource, sSource, bUsePushRate, iPayMethod, sABARoutingNum, sAccountNum, iAccountType, bTestMode})
            ' Element 0 of the wrapped response is the DataSet. An empty reply gives Nothing and
            ' any other type raises InvalidCastException.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub MoveInWithDiscount_v3Async(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal TenantID As Integer, ByVal sAccessCode As String, ByVal UnitID As Integer, ByVal dStartDate As Date, ByVal dEndDate As Date, ByVal dcPaymentAmount As Decimal, ByVal iCreditCardType As Integer, ByVal sCreditCardNumber As String, ByVal sCreditCardCVV As String, ByVal dExpirationDate As Date, ByVal sBillingName As String, ByVal sBillingAddress As String, ByVal sBillingZipCode As String, ByVal InsuranceCoverageID As Integer, ByVal ConcessionPlanID As Integer, ByVal iSource As Integer, ByVal sSource As String, ByVal bUsePushRate As Boolean, ByVal iPayMethod As Integer, ByVal sABARoutingNum As String, ByVal sAccountNum As String, ByVal iAccountType As Integer, ByVal bTestMode As Boolean)
            ' Forwards all twenty-seven arguments with a Nothing userState. As a result,
            ' overlapping calls on one proxy need the state-taking overload with distinct objects.
            Me.MoveInWithDiscount_v3Async(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, TenantID, sAccessCode, UnitID, dStartDate, dEndDate, dcPaymentAmount, iCreditCardType, sCreditCardNumber, sCreditCardCVV, dExpirationDate, sBillingName, sBillingAddress, sBillingZipCode, InsuranceCoverageID, ConcessionPlanID, iSource, sSource, bUsePushRate, iPayMethod, sABARoutingNum, sAccountNum, iAccountType, bTestMode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub MoveInWithDiscount_v3Async(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal TenantID As Integer, ByVal sAccessCode As String, ByVal UnitID As Integer, ByVal dStartDate As Date, ByVal dEndDate As Date, ByVal dcPaymentAmount As Decimal, ByVal iCreditCardType As Integer, ByVal sCreditCardNumber As String, ByVal sCreditCardCVV As String, ByVal dExpirationDate As Date, ByVal sBillingName As String, ByVal sBillingAddress As String, ByVal sBillingZipCode As String, ByVal InsuranceCoverageID As Integer, ByVal ConcessionPlanID As Integer, ByVal iSource As Integer, ByVal sSource As String, ByVal bUsePushRate As Boolean, ByVal iPayMethod As Integer, ByVal sABARoutingNum As String, ByVal sAccountNum As String, ByVal iAccountType As Integer, ByVal bTestMode As Boolean, ByVal userState As Object)
            ' One-time creation of the v3 callback delegate, kept in its own field so it does not
            ' clash with the other operations' callbacks.
            If (Me.MoveInWithDiscount_v3OperationCompleted Is Nothing) Then
                ' Points the delegate at the v3 handler that raises
                ' MoveInWithDiscount_v3Completed.
                Me.MoveInWithDiscount_v3OperationCompleted = AddressOf Me.OnMoveInWithDiscount_v3OperationCompleted
            End If
            ' Sends exactly the array of the blocking v3 call, so both paths stay interchangeable.
            ' A pending call with the same userState causes this to throw before any request is
            ' sent.
            Me.InvokeAsync("MoveInWithDiscount_v3", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, TenantID, sAccessCode, UnitID, dStartDate, dEndDate, dcPaymentAmount, iCreditCardType, sCreditCardNumber, sCreditCardCVV, dExpirationDate, sBillingName, sBillingAddress, sBillingZipCode, InsuranceCoverageID, ConcessionPlanID, iSource, sSource, bUsePushRate, iPayMethod, sABARoutingNum, sAccountNum, iAccountType, bTestMode}, Me.MoveInWithDiscount_v3OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for MoveInWithDiscount_v3Async, delivered on the synchronization
        ''' context of the starting call.
        ''' </summary>
        Private Sub OnMoveInWithDiscount_v3OperationCompleted(ByVal arg As Object)
            ' No subscribers means no event, and the outcome, including any error, is lost.
            If (Not (Me.MoveInWithDiscount_v3CompletedEvent) Is Nothing) Then
                ' Unboxes the completion data the framework passed as the callback's Object
                ' argument.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the v3 event with the untouched Results array and the caller's userState.
                RaiseEvent MoveInWithDiscount_v3Completed(Me, New MoveInWithDiscount_v3CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/MoveInWithDiscount_v4", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function MoveInWithDiscount_v4(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal TenantID As Integer, ByVal sAccessCode As String, ByVal UnitID As Integer, ByVal dStartDate As Date, ByVal dEndDate As Date, ByVal dcPaymentAmount As Decimal, ByVal iCreditCardType As Integer, ByVal sCreditCardNumber As String, ByVal sCreditCardCVV As String, ByVal sCCTrack2 As String, ByVal dExpirationDate As Date, ByVal sBillingName As String, ByVal sBillingAddress As String, ByVal sBillingZipCode As String, ByVal InsuranceCoverageID As Integer, ByVal ConcessionPlanID As Integer, ByVal iSource As Integer, ByVal sSource As String, ByVal bUsePushRate As Boolean, ByVal iPayMethod As Integer, ByVal sABARoutingNum As String, ByVal sAccountNum As String, ByVal iAccountType As Integer, ByVal iKeypadZoneID As Integer, ByVal iTimeZoneID As Integer, ByVal iBillingFrequency As Integer, ByVal WaitingID As Integer, ByVal bTestMode As Boolean) As System.Data.DataSet
            ' The v4 form adds sCCTrack2 right after sCreditCardCVV, which shifts every later
            ' element by one. For example, dExpirationDate sits at index 13 in v3 but at index 14
            ' here. It also appends iKeypadZoneID, iTimeZoneID, iBillingFrequency and WaitingID
            ' before bTestMode, for thirty-two elements. Reusing an older array layout would put
            ' values in the wrong request elements.
            Dim results() As Object = Me.Invoke("MoveInWithDiscount_v4", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, TenantID, sAccessCode, UnitID, dStartDate, dEndDate, dcPaymentAmount, iCreditCardType, sCreditCardNumber, sCreditCardCVV, sCCTrack2, dExpirationDate, sBillingName, sBillingAddress, sBillingZipCode, InsuranceCoverageID, ConcessionPlanID, iSource, sSource, bUsePushRate, iPayMethod, sABARoutingNum, sAccountNum, iAccountType, iKeypadZoneID, iTimeZoneID, iBillingFrequency, WaitingID, bTestMode})
            ' Same cast of the first result element to a DataSet as the earlier forms.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub MoveInWithDiscount_v4Async(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal TenantID As Integer, ByVal sAccessCode As String, ByVal UnitID As Integer, ByVal dStartDate As Date, ByVal dEndDate As Date, ByVal dcPaymentAmount As Decimal, ByVal iCreditCardType As Integer, ByVal sCreditCardNumber As String, ByVal sCreditCardCVV As String, ByVal sCCTrack2 As String, ByVal dExpirationDate As Date, ByVal sBillingName As String, ByVal sBillingAddress As String, ByVal sBillingZipCode As String, ByVal InsuranceCoverageID As Integer, ByVal ConcessionPlanID As Integer, ByVal iSource As Integer, ByVal sSource As String, ByVal bUsePushRate As Boolean, ByVal iPayMethod As Integer, ByVal sABARoutingNum As String, ByVal sAccountNum As String, ByVal iAccountType As Integer, ByVal iKeypadZoneID As Integer, ByVal iTimeZoneID As Integer, ByVal iBillingFrequency As Integer, ByVal WaitingID As Integer, ByVal bTestMode As Boolean)
            ' Forwards the thirty-two v4 arguments in declared order and adds a Nothing userState.
            Me.MoveInWithDiscount_v4Async(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, TenantID, sAccessCode, UnitID, dStartDate, dEndDate, dcPaymentAmount, iCreditCardType, sCreditCardNumber, sCreditCardCVV, sCCTrack2, dExpirationDate, sBillingName, sBillingAddress, sBillingZipCode, InsuranceCoverageID, ConcessionPlanID, iSource, sSource, bUsePushRate, iPayMethod, sABARoutingNum, sAccountNum, iAccountType, iKeypadZoneID, iTimeZoneID, iBillingFrequency, WaitingID, bTestMode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub MoveInWithDiscount_v4Async(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal TenantID As Integer, ByVal sAccessCode As String, ByVal UnitID As Integer, ByVal dStartDate As Date, ByVal dEndDate As Date, ByVal dcPaymentAmount As Decimal, ByVal iCreditCardType As Integer, ByVal sCreditCardNumber As String, ByVal sCreditCardCVV As String, ByVal sCCTrack2 As String, ByVal dExpirationDate As Date, ByVal sBillingName As String, ByVal sBillingAddress As String, ByVal sBillingZipCode As String, ByVal InsuranceCoverageID As Integer, ByVal ConcessionPlanID As Integer, ByVal iSource As Integer, ByVal sSource As String, ByVal bUsePushRate As Boolean, ByVal iPayMethod As Integer, ByVal sABARoutingNum As String, ByVal sAccountNum As String, ByVal iAccountType As Integer, ByVal iKeypadZoneID As Integer, ByVal iTimeZoneID As Integer, ByVal iBillingFrequency As Integer, ByVal WaitingID As Integer, ByVal bTestMode As Boolean, ByVal userState As Object)
            ' The v4 callback delegate is created lazily on the first async call and reused
            ' afterwards.
            If (Me.MoveInWithDiscount_v4OperationCompleted Is Nothing) Then
                ' Binds completion of v4 requests to the handler that raises
                ' MoveInWithDiscount_v4Completed.
                Me.MoveInWithDiscount_v4OperationCompleted = AddressOf Me.OnMoveInWithDiscount_v4OperationCompleted
            End If
            ' Must keep the same thirty-two-element order as the blocking v4 call, including
            ' sCCTrack2 at index 13. Errors are reported later through the completion args, not
            ' thrown here.
            Me.InvokeAsync("MoveInWithDiscount_v4", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, TenantID, sAccessCode, UnitID, dStartDate, dEndDate, dcPaymentAmount, iCreditCardType, sCreditCardNumber, sCreditCardCVV, sCCTrack2, dExpirationDate, sBillingName, sBillingAddress, sBillingZipCode, InsuranceCoverageID, ConcessionPlanID, iSource, sSource, bUsePushRate, iPayMethod, sABARoutingNum, sAccountNum, iAccountType, iKeypadZoneID, iTimeZoneID, iBillingFrequency, WaitingID, bTestMode}, Me.MoveInWithDiscount_v4OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for MoveInWithDiscount_v4Async, reached only through the stored v4
        ''' callback delegate.
        ''' </summary>
        Private Sub OnMoveInWithDiscount_v4OperationCompleted(ByVal arg As Object)
            ' Skips raising when no handler is attached, so v4 results and faults are only seen by
            ' subscribers.
            If (Not (Me.MoveInWithDiscount_v4CompletedEvent) Is Nothing) Then
                ' Recovers the framework's InvokeCompletedEventArgs from the boxed callback
                ' argument.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Hands the raw v4 outcome and the caller's state to the v4-specific event args.
                RaiseEvent MoveInWithDiscount_v4Completed(Me, New MoveInWithDiscount_v4CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/MoveOut", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function MoveOut(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sUsagePassword As String, ByVal TenantID As Integer, ByVal UnitID As Integer) As System.Data.DataSet
            ' Move-out takes a separate sUsagePassword between the corporate credentials and the
            ' IDs. The seven arguments are sent in declared order, with TenantID and UnitID as the
            ' last two.
            Dim results() As Object = Me.Invoke("MoveOut", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, sUsagePassword, TenantID, UnitID})
            ' The wrapped reply's single element is cast to DataSet. Nothing is returned as is,
            ' and any other type throws.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub MoveOutAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sUsagePassword As String, ByVal TenantID As Integer, ByVal UnitID As Integer)
            ' State-free overload that forwards the seven move-out arguments with a Nothing
            ' userState.
            Me.MoveOutAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, sUsagePassword, TenantID, UnitID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub MoveOutAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sUsagePassword As String, ByVal TenantID As Integer, ByVal UnitID As Integer, ByVal userState As Object)
            ' The move-out callback delegate is created on first use and then kept for later
            ' calls.
            If (Me.MoveOutOperationCompleted Is Nothing) Then
                ' Links move-out completions to the handler that raises MoveOutCompleted.
                Me.MoveOutOperationCompleted = AddressOf Me.OnMoveOutOperationCompleted
            End If
            ' Same operation name and argument order as the blocking MoveOut, so both paths send
            ' an identical request. A still-pending userState makes this throw.
            Me.InvokeAsync("MoveOut", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, sUsagePassword, TenantID, UnitID}, Me.MoveOutOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for MoveOutAsync, called by the framework with the outcome of one
        ''' move-out request.
        ''' </summary>
        Private Sub OnMoveOutOperationCompleted(ByVal arg As Object)
            ' Without subscribers the move-out result and any error are discarded.
            If (Not (Me.MoveOutCompletedEvent) Is Nothing) Then
                ' The boxed argument is the framework's completion data for this request.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises MoveOutCompleted with the raw Results array and the caller's state, so
                ' the handler can match the reply to its request.
                RaiseEvent MoveOutCompleted(Me, New MoveOutCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/TenantUpdate", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TenantUpdate(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iTenantID As Integer, ByVal sGateCode As String, ByVal sWebPassword As String, ByVal sMrMrs As String, ByVal sFName As String, ByVal sMI As String, ByVal sLName As String, ByVal sCompany As String, ByVal sAddr1 As String, ByVal sAddr2 As String, ByVal sCity As String, ByVal sRegion As String, ByVal sPostalCode As String, ByVal sCountry As String, ByVal sPhone As String, ByVal sMrMrsAlt As String, ByVal sFNameAlt As String, ByVal sMIAlt As String, ByVal sLNameAlt As String, ByVal sAddr1Alt As String, ByVal sAddr2Alt As String, ByVal sCityAlt As String, ByVal sRegionAlt As String, ByVal sPostalCodeAlt As String, ByVal sCountryAlt As String, ByVal sPhoneAlt As String, ByVal sMrMrsBus As String, ByVal sFNameBus As String, ByVal sMIBus As String, ByVal sLNameBus As String, ByVal sCompanyBus As String, ByVal sAddr1Bus As String, ByVal sAddr2Bus As String, ByVal sCityBus As String, ByVal sRegionBus As String, ByVal sPostalCodeBus As String, ByVal sCountryBus As String, ByVal sPhoneBus As String, ByVal sFax As String, ByVal sEmail As String, ByVal sPager As String, ByVal sMobile As String, ByVal bCommercial As Boolean, ByVal bCompanyIsTenant As Boolean, ByVal dDOB As Date, ByVal sTenNote As String, ByVal sLicense As String, ByVal sLicRegion As String, ByVal sSSN As String) As System.Data.DataSet
            ' Sends every tenant field on each call: primary, alternate and business contact
            ' blocks, then contact numbers, flags, date of birth, note, licence and sSSN, all in
            ' declared order. An empty string and Nothing are serialized differently and may not
            ' be read the same way by the service. dDOB is a value type, so some date is always
            ' sent.
            Dim results() As Object = Me.Invoke("TenantUpdate", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iTenantID, sGateCode, sWebPassword, sMrMrs, sFName, sMI, sLName, sCompany, sAddr1, sAddr2, sCity, sRegion, sPostalCode, sCountry, sPhone, sMrMrsAlt, sFNameAlt, sMIAlt, sLNameAlt, sAddr1Alt, sAddr2Alt, sCityAlt, sRegionAlt, sPostalCodeAlt, sCountryAlt, sPhoneAlt, sMrMrsBus, sFNameBus, sMIBus, sLNameBus, sCompanyBus, sAddr1Bus, sAddr2Bus, sCityBus, sRegionBus, sPostalCodeBus, sCountryBus, sPhoneBus, sFax, sEmail, sPager, sMobile, bCommercial, bCompanyIsTenant, dDOB, sTenNote, sLicense, sLicRegion, sSSN})
            ' The updated tenant data comes back as the first element of the wrapped reply. It is
            ' cast to DataSet, yielding Nothing for an empty reply and an exception for any other
            ' type.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
    End Class
    
End Namespace
