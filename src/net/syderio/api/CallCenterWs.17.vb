' Client-side SOAP proxy members that call remote web-service operations either by blocking until
' a DataSet comes back or by starting the call and reporting the outcome through a Completed
' event. Each operation uses the same three pieces. A function calls Invoke and casts the first
' result to DataSet. A short Async overload forwards with a Nothing user state. A full Async
' overload creates its completion delegate on first use and calls InvokeAsync. When an
' asynchronous call ends, a private On...OperationCompleted handler unwraps the framework's
' completion arguments and raises the matching event, but only if something has subscribed. Every
' operation here takes the corporate code, location code, user name and password as its first four
' arguments, so the credentials travel with each request.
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
        ''' Short form of the asynchronous competitor update. It forwards every value and passes
        ''' Nothing as the user state. No state object then exists to single out this call in
        ''' CancelAsync, and the completion event reports UserState as Nothing.
        ''' </summary>
        Public Overloads Sub CompetitorUpdateAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal CompetitorID As Integer, ByVal sName As String, ByVal sAddress1 As String, ByVal sAddress2 As String, ByVal sCity As String, ByVal sRegion As String, ByVal sPostalCode As String, ByVal sCountry As String, ByVal sPhone As String, ByVal sWebSiteURL As String, ByVal dcLongitude As Decimal, ByVal dcLatitude As Decimal, ByVal dcDistanceMiles As Decimal, ByVal dcRateScaleFactor As Decimal, ByVal iTotalUnits As Integer, ByVal iTotalArea As Integer, ByVal dcAdminFee As Decimal, ByVal bResidentManager As Boolean, ByVal bFence As Boolean, ByVal bClimateControl As Boolean, ByVal bMerchandise As Boolean, ByVal bInsuranceOffered As Boolean, ByVal bInsuranceRequired As Boolean, ByVal bAdminFeeRequired As Boolean, ByVal bSecDepRequired As Boolean, ByVal sComment As String)
            Me.CompetitorUpdateAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, CompetitorID, sName, sAddress1, sAddress2, sCity, sRegion, sPostalCode, sCountry, sPhone, sWebSiteURL, dcLongitude, dcLatitude, dcDistanceMiles, dcRateScaleFactor, iTotalUnits, iTotalArea, dcAdminFee, bResidentManager, bFence, bClimateControl, bMerchandise, bInsuranceOffered, bInsuranceRequired, bAdminFeeRequired, bSecDepRequired, sComment, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the competitor update without blocking. The thirty values are serialized by
        ''' position against the synchronous CompetitorUpdate signature, so the array below must
        ''' list them in the declared order. Swapping two values of the same type, for example
        ''' dcLongitude and dcLatitude, would still serialize without error but would send each
        ''' value in the other's element.
        ''' </summary>
        Public Overloads Sub CompetitorUpdateAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal CompetitorID As Integer, ByVal sName As String, ByVal sAddress1 As String, ByVal sAddress2 As String, ByVal sCity As String, ByVal sRegion As String, ByVal sPostalCode As String, ByVal sCountry As String, ByVal sPhone As String, ByVal sWebSiteURL As String, ByVal dcLongitude As Decimal, ByVal dcLatitude As Decimal, ByVal dcDistanceMiles As Decimal, ByVal dcRateScaleFactor As Decimal, ByVal iTotalUnits As Integer, ByVal iTotalArea As Integer, ByVal dcAdminFee As Decimal, ByVal bResidentManager As Boolean, ByVal bFence As Boolean, ByVal bClimateControl As Boolean, ByVal bMerchandise As Boolean, ByVal bInsuranceOffered As Boolean, ByVal bInsuranceRequired As Boolean, ByVal bAdminFeeRequired As Boolean, ByVal bSecDepRequired As Boolean, ByVal sComment As String, ByVal userState As Object)
            ' The completion delegate is created only on the first call and kept in a field. Later
            ' competitor updates through this proxy reuse the same SendOrPostCallback instead of
            ' allocating one per request.
            If (Me.CompetitorUpdateOperationCompleted Is Nothing) Then
                Me.CompetitorUpdateOperationCompleted = AddressOf Me.OnCompetitorUpdateOperationCompleted
            End If
            ' InvokeAsync finds the synchronous proxy method named by the first argument to get
            ' its SOAP metadata, sends the request in the background and returns at once. When the
            ' response or a failure arrives, the stored callback is posted through the
            ' synchronization context captured at this call, such as the UI thread of a Windows
            ' Forms application.
            Me.InvokeAsync("CompetitorUpdate", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, CompetitorID, sName, sAddress1, sAddress2, sCity, sRegion, sPostalCode, sCountry, sPhone, sWebSiteURL, dcLongitude, dcLatitude, dcDistanceMiles, dcRateScaleFactor, iTotalUnits, iTotalArea, dcAdminFee, bResidentManager, bFence, bClimateControl, bMerchandise, bInsuranceOffered, bInsuranceRequired, bAdminFeeRequired, bSecDepRequired, sComment}, Me.CompetitorUpdateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when a competitor-update call ends, whether it succeeded, failed or was cancelled.
        ''' It turns the framework's generic completion arguments into the operation-specific event
        ''' arguments.
        ''' </summary>
        Private Sub OnCompetitorUpdateOperationCompleted(ByVal arg As Object)
            ' If no handler is attached to CompetitorUpdateCompleted, the outcome is dropped
            ' without a trace, including any exception held in Error. Callers must subscribe
            ' before starting the call to see it.
            If (Not (Me.CompetitorUpdateCompletedEvent) Is Nothing) Then
                ' The framework passes its callback an InvokeCompletedEventArgs. Its Results array
                ' holds the values read from the response, with the operation's return value at
                ' index 0.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are forwarded unchanged. Me becomes the
                ' event sender, so a handler shared by several proxy instances can tell which one
                ' finished.
                RaiseEvent CompetitorUpdateCompleted(Me, New CompetitorUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Document/literal wrapped binding: the four arguments go out as child elements of one
        ''' wrapper element named after the operation, in the request namespace. The first attribute
        ''' argument is sent as the SOAPAction header, and the server matches on that action string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/KeypadZonesRetrieve", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function KeypadZonesRetrieve(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String) As System.Data.DataSet
            ' Invoke blocks the calling thread until the response is parsed or a SoapException or
            ' WebException is thrown. On a UI thread this freezes the interface for the whole
            ' round trip, so the Async overloads below are the non-blocking choice there.
            Dim results() As Object = Me.Invoke("KeypadZonesRetrieve", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword})
            ' Index 0 holds the return value. CType throws InvalidCastException if the response
            ' deserialized to something other than a DataSet, while a Nothing result passes
            ' through as Nothing, so check it before reading Tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Short form that forwards with a Nothing user state. The full overload below does the
        ''' queuing.
        ''' </summary>
        Public Overloads Sub KeypadZonesRetrieveAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String)
            Me.KeypadZonesRetrieveAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, Nothing)
        End Sub
        
        ''' <summary>
        ''' Requests keypad zones without blocking. The DataSet reaches the caller only through
        ''' KeypadZonesRetrieveCompleted, raised from OnKeypadZonesRetrieveOperationCompleted.
        ''' </summary>
        Public Overloads Sub KeypadZonesRetrieveAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal userState As Object)
            If (Me.KeypadZonesRetrieveOperationCompleted Is Nothing) Then
                Me.KeypadZonesRetrieveOperationCompleted = AddressOf Me.OnKeypadZonesRetrieveOperationCompleted
            End If
            ' The four values match the synchronous KeypadZonesRetrieve in number and order,
            ' because InvokeAsync serializes them against that method's signature.
            Me.InvokeAsync("KeypadZonesRetrieve", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword}, Me.KeypadZonesRetrieveOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for keypad zones. It builds KeypadZonesRetrieveCompletedEventArgs,
        ''' whose Results array carries the DataSet at index 0, and raises the event only when a
        ''' handler is attached.
        ''' </summary>
        Private Sub OnKeypadZonesRetrieveOperationCompleted(ByVal arg As Object)
            If (Not (Me.KeypadZonesRetrieveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent KeypadZonesRetrieveCompleted(Me, New KeypadZonesRetrieveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same four-argument shape as KeypadZonesRetrieve. Only the operation name and the action
        ''' string differ, so a wrong name here would reach a different server operation without any
        ''' compile-time error.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/TimeZonesRetrieve", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TimeZonesRetrieve(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String) As System.Data.DataSet
            ' Example: TimeZonesRetrieve("C", "L", "u", "p") builds the four-element array {"C",
            ' "L", "u", "p"} and sends it as four wrapped elements. It returns whatever DataSet
            ' the response carries at results(0).
            Dim results() As Object = Me.Invoke("TimeZonesRetrieve", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards to the full overload with Nothing as the user state.
        ''' </summary>
        Public Overloads Sub TimeZonesRetrieveAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String)
            Me.TimeZonesRetrieveAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking time zone request. Every time zone call made through this proxy instance
        ''' shares the delegate field below, which is why it is assigned only while still empty.
        ''' </summary>
        Public Overloads Sub TimeZonesRetrieveAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal userState As Object)
            If (Me.TimeZonesRetrieveOperationCompleted Is Nothing) Then
                Me.TimeZonesRetrieveOperationCompleted = AddressOf Me.OnTimeZonesRetrieveOperationCompleted
            End If
            ' The argument array mirrors TimeZonesRetrieve exactly. Adding a parameter there
            ' requires adding it here in the same position.
            Me.InvokeAsync("TimeZonesRetrieve", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword}, Me.TimeZonesRetrieveOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Builds TimeZonesRetrieveCompletedEventArgs from the framework arguments and raises
        ''' TimeZonesRetrieveCompleted only when someone has subscribed.
        ''' </summary>
        Private Sub OnTimeZonesRetrieveOperationCompleted(ByVal arg As Object)
            If (Not (Me.TimeZonesRetrieveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent TimeZonesRetrieveCompleted(Me, New TimeZonesRetrieveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' After the four shared values come the ledger id, the new rate and the date the change
        ''' takes effect. The Date is written as an XML dateTime, so its Kind (local, UTC or
        ''' unspecified) decides which offset, if any, appears in the message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/ScheduleTenantRateChange", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ScheduleTenantRateChange(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal LedgerID As Integer, ByVal dcNewRate As Decimal, ByVal dScheduledChange As Date) As System.Data.DataSet
            ' LedgerID sits at index 4, dcNewRate at 5 and dScheduledChange at 6. Because the rate
            ' is a Decimal, it is sent as an exact decimal value rather than a binary
            ' floating-point one.
            Dim results() As Object = Me.Invoke("ScheduleTenantRateChange", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, LedgerID, dcNewRate, dScheduledChange})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing user state, so the completion event cannot be matched to this
        ''' particular request by state.
        ''' </summary>
        Public Overloads Sub ScheduleTenantRateChangeAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal LedgerID As Integer, ByVal dcNewRate As Decimal, ByVal dScheduledChange As Date)
            Me.ScheduleTenantRateChangeAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, LedgerID, dcNewRate, dScheduledChange, Nothing)
        End Sub
        
        ''' <summary>
        ''' Asynchronous form of the rate-change call. The Sub returns nothing itself, and the
        ''' server's DataSet is read from ScheduleTenantRateChangeCompletedEventArgs once the event
        ''' fires.
        ''' </summary>
        Public Overloads Sub ScheduleTenantRateChangeAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal LedgerID As Integer, ByVal dcNewRate As Decimal, ByVal dScheduledChange As Date, ByVal userState As Object)
            If (Me.ScheduleTenantRateChangeOperationCompleted Is Nothing) Then
                Me.ScheduleTenantRateChangeOperationCompleted = AddressOf Me.OnScheduleTenantRateChangeOperationCompleted
            End If
            ' The seven values must stay in the order of the synchronous ScheduleTenantRateChange
            ' parameters for the serializer to map them correctly.
            Me.InvokeAsync("ScheduleTenantRateChange", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, LedgerID, dcNewRate, dScheduledChange}, Me.ScheduleTenantRateChangeOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Wraps the framework's completion data into ScheduleTenantRateChangeCompletedEventArgs.
        ''' Without a subscriber, a failed or cancelled scheduling call goes unnoticed.
        ''' </summary>
        Private Sub OnScheduleTenantRateChangeOperationCompleted(ByVal arg As Object)
            If (Not (Me.ScheduleTenantRateChangeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ScheduleTenantRateChangeCompleted(Me, New ScheduleTenantRateChangeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' A separate operation with its own action string rather than an overload, because the
        ''' SOAP operations are told apart by name. The eighth argument, iRatesTaxInclusive, is sent
        ''' as a plain Integer, and the code here puts no range on it.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/ScheduleTenantRateChange_v2", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ScheduleTenantRateChange_v2(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal LedgerID As Integer, ByVal dcNewRate As Decimal, ByVal dScheduledChange As Date, ByVal iRatesTaxInclusive As Integer) As System.Data.DataSet
            ' iRatesTaxInclusive is appended at index 7, after the same seven values that
            ' ScheduleTenantRateChange sends.
            Dim results() As Object = Me.Invoke("ScheduleTenantRateChange_v2", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, LedgerID, dcNewRate, dScheduledChange, iRatesTaxInclusive})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Short form forwarding with Nothing as the user state.
        ''' </summary>
        Public Overloads Sub ScheduleTenantRateChange_v2Async(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal LedgerID As Integer, ByVal dcNewRate As Decimal, ByVal dScheduledChange As Date, ByVal iRatesTaxInclusive As Integer)
            Me.ScheduleTenantRateChange_v2Async(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, LedgerID, dcNewRate, dScheduledChange, iRatesTaxInclusive, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking form of the _v2 rate change. It keeps its own delegate field and event,
        ''' separate from the first version, so handlers for one never see results of the other.
        ''' </summary>
        Public Overloads Sub ScheduleTenantRateChange_v2Async(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal LedgerID As Integer, ByVal dcNewRate As Decimal, ByVal dScheduledChange As Date, ByVal iRatesTaxInclusive As Integer, ByVal userState As Object)
            If (Me.ScheduleTenantRateChange_v2OperationCompleted Is Nothing) Then
                Me.ScheduleTenantRateChange_v2OperationCompleted = AddressOf Me.OnScheduleTenantRateChange_v2OperationCompleted
            End If
            ' Eight values in the order of the synchronous ScheduleTenantRateChange_v2 signature.
            Me.InvokeAsync("ScheduleTenantRateChange_v2", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, LedgerID, dcNewRate, dScheduledChange, iRatesTaxInclusive}, Me.ScheduleTenantRateChange_v2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises ScheduleTenantRateChange_v2Completed with the forwarded Results, Error, Cancelled
        ''' flag and user state, only if a handler is attached.
        ''' </summary>
        Private Sub OnScheduleTenantRateChange_v2OperationCompleted(ByVal arg As Object)
            If (Not (Me.ScheduleTenantRateChange_v2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ScheduleTenantRateChange_v2Completed(Me, New ScheduleTenantRateChange_v2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends only the four shared values. The request carries no filter beyond the corporate
        ''' and location codes.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/PostalCodeOwnerMarketsList", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PostalCodeOwnerMarketsList(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String) As System.Data.DataSet
            ' The four-element array matches the parameter list, and the DataSet comes back at
            ' results(0).
            Dim results() As Object = Me.Invoke("PostalCodeOwnerMarketsList", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing user state.
        ''' </summary>
        Public Overloads Sub PostalCodeOwnerMarketsListAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String)
            Me.PostalCodeOwnerMarketsListAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the postal-code market list request and returns immediately. The outcome arrives
        ''' on the context that made this call.
        ''' </summary>
        Public Overloads Sub PostalCodeOwnerMarketsListAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal userState As Object)
            If (Me.PostalCodeOwnerMarketsListOperationCompleted Is Nothing) Then
                Me.PostalCodeOwnerMarketsListOperationCompleted = AddressOf Me.OnPostalCodeOwnerMarketsListOperationCompleted
            End If
            Me.InvokeAsync("PostalCodeOwnerMarketsList", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword}, Me.PostalCodeOwnerMarketsListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the framework arguments into PostalCodeOwnerMarketsListCompletedEventArgs and
        ''' raises the event when subscribed.
        ''' </summary>
        Private Sub OnPostalCodeOwnerMarketsListOperationCompleted(ByVal arg As Object)
            If (Not (Me.PostalCodeOwnerMarketsListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent PostalCodeOwnerMarketsListCompleted(Me, New PostalCodeOwnerMarketsListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' procName is sent as an ordinary string element alongside QRID. What the server does with
        ''' it is decided remotely, and the proxy applies no check to its content.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/CallStoredProcedure", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CallStoredProcedure(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal QRID As Integer, ByVal procName As String) As System.Data.DataSet
            ' QRID goes at index 4 and procName at index 5, following the declared parameter
            ' order.
            Dim results() As Object = Me.Invoke("CallStoredProcedure", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, QRID, procName})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as the user state.
        ''' </summary>
        Public Overloads Sub CallStoredProcedureAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal QRID As Integer, ByVal procName As String)
            Me.CallStoredProcedureAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, QRID, procName, Nothing)
        End Sub
        
        ''' <summary>
        ''' Asynchronous stored-procedure call. Parallel calls with distinct user states can be told
        ''' apart in the completion event by UserState.
        ''' </summary>
        Public Overloads Sub CallStoredProcedureAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal QRID As Integer, ByVal procName As String, ByVal userState As Object)
            If (Me.CallStoredProcedureOperationCompleted Is Nothing) Then
                Me.CallStoredProcedureOperationCompleted = AddressOf Me.OnCallStoredProcedureOperationCompleted
            End If
            Me.InvokeAsync("CallStoredProcedure", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, QRID, procName}, Me.CallStoredProcedureOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises CallStoredProcedureCompleted with the unwrapped completion data, only when a
        ''' handler is attached.
        ''' </summary>
        Private Sub OnCallStoredProcedureOperationCompleted(ByVal arg As Object)
            If (Not (Me.CallStoredProcedureCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CallStoredProcedureCompleted(Me, New CallStoredProcedureCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The _v2 variant replaces QRID with a date range. dDateStart and dDateEnd are sent as
        ''' given, with no check here that the start precedes the end.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/CallStoredProcedure_v2", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CallStoredProcedure_v2(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal dDateStart As Date, ByVal dDateEnd As Date, ByVal procName As String) As System.Data.DataSet
            ' The dates sit at indexes 4 and 5 and procName at 6.
            Dim results() As Object = Me.Invoke("CallStoredProcedure_v2", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, dDateStart, dDateEnd, procName})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing user state.
        ''' </summary>
        Public Overloads Sub CallStoredProcedure_v2Async(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal dDateStart As Date, ByVal dDateEnd As Date, ByVal procName As String)
            Me.CallStoredProcedure_v2Async(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, dDateStart, dDateEnd, procName, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking _v2 call, using its own delegate field distinct from the first version's.
        ''' </summary>
        Public Overloads Sub CallStoredProcedure_v2Async(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal dDateStart As Date, ByVal dDateEnd As Date, ByVal procName As String, ByVal userState As Object)
            If (Me.CallStoredProcedure_v2OperationCompleted Is Nothing) Then
                Me.CallStoredProcedure_v2OperationCompleted = AddressOf Me.OnCallStoredProcedure_v2OperationCompleted
            End If
            Me.InvokeAsync("CallStoredProcedure_v2", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, dDateStart, dDateEnd, procName}, Me.CallStoredProcedure_v2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Builds CallStoredProcedure_v2CompletedEventArgs and raises the event if any handler
        ''' exists.
        ''' </summary>
        Private Sub OnCallStoredProcedure_v2OperationCompleted(ByVal arg As Object)
            If (Not (Me.CallStoredProcedure_v2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CallStoredProcedure_v2Completed(Me, New CallStoredProcedure_v2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The _v3 variant sends id and unit lists as single strings (QRIDs, UnitNames), plus
        ''' customer name filters and a touch-date range. QTRentalStatusID is an Integer here but a
        ''' String in _v4, so code moving between versions must convert it.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/CallStoredProcedure_v3", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CallStoredProcedure_v3(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal QRIDs As String, ByVal UnitNames As String, ByVal CustomerFirstName As String, ByVal CustomerLastName As String, ByVal CustomerCompanyName As String, ByVal dTouchDateStart As Date, ByVal dTouchDateEnd As Date, ByVal QTRentalStatusID As Integer, ByVal procName As String) As System.Data.DataSet
            ' Thirteen values. procName stays last, as it does in every CallStoredProcedure
            ' variant shown.
            Dim results() As Object = Me.Invoke("CallStoredProcedure_v3", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, QRIDs, UnitNames, CustomerFirstName, CustomerLastName, CustomerCompanyName, dTouchDateStart, dTouchDateEnd, QTRentalStatusID, procName})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as the user state.
        ''' </summary>
        Public Overloads Sub CallStoredProcedure_v3Async(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal QRIDs As String, ByVal UnitNames As String, ByVal CustomerFirstName As String, ByVal CustomerLastName As String, ByVal CustomerCompanyName As String, ByVal dTouchDateStart As Date, ByVal dTouchDateEnd As Date, ByVal QTRentalStatusID As Integer, ByVal procName As String)
            Me.CallStoredProcedure_v3Async(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, QRIDs, UnitNames, CustomerFirstName, CustomerLastName, CustomerCompanyName, dTouchDateStart, dTouchDateEnd, QTRentalStatusID, procName, Nothing)
        End Sub
        
        ''' <summary>
        ''' Asynchronous _v3 call. Its thirteen values plus the state are handed to InvokeAsync
        ''' below.
        ''' </summary>
        Public Overloads Sub CallStoredProcedure_v3Async(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal QRIDs As String, ByVal UnitNames As String, ByVal CustomerFirstName As String, ByVal CustomerLastName As String, ByVal CustomerCompanyName As String, ByVal dTouchDateStart As Date, ByVal dTouchDateEnd As Date, ByVal QTRentalStatusID As Integer, ByVal procName As String, ByVal userState As Object)
            If (Me.CallStoredProcedure_v3OperationCompleted Is Nothing) Then
                Me.CallStoredProcedure_v3OperationCompleted = AddressOf Me.OnCallStoredProcedure_v3OperationCompleted
            End If
            ' The order must match CallStoredProcedure_v3 exactly. CustomerFirstName,
            ' CustomerLastName and CustomerCompanyName are all strings, so a swap among them would
            ' go undetected.
            Me.InvokeAsync("CallStoredProcedure_v3", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, QRIDs, UnitNames, CustomerFirstName, CustomerLastName, CustomerCompanyName, dTouchDateStart, dTouchDateEnd, QTRentalStatusID, procName}, Me.CallStoredProcedure_v3OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises CallStoredProcedure_v3Completed with the forwarded completion data when
        ''' subscribed.
        ''' </summary>
        Private Sub OnCallStoredProcedure_v3OperationCompleted(ByVal arg As Object)
            If (Not (Me.CallStoredProcedure_v3CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CallStoredProcedure_v3Completed(Me, New CallStoredProcedure_v3CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The _v4 variant takes seventeen arguments. It adds type ids, a schedule date range and
        ''' location codes, and passes every status and type id as a string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/CallStoredProcedure_v4", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CallStoredProcedure_v4(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal QRTypeIDs As String, ByVal ScheduleFromDate As Date, ByVal ScheduleToDate As Date, ByVal FLocationCodes As String, ByVal QRIDs As String, ByVal UnitNames As String, ByVal CustomerFirstName As String, ByVal CustomerLastName As String, ByVal CustomerCompanyName As String, ByVal QTRentalStatusID As String, ByVal QTStatusID As String, ByVal QTRentalTypeID As String, ByVal procName As String) As System.Data.DataSet
            ' ScheduleFromDate and ScheduleToDate sit at indexes 5 and 6, between QRTypeIDs and
            ' FLocationCodes. The array follows the declared order rather than grouping values by
            ' type.
            Dim results() As Object = Me.Invoke("CallStoredProcedure_v4", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, QRTypeIDs, ScheduleFromDate, ScheduleToDate, FLocationCodes, QRIDs, UnitNames, CustomerFirstName, CustomerLastName, CustomerCompanyName, QTRentalStatusID, QTStatusID, QTRentalTypeID, procName})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing user state.
        ''' </summary>
        Public Overloads Sub CallStoredProcedure_v4Async(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal QRTypeIDs As String, ByVal ScheduleFromDate As Date, ByVal ScheduleToDate As Date, ByVal FLocationCodes As String, ByVal QRIDs As String, ByVal UnitNames As String, ByVal CustomerFirstName As String, ByVal CustomerLastName As String, ByVal CustomerCompanyName As String, ByVal QTRentalStatusID As String, ByVal QTStatusID As String, ByVal QTRentalTypeID As String, ByVal procName As String)
            Me.CallStoredProcedure_v4Async(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, QRTypeIDs, ScheduleFromDate, ScheduleToDate, FLocationCodes, QRIDs, UnitNames, CustomerFirstName, CustomerLastName, CustomerCompanyName, QTRentalStatusID, QTStatusID, QTRentalTypeID, procName, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking _v4 call. The delegate field is filled once per proxy instance and reused
        ''' by later calls.
        ''' </summary>
        Public Overloads Sub CallStoredProcedure_v4Async(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal QRTypeIDs As String, ByVal ScheduleFromDate As Date, ByVal ScheduleToDate As Date, ByVal FLocationCodes As String, ByVal QRIDs As String, ByVal UnitNames As String, ByVal CustomerFirstName As String, ByVal CustomerLastName As String, ByVal CustomerCompanyName As String, ByVal QTRentalStatusID As String, ByVal QTStatusID As String, ByVal QTRentalTypeID As String, ByVal procName As String, ByVal userState As Object)
            If (Me.CallStoredProcedure_v4OperationCompleted Is Nothing) Then
                Me.CallStoredProcedure_v4OperationCompleted = AddressOf Me.OnCallStoredProcedure_v4OperationCompleted
            End If
            ' Seventeen values in the exact order of CallStoredProcedure_v4. QTRentalStatusID,
            ' QTStatusID and QTRentalTypeID are adjacent strings, and a transposition would go
            ' unnoticed.
            Me.InvokeAsync("CallStoredProcedure_v4", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, QRTypeIDs, ScheduleFromDate, ScheduleToDate, FLocationCodes, QRIDs, UnitNames, CustomerFirstName, CustomerLastName, CustomerCompanyName, QTRentalStatusID, QTStatusID, QTRentalTypeID, procName}, Me.CallStoredProcedure_v4OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Wraps the completion data into CallStoredProcedure_v4CompletedEventArgs and raises the
        ''' event only when a handler is attached.
        ''' </summary>
        Private Sub OnCallStoredProcedure_v4OperationCompleted(ByVal arg As Object)
            If (Not (Me.CallStoredProcedure_v4CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CallStoredProcedure_v4Completed(Me, New CallStoredProcedure_v4CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Requests a lease URL for a tenant and ledger. sReturnUrl is passed through as text, and
        ''' the result comes back as a DataSet, like the other operations, rather than as a plain
        ''' string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/SiteLinkeSignCreateLeaseURL", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SiteLinkeSignCreateLeaseURL(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iTenantID As Integer, ByVal iLedgerID As Integer, ByVal sReturnUrl As String) As System.Data.DataSet
            ' iTenantID goes at index 4, iLedgerID at 5 and sReturnUrl at 6. The URL is read from
            ' the returned DataSet, not from this array.
            Dim results() As Object = Me.Invoke("SiteLinkeSignCreateLeaseURL", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iTenantID, iLedgerID, sReturnUrl})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as the user state.
        ''' </summary>
        Public Overloads Sub SiteLinkeSignCreateLeaseURLAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iTenantID As Integer, ByVal iLedgerID As Integer, ByVal sReturnUrl As String)
            Me.SiteLinkeSignCreateLeaseURLAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iTenantID, iLedgerID, sReturnUrl, Nothing)
        End Sub
        
        ''' <summary>
        ''' Asynchronous lease-URL request. The delegate field is set on first use, as in the other
        ''' operations.
        ''' </summary>
        Public Overloads Sub SiteLinkeSignCreateLeaseURLAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iTenantID As Integer, ByVal iLedgerID As Integer, ByVal sReturnUrl As String, ByVal userState As Object)
            If (Me.SiteLinkeSignCreateLeaseURLOperationCompleted Is Nothing) Then
                Me.SiteLinkeSignCreateLeaseURLOperationCompleted = AddressOf Me.OnSiteLinkeSignCreateLeaseURLOperationCompleted
            End If
            ' The seven values match SiteLinkeSignCreateLeaseURL in order, and userState travels
            ' with the call so the completion can report which request finished.
            Me.InvokeAsync("SiteLinkeSignCreateLeaseURL", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iTenantID, iLedgerID, sReturnUrl}, Me.SiteLinkeSignCreateLeaseURLOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
