' Defines the wrapped message contracts exchanged with the KtoPruef service: one request class and
' one response class for each of the six operations TestBlzKto, TestIban, TestIbanBic, TestBic,
' TestCc and Search. Each class maps its public fields to child elements of a wrapper element,
' whose name and namespace come from the MessageContract attribute. Each field's Order fixes its
' position inside that element. A request is filled through its constructors or field assignments
' and serialised by the channel, and the reply is deserialised into the matching response class.
' Both sides must agree on names, namespaces and order, so edits here change the XML on the wire.
Namespace WebKtoPruefS
    
    ''' <summary>
    ''' IsWrapped makes the fields children of a TestBlzKto element in the
    ''' urn:KtoPruefIntf-IKtoPruef namespace, while the empty Namespace on each field keeps those
    ''' children unqualified. Renaming a field or changing either namespace changes the XML the
    ''' service receives.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="TestBlzKto", WrapperNamespace:="urn:KtoPruefIntf-IKtoPruef", IsWrapped:=true),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class TestBlzKtoRequest
        
        ''' <summary>
        ''' Order values run from 0 to 6 without gaps and give the element sequence UN, PW, Blz,
        ''' Kto, C, Id, Name. Inserting a field means renumbering so that the sequence still matches
        ''' what the service reads.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=0)>  _
        Public UN As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=1)>  _
        Public PW As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=2)>  _
        Public Blz As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=3)>  _
        Public Kto As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=4)>  _
        Public C As String
        
        ''' <summary>
        ''' An Id left unassigned goes out as 0, since an Integer field has no Nothing state.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=5)>  _
        Public Id As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=6)>  _
        Public Name As String
        
        ''' <summary>
        ''' Leaves every string field Nothing and Id at 0 until they are assigned one by one.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameter order matches the Order values, so positional calls line up with the wire
        ''' sequence. Me. is required because each parameter shadows the field of the same name.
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
    
    ''' <summary>
    ''' Reply contract for TestBlzKto. Result comes first at Order 0, followed by five strings, and
    ''' the wrapper element is TestBlzKtoResponse in the same namespace as the request.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="TestBlzKtoResponse", WrapperNamespace:="urn:KtoPruefIntf-IKtoPruef", IsWrapped:=true),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class TestBlzKtoResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=0)>  _
        Public Result As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=1)>  _
        Public ResultText As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=2)>  _
        Public BankName As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=3)>  _
        Public NewBlz As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=4)>  _
        Public Iban As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=5)>  _
        Public Bic As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Positional constructor following the field order Result, ResultText, BankName, NewBlz,
        ''' Iban, Bic.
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
    
    ''' <summary>
    ''' Request for TestIban. It sends a single IbanIn instead of Blz, Kto and C, so Id and Name
    ''' move to Order 3 and 4.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="TestIban", WrapperNamespace:="urn:KtoPruefIntf-IKtoPruef", IsWrapped:=true),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class TestIbanRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=0)>  _
        Public UN As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=1)>  _
        Public PW As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=2)>  _
        Public IbanIn As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=3)>  _
        Public Id As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=4)>  _
        Public Name As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal UN As String, ByVal PW As String, ByVal IbanIn As String, ByVal Id As Integer, ByVal Name As String)
            MyBase.New
            Me.UN = UN
            Me.PW = PW
            Me.IbanIn = IbanIn
            Me.Id = Id
            Me.Name = Name
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for TestIban. Its shape matches TestBlzKtoResponse except that the Order 4 field is
    ''' named IbanOut instead of Iban, so the two classes produce different elements and cannot
    ''' stand in for each other.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="TestIbanResponse", WrapperNamespace:="urn:KtoPruefIntf-IKtoPruef", IsWrapped:=true),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class TestIbanResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=0)>  _
        Public Result As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=1)>  _
        Public ResultText As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=2)>  _
        Public BankName As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=3)>  _
        Public NewBlz As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=4)>  _
        Public IbanOut As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=5)>  _
        Public Bic As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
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
    
    ''' <summary>
    ''' Request for TestIbanBic: the TestIbanRequest fields with BicIn inserted at Order 3, which
    ''' pushes Id and Name to 4 and 5.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="TestIbanBic", WrapperNamespace:="urn:KtoPruefIntf-IKtoPruef", IsWrapped:=true),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class TestIbanBicRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=0)>  _
        Public UN As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=1)>  _
        Public PW As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=2)>  _
        Public IbanIn As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=3)>  _
        Public BicIn As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=4)>  _
        Public Id As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=5)>  _
        Public Name As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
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
    
    ''' <summary>
    ''' Largest reply, with ten fields at Order 0 to 9. It holds the TestIbanResponse text fields
    ''' with BankName split into BankNameIban and BankNameBic and Bic renamed to BicOut. It adds the
    ''' three integers that TestBicResponse also carries.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="TestIbanBicResponse", WrapperNamespace:="urn:KtoPruefIntf-IKtoPruef", IsWrapped:=true),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class TestIbanBicResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=0)>  _
        Public Result As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=1)>  _
        Public ResultText As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=2)>  _
        Public BankNameIban As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=3)>  _
        Public BankNameBic As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=4)>  _
        Public NewBlz As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=5)>  _
        Public IbanOut As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=6)>  _
        Public BicOut As String
        
        ''' <summary>
        ''' ServiceSCT, ServiceSDD and ServiceB2B keep the same relative order here, at 7, 8 and 9,
        ''' as at 1, 2 and 3 in TestBicResponse.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=7)>  _
        Public ServiceSCT As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=8)>  _
        Public ServiceSDD As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=9)>  _
        Public ServiceB2B As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Ten positional arguments, with three adjacent Integers and runs of adjacent Strings.
        ''' Swapping two of the same type compiles without warning, so the argument order must match
        ''' the field order exactly.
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
    ''' Request for TestBic, carrying only UN, PW and Bic, with no Id or Name.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="TestBic", WrapperNamespace:="urn:KtoPruefIntf-IKtoPruef", IsWrapped:=true),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class TestBicRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=0)>  _
        Public UN As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=1)>  _
        Public PW As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=2)>  _
        Public Bic As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal UN As String, ByVal PW As String, ByVal Bic As String)
            MyBase.New
            Me.UN = UN
            Me.PW = PW
            Me.Bic = Bic
        End Sub
    End Class
    
    ''' <summary>
    ''' The only reply without Result or ResultText. BankName sits at Order 0, which is why a flat
    ''' wrapper returns BankName as its value.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="TestBicResponse", WrapperNamespace:="urn:KtoPruefIntf-IKtoPruef", IsWrapped:=true),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class TestBicResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=0)>  _
        Public BankName As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=1)>  _
        Public ServiceSCT As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=2)>  _
        Public ServiceSDD As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=3)>  _
        Public ServiceB2B As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal BankName As String, ByVal ServiceSCT As Integer, ByVal ServiceSDD As Integer, ByVal ServiceB2B As Integer)
            MyBase.New
            Me.BankName = BankName
            Me.ServiceSCT = ServiceSCT
            Me.ServiceSDD = ServiceSDD
            Me.ServiceB2B = ServiceB2B
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for TestCc, carrying only UN, PW and the Cc string.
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
        
        Public Sub New(ByVal UN As String, ByVal PW As String, ByVal Cc As String)
            MyBase.New
            Me.UN = UN
            Me.PW = PW
            Me.Cc = Cc
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for TestCc, carrying only Result and ResultText at Order 0 and 1.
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
        
        Public Sub New(ByVal Result As Integer, ByVal ResultText As String)
            MyBase.New
            Me.Result = Result
            Me.ResultText = ResultText
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for Search. It and its reply are the only contracts here marked EditorBrowsable
    ''' Advanced, which keeps them out of default editor completion lists.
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
        ''' Fragments is an Integer sent at Order 4 after C, and it goes out as 0 when left
        ''' unassigned.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=4)>  _
        Public Fragments As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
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
    ''' Reply for Search, holding a single array field instead of scalar values.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="SearchResponse", WrapperNamespace:="urn:KtoPruefIntf-IKtoPruef", IsWrapped:=true),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class SearchResponse
        
        ''' <summary>
        ''' The brackets escape the keyword, so the field and its body element are both named
        ''' return. The trailing parentheses make the field a String array.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=0)>  _
        Public [return]() As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the caller's array reference without copying it, so later changes to that array
        ''' show through this response.
        ''' </summary>
        Public Sub New(ByVal [return]() As String)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
End Namespace
