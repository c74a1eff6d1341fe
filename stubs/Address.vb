' Stand-ins for the three versions of the outside address check service that 003's window calls
' (Address.asmx, Address2.asmx, Address3.asmx). Each answers in its version's message form; the
' answers themselves come from the shared logic in AddressCheck.vb.

''' <summary>Version 1: flat answers, old towns as TAlterOrt items.</summary>
<WebService(Namespace:=Address.Ns)>
Public Class Address
    Inherits WebService

    Public Const Ns As String = "urn:AddressIntf-IAddress"

    <WebMethod(), SoapDocumentMethod(Ns & "#GetPlzType", RequestNamespace:=Ns, ResponseNamespace:=Ns, Use:=SoapBindingUse.Literal, ParameterStyle:=SoapParameterStyle.Wrapped)>
    Public Function GetPlzType(UN As String, PW As String, Plz As String, ByRef ResultText As String) As <XmlElement("Result")> Integer
        Dim res As TAddressResult = AddressCheck.GetPlzType(UN, PW, Plz)
        ResultText = res.ResultText
        Return res.Result
    End Function

    <WebMethod(), SoapDocumentMethod(Ns & "#GetOrteOrtsteile", RequestNamespace:=Ns, ResponseNamespace:=Ns, Use:=SoapBindingUse.Literal, ParameterStyle:=SoapParameterStyle.Wrapped)>
    Public Function GetOrteOrtsteile(UN As String, PW As String, Plz As String, Rewrite As Integer, ByRef ResultText As String, ByRef OrteOrtsteile As String()) As <XmlElement("Result")> Integer
        Dim res As TAddressResult = AddressCheck.GetOrteOrtsteile(UN, PW, Plz)
        ResultText = res.ResultText
        OrteOrtsteile = res.Orte
        Return res.Result
    End Function

    <WebMethod(), SoapDocumentMethod(Ns & "#CheckPlzOrt", RequestNamespace:=Ns, ResponseNamespace:=Ns, Use:=SoapBindingUse.Literal, ParameterStyle:=SoapParameterStyle.Wrapped)>
    Public Function CheckPlzOrt(UN As String, PW As String, Plz As String, Ort As String, Rewrite As Integer,
                                ByRef ResultText As String, ByRef Rewritten As String, ByRef Orte As String(), ByRef AlteOrte As TAlterOrt()) As <XmlElement("Result")> Integer
        Dim res As TAddressResult = AddressCheck.CheckPlzOrt(UN, PW, Plz, Ort, Rewrite)
        ResultText = res.ResultText
        Rewritten = res.Rewritten
        Orte = res.Orte
        AlteOrte = res.AlteOrte
        Return res.Result
    End Function

    <WebMethod(), SoapDocumentMethod(Ns & "#CheckPlzOrtStr", RequestNamespace:=Ns, ResponseNamespace:=Ns, Use:=SoapBindingUse.Literal, ParameterStyle:=SoapParameterStyle.Wrapped)>
    Public Function CheckPlzOrtStr(UN As String, PW As String, Plz As String, Ort As String, Str As String, Hnr As String, Rewrite As Integer,
                                   ByRef ResultText As String, ByRef Rewritten As String, ByRef Str46 As String, ByRef Str22 As String, ByRef Ortsteil As String, ByRef PlzOut As String,
                                   ByRef Orte As String(), ByRef AlteOrte As TAlterOrt()) As <XmlElement("Result")> Integer
        Dim res As TAddressResult = AddressCheck.CheckPlzOrtStr(UN, PW, Plz, Ort, Str, Hnr, Rewrite)
        ResultText = res.ResultText
        Rewritten = res.Rewritten
        Str46 = res.Str46
        Str22 = res.Str22
        Ortsteil = res.Ortsteil
        PlzOut = res.PlzOut
        Orte = res.Orte
        AlteOrte = res.AlteOrte
        Return res.Result
    End Function

    <WebMethod(), SoapDocumentMethod(Ns & "#CheckPlzOrtPof", RequestNamespace:=Ns, ResponseNamespace:=Ns, Use:=SoapBindingUse.Literal, ParameterStyle:=SoapParameterStyle.Wrapped)>
    Public Function CheckPlzOrtPof(UN As String, PW As String, Plz As String, Ort As String, Pof As String, Rewrite As Integer,
                                   ByRef ResultText As String, ByRef Rewritten As String, ByRef Orte As String(), ByRef AlteOrte As TAlterOrt()) As <XmlElement("Result")> Integer
        Dim res As TAddressResult = AddressCheck.CheckPlzOrtPof(UN, PW, Plz, Ort, Pof, Rewrite)
        ResultText = res.ResultText
        Rewritten = res.Rewritten
        Orte = res.Orte
        AlteOrte = res.AlteOrte
        Return res.Result
    End Function
End Class

''' <summary>Version 2: one TAddressResult as "return", except GetOrteOrtsteile, which stays flat.</summary>
<WebService(Namespace:=Address2.Ns)>
Public Class Address2
    Inherits WebService

    Public Const Ns As String = "urn:Address2Intf-IAddress2"

    <WebMethod(), SoapDocumentMethod(Ns & "#GetPlzType", RequestNamespace:=Ns, ResponseNamespace:=Ns, Use:=SoapBindingUse.Literal, ParameterStyle:=SoapParameterStyle.Wrapped)>
    Public Function GetPlzType(UN As String, PW As String, Plz As String) As <XmlElement("return")> TAddressResult
        Return AddressCheck.GetPlzType(UN, PW, Plz)
    End Function

    <WebMethod(), SoapDocumentMethod(Ns & "#GetOrteOrtsteile", RequestNamespace:=Ns, ResponseNamespace:=Ns, Use:=SoapBindingUse.Literal, ParameterStyle:=SoapParameterStyle.Wrapped)>
    Public Function GetOrteOrtsteile(UN As String, PW As String, Plz As String, Rewrite As Integer, ByRef ResultText As String, ByRef OrteOrtsteile As String()) As <XmlElement("Result")> Integer
        Return New Address().GetOrteOrtsteile(UN, PW, Plz, Rewrite, ResultText, OrteOrtsteile)
    End Function

    <WebMethod(), SoapDocumentMethod(Ns & "#CheckPlzOrt", RequestNamespace:=Ns, ResponseNamespace:=Ns, Use:=SoapBindingUse.Literal, ParameterStyle:=SoapParameterStyle.Wrapped)>
    Public Function CheckPlzOrt(UN As String, PW As String, Plz As String, Ort As String, Rewrite As Integer) As <XmlElement("return")> TAddressResult
        Return AddressCheck.CheckPlzOrt(UN, PW, Plz, Ort, Rewrite)
    End Function

    <WebMethod(), SoapDocumentMethod(Ns & "#CheckPlzOrtStr", RequestNamespace:=Ns, ResponseNamespace:=Ns, Use:=SoapBindingUse.Literal, ParameterStyle:=SoapParameterStyle.Wrapped)>
    Public Function CheckPlzOrtStr(UN As String, PW As String, Plz As String, Ort As String, Str As String, Hnr As String, Rewrite As Integer) As <XmlElement("return")> TAddressResult
        Return AddressCheck.CheckPlzOrtStr(UN, PW, Plz, Ort, Str, Hnr, Rewrite)
    End Function

    <WebMethod(), SoapDocumentMethod(Ns & "#CheckPlzOrtPof", RequestNamespace:=Ns, ResponseNamespace:=Ns, Use:=SoapBindingUse.Literal, ParameterStyle:=SoapParameterStyle.Wrapped)>
    Public Function CheckPlzOrtPof(UN As String, PW As String, Plz As String, Ort As String, Pof As String, Rewrite As Integer) As <XmlElement("return")> TAddressResult
        Return AddressCheck.CheckPlzOrtPof(UN, PW, Plz, Ort, Pof, Rewrite)
    End Function
End Class

''' <summary>Version 3: flat answers like version 1, each old town as "+|old|new" ("-" in front when not found).</summary>
<WebService(Namespace:=Address3.Ns)>
Public Class Address3
    Inherits WebService

    Public Const Ns As String = "urn:Address3Intf-IAddress3"

    Private Shared Function Joined(alteOrte As TAlterOrt()) As String()
        Return alteOrte.Select(Function(a) If(a.Found, "+", "-") & "|" & a.AlterName & "|" & a.NeuerName).ToArray()
    End Function

    <WebMethod(), SoapDocumentMethod(Ns & "#GetPlzType", RequestNamespace:=Ns, ResponseNamespace:=Ns, Use:=SoapBindingUse.Literal, ParameterStyle:=SoapParameterStyle.Wrapped)>
    Public Function GetPlzType(UN As String, PW As String, Plz As String, ByRef ResultText As String) As <XmlElement("Result")> Integer
        Return New Address().GetPlzType(UN, PW, Plz, ResultText)
    End Function

    <WebMethod(), SoapDocumentMethod(Ns & "#GetOrteOrtsteile", RequestNamespace:=Ns, ResponseNamespace:=Ns, Use:=SoapBindingUse.Literal, ParameterStyle:=SoapParameterStyle.Wrapped)>
    Public Function GetOrteOrtsteile(UN As String, PW As String, Plz As String, Rewrite As Integer, ByRef ResultText As String, ByRef OrteOrtsteile As String()) As <XmlElement("Result")> Integer
        Return New Address().GetOrteOrtsteile(UN, PW, Plz, Rewrite, ResultText, OrteOrtsteile)
    End Function

    <WebMethod(), SoapDocumentMethod(Ns & "#CheckPlzOrt", RequestNamespace:=Ns, ResponseNamespace:=Ns, Use:=SoapBindingUse.Literal, ParameterStyle:=SoapParameterStyle.Wrapped)>
    Public Function CheckPlzOrt(UN As String, PW As String, Plz As String, Ort As String, Rewrite As Integer,
                                ByRef ResultText As String, ByRef Rewritten As String, ByRef Orte As String(), ByRef AlteOrte As String()) As <XmlElement("Result")> Integer
        Dim old As TAlterOrt() = Nothing
        Dim code As Integer = New Address().CheckPlzOrt(UN, PW, Plz, Ort, Rewrite, ResultText, Rewritten, Orte, old)
        AlteOrte = Joined(old)
        Return code
    End Function

    <WebMethod(), SoapDocumentMethod(Ns & "#CheckPlzOrtStr", RequestNamespace:=Ns, ResponseNamespace:=Ns, Use:=SoapBindingUse.Literal, ParameterStyle:=SoapParameterStyle.Wrapped)>
    Public Function CheckPlzOrtStr(UN As String, PW As String, Plz As String, Ort As String, Str As String, Hnr As String, Rewrite As Integer,
                                   ByRef ResultText As String, ByRef Rewritten As String, ByRef Str46 As String, ByRef Str22 As String, ByRef Ortsteil As String, ByRef PlzOut As String,
                                   ByRef Orte As String(), ByRef AlteOrte As String()) As <XmlElement("Result")> Integer
        Dim old As TAlterOrt() = Nothing
        Dim code As Integer = New Address().CheckPlzOrtStr(UN, PW, Plz, Ort, Str, Hnr, Rewrite, ResultText, Rewritten, Str46, Str22, Ortsteil, PlzOut, Orte, old)
        AlteOrte = Joined(old)
        Return code
    End Function

    <WebMethod(), SoapDocumentMethod(Ns & "#CheckPlzOrtPof", RequestNamespace:=Ns, ResponseNamespace:=Ns, Use:=SoapBindingUse.Literal, ParameterStyle:=SoapParameterStyle.Wrapped)>
    Public Function CheckPlzOrtPof(UN As String, PW As String, Plz As String, Ort As String, Pof As String, Rewrite As Integer,
                                   ByRef ResultText As String, ByRef Rewritten As String, ByRef Orte As String(), ByRef AlteOrte As String()) As <XmlElement("Result")> Integer
        Dim old As TAlterOrt() = Nothing
        Dim code As Integer = New Address().CheckPlzOrtPof(UN, PW, Plz, Ort, Pof, Rewrite, ResultText, Rewritten, Orte, old)
        AlteOrte = Joined(old)
        Return code
    End Function
End Class
