' Client-side calls to a SOAP web service that updates tenant records, additional contacts,
' national account links, tenant images and unit purchase order numbers, each answering with a
' DataSet. Every operation follows one pattern: a blocking function hands its arguments in
' declared order to the base class Invoke and casts the first result; two Async subs queue the
' same call through InvokeAsync; and a private handler turns the base class completion into a
' typed Completed event. The async pieces of each operation share one lazily created callback
' delegate, stored in a field and bound to that operation's handler. Every call passes the
' corporate code, location code, user name and password as its first four arguments.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace net.syderio.api
    
    Partial Public Class CallCenterWs
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Overloads Sub TenantUpdateAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iTenantID As Integer, ByVal sGateCode As String, ByVal sWebPassword As String, ByVal sMrMrs As String, ByVal sFName As String, ByVal sMI As String, ByVal sLName As String, ByVal sCompany As String, ByVal sAddr1 As String, ByVal sAddr2 As String, ByVal sCity As String, ByVal sRegion As String, ByVal sPostalCode As String, ByVal sCountry As String, ByVal sPhone As String, ByVal sMrMrsAlt As String, ByVal sFNameAlt As String, ByVal sMIAlt As String, ByVal sLNameAlt As String, ByVal sAddr1Alt As String, ByVal sAddr2Alt As String, ByVal sCityAlt As String, ByVal sRegionAlt As String, ByVal sPostalCodeAlt As String, ByVal sCountryAlt As String, ByVal sPhoneAlt As String, ByVal sMrMrsBus As String, ByVal sFNameBus As String, ByVal sMIBus As String, ByVal sLNameBus As String, ByVal sCompanyBus As String, ByVal sAddr1Bus As String, ByVal sAddr2Bus As String, ByVal sCityBus As String, ByVal sRegionBus As String, ByVal sPostalCodeBus As String, ByVal sCountryBus As String, ByVal sPhoneBus As String, ByVal sFax As String, ByVal sEmail As String, ByVal sPager As String, ByVal sMobile As String, ByVal bCommercial As Boolean, ByVal bCompanyIsTenant As Boolean, ByVal dDOB As Date, ByVal sTenNote As String, ByVal sLicense As String, ByVal sLicRegion As String, ByVal sSSN As String)
            ' Forwards to the overload that takes userState, passing Nothing, so the caller gets
            ' no token of its own. Completion still arrives through the TenantUpdateCompleted
            ' event, whose UserState will then be Nothing.
            Me.TenantUpdateAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iTenantID, sGateCode, sWebPassword, sMrMrs, sFName, sMI, sLName, sCompany, sAddr1, sAddr2, sCity, sRegion, sPostalCode, sCountry, sPhone, sMrMrsAlt, sFNameAlt, sMIAlt, sLNameAlt, sAddr1Alt, sAddr2Alt, sCityAlt, sRegionAlt, sPostalCodeAlt, sCountryAlt, sPhoneAlt, sMrMrsBus, sFNameBus, sMIBus, sLNameBus, sCompanyBus, sAddr1Bus, sAddr2Bus, sCityBus, sRegionBus, sPostalCodeBus, sCountryBus, sPhoneBus, sFax, sEmail, sPager, sMobile, bCommercial, bCompanyIsTenant, dDOB, sTenNote, sLicense, sLicRegion, sSSN, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub TenantUpdateAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iTenantID As Integer, ByVal sGateCode As String, ByVal sWebPassword As String, ByVal sMrMrs As String, ByVal sFName As String, ByVal sMI As String, ByVal sLName As String, ByVal sCompany As String, ByVal sAddr1 As String, ByVal sAddr2 As String, ByVal sCity As String, ByVal sRegion As String, ByVal sPostalCode As String, ByVal sCountry As String, ByVal sPhone As String, ByVal sMrMrsAlt As String, ByVal sFNameAlt As String, ByVal sMIAlt As String, ByVal sLNameAlt As String, ByVal sAddr1Alt As String, ByVal sAddr2Alt As String, ByVal sCityAlt As String, ByVal sRegionAlt As String, ByVal sPostalCodeAlt As String, ByVal sCountryAlt As String, ByVal sPhoneAlt As String, ByVal sMrMrsBus As String, ByVal sFNameBus As String, ByVal sMIBus As String, ByVal sLNameBus As String, ByVal sCompanyBus As String, ByVal sAddr1Bus As String, ByVal sAddr2Bus As String, ByVal sCityBus As String, ByVal sRegionBus As String, ByVal sPostalCodeBus As String, ByVal sCountryBus As String, ByVal sPhoneBus As String, ByVal sFax As String, ByVal sEmail As String, ByVal sPager As String, ByVal sMobile As String, ByVal bCommercial As Boolean, ByVal bCompanyIsTenant As Boolean, ByVal dDOB As Date, ByVal sTenNote As String, ByVal sLicense As String, ByVal sLicRegion As String, ByVal sSSN As String, ByVal userState As Object)
            ' The callback delegate is created on the first async call and kept in the field, so
            ' every later TenantUpdateAsync call reuses the same delegate instead of allocating
            ' one per call.
            If (Me.TenantUpdateOperationCompleted Is Nothing) Then
                ' Binds completion to OnTenantUpdateOperationCompleted, which converts the base
                ' class callback into the typed TenantUpdateCompleted event.
                Me.TenantUpdateOperationCompleted = AddressOf Me.OnTenantUpdateOperationCompleted
            End If
            ' InvokeAsync looks up the method of this class named "TenantUpdate" that carries the
            ' SOAP attribute and reads its parameter list. The 53 values here must therefore
            ' follow that method's parameter order exactly; two swapped strings would still
            ' serialize, but under the wrong element names. The base class captures the current
            ' synchronization context, so the callback runs there, for example on a UI thread. A
            ' non-Nothing userState that a pending call is still using is rejected.
            Me.InvokeAsync("TenantUpdate", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iTenantID, sGateCode, sWebPassword, sMrMrs, sFName, sMI, sLName, sCompany, sAddr1, sAddr2, sCity, sRegion, sPostalCode, sCountry, sPhone, sMrMrsAlt, sFNameAlt, sMIAlt, sLNameAlt, sAddr1Alt, sAddr2Alt, sCityAlt, sRegionAlt, sPostalCodeAlt, sCountryAlt, sPhoneAlt, sMrMrsBus, sFNameBus, sMIBus, sLNameBus, sCompanyBus, sAddr1Bus, sAddr2Bus, sCityBus, sRegionBus, sPostalCodeBus, sCountryBus, sPhoneBus, sFax, sEmail, sPager, sMobile, bCommercial, bCompanyIsTenant, dDOB, sTenNote, sLicense, sLicRegion, sSSN}, Me.TenantUpdateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the queued TenantUpdate call finishes, fails or is cancelled. The base class
        ''' passes an InvokeCompletedEventArgs as a plain Object, so it has to be cast before its
        ''' parts can be read.
        ''' </summary>
        Private Sub OnTenantUpdateOperationCompleted(ByVal arg As Object)
            ' TenantUpdateCompletedEvent is the backing delegate that VB creates for the
            ' TenantUpdateCompleted event. When nobody has subscribed, the result is dropped
            ' without building any event arguments.
            If (Not (Me.TenantUpdateCompletedEvent) Is Nothing) Then
                ' The cast succeeds for callbacks coming from InvokeAsync, because the base class
                ' always hands this shape to the completion delegate.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Copies Results, Error, Cancelled and UserState into the typed arguments. On the
                ' async path a server fault or transport failure is not thrown; it reaches
                ' subscribers only through Error, so handlers must check Error and Cancelled
                ' before using the result.
                RaiseEvent TenantUpdateCompleted(Me, New TenantUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/TenantUpdate_v2", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TenantUpdate_v2(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iTenantID As Integer, ByVal sGateCode As String, ByVal sWebPassword As String, ByVal sMrMrs As String, ByVal sFName As String, ByVal sMI As String, ByVal sLName As String, ByVal sCompany As String, ByVal sAddr1 As String, ByVal sAddr2 As String, ByVal sCity As String, ByVal sRegion As String, ByVal sPostalCode As String, ByVal sCountry As String, ByVal sPhone As String, ByVal sMrMrsAlt As String, ByVal sFNameAlt As String, ByVal sMIAlt As String, ByVal sLNameAlt As String, ByVal sAddr1Alt As String, ByVal sAddr2Alt As String, ByVal sCityAlt As String, ByVal sRegionAlt As String, ByVal sPostalCodeAlt As String, ByVal sCountryAlt As String, ByVal sPhoneAlt As String, ByVal sMrMrsBus As String, ByVal sFNameBus As String, ByVal sMIBus As String, ByVal sLNameBus As String, ByVal sCompanyBus As String, ByVal sAddr1Bus As String, ByVal sAddr2Bus As String, ByVal sCityBus As String, ByVal sRegionBus As String, ByVal sPostalCodeBus As String, ByVal sCountryBus As String, ByVal sPhoneBus As String, ByVal sFax As String, ByVal sEmail As String, ByVal sPager As String, ByVal sMobile As String, ByVal bCommercial As Boolean, ByVal bCompanyIsTenant As Boolean, ByVal dDOB As Date, ByVal sTenNote As String, ByVal sLicense As String, ByVal sLicRegion As String, ByVal sSSN As String, ByVal sEmailAlt As String, ByVal sRelationshipAlt As String) As System.Data.DataSet
            ' Invoke wraps the 55 values as child elements of one request element, in exactly this
            ' order, then blocks until the response arrives. A server fault is thrown as a
            ' SoapException rather than returned. Compared with the TenantUpdate argument list,
            ' sEmailAlt and sRelationshipAlt are added at indices 53 and 54, after sSSN at index
            ' 52. dDOB is a value type, so a value is always sent; leaving it unset sends
            ' Date.MinValue.
            Dim results() As Object = Me.Invoke("TenantUpdate_v2", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iTenantID, sGateCode, sWebPassword, sMrMrs, sFName, sMI, sLName, sCompany, sAddr1, sAddr2, sCity, sRegion, sPostalCode, sCountry, sPhone, sMrMrsAlt, sFNameAlt, sMIAlt, sLNameAlt, sAddr1Alt, sAddr2Alt, sCityAlt, sRegionAlt, sPostalCodeAlt, sCountryAlt, sPhoneAlt, sMrMrsBus, sFNameBus, sMIBus, sLNameBus, sCompanyBus, sAddr1Bus, sAddr2Bus, sCityBus, sRegionBus, sPostalCodeBus, sCountryBus, sPhoneBus, sFax, sEmail, sPager, sMobile, bCommercial, bCompanyIsTenant, dDOB, sTenNote, sLicense, sLicRegion, sSSN, sEmailAlt, sRelationshipAlt})
            ' The wrapped response carries one return value, so it sits at index 0 of results. If
            ' the service sends back an empty result, the cast yields Nothing rather than
            ' throwing, so callers should test for Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub TenantUpdate_v2Async(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iTenantID As Integer, ByVal sGateCode As String, ByVal sWebPassword As String, ByVal sMrMrs As String, ByVal sFName As String, ByVal sMI As String, ByVal sLName As String, ByVal sCompany As String, ByVal sAddr1 As String, ByVal sAddr2 As String, ByVal sCity As String, ByVal sRegion As String, ByVal sPostalCode As String, ByVal sCountry As String, ByVal sPhone As String, ByVal sMrMrsAlt As String, ByVal sFNameAlt As String, ByVal sMIAlt As String, ByVal sLNameAlt As String, ByVal sAddr1Alt As String, ByVal sAddr2Alt As String, ByVal sCityAlt As String, ByVal sRegionAlt As String, ByVal sPostalCodeAlt As String, ByVal sCountryAlt As String, ByVal sPhoneAlt As String, ByVal sMrMrsBus As String, ByVal sFNameBus As String, ByVal sMIBus As String, ByVal sLNameBus As String, ByVal sCompanyBus As String, ByVal sAddr1Bus As String, ByVal sAddr2Bus As String, ByVal sCityBus As String, ByVal sRegionBus As String, ByVal sPostalCodeBus As String, ByVal sCountryBus As String, ByVal sPhoneBus As String, ByVal sFax As String, ByVal sEmail As String, ByVal sPager As String, ByVal sMobile As String, ByVal bCommercial As Boolean, ByVal bCompanyIsTenant As Boolean, ByVal dDOB As Date, ByVal sTenNote As String, ByVal sLicense As String, ByVal sLicRegion As String, ByVal sSSN As String, ByVal sEmailAlt As String, ByVal sRelationshipAlt As String)
            ' Passes Nothing as userState, so the TenantUpdate_v2Completed event reports a Nothing
            ' UserState, and this call cannot be told apart from other calls started the same way.
            Me.TenantUpdate_v2Async(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iTenantID, sGateCode, sWebPassword, sMrMrs, sFName, sMI, sLName, sCompany, sAddr1, sAddr2, sCity, sRegion, sPostalCode, sCountry, sPhone, sMrMrsAlt, sFNameAlt, sMIAlt, sLNameAlt, sAddr1Alt, sAddr2Alt, sCityAlt, sRegionAlt, sPostalCodeAlt, sCountryAlt, sPhoneAlt, sMrMrsBus, sFNameBus, sMIBus, sLNameBus, sCompanyBus, sAddr1Bus, sAddr2Bus, sCityBus, sRegionBus, sPostalCodeBus, sCountryBus, sPhoneBus, sFax, sEmail, sPager, sMobile, bCommercial, bCompanyIsTenant, dDOB, sTenNote, sLicense, sLicRegion, sSSN, sEmailAlt, sRelationshipAlt, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub TenantUpdate_v2Async(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iTenantID As Integer, ByVal sGateCode As String, ByVal sWebPassword As String, ByVal sMrMrs As String, ByVal sFName As String, ByVal sMI As String, ByVal sLName As String, ByVal sCompany As String, ByVal sAddr1 As String, ByVal sAddr2 As String, ByVal sCity As String, ByVal sRegion As String, ByVal sPostalCode As String, ByVal sCountry As String, ByVal sPhone As String, ByVal sMrMrsAlt As String, ByVal sFNameAlt As String, ByVal sMIAlt As String, ByVal sLNameAlt As String, ByVal sAddr1Alt As String, ByVal sAddr2Alt As String, ByVal sCityAlt As String, ByVal sRegionAlt As String, ByVal sPostalCodeAlt As String, ByVal sCountryAlt As String, ByVal sPhoneAlt As String, ByVal sMrMrsBus As String, ByVal sFNameBus As String, ByVal sMIBus As String, ByVal sLNameBus As String, ByVal sCompanyBus As String, ByVal sAddr1Bus As String, ByVal sAddr2Bus As String, ByVal sCityBus As String, ByVal sRegionBus As String, ByVal sPostalCodeBus As String, ByVal sCountryBus As String, ByVal sPhoneBus As String, ByVal sFax As String, ByVal sEmail As String, ByVal sPager As String, ByVal sMobile As String, ByVal bCommercial As Boolean, ByVal bCompanyIsTenant As Boolean, ByVal dDOB As Date, ByVal sTenNote As String, ByVal sLicense As String, ByVal sLicRegion As String, ByVal sSSN As String, ByVal sEmailAlt As String, ByVal sRelationshipAlt As String, ByVal userState As Object)
            ' The delegate is cached in the field the first time it is needed and shared by every
            ' later TenantUpdate_v2Async call.
            If (Me.TenantUpdate_v2OperationCompleted Is Nothing) Then
                ' Routes completion to OnTenantUpdate_v2OperationCompleted below.
                Me.TenantUpdate_v2OperationCompleted = AddressOf Me.OnTenantUpdate_v2OperationCompleted
            End If
            ' Uses the same 55-value order as the blocking TenantUpdate_v2, because InvokeAsync
            ' reads the SOAP metadata from that function by name. Adding a parameter means
            ' changing the signature and both argument arrays together.
            Me.InvokeAsync("TenantUpdate_v2", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iTenantID, sGateCode, sWebPassword, sMrMrs, sFName, sMI, sLName, sCompany, sAddr1, sAddr2, sCity, sRegion, sPostalCode, sCountry, sPhone, sMrMrsAlt, sFNameAlt, sMIAlt, sLNameAlt, sAddr1Alt, sAddr2Alt, sCityAlt, sRegionAlt, sPostalCodeAlt, sCountryAlt, sPhoneAlt, sMrMrsBus, sFNameBus, sMIBus, sLNameBus, sCompanyBus, sAddr1Bus, sAddr2Bus, sCityBus, sRegionBus, sPostalCodeBus, sCountryBus, sPhoneBus, sFax, sEmail, sPager, sMobile, bCommercial, bCompanyIsTenant, dDOB, sTenNote, sLicense, sLicRegion, sSSN, sEmailAlt, sRelationshipAlt}, Me.TenantUpdate_v2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The completion handler for TenantUpdate_v2Async. It receives the base class result as an
        ''' Object and republishes it as TenantUpdate_v2Completed.
        ''' </summary>
        Private Sub OnTenantUpdate_v2OperationCompleted(ByVal arg As Object)
            ' Skips all work when TenantUpdate_v2Completed has no subscribers; the response has
            ' then already been received and is simply discarded.
            If (Not (Me.TenantUpdate_v2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Failures reach the caller only through the Error passed here; nothing is thrown
                ' on this path.
                RaiseEvent TenantUpdate_v2Completed(Me, New TenantUpdate_v2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/TenantUpdate_AdditionalContact", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TenantUpdate_AdditionalContact(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iTenantID As Integer, ByVal sMrMrsAdd As String, ByVal sFNameAdd As String, ByVal sMIAdd As String, ByVal sLNameAdd As String, ByVal sAddr1Add As String, ByVal sAddr2Add As String, ByVal sCityAdd As String, ByVal sRegionAdd As String, ByVal sPostalCodeAdd As String, ByVal sCountryAdd As String, ByVal sPhoneAdd As String, ByVal sEmailAdd As String) As System.Data.DataSet
            ' Sends 17 values: the four credential arguments, iTenantID, and then one contact
            ' block whose fields all end in Add. Each array position is serialized under the name
            ' of the parameter at that position, so the array and the signature must stay aligned.
            Dim results() As Object = Me.Invoke("TenantUpdate_AdditionalContact", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iTenantID, sMrMrsAdd, sFNameAdd, sMIAdd, sLNameAdd, sAddr1Add, sAddr2Add, sCityAdd, sRegionAdd, sPostalCodeAdd, sCountryAdd, sPhoneAdd, sEmailAdd})
            ' Takes the single wrapped return value at index 0 and casts it to DataSet; a missing
            ' result becomes Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub TenantUpdate_AdditionalContactAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iTenantID As Integer, ByVal sMrMrsAdd As String, ByVal sFNameAdd As String, ByVal sMIAdd As String, ByVal sLNameAdd As String, ByVal sAddr1Add As String, ByVal sAddr2Add As String, ByVal sCityAdd As String, ByVal sRegionAdd As String, ByVal sPostalCodeAdd As String, ByVal sCountryAdd As String, ByVal sPhoneAdd As String, ByVal sEmailAdd As String)
            ' Forwards with a Nothing userState, so the TenantUpdate_AdditionalContactCompleted
            ' event will carry no caller token.
            Me.TenantUpdate_AdditionalContactAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iTenantID, sMrMrsAdd, sFNameAdd, sMIAdd, sLNameAdd, sAddr1Add, sAddr2Add, sCityAdd, sRegionAdd, sPostalCodeAdd, sCountryAdd, sPhoneAdd, sEmailAdd, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub TenantUpdate_AdditionalContactAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iTenantID As Integer, ByVal sMrMrsAdd As String, ByVal sFNameAdd As String, ByVal sMIAdd As String, ByVal sLNameAdd As String, ByVal sAddr1Add As String, ByVal sAddr2Add As String, ByVal sCityAdd As String, ByVal sRegionAdd As String, ByVal sPostalCodeAdd As String, ByVal sCountryAdd As String, ByVal sPhoneAdd As String, ByVal sEmailAdd As String, ByVal userState As Object)
            ' The delegate is created once on first use and then reused, so repeated async calls
            ' share one callback.
            If (Me.TenantUpdate_AdditionalContactOperationCompleted Is Nothing) Then
                ' Completion is routed to OnTenantUpdate_AdditionalContactOperationCompleted.
                Me.TenantUpdate_AdditionalContactOperationCompleted = AddressOf Me.OnTenantUpdate_AdditionalContactOperationCompleted
            End If
            ' Queues the same 17 values in the same order as the blocking call. The method name
            ' string must exactly match the function above, because InvokeAsync uses it to find
            ' the SOAP metadata.
            Me.InvokeAsync("TenantUpdate_AdditionalContact", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iTenantID, sMrMrsAdd, sFNameAdd, sMIAdd, sLNameAdd, sAddr1Add, sAddr2Add, sCityAdd, sRegionAdd, sPostalCodeAdd, sCountryAdd, sPhoneAdd, sEmailAdd}, Me.TenantUpdate_AdditionalContactOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the base class completion for the additional-contact call and republishes it as
        ''' a typed event.
        ''' </summary>
        Private Sub OnTenantUpdate_AdditionalContactOperationCompleted(ByVal arg As Object)
            ' Does nothing unless TenantUpdate_AdditionalContactCompleted has at least one
            ' handler.
            If (Not (Me.TenantUpdate_AdditionalContactCompletedEvent) Is Nothing) Then
                ' The cast turns the Object argument back into the base class completion
                ' arguments.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState pass through unchanged; handlers must
                ' check Error before reading the result.
                RaiseEvent TenantUpdate_AdditionalContactCompleted(Me, New TenantUpdate_AdditionalContactCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/TenantUpdate_NationalAccount", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TenantUpdate_NationalAccount(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iTenantID As Integer, ByVal iNationalMasterAcct As Integer, ByVal iNationalFranchiseAcct As Integer) As System.Data.DataSet
            ' Sends seven values. Both account numbers are Integers, so they cannot be omitted: an
            ' unset value goes out as 0, and a positional mix-up between master and franchise
            ' would not be caught here.
            Dim results() As Object = Me.Invoke("TenantUpdate_NationalAccount", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iTenantID, iNationalMasterAcct, iNationalFranchiseAcct})
            ' Returns the first element of the response as a DataSet, or Nothing if it is empty.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub TenantUpdate_NationalAccountAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iTenantID As Integer, ByVal iNationalMasterAcct As Integer, ByVal iNationalFranchiseAcct As Integer)
            ' Supplies Nothing as the userState, so the completion event reports no caller token.
            Me.TenantUpdate_NationalAccountAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iTenantID, iNationalMasterAcct, iNationalFranchiseAcct, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub TenantUpdate_NationalAccountAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iTenantID As Integer, ByVal iNationalMasterAcct As Integer, ByVal iNationalFranchiseAcct As Integer, ByVal userState As Object)
            ' The callback is lazily created and cached, so later calls reuse the same delegate.
            If (Me.TenantUpdate_NationalAccountOperationCompleted Is Nothing) Then
                Me.TenantUpdate_NationalAccountOperationCompleted = AddressOf Me.OnTenantUpdate_NationalAccountOperationCompleted
            End If
            ' Queues the seven values in the same order as the blocking
            ' TenantUpdate_NationalAccount, whose SOAP metadata InvokeAsync looks up by this name.
            Me.InvokeAsync("TenantUpdate_NationalAccount", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iTenantID, iNationalMasterAcct, iNationalFranchiseAcct}, Me.TenantUpdate_NationalAccountOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the base class completion for the national-account call into
        ''' TenantUpdate_NationalAccountCompleted.
        ''' </summary>
        Private Sub OnTenantUpdate_NationalAccountOperationCompleted(ByVal arg As Object)
            ' Returns early when no handler is attached to TenantUpdate_NationalAccountCompleted.
            If (Not (Me.TenantUpdate_NationalAccountCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Copies the result, any error, the cancel flag and the caller's state into the
                ' typed event arguments.
                RaiseEvent TenantUpdate_NationalAccountCompleted(Me, New TenantUpdate_NationalAccountCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/TenantImageUpload", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TenantImageUpload(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iTenantID As Integer, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal aryImageBytes() As Byte, ByVal sFileName As String) As System.Data.DataSet
            ' The base64Binary data type on aryImageBytes makes the bytes travel base64-encoded
            ' inside the SOAP body, which grows them by about a third: a 300,000-byte image
            ' becomes a 400,000-character element. sFileName follows as the seventh value.
            Dim results() As Object = Me.Invoke("TenantImageUpload", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iTenantID, aryImageBytes, sFileName})
            ' Returns the service's DataSet reply from results(0); a fault would already have been
            ' thrown by Invoke.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub TenantImageUploadAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iTenantID As Integer, ByVal aryImageBytes() As Byte, ByVal sFileName As String)
            ' Forwards with Nothing as userState, so the TenantImageUploadCompleted event carries
            ' no caller token.
            Me.TenantImageUploadAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iTenantID, aryImageBytes, sFileName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub TenantImageUploadAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iTenantID As Integer, ByVal aryImageBytes() As Byte, ByVal sFileName As String, ByVal userState As Object)
            ' The delegate is created on first use and kept for later uploads.
            If (Me.TenantImageUploadOperationCompleted Is Nothing) Then
                Me.TenantImageUploadOperationCompleted = AddressOf Me.OnTenantImageUploadOperationCompleted
            End If
            ' The aryImageBytes parameter of this overload has no data type attribute, but the
            ' encoding comes from the TenantImageUpload function named here. The bytes therefore
            ' go out base64-encoded, just as in the blocking call.
            Me.InvokeAsync("TenantImageUpload", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iTenantID, aryImageBytes, sFileName}, Me.TenantImageUploadOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handles completion of an async image upload by raising TenantImageUploadCompleted.
        ''' </summary>
        Private Sub OnTenantImageUploadOperationCompleted(ByVal arg As Object)
            ' No event arguments are built unless TenantImageUploadCompleted has subscribers.
            If (Not (Me.TenantImageUploadCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' An upload that fails on the server or in transit shows up only as Error in these
                ' arguments.
                RaiseEvent TenantImageUploadCompleted(Me, New TenantImageUploadCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/TenantImagePathUpdate", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TenantImagePathUpdate(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iTenantID As Integer, ByVal iPictureNum As Integer, ByVal sFullImagePath As String, ByVal bSetPrimaryPic As Boolean) As System.Data.DataSet
            ' Sends eight values: the credentials, iTenantID, iPictureNum, the path string and
            ' bSetPrimaryPic. Unlike TenantImageUpload, no image bytes are sent; only a path
            ' string is passed.
            Dim results() As Object = Me.Invoke("TenantImagePathUpdate", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iTenantID, iPictureNum, sFullImagePath, bSetPrimaryPic})
            ' The first result element is cast to DataSet; an empty reply gives Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub TenantImagePathUpdateAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iTenantID As Integer, ByVal iPictureNum As Integer, ByVal sFullImagePath As String, ByVal bSetPrimaryPic As Boolean)
            ' Forwards with a Nothing userState.
            Me.TenantImagePathUpdateAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iTenantID, iPictureNum, sFullImagePath, bSetPrimaryPic, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub TenantImagePathUpdateAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iTenantID As Integer, ByVal iPictureNum As Integer, ByVal sFullImagePath As String, ByVal bSetPrimaryPic As Boolean, ByVal userState As Object)
            ' The callback is lazily created and cached, shared by every
            ' TenantImagePathUpdateAsync call.
            If (Me.TenantImagePathUpdateOperationCompleted Is Nothing) Then
                Me.TenantImagePathUpdateOperationCompleted = AddressOf Me.OnTenantImagePathUpdateOperationCompleted
            End If
            ' Queues the eight values in the order of the blocking TenantImagePathUpdate, whose
            ' metadata drives the serialization.
            Me.InvokeAsync("TenantImagePathUpdate", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iTenantID, iPictureNum, sFullImagePath, bSetPrimaryPic}, Me.TenantImagePathUpdateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the base class completion for the path update into
        ''' TenantImagePathUpdateCompleted.
        ''' </summary>
        Private Sub OnTenantImagePathUpdateOperationCompleted(ByVal arg As Object)
            ' Skipped entirely when TenantImagePathUpdateCompleted has no handlers.
            If (Not (Me.TenantImagePathUpdateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers receive the result together with Error, Cancelled and the caller's
                ' UserState.
                RaiseEvent TenantImagePathUpdateCompleted(Me, New TenantImagePathUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/TenantImagePathRetrieve", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TenantImagePathRetrieve(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iTenantID As Integer, ByVal iPictureNum As Integer) As System.Data.DataSet
            ' Sends six values: the credentials, iTenantID and iPictureNum. The picture is
            ' selected only by that number; no path is sent.
            Dim results() As Object = Me.Invoke("TenantImagePathRetrieve", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iTenantID, iPictureNum})
            ' Casts the single return value to DataSet, giving Nothing if it is absent.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub TenantImagePathRetrieveAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iTenantID As Integer, ByVal iPictureNum As Integer)
            ' Forwards with a Nothing userState, so the completion carries no caller token.
            Me.TenantImagePathRetrieveAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iTenantID, iPictureNum, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub TenantImagePathRetrieveAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iTenantID As Integer, ByVal iPictureNum As Integer, ByVal userState As Object)
            ' Creates the callback once and reuses it for later path retrievals.
            If (Me.TenantImagePathRetrieveOperationCompleted Is Nothing) Then
                Me.TenantImagePathRetrieveOperationCompleted = AddressOf Me.OnTenantImagePathRetrieveOperationCompleted
            End If
            ' Queues the same six values; InvokeAsync finds the SOAP metadata through the name
            ' "TenantImagePathRetrieve".
            Me.InvokeAsync("TenantImagePathRetrieve", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iTenantID, iPictureNum}, Me.TenantImagePathRetrieveOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises TenantImagePathRetrieveCompleted when an async path retrieval finishes.
        ''' </summary>
        Private Sub OnTenantImagePathRetrieveOperationCompleted(ByVal arg As Object)
            ' Returns without doing anything when no one listens to
            ' TenantImagePathRetrieveCompleted.
            If (Not (Me.TenantImagePathRetrieveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The retrieved DataSet travels inside Results; any failure is reported through
                ' Error instead.
                RaiseEvent TenantImagePathRetrieveCompleted(Me, New TenantImagePathRetrieveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/PurchaseOrderNumberRetrieve", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PurchaseOrderNumberRetrieve(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iUnitID As Integer) As System.Data.DataSet
            ' The purchase order operations are keyed by iUnitID instead of iTenantID, so the
            ' fifth value here identifies a unit.
            Dim results() As Object = Me.Invoke("PurchaseOrderNumberRetrieve", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iUnitID})
            ' Returns the first result element as a DataSet, or Nothing when the reply holds none.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub PurchaseOrderNumberRetrieveAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iUnitID As Integer)
            ' Forwards with Nothing as userState.
            Me.PurchaseOrderNumberRetrieveAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iUnitID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub PurchaseOrderNumberRetrieveAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iUnitID As Integer, ByVal userState As Object)
            ' The delegate is created lazily and cached in the field, shared by every
            ' PurchaseOrderNumberRetrieveAsync call.
            If (Me.PurchaseOrderNumberRetrieveOperationCompleted Is Nothing) Then
                Me.PurchaseOrderNumberRetrieveOperationCompleted = AddressOf Me.OnPurchaseOrderNumberRetrieveOperationCompleted
            End If
            ' Queues the five values in the same order as the blocking
            ' PurchaseOrderNumberRetrieve.
            Me.InvokeAsync("PurchaseOrderNumberRetrieve", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iUnitID}, Me.PurchaseOrderNumberRetrieveOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the base class completion for the purchase order lookup into
        ''' PurchaseOrderNumberRetrieveCompleted.
        ''' </summary>
        Private Sub OnPurchaseOrderNumberRetrieveOperationCompleted(ByVal arg As Object)
            ' Does nothing when PurchaseOrderNumberRetrieveCompleted has no subscribers.
            If (Not (Me.PurchaseOrderNumberRetrieveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes Results, Error, Cancelled and UserState through to the typed event
                ' arguments.
                RaiseEvent PurchaseOrderNumberRetrieveCompleted(Me, New PurchaseOrderNumberRetrieveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/PurchaseOrderNumberUpdate", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PurchaseOrderNumberUpdate(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iUnitID As Integer, ByVal sPurchaseOrderNumber As String) As System.Data.DataSet
            ' Same blocking pattern as PurchaseOrderNumberRetrieve, with sPurchaseOrderNumber
            ' added as the sixth value. A Nothing string is serialized according to the
            ' parameter's XML settings, not rejected here.
            Dim results() As Object = Me.Invoke("PurchaseOrderNumberUpdate", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iUnitID, sPurchaseOrderNumber})
            ' Returns the DataSet from the first result element; a SOAP fault raised by Invoke
            ' means this line is never reached.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
    End Class
    
End Namespace
