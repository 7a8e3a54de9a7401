Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Namespace com.galriro.www
    
    ''' <summary>
    ''' Client proxy for the two SOAP operations at the service namespace. Each public call passes
    ''' the operation name and an argument array to SoapHttpClientProtocol's Invoke or InvokeAsync.
    ''' The base class builds the request, and the results come back as an object array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="WebServicesSoap", [Namespace]:="http://www.galriro.com/webservices")>  _
    Public Class WebServices
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Completion delegate is created on the first VersionCheckAsync call and reused
        ''' afterwards, so every InvokeAsync gets the same callback instance.
        ''' </summary>
        Private VersionCheckOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CheckKeyOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This flag is False only while default credentials were switched on automatically by the
        ''' constructor for a local URL. That lets the Url setter switch them back off without
        ''' overriding a caller's own choice.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        '''<remarks/>
        Public Sub New()
            MyBase.New
            ' Assigning through the shadowed Url property, not MyBase.Url, so the credential rule
            ' in its setter applies from the start.
            Me.Url = Global.Keyword_Expander.My.MySettings.Default.Keyword_Expander_com_galriro_www_WebServices
            ' A localhost address on port 1024 or above gets the current Windows credentials
            ' automatically.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                Me.UseDefaultCredentials = true
                ' The flag must be reset after the assignment above, because the
                ' UseDefaultCredentials setter always sets it to True.
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' For a non-local URL the flag is set so that a later Url change never clears
                ' credentials.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' Credentials are cleared only when all three hold: the old URL was local,
                ' credentials were set automatically, and the new URL is not local. For example,
                ' moving from localhost port 8080 to a remote host turns them off.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    MyBase.UseDefaultCredentials = false
                End If
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Shadowed so that any explicit assignment is recorded, which stops the Url setter from
        ''' undoing it.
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
        Public Event VersionCheckCompleted As VersionCheckCompletedEventHandler
        
        '''<remarks/>
        Public Event CheckKeyCompleted As CheckKeyCompletedEventHandler
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.galriro.com/webservices/VersionCheck", RequestNamespace:="http://www.galriro.com/webservices", ResponseNamespace:="http://www.galriro.com/webservices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function VersionCheck(ByVal ProductID As String) As VersionInfo
            ' Invoke blocks until the response arrives or Timeout elapses, and throws on transport
            ' or SOAP faults. Element 0 holds the operation's return value.
            Dim results() As Object = Me.Invoke("VersionCheck", New Object() {ProductID})
            Return CType(results(0),VersionInfo)
        End Function
        
        '''<remarks/>
        Public Overloads Sub VersionCheckAsync(ByVal ProductID As String)
            Me.VersionCheckAsync(ProductID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub VersionCheckAsync(ByVal ProductID As String, ByVal userState As Object)
            If (Me.VersionCheckOperationCompleted Is Nothing) Then
                Me.VersionCheckOperationCompleted = AddressOf Me.OnVersionCheckOperationCompleted
            End If
            ' Returns at once; OnVersionCheckOperationCompleted runs when the call finishes, and
            ' userState is handed back unchanged.
            Me.InvokeAsync("VersionCheck", New Object() {ProductID}, Me.VersionCheckOperationCompleted, userState)
        End Sub
        
        Private Sub OnVersionCheckOperationCompleted(ByVal arg As Object)
            ' VersionCheckCompletedEvent is the event's backing field and is Nothing when no
            ' handler is attached, so no args are built then.
            If (Not (Me.VersionCheckCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Result, error, cancellation flag and userState are copied straight from the
                ' base-class completion args.
                RaiseEvent VersionCheckCompleted(Me, New VersionCheckCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.galriro.com/webservices/CheckKey", RequestNamespace:="http://www.galriro.com/webservices", ResponseNamespace:="http://www.galriro.com/webservices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CheckKey(ByVal ProductCode As String, ByVal RegName As String, ByVal ComputerName As String) As Long
            Dim results() As Object = Me.Invoke("CheckKey", New Object() {ProductCode, RegName, ComputerName})
            ' The Long is what OnlineKeyCheck treats as a Date.ToBinary value for the licence
            ' expiry.
            Return CType(results(0),Long)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CheckKeyAsync(ByVal ProductCode As String, ByVal RegName As String, ByVal ComputerName As String)
            Me.CheckKeyAsync(ProductCode, RegName, ComputerName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CheckKeyAsync(ByVal ProductCode As String, ByVal RegName As String, ByVal ComputerName As String, ByVal userState As Object)
            If (Me.CheckKeyOperationCompleted Is Nothing) Then
                Me.CheckKeyOperationCompleted = AddressOf Me.OnCheckKeyOperationCompleted
            End If
            Me.InvokeAsync("CheckKey", New Object() {ProductCode, RegName, ComputerName}, Me.CheckKeyOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Same pattern as OnVersionCheckOperationCompleted: nothing is raised unless a
        ''' CheckKeyCompleted handler is attached.
        ''' </summary>
        Private Sub OnCheckKeyOperationCompleted(ByVal arg As Object)
            If (Not (Me.CheckKeyCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CheckKeyCompleted(Me, New CheckKeyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            ' Cancels a pending async call started with the same userState object.
            MyBase.CancelAsync(userState)
        End Sub
        
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' A Nothing URL returns False here instead of reaching the Uri constructor.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' A relative or malformed URL makes this constructor throw, and nothing here catches
            ' it.
            Dim wsUri As System.Uri = New System.Uri(url)
            ' Both tests must pass, and the host comparison ignores case. So a localhost URL on
            ' port 8080 is local, on port 80 it is not, and a numeric loopback address never
            ' matches the name.
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
End Namespace
