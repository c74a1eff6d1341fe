' Wraps the remote KtoPruef operations in a WCF client proxy, so callers can run each check with
' request and response message objects or with flat argument lists. Each flat overload builds a
' request object from its arguments and passes it to the interface method of the same name, which
' hands it to the channel supplied by ClientBase. The flat overload then copies the response
' fields back into ByRef arguments and its return value. The asynchronous methods skip this
' unpacking and return the channel's task directly, so callers await the whole response object.
' The constructor chosen fixes which endpoint, binding and address the channel uses.
Namespace WebKtoPruef
    
    ''' <summary>
    ''' Deriving from ClientBase gives channel creation, opening and closing from the framework.
    ''' Implementing the interface as well lets the flat overloads reach the message-based methods
    ''' through a cast to that interface.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class KtoPruefClient
        Inherits System.ServiceModel.ClientBase(Of TestWebService.WebKtoPruef.IKtoPruef)
        Implements TestWebService.WebKtoPruef.IKtoPruef
        
        ''' <summary>
        ''' Takes endpoint, binding and address entirely from the application configuration for this
        ''' contract.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects a named endpoint element from configuration, for when the configuration lists
        ''' several endpoints for the same contract.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Keeps binding and behaviour from the named configuration entry but replaces its address
        ''' with the given URI string.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string variant, except that the address arrives as an EndpointAddress
        ''' object.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the client without any configuration entry, so binding and address must both be
        ''' supplied in code.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Message-contract form: passes the request object unchanged to the channel and returns
        ''' the response object. The Advanced attribute keeps it out of default editor completion
        ''' lists, so callers see the flat overload below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function TestBlzKto(ByVal request As TestWebService.WebKtoPruef.TestBlzKtoRequest) As TestWebService.WebKtoPruef.TestBlzKtoResponse Implements TestWebService.WebKtoPruef.IKtoPruef.TestBlzKto
            Return MyBase.Channel.TestBlzKto(request)
        End Function
        
        ''' <summary>
        ''' Flat form of TestBlzKto: Blz, Kto, C, Id and Name go into one TestBlzKtoRequest together
        ''' with UN and PW. Five strings come back through ByRef arguments, and the integer Result
        ''' is the return value. If the remote call throws, the exception leaves this method before
        ''' any ByRef argument is written, so the caller's variables keep their earlier values.
        ''' </summary>
        Public Function TestBlzKto(ByVal UN As String, ByVal PW As String, ByVal Blz As String, ByVal Kto As String, ByVal C As String, ByVal Id As Integer, ByVal Name As String, ByRef ResultText As String, ByRef BankName As String, ByRef NewBlz As String, ByRef Iban As String, ByRef Bic As String) As Integer
            Dim inValue As TestWebService.WebKtoPruef.TestBlzKtoRequest = New TestWebService.WebKtoPruef.TestBlzKtoRequest()
            inValue.UN = UN
            inValue.PW = PW
            inValue.Blz = Blz
            inValue.Kto = Kto
            inValue.C = C
            inValue.Id = Id
            inValue.Name = Name
            ' Going through the interface lands the call on the method that implements the
            ' contract, which forwards to the channel; changes to that method affect this path
            ' too.
            Dim retVal As TestWebService.WebKtoPruef.TestBlzKtoResponse = CType(Me,TestWebService.WebKtoPruef.IKtoPruef).TestBlzKto(inValue)
            ResultText = retVal.ResultText
            BankName = retVal.BankName
            NewBlz = retVal.NewBlz
            Iban = retVal.Iban
            Bic = retVal.Bic
            ' Result is returned as received and no value is checked here, so any meaning of the
            ' code is left to the caller.
            Return retVal.Result
        End Function
        
        ''' <summary>
        ''' Returns the channel's task as is: the caller gets the full TestBlzKtoResponse, and the
        ''' async path does no flat unpacking.
        ''' </summary>
        Public Function TestBlzKtoAsync(ByVal request As TestWebService.WebKtoPruef.TestBlzKtoRequest) As System.Threading.Tasks.Task(Of TestWebService.WebKtoPruef.TestBlzKtoResponse) Implements TestWebService.WebKtoPruef.IKtoPruef.TestBlzKtoAsync
            Return MyBase.Channel.TestBlzKtoAsync(request)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function TestIban(ByVal request As TestWebService.WebKtoPruef.TestIbanRequest) As TestWebService.WebKtoPruef.TestIbanResponse Implements TestWebService.WebKtoPruef.IKtoPruef.TestIban
            Return MyBase.Channel.TestIban(request)
        End Function
        
        ''' <summary>
        ''' Same pattern as TestBlzKto, with a single IbanIn in place of Blz, Kto and C. The
        ''' response's IbanOut is a separate field from the input, so a caller who needs to know
        ''' whether they differ must compare them.
        ''' </summary>
        Public Function TestIban(ByVal UN As String, ByVal PW As String, ByVal IbanIn As String, ByVal Id As Integer, ByVal Name As String, ByRef ResultText As String, ByRef BankName As String, ByRef NewBlz As String, ByRef IbanOut As String, ByRef Bic As String) As Integer
            Dim inValue As TestWebService.WebKtoPruef.TestIbanRequest = New TestWebService.WebKtoPruef.TestIbanRequest()
            inValue.UN = UN
            inValue.PW = PW
            inValue.IbanIn = IbanIn
            inValue.Id = Id
            inValue.Name = Name
            Dim retVal As TestWebService.WebKtoPruef.TestIbanResponse = CType(Me,TestWebService.WebKtoPruef.IKtoPruef).TestIban(inValue)
            ResultText = retVal.ResultText
            BankName = retVal.BankName
            NewBlz = retVal.NewBlz
            IbanOut = retVal.IbanOut
            Bic = retVal.Bic
            Return retVal.Result
        End Function
        
        Public Function TestIbanAsync(ByVal request As TestWebService.WebKtoPruef.TestIbanRequest) As System.Threading.Tasks.Task(Of TestWebService.WebKtoPruef.TestIbanResponse) Implements TestWebService.WebKtoPruef.IKtoPruef.TestIbanAsync
            Return MyBase.Channel.TestIbanAsync(request)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function TestIbanBic(ByVal request As TestWebService.WebKtoPruef.TestIbanBicRequest) As TestWebService.WebKtoPruef.TestIbanBicResponse Implements TestWebService.WebKtoPruef.IKtoPruef.TestIbanBic
            Return MyBase.Channel.TestIbanBic(request)
        End Function
        
        ''' <summary>
        ''' Widest flat overload. Besides the text fields it returns two bank names, BankNameIban
        ''' and BankNameBic, and the three integers ServiceSCT, ServiceSDD and ServiceB2B. The
        ''' argument order follows the response fields, and swapping two of the adjacent Integer
        ''' arguments would still compile.
        ''' </summary>
        Public Function TestIbanBic(ByVal UN As String, ByVal PW As String, ByVal IbanIn As String, ByVal BicIn As String, ByVal Id As Integer, ByVal Name As String, ByRef ResultText As String, ByRef BankNameIban As String, ByRef BankNameBic As String, ByRef NewBlz As String, ByRef IbanOut As String, ByRef BicOut As String, ByRef ServiceSCT As Integer, ByRef ServiceSDD As Integer, ByRef ServiceB2B As Integer) As Integer
            Dim inValue As TestWebService.WebKtoPruef.TestIbanBicRequest = New TestWebService.WebKtoPruef.TestIbanBicRequest()
            inValue.UN = UN
            inValue.PW = PW
            inValue.IbanIn = IbanIn
            inValue.BicIn = BicIn
            inValue.Id = Id
            inValue.Name = Name
            ' The response is read only after this synchronous call returns, and nothing here
            ' catches faults raised by the channel.
            Dim retVal As TestWebService.WebKtoPruef.TestIbanBicResponse = CType(Me,TestWebService.WebKtoPruef.IKtoPruef).TestIbanBic(inValue)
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
        
        Public Function TestIbanBicAsync(ByVal request As TestWebService.WebKtoPruef.TestIbanBicRequest) As System.Threading.Tasks.Task(Of TestWebService.WebKtoPruef.TestIbanBicResponse) Implements TestWebService.WebKtoPruef.IKtoPruef.TestIbanBicAsync
            Return MyBase.Channel.TestIbanBicAsync(request)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function TestBic(ByVal request As TestWebService.WebKtoPruef.TestBicRequest) As TestWebService.WebKtoPruef.TestBicResponse Implements TestWebService.WebKtoPruef.IKtoPruef.TestBic
            Return MyBase.Channel.TestBic(request)
        End Function
        
        ''' <summary>
        ''' Unlike the other flat overloads, this one returns BankName as its value instead of an
        ''' integer Result, because TestBicResponse has no Result or ResultText field. The three
        ''' service integers come back by reference.
        ''' </summary>
        Public Function TestBic(ByVal UN As String, ByVal PW As String, ByVal Bic As String, ByRef ServiceSCT As Integer, ByRef ServiceSDD As Integer, ByRef ServiceB2B As Integer) As String
            Dim inValue As TestWebService.WebKtoPruef.TestBicRequest = New TestWebService.WebKtoPruef.TestBicRequest()
            inValue.UN = UN
            inValue.PW = PW
            inValue.Bic = Bic
            Dim retVal As TestWebService.WebKtoPruef.TestBicResponse = CType(Me,TestWebService.WebKtoPruef.IKtoPruef).TestBic(inValue)
            ServiceSCT = retVal.ServiceSCT
            ServiceSDD = retVal.ServiceSDD
            ServiceB2B = retVal.ServiceB2B
            Return retVal.BankName
        End Function
        
        Public Function TestBicAsync(ByVal request As TestWebService.WebKtoPruef.TestBicRequest) As System.Threading.Tasks.Task(Of TestWebService.WebKtoPruef.TestBicResponse) Implements TestWebService.WebKtoPruef.IKtoPruef.TestBicAsync
            Return MyBase.Channel.TestBicAsync(request)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function TestCc(ByVal request As TestWebService.WebKtoPruef.TestCcRequest) As TestWebService.WebKtoPruef.TestCcResponse Implements TestWebService.WebKtoPruef.IKtoPruef.TestCc
            Return MyBase.Channel.TestCc(request)
        End Function
        
        ''' <summary>
        ''' Smallest check: only UN, PW and Cc are sent, and only ResultText and the integer Result
        ''' come back.
        ''' </summary>
        Public Function TestCc(ByVal UN As String, ByVal PW As String, ByVal Cc As String, ByRef ResultText As String) As Integer
            Dim inValue As TestWebService.WebKtoPruef.TestCcRequest = New TestWebService.WebKtoPruef.TestCcRequest()
            inValue.UN = UN
            inValue.PW = PW
            inValue.Cc = Cc
            Dim retVal As TestWebService.WebKtoPruef.TestCcResponse = CType(Me,TestWebService.WebKtoPruef.IKtoPruef).TestCc(inValue)
            ResultText = retVal.ResultText
            Return retVal.Result
        End Function
        
        Public Function TestCcAsync(ByVal request As TestWebService.WebKtoPruef.TestCcRequest) As System.Threading.Tasks.Task(Of TestWebService.WebKtoPruef.TestCcResponse) Implements TestWebService.WebKtoPruef.IKtoPruef.TestCcAsync
            Return MyBase.Channel.TestCcAsync(request)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function Search(ByVal request As TestWebService.WebKtoPruef.SearchRequest) As TestWebService.WebKtoPruef.SearchResponse Implements TestWebService.WebKtoPruef.IKtoPruef.Search
            Return MyBase.Channel.Search(request)
        End Function
        
        ''' <summary>
        ''' Returns the response's string array directly, with no Nothing or length check on it.
        ''' </summary>
        Public Function Search(ByVal UN As String, ByVal PW As String, ByVal SearchString As String, ByVal C As String, ByVal Fragments As Integer) As String()
            Dim inValue As TestWebService.WebKtoPruef.SearchRequest = New TestWebService.WebKtoPruef.SearchRequest()
            inValue.UN = UN
            inValue.PW = PW
            inValue.SearchString = SearchString
            inValue.C = C
            inValue.Fragments = Fragments
            Dim retVal As TestWebService.WebKtoPruef.SearchResponse = CType(Me,TestWebService.WebKtoPruef.IKtoPruef).Search(inValue)
            ' The brackets are needed because return is a Visual Basic keyword used here as a
            ' field name.
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Unlike the other message-contract async methods, this one is marked Advanced, so editors
        ''' offer the flat SearchAsync below instead.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SearchAsync(ByVal request As TestWebService.WebKtoPruef.SearchRequest) As System.Threading.Tasks.Task(Of TestWebService.WebKtoPruef.SearchResponse) Implements TestWebService.WebKtoPruef.IKtoPruef.SearchAsync
            Return MyBase.Channel.SearchAsync(request)
        End Function
        
        ''' <summary>
        ''' The only async operation with a flat overload. It fills the request the same way as
        ''' Search but returns the task of the whole SearchResponse, so callers read [return] from
        ''' the awaited result themselves.
        ''' </summary>
        Public Function SearchAsync(ByVal UN As String, ByVal PW As String, ByVal SearchString As String, ByVal C As String, ByVal Fragments As Integer) As System.Threading.Tasks.Task(Of TestWebService.WebKtoPruef.SearchResponse)
            Dim inValue As TestWebService.WebKtoPruef.SearchRequest = New TestWebService.WebKtoPruef.SearchRequest()
            inValue.UN = UN
            inValue.PW = PW
            inValue.SearchString = SearchString
            inValue.C = C
            inValue.Fragments = Fragments
            Return CType(Me,TestWebService.WebKtoPruef.IKtoPruef).SearchAsync(inValue)
        End Function
    End Class
End Namespace
