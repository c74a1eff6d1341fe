Option Strict On
Option Explicit On


Namespace WebKtoPruefS
    
    ''' <summary>
    ''' Contract of the bank-account check service. ConfigurationName must equal the contract attribute of the client endpoint in the configuration file.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     Global.System.ServiceModel.ServiceContractAttribute(Namespace:="http://webservices.dortara.de/", ConfigurationName:="WebKtoPruefS.IKtoPruef")>  _
    Public Interface IKtoPruef
        
        ''' <summary>
        ''' The Action is sent as the SOAPAction of this call, and ReplyAction "*" makes the client
        ''' accept a reply whatever action it carries. XmlSerializerFormat with Rpc style and
        ''' Encoded use makes WCF write the request and response with XmlSerializer in SOAP
        ''' section-5 encoding, with the parameters wrapped in an element named after the operation.
        ''' Changing either setting changes the message on the wire. SupportFaults lets SOAP faults
        ''' be read with the same serializer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:KtoPruefIntf-IKtoPruef#TestBlzKto", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded)>  _
        Function TestBlzKto(ByVal request As TestBlzKtoRequest) As TestBlzKtoResponse
        
        ''' <summary>
        ''' This method shares TestBlzKto's Action, so WCF pairs the two as one operation and this
        ''' is its Task-based calling form. If the request or response type of TestBlzKto changes,
        ''' this method must change with it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:KtoPruefIntf-IKtoPruef#TestBlzKto", ReplyAction:="*")>  _
        Function TestBlzKtoAsync(ByVal request As TestBlzKtoRequest) As System.Threading.Tasks.Task(Of TestBlzKtoResponse)
        
        ''' <summary>
        ''' This uses the same message setup as TestBlzKto. Every Action here has the same urn
        ''' before "#", and the part after it names the operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:KtoPruefIntf-IKtoPruef#TestIban", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded)>  _
        Function TestIban(ByVal request As TestIbanRequest) As TestIbanResponse
        
        ''' <summary>
        ''' This is the Task-based form of TestIban, paired with it through the identical Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:KtoPruefIntf-IKtoPruef#TestIban", ReplyAction:="*")>  _
        Function TestIbanAsync(ByVal request As TestIbanRequest) As System.Threading.Tasks.Task(Of TestIbanResponse)
        
        ''' <summary>
        ''' This is encoded the same way as the other blocking operations; only the Action and the
        ''' message types differ.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:KtoPruefIntf-IKtoPruef#TestIbanBic", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded)>  _
        Function TestIbanBic(ByVal request As TestIbanBicRequest) As TestIbanBicResponse
        
        ''' <summary>
        ''' This is the Task-based form of TestIbanBic, paired with it through the identical Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:KtoPruefIntf-IKtoPruef#TestIbanBic", ReplyAction:="*")>  _
        Function TestIbanBicAsync(ByVal request As TestIbanBicRequest) As System.Threading.Tasks.Task(Of TestIbanBicResponse)
        
        ''' <summary>
        ''' TestBic has its own request and response types, set up with the same Rpc/Encoded format
        ''' as the others.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:KtoPruefIntf-IKtoPruef#TestBic", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded)>  _
        Function TestBic(ByVal request As TestBicRequest) As TestBicResponse
        
        ''' <summary>
        ''' This is the Task-based form of TestBic, paired with it through the identical Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:KtoPruefIntf-IKtoPruef#TestBic", ReplyAction:="*")>  _
        Function TestBicAsync(ByVal request As TestBicRequest) As System.Threading.Tasks.Task(Of TestBicResponse)
        
        ''' <summary>
        ''' TestCc follows the same pattern, with the Action ending in "#TestCc".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:KtoPruefIntf-IKtoPruef#TestCc", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded)>  _
        Function TestCc(ByVal request As TestCcRequest) As TestCcResponse
        
        ''' <summary>
        ''' This is the Task-based form of TestCc, paired with it through the identical Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:KtoPruefIntf-IKtoPruef#TestCc", ReplyAction:="*")>  _
        Function TestCcAsync(ByVal request As TestCcRequest) As System.Threading.Tasks.Task(Of TestCcResponse)
        
        ''' <summary>
        ''' Search follows the same pattern, with the Action ending in "#Search".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:KtoPruefIntf-IKtoPruef#Search", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded)>  _
        Function Search(ByVal request As SearchRequest) As SearchResponse
        
        ''' <summary>
        ''' This is the Task-based form of Search, paired with it through the identical Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:KtoPruefIntf-IKtoPruef#Search", ReplyAction:="*")>  _
        Function SearchAsync(ByVal request As SearchRequest) As System.Threading.Tasks.Task(Of SearchResponse)
    End Interface
    
End Namespace
