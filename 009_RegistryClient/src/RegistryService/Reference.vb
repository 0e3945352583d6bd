' A SOAP client for a registration web service with three operations: AllowRunProgram checks a
' serial number, program ID, CPU and disk IDs and company name and returns an AllowType;
' SaveProgram sends registration and contact details; ClearRegistryInfo sends a CPU and disk ID
' pair. Each operation comes in three forms (blocking, Begin/End and event-based Async), and all
' of them hand an Object array of arguments to the base class's Invoke, BeginInvoke or
' InvokeAsync. The event-based form caches one completion callback per operation. That callback
' wraps the base class's InvokeCompletedEventArgs into a typed EventArgs and raises the matching
' Completed event. The Url and UseDefaultCredentials properties are shadowed so they share a flag:
' default credentials turned on automatically for a localhost endpoint are turned off again when
' the Url moves to a remote host.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace RegistryService
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="ServiceSoap", [Namespace]:="http://tempuri.org/WebService1/Service1")>  _
    Public Class Service
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Null until the first AllowRunProgramAsync call creates it; the same delegate is reused
        ''' for every later call.
        ''' </summary>
        Private AllowRunProgramOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SaveProgramOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ClearRegistryInfoOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' False only when the constructor turned default credentials on by itself for a local
        ''' endpoint. Any assignment through the UseDefaultCredentials property sets it to True.
        ''' While it is False, the Url setter may switch default credentials off again.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        Public Sub New()
            MyBase.New
            ' The endpoint comes from application settings, and this assignment runs through the
            ' shadowed Url setter below rather than straight into the base property.
            Me.Url = Global.RegistryClient.My.MySettings.Default.RGC_RegistryService_Service
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' The shadowed setter also sets the flag to True, so the next line must come after
                ' it to reset the flag to False.
                Me.UseDefaultCredentials = true
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' Credentials are cleared only when all three conditions hold: the current Url is
                ' local, nobody set the credentials explicitly, and the new Url is not local.
                ' Moving from localhost:8080 to server:80 clears them; moving from localhost:8080
                ' to localhost:9000 keeps them.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' This writes to MyBase directly so the explicit-set flag stays False.
                    MyBase.UseDefaultCredentials = false
                End If
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Any value assigned here counts as an explicit choice, and the Url setter will not
        ''' override it afterwards.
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
        
        Public Event AllowRunProgramCompleted As AllowRunProgramCompletedEventHandler
        
        Public Event SaveProgramCompleted As SaveProgramCompletedEventHandler
        
        Public Event ClearRegistryInfoCompleted As ClearRegistryInfoCompletedEventHandler
        
        ''' <summary>
        ''' Document/literal wrapped binding: the action and namespaces must match the service's
        ''' contract, or the server will not recognise the request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WebService1/Service1/AllowRunProgram", RequestNamespace:="http://tempuri.org/WebService1/Service1", ResponseNamespace:="http://tempuri.org/WebService1/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AllowRunProgram(ByVal SerialNumber As String, ByVal ProgramID As String, ByVal CpuID As String, ByVal HardID As String, ByVal CompanyName As String) As AllowType
            ' Invoke serializes these values in array order under the parameter names of the
            ' method named by the string. Reordering the array or renaming a parameter changes the
            ' request. The first element of the result array is the return value.
            Dim results() As Object = Me.Invoke("AllowRunProgram", New Object() {SerialNumber, ProgramID, CpuID, HardID, CompanyName})
            Return CType(results(0),AllowType)
        End Function
        
        ''' <summary>
        ''' Starts the call and returns at once. EndAllowRunProgram must get the IAsyncResult from
        ''' this call, and it raises any error from the request.
        ''' </summary>
        Public Function BeginAllowRunProgram(ByVal SerialNumber As String, ByVal ProgramID As String, ByVal CpuID As String, ByVal HardID As String, ByVal CompanyName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("AllowRunProgram", New Object() {SerialNumber, ProgramID, CpuID, HardID, CompanyName}, callback, asyncState)
        End Function
        
        Public Function EndAllowRunProgram(ByVal asyncResult As System.IAsyncResult) As AllowType
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),AllowType)
        End Function
        
        ''' <summary>
        ''' Same as the overload below, with no userState. Calls started without a userState cannot
        ''' be told apart when cancelling.
        ''' </summary>
        Public Overloads Sub AllowRunProgramAsync(ByVal SerialNumber As String, ByVal ProgramID As String, ByVal CpuID As String, ByVal HardID As String, ByVal CompanyName As String)
            Me.AllowRunProgramAsync(SerialNumber, ProgramID, CpuID, HardID, CompanyName, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based form: the result arrives through AllowRunProgramCompleted instead of a
        ''' return value.
        ''' </summary>
        Public Overloads Sub AllowRunProgramAsync(ByVal SerialNumber As String, ByVal ProgramID As String, ByVal CpuID As String, ByVal HardID As String, ByVal CompanyName As String, ByVal userState As Object)
            If (Me.AllowRunProgramOperationCompleted Is Nothing) Then
                Me.AllowRunProgramOperationCompleted = AddressOf Me.OnAllowRunProgramOperationCompleted
            End If
            ' The userState passed here is what CancelAsync matches against, and it is handed back
            ' in the event's UserState.
            Me.InvokeAsync("AllowRunProgram", New Object() {SerialNumber, ProgramID, CpuID, HardID, CompanyName}, Me.AllowRunProgramOperationCompleted, userState)
        End Sub
        
        Private Sub OnAllowRunProgramOperationCompleted(ByVal arg As Object)
            ' AllowRunProgramCompletedEvent is the hidden backing field of the event. With no
            ' subscribers, no EventArgs is built and the result, or any error, is dropped.
            If (Not (Me.AllowRunProgramCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AllowRunProgramCompleted(Me, New AllowRunProgramCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WebService1/Service1/SaveProgram", RequestNamespace:="http://tempuri.org/WebService1/Service1", ResponseNamespace:="http://tempuri.org/WebService1/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SaveProgram(ByVal SerialNumber As String, ByVal CpuID As String, ByVal HardID As String, ByVal CompanyName As String, ByVal Phone As String, ByVal Address As String, ByVal Email As String, ByVal UserName As String, ByVal Password As String) As Object
            ' Nine values, in the same order as the parameters, including UserName and Password,
            ' all sent in the request body. Whatever the service returns comes back untyped as
            ' Object.
            Dim results() As Object = Me.Invoke("SaveProgram", New Object() {SerialNumber, CpuID, HardID, CompanyName, Phone, Address, Email, UserName, Password})
            Return results(0)
        End Function
        
        Public Function BeginSaveProgram(ByVal SerialNumber As String, ByVal CpuID As String, ByVal HardID As String, ByVal CompanyName As String, ByVal Phone As String, ByVal Address As String, ByVal Email As String, ByVal UserName As String, ByVal Password As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SaveProgram", New Object() {SerialNumber, CpuID, HardID, CompanyName, Phone, Address, Email, UserName, Password}, callback, asyncState)
        End Function
        
        Public Function EndSaveProgram(ByVal asyncResult As System.IAsyncResult) As Object
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return results(0)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState, so the call cannot be singled out later by CancelAsync.
        ''' </summary>
        Public Overloads Sub SaveProgramAsync(ByVal SerialNumber As String, ByVal CpuID As String, ByVal HardID As String, ByVal CompanyName As String, ByVal Phone As String, ByVal Address As String, ByVal Email As String, ByVal UserName As String, ByVal Password As String)
            Me.SaveProgramAsync(SerialNumber, CpuID, HardID, CompanyName, Phone, Address, Email, UserName, Password, Nothing)
        End Sub
        
        Public Overloads Sub SaveProgramAsync(ByVal SerialNumber As String, ByVal CpuID As String, ByVal HardID As String, ByVal CompanyName As String, ByVal Phone As String, ByVal Address As String, ByVal Email As String, ByVal UserName As String, ByVal Password As String, ByVal userState As Object)
            If (Me.SaveProgramOperationCompleted Is Nothing) Then
                Me.SaveProgramOperationCompleted = AddressOf Me.OnSaveProgramOperationCompleted
            End If
            ' Completion comes back through OnSaveProgramOperationCompleted, which is created once
            ' on the first call and reused.
            Me.InvokeAsync("SaveProgram", New Object() {SerialNumber, CpuID, HardID, CompanyName, Phone, Address, Email, UserName, Password}, Me.SaveProgramOperationCompleted, userState)
        End Sub
        
        Private Sub OnSaveProgramOperationCompleted(ByVal arg As Object)
            ' Without subscribers, the outcome of the asynchronous SaveProgram call is discarded.
            If (Not (Me.SaveProgramCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SaveProgramCompleted(Me, New SaveProgramCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WebService1/Service1/ClearRegistryInfo", RequestNamespace:="http://tempuri.org/WebService1/Service1", ResponseNamespace:="http://tempuri.org/WebService1/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ClearRegistryInfo(ByVal CpuID As String, ByVal HardID As String) As Object
            ' The machine is identified only by the CPU and disk IDs; the service's return value
            ' comes back as Object.
            Dim results() As Object = Me.Invoke("ClearRegistryInfo", New Object() {CpuID, HardID})
            Return results(0)
        End Function
        
        Public Function BeginClearRegistryInfo(ByVal CpuID As String, ByVal HardID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ClearRegistryInfo", New Object() {CpuID, HardID}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must be given the IAsyncResult from BeginClearRegistryInfo; errors from the call surface
        ''' here.
        ''' </summary>
        Public Function EndClearRegistryInfo(ByVal asyncResult As System.IAsyncResult) As Object
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return results(0)
        End Function
        
        Public Overloads Sub ClearRegistryInfoAsync(ByVal CpuID As String, ByVal HardID As String)
            Me.ClearRegistryInfoAsync(CpuID, HardID, Nothing)
        End Sub
        
        Public Overloads Sub ClearRegistryInfoAsync(ByVal CpuID As String, ByVal HardID As String, ByVal userState As Object)
            If (Me.ClearRegistryInfoOperationCompleted Is Nothing) Then
                Me.ClearRegistryInfoOperationCompleted = AddressOf Me.OnClearRegistryInfoOperationCompleted
            End If
            ' Same pattern as the other Async methods: a cached completion delegate and an
            ' optional userState for cancellation.
            Me.InvokeAsync("ClearRegistryInfo", New Object() {CpuID, HardID}, Me.ClearRegistryInfoOperationCompleted, userState)
        End Sub
        
        Private Sub OnClearRegistryInfoOperationCompleted(ByVal arg As Object)
            ' The event is raised only when at least one handler is attached.
            If (Not (Me.ClearRegistryInfoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ClearRegistryInfoCompleted(Me, New ClearRegistryInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Cancels a pending InvokeAsync call started with a matching userState. Its Completed
        ''' event then reports Cancelled as True.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Decides whether a Url points to a service on this machine; the constructor and the Url
        ''' setter use it to manage default credentials.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                ' Null or empty input returns False before any Uri is built.
                Return false
            End If
            ' A malformed or relative string makes the Uri constructor throw a UriFormatException,
            ' which propagates to the constructor or the Url setter.
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
    ''' <summary>
    ''' Carries the outcome of AllowRunProgramAsync. The error, cancelled flag and userState go to
    ''' the base class; the raw result array is kept here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AllowRunProgramCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the service's reply, with the return value at index 0; it stays null when the call
        ''' failed.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' RaiseExceptionIfNecessary throws if the call failed or was cancelled, so handlers should
        ''' check Error and Cancelled before reading Result.
        ''' </summary>
        Public ReadOnly Property Result() As AllowType
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),AllowType)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SaveProgramCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the untyped reply from SaveProgram, with the return value at index 0.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Throws instead of returning if the call failed or was cancelled.
        ''' </summary>
        Public ReadOnly Property Result() As Object
            Get
                Me.RaiseExceptionIfNecessary
                Return Me.results(0)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ClearRegistryInfoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the untyped reply from ClearRegistryInfo at index 0.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Throws on a failed or cancelled call, as the other Result properties do.
        ''' </summary>
        Public ReadOnly Property Result() As Object
            Get
                Me.RaiseExceptionIfNecessary
                Return Me.results(0)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Signature that handlers of AllowRunProgramCompleted must match; sender is the Service
    ''' instance that started the call.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub AllowRunProgramCompletedEventHandler(ByVal sender As Object, ByVal e As AllowRunProgramCompletedEventArgs)
    
    ''' <summary>
    ''' Handler signature for SaveProgramCompleted.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub SaveProgramCompletedEventHandler(ByVal sender As Object, ByVal e As SaveProgramCompletedEventArgs)
    
    ''' <summary>
    ''' Handler signature for ClearRegistryInfoCompleted.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub ClearRegistryInfoCompletedEventHandler(ByVal sender As Object, ByVal e As ClearRegistryInfoCompletedEventArgs)
    
    ''' <summary>
    ''' XmlSerializer reads and writes this enum by member name, so the names must match the service
    ''' schema exactly. An unknown name in a response fails deserialization instead of becoming a
    ''' number.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/WebService1/Service1")>  _
    Public Enum AllowType
        
        Allow = 0
        
        NotAllow = 1
        
        NotValidSerialNumber = 2
        
        ExistForOtherComputer = 3
        
        RegisteredBefore = 4
    End Enum
End Namespace
