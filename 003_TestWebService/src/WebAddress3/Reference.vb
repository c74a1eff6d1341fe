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
        ''' Separate contract under the wrapper namespace urn:Address3Intf-IAddress3. Although its
        ''' name and members match WebAddress2S.CheckPlzOrtRequest, the two are distinct types and
        ''' cannot be passed to each other's client. Order fixes the element sequence in the body.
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
        Public Rewrite As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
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
        ''' This reply is flat rather than wrapped in TAddressResult. AlteOrte is a String array,
        ''' not TAlterOrt entries. Code written against WebAddress2S results therefore does not
        ''' carry over unchanged.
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
        ''' Stays Nothing when the reply carries no such array.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="", Order:=4)>  _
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
    
    '''<summary>
    '''Request-Wrapper
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="CheckPlzOrtStr", WrapperNamespace:="urn:Address3Intf-IAddress3", IsWrapped:=true)>  _
    Public Class CheckPlzOrtStrRequest
        
        ''' <summary>
        ''' Same layout as CheckPlzOrtRequest with Str and Hnr inserted, so Rewrite moves to Order
        ''' 6.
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
        
        ''' <summary>
        ''' Rewrite is an Integer and is always sent; left unset, it goes out as 0.
        ''' </summary>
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
    
End Namespace
