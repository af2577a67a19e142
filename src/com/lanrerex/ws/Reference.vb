' Calls two SOAP operations on a remote web service, HelloWorld and InsertToBoot, each either
' synchronously or asynchronously, through one client class. Synchronous calls pass their
' arguments to the base class's Invoke as an ordered object array and cast the first returned
' element. Asynchronous calls go through InvokeAsync with a cached callback, which raises the
' matching Completed event carrying a typed event-args object. The client also records whether
' UseDefaultCredentials was set explicitly, so that moving the endpoint off a localhost address
' can switch off credentials that were only turned on automatically.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.lanrerex.ws
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="Service1Soap", [Namespace]:="http://www.lanrerex.com/")>  _
    Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        Private HelloWorldOperationCompleted As System.Threading.SendOrPostCallback
        
        Private InsertToBootOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' True once a caller has chosen the credentials setting; while false, the Url setter may
        ''' clear default credentials that the constructor enabled.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        ''' <summary>
        ''' Reads the endpoint from application settings, then turns on default credentials only
        ''' when that endpoint is a localhost URL on port 1024 or above.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.Url = My.MySettings.Default.winNoPCommerceMaint_com_lanrerex_ws_Service1
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                Me.UseDefaultCredentials = true
                ' The shadowed UseDefaultCredentials setter on the previous line marks the setting
                ' as explicit, so the flag is put back to false here to keep the choice automatic.
                ' Swapping these two lines would stop later Url changes from clearing it.
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' A non-local starting endpoint counts as an explicit choice, so later Url changes
                ' never touch the credentials.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' Default credentials are cleared only when all three hold: the old URL was local,
                ' nobody set credentials explicitly, and the new URL is not local. For example,
                ' moving from localhost:8080 to a remote host clears them, but moving between two
                ' localhost ports keeps them.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Writes through MyBase so the explicit flag stays false.
                    MyBase.UseDefaultCredentials = false
                End If
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Any assignment through this property, even of the current value, marks the setting as
        ''' explicit and so protects it from the Url setter.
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
        
        Public Event HelloWorldCompleted As HelloWorldCompletedEventHandler
        
        Public Event InsertToBootCompleted As InsertToBootCompletedEventHandler
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.lanrerex.com/HelloWorld", RequestNamespace:="http://www.lanrerex.com/", ResponseNamespace:="http://www.lanrerex.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function HelloWorld() As String
            ' HelloWorld takes no arguments, so it sends a zero-length array.
            Dim results() As Object = Me.Invoke("HelloWorld", New Object(-1) {})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub HelloWorldAsync()
            Me.HelloWorldAsync(Nothing)
        End Sub
        
        Public Overloads Sub HelloWorldAsync(ByVal userState As Object)
            ' The callback delegate is created once on first use and reused by every later
            ' asynchronous HelloWorld call.
            If (Me.HelloWorldOperationCompleted Is Nothing) Then
                Me.HelloWorldOperationCompleted = AddressOf Me.OnHelloWorldOperationCompleted
            End If
            Me.InvokeAsync("HelloWorld", New Object(-1) {}, Me.HelloWorldOperationCompleted, userState)
        End Sub
        
        Private Sub OnHelloWorldOperationCompleted(ByVal arg As Object)
            ' HelloWorldCompletedEvent is the event's hidden backing field, so no event args are
            ' built when no handler is attached.
            If (Not (Me.HelloWorldCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent HelloWorldCompleted(Me, New HelloWorldCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.lanrerex.com/InsertToBoot", RequestNamespace:="http://www.lanrerex.com/", ResponseNamespace:="http://www.lanrerex.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function InsertToBoot(ByVal tmpProductname As Object, ByVal tmpProductVersion As Object, ByVal tmpIP As Object, ByVal tmpHostname As Object, ByVal tmpDomainName As Object, ByVal tmpRegKey As Object, ByVal tmpOSVersion As Object, ByVal tmpIsLicensed As Object) As Boolean
            ' The values travel by position, so this order must match the service's parameter
            ' order. With Option Strict Off, the Object result is converted to Boolean when it is
            ' returned.
            Dim results() As Object = Me.Invoke("InsertToBoot", New Object() {tmpProductname, tmpProductVersion, tmpIP, tmpHostname, tmpDomainName, tmpRegKey, tmpOSVersion, tmpIsLicensed})
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub InsertToBootAsync(ByVal tmpProductname As Object, ByVal tmpProductVersion As Object, ByVal tmpIP As Object, ByVal tmpHostname As Object, ByVal tmpDomainName As Object, ByVal tmpRegKey As Object, ByVal tmpOSVersion As Object, ByVal tmpIsLicensed As Object)
            Me.InsertToBootAsync(tmpProductname, tmpProductVersion, tmpIP, tmpHostname, tmpDomainName, tmpRegKey, tmpOSVersion, tmpIsLicensed, Nothing)
        End Sub
        
        Public Overloads Sub InsertToBootAsync(ByVal tmpProductname As Object, ByVal tmpProductVersion As Object, ByVal tmpIP As Object, ByVal tmpHostname As Object, ByVal tmpDomainName As Object, ByVal tmpRegKey As Object, ByVal tmpOSVersion As Object, ByVal tmpIsLicensed As Object, ByVal userState As Object)
            ' As with HelloWorld, one cached callback serves every asynchronous InsertToBoot call.
            If (Me.InsertToBootOperationCompleted Is Nothing) Then
                Me.InsertToBootOperationCompleted = AddressOf Me.OnInsertToBootOperationCompleted
            End If
            Me.InvokeAsync("InsertToBoot", New Object() {tmpProductname, tmpProductVersion, tmpIP, tmpHostname, tmpDomainName, tmpRegKey, tmpOSVersion, tmpIsLicensed}, Me.InsertToBootOperationCompleted, userState)
        End Sub
        
        Private Sub OnInsertToBootOperationCompleted(ByVal arg As Object)
            ' Skips building event args when nothing is subscribed to InsertToBootCompleted.
            If (Not (Me.InsertToBootCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent InsertToBootCompleted(Me, New InsertToBootCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Cancels the pending call started with this same userState object. Its Completed event
        ''' then reports Cancelled.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Treats only a localhost host on port 1024 or higher as local, compared
        ''' case-insensitively. So localhost:8080 is local, while localhost on port 80 or any other
        ''' host is not. A null URL returns false.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' A string that is not an absolute URI makes the Uri constructor throw, so the
            ' exception reaches the constructor or the Url setter.
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class HelloWorldCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Keeps the raw result array from the invoke so that Result can read it later.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' RaiseExceptionIfNecessary throws when the call failed or was cancelled, so the results
        ''' array is read only after a successful call.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class InsertToBootCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Works like HelloWorldCompletedEventArgs.Result, but converts the first result to Boolean
        ''' and raises any stored error or cancellation first.
        ''' </summary>
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Handlers receive the client as sender and should check Error or Cancelled before reading
    ''' Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub HelloWorldCompletedEventHandler(ByVal sender As Object, ByVal e As HelloWorldCompletedEventArgs)
    
    ''' <summary>
    ''' Signature for InsertToBootCompleted handlers. Reading Result rethrows any failure, just as
    ''' in the HelloWorld handler.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub InsertToBootCompletedEventHandler(ByVal sender As Object, ByVal e As InsertToBootCompletedEventArgs)
    
End Namespace
