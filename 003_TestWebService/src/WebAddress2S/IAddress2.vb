' Declares IAddress2 a second time in the namespace WebAddress2S, with Action strings identical to
' those in WebAddress2, so both contracts put the same SOAP requests on the wire. Only the
' configuration name differs, so the application configuration can hold separate endpoints for
' each, for example with a different address or binding. Each of the five operations has a
' blocking form, which carries the RPC-encoded XmlSerializer format and the TAlterOrt known type,
' and a Task-returning form that shares its Action. This file sets no Option Strict or Option
' Explicit, so the project-level settings apply.
Namespace WebAddress2S
    
    ''' <summary>
    ''' Endpoint entries must name WebAddress2S.IAddress2 to bind here; using WebAddress2.IAddress2
    ''' would bind the other contract instead.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     Global.System.ServiceModel.ServiceContractAttribute(Namespace:="http://webservices.dortara.de/", ConfigurationName:="WebAddress2S.IAddress2")>  _
    Public Interface IAddress2
        
        ''' <summary>
        ''' XmlSerializer writes this operation in RPC style with SOAP encoding and also handles its
        ''' faults; TAlterOrt is registered so that type can be read or written inside the messages.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:Address2Intf-IAddress2#CheckPlzOrt", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(TAlterOrt))>  _
        Function CheckPlzOrt(ByVal request As CheckPlzOrtRequest) As CheckPlzOrtResponse
        
        ''' <summary>
        ''' Has the same Action as the blocking CheckPlzOrt, so WCF maps this Task-returning method
        ''' to that operation rather than creating a new one.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:Address2Intf-IAddress2#CheckPlzOrt", ReplyAction:="*")>  _
        Function CheckPlzOrtAsync(ByVal request As CheckPlzOrtRequest) As System.Threading.Tasks.Task(Of CheckPlzOrtResponse)
        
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
        ''' This operation also repeats the full formatting attributes, because each operation gets
        ''' only the serializer settings declared on its own method.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:Address2Intf-IAddress2#GetOrteOrtsteile", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(Style:=System.ServiceModel.OperationFormatStyle.Rpc, SupportFaults:=true, Use:=System.ServiceModel.OperationFormatUse.Encoded),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(TAlterOrt))>  _
        Function GetOrteOrtsteile(ByVal request As GetOrteOrtsteileRequest) As GetOrteOrtsteileResponse
        
        ''' <summary>
        ''' Ends the operation list; a sixth operation would need both a blocking and an async
        ''' declaration with a shared Action to follow the pattern.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="urn:Address2Intf-IAddress2#GetOrteOrtsteile", ReplyAction:="*")>  _
        Function GetOrteOrtsteileAsync(ByVal request As GetOrteOrtsteileRequest) As System.Threading.Tasks.Task(Of GetOrteOrtsteileResponse)
    End Interface
    
End Namespace
