' Describes, for WCF, the five operations a client can call on a remote SOAP address service, each
' declared twice: once as a blocking method and once as a Task-returning twin. Every operation
' takes a single request message object and returns a single response message object, so all
' parameters travel inside those wrappers. A channel built from this interface turns each call
' into a SOAP message whose Action header is the operation's Action string. The blocking
' declarations carry the wire format the operation uses: RPC style with SOAP encoding.
Option Strict On
Option Explicit On


Namespace WebAddress
    
    ''' <summary>
    ''' ConfigurationName is the contract name that endpoint entries in the application
    ''' configuration must give to bind to this interface. Namespace sets the XML namespace of the
    ''' contract's messages.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     Global.System.ServiceModel.ServiceContractAttribute(Namespace:="http://webservices.dortara.de/", ConfigurationName:="WebAddress.IAddress")>  _
    Public Interface IAddress
        
        ''' <summary>
        ''' With RPC style and Encoded use, XmlSerializer writes the call as a SOAP-encoded RPC
        ''' element instead of a document-literal body, and SupportFaults has faults read through
        ''' XmlSerializer too. ServiceKnownType registers TAlterOrt so instances of that type can be
        ''' read or written wherever they occur in these messages, including where a member is
        ''' declared with a more general type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:AddressIntf-IAddress#CheckPlzOrt", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(TAlterOrt))>  _
        Function CheckPlzOrt(ByVal request As CheckPlzOrtRequest) As CheckPlzOrtResponse
        
        ''' <summary>
        ''' Shares CheckPlzOrt's Action, so both methods send the same SOAP request; WCF treats a
        ''' Task-returning method with the Async suffix as the asynchronous form of that operation,
        ''' not as a second operation. The ReplyAction wildcard means the reply is not required to
        ''' carry a particular Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:AddressIntf-IAddress#CheckPlzOrt", ReplyAction:="*")>  _
        Function CheckPlzOrtAsync(ByVal request As CheckPlzOrtRequest) As System.Threading.Tasks.Task(Of CheckPlzOrtResponse)
        
        ''' <summary>
        ''' Uses the same formatting and known-type settings as CheckPlzOrt and differs only in its
        ''' Action and its message types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:AddressIntf-IAddress#CheckPlzOrtStr", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(TAlterOrt))>  _
        Function CheckPlzOrtStr(ByVal request As CheckPlzOrtStrRequest) As CheckPlzOrtStrResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="urn:AddressIntf-IAddress#CheckPlzOrtStr", ReplyAction:="*")>  _
        Function CheckPlzOrtStrAsync(ByVal request As CheckPlzOrtStrRequest) As System.Threading.Tasks.Task(Of CheckPlzOrtStrResponse)
        
        <System.ServiceModel.OperationContractAttribute(Action:="urn:AddressIntf-IAddress#CheckPlzOrtPof", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(TAlterOrt))>  _
        Function CheckPlzOrtPof(ByVal request As CheckPlzOrtPofRequest) As CheckPlzOrtPofResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="urn:AddressIntf-IAddress#CheckPlzOrtPof", ReplyAction:="*")>  _
        Function CheckPlzOrtPofAsync(ByVal request As CheckPlzOrtPofRequest) As System.Threading.Tasks.Task(Of CheckPlzOrtPofResponse)
        
        <System.ServiceModel.OperationContractAttribute(Action:="urn:AddressIntf-IAddress#GetPlzType", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(TAlterOrt))>  _
        Function GetPlzType(ByVal request As GetPlzTypeRequest) As GetPlzTypeResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="urn:AddressIntf-IAddress#GetPlzType", ReplyAction:="*")>  _
        Function GetPlzTypeAsync(ByVal request As GetPlzTypeRequest) As System.Threading.Tasks.Task(Of GetPlzTypeResponse)
        
        ''' <summary>
        ''' Like every blocking method here, this one repeats the full formatting attributes;
        ''' dropping them from one method would change how that operation's messages are written on
        ''' the wire.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:AddressIntf-IAddress#GetOrteOrtsteile", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(TAlterOrt))>  _
        Function GetOrteOrtsteile(ByVal request As GetOrteOrtsteileRequest) As GetOrteOrtsteileResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="urn:AddressIntf-IAddress#GetOrteOrtsteile", ReplyAction:="*")>  _
        Function GetOrteOrtsteileAsync(ByVal request As GetOrteOrtsteileRequest) As System.Threading.Tasks.Task(Of GetOrteOrtsteileResponse)
    End Interface
    
End Namespace
