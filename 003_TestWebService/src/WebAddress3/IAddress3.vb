' Provides the WCF client contract for a third address service interface, IAddress3, with the same
' five operations as the earlier address contracts and the Address3Intf prefix on every Action.
' Unlike those contracts, none of the operations here registers TAlterOrt as a known type. The
' serializer therefore accepts only the types reachable from the declared request and response
' members. Each operation pairs a blocking method, which carries the RPC-encoded XmlSerializer
' format, with a Task-returning method under the same Action.
Option Strict On
Option Explicit On


Namespace WebAddress3
    
    ''' <summary>
    ''' Configuration entries bind to this contract by the name WebAddress3.IAddress3.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     Global.System.ServiceModel.ServiceContractAttribute(Namespace:="http://webservices.dortara.de/", ConfigurationName:="WebAddress3.IAddress3")>  _
    Public Interface IAddress3
        
        ''' <summary>
        ''' RPC style with Encoded use makes the request a SOAP-encoded call element, and
        ''' SupportFaults routes faults through XmlSerializer. No extra known types are listed, so a
        ''' subtype that is not reachable from the message types cannot be deserialized.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:Address3Intf-IAddress3#CheckPlzOrt", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded)>  _
        Function CheckPlzOrt(ByVal request As CheckPlzOrtRequest) As CheckPlzOrtResponse
        
        ''' <summary>
        ''' Uses the same Action as CheckPlzOrt, so the asynchronous call produces the same request;
        ''' the reply may carry any Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:Address3Intf-IAddress3#CheckPlzOrt", ReplyAction:="*")>  _
        Function CheckPlzOrtAsync(ByVal request As CheckPlzOrtRequest) As System.Threading.Tasks.Task(Of CheckPlzOrtResponse)
        
        <System.ServiceModel.OperationContractAttribute(Action:="urn:Address3Intf-IAddress3#CheckPlzOrtStr", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded)>  _
        Function CheckPlzOrtStr(ByVal request As CheckPlzOrtStrRequest) As CheckPlzOrtStrResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="urn:Address3Intf-IAddress3#CheckPlzOrtStr", ReplyAction:="*")>  _
        Function CheckPlzOrtStrAsync(ByVal request As CheckPlzOrtStrRequest) As System.Threading.Tasks.Task(Of CheckPlzOrtStrResponse)
        
        <System.ServiceModel.OperationContractAttribute(Action:="urn:Address3Intf-IAddress3#CheckPlzOrtPof", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded)>  _
        Function CheckPlzOrtPof(ByVal request As CheckPlzOrtPofRequest) As CheckPlzOrtPofResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="urn:Address3Intf-IAddress3#CheckPlzOrtPof", ReplyAction:="*")>  _
        Function CheckPlzOrtPofAsync(ByVal request As CheckPlzOrtPofRequest) As System.Threading.Tasks.Task(Of CheckPlzOrtPofResponse)
        
        <System.ServiceModel.OperationContractAttribute(Action:="urn:Address3Intf-IAddress3#GetPlzType", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded)>  _
        Function GetPlzType(ByVal request As GetPlzTypeRequest) As GetPlzTypeResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="urn:Address3Intf-IAddress3#GetPlzType", ReplyAction:="*")>  _
        Function GetPlzTypeAsync(ByVal request As GetPlzTypeRequest) As System.Threading.Tasks.Task(Of GetPlzTypeResponse)
        
        ''' <summary>
        ''' GetOrteOrtsteile follows the same pattern as the other blocking methods, and its
        ''' formatting must stay in step with what the service sends.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:Address3Intf-IAddress3#GetOrteOrtsteile", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded)>  _
        Function GetOrteOrtsteile(ByVal request As GetOrteOrtsteileRequest) As GetOrteOrtsteileResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="urn:Address3Intf-IAddress3#GetOrteOrtsteile", ReplyAction:="*")>  _
        Function GetOrteOrtsteileAsync(ByVal request As GetOrteOrtsteileRequest) As System.Threading.Tasks.Task(Of GetOrteOrtsteileResponse)
    End Interface
    
End Namespace
