' Wraps a SOAP service as a client class. Each remote operation can be called two ways. A blocking
' method returns the typed first result. A pair of Async overloads starts the call in the
' background and later raises a matching Completed event. The blocking path runs method, then
' Invoke, then a cast of results(0). The asynchronous path runs Async overload, then InvokeAsync
' with a per-operation callback created on first use, then a private completion handler, then
' RaiseEvent. The endpoint comes from application settings at construction, and the shadowed Url
' and UseDefaultCredentials properties share one flag that decides whether default credentials
' stay on when the endpoint moves off a local high-port host.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace belvibex_connexions
    
    ''' <summary>
    ''' Derives from SoapHttpClientProtocol, so envelope building, HTTP transport, timeouts, proxy
    ''' and cookies come from the base class. This class only maps each operation name and argument
    ''' list onto Invoke and InvokeAsync, under the binding named in the WebServiceBinding
    ''' attribute.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.9037.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="belvibex_sessionsBinding", [Namespace]:="urn:belvibex_sessions")>  _
    Public Class belvibex_sessions
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Completion callback for the asynchronous form of belvibex_check. It stays Nothing until
        ''' the first belvibex_checkAsync call creates it, and later calls reuse it. The ten fields
        ''' below follow the same rule for their own operations.
        ''' </summary>
        Private belvibex_checkOperationCompleted As System.Threading.SendOrPostCallback
        
        Private belvibex_aOperationCompleted As System.Threading.SendOrPostCallback
        
        Private belvibex_vOperationCompleted As System.Threading.SendOrPostCallback
        
        Private belvibex_wOperationCompleted As System.Threading.SendOrPostCallback
        
        Private belvibex_autovOperationCompleted As System.Threading.SendOrPostCallback
        
        Private belvibex_numserieOperationCompleted As System.Threading.SendOrPostCallback
        
        Private belvibex_nungsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private belvibex_uservOperationCompleted As System.Threading.SendOrPostCallback
        
        Private belvibex_userrOperationCompleted As System.Threading.SendOrPostCallback
        
        Private belvibex_useraOperationCompleted As System.Threading.SendOrPostCallback
        
        Private belvibex_useruOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Records whether UseDefaultCredentials was chosen by the caller rather than switched on
        ''' automatically for a local endpoint. Only the Url setter reads it: while it is False,
        ''' moving from a local endpoint to a non-local one turns default credentials back off.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        Public Sub New()
            MyBase.New
            ' Assigning through Me.Url runs the shadowed setter below, not just the base property.
            Me.Url = My.MySettings.Default.belviBex_ma_belvibex_www_belvibex_sessions
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                Me.UseDefaultCredentials = true
                ' Must come after the assignment above, because the UseDefaultCredentials setter
                ' always sets the flag to True. Resetting it here marks the credentials as
                ' automatic, so a later Url change to a remote host can turn them off again.
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' For a non-local endpoint the flag is True from the start, so the Url setter
                ' never clears UseDefaultCredentials on its own for this instance.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows rather than overrides the base Url, so the credential logic runs only when the
        ''' property is reached through a reference typed as this class. Code holding the object as
        ''' SoapHttpClientProtocol sets the base Url directly and bypasses it.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Writes the base property directly so the flag stays False; going through
                    ' Me.UseDefaultCredentials would mark the choice as explicit.
                    MyBase.UseDefaultCredentials = false
                End If
                ' The old URL is tested before this assignment, so these steps cannot be reordered
                ' without losing the check.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Shadowed like Url: any assignment through this class counts as an explicit choice, even
        ''' assigning the value it already holds.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                ' From here on, the Url setter no longer changes UseDefaultCredentials for any
                ' later endpoint change.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        ''' <summary>
        ''' Raised from Onxedis_checkOperationCompleted when a belvibex_checkAsync call ends. VB
        ''' backs each event with a hidden field named after it plus Event, which the completion
        ''' handlers test for Nothing. The other ten events pair with their operations the same way.
        ''' </summary>
        Public Event belvibex_checkCompleted As belvibex_checkCompletedEventHandler
        
        Public Event belvibex_aCompleted As belvibex_aCompletedEventHandler
        
        Public Event belvibex_vCompleted As belvibex_vCompletedEventHandler
        
        Public Event belvibex_wCompleted As belvibex_wCompletedEventHandler
        
        Public Event belvibex_autovCompleted As belvibex_autovCompletedEventHandler
        
        Public Event belvibex_numserieCompleted As belvibex_numserieCompletedEventHandler
        
        Public Event belvibex_nungsCompleted As belvibex_nungsCompletedEventHandler
        
        Public Event belvibex_uservCompleted As belvibex_uservCompletedEventHandler
        
        Public Event belvibex_userrCompleted As belvibex_userrCompletedEventHandler
        
        Public Event belvibex_useraCompleted As belvibex_useraCompletedEventHandler
        
        Public Event belvibex_useruCompleted As belvibex_useruCompletedEventHandler
        
        ''' <summary>
        ''' The SoapRpcMethod attribute fixes the SOAP action and the request and response
        ''' namespaces. With Literal use, arguments travel as plain XML elements named after the
        ''' parameters, so renaming a parameter changes what is sent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:belvibex_checkwsdl#belvibex_check", RequestNamespace:="urn:belvibex_checkwsdl", ResponseNamespace:="urn:belvibex_checkwsdl", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function belvibex_check(ByVal c As String) As <System.Xml.Serialization.XmlElementAttribute("return")> Boolean
            ' Invoke blocks until the response arrives and returns the return value plus any out
            ' values as an object array. A SOAP fault or transport error surfaces as an exception
            ' instead of a result.
            Dim results() As Object = Me.Invoke("belvibex_check", New Object() {c})
            ' With Option Strict Off this conversion is checked only at run time. A missing return
            ' value (Nothing) converts to False rather than failing.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing state object, so the completion event carries UserState Nothing
        ''' and CancelAsync cannot single this call out.
        ''' </summary>
        Public Overloads Sub belvibex_checkAsync(ByVal c As String)
            Me.belvibex_checkAsync(c, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState comes back unchanged in the completion event and is the key CancelAsync
        ''' matches on. SoapHttpClientProtocol needs a distinct state object for each of several
        ''' calls pending at the same time.
        ''' </summary>
        Public Overloads Sub belvibex_checkAsync(ByVal c As String, ByVal userState As Object)
            ' The delegate is built once per client instance and reused, so repeated asynchronous
            ' calls share one callback.
            If (Me.belvibex_checkOperationCompleted Is Nothing) Then
                Me.belvibex_checkOperationCompleted = AddressOf Me.Onxedis_checkOperationCompleted
            End If
            ' InvokeAsync returns at once. The base class later runs the callback through the
            ' synchronization context current when this call started, so in a UI program the event
            ' fires on the UI thread.
            Me.InvokeAsync("belvibex_check", New Object() {c}, Me.belvibex_checkOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once for each finished asynchronous belvibex_check call, whether it succeeded,
        ''' failed or was cancelled.
        ''' </summary>
        Private Sub Onxedis_checkOperationCompleted(ByVal arg As Object)
            ' When no handler is attached, no event arguments are built and the call's outcome is
            ' discarded.
            If (Not (Me.belvibex_checkCompletedEvent) Is Nothing) Then
                ' Results holds the same object array Invoke would have returned. Error carries
                ' any exception instead of throwing it.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' On this path no exception reaches the caller, so the error and cancellation flag
                ' passed here are the only signs of failure a handler gets.
                RaiseEvent belvibex_checkCompleted(Me, New belvibex_checkCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Eight string arguments are sent in exactly this order. [if] needs brackets because If is
        ''' a VB keyword; the brackets are not part of the element name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:belvibex_awsdl#belvibex_a", RequestNamespace:="urn:belvibex_awsdl", ResponseNamespace:="urn:belvibex_awsdl", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function belvibex_a(ByVal u As String, ByVal t As String, ByVal m As String, ByVal v As String, ByVal o As String, ByVal [if] As String, ByVal [sty] As String, ByVal c As String) As <System.Xml.Serialization.XmlElementAttribute("return")> Boolean
            ' The array order must match the parameter order of the signature, because Invoke
            ' pairs values with the declared parameters by position.
            Dim results() As Object = Me.Invoke("belvibex_a", New Object() {u, t, m, v, o, [if], [sty], c})
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub belvibex_aAsync(ByVal u As String, ByVal t As String, ByVal m As String, ByVal v As String, ByVal o As String, ByVal [if] As String, ByVal [sty] As String, ByVal c As String)
            Me.belvibex_aAsync(u, t, m, v, o, [if], [sty], c, Nothing)
        End Sub
        
        Public Overloads Sub belvibex_aAsync(ByVal u As String, ByVal t As String, ByVal m As String, ByVal v As String, ByVal o As String, ByVal [if] As String, ByVal [sty] As String, ByVal c As String, ByVal userState As Object)
            If (Me.belvibex_aOperationCompleted Is Nothing) Then
                Me.belvibex_aOperationCompleted = AddressOf Me.Onxedis_aOperationCompleted
            End If
            ' Builds the argument array in the same order as the blocking belvibex_a, since both
            ' send the same operation.
            Me.InvokeAsync("belvibex_a", New Object() {u, t, m, v, o, [if], [sty], c}, Me.belvibex_aOperationCompleted, userState)
        End Sub
        
        Private Sub Onxedis_aOperationCompleted(ByVal arg As Object)
            If (Not (Me.belvibex_aCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent belvibex_aCompleted(Me, New belvibex_aCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns an Integer, unlike the Boolean operations beside it.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:belvibex_vwsdl#belvibex_v", RequestNamespace:="urn:belvibex_vwsdl", ResponseNamespace:="urn:belvibex_vwsdl", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function belvibex_v(ByVal l As String, ByVal m As String, ByVal u As String, ByVal c As String) As <System.Xml.Serialization.XmlElementAttribute("return")> Integer
            Dim results() As Object = Me.Invoke("belvibex_v", New Object() {l, m, u, c})
            ' A missing return value converts to 0 here, so a zero result and an absent one look
            ' the same.
            Return CType(results(0),Integer)
        End Function
        
        Public Overloads Sub belvibex_vAsync(ByVal l As String, ByVal m As String, ByVal u As String, ByVal c As String)
            Me.belvibex_vAsync(l, m, u, c, Nothing)
        End Sub
        
        Public Overloads Sub belvibex_vAsync(ByVal l As String, ByVal m As String, ByVal u As String, ByVal c As String, ByVal userState As Object)
            If (Me.belvibex_vOperationCompleted Is Nothing) Then
                Me.belvibex_vOperationCompleted = AddressOf Me.Onxedis_vOperationCompleted
            End If
            ' Same lazy callback and state handling as belvibex_checkAsync, with the four values
            ' in the blocking order.
            Me.InvokeAsync("belvibex_v", New Object() {l, m, u, c}, Me.belvibex_vOperationCompleted, userState)
        End Sub
        
        Private Sub Onxedis_vOperationCompleted(ByVal arg As Object)
            If (Not (Me.belvibex_vCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent belvibex_vCompleted(Me, New belvibex_vCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the same four arguments in the same order as belvibex_v, but returns a Boolean.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:belvibex_wwsdl#belvibex_w", RequestNamespace:="urn:belvibex_wwsdl", ResponseNamespace:="urn:belvibex_wwsdl", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function belvibex_w(ByVal l As String, ByVal m As String, ByVal u As String, ByVal c As String) As <System.Xml.Serialization.XmlElementAttribute("return")> Boolean
            Dim results() As Object = Me.Invoke("belvibex_w", New Object() {l, m, u, c})
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub belvibex_wAsync(ByVal l As String, ByVal m As String, ByVal u As String, ByVal c As String)
            Me.belvibex_wAsync(l, m, u, c, Nothing)
        End Sub
        
        Public Overloads Sub belvibex_wAsync(ByVal l As String, ByVal m As String, ByVal u As String, ByVal c As String, ByVal userState As Object)
            If (Me.belvibex_wOperationCompleted Is Nothing) Then
                Me.belvibex_wOperationCompleted = AddressOf Me.Onxedis_wOperationCompleted
            End If
            ' Sends l, m, u, c in the same order as the blocking belvibex_w.
            Me.InvokeAsync("belvibex_w", New Object() {l, m, u, c}, Me.belvibex_wOperationCompleted, userState)
        End Sub
        
        Private Sub Onxedis_wOperationCompleted(ByVal arg As Object)
            If (Not (Me.belvibex_wCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent belvibex_wCompleted(Me, New belvibex_wCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Uses the request and response namespace of belvibex_v, with its own action name
        ''' belvibex_autov.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:belvibex_vwsdl#belvibex_autov", RequestNamespace:="urn:belvibex_vwsdl", ResponseNamespace:="urn:belvibex_vwsdl", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function belvibex_autov(ByVal m As String, ByVal u As String, ByVal c As String) As <System.Xml.Serialization.XmlElementAttribute("return")> String
            Dim results() As Object = Me.Invoke("belvibex_autov", New Object() {m, u, c})
            ' A String result passes through unchanged. Nothing from the service stays Nothing
            ' rather than becoming an empty string.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub belvibex_autovAsync(ByVal m As String, ByVal u As String, ByVal c As String)
            Me.belvibex_autovAsync(m, u, c, Nothing)
        End Sub
        
        Public Overloads Sub belvibex_autovAsync(ByVal m As String, ByVal u As String, ByVal c As String, ByVal userState As Object)
            If (Me.belvibex_autovOperationCompleted Is Nothing) Then
                Me.belvibex_autovOperationCompleted = AddressOf Me.Onxedis_autovOperationCompleted
            End If
            ' Same three values, in the same order, as the blocking form.
            Me.InvokeAsync("belvibex_autov", New Object() {m, u, c}, Me.belvibex_autovOperationCompleted, userState)
        End Sub
        
        Private Sub Onxedis_autovOperationCompleted(ByVal arg As Object)
            If (Not (Me.belvibex_autovCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent belvibex_autovCompleted(Me, New belvibex_autovCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same three arguments and String result as belvibex_autov, under its own namespace.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:belvibex_numseriewsdl#belvibex_numserie", RequestNamespace:="urn:belvibex_numseriewsdl", ResponseNamespace:="urn:belvibex_numseriewsdl", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function belvibex_numserie(ByVal m As String, ByVal u As String, ByVal c As String) As <System.Xml.Serialization.XmlElementAttribute("return")> String
            Dim results() As Object = Me.Invoke("belvibex_numserie", New Object() {m, u, c})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub belvibex_numserieAsync(ByVal m As String, ByVal u As String, ByVal c As String)
            Me.belvibex_numserieAsync(m, u, c, Nothing)
        End Sub
        
        Public Overloads Sub belvibex_numserieAsync(ByVal m As String, ByVal u As String, ByVal c As String, ByVal userState As Object)
            If (Me.belvibex_numserieOperationCompleted Is Nothing) Then
                Me.belvibex_numserieOperationCompleted = AddressOf Me.Onxedis_numserieOperationCompleted
            End If
            ' Follows the same callback pattern as the other Async overloads.
            Me.InvokeAsync("belvibex_numserie", New Object() {m, u, c}, Me.belvibex_numserieOperationCompleted, userState)
        End Sub
        
        Private Sub Onxedis_numserieOperationCompleted(ByVal arg As Object)
            If (Not (Me.belvibex_numserieCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent belvibex_numserieCompleted(Me, New belvibex_numserieCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:belvibex_numseriewsdl#belvibex_numserie", RequestNamespace:="urn:belvibex_numseriewsdl", ResponseNamespace:="urn:belvibex_numseriewsdl", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function belvibex_nungs(ByVal m As String, ByVal l As String, ByVal u As String, ByVal c As String) As <System.Xml.Serialization.XmlElementAttribute("return")> String
            ' The argument order is m, l, u, c. This differs from belvibex_v and belvibex_w, which
            ' take l before m.
            Dim results() As Object = Me.Invoke("belvibex_nungs", New Object() {m, l, u, c})
            ' As with the other String operations, an absent value comes back as Nothing.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub belvibex_nungsAsync(ByVal m As String, ByVal l As String, ByVal u As String, ByVal c As String)
            Me.belvibex_nungsAsync(m, l, u, c, Nothing)
        End Sub
        
        Public Overloads Sub belvibex_nungsAsync(ByVal m As String, ByVal l As String, ByVal u As String, ByVal c As String, ByVal userState As Object)
            If (Me.belvibex_nungsOperationCompleted Is Nothing) Then
                Me.belvibex_nungsOperationCompleted = AddressOf Me.Onxedis_nungsOperationCompleted
            End If
            ' The asynchronous form keeps the m, l, u, c order of the blocking form.
            Me.InvokeAsync("belvibex_nungs", New Object() {m, l, u, c}, Me.belvibex_nungsOperationCompleted, userState)
        End Sub
        
        Private Sub Onxedis_nungsOperationCompleted(ByVal arg As Object)
            If (Not (Me.belvibex_nungsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent belvibex_nungsCompleted(Me, New belvibex_nungsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes two arguments and returns an Integer. belvibex_userr takes the same pair but
        ''' returns a String.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:belvibex_uservwsdl#belvibex_userv", RequestNamespace:="urn:belvibex_uservwsdl", ResponseNamespace:="urn:belvibex_uservwsdl", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function belvibex_userv(ByVal u As String, ByVal c As String) As <System.Xml.Serialization.XmlElementAttribute("return")> Integer
            Dim results() As Object = Me.Invoke("belvibex_userv", New Object() {u, c})
            ' Nothing converts to 0 here.
            Return CType(results(0),Integer)
        End Function
        
        Public Overloads Sub belvibex_uservAsync(ByVal u As String, ByVal c As String)
            Me.belvibex_uservAsync(u, c, Nothing)
        End Sub
        
        Public Overloads Sub belvibex_uservAsync(ByVal u As String, ByVal c As String, ByVal userState As Object)
            If (Me.belvibex_uservOperationCompleted Is Nothing) Then
                Me.belvibex_uservOperationCompleted = AddressOf Me.Onxedis_uservOperationCompleted
            End If
            ' Sends u then c, matching the blocking call.
            Me.InvokeAsync("belvibex_userv", New Object() {u, c}, Me.belvibex_uservOperationCompleted, userState)
        End Sub
        
        Private Sub Onxedis_uservOperationCompleted(ByVal arg As Object)
            If (Not (Me.belvibex_uservCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent belvibex_uservCompleted(Me, New belvibex_uservCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same two arguments as belvibex_userv, but the String result is passed back without
        ''' conversion.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:belvibex_userrwsdl#belvibex_userr", RequestNamespace:="urn:belvibex_userrwsdl", ResponseNamespace:="urn:belvibex_userrwsdl", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function belvibex_userr(ByVal u As String, ByVal c As String) As <System.Xml.Serialization.XmlElementAttribute("return")> String
            Dim results() As Object = Me.Invoke("belvibex_userr", New Object() {u, c})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub belvibex_userrAsync(ByVal u As String, ByVal c As String)
            Me.belvibex_userrAsync(u, c, Nothing)
        End Sub
        
        Public Overloads Sub belvibex_userrAsync(ByVal u As String, ByVal c As String, ByVal userState As Object)
            If (Me.belvibex_userrOperationCompleted Is Nothing) Then
                Me.belvibex_userrOperationCompleted = AddressOf Me.Onxedis_userrOperationCompleted
            End If
            ' Sends the same pair as the blocking belvibex_userr.
            Me.InvokeAsync("belvibex_userr", New Object() {u, c}, Me.belvibex_userrOperationCompleted, userState)
        End Sub
        
        Private Sub Onxedis_userrOperationCompleted(ByVal arg As Object)
            If (Not (Me.belvibex_userrCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent belvibex_userrCompleted(Me, New belvibex_userrCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Seven string arguments, sent in this order. belvibex_useru below keeps every position
        ''' after the first.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:belvibex_userawsdl#belvibex_usera", RequestNamespace:="urn:belvibex_userawsdl", ResponseNamespace:="urn:belvibex_userawsdl", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function belvibex_usera(ByVal u As String, ByVal em As String, ByVal n As String, ByVal p As String, ByVal f As String, ByVal s As String, ByVal c As String) As <System.Xml.Serialization.XmlElementAttribute("return")> Boolean
            ' Values are sent positionally, so swapping two parameters of the same type would
            ' compile and silently send them under the wrong names.
            Dim results() As Object = Me.Invoke("belvibex_usera", New Object() {u, em, n, p, f, s, c})
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub belvibex_useraAsync(ByVal u As String, ByVal em As String, ByVal n As String, ByVal p As String, ByVal f As String, ByVal s As String, ByVal c As String)
            Me.belvibex_useraAsync(u, em, n, p, f, s, c, Nothing)
        End Sub
        
        Public Overloads Sub belvibex_useraAsync(ByVal u As String, ByVal em As String, ByVal n As String, ByVal p As String, ByVal f As String, ByVal s As String, ByVal c As String, ByVal userState As Object)
            If (Me.belvibex_useraOperationCompleted Is Nothing) Then
                Me.belvibex_useraOperationCompleted = AddressOf Me.Onxedis_useraOperationCompleted
            End If
            ' The asynchronous array must list the seven values in the blocking order.
            Me.InvokeAsync("belvibex_usera", New Object() {u, em, n, p, f, s, c}, Me.belvibex_useraOperationCompleted, userState)
        End Sub
        
        Private Sub Onxedis_useraOperationCompleted(ByVal arg As Object)
            If (Not (Me.belvibex_useraCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent belvibex_useraCompleted(Me, New belvibex_useraCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:belvibex_useruwsdl#belvibex_useru", RequestNamespace:="urn:belvibex_useruwsdl", ResponseNamespace:="urn:belvibex_useruwsdl", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function belvibex_useru(ByVal id As String, ByVal em As String, ByVal n As String, ByVal p As String, ByVal f As String, ByVal s As String, ByVal c As String) As <System.Xml.Serialization.XmlElementAttribute("return")> Boolean
            ' Same layout as belvibex_usera except that the first value is an id instead of u.
            Dim results() As Object = Me.Invoke("belvibex_useru", New Object() {id, em, n, p, f, s, c})
            ' Like the other Boolean operations, an absent value reads as False.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub belvibex_useruAsync(ByVal id As String, ByVal em As String, ByVal n As String, ByVal p As String, ByVal f As String, ByVal s As String, ByVal c As String)
            Me.belvibex_useruAsync(id, em, n, p, f, s, c, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same lazy callback and userState handling as the other Async overloads.
        ''' </summary>
        Public Overloads Sub belvibex_useruAsync(ByVal id As String, ByVal em As String, ByVal n As String, ByVal p As String, ByVal f As String, ByVal s As String, ByVal c As String, ByVal userState As Object)
            If (Me.belvibex_useruOperationCompleted Is Nothing) Then
                Me.belvibex_useruOperationCompleted = AddressOf Me.Onxedis_useruOperationCompleted
            End If
            Me.InvokeAsync("belvibex_useru", New Object() {id, em, n, p, f, s, c}, Me.belvibex_useruOperationCompleted, userState)
        End Sub
        
        Private Sub Onxedis_useruOperationCompleted(ByVal arg As Object)
            ' Handlers of belvibex_useruCompleted get the outcome only through the event arguments
            ' built below.
            If (Not (Me.belvibex_useruCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent belvibex_useruCompleted(Me, New belvibex_useruCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The base CancelAsync is protected. This public shadow passes straight through to it so
        ''' callers can cancel a pending asynchronous call by the state object they supplied when
        ''' starting it.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' Rejects Nothing before the Uri constructor sees it.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' The Uri constructor throws for text that is not an absolute URI, so a malformed
            ' settings value or Url assignment fails here.
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            ' Any other host or a low port leaves default credentials under the caller's control.
            Return false
        End Function
    End Class
    
End Namespace
