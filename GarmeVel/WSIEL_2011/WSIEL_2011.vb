Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace WSIEL_2011
    
    ''' <summary>
    ''' This class is a SOAP proxy. Each service operation has a blocking method, two Async
    ''' overloads and a private completion callback that raises a Completed event. The blocking
    ''' methods pass on the base class's exceptions: SoapException for a server fault and
    ''' WebException for a transport failure.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="WSIEL_2011Soap", [Namespace]:="http://tempuri.org/WSIEL_2011/WSIEL_2011")>  _
    Public Class WSIEL_2011
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Each of these fields holds the cached completion delegate for one operation and stays
        ''' Nothing until that operation is first called asynchronously.
        ''' </summary>
        Private CheckInternetConnectionOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Assigned once, by the first AuthenticateEmployerAsync call, to
        ''' OnAuthenticateEmployerOperationCompleted. Later calls reuse that same delegate.
        ''' </summary>
        Private AuthenticateEmployerOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Bound by the first AuthenticateEmployerAgencyAsync call. Its callback wraps the
        ''' six-entry Results array that this operation returns.
        ''' </summary>
        Private AuthenticateEmployerAgencyOperationCompleted As System.Threading.SendOrPostCallback
        
        Private VerifyFilesCreatedOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Bound by the first MarkFilesCreatedAsync call. The Results array its callback passes on
        ''' holds only the four control-number strings, because the operation has no return value.
        ''' </summary>
        Private MarkFilesCreatedOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ElectronicFilingMasterOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ElectronicFilingDetailOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ElectronicFilingValidationOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Allow249PlusEFOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ElectronicFilingConfirmationOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetEditInfoFlagOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Bound by the first LockEditInfoFlagAsync call. Unlike the other callbacks, the one it
        ''' points to builds plain AsyncCompletedEventArgs rather than an operation-specific
        ''' argument class.
        ''' </summary>
        Private LockEditInfoFlagOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetControlNumbers_NEWOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetTotalEFFormsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private IsServiceAvailableOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Bound by the first SendElectronicFileAsync call. Its callback hands on a Results array
        ''' whose first entry is the confirmation array.
        ''' </summary>
        Private SendElectronicFileOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' False only while credentials were turned on automatically by the constructor for a local
        ''' address. Both the constructor's non-local branch and the UseDefaultCredentials setter
        ''' set it to True.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        ''' <summary>
        ''' The order of steps matters here: the base constructor runs first, then the address is
        ''' stored, then the local-address test reads Me.Url. Running the test before the assignment
        ''' would judge the base class's starting address instead of the configured one.
        ''' </summary>
        Public Sub New()
            ' After the base constructor, useDefaultCredentialsSetExplicitly still holds its
            ' Boolean default of False. The Url setter, called on the next line, sees that value.
            MyBase.New
            ' The endpoint address is read from application settings at construction and then goes
            ' through the Url setter, so the local-address credential rule applies to it.
            Me.Url = My.MySettings.Default.W2INF2011_WSIEL_2010_WSIEL_2010
            ' A local address turns on the current Windows credentials, and the flag is left False
            ' so that a later Url change can switch them off again. Any other address leaves the
            ' base default and is recorded as explicit, so the Url setter will never change
            ' credentials afterwards.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' This goes through the shadowing UseDefaultCredentials setter, which sets
                ' useDefaultCredentialsSetExplicitly to True as a side effect. The next line must
                ' run after it to put the flag back to False.
                Me.UseDefaultCredentials = true
                ' Example: the client is built with host localhost on port 8080, and later Url is
                ' set to a non-local host. The Url setter then finds the old address local, the
                ' flag False and the new address non-local, so it sets the base
                ' UseDefaultCredentials to False.
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' The Url setter only ever turns credentials off and never on. So once this branch
                ' runs, a later move to a localhost address leaves UseDefaultCredentials at
                ' whatever the base class or the caller set.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' This property also uses Shadows, not Overrides. Assigning Url through a base-class
        ''' reference skips the credential adjustment.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                ' This has no side effects. It returns whatever the base class holds, including an
                ' address assigned through a base-class reference.
                Return MyBase.Url
            End Get
            Set
                ' AndAlso short-circuits, so IsLocalFileSystemWebService(value) is evaluated only
                ' when the first two tests pass. In that case a malformed new address throws
                ' UriFormatException here, and MyBase.Url keeps the old address. Moving local to
                ' local, starting from a non-local address, or any change after the caller set
                ' UseDefaultCredentials leaves credentials alone.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' This writes the base property directly so that
                    ' useDefaultCredentialsSetExplicitly stays False. Going through
                    ' Me.UseDefaultCredentials would mark the value as caller-chosen and stop
                    ' later address changes from adjusting it.
                    MyBase.UseDefaultCredentials = false
                End If
                ' The address is stored last because the test above reads MyBase.Url as the old
                ' address. Storing the new value first would compare the new address with itself,
                ' and credentials would never be switched off.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' This property uses Shadows, not Overrides. Code that sets UseDefaultCredentials through
        ''' a SoapHttpClientProtocol or WebClientProtocol reference bypasses the flag, and the Url
        ''' setter can then undo that setting.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                ' The value may have come from the constructor, from this property's setter, from
                ' the Url setter's direct write, or from a base-class reference.
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                ' After construction, nothing sets the flag back to False. So even assigning False
                ' here permanently stops the Url setter from changing credentials for this
                ' instance.
                MyBase.UseDefaultCredentials = value
                ' From here on, the caller's choice wins. The Url setter no longer resets
                ' credentials, whatever addresses are assigned later.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        ''' <summary>
        ''' Each event is raised once per asynchronous call of its operation, with the userState
        ''' given when the call started.
        ''' </summary>
        Public Event CheckInternetConnectionCompleted As CheckInternetConnectionCompletedEventHandler
        
        ''' <summary>
        ''' Raised by OnAuthenticateEmployerOperationCompleted. The arguments are built from the
        ''' whole Results array, which carries the Boolean reply and the four returned values.
        ''' </summary>
        Public Event AuthenticateEmployerCompleted As AuthenticateEmployerCompletedEventHandler
        
        ''' <summary>
        ''' Raised by OnAuthenticateEmployerAgencyOperationCompleted with a six-entry Results array:
        ''' the Boolean reply, then five returned values.
        ''' </summary>
        Public Event AuthenticateEmployerAgencyCompleted As AuthenticateEmployerAgencyCompletedEventHandler
        
        Public Event VerifyFilesCreatedCompleted As VerifyFilesCreatedCompletedEventHandler
        
        ''' <summary>
        ''' Raised by OnMarkFilesCreatedOperationCompleted. Its Results array holds the four
        ''' control-number strings at indexes 0 to 3.
        ''' </summary>
        Public Event MarkFilesCreatedCompleted As MarkFilesCreatedCompletedEventHandler
        
        Public Event ElectronicFilingMasterCompleted As ElectronicFilingMasterCompletedEventHandler
        
        Public Event ElectronicFilingDetailCompleted As ElectronicFilingDetailCompletedEventHandler
        
        Public Event ElectronicFilingValidationCompleted As ElectronicFilingValidationCompletedEventHandler
        
        Public Event Allow249PlusEFCompleted As Allow249PlusEFCompletedEventHandler
        
        Public Event ElectronicFilingConfirmationCompleted As ElectronicFilingConfirmationCompletedEventHandler
        
        Public Event GetEditInfoFlagCompleted As GetEditInfoFlagCompletedEventHandler
        
        ''' <summary>
        ''' Subscribers get no result value from this event. Only Error, Cancelled and UserState
        ''' tell them how the LockEditInfoFlag call ended.
        ''' </summary>
        Public Event LockEditInfoFlagCompleted As LockEditInfoFlagCompletedEventHandler
        
        ''' <summary>
        ''' Raised by OnGetControlNumbers_NEWOperationCompleted. Its Results array has the same
        ''' four-string layout as MarkFilesCreated's.
        ''' </summary>
        Public Event GetControlNumbers_NEWCompleted As GetControlNumbers_NEWCompletedEventHandler
        
        Public Event GetTotalEFFormsCompleted As GetTotalEFFormsCompletedEventHandler
        
        ''' <summary>
        ''' Raised by OnIsServiceAvailableOperationCompleted with the availability flag at index 0
        ''' and the two message strings at 1 and 2.
        ''' </summary>
        Public Event IsServiceAvailableCompleted As IsServiceAvailableCompletedEventHandler
        
        ''' <summary>
        ''' Raised by OnSendElectronicFileOperationCompleted. The confirmation array is the first
        ''' entry of its Results.
        ''' </summary>
        Public Event SendElectronicFileCompleted As SendElectronicFileCompletedEventHandler
        
        ''' <summary>
        ''' With wrapped literal style, the method name and each parameter name become element names
        ''' in the request. Renaming a parameter, or the string passed to Invoke, changes the
        ''' message the service receives. Invoke finds the method carrying this attribute by the
        ''' name given.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WSIEL_2011/WSIEL_2011/CheckInternetConnection", RequestNamespace:="http://tempuri.org/WSIEL_2011/WSIEL_2011", ResponseNamespace:="http://tempuri.org/WSIEL_2011/WSIEL_2011", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CheckInternetConnection() As String
            ' CheckInternetConnection sends an empty argument array. Its only result, results(0),
            ' is cast to String.
            Dim results() As Object = Me.Invoke("CheckInternetConnection", New Object(-1) {})
            ' If the reply slot holds Nothing, CType to String yields Nothing, not an empty
            ' string, so callers comparing the text should handle Nothing.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' This overload starts the call with Nothing as userState. As a result,
        ''' CancelAsync(Nothing) is the only way to cancel a call started here.
        ''' </summary>
        Public Overloads Sub CheckInternetConnectionAsync()
            Me.CheckInternetConnectionAsync(Nothing)
        End Sub
        
        ''' <summary>
        ''' This returns once the request is queued. Errors from the network exchange itself are not
        ''' thrown here; they arrive later in the Error property of the Completed event's arguments.
        ''' </summary>
        Public Overloads Sub CheckInternetConnectionAsync(ByVal userState As Object)
            ' The completion delegate is created once, on the first asynchronous call, and reused
            ' for every later call of this operation.
            If (Me.CheckInternetConnectionOperationCompleted Is Nothing) Then
                ' The delegate is bound to this instance, so a completion always runs the callback
                ' of the client object that started the call.
                Me.CheckInternetConnectionOperationCompleted = AddressOf Me.OnCheckInternetConnectionOperationCompleted
            End If
            ' The base class tracks each pending call by userState, and CancelAsync finds the call
            ' by the same object. Starting a second call with a userState that is already pending,
            ' including two calls with Nothing, is rejected, so concurrent calls need distinct
            ' state objects. The callback is posted through the SynchronizationContext captured
            ' here, which in Windows Forms means the thread that started the call.
            Me.InvokeAsync("CheckInternetConnection", New Object(-1) {}, Me.CheckInternetConnectionOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This runs once per finished call, whether it succeeded, failed or was cancelled. It runs
        ''' on the context captured when the call started, and arg is the object the base class
        ''' built for that call.
        ''' </summary>
        Private Sub OnCheckInternetConnectionOperationCompleted(ByVal arg As Object)
            ' When no handler is attached the completion is dropped, including any Error, so a
            ' failed asynchronous call with no subscriber goes unnoticed. Checking the event's
            ' hidden backing field also avoids building argument objects nobody reads.
            If (Not (Me.CheckInternetConnectionCompletedEvent) Is Nothing) Then
                ' InvokeAsync hands its completion delegate an InvokeCompletedEventArgs, which is
                ' why a direct cast is used here rather than a type test.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed through unchanged. When Error
                ' is set or the call was cancelled, the typed result properties of the argument
                ' class are not meant to be read.
                RaiseEvent CheckInternetConnectionCompleted(Me, New CheckInternetConnectionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Each request carries the first string of this attribute as its SOAPAction header,
        ''' alongside the AuthenticateEmployer wrapper element in the body.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WSIEL_2011/WSIEL_2011/AuthenticateEmployer", RequestNamespace:="http://tempuri.org/WSIEL_2011/WSIEL_2011", ResponseNamespace:="http://tempuri.org/WSIEL_2011/WSIEL_2011", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AuthenticateEmployer(ByVal WSKey As String, ByVal SSN As String, ByVal PIN As String, ByRef CompanyName As String, ByRef FormType As Integer, ByRef UnlockedFlagW2 As Boolean, ByRef UnlockedFlag480 As Boolean) As Boolean
            ' ByRef values are sent in the request as well as read back, so they must hold valid
            ' values going in. In the reply, results(0) is the Boolean return value and results(1)
            ' through results(4) are the ByRef values in declaration order.
            Dim results() As Object = Me.Invoke("AuthenticateEmployer", New Object() {WSKey, SSN, PIN, CompanyName, FormType, UnlockedFlagW2, UnlockedFlag480})
            ' Under Option Strict Off these casts convert at run time. If a slot holds Nothing,
            ' CType gives Nothing for CompanyName, 0 for FormType and False for the flags, with no
            ' exception.
            CompanyName = CType(results(1),String)
            ' FormType is sent and then replaced from the reply, so after the call it holds the
            ' server's value, which may differ from the value passed in.
            FormType = CType(results(2),Integer)
            ' Each ByRef variable is written as soon as its cast succeeds. If a later cast throws,
            ' the earlier caller variables have already been overwritten.
            UnlockedFlagW2 = CType(results(3),Boolean)
            UnlockedFlag480 = CType(results(4),Boolean)
            ' The return value is read last. Any call that reaches this line has updated all four
            ' ByRef arguments.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' The Async overloads take ByVal copies of the ByRef values, so the caller's variables are
        ''' never updated. Read the returned values from the Completed event's arguments instead.
        ''' </summary>
        Public Overloads Sub AuthenticateEmployerAsync(ByVal WSKey As String, ByVal SSN As String, ByVal PIN As String, ByVal CompanyName As String, ByVal FormType As Integer, ByVal UnlockedFlagW2 As Boolean, ByVal UnlockedFlag480 As Boolean)
            ' CompanyName, FormType and both flags are still sent in the request even though they
            ' are passed by value. The request body matches the blocking call's.
            Me.AuthenticateEmployerAsync(WSKey, SSN, PIN, CompanyName, FormType, UnlockedFlagW2, UnlockedFlag480, Nothing)
        End Sub
        
        ''' <summary>
        ''' This overload does the work. The argument array has the same seven entries in the same
        ''' order as the blocking call, and userState is not part of the request.
        ''' </summary>
        Public Overloads Sub AuthenticateEmployerAsync(ByVal WSKey As String, ByVal SSN As String, ByVal PIN As String, ByVal CompanyName As String, ByVal FormType As Integer, ByVal UnlockedFlagW2 As Boolean, ByVal UnlockedFlag480 As Boolean, ByVal userState As Object)
            If (Me.AuthenticateEmployerOperationCompleted Is Nothing) Then
                Me.AuthenticateEmployerOperationCompleted = AddressOf Me.OnAuthenticateEmployerOperationCompleted
            End If
            ' Results reach the caller only through AuthenticateEmployerCompleted. The array
            ' handed on keeps the blocking layout: index 0 is the Boolean, and indexes 1 to 4 are
            ' CompanyName, FormType, UnlockedFlagW2 and UnlockedFlag480.
            Me.InvokeAsync("AuthenticateEmployer", New Object() {WSKey, SSN, PIN, CompanyName, FormType, UnlockedFlagW2, UnlockedFlag480}, Me.AuthenticateEmployerOperationCompleted, userState)
        End Sub
        
        Private Sub OnAuthenticateEmployerOperationCompleted(ByVal arg As Object)
            ' The check reads the event's backing field at the moment of completion. A handler
            ' detached after the call started and before it finished therefore gets nothing.
            If (Not (Me.AuthenticateEmployerCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error, Cancelled and UserState pass through unchanged, so a handler can match
                ' the reply to its request through UserState.
                RaiseEvent AuthenticateEmployerCompleted(Me, New AuthenticateEmployerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This operation differs from AuthenticateEmployer by one extra ByRef value, CompleteName,
        ''' which is sent last and returned last.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WSIEL_2011/WSIEL_2011/AuthenticateEmployerAgency", RequestNamespace:="http://tempuri.org/WSIEL_2011/WSIEL_2011", ResponseNamespace:="http://tempuri.org/WSIEL_2011/WSIEL_2011", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AuthenticateEmployerAgency(ByVal WSKey As String, ByVal SSN As String, ByVal PIN As String, ByRef CompanyName As String, ByRef FormType As Integer, ByRef UnlockedFlagW2 As Boolean, ByRef UnlockedFlag480 As Boolean, ByRef CompleteName As String) As Boolean
            ' Eight values go out. The reply array has six entries: the Boolean at 0, then
            ' CompanyName, FormType, UnlockedFlagW2, UnlockedFlag480 and CompleteName at 1 to 5.
            Dim results() As Object = Me.Invoke("AuthenticateEmployerAgency", New Object() {WSKey, SSN, PIN, CompanyName, FormType, UnlockedFlagW2, UnlockedFlag480, CompleteName})
            CompanyName = CType(results(1),String)
            FormType = CType(results(2),Integer)
            UnlockedFlagW2 = CType(results(3),Boolean)
            UnlockedFlag480 = CType(results(4),Boolean)
            ' CompleteName comes from results(5), one index past AuthenticateEmployer's layout.
            ' Inserting a ByRef parameter before it would shift this index and the ones above.
            CompleteName = CType(results(5),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' CompleteName is passed by value here too, so the caller's variable is not updated. Its
        ''' returned value is only in the event's Results at index 5.
        ''' </summary>
        Public Overloads Sub AuthenticateEmployerAgencyAsync(ByVal WSKey As String, ByVal SSN As String, ByVal PIN As String, ByVal CompanyName As String, ByVal FormType As Integer, ByVal UnlockedFlagW2 As Boolean, ByVal UnlockedFlag480 As Boolean, ByVal CompleteName As String)
            Me.AuthenticateEmployerAgencyAsync(WSKey, SSN, PIN, CompanyName, FormType, UnlockedFlagW2, UnlockedFlag480, CompleteName, Nothing)
        End Sub
        
        Public Overloads Sub AuthenticateEmployerAgencyAsync(ByVal WSKey As String, ByVal SSN As String, ByVal PIN As String, ByVal CompanyName As String, ByVal FormType As Integer, ByVal UnlockedFlagW2 As Boolean, ByVal UnlockedFlag480 As Boolean, ByVal CompleteName As String, ByVal userState As Object)
            If (Me.AuthenticateEmployerAgencyOperationCompleted Is Nothing) Then
                Me.AuthenticateEmployerAgencyOperationCompleted = AddressOf Me.OnAuthenticateEmployerAgencyOperationCompleted
            End If
            ' The base class keeps one pending-call table per client instance, not per operation.
            ' A userState object still in use by any other operation's pending call is rejected
            ' here as well.
            Me.InvokeAsync("AuthenticateEmployerAgency", New Object() {WSKey, SSN, PIN, CompanyName, FormType, UnlockedFlagW2, UnlockedFlag480, CompleteName}, Me.AuthenticateEmployerAgencyOperationCompleted, userState)
        End Sub
        
        Private Sub OnAuthenticateEmployerAgencyOperationCompleted(ByVal arg As Object)
            If (Not (Me.AuthenticateEmployerAgencyCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The arguments object wraps the same six-entry array that the blocking method
                ' reads.
                RaiseEvent AuthenticateEmployerAgencyCompleted(Me, New AuthenticateEmployerAgencyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This operation has four inputs, one Boolean reply and no ByRef values, so the Async
        ''' overloads lose nothing compared with the blocking call.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WSIEL_2011/WSIEL_2011/VerifyFilesCreated", RequestNamespace:="http://tempuri.org/WSIEL_2011/WSIEL_2011", ResponseNamespace:="http://tempuri.org/WSIEL_2011/WSIEL_2011", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function VerifyFilesCreated(ByVal WSKey As String, ByVal SSN As String, ByVal PIN As String, ByVal FormType As Integer) As Boolean
            ' The four arguments are sent in declaration order, and the single Boolean reply is
            ' results(0).
            Dim results() As Object = Me.Invoke("VerifyFilesCreated", New Object() {WSKey, SSN, PIN, FormType})
            ' With Option Strict Off this cast is resolved at run time. A reply of another type is
            ' converted where possible rather than caught by the compiler.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub VerifyFilesCreatedAsync(ByVal WSKey As String, ByVal SSN As String, ByVal PIN As String, ByVal FormType As Integer)
            Me.VerifyFilesCreatedAsync(WSKey, SSN, PIN, FormType, Nothing)
        End Sub
        
        ''' <summary>
        ''' FormType is sent as an Integer here, matching the blocking VerifyFilesCreated.
        ''' </summary>
        Public Overloads Sub VerifyFilesCreatedAsync(ByVal WSKey As String, ByVal SSN As String, ByVal PIN As String, ByVal FormType As Integer, ByVal userState As Object)
            If (Me.VerifyFilesCreatedOperationCompleted Is Nothing) Then
                Me.VerifyFilesCreatedOperationCompleted = AddressOf Me.OnVerifyFilesCreatedOperationCompleted
            End If
            ' The completion runs OnVerifyFilesCreatedOperationCompleted through the cached field.
            ' The Boolean reply is index 0 of the event's Results.
            Me.InvokeAsync("VerifyFilesCreated", New Object() {WSKey, SSN, PIN, FormType}, Me.VerifyFilesCreatedOperationCompleted, userState)
        End Sub
        
        Private Sub OnVerifyFilesCreatedOperationCompleted(ByVal arg As Object)
            If (Not (Me.VerifyFilesCreatedCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent VerifyFilesCreatedCompleted(Me, New VerifyFilesCreatedCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Ten request elements go out: six inputs followed by the four control-number strings.
        ''' Those four are sent with their current values and then replaced from the reply.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WSIEL_2011/WSIEL_2011/MarkFilesCreated", RequestNamespace:="http://tempuri.org/WSIEL_2011/WSIEL_2011", ResponseNamespace:="http://tempuri.org/WSIEL_2011/WSIEL_2011", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub MarkFilesCreated(ByVal WSKey As String, ByVal SSN As String, ByVal PIN As String, ByVal FormType As Integer, ByVal ContactPerson As String, ByVal ContactPhone As String, ByRef CN480From As String, ByRef CN480To As String, ByRef CNW2From As String, ByRef CNW2To As String)
            ' This is a Sub with no return value, so the output values start at results(0). The
            ' four control-number strings come back in parameter order: 480 from/to, then W2
            ' from/to. Reordering the ByRef parameters would shift these indices.
            Dim results() As Object = Me.Invoke("MarkFilesCreated", New Object() {WSKey, SSN, PIN, FormType, ContactPerson, ContactPhone, CN480From, CN480To, CNW2From, CNW2To})
            ' A Nothing slot leaves the caller's variable as Nothing rather than an empty string,
            ' so range checks on these strings should allow for Nothing.
            CN480From = CType(results(0),String)
            CN480To = CType(results(1),String)
            CNW2From = CType(results(2),String)
            ' All four range ends are written before the method returns. None is written if Invoke
            ' throws, because the assignments only start after it returns.
            CNW2To = CType(results(3),String)
        End Sub
        
        ''' <summary>
        ''' The four control-number arguments are sent by value. The returned ones appear only in
        ''' MarkFilesCreatedCompleted's Results, at indexes 0 to 3 as in the blocking call.
        ''' </summary>
        Public Overloads Sub MarkFilesCreatedAsync(ByVal WSKey As String, ByVal SSN As String, ByVal PIN As String, ByVal FormType As Integer, ByVal ContactPerson As String, ByVal ContactPhone As String, ByVal CN480From As String, ByVal CN480To As String, ByVal CNW2From As String, ByVal CNW2To As String)
            Me.MarkFilesCreatedAsync(WSKey, SSN, PIN, FormType, ContactPerson, ContactPhone, CN480From, CN480To, CNW2From, CNW2To, Nothing)
        End Sub
        
        Public Overloads Sub MarkFilesCreatedAsync(ByVal WSKey As String, ByVal SSN As String, ByVal PIN As String, ByVal FormType As Integer, ByVal ContactPerson As String, ByVal ContactPhone As String, ByVal CN480From As String, ByVal CN480To As String, ByVal CNW2From As String, ByVal CNW2To As String, ByVal userState As Object)
            If (Me.MarkFilesCreatedOperationCompleted Is Nothing) Then
                Me.MarkFilesCreatedOperationCompleted = AddressOf Me.OnMarkFilesCreatedOperationCompleted
            End If
            ' The trailing userState goes only to InvokeAsync. The request carries exactly the ten
            ' values the blocking call sends.
            Me.InvokeAsync("MarkFilesCreated", New Object() {WSKey, SSN, PIN, FormType, ContactPerson, ContactPhone, CN480From, CN480To, CNW2From, CNW2To}, Me.MarkFilesCreatedOperationCompleted, userState)
        End Sub
        
        Private Sub OnMarkFilesCreatedOperationCompleted(ByVal arg As Object)
            If (Not (Me.MarkFilesCreatedCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent MarkFilesCreatedCompleted(Me, New MarkFilesCreatedCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' strXML is declared as a String, so the serializer writes it as text content and escapes
        ''' markup characters rather than embedding it as child XML elements.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WSIEL_2011/WSIEL_2011/ElectronicFilingMaster", RequestNamespace:="http://tempuri.org/WSIEL_2011/WSIEL_2011", ResponseNamespace:="http://tempuri.org/WSIEL_2011/WSIEL_2011", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ElectronicFilingMaster(ByVal WSKey As String, ByVal SSN As String, ByVal PIN As String, ByVal strXML As String) As Integer
            ' ElectronicFilingMaster returns an Integer in results(0). The XML text is sent as a
            ' single string argument.
            Dim results() As Object = Me.Invoke("ElectronicFilingMaster", New Object() {WSKey, SSN, PIN, strXML})
            ' Under Option Strict Off, a Nothing reply slot converts to 0. The caller cannot tell
            ' that apart from a real zero reply.
            Return CType(results(0),Integer)
        End Function
        
        Public Overloads Sub ElectronicFilingMasterAsync(ByVal WSKey As String, ByVal SSN As String, ByVal PIN As String, ByVal strXML As String)
            Me.ElectronicFilingMasterAsync(WSKey, SSN, PIN, strXML, Nothing)
        End Sub
        
        Public Overloads Sub ElectronicFilingMasterAsync(ByVal WSKey As String, ByVal SSN As String, ByVal PIN As String, ByVal strXML As String, ByVal userState As Object)
            If (Me.ElectronicFilingMasterOperationCompleted Is Nothing) Then
                Me.ElectronicFilingMasterOperationCompleted = AddressOf Me.OnElectronicFilingMasterOperationCompleted
            End If
            ' The Integer reply reaches subscribers as index 0 of
            ' ElectronicFilingMasterCompleted's Results.
            Me.InvokeAsync("ElectronicFilingMaster", New Object() {WSKey, SSN, PIN, strXML}, Me.ElectronicFilingMasterOperationCompleted, userState)
        End Sub
        
        Private Sub OnElectronicFilingMasterOperationCompleted(ByVal arg As Object)
            If (Not (Me.ElectronicFilingMasterCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ElectronicFilingMasterCompleted(Me, New ElectronicFilingMasterCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This takes the same four arguments as ElectronicFilingMaster but replies with a Boolean
        ''' instead of an Integer. The two differ only in action name and result type.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WSIEL_2011/WSIEL_2011/ElectronicFilingDetail", RequestNamespace:="http://tempuri.org/WSIEL_2011/WSIEL_2011", ResponseNamespace:="http://tempuri.org/WSIEL_2011/WSIEL_2011", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ElectronicFilingDetail(ByVal WSKey As String, ByVal SSN As String, ByVal PIN As String, ByVal strXML As String) As Boolean
            Dim results() As Object = Me.Invoke("ElectronicFilingDetail", New Object() {WSKey, SSN, PIN, strXML})
            ' A Nothing reply slot converts to False under Option Strict Off.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub ElectronicFilingDetailAsync(ByVal WSKey As String, ByVal SSN As String, ByVal PIN As String, ByVal strXML As String)
            Me.ElectronicFilingDetailAsync(WSKey, SSN, PIN, strXML, Nothing)
        End Sub
        
        Public Overloads Sub ElectronicFilingDetailAsync(ByVal WSKey As String, ByVal SSN As String, ByVal PIN As String, ByVal strXML As String, ByVal userState As Object)
            If (Me.ElectronicFilingDetailOperationCompleted Is Nothing) Then
                Me.ElectronicFilingDetailOperationCompleted = AddressOf Me.OnElectronicFilingDetailOperationCompleted
            End If
            Me.InvokeAsync("ElectronicFilingDetail", New Object() {WSKey, SSN, PIN, strXML}, Me.ElectronicFilingDetailOperationCompleted, userState)
        End Sub
        
        Private Sub OnElectronicFilingDetailOperationCompleted(ByVal arg As Object)
            If (Not (Me.ElectronicFilingDetailCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ElectronicFilingDetailCompleted(Me, New ElectronicFilingDetailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Here ConfirmationNumber is an Integer and FormType is a String, whereas
        ''' VerifyFilesCreated, MarkFilesCreated and GetControlNumbers_NEW declare FormType as an
        ''' Integer. Callers must pass the type each operation declares.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WSIEL_2011/WSIEL_2011/ElectronicFilingValidation", RequestNamespace:="http://tempuri.org/WSIEL_2011/WSIEL_2011", ResponseNamespace:="http://tempuri.org/WSIEL_2011/WSIEL_2011", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ElectronicFilingValidation(ByVal WSKey As String, ByVal SSN As String, ByVal PIN As String, ByVal ConfirmationNumber As Integer, ByVal FormType As String, ByVal TotalRecords As Integer) As Short
            ' The reply is cast to Short. Under Option Strict Off, CType converts here rather than
            ' failing at compile time if the reply type ever differs.
            Dim results() As Object = Me.Invoke("ElectronicFilingValidation", New Object() {WSKey, SSN, PIN, ConfirmationNumber, FormType, TotalRecords})
            ' If the value in results(0) is a wider integer outside -32768 to 32767, this
            ' conversion throws OverflowException instead of truncating.
            Return CType(results(0),Short)
        End Function
        
        Public Overloads Sub ElectronicFilingValidationAsync(ByVal WSKey As String, ByVal SSN As String, ByVal PIN As String, ByVal ConfirmationNumber As Integer, ByVal FormType As String, ByVal TotalRecords As Integer)
            Me.ElectronicFilingValidationAsync(WSKey, SSN, PIN, ConfirmationNumber, FormType, TotalRecords, Nothing)
        End Sub
        
        Public Overloads Sub ElectronicFilingValidationAsync(ByVal WSKey As String, ByVal SSN As String, ByVal PIN As String, ByVal ConfirmationNumber As Integer, ByVal FormType As String, ByVal TotalRecords As Integer, ByVal userState As Object)
            If (Me.ElectronicFilingValidationOperationCompleted Is Nothing) Then
                Me.ElectronicFilingValidationOperationCompleted = AddressOf Me.OnElectronicFilingValidationOperationCompleted
            End If
            ' Six values are sent in declaration order. The Short reply is index 0 of the event's
            ' Results.
            Me.InvokeAsync("ElectronicFilingValidation", New Object() {WSKey, SSN, PIN, ConfirmationNumber, FormType, TotalRecords}, Me.ElectronicFilingValidationOperationCompleted, userState)
        End Sub
        
        Private Sub OnElectronicFilingValidationOperationCompleted(ByVal arg As Object)
            If (Not (Me.ElectronicFilingValidationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ElectronicFilingValidationCompleted(Me, New ElectronicFilingValidationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This operation sends only WSKey, SSN and PIN and replies with one Boolean.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WSIEL_2011/WSIEL_2011/Allow249PlusEF", RequestNamespace:="http://tempuri.org/WSIEL_2011/WSIEL_2011", ResponseNamespace:="http://tempuri.org/WSIEL_2011/WSIEL_2011", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Allow249PlusEF(ByVal WSKey As String, ByVal SSN As String, ByVal PIN As String) As Boolean
            ' With three inputs and no ByRef values, the results array here has a single entry.
            Dim results() As Object = Me.Invoke("Allow249PlusEF", New Object() {WSKey, SSN, PIN})
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub Allow249PlusEFAsync(ByVal WSKey As String, ByVal SSN As String, ByVal PIN As String)
            Me.Allow249PlusEFAsync(WSKey, SSN, PIN, Nothing)
        End Sub
        
        Public Overloads Sub Allow249PlusEFAsync(ByVal WSKey As String, ByVal SSN As String, ByVal PIN As String, ByVal userState As Object)
            If (Me.Allow249PlusEFOperationCompleted Is Nothing) Then
                Me.Allow249PlusEFOperationCompleted = AddressOf Me.OnAllow249PlusEFOperationCompleted
            End If
            Me.InvokeAsync("Allow249PlusEF", New Object() {WSKey, SSN, PIN}, Me.Allow249PlusEFOperationCompleted, userState)
        End Sub
        
        Private Sub OnAllow249PlusEFOperationCompleted(ByVal arg As Object)
            If (Not (Me.Allow249PlusEFCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Allow249PlusEFCompleted(Me, New Allow249PlusEFCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' EFStatus is declared Short, so a caller holding a wider integer must narrow it before
        ''' the call. Under Option Strict Off an implicit narrowing at the call site can throw
        ''' OverflowException.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WSIEL_2011/WSIEL_2011/ElectronicFilingConfirmation", RequestNamespace:="http://tempuri.org/WSIEL_2011/WSIEL_2011", ResponseNamespace:="http://tempuri.org/WSIEL_2011/WSIEL_2011", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ElectronicFilingConfirmation(ByVal WSKey As String, ByVal SSN As String, ByVal PIN As String, ByVal ConfirmationNumber As Integer, ByVal EFStatus As Short) As Date
            ' Five values go out: the three shared leading values, then ConfirmationNumber and
            ' EFStatus.
            Dim results() As Object = Me.Invoke("ElectronicFilingConfirmation", New Object() {WSKey, SSN, PIN, ConfirmationNumber, EFStatus})
            ' The reply is a Date. CType converts the deserialized value in results(0).
            Return CType(results(0),Date)
        End Function
        
        Public Overloads Sub ElectronicFilingConfirmationAsync(ByVal WSKey As String, ByVal SSN As String, ByVal PIN As String, ByVal ConfirmationNumber As Integer, ByVal EFStatus As Short)
            Me.ElectronicFilingConfirmationAsync(WSKey, SSN, PIN, ConfirmationNumber, EFStatus, Nothing)
        End Sub
        
        Public Overloads Sub ElectronicFilingConfirmationAsync(ByVal WSKey As String, ByVal SSN As String, ByVal PIN As String, ByVal ConfirmationNumber As Integer, ByVal EFStatus As Short, ByVal userState As Object)
            If (Me.ElectronicFilingConfirmationOperationCompleted Is Nothing) Then
                Me.ElectronicFilingConfirmationOperationCompleted = AddressOf Me.OnElectronicFilingConfirmationOperationCompleted
            End If
            ' The Date reply reaches subscribers as index 0 of
            ' ElectronicFilingConfirmationCompleted's Results.
            Me.InvokeAsync("ElectronicFilingConfirmation", New Object() {WSKey, SSN, PIN, ConfirmationNumber, EFStatus}, Me.ElectronicFilingConfirmationOperationCompleted, userState)
        End Sub
        
        Private Sub OnElectronicFilingConfirmationOperationCompleted(ByVal arg As Object)
            If (Not (Me.ElectronicFilingConfirmationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ElectronicFilingConfirmationCompleted(Me, New ElectronicFilingConfirmationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This sends the same three inputs as LockEditInfoFlag. It differs in returning a Boolean,
        ''' while LockEditInfoFlag returns nothing.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WSIEL_2011/WSIEL_2011/GetEditInfoFlag", RequestNamespace:="http://tempuri.org/WSIEL_2011/WSIEL_2011", ResponseNamespace:="http://tempuri.org/WSIEL_2011/WSIEL_2011", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetEditInfoFlag(ByVal WSKey As String, ByVal SSN As String, ByVal PIN As String) As Boolean
            Dim results() As Object = Me.Invoke("GetEditInfoFlag", New Object() {WSKey, SSN, PIN})
            ' A Nothing reply slot converts to False.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub GetEditInfoFlagAsync(ByVal WSKey As String, ByVal SSN As String, ByVal PIN As String)
            Me.GetEditInfoFlagAsync(WSKey, SSN, PIN, Nothing)
        End Sub
        
        Public Overloads Sub GetEditInfoFlagAsync(ByVal WSKey As String, ByVal SSN As String, ByVal PIN As String, ByVal userState As Object)
            If (Me.GetEditInfoFlagOperationCompleted Is Nothing) Then
                Me.GetEditInfoFlagOperationCompleted = AddressOf Me.OnGetEditInfoFlagOperationCompleted
            End If
            Me.InvokeAsync("GetEditInfoFlag", New Object() {WSKey, SSN, PIN}, Me.GetEditInfoFlagOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetEditInfoFlagOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetEditInfoFlagCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetEditInfoFlagCompleted(Me, New GetEditInfoFlagCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This is the only operation declared as a Sub that also has no ByRef values. Its reply
        ''' carries no data.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WSIEL_2011/WSIEL_2011/LockEditInfoFlag", RequestNamespace:="http://tempuri.org/WSIEL_2011/WSIEL_2011", ResponseNamespace:="http://tempuri.org/WSIEL_2011/WSIEL_2011", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub LockEditInfoFlag(ByVal WSKey As String, ByVal SSN As String, ByVal PIN As String)
            ' The reply carries no values, so the result array is discarded. A fault still raises
            ' an exception here.
            Me.Invoke("LockEditInfoFlag", New Object() {WSKey, SSN, PIN})
        End Sub
        
        Public Overloads Sub LockEditInfoFlagAsync(ByVal WSKey As String, ByVal SSN As String, ByVal PIN As String)
            Me.LockEditInfoFlagAsync(WSKey, SSN, PIN, Nothing)
        End Sub
        
        Public Overloads Sub LockEditInfoFlagAsync(ByVal WSKey As String, ByVal SSN As String, ByVal PIN As String, ByVal userState As Object)
            If (Me.LockEditInfoFlagOperationCompleted Is Nothing) Then
                Me.LockEditInfoFlagOperationCompleted = AddressOf Me.OnLockEditInfoFlagOperationCompleted
            End If
            ' With no result to check, success shows only as LockEditInfoFlagCompleted arriving
            ' with Error set to Nothing and Cancelled set to False.
            Me.InvokeAsync("LockEditInfoFlag", New Object() {WSKey, SSN, PIN}, Me.LockEditInfoFlagOperationCompleted, userState)
        End Sub
        
        Private Sub OnLockEditInfoFlagOperationCompleted(ByVal arg As Object)
            If (Not (Me.LockEditInfoFlagCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' LockEditInfoFlag returns nothing, so its event gets plain
                ' AsyncCompletedEventArgs with no Results array.
                RaiseEvent LockEditInfoFlagCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This has the same four ByRef control-number values as MarkFilesCreated but no
        ''' ContactPerson or ContactPhone inputs. FormType is an Integer.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WSIEL_2011/WSIEL_2011/GetControlNumbers_NEW", RequestNamespace:="http://tempuri.org/WSIEL_2011/WSIEL_2011", ResponseNamespace:="http://tempuri.org/WSIEL_2011/WSIEL_2011", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub GetControlNumbers_NEW(ByVal WSKey As String, ByVal SSN As String, ByVal PIN As String, ByVal FormType As Integer, ByRef CN480From As String, ByRef CN480To As String, ByRef CNW2From As String, ByRef CNW2To As String)
            ' Indexing matches MarkFilesCreated: there is no return value, so results(0) through
            ' results(3) are the four ByRef range ends.
            Dim results() As Object = Me.Invoke("GetControlNumbers_NEW", New Object() {WSKey, SSN, PIN, FormType, CN480From, CN480To, CNW2From, CNW2To})
            ' As in MarkFilesCreated, each range end is written in turn, and a Nothing slot leaves
            ' the caller's string as Nothing.
            CN480From = CType(results(0),String)
            CN480To = CType(results(1),String)
            CNW2From = CType(results(2),String)
            CNW2To = CType(results(3),String)
        End Sub
        
        Public Overloads Sub GetControlNumbers_NEWAsync(ByVal WSKey As String, ByVal SSN As String, ByVal PIN As String, ByVal FormType As Integer, ByVal CN480From As String, ByVal CN480To As String, ByVal CNW2From As String, ByVal CNW2To As String)
            Me.GetControlNumbers_NEWAsync(WSKey, SSN, PIN, FormType, CN480From, CN480To, CNW2From, CNW2To, Nothing)
        End Sub
        
        Public Overloads Sub GetControlNumbers_NEWAsync(ByVal WSKey As String, ByVal SSN As String, ByVal PIN As String, ByVal FormType As Integer, ByVal CN480From As String, ByVal CN480To As String, ByVal CNW2From As String, ByVal CNW2To As String, ByVal userState As Object)
            If (Me.GetControlNumbers_NEWOperationCompleted Is Nothing) Then
                Me.GetControlNumbers_NEWOperationCompleted = AddressOf Me.OnGetControlNumbers_NEWOperationCompleted
            End If
            ' The four range ends are sent by value. Their returned values are only in
            ' GetControlNumbers_NEWCompleted's Results, at indexes 0 to 3.
            Me.InvokeAsync("GetControlNumbers_NEW", New Object() {WSKey, SSN, PIN, FormType, CN480From, CN480To, CNW2From, CNW2To}, Me.GetControlNumbers_NEWOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetControlNumbers_NEWOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetControlNumbers_NEWCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetControlNumbers_NEWCompleted(Me, New GetControlNumbers_NEWCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' FormType is a String here, as in ElectronicFilingValidation, and the reply is an
        ''' Integer.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WSIEL_2011/WSIEL_2011/GetTotalEFForms", RequestNamespace:="http://tempuri.org/WSIEL_2011/WSIEL_2011", ResponseNamespace:="http://tempuri.org/WSIEL_2011/WSIEL_2011", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetTotalEFForms(ByVal WSKey As String, ByVal SSN As String, ByVal PIN As String, ByVal FormType As String) As Integer
            Dim results() As Object = Me.Invoke("GetTotalEFForms", New Object() {WSKey, SSN, PIN, FormType})
            ' A Nothing reply slot converts to 0 under Option Strict Off.
            Return CType(results(0),Integer)
        End Function
        
        Public Overloads Sub GetTotalEFFormsAsync(ByVal WSKey As String, ByVal SSN As String, ByVal PIN As String, ByVal FormType As String)
            Me.GetTotalEFFormsAsync(WSKey, SSN, PIN, FormType, Nothing)
        End Sub
        
        Public Overloads Sub GetTotalEFFormsAsync(ByVal WSKey As String, ByVal SSN As String, ByVal PIN As String, ByVal FormType As String, ByVal userState As Object)
            If (Me.GetTotalEFFormsOperationCompleted Is Nothing) Then
                Me.GetTotalEFFormsOperationCompleted = AddressOf Me.OnGetTotalEFFormsOperationCompleted
            End If
            Me.InvokeAsync("GetTotalEFForms", New Object() {WSKey, SSN, PIN, FormType}, Me.GetTotalEFFormsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetTotalEFFormsOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetTotalEFFormsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetTotalEFFormsCompleted(Me, New GetTotalEFFormsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike most operations here, this one sends SoftwareName and SoftwareVersion instead of
        ''' WSKey, SSN and PIN.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WSIEL_2011/WSIEL_2011/IsServiceAvailable", RequestNamespace:="http://tempuri.org/WSIEL_2011/WSIEL_2011", ResponseNamespace:="http://tempuri.org/WSIEL_2011/WSIEL_2011", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function IsServiceAvailable(ByVal SoftwareName As String, ByVal SoftwareVersion As String, ByRef NotAvailableMessage As String, ByRef NotAvailableMessageSPA As String) As Boolean
            ' results(0) is the availability flag. results(1) and results(2) hold the two
            ' not-available message strings in parameter order, the second being the one named
            ' SPA.
            Dim results() As Object = Me.Invoke("IsServiceAvailable", New Object() {SoftwareName, SoftwareVersion, NotAvailableMessage, NotAvailableMessageSPA})
            ' Both message strings are overwritten on every successful call, whatever the Boolean
            ' says, so any text passed in is replaced by the reply's values.
            NotAvailableMessage = CType(results(1),String)
            NotAvailableMessageSPA = CType(results(2),String)
            ' The availability flag is read after both messages, so a caller that gets False
            ' already has the two message strings in its variables.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub IsServiceAvailableAsync(ByVal SoftwareName As String, ByVal SoftwareVersion As String, ByVal NotAvailableMessage As String, ByVal NotAvailableMessageSPA As String)
            Me.IsServiceAvailableAsync(SoftwareName, SoftwareVersion, NotAvailableMessage, NotAvailableMessageSPA, Nothing)
        End Sub
        
        Public Overloads Sub IsServiceAvailableAsync(ByVal SoftwareName As String, ByVal SoftwareVersion As String, ByVal NotAvailableMessage As String, ByVal NotAvailableMessageSPA As String, ByVal userState As Object)
            If (Me.IsServiceAvailableOperationCompleted Is Nothing) Then
                Me.IsServiceAvailableOperationCompleted = AddressOf Me.OnIsServiceAvailableOperationCompleted
            End If
            ' The two message arguments are sent by value. Their returned values are in
            ' IsServiceAvailableCompleted's Results at indexes 1 and 2.
            Me.InvokeAsync("IsServiceAvailable", New Object() {SoftwareName, SoftwareVersion, NotAvailableMessage, NotAvailableMessageSPA}, Me.IsServiceAvailableOperationCompleted, userState)
        End Sub
        
        Private Sub OnIsServiceAvailableOperationCompleted(ByVal arg As Object)
            If (Not (Me.IsServiceAvailableCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent IsServiceAvailableCompleted(Me, New IsServiceAvailableCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The single argument is an EFileInformation object, which XmlSerializer writes from its
        ''' public members under the element name efileInfo.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WSIEL_2011/WSIEL_2011/SendElectronicFile", RequestNamespace:="http://tempuri.org/WSIEL_2011/WSIEL_2011", ResponseNamespace:="http://tempuri.org/WSIEL_2011/WSIEL_2011", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SendElectronicFile(ByVal efileInfo As EFileInformation) As EFileConfirmation()
            Dim results() As Object = Me.Invoke("SendElectronicFile", New Object() {efileInfo})
            ' The service returns an array of confirmations, which is cast as a whole. An empty
            ' array and Nothing are both possible shapes for the caller to handle.
            Return CType(results(0),EFileConfirmation())
        End Function
        
        Public Overloads Sub SendElectronicFileAsync(ByVal efileInfo As EFileInformation)
            Me.SendElectronicFileAsync(efileInfo, Nothing)
        End Sub
        
        Public Overloads Sub SendElectronicFileAsync(ByVal efileInfo As EFileInformation, ByVal userState As Object)
            If (Me.SendElectronicFileOperationCompleted Is Nothing) Then
                Me.SendElectronicFileOperationCompleted = AddressOf Me.OnSendElectronicFileOperationCompleted
            End If
            ' The confirmation array reaches subscribers as index 0 of
            ' SendElectronicFileCompleted's Results.
            Me.InvokeAsync("SendElectronicFile", New Object() {efileInfo}, Me.SendElectronicFileOperationCompleted, userState)
        End Sub
        
        Private Sub OnSendElectronicFileOperationCompleted(ByVal arg As Object)
            If (Not (Me.SendElectronicFileCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Results array passed here is the one the blocking SendElectronicFile casts
                ' at index 0.
                RaiseEvent SendElectronicFileCompleted(Me, New SendElectronicFileCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This only forwards to the base class. The userState must be the same object reference
        ''' passed to the Async call that is to be cancelled.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            ' The base class looks the call up in this instance's pending table by userState and
            ' aborts it. Passing Nothing targets the call started through an overload without a
            ' userState parameter.
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' This decides whether an address counts as local for the credential rule. It returns True
        ''' only for an absolute address whose host equals localhost in any letter case and whose
        ''' port is 1024 or higher. The constructor and the Url setter use the result.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' Nothing and the empty literal return False before any Uri is built, so a blank
            ' address never counts as local.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                ' This early return keeps a blank address from reaching the Uri constructor.
                Return false
            End If
            ' System.Uri throws UriFormatException for a relative or malformed address. That
            ' exception escapes through the constructor or the Url setter, so a bad settings value
            ' fails when the client is created.
            Dim wsUri As System.Uri = New System.Uri(url)
            ' Uri.Port reports the scheme's default when the address gives none, so a localhost
            ' address without a port uses 80 for http or 443 for https and fails the test.
            ' Example: host localhost with port 8080 passes because 8080 is at least 1024 and the
            ' host matches ignoring case. A loopback address written as digits fails the host
            ' comparison.
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            ' Any host other than localhost, or a port below 1024, ends here.
            Return false
        End Function
    End Class
    
End Namespace
