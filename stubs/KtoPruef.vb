' Stand-in for the outside bank-account check service that 003's window calls (KtoPruef.asmx).
' Every answer is computed from the input and the banks in data/banks.txt; README.md lists the
' result codes. IBANs are checked, parsed and built by the IbanNet package.
<WebService(Namespace:=KtoPruef.Ns)>
Public Class KtoPruef
    Inherits WebService

    Public Const Ns As String = "urn:KtoPruefIntf-IKtoPruef"

    Private Shared ReadOnly Texts As New Dictionary(Of Integer, String) From {
        {AccessDenied, "Zugriff verweigert"}, {1, "OK"}, {2, "Prüfziffer falsch"}, {3, "Bankleitzahl unbekannt"},
        {4, "IBAN ungültig"}, {5, "BIC unbekannt"}, {6, "BIC gehört nicht zur Bank der IBAN"}, {7, "Kartennummer ungültig"}}

    Private Class Bank
        Public Blz, Bic, Name, Ort, Land, Methode, NeueBlz As String
        Public SCT, SDD, B2B As Integer
    End Class

    Private Shared Function Banks() As IEnumerable(Of Bank)
        Return Rows("banks.txt").Select(Function(r) New Bank With {.Blz = r(0), .Bic = r(1), .Name = r(2), .Ort = r(3), .Land = r(4),
            .Methode = r(5), .NeueBlz = r(6), .SCT = CInt(r(7)), .SDD = CInt(r(8)), .B2B = CInt(r(9))})
    End Function

    ''' <summary>A BIC of 8 characters stands for its head office, "XXX".</summary>
    Private Shared Function FullBic(bic As String) As String
        bic = If(bic, "").Trim().ToUpperInvariant()
        Return If(bic.Length = 8, bic & "XXX", bic)
    End Function

    ''' <summary>Modulus 10 with weights 2,1,2,1,... from the right: the digits of each product are added.</summary>
    Private Shared Function Luhn(digits As String) As Boolean
        Dim sum As Integer = 0
        For i As Integer = 0 To digits.Length - 1
            Dim d As Integer = AscW(digits(digits.Length - 1 - i)) - 48
            If i Mod 2 = 1 Then d = If(d * 2 > 9, d * 2 - 9, d * 2)
            sum += d
        Next
        Return sum Mod 10 = 0
    End Function

    Private Shared Function AccountResult(bank As Bank, kto As String) As Integer
        If kto = "" OrElse kto.Length > 10 OrElse Not kto.All(AddressOf Char.IsDigit) Then Return 2
        If bank.Methode = "00" AndAlso Not Luhn(kto.PadLeft(10, "0"c)) Then Return 2
        Return 1
    End Function

    <WebMethod(), SoapDocumentMethod(Ns & "#TestBlzKto", RequestNamespace:=Ns, ResponseNamespace:=Ns, Use:=SoapBindingUse.Literal, ParameterStyle:=SoapParameterStyle.Wrapped)>
    Public Function TestBlzKto(UN As String, PW As String, Blz As String, Kto As String, C As String, Id As Integer, Name As String,
                               ByRef ResultText As String, ByRef BankName As String, ByRef NewBlz As String, ByRef Iban As String, ByRef Bic As String) As <XmlElement("Result")> Integer
        If Not Allowed(UN, PW) Then Return Answer(AccessDenied, Texts, ResultText)
        Dim found As Bank = Banks().FirstOrDefault(Function(b) b.Blz = Blz)
        If found Is Nothing Then Return Answer(3, Texts, ResultText)
        BankName = found.Name
        NewBlz = found.NeueBlz
        Bic = found.Bic
        Dim code As Integer = AccountResult(found, Kto)
        If code = 1 Then
            Iban = New IbanNet.Builders.IbanBuilder().WithCountry(IbanNet.Registry.IbanRegistry.Default(found.Land)).
                WithBankIdentifier(found.Blz).WithBankAccountNumber(Kto).Build()
        End If
        Return Answer(code, Texts, ResultText)
    End Function

    <WebMethod(), SoapDocumentMethod(Ns & "#TestIban", RequestNamespace:=Ns, ResponseNamespace:=Ns, Use:=SoapBindingUse.Literal, ParameterStyle:=SoapParameterStyle.Wrapped)>
    Public Function TestIban(UN As String, PW As String, IbanIn As String, Id As Integer, Name As String,
                             ByRef ResultText As String, ByRef BankName As String, ByRef NewBlz As String, ByRef IbanOut As String, ByRef Bic As String) As <XmlElement("Result")> Integer
        If Not Allowed(UN, PW) Then Return Answer(AccessDenied, Texts, ResultText)
        Dim iban As IbanNet.Iban = Nothing
        If Not New IbanNet.IbanParser(IbanNet.Registry.IbanRegistry.Default).TryParse(IbanIn, iban) Then Return Answer(4, Texts, ResultText)
        IbanOut = iban.ToString()
        Dim found As Bank = Banks().FirstOrDefault(Function(b) b.Land = iban.Country.TwoLetterISORegionName AndAlso b.Blz = iban.BankIdentifier)
        If found Is Nothing Then Return Answer(3, Texts, ResultText)
        BankName = found.Name
        NewBlz = found.NeueBlz
        Bic = found.Bic
        Return Answer(AccountResult(found, IbanOut.Substring(4 + found.Blz.Length).TrimStart("0"c)), Texts, ResultText)
    End Function

    <WebMethod(), SoapDocumentMethod(Ns & "#TestIbanBic", RequestNamespace:=Ns, ResponseNamespace:=Ns, Use:=SoapBindingUse.Literal, ParameterStyle:=SoapParameterStyle.Wrapped)>
    Public Function TestIbanBic(UN As String, PW As String, IbanIn As String, BicIn As String, Id As Integer, Name As String,
                                ByRef ResultText As String, ByRef BankNameIban As String, ByRef BankNameBic As String, ByRef NewBlz As String, ByRef IbanOut As String, ByRef BicOut As String,
                                ByRef ServiceSCT As Integer, ByRef ServiceSDD As Integer, ByRef ServiceB2B As Integer) As <XmlElement("Result")> Integer
        Dim code As Integer = TestIban(UN, PW, IbanIn, Id, Name, ResultText, BankNameIban, NewBlz, IbanOut, BicOut)
        If code = AccessDenied Then Return code
        BankNameBic = TestBic(UN, PW, BicIn, ServiceSCT, ServiceSDD, ServiceB2B)
        If code <> 1 Then Return code
        If BankNameBic Is Nothing Then Return Answer(5, Texts, ResultText)
        If FullBic(BicIn) <> BicOut Then Return Answer(6, Texts, ResultText)
        Return code
    End Function

    ''' <summary>Answers the bank's name, or Nothing for an unknown BIC.</summary>
    <WebMethod(), SoapDocumentMethod(Ns & "#TestBic", RequestNamespace:=Ns, ResponseNamespace:=Ns, Use:=SoapBindingUse.Literal, ParameterStyle:=SoapParameterStyle.Wrapped)>
    Public Function TestBic(UN As String, PW As String, Bic As String,
                            ByRef ServiceSCT As Integer, ByRef ServiceSDD As Integer, ByRef ServiceB2B As Integer) As <XmlElement("BankName")> String
        If Not Allowed(UN, PW) Then Return Texts(AccessDenied)
        Dim found As Bank = Banks().FirstOrDefault(Function(b) b.Bic = FullBic(Bic))
        If found Is Nothing Then Return Nothing
        ServiceSCT = found.SCT
        ServiceSDD = found.SDD
        ServiceB2B = found.B2B
        Return found.Name
    End Function

    <WebMethod(), SoapDocumentMethod(Ns & "#TestCc", RequestNamespace:=Ns, ResponseNamespace:=Ns, Use:=SoapBindingUse.Literal, ParameterStyle:=SoapParameterStyle.Wrapped)>
    Public Function TestCc(UN As String, PW As String, Cc As String, ByRef ResultText As String) As <XmlElement("Result")> Integer
        If Not Allowed(UN, PW) Then Return Answer(AccessDenied, Texts, ResultText)
        Cc = If(Cc, "").Replace(" ", "")
        Dim type As String = Nothing
        If Cc.StartsWith("4") Then
            type = "Visa"
        ElseIf System.Text.RegularExpressions.Regex.IsMatch(Cc, "^(5[1-5]|2[2-7])") Then
            type = "Mastercard"
        ElseIf Cc.StartsWith("34") OrElse Cc.StartsWith("37") Then
            type = "American Express"
        End If
        If type Is Nothing OrElse Cc.Length < 13 OrElse Cc.Length > 19 OrElse Not Cc.All(AddressOf Char.IsDigit) Then Return Answer(7, Texts, ResultText)
        Dim code As Integer = Answer(If(Luhn(Cc), 1, 2), Texts, ResultText)
        ResultText &= " (" & type & ")"
        Return code
    End Function

    ''' <summary>
    ''' The banks of country C whose name holds SearchString: as whole words when Fragments is 0,
    ''' anywhere when it is 1.
    ''' </summary>
    <WebMethod(), SoapDocumentMethod(Ns & "#Search", RequestNamespace:=Ns, ResponseNamespace:=Ns, Use:=SoapBindingUse.Literal, ParameterStyle:=SoapParameterStyle.Wrapped)>
    Public Function Search(UN As String, PW As String, SearchString As String, C As String, Fragments As Integer) As <XmlArray("return")> String()
        If Not Allowed(UN, PW) Then Return New String() {Texts(AccessDenied)}
        Dim pattern As String = System.Text.RegularExpressions.Regex.Escape(If(SearchString, ""))
        If Fragments = 0 Then pattern = "\b" & pattern & "\b"
        Return Banks().Where(Function(b) b.Land = C AndAlso System.Text.RegularExpressions.Regex.IsMatch(b.Name, pattern, System.Text.RegularExpressions.RegexOptions.IgnoreCase)).
            Select(Function(b) b.Blz & " " & b.Bic & " " & b.Name & ", " & b.Ort).ToArray()
    End Function
End Class
