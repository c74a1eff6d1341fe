' Defines the client side of the IAddress2 SOAP service: request and response message contracts
' for CheckPlzOrt, CheckPlzOrtStr, CheckPlzOrtPof, GetPlzType and GetOrteOrtsteile, the
' TAddressResult and TAlterOrt data types carried in the first four responses, and Address2Client.
' A caller invokes a flattened client method. That method fills a request wrapper, sends it
' through the ClientBase channel and unpacks the response wrapper. The two data types raise
' PropertyChanged from every setter, so results can be bound directly. The Order values and the
' urn:Address2Intf-IAddress2 wrapper namespace fix the XML layout on the wire and must stay in
' step with the service.
Option Strict On
Option Explicit On


Namespace WebAddress2S
    
    ''' <summary>
    ''' Result record shared by the CheckPlzOrt, CheckPlzOrtStr, CheckPlzOrtPof and GetPlzType
    ''' responses, each of which wraps one instance in its return member. It is SOAP-encoded under
    ''' urn:DefAddressResult, and its element names follow the property names. Every field starts at
    ''' its default of 0 or Nothing and keeps that value when the reply omits the element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:DefAddressResult"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class TAddressResult
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing store for Result. Because it is an Integer, it reads 0 until a value is assigned
        ''' or deserialized, and callers cannot tell that apart from an explicit 0 sent by the
        ''' service.
        ''' </summary>
        Private resultField As Integer
        
        ''' <summary>
        ''' String backing fields in this class start as Nothing, not as empty strings, so callers
        ''' must test for Nothing before using string members.
        ''' </summary>
        Private resultTextField As String
        
        Private rewrittenField As String
        
        Private str46Field As String
        
        Private str22Field As String
        
        Private ortsteilField As String
        
        Private plzOutField As String
        
        ''' <summary>
        ''' Holds the array reference exactly as given. Orte returns this same reference, so
        ''' changing an element through it alters the stored array without raising PropertyChanged.
        ''' </summary>
        Private orteField() As String
        
        ''' <summary>
        ''' Array of TAlterOrt records. Each element raises its own change events, but this field's
        ''' setter reports only the replacement of the whole array.
        ''' </summary>
        Private alteOrteField() As TAlterOrt
        
        '''<remarks/>
        Public Property Result() As Integer
            Get
                Return Me.resultField
            End Get
            Set
                ' The value is stored before the event is raised, so a handler that reads Result
                ' inside the event already sees the new value. There is no equality check, so
                ' assigning the value already held still raises the event.
                Me.resultField = value
                Me.RaisePropertyChanged("Result")
            End Set
        End Property
        
        '''<remarks/>
        Public Property ResultText() As String
            Get
                Return Me.resultTextField
            End Get
            Set
                Me.resultTextField = value
                ' The name passed to RaisePropertyChanged must match the property name exactly,
                ' because listeners look the property up by this string. Renaming ResultText
                ' without updating the string leaves bound views stale.
                Me.RaisePropertyChanged("ResultText")
            End Set
        End Property
        
        '''<remarks/>
        Public Property Rewritten() As String
            Get
                Return Me.rewrittenField
            End Get
            Set
                Me.rewrittenField = value
                Me.RaisePropertyChanged("Rewritten")
            End Set
        End Property
        
        '''<remarks/>
        Public Property Str46() As String
            Get
                Return Me.str46Field
            End Get
            Set
                Me.str46Field = value
                Me.RaisePropertyChanged("Str46")
            End Set
        End Property
        
        '''<remarks/>
        Public Property Str22() As String
            Get
                Return Me.str22Field
            End Get
            Set
                Me.str22Field = value
                ' Like every setter here, this accepts Nothing and stores it. No validation,
                ' trimming or length check is applied.
                Me.RaisePropertyChanged("Str22")
            End Set
        End Property
        
        '''<remarks/>
        Public Property Ortsteil() As String
            Get
                Return Me.ortsteilField
            End Get
            Set
                Me.ortsteilField = value
                Me.RaisePropertyChanged("Ortsteil")
            End Set
        End Property
        
        '''<remarks/>
        Public Property PlzOut() As String
            Get
                Return Me.plzOutField
            End Get
            Set
                Me.plzOutField = value
                ' PlzOut is stored independently of any request's Plz. Nothing in this class
                ' relates the two values.
                Me.RaisePropertyChanged("PlzOut")
            End Set
        End Property
        
        '''<remarks/>
        Public Property Orte() As String()
            Get
                Return Me.orteField
            End Get
            Set
                Me.orteField = value
                ' Raised only when a new array is assigned, for example when a two-element Orte is
                ' replaced by a three-element one. Edits to elements in place go unreported.
                Me.RaisePropertyChanged("Orte")
            End Set
        End Property
        
        '''<remarks/>
        Public Property AlteOrte() As TAlterOrt()
            Get
                Return Me.alteOrteField
            End Get
            Set
                Me.alteOrteField = value
                ' Replacing AlteOrte raises the event here. Setting Found on one of its elements
                ' raises the event on that TAlterOrt instead.
                Me.RaisePropertyChanged("AlteOrte")
            End Set
        End Property
        
        ''' <summary>
        ''' The INotifyPropertyChanged event. VB backs it with the hidden PropertyChangedEvent field
        ''' that RaisePropertyChanged reads.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Notification helper called by every setter of this class. It is Protected, so a derived
        ''' class can raise the event for its own properties.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The delegate is copied to a local first. A handler removed on another thread between
            ' the Nothing test and the call then cannot leave a null delegate to invoke.
            Dim changedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the event field is Nothing, and the setter simply stores the
            ' value.
            If (Not (changedHandler) Is Nothing) Then
                changedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:DefAlteOrte"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class TAlterOrt
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' TAlterOrt is carried in TAddressResult.AlteOrte and SOAP-encoded under urn:DefAlteOrte.
        ''' It pairs AlterName with NeuerName and adds a Found flag, which defaults to False, so a
        ''' record whose Found element is absent reads as False.
        ''' </summary>
        Private foundField As Boolean
        
        Private alterNameField As String
        
        ''' <summary>
        ''' AlterName and NeuerName are independent strings, and either may be Nothing. The class
        ''' does not require both to be present.
        ''' </summary>
        Private neuerNameField As String
        
        '''<remarks/>
        Public Property Found() As Boolean
            Get
                Return Me.foundField
            End Get
            Set
                ' Uses the same store-then-raise order as TAddressResult. Setting Found to its
                ' current value still notifies listeners.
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
                Me.RaisePropertyChanged("NeuerName")
            End Set
        End Property
        
        ''' <summary>
        ''' This event and its helper are separate from those of TAddressResult. The two classes
        ''' share no base type, so a change to the notification logic has to be made in both.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim changedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' When no handler is attached, the raise is skipped and the assignment still succeeds.
            If (Not (changedHandler) Is Nothing) Then
                changedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<summary>
    '''Request-Wrapper
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CheckPlzOrt", WrapperNamespace:="urn:Address2Intf-IAddress2", IsWrapped:=true)>  _
    Public Class CheckPlzOrtRequest
        
        ''' <summary>
        ''' Wrapped request for CheckPlzOrt. The body becomes one CheckPlzOrt element in
        ''' urn:Address2Intf-IAddress2, holding UN, PW, Plz, Ort and Rewrite as unqualified children
        ''' in Order 0 to 4. Changing any Order value reorders the XML the service receives.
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
        ''' Integer passed through unchanged. If left unset it goes out as 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=4)>  _
        Public Rewrite As Integer
        
        ''' <summary>
        ''' Leaves every member at Nothing or 0. The flattened client methods use this constructor
        ''' and then assign the members one by one.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Fills all five members at once, equivalent to the field-by-field assignments in
        ''' Address2Client.CheckPlzOrt.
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
    
    '''<summary>
    '''Response-Wrapper
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CheckPlzOrtResponse", WrapperNamespace:="urn:Address2Intf-IAddress2", IsWrapped:=true)>  _
    Public Class CheckPlzOrtResponse
        
        ''' <summary>
        ''' Brackets escape the Return keyword so the member can carry the element name return. It
        ''' holds the TAddressResult that the flattened client method hands back, or Nothing if the
        ''' reply lacks that element.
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
    
    '''<summary>
    '''Request-Wrapper
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CheckPlzOrtStr", WrapperNamespace:="urn:Address2Intf-IAddress2", IsWrapped:=true)>  _
    Public Class CheckPlzOrtStrRequest
        
        ''' <summary>
        ''' Same leading members as CheckPlzOrtRequest, but Str and Hnr take Order 4 and 5, which
        ''' moves Rewrite to Order 6. The wrapper element is CheckPlzOrtStr.
        ''' </summary>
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
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=6)>  _
        Public Rewrite As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The parameter order mirrors the Order attributes, so positional calls line up with the
        ''' wire layout.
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
    
    '''<summary>
    '''Response-Wrapper
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CheckPlzOrtStrResponse", WrapperNamespace:="urn:Address2Intf-IAddress2", IsWrapped:=true)>  _
    Public Class CheckPlzOrtStrResponse
        
        ''' <summary>
        ''' Same TAddressResult shape as the other check responses. Only the wrapper element name,
        ''' CheckPlzOrtStrResponse, differs.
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
    
    '''<summary>
    '''Request-Wrapper
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CheckPlzOrtPof", WrapperNamespace:="urn:Address2Intf-IAddress2", IsWrapped:=true)>  _
    Public Class CheckPlzOrtPofRequest
        
        ''' <summary>
        ''' Variant with Pof at Order 4 in place of Str and Hnr, followed by Rewrite at Order 5.
        ''' </summary>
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
    
    '''<summary>
    '''Response-Wrapper
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CheckPlzOrtPofResponse", WrapperNamespace:="urn:Address2Intf-IAddress2", IsWrapped:=true)>  _
    Public Class CheckPlzOrtPofResponse
        
        ''' <summary>
        ''' The reply is read through return just like the other check responses.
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
    
    '''<summary>
    '''Request-Wrapper
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetPlzType", WrapperNamespace:="urn:Address2Intf-IAddress2", IsWrapped:=true)>  _
    Public Class GetPlzTypeRequest
        
        ''' <summary>
        ''' The smallest request, holding only UN, PW and Plz. It has no Rewrite member, so nothing
        ''' else reaches the service for GetPlzType.
        ''' </summary>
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
    
    '''<summary>
    '''Response-Wrapper
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetPlzTypeResponse", WrapperNamespace:="urn:Address2Intf-IAddress2", IsWrapped:=true)>  _
    Public Class GetPlzTypeResponse
        
        ''' <summary>
        ''' Returns a full TAddressResult even though the request carries only Plz. Fields the
        ''' service leaves out keep their defaults.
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
    
    '''<summary>
    '''Request-Wrapper
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetOrteOrtsteile", WrapperNamespace:="urn:Address2Intf-IAddress2", IsWrapped:=true)>  _
    Public Class GetOrteOrtsteileRequest
        
        ''' <summary>
        ''' Unlike the other wrappers, this pair has no EditorBrowsable Advanced attribute, so it
        ''' stays visible in editor member lists. The body holds UN, PW, Plz and Rewrite at Order 0
        ''' to 3.
        ''' </summary>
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
    
    '''<summary>
    '''Response-Wrapper
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetOrteOrtsteileResponse", WrapperNamespace:="urn:Address2Intf-IAddress2", IsWrapped:=true)>  _
    Public Class GetOrteOrtsteileResponse
        
        ''' <summary>
        ''' This response spreads its data over three top-level members instead of a TAddressResult.
        ''' That is why the flattened GetOrteOrtsteile returns Result and passes the other two back
        ''' through ByRef parameters.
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
        
        ''' <summary>
        ''' Assigns the array reference as given, without copying it.
        ''' </summary>
        Public Sub New(ByVal Result As Integer, ByVal ResultText As String, ByVal OrteOrtsteile() As String)
            MyBase.New
            Me.Result = Result
            Me.ResultText = ResultText
            Me.OrteOrtsteile = OrteOrtsteile
        End Sub
    End Class
    
    ''' <summary>
    ''' Client proxy for IAddress2. The request-object methods forward straight to
    ''' ClientBase.Channel. The public flattened overloads build a request, call through the
    ''' IAddress2 implementation and unwrap the response. Nothing is caught here, so communication
    ''' errors and SOAP faults reach the caller as thrown exceptions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class Address2Client
        Inherits System.ServiceModel.ClientBase(Of TestWebService.WebAddress2S.IAddress2)
        Implements TestWebService.WebAddress2S.IAddress2
        
        ''' <summary>
        ''' Reads the binding and address from the application's configuration. This form expects
        ''' exactly one endpoint to be configured for IAddress2.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Picks a named endpoint element from configuration when several are present.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Takes the binding settings from the named configuration but replaces the address with
        ''' the given string.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the client entirely in code, with no configuration lookup.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Request-object form, hidden from editor member lists. It sends the wrapper exactly as
        ''' given, so every member, including UN and PW, must already be set.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function CheckPlzOrt(ByVal request As TestWebService.WebAddress2S.CheckPlzOrtRequest) As TestWebService.WebAddress2S.CheckPlzOrtResponse Implements TestWebService.WebAddress2S.IAddress2.CheckPlzOrt
            Return MyBase.Channel.CheckPlzOrt(request)
        End Function
        
        ''' <summary>
        ''' Flattened form. It copies the five arguments into a new request, dispatches through the
        ''' IAddress2 implementation above, and returns only the unwrapped TAddressResult. No
        ''' argument is checked or given a default before sending.
        ''' </summary>
        Public Function CheckPlzOrt(ByVal UN As String, ByVal PW As String, ByVal Plz As String, ByVal Ort As String, ByVal Rewrite As Integer) As TestWebService.WebAddress2S.TAddressResult
            Dim inValue As TestWebService.WebAddress2S.CheckPlzOrtRequest = New TestWebService.WebAddress2S.CheckPlzOrtRequest()
            inValue.UN = UN
            inValue.PW = PW
            inValue.Plz = Plz
            inValue.Ort = Ort
            inValue.Rewrite = Rewrite
            ' Blocks until the reply arrives or the channel throws.
            Dim retVal As TestWebService.WebAddress2S.CheckPlzOrtResponse = CType(Me,TestWebService.WebAddress2S.IAddress2).CheckPlzOrt(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Returns the channel's Task directly without awaiting it, so faults surface when the
        ''' caller awaits the task.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function CheckPlzOrtAsync(ByVal request As TestWebService.WebAddress2S.CheckPlzOrtRequest) As System.Threading.Tasks.Task(Of TestWebService.WebAddress2S.CheckPlzOrtResponse) Implements TestWebService.WebAddress2S.IAddress2.CheckPlzOrtAsync
            Return MyBase.Channel.CheckPlzOrtAsync(request)
        End Function
        
        ''' <summary>
        ''' Unlike the synchronous overload, this returns a Task of the whole CheckPlzOrtResponse.
        ''' After awaiting it, the caller must read its return member to reach the TAddressResult.
        ''' </summary>
        Public Function CheckPlzOrtAsync(ByVal UN As String, ByVal PW As String, ByVal Plz As String, ByVal Ort As String, ByVal Rewrite As Integer) As System.Threading.Tasks.Task(Of TestWebService.WebAddress2S.CheckPlzOrtResponse)
            Dim inValue As TestWebService.WebAddress2S.CheckPlzOrtRequest = New TestWebService.WebAddress2S.CheckPlzOrtRequest()
            inValue.UN = UN
            inValue.PW = PW
            inValue.Plz = Plz
            inValue.Ort = Ort
            inValue.Rewrite = Rewrite
            Return CType(Me,TestWebService.WebAddress2S.IAddress2).CheckPlzOrtAsync(inValue)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function CheckPlzOrtStr(ByVal request As TestWebService.WebAddress2S.CheckPlzOrtStrRequest) As TestWebService.WebAddress2S.CheckPlzOrtStrResponse Implements TestWebService.WebAddress2S.IAddress2.CheckPlzOrtStr
            Return MyBase.Channel.CheckPlzOrtStr(request)
        End Function
        
        ''' <summary>
        ''' Same flow as CheckPlzOrt with Str and Hnr added. The seven arguments map one-to-one onto
        ''' the request members.
        ''' </summary>
        Public Function CheckPlzOrtStr(ByVal UN As String, ByVal PW As String, ByVal Plz As String, ByVal Ort As String, ByVal Str As String, ByVal Hnr As String, ByVal Rewrite As Integer) As TestWebService.WebAddress2S.TAddressResult
            Dim inValue As TestWebService.WebAddress2S.CheckPlzOrtStrRequest = New TestWebService.WebAddress2S.CheckPlzOrtStrRequest()
            inValue.UN = UN
            inValue.PW = PW
            inValue.Plz = Plz
            inValue.Ort = Ort
            inValue.Str = Str
            inValue.Hnr = Hnr
            inValue.Rewrite = Rewrite
            Dim retVal As TestWebService.WebAddress2S.CheckPlzOrtStrResponse = CType(Me,TestWebService.WebAddress2S.IAddress2).CheckPlzOrtStr(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function CheckPlzOrtStrAsync(ByVal request As TestWebService.WebAddress2S.CheckPlzOrtStrRequest) As System.Threading.Tasks.Task(Of TestWebService.WebAddress2S.CheckPlzOrtStrResponse) Implements TestWebService.WebAddress2S.IAddress2.CheckPlzOrtStrAsync
            Return MyBase.Channel.CheckPlzOrtStrAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns Task(Of CheckPlzOrtStrResponse), not TAddressResult, so the caller unwraps
        ''' return after awaiting.
        ''' </summary>
        Public Function CheckPlzOrtStrAsync(ByVal UN As String, ByVal PW As String, ByVal Plz As String, ByVal Ort As String, ByVal Str As String, ByVal Hnr As String, ByVal Rewrite As Integer) As System.Threading.Tasks.Task(Of TestWebService.WebAddress2S.CheckPlzOrtStrResponse)
            Dim inValue As TestWebService.WebAddress2S.CheckPlzOrtStrRequest = New TestWebService.WebAddress2S.CheckPlzOrtStrRequest()
            inValue.UN = UN
            inValue.PW = PW
            inValue.Plz = Plz
            inValue.Ort = Ort
            inValue.Str = Str
            inValue.Hnr = Hnr
            inValue.Rewrite = Rewrite
            Return CType(Me,TestWebService.WebAddress2S.IAddress2).CheckPlzOrtStrAsync(inValue)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function CheckPlzOrtPof(ByVal request As TestWebService.WebAddress2S.CheckPlzOrtPofRequest) As TestWebService.WebAddress2S.CheckPlzOrtPofResponse Implements TestWebService.WebAddress2S.IAddress2.CheckPlzOrtPof
            Return MyBase.Channel.CheckPlzOrtPof(request)
        End Function
        
        ''' <summary>
        ''' Pof replaces Str and Hnr. The reply is unpacked in the same way, through its return
        ''' member.
        ''' </summary>
        Public Function CheckPlzOrtPof(ByVal UN As String, ByVal PW As String, ByVal Plz As String, ByVal Ort As String, ByVal Pof As String, ByVal Rewrite As Integer) As TestWebService.WebAddress2S.TAddressResult
            Dim inValue As TestWebService.WebAddress2S.CheckPlzOrtPofRequest = New TestWebService.WebAddress2S.CheckPlzOrtPofRequest()
            inValue.UN = UN
            inValue.PW = PW
            inValue.Plz = Plz
            inValue.Ort = Ort
            inValue.Pof = Pof
            inValue.Rewrite = Rewrite
            Dim retVal As TestWebService.WebAddress2S.CheckPlzOrtPofResponse = CType(Me,TestWebService.WebAddress2S.IAddress2).CheckPlzOrtPof(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function CheckPlzOrtPofAsync(ByVal request As TestWebService.WebAddress2S.CheckPlzOrtPofRequest) As System.Threading.Tasks.Task(Of TestWebService.WebAddress2S.CheckPlzOrtPofResponse) Implements TestWebService.WebAddress2S.IAddress2.CheckPlzOrtPofAsync
            Return MyBase.Channel.CheckPlzOrtPofAsync(request)
        End Function
        
        ''' <summary>
        ''' Async variant. As with the others, the awaited result is the wrapper, not the
        ''' TAddressResult.
        ''' </summary>
        Public Function CheckPlzOrtPofAsync(ByVal UN As String, ByVal PW As String, ByVal Plz As String, ByVal Ort As String, ByVal Pof As String, ByVal Rewrite As Integer) As System.Threading.Tasks.Task(Of TestWebService.WebAddress2S.CheckPlzOrtPofResponse)
            Dim inValue As TestWebService.WebAddress2S.CheckPlzOrtPofRequest = New TestWebService.WebAddress2S.CheckPlzOrtPofRequest()
            inValue.UN = UN
            inValue.PW = PW
            inValue.Plz = Plz
            inValue.Ort = Ort
            inValue.Pof = Pof
            inValue.Rewrite = Rewrite
            Return CType(Me,TestWebService.WebAddress2S.IAddress2).CheckPlzOrtPofAsync(inValue)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetPlzType(ByVal request As TestWebService.WebAddress2S.GetPlzTypeRequest) As TestWebService.WebAddress2S.GetPlzTypeResponse Implements TestWebService.WebAddress2S.IAddress2.GetPlzType
            Return MyBase.Channel.GetPlzType(request)
        End Function
        
        ''' <summary>
        ''' Takes no Rewrite argument, matching GetPlzTypeRequest.
        ''' </summary>
        Public Function GetPlzType(ByVal UN As String, ByVal PW As String, ByVal Plz As String) As TestWebService.WebAddress2S.TAddressResult
            Dim inValue As TestWebService.WebAddress2S.GetPlzTypeRequest = New TestWebService.WebAddress2S.GetPlzTypeRequest()
            inValue.UN = UN
            inValue.PW = PW
            inValue.Plz = Plz
            Dim retVal As TestWebService.WebAddress2S.GetPlzTypeResponse = CType(Me,TestWebService.WebAddress2S.IAddress2).GetPlzType(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetPlzTypeAsync(ByVal request As TestWebService.WebAddress2S.GetPlzTypeRequest) As System.Threading.Tasks.Task(Of TestWebService.WebAddress2S.GetPlzTypeResponse) Implements TestWebService.WebAddress2S.IAddress2.GetPlzTypeAsync
            Return MyBase.Channel.GetPlzTypeAsync(request)
        End Function
        
        ''' <summary>
        ''' Builds the same three-member request and returns the channel's task of
        ''' GetPlzTypeResponse.
        ''' </summary>
        Public Function GetPlzTypeAsync(ByVal UN As String, ByVal PW As String, ByVal Plz As String) As System.Threading.Tasks.Task(Of TestWebService.WebAddress2S.GetPlzTypeResponse)
            Dim inValue As TestWebService.WebAddress2S.GetPlzTypeRequest = New TestWebService.WebAddress2S.GetPlzTypeRequest()
            inValue.UN = UN
            inValue.PW = PW
            inValue.Plz = Plz
            Return CType(Me,TestWebService.WebAddress2S.IAddress2).GetPlzTypeAsync(inValue)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function GetOrteOrtsteile(ByVal request As TestWebService.WebAddress2S.GetOrteOrtsteileRequest) As TestWebService.WebAddress2S.GetOrteOrtsteileResponse Implements TestWebService.WebAddress2S.IAddress2.GetOrteOrtsteile
            Return MyBase.Channel.GetOrteOrtsteile(request)
        End Function
        
        ''' <summary>
        ''' The only flattened method with output parameters. The three response members come back
        ''' as the Integer return value plus ResultText and OrteOrtsteile. For example, a reply with
        ''' Result 0 and two list entries yields 0 here and a two-element array in OrteOrtsteile.
        ''' </summary>
        Public Function GetOrteOrtsteile(ByVal UN As String, ByVal PW As String, ByVal Plz As String, ByVal Rewrite As Integer, <System.Runtime.InteropServices.OutAttribute()> ByRef ResultText As String, <System.Runtime.InteropServices.OutAttribute()> ByRef OrteOrtsteile() As String) As Integer
            Dim inValue As TestWebService.WebAddress2S.GetOrteOrtsteileRequest = New TestWebService.WebAddress2S.GetOrteOrtsteileRequest()
            inValue.UN = UN
            inValue.PW = PW
            inValue.Plz = Plz
            inValue.Rewrite = Rewrite
            ' The ByRef outputs are assigned only after this call returns. If it throws,
            ' ResultText and OrteOrtsteile keep whatever values the caller passed in.
            Dim retVal As TestWebService.WebAddress2S.GetOrteOrtsteileResponse = CType(Me,TestWebService.WebAddress2S.IAddress2).GetOrteOrtsteile(inValue)
            ResultText = retVal.ResultText
            ' Hands over the response's own array reference, not a copy.
            OrteOrtsteile = retVal.OrteOrtsteile
            Return retVal.Result
        End Function
        
        ''' <summary>
        ''' The only asynchronous form for this operation takes the request object, and there is no
        ''' flattened async overload. Callers build a GetOrteOrtsteileRequest themselves and read
        ''' Result, ResultText and OrteOrtsteile from the awaited response.
        ''' </summary>
        Public Function GetOrteOrtsteileAsync(ByVal request As TestWebService.WebAddress2S.GetOrteOrtsteileRequest) As System.Threading.Tasks.Task(Of TestWebService.WebAddress2S.GetOrteOrtsteileResponse) Implements TestWebService.WebAddress2S.IAddress2.GetOrteOrtsteileAsync
            Return MyBase.Channel.GetOrteOrtsteileAsync(request)
        End Function
    End Class
End Namespace
