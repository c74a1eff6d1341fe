' Provides a WCF client proxy for a remote account-checking service whose contract is IKtoPruef.
' Each operation is reachable in two ways. A message-level method, hidden from normal editor
' listings, passes a request object straight to the underlying channel. A flat overload builds
' that request object from individual arguments, calls the message-level method through the
' interface, then copies the response fields into ByRef output arguments and returns one field as
' the function result. Task-returning methods forward request objects unchanged and do no
' unpacking, except the flat SearchAsync, which only builds the request. Channel creation, opening
' and endpoint resolution are all left to ClientBase.
Option Strict On
Option Explicit On


Namespace WebKtoPruefS
    
    ''' <summary>
    ''' ClientBase supplies the Channel of type IKtoPruef; it is created on first use from the
    ''' endpoint chosen at construction. The caller owns the proxy and must close or abort it when
    ''' done.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class KtoPruefClient
        Inherits System.ServiceModel.ClientBase(Of TestWebService.WebKtoPruefS.IKtoPruef)
        Implements TestWebService.WebKtoPruefS.IKtoPruef
        
        ''' <summary>
        ''' Takes the endpoint from the application configuration; ClientBase fails if the
        ''' configuration does not contain exactly one usable endpoint for this contract.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects a configured endpoint by its name, for use when the configuration holds several
        ''' endpoints for the contract.
        ''' </summary>
        Public Sub New(endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Uses the named endpoint's binding and behaviors but sends to the given address, given as
        ''' a URI string, in place of the configured one.
        ''' </summary>
        Public Sub New(endpointConfigurationName As String, remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as above, with the address already given as an EndpointAddress.
        ''' </summary>
        Public Sub New(endpointConfigurationName As String, remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Needs no configuration at all: the caller supplies both the binding and the address.
        ''' </summary>
        Public Sub New(binding As System.ServiceModel.Channels.Binding, remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Message-level form: the request is sent as is, and the response comes back whole, with
        ''' every field still wrapped. The flat overload below calls this method through the
        ''' interface.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function TestBlzKto(ByVal request As TestBlzKtoRequest) As TestBlzKtoResponse Implements IKtoPruef.TestBlzKto
            Return MyBase.Channel.TestBlzKto(request)
        End Function
        
        ''' <summary>
        ''' Copies the seven inputs into a TestBlzKtoRequest, makes one blocking call, then fills
        ''' the five ByRef outputs and returns the response's Result. If the call throws, no output
        ''' has been assigned yet, so the caller's variables keep their earlier values.
        ''' </summary>
        Public Function TestBlzKto(ByVal UN As String, ByVal PW As String, ByVal Blz As String, ByVal Kto As String, ByVal C As String, ByVal Id As Integer, ByVal Name As String, <System.Runtime.InteropServices.OutAttribute()> ByRef ResultText As String, <System.Runtime.InteropServices.OutAttribute()> ByRef BankName As String, <System.Runtime.InteropServices.OutAttribute()> ByRef NewBlz As String, <System.Runtime.InteropServices.OutAttribute()> ByRef Iban As String, <System.Runtime.InteropServices.OutAttribute()> ByRef Bic As String) As Integer
            Dim request As TestBlzKtoRequest = New TestBlzKtoRequest
            request.UN = UN
            request.PW = PW
            request.Blz = Blz
            request.Kto = Kto
            request.C = C
            request.Id = Id
            request.Name = Name
            ' The cast to IKtoPruef routes the call to the message-level implementation above,
            ' which forwards it to the channel.
            Dim retVal As TestBlzKtoResponse = CType(Me,IKtoPruef).TestBlzKto(request)
            ' Each output gets the matching response field. Result is not copied into an output;
            ' it becomes the return value instead.
            ResultText = retVal.ResultText
            BankName = retVal.BankName
            NewBlz = retVal.NewBlz
            Iban = retVal.Iban
            Bic = retVal.Bic
            Return retVal.Result
        End Function
        
        ''' <summary>
        ''' Returns the channel's task directly; callers read the fields from the awaited
        ''' TestBlzKtoResponse themselves.
        ''' </summary>
        Public Function TestBlzKtoAsync(ByVal request As TestBlzKtoRequest) As System.Threading.Tasks.Task(Of TestBlzKtoResponse) Implements IKtoPruef.TestBlzKtoAsync
            Return MyBase.Channel.TestBlzKtoAsync(request)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function TestIban(ByVal request As TestIbanRequest) As TestIbanResponse Implements IKtoPruef.TestIban
            Return MyBase.Channel.TestIban(request)
        End Function
        
        ''' <summary>
        ''' Works like the TestBlzKto overload, but IbanIn goes into the request and IbanOut
        ''' receives the response's IbanOut. The other outputs map one to one by name.
        ''' </summary>
        Public Function TestIban(ByVal UN As String, ByVal PW As String, ByVal IbanIn As String, ByVal Id As Integer, ByVal Name As String, <System.Runtime.InteropServices.OutAttribute()> ByRef ResultText As String, <System.Runtime.InteropServices.OutAttribute()> ByRef BankName As String, <System.Runtime.InteropServices.OutAttribute()> ByRef NewBlz As String, <System.Runtime.InteropServices.OutAttribute()> ByRef IbanOut As String, <System.Runtime.InteropServices.OutAttribute()> ByRef Bic As String) As Integer
            Dim request As TestIbanRequest = New TestIbanRequest
            request.UN = UN
            request.PW = PW
            request.IbanIn = IbanIn
            request.Id = Id
            request.Name = Name
            Dim retVal As TestIbanResponse = CType(Me,IKtoPruef).TestIban(request)
            ResultText = retVal.ResultText
            BankName = retVal.BankName
            NewBlz = retVal.NewBlz
            IbanOut = retVal.IbanOut
            Bic = retVal.Bic
            Return retVal.Result
        End Function
        
        Public Function TestIbanAsync(ByVal request As TestIbanRequest) As System.Threading.Tasks.Task(Of TestIbanResponse) Implements IKtoPruef.TestIbanAsync
            Return MyBase.Channel.TestIbanAsync(request)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function TestIbanBic(ByVal request As TestIbanBicRequest) As TestIbanBicResponse Implements IKtoPruef.TestIbanBic
            Return MyBase.Channel.TestIbanBic(request)
        End Function
        
        ''' <summary>
        ''' Sends both IbanIn and BicIn. It receives bank names for each separately and three
        ''' integer service fields, for nine outputs in all, and returns Result.
        ''' </summary>
        Public Function TestIbanBic(ByVal UN As String, ByVal PW As String, ByVal IbanIn As String, ByVal BicIn As String, ByVal Id As Integer, ByVal Name As String, <System.Runtime.InteropServices.OutAttribute()> ByRef ResultText As String, <System.Runtime.InteropServices.OutAttribute()> ByRef BankNameIban As String, <System.Runtime.InteropServices.OutAttribute()> ByRef BankNameBic As String, <System.Runtime.InteropServices.OutAttribute()> ByRef NewBlz As String, <System.Runtime.InteropServices.OutAttribute()> ByRef IbanOut As String, <System.Runtime.InteropServices.OutAttribute()> ByRef BicOut As String, <System.Runtime.InteropServices.OutAttribute()> ByRef ServiceSCT As Integer, <System.Runtime.InteropServices.OutAttribute()> ByRef ServiceSDD As Integer, <System.Runtime.InteropServices.OutAttribute()> ByRef ServiceB2B As Integer) As Integer
            Dim request As TestIbanBicRequest = New TestIbanBicRequest
            request.UN = UN
            request.PW = PW
            request.IbanIn = IbanIn
            request.BicIn = BicIn
            request.Id = Id
            request.Name = Name
            Dim retVal As TestIbanBicResponse = CType(Me,IKtoPruef).TestIbanBic(request)
            ResultText = retVal.ResultText
            BankNameIban = retVal.BankNameIban
            BankNameBic = retVal.BankNameBic
            NewBlz = retVal.NewBlz
            IbanOut = retVal.IbanOut
            BicOut = retVal.BicOut
            ServiceSCT = retVal.ServiceSCT
            ServiceSDD = retVal.ServiceSDD
            ServiceB2B = retVal.ServiceB2B
            Return retVal.Result
        End Function
        
        Public Function TestIbanBicAsync(ByVal request As TestIbanBicRequest) As System.Threading.Tasks.Task(Of TestIbanBicResponse) Implements IKtoPruef.TestIbanBicAsync
            Return MyBase.Channel.TestIbanBicAsync(request)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function TestBic(ByVal request As TestBicRequest) As TestBicResponse Implements IKtoPruef.TestBic
            Return MyBase.Channel.TestBic(request)
        End Function
        
        ''' <summary>
        ''' Unlike the other flat overloads, this one returns the response's BankName as the
        ''' function result rather than an integer code. Its only outputs are the three service
        ''' fields.
        ''' </summary>
        Public Function TestBic(ByVal UN As String, ByVal PW As String, ByVal Bic As String, <System.Runtime.InteropServices.OutAttribute()> ByRef ServiceSCT As Integer, <System.Runtime.InteropServices.OutAttribute()> ByRef ServiceSDD As Integer, <System.Runtime.InteropServices.OutAttribute()> ByRef ServiceB2B As Integer) As String
            Dim request As TestBicRequest = New TestBicRequest
            request.UN = UN
            request.PW = PW
            request.Bic = Bic
            Dim retVal As TestBicResponse = CType(Me,IKtoPruef).TestBic(request)
            ServiceSCT = retVal.ServiceSCT
            ServiceSDD = retVal.ServiceSDD
            ServiceB2B = retVal.ServiceB2B
            Return retVal.BankName
        End Function
        
        Public Function TestBicAsync(ByVal request As TestBicRequest) As System.Threading.Tasks.Task(Of TestBicResponse) Implements IKtoPruef.TestBicAsync
            Return MyBase.Channel.TestBicAsync(request)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function TestCc(ByVal request As TestCcRequest) As TestCcResponse Implements IKtoPruef.TestCc
            Return MyBase.Channel.TestCc(request)
        End Function
        
        ''' <summary>
        ''' The shortest wrapper: Cc goes in, ResultText comes out, and Result is returned.
        ''' </summary>
        Public Function TestCc(ByVal UN As String, ByVal PW As String, ByVal Cc As String, <System.Runtime.InteropServices.OutAttribute()> ByRef ResultText As String) As Integer
            Dim request As TestCcRequest = New TestCcRequest
            request.UN = UN
            request.PW = PW
            request.Cc = Cc
            Dim retVal As TestCcResponse = CType(Me,IKtoPruef).TestCc(request)
            ResultText = retVal.ResultText
            Return retVal.Result
        End Function
        
        Public Function TestCcAsync(ByVal request As TestCcRequest) As System.Threading.Tasks.Task(Of TestCcResponse) Implements IKtoPruef.TestCcAsync
            Return MyBase.Channel.TestCcAsync(request)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Search(ByVal request As SearchRequest) As SearchResponse Implements IKtoPruef.Search
            Return MyBase.Channel.Search(request)
        End Function
        
        ''' <summary>
        ''' Returns the response's string array as it stands; no outputs are involved.
        ''' </summary>
        Public Function Search(ByVal UN As String, ByVal PW As String, ByVal SearchString As String, ByVal C As String, ByVal Fragments As Integer) As String()
            Dim request As SearchRequest = New SearchRequest
            request.UN = UN
            request.PW = PW
            request.SearchString = SearchString
            request.C = C
            request.Fragments = Fragments
            Dim retVal As SearchResponse = CType(Me,IKtoPruef).Search(request)
            ' The brackets are needed because return is a Visual Basic keyword used here as a
            ' member name.
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Hidden like the other message-level methods because a flat overload with the same name
        ''' exists below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SearchAsync(ByVal request As SearchRequest) As System.Threading.Tasks.Task(Of SearchResponse) Implements IKtoPruef.SearchAsync
            Return MyBase.Channel.SearchAsync(request)
        End Function
        
        ''' <summary>
        ''' Builds the same request as the blocking Search but returns a Task of the whole
        ''' SearchResponse, not a string array. Callers must read its [return] member after
        ''' awaiting.
        ''' </summary>
        Public Function SearchAsync(ByVal UN As String, ByVal PW As String, ByVal SearchString As String, ByVal C As String, ByVal Fragments As Integer) As System.Threading.Tasks.Task(Of SearchResponse)
            Dim request As SearchRequest = New SearchRequest
            request.UN = UN
            request.PW = PW
            request.SearchString = SearchString
            request.C = C
            request.Fragments = Fragments
            ' Goes through the interface so the request reaches the message-level SearchAsync and
            ' then the channel.
            Return CType(Me,IKtoPruef).SearchAsync(request)
        End Function
    End Class
End Namespace
