Namespace WebAddress3S
    
    ''' <summary>
    ''' These types use the same wrapper names and namespace as those in WebAddress3, so their XML
    ''' has the same shape. They are still distinct types, and a value from one namespace cannot be
    ''' passed where the other's type is expected without copying its fields.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CheckPlzOrt", WrapperNamespace:="urn:Address3Intf-IAddress3", IsWrapped:=true)>  _
    Public Class CheckPlzOrtRequest
        
        ''' <summary>
        ''' UN and PW are always the first two elements of every request in this namespace.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=0)>  _
        Public UN As String
        
        ''' <summary>
        ''' The serializer writes body members in ascending Order, so PW at Order 1 always follows
        ''' UN; swapping the two numbers would swap the elements in the message.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=1)>  _
        Public PW As String
        
        ''' <summary>
        ''' Namespace:="" leaves every child element unqualified, even though the CheckPlzOrt
        ''' wrapper around them sits in urn:Address3Intf-IAddress3.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=2)>  _
        Public Plz As String
        
        ''' <summary>
        ''' With Orders 0 to 4, a CheckPlzOrt body reads UN, PW, Plz, Ort, Rewrite, in that
        ''' sequence, inside one CheckPlzOrt element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=3)>  _
        Public Ort As String
        
        ''' <summary>
        ''' An Integer is always sent, so leaving Rewrite unset sends 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=4)>  _
        Public Rewrite As Integer
        
        ''' <summary>
        ''' The empty constructor leaves the four strings at Nothing and Rewrite at 0, so an
        ''' instance can be created first and its fields set one at a time afterwards.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The parameters share the field names, so each field has to be reached through Me;
        ''' writing UN = UN would only assign the parameter to itself and leave the field at
        ''' Nothing.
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
    ''' Same five members in the same order as CheckPlzOrtPofResponse, yet it is a separate type.
    ''' Code that handles both replies must treat them apart.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CheckPlzOrtResponse", WrapperNamespace:="urn:Address3Intf-IAddress3", IsWrapped:=true)>  _
    Public Class CheckPlzOrtResponse
        
        ''' <summary>
        ''' Result is an Integer at Order 0, so a reply built with the empty constructor reports 0
        ''' until the field is set.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=0)>  _
        Public Result As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=1)>  _
        Public ResultText As String
        
        ''' <summary>
        ''' Rewritten is a plain string at Order 2, the same position it holds in
        ''' CheckPlzOrtStrResponse and CheckPlzOrtPofResponse.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=2)>  _
        Public Rewritten As String
        
        ''' <summary>
        ''' Orte and AlteOrte are string arrays and stay Nothing until assigned, so callers must
        ''' check for Nothing before reading their length.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=3)>  _
        Public Orte() As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=4)>  _
        Public AlteOrte() As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The arguments follow the member Orders 0 to 4, so positional calls line up with the body
        ''' sequence.
        ''' </summary>
        Public Sub New(ByVal Result As Integer, ByVal ResultText As String, ByVal Rewritten As String, ByVal Orte() As String, ByVal AlteOrte() As String)
            MyBase.New
            Me.Result = Result
            Me.ResultText = ResultText
            Me.Rewritten = Rewritten
            ' Orte and AlteOrte keep the arrays the caller passed in, so a later change made
            ' through either reference shows up in both.
            Me.Orte = Orte
            Me.AlteOrte = AlteOrte
        End Sub
    End Class
    
    ''' <summary>
    ''' The largest request: seven members, Order 0 to 6.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CheckPlzOrtStr", WrapperNamespace:="urn:Address3Intf-IAddress3", IsWrapped:=true)>  _
    Public Class CheckPlzOrtStrRequest
        
        ''' <summary>
        ''' The first four members match CheckPlzOrtRequest in name and Order, so the two requests
        ''' agree up to Ort and differ only afterwards.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=0)>  _
        Public UN As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=1)>  _
        Public PW As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=2)>  _
        Public Plz As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=3)>  _
        Public Ort As String
        
        ''' <summary>
        ''' The brackets only escape the identifier, since Str is also a Visual Basic function name.
        ''' The element name stays Str.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=4)>  _
        Public [Str] As String
        
        ''' <summary>
        ''' The house number travels in its own element and is never merged into Str.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=5)>  _
        Public Hnr As String
        
        ''' <summary>
        ''' Rewrite comes last here at Order 6, after Str and Hnr; in CheckPlzOrtRequest the same
        ''' value sits at Order 4, so the two positions are not interchangeable.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=6)>  _
        Public Rewrite As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The bracketed [Str] parameter matches the escaped field name, and Me.[Str] = [Str]
        ''' copies the parameter into the field.
        ''' </summary>
        Public Sub New(ByVal UN As String, ByVal PW As String, ByVal Plz As String, ByVal Ort As String, ByVal [Str] As String, ByVal Hnr As String, ByVal Rewrite As Integer)
            MyBase.New
            Me.UN = UN
            Me.PW = PW
            Me.Plz = Plz
            Me.Ort = Ort
            Me.[Str] = [Str]
            Me.Hnr = Hnr
            Me.Rewrite = Rewrite
        End Sub
    End Class
    
    ''' <summary>
    ''' Nine members, Order 0 to 8. Inserting or moving one shifts every later position.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CheckPlzOrtStrResponse", WrapperNamespace:="urn:Address3Intf-IAddress3", IsWrapped:=true)>  _
    Public Class CheckPlzOrtStrResponse
        
        ''' <summary>
        ''' Result, ResultText and Rewritten keep Orders 0 to 2, exactly as in CheckPlzOrtResponse;
        ''' the extra members of this reply start at Order 3.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=0)>  _
        Public Result As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=1)>  _
        Public ResultText As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=2)>  _
        Public Rewritten As String
        
        ''' <summary>
        ''' The attribute sets no Name, so each element is named after its field; renaming Str46 or
        ''' Str22 in code would rename the element in the message as well.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=3)>  _
        Public Str46 As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=4)>  _
        Public Str22 As String
        
        ''' <summary>
        ''' Ortsteil is a single string here, while GetOrteOrtsteileResponse returns a whole array.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=5)>  _
        Public Ortsteil As String
        
        ''' <summary>
        ''' PlzOut at Order 6 is the only Plz-like member of this reply; the response has no member
        ''' named Plz.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=6)>  _
        Public PlzOut As String
        
        ''' <summary>
        ''' Orte and AlteOrte sit at Orders 7 and 8 here but at 3 and 4 in the shorter Check
        ''' replies, so code shared between these replies must work by field name, not by position.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=7)>  _
        Public Orte() As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=8)>  _
        Public AlteOrte() As String
        
        ''' <summary>
        ''' Leaves Result at 0 and all strings and arrays at Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Six of the nine parameters are String, so swapping two of them in a positional call
        ''' compiles without warning and puts the values into the wrong elements.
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
    ''' Same as CheckPlzOrtRequest plus Pof at Order 4, which pushes Rewrite to Order 5.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CheckPlzOrtPof", WrapperNamespace:="urn:Address3Intf-IAddress3", IsWrapped:=true)>  _
    Public Class CheckPlzOrtPofRequest
        
        ''' <summary>
        ''' Each request in this namespace repeats its own UN and PW fields rather than sharing a
        ''' base type, so a change to one request's members does not carry over to the others.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=0)>  _
        Public UN As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=1)>  _
        Public PW As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=2)>  _
        Public Plz As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=3)>  _
        Public Ort As String
        
        ''' <summary>
        ''' Pof is a String at Order 4; in CheckPlzOrtRequest that position holds Rewrite.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=4)>  _
        Public Pof As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=5)>  _
        Public Rewrite As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Pof is the fifth argument, between Ort and Rewrite, so calls adapted from the
        ''' five-argument CheckPlzOrtRequest constructor must insert it there.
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
    
    ''' <summary>
    ''' Reply to CheckPlzOrtPof: Pof from the request is not echoed, and the body carries only
    ''' Result, ResultText, Rewritten and the two arrays, under its own wrapper name
    ''' CheckPlzOrtPofResponse.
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
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=3)>  _
        Public Orte() As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=4)>  _
        Public AlteOrte() As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Like the other constructors it assigns without checking, so Nothing for either array is
        ''' stored as given.
        ''' </summary>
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
    ''' No Rewrite member, unlike the other requests.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetPlzType", WrapperNamespace:="urn:Address3Intf-IAddress3", IsWrapped:=true)>  _
    Public Class GetPlzTypeRequest
        
        ''' <summary>
        ''' GetPlzType has three members, Order 0 to 2, so its body ends right after Plz.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=0)>  _
        Public UN As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=1)>  _
        Public PW As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=2)>  _
        Public Plz As String
        
        ''' <summary>
        ''' With no Integer member, an empty GetPlzTypeRequest holds only Nothing values.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Only three arguments are taken, in Order sequence; no Integer has to be supplied for
        ''' this request.
        ''' </summary>
        Public Sub New(ByVal UN As String, ByVal PW As String, ByVal Plz As String)
            MyBase.New
            Me.UN = UN
            Me.PW = PW
            Me.Plz = Plz
        End Sub
    End Class
    
    ''' <summary>
    ''' Only Result and ResultText, Order 0 and 1.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetPlzTypeResponse", WrapperNamespace:="urn:Address3Intf-IAddress3", IsWrapped:=true)>  _
    Public Class GetPlzTypeResponse
        
        ''' <summary>
        ''' Result at Order 0 is the same Integer slot every reply here starts with.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=0)>  _
        Public Result As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=1)>  _
        Public ResultText As String
        
        ''' <summary>
        ''' An empty instance reads Result = 0 and ResultText = Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Result and ResultText are stored as given, in Order sequence.
        ''' </summary>
        Public Sub New(ByVal Result As Integer, ByVal ResultText As String)
            MyBase.New
            Me.Result = Result
            Me.ResultText = ResultText
        End Sub
    End Class
    
    ''' <summary>
    ''' Plz and Rewrite without Ort. Rewrite sits at Order 3, directly after Plz.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetOrteOrtsteile", WrapperNamespace:="urn:Address3Intf-IAddress3", IsWrapped:=true)>  _
    Public Class GetOrteOrtsteileRequest
        
        ''' <summary>
        ''' UN and PW again take Orders 0 and 1, as in the other requests.
        ''' </summary>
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
        
        ''' <summary>
        ''' The four arguments mirror Orders 0 to 3; the parameter names shadow the fields, so each
        ''' assignment goes through Me.
        ''' </summary>
        Public Sub New(ByVal UN As String, ByVal PW As String, ByVal Plz As String, ByVal Rewrite As Integer)
            MyBase.New
            Me.UN = UN
            Me.PW = PW
            Me.Plz = Plz
            Me.Rewrite = Rewrite
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply to GetOrteOrtsteile: the usual Result and ResultText at Orders 0 and 1, followed by a
    ''' single string array at Order 2 rather than separate Orte and AlteOrte arrays.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetOrteOrtsteileResponse", WrapperNamespace:="urn:Address3Intf-IAddress3", IsWrapped:=true)>  _
    Public Class GetOrteOrtsteileResponse
        
        ''' <summary>
        ''' Result is an Integer at Order 0, as in every other reply in this namespace.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=0)>  _
        Public Result As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=1)>  _
        Public ResultText As String
        
        ''' <summary>
        ''' One array carries every entry of the answer.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=2)>  _
        Public OrteOrtsteile() As String
        
        ''' <summary>
        ''' The empty constructor leaves OrteOrtsteile at Nothing, so reading its Length without a
        ''' check throws a NullReferenceException.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the array reference itself, not a copy.
        ''' </summary>
        Public Sub New(ByVal Result As Integer, ByVal ResultText As String, ByVal OrteOrtsteile() As String)
            MyBase.New
            Me.Result = Result
            Me.ResultText = ResultText
            ' Passing Nothing leaves the array member Nothing; no empty array is substituted.
            Me.OrteOrtsteile = OrteOrtsteile
        End Sub
    End Class
End Namespace
