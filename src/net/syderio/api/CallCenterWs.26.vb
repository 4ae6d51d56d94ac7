' Calls operations of a remote SOAP web service through a client proxy and returns each reply as a
' DataSet. Each operation comes in up to three forms: a blocking function that calls Invoke and
' casts the first result element, a pair of async overloads that start InvokeAsync, and a private
' callback that wraps the raw completion data in typed event args and raises the matching event.
' The async overloads share one lazily created callback delegate field per operation. The
' operation name string links the forms: InvokeAsync finds the request shape through the blocking
' function of the same name, so each async argument array must match that function's parameter
' order. Every call sends the corporate code, location code, user name and password first.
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
        ''' Runs when an async ReservationList_v3 call finishes, whether it succeeded, faulted or
        ''' was cancelled. The base class passes the completion data typed as Object because the
        ''' callback is a SendOrPostCallback.
        ''' </summary>
        Private Sub OnReservationList_v3OperationCompleted(ByVal arg As Object)
            ' ReservationList_v3CompletedEvent is the hidden backing field that Visual Basic
            ' generates for the event. Nothing means no handler is attached, so the reply is
            ' dropped without building event args and any error it carried is never seen.
            If (Not (Me.ReservationList_v3CompletedEvent) Is Nothing) Then
                ' InvokeAsync always hands its callback an InvokeCompletedEventArgs, so this
                ' narrowing cast matches what the base class delivers.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied as they are into the typed
                ' args. Me is the sender, so a handler shared by several proxy instances can tell
                ' which one finished.
                RaiseEvent ReservationList_v3Completed(Me, New ReservationList_v3CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/ReservationListByTenantID", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReservationListByTenantID(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal TenantID As Integer) As System.Data.DataSet
            ' Invoke blocks the calling thread until the reply arrives. It serializes the array
            ' into the wrapped request element by position, so the order here must follow this
            ' function's parameter list. A SOAP fault is thrown as a SoapException, and a
            ' transport failure as a WebException.
            Dim results() As Object = Me.Invoke("ReservationListByTenantID", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, TenantID})
            ' results holds the return value first, followed by any ByRef parameters. This
            ' signature has none, so only index 0 is used, and it is cast straight to DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ReservationListByTenantIDAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal TenantID As Integer)
            ' Passing Nothing as userState means completed events from calls started through this
            ' overload cannot be told apart by their state object.
            Me.ReservationListByTenantIDAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, TenantID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ReservationListByTenantIDAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal TenantID As Integer, ByVal userState As Object)
            ' The delegate field is created on the first async call and reused by every later call
            ' on this proxy instance, so each call does not allocate a new delegate.
            If (Me.ReservationListByTenantIDOperationCompleted Is Nothing) Then
                ' Binding the private handler here is what turns the base class's untyped
                ' completion into the typed ReservationListByTenantIDCompleted event.
                Me.ReservationListByTenantIDOperationCompleted = AddressOf Me.OnReservationListByTenantIDOperationCompleted
            End If
            ' Returns at once without waiting for the reply. TenantID travels as an xs:int
            ' element, and userState is handed back unchanged in the completed args so a caller
            ' can match a reply to its request.
            Me.InvokeAsync("ReservationListByTenantID", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, TenantID}, Me.ReservationListByTenantIDOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for ReservationListByTenantID. It turns the untyped completion data
        ''' into typed args for that event.
        ''' </summary>
        Private Sub OnReservationListByTenantIDOperationCompleted(ByVal arg As Object)
            ' Without subscribers the call's outcome is discarded here, so a caller that starts
            ' the async form must attach a handler first to see either the DataSet or the error.
            If (Not (Me.ReservationListByTenantIDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A failed or cancelled call still raises the event. Handlers have to check Error
                ' and Cancelled before they trust Results.
                RaiseEvent ReservationListByTenantIDCompleted(Me, New ReservationListByTenantIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/TenantConnectSettingsRetrieve", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TenantConnectSettingsRetrieve(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sUsagePassword As String) As System.Data.DataSet
            ' sUsagePassword is a fifth string sent after the four shared credentials. Like every
            ' argument here, it is serialized by position into the request body.
            Dim results() As Object = Me.Invoke("TenantConnectSettingsRetrieve", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, sUsagePassword})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub TenantConnectSettingsRetrieveAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sUsagePassword As String)
            ' Convenience overload. It forwards every argument unchanged and leaves the state
            ' object as Nothing.
            Me.TenantConnectSettingsRetrieveAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, sUsagePassword, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub TenantConnectSettingsRetrieveAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sUsagePassword As String, ByVal userState As Object)
            ' Checks whether the callback delegate for TenantConnectSettingsRetrieve exists yet,
            ' so it is built only on the first async call of this operation.
            If (Me.TenantConnectSettingsRetrieveOperationCompleted Is Nothing) Then
                Me.TenantConnectSettingsRetrieveOperationCompleted = AddressOf Me.OnTenantConnectSettingsRetrieveOperationCompleted
            End If
            ' The name string must equal the blocking function's name exactly. InvokeAsync uses it
            ' to find the SOAP metadata taken from that function's attribute.
            Me.InvokeAsync("TenantConnectSettingsRetrieve", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, sUsagePassword}, Me.TenantConnectSettingsRetrieveOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Relays the end of an async TenantConnectSettingsRetrieve call to subscribers of its
        ''' typed completed event.
        ''' </summary>
        Private Sub OnTenantConnectSettingsRetrieveOperationCompleted(ByVal arg As Object)
            ' TenantConnectSettingsRetrieveCompletedEvent is Nothing when no handler is attached.
            ' The check also avoids a null delegate call on RaiseEvent.
            If (Not (Me.TenantConnectSettingsRetrieveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args wrap the whole Results array, including the DataSet at index 0,
                ' rather than extracting it here.
                RaiseEvent TenantConnectSettingsRetrieveCompleted(Me, New TenantConnectSettingsRetrieveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/TenantConnectSettingsUpdate", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TenantConnectSettingsUpdate(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iTenantConnectEnabled As Integer, ByVal sUsagePassword As String) As System.Data.DataSet
            ' iTenantConnectEnabled is declared Integer rather than Boolean, so it is sent as a
            ' numeric xs:int element. The service decides which values it accepts.
            Dim results() As Object = Me.Invoke("TenantConnectSettingsUpdate", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iTenantConnectEnabled, sUsagePassword})
            ' Returns whatever DataSet the update reply carries. The cast is the only handling of
            ' the reply on this side.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub TenantConnectSettingsUpdateAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iTenantConnectEnabled As Integer, ByVal sUsagePassword As String)
            ' The state-free overload of TenantConnectSettingsUpdateAsync. It keeps the six
            ' service arguments in the same order as the full overload.
            Me.TenantConnectSettingsUpdateAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iTenantConnectEnabled, sUsagePassword, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub TenantConnectSettingsUpdateAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iTenantConnectEnabled As Integer, ByVal sUsagePassword As String, ByVal userState As Object)
            ' The callback delegate is shared by all TenantConnectSettingsUpdate calls on this
            ' instance. Replacing it would affect every call started after that point.
            If (Me.TenantConnectSettingsUpdateOperationCompleted Is Nothing) Then
                Me.TenantConnectSettingsUpdateOperationCompleted = AddressOf Me.OnTenantConnectSettingsUpdateOperationCompleted
            End If
            ' Reply processing happens later in OnTenantConnectSettingsUpdateOperationCompleted,
            ' so an exception from the service never surfaces at this call site.
            Me.InvokeAsync("TenantConnectSettingsUpdate", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iTenantConnectEnabled, sUsagePassword}, Me.TenantConnectSettingsUpdateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for TenantConnectSettingsUpdate. It follows the same subscriber check
        ''' and wrapping steps as the other handlers.
        ''' </summary>
        Private Sub OnTenantConnectSettingsUpdateOperationCompleted(ByVal arg As Object)
            If (Not (Me.TenantConnectSettingsUpdateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The same UserState that was passed to TenantConnectSettingsUpdateAsync appears
                ' in the event args. This lets overlapping updates be matched to their replies.
                RaiseEvent TenantConnectSettingsUpdateCompleted(Me, New TenantConnectSettingsUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/MoveInOutList", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function MoveInOutList(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sUsagePassword As String) As System.Data.DataSet
            ' MoveInOutList takes the same five string arguments as TenantConnectSettingsRetrieve,
            ' usage password last, but names a different SOAP operation.
            Dim results() As Object = Me.Invoke("MoveInOutList", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, sUsagePassword})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub MoveInOutListAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sUsagePassword As String)
            ' Forwards to the six-argument overload with a Nothing state object.
            Me.MoveInOutListAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, sUsagePassword, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub MoveInOutListAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sUsagePassword As String, ByVal userState As Object)
            ' Builds the MoveInOutList callback delegate on first use only.
            If (Me.MoveInOutListOperationCompleted Is Nothing) Then
                Me.MoveInOutListOperationCompleted = AddressOf Me.OnMoveInOutListOperationCompleted
            End If
            ' Starts the request and returns. The reply is delivered later through
            ' OnMoveInOutListOperationCompleted.
            Me.InvokeAsync("MoveInOutList", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, sUsagePassword}, Me.MoveInOutListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the end of a MoveInOutList call into the typed MoveInOutListCompleted event.
        ''' </summary>
        Private Sub OnMoveInOutListOperationCompleted(ByVal arg As Object)
            If (Not (Me.MoveInOutListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The sender is this proxy instance, and the args carry the raw Results array for
                ' the typed args class to unpack.
                RaiseEvent MoveInOutListCompleted(Me, New MoveInOutListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/GateAccessData", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GateAccessData(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iMinutesSinceLastUpdate As Integer) As System.Data.DataSet
            ' iMinutesSinceLastUpdate is sent as a plain integer, for example 15. This function
            ' does no range check, so zero or negative values reach the service unchanged.
            Dim results() As Object = Me.Invoke("GateAccessData", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iMinutesSinceLastUpdate})
            ' The gate-access reply arrives as a single DataSet at index 0 of the results array.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GateAccessDataAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iMinutesSinceLastUpdate As Integer)
            ' State-free shortcut to GateAccessDataAsync. Completion events from these calls carry
            ' a Nothing UserState.
            Me.GateAccessDataAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iMinutesSinceLastUpdate, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GateAccessDataAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iMinutesSinceLastUpdate As Integer, ByVal userState As Object)
            ' The GateAccessData delegate is created once and then reused for every async
            ' GateAccessData call on this proxy.
            If (Me.GateAccessDataOperationCompleted Is Nothing) Then
                Me.GateAccessDataOperationCompleted = AddressOf Me.OnGateAccessDataOperationCompleted
            End If
            ' Argument order must match GateAccessData, with the minutes value fifth, because the
            ' request is built from that function's parameter list.
            Me.InvokeAsync("GateAccessData", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iMinutesSinceLastUpdate}, Me.GateAccessDataOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handles completion of GateAccessData calls started by the async overloads above.
        ''' </summary>
        Private Sub OnGateAccessDataOperationCompleted(ByVal arg As Object)
            If (Not (Me.GateAccessDataCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled are passed through, so a timed-out or faulted call still
                ' reaches handlers as an event rather than as an exception.
                RaiseEvent GateAccessDataCompleted(Me, New GateAccessDataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/ProrationInformationRetrieve", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProrationInformationRetrieve(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String) As System.Data.DataSet
            ' ProrationInformationRetrieve sends only the four shared credential arguments, so the
            ' request body carries no other data.
            Dim results() As Object = Me.Invoke("ProrationInformationRetrieve", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword})
            ' Casts the single return value to DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ProrationInformationRetrieveAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String)
            ' Passes the four credentials on and adds a Nothing state object.
            Me.ProrationInformationRetrieveAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ProrationInformationRetrieveAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal userState As Object)
            ' First-use creation of the ProrationInformationRetrieve callback delegate.
            If (Me.ProrationInformationRetrieveOperationCompleted Is Nothing) Then
                Me.ProrationInformationRetrieveOperationCompleted = AddressOf Me.OnProrationInformationRetrieveOperationCompleted
            End If
            ' The four-element array matches the four parameters of ProrationInformationRetrieve,
            ' so position-based serialization lines up.
            Me.InvokeAsync("ProrationInformationRetrieve", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword}, Me.ProrationInformationRetrieveOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises ProrationInformationRetrieveCompleted once the async call has ended.
        ''' </summary>
        Private Sub OnProrationInformationRetrieveOperationCompleted(ByVal arg As Object)
            If (Not (Me.ProrationInformationRetrieveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The UserState copied here is the object given to the five-argument
                ' ProrationInformationRetrieveAsync overload, or Nothing from the shorter one.
                RaiseEvent ProrationInformationRetrieveCompleted(Me, New ProrationInformationRetrieveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/MarketingSourcesRetrieve", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function MarketingSourcesRetrieve(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String) As System.Data.DataSet
            ' Like ProrationInformationRetrieve, this operation takes only the shared credentials
            ' and returns its data as a DataSet.
            Dim results() As Object = Me.Invoke("MarketingSourcesRetrieve", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub MarketingSourcesRetrieveAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String)
            ' Delegates to the overload that takes a state object, with Nothing.
            Me.MarketingSourcesRetrieveAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub MarketingSourcesRetrieveAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal userState As Object)
            ' Initializes the MarketingSourcesRetrieve callback delegate only when no earlier call
            ' has set it.
            If (Me.MarketingSourcesRetrieveOperationCompleted Is Nothing) Then
                Me.MarketingSourcesRetrieveOperationCompleted = AddressOf Me.OnMarketingSourcesRetrieveOperationCompleted
            End If
            ' Sends the request in the background and returns without a result.
            Me.InvokeAsync("MarketingSourcesRetrieve", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword}, Me.MarketingSourcesRetrieveOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler behind MarketingSourcesRetrieveCompleted.
        ''' </summary>
        Private Sub OnMarketingSourcesRetrieveOperationCompleted(ByVal arg As Object)
            If (Not (Me.MarketingSourcesRetrieveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the four completion values in MarketingSourcesRetrieveCompletedEventArgs
                ' so handlers get a typed result.
                RaiseEvent MarketingSourcesRetrieveCompleted(Me, New MarketingSourcesRetrieveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/TenantMarketingUpdate", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TenantMarketingUpdate(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal TenantID As Integer, ByVal lngDOB As Long, ByVal iGender As Integer, ByVal iMarketingID As Integer, ByVal iMktgDistanceID As Integer, ByVal iMktgReasonID As Integer, ByVal iMktgTypeID As Integer, ByVal iMktgWhatID As Integer, ByVal iMktgWhyID As Integer, ByVal iHowManyOtherStorageCosDidYouContact As Integer, ByVal iUsedSelfStorageInThePast As Integer) As System.Data.DataSet
            ' Fifteen values are sent in this exact order. lngDOB goes as a 64-bit xs:long and the
            ' marketing and survey fields as xs:int. Swapping two Integer arguments still compiles
            ' but sends each value under the other element's name.
            Dim results() As Object = Me.Invoke("TenantMarketingUpdate", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, TenantID, lngDOB, iGender, iMarketingID, iMktgDistanceID, iMktgReasonID, iMktgTypeID, iMktgWhatID, iMktgWhyID, iHowManyOtherStorageCosDidYouContact, iUsedSelfStorageInThePast})
            ' The update reply is returned as the DataSet at index 0.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub TenantMarketingUpdateAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal TenantID As Integer, ByVal lngDOB As Long, ByVal iGender As Integer, ByVal iMarketingID As Integer, ByVal iMktgDistanceID As Integer, ByVal iMktgReasonID As Integer, ByVal iMktgTypeID As Integer, ByVal iMktgWhatID As Integer, ByVal iMktgWhyID As Integer, ByVal iHowManyOtherStorageCosDidYouContact As Integer, ByVal iUsedSelfStorageInThePast As Integer)
            ' Repeats all fifteen service arguments and adds Nothing as the state object.
            Me.TenantMarketingUpdateAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, TenantID, lngDOB, iGender, iMarketingID, iMktgDistanceID, iMktgReasonID, iMktgTypeID, iMktgWhatID, iMktgWhyID, iHowManyOtherStorageCosDidYouContact, iUsedSelfStorageInThePast, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub TenantMarketingUpdateAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal TenantID As Integer, ByVal lngDOB As Long, ByVal iGender As Integer, ByVal iMarketingID As Integer, ByVal iMktgDistanceID As Integer, ByVal iMktgReasonID As Integer, ByVal iMktgTypeID As Integer, ByVal iMktgWhatID As Integer, ByVal iMktgWhyID As Integer, ByVal iHowManyOtherStorageCosDidYouContact As Integer, ByVal iUsedSelfStorageInThePast As Integer, ByVal userState As Object)
            ' Creates the TenantMarketingUpdate callback delegate on the first async call.
            If (Me.TenantMarketingUpdateOperationCompleted Is Nothing) Then
                Me.TenantMarketingUpdateOperationCompleted = AddressOf Me.OnTenantMarketingUpdateOperationCompleted
            End If
            ' This array must mirror the one in TenantMarketingUpdate element for element, because
            ' the request layout comes from that function's signature.
            Me.InvokeAsync("TenantMarketingUpdate", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, TenantID, lngDOB, iGender, iMarketingID, iMktgDistanceID, iMktgReasonID, iMktgTypeID, iMktgWhatID, iMktgWhyID, iHowManyOtherStorageCosDidYouContact, iUsedSelfStorageInThePast}, Me.TenantMarketingUpdateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises TenantMarketingUpdateCompleted when the async update ends.
        ''' </summary>
        Private Sub OnTenantMarketingUpdateOperationCompleted(ByVal arg As Object)
            If (Not (Me.TenantMarketingUpdateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' No handler means the outcome, including any fault, is dropped without notice.
                RaiseEvent TenantMarketingUpdateCompleted(Me, New TenantMarketingUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/TenantUpdateMilitary", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TenantUpdateMilitary(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal TenantID As Integer, ByVal bMilitary As Boolean) As System.Data.DataSet
            ' bMilitary is a Boolean and is serialized as an xs:boolean element, true or false.
            Dim results() As Object = Me.Invoke("TenantUpdateMilitary", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, TenantID, bMilitary})
            ' Returns the reply DataSet produced by the military-flag update.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub TenantUpdateMilitaryAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal TenantID As Integer, ByVal bMilitary As Boolean)
            ' Forwards to the seven-argument overload with no state object.
            Me.TenantUpdateMilitaryAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, TenantID, bMilitary, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub TenantUpdateMilitaryAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal TenantID As Integer, ByVal bMilitary As Boolean, ByVal userState As Object)
            ' Only the first async TenantUpdateMilitary call builds the callback delegate.
            If (Me.TenantUpdateMilitaryOperationCompleted Is Nothing) Then
                Me.TenantUpdateMilitaryOperationCompleted = AddressOf Me.OnTenantUpdateMilitaryOperationCompleted
            End If
            ' TenantID and bMilitary follow the four credentials, the same positions they hold in
            ' TenantUpdateMilitary.
            Me.InvokeAsync("TenantUpdateMilitary", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, TenantID, bMilitary}, Me.TenantUpdateMilitaryOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for TenantUpdateMilitary calls.
        ''' </summary>
        Private Sub OnTenantUpdateMilitaryOperationCompleted(ByVal arg As Object)
            If (Not (Me.TenantUpdateMilitaryCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The args are built only after the subscriber check, so no allocation happens
                ' when nobody listens.
                RaiseEvent TenantUpdateMilitaryCompleted(Me, New TenantUpdateMilitaryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/TenantExitSurveyUpdate", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TenantExitSurveyUpdate(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal TenantID As Integer, ByVal bExit_OnEmailOfferList As Boolean, ByVal dExit_WhenNeedAgain As Date, ByVal MktgExitRentAgainID As Integer, ByVal MktgExitReasonID As Integer, ByVal MktgExitSatisfactionID As Integer, ByVal iExitSat_Cleanliness As Integer, ByVal iExitSat_Safety As Integer, ByVal iExitSat_Services As Integer, ByVal iExitSat_Staff As Integer, ByVal iExitSat_Price As Integer, ByVal sExitComment As String) As System.Data.DataSet
            ' dExit_WhenNeedAgain is a Date and is serialized as an xs:dateTime element, and
            ' sExitComment is the sixteenth and last argument. Every survey score is sent as an
            ' integer exactly as passed, with no range checks.
            Dim results() As Object = Me.Invoke("TenantExitSurveyUpdate", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, TenantID, bExit_OnEmailOfferList, dExit_WhenNeedAgain, MktgExitRentAgainID, MktgExitReasonID, MktgExitSatisfactionID, iExitSat_Cleanliness, iExitSat_Safety, iExitSat_Services, iExitSat_Staff, iExitSat_Price, sExitComment})
            ' The exit-survey reply comes back as the DataSet at index 0.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub TenantExitSurveyUpdateAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal TenantID As Integer, ByVal bExit_OnEmailOfferList As Boolean, ByVal dExit_WhenNeedAgain As Date, ByVal MktgExitRentAgainID As Integer, ByVal MktgExitReasonID As Integer, ByVal MktgExitSatisfactionID As Integer, ByVal iExitSat_Cleanliness As Integer, ByVal iExitSat_Safety As Integer, ByVal iExitSat_Services As Integer, ByVal iExitSat_Staff As Integer, ByVal iExitSat_Price As Integer, ByVal sExitComment As String)
            ' Passes all sixteen survey arguments through and supplies Nothing as the state
            ' object.
            Me.TenantExitSurveyUpdateAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, TenantID, bExit_OnEmailOfferList, dExit_WhenNeedAgain, MktgExitRentAgainID, MktgExitReasonID, MktgExitSatisfactionID, iExitSat_Cleanliness, iExitSat_Safety, iExitSat_Services, iExitSat_Staff, iExitSat_Price, sExitComment, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub TenantExitSurveyUpdateAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal TenantID As Integer, ByVal bExit_OnEmailOfferList As Boolean, ByVal dExit_WhenNeedAgain As Date, ByVal MktgExitRentAgainID As Integer, ByVal MktgExitReasonID As Integer, ByVal MktgExitSatisfactionID As Integer, ByVal iExitSat_Cleanliness As Integer, ByVal iExitSat_Safety As Integer, ByVal iExitSat_Services As Integer, ByVal iExitSat_Staff As Integer, ByVal iExitSat_Price As Integer, ByVal sExitComment As String, ByVal userState As Object)
            ' Builds the TenantExitSurveyUpdate callback delegate only if it is still unset.
            If (Me.TenantExitSurveyUpdateOperationCompleted Is Nothing) Then
                Me.TenantExitSurveyUpdateOperationCompleted = AddressOf Me.OnTenantExitSurveyUpdateOperationCompleted
            End If
            ' Starts the sixteen-argument request. Faults appear later in the completed event's
            ' Error, not as an exception here.
            Me.InvokeAsync("TenantExitSurveyUpdate", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, TenantID, bExit_OnEmailOfferList, dExit_WhenNeedAgain, MktgExitRentAgainID, MktgExitReasonID, MktgExitSatisfactionID, iExitSat_Cleanliness, iExitSat_Safety, iExitSat_Services, iExitSat_Staff, iExitSat_Price, sExitComment}, Me.TenantExitSurveyUpdateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler that raises TenantExitSurveyUpdateCompleted.
        ''' </summary>
        Private Sub OnTenantExitSurveyUpdateOperationCompleted(ByVal arg As Object)
            If (Not (Me.TenantExitSurveyUpdateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A cancelled call arrives with Cancelled set to True and the same UserState that
                ' started it.
                RaiseEvent TenantExitSurveyUpdateCompleted(Me, New TenantExitSurveyUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/TenantLoginAndSecurityUpdate", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TenantLoginAndSecurityUpdate(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal TenantID As Integer, ByVal sEmail As String, ByVal sWebPassword As String, ByVal sWebSecurityQ As String, ByVal sWebSecurityQA As String) As System.Data.DataSet
            ' sEmail, sWebPassword, sWebSecurityQ and sWebSecurityQA follow TenantID as string
            ' elements, in that order.
            Dim results() As Object = Me.Invoke("TenantLoginAndSecurityUpdate", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, TenantID, sEmail, sWebPassword, sWebSecurityQ, sWebSecurityQA})
            ' Returns the DataSet from the login and security update reply.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub TenantLoginAndSecurityUpdateAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal TenantID As Integer, ByVal sEmail As String, ByVal sWebPassword As String, ByVal sWebSecurityQ As String, ByVal sWebSecurityQA As String)
            ' Forwards the nine service arguments and a Nothing state object to the full overload.
            Me.TenantLoginAndSecurityUpdateAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, TenantID, sEmail, sWebPassword, sWebSecurityQ, sWebSecurityQA, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub TenantLoginAndSecurityUpdateAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal TenantID As Integer, ByVal sEmail As String, ByVal sWebPassword As String, ByVal sWebSecurityQ As String, ByVal sWebSecurityQA As String, ByVal userState As Object)
            ' The TenantLoginAndSecurityUpdate callback delegate is created on first use and kept
            ' for later calls.
            If (Me.TenantLoginAndSecurityUpdateOperationCompleted Is Nothing) Then
                Me.TenantLoginAndSecurityUpdateOperationCompleted = AddressOf Me.OnTenantLoginAndSecurityUpdateOperationCompleted
            End If
            ' The nine-element array matches the parameter order of TenantLoginAndSecurityUpdate,
            ' and the call returns before any reply arrives.
            Me.InvokeAsync("TenantLoginAndSecurityUpdate", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, TenantID, sEmail, sWebPassword, sWebSecurityQ, sWebSecurityQA}, Me.TenantLoginAndSecurityUpdateOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
