' Client-side SOAP proxy for a licensing web service. ExecControllerWebService offers seven remote
' operations. Each one has a blocking function and a pair of Async overloads that return at once
' and later raise a matching Completed event. Blocking calls go through the base class's Invoke,
' which sends a wrapped document-literal request and returns the response values, with the one
' string result at index zero. Async calls go through InvokeAsync with a per-operation callback
' delegate that the instance builds on first use and keeps; the callback puts the outcome into an
' operation-specific event-args class, whose Result property rethrows a failure or cancellation
' before giving back the string. The Url and UseDefaultCredentials properties share a flag, so
' default credentials switched on for a localhost endpoint are turned off when the address moves
' away from localhost, unless the caller made that choice.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ExecController
    
    ''' <summary>
    ''' Each call made through an instance uses the Url, credentials and timeouts held by the
    ''' SoapHttpClientProtocol base. The binding attribute ties the SoapDocumentMethod attributes
    ''' below to one named SOAP binding in the service's namespace. DebuggerStepThrough makes the
    ''' debugger step over these members instead of into them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="ExecControllerWebServiceSoap", [Namespace]:="http://www.licensing-hub.example/webservices")>  _
    Public Class ExecControllerWebService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Completion callback for CheckServiceStatusAsync. It stays Nothing until that method
        ''' first runs, and every later async call of the same operation on this instance reuses it.
        ''' The six fields that follow do the same job for their own operations.
        ''' </summary>
        Private CheckServiceStatusOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CheckLicenceOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CheckServerLicenceOperationCompleted As System.Threading.SendOrPostCallback
        
        Private RegisterLicenceOperationCompleted As System.Threading.SendOrPostCallback
        
        Private HelloWorldOperationCompleted As System.Threading.SendOrPostCallback
        
        Private RegisterLogonOperationCompleted As System.Threading.SendOrPostCallback
        
        Private RequestAuthOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' True once the caller has set UseDefaultCredentials, or when the constructor's address is
        ''' not a localhost one. While it stays False, the Url setter may switch default credentials
        ''' back off when the address moves from a localhost one to another.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        '''<remarks/>
        Public Sub New()
            ' The constructor fixes the service address. It then switches on Windows default
            ' credentials only when that address is a localhost one on port 1024 or above, and
            ' leaves the flag False so that a later Url change can undo this automatic choice.
            MyBase.New
            ' This assignment runs through the shadowing Url property below before the flag has
            ' been set, so the flag still holds its default of False at that point.
            Me.Url = "http://licensing-hub.example/webservices/ExecController/ExecControllerWebServ"& _ 
                "ice.asmx"
            ' For any other address the credentials are left as they are, and the flag is set to
            ' True so the Url setter never changes credentials by itself afterwards.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                Me.UseDefaultCredentials = true
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows hides the base Url so that setting it can also adjust credentials. Code that
        ''' holds the object through a base-class reference reaches the base property and skips this
        ''' logic.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' Default credentials are turned off only when all three conditions hold: the
                ' current address is localhost-style, the constructor enabled credentials rather
                ' than the caller, and the new address is not localhost-style. For example, moving
                ' from localhost on port 8080 to a remote host clears them, while moving between
                ' two localhost addresses on high ports keeps them.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' MyBase is used so that this automatic change does not mark the setting as
                    ' explicit.
                    MyBase.UseDefaultCredentials = false
                End If
                ' The base address is replaced only after the old one has been checked, since the
                ' condition above reads MyBase.Url.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Setting the value through this shadowing property marks the choice as the caller's own,
        ''' which stops the Url setter from overriding it later.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        '''<remarks/>
        Public Event CheckServiceStatusCompleted As CheckServiceStatusCompletedEventHandler
        
        '''<remarks/>
        Public Event CheckLicenceCompleted As CheckLicenceCompletedEventHandler
        
        '''<remarks/>
        Public Event CheckServerLicenceCompleted As CheckServerLicenceCompletedEventHandler
        
        '''<remarks/>
        Public Event RegisterLicenceCompleted As RegisterLicenceCompletedEventHandler
        
        '''<remarks/>
        Public Event HelloWorldCompleted As HelloWorldCompletedEventHandler
        
        '''<remarks/>
        Public Event RegisterLogonCompleted As RegisterLogonCompletedEventHandler
        
        '''<remarks/>
        Public Event RequestAuthCompleted As RequestAuthCompletedEventHandler
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.licensing-hub.example/webservices/CheckServiceStatus", RequestNamespace:="http://www.licensing-hub.example/webservices", ResponseNamespace:="http://www.licensing-hub.example/webservices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CheckServiceStatus() As <System.Xml.Serialization.XmlElementAttribute("CheckServiceStatusResult")> String
            ' Invoke finds this method by name, serializes the arguments according to its
            ' SoapDocumentMethod attribute and sends the request synchronously. The array is empty
            ' because the operation takes no parameters. A SOAP fault or a transport error comes
            ' out of this call as an exception.
            Dim results() As Object = Me.Invoke("CheckServiceStatus", New Object(-1) {})
            ' The returned array holds the response values, with the operation's string result at
            ' index zero. CType turns a Nothing element into Nothing rather than failing.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CheckServiceStatusAsync()
            ' This overload passes Nothing as userState, so the completion event raised for a call
            ' started here reports a UserState of Nothing.
            Me.CheckServiceStatusAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CheckServiceStatusAsync(ByVal userState As Object)
            ' The callback delegate is built on first use and kept in the field, so repeated async
            ' calls share one delegate instead of allocating a new one each time.
            If (Me.CheckServiceStatusOperationCompleted Is Nothing) Then
                Me.CheckServiceStatusOperationCompleted = AddressOf Me.OnCheckServiceStatusOperationCompleted
            End If
            ' InvokeAsync returns at once. When the exchange ends, whether it succeeds, fails or
            ' is cancelled, the base class calls the delegate with an InvokeCompletedEventArgs,
            ' normally on the synchronization context that was current when this method was
            ' called.
            Me.InvokeAsync("CheckServiceStatus", New Object(-1) {}, Me.CheckServiceStatusOperationCompleted, userState)
        End Sub
        
        Private Sub OnCheckServiceStatusOperationCompleted(ByVal arg As Object)
            ' CheckServiceStatusCompletedEvent is the hidden backing field of the event. When no
            ' handler is attached it is Nothing, and the outcome is dropped without building an
            ' event-args object.
            If (Not (Me.CheckServiceStatusCompletedEvent) Is Nothing) Then
                ' The base class passes an InvokeCompletedEventArgs, and its results, error,
                ' cancelled flag and user state go into the operation's own event arguments.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CheckServiceStatusCompleted(Me, New CheckServiceStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.licensing-hub.example/webservices/CheckLicence", RequestNamespace:="http://www.licensing-hub.example/webservices", ResponseNamespace:="http://www.licensing-hub.example/webservices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CheckLicence(ByVal LicenceKey As String, ByVal application As String, ByVal VersionMajor As Integer, ByVal VersionMinor As Integer, ByVal VersionRevision As Integer, ByVal WPID As String) As <System.Xml.Serialization.XmlElementAttribute("CheckLicenceResult")> String
            ' The argument array must list values in the same order as this method's parameters,
            ' because Invoke matches them to the parameters by position. Reordering one without
            ' the other sends values under the wrong element names.
            Dim results() As Object = Me.Invoke("CheckLicence", New Object() {LicenceKey, application, VersionMajor, VersionMinor, VersionRevision, WPID})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CheckLicenceAsync(ByVal LicenceKey As String, ByVal application As String, ByVal VersionMajor As Integer, ByVal VersionMinor As Integer, ByVal VersionRevision As Integer, ByVal WPID As String)
            ' Forwards with Nothing as userState, which then shows up as the UserState of
            ' CheckLicenceCompleted.
            Me.CheckLicenceAsync(LicenceKey, application, VersionMajor, VersionMinor, VersionRevision, WPID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CheckLicenceAsync(ByVal LicenceKey As String, ByVal application As String, ByVal VersionMajor As Integer, ByVal VersionMinor As Integer, ByVal VersionRevision As Integer, ByVal WPID As String, ByVal userState As Object)
            ' As with the other async methods, the delegate is created once per instance and
            ' reused.
            If (Me.CheckLicenceOperationCompleted Is Nothing) Then
                Me.CheckLicenceOperationCompleted = AddressOf Me.OnCheckLicenceOperationCompleted
            End If
            ' The same six values as in the blocking call go out in the same order, and the result
            ' arrives later through CheckLicenceCompleted.
            Me.InvokeAsync("CheckLicence", New Object() {LicenceKey, application, VersionMajor, VersionMinor, VersionRevision, WPID}, Me.CheckLicenceOperationCompleted, userState)
        End Sub
        
        Private Sub OnCheckLicenceOperationCompleted(ByVal arg As Object)
            ' With no handler attached, the completion is ignored, including any error it carries.
            ' Callers of CheckLicenceAsync who need to see failures must subscribe to
            ' CheckLicenceCompleted.
            If (Not (Me.CheckLicenceCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CheckLicenceCompleted(Me, New CheckLicenceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.licensing-hub.example/webservices/CheckServerLicence", RequestNamespace:="http://www.licensing-hub.example/webservices", ResponseNamespace:="http://www.licensing-hub.example/webservices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CheckServerLicence(ByVal LicenceKey As String, ByVal application As String, ByVal VersionMajor As Integer, ByVal VersionMinor As Integer, ByVal VersionRevision As Integer, ByVal WPID As String, ByVal iFactor As Integer) As <System.Xml.Serialization.XmlElementAttribute("CheckServerLicenceResult")> String
            ' iFactor is sent as a seventh element after the six values this operation shares with
            ' CheckLicence. Its position in the array must match its place in the signature.
            Dim results() As Object = Me.Invoke("CheckServerLicence", New Object() {LicenceKey, application, VersionMajor, VersionMinor, VersionRevision, WPID, iFactor})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CheckServerLicenceAsync(ByVal LicenceKey As String, ByVal application As String, ByVal VersionMajor As Integer, ByVal VersionMinor As Integer, ByVal VersionRevision As Integer, ByVal WPID As String, ByVal iFactor As Integer)
            ' Like the other short overloads, this one passes Nothing as userState.
            Me.CheckServerLicenceAsync(LicenceKey, application, VersionMajor, VersionMinor, VersionRevision, WPID, iFactor, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CheckServerLicenceAsync(ByVal LicenceKey As String, ByVal application As String, ByVal VersionMajor As Integer, ByVal VersionMinor As Integer, ByVal VersionRevision As Integer, ByVal WPID As String, ByVal iFactor As Integer, ByVal userState As Object)
            If (Me.CheckServerLicenceOperationCompleted Is Nothing) Then
                Me.CheckServerLicenceOperationCompleted = AddressOf Me.OnCheckServerLicenceOperationCompleted
            End If
            ' The result of this call reaches callers only through CheckServerLicenceCompleted and
            ' its Result property.
            Me.InvokeAsync("CheckServerLicence", New Object() {LicenceKey, application, VersionMajor, VersionMinor, VersionRevision, WPID, iFactor}, Me.CheckServerLicenceOperationCompleted, userState)
        End Sub
        
        Private Sub OnCheckServerLicenceOperationCompleted(ByVal arg As Object)
            If (Not (Me.CheckServerLicenceCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The base class's results array goes to the event arguments unread; a failure is
                ' seen only when a handler checks Error or reads Result.
                RaiseEvent CheckServerLicenceCompleted(Me, New CheckServerLicenceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.licensing-hub.example/webservices/RegisterLicence", RequestNamespace:="http://www.licensing-hub.example/webservices", ResponseNamespace:="http://www.licensing-hub.example/webservices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RegisterLicence(ByVal LicenceKey As String, ByVal application As String, ByVal VersionMajor As Integer, ByVal VersionMinor As Integer, ByVal VersionRevision As Integer, ByVal WPID As String) As <System.Xml.Serialization.XmlElementAttribute("RegisterLicenceResult")> String
            ' RegisterLicence sends the same six values as CheckLicence to a different SOAP
            ' action, so the two calls differ only in which operation the server runs.
            Dim results() As Object = Me.Invoke("RegisterLicence", New Object() {LicenceKey, application, VersionMajor, VersionMinor, VersionRevision, WPID})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub RegisterLicenceAsync(ByVal LicenceKey As String, ByVal application As String, ByVal VersionMajor As Integer, ByVal VersionMinor As Integer, ByVal VersionRevision As Integer, ByVal WPID As String)
            Me.RegisterLicenceAsync(LicenceKey, application, VersionMajor, VersionMinor, VersionRevision, WPID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub RegisterLicenceAsync(ByVal LicenceKey As String, ByVal application As String, ByVal VersionMajor As Integer, ByVal VersionMinor As Integer, ByVal VersionRevision As Integer, ByVal WPID As String, ByVal userState As Object)
            If (Me.RegisterLicenceOperationCompleted Is Nothing) Then
                Me.RegisterLicenceOperationCompleted = AddressOf Me.OnRegisterLicenceOperationCompleted
            End If
            ' The argument array repeats the blocking method's order, so a change to the parameter
            ' list must be made here, in the blocking method and in the shorter overload.
            Me.InvokeAsync("RegisterLicence", New Object() {LicenceKey, application, VersionMajor, VersionMinor, VersionRevision, WPID}, Me.RegisterLicenceOperationCompleted, userState)
        End Sub
        
        Private Sub OnRegisterLicenceOperationCompleted(ByVal arg As Object)
            If (Not (Me.RegisterLicenceCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error, Cancelled and UserState are passed through unchanged, and the result
                ' string stays inside the event arguments until Result is read.
                RaiseEvent RegisterLicenceCompleted(Me, New RegisterLicenceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.licensing-hub.example/webservices/HelloWorld", RequestNamespace:="http://www.licensing-hub.example/webservices", ResponseNamespace:="http://www.licensing-hub.example/webservices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function HelloWorld() As <System.Xml.Serialization.XmlElementAttribute("HelloWorldResult")> String
            ' HelloWorld takes no arguments and returns one string, so a call depends only on the
            ' Url and credentials set on this instance.
            Dim results() As Object = Me.Invoke("HelloWorld", New Object(-1) {})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub HelloWorldAsync()
            Me.HelloWorldAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub HelloWorldAsync(ByVal userState As Object)
            If (Me.HelloWorldOperationCompleted Is Nothing) Then
                Me.HelloWorldOperationCompleted = AddressOf Me.OnHelloWorldOperationCompleted
            End If
            ' The empty array matches the operation's lack of parameters, and completion arrives
            ' through HelloWorldCompleted.
            Me.InvokeAsync("HelloWorld", New Object(-1) {}, Me.HelloWorldOperationCompleted, userState)
        End Sub
        
        Private Sub OnHelloWorldOperationCompleted(ByVal arg As Object)
            If (Not (Me.HelloWorldCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Same pattern as the other handlers: nothing is raised unless a handler is
                ' attached when the call completes.
                RaiseEvent HelloWorldCompleted(Me, New HelloWorldCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.licensing-hub.example/webservices/RegisterLogon", RequestNamespace:="http://www.licensing-hub.example/webservices", ResponseNamespace:="http://www.licensing-hub.example/webservices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RegisterLogon(ByVal application As String, ByVal VersionMajor As Integer, ByVal VersionMinor As Integer, ByVal VersionRevision As Integer, ByVal userName As String, ByVal RDPClientName As String, ByVal userDomain As String, ByVal computerName As String, ByVal LogonServer As String, ByVal MACAddress As String, ByVal RegistrationNumber As String, ByVal eMail As String) As <System.Xml.Serialization.XmlElementAttribute("RegisterLogonResult")> String
            ' Twelve values are sent in signature order: the application name and three version
            ' numbers, then the user and machine details. Invoke serializes each argument as an
            ' element named after its parameter, so renaming a parameter changes what is sent.
            Dim results() As Object = Me.Invoke("RegisterLogon", New Object() {application, VersionMajor, VersionMinor, VersionRevision, userName, RDPClientName, userDomain, computerName, LogonServer, MACAddress, RegistrationNumber, eMail})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub RegisterLogonAsync(ByVal application As String, ByVal VersionMajor As Integer, ByVal VersionMinor As Integer, ByVal VersionRevision As Integer, ByVal userName As String, ByVal RDPClientName As String, ByVal userDomain As String, ByVal computerName As String, ByVal LogonServer As String, ByVal MACAddress As String, ByVal RegistrationNumber As String, ByVal eMail As String)
            Me.RegisterLogonAsync(application, VersionMajor, VersionMinor, VersionRevision, userName, RDPClientName, userDomain, computerName, LogonServer, MACAddress, RegistrationNumber, eMail, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub RegisterLogonAsync(ByVal application As String, ByVal VersionMajor As Integer, ByVal VersionMinor As Integer, ByVal VersionRevision As Integer, ByVal userName As String, ByVal RDPClientName As String, ByVal userDomain As String, ByVal computerName As String, ByVal LogonServer As String, ByVal MACAddress As String, ByVal RegistrationNumber As String, ByVal eMail As String, ByVal userState As Object)
            If (Me.RegisterLogonOperationCompleted Is Nothing) Then
                Me.RegisterLogonOperationCompleted = AddressOf Me.OnRegisterLogonOperationCompleted
            End If
            ' The async form sends the same twelve values in the same order, so an edit to the
            ' parameter list must be made in the blocking method, in both overloads and in each
            ' argument array.
            Me.InvokeAsync("RegisterLogon", New Object() {application, VersionMajor, VersionMinor, VersionRevision, userName, RDPClientName, userDomain, computerName, LogonServer, MACAddress, RegistrationNumber, eMail}, Me.RegisterLogonOperationCompleted, userState)
        End Sub
        
        Private Sub OnRegisterLogonOperationCompleted(ByVal arg As Object)
            If (Not (Me.RegisterLogonCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' RegisterLogonCompletedEventArgs is built from the same four parts of the base
                ' class's completion data as the other operations.
                RaiseEvent RegisterLogonCompleted(Me, New RegisterLogonCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.licensing-hub.example/webservices/RequestAuth", RequestNamespace:="http://www.licensing-hub.example/webservices", ResponseNamespace:="http://www.licensing-hub.example/webservices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RequestAuth(ByVal application As String, ByVal VersionMajor As Integer, ByVal VersionMinor As Integer, ByVal VersionRevision As Integer, ByVal userName As String, ByVal RDPClientName As String, ByVal userDomain As String, ByVal computerName As String, ByVal LogonServer As String, ByVal PrimaryDNS As String, ByVal IPAddress As String, ByVal MACAddress As String, ByVal RegistrationNumber As String, ByVal eMail As String) As <System.Xml.Serialization.XmlElementAttribute("RequestAuthResult")> String
            ' Fourteen values are sent: the twelve that RegisterLogon takes plus PrimaryDNS and
            ' IPAddress. These two sit between LogonServer and MACAddress in both the signature
            ' and the array.
            Dim results() As Object = Me.Invoke("RequestAuth", New Object() {application, VersionMajor, VersionMinor, VersionRevision, userName, RDPClientName, userDomain, computerName, LogonServer, PrimaryDNS, IPAddress, MACAddress, RegistrationNumber, eMail})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub RequestAuthAsync(ByVal application As String, ByVal VersionMajor As Integer, ByVal VersionMinor As Integer, ByVal VersionRevision As Integer, ByVal userName As String, ByVal RDPClientName As String, ByVal userDomain As String, ByVal computerName As String, ByVal LogonServer As String, ByVal PrimaryDNS As String, ByVal IPAddress As String, ByVal MACAddress As String, ByVal RegistrationNumber As String, ByVal eMail As String)
            Me.RequestAuthAsync(application, VersionMajor, VersionMinor, VersionRevision, userName, RDPClientName, userDomain, computerName, LogonServer, PrimaryDNS, IPAddress, MACAddress, RegistrationNumber, eMail, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub RequestAuthAsync(ByVal application As String, ByVal VersionMajor As Integer, ByVal VersionMinor As Integer, ByVal VersionRevision As Integer, ByVal userName As String, ByVal RDPClientName As String, ByVal userDomain As String, ByVal computerName As String, ByVal LogonServer As String, ByVal PrimaryDNS As String, ByVal IPAddress As String, ByVal MACAddress As String, ByVal RegistrationNumber As String, ByVal eMail As String, ByVal userState As Object)
            If (Me.RequestAuthOperationCompleted Is Nothing) Then
                Me.RequestAuthOperationCompleted = AddressOf Me.OnRequestAuthOperationCompleted
            End If
            ' The same fourteen values in the same order as the blocking call; the result comes
            ' back through RequestAuthCompleted.
            Me.InvokeAsync("RequestAuth", New Object() {application, VersionMajor, VersionMinor, VersionRevision, userName, RDPClientName, userDomain, computerName, LogonServer, PrimaryDNS, IPAddress, MACAddress, RegistrationNumber, eMail}, Me.RequestAuthOperationCompleted, userState)
        End Sub
        
        Private Sub OnRequestAuthOperationCompleted(ByVal arg As Object)
            If (Not (Me.RequestAuthCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The handler reads the outcome through RequestAuthCompletedEventArgs, where Error
                ' and Cancelled should be checked before Result.
                RaiseEvent RequestAuthCompleted(Me, New RequestAuthCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            ' Cancels the pending async call that was started with this same userState object. The
            ' base class then reports that call through its Completed event with Cancelled set,
            ' and reading Result on those arguments throws.
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Decides whether an address counts as a local endpoint: the host name localhost, compared
        ''' without regard to case, on port 1024 or higher.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' A Nothing url gives False before any Uri is built.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' The Uri constructor throws for a relative or malformed address, and that exception
            ' reaches whoever set Url or constructed the proxy.
            Dim wsUri As System.Uri = New System.Uri(url)
            ' The port comes from the Uri, so an address with no port uses the scheme's default.
            ' An http address naming localhost with no port gets port 80 and returns False, while
            ' the same address with port 8080 returns True. A numeric loopback address also
            ' returns False, since only the host name text is compared.
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CheckServiceStatusCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the response values from OnCheckServiceStatusOperationCompleted; only index zero,
        ''' the string result, is read.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend keeps construction inside this assembly. The base class stores the error,
        ''' cancelled flag and user state that Result checks.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' RaiseExceptionIfNecessary throws before the array is touched: a
                ' TargetInvocationException wrapping Error if the call failed, or an
                ' InvalidOperationException if it was cancelled. Handlers should check Error and
                ' Cancelled first.
                Me.RaiseExceptionIfNecessary
                ' On success the string at index zero is returned, and a Nothing element yields
                ' Nothing.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CheckLicenceCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Response values for one CheckLicence call; index zero holds the licence check's string
        ''' result.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' As in the other event-args classes, a failed or cancelled CheckLicence call
                ' makes this getter throw instead of returning a value.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CheckServerLicenceCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Response values for one CheckServerLicence call, filled in by the proxy's completion
        ''' handler.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' A failed or cancelled call throws here, so the string at index zero is read only
                ' after a successful exchange.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class RegisterLicenceCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Response values for one RegisterLicence call; only the first element is read.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' The check comes first, so an error or cancellation is raised instead of an
                ' attempt to read a results array that may not hold a value.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class HelloWorldCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Response values for one HelloWorld call, handed over by OnHelloWorldOperationCompleted.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Throws for a failed or cancelled call; otherwise the getter returns the
                ' HelloWorld string from index zero.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
End Namespace
