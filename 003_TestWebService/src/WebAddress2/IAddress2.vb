' Provides the WCF client contract for a second address service interface, IAddress2, with the
' same five operation names and signatures as the WebAddress contract. Each operation again comes
' as a blocking method and a Task-returning method carrying the same Action. Here that Action
' starts with the Address2Intf prefix, so the SOAP requests differ from the first interface's in
' that header. The request and response type names are unqualified, so they are looked up first in
' this namespace, and each contract stays tied to the message types declared beside it.
Option Strict On
Option Explicit On


Namespace WebAddress2
    
    ''' <summary>
    ''' The configuration name WebAddress2.IAddress2 is what endpoint entries must name; it keeps
    ''' this contract apart from any other interface that is also called IAddress2.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     Global.System.ServiceModel.ServiceContractAttribute(Namespace:="http://webservices.dortara.de/", ConfigurationName:="WebAddress2.IAddress2")>  _
    Public Interface IAddress2
        
        ''' <summary>
        ''' XmlSerializerFormat with RPC style and Encoded use selects SOAP-encoded RPC messages and
        ''' XmlSerializer-based faults, and ServiceKnownType adds TAlterOrt to the types the
        ''' serializer accepts in this operation's messages.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:Address2Intf-IAddress2#CheckPlzOrt", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(TAlterOrt))>  _
        Function CheckPlzOrt(ByVal request As CheckPlzOrtRequest) As CheckPlzOrtResponse
        
        ''' <summary>
        ''' Carries the same Action as the blocking CheckPlzOrt, so awaiting this task sends the
        ''' identical request; the wildcard ReplyAction accepts a reply with any Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:Address2Intf-IAddress2#CheckPlzOrt", ReplyAction:="*")>  _
        Function CheckPlzOrtAsync(ByVal request As CheckPlzOrtRequest) As System.Threading.Tasks.Task(Of CheckPlzOrtResponse)
        
        ''' <summary>
        ''' CheckPlzOrtStr keeps the same attribute set, so it serializes the same way as
        ''' CheckPlzOrt.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:Address2Intf-IAddress2#CheckPlzOrtStr", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(TAlterOrt))>  _
        Function CheckPlzOrtStr(ByVal request As CheckPlzOrtStrRequest) As CheckPlzOrtStrResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="urn:Address2Intf-IAddress2#CheckPlzOrtStr", ReplyAction:="*")>  _
        Function CheckPlzOrtStrAsync(ByVal request As CheckPlzOrtStrRequest) As System.Threading.Tasks.Task(Of CheckPlzOrtStrResponse)
        
        <System.ServiceModel.OperationContractAttribute(Action:="urn:Address2Intf-IAddress2#CheckPlzOrtPof", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(TAlterOrt))>  _
        Function CheckPlzOrtPof(ByVal request As CheckPlzOrtPofRequest) As CheckPlzOrtPofResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="urn:Address2Intf-IAddress2#CheckPlzOrtPof", ReplyAction:="*")>  _
        Function CheckPlzOrtPofAsync(ByVal request As CheckPlzOrtPofRequest) As System.Threading.Tasks.Task(Of CheckPlzOrtPofResponse)
        
        <System.ServiceModel.OperationContractAttribute(Action:="urn:Address2Intf-IAddress2#GetPlzType", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(TAlterOrt))>  _
        Function GetPlzType(ByVal request As GetPlzTypeRequest) As GetPlzTypeResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="urn:Address2Intf-IAddress2#GetPlzType", ReplyAction:="*")>  _
        Function GetPlzTypeAsync(ByVal request As GetPlzTypeRequest) As System.Threading.Tasks.Task(Of GetPlzTypeResponse)
        
        ''' <summary>
        ''' The Action suffix after the # must match the operation name the service expects; the
        ''' blocking and async declarations below must keep the same suffix so they stay one
        ''' operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:Address2Intf-IAddress2#GetOrteOrtsteile", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(TAlterOrt))>  _
        Function GetOrteOrtsteile(ByVal request As GetOrteOrtsteileRequest) As GetOrteOrtsteileResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="urn:Address2Intf-IAddress2#GetOrteOrtsteile", ReplyAction:="*")>  _
        Function GetOrteOrtsteileAsync(ByVal request As GetOrteOrtsteileRequest) As System.Threading.Tasks.Task(Of GetOrteOrtsteileResponse)
    End Interface
    
End Namespace
