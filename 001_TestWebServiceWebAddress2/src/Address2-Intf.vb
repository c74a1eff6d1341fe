' A SOAP client for a remote service with five operations, each callable synchronously or as a
' Task. IAddress2 declares the wire contract: the SOAP Action for each operation, RPC style and
' encoded XmlSerializer formatting. Address2Client derives from ClientBase, so the base class owns
' the channel that every call goes through. The client must be built with an endpoint, either from
' configuration or from a binding and address, before any operation is called. For most operations
' a convenience overload copies plain arguments into a request object, sends it through the
' interface member, and unwraps the response.
Option Strict Off
Option Explicit On


''' <summary>
''' ConfigurationName is the contract name that an endpoint in the application configuration must
''' use for the parameterless and name-based client constructors to find it. Namespace sets the XML
''' namespace of the SOAP messages.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://webservices.addresses.example/", ConfigurationName:="WebAddress2.IAddress2")>  _
Public Interface IAddress2
    
    ''' <summary>
    ''' Action is the SOAP action sent with the request, and ReplyAction "*" accepts a reply with
    ''' any action. The serializer format uses RPC style with SOAP encoding, and SupportFaults lets
    ''' SOAP faults come back as fault exceptions. ServiceKnownType registers TAlterOrt so the
    ''' serializer can read that type where the message declares another.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:Address2Intf-IAddress2#CheckPlzOrt", ReplyAction:="*"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(TAlterOrt)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded)>  _
    Function CheckPlzOrt(ByVal request As CheckPlzOrtRequest) As CheckPlzOrtResponse
    
    ''' <summary>
    ''' Uses the same Action as CheckPlzOrt, so it sends the same SOAP message. Only the synchronous
    ''' declaration carries the format and known-type attributes.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:Address2Intf-IAddress2#CheckPlzOrt", ReplyAction:="*")>  _
    Function CheckPlzOrtAsync(ByVal request As CheckPlzOrtRequest) As System.Threading.Tasks.Task(Of CheckPlzOrtResponse)
    
    ''' <summary>
    ''' Follows the pattern of CheckPlzOrt, with its own Action and request and response types.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:Address2Intf-IAddress2#CheckPlzOrtStr", ReplyAction:="*"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(TAlterOrt)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded)>  _
    Function CheckPlzOrtStr(ByVal request As CheckPlzOrtStrRequest) As CheckPlzOrtStrResponse
    
    ''' <summary>
    ''' Task form of CheckPlzOrtStr, tied to it by the shared Action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:Address2Intf-IAddress2#CheckPlzOrtStr", ReplyAction:="*")>  _
    Function CheckPlzOrtStrAsync(ByVal request As CheckPlzOrtStrRequest) As System.Threading.Tasks.Task(Of CheckPlzOrtStrResponse)
    
    ''' <summary>
    ''' Same attribute set as the other synchronous operations, under the CheckPlzOrtPof action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:Address2Intf-IAddress2#CheckPlzOrtPof", ReplyAction:="*"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(TAlterOrt)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded)>  _
    Function CheckPlzOrtPof(ByVal request As CheckPlzOrtPofRequest) As CheckPlzOrtPofResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="urn:Address2Intf-IAddress2#CheckPlzOrtPof", ReplyAction:="*")>  _
    Function CheckPlzOrtPofAsync(ByVal request As CheckPlzOrtPofRequest) As System.Threading.Tasks.Task(Of CheckPlzOrtPofResponse)
    
    ''' <summary>
    ''' Same attribute set again, under the GetPlzType action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:Address2Intf-IAddress2#GetPlzType", ReplyAction:="*"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(TAlterOrt)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded)>  _
    Function GetPlzType(ByVal request As GetPlzTypeRequest) As GetPlzTypeResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="urn:Address2Intf-IAddress2#GetPlzType", ReplyAction:="*")>  _
    Function GetPlzTypeAsync(ByVal request As GetPlzTypeRequest) As System.Threading.Tasks.Task(Of GetPlzTypeResponse)
    
    ''' <summary>
    ''' Unlike the check operations, this one returns several values in its response rather than a
    ''' single result object.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="urn:Address2Intf-IAddress2#GetOrteOrtsteile", ReplyAction:="*"),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(TAlterOrt)),  _
     System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded)>  _
    Function GetOrteOrtsteile(ByVal request As GetOrteOrtsteileRequest) As GetOrteOrtsteileResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="urn:Address2Intf-IAddress2#GetOrteOrtsteile", ReplyAction:="*")>  _
    Function GetOrteOrtsteileAsync(ByVal request As GetOrteOrtsteileRequest) As System.Threading.Tasks.Task(Of GetOrteOrtsteileResponse)
    
End Interface

''' <summary>
''' DebuggerStepThrough makes the debugger step over these members. Each Implements member hands the
''' request object to MyBase.Channel and does no work of its own.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class Address2Client
    Inherits System.ServiceModel.ClientBase(Of TestWebService.WebAddress2.IAddress2)
    Implements TestWebService.WebAddress2.IAddress2
    
    ''' <summary>
    ''' Needs exactly one client endpoint for WebAddress2.IAddress2 in configuration; ClientBase
    ''' reads the binding and address from there.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Picks a named endpoint from configuration, for when several endpoints exist for the
    ''' contract.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub
    
    ''' <summary>
    ''' Takes the binding from the named endpoint but replaces its address with the given string.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Same as above, but takes the address as an EndpointAddress.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Needs no configuration at all; the caller supplies both the binding and the address in code.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' EditorBrowsable Advanced hides this message-level overload from the editor's member list, so
    ''' callers see the argument-based overload first.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function CheckPlzOrt(ByVal request As CheckPlzOrtRequest) As CheckPlzOrtResponse Implements IAddress2.CheckPlzOrt
        Return MyBase.Channel.CheckPlzOrt(request)
    End Function
    
    ''' <summary>
    ''' Copies each argument into a new request and calls through the IAddress2 cast, which reaches
    ''' the channel-forwarding member above. It returns only the response's return part, so anything
    ''' else in the response is dropped.
    ''' </summary>
    Public Function CheckPlzOrt(ByVal UN As String, ByVal PW As String, ByVal Plz As String, ByVal Ort As String, ByVal Rewrite As Integer) As TAddressResult
        Dim inValue As CheckPlzOrtRequest = New CheckPlzOrtRequest
        inValue.UN = UN
        inValue.PW = PW
        inValue.Plz = Plz
        inValue.Ort = Ort
        inValue.Rewrite = Rewrite
        Dim retVal As CheckPlzOrtResponse = CType(Me,IAddress2).CheckPlzOrt(inValue)
        Return retVal.[return]
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function CheckPlzOrtAsync(ByVal request As CheckPlzOrtRequest) As System.Threading.Tasks.Task(Of CheckPlzOrtResponse) Implements IAddress2.CheckPlzOrtAsync
        Return MyBase.Channel.CheckPlzOrtAsync(request)
    End Function
    
    ''' <summary>
    ''' Unlike the synchronous overload, this returns a Task of the whole response. The caller reads
    ''' [return] after awaiting.
    ''' </summary>
    Public Function CheckPlzOrtAsync(ByVal UN As String, ByVal PW As String, ByVal Plz As String, ByVal Ort As String, ByVal Rewrite As Integer) As System.Threading.Tasks.Task(Of CheckPlzOrtResponse)
        Dim inValue As CheckPlzOrtRequest = New CheckPlzOrtRequest
        inValue.UN = UN
        inValue.PW = PW
        inValue.Plz = Plz
        inValue.Ort = Ort
        inValue.Rewrite = Rewrite
        Return CType(Me,IAddress2).CheckPlzOrtAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Sends the request object through the channel unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function CheckPlzOrtStr(ByVal request As CheckPlzOrtStrRequest) As CheckPlzOrtStrResponse Implements IAddress2.CheckPlzOrtStr
        Return MyBase.Channel.CheckPlzOrtStr(request)
    End Function
    
    ''' <summary>
    ''' Same flow as the CheckPlzOrt overload, with Str and Hnr added to the request.
    ''' </summary>
    Public Function CheckPlzOrtStr(ByVal UN As String, ByVal PW As String, ByVal Plz As String, ByVal Ort As String, ByVal Str As String, ByVal Hnr As String, ByVal Rewrite As Integer) As TAddressResult
        Dim inValue As CheckPlzOrtStrRequest = New CheckPlzOrtStrRequest
        inValue.UN = UN
        inValue.PW = PW
        inValue.Plz = Plz
        inValue.Ort = Ort
        inValue.Str = Str
        inValue.Hnr = Hnr
        inValue.Rewrite = Rewrite
        Dim retVal As CheckPlzOrtStrResponse = CType(Me,IAddress2).CheckPlzOrtStr(inValue)
        Return retVal.[return]
    End Function
    
    ''' <summary>
    ''' Returns the channel's Task without waiting for it.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function CheckPlzOrtStrAsync(ByVal request As CheckPlzOrtStrRequest) As System.Threading.Tasks.Task(Of CheckPlzOrtStrResponse) Implements IAddress2.CheckPlzOrtStrAsync
        Return MyBase.Channel.CheckPlzOrtStrAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns a Task of the full response, not the unwrapped TAddressResult.
    ''' </summary>
    Public Function CheckPlzOrtStrAsync(ByVal UN As String, ByVal PW As String, ByVal Plz As String, ByVal Ort As String, ByVal Str As String, ByVal Hnr As String, ByVal Rewrite As Integer) As System.Threading.Tasks.Task(Of CheckPlzOrtStrResponse)
        Dim inValue As CheckPlzOrtStrRequest = New CheckPlzOrtStrRequest
        inValue.UN = UN
        inValue.PW = PW
        inValue.Plz = Plz
        inValue.Ort = Ort
        inValue.Str = Str
        inValue.Hnr = Hnr
        inValue.Rewrite = Rewrite
        Return CType(Me,IAddress2).CheckPlzOrtStrAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Sends the request object through the channel unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function CheckPlzOrtPof(ByVal request As CheckPlzOrtPofRequest) As CheckPlzOrtPofResponse Implements IAddress2.CheckPlzOrtPof
        Return MyBase.Channel.CheckPlzOrtPof(request)
    End Function
    
    ''' <summary>
    ''' Same flow as CheckPlzOrt, with Pof added to the request.
    ''' </summary>
    Public Function CheckPlzOrtPof(ByVal UN As String, ByVal PW As String, ByVal Plz As String, ByVal Ort As String, ByVal Pof As String, ByVal Rewrite As Integer) As TAddressResult
        Dim inValue As CheckPlzOrtPofRequest = New CheckPlzOrtPofRequest
        inValue.UN = UN
        inValue.PW = PW
        inValue.Plz = Plz
        inValue.Ort = Ort
        inValue.Pof = Pof
        inValue.Rewrite = Rewrite
        Dim retVal As CheckPlzOrtPofResponse = CType(Me,IAddress2).CheckPlzOrtPof(inValue)
        Return retVal.[return]
    End Function
    
    ''' <summary>
    ''' Returns the channel's Task without waiting for it.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function CheckPlzOrtPofAsync(ByVal request As CheckPlzOrtPofRequest) As System.Threading.Tasks.Task(Of CheckPlzOrtPofResponse) Implements IAddress2.CheckPlzOrtPofAsync
        Return MyBase.Channel.CheckPlzOrtPofAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns a Task of the full response; the caller reads [return] after awaiting.
    ''' </summary>
    Public Function CheckPlzOrtPofAsync(ByVal UN As String, ByVal PW As String, ByVal Plz As String, ByVal Ort As String, ByVal Pof As String, ByVal Rewrite As Integer) As System.Threading.Tasks.Task(Of CheckPlzOrtPofResponse)
        Dim inValue As CheckPlzOrtPofRequest = New CheckPlzOrtPofRequest
        inValue.UN = UN
        inValue.PW = PW
        inValue.Plz = Plz
        inValue.Ort = Ort
        inValue.Pof = Pof
        inValue.Rewrite = Rewrite
        Return CType(Me,IAddress2).CheckPlzOrtPofAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Sends the request object through the channel unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function GetPlzType(ByVal request As GetPlzTypeRequest) As GetPlzTypeResponse Implements IAddress2.GetPlzType
        Return MyBase.Channel.GetPlzType(request)
    End Function
    
    ''' <summary>
    ''' Sends only the two credential-like fields and Plz, with no Rewrite value, and unwraps
    ''' [return] from the response.
    ''' </summary>
    Public Function GetPlzType(ByVal UN As String, ByVal PW As String, ByVal Plz As String) As TAddressResult
        Dim inValue As GetPlzTypeRequest = New GetPlzTypeRequest
        inValue.UN = UN
        inValue.PW = PW
        inValue.Plz = Plz
        Dim retVal As GetPlzTypeResponse = CType(Me,IAddress2).GetPlzType(inValue)
        Return retVal.[return]
    End Function
    
    ''' <summary>
    ''' Returns the channel's Task without waiting for it.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function GetPlzTypeAsync(ByVal request As GetPlzTypeRequest) As System.Threading.Tasks.Task(Of GetPlzTypeResponse) Implements IAddress2.GetPlzTypeAsync
        Return MyBase.Channel.GetPlzTypeAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns a Task of the full response, not the unwrapped result.
    ''' </summary>
    Public Function GetPlzTypeAsync(ByVal UN As String, ByVal PW As String, ByVal Plz As String) As System.Threading.Tasks.Task(Of GetPlzTypeResponse)
        Dim inValue As GetPlzTypeRequest = New GetPlzTypeRequest
        inValue.UN = UN
        inValue.PW = PW
        inValue.Plz = Plz
        Return CType(Me,IAddress2).GetPlzTypeAsync(inValue)
    End Function
    
    ''' <summary>
    ''' Sends the request object through the channel unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function GetOrteOrtsteile(ByVal request As GetOrteOrtsteileRequest) As GetOrteOrtsteileResponse Implements IAddress2.GetOrteOrtsteile
        Return MyBase.Channel.GetOrteOrtsteile(request)
    End Function
    
    ''' <summary>
    ''' The response has three parts. Result is returned as an Integer, while ResultText and
    ''' OrteOrtsteile come back through the ByRef parameters. Those two are assigned only after the
    ''' call returns, so if the call throws, the caller's variables keep their earlier values.
    ''' </summary>
    Public Function GetOrteOrtsteile(ByVal UN As String, ByVal PW As String, ByVal Plz As String, ByVal Rewrite As Integer, ByRef ResultText As String, ByRef OrteOrtsteile() As String) As Integer
        Dim inValue As GetOrteOrtsteileRequest = New GetOrteOrtsteileRequest
        inValue.UN = UN
        inValue.PW = PW
        inValue.Plz = Plz
        inValue.Rewrite = Rewrite
        Dim retVal As GetOrteOrtsteileResponse = CType(Me,IAddress2).GetOrteOrtsteile(inValue)
        ' The array reference comes straight from the response and is not copied.
        ResultText = retVal.ResultText
        OrteOrtsteile = retVal.OrteOrtsteile
        Return retVal.Result
    End Function
    
    ''' <summary>
    ''' This is Public, unlike the other message-level members, and it is the only async form for
    ''' this operation in the client. Callers must build a GetOrteOrtsteileRequest themselves and
    ''' read all three parts from the response.
    ''' </summary>
    Public Function GetOrteOrtsteileAsync(ByVal request As GetOrteOrtsteileRequest) As System.Threading.Tasks.Task(Of GetOrteOrtsteileResponse) Implements IAddress2.GetOrteOrtsteileAsync
        Return MyBase.Channel.GetOrteOrtsteileAsync(request)
    End Function
End Class
