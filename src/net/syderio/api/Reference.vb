' Wraps a remote SOAP service so callers can run its operations over HTTP, either blocking or
' asynchronously with a completion event. The synchronous methods pass their arguments
' positionally to the base protocol's Invoke and cast the first returned value to a DataSet. Each
' asynchronous operation has three parts. One overload forwards a Nothing userState. A second
' overload lazily creates a cached SendOrPostCallback and calls InvokeAsync. A private handler
' turns the InvokeCompletedEventArgs into a typed event, but only when a subscriber exists. The
' many completion-argument classes hold the raw results array and expose its first element as a
' DataSet only after rethrowing any recorded error or cancellation.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace net.syderio.api
    
    Partial Public Class CallCenterWs
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Cached delegate handed to InvokeAsync as the completion callback. It stays Nothing until
        ''' the first TenantBillingInfoUpdate_v2Async call, and every later call reuses it.
        ''' </summary>
        Private TenantBillingInfoUpdate_v2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion callback for BillingInfoByTenantIDForMobileAsync, created on first use and
        ''' then reused.
        ''' </summary>
        Private BillingInfoByTenantIDForMobileOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion callback for TenantNoteInsertAsync, created on first use and then reused.
        ''' </summary>
        Private TenantNoteInsertOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Raised when TenantBillingInfoUpdate_v2Async finishes. If no handler is attached, the
        ''' outcome of the call is dropped, including any error.
        ''' </summary>
        Public Event TenantBillingInfoUpdate_v2Completed As TenantBillingInfoUpdate_v2CompletedEventHandler
        
        ''' <summary>
        ''' Raised when BillingInfoByTenantIDForMobileAsync finishes; this is the only way its
        ''' DataSet reaches an asynchronous caller.
        ''' </summary>
        Public Event BillingInfoByTenantIDForMobileCompleted As BillingInfoByTenantIDForMobileCompletedEventHandler
        
        ''' <summary>
        ''' Raised when TenantNoteInsertAsync finishes, carrying the reply, error, cancellation flag
        ''' and userState.
        ''' </summary>
        Public Event TenantNoteInsertCompleted As TenantNoteInsertCompletedEventHandler
        
        ''' <summary>
        ''' Convenience overload that forwards Nothing as userState, so handlers cannot use
        ''' UserState to match a result to its call.
        ''' </summary>
        Public Overloads Sub TenantBillingInfoUpdate_v2Async(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iLedgerID As Integer, ByVal iCreditCardTypeID As Integer, ByVal sCreditCardNum As String, ByVal dCredtiCardExpir As Date, ByVal sCreditCardHolderName As String, ByVal sCreditCardStreet As String, ByVal sCreditCardZip As String, ByVal iAutoBillType As Integer, ByVal sACH_CheckWriterAcctNum As String, ByVal sACH_ABA_RoutingNum As String, ByVal sACH_Check_SavingsCode As String, ByVal iAutoBillOnDayPastDue As Integer)
            Me.TenantBillingInfoUpdate_v2Async(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iLedgerID, iCreditCardTypeID, sCreditCardNum, dCredtiCardExpir, sCreditCardHolderName, sCreditCardStreet, sCreditCardZip, iAutoBillType, sACH_CheckWriterAcctNum, sACH_ABA_RoutingNum, sACH_Check_SavingsCode, iAutoBillOnDayPastDue, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the call and returns without blocking. The sixteen values go into an object array
        ''' in the exact order the service expects, because the base class serializes them
        ''' positionally against the operation named in the first argument. Reordering them would
        ''' send values to the wrong parameters.
        ''' </summary>
        Public Overloads Sub TenantBillingInfoUpdate_v2Async(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iLedgerID As Integer, ByVal iCreditCardTypeID As Integer, ByVal sCreditCardNum As String, ByVal dCredtiCardExpir As Date, ByVal sCreditCardHolderName As String, ByVal sCreditCardStreet As String, ByVal sCreditCardZip As String, ByVal iAutoBillType As Integer, ByVal sACH_CheckWriterAcctNum As String, ByVal sACH_ABA_RoutingNum As String, ByVal sACH_Check_SavingsCode As String, ByVal iAutoBillOnDayPastDue As Integer, ByVal userState As Object)
            ' Creates the delegate only once, so repeated calls reuse the same callback instead of
            ' allocating a new one.
            If (Me.TenantBillingInfoUpdate_v2OperationCompleted Is Nothing) Then
                Me.TenantBillingInfoUpdate_v2OperationCompleted = AddressOf Me.OnTenantBillingInfoUpdate_v2OperationCompleted
            End If
            ' The operation name must match a SOAP method on this proxy, because the base class
            ' looks up the SOAP metadata by that name. The callback later runs through the
            ' synchronization context captured when this call started.
            Me.InvokeAsync("TenantBillingInfoUpdate_v2", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iLedgerID, iCreditCardTypeID, sCreditCardNum, dCredtiCardExpir, sCreditCardHolderName, sCreditCardStreet, sCreditCardZip, iAutoBillType, sACH_CheckWriterAcctNum, sACH_ABA_RoutingNum, sACH_Check_SavingsCode, iAutoBillOnDayPastDue}, Me.TenantBillingInfoUpdate_v2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback posted by the base class. arg is an InvokeCompletedEventArgs holding
        ''' the results array, any error, the cancelled flag and the caller's userState.
        ''' </summary>
        Private Sub OnTenantBillingInfoUpdate_v2OperationCompleted(ByVal arg As Object)
            ' The check reads the event's implicit backing field. With no subscriber, nothing is
            ' cast or allocated and the outcome is discarded.
            If (Not (Me.TenantBillingInfoUpdate_v2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, error, cancellation and userState are forwarded unchanged; this handler
                ' does not inspect any of them.
                RaiseEvent TenantBillingInfoUpdate_v2Completed(Me, New TenantBillingInfoUpdate_v2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Document/literal, wrapped binding: the parameters travel as child elements of one
        ''' wrapper element named after the operation. The SOAP action and both namespaces given
        ''' here must match the service description for the server to accept and route the request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/BillingInfoByTenantIDForMobile", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function BillingInfoByTenantIDForMobile(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iTenantId As Integer) As System.Data.DataSet
            ' Blocks until the response arrives. The arguments are packed in the service's
            ' parameter order, and a SOAP fault or transport failure surfaces as an exception from
            ' Invoke rather than as a return value.
            Dim results() As Object = Me.Invoke("BillingInfoByTenantIDForMobile", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iTenantId})
            ' Element 0 of the returned array holds the operation's return value. The cast throws
            ' InvalidCastException if the reply deserializes to anything other than a DataSet, and
            ' yields Nothing if element 0 is Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Same as the overload below but with a Nothing userState, so the completion handler gets
        ''' no caller data to match against.
        ''' </summary>
        Public Overloads Sub BillingInfoByTenantIDForMobileAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iTenantId As Integer)
            Me.BillingInfoByTenantIDForMobileAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iTenantId, Nothing)
        End Sub
        
        ''' <summary>
        ''' Packs the five arguments in service order and returns at once; the DataSet arrives later
        ''' through BillingInfoByTenantIDForMobileCompleted.
        ''' </summary>
        Public Overloads Sub BillingInfoByTenantIDForMobileAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iTenantId As Integer, ByVal userState As Object)
            ' Lazily created on first use and then shared by every later call to this operation.
            If (Me.BillingInfoByTenantIDForMobileOperationCompleted Is Nothing) Then
                Me.BillingInfoByTenantIDForMobileOperationCompleted = AddressOf Me.OnBillingInfoByTenantIDForMobileOperationCompleted
            End If
            ' userState travels untouched to the completion event's UserState.
            Me.InvokeAsync("BillingInfoByTenantIDForMobile", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iTenantId}, Me.BillingInfoByTenantIDForMobileOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Translates the base class's generic completion data into
        ''' BillingInfoByTenantIDForMobileCompletedEventArgs.
        ''' </summary>
        Private Sub OnBillingInfoByTenantIDForMobileOperationCompleted(ByVal arg As Object)
            ' With no subscriber, the result is never looked at.
            If (Not (Me.BillingInfoByTenantIDForMobileCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent BillingInfoByTenantIDForMobileCompleted(Me, New BillingInfoByTenantIDForMobileCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same document/literal wrapped binding as BillingInfoByTenantIDForMobile, but with its
        ''' own SOAP action and operation name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/TenantNoteInsert", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TenantNoteInsert(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iLedgerID As Integer, ByVal sNote As String) As System.Data.DataSet
            ' Blocking call. The six values, ending with the note text, must stay in this order to
            ' line up with the service's parameters.
            Dim results() As Object = Me.Invoke("TenantNoteInsert", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iLedgerID, sNote})
            ' Index 0 is the return value; a reply that is not a DataSet throws
            ' InvalidCastException here.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub TenantNoteInsertAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iLedgerID As Integer, ByVal sNote As String)
            Me.TenantNoteInsertAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iLedgerID, sNote, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking counterpart of TenantNoteInsert that returns before the request completes.
        ''' </summary>
        Public Overloads Sub TenantNoteInsertAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal iLedgerID As Integer, ByVal sNote As String, ByVal userState As Object)
            ' Cached after the first call, like the other operation callbacks in this class.
            If (Me.TenantNoteInsertOperationCompleted Is Nothing) Then
                Me.TenantNoteInsertOperationCompleted = AddressOf Me.OnTenantNoteInsertOperationCompleted
            End If
            ' The argument order matches the synchronous TenantNoteInsert exactly.
            Me.InvokeAsync("TenantNoteInsert", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, iLedgerID, sNote}, Me.TenantNoteInsertOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for TenantNoteInsertAsync, invoked with an InvokeCompletedEventArgs.
        ''' </summary>
        Private Sub OnTenantNoteInsertOperationCompleted(ByVal arg As Object)
            ' Skips the cast and the event construction when nobody is listening.
            If (Not (Me.TenantNoteInsertCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent TenantNoteInsertCompleted(Me, New TenantNoteInsertCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Hides the inherited CancelAsync with a public pass-through. The base class targets the
        ''' pending call started with this same userState, and that call's completion then arrives
        ''' with Cancelled set.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Reports whether url points at this machine on a port of 1024 or higher, comparing the
        ''' host to localhost while ignoring case. For example, a localhost URL on port 8080 gives
        ''' True. The same host on default port 80 gives False, as does any other host name,
        ''' including an IP address.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' Nothing, or the String.Empty instance itself, returns False before any parsing.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' A relative or malformed URL makes the Uri constructor throw UriFormatException, and
            ' that exception is not caught here.
            Dim wsUri As System.Uri = New System.Uri(url)
            ' Both conditions must hold. Port is the one written in the URL, or the scheme's
            ' default (80 for http) when none is written.
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
    ''' <summary>
    ''' Completion arguments named for TenantNoteInsert_v2 that keep the raw results array and hand
    ''' out its first element as a typed DataSet. DebuggerStepThrough makes the debugger step over
    ''' its members, and the designer category keeps the IDE in code view.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class TenantNoteInsert_v2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Array from the SOAP call, where element 0 is the operation's return value. The reference
        ''' is stored as given, not copied.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so only code in this assembly builds these. Error, cancellation and userState go
        ''' to AsyncCompletedEventArgs, which exposes them as Error, Cancelled and UserState.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Check Error and Cancelled first, or be ready to catch: reading this after a failed or
        ''' cancelled call throws instead of returning a value.
        ''' </summary>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Throws TargetInvocationException wrapping Error when the call failed, or
                ' InvalidOperationException when it was cancelled. Only after this check is the
                ' array touched.
                Me.RaiseExceptionIfNecessary
                ' Throws IndexOutOfRangeException if the array is empty, NullReferenceException if
                ' it is Nothing, and InvalidCastException if element 0 is not a DataSet. A Nothing
                ' element comes back as Nothing.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments named for TenantNotesRetrieve. The constructor passes the outcome data
    ''' to the base class, and Result guards the array read with the base class check.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class TenantNotesRetrieveCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Every read repeats the check, so a failed call throws on each access, not just
                ' the first.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments named for SiteLinkeSignAndeFilesRetrieve. Result has no setter, so
    ''' handlers cannot replace the value.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SiteLinkeSignAndeFilesRetrieveCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Shares the caller's array, so a later change to element 0 by whoever built this
            ' object shows up in Result.
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' UnitAdd completion arguments. Because the class derives from AsyncCompletedEventArgs, a
    ''' handler can test Error and Cancelled and skip Result when either is set.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class UnitAddCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                ' Repeated reads return the same DataSet instance, since nothing is cloned.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' UnitDelete completion arguments that hold the service reply as an untyped array until Result
    ''' casts it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class UnitDeleteCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' When both an error and a cancellation are recorded, the error wins, because the
                ' base check tests Error before Cancelled.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' UnitStatusUpdate completion arguments. The constructor is not public, so code outside this
    ''' assembly cannot create one directly.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class UnitStatusUpdateCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Private and assigned only in the constructor; nothing else in this class writes it.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' UnitContentsUpdate completion arguments with the same guarded Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class UnitContentsUpdateCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                ' Example: results = {ds} with no error returns ds, while results = {} with no
                ' error throws IndexOutOfRangeException.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' UnitContentsRetrieve completion arguments. Only element 0 of the stored array is ever read;
    ''' any further elements are ignored.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class UnitContentsRetrieveCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' BulletinBoardInsert completion arguments, exposing the reply as a DataSet through the
    ''' guarded Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class BulletinBoardInsertCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' The check happens inside the getter rather than in the constructor, so building
                ' these arguments never throws on a failed call.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' POSItemsRetrieve completion arguments, following the same store-then-cast pattern.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class POSItemsRetrieveCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' POSItemUpdateInStockQuantity completion arguments. Result stays a DataSet even for an
    ''' update, because the cast below fixes that type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class POSItemUpdateInStockQuantityCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' POSItemAddToLedger completion arguments, with the same guarded DataSet Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class POSItemAddToLedgerCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' POSItemPayment completion arguments. A handler should read Error before Result to avoid an
    ''' exception on a failed payment call.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class POSItemPaymentCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' POSItemPaymentWithDiscount completion arguments, identical in shape to
    ''' POSItemPaymentCompletedEventArgs but a separate type, so handlers for the two are not
    ''' interchangeable.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class POSItemPaymentWithDiscountCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' PaidThroughDateByLedgerID completion arguments, exposing the reply as a DataSet.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class PaidThroughDateByLedgerIDCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' A cancelled call throws InvalidOperationException here even if the array holds
                ' data.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' ChargeDescriptionsRetrieve completion arguments.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ChargeDescriptionsRetrieveCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' ChargesAndPaymentsByLedgerID completion arguments, with the same array-backed, guarded
    ''' Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ChargesAndPaymentsByLedgerIDCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' PromotionsRetrieve completion arguments.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class PromotionsRetrieveCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' DiscountPlansRetrieve completion arguments.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class DiscountPlansRetrieveCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' DiscountPlansRetrieveIncludingDisabled completion arguments, a distinct type from
    ''' DiscountPlansRetrieveCompletedEventArgs despite the same layout.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class DiscountPlansRetrieveIncludingDisabledCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' InsuranceCoverageRetrieve completion arguments.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class InsuranceCoverageRetrieveCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' InsuranceCoverageAddToLedger completion arguments, with the same guarded Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class InsuranceCoverageAddToLedgerCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' LedgerProofOfInsuranceUpdate completion arguments.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class LedgerProofOfInsuranceUpdateCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' EmployeeLogin completion arguments. As with the rest, whatever the service returns is
    ''' reached only through the DataSet in element 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class EmployeeLoginCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' SiteSearchByPostalCode completion arguments.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SiteSearchByPostalCodeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' UnitTypePriceList completion arguments.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class UnitTypePriceListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' UnitTypePriceList_v2 completion arguments, a separate type from
    ''' UnitTypePriceListCompletedEventArgs with the same members.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class UnitTypePriceList_v2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' CorpUserList completion arguments.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CorpUserListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' EmployeeList completion arguments, built and read exactly like the other completion-argument
    ''' classes in this namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3761.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class EmployeeListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' If this throws TargetInvocationException, the underlying failure is in its
                ' InnerException, which is the same object as Error.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
End Namespace
