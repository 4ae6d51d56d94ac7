' Wraps seven remote operations on a call-center SOAP endpoint: adding and reading ledger notes,
' reading signing and file records for a tenant, and adding, deleting and updating storage units.
' Each operation has a blocking function and two Async subs that start the same request without
' waiting. The short Async overload passes Nothing as the user state to the long one. The long one
' sets up a completion callback the first time it runs, and the request layer calls it back when
' the reply arrives. The callback repackages the outcome into a typed event for the caller, so
' each callback must be wired before the first reply returns.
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
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/TenantNoteInsert_v2", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TenantNoteInsert_v2(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iLedgerID As Integer, ByVal sNote As String, ByVal iNoteType As Integer) As System.Data.DataSet
            ' Invoke finds this method by its name and maps the array onto the wrapped request
            ' elements by position. The array's order must therefore match the parameter list
            ' exactly: swapping iLedgerID and iNoteType would send each value under the other's
            ' element. A SOAP fault or transport failure surfaces here as an exception rather than
            ' as a return value.
            Dim results() As Object = Me.Invoke("TenantNoteInsert_v2", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iLedgerID, sNote, iNoteType})
            ' The wrapped response carries a single return element, so the DataSet is the first
            ' entry of results. If the server returns an empty result, CType of Nothing gives
            ' Nothing, so callers should check before reading tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub TenantNoteInsert_v2Async(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iLedgerID As Integer, ByVal sNote As String, ByVal iNoteType As Integer)
            ' Passing Nothing as the user state means the completion event cannot tell this call
            ' apart from other calls started the same way.
            Me.TenantNoteInsert_v2Async(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iLedgerID, sNote, iNoteType, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub TenantNoteInsert_v2Async(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iLedgerID As Integer, ByVal sNote As String, ByVal iNoteType As Integer, ByVal userState As Object)
            ' The callback delegate is created on the first call only and reused afterwards. Every
            ' later request for this operation then shares one delegate instance instead of
            ' allocating a new one.
            If (Me.TenantNoteInsert_v2OperationCompleted Is Nothing) Then
                ' The delegate points at the private handler below, which turns the raw completion
                ' object into the typed TenantNoteInsert_v2Completed event.
                Me.TenantNoteInsert_v2OperationCompleted = AddressOf Me.OnTenantNoteInsert_v2OperationCompleted
            End If
            ' The request is sent in the background and the sub returns at once. The outcome,
            ' including any fault, comes back only through the callback with this userState
            ' attached, never as an exception thrown from this sub.
            Me.InvokeAsync("TenantNoteInsert_v2", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iLedgerID, sNote, iNoteType}, Me.TenantNoteInsert_v2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The request layer calls this when the reply arrives, fails or is cancelled. arg is
        ''' always the completion argument object built by InvokeAsync for this call.
        ''' </summary>
        Private Sub OnTenantNoteInsert_v2OperationCompleted(ByVal arg As Object)
            ' TenantNoteInsert_v2CompletedEvent is the hidden backing field behind the event and
            ' is Nothing while no handler is attached. In that case the reply, and any error in
            ' it, is dropped without notice.
            If (Not (Me.TenantNoteInsert_v2CompletedEvent) Is Nothing) Then
                ' The cast is needed because the callback signature takes Object. It holds as long
                ' as this method is reached only through InvokeAsync.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied unchanged into the typed
                ' arguments. A handler should check Error and Cancelled before it uses the
                ' returned data.
                RaiseEvent TenantNoteInsert_v2Completed(Me, New TenantNoteInsert_v2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/TenantNotesRetrieve", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TenantNotesRetrieve(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iLedgerID As Integer) As System.Data.DataSet
            ' The five values must stay in the same order as the parameters, because Invoke
            ' matches them to request elements by position. An unknown ledger id is the server's
            ' concern; nothing is checked on this side.
            Dim results() As Object = Me.Invoke("TenantNotesRetrieve", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iLedgerID})
            ' The single return element is the first entry of results. An empty reply yields
            ' Nothing rather than an empty DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub TenantNotesRetrieveAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iLedgerID As Integer)
            ' Forwards with Nothing as the user state. Completions from several calls started
            ' through this overload then carry the same state and cannot be told apart.
            Me.TenantNotesRetrieveAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iLedgerID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub TenantNotesRetrieveAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iLedgerID As Integer, ByVal userState As Object)
            ' The delegate is created lazily on the first async retrieve and kept for all later
            ' ones.
            If (Me.TenantNotesRetrieveOperationCompleted Is Nothing) Then
                Me.TenantNotesRetrieveOperationCompleted = AddressOf Me.OnTenantNotesRetrieveOperationCompleted
            End If
            ' The sub returns without waiting for the reply. Results and errors arrive only
            ' through TenantNotesRetrieveCompleted, paired with the userState passed in.
            Me.InvokeAsync("TenantNotesRetrieve", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iLedgerID}, Me.TenantNotesRetrieveOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This is the completion path for TenantNotesRetrieveAsync, and it runs once per finished,
        ''' failed or cancelled request.
        ''' </summary>
        Private Sub OnTenantNotesRetrieveOperationCompleted(ByVal arg As Object)
            ' With no handler attached to TenantNotesRetrieveCompleted, the completed reply is
            ' discarded, and so is any error it carries.
            If (Not (Me.TenantNotesRetrieveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The raw completion fields pass into the typed event arguments as they are,
                ' without any check or transformation here.
                RaiseEvent TenantNotesRetrieveCompleted(Me, New TenantNotesRetrieveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/SiteLinkeSignAndeFilesRetrieve", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SiteLinkeSignAndeFilesRetrieve(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iTenantID As Integer) As System.Data.DataSet
            ' Unlike the note methods, this call identifies the record by iTenantID rather than a
            ' ledger id. The fifth array slot must still line up with the fifth parameter.
            Dim results() As Object = Me.Invoke("SiteLinkeSignAndeFilesRetrieve", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iTenantID})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SiteLinkeSignAndeFilesRetrieveAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iTenantID As Integer)
            ' Supplies Nothing as the user state and then behaves exactly like the longer
            ' overload.
            Me.SiteLinkeSignAndeFilesRetrieveAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iTenantID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SiteLinkeSignAndeFilesRetrieveAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iTenantID As Integer, ByVal userState As Object)
            ' Creates the callback on first use, so later calls reuse the same delegate field.
            If (Me.SiteLinkeSignAndeFilesRetrieveOperationCompleted Is Nothing) Then
                Me.SiteLinkeSignAndeFilesRetrieveOperationCompleted = AddressOf Me.OnSiteLinkeSignAndeFilesRetrieveOperationCompleted
            End If
            ' The sub returns immediately. The retrieved DataSet, or the failure, is delivered
            ' only through SiteLinkeSignAndeFilesRetrieveCompleted.
            Me.InvokeAsync("SiteLinkeSignAndeFilesRetrieve", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iTenantID}, Me.SiteLinkeSignAndeFilesRetrieveOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the completion object for a SiteLinkeSignAndeFilesRetrieve request and relays
        ''' it as the typed event.
        ''' </summary>
        Private Sub OnSiteLinkeSignAndeFilesRetrieveOperationCompleted(ByVal arg As Object)
            If (Not (Me.SiteLinkeSignAndeFilesRetrieveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event is raised only when a handler is attached; otherwise the outcome is
                ' lost without trace.
                RaiseEvent SiteLinkeSignAndeFilesRetrieveCompleted(Me, New SiteLinkeSignAndeFilesRetrieveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/UnitAdd", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UnitAdd(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sUnitName As String, ByVal UnitTypeID As Integer, ByVal dcWidth As Decimal, ByVal dcLength As Decimal, ByVal dcStdRate As Decimal, ByVal dcStdWeeklyRate As Decimal, ByVal dcStdSecDep As Decimal, ByVal dcStdLateFee As Decimal, ByVal iFloor As Integer, ByVal bPower As Boolean, ByVal bClimate As Boolean, ByVal bInside As Boolean, ByVal bAlarm As Boolean, ByVal bCollapsible As Boolean, ByVal bMobile As Boolean, ByVal bCorporate As Boolean, ByVal iEntryLoc As Integer, ByVal iDoorType As Integer, ByVal bRentable As Boolean, ByVal iADA As Integer, ByVal bExcludeFromWebsite As Boolean) As System.Data.DataSet
            ' This array holds twenty-five values in exactly the order of the parameter list,
            ' because Invoke maps them by position. Widths, lengths and rates go as Decimal and
            ' the flags as Boolean. Inserting a new field means adding it at the same position in
            ' the function signature, in both Async overloads and in the array inside the long
            ' Async overload.
            Dim results() As Object = Me.Invoke("UnitAdd", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, sUnitName, UnitTypeID, dcWidth, dcLength, dcStdRate, dcStdWeeklyRate, dcStdSecDep, dcStdLateFee, iFloor, bPower, bClimate, bInside, bAlarm, bCollapsible, bMobile, bCorporate, iEntryLoc, iDoorType, bRentable, iADA, bExcludeFromWebsite})
            ' The server's answer to the add comes back as the first entry of results. It is
            ' Nothing if the reply had no return element.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub UnitAddAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sUnitName As String, ByVal UnitTypeID As Integer, ByVal dcWidth As Decimal, ByVal dcLength As Decimal, ByVal dcStdRate As Decimal, ByVal dcStdWeeklyRate As Decimal, ByVal dcStdSecDep As Decimal, ByVal dcStdLateFee As Decimal, ByVal iFloor As Integer, ByVal bPower As Boolean, ByVal bClimate As Boolean, ByVal bInside As Boolean, ByVal bAlarm As Boolean, ByVal bCollapsible As Boolean, ByVal bMobile As Boolean, ByVal bCorporate As Boolean, ByVal iEntryLoc As Integer, ByVal iDoorType As Integer, ByVal bRentable As Boolean, ByVal iADA As Integer, ByVal bExcludeFromWebsite As Boolean)
            ' Forwards all twenty-five values in unchanged order and adds Nothing as the user
            ' state. Any change to the parameter list must be mirrored here, in the long overload,
            ' and in its argument array.
            Me.UnitAddAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, sUnitName, UnitTypeID, dcWidth, dcLength, dcStdRate, dcStdWeeklyRate, dcStdSecDep, dcStdLateFee, iFloor, bPower, bClimate, bInside, bAlarm, bCollapsible, bMobile, bCorporate, iEntryLoc, iDoorType, bRentable, iADA, bExcludeFromWebsite, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UnitAddAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sUnitName As String, ByVal UnitTypeID As Integer, ByVal dcWidth As Decimal, ByVal dcLength As Decimal, ByVal dcStdRate As Decimal, ByVal dcStdWeeklyRate As Decimal, ByVal dcStdSecDep As Decimal, ByVal dcStdLateFee As Decimal, ByVal iFloor As Integer, ByVal bPower As Boolean, ByVal bClimate As Boolean, ByVal bInside As Boolean, ByVal bAlarm As Boolean, ByVal bCollapsible As Boolean, ByVal bMobile As Boolean, ByVal bCorporate As Boolean, ByVal iEntryLoc As Integer, ByVal iDoorType As Integer, ByVal bRentable As Boolean, ByVal iADA As Integer, ByVal bExcludeFromWebsite As Boolean, ByVal userState As Object)
            ' Creates the completion delegate once per instance, on the first async add, and then
            ' reuses it.
            If (Me.UnitAddOperationCompleted Is Nothing) Then
                Me.UnitAddOperationCompleted = AddressOf Me.OnUnitAddOperationCompleted
            End If
            ' The sub returns before the server answers. This array must match the synchronous
            ' version entry for entry, or the async path would send different values than UnitAdd
            ' for the same inputs.
            Me.InvokeAsync("UnitAdd", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, sUnitName, UnitTypeID, dcWidth, dcLength, dcStdRate, dcStdWeeklyRate, dcStdSecDep, dcStdLateFee, iFloor, bPower, bClimate, bInside, bAlarm, bCollapsible, bMobile, bCorporate, iEntryLoc, iDoorType, bRentable, iADA, bExcludeFromWebsite}, Me.UnitAddOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handles completion of an async UnitAdd request and is reached only through the delegate
        ''' set up above.
        ''' </summary>
        Private Sub OnUnitAddOperationCompleted(ByVal arg As Object)
            If (Not (Me.UnitAddCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied unchanged into the typed
                ' arguments. If no handler is attached, none of this runs and the outcome is lost.
                RaiseEvent UnitAddCompleted(Me, New UnitAddCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/UnitDelete", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UnitDelete(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal UnitID As Integer) As System.Data.DataSet
            ' Only the unit id identifies what to delete. Nothing here checks that UnitID is
            ' positive or refers to an existing unit, so those cases are decided by the server's
            ' reply.
            Dim results() As Object = Me.Invoke("UnitDelete", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, UnitID})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub UnitDeleteAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal UnitID As Integer)
            ' Passes Nothing as the user state to the long overload.
            Me.UnitDeleteAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, UnitID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UnitDeleteAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal UnitID As Integer, ByVal userState As Object)
            If (Me.UnitDeleteOperationCompleted Is Nothing) Then
                Me.UnitDeleteOperationCompleted = AddressOf Me.OnUnitDeleteOperationCompleted
            End If
            ' Starts the delete without blocking. Whether it succeeded can only be learned from
            ' UnitDeleteCompleted.
            Me.InvokeAsync("UnitDelete", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, UnitID}, Me.UnitDeleteOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Relays the outcome of an async delete to handlers of UnitDeleteCompleted.
        ''' </summary>
        Private Sub OnUnitDeleteOperationCompleted(ByVal arg As Object)
            ' Skips raising the event when no handler is attached, which also discards any error
            ' from the request.
            If (Not (Me.UnitDeleteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent UnitDeleteCompleted(Me, New UnitDeleteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/UnitStatusUpdate", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UnitStatusUpdate(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal UnitID As Integer, ByVal bRentable As Boolean, ByVal bNeedsService As Boolean, ByVal sUnitNote As String) As System.Data.DataSet
            ' The two flags and the note go in positions six to eight, in parameter order.
            ' Swapping bRentable and bNeedsService in the array would send each flag's value under
            ' the other's element.
            Dim results() As Object = Me.Invoke("UnitStatusUpdate", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, UnitID, bRentable, bNeedsService, sUnitNote})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub UnitStatusUpdateAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal UnitID As Integer, ByVal bRentable As Boolean, ByVal bNeedsService As Boolean, ByVal sUnitNote As String)
            ' Forwards with Nothing as the user state.
            Me.UnitStatusUpdateAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, UnitID, bRentable, bNeedsService, sUnitNote, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UnitStatusUpdateAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal UnitID As Integer, ByVal bRentable As Boolean, ByVal bNeedsService As Boolean, ByVal sUnitNote As String, ByVal userState As Object)
            ' Creates the callback on the first async status update and reuses it afterwards.
            If (Me.UnitStatusUpdateOperationCompleted Is Nothing) Then
                Me.UnitStatusUpdateOperationCompleted = AddressOf Me.OnUnitStatusUpdateOperationCompleted
            End If
            ' The sub returns at once, and the result or fault is reported later through
            ' UnitStatusUpdateCompleted.
            Me.InvokeAsync("UnitStatusUpdate", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, UnitID, bRentable, bNeedsService, sUnitNote}, Me.UnitStatusUpdateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for UnitStatusUpdateAsync, called by the request layer with its
        ''' completion argument object.
        ''' </summary>
        Private Sub OnUnitStatusUpdateOperationCompleted(ByVal arg As Object)
            If (Not (Me.UnitStatusUpdateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The raw completion fields are copied into the typed arguments unchanged.
                RaiseEvent UnitStatusUpdateCompleted(Me, New UnitStatusUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/UnitContentsUpdate", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UnitContentsUpdate(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iLedgerID As Integer, ByVal sNote As String) As System.Data.DataSet
            ' Despite the unit-centered operation name, this call is keyed by iLedgerID together
            ' with a note string, in that order.
            Dim results() As Object = Me.Invoke("UnitContentsUpdate", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iLedgerID, sNote})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub UnitContentsUpdateAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iLedgerID As Integer, ByVal sNote As String)
            ' Forwards with Nothing as the user state, so completions started through this
            ' overload cannot be told apart by their state.
            Me.UnitContentsUpdateAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iLedgerID, sNote, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UnitContentsUpdateAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iLedgerID As Integer, ByVal sNote As String, ByVal userState As Object)
            ' Creates the delegate field lazily, once per instance.
            If (Me.UnitContentsUpdateOperationCompleted Is Nothing) Then
                Me.UnitContentsUpdateOperationCompleted = AddressOf Me.OnUnitContentsUpdateOperationCompleted
            End If
            ' The sub returns immediately, and the outcome arrives through
            ' UnitContentsUpdateCompleted.
            Me.InvokeAsync("UnitContentsUpdate", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iLedgerID, sNote}, Me.UnitContentsUpdateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Relays the completion of an async UnitContentsUpdate request to the typed event.
        ''' </summary>
        Private Sub OnUnitContentsUpdateOperationCompleted(ByVal arg As Object)
            If (Not (Me.UnitContentsUpdateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event is raised only when a handler is attached; otherwise the reply and any
                ' error are discarded.
                RaiseEvent UnitContentsUpdateCompleted(Me, New UnitContentsUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
