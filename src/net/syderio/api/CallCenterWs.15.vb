' Client-side calls for a set of remote SOAP operations, written as part of a class that extends
' SoapHttpClientProtocol: EmployeeSecurityUnlock, CorpUser and Employee disable and password
' reset, unit rate updates, NationalMasterAccountsRetrieve and CCProcessorSiteCurrentType. Each
' operation follows one pattern. A synchronous Function passes its arguments to Invoke and casts
' the first returned element to a DataSet. A pair of Async overloads creates a cached
' SendOrPostCallback field on first use and starts InvokeAsync. A private completion handler turns
' the library's InvokeCompletedEventArgs into an operation-specific args object and raises the
' matching event. The async path reaches the server through the metadata of the synchronous method
' whose name it passes, so that name string, the method's attribute and the argument order must
' stay in step.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace net.syderio.api
    
    Partial Public Class CallCenterWs
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Shorter overload for callers that do not need to tell completions apart; it forwards
        ''' with a userState of Nothing, so the UserState reported on completion is Nothing.
        ''' </summary>
        Public Overloads Sub EmployeeSecurityUnlockAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sUsagePassword As String, ByVal EmployeeID As Integer)
            Me.EmployeeSecurityUnlockAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, sUsagePassword, EmployeeID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the EmployeeSecurityUnlock call without blocking and returns at once. The
        ''' outcome, including any SOAP fault or transport error, arrives later through the
        ''' EmployeeSecurityUnlockCompleted event rather than as an exception thrown here.
        ''' </summary>
        Public Overloads Sub EmployeeSecurityUnlockAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sUsagePassword As String, ByVal EmployeeID As Integer, ByVal userState As Object)
            ' The callback delegate is built on first use and kept in
            ' EmployeeSecurityUnlockOperationCompleted, so later calls on this proxy reuse the
            ' same instance instead of creating a new delegate each time.
            If (Me.EmployeeSecurityUnlockOperationCompleted Is Nothing) Then
                Me.EmployeeSecurityUnlockOperationCompleted = AddressOf Me.OnEmployeeSecurityUnlockOperationCompleted
            End If
            ' The operation name must match the synchronous EmployeeSecurityUnlock method of this
            ' class, because InvokeAsync looks up that method's SOAP attribute and parameter list
            ' by name. The six values must follow that method's parameter order, e.g. index 0 is
            ' sCorpCode and index 5 is EmployeeID. userState comes back unchanged in the
            ' completion arguments.
            Me.InvokeAsync("EmployeeSecurityUnlock", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, sUsagePassword, EmployeeID}, Me.EmployeeSecurityUnlockOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback handed to InvokeAsync; arg is the library's
        ''' InvokeCompletedEventArgs. The library posts it through the synchronization context
        ''' captured when the call started, so in a UI client the handler runs on the thread that
        ''' began the call.
        ''' </summary>
        Private Sub OnEmployeeSecurityUnlockOperationCompleted(ByVal arg As Object)
            ' EmployeeSecurityUnlockCompletedEvent is the delegate field that Visual Basic creates
            ' behind the EmployeeSecurityUnlockCompleted event. It is Nothing while no handler is
            ' attached, and in that case the result is dropped without building any arguments.
            If (Not (Me.EmployeeSecurityUnlockCompletedEvent) Is Nothing) Then
                ' CType throws InvalidCastException if arg is of any other type, instead of
                ' quietly yielding Nothing.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results holds the deserialized return values, Error holds any exception the call
                ' raised, and Cancelled is set when CancelAsync was called with this userState.
                ' All four are passed on unchanged, so a handler must check Error and Cancelled
                ' before reading the result.
                RaiseEvent EmployeeSecurityUnlockCompleted(Me, New EmployeeSecurityUnlockCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Document/literal, wrapped binding: the request body is a single CorpUserDisable element
        ''' in the request namespace, with one child per parameter named after that parameter, and
        ''' the reply is read from the response namespace. Renaming a parameter therefore changes
        ''' the XML the server receives. The action string is sent as the SOAPAction header.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/CorpUserDisable", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CorpUserDisable(ByVal sCorpCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sUsagePassword As String, ByVal CorpUserID As Integer) As System.Data.DataSet
            ' Invoke finds this method by the name given, serializes the five values against its
            ' parameter list and blocks until the reply arrives. A SOAP fault from the server is
            ' thrown as SoapException and an HTTP failure as WebException; nothing here catches
            ' either.
            Dim results() As Object = Me.Invoke("CorpUserDisable", New Object() {sCorpCode, sCorpUserName, sCorpPassword, sUsagePassword, CorpUserID})
            ' Element 0 of results is the deserialized return value. CType lets Nothing through
            ' when the reply carries no DataSet, and throws InvalidCastException if the element is
            ' of some other type.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Convenience overload that forwards with a userState of Nothing.
        ''' </summary>
        Public Overloads Sub CorpUserDisableAsync(ByVal sCorpCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sUsagePassword As String, ByVal CorpUserID As Integer)
            Me.CorpUserDisableAsync(sCorpCode, sCorpUserName, sCorpPassword, sUsagePassword, CorpUserID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking form of CorpUserDisable; it returns before the reply is in and reports
        ''' through CorpUserDisableCompleted.
        ''' </summary>
        Public Overloads Sub CorpUserDisableAsync(ByVal sCorpCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sUsagePassword As String, ByVal CorpUserID As Integer, ByVal userState As Object)
            ' Lazy creation happens once per proxy instance, and every later CorpUserDisableAsync
            ' call on that instance shares the field.
            If (Me.CorpUserDisableOperationCompleted Is Nothing) Then
                Me.CorpUserDisableOperationCompleted = AddressOf Me.OnCorpUserDisableOperationCompleted
            End If
            ' The array mirrors CorpUserDisable's signature, from index 0 sCorpCode to index 4
            ' CorpUserID. Adding or reordering a parameter there means changing this array and the
            ' one in the synchronous method together.
            Me.InvokeAsync("CorpUserDisable", New Object() {sCorpCode, sCorpUserName, sCorpPassword, sUsagePassword, CorpUserID}, Me.CorpUserDisableOperationCompleted, userState)
        End Sub
        
        Private Sub OnCorpUserDisableOperationCompleted(ByVal arg As Object)
            ' Skipped when no handler is subscribed to CorpUserDisableCompleted.
            If (Not (Me.CorpUserDisableCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The new args object carries Results, Error, Cancelled and UserState from the
                ' library's arguments. Handlers should check Error and Cancelled before using the
                ' result.
                RaiseEvent CorpUserDisableCompleted(Me, New CorpUserDisableCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' EmployeeDisable differs from CorpUserDisable by an extra sLocationCode and by EmployeeID
        ''' in place of CorpUserID. With the wrapped style, both become child elements of the
        ''' EmployeeDisable request element, in declared order.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/EmployeeDisable", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EmployeeDisable(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sUsagePassword As String, ByVal EmployeeID As Integer) As System.Data.DataSet
            ' Six values in signature order; e.g. index 1 is sLocationCode and index 5 is
            ' EmployeeID.
            Dim results() As Object = Me.Invoke("EmployeeDisable", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, sUsagePassword, EmployeeID})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with a userState of Nothing.
        ''' </summary>
        Public Overloads Sub EmployeeDisableAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sUsagePassword As String, ByVal EmployeeID As Integer)
            Me.EmployeeDisableAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, sUsagePassword, EmployeeID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking EmployeeDisable; the reply is delivered only through
        ''' EmployeeDisableCompleted.
        ''' </summary>
        Public Overloads Sub EmployeeDisableAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sUsagePassword As String, ByVal EmployeeID As Integer, ByVal userState As Object)
            ' Creates the shared callback on the first async call.
            If (Me.EmployeeDisableOperationCompleted Is Nothing) Then
                Me.EmployeeDisableOperationCompleted = AddressOf Me.OnEmployeeDisableOperationCompleted
            End If
            ' The library tracks this pending call under userState. Passing the same object to
            ' CancelAsync cancels it, and the completion then reports Cancelled.
            Me.InvokeAsync("EmployeeDisable", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, sUsagePassword, EmployeeID}, Me.EmployeeDisableOperationCompleted, userState)
        End Sub
        
        Private Sub OnEmployeeDisableOperationCompleted(ByVal arg As Object)
            ' Without a subscriber the reply is discarded.
            If (Not (Me.EmployeeDisableCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised on the context captured at the start of the call, so handler code there
                ' may update UI state.
                RaiseEvent EmployeeDisableCompleted(Me, New EmployeeDisableCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' CorpUserPasswordReset takes nine arguments. iDisableReset, iSecurityLockoutReset and
        ''' iForcePasswordChange are sent as integers and sNewPassword as a string, and the proxy
        ''' sends each exactly as given without checking its value.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/CorpUserPasswordReset", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CorpUserPasswordReset(ByVal sCorpCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sUsagePassword As String, ByVal CorpUserID As Integer, ByVal iDisableReset As Integer, ByVal iSecurityLockoutReset As Integer, ByVal sNewPassword As String, ByVal iForcePasswordChange As Integer) As System.Data.DataSet
            ' Positions matter: index 4 is CorpUserID, 5 iDisableReset, 6 iSecurityLockoutReset, 7
            ' sNewPassword and 8 iForcePasswordChange. Swapping two integer values in this array
            ' would still compile, and each would be sent under the other's element name.
            Dim results() As Object = Me.Invoke("CorpUserPasswordReset", New Object() {sCorpCode, sCorpUserName, sCorpPassword, sUsagePassword, CorpUserID, iDisableReset, iSecurityLockoutReset, sNewPassword, iForcePasswordChange})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards all nine values with a userState of Nothing.
        ''' </summary>
        Public Overloads Sub CorpUserPasswordResetAsync(ByVal sCorpCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sUsagePassword As String, ByVal CorpUserID As Integer, ByVal iDisableReset As Integer, ByVal iSecurityLockoutReset As Integer, ByVal sNewPassword As String, ByVal iForcePasswordChange As Integer)
            Me.CorpUserPasswordResetAsync(sCorpCode, sCorpUserName, sCorpPassword, sUsagePassword, CorpUserID, iDisableReset, iSecurityLockoutReset, sNewPassword, iForcePasswordChange, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking password reset for a CorpUser; the outcome arrives through
        ''' CorpUserPasswordResetCompleted.
        ''' </summary>
        Public Overloads Sub CorpUserPasswordResetAsync(ByVal sCorpCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sUsagePassword As String, ByVal CorpUserID As Integer, ByVal iDisableReset As Integer, ByVal iSecurityLockoutReset As Integer, ByVal sNewPassword As String, ByVal iForcePasswordChange As Integer, ByVal userState As Object)
            ' The callback is built once and then reused.
            If (Me.CorpUserPasswordResetOperationCompleted Is Nothing) Then
                Me.CorpUserPasswordResetOperationCompleted = AddressOf Me.OnCorpUserPasswordResetOperationCompleted
            End If
            ' The nine values must line up with CorpUserPasswordReset's parameter list, because
            ' InvokeAsync serializes them against that method's metadata.
            Me.InvokeAsync("CorpUserPasswordReset", New Object() {sCorpCode, sCorpUserName, sCorpPassword, sUsagePassword, CorpUserID, iDisableReset, iSecurityLockoutReset, sNewPassword, iForcePasswordChange}, Me.CorpUserPasswordResetOperationCompleted, userState)
        End Sub
        
        Private Sub OnCorpUserPasswordResetOperationCompleted(ByVal arg As Object)
            ' No event is raised when nothing is subscribed.
            If (Not (Me.CorpUserPasswordResetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The caller's userState comes back in the args, so concurrent resets can be
                ' matched to their requests.
                RaiseEvent CorpUserPasswordResetCompleted(Me, New CorpUserPasswordResetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same shape as CorpUserPasswordReset, with sLocationCode inserted at position 1 and
        ''' EmployeeID in place of CorpUserID, giving ten arguments.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/EmployeePasswordReset", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EmployeePasswordReset(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sUsagePassword As String, ByVal EmployeeID As Integer, ByVal iDisableReset As Integer, ByVal iSecurityLockoutReset As Integer, ByVal sNewPassword As String, ByVal iForcePasswordChange As Integer) As System.Data.DataSet
            ' Worked example: with EmployeeID at index 5, the integer flags sit at indexes 6, 7
            ' and 9 and sNewPassword at index 8. Each is one place later than in
            ' CorpUserPasswordReset because of sLocationCode.
            Dim results() As Object = Me.Invoke("EmployeePasswordReset", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, sUsagePassword, EmployeeID, iDisableReset, iSecurityLockoutReset, sNewPassword, iForcePasswordChange})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards the ten values with a userState of Nothing.
        ''' </summary>
        Public Overloads Sub EmployeePasswordResetAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sUsagePassword As String, ByVal EmployeeID As Integer, ByVal iDisableReset As Integer, ByVal iSecurityLockoutReset As Integer, ByVal sNewPassword As String, ByVal iForcePasswordChange As Integer)
            Me.EmployeePasswordResetAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, sUsagePassword, EmployeeID, iDisableReset, iSecurityLockoutReset, sNewPassword, iForcePasswordChange, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking EmployeePasswordReset, reported through EmployeePasswordResetCompleted.
        ''' </summary>
        Public Overloads Sub EmployeePasswordResetAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sUsagePassword As String, ByVal EmployeeID As Integer, ByVal iDisableReset As Integer, ByVal iSecurityLockoutReset As Integer, ByVal sNewPassword As String, ByVal iForcePasswordChange As Integer, ByVal userState As Object)
            ' The delegate is created on first use only.
            If (Me.EmployeePasswordResetOperationCompleted Is Nothing) Then
                Me.EmployeePasswordResetOperationCompleted = AddressOf Me.OnEmployeePasswordResetOperationCompleted
            End If
            ' The name string must stay equal to the synchronous method's name; otherwise the
            ' library cannot find the SOAP metadata for the call.
            Me.InvokeAsync("EmployeePasswordReset", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, sUsagePassword, EmployeeID, iDisableReset, iSecurityLockoutReset, sNewPassword, iForcePasswordChange}, Me.EmployeePasswordResetOperationCompleted, userState)
        End Sub
        
        Private Sub OnEmployeePasswordResetOperationCompleted(ByVal arg As Object)
            ' Drops the reply when there is no subscriber.
            If (Not (Me.EmployeePasswordResetCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled on the new args tell a failed or cancelled reset apart from
                ' a completed one.
                RaiseEvent EmployeePasswordResetCompleted(Me, New EmployeePasswordResetCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends one rate for a group of units. sUnitIDsCommaDelimited is passed as a single string
        ''' that the proxy neither splits nor validates, so a value such as 101,102,103 reaches the
        ''' server as one element. dcStdRate is sent as a decimal.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/UnitStandardRateUpdate", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UnitStandardRateUpdate(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sUsagePassword As String, ByVal sUnitIDsCommaDelimited As String, ByVal dcStdRate As Decimal) As System.Data.DataSet
            ' Seven values; index 5 is the unit list string and index 6 the rate.
            Dim results() As Object = Me.Invoke("UnitStandardRateUpdate", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, sUsagePassword, sUnitIDsCommaDelimited, dcStdRate})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with a userState of Nothing.
        ''' </summary>
        Public Overloads Sub UnitStandardRateUpdateAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sUsagePassword As String, ByVal sUnitIDsCommaDelimited As String, ByVal dcStdRate As Decimal)
            Me.UnitStandardRateUpdateAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, sUsagePassword, sUnitIDsCommaDelimited, dcStdRate, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking standard rate update, reported through UnitStandardRateUpdateCompleted.
        ''' </summary>
        Public Overloads Sub UnitStandardRateUpdateAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sUsagePassword As String, ByVal sUnitIDsCommaDelimited As String, ByVal dcStdRate As Decimal, ByVal userState As Object)
            ' The callback is cached after the first call.
            If (Me.UnitStandardRateUpdateOperationCompleted Is Nothing) Then
                Me.UnitStandardRateUpdateOperationCompleted = AddressOf Me.OnUnitStandardRateUpdateOperationCompleted
            End If
            ' Same seven-value order as the synchronous method.
            Me.InvokeAsync("UnitStandardRateUpdate", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, sUsagePassword, sUnitIDsCommaDelimited, dcStdRate}, Me.UnitStandardRateUpdateOperationCompleted, userState)
        End Sub
        
        Private Sub OnUnitStandardRateUpdateOperationCompleted(ByVal arg As Object)
            ' Skips the event when there is no handler.
            If (Not (Me.UnitStandardRateUpdateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The handler receives the library's error and cancellation state unchanged.
                RaiseEvent UnitStandardRateUpdateCompleted(Me, New UnitStandardRateUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same argument shape as UnitStandardRateUpdate, with its own operation name and the rate
        ''' named dcPushRate, which is also its element name in the request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/UnitPushRateUpdate", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UnitPushRateUpdate(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sUsagePassword As String, ByVal sUnitIDsCommaDelimited As String, ByVal dcPushRate As Decimal) As System.Data.DataSet
            ' Index 6 carries dcPushRate.
            Dim results() As Object = Me.Invoke("UnitPushRateUpdate", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, sUsagePassword, sUnitIDsCommaDelimited, dcPushRate})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with a userState of Nothing.
        ''' </summary>
        Public Overloads Sub UnitPushRateUpdateAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sUsagePassword As String, ByVal sUnitIDsCommaDelimited As String, ByVal dcPushRate As Decimal)
            Me.UnitPushRateUpdateAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, sUsagePassword, sUnitIDsCommaDelimited, dcPushRate, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking push rate update, reported through UnitPushRateUpdateCompleted.
        ''' </summary>
        Public Overloads Sub UnitPushRateUpdateAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sUsagePassword As String, ByVal sUnitIDsCommaDelimited As String, ByVal dcPushRate As Decimal, ByVal userState As Object)
            ' Builds the callback once per instance.
            If (Me.UnitPushRateUpdateOperationCompleted Is Nothing) Then
                Me.UnitPushRateUpdateOperationCompleted = AddressOf Me.OnUnitPushRateUpdateOperationCompleted
            End If
            ' InvokeAsync resolves UnitPushRateUpdate by name, so this string and the synchronous
            ' method name must match.
            Me.InvokeAsync("UnitPushRateUpdate", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, sUsagePassword, sUnitIDsCommaDelimited, dcPushRate}, Me.UnitPushRateUpdateOperationCompleted, userState)
        End Sub
        
        Private Sub OnUnitPushRateUpdateOperationCompleted(ByVal arg As Object)
            ' Nothing is raised without a subscriber.
            If (Not (Me.UnitPushRateUpdateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState pass straight through to the event args.
                RaiseEvent UnitPushRateUpdateCompleted(Me, New UnitPushRateUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' _v2 is a separate server operation with its own SOAP action, not an overload. It adds
        ''' iRatesTaxInclusive as an eighth argument, and UnitStandardRateUpdate with seven
        ''' arguments remains callable beside it.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/UnitStandardRateUpdate_v2", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UnitStandardRateUpdate_v2(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sUsagePassword As String, ByVal sUnitIDsCommaDelimited As String, ByVal dcStdRate As Decimal, ByVal iRatesTaxInclusive As Integer) As System.Data.DataSet
            ' Index 7 carries iRatesTaxInclusive. It is an Integer, so any value, not only 0 or 1,
            ' is sent as given.
            Dim results() As Object = Me.Invoke("UnitStandardRateUpdate_v2", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, sUsagePassword, sUnitIDsCommaDelimited, dcStdRate, iRatesTaxInclusive})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards the eight values with a userState of Nothing.
        ''' </summary>
        Public Overloads Sub UnitStandardRateUpdate_v2Async(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sUsagePassword As String, ByVal sUnitIDsCommaDelimited As String, ByVal dcStdRate As Decimal, ByVal iRatesTaxInclusive As Integer)
            Me.UnitStandardRateUpdate_v2Async(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, sUsagePassword, sUnitIDsCommaDelimited, dcStdRate, iRatesTaxInclusive, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking _v2 call, reported through UnitStandardRateUpdate_v2Completed.
        ''' </summary>
        Public Overloads Sub UnitStandardRateUpdate_v2Async(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sUsagePassword As String, ByVal sUnitIDsCommaDelimited As String, ByVal dcStdRate As Decimal, ByVal iRatesTaxInclusive As Integer, ByVal userState As Object)
            ' Own callback field, separate from UnitStandardRateUpdate's, so completions of the
            ' two operations raise different events.
            If (Me.UnitStandardRateUpdate_v2OperationCompleted Is Nothing) Then
                Me.UnitStandardRateUpdate_v2OperationCompleted = AddressOf Me.OnUnitStandardRateUpdate_v2OperationCompleted
            End If
            ' Eight values in the _v2 signature order.
            Me.InvokeAsync("UnitStandardRateUpdate_v2", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, sUsagePassword, sUnitIDsCommaDelimited, dcStdRate, iRatesTaxInclusive}, Me.UnitStandardRateUpdate_v2OperationCompleted, userState)
        End Sub
        
        Private Sub OnUnitStandardRateUpdate_v2OperationCompleted(ByVal arg As Object)
            ' Skipped without a subscriber.
            If (Not (Me.UnitStandardRateUpdate_v2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The args type is specific to _v2.
                RaiseEvent UnitStandardRateUpdate_v2Completed(Me, New UnitStandardRateUpdate_v2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' _v3 replaces the single rate with dcStdMonthlyRate and dcStdWeeklyRate, giving nine
        ''' arguments: the two decimals at indexes 6 and 7, then iRatesTaxInclusive at index 8.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/UnitStandardRateUpdate_v3", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UnitStandardRateUpdate_v3(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sUsagePassword As String, ByVal sUnitIDsCommaDelimited As String, ByVal dcStdMonthlyRate As Decimal, ByVal dcStdWeeklyRate As Decimal, ByVal iRatesTaxInclusive As Integer) As System.Data.DataSet
            ' Both rates are Decimal, so passing them in the wrong order compiles and sends a
            ' monthly figure under the weekly element name.
            Dim results() As Object = Me.Invoke("UnitStandardRateUpdate_v3", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, sUsagePassword, sUnitIDsCommaDelimited, dcStdMonthlyRate, dcStdWeeklyRate, iRatesTaxInclusive})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards the nine values with a userState of Nothing.
        ''' </summary>
        Public Overloads Sub UnitStandardRateUpdate_v3Async(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sUsagePassword As String, ByVal sUnitIDsCommaDelimited As String, ByVal dcStdMonthlyRate As Decimal, ByVal dcStdWeeklyRate As Decimal, ByVal iRatesTaxInclusive As Integer)
            Me.UnitStandardRateUpdate_v3Async(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, sUsagePassword, sUnitIDsCommaDelimited, dcStdMonthlyRate, dcStdWeeklyRate, iRatesTaxInclusive, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking _v3 call, reported through UnitStandardRateUpdate_v3Completed.
        ''' </summary>
        Public Overloads Sub UnitStandardRateUpdate_v3Async(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sUsagePassword As String, ByVal sUnitIDsCommaDelimited As String, ByVal dcStdMonthlyRate As Decimal, ByVal dcStdWeeklyRate As Decimal, ByVal iRatesTaxInclusive As Integer, ByVal userState As Object)
            ' Callback created on first use.
            If (Me.UnitStandardRateUpdate_v3OperationCompleted Is Nothing) Then
                Me.UnitStandardRateUpdate_v3OperationCompleted = AddressOf Me.OnUnitStandardRateUpdate_v3OperationCompleted
            End If
            ' Monthly before weekly, matching the synchronous signature.
            Me.InvokeAsync("UnitStandardRateUpdate_v3", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, sUsagePassword, sUnitIDsCommaDelimited, dcStdMonthlyRate, dcStdWeeklyRate, iRatesTaxInclusive}, Me.UnitStandardRateUpdate_v3OperationCompleted, userState)
        End Sub
        
        Private Sub OnUnitStandardRateUpdate_v3OperationCompleted(ByVal arg As Object)
            ' No subscriber means no event.
            If (Not (Me.UnitStandardRateUpdate_v3CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers must check Error before reading the result.
                RaiseEvent UnitStandardRateUpdate_v3Completed(Me, New UnitStandardRateUpdate_v3CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Push-rate counterpart of UnitStandardRateUpdate_v2, with the same eight-argument layout
        ''' and dcPushRate at index 6.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/UnitPushRateUpdate_v2", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UnitPushRateUpdate_v2(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sUsagePassword As String, ByVal sUnitIDsCommaDelimited As String, ByVal dcPushRate As Decimal, ByVal iRatesTaxInclusive As Integer) As System.Data.DataSet
            ' Index 7 is iRatesTaxInclusive, sent as given.
            Dim results() As Object = Me.Invoke("UnitPushRateUpdate_v2", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, sUsagePassword, sUnitIDsCommaDelimited, dcPushRate, iRatesTaxInclusive})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with a userState of Nothing.
        ''' </summary>
        Public Overloads Sub UnitPushRateUpdate_v2Async(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sUsagePassword As String, ByVal sUnitIDsCommaDelimited As String, ByVal dcPushRate As Decimal, ByVal iRatesTaxInclusive As Integer)
            Me.UnitPushRateUpdate_v2Async(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, sUsagePassword, sUnitIDsCommaDelimited, dcPushRate, iRatesTaxInclusive, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking push-rate _v2 call, reported through UnitPushRateUpdate_v2Completed.
        ''' </summary>
        Public Overloads Sub UnitPushRateUpdate_v2Async(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sUsagePassword As String, ByVal sUnitIDsCommaDelimited As String, ByVal dcPushRate As Decimal, ByVal iRatesTaxInclusive As Integer, ByVal userState As Object)
            ' Builds the cached callback once.
            If (Me.UnitPushRateUpdate_v2OperationCompleted Is Nothing) Then
                Me.UnitPushRateUpdate_v2OperationCompleted = AddressOf Me.OnUnitPushRateUpdate_v2OperationCompleted
            End If
            ' The order must match UnitPushRateUpdate_v2's parameters.
            Me.InvokeAsync("UnitPushRateUpdate_v2", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, sUsagePassword, sUnitIDsCommaDelimited, dcPushRate, iRatesTaxInclusive}, Me.UnitPushRateUpdate_v2OperationCompleted, userState)
        End Sub
        
        Private Sub OnUnitPushRateUpdate_v2OperationCompleted(ByVal arg As Object)
            ' Dropped when unsubscribed.
            If (Not (Me.UnitPushRateUpdate_v2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised with the library's result, error, cancellation flag and userState.
                RaiseEvent UnitPushRateUpdate_v2Completed(Me, New UnitPushRateUpdate_v2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Lookup by sAccountName and sAccountNum. Unlike the update operations above, it takes no
        ''' sUsagePassword, so only sCorpCode, sLocationCode, sCorpUserName and sCorpPassword come
        ''' before the two search strings.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/NationalMasterAccountsRetrieve", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function NationalMasterAccountsRetrieve(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sAccountName As String, ByVal sAccountNum As String) As System.Data.DataSet
            ' Six values; index 4 is sAccountName and index 5 is sAccountNum.
            Dim results() As Object = Me.Invoke("NationalMasterAccountsRetrieve", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, sAccountName, sAccountNum})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with a userState of Nothing.
        ''' </summary>
        Public Overloads Sub NationalMasterAccountsRetrieveAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sAccountName As String, ByVal sAccountNum As String)
            Me.NationalMasterAccountsRetrieveAsync(sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, sAccountName, sAccountNum, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking lookup, reported through NationalMasterAccountsRetrieveCompleted.
        ''' </summary>
        Public Overloads Sub NationalMasterAccountsRetrieveAsync(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String, ByVal sAccountName As String, ByVal sAccountNum As String, ByVal userState As Object)
            ' The delegate is created once and reused.
            If (Me.NationalMasterAccountsRetrieveOperationCompleted Is Nothing) Then
                Me.NationalMasterAccountsRetrieveOperationCompleted = AddressOf Me.OnNationalMasterAccountsRetrieveOperationCompleted
            End If
            ' The name must equal the synchronous lookup method's name for InvokeAsync to find its
            ' metadata.
            Me.InvokeAsync("NationalMasterAccountsRetrieve", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword, sAccountName, sAccountNum}, Me.NationalMasterAccountsRetrieveOperationCompleted, userState)
        End Sub
        
        Private Sub OnNationalMasterAccountsRetrieveOperationCompleted(ByVal arg As Object)
            ' No event without a handler.
            If (Not (Me.NationalMasterAccountsRetrieveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers read the lookup DataSet from these args after checking Error and
                ' Cancelled.
                RaiseEvent NationalMasterAccountsRetrieveCompleted(Me, New NationalMasterAccountsRetrieveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends only sCorpCode, sLocationCode, sCorpUserName and sCorpPassword, the shortest
        ''' argument list in this class, and returns whatever DataSet the server sends back.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CallCenterWs/CallCenterWs/CCProcessorSiteCurrentType", RequestNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", ResponseNamespace:="http://tempuri.org/CallCenterWs/CallCenterWs", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CCProcessorSiteCurrentType(ByVal sCorpCode As String, ByVal sLocationCode As String, ByVal sCorpUserName As String, ByVal sCorpPassword As String) As System.Data.DataSet
            ' Blocks the calling thread until the reply arrives or the proxy's Timeout elapses, in
            ' which case a WebException is thrown.
            Dim results() As Object = Me.Invoke("CCProcessorSiteCurrentType", New Object() {sCorpCode, sLocationCode, sCorpUserName, sCorpPassword})
            ' Same cast of element 0 to DataSet as the other synchronous calls; a reply without a
            ' result yields Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
    End Class
    
End Namespace
