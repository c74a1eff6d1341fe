' Declares the request and response message contracts for six operations, TestBlzKto, TestIban,
' TestIbanBic, TestBic, TestCc and Search, each wrapped in an element of namespace
' urn:KtoPruefIntf-IKtoPruef. A caller builds a request either empty, then filled field by field,
' or through its all-fields constructor. Its public fields become unqualified child elements in
' the sequence given by each Order value. Responses are read back the same way. Every request
' starts with UN and PW at Order 0 and 1, and most responses start with an Integer Result and a
' ResultText.
Namespace WebKtoPruef
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="TestBlzKto", WrapperNamespace:="urn:KtoPruefIntf-IKtoPruef", IsWrapped:=true)>  _
    Partial Public Class TestBlzKtoRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=0)>  _
        Public UN As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=1)>  _
        Public PW As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=2)>  _
        Public Blz As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=3)>  _
        Public Kto As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=4)>  _
        Public C As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=5)>  _
        Public Id As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=6)>  _
        Public Name As String
        
        ''' <summary>
        ''' Written as a TestBlzKto element with UN, PW, Blz, Kto, C, Id and Name at Order 0 to 6. A
        ''' freshly constructed instance holds Nothing in each string and 0 in Id, and those
        ''' defaults are what gets sent if a field is never set.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Me. is required because the parameters shadow the fields. Six of the seven arguments are
        ''' String, so a swapped positional argument still compiles, and named arguments make the
        ''' mapping explicit.
        ''' </summary>
        Public Sub New(ByVal UN As String, ByVal PW As String, ByVal Blz As String, ByVal Kto As String, ByVal C As String, ByVal Id As Integer, ByVal Name As String)
            MyBase.New
            Me.UN = UN
            Me.PW = PW
            Me.Blz = Blz
            Me.Kto = Kto
            Me.C = C
            Me.Id = Id
            Me.Name = Name
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="TestBlzKtoResponse", WrapperNamespace:="urn:KtoPruefIntf-IKtoPruef", IsWrapped:=true)>  _
    Partial Public Class TestBlzKtoResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=0)>  _
        Public Result As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=1)>  _
        Public ResultText As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=2)>  _
        Public BankName As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=3)>  _
        Public NewBlz As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=4)>  _
        Public Iban As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=5)>  _
        Public Bic As String
        
        ''' <summary>
        ''' The reply carries Result and ResultText, then four strings, BankName, NewBlz, Iban and
        ''' Bic, at Order 2 to 5.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets all six members. A fresh instance from the parameterless constructor holds 0 and
        ''' Nothing instead.
        ''' </summary>
        Public Sub New(ByVal Result As Integer, ByVal ResultText As String, ByVal BankName As String, ByVal NewBlz As String, ByVal Iban As String, ByVal Bic As String)
            MyBase.New
            Me.Result = Result
            Me.ResultText = ResultText
            Me.BankName = BankName
            Me.NewBlz = NewBlz
            Me.Iban = Iban
            Me.Bic = Bic
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="TestIban", WrapperNamespace:="urn:KtoPruefIntf-IKtoPruef", IsWrapped:=true)>  _
    Partial Public Class TestIbanRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=0)>  _
        Public UN As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=1)>  _
        Public PW As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=2)>  _
        Public IbanIn As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=3)>  _
        Public Id As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=4)>  _
        Public Name As String
        
        ''' <summary>
        ''' Sends IbanIn in place of the Blz and Kto pair and has no C field. Id and Name follow at
        ''' Order 3 and 4.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns the five fields. Id is the only non-String argument, so a misplaced Integer is
        ''' caught at compile time but swapped strings are not.
        ''' </summary>
        Public Sub New(ByVal UN As String, ByVal PW As String, ByVal IbanIn As String, ByVal Id As Integer, ByVal Name As String)
            MyBase.New
            Me.UN = UN
            Me.PW = PW
            Me.IbanIn = IbanIn
            Me.Id = Id
            Me.Name = Name
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="TestIbanResponse", WrapperNamespace:="urn:KtoPruefIntf-IKtoPruef", IsWrapped:=true)>  _
    Partial Public Class TestIbanResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=0)>  _
        Public Result As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=1)>  _
        Public ResultText As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=2)>  _
        Public BankName As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=3)>  _
        Public NewBlz As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=4)>  _
        Public IbanOut As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=5)>  _
        Public Bic As String
        
        ''' <summary>
        ''' The layout matches TestBlzKtoResponse except that the Order 4 element is named IbanOut
        ''' rather than Iban, so each type reads a differently named child.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the six values in Order sequence.
        ''' </summary>
        Public Sub New(ByVal Result As Integer, ByVal ResultText As String, ByVal BankName As String, ByVal NewBlz As String, ByVal IbanOut As String, ByVal Bic As String)
            MyBase.New
            Me.Result = Result
            Me.ResultText = ResultText
            Me.BankName = BankName
            Me.NewBlz = NewBlz
            Me.IbanOut = IbanOut
            Me.Bic = Bic
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="TestIbanBic", WrapperNamespace:="urn:KtoPruefIntf-IKtoPruef", IsWrapped:=true)>  _
    Partial Public Class TestIbanBicRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=0)>  _
        Public UN As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=1)>  _
        Public PW As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=2)>  _
        Public IbanIn As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=3)>  _
        Public BicIn As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=4)>  _
        Public Id As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=5)>  _
        Public Name As String
        
        ''' <summary>
        ''' Adds BicIn at Order 3, right after IbanIn, which moves Id and Name to Order 4 and 5.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' IbanIn and BicIn are adjacent String parameters, so passing them in the wrong order
        ''' compiles and sends swapped values.
        ''' </summary>
        Public Sub New(ByVal UN As String, ByVal PW As String, ByVal IbanIn As String, ByVal BicIn As String, ByVal Id As Integer, ByVal Name As String)
            MyBase.New
            Me.UN = UN
            Me.PW = PW
            Me.IbanIn = IbanIn
            Me.BicIn = BicIn
            Me.Id = Id
            Me.Name = Name
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="TestIbanBicResponse", WrapperNamespace:="urn:KtoPruefIntf-IKtoPruef", IsWrapped:=true)>  _
    Partial Public Class TestIbanBicResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=0)>  _
        Public Result As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=1)>  _
        Public ResultText As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=2)>  _
        Public BankNameIban As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=3)>  _
        Public BankNameBic As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=4)>  _
        Public NewBlz As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=5)>  _
        Public IbanOut As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=6)>  _
        Public BicOut As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=7)>  _
        Public ServiceSCT As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=8)>  _
        Public ServiceSDD As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=9)>  _
        Public ServiceB2B As Integer
        
        ''' <summary>
        ''' This is the widest reply here. It carries two bank-name strings, BankNameIban and
        ''' BankNameBic, then NewBlz, IbanOut and BicOut, and three Integer fields, ServiceSCT,
        ''' ServiceSDD and ServiceB2B, at Order 7 to 9. A fresh instance holds 0 in each of those
        ''' integers.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The ten arguments follow Order 0 to 9. ServiceSCT, ServiceSDD and ServiceB2B are
        ''' adjacent Integer parameters, so swapping them compiles without warning.
        ''' </summary>
        Public Sub New(ByVal Result As Integer, ByVal ResultText As String, ByVal BankNameIban As String, ByVal BankNameBic As String, ByVal NewBlz As String, ByVal IbanOut As String, ByVal BicOut As String, ByVal ServiceSCT As Integer, ByVal ServiceSDD As Integer, ByVal ServiceB2B As Integer)
            MyBase.New
            Me.Result = Result
            Me.ResultText = ResultText
            Me.BankNameIban = BankNameIban
            Me.BankNameBic = BankNameBic
            Me.NewBlz = NewBlz
            Me.IbanOut = IbanOut
            Me.BicOut = BicOut
            Me.ServiceSCT = ServiceSCT
            Me.ServiceSDD = ServiceSDD
            Me.ServiceB2B = ServiceB2B
        End Sub
    End Class
    
    ''' <summary>
    ''' Wrapped as TestBic. It carries only UN, PW and Bic, at Order 0 to 2.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="TestBic", WrapperNamespace:="urn:KtoPruefIntf-IKtoPruef", IsWrapped:=true),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class TestBicRequest
        
        ''' <summary>
        ''' The empty Namespace leaves this child element unqualified, even though its wrapper is in
        ''' urn:KtoPruefIntf-IKtoPruef.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=0)>  _
        Public UN As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=1)>  _
        Public PW As String
        
        ''' <summary>
        ''' Order 2 places Bic after UN and PW. The Order values, not the declaration order, decide
        ''' the element sequence.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=2)>  _
        Public Bic As String
        
        ''' <summary>
        ''' Leaves the three strings as Nothing for the caller to fill in.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Me. is needed because each parameter has the same name as its field.
        ''' </summary>
        Public Sub New(ByVal UN As String, ByVal PW As String, ByVal Bic As String)
            MyBase.New
            Me.UN = UN
            Me.PW = PW
            Me.Bic = Bic
        End Sub
    End Class
    
    ''' <summary>
    ''' Has no Result or ResultText members. The reply is BankName followed by three Integer service
    ''' fields, so code that reads Result from the other replies cannot be applied to this one
    ''' unchanged.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="TestBicResponse", WrapperNamespace:="urn:KtoPruefIntf-IKtoPruef", IsWrapped:=true),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class TestBicResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=0)>  _
        Public BankName As String
        
        ''' <summary>
        ''' ServiceSCT, ServiceSDD and ServiceB2B are Integer fields at Order 1 to 3, and a fresh
        ''' instance holds 0 in each.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=1)>  _
        Public ServiceSCT As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=2)>  _
        Public ServiceSDD As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=3)>  _
        Public ServiceB2B As Integer
        
        ''' <summary>
        ''' A fresh instance holds Nothing in BankName and 0 in each service field.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The three Integer parameters are adjacent, so their positional order must match Order 1
        ''' to 3.
        ''' </summary>
        Public Sub New(ByVal BankName As String, ByVal ServiceSCT As Integer, ByVal ServiceSDD As Integer, ByVal ServiceB2B As Integer)
            MyBase.New
            Me.BankName = BankName
            Me.ServiceSCT = ServiceSCT
            Me.ServiceSDD = ServiceSDD
            Me.ServiceB2B = ServiceB2B
        End Sub
    End Class
    
    ''' <summary>
    ''' Wrapped as TestCc, with UN, PW and Cc at Order 0 to 2.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="TestCc", WrapperNamespace:="urn:KtoPruefIntf-IKtoPruef", IsWrapped:=true),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class TestCcRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=0)>  _
        Public UN As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=1)>  _
        Public PW As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=2)>  _
        Public Cc As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns the three strings. Me. is needed because the parameters shadow the fields.
        ''' </summary>
        Public Sub New(ByVal UN As String, ByVal PW As String, ByVal Cc As String)
            MyBase.New
            Me.UN = UN
            Me.PW = PW
            Me.Cc = Cc
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds only Result and ResultText, the same shape as GetPlzTypeResponse in the address
    ''' contracts.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="TestCcResponse", WrapperNamespace:="urn:KtoPruefIntf-IKtoPruef", IsWrapped:=true),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class TestCcResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=0)>  _
        Public Result As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=1)>  _
        Public ResultText As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets both members. Without this constructor they default to 0 and Nothing.
        ''' </summary>
        Public Sub New(ByVal Result As Integer, ByVal ResultText As String)
            MyBase.New
            Me.Result = Result
            Me.ResultText = ResultText
        End Sub
    End Class
    
    ''' <summary>
    ''' EditorBrowsable Advanced hides the class from default IntelliSense listings. After UN and PW
    ''' it sends SearchString, C and an Integer Fragments at Order 2 to 4.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="Search", WrapperNamespace:="urn:KtoPruefIntf-IKtoPruef", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class SearchRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=0)>  _
        Public UN As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=1)>  _
        Public PW As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=2)>  _
        Public SearchString As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=3)>  _
        Public C As String
        
        ''' <summary>
        ''' An Integer, so it is always sent. It holds 0 when the parameterless constructor is used
        ''' and the field is never set.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=4)>  _
        Public Fragments As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' SearchString and C are adjacent String parameters, so their positional order is not
        ''' checked by the compiler.
        ''' </summary>
        Public Sub New(ByVal UN As String, ByVal PW As String, ByVal SearchString As String, ByVal C As String, ByVal Fragments As Integer)
            MyBase.New
            Me.UN = UN
            Me.PW = PW
            Me.SearchString = SearchString
            Me.C = C
            Me.Fragments = Fragments
        End Sub
    End Class
    
    ''' <summary>
    ''' Also hidden from default IntelliSense listings. It is the only reply here whose whole
    ''' payload is a single array, and it has no Result or ResultText.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="SearchResponse", WrapperNamespace:="urn:KtoPruefIntf-IKtoPruef", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class SearchResponse
        
        ''' <summary>
        ''' The name is bracketed because return is a Visual Basic keyword. The brackets only escape
        ''' the name, so the body element is still called return.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=0)>  _
        Public [return]() As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Me.[return] needs both parts: Me because the parameter has the same name, and the
        ''' brackets because a bare return would be read as a statement. The array is stored by
        ''' reference, not copied.
        ''' </summary>
        Public Sub New(ByVal [return]() As String)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
End Namespace
