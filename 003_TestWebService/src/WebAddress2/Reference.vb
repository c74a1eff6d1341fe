' Defines the client side of a SOAP service contract: two serializable data types that carry a
' lookup result, a request and response message class for each of five operations, and a client
' derived from ClientBase. A caller either fills a request object and passes it to the
' request-taking overload, or passes plain arguments to the convenience overload, which builds the
' request, sends it over the channel through the IAddress2 contract and unwraps the reply. Four
' operations return a TAddressResult held in the response's single [return] member, while
' GetOrteOrtsteile returns Result, ResultText and OrteOrtsteile as separate body members. Every
' data-type setter raises PropertyChanged so bound views can refresh.
Option Strict On
Option Explicit On


Namespace WebAddress2
    
    ''' <summary>
    ''' Result record shared by CheckPlzOrt, CheckPlzOrtStr, CheckPlzOrtPof and GetPlzType. The
    ''' SoapType namespace urn:DefAddressResult is the qualified type name XmlSerializer uses in
    ''' SOAP encoding, so changing it stops replies from matching this class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:DefAddressResult")>  _
    Public Class TAddressResult
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing fields are written only through the public properties below; writing them
        ''' directly would skip the PropertyChanged notification.
        ''' </summary>
        Private resultField As Integer
        
        Private resultTextField As String
        
        Private rewrittenField As String
        
        Private str46Field As String
        
        Private str22Field As String
        
        Private ortsteilField As String
        
        Private plzOutField As String
        
        ''' <summary>
        ''' Holds whatever array reference the setter received, so it can be Nothing when a reply
        ''' carries no such element.
        ''' </summary>
        Private orteField() As String
        
        ''' <summary>
        ''' Elements are TAlterOrt records and use that class's own SOAP namespace; like Orte, this
        ''' may be Nothing.
        ''' </summary>
        Private alteOrteField() As TAlterOrt
        
        Public Property Result() As Integer
            Get
                Return Me.resultField
            End Get
            Set
                ' Store the value before raising the event so that a handler reading Result back
                ' sees the new value rather than the old one.
                Me.resultField = value
                ' The event fires on every assignment, even when the new value equals the old one.
                ' The string must match the property name exactly, because handlers and bindings
                ' compare it by text; renaming the property without updating this literal silently
                ' breaks refresh.
                Me.RaisePropertyChanged("Result")
            End Set
        End Property
        
        Public Property ResultText() As String
            Get
                Return Me.resultTextField
            End Get
            Set
                ' Same assign-then-notify order as Result; the string may be Nothing if the reply
                ' omits the element.
                Me.resultTextField = value
                Me.RaisePropertyChanged("ResultText")
            End Set
        End Property
        
        Public Property Rewritten() As String
            Get
                Return Me.rewrittenField
            End Get
            Set
                ' Same assign-then-notify pattern; bindings listen for the literal "Rewritten".
                Me.rewrittenField = value
                Me.RaisePropertyChanged("Rewritten")
            End Set
        End Property
        
        Public Property Str46() As String
            Get
                Return Me.str46Field
            End Get
            Set
                ' Same pattern; the notification name must stay "Str46" to match the property.
                Me.str46Field = value
                Me.RaisePropertyChanged("Str46")
            End Set
        End Property
        
        Public Property Str22() As String
            Get
                Return Me.str22Field
            End Get
            Set
                ' Same pattern; the notification name must stay "Str22" to match the property.
                Me.str22Field = value
                Me.RaisePropertyChanged("Str22")
            End Set
        End Property
        
        Public Property Ortsteil() As String
            Get
                Return Me.ortsteilField
            End Get
            Set
                ' Same pattern; the notification name must stay "Ortsteil" to match the property.
                Me.ortsteilField = value
                Me.RaisePropertyChanged("Ortsteil")
            End Set
        End Property
        
        Public Property PlzOut() As String
            Get
                Return Me.plzOutField
            End Get
            Set
                ' Same pattern; the notification name must stay "PlzOut" to match the property.
                Me.plzOutField = value
                Me.RaisePropertyChanged("PlzOut")
            End Set
        End Property
        
        Public Property Orte() As String()
            Get
                ' Returns the stored array itself, so a caller that changes its elements changes
                ' this object's data without any PropertyChanged being raised.
                Return Me.orteField
            End Get
            Set
                ' Only replacing the whole array raises a notification; in-place changes to the
                ' elements go unreported.
                Me.orteField = value
                Me.RaisePropertyChanged("Orte")
            End Set
        End Property
        
        Public Property AlteOrte() As TAlterOrt()
            Get
                ' Returns the stored array, so changes made to its TAlterOrt elements raise their
                ' own events but not this object's AlteOrte notification.
                Return Me.alteOrteField
            End Get
            Set
                Me.alteOrteField = value
                Me.RaisePropertyChanged("AlteOrte")
            End Set
        End Property
        
        ''' <summary>
        ''' Satisfies INotifyPropertyChanged, which lets UI data binding subscribe to changes made
        ''' through the setters above.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' RaiseEvent does nothing when no handler is attached, so no null check is needed. The
        ''' method is Protected so that a derived class can raise notifications for properties it
        ''' adds.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Element type of TAddressResult.AlteOrte, encoded under the SOAP namespace urn:DefAlteOrte;
    ''' it has the same notify-on-set design as TAddressResult.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:DefAlteOrte")>  _
    Public Class TAlterOrt
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Defaults to False when a reply omits the element, because Boolean fields start at False.
        ''' </summary>
        Private foundField As Boolean
        
        Private alterNameField As String
        
        Private neuerNameField As String
        
        Public Property Found() As Boolean
            Get
                Return Me.foundField
            End Get
            Set
                ' Assign first, then notify, so handlers read the new value.
                Me.foundField = value
                Me.RaisePropertyChanged("Found")
            End Set
        End Property
        
        Public Property AlterName() As String
            Get
                Return Me.alterNameField
            End Get
            Set
                ' Same assign-then-notify pattern; the literal must match the property name
                ' "AlterName".
                Me.alterNameField = value
                Me.RaisePropertyChanged("AlterName")
            End Set
        End Property
        
        Public Property NeuerName() As String
            Get
                Return Me.neuerNameField
            End Get
            Set
                ' Same assign-then-notify pattern; the literal must match the property name
                ' "NeuerName".
                Me.neuerNameField = value
                Me.RaisePropertyChanged("NeuerName")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Fires for the three properties of this class only; it is independent of any owning
            ' TAddressResult's event.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Message class for the CheckPlzOrt operation. IsWrapped True puts the body members inside one
    ''' element named CheckPlzOrt in namespace urn:Address2Intf-IAddress2, and that wrapper is what
    ''' tells the service which operation is being called.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CheckPlzOrt", WrapperNamespace:="urn:Address2Intf-IAddress2", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class CheckPlzOrtRequest
        
        ''' <summary>
        ''' Order fixes the sequence of body elements and Namespace "" leaves them unqualified. For
        ''' example, New CheckPlzOrtRequest("a","b","c","d",2) is written as UN=a, PW=b, Plz=c,
        ''' Ort=d, Rewrite=2 in that order inside the wrapper, so reordering these values changes
        ''' what the service receives.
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
        ''' Integer, so it is sent as 0 when a caller uses the parameterless constructor and never
        ''' sets it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=4)>  _
        Public Rewrite As Integer
        
        ''' <summary>
        ''' The parameterless constructor leaves every string Nothing and Rewrite at 0; the client's
        ''' convenience overloads use it and then assign each field.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The parameters share the fields' names, so the Me. prefix is what makes the assignments
        ''' target the fields instead of the parameters.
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
    ''' Reply wrapper for CheckPlzOrt. The wrapper name CheckPlzOrtResponse and its namespace must
    ''' match the service's reply element for the body to deserialize.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CheckPlzOrtResponse", WrapperNamespace:="urn:Address2Intf-IAddress2", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class CheckPlzOrtResponse
        
        ''' <summary>
        ''' Brackets are needed because Return is a VB keyword; the wire element is named "return".
        ''' It stays Nothing if the reply has no such element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=0)>  _
        Public [return] As TAddressResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As TAddressResult)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for CheckPlzOrtStr: the same leading members as CheckPlzOrtRequest, with Str and Hnr
    ''' inserted before Rewrite.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CheckPlzOrtStr", WrapperNamespace:="urn:Address2Intf-IAddress2", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class CheckPlzOrtStrRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=0)>  _
        Public UN As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=1)>  _
        Public PW As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=2)>  _
        Public Plz As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=3)>  _
        Public Ort As String
        
        ''' <summary>
        ''' Str and Hnr take Order 4 and 5, which moves Rewrite to Order 6; the element sequence on
        ''' the wire is UN, PW, Plz, Ort, Str, Hnr, Rewrite.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=4)>  _
        Public Str As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=5)>  _
        Public Hnr As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=6)>  _
        Public Rewrite As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Argument order follows the wire order, so positional callers must pass Str before Hnr.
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
    ''' Reply wrapper for CheckPlzOrtStr; its result type is the same TAddressResult as the other
    ''' check operations.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CheckPlzOrtStrResponse", WrapperNamespace:="urn:Address2Intf-IAddress2", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class CheckPlzOrtStrResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=0)>  _
        Public [return] As TAddressResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As TAddressResult)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for CheckPlzOrtPof: like CheckPlzOrtRequest with one extra string, Pof, placed
    ''' before Rewrite.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CheckPlzOrtPof", WrapperNamespace:="urn:Address2Intf-IAddress2", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class CheckPlzOrtPofRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=0)>  _
        Public UN As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=1)>  _
        Public PW As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=2)>  _
        Public Plz As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=3)>  _
        Public Ort As String
        
        ''' <summary>
        ''' Pof is Order 4, so Rewrite moves to Order 5 in this message only.
        ''' </summary>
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
    ''' Reply wrapper for CheckPlzOrtPof; it carries one TAddressResult.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CheckPlzOrtPofResponse", WrapperNamespace:="urn:Address2Intf-IAddress2", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class CheckPlzOrtPofResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=0)>  _
        Public [return] As TAddressResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As TAddressResult)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for GetPlzType, which carries only UN, PW and Plz and, unlike the check requests,
    ''' has no Rewrite member.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetPlzType", WrapperNamespace:="urn:Address2Intf-IAddress2", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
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
        
        ''' <summary>
        ''' Three-argument constructor that matches the three body members in wire order.
        ''' </summary>
        Public Sub New(ByVal UN As String, ByVal PW As String, ByVal Plz As String)
            MyBase.New
            Me.UN = UN
            Me.PW = PW
            Me.Plz = Plz
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply wrapper for GetPlzType; it returns the same TAddressResult shape as the check
    ''' operations.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetPlzTypeResponse", WrapperNamespace:="urn:Address2Intf-IAddress2", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class GetPlzTypeResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=0)>  _
        Public [return] As TAddressResult
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As TAddressResult)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for GetOrteOrtsteile, sent inside a GetOrteOrtsteile wrapper element. Unlike the
    ''' other message classes, it has no EditorBrowsable Advanced attribute, so it appears in normal
    ''' IntelliSense listings.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetOrteOrtsteile", WrapperNamespace:="urn:Address2Intf-IAddress2", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class GetOrteOrtsteileRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=0)>  _
        Public UN As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=1)>  _
        Public PW As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=2)>  _
        Public Plz As String
        
        ''' <summary>
        ''' Sent as 0 when left unset, as with the other Rewrite members.
        ''' </summary>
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
    ''' Unlike the other replies, this one has three body members in place of a single
    ''' TAddressResult, which is why the client's convenience overload returns them through separate
    ''' values.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetOrteOrtsteileResponse", WrapperNamespace:="urn:Address2Intf-IAddress2", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class GetOrteOrtsteileResponse
        
        ''' <summary>
        ''' Order 0 to 2 must match the reply's element sequence: Result, then ResultText, then
        ''' OrteOrtsteile.
        ''' </summary>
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
    ''' Client proxy: ClientBase builds the channel from configuration or from an explicit binding,
    ''' and every IAddress2 member here forwards to that channel. Each operation has a
    ''' request-object form, which implements the interface, and a plain-argument form built on top
    ''' of it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class Address2Client
        Inherits System.ServiceModel.ClientBase(Of TestWebService.WebAddress2.IAddress2)
        Implements TestWebService.WebAddress2.IAddress2
        
        ''' <summary>
        ''' With no arguments, ClientBase looks up the endpoint for the IAddress2 contract in the
        ''' application configuration.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects a named endpoint element from configuration, which is useful when several
        ''' endpoints for this contract are configured.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Takes the binding from the named configuration endpoint but replaces its address with
        ''' the given URI string.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string form, but the address is passed as an EndpointAddress, which can also
        ''' carry identity and headers.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Needs no configuration file: both the binding and the address come from code.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CheckPlzOrt(ByVal request As TestWebService.WebAddress2.CheckPlzOrtRequest) As TestWebService.WebAddress2.CheckPlzOrtResponse Implements TestWebService.WebAddress2.IAddress2.CheckPlzOrt
            ' Sends the request synchronously on the shared channel and blocks until the reply
            ' arrives. Communication errors and service faults propagate to the caller, because
            ' nothing here catches them.
            Return MyBase.Channel.CheckPlzOrt(request)
        End Function
        
        ''' <summary>
        ''' Convenience form: it copies each argument into a new CheckPlzOrtRequest, sends it, and
        ''' hands back only the unwrapped TAddressResult. For example,
        ''' CheckPlzOrt("u","p","x","y",1) sends UN=u, PW=p, Plz=x, Ort=y, Rewrite=1.
        ''' </summary>
        Public Function CheckPlzOrt(ByVal UN As String, ByVal PW As String, ByVal Plz As String, ByVal Ort As String, ByVal Rewrite As Integer) As TestWebService.WebAddress2.TAddressResult
            Dim inValue As TestWebService.WebAddress2.CheckPlzOrtRequest = New TestWebService.WebAddress2.CheckPlzOrtRequest()
            inValue.UN = UN
            inValue.PW = PW
            inValue.Plz = Plz
            inValue.Ort = Ort
            inValue.Rewrite = Rewrite
            ' The call goes through the IAddress2 view of this object, which dispatches to the
            ' request-taking overload above, which in turn uses the channel.
            Dim retVal As TestWebService.WebAddress2.CheckPlzOrtResponse = CType(Me,TestWebService.WebAddress2.IAddress2).CheckPlzOrt(inValue)
            ' Returns Nothing when the reply has no return element, so callers should check the
            ' value before reading its properties.
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CheckPlzOrtAsync(ByVal request As TestWebService.WebAddress2.CheckPlzOrtRequest) As System.Threading.Tasks.Task(Of TestWebService.WebAddress2.CheckPlzOrtResponse) Implements TestWebService.WebAddress2.IAddress2.CheckPlzOrtAsync
            ' Returns the channel's task without awaiting it; the reply or the fault is observed
            ' only when the caller awaits the task.
            Return MyBase.Channel.CheckPlzOrtAsync(request)
        End Function
        
        ''' <summary>
        ''' Unlike the synchronous form, this returns the whole CheckPlzOrtResponse task, so after
        ''' awaiting it the caller must read .[return] to get the TAddressResult.
        ''' </summary>
        Public Function CheckPlzOrtAsync(ByVal UN As String, ByVal PW As String, ByVal Plz As String, ByVal Ort As String, ByVal Rewrite As Integer) As System.Threading.Tasks.Task(Of TestWebService.WebAddress2.CheckPlzOrtResponse)
            Dim inValue As TestWebService.WebAddress2.CheckPlzOrtRequest = New TestWebService.WebAddress2.CheckPlzOrtRequest()
            inValue.UN = UN
            inValue.PW = PW
            inValue.Plz = Plz
            inValue.Ort = Ort
            inValue.Rewrite = Rewrite
            Return CType(Me,TestWebService.WebAddress2.IAddress2).CheckPlzOrtAsync(inValue)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CheckPlzOrtStr(ByVal request As TestWebService.WebAddress2.CheckPlzOrtStrRequest) As TestWebService.WebAddress2.CheckPlzOrtStrResponse Implements TestWebService.WebAddress2.IAddress2.CheckPlzOrtStr
            ' Synchronous send of a CheckPlzOrtStr request on the shared channel; exceptions pass
            ' straight through to the caller.
            Return MyBase.Channel.CheckPlzOrtStr(request)
        End Function
        
        ''' <summary>
        ''' Fills all seven members, including Str and Hnr, then unwraps the TAddressResult from the
        ''' reply.
        ''' </summary>
        Public Function CheckPlzOrtStr(ByVal UN As String, ByVal PW As String, ByVal Plz As String, ByVal Ort As String, ByVal Str As String, ByVal Hnr As String, ByVal Rewrite As Integer) As TestWebService.WebAddress2.TAddressResult
            Dim inValue As TestWebService.WebAddress2.CheckPlzOrtStrRequest = New TestWebService.WebAddress2.CheckPlzOrtStrRequest()
            inValue.UN = UN
            inValue.PW = PW
            inValue.Plz = Plz
            inValue.Ort = Ort
            inValue.Str = Str
            inValue.Hnr = Hnr
            inValue.Rewrite = Rewrite
            Dim retVal As TestWebService.WebAddress2.CheckPlzOrtStrResponse = CType(Me,TestWebService.WebAddress2.IAddress2).CheckPlzOrtStr(inValue)
            ' As with CheckPlzOrt, this is Nothing if the reply lacks a return element.
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CheckPlzOrtStrAsync(ByVal request As TestWebService.WebAddress2.CheckPlzOrtStrRequest) As System.Threading.Tasks.Task(Of TestWebService.WebAddress2.CheckPlzOrtStrResponse) Implements TestWebService.WebAddress2.IAddress2.CheckPlzOrtStrAsync
            ' Returns the channel task unawaited; the caller awaits it to get the response.
            Return MyBase.Channel.CheckPlzOrtStrAsync(request)
        End Function
        
        ''' <summary>
        ''' Yields the full CheckPlzOrtStrResponse rather than the TAddressResult, matching the
        ''' other async convenience forms.
        ''' </summary>
        Public Function CheckPlzOrtStrAsync(ByVal UN As String, ByVal PW As String, ByVal Plz As String, ByVal Ort As String, ByVal Str As String, ByVal Hnr As String, ByVal Rewrite As Integer) As System.Threading.Tasks.Task(Of TestWebService.WebAddress2.CheckPlzOrtStrResponse)
            Dim inValue As TestWebService.WebAddress2.CheckPlzOrtStrRequest = New TestWebService.WebAddress2.CheckPlzOrtStrRequest()
            inValue.UN = UN
            inValue.PW = PW
            inValue.Plz = Plz
            inValue.Ort = Ort
            inValue.Str = Str
            inValue.Hnr = Hnr
            inValue.Rewrite = Rewrite
            Return CType(Me,TestWebService.WebAddress2.IAddress2).CheckPlzOrtStrAsync(inValue)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CheckPlzOrtPof(ByVal request As TestWebService.WebAddress2.CheckPlzOrtPofRequest) As TestWebService.WebAddress2.CheckPlzOrtPofResponse Implements TestWebService.WebAddress2.IAddress2.CheckPlzOrtPof
            ' Synchronous send of a CheckPlzOrtPof request; no exception handling is done here.
            Return MyBase.Channel.CheckPlzOrtPof(request)
        End Function
        
        ''' <summary>
        ''' Copies the six arguments, including Pof, into a request, then returns the unwrapped
        ''' TAddressResult.
        ''' </summary>
        Public Function CheckPlzOrtPof(ByVal UN As String, ByVal PW As String, ByVal Plz As String, ByVal Ort As String, ByVal Pof As String, ByVal Rewrite As Integer) As TestWebService.WebAddress2.TAddressResult
            Dim inValue As TestWebService.WebAddress2.CheckPlzOrtPofRequest = New TestWebService.WebAddress2.CheckPlzOrtPofRequest()
            inValue.UN = UN
            inValue.PW = PW
            inValue.Plz = Plz
            inValue.Ort = Ort
            inValue.Pof = Pof
            inValue.Rewrite = Rewrite
            Dim retVal As TestWebService.WebAddress2.CheckPlzOrtPofResponse = CType(Me,TestWebService.WebAddress2.IAddress2).CheckPlzOrtPof(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CheckPlzOrtPofAsync(ByVal request As TestWebService.WebAddress2.CheckPlzOrtPofRequest) As System.Threading.Tasks.Task(Of TestWebService.WebAddress2.CheckPlzOrtPofResponse) Implements TestWebService.WebAddress2.IAddress2.CheckPlzOrtPofAsync
            ' Returns the channel task unawaited.
            Return MyBase.Channel.CheckPlzOrtPofAsync(request)
        End Function
        
        ''' <summary>
        ''' The task result is the response wrapper, so the caller reads [return] after awaiting it.
        ''' </summary>
        Public Function CheckPlzOrtPofAsync(ByVal UN As String, ByVal PW As String, ByVal Plz As String, ByVal Ort As String, ByVal Pof As String, ByVal Rewrite As Integer) As System.Threading.Tasks.Task(Of TestWebService.WebAddress2.CheckPlzOrtPofResponse)
            Dim inValue As TestWebService.WebAddress2.CheckPlzOrtPofRequest = New TestWebService.WebAddress2.CheckPlzOrtPofRequest()
            inValue.UN = UN
            inValue.PW = PW
            inValue.Plz = Plz
            inValue.Ort = Ort
            inValue.Pof = Pof
            inValue.Rewrite = Rewrite
            Return CType(Me,TestWebService.WebAddress2.IAddress2).CheckPlzOrtPofAsync(inValue)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetPlzType(ByVal request As TestWebService.WebAddress2.GetPlzTypeRequest) As TestWebService.WebAddress2.GetPlzTypeResponse Implements TestWebService.WebAddress2.IAddress2.GetPlzType
            ' Synchronous GetPlzType call through the channel.
            Return MyBase.Channel.GetPlzType(request)
        End Function
        
        ''' <summary>
        ''' Only three inputs are taken, because GetPlzTypeRequest has no Ort or Rewrite; the
        ''' unwrapped TAddressResult is returned.
        ''' </summary>
        Public Function GetPlzType(ByVal UN As String, ByVal PW As String, ByVal Plz As String) As TestWebService.WebAddress2.TAddressResult
            Dim inValue As TestWebService.WebAddress2.GetPlzTypeRequest = New TestWebService.WebAddress2.GetPlzTypeRequest()
            inValue.UN = UN
            inValue.PW = PW
            inValue.Plz = Plz
            Dim retVal As TestWebService.WebAddress2.GetPlzTypeResponse = CType(Me,TestWebService.WebAddress2.IAddress2).GetPlzType(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetPlzTypeAsync(ByVal request As TestWebService.WebAddress2.GetPlzTypeRequest) As System.Threading.Tasks.Task(Of TestWebService.WebAddress2.GetPlzTypeResponse) Implements TestWebService.WebAddress2.IAddress2.GetPlzTypeAsync
            ' Returns the channel task unawaited.
            Return MyBase.Channel.GetPlzTypeAsync(request)
        End Function
        
        ''' <summary>
        ''' Builds the three-member request; the awaited value is a GetPlzTypeResponse, not the
        ''' TAddressResult.
        ''' </summary>
        Public Function GetPlzTypeAsync(ByVal UN As String, ByVal PW As String, ByVal Plz As String) As System.Threading.Tasks.Task(Of TestWebService.WebAddress2.GetPlzTypeResponse)
            Dim inValue As TestWebService.WebAddress2.GetPlzTypeRequest = New TestWebService.WebAddress2.GetPlzTypeRequest()
            inValue.UN = UN
            inValue.PW = PW
            inValue.Plz = Plz
            Return CType(Me,TestWebService.WebAddress2.IAddress2).GetPlzTypeAsync(inValue)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetOrteOrtsteile(ByVal request As TestWebService.WebAddress2.GetOrteOrtsteileRequest) As TestWebService.WebAddress2.GetOrteOrtsteileResponse Implements TestWebService.WebAddress2.IAddress2.GetOrteOrtsteile
            ' Synchronous GetOrteOrtsteile call that returns the three-member reply as one object.
            Return MyBase.Channel.GetOrteOrtsteile(request)
        End Function
        
        ''' <summary>
        ''' Splits the three-member reply: Result becomes the function's return value, and
        ''' ResultText and OrteOrtsteile are written to the ByRef arguments. The Out attribute only
        ''' marks them as outputs; VB still passes them by reference.
        ''' </summary>
        Public Function GetOrteOrtsteile(ByVal UN As String, ByVal PW As String, ByVal Plz As String, ByVal Rewrite As Integer, <System.Runtime.InteropServices.OutAttribute()> ByRef ResultText As String, <System.Runtime.InteropServices.OutAttribute()> ByRef OrteOrtsteile() As String) As Integer
            Dim inValue As TestWebService.WebAddress2.GetOrteOrtsteileRequest = New TestWebService.WebAddress2.GetOrteOrtsteileRequest()
            inValue.UN = UN
            inValue.PW = PW
            inValue.Plz = Plz
            inValue.Rewrite = Rewrite
            ' If this call throws, the two assignments below never run, so the caller's ResultText
            ' and OrteOrtsteile variables keep the values they had before the call.
            Dim retVal As TestWebService.WebAddress2.GetOrteOrtsteileResponse = CType(Me,TestWebService.WebAddress2.IAddress2).GetOrteOrtsteile(inValue)
            ResultText = retVal.ResultText
            ' Hands back the reply's array reference as received; it may be Nothing.
            OrteOrtsteile = retVal.OrteOrtsteile
            Return retVal.Result
        End Function
        
        ''' <summary>
        ''' The async variant exists only in request form: callers build a GetOrteOrtsteileRequest
        ''' themselves and, after awaiting, read Result, ResultText and OrteOrtsteile from the
        ''' response object.
        ''' </summary>
        Public Function GetOrteOrtsteileAsync(ByVal request As TestWebService.WebAddress2.GetOrteOrtsteileRequest) As System.Threading.Tasks.Task(Of TestWebService.WebAddress2.GetOrteOrtsteileResponse) Implements TestWebService.WebAddress2.IAddress2.GetOrteOrtsteileAsync
            Return MyBase.Channel.GetOrteOrtsteileAsync(request)
        End Function
    End Class
End Namespace
