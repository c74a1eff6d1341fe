' Declares the message contracts for the IAddress3 service under the wrapper namespace
' urn:Address3Intf-IAddress3. They cover CheckPlzOrt, CheckPlzOrtStr, CheckPlzOrtPof, GetPlzType
' and GetOrteOrtsteile. The requests match the IAddress2 ones member for member. Every response
' lays its data out as top-level body members instead of nesting a TAddressResult, and AlteOrte
' travels as a String array rather than as structured records. The Order values fix element order
' and must match what the service sends and expects.
Option Strict On
Option Explicit On


Namespace WebAddress3
    
    '''<summary>
    '''Request-Wrapper
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CheckPlzOrt", WrapperNamespace:="urn:Address3Intf-IAddress3", IsWrapped:=true)>  _
    Public Class CheckPlzOrtRequest
        
        ''' <summary>
        ''' Body members are unqualified children of the CheckPlzOrt wrapper, because their
        ''' Namespace is empty. They are sent in Order 0 to 4.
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
        ''' Rewrite defaults to 0 when left unset.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=4)>  _
        Public Rewrite As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Fills all five members in the same sequence as their Order values.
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
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CheckPlzOrtResponse", WrapperNamespace:="urn:Address3Intf-IAddress3", IsWrapped:=true)>  _
    Public Class CheckPlzOrtResponse
        
        ''' <summary>
        ''' Response members sit directly in the CheckPlzOrtResponse wrapper: Result and ResultText
        ''' at Order 0 and 1, then Rewritten, Orte and AlteOrte. Any member absent from the reply
        ''' stays at 0 or Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=0)>  _
        Public Result As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=1)>  _
        Public ResultText As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=2)>  _
        Public Rewritten As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=3)>  _
        Public Orte() As String
        
        ''' <summary>
        ''' Plain strings here, whereas the IAddress2 result carries TAlterOrt records with Found,
        ''' AlterName and NeuerName. Code that moves data between the two services has to convert
        ''' between them rather than assign directly.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=4)>  _
        Public AlteOrte() As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores both array arguments by reference, without copying.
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
    
    '''<summary>
    '''Request-Wrapper
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CheckPlzOrtStr", WrapperNamespace:="urn:Address3Intf-IAddress3", IsWrapped:=true)>  _
    Public Class CheckPlzOrtStrRequest
        
        ''' <summary>
        ''' Str and Hnr sit at Order 4 and 5 and push Rewrite to Order 6, the same layout as the
        ''' IAddress2 CheckPlzOrtStr request.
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
    ''' Carries the same nine member names as TAddressResult, in the same sequence, as top-level
    ''' members at Order 0 to 8. Only AlteOrte differs, typed as String() instead of TAlterOrt().
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CheckPlzOrtStrResponse", WrapperNamespace:="urn:Address3Intf-IAddress3", IsWrapped:=true)>  _
    Public Class CheckPlzOrtStrResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=0)>  _
        Public Result As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=1)>  _
        Public ResultText As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=2)>  _
        Public Rewritten As String
        
        ''' <summary>
        ''' Str46 and Str22 are passed through untouched. Nothing in this class checks their length
        ''' or content.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=3)>  _
        Public Str46 As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=4)>  _
        Public Str22 As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=5)>  _
        Public Ortsteil As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=6)>  _
        Public PlzOut As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=7)>  _
        Public Orte() As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=8)>  _
        Public AlteOrte() As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Nine-argument constructor whose parameter order follows the Order attributes.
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
    ''' Pof takes Order 4 and Rewrite takes Order 5, matching the CheckPlzOrtPof wrapper.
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
    ''' Same five members and order as CheckPlzOrtResponse, with only the wrapper element name
    ''' differing. Code that handles one can read the other by member name.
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
    ''' Only UN, PW and Plz are sent, because this operation has no Rewrite member.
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
    ''' Returns just Result and ResultText, whereas the IAddress2 GetPlzType response wraps a full
    ''' TAddressResult.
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
    ''' Same members and Order as the IAddress2 GetOrteOrtsteile request. Only the wrapper namespace
    ''' differs.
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
    
    ''' <summary>
    ''' Result, ResultText and OrteOrtsteile sit at Order 0 to 2. OrteOrtsteile stays Nothing when
    ''' the reply carries no such element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="GetOrteOrtsteileResponse", WrapperNamespace:="urn:Address3Intf-IAddress3", IsWrapped:=true)>  _
    Public Class GetOrteOrtsteileResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=0)>  _
        Public Result As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="", Order:=1)>  _
        Public ResultText As String
        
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
    
End Namespace
