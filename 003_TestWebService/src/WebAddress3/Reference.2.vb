Namespace WebAddress3
    
    ''' <summary>
    ''' Reply of CheckPlzOrtStr. With IsWrapped set, all nine body members sit as children of one
    ''' CheckPlzOrtStrResponse element in urn:Address3Intf-IAddress3. Changing WrapperName or
    ''' WrapperNamespace changes the XML this type reads.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CheckPlzOrtStrResponse", WrapperNamespace:="urn:Address3Intf-IAddress3", IsWrapped:=true)>  _
    Public Class CheckPlzOrtStrResponse
        
        ''' <summary>
        ''' Namespace "" leaves each child element unqualified, unlike the wrapper. Order fixes its
        ''' position in the body. Result is an Integer, so it reads 0 whenever it is not set.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=0)>  _
        Public Result As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=1)>  _
        Public ResultText As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=2)>  _
        Public Rewritten As String
        
        ''' <summary>
        ''' Str46 and Str22 are separate elements at Order 3 and 4. The flattened CheckPlzOrtStr
        ''' overload hands them out in this same order.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=3)>  _
        Public Str46 As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=4)>  _
        Public Str22 As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=5)>  _
        Public Ortsteil As String
        
        ''' <summary>
        ''' PlzOut is a member of the reply only. The Plz sent in the request is never changed by
        ''' the call.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=6)>  _
        Public PlzOut As String
        
        ''' <summary>
        ''' Orte and AlteOrte reach callers exactly as held here, with no copy and no Nothing check
        ''' on the way out.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=7)>  _
        Public Orte() As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=8)>  _
        Public AlteOrte() As String
        
        ''' <summary>
        ''' Leaves Result at 0 and every string and array at Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The arrays are stored by reference, so later changes to the caller's arrays show through
        ''' this object.
        ''' </summary>
        Public Sub New(ByVal Result As Integer, ByVal ResultText As String, ByVal Rewritten As String, ByVal Str46 As String, ByVal Str22 As String, ByVal Ortsteil As String, ByVal PlzOut As String, ByVal Orte() As String, ByVal AlteOrte() As String)
            MyBase.New
            Me.Result = Result
            Me.ResultText = ResultText
            Me.Rewritten = Rewritten
            Me.Str46 = Str46
            Me.Str22 = Str22
            Me.Ortsteil = Ortsteil
            Me.PlzOut = PlzOut
            Me.Orte = Orte
            Me.AlteOrte = AlteOrte
        End Sub
    End Class
    
    ''' <summary>
    ''' The request wrapper is named after the operation itself, while the reply adds "Response". UN
    ''' and PW are plain string members of the body, sent at Order 0 and 1 like in every other
    ''' request here.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CheckPlzOrtPof", WrapperNamespace:="urn:Address3Intf-IAddress3", IsWrapped:=true)>  _
    Public Class CheckPlzOrtPofRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=0)>  _
        Public UN As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=1)>  _
        Public PW As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=2)>  _
        Public Plz As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=3)>  _
        Public Ort As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=4)>  _
        Public Pof As String
        
        ''' <summary>
        ''' Rewrite has no unset state. A request built with the parameterless constructor sends it
        ''' as 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=5)>  _
        Public Rewrite As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal UN As String, ByVal PW As String, ByVal Plz As String, ByVal Ort As String, ByVal Pof As String, ByVal Rewrite As Integer)
            MyBase.New
            Me.UN = UN
            Me.PW = PW
            Me.Plz = Plz
            Me.Ort = Ort
            Me.Pof = Pof
            Me.Rewrite = Rewrite
        End Sub
    End Class
    
    ''' <summary>
    ''' Five members, Order 0 to 4. The flattened CheckPlzOrtPof overload returns Result as its
    ''' function value and the other four through ByRef parameters.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CheckPlzOrtPofResponse", WrapperNamespace:="urn:Address3Intf-IAddress3", IsWrapped:=true)>  _
    Public Class CheckPlzOrtPofResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=0)>  _
        Public Result As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=1)>  _
        Public ResultText As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=2)>  _
        Public Rewritten As String
        
        ''' <summary>
        ''' Both arrays are passed on as received. Callers must handle Nothing themselves.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=3)>  _
        Public Orte() As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=4)>  _
        Public AlteOrte() As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Result As Integer, ByVal ResultText As String, ByVal Rewritten As String, ByVal Orte() As String, ByVal AlteOrte() As String)
            MyBase.New
            Me.Result = Result
            Me.ResultText = ResultText
            Me.Rewritten = Rewritten
            Me.Orte = Orte
            Me.AlteOrte = AlteOrte
        End Sub
    End Class
    
    ''' <summary>
    ''' Carries no Rewrite member, so this operation never gets a rewrite value from the client.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetPlzType", WrapperNamespace:="urn:Address3Intf-IAddress3", IsWrapped:=true)>  _
    Public Class GetPlzTypeRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=0)>  _
        Public UN As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=1)>  _
        Public PW As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=2)>  _
        Public Plz As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal UN As String, ByVal PW As String, ByVal Plz As String)
            MyBase.New
            Me.UN = UN
            Me.PW = PW
            Me.Plz = Plz
        End Sub
    End Class
    
    ''' <summary>
    ''' Only a code and a text come back, with no list or corrected value.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetPlzTypeResponse", WrapperNamespace:="urn:Address3Intf-IAddress3", IsWrapped:=true)>  _
    Public Class GetPlzTypeResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=0)>  _
        Public Result As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=1)>  _
        Public ResultText As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Result As Integer, ByVal ResultText As String)
            MyBase.New
            Me.Result = Result
            Me.ResultText = ResultText
        End Sub
    End Class
    
    ''' <summary>
    ''' Sends Plz and Rewrite but no Ort.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetOrteOrtsteile", WrapperNamespace:="urn:Address3Intf-IAddress3", IsWrapped:=true)>  _
    Public Class GetOrteOrtsteileRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=0)>  _
        Public UN As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=1)>  _
        Public PW As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=2)>  _
        Public Plz As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=3)>  _
        Public Rewrite As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal UN As String, ByVal PW As String, ByVal Plz As String, ByVal Rewrite As Integer)
            MyBase.New
            Me.UN = UN
            Me.PW = PW
            Me.Plz = Plz
            Me.Rewrite = Rewrite
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetOrteOrtsteileResponse", WrapperNamespace:="urn:Address3Intf-IAddress3", IsWrapped:=true)>  _
    Public Class GetOrteOrtsteileResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=0)>  _
        Public Result As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=1)>  _
        Public ResultText As String
        
        ''' <summary>
        ''' One array holds the whole answer. The flattened overload passes it through unchanged.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=2)>  _
        Public OrteOrtsteile() As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Result As Integer, ByVal ResultText As String, ByVal OrteOrtsteile() As String)
            MyBase.New
            Me.Result = Result
            Me.ResultText = ResultText
            Me.OrteOrtsteile = OrteOrtsteile
        End Sub
    End Class
    
    ''' <summary>
    ''' Each operation appears three times here. The first form takes a message contract and is
    ''' hidden from IntelliSense. The second is a flattened overload with ByRef outputs. The third
    ''' returns a Task and takes the message contract. One instance holds one channel; once that
    ''' channel has faulted, further calls on the instance fail and a new client is needed.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class Address3Client
        Inherits System.ServiceModel.ClientBase(Of TestWebService.WebAddress3.IAddress3)
        Implements TestWebService.WebAddress3.IAddress3
        
        ''' <summary>
        ''' Reads binding and address from the client endpoint for IAddress3 in the application
        ''' configuration. Construction throws if none or more than one such endpoint is configured.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' The given remoteAddress replaces the configured address, while the binding still comes
        ''' from the named configuration entry.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Reads no configuration at all. Binding and address come only from the arguments.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Advanced hides this overload from IntelliSense by default, steering callers to the
        ''' flattened form below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CheckPlzOrt(ByVal request As TestWebService.WebAddress3.CheckPlzOrtRequest) As TestWebService.WebAddress3.CheckPlzOrtResponse Implements TestWebService.WebAddress3.IAddress3.CheckPlzOrt
            Return MyBase.Channel.CheckPlzOrt(request)
        End Function
        
        ''' <summary>
        ''' OutAttribute does not give Visual Basic out semantics. A variable must still be passed,
        ''' and its incoming value is ignored. The outputs are assigned only after the call returns,
        ''' so if the call throws, the caller's variables keep their earlier values.
        ''' </summary>
        Public Function CheckPlzOrt(ByVal UN As String, ByVal PW As String, ByVal Plz As String, ByVal Ort As String, ByVal Rewrite As Integer, <System.Runtime.InteropServices.OutAttribute()> ByRef ResultText As String, <System.Runtime.InteropServices.OutAttribute()> ByRef Rewritten As String, <System.Runtime.InteropServices.OutAttribute()> ByRef Orte() As String, <System.Runtime.InteropServices.OutAttribute()> ByRef AlteOrte() As String) As Integer
            Dim inValue As TestWebService.WebAddress3.CheckPlzOrtRequest = New TestWebService.WebAddress3.CheckPlzOrtRequest()
            inValue.UN = UN
            inValue.PW = PW
            inValue.Plz = Plz
            inValue.Ort = Ort
            inValue.Rewrite = Rewrite
            ' The cast routes through the IAddress3 implementation, the overload above, so both
            ' forms share one code path to the channel.
            Dim retVal As TestWebService.WebAddress3.CheckPlzOrtResponse = CType(Me,TestWebService.WebAddress3.IAddress3).CheckPlzOrt(inValue)
            ResultText = retVal.ResultText
            Rewritten = retVal.Rewritten
            Orte = retVal.Orte
            AlteOrte = retVal.AlteOrte
            ' Result becomes the function value instead of an output parameter.
            Return retVal.Result
        End Function
        
        ''' <summary>
        ''' No flattened async form exists. Callers read Result and the other members from the
        ''' completed response, and communication errors surface when the task is awaited.
        ''' </summary>
        Public Function CheckPlzOrtAsync(ByVal request As TestWebService.WebAddress3.CheckPlzOrtRequest) As System.Threading.Tasks.Task(Of TestWebService.WebAddress3.CheckPlzOrtResponse) Implements TestWebService.WebAddress3.IAddress3.CheckPlzOrtAsync
            Return MyBase.Channel.CheckPlzOrtAsync(request)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CheckPlzOrtStr(ByVal request As TestWebService.WebAddress3.CheckPlzOrtStrRequest) As TestWebService.WebAddress3.CheckPlzOrtStrResponse Implements TestWebService.WebAddress3.IAddress3.CheckPlzOrtStr
            Return MyBase.Channel.CheckPlzOrtStr(request)
        End Function
        
        ''' <summary>
        ''' Fifteen parameters: seven inputs, then the eight reply members other than Result, in
        ''' their Order 1 to 8 sequence.
        ''' </summary>
        Public Function CheckPlzOrtStr(ByVal UN As String, ByVal PW As String, ByVal Plz As String, ByVal Ort As String, ByVal Str As String, ByVal Hnr As String, ByVal Rewrite As Integer, <System.Runtime.InteropServices.OutAttribute()> ByRef ResultText As String, <System.Runtime.InteropServices.OutAttribute()> ByRef Rewritten As String, <System.Runtime.InteropServices.OutAttribute()> ByRef Str46 As String, <System.Runtime.InteropServices.OutAttribute()> ByRef Str22 As String, <System.Runtime.InteropServices.OutAttribute()> ByRef Ortsteil As String, <System.Runtime.InteropServices.OutAttribute()> ByRef PlzOut As String, <System.Runtime.InteropServices.OutAttribute()> ByRef Orte() As String, <System.Runtime.InteropServices.OutAttribute()> ByRef AlteOrte() As String) As Integer
            Dim inValue As TestWebService.WebAddress3.CheckPlzOrtStrRequest = New TestWebService.WebAddress3.CheckPlzOrtStrRequest()
            inValue.UN = UN
            inValue.PW = PW
            inValue.Plz = Plz
            inValue.Ort = Ort
            ' The unbracketed Str parameter fills the bracketed [Str] member. The element name on
            ' the wire stays Str.
            inValue.Str = Str
            inValue.Hnr = Hnr
            inValue.Rewrite = Rewrite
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
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CheckPlzOrtPof(ByVal request As TestWebService.WebAddress3.CheckPlzOrtPofRequest) As TestWebService.WebAddress3.CheckPlzOrtPofResponse Implements TestWebService.WebAddress3.IAddress3.CheckPlzOrtPof
            Return MyBase.Channel.CheckPlzOrtPof(request)
        End Function
        
        ''' <summary>
        ''' Same pattern as CheckPlzOrt, with Pof as the one extra input.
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
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetPlzType(ByVal request As TestWebService.WebAddress3.GetPlzTypeRequest) As TestWebService.WebAddress3.GetPlzTypeResponse Implements TestWebService.WebAddress3.IAddress3.GetPlzType
            Return MyBase.Channel.GetPlzType(request)
        End Function
        
        ''' <summary>
        ''' Only ResultText comes back by reference, and there is no Rewrite input.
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
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetOrteOrtsteile(ByVal request As TestWebService.WebAddress3.GetOrteOrtsteileRequest) As TestWebService.WebAddress3.GetOrteOrtsteileResponse Implements TestWebService.WebAddress3.IAddress3.GetOrteOrtsteile
            Return MyBase.Channel.GetOrteOrtsteile(request)
        End Function
        
        ''' <summary>
        ''' OrteOrtsteile is handed back without copying. If the reply omitted it, the caller's
        ''' variable receives whatever the response member holds.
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
        
        Public Function GetOrteOrtsteileAsync(ByVal request As TestWebService.WebAddress3.GetOrteOrtsteileRequest) As System.Threading.Tasks.Task(Of TestWebService.WebAddress3.GetOrteOrtsteileResponse) Implements TestWebService.WebAddress3.IAddress3.GetOrteOrtsteileAsync
            Return MyBase.Channel.GetOrteOrtsteileAsync(request)
        End Function
    End Class
End Namespace
