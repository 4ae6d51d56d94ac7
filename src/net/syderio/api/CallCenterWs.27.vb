' Client-side SOAP proxy methods that call remote operations on the call-center web service, each
' returning a DataSet. Every operation comes in three parts that work together: a blocking method
' that calls Invoke and unwraps the first result, a pair of Async overloads that start the same
' request through InvokeAsync, and a private completion callback that repackages the outcome and
' raises the operation's Completed event. Each Async overload lazily fills a per-operation
' callback field, and the callback reads that operation's event backing field, so the two must
' stay paired by name. The first four arguments of every operation identify and authenticate the
' corporation, location and user.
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
        ''' Runs when a TenantLoginAndSecurityUpdate request finishes and hands the outcome to
        ''' subscribers of its Completed event; like the other callbacks, it is only reached because
        ''' the matching Async overload passed it to InvokeAsync.
        ''' </summary>
        Private Sub OnTenantLoginAndSecurityUpdateOperationCompleted(ByVal arg As Object)
            ' TenantLoginAndSecurityUpdateCompletedEvent is the hidden backing field VB creates
            ' for the event; when nobody has subscribed it is Nothing, and the response, including
            ' any error it carries, is dropped without notice.
            If (Not (Me.TenantLoginAndSecurityUpdateCompletedEvent) Is Nothing) Then
                ' InvokeAsync always passes an InvokeCompletedEventArgs as the state object, so
                ' this narrowing cast matches what the callback receives.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are forwarded unchanged, so a handler
                ' should check Error and Cancelled before it touches the returned data.
                RaiseEvent TenantLoginAndSecurityUpdateCompleted(Me, New TenantLoginAndSecurityUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/LedgerBillingDayUpdate", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LedgerBillingDayUpdate(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iLedgerID As Integer, ByVal iBillingDay As Integer, ByVal bUpdateFlag As Boolean) As System.Data.DataSet
            ' Invoke finds the proxy method named by the string and reads its SoapDocumentMethod
            ' attribute for the action and namespaces; the array entries are matched to the
            ' declared parameters by position, so their order must follow the signature exactly.
            ' With the Wrapped literal style, each parameter name becomes the element name in the
            ' request body, so renaming a parameter changes what the service receives.
            Dim results() As Object = Me.Invoke("LedgerBillingDayUpdate", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iLedgerID, iBillingDay, bUpdateFlag})
            ' results(0) holds the operation's return value; a SOAP fault surfaces as an exception
            ' from Invoke before this line, while an empty response element leaves this cast
            ' returning Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub LedgerBillingDayUpdateAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iLedgerID As Integer, ByVal iBillingDay As Integer, ByVal bUpdateFlag As Boolean)
            ' Passing Nothing as userState means the Completed handler cannot tell this call apart
            ' from other concurrent LedgerBillingDayUpdate calls; use the other overload when
            ' several are in flight.
            Me.LedgerBillingDayUpdateAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iLedgerID, iBillingDay, bUpdateFlag, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub LedgerBillingDayUpdateAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iLedgerID As Integer, ByVal iBillingDay As Integer, ByVal bUpdateFlag As Boolean, ByVal userState As Object)
            ' The callback delegate is created on first use and then reused by every later
            ' asynchronous call of this operation on the same proxy instance.
            If (Me.LedgerBillingDayUpdateOperationCompleted Is Nothing) Then
                ' The delegate targets the private completion method below, which is what turns
                ' the raw InvokeAsync result into the typed event.
                Me.LedgerBillingDayUpdateOperationCompleted = AddressOf Me.OnLedgerBillingDayUpdateOperationCompleted
            End If
            ' InvokeAsync sends the same seven values in the same order as the blocking method and
            ' returns at once; the callback runs later through the AsyncOperation captured here,
            ' so in a UI or ASP.NET context the event arrives on that context rather than on a
            ' worker thread.
            Me.InvokeAsync("LedgerBillingDayUpdate", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iLedgerID, iBillingDay, bUpdateFlag}, Me.LedgerBillingDayUpdateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion side of LedgerBillingDayUpdateAsync; it is reached only through the delegate
        ''' cached in LedgerBillingDayUpdateOperationCompleted.
        ''' </summary>
        Private Sub OnLedgerBillingDayUpdateOperationCompleted(ByVal arg As Object)
            ' Without a subscriber to LedgerBillingDayUpdateCompleted the outcome is discarded, so
            ' callers must attach their handler before starting the request.
            If (Not (Me.LedgerBillingDayUpdateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' userState comes back exactly as it was given to the Async overload, which lets a
                ' handler match this result to its request.
                RaiseEvent LedgerBillingDayUpdateCompleted(Me, New LedgerBillingDayUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/InsuranceRateUpdate", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function InsuranceRateUpdate(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iLedgerID As Integer, ByVal dcCoverage As Decimal, ByVal sDescription As String, ByVal dcPremium As Decimal, ByVal bUpdateFlag As Boolean) As System.Data.DataSet
            ' Nine values are sent in signature order: the four identifying strings, iLedgerID,
            ' dcCoverage, sDescription, dcPremium and bUpdateFlag; the two Decimal amounts are
            ' written by the XML serializer as xs:decimal text.
            Dim results() As Object = Me.Invoke("InsuranceRateUpdate", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iLedgerID, dcCoverage, sDescription, dcPremium, bUpdateFlag})
            ' As with the other operations, only the first slot of the result array is read,
            ' because this method declares no ByRef parameters that would add further slots.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub InsuranceRateUpdateAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iLedgerID As Integer, ByVal dcCoverage As Decimal, ByVal sDescription As String, ByVal dcPremium As Decimal, ByVal bUpdateFlag As Boolean)
            ' Forwards to the overload below with a Nothing userState, so every argument besides
            ' userState has to be passed through in the same order.
            Me.InsuranceRateUpdateAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iLedgerID, dcCoverage, sDescription, dcPremium, bUpdateFlag, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub InsuranceRateUpdateAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iLedgerID As Integer, ByVal dcCoverage As Decimal, ByVal sDescription As String, ByVal dcPremium As Decimal, ByVal bUpdateFlag As Boolean, ByVal userState As Object)
            ' The field is shared by all InsuranceRateUpdateAsync calls on this instance; once set
            ' it is never reset.
            If (Me.InsuranceRateUpdateOperationCompleted Is Nothing) Then
                Me.InsuranceRateUpdateOperationCompleted = AddressOf Me.OnInsuranceRateUpdateOperationCompleted
            End If
            ' The argument array must match InsuranceRateUpdate exactly, since InvokeAsync
            ' resolves the operation by the same method name and maps values to its parameters by
            ' position.
            Me.InvokeAsync("InsuranceRateUpdate", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iLedgerID, dcCoverage, sDescription, dcPremium, bUpdateFlag}, Me.InsuranceRateUpdateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises InsuranceRateUpdateCompleted once the background request has ended, whether it
        ''' succeeded, failed or was cancelled.
        ''' </summary>
        Private Sub OnInsuranceRateUpdateOperationCompleted(ByVal arg As Object)
            ' A Nothing backing field means no handler is attached, and the finished result is
            ' then simply ignored.
            If (Not (Me.InsuranceRateUpdateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' An error from the request is not thrown here; it travels in the Error argument
                ' of the event for the handler to inspect.
                RaiseEvent InsuranceRateUpdateCompleted(Me, New InsuranceRateUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/LedgerInvoiceUpdate", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LedgerInvoiceUpdate(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal LedgerID As Integer, ByVal bInvoice As Boolean) As System.Data.DataSet
            ' Sends six values; unlike most neighbouring operations the ledger identifier
            ' parameter is named LedgerID with no prefix, and that name is what appears as its
            ' request element.
            Dim results() As Object = Me.Invoke("LedgerInvoiceUpdate", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, LedgerID, bInvoice})
            ' The DataSet is rebuilt from the response XML by the serializer; Nothing is returned
            ' if the service sends no result element.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub LedgerInvoiceUpdateAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal LedgerID As Integer, ByVal bInvoice As Boolean)
            ' Convenience overload that starts the request with no user state to tell calls apart.
            Me.LedgerInvoiceUpdateAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, LedgerID, bInvoice, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub LedgerInvoiceUpdateAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal LedgerID As Integer, ByVal bInvoice As Boolean, ByVal userState As Object)
            ' Lazy creation keeps a single delegate per proxy rather than allocating one for each
            ' call.
            If (Me.LedgerInvoiceUpdateOperationCompleted Is Nothing) Then
                Me.LedgerInvoiceUpdateOperationCompleted = AddressOf Me.OnLedgerInvoiceUpdateOperationCompleted
            End If
            ' The values passed here must keep the same order as in LedgerInvoiceUpdate, with
            ' bInvoice last.
            Me.InvokeAsync("LedgerInvoiceUpdate", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, LedgerID, bInvoice}, Me.LedgerInvoiceUpdateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for LedgerInvoiceUpdateAsync, handed to InvokeAsync as the
        ''' completion target.
        ''' </summary>
        Private Sub OnLedgerInvoiceUpdateOperationCompleted(ByVal arg As Object)
            ' If LedgerInvoiceUpdateCompleted has no subscriber, both results and failures of the
            ' request go unreported.
            If (Not (Me.LedgerInvoiceUpdateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Packs the four outcome values into the operation-specific event arguments before
                ' raising the event.
                RaiseEvent LedgerInvoiceUpdateCompleted(Me, New LedgerInvoiceUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/LedgerVehicleUpdate", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LedgerVehicleUpdate(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal LedgerID As Integer, ByVal sVehicleDescription As String, ByVal sLiscensePlate As String) As System.Data.DataSet
            ' Seven values in signature order; the parameter name sLiscensePlate is used as it
            ' stands, and because it becomes the element name on the wire it has to match what the
            ' service expects.
            Dim results() As Object = Me.Invoke("LedgerVehicleUpdate", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, LedgerID, sVehicleDescription, sLiscensePlate})
            ' Only the first result slot is used; faults have already raised an exception in
            ' Invoke by this point.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub LedgerVehicleUpdateAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal LedgerID As Integer, ByVal sVehicleDescription As String, ByVal sLiscensePlate As String)
            ' Starts the asynchronous update with Nothing as userState.
            Me.LedgerVehicleUpdateAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, LedgerID, sVehicleDescription, sLiscensePlate, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub LedgerVehicleUpdateAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal LedgerID As Integer, ByVal sVehicleDescription As String, ByVal sLiscensePlate As String, ByVal userState As Object)
            ' Created once per proxy instance and reused by later LedgerVehicleUpdateAsync calls.
            If (Me.LedgerVehicleUpdateOperationCompleted Is Nothing) Then
                Me.LedgerVehicleUpdateOperationCompleted = AddressOf Me.OnLedgerVehicleUpdateOperationCompleted
            End If
            ' Sends the same seven values, in the same order, as the blocking LedgerVehicleUpdate
            ' method.
            Me.InvokeAsync("LedgerVehicleUpdate", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, LedgerID, sVehicleDescription, sLiscensePlate}, Me.LedgerVehicleUpdateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for LedgerVehicleUpdateAsync; it runs through the AsyncOperation
        ''' captured when the request started.
        ''' </summary>
        Private Sub OnLedgerVehicleUpdateOperationCompleted(ByVal arg As Object)
            ' With no handler attached, the finished request produces no observable effect on the
            ' client.
            If (Not (Me.LedgerVehicleUpdateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event carries the raw outcome values; nothing is checked or unwrapped before
                ' the event is raised.
                RaiseEvent LedgerVehicleUpdateCompleted(Me, New LedgerVehicleUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/LedgerPurchaseOrderUpdate", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LedgerPurchaseOrderUpdate(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal LedgerID As Integer, ByVal sPurchaseOrderCode As String) As System.Data.DataSet
            ' Six values are sent, ending with sPurchaseOrderCode; the order must follow the
            ' parameter list of this method.
            Dim results() As Object = Me.Invoke("LedgerPurchaseOrderUpdate", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, LedgerID, sPurchaseOrderCode})
            ' Returns the service's DataSet, or Nothing when the response holds no result element.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub LedgerPurchaseOrderUpdateAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal LedgerID As Integer, ByVal sPurchaseOrderCode As String)
            ' No-state overload; a handler can then only tell calls apart by their order of
            ' completion.
            Me.LedgerPurchaseOrderUpdateAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, LedgerID, sPurchaseOrderCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub LedgerPurchaseOrderUpdateAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal LedgerID As Integer, ByVal sPurchaseOrderCode As String, ByVal userState As Object)
            ' Sets up the shared callback delegate on the first asynchronous purchase-order call.
            If (Me.LedgerPurchaseOrderUpdateOperationCompleted Is Nothing) Then
                Me.LedgerPurchaseOrderUpdateOperationCompleted = AddressOf Me.OnLedgerPurchaseOrderUpdateOperationCompleted
            End If
            ' InvokeAsync resolves LedgerPurchaseOrderUpdate by name, so this string must match
            ' the method carrying the SOAP attribute.
            Me.InvokeAsync("LedgerPurchaseOrderUpdate", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, LedgerID, sPurchaseOrderCode}, Me.LedgerPurchaseOrderUpdateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for LedgerPurchaseOrderUpdateAsync.
        ''' </summary>
        Private Sub OnLedgerPurchaseOrderUpdateOperationCompleted(ByVal arg As Object)
            ' Skips the event entirely when LedgerPurchaseOrderUpdateCompleted has no subscribers.
            If (Not (Me.LedgerPurchaseOrderUpdateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards results, error, cancellation flag and user state unchanged.
                RaiseEvent LedgerPurchaseOrderUpdateCompleted(Me, New LedgerPurchaseOrderUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/DeliveryFeeRetrieve", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeliveryFeeRetrieve(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String) As System.Data.DataSet
            ' Only the four identifying strings are sent, so the returned DataSet depends on the
            ' corporation, location and user alone.
            Dim results() As Object = Me.Invoke("DeliveryFeeRetrieve", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword})
            ' Same unwrapping as the other operations: first slot, cast to DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub DeliveryFeeRetrieveAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String)
            ' Starts DeliveryFeeRetrieve in the background with no user state.
            Me.DeliveryFeeRetrieveAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DeliveryFeeRetrieveAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal userState As Object)
            ' Lazily creates the delegate that InvokeAsync will call when the retrieval finishes.
            If (Me.DeliveryFeeRetrieveOperationCompleted Is Nothing) Then
                Me.DeliveryFeeRetrieveOperationCompleted = AddressOf Me.OnDeliveryFeeRetrieveOperationCompleted
            End If
            ' Four values in the same order as the blocking call; the same user state is returned
            ' in the completion event.
            Me.InvokeAsync("DeliveryFeeRetrieve", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword}, Me.DeliveryFeeRetrieveOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for DeliveryFeeRetrieveAsync.
        ''' </summary>
        Private Sub OnDeliveryFeeRetrieveOperationCompleted(ByVal arg As Object)
            ' Ignores the outcome when no DeliveryFeeRetrieveCompleted handler is attached.
            If (Not (Me.DeliveryFeeRetrieveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A failed retrieval reaches the handler through Error, not as a thrown exception.
                RaiseEvent DeliveryFeeRetrieveCompleted(Me, New DeliveryFeeRetrieveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/RentTaxRatesRetrieve", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RentTaxRatesRetrieve(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String) As System.Data.DataSet
            ' Like DeliveryFeeRetrieve, this operation takes only the four identifying strings and
            ' returns a DataSet.
            Dim results() As Object = Me.Invoke("RentTaxRatesRetrieve", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword})
            ' Nothing is returned if the response holds no result; a SOAP fault throws from Invoke
            ' instead.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub RentTaxRatesRetrieveAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String)
            ' Overload without user state that forwards to the full version.
            Me.RentTaxRatesRetrieveAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub RentTaxRatesRetrieveAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal userState As Object)
            ' The delegate is created on the first call and kept for the life of the proxy
            ' instance.
            If (Me.RentTaxRatesRetrieveOperationCompleted Is Nothing) Then
                Me.RentTaxRatesRetrieveOperationCompleted = AddressOf Me.OnRentTaxRatesRetrieveOperationCompleted
            End If
            ' Sends the four identifying strings and registers the shared completion callback.
            Me.InvokeAsync("RentTaxRatesRetrieve", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword}, Me.RentTaxRatesRetrieveOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for RentTaxRatesRetrieveAsync.
        ''' </summary>
        Private Sub OnRentTaxRatesRetrieveOperationCompleted(ByVal arg As Object)
            ' Handlers have to be attached before the call starts, or this check finds no
            ' subscriber and the data is lost.
            If (Not (Me.RentTaxRatesRetrieveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Repackages the outcome into the operation's own event arguments type.
                RaiseEvent RentTaxRatesRetrieveCompleted(Me, New RentTaxRatesRetrieveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/PaymentSimple", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PaymentSimple(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iTenantID As Integer, ByVal iUnitID As Integer, ByVal dcPaymentAmount As Decimal, ByVal iCreditCardType As Integer, ByVal sCreditCardNumber As String, ByVal sCreditCardCVV As String, ByVal dExpirationDate As Date, ByVal sBillingName As String, ByVal sBillingAddress As String, ByVal sBillingZipCode As String, ByVal bTestMode As Boolean) As System.Data.DataSet
            ' Fifteen values are sent in signature order, from the four identifying strings
            ' through bTestMode; dExpirationDate is written as an xs:dateTime value and the card
            ' fields go as plain strings in the request body.
            Dim results() As Object = Me.Invoke("PaymentSimple", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iTenantID, iUnitID, dcPaymentAmount, iCreditCardType, sCreditCardNumber, sCreditCardCVV, dExpirationDate, sBillingName, sBillingAddress, sBillingZipCode, bTestMode})
            ' The service's answer about the payment comes back as a DataSet in the first result
            ' slot.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub PaymentSimpleAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iTenantID As Integer, ByVal iUnitID As Integer, ByVal dcPaymentAmount As Decimal, ByVal iCreditCardType As Integer, ByVal sCreditCardNumber As String, ByVal sCreditCardCVV As String, ByVal dExpirationDate As Date, ByVal sBillingName As String, ByVal sBillingAddress As String, ByVal sBillingZipCode As String, ByVal bTestMode As Boolean)
            ' Forwards all fifteen payment arguments plus a Nothing user state.
            Me.PaymentSimpleAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iTenantID, iUnitID, dcPaymentAmount, iCreditCardType, sCreditCardNumber, sCreditCardCVV, dExpirationDate, sBillingName, sBillingAddress, sBillingZipCode, bTestMode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub PaymentSimpleAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iTenantID As Integer, ByVal iUnitID As Integer, ByVal dcPaymentAmount As Decimal, ByVal iCreditCardType As Integer, ByVal sCreditCardNumber As String, ByVal sCreditCardCVV As String, ByVal dExpirationDate As Date, ByVal sBillingName As String, ByVal sBillingAddress As String, ByVal sBillingZipCode As String, ByVal bTestMode As Boolean, ByVal userState As Object)
            ' Shared delegate for every PaymentSimpleAsync call on this instance.
            If (Me.PaymentSimpleOperationCompleted Is Nothing) Then
                Me.PaymentSimpleOperationCompleted = AddressOf Me.OnPaymentSimpleOperationCompleted
            End If
            ' The argument array must stay identical in order to the blocking PaymentSimple call,
            ' since values are bound by position.
            Me.InvokeAsync("PaymentSimple", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iTenantID, iUnitID, dcPaymentAmount, iCreditCardType, sCreditCardNumber, sCreditCardCVV, dExpirationDate, sBillingName, sBillingAddress, sBillingZipCode, bTestMode}, Me.PaymentSimpleOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for PaymentSimpleAsync.
        ''' </summary>
        Private Sub OnPaymentSimpleOperationCompleted(ByVal arg As Object)
            ' If no PaymentSimpleCompleted handler exists, the payment's result and any error are
            ' not reported anywhere on the client.
            If (Not (Me.PaymentSimpleCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers receive the payment outcome and must inspect Error and Cancelled
                ' themselves.
                RaiseEvent PaymentSimpleCompleted(Me, New PaymentSimpleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/PaymentSimpleWithSource", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PaymentSimpleWithSource(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iTenantID As Integer, ByVal iUnitID As Integer, ByVal dcPaymentAmount As Decimal, ByVal iCreditCardType As Integer, ByVal sCreditCardNumber As String, ByVal sCreditCardCVV As String, ByVal dExpirationDate As Date, ByVal sBillingName As String, ByVal sBillingAddress As String, ByVal sBillingZipCode As String, ByVal bTestMode As Boolean, ByVal iSource As Integer) As System.Data.DataSet
            ' Same fifteen values as PaymentSimple followed by iSource as the sixteenth; because
            ' this is a separate SOAP action, both operations can be called side by side.
            Dim results() As Object = Me.Invoke("PaymentSimpleWithSource", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iTenantID, iUnitID, dcPaymentAmount, iCreditCardType, sCreditCardNumber, sCreditCardCVV, dExpirationDate, sBillingName, sBillingAddress, sBillingZipCode, bTestMode, iSource})
            ' Returns the DataSet from the first result slot, as with the other payment calls.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub PaymentSimpleWithSourceAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iTenantID As Integer, ByVal iUnitID As Integer, ByVal dcPaymentAmount As Decimal, ByVal iCreditCardType As Integer, ByVal sCreditCardNumber As String, ByVal sCreditCardCVV As String, ByVal dExpirationDate As Date, ByVal sBillingName As String, ByVal sBillingAddress As String, ByVal sBillingZipCode As String, ByVal bTestMode As Boolean, ByVal iSource As Integer)
            ' No-state overload forwarding all sixteen arguments.
            Me.PaymentSimpleWithSourceAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iTenantID, iUnitID, dcPaymentAmount, iCreditCardType, sCreditCardNumber, sCreditCardCVV, dExpirationDate, sBillingName, sBillingAddress, sBillingZipCode, bTestMode, iSource, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub PaymentSimpleWithSourceAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iTenantID As Integer, ByVal iUnitID As Integer, ByVal dcPaymentAmount As Decimal, ByVal iCreditCardType As Integer, ByVal sCreditCardNumber As String, ByVal sCreditCardCVV As String, ByVal dExpirationDate As Date, ByVal sBillingName As String, ByVal sBillingAddress As String, ByVal sBillingZipCode As String, ByVal bTestMode As Boolean, ByVal iSource As Integer, ByVal userState As Object)
            ' Lazily creates the completion delegate for this payment variant.
            If (Me.PaymentSimpleWithSourceOperationCompleted Is Nothing) Then
                Me.PaymentSimpleWithSourceOperationCompleted = AddressOf Me.OnPaymentSimpleWithSourceOperationCompleted
            End If
            ' iSource has to stay last in this array to match the method signature.
            Me.InvokeAsync("PaymentSimpleWithSource", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iTenantID, iUnitID, dcPaymentAmount, iCreditCardType, sCreditCardNumber, sCreditCardCVV, dExpirationDate, sBillingName, sBillingAddress, sBillingZipCode, bTestMode, iSource}, Me.PaymentSimpleWithSourceOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for PaymentSimpleWithSourceAsync.
        ''' </summary>
        Private Sub OnPaymentSimpleWithSourceOperationCompleted(ByVal arg As Object)
            ' The result is silently dropped when PaymentSimpleWithSourceCompleted has no
            ' subscriber.
            If (Not (Me.PaymentSimpleWithSourceCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the raw outcome values on to the event handler.
                RaiseEvent PaymentSimpleWithSourceCompleted(Me, New PaymentSimpleWithSourceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/PaymentSimpleWithSource_v2", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PaymentSimpleWithSource_v2(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iTenantID As Integer, ByVal iUnitID As Integer, ByVal dcPaymentAmount As Decimal, ByVal iCreditCardType As Integer, ByVal sCreditCardNumber As String, ByVal sCreditCardCVV As String, ByVal sCCTrack2 As String, ByVal dExpirationDate As Date, ByVal sBillingName As String, ByVal sBillingAddress As String, ByVal sBillingZipCode As String, ByVal bTestMode As Boolean, ByVal iSource As Integer) As System.Data.DataSet
            ' Seventeen values; sCCTrack2 sits between sCreditCardCVV and dExpirationDate, so
            ' every later value moves one position compared with PaymentSimpleWithSource, and a
            ' mistake here would bind values to the wrong parameters.
            Dim results() As Object = Me.Invoke("PaymentSimpleWithSource_v2", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iTenantID, iUnitID, dcPaymentAmount, iCreditCardType, sCreditCardNumber, sCreditCardCVV, sCCTrack2, dExpirationDate, sBillingName, sBillingAddress, sBillingZipCode, bTestMode, iSource})
            ' Unwrapped in the same way as the other operations.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub PaymentSimpleWithSource_v2Async(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iTenantID As Integer, ByVal iUnitID As Integer, ByVal dcPaymentAmount As Decimal, ByVal iCreditCardType As Integer, ByVal sCreditCardNumber As String, ByVal sCreditCardCVV As String, ByVal sCCTrack2 As String, ByVal dExpirationDate As Date, ByVal sBillingName As String, ByVal sBillingAddress As String, ByVal sBillingZipCode As String, ByVal bTestMode As Boolean, ByVal iSource As Integer)
            ' Forwards all seventeen arguments, with sCCTrack2 in the same position as in the
            ' signature, and a Nothing user state.
            Me.PaymentSimpleWithSource_v2Async(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iTenantID, iUnitID, dcPaymentAmount, iCreditCardType, sCreditCardNumber, sCreditCardCVV, sCCTrack2, dExpirationDate, sBillingName, sBillingAddress, sBillingZipCode, bTestMode, iSource, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub PaymentSimpleWithSource_v2Async(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iTenantID As Integer, ByVal iUnitID As Integer, ByVal dcPaymentAmount As Decimal, ByVal iCreditCardType As Integer, ByVal sCreditCardNumber As String, ByVal sCreditCardCVV As String, ByVal sCCTrack2 As String, ByVal dExpirationDate As Date, ByVal sBillingName As String, ByVal sBillingAddress As String, ByVal sBillingZipCode As String, ByVal bTestMode As Boolean, ByVal iSource As Integer, ByVal userState As Object)
            ' One delegate is kept for all asynchronous calls of this operation.
            If (Me.PaymentSimpleWithSource_v2OperationCompleted Is Nothing) Then
                Me.PaymentSimpleWithSource_v2OperationCompleted = AddressOf Me.OnPaymentSimpleWithSource_v2OperationCompleted
            End If
            ' The array mirrors the blocking call exactly, including where sCCTrack2 sits.
            Me.InvokeAsync("PaymentSimpleWithSource_v2", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iTenantID, iUnitID, dcPaymentAmount, iCreditCardType, sCreditCardNumber, sCreditCardCVV, sCCTrack2, dExpirationDate, sBillingName, sBillingAddress, sBillingZipCode, bTestMode, iSource}, Me.PaymentSimpleWithSource_v2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for PaymentSimpleWithSource_v2Async.
        ''' </summary>
        Private Sub OnPaymentSimpleWithSource_v2OperationCompleted(ByVal arg As Object)
            ' The check uses the hidden backing field of PaymentSimpleWithSource_v2Completed; with
            ' no subscriber the outcome is discarded.
            If (Not (Me.PaymentSimpleWithSource_v2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, error, cancellation flag and user state reach the handler exactly as
                ' InvokeAsync reported them.
                RaiseEvent PaymentSimpleWithSource_v2Completed(Me, New PaymentSimpleWithSource_v2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
