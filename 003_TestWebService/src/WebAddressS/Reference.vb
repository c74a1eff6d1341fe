' Declares the SOAP message types and the WCF client for an address service with five operations:
' CheckPlzOrt, CheckPlzOrtStr, CheckPlzOrtPof, GetPlzType and GetOrteOrtsteile. Each operation has
' a request class, whose public fields are written as children of a wrapper element in namespace
' urn:AddressIntf-IAddress, and a response class that is filled from the reply element.
' AddressClient gives each operation three forms. The first takes and returns the message objects
' and passes them to the channel from ClientBase. The second fills a request from plain arguments,
' calls the first and copies the reply into ByRef arguments. The third returns a Task. TAlterOrt
' is the element type of the AlteOrte arrays in three replies.
Namespace WebAddressS
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:DefAlteOrte")>  _
    Partial Public Class TAlterOrt
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' SoapTypeAttribute puts TAlterOrt in namespace urn:DefAlteOrte when the XmlSerializer
        ''' writes it in SOAP-encoded form. This field is private, so the serializer reads and
        ''' writes Found through the public property and its setter, not through the field.
        ''' </summary>
        Private foundField As Boolean
        
        ''' <summary>
        ''' Backing store for AlterName. It stays Nothing until the setter runs, either from calling
        ''' code or while an AlteOrte array is read from a reply.
        ''' </summary>
        Private alterNameField As String
        
        ''' <summary>
        ''' Backing store for NeuerName. It has the same rules as alterNameField: it is private and
        ''' is reached through its property.
        ''' </summary>
        Private neuerNameField As String
        
        '''<remarks/>
        Public Property Found() As Boolean
            Get
                Return Me.foundField
            End Get
            Set
                ' The value is stored before the notification, so a handler that reads Found back
                ' sees the new value. The event fires on every assignment, including one that sets
                ' the value it already holds.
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
                Me.alterNameField = value
                ' The literal must match the property name exactly, because binding listeners
                ' compare PropertyName against it. If AlterName is renamed and this string is not,
                ' listeners stop seeing changes, and nothing fails at compile time.
                Me.RaisePropertyChanged("AlterName")
            End Set
        End Property
        
        '''<remarks/>
        Public Property NeuerName() As String
            Get
                Return Me.neuerNameField
            End Get
            Set
                Me.neuerNameField = value
                ' This follows the same store-then-notify order as the other setters. Here too the
                ' string passed must stay "NeuerName" for listeners to match it.
                Me.RaisePropertyChanged("NeuerName")
            End Set
        End Property
        
        ''' <summary>
        ''' The explicit declaration makes Visual Basic create the hidden PropertyChangedEvent
        ''' delegate field that RaisePropertyChanged reads. The Implements clause lets data binding
        ''' subscribe through INotifyPropertyChanged without knowing this class.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Does nothing when no handler is attached. It is Protected, so other parts of this
        ''' partial class or a derived class can notify for further properties through the same
        ''' path.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The delegate is copied into a local before the test. If another thread removes the
            ' last handler between the Nothing check and the call, the call still uses the copy
            ' and never invokes Nothing.
            Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (handler) Is Nothing) Then
                ' The event args carry only the property name, not the value, so listeners must
                ' read the new value back from the property itself.
                handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CheckPlzOrt", WrapperNamespace:="urn:AddressIntf-IAddress", IsWrapped:=true)>  _
    Partial Public Class CheckPlzOrtRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=0)>  _
        Public UN As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=1)>  _
        Public PW As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=2)>  _
        Public Plz As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=3)>  _
        Public Ort As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=4)>  _
        Public Rewrite As Integer
        
        ''' <summary>
        ''' An instance is written as a CheckPlzOrt element, with UN, PW, Plz, Ort and Rewrite as
        ''' unqualified children in Order 0 to 4. Changing an Order value changes the sequence the
        ''' service receives. This constructor leaves the strings Nothing and Rewrite 0, and the
        ''' flattened CheckPlzOrt in AddressClient starts from it and sets each field itself.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Me. is required because each parameter has the same name as its field. Without it, each
        ''' line would assign the parameter to itself and leave the field unset.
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
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CheckPlzOrtResponse", WrapperNamespace:="urn:AddressIntf-IAddress", IsWrapped:=true)>  _
    Partial Public Class CheckPlzOrtResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=0)>  _
        Public Result As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=1)>  _
        Public ResultText As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=2)>  _
        Public Rewritten As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=3)>  _
        Public Orte() As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=4)>  _
        Public AlteOrte() As TAlterOrt
        
        ''' <summary>
        ''' A fresh reply object holds Result 0 and Nothing in ResultText, Rewritten, Orte and
        ''' AlteOrte. Reading the CheckPlzOrtResponse element fills these, and the flattened
        ''' CheckPlzOrt hands them unchanged to its ByRef arguments.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Orte and AlteOrte are stored by reference, not copied. Later changes to the caller's
        ''' arrays are therefore visible through this object, and the other way round.
        ''' </summary>
        Public Sub New(ByVal Result As Integer, ByVal ResultText As String, ByVal Rewritten As String, ByVal Orte() As String, ByVal AlteOrte() As TAlterOrt)
            MyBase.New
            Me.Result = Result
            Me.ResultText = ResultText
            Me.Rewritten = Rewritten
            Me.Orte = Orte
            Me.AlteOrte = AlteOrte
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CheckPlzOrtStr", WrapperNamespace:="urn:AddressIntf-IAddress", IsWrapped:=true)>  _
    Partial Public Class CheckPlzOrtStrRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=0)>  _
        Public UN As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=1)>  _
        Public PW As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=2)>  _
        Public Plz As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=3)>  _
        Public Ort As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=4)>  _
        Public Str As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=5)>  _
        Public Hnr As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=6)>  _
        Public Rewrite As Integer
        
        ''' <summary>
        ''' This type has the layout of CheckPlzOrtRequest plus Str and Hnr at Order 4 and 5, which
        ''' moves Rewrite to Order 6. The wire sequence is UN, PW, Plz, Ort, Str, Hnr, Rewrite.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Six of the seven parameters are String, so a positional call that swaps Str and Hnr, or
        ''' Plz and Ort, still compiles. Named arguments keep the mapping visible.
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
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CheckPlzOrtStrResponse", WrapperNamespace:="urn:AddressIntf-IAddress", IsWrapped:=true)>  _
    Partial Public Class CheckPlzOrtStrResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=0)>  _
        Public Result As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=1)>  _
        Public ResultText As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=2)>  _
        Public Rewritten As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=3)>  _
        Public Str46 As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=4)>  _
        Public Str22 As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=5)>  _
        Public Ortsteil As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=6)>  _
        Public PlzOut As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=7)>  _
        Public Orte() As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=8)>  _
        Public AlteOrte() As TAlterOrt
        
        ''' <summary>
        ''' This is the widest address reply. After Result, ResultText and Rewritten it carries four
        ''' single strings, Str46, Str22, Ortsteil and PlzOut, at Order 3 to 6, then the Orte and
        ''' AlteOrte arrays at Order 7 and 8.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The nine arguments follow Order 0 to 8. The five adjacent String parameters accept one
        ''' another's values silently, so their order is the only guard against a mix-up.
        ''' </summary>
        Public Sub New(ByVal Result As Integer, ByVal ResultText As String, ByVal Rewritten As String, ByVal Str46 As String, ByVal Str22 As String, ByVal Ortsteil As String, ByVal PlzOut As String, ByVal Orte() As String, ByVal AlteOrte() As TAlterOrt)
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
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CheckPlzOrtPof", WrapperNamespace:="urn:AddressIntf-IAddress", IsWrapped:=true)>  _
    Partial Public Class CheckPlzOrtPofRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=0)>  _
        Public UN As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=1)>  _
        Public PW As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=2)>  _
        Public Plz As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=3)>  _
        Public Ort As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=4)>  _
        Public Pof As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=5)>  _
        Public Rewrite As Integer
        
        ''' <summary>
        ''' This type is shaped like CheckPlzOrtRequest but inserts Pof at Order 4 and moves Rewrite
        ''' to Order 5. Its wrapper element is named CheckPlzOrtPof.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns the six fields in declaration order. Me. is needed because the parameters shadow
        ''' the fields.
        ''' </summary>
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
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CheckPlzOrtPofResponse", WrapperNamespace:="urn:AddressIntf-IAddress", IsWrapped:=true)>  _
    Partial Public Class CheckPlzOrtPofResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=0)>  _
        Public Result As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=1)>  _
        Public ResultText As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=2)>  _
        Public Rewritten As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=3)>  _
        Public Orte() As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=4)>  _
        Public AlteOrte() As TAlterOrt
        
        ''' <summary>
        ''' The members are identical to CheckPlzOrtResponse. Only the wrapper name
        ''' CheckPlzOrtPofResponse differs, so each type matches only its own reply element.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores Orte and AlteOrte by reference, the same as the other response constructors.
        ''' </summary>
        Public Sub New(ByVal Result As Integer, ByVal ResultText As String, ByVal Rewritten As String, ByVal Orte() As String, ByVal AlteOrte() As TAlterOrt)
            MyBase.New
            Me.Result = Result
            Me.ResultText = ResultText
            Me.Rewritten = Rewritten
            Me.Orte = Orte
            Me.AlteOrte = AlteOrte
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetPlzType", WrapperNamespace:="urn:AddressIntf-IAddress", IsWrapped:=true)>  _
    Partial Public Class GetPlzTypeRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=0)>  _
        Public UN As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=1)>  _
        Public PW As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=2)>  _
        Public Plz As String
        
        ''' <summary>
        ''' This is the smallest address request, with only UN, PW and Plz at Order 0 to 2. Unlike
        ''' the other four requests, it has no Rewrite field.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Three String parameters in Order sequence. A swapped positional argument compiles
        ''' without complaint.
        ''' </summary>
        Public Sub New(ByVal UN As String, ByVal PW As String, ByVal Plz As String)
            MyBase.New
            Me.UN = UN
            Me.PW = PW
            Me.Plz = Plz
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetPlzTypeResponse", WrapperNamespace:="urn:AddressIntf-IAddress", IsWrapped:=true)>  _
    Partial Public Class GetPlzTypeResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=0)>  _
        Public Result As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=1)>  _
        Public ResultText As String
        
        ''' <summary>
        ''' Holds just Result and ResultText. The flattened GetPlzType returns Result and hands back
        ''' ResultText through its single ByRef argument.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets both members. A fresh instance from the parameterless constructor holds 0 and
        ''' Nothing instead.
        ''' </summary>
        Public Sub New(ByVal Result As Integer, ByVal ResultText As String)
            MyBase.New
            Me.Result = Result
            Me.ResultText = ResultText
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetOrteOrtsteile", WrapperNamespace:="urn:AddressIntf-IAddress", IsWrapped:=true)>  _
    Partial Public Class GetOrteOrtsteileRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=0)>  _
        Public UN As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=1)>  _
        Public PW As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=2)>  _
        Public Plz As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=3)>  _
        Public Rewrite As Integer
        
        ''' <summary>
        ''' Takes Plz and Rewrite but no Ort, so Rewrite sits at Order 3 rather than 4.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Rewrite is an Integer and is always sent. A request built with the parameterless
        ''' constructor and never assigned sends 0.
        ''' </summary>
        Public Sub New(ByVal UN As String, ByVal PW As String, ByVal Plz As String, ByVal Rewrite As Integer)
            MyBase.New
            Me.UN = UN
            Me.PW = PW
            Me.Plz = Plz
            Me.Rewrite = Rewrite
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetOrteOrtsteileResponse", WrapperNamespace:="urn:AddressIntf-IAddress", IsWrapped:=true)>  _
    Partial Public Class GetOrteOrtsteileResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=0)>  _
        Public Result As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=1)>  _
        Public ResultText As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=2)>  _
        Public OrteOrtsteile() As String
        
        ''' <summary>
        ''' The payload is one string array, OrteOrtsteile, at Order 2, instead of the Orte and
        ''' AlteOrte pair used by the CheckPlzOrt replies.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the caller's array by reference, not as a copy.
        ''' </summary>
        Public Sub New(ByVal Result As Integer, ByVal ResultText As String, ByVal OrteOrtsteile() As String)
            MyBase.New
            Me.Result = Result
            Me.ResultText = ResultText
            Me.OrteOrtsteile = OrteOrtsteile
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Partial Public Class AddressClient
        Inherits System.ServiceModel.ClientBase(Of TestWebService.WebAddressS.IAddress)
        Implements TestWebService.WebAddressS.IAddress
        
        ''' <summary>
        ''' Uses the one endpoint for IAddress found in the application configuration. ClientBase
        ''' throws if no such endpoint exists or more than one does.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Picks the endpoint element by its configured name, which resolves the ambiguity the
        ''' parameterless constructor cannot.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Takes the binding from the named configuration but sends to the given address string
        ''' instead of the configured one.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string overload, but with an EndpointAddress, which can also carry identity
        ''' and headers.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the client from code alone, so no configuration file entry is required.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' EditorBrowsable Advanced keeps this overload out of the default IntelliSense list. This
        ''' is the method that carries the Implements clause. It passes the request to the
        ''' ClientBase channel, which sends it and blocks until a reply or a fault arrives.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CheckPlzOrt(ByVal request As TestWebService.WebAddressS.CheckPlzOrtRequest) As TestWebService.WebAddressS.CheckPlzOrtResponse Implements TestWebService.WebAddressS.IAddress.CheckPlzOrt
            Return MyBase.Channel.CheckPlzOrt(request)
        End Function
        
        ''' <summary>
        ''' Convenience form. Callers pass plain values and receive the reply through four ByRef
        ''' arguments, while the Integer return value is the reply's Result. If the call throws,
        ''' none of the ByRef arguments is assigned, so they keep whatever the caller passed in.
        ''' </summary>
        Public Function CheckPlzOrt(ByVal UN As String, ByVal PW As String, ByVal Plz As String, ByVal Ort As String, ByVal Rewrite As Integer, <System.Runtime.InteropServices.OutAttribute()> ByRef ResultText As String, <System.Runtime.InteropServices.OutAttribute()> ByRef Rewritten As String, <System.Runtime.InteropServices.OutAttribute()> ByRef Orte() As String, <System.Runtime.InteropServices.OutAttribute()> ByRef AlteOrte() As TestWebService.WebAddressS.TAlterOrt) As Integer
            ' Starts from the parameterless constructor, so every request field is set explicitly
            ' on the following lines.
            Dim inValue As TestWebService.WebAddressS.CheckPlzOrtRequest = New TestWebService.WebAddressS.CheckPlzOrtRequest()
            inValue.UN = UN
            inValue.PW = PW
            inValue.Plz = Plz
            inValue.Ort = Ort
            inValue.Rewrite = Rewrite
            ' Casting to IAddress dispatches to the interface member, which is the request-object
            ' CheckPlzOrt above. For example, Plz "10115" set here travels in a CheckPlzOrt
            ' element, and the reply's Result becomes this method's return value.
            Dim retVal As TestWebService.WebAddressS.CheckPlzOrtResponse = CType(Me,TestWebService.WebAddressS.IAddress).CheckPlzOrt(inValue)
            ' The outputs are copied only after the reply arrives. The arrays are handed over as
            ' the reply's own instances.
            ResultText = retVal.ResultText
            Rewritten = retVal.Rewritten
            Orte = retVal.Orte
            AlteOrte = retVal.AlteOrte
            ' Result is returned as it stands. This method does not interpret it or throw on any
            ' particular value.
            Return retVal.Result
        End Function
        
        ''' <summary>
        ''' Exists only in request-object form. It returns the channel's Task directly, so there is
        ''' no ByRef unpacking, and the fields must be read from the completed Task's response.
        ''' </summary>
        Public Function CheckPlzOrtAsync(ByVal request As TestWebService.WebAddressS.CheckPlzOrtRequest) As System.Threading.Tasks.Task(Of TestWebService.WebAddressS.CheckPlzOrtResponse) Implements TestWebService.WebAddressS.IAddress.CheckPlzOrtAsync
            Return MyBase.Channel.CheckPlzOrtAsync(request)
        End Function
        
        ''' <summary>
        ''' Hidden from default IntelliSense listings. This is the IAddress implementation for
        ''' CheckPlzOrtStr and passes straight to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CheckPlzOrtStr(ByVal request As TestWebService.WebAddressS.CheckPlzOrtStrRequest) As TestWebService.WebAddressS.CheckPlzOrtStrResponse Implements TestWebService.WebAddressS.IAddress.CheckPlzOrtStr
            Return MyBase.Channel.CheckPlzOrtStr(request)
        End Function
        
        ''' <summary>
        ''' Takes seven inputs that map one to one onto the CheckPlzOrtStrRequest fields. It gives
        ''' back eight ByRef outputs, ResultText, Rewritten, Str46, Str22, Ortsteil, PlzOut, Orte
        ''' and AlteOrte, and returns Result.
        ''' </summary>
        Public Function CheckPlzOrtStr(ByVal UN As String, ByVal PW As String, ByVal Plz As String, ByVal Ort As String, ByVal Str As String, ByVal Hnr As String, ByVal Rewrite As Integer, <System.Runtime.InteropServices.OutAttribute()> ByRef ResultText As String, <System.Runtime.InteropServices.OutAttribute()> ByRef Rewritten As String, <System.Runtime.InteropServices.OutAttribute()> ByRef Str46 As String, <System.Runtime.InteropServices.OutAttribute()> ByRef Str22 As String, <System.Runtime.InteropServices.OutAttribute()> ByRef Ortsteil As String, <System.Runtime.InteropServices.OutAttribute()> ByRef PlzOut As String, <System.Runtime.InteropServices.OutAttribute()> ByRef Orte() As String, <System.Runtime.InteropServices.OutAttribute()> ByRef AlteOrte() As TestWebService.WebAddressS.TAlterOrt) As Integer
            Dim inValue As TestWebService.WebAddressS.CheckPlzOrtStrRequest = New TestWebService.WebAddressS.CheckPlzOrtStrRequest()
            inValue.UN = UN
            inValue.PW = PW
            inValue.Plz = Plz
            inValue.Ort = Ort
            inValue.Str = Str
            inValue.Hnr = Hnr
            inValue.Rewrite = Rewrite
            ' Uses the same dispatch as CheckPlzOrt: the cast lands on the request-object overload
            ' that carries the Implements clause.
            Dim retVal As TestWebService.WebAddressS.CheckPlzOrtStrResponse = CType(Me,TestWebService.WebAddressS.IAddress).CheckPlzOrtStr(inValue)
            ' The output assignments follow the response's Order sequence. None of them runs if
            ' the call above throws.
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
        ''' Returns the channel's Task unchanged. Callers unpack all nine response fields
        ''' themselves.
        ''' </summary>
        Public Function CheckPlzOrtStrAsync(ByVal request As TestWebService.WebAddressS.CheckPlzOrtStrRequest) As System.Threading.Tasks.Task(Of TestWebService.WebAddressS.CheckPlzOrtStrResponse) Implements TestWebService.WebAddressS.IAddress.CheckPlzOrtStrAsync
            Return MyBase.Channel.CheckPlzOrtStrAsync(request)
        End Function
        
        ''' <summary>
        ''' Hidden from default IntelliSense listings. It forwards the CheckPlzOrtPof request to the
        ''' channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CheckPlzOrtPof(ByVal request As TestWebService.WebAddressS.CheckPlzOrtPofRequest) As TestWebService.WebAddressS.CheckPlzOrtPofResponse Implements TestWebService.WebAddressS.IAddress.CheckPlzOrtPof
            Return MyBase.Channel.CheckPlzOrtPof(request)
        End Function
        
        ''' <summary>
        ''' Pof travels at Order 4, ahead of Rewrite. The outputs are the same four as in
        ''' CheckPlzOrt, plus the Result return.
        ''' </summary>
        Public Function CheckPlzOrtPof(ByVal UN As String, ByVal PW As String, ByVal Plz As String, ByVal Ort As String, ByVal Pof As String, ByVal Rewrite As Integer, <System.Runtime.InteropServices.OutAttribute()> ByRef ResultText As String, <System.Runtime.InteropServices.OutAttribute()> ByRef Rewritten As String, <System.Runtime.InteropServices.OutAttribute()> ByRef Orte() As String, <System.Runtime.InteropServices.OutAttribute()> ByRef AlteOrte() As TestWebService.WebAddressS.TAlterOrt) As Integer
            Dim inValue As TestWebService.WebAddressS.CheckPlzOrtPofRequest = New TestWebService.WebAddressS.CheckPlzOrtPofRequest()
            inValue.UN = UN
            inValue.PW = PW
            inValue.Plz = Plz
            inValue.Ort = Ort
            inValue.Pof = Pof
            inValue.Rewrite = Rewrite
            ' Dispatches through the IAddress cast to the request-object overload above.
            Dim retVal As TestWebService.WebAddressS.CheckPlzOrtPofResponse = CType(Me,TestWebService.WebAddressS.IAddress).CheckPlzOrtPof(inValue)
            ResultText = retVal.ResultText
            Rewritten = retVal.Rewritten
            Orte = retVal.Orte
            AlteOrte = retVal.AlteOrte
            Return retVal.Result
        End Function
        
        ''' <summary>
        ''' This is the Task form of CheckPlzOrtPof and involves no ByRef outputs.
        ''' </summary>
        Public Function CheckPlzOrtPofAsync(ByVal request As TestWebService.WebAddressS.CheckPlzOrtPofRequest) As System.Threading.Tasks.Task(Of TestWebService.WebAddressS.CheckPlzOrtPofResponse) Implements TestWebService.WebAddressS.IAddress.CheckPlzOrtPofAsync
            Return MyBase.Channel.CheckPlzOrtPofAsync(request)
        End Function
        
        ''' <summary>
        ''' Hidden from default IntelliSense listings. It forwards GetPlzType requests to the
        ''' channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetPlzType(ByVal request As TestWebService.WebAddressS.GetPlzTypeRequest) As TestWebService.WebAddressS.GetPlzTypeResponse Implements TestWebService.WebAddressS.IAddress.GetPlzType
            Return MyBase.Channel.GetPlzType(request)
        End Function
        
        ''' <summary>
        ''' With one output besides the return value, the call GetPlzType(un, pw, "12345", text)
        ''' sends a GetPlzType element with Plz "12345". It returns the reply's Result and leaves
        ''' the reply's ResultText in text.
        ''' </summary>
        Public Function GetPlzType(ByVal UN As String, ByVal PW As String, ByVal Plz As String, <System.Runtime.InteropServices.OutAttribute()> ByRef ResultText As String) As Integer
            Dim inValue As TestWebService.WebAddressS.GetPlzTypeRequest = New TestWebService.WebAddressS.GetPlzTypeRequest()
            inValue.UN = UN
            inValue.PW = PW
            inValue.Plz = Plz
            ' Goes through the interface member, so it is the request-object overload that reaches
            ' the channel.
            Dim retVal As TestWebService.WebAddressS.GetPlzTypeResponse = CType(Me,TestWebService.WebAddressS.IAddress).GetPlzType(inValue)
            ResultText = retVal.ResultText
            Return retVal.Result
        End Function
        
        ''' <summary>
        ''' The Task form returns a GetPlzTypeResponse, whose two fields the caller reads after
        ''' completion.
        ''' </summary>
        Public Function GetPlzTypeAsync(ByVal request As TestWebService.WebAddressS.GetPlzTypeRequest) As System.Threading.Tasks.Task(Of TestWebService.WebAddressS.GetPlzTypeResponse) Implements TestWebService.WebAddressS.IAddress.GetPlzTypeAsync
            Return MyBase.Channel.GetPlzTypeAsync(request)
        End Function
        
        ''' <summary>
        ''' Hidden from default IntelliSense listings. It forwards GetOrteOrtsteile requests to the
        ''' channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetOrteOrtsteile(ByVal request As TestWebService.WebAddressS.GetOrteOrtsteileRequest) As TestWebService.WebAddressS.GetOrteOrtsteileResponse Implements TestWebService.WebAddressS.IAddress.GetOrteOrtsteile
            Return MyBase.Channel.GetOrteOrtsteile(request)
        End Function
        
        ''' <summary>
        ''' Passes Plz and Rewrite through. It returns Result and gives back the reply's
        ''' OrteOrtsteile array itself, not a copy.
        ''' </summary>
        Public Function GetOrteOrtsteile(ByVal UN As String, ByVal PW As String, ByVal Plz As String, ByVal Rewrite As Integer, <System.Runtime.InteropServices.OutAttribute()> ByRef ResultText As String, <System.Runtime.InteropServices.OutAttribute()> ByRef OrteOrtsteile() As String) As Integer
            Dim inValue As TestWebService.WebAddressS.GetOrteOrtsteileRequest = New TestWebService.WebAddressS.GetOrteOrtsteileRequest()
            inValue.UN = UN
            inValue.PW = PW
            inValue.Plz = Plz
            inValue.Rewrite = Rewrite
            ' Dispatches through the IAddress cast. The ByRef outputs below run only after this
            ' call returns.
            Dim retVal As TestWebService.WebAddressS.GetOrteOrtsteileResponse = CType(Me,TestWebService.WebAddressS.IAddress).GetOrteOrtsteile(inValue)
            ResultText = retVal.ResultText
            OrteOrtsteile = retVal.OrteOrtsteile
            Return retVal.Result
        End Function
        
        ''' <summary>
        ''' The Task form gives the caller the whole GetOrteOrtsteileResponse, including the array.
        ''' </summary>
        Public Function GetOrteOrtsteileAsync(ByVal request As TestWebService.WebAddressS.GetOrteOrtsteileRequest) As System.Threading.Tasks.Task(Of TestWebService.WebAddressS.GetOrteOrtsteileResponse) Implements TestWebService.WebAddressS.IAddress.GetOrteOrtsteileAsync
            Return MyBase.Channel.GetOrteOrtsteileAsync(request)
        End Function
    End Class
End Namespace
