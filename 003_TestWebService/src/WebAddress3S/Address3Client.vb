' A WCF client for the IAddress3 contract that offers the same five operations as the WebAddress
' client: CheckPlzOrt, CheckPlzOrtStr, CheckPlzOrtPof, GetPlzType and GetOrteOrtsteile. Each
' operation has three members: a request-typed method that forwards to the ClientBase channel, a
' flattened overload, and an Async method that returns the channel's task. The flattened overload
' builds the request from its arguments, calls through IAddress3, copies the reply into ByRef
' arguments and returns Result. Unlike the WebAddress client, AlteOrte comes back as a String
' array, not as TAlterOrt objects.
Option Strict On
Option Explicit On


Namespace WebAddress3S
    
    ''' <summary>
    ''' The ClientBase instance owns its channel: close it when finished, and abort it after a fault
    ''' rather than calling it again.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class Address3Client
        Inherits System.ServiceModel.ClientBase(Of TestWebService.WebAddress3S.IAddress3)
        Implements TestWebService.WebAddress3S.IAddress3
        
        ''' <summary>
        ''' Reads the single endpoint configured for contract IAddress3; WCF throws if there is none
        ''' or more than one.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Picks the configured endpoint by its name attribute.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Uses the named endpoint's binding but sends to remoteAddress.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the client purely from code, with no configuration lookup.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Hands the request object to the channel, which serializes it, sends it and blocks until
        ''' the reply is deserialized; EditorBrowsable Advanced keeps it out of default
        ''' IntelliSense.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CheckPlzOrt(ByVal request As TestWebService.WebAddress3S.CheckPlzOrtRequest) As TestWebService.WebAddress3S.CheckPlzOrtResponse Implements TestWebService.WebAddress3S.IAddress3.CheckPlzOrt
            Return MyBase.Channel.CheckPlzOrt(request)
        End Function
        
        ''' <summary>
        ''' Returns Result and passes back ResultText, Rewritten, Orte and AlteOrte by reference.
        ''' AlteOrte is String() here, so code moved over from the WebAddress client must change
        ''' that variable's type.
        ''' </summary>
        Public Function CheckPlzOrt(ByVal UN As String, ByVal PW As String, ByVal Plz As String, ByVal Ort As String, ByVal Rewrite As Integer, <System.Runtime.InteropServices.OutAttribute()> ByRef ResultText As String, <System.Runtime.InteropServices.OutAttribute()> ByRef Rewritten As String, <System.Runtime.InteropServices.OutAttribute()> ByRef Orte() As String, <System.Runtime.InteropServices.OutAttribute()> ByRef AlteOrte() As String) As Integer
            Dim inValue As TestWebService.WebAddress3S.CheckPlzOrtRequest = New TestWebService.WebAddress3S.CheckPlzOrtRequest()
            inValue.UN = UN
            inValue.PW = PW
            inValue.Plz = Plz
            inValue.Ort = Ort
            inValue.Rewrite = Rewrite
            ' The cast routes the call to the request-typed implementation above; if it throws,
            ' none of the ByRef arguments is assigned.
            Dim retVal As TestWebService.WebAddress3S.CheckPlzOrtResponse = CType(Me,TestWebService.WebAddress3S.IAddress3).CheckPlzOrt(inValue)
            ResultText = retVal.ResultText
            Rewritten = retVal.Rewritten
            Orte = retVal.Orte
            AlteOrte = retVal.AlteOrte
            Return retVal.Result
        End Function
        
        ''' <summary>
        ''' Returns the channel's task unawaited; callers unpack the CheckPlzOrtResponse themselves.
        ''' </summary>
        Public Function CheckPlzOrtAsync(ByVal request As TestWebService.WebAddress3S.CheckPlzOrtRequest) As System.Threading.Tasks.Task(Of TestWebService.WebAddress3S.CheckPlzOrtResponse) Implements TestWebService.WebAddress3S.IAddress3.CheckPlzOrtAsync
            Return MyBase.Channel.CheckPlzOrtAsync(request)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CheckPlzOrtStr(ByVal request As TestWebService.WebAddress3S.CheckPlzOrtStrRequest) As TestWebService.WebAddress3S.CheckPlzOrtStrResponse Implements TestWebService.WebAddress3S.IAddress3.CheckPlzOrtStr
            ' Forwards the request object to the channel unchanged.
            Return MyBase.Channel.CheckPlzOrtStr(request)
        End Function
        
        ''' <summary>
        ''' Adds Str and Hnr to the request and copies back six strings plus the Orte and AlteOrte
        ''' string arrays; Result is the return value.
        ''' </summary>
        Public Function CheckPlzOrtStr(ByVal UN As String, ByVal PW As String, ByVal Plz As String, ByVal Ort As String, ByVal Str As String, ByVal Hnr As String, ByVal Rewrite As Integer, <System.Runtime.InteropServices.OutAttribute()> ByRef ResultText As String, <System.Runtime.InteropServices.OutAttribute()> ByRef Rewritten As String, <System.Runtime.InteropServices.OutAttribute()> ByRef Str46 As String, <System.Runtime.InteropServices.OutAttribute()> ByRef Str22 As String, <System.Runtime.InteropServices.OutAttribute()> ByRef Ortsteil As String, <System.Runtime.InteropServices.OutAttribute()> ByRef PlzOut As String, <System.Runtime.InteropServices.OutAttribute()> ByRef Orte() As String, <System.Runtime.InteropServices.OutAttribute()> ByRef AlteOrte() As String) As Integer
            Dim inValue As TestWebService.WebAddress3S.CheckPlzOrtStrRequest = New TestWebService.WebAddress3S.CheckPlzOrtStrRequest()
            inValue.UN = UN
            inValue.PW = PW
            inValue.Plz = Plz
            inValue.Ort = Ort
            inValue.Str = Str
            inValue.Hnr = Hnr
            inValue.Rewrite = Rewrite
            ' An exception here leaves all eight ByRef arguments as the caller passed them.
            Dim retVal As TestWebService.WebAddress3S.CheckPlzOrtStrResponse = CType(Me,TestWebService.WebAddress3S.IAddress3).CheckPlzOrtStr(inValue)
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
        
        ''' <summary>
        ''' Task-based form with no ByRef unpacking.
        ''' </summary>
        Public Function CheckPlzOrtStrAsync(ByVal request As TestWebService.WebAddress3S.CheckPlzOrtStrRequest) As System.Threading.Tasks.Task(Of TestWebService.WebAddress3S.CheckPlzOrtStrResponse) Implements TestWebService.WebAddress3S.IAddress3.CheckPlzOrtStrAsync
            Return MyBase.Channel.CheckPlzOrtStrAsync(request)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CheckPlzOrtPof(ByVal request As TestWebService.WebAddress3S.CheckPlzOrtPofRequest) As TestWebService.WebAddress3S.CheckPlzOrtPofResponse Implements TestWebService.WebAddress3S.IAddress3.CheckPlzOrtPof
            Return MyBase.Channel.CheckPlzOrtPof(request)
        End Function
        
        ''' <summary>
        ''' Adds Pof to the request; the outputs are the same four as CheckPlzOrt, with AlteOrte
        ''' again a String array.
        ''' </summary>
        Public Function CheckPlzOrtPof(ByVal UN As String, ByVal PW As String, ByVal Plz As String, ByVal Ort As String, ByVal Pof As String, ByVal Rewrite As Integer, <System.Runtime.InteropServices.OutAttribute()> ByRef ResultText As String, <System.Runtime.InteropServices.OutAttribute()> ByRef Rewritten As String, <System.Runtime.InteropServices.OutAttribute()> ByRef Orte() As String, <System.Runtime.InteropServices.OutAttribute()> ByRef AlteOrte() As String) As Integer
            Dim inValue As TestWebService.WebAddress3S.CheckPlzOrtPofRequest = New TestWebService.WebAddress3S.CheckPlzOrtPofRequest()
            inValue.UN = UN
            inValue.PW = PW
            inValue.Plz = Plz
            inValue.Ort = Ort
            inValue.Pof = Pof
            inValue.Rewrite = Rewrite
            ' Goes through IAddress3 like the other flattened overloads, so failures surface
            ' before the outputs are set.
            Dim retVal As TestWebService.WebAddress3S.CheckPlzOrtPofResponse = CType(Me,TestWebService.WebAddress3S.IAddress3).CheckPlzOrtPof(inValue)
            ResultText = retVal.ResultText
            Rewritten = retVal.Rewritten
            Orte = retVal.Orte
            AlteOrte = retVal.AlteOrte
            Return retVal.Result
        End Function
        
        ''' <summary>
        ''' Returns the channel's task directly.
        ''' </summary>
        Public Function CheckPlzOrtPofAsync(ByVal request As TestWebService.WebAddress3S.CheckPlzOrtPofRequest) As System.Threading.Tasks.Task(Of TestWebService.WebAddress3S.CheckPlzOrtPofResponse) Implements TestWebService.WebAddress3S.IAddress3.CheckPlzOrtPofAsync
            Return MyBase.Channel.CheckPlzOrtPofAsync(request)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetPlzType(ByVal request As TestWebService.WebAddress3S.GetPlzTypeRequest) As TestWebService.WebAddress3S.GetPlzTypeResponse Implements TestWebService.WebAddress3S.IAddress3.GetPlzType
            ' Forwards the request to the channel and blocks until the reply arrives.
            Return MyBase.Channel.GetPlzType(request)
        End Function
        
        ''' <summary>
        ''' Only ResultText comes back by reference; Result is the return value, and no Rewrite is
        ''' sent.
        ''' </summary>
        Public Function GetPlzType(ByVal UN As String, ByVal PW As String, ByVal Plz As String, <System.Runtime.InteropServices.OutAttribute()> ByRef ResultText As String) As Integer
            Dim inValue As TestWebService.WebAddress3S.GetPlzTypeRequest = New TestWebService.WebAddress3S.GetPlzTypeRequest()
            inValue.UN = UN
            inValue.PW = PW
            inValue.Plz = Plz
            Dim retVal As TestWebService.WebAddress3S.GetPlzTypeResponse = CType(Me,TestWebService.WebAddress3S.IAddress3).GetPlzType(inValue)
            ResultText = retVal.ResultText
            Return retVal.Result
        End Function
        
        Public Function GetPlzTypeAsync(ByVal request As TestWebService.WebAddress3S.GetPlzTypeRequest) As System.Threading.Tasks.Task(Of TestWebService.WebAddress3S.GetPlzTypeResponse) Implements TestWebService.WebAddress3S.IAddress3.GetPlzTypeAsync
            ' Returns the channel's task for GetPlzType.
            Return MyBase.Channel.GetPlzTypeAsync(request)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetOrteOrtsteile(ByVal request As TestWebService.WebAddress3S.GetOrteOrtsteileRequest) As TestWebService.WebAddress3S.GetOrteOrtsteileResponse Implements TestWebService.WebAddress3S.IAddress3.GetOrteOrtsteile
            ' Forwards the request object to the channel unchanged.
            Return MyBase.Channel.GetOrteOrtsteile(request)
        End Function
        
        ''' <summary>
        ''' Sends UN, PW, Plz and Rewrite, returns Result, and passes back ResultText and the
        ''' OrteOrtsteile array, which callers should test for Nothing before looping.
        ''' </summary>
        Public Function GetOrteOrtsteile(ByVal UN As String, ByVal PW As String, ByVal Plz As String, ByVal Rewrite As Integer, <System.Runtime.InteropServices.OutAttribute()> ByRef ResultText As String, <System.Runtime.InteropServices.OutAttribute()> ByRef OrteOrtsteile() As String) As Integer
            Dim inValue As TestWebService.WebAddress3S.GetOrteOrtsteileRequest = New TestWebService.WebAddress3S.GetOrteOrtsteileRequest()
            inValue.UN = UN
            inValue.PW = PW
            inValue.Plz = Plz
            inValue.Rewrite = Rewrite
            Dim retVal As TestWebService.WebAddress3S.GetOrteOrtsteileResponse = CType(Me,TestWebService.WebAddress3S.IAddress3).GetOrteOrtsteile(inValue)
            ResultText = retVal.ResultText
            OrteOrtsteile = retVal.OrteOrtsteile
            Return retVal.Result
        End Function
        
        Public Function GetOrteOrtsteileAsync(ByVal request As TestWebService.WebAddress3S.GetOrteOrtsteileRequest) As System.Threading.Tasks.Task(Of TestWebService.WebAddress3S.GetOrteOrtsteileResponse) Implements TestWebService.WebAddress3S.IAddress3.GetOrteOrtsteileAsync
            ' Task-based form; the whole GetOrteOrtsteileResponse is left for the caller to
            ' unpack.
            Return MyBase.Channel.GetOrteOrtsteileAsync(request)
        End Function
    End Class
End Namespace
