' Client-side SOAP proxy members that send reservation and tenant requests to a remote call-center
' web service and return the replies as DataSets. A synchronous function packs its parameters, in
' declared order, into an object array, passes it to Invoke under the operation's name and casts
' the first result to DataSet. An Async overload without userState forwards to the one with
' userState, which creates the operation's completion delegate on first use and hands the same
' array to InvokeAsync. When the reply arrives, the private On...Completed callback wraps the
' outcome in a typed event-args object and raises the matching Completed event if any handler is
' attached.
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
        Public Overloads Sub ReservationNewWithSource_v5Async(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sTenantID As String, ByVal sUnitID As String, ByVal dNeeded As Date, ByVal sComment As String, ByVal iSource As Integer, ByVal sSource As String, ByVal QTRentalTypeID As Integer, ByVal iInquiryType As Integer, ByVal dcQuotedRate As Decimal, ByVal dExpires As Date, ByVal dFollowUp As Date, ByVal sTrackingCode As String, ByVal sCallerID As String, ByVal ConcessionID As Integer, ByVal userState As Object)
            ' The completion delegate is created lazily, once per proxy instance, and then reused
            ' by every later call to this operation. Overlapping calls therefore share one
            ' callback and are told apart only by the userState each caller passes.
            If (Me.ReservationNewWithSource_v5OperationCompleted Is Nothing) Then
                ' AddressOf binds the callback to this instance, so completion is reported through
                ' this proxy's event even when several proxy instances are alive.
                Me.ReservationNewWithSource_v5OperationCompleted = AddressOf Me.OnReservationNewWithSource_v5OperationCompleted
            End If
            ' InvokeAsync returns without waiting for the reply. The operation name must match the
            ' proxy's synchronous method of that name, whose SOAP attribute and parameter list
            ' drive serialization. The 18 values must therefore stay in declared order, ending
            ' with ConcessionID. userState is not sent to the server; it comes back in the event
            ' args and is the key CancelAsync takes.
            Me.InvokeAsync("ReservationNewWithSource_v5", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, sTenantID, sUnitID, dNeeded, sComment, iSource, sSource, QTRentalTypeID, iInquiryType, dcQuotedRate, dExpires, dFollowUp, sTrackingCode, sCallerID, ConcessionID}, Me.ReservationNewWithSource_v5OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once per finished call, whether it succeeded, faulted, failed in transport or was
        ''' cancelled. arg is the InvokeCompletedEventArgs that InvokeAsync builds, so the narrowing
        ''' cast below holds.
        ''' </summary>
        Private Sub OnReservationNewWithSource_v5OperationCompleted(ByVal arg As Object)
            ' ReservationNewWithSource_v5CompletedEvent is the hidden field Visual Basic creates
            ' behind the event. When it is Nothing no handler is attached, so no args object is
            ' built and the reply is dropped without notice.
            If (Not (Me.ReservationNewWithSource_v5CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed through unchanged. A failure
                ' is not thrown here; it only shows up in Error, so handlers must check Error and
                ' Cancelled before reading the result.
                RaiseEvent ReservationNewWithSource_v5Completed(Me, New ReservationNewWithSource_v5CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/ReservationUpdate", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReservationUpdate(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal WaitingID As Integer, ByVal sTenantID As String, ByVal sUnitID As String, ByVal dNeeded As Date, ByVal sComment As String, ByVal iStatus As Integer) As System.Data.DataSet
            ' Invoke blocks until the response is parsed. A SOAP fault surfaces as a SoapException
            ' and a network failure as a WebException, both thrown straight to the caller because
            ' nothing here catches them. Index 0 of results is the operation's return value; any
            ' ByRef values would follow it, but this operation declares none.
            Dim results() As Object = Me.Invoke("ReservationUpdate", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, WaitingID, sTenantID, sUnitID, dNeeded, sComment, iStatus})
            ' CType on Nothing yields Nothing, so a reply without a result gives the caller
            ' Nothing rather than an exception. The tables and columns inside the DataSet are
            ' whatever the server chose to send.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ReservationUpdateAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal WaitingID As Integer, ByVal sTenantID As String, ByVal sUnitID As String, ByVal dNeeded As Date, ByVal sComment As String, ByVal iStatus As Integer)
            ' Forwards with userState Nothing. If several ReservationUpdate calls overlap this
            ' way, their Completed events all carry UserState Nothing, and handlers cannot tell
            ' which reply belongs to which request.
            Me.ReservationUpdateAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, WaitingID, sTenantID, sUnitID, dNeeded, sComment, iStatus, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ReservationUpdateAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal WaitingID As Integer, ByVal sTenantID As String, ByVal sUnitID As String, ByVal dNeeded As Date, ByVal sComment As String, ByVal iStatus As Integer, ByVal userState As Object)
            ' Same lazy, once-per-instance delegate setup as the other operations. The field is
            ' not reset after use, so repeated calls reuse the same callback.
            If (Me.ReservationUpdateOperationCompleted Is Nothing) Then
                Me.ReservationUpdateOperationCompleted = AddressOf Me.OnReservationUpdateOperationCompleted
            End If
            ' Sends the same ten values as the synchronous ReservationUpdate, in the same order.
            ' For example, the record identifier WaitingID is fifth and iStatus is tenth.
            ' Reordering the array without reordering the method's parameters would put values
            ' into the wrong SOAP elements.
            Me.InvokeAsync("ReservationUpdate", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, WaitingID, sTenantID, sUnitID, dNeeded, sComment, iStatus}, Me.ReservationUpdateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for ReservationUpdate. It runs for success, failure and cancellation
        ''' alike, so the args it builds must be inspected for Error and Cancelled.
        ''' </summary>
        Private Sub OnReservationUpdateOperationCompleted(ByVal arg As Object)
            ' Skips building the event args when no handler is attached to
            ' ReservationUpdateCompleted. In that case the outcome, including any error, is
            ' discarded.
            If (Not (Me.ReservationUpdateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the shared InvokeCompletedEventArgs fields in the typed
                ' ReservationUpdateCompletedEventArgs, keeping the Results array intact for the
                ' handler.
                RaiseEvent ReservationUpdateCompleted(Me, New ReservationUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/ReservationUpdate_v2", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReservationUpdate_v2(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal WaitingID As Integer, ByVal sTenantID As String, ByVal sUnitID As String, ByVal dNeeded As Date, ByVal sComment As String, ByVal iStatus As Integer, ByVal bFollowup As Boolean, ByVal dFollowup As Date, ByVal dFollowupLast As Date, ByVal iInquiryType As Integer, ByVal dcQuotedRate As Decimal, ByVal dExpires As Date) As System.Data.DataSet
            ' Sends 16 values: ReservationUpdate's ten followed by bFollowup, dFollowup,
            ' dFollowupLast, iInquiryType, dcQuotedRate and dExpires. Date, Decimal, Integer and
            ' Boolean are value types, so these elements always carry a value. An unset Date is
            ' sent as DateTime.MinValue, not left out.
            Dim results() As Object = Me.Invoke("ReservationUpdate_v2", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, WaitingID, sTenantID, sUnitID, dNeeded, sComment, iStatus, bFollowup, dFollowup, dFollowupLast, iInquiryType, dcQuotedRate, dExpires})
            ' Like the earlier functions, this returns Nothing if the reply carried no result, and
            ' throws InvalidCastException only if the first result is not a DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ReservationUpdate_v2Async(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal WaitingID As Integer, ByVal sTenantID As String, ByVal sUnitID As String, ByVal dNeeded As Date, ByVal sComment As String, ByVal iStatus As Integer, ByVal bFollowup As Boolean, ByVal dFollowup As Date, ByVal dFollowupLast As Date, ByVal iInquiryType As Integer, ByVal dcQuotedRate As Decimal, ByVal dExpires As Date)
            ' Forwards all 16 values unchanged and adds userState Nothing, so replies to
            ' overlapping calls through this overload cannot be told apart in the handler.
            Me.ReservationUpdate_v2Async(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, WaitingID, sTenantID, sUnitID, dNeeded, sComment, iStatus, bFollowup, dFollowup, dFollowupLast, iInquiryType, dcQuotedRate, dExpires, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ReservationUpdate_v2Async(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal WaitingID As Integer, ByVal sTenantID As String, ByVal sUnitID As String, ByVal dNeeded As Date, ByVal sComment As String, ByVal iStatus As Integer, ByVal bFollowup As Boolean, ByVal dFollowup As Date, ByVal dFollowupLast As Date, ByVal iInquiryType As Integer, ByVal dcQuotedRate As Decimal, ByVal dExpires As Date, ByVal userState As Object)
            ' Lazily creates this operation's own delegate field. The field is separate from
            ' ReservationUpdate's, so the two operations never raise each other's events.
            If (Me.ReservationUpdate_v2OperationCompleted Is Nothing) Then
                Me.ReservationUpdate_v2OperationCompleted = AddressOf Me.OnReservationUpdate_v2OperationCompleted
            End If
            ' The array must match ReservationUpdate_v2's parameter order exactly. Here dFollowup
            ' is at position 12 and dFollowupLast at 13, and swapping them would silently exchange
            ' the two dates on the server.
            Me.InvokeAsync("ReservationUpdate_v2", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, WaitingID, sTenantID, sUnitID, dNeeded, sComment, iStatus, bFollowup, dFollowup, dFollowupLast, iInquiryType, dcQuotedRate, dExpires}, Me.ReservationUpdate_v2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for ReservationUpdate_v2. Because InvokeAsync captures the caller's
        ''' synchronization context, it normally runs on that context, for example a UI thread.
        ''' </summary>
        Private Sub OnReservationUpdate_v2OperationCompleted(ByVal arg As Object)
            ' No handler means no event args are built and the reply, including any error, is
            ' dropped.
            If (Not (Me.ReservationUpdate_v2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled are passed through rather than thrown. The DataSet result
                ' stays in the Results array for the typed args to expose.
                RaiseEvent ReservationUpdate_v2Completed(Me, New ReservationUpdate_v2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/ReservationUpdate_v3", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReservationUpdate_v3(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal WaitingID As Integer, ByVal sTenantID As String, ByVal sUnitID As String, ByVal dNeeded As Date, ByVal sComment As String, ByVal iStatus As Integer, ByVal bFollowup As Boolean, ByVal dFollowup As Date, ByVal dFollowupLast As Date, ByVal iInquiryType As Integer, ByVal dcQuotedRate As Decimal, ByVal dExpires As Date, ByVal QTRentalTypeID As Integer, ByVal QTCancellationTypeID As Integer, ByVal sCancellationReason As String) As System.Data.DataSet
            ' Sends 19 values: ReservationUpdate_v2's 16 plus QTRentalTypeID, QTCancellationTypeID
            ' and sCancellationReason at positions 17, 18 and 19. A zero integer is still sent as
            ' 0, because value-type parameters cannot be omitted.
            Dim results() As Object = Me.Invoke("ReservationUpdate_v3", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, WaitingID, sTenantID, sUnitID, dNeeded, sComment, iStatus, bFollowup, dFollowup, dFollowupLast, iInquiryType, dcQuotedRate, dExpires, QTRentalTypeID, QTCancellationTypeID, sCancellationReason})
            ' The first result is cast to DataSet. A nil result gives Nothing, which callers must
            ' check before reading tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ReservationUpdate_v3Async(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal WaitingID As Integer, ByVal sTenantID As String, ByVal sUnitID As String, ByVal dNeeded As Date, ByVal sComment As String, ByVal iStatus As Integer, ByVal bFollowup As Boolean, ByVal dFollowup As Date, ByVal dFollowupLast As Date, ByVal iInquiryType As Integer, ByVal dcQuotedRate As Decimal, ByVal dExpires As Date, ByVal QTRentalTypeID As Integer, ByVal QTCancellationTypeID As Integer, ByVal sCancellationReason As String)
            ' Forwards with userState Nothing. Use the other overload with a distinct userState
            ' when several calls may run at once or when CancelAsync must target one of them.
            Me.ReservationUpdate_v3Async(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, WaitingID, sTenantID, sUnitID, dNeeded, sComment, iStatus, bFollowup, dFollowup, dFollowupLast, iInquiryType, dcQuotedRate, dExpires, QTRentalTypeID, QTCancellationTypeID, sCancellationReason, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ReservationUpdate_v3Async(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal WaitingID As Integer, ByVal sTenantID As String, ByVal sUnitID As String, ByVal dNeeded As Date, ByVal sComment As String, ByVal iStatus As Integer, ByVal bFollowup As Boolean, ByVal dFollowup As Date, ByVal dFollowupLast As Date, ByVal iInquiryType As Integer, ByVal dcQuotedRate As Decimal, ByVal dExpires As Date, ByVal QTRentalTypeID As Integer, ByVal QTCancellationTypeID As Integer, ByVal sCancellationReason As String, ByVal userState As Object)
            ' First use on this instance stores the callback; later calls skip the assignment and
            ' reuse it.
            If (Me.ReservationUpdate_v3OperationCompleted Is Nothing) Then
                Me.ReservationUpdate_v3OperationCompleted = AddressOf Me.OnReservationUpdate_v3OperationCompleted
            End If
            ' Passes the 19 values in the synchronous method's order together with the shared
            ' completion delegate. InvokeAsync returns immediately and reports the outcome only
            ' through ReservationUpdate_v3Completed.
            Me.InvokeAsync("ReservationUpdate_v3", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, WaitingID, sTenantID, sUnitID, dNeeded, sComment, iStatus, bFollowup, dFollowup, dFollowupLast, iInquiryType, dcQuotedRate, dExpires, QTRentalTypeID, QTCancellationTypeID, sCancellationReason}, Me.ReservationUpdate_v3OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for ReservationUpdate_v3. It runs once for each InvokeAsync call,
        ''' whatever the outcome.
        ''' </summary>
        Private Sub OnReservationUpdate_v3OperationCompleted(ByVal arg As Object)
            ' A missing handler makes this a no-op, so failures of fire-and-forget calls go
            ' unnoticed.
            If (Not (Me.ReservationUpdate_v3CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Builds ReservationUpdate_v3CompletedEventArgs from the four fields of the
                ' generic args and raises the event on this proxy as sender.
                RaiseEvent ReservationUpdate_v3Completed(Me, New ReservationUpdate_v3CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/ReservationNoteInsert", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReservationNoteInsert(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal WaitingID As Integer, ByVal sNote As String) As System.Data.DataSet
            ' Sends six values: the four leading corp and login strings, then the WaitingID that
            ' identifies the reservation, then the note text. As with the other operations, the
            ' methods here keep none of these between calls.
            Dim results() As Object = Me.Invoke("ReservationNoteInsert", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, WaitingID, sNote})
            ' The reply is returned as a DataSet even for this insert. Any success flag or new
            ' identifier the server reports must be read from its tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ReservationNoteInsertAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal WaitingID As Integer, ByVal sNote As String)
            ' Forwards with userState Nothing. Overlapping note inserts made this way cannot be
            ' matched to their replies.
            Me.ReservationNoteInsertAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, WaitingID, sNote, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ReservationNoteInsertAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal WaitingID As Integer, ByVal sNote As String, ByVal userState As Object)
            ' Lazy creation of the note-insert completion delegate, reused by every later call on
            ' this proxy.
            If (Me.ReservationNoteInsertOperationCompleted Is Nothing) Then
                Me.ReservationNoteInsertOperationCompleted = AddressOf Me.OnReservationNoteInsertOperationCompleted
            End If
            ' The six values keep the synchronous order, with WaitingID fifth and sNote sixth.
            Me.InvokeAsync("ReservationNoteInsert", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, WaitingID, sNote}, Me.ReservationNoteInsertOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for ReservationNoteInsert. The outcome reaches callers only through
        ''' the event it raises.
        ''' </summary>
        Private Sub OnReservationNoteInsertOperationCompleted(ByVal arg As Object)
            ' With no handler attached, the args are never built and the result is discarded.
            If (Not (Me.ReservationNoteInsertCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled are copied into the typed args, so a failed insert shows up
                ' only as a non-Nothing Error in the handler.
                RaiseEvent ReservationNoteInsertCompleted(Me, New ReservationNoteInsertCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/ReservationNotesRetrieve", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReservationNotesRetrieve(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal WaitingID As Integer) As System.Data.DataSet
            ' Sends five values, the shortest request in this set: the four leading strings plus
            ' the WaitingID whose notes are wanted.
            Dim results() As Object = Me.Invoke("ReservationNotesRetrieve", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, WaitingID})
            ' The notes come back as a DataSet. With no notes, the shape of the result depends on
            ' the server, so callers should handle both Nothing and empty tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ReservationNotesRetrieveAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal WaitingID As Integer)
            ' Forwards with userState Nothing, so the handler's UserState cannot identify which
            ' reservation's notes arrived.
            Me.ReservationNotesRetrieveAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, WaitingID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ReservationNotesRetrieveAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal WaitingID As Integer, ByVal userState As Object)
            ' The delegate field is created once and shared by all concurrent
            ' ReservationNotesRetrieve calls on this instance.
            If (Me.ReservationNotesRetrieveOperationCompleted Is Nothing) Then
                Me.ReservationNotesRetrieveOperationCompleted = AddressOf Me.OnReservationNotesRetrieveOperationCompleted
            End If
            ' A distinct userState per call, such as the WaitingID boxed as an object, lets the
            ' handler match each reply to its request.
            Me.InvokeAsync("ReservationNotesRetrieve", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, WaitingID}, Me.ReservationNotesRetrieveOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for ReservationNotesRetrieve, invoked after success, failure or
        ''' cancellation.
        ''' </summary>
        Private Sub OnReservationNotesRetrieveOperationCompleted(ByVal arg As Object)
            ' No handler means no args are built and the notes are dropped.
            If (Not (Me.ReservationNotesRetrieveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args receive the raw Results array; the DataSet stays at index 0 as in
                ' the synchronous path.
                RaiseEvent ReservationNotesRetrieveCompleted(Me, New ReservationNotesRetrieveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/TenantList", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TenantList(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sTenantFirstName As String, ByVal sTenantLastName As String) As System.Data.DataSet
            ' Sends six values: the four leading strings plus first and last name as search terms.
            ' How blank or partial names are matched is decided by the server, not here.
            Dim results() As Object = Me.Invoke("TenantList", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, sTenantFirstName, sTenantLastName})
            ' Matching tenants arrive as a DataSet. Nothing is returned if the reply carried no
            ' result.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub TenantListAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sTenantFirstName As String, ByVal sTenantLastName As String)
            ' Forwards with userState Nothing. Searches issued back to back this way cannot be
            ' told apart in the handler, so a slower earlier search could be mistaken for the
            ' latest one.
            Me.TenantListAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, sTenantFirstName, sTenantLastName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub TenantListAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sTenantFirstName As String, ByVal sTenantLastName As String, ByVal userState As Object)
            ' Lazily creates the TenantList completion delegate once per instance.
            If (Me.TenantListOperationCompleted Is Nothing) Then
                Me.TenantListOperationCompleted = AddressOf Me.OnTenantListOperationCompleted
            End If
            ' Keeps the name order the synchronous TenantList declares: first name at position 5,
            ' last name at 6.
            Me.InvokeAsync("TenantList", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, sTenantFirstName, sTenantLastName}, Me.TenantListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for TenantList, raised for every finished call whatever its outcome.
        ''' </summary>
        Private Sub OnTenantListOperationCompleted(ByVal arg As Object)
            ' Skips work when no handler is attached to TenantListCompleted.
            If (Not (Me.TenantListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes Error and Cancelled through so the handler decides how to treat failed or
                ' cancelled searches.
                RaiseEvent TenantListCompleted(Me, New TenantListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/TenantListDetailed", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TenantListDetailed(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sTenantFirstName As String, ByVal sTenantLastName As String, ByVal sAddressLine1 As String, ByVal sAddressLine2 As String, ByVal sCity As String, ByVal sState As String, ByVal sZipCode As String, ByVal sEmailAddress As String, ByVal sPhoneNumber As String) As System.Data.DataSet
            ' Sends 13 values: TenantList's six plus two address lines, city, state, zip code,
            ' email address and phone number, in that order.
            Dim results() As Object = Me.Invoke("TenantListDetailed", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, sTenantFirstName, sTenantLastName, sAddressLine1, sAddressLine2, sCity, sState, sZipCode, sEmailAddress, sPhoneNumber})
            ' Returns the server's DataSet, or Nothing when the reply had no result.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub TenantListDetailedAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sTenantFirstName As String, ByVal sTenantLastName As String, ByVal sAddressLine1 As String, ByVal sAddressLine2 As String, ByVal sCity As String, ByVal sState As String, ByVal sZipCode As String, ByVal sEmailAddress As String, ByVal sPhoneNumber As String)
            ' Forwards all 13 values with userState Nothing.
            Me.TenantListDetailedAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, sTenantFirstName, sTenantLastName, sAddressLine1, sAddressLine2, sCity, sState, sZipCode, sEmailAddress, sPhoneNumber, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub TenantListDetailedAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sTenantFirstName As String, ByVal sTenantLastName As String, ByVal sAddressLine1 As String, ByVal sAddressLine2 As String, ByVal sCity As String, ByVal sState As String, ByVal sZipCode As String, ByVal sEmailAddress As String, ByVal sPhoneNumber As String, ByVal userState As Object)
            ' Creates the TenantListDetailed delegate on first use; its field is separate from
            ' TenantList's.
            If (Me.TenantListDetailedOperationCompleted Is Nothing) Then
                Me.TenantListDetailedOperationCompleted = AddressOf Me.OnTenantListDetailedOperationCompleted
            End If
            ' The 13-element array mirrors the synchronous parameter order. For example, sZipCode
            ' is at position 11 and sEmailAddress at 12, so swapping them would search email with
            ' a zip code.
            Me.InvokeAsync("TenantListDetailed", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, sTenantFirstName, sTenantLastName, sAddressLine1, sAddressLine2, sCity, sState, sZipCode, sEmailAddress, sPhoneNumber}, Me.TenantListDetailedOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for TenantListDetailed.
        ''' </summary>
        Private Sub OnTenantListDetailedOperationCompleted(ByVal arg As Object)
            ' No handler means the result is discarded unread.
            If (Not (Me.TenantListDetailedCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Builds TenantListDetailedCompletedEventArgs from the generic args without
                ' touching the result.
                RaiseEvent TenantListDetailedCompleted(Me, New TenantListDetailedCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/TenantListDetailed_v2", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TenantListDetailed_v2(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sTenantFirstName As String, ByVal sTenantLastName As String, ByVal sAddressLine1 As String, ByVal sAddressLine2 As String, ByVal sCity As String, ByVal sState As String, ByVal sZipCode As String, ByVal sEmailAddress As String, ByVal sPhoneNumber As String, ByVal sCompany As String) As System.Data.DataSet
            ' Sends 14 values: TenantListDetailed's 13 with sCompany appended last, so position 14
            ' is the company name.
            Dim results() As Object = Me.Invoke("TenantListDetailed_v2", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, sTenantFirstName, sTenantLastName, sAddressLine1, sAddressLine2, sCity, sState, sZipCode, sEmailAddress, sPhoneNumber, sCompany})
            ' The DataSet cast matches every other synchronous function here; Nothing passes
            ' through uncast.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub TenantListDetailed_v2Async(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sTenantFirstName As String, ByVal sTenantLastName As String, ByVal sAddressLine1 As String, ByVal sAddressLine2 As String, ByVal sCity As String, ByVal sState As String, ByVal sZipCode As String, ByVal sEmailAddress As String, ByVal sPhoneNumber As String, ByVal sCompany As String)
            ' Forwards the 14 values with userState Nothing.
            Me.TenantListDetailed_v2Async(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, sTenantFirstName, sTenantLastName, sAddressLine1, sAddressLine2, sCity, sState, sZipCode, sEmailAddress, sPhoneNumber, sCompany, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub TenantListDetailed_v2Async(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sTenantFirstName As String, ByVal sTenantLastName As String, ByVal sAddressLine1 As String, ByVal sAddressLine2 As String, ByVal sCity As String, ByVal sState As String, ByVal sZipCode As String, ByVal sEmailAddress As String, ByVal sPhoneNumber As String, ByVal sCompany As String, ByVal userState As Object)
            ' Lazy once-per-instance delegate setup for TenantListDetailed_v2.
            If (Me.TenantListDetailed_v2OperationCompleted Is Nothing) Then
                Me.TenantListDetailed_v2OperationCompleted = AddressOf Me.OnTenantListDetailed_v2OperationCompleted
            End If
            ' Array order matches TenantListDetailed_v2's parameters, with sCompany last.
            Me.InvokeAsync("TenantListDetailed_v2", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, sTenantFirstName, sTenantLastName, sAddressLine1, sAddressLine2, sCity, sState, sZipCode, sEmailAddress, sPhoneNumber, sCompany}, Me.TenantListDetailed_v2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for TenantListDetailed_v2, raised for success, failure and
        ''' cancellation alike.
        ''' </summary>
        Private Sub OnTenantListDetailed_v2OperationCompleted(ByVal arg As Object)
            ' Nothing is raised and the result is dropped when no handler is attached.
            If (Not (Me.TenantListDetailed_v2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Copies Results, Error, Cancelled and UserState into the typed args for
                ' TenantListDetailed_v2Completed.
                RaiseEvent TenantListDetailed_v2Completed(Me, New TenantListDetailed_v2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/TenantListDetailed_v3", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TenantListDetailed_v3(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sTenantFirstName As String, ByVal sTenantLastName As String, ByVal sAddressLine1 As String, ByVal sAddressLine2 As String, ByVal sCity As String, ByVal sState As String, ByVal sZipCode As String, ByVal sEmailAddress As String, ByVal sPhoneNumber As String, ByVal sCompany As String, ByVal sUnitName As String, ByVal sAccessCode As String, ByVal sCRN As String) As System.Data.DataSet
            ' Sends 17 values: TenantListDetailed_v2's 14 followed by sUnitName, sAccessCode and
            ' sCRN at positions 15, 16 and 17.
            Dim results() As Object = Me.Invoke("TenantListDetailed_v3", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, sTenantFirstName, sTenantLastName, sAddressLine1, sAddressLine2, sCity, sState, sZipCode, sEmailAddress, sPhoneNumber, sCompany, sUnitName, sAccessCode, sCRN})
            ' Returns the DataSet from index 0 of the parsed reply.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub TenantListDetailed_v3Async(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sTenantFirstName As String, ByVal sTenantLastName As String, ByVal sAddressLine1 As String, ByVal sAddressLine2 As String, ByVal sCity As String, ByVal sState As String, ByVal sZipCode As String, ByVal sEmailAddress As String, ByVal sPhoneNumber As String, ByVal sCompany As String, ByVal sUnitName As String, ByVal sAccessCode As String, ByVal sCRN As String)
            ' Forwards the 17 values with userState Nothing.
            Me.TenantListDetailed_v3Async(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, sTenantFirstName, sTenantLastName, sAddressLine1, sAddressLine2, sCity, sState, sZipCode, sEmailAddress, sPhoneNumber, sCompany, sUnitName, sAccessCode, sCRN, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub TenantListDetailed_v3Async(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sTenantFirstName As String, ByVal sTenantLastName As String, ByVal sAddressLine1 As String, ByVal sAddressLine2 As String, ByVal sCity As String, ByVal sState As String, ByVal sZipCode As String, ByVal sEmailAddress As String, ByVal sPhoneNumber As String, ByVal sCompany As String, ByVal sUnitName As String, ByVal sAccessCode As String, ByVal sCRN As String, ByVal userState As Object)
            ' Creates the TenantListDetailed_v3 delegate once and reuses it for every later call
            ' on this instance.
            If (Me.TenantListDetailed_v3OperationCompleted Is Nothing) Then
                Me.TenantListDetailed_v3OperationCompleted = AddressOf Me.OnTenantListDetailed_v3OperationCompleted
            End If
            ' The array follows the synchronous method's 17-parameter order, so a new search field
            ' must be added to both in the same position.
            Me.InvokeAsync("TenantListDetailed_v3", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, sTenantFirstName, sTenantLastName, sAddressLine1, sAddressLine2, sCity, sState, sZipCode, sEmailAddress, sPhoneNumber, sCompany, sUnitName, sAccessCode, sCRN}, Me.TenantListDetailed_v3OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for TenantListDetailed_v3.
        ''' </summary>
        Private Sub OnTenantListDetailed_v3OperationCompleted(ByVal arg As Object)
            ' Skips raising when TenantListDetailed_v3Completed has no handlers, which also hides
            ' any error.
            If (Not (Me.TenantListDetailed_v3CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled reach the handler unchanged inside
                ' TenantListDetailed_v3CompletedEventArgs.
                RaiseEvent TenantListDetailed_v3Completed(Me, New TenantListDetailed_v3CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/TenantSearchDetailed", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TenantSearchDetailed(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sTenantFirstName As String, ByVal sTenantLastName As String, ByVal sAddressLine1 As String, ByVal sAddressLine2 As String, ByVal sCity As String, ByVal sState As String, ByVal sZipCode As String, ByVal sEmailAddress As String, ByVal sPhoneNumber As String, ByVal sPhoneNumber2 As String, ByVal sPhoneNumber3 As String, ByVal sPhoneNumber4 As String) As System.Data.DataSet
            ' Sends 16 values: the same first 13 as TenantListDetailed, then sPhoneNumber2,
            ' sPhoneNumber3 and sPhoneNumber4. It has no sCompany, so it does not extend
            ' TenantListDetailed_v2, and arrays from that method cannot be reused here.
            Dim results() As Object = Me.Invoke("TenantSearchDetailed", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, sTenantFirstName, sTenantLastName, sAddressLine1, sAddressLine2, sCity, sState, sZipCode, sEmailAddress, sPhoneNumber, sPhoneNumber2, sPhoneNumber3, sPhoneNumber4})
            ' The result is cast to DataSet like the others; Nothing comes back when the reply
            ' carried no result.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
    End Class
    
End Namespace
