' Wraps a remote SOAP service behind one proxy class whose members each send one remote operation
' over HTTP. Each operation has a blocking function that calls Invoke and casts element 0 of the
' returned array. It also has two ...Async overloads that call InvokeAsync with a completion
' callback. That callback is stored in a lazily filled SendOrPostCallback field and leads to a
' private On...OperationCompleted handler. The handler wraps the reply in a typed
' CompletedEventArgs(Of T) subclass and raises the matching ...Completed event, where reading
' Result rethrows any call error. The constructor takes the endpoint from application settings,
' and the Url and UseDefaultCredentials properties share one flag that decides whether default
' credentials are switched off when the URL leaves a localhost port. Two enums carry the access
' levels and authorization answers exchanged with the service.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsTarifrechner
    
    ''' <summary>
    ''' The binding attribute ties the proxy to one SOAP binding name and XML namespace. Every
    ''' method below uses literal use with wrapped parameters. The request element is therefore
    ''' named after the method and its child elements after the parameter names, so renaming a
    ''' parameter changes the message on the wire. DebuggerStepThrough makes the debugger step over
    ''' these members.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="cTarifrechnerWSSoap", [Namespace]:="http://soltemex.de/")>  _
    Public Class cTarifrechnerWS
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Completion callback for HelloWorldAsync. Like the other ...OperationCompleted fields, it
        ''' is created on the first async call and reused afterwards, so repeated calls allocate no
        ''' new delegate.
        ''' </summary>
        Private HelloWorldOperationCompleted As System.Threading.SendOrPostCallback
        
        Private dummyOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getServiceVersionOperationCompleted As System.Threading.SendOrPostCallback
        
        Private checkClientVersionOperationCompleted As System.Threading.SendOrPostCallback
        
        Private checkLauncherVersionOperationCompleted As System.Threading.SendOrPostCallback
        
        Private authorizeClientOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getDieselzuschlagOperationCompleted As System.Threading.SendOrPostCallback
        
        Private checkPriceVersionOperationCompleted As System.Threading.SendOrPostCallback
        
        Private requestAuthOperationCompleted As System.Threading.SendOrPostCallback
        
        Private setClientInfoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private setAccessOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getClientsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private setAdminPassOperationCompleted As System.Threading.SendOrPostCallback
        
        Private isSetAdminPassOperationCompleted As System.Threading.SendOrPostCallback
        
        Private checkAdminPassOperationCompleted As System.Threading.SendOrPostCallback
        
        Private setClientDieselzuschlagOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' False only while default credentials were switched on automatically by the constructor.
        ''' Once a caller assigns UseDefaultCredentials, or the settings URL was not a high-port
        ''' localhost URL, it is True and the Url setter no longer touches credentials.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        ''' <summary>
        ''' Assigning Me.Url here runs the shadowed setter below, not the base property directly.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.Url = My.MySettings.Default.Tarifrechner_wsTarifrechner_cTarifrechnerWS
            ' A localhost URL on port 1024 or above turns default credentials on and marks that
            ' choice as automatic. Any other URL keeps the base default and sets the flag, so no
            ' later Url change alters credentials.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' This goes through the shadowed setter, which sets the flag to True. The next
                ' line must come after it to mark the setting as automatic again; swapping the two
                ' lines would leave it looking explicit.
                Me.UseDefaultCredentials = true
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows the base Url so that changing the endpoint can undo credentials the constructor
        ''' enabled on its own.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' All three tests must hold. Example: constructed with localhost on port 8080, no
                ' caller ever set UseDefaultCredentials, and the new URL names a remote host, so
                ' default credentials go off. A move to another localhost URL on port 8080, or any
                ' change after an explicit credentials assignment, keeps them as they are.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Writes MyBase directly so the flag stays False. Going through
                    ' Me.UseDefaultCredentials would mark the setting explicit.
                    MyBase.UseDefaultCredentials = false
                End If
                ' The base URL is replaced only after the checks above, because they must read the
                ' old value.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Shadows the base property to record that a caller decided on credentials.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                ' Any assignment, even of the value already set, counts as explicit, after which
                ' the Url setter leaves credentials alone.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        ''' <summary>
        ''' VB keeps the subscribers of this event in a hidden HelloWorldCompletedEvent field, which
        ''' OnHelloWorldOperationCompleted tests for Nothing before building event args.
        ''' </summary>
        Public Event HelloWorldCompleted As HelloWorldCompletedEventHandler
        
        Public Event dummyCompleted As dummyCompletedEventHandler
        
        Public Event getServiceVersionCompleted As getServiceVersionCompletedEventHandler
        
        Public Event checkClientVersionCompleted As checkClientVersionCompletedEventHandler
        
        Public Event checkLauncherVersionCompleted As checkLauncherVersionCompletedEventHandler
        
        Public Event authorizeClientCompleted As authorizeClientCompletedEventHandler
        
        Public Event getDieselzuschlagCompleted As getDieselzuschlagCompletedEventHandler
        
        Public Event checkPriceVersionCompleted As checkPriceVersionCompletedEventHandler
        
        Public Event requestAuthCompleted As requestAuthCompletedEventHandler
        
        Public Event setClientInfoCompleted As setClientInfoCompletedEventHandler
        
        Public Event setAccessCompleted As setAccessCompletedEventHandler
        
        Public Event getClientsCompleted As getClientsCompletedEventHandler
        
        Public Event setAdminPassCompleted As setAdminPassCompletedEventHandler
        
        Public Event isSetAdminPassCompleted As isSetAdminPassCompletedEventHandler
        
        Public Event checkAdminPassCompleted As checkAdminPassCompletedEventHandler
        
        Public Event setClientDieselzuschlagCompleted As setClientDieselzuschlagCompletedEventHandler
        
        ''' <summary>
        ''' Invoke looks up this method's SOAP metadata by the name string, so the string must stay
        ''' equal to the method name. The call blocks until the reply arrives and throws on a SOAP
        ''' fault or a transport error.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://soltemex.de/HelloWorld", RequestNamespace:="http://soltemex.de/", ResponseNamespace:="http://soltemex.de/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function HelloWorld() As String
            ' New Object(-1) {} is a zero-length argument array, matching an operation with no
            ' parameters.
            Dim results() As Object = Me.Invoke("HelloWorld", New Object(-1) {})
            ' Element 0 of the result array holds the return value.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as user state, so handlers see Nothing in e.UserState.
        ''' </summary>
        Public Overloads Sub HelloWorldAsync()
            Me.HelloWorldAsync(Nothing)
        End Sub
        
        ''' <summary>
        ''' userState is handed back unchanged in the event args and is the object CancelAsync uses
        ''' to pick out this pending call.
        ''' </summary>
        Public Overloads Sub HelloWorldAsync(ByVal userState As Object)
            If (Me.HelloWorldOperationCompleted Is Nothing) Then
                Me.HelloWorldOperationCompleted = AddressOf Me.OnHelloWorldOperationCompleted
            End If
            ' Returns at once. The reply is passed to the callback through the synchronization
            ' context captured when the call started, for example the UI thread in a Windows Forms
            ' application.
            Me.InvokeAsync("HelloWorld", New Object(-1) {}, Me.HelloWorldOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' arg is the InvokeCompletedEventArgs supplied by the base class, carrying Results, Error,
        ''' Cancelled and UserState.
        ''' </summary>
        Private Sub OnHelloWorldOperationCompleted(ByVal arg As Object)
            ' With no subscriber the reply, including any error, is dropped without being read.
            If (Not (Me.HelloWorldCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args hold the error back until a handler reads Result.
                RaiseEvent HelloWorldCompleted(Me, New HelloWorldCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Fetches a dsPreisliste built from the response; no arguments are sent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://soltemex.de/dummy", RequestNamespace:="http://soltemex.de/", ResponseNamespace:="http://soltemex.de/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function dummy() As dsPreisliste
            Dim results() As Object = Me.Invoke("dummy", New Object(-1) {})
            ' The cast assumes the response deserialized into a dsPreisliste; any other runtime
            ' type throws InvalidCastException here.
            Return CType(results(0),dsPreisliste)
        End Function
        
        Public Overloads Sub dummyAsync()
            Me.dummyAsync(Nothing)
        End Sub
        
        ''' <summary>
        ''' Same pattern as HelloWorldAsync; the completed event carries a dsPreisliste as its
        ''' Result.
        ''' </summary>
        Public Overloads Sub dummyAsync(ByVal userState As Object)
            If (Me.dummyOperationCompleted Is Nothing) Then
                Me.dummyOperationCompleted = AddressOf Me.OndummyOperationCompleted
            End If
            Me.InvokeAsync("dummy", New Object(-1) {}, Me.dummyOperationCompleted, userState)
        End Sub
        
        Private Sub OndummyOperationCompleted(ByVal arg As Object)
            ' Tests the hidden dummyCompletedEvent field, so with no handler attached the fetched
            ' data is discarded.
            If (Not (Me.dummyCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent dummyCompleted(Me, New dummyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns the version text exactly as the service reports it; nothing on the client side
        ''' parses or compares it.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://soltemex.de/getServiceVersion", RequestNamespace:="http://soltemex.de/", ResponseNamespace:="http://soltemex.de/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getServiceVersion() As String
            Dim results() As Object = Me.Invoke("getServiceVersion", New Object(-1) {})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub getServiceVersionAsync()
            Me.getServiceVersionAsync(Nothing)
        End Sub
        
        ''' <summary>
        ''' The string arrives in getServiceVersionCompletedEventArgs.Result once the reply is
        ''' delivered.
        ''' </summary>
        Public Overloads Sub getServiceVersionAsync(ByVal userState As Object)
            If (Me.getServiceVersionOperationCompleted Is Nothing) Then
                Me.getServiceVersionOperationCompleted = AddressOf Me.OngetServiceVersionOperationCompleted
            End If
            Me.InvokeAsync("getServiceVersion", New Object(-1) {}, Me.getServiceVersionOperationCompleted, userState)
        End Sub
        
        Private Sub OngetServiceVersionOperationCompleted(ByVal arg As Object)
            If (Not (Me.getServiceVersionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getServiceVersionCompleted(Me, New getServiceVersionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends the caller's version string; the Boolean verdict comes entirely from the service.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://soltemex.de/checkClientVersion", RequestNamespace:="http://soltemex.de/", ResponseNamespace:="http://soltemex.de/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function checkClientVersion(ByVal clientVersion As String) As Boolean
            ' Arguments travel in the order of the method's parameters, so this array must list
            ' them in signature order.
            Dim results() As Object = Me.Invoke("checkClientVersion", New Object() {clientVersion})
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub checkClientVersionAsync(ByVal clientVersion As String)
            Me.checkClientVersionAsync(clientVersion, Nothing)
        End Sub
        
        ''' <summary>
        ''' Both async overloads share one callback field, so the first call fixes the delegate for
        ''' the lifetime of the proxy.
        ''' </summary>
        Public Overloads Sub checkClientVersionAsync(ByVal clientVersion As String, ByVal userState As Object)
            If (Me.checkClientVersionOperationCompleted Is Nothing) Then
                Me.checkClientVersionOperationCompleted = AddressOf Me.OncheckClientVersionOperationCompleted
            End If
            Me.InvokeAsync("checkClientVersion", New Object() {clientVersion}, Me.checkClientVersionOperationCompleted, userState)
        End Sub
        
        Private Sub OncheckClientVersionOperationCompleted(ByVal arg As Object)
            If (Not (Me.checkClientVersionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent checkClientVersionCompleted(Me, New checkClientVersionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same shape as checkClientVersion, but the request element is named
        ''' clientLauncherVersion.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://soltemex.de/checkLauncherVersion", RequestNamespace:="http://soltemex.de/", ResponseNamespace:="http://soltemex.de/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function checkLauncherVersion(ByVal clientLauncherVersion As String) As Boolean
            Dim results() As Object = Me.Invoke("checkLauncherVersion", New Object() {clientLauncherVersion})
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub checkLauncherVersionAsync(ByVal clientLauncherVersion As String)
            Me.checkLauncherVersionAsync(clientLauncherVersion, Nothing)
        End Sub
        
        ''' <summary>
        ''' The Boolean answer is read from checkLauncherVersionCompletedEventArgs.Result.
        ''' </summary>
        Public Overloads Sub checkLauncherVersionAsync(ByVal clientLauncherVersion As String, ByVal userState As Object)
            If (Me.checkLauncherVersionOperationCompleted Is Nothing) Then
                Me.checkLauncherVersionOperationCompleted = AddressOf Me.OncheckLauncherVersionOperationCompleted
            End If
            Me.InvokeAsync("checkLauncherVersion", New Object() {clientLauncherVersion}, Me.checkLauncherVersionOperationCompleted, userState)
        End Sub
        
        Private Sub OncheckLauncherVersionOperationCompleted(ByVal arg As Object)
            If (Not (Me.checkLauncherVersionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent checkLauncherVersionCompleted(Me, New checkLauncherVersionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a dsConfig.dtMACDataTable and gets back an eAccess. The enum is carried as its
        ''' member name, so a name the client enum lacks fails during deserialization.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://soltemex.de/authorizeClient", RequestNamespace:="http://soltemex.de/", ResponseNamespace:="http://soltemex.de/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function authorizeClient(ByVal dt As dsConfig.dtMACDataTable) As eAccess
            Dim results() As Object = Me.Invoke("authorizeClient", New Object() {dt})
            ' The deserialized value is already an eAccess, so CType only unboxes it.
            Return CType(results(0),eAccess)
        End Function
        
        Public Overloads Sub authorizeClientAsync(ByVal dt As dsConfig.dtMACDataTable)
            Me.authorizeClientAsync(dt, Nothing)
        End Sub
        
        ''' <summary>
        ''' Result in the completed event is the eAccess returned by the service.
        ''' </summary>
        Public Overloads Sub authorizeClientAsync(ByVal dt As dsConfig.dtMACDataTable, ByVal userState As Object)
            If (Me.authorizeClientOperationCompleted Is Nothing) Then
                Me.authorizeClientOperationCompleted = AddressOf Me.OnauthorizeClientOperationCompleted
            End If
            Me.InvokeAsync("authorizeClient", New Object() {dt}, Me.authorizeClientOperationCompleted, userState)
        End Sub
        
        Private Sub OnauthorizeClientOperationCompleted(ByVal arg As Object)
            If (Not (Me.authorizeClientCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent authorizeClientCompleted(Me, New authorizeClientCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends the same table type as authorizeClient and returns a Double.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://soltemex.de/getDieselzuschlag", RequestNamespace:="http://soltemex.de/", ResponseNamespace:="http://soltemex.de/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getDieselzuschlag(ByVal dt As dsConfig.dtMACDataTable) As Double
            Dim results() As Object = Me.Invoke("getDieselzuschlag", New Object() {dt})
            ' Unboxes the Double from element 0.
            Return CType(results(0),Double)
        End Function
        
        Public Overloads Sub getDieselzuschlagAsync(ByVal dt As dsConfig.dtMACDataTable)
            Me.getDieselzuschlagAsync(dt, Nothing)
        End Sub
        
        ''' <summary>
        ''' The Double arrives as getDieselzuschlagCompletedEventArgs.Result.
        ''' </summary>
        Public Overloads Sub getDieselzuschlagAsync(ByVal dt As dsConfig.dtMACDataTable, ByVal userState As Object)
            If (Me.getDieselzuschlagOperationCompleted Is Nothing) Then
                Me.getDieselzuschlagOperationCompleted = AddressOf Me.OngetDieselzuschlagOperationCompleted
            End If
            Me.InvokeAsync("getDieselzuschlag", New Object() {dt}, Me.getDieselzuschlagOperationCompleted, userState)
        End Sub
        
        Private Sub OngetDieselzuschlagOperationCompleted(ByVal arg As Object)
            If (Not (Me.getDieselzuschlagCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getDieselzuschlagCompleted(Me, New getDieselzuschlagCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Two arguments: the table first, then the Integer PreisVersion, boxed into the argument
        ''' array in that order.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://soltemex.de/checkPriceVersion", RequestNamespace:="http://soltemex.de/", ResponseNamespace:="http://soltemex.de/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function checkPriceVersion(ByVal dt As dsConfig.dtMACDataTable, ByVal PreisVersion As Integer) As Boolean
            Dim results() As Object = Me.Invoke("checkPriceVersion", New Object() {dt, PreisVersion})
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub checkPriceVersionAsync(ByVal dt As dsConfig.dtMACDataTable, ByVal PreisVersion As Integer)
            Me.checkPriceVersionAsync(dt, PreisVersion, Nothing)
        End Sub
        
        ''' <summary>
        ''' PreisVersion is boxed at the time of the call, so later changes to the caller's variable
        ''' do not affect the request.
        ''' </summary>
        Public Overloads Sub checkPriceVersionAsync(ByVal dt As dsConfig.dtMACDataTable, ByVal PreisVersion As Integer, ByVal userState As Object)
            If (Me.checkPriceVersionOperationCompleted Is Nothing) Then
                Me.checkPriceVersionOperationCompleted = AddressOf Me.OncheckPriceVersionOperationCompleted
            End If
            Me.InvokeAsync("checkPriceVersion", New Object() {dt, PreisVersion}, Me.checkPriceVersionOperationCompleted, userState)
        End Sub
        
        Private Sub OncheckPriceVersionOperationCompleted(ByVal arg As Object)
            If (Not (Me.checkPriceVersionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent checkPriceVersionCompleted(Me, New checkPriceVersionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns an eAuthResponse instead of an eAccess, although it sends the same table type as
        ''' authorizeClient.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://soltemex.de/requestAuth", RequestNamespace:="http://soltemex.de/", ResponseNamespace:="http://soltemex.de/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function requestAuth(ByVal dt As dsConfig.dtMACDataTable) As eAuthResponse
            Dim results() As Object = Me.Invoke("requestAuth", New Object() {dt})
            Return CType(results(0),eAuthResponse)
        End Function
        
        Public Overloads Sub requestAuthAsync(ByVal dt As dsConfig.dtMACDataTable)
            Me.requestAuthAsync(dt, Nothing)
        End Sub
        
        ''' <summary>
        ''' Result in the completed event is an eAuthResponse.
        ''' </summary>
        Public Overloads Sub requestAuthAsync(ByVal dt As dsConfig.dtMACDataTable, ByVal userState As Object)
            If (Me.requestAuthOperationCompleted Is Nothing) Then
                Me.requestAuthOperationCompleted = AddressOf Me.OnrequestAuthOperationCompleted
            End If
            Me.InvokeAsync("requestAuth", New Object() {dt}, Me.requestAuthOperationCompleted, userState)
        End Sub
        
        Private Sub OnrequestAuthOperationCompleted(ByVal arg As Object)
            If (Not (Me.requestAuthCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent requestAuthCompleted(Me, New requestAuthCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same signature and result type as authorizeClient but a separate SOAP action, so the
        ''' service can treat the two calls differently.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://soltemex.de/setClientInfo", RequestNamespace:="http://soltemex.de/", ResponseNamespace:="http://soltemex.de/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function setClientInfo(ByVal dt As dsConfig.dtMACDataTable) As eAccess
            Dim results() As Object = Me.Invoke("setClientInfo", New Object() {dt})
            Return CType(results(0),eAccess)
        End Function
        
        Public Overloads Sub setClientInfoAsync(ByVal dt As dsConfig.dtMACDataTable)
            Me.setClientInfoAsync(dt, Nothing)
        End Sub
        
        ''' <summary>
        ''' Completion is reported through setClientInfoCompleted, which is separate from
        ''' authorizeClientCompleted.
        ''' </summary>
        Public Overloads Sub setClientInfoAsync(ByVal dt As dsConfig.dtMACDataTable, ByVal userState As Object)
            If (Me.setClientInfoOperationCompleted Is Nothing) Then
                Me.setClientInfoOperationCompleted = AddressOf Me.OnsetClientInfoOperationCompleted
            End If
            Me.InvokeAsync("setClientInfo", New Object() {dt}, Me.setClientInfoOperationCompleted, userState)
        End Sub
        
        Private Sub OnsetClientInfoOperationCompleted(ByVal arg As Object)
            If (Not (Me.setClientInfoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent setClientInfoCompleted(Me, New setClientInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Four arguments in signature order. newAccessLevel is written as the enum member name,
        ''' for example Kunde and not 4.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://soltemex.de/setAccess", RequestNamespace:="http://soltemex.de/", ResponseNamespace:="http://soltemex.de/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function setAccess(ByVal dtAdmin As dsConfig.dtMACDataTable, ByVal adminPass As String, ByVal clientID As String, ByVal newAccessLevel As eAccess) As Boolean
            Dim results() As Object = Me.Invoke("setAccess", New Object() {dtAdmin, adminPass, clientID, newAccessLevel})
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub setAccessAsync(ByVal dtAdmin As dsConfig.dtMACDataTable, ByVal adminPass As String, ByVal clientID As String, ByVal newAccessLevel As eAccess)
            Me.setAccessAsync(dtAdmin, adminPass, clientID, newAccessLevel, Nothing)
        End Sub
        
        ''' <summary>
        ''' The async overload sends the same four arguments; only the Boolean outcome comes back in
        ''' the event.
        ''' </summary>
        Public Overloads Sub setAccessAsync(ByVal dtAdmin As dsConfig.dtMACDataTable, ByVal adminPass As String, ByVal clientID As String, ByVal newAccessLevel As eAccess, ByVal userState As Object)
            If (Me.setAccessOperationCompleted Is Nothing) Then
                Me.setAccessOperationCompleted = AddressOf Me.OnsetAccessOperationCompleted
            End If
            Me.InvokeAsync("setAccess", New Object() {dtAdmin, adminPass, clientID, newAccessLevel}, Me.setAccessOperationCompleted, userState)
        End Sub
        
        Private Sub OnsetAccessOperationCompleted(ByVal arg As Object)
            If (Not (Me.setAccessCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent setAccessCompleted(Me, New setAccessCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The returned table is a new object deserialized from the response, separate from the
        ''' dtAdmin instance that was sent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://soltemex.de/getClients", RequestNamespace:="http://soltemex.de/", ResponseNamespace:="http://soltemex.de/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getClients(ByVal dtAdmin As dsConfig.dtMACDataTable, ByVal adminPass As String) As dsConfig.dtMACDataTable
            Dim results() As Object = Me.Invoke("getClients", New Object() {dtAdmin, adminPass})
            Return CType(results(0),dsConfig.dtMACDataTable)
        End Function
        
        Public Overloads Sub getClientsAsync(ByVal dtAdmin As dsConfig.dtMACDataTable, ByVal adminPass As String)
            Me.getClientsAsync(dtAdmin, adminPass, Nothing)
        End Sub
        
        ''' <summary>
        ''' The table arrives in getClientsCompletedEventArgs.Result.
        ''' </summary>
        Public Overloads Sub getClientsAsync(ByVal dtAdmin As dsConfig.dtMACDataTable, ByVal adminPass As String, ByVal userState As Object)
            If (Me.getClientsOperationCompleted Is Nothing) Then
                Me.getClientsOperationCompleted = AddressOf Me.OngetClientsOperationCompleted
            End If
            Me.InvokeAsync("getClients", New Object() {dtAdmin, adminPass}, Me.getClientsOperationCompleted, userState)
        End Sub
        
        Private Sub OngetClientsOperationCompleted(ByVal arg As Object)
            If (Not (Me.getClientsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getClientsCompleted(Me, New getClientsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' oldPass and newPass are sent as two separate string elements after dtAdmin, in that
        ''' order.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://soltemex.de/setAdminPass", RequestNamespace:="http://soltemex.de/", ResponseNamespace:="http://soltemex.de/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function setAdminPass(ByVal dtAdmin As dsConfig.dtMACDataTable, ByVal oldPass As String, ByVal newPass As String) As Boolean
            Dim results() As Object = Me.Invoke("setAdminPass", New Object() {dtAdmin, oldPass, newPass})
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub setAdminPassAsync(ByVal dtAdmin As dsConfig.dtMACDataTable, ByVal oldPass As String, ByVal newPass As String)
            Me.setAdminPassAsync(dtAdmin, oldPass, newPass, Nothing)
        End Sub
        
        ''' <summary>
        ''' Result is the Boolean answer from the service.
        ''' </summary>
        Public Overloads Sub setAdminPassAsync(ByVal dtAdmin As dsConfig.dtMACDataTable, ByVal oldPass As String, ByVal newPass As String, ByVal userState As Object)
            If (Me.setAdminPassOperationCompleted Is Nothing) Then
                Me.setAdminPassOperationCompleted = AddressOf Me.OnsetAdminPassOperationCompleted
            End If
            Me.InvokeAsync("setAdminPass", New Object() {dtAdmin, oldPass, newPass}, Me.setAdminPassOperationCompleted, userState)
        End Sub
        
        Private Sub OnsetAdminPassOperationCompleted(ByVal arg As Object)
            If (Not (Me.setAdminPassCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent setAdminPassCompleted(Me, New setAdminPassCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends only the table and gets a Boolean back.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://soltemex.de/isSetAdminPass", RequestNamespace:="http://soltemex.de/", ResponseNamespace:="http://soltemex.de/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function isSetAdminPass(ByVal dtAdmin As dsConfig.dtMACDataTable) As Boolean
            Dim results() As Object = Me.Invoke("isSetAdminPass", New Object() {dtAdmin})
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub isSetAdminPassAsync(ByVal dtAdmin As dsConfig.dtMACDataTable)
            Me.isSetAdminPassAsync(dtAdmin, Nothing)
        End Sub
        
        ''' <summary>
        ''' The answer arrives in isSetAdminPassCompletedEventArgs.Result.
        ''' </summary>
        Public Overloads Sub isSetAdminPassAsync(ByVal dtAdmin As dsConfig.dtMACDataTable, ByVal userState As Object)
            If (Me.isSetAdminPassOperationCompleted Is Nothing) Then
                Me.isSetAdminPassOperationCompleted = AddressOf Me.OnisSetAdminPassOperationCompleted
            End If
            Me.InvokeAsync("isSetAdminPass", New Object() {dtAdmin}, Me.isSetAdminPassOperationCompleted, userState)
        End Sub
        
        Private Sub OnisSetAdminPassOperationCompleted(ByVal arg As Object)
            If (Not (Me.isSetAdminPassCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent isSetAdminPassCompleted(Me, New isSetAdminPassCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same arguments as getClients but returns a Boolean instead of a table.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://soltemex.de/checkAdminPass", RequestNamespace:="http://soltemex.de/", ResponseNamespace:="http://soltemex.de/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function checkAdminPass(ByVal dtAdmin As dsConfig.dtMACDataTable, ByVal adminPass As String) As Boolean
            Dim results() As Object = Me.Invoke("checkAdminPass", New Object() {dtAdmin, adminPass})
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub checkAdminPassAsync(ByVal dtAdmin As dsConfig.dtMACDataTable, ByVal adminPass As String)
            Me.checkAdminPassAsync(dtAdmin, adminPass, Nothing)
        End Sub
        
        ''' <summary>
        ''' As with the other async calls, the handler must read e.Error or Result to notice a
        ''' failed call.
        ''' </summary>
        Public Overloads Sub checkAdminPassAsync(ByVal dtAdmin As dsConfig.dtMACDataTable, ByVal adminPass As String, ByVal userState As Object)
            If (Me.checkAdminPassOperationCompleted Is Nothing) Then
                Me.checkAdminPassOperationCompleted = AddressOf Me.OncheckAdminPassOperationCompleted
            End If
            Me.InvokeAsync("checkAdminPass", New Object() {dtAdmin, adminPass}, Me.checkAdminPassOperationCompleted, userState)
        End Sub
        
        Private Sub OncheckAdminPassOperationCompleted(ByVal arg As Object)
            If (Not (Me.checkAdminPassCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent checkAdminPassCompleted(Me, New checkAdminPassCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Three arguments; newZuschlag travels as a Double element after clientID.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://soltemex.de/setClientDieselzuschlag", RequestNamespace:="http://soltemex.de/", ResponseNamespace:="http://soltemex.de/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function setClientDieselzuschlag(ByVal dtAdmin As dsConfig.dtMACDataTable, ByVal clientID As String, ByVal newZuschlag As Double) As Boolean
            Dim results() As Object = Me.Invoke("setClientDieselzuschlag", New Object() {dtAdmin, clientID, newZuschlag})
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub setClientDieselzuschlagAsync(ByVal dtAdmin As dsConfig.dtMACDataTable, ByVal clientID As String, ByVal newZuschlag As Double)
            Me.setClientDieselzuschlagAsync(dtAdmin, clientID, newZuschlag, Nothing)
        End Sub
        
        ''' <summary>
        ''' Result is the Boolean answer from the service.
        ''' </summary>
        Public Overloads Sub setClientDieselzuschlagAsync(ByVal dtAdmin As dsConfig.dtMACDataTable, ByVal clientID As String, ByVal newZuschlag As Double, ByVal userState As Object)
            If (Me.setClientDieselzuschlagOperationCompleted Is Nothing) Then
                Me.setClientDieselzuschlagOperationCompleted = AddressOf Me.OnsetClientDieselzuschlagOperationCompleted
            End If
            Me.InvokeAsync("setClientDieselzuschlag", New Object() {dtAdmin, clientID, newZuschlag}, Me.setClientDieselzuschlagOperationCompleted, userState)
        End Sub
        
        Private Sub OnsetClientDieselzuschlagOperationCompleted(ByVal arg As Object)
            ' This is the last of the completion handlers; with no subscriber the outcome is not
            ' observed.
            If (Not (Me.setClientDieselzuschlagCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent setClientDieselzuschlagCompleted(Me, New setClientDieselzuschlagCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards to the base class. If the handler then runs with Cancelled set, reading Result
        ''' throws InvalidOperationException.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' Nothing short-circuits to False before it reaches the Uri constructor.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' A relative or malformed URL throws UriFormatException here. The constructor always
            ' parses the settings URL. The Url setter always parses the old URL, but parses the
            ' new value only when the old one was local and credentials were set automatically.
            Dim wsUri As System.Uri = New System.Uri(url)
            ' An absolute URL without an explicit port reports the scheme default, for example 80
            ' for http, and so fails this test.
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
    ''' <summary>
    ''' XmlSerializer writes these values by member name, so renaming a member changes what is sent
    ''' and accepted. The numbers only matter inside this program, including the gap between 4 and
    ''' 10.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://soltemex.de/")>  _
    Public Enum eAccess
        ''' <summary>
        ''' Zero is the default of any unassigned eAccess variable.
        ''' </summary>
        NotDefined = 0
        NotValid = 1
        NoAccess = 2
        AccessPending = 3
        Kunde = 4
        Mitarbeiter = 10
        Admin = 11
    End Enum
    
    ''' <summary>
    ''' Answer type of requestAuth, also serialized by member name.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://soltemex.de/")>  _
    Public Enum eAuthResponse
        ''' <summary>
        ''' Members take 0, 1 and 2 implicitly, so an uninitialized eAuthResponse reads as OK.
        ''' </summary>
        OK
        ClientAlreadyRegistered
        AuthRequestError
    End Enum
    
    ''' <summary>
    ''' Ergebnis eines Async-Aufrufs; Result wirft den Fehler des Aufrufs.
    ''' </summary>
    Public MustInherit Class CompletedEventArgs(Of T)
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Raw result array from the completed call; element 0 is the return value.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Protected so that only the typed subclasses below can build it, each fixing T.
        ''' </summary>
        Protected Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' RaiseExceptionIfNecessary throws a TargetInvocationException that wraps Error when the
        ''' call failed, and an InvalidOperationException when it was cancelled. It runs before the
        ''' array is touched.
        ''' </summary>
        Public ReadOnly Property Result() As T
            Get
                Me.RaiseExceptionIfNecessary
                ' T is fixed by each subclass, for example Boolean for
                ' checkClientVersionCompletedEventArgs or dsConfig.dtMACDataTable for
                ' getClientsCompletedEventArgs.
                Return CType(Me.results(0),T)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' sender is the proxy instance that raised HelloWorldCompleted.
    ''' </summary>
    Public Delegate Sub HelloWorldCompletedEventHandler(ByVal sender As Object, ByVal e As HelloWorldCompletedEventArgs)
    
    ''' <summary>
    ''' Result is the String from element 0.
    ''' </summary>
    Public Class HelloWorldCompletedEventArgs
        Inherits CompletedEventArgs(Of String)
        ''' <summary>
        ''' Friend keeps construction inside this assembly, where OnHelloWorldOperationCompleted is
        ''' its only creator.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(results, exception, cancelled, userState)
        End Sub
    End Class
    
    ''' <summary>
    ''' Handler type for dummyCompleted.
    ''' </summary>
    Public Delegate Sub dummyCompletedEventHandler(ByVal sender As Object, ByVal e As dummyCompletedEventArgs)
    
    ''' <summary>
    ''' Result is the dsPreisliste returned by dummy.
    ''' </summary>
    Public Class dummyCompletedEventArgs
        Inherits CompletedEventArgs(Of dsPreisliste)
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(results, exception, cancelled, userState)
        End Sub
    End Class
    
    ''' <summary>
    ''' Handler type for getServiceVersionCompleted.
    ''' </summary>
    Public Delegate Sub getServiceVersionCompletedEventHandler(ByVal sender As Object, ByVal e As getServiceVersionCompletedEventArgs)
    
    ''' <summary>
    ''' Result is the version String.
    ''' </summary>
    Public Class getServiceVersionCompletedEventArgs
        Inherits CompletedEventArgs(Of String)
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(results, exception, cancelled, userState)
        End Sub
    End Class
    
    ''' <summary>
    ''' Handler type for checkClientVersionCompleted.
    ''' </summary>
    Public Delegate Sub checkClientVersionCompletedEventHandler(ByVal sender As Object, ByVal e As checkClientVersionCompletedEventArgs)
    
    ''' <summary>
    ''' Result is the Boolean answer to the version check.
    ''' </summary>
    Public Class checkClientVersionCompletedEventArgs
        Inherits CompletedEventArgs(Of Boolean)
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(results, exception, cancelled, userState)
        End Sub
    End Class
    
    ''' <summary>
    ''' Handler type for checkLauncherVersionCompleted.
    ''' </summary>
    Public Delegate Sub checkLauncherVersionCompletedEventHandler(ByVal sender As Object, ByVal e As checkLauncherVersionCompletedEventArgs)
    
    ''' <summary>
    ''' Result is a Boolean, with the same shape as the client version check.
    ''' </summary>
    Public Class checkLauncherVersionCompletedEventArgs
        Inherits CompletedEventArgs(Of Boolean)
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(results, exception, cancelled, userState)
        End Sub
    End Class
    
    ''' <summary>
    ''' Handler type for authorizeClientCompleted.
    ''' </summary>
    Public Delegate Sub authorizeClientCompletedEventHandler(ByVal sender As Object, ByVal e As authorizeClientCompletedEventArgs)
    
    ''' <summary>
    ''' Result is the eAccess level returned by the service.
    ''' </summary>
    Public Class authorizeClientCompletedEventArgs
        Inherits CompletedEventArgs(Of eAccess)
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(results, exception, cancelled, userState)
        End Sub
    End Class
    
    ''' <summary>
    ''' Handler type for getDieselzuschlagCompleted.
    ''' </summary>
    Public Delegate Sub getDieselzuschlagCompletedEventHandler(ByVal sender As Object, ByVal e As getDieselzuschlagCompletedEventArgs)
    
    ''' <summary>
    ''' Result is the Double returned by getDieselzuschlag.
    ''' </summary>
    Public Class getDieselzuschlagCompletedEventArgs
        Inherits CompletedEventArgs(Of Double)
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(results, exception, cancelled, userState)
        End Sub
    End Class
    
    ''' <summary>
    ''' Handler type for checkPriceVersionCompleted.
    ''' </summary>
    Public Delegate Sub checkPriceVersionCompletedEventHandler(ByVal sender As Object, ByVal e As checkPriceVersionCompletedEventArgs)
    
    ''' <summary>
    ''' Result is the Boolean returned by checkPriceVersion.
    ''' </summary>
    Public Class checkPriceVersionCompletedEventArgs
        Inherits CompletedEventArgs(Of Boolean)
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(results, exception, cancelled, userState)
        End Sub
    End Class
    
    ''' <summary>
    ''' Handler type for requestAuthCompleted.
    ''' </summary>
    Public Delegate Sub requestAuthCompletedEventHandler(ByVal sender As Object, ByVal e As requestAuthCompletedEventArgs)
    
    ''' <summary>
    ''' Result is an eAuthResponse, so OK can only be read if the call did not fail.
    ''' </summary>
    Public Class requestAuthCompletedEventArgs
        Inherits CompletedEventArgs(Of eAuthResponse)
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(results, exception, cancelled, userState)
        End Sub
    End Class
    
    ''' <summary>
    ''' Handler type for setClientInfoCompleted.
    ''' </summary>
    Public Delegate Sub setClientInfoCompletedEventHandler(ByVal sender As Object, ByVal e As setClientInfoCompletedEventArgs)
    
    ''' <summary>
    ''' Result is an eAccess, like authorizeClientCompletedEventArgs, but this is a separate type.
    ''' </summary>
    Public Class setClientInfoCompletedEventArgs
        Inherits CompletedEventArgs(Of eAccess)
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(results, exception, cancelled, userState)
        End Sub
    End Class
    
    ''' <summary>
    ''' Handler type for setAccessCompleted.
    ''' </summary>
    Public Delegate Sub setAccessCompletedEventHandler(ByVal sender As Object, ByVal e As setAccessCompletedEventArgs)
    
    ''' <summary>
    ''' Result is the Boolean returned by setAccess.
    ''' </summary>
    Public Class setAccessCompletedEventArgs
        Inherits CompletedEventArgs(Of Boolean)
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(results, exception, cancelled, userState)
        End Sub
    End Class
    
    ''' <summary>
    ''' Handler type for getClientsCompleted.
    ''' </summary>
    Public Delegate Sub getClientsCompletedEventHandler(ByVal sender As Object, ByVal e As getClientsCompletedEventArgs)
    
    ''' <summary>
    ''' Result is the deserialized client table.
    ''' </summary>
    Public Class getClientsCompletedEventArgs
        Inherits CompletedEventArgs(Of dsConfig.dtMACDataTable)
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(results, exception, cancelled, userState)
        End Sub
    End Class
    
    ''' <summary>
    ''' Handler type for setAdminPassCompleted.
    ''' </summary>
    Public Delegate Sub setAdminPassCompletedEventHandler(ByVal sender As Object, ByVal e As setAdminPassCompletedEventArgs)
    
    ''' <summary>
    ''' Result is the Boolean returned by setAdminPass.
    ''' </summary>
    Public Class setAdminPassCompletedEventArgs
        Inherits CompletedEventArgs(Of Boolean)
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(results, exception, cancelled, userState)
        End Sub
    End Class
    
    ''' <summary>
    ''' Handler type for isSetAdminPassCompleted.
    ''' </summary>
    Public Delegate Sub isSetAdminPassCompletedEventHandler(ByVal sender As Object, ByVal e As isSetAdminPassCompletedEventArgs)
    
    ''' <summary>
    ''' Result is the Boolean returned by isSetAdminPass.
    ''' </summary>
    Public Class isSetAdminPassCompletedEventArgs
        Inherits CompletedEventArgs(Of Boolean)
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(results, exception, cancelled, userState)
        End Sub
    End Class
    
    ''' <summary>
    ''' Handler type for checkAdminPassCompleted.
    ''' </summary>
    Public Delegate Sub checkAdminPassCompletedEventHandler(ByVal sender As Object, ByVal e As checkAdminPassCompletedEventArgs)
    
    ''' <summary>
    ''' Result is the Boolean returned by checkAdminPass.
    ''' </summary>
    Public Class checkAdminPassCompletedEventArgs
        Inherits CompletedEventArgs(Of Boolean)
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(results, exception, cancelled, userState)
        End Sub
    End Class
    
    ''' <summary>
    ''' Handler type for setClientDieselzuschlagCompleted.
    ''' </summary>
    Public Delegate Sub setClientDieselzuschlagCompletedEventHandler(ByVal sender As Object, ByVal e As setClientDieselzuschlagCompletedEventArgs)
    
    ''' <summary>
    ''' Result is the Boolean returned by setClientDieselzuschlag.
    ''' </summary>
    Public Class setClientDieselzuschlagCompletedEventArgs
        Inherits CompletedEventArgs(Of Boolean)
        ''' <summary>
        ''' Like the other subclasses, it only passes its arguments on to CompletedEventArgs(Of T).
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(results, exception, cancelled, userState)
        End Sub
    End Class
    
End Namespace
