Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace net.syderio.api
    
    Partial Public Class CallCenterWs
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' The SOAP action is split across two literals joined with &amp;. Nothing is inserted at
        ''' the join, and the combined text must match the server's action exactly or the request is
        ''' rejected.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/CustomerAccountsBalanceDetailsWith"& _ 
            "Prepayment", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CustomerAccountsBalanceDetailsWithPrepayment(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iTenantID As Integer, ByVal iNumberOfMonthsPrepay As Integer) As System.Data.DataSet
            ' Invoke looks up this proxy method by the name in the string, so the string must stay
            ' equal to the method name. The array must list the arguments in the same order as the
            ' signature, because the wrapped request elements are built in that order.
            Dim results() As Object = Me.Invoke("CustomerAccountsBalanceDetailsWithPrepayment", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iTenantID, iNumberOfMonthsPrepay})
            ' Invoke puts the web method's return value in results(0). CType throws
            ' InvalidCastException if it is anything other than a DataSet, and a Nothing result
            ' comes back as Nothing, so callers must check before reading tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' This overload passes Nothing as userState, so several pending calls from it cannot be
        ''' told apart by state in the completed handler.
        ''' </summary>
        Public Overloads Sub CustomerAccountsBalanceDetailsWithPrepaymentAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iTenantID As Integer, ByVal iNumberOfMonthsPrepay As Integer)
            ' Forwards to the overload below with every argument in the same position. That
            ' overload only starts the request, so this Sub returns before the server has replied
            ' and gives back no value. The DataSet reaches the caller only through the
            ' CustomerAccountsBalanceDetailsWithPrepaymentCompleted event.
            Me.CustomerAccountsBalanceDetailsWithPrepaymentAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iTenantID, iNumberOfMonthsPrepay, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState is handed back untouched in the completion arguments. It is how a handler
        ''' tells overlapping calls apart and how CancelAsync picks which pending call to cancel.
        ''' </summary>
        Public Overloads Sub CustomerAccountsBalanceDetailsWithPrepaymentAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iTenantID As Integer, ByVal iNumberOfMonthsPrepay As Integer, ByVal userState As Object)
            ' The delegate field is tested here, not the event, because the field is the callback
            ' handed to InvokeAsync whether or not anyone listens; the event is checked later, in
            ' the completion method. Two threads that pass this test together would each assign a
            ' delegate to the same handler, so either assignment serves.
            If (Me.CustomerAccountsBalanceDetailsWithPrepaymentOperationCompleted Is Nothing) Then
                ' The callback delegate is created on the first asynchronous call and then reused
                ' by every later call, so repeated calls do not allocate a new delegate each time.
                Me.CustomerAccountsBalanceDetailsWithPrepaymentOperationCompleted = AddressOf Me.OnCustomerAccountsBalanceDetailsWithPrepaymentOperationCompleted
            End If
            ' InvokeAsync returns at once. The completion callback is posted back through the
            ' synchronization context captured at this call, so a call started on the UI thread is
            ' completed on the UI thread. Errors are not thrown here; they arrive in the
            ' completion arguments.
            Me.InvokeAsync("CustomerAccountsBalanceDetailsWithPrepayment", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iTenantID, iNumberOfMonthsPrepay}, Me.CustomerAccountsBalanceDetailsWithPrepaymentOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once for each asynchronous call, after the reply, the fault or the cancellation. It
        ''' is the only place where the untyped argument from the base class becomes this
        ''' operation's typed event. The synchronous method never passes through here.
        ''' </summary>
        Private Sub OnCustomerAccountsBalanceDetailsWithPrepaymentOperationCompleted(ByVal arg As Object)
            ' Not binds more loosely than Is, so this reads as "the event has a handler". The
            ' Event-suffixed field is the hidden delegate Visual Basic keeps for the event. With
            ' no handler attached, the result, including any error, is dropped without notice.
            If (Not (Me.CustomerAccountsBalanceDetailsWithPrepaymentCompletedEvent) Is Nothing) Then
                ' This cast relies on the base class always passing InvokeCompletedEventArgs to
                ' this callback.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed on unchanged, so a handler
                ' has to check Error and Cancelled before it uses the results.
                RaiseEvent CustomerAccountsBalanceDetailsWithPrepaymentCompleted(Me, New CustomerAccountsBalanceDetailsWithPrepaymentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The request and response namespaces, literal use and wrapped style are the same as on
        ''' every other operation in this class; only the action text differs. As with the balance
        ''' call, the two literals are joined with nothing between them, so the action ends in
        ''' "WithPrepayment".
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/CustomerAccountsChargesWithPrepaymen"& _ 
            "t", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CustomerAccountsChargesWithPrepayment(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iTenantID As Integer, ByVal iNumberOfMonthsPrepay As Integer) As System.Data.DataSet
            ' This takes the same arguments as the balance call and differs only in the server
            ' operation. iNumberOfMonthsPrepay is sent without any range check on this side.
            Dim results() As Object = Me.Invoke("CustomerAccountsChargesWithPrepayment", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iTenantID, iNumberOfMonthsPrepay})
            ' A SOAP fault from the server makes Invoke throw a SoapException before this line is
            ' reached, and a transport failure surfaces as a WebException. Reaching this return
            ' therefore means the server answered with a normal response, even if that response
            ' carries no DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' The charges call has its own pair of asynchronous overloads and its own completion
        ''' event, so a handler attached for the balance call never receives results from this
        ''' operation, even when both run on the same proxy instance.
        ''' </summary>
        Public Overloads Sub CustomerAccountsChargesWithPrepaymentAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iTenantID As Integer, ByVal iNumberOfMonthsPrepay As Integer)
            ' Delegates with the six request arguments in signature order plus Nothing. No
            ' argument is checked, trimmed or converted on the way, so a bad tenant ID or month
            ' count is found only when the server answers.
            Me.CustomerAccountsChargesWithPrepaymentAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iTenantID, iNumberOfMonthsPrepay, Nothing)
        End Sub
        
        ''' <summary>
        ''' The array built below must list the parameters in the same order as
        ''' CustomerAccountsChargesWithPrepayment, because InvokeAsync finds the operation by that
        ''' name and serializes the array by position into its wrapped elements.
        ''' </summary>
        Public Overloads Sub CustomerAccountsChargesWithPrepaymentAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iTenantID As Integer, ByVal iNumberOfMonthsPrepay As Integer, ByVal userState As Object)
            ' Each operation owns a separate callback field. Starting a charges call therefore
            ' leaves the balance call's callback untouched, and calls to both operations can be
            ' pending on one proxy at the same time.
            If (Me.CustomerAccountsChargesWithPrepaymentOperationCompleted Is Nothing) Then
                ' The handler is a private method of this instance, so the completion event is
                ' always raised with this proxy as the sender, whichever thread started the call.
                Me.CustomerAccountsChargesWithPrepaymentOperationCompleted = AddressOf Me.OnCustomerAccountsChargesWithPrepaymentOperationCompleted
            End If
            ' The same callback field is passed for every charges call. Overlapping calls
            ' therefore all finish in OnCustomerAccountsChargesWithPrepaymentOperationCompleted
            ' and can be told apart only by the userState each one was started with.
            Me.InvokeAsync("CustomerAccountsChargesWithPrepayment", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iTenantID, iNumberOfMonthsPrepay}, Me.CustomerAccountsChargesWithPrepaymentOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This has the same steps as the balance completion method. The only differences are the
        ''' event it checks and the argument type it builds, which keeps a handler's results typed
        ''' to this operation.
        ''' </summary>
        Private Sub OnCustomerAccountsChargesWithPrepaymentOperationCompleted(ByVal arg As Object)
            ' The event is tested once here. If a handler is removed between this test and
            ' RaiseEvent, RaiseEvent checks the event again itself and does nothing, so no
            ' NullReferenceException arises from that race.
            If (Not (Me.CustomerAccountsChargesWithPrepaymentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The whole Results array is passed on rather than results(0), unlike the
                ' synchronous method, which casts the first element itself before returning it.
                RaiseEvent CustomerAccountsChargesWithPrepaymentCompleted(Me, New CustomerAccountsChargesWithPrepaymentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike the other two account calls, this one takes a seventh argument, a Date, and its
        ''' count is iNumberOfFuturePeriods rather than a month count. Its action is a single
        ''' literal, not a split one.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/CustomerAccountsMakeFutureCharges", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CustomerAccountsMakeFutureCharges(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iTenantID As Integer, ByVal iNumberOfFuturePeriods As Integer, ByVal dFutureDueDate As Date) As System.Data.DataSet
            ' This call posts charges on the server. A timeout or transport error here does not
            ' show whether the server applied them, so retrying without first rereading the
            ' account can post the same periods twice.
            Dim results() As Object = Me.Invoke("CustomerAccountsMakeFutureCharges", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iTenantID, iNumberOfFuturePeriods, dFutureDueDate})
            ' The returned DataSet is whatever the server sent back for the posting. On this side,
            ' the only sign that the charges were made is that the call returned without an
            ' exception.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' This forwarding overload passes Nothing as userState. Because the operation posts
        ''' charges, a caller that may start it more than once at a time can match replies to
        ''' requests only through the overload that takes a state.
        ''' </summary>
        Public Overloads Sub CustomerAccountsMakeFutureChargesAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iTenantID As Integer, ByVal iNumberOfFuturePeriods As Integer, ByVal dFutureDueDate As Date)
            ' The arguments are passed through unchanged and in signature order, with
            ' dFutureDueDate last before the Nothing state.
            Me.CustomerAccountsMakeFutureChargesAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iTenantID, iNumberOfFuturePeriods, dFutureDueDate, Nothing)
        End Sub
        
        ''' <summary>
        ''' Takes eight parameters: the seven request arguments of
        ''' CustomerAccountsMakeFutureCharges, followed by the userState that the base class hands
        ''' back as UserState in the completion arguments.
        ''' </summary>
        Public Overloads Sub CustomerAccountsMakeFutureChargesAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iTenantID As Integer, ByVal iNumberOfFuturePeriods As Integer, ByVal dFutureDueDate As Date, ByVal userState As Object)
            If (Me.CustomerAccountsMakeFutureChargesOperationCompleted Is Nothing) Then
                ' Created on the first asynchronous future-charges call made through this proxy
                ' instance. Another proxy instance builds and keeps its own delegate.
                Me.CustomerAccountsMakeFutureChargesOperationCompleted = AddressOf Me.OnCustomerAccountsMakeFutureChargesOperationCompleted
            End If
            ' Date is a value type, so the due date is always sent and cannot be left empty. Its
            ' DateTimeKind decides whether a time zone offset is written into the request.
            Me.InvokeAsync("CustomerAccountsMakeFutureCharges", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iTenantID, iNumberOfFuturePeriods, dFutureDueDate}, Me.CustomerAccountsMakeFutureChargesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The base class calls this on the context captured when the call started. It builds
        ''' CustomerAccountsMakeFutureChargesCompletedEventArgs from the four values the base class
        ''' reports.
        ''' </summary>
        Private Sub OnCustomerAccountsMakeFutureChargesOperationCompleted(ByVal arg As Object)
            ' A handler must be attached before the call completes, not merely before it starts,
            ' because the event is read only at this point, when the reply is already in.
            If (Not (Me.CustomerAccountsMakeFutureChargesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Cancelled is true when the call was cancelled through the base class. The HTTP
                ' request may already have reached the server by then, so a cancelled posting does
                ' not show whether the charges were applied.
                RaiseEvent CustomerAccountsMakeFutureChargesCompleted(Me, New CustomerAccountsMakeFutureChargesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' SiteInformation and PaymentSettings take only the four leading arguments that every
        ''' operation here shares, in the same order: corporation code, location code, user name and
        ''' password.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/SiteInformation", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SiteInformation(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String) As System.Data.DataSet
            ' This is a read-only query scoped by corporation and location alone; no tenant is
            ' involved. The same credentials travel inside every request body, because this class
            ' keeps no session.
            Dim results() As Object = Me.Invoke("SiteInformation", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword})
            ' The DataSet is rebuilt from the XML in the response, so its tables and columns
            ' follow whatever schema the server wrote. No table or column names are fixed on this
            ' side.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub SiteInformationAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String)
            ' Both overloads start the same server operation; they differ only in whether a
            ' userState is supplied, and this one supplies Nothing.
            Me.SiteInformationAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, Nothing)
        End Sub
        
        ''' <summary>
        ''' Takes the four request arguments plus userState. The array below must keep those four in
        ''' this order.
        ''' </summary>
        Public Overloads Sub SiteInformationAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal userState As Object)
            If (Me.SiteInformationOperationCompleted Is Nothing) Then
                ' SiteInformation and PaymentSettings each get their own callback field. The
                ' completion of one therefore never raises the other's event, even though their
                ' requests have the same shape.
                Me.SiteInformationOperationCompleted = AddressOf Me.OnSiteInformationOperationCompleted
            End If
            ' No tenant or unit arguments are sent; the array holds exactly the four values named
            ' in the signature.
            Me.InvokeAsync("SiteInformation", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword}, Me.SiteInformationOperationCompleted, userState)
        End Sub
        
        Private Sub OnSiteInformationOperationCompleted(ByVal arg As Object)
            If (Not (Me.SiteInformationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event is raised with this proxy as the sender, so a handler shared by
                ' several proxy instances can tell which one finished.
                RaiseEvent SiteInformationCompleted(Me, New SiteInformationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Has the same four-argument shape and the same attribute settings as SiteInformation.
        ''' Only the action and the operation name differ.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/PaymentSettings", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PaymentSettings(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String) As System.Data.DataSet
            ' This has the same shape as SiteInformation. The returned DataSet is built fresh on
            ' each call, so a caller that needs the settings repeatedly has to keep its own copy.
            Dim results() As Object = Me.Invoke("PaymentSettings", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub PaymentSettingsAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String)
            ' Returns at once; the settings arrive only through the PaymentSettingsCompleted
            ' event.
            Me.PaymentSettingsAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, Nothing)
        End Sub
        
        Public Overloads Sub PaymentSettingsAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal userState As Object)
            If (Me.PaymentSettingsOperationCompleted Is Nothing) Then
                Me.PaymentSettingsOperationCompleted = AddressOf Me.OnPaymentSettingsOperationCompleted
            End If
            ' A PaymentSettings call and a SiteInformation call may overlap on one proxy. Each
            ' finishes through its own callback and raises only its own event.
            Me.InvokeAsync("PaymentSettings", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword}, Me.PaymentSettingsOperationCompleted, userState)
        End Sub
        
        Private Sub OnPaymentSettingsOperationCompleted(ByVal arg As Object)
            If (Not (Me.PaymentSettingsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A cancelled or failed call still raises this event. Cancelled and Error are the
                ' only way the handler learns that no settings came back.
                RaiseEvent PaymentSettingsCompleted(Me, New PaymentSettingsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Starts the family of reservation operations. ReservationNewWithSource and each _vN name
        ''' below is sent with its own SOAP action, so they are separate server operations, not
        ''' optional parameters of this one.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/ReservationNew", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReservationNew(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sTenantID As String, ByVal sUnitID1 As String, ByVal sUnitID2 As String, ByVal sUnitID3 As String, ByVal dNeeded As Date, ByVal sComment As String) As System.Data.DataSet
            ' This is the only reservation operation that takes three unit IDs. The tenant ID is a
            ' string here, although the account calls take it as an Integer.
            Dim results() As Object = Me.Invoke("ReservationNew", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, sTenantID, sUnitID1, sUnitID2, sUnitID3, dNeeded, sComment})
            ' The reservation result comes back as a DataSet, like every other call here. Nothing
            ' on this side reads a reservation identifier out of it; the caller has to find it in
            ' the returned tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub ReservationNewAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sTenantID As String, ByVal sUnitID1 As String, ByVal sUnitID2 As String, ByVal sUnitID3 As String, ByVal dNeeded As Date, ByVal sComment As String)
            ' All ten arguments, including the three unit IDs, are forwarded in order, with
            ' Nothing appended as the state.
            Me.ReservationNewAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, sTenantID, sUnitID1, sUnitID2, sUnitID3, dNeeded, sComment, Nothing)
        End Sub
        
        ''' <summary>
        ''' A unit ID passed as Nothing is left out of the request body by the XML serializer,
        ''' rather than sent as an empty element.
        ''' </summary>
        Public Overloads Sub ReservationNewAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sTenantID As String, ByVal sUnitID1 As String, ByVal sUnitID2 As String, ByVal sUnitID3 As String, ByVal dNeeded As Date, ByVal sComment As String, ByVal userState As Object)
            If (Me.ReservationNewOperationCompleted Is Nothing) Then
                Me.ReservationNewOperationCompleted = AddressOf Me.OnReservationNewOperationCompleted
            End If
            ' Sends ten values in the same order as the synchronous call, with dNeeded between the
            ' third unit ID and the comment. Swapping two string arguments still compiles but
            ' sends each value under the wrong element.
            Me.InvokeAsync("ReservationNew", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, sTenantID, sUnitID1, sUnitID2, sUnitID3, dNeeded, sComment}, Me.ReservationNewOperationCompleted, userState)
        End Sub
        
        Private Sub OnReservationNewOperationCompleted(ByVal arg As Object)
            If (Not (Me.ReservationNewCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises ReservationNewCompleted only. The WithSource variants have separate
                ' events, so a handler attached here never fires for them.
                RaiseEvent ReservationNewCompleted(Me, New ReservationNewCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Keeps ReservationNew's three-unit shape and appends only the integer iSource, for eleven
        ''' request arguments in all.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/ReservationNewWithSource", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReservationNewWithSource(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sTenantID As String, ByVal sUnitID1 As String, ByVal sUnitID2 As String, ByVal sUnitID3 As String, ByVal dNeeded As Date, ByVal sComment As String, ByVal iSource As Integer) As System.Data.DataSet
            ' This is a distinct server operation, not an overload of ReservationNew. It adds
            ' iSource to the same ten arguments, in the same order.
            Dim results() As Object = Me.Invoke("ReservationNewWithSource", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, sTenantID, sUnitID1, sUnitID2, sUnitID3, dNeeded, sComment, iSource})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub ReservationNewWithSourceAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sTenantID As String, ByVal sUnitID1 As String, ByVal sUnitID2 As String, ByVal sUnitID3 As String, ByVal dNeeded As Date, ByVal sComment As String, ByVal iSource As Integer)
            ' Forwards the eleven request arguments, iSource last, followed by Nothing as the
            ' state.
            Me.ReservationNewWithSourceAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, sTenantID, sUnitID1, sUnitID2, sUnitID3, dNeeded, sComment, iSource, Nothing)
        End Sub
        
        ''' <summary>
        ''' Takes twelve parameters: the eleven request values and userState.
        ''' </summary>
        Public Overloads Sub ReservationNewWithSourceAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sTenantID As String, ByVal sUnitID1 As String, ByVal sUnitID2 As String, ByVal sUnitID3 As String, ByVal dNeeded As Date, ByVal sComment As String, ByVal iSource As Integer, ByVal userState As Object)
            If (Me.ReservationNewWithSourceOperationCompleted Is Nothing) Then
                Me.ReservationNewWithSourceOperationCompleted = AddressOf Me.OnReservationNewWithSourceOperationCompleted
            End If
            ' iSource is an Integer, so a value is always sent. Zero is written as 0 rather than
            ' being left out, so the server cannot tell "not given" from zero.
            Me.InvokeAsync("ReservationNewWithSource", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, sTenantID, sUnitID1, sUnitID2, sUnitID3, dNeeded, sComment, iSource}, Me.ReservationNewWithSourceOperationCompleted, userState)
        End Sub
        
        Private Sub OnReservationNewWithSourceOperationCompleted(ByVal arg As Object)
            If (Not (Me.ReservationNewWithSourceCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' ReservationNewWithSourceCompleted carries the same four values as the other
                ' events. Only the argument type differs, which gives each event its own result
                ' type.
                RaiseEvent ReservationNewWithSourceCompleted(Me, New ReservationNewWithSourceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Drops the second and third unit IDs and adds sSource, QTRentalTypeID and iInquiryType
        ''' after iSource. Its argument list is therefore not a superset of
        ''' ReservationNewWithSource: twelve arguments, against eleven there.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/ReservationNewWithSource_v2", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReservationNewWithSource_v2(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sTenantID As String, ByVal sUnitID As String, ByVal dNeeded As Date, ByVal sComment As String, ByVal iSource As Integer, ByVal sSource As String, ByVal QTRentalTypeID As Integer, ByVal iInquiryType As Integer) As System.Data.DataSet
            ' From this version on, only one sUnitID is sent, so callers that hold several
            ' candidate units must make one call per unit.
            Dim results() As Object = Me.Invoke("ReservationNewWithSource_v2", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, sTenantID, sUnitID, dNeeded, sComment, iSource, sSource, QTRentalTypeID, iInquiryType})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub ReservationNewWithSource_v2Async(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sTenantID As String, ByVal sUnitID As String, ByVal dNeeded As Date, ByVal sComment As String, ByVal iSource As Integer, ByVal sSource As String, ByVal QTRentalTypeID As Integer, ByVal iInquiryType As Integer)
            ' Forwards the twelve request values in order, followed by Nothing as the state.
            Me.ReservationNewWithSource_v2Async(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, sTenantID, sUnitID, dNeeded, sComment, iSource, sSource, QTRentalTypeID, iInquiryType, Nothing)
        End Sub
        
        ''' <summary>
        ''' Sends both iSource, an Integer, and sSource, a String. The proxy does not relate the two
        ''' values to each other or check that they agree.
        ''' </summary>
        Public Overloads Sub ReservationNewWithSource_v2Async(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sTenantID As String, ByVal sUnitID As String, ByVal dNeeded As Date, ByVal sComment As String, ByVal iSource As Integer, ByVal sSource As String, ByVal QTRentalTypeID As Integer, ByVal iInquiryType As Integer, ByVal userState As Object)
            If (Me.ReservationNewWithSource_v2OperationCompleted Is Nothing) Then
                Me.ReservationNewWithSource_v2OperationCompleted = AddressOf Me.OnReservationNewWithSource_v2OperationCompleted
            End If
            ' QTRentalTypeID and iInquiryType are Integers, so both are always present in the
            ' request, even when a caller passes 0 meaning nothing in particular.
            Me.InvokeAsync("ReservationNewWithSource_v2", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, sTenantID, sUnitID, dNeeded, sComment, iSource, sSource, QTRentalTypeID, iInquiryType}, Me.ReservationNewWithSource_v2OperationCompleted, userState)
        End Sub
        
        Private Sub OnReservationNewWithSource_v2OperationCompleted(ByVal arg As Object)
            If (Not (Me.ReservationNewWithSource_v2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised on the same context as the other completions. The v2 result has its own
                ' event, so a caller moving from ReservationNewWithSource must move its handler as
                ' well.
                RaiseEvent ReservationNewWithSource_v2Completed(Me, New ReservationNewWithSource_v2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Appends dcQuotedRate and dExpires to the v2 list, so every earlier argument keeps its v2
        ''' position. The count grows from twelve to fourteen.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/ReservationNewWithSource_v3", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReservationNewWithSource_v3(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sTenantID As String, ByVal sUnitID As String, ByVal dNeeded As Date, ByVal sComment As String, ByVal iSource As Integer, ByVal sSource As String, ByVal QTRentalTypeID As Integer, ByVal iInquiryType As Integer, ByVal dcQuotedRate As Decimal, ByVal dExpires As Date) As System.Data.DataSet
            ' dcQuotedRate is sent as an xs:decimal exactly as passed, with no rounding on this
            ' side. dExpires is always sent because a Date cannot be Nothing.
            Dim results() As Object = Me.Invoke("ReservationNewWithSource_v3", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, sTenantID, sUnitID, dNeeded, sComment, iSource, sSource, QTRentalTypeID, iInquiryType, dcQuotedRate, dExpires})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub ReservationNewWithSource_v3Async(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sTenantID As String, ByVal sUnitID As String, ByVal dNeeded As Date, ByVal sComment As String, ByVal iSource As Integer, ByVal sSource As String, ByVal QTRentalTypeID As Integer, ByVal iInquiryType As Integer, ByVal dcQuotedRate As Decimal, ByVal dExpires As Date)
            ' Forwards the fourteen request values unchanged, including the Decimal rate, followed
            ' by Nothing.
            Me.ReservationNewWithSource_v3Async(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, sTenantID, sUnitID, dNeeded, sComment, iSource, sSource, QTRentalTypeID, iInquiryType, dcQuotedRate, dExpires, Nothing)
        End Sub
        
        Public Overloads Sub ReservationNewWithSource_v3Async(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sTenantID As String, ByVal sUnitID As String, ByVal dNeeded As Date, ByVal sComment As String, ByVal iSource As Integer, ByVal sSource As String, ByVal QTRentalTypeID As Integer, ByVal iInquiryType As Integer, ByVal dcQuotedRate As Decimal, ByVal dExpires As Date, ByVal userState As Object)
            If (Me.ReservationNewWithSource_v3OperationCompleted Is Nothing) Then
                Me.ReservationNewWithSource_v3OperationCompleted = AddressOf Me.OnReservationNewWithSource_v3OperationCompleted
            End If
            ' dNeeded and dExpires are both written as xs:dateTime, each according to its own
            ' Kind: a Utc value ends in Z, a Local value carries its offset, and an Unspecified
            ' value carries neither. Mixing kinds in one call sends them on different footings.
            Me.InvokeAsync("ReservationNewWithSource_v3", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, sTenantID, sUnitID, dNeeded, sComment, iSource, sSource, QTRentalTypeID, iInquiryType, dcQuotedRate, dExpires}, Me.ReservationNewWithSource_v3OperationCompleted, userState)
        End Sub
        
        Private Sub OnReservationNewWithSource_v3OperationCompleted(ByVal arg As Object)
            If (Not (Me.ReservationNewWithSource_v3CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The handler for v3 is separate from those for v2 and v4, so each version's
                ' callers attach to their own event.
                RaiseEvent ReservationNewWithSource_v3Completed(Me, New ReservationNewWithSource_v3CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Adds only dFollowUp, after dExpires, for fifteen arguments. All three dates in this call
        ''' are value types and are always sent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/ReservationNewWithSource_v4", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReservationNewWithSource_v4(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sTenantID As String, ByVal sUnitID As String, ByVal dNeeded As Date, ByVal sComment As String, ByVal iSource As Integer, ByVal sSource As String, ByVal QTRentalTypeID As Integer, ByVal iInquiryType As Integer, ByVal dcQuotedRate As Decimal, ByVal dExpires As Date, ByVal dFollowUp As Date) As System.Data.DataSet
            ' Each _vN name is its own server operation with its own argument list. Moving a
            ' caller to a later version means supplying every added argument in its exact
            ' position.
            Dim results() As Object = Me.Invoke("ReservationNewWithSource_v4", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, sTenantID, sUnitID, dNeeded, sComment, iSource, sSource, QTRentalTypeID, iInquiryType, dcQuotedRate, dExpires, dFollowUp})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub ReservationNewWithSource_v4Async(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sTenantID As String, ByVal sUnitID As String, ByVal dNeeded As Date, ByVal sComment As String, ByVal iSource As Integer, ByVal sSource As String, ByVal QTRentalTypeID As Integer, ByVal iInquiryType As Integer, ByVal dcQuotedRate As Decimal, ByVal dExpires As Date, ByVal dFollowUp As Date)
            ' Forwards the fifteen request values, dFollowUp last, followed by Nothing.
            Me.ReservationNewWithSource_v4Async(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, sTenantID, sUnitID, dNeeded, sComment, iSource, sSource, QTRentalTypeID, iInquiryType, dcQuotedRate, dExpires, dFollowUp, Nothing)
        End Sub
        
        Public Overloads Sub ReservationNewWithSource_v4Async(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sTenantID As String, ByVal sUnitID As String, ByVal dNeeded As Date, ByVal sComment As String, ByVal iSource As Integer, ByVal sSource As String, ByVal QTRentalTypeID As Integer, ByVal iInquiryType As Integer, ByVal dcQuotedRate As Decimal, ByVal dExpires As Date, ByVal dFollowUp As Date, ByVal userState As Object)
            If (Me.ReservationNewWithSource_v4OperationCompleted Is Nothing) Then
                Me.ReservationNewWithSource_v4OperationCompleted = AddressOf Me.OnReservationNewWithSource_v4OperationCompleted
            End If
            ' The array keeps the three Date arguments in the order dNeeded, dExpires, dFollowUp.
            ' Swapping two of them compiles, but it sends each date under the other's element.
            Me.InvokeAsync("ReservationNewWithSource_v4", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, sTenantID, sUnitID, dNeeded, sComment, iSource, sSource, QTRentalTypeID, iInquiryType, dcQuotedRate, dExpires, dFollowUp}, Me.ReservationNewWithSource_v4OperationCompleted, userState)
        End Sub
        
        Private Sub OnReservationNewWithSource_v4OperationCompleted(ByVal arg As Object)
            If (Not (Me.ReservationNewWithSource_v4CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState reach
                ' ReservationNewWithSource_v4Completed exactly as the base class reported them.
                RaiseEvent ReservationNewWithSource_v4Completed(Me, New ReservationNewWithSource_v4CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This is the longest signature here. Counting from v2's twelve arguments, v3 adds two, v4
        ''' adds one and v5 adds three, giving eighteen request arguments that end with the two
        ''' strings and ConcessionID.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/ReservationNewWithSource_v5", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReservationNewWithSource_v5(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sTenantID As String, ByVal sUnitID As String, ByVal dNeeded As Date, ByVal sComment As String, ByVal iSource As Integer, ByVal sSource As String, ByVal QTRentalTypeID As Integer, ByVal iInquiryType As Integer, ByVal dcQuotedRate As Decimal, ByVal dExpires As Date, ByVal dFollowUp As Date, ByVal sTrackingCode As String, ByVal sCallerID As String, ByVal ConcessionID As Integer) As System.Data.DataSet
            ' This version adds the tracking code, caller ID and ConcessionID after dFollowUp. The
            ' array order here must keep matching the signature above.
            Dim results() As Object = Me.Invoke("ReservationNewWithSource_v5", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, sTenantID, sUnitID, dNeeded, sComment, iSource, sSource, QTRentalTypeID, iInquiryType, dcQuotedRate, dExpires, dFollowUp, sTrackingCode, sCallerID, ConcessionID})
            ' As in every other synchronous call, the first element of the results array is
            ' returned as a DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' The public entry point without a state object. It forwards all eighteen request
        ''' arguments to the overload of the same name that also takes userState, for nineteen
        ''' arguments in that call.
        ''' </summary>
        Public Overloads Sub ReservationNewWithSource_v5Async(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sTenantID As String, ByVal sUnitID As String, ByVal dNeeded As Date, ByVal sComment As String, ByVal iSource As Integer, ByVal sSource As String, ByVal QTRentalTypeID As Integer, ByVal iInquiryType As Integer, ByVal dcQuotedRate As Decimal, ByVal dExpires As Date, ByVal dFollowUp As Date, ByVal sTrackingCode As String, ByVal sCallerID As String, ByVal ConcessionID As Integer)
            ' This forwards with Nothing as userState, like the other parameterless-state
            ' overloads.
            Me.ReservationNewWithSource_v5Async(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, sTenantID, sUnitID, dNeeded, sComment, iSource, sSource, QTRentalTypeID, iInquiryType, dcQuotedRate, dExpires, dFollowUp, sTrackingCode, sCallerID, ConcessionID, Nothing)
        End Sub
        
    End Class
    
End Namespace
