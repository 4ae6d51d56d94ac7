' Wraps the SOAP operations of a call-center web service as methods on a client proxy. Every call
' takes a corp code, a location code, a user name and a password, followed by values specific to
' that operation. An operation can have up to three entry points: a blocking function that calls
' Invoke and casts the first returned value to a DataSet; a short Async overload that forwards
' with a Nothing user state; and a full Async overload that calls InvokeAsync with a cached
' completion callback. On completion that callback converts InvokeCompletedEventArgs into a typed
' args object and raises the operation's Completed event. The only state shared between calls is
' the per-operation callback delegate fields, which are filled on first asynchronous use.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace net.syderio.api
    
    Partial Public Class CallCenterWs
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Convenience form for callers that need no correlation token. All six values are
        ''' forwarded unchanged to the full overload, which does the actual work.
        ''' </summary>
        Public Overloads Sub PurchaseOrderNumberUpdateAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iUnitID As Integer, ByVal sPurchaseOrderNumber As String)
            ' Passing Nothing as the user state leaves Completed handlers without a caller token,
            ' so they cannot tell overlapping updates started through this overload apart.
            Me.PurchaseOrderNumberUpdateAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iUnitID, sPurchaseOrderNumber, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the update without blocking the caller. The outcome arrives only through the
        ''' PurchaseOrderNumberUpdateCompleted event. userState is handed back on the completion
        ''' args and can be given to CancelAsync to cancel this one pending call.
        ''' </summary>
        Public Overloads Sub PurchaseOrderNumberUpdateAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iUnitID As Integer, ByVal sPurchaseOrderNumber As String, ByVal userState As Object)
            ' The callback delegate is built once and then reused by every later call on this
            ' proxy instance. The check is not locked, but two threads racing here would only
            ' store equivalent delegates pointing at the same handler.
            If (Me.PurchaseOrderNumberUpdateOperationCompleted Is Nothing) Then
                Me.PurchaseOrderNumberUpdateOperationCompleted = AddressOf Me.OnPurchaseOrderNumberUpdateOperationCompleted
            End If
            ' The base class serializes the array positionally against the declared parameters of
            ' the operation named by the string. The names and the order must therefore match
            ' exactly: swapping iUnitID and sPurchaseOrderNumber would send each value under the
            ' other's element. iUnitID is boxed into the Object array.
            Me.InvokeAsync("PurchaseOrderNumberUpdate", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iUnitID, sPurchaseOrderNumber}, Me.PurchaseOrderNumberUpdateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The base class calls this when the request finishes. It runs on the synchronization
        ''' context captured when InvokeAsync was called, so in a UI application the handlers run on
        ''' the thread that started the call.
        ''' </summary>
        Private Sub OnPurchaseOrderNumberUpdateOperationCompleted(ByVal arg As Object)
            ' When nothing is subscribed, the completion is dropped along with any Error it
            ' carries, and the args object is never built.
            If (Not (Me.PurchaseOrderNumberUpdateCompletedEvent) Is Nothing) Then
                ' The base class hands the callback InvokeCompletedEventArgs as a plain Object, so
                ' this cast recovers its Results, Error, Cancelled and UserState for the typed
                ' args.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args receive the raw Results array. The event is raised with Me as
                ' sender, so one handler shared across several proxies can tell which one
                ' finished.
                RaiseEvent PurchaseOrderNumberUpdateCompleted(Me, New PurchaseOrderNumberUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' With document/literal and wrapped style, the parameters become child elements of a
        ''' single element named after the operation in the request namespace. The attribute's first
        ''' argument travels as the SOAPAction header and selects the operation on the server.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/UnitsInformation", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UnitsInformation(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String) As System.Data.DataSet
            ' Blocks the calling thread until the response arrives or the proxy's Timeout elapses.
            ' A server fault is thrown here as a SoapException, and a transport failure as a
            ' WebException.
            Dim results() As Object = Me.Invoke("UnitsInformation", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword})
            ' results(0) holds the operation's return value. CType throws InvalidCastException if
            ' the response deserialized to something other than a DataSet, while a Nothing return
            ' passes through as Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards the four identifying values with a Nothing user state. Handlers of
        ''' UnitsInformationCompleted receive no token for calls started this way.
        ''' </summary>
        Public Overloads Sub UnitsInformationAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String)
            Me.UnitsInformationAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, Nothing)
        End Sub
        
        ''' <summary>
        ''' Uses the same lazy-callback pattern as the update call, but keyed on a field of its own.
        ''' As a result, completions of this operation reach only UnitsInformationCompleted and
        ''' never another operation's event.
        ''' </summary>
        Public Overloads Sub UnitsInformationAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal userState As Object)
            If (Me.UnitsInformationOperationCompleted Is Nothing) Then
                Me.UnitsInformationOperationCompleted = AddressOf Me.OnUnitsInformationOperationCompleted
            End If
            ' Only the four identifying values are sent, in the same order as the synchronous
            ' UnitsInformation signature, which the base class locates by the name string.
            Me.InvokeAsync("UnitsInformation", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword}, Me.UnitsInformationOperationCompleted, userState)
        End Sub
        
        Private Sub OnUnitsInformationOperationCompleted(ByVal arg As Object)
            ' Without subscribers the returned DataSet is discarded, because this asynchronous
            ' path stores the result nowhere else.
            If (Not (Me.UnitsInformationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' invokeArgs.Results still holds the raw Object array here. Casting its first
                ' element to a DataSet is left to the typed args class.
                RaiseEvent UnitsInformationCompleted(Me, New UnitsInformationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' UnitsInformation_v2 is a separate SOAP operation with its own action, not an overload of
        ''' UnitsInformation. It adds a fifth value, lngLastTimePolled, which is declared and sent
        ''' as a String.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/UnitsInformation_v2", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UnitsInformation_v2(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal lngLastTimePolled As String) As System.Data.DataSet
            ' lngLastTimePolled sits fifth, matching its place in the signature. It goes out as
            ' text exactly as given, because the proxy neither parses nor checks it.
            Dim results() As Object = Me.Invoke("UnitsInformation_v2", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, lngLastTimePolled})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Short form of the v2 call. The caller's lngLastTimePolled is passed through untouched,
        ''' and the user state is set to Nothing.
        ''' </summary>
        Public Overloads Sub UnitsInformation_v2Async(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal lngLastTimePolled As String)
            Me.UnitsInformation_v2Async(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, lngLastTimePolled, Nothing)
        End Sub
        
        ''' <summary>
        ''' Works like UnitsInformationAsync but caches its callback in a separate field. A v1 call
        ''' and a v2 call running at the same time therefore complete through different events.
        ''' </summary>
        Public Overloads Sub UnitsInformation_v2Async(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal lngLastTimePolled As String, ByVal userState As Object)
            If (Me.UnitsInformation_v2OperationCompleted Is Nothing) Then
                Me.UnitsInformation_v2OperationCompleted = AddressOf Me.OnUnitsInformation_v2OperationCompleted
            End If
            ' The five-element array must stay in step with the UnitsInformation_v2 function's
            ' parameter order. Adding a parameter there without adding it here would misalign
            ' every later element.
            Me.InvokeAsync("UnitsInformation_v2", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, lngLastTimePolled}, Me.UnitsInformation_v2OperationCompleted, userState)
        End Sub
        
        Private Sub OnUnitsInformation_v2OperationCompleted(ByVal arg As Object)
            ' The handler field for v2 is checked independently of v1's, so subscribing to
            ' UnitsInformationCompleted does not deliver v2 results.
            If (Not (Me.UnitsInformation_v2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the v2 outcome in its own args type, keeping v1 and v2 handlers strongly
                ' typed even though both results are DataSets.
                RaiseEvent UnitsInformation_v2Completed(Me, New UnitsInformation_v2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The v3 operation extends v2 with a Boolean, bReturnExcludedFromWebsiteUnits, as a sixth
        ''' parameter. It is reached through its own SOAPAction, distinct from v1 and v2.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/UnitsInformation_v3", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UnitsInformation_v3(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal lngLastTimePolled As String, ByVal bReturnExcludedFromWebsiteUnits As Boolean) As System.Data.DataSet
            ' bReturnExcludedFromWebsiteUnits is boxed and serialized as an XML boolean, so the
            ' service receives true or false rather than a numeric value.
            Dim results() As Object = Me.Invoke("UnitsInformation_v3", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, lngLastTimePolled, bReturnExcludedFromWebsiteUnits})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Both non-state arguments of the v3 call are forwarded unchanged, and the user state is
        ''' Nothing.
        ''' </summary>
        Public Overloads Sub UnitsInformation_v3Async(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal lngLastTimePolled As String, ByVal bReturnExcludedFromWebsiteUnits As Boolean)
            Me.UnitsInformation_v3Async(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, lngLastTimePolled, bReturnExcludedFromWebsiteUnits, Nothing)
        End Sub
        
        ''' <summary>
        ''' A v3 call is started only through this overload or the short one above it. Both end in
        ''' the same InvokeAsync call and the same cached callback.
        ''' </summary>
        Public Overloads Sub UnitsInformation_v3Async(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal lngLastTimePolled As String, ByVal bReturnExcludedFromWebsiteUnits As Boolean, ByVal userState As Object)
            If (Me.UnitsInformation_v3OperationCompleted Is Nothing) Then
                Me.UnitsInformation_v3OperationCompleted = AddressOf Me.OnUnitsInformation_v3OperationCompleted
            End If
            ' The six values are in signature order, with the Boolean last before the user state,
            ' which the base class keeps apart from the serialized parameters.
            Me.InvokeAsync("UnitsInformation_v3", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, lngLastTimePolled, bReturnExcludedFromWebsiteUnits}, Me.UnitsInformation_v3OperationCompleted, userState)
        End Sub
        
        Private Sub OnUnitsInformation_v3OperationCompleted(ByVal arg As Object)
            ' With no v3 subscriber the completion is ignored, including cancellation and any
            ' Error.
            If (Not (Me.UnitsInformation_v3CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Cancelled is copied through, so a v3 handler must check it (and Error) before
                ' trusting the result.
                RaiseEvent UnitsInformation_v3Completed(Me, New UnitsInformation_v3CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Looks units up by the sUnitName string rather than by a numeric ID. It is otherwise
        ''' built like the other lookups: four identifying values plus one key.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/UnitsInformationByUnitName", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UnitsInformationByUnitName(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sUnitName As String) As System.Data.DataSet
            ' sUnitName is sent as given. The proxy does no trimming or case handling, so any
            ' matching rules are the service's.
            Dim results() As Object = Me.Invoke("UnitsInformationByUnitName", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, sUnitName})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards sUnitName and a Nothing user state to the full overload.
        ''' </summary>
        Public Overloads Sub UnitsInformationByUnitNameAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sUnitName As String)
            Me.UnitsInformationByUnitNameAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, sUnitName, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches its own completion delegate, so name lookups and ID lookups running at once
        ''' finish through separate events.
        ''' </summary>
        Public Overloads Sub UnitsInformationByUnitNameAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sUnitName As String, ByVal userState As Object)
            If (Me.UnitsInformationByUnitNameOperationCompleted Is Nothing) Then
                Me.UnitsInformationByUnitNameOperationCompleted = AddressOf Me.OnUnitsInformationByUnitNameOperationCompleted
            End If
            ' The array order must match the UnitsInformationByUnitName signature: the four
            ' identifying values first, then sUnitName.
            Me.InvokeAsync("UnitsInformationByUnitName", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, sUnitName}, Me.UnitsInformationByUnitNameOperationCompleted, userState)
        End Sub
        
        Private Sub OnUnitsInformationByUnitNameOperationCompleted(ByVal arg As Object)
            ' Unsubscribed completions are dropped here, as in every other handler in this class.
            If (Not (Me.UnitsInformationByUnitNameCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent UnitsInformationByUnitNameCompleted(Me, New UnitsInformationByUnitNameCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Looks units up by an Integer UnitID. Being a value type, it is always present in the
        ''' request, and 0 is sent as 0.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/UnitsInformationByUnitID", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UnitsInformationByUnitID(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal UnitID As Integer) As System.Data.DataSet
            ' UnitID is boxed into the array in fifth place.
            Dim results() As Object = Me.Invoke("UnitsInformationByUnitID", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, UnitID})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Short form of the ID lookup with no caller token.
        ''' </summary>
        Public Overloads Sub UnitsInformationByUnitIDAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal UnitID As Integer)
            Me.UnitsInformationByUnitIDAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, UnitID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same caching rule as the other operations: the delegate field is set on the first
        ''' asynchronous ID lookup and reused afterwards.
        ''' </summary>
        Public Overloads Sub UnitsInformationByUnitIDAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal UnitID As Integer, ByVal userState As Object)
            If (Me.UnitsInformationByUnitIDOperationCompleted Is Nothing) Then
                Me.UnitsInformationByUnitIDOperationCompleted = AddressOf Me.OnUnitsInformationByUnitIDOperationCompleted
            End If
            ' Sends the ID lookup without blocking. The DataSet reaches the caller only through
            ' UnitsInformationByUnitIDCompleted.
            Me.InvokeAsync("UnitsInformationByUnitID", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, UnitID}, Me.UnitsInformationByUnitIDOperationCompleted, userState)
        End Sub
        
        Private Sub OnUnitsInformationByUnitIDOperationCompleted(ByVal arg As Object)
            ' Skips building the args when nobody listens for ID lookup results.
            If (Not (Me.UnitsInformationByUnitIDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent UnitsInformationByUnitIDCompleted(Me, New UnitsInformationByUnitIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes only the four identifying values, like UnitsInformation. It differs only by the
        ''' operation it names, so the filtering to available units happens on the service side.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/UnitsInformationAvailableUnitsOnly", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UnitsInformationAvailableUnitsOnly(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String) As System.Data.DataSet
            ' The blocking call's failure handling matches the other lookups: faults are thrown
            ' here and a non-DataSet result fails at the cast below.
            Dim results() As Object = Me.Invoke("UnitsInformationAvailableUnitsOnly", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards to the full overload with a Nothing user state.
        ''' </summary>
        Public Overloads Sub UnitsInformationAvailableUnitsOnlyAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String)
            Me.UnitsInformationAvailableUnitsOnlyAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, Nothing)
        End Sub
        
        ''' <summary>
        ''' Uses its own callback field, so completions of this call never reach
        ''' UnitsInformationCompleted.
        ''' </summary>
        Public Overloads Sub UnitsInformationAvailableUnitsOnlyAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal userState As Object)
            If (Me.UnitsInformationAvailableUnitsOnlyOperationCompleted Is Nothing) Then
                Me.UnitsInformationAvailableUnitsOnlyOperationCompleted = AddressOf Me.OnUnitsInformationAvailableUnitsOnlyOperationCompleted
            End If
            ' The operation name string is the only thing separating this request from
            ' UnitsInformation. A typo in it would target a different operation or fail to
            ' resolve.
            Me.InvokeAsync("UnitsInformationAvailableUnitsOnly", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword}, Me.UnitsInformationAvailableUnitsOnlyOperationCompleted, userState)
        End Sub
        
        Private Sub OnUnitsInformationAvailableUnitsOnlyOperationCompleted(ByVal arg As Object)
            ' Completions without a subscriber are discarded.
            If (Not (Me.UnitsInformationAvailableUnitsOnlyCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent UnitsInformationAvailableUnitsOnlyCompleted(Me, New UnitsInformationAvailableUnitsOnlyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Adds lngLastTimePolled to the available-units call in the same way UnitsInformation_v2
        ''' adds it to UnitsInformation: as a fifth String value.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/UnitsInformationAvailableUnitsOnly_v2", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UnitsInformationAvailableUnitsOnly_v2(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal lngLastTimePolled As String) As System.Data.DataSet
            ' lngLastTimePolled is forwarded as raw text in fifth position.
            Dim results() As Object = Me.Invoke("UnitsInformationAvailableUnitsOnly_v2", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, lngLastTimePolled})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Short form of the available-units v2 call with no user state.
        ''' </summary>
        Public Overloads Sub UnitsInformationAvailableUnitsOnly_v2Async(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal lngLastTimePolled As String)
            Me.UnitsInformationAvailableUnitsOnly_v2Async(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, lngLastTimePolled, Nothing)
        End Sub
        
        ''' <summary>
        ''' Keeps a separate delegate field from the v1 available-units call, so the two versions
        ''' report through different events.
        ''' </summary>
        Public Overloads Sub UnitsInformationAvailableUnitsOnly_v2Async(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal lngLastTimePolled As String, ByVal userState As Object)
            If (Me.UnitsInformationAvailableUnitsOnly_v2OperationCompleted Is Nothing) Then
                Me.UnitsInformationAvailableUnitsOnly_v2OperationCompleted = AddressOf Me.OnUnitsInformationAvailableUnitsOnly_v2OperationCompleted
            End If
            ' The array order is the four identifying values, then lngLastTimePolled, matching the
            ' synchronous signature of the same name.
            Me.InvokeAsync("UnitsInformationAvailableUnitsOnly_v2", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, lngLastTimePolled}, Me.UnitsInformationAvailableUnitsOnly_v2OperationCompleted, userState)
        End Sub
        
        Private Sub OnUnitsInformationAvailableUnitsOnly_v2OperationCompleted(ByVal arg As Object)
            ' With nothing subscribed, the v2 available-units result is lost.
            If (Not (Me.UnitsInformationAvailableUnitsOnly_v2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent UnitsInformationAvailableUnitsOnly_v2Completed(Me, New UnitsInformationAvailableUnitsOnly_v2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Retrieves map shape data as a DataSet, using only the four identifying values.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/MapShapesRetrieve", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function MapShapesRetrieve(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String) As System.Data.DataSet
            ' Blocks until the map shapes response returns or Timeout fires.
            Dim results() As Object = Me.Invoke("MapShapesRetrieve", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards to the full overload with a Nothing user state.
        ''' </summary>
        Public Overloads Sub MapShapesRetrieveAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String)
            Me.MapShapesRetrieveAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, Nothing)
        End Sub
        
        ''' <summary>
        ''' The callback field is filled lazily on the first asynchronous map request.
        ''' </summary>
        Public Overloads Sub MapShapesRetrieveAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal userState As Object)
            If (Me.MapShapesRetrieveOperationCompleted Is Nothing) Then
                Me.MapShapesRetrieveOperationCompleted = AddressOf Me.OnMapShapesRetrieveOperationCompleted
            End If
            ' Only the credentials and location are sent, so repeated calls differ only in their
            ' user state.
            Me.InvokeAsync("MapShapesRetrieve", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword}, Me.MapShapesRetrieveOperationCompleted, userState)
        End Sub
        
        Private Sub OnMapShapesRetrieveOperationCompleted(ByVal arg As Object)
            ' Map shape completions are dropped when no handler is attached.
            If (Not (Me.MapShapesRetrieveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent MapShapesRetrieveCompleted(Me, New MapShapesRetrieveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns the reservation fee information as a DataSet for the given corp and location.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/ReservationFeeRetrieve", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReservationFeeRetrieve(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String) As System.Data.DataSet
            ' A failure on the service side reaches the caller as a SoapException from this line,
            ' not as an empty DataSet.
            Dim results() As Object = Me.Invoke("ReservationFeeRetrieve", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Short form of the fee lookup.
        ''' </summary>
        Public Overloads Sub ReservationFeeRetrieveAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String)
            Me.ReservationFeeRetrieveAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, Nothing)
        End Sub
        
        ''' <summary>
        ''' Gives the fee lookup its own callback and event, separate from the reservation list
        ''' calls.
        ''' </summary>
        Public Overloads Sub ReservationFeeRetrieveAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal userState As Object)
            If (Me.ReservationFeeRetrieveOperationCompleted Is Nothing) Then
                Me.ReservationFeeRetrieveOperationCompleted = AddressOf Me.OnReservationFeeRetrieveOperationCompleted
            End If
            ' The four values are sent in signature order with the operation named explicitly.
            Me.InvokeAsync("ReservationFeeRetrieve", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword}, Me.ReservationFeeRetrieveOperationCompleted, userState)
        End Sub
        
        Private Sub OnReservationFeeRetrieveOperationCompleted(ByVal arg As Object)
            ' Fee completions with no listener are ignored.
            If (Not (Me.ReservationFeeRetrieveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ReservationFeeRetrieveCompleted(Me, New ReservationFeeRetrieveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Lists reservations selected by iGlobalWaitingNum, an Integer sent as the fifth value.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/ReservationList", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReservationList(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iGlobalWaitingNum As Integer) As System.Data.DataSet
            ' iGlobalWaitingNum is boxed and always sent, including when it is 0.
            Dim results() As Object = Me.Invoke("ReservationList", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iGlobalWaitingNum})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards iGlobalWaitingNum and a Nothing user state.
        ''' </summary>
        Public Overloads Sub ReservationListAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iGlobalWaitingNum As Integer)
            Me.ReservationListAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iGlobalWaitingNum, Nothing)
        End Sub
        
        ''' <summary>
        ''' The reservation list keeps its own cached delegate, separate from those of the v2 and v3
        ''' variants.
        ''' </summary>
        Public Overloads Sub ReservationListAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iGlobalWaitingNum As Integer, ByVal userState As Object)
            If (Me.ReservationListOperationCompleted Is Nothing) Then
                Me.ReservationListOperationCompleted = AddressOf Me.OnReservationListOperationCompleted
            End If
            ' Five values are sent in signature order, and the result arrives through
            ' ReservationListCompleted.
            Me.InvokeAsync("ReservationList", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iGlobalWaitingNum}, Me.ReservationListOperationCompleted, userState)
        End Sub
        
        Private Sub OnReservationListOperationCompleted(ByVal arg As Object)
            ' With no subscriber, the reservation list result is discarded.
            If (Not (Me.ReservationListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ReservationListCompleted(Me, New ReservationListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' ReservationList_v2 adds WaitingID after iGlobalWaitingNum. Both are Integers, so neither
        ''' can be omitted from the request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/ReservationList_v2", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReservationList_v2(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iGlobalWaitingNum As Integer, ByVal WaitingID As Integer) As System.Data.DataSet
            ' The two Integer keys must keep this order. Since both have the same type, swapping
            ' them compiles cleanly but sends each value under the wrong element.
            Dim results() As Object = Me.Invoke("ReservationList_v2", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iGlobalWaitingNum, WaitingID})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Short form of the v2 list call with no caller token.
        ''' </summary>
        Public Overloads Sub ReservationList_v2Async(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iGlobalWaitingNum As Integer, ByVal WaitingID As Integer)
            Me.ReservationList_v2Async(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iGlobalWaitingNum, WaitingID, Nothing)
        End Sub
        
        ''' <summary>
        ''' The v2 list uses its own delegate field, so its completions stay apart from those of v1
        ''' and v3.
        ''' </summary>
        Public Overloads Sub ReservationList_v2Async(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iGlobalWaitingNum As Integer, ByVal WaitingID As Integer, ByVal userState As Object)
            If (Me.ReservationList_v2OperationCompleted Is Nothing) Then
                Me.ReservationList_v2OperationCompleted = AddressOf Me.OnReservationList_v2OperationCompleted
            End If
            ' The six values are in the same order as the ReservationList_v2 function, with
            ' iGlobalWaitingNum before WaitingID.
            Me.InvokeAsync("ReservationList_v2", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iGlobalWaitingNum, WaitingID}, Me.ReservationList_v2OperationCompleted, userState)
        End Sub
        
        Private Sub OnReservationList_v2OperationCompleted(ByVal arg As Object)
            ' Unsubscribed v2 list completions are dropped.
            If (Not (Me.ReservationList_v2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ReservationList_v2Completed(Me, New ReservationList_v2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' ReservationList_v3 has exactly the same parameters as v2. Only the operation name and
        ''' SOAPAction differ, so which server behavior runs depends solely on which method is
        ''' called.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/ReservationList_v3", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReservationList_v3(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iGlobalWaitingNum As Integer, ByVal WaitingID As Integer) As System.Data.DataSet
            ' As in v2, iGlobalWaitingNum precedes WaitingID. Both are Integers, so an accidental
            ' swap would not be caught at compile time.
            Dim results() As Object = Me.Invoke("ReservationList_v3", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iGlobalWaitingNum, WaitingID})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards both Integer keys and a Nothing user state to the full overload.
        ''' </summary>
        Public Overloads Sub ReservationList_v3Async(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iGlobalWaitingNum As Integer, ByVal WaitingID As Integer)
            Me.ReservationList_v3Async(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iGlobalWaitingNum, WaitingID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the v3 list call asynchronously. userState is echoed back on completion and can
        ''' be used with CancelAsync.
        ''' </summary>
        Public Overloads Sub ReservationList_v3Async(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iGlobalWaitingNum As Integer, ByVal WaitingID As Integer, ByVal userState As Object)
            ' Fills the v3 callback field on first use and reuses it afterwards, as in the other
            ' operations.
            If (Me.ReservationList_v3OperationCompleted Is Nothing) Then
                Me.ReservationList_v3OperationCompleted = AddressOf Me.OnReservationList_v3OperationCompleted
            End If
            ' The array mirrors the v3 signature exactly. Completion is routed through
            ' OnReservationList_v3OperationCompleted on the captured synchronization context.
            Me.InvokeAsync("ReservationList_v3", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iGlobalWaitingNum, WaitingID}, Me.ReservationList_v3OperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
