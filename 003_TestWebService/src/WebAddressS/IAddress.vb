Option Strict On
Option Explicit On


Namespace WebAddressS
    
    ''' <summary>
    ''' Contract for the first address service version, bound to the WebAddressS.IAddress endpoint in the configuration file.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     Global.System.ServiceModel.ServiceContractAttribute(Namespace:="http://webservices.dortara.de/", ConfigurationName:="WebAddressS.IAddress")>  _
    Public Interface IAddress
        
        ''' <summary>
        ''' Rpc style wraps the parameters in an element named after the operation. Encoded use adds
        ''' SOAP encoding with xsi:type markers, which XmlSerializer reads here in place of the data
        ''' contract serializer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:AddressIntf-IAddress#CheckPlzOrt", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(TAlterOrt))>  _
        Function CheckPlzOrt(ByVal request As CheckPlzOrtRequest) As CheckPlzOrtResponse
        
        ''' <summary>
        ''' This shares its Action with CheckPlzOrt, so WCF treats the pair as one operation. The
        ''' Task completes with the same CheckPlzOrtResponse, and communication errors surface when
        ''' it is awaited.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:AddressIntf-IAddress#CheckPlzOrt", ReplyAction:="*")>  _
        Function CheckPlzOrtAsync(ByVal request As CheckPlzOrtRequest) As System.Threading.Tasks.Task(Of CheckPlzOrtResponse)
        
        ''' <summary>
        ''' ServiceKnownType registers TAlterOrt with the serializer, so encoded reply elements that
        ''' carry that type can be read back.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:AddressIntf-IAddress#CheckPlzOrtStr", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(TAlterOrt))>  _
        Function CheckPlzOrtStr(ByVal request As CheckPlzOrtStrRequest) As CheckPlzOrtStrResponse
        
        ''' <summary>
        ''' ReplyAction "*" lets the client accept the reply whatever Action header it carries.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:AddressIntf-IAddress#CheckPlzOrtStr", ReplyAction:="*")>  _
        Function CheckPlzOrtStrAsync(ByVal request As CheckPlzOrtStrRequest) As System.Threading.Tasks.Task(Of CheckPlzOrtStrResponse)
        
        ''' <summary>
        ''' With SupportFaults true, XmlSerializer also handles the SOAP faults of this operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:AddressIntf-IAddress#CheckPlzOrtPof", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(TAlterOrt))>  _
        Function CheckPlzOrtPof(ByVal request As CheckPlzOrtPofRequest) As CheckPlzOrtPofResponse
        
        ''' <summary>
        ''' The Action string is the SOAP action of the request. It must stay identical to the
        ''' Action of the synchronous CheckPlzOrtPof for WCF to pair the two methods.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:AddressIntf-IAddress#CheckPlzOrtPof", ReplyAction:="*")>  _
        Function CheckPlzOrtPofAsync(ByVal request As CheckPlzOrtPofRequest) As System.Threading.Tasks.Task(Of CheckPlzOrtPofResponse)
        
        ''' <summary>
        ''' This carries the same attribute set as the other synchronous operations: Rpc, Encoded,
        ''' faults through XmlSerializer, and TAlterOrt as a known type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:AddressIntf-IAddress#GetPlzType", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(TAlterOrt))>  _
        Function GetPlzType(ByVal request As GetPlzTypeRequest) As GetPlzTypeResponse
        
        ''' <summary>
        ''' As with the other Async forms, only the OperationContract is repeated. The Action,
        ''' including the urn:AddressIntf-IAddress# prefix, must match the synchronous form letter
        ''' for letter.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:AddressIntf-IAddress#GetPlzType", ReplyAction:="*")>  _
        Function GetPlzTypeAsync(ByVal request As GetPlzTypeRequest) As System.Threading.Tasks.Task(Of GetPlzTypeResponse)
        
        ''' <summary>
        ''' Each Action here is the prefix urn:AddressIntf-IAddress# followed by the operation name.
        ''' Changing either part alters the request that is sent.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:AddressIntf-IAddress#GetOrteOrtsteile", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(TAlterOrt))>  _
        Function GetOrteOrtsteile(ByVal request As GetOrteOrtsteileRequest) As GetOrteOrtsteileResponse
        
        ''' <summary>
        ''' The Task form of GetOrteOrtsteile completes with a GetOrteOrtsteileResponse. Callers
        ''' read OrteOrtsteile and Result from that response after awaiting.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:AddressIntf-IAddress#GetOrteOrtsteile", ReplyAction:="*")>  _
        Function GetOrteOrtsteileAsync(ByVal request As GetOrteOrtsteileRequest) As System.Threading.Tasks.Task(Of GetOrteOrtsteileResponse)
    End Interface
    
End Namespace
