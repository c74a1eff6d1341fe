' A client proxy for a service contract with five operations, and each operation can be called in
' three ways. The request-object overload and the Async overload pass a request message straight
' to the channel that ClientBase builds from the endpoint chosen by the constructor. The
' parameter-list overload copies its inputs into a new request object and calls the request-object
' overload through the interface. It then copies the response fields into ByRef outputs and
' returns the response's Result integer. This class keeps no state of its own between calls, so
' the constructor's choice of binding and address holds for every call made through one instance.
Namespace WebAddress3
    
    ''' <summary>
    ''' Inheriting ClientBase supplies Channel, opening, closing and endpoint handling, and
    ''' implementing IAddress3 lets an instance stand wherever the contract is expected.
    ''' DebuggerStepThrough makes the debugger step over these members instead of into them.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class Address3Client
        Inherits System.ServiceModel.ClientBase(Of TestWebService.WebAddress3.IAddress3)
        Implements TestWebService.WebAddress3.IAddress3
        
        ''' <summary>
        ''' Reads the endpoint for IAddress3 from the application configuration, which must then let
        ''' ClientBase pick a single endpoint for this contract.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects a named endpoint element from configuration, which is needed when several
        ''' endpoints share this contract.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Takes binding and behaviours from the named endpoint but sends to remoteAddress instead
        ''' of the configured address; ClientBase turns the string into an EndpointAddress.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string form, but the caller supplies an EndpointAddress that is already
        ''' built.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Needs no configuration at all, because binding and address both come from code.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' This message-form overload is hidden from everyday IntelliSense listings, yet it makes
        ''' the actual synchronous call that the parameter-list overload below relies on.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CheckPlzOrt(ByVal request As TestWebService.WebAddress3.CheckPlzOrtRequest) As TestWebService.WebAddress3.CheckPlzOrtResponse Implements TestWebService.WebAddress3.IAddress3.CheckPlzOrt
            Return MyBase.Channel.CheckPlzOrt(request)
        End Function
        
        ''' <summary>
        ''' Returns the service's Result integer, and the text and array outputs arrive through
        ''' ByRef arguments. If the call throws, none of them is assigned here, so the caller's
        ''' variables keep their earlier values.
        ''' </summary>
        Public Function CheckPlzOrt(ByVal UN As String, ByVal PW As String, ByVal Plz As String, ByVal Ort As String, ByVal Rewrite As Integer, <System.Runtime.InteropServices.OutAttribute()> ByRef ResultText As String, <System.Runtime.InteropServices.OutAttribute()> ByRef Rewritten As String, <System.Runtime.InteropServices.OutAttribute()> ByRef Orte() As String, <System.Runtime.InteropServices.OutAttribute()> ByRef AlteOrte() As String) As Integer
            Dim inValue As TestWebService.WebAddress3.CheckPlzOrtRequest = New TestWebService.WebAddress3.CheckPlzOrtRequest()
            inValue.UN = UN
            inValue.PW = PW
            inValue.Plz = Plz
            inValue.Ort = Ort
            inValue.Rewrite = Rewrite
            ' The cast to IAddress3 routes the call through the request-object implementation
            ' above, so all channel access for this operation stays in one member.
            Dim retVal As TestWebService.WebAddress3.CheckPlzOrtResponse = CType(Me,TestWebService.WebAddress3.IAddress3).CheckPlzOrt(inValue)
            ResultText = retVal.ResultText
            Rewritten = retVal.Rewritten
            ' The arrays are handed back as the response holds them, with no copy and no Nothing
            ' check, so callers must cope with whatever the service returned.
            Orte = retVal.Orte
            AlteOrte = retVal.AlteOrte
            Return retVal.Result
        End Function
        
        ''' <summary>
        ''' The task-based form has no parameter-list overload, so callers build the request
        ''' themselves and read Result and the other fields from the completed response.
        ''' </summary>
        Public Function CheckPlzOrtAsync(ByVal request As TestWebService.WebAddress3.CheckPlzOrtRequest) As System.Threading.Tasks.Task(Of TestWebService.WebAddress3.CheckPlzOrtResponse) Implements TestWebService.WebAddress3.IAddress3.CheckPlzOrtAsync
            Return MyBase.Channel.CheckPlzOrtAsync(request)
        End Function
        
        ''' <summary>
        ''' Message form of the operation that adds street-level inputs, used by the parameter-list
        ''' overload below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CheckPlzOrtStr(ByVal request As TestWebService.WebAddress3.CheckPlzOrtStrRequest) As TestWebService.WebAddress3.CheckPlzOrtStrResponse Implements TestWebService.WebAddress3.IAddress3.CheckPlzOrtStr
            Return MyBase.Channel.CheckPlzOrtStr(request)
        End Function
        
        ''' <summary>
        ''' Works like CheckPlzOrt but also sends Str and Hnr, and returns four more outputs: Str46,
        ''' Str22, Ortsteil and PlzOut.
        ''' </summary>
        Public Function CheckPlzOrtStr(ByVal UN As String, ByVal PW As String, ByVal Plz As String, ByVal Ort As String, ByVal Str As String, ByVal Hnr As String, ByVal Rewrite As Integer, <System.Runtime.InteropServices.OutAttribute()> ByRef ResultText As String, <System.Runtime.InteropServices.OutAttribute()> ByRef Rewritten As String, <System.Runtime.InteropServices.OutAttribute()> ByRef Str46 As String, <System.Runtime.InteropServices.OutAttribute()> ByRef Str22 As String, <System.Runtime.InteropServices.OutAttribute()> ByRef Ortsteil As String, <System.Runtime.InteropServices.OutAttribute()> ByRef PlzOut As String, <System.Runtime.InteropServices.OutAttribute()> ByRef Orte() As String, <System.Runtime.InteropServices.OutAttribute()> ByRef AlteOrte() As String) As Integer
            Dim inValue As TestWebService.WebAddress3.CheckPlzOrtStrRequest = New TestWebService.WebAddress3.CheckPlzOrtStrRequest()
            inValue.UN = UN
            inValue.PW = PW
            inValue.Plz = Plz
            inValue.Ort = Ort
            inValue.Str = Str
            inValue.Hnr = Hnr
            inValue.Rewrite = Rewrite
            ' Goes through the interface for the same reason as in CheckPlzOrt, so exactly one
            ' member touches the channel.
            Dim retVal As TestWebService.WebAddress3.CheckPlzOrtStrResponse = CType(Me,TestWebService.WebAddress3.IAddress3).CheckPlzOrtStr(inValue)
            ResultText = retVal.ResultText
            Rewritten = retVal.Rewritten
            Str46 = retVal.Str46
            Str22 = retVal.Str22
            Ortsteil = retVal.Ortsteil
            PlzOut = retVal.PlzOut
            Orte = retVal.Orte
            AlteOrte = retVal.AlteOrte
            Return retVal.Result
        End Function
        
        Public Function CheckPlzOrtStrAsync(ByVal request As TestWebService.WebAddress3.CheckPlzOrtStrRequest) As System.Threading.Tasks.Task(Of TestWebService.WebAddress3.CheckPlzOrtStrResponse) Implements TestWebService.WebAddress3.IAddress3.CheckPlzOrtStrAsync
            Return MyBase.Channel.CheckPlzOrtStrAsync(request)
        End Function
        
        ''' <summary>
        ''' Message form for the Pof variant; the parameter-list overload below funnels into it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CheckPlzOrtPof(ByVal request As TestWebService.WebAddress3.CheckPlzOrtPofRequest) As TestWebService.WebAddress3.CheckPlzOrtPofResponse Implements TestWebService.WebAddress3.IAddress3.CheckPlzOrtPof
            Return MyBase.Channel.CheckPlzOrtPof(request)
        End Function
        
        ''' <summary>
        ''' Same pattern with Pof as the extra input, and its outputs match those of CheckPlzOrt.
        ''' </summary>
        Public Function CheckPlzOrtPof(ByVal UN As String, ByVal PW As String, ByVal Plz As String, ByVal Ort As String, ByVal Pof As String, ByVal Rewrite As Integer, <System.Runtime.InteropServices.OutAttribute()> ByRef ResultText As String, <System.Runtime.InteropServices.OutAttribute()> ByRef Rewritten As String, <System.Runtime.InteropServices.OutAttribute()> ByRef Orte() As String, <System.Runtime.InteropServices.OutAttribute()> ByRef AlteOrte() As String) As Integer
            Dim inValue As TestWebService.WebAddress3.CheckPlzOrtPofRequest = New TestWebService.WebAddress3.CheckPlzOrtPofRequest()
            inValue.UN = UN
            inValue.PW = PW
            inValue.Plz = Plz
            inValue.Ort = Ort
            inValue.Pof = Pof
            inValue.Rewrite = Rewrite
            Dim retVal As TestWebService.WebAddress3.CheckPlzOrtPofResponse = CType(Me,TestWebService.WebAddress3.IAddress3).CheckPlzOrtPof(inValue)
            ResultText = retVal.ResultText
            Rewritten = retVal.Rewritten
            Orte = retVal.Orte
            AlteOrte = retVal.AlteOrte
            Return retVal.Result
        End Function
        
        Public Function CheckPlzOrtPofAsync(ByVal request As TestWebService.WebAddress3.CheckPlzOrtPofRequest) As System.Threading.Tasks.Task(Of TestWebService.WebAddress3.CheckPlzOrtPofResponse) Implements TestWebService.WebAddress3.IAddress3.CheckPlzOrtPofAsync
            Return MyBase.Channel.CheckPlzOrtPofAsync(request)
        End Function
        
        ''' <summary>
        ''' Message form of the smallest operation in the contract.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetPlzType(ByVal request As TestWebService.WebAddress3.GetPlzTypeRequest) As TestWebService.WebAddress3.GetPlzTypeResponse Implements TestWebService.WebAddress3.IAddress3.GetPlzType
            Return MyBase.Channel.GetPlzType(request)
        End Function
        
        ''' <summary>
        ''' Only UN, PW and Plz go out, and only ResultText and the Result integer come back.
        ''' </summary>
        Public Function GetPlzType(ByVal UN As String, ByVal PW As String, ByVal Plz As String, <System.Runtime.InteropServices.OutAttribute()> ByRef ResultText As String) As Integer
            Dim inValue As TestWebService.WebAddress3.GetPlzTypeRequest = New TestWebService.WebAddress3.GetPlzTypeRequest()
            inValue.UN = UN
            inValue.PW = PW
            inValue.Plz = Plz
            Dim retVal As TestWebService.WebAddress3.GetPlzTypeResponse = CType(Me,TestWebService.WebAddress3.IAddress3).GetPlzType(inValue)
            ResultText = retVal.ResultText
            Return retVal.Result
        End Function
        
        Public Function GetPlzTypeAsync(ByVal request As TestWebService.WebAddress3.GetPlzTypeRequest) As System.Threading.Tasks.Task(Of TestWebService.WebAddress3.GetPlzTypeResponse) Implements TestWebService.WebAddress3.IAddress3.GetPlzTypeAsync
            Return MyBase.Channel.GetPlzTypeAsync(request)
        End Function
        
        ''' <summary>
        ''' Message form for the lookup that returns one combined array.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetOrteOrtsteile(ByVal request As TestWebService.WebAddress3.GetOrteOrtsteileRequest) As TestWebService.WebAddress3.GetOrteOrtsteileResponse Implements TestWebService.WebAddress3.IAddress3.GetOrteOrtsteile
            Return MyBase.Channel.GetOrteOrtsteile(request)
        End Function
        
        ''' <summary>
        ''' Unlike the CheckPlzOrt forms, it takes no Ort and returns a single array, OrteOrtsteile,
        ''' alongside ResultText and Result.
        ''' </summary>
        Public Function GetOrteOrtsteile(ByVal UN As String, ByVal PW As String, ByVal Plz As String, ByVal Rewrite As Integer, <System.Runtime.InteropServices.OutAttribute()> ByRef ResultText As String, <System.Runtime.InteropServices.OutAttribute()> ByRef OrteOrtsteile() As String) As Integer
            Dim inValue As TestWebService.WebAddress3.GetOrteOrtsteileRequest = New TestWebService.WebAddress3.GetOrteOrtsteileRequest()
            inValue.UN = UN
            inValue.PW = PW
            inValue.Plz = Plz
            inValue.Rewrite = Rewrite
            Dim retVal As TestWebService.WebAddress3.GetOrteOrtsteileResponse = CType(Me,TestWebService.WebAddress3.IAddress3).GetOrteOrtsteile(inValue)
            ResultText = retVal.ResultText
            OrteOrtsteile = retVal.OrteOrtsteile
            Return retVal.Result
        End Function
        
        ''' <summary>
        ''' Passes the request on untouched, and the returned task completes with the full response,
        ''' including the Result integer that a synchronous convenience overload would return.
        ''' </summary>
        Public Function GetOrteOrtsteileAsync(ByVal request As TestWebService.WebAddress3.GetOrteOrtsteileRequest) As System.Threading.Tasks.Task(Of TestWebService.WebAddress3.GetOrteOrtsteileResponse) Implements TestWebService.WebAddress3.IAddress3.GetOrteOrtsteileAsync
            Return MyBase.Channel.GetOrteOrtsteileAsync(request)
        End Function
    End Class
End Namespace
