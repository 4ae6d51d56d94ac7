' Calls operations of a SOAP web service over HTTP and returns each answer as a DataSet; every
' call sends the corporate code, location code, user name and password first, then its own values.
' Each operation has up to three entry points: a blocking function that calls Invoke and casts the
' first result, a short async overload that forwards with a Nothing userState, and a full async
' overload that stores a completion callback in a per-operation field and calls InvokeAsync. When
' a request finishes, the matching private handler repackages the InvokeCompletedEventArgs into
' that operation's event args type and raises its Completed event, but only if a handler is
' attached. Each operation name string and the order of each object array must match the parameter
' list of the method carrying the SOAP attribute, because values are matched by position.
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
        Public Overloads Sub TenantNewDetailedAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sWebPassword As String, ByVal sMrMrs As String, ByVal sFName As String, ByVal sMI As String, ByVal sLName As String, ByVal sCompany As String, ByVal sAddr1 As String, ByVal sAddr2 As String, ByVal sCity As String, ByVal sRegion As String, ByVal sPostalCode As String, ByVal sCountry As String, ByVal sPhone As String, ByVal sMrMrsAlt As String, ByVal sFNameAlt As String, ByVal sMIAlt As String, ByVal sLNameAlt As String, ByVal sAddr1Alt As String, ByVal sAddr2Alt As String, ByVal sCityAlt As String, ByVal sRegionAlt As String, ByVal sPostalCodeAlt As String, ByVal sCountryAlt As String, ByVal sPhoneAlt As String, ByVal sMrMrsBus As String, ByVal sFNameBus As String, ByVal sMIBus As String, ByVal sLNameBus As String, ByVal sCompanyBus As String, ByVal sAddr1Bus As String, ByVal sAddr2Bus As String, ByVal sCityBus As String, ByVal sRegionBus As String, ByVal sPostalCodeBus As String, ByVal sCountryBus As String, ByVal sPhoneBus As String, ByVal sFax As String, ByVal sEmail As String, ByVal sPager As String, ByVal sMobile As String, ByVal bCommercial As Boolean, ByVal bCompanyIsTenant As Boolean, ByVal dDOB As Date, ByVal sTenNote As String, ByVal sLicense As String, ByVal sLicRegion As String, ByVal sSSN As String, ByVal userState As Object)
            ' When the callback field is Nothing, a delegate to the private handler is created and
            ' kept, so later calls on this proxy reuse it instead of allocating a new delegate
            ' every time.
            If (Me.TenantNewDetailedOperationCompleted Is Nothing) Then
                ' The stored delegate is what InvokeAsync calls back when the request ends;
                ' without it the handler below would never run and TenantNewDetailedCompleted
                ' would never be raised.
                Me.TenantNewDetailedOperationCompleted = AddressOf Me.OnTenantNewDetailedOperationCompleted
            End If
            ' InvokeAsync needs "TenantNewDetailed" to name a method of this proxy that carries a
            ' SOAP method attribute, and it serializes the 51 values by position against that
            ' method's parameters, not by name. userState is passed through untouched to the
            ' Completed event and is the key that CancelAsync uses to cancel this one call.
            Me.InvokeAsync("TenantNewDetailed", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, sWebPassword, sMrMrs, sFName, sMI, sLName, sCompany, sAddr1, sAddr2, sCity, sRegion, sPostalCode, sCountry, sPhone, sMrMrsAlt, sFNameAlt, sMIAlt, sLNameAlt, sAddr1Alt, sAddr2Alt, sCityAlt, sRegionAlt, sPostalCodeAlt, sCountryAlt, sPhoneAlt, sMrMrsBus, sFNameBus, sMIBus, sLNameBus, sCompanyBus, sAddr1Bus, sAddr2Bus, sCityBus, sRegionBus, sPostalCodeBus, sCountryBus, sPhoneBus, sFax, sEmail, sPager, sMobile, bCommercial, bCompanyIsTenant, dDOB, sTenNote, sLicense, sLicRegion, sSSN}, Me.TenantNewDetailedOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once per finished async request, whether it succeeded, failed or was cancelled. It
        ''' runs on the SynchronizationContext captured when InvokeAsync started, which in a UI
        ''' application is the thread that made the call.
        ''' </summary>
        Private Sub OnTenantNewDetailedOperationCompleted(ByVal arg As Object)
            ' TenantNewDetailedCompletedEvent is the backing delegate that VB creates for the
            ' TenantNewDetailedCompleted event. It is Nothing while no one has subscribed, and in
            ' that case the outcome, including any error, is dropped without notice.
            If (Not (Me.TenantNewDetailedCompletedEvent) Is Nothing) Then
                ' The base protocol hands its InvokeCompletedEventArgs to this callback as a plain
                ' Object, so the cast recovers it; any other type would throw InvalidCastException
                ' here.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results holds the deserialized return values and Error holds the transport, SOAP
                ' fault or deserialization exception, or Nothing on success. Cancelled is True
                ' when CancelAsync was called with this call's userState.
                RaiseEvent TenantNewDetailedCompleted(Me, New TenantNewDetailedCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/TenantNewDetailed_v2", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TenantNewDetailed_v2(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sWebPassword As String, ByVal sMrMrs As String, ByVal sFName As String, ByVal sMI As String, ByVal sLName As String, ByVal sCompany As String, ByVal sAddr1 As String, ByVal sAddr2 As String, ByVal sCity As String, ByVal sRegion As String, ByVal sPostalCode As String, ByVal sCountry As String, ByVal sPhone As String, ByVal sMrMrsAlt As String, ByVal sFNameAlt As String, ByVal sMIAlt As String, ByVal sLNameAlt As String, ByVal sAddr1Alt As String, ByVal sAddr2Alt As String, ByVal sCityAlt As String, ByVal sRegionAlt As String, ByVal sPostalCodeAlt As String, ByVal sCountryAlt As String, ByVal sPhoneAlt As String, ByVal sMrMrsBus As String, ByVal sFNameBus As String, ByVal sMIBus As String, ByVal sLNameBus As String, ByVal sCompanyBus As String, ByVal sAddr1Bus As String, ByVal sAddr2Bus As String, ByVal sCityBus As String, ByVal sRegionBus As String, ByVal sPostalCodeBus As String, ByVal sCountryBus As String, ByVal sPhoneBus As String, ByVal sFax As String, ByVal sEmail As String, ByVal sPager As String, ByVal sMobile As String, ByVal bCommercial As Boolean, ByVal bCompanyIsTenant As Boolean, ByVal dDOB As Date, ByVal sTenNote As String, ByVal sLicense As String, ByVal sLicRegion As String, ByVal sSSN As String, ByVal sGateCode As String) As System.Data.DataSet
            ' Invoke blocks until the response arrives or Timeout expires. A server fault surfaces
            ' as a SoapException and a network failure as a WebException, so no DataSet comes back
            ' in those cases. The array carries the same 51 values as the TenantNewDetailed call,
            ' with sGateCode added as the 52nd and last element.
            Dim results() As Object = Me.Invoke("TenantNewDetailed_v2", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, sWebPassword, sMrMrs, sFName, sMI, sLName, sCompany, sAddr1, sAddr2, sCity, sRegion, sPostalCode, sCountry, sPhone, sMrMrsAlt, sFNameAlt, sMIAlt, sLNameAlt, sAddr1Alt, sAddr2Alt, sCityAlt, sRegionAlt, sPostalCodeAlt, sCountryAlt, sPhoneAlt, sMrMrsBus, sFNameBus, sMIBus, sLNameBus, sCompanyBus, sAddr1Bus, sAddr2Bus, sCityBus, sRegionBus, sPostalCodeBus, sCountryBus, sPhoneBus, sFax, sEmail, sPager, sMobile, bCommercial, bCompanyIsTenant, dDOB, sTenNote, sLicense, sLicRegion, sSSN, sGateCode})
            ' With the Wrapped parameter style, results(0) is the operation's return value. CType
            ' passes Nothing through unchanged and throws InvalidCastException if the element is
            ' not a DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub TenantNewDetailed_v2Async(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sWebPassword As String, ByVal sMrMrs As String, ByVal sFName As String, ByVal sMI As String, ByVal sLName As String, ByVal sCompany As String, ByVal sAddr1 As String, ByVal sAddr2 As String, ByVal sCity As String, ByVal sRegion As String, ByVal sPostalCode As String, ByVal sCountry As String, ByVal sPhone As String, ByVal sMrMrsAlt As String, ByVal sFNameAlt As String, ByVal sMIAlt As String, ByVal sLNameAlt As String, ByVal sAddr1Alt As String, ByVal sAddr2Alt As String, ByVal sCityAlt As String, ByVal sRegionAlt As String, ByVal sPostalCodeAlt As String, ByVal sCountryAlt As String, ByVal sPhoneAlt As String, ByVal sMrMrsBus As String, ByVal sFNameBus As String, ByVal sMIBus As String, ByVal sLNameBus As String, ByVal sCompanyBus As String, ByVal sAddr1Bus As String, ByVal sAddr2Bus As String, ByVal sCityBus As String, ByVal sRegionBus As String, ByVal sPostalCodeBus As String, ByVal sCountryBus As String, ByVal sPhoneBus As String, ByVal sFax As String, ByVal sEmail As String, ByVal sPager As String, ByVal sMobile As String, ByVal bCommercial As Boolean, ByVal bCompanyIsTenant As Boolean, ByVal dDOB As Date, ByVal sTenNote As String, ByVal sLicense As String, ByVal sLicRegion As String, ByVal sSSN As String, ByVal sGateCode As String)
            ' Forwards with userState Nothing. The Completed event then reports a UserState of
            ' Nothing, so when several such calls run at once the handler can only tell them apart
            ' by their results.
            Me.TenantNewDetailed_v2Async(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, sWebPassword, sMrMrs, sFName, sMI, sLName, sCompany, sAddr1, sAddr2, sCity, sRegion, sPostalCode, sCountry, sPhone, sMrMrsAlt, sFNameAlt, sMIAlt, sLNameAlt, sAddr1Alt, sAddr2Alt, sCityAlt, sRegionAlt, sPostalCodeAlt, sCountryAlt, sPhoneAlt, sMrMrsBus, sFNameBus, sMIBus, sLNameBus, sCompanyBus, sAddr1Bus, sAddr2Bus, sCityBus, sRegionBus, sPostalCodeBus, sCountryBus, sPhoneBus, sFax, sEmail, sPager, sMobile, bCommercial, bCompanyIsTenant, dDOB, sTenNote, sLicense, sLicRegion, sSSN, sGateCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub TenantNewDetailed_v2Async(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sWebPassword As String, ByVal sMrMrs As String, ByVal sFName As String, ByVal sMI As String, ByVal sLName As String, ByVal sCompany As String, ByVal sAddr1 As String, ByVal sAddr2 As String, ByVal sCity As String, ByVal sRegion As String, ByVal sPostalCode As String, ByVal sCountry As String, ByVal sPhone As String, ByVal sMrMrsAlt As String, ByVal sFNameAlt As String, ByVal sMIAlt As String, ByVal sLNameAlt As String, ByVal sAddr1Alt As String, ByVal sAddr2Alt As String, ByVal sCityAlt As String, ByVal sRegionAlt As String, ByVal sPostalCodeAlt As String, ByVal sCountryAlt As String, ByVal sPhoneAlt As String, ByVal sMrMrsBus As String, ByVal sFNameBus As String, ByVal sMIBus As String, ByVal sLNameBus As String, ByVal sCompanyBus As String, ByVal sAddr1Bus As String, ByVal sAddr2Bus As String, ByVal sCityBus As String, ByVal sRegionBus As String, ByVal sPostalCodeBus As String, ByVal sCountryBus As String, ByVal sPhoneBus As String, ByVal sFax As String, ByVal sEmail As String, ByVal sPager As String, ByVal sMobile As String, ByVal bCommercial As Boolean, ByVal bCompanyIsTenant As Boolean, ByVal dDOB As Date, ByVal sTenNote As String, ByVal sLicense As String, ByVal sLicRegion As String, ByVal sSSN As String, ByVal sGateCode As String, ByVal userState As Object)
            ' The v2 operation has its own callback field, separate from TenantNewDetailed's. Its
            ' completions therefore go only to OnTenantNewDetailed_v2OperationCompleted and never
            ' raise TenantNewDetailedCompleted.
            If (Me.TenantNewDetailed_v2OperationCompleted Is Nothing) Then
                ' The delegate is stored only on the first call and reused afterwards, as with
                ' every other operation in this class.
                Me.TenantNewDetailed_v2OperationCompleted = AddressOf Me.OnTenantNewDetailed_v2OperationCompleted
            End If
            ' Uses the same 52-value order as the blocking TenantNewDetailed_v2 call. Adding or
            ' reordering a parameter means changing both signatures and both arrays together, or
            ' values land in the wrong SOAP elements.
            Me.InvokeAsync("TenantNewDetailed_v2", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, sWebPassword, sMrMrs, sFName, sMI, sLName, sCompany, sAddr1, sAddr2, sCity, sRegion, sPostalCode, sCountry, sPhone, sMrMrsAlt, sFNameAlt, sMIAlt, sLNameAlt, sAddr1Alt, sAddr2Alt, sCityAlt, sRegionAlt, sPostalCodeAlt, sCountryAlt, sPhoneAlt, sMrMrsBus, sFNameBus, sMIBus, sLNameBus, sCompanyBus, sAddr1Bus, sAddr2Bus, sCityBus, sRegionBus, sPostalCodeBus, sCountryBus, sPhoneBus, sFax, sEmail, sPager, sMobile, bCommercial, bCompanyIsTenant, dDOB, sTenNote, sLicense, sLicRegion, sSSN, sGateCode}, Me.TenantNewDetailed_v2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Mirrors the TenantNewDetailed handler but builds TenantNewDetailed_v2CompletedEventArgs,
        ''' so subscribers of the two events receive distinct argument types.
        ''' </summary>
        Private Sub OnTenantNewDetailed_v2OperationCompleted(ByVal arg As Object)
            ' If no one subscribed to TenantNewDetailed_v2Completed, the finished request is
            ' ignored, and any failure in it goes unnoticed.
            If (Not (Me.TenantNewDetailed_v2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The four values are copied out of the base args one by one. The sender is this
                ' proxy, so one handler can serve several proxy instances and still tell them
                ' apart.
                RaiseEvent TenantNewDetailed_v2Completed(Me, New TenantNewDetailed_v2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/TenantInfoByTenantID", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TenantInfoByTenantID(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iTenantID As Integer) As System.Data.DataSet
            ' Five values. iTenantID is an Integer, a value type, so it is always serialized;
            ' passing 0 sends the number 0 rather than omitting the element.
            Dim results() As Object = Me.Invoke("TenantInfoByTenantID", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iTenantID})
            ' The cast is the same as in the other blocking calls: Nothing stays Nothing, and a
            ' non-DataSet result throws.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub TenantInfoByTenantIDAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iTenantID As Integer)
            ' The short overload exists so callers who do not need to cancel or correlate the call
            ' can skip the userState argument.
            Me.TenantInfoByTenantIDAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iTenantID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub TenantInfoByTenantIDAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iTenantID As Integer, ByVal userState As Object)
            ' The TenantInfoByTenantID callback field is created once and reused, so repeated
            ' calls do not add new delegates.
            If (Me.TenantInfoByTenantIDOperationCompleted Is Nothing) Then
                Me.TenantInfoByTenantIDOperationCompleted = AddressOf Me.OnTenantInfoByTenantIDOperationCompleted
            End If
            ' Passing the same non-Nothing userState to two calls that overlap makes that state
            ' ambiguous both to CancelAsync and to the Completed event, so each concurrent call
            ' needs its own object.
            Me.InvokeAsync("TenantInfoByTenantID", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iTenantID}, Me.TenantInfoByTenantIDOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The handler simply converts and relays; it does no validation of the result, so any
        ''' checking of the DataSet is up to the event subscriber.
        ''' </summary>
        Private Sub OnTenantInfoByTenantIDOperationCompleted(ByVal arg As Object)
            If (Not (Me.TenantInfoByTenantIDCompletedEvent) Is Nothing) Then
                ' The cast relies on the base protocol's callback argument being an
                ' InvokeCompletedEventArgs, as in every handler in this class.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent TenantInfoByTenantIDCompleted(Me, New TenantInfoByTenantIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/TenantInvoicesByTenantID", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TenantInvoicesByTenantID(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal dDateStart As Date, ByVal dDateEnd As Date, ByVal sTenantIDsCommaDelimited As String) As System.Data.DataSet
            ' dDateStart and dDateEnd are written as xs:dateTime values. sTenantIDsCommaDelimited
            ' is sent as one string; for example, "12,57" travels as that single text, and the
            ' proxy neither splits nor checks it.
            Dim results() As Object = Me.Invoke("TenantInvoicesByTenantID", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, dDateStart, dDateEnd, sTenantIDsCommaDelimited})
            ' Returns whatever DataSet the service sends; an empty range still yields a DataSet
            ' object rather than Nothing unless the response omits the result.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub TenantInvoicesByTenantIDAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal dDateStart As Date, ByVal dDateEnd As Date, ByVal sTenantIDsCommaDelimited As String)
            ' Supplies Nothing as userState and otherwise passes all seven values unchanged, in
            ' the same order.
            Me.TenantInvoicesByTenantIDAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, dDateStart, dDateEnd, sTenantIDsCommaDelimited, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub TenantInvoicesByTenantIDAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal dDateStart As Date, ByVal dDateEnd As Date, ByVal sTenantIDsCommaDelimited As String, ByVal userState As Object)
            ' The lazy setup runs before the call so the callback exists by the time InvokeAsync
            ' needs it; reversing the order would pass Nothing on the first call.
            If (Me.TenantInvoicesByTenantIDOperationCompleted Is Nothing) Then
                Me.TenantInvoicesByTenantIDOperationCompleted = AddressOf Me.OnTenantInvoicesByTenantIDOperationCompleted
            End If
            ' The seven-value array must mirror the blocking TenantInvoicesByTenantID call; the
            ' two dates keep their positions as the fifth and sixth values.
            Me.InvokeAsync("TenantInvoicesByTenantID", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, dDateStart, dDateEnd, sTenantIDsCommaDelimited}, Me.TenantInvoicesByTenantIDOperationCompleted, userState)
        End Sub
        
        Private Sub OnTenantInvoicesByTenantIDOperationCompleted(ByVal arg As Object)
            ' No subscriber means no notification; the invoice DataSet is received and then
            ' discarded.
            If (Not (Me.TenantInvoicesByTenantIDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState keep the order that the event args
                ' constructor expects, as in every handler in this class.
                RaiseEvent TenantInvoicesByTenantIDCompleted(Me, New TenantInvoicesByTenantIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/MoveInCostRetrieve", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function MoveInCostRetrieve(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iUnitID As Integer, ByVal dMoveInDate As Date) As System.Data.DataSet
            ' iUnitID and dMoveInDate follow the four credentials. The Kind of dMoveInDate decides
            ' how XmlSerializer writes it: a Utc value gets a Z suffix, a Local value gets its
            ' offset, and an Unspecified value gets neither.
            Dim results() As Object = Me.Invoke("MoveInCostRetrieve", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iUnitID, dMoveInDate})
            ' Any server-side rejection of the unit or date arrives as a SOAP fault thrown from
            ' Invoke, not as a Nothing return.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub MoveInCostRetrieveAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iUnitID As Integer, ByVal dMoveInDate As Date)
            ' Forwards with userState Nothing, exactly as the other short overloads do.
            Me.MoveInCostRetrieveAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iUnitID, dMoveInDate, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub MoveInCostRetrieveAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iUnitID As Integer, ByVal dMoveInDate As Date, ByVal userState As Object)
            ' Each operation keeps its own callback field, so completions of MoveInCostRetrieve
            ' and of its 28DayBilling variant are never mixed up.
            If (Me.MoveInCostRetrieveOperationCompleted Is Nothing) Then
                Me.MoveInCostRetrieveOperationCompleted = AddressOf Me.OnMoveInCostRetrieveOperationCompleted
            End If
            ' Six values, in the same positions as in the blocking MoveInCostRetrieve call.
            Me.InvokeAsync("MoveInCostRetrieve", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iUnitID, dMoveInDate}, Me.MoveInCostRetrieveOperationCompleted, userState)
        End Sub
        
        Private Sub OnMoveInCostRetrieveOperationCompleted(ByVal arg As Object)
            ' MoveInCostRetrieveCompletedEvent is the backing delegate of the
            ' MoveInCostRetrieveCompleted event and is Nothing until a handler is added.
            If (Not (Me.MoveInCostRetrieveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Builds MoveInCostRetrieveCompletedEventArgs from the base args, so the
                ' subscriber gets the same data a blocking caller would, plus any error or
                ' cancellation flag.
                RaiseEvent MoveInCostRetrieveCompleted(Me, New MoveInCostRetrieveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/MoveInCostRetrieve_28DayBilling", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function MoveInCostRetrieve_28DayBilling(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iUnitID As Integer, ByVal dMoveInDate As Date) As System.Data.DataSet
            ' Same six values, order and types as MoveInCostRetrieve; only the operation name and
            ' SOAP action differ. Swapping the two names would still compile and serialize without
            ' complaint, so the string must be kept exact.
            Dim results() As Object = Me.Invoke("MoveInCostRetrieve_28DayBilling", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iUnitID, dMoveInDate})
            ' As in the other blocking calls, the first wrapped result is cast to DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub MoveInCostRetrieve_28DayBillingAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iUnitID As Integer, ByVal dMoveInDate As Date)
            ' Nothing is used as userState, so this call cannot be targeted by CancelAsync with a
            ' specific state object.
            Me.MoveInCostRetrieve_28DayBillingAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iUnitID, dMoveInDate, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub MoveInCostRetrieve_28DayBillingAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iUnitID As Integer, ByVal dMoveInDate As Date, ByVal userState As Object)
            ' The field is separate from MoveInCostRetrieveOperationCompleted, which keeps the two
            ' variants' completion routing apart.
            If (Me.MoveInCostRetrieve_28DayBillingOperationCompleted Is Nothing) Then
                Me.MoveInCostRetrieve_28DayBillingOperationCompleted = AddressOf Me.OnMoveInCostRetrieve_28DayBillingOperationCompleted
            End If
            ' The array order matches the blocking MoveInCostRetrieve_28DayBilling call, with the
            ' unit ID followed by the move-in date.
            Me.InvokeAsync("MoveInCostRetrieve_28DayBilling", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iUnitID, dMoveInDate}, Me.MoveInCostRetrieve_28DayBillingOperationCompleted, userState)
        End Sub
        
        Private Sub OnMoveInCostRetrieve_28DayBillingOperationCompleted(ByVal arg As Object)
            ' Without a subscriber to MoveInCostRetrieve_28DayBillingCompleted, the result and any
            ' error are dropped.
            If (Not (Me.MoveInCostRetrieve_28DayBillingCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Creates MoveInCostRetrieve_28DayBillingCompletedEventArgs, not the plain
                ' MoveInCostRetrieve args, so handlers are typed per operation.
                RaiseEvent MoveInCostRetrieve_28DayBillingCompleted(Me, New MoveInCostRetrieve_28DayBillingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/MoveInCostRetrieveWithDiscount", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function MoveInCostRetrieveWithDiscount(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iUnitID As Integer, ByVal dMoveInDate As Date, ByVal InsuranceCoverageID As Integer, ByVal ConcessionPlanID As Integer) As System.Data.DataSet
            ' Eight values: InsuranceCoverageID and ConcessionPlanID follow the move-in date. As
            ' Integers they cannot be Nothing, so a caller without a choice still sends a number
            ' such as 0.
            Dim results() As Object = Me.Invoke("MoveInCostRetrieveWithDiscount", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iUnitID, dMoveInDate, InsuranceCoverageID, ConcessionPlanID})
            ' The returned DataSet comes straight from the response; the proxy applies no discount
            ' logic of its own.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub MoveInCostRetrieveWithDiscountAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iUnitID As Integer, ByVal dMoveInDate As Date, ByVal InsuranceCoverageID As Integer, ByVal ConcessionPlanID As Integer)
            ' The eight arguments are forwarded unchanged with a Nothing userState.
            Me.MoveInCostRetrieveWithDiscountAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iUnitID, dMoveInDate, InsuranceCoverageID, ConcessionPlanID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub MoveInCostRetrieveWithDiscountAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iUnitID As Integer, ByVal dMoveInDate As Date, ByVal InsuranceCoverageID As Integer, ByVal ConcessionPlanID As Integer, ByVal userState As Object)
            ' The delegate is created and stored on first use, then reused for every later
            ' MoveInCostRetrieveWithDiscount async call on this instance.
            If (Me.MoveInCostRetrieveWithDiscountOperationCompleted Is Nothing) Then
                Me.MoveInCostRetrieveWithDiscountOperationCompleted = AddressOf Me.OnMoveInCostRetrieveWithDiscountOperationCompleted
            End If
            ' Keep InsuranceCoverageID before ConcessionPlanID. Both are Integers, so swapping
            ' them would compile and serialize silently with the values in the wrong elements.
            Me.InvokeAsync("MoveInCostRetrieveWithDiscount", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iUnitID, dMoveInDate, InsuranceCoverageID, ConcessionPlanID}, Me.MoveInCostRetrieveWithDiscountOperationCompleted, userState)
        End Sub
        
        Private Sub OnMoveInCostRetrieveWithDiscountOperationCompleted(ByVal arg As Object)
            ' Checks the event's backing delegate rather than raising unconditionally; RaiseEvent
            ' would do nothing anyway, but the check skips building the args object.
            If (Not (Me.MoveInCostRetrieveWithDiscountCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the base args' fields into
                ' MoveInCostRetrieveWithDiscountCompletedEventArgs in the same order as the other
                ' handlers.
                RaiseEvent MoveInCostRetrieveWithDiscountCompleted(Me, New MoveInCostRetrieveWithDiscountCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/CustomerAccountsBalanceDetailsWith" & _ 
            "Discount", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CustomerAccountsBalanceDetailsWithDiscount(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iTenantID As Integer, ByVal iUnitID As Integer, ByVal ConcessionPlanID As Integer) As System.Data.DataSet
            ' The order here is tenant, unit, then concession plan. The MoveIn operations put the
            ' unit first and take no tenant, so arrays cannot be copied between them without
            ' mis-binding values.
            Dim results() As Object = Me.Invoke("CustomerAccountsBalanceDetailsWithDiscount", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iTenantID, iUnitID, ConcessionPlanID})
            ' Throws InvalidCastException only if the first result is something other than a
            ' DataSet; Nothing is returned as Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CustomerAccountsBalanceDetailsWithDiscountAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iTenantID As Integer, ByVal iUnitID As Integer, ByVal ConcessionPlanID As Integer)
            ' The short overload adds only a Nothing userState.
            Me.CustomerAccountsBalanceDetailsWithDiscountAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iTenantID, iUnitID, ConcessionPlanID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CustomerAccountsBalanceDetailsWithDiscountAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iTenantID As Integer, ByVal iUnitID As Integer, ByVal ConcessionPlanID As Integer, ByVal userState As Object)
            ' The long operation name is matched by the field, the handler and the event below;
            ' renaming one without the others would break compilation or routing.
            If (Me.CustomerAccountsBalanceDetailsWithDiscountOperationCompleted Is Nothing) Then
                Me.CustomerAccountsBalanceDetailsWithDiscountOperationCompleted = AddressOf Me.OnCustomerAccountsBalanceDetailsWithDiscountOperationCompleted
            End If
            ' The operation name must match the method exactly, even though the SOAP action in its
            ' attribute is split across two concatenated string literals.
            Me.InvokeAsync("CustomerAccountsBalanceDetailsWithDiscount", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iTenantID, iUnitID, ConcessionPlanID}, Me.CustomerAccountsBalanceDetailsWithDiscountOperationCompleted, userState)
        End Sub
        
        Private Sub OnCustomerAccountsBalanceDetailsWithDiscountOperationCompleted(ByVal arg As Object)
            ' As elsewhere, the completion notification is sent only to attached handlers and is
            ' otherwise lost.
            If (Not (Me.CustomerAccountsBalanceDetailsWithDiscountCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Cancelled flag lets a subscriber ignore a call stopped by CancelAsync before
                ' reading any result.
                RaiseEvent CustomerAccountsBalanceDetailsWithDiscountCompleted(Me, New CustomerAccountsBalanceDetailsWithDiscountCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/MoveInCostRetrieveWithDiscount_28Da" & _ 
            "yBilling", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function MoveInCostRetrieveWithDiscount_28DayBilling(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iUnitID As Integer, ByVal dMoveInDate As Date, ByVal InsuranceCoverageID As Integer, ByVal ConcessionPlanID As Integer) As System.Data.DataSet
            ' Same eight values and order as MoveInCostRetrieveWithDiscount; only the operation
            ' name and the SOAP action, assembled from two string pieces, select the 28DayBilling
            ' variant.
            Dim results() As Object = Me.Invoke("MoveInCostRetrieveWithDiscount_28DayBilling", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iUnitID, dMoveInDate, InsuranceCoverageID, ConcessionPlanID})
            ' The first wrapped result is cast to DataSet, as in every blocking call here.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub MoveInCostRetrieveWithDiscount_28DayBillingAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iUnitID As Integer, ByVal dMoveInDate As Date, ByVal InsuranceCoverageID As Integer, ByVal ConcessionPlanID As Integer)
            ' Forwards with userState Nothing, keeping the same eight-value order.
            Me.MoveInCostRetrieveWithDiscount_28DayBillingAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iUnitID, dMoveInDate, InsuranceCoverageID, ConcessionPlanID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub MoveInCostRetrieveWithDiscount_28DayBillingAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iUnitID As Integer, ByVal dMoveInDate As Date, ByVal InsuranceCoverageID As Integer, ByVal ConcessionPlanID As Integer, ByVal userState As Object)
            ' The field stays separate from the plain WithDiscount one, so the two operations
            ' raise different Completed events.
            If (Me.MoveInCostRetrieveWithDiscount_28DayBillingOperationCompleted Is Nothing) Then
                Me.MoveInCostRetrieveWithDiscount_28DayBillingOperationCompleted = AddressOf Me.OnMoveInCostRetrieveWithDiscount_28DayBillingOperationCompleted
            End If
            ' The array must stay in step with the blocking
            ' MoveInCostRetrieveWithDiscount_28DayBilling call; InsuranceCoverageID comes before
            ' ConcessionPlanID in both.
            Me.InvokeAsync("MoveInCostRetrieveWithDiscount_28DayBilling", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iUnitID, dMoveInDate, InsuranceCoverageID, ConcessionPlanID}, Me.MoveInCostRetrieveWithDiscount_28DayBillingOperationCompleted, userState)
        End Sub
        
        Private Sub OnMoveInCostRetrieveWithDiscount_28DayBillingOperationCompleted(ByVal arg As Object)
            ' MoveInCostRetrieveWithDiscount_28DayBillingCompletedEvent is Nothing until a handler
            ' subscribes, and then the completion is skipped.
            If (Not (Me.MoveInCostRetrieveWithDiscount_28DayBillingCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the operation's own event with this proxy as sender and the typed args
                ' built from the base results, error, cancellation flag and userState.
                RaiseEvent MoveInCostRetrieveWithDiscount_28DayBillingCompleted(Me, New MoveInCostRetrieveWithDiscount_28DayBillingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
