' Client-side SOAP proxy methods for a call-center web service, covering the SiteLinkeSign lease,
' document and download-URL operations, form listing, employee login, billing-date charges,
' discount-plan maintenance and a reservation-fee call that carries card details. Every operation
' follows the same path: a synchronous function posts the arguments through Invoke and casts the
' first result to a DataSet. Of its two Async overloads, the shorter forwards with a Nothing user
' state, and the longer lazily builds a cached callback delegate and calls InvokeAsync. A private
' completion handler then turns InvokeCompletedEventArgs into a typed event.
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
        ''' Completion callback for SiteLinkeSignCreateLeaseURL, handed to InvokeAsync as a
        ''' SendOrPostCallback, so the framework delivers its InvokeCompletedEventArgs typed only as
        ''' Object.
        ''' </summary>
        Private Sub OnSiteLinkeSignCreateLeaseURLOperationCompleted(ByVal arg As Object)
            ' SiteLinkeSignCreateLeaseURLCompletedEvent is the backing delegate VB generates for
            ' the event; testing it first skips building the event args when nobody has
            ' subscribed, since RaiseEvent would do nothing in that case anyway.
            If (Not (Me.SiteLinkeSignCreateLeaseURLCompletedEvent) Is Nothing) Then
                ' The cast matches what InvokeAsync reports on completion; it succeeds even when
                ' the call failed or was cancelled, because those outcomes travel inside the same
                ' object.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error carries any SOAP fault or transport exception instead of it being thrown
                ' on the caller's thread, so subscribers must look at Error and Cancelled before
                ' trusting anything read from Results.
                RaiseEvent SiteLinkeSignCreateLeaseURLCompleted(Me, New SiteLinkeSignCreateLeaseURLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/SiteLinkeSignCreateLeaseURL_v2", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SiteLinkeSignCreateLeaseURL_v2(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iTenantID As Integer, ByVal iLedgerID As Integer, ByVal sFormIdsCommaDelimited As String, ByVal sReturnUrl As String) As System.Data.DataSet
            ' Invoke looks this proxy method up by the given name and reads its
            ' SoapDocumentMethodAttribute, so the string must equal the method name exactly; the
            ' array is serialized by position against the method's parameters, so its order must
            ' match the signature. A SOAP fault surfaces here as a thrown SoapException.
            Dim results() As Object = Me.Invoke("SiteLinkeSignCreateLeaseURL_v2", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iTenantID, iLedgerID, sFormIdsCommaDelimited, sReturnUrl})
            ' Index 0 holds the operation's return value; CType throws InvalidCastException if the
            ' response element did not deserialize as a DataSet, and an empty result element comes
            ' back as Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SiteLinkeSignCreateLeaseURL_v2Async(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iTenantID As Integer, ByVal iLedgerID As Integer, ByVal sFormIdsCommaDelimited As String, ByVal sReturnUrl As String)
            ' Passing Nothing as userState leaves the completion event without any token to tell
            ' this call apart from other pending calls of the same operation on this proxy.
            Me.SiteLinkeSignCreateLeaseURL_v2Async(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iTenantID, iLedgerID, sFormIdsCommaDelimited, sReturnUrl, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SiteLinkeSignCreateLeaseURL_v2Async(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iTenantID As Integer, ByVal iLedgerID As Integer, ByVal sFormIdsCommaDelimited As String, ByVal sReturnUrl As String, ByVal userState As Object)
            ' The delegate is created on the first async call and reused by every later one, so
            ' all concurrent calls of this operation share one completion handler and can only be
            ' told apart by userState.
            If (Me.SiteLinkeSignCreateLeaseURL_v2OperationCompleted Is Nothing) Then
                Me.SiteLinkeSignCreateLeaseURL_v2OperationCompleted = AddressOf Me.OnSiteLinkeSignCreateLeaseURL_v2OperationCompleted
            End If
            ' Returns at once while the exchange runs in the background; completion is posted
            ' through the synchronization context current at this point, so a caller on a UI
            ' thread receives the event on that thread. The eight arguments keep the synchronous
            ' method's order.
            Me.InvokeAsync("SiteLinkeSignCreateLeaseURL_v2", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iTenantID, iLedgerID, sFormIdsCommaDelimited, sReturnUrl}, Me.SiteLinkeSignCreateLeaseURL_v2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the background completion of SiteLinkeSignCreateLeaseURL_v2 into its typed event;
        ''' it runs after the exchange has ended, whether it succeeded, faulted or was cancelled.
        ''' </summary>
        Private Sub OnSiteLinkeSignCreateLeaseURL_v2OperationCompleted(ByVal arg As Object)
            ' No subscriber means the result, including any error, is dropped silently, so callers
            ' that need the outcome must attach to the event before calling the Async method.
            If (Not (Me.SiteLinkeSignCreateLeaseURL_v2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' UserState is handed back unchanged, letting the subscriber match this completion
                ' to the call that started it.
                RaiseEvent SiteLinkeSignCreateLeaseURL_v2Completed(Me, New SiteLinkeSignCreateLeaseURL_v2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/SiteLinkeSignCreateDocumentURL", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SiteLinkeSignCreateDocumentURL(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iTenantID As Integer, ByVal iLedgerID As Integer, ByVal iFormId As Integer, ByVal sReturnUrl As String) As System.Data.DataSet
            ' Same eight-argument shape as the v2 lease call except that a single Integer iFormId
            ' takes the place of the comma-delimited string, so it is written as a numeric element
            ' rather than text.
            Dim results() As Object = Me.Invoke("SiteLinkeSignCreateDocumentURL", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iTenantID, iLedgerID, iFormId, sReturnUrl})
            ' As with every operation here, the service's reply is only exposed as a loosely typed
            ' DataSet; table and column names are not checked by this proxy.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SiteLinkeSignCreateDocumentURLAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iTenantID As Integer, ByVal iLedgerID As Integer, ByVal iFormId As Integer, ByVal sReturnUrl As String)
            ' Forwards with a Nothing user state; the nine-parameter overload below does the real
            ' work.
            Me.SiteLinkeSignCreateDocumentURLAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iTenantID, iLedgerID, iFormId, sReturnUrl, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SiteLinkeSignCreateDocumentURLAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iTenantID As Integer, ByVal iLedgerID As Integer, ByVal iFormId As Integer, ByVal sReturnUrl As String, ByVal userState As Object)
            ' Lazy creation here means the first async call on a proxy instance pays for building
            ' the delegate, and no later call rebuilds it.
            If (Me.SiteLinkeSignCreateDocumentURLOperationCompleted Is Nothing) Then
                Me.SiteLinkeSignCreateDocumentURLOperationCompleted = AddressOf Me.OnSiteLinkeSignCreateDocumentURLOperationCompleted
            End If
            ' The operation name string must stay identical to the synchronous method's name,
            ' because InvokeAsync resolves the SOAP metadata through it just as Invoke does.
            Me.InvokeAsync("SiteLinkeSignCreateDocumentURL", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iTenantID, iLedgerID, iFormId, sReturnUrl}, Me.SiteLinkeSignCreateDocumentURLOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for SiteLinkeSignCreateDocumentURL, reached only through the cached
        ''' delegate set in the Async overload above.
        ''' </summary>
        Private Sub OnSiteLinkeSignCreateDocumentURLOperationCompleted(ByVal arg As Object)
            If (Not (Me.SiteLinkeSignCreateDocumentURLCompletedEvent) Is Nothing) Then
                ' Results, Error, Cancelled and UserState are copied as they stand into the typed
                ' args, which own exposing the DataSet to subscribers.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SiteLinkeSignCreateDocumentURLCompleted(Me, New SiteLinkeSignCreateDocumentURLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/SiteLinkeSignGenerateDownloadUrl", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SiteLinkeSignGenerateDownloadUrl(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal documentId As String) As System.Data.DataSet
            ' Unlike the two URL-creation calls, this one takes only the four corp values plus a
            ' documentId sent as a string, so no tenant or ledger ids are involved.
            Dim results() As Object = Me.Invoke("SiteLinkeSignGenerateDownloadUrl", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, documentId})
            ' A Nothing return is passed straight through to the caller without any check.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SiteLinkeSignGenerateDownloadUrlAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal documentId As String)
            ' Convenience overload that forwards with a Nothing user state.
            Me.SiteLinkeSignGenerateDownloadUrlAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, documentId, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SiteLinkeSignGenerateDownloadUrlAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal documentId As String, ByVal userState As Object)
            ' Checking for Nothing before assigning keeps one delegate instance per proxy for this
            ' operation instead of allocating one per call.
            If (Me.SiteLinkeSignGenerateDownloadUrlOperationCompleted Is Nothing) Then
                Me.SiteLinkeSignGenerateDownloadUrlOperationCompleted = AddressOf Me.OnSiteLinkeSignGenerateDownloadUrlOperationCompleted
            End If
            ' The five values travel in the same order as the synchronous signature; reordering
            ' them would put each value under the wrong request element.
            Me.InvokeAsync("SiteLinkeSignGenerateDownloadUrl", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, documentId}, Me.SiteLinkeSignGenerateDownloadUrlOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for SiteLinkeSignGenerateDownloadUrl; its argument is always the
        ''' InvokeCompletedEventArgs produced by InvokeAsync.
        ''' </summary>
        Private Sub OnSiteLinkeSignGenerateDownloadUrlOperationCompleted(ByVal arg As Object)
            If (Not (Me.SiteLinkeSignGenerateDownloadUrlCompletedEvent) Is Nothing) Then
                ' Cast back from Object because SendOrPostCallback only carries an untyped state
                ' argument.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SiteLinkeSignGenerateDownloadUrlCompleted(Me, New SiteLinkeSignGenerateDownloadUrlCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/FormsRetrieve", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function FormsRetrieve(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String) As System.Data.DataSet
            ' The smallest request in this group: only the four corp values, serialized in the
            ' order corp code, location code, user name, password.
            Dim results() As Object = Me.Invoke("FormsRetrieve", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword})
            ' The DataSet returned is whatever the service placed in the response; an empty form
            ' list still arrives as a DataSet unless the service omits the element.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub FormsRetrieveAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String)
            ' Forwards with a Nothing user state.
            Me.FormsRetrieveAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub FormsRetrieveAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal userState As Object)
            ' The delegate field for this operation is filled on first use and reused afterwards.
            If (Me.FormsRetrieveOperationCompleted Is Nothing) Then
                Me.FormsRetrieveOperationCompleted = AddressOf Me.OnFormsRetrieveOperationCompleted
            End If
            ' Any exception from the background exchange is captured for the completion event
            ' rather than thrown from this call.
            Me.InvokeAsync("FormsRetrieve", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword}, Me.FormsRetrieveOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for FormsRetrieve.
        ''' </summary>
        Private Sub OnFormsRetrieveOperationCompleted(ByVal arg As Object)
            If (Not (Me.FormsRetrieveCompletedEvent) Is Nothing) Then
                ' The same cast pattern as every other handler in this proxy; each handler differs
                ' only in which event and args type it uses.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent FormsRetrieveCompleted(Me, New FormsRetrieveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/EmployeeLoginCCC", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EmployeeLoginCCC(ByVal sCorpCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sUsagePassword As String) As System.Data.DataSet
            ' This operation takes no sLocationCode, so its array is one shorter than the other
            ' corp-level calls and the usage password sits in the fourth slot; copying an argument
            ' list from another method here would shift every value.
            Dim results() As Object = Me.Invoke("EmployeeLoginCCC", New Object() {sCorpCode, sCorpUserName, sCorpPassword, sUsagePassword})
            ' A login result comes back as a DataSet like every other call; success or failure has
            ' to be read from its contents, since only SOAP faults throw.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub EmployeeLoginCCCAsync(ByVal sCorpCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sUsagePassword As String)
            ' Forwards with a Nothing user state.
            Me.EmployeeLoginCCCAsync(sCorpCode, sCorpUserName, sCorpPassword, sUsagePassword, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub EmployeeLoginCCCAsync(ByVal sCorpCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sUsagePassword As String, ByVal userState As Object)
            ' Cached delegate for EmployeeLoginCCC, created once per proxy instance.
            If (Me.EmployeeLoginCCCOperationCompleted Is Nothing) Then
                Me.EmployeeLoginCCCOperationCompleted = AddressOf Me.OnEmployeeLoginCCCOperationCompleted
            End If
            ' Arguments keep the four-value order of the synchronous login method.
            Me.InvokeAsync("EmployeeLoginCCC", New Object() {sCorpCode, sCorpUserName, sCorpPassword, sUsagePassword}, Me.EmployeeLoginCCCOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for EmployeeLoginCCC.
        ''' </summary>
        Private Sub OnEmployeeLoginCCCOperationCompleted(ByVal arg As Object)
            If (Not (Me.EmployeeLoginCCCCompletedEvent) Is Nothing) Then
                ' Error is set instead of an exception being thrown, so a failed login surfaces to
                ' subscribers only through the args.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent EmployeeLoginCCCCompleted(Me, New EmployeeLoginCCCCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/CustomBillingDateCharges", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CustomBillingDateCharges(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sUsagePassword As String, ByVal dBillingDate As Date) As System.Data.DataSet
            ' dBillingDate is serialized by XmlSerializer as an xs:dateTime whose offset follows
            ' its Kind: Local values carry the machine's offset, Utc values a Z, and Unspecified
            ' values no offset, so the server may read the same clock time differently.
            Dim results() As Object = Me.Invoke("CustomBillingDateCharges", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, sUsagePassword, dBillingDate})
            ' The cast assumes the service answers with a DataSet, as every other operation here
            ' does.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CustomBillingDateChargesAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sUsagePassword As String, ByVal dBillingDate As Date)
            ' Forwards with a Nothing user state.
            Me.CustomBillingDateChargesAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, sUsagePassword, dBillingDate, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CustomBillingDateChargesAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sUsagePassword As String, ByVal dBillingDate As Date, ByVal userState As Object)
            ' Delegate built once and shared by all async billing-date calls on this proxy.
            If (Me.CustomBillingDateChargesOperationCompleted Is Nothing) Then
                Me.CustomBillingDateChargesOperationCompleted = AddressOf Me.OnCustomBillingDateChargesOperationCompleted
            End If
            ' The Date travels by value in the sixth slot, following the same serialization rule
            ' as the synchronous call.
            Me.InvokeAsync("CustomBillingDateCharges", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, sUsagePassword, dBillingDate}, Me.CustomBillingDateChargesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for CustomBillingDateCharges.
        ''' </summary>
        Private Sub OnCustomBillingDateChargesOperationCompleted(ByVal arg As Object)
            If (Not (Me.CustomBillingDateChargesCompletedEvent) Is Nothing) Then
                ' Cast from the untyped callback state back to the framework's completion args.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CustomBillingDateChargesCompleted(Me, New CustomBillingDateChargesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/DiscountPlanUpdate", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DiscountPlanUpdate(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sConcessionIDs As String, ByVal iShowOn As Integer, ByVal dcMaxOccPct As Decimal, ByVal sPlanStrt As String, ByVal sPlanEnd As String, ByVal iAvailableAt As Integer, ByVal iDisabled As Integer, ByVal iExcludeIfLessThanUnitsTotal As Integer, ByVal iExcludeIfMoreThanUnitsTotal As String, ByVal dcMaxOccPctExcludeIfMoreThanUnitsTotal As Decimal, ByVal sConcessionUnitTypeIDs As String, ByVal iConcessionUnitTypeOverwrite As Integer) As System.Data.DataSet
            ' The wrapped request carries sixteen child elements in exactly this order. Decimals
            ' go out culture-invariant, so a dcMaxOccPct of 85.5 is written as 85.5 even where the
            ' local culture would print 85,5. sPlanStrt and sPlanEnd are plain strings, sent
            ' exactly as given with no date conversion here.
            Dim results() As Object = Me.Invoke("DiscountPlanUpdate", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, sConcessionIDs, iShowOn, dcMaxOccPct, sPlanStrt, sPlanEnd, iAvailableAt, iDisabled, iExcludeIfLessThanUnitsTotal, iExcludeIfMoreThanUnitsTotal, dcMaxOccPctExcludeIfMoreThanUnitsTotal, sConcessionUnitTypeIDs, iConcessionUnitTypeOverwrite})
            ' The DataSet reply is returned without inspection; whether the update took effect
            ' must be read from its contents.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub DiscountPlanUpdateAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sConcessionIDs As String, ByVal iShowOn As Integer, ByVal dcMaxOccPct As Decimal, ByVal sPlanStrt As String, ByVal sPlanEnd As String, ByVal iAvailableAt As Integer, ByVal iDisabled As Integer, ByVal iExcludeIfLessThanUnitsTotal As Integer, ByVal iExcludeIfMoreThanUnitsTotal As String, ByVal dcMaxOccPctExcludeIfMoreThanUnitsTotal As Decimal, ByVal sConcessionUnitTypeIDs As String, ByVal iConcessionUnitTypeOverwrite As Integer)
            ' Forwards all sixteen values plus a Nothing user state, making seventeen arguments
            ' for the overload below.
            Me.DiscountPlanUpdateAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, sConcessionIDs, iShowOn, dcMaxOccPct, sPlanStrt, sPlanEnd, iAvailableAt, iDisabled, iExcludeIfLessThanUnitsTotal, iExcludeIfMoreThanUnitsTotal, dcMaxOccPctExcludeIfMoreThanUnitsTotal, sConcessionUnitTypeIDs, iConcessionUnitTypeOverwrite, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DiscountPlanUpdateAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sConcessionIDs As String, ByVal iShowOn As Integer, ByVal dcMaxOccPct As Decimal, ByVal sPlanStrt As String, ByVal sPlanEnd As String, ByVal iAvailableAt As Integer, ByVal iDisabled As Integer, ByVal iExcludeIfLessThanUnitsTotal As Integer, ByVal iExcludeIfMoreThanUnitsTotal As String, ByVal dcMaxOccPctExcludeIfMoreThanUnitsTotal As Decimal, ByVal sConcessionUnitTypeIDs As String, ByVal iConcessionUnitTypeOverwrite As Integer, ByVal userState As Object)
            ' Cached delegate for DiscountPlanUpdate, created on first use.
            If (Me.DiscountPlanUpdateOperationCompleted Is Nothing) Then
                Me.DiscountPlanUpdateOperationCompleted = AddressOf Me.OnDiscountPlanUpdateOperationCompleted
            End If
            ' Sixteen values in signature order; the comma-delimited id strings are not split or
            ' checked here, so a value such as 3,7,12 goes out exactly as typed.
            Me.InvokeAsync("DiscountPlanUpdate", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, sConcessionIDs, iShowOn, dcMaxOccPct, sPlanStrt, sPlanEnd, iAvailableAt, iDisabled, iExcludeIfLessThanUnitsTotal, iExcludeIfMoreThanUnitsTotal, dcMaxOccPctExcludeIfMoreThanUnitsTotal, sConcessionUnitTypeIDs, iConcessionUnitTypeOverwrite}, Me.DiscountPlanUpdateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for DiscountPlanUpdate.
        ''' </summary>
        Private Sub OnDiscountPlanUpdateOperationCompleted(ByVal arg As Object)
            If (Not (Me.DiscountPlanUpdateCompletedEvent) Is Nothing) Then
                ' Same cast as every other handler; the args object is produced by InvokeAsync.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DiscountPlanUpdateCompleted(Me, New DiscountPlanUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/DiscountPlanUnitTypesList", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DiscountPlanUnitTypesList(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sConcessionIDs As String) As System.Data.DataSet
            ' sConcessionIDs is passed through as one string; this proxy neither splits nor
            ' validates the list before sending it.
            Dim results() As Object = Me.Invoke("DiscountPlanUnitTypesList", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, sConcessionIDs})
            ' Returns the service's DataSet as is, or Nothing if the response had no result.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub DiscountPlanUnitTypesListAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sConcessionIDs As String)
            ' Forwards with a Nothing user state.
            Me.DiscountPlanUnitTypesListAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, sConcessionIDs, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DiscountPlanUnitTypesListAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sConcessionIDs As String, ByVal userState As Object)
            ' Delegate created on the first async list call and reused afterwards.
            If (Me.DiscountPlanUnitTypesListOperationCompleted Is Nothing) Then
                Me.DiscountPlanUnitTypesListOperationCompleted = AddressOf Me.OnDiscountPlanUnitTypesListOperationCompleted
            End If
            ' Five values, kept in the synchronous method's order.
            Me.InvokeAsync("DiscountPlanUnitTypesList", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, sConcessionIDs}, Me.DiscountPlanUnitTypesListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for DiscountPlanUnitTypesList.
        ''' </summary>
        Private Sub OnDiscountPlanUnitTypesListOperationCompleted(ByVal arg As Object)
            If (Not (Me.DiscountPlanUnitTypesListCompletedEvent) Is Nothing) Then
                ' Cast back from the untyped callback argument.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DiscountPlanUnitTypesListCompleted(Me, New DiscountPlanUnitTypesListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/DiscountPlanUpdateSimple", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DiscountPlanUpdateSimple(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sConcessionIDs As String, ByVal iDisabled As Integer, ByVal sConcessionUnitTypeIDs As String, ByVal iConcessionUnitTypeOverwrite As Integer) As System.Data.DataSet
            ' A reduced form of DiscountPlanUpdate carrying only the ids, the disabled flag and
            ' the unit-type fields, eight values in all; the omitted plan settings are simply not
            ' sent.
            Dim results() As Object = Me.Invoke("DiscountPlanUpdateSimple", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, sConcessionIDs, iDisabled, sConcessionUnitTypeIDs, iConcessionUnitTypeOverwrite})
            ' The reply is returned unchecked, as for the full update.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub DiscountPlanUpdateSimpleAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sConcessionIDs As String, ByVal iDisabled As Integer, ByVal sConcessionUnitTypeIDs As String, ByVal iConcessionUnitTypeOverwrite As Integer)
            ' Forwards with a Nothing user state.
            Me.DiscountPlanUpdateSimpleAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, sConcessionIDs, iDisabled, sConcessionUnitTypeIDs, iConcessionUnitTypeOverwrite, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DiscountPlanUpdateSimpleAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sConcessionIDs As String, ByVal iDisabled As Integer, ByVal sConcessionUnitTypeIDs As String, ByVal iConcessionUnitTypeOverwrite As Integer, ByVal userState As Object)
            ' Cached delegate for DiscountPlanUpdateSimple.
            If (Me.DiscountPlanUpdateSimpleOperationCompleted Is Nothing) Then
                Me.DiscountPlanUpdateSimpleOperationCompleted = AddressOf Me.OnDiscountPlanUpdateSimpleOperationCompleted
            End If
            ' Eight values in the same order as the synchronous call.
            Me.InvokeAsync("DiscountPlanUpdateSimple", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, sConcessionIDs, iDisabled, sConcessionUnitTypeIDs, iConcessionUnitTypeOverwrite}, Me.DiscountPlanUpdateSimpleOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for DiscountPlanUpdateSimple.
        ''' </summary>
        Private Sub OnDiscountPlanUpdateSimpleOperationCompleted(ByVal arg As Object)
            If (Not (Me.DiscountPlanUpdateSimpleCompletedEvent) Is Nothing) Then
                ' Cast from Object back to the completion args produced by InvokeAsync.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DiscountPlanUpdateSimpleCompleted(Me, New DiscountPlanUpdateSimpleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/ReservationFeeAddWithSourceForMobileStorage", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReservationFeeAddWithSourceForMobileStorage(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iTenantID As Integer, ByVal iQTRentalId As Integer, ByVal dcAmount As Decimal, ByVal iCreditCardType As Integer, ByVal sCreditCardNumber As String, ByVal sCreditCardCVV As String, ByVal dExpirationDate As Date, ByVal sBillingName As String, ByVal sBillingAddress As String, ByVal sBillingZipCode As String, ByVal bTestMode As Boolean, ByVal iSource As Integer) As System.Data.DataSet
            ' Sixteen values go out in signature order, with the card number, CVV and billing
            ' details as ordinary string elements of the SOAP body. dcAmount is written
            ' culture-invariant, and dExpirationDate follows the same Kind-dependent dateTime rule
            ' as dBillingDate. bTestMode is sent as an xs:boolean.
            Dim results() As Object = Me.Invoke("ReservationFeeAddWithSourceForMobileStorage", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iTenantID, iQTRentalId, dcAmount, iCreditCardType, sCreditCardNumber, sCreditCardCVV, dExpirationDate, sBillingName, sBillingAddress, sBillingZipCode, bTestMode, iSource})
            ' Whether the fee was accepted must be read from the returned DataSet; only SOAP
            ' faults and transport failures throw from Invoke.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ReservationFeeAddWithSourceForMobileStorageAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iTenantID As Integer, ByVal iQTRentalId As Integer, ByVal dcAmount As Decimal, ByVal iCreditCardType As Integer, ByVal sCreditCardNumber As String, ByVal sCreditCardCVV As String, ByVal dExpirationDate As Date, ByVal sBillingName As String, ByVal sBillingAddress As String, ByVal sBillingZipCode As String, ByVal bTestMode As Boolean, ByVal iSource As Integer)
            ' Forwards all sixteen values with a Nothing user state.
            Me.ReservationFeeAddWithSourceForMobileStorageAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iTenantID, iQTRentalId, dcAmount, iCreditCardType, sCreditCardNumber, sCreditCardCVV, dExpirationDate, sBillingName, sBillingAddress, sBillingZipCode, bTestMode, iSource, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ReservationFeeAddWithSourceForMobileStorageAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iTenantID As Integer, ByVal iQTRentalId As Integer, ByVal dcAmount As Decimal, ByVal iCreditCardType As Integer, ByVal sCreditCardNumber As String, ByVal sCreditCardCVV As String, ByVal dExpirationDate As Date, ByVal sBillingName As String, ByVal sBillingAddress As String, ByVal sBillingZipCode As String, ByVal bTestMode As Boolean, ByVal iSource As Integer, ByVal userState As Object)
            ' Delegate built once per proxy and shared by every async reservation-fee call, so
            ' concurrent calls are told apart only by userState.
            If (Me.ReservationFeeAddWithSourceForMobileStorageOperationCompleted Is Nothing) Then
                Me.ReservationFeeAddWithSourceForMobileStorageOperationCompleted = AddressOf Me.OnReservationFeeAddWithSourceForMobileStorageOperationCompleted
            End If
            ' Sixteen values in signature order; as in the synchronous call, swapping two
            ' same-typed strings such as the card number and CVV would not be caught at compile
            ' time.
            Me.InvokeAsync("ReservationFeeAddWithSourceForMobileStorage", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iTenantID, iQTRentalId, dcAmount, iCreditCardType, sCreditCardNumber, sCreditCardCVV, dExpirationDate, sBillingName, sBillingAddress, sBillingZipCode, bTestMode, iSource}, Me.ReservationFeeAddWithSourceForMobileStorageOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for ReservationFeeAddWithSourceForMobileStorage.
        ''' </summary>
        Private Sub OnReservationFeeAddWithSourceForMobileStorageOperationCompleted(ByVal arg As Object)
            ' With no subscriber the outcome, including any error, is discarded.
            If (Not (Me.ReservationFeeAddWithSourceForMobileStorageCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args carry Results, Error, Cancelled and UserState unchanged for the
                ' subscriber to inspect.
                RaiseEvent ReservationFeeAddWithSourceForMobileStorageCompleted(Me, New ReservationFeeAddWithSourceForMobileStorageCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
