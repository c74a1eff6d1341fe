' Defines the client side of a SOAP address service: message classes for five operations
' (CheckPlzOrt, CheckPlzOrtStr, CheckPlzOrtPof, GetPlzType, GetOrteOrtsteile), the TAlterOrt item
' type that three of the responses carry, and AddressClient, which sends the messages over a WCF
' channel. A call starts in one of AddressClient's flattened overloads, which builds a fresh
' request object from its arguments. The request then goes through the IAddress interface to the
' ClientBase channel. The reply comes back as a response object whose fields are copied into ByRef
' arguments, with Result as the return value. The message classes hold no logic; their wrapper
' names, namespaces and Order values fix the XML, so they must match what the service expects.
Option Strict On
Option Explicit On


Namespace WebAddress
    
    ''' <summary>
    ''' Item type of the AlteOrte arrays in the three CheckPlzOrt responses. SoapTypeAttribute maps
    ''' it to the urn:DefAlteOrte namespace for SOAP-encoded XML serialization. Each of the three
    ''' properties wraps a private field and raises PropertyChanged on every set, so bound views
    ''' refresh when a value is assigned.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:DefAlteOrte"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class TAlterOrt
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing field for Found; only the Found setter writes it, so every change made through
        ''' the class is announced.
        ''' </summary>
        Private foundField As Boolean
        
        ''' <summary>
        ''' Backing field for AlterName, written only by its property setter; Nothing until
        ''' assigned.
        ''' </summary>
        Private alterNameField As String
        
        ''' <summary>
        ''' Backing field for NeuerName, written only by its property setter; Nothing until
        ''' assigned.
        ''' </summary>
        Private neuerNameField As String
        
        '''<remarks/>
        Public Property Found() As Boolean
            Get
                Return Me.foundField
            End Get
            Set
                ' The field is stored before the event is raised, so handlers that read Found see
                ' the new value. There is no equality check, so assigning the value it already
                ' holds still raises PropertyChanged.
                Me.foundField = value
                Me.RaisePropertyChanged("Found")
            End Set
        End Property
        
        '''<remarks/>
        Public Property AlterName() As String
            Get
                Return Me.alterNameField
            End Get
            Set
                ' Same store-then-notify order as Found. The literal "AlterName" must stay in step
                ' with the property name if it is renamed, because listeners match on that string.
                Me.alterNameField = value
                Me.RaisePropertyChanged("AlterName")
            End Set
        End Property
        
        '''<remarks/>
        Public Property NeuerName() As String
            Get
                Return Me.neuerNameField
            End Get
            Set
                ' Store first, then notify with "NeuerName". As with the other setters, an
                ' unchanged value still raises the event.
                Me.neuerNameField = value
                Me.RaisePropertyChanged("NeuerName")
            End Set
        End Property
        
        ''' <summary>
        ''' The Implements clause makes this the interface event itself, so data binding that
        ''' subscribes through INotifyPropertyChanged receives every notification raised here.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so derived classes can announce their own properties. VB's RaiseEvent does
        ''' nothing when no handler is attached, so no null check is needed; the sender is always
        ''' this instance.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for CheckPlzOrt. IsWrapped=true places the body members inside a CheckPlzOrt
    ''' element in urn:AddressIntf-IAddress. Namespace:="" leaves the member elements unqualified,
    ''' and Order fixes their sequence as UN, PW, Plz, Ort, Rewrite, so renaming or reordering
    ''' members changes the XML the service receives.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CheckPlzOrt", WrapperNamespace:="urn:AddressIntf-IAddress", IsWrapped:=true)>  _
    Public Class CheckPlzOrtRequest
        
        ''' <summary>
        ''' Every request class in this file starts with UN at Order 0 and PW at Order 1; only the
        ''' members after them differ.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=0)>  _
        Public UN As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=1)>  _
        Public PW As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=2)>  _
        Public Plz As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=3)>  _
        Public Ort As String
        
        ''' <summary>
        ''' An Integer cannot be Nothing, so a request built without setting Rewrite carries 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=4)>  _
        Public Rewrite As Integer
        
        ''' <summary>
        ''' Used by AddressClient's flattened overload, which then sets each field in turn; until
        ''' then every String field is Nothing and Rewrite is 0.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Copies the five arguments into the fields of the same names; Me. tells the fields apart
        ''' from the parameters that share their names.
        ''' </summary>
        Public Sub New(ByVal UN As String, ByVal PW As String, ByVal Plz As String, ByVal Ort As String, ByVal Rewrite As Integer)
            MyBase.New
            Me.UN = UN
            Me.PW = PW
            Me.Plz = Plz
            Me.Ort = Ort
            Me.Rewrite = Rewrite
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply to CheckPlzOrt, read from a CheckPlzOrtResponse wrapper element in the order Result,
    ''' ResultText, Rewritten, Orte, AlteOrte. AddressClient.CheckPlzOrt returns Result and hands
    ''' the other four back by reference.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CheckPlzOrtResponse", WrapperNamespace:="urn:AddressIntf-IAddress", IsWrapped:=true)>  _
    Public Class CheckPlzOrtResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=0)>  _
        Public Result As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=1)>  _
        Public ResultText As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=2)>  _
        Public Rewritten As String
        
        ''' <summary>
        ''' An array field starts as Nothing and holds whatever array the reply fills in, so callers
        ''' that loop over Orte should test it for Nothing first.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=3)>  _
        Public Orte() As String
        
        ''' <summary>
        ''' Each element is a TAlterOrt carrying Found, AlterName and NeuerName; like Orte, the
        ''' field starts as Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=4)>  _
        Public AlteOrte() As WebAddress.TAlterOrt
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the array references as passed, so the caller and this response share the same
        ''' array objects rather than copies.
        ''' </summary>
        Public Sub New(ByVal Result As Integer, ByVal ResultText As String, ByVal Rewritten As String, ByVal Orte() As String, ByVal AlteOrte() As WebAddress.TAlterOrt)
            MyBase.New
            Me.Result = Result
            Me.ResultText = ResultText
            Me.Rewritten = Rewritten
            Me.Orte = Orte
            Me.AlteOrte = AlteOrte
        End Sub
    End Class
    
    ''' <summary>
    ''' Same layout as CheckPlzOrtRequest, but Str and Hnr are inserted at Orders 4 and 5, which
    ''' pushes Rewrite to Order 6; the wrapper element is CheckPlzOrtStr.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CheckPlzOrtStr", WrapperNamespace:="urn:AddressIntf-IAddress", IsWrapped:=true)>  _
    Public Class CheckPlzOrtStrRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=0)>  _
        Public UN As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=1)>  _
        Public PW As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=2)>  _
        Public Plz As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=3)>  _
        Public Ort As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=4)>  _
        Public Str As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=5)>  _
        Public Hnr As String
        
        ''' <summary>
        ''' Rewrite is last here at Order 6, not at Order 4 as in CheckPlzOrtRequest, so the classes
        ''' cannot share a field layout.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=6)>  _
        Public Rewrite As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The parameters follow the Order sequence, so the positional arguments line up with the
        ''' XML element order.
        ''' </summary>
        Public Sub New(ByVal UN As String, ByVal PW As String, ByVal Plz As String, ByVal Ort As String, ByVal Str As String, ByVal Hnr As String, ByVal Rewrite As Integer)
            MyBase.New
            Me.UN = UN
            Me.PW = PW
            Me.Plz = Plz
            Me.Ort = Ort
            Me.Str = Str
            Me.Hnr = Hnr
            Me.Rewrite = Rewrite
        End Sub
    End Class
    
    ''' <summary>
    ''' Largest reply in the file. After Result, ResultText and Rewritten it carries Str46, Str22,
    ''' Ortsteil and PlzOut at Orders 3 to 6, then Orte and AlteOrte at Orders 7 and 8.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CheckPlzOrtStrResponse", WrapperNamespace:="urn:AddressIntf-IAddress", IsWrapped:=true)>  _
    Public Class CheckPlzOrtStrResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=0)>  _
        Public Result As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=1)>  _
        Public ResultText As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=2)>  _
        Public Rewritten As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=3)>  _
        Public Str46 As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=4)>  _
        Public Str22 As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=5)>  _
        Public Ortsteil As String
        
        ''' <summary>
        ''' A separate output member from the request's Plz; since Plz is passed ByVal to
        ''' AddressClient.CheckPlzOrtStr, only PlzOut carries a value back.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=6)>  _
        Public PlzOut As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=7)>  _
        Public Orte() As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=8)>  _
        Public AlteOrte() As WebAddress.TAlterOrt
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns all nine members in Order sequence, storing the two arrays by reference.
        ''' </summary>
        Public Sub New(ByVal Result As Integer, ByVal ResultText As String, ByVal Rewritten As String, ByVal Str46 As String, ByVal Str22 As String, ByVal Ortsteil As String, ByVal PlzOut As String, ByVal Orte() As String, ByVal AlteOrte() As WebAddress.TAlterOrt)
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
    ''' Like CheckPlzOrtRequest with Pof added at Order 4, which moves Rewrite to Order 5; the
    ''' wrapper is CheckPlzOrtPof.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CheckPlzOrtPof", WrapperNamespace:="urn:AddressIntf-IAddress", IsWrapped:=true)>  _
    Public Class CheckPlzOrtPofRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=0)>  _
        Public UN As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=1)>  _
        Public PW As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=2)>  _
        Public Plz As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=3)>  _
        Public Ort As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=4)>  _
        Public Pof As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=5)>  _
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
    ''' Same members and Orders as CheckPlzOrtResponse, but the wrapper name is
    ''' CheckPlzOrtPofResponse, so the two classes read different XML and cannot be swapped.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CheckPlzOrtPofResponse", WrapperNamespace:="urn:AddressIntf-IAddress", IsWrapped:=true)>  _
    Public Class CheckPlzOrtPofResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=0)>  _
        Public Result As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=1)>  _
        Public ResultText As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=2)>  _
        Public Rewritten As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=3)>  _
        Public Orte() As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=4)>  _
        Public AlteOrte() As WebAddress.TAlterOrt
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Result As Integer, ByVal ResultText As String, ByVal Rewritten As String, ByVal Orte() As String, ByVal AlteOrte() As WebAddress.TAlterOrt)
            MyBase.New
            Me.Result = Result
            Me.ResultText = ResultText
            Me.Rewritten = Rewritten
            Me.Orte = Orte
            Me.AlteOrte = AlteOrte
        End Sub
    End Class
    
    ''' <summary>
    ''' Smallest request: only UN, PW and Plz, with no Rewrite member, so its flattened overload
    ''' takes three inputs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetPlzType", WrapperNamespace:="urn:AddressIntf-IAddress", IsWrapped:=true)>  _
    Public Class GetPlzTypeRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=0)>  _
        Public UN As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=1)>  _
        Public PW As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=2)>  _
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
    ''' Carries only Result and ResultText, so a GetPlzType reply has no arrays to test for Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetPlzTypeResponse", WrapperNamespace:="urn:AddressIntf-IAddress", IsWrapped:=true)>  _
    Public Class GetPlzTypeResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=0)>  _
        Public Result As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=1)>  _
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
    ''' Takes Plz and Rewrite but no Ort, so Rewrite sits at Order 3 here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetOrteOrtsteile", WrapperNamespace:="urn:AddressIntf-IAddress", IsWrapped:=true)>  _
    Public Class GetOrteOrtsteileRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=0)>  _
        Public UN As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=1)>  _
        Public PW As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=2)>  _
        Public Plz As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=3)>  _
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
    
    ''' <summary>
    ''' After Result and ResultText it carries a single string array, OrteOrtsteile, which starts as
    ''' Nothing like the other array fields.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetOrteOrtsteileResponse", WrapperNamespace:="urn:AddressIntf-IAddress", IsWrapped:=true)>  _
    Public Class GetOrteOrtsteileResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=0)>  _
        Public Result As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=1)>  _
        Public ResultText As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=2)>  _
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
    ''' WCF proxy for the IAddress contract. ClientBase builds the channel from configuration or
    ''' from the binding passed in, and each contract method forwards to MyBase.Channel. An instance
    ''' owns that channel: it should be closed when finished, and once it faults it must be aborted
    ''' rather than used again.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class AddressClient
        Inherits System.ServiceModel.ClientBase(Of TestWebService.WebAddress.IAddress)
        Implements TestWebService.WebAddress.IAddress
        
        ''' <summary>
        ''' Reads the endpoint for contract IAddress from the application configuration; WCF throws
        ''' if no matching endpoint, or more than one, is configured.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects the configured endpoint whose name attribute equals endpointConfigurationName.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Takes the binding and behaviors from the named endpoint but replaces its address with
        ''' remoteAddress.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the client entirely in code from the given binding and address, without reading
        ''' configuration.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Passes the request object straight to the channel, which serializes it, sends it and
        ''' blocks until the reply is deserialized. EditorBrowsable Advanced keeps this overload out
        ''' of default IntelliSense lists, leaving the flattened overload below as the visible one.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CheckPlzOrt(ByVal request As TestWebService.WebAddress.CheckPlzOrtRequest) As TestWebService.WebAddress.CheckPlzOrtResponse Implements TestWebService.WebAddress.IAddress.CheckPlzOrt
            Return MyBase.Channel.CheckPlzOrt(request)
        End Function
        
        ''' <summary>
        ''' Flattened form: takes the request members as arguments, returns Result, and fills
        ''' ResultText, Rewritten, Orte and AlteOrte by reference. For example, a reply with Result
        ''' 0 and a two-element Orte makes the function return 0 and leaves the caller's Orte
        ''' pointing to that same two-element array.
        ''' </summary>
        Public Function CheckPlzOrt(ByVal UN As String, ByVal PW As String, ByVal Plz As String, ByVal Ort As String, ByVal Rewrite As Integer, <System.Runtime.InteropServices.OutAttribute()> ByRef ResultText As String, <System.Runtime.InteropServices.OutAttribute()> ByRef Rewritten As String, <System.Runtime.InteropServices.OutAttribute()> ByRef Orte() As String, <System.Runtime.InteropServices.OutAttribute()> ByRef AlteOrte() As WebAddress.TAlterOrt) As Integer
            Dim inValue As TestWebService.WebAddress.CheckPlzOrtRequest = New TestWebService.WebAddress.CheckPlzOrtRequest()
            inValue.UN = UN
            inValue.PW = PW
            inValue.Plz = Plz
            inValue.Ort = Ort
            inValue.Rewrite = Rewrite
            ' The cast to IAddress routes the call to the request-typed implementation above,
            ' which forwards it to the channel. If the service or transport throws, the exception
            ' leaves here before any ByRef argument is assigned, so the caller's variables keep
            ' their earlier values.
            Dim retVal As TestWebService.WebAddress.CheckPlzOrtResponse = CType(Me,TestWebService.WebAddress.IAddress).CheckPlzOrt(inValue)
            ResultText = retVal.ResultText
            Rewritten = retVal.Rewritten
            Orte = retVal.Orte
            AlteOrte = retVal.AlteOrte
            Return retVal.Result
        End Function
        
        ''' <summary>
        ''' Returns the channel's task without awaiting it. There is no flattened async overload, so
        ''' callers read Result and the other fields from the CheckPlzOrtResponse the task yields.
        ''' </summary>
        Public Function CheckPlzOrtAsync(ByVal request As TestWebService.WebAddress.CheckPlzOrtRequest) As System.Threading.Tasks.Task(Of TestWebService.WebAddress.CheckPlzOrtResponse) Implements TestWebService.WebAddress.IAddress.CheckPlzOrtAsync
            Return MyBase.Channel.CheckPlzOrtAsync(request)
        End Function
        
        ''' <summary>
        ''' Forwards the request object unchanged to the channel and blocks until the reply arrives;
        ''' hidden from default IntelliSense like the other request-typed methods.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CheckPlzOrtStr(ByVal request As TestWebService.WebAddress.CheckPlzOrtStrRequest) As TestWebService.WebAddress.CheckPlzOrtStrResponse Implements TestWebService.WebAddress.IAddress.CheckPlzOrtStr
            Return MyBase.Channel.CheckPlzOrtStr(request)
        End Function
        
        ''' <summary>
        ''' Same flow as CheckPlzOrt, with Str and Hnr added to the request. Eight response fields
        ''' come back by reference: six strings (ResultText, Rewritten, Str46, Str22, Ortsteil,
        ''' PlzOut) and the two arrays.
        ''' </summary>
        Public Function CheckPlzOrtStr(ByVal UN As String, ByVal PW As String, ByVal Plz As String, ByVal Ort As String, ByVal Str As String, ByVal Hnr As String, ByVal Rewrite As Integer, <System.Runtime.InteropServices.OutAttribute()> ByRef ResultText As String, <System.Runtime.InteropServices.OutAttribute()> ByRef Rewritten As String, <System.Runtime.InteropServices.OutAttribute()> ByRef Str46 As String, <System.Runtime.InteropServices.OutAttribute()> ByRef Str22 As String, <System.Runtime.InteropServices.OutAttribute()> ByRef Ortsteil As String, <System.Runtime.InteropServices.OutAttribute()> ByRef PlzOut As String, <System.Runtime.InteropServices.OutAttribute()> ByRef Orte() As String, <System.Runtime.InteropServices.OutAttribute()> ByRef AlteOrte() As WebAddress.TAlterOrt) As Integer
            Dim inValue As TestWebService.WebAddress.CheckPlzOrtStrRequest = New TestWebService.WebAddress.CheckPlzOrtStrRequest()
            inValue.UN = UN
            inValue.PW = PW
            inValue.Plz = Plz
            inValue.Ort = Ort
            inValue.Str = Str
            inValue.Hnr = Hnr
            inValue.Rewrite = Rewrite
            ' A failure here propagates before any of the eight ByRef arguments is assigned.
            Dim retVal As TestWebService.WebAddress.CheckPlzOrtStrResponse = CType(Me,TestWebService.WebAddress.IAddress).CheckPlzOrtStr(inValue)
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
        ''' Task-based form; the caller receives the whole CheckPlzOrtStrResponse and must copy out
        ''' Str46, PlzOut and the other fields itself.
        ''' </summary>
        Public Function CheckPlzOrtStrAsync(ByVal request As TestWebService.WebAddress.CheckPlzOrtStrRequest) As System.Threading.Tasks.Task(Of TestWebService.WebAddress.CheckPlzOrtStrResponse) Implements TestWebService.WebAddress.IAddress.CheckPlzOrtStrAsync
            Return MyBase.Channel.CheckPlzOrtStrAsync(request)
        End Function
        
        ''' <summary>
        ''' Sends the request object unchanged through the channel and returns the deserialized
        ''' reply.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CheckPlzOrtPof(ByVal request As TestWebService.WebAddress.CheckPlzOrtPofRequest) As TestWebService.WebAddress.CheckPlzOrtPofResponse Implements TestWebService.WebAddress.IAddress.CheckPlzOrtPof
            Return MyBase.Channel.CheckPlzOrtPof(request)
        End Function
        
        ''' <summary>
        ''' Same flow as CheckPlzOrt, with Pof added to the request; the four outputs and the
        ''' returned Result match CheckPlzOrt exactly.
        ''' </summary>
        Public Function CheckPlzOrtPof(ByVal UN As String, ByVal PW As String, ByVal Plz As String, ByVal Ort As String, ByVal Pof As String, ByVal Rewrite As Integer, <System.Runtime.InteropServices.OutAttribute()> ByRef ResultText As String, <System.Runtime.InteropServices.OutAttribute()> ByRef Rewritten As String, <System.Runtime.InteropServices.OutAttribute()> ByRef Orte() As String, <System.Runtime.InteropServices.OutAttribute()> ByRef AlteOrte() As WebAddress.TAlterOrt) As Integer
            Dim inValue As TestWebService.WebAddress.CheckPlzOrtPofRequest = New TestWebService.WebAddress.CheckPlzOrtPofRequest()
            inValue.UN = UN
            inValue.PW = PW
            inValue.Plz = Plz
            inValue.Ort = Ort
            inValue.Pof = Pof
            inValue.Rewrite = Rewrite
            ' Goes through the IAddress cast like the other flattened overloads; an exception here
            ' leaves ResultText, Rewritten, Orte and AlteOrte as the caller passed them.
            Dim retVal As TestWebService.WebAddress.CheckPlzOrtPofResponse = CType(Me,TestWebService.WebAddress.IAddress).CheckPlzOrtPof(inValue)
            ResultText = retVal.ResultText
            Rewritten = retVal.Rewritten
            Orte = retVal.Orte
            AlteOrte = retVal.AlteOrte
            Return retVal.Result
        End Function
        
        ''' <summary>
        ''' Returns the channel's task directly; no ByRef copying happens on the async path.
        ''' </summary>
        Public Function CheckPlzOrtPofAsync(ByVal request As TestWebService.WebAddress.CheckPlzOrtPofRequest) As System.Threading.Tasks.Task(Of TestWebService.WebAddress.CheckPlzOrtPofResponse) Implements TestWebService.WebAddress.IAddress.CheckPlzOrtPofAsync
            Return MyBase.Channel.CheckPlzOrtPofAsync(request)
        End Function
        
        ''' <summary>
        ''' Forwards the three-member request to the channel and blocks until the reply arrives.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetPlzType(ByVal request As TestWebService.WebAddress.GetPlzTypeRequest) As TestWebService.WebAddress.GetPlzTypeResponse Implements TestWebService.WebAddress.IAddress.GetPlzType
            Return MyBase.Channel.GetPlzType(request)
        End Function
        
        ''' <summary>
        ''' Only ResultText comes back by reference; Result is the return value, and there is no
        ''' Rewrite input.
        ''' </summary>
        Public Function GetPlzType(ByVal UN As String, ByVal PW As String, ByVal Plz As String, <System.Runtime.InteropServices.OutAttribute()> ByRef ResultText As String) As Integer
            Dim inValue As TestWebService.WebAddress.GetPlzTypeRequest = New TestWebService.WebAddress.GetPlzTypeRequest()
            inValue.UN = UN
            inValue.PW = PW
            inValue.Plz = Plz
            Dim retVal As TestWebService.WebAddress.GetPlzTypeResponse = CType(Me,TestWebService.WebAddress.IAddress).GetPlzType(inValue)
            ResultText = retVal.ResultText
            Return retVal.Result
        End Function
        
        ''' <summary>
        ''' Returns the channel's task; the caller reads Result and ResultText from the awaited
        ''' response.
        ''' </summary>
        Public Function GetPlzTypeAsync(ByVal request As TestWebService.WebAddress.GetPlzTypeRequest) As System.Threading.Tasks.Task(Of TestWebService.WebAddress.GetPlzTypeResponse) Implements TestWebService.WebAddress.IAddress.GetPlzTypeAsync
            Return MyBase.Channel.GetPlzTypeAsync(request)
        End Function
        
        ''' <summary>
        ''' Forwards the request object to the channel unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetOrteOrtsteile(ByVal request As TestWebService.WebAddress.GetOrteOrtsteileRequest) As TestWebService.WebAddress.GetOrteOrtsteileResponse Implements TestWebService.WebAddress.IAddress.GetOrteOrtsteile
            Return MyBase.Channel.GetOrteOrtsteile(request)
        End Function
        
        ''' <summary>
        ''' Builds the request from UN, PW, Plz and Rewrite, returns Result, and passes back
        ''' ResultText and the OrteOrtsteile array by reference; the array may be Nothing.
        ''' </summary>
        Public Function GetOrteOrtsteile(ByVal UN As String, ByVal PW As String, ByVal Plz As String, ByVal Rewrite As Integer, <System.Runtime.InteropServices.OutAttribute()> ByRef ResultText As String, <System.Runtime.InteropServices.OutAttribute()> ByRef OrteOrtsteile() As String) As Integer
            Dim inValue As TestWebService.WebAddress.GetOrteOrtsteileRequest = New TestWebService.WebAddress.GetOrteOrtsteileRequest()
            inValue.UN = UN
            inValue.PW = PW
            inValue.Plz = Plz
            inValue.Rewrite = Rewrite
            ' If this call throws, neither ResultText nor OrteOrtsteile is assigned.
            Dim retVal As TestWebService.WebAddress.GetOrteOrtsteileResponse = CType(Me,TestWebService.WebAddress.IAddress).GetOrteOrtsteile(inValue)
            ResultText = retVal.ResultText
            OrteOrtsteile = retVal.OrteOrtsteile
            Return retVal.Result
        End Function
        
        ''' <summary>
        ''' Task-based form returning the whole GetOrteOrtsteileResponse without unpacking it.
        ''' </summary>
        Public Function GetOrteOrtsteileAsync(ByVal request As TestWebService.WebAddress.GetOrteOrtsteileRequest) As System.Threading.Tasks.Task(Of TestWebService.WebAddress.GetOrteOrtsteileResponse) Implements TestWebService.WebAddress.IAddress.GetOrteOrtsteileAsync
            Return MyBase.Channel.GetOrteOrtsteileAsync(request)
        End Function
    End Class
End Namespace
