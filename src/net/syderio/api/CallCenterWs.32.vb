' Client-side SOAP calls for a remote web service, where most operations come in up to three
' forms: a blocking function, a short Async overload and a full Async overload. The blocking
' function sends the request through the base class Invoke and casts the first returned element to
' a DataSet. The short Async overload forwards its arguments with a Nothing user state. The full
' Async overload passes the same argument array to InvokeAsync, whose completion comes back
' through a per-operation callback field, created on first use, into a private
' OnXxxOperationCompleted handler that raises the matching public event. Every operation sends
' sCorpCode, sLocationCode, sCorpUserName and sCorpPassword first, then its own values. Each
' argument array must keep the declared parameter order, because the base class binds array
' elements to parameters by position.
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
        Public Overloads Sub TenantSearchDetailedAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sTenantFirstName As String, ByVal sTenantLastName As String, ByVal sAddressLine1 As String, ByVal sAddressLine2 As String, ByVal sCity As String, ByVal sState As String, ByVal sZipCode As String, ByVal sEmailAddress As String, ByVal sPhoneNumber As String, ByVal sPhoneNumber2 As String, ByVal sPhoneNumber3 As String, ByVal sPhoneNumber4 As String)
            ' Use this form when the caller has no need to match the completion to a particular
            ' request. The Nothing passed here comes back unchanged as UserState in the
            ' TenantSearchDetailedCompleted event.
            Me.TenantSearchDetailedAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, sTenantFirstName, sTenantLastName, sAddressLine1, sAddressLine2, sCity, sState, sZipCode, sEmailAddress, sPhoneNumber, sPhoneNumber2, sPhoneNumber3, sPhoneNumber4, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub TenantSearchDetailedAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sTenantFirstName As String, ByVal sTenantLastName As String, ByVal sAddressLine1 As String, ByVal sAddressLine2 As String, ByVal sCity As String, ByVal sState As String, ByVal sZipCode As String, ByVal sEmailAddress As String, ByVal sPhoneNumber As String, ByVal sPhoneNumber2 As String, ByVal sPhoneNumber3 As String, ByVal sPhoneNumber4 As String, ByVal userState As Object)
            ' The completion delegate is created on the first async call of this operation and
            ' kept. Later calls, and calls still pending, all reuse the same callback into
            ' OnTenantSearchDetailedOperationCompleted.
            If (Me.TenantSearchDetailedOperationCompleted Is Nothing) Then
                Me.TenantSearchDetailedOperationCompleted = AddressOf Me.OnTenantSearchDetailedOperationCompleted
            End If
            ' InvokeAsync returns at once without waiting for the reply. The name string must
            ' match a proxy method that carries the SOAP attribute, because the base class finds
            ' the operation by that name, and the sixteen elements must follow that method's
            ' parameter order. userState travels with the request, so the completed event can tell
            ' which call finished, and the base class CancelAsync can cancel a pending call by
            ' that state.
            Me.InvokeAsync("TenantSearchDetailed", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, sTenantFirstName, sTenantLastName, sAddressLine1, sAddressLine2, sCity, sState, sZipCode, sEmailAddress, sPhoneNumber, sPhoneNumber2, sPhoneNumber3, sPhoneNumber4}, Me.TenantSearchDetailedOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the async request ends, whether it succeeded, failed or was cancelled. arg is
        ''' the InvokeCompletedEventArgs that the base class builds, typed as Object to fit the
        ''' callback signature.
        ''' </summary>
        Private Sub OnTenantSearchDetailedOperationCompleted(ByVal arg As Object)
            ' TenantSearchDetailedCompletedEvent is the hidden delegate field that Visual Basic
            ' creates for the TenantSearchDetailedCompleted event. It is Nothing while no handler
            ' is attached, and in that case the outcome of the call, including any error, is
            ' dropped without notice.
            If (Not (Me.TenantSearchDetailedCompletedEvent) Is Nothing) Then
                ' An explicit cast is needed because the callback receives Object. An argument of
                ' any other type would throw InvalidCastException at this point.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Copies Results, Error, Cancelled and UserState into the operation's own event
                ' arguments. Handlers therefore learn of failure through Error rather than through
                ' an exception thrown on this path.
                RaiseEvent TenantSearchDetailedCompleted(Me, New TenantSearchDetailedCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/TenantListDetailedMovedInTe"& _ 
            "nantsOnly", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TenantListDetailedMovedInTenantsOnly(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sTenantFirstName As String, ByVal sTenantLastName As String, ByVal sAddressLine1 As String, ByVal sAddressLine2 As String, ByVal sCity As String, ByVal sState As String, ByVal sZipCode As String, ByVal sEmailAddress As String, ByVal sPhoneNumber As String, ByVal sCompany As String, ByVal sUnitName As String, ByVal sAccessCode As String) As System.Data.DataSet
            ' Blocking call: Invoke serializes the sixteen values as wrapped literal child
            ' elements, in the order given, and waits for the reply. It sends the SOAPAction
            ' formed by joining the two halves of the attribute string, so editing either half
            ' changes the action sent. A SOAP fault from the service is thrown here as an
            ' exception, not returned as a value.
            Dim results() As Object = Me.Invoke("TenantListDetailedMovedInTenantsOnly", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, sTenantFirstName, sTenantLastName, sAddressLine1, sAddressLine2, sCity, sState, sZipCode, sEmailAddress, sPhoneNumber, sCompany, sUnitName, sAccessCode})
            ' The operation has no ByRef parameters, so the reply array holds only the return
            ' value and index 0 is the DataSet. CType throws InvalidCastException if that element
            ' is of another type, and returns Nothing if the element is Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub TenantListDetailedMovedInTenantsOnlyAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sTenantFirstName As String, ByVal sTenantLastName As String, ByVal sAddressLine1 As String, ByVal sAddressLine2 As String, ByVal sCity As String, ByVal sState As String, ByVal sZipCode As String, ByVal sEmailAddress As String, ByVal sPhoneNumber As String, ByVal sCompany As String, ByVal sUnitName As String, ByVal sAccessCode As String)
            ' Forwards all sixteen search fields and adds a Nothing user state. The completed
            ' event therefore cannot tell calls made this way apart.
            Me.TenantListDetailedMovedInTenantsOnlyAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, sTenantFirstName, sTenantLastName, sAddressLine1, sAddressLine2, sCity, sState, sZipCode, sEmailAddress, sPhoneNumber, sCompany, sUnitName, sAccessCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub TenantListDetailedMovedInTenantsOnlyAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sTenantFirstName As String, ByVal sTenantLastName As String, ByVal sAddressLine1 As String, ByVal sAddressLine2 As String, ByVal sCity As String, ByVal sState As String, ByVal sZipCode As String, ByVal sEmailAddress As String, ByVal sPhoneNumber As String, ByVal sCompany As String, ByVal sUnitName As String, ByVal sAccessCode As String, ByVal userState As Object)
            ' Binds the completion delegate on the first async call only, so repeated calls do not
            ' allocate a new delegate each time.
            If (Me.TenantListDetailedMovedInTenantsOnlyOperationCompleted Is Nothing) Then
                Me.TenantListDetailedMovedInTenantsOnlyOperationCompleted = AddressOf Me.OnTenantListDetailedMovedInTenantsOnlyOperationCompleted
            End If
            ' Sends the same sixteen values, in the same order, as the blocking
            ' TenantListDetailedMovedInTenantsOnly, so both paths produce the same request body.
            ' Only the way the reply is delivered differs.
            Me.InvokeAsync("TenantListDetailedMovedInTenantsOnly", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, sTenantFirstName, sTenantLastName, sAddressLine1, sAddressLine2, sCity, sState, sZipCode, sEmailAddress, sPhoneNumber, sCompany, sUnitName, sAccessCode}, Me.TenantListDetailedMovedInTenantsOnlyOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion target for the moved-in listing. It is reached only through the delegate
        ''' stored by the full Async overload above.
        ''' </summary>
        Private Sub OnTenantListDetailedMovedInTenantsOnlyOperationCompleted(ByVal arg As Object)
            ' With no subscriber the reply is discarded, so a caller that starts this call must
            ' attach a handler first or it will never see the result.
            If (Not (Me.TenantListDetailedMovedInTenantsOnlyCompletedEvent) Is Nothing) Then
                ' The base class always passes InvokeCompletedEventArgs here, and the cast
                ' recovers the type from Object.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' On success, Results(0) holds the DataSet that the blocking form would have
                ' returned. Error and Cancelled describe the other outcomes.
                RaiseEvent TenantListDetailedMovedInTenantsOnlyCompleted(Me, New TenantListDetailedMovedInTenantsOnlyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/TenantIDByUnitNameOrAccessCod"& _ 
            "e", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TenantIDByUnitNameOrAccessCode(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sUnitName As String, ByVal sAccessCode As String) As System.Data.DataSet
            ' Six values go out: the four common ones, then sUnitName and then sAccessCode. The
            ' two lookup keys are sent side by side in one request rather than in separate calls.
            Dim results() As Object = Me.Invoke("TenantIDByUnitNameOrAccessCode", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, sUnitName, sAccessCode})
            ' The single return value sits at index 0. Its cast to DataSet fails with
            ' InvalidCastException if the reply carries a different type.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub TenantIDByUnitNameOrAccessCodeAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sUnitName As String, ByVal sAccessCode As String)
            ' Convenience overload that fills userState with Nothing and delegates to the full
            ' form below.
            Me.TenantIDByUnitNameOrAccessCodeAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, sUnitName, sAccessCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub TenantIDByUnitNameOrAccessCodeAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sUnitName As String, ByVal sAccessCode As String, ByVal userState As Object)
            ' The callback field is tested for Nothing so the AddressOf delegate is built once per
            ' proxy instance for this operation.
            If (Me.TenantIDByUnitNameOrAccessCodeOperationCompleted Is Nothing) Then
                Me.TenantIDByUnitNameOrAccessCodeOperationCompleted = AddressOf Me.OnTenantIDByUnitNameOrAccessCodeOperationCompleted
            End If
            ' The array order, with sUnitName before sAccessCode, must match the blocking method.
            ' Swapping them would send each value under the other's element name.
            Me.InvokeAsync("TenantIDByUnitNameOrAccessCode", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, sUnitName, sAccessCode}, Me.TenantIDByUnitNameOrAccessCodeOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the base class completion notice into the TenantIDByUnitNameOrAccessCodeCompleted
        ''' event.
        ''' </summary>
        Private Sub OnTenantIDByUnitNameOrAccessCodeOperationCompleted(ByVal arg As Object)
            ' If no handler is subscribed, nothing is raised and any Error from the call goes
            ' unseen.
            If (Not (Me.TenantIDByUnitNameOrAccessCodeCompletedEvent) Is Nothing) Then
                ' The Object argument is cast back to the args type that InvokeAsync produced.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the raw Results array with the status fields and the caller's
                ' UserState.
                RaiseEvent TenantIDByUnitNameOrAccessCodeCompleted(Me, New TenantIDByUnitNameOrAccessCodeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/TenantSMSOptInUpdate", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TenantSMSOptInUpdate(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iTenantID As Integer, ByVal bSMSOptIn As Boolean) As System.Data.DataSet
            ' iTenantID and bSMSOptIn are boxed into the Object array. For example, tenant 42
            ' opting in gives six elements, indices 0 to 5, the last two being 42 and True. The
            ' serializer writes these as an integer element and a boolean element.
            Dim results() As Object = Me.Invoke("TenantSMSOptInUpdate", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iTenantID, bSMSOptIn})
            ' The reply is again a DataSet at index 0, even though the operation only updates a
            ' setting.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub TenantSMSOptInUpdateAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iTenantID As Integer, ByVal bSMSOptIn As Boolean)
            ' Passes Nothing as userState, so overlapping calls made through this overload cannot
            ' be matched to their results.
            Me.TenantSMSOptInUpdateAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iTenantID, bSMSOptIn, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub TenantSMSOptInUpdateAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iTenantID As Integer, ByVal bSMSOptIn As Boolean, ByVal userState As Object)
            ' On the first async call, wires the stored callback to
            ' OnTenantSMSOptInUpdateOperationCompleted, and reuses it after that.
            If (Me.TenantSMSOptInUpdateOperationCompleted Is Nothing) Then
                Me.TenantSMSOptInUpdateOperationCompleted = AddressOf Me.OnTenantSMSOptInUpdateOperationCompleted
            End If
            ' Starts the update without blocking. The six-element array mirrors the blocking
            ' TenantSMSOptInUpdate element for element.
            Me.InvokeAsync("TenantSMSOptInUpdate", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iTenantID, bSMSOptIn}, Me.TenantSMSOptInUpdateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion target for the SMS opt-in update. It runs for success, fault and cancellation
        ''' alike.
        ''' </summary>
        Private Sub OnTenantSMSOptInUpdateOperationCompleted(ByVal arg As Object)
            ' Skips raising the event when TenantSMSOptInUpdateCompleted has no handlers, so the
            ' result is lost in that case.
            If (Not (Me.TenantSMSOptInUpdateCompletedEvent) Is Nothing) Then
                ' Recovers the typed completion data from the Object parameter.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps Results, Error, Cancelled and UserState for the
                ' TenantSMSOptInUpdateCompleted handlers.
                RaiseEvent TenantSMSOptInUpdateCompleted(Me, New TenantSMSOptInUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/TenantEmailOptInUpdate", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TenantEmailOptInUpdate(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iTenantID As Integer, ByVal bEmailOptIn As Boolean) As System.Data.DataSet
            ' Has the same shape as the SMS update, with bEmailOptIn in place of bSMSOptIn. Tenant
            ' 7 opting out sends 7 and False as elements 4 and 5.
            Dim results() As Object = Me.Invoke("TenantEmailOptInUpdate", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iTenantID, bEmailOptIn})
            ' Casts the first reply element to DataSet. A reply of another type throws
            ' InvalidCastException.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub TenantEmailOptInUpdateAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iTenantID As Integer, ByVal bEmailOptIn As Boolean)
            ' Delegates with a Nothing user state.
            Me.TenantEmailOptInUpdateAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iTenantID, bEmailOptIn, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub TenantEmailOptInUpdateAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iTenantID As Integer, ByVal bEmailOptIn As Boolean, ByVal userState As Object)
            ' Lazy creation of the completion delegate, done only once per proxy instance.
            If (Me.TenantEmailOptInUpdateOperationCompleted Is Nothing) Then
                Me.TenantEmailOptInUpdateOperationCompleted = AddressOf Me.OnTenantEmailOptInUpdateOperationCompleted
            End If
            ' The name string "TenantEmailOptInUpdate" must stay equal to the blocking method's
            ' name, because InvokeAsync resolves the operation and its SOAP attribute from it.
            Me.InvokeAsync("TenantEmailOptInUpdate", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iTenantID, bEmailOptIn}, Me.TenantEmailOptInUpdateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the base class completion for the email opt-in update.
        ''' </summary>
        Private Sub OnTenantEmailOptInUpdateOperationCompleted(ByVal arg As Object)
            ' Without subscribers the call finishes silently.
            If (Not (Me.TenantEmailOptInUpdateCompletedEvent) Is Nothing) Then
                ' Cast needed because the callback signature is Object-typed.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises TenantEmailOptInUpdateCompleted with the reply and status data.
                RaiseEvent TenantEmailOptInUpdateCompleted(Me, New TenantEmailOptInUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/LeadGeneration", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LeadGeneration(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sFirstName As String, ByVal sLastName As String, ByVal sAddress1 As String, ByVal sAddress2 As String, ByVal sCity As String, ByVal sState As String, ByVal sZip As String, ByVal sEmail As String, ByVal sPhone As String, ByVal sComments As String) As System.Data.DataSet
            ' Fourteen values: the four common ones, then the contact fields and sComments last.
            ' Index 13 must stay sComments, or text would land under another element name.
            Dim results() As Object = Me.Invoke("LeadGeneration", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, sFirstName, sLastName, sAddress1, sAddress2, sCity, sState, sZip, sEmail, sPhone, sComments})
            ' Returns the DataSet from index 0.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub LeadGenerationAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sFirstName As String, ByVal sLastName As String, ByVal sAddress1 As String, ByVal sAddress2 As String, ByVal sCity As String, ByVal sState As String, ByVal sZip As String, ByVal sEmail As String, ByVal sPhone As String, ByVal sComments As String)
            ' Adds a Nothing user state to the fourteen lead fields and calls the full overload.
            Me.LeadGenerationAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, sFirstName, sLastName, sAddress1, sAddress2, sCity, sState, sZip, sEmail, sPhone, sComments, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub LeadGenerationAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sFirstName As String, ByVal sLastName As String, ByVal sAddress1 As String, ByVal sAddress2 As String, ByVal sCity As String, ByVal sState As String, ByVal sZip As String, ByVal sEmail As String, ByVal sPhone As String, ByVal sComments As String, ByVal userState As Object)
            ' Builds the LeadGeneration completion delegate on first use.
            If (Me.LeadGenerationOperationCompleted Is Nothing) Then
                Me.LeadGenerationOperationCompleted = AddressOf Me.OnLeadGenerationOperationCompleted
            End If
            ' Asynchronous counterpart of LeadGeneration, using the identical argument order.
            Me.InvokeAsync("LeadGeneration", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, sFirstName, sLastName, sAddress1, sAddress2, sCity, sState, sZip, sEmail, sPhone, sComments}, Me.LeadGenerationOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for LeadGeneration calls.
        ''' </summary>
        Private Sub OnLeadGenerationOperationCompleted(ByVal arg As Object)
            ' Returns without action when no handler listens to LeadGenerationCompleted.
            If (Not (Me.LeadGenerationCompletedEvent) Is Nothing) Then
                ' Typed view of the completion data.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the reply and status fields to LeadGenerationCompleted subscribers.
                RaiseEvent LeadGenerationCompleted(Me, New LeadGenerationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/TenantLogin", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TenantLogin(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sTenantLogin As String, ByVal sTenantPassword As String) As System.Data.DataSet
            ' Sends two pairs of credentials in one body. sCorpUserName and sCorpPassword come
            ' third and fourth, and the tenant's sTenantLogin and sTenantPassword come fifth and
            ' sixth. Mixing the pairs up in the array would send each value under the wrong
            ' element name.
            Dim results() As Object = Me.Invoke("TenantLogin", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, sTenantLogin, sTenantPassword})
            ' The login outcome arrives as a DataSet at index 0. A SOAP fault is thrown from
            ' Invoke before this line is reached.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub TenantLoginAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sTenantLogin As String, ByVal sTenantPassword As String)
            ' Nothing is passed as userState, so concurrent logins started this way cannot be told
            ' apart in the completed event.
            Me.TenantLoginAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, sTenantLogin, sTenantPassword, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub TenantLoginAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sTenantLogin As String, ByVal sTenantPassword As String, ByVal userState As Object)
            ' Wires OnTenantLoginOperationCompleted once and keeps it in the callback field.
            If (Me.TenantLoginOperationCompleted Is Nothing) Then
                Me.TenantLoginOperationCompleted = AddressOf Me.OnTenantLoginOperationCompleted
            End If
            ' Non-blocking login, built from the same six-element array as the blocking form.
            Me.InvokeAsync("TenantLogin", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, sTenantLogin, sTenantPassword}, Me.TenantLoginOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the async login request completes.
        ''' </summary>
        Private Sub OnTenantLoginOperationCompleted(ByVal arg As Object)
            ' Checks for subscribers before doing any work, so an unobserved login result is
            ' discarded.
            If (Not (Me.TenantLoginCompletedEvent) Is Nothing) Then
                ' Converts the Object argument back to InvokeCompletedEventArgs.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises TenantLoginCompleted with the results and with any error or cancellation.
                RaiseEvent TenantLoginCompleted(Me, New TenantLoginCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/PaymentTypesRetrieve", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PaymentTypesRetrieve(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String) As System.Data.DataSet
            ' Takes only the four common values, so the array has four elements, at indices 0 to
            ' 3.
            Dim results() As Object = Me.Invoke("PaymentTypesRetrieve", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword})
            ' The DataSet returned by the service is at index 0.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub PaymentTypesRetrieveAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String)
            ' Supplies Nothing as userState to the full overload.
            Me.PaymentTypesRetrieveAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub PaymentTypesRetrieveAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal userState As Object)
            ' Creates the completion callback on first use only.
            If (Me.PaymentTypesRetrieveOperationCompleted Is Nothing) Then
                Me.PaymentTypesRetrieveOperationCompleted = AddressOf Me.OnPaymentTypesRetrieveOperationCompleted
            End If
            ' Starts the request asynchronously with the four common values and the caller's
            ' state.
            Me.InvokeAsync("PaymentTypesRetrieve", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword}, Me.PaymentTypesRetrieveOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handles completion of PaymentTypesRetrieve calls.
        ''' </summary>
        Private Sub OnPaymentTypesRetrieveOperationCompleted(ByVal arg As Object)
            ' Nothing is raised while PaymentTypesRetrieveCompleted has no handlers.
            If (Not (Me.PaymentTypesRetrieveCompletedEvent) Is Nothing) Then
                ' Cast from Object to the base class args type.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Hands the reply and status to the event subscribers.
                RaiseEvent PaymentTypesRetrieveCompleted(Me, New PaymentTypesRetrieveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/TenantBillingInfoByTenantID", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TenantBillingInfoByTenantID(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iTenantID As Integer) As System.Data.DataSet
            ' Five elements: the common four, then iTenantID, boxed as an Integer at index 4.
            Dim results() As Object = Me.Invoke("TenantBillingInfoByTenantID", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iTenantID})
            ' Returns index 0 as a DataSet. Any other type throws here.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub TenantBillingInfoByTenantIDAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iTenantID As Integer)
            ' Forwards iTenantID together with a Nothing user state.
            Me.TenantBillingInfoByTenantIDAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iTenantID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub TenantBillingInfoByTenantIDAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iTenantID As Integer, ByVal userState As Object)
            ' One-time setup of the callback delegate for this operation.
            If (Me.TenantBillingInfoByTenantIDOperationCompleted Is Nothing) Then
                Me.TenantBillingInfoByTenantIDOperationCompleted = AddressOf Me.OnTenantBillingInfoByTenantIDOperationCompleted
            End If
            ' Sends the same five elements as the blocking form, without waiting for the reply.
            Me.InvokeAsync("TenantBillingInfoByTenantID", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iTenantID}, Me.TenantBillingInfoByTenantIDOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the billing-info lookup.
        ''' </summary>
        Private Sub OnTenantBillingInfoByTenantIDOperationCompleted(ByVal arg As Object)
            ' Ignores the completion when no one subscribes to
            ' TenantBillingInfoByTenantIDCompleted.
            If (Not (Me.TenantBillingInfoByTenantIDCompletedEvent) Is Nothing) Then
                ' Restores the typed completion arguments.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises TenantBillingInfoByTenantIDCompleted with the reply, error, cancellation
                ' flag and user state.
                RaiseEvent TenantBillingInfoByTenantIDCompleted(Me, New TenantBillingInfoByTenantIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/TenantBillingInfoUpdate", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TenantBillingInfoUpdate(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iLedgerID As Integer, ByVal iCreditCardTypeID As Integer, ByVal sCreditCardNum As String, ByVal dCredtiCardExpir As Date, ByVal sCreditCardHolderName As String, ByVal sCreditCardStreet As String, ByVal sCreditCardZip As String, ByVal iAutoBillType As Integer, ByVal sACH_CheckWriterAcctNum As String, ByVal sACH_ABA_RoutingNum As String, ByVal sACH_Check_SavingsCode As String) As System.Data.DataSet
            ' Fifteen elements, indices 0 to 14, in exactly the order of the parameter list.
            ' dCredtiCardExpir is a Date and is serialized as a date-time element. Swapping
            ' sACH_CheckWriterAcctNum and sACH_ABA_RoutingNum in this array would send each number
            ' under the other's element name.
            Dim results() As Object = Me.Invoke("TenantBillingInfoUpdate", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iLedgerID, iCreditCardTypeID, sCreditCardNum, dCredtiCardExpir, sCreditCardHolderName, sCreditCardStreet, sCreditCardZip, iAutoBillType, sACH_CheckWriterAcctNum, sACH_ABA_RoutingNum, sACH_Check_SavingsCode})
            ' The service's answer to the update comes back as a DataSet at index 0.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub TenantBillingInfoUpdateAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iLedgerID As Integer, ByVal iCreditCardTypeID As Integer, ByVal sCreditCardNum As String, ByVal dCredtiCardExpir As Date, ByVal sCreditCardHolderName As String, ByVal sCreditCardStreet As String, ByVal sCreditCardZip As String, ByVal iAutoBillType As Integer, ByVal sACH_CheckWriterAcctNum As String, ByVal sACH_ABA_RoutingNum As String, ByVal sACH_Check_SavingsCode As String)
            ' Passes all fifteen billing values through unchanged and adds Nothing as userState.
            Me.TenantBillingInfoUpdateAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iLedgerID, iCreditCardTypeID, sCreditCardNum, dCredtiCardExpir, sCreditCardHolderName, sCreditCardStreet, sCreditCardZip, iAutoBillType, sACH_CheckWriterAcctNum, sACH_ABA_RoutingNum, sACH_Check_SavingsCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub TenantBillingInfoUpdateAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iLedgerID As Integer, ByVal iCreditCardTypeID As Integer, ByVal sCreditCardNum As String, ByVal dCredtiCardExpir As Date, ByVal sCreditCardHolderName As String, ByVal sCreditCardStreet As String, ByVal sCreditCardZip As String, ByVal iAutoBillType As Integer, ByVal sACH_CheckWriterAcctNum As String, ByVal sACH_ABA_RoutingNum As String, ByVal sACH_Check_SavingsCode As String, ByVal userState As Object)
            ' The completion delegate for the billing update is created once and reused.
            If (Me.TenantBillingInfoUpdateOperationCompleted Is Nothing) Then
                Me.TenantBillingInfoUpdateOperationCompleted = AddressOf Me.OnTenantBillingInfoUpdateOperationCompleted
            End If
            ' The array must stay identical in order to the blocking TenantBillingInfoUpdate,
            ' because both are bound to its parameters by position.
            Me.InvokeAsync("TenantBillingInfoUpdate", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iLedgerID, iCreditCardTypeID, sCreditCardNum, dCredtiCardExpir, sCreditCardHolderName, sCreditCardStreet, sCreditCardZip, iAutoBillType, sACH_CheckWriterAcctNum, sACH_ABA_RoutingNum, sACH_Check_SavingsCode}, Me.TenantBillingInfoUpdateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the completion of the asynchronous billing update.
        ''' </summary>
        Private Sub OnTenantBillingInfoUpdateOperationCompleted(ByVal arg As Object)
            ' With no handler attached, a failed update raises nothing and its Error is not seen.
            If (Not (Me.TenantBillingInfoUpdateCompletedEvent) Is Nothing) Then
                ' Typed completion arguments, recovered from Object.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises TenantBillingInfoUpdateCompleted for subscribers.
                RaiseEvent TenantBillingInfoUpdateCompleted(Me, New TenantBillingInfoUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/TenantBillingInfoUpdate_v2", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TenantBillingInfoUpdate_v2(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iLedgerID As Integer, ByVal iCreditCardTypeID As Integer, ByVal sCreditCardNum As String, ByVal dCredtiCardExpir As Date, ByVal sCreditCardHolderName As String, ByVal sCreditCardStreet As String, ByVal sCreditCardZip As String, ByVal iAutoBillType As Integer, ByVal sACH_CheckWriterAcctNum As String, ByVal sACH_ABA_RoutingNum As String, ByVal sACH_Check_SavingsCode As String, ByVal iAutoBillOnDayPastDue As Integer) As System.Data.DataSet
            ' Same fifteen values as TenantBillingInfoUpdate, plus iAutoBillOnDayPastDue as the
            ' sixteenth element at index 15. It is sent under its own SOAPAction, so the service
            ' treats this as a separate operation, not as an overload of the first.
            Dim results() As Object = Me.Invoke("TenantBillingInfoUpdate_v2", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iLedgerID, iCreditCardTypeID, sCreditCardNum, dCredtiCardExpir, sCreditCardHolderName, sCreditCardStreet, sCreditCardZip, iAutoBillType, sACH_CheckWriterAcctNum, sACH_ABA_RoutingNum, sACH_Check_SavingsCode, iAutoBillOnDayPastDue})
            ' Returns the first reply element as a DataSet, following the same cast rule as the
            ' other operations.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
    End Class
    
End Namespace
