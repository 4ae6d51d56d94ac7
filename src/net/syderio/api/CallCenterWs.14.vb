' Exposes a set of remote SOAP operations as typed methods on a client proxy built on the
' framework's SoapHttpClientProtocol. Each operation follows one pattern. A blocking function
' packs its arguments into an object array in signature order, calls Invoke with the operation's
' name, and casts the first returned element to a DataSet. A pair of async overloads funnels into
' InvokeAsync through a completion delegate created on first use, and a private handler turns the
' framework's InvokeCompletedEventArgs into an operation-specific event. The corporate code, user
' name and password go out as ordinary request parameters on every call, so no login state is kept
' between calls, and Option Strict Off allows implicit narrowing and late binding even though each
' result cast is written out with CType.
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
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/DiscountPlansRetrieve", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DiscountPlansRetrieve(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String) As System.Data.DataSet
            ' Invoke finds this method by the name string and reads its SoapDocumentMethod
            ' attribute for the action and the wrapped literal layout. It then serializes the
            ' array against this method's own parameter list by position. The string must stay
            ' equal to the method name, and the array order must match the signature, or the call
            ' fails or sends values under the wrong element names. The call blocks until the
            ' response arrives, and a SOAP fault is thrown from here as a SoapException.
            Dim results() As Object = Me.Invoke("DiscountPlansRetrieve", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword})
            ' Slot 0 holds the operation's return value, and extra slots would exist only for
            ' ByRef parameters, which this signature lacks. CType passes a Nothing result through
            ' as Nothing and throws InvalidCastException for any non-DataSet value.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub DiscountPlansRetrieveAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String)
            ' Passing Nothing as userState makes this the single-call form. The base class tracks
            ' outstanding async calls by their state object, so overlapping calls through this
            ' overload on one proxy collide, and parallel calls need the five-argument form with
            ' distinct states.
            Me.DiscountPlansRetrieveAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DiscountPlansRetrieveAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal userState As Object)
            ' The completion delegate is created once per proxy on the first async call and reused
            ' afterwards, so concurrent calls share one callback and are told apart only by
            ' userState.
            If (Me.DiscountPlansRetrieveOperationCompleted Is Nothing) Then
                Me.DiscountPlansRetrieveOperationCompleted = AddressOf Me.OnDiscountPlansRetrieveOperationCompleted
            End If
            ' InvokeAsync returns at once. When the response, a fault or a cancellation comes
            ' back, the cached delegate is called with an InvokeCompletedEventArgs posted to the
            ' synchronization context that was current at this call, such as a UI thread.
            Me.InvokeAsync("DiscountPlansRetrieve", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword}, Me.DiscountPlansRetrieveOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Takes the completion object as a plain Object because the callback handed to InvokeAsync
        ''' is a SendOrPostCallback.
        ''' </summary>
        Private Sub OnDiscountPlansRetrieveOperationCompleted(ByVal arg As Object)
            ' The hidden backing field of the Completed event is Nothing when no handler is
            ' attached; Not applies after Is, so this reads as "is not Nothing". Without a
            ' subscriber, the result, including any error, is dropped silently.
            If (Not (Me.DiscountPlansRetrieveCompletedEvent) Is Nothing) Then
                ' Relies on the base class passing an InvokeCompletedEventArgs; any other object
                ' would throw InvalidCastException on the posting thread.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed straight across. When Error
                ' is set or Cancelled is True, Results may hold no DataSet, so handlers must check
                ' those first instead of expecting an exception here.
                RaiseEvent DiscountPlansRetrieveCompleted(Me, New DiscountPlansRetrieveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/DiscountPlansRetrieveIncludingDisabled", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DiscountPlansRetrieveIncludingDisabled(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String) As System.Data.DataSet
            ' Sends exactly the same four values as DiscountPlansRetrieve. Only the operation
            ' name, and with it the SOAP action from the attribute above, differs, so any
            ' difference in the returned rows is decided by the service.
            Dim results() As Object = Me.Invoke("DiscountPlansRetrieveIncludingDisabled", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword})
            ' No table, column or row count is checked here; an empty DataSet reaches the caller
            ' unchanged.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub DiscountPlansRetrieveIncludingDisabledAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String)
            ' Shorthand for the five-argument overload with no state object, so only one such call
            ' should be outstanding on this proxy at a time.
            Me.DiscountPlansRetrieveIncludingDisabledAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DiscountPlansRetrieveIncludingDisabledAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal userState As Object)
            ' Kept separate from the DiscountPlansRetrieve delegate, so completions of the two
            ' operations never cross into each other's event.
            If (Me.DiscountPlansRetrieveIncludingDisabledOperationCompleted Is Nothing) Then
                Me.DiscountPlansRetrieveIncludingDisabledOperationCompleted = AddressOf Me.OnDiscountPlansRetrieveIncludingDisabledOperationCompleted
            End If
            ' The array must match the synchronous function's parameter order, since InvokeAsync
            ' takes the parameter layout from that function, found by this name string.
            Me.InvokeAsync("DiscountPlansRetrieveIncludingDisabled", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword}, Me.DiscountPlansRetrieveIncludingDisabledOperationCompleted, userState)
        End Sub
        
        Private Sub OnDiscountPlansRetrieveIncludingDisabledOperationCompleted(ByVal arg As Object)
            ' With no subscriber, the completed result is discarded without a trace, errors
            ' included.
            If (Not (Me.DiscountPlansRetrieveIncludingDisabledCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A new args object is built per completion and carries the caller's userState
                ' back, so a handler can match it to the call that started it.
                RaiseEvent DiscountPlansRetrieveIncludingDisabledCompleted(Me, New DiscountPlansRetrieveIncludingDisabledCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/InsuranceCoverageRetrieve", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function InsuranceCoverageRetrieve(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String) As System.Data.DataSet
            ' Sends just the corporate code, location code, user name and password. Whether an
            ' unknown location yields a fault or an empty DataSet depends on the service; a fault
            ' is thrown here as a SoapException.
            Dim results() As Object = Me.Invoke("InsuranceCoverageRetrieve", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub InsuranceCoverageRetrieveAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String)
            ' With userState Nothing, a handler cannot tell two completions of this operation
            ' apart, so start one at a time or use the overload that takes a state.
            Me.InsuranceCoverageRetrieveAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub InsuranceCoverageRetrieveAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal userState As Object)
            If (Me.InsuranceCoverageRetrieveOperationCompleted Is Nothing) Then
                ' Assigned only on first use; after that, every InsuranceCoverageRetrieveAsync
                ' call on this proxy reuses the same delegate.
                Me.InsuranceCoverageRetrieveOperationCompleted = AddressOf Me.OnInsuranceCoverageRetrieveOperationCompleted
            End If
            ' Transport failures and faults do not surface here; they arrive later in the
            ' completion's Error property.
            Me.InvokeAsync("InsuranceCoverageRetrieve", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword}, Me.InsuranceCoverageRetrieveOperationCompleted, userState)
        End Sub
        
        Private Sub OnInsuranceCoverageRetrieveOperationCompleted(ByVal arg As Object)
            ' The subscriber check runs once, when the callback fires, so a handler attached after
            ' the response has been posted misses this completion.
            If (Not (Me.InsuranceCoverageRetrieveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled are handed over as they are; this handler neither retries
                ' nor logs.
                RaiseEvent InsuranceCoverageRetrieveCompleted(Me, New InsuranceCoverageRetrieveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/InsuranceCoverageAddToLedger", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function InsuranceCoverageAddToLedger(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal TenantID As Integer, ByVal UnitID As Integer, ByVal InsuranceCoverageID As Integer, ByVal sPolicyNumber As String, ByVal dStartDate As Date) As System.Data.DataSet
            ' Nine values are sent by position: the four credentials, then TenantID at index 4,
            ' UnitID at 5, InsuranceCoverageID at 6, sPolicyNumber at 7 and dStartDate at 8.
            ' Swapping two of the Integer ids at a call site still compiles and sends well-formed
            ' but wrong ids.
            Dim results() As Object = Me.Invoke("InsuranceCoverageAddToLedger", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, TenantID, UnitID, InsuranceCoverageID, sPolicyNumber, dStartDate})
            ' The DataSet is returned as is, and nothing here confirms the ledger change, so any
            ' outcome short of a fault must be read from the returned data.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub InsuranceCoverageAddToLedgerAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal TenantID As Integer, ByVal UnitID As Integer, ByVal InsuranceCoverageID As Integer, ByVal sPolicyNumber As String, ByVal dStartDate As Date)
            ' Forwards all nine values unchanged plus a Nothing state; the three Integer ids and
            ' the Date are boxed when the array is built in the overload below.
            Me.InsuranceCoverageAddToLedgerAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, TenantID, UnitID, InsuranceCoverageID, sPolicyNumber, dStartDate, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub InsuranceCoverageAddToLedgerAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal TenantID As Integer, ByVal UnitID As Integer, ByVal InsuranceCoverageID As Integer, ByVal sPolicyNumber As String, ByVal dStartDate As Date, ByVal userState As Object)
            If (Me.InsuranceCoverageAddToLedgerOperationCompleted Is Nothing) Then
                Me.InsuranceCoverageAddToLedgerOperationCompleted = AddressOf Me.OnInsuranceCoverageAddToLedgerOperationCompleted
            End If
            ' The async request uses the same nine-slot array, so TenantID keeps slot 4 and
            ' dStartDate slot 8 here as well. Reordering only one of the two arrays would make the
            ' sync and async calls disagree.
            Me.InvokeAsync("InsuranceCoverageAddToLedger", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, TenantID, UnitID, InsuranceCoverageID, sPolicyNumber, dStartDate}, Me.InsuranceCoverageAddToLedgerOperationCompleted, userState)
        End Sub
        
        Private Sub OnInsuranceCoverageAddToLedgerOperationCompleted(ByVal arg As Object)
            ' Nothing is built or raised unless InsuranceCoverageAddToLedgerCompleted has a
            ' handler.
            If (Not (Me.InsuranceCoverageAddToLedgerCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers run on the context captured by InvokeAsync. Without such a context, the
                ' default one posts to a thread-pool thread.
                RaiseEvent InsuranceCoverageAddToLedgerCompleted(Me, New InsuranceCoverageAddToLedgerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/LedgerProofOfInsuranceUpdate", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LedgerProofOfInsuranceUpdate(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal LedgerID As Integer, ByVal sPolicyNumber As String, ByVal sDescription As String, ByVal dcCoverageLevel As Decimal, ByVal dStartDate As Date, ByVal dEndDate As Date, ByVal bCancel As Boolean) As System.Data.DataSet
            ' Eleven values are sent by position: LedgerID at index 4, sPolicyNumber at 5,
            ' sDescription at 6, dcCoverageLevel at 7, dStartDate at 8, dEndDate at 9 and bCancel
            ' at 10. The two Date values sit side by side, so passing them in the wrong order
            ' compiles silently.
            Dim results() As Object = Me.Invoke("LedgerProofOfInsuranceUpdate", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, LedgerID, sPolicyNumber, sDescription, dcCoverageLevel, dStartDate, dEndDate, bCancel})
            ' No check is made here that dEndDate is not before dStartDate or that dcCoverageLevel
            ' lies in any range; the returned DataSet carries whatever the service decides.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub LedgerProofOfInsuranceUpdateAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal LedgerID As Integer, ByVal sPolicyNumber As String, ByVal sDescription As String, ByVal dcCoverageLevel As Decimal, ByVal dStartDate As Date, ByVal dEndDate As Date, ByVal bCancel As Boolean)
            ' bCancel travels as an ordinary Boolean in the last slot on both the sync and async
            ' paths.
            Me.LedgerProofOfInsuranceUpdateAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, LedgerID, sPolicyNumber, sDescription, dcCoverageLevel, dStartDate, dEndDate, bCancel, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub LedgerProofOfInsuranceUpdateAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal LedgerID As Integer, ByVal sPolicyNumber As String, ByVal sDescription As String, ByVal dcCoverageLevel As Decimal, ByVal dStartDate As Date, ByVal dEndDate As Date, ByVal bCancel As Boolean, ByVal userState As Object)
            ' A single delegate serves every LedgerProofOfInsuranceUpdateAsync call on this proxy,
            ' so userState is the only per-call marker.
            If (Me.LedgerProofOfInsuranceUpdateOperationCompleted Is Nothing) Then
                Me.LedgerProofOfInsuranceUpdateOperationCompleted = AddressOf Me.OnLedgerProofOfInsuranceUpdateOperationCompleted
            End If
            ' The Decimal is boxed into the array and written as an xsd decimal, so the coverage
            ' level is not rounded through floating point on its way out.
            Me.InvokeAsync("LedgerProofOfInsuranceUpdate", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, LedgerID, sPolicyNumber, sDescription, dcCoverageLevel, dStartDate, dEndDate, bCancel}, Me.LedgerProofOfInsuranceUpdateOperationCompleted, userState)
        End Sub
        
        Private Sub OnLedgerProofOfInsuranceUpdateOperationCompleted(ByVal arg As Object)
            ' Skips the args allocation when LedgerProofOfInsuranceUpdateCompleted has no handler.
            If (Not (Me.LedgerProofOfInsuranceUpdateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Cancelled is True only when the call was cancelled through the base class; the
                ' handler still fires in that case.
                RaiseEvent LedgerProofOfInsuranceUpdateCompleted(Me, New LedgerProofOfInsuranceUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/EmployeeLogin", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EmployeeLogin(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sEmployeeLogin As String, ByVal sEmployeePassword As String) As System.Data.DataSet
            ' Two credential layers travel in one request: the corporate code, location, user name
            ' and password, then sEmployeeLogin and sEmployeePassword at indexes 4 and 5. Nothing
            ' from the response is stored on the proxy, so later calls must send the corporate
            ' credentials again.
            Dim results() As Object = Me.Invoke("EmployeeLogin", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, sEmployeeLogin, sEmployeePassword})
            ' A rejected employee login reaches the caller either as a SoapException or inside the
            ' DataSet, depending on the service; this method does not inspect it.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub EmployeeLoginAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sEmployeeLogin As String, ByVal sEmployeePassword As String)
            ' Forwards the six login values with no state object.
            Me.EmployeeLoginAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, sEmployeeLogin, sEmployeePassword, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub EmployeeLoginAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sEmployeeLogin As String, ByVal sEmployeePassword As String, ByVal userState As Object)
            If (Me.EmployeeLoginOperationCompleted Is Nothing) Then
                ' The delegate binds to OnEmployeeLoginOperationCompleted, so login completions
                ' surface only through EmployeeLoginCompleted.
                Me.EmployeeLoginOperationCompleted = AddressOf Me.OnEmployeeLoginOperationCompleted
            End If
            ' Both employee and corporate passwords sit in the array as plain strings until
            ' serialization, exactly as in the blocking call.
            Me.InvokeAsync("EmployeeLogin", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, sEmployeeLogin, sEmployeePassword}, Me.EmployeeLoginOperationCompleted, userState)
        End Sub
        
        Private Sub OnEmployeeLoginOperationCompleted(ByVal arg As Object)
            ' Without a subscriber, a failed asynchronous login goes unnoticed.
            If (Not (Me.EmployeeLoginCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The UserState handed back is the object passed to EmployeeLoginAsync, or Nothing
                ' when the shorter overload was used.
                RaiseEvent EmployeeLoginCompleted(Me, New EmployeeLoginCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/SiteSearchByPostalCode", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SiteSearchByPostalCode(ByVal sCorpCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sPostalCode As String, ByVal iCountry As Integer, ByVal bMiles As Boolean) As System.Data.DataSet
            ' Unlike most operations here, no location code is sent, so slot 1 holds
            ' sCorpUserName. An argument list copied from another method would shift every value
            ' by one and still compile. iCountry and bMiles go out unconverted, and this client
            ' does no country lookup or distance-unit conversion.
            Dim results() As Object = Me.Invoke("SiteSearchByPostalCode", New Object() {sCorpCode, sCorpUserName, sCorpPassword, sPostalCode, iCountry, bMiles})
            ' The search results come back as one DataSet; an empty result set is not
            ' distinguished from a successful search with no matches.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SiteSearchByPostalCodeAsync(ByVal sCorpCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sPostalCode As String, ByVal iCountry As Integer, ByVal bMiles As Boolean)
            ' Forwards the six search values with a Nothing state.
            Me.SiteSearchByPostalCodeAsync(sCorpCode, sCorpUserName, sCorpPassword, sPostalCode, iCountry, bMiles, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SiteSearchByPostalCodeAsync(ByVal sCorpCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sPostalCode As String, ByVal iCountry As Integer, ByVal bMiles As Boolean, ByVal userState As Object)
            If (Me.SiteSearchByPostalCodeOperationCompleted Is Nothing) Then
                ' Cached after the first async search and reused by every later
                ' SiteSearchByPostalCodeAsync call on this proxy.
                Me.SiteSearchByPostalCodeOperationCompleted = AddressOf Me.OnSiteSearchByPostalCodeOperationCompleted
            End If
            ' The array mirrors the synchronous signature, with no location code, so the same slot
            ' order holds here.
            Me.InvokeAsync("SiteSearchByPostalCode", New Object() {sCorpCode, sCorpUserName, sCorpPassword, sPostalCode, iCountry, bMiles}, Me.SiteSearchByPostalCodeOperationCompleted, userState)
        End Sub
        
        Private Sub OnSiteSearchByPostalCodeOperationCompleted(ByVal arg As Object)
            ' The completion is dropped when SiteSearchByPostalCodeCompleted has no handler.
            If (Not (Me.SiteSearchByPostalCodeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The DataSet travels inside Results; when Error is set, handlers should not
                ' expect a DataSet there.
                RaiseEvent SiteSearchByPostalCodeCompleted(Me, New SiteSearchByPostalCodeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/UnitTypePriceList", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UnitTypePriceList(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String) As System.Data.DataSet
            ' Same four identifying values as the discount and insurance queries; each is sent as
            ' a string as given, with no trimming or validation here.
            Dim results() As Object = Me.Invoke("UnitTypePriceList", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword})
            ' The cast is the only processing of the response; any price columns are read by the
            ' caller.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub UnitTypePriceListAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String)
            ' Forwards to the overload below with no state.
            Me.UnitTypePriceListAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UnitTypePriceListAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal userState As Object)
            If (Me.UnitTypePriceListOperationCompleted Is Nothing) Then
                ' The delegate is created on the first async price-list call and reused
                ' afterwards.
                Me.UnitTypePriceListOperationCompleted = AddressOf Me.OnUnitTypePriceListOperationCompleted
            End If
            ' InvokeAsync resolves the layout from UnitTypePriceList, so that function and this
            ' array must keep the same parameter order.
            Me.InvokeAsync("UnitTypePriceList", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword}, Me.UnitTypePriceListOperationCompleted, userState)
        End Sub
        
        Private Sub OnUnitTypePriceListOperationCompleted(ByVal arg As Object)
            ' Raises nothing when UnitTypePriceListCompleted has no handler.
            If (Not (Me.UnitTypePriceListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A handler of UnitTypePriceListCompleted never receives results of the _v2
                ' operation, which raises its own event.
                RaiseEvent UnitTypePriceListCompleted(Me, New UnitTypePriceListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/UnitTypePriceList_v2", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UnitTypePriceList_v2(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String) As System.Data.DataSet
            ' UnitTypePriceList_v2 is a separate SOAP operation with the same four inputs.
            ' Switching callers between the two changes only which operation name is sent, and any
            ' difference in the returned tables comes from the service.
            Dim results() As Object = Me.Invoke("UnitTypePriceList_v2", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword})
            ' Returned as is, like UnitTypePriceList; the two DataSets are not reconciled here.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub UnitTypePriceList_v2Async(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String)
            ' No state object is sent, so one call at a time per proxy.
            Me.UnitTypePriceList_v2Async(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UnitTypePriceList_v2Async(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal userState As Object)
            If (Me.UnitTypePriceList_v2OperationCompleted Is Nothing) Then
                ' A completion delegate separate from UnitTypePriceList's keeps the two
                ' operations' events apart.
                Me.UnitTypePriceList_v2OperationCompleted = AddressOf Me.OnUnitTypePriceList_v2OperationCompleted
            End If
            ' Same four-slot array as the synchronous _v2 call.
            Me.InvokeAsync("UnitTypePriceList_v2", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword}, Me.UnitTypePriceList_v2OperationCompleted, userState)
        End Sub
        
        Private Sub OnUnitTypePriceList_v2OperationCompleted(ByVal arg As Object)
            ' Raises only for subscribers of UnitTypePriceList_v2Completed.
            If (Not (Me.UnitTypePriceList_v2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The args pair Results with the caller's userState for matching.
                RaiseEvent UnitTypePriceList_v2Completed(Me, New UnitTypePriceList_v2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/CorpUserList", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CorpUserList(ByVal sCorpCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sUsagePassword As String) As System.Data.DataSet
            ' No location code is sent here either. sUsagePassword follows sCorpPassword at index
            ' 3, and since both are String, swapping them at a call site compiles silently.
            Dim results() As Object = Me.Invoke("CorpUserList", New Object() {sCorpCode, sCorpUserName, sCorpPassword, sUsagePassword})
            ' The whole user list returns in one DataSet, with no paging on this side.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CorpUserListAsync(ByVal sCorpCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sUsagePassword As String)
            ' Forwards the four values with a Nothing state.
            Me.CorpUserListAsync(sCorpCode, sCorpUserName, sCorpPassword, sUsagePassword, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CorpUserListAsync(ByVal sCorpCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sUsagePassword As String, ByVal userState As Object)
            If (Me.CorpUserListOperationCompleted Is Nothing) Then
                ' Cached on first use and shared by later CorpUserListAsync calls on this proxy.
                Me.CorpUserListOperationCompleted = AddressOf Me.OnCorpUserListOperationCompleted
            End If
            ' The order is code, user name, password, then usage password, matching CorpUserList.
            Me.InvokeAsync("CorpUserList", New Object() {sCorpCode, sCorpUserName, sCorpPassword, sUsagePassword}, Me.CorpUserListOperationCompleted, userState)
        End Sub
        
        Private Sub OnCorpUserListOperationCompleted(ByVal arg As Object)
            ' The completion is discarded when CorpUserListCompleted has no handler.
            If (Not (Me.CorpUserListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled reach the handler rather than being thrown.
                RaiseEvent CorpUserListCompleted(Me, New CorpUserListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/EmployeeList", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EmployeeList(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sUsagePassword As String) As System.Data.DataSet
            ' Unlike CorpUserList, this one includes the location code, so sUsagePassword moves to
            ' index 4.
            Dim results() As Object = Me.Invoke("EmployeeList", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, sUsagePassword})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub EmployeeListAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sUsagePassword As String)
            ' Forwards the five values with no state object.
            Me.EmployeeListAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, sUsagePassword, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub EmployeeListAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sUsagePassword As String, ByVal userState As Object)
            If (Me.EmployeeListOperationCompleted Is Nothing) Then
                ' One delegate per proxy serves every EmployeeListAsync call.
                Me.EmployeeListOperationCompleted = AddressOf Me.OnEmployeeListOperationCompleted
            End If
            ' Keeps the synchronous order, with the location code at index 1.
            Me.InvokeAsync("EmployeeList", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, sUsagePassword}, Me.EmployeeListOperationCompleted, userState)
        End Sub
        
        Private Sub OnEmployeeListOperationCompleted(ByVal arg As Object)
            ' Nothing is raised without a subscriber to EmployeeListCompleted.
            If (Not (Me.EmployeeListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results carries the employee DataSet unless Error is set or Cancelled is True.
                RaiseEvent EmployeeListCompleted(Me, New EmployeeListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/CorpUserSecurityUnlock", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CorpUserSecurityUnlock(ByVal sCorpCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sUsagePassword As String, ByVal CorpUserID As Integer) As System.Data.DataSet
            ' CorpUserID is boxed into slot 4 after the usage password; no location code is sent.
            ' Any Integer is accepted, including zero or negative ids, and what happens then is up
            ' to the service.
            Dim results() As Object = Me.Invoke("CorpUserSecurityUnlock", New Object() {sCorpCode, sCorpUserName, sCorpPassword, sUsagePassword, CorpUserID})
            ' Whether the unlock succeeded must be read from the returned DataSet or from a thrown
            ' SoapException.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CorpUserSecurityUnlockAsync(ByVal sCorpCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sUsagePassword As String, ByVal CorpUserID As Integer)
            ' Forwards the five values, with CorpUserID last, and a Nothing state.
            Me.CorpUserSecurityUnlockAsync(sCorpCode, sCorpUserName, sCorpPassword, sUsagePassword, CorpUserID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CorpUserSecurityUnlockAsync(ByVal sCorpCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sUsagePassword As String, ByVal CorpUserID As Integer, ByVal userState As Object)
            If (Me.CorpUserSecurityUnlockOperationCompleted Is Nothing) Then
                ' Created on the first async unlock call and reused afterwards.
                Me.CorpUserSecurityUnlockOperationCompleted = AddressOf Me.OnCorpUserSecurityUnlockOperationCompleted
            End If
            ' Same five-slot array as CorpUserSecurityUnlock, with CorpUserID at index 4.
            Me.InvokeAsync("CorpUserSecurityUnlock", New Object() {sCorpCode, sCorpUserName, sCorpPassword, sUsagePassword, CorpUserID}, Me.CorpUserSecurityUnlockOperationCompleted, userState)
        End Sub
        
        Private Sub OnCorpUserSecurityUnlockOperationCompleted(ByVal arg As Object)
            ' Raises only when CorpUserSecurityUnlockCompleted has a handler.
            If (Not (Me.CorpUserSecurityUnlockCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The caller's userState comes back so the handler can tell which unlock finished.
                RaiseEvent CorpUserSecurityUnlockCompleted(Me, New CorpUserSecurityUnlockCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/EmployeeSecurityUnlock", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EmployeeSecurityUnlock(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sUsagePassword As String, ByVal EmployeeID As Integer) As System.Data.DataSet
            ' With the location code included, EmployeeID lands at index 5, after sUsagePassword.
            ' Any Integer is sent unchecked.
            Dim results() As Object = Me.Invoke("EmployeeSecurityUnlock", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, sUsagePassword, EmployeeID})
            ' Slot 0 is cast like every other result; a non-DataSet value would throw
            ' InvalidCastException here.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
    End Class
    
End Namespace
